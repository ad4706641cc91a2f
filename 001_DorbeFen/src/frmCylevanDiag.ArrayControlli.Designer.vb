Partial Class frmCylevanDiag
    Inherits System.Windows.Forms.Form

    Public WithEvents labModelloConsole As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labMatricola As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labPressioneAriaInput As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labOreLavoro As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labPlasmaCutflow As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labPID As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labPlasmaPreflow As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labSecondaryPreflow As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labSecondaryCutflow As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labST As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labTS As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtGasCutflow As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtErroreSistema As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtVersioneFirmware As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtModelloTorcia As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtModelloConsole As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtMatricola As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPressioneAriaInput As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtLunghezzaCavoGAS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtCoolantFlow As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtCoolantTemperature As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtModelloGeneratore As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtGasPreflow As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPressionePreflow As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPressioneSecondaryPreflow As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPressioneSecondaryCutflow As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPressioneCutflow As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtProcessID As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtSetPointCorrente As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtSetPointTensione As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtGasSecondaryPreflow As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtGasSecondaryCutflow As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtStatoSistema As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
