Partial Class frmThermalDiag
    Inherits System.Windows.Forms.Form

    Public WithEvents txtSetPointTensione As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtShieldGAS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtStatoSistema As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
