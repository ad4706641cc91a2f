' Keeps the shared state and helpers for the XPR generators: a ring queue of numeric commands,
' settings read from an INI file, copying and exporting of process-table files, and the colour and
' keystroke handling of the plasma form text boxes. Commands enter the queue through
' InserisciComando_HyperXPR. EseguiComando_HyperXPR advances them one step per call, waiting until
' IN_FUNZIONE_H echoes the command code or ComHyperXPR.Timeout elapses. LeggiFileConfig_HyperXPR
' has to run first, because it sets that timeout, the active generator number and the
' per-generator settings. The generator number is 1-based: data arrays are indexed with it minus
' one, while form control arrays use it directly. Option Compare Text makes the = comparisons and
' Select Case matches on strings case-insensitive.
Option Compare Text

Imports Microsoft.VisualBasic.Compatibility

Module HyperGeneraliXPR

    ''' <summary>
    ''' One queued command slot. lComando is the numeric code that EseguiComando_HyperXPR compares
    ''' with IN_FUNZIONE_H to detect the reply. iStatus holds one of the _X status values. cTimeTX
    ''' is the timer reading taken when the command was queued, and the reply timeout is measured
    ''' from it.
    ''' </summary>
    Public Structure DatiComando_X
        Dim lComando As Long
        Dim lGeneratore As Long
        Dim lParamNumb As Long
        Dim lValue As Long
        Dim lRisposta As Long
        Dim iStatus As Short
        ''' <summary>
        ''' Written only when the caller passes a non-empty value, so otherwise a reused slot keeps
        ''' the text of the earlier command.
        ''' </summary>
        Dim sFunzH As String
        Dim cTimeTX As Decimal
        Dim cTimeRX As Decimal
    End Structure
    ''' <summary>
    ''' Ring queue of command slots. pFree is where the next command is written, pToDo is the slot
    ''' EseguiComando_HyperXPR works on, and nComandiPresenti counts the pending commands. Both
    ''' pointers wrap from 30 back to 1 and the count is capped at 30, so only the low slots of the
    ''' array are used.
    ''' </summary>
    Public Structure ArrayDatiComando_X

        Dim pFree As Short
        Dim pToDo As Short
        Dim nComandiPresenti As Short
        ''' <summary>
        ''' VBFixedArray does not allocate the array in .NET. Initialize must run before any slot is
        ''' touched; ReDim to MAX_CMD_X gives indices 0 to 300.
        ''' </summary>
        <VBFixedArray(MAX_CMD_X)> Dim tComando() As DatiComando_X
        Public Sub Initialize()
            ReDim tComando(MAX_CMD_X)
        End Sub
    End Structure
    Public Structure DatiDiagnosticiX

        Dim bTestPreflusso As Boolean
        Dim bTestTaglio As Boolean
        Dim bTestForatura As Boolean

    End Structure


    ''' <summary>
    ''' EseguiComando_HyperXPR selects on the literal values 0 to 4 rather than on these names, so
    ''' renumbering them would desynchronise it from InserisciComando_HyperXPR, which sets
    ''' DA_INVIARE_X.
    ''' </summary>
    Public Const FREE_X As Short = 0
    Public Const DA_INVIARE_X As Short = 1
    Public Const INVIATO_X As Short = 2
    Public Const RICEVUTO_X As Short = 3
    Public Const ANALIZZATO_X As Short = 4
    Public Const WAIT_ACK_X As Short = 5
    Public Const ERRORE_X As Short = 6
    ''' <summary>
    ''' Sizes the array only; the queue logic caps and wraps at the literal 30.
    ''' </summary>
    Public Const MAX_CMD_X As Short = 300
    Public stbInitInCorso_XPR As String
    Public stbAttesaInizioPurging_XPR As String
    Public stbPurgingInCorso_XPR As String
    Public bInitInCorso_XPR As Boolean
    Public bUpdateDaPLC_XPR As Boolean
    Public tComandiDaInviare_HyperXPR As ArrayDatiComando_X

    ''' <summary>
    ''' Only the file name. LeggiFileConfig_HyperXPR reads from the full path in
    ''' szConfigFilePathHyperXPR, which must be set before it is called.
    ''' </summary>
    Public Const HyperConfigFileXPR As String = "HyperThermXPR.ini"
    Public szConfigFilePathHyperXPR As String
    Public szFileTabelle_PlasmaXPR As String
    Public szPathFileUSR_PlasmaXPR As String
    Public szPathFileFAC_PlasmaXPR As String

    Public szVersion As String
    Public tDiag_X(2) As DatiDiagnosticiX
    Public Const ReadFaultCode As Short = 602
    Public Const ReadState As Short = 603

    Public Const ReadProcessID As Short = 608

    Public Const ReadCoolantLevel As Short = 668
    Public Const ReadCoolantTemp As Short = 625
    Public Const ReadWirelessMACaddress As Short = 669
    Public Const ReadFirmwareVersion As Short = 670
    Public Const Cmd_StartTestPreflow As Short = 672
    Public Const Cmd_StopTestPreflow As Short = 673
    Public Const Cmd_StartTestCutflow As Short = 674
    Public Const Cmd_StopTestCutflow As Short = 675
    Public Const Cmd_StartTestPierceFlow As Short = 768
    Public Const Cmd_StopTestPierceFlow As Short = 769
    Public Const LeakCheckMode As Short = 676
    Public bSelectingByPlcXPR As Boolean = True ' 10.11.22
    Public nActualTabXPR As Short = 0
    Public nSelectingTabXPR As Short = 0
    Public nSelectedTabXPR As Short = 0
