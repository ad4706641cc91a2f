' Part of the thermal form that drives a tab strip with one tab per generator, where each tab owns
' element N (1-based) of control arrays such as cbMateriale, cbSpessore, cbGasUsati, cbCorrente,
' cbTipoTaglio and the parameter text boxes. The two Update routines filter the type "C" processes
' of the USR cut table by the active generator's material and the thickness, gas pair and current
' shown on the active tab, fill a combo with distinct values, and select the value of the process
' passed in. Tab events keep IndexGeneratoreAttuale and nPreviousTabThermal in step with the
' selected tab and use bAggiornamentoInCorso to stop nested refreshes. Option Compare Text makes
' every string "=" and "<>" here case-insensitive.
Option Compare Text
Imports Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmThermal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Collects each distinct current (sParam6400.sData(20)) of the matching processes, reloads
    ''' cbCorrente from the sorted list, then selects the current of sArrayProcess and stores it on
    ''' the active generator; cbSpessore and cbGasUsati of the active tab must already show the
    ''' wanted thickness and gas pair.
    ''' </summary>
    Private Sub UpdateCorrenti_Thermal(ByRef sArrayProcess As ThermalGestioneTabelle.DATI_PROCESSI_ID_T)
        Dim szCorrente As String
        Dim i, j, nIndex As Short
        Dim sListString(0) As Decimal
        Dim szListaCorrenti As String
        Dim ComboIndex As Short
        With ThermalGestioneTabelle.tDbThermalCUT.USR
            szListaCorrenti = ""
            szCorrente = ""
            ' Tab positions are 0-based while the control arrays start at 1, so tab 0 uses
            ' cbCorrente(1) and the other controls at index 1.
            ComboIndex = tabStripThermal.SelectedIndex + 1
            cbCorrente(ComboIndex).Items.Clear()
            For i = 0 To .nNumeroProcessi - 1
                If .sProcessi(i).sHeader.sType = "C" Then
                    nIndex = MaterialeToIndex_Thermal(ThermalGestioneTabelle.ArrayGeneratori_Thermal(Generali.IndexGeneratoreAttuale - 1).sMateriale)
                    If .sProcessi(i).sHeader.sMateriale = nIndex Then
                        If .sProcessi(i).sHeader.sSpessore = Utility.MettiPunto(cbSpessore(ComboIndex).Text) Then
                            ' The gas pair text is two sGasCode entries offset by 2 from
                            ' sParam10496.sData(0) and sData(2); for example data values 0 and 1
                            ' give sGasCode(2) & "/" & sGasCode(3), which must equal the text
                            ' shown in cbGasUsati.
                            szCorrente = .sGasCode(2 + .sProcessi(i).sParam10496.sData(0)) & "/" & .sGasCode(2 + .sProcessi(i).sParam10496.sData(2))
                            If szCorrente = cbGasUsati(ComboIndex).Text Then
                                szCorrente = .sProcessi(i).sParam6400.sData(20)
                                If szCorrente <> "" Then
                                    ' The combo items act only as the set of currents already
                                    ' seen, which is why each new current is added to the combo at
                                    ' once even though the combo is cleared again after the loop.
                                    For j = 0 To cbCorrente(ComboIndex).Items.Count - 1
                                        If szCorrente = GetItemString(cbCorrente(ComboIndex), j) Then
                                            'Corrente già presente
                                            GoTo ProxCorrente_Thermal
                                        End If
                                    Next
                                    'la corrente non è presente
                                    'la inserisco in listacorrenti
                                    If szListaCorrenti = "" Then
                                        ' For currents met in the order 45, 60, 45 the list
                                        ' becomes "45,60"; the second 45 jumps to
                                        ' ProxCorrente_Thermal before reaching here.
                                        szListaCorrenti = szCorrente
                                    Else
                                        szListaCorrenti = szListaCorrenti & "," & szCorrente
                                    End If
                                    cbCorrente(ComboIndex).Items.Add(szCorrente)
                                End If
                            End If
                        End If
                    End If
                End If
