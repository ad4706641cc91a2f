Partial Friend Class frmKjellbergMonitor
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
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents butPartiDiUsura As System.Windows.Forms.Button
	Public WithEvents butInfoErrori As System.Windows.Forms.Button
	Public WithEvents butChiudi As System.Windows.Forms.Button
	Public WithEvents Picture1 As System.Windows.Forms.PictureBox
	Public WithEvents statusBar_Panel1 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents statusBar_Panel2 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents statusBar_Panel3 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents statusBar_Panel4 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents statusBar As System.Windows.Forms.StatusStrip
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents labTitolo As System.Windows.Forms.Label
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label9 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents frmPressioniInput As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents frmStatistiche As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents frmStatus As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents frmVersione As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents labCS As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labER As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labErroriInnesco As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labFirmwareCCM As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labFirmwareDMC As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labFirmwareDPC As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labHardware As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labInneschi As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labOreLavoro As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labPC As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labPID As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labPP As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labSP As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labST As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labTS As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents txtCutGAS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtErroreSistema As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtFwCCM As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtFwDMC As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtFwDPC As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtHw As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtNumErroriInnesco As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtNumInneschi As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtOreLavoro As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtPilotGAS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtPressPreflusso As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtPressProtezione As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtPressTaglio As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtProcessID As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtSetPointCorrente As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtSetPointTensione As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtShieldGAS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtStatoSistema As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
#End Region
End Class