#Region "ROUTINES_Hyp_XPR"
    '11.03.2022


    Public Sub InserisciComando_HyperXPR(ByRef nGenAttuale As Short, ByRef sCmd As String, Optional ByRef sFunzH As String = "")
        ' Queues one command for nGenAttuale at the pFree slot, but only while fewer than 30 are
        ' pending. CLng needs sCmd to be numeric text; if it is not, CLng throws after lGeneratore
        ' has been written but before the slot gets a status.
        Dim cTime As Decimal
        'sFunzH = "" indica che stiamo impostando un comando dell'operatore e quindi non funzione H
        ' è necessario memorizzarlo per modificare a seconda se sono andato a buon fine o in errore
        Dim nTemp As Short
        With tComandiDaInviare_HyperXPR
            ' At 30 pending commands, the new one is dropped and only reported on the trace form.
            If .nComandiPresenti < 30 Then
                nTemp = .pFree
                .tComando(nTemp).lGeneratore = nGenAttuale
                .tComando(nTemp).lComando = CLng(sCmd)
                .tComando(nTemp).lRisposta = 0
                ' The reply timeout in EseguiComando_HyperXPR is measured from this cTimeTX value,
                ' and cTimeRX is cleared to wait for the reply.
                ReadTimerMilliSec(cTime)
                .tComando(nTemp).cTimeTX = cTime
                .tComando(nTemp).cTimeRX = 0
                .tComando(nTemp).iStatus = DA_INVIARE_X
                If sFunzH <> "" Then
                    .tComando(nTemp).sFunzH = sFunzH
                End If
                ' Example: a pFree of 30 wraps to 1, and a pFree of 7 becomes 8.
                If .pFree = 30 Then
                    .pFree = 1
                Else
                    .pFree = .pFree + 1
                End If
                .nComandiPresenti = .nComandiPresenti + 1

                ' The trace fields are refreshed only while the trace form is visible, so they
                ' show the pointers as of the last change made with it open.
                If frmTrace1.Visible Then
                    frmTrace1.txtFree.Text = .pFree
                    frmTrace1.txtToDo.Text = .pToDo
                    frmTrace1.txtNC.Text = .nComandiPresenti
                End If

            Else
                ' A full buffer increments the same txtTimeOut counter that counts reply timeouts,
                ' so that number adds up both kinds of event.
                frmTrace1.ShowTrace("buffer pieno")
                If frmTrace1.Visible Then
                    frmTrace1.txtTimeOut.Text = CDbl(frmTrace1.txtTimeOut.Text) + 1
                    frmTrace1.txtTimeOut.BackColor = ColorTranslator.FromOle(&HFF)
                    frmTrace1.txtTimeOut.ForeColor = ColorTranslator.FromOle(&H80000012)
                End If
            End If
        End With
    End Sub
    Public Sub LeggiFileConfig_HyperXPR()
        Dim szKey As String
        Dim szDefault As String
        Dim szRetBuffer As String
        Dim nLenBuffer As Integer
        Dim nTmp As Integer

        Dim sSect As String
        ' Each value is read into a 256-space buffer. GetPrivateProfileString writes the value
        ' followed by a null character; Trim removes the trailing spaces, and Left(..., Len - 1)
        ' drops the null. Example: TempoDiCiclo=100 leaves "100", a null and spaces, which becomes
        ' "100". A missing key yields the default in the same way.
        szKey = "TempoDiCiclo"
        szDefault = "100"
        szRetBuffer = Space(256)
        nLenBuffer = 256
        sSect = "Comunicazioni"
        nTmp = GetPrivateProfileString(sSect, szKey, szDefault, szRetBuffer, nLenBuffer, szConfigFilePathHyperXPR)
        tCyc = Left(Trim(szRetBuffer), Len(Trim(szRetBuffer)) - 1)

        szKey = "Timeout"
        szDefault = "1000"
        szRetBuffer = Space(256)
        nLenBuffer = 256
        sSect = "Comunicazioni"
        nTmp = GetPrivateProfileString(sSect, szKey, szDefault, szRetBuffer, nLenBuffer, szConfigFilePathHyperXPR)
        ' EseguiComando_HyperXPR compares this value with a difference of two ReadTimerMilliSec
        ' readings, so the INI value is in that same unit; the default is 1000.
        ComHyperXPR.Timeout = Left(Trim(szRetBuffer), Len(Trim(szRetBuffer)) - 1)

        Dim sSezione As String
        Dim szTrueVal As String
        sSezione = "Generale"
        szKey = "GeneratoreAttivo"
        szDefault = "1"
        szRetBuffer = Space(256)
        nTmp = GetPrivateProfileString(sSezione, szKey, szDefault, szRetBuffer, nLenBuffer, szConfigFilePathHyperXPR)
        ' The file stores a 1-based generator number. Other routines index data arrays with
        ' IndexGeneratoreAttuale - 1, so 0 here would make them index -1.
        IndexGeneratoreAttuale = Left(Trim(szRetBuffer), Len(Trim(szRetBuffer)) - 1) '03.08.22

        szKey = "EtherCAT"
        szDefault = "YES"
        szRetBuffer = Space(256)
        nTmp = GetPrivateProfileString(sSezione, szKey, szDefault, szRetBuffer, nLenBuffer, szConfigFilePathHyperXPR)
        szTrueVal = Left(Trim(szRetBuffer), Len(Trim(szRetBuffer)) - 1)
        ' Under Option Compare Text, YES, yes and Yes all set the communications flag. Any other
        ' text, including an empty value, clears it.
        If szTrueVal = "YES" Then
            bComunicazioniConfigurate = True
        Else
            bComunicazioniConfigurate = False
        End If

        Dim Generatore As Short

        ' Sections are named "Generatore 1" and "Generatore 2" for array indices 0 and 1.
        For Generatore = 0 To 1 'specifico per il generatore

            'COMPONBENTI PLASMA
            sSezione = "Generatore " & Generatore + 1

            szKey = "Presente"
            ' szDefault stays "NO" for Presente and the five keys after it, so a missing torch,
            ' material, current, gas or thickness entry is stored as the text NO. It is reset at
            ' the top of each pass, so the second generator gets the same defaults.
            szDefault = "NO"


            szRetBuffer = Space(256)
            nTmp = GetPrivateProfileString(sSezione, szKey, szDefault, szRetBuffer, nLenBuffer, szConfigFilePathHyperXPR)
            ' Presente accepts YES or SI in any letter case; any other text marks the generator
            ' absent.
            If Left(Trim(szRetBuffer), Len(Trim(szRetBuffer)) - 1) = "YES" Or Left(Trim(szRetBuffer), Len(Trim(szRetBuffer)) - 1) = "SI" Then '01.08.22
                ArrayGeneratori_HyperXPR(Generatore).bPresente = True
            Else
                ArrayGeneratori_HyperXPR(Generatore).bPresente = False
            End If
            szKey = "TipoTorcia"
            szRetBuffer = Space(256)
            nTmp = GetPrivateProfileString(sSezione, szKey, szDefault, szRetBuffer, nLenBuffer, szConfigFilePathHyperXPR)
            ArrayGeneratori_HyperXPR(Generatore).sTipoTorcia = Left(Trim(szRetBuffer), Len(Trim(szRetBuffer)) - 1)

            szKey = "Materiale"
            szRetBuffer = Space(256)
            nTmp = GetPrivateProfileString(sSezione, szKey, szDefault, szRetBuffer, nLenBuffer, szConfigFilePathHyperXPR)
            ArrayGeneratori_HyperXPR(Generatore).sMateriale = Left(Trim(szRetBuffer), Len(Trim(szRetBuffer)) - 1)

            szKey = "Corrente"
            szRetBuffer = Space(256)
            nTmp = GetPrivateProfileString(sSezione, szKey, szDefault, szRetBuffer, nLenBuffer, szConfigFilePathHyperXPR)
            ArrayGeneratori_HyperXPR(Generatore).sCorrente = Left(Trim(szRetBuffer), Len(Trim(szRetBuffer)) - 1)

            szKey = "TipoGas"
            szRetBuffer = Space(256)
            nTmp = GetPrivateProfileString(sSezione, szKey, szDefault, szRetBuffer, nLenBuffer, szConfigFilePathHyperXPR)
            ArrayGeneratori_HyperXPR(Generatore).sTipoGas = Left(Trim(szRetBuffer), Len(Trim(szRetBuffer)) - 1)

            szKey = "Spessore"
            szRetBuffer = Space(256)
            nTmp = GetPrivateProfileString(sSezione, szKey, szDefault, szRetBuffer, nLenBuffer, szConfigFilePathHyperXPR)
            ArrayGeneratori_HyperXPR(Generatore).sSpessore = Left(Trim(szRetBuffer), Len(Trim(szRetBuffer)) - 1)
            ArrayGeneratori_HyperXPR(Generatore).sSpessore = AggiornaPunto(ArrayGeneratori_HyperXPR(Generatore).sSpessore)


            szKey = "FunzioneH"
            ' FunzioneH and CutType change the default to "0" and to empty text, and that default
            ' carries into the next pass until "NO" is set again.
            szDefault = "0"
            szRetBuffer = Space(256)
            nTmp = GetPrivateProfileString(sSezione, szKey, szDefault, szRetBuffer, nLenBuffer, szConfigFilePathHyperXPR)
            ArrayGeneratori_HyperXPR(Generatore).sFunzioneH = Left(Trim(szRetBuffer), Len(Trim(szRetBuffer)) - 1)

            szKey = "CutType"
            szDefault = ""
            szRetBuffer = Space(256)
            nTmp = GetPrivateProfileString(sSezione, szKey, szDefault, szRetBuffer, nLenBuffer, szConfigFilePathHyperXPR)
            ArrayGeneratori_HyperXPR(Generatore).sCutType = Left(Trim(szRetBuffer), Len(Trim(szRetBuffer)) - 1)

        Next Generatore

    End Sub
    Public Sub CopiaFileFacInUsr_HyperXPR(ByRef sFileFAC As String, ByRef sFileUSR As String)
        'ogni riga viene vista come stringa
        Dim szTmp As String
        Dim nFileFAC As Object
        Dim nFileUSR As Object
        Dim acol As String
        acol = ""
        ' FreeFile is called again only after the first FileOpen, so the USR file gets a different
        ' handle from the FAC file.
        nFileFAC = FreeFile()

        FileOpen(nFileFAC, sFileFAC, OpenMode.Input, OpenAccess.Default)
        nFileUSR = FreeFile()
        'tolgo eventuale attributo read only
        If Dir(sFileUSR, FileAttribute.Normal) <> "" Then
            SetAttr(sFileUSR, FileAttribute.Normal)
        End If

        FileOpen(nFileUSR, sFileUSR, OpenMode.Output, OpenAccess.Write)

        While Not EOF(nFileFAC)
            szTmp = LineInput(nFileFAC)
            ' The separator is learned from the sixth character of the first line read while
            ' sSeparatore_X is still empty, and only then is acol set to "2". A call made when the
            ' separator is already known leaves acol empty, so its non-empty lines are copied
            ' unchanged.
            If sSeparatore_X = "" Then
                sSeparatore_X = Mid(szTmp, 6, 1)
                acol = "2"
            End If

            ' Example, in the call that learns the separator: a line starting with 2 is written
            ' with 1 in that position and the rest untouched. Lines starting with anything else
            ' are copied as they are.
            If Mid(szTmp, 1, 1) = acol Then
                Mid(szTmp, 1, 1) = "1"
                PrintLine(nFileUSR, szTmp)
            Else
                PrintLine(nFileUSR, szTmp)
            End If
        End While

        FileClose(nFileUSR)
        FileClose(nFileFAC)
    End Sub
    '03.08.22
    Public Sub AggiornaLabelGroup_HyperXPR()
        'implementata click sul nome del processo perchè non cambiava subito
        'dopo cambio materiale e spessore

        'visualizza i dati del generatore attuale
        Dim nIndice As Short
        ' Data comes from element IndexGeneratoreAttuale - 1, while the form control arrays are
        ' indexed by the generator number itself. For example, generator 2 reads element 1 and
        ' writes to txtGasTaglio(2).
        nIndice = IndexGeneratoreAttuale
        'procedura duplicata in prcedure e moduli XPR e LP
        Dim DatiGen As DATI_GENERATORE_XPR = ArrayDatiGeneratori_HyperXPR(nIndice - 1).sDatiGeneratore
        frmPlasmaHyperXPR1.txtGasTaglio(nIndice).Text = DatiGen.sPlasmaGAS
        frmPlasmaHyperXPR1.txtGasProtezione(nIndice).Text = DatiGen.sShieldGAS
        'aggiunto valori di flusso plasma, shield e miscele associate 05.06.20
        'aggiornamento di frmplasma con i valori appena letti
        'è automaticamente caricato quello selezionato prima
        frmPlasmaHyperXPR1.txtGasTaglioValue(nIndice).Text = DatiGen.sPlasmaCutflowDef
        frmPlasmaHyperXPR1.txtGasProtezioneValue(nIndice).Text = DatiGen.sShieldCutflowDef
        frmPlasmaHyperXPR1.txtMixedGAS1(nIndice).Text = DatiGen.sMixedGAS1Def
        frmPlasmaHyperXPR1.txtMixedGAS2(nIndice).Text = DatiGen.sMixedGAS2Def
        frmPlasmaHyperXPR1.txtMixedGAS3(nIndice).Text = DatiGen.sMixedGAS3Def

    End Sub
    Public Sub CheckAndSetForeColor_HyperXPR(ByRef txtBOX As System.Windows.Forms.TextBox, ByRef idText As Short)

        Dim bHaCambiato As Boolean
        Dim sTemp As String
        Dim szTmp As String
        szTmp = ""

        ' While bAggiornamentoInCorso is set, the box colour is not touched at all.
        If bAggiornamentoInCorso Then Exit Sub

        bHaCambiato = False
        'Passa: Text del textbox, Nome variabile, ForeColor dipend. da nThemeColor, cambiamento variabile
        If txtBOX.Text = "" Then
            sTemp = "0"
        Else
            sTemp = txtBOX.Text
        End If

        ' A leading underscore is stripped, so parametrisable boxes match the same names as plain
        ' ones.
        If Mid(txtBOX.Name, 1, 1) = "_" Then ' Individua che la variabile è parametrizzabile 
            szTmp = Mid(txtBOX.Name, 2)
        Else
            szTmp = Mid(txtBOX.Name, 1)
        End If
        With ArrayDatiGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sDatiGeneratore
            ' Only the listed names ending in _1 are matched, and case does not matter, so the
            ' case txtvelocita_1 also catches a box named txtVelocita_1. Any other box leaves
            ' bHaCambiato False and is shown with the unchanged colour.
            Select Case szTmp
                Case "txtvelocita_1"
                    If .sSpeed <> sTemp Then
                        bHaCambiato = True
                    End If
                Case "txtKerf_1"
                    If .sKerfWidth <> sTemp Then
                        bHaCambiato = True
                    End If
                Case "txtTempoSfondamento_1"
                    If .sPierceDelay <> sTemp Then
                        bHaCambiato = True
                    End If
                Case "txtAltezzaTaglio_1"
                    If .sCutHt <> sTemp Then
                        bHaCambiato = True
                    End If
                Case "txtAltezzaTrasferimento_1"
                    If .sXferHt <> sTemp Then
                        bHaCambiato = True
                    End If
                Case "txtAltezzaSfondamento_1"
                    If .sPierceHt <> sTemp Then
                        bHaCambiato = True
                    End If
                Case "txtTensioneArco_1"
                    If .sArcVolt <> sTemp Then
                        bHaCambiato = True
                    End If
                Case "txtCorrenteArco_1"
                    If .sNominalCurrent <> sTemp Then
                        bHaCambiato = True
                    End If
            End Select
        End With
        ' The DORDANOR delays are stored separately from the generator data, so they need their own
        ' lookup on the same name.
        With ArrayDatiGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sDatiDORDANOR
            Select Case szTmp
                Case "txtRitardoInserzione_1"
                    If .sRitInsHCS <> sTemp Then
                        bHaCambiato = True
                    End If
                Case "txtRitardoMovimento_1"
                    If .sRitMovHCS <> sTemp Then
                        bHaCambiato = True
                    End If
            End Select
        End With

        ' SetForeColorDati receives the combined result of both lookups, so a box matched by
        ' neither is shown as unchanged.
        SetForeColorDati(txtBOX, bHaCambiato)

    End Sub
    Public Sub EsportaUnProcesso_HyperXPR(ByRef bIntestazione As Boolean, ByRef sMaterialSel As String, ByRef sSpessore As String, ByRef sTipiGas As String, ByRef sCorrente As String, ByRef FileNumber As Short, ByRef sFileName As String)
        Dim szLine As String
        Dim sCol1 As String
        Dim sCol2 As String
        Dim sCol3 As String
        Dim sCol4 As String
        Dim sCol5 As String
        Dim sCol6 As String
        Dim sCol7 As String
        Dim sSeparatore As String
        Dim sTitSet As String = ""
        Dim sTitTipo As String = ""
        Dim sProcesso As String
        Dim sTitMateriale As String = ""
        Dim sTitCorrente As String = ""
        Dim sTitGas As String = ""
        Dim sTitSpessore As String = ""
        Dim nFileIn As Short
        Dim aCampi As Object

        ' Writes to a FileNumber the caller has already opened, in two modes. With bIntestazione
        ' it writes only the header: material, date and time, a blank line, column titles and an
        ' underscore rule. Otherwise it writes only the rows for sMaterialSel from sFileName, so a
        ' complete listing needs both calls.
        If bIntestazione Then
            'intestazione del file esportato
            PrintLine(FileNumber, sMaterialSel)
            PrintLine(FileNumber, VB6.Format(Now, "Long Date") & " " & VB6.Format(TimeOfDay, "Long Time"))
            PrintLine(FileNumber, "")
            LeggiRecordTesti("colSet", sTitSet, szMsgFilePathDorbeFen)
            LeggiRecordTesti("colTipo", sTitTipo, szMsgFilePathDorbeFen)
            LeggiRecordTesti("colMateriale", sTitMateriale, szMsgFilePathDorbeFen)
            LeggiRecordTesti("colCorrenteNominale", sTitCorrente, szMsgFilePathDorbeFen)
            LeggiRecordTesti("colTipiDiGas", sTitGas, szMsgFilePathDorbeFen)
            LeggiRecordTesti("colSpessore", sTitSpessore, szMsgFilePathDorbeFen)
            ' Each column is a space-filled field of fixed width: 8, 14, 20, 10, 20, 20 and 20.
            ' The Mid statement overwrites from the left without changing the length, so longer
            ' text is cut at the column width and shorter text stays padded.
            sCol1 = Space(8)
            sCol2 = Space(14)
            sCol3 = Space(20)
            sCol4 = Space(10)
            sCol5 = Space(20)
            sCol6 = Space(20)
            sCol7 = Space(20)
            sSeparatore = Space(80)
            Mid(sCol1, 1) = sTitSet
            Mid(sCol2, 1) = "XPR Process"
            Mid(sCol3, 1) = sTitMateriale
            Mid(sCol4, 1) = sTitCorrente
            Mid(sCol5, 1) = sTitGas
            Mid(sCol6, 1) = sTitSpessore
            Mid(sCol7, 1) = "Tipo Taglio"
            ' RTrim removes only the padding left at the end of the last column.
            szLine = RTrim(sCol1 & sCol2 & sCol3 & sCol4 & sCol5 & sCol6 & sCol7)
            PrintLine(FileNumber, szLine)
            sSeparatore = New String("_"c, 99)
            PrintLine(FileNumber, sSeparatore)
        Else
            'righe dei processi del materiale selezionato
            nFileIn = FreeFile()
            FileOpen(nFileIn, sFileName, OpenMode.Input, OpenAccess.Read)
            Try
            While Not EOF(nFileIn)
                szLine = LineInput(nFileIn)
                ' Rows are comma-separated and field 9 is the material, matched without regard to
                ' case. A line with fewer than 10 fields, or a matching line with fewer than 15,
                ' raises an index error; Finally still closes the input file before the error
                ' propagates.
                aCampi = Split(szLine, ",")
                If sMaterialSel = aCampi(9) Then
                    sCol1 = Space(8)
                    sCol2 = Space(14)
                    sCol3 = Space(20)
                    sCol4 = Space(10)
                    sCol5 = Space(20)
                    sCol6 = Space(20)
                    sCol7 = Space(20)
                    ' Example: fields 0=12, 14=130 and 10=6 give "H12" in the first column, "130A"
                    ' in the fourth and "6mm" in the sixth. Field 4 is appended straight after the
                    ' sixth column, under the Tipo Taglio title, with no padding.
                    sProcesso = "H" + aCampi(0)
                    Mid(sCol1, 1) = Mid(sProcesso, 1)
                    Mid(sCol2, 1) = aCampi(5)
                    Mid(sCol3, 1) = aCampi(9)
                    Mid(sCol4, 1) = aCampi(14) & "A"
                    Mid(sCol5, 1) = aCampi(6)
                    Mid(sCol6, 1) = aCampi(10) + "mm"
                    szLine = RTrim(sCol1 & sCol2 & sCol3 & sCol4 & sCol5 & sCol6 + aCampi(4))
                    PrintLine(FileNumber, szLine)
                End If
            End While
            Finally
            FileClose(nFileIn)
            End Try
        End If
    End Sub
    Public Sub SettaForecolorDatiDefault_HyperXPR()
        With frmPlasmaHyperXPR1
            Dim szTempTabStop As Short
            ' The control arrays are 1-based while SelectedIndex is 0-based, so the first tab
            ' resets the boxes at item 1 to the unchanged colour.
            szTempTabStop = frmPlasmaHyperXPR1.tabStripHyper.SelectedIndex + 1
            SetForeColorDati(.txtVelocita.Item(szTempTabStop), False) '17.10.18
            SetForeColorDati(.txtKerf.Item(szTempTabStop), False) '17.10.18
            SetForeColorDati(.txtTempoSfondamento.Item(szTempTabStop), False)
            SetForeColorDati(.txtRitardoInserzione.Item(szTempTabStop), False) '5.6
            SetForeColorDati(.txtRitardoMovimento.Item(szTempTabStop), False)
            SetForeColorDati(.txtAltezzaTaglio.Item(szTempTabStop), False)
            SetForeColorDati(.txtAltezzaTrasferimento.Item(szTempTabStop), False)
            SetForeColorDati(.txtAltezzaSfondamento.Item(szTempTabStop), False)
            SetForeColorDati(.txtTensioneArco.Item(szTempTabStop), False)
            SetForeColorDati(.txtCorrenteArco.Item(szTempTabStop), False)
            SetForeColorDati(.txtGasTaglio.Item(szTempTabStop), False)
        End With
    End Sub

    Public Sub TxtFieldCharManage_HyperXPR(ByRef KeyAscii As Short, ByRef txtBOX As System.Windows.Forms.TextBox) 'OK 20.01
        'Solo per TextBox: Numeri e punto sono ammessi 
        ' a. Il punto solo una volta
        ' b. escape == Ripristina valore originale
        ' c. Altri caratteri non ammessi
        Dim szName As String
        Dim nLocalIndex As Integer

        ' Setting KeyAscii to 0 discards the key. With editing disabled, every key is discarded,
        ' Escape included.
        If bPermettiModificaDati = False Then
            KeyAscii = 0
            Exit Sub
        End If

        ' The decimal separator is refused when the text already holds one or the caret is at the
        ' start, so a leading or second separator cannot be typed.
        If Chr(KeyAscii) = SeparatoreDecimali Then    ' SeparatoreDecimali e punto solo una volta
            If InStr(txtBOX.Text, SeparatoreDecimali, CompareMethod.Text) <> 0 Or txtBOX.SelectionStart = 0 Then
                KeyAscii = 0
                Exit Sub
            End If
        End If
        ' Escape restores the stored value of the current generator into the box, choosing the
        ' field by the control's name.
        If KeyAscii = 27 Then
            ' 05.06.20 inserito kerf, plasma  gas e miscele associate
            With ArrayDatiGeneratori_HyperXPR(IndexGeneratoreAttuale - 1)
                ' The underscore is removed from the control's Name property itself, so later name
                ' lookups on this box see it without the underscore.
                If Mid(txtBOX.Name, 1, 1) = "_" Then
                    txtBOX.Name = Mid(txtBOX.Name, 2)
                End If
                ' A name containing an underscore loses its last two characters, which assumes a
                ' one-digit suffix: txtKerf_1 becomes txtKerf.
                nLocalIndex = InStr(txtBOX.Name, "_")
                If nLocalIndex <> 0 Then
                    szName = Mid(txtBOX.Name, 1, Len(txtBOX.Name) - 2)
                Else
                    szName = txtBOX.Name
                End If

                Select Case szName
                    Case "txtVelocita"
                        txtBOX.Text = .sDatiGeneratore.sSpeed

                    Case "txtKerf"
                        txtBOX.Text = .sDatiGeneratore.sKerfWidth

                    Case "txtTempoSfondamento"
                        txtBOX.Text = .sDatiGeneratore.sPierceDelay


                    Case "txtRitardoInserzione" '5.6
                        txtBOX.Text = .sDatiDORDANOR.sRitInsHCS

                    Case "txtRitardoMovimento"
                        txtBOX.Text = .sDatiDORDANOR.sRitMovHCS

                    Case "txtAltezzaTaglio"
                        txtBOX.Text = .sDatiGeneratore.sCutHt

                    Case "txtAltezzaTrasferimento"
                        txtBOX.Text = .sDatiGeneratore.sXferHt
                    Case "txtAltezzaSfondamento"
                        txtBOX.Text = .sDatiGeneratore.sPierceHt
                    Case "txtTensioneArco"
                        txtBOX.Text = .sDatiGeneratore.sArcVolt
                    Case "txtCorrenteArco"
                        txtBOX.Text = .sDatiGeneratore.sNominalCurrent
                End Select
            End With
        End If
        ' Final filter: only backspace, the decimal separator and the digits 0 to 9 pass. Escape
        ' (27) is zeroed here too after the restore, so it never reaches the box.
        If ((KeyAscii <> 8) And (Chr(KeyAscii) <> SeparatoreDecimali) And ((KeyAscii < 48) Or (KeyAscii > 57))) Then
            KeyAscii = 0
        Else
        End If

    End Sub

