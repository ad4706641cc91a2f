<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmHyperDiagXPR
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
	Public WithEvents _LabGradi_1 As System.Windows.Forms.Label
	Public WithEvents _labXPRprocessID_1 As System.Windows.Forms.Label
	Public WithEvents _labState_1 As System.Windows.Forms.Label
	Public WithEvents _labFaultCode_1 As System.Windows.Forms.Label
	Public WithEvents _labFwVersion_1 As System.Windows.Forms.Label
	Public WithEvents _labMACaddress_1 As System.Windows.Forms.Label
	Public WithEvents _labCoolantLevel_1 As System.Windows.Forms.Label
	Public WithEvents _labCoolantTemp_1 As System.Windows.Forms.Label
	Public WithEvents _labSystemStatus_1 As System.Windows.Forms.Label
	Public WithEvents _LabGradi_2 As System.Windows.Forms.Label
	Public WithEvents _labXPRprocessID_2 As System.Windows.Forms.Label
	Public WithEvents _labState_2 As System.Windows.Forms.Label
	Public WithEvents _labFaultCode_2 As System.Windows.Forms.Label
	Public WithEvents _labFwVersion_2 As System.Windows.Forms.Label
	Public WithEvents _labMACaddress_2 As System.Windows.Forms.Label
	Public WithEvents _labCoolantLevel_2 As System.Windows.Forms.Label
	Public WithEvents _labCoolantTemp_2 As System.Windows.Forms.Label
	Public WithEvents _labSystemStatus_2 As System.Windows.Forms.Label
	Public WithEvents _txtXPRprocessID_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtState_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtFaultCode_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtFwVersion_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtMACaddress_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtlCoolantLevel_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtCoolantTemp_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtSystemStatus_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtXPRprocessID_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtState_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtFaultCode_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtFwVersion_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtMACaddress_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtlCoolantLevel_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtCoolantTemp_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtSystemStatus_2 As System.Windows.Forms.TextBox
	Public WithEvents _tabStripTestHyper_TabPage0 As System.Windows.Forms.TabPage
	Public WithEvents _tabStripTestHyper_TabPage1 As System.Windows.Forms.TabPage
	Public WithEvents tabStripTestHyper As System.Windows.Forms.TabControl
	Public WithEvents Picture1 As System.Windows.Forms.PictureBox
	Public WithEvents butTestPreflow As System.Windows.Forms.Button
	Public WithEvents butTestTaglio As System.Windows.Forms.Button
	Public WithEvents butTestForatura As System.Windows.Forms.Button
	Public WithEvents butFaultInfo As System.Windows.Forms.Button
	Public WithEvents butChiudi As System.Windows.Forms.Button
	Public WithEvents statusBar_Panel1 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents statusBar_Panel2 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents statusBar_Panel3 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents statusBar_Panel4 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents statusBar_Panel5 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents statusBar_Panel6 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents statusBar_Panel7 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents statusBar As System.Windows.Forms.StatusStrip
	Public WithEvents labTitolo As System.Windows.Forms.Label
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label6 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label8 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents LabGradi As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labXPRprocessID As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labState As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labFaultCode As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labFwVersion As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labMACaddress As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labCoolantLevel As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labCoolantTemp As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labSystemStatus As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents txtXPRprocessID As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtState As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtFaultCode As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtFwVersion As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtMACaddress As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtlCoolantLevel As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtCoolantTemp As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtSystemStatus As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tabStripTestHyper = New System.Windows.Forms.TabControl()
        Me._tabStripTestHyper_TabPage0 = New System.Windows.Forms.TabPage()
        Me._LabGradi_1 = New System.Windows.Forms.Label()
        Me._labXPRprocessID_1 = New System.Windows.Forms.Label()
        Me._labState_1 = New System.Windows.Forms.Label()
        Me._labFaultCode_1 = New System.Windows.Forms.Label()
        Me._labFwVersion_1 = New System.Windows.Forms.Label()
        Me._labMACaddress_1 = New System.Windows.Forms.Label()
        Me._labCoolantLevel_1 = New System.Windows.Forms.Label()
        Me._labCoolantTemp_1 = New System.Windows.Forms.Label()
        Me._labSystemStatus_1 = New System.Windows.Forms.Label()
        Me._txtXPRprocessID_1 = New System.Windows.Forms.TextBox()
        Me._txtState_1 = New System.Windows.Forms.TextBox()
        Me._txtFaultCode_1 = New System.Windows.Forms.TextBox()
        Me._txtFwVersion_1 = New System.Windows.Forms.TextBox()
        Me._txtMACaddress_1 = New System.Windows.Forms.TextBox()
        Me._txtlCoolantLevel_1 = New System.Windows.Forms.TextBox()
        Me._txtCoolantTemp_1 = New System.Windows.Forms.TextBox()
        Me._txtSystemStatus_1 = New System.Windows.Forms.TextBox()
        Me._tabStripTestHyper_TabPage1 = New System.Windows.Forms.TabPage()
        Me._LabGradi_2 = New System.Windows.Forms.Label()
        Me._labXPRprocessID_2 = New System.Windows.Forms.Label()
        Me._labState_2 = New System.Windows.Forms.Label()
        Me._labFaultCode_2 = New System.Windows.Forms.Label()
        Me._labFwVersion_2 = New System.Windows.Forms.Label()
        Me._labMACaddress_2 = New System.Windows.Forms.Label()
        Me._labCoolantLevel_2 = New System.Windows.Forms.Label()
        Me._labCoolantTemp_2 = New System.Windows.Forms.Label()
        Me._labSystemStatus_2 = New System.Windows.Forms.Label()
        Me._txtXPRprocessID_2 = New System.Windows.Forms.TextBox()
        Me._txtState_2 = New System.Windows.Forms.TextBox()
        Me._txtFaultCode_2 = New System.Windows.Forms.TextBox()
        Me._txtFwVersion_2 = New System.Windows.Forms.TextBox()
        Me._txtMACaddress_2 = New System.Windows.Forms.TextBox()
        Me._txtlCoolantLevel_2 = New System.Windows.Forms.TextBox()
        Me._txtCoolantTemp_2 = New System.Windows.Forms.TextBox()
        Me._txtSystemStatus_2 = New System.Windows.Forms.TextBox()
        Me.butTestPreflow = New System.Windows.Forms.Button()
        Me.butTestTaglio = New System.Windows.Forms.Button()
        Me.butTestForatura = New System.Windows.Forms.Button()
        Me.butFaultInfo = New System.Windows.Forms.Button()
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.butChiudi = New System.Windows.Forms.Button()
        Me.statusBar = New System.Windows.Forms.StatusStrip()
        Me.statusBar_Panel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusBar_Panel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusBar_Panel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusBar_Panel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusBar_Panel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusBar_Panel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusBar_Panel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.labTitolo = New System.Windows.Forms.Label()
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label8 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LabGradi = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labXPRprocessID = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labState = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labFaultCode = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labFwVersion = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labMACaddress = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labCoolantLevel = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labCoolantTemp = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labSystemStatus = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txtXPRprocessID = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtState = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtFaultCode = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtFwVersion = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtMACaddress = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtlCoolantLevel = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtCoolantTemp = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtSystemStatus = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.tabStripTestHyper.SuspendLayout()
        Me._tabStripTestHyper_TabPage0.SuspendLayout()
        Me._tabStripTestHyper_TabPage1.SuspendLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.statusBar.SuspendLayout()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabGradi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labXPRprocessID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labFaultCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labFwVersion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labMACaddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labCoolantLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labCoolantTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labSystemStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtXPRprocessID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFaultCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFwVersion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMACaddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtlCoolantLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoolantTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSystemStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabStripTestHyper
        '
        Me.tabStripTestHyper.Controls.Add(Me._tabStripTestHyper_TabPage0)
        Me.tabStripTestHyper.Controls.Add(Me._tabStripTestHyper_TabPage1)
        Me.tabStripTestHyper.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabStripTestHyper.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tabStripTestHyper.ItemSize = New System.Drawing.Size(194, 30)
        Me.tabStripTestHyper.Location = New System.Drawing.Point(7, 48)
        Me.tabStripTestHyper.Name = "tabStripTestHyper"
        Me.tabStripTestHyper.SelectedIndex = 2
        Me.tabStripTestHyper.Size = New System.Drawing.Size(786, 474)
        Me.tabStripTestHyper.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tabStripTestHyper.TabIndex = 11
        '
        '_tabStripTestHyper_TabPage0
        '
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._LabGradi_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._labXPRprocessID_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._labState_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._labFaultCode_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._labFwVersion_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._labMACaddress_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._labCoolantLevel_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._labCoolantTemp_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._labSystemStatus_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._txtXPRprocessID_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._txtState_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._txtFaultCode_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._txtFwVersion_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._txtMACaddress_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._txtlCoolantLevel_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._txtCoolantTemp_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._txtSystemStatus_1)
        Me._tabStripTestHyper_TabPage0.Location = New System.Drawing.Point(4, 34)
        Me._tabStripTestHyper_TabPage0.Name = "_tabStripTestHyper_TabPage0"
        Me._tabStripTestHyper_TabPage0.Size = New System.Drawing.Size(778, 436)
        Me._tabStripTestHyper_TabPage0.TabIndex = 0
        Me._tabStripTestHyper_TabPage0.Text = "Plasma & 1"
        '
        '_LabGradi_1
        '
        Me._LabGradi_1.BackColor = System.Drawing.SystemColors.Control
        Me._LabGradi_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabGradi_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabGradi_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabGradi.SetIndex(Me._LabGradi_1, CType(1, Short))
        Me._LabGradi_1.Location = New System.Drawing.Point(670, 321)
        Me._LabGradi_1.Name = "_LabGradi_1"
        Me._LabGradi_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabGradi_1.Size = New System.Drawing.Size(105, 18)
        Me._LabGradi_1.TabIndex = 23
        Me._LabGradi_1.Text = "ºC"
        '
        '_labXPRprocessID_1
        '
        Me._labXPRprocessID_1.BackColor = System.Drawing.SystemColors.Control
        Me._labXPRprocessID_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labXPRprocessID_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labXPRprocessID_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labXPRprocessID.SetIndex(Me._labXPRprocessID_1, CType(1, Short))
        Me._labXPRprocessID_1.Location = New System.Drawing.Point(71, 46)
        Me._labXPRprocessID_1.Name = "_labXPRprocessID_1"
        Me._labXPRprocessID_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labXPRprocessID_1.Size = New System.Drawing.Size(338, 22)
        Me._labXPRprocessID_1.TabIndex = 23
        Me._labXPRprocessID_1.Text = "XPR ProcessID"
        Me._labXPRprocessID_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labState_1
        '
        Me._labState_1.BackColor = System.Drawing.SystemColors.Control
        Me._labState_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labState_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labState_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labState.SetIndex(Me._labState_1, CType(1, Short))
        Me._labState_1.Location = New System.Drawing.Point(71, 75)
        Me._labState_1.Name = "_labState_1"
        Me._labState_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labState_1.Size = New System.Drawing.Size(338, 22)
        Me._labState_1.TabIndex = 23
        Me._labState_1.Text = "Stato"
        Me._labState_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labFaultCode_1
        '
        Me._labFaultCode_1.BackColor = System.Drawing.SystemColors.Control
        Me._labFaultCode_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labFaultCode_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labFaultCode_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labFaultCode.SetIndex(Me._labFaultCode_1, CType(1, Short))
        Me._labFaultCode_1.Location = New System.Drawing.Point(71, 101)
        Me._labFaultCode_1.Name = "_labFaultCode_1"
        Me._labFaultCode_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labFaultCode_1.Size = New System.Drawing.Size(338, 22)
        Me._labFaultCode_1.TabIndex = 23
        Me._labFaultCode_1.Text = "Codice Di Errore"
        Me._labFaultCode_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labFwVersion_1
        '
        Me._labFwVersion_1.BackColor = System.Drawing.SystemColors.Control
        Me._labFwVersion_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labFwVersion_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labFwVersion_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labFwVersion.SetIndex(Me._labFwVersion_1, CType(1, Short))
        Me._labFwVersion_1.Location = New System.Drawing.Point(71, 184)
        Me._labFwVersion_1.Name = "_labFwVersion_1"
        Me._labFwVersion_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labFwVersion_1.Size = New System.Drawing.Size(338, 22)
        Me._labFwVersion_1.TabIndex = 23
        Me._labFwVersion_1.Text = "Versione del Firmware"
        Me._labFwVersion_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labMACaddress_1
        '
        Me._labMACaddress_1.BackColor = System.Drawing.SystemColors.Control
        Me._labMACaddress_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labMACaddress_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labMACaddress_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMACaddress.SetIndex(Me._labMACaddress_1, CType(1, Short))
        Me._labMACaddress_1.Location = New System.Drawing.Point(71, 216)
        Me._labMACaddress_1.Name = "_labMACaddress_1"
        Me._labMACaddress_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labMACaddress_1.Size = New System.Drawing.Size(338, 22)
        Me._labMACaddress_1.TabIndex = 23
        Me._labMACaddress_1.Text = "MACaddress"
        Me._labMACaddress_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labCoolantLevel_1
        '
        Me._labCoolantLevel_1.BackColor = System.Drawing.SystemColors.Control
        Me._labCoolantLevel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCoolantLevel_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCoolantLevel_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCoolantLevel.SetIndex(Me._labCoolantLevel_1, CType(1, Short))
        Me._labCoolantLevel_1.Location = New System.Drawing.Point(71, 285)
        Me._labCoolantLevel_1.Name = "_labCoolantLevel_1"
        Me._labCoolantLevel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCoolantLevel_1.Size = New System.Drawing.Size(338, 22)
        Me._labCoolantLevel_1.TabIndex = 23
        Me._labCoolantLevel_1.Text = "Livello del Liquido di Raffreddamento"
        Me._labCoolantLevel_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labCoolantTemp_1
        '
        Me._labCoolantTemp_1.BackColor = System.Drawing.SystemColors.Control
        Me._labCoolantTemp_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCoolantTemp_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCoolantTemp_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCoolantTemp.SetIndex(Me._labCoolantTemp_1, CType(1, Short))
        Me._labCoolantTemp_1.Location = New System.Drawing.Point(71, 317)
        Me._labCoolantTemp_1.Name = "_labCoolantTemp_1"
        Me._labCoolantTemp_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCoolantTemp_1.Size = New System.Drawing.Size(338, 22)
        Me._labCoolantTemp_1.TabIndex = 23
        Me._labCoolantTemp_1.Text = "Temperatura del Liquido di Raffreddamento"
        Me._labCoolantTemp_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labSystemStatus_1
        '
        Me._labSystemStatus_1.BackColor = System.Drawing.SystemColors.Control
        Me._labSystemStatus_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labSystemStatus_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labSystemStatus_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSystemStatus.SetIndex(Me._labSystemStatus_1, CType(1, Short))
        Me._labSystemStatus_1.Location = New System.Drawing.Point(71, 387)
        Me._labSystemStatus_1.Name = "_labSystemStatus_1"
        Me._labSystemStatus_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labSystemStatus_1.Size = New System.Drawing.Size(338, 22)
        Me._labSystemStatus_1.TabIndex = 23
        Me._labSystemStatus_1.Text = "Codice dello stato del sistema"
        Me._labSystemStatus_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_txtXPRprocessID_1
        '
        Me._txtXPRprocessID_1.AcceptsReturn = True
        Me._txtXPRprocessID_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtXPRprocessID_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtXPRprocessID_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtXPRprocessID_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtXPRprocessID.SetIndex(Me._txtXPRprocessID_1, CType(1, Short))
        Me._txtXPRprocessID_1.Location = New System.Drawing.Point(435, 41)
        Me._txtXPRprocessID_1.MaxLength = 0
        Me._txtXPRprocessID_1.Name = "_txtXPRprocessID_1"
        Me._txtXPRprocessID_1.ReadOnly = True
        Me._txtXPRprocessID_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtXPRprocessID_1.Size = New System.Drawing.Size(233, 27)
        Me._txtXPRprocessID_1.TabIndex = 53
        Me._txtXPRprocessID_1.TabStop = False
        Me._txtXPRprocessID_1.Text = "0"
        Me._txtXPRprocessID_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtState_1
        '
        Me._txtState_1.AcceptsReturn = True
        Me._txtState_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtState_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtState_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtState_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtState.SetIndex(Me._txtState_1, CType(1, Short))
        Me._txtState_1.Location = New System.Drawing.Point(435, 70)
        Me._txtState_1.MaxLength = 0
        Me._txtState_1.Name = "_txtState_1"
        Me._txtState_1.ReadOnly = True
        Me._txtState_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtState_1.Size = New System.Drawing.Size(233, 27)
        Me._txtState_1.TabIndex = 53
        Me._txtState_1.TabStop = False
        Me._txtState_1.Text = "0"
        Me._txtState_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtFaultCode_1
        '
        Me._txtFaultCode_1.AcceptsReturn = True
        Me._txtFaultCode_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtFaultCode_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtFaultCode_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtFaultCode_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFaultCode.SetIndex(Me._txtFaultCode_1, CType(1, Short))
        Me._txtFaultCode_1.Location = New System.Drawing.Point(435, 99)
        Me._txtFaultCode_1.MaxLength = 0
        Me._txtFaultCode_1.Name = "_txtFaultCode_1"
        Me._txtFaultCode_1.ReadOnly = True
        Me._txtFaultCode_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtFaultCode_1.Size = New System.Drawing.Size(233, 27)
        Me._txtFaultCode_1.TabIndex = 53
        Me._txtFaultCode_1.TabStop = False
        Me._txtFaultCode_1.Text = "0"
        Me._txtFaultCode_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtFwVersion_1
        '
        Me._txtFwVersion_1.AcceptsReturn = True
        Me._txtFwVersion_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtFwVersion_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtFwVersion_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtFwVersion_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFwVersion.SetIndex(Me._txtFwVersion_1, CType(1, Short))
        Me._txtFwVersion_1.Location = New System.Drawing.Point(435, 179)
        Me._txtFwVersion_1.MaxLength = 0
        Me._txtFwVersion_1.Name = "_txtFwVersion_1"
        Me._txtFwVersion_1.ReadOnly = True
        Me._txtFwVersion_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtFwVersion_1.Size = New System.Drawing.Size(233, 27)
        Me._txtFwVersion_1.TabIndex = 53
        Me._txtFwVersion_1.TabStop = False
        Me._txtFwVersion_1.Text = "0"
        Me._txtFwVersion_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMACaddress_1
        '
        Me._txtMACaddress_1.AcceptsReturn = True
        Me._txtMACaddress_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtMACaddress_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMACaddress_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMACaddress_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMACaddress.SetIndex(Me._txtMACaddress_1, CType(1, Short))
        Me._txtMACaddress_1.Location = New System.Drawing.Point(435, 211)
        Me._txtMACaddress_1.MaxLength = 0
        Me._txtMACaddress_1.Name = "_txtMACaddress_1"
        Me._txtMACaddress_1.ReadOnly = True
        Me._txtMACaddress_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMACaddress_1.Size = New System.Drawing.Size(233, 27)
        Me._txtMACaddress_1.TabIndex = 53
        Me._txtMACaddress_1.TabStop = False
        Me._txtMACaddress_1.Text = "0"
        Me._txtMACaddress_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtlCoolantLevel_1
        '
        Me._txtlCoolantLevel_1.AcceptsReturn = True
        Me._txtlCoolantLevel_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtlCoolantLevel_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtlCoolantLevel_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtlCoolantLevel_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtlCoolantLevel.SetIndex(Me._txtlCoolantLevel_1, CType(1, Short))
        Me._txtlCoolantLevel_1.Location = New System.Drawing.Point(435, 280)
        Me._txtlCoolantLevel_1.MaxLength = 0
        Me._txtlCoolantLevel_1.Name = "_txtlCoolantLevel_1"
        Me._txtlCoolantLevel_1.ReadOnly = True
        Me._txtlCoolantLevel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtlCoolantLevel_1.Size = New System.Drawing.Size(233, 27)
        Me._txtlCoolantLevel_1.TabIndex = 53
        Me._txtlCoolantLevel_1.TabStop = False
        Me._txtlCoolantLevel_1.Text = "0"
        Me._txtlCoolantLevel_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCoolantTemp_1
        '
        Me._txtCoolantTemp_1.AcceptsReturn = True
        Me._txtCoolantTemp_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoolantTemp_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoolantTemp_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCoolantTemp_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoolantTemp.SetIndex(Me._txtCoolantTemp_1, CType(1, Short))
        Me._txtCoolantTemp_1.Location = New System.Drawing.Point(435, 312)
        Me._txtCoolantTemp_1.MaxLength = 0
        Me._txtCoolantTemp_1.Name = "_txtCoolantTemp_1"
        Me._txtCoolantTemp_1.ReadOnly = True
        Me._txtCoolantTemp_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoolantTemp_1.Size = New System.Drawing.Size(233, 27)
        Me._txtCoolantTemp_1.TabIndex = 53
        Me._txtCoolantTemp_1.TabStop = False
        Me._txtCoolantTemp_1.Text = "0"
        Me._txtCoolantTemp_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtSystemStatus_1
        '
        Me._txtSystemStatus_1.AcceptsReturn = True
        Me._txtSystemStatus_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtSystemStatus_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSystemStatus_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSystemStatus_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSystemStatus.SetIndex(Me._txtSystemStatus_1, CType(1, Short))
        Me._txtSystemStatus_1.Location = New System.Drawing.Point(435, 382)
        Me._txtSystemStatus_1.MaxLength = 0
        Me._txtSystemStatus_1.Name = "_txtSystemStatus_1"
        Me._txtSystemStatus_1.ReadOnly = True
        Me._txtSystemStatus_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSystemStatus_1.Size = New System.Drawing.Size(233, 27)
        Me._txtSystemStatus_1.TabIndex = 53
        Me._txtSystemStatus_1.TabStop = False
        Me._txtSystemStatus_1.Text = "0"
        Me._txtSystemStatus_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_tabStripTestHyper_TabPage1
        '
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._LabGradi_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._labXPRprocessID_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._labState_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._labFaultCode_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._labFwVersion_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._labMACaddress_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._labCoolantLevel_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._labCoolantTemp_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._labSystemStatus_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._txtXPRprocessID_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._txtState_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._txtFaultCode_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._txtFwVersion_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._txtMACaddress_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._txtlCoolantLevel_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._txtCoolantTemp_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._txtSystemStatus_2)
        Me._tabStripTestHyper_TabPage1.Location = New System.Drawing.Point(4, 34)
        Me._tabStripTestHyper_TabPage1.Name = "_tabStripTestHyper_TabPage1"
        Me._tabStripTestHyper_TabPage1.Size = New System.Drawing.Size(778, 436)
        Me._tabStripTestHyper_TabPage1.TabIndex = 1
        Me._tabStripTestHyper_TabPage1.Text = "Plasma & 2"
        '
        '_LabGradi_2
        '
        Me._LabGradi_2.BackColor = System.Drawing.SystemColors.Control
        Me._LabGradi_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabGradi_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabGradi_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabGradi.SetIndex(Me._LabGradi_2, CType(2, Short))
        Me._LabGradi_2.Location = New System.Drawing.Point(670, 321)
        Me._LabGradi_2.Name = "_LabGradi_2"
        Me._LabGradi_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabGradi_2.Size = New System.Drawing.Size(105, 18)
        Me._LabGradi_2.TabIndex = 23
        Me._LabGradi_2.Text = "ºC"
        '
        '_labXPRprocessID_2
        '
        Me._labXPRprocessID_2.BackColor = System.Drawing.SystemColors.Control
        Me._labXPRprocessID_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labXPRprocessID_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labXPRprocessID_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labXPRprocessID.SetIndex(Me._labXPRprocessID_2, CType(2, Short))
        Me._labXPRprocessID_2.Location = New System.Drawing.Point(71, 46)
        Me._labXPRprocessID_2.Name = "_labXPRprocessID_2"
        Me._labXPRprocessID_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labXPRprocessID_2.Size = New System.Drawing.Size(338, 22)
        Me._labXPRprocessID_2.TabIndex = 23
        Me._labXPRprocessID_2.Text = "XPR ProcessID"
        Me._labXPRprocessID_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labState_2
        '
        Me._labState_2.BackColor = System.Drawing.SystemColors.Control
        Me._labState_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labState_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labState_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labState.SetIndex(Me._labState_2, CType(2, Short))
        Me._labState_2.Location = New System.Drawing.Point(71, 75)
        Me._labState_2.Name = "_labState_2"
        Me._labState_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labState_2.Size = New System.Drawing.Size(338, 22)
        Me._labState_2.TabIndex = 23
        Me._labState_2.Text = "Stato"
        Me._labState_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labFaultCode_2
        '
        Me._labFaultCode_2.BackColor = System.Drawing.SystemColors.Control
        Me._labFaultCode_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labFaultCode_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labFaultCode_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labFaultCode.SetIndex(Me._labFaultCode_2, CType(2, Short))
        Me._labFaultCode_2.Location = New System.Drawing.Point(71, 101)
        Me._labFaultCode_2.Name = "_labFaultCode_2"
        Me._labFaultCode_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labFaultCode_2.Size = New System.Drawing.Size(338, 22)
        Me._labFaultCode_2.TabIndex = 23
        Me._labFaultCode_2.Text = "Codice Di Errore"
        Me._labFaultCode_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labFwVersion_2
        '
        Me._labFwVersion_2.BackColor = System.Drawing.SystemColors.Control
        Me._labFwVersion_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labFwVersion_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labFwVersion_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labFwVersion.SetIndex(Me._labFwVersion_2, CType(2, Short))
        Me._labFwVersion_2.Location = New System.Drawing.Point(71, 184)
        Me._labFwVersion_2.Name = "_labFwVersion_2"
        Me._labFwVersion_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labFwVersion_2.Size = New System.Drawing.Size(338, 22)
        Me._labFwVersion_2.TabIndex = 23
        Me._labFwVersion_2.Text = "Versione del Firmware"
        Me._labFwVersion_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labMACaddress_2
        '
        Me._labMACaddress_2.BackColor = System.Drawing.SystemColors.Control
        Me._labMACaddress_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labMACaddress_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labMACaddress_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMACaddress.SetIndex(Me._labMACaddress_2, CType(2, Short))
        Me._labMACaddress_2.Location = New System.Drawing.Point(71, 216)
        Me._labMACaddress_2.Name = "_labMACaddress_2"
        Me._labMACaddress_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labMACaddress_2.Size = New System.Drawing.Size(338, 22)
        Me._labMACaddress_2.TabIndex = 23
        Me._labMACaddress_2.Text = "MACaddress"
        Me._labMACaddress_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labCoolantLevel_2
        '
        Me._labCoolantLevel_2.BackColor = System.Drawing.SystemColors.Control
        Me._labCoolantLevel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCoolantLevel_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCoolantLevel_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCoolantLevel.SetIndex(Me._labCoolantLevel_2, CType(2, Short))
        Me._labCoolantLevel_2.Location = New System.Drawing.Point(71, 285)
        Me._labCoolantLevel_2.Name = "_labCoolantLevel_2"
        Me._labCoolantLevel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCoolantLevel_2.Size = New System.Drawing.Size(338, 22)
        Me._labCoolantLevel_2.TabIndex = 23
        Me._labCoolantLevel_2.Text = "Livello del Liquido di Raffreddamento"
        Me._labCoolantLevel_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labCoolantTemp_2
        '
        Me._labCoolantTemp_2.BackColor = System.Drawing.SystemColors.Control
        Me._labCoolantTemp_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCoolantTemp_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCoolantTemp_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCoolantTemp.SetIndex(Me._labCoolantTemp_2, CType(2, Short))
        Me._labCoolantTemp_2.Location = New System.Drawing.Point(71, 317)
        Me._labCoolantTemp_2.Name = "_labCoolantTemp_2"
        Me._labCoolantTemp_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCoolantTemp_2.Size = New System.Drawing.Size(338, 22)
        Me._labCoolantTemp_2.TabIndex = 23
        Me._labCoolantTemp_2.Text = "Temperatura del Liquido di Raffreddamento"
        Me._labCoolantTemp_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labSystemStatus_2
        '
        Me._labSystemStatus_2.BackColor = System.Drawing.SystemColors.Control
        Me._labSystemStatus_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labSystemStatus_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labSystemStatus_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSystemStatus.SetIndex(Me._labSystemStatus_2, CType(2, Short))
        Me._labSystemStatus_2.Location = New System.Drawing.Point(71, 387)
        Me._labSystemStatus_2.Name = "_labSystemStatus_2"
        Me._labSystemStatus_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labSystemStatus_2.Size = New System.Drawing.Size(338, 22)
        Me._labSystemStatus_2.TabIndex = 23
        Me._labSystemStatus_2.Text = "Codice dello stato del sistema"
        Me._labSystemStatus_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_txtXPRprocessID_2
        '
        Me._txtXPRprocessID_2.AcceptsReturn = True
        Me._txtXPRprocessID_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtXPRprocessID_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtXPRprocessID_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtXPRprocessID_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtXPRprocessID.SetIndex(Me._txtXPRprocessID_2, CType(2, Short))
        Me._txtXPRprocessID_2.Location = New System.Drawing.Point(435, 41)
        Me._txtXPRprocessID_2.MaxLength = 0
        Me._txtXPRprocessID_2.Name = "_txtXPRprocessID_2"
        Me._txtXPRprocessID_2.ReadOnly = True
        Me._txtXPRprocessID_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtXPRprocessID_2.Size = New System.Drawing.Size(233, 27)
        Me._txtXPRprocessID_2.TabIndex = 53
        Me._txtXPRprocessID_2.TabStop = False
        Me._txtXPRprocessID_2.Text = "0"
        Me._txtXPRprocessID_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtState_2
        '
        Me._txtState_2.AcceptsReturn = True
        Me._txtState_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtState_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtState_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtState_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtState.SetIndex(Me._txtState_2, CType(2, Short))
        Me._txtState_2.Location = New System.Drawing.Point(435, 70)
        Me._txtState_2.MaxLength = 0
        Me._txtState_2.Name = "_txtState_2"
        Me._txtState_2.ReadOnly = True
        Me._txtState_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtState_2.Size = New System.Drawing.Size(233, 27)
        Me._txtState_2.TabIndex = 53
        Me._txtState_2.TabStop = False
        Me._txtState_2.Text = "0"
        Me._txtState_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtFaultCode_2
        '
        Me._txtFaultCode_2.AcceptsReturn = True
        Me._txtFaultCode_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtFaultCode_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtFaultCode_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtFaultCode_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFaultCode.SetIndex(Me._txtFaultCode_2, CType(2, Short))
        Me._txtFaultCode_2.Location = New System.Drawing.Point(435, 99)
        Me._txtFaultCode_2.MaxLength = 0
        Me._txtFaultCode_2.Name = "_txtFaultCode_2"
        Me._txtFaultCode_2.ReadOnly = True
        Me._txtFaultCode_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtFaultCode_2.Size = New System.Drawing.Size(233, 27)
        Me._txtFaultCode_2.TabIndex = 53
        Me._txtFaultCode_2.TabStop = False
        Me._txtFaultCode_2.Text = "0"
        Me._txtFaultCode_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtFwVersion_2
        '
        Me._txtFwVersion_2.AcceptsReturn = True
        Me._txtFwVersion_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtFwVersion_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtFwVersion_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtFwVersion_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFwVersion.SetIndex(Me._txtFwVersion_2, CType(2, Short))
        Me._txtFwVersion_2.Location = New System.Drawing.Point(435, 179)
        Me._txtFwVersion_2.MaxLength = 0
        Me._txtFwVersion_2.Name = "_txtFwVersion_2"
        Me._txtFwVersion_2.ReadOnly = True
        Me._txtFwVersion_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtFwVersion_2.Size = New System.Drawing.Size(233, 27)
        Me._txtFwVersion_2.TabIndex = 53
        Me._txtFwVersion_2.TabStop = False
        Me._txtFwVersion_2.Text = "0"
        Me._txtFwVersion_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMACaddress_2
        '
        Me._txtMACaddress_2.AcceptsReturn = True
        Me._txtMACaddress_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtMACaddress_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMACaddress_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMACaddress_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMACaddress.SetIndex(Me._txtMACaddress_2, CType(2, Short))
        Me._txtMACaddress_2.Location = New System.Drawing.Point(435, 211)
        Me._txtMACaddress_2.MaxLength = 0
        Me._txtMACaddress_2.Name = "_txtMACaddress_2"
        Me._txtMACaddress_2.ReadOnly = True
        Me._txtMACaddress_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMACaddress_2.Size = New System.Drawing.Size(233, 27)
        Me._txtMACaddress_2.TabIndex = 53
        Me._txtMACaddress_2.TabStop = False
        Me._txtMACaddress_2.Text = "0"
        Me._txtMACaddress_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtlCoolantLevel_2
        '
        Me._txtlCoolantLevel_2.AcceptsReturn = True
        Me._txtlCoolantLevel_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtlCoolantLevel_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtlCoolantLevel_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtlCoolantLevel_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtlCoolantLevel.SetIndex(Me._txtlCoolantLevel_2, CType(2, Short))
        Me._txtlCoolantLevel_2.Location = New System.Drawing.Point(435, 280)
        Me._txtlCoolantLevel_2.MaxLength = 0
        Me._txtlCoolantLevel_2.Name = "_txtlCoolantLevel_2"
        Me._txtlCoolantLevel_2.ReadOnly = True
        Me._txtlCoolantLevel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtlCoolantLevel_2.Size = New System.Drawing.Size(233, 27)
        Me._txtlCoolantLevel_2.TabIndex = 53
        Me._txtlCoolantLevel_2.TabStop = False
        Me._txtlCoolantLevel_2.Text = "0"
        Me._txtlCoolantLevel_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCoolantTemp_2
        '
        Me._txtCoolantTemp_2.AcceptsReturn = True
        Me._txtCoolantTemp_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoolantTemp_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoolantTemp_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCoolantTemp_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoolantTemp.SetIndex(Me._txtCoolantTemp_2, CType(2, Short))
        Me._txtCoolantTemp_2.Location = New System.Drawing.Point(435, 312)
        Me._txtCoolantTemp_2.MaxLength = 0
        Me._txtCoolantTemp_2.Name = "_txtCoolantTemp_2"
        Me._txtCoolantTemp_2.ReadOnly = True
        Me._txtCoolantTemp_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoolantTemp_2.Size = New System.Drawing.Size(233, 27)
        Me._txtCoolantTemp_2.TabIndex = 53
        Me._txtCoolantTemp_2.TabStop = False
        Me._txtCoolantTemp_2.Text = "0"
        Me._txtCoolantTemp_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtSystemStatus_2
        '
        Me._txtSystemStatus_2.AcceptsReturn = True
        Me._txtSystemStatus_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtSystemStatus_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSystemStatus_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSystemStatus_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSystemStatus.SetIndex(Me._txtSystemStatus_2, CType(2, Short))
        Me._txtSystemStatus_2.Location = New System.Drawing.Point(435, 382)
        Me._txtSystemStatus_2.MaxLength = 0
        Me._txtSystemStatus_2.Name = "_txtSystemStatus_2"
        Me._txtSystemStatus_2.ReadOnly = True
        Me._txtSystemStatus_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSystemStatus_2.Size = New System.Drawing.Size(233, 27)
        Me._txtSystemStatus_2.TabIndex = 53
        Me._txtSystemStatus_2.TabStop = False
        Me._txtSystemStatus_2.Text = "0"
        Me._txtSystemStatus_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'butTestPreflow
        '
        Me.butTestPreflow.BackColor = System.Drawing.SystemColors.Control
        Me.butTestPreflow.Cursor = System.Windows.Forms.Cursors.Default
        Me.butTestPreflow.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butTestPreflow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butTestPreflow.Location = New System.Drawing.Point(4, 528)
        Me.butTestPreflow.Name = "butTestPreflow"
        Me.butTestPreflow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butTestPreflow.Size = New System.Drawing.Size(79, 41)
        Me.butTestPreflow.TabIndex = 1
        Me.butTestPreflow.Text = "Test Preflusso"
        Me.butTestPreflow.UseVisualStyleBackColor = False
        '
        'butTestTaglio
        '
        Me.butTestTaglio.BackColor = System.Drawing.SystemColors.Control
        Me.butTestTaglio.Cursor = System.Windows.Forms.Cursors.Default
        Me.butTestTaglio.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butTestTaglio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butTestTaglio.Location = New System.Drawing.Point(85, 528)
        Me.butTestTaglio.Name = "butTestTaglio"
        Me.butTestTaglio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butTestTaglio.Size = New System.Drawing.Size(79, 41)
        Me.butTestTaglio.TabIndex = 2
        Me.butTestTaglio.Text = "Test  Taglio"
        Me.butTestTaglio.UseVisualStyleBackColor = False
        '
        'butTestForatura
        '
        Me.butTestForatura.BackColor = System.Drawing.SystemColors.Control
        Me.butTestForatura.Cursor = System.Windows.Forms.Cursors.Default
        Me.butTestForatura.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butTestForatura.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butTestForatura.Location = New System.Drawing.Point(165, 528)
        Me.butTestForatura.Name = "butTestForatura"
        Me.butTestForatura.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butTestForatura.Size = New System.Drawing.Size(79, 41)
        Me.butTestForatura.TabIndex = 3
        Me.butTestForatura.Text = "Test  Foratura"
        Me.butTestForatura.UseVisualStyleBackColor = False
        '
        'butFaultInfo
        '
        Me.butFaultInfo.BackColor = System.Drawing.SystemColors.Control
        Me.butFaultInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.butFaultInfo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butFaultInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butFaultInfo.Location = New System.Drawing.Point(325, 528)
        Me.butFaultInfo.Name = "butFaultInfo"
        Me.butFaultInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butFaultInfo.Size = New System.Drawing.Size(79, 41)
        Me.butFaultInfo.TabIndex = 3
        Me.butFaultInfo.Text = "Info Errori"
        Me.butFaultInfo.UseVisualStyleBackColor = False
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Image = My.Resources.Resources.LogoNew
        Me.Picture1.Location = New System.Drawing.Point(4, 13)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(64, 32)
        Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture1.TabIndex = 10
        Me.Picture1.TabStop = False
        '
        'butChiudi
        '
        Me.butChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.butChiudi.Cursor = System.Windows.Forms.Cursors.Default
        Me.butChiudi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butChiudi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butChiudi.Location = New System.Drawing.Point(714, 528)
        Me.butChiudi.Name = "butChiudi"
        Me.butChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butChiudi.Size = New System.Drawing.Size(79, 41)
        Me.butChiudi.TabIndex = 0
        Me.butChiudi.Text = "&Chiudi"
        Me.butChiudi.UseVisualStyleBackColor = False
        '
        'statusBar
        '
        Me.statusBar.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.statusBar_Panel1, Me.statusBar_Panel2, Me.statusBar_Panel3, Me.statusBar_Panel4, Me.statusBar_Panel5, Me.statusBar_Panel6, Me.statusBar_Panel7})
        Me.statusBar.Location = New System.Drawing.Point(0, 575)
        Me.statusBar.Name = "statusBar"
        Me.statusBar.Size = New System.Drawing.Size(800, 25)
        Me.statusBar.TabIndex = 8
        '
        'statusBar_Panel1
        '
        Me.statusBar_Panel1.AutoSize = False
        Me.statusBar_Panel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusBar_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusBar_Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.statusBar_Panel1.Name = "statusBar_Panel1"
        Me.statusBar_Panel1.Size = New System.Drawing.Size(544, 25)
        Me.statusBar_Panel1.Spring = True
        Me.statusBar_Panel1.Text = "Versione: x.y.z.w"
        Me.statusBar_Panel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'statusBar_Panel2
        '
        Me.statusBar_Panel2.AutoSize = False
        Me.statusBar_Panel2.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusBar_Panel2.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusBar_Panel2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusBar_Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.statusBar_Panel2.Name = "statusBar_Panel2"
        Me.statusBar_Panel2.Size = New System.Drawing.Size(25, 25)
        Me.statusBar_Panel2.Text = "AA"
        '
        'statusBar_Panel3
        '
        Me.statusBar_Panel3.AutoSize = False
        Me.statusBar_Panel3.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusBar_Panel3.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusBar_Panel3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusBar_Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.statusBar_Panel3.Name = "statusBar_Panel3"
        Me.statusBar_Panel3.Size = New System.Drawing.Size(25, 25)
        Me.statusBar_Panel3.Text = "BB"
        '
        'statusBar_Panel4
        '
        Me.statusBar_Panel4.AutoSize = False
        Me.statusBar_Panel4.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusBar_Panel4.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusBar_Panel4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusBar_Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.statusBar_Panel4.Name = "statusBar_Panel4"
        Me.statusBar_Panel4.Size = New System.Drawing.Size(25, 25)
        Me.statusBar_Panel4.Text = "CC"
        '
        'statusBar_Panel5
        '
        Me.statusBar_Panel5.AutoSize = False
        Me.statusBar_Panel5.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusBar_Panel5.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusBar_Panel5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusBar_Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.statusBar_Panel5.Name = "statusBar_Panel5"
        Me.statusBar_Panel5.Size = New System.Drawing.Size(25, 25)
        Me.statusBar_Panel5.Text = "DD"
        '
        'statusBar_Panel6
        '
        Me.statusBar_Panel6.AutoSize = False
        Me.statusBar_Panel6.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusBar_Panel6.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusBar_Panel6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusBar_Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.statusBar_Panel6.Name = "statusBar_Panel6"
        Me.statusBar_Panel6.Size = New System.Drawing.Size(61, 25)
        Me.statusBar_Panel6.Text = "10:30"
        Me.statusBar_Panel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.statusBar_Panel6.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'statusBar_Panel7
        '
        Me.statusBar_Panel7.AutoSize = False
        Me.statusBar_Panel7.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusBar_Panel7.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusBar_Panel7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusBar_Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.statusBar_Panel7.Name = "statusBar_Panel7"
        Me.statusBar_Panel7.Size = New System.Drawing.Size(80, 25)
        Me.statusBar_Panel7.Text = "07-Mar-20"
        Me.statusBar_Panel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.statusBar_Panel7.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'labTitolo
        '
        Me.labTitolo.BackColor = System.Drawing.SystemColors.Control
        Me.labTitolo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.labTitolo.Cursor = System.Windows.Forms.Cursors.Default
        Me.labTitolo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labTitolo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTitolo.Location = New System.Drawing.Point(72, 16)
        Me.labTitolo.Name = "labTitolo"
        Me.labTitolo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labTitolo.Size = New System.Drawing.Size(720, 28)
        Me.labTitolo.TabIndex = 9
        Me.labTitolo.Text = "Hypertherm XPR 300 DorbeFen Ver 5.3.0"
        Me.labTitolo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmHyperDiagXPR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.tabStripTestHyper)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.butTestPreflow)
        Me.Controls.Add(Me.butTestTaglio)
        Me.Controls.Add(Me.butTestForatura)
        Me.Controls.Add(Me.butFaultInfo)
        Me.Controls.Add(Me.butChiudi)
        Me.Controls.Add(Me.statusBar)
        Me.Controls.Add(Me.labTitolo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(1, 1)
        Me.MaximizeBox = False
        Me.Name = "frmHyperDiagXPR"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.tabStripTestHyper.ResumeLayout(False)
        Me._tabStripTestHyper_TabPage0.ResumeLayout(False)
        Me._tabStripTestHyper_TabPage0.PerformLayout()
        Me._tabStripTestHyper_TabPage1.ResumeLayout(False)
        Me._tabStripTestHyper_TabPage1.PerformLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.statusBar.ResumeLayout(False)
        Me.statusBar.PerformLayout()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabGradi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labXPRprocessID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labFaultCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labFwVersion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labMACaddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labCoolantLevel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labCoolantTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labSystemStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtXPRprocessID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFaultCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFwVersion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMACaddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtlCoolantLevel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoolantTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSystemStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
