Partial Class frmKjellberg
    Inherits System.Windows.Forms.Form

    Public WithEvents txtAltezzaInnesco As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtCorrenteSpigolo As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtAltezzaSfondamento As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtCorrenteArco As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtKerf As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtRitardoInserzione As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtRitardoControlloAltezza As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtRitardoSfondamento As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtTensioneArco As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtVelocita As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents labPlasmaPG1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labPlasmaPG2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labPlasmaPG3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtGasPG1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtGasPG2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtGasPG3 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPressionePG1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPressionePG2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPressionePG3 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents labPlasmaWG1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labPlasmaWG2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtGasWG1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtGasWG2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPressioneWG1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPressioneWG2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents labIgnitionGasZG As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtIgnitionGasZG As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents labAltezzaTaglio As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtAltezzaTaglio As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents labRitardoInserzioneHCS As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtRitardoInserzioneHCS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents labRitardoMovimentoHCS As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtRitardoMovimentoHCS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
