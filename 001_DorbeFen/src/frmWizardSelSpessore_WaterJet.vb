Option Compare Text

Imports Microsoft.VisualBasic.Compatibility

''' <summary>
''' Wizard step listing the thicknesses of sMaterNameSelWiz. Delete and copy back up the USR and FAC
''' files into a RECOVERY folder beside the user file before editing them.
''' </summary>
Public Class frmWizardSelSpessore_WaterJet

    Dim nListIndexSpessore As Short
    Dim sTitleText As String

    Private Sub frmWizardSelSpessore_WaterJet_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Owner drawing hands all row painting to lbSpessori_DrawItem, using the designer's fixed
        ' ItemHeight of 29.
        lbSpessori.DrawMode = DrawMode.OwnerDrawFixed
        lbSpessori.SelectionMode = SelectionMode.One

        frmWizardSelMateriale_WaterJet.Hide()

    End Sub

    ''' <summary>
    ''' Runs on each activation, including when a modal dialog opened from this form closes, so
    ''' texts and list are reloaded and pick up changes made there.
    ''' </summary>
    Private Sub frmWizardSelSpessore_WaterJet_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        If (Me.Handle.ToInt32 <> 0) Then
            Call SetTopmostWindow(Me.Handle.ToInt32)
        End If

        LeggiFileTestiSelSpessore()

        Call WizShowListaSpessori_WaterJet()

    End Sub

    Private Sub butChiudi_Click(sender As System.Object, e As System.EventArgs) Handles butChiudi.Click

        Dim sMsg As String
        Dim nRes As Integer
        Dim success As Boolean
        Dim szPathUSR_before As String
        Dim szPathFAC_before As String

        sMsg = Application.ExecutablePath

        szPathUSR_before = szPathFileUSR_WaterJet
        szPathFAC_before = szPathFileFAC_WaterJet

        'ripristina i files con - eventualemte modificati
        success = WizEliminaRipristinaFilesModificati()

        'manda messaggio di "waiting...."
        sMsg = My.Application.Info.DirectoryPath & "\WaitDorbeFen.exe"
        ' Shell starts the wait program with a normal focused window and returns without waiting
        ' for it.
        Shell(sMsg, 1)

        Me.Close()

        'mostra il form dei file:
        frmWaterJet1.Visible = True

    End Sub

    Private Sub butEliminaSpessore_Click(sender As System.Object, e As System.EventArgs) Handles butEliminaSpessore.Click

        Dim x As Integer
        Dim nIndex As Integer
        Dim sMsg As String
        Dim nRes As Integer
        Dim array_cut_vars, nstr As Object
        Dim ins As Integer
        Dim sPathRecovery As String
        Dim sTemp As String
        Dim sDestPath_Recovery As String
        Dim nResMsg As DialogResult
        Dim cur_index As Integer

        For Each item As String In lbSpessori.SelectedItems
            sTemp = item
        Next

        For Each item As String In lbSpessori.SelectedIndices
            sTemp = item
        Next

        'recupera l'indice dallla selezione
        cur_index = lbSpessori.SelectedIndex

        With lbSpessori
            'Can't delete the last item in a ListBox
            If .Items.Count = 1 Then
                ' nMsgMode picks the text shown by the message form; mode 0 refuses to delete the
                ' only thickness left.
                nMsgMode = 0
                frmWizardMsgBox_WaterJet.ShowDialog()

                'controlla che non sia lo stesso spessore elaborato per il form1
            ElseIf .Text = frmWaterJet1.txtSpessore.Text And sMaterNameSelWiz = frmWaterJet1.txtMateriale.Text Then
                ' Mode 1 refuses to delete the thickness and material currently loaded in
                ' frmWaterJet1.
                nMsgMode = 1
                tWizardMsgBoxTesti_WaterJet.sSpessore = sSpessNameSelWiz
                frmWizardMsgBox_WaterJet.ShowDialog()

            Else
                ' Mode 11 asks for confirmation, and answering No leaves both files untouched.
                nMsgMode = 11
                tWizardMsgBoxTesti_WaterJet.sSpessore = lbSpessori.Text
                nResMsg = frmWizardMsgBox_WaterJet.ShowDialog()

                If nResMsg = DialogResult.No Then
                    Exit Sub
                End If

                'prepara indice spessore da selezionare:
                If cur_index < lbSpessori.SelectedIndex Then
                    tListaSpessoriPerMateriale_WaterJet.nIndexSpes -= 1
                    tWizListaProcessiPerMateriale_WaterJet.nIndexSpessoreAttuale -= 1
                End If

                lbSpessori.SelectedIndex = cur_index

                Dim szPathUSR As String
                Dim szPathFAC As String

                'prende path files USR + FAC
                szPathUSR = WaterGenerali.szPathFileUSR_WaterJet
                szPathFAC = WaterGenerali.szPathFileFAC_WaterJet

                ' FAC e USR file:
                '------------------------------------------------------------------------------------------
                Dim szDestFile_RECOVERY As String
                Dim sNome_file As String

                'prepara path di destinazione:
                'Memorizza il path sorgente:
                sTemp = szPathUSR

                nIndex = InStrRev(sTemp, "\")
                'ripulisce stringa pass1
                sPathRecovery = Mid(sTemp, 1, nIndex) & "RECOVERY"

                ' Dir returns "" when the folder is missing. RECOVERY sits beside the user file,
                ' so "D:\M\X.USR" gives "D:\M\RECOVERY".
                If Dir(sPathRecovery, FileAttribute.Directory) = "" Then
                    MkDir(sPathRecovery)
                End If

                nIndex = InStrRev(szPathUSR, "\")
                sNome_file = Mid(szPathUSR, nIndex + 1)
                szDestFile_RECOVERY = sPathRecovery & "\" & sNome_file

                'toglie il readonly ai files
                SetAttr(szPathUSR, FileAttribute.Normal)

                ' prima inserisce in /RECOVERY
                If Dir(szDestFile_RECOVERY, FileAttribute.Normal) = "" Then
                    My.Computer.FileSystem.CopyFile(szPathUSR, szDestFile_RECOVERY)
                End If

                nIndex = InStrRev(sNome_file, ".USR")
                ' The Mid$ statement overwrites the four characters from ".USR" in place, so
                ' "NAME.USR" becomes "NAME.FAC". The user file name must contain ".USR".
                Mid$(sNome_file, nIndex) = ".FAC"
                '---------------------------
                'qui va a inserire il .FAC:
                sDestPath_Recovery = sPathRecovery & "\" & sNome_file

                ' dopo se non c'era prima qui lo inserisce in /RECOVERY
                If Dir(szPathFAC, FileAttribute.Normal) <> "" Then
                    ' Read-only is cleared whether or not a recovery copy exists yet, as for the
                    ' USR file above, so the FAC writes below go through.
                    SetAttr(szPathFAC, FileAttribute.Normal)
                    If Dir(sDestPath_Recovery, FileAttribute.Normal) = "" Then
                        My.Computer.FileSystem.CopyFile(szPathFAC, sDestPath_Recovery)
                    End If
                End If

                '------------------------------------------------------------------------------
                sMsg = Space(256)

                nRes = GetPrivateProfileString("Spessore", "Item", "", sMsg, 256, szPathFileUSR_WaterJet)

                sMsg = Trim$(sMsg)
                ' Trim$ removes the space padding of the buffer, and one more trailing character
                ' is then cut before the list is split.
                sMsg = Mid$(sMsg, 1, Len(sMsg) - 1)

                'Setup array for incoming data
                array_cut_vars = Split(sMsg, ",")

                ' Sized one slot short of the stored list, leaving room for every item except the
                ' deleted one. For example, "10,20,30" gives UBound 2 and nstr(0 To 1). The
                ' selected thickness must occur once in the list; if no item matches, the last
                ' item has no slot.
                nstr = New Object(UBound(array_cut_vars) - 1) {}

                'Separate the real data from the commas
                ins = 0

                For x = 0 To UBound(array_cut_vars)
                    ' Compares the raw split item with the list text, case-insensitive under
                    ' Option Compare Text. A stored item with spaces around it does not match.
                    If array_cut_vars(x) <> lbSpessori.Text Then
                        nstr(x - ins) = Trim$(array_cut_vars(x))
                    Else
                        ' Once the match is seen, each later item moves back one slot to close the
                        ' gap, so deleting 20 from "10,20,30" gives "10,30".
                        ins = 1
                    End If
                Next

                'Reassemble data for saving
                sMsg = Join(nstr, ",")

                ' The rebuilt list replaces Spessore/Item in both files, so the FAC list becomes a
                ' copy of the USR one.
                WritePrivateProfileString("Spessore", "Item", sMsg, szPathFileUSR_WaterJet)

                'solo il file FAC
                If Dir(szPathFAC, FileAttribute.Normal) <> "" Then
                    WritePrivateProfileString("Spessore", "Item", sMsg, szPathFileFAC_WaterJet)
                End If

                'cancella anche la relativa sezione con lo spessore:
                nRes = WritePrivateProfileString("Dati Spessori", "Spessore_" & lbSpessori.Text, Nothing, szPathFileUSR_WaterJet)
                'solo il file FAC
                If Dir(szPathFAC, FileAttribute.Normal) <> "" Then
                    ' A Nothing value removes the Spessore_ key of the deleted thickness from
                    ' section "Dati Spessori", and the FAC file gets the same removal.
                    nRes = WritePrivateProfileString("Dati Spessori", "Spessore_" & lbSpessori.Text, Nothing, szPathFileFAC_WaterJet)
                End If

                'aggiorna i dati per materiale.
                Call WaterGenerali.MemorizzaProcessiSpessoriDatiPerMateriale_WaterJet(szPathFileUSR_WaterJet)

                'refresh form
                Call WizShowListaSpessori_WaterJet()
            End If

        End With

    End Sub

    Private Sub butCopiaSpessore_Click(sender As System.Object, e As System.EventArgs) Handles butCopiaSpessore.Click

        Dim nResDialog As DialogResult
        nResDialog = frmWizardInputNuovoSpessore_WaterJet.ShowDialog()
        'verifica valore aggiunto:
        If WizNewSpessoreName = "" Or nResDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        Dim nnum1 As Integer
        Dim nnum As Integer
        Dim sMsg As String
        Dim nRes As Integer
        Dim cur_spessori_name_array As Object
        Dim nNuovoSpessore As Object
        Dim cur_spessori_item_array As Object
        Dim sTemp As String
        Dim sNumSpessore As String
        Dim sKeySpessore As String
        Dim nSpessoriInseriti As Object
        Dim cNewSize As String
        Dim set_new_item As Boolean
        Dim success As Boolean
        Dim sPathRecovery As String
        Dim sDestPath_Recovery As String

        With tWizListaProcessiPerMateriale_WaterJet

            'carica per il materiale selezionato la lista spessori presenti per lo spessore selezionato
            'e preleva il primo valore del vettore che contiene la dimensione 
            'recupera il valore...
            sMsg = Space(256)
            ' The selected thickness's data line is the template for the copy.
            nRes = GetPrivateProfileString("Dati Spessori", "Spessore_" & sSpessNameSelWiz, "", sMsg, 256, szPathFileUSR_WaterJet)
            sMsg = Trim$(sMsg)
            sMsg = Mid$(sMsg, 1, Len(sMsg) - 1)

            cur_spessori_name_array = Split(sMsg, ",")

            ReDim nSpessoriInseriti(UBound(.sSpessoriName))
            'assegna lo spessore in pos 0 - poi verifica che sia / non sia presente fino alla fine dell'array
            sTemp = Space(256)
            'recupera la lunghezza di ogni riga del valore delle spessore.
            For nnum = 0 To UBound(.sSpessoriName)

                'recupera lo spessore
                sTemp = Space(256)
                sKeySpessore = "Spessore_" & .sSpessoriName(nnum)
                nRes = GetPrivateProfileString("Dati Spessori", sKeySpessore, "", sTemp, 256, szPathFileUSR_WaterJet)
                If nRes > 0 Then
                    sTemp = Trim$(sTemp)
                    sTemp = Mid$(sTemp, 1, Len(sTemp) - 1)
                    'Setup array for incoming data
                    cur_spessori_name_array = Split(sTemp, ",")

                    'assegna a nSpessoriInsertiti(nnum) lo spessore
                    sNumSpessore = Mid$(cur_spessori_name_array(0), 5, 2)
                    nSpessoriInseriti(nnum) = sNumSpessore

                Else
                    ' Stops at the first thickness with no data line, and later thicknesses are
                    ' not scanned.
                    Exit For
                End If
            Next

            'verifica e crea il nuovo spessore disponibile
            cNewSize = "00"
            set_new_item = False

            ' Picks the smallest two-digit number from 00 to 99 not used by any thickness. With
            ' 00, 01 and 03 taken it gives "02"; with all 100 taken, cNewSize stays "00".
            For nnum = 0 To 99
                success = True
                For nnum1 = 0 To UBound(nSpessoriInseriti)
                    ' Slots never filled hold Nothing, which CInt turns into 0, so "00" counts as
                    ' used once the scan stopped early.
                    If nnum = CInt(nSpessoriInseriti(nnum1)) Then
                        success = False
                        Exit For
                    End If
                Next
                'se c'è
                If success = True Then
                    cNewSize = VB6.Format(nnum, "00")
                    set_new_item = True
                    Exit For
                End If
            Next

            'prepara path di destinazione:
            'Memorizza il path sorgente:
            sTemp = szPathFileUSR_WaterJet

            nnum = InStrRev(sTemp, "\")
            'ripulisce stringa pass1
            sPathRecovery = Mid$(sTemp, 1, nnum) & "RECOVERY"

            If Dir(sPathRecovery, FileAttribute.Directory) = "" Then
                MkDir(sPathRecovery)
            End If

            Dim szDestFile_RECOVERY As String
            Dim sNome_file As String

            nnum = InStrRev(szPathFileUSR_WaterJet, "\")
            sNome_file = Mid$(szPathFileUSR_WaterJet, nnum + 1)
            szDestFile_RECOVERY = sPathRecovery & "\" & sNome_file

            'toglie il readonly ai files
            SetAttr(szPathFileUSR_WaterJet, FileAttribute.Normal)

            ' prima inserisce in /RECOVERY
            If Dir(szDestFile_RECOVERY, FileAttribute.Normal) = "" Then
                My.Computer.FileSystem.CopyFile(szPathFileUSR_WaterJet, szDestFile_RECOVERY)
            End If

            '----------
            '2) il FAC
            nnum = InStrRev(sNome_file, ".USR")
            Mid$(sNome_file, nnum) = ".FAC"
            '-------------------------------------
            'qui va a inserire il .FAC:
            sDestPath_Recovery = sPathRecovery & "\" & sNome_file

            'toglie il readonly ai files
            ' A material copied in this wizard has no FAC file until it is saved.
            If Dir(szPathFileFAC_WaterJet, FileAttribute.Normal) <> "" Then SetAttr(szPathFileFAC_WaterJet, FileAttribute.Normal)

            ' dopo se non c'era prima qui lo inserisce in /RECOVERY
            If Dir(sDestPath_Recovery, FileAttribute.Normal) = "" And Dir(szPathFileFAC_WaterJet, FileAttribute.Normal) <> "" Then
                My.Computer.FileSystem.CopyFile(szPathFileFAC_WaterJet, sDestPath_Recovery)
            End If

            '---------------------------------------------------------------------------------

            'inserisce il nuovo spessore nel file USR..
            ' 1) - USR file:
            '------------------------------------------------------------------------------------------
            sKeySpessore = "Spessore_" & WizNewSpessoreName
            ' The new entry is the selected thickness's data line with characters 5 and 6 replaced
            ' by the free number. These are the same pair read into sNumSpessore.
            Mid$(sMsg, 5) = cNewSize

            WritePrivateProfileString("Dati Spessori", sKeySpessore, sMsg, szPathFileUSR_WaterJet)

            '---------------------------------------------------------------------------------
            '2) il FAC
            Mid$(sMsg, 1) = "H4"
            WritePrivateProfileString("Dati Spessori", sKeySpessore, sMsg, szPathFileFAC_WaterJet)

            'dal 29.08.2013 -->
            'prende tutti gli spessori definiti per il materiale attuale
            'inserisce il nuovo spessore in sequenza partendo dal più piccolo.
            'e se questo si trova prima dei valori dello spessore considerato
            ' incrementa di 1 tutti i valori successivi:
            sMsg = Space(256)
            nRes = GetPrivateProfileString("Spessore", "Item", "", sMsg, 256, szPathFileUSR_WaterJet)
            sMsg = Trim$(sMsg)
            sMsg = Mid$(sMsg, 1, Len(sMsg) - 1)

            cur_spessori_item_array = Split(sMsg, ",")

            'inserisce il 1° valore:
            ReDim nNuovoSpessore(UBound(cur_spessori_item_array) + 1)

            set_new_item = False
            ' Inserts the new thickness in numeric order through CDec, so "10" sorts after "9":
            ' "2,5,8" plus "6" gives "2,5,6,8". An equal value goes before the existing one. The
            ' order only holds if the stored list is already ascending.
            For nnum1 = 0 To UBound(cur_spessori_item_array)
                'se il valore del nuovo spessore > valori da memorizzare lo (re)copia
                If CDec(WizNewSpessoreName) > CDec(cur_spessori_item_array(nnum1)) Then
                    nNuovoSpessore(nnum1) = cur_spessori_item_array(nnum1)
                Else
                    If set_new_item = False Then
                        'inserisce lo spessore
                        set_new_item = True
                        nNuovoSpessore(nnum1) = WizNewSpessoreName
                    End If
                    nNuovoSpessore(nnum1 + 1) = cur_spessori_item_array(nnum1)
                End If

            Next
            'ricostruisce il valore degli spessori nella catalogazione
            'solo se lo spessore non è stato foorzatamente inserito nell'ultima posizione.
            If set_new_item = False Then
                ' No stored item was greater or equal, so after the loop nnum1 is UBound + 1, the
                ' extra last slot.
                nNuovoSpessore(nnum1) = WizNewSpessoreName
            End If

            'Reassemble data for saving
            sMsg = Join(nNuovoSpessore, ",")

            WritePrivateProfileString("Spessore", "Item", sMsg, szPathFileUSR_WaterJet)
            'solo il file FAC
            WritePrivateProfileString("Spessore", "Item", sMsg, szPathFileFAC_WaterJet)

            'aggiorna i dati per materiale caricandoli in memoria RAM
            Call WaterGenerali.MemorizzaProcessiSpessoriDatiPerMateriale_WaterJet(szPathFileUSR_WaterJet)
        End With

        'refresh form
        Call WizShowListaSpessori_WaterJet()

    End Sub

    Private Sub butNext_Click(sender As System.Object, e As System.EventArgs) Handles butNext.Click

        sSpessNameSelWiz = lbSpessori.Text
        tWizListaProcessiPerMateriale_WaterJet.sSpessoreAttuale = sSpessNameSelWiz
        tWizListaProcessiPerMateriale_WaterJet.nIndexSpessoreAttuale = lbSpessori.SelectedIndex
        frmWaterJetWizardDati1.ShowDialog()

    End Sub

    Private Sub butHome_Click(sender As System.Object, e As System.EventArgs) Handles butHome.Click
        lbSpessori.Focus()
        ' SendWait targets the focused control, hence the focus call. Ctrl+Home and Ctrl+End jump
        ' to the first and last row, while PgUp and PgDn move one page.
        SendKeys.SendWait("^{HOME}")

        ' DoEvents processes pending messages so the list shows its new position before the
        ' handler returns.
        Application.DoEvents()

    End Sub

    Private Sub butSU_Click(sender As System.Object, e As System.EventArgs) Handles butSU.Click
        lbSpessori.Focus()
        SendKeys.SendWait("{PGUP}")

        Application.DoEvents()

    End Sub

    Private Sub butGIU_Click(sender As System.Object, e As System.EventArgs) Handles butGIU.Click
        lbSpessori.Focus()
        SendKeys.SendWait("{PGDN}")

        Application.DoEvents()

    End Sub

    Private Sub butEnd_Click(sender As System.Object, e As System.EventArgs) Handles butEnd.Click
        lbSpessori.Focus()
        SendKeys.SendWait("^{END}")

        Application.DoEvents()

    End Sub

    Public Sub WizShowListaSpessori_WaterJet()

        Dim nnum As Short
        Dim nnum1 As Short
        Dim success As Boolean
        Dim cntSpessori As String


        ' One item per thickness. The title shows the count against 100, the number of two-digit
        ' codes a copy can take.
        cntSpessori = CStr(UBound(tWizListaProcessiPerMateriale_WaterJet.sSpessoriName)) + 1
        Me.Text = sTitleText & " " & sMaterNameSelWiz & "   (" & cntSpessori & "/100)"

        With tWizListaProcessiPerMateriale_WaterJet
            If nListIndexSpessore > UBound(.sSpessoriName) Then
                nListIndexSpessore = UBound(.sSpessoriName)
            End If

            With lbSpessori
                .Items.Clear()
                ' Reset to 0 right after the clamp, so the list always holds every thickness from
                ' the first.
                nListIndexSpessore = 0
                For nnum = nListIndexSpessore To UBound(tWizListaProcessiPerMateriale_WaterJet.sSpessoriName)
                    .Items.Add(tWizListaProcessiPerMateriale_WaterJet.sSpessoriName(nnum))
                Next

                nListIndexSpessore = nnum1 + 8
                'carica lo spessore se diverso da 0 in caso di spessore selezionato
                'recupera lo spessore del materiale selezionato, se selezionato
                success = False
                For nnum = 0 To UBound(tWizListaProcessiPerMateriale_WaterJet.sSpessoriName)
                    If sSpessNameSelWiz = tWizListaProcessiPerMateriale_WaterJet.sSpessoriName(nnum) Then
                        success = True
                        Exit For
                    End If
                Next
                ' After Exit For, nnum is the matching index. A thickness no longer present, such
                ' as one just deleted, falls back to the first row. Setting SelectedIndex fires
                ' SelectedIndexChanged, which updates sSpessNameSelWiz.
                If success = True Then
                    lbSpessori.SelectedIndex = nnum
                Else
                    lbSpessori.SelectedIndex = 0
                End If

                .Focus()
                Application.DoEvents()
            End With
        End With
    End Sub

    Public Sub LeggiFileTestiSelSpessore()

        'legge i testi necessari della form "frmWizardSelSpessore_WaterJet"
        Dim sApp As String
        Dim sKey As String
        Dim nRes As Integer
        Dim sMsg As String
        sApp = "WaterJet"
        sKey = "labCaptionSpessoriPresenti"
        sMsg = Space(256)
        nRes = GetPrivateProfileStringW(sApp, sKey, "spessori presenti per il materiale: ", sMsg, 256, szMsgFilePathDorbeFen)
        ' The last character of the trimmed buffer is dropped, also when the default text is
        ' returned.
        sTitleText = Strings.Left(Trim$(sMsg), Len(Trim$(sMsg)) - 1)


        sKey = "butEliminaSpessore"
        sMsg = Space(256)
        nRes = GetPrivateProfileStringW(sApp, sKey, "Elimina", sMsg, 256, szMsgFilePathDorbeFen)
        butEliminaSpessore.Text = Strings.Left(Trim$(sMsg), Len(Trim$(sMsg)) - 1)

        sKey = "butCopiaSpessore"
        sMsg = Space(256)
        nRes = GetPrivateProfileStringW(sApp, sKey, "Copia", sMsg, 256, szMsgFilePathDorbeFen)
        butCopiaSpessore.Text = Strings.Left(Trim$(sMsg), Len(Trim$(sMsg)) - 1)


        sKey = "butNext"
        sMsg = Space(256)
        nRes = GetPrivateProfileStringW(sApp, sKey, "Prossimo", sMsg, 256, szMsgFilePathDorbeFen)
        butNext.Text = Strings.Left(Trim$(sMsg), Len(Trim$(sMsg)) - 1)

        sKey = "butChiudi"
        sMsg = Space(256)
        nRes = GetPrivateProfileStringW(sApp, sKey, "chiudi", sMsg, 256, szMsgFilePathDorbeFen)
        butChiudi.Text = Strings.Left(Trim$(sMsg), Len(Trim$(sMsg)) - 1)

        sApp = "InComune"
        sKey = "labTitoloSelSpessore"
        sMsg = Space(256)
        nRes = GetPrivateProfileStringW(sApp, sKey, "labTitoloSelSpessore", sMsg, 256, szMsgFilePathDorbeFen)

        sKey = "butSalva"
        sMsg = Space(256)
        nRes = GetPrivateProfileStringW(sApp, sKey, "butSalva", sMsg, 256, szMsgFilePathDorbeFen)

        sKey = "butHome"
        sMsg = Space(256)
        nRes = GetPrivateProfileStringW(sApp, sKey, "butHome", sMsg, 256, szMsgFilePathDorbeFen)
        butHome.Text = Strings.Left(Trim$(sMsg), Len(Trim$(sMsg)) - 1)

        sKey = "butEnd"
        sMsg = Space(256)
        nRes = GetPrivateProfileStringW(sApp, sKey, "butEnd", sMsg, 256, szMsgFilePathDorbeFen)
        butEnd.Text = Strings.Left(Trim$(sMsg), Len(Trim$(sMsg)) - 1)

        sKey = "butSU"
        sMsg = Space(256)
        nRes = GetPrivateProfileStringW(sApp, sKey, "butSU", sMsg, 256, szMsgFilePathDorbeFen)
        butSU.Text = Strings.Left(Trim$(sMsg), Len(Trim$(sMsg)) - 1)

        sKey = "butGIU"
        sMsg = Space(256)
        nRes = GetPrivateProfileStringW(sApp, sKey, "butGIU", sMsg, 256, szMsgFilePathDorbeFen)
        butGIU.Text = Strings.Left(Trim$(sMsg), Len(Trim$(sMsg)) - 1)

    End Sub
    Private Sub lbSpessori_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles lbSpessori.DrawItem

        ' Index is -1 when the list has no items.
        If e.Index >= 0 Then ' Make sure there are items to be drawn
            Dim curItem As String = lbSpessori.Items(e.Index).ToString

            ' The selected row is painted white with bold text, and other rows keep the system
            ' background. A black frame is drawn round every row.
            If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then ' If selected...
                ' Set the new white background
                e.Graphics.FillRectangle(Brushes.White, e.Bounds)

                ' Draw the text on
                Using boldFont As New Font(e.Font, FontStyle.Bold)
                    e.Graphics.DrawString(curItem, boldFont, Brushes.Black, e.Bounds)
                End Using
            Else ' Else it isn't selected so draw the basics
                e.DrawBackground()
                e.Graphics.DrawString(curItem, e.Font, Brushes.Black, e.Bounds)
            End If

            ' Draw a rectangle around it all
            Dim MyPen As Pen
            MyPen = New Pen(System.Drawing.Color.Black)
            e.Graphics.DrawRectangle(MyPen, e.Bounds)
            MyPen.Dispose()
        End If

    End Sub


    Private Sub lbSpessori_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lbSpessori.SelectedIndexChanged

        Dim curItem As String = lbSpessori.SelectedItem.ToString
        ' Every change of selection, including those made in code, rewrites the shared selected
        ' thickness used by the copy and Next handlers.
        sSpessNameSelWiz = curItem

    End Sub

End Class
