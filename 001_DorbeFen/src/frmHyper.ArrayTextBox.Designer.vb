Partial Class frmHyper
    Inherits System.Windows.Forms.Form

    Public WithEvents txtAltezzaSfondamento As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtAltezzaTaglio As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtAltezzaTrasferimento As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtCorrenteArco As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtCorrenteSpigolo As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtGas1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtGas2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtKerf As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPlasmaPreflusso As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPlasmaTaglio As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtProtezionePreflusso As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtProtezioneTaglio As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtRitardoInserzione As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtRitardoMovimento As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtTempoSfondamento As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtTensioneArco As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtVelocita As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
