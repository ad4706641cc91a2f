Partial Class frmCylevan
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.butMarkSpot = New System.Windows.Forms.Button()
		Me.butMonitor = New System.Windows.Forms.Button()
		Me.butWaterJet = New System.Windows.Forms.Button()
		Me.butOssiTaglio = New System.Windows.Forms.Button()
		Me.butInviaDati = New System.Windows.Forms.Button()
		Me.butPartiDiUsura = New System.Windows.Forms.Button()
		Me.butSalva = New System.Windows.Forms.Button()
		Me.butFaultInfo = New System.Windows.Forms.Button()
		Me.butPlasma = New System.Windows.Forms.Button()
		Me.butFactory = New System.Windows.Forms.Button()
		Me.Picture1 = New System.Windows.Forms.PictureBox()
		Me.stbPlasmaCylevan = New System.Windows.Forms.StatusStrip()
		Me.stbPlasmaCylevan_Panel1 = New System.Windows.Forms.ToolStripStatusLabel()
		Me.stbPlasmaCylevan_Panel2 = New System.Windows.Forms.ToolStripStatusLabel()
		Me.stbPlasmaCylevan_Panel3 = New System.Windows.Forms.ToolStripStatusLabel()
		Me.stbPlasmaCylevan_Panel4 = New System.Windows.Forms.ToolStripStatusLabel()
		Me.stbPlasmaCylevan_Panel5 = New System.Windows.Forms.ToolStripStatusLabel()
		Me.stbPlasmaCylevan_Panel6 = New System.Windows.Forms.ToolStripStatusLabel()
		Me.stbPlasmaCylevan_Panel7 = New System.Windows.Forms.ToolStripStatusLabel()
		Me.stbPlasmaCylevan_Panel9 = New System.Windows.Forms.ToolStripStatusLabel()
		Me.stbPlasmaCylevan_Panel10 = New System.Windows.Forms.ToolStripStatusLabel()
		Me.tabStripCylevan = New System.Windows.Forms.TabControl()
		Me._tabStripCylevan_TabPage0 = New System.Windows.Forms.TabPage()
		Me._frmProcesso_1 = New System.Windows.Forms.GroupBox()
		Me._cbSpessore_1 = New System.Windows.Forms.ComboBox()
		Me._cbGasUsati_1 = New System.Windows.Forms.ComboBox()
		Me._cbMateriale_1 = New System.Windows.Forms.ComboBox()
		Me._cbCorrente_1 = New System.Windows.Forms.ComboBox()
		Me._labMateriale_1 = New System.Windows.Forms.Label()
		Me._labGasUsati_1 = New System.Windows.Forms.Label()
		Me._labSpessore_1 = New System.Windows.Forms.Label()
		Me._labCorrenteNominale_1 = New System.Windows.Forms.Label()
		Me._labInchMm_1 = New System.Windows.Forms.Label()
		Me._Label2_1 = New System.Windows.Forms.Label()
		Me._frmDatiGenerali_1 = New System.Windows.Forms.GroupBox()
		Me._txtVelocita_1 = New System.Windows.Forms.TextBox()
		Me._txtKerf_1 = New System.Windows.Forms.TextBox()
		Me._txtTempoSfondamento_1 = New System.Windows.Forms.TextBox()
		Me._txtRitardoInserzioneHCS_1 = New System.Windows.Forms.TextBox()
		Me._txtRitardoMovimentoHCS_1 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaTaglio_1 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaTrasferimento_1 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaSfondamento_1 = New System.Windows.Forms.TextBox()
		Me._txtTensioneArco_1 = New System.Windows.Forms.TextBox()
		Me._txtCorrenteArco_1 = New System.Windows.Forms.TextBox()
		Me._txtCorrenteSpigolo_1 = New System.Windows.Forms.TextBox()
		Me._labVelocita_1 = New System.Windows.Forms.Label()
		Me._labKerf_1 = New System.Windows.Forms.Label()
		Me._Label19_1 = New System.Windows.Forms.Label()
		Me._Label20_1 = New System.Windows.Forms.Label()
		Me._labCorrenteArco_1 = New System.Windows.Forms.Label()
		Me._labCorrenteSpigolo_1 = New System.Windows.Forms.Label()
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
		Me._txtGasCutflow_1 = New System.Windows.Forms.TextBox()
		Me._txtGasSecondaryPreflow_1 = New System.Windows.Forms.TextBox()
		Me._txtGasSecondaryCutflow_1 = New System.Windows.Forms.TextBox()
		Me._txtGasPreflow_1 = New System.Windows.Forms.TextBox()
		Me._txtPressioneSecondaryPreflow_1 = New System.Windows.Forms.TextBox()
		Me._txtPressioneSecondaryCutflow_1 = New System.Windows.Forms.TextBox()
		Me._txtPressioneCutflow_1 = New System.Windows.Forms.TextBox()
		Me._txtPressionePreflow_1 = New System.Windows.Forms.TextBox()
		Me._labGasSecondaryPreflow_1 = New System.Windows.Forms.Label()
		Me._labGasSecondaryCutflow_1 = New System.Windows.Forms.Label()
		Me._labSecondaryPreflow_1 = New System.Windows.Forms.Label()
		Me._labSecondaryCutflow_1 = New System.Windows.Forms.Label()
		Me._labGasCutflow_1 = New System.Windows.Forms.Label()
		Me._labPlasmaCutflow_1 = New System.Windows.Forms.Label()
		Me._labGasPreflow_1 = New System.Windows.Forms.Label()
		Me._labPlasmaPreflow_1 = New System.Windows.Forms.Label()
		Me._tabStripCylevan_TabPage1 = New System.Windows.Forms.TabPage()
		Me._frmGasPlasma_2 = New System.Windows.Forms.GroupBox()
		Me._txtPressionePreflow_2 = New System.Windows.Forms.TextBox()
		Me._txtPressioneCutflow_2 = New System.Windows.Forms.TextBox()
		Me._txtPressioneSecondaryPreflow_2 = New System.Windows.Forms.TextBox()
		Me._txtPressioneSecondaryCutflow_2 = New System.Windows.Forms.TextBox()
		Me._txtGasPreflow_2 = New System.Windows.Forms.TextBox()
		Me._txtGasSecondaryPreflow_2 = New System.Windows.Forms.TextBox()
		Me._txtGasSecondaryCutflow_2 = New System.Windows.Forms.TextBox()
		Me._txtGasCutflow_2 = New System.Windows.Forms.TextBox()
		Me._labPlasmaPreflow_2 = New System.Windows.Forms.Label()
		Me._labGasPreflow_2 = New System.Windows.Forms.Label()
		Me._labPlasmaCutflow_2 = New System.Windows.Forms.Label()
		Me._labGasCutflow_2 = New System.Windows.Forms.Label()
		Me._labSecondaryPreflow_2 = New System.Windows.Forms.Label()
		Me._labSecondaryCutflow_2 = New System.Windows.Forms.Label()
		Me._labGasSecondaryPreflow_2 = New System.Windows.Forms.Label()
		Me._labGasSecondaryCutflow_2 = New System.Windows.Forms.Label()
		Me._frmDatiGenerali_2 = New System.Windows.Forms.GroupBox()
		Me._txtCorrenteArco_2 = New System.Windows.Forms.TextBox()
		Me._txtCorrenteSpigolo_2 = New System.Windows.Forms.TextBox()
		Me._txtTensioneArco_2 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaSfondamento_2 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaTrasferimento_2 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaTaglio_2 = New System.Windows.Forms.TextBox()
		Me._txtRitardoMovimentoHCS_2 = New System.Windows.Forms.TextBox()
		Me._txtRitardoInserzioneHCS_2 = New System.Windows.Forms.TextBox()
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
		Me._labCorrenteSpigolo_2 = New System.Windows.Forms.Label()
		Me._Label19_2 = New System.Windows.Forms.Label()
		Me._Label20_2 = New System.Windows.Forms.Label()
		Me._labKerf_2 = New System.Windows.Forms.Label()
		Me._labVelocita_2 = New System.Windows.Forms.Label()
		Me._frmProcesso_2 = New System.Windows.Forms.GroupBox()
		Me._cbCorrente_2 = New System.Windows.Forms.ComboBox()
		Me._cbMateriale_2 = New System.Windows.Forms.ComboBox()
		Me._cbGasUsati_2 = New System.Windows.Forms.ComboBox()
		Me._cbSpessore_2 = New System.Windows.Forms.ComboBox()
		Me._Label2_2 = New System.Windows.Forms.Label()
		Me._labInchMm_2 = New System.Windows.Forms.Label()
		Me._labCorrenteNominale_2 = New System.Windows.Forms.Label()
		Me._labSpessore_2 = New System.Windows.Forms.Label()
		Me._labGasUsati_2 = New System.Windows.Forms.Label()
		Me._labMateriale_2 = New System.Windows.Forms.Label()
		Me._tabStripCylevan_TabPage2 = New System.Windows.Forms.TabPage()
		Me._frmProcesso_3 = New System.Windows.Forms.GroupBox()
		Me._cbCorrente_3 = New System.Windows.Forms.ComboBox()
		Me._cbMateriale_3 = New System.Windows.Forms.ComboBox()
		Me._cbGasUsati_3 = New System.Windows.Forms.ComboBox()
		Me._cbSpessore_3 = New System.Windows.Forms.ComboBox()
		Me._Label2_3 = New System.Windows.Forms.Label()
		Me._labInchMm_3 = New System.Windows.Forms.Label()
		Me._labCorrenteNominale_3 = New System.Windows.Forms.Label()
		Me._labSpessore_3 = New System.Windows.Forms.Label()
		Me._labGasUsati_3 = New System.Windows.Forms.Label()
		Me._labMateriale_3 = New System.Windows.Forms.Label()
		Me._frmDatiGenerali_3 = New System.Windows.Forms.GroupBox()
		Me._txtCorrenteArco_3 = New System.Windows.Forms.TextBox()
		Me._txtCorrenteSpigolo_3 = New System.Windows.Forms.TextBox()
		Me._txtTensioneArco_3 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaSfondamento_3 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaTrasferimento_3 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaTaglio_3 = New System.Windows.Forms.TextBox()
		Me._txtRitardoMovimentoHCS_3 = New System.Windows.Forms.TextBox()
		Me._txtRitardoInserzioneHCS_3 = New System.Windows.Forms.TextBox()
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
		Me._labCorrenteSpigolo_3 = New System.Windows.Forms.Label()
		Me._Label19_3 = New System.Windows.Forms.Label()
		Me._Label20_3 = New System.Windows.Forms.Label()
		Me._labKerf_3 = New System.Windows.Forms.Label()
		Me._labVelocita_3 = New System.Windows.Forms.Label()
		Me._frmGasPlasma_3 = New System.Windows.Forms.GroupBox()
		Me._txtPressionePreflow_3 = New System.Windows.Forms.TextBox()
		Me._txtPressioneCutflow_3 = New System.Windows.Forms.TextBox()
		Me._txtPressioneSecondaryPreflow_3 = New System.Windows.Forms.TextBox()
		Me._txtPressioneSecondaryCutflow_3 = New System.Windows.Forms.TextBox()
		Me._txtGasPreflow_3 = New System.Windows.Forms.TextBox()
		Me._txtGasSecondaryPreflow_3 = New System.Windows.Forms.TextBox()
		Me._txtGasSecondaryCutflow_3 = New System.Windows.Forms.TextBox()
		Me._txtGasCutflow_3 = New System.Windows.Forms.TextBox()
		Me._labPlasmaPreflow_3 = New System.Windows.Forms.Label()
		Me._labGasPreflow_3 = New System.Windows.Forms.Label()
		Me._labPlasmaCutflow_3 = New System.Windows.Forms.Label()
		Me._labGasCutflow_3 = New System.Windows.Forms.Label()
		Me._labSecondaryPreflow_3 = New System.Windows.Forms.Label()
		Me._labSecondaryCutflow_3 = New System.Windows.Forms.Label()
		Me._labGasSecondaryPreflow_3 = New System.Windows.Forms.Label()
		Me._labGasSecondaryCutflow_3 = New System.Windows.Forms.Label()
		Me._tabStripCylevan_TabPage3 = New System.Windows.Forms.TabPage()
		Me._frmProcesso_4 = New System.Windows.Forms.GroupBox()
		Me._cbCorrente_4 = New System.Windows.Forms.ComboBox()
		Me._cbMateriale_4 = New System.Windows.Forms.ComboBox()
		Me._cbGasUsati_4 = New System.Windows.Forms.ComboBox()
		Me._cbSpessore_4 = New System.Windows.Forms.ComboBox()
		Me._Label2_4 = New System.Windows.Forms.Label()
		Me._labInchMm_4 = New System.Windows.Forms.Label()
		Me._labCorrenteNominale_4 = New System.Windows.Forms.Label()
		Me._labSpessore_4 = New System.Windows.Forms.Label()
		Me._labGasUsati_4 = New System.Windows.Forms.Label()
		Me._labMateriale_4 = New System.Windows.Forms.Label()
		Me._frmDatiGenerali_4 = New System.Windows.Forms.GroupBox()
		Me._txtCorrenteArco_4 = New System.Windows.Forms.TextBox()
		Me._txtCorrenteSpigolo_4 = New System.Windows.Forms.TextBox()
		Me._txtTensioneArco_4 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaSfondamento_4 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaTrasferimento_4 = New System.Windows.Forms.TextBox()
		Me._txtAltezzaTaglio_4 = New System.Windows.Forms.TextBox()
		Me._txtRitardoMovimentoHCS_4 = New System.Windows.Forms.TextBox()
		Me._txtRitardoInserzioneHCS_4 = New System.Windows.Forms.TextBox()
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
		Me._labCorrenteSpigolo_4 = New System.Windows.Forms.Label()
		Me._Label19_4 = New System.Windows.Forms.Label()
		Me._Label20_4 = New System.Windows.Forms.Label()
		Me._labKerf_4 = New System.Windows.Forms.Label()
		Me._labVelocita_4 = New System.Windows.Forms.Label()
		Me._frmGasPlasma_4 = New System.Windows.Forms.GroupBox()
		Me._txtPressionePreflow_4 = New System.Windows.Forms.TextBox()
		Me._txtPressioneCutflow_4 = New System.Windows.Forms.TextBox()
		Me._txtPressioneSecondaryPreflow_4 = New System.Windows.Forms.TextBox()
		Me._txtPressioneSecondaryCutflow_4 = New System.Windows.Forms.TextBox()
		Me._txtGasPreflow_4 = New System.Windows.Forms.TextBox()
		Me._txtGasSecondaryPreflow_4 = New System.Windows.Forms.TextBox()
		Me._txtGasSecondaryCutflow_4 = New System.Windows.Forms.TextBox()
		Me._txtGasCutflow_4 = New System.Windows.Forms.TextBox()
		Me._labPlasmaPreflow_4 = New System.Windows.Forms.Label()
		Me._labGasPreflow_4 = New System.Windows.Forms.Label()
		Me._labPlasmaCutflow_4 = New System.Windows.Forms.Label()
		Me._labGasCutflow_4 = New System.Windows.Forms.Label()
		Me._labSecondaryPreflow_4 = New System.Windows.Forms.Label()
		Me._labSecondaryCutflow_4 = New System.Windows.Forms.Label()
		Me._labGasSecondaryPreflow_4 = New System.Windows.Forms.Label()
		Me._labGasSecondaryCutflow_4 = New System.Windows.Forms.Label()
		Me.labModello = New System.Windows.Forms.Label()
		Me.labTitolo = New System.Windows.Forms.Label()
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label11 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label13 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label15 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label17 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label19 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label20 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.cbCorrente = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(components)
		Me.cbGasUsati = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(components)
		Me.cbMateriale = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(components)
		Me.cbSpessore = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(components)
		Me.frmDatiGenerali = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(components)
		Me.frmGasPlasma = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(components)
		Me.frmProcesso = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(components)
		Me.labAltezzaSfondamento = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labAltezzaTaglio = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labAltezzaTrasferimento = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labCorrenteArco = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labCorrenteSpigolo = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labCorrenteNominale = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labGasPreflow = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labGasSecondaryPreflow = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labGasSecondaryCutflow = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labGasCutflow = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labGasUsati = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labInchMm = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labKerf = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labMateriale = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labPlasmaPreflow = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labSecondaryPreflow = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labSecondaryCutflow = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labPlasmaCutflow = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labRitardoInserzione = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labRitardoMovimento = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labSpessore = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labTempoSfondamento = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labTensioneArco = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.labVelocita = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.txtAltezzaSfondamento = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtAltezzaTaglio = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtAltezzaTrasferimento = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtCorrenteArco = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtCorrenteSpigolo = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtGasPreflow = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtGasSecondaryPreflow = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtGasSecondaryCutflow = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtGasCutflow = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtKerf = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtPressionePreflow = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtPressioneSecondaryPreflow = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtPressioneSecondaryCutflow = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtPressioneCutflow = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtRitardoInserzioneHCS = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtRitardoMovimentoHCS = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtTempoSfondamento = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtTensioneArco = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.txtVelocita = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.frmProcessiTaglio = New System.Windows.Forms.GroupBox()
		Me.txtFunzioneH = New System.Windows.Forms.TextBox()
		Me.stbPlasmaCylevan_Panel8 = New System.Windows.Forms.ToolStripStatusLabel()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.stbPlasmaCylevan.SuspendLayout()
		Me.tabStripCylevan.SuspendLayout()
		Me._tabStripCylevan_TabPage0.SuspendLayout()
		Me._frmProcesso_1.SuspendLayout()
		Me._frmDatiGenerali_1.SuspendLayout()
		Me._frmGasPlasma_1.SuspendLayout()
		Me._tabStripCylevan_TabPage1.SuspendLayout()
		Me._frmGasPlasma_2.SuspendLayout()
		Me._frmDatiGenerali_2.SuspendLayout()
		Me._frmProcesso_2.SuspendLayout()
		Me._tabStripCylevan_TabPage2.SuspendLayout()
		Me._frmProcesso_3.SuspendLayout()
		Me._frmDatiGenerali_3.SuspendLayout()
		Me._frmGasPlasma_3.SuspendLayout()
		Me._tabStripCylevan_TabPage3.SuspendLayout()
		Me._frmProcesso_4.SuspendLayout()
		Me._frmDatiGenerali_4.SuspendLayout()
		Me._frmGasPlasma_4.SuspendLayout()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cbCorrente, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cbGasUsati, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cbMateriale, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cbSpessore, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.frmDatiGenerali, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.frmGasPlasma, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.frmProcesso, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labAltezzaSfondamento, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labAltezzaTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labAltezzaTrasferimento, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labCorrenteArco, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labCorrenteSpigolo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labCorrenteNominale, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labGasPreflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labGasSecondaryPreflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labGasSecondaryCutflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labGasCutflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labGasUsati, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labInchMm, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labKerf, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labMateriale, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labPlasmaPreflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labSecondaryPreflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labSecondaryCutflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labPlasmaCutflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labRitardoInserzione, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labRitardoMovimento, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labSpessore, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labTempoSfondamento, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labTensioneArco, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.labVelocita, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAltezzaSfondamento, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAltezzaTaglio, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAltezzaTrasferimento, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCorrenteArco, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCorrenteSpigolo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtGasPreflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtGasSecondaryPreflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtGasSecondaryCutflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtGasCutflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtKerf, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPressionePreflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPressioneSecondaryPreflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPressioneSecondaryCutflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPressioneCutflow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtRitardoInserzioneHCS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtRitardoMovimentoHCS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtTempoSfondamento, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtTensioneArco, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtVelocita, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.frmProcessiTaglio.SuspendLayout()
		Me.SuspendLayout()
		'
		'butMarkSpot
		'
		Me.butMarkSpot.BackColor = System.Drawing.SystemColors.Control
		Me.butMarkSpot.Cursor = System.Windows.Forms.Cursors.Default
		Me.butMarkSpot.Enabled = False
		Me.butMarkSpot.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butMarkSpot.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butMarkSpot.Location = New System.Drawing.Point(399, 528)
		Me.butMarkSpot.Name = "butMarkSpot"
		Me.butMarkSpot.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butMarkSpot.Size = New System.Drawing.Size(79, 41)
		Me.butMarkSpot.TabIndex = 5
		Me.butMarkSpot.Text = "MarkSpot"
		Me.butMarkSpot.UseVisualStyleBackColor = False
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
		Me.butMonitor.TabIndex = 6
		Me.butMonitor.Text = "Monitor"
		Me.butMonitor.UseVisualStyleBackColor = False
		'
		'butWaterJet
		'
		Me.butWaterJet.BackColor = System.Drawing.SystemColors.Control
		Me.butWaterJet.Cursor = System.Windows.Forms.Cursors.Default
		Me.butWaterJet.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butWaterJet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butWaterJet.Location = New System.Drawing.Point(636, 528)
		Me.butWaterJet.Name = "butWaterJet"
		Me.butWaterJet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butWaterJet.Size = New System.Drawing.Size(79, 41)
		Me.butWaterJet.TabIndex = 2
		Me.butWaterJet.TabStop = False
		Me.butWaterJet.Text = "WaterJet"
		Me.butWaterJet.UseVisualStyleBackColor = False
		'
		'butOssiTaglio
		'
		Me.butOssiTaglio.BackColor = System.Drawing.SystemColors.Control
		Me.butOssiTaglio.Cursor = System.Windows.Forms.Cursors.Default
		Me.butOssiTaglio.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butOssiTaglio.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butOssiTaglio.Location = New System.Drawing.Point(557, 528)
		Me.butOssiTaglio.Name = "butOssiTaglio"
		Me.butOssiTaglio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butOssiTaglio.Size = New System.Drawing.Size(79, 41)
		Me.butOssiTaglio.TabIndex = 3
		Me.butOssiTaglio.Text = "OssiTaglio"
		Me.butOssiTaglio.UseVisualStyleBackColor = False
		'
		'butInviaDati
		'
		Me.butInviaDati.BackColor = System.Drawing.SystemColors.Control
		Me.butInviaDati.Cursor = System.Windows.Forms.Cursors.Default
		Me.butInviaDati.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butInviaDati.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butInviaDati.Location = New System.Drawing.Point(715, 528)
		Me.butInviaDati.Name = "butInviaDati"
		Me.butInviaDati.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butInviaDati.Size = New System.Drawing.Size(79, 41)
		Me.butInviaDati.TabIndex = 1
		Me.butInviaDati.Text = "Invia Dati"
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
		Me.butPartiDiUsura.TabIndex = 8
		Me.butPartiDiUsura.TabStop = False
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
		Me.butSalva.TabIndex = 9
		Me.butSalva.Text = "Salva Processo"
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
		Me.butFaultInfo.TabIndex = 7
		Me.butFaultInfo.Text = "Info Errori"
		Me.butFaultInfo.UseVisualStyleBackColor = False
		'
		'butPlasma
		'
		Me.butPlasma.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.butPlasma.Cursor = System.Windows.Forms.Cursors.Default
		Me.butPlasma.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butPlasma.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butPlasma.Location = New System.Drawing.Point(478, 528)
		Me.butPlasma.Name = "butPlasma"
		Me.butPlasma.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butPlasma.Size = New System.Drawing.Size(79, 41)
		Me.butPlasma.TabIndex = 4
		Me.butPlasma.TabStop = False
		Me.butPlasma.Text = "Plasma"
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
		Me.butFactory.TabIndex = 10
		Me.butFactory.Text = "Resetta Processo"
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
		'stbPlasmaCylevan
		'
		Me.stbPlasmaCylevan.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stbPlasmaCylevan_Panel1, Me.stbPlasmaCylevan_Panel2, Me.stbPlasmaCylevan_Panel3, Me.stbPlasmaCylevan_Panel4, Me.stbPlasmaCylevan_Panel5, Me.stbPlasmaCylevan_Panel6, Me.stbPlasmaCylevan_Panel7, Me.stbPlasmaCylevan_Panel8, Me.stbPlasmaCylevan_Panel9, Me.stbPlasmaCylevan_Panel10})
		Me.stbPlasmaCylevan.Location = New System.Drawing.Point(0, 575)
		Me.stbPlasmaCylevan.Name = "stbPlasmaCylevan"
		Me.stbPlasmaCylevan.Size = New System.Drawing.Size(800, 25)
		Me.stbPlasmaCylevan.TabIndex = 87
		'
		'stbPlasmaCylevan_Panel1
		'
		Me.stbPlasmaCylevan_Panel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me.stbPlasmaCylevan_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
		Me.stbPlasmaCylevan_Panel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stbPlasmaCylevan_Panel1.Margin = New System.Windows.Forms.Padding(0)
		Me.stbPlasmaCylevan_Panel1.Name = "stbPlasmaCylevan_Panel1"
		Me.stbPlasmaCylevan_Panel1.Size = New System.Drawing.Size(379, 25)
		Me.stbPlasmaCylevan_Panel1.Spring = True
		Me.stbPlasmaCylevan_Panel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'stbPlasmaCylevan_Panel2
		'
		Me.stbPlasmaCylevan_Panel2.AutoSize = False
		Me.stbPlasmaCylevan_Panel2.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me.stbPlasmaCylevan_Panel2.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
		Me.stbPlasmaCylevan_Panel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stbPlasmaCylevan_Panel2.Margin = New System.Windows.Forms.Padding(0)
		Me.stbPlasmaCylevan_Panel2.Name = "stbPlasmaCylevan_Panel2"
		Me.stbPlasmaCylevan_Panel2.Size = New System.Drawing.Size(25, 25)
		Me.stbPlasmaCylevan_Panel2.Text = "R"
		'
		'stbPlasmaCylevan_Panel3
		'
		Me.stbPlasmaCylevan_Panel3.AutoSize = False
		Me.stbPlasmaCylevan_Panel3.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me.stbPlasmaCylevan_Panel3.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
		Me.stbPlasmaCylevan_Panel3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stbPlasmaCylevan_Panel3.Margin = New System.Windows.Forms.Padding(0)
		Me.stbPlasmaCylevan_Panel3.Name = "stbPlasmaCylevan_Panel3"
		Me.stbPlasmaCylevan_Panel3.Size = New System.Drawing.Size(25, 25)
		Me.stbPlasmaCylevan_Panel3.Text = "M"
		'
		'stbPlasmaCylevan_Panel4
		'
		Me.stbPlasmaCylevan_Panel4.AutoSize = False
		Me.stbPlasmaCylevan_Panel4.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me.stbPlasmaCylevan_Panel4.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
		Me.stbPlasmaCylevan_Panel4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stbPlasmaCylevan_Panel4.Margin = New System.Windows.Forms.Padding(0)
		Me.stbPlasmaCylevan_Panel4.Name = "stbPlasmaCylevan_Panel4"
		Me.stbPlasmaCylevan_Panel4.Size = New System.Drawing.Size(25, 25)
		Me.stbPlasmaCylevan_Panel4.Text = "P"
		'
		'stbPlasmaCylevan_Panel5
		'
		Me.stbPlasmaCylevan_Panel5.AutoSize = False
		Me.stbPlasmaCylevan_Panel5.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me.stbPlasmaCylevan_Panel5.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
		Me.stbPlasmaCylevan_Panel5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stbPlasmaCylevan_Panel5.Margin = New System.Windows.Forms.Padding(0)
		Me.stbPlasmaCylevan_Panel5.Name = "stbPlasmaCylevan_Panel5"
		Me.stbPlasmaCylevan_Panel5.Size = New System.Drawing.Size(25, 25)
		Me.stbPlasmaCylevan_Panel5.Text = "C"
		'
		'stbPlasmaCylevan_Panel6
		'
		Me.stbPlasmaCylevan_Panel6.AutoSize = False
		Me.stbPlasmaCylevan_Panel6.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me.stbPlasmaCylevan_Panel6.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
		Me.stbPlasmaCylevan_Panel6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stbPlasmaCylevan_Panel6.Margin = New System.Windows.Forms.Padding(0)
		Me.stbPlasmaCylevan_Panel6.Name = "stbPlasmaCylevan_Panel6"
		Me.stbPlasmaCylevan_Panel6.Size = New System.Drawing.Size(25, 25)
		Me.stbPlasmaCylevan_Panel6.Text = "S"
		'
		'stbPlasmaCylevan_Panel7
		'
		Me.stbPlasmaCylevan_Panel7.AutoSize = False
		Me.stbPlasmaCylevan_Panel7.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me.stbPlasmaCylevan_Panel7.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
		Me.stbPlasmaCylevan_Panel7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stbPlasmaCylevan_Panel7.Margin = New System.Windows.Forms.Padding(0)
		Me.stbPlasmaCylevan_Panel7.Name = "stbPlasmaCylevan_Panel7"
		Me.stbPlasmaCylevan_Panel7.Size = New System.Drawing.Size(25, 25)
		Me.stbPlasmaCylevan_Panel7.Text = "E"
		'
		'stbPlasmaCylevan_Panel9
		'
		Me.stbPlasmaCylevan_Panel9.AutoSize = False
		Me.stbPlasmaCylevan_Panel9.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me.stbPlasmaCylevan_Panel9.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
		Me.stbPlasmaCylevan_Panel9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stbPlasmaCylevan_Panel9.Margin = New System.Windows.Forms.Padding(0)
		Me.stbPlasmaCylevan_Panel9.Name = "stbPlasmaCylevan_Panel9"
		Me.stbPlasmaCylevan_Panel9.Size = New System.Drawing.Size(100, 25)
		Me.stbPlasmaCylevan_Panel9.Text = "22:45"
		Me.stbPlasmaCylevan_Panel9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.stbPlasmaCylevan_Panel9.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
		'
		'stbPlasmaCylevan_Panel10
		'
		Me.stbPlasmaCylevan_Panel10.AutoSize = False
		Me.stbPlasmaCylevan_Panel10.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me.stbPlasmaCylevan_Panel10.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
		Me.stbPlasmaCylevan_Panel10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stbPlasmaCylevan_Panel10.Margin = New System.Windows.Forms.Padding(0)
		Me.stbPlasmaCylevan_Panel10.Name = "stbPlasmaCylevan_Panel10"
		Me.stbPlasmaCylevan_Panel10.Size = New System.Drawing.Size(100, 25)
		Me.stbPlasmaCylevan_Panel10.Text = "17-Feb-15"
		Me.stbPlasmaCylevan_Panel10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.stbPlasmaCylevan_Panel10.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
		'
		'tabStripCylevan
		'
		Me.tabStripCylevan.Controls.Add(Me._tabStripCylevan_TabPage0)
		Me.tabStripCylevan.Controls.Add(Me._tabStripCylevan_TabPage1)
		Me.tabStripCylevan.Controls.Add(Me._tabStripCylevan_TabPage2)
		Me.tabStripCylevan.Controls.Add(Me._tabStripCylevan_TabPage3)
		Me.tabStripCylevan.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tabStripCylevan.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.tabStripCylevan.ItemSize = New System.Drawing.Size(194, 30)
		Me.tabStripCylevan.Location = New System.Drawing.Point(7, 48)
		Me.tabStripCylevan.Name = "tabStripCylevan"
		Me.tabStripCylevan.SelectedIndex = 0
		Me.tabStripCylevan.Size = New System.Drawing.Size(780, 408)
		Me.tabStripCylevan.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
		Me.tabStripCylevan.TabIndex = 92
		Me.tabStripCylevan.TabStop = False
		'
		'_tabStripCylevan_TabPage0
		'
		Me._tabStripCylevan_TabPage0.BackColor = System.Drawing.SystemColors.Control
		Me._tabStripCylevan_TabPage0.Controls.Add(Me._frmProcesso_1)
		Me._tabStripCylevan_TabPage0.Controls.Add(Me._frmDatiGenerali_1)
		Me._tabStripCylevan_TabPage0.Controls.Add(Me._frmGasPlasma_1)
		Me._tabStripCylevan_TabPage0.Location = New System.Drawing.Point(4, 34)
		Me._tabStripCylevan_TabPage0.Name = "_tabStripCylevan_TabPage0"
		Me._tabStripCylevan_TabPage0.Size = New System.Drawing.Size(772, 370)
		Me._tabStripCylevan_TabPage0.TabIndex = 0
		Me._tabStripCylevan_TabPage0.Text = "PLASMA 1"
		'
		'_frmProcesso_1
		'
		Me._frmProcesso_1.BackColor = System.Drawing.SystemColors.Control
		Me._frmProcesso_1.Controls.Add(Me._cbSpessore_1)
		Me._frmProcesso_1.Controls.Add(Me._cbGasUsati_1)
		Me._frmProcesso_1.Controls.Add(Me._cbMateriale_1)
		Me._frmProcesso_1.Controls.Add(Me._cbCorrente_1)
		Me._frmProcesso_1.Controls.Add(Me._labMateriale_1)
		Me._frmProcesso_1.Controls.Add(Me._labGasUsati_1)
		Me._frmProcesso_1.Controls.Add(Me._labSpessore_1)
		Me._frmProcesso_1.Controls.Add(Me._labCorrenteNominale_1)
		Me._frmProcesso_1.Controls.Add(Me._labInchMm_1)
		Me._frmProcesso_1.Controls.Add(Me._Label2_1)
		Me._frmProcesso_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me._cbSpessore_1.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbSpessore_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbSpessore.SetIndex(Me._cbSpessore_1, CType(1, Short))
		Me._cbSpessore_1.Location = New System.Drawing.Point(135, 74)
		Me._cbSpessore_1.Name = "_cbSpessore_1"
		Me._cbSpessore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbSpessore_1.Size = New System.Drawing.Size(188, 31)
		Me._cbSpessore_1.TabIndex = 11
		Me._cbSpessore_1.Text = "10mm"
		'
		'_cbGasUsati_1
		'
		Me._cbGasUsati_1.BackColor = System.Drawing.SystemColors.Window
		Me._cbGasUsati_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbGasUsati_1.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbGasUsati_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbGasUsati.SetIndex(Me._cbGasUsati_1, CType(1, Short))
		Me._cbGasUsati_1.Location = New System.Drawing.Point(135, 118)
		Me._cbGasUsati_1.Name = "_cbGasUsati_1"
		Me._cbGasUsati_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbGasUsati_1.Size = New System.Drawing.Size(188, 31)
		Me._cbGasUsati_1.Sorted = True
		Me._cbGasUsati_1.TabIndex = 12
		Me._cbGasUsati_1.Text = "N2/O2"
		'
		'_cbMateriale_1
		'
		Me._cbMateriale_1.BackColor = System.Drawing.SystemColors.Window
		Me._cbMateriale_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbMateriale_1.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbMateriale_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbMateriale.SetIndex(Me._cbMateriale_1, CType(1, Short))
		Me._cbMateriale_1.Location = New System.Drawing.Point(135, 30)
		Me._cbMateriale_1.Name = "_cbMateriale_1"
		Me._cbMateriale_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbMateriale_1.Size = New System.Drawing.Size(188, 31)
		Me._cbMateriale_1.TabIndex = 10
		Me._cbMateriale_1.Text = "Stainless Steel"
		'
		'_cbCorrente_1
		'
		Me._cbCorrente_1.BackColor = System.Drawing.SystemColors.Window
		Me._cbCorrente_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbCorrente_1.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbCorrente_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbCorrente.SetIndex(Me._cbCorrente_1, CType(1, Short))
		Me._cbCorrente_1.Location = New System.Drawing.Point(135, 162)
		Me._cbCorrente_1.Name = "_cbCorrente_1"
		Me._cbCorrente_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbCorrente_1.Size = New System.Drawing.Size(188, 31)
		Me._cbCorrente_1.TabIndex = 13
		Me._cbCorrente_1.Text = "70A"
		'
		'_labMateriale_1
		'
		Me._labMateriale_1.BackColor = System.Drawing.SystemColors.Control
		Me._labMateriale_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labMateriale_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labMateriale_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labMateriale.SetIndex(Me._labMateriale_1, CType(1, Short))
		Me._labMateriale_1.Location = New System.Drawing.Point(9, 40)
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
		Me._labGasUsati_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasUsati_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasUsati.SetIndex(Me._labGasUsati_1, CType(1, Short))
		Me._labGasUsati_1.Location = New System.Drawing.Point(9, 128)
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
		Me._labSpessore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSpessore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSpessore.SetIndex(Me._labSpessore_1, CType(1, Short))
		Me._labSpessore_1.Location = New System.Drawing.Point(9, 84)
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
		Me._labCorrenteNominale_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteNominale_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteNominale.SetIndex(Me._labCorrenteNominale_1, CType(1, Short))
		Me._labCorrenteNominale_1.Location = New System.Drawing.Point(9, 172)
		Me._labCorrenteNominale_1.Name = "_labCorrenteNominale_1"
		Me._labCorrenteNominale_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteNominale_1.Size = New System.Drawing.Size(123, 21)
		Me._labCorrenteNominale_1.TabIndex = 97
		Me._labCorrenteNominale_1.Text = "Corrente"
		Me._labCorrenteNominale_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labInchMm_1
		'
		Me._labInchMm_1.BackColor = System.Drawing.SystemColors.Control
		Me._labInchMm_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labInchMm_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labInchMm_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labInchMm.SetIndex(Me._labInchMm_1, CType(1, Short))
		Me._labInchMm_1.Location = New System.Drawing.Point(331, 84)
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
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
		InitializeComponentPart6()
	End Sub
#End Region
End Class
