Partial Class frmCylevan
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents cbMateriale As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents cbSpessore As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents labKerf As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtKerf As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents labInchMm As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labCorrenteNominale As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labCorrenteArco As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtCorrenteArco As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents labCorrenteSpigolo As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtCorrenteSpigolo As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents labTensioneArco As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labVelocita As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labAltezzaTaglio As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtAltezzaTaglio As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents labAltezzaTrasferimento As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtAltezzaTrasferimento As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents labAltezzaSfondamento As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtAltezzaSfondamento As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents labTempoSfondamento As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labRitardoMovimento As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labRitardoInserzione As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labGasUsati As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents cbGasUsati As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents frmDatiGenerali As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents labMateriale As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labSpessore As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labGasPreflow As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtGasPreflow As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents labPlasmaPreflow As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtPressionePreflow As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents labGasCutflow As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtGasCutflow As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents labPlasmaCutflow As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents frmProcesso As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents labSecondaryPreflow As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtGasSecondaryPreflow As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents labGasSecondaryPreflow As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtPressioneSecondaryPreflow As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents labGasSecondaryCutflow As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtGasSecondaryCutflow As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents labSecondaryCutflow As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtPressioneSecondaryCutflow As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents frmGasPlasma As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
#End Region
End Class
