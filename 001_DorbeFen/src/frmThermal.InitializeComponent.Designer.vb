Partial Class frmThermal
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmThermal))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.butLaser = New System.Windows.Forms.Button()
		Me.MSComm = New AxMSCommLib.AxMSComm()
		Me.progBarLoader = New System.Windows.Forms.ProgressBar()
		Me.butMonitor = New System.Windows.Forms.Button()
		Me.butWaterJet = New System.Windows.Forms.Button()
		Me.butOssiTaglio = New System.Windows.Forms.Button()
		Me.butInviaDati = New System.Windows.Forms.Button()
		Me.butF3 = New System.Windows.Forms.Button()
		Me.butSalva = New System.Windows.Forms.Button()
		Me.butFaultInfo = New System.Windows.Forms.Button()
		Me.butPlasma = New System.Windows.Forms.Button()
		Me.butFactory = New System.Windows.Forms.Button()
		Me.Picture1 = New System.Windows.Forms.PictureBox()
		Me.stbPlasmaThermal = New System.Windows.Forms.StatusStrip()
		Me.stbPlasmaThermal_Panel1 = New System.Windows.Forms.ToolStripStatusLabel()
		Me.stbPlasmaThermal_Panel2 = New System.Windows.Forms.ToolStripStatusLabel()
		Me.stbPlasmaThermal_Panel3 = New System.Windows.Forms.ToolStripStatusLabel()
		Me.stbPlasmaThermal_Panel4 = New System.Windows.Forms.ToolStripStatusLabel()
		Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
		Me.tabStripThermal = New System.Windows.Forms.TabControl()
		Me._tabStripThermal_TabPage0 = New System.Windows.Forms.TabPage()
		Me._frmProcesso_1 = New System.Windows.Forms.GroupBox()
		Me._cbSpessore_1 = New System.Windows.Forms.ComboBox()
		Me._cbGasUsati_1 = New System.Windows.Forms.ComboBox()
		Me._cbMateriale_1 = New System.Windows.Forms.ComboBox()
		Me._cbCorrente_1 = New System.Windows.Forms.ComboBox()
		Me._cbTipoTaglio_1 = New System.Windows.Forms.ComboBox()
		Me._labMateriale_1 = New System.Windows.Forms.Label()
		Me._labGasUsati_1 = New System.Windows.Forms.Label()
		Me._labSpessore_1 = New System.Windows.Forms.Label()
		Me._labCorrenteNominale_1 = New System.Windows.Forms.Label()
		Me._labTipoTaglio_1 = New System.Windows.Forms.Label()
		Me._labInchMm_1 = New System.Windows.Forms.Label()
		Me._Label2_1 = New System.Windows.Forms.Label()
		Me._frmDatiGenerali_1 = New System.Windows.Forms.GroupBox()
		Me._txtVelocita_1 = New System.Windows.Forms.TextBox()
		Me._txtKerf_1 = New System.Windows.Forms.TextBox()
		Me._txtTempoSfondamento_1 = New System.Windows.Forms.TextBox()
		Me._txtRitardoInserzione_1 = New System.Windows.Forms.TextBox()
		Me._txtRitardoMovimento_1 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaTaglio_1 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaTrasferimento_1 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaSfondamento_1 = New System.Windows.Forms.TextBox()
		Me._txtTensioneArco_1 = New System.Windows.Forms.TextBox()
		Me._txtCorrenteArco_1 = New System.Windows.Forms.TextBox()
		Me._labVelocita_1 = New System.Windows.Forms.Label()
		Me._labKerf_1 = New System.Windows.Forms.Label()
		Me._Label19_0 = New System.Windows.Forms.Label()
		Me._labCorrenteArco_1 = New System.Windows.Forms.Label()
		Me._Label17_1 = New System.Windows.Forms.Label()
		Me._labTensioneArco_1 = New System.Windows.Forms.Label()
		Me._Label15_1 = New System.Windows.Forms.Label()
		Me._labAltezzaSfondamento_1 = New System.Windows.Forms.Label()
		Me._Label13_1 = New System.Windows.Forms.Label()
		Me._labAltezzaTrasferimento_1 = New System.Windows.Forms.Label()
		Me._Label11_1 = New System.Windows.Forms.Label()
		Me._labAltezzaTaglio_1 = New System.Windows.Forms.Label()
		Me._Label9_1 = New System.Windows.Forms.Label()
		Me._labRitardoMovimento_1 = New System.Windows.Forms.Label()
		Me._Label7_1 = New System.Windows.Forms.Label()
		Me._labRitardoInserzione_1 = New System.Windows.Forms.Label()
		Me._Label5_1 = New System.Windows.Forms.Label()
		Me._labTempoSfondamento_1 = New System.Windows.Forms.Label()
		Me._Label3_1 = New System.Windows.Forms.Label()
		Me._Label1_1 = New System.Windows.Forms.Label()
		Me._frmGasPlasma_1 = New System.Windows.Forms.GroupBox()
		Me._txtGasTaglio_1 = New System.Windows.Forms.TextBox()
		Me._txtGasSchermo_1 = New System.Windows.Forms.TextBox()
		Me._txtGasPreflusso_1 = New System.Windows.Forms.TextBox()
		Me._txtPressioneProtezione_1 = New System.Windows.Forms.TextBox()
		Me._txtPressioneTaglio_1 = New System.Windows.Forms.TextBox()
		Me._txtPressionePreflusso_1 = New System.Windows.Forms.TextBox()
		Me._labGasSchermo_1 = New System.Windows.Forms.Label()
		Me._labPlasmaProtezione_1 = New System.Windows.Forms.Label()
		Me._labGasTaglio_1 = New System.Windows.Forms.Label()
		Me._labPlasmaTaglio_1 = New System.Windows.Forms.Label()
		Me._labGasPreflusso_1 = New System.Windows.Forms.Label()
		Me._labPlasmaPreflusso_1 = New System.Windows.Forms.Label()
		Me._tabStripThermal_TabPage1 = New System.Windows.Forms.TabPage()
		Me._frmGasPlasma_2 = New System.Windows.Forms.GroupBox()
		Me._txtPressionePreflusso_2 = New System.Windows.Forms.TextBox()
		Me._txtPressioneTaglio_2 = New System.Windows.Forms.TextBox()
		Me._txtPressioneProtezione_2 = New System.Windows.Forms.TextBox()
		Me._txtGasPreflusso_2 = New System.Windows.Forms.TextBox()
		Me._txtGasSchermo_2 = New System.Windows.Forms.TextBox()
		Me._txtGasTaglio_2 = New System.Windows.Forms.TextBox()
		Me._labPlasmaPreflusso_2 = New System.Windows.Forms.Label()
		Me._labGasPreflusso_2 = New System.Windows.Forms.Label()
		Me._labPlasmaTaglio_2 = New System.Windows.Forms.Label()
		Me._labGasTaglio_2 = New System.Windows.Forms.Label()
		Me._labPlasmaProtezione_2 = New System.Windows.Forms.Label()
		Me._labGasSchermo_2 = New System.Windows.Forms.Label()
		Me._frmDatiGenerali_2 = New System.Windows.Forms.GroupBox()
		Me._txtCorrenteArco_2 = New System.Windows.Forms.TextBox()
		Me._txtTensioneArco_2 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaSfondamento_2 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaTrasferimento_2 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaTaglio_2 = New System.Windows.Forms.TextBox()
		Me._txtRitardoMovimento_2 = New System.Windows.Forms.TextBox()
		Me._txtRitardoInserzione_2 = New System.Windows.Forms.TextBox()
		Me._txtTempoSfondamento_2 = New System.Windows.Forms.TextBox()
		Me._txtKerf_2 = New System.Windows.Forms.TextBox()
		Me._txtVelocita_2 = New System.Windows.Forms.TextBox()
		Me._Label1_2 = New System.Windows.Forms.Label()
		Me._Label3_2 = New System.Windows.Forms.Label()
		Me._labTempoSfondamento_2 = New System.Windows.Forms.Label()
		Me._Label5_2 = New System.Windows.Forms.Label()
		Me._labRitardoInserzione_2 = New System.Windows.Forms.Label()
		Me._Label7_2 = New System.Windows.Forms.Label()
		Me._labRitardoMovimento_2 = New System.Windows.Forms.Label()
		Me._Label9_2 = New System.Windows.Forms.Label()
		Me._labAltezzaTaglio_2 = New System.Windows.Forms.Label()
		Me._Label11_2 = New System.Windows.Forms.Label()
		Me._labAltezzaTrasferimento_2 = New System.Windows.Forms.Label()
		Me._Label13_2 = New System.Windows.Forms.Label()
		Me._labAltezzaSfondamento_2 = New System.Windows.Forms.Label()
		Me._Label15_2 = New System.Windows.Forms.Label()
		Me._labTensioneArco_2 = New System.Windows.Forms.Label()
		Me._Label17_2 = New System.Windows.Forms.Label()
		Me._labCorrenteArco_2 = New System.Windows.Forms.Label()
		Me._Label19_2 = New System.Windows.Forms.Label()
		Me._labKerf_2 = New System.Windows.Forms.Label()
		Me._labVelocita_2 = New System.Windows.Forms.Label()
		Me._frmProcesso_2 = New System.Windows.Forms.GroupBox()
		Me._cbTipoTaglio_2 = New System.Windows.Forms.ComboBox()
		Me._cbCorrente_2 = New System.Windows.Forms.ComboBox()
		Me._cbMateriale_2 = New System.Windows.Forms.ComboBox()
		Me._cbGasUsati_2 = New System.Windows.Forms.ComboBox()
		Me._cbSpessore_2 = New System.Windows.Forms.ComboBox()
		Me._Label2_2 = New System.Windows.Forms.Label()
		Me._labInchMm_2 = New System.Windows.Forms.Label()
		Me._labTipoTaglio_2 = New System.Windows.Forms.Label()
		Me._labCorrenteNominale_2 = New System.Windows.Forms.Label()
		Me._labSpessore_2 = New System.Windows.Forms.Label()
		Me._labGasUsati_2 = New System.Windows.Forms.Label()
		Me._labMateriale_2 = New System.Windows.Forms.Label()
		Me._tabStripThermal_TabPage2 = New System.Windows.Forms.TabPage()
		Me._frmProcesso_3 = New System.Windows.Forms.GroupBox()
		Me._cbTipoTaglio_3 = New System.Windows.Forms.ComboBox()
		Me._cbCorrente_3 = New System.Windows.Forms.ComboBox()
		Me._cbMateriale_3 = New System.Windows.Forms.ComboBox()
		Me._cbGasUsati_3 = New System.Windows.Forms.ComboBox()
		Me._cbSpessore_3 = New System.Windows.Forms.ComboBox()
		Me._Label2_3 = New System.Windows.Forms.Label()
		Me._labInchMm_3 = New System.Windows.Forms.Label()
		Me._labTipoTaglio_3 = New System.Windows.Forms.Label()
		Me._labCorrenteNominale_3 = New System.Windows.Forms.Label()
		Me._labSpessore_3 = New System.Windows.Forms.Label()
		Me._labGasUsati_3 = New System.Windows.Forms.Label()
		Me._labMateriale_3 = New System.Windows.Forms.Label()
		Me._frmDatiGenerali_3 = New System.Windows.Forms.GroupBox()
		Me._txtCorrenteArco_3 = New System.Windows.Forms.TextBox()
		Me._txtTensioneArco_3 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaSfondamento_3 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaTrasferimento_3 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaTaglio_3 = New System.Windows.Forms.TextBox()
		Me._txtRitardoMovimento_3 = New System.Windows.Forms.TextBox()
		Me._txtRitardoInserzione_3 = New System.Windows.Forms.TextBox()
		Me._txtTempoSfondamento_3 = New System.Windows.Forms.TextBox()
		Me._txtKerf_3 = New System.Windows.Forms.TextBox()
		Me._txtVelocita_3 = New System.Windows.Forms.TextBox()
		Me._Label1_3 = New System.Windows.Forms.Label()
		Me._Label3_3 = New System.Windows.Forms.Label()
		Me._labTempoSfondamento_3 = New System.Windows.Forms.Label()
		Me._Label5_3 = New System.Windows.Forms.Label()
		Me._labRitardoInserzione_3 = New System.Windows.Forms.Label()
		Me._Label7_3 = New System.Windows.Forms.Label()
		Me._labRitardoMovimento_3 = New System.Windows.Forms.Label()
		Me._Label9_3 = New System.Windows.Forms.Label()
		Me._labAltezzaTaglio_3 = New System.Windows.Forms.Label()
		Me._Label11_3 = New System.Windows.Forms.Label()
		Me._labAltezzaTrasferimento_3 = New System.Windows.Forms.Label()
		Me._Label13_3 = New System.Windows.Forms.Label()
		Me._labAltezzaSfondamento_3 = New System.Windows.Forms.Label()
		Me._Label15_3 = New System.Windows.Forms.Label()
		Me._labTensioneArco_3 = New System.Windows.Forms.Label()
		Me._Label17_3 = New System.Windows.Forms.Label()
		Me._labCorrenteArco_3 = New System.Windows.Forms.Label()
		Me._Label19_3 = New System.Windows.Forms.Label()
		Me._labKerf_3 = New System.Windows.Forms.Label()
		Me._labVelocita_3 = New System.Windows.Forms.Label()
		Me._frmGasPlasma_3 = New System.Windows.Forms.GroupBox()
		Me._txtPressionePreflusso_3 = New System.Windows.Forms.TextBox()
		Me._txtPressioneTaglio_3 = New System.Windows.Forms.TextBox()
		Me._txtPressioneProtezione_3 = New System.Windows.Forms.TextBox()
		Me._txtGasPreflusso_3 = New System.Windows.Forms.TextBox()
		Me._txtGasSchermo_3 = New System.Windows.Forms.TextBox()
		Me._txtGasTaglio_3 = New System.Windows.Forms.TextBox()
		Me._labPlasmaPreflusso_3 = New System.Windows.Forms.Label()
		Me._labGasPreflusso_3 = New System.Windows.Forms.Label()
		Me._labPlasmaTaglio_3 = New System.Windows.Forms.Label()
		Me._labGasTaglio_3 = New System.Windows.Forms.Label()
		Me._labPlasmaProtezione_3 = New System.Windows.Forms.Label()
		Me._labGasSchermo_3 = New System.Windows.Forms.Label()
		Me._tabStripThermal_TabPage3 = New System.Windows.Forms.TabPage()
		Me._frmProcesso_4 = New System.Windows.Forms.GroupBox()
		Me._cbTipoTaglio_4 = New System.Windows.Forms.ComboBox()
		Me._cbCorrente_4 = New System.Windows.Forms.ComboBox()
		Me._cbMateriale_4 = New System.Windows.Forms.ComboBox()
		Me._cbGasUsati_4 = New System.Windows.Forms.ComboBox()
		Me._cbSpessore_4 = New System.Windows.Forms.ComboBox()
		Me._Label2_4 = New System.Windows.Forms.Label()
		Me._labInchMm_4 = New System.Windows.Forms.Label()
		Me._labTipoTaglio_4 = New System.Windows.Forms.Label()
		Me._labCorrenteNominale_4 = New System.Windows.Forms.Label()
		Me._labSpessore_4 = New System.Windows.Forms.Label()
		Me._labGasUsati_4 = New System.Windows.Forms.Label()
		Me._labMateriale_4 = New System.Windows.Forms.Label()
		Me._frmDatiGenerali_4 = New System.Windows.Forms.GroupBox()
		Me._txtCorrenteArco_4 = New System.Windows.Forms.TextBox()
		Me._txtTensioneArco_4 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaSfondamento_4 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaTrasferimento_4 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaTaglio_4 = New System.Windows.Forms.TextBox()
		Me._txtRitardoMovimento_4 = New System.Windows.Forms.TextBox()
		Me._txtRitardoInserzione_4 = New System.Windows.Forms.TextBox()
		Me._txtTempoSfondamento_4 = New System.Windows.Forms.TextBox()
		Me._txtKerf_4 = New System.Windows.Forms.TextBox()
		Me._txtVelocita_4 = New System.Windows.Forms.TextBox()
		Me._Label1_4 = New System.Windows.Forms.Label()
		Me._Label3_4 = New System.Windows.Forms.Label()
		Me._labTempoSfondamento_4 = New System.Windows.Forms.Label()
		Me._Label5_4 = New System.Windows.Forms.Label()
		Me._labRitardoInserzione_4 = New System.Windows.Forms.Label()
		Me._Label7_4 = New System.Windows.Forms.Label()
		Me._labRitardoMovimento_4 = New System.Windows.Forms.Label()
		Me._Label9_4 = New System.Windows.Forms.Label()
		Me._labAltezzaTaglio_4 = New System.Windows.Forms.Label()
		Me._Label11_4 = New System.Windows.Forms.Label()
		Me._labAltezzaTrasferimento_4 = New System.Windows.Forms.Label()
		Me._Label13_4 = New System.Windows.Forms.Label()
		Me._labAltezzaSfondamento_4 = New System.Windows.Forms.Label()
		Me._Label15_4 = New System.Windows.Forms.Label()
		Me._labTensioneArco_4 = New System.Windows.Forms.Label()
		Me._Label17_4 = New System.Windows.Forms.Label()
		Me._labCorrenteArco_4 = New System.Windows.Forms.Label()
		Me._Label19_4 = New System.Windows.Forms.Label()
		Me._labKerf_4 = New System.Windows.Forms.Label()
		Me._labVelocita_4 = New System.Windows.Forms.Label()
		Me._frmGasPlasma_4 = New System.Windows.Forms.GroupBox()
		Me._txtPressionePreflusso_4 = New System.Windows.Forms.TextBox()
		Me._txtPressioneTaglio_4 = New System.Windows.Forms.TextBox()
		Me._txtPressioneProtezione_4 = New System.Windows.Forms.TextBox()
		Me._txtGasPreflusso_4 = New System.Windows.Forms.TextBox()
		Me._txtGasSchermo_4 = New System.Windows.Forms.TextBox()
		Me._txtGasTaglio_4 = New System.Windows.Forms.TextBox()
		Me._labPlasmaPreflusso_4 = New System.Windows.Forms.Label()
		Me._labGasPreflusso_4 = New System.Windows.Forms.Label()
		Me._labPlasmaTaglio_4 = New System.Windows.Forms.Label()
		Me._labGasTaglio_4 = New System.Windows.Forms.Label()
		Me._labPlasmaProtezione_4 = New System.Windows.Forms.Label()
		Me._labGasSchermo_4 = New System.Windows.Forms.Label()
		Me.labModello = New System.Windows.Forms.Label()
		Me.labTitolo = New System.Windows.Forms.Label()
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label11 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label13 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label15 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label17 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label19 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.cbCorrente = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cbGasUsati = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cbMateriale = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cbSpessore = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cbTipoTaglio = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.frmDatiGenerali = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.frmGasPlasma = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.frmProcesso = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.labAltezzaSfondamento = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labAltezzaTaglio = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labAltezzaTrasferimento = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labCorrenteArco = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labCorrenteNominale = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labGasPreflusso = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labGasSchermo = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labGasTaglio = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labGasUsati = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labInchMm = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labKerf = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labMateriale = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labPlasmaPreflusso = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labPlasmaProtezione = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labPlasmaTaglio = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labRitardoInserzione = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labRitardoMovimento = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labSpessore = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labTempoSfondamento = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labTensioneArco = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labTipoTaglio = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.labVelocita = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.txtAltezzaSfondamento = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtAltezzaTaglio = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtAltezzaTrasferimento = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtCorrenteArco = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtGasPreflusso = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtGasSchermo = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtGasTaglio = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtKerf = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtPressionePreflusso = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtPressioneProtezione = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtPressioneTaglio = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtRitardoInserzione = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtRitardoMovimento = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtTempoSfondamento = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtTensioneArco = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtVelocita = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.frmProcessiTaglio = New System.Windows.Forms.GroupBox()
		Me.txtFunzioneH = New System.Windows.Forms.TextBox()
		CType(Me.MSComm, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.stbPlasmaThermal.SuspendLayout()
		Me.tabStripThermal.SuspendLayout()
		Me._tabStripThermal_TabPage0.SuspendLayout()
		Me._frmProcesso_1.SuspendLayout()
		Me._frmDatiGenerali_1.SuspendLayout()
		Me._frmGasPlasma_1.SuspendLayout()
		Me._tabStripThermal_TabPage1.SuspendLayout()
		Me._frmGasPlasma_2.SuspendLayout()
		Me._frmDatiGenerali_2.SuspendLayout()
		Me._frmProcesso_2.SuspendLayout()
		Me._tabStripThermal_TabPage2.SuspendLayout()
		Me._frmProcesso_3.SuspendLayout()
		Me._frmDatiGenerali_3.SuspendLayout()
		Me._frmGasPlasma_3.SuspendLayout()
		Me._tabStripThermal_TabPage3.SuspendLayout()
		Me._frmProcesso_4.SuspendLayout()
		Me._frmDatiGenerali_4.SuspendLayout()
		Me._frmGasPlasma_4.SuspendLayout()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cbCorrente, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cbGasUsati, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cbMateriale, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cbSpessore, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cbTipoTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.frmDatiGenerali, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.frmGasPlasma, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.frmProcesso, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labAltezzaSfondamento, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labAltezzaTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labAltezzaTrasferimento, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labCorrenteArco, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labCorrenteNominale, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labGasPreflusso, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labGasSchermo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labGasTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labGasUsati, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labInchMm, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labKerf, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labMateriale, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labPlasmaPreflusso, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labPlasmaProtezione, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labPlasmaTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labRitardoInserzione, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labRitardoMovimento, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labSpessore, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labTempoSfondamento, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labTensioneArco, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labTipoTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labVelocita, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAltezzaSfondamento, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAltezzaTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAltezzaTrasferimento, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCorrenteArco, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtGasPreflusso, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtGasSchermo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtGasTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtKerf, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPressionePreflusso, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPressioneProtezione, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPressioneTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtRitardoInserzione, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtRitardoMovimento, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtTempoSfondamento, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtTensioneArco, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtVelocita, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.frmProcessiTaglio.SuspendLayout()
		Me.SuspendLayout()
		'
		'butLaser
		'
		Me.butLaser.BackColor = System.Drawing.SystemColors.Control
		Me.butLaser.Cursor = System.Windows.Forms.Cursors.Default
		Me.butLaser.Enabled = False
		Me.butLaser.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butLaser.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butLaser.Location = New System.Drawing.Point(636, 528)
		Me.butLaser.Name = "butLaser"
		Me.butLaser.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butLaser.Size = New System.Drawing.Size(79, 41)
		Me.butLaser.TabIndex = 250
		Me.butLaser.TabStop = False
		Me.butLaser.Text = "&Laser"
		Me.butLaser.UseVisualStyleBackColor = False
		'
		'MSComm
		'
		Me.MSComm.Enabled = True
		Me.MSComm.Location = New System.Drawing.Point(300, 504)
		Me.MSComm.Name = "MSComm"
		Me.MSComm.OcxState = CType(resources.GetObject("MSComm.OcxState"), System.Windows.Forms.AxHost.State)
		Me.MSComm.Size = New System.Drawing.Size(38, 38)
		Me.MSComm.TabIndex = 251
		'
		'progBarLoader
		'
		Me.progBarLoader.BackColor = System.Drawing.SystemColors.Control
		Me.progBarLoader.Location = New System.Drawing.Point(432, 577)
		Me.progBarLoader.Name = "progBarLoader"
		Me.progBarLoader.Size = New System.Drawing.Size(200, 21)
		Me.progBarLoader.Step = 1
		Me.progBarLoader.Style = System.Windows.Forms.ProgressBarStyle.Continuous
		Me.progBarLoader.TabIndex = 91
		'
		'butMonitor
		'
		Me.butMonitor.BackColor = System.Drawing.SystemColors.Control
		Me.butMonitor.Cursor = System.Windows.Forms.Cursors.Default
		Me.butMonitor.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butMonitor.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butMonitor.Location = New System.Drawing.Point(320, 528)
		Me.butMonitor.Name = "butMonitor"
		Me.butMonitor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butMonitor.Size = New System.Drawing.Size(79, 41)
		Me.butMonitor.TabIndex = 5
		Me.butMonitor.Text = "&Monitor"
		Me.butMonitor.UseVisualStyleBackColor = False
		'
		'butWaterJet
		'
		Me.butWaterJet.BackColor = System.Drawing.SystemColors.Control
		Me.butWaterJet.Cursor = System.Windows.Forms.Cursors.Default
		Me.butWaterJet.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butWaterJet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butWaterJet.Location = New System.Drawing.Point(557, 528)
		Me.butWaterJet.Name = "butWaterJet"
		Me.butWaterJet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butWaterJet.Size = New System.Drawing.Size(79, 41)
		Me.butWaterJet.TabIndex = 2
		Me.butWaterJet.TabStop = False
		Me.butWaterJet.Text = "&WaterJet"
		Me.butWaterJet.UseVisualStyleBackColor = False
		'
		'butOssiTaglio
		'
		Me.butOssiTaglio.BackColor = System.Drawing.SystemColors.Control
		Me.butOssiTaglio.Cursor = System.Windows.Forms.Cursors.Default
		Me.butOssiTaglio.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butOssiTaglio.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butOssiTaglio.Location = New System.Drawing.Point(478, 528)
		Me.butOssiTaglio.Name = "butOssiTaglio"
		Me.butOssiTaglio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butOssiTaglio.Size = New System.Drawing.Size(79, 41)
		Me.butOssiTaglio.TabIndex = 3
		Me.butOssiTaglio.Text = "&OssiTaglio"
		Me.butOssiTaglio.UseVisualStyleBackColor = False
		'
		'butInviaDati
		'
		Me.butInviaDati.BackColor = System.Drawing.SystemColors.Control
		Me.butInviaDati.Cursor = System.Windows.Forms.Cursors.Default
		Me.butInviaDati.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butInviaDati.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butInviaDati.Location = New System.Drawing.Point(714, 528)
		Me.butInviaDati.Name = "butInviaDati"
		Me.butInviaDati.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butInviaDati.Size = New System.Drawing.Size(79, 41)
		Me.butInviaDati.TabIndex = 1
		Me.butInviaDati.Text = "&Invia Dati"
		Me.butInviaDati.UseVisualStyleBackColor = False
		'
		'butF3
		'
		Me.butF3.BackColor = System.Drawing.SystemColors.Control
		Me.butF3.Cursor = System.Windows.Forms.Cursors.Default
		Me.butF3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butF3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butF3.Location = New System.Drawing.Point(162, 528)
		Me.butF3.Name = "butF3"
		Me.butF3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butF3.Size = New System.Drawing.Size(79, 41)
		Me.butF3.TabIndex = 7
		Me.butF3.TabStop = False
		Me.butF3.Text = "[F3]"
		Me.butF3.UseVisualStyleBackColor = False
		Me.butF3.Visible = False
		'
		'butSalva
		'
		Me.butSalva.BackColor = System.Drawing.SystemColors.Control
		Me.butSalva.Cursor = System.Windows.Forms.Cursors.Default
		Me.butSalva.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butSalva.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butSalva.Location = New System.Drawing.Point(83, 528)
		Me.butSalva.Name = "butSalva"
		Me.butSalva.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butSalva.Size = New System.Drawing.Size(79, 41)
		Me.butSalva.TabIndex = 8
		Me.butSalva.Text = "[salva processo]"
		Me.butSalva.UseVisualStyleBackColor = False
		'
		'butFaultInfo
		'
		Me.butFaultInfo.BackColor = System.Drawing.SystemColors.Control
		Me.butFaultInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.butFaultInfo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butFaultInfo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butFaultInfo.Location = New System.Drawing.Point(241, 528)
		Me.butFaultInfo.Name = "butFaultInfo"
		Me.butFaultInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butFaultInfo.Size = New System.Drawing.Size(79, 41)
		Me.butFaultInfo.TabIndex = 6
		Me.butFaultInfo.Text = "In&fo Errori"
		Me.butFaultInfo.UseVisualStyleBackColor = False
		'
		'butPlasma
		'
		Me.butPlasma.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.butPlasma.Cursor = System.Windows.Forms.Cursors.Default
		Me.butPlasma.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butPlasma.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butPlasma.Location = New System.Drawing.Point(399, 528)
		Me.butPlasma.Name = "butPlasma"
		Me.butPlasma.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butPlasma.Size = New System.Drawing.Size(79, 41)
		Me.butPlasma.TabIndex = 4
		Me.butPlasma.TabStop = False
		Me.butPlasma.Text = "&Plasma"
		Me.butPlasma.UseVisualStyleBackColor = False
		'
		'butFactory
		'
		Me.butFactory.BackColor = System.Drawing.SystemColors.Control
		Me.butFactory.Cursor = System.Windows.Forms.Cursors.Default
		Me.butFactory.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butFactory.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butFactory.Location = New System.Drawing.Point(4, 528)
		Me.butFactory.Name = "butFactory"
		Me.butFactory.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butFactory.Size = New System.Drawing.Size(79, 41)
		Me.butFactory.TabIndex = 9
		Me.butFactory.Text = "[  &Resetta Processo]"
		Me.butFactory.UseVisualStyleBackColor = False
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
		Me.Picture1.TabIndex = 89
		Me.Picture1.TabStop = False
		'
		'stbPlasmaThermal
		'
		Me.stbPlasmaThermal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stbPlasmaThermal_Panel1, Me.stbPlasmaThermal_Panel2, Me.stbPlasmaThermal_Panel3, Me.stbPlasmaThermal_Panel4, Me.ToolStripStatusLabel1})
		Me.stbPlasmaThermal.Location = New System.Drawing.Point(0, 575)
		Me.stbPlasmaThermal.Name = "stbPlasmaThermal"
		Me.stbPlasmaThermal.Size = New System.Drawing.Size(800, 25)
		Me.stbPlasmaThermal.TabIndex = 87
		'
		'stbPlasmaThermal_Panel1
		'
		Me.stbPlasmaThermal_Panel1.AutoSize = False
		Me.stbPlasmaThermal_Panel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me.stbPlasmaThermal_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
		Me.stbPlasmaThermal_Panel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stbPlasmaThermal_Panel1.Margin = New System.Windows.Forms.Padding(0)
		Me.stbPlasmaThermal_Panel1.Name = "stbPlasmaThermal_Panel1"
		Me.stbPlasmaThermal_Panel1.Size = New System.Drawing.Size(432, 25)
		Me.stbPlasmaThermal_Panel1.Spring = True
		Me.stbPlasmaThermal_Panel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'stbPlasmaThermal_Panel2
		'
		Me.stbPlasmaThermal_Panel2.AutoSize = False
		Me.stbPlasmaThermal_Panel2.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me.stbPlasmaThermal_Panel2.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
		Me.stbPlasmaThermal_Panel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stbPlasmaThermal_Panel2.Margin = New System.Windows.Forms.Padding(0)
		Me.stbPlasmaThermal_Panel2.Name = "stbPlasmaThermal_Panel2"
		Me.stbPlasmaThermal_Panel2.Size = New System.Drawing.Size(201, 25)
		'
		'stbPlasmaThermal_Panel3
		'
		Me.stbPlasmaThermal_Panel3.AutoSize = False
		Me.stbPlasmaThermal_Panel3.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me.stbPlasmaThermal_Panel3.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
		Me.stbPlasmaThermal_Panel3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stbPlasmaThermal_Panel3.Margin = New System.Windows.Forms.Padding(0)
		Me.stbPlasmaThermal_Panel3.Name = "stbPlasmaThermal_Panel3"
		Me.stbPlasmaThermal_Panel3.Size = New System.Drawing.Size(71, 25)
		Me.stbPlasmaThermal_Panel3.Text = "22:45"
		Me.stbPlasmaThermal_Panel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.stbPlasmaThermal_Panel3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
		'
		'stbPlasmaThermal_Panel4
		'
		Me.stbPlasmaThermal_Panel4.AutoSize = False
		Me.stbPlasmaThermal_Panel4.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me.stbPlasmaThermal_Panel4.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
		Me.stbPlasmaThermal_Panel4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stbPlasmaThermal_Panel4.Margin = New System.Windows.Forms.Padding(0)
		Me.stbPlasmaThermal_Panel4.Name = "stbPlasmaThermal_Panel4"
		Me.stbPlasmaThermal_Panel4.Size = New System.Drawing.Size(81, 25)
		Me.stbPlasmaThermal_Panel4.Text = "17-Feb-15"
		Me.stbPlasmaThermal_Panel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.stbPlasmaThermal_Panel4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
		'
		'ToolStripStatusLabel1
		'
		Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
		Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 13)
		Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
		'
		'tabStripThermal
		'
		Me.tabStripThermal.Controls.Add(Me._tabStripThermal_TabPage0)
		Me.tabStripThermal.Controls.Add(Me._tabStripThermal_TabPage1)
		Me.tabStripThermal.Controls.Add(Me._tabStripThermal_TabPage2)
		Me.tabStripThermal.Controls.Add(Me._tabStripThermal_TabPage3)
		Me.tabStripThermal.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tabStripThermal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.tabStripThermal.ItemSize = New System.Drawing.Size(194, 30)
		Me.tabStripThermal.Location = New System.Drawing.Point(7, 48)
		Me.tabStripThermal.Name = "tabStripThermal"
		Me.tabStripThermal.SelectedIndex = 0
		Me.tabStripThermal.Size = New System.Drawing.Size(780, 408)
		Me.tabStripThermal.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
		Me.tabStripThermal.TabIndex = 92
		Me.tabStripThermal.TabStop = False
		'
		'_tabStripThermal_TabPage0
		'
		Me._tabStripThermal_TabPage0.BackColor = System.Drawing.SystemColors.Control
		Me._tabStripThermal_TabPage0.Controls.Add(Me._frmProcesso_1)
		Me._tabStripThermal_TabPage0.Controls.Add(Me._frmDatiGenerali_1)
		Me._tabStripThermal_TabPage0.Controls.Add(Me._frmGasPlasma_1)
		Me._tabStripThermal_TabPage0.Location = New System.Drawing.Point(4, 34)
		Me._tabStripThermal_TabPage0.Name = "_tabStripThermal_TabPage0"
		Me._tabStripThermal_TabPage0.Size = New System.Drawing.Size(772, 370)
		Me._tabStripThermal_TabPage0.TabIndex = 0
		Me._tabStripThermal_TabPage0.Text = "PLASMA 1"
		'
		'_frmProcesso_1
		'
		Me._frmProcesso_1.BackColor = System.Drawing.SystemColors.Control
		Me._frmProcesso_1.Controls.Add(Me._cbSpessore_1)
		Me._frmProcesso_1.Controls.Add(Me._cbGasUsati_1)
		Me._frmProcesso_1.Controls.Add(Me._cbMateriale_1)
		Me._frmProcesso_1.Controls.Add(Me._cbCorrente_1)
		Me._frmProcesso_1.Controls.Add(Me._cbTipoTaglio_1)
		Me._frmProcesso_1.Controls.Add(Me._labMateriale_1)
		Me._frmProcesso_1.Controls.Add(Me._labGasUsati_1)
		Me._frmProcesso_1.Controls.Add(Me._labSpessore_1)
		Me._frmProcesso_1.Controls.Add(Me._labCorrenteNominale_1)
		Me._frmProcesso_1.Controls.Add(Me._labTipoTaglio_1)
		Me._frmProcesso_1.Controls.Add(Me._labInchMm_1)
		Me._frmProcesso_1.Controls.Add(Me._Label2_1)
		Me._frmProcesso_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmProcesso_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmProcesso.SetIndex(Me._frmProcesso_1, CType(1, Short))
		Me._frmProcesso_1.Location = New System.Drawing.Point(5, 3)
		Me._frmProcesso_1.Name = "_frmProcesso_1"
		Me._frmProcesso_1.Padding = New System.Windows.Forms.Padding(0)
		Me._frmProcesso_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmProcesso_1.Size = New System.Drawing.Size(387, 208)
		Me._frmProcesso_1.TabIndex = 93
		Me._frmProcesso_1.TabStop = False
		Me._frmProcesso_1.Text = "Selezione Processo"
		'
		'_cbSpessore_1
		'
		Me._cbSpessore_1.BackColor = System.Drawing.SystemColors.Window
		Me._cbSpessore_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbSpessore_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbSpessore_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbSpessore.SetIndex(Me._cbSpessore_1, CType(1, Short))
		Me._cbSpessore_1.Location = New System.Drawing.Point(135, 51)
		Me._cbSpessore_1.Name = "_cbSpessore_1"
		Me._cbSpessore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbSpessore_1.Size = New System.Drawing.Size(188, 26)
		Me._cbSpessore_1.TabIndex = 11
		Me._cbSpessore_1.Text = "10mm"
		'
		'_cbGasUsati_1
		'
		Me._cbGasUsati_1.BackColor = System.Drawing.SystemColors.Window
		Me._cbGasUsati_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbGasUsati_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbGasUsati_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbGasUsati.SetIndex(Me._cbGasUsati_1, CType(1, Short))
		Me._cbGasUsati_1.Location = New System.Drawing.Point(135, 88)
		Me._cbGasUsati_1.Name = "_cbGasUsati_1"
		Me._cbGasUsati_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbGasUsati_1.Size = New System.Drawing.Size(188, 26)
		Me._cbGasUsati_1.Sorted = True
		Me._cbGasUsati_1.TabIndex = 12
		Me._cbGasUsati_1.Text = "N2/H2O"
		'
		'_cbMateriale_1
		'
		Me._cbMateriale_1.BackColor = System.Drawing.SystemColors.Window
		Me._cbMateriale_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbMateriale_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbMateriale_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbMateriale.SetIndex(Me._cbMateriale_1, CType(1, Short))
		Me._cbMateriale_1.Location = New System.Drawing.Point(135, 14)
		Me._cbMateriale_1.Name = "_cbMateriale_1"
		Me._cbMateriale_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbMateriale_1.Size = New System.Drawing.Size(188, 26)
		Me._cbMateriale_1.TabIndex = 10
		Me._cbMateriale_1.Text = "Stainless Steel"
		'
		'_cbCorrente_1
		'
		Me._cbCorrente_1.BackColor = System.Drawing.SystemColors.Window
		Me._cbCorrente_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbCorrente_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbCorrente_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbCorrente.SetIndex(Me._cbCorrente_1, CType(1, Short))
		Me._cbCorrente_1.Location = New System.Drawing.Point(135, 125)
		Me._cbCorrente_1.Name = "_cbCorrente_1"
		Me._cbCorrente_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbCorrente_1.Size = New System.Drawing.Size(188, 26)
		Me._cbCorrente_1.TabIndex = 13
		Me._cbCorrente_1.Text = "70A"
		'
		'_cbTipoTaglio_1
		'
		Me._cbTipoTaglio_1.BackColor = System.Drawing.SystemColors.Window
		Me._cbTipoTaglio_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbTipoTaglio_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbTipoTaglio_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbTipoTaglio.SetIndex(Me._cbTipoTaglio_1, CType(1, Short))
		Me._cbTipoTaglio_1.Items.AddRange(New Object() {"Best", "Edge Start", "Fasted", "Max Pierce", "Robotic/Bevel"})
		Me._cbTipoTaglio_1.Location = New System.Drawing.Point(135, 162)
		Me._cbTipoTaglio_1.Name = "_cbTipoTaglio_1"
		Me._cbTipoTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbTipoTaglio_1.Size = New System.Drawing.Size(188, 26)
		Me._cbTipoTaglio_1.Sorted = True
		Me._cbTipoTaglio_1.TabIndex = 14
		Me._cbTipoTaglio_1.Text = "Fastest"
		'
		'_labMateriale_1
		'
		Me._labMateriale_1.BackColor = System.Drawing.SystemColors.Control
		Me._labMateriale_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labMateriale_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labMateriale_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labMateriale.SetIndex(Me._labMateriale_1, CType(1, Short))
		Me._labMateriale_1.Location = New System.Drawing.Point(9, 15)
		Me._labMateriale_1.Name = "_labMateriale_1"
		Me._labMateriale_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labMateriale_1.Size = New System.Drawing.Size(123, 21)
		Me._labMateriale_1.TabIndex = 100
		Me._labMateriale_1.Text = "Materiale"
		Me._labMateriale_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labGasUsati_1
		'
		Me._labGasUsati_1.BackColor = System.Drawing.SystemColors.Control
		Me._labGasUsati_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasUsati_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasUsati_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasUsati.SetIndex(Me._labGasUsati_1, CType(1, Short))
		Me._labGasUsati_1.Location = New System.Drawing.Point(9, 89)
		Me._labGasUsati_1.Name = "_labGasUsati_1"
		Me._labGasUsati_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasUsati_1.Size = New System.Drawing.Size(123, 21)
		Me._labGasUsati_1.TabIndex = 99
		Me._labGasUsati_1.Text = "GAS Utilizzati"
		Me._labGasUsati_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labSpessore_1
		'
		Me._labSpessore_1.BackColor = System.Drawing.SystemColors.Control
		Me._labSpessore_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSpessore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSpessore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSpessore.SetIndex(Me._labSpessore_1, CType(1, Short))
		Me._labSpessore_1.Location = New System.Drawing.Point(9, 52)
		Me._labSpessore_1.Name = "_labSpessore_1"
		Me._labSpessore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSpessore_1.Size = New System.Drawing.Size(123, 21)
		Me._labSpessore_1.TabIndex = 98
		Me._labSpessore_1.Text = "Spessore"
		Me._labSpessore_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labCorrenteNominale_1
		'
		Me._labCorrenteNominale_1.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteNominale_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteNominale_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteNominale_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteNominale.SetIndex(Me._labCorrenteNominale_1, CType(1, Short))
		Me._labCorrenteNominale_1.Location = New System.Drawing.Point(9, 126)
		Me._labCorrenteNominale_1.Name = "_labCorrenteNominale_1"
		Me._labCorrenteNominale_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteNominale_1.Size = New System.Drawing.Size(123, 21)
		Me._labCorrenteNominale_1.TabIndex = 97
		Me._labCorrenteNominale_1.Text = "Corrente"
		Me._labCorrenteNominale_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labTipoTaglio_1
		'
		Me._labTipoTaglio_1.BackColor = System.Drawing.SystemColors.Control
		Me._labTipoTaglio_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTipoTaglio_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTipoTaglio_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTipoTaglio.SetIndex(Me._labTipoTaglio_1, CType(1, Short))
		Me._labTipoTaglio_1.Location = New System.Drawing.Point(9, 163)
		Me._labTipoTaglio_1.Name = "_labTipoTaglio_1"
		Me._labTipoTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTipoTaglio_1.Size = New System.Drawing.Size(123, 21)
		Me._labTipoTaglio_1.TabIndex = 96
		Me._labTipoTaglio_1.Text = "Tipo di Taglio"
		Me._labTipoTaglio_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labInchMm_1
		'
		Me._labInchMm_1.BackColor = System.Drawing.SystemColors.Control
		Me._labInchMm_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labInchMm_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labInchMm_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labInchMm.SetIndex(Me._labInchMm_1, CType(1, Short))
		Me._labInchMm_1.Location = New System.Drawing.Point(331, 52)
		Me._labInchMm_1.Name = "_labInchMm_1"
		Me._labInchMm_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labInchMm_1.Size = New System.Drawing.Size(49, 21)
		Me._labInchMm_1.TabIndex = 95
		Me._labInchMm_1.Text = "mm"
		Me._labInchMm_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_Label2_1
		'
		Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
		Me._Label2_1.Location = New System.Drawing.Point(331, 126)
		Me._Label2_1.Name = "_Label2_1"
		Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_1.Size = New System.Drawing.Size(49, 21)
		Me._Label2_1.TabIndex = 94
		Me._Label2_1.Text = "amp"
		Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_frmDatiGenerali_1
		'
		Me._frmDatiGenerali_1.BackColor = System.Drawing.SystemColors.Control
		Me._frmDatiGenerali_1.Controls.Add(Me._txtVelocita_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtKerf_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtTempoSfondamento_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtRitardoInserzione_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtRitardoMovimento_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtAltezzaTaglio_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtAltezzaTrasferimento_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtAltezzaSfondamento_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtTensioneArco_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtCorrenteArco_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labVelocita_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labKerf_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._Label19_0)
		Me._frmDatiGenerali_1.Controls.Add(Me._labCorrenteArco_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._Label17_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labTensioneArco_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._Label15_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labAltezzaSfondamento_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._Label13_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labAltezzaTrasferimento_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._Label11_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labAltezzaTaglio_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._Label9_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labRitardoMovimento_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._Label7_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labRitardoInserzione_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._Label5_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labTempoSfondamento_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._Label3_1)
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
		InitializeComponentPart6()
	End Sub
#End Region 
End Class
