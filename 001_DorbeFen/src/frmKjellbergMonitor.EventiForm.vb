' Handles the events of a Kjellberg monitor form. Its buttons open modal dialogs for wear parts,
' errors and per-tab condition info, and its close button hides the form and shows another one.
' Load saves the window position and loads texts and data. Each activation restores that position,
' keeps the window topmost, returns to the first tab, refreshes the page and may query equipment
' version info. A mouse-down lets the user drag the window by its client area.
Option Strict Off
Option Explicit On

Partial Friend Class frmKjellbergMonitor
    Inherits System.Windows.Forms.Form

#Region "Codice generato da Progettazione Windows Form "
    Public WithEvents txtKjellbergResWrite_GCP As System.Windows.Forms.Label
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents txtKjellbergResWrite_PSP As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents txtPendingsCounterWrite_GCP As System.Windows.Forms.Label
    Public WithEvents butAzzeraStatistiche As System.Windows.Forms.Button
    Public WithEvents butInfoCondition As System.Windows.Forms.Button
#End Region

    Private Sub butPartiUsura_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butPartiDiUsura.Click
        frmKjellbergConsumabili1.ShowDialog()

    End Sub

    Private Sub butInfoErrori_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butInfoErrori.Click
        frmKjellbergInfoErrori.ShowDialog()

    End Sub

    ''' <summary>
    ''' The selected tab is saved before the modal dialog opens and written back after it closes, so
    ''' the strip ends on the page it started on. Index 2 and any other index open no dialog.
    ''' </summary>
    Private Sub butInfoCondition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butInfoCondition.Click
        Dim ActualTab As Integer
        ActualTab = tabStripMonit_Kjellberg.SelectedIndex
        Select Case tabStripMonit_Kjellberg.SelectedIndex
            Case 0
                frmKjellbergInfoConditionPS.ShowDialog()
            Case 1
                frmKjellbergInfoConditionGAC.ShowDialog()

            Case 2

        End Select
        tabStripMonit_Kjellberg.SelectedIndex = ActualTab
    End Sub
    Private Sub AzzeraStatistiche()
        WriteOneDoubleR(KjellbergScambio_Prima_R, 5, 1014)
    End Sub
    ''' <summary>
    ''' Hiding instead of closing keeps this instance and its controls alive for the next display.
    ''' </summary>
    Private Sub butChiudi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butChiudi.Click
        Me.Hide()
        frmPlasmaKjellberg1.Visible = True
    End Sub

    Private Sub frmDiagKjellberg_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The position is stored here so that the Activated handler can put the window back in the
        ' same place every time it is activated.
        nPointKjellberDiag = Me.Location
        'Carichiamo tutti gli "altri" selettori per la pagina
        'attiva dal file delle risorse (xxxxxx.RES).
        LeggiFileTestiDiag_Kjellberg()

        'Carichiamo i valori di :Temperatura soglia intervento sulla
        'piastra; Differenziale di temperature; Indirizzo; Etichetta,
        'Degli ingressi analogici 8-9-10-11
        Dim i As Short
        i = IndexGeneratoreAttuale

        InitDataDiag()
    End Sub

    Private Sub frmDiagKjellberg_Activated(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        'Ogni modifica di praichetta caricata viene "riflessa" nel
        'form "principale" e qui di conseguenza codificata

        If Me.Handle.ToInt32() <> 0 Then
            SetTopmostWindow(Me.Handle.ToInt32())
            Me.Location = nPointKjellberDiag
        End If
        butPartiDiUsura.Enabled = True
        butInfoErrori.Enabled = True
        butChiudi.Enabled = True
        'Pagina iniziale...
        tabStripMonit_Kjellberg.SelectedIndex = 0

        '------------------------------
        'Visualizzazione pagina
        ShowDataTest_Kjellberg()
        'aggiornamento su generatore
        If (IN_STATO_GEN And 256) <> 0 And (IN_STATO_GEN And 1) <> 0 Then GetInfoEquipVersion_Kjellberg()
        '------------------------------
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub frmDiagKjellberg_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = eventArgs.X
        Dim Y As Single = eventArgs.Y
        ' Releasing capture and then sending WM_NCLBUTTONDOWN with HTCAPTION (2) makes Windows
        ' treat the press as a click on the title bar, so the form can be dragged.
        ReleaseCapture()
        SendMessage(Me.Handle.ToInt32(), &HA1, 2, 0)

    End Sub

End Class
