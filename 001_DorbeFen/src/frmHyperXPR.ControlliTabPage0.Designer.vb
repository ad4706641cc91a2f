Partial Class frmHyperXPR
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
    Public WithEvents butLaser As System.Windows.Forms.Button
    Public WithEvents txtFunzioneH As System.Windows.Forms.TextBox
    Public WithEvents frmProcessiTaglio As System.Windows.Forms.GroupBox
    Public WithEvents _cbTipoTorcia_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cbSpessore_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cbTipoGas_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cbCorrente_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cbMateriale_1 As System.Windows.Forms.ComboBox
    Public WithEvents _labTipoTorcia_1 As System.Windows.Forms.Label
    Public WithEvents _labMateriale_1 As System.Windows.Forms.Label
    Public WithEvents _labCorrenteNominale_1 As System.Windows.Forms.Label
    Public WithEvents _labTipiDiGas_1 As System.Windows.Forms.Label
    Public WithEvents _labSpessore_1 As System.Windows.Forms.Label
    Public WithEvents _Label18_1 As System.Windows.Forms.Label
    Public WithEvents _Label12_1 As System.Windows.Forms.Label
    Public WithEvents _frmProcesso_1 As System.Windows.Forms.GroupBox
    Public WithEvents _txtCorrenteArco_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtTensioneArco_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtAltezzaSfondamento_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtAltezzaTrasferimento_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtAltezzaTaglio_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtRitardoMovimento_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtRitardoInserzione_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtTempoSfondamento_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtKerf_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtVelocita_1 As System.Windows.Forms.TextBox
    Public WithEvents _Label19_1 As System.Windows.Forms.Label
    Public WithEvents _labCorrenteArco_1 As System.Windows.Forms.Label
    Public WithEvents _Label17_1 As System.Windows.Forms.Label
    Public WithEvents _labTensioneArco_1 As System.Windows.Forms.Label
    Public WithEvents _Label15_1 As System.Windows.Forms.Label
    Public WithEvents _labAltezzaSfondamento_1 As System.Windows.Forms.Label
    Public WithEvents _Label13_1 As System.Windows.Forms.Label
    Public WithEvents _labAltezzaTrasferimento_1 As System.Windows.Forms.Label
    Public WithEvents _Label11_1 As System.Windows.Forms.Label
    Public WithEvents _labAltezzaTaglio_1 As System.Windows.Forms.Label
    Public WithEvents _Label9_1 As System.Windows.Forms.Label
    Public WithEvents _labRitardoMovimento_1 As System.Windows.Forms.Label
    Public WithEvents _Label7_1 As System.Windows.Forms.Label
    Public WithEvents _labRitardoInserzione_1 As System.Windows.Forms.Label
    Public WithEvents _Label5_1 As System.Windows.Forms.Label
    Public WithEvents _labTempoSfondamento_1 As System.Windows.Forms.Label
    Public WithEvents _Label3_1 As System.Windows.Forms.Label
    Public WithEvents _labKerf_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _labVelocita_1 As System.Windows.Forms.Label
    Public WithEvents _labVelocita_2 As System.Windows.Forms.Label
    Public WithEvents _frmDatiGenerali_1 As System.Windows.Forms.GroupBox
    Public WithEvents _tabStripHyper_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents _txtVelocita_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtKerf_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtTempoSfondamento_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtRitardoInserzione_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtRitardoMovimento_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtAltezzaTaglio_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtAltezzaTrasferimento_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtAltezzaSfondamento_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtTensioneArco_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtCorrenteArco_2 As System.Windows.Forms.TextBox
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _labKerf_2 As System.Windows.Forms.Label
    Public WithEvents _Label3_2 As System.Windows.Forms.Label
    Public WithEvents _labTempoSfondamento_2 As System.Windows.Forms.Label
    Public WithEvents _Label5_2 As System.Windows.Forms.Label
    Public WithEvents _labRitardoInserzione_2 As System.Windows.Forms.Label
    Public WithEvents _Label7_2 As System.Windows.Forms.Label
    Public WithEvents _labRitardoMovimento_2 As System.Windows.Forms.Label
    Public WithEvents _Label9_2 As System.Windows.Forms.Label
    Public WithEvents _labAltezzaTaglio_2 As System.Windows.Forms.Label
    Public WithEvents _Label11_2 As System.Windows.Forms.Label
    Public WithEvents _labAltezzaTrasferimento_2 As System.Windows.Forms.Label
    Public WithEvents _Label13_2 As System.Windows.Forms.Label
#End Region
End Class
