Partial Class frmKjellberg
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKjellberg))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.butLaser = New System.Windows.Forms.Button()
        Me.MSComm = New AxMSCommLib.AxMSComm()
        Me.butMonitor = New System.Windows.Forms.Button()
        Me.butWaterJet = New System.Windows.Forms.Button()
        Me.butOssiTaglio = New System.Windows.Forms.Button()
        Me.butInviaDati = New System.Windows.Forms.Button()
        Me.butPartiDiUsura = New System.Windows.Forms.Button()
        Me.butSalva = New System.Windows.Forms.Button()
        Me.butFaultInfo = New System.Windows.Forms.Button()
        Me.butPlasma = New System.Windows.Forms.Button()
        Me.butFactory = New System.Windows.Forms.Button()
        Me.stbPlasmaKjellberg = New System.Windows.Forms.StatusStrip()
        Me.stbPlasmaKjellberg_Panel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.stbPlasmaKjellberg_Panel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.stbPlasmaKjellberg_Panel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.stbPlasmaKjellberg_Panel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tabStripKjellberg = New System.Windows.Forms.TabControl()
        Me._tabStripKjellberg_TabPage0 = New System.Windows.Forms.TabPage()
        Me._frmProcesso_1 = New System.Windows.Forms.GroupBox()
        Me._cbSpessore_1 = New System.Windows.Forms.ComboBox()
        Me._cbMateriale_1 = New System.Windows.Forms.ComboBox()
        Me._cbCorrente_1 = New System.Windows.Forms.ComboBox()
        Me._cbTipoTaglio_1 = New System.Windows.Forms.ComboBox()
        Me._labMateriale_1 = New System.Windows.Forms.Label()
        Me._labTipoTaglio_1 = New System.Windows.Forms.Label()
        Me._labSpessore_1 = New System.Windows.Forms.Label()
        Me._labCorrenteNominale_1 = New System.Windows.Forms.Label()
        Me._labMm_1 = New System.Windows.Forms.Label()
        Me._Label2_1 = New System.Windows.Forms.Label()
        Me._frmDatiGenerali_1 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me._txtVelocita_1 = New System.Windows.Forms.TextBox()
        Me._txtKerf_1 = New System.Windows.Forms.TextBox()
        Me._txtRitardoSfondamento_1 = New System.Windows.Forms.TextBox()
        Me._txtCorrenteSpigolo_1 = New System.Windows.Forms.TextBox()
        Me._txtAltezzaSfondamento_1 = New System.Windows.Forms.TextBox()
        Me._txtAltezzaInnesco_1 = New System.Windows.Forms.TextBox()
        Me._txtTensioneArco_1 = New System.Windows.Forms.TextBox()
        Me._txtCorrenteArco_1 = New System.Windows.Forms.TextBox()
        Me._labVelocita_1 = New System.Windows.Forms.Label()
        Me._labKerf_1 = New System.Windows.Forms.Label()
        Me._Label19_0 = New System.Windows.Forms.Label()
        Me._labCorrenteArco_1 = New System.Windows.Forms.Label()
        Me._Label17_1 = New System.Windows.Forms.Label()
        Me._labTensioneArco_1 = New System.Windows.Forms.Label()
        Me._Label15_1 = New System.Windows.Forms.Label()
        Me._labAltezzaInnesco_1 = New System.Windows.Forms.Label()
        Me._labAltezzaTaglio_1 = New System.Windows.Forms.Label()
        Me._Label13_1 = New System.Windows.Forms.Label()
        Me._labAltezzaSfondamento_1 = New System.Windows.Forms.Label()
        Me._Label11_1 = New System.Windows.Forms.Label()
        Me._labCorrenteSpigolo_1 = New System.Windows.Forms.Label()
        Me._Label9_1 = New System.Windows.Forms.Label()
        Me._Label7_1 = New System.Windows.Forms.Label()
        Me._labRitardoSfondamento_1 = New System.Windows.Forms.Label()
        Me._Label1_1 = New System.Windows.Forms.Label()
        Me._txtAltezzaTaglio_1 = New System.Windows.Forms.TextBox()
        Me._labRitardoInserzioneHCS_1 = New System.Windows.Forms.Label()
        Me._txtRitardoInserzioneHCS_1 = New System.Windows.Forms.TextBox()
        Me._labRitardoMovimentoHCS_1 = New System.Windows.Forms.Label()
        Me._txtRitardoMovimentoHCS_1 = New System.Windows.Forms.TextBox()
        Me._frmGasPlasma_1 = New System.Windows.Forms.GroupBox()
        Me._txtGasPG2_1 = New System.Windows.Forms.TextBox()
        Me._txtGasPG3_1 = New System.Windows.Forms.TextBox()
        Me._txtGasPG1_1 = New System.Windows.Forms.TextBox()
        Me._txtPressionePG3_1 = New System.Windows.Forms.TextBox()
        Me._txtPressionePG2_1 = New System.Windows.Forms.TextBox()
        Me._txtPressionePG1_1 = New System.Windows.Forms.TextBox()
        Me._labPlasmaPG3_1 = New System.Windows.Forms.Label()
        Me._labPlasmaPG2_1 = New System.Windows.Forms.Label()
        Me._labPlasmaPG1_1 = New System.Windows.Forms.Label()
        Me._labPlasmaWG1_1 = New System.Windows.Forms.Label()
        Me._labPlasmaWG2_1 = New System.Windows.Forms.Label()
        Me._txtGasWG1_1 = New System.Windows.Forms.TextBox()
        Me._txtGasWG2_1 = New System.Windows.Forms.TextBox()
        Me._txtPressioneWG1_1 = New System.Windows.Forms.TextBox()
        Me._txtPressioneWG2_1 = New System.Windows.Forms.TextBox()
        Me._labIgnitionGasZG_1 = New System.Windows.Forms.Label()
        Me._txtIgnitionGasZG_1 = New System.Windows.Forms.TextBox()
        Me._tabStripKjellberg_TabPage1 = New System.Windows.Forms.TabPage()
        Me._frmGasPlasma_2 = New System.Windows.Forms.GroupBox()
        Me._txtPressionePG1_2 = New System.Windows.Forms.TextBox()
        Me._txtPressionePG2_2 = New System.Windows.Forms.TextBox()
        Me._txtPressionePG3_2 = New System.Windows.Forms.TextBox()
        Me._txtGasPG1_2 = New System.Windows.Forms.TextBox()
        Me._txtGasPG3_2 = New System.Windows.Forms.TextBox()
        Me._txtGasPG2_2 = New System.Windows.Forms.TextBox()
        Me._labPlasmaPG1_2 = New System.Windows.Forms.Label()
        Me._labPlasmaPG2_2 = New System.Windows.Forms.Label()
        Me._labPlasmaPG3_2 = New System.Windows.Forms.Label()
        Me._labPlasmaWG1_2 = New System.Windows.Forms.Label()
        Me._labPlasmaWG2_2 = New System.Windows.Forms.Label()
        Me._txtGasWG1_2 = New System.Windows.Forms.TextBox()
        Me._txtGasWG2_2 = New System.Windows.Forms.TextBox()
        Me._txtPressioneWG1_2 = New System.Windows.Forms.TextBox()
        Me._txtPressioneWG2_2 = New System.Windows.Forms.TextBox()
        Me._labIgnitionGasZG_2 = New System.Windows.Forms.Label()
        Me._txtIgnitionGasZG_2 = New System.Windows.Forms.TextBox()
        Me._frmDatiGenerali_2 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me._txtCorrenteArco_2 = New System.Windows.Forms.TextBox()
        Me._txtTensioneArco_2 = New System.Windows.Forms.TextBox()
        Me._txtAltezzaInnesco_2 = New System.Windows.Forms.TextBox()
        Me._txtAltezzaSfondamento_2 = New System.Windows.Forms.TextBox()
        Me._txtCorrenteSpigolo_2 = New System.Windows.Forms.TextBox()
        Me._txtRitardoSfondamento_2 = New System.Windows.Forms.TextBox()
        Me._txtKerf_2 = New System.Windows.Forms.TextBox()
        Me._txtVelocita_2 = New System.Windows.Forms.TextBox()
        Me._Label1_2 = New System.Windows.Forms.Label()
        Me._labRitardoSfondamento_2 = New System.Windows.Forms.Label()
        Me._Label5_2 = New System.Windows.Forms.Label()
        Me._Label9_2 = New System.Windows.Forms.Label()
        Me._labCorrenteSpigolo_2 = New System.Windows.Forms.Label()
        Me._Label11_2 = New System.Windows.Forms.Label()
        Me._labAltezzaSfondamento_2 = New System.Windows.Forms.Label()
        Me._Label13_2 = New System.Windows.Forms.Label()
        Me._labAltezzaInnesco_2 = New System.Windows.Forms.Label()
        Me._Label15_2 = New System.Windows.Forms.Label()
        Me._labTensioneArco_2 = New System.Windows.Forms.Label()
        Me._Label17_2 = New System.Windows.Forms.Label()
        Me._labCorrenteArco_2 = New System.Windows.Forms.Label()
        Me._Label19_2 = New System.Windows.Forms.Label()
        Me._labKerf_2 = New System.Windows.Forms.Label()
        Me._labVelocita_2 = New System.Windows.Forms.Label()
        Me._txtAltezzaTaglio_2 = New System.Windows.Forms.TextBox()
        Me._labAltezzaTaglio_2 = New System.Windows.Forms.Label()
        Me._labRitardoInserzioneHCS_2 = New System.Windows.Forms.Label()
        Me._txtRitardoInserzioneHCS_2 = New System.Windows.Forms.TextBox()
        Me._labRitardoMovimentoHCS_2 = New System.Windows.Forms.Label()
        Me._txtRitardoMovimentoHCS_2 = New System.Windows.Forms.TextBox()
        Me._frmProcesso_2 = New System.Windows.Forms.GroupBox()
        Me._cbTipoTaglio_2 = New System.Windows.Forms.ComboBox()
        Me._cbCorrente_2 = New System.Windows.Forms.ComboBox()
        Me._cbMateriale_2 = New System.Windows.Forms.ComboBox()
        Me._cbSpessore_2 = New System.Windows.Forms.ComboBox()
        Me._Label2_2 = New System.Windows.Forms.Label()
        Me._labMm_2 = New System.Windows.Forms.Label()
        Me._labTipoTaglio_2 = New System.Windows.Forms.Label()
        Me._labCorrenteNominale_2 = New System.Windows.Forms.Label()
        Me._labSpessore_2 = New System.Windows.Forms.Label()
        Me._labMateriale_2 = New System.Windows.Forms.Label()
        Me._tabStripKjellberg_TabPage2 = New System.Windows.Forms.TabPage()
        Me._frmProcesso_3 = New System.Windows.Forms.GroupBox()
        Me._cbTipoTaglio_3 = New System.Windows.Forms.ComboBox()
        Me._cbCorrente_3 = New System.Windows.Forms.ComboBox()
        Me._cbMateriale_3 = New System.Windows.Forms.ComboBox()
        Me._cbGasUsati_3 = New System.Windows.Forms.ComboBox()
        Me._cbSpessore_3 = New System.Windows.Forms.ComboBox()
        Me._Label2_3 = New System.Windows.Forms.Label()
        Me._labMm_3 = New System.Windows.Forms.Label()
        Me._labTipoTaglio_3 = New System.Windows.Forms.Label()
        Me._labCorrenteNominale_3 = New System.Windows.Forms.Label()
        Me._labSpessore_3 = New System.Windows.Forms.Label()
        Me._labMateriale_3 = New System.Windows.Forms.Label()
        Me._frmDatiGenerali_3 = New System.Windows.Forms.GroupBox()
        Me._txtCorrenteArco_3 = New System.Windows.Forms.TextBox()
        Me._txtTensioneArco_3 = New System.Windows.Forms.TextBox()
        Me._txtAltezzaInnesco_3 = New System.Windows.Forms.TextBox()
        Me._txtAltezzaSfondamento_3 = New System.Windows.Forms.TextBox()
        Me._txtCorrenteSpigolo_3 = New System.Windows.Forms.TextBox()
        Me._txtRitardoControlloAltezza_3 = New System.Windows.Forms.TextBox()
        Me._txtRitardoSfondamento_3 = New System.Windows.Forms.TextBox()
        Me._txtKerf_3 = New System.Windows.Forms.TextBox()
        Me._txtVelocita_3 = New System.Windows.Forms.TextBox()
        Me._Label1_3 = New System.Windows.Forms.Label()
        Me._Label3_3 = New System.Windows.Forms.Label()
        Me._labRitardoSfondamento_3 = New System.Windows.Forms.Label()
        Me._Label5_3 = New System.Windows.Forms.Label()
        Me._labRitardoControlloAltezza_3 = New System.Windows.Forms.Label()
        Me._Label9_3 = New System.Windows.Forms.Label()
        Me._labCorrenteSpigolo_3 = New System.Windows.Forms.Label()
        Me._Label11_3 = New System.Windows.Forms.Label()
        Me._labAltezzaSfondamento_3 = New System.Windows.Forms.Label()
        Me._Label13_3 = New System.Windows.Forms.Label()
        Me._labAltezzaInnesco_3 = New System.Windows.Forms.Label()
        Me._Label15_3 = New System.Windows.Forms.Label()
        Me._labTensioneArco_3 = New System.Windows.Forms.Label()
        Me._Label17_3 = New System.Windows.Forms.Label()
        Me._labCorrenteArco_3 = New System.Windows.Forms.Label()
        Me._Label19_3 = New System.Windows.Forms.Label()
        Me._labKerf_3 = New System.Windows.Forms.Label()
        Me._labVelocita_3 = New System.Windows.Forms.Label()
        Me._frmGasPlasma_3 = New System.Windows.Forms.GroupBox()
        Me._txtPressionePG1_3 = New System.Windows.Forms.TextBox()
        Me._txtPressionePG2_3 = New System.Windows.Forms.TextBox()
        Me._txtPressionePG3_3 = New System.Windows.Forms.TextBox()
        Me._txtGasPG1_3 = New System.Windows.Forms.TextBox()
        Me._txtGasPG3_3 = New System.Windows.Forms.TextBox()
        Me._txtGasPG2_3 = New System.Windows.Forms.TextBox()
        Me._labPlasmaPG1_3 = New System.Windows.Forms.Label()
        Me._labPlasmaPG2_3 = New System.Windows.Forms.Label()
        Me._labPlasmaPG3_3 = New System.Windows.Forms.Label()
        Me._tabStripKjellberg_TabPage3 = New System.Windows.Forms.TabPage()
        Me._frmProcesso_4 = New System.Windows.Forms.GroupBox()
        Me._cbTipoTaglio_4 = New System.Windows.Forms.ComboBox()
        Me._cbCorrente_4 = New System.Windows.Forms.ComboBox()
        Me._cbMateriale_4 = New System.Windows.Forms.ComboBox()
        Me._cbGasUsati_4 = New System.Windows.Forms.ComboBox()
        Me._cbSpessore_4 = New System.Windows.Forms.ComboBox()
        Me._Label2_4 = New System.Windows.Forms.Label()
        Me._labIMm_4 = New System.Windows.Forms.Label()
        Me._labTipoTaglio_4 = New System.Windows.Forms.Label()
        Me._labCorrenteNominale_4 = New System.Windows.Forms.Label()
        Me._labSpessore_4 = New System.Windows.Forms.Label()
        Me._labMateriale_4 = New System.Windows.Forms.Label()
        Me._frmDatiGenerali_4 = New System.Windows.Forms.GroupBox()
        Me._txtCorrenteArco_4 = New System.Windows.Forms.TextBox()
        Me._txtTensioneArco_4 = New System.Windows.Forms.TextBox()
        Me._txtAltezzaInnesco_4 = New System.Windows.Forms.TextBox()
        Me._txtAltezzaSfondamento_4 = New System.Windows.Forms.TextBox()
        Me._txtCorrenteSpigolo_4 = New System.Windows.Forms.TextBox()
        Me._txtRitardoControlloAltezza_4 = New System.Windows.Forms.TextBox()
        Me._txtRitardoSfondamento_4 = New System.Windows.Forms.TextBox()
        Me._txtKerf_4 = New System.Windows.Forms.TextBox()
        Me._txtVelocita_4 = New System.Windows.Forms.TextBox()
        Me._Label1_4 = New System.Windows.Forms.Label()
        Me._Label3_4 = New System.Windows.Forms.Label()
        Me._labRitardoSfondamento_4 = New System.Windows.Forms.Label()
        Me._Label5_4 = New System.Windows.Forms.Label()
        Me._labRitardoControlloAltezza_4 = New System.Windows.Forms.Label()
        Me._Label9_4 = New System.Windows.Forms.Label()
        Me._labCorrenteSpigolo_4 = New System.Windows.Forms.Label()
        Me._Label11_4 = New System.Windows.Forms.Label()
        Me._labAltezzaSfondamento_4 = New System.Windows.Forms.Label()
        Me._Label13_4 = New System.Windows.Forms.Label()
        Me._labAltezzaInnesco_4 = New System.Windows.Forms.Label()
        Me._Label15_4 = New System.Windows.Forms.Label()
        Me._labTensioneArco_4 = New System.Windows.Forms.Label()
        Me._Label17_4 = New System.Windows.Forms.Label()
        Me._labCorrenteArco_4 = New System.Windows.Forms.Label()
        Me._Label19_4 = New System.Windows.Forms.Label()
        Me._labKerf_4 = New System.Windows.Forms.Label()
        Me._labVelocita_4 = New System.Windows.Forms.Label()
        Me._frmGasPlasma_4 = New System.Windows.Forms.GroupBox()
        Me._txtPressionePG1_4 = New System.Windows.Forms.TextBox()
        Me._txtPressionePG2_4 = New System.Windows.Forms.TextBox()
        Me._txtPressionePG3_4 = New System.Windows.Forms.TextBox()
        Me._txtGasPG1_4 = New System.Windows.Forms.TextBox()
        Me._txtGasPG3_4 = New System.Windows.Forms.TextBox()
        Me._txtGasPG2_4 = New System.Windows.Forms.TextBox()
        Me._labPlasmaPG1_4 = New System.Windows.Forms.Label()
        Me._labPlasmaPG2_4 = New System.Windows.Forms.Label()
        Me._labPlasmaPG3_4 = New System.Windows.Forms.Label()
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
        Me.labAltezzaInnesco = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labCorrenteSpigolo = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labAltezzaSfondamento = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labCorrenteArco = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labCorrenteNominale = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labGasPreflusso = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labGasSchermo = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labGasTaglio = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labGasUsati = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labMm = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labKerf = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labMateriale = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labRitardoInserzione = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labRitardoControlloAltezza = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labSpessore = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labRitardoSfondamento = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labTensioneArco = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labTipoTaglio = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labVelocita = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txtAltezzaInnesco = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtCorrenteSpigolo = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtAltezzaSfondamento = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtCorrenteArco = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtKerf = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.labPlasmaPG1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labPlasmaPG2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labPlasmaPG3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txtGasPG1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtGasPG2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtGasPG3 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtPressionePG1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtPressionePG2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtPressionePG3 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtRitardoInserzione = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtRitardoControlloAltezza = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtRitardoSfondamento = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtTensioneArco = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtVelocita = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.frmProcessiTaglio = New System.Windows.Forms.GroupBox()
        Me.txtFunzioneH = New System.Windows.Forms.TextBox()
        Me.labPlasmaWG1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labPlasmaWG2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txtGasWG1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtGasWG2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtPressioneWG1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtPressioneWG2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.labIgnitionGasZG = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txtIgnitionGasZG = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.labAltezzaTaglio = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txtAltezzaTaglio = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.labRitardoInserzioneHCS = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txtRitardoInserzioneHCS = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.labRitardoMovimentoHCS = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txtRitardoMovimentoHCS = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        CType(Me.MSComm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.stbPlasmaKjellberg.SuspendLayout()
        Me.tabStripKjellberg.SuspendLayout()
        Me._tabStripKjellberg_TabPage0.SuspendLayout()
        Me._frmProcesso_1.SuspendLayout()
        Me._frmDatiGenerali_1.SuspendLayout()
        Me._frmGasPlasma_1.SuspendLayout()
        Me._tabStripKjellberg_TabPage1.SuspendLayout()
        Me._frmGasPlasma_2.SuspendLayout()
        Me._frmDatiGenerali_2.SuspendLayout()
        Me._frmProcesso_2.SuspendLayout()
        Me._tabStripKjellberg_TabPage2.SuspendLayout()
        Me._frmProcesso_3.SuspendLayout()
        Me._frmDatiGenerali_3.SuspendLayout()
        Me._frmGasPlasma_3.SuspendLayout()
        Me._tabStripKjellberg_TabPage3.SuspendLayout()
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
        CType(Me.labAltezzaInnesco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labCorrenteSpigolo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labAltezzaSfondamento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labCorrenteArco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labCorrenteNominale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labGasPreflusso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labGasSchermo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labGasTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labGasUsati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labMm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labKerf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labMateriale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labRitardoInserzione, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labRitardoControlloAltezza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labSpessore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labRitardoSfondamento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labTensioneArco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labTipoTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labVelocita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAltezzaInnesco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCorrenteSpigolo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAltezzaSfondamento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCorrenteArco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKerf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labPlasmaPG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labPlasmaPG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labPlasmaPG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGasPG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGasPG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGasPG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPressionePG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPressionePG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPressionePG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRitardoInserzione, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRitardoControlloAltezza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRitardoSfondamento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTensioneArco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVelocita, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmProcessiTaglio.SuspendLayout()
        CType(Me.labPlasmaWG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labPlasmaWG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGasWG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGasWG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPressioneWG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPressioneWG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labIgnitionGasZG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIgnitionGasZG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labAltezzaTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAltezzaTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labRitardoInserzioneHCS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRitardoInserzioneHCS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labRitardoMovimentoHCS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRitardoMovimentoHCS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'butLaser
        '
        Me.butLaser.BackColor = System.Drawing.SystemColors.Control
        Me.butLaser.Cursor = System.Windows.Forms.Cursors.Default
        Me.butLaser.Enabled = False
        Me.butLaser.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        'butMonitor
        '
        Me.butMonitor.BackColor = System.Drawing.SystemColors.Control
        Me.butMonitor.Cursor = System.Windows.Forms.Cursors.Default
        Me.butMonitor.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.butWaterJet.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.butOssiTaglio.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.butInviaDati.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butInviaDati.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butInviaDati.Location = New System.Drawing.Point(714, 528)
        Me.butInviaDati.Name = "butInviaDati"
        Me.butInviaDati.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butInviaDati.Size = New System.Drawing.Size(79, 41)
        Me.butInviaDati.TabIndex = 1
        Me.butInviaDati.Text = "&Invia Dati"
        Me.butInviaDati.UseVisualStyleBackColor = False
        '
        'butPartiDiUsura
        '
        Me.butPartiDiUsura.BackColor = System.Drawing.SystemColors.Control
        Me.butPartiDiUsura.Cursor = System.Windows.Forms.Cursors.Default
        Me.butPartiDiUsura.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butPartiDiUsura.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butPartiDiUsura.Location = New System.Drawing.Point(162, 528)
        Me.butPartiDiUsura.Name = "butPartiDiUsura"
        Me.butPartiDiUsura.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butPartiDiUsura.Size = New System.Drawing.Size(79, 41)
        Me.butPartiDiUsura.TabIndex = 7
        Me.butPartiDiUsura.Text = "Parti di Usura"
        Me.butPartiDiUsura.UseVisualStyleBackColor = False
        '
        'butSalva
        '
        Me.butSalva.BackColor = System.Drawing.SystemColors.Control
        Me.butSalva.Cursor = System.Windows.Forms.Cursors.Default
        Me.butSalva.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.butFaultInfo.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.butPlasma.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.butFactory.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butFactory.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butFactory.Location = New System.Drawing.Point(4, 528)
        Me.butFactory.Name = "butFactory"
        Me.butFactory.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butFactory.Size = New System.Drawing.Size(79, 41)
        Me.butFactory.TabIndex = 9
        Me.butFactory.Text = "[  &Resetta Processo]"
        Me.butFactory.UseVisualStyleBackColor = False
        '
        'stbPlasmaKjellberg
        '
        Me.stbPlasmaKjellberg.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stbPlasmaKjellberg_Panel1, Me.stbPlasmaKjellberg_Panel2, Me.stbPlasmaKjellberg_Panel3, Me.stbPlasmaKjellberg_Panel4, Me.ToolStripStatusLabel1})
        Me.stbPlasmaKjellberg.Location = New System.Drawing.Point(0, 575)
        Me.stbPlasmaKjellberg.Name = "stbPlasmaKjellberg"
        Me.stbPlasmaKjellberg.Size = New System.Drawing.Size(800, 25)
        Me.stbPlasmaKjellberg.TabIndex = 87
        '
        'stbPlasmaKjellberg_Panel1
        '
        Me.stbPlasmaKjellberg_Panel1.AutoSize = False
        Me.stbPlasmaKjellberg_Panel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.stbPlasmaKjellberg_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.stbPlasmaKjellberg_Panel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbPlasmaKjellberg_Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.stbPlasmaKjellberg_Panel1.Name = "stbPlasmaKjellberg_Panel1"
        Me.stbPlasmaKjellberg_Panel1.Size = New System.Drawing.Size(432, 25)
        Me.stbPlasmaKjellberg_Panel1.Spring = True
        Me.stbPlasmaKjellberg_Panel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'stbPlasmaKjellberg_Panel2
        '
        Me.stbPlasmaKjellberg_Panel2.AutoSize = False
        Me.stbPlasmaKjellberg_Panel2.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.stbPlasmaKjellberg_Panel2.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.stbPlasmaKjellberg_Panel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbPlasmaKjellberg_Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.stbPlasmaKjellberg_Panel2.Name = "stbPlasmaKjellberg_Panel2"
        Me.stbPlasmaKjellberg_Panel2.Size = New System.Drawing.Size(201, 25)
        Me.stbPlasmaKjellberg_Panel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'stbPlasmaKjellberg_Panel3
        '
        Me.stbPlasmaKjellberg_Panel3.AutoSize = False
        Me.stbPlasmaKjellberg_Panel3.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.stbPlasmaKjellberg_Panel3.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.stbPlasmaKjellberg_Panel3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbPlasmaKjellberg_Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.stbPlasmaKjellberg_Panel3.Name = "stbPlasmaKjellberg_Panel3"
        Me.stbPlasmaKjellberg_Panel3.Size = New System.Drawing.Size(71, 25)
        Me.stbPlasmaKjellberg_Panel3.Text = "22:45"
        Me.stbPlasmaKjellberg_Panel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.stbPlasmaKjellberg_Panel3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'stbPlasmaKjellberg_Panel4
        '
        Me.stbPlasmaKjellberg_Panel4.AutoSize = False
        Me.stbPlasmaKjellberg_Panel4.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.stbPlasmaKjellberg_Panel4.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.stbPlasmaKjellberg_Panel4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbPlasmaKjellberg_Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.stbPlasmaKjellberg_Panel4.Name = "stbPlasmaKjellberg_Panel4"
        Me.stbPlasmaKjellberg_Panel4.Size = New System.Drawing.Size(81, 25)
        Me.stbPlasmaKjellberg_Panel4.Text = "17-Feb-15"
        Me.stbPlasmaKjellberg_Panel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.stbPlasmaKjellberg_Panel4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 13)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'tabStripKjellberg
        '
        Me.tabStripKjellberg.Controls.Add(Me._tabStripKjellberg_TabPage0)
        Me.tabStripKjellberg.Controls.Add(Me._tabStripKjellberg_TabPage1)
        Me.tabStripKjellberg.Controls.Add(Me._tabStripKjellberg_TabPage2)
        Me.tabStripKjellberg.Controls.Add(Me._tabStripKjellberg_TabPage3)
        Me.tabStripKjellberg.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabStripKjellberg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tabStripKjellberg.ItemSize = New System.Drawing.Size(194, 30)
        Me.tabStripKjellberg.Location = New System.Drawing.Point(7, 48)
        Me.tabStripKjellberg.Name = "tabStripKjellberg"
        Me.tabStripKjellberg.SelectedIndex = 0
        Me.tabStripKjellberg.Size = New System.Drawing.Size(780, 408)
        Me.tabStripKjellberg.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tabStripKjellberg.TabIndex = 92
        Me.tabStripKjellberg.TabStop = False
        '
        '_tabStripKjellberg_TabPage0
        '
        Me._tabStripKjellberg_TabPage0.BackColor = System.Drawing.SystemColors.Control
        Me._tabStripKjellberg_TabPage0.Controls.Add(Me._frmProcesso_1)
        Me._tabStripKjellberg_TabPage0.Controls.Add(Me._frmDatiGenerali_1)
        Me._tabStripKjellberg_TabPage0.Controls.Add(Me._frmGasPlasma_1)
        Me._tabStripKjellberg_TabPage0.Location = New System.Drawing.Point(4, 34)
        Me._tabStripKjellberg_TabPage0.Name = "_tabStripKjellberg_TabPage0"
        Me._tabStripKjellberg_TabPage0.Size = New System.Drawing.Size(772, 370)
        Me._tabStripKjellberg_TabPage0.TabIndex = 0
        Me._tabStripKjellberg_TabPage0.Text = "PLASMA 1"
        '
        '_frmProcesso_1
        '
        Me._frmProcesso_1.BackColor = System.Drawing.SystemColors.Control
        Me._frmProcesso_1.Controls.Add(Me._cbSpessore_1)
        Me._frmProcesso_1.Controls.Add(Me._cbMateriale_1)
        Me._frmProcesso_1.Controls.Add(Me._cbCorrente_1)
        Me._frmProcesso_1.Controls.Add(Me._cbTipoTaglio_1)
        Me._frmProcesso_1.Controls.Add(Me._labMateriale_1)
        Me._frmProcesso_1.Controls.Add(Me._labTipoTaglio_1)
        Me._frmProcesso_1.Controls.Add(Me._labSpessore_1)
        Me._frmProcesso_1.Controls.Add(Me._labCorrenteNominale_1)
        Me._frmProcesso_1.Controls.Add(Me._labMm_1)
        Me._frmProcesso_1.Controls.Add(Me._Label2_1)
        Me._frmProcesso_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmProcesso_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmProcesso.SetIndex(Me._frmProcesso_1, CType(1, Short))
        Me._frmProcesso_1.Location = New System.Drawing.Point(5, 3)
        Me._frmProcesso_1.Name = "_frmProcesso_1"
        Me._frmProcesso_1.Padding = New System.Windows.Forms.Padding(0)
        Me._frmProcesso_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmProcesso_1.Size = New System.Drawing.Size(387, 149)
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
        Me._cbSpessore_1.Location = New System.Drawing.Point(135, 86)
        Me._cbSpessore_1.Name = "_cbSpessore_1"
        Me._cbSpessore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cbSpessore_1.Size = New System.Drawing.Size(180, 26)
        Me._cbSpessore_1.TabIndex = 11
        Me._cbSpessore_1.Text = "10"
        '
        '_cbMateriale_1
        '
        Me._cbMateriale_1.BackColor = System.Drawing.SystemColors.Window
        Me._cbMateriale_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cbMateriale_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cbMateriale_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbMateriale.SetIndex(Me._cbMateriale_1, CType(1, Short))
        Me._cbMateriale_1.Location = New System.Drawing.Point(135, 56)
        Me._cbMateriale_1.Name = "_cbMateriale_1"
        Me._cbMateriale_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cbMateriale_1.Size = New System.Drawing.Size(180, 26)
        Me._cbMateriale_1.TabIndex = 10
        Me._cbMateriale_1.Text = "1.0330 St12"
        '
        '_cbCorrente_1
        '
        Me._cbCorrente_1.BackColor = System.Drawing.SystemColors.Window
        Me._cbCorrente_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cbCorrente_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cbCorrente_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbCorrente.SetIndex(Me._cbCorrente_1, CType(1, Short))
        Me._cbCorrente_1.Location = New System.Drawing.Point(135, 116)
        Me._cbCorrente_1.Name = "_cbCorrente_1"
        Me._cbCorrente_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cbCorrente_1.Size = New System.Drawing.Size(180, 26)
        Me._cbCorrente_1.TabIndex = 13
        Me._cbCorrente_1.Text = "70"
        '
        '_cbTipoTaglio_1
        '
        Me._cbTipoTaglio_1.BackColor = System.Drawing.SystemColors.Window
        Me._cbTipoTaglio_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cbTipoTaglio_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cbTipoTaglio_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbTipoTaglio.SetIndex(Me._cbTipoTaglio_1, CType(1, Short))
        Me._cbTipoTaglio_1.Items.AddRange(New Object() {"Best", "Edge Start", "Fasted", "Max Pierce", "Robotic/Bevel"})
        Me._cbTipoTaglio_1.Location = New System.Drawing.Point(135, 26)
        Me._cbTipoTaglio_1.Name = "_cbTipoTaglio_1"
        Me._cbTipoTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cbTipoTaglio_1.Size = New System.Drawing.Size(180, 26)
        Me._cbTipoTaglio_1.Sorted = True
        Me._cbTipoTaglio_1.TabIndex = 14
        Me._cbTipoTaglio_1.Text = "HiFocus+"
        '
        '_labMateriale_1
        '
        Me._labMateriale_1.BackColor = System.Drawing.SystemColors.Control
        Me._labMateriale_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labMateriale_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labMateriale_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMateriale.SetIndex(Me._labMateriale_1, CType(1, Short))
        Me._labMateriale_1.Location = New System.Drawing.Point(8, 56)
        Me._labMateriale_1.Name = "_labMateriale_1"
        Me._labMateriale_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labMateriale_1.Size = New System.Drawing.Size(123, 21)
        Me._labMateriale_1.TabIndex = 100
        Me._labMateriale_1.Text = "B - Materiale"
        Me._labMateriale_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labTipoTaglio_1
        '
        Me._labTipoTaglio_1.BackColor = System.Drawing.SystemColors.Control
        Me._labTipoTaglio_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labTipoTaglio_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labTipoTaglio_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTipoTaglio.SetIndex(Me._labTipoTaglio_1, CType(1, Short))
        Me._labTipoTaglio_1.Location = New System.Drawing.Point(8, 26)
        Me._labTipoTaglio_1.Name = "_labTipoTaglio_1"
        Me._labTipoTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labTipoTaglio_1.Size = New System.Drawing.Size(123, 21)
        Me._labTipoTaglio_1.TabIndex = 96
        Me._labTipoTaglio_1.Text = "V - Tipo di Taglio"
        Me._labTipoTaglio_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labSpessore_1
        '
        Me._labSpessore_1.BackColor = System.Drawing.SystemColors.Control
        Me._labSpessore_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labSpessore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labSpessore_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSpessore.SetIndex(Me._labSpessore_1, CType(1, Short))
        Me._labSpessore_1.Location = New System.Drawing.Point(8, 86)
        Me._labSpessore_1.Name = "_labSpessore_1"
        Me._labSpessore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labSpessore_1.Size = New System.Drawing.Size(123, 21)
        Me._labSpessore_1.TabIndex = 98
        Me._labSpessore_1.Text = "C - Spessore"
        Me._labSpessore_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labCorrenteNominale_1
        '
        Me._labCorrenteNominale_1.BackColor = System.Drawing.SystemColors.Control
        Me._labCorrenteNominale_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCorrenteNominale_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCorrenteNominale_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCorrenteNominale.SetIndex(Me._labCorrenteNominale_1, CType(1, Short))
        Me._labCorrenteNominale_1.Location = New System.Drawing.Point(8, 116)
        Me._labCorrenteNominale_1.Name = "_labCorrenteNominale_1"
        Me._labCorrenteNominale_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCorrenteNominale_1.Size = New System.Drawing.Size(123, 21)
        Me._labCorrenteNominale_1.TabIndex = 97
        Me._labCorrenteNominale_1.Text = "D - Corrente"
        Me._labCorrenteNominale_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labMm_1
        '
        Me._labMm_1.BackColor = System.Drawing.SystemColors.Control
        Me._labMm_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labMm_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labMm_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMm.SetIndex(Me._labMm_1, CType(1, Short))
        Me._labMm_1.Location = New System.Drawing.Point(321, 86)
        Me._labMm_1.Name = "_labMm_1"
        Me._labMm_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labMm_1.Size = New System.Drawing.Size(59, 21)
        Me._labMm_1.TabIndex = 95
        Me._labMm_1.Text = "mm"
        Me._labMm_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
        Me._Label2_1.Location = New System.Drawing.Point(321, 116)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(59, 21)
        Me._Label2_1.TabIndex = 94
        Me._Label2_1.Text = "amp"
        Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_frmDatiGenerali_1
        '
        Me._frmDatiGenerali_1.BackColor = System.Drawing.SystemColors.Control
        Me._frmDatiGenerali_1.Controls.Add(Me.Label12)
        Me._frmDatiGenerali_1.Controls.Add(Me.Label8)
        Me._frmDatiGenerali_1.Controls.Add(Me.Label4)
        Me._frmDatiGenerali_1.Controls.Add(Me._txtVelocita_1)
        Me._frmDatiGenerali_1.Controls.Add(Me._txtKerf_1)
        Me._frmDatiGenerali_1.Controls.Add(Me._txtRitardoSfondamento_1)
        Me._frmDatiGenerali_1.Controls.Add(Me._txtCorrenteSpigolo_1)
        Me._frmDatiGenerali_1.Controls.Add(Me._txtAltezzaSfondamento_1)
        Me._frmDatiGenerali_1.Controls.Add(Me._txtAltezzaInnesco_1)
        Me._frmDatiGenerali_1.Controls.Add(Me._txtTensioneArco_1)
        Me._frmDatiGenerali_1.Controls.Add(Me._txtCorrenteArco_1)
        Me._frmDatiGenerali_1.Controls.Add(Me._labVelocita_1)
        Me._frmDatiGenerali_1.Controls.Add(Me._labKerf_1)
        Me._frmDatiGenerali_1.Controls.Add(Me._Label19_0)
        Me._frmDatiGenerali_1.Controls.Add(Me._labCorrenteArco_1)
        Me._frmDatiGenerali_1.Controls.Add(Me._Label17_1)
        Me._frmDatiGenerali_1.Controls.Add(Me._labTensioneArco_1)
        Me._frmDatiGenerali_1.Controls.Add(Me._Label15_1)
        Me._frmDatiGenerali_1.Controls.Add(Me._labAltezzaInnesco_1)
        Me._frmDatiGenerali_1.Controls.Add(Me._labAltezzaTaglio_1)
        Me._frmDatiGenerali_1.Controls.Add(Me._Label13_1)
        Me._frmDatiGenerali_1.Controls.Add(Me._labAltezzaSfondamento_1)
        Me._frmDatiGenerali_1.Controls.Add(Me._Label11_1)
        Me._frmDatiGenerali_1.Controls.Add(Me._labCorrenteSpigolo_1)
        Me._frmDatiGenerali_1.Controls.Add(Me._Label9_1)
        Me._frmDatiGenerali_1.Controls.Add(Me._Label7_1)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
#End Region 
End Class
