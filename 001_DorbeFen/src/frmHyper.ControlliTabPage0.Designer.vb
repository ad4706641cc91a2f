Partial Class frmHyper
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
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
    Public WithEvents _txtProtezionePreflusso_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtProtezioneTaglio_1 As System.Windows.Forms.TextBox
    Public WithEvents _labProtezionePreflusso_1 As System.Windows.Forms.Label
    Public WithEvents _Label16_1 As System.Windows.Forms.Label
    Public WithEvents _labProtezioneTaglio_1 As System.Windows.Forms.Label
    Public WithEvents _Label10_1 As System.Windows.Forms.Label
    Public WithEvents _frmGasProtezione_1 As System.Windows.Forms.GroupBox
    Public WithEvents _txtGas2_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtGas1_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlasmaTaglio_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtPlasmaPreflusso_1 As System.Windows.Forms.TextBox
    Public WithEvents _Label14_1 As System.Windows.Forms.Label
    Public WithEvents _labGas2_1 As System.Windows.Forms.Label
    Public WithEvents _Label6_1 As System.Windows.Forms.Label
    Public WithEvents _labGas1_1 As System.Windows.Forms.Label
    Public WithEvents _labMiscelaDiGas_1 As System.Windows.Forms.Label
    Public WithEvents _Label8_1 As System.Windows.Forms.Label
    Public WithEvents _labPlasmaTaglio_1 As System.Windows.Forms.Label
    Public WithEvents _Label4_1 As System.Windows.Forms.Label
    Public WithEvents _labPlasmaPreflusso_1 As System.Windows.Forms.Label
    Public WithEvents _frmGasPlasma_1 As System.Windows.Forms.GroupBox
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
    Public WithEvents _txtCorrenteSpigolo_1 As System.Windows.Forms.TextBox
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
    Public WithEvents _Label21_1 As System.Windows.Forms.Label
    Public WithEvents _labCorrenteSpigolo_1 As System.Windows.Forms.Label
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
    Public WithEvents _frmDatiGenerali_1 As System.Windows.Forms.GroupBox
    Public WithEvents _tabStripHyper_TabPage0 As System.Windows.Forms.TabPage
End Class
