' Holds the shared state and routines for the plasma generators: gas captions and changed-value
' colours on the form, export of process tables from INI files, loading of the INI configuration,
' and transfer of cut data to the PLC. Serial traffic runs through one queue of three-digit
' command codes, each tagged with a generator number. Callers queue with InserisciComando_Hyper,
' and EseguiComando_Hyper, run once per cycle, moves the head slot through the status constants
' until it is dequeued. tComandiDaInviare_Hyper.Initialize must run before the first insert.
' Option Compare Text makes the module's string =, < and > tests case-insensitive, so 'h12' counts
' as a plasma function and 'yes' enables the serial link.
Option Compare Text
Imports Microsoft.VisualBasic.Compatibility
Module HyperGenerali

#Region "Dichiarazione strutture"
    ''' <summary>
    ''' Fixed-capacity circular command queue. pFree is the slot the next insert fills and pToDo is
    ''' the slot EseguiComando_Hyper works on. nComandiPresenti both blocks inserts at 30 and tells
    ''' the executor whether anything is pending. Both pointers step from 30 back to 1, not 0, so
    ''' after the first lap only slots 1 to 30 are in use.
    ''' </summary>
    Structure ArrayDatiComando_H
        Dim pFree As Short
        Dim pToDo As Short
        Dim nComandiPresenti As Short
        <VBFixedArray(30)> Dim tComando() As DatiComando_H
        ''' <summary>
        ''' The VBFixedArray attribute does not allocate the array, so tComando stays Nothing until
        ''' this ReDim runs. ReDim creates indices 0 to 30, which covers every value the two
        ''' pointers can take.
        ''' </summary>
        Public Sub Initialize()
            '    'successivamente all'UBound della struttura, si utilizza la seguente notazione
            ReDim tComando(30)
        End Sub
    End Structure
    ''' <summary>
    ''' One queued command: the target generator, a status from the *_H constants, the command code,
    ''' an optional H function passed with it, the reply text, and the send and receive readings
    ''' taken from ReadTimerMilliSec.
    ''' </summary>
    Structure DatiComando_H
        Dim nGeneratore As Short
        Dim iStatus As Short
        Dim sComando As String
        Dim sFunzH As String
        Dim sRisposta As String
        Dim cTimeTX As Decimal
        Dim cTimeRX As Decimal
    End Structure

    Structure DatiDiagnostici
        ' dati relativi a comando DIAGNOSTICO
        Dim sPC_Renamed As String 'pressione olio
        Dim sPP As String 'Posizione potenziometro
        Dim sSC As String 'stato contatto pressione olio
        Dim sSP As String ' stato contatto pressione miscelatore
        Dim sCS As String ' stato contatto seriale
        Dim sST As String 'stato Torce
        Dim sER As String 'stato di errore
        Dim sCG1 As String 'corrente filo GTA 1
        Dim sCG2 As String ' corrente filo GTA 2
        Dim sMV1 As String ' numero tra 0 e 07 volt elettrodo rondella
        Dim sMV2 As String ' numero tra 0 e 07 volt elettrodo
    End Structure

