Option Compare Text
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmCylevan
    Inherits System.Windows.Forms.Form

    'UPGRADE_WARNING: tabStripCylevan.Deselecting non ha l'equivalente Windows Forms e potrebbe generare un comportamento diverso. Fare clic qui per maggiori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="CD4CEC4D-7F3E-409E-A3A6-0B401FC3F8B1"'

    Private Sub UpdateMateriali_Cylevan()

        ' Fills the material box with each distinct non-empty material in the USR table, then
        ' reselects the material stored for the generator. The thickness, gas and current boxes
        ' all filter on that stored material.
        Dim sMetallo As String = ""

        Dim i As Short
        Dim nNumProcessi As Short
        Dim j As Short

        Dim nActTabStrip As Short

        ' Tab 0 maps to control element 1.
        nActTabStrip = tabStripCylevan.SelectedIndex + 1

        cbMateriale(nActTabStrip).Items.Clear()

        'Aggiunge al combo soltanto i processi compatibili con il generatore attuale
        With CylevanGestioneTabelle.tDbCylevanCUT.USR
            ' Ciclo di ricerca dei metalli memorizzati
            nNumProcessi = .nNumeroProcessi - 1
            For i = 0 To nNumProcessi
                'Box per i metalli utilizzati: aggiungi il metallo a questo box

                sMetallo = .sProcessi(i).sMateriale

                If sMetallo <> "" Then
                    ' The box itself is the set of materials already added. A match jumps past the
                    ' Add, so each material appears once, in table order. With Option Compare Text
                    ' this comparison ignores case, so two spellings that differ only in case
                    ' count as one entry.
                    For j = 0 To cbMateriale(nActTabStrip).Items.Count - 1
                        If sMetallo = VB6.GetItemString(cbMateriale(nActTabStrip), j) Then GoTo find_cut_metallo
                    Next j
                    cbMateriale(nActTabStrip).Items.Add(sMetallo)
find_cut_metallo:
                End If
            Next i
        End With

        ' Ricerca del metallo da selezionare per il generatore attuale
        For i = 0 To cbMateriale(nActTabStrip).Items.Count - 1
            ' When no item matches, the loop ends with i equal to Items.Count. The test below uses
            ' that value to mean not found.
            sMetallo = CylevanGestioneTabelle.tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sMateriale
            'Box per i metalli utilizzati: cerca nel box del generatore attuale il metallo impostato per il generatore in uso

            If sMetallo = VB6.GetItemString(cbMateriale(nActTabStrip), i) Then Exit For

        Next i
        ' If the material is found, the stored material is rewritten with the same text. If not,
        ' it is cleared and the first item is selected.
        If i < cbMateriale(nActTabStrip).Items.Count Then
            CylevanGestioneTabelle.tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sMateriale = sMetallo
            cbMateriale(nActTabStrip).SelectedIndex = i
        Else
            CylevanGestioneTabelle.tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sMateriale = ""
            cbMateriale(nActTabStrip).SelectedIndex = 0
        End If

    End Sub

    Private Sub UpdateSpessori_Cylevan(ByRef sArrayProcesso As DorbeFen.CylevanGestioneTabelle.DATI_PROCESSO_C)
        'UPGRADE_WARNING: La matrice dImax è stata modificata in valuta per adattarla a Decimal. Fare clic qui per maggiori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
        Dim dImax() As Decimal
        ' Builds the thickness list for the stored material from "Cut" processes only. It then
        ' selects the thickness of sArrayProcesso when that has a process ID, and otherwise the
        ' first item.
        Dim sSpessoriTaglioTrovati As String
        Dim sSpessoreSelezionato As String
        Dim i As Short
        Dim j As Short
        Dim sFound As String
        Dim sSpessore As String

        sSpessoriTaglioTrovati = ""
        sSpessoreSelezionato = ""

        Dim nActTabStrip As Short
        nActTabStrip = tabStripCylevan.SelectedIndex + 1

        cbSpessore(nActTabStrip).Items.Clear()

        With CylevanGestioneTabelle.tDbCylevanCUT.USR

            ' Ciclo di ricerca degli spessori memorizzati
            For i = 0 To .nNumeroProcessi - 1

                'Box per gli spessori utilizzabili: aggiungi lo spessore del processo, ad esempio 2mm,  a questo box se: metallo corrisponde a quello scelto per il generatore in uso
                If .sProcessi(i).sTipoTaglio = "Cut" Then
                    sFound = CylevanGestioneTabelle.tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sMateriale
                    If .sProcessi(i).sMateriale = sFound Then

                        ' E tipo taglio cut
                        ' se lo spessore è abilitato ad essere inserito
                        sSpessore = .sProcessi(i).sSpessore

                        If sSpessore <> "" Then
                            ' Box items go through Utility.MettiPunto before they are compared
                            ' with the table thickness. The table side is used as it is.
                            For j = 0 To cbSpessore(nActTabStrip).Items.Count - 1
                                'Box per gli spessori utilizzabili: se lo spessore è già nel box non lo aggiunge
                                If sSpessore = Utility.MettiPunto(VB6.GetItemString(cbSpessore(nActTabStrip), j)) Then GoTo FindCutSpessore
                            Next j

                            ' Builds a comma-separated list for SortCurrencyDOWN. For example,
                            ' thicknesses 2, 5 and 10 give "2,5,10".
                            If sSpessoriTaglioTrovati = "" Then
                                sSpessoriTaglioTrovati = sSpessore
                            Else
                                sSpessoriTaglioTrovati = sSpessoriTaglioTrovati & "," & sSpessore
                            End If

                            'Box per gli spessori utilizzabili: aggiungi lo spessore del processo al box
                            cbSpessore(nActTabStrip).Items.Add(sSpessore)

                        End If

                    End If

                End If
