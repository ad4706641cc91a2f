Partial Class frmCylevan
	Inherits System.Windows.Forms.Form
#Region "Codice generato da Progettazione Windows Form "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()

		'Chiamata richiesta da Progettazione Windows Form.
		InitializeComponent()
	End Sub
	'La routine Dispose esegue la pulitura dell'elenco dei componenti.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Public WithEvents butMarkSpot As System.Windows.Forms.Button
	Public WithEvents butMonitor As System.Windows.Forms.Button
	Public WithEvents butWaterJet As System.Windows.Forms.Button
	Public WithEvents butOssiTaglio As System.Windows.Forms.Button
	Public WithEvents butInviaDati As System.Windows.Forms.Button
	Public WithEvents butPartiDiUsura As System.Windows.Forms.Button
	Public WithEvents butSalva As System.Windows.Forms.Button
	Public WithEvents butFaultInfo As System.Windows.Forms.Button
	Public WithEvents butPlasma As System.Windows.Forms.Button
	Public WithEvents butFactory As System.Windows.Forms.Button
	Public WithEvents Picture1 As System.Windows.Forms.PictureBox
	Public WithEvents stbPlasmaCylevan_Panel1 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents stbPlasmaCylevan_Panel7 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents stbPlasmaCylevan_Panel9 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents stbPlasmaCylevan_Panel10 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents stbPlasmaCylevan As System.Windows.Forms.StatusStrip
	Public WithEvents _cbSpessore_1 As System.Windows.Forms.ComboBox
	Public WithEvents _cbGasUsati_1 As System.Windows.Forms.ComboBox
	Public WithEvents _cbMateriale_1 As System.Windows.Forms.ComboBox
	Public WithEvents _cbCorrente_1 As System.Windows.Forms.ComboBox
	Public WithEvents _labMateriale_1 As System.Windows.Forms.Label
	Public WithEvents _labGasUsati_1 As System.Windows.Forms.Label
	Public WithEvents _labSpessore_1 As System.Windows.Forms.Label
	Public WithEvents _labCorrenteNominale_1 As System.Windows.Forms.Label
	Public WithEvents _labInchMm_1 As System.Windows.Forms.Label
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents _frmProcesso_1 As System.Windows.Forms.GroupBox
	Public WithEvents _txtVelocita_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtKerf_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtTempoSfondamento_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtRitardoInserzioneHCS_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtRitardoMovimentoHCS_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtAltezzaTaglio_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtAltezzaTrasferimento_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtAltezzaSfondamento_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtTensioneArco_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtCorrenteArco_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtCorrenteArco_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtCorrenteArco_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtCorrenteArco_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtCorrenteSpigolo_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtCorrenteSpigolo_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtCorrenteSpigolo_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtCorrenteSpigolo_4 As System.Windows.Forms.TextBox
	Public WithEvents _labVelocita_1 As System.Windows.Forms.Label
	Public WithEvents _labKerf_1 As System.Windows.Forms.Label
	Public WithEvents _Label19_1 As System.Windows.Forms.Label
	Public WithEvents _Label19_2 As System.Windows.Forms.Label
	Public WithEvents _Label19_3 As System.Windows.Forms.Label
	Public WithEvents _Label19_4 As System.Windows.Forms.Label
	Public WithEvents _Label20_1 As System.Windows.Forms.Label
	Public WithEvents _Label20_2 As System.Windows.Forms.Label
	Public WithEvents _Label20_3 As System.Windows.Forms.Label
	Public WithEvents _Label20_4 As System.Windows.Forms.Label
	Public WithEvents _labCorrenteArco_1 As System.Windows.Forms.Label
	Public WithEvents _labCorrenteArco_2 As System.Windows.Forms.Label
	Public WithEvents _labCorrenteArco_3 As System.Windows.Forms.Label
	Public WithEvents _labCorrenteArco_4 As System.Windows.Forms.Label
	Public WithEvents _labCorrenteSpigolo_1 As System.Windows.Forms.Label
	Public WithEvents _labCorrenteSpigolo_2 As System.Windows.Forms.Label
	Public WithEvents _labCorrenteSpigolo_3 As System.Windows.Forms.Label
	Public WithEvents _labCorrenteSpigolo_4 As System.Windows.Forms.Label
	Public WithEvents _Label17_1 As System.Windows.Forms.Label
	Public WithEvents _labTensioneArco_1 As System.Windows.Forms.Label
	Public WithEvents _Label15_1 As System.Windows.Forms.Label
	Public WithEvents _labAltezzaSfondamento_1 As System.Windows.Forms.Label
	Public WithEvents _Label13_1 As System.Windows.Forms.Label
#End Region 
End Class