#End Region
#Region "Dichiarazioni variabili"
    Public nPointHyper As System.Drawing.Point
    Public nPointHyperDiag As System.Drawing.Point


    Public bInvioInCorso As Boolean
    'variabile per settaggio fissato della configurazione macchina
    Public sIdentificaGeneratore As String


    ''' <summary>
    ''' Holds only the file name; LeggiFileConfig_Hyper reads from the full path in
    ''' szConfigFilePathHyper.
    ''' </summary>
    Public Const HyperConfigFile As String = "HyperTherm.ini"
    Public szConfigFilePathHyper As String
    Public szFileTabelle_Plasma As String
    Public szPathFileUSR_Plasma As String
    Public szPathFileFAC_Plasma As String

    ''' <summary>
    ''' One queue serves every generator; the generator is recorded per slot, so commands for
    ''' different generators go out in the order they were queued.
    ''' </summary>
    Public tComandiDaInviare_Hyper As ArrayDatiComando_H
    'array usati in gestione buffer di ricezione
    Public Const FREE_H As Short = 0
    ''' <summary>
    ''' Status path in this module: InserisciComando_Hyper sets DA_INVIARE_H, a timeout on an
    ''' INVIATO_H slot sets it back to DA_INVIARE_H for a resend, and RICEVUTO_H or a final timeout
    ''' ends in ANALIZZATO_H as the slot is dequeued.
    ''' </summary>
    Public Const DA_INVIARE_H As Short = 1
    Public Const INVIATO_H As Short = 2
    Public Const RICEVUTO_H As Short = 3
    Public Const ANALIZZATO_H As Short = 4
    Public Const ERRORE_H As Short = 5
    'gestione array comandi diagnostici
    'array usati in gestione diagnostica avanzata
    Public tDiag_H(4) As DatiDiagnostici

#End Region
#Region "Dichiarazione Funzioni"

    ''' <summary>
    ''' Splits the gas selection of the current generator, written as plasma part, slash, shielding
    ''' part, into the two group-box captions. When the plasma part names two gases joined by '
    ''' &amp; ', it also fills the Gas1/Gas2 labels and unlocks both value boxes.
    ''' </summary>
    Sub AggiornaLabelGroup_Hyper()
        Dim nGen As Short
        Dim nPosColon1 As Object
        Dim nPosAmper1 As Object
        Dim sLabelDaScomp As String
        Dim sLabelComp As String
        Dim nLun As Object
        Dim sApp As String
        Dim sApp2 As String
        Dim nPos As Object
        Dim sAppGas1 As String
        Dim sAppGas2 As String
        ' nGen indexes the form's control arrays, which start at 1; the matching entry in
        ' ArrayDatiGeneratori_Hyper is nGen - 1.
        nGen = Generali.IndexGeneratoreAttuale
        'cerco posizione carattere 
        nPosColon1 = InStr(frmPlasmaHyper1.cbTipoGas(nGen).Text, "/", CompareMethod.Text)
        'se != 0
        If nPosColon1 <> 0 Then
            'prendo parte sx gen selezionato
            sLabelDaScomp = Trim(Mid(frmPlasmaHyper1.cbTipoGas(nGen).Text, 1, nPosColon1 - 1))
            'cerco posizione carattere & 
            nPosAmper1 = InStr(sLabelDaScomp, "&", CompareMethod.Text)
            ' A single & in a WinForms caption marks a mnemonic and is not displayed, so it is
            ' doubled. For 'H35 & N2', Mid up to position 5 gives 'H35 &', and adding '&' and '
            ' N2' gives 'H35 && N2', which is shown as 'H35 & N2'.
            If nPosAmper1 <> 0 Then
                sAppGas1 = Mid(sLabelDaScomp, 1, nPosAmper1) & "&" & Mid(sLabelDaScomp, nPosAmper1 + 1)
            Else
                sAppGas1 = sLabelDaScomp
            End If
            'prendo parte dx gen selezionato
            sApp = Trim(Mid(frmPlasmaHyper1.cbTipoGas(nGen).Text, nPosColon1 + 1))
            ' The shielding part gets the same & doubling for its caption but is never split into
            ' labels.
            nPos = InStr(sApp, "&", CompareMethod.Text)
            If nPos <> 0 Then
                sAppGas2 = Mid(sApp, 1, nPos) & "&" & Mid(sApp, nPos + 1)
            Else
                sAppGas2 = sApp
            End If
            'faccio group box
            frmPlasmaHyper1.frmGasPlasma(nGen).Text = MemFrmGasPlasma & " (" & sAppGas1 & ")"
            frmPlasmaHyper1.frmGasProtezione(nGen).Text = MemFrmGasProtezione & " (" & sAppGas2 & ")"
            'carico label gas 1/gas2
            If nPosAmper1 = 0 Then
                frmPlasmaHyper1.labGas1(nGen).Text = ""
                frmPlasmaHyper1.labGas2(nGen).Text = ""
                With ArrayDatiGeneratori_Hyper(Generali.IndexGeneratoreAttuale - 1).USR.DatiPlasma_Hyper
                    frmPlasmaHyper1.txtGas1(nGen).Text = CStr(.Dati(2))
                    frmPlasmaHyper1.txtGas2(nGen).Text = CStr(.Dati(3))
                End With
                frmPlasmaHyper1.txtGas1(nGen).Enabled = False
                frmPlasmaHyper1.txtGas2(nGen).Enabled = False
            Else
                ' nPosColon1 is reused here for the & position. The second name is taken from two
                ' characters after the &, so the split expects a space after it: 'H35 & N2' yields
                ' 'H35' and 'N2', while 'H35&N2' would yield 'H35' and '2'.
                nPosColon1 = InStr(sLabelDaScomp, "&", CompareMethod.Text)
                sLabelComp = Trim(Mid(sLabelDaScomp, 1, nPosColon1 - 1))
                sLabelDaScomp = Trim(Mid(sLabelDaScomp, nPosColon1 + 2))
                frmPlasmaHyper1.labGas1(nGen).Text = sLabelComp
                frmPlasmaHyper1.labGas2(nGen).Text = sLabelDaScomp
                frmPlasmaHyper1.txtGas1(nGen).Enabled = True
                frmPlasmaHyper1.txtGas2(nGen).Enabled = True
            End If
        Else
            'metto i label di default
            frmPlasmaHyper1.frmGasPlasma(nGen).Text = MemFrmGasPlasma & " ( )"
            frmPlasmaHyper1.frmGasProtezione(nGen).Text = MemFrmGasProtezione & " ( )"
            'tolgo visibilita alle labels gas1 e gas2
            frmPlasmaHyper1.labGas1(nGen).Text = ""
            frmPlasmaHyper1.labGas2(nGen).Text = ""
            frmPlasmaHyper1.txtGas1(nGen).Enabled = True
            frmPlasmaHyper1.txtGas2(nGen).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Colours a text box when its number differs from the stored USR value for the same field.
    ''' idText 0-10 selects DatiGenerali_Hyper, 11-14 DatiPlasma_Hyper and 15-16
    ''' DatiProtezione_Hyper, each at idText minus the start of its range. For example, 13 compares
    ''' with DatiPlasma_Hyper.Dati(2), the Gas1 value. Any other idText leaves bNegro False.
    ''' </summary>
    Sub CheckAndSetForeColor_Hyper(ByRef txtBOX As TextBox, ByRef idText As Short)
        Dim bNegro As Boolean
        Dim sApp As String
        ' Skipped while bAggiornamentoInCorso is set, so values written by code during a refresh
        ' do not change colours.
        If bAggiornamentoInCorso Then Exit Sub
        bNegro = False
        ' An empty box counts as 0, so clearing a field whose stored value is 0 is not flagged.
        ' Text that CDbl cannot convert raises an exception.
        If txtBOX.Text = "" Then '__formattare dato
            sApp = "0"
        Else
            sApp = txtBOX.Text
        End If
        With ArrayDatiGeneratori_Hyper(Generali.IndexGeneratoreAttuale - 1)
            Select Case idText
                Case 0 To 10
                    If CDbl(.USR.DatiGenerali_Hyper.Dati(idText)) <> CDbl(sApp) Then
                        bNegro = True
                    End If
                Case 11 To 14
                    If CDbl(.USR.DatiPlasma_Hyper.Dati(idText - 11)) <> CDbl(sApp) Then
                        bNegro = True
                    End If
                Case 15 To 16
                    If CDbl(.USR.DatiProtezione_Hyper.Dati(idText - 15)) <> CDbl(sApp) Then
                        bNegro = True
                    End If
            End Select
        End With
        SetForeColorDati(txtBOX, bNegro)
    End Sub
    ''' <summary>
    ''' Writes one part of a text export to a file the caller has already opened. When bIntestazione
    ''' is True it writes the header block; otherwise it writes one row for each thickness found in
    ''' the INI table sFileName. Columns have fixed widths of 8, 10, 20, 10, 20 and 20. They are
    ''' built by Mid assignment into space-filled strings, which never changes a string's length, so
    ''' longer text is cut to the column width. nFunzH is ByRef and grows by one per row written.
    ''' </summary>
    Sub EsportaUnProcesso_Hyper(ByRef bIntestazione As Boolean, ByRef nFunzH As Short, ByRef sMaterialeSel As String,
                                 ByRef sCorrrente As String, ByRef sTipiGas As String, ByRef sSpessore() As String,
                                 ByRef FileNumber As Short, ByRef sFileName As String)
        'varibili per intestazione 
        Dim sColSet As String = ""
        Dim sColTipo As String = ""
        Dim sColMateriale As String = ""
        Dim sColCorrenteNominale As String = ""
        Dim sColTipiDiGas As String = ""
        Dim sColSpessore As String = ""
        'variabili per record da stampare
        Dim Dato1 As String
        Dim Dato2 As String
        Dim Dato3 As String
        Dim Dato4 As String
        Dim Dato5 As String
        Dim Dato6 As String
        Dim Dato7 As String
        Dim nIndex As Short
        Dim sTemp As String
        Dim sSection As String
        Dim sKey As String
        Dim sRetVal As String
        Dim Result As Integer
        Dim sBuffer As String
        Dim sValore As String
        Dim sSet As String


        If bIntestazione Then
            'stampo intestazione sul file 
            PrintLine(FileNumber, sMaterialeSel)
            PrintLine(FileNumber, VB6.Format(Now, "Long Date") & " " & VB6.Format(TimeOfDay, "Long Time"))
            PrintLine(FileNumber, "")
            'prendo lettere da considerare per intestazione colonne
            'prendo lettera
            LeggiRecordTesti("colSet", sColSet, szMsgFilePathDorbeFen)
            LeggiRecordTesti("colTipo", sColTipo, szMsgFilePathDorbeFen)
            LeggiRecordTesti("colMateriale", sColMateriale, szMsgFilePathDorbeFen)
            LeggiRecordTesti("colCorrenteNominale", sColCorrenteNominale, szMsgFilePathDorbeFen)
            LeggiRecordTesti("colTipiDiGas", sColTipiDiGas, szMsgFilePathDorbeFen)
            LeggiRecordTesti("colSpessore", sColSpessore, szMsgFilePathDorbeFen)
            'compongo record intestazione
            Dato1 = Space(8)
            Dato2 = Space(10)
            Dato3 = Space(20)
            Dato4 = Space(10)
            Dato5 = Space(20)
            Dato6 = Space(20)
            Dato7 = Space(80)
            Mid(Dato1, 1) = sColSet
            Mid(Dato2, 1) = sColTipo
            Mid(Dato3, 1) = sColMateriale
            Mid(Dato4, 1) = sColCorrenteNominale
            Mid(Dato5, 1) = sColTipiDiGas
            Mid(Dato6, 1) = sColSpessore
            'scrivo record
            sTemp = RTrim(Dato1 & Dato2 & Dato3 & Dato4 & Dato5 & Dato6)
            PrintLine(FileNumber, sTemp)
            'inserisco linea di separazione
            Dato7 = New String("_"c, 80)
            PrintLine(FileNumber, Dato7)
        Else
            'metto loop per tutti gli spessori inseriti 
            For nIndex = 0 To UBound(sSpessore)
                'carico stringhe
                sRetVal = ""
                sBuffer = Space(256)
                ' For current '130', gas 'O2' and thickness '6', the lookup uses section '130_O2'
                ' and key 'Spessore_6', after the key has passed through MettiPunto.
                sSection = sCorrrente & "_" & sTipiGas
                sKey = "Spessore_" & sSpessore(nIndex)
                'rimuovo il punto dalla stringa che puo indicare angolo di inclinazione al taglio
                sKey = MettiPunto(sKey)
                ' The default is empty, so a thickness missing from the table produces no row.
                Result = GetPrivateProfileString(sSection, sKey, sRetVal, sBuffer, 256, sFileName)
                ' GetPrivateProfileString leaves the value, a terminating null and the remaining
                ' spaces in the buffer. Trim removes only spaces, so the last character left is
                ' the null, and it is cut off. A missing key leaves just the null, which gives ''.
                sValore = Left$(Trim$(sBuffer), Len(Trim(sBuffer)) - 1)
                If sValore <> "" Then
                    'carico campi
                    Dato1 = Space(8)
                    Dato2 = Space(10)
                    Dato3 = Space(20)
                    Dato4 = Space(10)
                    Dato5 = Space(20)
                    Dato6 = Space(20)
                    ' The Set column is the first six characters of the raw value, placed in the
                    ' 8-wide field.
                    sSet = Mid(sBuffer, 1, 6)

                    Mid(Dato1, 1) = Mid(sSet, 1)
                    ' The Type column is User when the table file name contains USR, otherwise
                    ' Factory.
                    If InStrRev(sFileName, "USR") Then
                        Mid(Dato2, 1) = "User"
                    Else
                        Mid(Dato2, 1) = "Factory"
                    End If
                    Mid(Dato3, 1) = sMaterialeSel
                    Mid(Dato4, 1) = sCorrrente & "A"
                    Mid(Dato5, 1) = sTipiGas
                    Mid(Dato6, 1) = sSpessore(nIndex) & "mm"
                    'scrivo record
                    sTemp = RTrim(Dato1 & Dato2 & Dato3 & Dato4 & Dato5 & Dato6)
                    PrintLine(FileNumber, sTemp)
                    nFunzH = nFunzH + 1
                End If
            Next nIndex
        End If

    End Sub

    ''' <summary>
    ''' Clears the changed-value colour on all 17 data boxes of the generator on the selected tab.
    ''' Tab index 0 maps to control index 1, matching the 1-based control arrays.
    ''' </summary>
    Sub SettaForecolorDatiDefault_Hyper()
        Dim nSelGen As Short
        nSelGen = frmPlasmaHyper1.tabStripHyper.SelectedIndex + 1
        With frmPlasmaHyper1
            SetForeColorDati(.txtVelocita(nSelGen), False)
            SetForeColorDati(.txtKerf(nSelGen), False)
            SetForeColorDati(.txtTempoSfondamento(nSelGen), False)
            SetForeColorDati(.txtRitardoInserzione(nSelGen), False)
            SetForeColorDati(.txtRitardoMovimento(nSelGen), False)
            SetForeColorDati(.txtAltezzaTaglio(nSelGen), False)
            SetForeColorDati(.txtAltezzaTrasferimento(nSelGen), False)
            SetForeColorDati(.txtAltezzaSfondamento(nSelGen), False)
            SetForeColorDati(.txtTensioneArco(nSelGen), False)
            SetForeColorDati(.txtCorrenteArco(nSelGen), False)
            SetForeColorDati(.txtCorrenteSpigolo(nSelGen), False)
            SetForeColorDati(.txtPlasmaPreflusso(nSelGen), False)
            SetForeColorDati(.txtPlasmaTaglio(nSelGen), False)
            SetForeColorDati(.txtGas1(nSelGen), False)
            SetForeColorDati(.txtGas2(nSelGen), False)
            SetForeColorDati(.txtProtezionePreflusso(nSelGen), False)
            SetForeColorDati(.txtProtezioneTaglio(nSelGen), False)
        End With
    End Sub

    ''' <summary>
    ''' Queues the wake-up pair 086 then 085. They only enter the queue; EseguiComando_Hyper sends
    ''' them later, ahead of any command queued after this call.
    ''' </summary>
    Sub SvegliaGeneratore_Hyper(ByRef nGenAttuale As Short)
        'mando comnando abilita ip
        InserisciComando_Hyper(nGenAttuale, "086")
        InserisciComando_Hyper(nGenAttuale, "085")
    End Sub

    Sub ChiediInfoGeneratore_Hyper(ByRef nGenAttuale As Short)
        ' Commands are queued only when the serial link is configured and bOpzDbtFullPresente is
        ' set. 079 follows the wake-up pair in queue order.
        If (bComunicazioniConfigurate And bOpzDbtFullPresente) = True Then
            'mando comnando abilita ip
            InserisciComando_Hyper(nGenAttuale, "086")
            InserisciComando_Hyper(nGenAttuale, "085")
            InserisciComando_Hyper(nGenAttuale, "079")
        End If
    End Sub

    ''' <summary>
    ''' Loads the cut table for function sFunzH, writes it to the PLC, and for plasma codes with the
    ''' serial link enabled also queues it for the generator. The first three characters choose the
    ''' kind, and with it the PLC block and its size: H11-H16 or H21-H26 is plasma, H10 or H20 is
    ''' OssiTaglio, and H30-H49 is WaterJet. These are text comparisons on the prefix, so 'H15...'
    ''' counts as plasma, and any other prefix goes straight to the error path.
    ''' </summary>
    Function InviaDatiA_CncGeneratore_DaPLC_Hyper(ByRef sFunzH As String) As Boolean
        Dim cmd As Boolean
        Dim nIndex As Short
        Dim nIndexFinale As Short
        Dim bIsPlasma As Boolean
        Dim bIsOssiTaglio As Boolean
        Dim bIsWJ As Boolean
        Dim nRet As Short
        Dim Dato() As Double
        Dim ptrDato As Object
        Dim sTemp As String
        Dim sApp As String

        bIsPlasma = False
        bIsOssiTaglio = False
        bIsWJ = False

        sApp = Mid(sFunzH, 1, 3)
        Select Case True
            Case sApp >= "H11" And sApp <= "H16", sApp >= "H21" And sApp <= "H26"
                bIsPlasma = True
                ReDim Dato(PlasmaWriteFloatNumeroU_CUT - 1)
                ' ptrDato holds an array sized for the chosen block, as the Object that
                ' UFloatWrite receives.
                ptrDato = VB6.CopyArray(Dato)
            Case sApp = "H10" Or sApp = "H20"
                bIsOssiTaglio = True
                ReDim Dato(OssiTaglioWriteFloatNumeroU - 1)
                ptrDato = VB6.CopyArray(Dato)
            Case sApp >= "H30" And sApp <= "H39", sApp >= "H40" And sApp <= "H49"
                bIsWJ = True
                ReDim Dato(WaterJetWriteFloatNumeroU - 1)
                ptrDato = VB6.CopyArray(Dato)
            Case Else
                GoTo ErroreCaricamento
        End Select

        'carico dati generatore in array di comunicazione
        If CaricaTabellaDaFile_HyperOssitaglio(IN_TECNOLOGIA_DATI, sFunzH) Then
            InviaDatiA_CncGeneratore_DaPLC_Hyper = True
            With ArrayDatiDaInviareAiGeneratori
                nRet = -1
                If bIsPlasma Then
                    For nIndex = 0 To PlasmaWriteFloatNumeroU_CUT - 1
                        ptrDato(nIndex) = .Dati(nIndex)
                    Next nIndex
                    nRet = PlcArea.UFloatWrite(PlasmaWriteFloatPrimaU_CUT, ptrDato, PlasmaWriteFloatNumeroU_CUT)
                End If
                If bIsOssiTaglio Then
                    For nIndex = 0 To OssiTaglioWriteFloatNumeroU - 1
                        ptrDato(nIndex) = .Dati(nIndex)
                    Next nIndex
                    nRet = PlcArea.UFloatWrite(OssiTaglioWriteFloatPrimaU, ptrDato, OssiTaglioWriteFloatNumeroU)
                End If
                If bIsWJ Then
                    For nIndex = 0 To WaterJetWriteFloatNumeroU - 1
                        ptrDato(nIndex) = .Dati(nIndex)
                    Next nIndex
                    nRet = PlcArea.UFloatWrite(WaterJetWriteFloatPrimaU, ptrDato, WaterJetWriteFloatNumeroU)
                End If

            End With
        Else