FindCutSpessore:
            Next i

        End With


        ' The items added above served only as a duplicate filter. The box is now rebuilt from the
        ' numbers returned in dImax.
        cbSpessore(nActTabStrip).Items.Clear()
        ' dImax starts unallocated, so the UBound below needs SortCurrencyDOWN to have filled it.
        ' With no thickness found, dImax is left empty and the box stays empty.
        If sSpessoriTaglioTrovati <> "" Then SortCurrencyDOWN(sSpessoriTaglioTrovati, dImax) Else dImax = New Decimal() {}

        ' Items are added in reverse order of dImax: for dImax = {a, b, c} the box gets c, b, a.
        ' The item text comes from CStr of a Decimal, not from the table text.
        For i = 0 To UBound(dImax)
            'Box per gli spessori utilizzabili: aggiungi al box gli spessori
            cbSpessore(nActTabStrip).Items.Add(CStr(dImax(UBound(dImax) - i)))

        Next i


        If sArrayProcesso.sProcCutID <> "" Then
            ' Ciclo di ricerca dello spessore da selezionare
            For i = 0 To cbSpessore(nActTabStrip).Items.Count - 1
                ' If the process thickness is not listed, the loop ends with i = Items.Count and
                ' the stored thickness is cleared below.
                sSpessoreSelezionato = sArrayProcesso.sSpessore

                'Box per gli spessori utilizzabili: conrolla che lo spessore del generatore attuale sia presente nel box
                If sSpessoreSelezionato = Utility.MettiPunto(VB6.GetItemString(cbSpessore(nActTabStrip), i)) Then
                    Exit For
                End If

            Next i
        Else

            ' Without a process ID, the first thickness in the box is chosen.
            i = 0
            If cbSpessore(nActTabStrip).Items.Count > 0 Then sSpessoreSelezionato = Utility.MettiPunto(VB6.GetItemString(cbSpessore(nActTabStrip), i))

        End If

        'Box per gli spessori utilizzabili: se il box è stato aggiornato con un valore, allora assegna l’elemento a i al generatore attuale.
        If cbSpessore(nActTabStrip).Items.Count > 0 Then
            If i < cbSpessore(nActTabStrip).Items.Count Then
                CylevanGestioneTabelle.tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sSpessore = sSpessoreSelezionato
                cbSpessore(nActTabStrip).SelectedIndex = i
            Else
                CylevanGestioneTabelle.tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sSpessore = ""
                cbSpessore(nActTabStrip).SelectedIndex = 0
            End If
        Else
            ' No thickness exists for this material. Only a message is shown, and the stored
            ' thickness is left as it was.
            MsgBox("spessore")
        End If


    End Sub

    Private Sub UpdateGasUsati_Cylevan(ByRef sArrayProcess As DorbeFen.CylevanGestioneTabelle.DATI_PROCESSO_C)
        ' Lists the distinct "cutflow/secondary" gas pairs of "Cut" processes that match the
        ' stored material and the thickness now shown in cbSpessore. UpdateSpessori_Cylevan must
        ' therefore have filled and selected that box first.
        Dim sGas As String = ""
        ' Variabili di ciclo
        Dim i As Short
        Dim j As Short
        Dim sFound As String

        Dim nActTabStrip As Short
        nActTabStrip = tabStripCylevan.SelectedIndex + 1

        cbGasUsati(nActTabStrip).Items.Clear()

        With CylevanGestioneTabelle.tDbCylevanCUT.USR
            ' Ciclo di ricerca dei gas utilizzati corrispondenti alla lamiera selezionata
            For i = 0 To .nNumeroProcessi - 1

                'Box per la selezione dei gas: Aggiungi  il gas del processo, ad esempio AR, solo se: metallo del processo corrisponde a quello scelto per il generatore in uso
                If .sProcessi(i).sTipoTaglio = "Cut" Then
                    sFound = CylevanGestioneTabelle.tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sMateriale
                    If .sProcessi(i).sMateriale = sFound Then

                        'UPGRADE_WARNING: Impossibile risolvere la proprietà predefinita del tipo System.Windows.Forms.ComboBox.Text al momento di ottenere una stringa. Fare clic qui per maggiori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        If .sProcessi(i).sSpessore = Utility.MettiPunto(cbSpessore(nActTabStrip).Text) Then

                            ' Builds the gas key: for example, "O2" and "AIR" give "O2/AIR". The
                            ' key always contains the slash, so two empty gas fields give "/" and
                            ' that entry is listed too. UpdateCorrenti_Cylevan builds the same key
                            ' to match cbGasUsati.Text.
                            sGas = .sProcessi(i).sGasCutflow & "/" & .sProcessi(i).sGasSecondaryCutflow
                            ' Ciclo di ricerca se il gas è già stato inserito nel combo
                            If sGas <> "" Then

                                For j = 0 To cbGasUsati(nActTabStrip).Items.Count - 1
                                    'Box per la selezione dei gas: Se il box contiene già il gas del processo, allora non aggiungerlo.
                                    If sGas = VB6.GetItemString(cbGasUsati(nActTabStrip), j) Then GoTo find_cut_gas
                                Next j
                                'Box per la selezione dei gas: aggiungi  il gas del processo, ad esempio AR
                                cbGasUsati(nActTabStrip).Items.Add(sGas)
