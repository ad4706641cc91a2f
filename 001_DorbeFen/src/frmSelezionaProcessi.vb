' Shows a modal-style picker that lists the entries of the shared array ListaProcessi in a
' one-column grid and hands the chosen entry back through the shared variables sParamSelezionato
' and nIndexParamSelezionato. Load sizes the grid to one row per entry and fills the captions from
' the message file. Each activation brings the window to the top and refills the grid,
' highlighting the entry that matches sParamSelezionato. The navigation buttons send keystrokes to
' the grid, and the SelChange and click handlers then move the highlight. Option Compare Text
' makes every string comparison here case-insensitive.
Option Compare Text

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmSelezionaProcessi
Inherits System.Windows.Forms.Form

''' <summary>
''' First array index copied into the grid by ShowProcessiList; reset to 0 after each fill.
''' </summary>
Private nListIndexProcessi As Short


Private Sub ShowProcessiList()
Dim e As Short, i As Short
Dim lExtStyle As Integer
    Dim bTrasparenza As Boolean

    ' Controllo se la griglia mostra la barra di scorrimento verticale
    lExtStyle = GetWindowLong(Me.fGridProcesso.hWnd, -16)
    ' A shown scroll bar covers part of the column, so the column is made 260 units narrower (6895
    ' instead of 7155).
    If (lExtStyle And &H200000) Then
        bTrasparenza = True
    Else
        bTrasparenza = False
    End If

    With fGridProcesso

        .Clear()

        If bTrasparenza Then
            .set_ColWidth(0, 6895)
        Else
            .set_ColWidth(0, 7155)
        End If

        For i = 0 To UBound(ListaProcessi)
            .Row = i
            .CellAlignment = 1
        Next i

        .Col = 0
        .Row = 0

        ' Fills rows from the top and stops at the last grid row; Load gives the grid one row per
        ' entry, so all entries fit.
        For e = nListIndexProcessi To UBound(ListaProcessi)
            .Text = ListaProcessi(e)
            If .Row >= .Rows - 1 Then Exit For
            .Row = .Row + 1
        Next e

        ' Later activations fill again from the first entry.
        nListIndexProcessi = 0
        .Row = 0
        ' Scrolls to the first entry equal to the previous choice; without a match Row stays 0 and
        ' the first row is highlighted.
        For i = 0 To UBound(ListaProcessi)
            If ListaProcessi(i) = sParamSelezionato Then
                .TopRow = i
                .Row = i
                .Focus()
                System.Windows.Forms.Application.DoEvents()
                Exit For
            End If
        Next i

        ' Paints only the current row; the click handler clears the other rows on later moves.
        .CellBackColor = .BackColorSel

    End With
End Sub

''' <summary>
''' Cancel clears both results so the caller sees that nothing was chosen.
''' </summary>
Private Sub butAnnulla_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butAnnulla.Click
    sParamSelezionato = ""
    nIndexParamSelezionato = ""
    Me.Close()
End Sub

Private Sub butSeleziona_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butSeleziona.Click
    ' Returns the text of the current cell and the selected row index.
    sParamSelezionato = Me.fGridProcesso.Text
    nIndexParamSelezionato = Me.fGridProcesso.RowSel
    Me.Close()
End Sub

Private Sub butHome_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butHome.Click
    Me.fGridProcesso.Focus()
    ' Ctrl+Home sent to the focused grid jumps to the first row; the resulting SelChange moves the
    ' highlight.
    System.Windows.Forms.SendKeys.SendWait("^{HOME}")
    System.Windows.Forms.Application.DoEvents()
End Sub

Private Sub butEnd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butEnd.Click
    Me.fGridProcesso.Focus()
    System.Windows.Forms.SendKeys.SendWait("^{END}")
    System.Windows.Forms.Application.DoEvents()
End Sub

Private Sub butSU_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butSU.Click
    Me.fGridProcesso.Focus()
    System.Windows.Forms.SendKeys.SendWait("{PGUP}")
    System.Windows.Forms.Application.DoEvents()
End Sub

Private Sub butGIU_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butGIU.Click
    Me.fGridProcesso.Focus()
    System.Windows.Forms.SendKeys.SendWait("{PGDN}")
    System.Windows.Forms.Application.DoEvents()
End Sub

''' <summary>
''' Repaints every row so only the current one keeps the selection colour; clicks on empty cells are
''' ignored.
''' </summary>
Private Sub fGridProcesso_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles fGridProcesso.ClickEvent
    Dim nRowPrec As Short, i As Short
    ' evidenzia riga selezionata
    With fGridProcesso
        If .Text = "" Then Exit Sub
        nRowPrec = .Row
        For i = 0 To .Rows - 1
            .Row = i
            If nRowPrec = i Then
                .CellBackColor = .BackColorSel
            Else
                .CellBackColor = .BackColor
            End If
        Next i
        ' The loop moved the current row, so it is put back for the Seleziona button to read.
        .Row = nRowPrec
    End With
End Sub

Private Sub fGridProcesso_SelChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles fGridProcesso.SelChange
    ' Keyboard and SendKeys navigation raise SelChange, so the highlight follows them as it does
    ' clicks.
    fGridProcesso_ClickEvent(Me.fGridProcesso, New System.EventArgs())