' Reached after a failed load or, by GoTo, after an unrecognised prefix. Code 1002 goes to the
' error slot of channel IN_TECNOLOGIA_DATI 0-5 only if that slot is still 0, so an earlier error
' code is kept. Any other channel value sets no slot.
ErroreCaricamento:
            InviaDatiA_CncGeneratore_DaPLC_Hyper = False
            frmTrace1.ShowTrace("Plasma: fallito CaricaTabellaDaFile(): " & sFunzH)
            Select Case IN_TECNOLOGIA_DATI
                Case 1
                    If OUT_ERRORE_1 = 0 Then OUT_ERRORE_1 = 1002
                Case 2
                    If OUT_ERRORE_2 = 0 Then OUT_ERRORE_2 = 1002
                Case 3
                    If OUT_ERRORE_3 = 0 Then OUT_ERRORE_3 = 1002
                Case 4
                    If OUT_ERRORE_4 = 0 Then OUT_ERRORE_4 = 1002
                Case 0
                    If OUT_ERRORE_0 = 0 Then OUT_ERRORE_0 = 1002
                Case 5
                    If OUT_ERRORE_5 = 0 Then OUT_ERRORE_5 = 1002
            End Select
            ' Jumps into the button re-enable step. With an unrecognised prefix all flags are
            ' False, so no button changes.
            GoTo AbilitaBottoni
        End If

        ' Only plasma codes reach the generator through the serial queue. After a successful
        ' OssiTaglio or WaterJet write the function returns True and leaves the buttons as they
        ' are.
        If bIsPlasma And bComunicazioniConfigurate And bOpzDbtFullPresente Then
            InviaDatiA_CncGeneratore_DaPLC_Hyper = True
            If bIsPlasma Then frmPlasmaHyper1.butInviaDati.Enabled = False _
                   Else frmOssiTaglio1.butInviaDati.Enabled = False
            'mando comando svegliati
            SvegliaGeneratore_Hyper(IN_TECNOLOGIA_DATI)
            ' The 095 slot carries sFunzH. Inserting only queues the command, so the button is
            ' enabled again at once, not when the reply arrives.
            InserisciComando_Hyper(IN_TECNOLOGIA_DATI, "095", sFunzH)