find_cut_gas:
                            End If

                        End If

                    End If

                End If
            Next i
        End With

        If sArrayProcess.sProcCutID <> "" And sArrayProcess.sProcCutID <> vbNullString Then

            sFound = sArrayProcess.sProcCutID
            ' With a process ID, the gas to select comes from the USR process found by that ID.
            i = CylevanGenerali.FindProcessIndexCUT_USR_Cylevan(sFound)

            'Box per la selezione dei gas: se  il box è stato aggiornato con un valore, allora controlla che il box contenga ancora il gas del processo in uso
            ' Ciclo di ricerca del gas da selezionare 
            For j = 0 To cbGasUsati(nActTabStrip).Items.Count - 1
                sGas = CylevanGestioneTabelle.tDbCylevanCUT.USR.sProcessi(i).sGasCutflow & "/" & CylevanGestioneTabelle.tDbCylevanCUT.USR.sProcessi(i).sGasSecondaryCutflow
                If sGas = VB6.GetItemString(cbGasUsati(nActTabStrip), j) Then
                    Exit For
                End If
            Next j

        Else

            For j = 0 To cbGasUsati(nActTabStrip).Items.Count - 1
                sGas = cbGasUsati(nActTabStrip).Text

                If sGas = VB6.GetItemString(cbGasUsati(nActTabStrip), j) Then
                    Exit For
                End If
            Next j

        End If

        'Box per la selezione dei gas: se il box è stato aggiornato con un valore, assegna questo valore alla lamiera dell generatore attuale
        If cbGasUsati(nActTabStrip).Items.Count > 0 Then
            ' Without a process ID, the search result j is ignored, and the first gas is both
            ' selected and stored.
            If j < cbGasUsati(nActTabStrip).Items.Count And Not sArrayProcess.sProcCutID = "" Then
                cbGasUsati(nActTabStrip).SelectedIndex = j

                CylevanGestioneTabelle.tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sGasUsati = sGas
            Else
                cbGasUsati(nActTabStrip).SelectedIndex = 0

                CylevanGestioneTabelle.tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sGasUsati = VB6.GetItemString(cbGasUsati(nActTabStrip), 0)
            End If
        End If


    End Sub

    ' Visualizzazione del valore testuale delle correnti disponibili mediante confronto del numero delle correnti ammissibili
    ' del processo di taglio corrispondente agli elementi del box AmpTable
    Private Sub UpdateCorrenti_Cylevan(ByRef sArrayProcess As DorbeFen.CylevanGestioneTabelle.DATI_PROCESSO_C)
        ' Lists the distinct currents of "Cut" processes that match the stored material,
        ' cbSpessore.Text and cbGasUsati.Text. The thickness and gas boxes must already hold their
        ' selection when this runs.
        Dim sCorrente As String
        ' Variabli di ciclo
        Dim i As Short
        Dim j As Short
        Dim sFound As String
        'UPGRADE_WARNING: La matrice dImax è stata modificata in valuta per adattarla a Decimal. Fare clic qui per maggiori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
        Dim dImax(0) As Decimal
        Dim sListaAmpere As String
        Dim sSpessore As String

        sListaAmpere = ""
        sCorrente = ""

        Dim nActTabStrip As Short
        nActTabStrip = tabStripCylevan.SelectedIndex + 1

        cbCorrente(nActTabStrip).Items.Clear()

        With CylevanGestioneTabelle.tDbCylevanCUT.USR
            ' Ciclo di ricerca delle correnti memorizzate


            'Box per la selezione della corrente: qui inserisci le correnti
            For i = 0 To .nNumeroProcessi - 1

                'Box per la selezione delle correnti: se il processo selezionato è taglio...
                If .sProcessi(i).sTipoTaglio = "Cut" Then
                    sFound = CylevanGestioneTabelle.tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sMateriale
                    ' ...controlla che il metallo sia quello scelto (ad esempio acciaio dolce)...
                    If .sProcessi(i).sMateriale = sFound Then
                        sSpessore = .sProcessi(i).sSpessore
                        ' ...e controlla che lo spessore sia quello scelto (ad esempio 20mm)
                        'UPGRADE_WARNING: Impossibile risolvere la proprietà predefinita del tipo System.Windows.Forms.ComboBox.Text al momento di ottenere una stringa. Fare clic qui per maggiori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        If sSpessore = Utility.MettiPunto(cbSpessore(nActTabStrip).Text) Then
                            ' sCorrente first holds the gas key for the test below, and then the
                            ' current value.
                            sCorrente = CylevanGestioneTabelle.tDbCylevanCUT.USR.sProcessi(i).sGasCutflow & "/" & CylevanGestioneTabelle.tDbCylevanCUT.USR.sProcessi(i).sGasSecondaryCutflow
                            ' E controlla che sia il gas scelto (ad esempio N2)
                            'UPGRADE_WARNING: Impossibile risolvere la proprietà predefinita del tipo System.Windows.Forms.ComboBox.Text al momento di ottenere una stringa. Fare clic qui per maggiori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                            If sCorrente = cbGasUsati(nActTabStrip).Text Then


                                sCorrente = .sProcessi(i).sCurrentSet

                                ' Ciclo di ricerca se la corrente è già stata inserita nel combo
                                If sCorrente <> "" Then
                                    For j = 0 To cbCorrente(nActTabStrip).Items.Count - 1
                                        'Se sl box contiene già la corrente, non fare nulla
                                        If sCorrente = VB6.GetItemString(cbCorrente(nActTabStrip), j) Then GoTo find_cut_corrente
                                    Next j
                                    If sListaAmpere = "" Then
                                        sListaAmpere = sCorrente
                                    Else
                                        sListaAmpere = sListaAmpere & "," & sCorrente
                                    End If
                                    'Se il box non contiene la corrente del generatore attuale, allora inseriscila, ad esempio 100
                                    cbCorrente(nActTabStrip).Items.Add(sCorrente)
