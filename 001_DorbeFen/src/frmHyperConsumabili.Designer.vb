<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHyperConsumabili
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
	Public WithEvents txtRetainingCap As System.Windows.Forms.TextBox
	Public WithEvents txtShield As System.Windows.Forms.TextBox
	Public WithEvents txtInnerRetainingCap As System.Windows.Forms.TextBox
	Public WithEvents txtNozzle As System.Windows.Forms.TextBox
	Public WithEvents txtSwirlRing As System.Windows.Forms.TextBox
	Public WithEvents txtElectrode As System.Windows.Forms.TextBox
	Public WithEvents butChiudi As System.Windows.Forms.Button
	Public WithEvents labInnerRetainingCap As System.Windows.Forms.Label
	Public WithEvents labNozzle As System.Windows.Forms.Label
	Public WithEvents labSwirlRing As System.Windows.Forms.Label
	Public WithEvents labCoolingTube As System.Windows.Forms.Label
	Public WithEvents labRetainingCap As System.Windows.Forms.Label
	Public WithEvents labShield As System.Windows.Forms.Label
	Public WithEvents labElectrode As System.Windows.Forms.Label
	'Required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHyperConsumabili))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtProcessoAttivo = New System.Windows.Forms.TextBox()
        Me.txtCooligTube = New System.Windows.Forms.TextBox()
        Me.txtRetainingCap = New System.Windows.Forms.TextBox()
        Me.txtShield = New System.Windows.Forms.TextBox()
        Me.txtInnerRetainingCap = New System.Windows.Forms.TextBox()
        Me.txtNozzle = New System.Windows.Forms.TextBox()
        Me.txtSwirlRing = New System.Windows.Forms.TextBox()
        Me.txtElectrode = New System.Windows.Forms.TextBox()
        Me.butChiudi = New System.Windows.Forms.Button()
        Me.labInnerRetainingCap = New System.Windows.Forms.Label()
        Me.labNozzle = New System.Windows.Forms.Label()
        Me.labSwirlRing = New System.Windows.Forms.Label()
        Me.labCoolingTube = New System.Windows.Forms.Label()
        Me.labRetainingCap = New System.Windows.Forms.Label()
        Me.labShield = New System.Windows.Forms.Label()
        Me.labElectrode = New System.Windows.Forms.Label()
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
        Me.txtCooligTube.Text = "000000"
        Me.txtCooligTube.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRetainingCap
        '
        Me.txtRetainingCap.AcceptsReturn = True
        Me.txtRetainingCap.BackColor = System.Drawing.SystemColors.Control
        Me.txtRetainingCap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRetainingCap.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRetainingCap.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRetainingCap.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRetainingCap.Location = New System.Drawing.Point(305, 530)
        Me.txtRetainingCap.MaxLength = 0
        Me.txtRetainingCap.Name = "txtRetainingCap"
        Me.txtRetainingCap.ReadOnly = True
        Me.txtRetainingCap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRetainingCap.Size = New System.Drawing.Size(126, 27)
        Me.txtRetainingCap.TabIndex = 14
        Me.txtRetainingCap.TabStop = False
        Me.txtRetainingCap.Text = "000000"
        Me.txtRetainingCap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtShield
        '
        Me.txtShield.AcceptsReturn = True
        Me.txtShield.BackColor = System.Drawing.SystemColors.Control
        Me.txtShield.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShield.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShield.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShield.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShield.Location = New System.Drawing.Point(305, 454)
        Me.txtShield.MaxLength = 0
        Me.txtShield.Name = "txtShield"
        Me.txtShield.ReadOnly = True
        Me.txtShield.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtShield.Size = New System.Drawing.Size(126, 27)
        Me.txtShield.TabIndex = 13
        Me.txtShield.TabStop = False
        Me.txtShield.Text = "000000"
        Me.txtShield.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtInnerRetainingCap
        '
        Me.txtInnerRetainingCap.AcceptsReturn = True
        Me.txtInnerRetainingCap.BackColor = System.Drawing.SystemColors.Control
        Me.txtInnerRetainingCap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInnerRetainingCap.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtInnerRetainingCap.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInnerRetainingCap.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInnerRetainingCap.Location = New System.Drawing.Point(305, 378)
        Me.txtInnerRetainingCap.MaxLength = 0
        Me.txtInnerRetainingCap.Name = "txtInnerRetainingCap"
        Me.txtInnerRetainingCap.ReadOnly = True
        Me.txtInnerRetainingCap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtInnerRetainingCap.Size = New System.Drawing.Size(126, 27)
        Me.txtInnerRetainingCap.TabIndex = 12
        Me.txtInnerRetainingCap.TabStop = False
        Me.txtInnerRetainingCap.Text = "000000"
        Me.txtInnerRetainingCap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.txtNozzle.Text = "000000"
        Me.txtNozzle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSwirlRing
        '
        Me.txtSwirlRing.AcceptsReturn = True
        Me.txtSwirlRing.BackColor = System.Drawing.SystemColors.Control
        Me.txtSwirlRing.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSwirlRing.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSwirlRing.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSwirlRing.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSwirlRing.Location = New System.Drawing.Point(305, 226)
        Me.txtSwirlRing.MaxLength = 0
        Me.txtSwirlRing.Name = "txtSwirlRing"
        Me.txtSwirlRing.ReadOnly = True
        Me.txtSwirlRing.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSwirlRing.Size = New System.Drawing.Size(126, 27)
        Me.txtSwirlRing.TabIndex = 10
        Me.txtSwirlRing.TabStop = False
        Me.txtSwirlRing.Text = "000000"
        Me.txtSwirlRing.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtElectrode
        '
        Me.txtElectrode.AcceptsReturn = True
        Me.txtElectrode.BackColor = System.Drawing.SystemColors.Control
        Me.txtElectrode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtElectrode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtElectrode.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElectrode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtElectrode.Location = New System.Drawing.Point(305, 149)
        Me.txtElectrode.MaxLength = 0
        Me.txtElectrode.Name = "txtElectrode"
        Me.txtElectrode.ReadOnly = True
        Me.txtElectrode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtElectrode.Size = New System.Drawing.Size(126, 27)
        Me.txtElectrode.TabIndex = 9
        Me.txtElectrode.TabStop = False
        Me.txtElectrode.Text = "000000"
        Me.txtElectrode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'labInnerRetainingCap
        '
        Me.labInnerRetainingCap.BackColor = System.Drawing.SystemColors.Control
        Me.labInnerRetainingCap.Cursor = System.Windows.Forms.Cursors.Default
        Me.labInnerRetainingCap.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labInnerRetainingCap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labInnerRetainingCap.Location = New System.Drawing.Point(5, 385)
        Me.labInnerRetainingCap.Name = "labInnerRetainingCap"
        Me.labInnerRetainingCap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labInnerRetainingCap.Size = New System.Drawing.Size(280, 20)
        Me.labInnerRetainingCap.TabIndex = 7
        Me.labInnerRetainingCap.Text = "20 - Inner Retaining Cap"
        Me.labInnerRetainingCap.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.labNozzle.Text = "21 - Nozzle"
        Me.labNozzle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labSwirlRing
        '
        Me.labSwirlRing.BackColor = System.Drawing.SystemColors.Control
        Me.labSwirlRing.Cursor = System.Windows.Forms.Cursors.Default
        Me.labSwirlRing.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSwirlRing.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSwirlRing.Location = New System.Drawing.Point(5, 233)
        Me.labSwirlRing.Name = "labSwirlRing"
        Me.labSwirlRing.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labSwirlRing.Size = New System.Drawing.Size(280, 20)
        Me.labSwirlRing.TabIndex = 5
        Me.labSwirlRing.Text = "22 - SwirlRing"
        Me.labSwirlRing.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.labCoolingTube.Text = "24 - Cooling Tube"
        Me.labCoolingTube.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labRetainingCap
        '
        Me.labRetainingCap.BackColor = System.Drawing.SystemColors.Control
        Me.labRetainingCap.Cursor = System.Windows.Forms.Cursors.Default
        Me.labRetainingCap.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labRetainingCap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labRetainingCap.Location = New System.Drawing.Point(5, 537)
        Me.labRetainingCap.Name = "labRetainingCap"
        Me.labRetainingCap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labRetainingCap.Size = New System.Drawing.Size(280, 20)
        Me.labRetainingCap.TabIndex = 3
        Me.labRetainingCap.Text = "18 - Retaining Cap"
        Me.labRetainingCap.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labShield
        '
        Me.labShield.BackColor = System.Drawing.SystemColors.Control
        Me.labShield.Cursor = System.Windows.Forms.Cursors.Default
        Me.labShield.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labShield.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labShield.Location = New System.Drawing.Point(5, 461)
        Me.labShield.Name = "labShield"
        Me.labShield.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labShield.Size = New System.Drawing.Size(280, 20)
        Me.labShield.TabIndex = 2
        Me.labShield.Text = "19 - Shield"
        Me.labShield.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labElectrode
        '
        Me.labElectrode.BackColor = System.Drawing.SystemColors.Control
        Me.labElectrode.Cursor = System.Windows.Forms.Cursors.Default
        Me.labElectrode.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labElectrode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labElectrode.Location = New System.Drawing.Point(5, 156)
        Me.labElectrode.Name = "labElectrode"
        Me.labElectrode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labElectrode.Size = New System.Drawing.Size(280, 20)
        Me.labElectrode.TabIndex = 1
        Me.labElectrode.Text = "23 - Electrode"
        Me.labElectrode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Image = My.Resources.Resources.CappuccioSchermato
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
        Me.PictureBox6.Image = My.Resources.Resources.Schermo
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
        Me.PictureBox5.Image = My.Resources.Resources.CappuccioTenutaUgello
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
        Me.PictureBox4.Image = My.Resources.Resources.Ugello1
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
        Me.PictureBox3.Image = My.Resources.Resources.AnelloDiffusore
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
        Me.PictureBox2.Image = My.Resources.Resources.Elettrodo
        Me.PictureBox2.InitialImage = CType(resources.GetObject("PictureBox2.InitialImage"), System.Drawing.Image)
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
        Me.PictureBox1.Image = My.Resources.Resources.TuboAcqua
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(470, 30)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(79, 70)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        '
        'frmHyperConsumabili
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
        Me.Controls.Add(Me.txtRetainingCap)
        Me.Controls.Add(Me.txtShield)
        Me.Controls.Add(Me.txtInnerRetainingCap)
        Me.Controls.Add(Me.txtNozzle)
        Me.Controls.Add(Me.txtSwirlRing)
        Me.Controls.Add(Me.txtElectrode)
        Me.Controls.Add(Me.butChiudi)
        Me.Controls.Add(Me.labInnerRetainingCap)
        Me.Controls.Add(Me.labNozzle)
        Me.Controls.Add(Me.labSwirlRing)
        Me.Controls.Add(Me.labCoolingTube)
        Me.Controls.Add(Me.labRetainingCap)
        Me.Controls.Add(Me.labShield)
        Me.Controls.Add(Me.labElectrode)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(3, 21)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHyperConsumabili"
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
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
#End Region
End Class
