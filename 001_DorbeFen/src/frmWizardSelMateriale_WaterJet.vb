' Drives the water-jet wizard step where the operator picks, copies or deletes a material. Each
' time the form is activated it reloads its captions and rebuilds the list box from the shared
' tListaMateriali_WaterJet arrays, so list positions match array indexes. Copying clones the
' selected material's USR file under a free MAT_nn ID and adds a record to every language file.
' Deleting moves the files into RECOVERY folders and removes those records. Copy and Next both
' hand off to the thickness dialog, and Option Compare Text makes every string comparison here
' case-insensitive.
Option Compare Text

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Public Class frmWizardSelMateriale_WaterJet

    ''' <summary>
    ''' Scroll position for the list; WizShowListaMateriali_WaterJet sets it, but the list is always
    ''' filled from index 0.
    ''' </summary>
    Dim nListIndexMateriali As Short
    ''' <summary>
    ''' Localized title read by LeggiFileTestiMateriali_WaterJet; the material count is appended to
    ''' it when the list is shown.
    ''' </summary>
    Dim sTitleText As String
    ''' <summary>
    ''' Name to reselect when the list is rebuilt; clicks update it, and an empty value falls back
    ''' to the main form's current material.
    ''' </summary>
    Dim sSelectedMaterialName As String


    ''' <summary>
    ''' Re-enables Copy and Delete, which butCopiaDb_Click disables after adding a material, and
    ''' clears the new-material flag for this run of the wizard.
    ''' </summary>
    Private Sub frmWizardSelMateriale_WaterJet_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        With butCopiaDb
            .Enabled = True
            .ForeColor = SystemColors.ControlText
            .BackColor = SystemColors.GrayText
        End With
        With butEliminaDb
            .Enabled = True
            .ForeColor = SystemColors.ControlText
            .BackColor = SystemColors.GrayText
        End With
        nListIndexMateriali = 0
        bWizNewMaterialAdded = False
        If sSelectedMaterialName = "" Then
            sSelectedMaterialName = frmWaterJet1.txtMateriale.Text
        End If

        ' Owner drawing routes every row through lbMateriali_DrawItem.
        lbMateriali.DrawMode = DrawMode.OwnerDrawFixed
    End Sub
    ''' <summary>
    ''' Runs on each activation, including the return from the thickness dialog, so captions and the
    ''' list are rebuilt against the current shared arrays.
    ''' </summary>
    Private Sub frmWizardSelMateriale_WaterJet_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If Me.Handle.ToInt32 <> 0 Then
            Call SetTopmostWindow(Me.Handle.ToInt32)
        End If

        LeggiFileTestiMateriali_WaterJet()

        Call WizShowListaMateriali_WaterJet()
    End Sub
    ''' <summary>
    ''' Rebuilds the list box from the shared arrays in array order, so an item's list index is its
    ''' array index; the delete and copy handlers use that to reach IDs and file paths.
    ''' </summary>
    Public Sub WizShowListaMateriali_WaterJet()
        Dim i As Short
        Dim nIndexMat As Short
        Dim nItems As String
        If sSelectedMaterialName = "" Then
            sSelectedMaterialName = frmWaterJet1.txtMateriale.Text
        End If

        nItems = UBound(tListaMateriali_WaterJet.sMaterialName) + 1
        ' For example, 12 materials give a title such as "materiali presenti   (12/100)".
        Me.Text = sTitleText & "   (" & nItems & "/100)"

        With tListaMateriali_WaterJet
            If nListIndexMateriali > UBound(.sMaterialName) Then
                nListIndexMateriali = UBound(.sMaterialName)
            End If
        End With

        With lbMateriali
            .Items.Clear()

            nListIndexMateriali = 0
            nIndexMat = nListIndexMateriali
            For i = nListIndexMateriali To UBound(tListaMateriali_WaterJet.sMaterialName)
                .Items.Add(tListaMateriali_WaterJet.sMaterialName(i))
            Next i

            nListIndexMateriali = nIndexMat + 8

            ' Selects the first entry whose name equals sSelectedMaterialName without regard to
            ' case; with no match, nothing is selected.
            For i = 0 To UBound(tListaMateriali_WaterJet.sMaterialFile)
                If tListaMateriali_WaterJet.sMaterialName(i) = sSelectedMaterialName Then
                    lbMateriali.SelectedIndex = i
                    .Focus()
                    Application.DoEvents()
                    Exit For
                End If
            Next
        End With

    End Sub

    Private Sub butChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butChiudi.Click
        Dim Risp As Boolean
        Dim szSalvaPathFileUSR As String
        Dim szSalvaPathFileFAC As String
        Dim szMainDorbeFen As String

        szMainDorbeFen = Application.ExecutablePath

        ' Copies of the current USR/FAC paths, held before the modified files are handled.
        szSalvaPathFileUSR = szPathFileUSR_WaterJet
        szSalvaPathFileFAC = szPathFileFAC_WaterJet


        'NEW 29.07.2010

        Risp = WizEliminaRipristinaFilesModificati()

        Dim shPath As String

        shPath = My.Application.Info.DirectoryPath & "\WaitDorbeFen.exe"
        ' Shell returns without waiting, so the form closes while WaitDorbeFen.exe starts from the
        ' program folder.
        Shell(shPath, 1)
        Me.Close()

        frmWaterJet1.Visible = True

    End Sub

    ''' <summary>
    ''' Deletes the selected material after confirmation, unless it is the only entry or the
    ''' material loaded in the main form; each of those two cases only shows a message.
    ''' </summary>
    Private Sub butEliminaDb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butEliminaDb.Click
        Dim Index As Integer
        Dim nSelMatScavDx As Integer
        Dim sSelMatName As String
        Dim sMatName As String
        Dim i As Integer, j As Integer
        Dim sMatPath As String, sPath As String
        Dim sPathFAC As String
        Dim szFile As String
        Dim dirPath As String
        Dim sTarget As String
        Dim sPathFileFAC_SPOS As String
        Dim sRecoveryFolder As String

        Dim Risp As DialogResult

        nSelMatScavDx = lbMateriali.SelectedIndex

        sSelMatName = lbMateriali.Text()

        With lbMateriali
            If .Items.Count = 1 Then
                ' Message 12 is shown when a single material remains, so the list is never
                ' emptied.
                nMsgMode = 12
                frmWizardMsgBox_WaterJet.ShowDialog()

            ' A material that the main form is using cannot be deleted; message 2 names it.
            ElseIf .Text = frmWaterJet1.txtMateriale.Text Then
                nMsgMode = 2
                tWizardMsgBoxTesti_WaterJet.sMateriale = frmWaterJet1.txtMateriale.Text
                frmWizardMsgBox_WaterJet.ShowDialog()

            Else
                nMsgMode = 10
                tWizardMsgBoxTesti_WaterJet.sMateriale = lbMateriali.Text

                Risp = frmWizardMsgBox_WaterJet.ShowDialog()

                ' Only a No answer cancels; any other result goes on with the deletion.
                If Risp = DialogResult.No Then
                    Exit Sub
                End If

                'motivo del problema esiste lo stesso errore vedi (salva con nome)
                lbMateriali.SelectedIndex = nSelMatScavDx

                ' Scans by name, so every entry with the selected name gets its files moved.
                For i = 0 To UBound(tListaMateriali_WaterJet.sMaterialName)

                    'NEW 26.07.2010
                    If tListaMateriali_WaterJet.sMaterialName(i) = sSelMatName Then

                        sMatPath = tListaMateriali_WaterJet.sMaterialFile(i)

                        'NEW 26.07.2010
                        sPathFAC = sMatPath
                        ' The FAC file is the USR path with its extension swapped, e.g. "...\DB
                        ' Acciaio.USR" becomes "...\DB Acciaio.FAC".
                        Index = InStrRev(sPathFAC, ".USR")
                        Mid(sPathFAC, Index) = ".FAC"

                        sPath = sMatPath
                        Index = InStrRev(sPath, "\")
                        ' RECOVERY is a sibling folder in the material file's own directory,
                        ' created on first use.
                        sRecoveryFolder = Mid(sPath, 1, Index) & "RECOVERY"
                        If Dir(sRecoveryFolder, FileAttribute.Directory) = "" Then
                            MkDir(sRecoveryFolder)
                        End If

                        Index = InStrRev(sMatPath, "\")

                        szFile = Mid(sMatPath, Index + 1)
                        sTarget = sRecoveryFolder & "\" & szFile
                        ' Read-only is cleared so the move can go through. A file with this name
                        ' already in RECOVERY is replaced.
                        SetAttr(sMatPath, FileAttribute.Normal)
                        My.Computer.FileSystem.MoveFile(sMatPath, sTarget, True)

                        'NEW
                        Index = InStrRev(szFile, ".USR")
                        Mid(szFile, Index) = ".FAC"
                        sPathFileFAC_SPOS = sRecoveryFolder & "\" & szFile
                        ' A missing FAC file is skipped; only the USR file is required.
                        If Dir(sPathFAC, FileAttribute.Normal) <> "" Then
                            SetAttr(sPathFAC, FileAttribute.Normal)
                            My.Computer.FileSystem.MoveFile(sPathFAC, sPathFileFAC_SPOS, True)
                        End If

                        Dim sLangID As String
                        sPath = My.Application.Info.DirectoryPath & "\LANGUAGES\"

                        Dim sMatPathNew As String
                        With tLangID_WaterJet
                            ' Every language folder holds its own material list file, named
                            ' DbMaterialiWater plus the language ID from its third character on.
                            For j = 0 To UBound(.sLangID)
                                sLangID = Mid(.sLangID(j), 3)
                                sMatPath = sPath & .sLangID(j) & "\" & "DbMaterialiWater" & sLangID
                                sMatPathNew = sPath & .sLangID(j) & "\" & "RECOVERY\" & "DbMaterialiWater" & sLangID
                                ' The language file is backed up to RECOVERY only when no copy is
                                ' there yet, so RECOVERY keeps the oldest version.
                                If Dir(sMatPathNew, FileAttribute.Normal) = "" Then
                                    My.Computer.FileSystem.CopyFile(sMatPath, sMatPathNew)
                                End If
                                ' Key is MAT_ plus the two-digit ID at the selected index (ID 7
                                ' gives "MAT_07"); this relies on list index matching array index.
                                Call EliminaRecordMateriale_WaterJet(sMatPath, "MAT_" & VB6.Format(tListaMateriali_WaterJet.nMaterialID(lbMateriali.SelectedIndex), "00"))
                            Next j
                        End With

                    End If

                Next i

                ' Clearing the name makes the refresh reselect the main form's material, because
                ' the deleted name no longer exists.
                Me.sSelectedMaterialName = ""

                ' The shared list is saved before the refresh, which reads it back.
                Call MemorizzaListaDbMateriali_WaterJet()

                Call WizShowListaMateriali_WaterJet()

            End If
        End With

    End Sub

    ''' <summary>
    ''' Clones the selected material under a new name and ID, registers it in all language files,
    ''' rewrites the IDs inside the clone, then opens the thickness step on it.
    ''' </summary>
    Private Sub butCopiaDb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCopiaDb.Click
        Dim IndexMat As Integer
        Dim i As Integer
        Dim szPathFileFacTmp As String
        Dim szPathFileUsrTmp As String
        Dim Newfile As System.IO.StreamWriter
        Dim Olefile As System.IO.StreamReader
        Dim sTmp As String
        Dim sPath As String
        Dim MatID As Integer
        Dim nRet As Integer
        Dim vMatSpess As Object
        Dim Risp As DialogResult
        Dim szNewMaterialName_ITA As String
        Dim szNewMaterialName_LANG As String
        Dim nElementi As Integer
        Dim i_mod As Integer

        Dim bRet As Boolean
        Dim nCodMat As Integer

        'Update 06/11/2006 V2.19 Fine

        bRet = WizEliminaFilesSalvati()

        ' Nothing is copied unless WizEliminaFilesSalvati returns True.
        If bRet = False Then
            Exit Sub
        End If

        'Update 06/11/2006 V2.19 Fine

        IndexMat = TrovaIdMaterialeLibero()

        szNewMaterialName_LANG = ""
        szNewMaterialName_ITA = ""

        If IndexMat = -1 Then
            'Messaggio da inserire per fare sapere all'operatore che
            'Il numero massimo di materiali di 100 e stato raggiunto perche' controllo gia' fatto
            nMsgMode = 3
            frmWizardMsgBox_WaterJet.ShowDialog()
        Else

            Risp = frmWizardInputNuovoMateriale_WaterJet.ShowDialog

            If Risp = DialogResult.OK Then
                szNewMaterialName_ITA = WizArrayNewMaterialName(0)
                ' The list shows the name in the current language; nLangID values outside 0 to 5
                ' leave it empty. The Italian name, entry 0, always names the file.
                Select Case nLangID
                    Case 0
                        szNewMaterialName_LANG = WizArrayNewMaterialName(0)
                    Case 1
                        szNewMaterialName_LANG = WizArrayNewMaterialName(1)
                    Case 2
                        szNewMaterialName_LANG = WizArrayNewMaterialName(2)
                    Case 3
                        szNewMaterialName_LANG = WizArrayNewMaterialName(3)
                    Case 4
                        szNewMaterialName_LANG = WizArrayNewMaterialName(4)
                    Case 5
                        szNewMaterialName_LANG = WizArrayNewMaterialName(5)
                End Select
            Else
                Exit Sub
            End If

            'Ricerco il nome da cambiare nel tmp del Materiale

            'Home\DorbefenJet\DbWaterJet\DB materiale.USR

            'Full Path of File
            szPathFileUsrTmp = tListaMateriali_WaterJet.sMaterialFile(lbMateriali.SelectedIndex)

            ' New USR path in the program's DbWaterJet folder, e.g. Italian name "Rame" gives
            ' "...\DbWaterJet\DB Rame.USR".
            szPathFileFacTmp = My.Application.Info.DirectoryPath & "\DbWaterJet\" & "DB " & szNewMaterialName_ITA & ".USR"

            With tListaMateriali_WaterJet
                ' The three parallel arrays grow by one together so an index addresses the same
                ' material in each.
                i = UBound(.sMaterialName)
                ReDim Preserve .nMaterialID(i + 1)
                ReDim Preserve .sMaterialName(i + 1)
                ReDim Preserve .sMaterialFile(i + 1)
                .nMaterialID(i + 1) = IndexMat
                .sMaterialName(i + 1) = szNewMaterialName_LANG
                .sMaterialFile(i + 1) = szPathFileFacTmp

                'Aggiorno l'Id per materiale selezionato
                'Nella pagina avanti e' lo stesso sia per Mat che per Spess
                .nIndexMat = lbMateriali.SelectedIndex + 1
            End With

            With tLangID_WaterJet
                For i = 0 To UBound(.sLangID)

                    ' The i-th language receives the i-th name from the input dialog, with the new
                    ' ID as its key.
                    Call AggiungeRecordMateriale_WaterJet(.sLangID(i), "DbMaterialiWater", WizArrayNewMaterialName(i), IndexMat)

                Next i
            End With

            'Leggo dal file USR


            Olefile = New System.IO.StreamReader(szPathFileUsrTmp)   'File originale in lettura
            ' The clone is written as ASCII, so any character outside ASCII is stored as "?". An
            ' existing file at this path is overwritten.
            Newfile = New System.IO.StreamWriter(szPathFileFacTmp, False, System.Text.Encoding.ASCII) 'File Backup

            sTmp = Olefile.ReadLine

            Do Until sTmp Is Nothing
                Newfile.Write(sTmp & vbCrLf)
                sTmp = Olefile.ReadLine

            Loop

            Olefile.Close()
            Newfile.Close()

            ' These INI writes run after the stream is closed, so they act on the finished copy
            ' and stamp it as a user material with its own MAT_nn ID.
            nRet = WritePrivateProfileString("Info", "Versione", " User", szPathFileFacTmp)

            sTmp = "MAT_" & VB6.Format(IndexMat, "00")

            nRet = WritePrivateProfileString("Materiale", "ID_MATERIALE", sTmp, szPathFileFacTmp)

            Dim sItem As String

            'Leggo le caratteristiche di spessore
            sTmp = Space(256)
            ' Item holds the comma-separated list of thickness keys used below as
            ' "Spessore_<key>".
            nRet = GetPrivateProfileString("Spessore", "Item", "", sTmp, 256, szPathFileFacTmp)
            sTmp = Trim(sTmp)
            ' Drops the last character left after trimming the 256-character buffer, the
            ' terminator the read leaves after the value, before splitting.
            sTmp = Mid(sTmp, 1, Len(sTmp) - 1)
            vMatSpess = Split(sTmp, ",")

            For i = 0 To UBound(vMatSpess)
                vMatSpess(i) = Trim(vMatSpess(i))
            Next

            'uso la vMatSpess(i)

            Dim IndexSpess As Integer

            'Modifica del path dei file usr-fac
            For i = 0 To UBound(vMatSpess)

                sTmp = Space(256)
                sItem = "Spessore_" & vMatSpess(i)
                nRet = GetPrivateProfileString("Dati Spessori", sItem, "", sTmp, 256, szPathFileFacTmp)

                ' Each thickness entry carries the material ID in the two characters right after
                ' "H3"; with ID 5 they become "05".
                IndexSpess = InStr(sTmp, "H3")

                Mid(sTmp, IndexSpess + 2) = VB6.Format(IndexMat, "00")

                nRet = WritePrivateProfileString("Dati Spessori", sItem, sTmp, szPathFileFacTmp)

            Next i

            With tWizListaProcessiPerMateriale_WaterJet

                ' Lets the process loader tag the loaded data with the new material's key.
                .sMatID = "MAT_" & VB6.Format(IndexMat, "00")

            End With

            Call MemorizzaListaDbMateriali_WaterJet()

            ' Reads the process and thickness data from the new file for the next wizard step.
            Call MemorizzaProcessiSpessoriDatiPerMateriale_WaterJet(szPathFileFacTmp)  '21.07.2010


            Call WizShowListaMateriali_WaterJet()

            With lbMateriali

                Dim MaxItems As Integer
                Dim i_H As Integer

                MaxItems = UBound(tListaMateriali_WaterJet.sMaterialFile)

                ' Selects the new entry by its displayed name; the first match wins when names
                ' repeat.
                For i_H = 0 To MaxItems
                    If tListaMateriali_WaterJet.sMaterialName(i_H) = szNewMaterialName_LANG Then
                        lbMateriali.SelectedIndex = i_H
                        Application.DoEvents()
                        Exit For
                    End If
                Next

            End With

            sMaterNameSelWiz = lbMateriali.Text


            ' Points the global USR path at the clone and derives the FAC path by swapping ".USR"
            ' for ".FAC".
            szPathFileUSR_WaterJet = szPathFileFacTmp
            szPathFileFAC_WaterJet = szPathFileUSR_WaterJet
            Dim Pos As Integer

            Pos = InStrRev(szPathFileFAC_WaterJet, ".USR")
            Mid(szPathFileFAC_WaterJet, Pos) = ".FAC"

            bWizNewMaterialAdded = True

        End If

        ' Copy and Delete stay disabled for the rest of this wizard run; only Load turns them on
        ' again.
        With butCopiaDb
            .Enabled = False
            .BackColor = SystemColors.ControlDarkDark
            .ForeColor = SystemColors.ControlText
        End With

        With butEliminaDb
            .Enabled = False
            .BackColor = SystemColors.ControlDarkDark
            .ForeColor = SystemColors.ControlText
        End With

        frmWizardSelSpessore_WaterJet.ShowDialog()
        ' The next step ends hidden, and under Mono a modal dialog that ends so leaves this form disabled,
        ' which the next ShowDialog of it refuses.
        Me.Enabled = True

    End Sub

    ''' <summary>
    ''' Sets the global USR/FAC paths to the selected material and prepares thickness data before
    ''' opening the thickness dialog.
    ''' </summary>
    Private Sub butNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butNext.Click
        Dim nSpess As Short
        Dim szPathFileUSRTmp As String
        Dim szPathFileFACTmp As String
        Dim nPos As Integer
        Dim sNewPathFacMaterial As String
        Dim nID As Integer
        Dim sTmp As String

        'salva 14.09.2009 VB5 compatibiltia
        szPathFileUSRTmp = szPathFileUSR_WaterJet
        szPathFileFACTmp = szPathFileFAC_WaterJet

        szPathFileUSR_WaterJet = tListaMateriali_WaterJet.sMaterialFile(lbMateriali.SelectedIndex)
        szPathFileFAC_WaterJet = szPathFileUSR_WaterJet

        ' Replaces the last three characters, e.g. "...\DB Ferro.USR" becomes "...\DB Ferro.FAC";
        ' this assumes a three-letter extension.
        Mid(szPathFileFAC_WaterJet, Len(szPathFileFAC_WaterJet) - 2, 3) = "FAC"

        With tWizListaProcessiPerMateriale_WaterJet

            ' A different material starts from its first thickness; the main form's own material
            ' keeps the thickness already shown there.
            If frmWaterJet1.txtMateriale.Text <> lbMateriali.Text Then

                'lel Import/Export
                nPos = InStrRev(szPathFileUSR_WaterJet, "\")
                sTmp = Mid(szPathFileUSR_WaterJet, nPos + 1)

                sMaterNameSelWiz = lbMateriali.Text
                .sMaterialeAttuale = sMaterNameSelWiz


                ' Stops at the entry whose name matches, leaving nID as that material's ID.
                For nPos = 0 To UBound(tListaMateriali_WaterJet.nMaterialID)
                    nID = CInt(tListaMateriali_WaterJet.nMaterialID(nPos))

                    If sMaterNameSelWiz = tListaMateriali_WaterJet.sMaterialName(nPos) Then
                        Exit For
                    End If

                Next

                .sMatID = "MAT_" & VB6.Format(nID, "00")

                'NEW 23.07.2010
                Call MemorizzaProcessiSpessoriDatiPerMateriale_WaterJet(szPathFileUSR_WaterJet)

                ' Entry 0 of the freshly loaded thickness list becomes the current thickness.
                sSpessNameSelWiz = .sSpessoriName(0)
                .sSpessoreAttuale = sSpessNameSelWiz

                .nIndexSpessoreAttuale = CInt(.sSpessoriIndex(0))

            Else

                'lel Import/Export
                nPos = InStrRev(szPathFileUSR_WaterJet, "\")
                sTmp = Mid(szPathFileUSR_WaterJet, nPos + 1)

                sMaterNameSelWiz = lbMateriali.Text
                sSpessNameSelWiz = frmWaterJet1.txtSpessore.Text
                .sSpessoreAttuale = sSpessNameSelWiz
                ' Finds the thickness index by matching the main form's thickness name; -1 when no
                ' name matches.
                nSpess = TrovaIdSpessore()

                .nIndexSpessoreAttuale = nSpess
                tListaSpessoriPerMateriale_WaterJet.nIndexSpes = nSpess

                'SALVA 14.09.2009 VB5 compatibilita
                tArray_WaterJet.ArraySpessori(tListaSpessoriPerMateriale_WaterJet.nIndexSpes) = frmWaterJet1.txtSpessore.Text
                .sMaterialeAttuale = sMaterNameSelWiz

                ' Reloads this material's thickness list from its USR file with the chosen
                ' thickness set.
                Call WizMemorizzaListaSpessoriPerMateriale_WaterJet(szPathFileUSR_WaterJet)

            End If

        End With

        frmWizardSelSpessore_WaterJet.ShowDialog()
        ' Under Mono this form is left disabled here too (see above).
        Me.Enabled = True

    End Sub

    ''' <summary>
    ''' The navigation buttons give the list focus and send it keystrokes, so its own keyboard
    ''' handling moves the selection; SendWait blocks until the keys are processed.
    ''' </summary>
    Private Sub butHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butHome.Click

        lbMateriali.Focus()
        ' Ctrl+Home goes to the first item; Ctrl+End, below, goes to the last.
        SendKeys.SendWait("^{HOME}")

        Application.DoEvents()
    End Sub

    Private Sub butSU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSU.Click
        lbMateriali.Focus()
        SendKeys.SendWait("{PGUP}")

        Application.DoEvents()
    End Sub

    Private Sub butGIU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butGIU.Click
        lbMateriali.Focus()
        SendKeys.SendWait("{PGDN}")

        Application.DoEvents()
    End Sub

    Private Sub butEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butEnd.Click
        lbMateriali.Focus()
        SendKeys.SendWait("^{END}")

        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Reads localized captions from the message file, section WaterJet for this form's buttons and
    ''' title and InComune for the shared navigation buttons, with Italian defaults.
    ''' </summary>
    Public Sub LeggiFileTestiMateriali_WaterJet()

        Dim nRet As Integer
        Dim sSezione As String, sDefault As String
        Dim sTmp As String

        sSezione = "WaterJet"

        'Titolo della Form
        sDefault = "materiali presenti"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSezione, "labCaptionMaterialiPresenti", sDefault, sTmp, 256, szMsgFilePathDorbeFen)
        ' Each value is trimmed and its last character dropped, the same clean-up as the INI reads
        ' in the copy handler.
        sTitleText = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)

        'Pulsante Elimina
        sDefault = "Elimina"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSezione, "butEliminaDb", sDefault, sTmp, 256, szMsgFilePathDorbeFen)
        butEliminaDb.Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)

        'Pulsante Copia
        sDefault = "Copia"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSezione, "butCopiaDb", sDefault, sTmp, 256, szMsgFilePathDorbeFen)
        butCopiaDb.Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)

        'Pulsante Prossimo
        sDefault = "Prossimo"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSezione, "butNext", sDefault, sTmp, 256, szMsgFilePathDorbeFen)
        butNext.Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)


        'Pulsante Annulla
        sDefault = "Annulla"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSezione, "butChiudi", sDefault, sTmp, 256, szMsgFilePathDorbeFen)
        butChiudi.Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)

        sSezione = "InComune"

        'ButHome
        sDefault = "Home"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSezione, "butHome", sDefault, sTmp, 256, szMsgFilePathDorbeFen)
        butHome.Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)

        'ButEnd
        sDefault = "End"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSezione, "butEnd", sDefault, sTmp, 256, szMsgFilePathDorbeFen)
        butEnd.Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)

        'ButSU
        sDefault = "Sù"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSezione, "butSU", sDefault, sTmp, 256, szMsgFilePathDorbeFen)
        butSU.Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)

        'ButGIU
        sDefault = "Giù"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSezione, "butGIU", sDefault, sTmp, 256, szMsgFilePathDorbeFen)
        butGIU.Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)

    End Sub

    ''' <summary>
    ''' Rewrites a language file without every line that contains sMatName, using a temporary
    ''' $$$.TMP in the same folder.
    ''' </summary>
    Private Sub EliminaRecordMateriale_WaterJet(ByVal sSourceFile As String, ByVal sMatName As String)
        Dim sPath As String
        Dim PathFileBackUp As String
        Dim Olefile As System.IO.StreamReader   'Dichiaro il file in lettura
        Dim Newfile As System.IO.StreamWriter   'Dichiaro il file di backup
        Dim Index As Integer
        Dim sTmp As String

        'NEW 1.07.2010 English Version

        Index = InStrRev(sSourceFile, "\")
        PathFileBackUp = Mid(sSourceFile, 1, Index) & "$$$.TMP"

        ' Clears read-only on both files so the source can be deleted and the temporary file
        ' overwritten.
        If Dir(sSourceFile, FileAttribute.Normal) <> "" Then
            SetAttr(sSourceFile, FileAttribute.Normal)
        End If
        If Dir(PathFileBackUp, FileAttribute.Normal) <> "" Then
            SetAttr(PathFileBackUp, FileAttribute.Normal)
        End If


        'read
        Olefile = New System.IO.StreamReader(sSourceFile) 'File originale in lettura

        'write
        Newfile = New System.IO.StreamWriter(PathFileBackUp, False, System.Text.Encoding.Unicode) 'File Backup

        sTmp = Olefile.ReadLine

        Do Until sTmp Is Nothing
            'Cerco Nome del materiale
            'Se diverso scrivo su file backup

            Index = InStr(sTmp, sMatName, vbTextCompare)

            If Index = 0 Then
                sTmp = sTmp & vbCrLf
                Newfile.Write(sTmp)
            End If

            sTmp = Olefile.ReadLine

        Loop

        'Chiudo i file aperti
        Olefile.Close()
        Newfile.Close()

        'Cancello il file originale ed uso questo nuovo file

        Kill(sSourceFile)
        Rename(PathFileBackUp, sSourceFile)

    End Sub

    ''' <summary>
    ''' Tests the candidates 0, 1, 2 ... 99 against all material IDs and returns the first one not
    ''' in use; with IDs 0, 1 and 3 taken it returns 2.
    ''' </summary>
    Private Function TrovaIdMaterialeLibero() As Short
        'Finche' trovo identico non esco
        ' sarà valido per il prossimo Materiale
        Dim IdMat As Integer
        Dim Index As Integer
        Dim i As Integer
        Dim Stop_Flag As Boolean
        Dim IdTmp As Integer

        IdMat = -1

        For Index = 0 To 99

            Stop_Flag = False

            For i = 0 To UBound(tListaMateriali_WaterJet.nMaterialID)

                IdTmp = CInt(tListaMateriali_WaterJet.nMaterialID(i))

                If Index = IdTmp Then
                    Stop_Flag = True
                    Exit For
                End If

            Next

            If Stop_Flag = False Then

                'Ho Trovato!!!!
                IdMat = Index
                GoTo Trovato

            End If

        Next


Trovato:
        TrovaIdMaterialeLibero = IdMat

        Exit Function


    End Function

    ''' <summary>
    ''' Returns the stored index of the first thickness whose name equals sSpessoreAttuale, or -1 if
    ''' none does.
    ''' </summary>
    Private Function TrovaIdSpessore() As Short
        Dim IdSpess As Integer
        Dim i As Integer
        Dim Stop_Flag As Boolean
        Dim IdTmp As Integer

        IdSpess = -1

        With tWizListaProcessiPerMateriale_WaterJet

            For i = 0 To UBound(.sSpessoriName)

                Stop_Flag = False

                If .sSpessoriName(i) = .sSpessoreAttuale Then
                    IdSpess = CInt(.sSpessoriIndex(i))

                    Stop_Flag = True
                    Exit For
                End If

            Next i

        End With


        TrovaIdSpessore = IdSpess

        Exit Function


    End Function

    ''' <summary>
    ''' Appends "MAT_&lt;id&gt;=&lt;name&gt;" to one language's material file, after backing the
    ''' file up once to that language's RECOVERY folder.
    ''' </summary>
    Private Sub AggiungeRecordMateriale_WaterJet(ByVal sLangID As String, ByVal sSourceFile As String, ByVal sMaterialName As String, ByVal sMaterialID As String)
        Dim sPath As String
        Dim PathFileBackUp As String
        Dim Newfile As System.IO.StreamWriter
        Dim Olefile As System.IO.StreamReader
        Dim sTmp As String
        Dim Index As Integer

        'NEW 1.07.2010 English Version
        sPath = My.Application.Info.DirectoryPath & "\LANGUAGES\" & sLangID & "\" & sSourceFile & Mid(sLangID, 3)
        Index = InStrRev(sPath, "\")
        PathFileBackUp = Mid(sPath, 1, Index) & "$$$.TMP"

        If Dir(sPath, FileAttribute.Normal) <> "" Then
            SetAttr(sPath, FileAttribute.Normal)
        End If
        If Dir(PathFileBackUp, FileAttribute.Normal) <> "" Then
            SetAttr(PathFileBackUp, FileAttribute.Normal)
        End If

        Dim Path_REC As String
        Dim PathFileBackUp_REC As String

        Path_REC = My.Application.Info.DirectoryPath & "\LANGUAGES\" & sLangID & Mid(sLangID, Index) & "\" & "RECOVERY"
        If Dir(Path_REC, FileAttribute.Directory) = "" Then
            MkDir(Path_REC)
        End If
        PathFileBackUp_REC = Path_REC & "\" & sSourceFile & Mid(sLangID, 3)

        SetAttr(sPath, FileAttribute.Normal)
        ' An existing RECOVERY copy is kept, so the backup holds the oldest version.
        If Dir(PathFileBackUp_REC, FileAttribute.Normal) = "" Then
            My.Computer.FileSystem.CopyFile(sPath, PathFileBackUp_REC)
        End If

        Olefile = New System.IO.StreamReader(sPath) 'File originale in lettura
        Newfile = New System.IO.StreamWriter(PathFileBackUp, False, System.Text.Encoding.Unicode) 'File Backup

        sTmp = Olefile.ReadLine

        Do Until sTmp Is Nothing
            Newfile.Write(sTmp & vbCrLf)
            sTmp = Olefile.ReadLine
        Loop

        'Scrivo nel File il nuovo materiale

        sTmp = "MAT_" & VB6.Format(sMaterialID, "00") & "=" & sMaterialName & vbCrLf
        Newfile.Write(sTmp)

        Olefile.Close()
        Newfile.Close()

        'Cancello il file originale ed uso questo nuovo file
        Kill(sPath)
        ' The rebuilt file, all old lines plus the new one, replaces the original.
        Rename(PathFileBackUp, sPath)

    End Sub


    ''' <summary>
    ''' Remembers the clicked name so the next rebuild reselects it.
    ''' </summary>
    Private Sub lbMateriali_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbMateriali.Click

        sSelectedMaterialName = lbMateriali.Text

    End Sub


    ''' <summary>
    ''' Selected rows get a white background with bold black text, the others the default
    ''' background; every row gets a black border.
    ''' </summary>
    Private Sub lbMateriali_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles lbMateriali.DrawItem
        ' Check whether the index is valid or not
        If e.Index < 0 Then Exit Sub

        'Accedo alla lista
        'Assegno testo corrente alla variabile stExisting

        Dim stExisting As String = lbMateriali.Items(e.Index).ToString

        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then

            e.Graphics.FillRectangle(Brushes.White, e.Bounds)

            ' Now Draw the text
            Using boldFont As New Font(e.Font, FontStyle.Bold)
                e.Graphics.DrawString(stExisting, boldFont, Brushes.Black, e.Bounds)
            End Using

        Else

            e.DrawBackground()

            ' Now Draw the text

            e.Graphics.DrawString(stExisting, e.Font, Brushes.Black, e.Bounds)

        End If

        Dim BlackPen As Pen = New Pen(Color.Black)

        e.Graphics.DrawRectangle(BlackPen, e.Bounds)
        BlackPen.Dispose()


    End Sub
End Class
