' Keeps shared state and helper routines for a plasma cutting setup with up to two generators.
' Structures hold per-generator diagnostics and a fixed-size command queue. The routines paint
' status-bar panels and error text from tDatiPerTest_C, filter key presses and colour edited text
' boxes, and write edited cut parameters back into the USR cut-chart file. LeggiFileConfig_Cylevan
' fills tArrayGeneratori_Cylevan and IndexGeneratoreAttuale from the INI file; most other routines
' then pick the current generator's data at IndexGeneratoreAttuale - 1.
' SalvaProcessoAttuale_Cylevan rewrites the file through a temporary copy and reloads the
' databases that VerificaSeDatiSonoCambiati_Cylevan and the Find lookups search. Option Compare
' Text makes every plain string comparison here case-insensitive, so tests for "Mark", "Cut" or
' "YES" also match other casing.
Option Compare Text
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Module CylevanGenerali
	' *******************************************************
	' CylevanGenerali
	' Ver 1.00 16/04/2018
	' sfrutto il modulo "Generali" per semplificare
	' *******************************************************
	
	' *******************************************************
	' Variabili private
	' *******************************************************
	
	' *******************************************************
	' Sezione Costanti pubbliche
	' *******************************************************
	
	' evitiamo che cambino i colori dopo la prima volta...
	Public mFormBackColorNormal_C As Object
	''' <summary>
	''' ShowErrors_Cylevan paints status panel 0 with this colour when CheckError_Cylevan reports a
	''' fault, and with mFormBackColorNormal_C when it does not; both are typed Object, so the
	''' assignment to BackColor is resolved at run time.
	''' </summary>
	Public mFormBackColorError_C As Object
	
	' da visualizare nella status bar
	Public stbInitInCorso_C As String
	Public stbAttesaInizioPurging_C As String
	Public stbPurgingInCorso_C As String
	
	Public nPointCylevan As System.Drawing.Point
	Public nPointCylevanDiag As System.Drawing.Point
	Public bInitInCorso_C As Boolean
	Public bUpdateDaPLC_C As Boolean
	Public szCylevanFaultFile As String
	Public Const CylevanConfigFile As String = "Cylevan.ini"
	
	''' <summary>
	''' Every GetPrivateProfileString call in LeggiFileConfig_Cylevan reads from this path, so it
	''' must be set before that routine runs.
	''' </summary>
	Public szConfigFilePathCylevan As String 'AGGIUNTI PER CYLEVAN
	Public szFileTabelle_Plasma_Cylevan As String
	Public szPathFileFAC_Plasma_Cylevan As String
	''' <summary>
	''' SalvaProcessoAttuale_Cylevan reads this file, deletes it, and renames its rewritten
	''' temporary copy to this same name.
	''' </summary>
	Public szPathFileUSR_Plasma_Cylevan As String
	Public szCylevanBitmapPath As String 'path della cartella immagini torcia
	
	' GESTIONE TRANSFERT
	Public Const FREE_C As Short = 0
	Public Const DA_INVIARE_C As Short = 1
	Public Const INVIATO_C As Short = 2
	Public Const RICEVUTO_C As Short = 3
	Public Const ANALIZZATO_C As Short = 4
	Public Const WAIT_ACK_C As Short = 5
	Public Const ERRORE_C As Short = 6
	''' <summary>
	''' Used as the upper bound of the queue array; VB bounds are inclusive, so ReDim gives indices
	''' 0 to 300, which is 301 slots.
	''' </summary>
	Public Const MAX_CMD_C As Short = 300

    Public Structure PLASMA_ERR
        Dim nFaultStatus As Short
        Dim nFaultParameters As Short
        Dim nLastFaultStatus As Short
        Dim nLastFaultParameters As Short
        Dim sErrTitle As String
        Dim sMsg As String
    End Structure

    Public Structure PLASMA_DIAG
        Dim bDatiPronti As Boolean
        Dim tFaultStatus As PLASMA_ERR
    End Structure

    Public Structure PLASMA_DIAG_DEVICE
        ''' <summary>
        ''' Upper bound 2 gives three devices, 0 to 2; tDevice stays Nothing until Initialize runs.
        ''' </summary>
        <VBFixedArray(2)>
        Dim tDevice() As PLASMA_DIAG
        ''' <summary>
        ''' ReDim without Preserve throws away any previous array, so calling this again wipes every
        ''' fault, including nFaultParameters and the last-fault fields. The loop then sets fault
        ''' code 0 and empty strings for title and message.
        ''' </summary>
        Public Sub Initialize()
            ReDim tDevice(2)
            Dim i As Object
            For i = 0 To 2
                tDevice(i).tFaultStatus.nFaultStatus = 0
                tDevice(i).tFaultStatus.sErrTitle = ""
                tDevice(i).tFaultStatus.sMsg = ""
            Next i
        End Sub
    End Structure
    Public Structure DatiComando_C
        Dim lComando As Long
        Dim lGeneratore As Long
        Dim lParamNumb As Long
        Dim lValue As Long
        Dim lRisposta As Long
        Dim iStatus As Short
        Dim sFunzH As String
        Dim cTimeTX As Decimal
        Dim cTimeRX As Decimal
    End Structure
    Public Structure ArrayDatiComando_C
        Dim pFree As Short 'indice di trasferimento dati nella coda
        Dim pToDo As Short 'indice di inizio lavoro nella coda
        Dim nComandiPresenti As Short 'se >=0 da servire
        <VBFixedArray(MAX_CMD_C)>
        Dim tComando() As DatiComando_C
        ''' <summary>
        ''' Until this runs tComando is Nothing, and any access to an element throws
        ''' NullReferenceException.
        ''' </summary>
        Public Sub Initialize()
            ReDim tComando(MAX_CMD_C)
        End Sub
    End Structure
    ''' <summary>
    ''' One queue shared by the whole module; Initialize must size its tComando array before use.
    ''' </summary>
    Public tComandiDaInviare_Cylevan As ArrayDatiComando_C
    ''' <summary>
    ''' MemorizzaListaProcessi_Cylevan fills this with one descriptive line per Cut process, in
    ''' database order; the sorted copy goes to ListaProcessi_Cylevan.
    ''' </summary>
    Public ArrayProcessi_Cylevan() As String 'array processi (come compositi va affiancato al nome il gas)
    Public Structure DatiDiagnostici_C
        Dim bTimeOut As Boolean 'errore espresso quando manca il PLC
        Dim sProcess As String
        Dim sGasPlasmaPreflow As String
        Dim sGasPlasmaCutflow As String
        Dim sGasSecondaryPreflow As String
        Dim sGasSecondaryCutflow As String
        Dim nStatoSistema As Short 'bPilotArcActive;PurgeActive;RunAcknowledge;PowerSourceReady;Xoo;Eoo;SWstored;ProtocolMode
        Dim nFaultStatus As Short 'bGeneralFault;PilotArcError;PurgeTimeOut;RunTimeOut;PilotArcTimeOut;MainArcTimeOut
        Dim bCurrentFlow As Boolean
        Dim bRunAcknowledge As Boolean
        Dim bProcessActive As Boolean
        Dim bMainCurrent As Boolean
        Dim bPowerSourceReady As Boolean
        Dim bCommunicationReady As Boolean
        Dim bProtocolMode As Boolean
        ''' <summary>
        ''' ShowGenStatus_Cylevan lights the console-error panel for any value other than "0", so an
        ''' empty or unset code also counts as an error. ShowErrors_Cylevan appends this text to its
        ''' message.
        ''' </summary>
        Dim sErrorCode As String
        Dim bPlasmaPreflowActive As Boolean
        Dim bPlasmaCutflowActive As Boolean
        Dim bSecondaryPreflowActive As Boolean
        Dim bSecondaryCutflowActive As Boolean
        Dim bPurgeActive As Boolean
        Dim bConsoleReady As Boolean
        Dim bArcTransferred As Boolean
        Dim bPilotArcActive As Boolean
        Dim bCornerAknlowledge As Boolean
        Dim bSpotAcknowledge As Boolean
        Dim bMarkAcknowledge As Boolean
        Dim bHardFault As Boolean
        Dim sArcVoltageMeasure As String
        Dim sArcCurrentMeasure As String
        Dim sCoolantTemperatureMeasure As String
        Dim sCoolantFlowMeasure As String
        Dim sPressureMeasurePlasmaPreflow As String
        Dim sPressureMeasurePlasmaCutflow As String
        Dim sPressureMeasureSecondaryPreflow As String
        Dim sPressureMeasureSecondaryCutflow As String
        Public Sub Initialize()
        End Sub
    End Structure
    ''' <summary>
    ''' Two entries, indexed by generator number minus 1; a generator number of 0 or above 2 throws
    ''' IndexOutOfRangeException in ShowGenStatus_Cylevan and ShowErrors_Cylevan.
    ''' </summary>
    Public tDatiPerTest_C(1) As DatiDiagnostici_C
    Public sTestiStatus_C(7) As String
    ''' <summary>
    ''' One entry per generator; each element's Initialize must run before its tDevice array is
    ''' read.
    ''' </summary>
    Public tDiagDaGen_C(1) As PLASMA_DIAG_DEVICE

    ' *******************************************************
    ' variabili e routines pubbliche
    ' *******************************************************

    Public Sub ShowGenStatus_Cylevan(ByRef nGen As Integer, ByRef stbStatus As StatusStrip)
		' *** visualizzazione dello stato
		' uso la status bar per visualizzare i dati di test
        If (stbStatus.Visible = True) Then

            ' Static keeps this colour between calls and shares it across every StatusStrip passed
            ' in. It is taken once, from panel 0, the first time a visible strip is shown; each
            ' flag below then switches its panel between red and this colour.
            Static cNormalBackColor As System.Drawing.Color

            If cNormalBackColor.IsEmpty Then
                cNormalBackColor = stbStatus.Items(0).BackColor
            End If

            ' nGen is 1-based: generator 1 reads tDatiPerTest_C(0).
            With tDatiPerTest_C(nGen - 1)

                ' 0) ConsoleReady
                If (.bConsoleReady = True And .bPowerSourceReady = True) Then
                    ' FromOle reads colours as 0x00BBGGRR, so &HFF is pure red. This panel turns
                    ' red only when both the console and the power source report ready.
                    stbStatus.Items(1).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
                Else
                    stbStatus.Items(1).BackColor = cNormalBackColor
                End If
                ' 1) MarkConfirm
                If (.bMarkAcknowledge = True) Then
                    stbStatus.Items(2).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
                Else
                    stbStatus.Items(2).BackColor = cNormalBackColor
                End If
                ' 2) PurgeActive --> Purge active
                If (.bPurgeActive = True) Then
                    stbStatus.Items(3).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
                Else
                    stbStatus.Items(3).BackColor = cNormalBackColor
                End If
                ' 3) RunAcknowledge --> Corner Confirm
                If (.bCornerAknlowledge = True) Then
                    stbStatus.Items(4).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
                Else
                    stbStatus.Items(4).BackColor = cNormalBackColor
                End If
                ' 4) PilotArcActive --> Spot Confirm
                If (.bSpotAcknowledge = True) Then
                    stbStatus.Items(5).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
                Else
                    stbStatus.Items(5).BackColor = cNormalBackColor
                End If
                ' 5) Console error
                If .sErrorCode <> "0" Then
                    stbStatus.Items(6).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
                Else
                    stbStatus.Items(6).BackColor = cNormalBackColor
                End If
                ' 6) HARD FAULT
                If .bHardFault = True Then
                    stbStatus.Items(7).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
                Else
                    stbStatus.Items(7).BackColor = cNormalBackColor
                End If

                ' Pumps pending window messages so the new colours paint before the caller
                ' continues; other queued events, such as timer ticks or clicks, can run inside
                ' this call.
                System.Windows.Forms.Application.DoEvents()

            End With
        End If
    End Sub

    ''' <summary>
    ''' Shows at most one error in panel 0 of frmPlasmaCylevan1 and keeps the per-generator error
    ''' output in step. CheckError_Cylevan picks the generator, a PLC timeout takes precedence over
    ''' the console error code, and no error text is written while frmCylevanDiag1 is visible.
    ''' </summary>
    Public Sub ShowErrors_Cylevan()
        ' *** visualizzazione degli errori solo sulla prima pagina
        ' *** SOLO un errore alla volta
        Dim s1 As String
        ' Starts at 0 and is read as a 1-based generator number after CheckError_Cylevan; in the
        ' no-error branch any value other than 1 or 2 clears neither output.
        Dim nPlasma As Short

        If frmPlasmaCylevan1.CheckError_Cylevan(nPlasma) Then
            ' The timeout text is written whether or not frmPlasmaCylevan1 is visible; the
            ' error-code text below also requires that form to be visible.
            If tDatiPerTest_C(nPlasma - 1).bTimeOut Then
                ' *** manca il PLC
                If frmCylevanDiag1.Visible = False Then
                    ' visualizzazione in red
                    s1 = "Plasma " & nPlasma & ": PLC TimeOut"
                    frmPlasmaCylevan1.stbPlasmaCylevan.Items(0).Text = s1
                    frmPlasmaCylevan1.stbPlasmaCylevan.Items(0).BackColor = mFormBackColorError_C
                    frmPlasmaCylevan1.butFaultInfo.Visible = True 'TRUE = visibile
                End If
            Else
                ' *** errore di comunicazione CON il PLC
                s1 = "(Plasma " & nPlasma & ") Error: " & tDatiPerTest_C(nPlasma - 1).sErrorCode
                If frmCylevanDiag1.Visible = False Then
                    If frmPlasmaCylevan1.Visible = True Then
                        ' visualizzazione in red
                        frmPlasmaCylevan1.stbPlasmaCylevan.Items(0).Text = s1
                        frmPlasmaCylevan1.stbPlasmaCylevan.Items(0).BackColor = mFormBackColorError_C
                        frmPlasmaCylevan1.butFaultInfo.Visible = True
                    Else
                        ' visualizzazione in pagina diag
                    End If
                End If
            End If
            ' 1004 is written only while the output is still 0, so a code already held for that
            ' generator stays until the no-error branch resets it.
            Select Case nPlasma
                Case 1
                    If (OUT_ERRORE_1 = 0) Then
                        OUT_ERRORE_1 = 1004
                    End If
                Case 2
                    If (OUT_ERRORE_2 = 0) Then
                        OUT_ERRORE_2 = 1004
                    End If
            End Select
        Else
            ' *** NO error condition!
            ' provo a cancellare (per uscire da ogni altro errore)
            Select Case nPlasma
                ' With no error, the output of the generator named by nPlasma goes back to 0 on
                ' every call, whatever value it held.
                Case 1
                    OUT_ERRORE_1 = 0
                Case 2
                    OUT_ERRORE_2 = 0
            End Select

            With frmPlasmaCylevan1
                .ShowSwVersion_Cylevan()
			    .stbPlasmaCylevan.Items(0).BackColor = mFormBackColorNormal_C
		    End With
        End If
    End Sub

	''' <summary>
	''' Writes the current generator's edited values into the USR cut chart by copying it line by
	''' line to DbCylevan\CEB_CUTCHART.TMP. The first ten lines are copied as they are. Each record
	''' whose first five characters equal the generator's sFunzioneH gets fifteen fields replaced
	''' from frmPlasmaCylevan1. The first later record whose material is Mark gets five fields from
	''' frmCylevanMarkSpot1. The temp file then replaces the USR file, and both databases are
	''' reloaded.
	''' </summary>
	Public Sub SalvaProcessoAttuale_Cylevan()
		' procedura analoga a SalvaProcessoAttuale, in ingresso c'era "nModo" così da controllare le colonne degli assi
		
		Dim sFFF As String
		Dim n As Object
		Dim kContatore As Object
		Dim kCountPosition As Short
		Dim nRigaProcesso As Integer
		Dim szLine As String
		Dim szParams() As String
		Dim kDim As Short
		Dim sMaterial As String
		Dim nNewProcess As String
		

		Dim nIndexProcess As Short
        ' tArrayGeneratori_Cylevan is 0-based, so generator 1 is element 0; its sFunzioneH is the
        ' process ID searched for below.
        nNewProcess = tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sFunzioneH
        nIndexProcess = FindProcessIndexCUT_USR_Cylevan(nNewProcess)

        ' *** copia dati da file in memoria al file
        ' *** apro in lettura
        n = FreeFile()
		' The input file is opened before the second FreeFile call. FreeFile returns the lowest
		' number not yet open, so both calls would otherwise get the same number.
		FileOpen(n, szPathFileUSR_Plasma_Cylevan, OpenMode.Input)
		' *** apro in scrittura
		kContatore = FreeFile()
		sFFF = My.Application.Info.DirectoryPath & "\DbCylevan\" & "CEB_CUTCHART.TMP"
		' Clearing attributes first lets Output mode overwrite a leftover read-only temp file;
		' Output also drops any previous content.
		If Dir(sFFF) <> "" Then
			SetAttr(sFFF, FileAttribute.Normal)
		End If
		FileOpen(kContatore, sFFF, OpenMode.Output, OpenAccess.Write)

		' Finally closes both files even when a read or split fails. The exception still
		' propagates, so Kill and Rename below are skipped and the original USR file stays as it
		' was, with a partial temp file left behind.
		Try
		' *** ripeto le prime 10 righe e prosegui
		For kCountPosition = 0 To 9
			' A file with fewer than ten lines makes LineInput throw past end of file, which ends
			' the save through the Finally block.
			szLine = LineInput(n)
			PrintLine(kContatore, szLine)
		Next kCountPosition

		' *** parse fino alla fine del processo
		Do While Not EOF(n)
			szLine = LineInput(n)
			' Compares only the first five characters, ignoring case. With sFunzioneH "12345", a
			' line starting "12345," matches, while an ID longer than five characters can never
			' match. Every matching line is rewritten, not only the first.
			If nNewProcess = Mid(szLine, 1, 5) Then
				' *** trovata riga del MATERIALE CORRETTO
				' *** memorizzo il materiale che è stato modificato
				nRigaProcesso = kCountPosition
				' The record must have at least 73 comma-separated fields, because indices up to
				' 72 are written; a shorter one throws IndexOutOfRangeException and aborts the
				' save.
				szParams = Split(szLine, ",", , CompareMethod.Text)
				' *** leggo i dati della tabella ed aggiorno solo la posizione esatta della tabella
                With frmPlasmaCylevan1
                    ' Only these fifteen fixed positions change. Join below puts every other field
                    ' back exactly as it was read, so the field order and count of the record are
                    ' kept.
                    szParams(42) = MettiPunto(.txtVelocita(IndexGeneratoreAttuale).Text)
                    szParams(50) = MettiPunto(.txtTempoSfondamento(IndexGeneratoreAttuale).Text)
                    szParams(58) = MettiPunto(.txtKerf(IndexGeneratoreAttuale).Text)
                    szParams(70) = MettiPunto(.txtRitardoInserzioneHCS(IndexGeneratoreAttuale).Text)
                    szParams(71) = MettiPunto(.txtRitardoMovimentoHCS(IndexGeneratoreAttuale).Text)

                    szParams(44) = MettiPunto(.txtAltezzaTaglio(IndexGeneratoreAttuale).Text)
                    szParams(46) = MettiPunto(.txtAltezzaTrasferimento(IndexGeneratoreAttuale).Text)
                    szParams(48) = MettiPunto(.txtAltezzaSfondamento(IndexGeneratoreAttuale).Text)

                    szParams(40) = MettiPunto(.txtTensioneArco(IndexGeneratoreAttuale).Text)
                    szParams(38) = MettiPunto(.txtCorrenteArco(IndexGeneratoreAttuale).Text)
                    szParams(72) = MettiPunto(.txtCorrenteSpigolo(IndexGeneratoreAttuale).Text)

                    szParams(62) = MettiPunto(.txtPressionePreflow(IndexGeneratoreAttuale).Text)
                    szParams(64) = MettiPunto(.txtPressioneCutflow(IndexGeneratoreAttuale).Text)
                    szParams(66) = MettiPunto(.txtPressioneSecondaryPreflow(IndexGeneratoreAttuale).Text)
                    szParams(68) = MettiPunto(.txtPressioneSecondaryCutflow(IndexGeneratoreAttuale).Text)
                End With

                ' rimetto tutto insieme aggiungendo una virgola
                szLine = Join(szParams, ",")
				PrintLine(kContatore, szLine)

				' *** trovata riga MATERIALE MARK
				Do While Not EOF(n)
					szLine = LineInput(n)

					szParams = Split(szLine, ",", , CompareMethod.Text)

					kDim = Len(szParams(35))
					' Strips three characters from each end of field 35: a 10-character field
					' yields its characters 4 to 7. A field shorter than 6 characters gives a
					' negative length, and Mid throws ArgumentException.
					sMaterial = Mid(szParams(35), 4, kDim - 6)
					If sMaterial = "Mark" Then
                        ' *** leggo i dati della tabella ed aggiorno solo la posizione esatta della tabella

                        With frmCylevanMarkSpot1
                            ' Mark values come from single boxes on frmCylevanMarkSpot1, which are
                            ' not indexed by generator.
                            szParams(62) = MettiPunto(.txtPressionePreflowMark.Text)
                            szParams(64) = MettiPunto(.txtPressioneCutflowMark.Text)
                            szParams(66) = MettiPunto(.txtPressioneSecondaryPreflowMark.Text)
                            szParams(68) = MettiPunto(.txtPressioneSecondaryCutflowMark.Text)
                            szParams(38) = MettiPunto(.txtCorrenteArcoMark.Text)

                            ' rimetto tutto insieme aggiungendo una virgola
                            szLine = Join(szParams, ",")
                            PrintLine(kContatore, szLine)
                            Exit Do
                        End With
                    Else
                        PrintLine(kContatore, szLine)
					End If
				Loop
			Else
				PrintLine(kContatore, szLine)
			End If
		Loop
		Finally
		FileClose(n) ' *** chiudo volume
		FileClose(kContatore) ' *** chiudo volume
		End Try

		' Rename throws when the target already exists, so the old USR file is deleted first;
		' until Rename completes, the data exists only in the temp file.
		Kill(szPathFileUSR_Plasma_Cylevan)
		Rename(sFFF, szPathFileUSR_Plasma_Cylevan)

		' Reloads the databases from the rewritten file, so later comparisons in
		' VerificaSeDatiSonoCambiati_Cylevan see the saved values.
		LeggiFileFacUsr_Cylevan(tDbCylevanFULL.USR, False)
		LoadDbProcessiFacUsr_MARK_Cylevan(False)

    End Sub

    ''' <summary>
    ''' Builds one display line per process of type Cut in tDbCylevanCUT.USR, then sorts the lines
    ''' into ListaProcessi_Cylevan. For example, ID 12345, material Steel, thickness 10, gases A and
    ''' B, and current 130 give "H12345 - Steel - 10mm - A/B - 130amps".
    ''' </summary>
    Public Sub MemorizzaListaProcessi_Cylevan() 'carica in array
        ' *** caricamento processi come SoftCutChart (con combinazione multipla di gas)
        Dim kContatore As Short
		Dim szLine As String
		Dim kCountPosition As Short
		Dim sOutput() As String = {""}

        kCountPosition = 0
        ' The array starts with one empty slot, and each Cut process is written at kCountPosition
        ' after the array is grown to that index. With no Cut process, the single empty string
        ' remains and is passed to the sort.
        ReDim ArrayProcessi_Cylevan(kCountPosition)

        Dim sProcs, sMaterial, sSpessore, sCorrente, sGas As String
                With tDbCylevanCUT.USR
                    For kContatore = 0 To .nNumeroProcessi - 1
                        If .sProcessi(kContatore).sTipoTaglio = "Cut" Then
                        sProcs = .sProcessi(kContatore).sProcCutID
                        sMaterial = .sProcessi(kContatore).sMateriale
                        sSpessore = .sProcessi(kContatore).sSpessore
                        sCorrente = .sProcessi(kContatore).sCurrentSet
                        sGas = .sProcessi(kContatore).sGasCutflow & "/" & .sProcessi(kContatore).sGasSecondaryCutflow
                        szLine = "H" & sProcs & " - " & sMaterial & " - " & sSpessore & "mm - " & sGas & " - " & sCorrente & "amps"
                        ReDim Preserve ArrayProcessi_Cylevan(kCountPosition)
                        ArrayProcessi_Cylevan(kCountPosition) = szLine
                        kCountPosition = kCountPosition + 1
                    End If
                Next kContatore
            End With

        ' *** riordino A-B-C
        Utility.SortString(ArrayProcessi_Cylevan, sOutput)
        ' ListaProcessi_Cylevan receives a copy of the sorted list.
        ListaProcessi_Cylevan = VB6.CopyArray(sOutput)


    End Sub

    ''' <summary>
    ''' Returns True when any of eleven cut fields shown for the current generator differs from the
    ''' loaded record of its process in tDbCylevanCUT.USR. Each box value goes through MettiPunto,
    ''' and the comparison is on strings, not numbers, so two spellings of the same number count as
    ''' a change.
    ''' </summary>
    Function VerificaSeDatiSonoCambiati_Cylevan() As Boolean
        ' Scopo della funzione è verificare se l'operatore ha modificato dati senza salvare...

        Dim sFunzioneH As String
        Dim IndexProcess As Short
        Dim nTempStore As Integer

        nTempStore = IndexGeneratoreAttuale

        VerificaSeDatiSonoCambiati_Cylevan = False

        ' *** testo dati
        sFunzioneH = tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sFunzioneH
        ' An unknown process ID yields index 0, so the boxes are then compared against the first
        ' process in the database.
        IndexProcess = FindProcessIndexCUT_USR_Cylevan(sFunzioneH)

        With tDbCylevanCUT.USR
            If .sProcessi(IndexProcess).sSpeed <> MettiPunto(frmPlasmaCylevan1.txtVelocita(nTempStore).Text) Then
                VerificaSeDatiSonoCambiati_Cylevan = True
            End If
            If .sProcessi(IndexProcess).sKerf <> MettiPunto(frmPlasmaCylevan1.txtKerf(nTempStore).Text) Then
                VerificaSeDatiSonoCambiati_Cylevan = True
            End If

            If .sProcessi(IndexProcess).sRitardoSfondamento <> MettiPunto(frmPlasmaCylevan1.txtTempoSfondamento(nTempStore).Text) Then
                VerificaSeDatiSonoCambiati_Cylevan = True
            End If
            If .sProcessi(IndexProcess).sRitInsHCS <> MettiPunto(frmPlasmaCylevan1.txtRitardoInserzioneHCS(nTempStore).Text) Then
                VerificaSeDatiSonoCambiati_Cylevan = True
            End If
            If .sProcessi(IndexProcess).sRitMovHCS <> MettiPunto(frmPlasmaCylevan1.txtRitardoMovimentoHCS(nTempStore).Text) Then
                VerificaSeDatiSonoCambiati_Cylevan = True
            End If

            If .sProcessi(IndexProcess).sAltezzaTaglio <> MettiPunto(frmPlasmaCylevan1.txtAltezzaTaglio(nTempStore).Text) Then
                VerificaSeDatiSonoCambiati_Cylevan = True
            End If
            If .sProcessi(IndexProcess).sAltezzaTrasferimento <> MettiPunto(frmPlasmaCylevan1.txtAltezzaTrasferimento(nTempStore).Text) Then
                VerificaSeDatiSonoCambiati_Cylevan = True
            End If
            If .sProcessi(IndexProcess).sAltezzaSfondamento <> MettiPunto(frmPlasmaCylevan1.txtAltezzaSfondamento(nTempStore).Text) Then
                VerificaSeDatiSonoCambiati_Cylevan = True
            End If

            If .sProcessi(IndexProcess).sTensArc <> MettiPunto(frmPlasmaCylevan1.txtTensioneArco(nTempStore).Text) Then
                VerificaSeDatiSonoCambiati_Cylevan = True
            End If
            If .sProcessi(IndexProcess).sCurrentSet <> MettiPunto(frmPlasmaCylevan1.txtCorrenteArco(nTempStore).Text) Then
                VerificaSeDatiSonoCambiati_Cylevan = True
            End If
            If .sProcessi(IndexProcess).sCurrentCorner <> MettiPunto(frmPlasmaCylevan1.txtCorrenteSpigolo(nTempStore).Text) Then
                VerificaSeDatiSonoCambiati_Cylevan = True
            End If

        End With
    End Function

    ''' <summary>
    ''' Linear search that returns the first matching index. A result of 0 means either a match at
    ''' index 0 or no match at all, so callers cannot tell the two apart.
    ''' </summary>
    Function FindProcessIndexCUT_USR_Cylevan(ByRef nProcess As String) As Short
        Dim i As Short
        FindProcessIndexCUT_USR_Cylevan = 0 'mettere la preferenza

        With tDbCylevanCUT.USR
            For i = 0 To .nNumeroProcessi - 1
                If .sProcessi(i).sProcCutID = nProcess Then
                    FindProcessIndexCUT_USR_Cylevan = i
                    Exit For
                End If
            Next i
        End With
    End Function

	''' <summary>
	''' Unlike the other lookups, this returns how many Mark processes come before the first entry
	''' with this ID, not an array index. For types Cut, Mark, Mark and then a Cut holding the ID,
	''' the result is 2. A matching Mark entry is not counted itself, and a missing ID returns the
	''' count of all Mark processes in tDbCylevanFULL.USR.
	''' </summary>
	Function FindProcessIndexMARK_USR_Cylevan(ByRef sProcess As String) As Short
		' *********************************************************************
		' *** cerco il processo in base al  valore
		' *** impostazione default testata
		' *********************************************************************
		Dim i As Short

		FindProcessIndexMARK_USR_Cylevan = 0 'mettere la preferenza

		With tDbCylevanFULL.USR
			For i = 0 To .nNumeroProcessi - 1
				If .sProcessi(i).sProcCutID = sProcess Then
					Exit For
				ElseIf .sProcessi(i).sTipoTaglio = "Mark" Then
					FindProcessIndexMARK_USR_Cylevan = FindProcessIndexMARK_USR_Cylevan + 1
				End If
			Next i
		End With
	End Function

    Function FindProcessIndexFULL_USR_Cylevan(ByRef nProcess As String) As Short
        Dim i As Short

        ' Same search as FindProcessIndexCUT_USR_Cylevan but on the full database. It returns 0
        ' when nothing is found.
        FindProcessIndexFULL_USR_Cylevan = 0 'mettere la preferenza

        With tDbCylevanFULL.USR
            For i = 0 To .nNumeroProcessi - 1
                If .sProcessi(i).sProcCutID = nProcess Then
                    FindProcessIndexFULL_USR_Cylevan = i
                    Exit For
                End If
            Next i
        End With
    End Function

    ''' <summary>
    ''' KeyPress filter in which setting KeyAscii to 0 discards the key. When editing is disabled,
    ''' every key is discarded. Otherwise only backspace, the digits 0 to 9 and a single decimal
    ''' separator pass; Escape reloads the box's saved value and is then discarded itself.
    ''' </summary>
    Public Sub TxtFieldCharManage_Cylevan(ByRef KeyAscii As Short, ByRef txtBOX As TextBox)
        ' VERIFICA DEL DATO INSERITO E MODIFICATO
        ' diverso dal PLC
        If bPermettiModificaDati = False Then
            KeyAscii = 0
            Exit Sub
        End If

        ' *** controllo "a monte"
        ' *** no . oltre una volta nel testo
        ' *** no . prima carattere
        If Chr(KeyAscii) = SeparatoreDecimali Then
            ' A separator is refused when the text already contains one, even inside the current
            ' selection, or when the caret is at position 0, so a value cannot start with it.
            If InStr(txtBOX.Text, SeparatoreDecimali, CompareMethod.Text) <> 0 Or txtBOX.SelectionStart = 0 Then
                KeyAscii = 0
                Exit Sub
            End If
        End If
        ' Escape (27) restores the box from tDatiVideoCUT_Cylevan for the current generator, or
        ' from tDatiVideoMARK_Cylevan through AggiornaPunto for the Mark boxes; a name that
        ' matches no case leaves the text as it is.
        If KeyAscii = System.Windows.Forms.Keys.Escape Then
            ' inserimento "precedente"

            Dim sBox As String
            Dim nPos As Integer

            With tDatiVideoCUT_Cylevan(IndexGeneratoreAttuale - 1)
                ' The leading underscore is removed from the control's Name itself, so the change
                ' persists for every later call.
                If Mid(txtBOX.Name, 1, 1) = "_" Then
                    ' *** carico il valore ORIGINALE
                    txtBOX.Name = Mid(txtBOX.Name, 2)
                End If

                ' A name containing an underscore loses its last two characters, so "txtKerf_1"
                ' becomes "txtKerf". A longer suffix, as in "txtKerf_12", leaves "txtKerf_", which
                ' matches no case.
                nPos = InStr(txtBOX.Name, "_", CompareMethod.Text)
                If nPos <> 0 Then
                    sBox = Mid$(txtBOX.Name, 1, Len(txtBOX.Name) - 2)
                Else
                    sBox = txtBOX.Name
                End If

                Select Case sBox
                    Case "txtVelocita"
                        txtBOX.Text = .txtVelocita
                    Case "txtKerf"
                        txtBOX.Text = .txtKerf
                    Case "txtTempoSfondamento"
                        txtBOX.Text = .txtTempoSfondamento
                    Case "txtRitardoInserzioneHCS"
                        txtBOX.Text = .txtRitardoInserzioneHCS
                    Case "txtRitardoMovimentoHCS"
                        txtBOX.Text = .txtRitardoMovimentoHCS
                    Case "txtAltezzaTaglio"
                        txtBOX.Text = .txtAltezzaTaglio
                    Case "txtAltezzaTrasferimento"
                        txtBOX.Text = .txtAltezzaTrasferimento
                    Case "txtAltezzaSfondamento"
                        txtBOX.Text = .txtAltezzaSfondamento

                    Case "txtTensioneArco"
                        txtBOX.Text = .txtTensioneArco
                    Case "txtCorrenteArco"
                        txtBOX.Text = .txtCorrenteArco

                    Case "txtPressionePreflow"
                        txtBOX.Text = .txtPressionePreflow
                    Case "txtPressioneCutflow"
                        txtBOX.Text = .txtPressioneCutflow
                    Case "txtPressioneSecondaryPreflow"
                        txtBOX.Text = .txtPressioneSecondaryPreflow
                    Case "txtPressioneSecondaryCutflow"
                        txtBOX.Text = .txtPressioneSecondaryCutflow
                    Case "txtCorrenteSpigolo"
                        txtBOX.Text = .txtCurrentCorner

                    Case "txtPressionePreflowMark"
                        txtBOX.Text = AggiornaPunto(tDatiVideoMARK_Cylevan(IndexGeneratoreAttuale - 1).txtPressionePreflowMark)
                    Case "txtPressioneCutflowMark"
                        txtBOX.Text = AggiornaPunto(tDatiVideoMARK_Cylevan(IndexGeneratoreAttuale - 1).txtPressioneCutflowMark)
                    Case "txtPressioneSecondaryPreflowMark"
                        txtBOX.Text = AggiornaPunto(tDatiVideoMARK_Cylevan(IndexGeneratoreAttuale - 1).txtPressioneSecondaryPreflowMark)
                    Case "txtPressioneSecondaryCutflowMark"
                        txtBOX.Text = AggiornaPunto(tDatiVideoMARK_Cylevan(IndexGeneratoreAttuale - 1).txtPressioneSecondaryCutflowMark)
                    Case "txtCorrenteArcoMark"
                        txtBOX.Text = AggiornaPunto(tDatiVideoMARK_Cylevan(IndexGeneratoreAttuale - 1).txtCorrenteArcoMark)

                End Select
            End With
        End If

        ' Runs for every key that gets this far, Escape included: 27 lies outside 48 to 57, so
        ' Escape ends as 0 after the restore. The accepted keys are 8 (backspace), the separator,
        ' and 48 to 57 ('0' to '9').
        If KeyAscii <> 8 And Chr(KeyAscii) <> SeparatoreDecimali And ((KeyAscii < 48) Or (KeyAscii > 57)) Then
            KeyAscii = 0
        Else
        End If
    End Sub

    ''' <summary>
    ''' Colours the box through SetForeColorDati and returns True when its text differs from the
    ''' value stored for the current generator. An empty box is first set to "0" and compared as
    ''' "0". While bAggiornamentoInCorso is set, it returns False without touching the box.
    ''' </summary>
    Public Function CheckAndSetForeColor_Cylevan(ByRef txtBOX As TextBox) As Boolean
        ' *** routine di check originale su Cylevan dati
        Dim KeyCondition As Boolean
        Dim SavedVar As String = ""
        Dim nActualVal As String

        KeyCondition = False
        ' *** aggiorno solo se non arriva dal PLC
        ' *** se sto aggiornando i dati non faccio il contronto
        If bAggiornamentoInCorso Then
            Exit Function
        End If

        If txtBOX.Text = "" Then
            nActualVal = "0"
            txtBOX.Text = nActualVal
        Else
            nActualVal = txtBOX.Text
        End If

        With tDatiVideoCUT_Cylevan(IndexGeneratoreAttuale - 1)
            ' Uses the same name normalisation as TxtFieldCharManage_Cylevan, including the
            ' permanent removal of a leading underscore from Name.
            If Mid(txtBOX.Name, 1, 1) = "_" Then
                ' *** carico il valore ORIGINALE
                txtBOX.Name = Mid(txtBOX.Name, 2)
            End If

            Dim sBox As String
            Dim nPos As Integer

            nPos = InStr(txtBOX.Name, "_", CompareMethod.Text)
            If nPos <> 0 Then
                sBox = Mid$(txtBOX.Name, 1, Len(txtBOX.Name) - 2)
            Else
                sBox = txtBOX.Name
            End If

            Select Case sBox
                Case "txtVelocita"
                    SavedVar = .txtVelocita
                Case "txtKerf"
                    SavedVar = .txtKerf
                Case "txtTempoSfondamento"
                    SavedVar = .txtTempoSfondamento
                Case "txtRitardoInserzioneHCS"
                    SavedVar = .txtRitardoInserzioneHCS
                Case "txtRitardoMovimentoHCS"
                    SavedVar = .txtRitardoMovimentoHCS
                Case "txtAltezzaTaglio"
                    SavedVar = .txtAltezzaTaglio
                Case "txtAltezzaTrasferimento"
                    SavedVar = .txtAltezzaTrasferimento
                Case "txtAltezzaSfondamento"
                    SavedVar = .txtAltezzaSfondamento

                Case "txtTensioneArco"
                    SavedVar = .txtTensioneArco
                Case "txtCorrenteArco"
                    SavedVar = .txtCorrenteArco

                Case "txtPressionePreflow"
                    SavedVar = .txtPressionePreflow
                Case "txtPressioneCutflow"
                    SavedVar = .txtPressioneCutflow
                Case "txtPressioneSecondaryPreflow"
                    SavedVar = .txtPressioneSecondaryPreflow
                Case "txtPressioneSecondaryCutflow"
                    SavedVar = .txtPressioneSecondaryCutflow
                Case "txtCorrenteSpigolo"
                    SavedVar = .txtCurrentCorner

                Case "txtPressionePreflowMark"
                    SavedVar = tDatiVideoMARK_Cylevan(IndexGeneratoreAttuale - 1).txtPressionePreflowMark
                Case "txtPressioneCutflowMark"
                    SavedVar = tDatiVideoMARK_Cylevan(IndexGeneratoreAttuale - 1).txtPressioneCutflowMark
                Case "txtPressioneSecondaryPreflowMark"
                    SavedVar = tDatiVideoMARK_Cylevan(IndexGeneratoreAttuale - 1).txtPressioneSecondaryPreflowMark
                Case "txtPressioneSecondaryCutflowMark"
                    SavedVar = tDatiVideoMARK_Cylevan(IndexGeneratoreAttuale - 1).txtPressioneSecondaryCutflowMark
                Case "txtCorrenteArcoMark"
                    SavedVar = tDatiVideoMARK_Cylevan(IndexGeneratoreAttuale - 1).txtCorrenteArcoMark
            End Select

            ' *** modificato
            If nActualVal <> SavedVar And SavedVar <> vbNullString Then
                KeyCondition = True
            Else
                KeyCondition = False
            End If

            SetForeColorDati(txtBOX, KeyCondition)

            CheckAndSetForeColor_Cylevan = KeyCondition
        End With
    End Function

    ''' <summary>
    ''' Resets fourteen cut boxes on every tab to the unmodified colour, using the tab positions 0
    ''' to Count - 1 as the control index.
    ''' </summary>
    Public Sub SettaForecolorDatiDefault_Cylevan()

        ' *** identificazione id testa mostrata
        With frmPlasmaCylevan1
            For nIndexHead As Integer = 0 To .tabStripCylevan.TabPages.Count - 1
                SetForeColorDati(.txtVelocita.Item(nIndexHead), False)
                SetForeColorDati(.txtKerf.Item(nIndexHead), False)
                SetForeColorDati(.txtTempoSfondamento.Item(nIndexHead), False)
                SetForeColorDati(.txtRitardoInserzioneHCS.Item(nIndexHead), False)
                SetForeColorDati(.txtRitardoMovimentoHCS.Item(nIndexHead), False)
                SetForeColorDati(.txtAltezzaTaglio.Item(nIndexHead), False)
                SetForeColorDati(.txtAltezzaTrasferimento.Item(nIndexHead), False)
                SetForeColorDati(.txtAltezzaSfondamento.Item(nIndexHead), False)
                SetForeColorDati(.txtTensioneArco.Item(nIndexHead), False)
                SetForeColorDati(.txtCorrenteArco.Item(nIndexHead), False)

                SetForeColorDati(.txtPressionePreflow.Item(nIndexHead), False)
                SetForeColorDati(.txtPressioneCutflow.Item(nIndexHead), False)
                SetForeColorDati(.txtPressioneSecondaryPreflow.Item(nIndexHead), False)
                SetForeColorDati(.txtPressioneSecondaryCutflow.Item(nIndexHead), False)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Copies into sSorted, in order, each entry whose current is at most sMaxCurrent. sSorted is
    ''' resized only when an entry passes: with at least one pass it ends up holding exactly the
    ''' passing entries, and with none it comes back exactly as the caller passed it.
    ''' </summary>
    Public Sub FiltraCorrente_Cylevan(ByRef sListaProcessi() As String, ByRef sMaxCurrent As String, ByRef sSorted() As String)
        'filtra la corrente e mette in sSorted l'array filtrato
        Dim i As Short
        Dim sLocalTemp() As String = {""}
        Dim nCurs As Short
		Dim sCurrent As String

		nCurs = 0
		For i = 0 To UBound(sListaProcessi)
			SeparaParametri(sListaProcessi(i), sLocalTemp)
			' Element 3 from SeparaParametri, minus its last character, is read as the current:
			' "130x" gives 130, which is kept when sMaxCurrent is "200". CDec uses the current
			' culture and throws InvalidCastException on non-numeric text; an empty element gives
			' Mid a length of -1, which throws ArgumentException.
			sCurrent = Mid(sLocalTemp(3), 1, Len(sLocalTemp(3)) - 1)
			If CDec(sCurrent) <= CDec(sMaxCurrent) Then
				ReDim Preserve sSorted(nCurs)
				sSorted(nCurs) = sListaProcessi(i)
				nCurs = nCurs + 1
			End If
		Next i
	End Sub

    ''' <summary>
    ''' Loads timing, per-generator hardware settings and the active generator from the INI file
    ''' into module state. It must run after szConfigFilePathCylevan is set and before routines that
    ''' depend on IndexGeneratoreAttuale or sFunzioneH.
    ''' </summary>
    Sub LeggiFileConfig_Cylevan()
        ' *** lettura della configurazione di sistema

        Dim ris As Integer
        Dim SectionIniName, KeyIniName, SIniDefault, sRetVal, sTmp As String
        SectionIniName = "Comunicazioni"
        KeyIniName = "TempoDiCiclo"
        SIniDefault = "50"
        sRetVal = Space(256)
        ' Every read uses a 256-space buffer followed by Left$(Trim(...), Len - 1). The API writes
        ' the value and a terminating null and leaves the remaining spaces; Trim removes those
        ' spaces, and dropping the last character removes the null.
        ris = GetPrivateProfileString(SectionIniName, KeyIniName, SIniDefault, sRetVal, 256, szConfigFilePathCylevan)
        tCyc = Left$(Trim(sRetVal), Len(Trim(sRetVal)) - 1)

        KeyIniName = "Timeout"
        SIniDefault = "1000"
        sRetVal = Space(256)
        ris = GetPrivateProfileString(SectionIniName, KeyIniName, SIniDefault, sRetVal, 256, szConfigFilePathCylevan)
        ComCylevan.Timeout = Left$(Trim(sRetVal), Len(Trim(sRetVal)) - 1)

        For Generatore As Integer = 0 To 1 'Fino a 2 generatori
            SectionIniName = "Generatore " & (Generatore + 1)
            'Plasma Valve Console
            KeyIniName = "PlasmaValveConsole"
            SIniDefault = "0"
            sRetVal = Space(256)
            ris = GetPrivateProfileString(SectionIniName, KeyIniName, SIniDefault, sRetVal, 256, szConfigFilePathCylevan)
            With tArrayGeneratori_Cylevan(Generatore)
                .nPlasmaValveConsole = Left$(Trim(sRetVal), Len(Trim(sRetVal)) - 1)
                ' Codes 1 to 3 map to console names; 0 (the default) and any other value give
                ' "undefined".
                Select Case tArrayGeneratori_Cylevan(Generatore).nPlasmaValveConsole
                    Case 0
                        .sPlasmaValveConsole = "undefined"
                    Case 1
                        .sPlasmaValveConsole = "475"
                    Case 2
                        .sPlasmaValveConsole = "469"
                    Case 3
                        .sPlasmaValveConsole = "462"
                    Case Else
                        .sPlasmaValveConsole = "undefined"
                End Select
            End With

            'Tipo Torcia
            KeyIniName = "TipoTorcia"
            SIniDefault = "0"
            sRetVal = Space(256)
            ris = GetPrivateProfileString(SectionIniName, KeyIniName, SIniDefault, sRetVal, 256, szConfigFilePathCylevan)
            With tArrayGeneratori_Cylevan(Generatore)
                .nTipoTorcia = Left$(Trim(sRetVal), Len(Trim(sRetVal)) - 1)
                Select Case tArrayGeneratori_Cylevan(Generatore).nTipoTorcia
                    Case 0
                        .sTipoTorcia = "undefined"
                    Case 1
                        .sTipoTorcia = "CP251G"
                    Case 2
                        .sTipoTorcia = "CP450G"
                    Case Else
                        .sTipoTorcia = "undefined"
                End Select

            End With

            'Lungenza cavo del gas
            KeyIniName = "GasCableLength"
            SIniDefault = "10"
            sRetVal = Space(256)
            ris = GetPrivateProfileString(SectionIniName, KeyIniName, SIniDefault, sRetVal, 256, szConfigFilePathCylevan)
            tArrayGeneratori_Cylevan(Generatore).sGasCableLength = Left$(Trim(sRetVal), Len(Trim(sRetVal)) - 1)

            'Consumable Set
            KeyIniName = "ConsumableSet"
            SIniDefault = "0"
            sRetVal = Space(256)
            ris = GetPrivateProfileString(SectionIniName, KeyIniName, SIniDefault, sRetVal, 256, szConfigFilePathCylevan)
            tArrayGeneratori_Cylevan(Generatore).sConsumableSet = Left$(Trim(sRetVal), Len(Trim(sRetVal)) - 1)
        Next Generatore

        SectionIniName = "Generale"
        KeyIniName = "EtherCAT"
        SIniDefault = "..."
        sRetVal = Space(256)
        ris = GetPrivateProfileString(SectionIniName, KeyIniName, SIniDefault, sRetVal, 256, szConfigFilePathCylevan)
        sTmp = Left$(Trim(sRetVal), Len(Trim(sRetVal)) - 1)
        ' Only YES, in any letter case, enables communications; the default "..." and any other
        ' text leave the flag False.
        If sTmp = "YES" Then
            bComunicazioniConfigurate = True
        Else
            bComunicazioniConfigurate = False
        End If

        KeyIniName = "GeneratoreAttivo"
        SIniDefault = "1"
        sRetVal = Space(256)
        ris = GetPrivateProfileString(SectionIniName, KeyIniName, SIniDefault, sRetVal, 256, szConfigFilePathCylevan)
        ' CShort throws InvalidCastException when the value is not numeric; with no key present,
        ' the default 1 selects generator 1.
        IndexGeneratoreAttuale = CShort(Left$(Trim(sRetVal), Len(Trim(sRetVal)) - 1))

        For Generatore As Integer = 0 To 1 'Fino a 2 generatori
            SectionIniName = "Generatore " & (Generatore + 1)
            KeyIniName = "Presente"
            SIniDefault = "NO"
            sRetVal = Space(256)
            ris = GetPrivateProfileString(SectionIniName, KeyIniName, SIniDefault, sRetVal, 256, szConfigFilePathCylevan)
            ' YES or SI, in any casing, marks the generator present; the default NO and anything
            ' else mark it absent.
            If Left$(Trim(sRetVal), Len(Trim(sRetVal)) - 1) = "YES" Or Left$(Trim(sRetVal), Len(Trim(sRetVal)) - 1) = "SI" Then
                tArrayGeneratori_Cylevan(Generatore).bPresente = True
            Else
                tArrayGeneratori_Cylevan(Generatore).bPresente = False
            End If

            ' An absent generator skips the FunzioneH read, so its sFunzioneH keeps whatever value
            ' it had before this call.
            If Not tArrayGeneratori_Cylevan(Generatore).bPresente Then

            Else
                KeyIniName = "FunzioneH"
                SIniDefault = "12345"
                sRetVal = Space(256)
                ris = GetPrivateProfileString(SectionIniName, KeyIniName, SIniDefault, sRetVal, 256, szConfigFilePathCylevan)
                tArrayGeneratori_Cylevan(Generatore).sFunzioneH = Left$(Trim(sRetVal), Len(Trim(sRetVal)) - 1)
            End If
        Next Generatore
    End Sub

    ''' <summary>
    ''' Copies the FAC file to the USR file: ten header lines verbatim, then every record. szCheck
    ''' becomes "2" only in the branch that fills an empty sSeparatore_C, so rewriting a leading "2"
    ''' to "1" applies only during a call that starts with sSeparatore_C empty.
    ''' </summary>
    Sub CopiaFileFacInUsr_Cylevan(ByRef sFileFAC As String, ByRef sFileUSR As String)
        ' *** copia dati da file FAC ad USR
        Dim kContatore As Short
        Dim nNFC As Object
        Dim nNFN As Object
        Dim szLine As String
        Dim szCheck As String = ""
        ' *** apro in lettura ed in scrittura
        nNFC = FreeFile()
        FileOpen(nNFC, sFileFAC, OpenMode.Input)
        nNFN = FreeFile()
        ' Clearing the attributes lets Output mode overwrite an existing read-only USR file; its
        ' old content is lost as soon as the file opens.
        If Dir(sFileUSR) <> "" Then
            SetAttr(sFileUSR, FileAttribute.Normal)
        End If
        FileOpen(nNFN, sFileUSR, OpenMode.Output, OpenAccess.Write)

        ' *** testata
        For kContatore = 0 To 9
            szLine = LineInput(nNFC)
            PrintLine(nNFN, szLine)
        Next kContatore

        ' *** struttura di dati SoftCutChart
        Do While Not EOF(nNFC)
            szLine = LineInput(nNFC)
            If sSeparatore_C = "" Then
                ' *** testo solo la prima modifica (failsafe)
                ' *** parse record primari
                sSeparatore_C = Mid$(szLine, 6, 1)
                szCheck = "2" 'versione elettrica
            End If

            ' The Mid statement replaces the first character in place, so "2xxxx" is written as
            ' "1xxxx"; every other line is written unchanged.
            If Mid(szLine, 1, 1) = szCheck Then
                ' *** modifico la versione
                Mid(szLine, 1, 1) = "1" 'versione pneumatica
                PrintLine(nNFN, szLine)
            Else
                PrintLine(nNFN, szLine)
            End If
        Loop

        FileClose(nNFN)
        FileClose(nNFC)
    End Sub

    ''' <summary>
    ''' Looks the name up in the FAC header and returns its code as a Short, or 0 when no name
    ''' matches. The loop bound comes from sMaterialCode while sMaterialName is indexed, so
    ''' sMaterialName needs at least as many elements; CShort throws on a non-numeric code.
    ''' </summary>
    Function MaterialToCode_Cylevan(ByRef sMateriale As String) As Short
        Dim i As Short
        MaterialToCode_Cylevan = 0

        With tDbCylevanFULL.FAC.sHeader
            For i = 0 To UBound(.sMaterialCode)
                If sMateriale = .sMaterialName(i) Then
                    MaterialToCode_Cylevan = CShort(.sMaterialCode(i))
                    Exit For
                End If
            Next i
        End With
    End Function

    ''' <summary>
    ''' Same lookup for gases over the fixed range 0 to 6, so sGasName and sGasCode must each have
    ''' at least seven elements.
    ''' </summary>
    Function GasToCode_Cylevan(ByRef sGas As String) As Short
        Dim i As Short
        GasToCode_Cylevan = 0

        With tDbCylevanFULL.FAC.sHeader
            For i = 0 To 6
                If sGas = .sGasName(i) Then
                    GasToCode_Cylevan = CShort(.sGasCode(i))
                    Exit For
                End If
            Next i
        End With
    End Function

    ''' <summary>
    ''' Scales a 16-bit reading to a full scale of 2500, then divides by 10: 65535 gives "250.0",
    ''' and 32768 gives 1250.02 / 10, formatted as "125.0". VB6.Format uses the current culture's
    ''' decimal separator before AggiornaPunto processes the text.
    ''' </summary>
    Function ScalaArcVoltage(ByRef nVal As Double) As String
        Dim nVolt, nRes As Double

        nVolt = nVal * 2500
        nRes = (nVolt / 65535)
        ScalaArcVoltage = VB6.Format(nRes / 10, "0.0")
        ScalaArcVoltage = AggiornaPunto(ScalaArcVoltage)
    End Function

    Function ScalaArcCurrent(ByRef nVal As Double) As String
        Dim nVolt, nRes As Double
        ' Full scale is 500 when the USR header's sMachine is Art.960 (in any casing) and 300
        ' otherwise, so 13107 gives 100 or 60. The result is rounded to a whole number with no
        ' decimal part, and AggiornaPunto is not applied.
        If tDbCylevanCUT.USR.sHeader.sMachine = "Art.960" Then
            nVolt = nVal * 500
        Else
            nVolt = nVal * 300
        End If
        nRes = (nVolt / 65535)
        ScalaArcCurrent = VB6.Format(nRes, "0")
    End Function

    Function ScalaCoolantTemperature(ByRef nVal As Double) As String
        Dim nVolt, nRes As Double
        If nProtocolMode_Cylevan = 1 Then
            nVolt = nVal * 1500
            nRes = (nVolt / 65535) - 500
        Else
        End If
        ' The formatted value is nVal itself divided by 10, so 253 gives "25.3" before
        ' AggiornaPunto.
        nRes = nVal
        ScalaCoolantTemperature = VB6.Format(nRes / 10, "0.0")
        ScalaCoolantTemperature = AggiornaPunto(ScalaCoolantTemperature)
    End Function

    Function ScalaCoolantFlow(ByRef nVal As Double) As String
        Dim nVolt, nRes As Double
        If nProtocolMode_Cylevan = 1 Then
            nVolt = nVal * 100
            nRes = nVolt / 65535
        End If
        ' As for the temperature, the text is nVal divided by 10, so 125 gives "12.5".
        nRes = nVal
        ScalaCoolantFlow = VB6.Format(nRes / 10, "0.0")
        ScalaCoolantFlow = AggiornaPunto(ScalaCoolantFlow)
    End Function

    Function ScalaPlasmaPreflow(ByRef nVal As Double) As String
        Dim nVolt, nRes As Double
        ' Full scale is 100, then divided by 10, so 65535 gives "10.0" and 32768 gives "5.0"; the
        ' three functions below use the same scale.
        nVolt = nVal * 100
        nRes = nVolt / 65535
        ScalaPlasmaPreflow = VB6.Format(nRes / 10, "0.0")
        ScalaPlasmaPreflow = AggiornaPunto(ScalaPlasmaPreflow)
    End Function

    Function ScalaPlasmaCutflow(ByRef nVal As Double) As String
        Dim nVolt, nRes As Double
        nVolt = nVal * 100
        nRes = nVolt / 65535
        ScalaPlasmaCutflow = VB6.Format(nRes / 10, "0.0")
        ScalaPlasmaCutflow = AggiornaPunto(ScalaPlasmaCutflow)
    End Function

    Function ScalaSecondaryPreflow(ByRef nVal As Double) As String
        Dim nVolt, nRes As Double
        nVolt = nVal * 100
        nRes = nVolt / 65535
        ScalaSecondaryPreflow = VB6.Format(nRes / 10, "0.0")
        ScalaSecondaryPreflow = AggiornaPunto(ScalaSecondaryPreflow)
    End Function

    Function ScalaSecondaryCutflow(ByRef nVal As Double) As String
        Dim nVolt, nRes As Double
        nVolt = nVal * 100
        nRes = nVolt / 65535
        ScalaSecondaryCutflow = VB6.Format(nRes / 10, "0.0")
        ScalaSecondaryCutflow = AggiornaPunto(ScalaSecondaryCutflow)
    End Function

    ''' <summary>
    ''' tDbDest is ByRef, so the assignment replaces the caller's variable with the field values of
    ''' tDbSource.
    ''' </summary>
    Sub CloneProcess_Cylevan(ByRef tDbSource As DATI_PROCESSO_C, ByRef tDbDest As DATI_PROCESSO_C)
		' *****************************************************
		' *** trasferimento dati CLONE
		' *****************************************************

		tDbDest = tDbSource
	End Sub

End Module
