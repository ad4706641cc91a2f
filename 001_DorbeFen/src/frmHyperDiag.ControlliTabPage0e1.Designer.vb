Partial Class frmHyperDiag
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
    Public WithEvents _Label9_1 As System.Windows.Forms.Label
    Public WithEvents _Label8_1 As System.Windows.Forms.Label
    Public WithEvents _Label7_1 As System.Windows.Forms.Label
    Public WithEvents _Label6_1 As System.Windows.Forms.Label
    Public WithEvents _Label5_1 As System.Windows.Forms.Label
    Public WithEvents _Label4_1 As System.Windows.Forms.Label
    Public WithEvents _Label3_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _labMV2_1 As System.Windows.Forms.Label
    Public WithEvents _labMV1_1 As System.Windows.Forms.Label
    Public WithEvents _labCG2_1 As System.Windows.Forms.Label
    Public WithEvents _labCG1_1 As System.Windows.Forms.Label
    Public WithEvents _labER_1 As System.Windows.Forms.Label
    Public WithEvents _labST_1 As System.Windows.Forms.Label
    Public WithEvents _labCS_1 As System.Windows.Forms.Label
    Public WithEvents _labSP_1 As System.Windows.Forms.Label
    Public WithEvents _labSC_1 As System.Windows.Forms.Label
    Public WithEvents _labPP_1 As System.Windows.Forms.Label
    Public WithEvents _labPC_1 As System.Windows.Forms.Label
    Public WithEvents _txtMV2_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtMV1_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtCG2_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtCG1_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtER_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtST_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtCS_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtSP_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtSC_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtPP_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtPC_1 As System.Windows.Forms.TextBox
    Public WithEvents _tabStripTestHyper_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents _txtPC_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtPP_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtSC_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtSP_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtCS_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtST_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtER_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtCG1_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtCG2_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtMV1_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtMV2_2 As System.Windows.Forms.TextBox
    Public WithEvents _labPC_2 As System.Windows.Forms.Label
    Public WithEvents _labPP_2 As System.Windows.Forms.Label
    Public WithEvents _labSC_2 As System.Windows.Forms.Label
    Public WithEvents _labSP_2 As System.Windows.Forms.Label
    Public WithEvents _labCS_2 As System.Windows.Forms.Label
    Public WithEvents _labST_2 As System.Windows.Forms.Label
    Public WithEvents _labER_2 As System.Windows.Forms.Label
    Public WithEvents _labCG1_2 As System.Windows.Forms.Label
    Public WithEvents _labCG2_2 As System.Windows.Forms.Label
    Public WithEvents _labMV1_2 As System.Windows.Forms.Label
    Public WithEvents _labMV2_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _Label2_2 As System.Windows.Forms.Label
    Public WithEvents _Label3_2 As System.Windows.Forms.Label
    Public WithEvents _Label4_2 As System.Windows.Forms.Label
    Public WithEvents _Label5_2 As System.Windows.Forms.Label
    Public WithEvents _Label6_2 As System.Windows.Forms.Label
    Public WithEvents _Label7_2 As System.Windows.Forms.Label
    Public WithEvents _Label8_2 As System.Windows.Forms.Label
    Public WithEvents _Label9_2 As System.Windows.Forms.Label
    Public WithEvents _tabStripTestHyper_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents _Label9_3 As System.Windows.Forms.Label
    Public WithEvents _Label8_3 As System.Windows.Forms.Label
    Public WithEvents _Label7_3 As System.Windows.Forms.Label
    Public WithEvents _Label6_3 As System.Windows.Forms.Label
    Public WithEvents _Label5_3 As System.Windows.Forms.Label
    Public WithEvents _Label4_3 As System.Windows.Forms.Label
    Public WithEvents _Label3_3 As System.Windows.Forms.Label
    Public WithEvents _Label2_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents _labMV2_3 As System.Windows.Forms.Label
    Public WithEvents _labMV1_3 As System.Windows.Forms.Label
    Public WithEvents _labCG2_3 As System.Windows.Forms.Label
    Public WithEvents _labCG1_3 As System.Windows.Forms.Label
    Public WithEvents _labER_3 As System.Windows.Forms.Label
    Public WithEvents _labST_3 As System.Windows.Forms.Label
#End Region 
End Class
