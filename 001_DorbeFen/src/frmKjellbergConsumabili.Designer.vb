<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKjellbergConsumabili
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents txtProcessoAttivo As System.Windows.Forms.TextBox
	Public WithEvents txtCooligTube As System.Windows.Forms.TextBox
	Public WithEvents txtProtectionCap As System.Windows.Forms.TextBox
	Public WithEvents txtSwirlGasCap As System.Windows.Forms.TextBox
	Public WithEvents txtNozzleCap As System.Windows.Forms.TextBox
	Public WithEvents txtNozzle As System.Windows.Forms.TextBox
	Public WithEvents txtGasGuide As System.Windows.Forms.TextBox
	Public WithEvents txtCathode As System.Windows.Forms.TextBox
	Public WithEvents butChiudi As System.Windows.Forms.Button
	Public WithEvents labNozzleCap As System.Windows.Forms.Label
	Public WithEvents labNozzle As System.Windows.Forms.Label
	Public WithEvents labGasGuide As System.Windows.Forms.Label
	Public WithEvents labCoolingTube As System.Windows.Forms.Label
	Public WithEvents labProtectionCap As System.Windows.Forms.Label
	Public WithEvents labSwirlGasCap As System.Windows.Forms.Label
	Public WithEvents labCathode As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.txtProcessoAttivo = New System.Windows.Forms.TextBox()
		Me.txtCooligTube = New System.Windows.Forms.TextBox()
		Me.txtProtectionCap = New System.Windows.Forms.TextBox()
		Me.txtSwirlGasCap = New System.Windows.Forms.TextBox()
		Me.txtNozzleCap = New System.Windows.Forms.TextBox()
		Me.txtNozzle = New System.Windows.Forms.TextBox()
		Me.txtGasGuide = New System.Windows.Forms.TextBox()
		Me.txtCathode = New System.Windows.Forms.TextBox()
		Me.butChiudi = New System.Windows.Forms.Button()
		Me.labNozzleCap = New System.Windows.Forms.Label()
		Me.labNozzle = New System.Windows.Forms.Label()
		Me.labGasGuide = New System.Windows.Forms.Label()
		Me.labCoolingTube = New System.Windows.Forms.Label()
		Me.labProtectionCap = New System.Windows.Forms.Label()
		Me.labSwirlGasCap = New System.Windows.Forms.Label()
		Me.labCathode = New System.Windows.Forms.Label()
		Me.PictureBox7 = New System.Windows.Forms.PictureBox()
		Me.PictureBox6 = New System.Windows.Forms.PictureBox()
		Me.PictureBox5 = New System.Windows.Forms.PictureBox()
		Me.PictureBox4 = New System.Windows.Forms.PictureBox()
		Me.PictureBox3 = New System.Windows.Forms.PictureBox()
		Me.PictureBox2 = New System.Windows.Forms.PictureBox()
		Me.PictureBox1 = New System.Windows.Forms.PictureBox()
		CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'txtProcessoAttivo
		'
		Me.txtProcessoAttivo.AcceptsReturn = True
		Me.txtProcessoAttivo.BackColor = System.Drawing.SystemColors.Control
		Me.txtProcessoAttivo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtProcessoAttivo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtProcessoAttivo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProcessoAttivo.Location = New System.Drawing.Point(4, 2)
		Me.txtProcessoAttivo.MaxLength = 0
		Me.txtProcessoAttivo.Name = "txtProcessoAttivo"
		Me.txtProcessoAttivo.ReadOnly = True
		Me.txtProcessoAttivo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtProcessoAttivo.Size = New System.Drawing.Size(804, 22)
		Me.txtProcessoAttivo.TabIndex = 17
		Me.txtProcessoAttivo.Text = "processo attivo......................"
		'
		'txtCooligTube
		'
		Me.txtCooligTube.AcceptsReturn = True
		Me.txtCooligTube.BackColor = System.Drawing.SystemColors.Control
		Me.txtCooligTube.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtCooligTube.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCooligTube.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCooligTube.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCooligTube.Location = New System.Drawing.Point(305, 73)
		Me.txtCooligTube.MaxLength = 0
		Me.txtCooligTube.Name = "txtCooligTube"
		Me.txtCooligTube.ReadOnly = True
		Me.txtCooligTube.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCooligTube.Size = New System.Drawing.Size(126, 27)
		Me.txtCooligTube.TabIndex = 16
		Me.txtCooligTube.TabStop = False
		Me.txtCooligTube.Text = "Gyyyy"
		Me.txtCooligTube.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtProtectionCap
		'
		Me.txtProtectionCap.AcceptsReturn = True
		Me.txtProtectionCap.BackColor = System.Drawing.SystemColors.Control
		Me.txtProtectionCap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtProtectionCap.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtProtectionCap.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtProtectionCap.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProtectionCap.Location = New System.Drawing.Point(305, 530)
		Me.txtProtectionCap.MaxLength = 0
		Me.txtProtectionCap.Name = "txtProtectionCap"
		Me.txtProtectionCap.ReadOnly = True
		Me.txtProtectionCap.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtProtectionCap.Size = New System.Drawing.Size(126, 27)
		Me.txtProtectionCap.TabIndex = 14
		Me.txtProtectionCap.TabStop = False
		Me.txtProtectionCap.Text = "Gyyyy"
		Me.txtProtectionCap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtSwirlGasCap
		'
		Me.txtSwirlGasCap.AcceptsReturn = True
		Me.txtSwirlGasCap.BackColor = System.Drawing.SystemColors.Control
		Me.txtSwirlGasCap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtSwirlGasCap.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSwirlGasCap.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSwirlGasCap.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSwirlGasCap.Location = New System.Drawing.Point(305, 454)
		Me.txtSwirlGasCap.MaxLength = 0
		Me.txtSwirlGasCap.Name = "txtSwirlGasCap"
		Me.txtSwirlGasCap.ReadOnly = True
		Me.txtSwirlGasCap.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSwirlGasCap.Size = New System.Drawing.Size(126, 27)
		Me.txtSwirlGasCap.TabIndex = 13
		Me.txtSwirlGasCap.TabStop = False
		Me.txtSwirlGasCap.Text = "Gyyyy"
		Me.txtSwirlGasCap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtNozzleCap
		'
		Me.txtNozzleCap.AcceptsReturn = True
		Me.txtNozzleCap.BackColor = System.Drawing.SystemColors.Control
		Me.txtNozzleCap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtNozzleCap.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNozzleCap.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtNozzleCap.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNozzleCap.Location = New System.Drawing.Point(305, 378)
		Me.txtNozzleCap.MaxLength = 0
		Me.txtNozzleCap.Name = "txtNozzleCap"
		Me.txtNozzleCap.ReadOnly = True
		Me.txtNozzleCap.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNozzleCap.Size = New System.Drawing.Size(126, 27)
		Me.txtNozzleCap.TabIndex = 12
		Me.txtNozzleCap.TabStop = False
		Me.txtNozzleCap.Text = "Gyyyy"
		Me.txtNozzleCap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtNozzle
		'
		Me.txtNozzle.AcceptsReturn = True
		Me.txtNozzle.BackColor = System.Drawing.SystemColors.Control
		Me.txtNozzle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtNozzle.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNozzle.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtNozzle.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNozzle.Location = New System.Drawing.Point(305, 302)
		Me.txtNozzle.MaxLength = 0
		Me.txtNozzle.Name = "txtNozzle"
		Me.txtNozzle.ReadOnly = True
		Me.txtNozzle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNozzle.Size = New System.Drawing.Size(126, 27)
		Me.txtNozzle.TabIndex = 11
		Me.txtNozzle.Text = "Gyyyy"
		Me.txtNozzle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtGasGuide
		'
		Me.txtGasGuide.AcceptsReturn = True
		Me.txtGasGuide.BackColor = System.Drawing.SystemColors.Control
		Me.txtGasGuide.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtGasGuide.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGasGuide.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGasGuide.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasGuide.Location = New System.Drawing.Point(305, 226)
		Me.txtGasGuide.MaxLength = 0
		Me.txtGasGuide.Name = "txtGasGuide"
		Me.txtGasGuide.ReadOnly = True
		Me.txtGasGuide.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGasGuide.Size = New System.Drawing.Size(126, 27)
		Me.txtGasGuide.TabIndex = 10
		Me.txtGasGuide.TabStop = False
		Me.txtGasGuide.Text = "Gyyyy"
		Me.txtGasGuide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtCathode
		'
		Me.txtCathode.AcceptsReturn = True
		Me.txtCathode.BackColor = System.Drawing.SystemColors.Control
		Me.txtCathode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtCathode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCathode.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCathode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCathode.Location = New System.Drawing.Point(305, 149)
		Me.txtCathode.MaxLength = 0
		Me.txtCathode.Name = "txtCathode"
		Me.txtCathode.ReadOnly = True
		Me.txtCathode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCathode.Size = New System.Drawing.Size(126, 27)
		Me.txtCathode.TabIndex = 9
		Me.txtCathode.TabStop = False
		Me.txtCathode.Text = "Gyyyy"
		Me.txtCathode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'butChiudi
		'
		Me.butChiudi.BackColor = System.Drawing.SystemColors.Control
		Me.butChiudi.Cursor = System.Windows.Forms.Cursors.Default
		Me.butChiudi.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butChiudi.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butChiudi.Location = New System.Drawing.Point(686, 519)
		Me.butChiudi.Name = "butChiudi"
		Me.butChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butChiudi.Size = New System.Drawing.Size(81, 47)
		Me.butChiudi.TabIndex = 0
		Me.butChiudi.Text = "&Chiudi"
		Me.butChiudi.UseVisualStyleBackColor = False
		'
		'labNozzleCap
		'
		Me.labNozzleCap.BackColor = System.Drawing.SystemColors.Control
		Me.labNozzleCap.Cursor = System.Windows.Forms.Cursors.Default
		Me.labNozzleCap.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.labNozzleCap.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labNozzleCap.Location = New System.Drawing.Point(5, 385)
		Me.labNozzleCap.Name = "labNozzleCap"
		Me.labNozzleCap.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.labNozzleCap.Size = New System.Drawing.Size(280, 20)
		Me.labNozzleCap.TabIndex = 7
		Me.labNozzleCap.Text = "H - Nozzle Cap"
		Me.labNozzleCap.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'labNozzle
		'
		Me.labNozzle.BackColor = System.Drawing.SystemColors.Control
		Me.labNozzle.Cursor = System.Windows.Forms.Cursors.Default
		Me.labNozzle.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.labNozzle.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labNozzle.Location = New System.Drawing.Point(5, 309)
		Me.labNozzle.Name = "labNozzle"
		Me.labNozzle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.labNozzle.Size = New System.Drawing.Size(280, 20)
		Me.labNozzle.TabIndex = 6
		Me.labNozzle.Text = "G - Nozzle"
		Me.labNozzle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'labGasGuide
		'
		Me.labGasGuide.BackColor = System.Drawing.SystemColors.Control
		Me.labGasGuide.Cursor = System.Windows.Forms.Cursors.Default
		Me.labGasGuide.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.labGasGuide.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasGuide.Location = New System.Drawing.Point(5, 233)
		Me.labGasGuide.Name = "labGasGuide"
		Me.labGasGuide.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.labGasGuide.Size = New System.Drawing.Size(280, 20)
		Me.labGasGuide.TabIndex = 5
		Me.labGasGuide.Text = "F - Gas Guide"
		Me.labGasGuide.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'labCoolingTube
		'
		Me.labCoolingTube.BackColor = System.Drawing.SystemColors.Control
		Me.labCoolingTube.Cursor = System.Windows.Forms.Cursors.Default
		Me.labCoolingTube.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.labCoolingTube.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCoolingTube.Location = New System.Drawing.Point(5, 80)
		Me.labCoolingTube.Name = "labCoolingTube"
		Me.labCoolingTube.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.labCoolingTube.Size = New System.Drawing.Size(280, 20)
		Me.labCoolingTube.TabIndex = 4
		Me.labCoolingTube.Text = "AN - Cooling Tube"
		Me.labCoolingTube.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'labProtectionCap
		'
		Me.labProtectionCap.BackColor = System.Drawing.SystemColors.Control
		Me.labProtectionCap.Cursor = System.Windows.Forms.Cursors.Default
		Me.labProtectionCap.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.labProtectionCap.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labProtectionCap.Location = New System.Drawing.Point(5, 537)
		Me.labProtectionCap.Name = "labProtectionCap"
		Me.labProtectionCap.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.labProtectionCap.Size = New System.Drawing.Size(280, 20)
		Me.labProtectionCap.TabIndex = 3
		Me.labProtectionCap.Text = "J - Protection Cap"
		Me.labProtectionCap.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'labSwirlGasCap
		'
		Me.labSwirlGasCap.BackColor = System.Drawing.SystemColors.Control
		Me.labSwirlGasCap.Cursor = System.Windows.Forms.Cursors.Default
		Me.labSwirlGasCap.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.labSwirlGasCap.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSwirlGasCap.Location = New System.Drawing.Point(5, 461)
		Me.labSwirlGasCap.Name = "labSwirlGasCap"
		Me.labSwirlGasCap.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.labSwirlGasCap.Size = New System.Drawing.Size(280, 20)
		Me.labSwirlGasCap.TabIndex = 2
		Me.labSwirlGasCap.Text = "I - Swirl Gas Cap"
		Me.labSwirlGasCap.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'labCathode
		'
		Me.labCathode.BackColor = System.Drawing.SystemColors.Control
		Me.labCathode.Cursor = System.Windows.Forms.Cursors.Default
		Me.labCathode.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.labCathode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCathode.Location = New System.Drawing.Point(5, 156)
		Me.labCathode.Name = "labCathode"
		Me.labCathode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.labCathode.Size = New System.Drawing.Size(280, 20)
		Me.labCathode.TabIndex = 1
		Me.labCathode.Text = "E - Cathode"
		Me.labCathode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'PictureBox7
		'
		Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox7.Image = My.Resources.Resources.CalottaDiProtezione
		Me.PictureBox7.Location = New System.Drawing.Point(470, 487)
		Me.PictureBox7.Name = "PictureBox7"
		Me.PictureBox7.Size = New System.Drawing.Size(79, 70)
		Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox7.TabIndex = 25
		Me.PictureBox7.TabStop = False
		'
		'PictureBox6
		'
		Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox6.Image = My.Resources.Resources.CalottaGasVorticoso
		Me.PictureBox6.Location = New System.Drawing.Point(470, 411)
		Me.PictureBox6.Name = "PictureBox6"
		Me.PictureBox6.Size = New System.Drawing.Size(79, 70)
		Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox6.TabIndex = 24
		Me.PictureBox6.TabStop = False
		'
		'PictureBox5
		'
		Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox5.Image = My.Resources.Resources.CalottaUgello
		Me.PictureBox5.Location = New System.Drawing.Point(470, 335)
		Me.PictureBox5.Name = "PictureBox5"
		Me.PictureBox5.Size = New System.Drawing.Size(79, 70)
		Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox5.TabIndex = 23
		Me.PictureBox5.TabStop = False
		'
		'PictureBox4
		'
		Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox4.Image = My.Resources.Resources.Ugello
		Me.PictureBox4.Location = New System.Drawing.Point(470, 259)
		Me.PictureBox4.Name = "PictureBox4"
		Me.PictureBox4.Size = New System.Drawing.Size(79, 70)
		Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox4.TabIndex = 22
		Me.PictureBox4.TabStop = False
		'
		'PictureBox3
		'
		Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox3.Image = My.Resources.Resources.GuidaPerGas
		Me.PictureBox3.Location = New System.Drawing.Point(470, 183)
		Me.PictureBox3.Name = "PictureBox3"
		Me.PictureBox3.Size = New System.Drawing.Size(79, 70)
		Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox3.TabIndex = 21
		Me.PictureBox3.TabStop = False
		'
		'PictureBox2
		'
		Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox2.Image = My.Resources.Resources.Catodo
		Me.PictureBox2.Location = New System.Drawing.Point(470, 106)
		Me.PictureBox2.Name = "PictureBox2"
		Me.PictureBox2.Size = New System.Drawing.Size(79, 70)
		Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox2.TabIndex = 20
		Me.PictureBox2.TabStop = False
		'
		'PictureBox1
		'
		Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox1.Image = My.Resources.Resources.TuboRaffreddamento
		Me.PictureBox1.Location = New System.Drawing.Point(470, 30)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(79, 70)
		Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox1.TabIndex = 19
		Me.PictureBox1.TabStop = False
		'
		'frmKjellbergConsumabili
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(794, 576)
		Me.ControlBox = False
		Me.Controls.Add(Me.PictureBox7)
		Me.Controls.Add(Me.PictureBox6)
		Me.Controls.Add(Me.PictureBox5)
		Me.Controls.Add(Me.PictureBox4)
		Me.Controls.Add(Me.PictureBox3)
		Me.Controls.Add(Me.PictureBox2)
		Me.Controls.Add(Me.PictureBox1)
		Me.Controls.Add(Me.txtProcessoAttivo)
		Me.Controls.Add(Me.txtCooligTube)
		Me.Controls.Add(Me.txtProtectionCap)
		Me.Controls.Add(Me.txtSwirlGasCap)
		Me.Controls.Add(Me.txtNozzleCap)
		Me.Controls.Add(Me.txtNozzle)
		Me.Controls.Add(Me.txtGasGuide)
		Me.Controls.Add(Me.txtCathode)
		Me.Controls.Add(Me.butChiudi)
		Me.Controls.Add(Me.labNozzleCap)
		Me.Controls.Add(Me.labNozzle)
		Me.Controls.Add(Me.labGasGuide)
		Me.Controls.Add(Me.labCoolingTube)
		Me.Controls.Add(Me.labProtectionCap)
		Me.Controls.Add(Me.labSwirlGasCap)
		Me.Controls.Add(Me.labCathode)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Location = New System.Drawing.Point(3, 21)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmKjellbergConsumabili"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Ricambi Torcia"
		CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
End Class
