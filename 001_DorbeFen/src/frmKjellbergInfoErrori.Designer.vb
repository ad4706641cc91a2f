<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class frmKjellbergInfoErrori
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()>
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
	Public WithEvents butChiudi As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.txtProcessoAttivo = New System.Windows.Forms.TextBox()
		Me.butChiudi = New System.Windows.Forms.Button()
		Me.txtErrorGAC1_1 = New System.Windows.Forms.Label()
		Me.frmPGC3 = New System.Windows.Forms.GroupBox()
		Me.txtErrorGAC3_16 = New System.Windows.Forms.Label()
		Me.txtErrorGAC3_17 = New System.Windows.Forms.Label()
		Me.txtErrorGAC3_18 = New System.Windows.Forms.Label()
		Me.txtErrorGAC3_15 = New System.Windows.Forms.Label()
		Me.txtErrorGAC3_11 = New System.Windows.Forms.Label()
		Me.txtErrorGAC3_14 = New System.Windows.Forms.Label()
		Me.txtErrorGAC3_12 = New System.Windows.Forms.Label()
		Me.txtErrorGAC3_13 = New System.Windows.Forms.Label()
		Me.txtErrorGAC3_10 = New System.Windows.Forms.Label()
		Me.txtErrorGAC3_6 = New System.Windows.Forms.Label()
		Me.txtErrorGAC3_9 = New System.Windows.Forms.Label()
		Me.txtErrorGAC3_7 = New System.Windows.Forms.Label()
		Me.txtErrorGAC3_8 = New System.Windows.Forms.Label()
		Me.txtErrorGAC3_5 = New System.Windows.Forms.Label()
		Me.txtErrorGAC3_1 = New System.Windows.Forms.Label()
		Me.txtErrorGAC3_4 = New System.Windows.Forms.Label()
		Me.txtErrorGAC3_2 = New System.Windows.Forms.Label()
		Me.txtErrorGAC3_3 = New System.Windows.Forms.Label()
		Me.txtErrorGAC1_4 = New System.Windows.Forms.Label()
		Me.frmPGC1 = New System.Windows.Forms.GroupBox()
		Me.txtErrorGAC1_6 = New System.Windows.Forms.Label()
		Me.txtErrorGAC1_9 = New System.Windows.Forms.Label()
		Me.txtErrorGAC1_7 = New System.Windows.Forms.Label()
		Me.txtErrorGAC1_8 = New System.Windows.Forms.Label()
		Me.txtErrorGAC1_5 = New System.Windows.Forms.Label()
		Me.txtErrorGAC1_2 = New System.Windows.Forms.Label()
		Me.txtErrorGAC1_3 = New System.Windows.Forms.Label()
		Me.txtErrorGAC1 = New System.Windows.Forms.TextBox()
		Me.labErrorGAC = New System.Windows.Forms.Label()
		Me.frmPGC3.SuspendLayout()
		Me.frmPGC1.SuspendLayout()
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
		'txtErrorGAC1_1
		'
		Me.txtErrorGAC1_1.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorGAC1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC1_1.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC1_1.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC1_1.Location = New System.Drawing.Point(16, 21)
		Me.txtErrorGAC1_1.Name = "txtErrorGAC1_1"
		Me.txtErrorGAC1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC1_1.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC1_1.TabIndex = 67
		Me.txtErrorGAC1_1.Text = "CAN Error (Byte 1/ Bit 0=1)"
		Me.txtErrorGAC1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'frmPGC3
		'
		Me.frmPGC3.BackColor = System.Drawing.SystemColors.Control
		Me.frmPGC3.Controls.Add(Me.txtErrorGAC3_16)
		Me.frmPGC3.Controls.Add(Me.txtErrorGAC3_17)
		Me.frmPGC3.Controls.Add(Me.txtErrorGAC3_18)
		Me.frmPGC3.Controls.Add(Me.txtErrorGAC3_15)
		Me.frmPGC3.Controls.Add(Me.txtErrorGAC3_11)
		Me.frmPGC3.Controls.Add(Me.txtErrorGAC3_14)
		Me.frmPGC3.Controls.Add(Me.txtErrorGAC3_12)
		Me.frmPGC3.Controls.Add(Me.txtErrorGAC3_13)
		Me.frmPGC3.Controls.Add(Me.txtErrorGAC3_10)
		Me.frmPGC3.Controls.Add(Me.txtErrorGAC3_6)
		Me.frmPGC3.Controls.Add(Me.txtErrorGAC3_9)
		Me.frmPGC3.Controls.Add(Me.txtErrorGAC3_7)
		Me.frmPGC3.Controls.Add(Me.txtErrorGAC3_8)
		Me.frmPGC3.Controls.Add(Me.txtErrorGAC3_5)
		Me.frmPGC3.Controls.Add(Me.txtErrorGAC3_1)
		Me.frmPGC3.Controls.Add(Me.txtErrorGAC3_4)
		Me.frmPGC3.Controls.Add(Me.txtErrorGAC3_2)
		Me.frmPGC3.Controls.Add(Me.txtErrorGAC3_3)
		Me.frmPGC3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmPGC3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmPGC3.Location = New System.Drawing.Point(414, 88)
		Me.frmPGC3.Name = "frmPGC3"
		Me.frmPGC3.Padding = New System.Windows.Forms.Padding(0)
		Me.frmPGC3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmPGC3.Size = New System.Drawing.Size(368, 425)
		Me.frmPGC3.TabIndex = 151
		Me.frmPGC3.TabStop = False
		Me.frmPGC3.Text = "Gas Control Error PGC3"
		'
		'txtErrorGAC3_16
		'
		Me.txtErrorGAC3_16.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorGAC3_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC3_16.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC3_16.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC3_16.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC3_16.Location = New System.Drawing.Point(14, 351)
		Me.txtErrorGAC3_16.Name = "txtErrorGAC3_16"
		Me.txtErrorGAC3_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC3_16.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC3_16.TabIndex = 92
		Me.txtErrorGAC3_16.Text = "Gas error:  Control qas < 8 bar"
		Me.txtErrorGAC3_16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC3_17
		'
		Me.txtErrorGAC3_17.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorGAC3_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC3_17.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC3_17.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC3_17.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC3_17.Location = New System.Drawing.Point(14, 373)
		Me.txtErrorGAC3_17.Name = "txtErrorGAC3_17"
		Me.txtErrorGAC3_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC3_17.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC3_17.TabIndex = 90
		Me.txtErrorGAC3_17.Text = "Data set error"
		Me.txtErrorGAC3_17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC3_18
		'
		Me.txtErrorGAC3_18.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorGAC3_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC3_18.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC3_18.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC3_18.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC3_18.Location = New System.Drawing.Point(14, 395)
		Me.txtErrorGAC3_18.Name = "txtErrorGAC3_18"
		Me.txtErrorGAC3_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC3_18.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC3_18.TabIndex = 89
		Me.txtErrorGAC3_18.Text = "Leak error"
		Me.txtErrorGAC3_18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC3_15
		'
		Me.txtErrorGAC3_15.BackColor = System.Drawing.Color.Red
		Me.txtErrorGAC3_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC3_15.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC3_15.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC3_15.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC3_15.Location = New System.Drawing.Point(14, 329)
		Me.txtErrorGAC3_15.Name = "txtErrorGAC3_15"
		Me.txtErrorGAC3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC3_15.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC3_15.TabIndex = 88
		Me.txtErrorGAC3_15.Text = "Gas error:  Ignition Gas pressure switch open"
		Me.txtErrorGAC3_15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC3_11
		'
		Me.txtErrorGAC3_11.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorGAC3_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC3_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC3_11.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC3_11.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC3_11.Location = New System.Drawing.Point(14, 241)
		Me.txtErrorGAC3_11.Name = "txtErrorGAC3_11"
		Me.txtErrorGAC3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC3_11.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC3_11.TabIndex = 87
		Me.txtErrorGAC3_11.Text = "Gas error:  PG2 < 9 bar or > 14 bar"
		Me.txtErrorGAC3_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC3_14
		'
		Me.txtErrorGAC3_14.BackColor = System.Drawing.Color.Red
		Me.txtErrorGAC3_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC3_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC3_14.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC3_14.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC3_14.Location = New System.Drawing.Point(14, 307)
		Me.txtErrorGAC3_14.Name = "txtErrorGAC3_14"
		Me.txtErrorGAC3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC3_14.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC3_14.TabIndex = 86
		Me.txtErrorGAC3_14.Text = "Gas error: WG2 < 9 bar or > 14 bar"
		Me.txtErrorGAC3_14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC3_12
		'
		Me.txtErrorGAC3_12.BackColor = System.Drawing.Color.Red
		Me.txtErrorGAC3_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC3_12.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC3_12.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC3_12.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC3_12.Location = New System.Drawing.Point(14, 263)
		Me.txtErrorGAC3_12.Name = "txtErrorGAC3_12"
		Me.txtErrorGAC3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC3_12.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC3_12.TabIndex = 85
		Me.txtErrorGAC3_12.Text = "Gas error:  PG3 < 9 bar or > 14 bar"
		Me.txtErrorGAC3_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC3_13
		'
		Me.txtErrorGAC3_13.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorGAC3_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC3_13.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC3_13.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC3_13.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC3_13.Location = New System.Drawing.Point(14, 285)
		Me.txtErrorGAC3_13.Name = "txtErrorGAC3_13"
		Me.txtErrorGAC3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC3_13.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC3_13.TabIndex = 84
		Me.txtErrorGAC3_13.Text = "Gas error: WG1 < 9 bar or > 14 bar"
		Me.txtErrorGAC3_13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC3_10
		'
		Me.txtErrorGAC3_10.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorGAC3_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC3_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC3_10.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC3_10.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC3_10.Location = New System.Drawing.Point(14, 219)
		Me.txtErrorGAC3_10.Name = "txtErrorGAC3_10"
		Me.txtErrorGAC3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC3_10.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC3_10.TabIndex = 83
		Me.txtErrorGAC3_10.Text = "Gas error:  PG1 < 9 bar or > 14 bar"
		Me.txtErrorGAC3_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC3_6
		'
		Me.txtErrorGAC3_6.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorGAC3_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC3_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC3_6.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC3_6.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC3_6.Location = New System.Drawing.Point(14, 131)
		Me.txtErrorGAC3_6.Name = "txtErrorGAC3_6"
		Me.txtErrorGAC3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC3_6.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC3_6.TabIndex = 82
		Me.txtErrorGAC3_6.Text = "Gas error: O2 > 14"
		Me.txtErrorGAC3_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC3_9
		'
		Me.txtErrorGAC3_9.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorGAC3_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC3_9.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC3_9.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC3_9.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC3_9.Location = New System.Drawing.Point(14, 197)
		Me.txtErrorGAC3_9.Name = "txtErrorGAC3_9"
		Me.txtErrorGAC3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC3_9.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC3_9.TabIndex = 81
		Me.txtErrorGAC3_9.Text = "Gas error: Reserve"
		Me.txtErrorGAC3_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC3_7
		'
		Me.txtErrorGAC3_7.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorGAC3_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC3_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC3_7.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC3_7.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC3_7.Location = New System.Drawing.Point(14, 153)
		Me.txtErrorGAC3_7.Name = "txtErrorGAC3_7"
		Me.txtErrorGAC3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC3_7.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC3_7.TabIndex = 80
		Me.txtErrorGAC3_7.Text = "Gas error: WG_Ar > 14"
		Me.txtErrorGAC3_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC3_8
		'
		Me.txtErrorGAC3_8.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorGAC3_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC3_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC3_8.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC3_8.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC3_8.Location = New System.Drawing.Point(14, 175)
		Me.txtErrorGAC3_8.Name = "txtErrorGAC3_8"
		Me.txtErrorGAC3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC3_8.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC3_8.TabIndex = 79
		Me.txtErrorGAC3_8.Text = "Gas error: N2 > 14"
		Me.txtErrorGAC3_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC3_5
		'
		Me.txtErrorGAC3_5.BackColor = System.Drawing.Color.Red
		Me.txtErrorGAC3_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC3_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC3_5.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC3_5.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC3_5.Location = New System.Drawing.Point(14, 109)
		Me.txtErrorGAC3_5.Name = "txtErrorGAC3_5"
		Me.txtErrorGAC3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC3_5.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC3_5.TabIndex = 78
		Me.txtErrorGAC3_5.Text = "Gas error: SG_Air > 14"
		Me.txtErrorGAC3_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC3_1
		'
		Me.txtErrorGAC3_1.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorGAC3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC3_1.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC3_1.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC3_1.Location = New System.Drawing.Point(14, 21)
		Me.txtErrorGAC3_1.Name = "txtErrorGAC3_1"
		Me.txtErrorGAC3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC3_1.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC3_1.TabIndex = 77
		Me.txtErrorGAC3_1.Text = "CAN Error (Byte 1/ Bit 0=1)"
		Me.txtErrorGAC3_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC3_4
		'
		Me.txtErrorGAC3_4.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorGAC3_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC3_4.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC3_4.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC3_4.Location = New System.Drawing.Point(14, 87)
		Me.txtErrorGAC3_4.Name = "txtErrorGAC3_4"
		Me.txtErrorGAC3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC3_4.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC3_4.TabIndex = 76
		Me.txtErrorGAC3_4.Text = "Gas error: Ar > 14"
		Me.txtErrorGAC3_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC3_2
		'
		Me.txtErrorGAC3_2.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorGAC3_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC3_2.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC3_2.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC3_2.Location = New System.Drawing.Point(14, 43)
		Me.txtErrorGAC3_2.Name = "txtErrorGAC3_2"
		Me.txtErrorGAC3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC3_2.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC3_2.TabIndex = 75
		Me.txtErrorGAC3_2.Text = "Gas error: H2 > 14"
		Me.txtErrorGAC3_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC3_3
		'
		Me.txtErrorGAC3_3.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorGAC3_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC3_3.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC3_3.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC3_3.Location = New System.Drawing.Point(14, 65)
		Me.txtErrorGAC3_3.Name = "txtErrorGAC3_3"
		Me.txtErrorGAC3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC3_3.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC3_3.TabIndex = 74
		Me.txtErrorGAC3_3.Text = "Gas error: N2 / H2 > 14"
		Me.txtErrorGAC3_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC1_4
		'
		Me.txtErrorGAC1_4.BackColor = System.Drawing.Color.Red
		Me.txtErrorGAC1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC1_4.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC1_4.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC1_4.Location = New System.Drawing.Point(16, 87)
		Me.txtErrorGAC1_4.Name = "txtErrorGAC1_4"
		Me.txtErrorGAC1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC1_4.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC1_4.TabIndex = 65
		Me.txtErrorGAC1_4.Text = "Gas error:  PG1 < 6 or 9 bar"
		Me.txtErrorGAC1_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'frmPGC1
		'
		Me.frmPGC1.BackColor = System.Drawing.SystemColors.Control
		Me.frmPGC1.Controls.Add(Me.txtErrorGAC1_6)
		Me.frmPGC1.Controls.Add(Me.txtErrorGAC1_9)
		Me.frmPGC1.Controls.Add(Me.txtErrorGAC1_7)
		Me.frmPGC1.Controls.Add(Me.txtErrorGAC1_8)
		Me.frmPGC1.Controls.Add(Me.txtErrorGAC1_5)
		Me.frmPGC1.Controls.Add(Me.txtErrorGAC1_1)
		Me.frmPGC1.Controls.Add(Me.txtErrorGAC1_4)
		Me.frmPGC1.Controls.Add(Me.txtErrorGAC1_2)
		Me.frmPGC1.Controls.Add(Me.txtErrorGAC1_3)
		Me.frmPGC1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmPGC1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmPGC1.Location = New System.Drawing.Point(16, 88)
		Me.frmPGC1.Name = "frmPGC1"
		Me.frmPGC1.Padding = New System.Windows.Forms.Padding(0)
		Me.frmPGC1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmPGC1.Size = New System.Drawing.Size(368, 425)
		Me.frmPGC1.TabIndex = 150
		Me.frmPGC1.TabStop = False
		Me.frmPGC1.Text = "Gas Control Error PGC1/2"
		'
		'txtErrorGAC1_6
		'
		Me.txtErrorGAC1_6.BackColor = System.Drawing.Color.Red
		Me.txtErrorGAC1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC1_6.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC1_6.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC1_6.Location = New System.Drawing.Point(16, 131)
		Me.txtErrorGAC1_6.Name = "txtErrorGAC1_6"
		Me.txtErrorGAC1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC1_6.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC1_6.TabIndex = 72
		Me.txtErrorGAC1_6.Text = "Gas error: PG3 < 9 bar"
		Me.txtErrorGAC1_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC1_9
		'
		Me.txtErrorGAC1_9.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorGAC1_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC1_9.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC1_9.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC1_9.Location = New System.Drawing.Point(16, 197)
		Me.txtErrorGAC1_9.Name = "txtErrorGAC1_9"
		Me.txtErrorGAC1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC1_9.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC1_9.TabIndex = 71
		Me.txtErrorGAC1_9.Text = "Gas error:  Control Gas < 9 bar"
		Me.txtErrorGAC1_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC1_7
		'
		Me.txtErrorGAC1_7.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorGAC1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC1_7.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC1_7.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC1_7.Location = New System.Drawing.Point(16, 153)
		Me.txtErrorGAC1_7.Name = "txtErrorGAC1_7"
		Me.txtErrorGAC1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC1_7.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC1_7.TabIndex = 70
		Me.txtErrorGAC1_7.Text = "Gas error:  WG1 < 9 bar"
		Me.txtErrorGAC1_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC1_8
		'
		Me.txtErrorGAC1_8.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorGAC1_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC1_8.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC1_8.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC1_8.Location = New System.Drawing.Point(16, 175)
		Me.txtErrorGAC1_8.Name = "txtErrorGAC1_8"
		Me.txtErrorGAC1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC1_8.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC1_8.TabIndex = 69
		Me.txtErrorGAC1_8.Text = "Gas error:  WG2 < 9 bar"
		Me.txtErrorGAC1_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC1_5
		'
		Me.txtErrorGAC1_5.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorGAC1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC1_5.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC1_5.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC1_5.Location = New System.Drawing.Point(16, 109)
		Me.txtErrorGAC1_5.Name = "txtErrorGAC1_5"
		Me.txtErrorGAC1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC1_5.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC1_5.TabIndex = 68
		Me.txtErrorGAC1_5.Text = "Gas error: PG2 < 9 bar"
		Me.txtErrorGAC1_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC1_2
		'
		Me.txtErrorGAC1_2.BackColor = System.Drawing.Color.Red
		Me.txtErrorGAC1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC1_2.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC1_2.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC1_2.Location = New System.Drawing.Point(16, 43)
		Me.txtErrorGAC1_2.Name = "txtErrorGAC1_2"
		Me.txtErrorGAC1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC1_2.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC1_2.TabIndex = 63
		Me.txtErrorGAC1_2.Text = "Data set error"
		Me.txtErrorGAC1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC1_3
		'
		Me.txtErrorGAC1_3.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorGAC1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtErrorGAC1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtErrorGAC1_3.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC1_3.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.txtErrorGAC1_3.Location = New System.Drawing.Point(16, 65)
		Me.txtErrorGAC1_3.Name = "txtErrorGAC1_3"
		Me.txtErrorGAC1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorGAC1_3.Size = New System.Drawing.Size(339, 16)
		Me.txtErrorGAC1_3.TabIndex = 61
		Me.txtErrorGAC1_3.Text = "Leak error"
		Me.txtErrorGAC1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtErrorGAC1
		'
		Me.txtErrorGAC1.AcceptsReturn = True
		Me.txtErrorGAC1.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorGAC1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtErrorGAC1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorGAC1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtErrorGAC1.Location = New System.Drawing.Point(395, 34)
		Me.txtErrorGAC1.MaxLength = 0
		Me.txtErrorGAC1.Name = "txtErrorGAC1"
		Me.txtErrorGAC1.ReadOnly = True
		Me.txtErrorGAC1.Size = New System.Drawing.Size(120, 27)
		Me.txtErrorGAC1.TabIndex = 152
		Me.txtErrorGAC1.TabStop = False
		Me.txtErrorGAC1.Text = "0x12345678"
		Me.txtErrorGAC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'labErrorGAC
		'
		Me.labErrorGAC.BackColor = System.Drawing.SystemColors.Control
		Me.labErrorGAC.Cursor = System.Windows.Forms.Cursors.Default
		Me.labErrorGAC.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.labErrorGAC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labErrorGAC.Location = New System.Drawing.Point(152, 37)
		Me.labErrorGAC.Name = "labErrorGAC"
		Me.labErrorGAC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.labErrorGAC.Size = New System.Drawing.Size(232, 24)
		Me.labErrorGAC.TabIndex = 153
		Me.labErrorGAC.Text = "Errors"
		Me.labErrorGAC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'frmKjellbergInfoErrori
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(794, 576)
		Me.ControlBox = False
		Me.Controls.Add(Me.txtErrorGAC1)
		Me.Controls.Add(Me.labErrorGAC)
		Me.Controls.Add(Me.frmPGC3)
		Me.Controls.Add(Me.frmPGC1)
		Me.Controls.Add(Me.txtProcessoAttivo)
		Me.Controls.Add(Me.butChiudi)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Location = New System.Drawing.Point(3, 21)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmKjellbergInfoErrori"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Info Errori"
		Me.frmPGC3.ResumeLayout(False)
		Me.frmPGC1.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Public WithEvents txtErrorGAC1_1 As Label
    Public WithEvents frmPGC3 As GroupBox
    Public WithEvents txtErrorGAC1_4 As Label
    Public WithEvents frmPGC1 As GroupBox
    Public WithEvents txtErrorGAC1_2 As Label
    Public WithEvents txtErrorGAC1_3 As Label
    Public WithEvents txtErrorGAC1_6 As Label
    Public WithEvents txtErrorGAC1_9 As Label
    Public WithEvents txtErrorGAC1_7 As Label
    Public WithEvents txtErrorGAC1_8 As Label
    Public WithEvents txtErrorGAC1_5 As Label
    Public WithEvents txtErrorGAC3_16 As Label
    Public WithEvents txtErrorGAC3_17 As Label
    Public WithEvents txtErrorGAC3_18 As Label
    Public WithEvents txtErrorGAC3_15 As Label
    Public WithEvents txtErrorGAC3_11 As Label
    Public WithEvents txtErrorGAC3_14 As Label
    Public WithEvents txtErrorGAC3_12 As Label
    Public WithEvents txtErrorGAC3_13 As Label
    Public WithEvents txtErrorGAC3_10 As Label
    Public WithEvents txtErrorGAC3_6 As Label
    Public WithEvents txtErrorGAC3_9 As Label
    Public WithEvents txtErrorGAC3_7 As Label
    Public WithEvents txtErrorGAC3_8 As Label
    Public WithEvents txtErrorGAC3_5 As Label
    Public WithEvents txtErrorGAC3_1 As Label
    Public WithEvents txtErrorGAC3_4 As Label
    Public WithEvents txtErrorGAC3_2 As Label
    Public WithEvents txtErrorGAC3_3 As Label
    Public WithEvents txtErrorGAC1 As TextBox
    Public WithEvents labErrorGAC As Label
#End Region
End Class
