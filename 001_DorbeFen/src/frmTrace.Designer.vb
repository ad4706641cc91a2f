<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmTrace
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
            If Not components Is Nothing Then components.Dispose()
        End If
        MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents txtRetry As System.Windows.Forms.TextBox
    Public WithEvents butOpenFile As System.Windows.Forms.Button
    Public WithEvents butSalva As System.Windows.Forms.Button
    Public WithEvents _txtPlcOUT_11 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlcIN_11 As System.Windows.Forms.TextBox
    Public WithEvents _chkBitOut_0 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBitOut_1 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBitOut_2 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBitOut_3 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBitOut_4 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBitOut_5 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBitOut_6 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBitOut_7 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBitOut_8 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBitOut_9 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBitOut_10 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBitOut_11 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBitOut_12 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBitOut_13 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBitOut_14 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBitOut_15 As System.Windows.Forms.CheckBox
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents _chkBit_0 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBit_1 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBit_2 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBit_3 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBit_4 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBit_5 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBit_6 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBit_7 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBit_8 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBit_9 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBit_10 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBit_11 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBit_12 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBit_13 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBit_14 As System.Windows.Forms.CheckBox
    Public WithEvents _chkBit_15 As System.Windows.Forms.CheckBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents _txtPlcIN_10 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlcOUT_10 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlcOUT_9 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlcIN_9 As System.Windows.Forms.TextBox
    Public WithEvents chkTiming As System.Windows.Forms.CheckBox
    Public WithEvents txtCrc As System.Windows.Forms.TextBox
    Public WithEvents txtNC As System.Windows.Forms.TextBox
    Public WithEvents txtTimeOut As System.Windows.Forms.TextBox
    Public WithEvents txtFree As System.Windows.Forms.TextBox
    Public WithEvents txtToDo As System.Windows.Forms.TextBox
    Public WithEvents _txtPlcOUT_8 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlcOUT_7 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlcOUT_6 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlcIN_8 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlcIN_7 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlcIN_6 As System.Windows.Forms.TextBox
    Public WithEvents butInvia As System.Windows.Forms.Button
    Public WithEvents _txtPlcIN_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlcIN_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlcIN_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlcIN_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlcOUT_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlcOUT_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlcOUT_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlcOUT_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlcOUT_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlcIN_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlcOUT_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlcIN_0 As System.Windows.Forms.TextBox
    Public WithEvents butClear As System.Windows.Forms.Button
    Public WithEvents butStop As System.Windows.Forms.Button
    Public WithEvents txtTrace As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents chkBit As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents chkBitOut As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents txtPlcIN As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPlcOUT As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents txtNumMsgTX As System.Windows.Forms.TextBox
    Public WithEvents txtNumMsgRX As System.Windows.Forms.TextBox
    Public WithEvents txtXPRprocessID As System.Windows.Forms.TextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTrace))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.txtRetry = New System.Windows.Forms.TextBox
		Me.butOpenFile = New System.Windows.Forms.Button
		Me.butSalva = New System.Windows.Forms.Button
		Me._txtPlcOUT_11 = New System.Windows.Forms.TextBox
		Me._txtPlcIN_11 = New System.Windows.Forms.TextBox
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me._chkBitOut_0 = New System.Windows.Forms.CheckBox
		Me._chkBitOut_1 = New System.Windows.Forms.CheckBox
		Me._chkBitOut_2 = New System.Windows.Forms.CheckBox
		Me._chkBitOut_3 = New System.Windows.Forms.CheckBox
		Me._chkBitOut_4 = New System.Windows.Forms.CheckBox
		Me._chkBitOut_5 = New System.Windows.Forms.CheckBox
		Me._chkBitOut_6 = New System.Windows.Forms.CheckBox
		Me._chkBitOut_7 = New System.Windows.Forms.CheckBox
		Me._chkBitOut_8 = New System.Windows.Forms.CheckBox
		Me._chkBitOut_9 = New System.Windows.Forms.CheckBox
		Me._chkBitOut_10 = New System.Windows.Forms.CheckBox
		Me._chkBitOut_11 = New System.Windows.Forms.CheckBox
		Me._chkBitOut_12 = New System.Windows.Forms.CheckBox
		Me._chkBitOut_13 = New System.Windows.Forms.CheckBox
		Me._chkBitOut_14 = New System.Windows.Forms.CheckBox
		Me._chkBitOut_15 = New System.Windows.Forms.CheckBox
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me._chkBit_0 = New System.Windows.Forms.CheckBox
		Me._chkBit_1 = New System.Windows.Forms.CheckBox
		Me._chkBit_2 = New System.Windows.Forms.CheckBox
		Me._chkBit_3 = New System.Windows.Forms.CheckBox
		Me._chkBit_4 = New System.Windows.Forms.CheckBox
		Me._chkBit_5 = New System.Windows.Forms.CheckBox
		Me._chkBit_6 = New System.Windows.Forms.CheckBox
		Me._chkBit_7 = New System.Windows.Forms.CheckBox
		Me._chkBit_8 = New System.Windows.Forms.CheckBox
		Me._chkBit_9 = New System.Windows.Forms.CheckBox
		Me._chkBit_10 = New System.Windows.Forms.CheckBox
		Me._chkBit_11 = New System.Windows.Forms.CheckBox
		Me._chkBit_12 = New System.Windows.Forms.CheckBox
		Me._chkBit_13 = New System.Windows.Forms.CheckBox
		Me._chkBit_14 = New System.Windows.Forms.CheckBox
		Me._chkBit_15 = New System.Windows.Forms.CheckBox
		Me._txtPlcIN_10 = New System.Windows.Forms.TextBox
		Me._txtPlcOUT_10 = New System.Windows.Forms.TextBox
		Me._txtPlcOUT_9 = New System.Windows.Forms.TextBox
		Me._txtPlcIN_9 = New System.Windows.Forms.TextBox
		Me.chkTiming = New System.Windows.Forms.CheckBox
		Me.txtCrc = New System.Windows.Forms.TextBox
		Me.txtNC = New System.Windows.Forms.TextBox
		Me.txtTimeOut = New System.Windows.Forms.TextBox
		Me.txtFree = New System.Windows.Forms.TextBox
		Me.txtToDo = New System.Windows.Forms.TextBox
		Me._txtPlcOUT_8 = New System.Windows.Forms.TextBox
		Me._txtPlcOUT_7 = New System.Windows.Forms.TextBox
		Me._txtPlcOUT_6 = New System.Windows.Forms.TextBox
		Me._txtPlcIN_8 = New System.Windows.Forms.TextBox
		Me._txtPlcIN_7 = New System.Windows.Forms.TextBox
		Me._txtPlcIN_6 = New System.Windows.Forms.TextBox
		Me.butInvia = New System.Windows.Forms.Button
		Me._txtPlcIN_1 = New System.Windows.Forms.TextBox
		Me._txtPlcIN_2 = New System.Windows.Forms.TextBox
		Me._txtPlcIN_3 = New System.Windows.Forms.TextBox
		Me._txtPlcIN_4 = New System.Windows.Forms.TextBox
		Me._txtPlcOUT_0 = New System.Windows.Forms.TextBox
		Me._txtPlcOUT_1 = New System.Windows.Forms.TextBox
		Me._txtPlcOUT_2 = New System.Windows.Forms.TextBox
		Me._txtPlcOUT_3 = New System.Windows.Forms.TextBox
		Me._txtPlcOUT_4 = New System.Windows.Forms.TextBox
		Me._txtPlcIN_5 = New System.Windows.Forms.TextBox
		Me._txtPlcOUT_5 = New System.Windows.Forms.TextBox
		Me._txtPlcIN_0 = New System.Windows.Forms.TextBox
		Me.butClear = New System.Windows.Forms.Button
		Me.butStop = New System.Windows.Forms.Button
		Me.txtTrace = New System.Windows.Forms.TextBox
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.chkBit = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		Me.chkBitOut = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		Me.txtPlcIN = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtPlcOUT = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.txtNumMsgTX = New System.Windows.Forms.TextBox
		Me.txtNumMsgRX = New System.Windows.Forms.TextBox
		Me.txtXPRprocessID = New System.Windows.Forms.TextBox
		Me.Label12 = New System.Windows.Forms.Label
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		CType(Me.chkBit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkBitOut, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPlcIN, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPlcOUT, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.txtRetry.AcceptsReturn = True
		Me.txtRetry.BackColor = System.Drawing.SystemColors.Window
		Me.txtRetry.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRetry.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRetry.Location = New System.Drawing.Point(627, 167)
		Me.txtRetry.MaxLength = 0
		Me.txtRetry.Name = "txtRetry"
		Me.txtRetry.ReadOnly = True
		Me.txtRetry.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRetry.Size = New System.Drawing.Size(74, 20)
		Me.txtRetry.TabIndex = 78
		Me.txtRetry.Text = "0"
		Me.txtRetry.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.butOpenFile.BackColor = System.Drawing.SystemColors.Control
		Me.butOpenFile.Cursor = System.Windows.Forms.Cursors.Default
		Me.butOpenFile.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butOpenFile.Location = New System.Drawing.Point(555, 50)
		Me.butOpenFile.Name = "butOpenFile"
		Me.butOpenFile.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butOpenFile.Size = New System.Drawing.Size(150, 27)
		Me.butOpenFile.TabIndex = 77
		Me.butOpenFile.Text = "&Visualizza LOG file"
		Me.butOpenFile.UseVisualStyleBackColor = False
		Me.butSalva.BackColor = System.Drawing.SystemColors.Control
		Me.butSalva.Cursor = System.Windows.Forms.Cursors.Default
		Me.butSalva.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butSalva.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butSalva.Location = New System.Drawing.Point(555, 23)
		Me.butSalva.Name = "butSalva"
		Me.butSalva.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butSalva.Size = New System.Drawing.Size(150, 27)
		Me.butSalva.TabIndex = 76
		Me.butSalva.Text = "Start Salvataggio LOG file"
		Me.butSalva.UseVisualStyleBackColor = False
		Me._txtPlcOUT_11.AcceptsReturn = True
		Me._txtPlcOUT_11.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcOUT_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcOUT_11.Enabled = False
		Me._txtPlcOUT_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcOUT.SetIndex(Me._txtPlcOUT_11, CType(11, Short))
		Me._txtPlcOUT_11.Location = New System.Drawing.Point(587, 247)
		Me._txtPlcOUT_11.MaxLength = 0
		Me._txtPlcOUT_11.Name = "_txtPlcOUT_11"
		Me._txtPlcOUT_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcOUT_11.Size = New System.Drawing.Size(53, 20)
		Me._txtPlcOUT_11.TabIndex = 75
		Me._txtPlcOUT_11.TabStop = False
		Me._txtPlcOUT_11.Text = "0"
		Me._txtPlcOUT_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlcIN_11.AcceptsReturn = True
		Me._txtPlcIN_11.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcIN_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcIN_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcIN.SetIndex(Me._txtPlcIN_11, CType(11, Short))
		Me._txtPlcIN_11.Location = New System.Drawing.Point(587, 225)
		Me._txtPlcIN_11.MaxLength = 0
		Me._txtPlcIN_11.Name = "_txtPlcIN_11"
		Me._txtPlcIN_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcIN_11.Size = New System.Drawing.Size(53, 20)
		Me._txtPlcIN_11.TabIndex = 74
		Me._txtPlcIN_11.Text = "0"
		Me._txtPlcIN_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me._chkBitOut_0)
		Me.Frame2.Controls.Add(Me._chkBitOut_1)
		Me.Frame2.Controls.Add(Me._chkBitOut_2)
		Me.Frame2.Controls.Add(Me._chkBitOut_3)
		Me.Frame2.Controls.Add(Me._chkBitOut_4)
		Me.Frame2.Controls.Add(Me._chkBitOut_5)
		Me.Frame2.Controls.Add(Me._chkBitOut_6)
		Me.Frame2.Controls.Add(Me._chkBitOut_7)
		Me.Frame2.Controls.Add(Me._chkBitOut_8)
		Me.Frame2.Controls.Add(Me._chkBitOut_9)
		Me.Frame2.Controls.Add(Me._chkBitOut_10)
		Me.Frame2.Controls.Add(Me._chkBitOut_11)
		Me.Frame2.Controls.Add(Me._chkBitOut_12)
		Me.Frame2.Controls.Add(Me._chkBitOut_13)
		Me.Frame2.Controls.Add(Me._chkBitOut_14)
		Me.Frame2.Controls.Add(Me._chkBitOut_15)
		Me.Frame2.ForeColor = System.Drawing.Color.Blue
		Me.Frame2.Location = New System.Drawing.Point(369, 273)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(332, 157)
		Me.Frame2.TabIndex = 57
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Notifiche al PLC"
		Me._chkBitOut_0.BackColor = System.Drawing.SystemColors.Control
		Me._chkBitOut_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBitOut_0.Enabled = False
		Me._chkBitOut_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBitOut.SetIndex(Me._chkBitOut_0, CType(0, Short))
		Me._chkBitOut_0.Location = New System.Drawing.Point(6, 15)
		Me._chkBitOut_0.Name = "_chkBitOut_0"
		Me._chkBitOut_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBitOut_0.Size = New System.Drawing.Size(151, 17)
		Me._chkBitOut_0.TabIndex = 73
		Me._chkBitOut_0.Text = "ACK Visualizza Form"
		Me._chkBitOut_0.UseVisualStyleBackColor = False
		Me._chkBitOut_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkBitOut_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBitOut_1.Enabled = False
		Me._chkBitOut_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBitOut.SetIndex(Me._chkBitOut_1, CType(1, Short))
		Me._chkBitOut_1.Location = New System.Drawing.Point(6, 32)
		Me._chkBitOut_1.Name = "_chkBitOut_1"
		Me._chkBitOut_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBitOut_1.Size = New System.Drawing.Size(151, 17)
		Me._chkBitOut_1.TabIndex = 72
		Me._chkBitOut_1.Text = "ACK Modifica Processo"
		Me._chkBitOut_1.UseVisualStyleBackColor = False
		Me._chkBitOut_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkBitOut_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBitOut_2.Enabled = False
		Me._chkBitOut_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBitOut.SetIndex(Me._chkBitOut_2, CType(2, Short))
		Me._chkBitOut_2.Location = New System.Drawing.Point(6, 49)
		Me._chkBitOut_2.Name = "_chkBitOut_2"
		Me._chkBitOut_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBitOut_2.Size = New System.Drawing.Size(151, 17)
		Me._chkBitOut_2.TabIndex = 71
		Me._chkBitOut_2.Text = "ACK Modifica Dati"
		Me._chkBitOut_2.UseVisualStyleBackColor = False
		Me._chkBitOut_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkBitOut_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBitOut_3.Enabled = False
		Me._chkBitOut_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBitOut.SetIndex(Me._chkBitOut_3, CType(3, Short))
		Me._chkBitOut_3.Location = New System.Drawing.Point(6, 66)
		Me._chkBitOut_3.Name = "_chkBitOut_3"
		Me._chkBitOut_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBitOut_3.Size = New System.Drawing.Size(151, 17)
		Me._chkBitOut_3.TabIndex = 70
		Me._chkBitOut_3.Text = "ACK Seleziona Processo"
		Me._chkBitOut_3.UseVisualStyleBackColor = False
		Me._chkBitOut_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkBitOut_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBitOut_4.Enabled = False
		Me._chkBitOut_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBitOut.SetIndex(Me._chkBitOut_4, CType(4, Short))
		Me._chkBitOut_4.Location = New System.Drawing.Point(6, 83)
		Me._chkBitOut_4.Name = "_chkBitOut_4"
		Me._chkBitOut_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBitOut_4.Size = New System.Drawing.Size(151, 17)
		Me._chkBitOut_4.TabIndex = 69
		Me._chkBitOut_4.UseVisualStyleBackColor = False
		Me._chkBitOut_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkBitOut_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBitOut_5.Enabled = False
		Me._chkBitOut_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBitOut.SetIndex(Me._chkBitOut_5, CType(5, Short))
		Me._chkBitOut_5.Location = New System.Drawing.Point(6, 100)
		Me._chkBitOut_5.Name = "_chkBitOut_5"
		Me._chkBitOut_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBitOut_5.Size = New System.Drawing.Size(151, 17)
		Me._chkBitOut_5.TabIndex = 68
		Me._chkBitOut_5.Text = "ACK Invio dati da Bottone"
		Me._chkBitOut_5.UseVisualStyleBackColor = False
		Me._chkBitOut_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkBitOut_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBitOut_6.Enabled = False
		Me._chkBitOut_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBitOut.SetIndex(Me._chkBitOut_6, CType(6, Short))
		Me._chkBitOut_6.Location = New System.Drawing.Point(6, 117)
		Me._chkBitOut_6.Name = "_chkBitOut_6"
		Me._chkBitOut_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBitOut_6.Size = New System.Drawing.Size(151, 17)
		Me._chkBitOut_6.TabIndex = 67
		Me._chkBitOut_6.Text = "ACK Invio dati da PLC"
		Me._chkBitOut_6.UseVisualStyleBackColor = False
		Me._chkBitOut_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkBitOut_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBitOut_7.Enabled = False
		Me._chkBitOut_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBitOut.SetIndex(Me._chkBitOut_7, CType(7, Short))
		Me._chkBitOut_7.Location = New System.Drawing.Point(6, 134)
		Me._chkBitOut_7.Name = "_chkBitOut_7"
		Me._chkBitOut_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBitOut_7.Size = New System.Drawing.Size(151, 17)
		Me._chkBitOut_7.TabIndex = 66
		Me._chkBitOut_7.Text = "ACK Test Generatore"
		Me._chkBitOut_7.UseVisualStyleBackColor = False
		Me._chkBitOut_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkBitOut_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBitOut_8.Enabled = False
		Me._chkBitOut_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBitOut.SetIndex(Me._chkBitOut_8, CType(8, Short))
		Me._chkBitOut_8.Location = New System.Drawing.Point(166, 13)
		Me._chkBitOut_8.Name = "_chkBitOut_8"
		Me._chkBitOut_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBitOut_8.Size = New System.Drawing.Size(161, 17)
		Me._chkBitOut_8.TabIndex = 65
		Me._chkBitOut_8.Text = "ACK Bottone WaterJet"
		Me._chkBitOut_8.UseVisualStyleBackColor = False
		Me._chkBitOut_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkBitOut_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBitOut_9.Enabled = False
		Me._chkBitOut_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBitOut.SetIndex(Me._chkBitOut_9, CType(9, Short))
		Me._chkBitOut_9.Location = New System.Drawing.Point(166, 30)
		Me._chkBitOut_9.Name = "_chkBitOut_9"
		Me._chkBitOut_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBitOut_9.Size = New System.Drawing.Size(161, 17)
		Me._chkBitOut_9.TabIndex = 64
		Me._chkBitOut_9.Text = "ACK Bottone OssiTaglio"
		Me._chkBitOut_9.UseVisualStyleBackColor = False
		Me._chkBitOut_10.BackColor = System.Drawing.SystemColors.Control
		Me._chkBitOut_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBitOut_10.Enabled = False
		Me._chkBitOut_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBitOut.SetIndex(Me._chkBitOut_10, CType(10, Short))
		Me._chkBitOut_10.Location = New System.Drawing.Point(166, 47)
		Me._chkBitOut_10.Name = "_chkBitOut_10"
		Me._chkBitOut_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBitOut_10.Size = New System.Drawing.Size(161, 17)
		Me._chkBitOut_10.TabIndex = 63
		Me._chkBitOut_10.Text = "ACK Bottone Plasma"
		Me._chkBitOut_10.UseVisualStyleBackColor = False
		Me._chkBitOut_11.BackColor = System.Drawing.SystemColors.Control
		Me._chkBitOut_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBitOut_11.Enabled = False
		Me._chkBitOut_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBitOut.SetIndex(Me._chkBitOut_11, CType(11, Short))
		Me._chkBitOut_11.Location = New System.Drawing.Point(166, 64)
		Me._chkBitOut_11.Name = "_chkBitOut_11"
		Me._chkBitOut_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBitOut_11.Size = New System.Drawing.Size(161, 17)
		Me._chkBitOut_11.TabIndex = 62
		Me._chkBitOut_11.Text = "Usa MaxPierceIgnitionHeight"
		Me._chkBitOut_11.UseVisualStyleBackColor = False
		Me._chkBitOut_12.BackColor = System.Drawing.SystemColors.Control
		Me._chkBitOut_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBitOut_12.Enabled = False
		Me._chkBitOut_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBitOut.SetIndex(Me._chkBitOut_12, CType(12, Short))
		Me._chkBitOut_12.Location = New System.Drawing.Point(166, 81)
		Me._chkBitOut_12.Name = "_chkBitOut_12"
		Me._chkBitOut_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBitOut_12.Size = New System.Drawing.Size(161, 17)
		Me._chkBitOut_12.TabIndex = 61
		Me._chkBitOut_12.Text = "ACK Reset"
		Me._chkBitOut_12.UseVisualStyleBackColor = False
		Me._chkBitOut_13.BackColor = System.Drawing.SystemColors.Control
		Me._chkBitOut_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBitOut_13.Enabled = False
		Me._chkBitOut_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBitOut.SetIndex(Me._chkBitOut_13, CType(13, Short))
		Me._chkBitOut_13.Location = New System.Drawing.Point(166, 98)
		Me._chkBitOut_13.Name = "_chkBitOut_13"
		Me._chkBitOut_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBitOut_13.Size = New System.Drawing.Size(161, 17)
		Me._chkBitOut_13.TabIndex = 60
		Me._chkBitOut_13.Text = "Premuto [Invio Dati]"
		Me._chkBitOut_13.UseVisualStyleBackColor = False
		Me._chkBitOut_14.BackColor = System.Drawing.SystemColors.Control
		Me._chkBitOut_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBitOut_14.Enabled = False
		Me._chkBitOut_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBitOut.SetIndex(Me._chkBitOut_14, CType(14, Short))
		Me._chkBitOut_14.Location = New System.Drawing.Point(166, 115)
		Me._chkBitOut_14.Name = "_chkBitOut_14"
		Me._chkBitOut_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBitOut_14.Size = New System.Drawing.Size(161, 19)
		Me._chkBitOut_14.TabIndex = 59
		Me._chkBitOut_14.Text = "Formato di TEST Visibile"
		Me._chkBitOut_14.UseVisualStyleBackColor = False
		Me._chkBitOut_15.BackColor = System.Drawing.SystemColors.Control
		Me._chkBitOut_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBitOut_15.Enabled = False
		Me._chkBitOut_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBitOut.SetIndex(Me._chkBitOut_15, CType(15, Short))
		Me._chkBitOut_15.Location = New System.Drawing.Point(166, 132)
		Me._chkBitOut_15.Name = "_chkBitOut_15"
		Me._chkBitOut_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBitOut_15.Size = New System.Drawing.Size(161, 17)
		Me._chkBitOut_15.TabIndex = 58
		Me._chkBitOut_15.Text = "Bit Live Output"
		Me._chkBitOut_15.UseVisualStyleBackColor = False
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me._chkBit_0)
		Me.Frame1.Controls.Add(Me._chkBit_1)
		Me.Frame1.Controls.Add(Me._chkBit_2)
		Me.Frame1.Controls.Add(Me._chkBit_3)
		Me.Frame1.Controls.Add(Me._chkBit_4)
		Me.Frame1.Controls.Add(Me._chkBit_5)
		Me.Frame1.Controls.Add(Me._chkBit_6)
		Me.Frame1.Controls.Add(Me._chkBit_7)
		Me.Frame1.Controls.Add(Me._chkBit_8)
		Me.Frame1.Controls.Add(Me._chkBit_9)
		Me.Frame1.Controls.Add(Me._chkBit_10)
		Me.Frame1.Controls.Add(Me._chkBit_11)
		Me.Frame1.Controls.Add(Me._chkBit_12)
		Me.Frame1.Controls.Add(Me._chkBit_13)
		Me.Frame1.Controls.Add(Me._chkBit_14)
		Me.Frame1.Controls.Add(Me._chkBit_15)
		Me.Frame1.ForeColor = System.Drawing.Color.Blue
		Me.Frame1.Location = New System.Drawing.Point(1, 273)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(353, 157)
		Me.Frame1.TabIndex = 40
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Richieste dal PLC"
		Me._chkBit_0.BackColor = System.Drawing.SystemColors.Control
		Me._chkBit_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBit_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBit.SetIndex(Me._chkBit_0, CType(0, Short))
		Me._chkBit_0.Location = New System.Drawing.Point(3, 12)
		Me._chkBit_0.Name = "_chkBit_0"
		Me._chkBit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBit_0.Size = New System.Drawing.Size(155, 17)
		Me._chkBit_0.TabIndex = 56
		Me._chkBit_0.Text = "Visualizza Form"
		Me._chkBit_0.UseVisualStyleBackColor = False
		Me._chkBit_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkBit_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBit_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBit.SetIndex(Me._chkBit_1, CType(1, Short))
		Me._chkBit_1.Location = New System.Drawing.Point(3, 29)
		Me._chkBit_1.Name = "_chkBit_1"
		Me._chkBit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBit_1.Size = New System.Drawing.Size(155, 17)
		Me._chkBit_1.TabIndex = 55
		Me._chkBit_1.Text = "Abilita Modifica Processo"
		Me._chkBit_1.UseVisualStyleBackColor = False
		Me._chkBit_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkBit_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBit_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBit.SetIndex(Me._chkBit_2, CType(2, Short))
		Me._chkBit_2.Location = New System.Drawing.Point(3, 46)
		Me._chkBit_2.Name = "_chkBit_2"
		Me._chkBit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBit_2.Size = New System.Drawing.Size(155, 17)
		Me._chkBit_2.TabIndex = 54
		Me._chkBit_2.Text = "Abilita Modifica Dati"
		Me._chkBit_2.UseVisualStyleBackColor = False
		Me._chkBit_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkBit_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBit_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBit.SetIndex(Me._chkBit_3, CType(3, Short))
		Me._chkBit_3.Location = New System.Drawing.Point(3, 63)
		Me._chkBit_3.Name = "_chkBit_3"
		Me._chkBit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBit_3.Size = New System.Drawing.Size(155, 17)
		Me._chkBit_3.TabIndex = 53
		Me._chkBit_3.Text = "Abilita Seleziona Processo"
		Me._chkBit_3.UseVisualStyleBackColor = False
		Me._chkBit_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkBit_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBit_4.Enabled = False
		Me._chkBit_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBit.SetIndex(Me._chkBit_4, CType(4, Short))
		Me._chkBit_4.Location = New System.Drawing.Point(3, 80)
		Me._chkBit_4.Name = "_chkBit_4"
		Me._chkBit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBit_4.Size = New System.Drawing.Size(155, 17)
		Me._chkBit_4.TabIndex = 52
		Me._chkBit_4.UseVisualStyleBackColor = False
		Me._chkBit_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkBit_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBit_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBit.SetIndex(Me._chkBit_5, CType(5, Short))
		Me._chkBit_5.Location = New System.Drawing.Point(3, 97)
		Me._chkBit_5.Name = "_chkBit_5"
		Me._chkBit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBit_5.Size = New System.Drawing.Size(155, 17)
		Me._chkBit_5.TabIndex = 51
		Me._chkBit_5.Text = "Abilita invio dati da Bottone"
		Me._chkBit_5.UseVisualStyleBackColor = False
		Me._chkBit_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkBit_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBit_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBit.SetIndex(Me._chkBit_6, CType(6, Short))
		Me._chkBit_6.Location = New System.Drawing.Point(3, 114)
		Me._chkBit_6.Name = "_chkBit_6"
		Me._chkBit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBit_6.Size = New System.Drawing.Size(155, 17)
		Me._chkBit_6.TabIndex = 50
		Me._chkBit_6.Text = "Richiesta invio dati da PLC"
		Me._chkBit_6.UseVisualStyleBackColor = False
		Me._chkBit_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkBit_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBit_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBit.SetIndex(Me._chkBit_7, CType(7, Short))
		Me._chkBit_7.Location = New System.Drawing.Point(3, 131)
		Me._chkBit_7.Name = "_chkBit_7"
		Me._chkBit_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBit_7.Size = New System.Drawing.Size(155, 17)
		Me._chkBit_7.TabIndex = 49
		Me._chkBit_7.Text = "Abilita Test Generatore"
		Me._chkBit_7.UseVisualStyleBackColor = False
		Me._chkBit_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkBit_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBit_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBit.SetIndex(Me._chkBit_8, CType(8, Short))
		Me._chkBit_8.Location = New System.Drawing.Point(163, 10)
		Me._chkBit_8.Name = "_chkBit_8"
		Me._chkBit_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBit_8.Size = New System.Drawing.Size(151, 17)
		Me._chkBit_8.TabIndex = 48
		Me._chkBit_8.Text = "Abilita Bottone WaterJet"
		Me._chkBit_8.UseVisualStyleBackColor = False
		Me._chkBit_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkBit_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBit_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBit.SetIndex(Me._chkBit_9, CType(9, Short))
		Me._chkBit_9.Location = New System.Drawing.Point(163, 27)
		Me._chkBit_9.Name = "_chkBit_9"
		Me._chkBit_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBit_9.Size = New System.Drawing.Size(151, 17)
		Me._chkBit_9.TabIndex = 47
		Me._chkBit_9.Text = "Abilita Bottone OssiTaglio"
		Me._chkBit_9.UseVisualStyleBackColor = False
		Me._chkBit_10.BackColor = System.Drawing.SystemColors.Control
		Me._chkBit_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBit_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBit.SetIndex(Me._chkBit_10, CType(10, Short))
		Me._chkBit_10.Location = New System.Drawing.Point(163, 44)
		Me._chkBit_10.Name = "_chkBit_10"
		Me._chkBit_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBit_10.Size = New System.Drawing.Size(151, 17)
		Me._chkBit_10.TabIndex = 46
		Me._chkBit_10.Text = "Abilita Bottone Plasma"
		Me._chkBit_10.UseVisualStyleBackColor = False
		Me._chkBit_11.BackColor = System.Drawing.SystemColors.Control
		Me._chkBit_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBit_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBit.SetIndex(Me._chkBit_11, CType(11, Short))
		Me._chkBit_11.Location = New System.Drawing.Point(163, 61)
		Me._chkBit_11.Name = "_chkBit_11"
		Me._chkBit_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBit_11.Size = New System.Drawing.Size(181, 17)
		Me._chkBit_11.TabIndex = 45
		Me._chkBit_11.Text = "ACK Usa MaxPierceIgnitionHeight"
		Me._chkBit_11.UseVisualStyleBackColor = False
		Me._chkBit_12.BackColor = System.Drawing.SystemColors.Control
		Me._chkBit_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBit_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBit.SetIndex(Me._chkBit_12, CType(12, Short))
		Me._chkBit_12.Location = New System.Drawing.Point(163, 77)
		Me._chkBit_12.Name = "_chkBit_12"
		Me._chkBit_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBit_12.Size = New System.Drawing.Size(151, 17)
		Me._chkBit_12.TabIndex = 44
		Me._chkBit_12.Text = "Richiesta Reset"
		Me._chkBit_12.UseVisualStyleBackColor = False
		Me._chkBit_13.BackColor = System.Drawing.SystemColors.Control
		Me._chkBit_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBit_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBit.SetIndex(Me._chkBit_13, CType(13, Short))
		Me._chkBit_13.Location = New System.Drawing.Point(163, 94)
		Me._chkBit_13.Name = "_chkBit_13"
		Me._chkBit_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBit_13.Size = New System.Drawing.Size(151, 17)
		Me._chkBit_13.TabIndex = 43
		Me._chkBit_13.Text = "ACK Premuto [Invio Dati]"
		Me._chkBit_13.UseVisualStyleBackColor = False
		Me._chkBit_14.BackColor = System.Drawing.SystemColors.Control
		Me._chkBit_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBit_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBit.SetIndex(Me._chkBit_14, CType(14, Short))
		Me._chkBit_14.Location = New System.Drawing.Point(163, 111)
		Me._chkBit_14.Name = "_chkBit_14"
		Me._chkBit_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBit_14.Size = New System.Drawing.Size(151, 17)
		Me._chkBit_14.TabIndex = 42
		Me._chkBit_14.UseVisualStyleBackColor = False
		Me._chkBit_15.BackColor = System.Drawing.SystemColors.Control
		Me._chkBit_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBit_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBit.SetIndex(Me._chkBit_15, CType(15, Short))
		Me._chkBit_15.Location = New System.Drawing.Point(163, 128)
		Me._chkBit_15.Name = "_chkBit_15"
		Me._chkBit_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBit_15.Size = New System.Drawing.Size(151, 17)
		Me._chkBit_15.TabIndex = 41
		Me._chkBit_15.Text = "Bit Live Input"
		Me._chkBit_15.UseVisualStyleBackColor = False
		Me._txtPlcIN_10.AcceptsReturn = True
		Me._txtPlcIN_10.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcIN_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcIN_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcIN.SetIndex(Me._txtPlcIN_10, CType(10, Short))
		Me._txtPlcIN_10.Location = New System.Drawing.Point(534, 225)
		Me._txtPlcIN_10.MaxLength = 0
		Me._txtPlcIN_10.Name = "_txtPlcIN_10"
		Me._txtPlcIN_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcIN_10.Size = New System.Drawing.Size(41, 20)
		Me._txtPlcIN_10.TabIndex = 39
		Me._txtPlcIN_10.Text = "0"
		Me._txtPlcIN_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlcOUT_10.AcceptsReturn = True
		Me._txtPlcOUT_10.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcOUT_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcOUT_10.Enabled = False
		Me._txtPlcOUT_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcOUT.SetIndex(Me._txtPlcOUT_10, CType(10, Short))
		Me._txtPlcOUT_10.Location = New System.Drawing.Point(534, 247)
		Me._txtPlcOUT_10.MaxLength = 0
		Me._txtPlcOUT_10.Name = "_txtPlcOUT_10"
		Me._txtPlcOUT_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcOUT_10.Size = New System.Drawing.Size(41, 20)
		Me._txtPlcOUT_10.TabIndex = 38
		Me._txtPlcOUT_10.TabStop = False
		Me._txtPlcOUT_10.Text = "0"
		Me._txtPlcOUT_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlcOUT_9.AcceptsReturn = True
		Me._txtPlcOUT_9.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcOUT_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcOUT_9.Enabled = False
		Me._txtPlcOUT_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcOUT.SetIndex(Me._txtPlcOUT_9, CType(9, Short))
		Me._txtPlcOUT_9.Location = New System.Drawing.Point(492, 247)
		Me._txtPlcOUT_9.MaxLength = 0
		Me._txtPlcOUT_9.Name = "_txtPlcOUT_9"
		Me._txtPlcOUT_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcOUT_9.Size = New System.Drawing.Size(41, 20)
		Me._txtPlcOUT_9.TabIndex = 37
		Me._txtPlcOUT_9.TabStop = False
		Me._txtPlcOUT_9.Text = "0"
		Me._txtPlcOUT_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlcIN_9.AcceptsReturn = True
		Me._txtPlcIN_9.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcIN_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcIN_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcIN.SetIndex(Me._txtPlcIN_9, CType(9, Short))
		Me._txtPlcIN_9.Location = New System.Drawing.Point(492, 225)
		Me._txtPlcIN_9.MaxLength = 0
		Me._txtPlcIN_9.Name = "_txtPlcIN_9"
		Me._txtPlcIN_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcIN_9.Size = New System.Drawing.Size(41, 20)
		Me._txtPlcIN_9.TabIndex = 9
		Me._txtPlcIN_9.Text = "0"
		Me._txtPlcIN_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.chkTiming.BackColor = System.Drawing.SystemColors.Control
		Me.chkTiming.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkTiming.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkTiming.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTiming.Location = New System.Drawing.Point(602, 189)
		Me.chkTiming.Name = "chkTiming"
		Me.chkTiming.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkTiming.Size = New System.Drawing.Size(95, 16)
		Me.chkTiming.TabIndex = 36
		Me.chkTiming.Text = "Show Timing"
		Me.chkTiming.UseVisualStyleBackColor = False
		Me.txtCrc.AcceptsReturn = True
		Me.txtCrc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.txtCrc.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCrc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.txtCrc.Location = New System.Drawing.Point(648, 92)
		Me.txtCrc.MaxLength = 0
		Me.txtCrc.Name = "txtCrc"
		Me.txtCrc.ReadOnly = True
		Me.txtCrc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCrc.Size = New System.Drawing.Size(55, 20)
		Me.txtCrc.TabIndex = 34
		Me.txtCrc.Text = "00"
		Me.txtCrc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txtNC.AcceptsReturn = True
		Me.txtNC.BackColor = System.Drawing.SystemColors.Window
		Me.txtNC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNC.Location = New System.Drawing.Point(669, 147)
		Me.txtNC.MaxLength = 0
		Me.txtNC.Name = "txtNC"
		Me.txtNC.ReadOnly = True
		Me.txtNC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNC.Size = New System.Drawing.Size(32, 20)
		Me.txtNC.TabIndex = 33
		Me.txtNC.Text = "00"
		Me.txtNC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txtTimeOut.AcceptsReturn = True
		Me.txtTimeOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.txtTimeOut.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTimeOut.ForeColor = System.Drawing.SystemColors.ControlText
		Me.txtTimeOut.Location = New System.Drawing.Point(648, 75)
		Me.txtTimeOut.MaxLength = 0
		Me.txtTimeOut.Name = "txtTimeOut"
		Me.txtTimeOut.ReadOnly = True
		Me.txtTimeOut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTimeOut.Size = New System.Drawing.Size(55, 20)
		Me.txtTimeOut.TabIndex = 28
		Me.txtTimeOut.Text = "00"
		Me.txtTimeOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txtFree.AcceptsReturn = True
		Me.txtFree.BackColor = System.Drawing.SystemColors.Window
		Me.txtFree.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFree.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFree.Location = New System.Drawing.Point(669, 130)
		Me.txtFree.MaxLength = 0
		Me.txtFree.Name = "txtFree"
		Me.txtFree.ReadOnly = True
		Me.txtFree.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFree.Size = New System.Drawing.Size(32, 20)
		Me.txtFree.TabIndex = 27
		Me.txtFree.Text = "00"
		Me.txtFree.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txtToDo.AcceptsReturn = True
		Me.txtToDo.BackColor = System.Drawing.SystemColors.Window
		Me.txtToDo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtToDo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToDo.Location = New System.Drawing.Point(669, 112)
		Me.txtToDo.MaxLength = 0
		Me.txtToDo.Name = "txtToDo"
		Me.txtToDo.ReadOnly = True
		Me.txtToDo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtToDo.Size = New System.Drawing.Size(32, 20)
		Me.txtToDo.TabIndex = 26
		Me.txtToDo.Text = "00"
		Me.txtToDo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlcOUT_8.AcceptsReturn = True
		Me._txtPlcOUT_8.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcOUT_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcOUT_8.Enabled = False
		Me._txtPlcOUT_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcOUT.SetIndex(Me._txtPlcOUT_8, CType(8, Short))
		Me._txtPlcOUT_8.Location = New System.Drawing.Point(451, 247)
		Me._txtPlcOUT_8.MaxLength = 0
		Me._txtPlcOUT_8.Name = "_txtPlcOUT_8"
		Me._txtPlcOUT_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcOUT_8.Size = New System.Drawing.Size(41, 20)
		Me._txtPlcOUT_8.TabIndex = 19
		Me._txtPlcOUT_8.TabStop = False
		Me._txtPlcOUT_8.Text = "0"
		Me._txtPlcOUT_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlcOUT_7.AcceptsReturn = True
		Me._txtPlcOUT_7.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcOUT_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcOUT_7.Enabled = False
		Me._txtPlcOUT_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcOUT.SetIndex(Me._txtPlcOUT_7, CType(7, Short))
		Me._txtPlcOUT_7.Location = New System.Drawing.Point(410, 247)
		Me._txtPlcOUT_7.MaxLength = 0
		Me._txtPlcOUT_7.Name = "_txtPlcOUT_7"
		Me._txtPlcOUT_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcOUT_7.Size = New System.Drawing.Size(41, 20)
		Me._txtPlcOUT_7.TabIndex = 18
		Me._txtPlcOUT_7.TabStop = False
		Me._txtPlcOUT_7.Text = "0"
		Me._txtPlcOUT_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlcOUT_6.AcceptsReturn = True
		Me._txtPlcOUT_6.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcOUT_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcOUT_6.Enabled = False
		Me._txtPlcOUT_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcOUT.SetIndex(Me._txtPlcOUT_6, CType(6, Short))
		Me._txtPlcOUT_6.Location = New System.Drawing.Point(369, 247)
		Me._txtPlcOUT_6.MaxLength = 0
		Me._txtPlcOUT_6.Name = "_txtPlcOUT_6"
		Me._txtPlcOUT_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcOUT_6.Size = New System.Drawing.Size(41, 20)
		Me._txtPlcOUT_6.TabIndex = 17
		Me._txtPlcOUT_6.TabStop = False
		Me._txtPlcOUT_6.Text = "0"
		Me._txtPlcOUT_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlcIN_8.AcceptsReturn = True
		Me._txtPlcIN_8.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcIN_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcIN_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcIN.SetIndex(Me._txtPlcIN_8, CType(8, Short))
		Me._txtPlcIN_8.Location = New System.Drawing.Point(451, 225)
		Me._txtPlcIN_8.MaxLength = 0
		Me._txtPlcIN_8.Name = "_txtPlcIN_8"
		Me._txtPlcIN_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcIN_8.Size = New System.Drawing.Size(41, 20)
		Me._txtPlcIN_8.TabIndex = 8
		Me._txtPlcIN_8.Text = "0"
		Me._txtPlcIN_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlcIN_7.AcceptsReturn = True
		Me._txtPlcIN_7.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcIN_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcIN_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcIN.SetIndex(Me._txtPlcIN_7, CType(7, Short))
		Me._txtPlcIN_7.Location = New System.Drawing.Point(410, 225)
		Me._txtPlcIN_7.MaxLength = 0
		Me._txtPlcIN_7.Name = "_txtPlcIN_7"
		Me._txtPlcIN_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcIN_7.Size = New System.Drawing.Size(41, 20)
		Me._txtPlcIN_7.TabIndex = 7
		Me._txtPlcIN_7.Text = "0"
		Me._txtPlcIN_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlcIN_6.AcceptsReturn = True
		Me._txtPlcIN_6.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcIN_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcIN_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcIN.SetIndex(Me._txtPlcIN_6, CType(6, Short))
		Me._txtPlcIN_6.Location = New System.Drawing.Point(369, 225)
		Me._txtPlcIN_6.MaxLength = 0
		Me._txtPlcIN_6.Name = "_txtPlcIN_6"
		Me._txtPlcIN_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcIN_6.Size = New System.Drawing.Size(41, 20)
		Me._txtPlcIN_6.TabIndex = 6
		Me._txtPlcIN_6.Text = "0"
		Me._txtPlcIN_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.butInvia.BackColor = System.Drawing.SystemColors.Control
		Me.butInvia.Cursor = System.Windows.Forms.Cursors.Default
		Me.butInvia.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butInvia.Location = New System.Drawing.Point(9, 225)
		Me.butInvia.Name = "butInvia"
		Me.butInvia.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butInvia.Size = New System.Drawing.Size(75, 20)
		Me.butInvia.TabIndex = 10
		Me.butInvia.Text = "&Simula-->"
		Me.butInvia.UseVisualStyleBackColor = False
		Me._txtPlcIN_1.AcceptsReturn = True
		Me._txtPlcIN_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcIN_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcIN_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcIN.SetIndex(Me._txtPlcIN_1, CType(1, Short))
		Me._txtPlcIN_1.Location = New System.Drawing.Point(133, 225)
		Me._txtPlcIN_1.MaxLength = 0
		Me._txtPlcIN_1.Name = "_txtPlcIN_1"
		Me._txtPlcIN_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcIN_1.Size = New System.Drawing.Size(41, 20)
		Me._txtPlcIN_1.TabIndex = 1
		Me._txtPlcIN_1.Text = "0"
		Me._txtPlcIN_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlcIN_2.AcceptsReturn = True
		Me._txtPlcIN_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcIN_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcIN_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcIN.SetIndex(Me._txtPlcIN_2, CType(2, Short))
		Me._txtPlcIN_2.Location = New System.Drawing.Point(174, 225)
		Me._txtPlcIN_2.MaxLength = 0
		Me._txtPlcIN_2.Name = "_txtPlcIN_2"
		Me._txtPlcIN_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcIN_2.Size = New System.Drawing.Size(41, 20)
		Me._txtPlcIN_2.TabIndex = 2
		Me._txtPlcIN_2.Text = "0"
		Me._txtPlcIN_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlcIN_3.AcceptsReturn = True
		Me._txtPlcIN_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcIN_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcIN_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcIN.SetIndex(Me._txtPlcIN_3, CType(3, Short))
		Me._txtPlcIN_3.Location = New System.Drawing.Point(215, 225)
		Me._txtPlcIN_3.MaxLength = 0
		Me._txtPlcIN_3.Name = "_txtPlcIN_3"
		Me._txtPlcIN_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcIN_3.Size = New System.Drawing.Size(57, 20)
		Me._txtPlcIN_3.TabIndex = 3
		Me._txtPlcIN_3.Text = "0"
		Me._txtPlcIN_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlcIN_4.AcceptsReturn = True
		Me._txtPlcIN_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcIN_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcIN_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcIN.SetIndex(Me._txtPlcIN_4, CType(4, Short))
		Me._txtPlcIN_4.Location = New System.Drawing.Point(272, 225)
		Me._txtPlcIN_4.MaxLength = 0
		Me._txtPlcIN_4.Name = "_txtPlcIN_4"
		Me._txtPlcIN_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcIN_4.Size = New System.Drawing.Size(41, 20)
		Me._txtPlcIN_4.TabIndex = 4
		Me._txtPlcIN_4.Text = "0"
		Me._txtPlcIN_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlcOUT_0.AcceptsReturn = True
		Me._txtPlcOUT_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcOUT_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcOUT_0.Enabled = False
		Me._txtPlcOUT_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcOUT.SetIndex(Me._txtPlcOUT_0, CType(0, Short))
		Me._txtPlcOUT_0.Location = New System.Drawing.Point(92, 247)
		Me._txtPlcOUT_0.MaxLength = 0
		Me._txtPlcOUT_0.Name = "_txtPlcOUT_0"
		Me._txtPlcOUT_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcOUT_0.Size = New System.Drawing.Size(41, 20)
		Me._txtPlcOUT_0.TabIndex = 11
		Me._txtPlcOUT_0.TabStop = False
		Me._txtPlcOUT_0.Text = "0000"
		Me._txtPlcOUT_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlcOUT_1.AcceptsReturn = True
		Me._txtPlcOUT_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcOUT_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcOUT_1.Enabled = False
		Me._txtPlcOUT_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcOUT.SetIndex(Me._txtPlcOUT_1, CType(1, Short))
		Me._txtPlcOUT_1.Location = New System.Drawing.Point(133, 247)
		Me._txtPlcOUT_1.MaxLength = 0
		Me._txtPlcOUT_1.Name = "_txtPlcOUT_1"
		Me._txtPlcOUT_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcOUT_1.Size = New System.Drawing.Size(41, 20)
		Me._txtPlcOUT_1.TabIndex = 12
		Me._txtPlcOUT_1.TabStop = False
		Me._txtPlcOUT_1.Text = "0"
		Me._txtPlcOUT_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlcOUT_2.AcceptsReturn = True
		Me._txtPlcOUT_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcOUT_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcOUT_2.Enabled = False
		Me._txtPlcOUT_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcOUT.SetIndex(Me._txtPlcOUT_2, CType(2, Short))
		Me._txtPlcOUT_2.Location = New System.Drawing.Point(174, 247)
		Me._txtPlcOUT_2.MaxLength = 0
		Me._txtPlcOUT_2.Name = "_txtPlcOUT_2"
		Me._txtPlcOUT_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcOUT_2.Size = New System.Drawing.Size(41, 20)
		Me._txtPlcOUT_2.TabIndex = 13
		Me._txtPlcOUT_2.TabStop = False
		Me._txtPlcOUT_2.Text = "0"
		Me._txtPlcOUT_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlcOUT_3.AcceptsReturn = True
		Me._txtPlcOUT_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcOUT_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcOUT_3.Enabled = False
		Me._txtPlcOUT_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcOUT.SetIndex(Me._txtPlcOUT_3, CType(3, Short))
		Me._txtPlcOUT_3.Location = New System.Drawing.Point(215, 247)
		Me._txtPlcOUT_3.MaxLength = 0
		Me._txtPlcOUT_3.Name = "_txtPlcOUT_3"
		Me._txtPlcOUT_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcOUT_3.Size = New System.Drawing.Size(57, 20)
		Me._txtPlcOUT_3.TabIndex = 14
		Me._txtPlcOUT_3.TabStop = False
		Me._txtPlcOUT_3.Text = "0"
		Me._txtPlcOUT_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlcOUT_4.AcceptsReturn = True
		Me._txtPlcOUT_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcOUT_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcOUT_4.Enabled = False
		Me._txtPlcOUT_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcOUT.SetIndex(Me._txtPlcOUT_4, CType(4, Short))
		Me._txtPlcOUT_4.Location = New System.Drawing.Point(272, 247)
		Me._txtPlcOUT_4.MaxLength = 0
		Me._txtPlcOUT_4.Name = "_txtPlcOUT_4"
		Me._txtPlcOUT_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcOUT_4.Size = New System.Drawing.Size(41, 20)
		Me._txtPlcOUT_4.TabIndex = 15
		Me._txtPlcOUT_4.TabStop = False
		Me._txtPlcOUT_4.Text = "0"
		Me._txtPlcOUT_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlcIN_5.AcceptsReturn = True
		Me._txtPlcIN_5.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcIN_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcIN_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcIN.SetIndex(Me._txtPlcIN_5, CType(5, Short))
		Me._txtPlcIN_5.Location = New System.Drawing.Point(328, 225)
		Me._txtPlcIN_5.MaxLength = 0
		Me._txtPlcIN_5.Name = "_txtPlcIN_5"
		Me._txtPlcIN_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcIN_5.Size = New System.Drawing.Size(41, 20)
		Me._txtPlcIN_5.TabIndex = 5
		Me._txtPlcIN_5.Text = "0"
		Me._txtPlcIN_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlcOUT_5.AcceptsReturn = True
		Me._txtPlcOUT_5.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcOUT_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcOUT_5.Enabled = False
		Me._txtPlcOUT_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcOUT.SetIndex(Me._txtPlcOUT_5, CType(5, Short))
		Me._txtPlcOUT_5.Location = New System.Drawing.Point(328, 247)
		Me._txtPlcOUT_5.MaxLength = 0
		Me._txtPlcOUT_5.Name = "_txtPlcOUT_5"
		Me._txtPlcOUT_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcOUT_5.Size = New System.Drawing.Size(41, 20)
		Me._txtPlcOUT_5.TabIndex = 16
		Me._txtPlcOUT_5.TabStop = False
		Me._txtPlcOUT_5.Text = "0"
		Me._txtPlcOUT_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlcIN_0.AcceptsReturn = True
		Me._txtPlcIN_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlcIN_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlcIN_0.Enabled = False
		Me._txtPlcIN_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlcIN.SetIndex(Me._txtPlcIN_0, CType(0, Short))
		Me._txtPlcIN_0.Location = New System.Drawing.Point(92, 225)
		Me._txtPlcIN_0.MaxLength = 0
		Me._txtPlcIN_0.Name = "_txtPlcIN_0"
		Me._txtPlcIN_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlcIN_0.Size = New System.Drawing.Size(41, 20)
		Me._txtPlcIN_0.TabIndex = 0
		Me._txtPlcIN_0.Text = "0000"
		Me._txtPlcIN_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.butClear.BackColor = System.Drawing.SystemColors.Control
		Me.butClear.Cursor = System.Windows.Forms.Cursors.Default
		Me.butClear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butClear.Location = New System.Drawing.Point(555, 3)
		Me.butClear.Name = "butClear"
		Me.butClear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butClear.Size = New System.Drawing.Size(75, 20)
		Me.butClear.TabIndex = 20
		Me.butClear.Text = "&Clear"
		Me.butClear.UseVisualStyleBackColor = False
		Me.butStop.BackColor = System.Drawing.SystemColors.Control
		Me.butStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.butStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butStop.Location = New System.Drawing.Point(630, 3)
		Me.butStop.Name = "butStop"
		Me.butStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butStop.Size = New System.Drawing.Size(75, 20)
		Me.butStop.TabIndex = 21
		Me.butStop.Text = "&Restart"
		Me.butStop.UseVisualStyleBackColor = False
		Me.txtTrace.AcceptsReturn = True
		Me.txtTrace.BackColor = System.Drawing.SystemColors.Window
		Me.txtTrace.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTrace.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTrace.Location = New System.Drawing.Point(5, 3)
		Me.txtTrace.MaxLength = 0
		Me.txtTrace.Multiline = True
		Me.txtTrace.Name = "txtTrace"
		Me.txtTrace.ReadOnly = True
		Me.txtTrace.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTrace.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtTrace.Size = New System.Drawing.Size(545, 166)
		Me.txtTrace.TabIndex = 22
		Me.txtTrace.WordWrap = False
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(568, 168)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(57, 19)
		Me.Label9.TabIndex = 79
		Me.Label9.Text = "N. Retry"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(566, 98)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(81, 16)
		Me.Label8.TabIndex = 35
		Me.Label8.Text = "Errori CRC"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(568, 148)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(96, 19)
		Me.Label7.TabIndex = 32
		Me.Label7.Text = "Cmd. in attesa"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(568, 130)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(96, 19)
		Me.Label6.TabIndex = 31
		Me.Label6.Text = "Cmd. libero"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(568, 112)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(96, 19)
		Me.Label5.TabIndex = 30
		Me.Label5.Text = "Cmd. In corso"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(566, 78)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(81, 16)
		Me.Label4.TabIndex = 29
		Me.Label4.Text = "TimeOut"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(93, 209)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(554, 13)
		Me.Label3.TabIndex = 25
		Me.Label3.Text = "Sync    Gvisu    Gdati      FunzioneH   Gpresen     ErrPL1   ErrPL2   Err" & _
			"PL3   ErrPL4   ErrOSS  ErrWAT     Configura"
		Me.Label2.AutoSize = True
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(643, 251)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(63, 13)
		Me.Label2.TabIndex = 24
		Me.Label2.Text = "Dati al PLC:"
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(643, 231)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(69, 13)
		Me.Label1.TabIndex = 23
		Me.Label1.Text = "Dati dal PLC:"
		Me.Label10.AutoSize = True
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(15, 189)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(80, 13)
		Me.Label10.TabIndex = 80
		Me.Label10.Text = "Msg Trasmessi:"
		Me.Label11.AutoSize = True
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(163, 189)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(72, 13)
		Me.Label11.TabIndex = 81
		Me.Label11.Text = "Msg Ricevuti:"
		Me.txtNumMsgTX.AcceptsReturn = True
		Me.txtNumMsgTX.BackColor = System.Drawing.SystemColors.Window
		Me.txtNumMsgTX.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNumMsgTX.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNumMsgTX.Location = New System.Drawing.Point(92, 186)
		Me.txtNumMsgTX.MaxLength = 0
		Me.txtNumMsgTX.Name = "txtNumMsgTX"
		Me.txtNumMsgTX.ReadOnly = True
		Me.txtNumMsgTX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNumMsgTX.Size = New System.Drawing.Size(67, 20)
		Me.txtNumMsgTX.TabIndex = 82
		Me.txtNumMsgTX.Text = "0"
		Me.txtNumMsgTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txtNumMsgRX.AcceptsReturn = True
		Me.txtNumMsgRX.BackColor = System.Drawing.SystemColors.Window
		Me.txtNumMsgRX.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNumMsgRX.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNumMsgRX.Location = New System.Drawing.Point(241, 185)
		Me.txtNumMsgRX.MaxLength = 0
		Me.txtNumMsgRX.Name = "txtNumMsgRX"
		Me.txtNumMsgRX.ReadOnly = True
		Me.txtNumMsgRX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNumMsgRX.Size = New System.Drawing.Size(74, 20)
		Me.txtNumMsgRX.TabIndex = 83
		Me.txtNumMsgRX.Text = "0"
		Me.txtNumMsgRX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txtXPRprocessID.AcceptsReturn = True
		Me.txtXPRprocessID.BackColor = System.Drawing.SystemColors.Window
		Me.txtXPRprocessID.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtXPRprocessID.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtXPRprocessID.Location = New System.Drawing.Point(476, 186)
		Me.txtXPRprocessID.MaxLength = 0
		Me.txtXPRprocessID.Name = "txtXPRprocessID"
		Me.txtXPRprocessID.ReadOnly = True
		Me.txtXPRprocessID.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtXPRprocessID.Size = New System.Drawing.Size(74, 20)
		Me.txtXPRprocessID.TabIndex = 85
		Me.txtXPRprocessID.Text = "0"
		Me.txtXPRprocessID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Label12.AutoSize = True
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(384, 190)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(86, 13)
		Me.Label12.TabIndex = 84
		Me.Label12.Text = "XPR process ID:"
		Me.AcceptButton = Me.butInvia
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(711, 432)
		Me.ControlBox = False
		Me.Controls.Add(Me.txtXPRprocessID)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.txtNumMsgRX)
		Me.Controls.Add(Me.txtNumMsgTX)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.txtRetry)
		Me.Controls.Add(Me.butOpenFile)
		Me.Controls.Add(Me.butSalva)
		Me.Controls.Add(Me._txtPlcOUT_11)
		Me.Controls.Add(Me._txtPlcIN_11)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me._txtPlcIN_10)
		Me.Controls.Add(Me._txtPlcOUT_10)
		Me.Controls.Add(Me._txtPlcOUT_9)
		Me.Controls.Add(Me._txtPlcIN_9)
		Me.Controls.Add(Me.chkTiming)
		Me.Controls.Add(Me.txtCrc)
		Me.Controls.Add(Me.txtNC)
		Me.Controls.Add(Me.txtTimeOut)
		Me.Controls.Add(Me.txtFree)
		Me.Controls.Add(Me.txtToDo)
		Me.Controls.Add(Me._txtPlcOUT_8)
		Me.Controls.Add(Me._txtPlcOUT_7)
		Me.Controls.Add(Me._txtPlcOUT_6)
		Me.Controls.Add(Me._txtPlcIN_8)
		Me.Controls.Add(Me._txtPlcIN_7)
		Me.Controls.Add(Me._txtPlcIN_6)
		Me.Controls.Add(Me.butInvia)
		Me.Controls.Add(Me._txtPlcIN_1)
		Me.Controls.Add(Me._txtPlcIN_2)
		Me.Controls.Add(Me._txtPlcIN_3)
		Me.Controls.Add(Me._txtPlcIN_4)
		Me.Controls.Add(Me._txtPlcOUT_0)
		Me.Controls.Add(Me._txtPlcOUT_1)
		Me.Controls.Add(Me._txtPlcOUT_2)
		Me.Controls.Add(Me._txtPlcOUT_3)
		Me.Controls.Add(Me._txtPlcOUT_4)
		Me.Controls.Add(Me._txtPlcIN_5)
		Me.Controls.Add(Me._txtPlcOUT_5)
		Me.Controls.Add(Me._txtPlcIN_0)
		Me.Controls.Add(Me.butClear)
		Me.Controls.Add(Me.butStop)
		Me.Controls.Add(Me.txtTrace)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.KeyPreview = True
		Me.Location = New System.Drawing.Point(3, 27)
		Me.MaximizeBox = False
		Me.Name = "frmTrace"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Trace linea seriale"
		Me.Frame2.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		CType(Me.chkBit, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkBitOut, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPlcIN, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPlcOUT, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