End Sub

Private Sub frmSelezionaProcessi_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
    Dim KeyCode As Short = eventArgs.KeyCode
    Dim Shift As Short = eventArgs.KeyData \ &H10000
    ' Escape (key code 27) acts like the Annulla button.
    If KeyCode = 27 Then butAnnulla_Click(butAnnulla, New System.EventArgs())
End Sub

Private Sub frmSelezionaProcessi_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
    Dim nRows As Short, nCols As Short
    Dim nVisibleRows As Short
    Dim i As Short, j As Short

    ' carica nella form la lista dei processi in arrivo dal programma
    nListIndexProcessi = 0

    ' calcola i righe visibili nella griglia
    nRows = UBound(ListaProcessi) + 1
    If nRows >= 8 Then
        nVisibleRows = 8
    Else
        nVisibleRows = nRows
    End If

    nCols = 0
    With fGridProcesso
        .Rows = nRows
        .Col = nCols
        ' imposta la larghezza delle celle
        For j = 0 To nCols - 1
            .set_ColWidth(j, (VB6.PixelsToTwipsX(.Width) - 100) \ nCols)
        Next j
        ' imposta l'altezza delle celle
        For i = 0 To nRows - 1
            ' Divides the grid height, less an 80-twip margin, into eight rows; a height of 2480
            ' twips gives rows of 300 twips each.
            .set_RowHeight(i, (VB6.PixelsToTwipsY(.Height) - 80) \ 8)
        Next i
    End With

    ' carica i testi contenuti nei file msg dei params
    LeggiFileTestiProcessi()
End Sub

''' <summary>
''' Runs on every activation, so the window is made topmost and the list is refilled and reselected
''' each time.
''' </summary>
Private Sub frmSelezionaProcessi_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
    ' rende visibile la finestra di inserimento
    If Me.Handle.ToInt32 Then SetTopmostWindow(Me.Handle.ToInt32())

    ' visualizza l'elenco dei processi
    ShowProcessiList()
End Sub

Public Sub LeggiFileTestiProcessi()
    '------------------------------------------------------------------------------
    ' Funzione :			LeggiFileTestiProcessi
    '
    ' Descrizione:		Legge da file msg il testi utilizzati dal programma
    '------------------------------------------------------------------------------
    Dim i As Integer
    Dim wSezione As String
    Dim wChiave As String
    Dim sDefault As String
    Dim zTesto As String

    ' carica i testi
    wSezione = "InComune"
    sDefault = "cccc"
    wChiave = "labTitoloSelProcesso"
    zTesto = Space(256)
    ' Reads the key from section InComune of the message file into a 256-character buffer; a
    ' missing key yields the default "cccc".
    i = GetPrivateProfileStringW(wSezione, wChiave, sDefault, zTesto, 256, szMsgFilePathDorbeFen)
    ' The API ends the value with a null character that Trim leaves in place, so the last
    ' character is dropped: "Titolo" plus null plus padding becomes "Titolo".
    Me.Text = VB.Left(Trim(zTesto), Len(Trim(zTesto)) - 1)

    ' carica i testi
    sDefault = "aaaa"
    wChiave = "butAnnulla"
    zTesto = Space(256)
    i = GetPrivateProfileStringW(wSezione, wChiave, sDefault, zTesto, 256, szMsgFilePathDorbeFen)
    Me.butAnnulla.Text = VB.Left(Trim(zTesto), Len(Trim(zTesto)) - 1)

    sDefault = "ssss"
    wChiave = "butSeleziona"
    zTesto = Space(256)
    i = GetPrivateProfileStringW(wSezione, wChiave, sDefault, zTesto, 256, szMsgFilePathDorbeFen)
    Me.butSeleziona.Text = VB.Left(Trim(zTesto), Len(Trim(zTesto)) - 1)

    sDefault = "hhhh"
    wChiave = "butHome"
    zTesto = Space(256)
    i = GetPrivateProfileStringW(wSezione, wChiave, sDefault, zTesto, 256, szMsgFilePathDorbeFen)
    Me.butHome.Text = VB.Left(Trim(zTesto), Len(Trim(zTesto)) - 1)

    sDefault = "eeee"
    wChiave = "butEnd"
    zTesto = Space(256)
    i = GetPrivateProfileStringW(wSezione, wChiave, sDefault, zTesto, 256, szMsgFilePathDorbeFen)
    Me.butEnd.Text = VB.Left(Trim(zTesto), Len(Trim(zTesto)) - 1)

    sDefault = "uuuu"
    wChiave = "butSU"
    zTesto = Space(256)
    i = GetPrivateProfileStringW(wSezione, wChiave, sDefault, zTesto, 256, szMsgFilePathDorbeFen)
    Me.butSU.Text = VB.Left(Trim(zTesto), Len(Trim(zTesto)) - 1)

    sDefault = "gggg"
    wChiave = "butGIU"
    zTesto = Space(256)
    i = GetPrivateProfileStringW(wSezione, wChiave, sDefault, zTesto, 256, szMsgFilePathDorbeFen)
    Me.butGIU.Text = VB.Left(Trim(zTesto), Len(Trim(zTesto)) - 1)
End Sub


End Class
