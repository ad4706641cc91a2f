' Builds and queues serial memory-read requests for up to four thermal generators, then turns the
' fault codes they report into titles and messages for display. It also lets the user pick a
' cutting process, either from a selection dialog or by combining material, thickness, gas,
' current and type in the combos to look up a process ID in the USR cut table. Buttons route to
' saving, factory restore, the monitor dialog and the other cutting screens. Generators are
' numbered 1 to 4 in calls and stored at 0 to 3 in ArrayGeneratori_Thermal, tDiagDaGen_T and
' tDatiPerTest_T. The bAggiornamentoInCorso flag keeps combo events from reacting while a routine
' here rewrites the screen.
Option Compare Text
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmThermal
    Inherits System.Windows.Forms.Form

    Public WithEvents frmProcessiTaglio As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Holds the selected process parameter string; the user cannot type into it, so only the
    ''' selection routine changes its text.
    ''' </summary>
    Public WithEvents txtFunzioneH As System.Windows.Forms.TextBox

#Region "LETTURA HiGenFw THERMAL"
    ''' <summary>
    ''' Queues the one-off hardware and firmware reads for every present generator;
    ''' nCommandsToSend_T grows by 13 per present generator, four per nInd1 pass plus one for the
    ''' system read, while the request for device 11 is queued without touching the counter.
    ''' </summary>
    Public Sub GetInfoHwFw_Thermal()


        'FUNZIONE CHE MANDA LA SEQUENZA DI IN COMANDI PER ESTRARRE HI e FW

        '                CLASS  Parameters    Devices 3 primi per FW a seguire per HW
        'GET SINGLE       2          2        1 - 7   1 - 3    N. 16
        'ACQUISITION      2         16        4 - 7   1 - 3    N. 2
        'SYSTEM           6          0        0       0 - 2    N. 1

        Dim nDevice As Short
        Dim nInd1 As Short, nInd2 As Short
        Dim nGen As Short

        ' nGen is 1-based for the serial calls, so the presence flag is read at nGen - 1.
        For nGen = 1 To 4
            'Verifica se generatore presente
            If ThermalGestioneTabelle.ArrayGeneratori_Thermal(nGen - 1).bPresente Then

                ' nInd1 walks the three boards that CheckError_Thermal labels CCM, DMC and DPC (0,
                ' 1, 2), and each board gets the same five reads.
                For nInd1 = 0 To 2
                    nDevice = 1
                    ThermalLineaSeriale.MemGetSingle_Thermal(nInd1, nGen, nDevice)
                    ThermalLineaSeriale.nCommandsToSend_T += 1 'counter comandi da inviare

                    nDevice = 2
                    ThermalLineaSeriale.MemGetSingle_Thermal(nInd1, nGen, nDevice)
                    ThermalLineaSeriale.nCommandsToSend_T += 1 'counter comandi da inviare

                    nDevice = 3
                    ThermalLineaSeriale.MemGetSingle_Thermal(nInd1, nGen, nDevice)
                    ThermalLineaSeriale.nCommandsToSend_T += 1 'counter comandi da inviare

                    nDevice = 4
                    ThermalLineaSeriale.MemGetSingle_Thermal(nInd1, nGen, nDevice)
                    ThermalLineaSeriale.nCommandsToSend_T += 1 'counter comandi da inviare

                    nDevice = 11
                    ThermalLineaSeriale.MemGetSingle_Thermal(nInd1, nGen, nDevice)

                Next nInd1

                'MEMORY SYSTEM

                nDevice = 4612
                ' The system memory read goes through board 0.
                nInd2 = 0
                ThermalLineaSeriale.MemGetSingle_Thermal(nInd2, nGen, nDevice)
                ThermalLineaSeriale.nCommandsToSend_T += 1 'counter comandi da inviare

            End If
        Next nGen

    End Sub
#End Region

#Region "SELEZIONA PROCESSO THERMAL"
    ''' <summary>
    ''' Opens the process selection dialog, settles any unsaved edits, splits the chosen parameter
    ''' string into function number, material, thickness, gas, current and type, loads that process
    ''' onto the screen, and stores the function number both on the current generator and in the
    ''' config file.
    ''' </summary>
    Private Sub SelezionaProcesso_Thermal()

        ' Starts with one empty element so the array exists before Utility.SeparaParametri fills
        ' it with the split fields.
        Dim sParVect() As String = {""}

        Dim tDatiProcesso_T As ThermalGestioneTabelle.DATI_PROCESSI_ID_T
        Dim nScript_T As Short

        ' Seeds the shared selection with the current text before the dialog opens; the empty
        ' check after the dialog reads the same shared fields.
        WaterGenerali.sParamSelezionato = Me.txtFunzioneH.Text

        ' GENERALI.ListaProcessi is replaced with a copy of the thermal list before the dialog is
        ' shown.
        GENERALI.ListaProcessi = VB6.CopyArray(GENERALI.ListaProcessi_Thermal)
        frmSelezionaProcessi.ShowDialog()

        ' An empty selection or index ends the routine before the guard flag is set, so nothing
        ' needs resetting on cancel.
        If WaterGenerali.sParamSelezionato = "" Or WaterGenerali.nIndexParamSelezionato = "" Then Exit Sub

        ' The flag also stops the combo SelectedIndexChanged handlers, which would otherwise react
        ' to the fields this routine refills.
        If bAggiornamentoInCorso Then Exit Sub
        bAggiornamentoInCorso = True

        ' Unsaved edits are saved on Yes and replaced by factory data on No, before the new
        ' process overwrites the screen.
        If VerificaSeDatiSonoCambiati_Thermal() = True Then
            If MsgBox(MsgDatiCambiati, MsgBoxStyle.YesNo + MsgBoxStyle.Question, MsgAttenzione) = MsgBoxResult.Yes Then
                SalvaProcessoAttuale_Thermal()
            Else
                RipristinaDatiFactory_Thermal()
            End If
        End If

        'visualizzo il paramentro da settare
        Me.txtFunzioneH.Text = WaterGenerali.sParamSelezionato

        'Separo array di controllo dagli indirizzi di memoria e dai valori
        Utility.SeparaParametri(WaterGenerali.sParamSelezionato, sParVect)

        'SEPARO FUNZIONE H DAL N TAGLIO - ES F0HS1 estraggo le 2 cose separate
        Dim sFunctH As String = sParVect(0)

        ' Drops the first character and converts the rest, so "F12" gives 12; a non-numeric
        ' remainder makes CShort raise an error.
        Dim nFunctionH As Short = CShort(Mid(sFunctH, 2))
        Dim sMaterialeUSR As String = sParVect(1)
        Dim sSpessoreUSR As String = sParVect(2)
        ' Keeps all but the last two characters of the thickness field, so a 5-character value
        ' keeps its first 3; a field shorter than two characters gives Mid a negative length and
        ' raises an error.
        sSpessoreUSR = Mid(sSpessoreUSR, 1, Len(sSpessoreUSR) - 2)
        Dim sGasUSR As String = sParVect(3)
        ' Gas field loses only its last character.
        sGasUSR = Mid(sGasUSR, 1, Len(sGasUSR) - 1)
        Dim sCorrenteUSR As String = sParVect(4)
        Dim sTypeUSR As String
        ' Only a six-field string (upper bound 5) carries a cut type; otherwise a single space
        ' stands in its place.
        If UBound(sParVect) = 5 Then
            sTypeUSR = sParVect(5)
        Else
            sTypeUSR = " "
        End If

        'cerco numero del taglio nell'header
        If LoadProcessParametersCutUSR_Thermal(nFunctionH, tDatiProcesso_T, nScript_T) Then

            ShowParametriPlasma_Thermal(tDatiProcesso_T, True)

            'setto il cambio di proc avvenuto
            VerificaSeDatiSonoCambiatiSettaColore_Thermal()
        Else
            'Clear all fields
            ClearAllField_Thermal()
            UpdateMateriali_Thermal()
        End If

        ' Runs whether or not the load succeeded, so the generator and the config file always
        ' record the chosen number.
        ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sFunzioneH = CStr(nFunctionH)

        ' The section name carries the 1-based generator number, for example "Generatore 2" for
        ' IndexGeneratoreAttuale = 2.
        GENERALI.ScriviKeyFileConfig("Generatore " & IndexGeneratoreAttuale, "FunzioneH", CStr(nFunctionH), ThermalGenerali.szConfigFilePathThermal)

        AggiornaTestiLabel_Thermal()

        bAggiornamentoInCorso = False

    End Sub

    'Version plasma
    Public Sub ShowSwVersion_Thermal()
        ' The label language follows sLangExtension; any value other than "ITA" shows the English
        ' text.
        If sLangExtension = "ITA" Then
            stbPlasmaThermal.Items.Item(0).Text = "Versione: " & GENERALI.szVersione
        Else
            stbPlasmaThermal.Items.Item(0).Text = "Version: " & GENERALI.szVersione
        End If
    End Sub

#End Region

#Region "ROUTINES BUTTON APP"

    Private Sub butFactory_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butFactory.Click

        RipristinaDatiFactory_Thermal()

    End Sub

    Private Sub butSalva_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butSalva.Click

        SalvaProcessoAttuale_Thermal()

    End Sub

    ''' <summary>
    ''' Hides this form for the duration of the modal monitor dialog.
    ''' </summary>
    Private Sub butMonitor_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles butMonitor.Click

        'Apertura finestra MONITOR
        Me.Hide()
        frmThermalDiag.ShowDialog()
        ' Mono leaves the other forms disabled when a dialog ends by Hide, as the monitor does.
        Me.Enabled = True

    End Sub

    Private Sub butPlasma_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles butPlasma.Click
    End Sub

    'Cambio video
    Private Sub butOssiTaglio_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butOssiTaglio.Click
        ' Hides this form and shows the oxy-fuel screen; the call returns at once since no dialog
        ' is used.
        Me.Hide()
        frmOssiTaglio1.Visible = True
    End Sub

    'Cambio video
    Private Sub butWaterJet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butWaterJet.Click
        Me.Hide()
        frmWaterJet1.Visible = True
    End Sub

    ''' <summary>
    ''' Only changes the serial state to 2, which requests a resend; no data is sent from this
    ''' handler.
    ''' </summary>
    Private Sub butInviaDati_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butInviaDati.Click
        'PRIMO RIINVIO PER GENERATORE THERMAL

        'SOLO SE PER TUTTI I GEN. INIZIALIZZAZIONE VARIABILI SATA COMPLETATA
        If nStatoSeriale_Thermal = 4 Then Exit Sub

        nStatoSeriale_Thermal = 2

    End Sub
