Partial Class frmHyperDiag
    Inherits System.Windows.Forms.Form

    Public WithEvents labCG2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labCS As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labER As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labMV1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labMV2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labPC As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labPP As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labSC As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labSP As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents labST As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtCG1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtCG2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtCS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtER As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtMV1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtMV2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPC As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPP As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtSC As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtSP As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtST As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
