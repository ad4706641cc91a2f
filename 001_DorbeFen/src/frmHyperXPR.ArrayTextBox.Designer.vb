Partial Class frmHyperXPR
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents labTensioneArco As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labTipiDiGas As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labTipoTorcia As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtAltezzaSfondamento As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtAltezzaTaglio As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtAltezzaTrasferimento As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtCorrenteArco As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtCorrenteSpigolo As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtGas1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtGas2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtKerf As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtRitardoInserzione As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtRitardoMovimento As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtTempoSfondamento As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtTensioneArco As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtVelocita As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents labVelocita As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents cbCutType As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents labCutType As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labGasTaglio As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labGasProtezione As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labMixedGAS1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labMixedGAS2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labMixedGAS3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtGasTaglio As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtGasProtezione As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtGasTaglioValue As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtGasProtezioneValue As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtMixedGAS1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtMixedGAS2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtMixedGAS3 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
#End Region
End Class