#End Region

#Region "FUNZIONI TROVATE SU INTERNET PER CHECK ERR THERMAL"

    'ESTRAE GEN. E DEVICE IN ERR.
    Public Function CheckError_Thermal(ByRef nGen As Short, ByRef nDevice As Short) As Boolean
        ' Receives the fault text lines read by LeggiFileFaults_Plasma_Thermal.
        Dim sTmp As String() = {""}
        Dim nInd1 As Short, nInd2 As Short, nInd3 As Short
        Dim nFault As Short
        Dim sTempo As String = ""

        ' The loops never stop at the first error, so on return nGen and nDevice hold the last
        ' generator and board found in error; nGen here is 0-based.
        CheckError_Thermal = False

        For nInd1 = 0 To 3
            ' A timed-out generator sets nGen but not nDevice, and its boards are not scanned.
            If tDatiPerTest_T(nInd1).bTimeOut Then
                CheckError_Thermal = True
                nGen = nInd1
            Else
                For nInd3 = 0 To 2

                    nFault = tDatiPerTest_T(nInd1).nFaultStatus(nInd3)

                    ' Board index nInd3 is 0, 1 or 2, matching the CCM, DMC and DPC prefixes used
                    ' below.
                    With tDiagDaGen_T(nInd1).tDevice(nInd3)

                        'SE C'E' NUOVO ERRORE LEGGE FILE ERR
                        If nFault <> 0 And .bDatiPronti Then
                            CheckError_Thermal = True
                            nGen = nInd1
                            nDevice = nInd3
                            If LeggiFileFaults_Plasma_Thermal(sTmp, nInd3, .tFaultStatus.nFaultStatus, .tFaultStatus.nFaultParameters) Then

                                ' With three or more lines, the first two lines joined by spaces
                                ' form the title and every line goes into the message; with fewer
                                ' lines, the previous title and message stay as they were.
                                If UBound(sTmp) > 1 Then
                                    .tFaultStatus.sErrTitle = ""
                                    .tFaultStatus.sMsg = ""

                                    For nInd2 = 0 To UBound(sTmp)
                                        If nInd2 <= 1 Then
                                            .tFaultStatus.sErrTitle = .tFaultStatus.sErrTitle & sTmp(nInd2) & " "
                                        End If
                                        .tFaultStatus.sMsg = .tFaultStatus.sMsg & sTmp(nInd2) & vbNewLine
                                    Next

                                    ' Option Compare Text makes this comparison case-insensitive;
                                    ' the purge flag is set only for a title starting with
                                    ' "CCM-3-4" while the serial state is 8, 9 or 10, and the flag
                                    ' array is indexed by the 1-based generator.
                                    If Mid(.tFaultStatus.sErrTitle, 1, 7) = "CCM-3-4" Then
                                        If nStatoSeriale_Thermal = 8 Or nStatoSeriale_Thermal = 9 Or nStatoSeriale_Thermal = 10 Then
                                            bPurgingInCorso_T(nInd1 + 1) = True
                                        Else
                                            bPurgingInCorso_T(nInd1 + 1) = False
                                        End If
                                    Else
                                        bPurgingInCorso_T(nInd1 + 1) = False
                                    End If
                                End If
                            Else
                                ' When the fault file cannot be read, the title is built from the
                                ' codes, for example board 1 with status 3 and parameters 4 gives
                                ' "DMC-3-4", and the message is emptied.
                                Select Case nInd3
                                    Case 0
                                        sTempo = "CCM-" & CStr(.tFaultStatus.nFaultStatus) & "-" & CStr(.tFaultStatus.nFaultParameters)
                                    Case 1
                                        sTempo = "DMC-" & CStr(.tFaultStatus.nFaultStatus) & "-" & CStr(.tFaultStatus.nFaultParameters)
                                    Case 2
                                        sTempo = "DPC-" & CStr(.tFaultStatus.nFaultStatus) & "-" & CStr(.tFaultStatus.nFaultParameters)
                                End Select
                                .tFaultStatus.sErrTitle = sTempo
                                .tFaultStatus.sMsg = ""
                            End If
                        Else
                            ' Only the board 0 pass clears the purge flag when no fault is
                            ' present; the title and message are emptied for every such board.
                            If nInd3 = 0 Then bPurgingInCorso_T(nInd1 + 1) = False
                            .tFaultStatus.sErrTitle = ""
                            .tFaultStatus.sMsg = ""
                        End If
                    End With
                Next
            End If
        Next

    End Function

    'VERIFICA SE I DATI CONTENUTI IN tComandiDaInviare_Thermal SONO
    'INVIATI E IN TIMEOUT 

    Public Function CheckTimeOut_Thermal() As Boolean
        Dim iPos As Short
        Dim bRit As Boolean
        Dim iStatus As Short

        bRit = False

        'rif stringa in esec
        With tComandiDaInviare_Thermal
            ' pToDo points at the command currently being processed, and only its status is
            ' inspected.
            iPos = .pToDo

            'Verifica status per pos puntatore
            iStatus = .tComando(iPos).iStatus

            Select Case iStatus

                Case 2
                    'verifica se timeout con tempi tx rx
                    If .tComando(.pToDo).cTimeTX <> CDec(0) And .tComando(.pToDo).cTimeRX = CDec(0) Then

                    End If

            End Select
        End With

        CheckTimeOut_Thermal = bRit

    End Function

    'ROUTINE USATA SOLO PER MEMORY LETTURA PER AGGIORNARE INFO GEN. E DIAG. 

    Public Sub MemRichiesteInfoGeneratore_Thermal(ByRef nGenAttuale As Short, ByRef bCompleto As Boolean)

        'Sequenza funzioni richieste ogni ciclo su tutti gen/device/mem

        Dim nIndDev As Short, nDevice As Short
        Dim nInd2 As Short, nFaultStatus As Short
        Dim nGen As Short

        'solo gen  presente
        nGen = nGenAttuale

        ' Nothing is queued for a generator that is not present.
        With ArrayGeneratori_Thermal(nGen - 1)
            If .bPresente Then

                nDevice = 11
                MemGetSingle_Thermal(2, nGen, nDevice)

                MemGetSingle_Thermal(2, nGen, 8)

                MemGetSingle_Thermal(1, nGen, 8)

                'versione teensy
                MemGetSingle_Thermal(0, nGen, 6)

                'versione TEENSY++

                MemGetSingle_Thermal(0, nGen, 7)

                MemGetSingle_Thermal(0, nGen, 8)


                'VERIFICA SE PRESENTE FUALT PER I 3 DEVICE E LEGGE IL RELATIVO FILE 
                For nIndDev = 2 To 0 Step -1

                    ' Boards are checked from 2 down to 0, so their fault detail reads are queued
                    ' in that order.
                    nFaultStatus = tDiagDaGen_T(nGen - 1).tDevice(nIndDev).tFaultStatus.nFaultStatus

                    ' Option Strict Off lets the Short act as a condition, so any nonzero status
                    ' counts as a fault.
                    If nFaultStatus Then

                        ' The detail address is the board base plus status minus one, so board 1
                        ' with status 3 reads 8192 + 2 = 8194.
                        nInd2 = nFaultStatus - 1

                        Select Case nIndDev
                            Case 0
                                nDevice = 4096 + nInd2
                            Case 1
                                nDevice = 8192 + nInd2
                            Case 2
                                nDevice = 12288 + nInd2
                        End Select

                        MemGetSingle_Thermal(nIndDev, nGen, nDevice)

                    End If


                Next

                ' The visible diagnostic form is enough to add the measurement reads, but the
                ' purge read 8705 needs bCompleto itself.
                If bCompleto Or frmThermalDiag.Visible Then

                    'energia + cons per PURGING
                    If bCompleto Then
                        nDevice = 8705
                        MemGetSingle_Thermal(1, nGen, nDevice)
                    End If


                    'CORRENTI SUPERFASICI
                    nDevice = 4609
                    MemGetSingle_Thermal(0, nGen, nDevice)

                    nDevice = 4610
                    MemGetSingle_Thermal(0, nGen, nDevice)

                    nDevice = 4611
                    MemGetSingle_Thermal(0, nGen, nDevice)

                    'PRIMARIO
                    nDevice = 6145
                    MemGetSingle_Thermal(0, nGen, nDevice)

                    nDevice = 6146
                    MemGetSingle_Thermal(0, nGen, nDevice)

                    nDevice = 6147
                    MemGetSingle_Thermal(0, nGen, nDevice)

                    'secondari
                    nDevice = 12804
                    MemGetSingle_Thermal(2, nGen, nDevice)

                    nDevice = 12805
                    MemGetSingle_Thermal(2, nGen, nDevice)

                    nDevice = 12806
                    MemGetSingle_Thermal(2, nGen, nDevice)

                    nDevice = 12807
                    MemGetSingle_Thermal(2, nGen, nDevice)

                End If
            End If

        End With

    End Sub

