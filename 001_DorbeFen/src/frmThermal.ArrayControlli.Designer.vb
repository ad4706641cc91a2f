Partial Class frmThermal
    Inherits System.Windows.Forms.Form

    Public WithEvents labGasSchermo As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labGasTaglio As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labGasUsati As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labInchMm As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labKerf As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labMateriale As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labPlasmaPreflusso As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labPlasmaProtezione As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labPlasmaTaglio As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labRitardoInserzione As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labRitardoMovimento As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labSpessore As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labTempoSfondamento As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labTensioneArco As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labTipoTaglio As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labVelocita As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtAltezzaSfondamento As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtAltezzaTaglio As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtAltezzaTrasferimento As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtCorrenteArco As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtGasPreflusso As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtGasSchermo As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtGasTaglio As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtKerf As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPressionePreflusso As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPressioneProtezione As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPressioneTaglio As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtRitardoInserzione As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtRitardoMovimento As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtTempoSfondamento As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtTensioneArco As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtVelocita As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
