Partial Class frmHyper
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New ToolTip(components)

        Me.butLaser = New System.Windows.Forms.Button
        Me.txtFunzioneH = New System.Windows.Forms.TextBox
        Me.frmProcessiTaglio = New System.Windows.Forms.GroupBox
        Me.tabStripHyper = New System.Windows.Forms.TabControl
        Me._tabStripHyper_TabPage0 = New System.Windows.Forms.TabPage
        Me._frmGasProtezione_1 = New System.Windows.Forms.GroupBox
        Me._txtProtezionePreflusso_1 = New System.Windows.Forms.TextBox
        Me._txtProtezioneTaglio_1 = New System.Windows.Forms.TextBox
        Me._labProtezionePreflusso_1 = New System.Windows.Forms.Label
        Me._Label16_1 = New System.Windows.Forms.Label
        Me._labProtezioneTaglio_1 = New System.Windows.Forms.Label
        Me._Label10_1 = New System.Windows.Forms.Label
        Me._frmGasPlasma_1 = New System.Windows.Forms.GroupBox
        Me._txtGas2_1 = New System.Windows.Forms.TextBox
        Me._txtGas1_1 = New System.Windows.Forms.TextBox
        Me._txtPlasmaTaglio_1 = New System.Windows.Forms.TextBox
        Me._txtPlasmaPreflusso_1 = New System.Windows.Forms.TextBox
        Me._Label14_1 = New System.Windows.Forms.Label
        Me._labGas2_1 = New System.Windows.Forms.Label
        Me._Label6_1 = New System.Windows.Forms.Label
        Me._labGas1_1 = New System.Windows.Forms.Label
        Me._labMiscelaDiGas_1 = New System.Windows.Forms.Label
        Me._Label8_1 = New System.Windows.Forms.Label
        Me._labPlasmaTaglio_1 = New System.Windows.Forms.Label
        Me._Label4_1 = New System.Windows.Forms.Label
        Me._labPlasmaPreflusso_1 = New System.Windows.Forms.Label
        Me._frmProcesso_1 = New System.Windows.Forms.GroupBox
        Me._cbTipoTorcia_1 = New System.Windows.Forms.ComboBox
        Me._cbSpessore_1 = New System.Windows.Forms.ComboBox
        Me._cbTipoGas_1 = New System.Windows.Forms.ComboBox
        Me._cbCorrente_1 = New System.Windows.Forms.ComboBox
        Me._cbMateriale_1 = New System.Windows.Forms.ComboBox
        Me._labTipoTorcia_1 = New System.Windows.Forms.Label
        Me._labMateriale_1 = New System.Windows.Forms.Label
        Me._labCorrenteNominale_1 = New System.Windows.Forms.Label
        Me._labTipiDiGas_1 = New System.Windows.Forms.Label
        Me._labSpessore_1 = New System.Windows.Forms.Label
        Me._Label18_1 = New System.Windows.Forms.Label
        Me._Label12_1 = New System.Windows.Forms.Label
        Me._frmDatiGenerali_1 = New System.Windows.Forms.GroupBox
        Me._txtCorrenteSpigolo_1 = New System.Windows.Forms.TextBox
        Me._txtCorrenteArco_1 = New System.Windows.Forms.TextBox
        Me._txtTensioneArco_1 = New System.Windows.Forms.TextBox
        Me._txtAltezzaSfondamento_1 = New System.Windows.Forms.TextBox
        Me._txtAltezzaTrasferimento_1 = New System.Windows.Forms.TextBox
        Me._txtAltezzaTaglio_1 = New System.Windows.Forms.TextBox
        Me._txtRitardoMovimento_1 = New System.Windows.Forms.TextBox
        Me._txtRitardoInserzione_1 = New System.Windows.Forms.TextBox
        Me._txtTempoSfondamento_1 = New System.Windows.Forms.TextBox
        Me._txtKerf_1 = New System.Windows.Forms.TextBox
        Me._txtVelocita_1 = New System.Windows.Forms.TextBox
        Me._Label21_1 = New System.Windows.Forms.Label
        Me._labCorrenteSpigolo_1 = New System.Windows.Forms.Label
        Me._Label19_1 = New System.Windows.Forms.Label
        Me._labCorrenteArco_1 = New System.Windows.Forms.Label
        Me._Label17_1 = New System.Windows.Forms.Label
        Me._labTensioneArco_1 = New System.Windows.Forms.Label
        Me._Label15_1 = New System.Windows.Forms.Label
        Me._labAltezzaSfondamento_1 = New System.Windows.Forms.Label
        Me._Label13_1 = New System.Windows.Forms.Label
        Me._labAltezzaTrasferimento_1 = New System.Windows.Forms.Label
        Me._Label11_1 = New System.Windows.Forms.Label
        Me._labAltezzaTaglio_1 = New System.Windows.Forms.Label
        Me._Label9_1 = New System.Windows.Forms.Label
        Me._labRitardoMovimento_1 = New System.Windows.Forms.Label
        Me._Label7_1 = New System.Windows.Forms.Label
        Me._labRitardoInserzione_1 = New System.Windows.Forms.Label
        Me._Label5_1 = New System.Windows.Forms.Label
        Me._labTempoSfondamento_1 = New System.Windows.Forms.Label
        Me._Label3_1 = New System.Windows.Forms.Label
        Me._labKerf_1 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._labVelocita_1 = New System.Windows.Forms.Label
        Me._tabStripHyper_TabPage1 = New System.Windows.Forms.TabPage
        Me._frmDatiGenerali_2 = New System.Windows.Forms.GroupBox
        Me._txtVelocita_2 = New System.Windows.Forms.TextBox
        Me._txtKerf_2 = New System.Windows.Forms.TextBox
        Me._txtTempoSfondamento_2 = New System.Windows.Forms.TextBox
        Me._txtRitardoInserzione_2 = New System.Windows.Forms.TextBox
        Me._txtRitardoMovimento_2 = New System.Windows.Forms.TextBox
        Me._txtAltezzaTaglio_2 = New System.Windows.Forms.TextBox
        Me._txtAltezzaTrasferimento_2 = New System.Windows.Forms.TextBox
        Me._txtAltezzaSfondamento_2 = New System.Windows.Forms.TextBox
        Me._txtTensioneArco_2 = New System.Windows.Forms.TextBox
        Me._txtCorrenteArco_2 = New System.Windows.Forms.TextBox
        Me._txtCorrenteSpigolo_2 = New System.Windows.Forms.TextBox
        Me._labVelocita_2 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._labKerf_2 = New System.Windows.Forms.Label
        Me._Label3_2 = New System.Windows.Forms.Label
        Me._labTempoSfondamento_2 = New System.Windows.Forms.Label
        Me._Label5_2 = New System.Windows.Forms.Label
        Me._labRitardoInserzione_2 = New System.Windows.Forms.Label
        Me._Label7_2 = New System.Windows.Forms.Label
        Me._labRitardoMovimento_2 = New System.Windows.Forms.Label
        Me._Label9_2 = New System.Windows.Forms.Label
        Me._labAltezzaTaglio_2 = New System.Windows.Forms.Label
        Me._Label11_2 = New System.Windows.Forms.Label
        Me._labAltezzaTrasferimento_2 = New System.Windows.Forms.Label
        Me._Label13_2 = New System.Windows.Forms.Label
        Me._labAltezzaSfondamento_2 = New System.Windows.Forms.Label
        Me._Label15_2 = New System.Windows.Forms.Label
        Me._labTensioneArco_2 = New System.Windows.Forms.Label
        Me._Label17_2 = New System.Windows.Forms.Label
        Me._labCorrenteArco_2 = New System.Windows.Forms.Label
        Me._Label19_2 = New System.Windows.Forms.Label
        Me._labCorrenteSpigolo_2 = New System.Windows.Forms.Label
        Me._Label21_2 = New System.Windows.Forms.Label
        Me._frmProcesso_2 = New System.Windows.Forms.GroupBox
        Me._cbMateriale_2 = New System.Windows.Forms.ComboBox
        Me._cbCorrente_2 = New System.Windows.Forms.ComboBox
        Me._cbTipoGas_2 = New System.Windows.Forms.ComboBox
        Me._cbSpessore_2 = New System.Windows.Forms.ComboBox
        Me._cbTipoTorcia_2 = New System.Windows.Forms.ComboBox
        Me._labTipoTorcia_2 = New System.Windows.Forms.Label
        Me._labMateriale_2 = New System.Windows.Forms.Label
        Me._labCorrenteNominale_2 = New System.Windows.Forms.Label
        Me._labTipiDiGas_2 = New System.Windows.Forms.Label
        Me._labSpessore_2 = New System.Windows.Forms.Label
        Me._Label12_2 = New System.Windows.Forms.Label
        Me._Label18_2 = New System.Windows.Forms.Label
        Me._frmGasPlasma_2 = New System.Windows.Forms.GroupBox
        Me._txtPlasmaPreflusso_2 = New System.Windows.Forms.TextBox
        Me._txtPlasmaTaglio_2 = New System.Windows.Forms.TextBox
        Me._txtGas1_2 = New System.Windows.Forms.TextBox
        Me._txtGas2_2 = New System.Windows.Forms.TextBox
        Me._labPlasmaPreflusso_2 = New System.Windows.Forms.Label
        Me._Label4_2 = New System.Windows.Forms.Label
        Me._labPlasmaTaglio_2 = New System.Windows.Forms.Label
        Me._Label8_2 = New System.Windows.Forms.Label
        Me._labMiscelaDiGas_2 = New System.Windows.Forms.Label
        Me._labGas1_2 = New System.Windows.Forms.Label
        Me._Label6_2 = New System.Windows.Forms.Label
        Me._labGas2_2 = New System.Windows.Forms.Label
        Me._Label14_2 = New System.Windows.Forms.Label
        Me._frmGasProtezione_2 = New System.Windows.Forms.GroupBox
        Me._txtProtezioneTaglio_2 = New System.Windows.Forms.TextBox
        Me._txtProtezionePreflusso_2 = New System.Windows.Forms.TextBox
        Me._Label10_2 = New System.Windows.Forms.Label
        Me._labProtezioneTaglio_2 = New System.Windows.Forms.Label
        Me._Label16_2 = New System.Windows.Forms.Label
        Me._labProtezionePreflusso_2 = New System.Windows.Forms.Label
        Me._tabStripHyper_TabPage2 = New System.Windows.Forms.TabPage
        Me._frmGasPlasma_3 = New System.Windows.Forms.GroupBox
        Me._txtGas2_3 = New System.Windows.Forms.TextBox
        Me._txtGas1_3 = New System.Windows.Forms.TextBox
        Me._txtPlasmaTaglio_3 = New System.Windows.Forms.TextBox
        Me._txtPlasmaPreflusso_3 = New System.Windows.Forms.TextBox
        Me._Label14_3 = New System.Windows.Forms.Label
        Me._labGas2_3 = New System.Windows.Forms.Label
        Me._Label6_3 = New System.Windows.Forms.Label
        Me._labGas1_3 = New System.Windows.Forms.Label
        Me._labMiscelaDiGas_3 = New System.Windows.Forms.Label
        Me._Label8_3 = New System.Windows.Forms.Label
        Me._labPlasmaTaglio_3 = New System.Windows.Forms.Label
        Me._Label4_3 = New System.Windows.Forms.Label
        Me._labPlasmaPreflusso_3 = New System.Windows.Forms.Label
        Me._frmProcesso_3 = New System.Windows.Forms.GroupBox
        Me._cbTipoTorcia_3 = New System.Windows.Forms.ComboBox
        Me._cbSpessore_3 = New System.Windows.Forms.ComboBox
        Me._cbTipoGas_3 = New System.Windows.Forms.ComboBox
        Me._cbCorrente_3 = New System.Windows.Forms.ComboBox
        Me._cbMateriale_3 = New System.Windows.Forms.ComboBox
        Me._Label18_3 = New System.Windows.Forms.Label
        Me._Label12_3 = New System.Windows.Forms.Label
        Me._labSpessore_3 = New System.Windows.Forms.Label
        Me._labTipiDiGas_3 = New System.Windows.Forms.Label
        Me._labCorrenteNominale_3 = New System.Windows.Forms.Label
        Me._labMateriale_3 = New System.Windows.Forms.Label
        Me._labTipoTorcia_3 = New System.Windows.Forms.Label
        Me._frmDatiGenerali_3 = New System.Windows.Forms.GroupBox
        Me._txtCorrenteSpigolo_3 = New System.Windows.Forms.TextBox
        Me._txtCorrenteArco_3 = New System.Windows.Forms.TextBox
        Me._txtTensioneArco_3 = New System.Windows.Forms.TextBox
        Me._txtAltezzaSfondamento_3 = New System.Windows.Forms.TextBox
        Me._txtAltezzaTrasferimento_3 = New System.Windows.Forms.TextBox
        Me._txtAltezzaTaglio_3 = New System.Windows.Forms.TextBox
        Me._txtRitardoMovimento_3 = New System.Windows.Forms.TextBox
        Me._txtRitardoInserzione_3 = New System.Windows.Forms.TextBox
        Me._txtTempoSfondamento_3 = New System.Windows.Forms.TextBox
        Me._txtKerf_3 = New System.Windows.Forms.TextBox
        Me._txtVelocita_3 = New System.Windows.Forms.TextBox
        Me._Label21_3 = New System.Windows.Forms.Label
        Me._labCorrenteSpigolo_3 = New System.Windows.Forms.Label
        Me._Label19_3 = New System.Windows.Forms.Label
        Me._labCorrenteArco_3 = New System.Windows.Forms.Label
        Me._Label17_3 = New System.Windows.Forms.Label
        Me._labTensioneArco_3 = New System.Windows.Forms.Label
        Me._Label15_3 = New System.Windows.Forms.Label
        Me._labAltezzaSfondamento_3 = New System.Windows.Forms.Label
        Me._Label13_3 = New System.Windows.Forms.Label
        Me._labAltezzaTrasferimento_3 = New System.Windows.Forms.Label
        Me._Label11_3 = New System.Windows.Forms.Label
        Me._labAltezzaTaglio_3 = New System.Windows.Forms.Label
        Me._Label9_3 = New System.Windows.Forms.Label
        Me._labRitardoMovimento_3 = New System.Windows.Forms.Label
        Me._Label7_3 = New System.Windows.Forms.Label
        Me._labRitardoInserzione_3 = New System.Windows.Forms.Label
        Me._Label5_3 = New System.Windows.Forms.Label
        Me._labTempoSfondamento_3 = New System.Windows.Forms.Label
        Me._Label3_3 = New System.Windows.Forms.Label
        Me._labKerf_3 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._labVelocita_3 = New System.Windows.Forms.Label
        Me._frmGasProtezione_3 = New System.Windows.Forms.GroupBox
        Me._txtProtezioneTaglio_3 = New System.Windows.Forms.TextBox
        Me._txtProtezionePreflusso_3 = New System.Windows.Forms.TextBox
        Me._Label10_3 = New System.Windows.Forms.Label
        Me._labProtezioneTaglio_3 = New System.Windows.Forms.Label
        Me._Label16_3 = New System.Windows.Forms.Label
        Me._labProtezionePreflusso_3 = New System.Windows.Forms.Label
        Me._tabStripHyper_TabPage3 = New System.Windows.Forms.TabPage
        Me._frmGasProtezione_4 = New System.Windows.Forms.GroupBox
        Me._txtProtezionePreflusso_4 = New System.Windows.Forms.TextBox
        Me._txtProtezioneTaglio_4 = New System.Windows.Forms.TextBox
        Me._labProtezionePreflusso_4 = New System.Windows.Forms.Label
        Me._Label16_4 = New System.Windows.Forms.Label
        Me._labProtezioneTaglio_4 = New System.Windows.Forms.Label
        Me._Label10_4 = New System.Windows.Forms.Label
        Me._frmGasPlasma_4 = New System.Windows.Forms.GroupBox
        Me._txtGas2_4 = New System.Windows.Forms.TextBox
        Me._txtGas1_4 = New System.Windows.Forms.TextBox
        Me._txtPlasmaTaglio_4 = New System.Windows.Forms.TextBox
        Me._txtPlasmaPreflusso_4 = New System.Windows.Forms.TextBox
        Me._Label14_4 = New System.Windows.Forms.Label
        Me._labGas2_4 = New System.Windows.Forms.Label
        Me._Label6_4 = New System.Windows.Forms.Label
        Me._labGas1_4 = New System.Windows.Forms.Label
        Me._labMiscelaDiGas_4 = New System.Windows.Forms.Label
        Me._Label8_4 = New System.Windows.Forms.Label
        Me._labPlasmaTaglio_4 = New System.Windows.Forms.Label
        Me._Label4_4 = New System.Windows.Forms.Label
        Me._labPlasmaPreflusso_4 = New System.Windows.Forms.Label
        Me._frmProcesso_4 = New System.Windows.Forms.GroupBox
        Me._cbTipoTorcia_4 = New System.Windows.Forms.ComboBox
        Me._cbSpessore_4 = New System.Windows.Forms.ComboBox
        Me._cbTipoGas_4 = New System.Windows.Forms.ComboBox
        Me._cbCorrente_4 = New System.Windows.Forms.ComboBox
        Me._cbMateriale_4 = New System.Windows.Forms.ComboBox
        Me._Label18_4 = New System.Windows.Forms.Label
        Me._Label12_4 = New System.Windows.Forms.Label
        Me._labSpessore_4 = New System.Windows.Forms.Label
        Me._labTipiDiGas_4 = New System.Windows.Forms.Label
        Me._labCorrenteNominale_4 = New System.Windows.Forms.Label
        Me._labMateriale_4 = New System.Windows.Forms.Label
        Me._labTipoTorcia_4 = New System.Windows.Forms.Label
        Me._frmDatiGenerali_4 = New System.Windows.Forms.GroupBox
        Me._txtCorrenteSpigolo_4 = New System.Windows.Forms.TextBox
        Me._txtCorrenteArco_4 = New System.Windows.Forms.TextBox
        Me._txtTensioneArco_4 = New System.Windows.Forms.TextBox
        Me._txtAltezzaSfondamento_4 = New System.Windows.Forms.TextBox
        Me._txtAltezzaTrasferimento_4 = New System.Windows.Forms.TextBox
        Me._txtAltezzaTaglio_4 = New System.Windows.Forms.TextBox
        Me._txtRitardoMovimento_4 = New System.Windows.Forms.TextBox
        Me._txtRitardoInserzione_4 = New System.Windows.Forms.TextBox
        Me._txtTempoSfondamento_4 = New System.Windows.Forms.TextBox
        Me._txtKerf_4 = New System.Windows.Forms.TextBox
        Me._txtVelocita_4 = New System.Windows.Forms.TextBox
        Me._Label21_4 = New System.Windows.Forms.Label
        Me._labCorrenteSpigolo_4 = New System.Windows.Forms.Label
        Me._Label19_4 = New System.Windows.Forms.Label
        Me._labCorrenteArco_4 = New System.Windows.Forms.Label
        Me._Label17_4 = New System.Windows.Forms.Label
        Me._labTensioneArco_4 = New System.Windows.Forms.Label
        Me._Label15_4 = New System.Windows.Forms.Label
        Me._labAltezzaSfondamento_4 = New System.Windows.Forms.Label
        Me._Label13_4 = New System.Windows.Forms.Label
        Me._labAltezzaTrasferimento_4 = New System.Windows.Forms.Label
        Me._Label11_4 = New System.Windows.Forms.Label
        Me._labAltezzaTaglio_4 = New System.Windows.Forms.Label
        Me._Label9_4 = New System.Windows.Forms.Label
        Me._labRitardoMovimento_4 = New System.Windows.Forms.Label
        Me._Label7_4 = New System.Windows.Forms.Label
        Me._labRitardoInserzione_4 = New System.Windows.Forms.Label
        Me._Label5_4 = New System.Windows.Forms.Label
        Me._labTempoSfondamento_4 = New System.Windows.Forms.Label
        Me._Label3_4 = New System.Windows.Forms.Label
        Me._labKerf_4 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._labVelocita_4 = New System.Windows.Forms.Label
        Me.MSComm = New AxMSCommLib.AxMSComm
        Me.butFactory = New System.Windows.Forms.Button
        Me.butConsumabili = New System.Windows.Forms.Button
        Me.butF3 = New System.Windows.Forms.Button
        Me.butSalva = New System.Windows.Forms.Button
        Me.butPlasma = New System.Windows.Forms.Button
        Me.butInviaDati = New System.Windows.Forms.Button
        Me.butOssiTaglio = New System.Windows.Forms.Button
        Me.butWaterJet = New System.Windows.Forms.Button
        Me.butTest = New System.Windows.Forms.Button
        Me.stbPlasmaHyper = New System.Windows.Forms.StatusStrip
        Me.stbPlasmaHyper_Panel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.stbPlasmaHyper_Panel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.stbPlasmaHyper_Panel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.stbPlasmaHyper_Panel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.stbPlasmaHyper_Panel5 = New System.Windows.Forms.ToolStripStatusLabel
        Me.stbPlasmaHyper_Panel6 = New System.Windows.Forms.ToolStripStatusLabel
        Me.stbPlasmaHyper_Panel7 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Picture1 = New System.Windows.Forms.PictureBox
        Me.labModello = New System.Windows.Forms.Label
        Me.labTitolo = New System.Windows.Forms.Label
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
        Me.labPlasmaPreflusso = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labPlasmaTaglio = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labProtezionePreflusso = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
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
        Me.txtPlasmaPreflusso = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtPlasmaTaglio = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtProtezionePreflusso = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtProtezioneTaglio = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtRitardoInserzione = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtRitardoMovimento = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtTempoSfondamento = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtTensioneArco = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtVelocita = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.tabStripHyper.SuspendLayout()
        Me._tabStripHyper_TabPage0.SuspendLayout()
        Me._frmGasProtezione_1.SuspendLayout()
        Me._frmGasPlasma_1.SuspendLayout()
        Me._frmProcesso_1.SuspendLayout()
        Me._frmDatiGenerali_1.SuspendLayout()
        Me._tabStripHyper_TabPage1.SuspendLayout()
        Me._frmDatiGenerali_2.SuspendLayout()
        Me._frmProcesso_2.SuspendLayout()
        Me._frmGasPlasma_2.SuspendLayout()
        Me._frmGasProtezione_2.SuspendLayout()
        Me._tabStripHyper_TabPage2.SuspendLayout()
        Me._frmGasPlasma_3.SuspendLayout()
        Me._frmProcesso_3.SuspendLayout()
        Me._frmDatiGenerali_3.SuspendLayout()
        Me._frmGasProtezione_3.SuspendLayout()
        Me._tabStripHyper_TabPage3.SuspendLayout()
        Me._frmGasProtezione_4.SuspendLayout()
        Me._frmGasPlasma_4.SuspendLayout()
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
        CType(Me.labPlasmaPreflusso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labPlasmaTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labProtezionePreflusso, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtPlasmaPreflusso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPlasmaTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProtezionePreflusso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProtezioneTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me._tabStripHyper_TabPage0.Controls.Add(Me._frmGasProtezione_1)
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
        '_frmGasProtezione_1
        '
        Me._frmGasProtezione_1.BackColor = System.Drawing.SystemColors.Control
        Me._frmGasProtezione_1.Controls.Add(Me._txtProtezionePreflusso_1)
        Me._frmGasProtezione_1.Controls.Add(Me._txtProtezioneTaglio_1)
        Me._frmGasProtezione_1.Controls.Add(Me._labProtezionePreflusso_1)
        Me._frmGasProtezione_1.Controls.Add(Me._Label16_1)
        Me._frmGasProtezione_1.Controls.Add(Me._labProtezioneTaglio_1)
        Me._frmGasProtezione_1.Controls.Add(Me._Label10_1)
        Me._frmGasProtezione_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmGasProtezione_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmGasProtezione.SetIndex(Me._frmGasProtezione_1, CType(1, Short))
        Me._frmGasProtezione_1.Location = New System.Drawing.Point(5, 303)
        Me._frmGasProtezione_1.Name = "_frmGasProtezione_1"
        Me._frmGasProtezione_1.Padding = New System.Windows.Forms.Padding(0)
        Me._frmGasProtezione_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmGasProtezione_1.Size = New System.Drawing.Size(386, 85)
        Me._frmGasProtezione_1.TabIndex = 61
        Me._frmGasProtezione_1.TabStop = False
        Me._frmGasProtezione_1.Text = "Gas Protezione (N2)"
        '
        '_txtProtezionePreflusso_1
        '
        Me._txtProtezionePreflusso_1.AcceptsReturn = True
        Me._txtProtezionePreflusso_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtProtezionePreflusso_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtProtezionePreflusso_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtProtezionePreflusso_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProtezionePreflusso.SetIndex(Me._txtProtezionePreflusso_1, CType(1, Short))
        Me._txtProtezionePreflusso_1.Location = New System.Drawing.Point(244, 19)
        Me._txtProtezionePreflusso_1.MaxLength = 0
        Me._txtProtezionePreflusso_1.Name = "_txtProtezionePreflusso_1"
        Me._txtProtezionePreflusso_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtProtezionePreflusso_1.Size = New System.Drawing.Size(53, 27)
        Me._txtProtezionePreflusso_1.TabIndex = 23
        Me._txtProtezionePreflusso_1.Text = "0"
        Me._txtProtezionePreflusso_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtProtezioneTaglio_1
        '
        Me._txtProtezioneTaglio_1.AcceptsReturn = True
        Me._txtProtezioneTaglio_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtProtezioneTaglio_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtProtezioneTaglio_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtProtezioneTaglio_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProtezioneTaglio.SetIndex(Me._txtProtezioneTaglio_1, CType(1, Short))
        Me._txtProtezioneTaglio_1.Location = New System.Drawing.Point(244, 47)
        Me._txtProtezioneTaglio_1.MaxLength = 0
        Me._txtProtezioneTaglio_1.Name = "_txtProtezioneTaglio_1"
        Me._txtProtezioneTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtProtezioneTaglio_1.Size = New System.Drawing.Size(53, 27)
        Me._txtProtezioneTaglio_1.TabIndex = 24
        Me._txtProtezioneTaglio_1.Text = "0"
        Me._txtProtezioneTaglio_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_labProtezionePreflusso_1
        '
        Me._labProtezionePreflusso_1.BackColor = System.Drawing.SystemColors.Control
        Me._labProtezionePreflusso_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labProtezionePreflusso_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labProtezionePreflusso_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labProtezionePreflusso.SetIndex(Me._labProtezionePreflusso_1, CType(1, Short))
        Me._labProtezionePreflusso_1.Location = New System.Drawing.Point(76, 24)
        Me._labProtezionePreflusso_1.Name = "_labProtezionePreflusso_1"
        Me._labProtezionePreflusso_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labProtezionePreflusso_1.Size = New System.Drawing.Size(161, 17)
        Me._labProtezionePreflusso_1.TabIndex = 65
        Me._labProtezionePreflusso_1.Text = "Preflusso"
        Me._labProtezionePreflusso_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label16_1
        '
        Me._Label16_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label16_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label16_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label16_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.SetIndex(Me._Label16_1, CType(1, Short))
        Me._Label16_1.Location = New System.Drawing.Point(300, 22)
        Me._Label16_1.Name = "_Label16_1"
        Me._Label16_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label16_1.Size = New System.Drawing.Size(29, 19)
        Me._Label16_1.TabIndex = 64
        Me._Label16_1.Text = "%"
        '
        '_labProtezioneTaglio_1
        '
        Me._labProtezioneTaglio_1.BackColor = System.Drawing.SystemColors.Control
        Me._labProtezioneTaglio_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labProtezioneTaglio_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labProtezioneTaglio_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labProtezioneTaglio.SetIndex(Me._labProtezioneTaglio_1, CType(1, Short))
        Me._labProtezioneTaglio_1.Location = New System.Drawing.Point(76, 49)
        Me._labProtezioneTaglio_1.Name = "_labProtezioneTaglio_1"
        Me._labProtezioneTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labProtezioneTaglio_1.Size = New System.Drawing.Size(161, 20)
        Me._labProtezioneTaglio_1.TabIndex = 63
        Me._labProtezioneTaglio_1.Text = "Taglio"
        Me._labProtezioneTaglio_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label10_1
        '
        Me._Label10_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label10_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label10_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label10_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.SetIndex(Me._Label10_1, CType(1, Short))
        Me._Label10_1.Location = New System.Drawing.Point(300, 50)
        Me._Label10_1.Name = "_Label10_1"
        Me._Label10_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label10_1.Size = New System.Drawing.Size(29, 19)
        Me._Label10_1.TabIndex = 62
        Me._Label10_1.Text = "%"
        '
        '_frmGasPlasma_1
        '
        Me._frmGasPlasma_1.BackColor = System.Drawing.SystemColors.Control
        Me._frmGasPlasma_1.Controls.Add(Me._txtGas2_1)
        Me._frmGasPlasma_1.Controls.Add(Me._txtGas1_1)
        Me._frmGasPlasma_1.Controls.Add(Me._txtPlasmaTaglio_1)
        Me._frmGasPlasma_1.Controls.Add(Me._txtPlasmaPreflusso_1)
        Me._frmGasPlasma_1.Controls.Add(Me._Label14_1)
        Me._frmGasPlasma_1.Controls.Add(Me._labGas2_1)
        Me._frmGasPlasma_1.Controls.Add(Me._Label6_1)
        Me._frmGasPlasma_1.Controls.Add(Me._labGas1_1)
        Me._frmGasPlasma_1.Controls.Add(Me._labMiscelaDiGas_1)
        Me._frmGasPlasma_1.Controls.Add(Me._Label8_1)
        Me._frmGasPlasma_1.Controls.Add(Me._labPlasmaTaglio_1)
        Me._frmGasPlasma_1.Controls.Add(Me._Label4_1)
        Me._frmGasPlasma_1.Controls.Add(Me._labPlasmaPreflusso_1)
        Me._frmGasPlasma_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmGasPlasma_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmGasPlasma.SetIndex(Me._frmGasPlasma_1, CType(1, Short))
        Me._frmGasPlasma_1.Location = New System.Drawing.Point(5, 171)
        Me._frmGasPlasma_1.Name = "_frmGasPlasma_1"
        Me._frmGasPlasma_1.Padding = New System.Windows.Forms.Padding(0)
        Me._frmGasPlasma_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmGasPlasma_1.Size = New System.Drawing.Size(386, 130)
        Me._frmGasPlasma_1.TabIndex = 66
        Me._frmGasPlasma_1.TabStop = False
        Me._frmGasPlasma_1.Text = "Gas Plasma (H35 && N2)"
        '
        '_txtGas2_1
        '
        Me._txtGas2_1.AcceptsReturn = True
        Me._txtGas2_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtGas2_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGas2_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGas2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGas2.SetIndex(Me._txtGas2_1, CType(1, Short))
        Me._txtGas2_1.Location = New System.Drawing.Point(284, 99)
        Me._txtGas2_1.MaxLength = 0
        Me._txtGas2_1.Name = "_txtGas2_1"
        Me._txtGas2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGas2_1.Size = New System.Drawing.Size(53, 27)
        Me._txtGas2_1.TabIndex = 22
        Me._txtGas2_1.Text = "0"
        Me._txtGas2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtGas1_1
        '
        Me._txtGas1_1.AcceptsReturn = True
        Me._txtGas1_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtGas1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGas1_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGas1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGas1.SetIndex(Me._txtGas1_1, CType(1, Short))
        Me._txtGas1_1.Location = New System.Drawing.Point(176, 99)
        Me._txtGas1_1.MaxLength = 0
        Me._txtGas1_1.Name = "_txtGas1_1"
        Me._txtGas1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGas1_1.Size = New System.Drawing.Size(53, 27)
        Me._txtGas1_1.TabIndex = 21
        Me._txtGas1_1.Text = "0"
        Me._txtGas1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtPlasmaTaglio_1
        '
        Me._txtPlasmaTaglio_1.AcceptsReturn = True
        Me._txtPlasmaTaglio_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtPlasmaTaglio_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPlasmaTaglio_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPlasmaTaglio_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPlasmaTaglio.SetIndex(Me._txtPlasmaTaglio_1, CType(1, Short))
        Me._txtPlasmaTaglio_1.Location = New System.Drawing.Point(176, 41)
        Me._txtPlasmaTaglio_1.MaxLength = 0
        Me._txtPlasmaTaglio_1.Name = "_txtPlasmaTaglio_1"
        Me._txtPlasmaTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPlasmaTaglio_1.Size = New System.Drawing.Size(53, 27)
        Me._txtPlasmaTaglio_1.TabIndex = 20
        Me._txtPlasmaTaglio_1.Text = "0"
        Me._txtPlasmaTaglio_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtPlasmaPreflusso_1
        '
        Me._txtPlasmaPreflusso_1.AcceptsReturn = True
        Me._txtPlasmaPreflusso_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtPlasmaPreflusso_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPlasmaPreflusso_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPlasmaPreflusso_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPlasmaPreflusso.SetIndex(Me._txtPlasmaPreflusso_1, CType(1, Short))
        Me._txtPlasmaPreflusso_1.Location = New System.Drawing.Point(176, 13)
        Me._txtPlasmaPreflusso_1.MaxLength = 0
        Me._txtPlasmaPreflusso_1.Name = "_txtPlasmaPreflusso_1"
        Me._txtPlasmaPreflusso_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPlasmaPreflusso_1.Size = New System.Drawing.Size(53, 27)
        Me._txtPlasmaPreflusso_1.TabIndex = 19
        Me._txtPlasmaPreflusso_1.Text = "0"
        Me._txtPlasmaPreflusso_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Label14_1
        '
        Me._Label14_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_1, CType(1, Short))
        Me._Label14_1.Location = New System.Drawing.Point(340, 101)
        Me._Label14_1.Name = "_Label14_1"
        Me._Label14_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_1.Size = New System.Drawing.Size(29, 20)
        Me._Label14_1.TabIndex = 75
        Me._Label14_1.Text = "%"
        '
        '_labGas2_1
        '
        Me._labGas2_1.BackColor = System.Drawing.SystemColors.Control
        Me._labGas2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._labGas2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labGas2_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labGas2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labGas2.SetIndex(Me._labGas2_1, CType(1, Short))
        Me._labGas2_1.Location = New System.Drawing.Point(284, 73)
        Me._labGas2_1.Name = "_labGas2_1"
        Me._labGas2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labGas2_1.Size = New System.Drawing.Size(53, 28)
        Me._labGas2_1.TabIndex = 74
        Me._labGas2_1.Text = "N2"
        Me._labGas2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label6_1
        '
        Me._Label6_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_1, CType(1, Short))
        Me._Label6_1.Location = New System.Drawing.Point(232, 101)
        Me._Label6_1.Name = "_Label6_1"
        Me._Label6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_1.Size = New System.Drawing.Size(29, 20)
        Me._Label6_1.TabIndex = 73
        Me._Label6_1.Text = "%"
        '
        '_labGas1_1
        '
        Me._labGas1_1.BackColor = System.Drawing.SystemColors.Control
        Me._labGas1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._labGas1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labGas1_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labGas1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labGas1.SetIndex(Me._labGas1_1, CType(1, Short))
        Me._labGas1_1.Location = New System.Drawing.Point(176, 73)
        Me._labGas1_1.Name = "_labGas1_1"
        Me._labGas1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labGas1_1.Size = New System.Drawing.Size(53, 28)
        Me._labGas1_1.TabIndex = 72
        Me._labGas1_1.Text = "H35"
        Me._labGas1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labMiscelaDiGas_1
        '
        Me._labMiscelaDiGas_1.BackColor = System.Drawing.SystemColors.Control
        Me._labMiscelaDiGas_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labMiscelaDiGas_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labMiscelaDiGas_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMiscelaDiGas.SetIndex(Me._labMiscelaDiGas_1, CType(1, Short))
        Me._labMiscelaDiGas_1.Location = New System.Drawing.Point(8, 101)
        Me._labMiscelaDiGas_1.Name = "_labMiscelaDiGas_1"
        Me._labMiscelaDiGas_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labMiscelaDiGas_1.Size = New System.Drawing.Size(165, 20)
        Me._labMiscelaDiGas_1.TabIndex = 71
        Me._labMiscelaDiGas_1.Text = "Miscela di GAS"
        Me._labMiscelaDiGas_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label8_1
        '
        Me._Label8_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label8_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.SetIndex(Me._Label8_1, CType(1, Short))
        Me._Label8_1.Location = New System.Drawing.Point(232, 43)
        Me._Label8_1.Name = "_Label8_1"
        Me._Label8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_1.Size = New System.Drawing.Size(29, 20)
        Me._Label8_1.TabIndex = 70
        Me._Label8_1.Text = "%"
        '
        '_labPlasmaTaglio_1
        '
        Me._labPlasmaTaglio_1.BackColor = System.Drawing.SystemColors.Control
        Me._labPlasmaTaglio_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPlasmaTaglio_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPlasmaTaglio_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPlasmaTaglio.SetIndex(Me._labPlasmaTaglio_1, CType(1, Short))
        Me._labPlasmaTaglio_1.Location = New System.Drawing.Point(12, 43)
        Me._labPlasmaTaglio_1.Name = "_labPlasmaTaglio_1"
        Me._labPlasmaTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPlasmaTaglio_1.Size = New System.Drawing.Size(161, 20)
        Me._labPlasmaTaglio_1.TabIndex = 69
        Me._labPlasmaTaglio_1.Text = "Taglio"
        Me._labPlasmaTaglio_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label4_1
        '
        Me._Label4_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_1, CType(1, Short))
        Me._Label4_1.Location = New System.Drawing.Point(232, 15)
        Me._Label4_1.Name = "_Label4_1"
        Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_1.Size = New System.Drawing.Size(29, 20)
        Me._Label4_1.TabIndex = 68
        Me._Label4_1.Text = "%"
        '
        '_labPlasmaPreflusso_1
        '
        Me._labPlasmaPreflusso_1.BackColor = System.Drawing.SystemColors.Control
        Me._labPlasmaPreflusso_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPlasmaPreflusso_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPlasmaPreflusso_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPlasmaPreflusso.SetIndex(Me._labPlasmaPreflusso_1, CType(1, Short))
        Me._labPlasmaPreflusso_1.Location = New System.Drawing.Point(12, 15)
        Me._labPlasmaPreflusso_1.Name = "_labPlasmaPreflusso_1"
        Me._labPlasmaPreflusso_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPlasmaPreflusso_1.Size = New System.Drawing.Size(161, 20)
        Me._labPlasmaPreflusso_1.TabIndex = 67
        Me._labPlasmaPreflusso_1.Text = "Preflusso"
        Me._labPlasmaPreflusso_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_frmProcesso_1
        '
        Me._frmProcesso_1.BackColor = System.Drawing.SystemColors.Control
        Me._frmProcesso_1.Controls.Add(Me._cbTipoTorcia_1)
        Me._frmProcesso_1.Controls.Add(Me._cbSpessore_1)
        Me._frmProcesso_1.Controls.Add(Me._cbTipoGas_1)
        Me._frmProcesso_1.Controls.Add(Me._cbCorrente_1)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
#End Region
End Class