#End Region

#Region "ROUTINS GESTIONE TABELLE"

    'CLEAR DATI SU TUTTI I CONTROLLI CUTTING SPREADSHEET
    Public Sub ClearAllField_Thermal()
        Dim nIndex As Short

        For nIndex = 1 To 4
            cbMateriale(nIndex).Items.Clear()
            cbSpessore(nIndex).Items.Clear()
            cbGasUsati(nIndex).Items.Clear()
            cbCorrente(nIndex).Items.Clear()
            cbTipoTaglio(nIndex).Items.Clear()
        Next

        For nIndex = 1 To 4
            txtAltezzaSfondamento(nIndex).Text = CStr(0)
            txtAltezzaTaglio(nIndex).Text = CStr(0)
            txtAltezzaTrasferimento(nIndex).Text = CStr(0)
            txtCorrenteArco(nIndex).Text = CStr(0)
            txtGasPreflusso(nIndex).Text = ""
            txtGasTaglio(nIndex).Text = ""
            txtGasSchermo(nIndex).Text = ""
            txtVelocita(nIndex).Text = CStr(0)
            txtKerf(nIndex).Text = CStr(0)
            txtPressionePreflusso(nIndex).Text = CStr(0)
            txtRitardoInserzione(nIndex).Text = CStr(0)
            txtRitardoMovimento(nIndex).Text = CStr(0)
            txtTensioneArco(nIndex).Text = CStr(0)
            txtTempoSfondamento(nIndex).Text = CStr(0)
            txtPressionePreflusso(nIndex).Text = CStr(0)
            txtPressioneTaglio(nIndex).Text = CStr(0)
            txtPressioneProtezione(nIndex).Text = CStr(0)
        Next

    End Sub

    'Effettua la ricerca del programma di taglio da utente
    Public Function FindProcessNumberUSR_Thermal(ByRef sMat As String, ByRef sSpes As String, ByRef sCorr As String, ByRef sGas As String, ByRef sType As String) As Short
        Dim nInd As Short, nGas1 As Short, nGas2 As Short, sGas1 As String, sGas2 As String, nMat As Short

        FindProcessNumberUSR_Thermal = 0

        nMat = MaterialeToIndex_Thermal(sMat)

        'NUOVA VERSIONE 
        nGas1 = InStr(1, sGas, "/", vbTextCompare)
        sGas1 = Mid(sGas, 1, nGas1 - 1)
        sGas2 = Mid(sGas, nGas1 + 1)

        ' Both halves become column indices through the same lookup, so "AR/N2" yields two
        ' separate indices compared with sData(0) and sData(2).
        nGas1 = GasToIndex_Thermal(sGas1)
        nGas2 = GasToIndex_Thermal(sGas2)

        For nInd = 0 To tDbThermalCUT.USR.nNumeroProcessi - 1

            With tDbThermalCUT.USR.sProcessi(nInd)

                ' The material index is compared as text, and the thickness is matched exactly as
                ' given, so callers pass it through MettiPunto first.
                If .sHeader.sMateriale = CStr(nMat) Then
                    If .sHeader.sSpessore = sSpes Then
                        If .sParam10496.sData(0) = nGas1 And .sParam10496.sData(2) = nGas2 Then
                            If .sParam6400.sData(20) = sCorr Then
                                If .sHeader.sBFEM = sType Then
                                    FindProcessNumberUSR_Thermal = CShort(.sHeader.sProcCutID)
                                    Exit For
                                End If
                            End If
                        End If
                    End If
                End If
            End With

        Next

    End Function

    'Verifica l'index della materiale rispetto al database
    Private Function MaterialeToIndex_Thermal(ByRef sMateriale As String) As Short
        Dim nInd As Short

        For nInd = 2 To 9
            ' Option Compare Text makes the code match case-insensitive.
            If sMateriale = tDbThermalCUT.USR.sMaterialCode(nInd) Then Exit For
        Next nInd

        MaterialeToIndex_Thermal = nInd - 2

    End Function

    'NEW ROUTINE PER GESTIONE GAS INSERITO COME STRINGA
    'Routine che serve a ricercare la miscela per tab USR
    'DI TAGLIO COME PER ESEMPIO AR/O2/N2 in stringa
    'linguetta CUT_USR , righe di inizio 2 cella D, E, F

    'arg DATO DA RICERCARE

    'ritorno INDEX COLONNA TROVATA
    Private Function GasToIndex_Thermal(ByRef sGas As String) As Short
        Dim nInd As Short

        For nInd = 2 To 16
            If sGas = tDbThermalCUT.USR.sGasCode(nInd) Then Exit For
        Next nInd

        GasToIndex_Thermal = nInd - 2

    End Function

