' Shows the water jet thickness values for a material in a one-column grid and writes the chosen
' row index and text back to WaterGenerali.nIndexParamSelezionato and sParamSelezionato. Load
' sizes the grid to one row per value, with row heights that fit eight rows in view, and reads the
' form and button captions from the message INI file. Each Activated event refills the grid
' through ShowListaSpessori and then saves the current selection. Seleziona copies the highlighted
' cell to WaterGenerali, while Annulla or Escape puts the saved values back. The navigation
' buttons move the grid by sending it keystrokes, and clicks and selection changes repaint the
' highlight.
Option Compare Text
Option Strict Off
Option Explicit On

Imports AxMSHierarchicalFlexGridLib
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class frmSelSpessoreWater
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index into sSpessoreValue of the value written to grid row 0. Load and Activated reset it to
    ''' 0, and each fill advances it by 8.
    ''' </summary>
    Private nListIndexSpessore As Short
    ''' <summary>
    ''' Selection saved on every activation so that butAnnulla_Click can restore WaterGenerali to
    ''' it.
    ''' </summary>
    Private nSavIndexParamSelezionato As String = ""
    Private sSavParamSelezionato As String = ""

    ''' <summary>
    ''' Refills the grid starting at nListIndexSpessore, then selects the row whose value matches
    ''' the entry at tListaSpessoriPerMateriale_WaterJet.nIndexSpes.
    ''' </summary>
    Public Sub ShowListaSpessori()
        Dim i As Short
        Dim nIndex As Integer
        Dim bToolWindow As Boolean
        Dim bSelected As Boolean
        Dim nNuovoIndex As Short

        ' When the grid shows a vertical scrollbar, the column is drawn narrower (1170 instead of
        ' 1410 twips) so that it still fits beside the bar.
        nIndex = GetWindowLong(Me.fGridSpessore.hWnd, GWL_STYLE)
        If nIndex And WS_VSCROLL Then bToolWindow = True Else bToolWindow = False

        ' Clamps the start index so that the fill loop cannot read past the end of the array.
        If nListIndexSpessore > UBound(WaterGenerali.tListaSpessoriPerMateriale_WaterJet.sSpessoreValue) Then nListIndexSpessore = UBound(WaterGenerali.tListaSpessoriPerMateriale_WaterJet.sSpessoreValue)
        With fGridSpessore
            .Clear()
            If bToolWindow Then
                .set_ColWidth(0, 1170)
            Else
                .set_ColWidth(0, 1410)
            End If
            For i = 0 To UBound(WaterGenerali.tListaSpessoriPerMateriale_WaterJet.sSpessoreValue)
                .Row = i
                .CellAlignment = 1
            Next i
            .Col = 0
            .Row = 0
            i = nListIndexSpessore
            nNuovoIndex = nListIndexSpessore
            ' Writes one value per grid row and stops at the last grid row. Because Load sets Rows
            ' to the value count, a start of 0 fills every value.
            Do While i <= UBound(WaterGenerali.tListaSpessoriPerMateriale_WaterJet.sSpessoreValue)
                .Text = WaterGenerali.tListaSpessoriPerMateriale_WaterJet.sSpessoreValue(i)
                If .Row >= .Rows - 1 Then Exit Do
                .Row = .Row + 1
                i = i + 1
            Loop
            nListIndexSpessore = nNuovoIndex + 8
            bSelected = False

            .Row = 0
            ' Takes the first index whose text equals the current thickness. For example, if
            ' entries 2 and 5 both read "10" and nIndexSpes is 5, row 2 is selected. If nothing
            ' matches, the view falls back to row 0.
            For i = 0 To UBound(WaterGenerali.tListaSpessoriPerMateriale_WaterJet.sSpessoreValue)
                If WaterGenerali.tListaSpessoriPerMateriale_WaterJet.sSpessoreValue(i) = WaterGenerali.tListaSpessoriPerMateriale_WaterJet.sSpessoreValue(WaterGenerali.tListaSpessoriPerMateriale_WaterJet.nIndexSpes) Then
                    bSelected = True
                    Exit For
                End If
            Next i

            If bSelected Then
                .TopRow = i
                .Row = i
            Else
                .TopRow = 0
                .Row = 0
            End If

            fGridSpessore.Focus()
            ' Highlights only the current cell; the other rows keep whatever colour they already
            ' had until the click handler repaints them.
            .CellBackColor = .BackColorSel

            System.Windows.Forms.Application.DoEvents()
        End With

    End Sub

    Private Sub butAnnulla_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butAnnulla.Click
        ' Restores the values saved in Activated, which undoes any change made while the form was
        ' open.
        WaterGenerali.nIndexParamSelezionato = nSavIndexParamSelezionato
        WaterGenerali.sParamSelezionato = sSavParamSelezionato
        Me.Close()
    End Sub

    Private Sub butSeleziona_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butSeleziona.Click
        Dim sSelezione As String

        sSelezione = fGridSpessore.Text
        ' An empty cell leaves WaterGenerali unchanged but still closes the form.
        If sSelezione <> "" Then
            WaterGenerali.nIndexParamSelezionato = fGridSpessore.RowSel
            WaterGenerali.sParamSelezionato = fGridSpessore.Text
        End If
        Me.Close()
    End Sub

    Private Sub butHome_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butHome.Click
        fGridSpessore.Focus()
        ' Ctrl+Home moves the grid to its first cell through the grid's own keyboard handling.
        ' SendWait blocks until the key is processed, and DoEvents lets the grid repaint.
        System.Windows.Forms.SendKeys.SendWait("^{HOME}")
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub butEnd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butEnd.Click
        fGridSpessore.Focus()
        System.Windows.Forms.SendKeys.SendWait("^{END}")
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub butSU_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butSU.Click
        fGridSpessore.Focus()
        System.Windows.Forms.SendKeys.SendWait("{PGUP}")
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub butGIU_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butGIU.Click
        fGridSpessore.Focus()
        System.Windows.Forms.SendKeys.SendWait("{PGDN}")
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub fGridSpessore_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fGridSpessore.ClickEvent
        Dim nRowSel As Short
        Dim i As Short
        With fGridSpessore
            ' Clicking an empty cell leaves the highlight unchanged.
            If .Text = "" Then Exit Sub
            nRowSel = .Row
            ' Visiting each row moves the current cell, so nRowSel is saved first and restored
            ' afterwards; only that row keeps the selection colour.
            For i = 0 To .Rows - 1
                .Row = i
                If nRowSel = i Then
                    .CellBackColor = .BackColorSel
                Else
                    .CellBackColor = .BackColor
                End If
            Next i
            .Row = nRowSel
        End With
    End Sub

    Private Sub fGridSpessore_SelChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fGridSpessore.SelChange
        ' Routes keyboard and scroll selection changes through the same repaint, so the highlight
        ' follows the current row.
        Call fGridSpessore_ClickEvent(fGridSpessore, New System.EventArgs())

    End Sub

    Private Sub frmSelSpessoreWater_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyAscii As Short = CShort(eventArgs.KeyCode)
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        ' Key code 27 is Escape, which behaves exactly like Annulla.
        If KeyAscii = 27 Then
            Call butAnnulla_Click(butAnnulla, New System.EventArgs())
        End If
    End Sub

    Private Sub frmSelSpessoreWater_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Short
        Dim nMaxRow As Short
        Dim nMaxRows As Short
        Dim nMaxCol As Short

        nListIndexSpessore = 0
        ' One grid row per thickness value, because UBound is zero-based.
        nMaxRow = UBound(WaterGenerali.tListaSpessoriPerMateriale_WaterJet.sSpessoreValue) + 1
        If nMaxRow < 8 Then
            nMaxRows = nMaxRow
        Else
            nMaxRows = 8
        End If
        nMaxCol = 0

        With fGridSpessore
            .Rows = nMaxRow
            .Col = nMaxCol
            ' With nMaxCol at 0 this loop runs no times; the column width is set in
            ' ShowListaSpessori.
            For i = 0 To nMaxCol - 1
                .set_ColWidth(i, (VB6.PixelsToTwipsX(.Width) - 100) \ nMaxCol)
            Next i
            For i = 0 To nMaxRow - 1
                ' Sizes every row to an eighth of the grid height in twips, less a margin of 80.
                ' For example, a height of 2000 twips gives (2000 - 80) \ 8 = 240 twips per row,
                ' so eight rows are visible.
                .set_RowHeight(i, (VB6.PixelsToTwipsY(.Height) - 80) \ 8)
            Next i
        End With
        Call LeggiFileTestiSelSpessore()
    End Sub

    Private Sub frmSelSpessoreWater_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        ' Keeps the picker above other windows each time it is activated.
        If Me.Handle.ToInt32 <> 0 Then SetTopmostWindow(Me.Handle.ToInt32)
        nListIndexSpessore = 0
        Call ShowListaSpessori()
        ' Read after ShowListaSpessori so that the saved values are the row selected from
        ' nIndexSpes.
        nSavIndexParamSelezionato = fGridSpessore.RowSel
        sSavParamSelezionato = fGridSpessore.Text

    End Sub

    Sub LeggiFileTestiSelSpessore()
        Dim nRC As Integer
        Dim sSez As String
        Dim sKey As String
        Dim sDef As String
        Dim sRis As String

        sSez = "InComune"

        sDef = "cccc"
        sKey = "labTitoloSelSpessore"
        sRis = Space(256)
        ' The result buffer is pre-filled with 256 spaces because the API writes into it in place;
        ' sDef is returned when the key is absent.
        nRC = GetPrivateProfileStringW(sSez, sKey, sDef, sRis, 256, szMsgFilePathDorbeFen)
        ' Trim removes the space padding, and the final character dropped by Left is the null
        ' terminator that the API writes after the text. The same pattern is used for each caption
        ' below.
        Me.Text = Microsoft.VisualBasic.Left(Trim(sRis), Len(Trim(sRis)) - 1)

        sDef = "aaaa"
        sKey = "butAnnulla"
        sRis = Space(256)
        nRC = GetPrivateProfileStringW(sSez, sKey, sDef, sRis, 256, szMsgFilePathDorbeFen)
        butAnnulla.Text = Microsoft.VisualBasic.Left(Trim(sRis), Len(Trim(sRis)) - 1)

        sDef = "ssss"
        sKey = "butSeleziona"
        sRis = Space(256)
        nRC = GetPrivateProfileStringW(sSez, sKey, sDef, sRis, 256, szMsgFilePathDorbeFen)
        butSeleziona.Text = Microsoft.VisualBasic.Left(Trim(sRis), Len(Trim(sRis)) - 1)

        sDef = "hhhh"
        sKey = "butHome"
        sRis = Space(256)
        nRC = GetPrivateProfileStringW(sSez, sKey, sDef, sRis, 256, szMsgFilePathDorbeFen)
        butHome.Text = Microsoft.VisualBasic.Left(Trim(sRis), Len(Trim(sRis)) - 1)

        sDef = "eeee"
        sKey = "butEnd"
        sRis = Space(256)
        nRC = GetPrivateProfileStringW(sSez, sKey, sDef, sRis, 256, szMsgFilePathDorbeFen)
        butEnd.Text = Microsoft.VisualBasic.Left(Trim(sRis), Len(Trim(sRis)) - 1)

        sDef = "uuuu"
        sKey = "butSU"
        sRis = Space(256)
        nRC = GetPrivateProfileStringW(sSez, sKey, sDef, sRis, 256, szMsgFilePathDorbeFen)
        butSU.Text = Microsoft.VisualBasic.Left(Trim(sRis), Len(Trim(sRis)) - 1)

        sDef = "gggg"
        sKey = "butGIU"
        sRis = Space(256)
        nRC = GetPrivateProfileStringW(sSez, sKey, sDef, sRis, 256, szMsgFilePathDorbeFen)
        butGIU.Text = Microsoft.VisualBasic.Left(Trim(sRis), Len(Trim(sRis)) - 1)
    End Sub
End Class
