' Shows a modal-style picker listing water-jet material names from the shared
' tListaMateriali_WaterJet table in a grid, and copies the chosen name into
' frmWaterJet1.txtMateriale. Load sizes the grid rows and loads the captions from the message
' file. Each activation then refills the grid and selects the table's current material through
' ShowMaterialList_Water. Clicks and selection changes repaint the highlighted cell. The paging
' buttons move the grid by sending it keystrokes, and Escape or Annulla closes the form without
' changing the target text box.
Option Compare Text
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility.VB6

Friend Class frmSelezionaMateriale
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' First table index written into grid row 0 on the next refill; ShowMaterialList_Water clamps
	''' it to the last entry and then resets it to 0.
	''' </summary>
	Private nListIndexMateriali As Short
	
	Private Sub frmSelezionaMateriale_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.HandleCreated
	End Sub
	
	Private Sub frmSelezionaMateriale_BindingContextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.BindingContextChanged
		
		
	End Sub
	
	Private Sub frmSelezionaMateriale_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		
	End Sub
	
	Private Sub frmSelezionaMateriale_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
	End Sub
	
	Private Sub frmSelezionaMateriale_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
	End Sub
	
	Public Sub ShowMaterialList_Water()
        Dim lRet As Integer
        Dim nList As Short
        Dim nRow As Short
        Dim bFlat As Boolean
        ' Reads the grid window's style bits; when bit &H200000 is set, column 0 is made 260 twips
        ' narrower (6895 instead of 7155).
        lRet = GetWindowLong(fGridMateriale.hWnd, -16)
        If lRet And &H200000 Then
            bFlat = True
        Else
            bFlat = False
        End If
        ' With 5 materials (UBound 4) and an index of 7, this clamps to 4, so row 0 shows entry 4.
        If nListIndexMateriali > UBound(tListaMateriali_WaterJet.sMaterialName) Then nListIndexMateriali = UBound(tListaMateriali_WaterJet.sMaterialName)
        With fGridMateriale
            .Clear()
            If bFlat Then
                .set_ColWidth(0, 6895)
            Else
                .set_ColWidth(0, 7155)
            End If
            ' Sets alignment for rows 0 to UBound, which relies on Load having created exactly
            ' UBound+1 rows.
            For nList = 0 To UBound(tListaMateriali_WaterJet.sMaterialName)
                .Row = nList
                .CellAlignment = 1
            Next
            .Col = 0
            .Row = 0
            For nList = nListIndexMateriali To UBound(tListaMateriali_WaterJet.sMaterialName)
                .Text = tListaMateriali_WaterJet.sMaterialName(nList)
                ' Stops at the last grid row, so advancing .Row can never step past Rows-1.
                If .Row >= .Rows - 1 Then
                    Exit For
                End If
                .Row = .Row + 1
            Next
            nListIndexMateriali = 0
            .Row = 0
            ' Selects the first row whose name equals the current material at nIndexMat, scrolling
            ' it to the top and giving the grid focus. DoEvents lets the scroll and focus take
            ' effect before the cell is coloured.
            For nList = 0 To UBound(tListaMateriali_WaterJet.sMaterialFile)
                If tListaMateriali_WaterJet.sMaterialName(nList) = tListaMateriali_WaterJet.sMaterialName(tListaMateriali_WaterJet.nIndexMat) Then
                    .TopRow = nList
                    .Row = nList
                    .Focus()
                    System.Windows.Forms.Application.DoEvents()
                    Exit For
                End If
            Next
            ' Colours the cell on the selected row, or on row 0 when no name matched.
            .CellBackColor = .BackColorSel
        End With
    End Sub
	
	Private Sub butAnnulla_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butAnnulla.Click
		Close()
	End Sub
	
	Private Sub butSeleziona_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butSeleziona.Click
		Dim sMateriale As String
        Dim nRow As Short
        With fGridMateriale
            ' Reads the current cell, so the row last clicked or selected is the one taken. An
            ' empty cell leaves the target text unchanged, but the form still closes.
            sMateriale = .Text
            If sMateriale <> "" Then
                frmWaterJet1.txtMateriale.Text = sMateriale
            End If
        End With
        Close()
    End Sub
	
	Private Sub butHome_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butHome.Click
		' The grid takes focus first so the sent keystroke reaches its own navigation rather than
		' the button; Ctrl+Home and Ctrl+End jump to the first and last row.
		fGridMateriale.Focus()
		System.Windows.Forms.SendKeys.SendWait("^{HOME}")
        System.Windows.Forms.Application.DoEvents()
    End Sub
	
	Private Sub butEnd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butEnd.Click
		fGridMateriale.Focus()
		System.Windows.Forms.SendKeys.SendWait("^{END}")
        System.Windows.Forms.Application.DoEvents()
    End Sub
	
	Private Sub butSU_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butSU.Click
		fGridMateriale.Focus()
		System.Windows.Forms.SendKeys.SendWait("{PGUP}")
        System.Windows.Forms.Application.DoEvents()
    End Sub
	
	Private Sub butGIU_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butGIU.Click
		fGridMateriale.Focus()
		System.Windows.Forms.SendKeys.SendWait("{PGDN}")
        System.Windows.Forms.Application.DoEvents()
    End Sub
	
	Private Sub fGridMateriale_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles fGridMateriale.ClickEvent
        Dim nRow, nTmp As Short
        With fGridMateriale
            ' Clicking an empty cell leaves the previous highlight as it was.
            If .Text = "" Then Exit Sub
            nRow = .Row
            ' Walks every row of the current column because setting .Row moves the cell that
            ' CellBackColor paints; exactly one row keeps the selection colour. The original row
            ' is restored afterwards.
            For nTmp = 0 To .Rows - 1
                .Row = nTmp
                If nRow = nTmp Then
                    .CellBackColor = .BackColorSel
                Else
                    .CellBackColor = .BackColor
                End If
            Next nTmp
            .Row = nRow
        End With
    End Sub
	
	Private Sub fGridMateriale_SelChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles fGridMateriale.SelChange
		' Reuses the click handler so keyboard moves repaint the highlight the same way.
		fGridMateriale_ClickEvent(fGridMateriale, New System.EventArgs())
	End Sub

    Private Sub frmSelMaterialeWater_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' Escape behaves like the cancel button and closes without selecting.
        If KeyCode = System.Windows.Forms.Keys.Escape Then
            butAnnulla_Click(butAnnulla, New System.EventArgs())
        End If
    End Sub
	
	Private Sub frmSelMaterialeWater_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Dim nCol As Short
		Dim nRow As Short
		Dim nNumRighe As Short
		Dim bFlat As Boolean
		Dim nNumColonne As Short
		
		'Settaggi Griglia materiali
		nListIndexMateriali = 0
		' One grid row per material name.
		nNumRighe = UBound(tListaMateriali_WaterJet.sMaterialName) + 1
		If nNumRighe < 8 Then
			nNumColonne = nNumRighe
		Else
			nNumColonne = 8
		End If
		
		nCol = 0
        With fGridMateriale
            .Rows = nNumRighe
            .Col = nCol
            For nCol = 0 To nCol - 1
                .set_ColWidth(nCol, (PixelsToTwipsX(fGridMateriale.Width) - 100) / nCol)
            Next
            'Imposto la dimensione delle colonne (larghezza)
            'Imposto la dimensione delle righe (altezza)
            For nRow = 0 To nNumRighe - 1
                ' Each row gets one eighth of the grid's height less 80 twips, so eight rows fill
                ' the view. A 400-pixel grid at 15 twips per pixel gives (6000 - 80) / 8 = 740
                ' twips.
                .set_RowHeight(nRow, (PixelsToTwipsY(fGridMateriale.Height) - 80) / 8)
            Next
        End With
        On Error GoTo 0
        LeggiFileTestiMateriali_WaterJet()
    End Sub
	
	Private Sub frmSelMaterialeWater_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		' Runs on every activation, so the list is refilled and the selection returns to nIndexMat
		' each time the form is reactivated.
		If Handle.ToInt32() Then SetTopmostWindow((Handle.ToInt32()))
		'Form e' partita
        ShowMaterialList_Water()
    End Sub

    ''' <summary>
    ''' Loads the form and button captions from the "InComune" section of the message file; a
    ''' missing key falls back to its letter placeholder.
    ''' </summary>
    Sub LeggiFileTestiMateriali_WaterJet()


        Dim lRet As Integer
        Dim sBuffer As String
        sBuffer = Space(256)
        lRet = GetPrivateProfileStringW("InComune", "labTitoloSelMateriale", "cccc", sBuffer, 256, szMsgFilePathDorbeFen)
        With Me
            ' The API leaves a terminating null after the text and pads the rest of the buffer
            ' with spaces. Trim drops the spaces, and Left drops the final character, which is
            ' that null.
            .Text = Strings.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
        End With
        sBuffer = Space(256)
        lRet = GetPrivateProfileStringW("InComune", "butAnnulla", "aaaa", sBuffer, 256, szMsgFilePathDorbeFen)
        With butAnnulla
            .Text = Strings.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
        End With
        sBuffer = Space(256)
        lRet = GetPrivateProfileStringW("InComune", "butSeleziona", "ssss", sBuffer, 256, szMsgFilePathDorbeFen)
        With butSeleziona
            .Text = Strings.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
        End With
        sBuffer = Space(256)
        lRet = GetPrivateProfileStringW("InComune", "butHome", "hhhh", sBuffer, 256, szMsgFilePathDorbeFen)
        With butHome
            .Text = Strings.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
        End With
        sBuffer = Space(256)
        lRet = GetPrivateProfileStringW("InComune", "butEnd", "eeee", sBuffer, 256, szMsgFilePathDorbeFen)
        With butEnd
            .Text = Strings.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
        End With
        sBuffer = Space(256)
        lRet = GetPrivateProfileStringW("InComune", "butSU", "uuuu", sBuffer, 256, szMsgFilePathDorbeFen)
        With butSU
            .Text = Strings.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
        End With
        sBuffer = Space(256)
        lRet = GetPrivateProfileStringW("InComune", "butGIU", "gggg", sBuffer, 256, szMsgFilePathDorbeFen)
        With butGIU
            .Text = Strings.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
        End With
    End Sub
End Class