#End Region

    '22.03.22 duplicata modulo XPR60
    Public Sub EseguiComando_HyperXPR()

        ' Handles at most one state step of the slot at pToDo per call, so it has to be called
        ' repeatedly to drain the queue. With nothing pending it does nothing.
        Dim nTemp As Short
        Dim cTime As Decimal
        Dim szTmp As String
        With tComandiDaInviare_HyperXPR
            If .nComandiPresenti > 0 Then
                nTemp = .pToDo
                frmTrace1.ShowTrace("Status ComandiDaInviare: " & tComandiDaInviare_HyperXPR.tComando(nTemp).iStatus)

                ' Cases use the literal status values: 0 FREE_X, 1 DA_INVIARE_X, 2 INVIATO_X, 3
                ' RICEVUTO_X and 4 ANALIZZATO_X.
                Select Case .tComando(nTemp).iStatus
                    Case 0   ' Allarme
                    Case 1 'DA_INVIARE_X
                        ' Sending is left to InviaMessaggio_HyperXPR. pToDo is not advanced here,
                        ' so later calls keep working on this same slot.
                        InviaMessaggio_HyperXPR()
                    Case 2
                        ReadTimerMilliSec(cTime)
                        ' Elapsed time since cTimeTX, shown in seconds. Example: a command queued
                        ' at 5000 and checked at 6200 shows 1.2 sec, and with a Timeout of 1000 it
                        ' has timed out.
                        szTmp = CDbl(CStr(cTime - .tComando(.pToDo).cTimeTX)) / 1000
                        frmTrace1.ShowTrace("Attesa risposta dal PLC del comando: " & .tComando(.pToDo).lComando & "  (" & szTmp & "sec)")
                        If (cTime - .tComando(.pToDo).cTimeTX) < ComHyperXPR.Timeout Then
                            ' The reply counts as received only when IN_FUNZIONE_H echoes this
                            ' slot's command code; until then the slot stays in state 2.
                            If IN_FUNZIONE_H = .tComando(.pToDo).lComando Then 'infomaz RX per gen selezionato
                                frmTrace1.ShowTrace("RX: " & IN_FUNZIONE_H)
                                .tComando(nTemp).iStatus = RICEVUTO_X
                            End If
                        Else      ' time out
                            ' OUT_ERRORE_1 is set to 1000 only when it is 0, so an error code
                            ' already pending is kept.
                            If OUT_ERRORE_1 = 0 Then
                                OUT_ERRORE_1 = 1000 'fissa l'errore a generico "attendere..."
                            End If

                            frmTrace1.ShowTrace("TimeOut in ricezione (" & szTmp & "sec)")
                            If frmTrace1.Visible Then
                                frmTrace1.txtTimeOut.Text = CDbl(frmTrace1.txtTimeOut.Text) + 1
                                frmTrace1.txtTimeOut.BackColor = ColorTranslator.FromOle(&HFF)
                                frmTrace1.txtTimeOut.ForeColor = ColorTranslator.FromOle(&H80000012)
                            End If
                            ' On timeout the slot is given up like a finished one: pToDo moves on
                            ' (30 wraps to 1), the pending count drops and the slot status returns
                            ' to FREE_X.
                            If .pToDo = 30 Then
                                .pToDo = 1
                            Else
                                .pToDo = .pToDo + 1 'NEXT_CMD
                            End If
                            .nComandiPresenti = .nComandiPresenti - 1 'NUM_CMD_TO_ELABORATE
                            If frmTrace1.Visible Then
                                frmTrace1.txtFree.Text = .pFree
                                frmTrace1.txtToDo.Text = .pToDo
                                frmTrace1.txtNC.Text = .nComandiPresenti

                            End If
                            .tComando(nTemp).iStatus = FREE_X      ' il comando è da eseguire
                        End If
                    Case 3
                        ' OUT_FUNZIONE_H is cleared on every received reply before the slot moves
                        ' to state 4.
                        OUT_FUNZIONE_H = 0 '19.05.16 istruzione aggiunta per resettare OUT_FUNZIONE_H ad ogni ricezione
                        .tComando(nTemp).iStatus = 4
                    Case 4
                        ' State 4 retires the slot: pToDo advances with the same 30-to-1 wrap and
                        ' the pending count drops by one.
                        If .pToDo = 30 Then
                            .pToDo = 1
                        Else
                            .pToDo = .pToDo + 1 'NEXT_CMD
                        End If
                        .nComandiPresenti = .nComandiPresenti - 1 'NUM_CMD_TO_ELABORATE
                        If frmTrace1.Visible Then
                            frmTrace1.txtFree.Text = .pFree
                            frmTrace1.txtToDo.Text = .pToDo
                            frmTrace1.txtNC.Text = .nComandiPresenti
                            .tComando(nTemp).iStatus = FREE_X      ' il comando è da eseguire
                        End If
                End Select
            End If
        End With

    End Sub
    Public Sub ShowGenStatus_HyperXPR(ByRef nGen As Integer, ByRef sForm As System.Windows.Forms.Form)
        'visualizzazione versione nella status bar
        Dim sTmp As String
        ' The target status bar is chosen by the form's Name. Each branch writes only if its form
        ' is visible, using the Italian label when sLangExtension is ITA (in any letter case) and
        ' the English label otherwise.
        If sForm.Name = "frmHyperXPR" Then
            With frmPlasmaHyperXPR1
                If .Visible Then
                    Dim bLavoroPermesso As Boolean
                    bLavoroPermesso = True

                    If sLangExtension = "ITA" Then
                        sTmp = "Versione: " & szVersione
                    Else
                        sTmp = "Version: " & szVersione
                    End If
                    .stbPlasmaHyper.Items(0).Text = sTmp
                End If
            End With
        ElseIf sForm.Name = "frmHyperDiagXPR" Then
            With frmHyperDiagXPR1
                If .Visible Then
                    Dim bFunzAttiva As Boolean
                    bFunzAttiva = True

                    If sLangExtension = "ITA" Then
                        sTmp = "Versione: " & szVersione
                    Else
                        sTmp = "Version: " & szVersione
                    End If
                    .statusBar.Items(0).Text = sTmp
                End If
            End With
        End If
    End Sub

End Module
