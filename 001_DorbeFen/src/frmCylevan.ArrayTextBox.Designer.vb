Partial Class frmCylevan
    Inherits System.Windows.Forms.Form

    Public WithEvents txtPressioneCutflow As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtRitardoInserzioneHCS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtRitardoMovimentoHCS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtTempoSfondamento As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtTensioneArco As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtVelocita As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
