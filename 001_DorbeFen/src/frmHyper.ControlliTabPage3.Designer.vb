Partial Friend Class frmHyper
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	
	Public WithEvents _labGas1_4 As System.Windows.Forms.Label
	Public WithEvents _labMiscelaDiGas_4 As System.Windows.Forms.Label
	Public WithEvents _Label8_4 As System.Windows.Forms.Label
	Public WithEvents _labPlasmaTaglio_4 As System.Windows.Forms.Label
	Public WithEvents _Label4_4 As System.Windows.Forms.Label
	Public WithEvents _labPlasmaPreflusso_4 As System.Windows.Forms.Label
	Public WithEvents _frmGasPlasma_4 As System.Windows.Forms.GroupBox
	Public WithEvents _cbTipoTorcia_4 As System.Windows.Forms.ComboBox
	Public WithEvents _cbSpessore_4 As System.Windows.Forms.ComboBox
	Public WithEvents _cbTipoGas_4 As System.Windows.Forms.ComboBox
	Public WithEvents _cbCorrente_4 As System.Windows.Forms.ComboBox
	Public WithEvents _cbMateriale_4 As System.Windows.Forms.ComboBox
	Public WithEvents _Label18_4 As System.Windows.Forms.Label
	Public WithEvents _Label12_4 As System.Windows.Forms.Label
	Public WithEvents _labSpessore_4 As System.Windows.Forms.Label
	Public WithEvents _labTipiDiGas_4 As System.Windows.Forms.Label
	Public WithEvents _labCorrenteNominale_4 As System.Windows.Forms.Label
	Public WithEvents _labMateriale_4 As System.Windows.Forms.Label
	Public WithEvents _labTipoTorcia_4 As System.Windows.Forms.Label
	Public WithEvents _frmProcesso_4 As System.Windows.Forms.GroupBox
	Public WithEvents _txtCorrenteSpigolo_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtCorrenteArco_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtTensioneArco_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtAltezzaSfondamento_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtAltezzaTrasferimento_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtAltezzaTaglio_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtRitardoMovimento_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtRitardoInserzione_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtTempoSfondamento_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtKerf_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtVelocita_4 As System.Windows.Forms.TextBox
	Public WithEvents _Label21_4 As System.Windows.Forms.Label
	Public WithEvents _labCorrenteSpigolo_4 As System.Windows.Forms.Label
	Public WithEvents _Label19_4 As System.Windows.Forms.Label
	Public WithEvents _labCorrenteArco_4 As System.Windows.Forms.Label
	Public WithEvents _Label17_4 As System.Windows.Forms.Label
	Public WithEvents _labTensioneArco_4 As System.Windows.Forms.Label
	Public WithEvents _Label15_4 As System.Windows.Forms.Label
	Public WithEvents _labAltezzaSfondamento_4 As System.Windows.Forms.Label
	Public WithEvents _Label13_4 As System.Windows.Forms.Label
	Public WithEvents _labAltezzaTrasferimento_4 As System.Windows.Forms.Label
	Public WithEvents _Label11_4 As System.Windows.Forms.Label
	Public WithEvents _labAltezzaTaglio_4 As System.Windows.Forms.Label
	Public WithEvents _Label9_4 As System.Windows.Forms.Label
	Public WithEvents _labRitardoMovimento_4 As System.Windows.Forms.Label
	Public WithEvents _Label7_4 As System.Windows.Forms.Label
	Public WithEvents _labRitardoInserzione_4 As System.Windows.Forms.Label
	Public WithEvents _Label5_4 As System.Windows.Forms.Label
	Public WithEvents _labTempoSfondamento_4 As System.Windows.Forms.Label
	Public WithEvents _Label3_4 As System.Windows.Forms.Label
	Public WithEvents _labKerf_4 As System.Windows.Forms.Label
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _labVelocita_4 As System.Windows.Forms.Label
	Public WithEvents _frmDatiGenerali_4 As System.Windows.Forms.GroupBox
	Public WithEvents _tabStripHyper_TabPage3 As System.Windows.Forms.TabPage
	Public WithEvents tabStripHyper As System.Windows.Forms.TabControl
	Public WithEvents MSComm As AxMSCommLib.AxMSComm
	Public WithEvents butFactory As System.Windows.Forms.Button
	Public WithEvents butConsumabili As System.Windows.Forms.Button
	Public WithEvents butF3 As System.Windows.Forms.Button
	Public WithEvents butSalva As System.Windows.Forms.Button
	Public WithEvents butPlasma As System.Windows.Forms.Button
	Public WithEvents butInviaDati As System.Windows.Forms.Button
	Public WithEvents butOssiTaglio As System.Windows.Forms.Button
	Public WithEvents butWaterJet As System.Windows.Forms.Button
	Public WithEvents butTest As System.Windows.Forms.Button
	Public WithEvents stbPlasmaHyper_Panel1 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents stbPlasmaHyper_Panel2 As System.Windows.Forms.ToolStripStatusLabel
	
#End Region 
End Class
