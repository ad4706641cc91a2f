Partial Class frmCylevanDiag
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.butConsumabili = New System.Windows.Forms.Button
		Me.butClear = New System.Windows.Forms.Button
		Me.butFaultInfo = New System.Windows.Forms.Button
		Me.tabStripTestCylevan = New System.Windows.Forms.TabControl
		Me._tabStripTestCylevan_TabPage0 = New System.Windows.Forms.TabPage
		Me._frmVersione_1 = New System.Windows.Forms.GroupBox
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me._txtLunghezzaCavoGAS_1 = New System.Windows.Forms.TextBox
		Me._txtCoolantFlow_1 = New System.Windows.Forms.TextBox
		Me._txtCoolantTemperature_1 = New System.Windows.Forms.TextBox
		Me._labLunghezzaCavoGAS_1 = New System.Windows.Forms.Label
		Me._labCoolantTemperature_1 = New System.Windows.Forms.Label
		Me._labCoolantFlow_1 = New System.Windows.Forms.Label
		Me._txtModelloGeneratore_1 = New System.Windows.Forms.TextBox
		Me._txtVersioneFirmware_1 = New System.Windows.Forms.TextBox
		Me._txtModelloTorcia_1 = New System.Windows.Forms.TextBox
		Me._txtModelloConsole_1 = New System.Windows.Forms.TextBox
		Me._txtMatricola_1 = New System.Windows.Forms.TextBox
		Me._labModelloGeneratore_1 = New System.Windows.Forms.Label
		Me._labVersioneFirmware_1 = New System.Windows.Forms.Label
		Me._labModelloTorcia_1 = New System.Windows.Forms.Label
		Me._labModelloConsole_1 = New System.Windows.Forms.Label
		Me._labMatricola_1 = New System.Windows.Forms.Label
		Me._frmStatus_1 = New System.Windows.Forms.GroupBox
		Me._txtSetPointCorrente_1 = New System.Windows.Forms.TextBox
		Me._txtErroreSistema_1 = New System.Windows.Forms.TextBox
		Me._txtSetPointTensione_1 = New System.Windows.Forms.TextBox
		Me._txtProcessID_1 = New System.Windows.Forms.TextBox
		Me._labCS_1 = New System.Windows.Forms.Label
		Me._labER_1 = New System.Windows.Forms.Label
		Me._Label9_1 = New System.Windows.Forms.Label
		Me._labTS_1 = New System.Windows.Forms.Label
		Me._Label5_1 = New System.Windows.Forms.Label
		Me._labPID_1 = New System.Windows.Forms.Label
		Me._frmPressioniInput_1 = New System.Windows.Forms.GroupBox
		Me._txtPressioneSecondaryPreflow_1 = New System.Windows.Forms.TextBox
		Me._txtPressioneSecondaryCutflow_1 = New System.Windows.Forms.TextBox
		Me._txtPressioneCutflow_1 = New System.Windows.Forms.TextBox
		Me._txtPressionePreflow_1 = New System.Windows.Forms.TextBox
		Me._txtGasPreflow_1 = New System.Windows.Forms.TextBox
		Me._txtGasCutflow_1 = New System.Windows.Forms.TextBox
		Me._txtGasSecondaryPreflow_1 = New System.Windows.Forms.TextBox
		Me._txtGasSecondaryCutflow_1 = New System.Windows.Forms.TextBox
		Me._Label4_1 = New System.Windows.Forms.Label
		Me._Label10_1 = New System.Windows.Forms.Label
		Me._labSecondaryPreflow_1 = New System.Windows.Forms.Label
		Me._labSecondaryCutflow_1 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._labPlasmaCutflow_1 = New System.Windows.Forms.Label
		Me._Label2_1 = New System.Windows.Forms.Label
		Me._labPlasmaPreflow_1 = New System.Windows.Forms.Label
		Me._tabStripTestCylevan_TabPage1 = New System.Windows.Forms.TabPage
		Me._frmVersione_2 = New System.Windows.Forms.GroupBox
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me._txtLunghezzaCavoGAS_2 = New System.Windows.Forms.TextBox
		Me._txtCoolantFlow_2 = New System.Windows.Forms.TextBox
		Me._txtCoolantTemperature_2 = New System.Windows.Forms.TextBox
		Me._labLunghezzaCavoGAS_2 = New System.Windows.Forms.Label
		Me._labCoolantTemperature_2 = New System.Windows.Forms.Label
		Me._labCoolantFlow_2 = New System.Windows.Forms.Label
		Me._txtModelloGeneratore_2 = New System.Windows.Forms.TextBox
		Me._txtVersioneFirmware_2 = New System.Windows.Forms.TextBox
		Me._txtModelloTorcia_2 = New System.Windows.Forms.TextBox
		Me._txtModelloConsole_2 = New System.Windows.Forms.TextBox
		Me._txtMatricola_2 = New System.Windows.Forms.TextBox
		Me._labModelloGeneratore_2 = New System.Windows.Forms.Label
		Me._labVersioneFirmware_2 = New System.Windows.Forms.Label
		Me._labModelloTorcia_2 = New System.Windows.Forms.Label
		Me._labModelloConsole_2 = New System.Windows.Forms.Label
		Me._labMatricola_2 = New System.Windows.Forms.Label
		Me._frmStatus_2 = New System.Windows.Forms.GroupBox
		Me._txtProcessID_2 = New System.Windows.Forms.TextBox
		Me._txtSetPointTensione_2 = New System.Windows.Forms.TextBox
		Me._txtErroreSistema_2 = New System.Windows.Forms.TextBox
		Me._txtSetPointCorrente_2 = New System.Windows.Forms.TextBox
		Me._labPID_2 = New System.Windows.Forms.Label
		Me._Label5_2 = New System.Windows.Forms.Label
		Me._labTS_2 = New System.Windows.Forms.Label
		Me._Label9_2 = New System.Windows.Forms.Label
		Me._labER_2 = New System.Windows.Forms.Label
		Me._labCS_2 = New System.Windows.Forms.Label
		Me._frmPressioniInput_2 = New System.Windows.Forms.GroupBox
		Me._txtGasSecondaryPreflow_2 = New System.Windows.Forms.TextBox
		Me._txtGasSecondaryCutflow_2 = New System.Windows.Forms.TextBox
		Me._txtGasCutflow_2 = New System.Windows.Forms.TextBox
		Me._txtGasPreflow_2 = New System.Windows.Forms.TextBox
		Me._txtPressionePreflow_2 = New System.Windows.Forms.TextBox
		Me._txtPressioneCutflow_2 = New System.Windows.Forms.TextBox
		Me._txtPressioneSecondaryPreflow_2 = New System.Windows.Forms.TextBox
		Me._txtPressioneSecondaryCutflow_2 = New System.Windows.Forms.TextBox
		Me._labPlasmaPreflow_2 = New System.Windows.Forms.Label
		Me._Label2_2 = New System.Windows.Forms.Label
		Me._labPlasmaCutflow_2 = New System.Windows.Forms.Label
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._labSecondaryPreflow_2 = New System.Windows.Forms.Label
		Me._labSecondaryCutflow_2 = New System.Windows.Forms.Label
		Me._Label4_2 = New System.Windows.Forms.Label
		Me._Label10_2 = New System.Windows.Forms.Label
		Me._frmVersione_3 = New System.Windows.Forms.GroupBox
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me._txtLunghezzaCavoGAS_3 = New System.Windows.Forms.TextBox
		Me._txtCoolantFlow_3 = New System.Windows.Forms.TextBox
		Me._txtCoolantTemperature_3 = New System.Windows.Forms.TextBox
		Me._labLunghezzaCavoGAS_3 = New System.Windows.Forms.Label
		Me._labCoolantTemperature_3 = New System.Windows.Forms.Label
		Me._labCoolantFlow_3 = New System.Windows.Forms.Label
		Me._txtModelloGeneratore_3 = New System.Windows.Forms.TextBox
		Me._txtVersioneFirmware_3 = New System.Windows.Forms.TextBox
		Me._txtModelloTorcia_3 = New System.Windows.Forms.TextBox
		Me._txtModelloConsole_3 = New System.Windows.Forms.TextBox
		Me._txtMatricola_3 = New System.Windows.Forms.TextBox
		Me._txtPressioneAriaInput_3 = New System.Windows.Forms.TextBox
		Me._labModelloGeneratore_3 = New System.Windows.Forms.Label
		Me._labVersioneFirmware_3 = New System.Windows.Forms.Label
		Me._labModelloTorcia_3 = New System.Windows.Forms.Label
		Me._labModelloConsole_3 = New System.Windows.Forms.Label
		Me._labMatricola_3 = New System.Windows.Forms.Label
		Me._labPressioneAriaInput_3 = New System.Windows.Forms.Label
		Me._frmStatus_3 = New System.Windows.Forms.GroupBox
		Me._txtProcessID_3 = New System.Windows.Forms.TextBox
		Me._txtSetPointTensione_3 = New System.Windows.Forms.TextBox
		Me._txtErroreSistema_3 = New System.Windows.Forms.TextBox
		Me._txtSetPointCorrente_3 = New System.Windows.Forms.TextBox
		Me._labPID_3 = New System.Windows.Forms.Label
		Me._Label5_3 = New System.Windows.Forms.Label
		Me._labTS_3 = New System.Windows.Forms.Label
		Me._Label9_3 = New System.Windows.Forms.Label
		Me._labER_3 = New System.Windows.Forms.Label
		Me._labCS_3 = New System.Windows.Forms.Label
		Me._frmPressioniInput_3 = New System.Windows.Forms.GroupBox
		Me._txtGasSecondaryPreflow_3 = New System.Windows.Forms.TextBox
		Me._txtGasSecondaryCutflow_3 = New System.Windows.Forms.TextBox
		Me._txtGasCutflow_3 = New System.Windows.Forms.TextBox
		Me._txtGasPreflow_3 = New System.Windows.Forms.TextBox
		Me._txtPressionePreflow_3 = New System.Windows.Forms.TextBox
		Me._txtPressioneCutflow_3 = New System.Windows.Forms.TextBox
		Me._txtPressioneSecondaryPreflow_3 = New System.Windows.Forms.TextBox
		Me._txtPressioneSecondaryCutflow_3 = New System.Windows.Forms.TextBox
		Me._labPlasmaPreflow_3 = New System.Windows.Forms.Label
		Me._Label2_3 = New System.Windows.Forms.Label
		Me._labPlasmaCutflow_3 = New System.Windows.Forms.Label
		Me._Label1_3 = New System.Windows.Forms.Label
		Me._labSecondaryPreflow_3 = New System.Windows.Forms.Label
		Me._labSecondaryCutflow_3 = New System.Windows.Forms.Label
		Me._Label4_3 = New System.Windows.Forms.Label
		Me._Label10_3 = New System.Windows.Forms.Label
		Me._frmPressioniInput_4 = New System.Windows.Forms.GroupBox
		Me._txtGasSecondaryPreflow_4 = New System.Windows.Forms.TextBox
		Me._txtGasSecondaryCutflow_4 = New System.Windows.Forms.TextBox
		Me._txtGasCutflow_4 = New System.Windows.Forms.TextBox
		Me._txtGasPreflow_4 = New System.Windows.Forms.TextBox
		Me._txtPressionePreflow_4 = New System.Windows.Forms.TextBox
		Me._txtPressioneCutflow_4 = New System.Windows.Forms.TextBox
		Me._txtPressioneSecondaryPreflow_4 = New System.Windows.Forms.TextBox
		Me._txtPressioneSecondaryCutflow_4 = New System.Windows.Forms.TextBox
		Me._labPlasmaPreflow_4 = New System.Windows.Forms.Label
		Me._Label2_4 = New System.Windows.Forms.Label
		Me._labPlasmaCutflow_4 = New System.Windows.Forms.Label
		Me._Label1_4 = New System.Windows.Forms.Label
		Me._labSecondaryPreflow_4 = New System.Windows.Forms.Label
		Me._labSecondaryCutflow_4 = New System.Windows.Forms.Label
		Me._Label4_4 = New System.Windows.Forms.Label
		Me._Label10_4 = New System.Windows.Forms.Label
		Me._frmStatus_4 = New System.Windows.Forms.GroupBox
		Me._txtProcessID_4 = New System.Windows.Forms.TextBox
		Me._txtSetPointTensione_4 = New System.Windows.Forms.TextBox
		Me._txtErroreSistema_4 = New System.Windows.Forms.TextBox
		Me._txtSetPointCorrente_4 = New System.Windows.Forms.TextBox
		Me._labPID_4 = New System.Windows.Forms.Label
		Me._Label5_4 = New System.Windows.Forms.Label
		Me._labTS_4 = New System.Windows.Forms.Label
		Me._Label9_4 = New System.Windows.Forms.Label
		Me._labER_4 = New System.Windows.Forms.Label
		Me._labCS_4 = New System.Windows.Forms.Label
		Me._frmVersione_4 = New System.Windows.Forms.GroupBox
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me._txtLunghezzaCavoGAS_4 = New System.Windows.Forms.TextBox
		Me._txtCoolantFlow_4 = New System.Windows.Forms.TextBox
		Me._txtCoolantTemperature_4 = New System.Windows.Forms.TextBox
		Me._labLunghezzaCavoGAS_4 = New System.Windows.Forms.Label
		Me._labCoolantTemperature_4 = New System.Windows.Forms.Label
		Me._labCoolantFlow_4 = New System.Windows.Forms.Label
		Me._txtModelloGeneratore_4 = New System.Windows.Forms.TextBox
		Me._txtVersioneFirmware_4 = New System.Windows.Forms.TextBox
		Me._txtModelloTorcia_4 = New System.Windows.Forms.TextBox
		Me._txtModelloConsole_4 = New System.Windows.Forms.TextBox
		Me._txtMatricola_4 = New System.Windows.Forms.TextBox
		Me._txtPressioneAriaInput_4 = New System.Windows.Forms.TextBox
		Me._labModelloGeneratore_4 = New System.Windows.Forms.Label
		Me._labVersioneFirmware_4 = New System.Windows.Forms.Label
		Me._labModelloTorcia_4 = New System.Windows.Forms.Label
		Me._labModelloConsole_4 = New System.Windows.Forms.Label
		Me._labMatricola_4 = New System.Windows.Forms.Label
		Me._labPressioneAriaInput_4 = New System.Windows.Forms.Label
		Me.butChiudi = New System.Windows.Forms.Button
		Me.Picture1 = New System.Windows.Forms.PictureBox
		Me.statusBar = New System.Windows.Forms.StatusStrip
		Me.statusBar_Panel1 = New System.Windows.Forms.ToolStripStatusLabel
		Me.statusBar_Panel2 = New System.Windows.Forms.ToolStripStatusLabel
		Me.statusBar_Panel3 = New System.Windows.Forms.ToolStripStatusLabel
		Me.Label3 = New System.Windows.Forms.Label
		Me.labTitolo = New System.Windows.Forms.Label
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label10 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.frmPressioniInput = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.frmStatistiche = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.frmStatus = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.frmVersione = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.labCS = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labER = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labErroriInnesco = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labLunghezzaCavoGAS = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labCoolantTemperature = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labCoolantFlow = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labModelloGeneratore = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labVersioneFirmware = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labModelloTorcia = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labModelloConsole = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labMatricola = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labPressioneAriaInput = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labOreLavoro = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labPlasmaCutflow = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labPID = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labPlasmaPreflow = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labSecondaryPreflow = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labSecondaryCutflow = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labST = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labTS = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.txtGasCutflow = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtErroreSistema = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtLunghezzaCavoGAS = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtCoolantFlow = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtCoolantTemperature = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtModelloGeneratore = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtVersioneFirmware = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtModelloTorcia = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtModelloConsole = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtMatricola = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtPressioneAriaInput = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtGasPreflow = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtPressionePreflow = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtPressioneSecondaryPreflow = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtPressioneSecondaryCutflow = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtPressioneCutflow = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtProcessID = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtSetPointCorrente = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtSetPointTensione = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtGasSecondaryPreflow = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtGasSecondaryCutflow = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtStatoSistema = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.butTEST = New System.Windows.Forms.Button
		Me.labProcessoAttivo = New System.Windows.Forms.Label
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.labErrorCode = New System.Windows.Forms.Label
		Me.labHardFault = New System.Windows.Forms.Label
		Me.labMarkAck = New System.Windows.Forms.Label
		Me.labSpotAck = New System.Windows.Forms.Label
		Me.labCornerAck = New System.Windows.Forms.Label
		Me.labPilotArcActive = New System.Windows.Forms.Label
		Me.labArcTransferred = New System.Windows.Forms.Label
		Me.labConsoleReady = New System.Windows.Forms.Label
		Me.labPurgeActive = New System.Windows.Forms.Label
		Me.labSecCutAct = New System.Windows.Forms.Label
		Me.labSecPreAct = New System.Windows.Forms.Label
		Me.labPlasmaCutAct = New System.Windows.Forms.Label
		Me.labPlasmaPreAct = New System.Windows.Forms.Label
		Me.labProtocolMode = New System.Windows.Forms.Label
		Me.labCommunicationReady = New System.Windows.Forms.Label
		Me.labPowerSourceReady = New System.Windows.Forms.Label
		Me.labMainCurrent = New System.Windows.Forms.Label
		Me.labProcActive = New System.Windows.Forms.Label
		Me.labRunAck = New System.Windows.Forms.Label
		Me.labCurrentFlow = New System.Windows.Forms.Label
		Me.tabStripTestCylevan.SuspendLayout()
		Me._tabStripTestCylevan_TabPage0.SuspendLayout()
		Me._frmVersione_1.SuspendLayout()
		Me._frmStatus_1.SuspendLayout()
		Me._frmPressioniInput_1.SuspendLayout()
		Me._tabStripTestCylevan_TabPage1.SuspendLayout()
		Me._frmVersione_2.SuspendLayout()
		Me._frmStatus_2.SuspendLayout()
		Me._frmPressioniInput_2.SuspendLayout()
		Me._frmVersione_3.SuspendLayout()
		Me._frmStatus_3.SuspendLayout()
		Me._frmPressioniInput_3.SuspendLayout()
		Me._frmPressioniInput_4.SuspendLayout()
		Me._frmStatus_4.SuspendLayout()
		Me._frmVersione_4.SuspendLayout()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.statusBar.SuspendLayout()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.frmPressioniInput, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.frmStatistiche, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.frmStatus, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.frmVersione, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labCS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labER, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labErroriInnesco, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labLunghezzaCavoGAS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labCoolantTemperature, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labCoolantFlow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labModelloGeneratore, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labVersioneFirmware, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labModelloTorcia, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labModelloConsole, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labMatricola, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labPressioneAriaInput, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labOreLavoro, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labPlasmaCutflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labPID, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labPlasmaPreflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labSecondaryPreflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labSecondaryCutflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labST, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labTS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtGasCutflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtErroreSistema, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtLunghezzaCavoGAS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCoolantFlow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCoolantTemperature, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtModelloGeneratore, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtVersioneFirmware, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtModelloTorcia, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtModelloConsole, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMatricola, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPressioneAriaInput, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtGasPreflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPressionePreflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPressioneSecondaryPreflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPressioneSecondaryCutflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPressioneCutflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtProcessID, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSetPointCorrente, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSetPointTensione, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtGasSecondaryPreflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtGasSecondaryCutflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtStatoSistema, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox1.SuspendLayout()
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
		Me.butConsumabili.Text = "Ricambi Torcia"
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
		Me.butFaultInfo.Text = "Info Errori"
		Me.butFaultInfo.UseVisualStyleBackColor = False
		'
		'tabStripTestCylevan
		'
		Me.tabStripTestCylevan.Controls.Add(Me._tabStripTestCylevan_TabPage0)
		Me.tabStripTestCylevan.Controls.Add(Me._tabStripTestCylevan_TabPage1)
		Me.tabStripTestCylevan.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tabStripTestCylevan.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.tabStripTestCylevan.ItemSize = New System.Drawing.Size(194, 30)
		Me.tabStripTestCylevan.Location = New System.Drawing.Point(7, 48)
		Me.tabStripTestCylevan.Name = "tabStripTestCylevan"
		Me.tabStripTestCylevan.SelectedIndex = 3
		Me.tabStripTestCylevan.Size = New System.Drawing.Size(580, 474)
		Me.tabStripTestCylevan.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
		Me.tabStripTestCylevan.TabIndex = 11
		'
		'_tabStripTestCylevan_TabPage0
		'
		Me._tabStripTestCylevan_TabPage0.BackColor = System.Drawing.SystemColors.Control
		Me._tabStripTestCylevan_TabPage0.Controls.Add(Me._frmVersione_1)
		Me._tabStripTestCylevan_TabPage0.Controls.Add(Me._frmStatus_1)
		Me._tabStripTestCylevan_TabPage0.Controls.Add(Me._frmPressioniInput_1)
		Me._tabStripTestCylevan_TabPage0.Location = New System.Drawing.Point(4, 34)
		Me._tabStripTestCylevan_TabPage0.Name = "_tabStripTestCylevan_TabPage0"
		Me._tabStripTestCylevan_TabPage0.Size = New System.Drawing.Size(572, 436)
		Me._tabStripTestCylevan_TabPage0.TabIndex = 0
		Me._tabStripTestCylevan_TabPage0.Text = "PLASMA & 1"
		'
		'_frmVersione_1
		'
		Me._frmVersione_1.BackColor = System.Drawing.SystemColors.Control
		Me._frmVersione_1.Controls.Add(Me.Label11)
		Me._frmVersione_1.Controls.Add(Me.Label8)
		Me._frmVersione_1.Controls.Add(Me.Label6)
		Me._frmVersione_1.Controls.Add(Me._txtLunghezzaCavoGAS_1)
		Me._frmVersione_1.Controls.Add(Me._txtCoolantFlow_1)
		Me._frmVersione_1.Controls.Add(Me._txtCoolantTemperature_1)
		Me._frmVersione_1.Controls.Add(Me._labLunghezzaCavoGAS_1)
		Me._frmVersione_1.Controls.Add(Me._labCoolantTemperature_1)
		Me._frmVersione_1.Controls.Add(Me._labCoolantFlow_1)
		Me._frmVersione_1.Controls.Add(Me._txtModelloGeneratore_1)
		Me._frmVersione_1.Controls.Add(Me._txtVersioneFirmware_1)
		Me._frmVersione_1.Controls.Add(Me._txtModelloTorcia_1)
		Me._frmVersione_1.Controls.Add(Me._txtModelloConsole_1)
		Me._frmVersione_1.Controls.Add(Me._txtMatricola_1)
		Me._frmVersione_1.Controls.Add(Me._labModelloGeneratore_1)
		Me._frmVersione_1.Controls.Add(Me._labVersioneFirmware_1)
		Me._frmVersione_1.Controls.Add(Me._labModelloTorcia_1)
		Me._frmVersione_1.Controls.Add(Me._labModelloConsole_1)
		Me._frmVersione_1.Controls.Add(Me._labMatricola_1)
		Me._frmVersione_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmVersione_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmVersione.SetIndex(Me._frmVersione_1, CType(1, Short))
		Me._frmVersione_1.Location = New System.Drawing.Point(8, 301)
		Me._frmVersione_1.Name = "_frmVersione_1"
		Me._frmVersione_1.Padding = New System.Windows.Forms.Padding(0)
		Me._frmVersione_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmVersione_1.Size = New System.Drawing.Size(554, 133)
		Me._frmVersione_1.TabIndex = 145
		Me._frmVersione_1.TabStop = False
		Me._frmVersione_1.Text = "Plasma System Revision"
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(502, 36)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(52, 24)
		Me.Label11.TabIndex = 168
		Me.Label11.Text = "°C"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(502, 58)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(52, 24)
		Me.Label8.TabIndex = 167
		Me.Label8.Text = "l/min"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(502, 14)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(52, 24)
		Me.Label6.TabIndex = 166
		Me.Label6.Text = "m"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_txtLunghezzaCavoGAS_1
		'
		Me._txtLunghezzaCavoGAS_1.AcceptsReturn = True
		Me._txtLunghezzaCavoGAS_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtLunghezzaCavoGAS_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtLunghezzaCavoGAS_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtLunghezzaCavoGAS_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLunghezzaCavoGAS.SetIndex(Me._txtLunghezzaCavoGAS_1, CType(1, Short))
		Me._txtLunghezzaCavoGAS_1.Location = New System.Drawing.Point(451, 16)
		Me._txtLunghezzaCavoGAS_1.MaxLength = 0
		Me._txtLunghezzaCavoGAS_1.Name = "_txtLunghezzaCavoGAS_1"
		Me._txtLunghezzaCavoGAS_1.ReadOnly = True
		Me._txtLunghezzaCavoGAS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtLunghezzaCavoGAS_1.Size = New System.Drawing.Size(45, 22)
		Me._txtLunghezzaCavoGAS_1.TabIndex = 154
		Me._txtLunghezzaCavoGAS_1.TabStop = False
		Me._txtLunghezzaCavoGAS_1.Text = "0"
		Me._txtLunghezzaCavoGAS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtCoolantFlow_1
		'
		Me._txtCoolantFlow_1.AcceptsReturn = True
		Me._txtCoolantFlow_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtCoolantFlow_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCoolantFlow_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCoolantFlow_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCoolantFlow.SetIndex(Me._txtCoolantFlow_1, CType(1, Short))
		Me._txtCoolantFlow_1.Location = New System.Drawing.Point(451, 60)
		Me._txtCoolantFlow_1.MaxLength = 0
		Me._txtCoolantFlow_1.Name = "_txtCoolantFlow_1"
		Me._txtCoolantFlow_1.ReadOnly = True
		Me._txtCoolantFlow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCoolantFlow_1.Size = New System.Drawing.Size(45, 22)
		Me._txtCoolantFlow_1.TabIndex = 154
		Me._txtCoolantFlow_1.TabStop = False
		Me._txtCoolantFlow_1.Text = "0"
		Me._txtCoolantFlow_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtCoolantTemperature_1
		'
		Me._txtCoolantTemperature_1.AcceptsReturn = True
		Me._txtCoolantTemperature_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtCoolantTemperature_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCoolantTemperature_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCoolantTemperature_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCoolantTemperature.SetIndex(Me._txtCoolantTemperature_1, CType(1, Short))
		Me._txtCoolantTemperature_1.Location = New System.Drawing.Point(451, 38)
		Me._txtCoolantTemperature_1.MaxLength = 0
		Me._txtCoolantTemperature_1.Name = "_txtCoolantTemperature_1"
		Me._txtCoolantTemperature_1.ReadOnly = True
		Me._txtCoolantTemperature_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCoolantTemperature_1.Size = New System.Drawing.Size(45, 22)
		Me._txtCoolantTemperature_1.TabIndex = 154
		Me._txtCoolantTemperature_1.TabStop = False
		Me._txtCoolantTemperature_1.Text = "0"
		Me._txtCoolantTemperature_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_labLunghezzaCavoGAS_1
		'
		Me._labLunghezzaCavoGAS_1.BackColor = System.Drawing.SystemColors.Control
		Me._labLunghezzaCavoGAS_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labLunghezzaCavoGAS_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labLunghezzaCavoGAS_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labLunghezzaCavoGAS.SetIndex(Me._labLunghezzaCavoGAS_1, CType(1, Short))
		Me._labLunghezzaCavoGAS_1.Location = New System.Drawing.Point(252, 14)
		Me._labLunghezzaCavoGAS_1.Name = "_labLunghezzaCavoGAS_1"
		Me._labLunghezzaCavoGAS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labLunghezzaCavoGAS_1.Size = New System.Drawing.Size(193, 24)
		Me._labLunghezzaCavoGAS_1.TabIndex = 155
		Me._labLunghezzaCavoGAS_1.Text = "Lunghezza Cavo Gas"
		Me._labLunghezzaCavoGAS_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labCoolantTemperature_1
		'
		Me._labCoolantTemperature_1.BackColor = System.Drawing.SystemColors.Control
		Me._labCoolantTemperature_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCoolantTemperature_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCoolantTemperature_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCoolantTemperature.SetIndex(Me._labCoolantTemperature_1, CType(1, Short))
		Me._labCoolantTemperature_1.Location = New System.Drawing.Point(252, 36)
		Me._labCoolantTemperature_1.Name = "_labCoolantTemperature_1"
		Me._labCoolantTemperature_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCoolantTemperature_1.Size = New System.Drawing.Size(193, 24)
		Me._labCoolantTemperature_1.TabIndex = 155
		Me._labCoolantTemperature_1.Text = "Temperatura del Liquido"
		Me._labCoolantTemperature_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labCoolantFlow_1
		'
		Me._labCoolantFlow_1.BackColor = System.Drawing.SystemColors.Control
		Me._labCoolantFlow_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCoolantFlow_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCoolantFlow_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCoolantFlow.SetIndex(Me._labCoolantFlow_1, CType(1, Short))
		Me._labCoolantFlow_1.Location = New System.Drawing.Point(252, 58)
		Me._labCoolantFlow_1.Name = "_labCoolantFlow_1"
		Me._labCoolantFlow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCoolantFlow_1.Size = New System.Drawing.Size(193, 24)
		Me._labCoolantFlow_1.TabIndex = 155
		Me._labCoolantFlow_1.Text = "Portata del Liquido"
		Me._labCoolantFlow_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_txtModelloGeneratore_1
		'
		Me._txtModelloGeneratore_1.AcceptsReturn = True
		Me._txtModelloGeneratore_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtModelloGeneratore_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtModelloGeneratore_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtModelloGeneratore_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtModelloGeneratore.SetIndex(Me._txtModelloGeneratore_1, CType(1, Short))
		Me._txtModelloGeneratore_1.Location = New System.Drawing.Point(172, 16)
		Me._txtModelloGeneratore_1.MaxLength = 0
		Me._txtModelloGeneratore_1.Name = "_txtModelloGeneratore_1"
		Me._txtModelloGeneratore_1.ReadOnly = True
		Me._txtModelloGeneratore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtModelloGeneratore_1.Size = New System.Drawing.Size(64, 22)
		Me._txtModelloGeneratore_1.TabIndex = 153
		Me._txtModelloGeneratore_1.TabStop = False
		Me._txtModelloGeneratore_1.Text = "Art.xxx"
		Me._txtModelloGeneratore_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtVersioneFirmware_1
		'
		Me._txtVersioneFirmware_1.AcceptsReturn = True
		Me._txtVersioneFirmware_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtVersioneFirmware_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtVersioneFirmware_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVersioneFirmware_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVersioneFirmware.SetIndex(Me._txtVersioneFirmware_1, CType(1, Short))
		Me._txtVersioneFirmware_1.Location = New System.Drawing.Point(172, 38)
		Me._txtVersioneFirmware_1.MaxLength = 0
		Me._txtVersioneFirmware_1.Name = "_txtVersioneFirmware_1"
		Me._txtVersioneFirmware_1.ReadOnly = True
		Me._txtVersioneFirmware_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtVersioneFirmware_1.Size = New System.Drawing.Size(64, 22)
		Me._txtVersioneFirmware_1.TabIndex = 152
		Me._txtVersioneFirmware_1.TabStop = False
		Me._txtVersioneFirmware_1.Text = "000"
		Me._txtVersioneFirmware_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtModelloTorcia_1
		'
		Me._txtModelloTorcia_1.AcceptsReturn = True
		Me._txtModelloTorcia_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtModelloTorcia_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtModelloTorcia_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtModelloTorcia_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtModelloTorcia.SetIndex(Me._txtModelloTorcia_1, CType(1, Short))
		Me._txtModelloTorcia_1.Location = New System.Drawing.Point(172, 60)
		Me._txtModelloTorcia_1.MaxLength = 0
		Me._txtModelloTorcia_1.Name = "_txtModelloTorcia_1"
		Me._txtModelloTorcia_1.ReadOnly = True
		Me._txtModelloTorcia_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtModelloTorcia_1.Size = New System.Drawing.Size(64, 22)
		Me._txtModelloTorcia_1.TabIndex = 151
		Me._txtModelloTorcia_1.TabStop = False
		Me._txtModelloTorcia_1.Text = "CPxxxx"
		Me._txtModelloTorcia_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtModelloConsole_1
		'
		Me._txtModelloConsole_1.AcceptsReturn = True
		Me._txtModelloConsole_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtModelloConsole_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtModelloConsole_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtModelloConsole_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtModelloConsole.SetIndex(Me._txtModelloConsole_1, CType(1, Short))
		Me._txtModelloConsole_1.Location = New System.Drawing.Point(172, 82)
		Me._txtModelloConsole_1.MaxLength = 0
		Me._txtModelloConsole_1.Name = "_txtModelloConsole_1"
		Me._txtModelloConsole_1.ReadOnly = True
		Me._txtModelloConsole_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtModelloConsole_1.Size = New System.Drawing.Size(64, 22)
		Me._txtModelloConsole_1.TabIndex = 150
		Me._txtModelloConsole_1.TabStop = False
		Me._txtModelloConsole_1.Text = "Art.yyy"
		Me._txtModelloConsole_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtMatricola_1
		'
		Me._txtMatricola_1.AcceptsReturn = True
		Me._txtMatricola_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtMatricola_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMatricola_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMatricola_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMatricola.SetIndex(Me._txtMatricola_1, CType(1, Short))
		Me._txtMatricola_1.Location = New System.Drawing.Point(172, 104)
		Me._txtMatricola_1.MaxLength = 0
		Me._txtMatricola_1.Name = "_txtMatricola_1"
		Me._txtMatricola_1.ReadOnly = True
		Me._txtMatricola_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMatricola_1.Size = New System.Drawing.Size(64, 22)
		Me._txtMatricola_1.TabIndex = 150
		Me._txtMatricola_1.TabStop = False
		Me._txtMatricola_1.Text = "0"
		Me._txtMatricola_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_labModelloGeneratore_1
		'
		Me._labModelloGeneratore_1.BackColor = System.Drawing.SystemColors.Control
		Me._labModelloGeneratore_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labModelloGeneratore_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labModelloGeneratore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labModelloGeneratore.SetIndex(Me._labModelloGeneratore_1, CType(1, Short))
		Me._labModelloGeneratore_1.Location = New System.Drawing.Point(3, 14)
		Me._labModelloGeneratore_1.Name = "_labModelloGeneratore_1"
		Me._labModelloGeneratore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labModelloGeneratore_1.Size = New System.Drawing.Size(166, 24)
		Me._labModelloGeneratore_1.TabIndex = 149
		Me._labModelloGeneratore_1.Text = "Modello Generatore"
		Me._labModelloGeneratore_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labVersioneFirmware_1
		'
		Me._labVersioneFirmware_1.BackColor = System.Drawing.SystemColors.Control
		Me._labVersioneFirmware_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labVersioneFirmware_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labVersioneFirmware_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labVersioneFirmware.SetIndex(Me._labVersioneFirmware_1, CType(1, Short))
		Me._labVersioneFirmware_1.Location = New System.Drawing.Point(3, 36)
		Me._labVersioneFirmware_1.Name = "_labVersioneFirmware_1"
		Me._labVersioneFirmware_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labVersioneFirmware_1.Size = New System.Drawing.Size(166, 24)
		Me._labVersioneFirmware_1.TabIndex = 148
		Me._labVersioneFirmware_1.Text = "Versione Firmware"
		Me._labVersioneFirmware_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labModelloTorcia_1
		'
		Me._labModelloTorcia_1.BackColor = System.Drawing.SystemColors.Control
		Me._labModelloTorcia_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labModelloTorcia_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labModelloTorcia_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labModelloTorcia.SetIndex(Me._labModelloTorcia_1, CType(1, Short))
		Me._labModelloTorcia_1.Location = New System.Drawing.Point(3, 58)
		Me._labModelloTorcia_1.Name = "_labModelloTorcia_1"
		Me._labModelloTorcia_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labModelloTorcia_1.Size = New System.Drawing.Size(166, 24)
		Me._labModelloTorcia_1.TabIndex = 147
		Me._labModelloTorcia_1.Text = "Modello Torcia"
		Me._labModelloTorcia_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labModelloConsole_1
		'
		Me._labModelloConsole_1.BackColor = System.Drawing.SystemColors.Control
		Me._labModelloConsole_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labModelloConsole_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labModelloConsole_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labModelloConsole.SetIndex(Me._labModelloConsole_1, CType(1, Short))
		Me._labModelloConsole_1.Location = New System.Drawing.Point(3, 80)
		Me._labModelloConsole_1.Name = "_labModelloConsole_1"
		Me._labModelloConsole_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labModelloConsole_1.Size = New System.Drawing.Size(166, 24)
		Me._labModelloConsole_1.TabIndex = 146
		Me._labModelloConsole_1.Text = "Modello Console"
		Me._labModelloConsole_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labMatricola_1
		'
		Me._labMatricola_1.BackColor = System.Drawing.SystemColors.Control
		Me._labMatricola_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labMatricola_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labMatricola_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labMatricola.SetIndex(Me._labMatricola_1, CType(1, Short))
		Me._labMatricola_1.Location = New System.Drawing.Point(3, 102)
		Me._labMatricola_1.Name = "_labMatricola_1"
		Me._labMatricola_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labMatricola_1.Size = New System.Drawing.Size(166, 24)
		Me._labMatricola_1.TabIndex = 146
		Me._labMatricola_1.Text = "Numero di matricola"
		Me._labMatricola_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_frmStatus_1
		'
		Me._frmStatus_1.BackColor = System.Drawing.SystemColors.Control
		Me._frmStatus_1.Controls.Add(Me._txtSetPointCorrente_1)
		Me._frmStatus_1.Controls.Add(Me._txtErroreSistema_1)
		Me._frmStatus_1.Controls.Add(Me._txtSetPointTensione_1)
		Me._frmStatus_1.Controls.Add(Me._txtProcessID_1)
		Me._frmStatus_1.Controls.Add(Me._labCS_1)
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
		Me._frmStatus_1.Size = New System.Drawing.Size(554, 143)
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
		Me._txtSetPointCorrente_1.Location = New System.Drawing.Point(244, 76)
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
		'_txtErroreSistema_1
		'
		Me._txtErroreSistema_1.AcceptsReturn = True
		Me._txtErroreSistema_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtErroreSistema_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtErroreSistema_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtErroreSistema_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtErroreSistema.SetIndex(Me._txtErroreSistema_1, CType(1, Short))
		Me._txtErroreSistema_1.Location = New System.Drawing.Point(244, 108)
		Me._txtErroreSistema_1.MaxLength = 0
		Me._txtErroreSistema_1.Name = "_txtErroreSistema_1"
		Me._txtErroreSistema_1.ReadOnly = True
		Me._txtErroreSistema_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtErroreSistema_1.Size = New System.Drawing.Size(82, 27)
		Me._txtErroreSistema_1.TabIndex = 35
		Me._txtErroreSistema_1.TabStop = False
		Me._txtErroreSistema_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtSetPointTensione_1
		'
		Me._txtSetPointTensione_1.AcceptsReturn = True
		Me._txtSetPointTensione_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtSetPointTensione_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSetPointTensione_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSetPointTensione_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetPointTensione.SetIndex(Me._txtSetPointTensione_1, CType(1, Short))
		Me._txtSetPointTensione_1.Location = New System.Drawing.Point(244, 44)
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
		Me._txtProcessID_1.Location = New System.Drawing.Point(244, 12)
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
		Me._labCS_1.Location = New System.Drawing.Point(3, 79)
		Me._labCS_1.Name = "_labCS_1"
		Me._labCS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCS_1.Size = New System.Drawing.Size(235, 24)
		Me._labCS_1.TabIndex = 44
		Me._labCS_1.Text = "Setpoint di Corrente"
		Me._labCS_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labER_1
		'
		Me._labER_1.BackColor = System.Drawing.SystemColors.Control
		Me._labER_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labER_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labER_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labER.SetIndex(Me._labER_1, CType(1, Short))
		Me._labER_1.Location = New System.Drawing.Point(3, 111)
		Me._labER_1.Name = "_labER_1"
		Me._labER_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
	End Sub
#End Region
End Class
