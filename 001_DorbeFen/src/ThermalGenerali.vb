' Holds the shared state and helpers for up to four plasma generators. It reads serial and
' generator settings from an INI file, turns the cut-process tables into display lists and writes
' an edited process back to the USR file. It also runs a circular command queue:
' InserisciComando_Thermal appends at pFree, and GestisciComandi_Thermal, called repeatedly, moves
' the entry at pToDo through its send, timeout/retry and reply states. The edit helpers compare
' text boxes on frmPlasmaThermal1 with values stored per generator in tDatiVideo_Thermal and
' colour changed fields. Option Compare Text makes every string comparison, Select Case and InStr
' below case-insensitive.
Option Compare Text
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.Compatibility
Imports System.Runtime.InteropServices

Module ThermalGenerali

    ''' <summary>
    ''' Colour of the first status bar entry when no fault is shown. It is declared without a type,
    ''' so under Option Strict Off it is an Object holding whatever was assigned.
    ''' </summary>
    Public mFormBackColorNormal

    ''' <summary>
    ''' Status bar colour that ShowErrors_Thermal applies for both timeouts and device faults.
    ''' </summary>
    Public mFormBackColorError

    ' testo barra errori iniziale
    Public stbInitInCorso_T As String
    ' testo barra errori durante il purging
    Public stbAttesaInizioPurging_T As String
    Public stbPurgingInCorso_T As String
    '''''''''''''''''''''''''''''''''''''''''''''''
    ' coordinate della form principale
    Public nPointThermal As Point
    ' coordinate della form principale
    Public nPointThermalDiag As Point
    '--------------------------------------------------
    'REM Flag di Init in corso (solo per i generatori)
    '--------------------------------------------------
    Public bInitInCorso_T As Boolean
    ''' <summary>
    ''' Set by GestisciComandi_Thermal when it gives up on a command after its retries, at the same
    ''' moment bInitInCorso_T is cleared.
    ''' </summary>
    Public bInitAbort_T As Boolean
    '---------------------------------------------
    ' File contenente la lista delle faults
    '---------------------------------------------
    Public szThermalFaultFile As String

    ''' <summary>
    ''' LeggiFileConfig_Thermal reads its settings from the path in szConfigFilePathThermal, not
    ''' from this constant directly.
    ''' </summary>
    Public Const ThermalConfigFile As String = "ThermaDyne.ini"
    Public szConfigFilePathThermal As String
    Public szFileTabelle_Plasma_Thermal As String
    ''' <summary>
    ''' SalvaProcessoAttuale_Thermal rewrites the USR file named here through a temporary copy, then
    ''' deletes and replaces the original.
    ''' </summary>
    Public szPathFileFAC_Plasma_Thermal As String
    Public szPathFileUSR_Plasma_Thermal As String

    ''' <summary>
    ''' True when the Pollici key is YES. It decides which unit flag MemorizzaListaProcessi_Thermal
    ''' keeps and whether a saved thickness ends in 'mm' or ' in'.
    ''' </summary>
    Public bInch As Boolean
    ''' <summary>
    ''' When True, VerificaSeDatiSonoCambiati_Thermal compares the transfer-height box with
    ''' sMaxIgnHeight instead of sPierceIgnHeight.
    ''' </summary>
    Public bUseMaximumIgnitionHeight As Boolean

    ''' <summary>
    ''' Highest slot index of the command queue. It is also the maximum number of pending commands,
    ''' and both queue pointers wrap from this value back to 1.
    ''' </summary>
    Public Const MAX_CMD_T As Short = 300
    ''' <summary>
    ''' Shared queue filled by InserisciComando_Thermal and drained one step per call by
    ''' GestisciComandi_Thermal. Its Initialize must run before any slot is touched.
    ''' </summary>
    Public tComandiDaInviare_Thermal As ArrayDatiComando_T

    ''' <summary>
    ''' Slot lifecycle: DA_INVIARE_T when queued, INVIATO_T once sending starts, RICEVUTO_T when a
    ''' reply is there, ANALIZZATO_T after the reply is accepted. An entry that times out (within
    ''' its retries) or whose reply is rejected goes back to DA_INVIARE_T.
    ''' </summary>
    Public Const FREE_T As Short = 0
    Public Const DA_INVIARE_T As Short = 1
    Public Const INVIATO_T As Short = 2
    Public Const RICEVUTO_T As Short = 3
    Public Const ANALIZZATO_T As Short = 4
    Public Const ERRORE_T As Short = 5

    ''' <summary>
    ''' Unsorted display lines built by MemorizzaListaProcessi_Thermal. The array is reset to one
    ''' empty element first, so it always has at least one entry.
    ''' </summary>
    Public ArrayProcessi_Thermal() As String
    '----------------------------------------------------
    'REM Flag di Init in corso da parte di ogni generatore:
    'REM 03-02-06: sarebbe meglio ridefinire la variabile
    'REM  precedente con nome corretto bInitMarkInPorgresso
    'REM (ora contiene lo stato di init in corso per
    'REM  Cut, Mark e FullCut).
    'REM Gli altri due (Mark e FullCut) sono a livello
    'REM di generatore.
    'REM----------------------------------------------------
    Public bPurgingInCorso_T(4) As Boolean
    ''' <summary>
    ''' Indexed by generator number minus one (0..3). bTimeOut is raised and cleared by
    ''' GestisciComandi_Thermal and read by ShowErrors_Thermal.
    ''' </summary>
    Public tDatiPerTest_T(3) As DatiDiagnostici_T
    Public sTestiStatus_T(13) As String
    ''' <summary>
    ''' Per-generator fault data read by ShowErrors_Thermal. Each element's Initialize must run
    ''' before its tDevice array exists.
    ''' </summary>
    Public tDiagDaGen_T(3) As PLASMA_DIAG_DEVICE

    ''' <summary>
    ''' Circular queue state. pFree is the next slot to fill, pToDo is the next slot to process, and
    ''' nComandiPresenti tells empty from full when the two pointers meet.
    ''' </summary>
    Structure ArrayDatiComando_T
        Dim pFree As Short
        Dim pToDo As Short
        Dim nComandiPresenti As Short
        ''' <summary>
        ''' Bounds 0..300 give 301 slots, one more than MAX_CMD_T. The array is Nothing until
        ''' Initialize runs its ReDim.
        ''' </summary>
        <VBFixedArray(300)> Dim tComando() As DatiComando_T
        Public Sub Initialize()
            ReDim tComando(300)
        End Sub
    End Structure
    ''' <summary>
    ''' Diagnostic snapshot for one generator. Each fixed array holds three elements (0..2) and
    ''' stays Nothing until Initialize is called.
    ''' </summary>
    Structure DatiDiagnostici_T
        Dim bTimeOut As Boolean
        <VBFixedArray(2)> Dim nProcessoID() As UShort
        Dim nSetpointTensione As UShort
        Dim nSetpointCorrente As UShort
        <VBFixedArray(2)> Dim nStatoSistema() As UShort
        <VBFixedArray(2)> Dim nFaultStatus() As UShort
        <VBFixedArray(2)> Dim nLastFaultStatus() As UShort
        <VBFixedArray(2)> Dim nFaultParameters() As UShort
        Dim sGasPreflusso As String
        Dim sGasTaglio As String
        Dim sGasProtezione As String
        Dim nPressPreflusso As UShort
        Dim nPressTaglio As UShort
        Dim nPressProtezione As UShort
        Dim nPressProtezioneH2O As UShort
        Dim nNumInneschi As UShort
        Dim nOreLavoroMacchina As UShort
        Dim nMinutiLavoroArco As UShort
        Dim nNumErroriInnesco As UShort
        Dim nSecPurging As UShort
        <VBFixedArray(2)> Dim sFwMajor() As String
        <VBFixedArray(2)> Dim sFwMinor() As String
        <VBFixedArray(2)> Dim sFwDevel() As String
        <VBFixedArray(2)> Dim sHwRevision() As String
        Dim sMaxCurrent As String
        Public Sub Initialize()
            ReDim nProcessoID(2)
            ReDim nStatoSistema(2)
            ReDim nFaultStatus(2)
            ReDim nLastFaultStatus(2)
            ReDim nFaultParameters(2)
            ReDim sFwMajor(2)
            ReDim sFwMinor(2)
            ReDim sFwDevel(2)
            ReDim sHwRevision(2)
        End Sub
    End Structure
    ''' <summary>
    ''' One queued command: the target generator (1-based), the slot state, the command text, an
    ''' optional H function, the reply text, and the send and receive times that are compared
    ''' against the millisecond timer.
    ''' </summary>
    Structure DatiComando_T
        Dim nGeneratore As Short
        Dim iStatus As Short
        Dim sComando As String
        Dim sFunzH As String
        Dim sRisposta As String
        Dim cTimeTX As Decimal
        Dim cTimeRX As Decimal
    End Structure

    Structure PLASMA_ERR
        Dim nFaultStatus As Short               ' Corrente Status del generatore (ON,OFF,ERROR,INITIALIZATION)
        Dim nFaultParameters As Short           ' Parametri associati a fault
        Dim nLastFaultStatus As Short           ' Corrente Faults Status
        Dim nLastFaultParameters As Short       ' Parametri associati a fault
        Dim sErrTitle As String                ' Descrizione TITLE corrente fault
        Dim sMsg As String                 ' Descrizione completa corrente fault
    End Structure
    Structure PLASMA_DIAG
        Dim bDatiPronti As Boolean             ' TRUE se dati sono pronti
        Dim tFaultStatus As PLASMA_ERR
    End Structure
    ''' <summary>
    ''' Three fault entries per generator. ShowErrors_Thermal tests entry 0 for its suppression rule
    ''' and shows the title of entry k.
    ''' </summary>
    Structure PLASMA_DIAG_DEVICE
        <VBFixedArray(2)> Dim tDevice() As PLASMA_DIAG
        Public Sub Initialize()
            ' k is an Object, so the loop counter and the tDevice indexing are late-bound under
            ' Option Strict Off.
            Dim k As Object
            ReDim tDevice(2)
            For k = 0 To 2
                tDevice(k).tFaultStatus.nFaultStatus = 0
                tDevice(k).tFaultStatus.sErrTitle = ""
                tDevice(k).tFaultStatus.sMsg = ""
            Next
        End Sub
    End Structure

    '----------------------------------------------------------
    '----------------------------------------------------------
    '----------------------------------------------------------


    Public Sub SettaForecolorDatiDefault_Thermal()
        Dim i As Integer
        ' Resets the thirteen edit fields on every tab page to the unchanged colour. The text box
        ' arrays are indexed by tab position, from 0 to TabPages.Count - 1.
        With frmPlasmaThermal1
            For i = 0 To .tabStripThermal.TabPages.Count - 1
                SetForeColorDati(.txtVelocita(i), False)
                SetForeColorDati(.txtKerf(i), False)
                SetForeColorDati(.txtTempoSfondamento(i), False)

                SetForeColorDati(.txtRitardoInserzione(i), False)
                SetForeColorDati(.txtRitardoMovimento(i), False)

                SetForeColorDati(.txtAltezzaTaglio(i), False)
                SetForeColorDati(.txtAltezzaTrasferimento(i), False)
                SetForeColorDati(.txtAltezzaSfondamento(i), False)

                SetForeColorDati(.txtTensioneArco(i), False)
                SetForeColorDati(.txtCorrenteArco(i), False)

                SetForeColorDati(.txtPressionePreflusso(i), False)
                SetForeColorDati(.txtPressioneTaglio(i), False)
                SetForeColorDati(.txtPressioneProtezione(i), False)
            Next
        End With
    End Sub
    ''' <summary>
    ''' Copies the FAC table line by line into the USR file, rewriting the pair separator+'2' to
    ''' separator+'1' at character positions 2-3 and at 8-9. The USR file is opened in Output mode,
    ''' so its previous content is replaced.
    ''' </summary>
    Public Sub CopiaFileFacInUsr_Thermal(ByRef sFileFAC As String, ByRef sFileUSR As String)
        Dim nRead As String
        Dim nChUSR, nChFAC As Object
        Dim seps As String = ""

        nChFAC = FreeFile()
        FileOpen(nChFAC, sFileFAC, OpenMode.Input)

        ' FreeFile is taken only after the FAC file is open, so the two channels get different
        ' numbers.
        nChUSR = FreeFile()
        ' Clearing the attributes lets a read-only USR file be reopened for writing.
        If Dir(sFileUSR) <> "" Then
            SetAttr(sFileUSR, vbNormal)
        End If

        FileOpen(nChUSR, sFileUSR, OpenMode.Output, OpenAccess.Write)

        Do Until EOF(nChFAC)
            nRead = LineInput(nChFAC)

            ' The separator is read once, from the second character of the first line, unless
            ' sSeparatore_T already holds one. Every later line is tested with that same
            ' separator.
            If sSeparatore_T = "" Then
                sSeparatore_T = Mid(nRead, 2, 1)
            End If
            seps = sSeparatore_T & "2"

            ' With separator ';', a line starting 'C;2;' becomes 'C;1;'. Positions 8-9 are checked
            ' only when the first pair matched, and the Mid assignment keeps the line length
            ' unchanged.
            If Mid(nRead, 2, 2) = seps Then
                Mid(nRead, 2, 2) = sSeparatore_T & "1"
                If Mid(nRead, 8, 2) = seps Then
                    Mid(nRead, 8, 2) = sSeparatore_T & "1"
                End If
            End If

            PrintLine(nChUSR, nRead)
        Loop

        FileClose(nChUSR)
        FileClose(nChFAC)
    End Sub
    ''' <summary>
    ''' Reads every setting with GetPrivateProfileString, which copies the value and a terminating
    ''' null into the 256-space buffer. Trim strips the trailing spaces, and Left(..., Len - 1)
    ''' drops the null. For example, Baud=9600 fills the buffer with '9600', a null and spaces, and
    ''' the result is '9600'. An empty value gives an empty string.
    ''' </summary>
    Public Sub LeggiFileConfig_Thermal()
        Dim nRet As Integer
        Dim sSezione As String
        Dim sChiave As String
        Dim sStringa As String
        Dim sDefault As String
        Dim sFile As String
        Dim nMaxLen As Integer
        Dim sEstr As String
        Dim iLoop As Integer

        '===============================================
        '          Parametri Porta Seriale
        '===============================================
        sSezione = "Comunicazioni"

        ' ComThermal gets fixed data bits, parity, stop bits and handshake (8, Even, 1, No). Only
        ' port, baud rate, timeout and the counters come from the [Comunicazioni] section.
        With ComThermal

            '===============================================
            '          Parametri Porta Seriale
            '===============================================
            .Bit = "8"
            .Par = "Even"
            .Stop_Bit = "1"
            .Hand = "No"

            sFile = szConfigFilePathThermal

            ' Legge porta
            sChiave = "Porta"
            sDefault = "1"
            sStringa = Space(256)
            nMaxLen = 256

            nRet = GetPrivateProfileString(sSezione, sChiave, sDefault, sStringa, nMaxLen, sFile)
            .Port = Left(Trim(sStringa), Len(Trim(sStringa)) - 1)


            ' Legge baudrate
            sChiave = "Baud"
            sDefault = "38000"
            sStringa = Space(256)
            nMaxLen = 256

            nRet = GetPrivateProfileString(sSezione, sChiave, sDefault, sStringa, nMaxLen, sFile)
            .Baud = Left(Trim(sStringa), Len(Trim(sStringa)) - 1)

            ' Legge TempoDiCiclo (msec)
            sChiave = "TempoDiCiclo"
            sDefault = "50"
            sStringa = Space(256)
            nMaxLen = 256

            nRet = GetPrivateProfileString(sSezione, sChiave, sDefault, sStringa, nMaxLen, sFile)
            tCyc = Left(Trim(sStringa), Len(Trim(sStringa)) - 1)

            ' Legge Timeout (msec)
            sChiave = "Timeout"
            sDefault = "1000"
            sStringa = Space(256)
            nMaxLen = 256

            nRet = GetPrivateProfileString(sSezione, sChiave, sDefault, sStringa, nMaxLen, sFile)
            .Timeout = Left(Trim(sStringa), Len(Trim(sStringa)) - 1)

            ' Legge MaxSecPurging (sec)
            sChiave = "MaxSecPurging"
            sDefault = "0"
            sStringa = Space(256)
            nMaxLen = 256

            nRet = GetPrivateProfileString(sSezione, sChiave, sDefault, sStringa, nMaxLen, sFile)
            ' MaxSecPurging, NumeroDiRetry and LeadLengthsIndex become 0 when their keys are
            ' missing.
            .MaxSecPurging = Left(Trim(sStringa), Len(Trim(sStringa)) - 1)

            ' Legge Numero di Retry (volte)
            sChiave = "NumeroDiRetry"
            sDefault = "0"
            sStringa = Space(256)
            nMaxLen = 256

            nRet = GetPrivateProfileString(sSezione, sChiave, sDefault, sStringa, nMaxLen, sFile)
            ' GestisciComandi_Thermal compares its expiry counter with NumeroDiRetry to decide
            ' between resending and declaring a timeout.
            .NumeroDiRetry = Left(Trim(sStringa), Len(Trim(sStringa)) - 1)

            ' Legge indice LeadLength in CNC
            sChiave = "LeadLengthsIndex"
            sDefault = "0"
            sStringa = Space(256)
            nMaxLen = 256

            nRet = GetPrivateProfileString(sSezione, sChiave, sDefault, sStringa, nMaxLen, sFile)
            .LeadLengthsIndex = Left(Trim(sStringa), Len(Trim(sStringa)) - 1)


        End With
        sSezione = "Generale"

        ' Determina se le comunicazioni sono configurate
        sChiave = "CollegamentoSeriale"
        sDefault = "..."
        sStringa = Space(256)
        nMaxLen = 256

        nRet = GetPrivateProfileString(sSezione, sChiave, sDefault, sStringa, nMaxLen, sFile)
        sEstr = Left(Trim(sStringa), Len(Trim(sStringa)) - 1)

        ' Under Option Compare Text this matches YES in any letter case. Any other value,
        ' including the '...' default for a missing key, leaves communications unconfigured.
        If sEstr = "YES" Then
            bComunicazioniConfigurate = True
        Else
            bComunicazioniConfigurate = False
        End If
        '--------------------------------------------------------
        ' Indice del generatore attivo
        '--------------------------------------------------------
        sChiave = "GeneratoreAttivo"
        sDefault = "1"
        sStringa = Space(256)
        nMaxLen = 256

        nRet = GetPrivateProfileString(sSezione, sChiave, sDefault, sStringa, nMaxLen, sFile)
        ' The value is 1-based; callers subtract one to index the per-generator arrays. CShort
        ' throws if the key holds non-numeric text.
        IndexGeneratoreAttuale = CShort(Left(Trim(sStringa), Len(Trim(sStringa)) - 1))

        '---------------------------------------------------------------------------
        'REM Flag altezza pressione microfusione UseMaximumIgnitionHeight THERMAL
        '---------------------------------------------------------------------------
        sChiave = "UseMaximumIgnitionHeight"
        sDefault = "NO"
        sStringa = Space(256)
        nMaxLen = 256

        nRet = GetPrivateProfileString(sSezione, sChiave, sDefault, sStringa, nMaxLen, sFile)
        sEstr = Left(Trim(sStringa), Len(Trim(sStringa)) - 1)
        If sEstr = "YES" Then
            bUseMaximumIgnitionHeight = True
        Else
            bUseMaximumIgnitionHeight = False
        End If

        ' Flag utilizzo pollici
        sChiave = "Pollici"
        sDefault = "NO"
        sStringa = Space(256)
        nMaxLen = 256

        nRet = GetPrivateProfileString(sSezione, sChiave, sDefault, sStringa, nMaxLen, sFile)
        sEstr = Left(Trim(sStringa), Len(Trim(sStringa)) - 1)
        If sEstr = "YES" Then
            bInch = True
        Else
            bInch = False
        End If

        ' Configurazione Generatori
        For iLoop = 0 To 3

            ' Sections 'Generatore 1' to 'Generatore 4' fill ArrayGeneratori_Thermal(0) to (3).
            sSezione = "Generatore " & (iLoop + 1)

            ' Generatore presente?
            sChiave = "Presente"
            sDefault = "NO"
            sStringa = Space(256)
            nMaxLen = 256

            nRet = GetPrivateProfileString(sSezione, sChiave, sDefault, sStringa, nMaxLen, sFile)
            sEstr = Left(Trim(sStringa), Len(Trim(sStringa)) - 1)
            ' A generator counts as present for YES or SI in any letter case. A missing key reads
            ' as NO.
            If sEstr = "YES" Or sEstr = "SI" Then
                ArrayGeneratori_Thermal(iLoop).bPresente = True
            Else
                ArrayGeneratori_Thermal(iLoop).bPresente = False
            End If

            ' Legge funzione H associata al generatore
            sChiave = "FunzioneH"
            sDefault = "12345"
            sStringa = Space(256)
            nMaxLen = 256

            nRet = GetPrivateProfileString(sSezione, sChiave, sDefault, sStringa, nMaxLen, sFile)
            ' The H function string is the value the save and compare routines look up as
            ' sProcCutID to find the generator's process.
            ArrayGeneratori_Thermal(iLoop).sFunzioneH = Left(Trim(sStringa), Len(Trim(sStringa)) - 1)

        Next

    End Sub
    ''' <summary>
    ''' Builds the sorted list of display lines for the cut processes in tDbThermalCUT.USR whose
    ''' unit flag matches bInch, and stores it in ListaProcessi_Thermal.
    ''' </summary>
    Public Sub MemorizzaListaProcessi_Thermal()
        Dim sBuffer As String
        Dim iCont As Short
        Dim iArrayIndex As Short
        Dim sArraySorted() As String = {""}

        iArrayIndex = 0

        ' Starting with one empty element means that when no process matches, the sorted list
        ' still holds a single empty string.
        ReDim ArrayProcessi_Thermal(iArrayIndex)

        With tDbThermalCUT.USR
            For iCont = 0 To .nNumeroProcessi - 1
                ' Only entries of type 'C' are listed.
                If .sProcessi(iCont).sHeader.sType = "C" Then
                    ' Line format: 'H<cut id> - <material> - <thickness>mm - <current>A -
                    ' <gas>/<gas>'. Material and gas names are looked up at the stored code plus
                    ' 2. 'mm' is appended in both unit modes.
                    sBuffer = "H" & .sProcessi(iCont).sHeader.sProcCutID & " - " & .sMaterialCode(2& + .sProcessi(iCont).sHeader.sMateriale) & " - " & .sProcessi(iCont).sHeader.sSpessore & "mm" & " - " & .sProcessi(iCont).sParam6400.sData(20) & "A" & " - " & .sGasCode(2& + .sProcessi(iCont).sParam10496.sData(0)) & "/" & .sGasCode(2& + .sProcessi(iCont).sParam10496.sData(2))
                    ' table 116 ponential arc code
                    If Trim(.sProcessi(iCont).sHeader.sBFEM) <> "" Then 'aggiungo la table 116 solo se ho ponential arc code
                        sBuffer = sBuffer & " - " & .sProcessi(iCont).sHeader.sBFEM
                    End If
                    ' Inch mode keeps processes with sUnits 0 and metric mode keeps those with
                    ' sUnits 1. The array grows by one element for each line kept.
                    If bInch = True And .sProcessi(iCont).sHeader.sUnits = 0 Then
                        ReDim Preserve ArrayProcessi_Thermal(iArrayIndex)
                        ArrayProcessi_Thermal(iArrayIndex) = sBuffer
                        iArrayIndex = CShort(iArrayIndex + 1)
                    End If
                    If bInch = False And .sProcessi(iCont).sHeader.sUnits = 1 Then
                        ReDim Preserve ArrayProcessi_Thermal(iArrayIndex)
                        ArrayProcessi_Thermal(iArrayIndex) = sBuffer
                        iArrayIndex = CShort(iArrayIndex + 1)
                    End If
                End If
            Next
            ' SortString writes the ordered lines into sArraySorted, which is then passed through
            ' VB6.CopyArray into ListaProcessi_Thermal.
            SortString(ArrayProcessi_Thermal, sArraySorted)
            ListaProcessi_Thermal = VB6.CopyArray(sArraySorted)
        End With
    End Sub
    ''' <summary>
    ''' Writes each entry whose current is not above sMaxCurrent into sSorted from index 0 upward,
    ''' keeping input order. sSorted is resized to the number kept; when nothing is kept, the
    ''' caller's array is left as it was.
    ''' </summary>
    Public Sub FiltraCorrente_Thermal(ByRef sListaProcessi() As String, ByRef sMaxCurrent As String, ByRef sSorted() As String)
        Dim iCont, iSortedIndex As Short
        Dim sParametri() As String = {""}
        Dim sCorrente As String

        iSortedIndex = 0

        For iCont = 0 To UBound(sListaProcessi)
            SeparaParametri(sListaProcessi(iCont), sParametri)
            ' Field 3 from SeparaParametri is expected to end in one unit character, which is
            ' dropped before the numeric test. For example '130A' becomes 130 and is kept when
            ' sMaxCurrent is 130 or more. CDec throws on non-numeric text.
            sCorrente = Mid(sParametri(3), 1, Len(sParametri(3)) - 1)
            If Not CDec(sCorrente) > CDec(sMaxCurrent) Then
                ReDim Preserve sSorted(iSortedIndex)
                sSorted(iSortedIndex) = sListaProcessi(iCont)
                iSortedIndex = CShort(iSortedIndex + 1)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns True when any field on screen for the active generator differs from the stored FAC
    ''' process. Every field is checked; the loop never stops at the first difference.
    ''' </summary>
    Public Function VerificaSeDatiSonoCambiati_Thermal() As Boolean
        Dim sProcess As String
        Dim sValoreCNC As String
        Dim sValoreVB As String
        Dim iGen As Integer

        Dim shhh As Short
        Dim sPressione As String

        iGen = IndexGeneratoreAttuale
        VerificaSeDatiSonoCambiati_Thermal = False

        ' The process is found by the active generator's H function in the USR table, and that
        ' index is then used for the FAC table. The text boxes are indexed by the 1-based
        ' generator number iGen.
        sProcess = ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sFunzioneH
        shhh = FindProcessIndexCUT_USR_Thermal(sProcess)
        With tDbThermalCUT
            sValoreCNC = .FAC.sProcessi(shhh).sHeader.sSpeed
            ' Values are compared as text after MettiPunto, so only differing characters count:
            ' '1.5' against '1.50' is a change.
            sValoreVB = MettiPunto(frmPlasmaThermal1.txtVelocita(iGen).Text)
            If sValoreCNC <> sValoreVB Then VerificaSeDatiSonoCambiati_Thermal = True

            sValoreCNC = .FAC.sProcessi(shhh).sHeader.sKerf
            sValoreVB = MettiPunto(frmPlasmaThermal1.txtKerf(iGen).Text)
            If sValoreCNC <> sValoreVB Then VerificaSeDatiSonoCambiati_Thermal = True

            sValoreCNC = .FAC.sProcessi(shhh).sHeader.sTempSfond
            sValoreVB = MettiPunto(frmPlasmaThermal1.txtTempoSfondamento(iGen).Text)
            If sValoreCNC <> sValoreVB Then VerificaSeDatiSonoCambiati_Thermal = True

            sValoreCNC = .FAC.sProcessi(shhh).sHeader.sRitIns
            sValoreVB = MettiPunto(frmPlasmaThermal1.txtRitardoInserzione(iGen).Text)
            If sValoreCNC <> sValoreVB Then VerificaSeDatiSonoCambiati_Thermal = True

            sValoreCNC = .FAC.sProcessi(shhh).sHeader.sRitMove
            sValoreVB = MettiPunto(frmPlasmaThermal1.txtRitardoMovimento(iGen).Text)
            If sValoreCNC <> sValoreVB Then VerificaSeDatiSonoCambiati_Thermal = True

            sValoreCNC = .FAC.sProcessi(shhh).sHeader.sAltTaglio
            sValoreVB = MettiPunto(frmPlasmaThermal1.txtAltezzaTaglio(iGen).Text)
            If sValoreCNC <> sValoreVB Then VerificaSeDatiSonoCambiati_Thermal = True

            ' The transfer-height box is compared with either the maximum ignition height or the
            ' pierce ignition height, as bUseMaximumIgnitionHeight selects.
            If Not bUseMaximumIgnitionHeight Then
                sValoreCNC = .FAC.sProcessi(shhh).sHeader.sPierceIgnHeight
                sValoreVB = MettiPunto(frmPlasmaThermal1.txtAltezzaTrasferimento(iGen).Text)
                If sValoreCNC <> sValoreVB Then VerificaSeDatiSonoCambiati_Thermal = True
            Else
                sValoreCNC = .FAC.sProcessi(shhh).sHeader.sMaxIgnHeight
                sValoreVB = MettiPunto(frmPlasmaThermal1.txtAltezzaTrasferimento(iGen).Text)
                If sValoreCNC <> sValoreVB Then VerificaSeDatiSonoCambiati_Thermal = True
            End If
            sValoreCNC = .FAC.sProcessi(shhh).sHeader.sAltSfond
            sValoreVB = MettiPunto(frmPlasmaThermal1.txtAltezzaSfondamento(iGen).Text)
            If sValoreCNC <> sValoreVB Then VerificaSeDatiSonoCambiati_Thermal = True

            sValoreCNC = .FAC.sProcessi(shhh).sHeader.sTensArc
            sValoreVB = MettiPunto(frmPlasmaThermal1.txtTensioneArco(iGen).Text)
            If sValoreCNC <> sValoreVB Then VerificaSeDatiSonoCambiati_Thermal = True

            sValoreCNC = .FAC.sProcessi(shhh).sParam6400.sData(20)
            sValoreVB = MettiPunto(frmPlasmaThermal1.txtCorrenteArco(iGen).Text)
            If sValoreCNC <> sValoreVB Then VerificaSeDatiSonoCambiati_Thermal = True

            ' PRESSIONE PREFLUSSO
            If .FAC.sProcessi(shhh).sParam14720.sData(0) <> vbNullString Then
                sPressione = PsiToBar((.FAC.sProcessi(shhh).sParam14720.sData(0) / 10), &H2)
                sValoreVB = frmPlasmaThermal1.txtPressionePreflusso(iGen).Text
                sPressione = PsiToBar((.USR.sProcessi(shhh).sParam14720.sData(0) / 10), &H2)
                If sValoreVB <> sPressione Then VerificaSeDatiSonoCambiati_Thermal = True
            End If

            'PRESSIONE TAGLIO
            If .FAC.sProcessi(shhh).sParam14656.sData(0) <> vbNullString Then
                sPressione = PsiToBar((.FAC.sProcessi(shhh).sParam14656.sData(0) / 10), &H2)
                sValoreVB = frmPlasmaThermal1.txtPressioneTaglio(iGen).Text
                sPressione = PsiToBar((.USR.sProcessi(shhh).sParam14656.sData(0) / 10), &H2)
                If sValoreVB <> sPressione Then VerificaSeDatiSonoCambiati_Thermal = True
            End If

            ' CHECK: PRESSIONE PROTEZIONE
            If (.FAC.sProcessi(shhh).sParam10496.sData(2)) = 10 Then ' protezione h2o?
                If .FAC.sProcessi(shhh).sParam14848.sData(0) <> vbNullString Then
                    sPressione = GphToLpo((.FAC.sProcessi(shhh).sParam14848.sData(0) / 10), 2)
                    sValoreVB = frmPlasmaThermal1.txtPressioneProtezione(iGen).Text
                    sPressione = GphToLpo((.USR.sProcessi(shhh).sParam14848.sData(0) / 10), 2)
                    If sValoreVB <> sPressione Then VerificaSeDatiSonoCambiati_Thermal = True
                End If
            Else ' protezione gas
                If .FAC.sProcessi(shhh).sParam14784.sData(0) <> vbNullString Then
                    sPressione = PsiToBar((.FAC.sProcessi(shhh).sParam14784.sData(0) / 10), &H2)
                    sValoreVB = frmPlasmaThermal1.txtPressioneProtezione(iGen).Text
                    sPressione = PsiToBar((.USR.sProcessi(shhh).sParam14784.sData(0) / 10), &H2)
                    If sValoreVB <> sPressione Then VerificaSeDatiSonoCambiati_Thermal = True
                End If
            End If

        End With


    End Function
    ''' <summary>
    ''' Linear search of the cut USR table for the first process whose sProcCutID equals nProcess,
    ''' ignoring letter case. It returns 0 when nothing matches, the same result as a match at index
    ''' 0.
    ''' </summary>
    Public Function FindProcessIndexCUT_USR_Thermal(ByRef nProcess As String) As Short
        Dim kkk As Short

        FindProcessIndexCUT_USR_Thermal = 0
        With tDbThermalCUT.USR
            For kkk = 0 To .nNumeroProcessi - 1
                If .sProcessi(kkk).sHeader.sProcCutID = nProcess Then
                    FindProcessIndexCUT_USR_Thermal = kkk
                    Exit For
                End If
            Next kkk
        End With
    End Function

    ''' <summary>
    ''' Same first-match search over the mark USR table, also returning 0 when nothing matches.
    ''' </summary>
    Public Function FindProcessIndexMARK_USR_Thermal(ByRef nProcess As String) As Short
        Dim kkk As Short

        FindProcessIndexMARK_USR_Thermal = 0
        With tDbThermalMARK.USR
            For kkk = 0 To .nNumeroProcessi - 1
                If .sProcessi(kkk).sHeader.sProcCutID = nProcess Then
                    FindProcessIndexMARK_USR_Thermal = kkk
                    Exit For
                End If
            Next kkk
        End With
    End Function
    ''' <summary>
    ''' Same first-match search over the full USR table, also returning 0 when nothing matches.
    ''' </summary>
    Public Function FindProcessIndexFULL_USR_Thermal(ByRef nProcess As String) As Short
        Dim kkk As Short

        FindProcessIndexFULL_USR_Thermal = 0
        With tDbThermalFULL.USR
            For kkk = 0 To .nNumeroProcessi - 1
                If .sProcessi(kkk).sHeader.sProcCutID = nProcess Then
                    FindProcessIndexFULL_USR_Thermal = kkk
                    Exit For
                End If
            Next kkk
        End With
    End Function


    ''' <summary>
    ''' Advances the command queue by one step per call, acting on the slot at pToDo according to
    ''' its state. It returns True when there is nothing to process and puts the pending count in
    ''' nComandiInCoda. The FREE_T and DA_INVIARE_T branches leave through Exit Function, so those
    ''' calls return False and leave nComandiInCoda unchanged.
    ''' </summary>
    Public Function GestisciComandi_Thermal(ByRef nComandiInCoda As Short) As Boolean
        Dim bBufferVuoto As Boolean
        Dim nIndex As Short
        Dim cCurrentTime As Decimal
        Dim sComando() As Byte
        Dim nDato As Short
        Dim oBuffer As Object

        With tComandiDaInviare_Thermal
            ' A non-zero count means there is work to do. pFree equals pToDo both when the queue
            ' is empty and when it is full, so the count decides.
            If .nComandiPresenti > 0 Then
                ' Only the oldest pending slot is examined. Later slots wait until this one is
                ' accepted and pToDo moves on.
                nIndex = .pToDo

                Select Case .tComando(nIndex).iStatus

                    Case FREE_T
                        ' niente da fare
                        bBufferVuoto = True
                        Exit Function

                    Case DA_INVIARE_T
                        ' cambio lo stato, before the send: the reply can arrive in its DoEvents
                        .tComando(nIndex).iStatus = INVIATO_T
                        ' invio i dati tramite la seriale
                        InviaMessaggio_Thermal()
                        bBufferVuoto = False
                        Exit Function
                    Case INVIATO_T

                        ' se sono in stato di INVIATO
                        ' controllo se sono scaduto il TIMEOUT
                        ReadTimerMilliSec(cCurrentTime)

                        ' Elapsed time since cTimeTX is compared with ComThermal.Timeout. Until it
                        ' expires, the entry stays INVIATO_T and the next call checks again.
                        If cCurrentTime - .tComando(.pToDo).cTimeTX >= ComThermal.Timeout Then
                            ' conto le volte che scado
                            If nTimeOut > ComThermal.NumeroDiRetry Then
                                nTimeOut = 0
                                tDatiPerTest_T(.tComando(.pToDo).nGeneratore - 1).bTimeOut = True
                                ' Code 1000 is written only when the generator's OUT_ERRORE value
                                ' is 0, so an earlier code is not overwritten.
                                Select Case .tComando(.pToDo).nGeneratore
                                    Case 1
                                        If OUT_ERRORE_1 = 0 Then
                                            OUT_ERRORE_1 = 1000
                                        End If
                                    Case 2
                                        If OUT_ERRORE_2 = 0 Then
                                            OUT_ERRORE_2 = 1000
                                        End If
                                    Case 3
                                        If OUT_ERRORE_3 = 0 Then
                                            OUT_ERRORE_3 = 1000
                                        End If
                                    Case 4
                                        If OUT_ERRORE_4 = 0 Then
                                            OUT_ERRORE_4 = 1000
                                        End If
                                End Select
                                ' Giving up clears the init flag, calls
                                ' InitBufferCircolare_Thermal and sets bInitAbort_T, whichever
                                ' generator the timed-out command was for.
                                bInitInCorso_T = False
                                ' svuoto buffer
                                InitBufferCircolare_Thermal()
                                bInitAbort_T = True
                                ' se trace interface visualizzo err
                                If frmTrace1.Visible Then
                                    frmTrace1.ShowTrace("TimeOut in ricezione")
                                    ' The trace form's timeout box is incremented as a number, so
                                    ' it must hold numeric text or CDbl throws.
                                    frmTrace1.txtTimeOut.Text = CDbl(frmTrace1.txtTimeOut.Text) + 1
                                    frmTrace1.txtTimeOut.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                                    frmTrace1.txtTimeOut.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
                                End If

                            Else
                                ' Retry path: the entry returns to DA_INVIARE_T with cTimeRX
                                ' cleared, so the next call sends it again. If the port is open,
                                ' pending input is read and discarded, output is cleared and the
                                ' port is closed.
                                frmTrace1.txtRetry.Text = nTimeOut
                                nTimeOut = CShort(nTimeOut + 1)
                                ReadTimerMilliSec(cCurrentTime)
                                .tComando(nIndex).cTimeRX = CDec(0)
                                .tComando(nIndex).iStatus = DA_INVIARE_T
                                'svuoto buffer seriale
                                With frmPlasmaThermal1.MSComm
                                    If .PortOpen = True Then
                                        oBuffer = .Input
                                        .Output = ""
                                        sComando = System.Text.Encoding.Unicode.GetBytes("")
                                        .PortOpen = False
                                    End If
                                End With
                            End If

                        End If

                        bBufferVuoto = False
                    Case RICEVUTO_T

                        ' azzero il timeout
                        nTimeOut = 0
                        tDatiPerTest_T(.tComando(.pToDo).nGeneratore - 1).bTimeOut = False
                        ' A reply rejected by EstraiDatiDalMessaggioRicevuto_Thermal puts the same
                        ' entry back to DA_INVIARE_T, so the next call sends it again. nTimeOut
                        ' has already been reset above.
                        If EstraiDatiDalMessaggioRicevuto_Thermal() = False Then
                            frmTrace1.ShowTrace("Ricevuto ErrorReplay")
                            sComando = System.Text.Encoding.Unicode.GetBytes(.tComando(.pToDo).sRisposta)
                            ' leggo il parametro del comando
                            If sComando.Length > 6 Then nDato = CShort(sComando(6))

                            .tComando(nIndex).iStatus = DA_INVIARE_T
                        Else
                            ' azzero il retry
                            frmTrace1.txtRetry.Text = CStr(0)

                            .tComando(nIndex).iStatus = ANALIZZATO_T

                            ' Accepted reply: pToDo advances with the same 300-to-1 wrap used for
                            ' pFree, and the pending count drops by one.
                            If .pToDo = MAX_CMD_T Then
                                .pToDo = 1
                            Else
                                .pToDo = CShort(.pToDo + 1)
                            End If

                            .nComandiPresenti = CShort(.nComandiPresenti - 1)

                            If frmTrace1.Visible Then
                                frmTrace1.txtFree.Text = CStr(.pFree)
                                frmTrace1.txtToDo.Text = CStr(.pToDo)
                                frmTrace1.txtNC.Text = CStr(.nComandiPresenti)
                            End If
                        End If
                        bBufferVuoto = False
                    Case ANALIZZATO_T
                        If .nComandiPresenti = 0 And .pFree = .pToDo Then
                            bBufferVuoto = True
                        Else
                            bBufferVuoto = False
                        End If
                    Case Else

                End Select
            Else
                bBufferVuoto = True
            End If
            ' Reached by every branch except the two that exit early.
            nComandiInCoda = tComandiDaInviare_Thermal.nComandiPresenti
            GestisciComandi_Thermal = bBufferVuoto
        End With
    End Function
    ''' <summary>
    ''' Marks a text box as changed when its text differs from the value last stored for the active
    ''' generator in tDatiVideo_Thermal, colours it through SetForeColorDati and returns that flag.
    ''' While bAggiornamentoInCorso is set, it returns False at once and leaves the colour alone.
    ''' </summary>
    Public Function CheckAndSetForeColor_Thermal(ByRef txtBOX As System.Windows.Forms.TextBox) As Boolean
        Dim b1 As Boolean
        Dim sVal1 As String

        Dim sVal2 As String = ""
        b1 = False
        If bAggiornamentoInCorso Then
            Exit Function
        End If
        ' An empty box is filled with '0' and then compared as '0'.
        If (txtBOX.Text = "") Then
            sVal1 = "0"
            txtBOX.Text = sVal1
        Else
            sVal1 = txtBOX.Text
        End If

        With tDatiVideo_Thermal(IndexGeneratoreAttuale - 1)

            ' The leading underscore is removed from the control's Name property itself, so the
            ' new name persists after this call.
            If Mid(txtBOX.Name, 1, 1) = "_" Then
                txtBOX.Name = Mid(txtBOX.Name, 2)
            End If

            Dim ra As Integer
            Dim sa As String

            ' A name containing an underscore loses its last two characters to give the field
            ' name: 'txtKerf_1' gives 'txtKerf'. A two-digit suffix such as 'txtKerf_12' leaves
            ' 'txtKerf_', which matches no case.
            ra = InStr(txtBOX.Name, "_")
            If ra Then
                sa = Mid(txtBOX.Name, 1, Len(txtBOX.Name) - 2)
            Else
                sa = txtBOX.Name
            End If

            Select Case sa

                Case "txtVelocita"
                    sVal2 = .txtVelocita

                Case "txtKerf"
                    sVal2 = .txtKerf

                Case "txtTempoSfondamento"
                    sVal2 = .txtTempoSfondamento

                Case "txtRitardoInserzione"
                    sVal2 = .txtRitardoInserzione

                Case "txtRitardoMovimento"
                    sVal2 = .txtRitardoMovimento

                Case "txtAltezzaTaglio"
                    sVal2 = .txtAltezzaTaglio

                Case "txtAltezzaTrasferimento"
                    sVal2 = .txtAltezzaTrasferimento

                Case "txtAltezzaSfondamento"
                    sVal2 = .txtAltezzaSfondamento

                Case "txtTensioneArco"
                    sVal2 = .txtTensioneArco

                Case "txtCorrenteArco"
                    sVal2 = .txtCorrenteArco

                Case "txtPressionePreflusso"
                    sVal2 = .txtPressionePreflusso

                Case "txtPressioneTaglio"
                    sVal2 = .txtPressioneTaglio

                Case "txtPressioneProtezione"
                    sVal2 = .txtPressioneProtezione
                Case Else

            End Select

        End With

        ' An empty stored value, which is also the result for an unknown name, counts as
        ' unchanged. Otherwise any textual difference counts, so '2.0' against '2' is a change.
        If sVal1 <> sVal2 And sVal2 <> vbNullString Then
            b1 = True
        Else
            b1 = False
        End If
        SetForeColorDati(txtBOX, b1)
        CheckAndSetForeColor_Thermal = b1
    End Function

    ''' <summary>
    ''' Key filter for the edit boxes; setting KeyAscii to 0 discards the key. Editing must be
    ''' permitted, and only digits, backspace and the decimal separator pass. ESC restores the
    ''' stored value.
    ''' </summary>
    Public Sub TxtFieldCharManage_Thermal(ByRef KeyAscii As Short, ByRef txtBOX As System.Windows.Forms.TextBox)

        ' Se la modifica dei dati non è permessa scarto il carattere
        If bPermettiModificaDati = False Then
            KeyAscii = 0
            Exit Sub
        End If

        ' Lette tutte le info e i comandi dal generatore
        ' scatta la gestione che permette l'inserimento dei caratteri 
        ' compatibili con le caselle editabili
        If Chr(KeyAscii) = SeparatoreDecimali Then
            ' azzero la ,immessa con il tastierino numerico 
            If InStr(txtBOX.Text, SeparatoreDecimali) <> 0 Or txtBOX.SelectionStart = 0 Then
                KeyAscii = 0
                Exit Sub
            End If
        End If
        ' Controllo se viene premuto ESC
        If KeyAscii = 27 Then
            Dim sTmp As String
            Dim nPos As Integer

            With tDatiVideo_Thermal(IndexGeneratoreAttuale - 1)

                ' Same name normalisation as CheckAndSetForeColor_Thermal, including the permanent
                ' removal of a leading underscore.
                If Mid(txtBOX.Name, 1, 1) = "_" Then
                    txtBOX.Name = Mid(txtBOX.Name, 2)
                End If

                nPos = InStr(txtBOX.Name, "_")
                If nPos Then
                    sTmp = Mid(txtBOX.Name, 1, Len(txtBOX.Name) - 2)
                Else
                    sTmp = txtBOX.Name
                End If

                Select Case sTmp

                    Case "txtVelocita"
                        txtBOX.Text = .txtVelocita

                    Case "txtKerf"
                        txtBOX.Text = .txtKerf

                    Case "txtTempoSfondamento"
                        txtBOX.Text = .txtTempoSfondamento

                    Case "txtRitardoInserzione"
                        txtBOX.Text = .txtRitardoInserzione

                    Case "txtRitardoMovimento"
                        txtBOX.Text = .txtRitardoMovimento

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

                    Case "txtPressionePreflusso"
                        txtBOX.Text = .txtPressionePreflusso

                    Case "txtPressioneTaglio"
                        txtBOX.Text = .txtPressioneTaglio

                    Case "txtPressioneProtezione"
                        txtBOX.Text = .txtPressioneProtezione
                    Case Else

                End Select
            End With
        End If
        'Controllo il carattere immesso
        If KeyAscii <> 8 And _
           Chr(KeyAscii) <> SeparatoreDecimali And _
           (KeyAscii < Asc("0") Or KeyAscii > Asc("9")) Then
            KeyAscii = 0
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Appends a command for generator nGenAttuale at pFree. The byte array is decoded as UTF-16,
    ''' so every two bytes become one character of sComando. sFunzH is written only when it is not
    ''' empty, so an empty argument leaves whatever the reused slot held before.
    ''' </summary>
    Public Sub InserisciComando_Thermal(ByRef nGenAttuale As Short, ByRef sCmd() As Byte, Optional ByRef sFunzH As String = "")
        Dim nPosFree As Short

        ' Inserico il comando
        With tComandiDaInviare_Thermal
            ' Accepts up to MAX_CMD_T pending commands. Beyond that, the command is not stored and
            ' only a trace message is written.
            If .nComandiPresenti < MAX_CMD_T Then

                nPosFree = .pFree
                .tComando(nPosFree).nGeneratore = nGenAttuale
                .tComando(nPosFree).sComando = System.Text.Encoding.Unicode.GetString(sCmd)
                .tComando(nPosFree).sRisposta = ""
                .tComando(nPosFree).cTimeTX = CDec(0)
                .tComando(nPosFree).cTimeRX = CDec(0)
                .tComando(nPosFree).iStatus = DA_INVIARE_T
                If sFunzH <> "" Then .tComando(nPosFree).sFunzH = sFunzH

                ' pFree wraps from 300 to 1, so after the first pass slot 0 is not filled again.
                If .pFree = MAX_CMD_T Then
                    .pFree = 1
                Else
                    .pFree = CShort(.pFree + 1)
                End If

                .nComandiPresenti = CShort(.nComandiPresenti + 1)

                ' test
                If frmTrace1.Visible Then
                    frmTrace1.txtFree.Text = CStr(.pFree)
                    frmTrace1.txtToDo.Text = CStr(.pToDo)
                    frmTrace1.txtNC.Text = CStr(.nComandiPresenti)
                End If
            Else
                ' A full queue increments the same trace counter that real timeouts use.
                frmTrace1.ShowTrace("buffer pieno")
                If frmTrace1.Visible Then
                    frmTrace1.txtTimeOut.Text = CDbl(frmTrace1.txtTimeOut.Text) + 1
                    frmTrace1.txtTimeOut.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                    frmTrace1.txtTimeOut.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
                End If

            End If
        End With
    End Sub

    ''' <summary>
    ''' Shows the fault state on the main form's status bar. After CheckError_Thermal reports an
    ''' error, nDevice is used as the 0-based generator index and k as the fault entry whose title
    ''' is shown.
    ''' </summary>
    Public Sub ShowErrors_Thermal()
        Dim k As Short
        Dim nDevice As Short
        Dim sTitle_T As String

        If frmPlasmaThermal1.CheckError_Thermal(nDevice, k) Then
            ' A timeout on the generator takes precedence over its device faults.
            If tDatiPerTest_T(nDevice).bTimeOut Then
                With tComandiDaInviare_Thermal
                    'e' TimeOut
                    frmPlasmaThermal1.stbPlasmaThermal.Items(0).Text = "Plasma " & nDevice + 1 & ": TimeOut"
                    ' errore di TimeOut
                    frmPlasmaThermal1.stbPlasmaThermal.Items(0).BackColor = mFormBackColorError
                End With
            Else
                ' inizio gestione Error System Fw
                With tDiagDaGen_T(nDevice)
                    ' synq IT e Error System
                    If (nStatoSeriale_Thermal = 8 Or nStatoSeriale_Thermal = 9 Or _
                        nStatoSeriale_Thermal = 10) And _
                        .tDevice(0).tFaultStatus.nFaultStatus = 3 And .tDevice(0).tFaultStatus.nFaultParameters = 4 Then
                        '
                        ' non scrivo l'errrore
                    Else

                        ' Reached unless the serial state is 8, 9 or 10 while entry 0 reports
                        ' fault status 3 with parameter 4. Code 1004 is set only when the
                        ' generator has no code yet, so an earlier 1000 stays.
                        Select Case nDevice + 1
                            Case 1
                                If OUT_ERRORE_1 = 0 Then
                                    OUT_ERRORE_1 = 1004
                                End If
                            Case 2
                                If OUT_ERRORE_2 = 0 Then
                                    OUT_ERRORE_2 = 1004
                                End If
                            Case 3
                                If OUT_ERRORE_3 = 0 Then
                                    OUT_ERRORE_3 = 1004
                                End If
                            Case 4
                                If OUT_ERRORE_4 = 0 Then
                                    OUT_ERRORE_4 = 1004
                                End If
                        End Select

                        ' rimuovo tutto finchè il PLC non rimuove l'errore
                        sTitle_T = "(PLASMA " & nDevice + 1 & ") " & .tDevice(k).tFaultStatus.sErrTitle

                        ' The title is shown only when it is not empty, the diagnostic form is
                        ' hidden and the main form is visible. Otherwise only the error code
                        ' changes.
                        If .tDevice(k).tFaultStatus.sErrTitle <> "" Then

                            If (Not frmThermalDiag.Visible) Then
                                If frmPlasmaThermal1.Visible Then
                                    ' visualizzazione vispool
                                    frmPlasmaThermal1.stbPlasmaThermal.Items(0).Text = sTitle_T
                                    frmPlasmaThermal1.stbPlasmaThermal.Items(0).BackColor = mFormBackColorError
                                    frmPlasmaThermal1.butFaultInfo.Visible = True

                                End If
                            End If
                        End If
                    End If
                End With
            End If
        Else
            ' no errore
            Select Case nDevice
                Case 1
                    OUT_ERRORE_1 = 0
                Case 2
                    OUT_ERRORE_2 = 0
                Case 3
                    OUT_ERRORE_3 = 0
                Case 4
                    OUT_ERRORE_4 = 0
            End Select

            ' svuoto la barra errori
            With frmPlasmaThermal1

                ' With no error, the first status bar entry returns to the software version text
                ' and the normal colour, and the fault info button is hidden.
                frmPlasmaThermal1.ShowSwVersion_Thermal()

                .stbPlasmaThermal.Items(0).BackColor = mFormBackColorNormal
                .butFaultInfo.Visible = False
            End With
        End If

    End Sub


    ''' <summary>
    ''' Saves the active generator's cut process. It builds one separated line from the stored
    ''' header, the on-screen values and seven parameter groups, replaces the matching line of the
    ''' USR file through a temporary file, and then copies the process into the full table.
    ''' </summary>
    Public Sub SalvaProcessoAttuale_Thermal()
        Dim nRead As String
        Dim Buffer As String
        Dim nChUSR, nChTMP As Object
        Dim npos As Short
        Dim nPosFAC As Integer
        Dim nProcIndex As Short
        Dim sTmpPath As String
        Dim nProc As String
        Dim nGenIndex As Integer


        nGenIndex = IndexGeneratoreAttuale - 1
        nProc = ArrayGeneratori_Thermal(nGenIndex).sFunzioneH

        'trovo il codice del processo aggiornato
        nProcIndex = FindProcessIndexCUT_USR_Thermal(nProc)

        'salva il processo selezionato sia sul file USR che su quello temporaneo. 
        'Inoltre salva il processo nel file Full per far si che alla successiva selezione 
        'vengano visualizzate le modifiche apportate.
        With tDbThermalCUT.USR.sProcessi(nProcIndex)


            '///////////////////////////////copia processi su file temporaneo //////////////////////////////////////////
            Buffer = ""
            ' Field order: type 'C', cut id, mark id, material, thickness with 'mm' or ' in',
            ' units, inch flag, then the first character of sBFEM or an empty field if it starts
            ' with a space, followed by the reserved and torch part fields.
            Buffer = Buffer & "C" & sSeparatore_T 'type dati (cut)
            Buffer = Buffer & .sHeader.sProcCutID & sSeparatore_T
            Buffer = Buffer & .sHeader.sProcMarkID & sSeparatore_T
            Buffer = Buffer & .sHeader.sMateriale & sSeparatore_T
            If bInch = False Then
                Buffer = Buffer & MettiPunto(.sHeader.sSpessore) & "mm" & sSeparatore_T
            Else
                Buffer = Buffer & MettiPunto(.sHeader.sSpessore) & " in" & sSeparatore_T
            End If
            Buffer = Buffer & .sHeader.sUnits & sSeparatore_T
            Buffer = Buffer & .sHeader.sInch & sSeparatore_T
            If Mid(.sHeader.sBFEM, 1, 1) <> " " Then
                Buffer = Buffer & Mid(.sHeader.sBFEM, 1, 1) & sSeparatore_T
            Else
                Buffer = Buffer & sSeparatore_T
            End If
            Buffer = Buffer & .sHeader.MaterialReserved1 & sSeparatore_T 'Material reserved 1
            Buffer = Buffer & .sHeader.MaterialReserved2 & sSeparatore_T 'Material reserved 2
            Buffer = Buffer & .sHeader.Electrode & sSeparatore_T 'Electrode
            Buffer = Buffer & .sHeader.PlasmaGD & sSeparatore_T 'PlasmaGD
            Buffer = Buffer & .sHeader.Tip & sSeparatore_T ' Tip
            Buffer = Buffer & .sHeader.SecGD & sSeparatore_T ' SecGD
            Buffer = Buffer & .sHeader.ShieldCap & sSeparatore_T ' ShieldCap
            Buffer = Buffer & .sHeader.Cartridge & sSeparatore_T 'Cartridge
            Buffer = Buffer & .sHeader.ShieldCup & sSeparatore_T 'Sheild Cup
            Buffer = Buffer & .sHeader.Retainer & sSeparatore_T 'Retainer
            Buffer = Buffer & .sHeader.TorchReserved1 & sSeparatore_T 'Torch reserved 1
            Buffer = Buffer & .sHeader.TorchReserved2 & sSeparatore_T 'Torch reserved 2
            Buffer = Buffer & .sHeader.TorchReserved3 & sSeparatore_T 'Torch reserved 3
            'REM****************************************
            'REM                2 - sHeader
            'REM****************************************
            'REM CUT
            Buffer = Buffer & MettiPunto(frmPlasmaThermal1.txtVelocita(IndexGeneratoreAttuale).Text) & sSeparatore_T 'Speed
            Buffer = Buffer & MettiPunto(frmPlasmaThermal1.txtKerf(IndexGeneratoreAttuale).Text) & sSeparatore_T 'KerfCompensation
            Buffer = Buffer & .sHeader.CNCReserved1 & sSeparatore_T 'CNC reserved 1
            Buffer = Buffer & .sHeader.CNCReserved2 & sSeparatore_T 'CNC reserved 2
            Buffer = Buffer & MettiPunto(.sHeader.sMaxIgnHeight) & sSeparatore_T 'Max Ign Height
            Buffer = Buffer & MettiPunto(frmPlasmaThermal1.txtRitardoMovimento(IndexGeneratoreAttuale).Text) & sSeparatore_T  'TimeDelayV
            Buffer = Buffer & MettiPunto(frmPlasmaThermal1.txtAltezzaTaglio(IndexGeneratoreAttuale).Text) & sSeparatore_T  'CutHeight
            Buffer = Buffer & MettiPunto(frmPlasmaThermal1.txtTensioneArco(IndexGeneratoreAttuale).Text) & sSeparatore_T  'VoltageCutWeb
            Buffer = Buffer & MettiPunto(frmPlasmaThermal1.txtAltezzaSfondamento(IndexGeneratoreAttuale).Text) & sSeparatore_T  'PierceHeight6400
            Buffer = Buffer & MettiPunto(frmPlasmaThermal1.txtRitardoInserzione(IndexGeneratoreAttuale).Text) & sSeparatore_T  'TimeDelayTHC
            Buffer = Buffer & .sHeader.THCReserved1 & sSeparatore_T 'THC reserved 
            Buffer = Buffer & .sHeader.THCReserved2 & sSeparatore_T 'THC reserved 
            Buffer = Buffer & MettiPunto(frmPlasmaThermal1.txtAltezzaTrasferimento(IndexGeneratoreAttuale).Text) & sSeparatore_T
            Buffer = Buffer & MettiPunto(frmPlasmaThermal1.txtTempoSfondamento(IndexGeneratoreAttuale).Text) & sSeparatore_T
            'REM****************************************
            'REM             3 - sParam(x)
            'REM****************************************
            Buffer = Buffer & Join(.sParam6400.sData, sSeparatore_T) & sSeparatore_T
            Buffer = Buffer & Join(.sParam10496.sData, sSeparatore_T) & sSeparatore_T
            Buffer = Buffer & Join(.sParam14592.sData, sSeparatore_T) & sSeparatore_T
            Buffer = Buffer & Join(.sParam14656.sData, sSeparatore_T) & sSeparatore_T
            Buffer = Buffer & Join(.sParam14720.sData, sSeparatore_T) & sSeparatore_T
            Buffer = Buffer & Join(.sParam14784.sData, sSeparatore_T) & sSeparatore_T
            Buffer = Buffer & Join(.sParam14848.sData, sSeparatore_T) & sSeparatore_T

            Buffer = Buffer & "EOL"

        End With


        'modifica le tabelle sul file USR 
        nChUSR = FreeFile()
        ' The USR file is read in step with the full table: 17 header lines, then one line per
        ' process in tDbThermalFULL.USR order, then one closing line. With fewer lines, LineInput
        ' throws and the temporary file is left partly written.
        FileOpen(nChUSR, szPathFileUSR_Plasma_Thermal, OpenMode.Input)

        nChTMP = FreeFile()
        ' The temporary file sits in the DbThermaDyne folder under the application directory. It
        ' is made writable before Output mode replaces it.
        sTmpPath = My.Application.Info.DirectoryPath & "\DbThermaDyne\CUTCHART.TMP"
        If Dir(sTmpPath) <> "" Then
            SetAttr(sTmpPath, vbNormal)
        End If
        FileOpen(nChTMP, sTmpPath, OpenMode.Output, OpenAccess.Write)

        ' prime 17 righe rimangono inalterate
        For npos = 0 To 16
            nRead = LineInput(nChUSR)
            PrintLine(nChTMP, nRead)
        Next npos

        For npos = 0 To tDbThermalFULL.USR.nNumeroProcessi - 1
            nRead = LineInput(nChUSR)

            ' Lines are matched by position, not by content. The line at position npos is replaced
            ' when the full table's process npos carries the H function as its cut id.
            If nProc <> tDbThermalFULL.USR.sProcessi(npos).sHeader.sProcCutID Then
                PrintLine(nChTMP, nRead)
            Else
                nPosFAC = npos
                PrintLine(nChTMP, Buffer)
            End If

        Next npos

        nRead = LineInput(nChUSR)
        PrintLine(nChTMP, nRead)

        FileClose(nChUSR)
        FileClose(nChTMP)

        ' The original file is deleted before the rename, so a failure in between leaves only
        ' CUTCHART.TMP.
        Kill(szPathFileUSR_Plasma_Thermal)
        Rename(sTmpPath, szPathFileUSR_Plasma_Thermal)

        ' Copies the cut-table process into the full table at the position whose line was
        ' replaced.
        CloneProcess_Thermal(tDbThermalCUT.USR.sProcessi(nProcIndex), tDbThermalFULL.USR.sProcessi(nPosFAC))

    End Sub
    ''' <summary>
    ''' Copies the header and each listed parameter array from tDbSource into tDbDest. CopyTo writes
    ''' into tDbDest's existing arrays from index 0, so each must already exist and be at least as
    ''' long as its source, or CopyTo throws.
    ''' </summary>
    Public Sub CloneProcess_Thermal(ByRef tDbSource As DATI_PROCESSI_ID_T, ByRef tDbDest As DATI_PROCESSI_ID_T)

        'Clona il processo tDbSource in tDbDest

        ' CLONE sHeader
        tDbDest.sHeader = tDbSource.sHeader

        ' CLONE dei sParam
        tDbSource.sParam10496.sData.CopyTo(tDbDest.sParam10496.sData, 0)
        tDbSource.sParam11008.sData.CopyTo(tDbDest.sParam11008.sData, 0)
        tDbSource.sParam14592.sData.CopyTo(tDbDest.sParam14592.sData, 0)
        tDbSource.sParam14656.sData.CopyTo(tDbDest.sParam14656.sData, 0)
        tDbSource.sParam14720.sData.CopyTo(tDbDest.sParam14720.sData, 0)
        tDbSource.sParam14784.sData.CopyTo(tDbDest.sParam14784.sData, 0)
        tDbSource.sParam14848.sData.CopyTo(tDbDest.sParam14848.sData, 0)
        tDbSource.sParam15104.sData.CopyTo(tDbDest.sParam15104.sData, 0)
        tDbSource.sParam15168.sData.CopyTo(tDbDest.sParam15168.sData, 0)
        tDbSource.sParam15232.sData.CopyTo(tDbDest.sParam15232.sData, 0)
        tDbSource.sParam15296.sData.CopyTo(tDbDest.sParam15296.sData, 0)
        tDbSource.sParam15360.sData.CopyTo(tDbDest.sParam15360.sData, 0)
        tDbSource.sParam6400.sData.CopyTo(tDbDest.sParam6400.sData, 0)
        tDbSource.sParam6912.sData.CopyTo(tDbDest.sParam6912.sData, 0)

    End Sub
End Module
