Partial Class frmCylevan
    Inherits System.Windows.Forms.Form

    Public WithEvents _labPlasmaPreflow_3 As System.Windows.Forms.Label
    Public WithEvents _labGasPreflow_3 As System.Windows.Forms.Label
    Public WithEvents _labPlasmaCutflow_3 As System.Windows.Forms.Label
    Public WithEvents _labGasCutflow_3 As System.Windows.Forms.Label
    Public WithEvents _frmGasPlasma_3 As System.Windows.Forms.GroupBox
    Public WithEvents _tabStripCylevan_TabPage2 As System.Windows.Forms.TabPage

#Region "Dichiarazioni variabili a livello di modulo"


    Public WithEvents _cbCorrente_4 As System.Windows.Forms.ComboBox
    Public WithEvents _cbMateriale_4 As System.Windows.Forms.ComboBox
    Public WithEvents _cbGasUsati_4 As System.Windows.Forms.ComboBox
    Public WithEvents _cbSpessore_4 As System.Windows.Forms.ComboBox
    Public WithEvents _Label2_4 As System.Windows.Forms.Label
    Public WithEvents _labInchMm_4 As System.Windows.Forms.Label
    Public WithEvents _labCorrenteNominale_4 As System.Windows.Forms.Label
    Public WithEvents _labSpessore_4 As System.Windows.Forms.Label
    Public WithEvents _labGasUsati_4 As System.Windows.Forms.Label
    Public WithEvents _labMateriale_4 As System.Windows.Forms.Label
    Public WithEvents _frmProcesso_4 As System.Windows.Forms.GroupBox
    Public WithEvents _txtTensioneArco_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtAltezzaSfondamento_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtAltezzaTrasferimento_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtAltezzaTaglio_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtRitardoMovimentoHCS_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtRitardoInserzioneHCS_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtTempoSfondamento_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtKerf_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtVelocita_4 As System.Windows.Forms.TextBox
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Public WithEvents _Label3_4 As System.Windows.Forms.Label
    Public WithEvents _labTempoSfondamento_4 As System.Windows.Forms.Label
    Public WithEvents _Label5_4 As System.Windows.Forms.Label
    Public WithEvents _labRitardoInserzione_4 As System.Windows.Forms.Label
    Public WithEvents _Label7_4 As System.Windows.Forms.Label
    Public WithEvents _labRitardoMovimento_4 As System.Windows.Forms.Label
    Public WithEvents _Label9_4 As System.Windows.Forms.Label
    Public WithEvents _labAltezzaTaglio_4 As System.Windows.Forms.Label
    Public WithEvents _Label11_4 As System.Windows.Forms.Label
    Public WithEvents _labAltezzaTrasferimento_4 As System.Windows.Forms.Label
    Public WithEvents _Label13_4 As System.Windows.Forms.Label
    Public WithEvents _labAltezzaSfondamento_4 As System.Windows.Forms.Label
    Public WithEvents _Label15_4 As System.Windows.Forms.Label
    Public WithEvents _labTensioneArco_4 As System.Windows.Forms.Label
    Public WithEvents _Label17_4 As System.Windows.Forms.Label
    Public WithEvents _labKerf_4 As System.Windows.Forms.Label
    Public WithEvents _labVelocita_4 As System.Windows.Forms.Label
    Public WithEvents _frmDatiGenerali_4 As System.Windows.Forms.GroupBox
    Public WithEvents _txtGasPreflow_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtGasCutflow_4 As System.Windows.Forms.TextBox
    Public WithEvents _labPlasmaPreflow_4 As System.Windows.Forms.Label
    Public WithEvents _labGasPreflow_4 As System.Windows.Forms.Label
    Public WithEvents _labPlasmaCutflow_4 As System.Windows.Forms.Label
    Public WithEvents _labGasCutflow_4 As System.Windows.Forms.Label
    Public WithEvents _frmGasPlasma_4 As System.Windows.Forms.GroupBox
    Public WithEvents _tabStripCylevan_TabPage3 As System.Windows.Forms.TabPage
    Public WithEvents tabStripCylevan As System.Windows.Forms.TabControl
    Public WithEvents labModello As System.Windows.Forms.Label
    Public WithEvents labTitolo As System.Windows.Forms.Label
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label11 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label13 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label15 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label17 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label19 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label20 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label9 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents cbCorrente As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
#End Region
End Class
