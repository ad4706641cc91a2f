Partial Class frmCylevanDiag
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
    Public WithEvents butConsumabili As System.Windows.Forms.Button
    Public WithEvents butClear As System.Windows.Forms.Button
    Public WithEvents butFaultInfo As System.Windows.Forms.Button
    Public WithEvents _labLunghezzaCavoGAS_1 As System.Windows.Forms.Label
    Public WithEvents _labLunghezzaCavoGAS_2 As System.Windows.Forms.Label
    Public WithEvents _labLunghezzaCavoGAS_3 As System.Windows.Forms.Label
    Public WithEvents _labLunghezzaCavoGAS_4 As System.Windows.Forms.Label
    Public WithEvents _labCoolantTemperature_1 As System.Windows.Forms.Label
    Public WithEvents _labCoolantTemperature_2 As System.Windows.Forms.Label
    Public WithEvents _labCoolantTemperature_3 As System.Windows.Forms.Label
    Public WithEvents _labCoolantTemperature_4 As System.Windows.Forms.Label
    Public WithEvents _labCoolantFlow_1 As System.Windows.Forms.Label
    Public WithEvents _labCoolantFlow_2 As System.Windows.Forms.Label
    Public WithEvents _labCoolantFlow_3 As System.Windows.Forms.Label
    Public WithEvents _labCoolantFlow_4 As System.Windows.Forms.Label
    Public WithEvents _labModelloGeneratore_1 As System.Windows.Forms.Label
    Public WithEvents _labModelloGeneratore_2 As System.Windows.Forms.Label
    Public WithEvents _labModelloGeneratore_3 As System.Windows.Forms.Label
    Public WithEvents _labModelloGeneratore_4 As System.Windows.Forms.Label
    Public WithEvents _txtModelloGeneratore_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtModelloGeneratore_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtModelloGeneratore_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtModelloGeneratore_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtLunghezzaCavoGAS_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtLunghezzaCavoGAS_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtLunghezzaCavoGAS_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtLunghezzaCavoGAS_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtCoolantFlow_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtCoolantFlow_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtCoolantFlow_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtCoolantFlow_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtCoolantTemperature_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtCoolantTemperature_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtCoolantTemperature_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtCoolantTemperature_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtVersioneFirmware_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtModelloTorcia_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtModelloConsole_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtModelloConsole_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtModelloConsole_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtModelloConsole_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtMatricola_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtMatricola_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtMatricola_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtMatricola_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtPressioneAriaInput_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtPressioneAriaInput_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtPressioneAriaInput_4 As System.Windows.Forms.TextBox
    Public WithEvents _labVersioneFirmware_1 As System.Windows.Forms.Label
    Public WithEvents _labModelloTorcia_1 As System.Windows.Forms.Label
    Public WithEvents _labModelloConsole_1 As System.Windows.Forms.Label
    Public WithEvents _labModelloConsole_2 As System.Windows.Forms.Label
    Public WithEvents _labModelloConsole_3 As System.Windows.Forms.Label
    Public WithEvents _labModelloConsole_4 As System.Windows.Forms.Label
    Public WithEvents _labMatricola_1 As System.Windows.Forms.Label
    Public WithEvents _labMatricola_2 As System.Windows.Forms.Label
    Public WithEvents _labMatricola_3 As System.Windows.Forms.Label
    Public WithEvents _labMatricola_4 As System.Windows.Forms.Label
    Public WithEvents _labPressioneAriaInput_3 As System.Windows.Forms.Label
    Public WithEvents _labPressioneAriaInput_4 As System.Windows.Forms.Label
    Public WithEvents _frmVersione_1 As System.Windows.Forms.GroupBox
    Public WithEvents _txtSetPointCorrente_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtErroreSistema_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtSetPointTensione_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtProcessID_1 As System.Windows.Forms.TextBox
    Public WithEvents _labCS_1 As System.Windows.Forms.Label
    Public WithEvents _labER_1 As System.Windows.Forms.Label
    Public WithEvents _Label9_1 As System.Windows.Forms.Label
    Public WithEvents _labTS_1 As System.Windows.Forms.Label
    Public WithEvents _Label5_1 As System.Windows.Forms.Label
    Public WithEvents _labPID_1 As System.Windows.Forms.Label
#End Region
End Class