find_cut_corrente:
                                End If

                            End If

                        End If

                    End If

                End If
            Next i
        End With

        ' Ordina in ordine decrescente e aggiungi le correnti
        cbCorrente(nActTabStrip).Items.Clear()
        SortCurrencyDOWN(sListaAmpere, dImax)

        ' Uses the same reverse fill from dImax as the thickness list.
        For i = 0 To UBound(dImax)
            'Box per la selezione delle correnti:  aggiungi le correnti, ad esempio 100
            cbCorrente(nActTabStrip).Items.Add(CStr(dImax(UBound(dImax) - i)))

        Next i

        ' Ciclo di ricerca della corrente da selezionare
        If sArrayProcess.sProcCutID <> "" Then
            For i = 0 To cbCorrente(nActTabStrip).Items.Count - 1
                ' With a process ID, the generator gets the process current only if that current
                ' is listed. Otherwise the stored current is cleared.
                sCorrente = sArrayProcess.sCurrentSet

                'Box per la selezione delle correnti: se la corrente è contenuta nel box, allora non fare nulla, è già stato scelto il valore
                If sCorrente = VB6.GetItemString(cbCorrente(nActTabStrip), i) Then
                    Exit For
                End If

            Next i
        Else

            i = 0
            If cbCorrente(nActTabStrip).Items.Count > 0 Then sCorrente = VB6.GetItemString(cbCorrente(nActTabStrip), i)
        End If

        'Box per la selezione delle correnti: se il generatore è stato aggiornato con un elemento, allora associa questo elemento al generatore
        If cbCorrente(nActTabStrip).Items.Count > 0 Then
            If i < cbCorrente(nActTabStrip).Items.Count Then
                CylevanGestioneTabelle.tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sCorrente = sCorrente
                cbCorrente(nActTabStrip).SelectedIndex = i
            Else
                CylevanGestioneTabelle.tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sCorrente = ""
                cbCorrente(nActTabStrip).SelectedIndex = 0
            End If
        End If

    End Sub

    Sub AggiornaTestiLabel_Cylevan()
        Dim i As Short

        If Generali.frmPlasmaCylevan1.Visible = True Then

            ' In base al numero di generatori installati nasconde i secondi box di selezione del materiale,
            ' dello spessore e dei gas utilizzati
            For i = 1 To 1
                ' The loop runs once, so only the first generator is checked. If it is not
                ' present, its tab page is removed from the strip.
                If CylevanGestioneTabelle.tArrayGeneratori_Cylevan(i - 1).bPresente = False Then
                    tabStripCylevan.Controls.Remove(CType(tabStripCylevan.TabPages(i - 1), System.Windows.Forms.Control))
                End If
            Next i
            If tabStripCylevan.SelectedIndex <> IndexGeneratoreAttuale - 1 Then
                tabStripCylevan.SelectedIndex = IndexGeneratoreAttuale - 1
            End If
            ' Lets pending window messages be processed before returning.
            System.Windows.Forms.Application.DoEvents()
        End If

    End Sub

    Public Sub CreaPathFileUsrFac_Cylevan()
        ' The USR file is the working copy of the cut chart. When it is missing, it is created
        ' from the FAC file.
        szPathFileFAC_Plasma_Cylevan = My.Application.Info.DirectoryPath & "\DbCylevan\CEB_CUTCHART.FAC"
        szPathFileUSR_Plasma_Cylevan = My.Application.Info.DirectoryPath & "\DbCylevan\CEB_CUTCHART.USR"
        If Dir(szPathFileUSR_Plasma_Cylevan) = "" Then
            If Dir(szPathFileFAC_Plasma_Cylevan) = "" Then
                ' With neither file present, the message is shown and End then stops the whole
                ' application at once.
                MsgBox("File not found:" & vbNewLine & szPathFileFAC_Plasma_Cylevan, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Warning")
                End
            Else
                CylevanGenerali.CopiaFileFacInUsr_Cylevan(szPathFileFAC_Plasma_Cylevan, szPathFileUSR_Plasma_Cylevan)
            End If
        End If

    End Sub

    Public Sub MemorizzaParametriVisualizzatiCUT_Cylevan()
        Dim nGenAttuale As Short
        ' Copies the active generator's boxes into its screen-data record. Element nGenAttuale
        ' maps to record nGenAttuale - 1, and the corner current box is stored as
        ' txtCurrentCorner.
        nGenAttuale = IndexGeneratoreAttuale

        With CylevanGestioneTabelle.tDatiVideoCUT_Cylevan(nGenAttuale - 1)
            .txtVelocita = txtVelocita(nGenAttuale).Text
            .txtKerf = txtKerf(nGenAttuale).Text
            .txtTempoSfondamento = txtTempoSfondamento(nGenAttuale).Text
            .txtRitardoInserzioneHCS = txtRitardoInserzioneHCS(nGenAttuale).Text
            .txtRitardoMovimentoHCS = txtRitardoMovimentoHCS(nGenAttuale).Text
            .txtAltezzaTaglio = txtAltezzaTaglio(nGenAttuale).Text
            .txtAltezzaTrasferimento = txtAltezzaTrasferimento(nGenAttuale).Text
            .txtAltezzaSfondamento = txtAltezzaSfondamento(nGenAttuale).Text
            .txtTensioneArco = txtTensioneArco(nGenAttuale).Text
            .txtCorrenteArco = txtCorrenteArco(nGenAttuale).Text
            .txtPressionePreflow = txtPressionePreflow(nGenAttuale).Text
            .txtPressioneCutflow = txtPressioneCutflow(nGenAttuale).Text
            .txtPressioneSecondaryPreflow = txtPressioneSecondaryPreflow(nGenAttuale).Text
            .txtPressioneSecondaryCutflow = txtPressioneSecondaryCutflow(nGenAttuale).Text
            .txtCurrentCorner = txtCorrenteSpigolo(nGenAttuale).Text
        End With
    End Sub

    ' In base al numero di processo caricato dall.utente deabilita i controlli correlati al processo opposto
    ' ossia gestisce lo stato Enable\Disable dei controlli correlati al processo attuale: 
    ' cbMateriale,cbSpessore,cbGasUsati,cbCorrente, txtVelocita, txtKerf, txtTempoSfondamento,
    ' txtRitardoInserzioneHCS, txtRitardoMovimentoHCS, txtAltezzaTaglio, txtAltezzaTrasferimento, txtAltezzaSfondamento ,txtTensioneArco , txtCorrenteArco )
    Public Sub AttivaTabStop_Cylevan(ByRef nActTabStrip As Short)
        Dim i As Short
        ' Focus moves to butPlasma before the loop below disables the other generator's controls,
        ' so focus is not left on a control being disabled. Focus is set only while the form is
        ' visible.
        If Me.Visible Then
            butPlasma.Focus()
        End If

        'aggiorna z order di tab
        cbMateriale(nActTabStrip).TabIndex = 11
        ' The active generator's controls get tab order 11 to 29, from cbMateriale through
        ' txtCorrenteSpigolo.
        cbSpessore(nActTabStrip).TabIndex = 12
        cbGasUsati(nActTabStrip).TabIndex = 13
        cbCorrente(nActTabStrip).TabIndex = 14

        txtPressionePreflow(nActTabStrip).TabIndex = 15
        txtPressioneCutflow(nActTabStrip).TabIndex = 16
        txtPressioneSecondaryPreflow(nActTabStrip).TabIndex = 17
        txtPressioneSecondaryCutflow(nActTabStrip).TabIndex = 18
        txtVelocita(nActTabStrip).TabIndex = 19
        txtKerf(nActTabStrip).TabIndex = 20
        txtTempoSfondamento(nActTabStrip).TabIndex = 21
        txtRitardoInserzioneHCS(nActTabStrip).TabIndex = 22
        txtRitardoMovimentoHCS(nActTabStrip).TabIndex = 23
        txtAltezzaTaglio(nActTabStrip).TabIndex = 24
        txtAltezzaTrasferimento(nActTabStrip).TabIndex = 25
        txtAltezzaSfondamento(nActTabStrip).TabIndex = 26
        txtTensioneArco(nActTabStrip).TabIndex = 27
        txtCorrenteArco(nActTabStrip).TabIndex = 28
        txtCorrenteSpigolo(nActTabStrip).TabIndex = 29

        'abilita solo i controlli del generatore attivo
        For i = 1 To 2
            ' Generators are elements 1 and 2. Every control listed below is enabled only for the
            ' active generator.
            Dim bState As Boolean
            If i = nActTabStrip Then bState = True Else bState = False
            cbMateriale(i).Enabled = bState
            cbSpessore(i).Enabled = bState
            cbGasUsati(i).Enabled = bState
            cbCorrente(i).Enabled = bState

            txtPressionePreflow(i).Enabled = bState
            txtPressioneCutflow(i).Enabled = bState
            txtPressioneSecondaryPreflow(i).Enabled = bState
            txtPressioneSecondaryCutflow(i).Enabled = bState

            txtVelocita(i).Enabled = bState
            txtKerf(i).Enabled = bState
            txtTempoSfondamento(i).Enabled = bState
            txtRitardoInserzioneHCS(i).Enabled = bState
            txtRitardoMovimentoHCS(i).Enabled = bState
            txtAltezzaTaglio(i).Enabled = bState
            txtAltezzaSfondamento(i).Enabled = bState
            txtAltezzaTrasferimento(i).Enabled = bState
            txtTensioneArco(i).Enabled = bState
            txtCorrenteArco(i).Enabled = bState
            txtCorrenteSpigolo(i).Enabled = bState
        Next i


    End Sub

    Private Sub txtFunzioneH_Click1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFunzioneH.Click
        SelezionaProcesso_Cylevan()
    End Sub

    Private Sub tabStripCylevan_Deselecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabStripCylevan.Deselecting
        Dim nNewTab As Integer

        ' Saves the index before the change.
        nPreviousTabCylevan = CShort(tabStripCylevan.SelectedIndex)

        If Not bAggiornamentoInCorso Then
            nNewTab = tabStripCylevan.SelectedIndex + 1
        End If

    End Sub

    Private Sub tabStripCylevan_Selecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabStripCylevan.Selecting

        nPreviousTabCylevan = CShort(tabStripCylevan.SelectedIndex)

        ' Se il generatore non è disponibile non fa nulla 
        If CylevanGestioneTabelle.tArrayGeneratori_Cylevan(tabStripCylevan.SelectedIndex).bPresente = False Then e.Cancel = True
        ' Cancels the switch when the generator at SelectedIndex is not present, or when
        ' IN_TECNOLOGIA_A_VIDEO, compared as a 1-based number, differs from SelectedIndex + 1.
        If IN_TECNOLOGIA_A_VIDEO <> tabStripCylevan.SelectedIndex + 1 Then e.Cancel = True

    End Sub


    Private Sub tabStripCylevan_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tabStripCylevan.SelectedIndexChanged

        nPreviousTabCylevan = CShort(tabStripCylevan.SelectedIndex)
        Dim n As Short
        n = tabStripCylevan.SelectedIndex + 1
        ' This runs before the flag test, so tab order and enabled state are updated even during a
        ' guarded update.
        AttivaTabStop_Cylevan(n)

        ' bAggiornamentoInCorso keeps nested tab events from repeating the save and refresh. The
        ' Click handler sets SelectedIndex while the flag is set.
        If Not bAggiornamentoInCorso Then
            bAggiornamentoInCorso = True
            IndexGeneratoreAttuale = CShort(tabStripCylevan.SelectedIndex + 1)

            ' The generator is stored 1-based, so the second tab writes 2.
            ScriviKeyFileConfig("Generale", "GeneratoreAttivo", IndexGeneratoreAttuale, szConfigFilePathCylevan)

            ' Aggiorna il tipo generatore, potenza, funzione e H visualizzati dopo  il cambio generatore
            AggiornaDatiVideo_Cylevan(True)

            bAggiornamentoInCorso = False
        End If
        nPreviousTabCylevan = CShort(tabStripCylevan.SelectedIndex)

    End Sub

    Private Sub tabStripCylevan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabStripCylevan.Click
        Dim i As Integer
        Dim szValue As String
        Dim szSection As String
        Dim szKey As String
        Dim n As Short
        n = tabStripCylevan.SelectedIndex + 1
        AttivaTabStop_Cylevan(n)

        If Not bAggiornamentoInCorso Then
            bAggiornamentoInCorso = True

            i = tabStripCylevan.SelectedIndex + 1

            IndexGeneratoreAttuale = CShort(i)
            tabStripCylevan.SelectedIndex = IndexGeneratoreAttuale - 1

            ScriviKeyFileConfig("Generale", "GeneratoreAttivo", IndexGeneratoreAttuale, szConfigFilePathCylevan)

            ' Marca che il nuovo generatore è in uso
            szSection = "Generatore " & CStr(IndexGeneratoreAttuale)
            szValue = CylevanGestioneTabelle.tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sFunzioneH
            szKey = "FunzioneH"
            ScriviKeyFileConfig(szSection, szKey, szValue, szConfigFilePathCylevan)

            ' Aggiorna il tipo generatore, potenza, funzione e H visualizzati dopo  il cambio generatore
            AggiornaDatiVideo_Cylevan(True)
            System.Windows.Forms.Application.DoEvents()

            ' The flag is cleared only after DoEvents, so tab events handled during DoEvents still
            ' see the update in progress and skip it.
            bAggiornamentoInCorso = False
        End If


    End Sub

    Private Sub tabStripCylevan_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles tabStripCylevan.MouseDown
    End Sub

    Private Sub tabStripCylevan_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles tabStripCylevan.MouseClick
    End Sub

    Private Sub butPartiDiUsura_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butPartiDiUsura.Click
        frmCylevanConsumabili1.ShowDialog()
    End Sub

    Private Sub butF6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butMarkSpot.Click
        frmCylevanMarkSpot1.ShowDialog()
    End Sub
End Class
