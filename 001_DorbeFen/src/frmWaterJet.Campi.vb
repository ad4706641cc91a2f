' Event handlers for the water-jet parameter form, which keep the text boxes in step with shared
' module state. Process, thickness, quality and start-type boxes cannot be typed into; a click or
' Enter opens a selection dialog, and results come back through shared variables such as
' sParamSelezionato and nIndexParamSelezionato. Numeric boxes pass keystrokes through
' TxtFieldCharManage_WaterJet, block keys while bPermettiModificaDati is False, refill "0" when
' left empty, and recheck colour through CheckAndSetForeColor_WaterJet on every text change.
' Choosing a process or thickness reloads tables with LeggiFileTabelle_WaterJet and then
' VisualizzaArrayDatiUSR_WaterJet, and bAggiornamentoInCorso lets the thickness handler skip
' saving during that reload. Option Compare Text makes the material and thickness string matches
' below case-insensitive.
Option Compare Text
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Imports System.Windows.Forms
Partial Friend Class frmWaterJet
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the process picker and, on a valid choice, splits the returned "H&lt;process&gt; -
    ''' &lt;material&gt; - &lt;thickness&gt;mm" string into its parts, points the USR and FAC table
    ''' paths at the matching material, and reloads the displayed data.
    ''' </summary>
    Private Sub txtProcesso_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProcesso.Click

        ' The water-jet process list is rebuilt first, so ListaProcessi_WaterJet is current when
        ' it is copied into the shared list the dialog shows.
        MemorizzaListaProcessiPerTuttiMateriali_WaterJet()

        ' The current selection is built in the same "H... - ... - ...mm" shape that is parsed
        ' below after the dialog closes.
        sParamSelezionato = "H" & txtProcesso.Text & " - " & txtMateriale.Text & " - " & txtSpessore.Text & "mm"

        ListaProcessi = VB6.CopyArray(ListaProcessi_WaterJet)
        frmSelezionaProcessi.ShowDialog()

        ' An empty sParamSelezionato or nIndexParamSelezionato after the dialog counts as no
        ' choice, and nothing is changed.
        If sParamSelezionato <> "" And nIndexParamSelezionato <> "" Then
            Dim szMaterial, szSubMat, szThickness, szPATHNAME As String
            Dim nIndexMat, nPos As Short

            ' Held True until the reload ends; txtSpessore_TextChanged reads it and skips
            ' SalvaProcessoAttuale_WaterJet while it is set.
            bAggiornamentoInCorso = True

            ' Takes characters 2 to 6, dropping the leading "H", so the process code is assumed to
            ' be five characters: "H12345 - STEEL - 10mm" gives "12345".
            szMaterial = Mid(sParamSelezionato, 2, 5) ''togliere H

            ' Skips the first 9 characters ("H" + 5 + " - "); with the example this leaves "STEEL
            ' - 10mm".
            szThickness = Mid(sParamSelezionato, 10)
            nPos = InStr(szThickness, " - ")
            ' The material is everything before the first " - ": InStr gives 6, Mid(...,1,6) is
            ' "STEEL ", and Trim gives "STEEL".
            szSubMat = Trim(Mid(szThickness, 1, nPos))
            ''pulizia delle variabili da togliere
            nPos = InStr(szThickness, "mm")
            ' The Mid statement overwrites in place without changing the length: "STEEL - 10mm"
            ' becomes "STEEL - 10  ", and the dash at 7 then becomes a space.
            Mid(szThickness, nPos) = "  "
            nPos = InStr(szThickness, "-")
            Mid(szThickness, nPos) = " "
            ' Keeps everything from two past the dash: Mid(...,9) of "STEEL   10  " is "10  ",
            ' trimmed to "10".
            szThickness = Trim(Mid(szThickness, nPos + 2))
            ''ricerca indice materiale
            With tListaMateriali_WaterJet
                ' Linear search for the material name; if nothing matches, nIndexMat keeps its
                ' default 0, so the first material's file is used.
                For nPos = 0 To UBound(.sMaterialName)
                    If szSubMat = .sMaterialName(nPos) Then
                        nIndexMat = nPos
                        Exit For
                    End If
                Next
            End With

            tArray_WaterJet.FunzioneH = szMaterial
            tArray_WaterJet.ValueSpessore = szThickness
            tListaMateriali_WaterJet.nIndexMat = nIndexMat
            szPathFileUSR_WaterJet = tListaMateriali_WaterJet.sMaterialFile(nIndexMat)
            szPathFileFAC_WaterJet = szPathFileUSR_WaterJet
            ' The FAC path is the USR path with its last three characters overwritten, so a name
            ' ending ".USR" becomes the same name ending ".FAC".
            Mid(szPathFileFAC_WaterJet, Len(szPathFileFAC_WaterJet) - 2, 3) = "FAC"

            ' Only the process code is shown in the box, not the full selection string.
            txtProcesso.Text = szMaterial
            ' The tables must be read before VisualizzaArrayDatiUSR_WaterJet shows them, because
            ' it displays the freshly loaded data.
            LeggiFileTabelle_WaterJet()
            VisualizzaArrayDatiUSR_WaterJet()

            bAggiornamentoInCorso = False
        End If

        ' Focus always returns to butWaterJet, so the read-only box never keeps the caret.
        butWaterJet.Focus()

    End Sub

    ''' <summary>
    ''' Enter opens the same picker as a mouse click.
    ''' </summary>
    Private Sub txtProcesso_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtProcesso.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        If KeyCode = System.Windows.Forms.Keys.Return Then

            txtProcesso_Click(txtProcesso, New System.EventArgs())

        Else
            KeyCode = 0
        End If
        butWaterJet.Focus()

    End Sub


    ''' <summary>
    ''' Every character is discarded (KeyAscii forced to 0 and Handled set), so the process can
    ''' change only through the dialog.
    ''' </summary>
    Private Sub txtProcesso_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtProcesso.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        KeyAscii = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True


    End Sub

    Private Sub txtQuantitaAbrasivoAlta_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtQuantitaAbrasivoAlta.Enter

    End Sub

    ''' <summary>
    ''' With bPermettiModificaDati False, SuppressKeyPress also cancels the KeyPress event, so no
    ''' character reaches the box or TxtFieldCharManage_WaterJet.
    ''' </summary>
    Private Sub txtQuantitaAbrasivoAlta_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtQuantitaAbrasivoAlta.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' Whatever code TxtFieldCharManage_WaterJet leaves in KeyAscii becomes the typed character; 0
    ''' discards the key.
    ''' </summary>
    Private Sub txtQuantitaAbrasivoAlta_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtQuantitaAbrasivoAlta.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TxtFieldCharManage_WaterJet(KeyAscii, txtQuantitaAbrasivoAlta)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' An emptied field is set back to "0" when focus leaves, which also fires TextChanged and so
    ''' rechecks its colour.
    ''' </summary>
    Private Sub txtQuantitaAbrasivoAlta_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtQuantitaAbrasivoAlta.Leave

        If txtQuantitaAbrasivoAlta.Text = "" Then
            txtQuantitaAbrasivoAlta.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Each field passes its own fixed number to CheckAndSetForeColor_WaterJet; here it is 12, for
    ''' the high-abrasive box 13, for kerf 14.
    ''' </summary>
    Private Sub txtQuantitaAbrasivoBassa_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtQuantitaAbrasivoBassa.TextChanged
        CheckAndSetForeColor_WaterJet(txtQuantitaAbrasivoBassa, 12)
    End Sub

    Private Sub txtQuantitaAbrasivoBassa_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtQuantitaAbrasivoBassa.Enter
    End Sub

    Private Sub txtQuantitaAbrasivoBassa_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtQuantitaAbrasivoBassa.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
        Else

        End If
    End Sub

    Private Sub txtQuantitaAbrasivoBassa_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtQuantitaAbrasivoBassa.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TxtFieldCharManage_WaterJet(KeyAscii, txtQuantitaAbrasivoBassa)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' After the quality dialog, copies the speed, radius speed and axis acceleration for the
    ''' chosen quality from the USR data into their boxes.
    ''' </summary>
    Private Sub txtQualitaTaglio_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtQualitaTaglio.Click
        Dim nIndex As Short
        With tArrayDati_WaterJet.USR
            If BIT_IN_Chk(4) = 1 Then

                frmWaterSelQualita.ShowDialog()

                ' Quality 1 to 5 maps to base slot 15 to 19; any other value leaves nIndex at 0,
                ' so slots 0, 5 and 10 would be shown.
                Select Case tQualitaTaglio.nIndex
                    Case 1 : nIndex = 16 - 1
                    Case 2 : nIndex = 17 - 1
                    Case 3 : nIndex = 18 - 1
                    Case 4 : nIndex = 19 - 1
                    Case 5 : nIndex = 20 - 1
                End Select

                ' The three values sit 5 slots apart per quality: quality 3 gives nIndex 17, so
                ' Dati(17), Dati(22) and Dati(27) are shown. Each assignment fires that box's
                ' TextChanged colour check, whose numbers 15, 20 and 25 are the quality-1 slots.
                txtVelocitaTaglio.Text = VB6.Format(.Dati(nIndex + 0), "0.000")
                txtVelocitaSuRaggio.Text = VB6.Format(.Dati(nIndex + 5), "0.00")
                txtAccelerazioneAssi.Text = VB6.Format(.Dati(nIndex + 10), "0.000")
            End If
        End With

        butWaterJet.Focus()

    End Sub

    Private Sub txtQualitaTaglio_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtQualitaTaglio.Enter
    End Sub

    Private Sub txtQualitaTaglio_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtQualitaTaglio.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
        Else

        End If

    End Sub

    Private Sub txtQualitaTaglio_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtQualitaTaglio.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TxtFieldCharManage_WaterJet(KeyAscii, txtQualitaTaglio)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    Private Sub txtQualitaTaglio_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtQualitaTaglio.Leave

        If txtQualitaTaglio.Text = "" Then
            txtQualitaTaglio.Text = "0"
        End If


    End Sub

    ''' <summary>
    ''' Any change to the thickness text first saves the current process (unless a reload is under
    ''' way), then records the new thickness, persists it to the config file and reloads the tables.
    ''' </summary>
    Private Sub txtSpessore_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSpessore.TextChanged
        Dim nIndexSpes As Short
        Dim szValue As String

        If bAggiornamentoInCorso = False Then
            ' The save runs before tArray_WaterJet.ValueSpessore is overwritten below.
            SalvaProcessoAttuale_WaterJet()
        End If
        tArray_WaterJet.ValueSpessore = txtSpessore.Text
        With tListaSpessoriPerMateriale_WaterJet
            ' Finds the thickness in the per-material list; if no entry matches, nIndexSpes keeps
            ' its previous value.
            For nIndexSpes = 0 To UBound(.sSpessoreValue)
                If txtSpessore.Text = .sSpessoreValue(nIndexSpes) Then
                    .nIndexSpes = nIndexSpes
                    Exit For
                End If
            Next
        End With
        ' MettiPunto is applied to the text before it is written under section "Generale", key
        ' "Spessore".
        szValue = MettiPunto((txtSpessore.Text))
        ScriviKeyFileConfig("Generale", "Spessore", szValue, szConfigFilePathWaterJet)
        LeggiFileTabelle_WaterJet()
        VisualizzaArrayDatiUSR_WaterJet()
    End Sub

    ''' <summary>
    ''' Opens the thickness picker with the current value preselected.
    ''' </summary>
    Private Sub txtSpessore_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSpessore.Click

        If BIT_IN_Chk(4) = 1 Then
            sParamSelezionato = txtSpessore.Text
            frmSelSpessoreWater.ShowDialog()
            If sParamSelezionato <> "" And nIndexParamSelezionato <> "" Then
                ' Setting Text runs txtSpessore_TextChanged (save, config write, reload) before
                ' the next line, so the dialog's index then overrides the one that handler found
                ' by searching.
                txtSpessore.Text = sParamSelezionato
                tListaSpessoriPerMateriale_WaterJet.nIndexSpes = nIndexParamSelezionato
            End If
        End If

        butWaterJet.Focus()


    End Sub

    ''' <summary>
    ''' On Enter the picker opens with no preselection, and nIndexSpes is left to the search in
    ''' txtSpessore_TextChanged; other keys change nothing.
    ''' </summary>
    Private Sub txtSpessore_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtSpessore.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        If KeyCode = System.Windows.Forms.Keys.Return AndAlso BIT_IN_Chk(4) = 1 Then
            sParamSelezionato = ""
            frmSelSpessoreWater.ShowDialog()

            If sParamSelezionato <> "" And nIndexParamSelezionato <> "" Then
                txtSpessore.Text = sParamSelezionato

            End If
        Else
            KeyCode = 0
        End If

        butWaterJet.Focus()

    End Sub

    ''' <summary>
    ''' Typing is blocked here as well; thickness changes only through the dialog.
    ''' </summary>
    Private Sub txtSpessore_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtSpessore.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        KeyAscii = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    Private Sub txtTipoInizioTaglio_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTipoInizioTaglio.TextChanged
        CheckAndSetForeColor_WaterJet(txtTipoInizioTaglio, 1)

    End Sub

    ''' <summary>
    ''' After the start-type dialog, turns the box red if the USR start settings differ from the
    ''' dialog's choice or from the FAC values, otherwise gives it the system window-text colour.
    ''' </summary>
    Private Sub txtTipoInizioTaglio_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTipoInizioTaglio.Click

        If BIT_IN_Chk(4) = 1 Then
            frmWaterSelTipo.ShowDialog()

            With tTipoInizioTaglio
                ' Dati(1) and Dati(2) are compared with the dialog's mode and standard index, and
                ' Dati(3) to Dati(8) with the FAC array. Or does not short-circuit, so every
                ' comparison is evaluated.
                If tArrayDati_WaterJet.USR.Dati(1) <> .nIndexMode Or tArrayDati_WaterJet.USR.Dati(2) <> .tStandard.nIndex Or tArrayDati_WaterJet.USR.Dati(3) <> tArrayDati_WaterJet.FAC.Dati(3) Or tArrayDati_WaterJet.USR.Dati(4) <> tArrayDati_WaterJet.FAC.Dati(4) Or tArrayDati_WaterJet.USR.Dati(5) <> tArrayDati_WaterJet.FAC.Dati(5) Or tArrayDati_WaterJet.USR.Dati(6) <> tArrayDati_WaterJet.FAC.Dati(6) Or tArrayDati_WaterJet.USR.Dati(7) <> tArrayDati_WaterJet.FAC.Dati(7) Or tArrayDati_WaterJet.USR.Dati(8) <> tArrayDati_WaterJet.FAC.Dati(8) Then
                    ' FromOle(255) is pure red; &H80000008 is the OLE system colour for window
                    ' text.
                    txtTipoInizioTaglio.ForeColor = System.Drawing.ColorTranslator.FromOle(255)
                Else
                    txtTipoInizioTaglio.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
                End If
            End With
        End If
        butWaterJet.Focus()

    End Sub

    ''' <summary>
    ''' Enter opens the dialog only when BIT_IN_Chk(4) is 1; any other key leaves through Exit Sub
    ''' without moving focus.
    ''' </summary>
    Private Sub txtTipoInizioTaglio_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtTipoInizioTaglio.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        If KeyCode = System.Windows.Forms.Keys.Return AndAlso BIT_IN_Chk(4) = 1 Then
            txtTipoInizioTaglio_Click(txtTipoInizioTaglio, New System.EventArgs())
        Else
            KeyCode = 0
            Exit Sub
        End If
        butWaterJet.Focus()


    End Sub

    Private Sub txtTipoInizioTaglio_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTipoInizioTaglio.Leave

    End Sub


    ''' <summary>
    ''' The field number for this box is 31, and 32 for txtAttesaScarico below.
    ''' </summary>
    Private Sub txtVelocitaInUscita_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaInUscita.TextChanged
        CheckAndSetForeColor_WaterJet(txtVelocitaInUscita, 31)

    End Sub

    Private Sub txtVelocitaInUscita_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaInUscita.Enter

    End Sub

    Private Sub txtVelocitaInUscita_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtVelocitaInUscita.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000


        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
        Else

        End If
    End Sub

    Private Sub txtAttesaScarico_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAttesaScarico.TextChanged
        CheckAndSetForeColor_WaterJet(txtAttesaScarico, 32)
    End Sub

    Private Sub txtAttesaScarico_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAttesaScarico.Enter
    End Sub

    Private Sub txtAttesaScarico_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAttesaScarico.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
        Else

        End If
    End Sub

    Private Sub txtVelocitaSuRaggio_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaSuRaggio.TextChanged
        CheckAndSetForeColor_WaterJet(txtVelocitaSuRaggio, 20)
    End Sub

    ''' <summary>
    ''' Passes the entry mode (1 for radius speed, 0 for cutting speed) and the label caption to
    ''' frmWaterSelValori through shared variables; this handler reads nothing back after the dialog
    ''' closes.
    ''' </summary>
    Private Sub txtVelocitaSuRaggio_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaSuRaggio.Click

        If BIT_IN_Chk(4) = 1 Then
            nDataEntryValue = 1
            sDataEntryText = labVelocitaSuRaggio.Text
            frmWaterSelValori.ShowDialog()
        End If
        butWaterJet.Focus()

    End Sub

    Private Sub txtVelocitaSuRaggio_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaSuRaggio.Enter

    End Sub


    ''' <summary>
    ''' Enter goes through the click handler, which itself checks BIT_IN_Chk(4); other keys do not
    ''' move focus.
    ''' </summary>
    Private Sub txtVelocitaSuRaggio_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtVelocitaSuRaggio.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Return Then
            txtVelocitaSuRaggio_Click(txtVelocitaSuRaggio, New System.EventArgs())
        Else
            KeyCode = 0
        End If
    End Sub

    Private Sub txtVelocitaSuRaggio_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVelocitaSuRaggio.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TxtFieldCharManage_WaterJet(KeyAscii, txtVelocitaSuRaggio)

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True

    End Sub

    Private Sub txtVelocitaSuRaggio_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaSuRaggio.Leave
        If txtVelocitaSuRaggio.Text = "" Then
            txtVelocitaSuRaggio.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Field number 15, the same as the quality-1 speed slot used by txtQualitaTaglio_Click.
    ''' </summary>
    Private Sub txtVelocitaTaglio_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaTaglio.TextChanged
        CheckAndSetForeColor_WaterJet(txtVelocitaTaglio, 15)
    End Sub

    ''' <summary>
    ''' Same dialog as txtVelocitaSuRaggio_Click, with entry mode 0.
    ''' </summary>
    Private Sub txtVelocitaTaglio_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaTaglio.Click

        If BIT_IN_Chk(4) = 1 Then

            nDataEntryValue = 0
            sDataEntryText = labVelocitaTaglio.Text
            frmWaterSelValori.ShowDialog()
            butWaterJet.Focus()
        End If
        butWaterJet.Focus()

    End Sub
    Private Sub txtVelocitaTaglio_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaTaglio.Enter

    End Sub

    Private Sub txtVelocitaTaglio_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtVelocitaTaglio.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Return Then

            txtVelocitaTaglio_Click(txtVelocitaTaglio, New System.EventArgs())
        Else
            KeyCode = 0
        End If
    End Sub

    ''' <summary>
    ''' An empty speed is restored to "0" on leaving, which reruns its colour check.
    ''' </summary>
    Private Sub txtVelocitaTaglio_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaTaglio.Leave
        If txtVelocitaTaglio.Text = "" Then
            txtVelocitaTaglio.Text = "0"
        End If

    End Sub

    Private Sub txtVelocitaTaglio_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVelocitaTaglio.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TxtFieldCharManage_WaterJet(KeyAscii, txtVelocitaTaglio)

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True

    End Sub

    ''' <summary>
    ''' Kerf keys go through TxtFieldCharManage_WaterJet just like the other numeric boxes.
    ''' </summary>
    Private Sub txtKerf_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKerf.TextChanged
        CheckAndSetForeColor_WaterJet(txtKerf, 14)
    End Sub

    Private Sub txtKerf_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKerf.Enter
    End Sub

    Private Sub txtKerf_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKerf.Leave
        If txtKerf.Text = "" Then
            txtKerf.Text = "0"
        End If


    End Sub

    Private Sub txtKerf_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtKerf.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TxtFieldCharManage_WaterJet(KeyAscii, txtKerf)

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True

    End Sub

    Private Sub txtQualitaTaglio_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtQualitaTaglio.TextChanged


    End Sub

    ''' <summary>
    ''' The start-type box rejects every typed character; its value comes only from frmWaterSelTipo.
    ''' </summary>
    Private Sub txtTipoInizioTaglio_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTipoInizioTaglio.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        KeyAscii = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True


    End Sub

    ''' <summary>
    ''' Pressure gets the same empty-to-"0" rule as the other numeric boxes.
    ''' </summary>
    Private Sub txtPressioneDiTaglio_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneDiTaglio.Leave
        If txtPressioneDiTaglio.Text = "" Then
            txtPressioneDiTaglio.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Field number 10 for this box.
    ''' </summary>
    Private Sub txtAnticipoOff_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAnticipoOff.TextChanged
        CheckAndSetForeColor_WaterJet(txtAnticipoOff, 10)
    End Sub

    ''' <summary>
    ''' The abrasive box rejects all typed characters.
    ''' </summary>
    Private Sub txtAbrasivo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAbrasivo.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        KeyAscii = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True

    End Sub

    ''' <summary>
    ''' Empty low-abrasive quantity becomes "0" on leaving, which fires its colour check with number
    ''' 12.
    ''' </summary>
    Private Sub txtQuantitaAbrasivoBassa_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtQuantitaAbrasivoBassa.Leave
        If txtQuantitaAbrasivoBassa.Text = "" Then
            txtQuantitaAbrasivoBassa.Text = "0"
        End If

    End Sub

    Private Sub txtQuantitaAbrasivoAlta_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtQuantitaAbrasivoAlta.TextChanged

        CheckAndSetForeColor_WaterJet(txtQuantitaAbrasivoAlta, 13)
    End Sub

    ''' <summary>
    ''' Handles txtVelocitaInUscita, and its TextChanged colour check (31) runs when "0" is put
    ''' back.
    ''' </summary>
    Private Sub txtVelocitainUscita_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaInUscita.Leave
        If txtVelocitaInUscita.Text = "" Then
            txtVelocitaInUscita.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Keys reach TxtFieldCharManage_WaterJet only when txtVelocitaInUscita_KeyDown has not
    ''' suppressed them.
    ''' </summary>
    Private Sub txtVelocitaInUscita_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVelocitaInUscita.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TxtFieldCharManage_WaterJet(KeyAscii, txtVelocitaInUscita)

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True

    End Sub
    ''' <summary>
    ''' Field number 25, matching the quality-1 acceleration slot.
    ''' </summary>
    Private Sub txtAccelerazioneAssi_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAccelerazioneAssi.TextChanged
        CheckAndSetForeColor_WaterJet(txtAccelerazioneAssi, 25)

    End Sub

    Private Sub txtAccelerazioneAssi_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAccelerazioneAssi.Enter

    End Sub

    ''' <summary>
    ''' Empty acceleration becomes "0", rerunning the colour check with 25.
    ''' </summary>
    Private Sub txtAccelerazioneAssi_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAccelerazioneAssi.Leave
        If txtAccelerazioneAssi.Text = "" Then
            txtAccelerazioneAssi.Text = "0"
        End If


    End Sub

    ''' <summary>
    ''' A 0 returned in KeyAscii marks the key as handled, so it never reaches the box.
    ''' </summary>
    Private Sub txtAccelerazioneAssi_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAccelerazioneAssi.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TxtFieldCharManage_WaterJet(KeyAscii, txtAccelerazioneAssi)

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True

    End Sub
End Class