ProxCorrente_Thermal:
            Next 'Next prossima corrente
        End With

        ' The unsorted items were used only for the duplicate check; the combo is rebuilt from the
        ' sorted array.
        cbCorrente(ComboIndex).Items.Clear()

        'ho sistemato i items, metto in ordine e li carico
        Call Utility.SortCurrencyDOWN(szListaCorrenti, sListString)
        ' Items are added from the last element of sListString to the first, so the combo order is
        ' the reverse of the array order.
        For i = 0 To UBound(sListString)
            cbCorrente(ComboIndex).Items.Add(CStr(sListString(UBound(sListString) - i)))
        Next

        'metto in setup la corrente dell'array_process
        If sArrayProcess.sHeader.sProcCutID <> "" Then
            ' When a match is found i stays at its index; with no match the loop leaves i equal to
            ' Items.Count, which selects the branch that clears the stored current.
            For i = 0 To cbCorrente(ComboIndex).Items.Count - 1
                szCorrente = sArrayProcess.sParam6400.sData(20)
                If szCorrente = GetItemString(cbCorrente(ComboIndex), i) Then
                    Exit For
                End If
            Next
        Else
            i = 0
        End If
        ' With an empty combo neither the selection nor the generator's sCorrente is changed.
        If cbCorrente(ComboIndex).Items.Count > 0 Then
            If i < cbCorrente(ComboIndex).Items.Count Then
                ThermalGestioneTabelle.ArrayGeneratori_Thermal(Generali.IndexGeneratoreAttuale - 1).sCorrente = GetItemString(cbCorrente(ComboIndex), i)
                cbCorrente(ComboIndex).SelectedIndex = i
            Else
                'Nuovo Materiale
                ThermalGestioneTabelle.ArrayGeneratori_Thermal(Generali.IndexGeneratoreAttuale - 1).sCorrente = ""
                cbCorrente(ComboIndex).SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same filter as the current routine plus the current shown in cbCorrente, collecting distinct
    ''' sBFEM values in table order without sorting, so UpdateCorrenti_Thermal has to run first; it
    ''' then selects the cut type of sArrayProcess and sets the generator's sFunzioneH and
    ''' txtFunzioneH from its sProcCutID.
    ''' </summary>
    Private Sub UpdateTipoTaglio_Thermal(ByRef sArrayProcess As ThermalGestioneTabelle.DATI_PROCESSI_ID_T)
        Dim szTipoTaglio As String
        Dim nTipoTaglio As Short
        Dim i, j, nIndex As Short
        Dim ComboIndex As Short
        ComboIndex = tabStripThermal.SelectedIndex + 1
        cbTipoTaglio(ComboIndex).Items.Clear()
        With ThermalGestioneTabelle.tDbThermalCUT.USR
            For i = 0 To .nNumeroProcessi - 1
                If .sProcessi(i).sHeader.sType = "C" Then
                    nIndex = MaterialeToIndex_Thermal(ThermalGestioneTabelle.ArrayGeneratori_Thermal(Generali.IndexGeneratoreAttuale - 1).sMateriale)
                    If .sProcessi(i).sHeader.sMateriale = nIndex Then
                        If .sProcessi(i).sHeader.sSpessore = Utility.MettiPunto(cbSpessore(ComboIndex).Text) Then
                            szTipoTaglio = .sGasCode(2 + .sProcessi(i).sParam10496.sData(0)) & "/" & .sGasCode(2 + .sProcessi(i).sParam10496.sData(2))
                            If szTipoTaglio = cbGasUsati(ComboIndex).Text Then
                                szTipoTaglio = .sProcessi(i).sParam6400.sData(20)
                                ' Only processes whose current equals the text now in cbCorrente
                                ' of the active tab add a cut type.
                                If szTipoTaglio = cbCorrente(ComboIndex).Text Then
                                    szTipoTaglio = .sProcessi(i).sHeader.sBFEM
                                    If szTipoTaglio <> "" Then
                                        For j = 0 To cbTipoTaglio(ComboIndex).Items.Count - 1
                                            If szTipoTaglio = GetItemString(cbTipoTaglio(ComboIndex), j) Then
                                                'tipo gas già inserito
                                                GoTo ProxTipoTaglio_Thermal
                                            End If
                                        Next
                                        cbTipoTaglio(ComboIndex).Items.Add(szTipoTaglio)
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
ProxTipoTaglio_Thermal:
            Next 'Next prossimo tipotaglio
        End With

        'metto in setup il punto
        If sArrayProcess.sHeader.sProcCutID <> "" Then
            ' As in the current routine, no match leaves i equal to Items.Count.
            szTipoTaglio = sArrayProcess.sHeader.sBFEM
            For i = 0 To cbTipoTaglio(ComboIndex).Items.Count - 1
                If szTipoTaglio = GetItemString(cbTipoTaglio(ComboIndex), i) Then
                    'Scrivo TipoTaglio sul ComboBox
                    Exit For
                End If

            Next i
        Else
            i = 0
        End If
        If cbTipoTaglio(ComboIndex).Items.Count > 0 Then
            ' Unlike the current, an unmatched cut type is not blanked: the first listed entry is
            ' both selected and stored.
            If i < cbTipoTaglio(ComboIndex).Items.Count Then
                cbTipoTaglio(ComboIndex).SelectedIndex = i
                ThermalGestioneTabelle.ArrayGeneratori_Thermal(Generali.IndexGeneratoreAttuale - 1).sTipoTaglio = GetItemString(cbTipoTaglio(ComboIndex), i)
            Else
                'Nuovo Materiale
                cbTipoTaglio(ComboIndex).SelectedIndex = 0
                ThermalGestioneTabelle.ArrayGeneratori_Thermal(Generali.IndexGeneratoreAttuale - 1).sTipoTaglio = GetItemString(cbTipoTaglio(ComboIndex), 0)
            End If
        End If

        'METTO LA FUNZIONE H SU ARRAY_GENERATORI
        If sArrayProcess.sHeader.sProcCutID <> "" Then
            ' CShort needs sProcCutID to be a numeric string within Short range; a non-numeric
            ' value raises a conversion error.
            nTipoTaglio = CShort(sArrayProcess.sHeader.sProcCutID)
            ThermalGestioneTabelle.ArrayGeneratori_Thermal(Generali.IndexGeneratoreAttuale - 1).sFunzioneH = CStr(nTipoTaglio)
            'VISUALIZZO L'IDCUT NEL TEXTBOX FUNZIONEH
            For i = 0 To UBound(ThermalGenerali.ArrayProcessi_Thermal)
                ' The five characters from position 2 of each entry are converted to a number for
                ' the comparison, so "00012" matches a cut ID of "12"; if no entry matches,
                ' txtFunzioneH keeps its previous text.
                If nTipoTaglio = Mid(ThermalGenerali.ArrayProcessi_Thermal(i), 2, 5) Then
                    txtFunzioneH.Text = ThermalGenerali.ArrayProcessi_Thermal(i)
                    Exit For
                End If
            Next
        Else
            txtFunzioneH.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Does nothing unless frmPlasmaThermal1 is visible; otherwise removes the tabs of generators
    ''' marked not present and selects the tab of the current generator.
    ''' </summary>
    Public Sub AggiornaTestiLabel_Thermal()
        Dim i As Short
        If Not frmPlasmaThermal1.Visible Then Exit Sub

        'Creo Tab mancanti (Load Image)
        For i = tabStripThermal.TabPages.Count To 1 Step -1
            If ThermalGestioneTabelle.ArrayGeneratori_Thermal(i - 1).bPresente = False Then
                tabStripThermal.Controls.Remove(tabStripThermal.TabPages(i - 1))
            End If
        Next

        If tabStripThermal.SelectedIndex <> Generali.IndexGeneratoreAttuale - 1 Then
            tabStripThermal.SelectedIndex = Generali.IndexGeneratoreAttuale - 1
        End If
        ' Processes pending window messages so tab removal and selection are painted before
        ' returning.
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Points the FAC and USR cut-chart paths at the DbThermaDyne folder under the application
    ''' directory and creates the USR file from the FAC file when USR is missing.
    ''' </summary>
    Public Sub CreaPathFileUsrFac_Thermal()
        ThermalGenerali.szPathFileFAC_Plasma_Thermal = My.Application.Info.DirectoryPath & "\DbThermaDyne\CUTCHART.FAC"
        ThermalGenerali.szPathFileUSR_Plasma_Thermal = My.Application.Info.DirectoryPath & "\DbThermaDyne\CUTCHART.USR"

        If Dir(ThermalGenerali.szPathFileUSR_Plasma_Thermal) = "" Then
            If Dir(ThermalGenerali.szPathFileFAC_Plasma_Thermal) = "" Then
                MsgBox("File not found:" & vbCrLf & ThermalGenerali.szPathFileFAC_Plasma_Thermal, MsgBoxStyle.Exclamation, "Warning")
                End
            Else
                ThermalGenerali.CopiaFileFacInUsr_Thermal(ThermalGenerali.szPathFileFAC_Plasma_Thermal, ThermalGenerali.szPathFileUSR_Plasma_Thermal)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the texts of the active generator's parameter boxes into its tDatiVideo_Thermal
    ''' record; the control arrays are 1-based and the data array 0-based, hence n and n - 1.
    ''' </summary>
    Public Sub MemorizzaParametriVisualizzati_Thermal()
        Dim n As Short
        n = Generali.IndexGeneratoreAttuale
        With ThermalGestioneTabelle.tDatiVideo_Thermal(n - 1)
            .txtVelocita = txtVelocita(n).Text
            .txtKerf = txtKerf(n).Text
            .txtTempoSfondamento = txtTempoSfondamento(n).Text
            .txtRitardoInserzione = txtRitardoInserzione(n).Text
            .txtRitardoMovimento = txtRitardoMovimento(n).Text
            .txtAltezzaTaglio = txtAltezzaTaglio(n).Text
            .txtAltezzaTrasferimento = txtAltezzaTrasferimento(n).Text
            .txtAltezzaSfondamento = txtAltezzaSfondamento(n).Text
            .txtTensioneArco = txtTensioneArco(n).Text
            .txtCorrenteArco = txtCorrenteArco(n).Text
            .txtPressionePreflusso = txtPressionePreflusso(n).Text
            .txtPressioneTaglio = txtPressioneTaglio(n).Text
            .txtPressioneProtezione = txtPressioneProtezione(n).Text
        End With
    End Sub
    ''' <summary>
    ''' Gives the controls of tab nActTabStrip tab indexes 11 to 28 in a fixed order and enables
    ''' only that tab's controls among tabs 1 to 4.
    ''' </summary>
    Public Sub AttivaTabStop_Thermal(ByRef nActTabStrip As Short)
        Dim i As Short
        ' Focus moves to butPlasma before the loop so it does not stay on a control that is about
        ' to be disabled.
        If Me.Visible Then butPlasma.Focus()
        Me.cbMateriale(nActTabStrip).TabIndex = 11
        Me.cbSpessore(nActTabStrip).TabIndex = 12
        Me.cbGasUsati(nActTabStrip).TabIndex = 13
        Me.cbCorrente(nActTabStrip).TabIndex = 14
        Me.cbTipoTaglio(nActTabStrip).TabIndex = 15
        Me.txtPressionePreflusso(nActTabStrip).TabIndex = 16
        Me.txtPressioneTaglio(nActTabStrip).TabIndex = 17
        Me.txtPressioneProtezione(nActTabStrip).TabIndex = 18
        Me.txtVelocita(nActTabStrip).TabIndex = 19
        Me.txtKerf(nActTabStrip).TabIndex = 20
        Me.txtTempoSfondamento(nActTabStrip).TabIndex = 21
        Me.txtRitardoInserzione(nActTabStrip).TabIndex = 22
        Me.txtRitardoMovimento(nActTabStrip).TabIndex = 23
        Me.txtAltezzaTaglio(nActTabStrip).TabIndex = 24
        Me.txtAltezzaTrasferimento(nActTabStrip).TabIndex = 25
        Me.txtAltezzaSfondamento(nActTabStrip).TabIndex = 26
        Me.txtTensioneArco(nActTabStrip).TabIndex = 27
        Me.txtCorrenteArco(nActTabStrip).TabIndex = 28

        ' Assumes exactly four tabs, with control array elements 1 to 4.
        For i = 1 To 4
            If i = nActTabStrip Then
                Me.cbMateriale(i).Enabled = True
                Me.cbSpessore(i).Enabled = True
                Me.cbGasUsati(i).Enabled = True
                Me.cbCorrente(i).Enabled = True
                Me.cbTipoTaglio(i).Enabled = True
                Me.txtPressionePreflusso(i).Enabled = True
                Me.txtPressioneTaglio(i).Enabled = True
                Me.txtPressioneProtezione(i).Enabled = True
                Me.txtVelocita(i).Enabled = True
                Me.txtKerf(i).Enabled = True
                Me.txtTempoSfondamento(i).Enabled = True
                Me.txtRitardoInserzione(i).Enabled = True
                Me.txtRitardoMovimento(i).Enabled = True
                Me.txtAltezzaTaglio(i).Enabled = True
                Me.txtAltezzaSfondamento(i).Enabled = True
                Me.txtAltezzaTrasferimento(i).Enabled = True
                Me.txtTensioneArco(i).Enabled = True
                Me.txtCorrenteArco(i).Enabled = True
            Else
                Me.cbMateriale(i).Enabled = False
                Me.cbSpessore(i).Enabled = False
                Me.cbGasUsati(i).Enabled = False
                Me.cbCorrente(i).Enabled = False
                Me.cbTipoTaglio(i).Enabled = False
                Me.txtPressionePreflusso(i).Enabled = False
                Me.txtPressioneTaglio(i).Enabled = False
                Me.txtPressioneProtezione(i).Enabled = False
                Me.txtVelocita(i).Enabled = False
                Me.txtKerf(i).Enabled = False
                Me.txtTempoSfondamento(i).Enabled = False
                Me.txtRitardoInserzione(i).Enabled = False
                Me.txtRitardoMovimento(i).Enabled = False
                Me.txtAltezzaTaglio(i).Enabled = False
                Me.txtAltezzaSfondamento(i).Enabled = False
                Me.txtAltezzaTrasferimento(i).Enabled = False
                Me.txtTensioneArco(i).Enabled = False
                Me.txtCorrenteArco(i).Enabled = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Clicking the H function box hands over to SelezionaProcesso_Thermal.
    ''' </summary>
    Private Sub txtFunzioneH_Click1(sender As Object, e As EventArgs) Handles txtFunzioneH.Click
        SelezionaProcesso_Thermal()
    End Sub

    Private Sub tabStripThermal_Deselecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabStripThermal.Deselecting
        'MODIFICA BUG PULSANTE AVANTI 04_2009
        'MODIFICA CON TM4C (Tabmanager for VB) devo impostare il PreviousActiveTab
        nPreviousTabThermal = tabStripThermal.SelectedIndex
        'FINE MODIFICA BUG PULSANTE AVANTI

        'verifica se i dati del tab che sto lasciando sono cambiati
        'se sono cambiati lo abilito così svuoto il Provvisorio Funzioni H
        'senza cambiare i codici.
        '+++ 19/03/2011
        If bAggiornamentoInCorso = True Then Exit Sub
        '+++ 19/03/2011
        Dim ComboIndex As Integer
        ' Records the tab being left; when an update is already running the change is programmatic
        ' and no save prompt is shown.
        ComboIndex = tabStripThermal.SelectedIndex + 1
        ' When the leaving tab's data changed, Yes saves it through SalvaProcessoAttuale_Thermal
        ' and No discards it by restoring the factory data.
        If VerificaSeDatiSonoCambiati_Thermal() = True Then
            If MsgBox(MsgDatiCambiati, MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, MsgAttenzione) = MsgBoxResult.Yes Then
                SalvaProcessoAttuale_Thermal()
            Else
                Call ThermalGestioneTabelle.RipristinaDatiFactory_Thermal()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cancels the change when the ArrayGeneratori_Thermal entry at the tab control's current
    ''' SelectedIndex is not marked present.
    ''' </summary>
    Private Sub tabStripThermal_Selecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabStripThermal.Selecting
        'MODIFICA BUG PULSANTE AVANTI 04_2009
        'MODIFICA CON TM4C (Tabmanager for VB) devo impostare il PreviousActiveTab
        nPreviousTabThermal = tabStripThermal.SelectedIndex
        'FINE MODIFICA BUG PULSANTE AVANTI

        'Verifico se il generatore è presente e abilitato
        If ThermalGestioneTabelle.ArrayGeneratori_Thermal(tabStripThermal.SelectedIndex).bPresente = False Then
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Reassigns tab stops on every change, but updates IndexGeneratoreAttuale and refreshes the
    ''' displayed data only when no other update is running.
    ''' </summary>
    Private Sub tabStripThermal_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tabStripThermal.SelectedIndexChanged
        'MODIFICA BUG PULSANTE AVANTI 04_2009
        'MODIFICA CON TM4C (Tabmanager for VB) devo impostare il PreviousActiveTab
        nPreviousTabThermal = tabStripThermal.SelectedIndex
        '======I dati mancanti li aggiorno qui
        'CARICAMENTO TIPO TAGLIO
        Call AttivaTabStop_Thermal(tabStripThermal.SelectedIndex + 1)

        If bAggiornamentoInCorso = False Then
            ' The flag stays set during AggiornaDatiVideo_Thermal so tab events raised by that
            ' refresh skip both their own refresh and the Deselecting prompt.
            bAggiornamentoInCorso = True
            'Memorizza Indice Generatore attivo 
            IndexGeneratoreAttuale = tabStripThermal.SelectedIndex + 1

            'setto il Params10496
            AggiornaDatiVideo_Thermal(True)
            bAggiornamentoInCorso = False
            'FINE MODIFICA BUG PULSANTE AVANTI
        End If

        nPreviousTabThermal = tabStripThermal.SelectedIndex
    End Sub
    ''' <summary>
    ''' Does the same work as SelectedIndexChanged and also saves the active generator and its H
    ''' function to the thermal config file.
    ''' </summary>
    Private Sub tabStripThermal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabStripThermal.Click
        Dim nIndexGen As Integer
        Dim szString1, szString2 As String

        '======I dati mancanti li aggiorno qui
        'CARICAMENTO TIPO TAGLIO
        Call AttivaTabStop_Thermal(tabStripThermal.SelectedIndex + 1)

        If bAggiornamentoInCorso = False Then
            bAggiornamentoInCorso = True

            'Memorizza Indice Generatore attivo 
            nIndexGen = tabStripThermal.SelectedIndex + 1
            IndexGeneratoreAttuale = nIndexGen
            ' Reassigns the index just read; with the flag set, any tab events this raises skip
            ' their refresh.
            tabStripThermal.SelectedIndex = IndexGeneratoreAttuale - 1

            szString1 = "Generale"
            szString2 = "GeneratoreAttivo"
            ' Section "Generale" records the active generator number; selecting the third tab
            ' writes 3 here and writes FunzioneH under section "Generatore 3".
            ScriviKeyFileConfig(szString1, szString2, IndexGeneratoreAttuale, szConfigFilePathThermal)

            szString1 = "Generatore " & CStr(IndexGeneratoreAttuale)
            szString2 = ThermalGestioneTabelle.ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sFunzioneH
            ScriviKeyFileConfig(szString1, "FunzioneH", szString2, szConfigFilePathThermal)

            'setto il Params10496

            AggiornaDatiVideo_Thermal(True)
            ' Messages queued during the refresh are handled while the flag is still set, so the
            ' events they raise skip their own refresh.
            System.Windows.Forms.Application.DoEvents()
            bAggiornamentoInCorso = False
        End If
    End Sub
    Private Sub tabStripThermal_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tabStripThermal.MouseDown
    End Sub
    Private Sub tabStripThermal_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tabStripThermal.MouseClick
    End Sub
End Class
