' Loads the captions of this plasma setup form from a text file and handles its generator tabs.
' Each tab stands for one generator: control arrays such as cbTipoTorcia or labKerf are indexed 1
' to 4 (tab index + 1), while ArrayGeneratori_Hyper is indexed from 0 (tab index).
' LeggiFileTesti_Plasma_Hyper must run before any tab is left, because the Deselecting handler
' uses the MsgDatiCambiati and MsgAttenzione texts it loads. Leaving a tab may save changed data,
' entering a tab whose generator is absent is refused, and a completed change stores the active
' generator and refreshes the combos and display. bAggiornamentoInCorso and IndexGeneratoreAttuale
' are the state shared across these handlers.
Option Compare Text
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmHyper
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills every caption, tab title and message string from szMsgFilePathDorbeFen, one
    ''' GetPrivateProfileStringW call per key. Keys come from either the "HyperTherm" or the
    ''' "InComune" section. Each call passes a default used when the key is absent. Every result
    ''' goes through the same Trim-then-Left(Len-1) step, so each value read must be at least one
    ''' character long after trimming; Left with a length of -1 raises an exception.
    ''' </summary>
    Sub LeggiFileTesti_Plasma_Hyper()

        Dim risp As Integer
        Dim sNomeSubKey, sVariabileKey, sDefault As String

        sNomeSubKey = "HyperTherm"
        sVariabileKey = "labTitolo"
        sDefault = "...."
        ' The buffer is 256 spaces, matching the size of 256 passed to the call. It is refilled
        ' with spaces before each read so no text from the previous key is left behind.
        Dim sTesto As String = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        ' Trim removes the space padding and Left drops the final character of what remains. For
        ' example, a trimmed buffer of 7 characters becomes its first 6.
        labTitolo.Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)

        sNomeSubKey = "InComune"
        sDefault = "Plasma"
        sVariabileKey = "tabStripText"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        Dim i As Short
        ' Tab pages are indexed from 0 but numbered from 1 in their captions. If the processed
        ' text is "X", the four tabs read "X 1", "X 2", "X 3", "X 4".
        For i = 1 To tabStripHyper.TabPages.Count
            tabStripHyper.TabPages.Item(i - 1).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1) & " " & CStr(i)
            tabStripHyper.Appearance = System.Windows.Forms.TabAppearance.Normal
        Next i

        sNomeSubKey = "InComune"
        sDefault = "F1"
        sVariabileKey = "butFactory"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        butFactory.Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)

        sDefault = "F2"
        sVariabileKey = "butSalva"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        butSalva.Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)

        sDefault = "F3"

        sDefault = "F4"
        sVariabileKey = "butConsumabili"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        butConsumabili.Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)

        sDefault = "F5"
        sVariabileKey = "butTest"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        butTest.Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)

        sDefault = "F6"
        sVariabileKey = "butPlasma"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        butPlasma.Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)

        sDefault = "F7"
        sVariabileKey = "butOssiTaglio"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        butOssiTaglio.Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)


        sDefault = "F8"
        sVariabileKey = "butWaterJet"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        butWaterJet.Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)

        sDefault = "F9"
        sVariabileKey = "butLaser"


        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        butLaser.Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)

        sDefault = "F10"
        sVariabileKey = "butInviaDati"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        butInviaDati.Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)

        sNomeSubKey = "InComune"
        sDefault = "ffff"
        sVariabileKey = "frmProcesso"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        ' The four elements, indexes 1 to 4, are the per-generator copies of the same frame, so
        ' all of them receive the same text.
        For n As Short = 1 To 4
            frmProcesso(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        ' The single cutting-process frame reuses the "frmProcesso" text read just above instead
        ' of having its own key.
        frmProcessiTaglio.Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)

        sNomeSubKey = "InComune"
        sDefault = "ffff"
        sVariabileKey = "frmDatiGenerali"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            frmDatiGenerali(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        ' From here through labCorrenteSpigolo, every key is read from the "HyperTherm" section.
        ' Setting the section again at labVelocita does not change it.
        sNomeSubKey = "HyperTherm"
        sDefault = "ffff"
        sVariabileKey = "frmGasPlasma"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        ' The processed caption is kept in MemFrmGasPlasma as well as being written to the four
        ' frames.
        MemFrmGasPlasma = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        For n As Short = 1 To 4
            frmGasPlasma(n).Text = MemFrmGasPlasma
        Next


        sDefault = "ffff"
        sVariabileKey = "frmGasProtezione"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        ' The processed caption is kept in MemFrmGasProtezione as well as being written to the
        ' four frames, just as with the plasma gas caption.
        MemFrmGasProtezione = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        For n As Short = 1 To 4
            frmGasProtezione(n).Text = MemFrmGasProtezione
        Next


        sDefault = "llll"
        sVariabileKey = "labTipoTorcia"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            labTipoTorcia(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        sDefault = "llll"
        sVariabileKey = "labMateriale"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            labMateriale(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        sDefault = "llll"
        sVariabileKey = "labCorrenteNominale"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            labCorrenteNominale(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        sDefault = "llll"
        sVariabileKey = "labTipiDiGas"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            labTipiDiGas(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        sDefault = "llll"
        sVariabileKey = "labSpessore"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            labSpessore(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        sDefault = "llll"
        sVariabileKey = "labPlasmaPreflusso"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            labPlasmaPreflusso(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        sDefault = "llll"
        sVariabileKey = "labPlasmaTaglio"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            labPlasmaTaglio(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        sDefault = "llll"
        sVariabileKey = "labMiscelaDiGas"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            labMiscelaDiGas(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        sDefault = "llll"
        sVariabileKey = "labProtezionePreflusso"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            labProtezionePreflusso(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        sDefault = "llll"
        sVariabileKey = "labProtezioneTaglio"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            labProtezioneTaglio(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        sNomeSubKey = "HyperTherm"
        sDefault = "llll"
        sVariabileKey = "labVelocita"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            labVelocita(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        sDefault = "llll"
        sVariabileKey = "labKerf"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            labKerf(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        sDefault = "llll"
        sVariabileKey = "labTempoSfondamento"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            labTempoSfondamento(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next


        sDefault = "llll"
        sVariabileKey = "labRitardoInserzione"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            labRitardoInserzione(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        sDefault = "llll"
        sVariabileKey = "labRitardoMovimento"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            labRitardoMovimento(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        sDefault = "llll"
        sVariabileKey = "labAltezzaTaglio"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            labAltezzaTaglio(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        sDefault = "llll"
        sVariabileKey = "labAltezzaTrasferimento"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            labAltezzaTrasferimento(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        sDefault = "llll"
        sVariabileKey = "labAltezzaSfondamento"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            labAltezzaSfondamento(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        sDefault = "llll"
        sVariabileKey = "labTensioneArco"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            labTensioneArco(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        sDefault = "llll"
        sVariabileKey = "labCorrenteArco"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            labCorrenteArco(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        sDefault = "llll"
        sVariabileKey = "labCorrenteSpigolo"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        For n As Short = 1 To 4
            labCorrenteSpigolo(n).Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)
        Next

        ' The two message strings come from the common section. MsgDatiCambiati is the prompt and
        ' MsgAttenzione the title of the save question shown when a tab is left.
        sNomeSubKey = "InComune"
        ' An empty default means a missing key leaves only padding in the buffer. Once trimmed,
        ' that is empty, and the Left(Len-1) step then receives a negative length.
        sDefault = ""
        sVariabileKey = "MsgAttenzione"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        MsgAttenzione = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)

        sDefault = ""
        sVariabileKey = "MsgDatiCambiati"
        sTesto = Space(256)
        risp = GetPrivateProfileStringW(sNomeSubKey, sVariabileKey, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        MsgDatiCambiati = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)

    End Sub

    ''' <summary>
    ''' Runs when the user leaves the current tab. The generator index is the tab index + 1, for
    ''' example tab 0 selects element 1 of the combo arrays. e.Cancel is never set, so leaving a tab
    ''' is never blocked here.
    ''' </summary>
    Private Sub tabStripHyper_Deselecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabStripHyper.Deselecting

        Dim sTipoGas As String = ""
        Dim sGas As String = ""
        Dim IndexGeneratore As Short
        Dim bTrovato As Boolean

        IndexGeneratore = tabStripHyper.SelectedIndex + 1
        ' The save check runs only when all five selections (torch type, material, current, gas
        ' type, thickness) are filled. With any of them empty, nothing is checked and the tab
        ' change goes ahead.
        If cbTipoTorcia(IndexGeneratore).Text <> "" And cbMateriale(IndexGeneratore).Text <> "" And cbCorrente(IndexGeneratore).Text <> "" And cbTipoGas(IndexGeneratore).Text <> "" And cbSpessore(IndexGeneratore).Text <> "" Then
            ' The user is asked only when VerificaSeDatiSonoCambiati_Hyper reports changes.
            ' Answering No discards nothing here; it simply skips SalvaProcessoAttuale_Hyper.
            If VerificaSeDatiSonoCambiati_Hyper() Then
                If MsgBox(MsgDatiCambiati, MsgBoxStyle.Question Or MsgBoxStyle.YesNo, MsgAttenzione) = MsgBoxResult.Yes Then
                    SalvaProcessoAttuale_Hyper()
                End If
            End If
            ' Both strings start empty and are passed to GetSezioneFileUSR_Hyper. They are then
            ' passed on to the FAC record lookup.
            GetSezioneFileUSR_Hyper(sTipoGas, sGas)
            bTrovato = VerificaEsistenzaRecordFAC_Hyper(sTipoGas, sGas)
            If bTrovato = False Then
                Dim nn As Boolean = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Runs before a tab becomes selected. The tab is refused when the ArrayGeneratori_Hyper entry
    ''' at the tab's SelectedIndex (indexed from 0) is not marked bPresente, so tabs for absent
    ''' generators cannot be entered.
    ''' </summary>
    Private Sub tabStripHyper_Selecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabStripHyper.Selecting

        Static IndexVecchio As Short = tabStripHyper.SelectedIndex

        If ArrayGeneratori_Hyper(tabStripHyper.SelectedIndex).bPresente = False Then
            e.Cancel = True
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Runs after the selected tab changes. It always calls AttivaTabStop_Hyper and
    ''' AttivaTabStrip_Hyper. The full update in between runs only when bAggiornamentoInCorso is not
    ''' already set.
    ''' </summary>
    Private Sub tabStripHyper_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tabStripHyper.SelectedIndexChanged

        Static IndexVecchio As Short = tabStripHyper.SelectedIndex
        Dim IndexGeneratore As Short

        IndexGeneratore = tabStripHyper.SelectedIndex + 1

        AttivaTabStop_Hyper(IndexGeneratore)
        ' The flag is set before the combos are changed and cleared afterwards, so a nested run of
        ' this handler during the update skips the block. AttivaGeneratore_Hyper is called only
        ' after the flag is cleared.
        If Not bAggiornamentoInCorso Then
            bAggiornamentoInCorso = True
            butF3.Visible = True
            butConsumabili.Visible = True
            IndexGeneratoreAttuale = tabStripHyper.SelectedIndex + 1
            ' Stores the 1-based generator number under key GeneratoreAttivo in section "Generale"
            ' of szConfigFilePathHyper. For example, selecting tab 2 writes "3".
            ScriviKeyFileConfig("Generale", "GeneratoreAttivo", VB6.Format(IndexGeneratoreAttuale), szConfigFilePathHyper)


            With cbTipoTorcia(IndexGeneratoreAttuale)
                Dim i As Short

                ' Selects each item in turn and compares its text with the stored torch type of
                ' this generator; ArrayGeneratori_Hyper uses index - 1 because it starts at 0.
                ' Option Compare Text makes this comparison case-insensitive. The loop stops at
                ' the first match. If no item matches, the last item stays selected, and an empty
                ' list changes nothing.
                For i = 0 To .Items.Count - 1
                    .SelectedIndex = i
                    If .Text = ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).TipoTorcia Then
                        .SelectedIndex = i
                        Exit For
                    End If
                Next i
            End With
            With cbMateriale(IndexGeneratoreAttuale)
                Dim i As Short

                ' Uses the same select-and-compare search as the torch combo, this time against
                ' the stored material.
                For i = 0 To .Items.Count - 1
                    .SelectedIndex = i
                    If .Text = ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).Materiale Then
                        .SelectedIndex = i
                        Exit For
                    End If
                Next i
            End With

            ' Called after both combos are positioned on the stored values and before
            ' AggiornaDatiVideo_Hyper(True) refreshes the display.
            SelezionaPathFileUsrFac_Plasma()
            AggiornaDatiVideo_Hyper(True)

            bAggiornamentoInCorso = False
            AttivaGeneratore_Hyper(IndexGeneratoreAttuale)
        End If

        ' Runs even when the guarded block was skipped. In that case IndexGeneratoreAttuale still
        ' holds the value from the last completed update rather than the tab just chosen.
        AttivaTabStrip_Hyper(IndexGeneratoreAttuale - 1)
        IndexVecchio = tabStripHyper.SelectedIndex
    End Sub


    Private Sub tabStripHyper_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles tabStripHyper.MouseDown
    End Sub
    Private Sub tabStripHyper_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tabStripHyper.MouseClick
    End Sub

End Class
