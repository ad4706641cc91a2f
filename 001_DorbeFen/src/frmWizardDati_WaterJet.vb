' Declares a Windows Forms dialog with close and save buttons, three labels, a "next" button and a
' group box with three radio buttons. Its constructor calls InitializeComponent. Its Dispose
' override releases the designer's component container before the base form cleans up.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class frmWizardDati_WaterJet
    Inherits System.Windows.Forms.Form
#Region "Codice generato da Progettazione Windows Form "
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub
    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Components are released only when Disposing is True, which is the explicit Dispose path;
        ' the finalizer path must not touch other managed objects.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both paths, so the form's own window resources are always freed.
        MyBase.Dispose(Disposing)
    End Sub
    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents butChiudi As System.Windows.Forms.Button
    Public WithEvents butSalvaDb As System.Windows.Forms.Button
    Public WithEvents labVelocitaSuRaggio As System.Windows.Forms.Label
    Public WithEvents labAccelerazioneAssi As System.Windows.Forms.Label
    Public WithEvents labVelocitaTaglio As System.Windows.Forms.Label
    Public WithEvents butSpessoreNEXT As System.Windows.Forms.Button
    Friend WithEvents frmPressioneFissa As System.Windows.Forms.GroupBox
    Friend WithEvents rbAltaPressione As System.Windows.Forms.RadioButton
    Friend WithEvents rbBassaPressione As System.Windows.Forms.RadioButton
    Friend WithEvents rbCodiceISO As System.Windows.Forms.RadioButton
#End Region

    ''' <summary>
    ''' Declared outside the designer region, so regenerating the designer code leaves it in place.
    ''' </summary>
    Private ActControl As Control

End Class
