Partial Friend Class frmHyperXPR
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.butLaser = New System.Windows.Forms.Button()
        Me.txtFunzioneH = New System.Windows.Forms.TextBox()
        Me.frmProcessiTaglio = New System.Windows.Forms.GroupBox()
        Me.tabStripHyper = New System.Windows.Forms.TabControl()
        Me._tabStripHyper_TabPage0 = New System.Windows.Forms.TabPage()
        Me._frmGasPlasma_1 = New System.Windows.Forms.GroupBox()
        Me._txtGasProtezione_1 = New System.Windows.Forms.TextBox()
        Me._txtMixedGAS3_1 = New System.Windows.Forms.TextBox()
        Me._txtMixedGAS2_1 = New System.Windows.Forms.TextBox()
        Me._txtMixedGAS1_1 = New System.Windows.Forms.TextBox()
        Me._labMixedGAS3_1 = New System.Windows.Forms.Label()
        Me._labMixedGAS2_1 = New System.Windows.Forms.Label()
        Me._labMixedGAS1_1 = New System.Windows.Forms.Label()
        Me._txtGasProtezioneValue_1 = New System.Windows.Forms.TextBox()
        Me._txtGasTaglioValue_1 = New System.Windows.Forms.TextBox()
        Me._labGasProtezione_1 = New System.Windows.Forms.Label()
        Me._txtGasTaglio_1 = New System.Windows.Forms.TextBox()
        Me._labGasTaglio_1 = New System.Windows.Forms.Label()
        Me._frmProcesso_1 = New System.Windows.Forms.GroupBox()
        Me._cbCutType_1 = New System.Windows.Forms.ComboBox()
        Me._labCutType_1 = New System.Windows.Forms.Label()
        Me._cbTipoTorcia_1 = New System.Windows.Forms.ComboBox()
        Me._cbSpessore_1 = New System.Windows.Forms.ComboBox()
        Me._cbTipoGas_1 = New System.Windows.Forms.ComboBox()
        Me._cbCorrente_1 = New System.Windows.Forms.ComboBox()
        Me._cbMateriale_1 = New System.Windows.Forms.ComboBox()
        Me._labTipoTorcia_1 = New System.Windows.Forms.Label()
        Me._labMateriale_1 = New System.Windows.Forms.Label()
        Me._labCorrenteNominale_1 = New System.Windows.Forms.Label()
        Me._labTipiDiGas_1 = New System.Windows.Forms.Label()
        Me._labSpessore_1 = New System.Windows.Forms.Label()
        Me._Label18_1 = New System.Windows.Forms.Label()
        Me._Label12_1 = New System.Windows.Forms.Label()
        Me._frmDatiGenerali_1 = New System.Windows.Forms.GroupBox()
        Me._txtCorrenteArco_1 = New System.Windows.Forms.TextBox()
        Me._txtTensioneArco_1 = New System.Windows.Forms.TextBox()
        Me._txtAltezzaSfondamento_1 = New System.Windows.Forms.TextBox()
        Me._txtAltezzaTrasferimento_1 = New System.Windows.Forms.TextBox()
        Me._txtAltezzaTaglio_1 = New System.Windows.Forms.TextBox()
        Me._txtRitardoMovimento_1 = New System.Windows.Forms.TextBox()
        Me._txtRitardoInserzione_1 = New System.Windows.Forms.TextBox()
        Me._txtTempoSfondamento_1 = New System.Windows.Forms.TextBox()
        Me._txtKerf_1 = New System.Windows.Forms.TextBox()
        Me._txtVelocita_1 = New System.Windows.Forms.TextBox()
        Me._Label19_1 = New System.Windows.Forms.Label()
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
        Me._labKerf_1 = New System.Windows.Forms.Label()
        Me._Label1_1 = New System.Windows.Forms.Label()
        Me._labVelocita_1 = New System.Windows.Forms.Label()
        Me._tabStripHyper_TabPage1 = New System.Windows.Forms.TabPage()
        Me._frmDatiGenerali_2 = New System.Windows.Forms.GroupBox()
        Me._txtVelocita_2 = New System.Windows.Forms.TextBox()
        Me._txtKerf_2 = New System.Windows.Forms.TextBox()
        Me._txtTempoSfondamento_2 = New System.Windows.Forms.TextBox()
        Me._txtRitardoInserzione_2 = New System.Windows.Forms.TextBox()
        Me._txtRitardoMovimento_2 = New System.Windows.Forms.TextBox()
        Me._txtAltezzaTaglio_2 = New System.Windows.Forms.TextBox()
        Me._txtAltezzaTrasferimento_2 = New System.Windows.Forms.TextBox()
        Me._txtAltezzaSfondamento_2 = New System.Windows.Forms.TextBox()
        Me._txtTensioneArco_2 = New System.Windows.Forms.TextBox()
        Me._txtCorrenteArco_2 = New System.Windows.Forms.TextBox()
        Me._labVelocita_2 = New System.Windows.Forms.Label()
        Me._Label1_2 = New System.Windows.Forms.Label()
        Me._labKerf_2 = New System.Windows.Forms.Label()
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
        Me._frmProcesso_2 = New System.Windows.Forms.GroupBox()
        Me._cbCutType_2 = New System.Windows.Forms.ComboBox()
        Me._labCutType_2 = New System.Windows.Forms.Label()
        Me._cbMateriale_2 = New System.Windows.Forms.ComboBox()
        Me._cbCorrente_2 = New System.Windows.Forms.ComboBox()
        Me._cbTipoGas_2 = New System.Windows.Forms.ComboBox()
        Me._cbSpessore_2 = New System.Windows.Forms.ComboBox()
        Me._cbTipoTorcia_2 = New System.Windows.Forms.ComboBox()
        Me._labTipoTorcia_2 = New System.Windows.Forms.Label()
        Me._labMateriale_2 = New System.Windows.Forms.Label()
        Me._labCorrenteNominale_2 = New System.Windows.Forms.Label()
        Me._labTipiDiGas_2 = New System.Windows.Forms.Label()
        Me._labSpessore_2 = New System.Windows.Forms.Label()
        Me._Label12_2 = New System.Windows.Forms.Label()
        Me._Label18_2 = New System.Windows.Forms.Label()
        Me._frmGasPlasma_2 = New System.Windows.Forms.GroupBox()
        Me._txtMixedGAS3_2 = New System.Windows.Forms.TextBox()
        Me._txtMixedGAS2_2 = New System.Windows.Forms.TextBox()
        Me._txtMixedGAS1_2 = New System.Windows.Forms.TextBox()
        Me._labMixedGAS3_2 = New System.Windows.Forms.Label()
        Me._labMixedGAS2_2 = New System.Windows.Forms.Label()
        Me._labMixedGAS1_2 = New System.Windows.Forms.Label()
        Me._txtGasProtezioneValue_2 = New System.Windows.Forms.TextBox()
        Me._txtGasTaglioValue_2 = New System.Windows.Forms.TextBox()
        Me._txtGasProtezione_2 = New System.Windows.Forms.TextBox()
        Me._labGasProtezione_2 = New System.Windows.Forms.Label()
        Me._txtGasTaglio_2 = New System.Windows.Forms.TextBox()
        Me._labGasTaglio_2 = New System.Windows.Forms.Label()
        Me._tabStripHyper_TabPage2 = New System.Windows.Forms.TabPage()
        Me._frmProcesso_3 = New System.Windows.Forms.GroupBox()
        Me._cbTipoTorcia_3 = New System.Windows.Forms.ComboBox()
        Me._cbSpessore_3 = New System.Windows.Forms.ComboBox()
        Me._cbTipoGas_3 = New System.Windows.Forms.ComboBox()
        Me._cbCorrente_3 = New System.Windows.Forms.ComboBox()
        Me._cbMateriale_3 = New System.Windows.Forms.ComboBox()
        Me._Label18_3 = New System.Windows.Forms.Label()
        Me._Label12_3 = New System.Windows.Forms.Label()
        Me._labSpessore_3 = New System.Windows.Forms.Label()
        Me._labTipiDiGas_3 = New System.Windows.Forms.Label()
        Me._labCorrenteNominale_3 = New System.Windows.Forms.Label()
        Me._labMateriale_3 = New System.Windows.Forms.Label()
        Me._labTipoTorcia_3 = New System.Windows.Forms.Label()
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
        Me._Label19_3 = New System.Windows.Forms.Label()
        Me._labCorrenteArco_3 = New System.Windows.Forms.Label()
        Me._Label17_3 = New System.Windows.Forms.Label()
        Me._labTensioneArco_3 = New System.Windows.Forms.Label()
        Me._Label15_3 = New System.Windows.Forms.Label()
        Me._labAltezzaSfondamento_3 = New System.Windows.Forms.Label()
        Me._Label13_3 = New System.Windows.Forms.Label()
        Me._labAltezzaTrasferimento_3 = New System.Windows.Forms.Label()
        Me._Label11_3 = New System.Windows.Forms.Label()
        Me._labAltezzaTaglio_3 = New System.Windows.Forms.Label()
        Me._Label9_3 = New System.Windows.Forms.Label()
        Me._labRitardoMovimento_3 = New System.Windows.Forms.Label()
        Me._Label7_3 = New System.Windows.Forms.Label()
        Me._labRitardoInserzione_3 = New System.Windows.Forms.Label()
        Me._Label5_3 = New System.Windows.Forms.Label()
        Me._labTempoSfondamento_3 = New System.Windows.Forms.Label()
        Me._Label3_3 = New System.Windows.Forms.Label()
        Me._labKerf_3 = New System.Windows.Forms.Label()
        Me._Label1_3 = New System.Windows.Forms.Label()
        Me._labVelocita_3 = New System.Windows.Forms.Label()
        Me._tabStripHyper_TabPage3 = New System.Windows.Forms.TabPage()
        Me._frmProcesso_4 = New System.Windows.Forms.GroupBox()
        Me._cbTipoTorcia_4 = New System.Windows.Forms.ComboBox()
        Me._cbSpessore_4 = New System.Windows.Forms.ComboBox()
        Me._cbTipoGas_4 = New System.Windows.Forms.ComboBox()
        Me._cbCorrente_4 = New System.Windows.Forms.ComboBox()
        Me._cbMateriale_4 = New System.Windows.Forms.ComboBox()
        Me._Label18_4 = New System.Windows.Forms.Label()
        Me._Label12_4 = New System.Windows.Forms.Label()
        Me._labSpessore_4 = New System.Windows.Forms.Label()
        Me._labTipiDiGas_4 = New System.Windows.Forms.Label()
        Me._labCorrenteNominale_4 = New System.Windows.Forms.Label()
        Me._labMateriale_4 = New System.Windows.Forms.Label()
        Me._labTipoTorcia_4 = New System.Windows.Forms.Label()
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
        Me._Label19_4 = New System.Windows.Forms.Label()
        Me._labCorrenteArco_4 = New System.Windows.Forms.Label()
        Me._Label17_4 = New System.Windows.Forms.Label()
        Me._labTensioneArco_4 = New System.Windows.Forms.Label()
        Me._Label15_4 = New System.Windows.Forms.Label()
        Me._labAltezzaSfondamento_4 = New System.Windows.Forms.Label()
        Me._Label13_4 = New System.Windows.Forms.Label()
        Me._labAltezzaTrasferimento_4 = New System.Windows.Forms.Label()
        Me._Label11_4 = New System.Windows.Forms.Label()
        Me._labAltezzaTaglio_4 = New System.Windows.Forms.Label()
        Me._Label9_4 = New System.Windows.Forms.Label()
        Me._labRitardoMovimento_4 = New System.Windows.Forms.Label()
        Me._Label7_4 = New System.Windows.Forms.Label()
        Me._labRitardoInserzione_4 = New System.Windows.Forms.Label()
        Me._Label5_4 = New System.Windows.Forms.Label()
        Me._labTempoSfondamento_4 = New System.Windows.Forms.Label()
        Me._Label3_4 = New System.Windows.Forms.Label()
        Me._labKerf_4 = New System.Windows.Forms.Label()
        Me._Label1_4 = New System.Windows.Forms.Label()
        Me._labVelocita_4 = New System.Windows.Forms.Label()
        Me.MSComm = New AxMSCommLib.AxMSComm()
        Me.butFactory = New System.Windows.Forms.Button()
        Me.butConsumabili = New System.Windows.Forms.Button()
        Me.butF3 = New System.Windows.Forms.Button()
        Me.butSalva = New System.Windows.Forms.Button()
        Me.butPlasma = New System.Windows.Forms.Button()
        Me.butInviaDati = New System.Windows.Forms.Button()
        Me.butOssiTaglio = New System.Windows.Forms.Button()
        Me.butWaterJet = New System.Windows.Forms.Button()
        Me.butTest = New System.Windows.Forms.Button()
        Me.stbPlasmaHyper = New System.Windows.Forms.StatusStrip()
        Me.stbPlasmaHyper_Panel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.stbPlasmaHyper_Panel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.stbPlasmaHyper_Panel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.stbPlasmaHyper_Panel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.stbPlasmaHyper_Panel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.stbPlasmaHyper_Panel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.stbPlasmaHyper_Panel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.labModello = New System.Windows.Forms.Label()
        Me.labTitolo = New System.Windows.Forms.Label()
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label10 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label11 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label12 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label13 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label14 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label15 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label16 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label17 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label18 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label19 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label21 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label8 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.cbCorrente = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.cbMateriale = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.cbSpessore = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.cbTipoGas = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.cbTipoTorcia = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.frmDatiGenerali = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.frmGasPlasma = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.frmGasProtezione = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.frmProcesso = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.labAltezzaSfondamento = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labAltezzaTaglio = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labAltezzaTrasferimento = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labCorrenteArco = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labCorrenteNominale = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labCorrenteSpigolo = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labGas1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labGas2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labKerf = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labMateriale = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labMiscelaDiGas = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labPlasmaTaglio = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labProtezioneTaglio = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labRitardoInserzione = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labRitardoMovimento = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labSpessore = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labTempoSfondamento = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labTensioneArco = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labTipiDiGas = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labTipoTorcia = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labVelocita = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txtAltezzaSfondamento = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtAltezzaTaglio = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtAltezzaTrasferimento = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtCorrenteArco = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtCorrenteSpigolo = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtGas1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtGas2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtKerf = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.cbCutType = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.labCutType = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labGasProtezione = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labGasTaglio = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labMixedGAS1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labMixedGAS2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labMixedGAS3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txtGasTaglio = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtGasProtezione = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtGasTaglioValue = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtGasProtezioneValue = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtMixedGAS1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtMixedGAS2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtMixedGAS3 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtRitardoInserzione = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtRitardoMovimento = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtTempoSfondamento = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtTensioneArco = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtVelocita = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.tabStripHyper.SuspendLayout()
        Me._tabStripHyper_TabPage0.SuspendLayout()
        Me._frmGasPlasma_1.SuspendLayout()
        Me._frmProcesso_1.SuspendLayout()
        Me._frmDatiGenerali_1.SuspendLayout()
        Me._tabStripHyper_TabPage1.SuspendLayout()
        Me._frmDatiGenerali_2.SuspendLayout()
        Me._frmProcesso_2.SuspendLayout()
        Me._frmGasPlasma_2.SuspendLayout()
        Me._tabStripHyper_TabPage2.SuspendLayout()
        Me._frmProcesso_3.SuspendLayout()
        Me._frmDatiGenerali_3.SuspendLayout()
        Me._tabStripHyper_TabPage3.SuspendLayout()
        Me._frmProcesso_4.SuspendLayout()
        Me._frmDatiGenerali_4.SuspendLayout()
        CType(Me.MSComm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.stbPlasmaHyper.SuspendLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbCorrente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMateriale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbSpessore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoGas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoTorcia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frmDatiGenerali, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frmGasPlasma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frmGasProtezione, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frmProcesso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labAltezzaSfondamento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labAltezzaTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labAltezzaTrasferimento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labCorrenteArco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labCorrenteNominale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labCorrenteSpigolo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labGas1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labGas2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labKerf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labMateriale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labMiscelaDiGas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labPlasmaTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labProtezioneTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labRitardoInserzione, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labRitardoMovimento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labSpessore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labTempoSfondamento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labTensioneArco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labTipiDiGas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labTipoTorcia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labVelocita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAltezzaSfondamento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAltezzaTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAltezzaTrasferimento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCorrenteArco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCorrenteSpigolo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGas1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGas2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKerf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbCutType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labCutType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labGasProtezione, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labGasTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labMixedGAS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labMixedGAS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labMixedGAS3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGasTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGasProtezione, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGasTaglioValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGasProtezioneValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMixedGAS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMixedGAS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMixedGAS3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRitardoInserzione, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRitardoMovimento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTempoSfondamento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTensioneArco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVelocita, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.butLaser.TabIndex = 292
        Me.butLaser.Text = "&Laser"
        Me.butLaser.UseVisualStyleBackColor = False
        '
        'txtFunzioneH
        '
        Me.txtFunzioneH.AcceptsReturn = True
        Me.txtFunzioneH.BackColor = System.Drawing.SystemColors.Window
        Me.txtFunzioneH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFunzioneH.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFunzioneH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFunzioneH.Location = New System.Drawing.Point(23, 492)
        Me.txtFunzioneH.MaxLength = 0
        Me.txtFunzioneH.Name = "txtFunzioneH"
        Me.txtFunzioneH.ReadOnly = True
        Me.txtFunzioneH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFunzioneH.Size = New System.Drawing.Size(753, 22)
        Me.txtFunzioneH.TabIndex = 0
        Me.txtFunzioneH.Text = "processo di taglio attivo................"
        '
        'frmProcessiTaglio
        '
        Me.frmProcessiTaglio.BackColor = System.Drawing.SystemColors.Control
        Me.frmProcessiTaglio.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmProcessiTaglio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmProcessiTaglio.Location = New System.Drawing.Point(13, 474)
        Me.frmProcessiTaglio.Name = "frmProcessiTaglio"
        Me.frmProcessiTaglio.Padding = New System.Windows.Forms.Padding(0)
        Me.frmProcessiTaglio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmProcessiTaglio.Size = New System.Drawing.Size(776, 47)
        Me.frmProcessiTaglio.TabIndex = 291
        Me.frmProcessiTaglio.TabStop = False
        Me.frmProcessiTaglio.Text = "Selezione Processo"
        '
        'tabStripHyper
        '
        Me.tabStripHyper.Controls.Add(Me._tabStripHyper_TabPage0)
        Me.tabStripHyper.Controls.Add(Me._tabStripHyper_TabPage1)
        Me.tabStripHyper.Controls.Add(Me._tabStripHyper_TabPage2)
        Me.tabStripHyper.Controls.Add(Me._tabStripHyper_TabPage3)
        Me.tabStripHyper.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabStripHyper.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tabStripHyper.ItemSize = New System.Drawing.Size(194, 30)
        Me.tabStripHyper.Location = New System.Drawing.Point(7, 48)
        Me.tabStripHyper.Name = "tabStripHyper"
        Me.tabStripHyper.SelectedIndex = 0
        Me.tabStripHyper.Size = New System.Drawing.Size(786, 477)
        Me.tabStripHyper.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tabStripHyper.TabIndex = 60
        Me.tabStripHyper.TabStop = False
        '
        '_tabStripHyper_TabPage0
        '
        Me._tabStripHyper_TabPage0.Controls.Add(Me._frmGasPlasma_1)
        Me._tabStripHyper_TabPage0.Controls.Add(Me._frmProcesso_1)
        Me._tabStripHyper_TabPage0.Controls.Add(Me._frmDatiGenerali_1)
        Me._tabStripHyper_TabPage0.Location = New System.Drawing.Point(4, 34)
        Me._tabStripHyper_TabPage0.Name = "_tabStripHyper_TabPage0"
        Me._tabStripHyper_TabPage0.Size = New System.Drawing.Size(778, 439)
        Me._tabStripHyper_TabPage0.TabIndex = 0
        Me._tabStripHyper_TabPage0.Text = "Plasma 1"
        Me._tabStripHyper_TabPage0.UseVisualStyleBackColor = True
        '
        '_frmGasPlasma_1
        '
        Me._frmGasPlasma_1.BackColor = System.Drawing.SystemColors.Control
        Me._frmGasPlasma_1.Controls.Add(Me._txtGasProtezione_1)
        Me._frmGasPlasma_1.Controls.Add(Me._txtMixedGAS3_1)
        Me._frmGasPlasma_1.Controls.Add(Me._txtMixedGAS2_1)
        Me._frmGasPlasma_1.Controls.Add(Me._txtMixedGAS1_1)
        Me._frmGasPlasma_1.Controls.Add(Me._labMixedGAS3_1)
        Me._frmGasPlasma_1.Controls.Add(Me._labMixedGAS2_1)
        Me._frmGasPlasma_1.Controls.Add(Me._labMixedGAS1_1)
        Me._frmGasPlasma_1.Controls.Add(Me._txtGasProtezioneValue_1)
        Me._frmGasPlasma_1.Controls.Add(Me._txtGasTaglioValue_1)
        Me._frmGasPlasma_1.Controls.Add(Me._labGasProtezione_1)
        Me._frmGasPlasma_1.Controls.Add(Me._txtGasTaglio_1)
        Me._frmGasPlasma_1.Controls.Add(Me._labGasTaglio_1)
        Me._frmGasPlasma_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmGasPlasma_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmGasPlasma.SetIndex(Me._frmGasPlasma_1, CType(1, Short))
        Me._frmGasPlasma_1.Location = New System.Drawing.Point(5, 223)
        Me._frmGasPlasma_1.Name = "_frmGasPlasma_1"
        Me._frmGasPlasma_1.Padding = New System.Windows.Forms.Padding(0)
        Me._frmGasPlasma_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmGasPlasma_1.Size = New System.Drawing.Size(386, 169)
        Me._frmGasPlasma_1.TabIndex = 66
        Me._frmGasPlasma_1.TabStop = False
        Me._frmGasPlasma_1.Text = "Gas Plasma"
        '
        '_txtGasProtezione_1
        '
        Me._txtGasProtezione_1.AcceptsReturn = True
        Me._txtGasProtezione_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasProtezione_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasProtezione_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasProtezione_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasProtezione.SetIndex(Me._txtGasProtezione_1, CType(1, Short))
        Me._txtGasProtezione_1.Location = New System.Drawing.Point(176, 48)
        Me._txtGasProtezione_1.MaxLength = 0
        Me._txtGasProtezione_1.Name = "_txtGasProtezione_1"
        Me._txtGasProtezione_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasProtezione_1.Size = New System.Drawing.Size(87, 27)
        Me._txtGasProtezione_1.TabIndex = 80
        Me._txtGasProtezione_1.Text = "0"
        Me._txtGasProtezione_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMixedGAS3_1
        '
        Me._txtMixedGAS3_1.AcceptsReturn = True
        Me._txtMixedGAS3_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtMixedGAS3_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMixedGAS3_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMixedGAS3_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMixedGAS3.SetIndex(Me._txtMixedGAS3_1, CType(1, Short))
        Me._txtMixedGAS3_1.Location = New System.Drawing.Point(176, 129)
        Me._txtMixedGAS3_1.MaxLength = 0
        Me._txtMixedGAS3_1.Name = "_txtMixedGAS3_1"
        Me._txtMixedGAS3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMixedGAS3_1.Size = New System.Drawing.Size(87, 27)
        Me._txtMixedGAS3_1.TabIndex = 79
        Me._txtMixedGAS3_1.Text = "0"
        Me._txtMixedGAS3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMixedGAS2_1
        '
        Me._txtMixedGAS2_1.AcceptsReturn = True
        Me._txtMixedGAS2_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtMixedGAS2_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMixedGAS2_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMixedGAS2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMixedGAS2.SetIndex(Me._txtMixedGAS2_1, CType(1, Short))
        Me._txtMixedGAS2_1.Location = New System.Drawing.Point(176, 102)
        Me._txtMixedGAS2_1.MaxLength = 0
        Me._txtMixedGAS2_1.Name = "_txtMixedGAS2_1"
        Me._txtMixedGAS2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMixedGAS2_1.Size = New System.Drawing.Size(87, 27)
        Me._txtMixedGAS2_1.TabIndex = 78
        Me._txtMixedGAS2_1.Text = "0"
        Me._txtMixedGAS2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMixedGAS1_1
        '
        Me._txtMixedGAS1_1.AcceptsReturn = True
        Me._txtMixedGAS1_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtMixedGAS1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMixedGAS1_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMixedGAS1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMixedGAS1.SetIndex(Me._txtMixedGAS1_1, CType(1, Short))
        Me._txtMixedGAS1_1.Location = New System.Drawing.Point(176, 75)
        Me._txtMixedGAS1_1.MaxLength = 0
        Me._txtMixedGAS1_1.Name = "_txtMixedGAS1_1"
        Me._txtMixedGAS1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMixedGAS1_1.Size = New System.Drawing.Size(87, 27)
        Me._txtMixedGAS1_1.TabIndex = 77
        Me._txtMixedGAS1_1.Text = "0"
        Me._txtMixedGAS1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_labMixedGAS3_1
        '
        Me._labMixedGAS3_1.BackColor = System.Drawing.SystemColors.Control
        Me._labMixedGAS3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labMixedGAS3_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labMixedGAS3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMixedGAS3.SetIndex(Me._labMixedGAS3_1, CType(1, Short))
        Me._labMixedGAS3_1.Location = New System.Drawing.Point(10, 136)
        Me._labMixedGAS3_1.Name = "_labMixedGAS3_1"
        Me._labMixedGAS3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labMixedGAS3_1.Size = New System.Drawing.Size(161, 20)
        Me._labMixedGAS3_1.TabIndex = 76
        Me._labMixedGAS3_1.Text = "V - MIXED_GAS3"
        Me._labMixedGAS3_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_labMixedGAS2_1
        '
        Me._labMixedGAS2_1.BackColor = System.Drawing.SystemColors.Control
        Me._labMixedGAS2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labMixedGAS2_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labMixedGAS2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMixedGAS2.SetIndex(Me._labMixedGAS2_1, CType(1, Short))
        Me._labMixedGAS2_1.Location = New System.Drawing.Point(10, 109)
        Me._labMixedGAS2_1.Name = "_labMixedGAS2_1"
        Me._labMixedGAS2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labMixedGAS2_1.Size = New System.Drawing.Size(161, 20)
        Me._labMixedGAS2_1.TabIndex = 75
        Me._labMixedGAS2_1.Text = "U - MIXED_GAS2"
        Me._labMixedGAS2_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_labMixedGAS1_1
        '
        Me._labMixedGAS1_1.BackColor = System.Drawing.SystemColors.Control
        Me._labMixedGAS1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labMixedGAS1_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labMixedGAS1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMixedGAS1.SetIndex(Me._labMixedGAS1_1, CType(1, Short))
        Me._labMixedGAS1_1.Location = New System.Drawing.Point(10, 82)
        Me._labMixedGAS1_1.Name = "_labMixedGAS1_1"
        Me._labMixedGAS1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labMixedGAS1_1.Size = New System.Drawing.Size(161, 20)
        Me._labMixedGAS1_1.TabIndex = 74
        Me._labMixedGAS1_1.Text = "T - MIXED_GAS1"
        Me._labMixedGAS1_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_txtGasProtezioneValue_1
        '
        Me._txtGasProtezioneValue_1.AcceptsReturn = True
        Me._txtGasProtezioneValue_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasProtezioneValue_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasProtezioneValue_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasProtezioneValue_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasProtezioneValue.SetIndex(Me._txtGasProtezioneValue_1, CType(1, Short))
        Me._txtGasProtezioneValue_1.Location = New System.Drawing.Point(269, 48)
        Me._txtGasProtezioneValue_1.MaxLength = 0
        Me._txtGasProtezioneValue_1.Name = "_txtGasProtezioneValue_1"
        Me._txtGasProtezioneValue_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasProtezioneValue_1.Size = New System.Drawing.Size(68, 27)
        Me._txtGasProtezioneValue_1.TabIndex = 73
        Me._txtGasProtezioneValue_1.Text = "0"
        Me._txtGasProtezioneValue_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtGasTaglioValue_1
        '
        Me._txtGasTaglioValue_1.AcceptsReturn = True
        Me._txtGasTaglioValue_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasTaglioValue_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasTaglioValue_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasTaglioValue_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasTaglioValue.SetIndex(Me._txtGasTaglioValue_1, CType(1, Short))
        Me._txtGasTaglioValue_1.Location = New System.Drawing.Point(269, 21)
        Me._txtGasTaglioValue_1.MaxLength = 0
        Me._txtGasTaglioValue_1.Name = "_txtGasTaglioValue_1"
        Me._txtGasTaglioValue_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasTaglioValue_1.Size = New System.Drawing.Size(68, 27)
        Me._txtGasTaglioValue_1.TabIndex = 72
        Me._txtGasTaglioValue_1.Text = "0"
        Me._txtGasTaglioValue_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_labGasProtezione_1
        '
        Me._labGasProtezione_1.BackColor = System.Drawing.SystemColors.Control
        Me._labGasProtezione_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labGasProtezione_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labGasProtezione_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labGasProtezione.SetIndex(Me._labGasProtezione_1, CType(1, Short))
        Me._labGasProtezione_1.Location = New System.Drawing.Point(10, 56)
        Me._labGasProtezione_1.Name = "_labGasProtezione_1"
        Me._labGasProtezione_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labGasProtezione_1.Size = New System.Drawing.Size(161, 20)
        Me._labGasProtezione_1.TabIndex = 71
        Me._labGasProtezione_1.Text = "P - Protezione"
        Me._labGasProtezione_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_txtGasTaglio_1
        '
        Me._txtGasTaglio_1.AcceptsReturn = True
        Me._txtGasTaglio_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasTaglio_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasTaglio_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasTaglio_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasTaglio.SetIndex(Me._txtGasTaglio_1, CType(1, Short))
        Me._txtGasTaglio_1.Location = New System.Drawing.Point(176, 21)
        Me._txtGasTaglio_1.MaxLength = 0
        Me._txtGasTaglio_1.Name = "_txtGasTaglio_1"
        Me._txtGasTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasTaglio_1.Size = New System.Drawing.Size(87, 27)
        Me._txtGasTaglio_1.TabIndex = 20
        Me._txtGasTaglio_1.Text = "0"
        Me._txtGasTaglio_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_labGasTaglio_1
        '
        Me._labGasTaglio_1.BackColor = System.Drawing.SystemColors.Control
        Me._labGasTaglio_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labGasTaglio_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labGasTaglio_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labGasTaglio.SetIndex(Me._labGasTaglio_1, CType(1, Short))
        Me._labGasTaglio_1.Location = New System.Drawing.Point(12, 28)
        Me._labGasTaglio_1.Name = "_labGasTaglio_1"
        Me._labGasTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labGasTaglio_1.Size = New System.Drawing.Size(161, 20)
        Me._labGasTaglio_1.TabIndex = 69
        Me._labGasTaglio_1.Text = "O - Taglio"
        Me._labGasTaglio_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_frmProcesso_1
        '
        Me._frmProcesso_1.BackColor = System.Drawing.SystemColors.Control
        Me._frmProcesso_1.Controls.Add(Me._cbCutType_1)
        Me._frmProcesso_1.Controls.Add(Me._labCutType_1)
        Me._frmProcesso_1.Controls.Add(Me._cbTipoTorcia_1)
        Me._frmProcesso_1.Controls.Add(Me._cbSpessore_1)
        Me._frmProcesso_1.Controls.Add(Me._cbTipoGas_1)
        Me._frmProcesso_1.Controls.Add(Me._cbCorrente_1)
        Me._frmProcesso_1.Controls.Add(Me._cbMateriale_1)
        Me._frmProcesso_1.Controls.Add(Me._labTipoTorcia_1)
        Me._frmProcesso_1.Controls.Add(Me._labMateriale_1)
        Me._frmProcesso_1.Controls.Add(Me._labCorrenteNominale_1)
        Me._frmProcesso_1.Controls.Add(Me._labTipiDiGas_1)
        Me._frmProcesso_1.Controls.Add(Me._labSpessore_1)
        Me._frmProcesso_1.Controls.Add(Me._Label18_1)
        Me._frmProcesso_1.Controls.Add(Me._Label12_1)
        Me._frmProcesso_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmProcesso_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmProcesso.SetIndex(Me._frmProcesso_1, CType(1, Short))
        Me._frmProcesso_1.Location = New System.Drawing.Point(5, 5)
        Me._frmProcesso_1.Name = "_frmProcesso_1"
        Me._frmProcesso_1.Padding = New System.Windows.Forms.Padding(0)
        Me._frmProcesso_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmProcesso_1.Size = New System.Drawing.Size(386, 219)
        Me._frmProcesso_1.TabIndex = 76
        Me._frmProcesso_1.TabStop = False
        Me._frmProcesso_1.Text = "Selezione Processo"
        '
        '_cbCutType_1
        '
        Me._cbCutType_1.BackColor = System.Drawing.SystemColors.Window
        Me._cbCutType_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cbCutType_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cbCutType_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbCutType.SetIndex(Me._cbCutType_1, CType(1, Short))
        Me._cbCutType_1.Items.AddRange(New Object() {"Cut", "Underwater"})
        Me._cbCutType_1.Location = New System.Drawing.Point(171, 180)
        Me._cbCutType_1.Name = "_cbCutType_1"
        Me._cbCutType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cbCutType_1.Size = New System.Drawing.Size(166, 26)
        Me._cbCutType_1.TabIndex = 285
        Me._cbCutType_1.Text = "Tipo Taglio"
        '
        '_labCutType_1
        '
        Me._labCutType_1.BackColor = System.Drawing.SystemColors.Control
        Me._labCutType_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCutType_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCutType_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCutType.SetIndex(Me._labCutType_1, CType(1, Short))
        Me._labCutType_1.Location = New System.Drawing.Point(8, 185)
        Me._labCutType_1.Name = "_labCutType_1"
        Me._labCutType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCutType_1.Size = New System.Drawing.Size(163, 21)
        Me._labCutType_1.TabIndex = 284
        Me._labCutType_1.Text = "D - Cut Type"
        Me._labCutType_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_cbTipoTorcia_1
        '
        Me._cbTipoTorcia_1.BackColor = System.Drawing.SystemColors.Window
        Me._cbTipoTorcia_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cbTipoTorcia_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cbTipoTorcia_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbTipoTorcia.SetIndex(Me._cbTipoTorcia_1, CType(1, Short))
        Me._cbTipoTorcia_1.Location = New System.Drawing.Point(171, 15)
        Me._cbTipoTorcia_1.Name = "_cbTipoTorcia_1"
        Me._cbTipoTorcia_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cbTipoTorcia_1.Size = New System.Drawing.Size(166, 26)
        Me._cbTipoTorcia_1.TabIndex = 14
        Me._cbTipoTorcia_1.Text = "Tipo Torcia"
        '
        '_cbSpessore_1
        '
        Me._cbSpessore_1.BackColor = System.Drawing.SystemColors.Window
        Me._cbSpessore_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cbSpessore_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cbSpessore_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbSpessore.SetIndex(Me._cbSpessore_1, CType(1, Short))
        Me._cbSpessore_1.Location = New System.Drawing.Point(171, 147)
        Me._cbSpessore_1.Name = "_cbSpessore_1"
        Me._cbSpessore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cbSpessore_1.Size = New System.Drawing.Size(166, 26)
        Me._cbSpessore_1.TabIndex = 18
        Me._cbSpessore_1.Text = "Spessore"
        '
        '_cbTipoGas_1
        '
        Me._cbTipoGas_1.BackColor = System.Drawing.SystemColors.Window
        Me._cbTipoGas_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cbTipoGas_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cbTipoGas_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbTipoGas.SetIndex(Me._cbTipoGas_1, CType(1, Short))
        Me._cbTipoGas_1.Location = New System.Drawing.Point(171, 114)
        Me._cbTipoGas_1.Name = "_cbTipoGas_1"
        Me._cbTipoGas_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cbTipoGas_1.Size = New System.Drawing.Size(166, 26)
        Me._cbTipoGas_1.TabIndex = 17
        Me._cbTipoGas_1.Text = "Tipi di Gas"
        '
        '_cbCorrente_1
        '
        Me._cbCorrente_1.BackColor = System.Drawing.SystemColors.Window
        Me._cbCorrente_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cbCorrente_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cbCorrente_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbCorrente.SetIndex(Me._cbCorrente_1, CType(1, Short))
        Me._cbCorrente_1.Location = New System.Drawing.Point(171, 81)
        Me._cbCorrente_1.Name = "_cbCorrente_1"
        Me._cbCorrente_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cbCorrente_1.Size = New System.Drawing.Size(166, 26)
        Me._cbCorrente_1.TabIndex = 16
        Me._cbCorrente_1.Text = "Corrente Nominale"
        '
        '_cbMateriale_1
        '
        Me._cbMateriale_1.BackColor = System.Drawing.SystemColors.Window
        Me._cbMateriale_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cbMateriale_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cbMateriale_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbMateriale.SetIndex(Me._cbMateriale_1, CType(1, Short))
        Me._cbMateriale_1.Location = New System.Drawing.Point(171, 48)
        Me._cbMateriale_1.Name = "_cbMateriale_1"
        Me._cbMateriale_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cbMateriale_1.Size = New System.Drawing.Size(166, 26)
        Me._cbMateriale_1.TabIndex = 15
        Me._cbMateriale_1.Text = "Materiale"
        '
        '_labTipoTorcia_1
        '
        Me._labTipoTorcia_1.BackColor = System.Drawing.SystemColors.Control
        Me._labTipoTorcia_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labTipoTorcia_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labTipoTorcia_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTipoTorcia.SetIndex(Me._labTipoTorcia_1, CType(1, Short))
        Me._labTipoTorcia_1.Location = New System.Drawing.Point(8, 20)
        Me._labTipoTorcia_1.Name = "_labTipoTorcia_1"
        Me._labTipoTorcia_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labTipoTorcia_1.Size = New System.Drawing.Size(163, 21)
        Me._labTipoTorcia_1.TabIndex = 283
        Me._labTipoTorcia_1.Text = "C - Tipo Torcia"
        Me._labTipoTorcia_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_labMateriale_1
        '
        Me._labMateriale_1.BackColor = System.Drawing.SystemColors.Control
        Me._labMateriale_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labMateriale_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labMateriale_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMateriale.SetIndex(Me._labMateriale_1, CType(1, Short))
        Me._labMateriale_1.Location = New System.Drawing.Point(8, 53)
        Me._labMateriale_1.Name = "_labMateriale_1"
        Me._labMateriale_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labMateriale_1.Size = New System.Drawing.Size(163, 21)
        Me._labMateriale_1.TabIndex = 282
        Me._labMateriale_1.Text = "I - Materiale"
        Me._labMateriale_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_labCorrenteNominale_1
        '
        Me._labCorrenteNominale_1.BackColor = System.Drawing.SystemColors.Control
        Me._labCorrenteNominale_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCorrenteNominale_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCorrenteNominale_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCorrenteNominale.SetIndex(Me._labCorrenteNominale_1, CType(1, Short))
        Me._labCorrenteNominale_1.Location = New System.Drawing.Point(8, 86)
        Me._labCorrenteNominale_1.Name = "_labCorrenteNominale_1"
        Me._labCorrenteNominale_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCorrenteNominale_1.Size = New System.Drawing.Size(163, 21)
        Me._labCorrenteNominale_1.TabIndex = 281
        Me._labCorrenteNominale_1.Text = "N - Corrente Nominale"
        Me._labCorrenteNominale_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_labTipiDiGas_1
        '
        Me._labTipiDiGas_1.BackColor = System.Drawing.SystemColors.Control
        Me._labTipiDiGas_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labTipiDiGas_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labTipiDiGas_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTipiDiGas.SetIndex(Me._labTipiDiGas_1, CType(1, Short))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
#End Region
End Class