AbilitaBottoni:
            If bIsPlasma Then frmPlasmaHyper1.butInviaDati.Enabled = True
            If bIsOssiTaglio Then frmOssiTaglio1.butInviaDati.Enabled = True
            If bIsWJ Then frmWaterJet1.butInviaDati.Enabled = True
        End If

    End Function

    ''' <summary>
    ''' Sends the values shown for the current generator. It builds the plasma block from the
    ''' generator's USR data, writes it to the PLC, and queues 095 with the generator's function
    ''' when the serial link is enabled. It then publishes the function number in OUT_FUNZIONE_H and
    ''' clears IN_FUNZIONE_H. It returns True whenever it runs to the end.
    ''' </summary>
    Function InviaDatiA_CncGeneratore_DaBottone_Hyper() As Boolean
        Dim nIndex As Short
        Dim ptrDato As Object
        Dim Dato(PlasmaWriteFloatNumeroU_CUT - 1) As Double
        Dim nShortApp As Short
        Dim sApp As String
        Dim bRet As Boolean
        Dim nRet As Short
        ptrDato = VB6.CopyArray(Dato)
        With ArrayDatiGeneratori_Hyper(IndexGeneratoreAttuale - 1).USR
            'legge i dati generatore da usare nella struttura dei dati da inviare 
            For nIndex = 0 To PlasmaWriteFloatNumeroU_CUT - 1
                ' Block index follows the text-box numbering. With DatiGenerali_Hyper.Dati ending
                ' at 10, index 12 reads DatiPlasma_Hyper.Dati(1) and index 16 reads
                ' DatiProtezione_Hyper.Dati(1). The 11 and 15 offsets are fixed, so a different
                ' DatiGenerali_Hyper size shifts the plasma and protection reads.
                If nIndex <= UBound(.DatiGenerali_Hyper.Dati) Then
                    ptrDato(nIndex) = .DatiGenerali_Hyper.Dati(nIndex)
                ElseIf (nIndex > UBound(.DatiGenerali_Hyper.Dati) And nIndex < 15) Then
                    ptrDato(nIndex) = .DatiPlasma_Hyper.Dati(nIndex - 11)
                Else
                    'restanti grandezze
                    ptrDato(nIndex) = .DatiProtezione_Hyper.Dati(nIndex - 15)
                End If
            Next nIndex
            nRet = -1
            'scrive come float rispettando eventuale casting a 2 o 4 byte 
            nRet = PlcArea.UFloatWrite(PlasmaWriteFloatPrimaU_CUT, ptrDato, PlasmaWriteFloatNumeroU_CUT)
            'ora costruisco l'immagine del programma corrente settando il flag all'invio
            bRet = True
            ' FunzioneH of the current generator must convert to Short. The same number later goes
            ' to OUT_FUNZIONE_H.
            nShortApp = CShort(HyperGestioneTabelle.ArrayGeneratori_Hyper(Generali.IndexGeneratoreAttuale - 1).FunzioneH)
            sApp = VB6.Format("H" & CStr(nShortApp), "000000")
        End With
        If bComunicazioniConfigurate And bOpzDbtFullPresente Then
            frmPlasmaHyper1.butInviaDati.Enabled = False
            'mando comando svegliati
            SvegliaGeneratore_Hyper(Generali.IndexGeneratoreAttuale)
            InserisciComando_Hyper(Generali.IndexGeneratoreAttuale, "095", sApp)
            frmPlasmaHyper1.butInviaDati.Enabled = True
        End If
        ' Set even when the serial link is off, so the PLC side receives the function whether or
        ' not the generator was sent the data.
        OUT_FUNZIONE_H = nShortApp
        'lascio IN_FUNZIONE_H
        IN_FUNZIONE_H = 0
        InviaDatiA_CncGeneratore_DaBottone_Hyper = bRet
    End Function

    ''' <summary>
    ''' Appends a command at pFree for EseguiComando_Hyper to send. Up to 30 commands can wait. Any
    ''' further command is dropped, traced as a full buffer and counted in the trace window's
    ''' timeout box, and the caller is not told. The reply and timestamps of the slot are cleared.
    ''' sFunzH is written only when given, so an empty argument leaves the slot's earlier value in
    ''' place.
    ''' </summary>
    Sub InserisciComando_Hyper(ByRef nGenAttuale As Short, ByRef sCmd As String, Optional ByRef sFunzH As String = "")
        'inserisce nuovo comando nell'array usando la tecnica della coda circolare
        Dim nInsert As Short
        With tComandiDaInviare_Hyper
            If .nComandiPresenti < 30 Then 'SPAZIO DISPONIBILE 
                'ho la possibilita di accodare
                nInsert = .pFree
                .tComando(nInsert).nGeneratore = nGenAttuale
                .tComando(nInsert).sComando = sCmd
                .tComando(nInsert).sRisposta = ""
                .tComando(nInsert).cTimeTX = 0
                .tComando(nInsert).cTimeRX = 0
                .tComando(nInsert).iStatus = DA_INVIARE_H
                If sFunzH <> "" Then .tComando(nInsert).sFunzH = sFunzH
                'incremento puntatori e contatori
                If .pFree = 30 Then .pFree = 1 Else .pFree += 1
                .nComandiPresenti += 1
                ' Trace counters are refreshed only while the trace window is visible.
                If frmTrace1.Visible Then
                    frmTrace1.txtFree.Text = CStr(.pFree)
                    frmTrace1.txtToDo.Text = CStr(.pToDo)
                    frmTrace1.txtNC.Text = CStr(.nComandiPresenti)
                End If
            Else
                'segnalo errore di buffer pieno e incremento time out 
                frmTrace1.ShowTrace("buffer pieno")
                If frmTrace1.Visible Then
                    frmTrace1.txtTimeOut.Text = CStr(CDbl(frmTrace1.txtTimeOut.Text) + 1) 'valore
                    frmTrace1.txtTimeOut.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF) 'colore di sfondo
                    frmTrace1.txtTimeOut.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012) 'Colore testo
                End If
            End If
        End With
    End Sub


    ''' <summary>
    ''' Always queues the wake-up pair first. Alarm codes 1-41 add 131 and codes 80-181 add 068. For
    ''' 0, 42-79, 182 and above, or negative codes, only the wake-up pair is queued. For example,
    ''' nAllarme 100 queues 086, 085, 068.
    ''' </summary>
    Sub ResettaWarningAllarmi_Hyper(ByRef nGenAttuale As Short, ByRef nAllarme As Short)
        SvegliaGeneratore_Hyper(nGenAttuale)
        If nAllarme > 0 And nAllarme < 42 Then
            'mando reset warning
            InserisciComando_Hyper(nGenAttuale, "131")
        End If
        If nAllarme > 79 And nAllarme < 182 Then
            'mando reset Allarme
            InserisciComando_Hyper(nGenAttuale, "068")
        End If
    End Sub

    ''' <summary>
    ''' Loads the serial and generator settings from szConfigFilePathHyper into ComHyper, tCyc,
    ''' IndexGeneratoreAttuale, bComunicazioniConfigurate and ArrayGeneratori_Hyper(0 to 3). Each
    ''' value uses the same steps: a 256-space buffer, then Left(Trim(buffer), Len - 1) to drop the
    ''' terminating null that GetPrivateProfileString leaves before the padding. An absent key
    ''' returns the given default, so the defaults below decide the settings when the file or a key
    ''' is missing.
    ''' </summary>
    Sub LeggiFileConfig_Hyper()
        Dim Result As Integer
        Dim sSection As String
        Dim sKey As String
        Dim sDef As String
        Dim sRetVal As String
        Dim nIndex As Short
        Dim bAppo As String

        With ComHyper
            ' The frame format is fixed at 8 data bits, no parity, 1 stop bit and no handshake.
            ' Only port, baud rate, cycle time and timeout come from the file.
            .Bit = 8
            .Par = "None"
            .Stop_Bit = 1
            .Hand = "No"
            sKey = "Porta"    'cerco la chiave
            sDef = "1"
            sRetVal = Space$(256)        'spazio le area di ritorno
            sSection = "Comunicazioni"   'cerco la chiave
            Result = GetPrivateProfileString(sSection, sKey, sDef, sRetVal, 256, szConfigFilePathHyper)
            ComHyper.Port = Left$(Trim$(sRetVal), Len(Trim(sRetVal)) - 1)
            sKey = "Baud"    'cerco la chiave
            sDef = "9600"
            sRetVal = Space$(256)        'spazio le area di ritorno
            sSection = "Comunicazioni"   'cerco la chiave
            Result = GetPrivateProfileString(sSection, sKey, sDef, sRetVal, 256, szConfigFilePathHyper)
            ComHyper.Baud = Left$(Trim$(sRetVal), Len(Trim(sRetVal)) - 1)

            sKey = "TempoDiCiclo"    'cerco la chiave
            sDef = "100"
            sRetVal = Space$(256)        'spazio le area di ritorno
            sSection = "Comunicazioni"    'cerco la chiave
            Result = GetPrivateProfileString(sSection, sKey, sDef, sRetVal, 256, szConfigFilePathHyper)
            tCyc = Left$(Trim$(sRetVal), Len(Trim(sRetVal)) - 1)

            sKey = "Timeout"    'cerco la chiave
            sDef = "1000"
            sRetVal = Space$(256)        'spazio le area di ritorno
            sSection = "Comunicazioni"   'cerco la chiave
            Result = GetPrivateProfileString(sSection, sKey, sDef, sRetVal, 256, szConfigFilePathHyper)
            ' ComHyper.Timeout is the limit EseguiComando_Hyper compares with the time since a
            ' command was sent; the default is 1000.
            ComHyper.Timeout = Left$(Trim$(sRetVal), Len(Trim(sRetVal)) - 1)

        End With


        sSection = "Generale" ' cerco la sezione
        sKey = "GeneratoreAttivo"    'cerco la chiave
        sDef = "1"
        sRetVal = Space$(256)        'spazio le area di ritorno
        Result = GetPrivateProfileString(sSection, sKey, sDef, sRetVal, 256, szConfigFilePathHyper)
        IndexGeneratoreAttuale = Left$(Trim$(sRetVal), Len(Trim(sRetVal)) - 1)
        sKey = "CollegamentoSeriale"    'cerco la chiave
        sDef = "YES"
        sRetVal = Space$(256)        'spazio le area di ritorno
        Result = GetPrivateProfileString(sSection, sKey, sDef, sRetVal, 256, szConfigFilePathHyper)
        bAppo = Left$(Trim$(sRetVal), Len(Trim(sRetVal)) - 1)
        ' Any value other than YES turns the serial link off. That stops the queueing guarded by
        ' bComunicazioniConfigurate in ChiediInfoGeneratore_Hyper and in both InviaDati routines.
        If bAppo = "YES" Then
            bComunicazioniConfigurate = True
        Else
            bComunicazioniConfigurate = False
        End If

        ' Sections 'Generatore 1' to 'Generatore 4' fill ArrayGeneratori_Hyper(0) to (3).
        For nIndex = 0 To 3

            sSection = "Generatore" & " " & nIndex + 1 ' cerco la sezione
            'ricavo dati generatore presente
            sKey = "Presente"
            sDef = "NO"
            sRetVal = Space$(256)
            Result = GetPrivateProfileString(sSection, sKey, sDef, sRetVal, 256, szConfigFilePathHyper)
            ' Presente accepts YES or SI. sDef stays 'NO' for the keys that follow, so a missing
            ' torch, material, current, gas, thickness or function key reads as 'NO'.
            If Left$(Trim$(sRetVal), Len(Trim(sRetVal)) - 1) = "YES" Or Left$(Trim$(sRetVal), Len(Trim(sRetVal)) - 1) = "SI" Then
                ArrayGeneratori_Hyper(nIndex).bPresente = True
            Else
                ArrayGeneratori_Hyper(nIndex).bPresente = False
            End If
            'ricavo tipo del generatore
            sKey = "TipoTorcia"    'cerco la chiave
            sRetVal = Space$(256)        'spazio le area di ritorno
            Result = GetPrivateProfileString(sSection, sKey, sDef, sRetVal, 256, szConfigFilePathHyper)
            ArrayGeneratori_Hyper(nIndex).TipoTorcia = Left$(Trim$(sRetVal), Len(Trim(sRetVal)) - 1)

            sKey = "Materiale"    'cerco la chiave
            sRetVal = Space$(256)        'spazio le area di ritorno
            Result = GetPrivateProfileString(sSection, sKey, sDef, sRetVal, 256, szConfigFilePathHyper)
            ArrayGeneratori_Hyper(nIndex).Materiale = Left$(Trim$(sRetVal), Len(Trim(sRetVal)) - 1)

            sKey = "Corrente"    'cerco la chiave
            sRetVal = Space$(256)        'spazio le area di ritorno
            Result = GetPrivateProfileString(sSection, sKey, sDef, sRetVal, 256, szConfigFilePathHyper)
            ArrayGeneratori_Hyper(nIndex).indexCorrente = Left$(Trim$(sRetVal), Len(Trim(sRetVal)) - 1)

            sKey = "TipoGas"    'cerco la chiave
            sRetVal = Space$(256)        'spazio le area di ritorno
            Result = GetPrivateProfileString(sSection, sKey, sDef, sRetVal, 256, szConfigFilePathHyper)
            ArrayGeneratori_Hyper(nIndex).indexTipoGas = Left$(Trim$(sRetVal), Len(Trim(sRetVal)) - 1)

            sKey = "Spessore"    'cerco la chiave
            sRetVal = Space$(256)        'spazio le area di ritorno
            Result = GetPrivateProfileString(sSection, sKey, sDef, sRetVal, 256, szConfigFilePathHyper)
            ArrayGeneratori_Hyper(nIndex).indexSpessore = Left$(Trim$(sRetVal), Len(Trim(sRetVal)) - 1)
            ArrayGeneratori_Hyper(nIndex).indexSpessore = AggiornaPunto(ArrayGeneratori_Hyper(nIndex).indexSpessore)
            sKey = "FunzioneH"    'cerco la chiave
            sRetVal = Space$(256)        'spazio le area di ritorno
            Result = GetPrivateProfileString(sSection, sKey, sDef, sRetVal, 256, szConfigFilePathHyper)
            ArrayGeneratori_Hyper(nIndex).FunzioneH = Left$(Trim$(sRetVal), Len(Trim(sRetVal)) - 1)
        Next nIndex
    End Sub

    ''' <summary>
    ''' Runs once per cycle and acts only on the slot at pToDo, so commands go out strictly one at a
    ''' time. A DA_INVIARE_H slot is passed to InviaMessaggio_Hyper. An INVIATO_H slot waits until
    ''' ComHyper.Timeout has passed since cTimeTX. A RICEVUTO_H slot is analysed and dequeued.
    ''' FREE_H and ANALIZZATO_H do nothing and do not advance pToDo, so a head slot in either state
    ''' stays at the head.
    ''' </summary>
    Sub EseguiComando_Hyper()
        'in ogni ciclo in cui viene chiamata la routine si gestisce la 
        'ricezione e l'invio dei dati o si gestisce il 
        '   TIMEOUT  
        Dim sLastDataRecivedhyper As String
        Dim cTimeout As Decimal
        Dim nIndex As Short

        With tComandiDaInviare_Hyper
            If .nComandiPresenti > 0 Then
                'Ho almeno un comando da eseguire
                nIndex = .pToDo
                'faccio la valutazione dello Stato del comando 
                'da eseguire quando il capo (ESECUZIONE COMANDI...)
                Select Case .tComando(nIndex).iStatus
                    Case FREE_H
                        'comando da non piu eseguire
                        'nothing
                    Case DA_INVIARE_H
                        InviaMessaggio_Hyper()
                    Case INVIATO_H

                        ' cTimeTX must hold the reading taken when the command went out. With the
                        ' default 1000, a command sent at reading 5000 is checked from reading
                        ' 6000 on.
                        ReadTimerMilliSec(cTimeout)
                        If cTimeout - .tComando(.pToDo).cTimeTX >= ComHyper.Timeout Then
                            'devo capire se mi e stato inviato un qualcosa altrimenti mi sono perso?
                            If frmPlasmaHyper1.MSComm.PortOpen Then
                                sLastDataRecivedhyper = CStr(frmPlasmaHyper1.MSComm.Input)
                                If Len(sLastDataRecivedhyper) > 9 Then
                                    If Mid(sLastDataRecivedhyper, Len(sLastDataRecivedhyper), 1) = "<" Then
                                        If tComandiDaInviare_Hyper.tComando(.pToDo).sComando = "000" Then
                                            'stato generatore ripoetuto nella risposta
                                            tComandiDaInviare_Hyper.tComando(.pToDo).sRisposta = sLastDataRecivedhyper
                                            GoTo RispostaOK_Hyper
                                        End If
                                    End If
                                End If
                            End If
                            'se siamo qui non ho NIENTE
                            If nTimeOut >= 2 Then
                                'ho definitivamente avuto un TIMEOUT 
                                'nel mentre cancello l'ultimo ricevuto che altrimenti lo rivaluto nel ciclo successivo
                                nTimeOut = 0
                                ' Reached on the third timeout in a row, because nTimeOut values 0
                                ' and 1 lead to a resend. Only generators 1 to 4 get code 1000,
                                ' and only when their error slot is still 0. The command is then
                                ' dequeued so that the following commands can proceed.
                                Select Case .tComando(.pToDo).nGeneratore
                                    Case 1
                                        If OUT_ERRORE_1 = 0 Then OUT_ERRORE_1 = 1000
                                    Case 2
                                        If OUT_ERRORE_2 = 0 Then OUT_ERRORE_2 = 1000
                                    Case 3
                                        If OUT_ERRORE_3 = 0 Then OUT_ERRORE_3 = 1000
                                    Case 4
                                        If OUT_ERRORE_4 = 0 Then OUT_ERRORE_4 = 1000
                                End Select
                                .tComando(nIndex).iStatus = ANALIZZATO_H
                                If .pToDo = 30 Then .pToDo = 1 Else .pToDo = .pToDo + 1
                                .nComandiPresenti = .nComandiPresenti - 1
                                frmTrace1.ShowTrace("TimeOut in ricezione")
                                With frmTrace1
                                    If .Visible Then
                                        .txtTimeOut.Text = CStr(CDbl(.txtTimeOut.Text) + 1) 'valore
                                        .txtTimeOut.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF) 'colore di sfondo
                                        .txtTimeOut.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012) 'Colore testo
                                    End If
                                End With
                            Else
                                ' The first and second timeouts only count and set the slot back
                                ' to DA_INVIARE_H, so the next cycle sends the same command again.
                                ' nTimeOut is shared by all commands and restarts at any good
                                ' reply.
                                nTimeOut += 1
                                ReadTimerMilliSec(cTimeout)
                                .tComando(nIndex).cTimeRX = 0
                                .tComando(nIndex).iStatus = DA_INVIARE_H
                            End If

                        End If
                    Case RICEVUTO_H
' Reached from the RICEVUTO_H case or by the jump for a status reply to 000.
RispostaOK_Hyper:
                        'ho una risposta 
                        nTimeOut = 0
                        'analizzo la risposta e nel caso di richiesta di stato, allarmi o warning 
                        'eseguo anche i cambi di stato della variabile OUT_STATUS_n.
                        AnalizzaMessaggioRicevuto_Hyper()
                        ' pToDo still points at this slot while AnalizzaMessaggioRicevuto_Hyper
                        ' runs, because the advance comes after it.
                        tComandiDaInviare_Hyper.tComando(nIndex).iStatus = ANALIZZATO_H
                        If .pToDo = 30 Then .pToDo = 1 Else .pToDo = .pToDo + 1
                        .nComandiPresenti = .nComandiPresenti - 1
                        If frmTrace1.Visible Then
                            frmTrace1.txtFree.Text = CStr(.pFree)
                            frmTrace1.txtToDo.Text = CStr(.pToDo)
                            frmTrace1.txtNC.Text = CStr(.nComandiPresenti)
                        End If
                    Case ANALIZZATO_H
                        'non dovrei piu trovare il comando ANAlizzato nella coda...da eliminare
                        'dallo stack dei comandi 
                    Case Else
                        'nothing
                End Select
            End If
        End With
    End Sub
    ' gestione Controllo caratteri in immissione per textbox 
    Sub TxtFieldCharManage_Hyper(ByRef KeyAscii As Short, ByRef txtBOX As TextBox)
        ' binding delle textbox all'array di controllo dati

        Dim idTxt As String
        ' Key filter for the data boxes, where setting KeyAscii to 0 discards the key. When
        ' editing is not allowed, every key is discarded. Otherwise digits, backspace and one
        ' decimal separator pass, and Escape restores the stored value.
        Dim nIndiceInUso As Integer
        'TOLGO PERMESSO SE CASELLA NON ATTIVA PER MODIFICA DATI
        If bPermettiModificaDati = False Then
            KeyAscii = 0
        Else
            '  MOVIMENTO PUNTO DECIMALE AD ATTUALE VALORE PUNTO DECIMALE 
            If CStr(Chr(KeyAscii)) = SeparatoreDecimali Then
                ' A separator is refused when the box already has one or the caret is at the
                ' start, so a value cannot begin with the separator.
                If InStr(txtBOX.Text, SeparatoreDecimali) <> 0 Or txtBOX.SelectionStart = 0 Then
                    KeyAscii = 0
                    Exit Sub
                End If
            End If
            ' PERMETTO SUPERAMENTO FORMATO
            If KeyAscii = 27 Then
                '    '   task Accetto esc per ripristino dato pre-editing
                With ArrayDatiGeneratori_Hyper(IndexGeneratoreAttuale - 1).USR
                    '   Identifico quale tabella debbo utilizzare dal nome textbox
                    If Mid(txtBOX.Name, 1, 1) = "_" Then txtBOX.Name = Mid(txtBOX.Name, 2)
                    ' The leading underscore has already been cut from the control's own Name. A
                    ' name containing '_' then loses its last two characters, so '_txtKerf_2' ends
                    ' as Name 'txtKerf_2' and key 'txtKerf'. A two-digit suffix would leave a
                    ' trailing '_' and match no case.
                    nIndiceInUso = InStr(txtBOX.Name, "_")
                    If nIndiceInUso Then
                        idTxt = Mid(txtBOX.Name, 1, Len(txtBOX.Name) - 2)
                    Else
                        idTxt = txtBOX.Name
                    End If
                    ' Escape restores the USR value, not the FAC one. Key 27 then fails the digit
                    ' test below and is cleared, so no character is inserted.
                    Select Case idTxt

                        ' Indices match CheckAndSetForeColor_Hyper and the PLC block: Velocita to
                        ' CorrenteSpigolo are DatiGenerali_Hyper 0-10, PlasmaPreflusso to Gas2 are
                        ' DatiPlasma_Hyper 0-3, and the two protection boxes are
                        ' DatiProtezione_Hyper 0-1.
                        Case "txtVelocita"
                            txtBOX.Text = CStr(.DatiGenerali_Hyper.Dati(0))
                        Case "txtKerf"
                            txtBOX.Text = CStr(.DatiGenerali_Hyper.Dati(1))
                        Case "txtTempoSfondamento"
                            txtBOX.Text = CStr(.DatiGenerali_Hyper.Dati(2))
                        Case "txtRitardoInserzione"
                            txtBOX.Text = CStr(.DatiGenerali_Hyper.Dati(3))
                        Case "txtRitardoMovimento"
                            txtBOX.Text = CStr(.DatiGenerali_Hyper.Dati(4))
                        Case "txtAltezzaTaglio"
                            txtBOX.Text = CStr(.DatiGenerali_Hyper.Dati(5))
                        Case "txtAltezzaTrasferimento"
                            txtBOX.Text = CStr(.DatiGenerali_Hyper.Dati(6))
                        Case "txtAltezzaSfondamento"
                            txtBOX.Text = CStr(.DatiGenerali_Hyper.Dati(7))
                        Case "txtTensioneArco"
                            txtBOX.Text = CStr(.DatiGenerali_Hyper.Dati(8))
                        Case "txtCorrenteArco"
                            txtBOX.Text = CStr(.DatiGenerali_Hyper.Dati(9))
                        Case "txtCorrenteSpigolo"
                            txtBOX.Text = CStr(.DatiGenerali_Hyper.Dati(10))
                        Case "txtPlasmaPreflusso"
                            txtBOX.Text = CStr(.DatiPlasma_Hyper.Dati(0))
                        Case "txtPlasmaTaglio"
                            txtBOX.Text = CStr(.DatiPlasma_Hyper.Dati(1))
                        Case "txtGas1"
                            txtBOX.Text = CStr(.DatiPlasma_Hyper.Dati(2))
                        Case "txtGas2"
                            txtBOX.Text = CStr(.DatiPlasma_Hyper.Dati(3))

                        Case "txtProtezionePreflusso"
                            txtBOX.Text = CStr(.DatiProtezione_Hyper.Dati(0))
                        Case "txtProtezioneTaglio"
                            txtBOX.Text = CStr(.DatiProtezione_Hyper.Dati(1))

                    End Select
                End With

            End If

            ' ACCETTO SOLO NUMERI O TASTO BACKSPACE  
            If KeyAscii <> 8 And CStr(Chr(KeyAscii)) <> SeparatoreDecimali And (KeyAscii < Asc("0") Or KeyAscii > Asc("9")) Then
                KeyAscii = 0
            Else


            End If


        End If


    End Sub

    Sub CloneProcess_Hyper(ByRef tDbSource As DATI_GENERATORE_USR_FAC, ByRef tDbDest As DATI_GENERATORE_USR_FAC)
        'gestione della clonazione in ingresso(INPUT) D<>F
    End Sub

#End Region
End Module
