Partial Friend Class frmThermalDiag
    Inherits System.Windows.Forms.Form
#Region "Codice generato da Progettazione Windows Form "

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()
    End Sub
    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents butConsumabili As System.Windows.Forms.Button
    Public WithEvents butClear As System.Windows.Forms.Button
    Public WithEvents butFaultInfo As System.Windows.Forms.Button
    Public WithEvents _txtFwCCM_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtFwDMC_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtFwDPC_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtHw_1 As System.Windows.Forms.TextBox
    Public WithEvents _labFirmwareCCM_1 As System.Windows.Forms.Label
    Public WithEvents _labFirmwareDMC_1 As System.Windows.Forms.Label
    Public WithEvents _labFirmwareDPC_1 As System.Windows.Forms.Label
    Public WithEvents _labHardware_1 As System.Windows.Forms.Label
    Public WithEvents _frmVersione_1 As System.Windows.Forms.GroupBox
    Public WithEvents _txtSetPointCorrente_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtStatoSistema_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtErroreSistema_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtSetPointTensione_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtProcessID_1 As System.Windows.Forms.TextBox
    Public WithEvents _labCS_1 As System.Windows.Forms.Label
    Public WithEvents _labST_1 As System.Windows.Forms.Label
    Public WithEvents _labER_1 As System.Windows.Forms.Label
    Public WithEvents _Label9_1 As System.Windows.Forms.Label
    Public WithEvents _labTS_1 As System.Windows.Forms.Label
    Public WithEvents _Label5_1 As System.Windows.Forms.Label
    Public WithEvents _labPID_1 As System.Windows.Forms.Label
    Public WithEvents _frmStatus_1 As System.Windows.Forms.GroupBox
    Public WithEvents _txtPressProtezione_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtPressTaglio_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtPressPreflusso_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtPilotGAS_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtCutGAS_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtShieldGAS_1 As System.Windows.Forms.TextBox
    Public WithEvents _Label4_1 As System.Windows.Forms.Label
    Public WithEvents _labSP_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _labPC_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _labPP_1 As System.Windows.Forms.Label
    Public WithEvents _frmPressioniInput_1 As System.Windows.Forms.GroupBox
    Public WithEvents _txtNumInneschi_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtOreLavoro_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtNumErroriInnesco_1 As System.Windows.Forms.TextBox
    Public WithEvents _labInneschi_1 As System.Windows.Forms.Label
    Public WithEvents _labOreLavoro_1 As System.Windows.Forms.Label
    Public WithEvents _labErroriInnesco_1 As System.Windows.Forms.Label
    Public WithEvents _frmStatistiche_1 As System.Windows.Forms.GroupBox
    Public WithEvents _tabStripTestThermal_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents _txtHw_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtFwDPC_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtFwDMC_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtFwCCM_2 As System.Windows.Forms.TextBox
    Public WithEvents _labHardware_2 As System.Windows.Forms.Label
    Public WithEvents _labFirmwareDPC_2 As System.Windows.Forms.Label
    Public WithEvents _labFirmwareDMC_2 As System.Windows.Forms.Label
    Public WithEvents _labFirmwareCCM_2 As System.Windows.Forms.Label
    Public WithEvents _frmVersione_2 As System.Windows.Forms.GroupBox
    Public WithEvents _txtProcessID_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtSetPointTensione_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtErroreSistema_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtStatoSistema_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtSetPointCorrente_2 As System.Windows.Forms.TextBox
    Public WithEvents _labPID_2 As System.Windows.Forms.Label
    Public WithEvents _Label5_2 As System.Windows.Forms.Label
    Public WithEvents _labTS_2 As System.Windows.Forms.Label
    Public WithEvents _Label9_2 As System.Windows.Forms.Label
    Public WithEvents _labER_2 As System.Windows.Forms.Label
    Public WithEvents _labST_2 As System.Windows.Forms.Label
    Public WithEvents _labCS_2 As System.Windows.Forms.Label
    Public WithEvents _frmStatus_2 As System.Windows.Forms.GroupBox
    Public WithEvents _txtShieldGAS_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtCutGAS_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtPilotGAS_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtPressPreflusso_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtPressTaglio_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtPressProtezione_2 As System.Windows.Forms.TextBox
#End Region
End Class
