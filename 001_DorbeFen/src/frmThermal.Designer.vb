Partial Friend Class frmThermal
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
	Public WithEvents MSComm As AxMSCommLib.AxMSComm
	Public WithEvents progBarLoader As System.Windows.Forms.ProgressBar
    Public WithEvents butMonitor As System.Windows.Forms.Button
    Public WithEvents butWaterJet As System.Windows.Forms.Button
    Public WithEvents butOssiTaglio As System.Windows.Forms.Button
    Public WithEvents butInviaDati As System.Windows.Forms.Button
    Public WithEvents butF3 As System.Windows.Forms.Button
    Public WithEvents butSalva As System.Windows.Forms.Button
    Public WithEvents butFaultInfo As System.Windows.Forms.Button
    Public WithEvents butPlasma As System.Windows.Forms.Button
    Public WithEvents butFactory As System.Windows.Forms.Button
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
	Public WithEvents stbPlasmaThermal_Panel1 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents stbPlasmaThermal_Panel2 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents stbPlasmaThermal_Panel3 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents stbPlasmaThermal_Panel4 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents stbPlasmaThermal As System.Windows.Forms.StatusStrip
    Public WithEvents _cbSpessore_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cbGasUsati_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cbMateriale_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cbCorrente_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cbTipoTaglio_1 As System.Windows.Forms.ComboBox
    Public WithEvents _labMateriale_1 As System.Windows.Forms.Label
    Public WithEvents _labGasUsati_1 As System.Windows.Forms.Label
    Public WithEvents _labSpessore_1 As System.Windows.Forms.Label
    Public WithEvents _labCorrenteNominale_1 As System.Windows.Forms.Label
    Public WithEvents _labTipoTaglio_1 As System.Windows.Forms.Label
    Public WithEvents _labInchMm_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _frmProcesso_1 As System.Windows.Forms.GroupBox
    Public WithEvents _txtVelocita_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtKerf_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtTempoSfondamento_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtRitardoInserzione_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtRitardoMovimento_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtAltezzaTaglio_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtAltezzaTrasferimento_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtAltezzaSfondamento_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtTensioneArco_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtCorrenteArco_1 As System.Windows.Forms.TextBox
    Public WithEvents _labVelocita_1 As System.Windows.Forms.Label
    Public WithEvents _labKerf_1 As System.Windows.Forms.Label
    Public WithEvents _Label19_0 As System.Windows.Forms.Label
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
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _frmDatiGenerali_1 As System.Windows.Forms.GroupBox
    Public WithEvents _txtGasTaglio_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtGasSchermo_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtGasPreflusso_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtPressioneProtezione_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtPressioneTaglio_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtPressionePreflusso_1 As System.Windows.Forms.TextBox
#End Region
End Class
