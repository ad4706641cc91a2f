Partial Class frmKjellberg
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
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
    Public WithEvents MSComm As AxMSCommLib.AxMSComm
    Public WithEvents butMonitor As System.Windows.Forms.Button
    Public WithEvents butWaterJet As System.Windows.Forms.Button
    Public WithEvents butOssiTaglio As System.Windows.Forms.Button
    Public WithEvents butInviaDati As System.Windows.Forms.Button
    Public WithEvents butPartiDiUsura As System.Windows.Forms.Button
    Public WithEvents butSalva As System.Windows.Forms.Button
    Public WithEvents butFaultInfo As System.Windows.Forms.Button
    Public WithEvents butPlasma As System.Windows.Forms.Button
    Public WithEvents butFactory As System.Windows.Forms.Button
    Public WithEvents stbPlasmaKjellberg_Panel1 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents stbPlasmaKjellberg_Panel2 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents stbPlasmaKjellberg_Panel3 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents stbPlasmaKjellberg_Panel4 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents stbPlasmaKjellberg As System.Windows.Forms.StatusStrip
    Public WithEvents _cbSpessore_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cbMateriale_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cbCorrente_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cbTipoTaglio_1 As System.Windows.Forms.ComboBox
    Public WithEvents _labMateriale_1 As System.Windows.Forms.Label
    Public WithEvents _labSpessore_1 As System.Windows.Forms.Label
    Public WithEvents _labCorrenteNominale_1 As System.Windows.Forms.Label
    Public WithEvents _labTipoTaglio_1 As System.Windows.Forms.Label
    Public WithEvents _labMm_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _frmProcesso_1 As System.Windows.Forms.GroupBox
    Public WithEvents _txtVelocita_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtKerf_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtRitardoSfondamento_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtCorrenteSpigolo_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtAltezzaSfondamento_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtAltezzaInnesco_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtTensioneArco_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtCorrenteArco_1 As System.Windows.Forms.TextBox
    Public WithEvents _labVelocita_1 As System.Windows.Forms.Label
    Public WithEvents _labKerf_1 As System.Windows.Forms.Label
    Public WithEvents _Label19_0 As System.Windows.Forms.Label
    Public WithEvents _labCorrenteArco_1 As System.Windows.Forms.Label
    Public WithEvents _Label17_1 As System.Windows.Forms.Label
    Public WithEvents _labTensioneArco_1 As System.Windows.Forms.Label
    Public WithEvents _Label15_1 As System.Windows.Forms.Label
    Public WithEvents _labAltezzaInnesco_1 As System.Windows.Forms.Label
    Public WithEvents _Label13_1 As System.Windows.Forms.Label
    Public WithEvents _labAltezzaSfondamento_1 As System.Windows.Forms.Label
    Public WithEvents _Label11_1 As System.Windows.Forms.Label
    Public WithEvents _labCorrenteSpigolo_1 As System.Windows.Forms.Label
    Public WithEvents _Label9_1 As System.Windows.Forms.Label
    Public WithEvents _Label7_1 As System.Windows.Forms.Label
    Public WithEvents _labRitardoSfondamento_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _frmDatiGenerali_1 As System.Windows.Forms.GroupBox
    Public WithEvents _labPlasmaPG1_1 As System.Windows.Forms.Label
    Public WithEvents _labPlasmaPG2_1 As System.Windows.Forms.Label
    Public WithEvents _labPlasmaPG3_1 As System.Windows.Forms.Label
    Public WithEvents _labPlasmaPG1_2 As System.Windows.Forms.Label
    Public WithEvents _labPlasmaPG2_2 As System.Windows.Forms.Label
    Public WithEvents _labPlasmaPG3_2 As System.Windows.Forms.Label
    Public WithEvents _labPlasmaPG1_3 As System.Windows.Forms.Label
    Public WithEvents _labPlasmaPG2_3 As System.Windows.Forms.Label
    Public WithEvents _labPlasmaPG3_3 As System.Windows.Forms.Label
    Public WithEvents _labPlasmaPG1_4 As System.Windows.Forms.Label
    Public WithEvents _labPlasmaPG2_4 As System.Windows.Forms.Label
    Public WithEvents _labPlasmaPG3_4 As System.Windows.Forms.Label
    Public WithEvents _txtGasPG1_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtGasPG2_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtGasPG3_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtGasPG1_2 As System.Windows.Forms.TextBox
End Class
