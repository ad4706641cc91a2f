<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmWaterJet
    Inherits System.Windows.Forms.Form
#Region "Codice generato da Progettazione Windows Form "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()
    End Sub
    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents butLaser As System.Windows.Forms.Button
    Public WithEvents txtProcesso As System.Windows.Forms.TextBox
    Public WithEvents txtSpessore As System.Windows.Forms.TextBox
    Public WithEvents txtMateriale As System.Windows.Forms.TextBox
    Public WithEvents labFunzioneH As System.Windows.Forms.Label
    Public WithEvents labMateriale As System.Windows.Forms.Label
    Public WithEvents labSpessore As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents frmProcesso As System.Windows.Forms.GroupBox
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    Public WithEvents butInviaDati As System.Windows.Forms.Button
    Public WithEvents butOssiTaglio As System.Windows.Forms.Button
    Public WithEvents butWaterJet As System.Windows.Forms.Button
    Public WithEvents butPlasma As System.Windows.Forms.Button
    Public WithEvents butF5 As System.Windows.Forms.Button
#End Region
End Class
