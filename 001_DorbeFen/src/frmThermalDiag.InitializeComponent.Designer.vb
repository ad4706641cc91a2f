#Region "Windows Form Designer generated code "
Partial Friend Class frmThermalDiag
	Inherits System.Windows.Forms.Form
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.butConsumabili = New System.Windows.Forms.Button()
		Me.butClear = New System.Windows.Forms.Button()
		Me.butFaultInfo = New System.Windows.Forms.Button()
		Me.tabStripTestThermal = New System.Windows.Forms.TabControl()
		Me._tabStripTestThermal_TabPage0 = New System.Windows.Forms.TabPage()
		Me._frmVersione_1 = New System.Windows.Forms.GroupBox()
		Me._txtFwCCM_1 = New System.Windows.Forms.TextBox()
		Me._txtFwDMC_1 = New System.Windows.Forms.TextBox()
		Me._txtFwDPC_1 = New System.Windows.Forms.TextBox()
		Me._txtHw_1 = New System.Windows.Forms.TextBox()
		Me._labFirmwareCCM_1 = New System.Windows.Forms.Label()
		Me._labFirmwareDMC_1 = New System.Windows.Forms.Label()
		Me._labFirmwareDPC_1 = New System.Windows.Forms.Label()
		Me._labHardware_1 = New System.Windows.Forms.Label()
		Me._frmStatus_1 = New System.Windows.Forms.GroupBox()
		Me._txtSetPointCorrente_1 = New System.Windows.Forms.TextBox()
		Me._txtStatoSistema_1 = New System.Windows.Forms.TextBox()
		Me._txtErroreSistema_1 = New System.Windows.Forms.TextBox()
		Me._txtSetPointTensione_1 = New System.Windows.Forms.TextBox()
		Me._txtProcessID_1 = New System.Windows.Forms.TextBox()
		Me._labCS_1 = New System.Windows.Forms.Label()
		Me._labST_1 = New System.Windows.Forms.Label()
		Me._labER_1 = New System.Windows.Forms.Label()
		Me._Label9_1 = New System.Windows.Forms.Label()
		Me._labTS_1 = New System.Windows.Forms.Label()
		Me._Label5_1 = New System.Windows.Forms.Label()
		Me._labPID_1 = New System.Windows.Forms.Label()
		Me._frmPressioniInput_1 = New System.Windows.Forms.GroupBox()
		Me._txtPressProtezione_1 = New System.Windows.Forms.TextBox()
		Me._txtPressTaglio_1 = New System.Windows.Forms.TextBox()
		Me._txtPressPreflusso_1 = New System.Windows.Forms.TextBox()
		Me._txtPilotGAS_1 = New System.Windows.Forms.TextBox()
		Me._txtCutGAS_1 = New System.Windows.Forms.TextBox()
		Me._txtShieldGAS_1 = New System.Windows.Forms.TextBox()
		Me._Label4_1 = New System.Windows.Forms.Label()
		Me._labSP_1 = New System.Windows.Forms.Label()
		Me._Label1_1 = New System.Windows.Forms.Label()
		Me._labPC_1 = New System.Windows.Forms.Label()
		Me._Label2_1 = New System.Windows.Forms.Label()
		Me._labPP_1 = New System.Windows.Forms.Label()
		Me._frmStatistiche_1 = New System.Windows.Forms.GroupBox()
		Me._txtNumInneschi_1 = New System.Windows.Forms.TextBox()
		Me._txtOreLavoro_1 = New System.Windows.Forms.TextBox()
		Me._txtNumErroriInnesco_1 = New System.Windows.Forms.TextBox()
		Me._labInneschi_1 = New System.Windows.Forms.Label()
		Me._labOreLavoro_1 = New System.Windows.Forms.Label()
		Me._labErroriInnesco_1 = New System.Windows.Forms.Label()
		Me._tabStripTestThermal_TabPage1 = New System.Windows.Forms.TabPage()
		Me._frmVersione_2 = New System.Windows.Forms.GroupBox()
		Me._txtHw_2 = New System.Windows.Forms.TextBox()
		Me._txtFwDPC_2 = New System.Windows.Forms.TextBox()
		Me._txtFwDMC_2 = New System.Windows.Forms.TextBox()
		Me._txtFwCCM_2 = New System.Windows.Forms.TextBox()
		Me._labHardware_2 = New System.Windows.Forms.Label()
		Me._labFirmwareDPC_2 = New System.Windows.Forms.Label()
		Me._labFirmwareDMC_2 = New System.Windows.Forms.Label()
		Me._labFirmwareCCM_2 = New System.Windows.Forms.Label()
		Me._frmStatus_2 = New System.Windows.Forms.GroupBox()
		Me._txtProcessID_2 = New System.Windows.Forms.TextBox()
		Me._txtSetPointTensione_2 = New System.Windows.Forms.TextBox()
		Me._txtErroreSistema_2 = New System.Windows.Forms.TextBox()
		Me._txtStatoSistema_2 = New System.Windows.Forms.TextBox()
		Me._txtSetPointCorrente_2 = New System.Windows.Forms.TextBox()
		Me._labPID_2 = New System.Windows.Forms.Label()
		Me._Label5_2 = New System.Windows.Forms.Label()
		Me._labTS_2 = New System.Windows.Forms.Label()
		Me._Label9_2 = New System.Windows.Forms.Label()
		Me._labER_2 = New System.Windows.Forms.Label()
		Me._labST_2 = New System.Windows.Forms.Label()
		Me._labCS_2 = New System.Windows.Forms.Label()
		Me._frmPressioniInput_2 = New System.Windows.Forms.GroupBox()
		Me._txtShieldGAS_2 = New System.Windows.Forms.TextBox()
		Me._txtCutGAS_2 = New System.Windows.Forms.TextBox()
		Me._txtPilotGAS_2 = New System.Windows.Forms.TextBox()
		Me._txtPressPreflusso_2 = New System.Windows.Forms.TextBox()
		Me._txtPressTaglio_2 = New System.Windows.Forms.TextBox()
		Me._txtPressProtezione_2 = New System.Windows.Forms.TextBox()
		Me._labPP_2 = New System.Windows.Forms.Label()
		Me._Label2_2 = New System.Windows.Forms.Label()
		Me._labPC_2 = New System.Windows.Forms.Label()
		Me._Label1_2 = New System.Windows.Forms.Label()
		Me._labSP_2 = New System.Windows.Forms.Label()
		Me._Label4_2 = New System.Windows.Forms.Label()
		Me._frmStatistiche_2 = New System.Windows.Forms.GroupBox()
		Me._txtNumErroriInnesco_2 = New System.Windows.Forms.TextBox()
		Me._txtOreLavoro_2 = New System.Windows.Forms.TextBox()
		Me._txtNumInneschi_2 = New System.Windows.Forms.TextBox()
		Me._labErroriInnesco_2 = New System.Windows.Forms.Label()
		Me._labOreLavoro_2 = New System.Windows.Forms.Label()
		Me._labInneschi_2 = New System.Windows.Forms.Label()
		Me._tabStripTestThermal_TabPage2 = New System.Windows.Forms.TabPage()
		Me._frmVersione_3 = New System.Windows.Forms.GroupBox()
		Me._txtFwCCM_3 = New System.Windows.Forms.TextBox()
		Me._txtFwDMC_3 = New System.Windows.Forms.TextBox()
		Me._txtFwDPC_3 = New System.Windows.Forms.TextBox()
		Me._txtHw_3 = New System.Windows.Forms.TextBox()
		Me._labFirmwareCCM_3 = New System.Windows.Forms.Label()
		Me._labFirmwareDMC_3 = New System.Windows.Forms.Label()
		Me._labFirmwareDPC_3 = New System.Windows.Forms.Label()
		Me._labHardware_3 = New System.Windows.Forms.Label()
		Me._frmStatus_3 = New System.Windows.Forms.GroupBox()
		Me._txtProcessID_3 = New System.Windows.Forms.TextBox()
		Me._txtSetPointTensione_3 = New System.Windows.Forms.TextBox()
		Me._txtErroreSistema_3 = New System.Windows.Forms.TextBox()
		Me._txtStatoSistema_3 = New System.Windows.Forms.TextBox()
		Me._txtSetPointCorrente_3 = New System.Windows.Forms.TextBox()
		Me._labPID_3 = New System.Windows.Forms.Label()
		Me._Label5_3 = New System.Windows.Forms.Label()
		Me._labTS_3 = New System.Windows.Forms.Label()
		Me._Label9_3 = New System.Windows.Forms.Label()
		Me._labER_3 = New System.Windows.Forms.Label()
		Me._labST_3 = New System.Windows.Forms.Label()
		Me._labCS_3 = New System.Windows.Forms.Label()
		Me._frmPressioniInput_3 = New System.Windows.Forms.GroupBox()
		Me._txtShieldGAS_3 = New System.Windows.Forms.TextBox()
		Me._txtCutGAS_3 = New System.Windows.Forms.TextBox()
		Me._txtPilotGAS_3 = New System.Windows.Forms.TextBox()
		Me._txtPressPreflusso_3 = New System.Windows.Forms.TextBox()
		Me._txtPressTaglio_3 = New System.Windows.Forms.TextBox()
		Me._txtPressProtezione_3 = New System.Windows.Forms.TextBox()
		Me._labPP_3 = New System.Windows.Forms.Label()
		Me._Label2_3 = New System.Windows.Forms.Label()
		Me._labPC_3 = New System.Windows.Forms.Label()
		Me._Label1_3 = New System.Windows.Forms.Label()
		Me._labSP_3 = New System.Windows.Forms.Label()
		Me._Label4_3 = New System.Windows.Forms.Label()
		Me._frmStatistiche_3 = New System.Windows.Forms.GroupBox()
		Me._txtNumErroriInnesco_3 = New System.Windows.Forms.TextBox()
		Me._txtOreLavoro_3 = New System.Windows.Forms.TextBox()
		Me._txtNumInneschi_3 = New System.Windows.Forms.TextBox()
		Me._labErroriInnesco_3 = New System.Windows.Forms.Label()
		Me._labOreLavoro_3 = New System.Windows.Forms.Label()
		Me._labInneschi_3 = New System.Windows.Forms.Label()
		Me._tabStripTestThermal_TabPage3 = New System.Windows.Forms.TabPage()
		Me._frmStatistiche_4 = New System.Windows.Forms.GroupBox()
		Me._txtNumErroriInnesco_4 = New System.Windows.Forms.TextBox()
		Me._txtOreLavoro_4 = New System.Windows.Forms.TextBox()
		Me._txtNumInneschi_4 = New System.Windows.Forms.TextBox()
		Me._labErroriInnesco_4 = New System.Windows.Forms.Label()
		Me._labOreLavoro_4 = New System.Windows.Forms.Label()
		Me._labInneschi_4 = New System.Windows.Forms.Label()
		Me._frmPressioniInput_4 = New System.Windows.Forms.GroupBox()
		Me._txtShieldGAS_4 = New System.Windows.Forms.TextBox()
		Me._txtCutGAS_4 = New System.Windows.Forms.TextBox()
		Me._txtPilotGAS_4 = New System.Windows.Forms.TextBox()
		Me._txtPressPreflusso_4 = New System.Windows.Forms.TextBox()
		Me._txtPressTaglio_4 = New System.Windows.Forms.TextBox()
		Me._txtPressProtezione_4 = New System.Windows.Forms.TextBox()
		Me._labPP_4 = New System.Windows.Forms.Label()
		Me._Label2_4 = New System.Windows.Forms.Label()
		Me._labPC_4 = New System.Windows.Forms.Label()
		Me._Label1_4 = New System.Windows.Forms.Label()
		Me._labSP_4 = New System.Windows.Forms.Label()
		Me._Label4_4 = New System.Windows.Forms.Label()
		Me._frmStatus_4 = New System.Windows.Forms.GroupBox()
		Me._txtProcessID_4 = New System.Windows.Forms.TextBox()
		Me._txtSetPointTensione_4 = New System.Windows.Forms.TextBox()
		Me._txtErroreSistema_4 = New System.Windows.Forms.TextBox()
		Me._txtStatoSistema_4 = New System.Windows.Forms.TextBox()
		Me._txtSetPointCorrente_4 = New System.Windows.Forms.TextBox()
		Me._labPID_4 = New System.Windows.Forms.Label()
		Me._Label5_4 = New System.Windows.Forms.Label()
		Me._labTS_4 = New System.Windows.Forms.Label()
		Me._Label9_4 = New System.Windows.Forms.Label()
		Me._labER_4 = New System.Windows.Forms.Label()
		Me._labST_4 = New System.Windows.Forms.Label()
		Me._labCS_4 = New System.Windows.Forms.Label()
		Me._frmVersione_4 = New System.Windows.Forms.GroupBox()
		Me._txtHw_4 = New System.Windows.Forms.TextBox()
		Me._txtFwDPC_4 = New System.Windows.Forms.TextBox()
		Me._txtFwDMC_4 = New System.Windows.Forms.TextBox()
		Me._txtFwCCM_4 = New System.Windows.Forms.TextBox()
		Me._labHardware_4 = New System.Windows.Forms.Label()
		Me._labFirmwareDPC_4 = New System.Windows.Forms.Label()
		Me._labFirmwareDMC_4 = New System.Windows.Forms.Label()
		Me._labFirmwareCCM_4 = New System.Windows.Forms.Label()
		Me.butChiudi = New System.Windows.Forms.Button()
		Me.Picture1 = New System.Windows.Forms.PictureBox()
		Me.statusBar = New System.Windows.Forms.StatusStrip()
		Me.statusBar_Panel1 = New System.Windows.Forms.ToolStripStatusLabel()
		Me.statusBar_Panel2 = New System.Windows.Forms.ToolStripStatusLabel()
		Me.statusBar_Panel3 = New System.Windows.Forms.ToolStripStatusLabel()
		Me.statusBar_Panel4 = New System.Windows.Forms.ToolStripStatusLabel()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.labTitolo = New System.Windows.Forms.Label()
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.frmPressioniInput = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(components)
		Me.frmStatistiche = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(components)
		Me.frmStatus = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(components)
		Me.frmVersione = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(components)
		Me.labCS = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labER = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labErroriInnesco = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labFirmwareCCM = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labFirmwareDMC = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labFirmwareDPC = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labHardware = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labInneschi = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labOreLavoro = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labPC = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labPID = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labPP = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labSP = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labST = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labTS = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.txtCutGAS = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtErroreSistema = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtFwCCM = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtFwDMC = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtFwDPC = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtHw = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtNumErroriInnesco = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtNumInneschi = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtOreLavoro = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtPilotGAS = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtPressPreflusso = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtPressProtezione = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtPressTaglio = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtProcessID = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtSetPointCorrente = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtSetPointTensione = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtShieldGAS = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtStatoSistema = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.tabStripTestThermal.SuspendLayout()
		Me._tabStripTestThermal_TabPage0.SuspendLayout()
		Me._frmVersione_1.SuspendLayout()
		Me._frmStatus_1.SuspendLayout()
		Me._frmPressioniInput_1.SuspendLayout()
		Me._frmStatistiche_1.SuspendLayout()
		Me._tabStripTestThermal_TabPage1.SuspendLayout()
		Me._frmVersione_2.SuspendLayout()
		Me._frmStatus_2.SuspendLayout()
		Me._frmPressioniInput_2.SuspendLayout()
		Me._frmStatistiche_2.SuspendLayout()
		Me._tabStripTestThermal_TabPage2.SuspendLayout()
		Me._frmVersione_3.SuspendLayout()
		Me._frmStatus_3.SuspendLayout()
		Me._frmPressioniInput_3.SuspendLayout()
		Me._frmStatistiche_3.SuspendLayout()
		Me._tabStripTestThermal_TabPage3.SuspendLayout()
		Me._frmStatistiche_4.SuspendLayout()
		Me._frmPressioniInput_4.SuspendLayout()
		Me._frmStatus_4.SuspendLayout()
		Me._frmVersione_4.SuspendLayout()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.statusBar.SuspendLayout()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.frmPressioniInput, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.frmStatistiche, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.frmStatus, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.frmVersione, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labCS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labER, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labErroriInnesco, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labFirmwareCCM, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labFirmwareDMC, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labFirmwareDPC, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labHardware, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labInneschi, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labOreLavoro, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labPC, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labPID, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labPP, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labSP, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labST, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labTS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCutGAS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtErroreSistema, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFwCCM, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFwDMC, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFwDPC, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtHw, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtNumErroriInnesco, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtNumInneschi, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtOreLavoro, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPilotGAS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPressPreflusso, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPressProtezione, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPressTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtProcessID, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSetPointCorrente, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSetPointTensione, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtShieldGAS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtStatoSistema, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'butConsumabili
		'
		Me.butConsumabili.BackColor = System.Drawing.SystemColors.Control
		Me.butConsumabili.Cursor = System.Windows.Forms.Cursors.Default
		Me.butConsumabili.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butConsumabili.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butConsumabili.Location = New System.Drawing.Point(5, 528)
		Me.butConsumabili.Name = "butConsumabili"
		Me.butConsumabili.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butConsumabili.Size = New System.Drawing.Size(158, 41)
		Me.butConsumabili.TabIndex = 0
		Me.butConsumabili.Text = "&Ricambi Torcia"
		Me.butConsumabili.UseVisualStyleBackColor = False
		'
		'butClear
		'
		Me.butClear.BackColor = System.Drawing.SystemColors.Control
		Me.butClear.Cursor = System.Windows.Forms.Cursors.Default
		Me.butClear.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butClear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butClear.Location = New System.Drawing.Point(321, 528)
		Me.butClear.Name = "butClear"
		Me.butClear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butClear.Size = New System.Drawing.Size(158, 41)
		Me.butClear.TabIndex = 2
		Me.butClear.Text = "A&zzera Statistiche"
		Me.butClear.UseVisualStyleBackColor = False
		'
		'butFaultInfo
		'
		Me.butFaultInfo.BackColor = System.Drawing.SystemColors.Control
		Me.butFaultInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.butFaultInfo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butFaultInfo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butFaultInfo.Location = New System.Drawing.Point(163, 528)
		Me.butFaultInfo.Name = "butFaultInfo"
		Me.butFaultInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butFaultInfo.Size = New System.Drawing.Size(158, 41)
		Me.butFaultInfo.TabIndex = 1
		Me.butFaultInfo.Text = "&Info Errori"
		Me.butFaultInfo.UseVisualStyleBackColor = False
		'
		'tabStripTestThermal
		'
		Me.tabStripTestThermal.Controls.Add(Me._tabStripTestThermal_TabPage0)
		Me.tabStripTestThermal.Controls.Add(Me._tabStripTestThermal_TabPage1)
		Me.tabStripTestThermal.Controls.Add(Me._tabStripTestThermal_TabPage2)
		Me.tabStripTestThermal.Controls.Add(Me._tabStripTestThermal_TabPage3)
		Me.tabStripTestThermal.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tabStripTestThermal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.tabStripTestThermal.ItemSize = New System.Drawing.Size(194, 30)
		Me.tabStripTestThermal.Location = New System.Drawing.Point(7, 48)
		Me.tabStripTestThermal.Name = "tabStripTestThermal"
		Me.tabStripTestThermal.SelectedIndex = 3
		Me.tabStripTestThermal.Size = New System.Drawing.Size(786, 474)
		Me.tabStripTestThermal.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
		Me.tabStripTestThermal.TabIndex = 11
		'
		'_tabStripTestThermal_TabPage0
		'
		Me._tabStripTestThermal_TabPage0.BackColor = System.Drawing.SystemColors.Control
		Me._tabStripTestThermal_TabPage0.Controls.Add(Me._frmVersione_1)
		Me._tabStripTestThermal_TabPage0.Controls.Add(Me._frmStatus_1)
		Me._tabStripTestThermal_TabPage0.Controls.Add(Me._frmPressioniInput_1)
		Me._tabStripTestThermal_TabPage0.Controls.Add(Me._frmStatistiche_1)
		Me._tabStripTestThermal_TabPage0.Location = New System.Drawing.Point(4, 34)
		Me._tabStripTestThermal_TabPage0.Name = "_tabStripTestThermal_TabPage0"
		Me._tabStripTestThermal_TabPage0.Size = New System.Drawing.Size(778, 436)
		Me._tabStripTestThermal_TabPage0.TabIndex = 0
		Me._tabStripTestThermal_TabPage0.Text = "PLASMA & 1"
		'
		'_frmVersione_1
		'
		Me._frmVersione_1.BackColor = System.Drawing.SystemColors.Control
		Me._frmVersione_1.Controls.Add(Me._txtFwCCM_1)
		Me._frmVersione_1.Controls.Add(Me._txtFwDMC_1)
		Me._frmVersione_1.Controls.Add(Me._txtFwDPC_1)
		Me._frmVersione_1.Controls.Add(Me._txtHw_1)
		Me._frmVersione_1.Controls.Add(Me._labFirmwareCCM_1)
		Me._frmVersione_1.Controls.Add(Me._labFirmwareDMC_1)
		Me._frmVersione_1.Controls.Add(Me._labFirmwareDPC_1)
		Me._frmVersione_1.Controls.Add(Me._labHardware_1)
		Me._frmVersione_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmVersione_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmVersione.SetIndex(Me._frmVersione_1, CType(1, Short))
		Me._frmVersione_1.Location = New System.Drawing.Point(497, 300)
		Me._frmVersione_1.Name = "_frmVersione_1"
		Me._frmVersione_1.Padding = New System.Windows.Forms.Padding(0)
		Me._frmVersione_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmVersione_1.Size = New System.Drawing.Size(280, 122)
		Me._frmVersione_1.TabIndex = 145
		Me._frmVersione_1.TabStop = False
		Me._frmVersione_1.Text = "Plasma System Revision"
		'
		'_txtFwCCM_1
		'
		Me._txtFwCCM_1.AcceptsReturn = True
		Me._txtFwCCM_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtFwCCM_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFwCCM_1.Enabled = False
		Me._txtFwCCM_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFwCCM_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFwCCM.SetIndex(Me._txtFwCCM_1, CType(1, Short))
		Me._txtFwCCM_1.Location = New System.Drawing.Point(210, 18)
		Me._txtFwCCM_1.MaxLength = 0
		Me._txtFwCCM_1.Name = "_txtFwCCM_1"
		Me._txtFwCCM_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFwCCM_1.Size = New System.Drawing.Size(64, 22)
		Me._txtFwCCM_1.TabIndex = 153
		Me._txtFwCCM_1.Text = "0.0.0"
		Me._txtFwCCM_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtFwDMC_1
		'
		Me._txtFwDMC_1.AcceptsReturn = True
		Me._txtFwDMC_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtFwDMC_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFwDMC_1.Enabled = False
		Me._txtFwDMC_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFwDMC_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFwDMC.SetIndex(Me._txtFwDMC_1, CType(1, Short))
		Me._txtFwDMC_1.Location = New System.Drawing.Point(210, 40)
		Me._txtFwDMC_1.MaxLength = 0
		Me._txtFwDMC_1.Name = "_txtFwDMC_1"
		Me._txtFwDMC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFwDMC_1.Size = New System.Drawing.Size(64, 22)
		Me._txtFwDMC_1.TabIndex = 152
		Me._txtFwDMC_1.Text = "0.0.0"
		Me._txtFwDMC_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtFwDPC_1
		'
		Me._txtFwDPC_1.AcceptsReturn = True
		Me._txtFwDPC_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtFwDPC_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFwDPC_1.Enabled = False
		Me._txtFwDPC_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFwDPC_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFwDPC.SetIndex(Me._txtFwDPC_1, CType(1, Short))
		Me._txtFwDPC_1.Location = New System.Drawing.Point(210, 62)
		Me._txtFwDPC_1.MaxLength = 0
		Me._txtFwDPC_1.Name = "_txtFwDPC_1"
		Me._txtFwDPC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFwDPC_1.Size = New System.Drawing.Size(64, 22)
		Me._txtFwDPC_1.TabIndex = 151
		Me._txtFwDPC_1.Text = "0.0.0"
		Me._txtFwDPC_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtHw_1
		'
		Me._txtHw_1.AcceptsReturn = True
		Me._txtHw_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtHw_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHw_1.Enabled = False
		Me._txtHw_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtHw_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHw.SetIndex(Me._txtHw_1, CType(1, Short))
		Me._txtHw_1.Location = New System.Drawing.Point(210, 84)
		Me._txtHw_1.MaxLength = 0
		Me._txtHw_1.Name = "_txtHw_1"
		Me._txtHw_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHw_1.Size = New System.Drawing.Size(64, 22)
		Me._txtHw_1.TabIndex = 150
		Me._txtHw_1.Text = "0.0.0"
		Me._txtHw_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_labFirmwareCCM_1
		'
		Me._labFirmwareCCM_1.BackColor = System.Drawing.SystemColors.Control
		Me._labFirmwareCCM_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labFirmwareCCM_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labFirmwareCCM_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labFirmwareCCM.SetIndex(Me._labFirmwareCCM_1, CType(1, Short))
		Me._labFirmwareCCM_1.Location = New System.Drawing.Point(3, 16)
		Me._labFirmwareCCM_1.Name = "_labFirmwareCCM_1"
		Me._labFirmwareCCM_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labFirmwareCCM_1.Size = New System.Drawing.Size(204, 24)
		Me._labFirmwareCCM_1.TabIndex = 149
		Me._labFirmwareCCM_1.Text = "CCM Firmware Version:"
		Me._labFirmwareCCM_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labFirmwareDMC_1
		'
		Me._labFirmwareDMC_1.BackColor = System.Drawing.SystemColors.Control
		Me._labFirmwareDMC_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labFirmwareDMC_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labFirmwareDMC_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labFirmwareDMC.SetIndex(Me._labFirmwareDMC_1, CType(1, Short))
		Me._labFirmwareDMC_1.Location = New System.Drawing.Point(3, 38)
		Me._labFirmwareDMC_1.Name = "_labFirmwareDMC_1"
		Me._labFirmwareDMC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labFirmwareDMC_1.Size = New System.Drawing.Size(204, 24)
		Me._labFirmwareDMC_1.TabIndex = 148
		Me._labFirmwareDMC_1.Text = "DMC Firmware Version:"
		Me._labFirmwareDMC_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labFirmwareDPC_1
		'
		Me._labFirmwareDPC_1.BackColor = System.Drawing.SystemColors.Control
		Me._labFirmwareDPC_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labFirmwareDPC_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labFirmwareDPC_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labFirmwareDPC.SetIndex(Me._labFirmwareDPC_1, CType(1, Short))
		Me._labFirmwareDPC_1.Location = New System.Drawing.Point(3, 60)
		Me._labFirmwareDPC_1.Name = "_labFirmwareDPC_1"
		Me._labFirmwareDPC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labFirmwareDPC_1.Size = New System.Drawing.Size(204, 24)
		Me._labFirmwareDPC_1.TabIndex = 147
		Me._labFirmwareDPC_1.Text = "DPC Firmware Version:"
		Me._labFirmwareDPC_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labHardware_1
		'
		Me._labHardware_1.BackColor = System.Drawing.SystemColors.Control
		Me._labHardware_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labHardware_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labHardware_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labHardware.SetIndex(Me._labHardware_1, CType(1, Short))
		Me._labHardware_1.Location = New System.Drawing.Point(3, 82)
		Me._labHardware_1.Name = "_labHardware_1"
		Me._labHardware_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labHardware_1.Size = New System.Drawing.Size(204, 24)
		Me._labHardware_1.TabIndex = 146
		Me._labHardware_1.Text = "Hardware Version:"
		Me._labHardware_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_frmStatus_1
		'
		Me._frmStatus_1.BackColor = System.Drawing.SystemColors.Control
		Me._frmStatus_1.Controls.Add(Me._txtSetPointCorrente_1)
		Me._frmStatus_1.Controls.Add(Me._txtStatoSistema_1)
		Me._frmStatus_1.Controls.Add(Me._txtErroreSistema_1)
		Me._frmStatus_1.Controls.Add(Me._txtSetPointTensione_1)
		Me._frmStatus_1.Controls.Add(Me._txtProcessID_1)
		Me._frmStatus_1.Controls.Add(Me._labCS_1)
		Me._frmStatus_1.Controls.Add(Me._labST_1)
		Me._frmStatus_1.Controls.Add(Me._labER_1)
		Me._frmStatus_1.Controls.Add(Me._Label9_1)
		Me._frmStatus_1.Controls.Add(Me._labTS_1)
		Me._frmStatus_1.Controls.Add(Me._Label5_1)
		Me._frmStatus_1.Controls.Add(Me._labPID_1)
		Me._frmStatus_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmStatus_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._frmStatus_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.frmStatus.SetIndex(Me._frmStatus_1, CType(1, Short))
		Me._frmStatus_1.Location = New System.Drawing.Point(8, 3)
		Me._frmStatus_1.Name = "_frmStatus_1"
		Me._frmStatus_1.Padding = New System.Windows.Forms.Padding(0)
		Me._frmStatus_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmStatus_1.Size = New System.Drawing.Size(770, 169)
		Me._frmStatus_1.TabIndex = 32
		Me._frmStatus_1.TabStop = False
		Me._frmStatus_1.Text = "Stato del Sistema"
		'
		'_txtSetPointCorrente_1
		'
		Me._txtSetPointCorrente_1.AcceptsReturn = True
		Me._txtSetPointCorrente_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtSetPointCorrente_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSetPointCorrente_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSetPointCorrente_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetPointCorrente.SetIndex(Me._txtSetPointCorrente_1, CType(1, Short))
		Me._txtSetPointCorrente_1.Location = New System.Drawing.Point(382, 80)
		Me._txtSetPointCorrente_1.MaxLength = 0
		Me._txtSetPointCorrente_1.Name = "_txtSetPointCorrente_1"
		Me._txtSetPointCorrente_1.ReadOnly = True
		Me._txtSetPointCorrente_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSetPointCorrente_1.Size = New System.Drawing.Size(81, 27)
		Me._txtSetPointCorrente_1.TabIndex = 37
		Me._txtSetPointCorrente_1.TabStop = False
		Me._txtSetPointCorrente_1.Text = "0"
		Me._txtSetPointCorrente_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtStatoSistema_1
		'
		Me._txtStatoSistema_1.AcceptsReturn = True
		Me._txtStatoSistema_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtStatoSistema_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtStatoSistema_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtStatoSistema_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtStatoSistema.SetIndex(Me._txtStatoSistema_1, CType(1, Short))
		Me._txtStatoSistema_1.Location = New System.Drawing.Point(382, 111)
		Me._txtStatoSistema_1.MaxLength = 0
		Me._txtStatoSistema_1.Name = "_txtStatoSistema_1"
		Me._txtStatoSistema_1.ReadOnly = True
		Me._txtStatoSistema_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtStatoSistema_1.Size = New System.Drawing.Size(369, 27)
		Me._txtStatoSistema_1.TabIndex = 36
		Me._txtStatoSistema_1.TabStop = False
		'
		'_txtErroreSistema_1
		'
		Me._txtErroreSistema_1.AcceptsReturn = True
		Me._txtErroreSistema_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtErroreSistema_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtErroreSistema_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtErroreSistema_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtErroreSistema.SetIndex(Me._txtErroreSistema_1, CType(1, Short))
		Me._txtErroreSistema_1.Location = New System.Drawing.Point(382, 142)
		Me._txtErroreSistema_1.MaxLength = 0
		Me._txtErroreSistema_1.Name = "_txtErroreSistema_1"
		Me._txtErroreSistema_1.ReadOnly = True
		Me._txtErroreSistema_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtErroreSistema_1.Size = New System.Drawing.Size(369, 27)
		Me._txtErroreSistema_1.TabIndex = 35
		Me._txtErroreSistema_1.TabStop = False
		'
		'_txtSetPointTensione_1
		'
		Me._txtSetPointTensione_1.AcceptsReturn = True
		Me._txtSetPointTensione_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtSetPointTensione_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSetPointTensione_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSetPointTensione_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetPointTensione.SetIndex(Me._txtSetPointTensione_1, CType(1, Short))
		Me._txtSetPointTensione_1.Location = New System.Drawing.Point(383, 49)
		Me._txtSetPointTensione_1.MaxLength = 0
		Me._txtSetPointTensione_1.Name = "_txtSetPointTensione_1"
		Me._txtSetPointTensione_1.ReadOnly = True
		Me._txtSetPointTensione_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSetPointTensione_1.Size = New System.Drawing.Size(81, 27)
		Me._txtSetPointTensione_1.TabIndex = 34
		Me._txtSetPointTensione_1.TabStop = False
		Me._txtSetPointTensione_1.Text = "0"
		Me._txtSetPointTensione_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtProcessID_1
		'
		Me._txtProcessID_1.AcceptsReturn = True
		Me._txtProcessID_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtProcessID_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtProcessID_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtProcessID_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProcessID.SetIndex(Me._txtProcessID_1, CType(1, Short))
		Me._txtProcessID_1.Location = New System.Drawing.Point(383, 17)
		Me._txtProcessID_1.MaxLength = 0
		Me._txtProcessID_1.Name = "_txtProcessID_1"
		Me._txtProcessID_1.ReadOnly = True
		Me._txtProcessID_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtProcessID_1.Size = New System.Drawing.Size(81, 27)
		Me._txtProcessID_1.TabIndex = 33
		Me._txtProcessID_1.TabStop = False
		Me._txtProcessID_1.Text = "0"
		Me._txtProcessID_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_labCS_1
		'
		Me._labCS_1.BackColor = System.Drawing.SystemColors.Control
		Me._labCS_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCS_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCS_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCS.SetIndex(Me._labCS_1, CType(1, Short))
		Me._labCS_1.Location = New System.Drawing.Point(15, 83)
		Me._labCS_1.Name = "_labCS_1"
		Me._labCS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCS_1.Size = New System.Drawing.Size(360, 24)
		Me._labCS_1.TabIndex = 44
		Me._labCS_1.Text = "Setpoint di Corrente"
		Me._labCS_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labST_1
		'
		Me._labST_1.BackColor = System.Drawing.SystemColors.Control
		Me._labST_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labST_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labST_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labST.SetIndex(Me._labST_1, CType(1, Short))
		Me._labST_1.Location = New System.Drawing.Point(15, 114)
		Me._labST_1.Name = "_labST_1"
		Me._labST_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labST_1.Size = New System.Drawing.Size(360, 24)
		Me._labST_1.TabIndex = 43
		Me._labST_1.Text = "Stato del Sistema"
		Me._labST_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labER_1
		'
		Me._labER_1.BackColor = System.Drawing.SystemColors.Control
		Me._labER_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labER_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labER_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labER.SetIndex(Me._labER_1, CType(1, Short))
		Me._labER_1.Location = New System.Drawing.Point(15, 145)
		Me._labER_1.Name = "_labER_1"
		Me._labER_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labER_1.Size = New System.Drawing.Size(360, 24)
		Me._labER_1.TabIndex = 42
		Me._labER_1.Text = "Errore del Sistema"
		Me._labER_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_Label9_1
		'
		Me._Label9_1.AutoSize = True
		Me._Label9_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_1, CType(1, Short))
		Me._Label9_1.Location = New System.Drawing.Point(467, 93)
		Me._Label9_1.Name = "_Label9_1"
		Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_1.Size = New System.Drawing.Size(42, 14)
		Me._Label9_1.TabIndex = 41
		Me._Label9_1.Text = "amps"
		Me._Label9_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_labTS_1
		'
		Me._labTS_1.BackColor = System.Drawing.SystemColors.Control
		Me._labTS_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTS_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTS_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTS.SetIndex(Me._labTS_1, CType(1, Short))
		Me._labTS_1.Location = New System.Drawing.Point(16, 52)
		Me._labTS_1.Name = "_labTS_1"
		Me._labTS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTS_1.Size = New System.Drawing.Size(360, 24)
		Me._labTS_1.TabIndex = 40
		Me._labTS_1.Text = "Setpoint di Tensione"
		Me._labTS_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_Label5_1
		'
		Me._Label5_1.AutoSize = True
		Me._Label5_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label5_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_1, CType(1, Short))
		Me._Label5_1.Location = New System.Drawing.Point(467, 62)
		Me._Label5_1.Name = "_Label5_1"
		Me._Label5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_1.Size = New System.Drawing.Size(39, 14)
		Me._Label5_1.TabIndex = 39
		Me._Label5_1.Text = "volts"
		Me._Label5_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_labPID_1
		'
		Me._labPID_1.BackColor = System.Drawing.SystemColors.Control
		Me._labPID_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPID_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPID_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPID.SetIndex(Me._labPID_1, CType(1, Short))
		Me._labPID_1.Location = New System.Drawing.Point(16, 20)
		Me._labPID_1.Name = "_labPID_1"
		Me._labPID_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPID_1.Size = New System.Drawing.Size(360, 24)
		Me._labPID_1.TabIndex = 38
		Me._labPID_1.Text = "Processo"
		Me._labPID_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_frmPressioniInput_1
		'
		Me._frmPressioniInput_1.BackColor = System.Drawing.SystemColors.Control
		Me._frmPressioniInput_1.Controls.Add(Me._txtPressProtezione_1)
		Me._frmPressioniInput_1.Controls.Add(Me._txtPressTaglio_1)
		Me._frmPressioniInput_1.Controls.Add(Me._txtPressPreflusso_1)
		Me._frmPressioniInput_1.Controls.Add(Me._txtPilotGAS_1)
		Me._frmPressioniInput_1.Controls.Add(Me._txtCutGAS_1)
		Me._frmPressioniInput_1.Controls.Add(Me._txtShieldGAS_1)
		Me._frmPressioniInput_1.Controls.Add(Me._Label4_1)
		Me._frmPressioniInput_1.Controls.Add(Me._labSP_1)
		Me._frmPressioniInput_1.Controls.Add(Me._Label1_1)
		Me._frmPressioniInput_1.Controls.Add(Me._labPC_1)
		Me._frmPressioniInput_1.Controls.Add(Me._Label2_1)
		Me._frmPressioniInput_1.Controls.Add(Me._labPP_1)
		Me._frmPressioniInput_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmPressioniInput_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmPressioniInput.SetIndex(Me._frmPressioniInput_1, CType(1, Short))
		Me._frmPressioniInput_1.Location = New System.Drawing.Point(8, 178)
		Me._frmPressioniInput_1.Name = "_frmPressioniInput_1"
		Me._frmPressioniInput_1.Padding = New System.Windows.Forms.Padding(0)
		Me._frmPressioniInput_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmPressioniInput_1.Size = New System.Drawing.Size(769, 116)
		Me._frmPressioniInput_1.TabIndex = 19
		Me._frmPressioniInput_1.TabStop = False
		Me._frmPressioniInput_1.Text = "Pressioni in Ingresso"
		'
		'_txtPressProtezione_1
		'
		Me._txtPressProtezione_1.AcceptsReturn = True
		Me._txtPressProtezione_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressProtezione_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressProtezione_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressProtezione_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressProtezione.SetIndex(Me._txtPressProtezione_1, CType(1, Short))
		Me._txtPressProtezione_1.Location = New System.Drawing.Point(497, 85)
		Me._txtPressProtezione_1.MaxLength = 0
		Me._txtPressProtezione_1.Name = "_txtPressProtezione_1"
		Me._txtPressProtezione_1.ReadOnly = True
		Me._txtPressProtezione_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressProtezione_1.Size = New System.Drawing.Size(81, 27)
		Me._txtPressProtezione_1.TabIndex = 25
		Me._txtPressProtezione_1.TabStop = False
		Me._txtPressProtezione_1.Text = "0"
		Me._txtPressProtezione_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtPressTaglio_1
		'
		Me._txtPressTaglio_1.AcceptsReturn = True
		Me._txtPressTaglio_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressTaglio_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressTaglio_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressTaglio_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressTaglio.SetIndex(Me._txtPressTaglio_1, CType(1, Short))
		Me._txtPressTaglio_1.Location = New System.Drawing.Point(497, 54)
		Me._txtPressTaglio_1.MaxLength = 0
		Me._txtPressTaglio_1.Name = "_txtPressTaglio_1"
		Me._txtPressTaglio_1.ReadOnly = True
		Me._txtPressTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressTaglio_1.Size = New System.Drawing.Size(81, 27)
		Me._txtPressTaglio_1.TabIndex = 24
		Me._txtPressTaglio_1.TabStop = False
		Me._txtPressTaglio_1.Text = "0"
		Me._txtPressTaglio_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtPressPreflusso_1
		'
		Me._txtPressPreflusso_1.AcceptsReturn = True
		Me._txtPressPreflusso_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressPreflusso_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressPreflusso_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressPreflusso_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressPreflusso.SetIndex(Me._txtPressPreflusso_1, CType(1, Short))
		Me._txtPressPreflusso_1.Location = New System.Drawing.Point(497, 22)
		Me._txtPressPreflusso_1.MaxLength = 0
		Me._txtPressPreflusso_1.Name = "_txtPressPreflusso_1"
		Me._txtPressPreflusso_1.ReadOnly = True
		Me._txtPressPreflusso_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressPreflusso_1.Size = New System.Drawing.Size(81, 27)
		Me._txtPressPreflusso_1.TabIndex = 23
		Me._txtPressPreflusso_1.TabStop = False
		Me._txtPressPreflusso_1.Text = "0"
		Me._txtPressPreflusso_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtPilotGAS_1
		'
		Me._txtPilotGAS_1.AcceptsReturn = True
		Me._txtPilotGAS_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPilotGAS_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPilotGAS_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPilotGAS_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPilotGAS.SetIndex(Me._txtPilotGAS_1, CType(1, Short))
		Me._txtPilotGAS_1.Location = New System.Drawing.Point(383, 22)
		Me._txtPilotGAS_1.MaxLength = 0
		Me._txtPilotGAS_1.Name = "_txtPilotGAS_1"
		Me._txtPilotGAS_1.ReadOnly = True
		Me._txtPilotGAS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPilotGAS_1.Size = New System.Drawing.Size(107, 27)
		Me._txtPilotGAS_1.TabIndex = 22
		Me._txtPilotGAS_1.TabStop = False
		Me._txtPilotGAS_1.Text = "N2"
		Me._txtPilotGAS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_txtCutGAS_1
		'
		Me._txtCutGAS_1.AcceptsReturn = True
		Me._txtCutGAS_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtCutGAS_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCutGAS_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCutGAS_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCutGAS.SetIndex(Me._txtCutGAS_1, CType(1, Short))
		Me._txtCutGAS_1.Location = New System.Drawing.Point(383, 54)
		Me._txtCutGAS_1.MaxLength = 0
		Me._txtCutGAS_1.Name = "_txtCutGAS_1"
		Me._txtCutGAS_1.ReadOnly = True
		Me._txtCutGAS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCutGAS_1.Size = New System.Drawing.Size(107, 27)
		Me._txtCutGAS_1.TabIndex = 21
		Me._txtCutGAS_1.TabStop = False
		Me._txtCutGAS_1.Text = "N2"
		Me._txtCutGAS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_txtShieldGAS_1
		'
		Me._txtShieldGAS_1.AcceptsReturn = True
		Me._txtShieldGAS_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtShieldGAS_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtShieldGAS_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtShieldGAS_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtShieldGAS.SetIndex(Me._txtShieldGAS_1, CType(1, Short))
		Me._txtShieldGAS_1.Location = New System.Drawing.Point(383, 85)
		Me._txtShieldGAS_1.MaxLength = 0
		Me._txtShieldGAS_1.Name = "_txtShieldGAS_1"
		Me._txtShieldGAS_1.ReadOnly = True
		Me._txtShieldGAS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtShieldGAS_1.Size = New System.Drawing.Size(107, 27)
		Me._txtShieldGAS_1.TabIndex = 20
		Me._txtShieldGAS_1.TabStop = False
		Me._txtShieldGAS_1.Text = "H2O"
		Me._txtShieldGAS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_Label4_1
		'
		Me._Label4_1.AutoSize = True
		Me._Label4_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.SetIndex(Me._Label4_1, CType(1, Short))
		Me._Label4_1.Location = New System.Drawing.Point(582, 98)
		Me._Label4_1.Name = "_Label4_1"
		Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_1.Size = New System.Drawing.Size(29, 14)
		Me._Label4_1.TabIndex = 31
		Me._Label4_1.Text = "bar"
		Me._Label4_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_labSP_1
		'
		Me._labSP_1.BackColor = System.Drawing.SystemColors.Control
		Me._labSP_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSP_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSP_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSP.SetIndex(Me._labSP_1, CType(1, Short))
		Me._labSP_1.Location = New System.Drawing.Point(15, 88)
		Me._labSP_1.Name = "_labSP_1"
		Me._labSP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSP_1.Size = New System.Drawing.Size(360, 24)
		Me._labSP_1.TabIndex = 30
		Me._labSP_1.Text = "GAS di Protezione"
		Me._labSP_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_Label1_1
		'
		Me._Label1_1.AutoSize = True
		Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
		Me._Label1_1.Location = New System.Drawing.Point(582, 67)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.Size = New System.Drawing.Size(29, 14)
		Me._Label1_1.TabIndex = 29
		Me._Label1_1.Text = "bar"
		Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_labPC_1
		'
		Me._labPC_1.BackColor = System.Drawing.SystemColors.Control
		Me._labPC_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPC_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPC_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPC.SetIndex(Me._labPC_1, CType(1, Short))
		Me._labPC_1.Location = New System.Drawing.Point(15, 57)
		Me._labPC_1.Name = "_labPC_1"
		Me._labPC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPC_1.Size = New System.Drawing.Size(360, 24)
		Me._labPC_1.TabIndex = 28
		Me._labPC_1.Text = "GAS di Taglio"
		Me._labPC_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_Label2_1
		'
		Me._Label2_1.AutoSize = True
		Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
	End Sub
End Class
#End Region