#End Region

#Region "GESTIONE COMBO PER CUTTING"
    ''' <summary>
    ''' Reacts only when the chosen current differs from the one stored for the current generator,
    ''' then refreshes the cut types, looks up the matching process, loads its parameters and stores
    ''' its number as the generator's function.
    ''' </summary>
    Public Sub cbCorrente_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCorrente.SelectedIndexChanged
        ' Index picks the row of the control array that raised the event, and every lookup below
        ' reads the same row.
        Dim Index As Short = cbCorrente.GetIndex(eventSender)

        If bAggiornamentoInCorso Then Exit Sub

        If ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sCorrente = cbCorrente.Item(Index).Text Then Exit Sub
        bAggiornamentoInCorso = True

        ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sCorrente = cbCorrente.Item(Index).Text

        'Recupera il tipo del processo
        Dim tTmpCutType As DATI_PROCESSI_ID_T
        ' The cut type list is refreshed before the lookup, so the type text used below is the one
        ' left after the refresh.
        UpdateTipoTaglio_Thermal(tTmpCutType)


        Dim nCut As Short
        Dim nScript_T As Short


        nCut = FindProcessNumberUSR_Thermal(Me.cbMateriale(Index).Text,
                                            MettiPunto(Me.cbSpessore(Index).Text),
                                            cbCorrente.Item(Index).Text,
                                            cbGasUsati.Item(Index).Text,
                                            cbTipoTaglio.Item(Index).Text)

        'CUTTING
        LoadProcessParametersCutUSR_Thermal(nCut, tTmpCutType, nScript_T)

        ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sFunzioneH = CStr(nCut)

        ' Passes False, whereas the cut type handler passes True and loads no parameters itself.
        AggiornaDatiVideo_Thermal(False)

        bAggiornamentoInCorso = False

    End Sub

    Private Sub cbCorrente_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCorrente.Enter
        Dim Index As Short = cbCorrente.GetIndex(eventSender)

    End Sub

    Private Sub cbCorrente_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbCorrente.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Modifier keys live above bit 16 of KeyData, so this division gives 1 for Shift, 2 for
        ' Ctrl and 4 for Alt, and Ctrl+Shift gives &H30000 \ &H10000 = 3.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = cbCorrente.GetIndex(eventSender)

        ComboWriteManage(cbCorrente.Item(Index), KeyCode, Shift)

    End Sub

    Private Sub cbCorrente_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbCorrente.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = cbCorrente.GetIndex(eventSender)

        'Per cb non editabili tolgo caratteri a tastiera
        If bCbReadOnly Then
            KeyAscii = 0
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub cbGasUsati_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbGasUsati.Enter
        Dim Index As Short = cbGasUsati.GetIndex(eventSender)

    End Sub

    Private Sub cbGasUsati_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbGasUsati.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = cbGasUsati.GetIndex(eventSender)

        ComboWriteManage(cbGasUsati.Item(Index), KeyCode, Shift)

    End Sub

    Private Sub cbGasUsati_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbGasUsati.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = cbGasUsati.GetIndex(eventSender)

        'Per cb non editabili tolgo caratteri a tastiera
        If bCbReadOnly Then
            KeyAscii = 0
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    Private Sub cbTipoTaglio_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbTipoTaglio.Enter
        Dim Index As Short = cbTipoTaglio.GetIndex(eventSender)

    End Sub

    ''' <summary>
    ''' Enter is the only key that opens the process selection.
    ''' </summary>
    Private Sub txtFunzioneH_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtFunzioneH.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        If KeyCode = System.Windows.Forms.Keys.Enter Then
            'CARICO PROCESSO SELEZIONATO SU VIDEO

            SelezionaProcesso_Thermal()
        Else
            KeyCode = 0

        End If

    End Sub

    Private Sub txtFunzioneH_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtFunzioneH.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Every character is discarded and marked handled, so the field cannot be typed into.
        KeyAscii = 0

        eventArgs.KeyChar = Chr(KeyAscii)

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    'CAMBIO TAGLIO
    Public Sub cbTipoTaglio_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbTipoTaglio.SelectedIndexChanged
        ' Like the current handler, it compares against the stored value first, but it stores the
        ' lookup result without loading parameters and refreshes the screen with True.
        Dim Index As Short = cbTipoTaglio.GetIndex(eventSender)

        If bAggiornamentoInCorso Then Exit Sub
        If ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sTipoTaglio = cbTipoTaglio.Item(Index).Text Then Exit Sub

        bAggiornamentoInCorso = True

        ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sTipoTaglio = cbTipoTaglio.Item(Index).Text
        Dim nCut As Short

        nCut = FindProcessNumberUSR_Thermal(Me.cbMateriale(Index).Text,
                                            MettiPunto(Me.cbSpessore(Index).Text),
                                            cbCorrente.Item(Index).Text,
                                            cbGasUsati.Item(Index).Text,
                                            cbTipoTaglio.Item(Index).Text)


        ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sFunzioneH = CStr(nCut)

        AggiornaDatiVideo_Thermal(True)

        bAggiornamentoInCorso = False

    End Sub

    Private Sub cbTipoTaglio_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbTipoTaglio.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = cbTipoTaglio.GetIndex(eventSender)

        ComboWriteManage(cbTipoTaglio.Item(Index), KeyCode, Shift)

    End Sub
#End Region

    ''' <summary>
    ''' Shows one message box for each board that has fault text, walking generators 1 to 4 and,
    ''' within each, boards 2 down to 0; the box title carries the 1-based generator number.
    ''' </summary>
    Private Sub butFaultInfo_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles butFaultInfo.Click
        Dim nInd1 As Short, nInd2 As Short

        For nInd1 = 0 To 3

            For nInd2 = 2 To 0 Step -1

                With tDiagDaGen_T(nInd1)

                    If .tDevice(nInd2).tFaultStatus.sMsg <> "" Then
                        ' One box is shown per non-empty message, devices 2 down to 0.
                        MsgBox(.tDevice(nInd2).tFaultStatus.sMsg, MsgBoxStyle.Exclamation, "WARNING PLASMA " & nInd1 + 1)
                    End If

                End With

            Next nInd2

        Next nInd1
    End Sub
End Class
