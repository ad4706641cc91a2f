' Drives serial communication with thermal generator nodes, each addressed as three devices (CCM,
' DMC, DPC), and pushes process parameters to the PLC. MemAndSendDatiToCncAndGeneratore_Thermal
' loads the cut record and the mark record it names, and writes ten values of each to the PLC.
' When bComunicazioniConfigurate and bOpzDbtFullPresente are both set, it empties the command
' queue and calls MemInitGen_Thermal, which queues lock frames, one SET frame per filled parameter
' and unlock frames through MemSetSingle_Thermal. InviaMessaggio_Thermal writes the command at
' pToDo to the MSComm port; a reply is checked by CheckIntegritaMsgRicevuto_Thermal, which also
' decodes it into the shared tHM, and then EstraiDatiDalMessaggioRicevuto_Thermal stores its
' values. Every frame carries an 8-bit CRC looked up in CRCTable, so CRCTableInit_Thermal must run
' before any frame is built or checked, and Option Compare Text makes the string comparisons here
' case-insensitive.
Option Compare Text

Module ThermalLineaSeriale

    ''' <summary>
    ''' Serial settings, all kept as text. Port must carry the port number from its fourth character
    ''' on ("COM3" gives 3), Par is matched against None, Even and Odd, and an empty
    ''' LeadLengthsIndex turns off the lead length write in MemInitGen_Thermal.
    ''' </summary>
    Structure PortParam
        Dim Port As String
        Dim Baud As String
        Dim Bit As String
        Dim Par As String
        Dim Stop_Bit As String
        Dim Hand As String
        Dim Timeout As String
        Dim MaxSecPurging As String
        Dim NumeroDiRetry As String
        Dim LeadLengthsIndex As String
    End Structure
    ''' <summary>
    ''' The single set of port settings that OpenPort_Thermal reads each time it opens or reopens
    ''' the port.
    ''' </summary>
    Public ComThermal As PortParam

    ''' <summary>
    ''' Parameters of the 8-bit CRC: the register starts at &amp;HFF, the generator polynomial is
    ''' &amp;H97, and TOPBIT is the bit that decides whether the polynomial is XORed in during a
    ''' shift.
    ''' </summary>
    Public Const INITIAL_VALUE As Integer = &HFF
    Public Const POLYNOMINAL As Integer = &H97
    Public Const TOPBIT As Integer = &H80
    ''' <summary>
    ''' 256 entries, one per byte value, filled by CRCTableInit_Thermal and read by CRCLookup; it
    ''' holds no CRC data until CRCTableInit_Thermal has run.
    ''' </summary>
    Public CRCTable(255) As Byte

    ''' <summary>
    ''' Decoded fields of a received frame. nAddr packs the node in the high nibble and the device
    ''' in the low bits; nValue is set only for 10-byte frames and nError only for 9-byte ones.
    ''' </summary>
    Structure HeaderMsg
        Dim nAddr As Byte
        Dim nDevice As Byte
        Dim nNode As Byte
        Dim nLength As Byte
        Dim nFunctionCode As Byte
        Dim nParam As Integer
        Dim nValue As Integer
        Dim nError As Byte
        Dim nCRC As Byte
    End Structure
    ''' <summary>
    ''' Written by EstraiHeader_Thermal and read afterwards by CheckIntegritaMsgRicevuto_Thermal and
    ''' EstraiDatiDalMessaggioRicevuto_Thermal, so it always describes the frame decoded most
    ''' recently.
    ''' </summary>
    Public tHM As HeaderMsg

    ' --- Main Machine States
    Public nStatoSeriale_Thermal As Short
    Public Const IDLE_T As Short = 0
    Public Const INIZIALIZZAZIONE_START_DA_PLC_T As Short = 1
    Public Const INIZIALIZZAZIONE_START_DA_BOTTONE_T As Short = 2
    Public Const INIZIALIZZAZIONE_RUN_DA_PLC_T As Short = 3
    Public Const INIZIALIZZAZIONE_RUN_DA_BOTTONE_T As Short = 4
    Public Const INIZIALIZZAZIONE_END_DA_PLC_T As Short = 5
    Public Const INIZIALIZZAZIONE_END_DA_BOTTONE_T As Short = 6
    Public Const INIZIALIZZAZIONE_END_T As Short = 7
    Public Const POLLING_PURGING_WAIT_START_T As Short = 8
    Public Const POLLING_PURGING_IN_PROGRESS_T As Short = 9
    Public Const POLLING_PURGING_ENDED_T As Short = 10
    Public Const POLLING_STATUS_START_T As Short = 11
    Public Const POLLING_STATUS_RUN_T As Short = 12
    Public Const POLLING_STATUS_END_T As Short = 13
    Public Const DA_STOPPARE_T As Short = 14

    ''' <summary>
    ''' Set by EstraiDatiDalMessaggioRicevuto_Thermal whenever a generator answers with a SET or GET
    ''' error reply; nothing in this module clears it.
    ''' </summary>
    Public bInitError_T As Boolean

    ''' <summary>
    ''' Running count of frames queued by MemInitGen_Thermal, including the three lock and six
    ''' unlock frames; it is reset to 0 at the start of each initialisation.
    ''' </summary>
    Public nCommandsToSend_T As Short
    ''' <summary>
    ''' Size figure computed by MemInitGen_Thermal from the element counts of the cut record's data
    ''' arrays.
    ''' </summary>
    Public nBytesToSend_T As Short

    Public nRecByte() As Byte
    ''' <summary>
    ''' Module-wide frame buffer that MemSetSingle_Thermal and MemGetSingle_Thermal resize to 10 or
    ''' 8 bytes and overwrite completely on every call before passing it to
    ''' InserisciComando_Thermal.
    ''' </summary>
    Public nSendByte_T() As Byte

    ' Generators commands
    Public Const SET_SINGLE As Integer = 2
    ''' <summary>
    ''' Request function codes, placed in byte 3 of each frame.
    ''' </summary>
    Public Const GET_SINGLE As Integer = 5

    ''' <summary>
    ''' Error replies carry the request code plus 128 (2 + 128 = 130, 5 + 128 = 133);
    ''' EstraiDatiDalMessaggioRicevuto_Thermal logs them and VisualizzaDatiRicevuti_Thermal names
    ''' them in 9-byte frames.
    ''' </summary>
    Public Const SET_SINGLE_ERR As Integer = 130
    Public Const GET_SINGLE_ERR As Integer = 133

    ''' <summary>
    ''' Device codes stored in the low bits of the address byte; EstraiHeader_Thermal and the trace
    ''' functions read them back with And &amp;H3.
    ''' </summary>
    Public Const CCM As Short = 0
    Public Const DMC As Short = 1
    Public Const DPC As Short = 2

    ''' <summary>
    ''' ASCII start-of-text and end-of-text bytes that open and close every frame;
    ''' CheckIntegritaMsgRicevuto_Thermal rejects replies without them at those positions.
    ''' </summary>
    Public Const STX_T As Integer = 2
    Public Const ETX_T As Integer = 3

    ''' <summary>
    ''' First and last parameter numbers of each block; MemInitGen_Thermal computes the same numbers
    ''' as block base plus array index instead of reading these constants.
    ''' </summary>
    Public Const param_6400 As Short = 6400
    Public Const param_6433 As Short = 6433
    Public Const param_10496 As Short = 10496
    Public Const param_10504 As Short = 10504
    Public Const param_11776 As Short = 11776
    Public Const param_14592 As Short = 14592
    Public Const param_14612 As Short = 14612
    Public Const param_14656 As Short = 14656
    Public Const param_14676 As Short = 14676
    Public Const param_14720 As Short = 14720
    Public Const param_14740 As Short = 14740
    Public Const param_14784 As Short = 14784
    Public Const param_14804 As Short = 14804
    Public Const param_14848 As Short = 14848
    Public Const param_14868 As Short = 14868
    Public Const param_6912 As Short = 6912
    Public Const param_6945 As Short = 6945
    Public Const param_11008 As Short = 11008
    Public Const param_11016 As Short = 11016
    Public Const param_15104 As Short = 15104
    Public Const param_15124 As Short = 15124
    Public Const param_15168 As Short = 15168
    Public Const param_15188 As Short = 15188
    Public Const param_15232 As Short = 15232
    Public Const param_15252 As Short = 15252
    Public Const param_15296 As Short = 15296
    Public Const param_15316 As Short = 15316
    Public Const param_15360 As Short = 15360
    Public Const param_15380 As Short = 15380


    ''' <summary>
    ''' Builds a 10-byte SET frame (STX, address, length, function, parameter low and high, value
    ''' low and high, CRC, ETX) in nSendByte_T and hands it with its node to
    ''' InserisciComando_Thermal. Both words go low byte first. Example: node 3, DPC, parameter
    ''' 14592, value 300 give address 50, parameter bytes 0 and 57, value bytes 44 and 1.
    ''' </summary>
    Public Sub MemSetSingle_Thermal(ByRef nDev As Short, ByRef nNode As Short, ByRef nPar As Short, ByRef nVal As Short)
        Dim nAddr, nCRC As Short

        ' Node goes in the high nibble and the device code in the low bits, e.g. node 3 and DMC
        ' give 3 * 16 + 1 = 49; a node above 15 no longer fits in the address byte.
        nAddr = nNode * 16 + nDev

        ReDim Preserve nSendByte_T(9)
        nSendByte_T(0) = STX_T
        nSendByte_T(1) = nAddr
        ' The length byte counts the whole frame, STX and ETX included, so a SET frame states 10;
        ' replies are checked against the same rule.
        nSendByte_T(2) = UBound(nSendByte_T) + 1
        nSendByte_T(3) = SET_SINGLE
        ' \ is integer division, so for 14592 (&H3900) the low byte is 0 and the high byte 57.
        nSendByte_T(4) = nPar And &HFF
        nSendByte_T(5) = nPar \ 256
        nSendByte_T(6) = nVal And &HFF
        nSendByte_T(7) = nVal \ 256
        ' Placeholder for the CRC; CRCLookup leaves index 8 out of its sum, so the content here
        ' does not affect the result.
        nSendByte_T(8) = 0
        nSendByte_T(9) = ETX_T

        nCRC = CRCLookup(nSendByte_T)

        nSendByte_T(8) = nCRC

        ' Passed on to InserisciComando_Thermal together with the node; nothing is written to the
        ' serial port here.
        InserisciComando_Thermal(nNode, nSendByte_T, "")
    End Sub

    ''' <summary>
    ''' Loads the cut record for the active function and the mark record it names, writes ten values
    ''' of each to the PLC, then updates the generator entry. Returns False only when one of the two
    ''' loads fails, before anything reaches the PLC; otherwise True. bDaPLC chooses whether the
    ''' function number and generator index come from the PLC inputs or from the generator currently
    ''' selected in the program.
    ''' </summary>
    Public Function MemAndSendDatiToCncAndGeneratore_Thermal(ByRef bDaPLC As Boolean) As Boolean

        Dim CurrentValues As DATI_PROCESSI_ID_T
        CurrentValues.Initialize()

        Dim ValoriVuoti As DATI_PROCESSI_ID_T
        ValoriVuoti.Initialize()

        Dim RetVal As Short
        Dim ArrayUWrite() As Double
        Dim ArrayUWriteObj As Object
        Dim PlasmaFunctionH As Short
        Dim PlasmaMarkParam As Short
        Dim bRetVal As Boolean = False

        ' From the PLC the function number arrives in IN_FUNZIONE_H; it is formatted behind an "H"
        ' prefix and Mid from position 2 drops that prefix before the conversion to Short.
        If bDaPLC Then
            Dim StringFunzioneH As String
            StringFunzioneH = Compatibility.VB6.Format("H" & IN_FUNZIONE_H, "000000")
            PlasmaFunctionH = CShort(Mid(StringFunzioneH, 2))
        Else
            ' IndexGeneratoreAttuale is 1-based while ArrayGeneratori_Thermal is indexed from 0,
            ' hence the - 1.
            PlasmaFunctionH = CUShort(ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sFunzioneH)
        End If

        ' --- Carico parametri di processo (solo CUT) dal DB
        If Not LoadProcessParametersCutUSR_Thermal(PlasmaFunctionH, CurrentValues, RetVal) Then
            Exit Function
        End If

        ' The cut record names its mark record, so the mark load can only follow a successful cut
        ' load.
        PlasmaMarkParam = CurrentValues.sHeader.sProcMarkID

        ' --- Carico parametri di processo (solo MARK) dal DB
        If Not LoadProcessParametersMarkUSR_Thermal(PlasmaMarkParam, ValoriVuoti, RetVal) Then
            Exit Function
        End If

        ' --- Blocco e carico i dati nel PLC
        ReDim ArrayUWrite(PlasmaWriteFloatNumeroU_CUT - 1)
        ' CopyArray yields the Object array UFloatWrite takes; slots 0 to 16 are filled below, so
        ' PlasmaWriteFloatNumeroU_CUT must be at least 17.
        ArrayUWriteObj = Compatibility.VB6.CopyArray(ArrayUWrite)
        ArrayUWriteObj(0) = AggiornaPunto(CurrentValues.sHeader.sSpeed)
        ArrayUWriteObj(1) = AggiornaPunto(CurrentValues.sHeader.sKerf)
        ArrayUWriteObj(2) = AggiornaPunto(CurrentValues.sHeader.sTempSfond)
        ArrayUWriteObj(3) = AggiornaPunto(CurrentValues.sHeader.sRitIns)
        ArrayUWriteObj(4) = AggiornaPunto(CurrentValues.sHeader.sRitMove)
        ArrayUWriteObj(5) = AggiornaPunto(CurrentValues.sHeader.sAltTaglio)
        ' Slot 6 takes either the pierce ignition height or the maximum ignition height; the mark
        ' block below makes the same choice from the same flag.
        If Not bUseMaximumIgnitionHeight Then
            ArrayUWriteObj(6) = AggiornaPunto(CurrentValues.sHeader.sPierceIgnHeight)
        Else
            ArrayUWriteObj(6) = AggiornaPunto(CurrentValues.sHeader.sMaxIgnHeight)
        End If

        ArrayUWriteObj(7) = AggiornaPunto(CurrentValues.sHeader.sAltSfond)
        ArrayUWriteObj(8) = AggiornaPunto(CurrentValues.sHeader.sTensArc)
        ' Slot 9 is entry 20 of the cut record's 6400 block; slots 10 to 16 are then written as
        ' zero.
        ArrayUWriteObj(9) = AggiornaPunto(CurrentValues.sParam6400.sData(20))

        ' Da mettere quando si useranno parametri sconosciuti o riservati all'utilizzatore
        ArrayUWriteObj(10) = 0
        ArrayUWriteObj(11) = 0
        ArrayUWriteObj(12) = 0
        ArrayUWriteObj(13) = 0
        ArrayUWriteObj(14) = 0
        ArrayUWriteObj(15) = 0
        ArrayUWriteObj(16) = 0

        RetVal = -1
        ' The return code lands in RetVal, which nothing below reads, so the Boolean result of
        ' this function does not depend on the PLC write.
        RetVal = PlcArea.UFloatWrite(PlasmaWriteFloatPrimaU_CUT, ArrayUWriteObj, PlasmaWriteFloatNumeroU_CUT)

        ' --- Blocco e carico i dati nel PLC
        ReDim ArrayUWrite(PlasmaWriteFloatNumeroU_MARK - 1)
        ' Mark block: the same ten slots in the same order, taken from ValoriVuoti and written
        ' from PlasmaWriteFloatPrimaU_MARK; PlasmaWriteFloatNumeroU_MARK must also be at least 17.
        ' Each empty text is replaced by 0 first, so AggiornaPunto never receives an empty value
        ' here.
        ArrayUWriteObj = Compatibility.VB6.CopyArray(ArrayUWrite)

        ' --- Se non è calcolato metto valore 0 sullo sto al PLC
        If ValoriVuoti.sHeader.sSpeed = "" Then ValoriVuoti.sHeader.sSpeed = 0
        ArrayUWriteObj(0) = AggiornaPunto(ValoriVuoti.sHeader.sSpeed)

        ' --- Se non è calcolato metto valore 0 sullo sto al PLC
        If ValoriVuoti.sHeader.sKerf = "" Then ValoriVuoti.sHeader.sKerf = 0
        ArrayUWriteObj(1) = AggiornaPunto(ValoriVuoti.sHeader.sKerf)

        ' --- Se non è calcolato metto valore 0 sullo sto al PLC
        If ValoriVuoti.sHeader.sTempSfond = "" Then ValoriVuoti.sHeader.sTempSfond = 0
        ArrayUWriteObj(2) = AggiornaPunto(ValoriVuoti.sHeader.sTempSfond)

        ' --- Se non è calcolato metto valore 0 sullo sto al PLC
        If ValoriVuoti.sHeader.sRitIns = "" Then ValoriVuoti.sHeader.sRitIns = 0
        ArrayUWriteObj(3) = AggiornaPunto(ValoriVuoti.sHeader.sRitIns)

        ' --- Se non è calcolato metto valore 0 sullo sto al PLC
        If ValoriVuoti.sHeader.sRitMove = "" Then ValoriVuoti.sHeader.sRitMove = 0
        ArrayUWriteObj(4) = AggiornaPunto(ValoriVuoti.sHeader.sRitMove)

        ' --- Se non è calcolato metto valore 0 sullo sto al PLC
        If ValoriVuoti.sHeader.sAltTaglio = "" Then ValoriVuoti.sHeader.sAltTaglio = 0
        ArrayUWriteObj(5) = AggiornaPunto(ValoriVuoti.sHeader.sAltTaglio)

        If Not bUseMaximumIgnitionHeight Then
            ' --- Se non è calcolato metto valore 0 sullo sto al PLC
            If ValoriVuoti.sHeader.sPierceIgnHeight = "" Then ValoriVuoti.sHeader.sPierceIgnHeight = 0
            ArrayUWriteObj(6) = AggiornaPunto(ValoriVuoti.sHeader.sPierceIgnHeight)
        Else
            ' --- Se non è calcolato metto valore 0 sullo sto al PLC
            If ValoriVuoti.sHeader.sMaxIgnHeight = "" Then ValoriVuoti.sHeader.sMaxIgnHeight = 0
            ArrayUWriteObj(6) = AggiornaPunto(ValoriVuoti.sHeader.sMaxIgnHeight)
        End If

        ' --- Se non è calcolato metto valore 0 sullo sto al PLC
        If ValoriVuoti.sHeader.sAltSfond = "" Then ValoriVuoti.sHeader.sAltSfond = 0
        ArrayUWriteObj(7) = AggiornaPunto(ValoriVuoti.sHeader.sAltSfond)

        ' --- Se non è calcolato metto valore 0 sullo sto al PLC
        If ValoriVuoti.sHeader.sTensArc = "" Then ValoriVuoti.sHeader.sTensArc = 0
        ArrayUWriteObj(8) = AggiornaPunto(ValoriVuoti.sHeader.sTensArc)

        ' --- Se non è calcolato metto valore 0 sullo sto al PLC
        If ValoriVuoti.sParam6912.sData(20) = "" Then ValoriVuoti.sParam6912.sData(20) = 0
        ' Slot 9 of the mark block comes from entry 20 of the 6912 block, where the cut block used
        ' the 6400 block.
        ArrayUWriteObj(9) = AggiornaPunto(ValoriVuoti.sParam6912.sData(20))

        ' Da mettere quando si useranno parametri sconosciuti o riservati all'utilizzatore
        ArrayUWriteObj(10) = 0
        ArrayUWriteObj(11) = 0
        ArrayUWriteObj(12) = 0
        ArrayUWriteObj(13) = 0
        ArrayUWriteObj(14) = 0
        ArrayUWriteObj(15) = 0
        ArrayUWriteObj(16) = 0

        RetVal = -1
        ' Same write for the mark values; its return code is also left unread.
        RetVal = PlcArea.UFloatWrite(PlasmaWriteFloatPrimaU_MARK, ArrayUWriteObj, PlasmaWriteFloatNumeroU_MARK)

        Dim IndexTecn As Short
        ' IndexTecn is 1-based like IndexGeneratoreAttuale; from the PLC it comes from
        ' IN_TECNOLOGIA_DATI.
        If bDaPLC Then
            IndexTecn = IN_TECNOLOGIA_DATI
        Else
            IndexTecn = IndexGeneratoreAttuale
        End If

        ' Both loads succeeded, so the result is True whichever branch follows. With
        ' communications configured and the DBT FULL option present, the generator is marked
        ' uninitialised, the command queue is emptied and MemInitGen_Thermal queues the full
        ' sequence; sFunzioneH is stored before that call because MemUnLockGen_Thermal reads it
        ' for the unlock frames. Otherwise only sFunzioneH is updated and bInizializzato is forced
        ' True, and no frame is queued.
        bRetVal = True

        ' --- Se richiesto dal cliente e se ci sono le schede DBT FULL
        If bComunicazioniConfigurate And bOpzDbtFullPresente Then

            ' --- Reset Status del generatore
            ArrayGeneratori_Thermal(IndexTecn - 1).bInizializzato = False
            ' --- Resetto buffer trasmissione 
            InitBufferCircolare_Thermal()
            ' --- Aggiorno la tecnologia attuale
            ArrayGeneratori_Thermal(IndexTecn - 1).sFunzioneH = CStr(PlasmaFunctionH)
            ' --- Inizializzo il generatore
            MemInitGen_Thermal(IndexTecn, CurrentValues)

            ' --- Se non ci sono schede DBT FULL
        Else
            ' --- Cabiare cutting Es: Multi a Thermal
            ' --- Se ho cambiato modalità di cutting esco diretto, per inizializzare tutto il PLC DB vedi sotto
            ' --- Si può verificare al variare della centralina, del tipo di processo, da MULTI a NO_MULTI
            ' --- Da THERMAL a PLASMA. Inizializzo comunque il generatore attivo.
            '-----------------------------------------------------------------------------------------------------

            ' --- Reset Status del generatore
            '   Forzo per effettuare il controllo del processo. Se diverso lo reinizializzo con i parametri nuovi
            ArrayGeneratori_Thermal(IndexTecn - 1).bInizializzato = True
            ' --- Aggiorno la tecnologia attuale
            ArrayGeneratori_Thermal(IndexTecn - 1).sFunzioneH = CStr(PlasmaFunctionH)

        End If

        Return bRetVal
        ' --- Fine
    End Function

    ''' <summary>
    ''' Builds an 8-byte GET frame: the SET layout without the two value bytes, so the CRC sits at
    ''' index 6 and the length byte states 8. The value the generator returns is later decoded into
    ''' tHM by EstraiHeader_Thermal.
    ''' </summary>
    Public Sub MemGetSingle_Thermal(ByRef nDev As Short, ByRef nNode As Short, ByRef nPar As Short)
        Dim nAddr, nCRC As Short


        nAddr = nNode * 16 + nDev

        ReDim Preserve nSendByte_T(7)
        nSendByte_T(0) = STX_T
        nSendByte_T(1) = nAddr
        nSendByte_T(2) = UBound(nSendByte_T) + 1
        nSendByte_T(3) = GET_SINGLE
        nSendByte_T(4) = nPar And &HFF
        nSendByte_T(5) = nPar \ 256
        nSendByte_T(6) = 0
        nSendByte_T(7) = ETX_T

        nCRC = CRCLookup(nSendByte_T)

        ' CRCLookup skipped index 6, the second-to-last byte, so the zero placed there first does
        ' not enter the CRC.
        nSendByte_T(6) = nCRC

        InserisciComando_Thermal(nNode, nSendByte_T, "")


    End Sub


    ''' <summary>
    ''' Decodes a received frame into tHM: device and node from the address byte, the parameter low
    ''' byte first from bytes 4 and 5, and the CRC from the second-to-last byte. Only length bytes
    ''' of 8, 9 and 10 set nValue and nError; any other length leaves both as the previous frame
    ''' left them. The frame must hold at least six bytes, which CheckIntegritaMsgRicevuto_Thermal
    ''' ensures before calling.
    ''' </summary>
    Public Sub EstraiHeader_Thermal(ByRef sMsg() As Byte)
        Dim nMsgLen As Short

        With tHM
            nMsgLen = UBound(sMsg) + 1

            .nAddr = sMsg(1)
            ' And &H3 keeps bits 0 and 1, so a device code of 3 can appear here;
            ' CheckIntegritaMsgRicevuto_Thermal rejects it afterwards.
            .nDevice = .nAddr And &H3
            ' The mask keeps the high nibble, so dividing by 16 is exact, e.g. &H32 gives node 3.
            .nNode = (.nAddr And &HF0) / 16
            .nLength = sMsg(2)
            .nFunctionCode = sMsg(3)
            ' Example: bytes 4 and 5 equal to &H01 and &H12 give parameter &H1201.
            .nParam = sMsg(5) * 256 + sMsg(4)
            .nCRC = sMsg(nMsgLen - 2)

            ' Length 10 is a GET reply with a value, 8 carries no value, and 9 carries an error
            ' code in byte 6. The choice follows the length byte inside the frame, not the array
            ' size.
            If .nLength = 10 Then
                .nValue = sMsg(7) * 256 + sMsg(6)
                .nError = 0
            End If

            If .nLength = 8 Then
                .nValue = 0
                .nError = 0
            End If

            If .nLength = 9 Then
                .nValue = 0
                .nError = sMsg(6)
            End If

        End With
    End Sub

    ''' <summary>
    ''' Sends the command at pToDo of tComandiDaInviare_Thermal through the MSComm control on
    ''' frmPlasmaThermal1, opening the port first when needed, and returns once the output buffer is
    ''' empty. If the port cannot be opened it returns without sending and without stamping the
    ''' command.
    ''' </summary>
    Public Sub InviaMessaggio_Thermal()
        Dim CTime As Decimal
        Dim Sendbyte() As Byte
        Dim DimStringaOut As Short
        Dim StringaOut As String
        Dim i As Object
        Dim StringaTrace As String

        With Generali.frmPlasmaThermal1.MSComm

            ' On failure OpenPort_Thermal has already shown a message box, and the command at
            ' pToDo is left untouched.
            If Not .PortOpen Then
                If Not OpenPort_Thermal() Then Exit Sub
            End If

            With tComandiDaInviare_Thermal
                ReadTimerMilliSec(CTime)
                ' The send time is stored in the queued command before transmission.
                .tComando(.pToDo).cTimeTX = CTime

                ' The command text becomes bytes through UTF-16 encoding, two bytes per character,
                ' and each of those bytes becomes one character of the output string below;
                ' EstraiDatiDalMessaggioRicevuto_Thermal converts commands and replies the same
                ' way.
                Sendbyte = System.Text.Encoding.Unicode.GetBytes(.tComando(.pToDo).sComando)

                ' The trace line is built from the same bytes; VisualizzaDatiSpediti_Thermal uses
                ' the SET layout only when there are exactly ten.
                StringaTrace = VisualizzaDatiSpediti_Thermal(Sendbyte)

                DimStringaOut = UBound(Sendbyte) + 1
                StringaOut = New String(" ", DimStringaOut)
            End With

            ' SThreshold 0 stops MSComm from raising send events for this write; OpenPort_Thermal
            ' had set it to 1.
            .SThreshold = 0

            For i = 0 To DimStringaOut - 1
                ' Each byte becomes one character of StringaOut at the same position.
                Mid(StringaOut, i + 1, 1) = Chr(Sendbyte(i))
            Next

            .Output = StringaOut

            ' Busy-waits until the output buffer is empty; DoEvents keeps the UI and other events,
            ' MSComm events included, running meanwhile, so other handlers can run before this Sub
            ' returns.
            Do
                System.Windows.Forms.Application.DoEvents()
            Loop While .OutBufferCount <> 0
        End With
    End Sub

    ''' <summary>
    ''' Queues three SET frames writing 1 to parameter 10 on the CCM, DMC and DPC of node nGen, and
    ''' adds 3 to nComandi. MemInitGen_Thermal calls it before any parameter frame.
    ''' </summary>
    Public Sub MemLockGen_Thermal(ByRef nGen As Short, ByRef nComandi As Short)
        MemSetSingle_Thermal(CCM, nGen, 10, &H1)
        nComandi += 1

        MemSetSingle_Thermal(DMC, nGen, 10, &H1)
        nComandi += 1

        MemSetSingle_Thermal(DPC, nGen, 10, &H1)
        nComandi += 1
    End Sub

    ''' <summary>
    ''' Queues six frames in DPC, DMC, CCM order: for each device, parameter 11 first gets the
    ''' stored function number, then parameter 10 gets 0. Adds 6 to nComandi and is the last call in
    ''' MemInitGen_Thermal.
    ''' </summary>
    Public Sub MemUnLockGen_Thermal(ByRef nGen As Short, ByRef nComandi As Short)
        Dim nTecno As Short

        ' sFunzioneH is text and is converted to Short on assignment, so a non-numeric value
        ' raises a conversion error before any unlock frame is queued.
        nTecno = ArrayGeneratori_Thermal(nGen - 1).sFunzioneH

        MemSetSingle_Thermal(DPC, nGen, 11, nTecno)
        nComandi += 1

        MemSetSingle_Thermal(DPC, nGen, 10, &H0)
        nComandi += 1

        MemSetSingle_Thermal(DMC, nGen, 11, nTecno)
        nComandi += 1

        MemSetSingle_Thermal(DMC, nGen, 10, &H0)
        nComandi += 1

        MemSetSingle_Thermal(CCM, nGen, 11, nTecno)
        nComandi += 1

        MemSetSingle_Thermal(CCM, nGen, 10, &H0)
        nComandi += 1
    End Sub

    ''' <summary>
    ''' Closes the port if it is open, applies the ComThermal settings to the MSComm control and
    ''' opens it. Returns True on success; when opening fails it shows a message box with the port
    ''' number and returns False.
    ''' </summary>
    Public Function OpenPort_Thermal() As Boolean
        Dim s, t As String

        OpenPort_Thermal = True

        With Generali.frmPlasmaThermal1.MSComm
            ' Closing first lets the new CommPort and settings take effect on the next open.
            If .PortOpen Then
                .PortOpen = False
            End If

            ' Mid from position 4 drops the "COM" prefix, e.g. "COM3" gives 3.
            .CommPort = Mid(ComThermal.Port, 4)
            ' Es: COM1
            s = ComThermal.Baud & "," ' Es: 9600
            t = ComThermal.Par
            ' Select Case on text follows Option Compare Text, so "even" also matches "Even".
            ' Example: Baud 9600, Par None, Bit 8, Stop_Bit 1 give "9600,n,8,1".
            Select Case t
                Case "None"
                    s &= "n"
                Case "Even"
                    s &= "e"
                Case "Odd"
                    s &= "o"
            End Select
            s &= "," & ComThermal.Bit & "," & ComThermal.Stop_Bit   ' Es: 8,1
            .Settings = s
            ' Handshaking is always off; ComThermal.Hand is not read here.
            .Handshaking = MSCommLib.HandshakeConstants.comNone

            .RTSEnable = True
            .DTREnable = True
            .OutBufferSize = 512

            ' SThreshold 1 raises a send event when the output buffer empties and RThreshold 1 a
            ' receive event as soon as one character is waiting; with InputMode 0 (text) and
            ' InputLen 1 each Input read returns a single character.
            .SThreshold = 1

            .RThreshold = 1
            .InputMode = 0
            .InputLen = 1

            ' Only the opening below is covered; an error while setting the properties above is
            ' not caught here and reaches the caller.
            On Error GoTo ErrHand

            If Not .PortOpen Then .PortOpen = True
        End With

        Exit Function

ErrHand:
        ' Error 8002 is reported as an invalid port number; any other error shows its number and
        ' description.
        If Err.Number = 8002 Then
            MsgBox("Errore su COM" & CStr(Generali.frmPlasmaThermal1.MSComm.CommPort) & vbNewLine & "Invalid Port Number", MsgBoxStyle.Critical, "ATTENZIONE")
        Else
            MsgBox("Errore su COM" & CStr(Generali.frmPlasmaThermal1.MSComm.CommPort) & vbNewLine & CStr(Err.Number) & vbNewLine & Err.Description & vbNewLine, MsgBoxStyle.Exclamation, "ATTENZIONE")
        End If

        OpenPort_Thermal = False

    End Function

    ''' <summary>
    ''' Stores the content of the reply to the current command (pToDo) into tDatiPerTest_T and
    ''' tDiagDaGen_T. It reads the decoded header from tHM, so CheckIntegritaMsgRicevuto_Thermal,
    ''' which fills tHM, must have run on the same reply first. Returns False only for SET or GET
    ''' error replies; any other function code, an unknown one included, returns True.
    ''' </summary>
    Public Function EstraiDatiDalMessaggioRicevuto_Thermal() As Boolean
        Dim bRetVal As Boolean = True

        Dim nCommand, nResponse As Short
        Dim ByteBuffer1(), ByteBuffer2() As Byte

        Dim StringaScritta As String
        Dim ThermalGenerator As Short

        With tComandiDaInviare_Thermal

            ' Both stored strings are turned back into bytes the same way InviaMessaggio_Thermal
            ' does before sending.
            ByteBuffer1 = System.Text.Encoding.Unicode.GetBytes(.tComando(.pToDo).sComando)
            nCommand = ByteBuffer1(2)

            ByteBuffer2 = System.Text.Encoding.Unicode.GetBytes(.tComando(.pToDo).sRisposta)
            nResponse = ByteBuffer2(2)

            ' The branch follows the function code in byte 3 of the stored reply; a SET
            ' acknowledgement needs no action.
            Select Case ByteBuffer2(3)

                Case SET_SINGLE

                Case GET_SINGLE
                    ' Node numbers start at 1 because every array is indexed nNode - 1, so node 0
                    ' would give index -1; the device code selects the per-device slot.
                    Select Case tHM.nParam
                        Case 1 ' Firmware MAJOR
                            tDatiPerTest_T(tHM.nNode - 1).sFwMajor(tHM.nDevice) = tHM.nValue
                        Case 2 ' Firmware MINOR
                            tDatiPerTest_T(tHM.nNode - 1).sFwMinor(tHM.nDevice) = tHM.nValue
                        Case 3 ' Firmware DEVEL
                            tDatiPerTest_T(tHM.nNode - 1).sFwDevel(tHM.nDevice) = tHM.nValue
                        Case 4 ' Hardware revision
                            tDatiPerTest_T(tHM.nNode - 1).sHwRevision(tHM.nDevice) = tHM.nValue
                        Case 6 ' System status
                            ' --- Se il valore è superiore, metto il valore massimo
                            If tHM.nValue > UBound(sTestiStatus_T) Then
                                tHM.nValue = UBound(sTestiStatus_T)
                            End If
                            tDatiPerTest_T(tHM.nNode - 1).nStatoSistema(tHM.nDevice) = tHM.nValue
                        Case 7 ' Generator power
                        Case 8 ' CCM - Fault Status
                            Dim nStatusRead As Short
                            ' --- Cerco il bit più basso a 1, leggo il pagg 56 dell'istruction manual, non il programmazione
                            nStatusRead = WordToBit(tHM.nValue)

                            ' --- Status 0, non ci sono segnalazioni.
                            If nStatusRead = 0 Then
                                tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).bDatiPronti = False
                                tDatiPerTest_T(tHM.nNode - 1).nFaultStatus(tHM.nDevice) = 0
                                tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).tFaultStatus.nFaultStatus = 0

                                ' --- Se ho già segnalato un errore, e gli errori sono diversi, rimando il nuovo errore
                            ElseIf tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).tFaultStatus.nFaultStatus <> 0 And nStatusRead <> tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).tFaultStatus.nFaultStatus Then
                                ' A new non-zero code that differs from the one already held
                                ' clears the held code instead of storing it, and the test record
                                ' is left as it was; the next poll finds 0 held and stores the
                                ' code in the Else branch. Example: held 3, read 5 gives 0;
                                ' reading 5 again gives 5.
                                tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).tFaultStatus.nFaultParameters = 0
                                tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).tFaultStatus.nFaultStatus = 0


                            Else
                                ' --- Storicizzo la segnalazione di errore come intervento avvenuto
                                tDatiPerTest_T(tHM.nNode - 1).nFaultStatus(tHM.nDevice) = nStatusRead
                                ' Reached when nothing was held or the same code is read again;
                                ' the code goes into both the test record and the diagnostic
                                ' record.
                                tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).tFaultStatus.nFaultStatus = nStatusRead

                            End If
                            Exit Select

                        ' Same three-way rule as case 8, applied to the last-fault fields.
                        Case 9 ' CCM - Last Fault Status

                            Dim nStatusRead As Short
                            ' --- Cerco il bit più basso a 1, leggo il pagg 57 dell'istruction manual, non il programmazione
                            nStatusRead = WordToBit(tHM.nValue)

                            ' --- Ultimo allarme 0, non ci sono segnalazioni.
                            If nStatusRead = 0 Then
                                tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).bDatiPronti = False
                                tDatiPerTest_T(tHM.nNode - 1).nLastFaultStatus(tHM.nDevice) = 0
                                tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).tFaultStatus.nLastFaultStatus = 0

                                ' --- Se ho già segnalato un errore, e gli errori sono diversi, rimando il nuovo errore
                            ElseIf tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).tFaultStatus.nLastFaultStatus <> 0 And nStatusRead <> tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).tFaultStatus.nLastFaultStatus Then
                                tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).tFaultStatus.nLastFaultParameters = 0
                                tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).tFaultStatus.nLastFaultStatus = 0
                            Else
                                ' --- Storicizzo la segnalazione di errore come intervento avvenuto
                                tDatiPerTest_T(tHM.nNode - 1).nLastFaultStatus(tHM.nDevice) = nStatusRead
                                tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).tFaultStatus.nLastFaultStatus = nStatusRead
                            End If
                            Exit Select

                        Case 11 'C.M.  Process ID
                            tDatiPerTest_T(tHM.nNode - 1).nProcessoID(tHM.nDevice) = tHM.nValue

                        Case &H1201 ' C.P. loaded current setpoint
                            tDatiPerTest_T(tHM.nNode - 1).nSetpointCorrente = tHM.nValue

                        Case &H1202 ' C.P. loaded voltage setpoint
                            tDatiPerTest_T(tHM.nNode - 1).nSetpointTensione = tHM.nValue

                        Case &H1203 ' C.P. machine working hours setpoint
                            tDatiPerTest_T(tHM.nNode - 1).nOreLavoroMacchina = tHM.nValue

                        Case &H1204 ' C.P. Max. Ampere value
                            tDatiPerTest_T(tHM.nNode - 1).sMaxCurrent = tHM.nValue

                        Case &H1801 ' C.P. Number of successful ignitions
                            tDatiPerTest_T(tHM.nNode - 1).nNumInneschi = tHM.nValue
                        Case &H1802 ' C.P. Minutes of arc on time
                            tDatiPerTest_T(tHM.nNode - 1).nMinutiLavoroArco = tHM.nValue
                        Case &H1803 ' C.P. Number of ignition errors
                            tDatiPerTest_T(tHM.nNode - 1).nNumErroriInnesco = tHM.nValue

                        ' --- Errori su parametri del circuito
                        Case &H3204 ' P.P. Preflow Pressure Error
                            tDatiPerTest_T(tHM.nNode - 1).nPressTaglio = tHM.nValue
                        Case &H3205 ' P.P. Pre-flow Pressure Error
                            tDatiPerTest_T(tHM.nNode - 1).nPressPreflusso = tHM.nValue
                        Case &H3206 ' P.P. Protection Gas Pressure Error
                            tDatiPerTest_T(tHM.nNode - 1).nPressProtezione = tHM.nValue
                        Case &H3207 ' P.P. Water Mixture Pressure Error
                            tDatiPerTest_T(tHM.nNode - 1).nPressProtezioneH2O = tHM.nValue
                        Case &H2201 ' C.M. Purging cycle second
                            tDatiPerTest_T(tHM.nNode - 1).nSecPurging = tHM.nValue
                        ' Every code in the range writes the same field, so it holds whichever
                        ' parameter of the range was read last.
                        Case &H1000 To &H100F ' P.P. Actual Power Supply Errors
                            tDatiPerTest_T(tHM.nNode - 1).nFaultParameters(tHM.nDevice) = tHM.nValue
                            tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).tFaultStatus.nFaultParameters = tHM.nValue

                            ' Vedi programmazione GE se CODE non è significativo ritorna valore 0, bug del 
                            ' programmatore ABB MI ARRABBIO
                            If tHM.nValue <> 0 And tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).tFaultStatus.nFaultStatus <> 0 Then
                                ' bDatiPronti turns True only when both this value and the fault
                                ' status held for the device are non-zero, so the fault status
                                ' (parameter 8) has to be read before these parameters for the
                                ' flag to be set.
                                tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).bDatiPronti = True
                            Else
                                tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).bDatiPronti = False
                            End If
                        ' The last-error ranges store the value but leave bDatiPronti unchanged.
                        Case &H1010 To &H101F ' P.P. Last Power Supply Errors
                            tDatiPerTest_T(tHM.nNode - 1).nFaultParameters(tHM.nDevice) = tHM.nValue
                            tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).tFaultStatus.nFaultParameters = tHM.nValue

                        Case &H2000 To &H200F ' P.G. Actual Power Supply Errors
                            tDatiPerTest_T(tHM.nNode - 1).nFaultParameters(tHM.nDevice) = tHM.nValue
                            tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).tFaultStatus.nFaultParameters = tHM.nValue

                            ' Vedi programmazione GE se CODE non è significativo ritorna valore 0, bug del 
                            ' programmatore ABB MI ARRABBIO
                            If tHM.nValue <> 0 And tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).tFaultStatus.nFaultStatus <> 0 Then
                                tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).bDatiPronti = True
                            Else
                                tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).bDatiPronti = False
                            End If

                        Case &H2010 To &H201F ' P.P. Last Power Supply Errors
                            tDatiPerTest_T(tHM.nNode - 1).nFaultParameters(tHM.nDevice) = tHM.nValue
                            tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).tFaultStatus.nFaultParameters = tHM.nValue


                        Case &H3000 To &H300F ' P.G. Actual Power Supply Parameters
                            tDatiPerTest_T(tHM.nNode - 1).nFaultParameters(tHM.nDevice) = tHM.nValue
                            tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).tFaultStatus.nFaultParameters = tHM.nValue

                            ' Vedi programmazione GE se CODE non è significativo ritorna valore 0, bug del 
                            ' programmatore ABB MI ARRABBIO
                            If tHM.nValue <> 0 And tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).tFaultStatus.nFaultStatus <> 0 Then
                                tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).bDatiPronti = True
                            Else
                                tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).bDatiPronti = False
                            End If
                        Case &H3010 To &H301F ' P.P. Last Power Supply Parameters
                            tDatiPerTest_T(tHM.nNode - 1).nFaultParameters(tHM.nDevice) = tHM.nValue
                            tDiagDaGen_T(tHM.nNode - 1).tDevice(tHM.nDevice).tFaultStatus.nFaultParameters = tHM.nValue

                    End Select

                ' Error replies are logged against the generator of the queued command and set
                ' bInitError_T, which stays set after this call.
                Case GET_SINGLE_ERR
                    ThermalGenerator = .tComando(.pToDo).nGeneratore
                    StringaScritta = "GetSingle() function ErrorReply"
                    WriteLogFile(ThermalGenerator, StringaScritta)
                    bInitError_T = True
                    bRetVal = False

                Case SET_SINGLE_ERR
                    ThermalGenerator = .tComando(.pToDo).nGeneratore
                    StringaScritta = "SetSingle() function ErrorReply"
                    WriteLogFile(ThermalGenerator, StringaScritta)
                    bInitError_T = True
                    bRetVal = False

            End Select
        End With

        Return bRetVal
        ' --- Fine
    End Function

    ''' <summary>
    ''' Checks minimum length, address, length, STX, ETX and CRC in that order. On the first
    ''' failure it dumps the frame in hex to the trace.
    ''' </summary>
    Public Function CheckIntegritaMsgRicevuto_Thermal(ByRef sMsg() As Byte) As Boolean
        Dim i, j As Short
        Dim Ris As Boolean
        Dim s As String
        Dim StrErr As String

        StrErr = ""
        s = "RX:"

        ' The header of a frame of at least six bytes is decoded before the other checks, so tHM
        ' is overwritten even by a frame that is then rejected.
        If UBound(sMsg) >= 5 Then EstraiHeader_Thermal(sMsg)
        Ris = False

        If UBound(sMsg) < 5 Then                             ' Stx,Addr,Len,Val,Ical,ETX
            StrErr = "Messaggio troppo corto"
        ElseIf tHM.nNode > 112 Or tHM.nDevice > 2 Then
            StrErr = "Indirizzo errato"
        ElseIf sMsg(2) <> UBound(sMsg) + 1 Then
            StrErr = "Lunghezza errata"
        Else
            j = UBound(sMsg) + 1
            If sMsg(0) <> &H2 Then
                StrErr = "Non trovato STX"
            ElseIf sMsg(j - 1) <> &H3 Then
                StrErr = "Non trovato ETX"
            ElseIf VerificaCRC_Thermal(sMsg) Then
                Ris = True
            Else
                StrErr = "CRC errato"
                Ris = False
            End If
        End If

        If Not Ris Then
            For i = 0 To UBound(sMsg)
                ' Each byte becomes two upper-case hex digits, e.g. 10 gives " 0A" and 2 gives "
                ' 02".
                s &= " " & Right("00" & Hex(Val(sMsg(i))), 2)
            Next
            frmTrace1.ShowTrace(s)
            frmTrace1.ShowTrace(StrErr)
        End If

        Return Ris
    End Function

    ''' <summary>
    ''' Computes the frame CRC over every byte except the second-to-last, which holds the CRC
    ''' itself, so STX, the length byte and ETX all count. Starting from &amp;HFF, each byte is
    ''' XORed into the register and the result replaced by its table entry. Example: a 10-byte SET
    ''' frame uses bytes 0 to 7 and 9, an 8-byte GET frame bytes 0 to 5 and 7. CRCTable must already
    ''' be filled.
    ''' </summary>
    Public Function CRCLookup(ByRef sMsg() As Byte) As Byte
        ' --- Calcolo del CRC per un messaggio seriale
        Dim data As Byte
        Dim crc As Byte
        Dim i As Byte
        Dim nLen As Short

        nLen = UBound(sMsg) + 1

        i = 0
        ' Dimensione della stringa, escluso l'ultimo carattere

        crc = INITIAL_VALUE

        Do
            ' Only the CRC slot nLen - 2 is skipped; i is a Byte, so frames must stay below 256
            ' bytes.
            If i <> nLen - 2 Then
                ' Tolgo da considerare l'ultimo carattere
                ' Carico il singolo parametro nella variabile
                data = (sMsg(i) Xor crc)
                ' Sing last message byte
                crc = CRCTable(data)
            End If
            ' Crc pass to next record
            i += 1
        Loop While i < nLen

        ' Finish
        Return crc
    End Function

    ''' <summary>
    ''' Fills CRCTable with the CRC of each single byte value under polynomial &amp;H97, shifting
    ''' left eight times and XORing the polynomial whenever the top bit was set before the shift.
    ''' Example: for 1 the bit reaches &amp;H80 after seven shifts, the eighth gives &amp;H100 and
    ''' the XOR &amp;H197, so CRCTable(1) = &amp;H97. Must run once before CRCLookup is used.
    ''' </summary>
    Public Sub CRCTableInit_Thermal()
        ' --- Inizializzo la tabella per calcolare il CRC
        Dim crc As Integer
        Dim i As Short
        Dim j As Byte

        For i = 0 To 255

            crc = i
            j = 8
            Do
                ' Shift until toptbit is one
                If ((crc And TOPBIT) <> 0) Then
                    ' - if toptbit is 1 then xor with polynomial
                    crc = crc * 2
                    ' crc is an Integer, so bits shifted past bit 7 stay in it; they never reach
                    ' the TOPBIT test or the XOR, and Mod 256 below removes them.
                    crc = crc Xor POLYNOMINAL
                    ' - else left shif
                Else
                    crc = crc * 2
                    ' - loop for each bit
                End If

                j -= 1
            Loop Until j = 0

            ' Mod 256 keeps the low byte, e.g. &H197 becomes &H97.
            CRCTable(i) = crc Mod 256
            ' Carico il singolo parametro nella variabile
        Next i


    End Sub

    ''' <summary>
    ''' Compares the CRC computed by CRCLookup with the byte just before ETX; on mismatch it shows
    ''' both values in a modal message box and returns False.
    ''' </summary>
    Public Function VerificaCRC_Thermal(ByRef sMsg() As Byte) As Boolean
        Dim i As Short
        Dim j As Byte

        j = CRCLookup(sMsg)
        i = UBound(sMsg) - 1
        If sMsg(i) <> j Then
            MsgBox("CRC errato" & vbNewLine & "Ricevuto: " & sMsg(i) & vbNewLine & "Calcolato: " & j, MsgBoxStyle.Critical, "WARNING")
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Queues the full initialisation of node nGen: lock frames, one SET frame for each non-empty
    ''' parameter entry, then unlock frames, counting them all in nCommandsToSend_T. The 6400, 10496
    ''' and 14592 to 14848 blocks come from the cut record passed in; the 6912, 11008 and 15104 to
    ''' 15360 blocks come from the mark record it names, loaded here. Parameter numbers are block
    ''' base plus array index, e.g. entry 5 of the 14656 block becomes parameter 14661.
    ''' </summary>
    Public Sub MemInitGen_Thermal(ByRef nGen As Short, ByRef sArrayProcessoCUT As DATI_PROCESSI_ID_T)
        ' --- Inizializzo il generatore per l'utilizzo successivo

        Dim CurrentValues As DATI_PROCESSI_ID_T

        Dim Markid As Short = sArrayProcessoCUT.sHeader.sProcMarkID
        Dim RetVal As Short

        ' The mark record named by the cut record is loaded into the local CurrentValues, which
        ' supplies the later blocks.
        Dim bRetVal As Boolean = LoadProcessParametersMarkUSR_Thermal(Markid, CurrentValues, RetVal)

        ' --- Cacolo numero byte di tutti i parametri
        nBytesToSend_T = UBound(sArrayProcessoCUT.sParam6400.sData) + 1 + UBound(sArrayProcessoCUT.sParam10496.sData) + 1 + UBound(sArrayProcessoCUT.sParam14592.sData) + 1 + UBound(sArrayProcessoCUT.sParam14656.sData) + 1 + UBound(sArrayProcessoCUT.sParam14720.sData) + 1 + UBound(sArrayProcessoCUT.sParam14784.sData) + 1 + UBound(sArrayProcessoCUT.sParam14848.sData) + 1 + UBound(sArrayProcessoCUT.sParam6912.sData) + 1 - 3 + UBound(sArrayProcessoCUT.sParam11008.sData) + 1 + UBound(sArrayProcessoCUT.sParam15104.sData) + 1 + UBound(sArrayProcessoCUT.sParam15168.sData) + 1 + UBound(sArrayProcessoCUT.sParam15232.sData) + 1 + UBound(sArrayProcessoCUT.sParam15296.sData) + 1 + UBound(sArrayProcessoCUT.sParam15360.sData) + 1

        ' nBytesToSend_T above adds the element counts of the cut record's fourteen data arrays,
        ' empty entries included, and subtracts 3 once; fourteen arrays of 21 entries would give
        ' 14 * 21 - 3 = 291. The command count restarts at 0 here, so it covers only this
        ' initialisation.
        nCommandsToSend_T = 0
        ' --- Bloccae la gnerazione
        MemLockGen_Thermal(nGen, nCommandsToSend_T)

        Dim HeadBody As Short
        Dim ParamNumber As Short
        Dim ParamValue As Short
        Dim ParamNumberToSend As Short

        '--------------------------------------------------
        ' --- User and Machine Parameters
        '--------------------------------------------------
        ' --- Carico blocco 6400_6433 all'interno del generatore
        For ParamNumberToSend = 0 To UBound(sArrayProcessoCUT.sParam6400.sData) - 3   ' Esclusi l'ultimi 3 campi
            ' Empty entries are skipped, and the loop stops three entries before the end, so the
            ' last three entries of this block are never sent.
            If sArrayProcessoCUT.sParam6400.sData(ParamNumberToSend) <> "" Then

                HeadBody = CCM
                ParamNumber = 6400 + ParamNumberToSend
                ' The text entry is converted to Short on assignment; a non-numeric entry raises a
                ' conversion error here, after the lock frames have already been queued.
                ParamValue = sArrayProcessoCUT.sParam6400.sData(ParamNumberToSend)

                ' --- Invio OPCODE SET
                MemSetSingle_Thermal(HeadBody, nGen, ParamNumber, ParamValue)
                nCommandsToSend_T += 1
            End If
        Next

        ' --- Carico blocco 10496_10504 all'interno del generatore
        For ParamNumberToSend = 0 To UBound(sArrayProcessoCUT.sParam10496.sData)
            ' This block is sent to the DMC, the device passed in the call below.
            If sArrayProcessoCUT.sParam10496.sData(ParamNumberToSend) <> "" Then

                HeadBody = CCM
                ParamNumber = 10496 + ParamNumberToSend
                ParamValue = sArrayProcessoCUT.sParam10496.sData(ParamNumberToSend)

                ' --- Invio OPCODE SET
                MemSetSingle_Thermal(DMC, nGen, ParamNumber, ParamValue)
                nCommandsToSend_T += 1
            End If
        Next

        ' --- Carico lunghezze cavi da USER parameter nel parametro di processo, se attivo
        If ComThermal.LeadLengthsIndex <> "" Then
            Dim ValoriCavo As String
            ' LeadLengthsIndex is read 0-based and sLeadLengths one position higher, e.g. index
            ' "0" reads element 1.
            ValoriCavo = tDbThermalCUT.USR.sLeadLengths(CDbl(ComThermal.LeadLengthsIndex) + 1)

            ' --- Solo il primo valore è inserito
            If ValoriCavo <> "" And IsNumeric(ValoriCavo) Then
                ' --- Carico il parametro 11776 nel generatore
                MemSetSingle_Thermal(DMC, nGen, 11776, CShort(ValoriCavo))
                nCommandsToSend_T += 1
            End If
        End If

        '--------------------------------------------------
        ' -- Power Unit Parameters
        '--------------------------------------------------
        ' --- Carico blocco 14592_14612 all'interno del generatore
        For ParamNumberToSend = 0 To UBound(sArrayProcessoCUT.sParam14592.sData)
            ' The power unit blocks 14592 to 14848 all go to the DPC, with values from the cut
            ' record.
            If sArrayProcessoCUT.sParam14592.sData(ParamNumberToSend) <> "" Then

                HeadBody = DPC
                ParamNumber = 14592 + ParamNumberToSend
                ParamValue = sArrayProcessoCUT.sParam14592.sData(ParamNumberToSend)

                ' --- Invio OPCODE SET
                MemSetSingle_Thermal(HeadBody, nGen, ParamNumber, ParamValue)
                nCommandsToSend_T += 1
            End If
        Next

        For ParamNumberToSend = 0 To UBound(sArrayProcessoCUT.sParam14656.sData)
            If sArrayProcessoCUT.sParam14656.sData(ParamNumberToSend) <> "" Then

                HeadBody = DPC
                ParamNumber = 14656 + ParamNumberToSend
                ParamValue = sArrayProcessoCUT.sParam14656.sData(ParamNumberToSend)

                ' --- Invio OPCODE SET
                MemSetSingle_Thermal(HeadBody, nGen, ParamNumber, ParamValue)
                nCommandsToSend_T += 1
            End If
        Next

        For ParamNumberToSend = 0 To UBound(sArrayProcessoCUT.sParam14720.sData)
            If sArrayProcessoCUT.sParam14720.sData(ParamNumberToSend) <> "" Then

                HeadBody = DPC
                ParamNumber = 14720 + ParamNumberToSend
                ParamValue = sArrayProcessoCUT.sParam14720.sData(ParamNumberToSend)

                ' --- Invio OPCODE SET
                MemSetSingle_Thermal(HeadBody, nGen, ParamNumber, ParamValue)
                nCommandsToSend_T += 1
            End If
        Next

        For ParamNumberToSend = 0 To UBound(sArrayProcessoCUT.sParam14784.sData)
            If sArrayProcessoCUT.sParam14784.sData(ParamNumberToSend) <> "" Then

                HeadBody = DPC
                ParamNumber = 14784 + ParamNumberToSend
                ParamValue = sArrayProcessoCUT.sParam14784.sData(ParamNumberToSend)

                ' --- Invio OPCODE SET
                MemSetSingle_Thermal(HeadBody, nGen, ParamNumber, ParamValue)
                nCommandsToSend_T += 1
            End If
        Next

        For ParamNumberToSend = 0 To UBound(sArrayProcessoCUT.sParam14848.sData)
            If sArrayProcessoCUT.sParam14848.sData(ParamNumberToSend) <> "" Then

                HeadBody = DPC
                ParamNumber = 14848 + ParamNumberToSend
                ParamValue = sArrayProcessoCUT.sParam14848.sData(ParamNumberToSend)

                ' --- Invio OPCODE SET
                MemSetSingle_Thermal(HeadBody, nGen, ParamNumber, ParamValue)
                nCommandsToSend_T += 1
            End If
        Next

        '--------------------------------------------------
        ' -- Converter Control Parameters
        '--------------------------------------------------
        ' --- Carico blocco 6912_6928 all'interno del generatore
        For ParamNumberToSend = 0 To UBound(CurrentValues.sParam6912.sData) - 3
            ' From here on the values come from the mark record CurrentValues, not from the cut
            ' record passed in; as with 6400, the last three entries of the 6912 block are left
            ' out.
            If CurrentValues.sParam6912.sData(ParamNumberToSend) <> "" Then

                HeadBody = CCM
                ParamNumber = 6912 + ParamNumberToSend
                ParamValue = CurrentValues.sParam6912.sData(ParamNumberToSend)

                ' --- Invio OPCODE SET
                MemSetSingle_Thermal(CCM, nGen, ParamNumber, ParamValue)
                nCommandsToSend_T += 1
            End If
        Next

        '--------------------------------------------------
        ' -- Nozzle, Lead Select and Inductor Control Parameters
        '--------------------------------------------------
        ' --- Carico blocco 11008 all'interno del generatore

        For ParamNumberToSend = 0 To UBound(CurrentValues.sParam11008.sData)
            ' The 11008 block goes to the DMC, with values from the mark record.
            If CurrentValues.sParam11008.sData(ParamNumberToSend) <> "" Then

                HeadBody = DMC
                ParamNumber = 11008 + ParamNumberToSend
                ParamValue = CurrentValues.sParam11008.sData(ParamNumberToSend)

                ' --- Invio OPCODE SET
                MemSetSingle_Thermal(DMC, nGen, ParamNumber, ParamValue)
                nCommandsToSend_T += 1
            End If
        Next

        '--------------------------------------------------
        ' -- Plasma Power Parameters
        '--------------------------------------------------
        ' --- Carico blocco 15104_15124 all'interno del generatore
        For ParamNumberToSend = 0 To UBound(CurrentValues.sParam15104.sData)
            ' Blocks 15104 to 15360 go to the DPC, with values from the mark record.
            If CurrentValues.sParam15104.sData(ParamNumberToSend) <> "" Then

                HeadBody = DPC
                ParamNumber = 15104 + ParamNumberToSend
                ParamValue = CurrentValues.sParam15104.sData(ParamNumberToSend)

                ' --- Invio OPCODE SET
                MemSetSingle_Thermal(HeadBody, nGen, ParamNumber, ParamValue)
                nCommandsToSend_T += 1
            End If
        Next


        For ParamNumberToSend = 0 To UBound(CurrentValues.sParam15168.sData)
            If CurrentValues.sParam15168.sData(ParamNumberToSend) <> "" Then

                HeadBody = DPC
                ParamNumber = 15168 + ParamNumberToSend
                ParamValue = CurrentValues.sParam15168.sData(ParamNumberToSend)

                ' --- Invio OPCODE SET
                MemSetSingle_Thermal(HeadBody, nGen, ParamNumber, ParamValue)
                nCommandsToSend_T += 1
            End If
        Next


        For ParamNumberToSend = 0 To UBound(CurrentValues.sParam15232.sData)
            If CurrentValues.sParam15232.sData(ParamNumberToSend) <> "" Then

                HeadBody = DPC
                ParamNumber = 15232 + ParamNumberToSend
                ParamValue = CurrentValues.sParam15232.sData(ParamNumberToSend)

                ' --- Invio OPCODE SET
                MemSetSingle_Thermal(HeadBody, nGen, ParamNumber, ParamValue)
                nCommandsToSend_T += 1
            End If
        Next

        For ParamNumberToSend = 0 To UBound(CurrentValues.sParam15296.sData)
            If CurrentValues.sParam15296.sData(ParamNumberToSend) <> "" Then

                HeadBody = DPC
                ParamNumber = 15296 + ParamNumberToSend
                ParamValue = CurrentValues.sParam15296.sData(ParamNumberToSend)

                ' --- Invio OPCODE SET
                MemSetSingle_Thermal(HeadBody, nGen, ParamNumber, ParamValue)
                nCommandsToSend_T += 1
            End If
        Next

        For ParamNumberToSend = 0 To UBound(CurrentValues.sParam15360.sData)
            If CurrentValues.sParam15360.sData(ParamNumberToSend) <> "" Then

                HeadBody = DPC
                ParamNumber = 15360 + ParamNumberToSend
                ParamValue = CurrentValues.sParam15360.sData(ParamNumberToSend)

                ' --- Invio OPCODE SET
                MemSetSingle_Thermal(HeadBody, nGen, ParamNumber, ParamValue)
                nCommandsToSend_T += 1
            End If
        Next

        ' --- Sblocco della gnerazione
        MemUnLockGen_Thermal(nGen, nCommandsToSend_T)

        bRetVal = True
        ' --- End.
    End Sub

    ''' <summary>
    ''' Formats an outgoing frame as one trace line, shows it on frmTrace1 and returns it. A 10-byte
    ''' frame is read with the SET layout and value; any other size is read with the 8-byte GET
    ''' layout. The parameter nSendByte_T hides the module buffer of the same name, so inside this
    ''' function it means the argument.
    ''' </summary>
    Public Function VisualizzaDatiSpediti_Thermal(ByRef nSendByte_T() As Byte) As String
        Dim s As String
        Dim nParam, nValue As Integer
        Dim Generator As Short
        Dim Node As Short

        If UBound(nSendByte_T) = 9 Then
            s = "STX "
            Generator = (nSendByte_T(1) And &H3)
            ' Division by 16 leaves a fraction that the conversion to Short rounds away; with
            ' device codes 0 to 2 the fraction is at most 0.125, e.g. address 50 gives 3.125 and
            ' node 3.
            Node = (nSendByte_T(1) / 16)
            Select Case Generator
                Case 0
                    s &= " CCM"
                Case 1
                    s &= " DMC"
                Case 2
                    s &= " DPC"

            End Select

            s &= " ADDR=" & Node
            s &= " LEN=" & Right("000" & Val(nSendByte_T(2)), 3)
            Select Case nSendByte_T(3)
                Case SET_SINGLE
                    s &= " SET"
                Case GET_SINGLE
                    s &= " GET"

                Case Else
                    ' Unknown function codes are appended as two digits with no leading space.
                    s &= Compatibility.VB6.Format(nSendByte_T(3), "00")
            End Select
            nParam = nSendByte_T(5) * 256 + nSendByte_T(4)
            s &= " P=" & Compatibility.VB6.Format(nParam, "00000")
            nValue = nSendByte_T(7) * 256 + nSendByte_T(6)
            s &= " V=" & Compatibility.VB6.Format(nValue, "00000")
            s &= " CRC=" & Compatibility.VB6.Format(nSendByte_T(8), "000")
            ' The final byte is printed as a three-digit number, so a correct ETX shows as 003.
            s &= " " & Right("000" & Val(nSendByte_T(9)), 3)
        Else
            s = "STX "
            Generator = (nSendByte_T(1) And &H3)
            Node = (nSendByte_T(1) / 16)
            Select Case Generator
                Case 0
                    s &= " CCM"
                Case 1
                    s &= " DMC"
                Case 2
                    s &= " DPC"
            End Select
            s &= " ADDR=" & Node
            s &= " LEN=" & Right("000" & Val(nSendByte_T(2)), 3)
            Select Case nSendByte_T(3)
                Case SET_SINGLE
                    s &= " SET"
                Case GET_SINGLE
                    s &= " GET"

                Case Else
                    s &= Compatibility.VB6.Format(nSendByte_T(3), "00")
            End Select
            nParam = nSendByte_T(5) * 256 + nSendByte_T(4)
            s &= " P=" & Compatibility.VB6.Format(nParam, "00000")
            s &= " CRC=" & Compatibility.VB6.Format(nSendByte_T(6), "000")
            s &= " " & Right("000" & Val(nSendByte_T(7)), 3)
        End If

        VisualizzaDatiSpediti_Thermal = "TX: " & s
        frmTrace1.ShowTrace("TX: " & s)

        Return VisualizzaDatiSpediti_Thermal
    End Function

    ''' <summary>
    ''' Formats a received frame for the trace: 10 bytes with a value, 8 bytes without, and 9 bytes
    ''' with an error code, where the two error replies are also named. Any other size yields just
    ''' "RX: ". The line is shown on frmTrace1 and returned, and ETX is printed as text rather than
    ''' as the received byte.
    ''' </summary>
    Public Function VisualizzaDatiRicevuti_Thermal(ByRef nReceiveByte() As Byte) As String
        Dim s As String
        Dim nParam, nValue As Integer
        Dim Generator As Short
        Dim Node As Short

        s = ""

        ' The layout follows the array size, not the length byte inside the frame.
        If UBound(nReceiveByte) = 9 Then
            s = "STX "
            Generator = (nReceiveByte(1) And &H3)
            Node = (nReceiveByte(1) / 16)
            Select Case Generator
                Case 0
                    s &= " CCM"
                Case 1
                    s &= " DMC"
                Case 2
                    s &= " DPC"
            End Select
            s &= " ADDR=" & Node
            s &= " LEN=" & Right("000" & Val(nReceiveByte(2)), 3)
            Select Case nReceiveByte(3)
                Case SET_SINGLE
                    s &= " SET"
                Case GET_SINGLE
                    s &= " GET"
                Case Else
                    s &= Compatibility.VB6.Format(nReceiveByte(3), "00")
            End Select
            nParam = nReceiveByte(5) * 256 + nReceiveByte(4)
            s &= " P=" & Compatibility.VB6.Format(nParam, "00000")
            nValue = nReceiveByte(7) * 256 + nReceiveByte(6)
            s &= " V=" & Compatibility.VB6.Format(nValue, "00000")
            s &= " CRC=" & Compatibility.VB6.Format(nReceiveByte(8), "000")
            s &= " ETX"
        End If

        If UBound(nReceiveByte) = 7 Then
            s = "STX "
            Generator = (nReceiveByte(1) And &H3)
            Node = (nReceiveByte(1) / 16)
            Select Case Generator
                Case 0
                    s &= " CCM"
                Case 1
                    s &= " DMC"
                Case 2
                    s &= " DPC"
            End Select
            s &= " ADDR=" & Node
            s &= " LEN=" & Right("000" & Val(nReceiveByte(2)), 3)
            Select Case nReceiveByte(3)
                Case SET_SINGLE
                    s &= " SET"
                Case GET_SINGLE
                    s &= " GET"
                Case Else
                    s &= Compatibility.VB6.Format(nReceiveByte(3), "00")
            End Select
            nParam = nReceiveByte(5) * 256 + nReceiveByte(4)
            s &= " P=" & Compatibility.VB6.Format(nParam, "00000")
            s &= " CRC=" & Compatibility.VB6.Format(nReceiveByte(6), "000")
            s &= " ETX"
        End If

        ' In a 9-byte error reply byte 6 is the error code and the CRC moves to byte 7.
        If UBound(nReceiveByte) = 8 Then
            s = "STX "
            Generator = (nReceiveByte(1) And &H3)
            Node = (nReceiveByte(1) / 16)
            Select Case Generator
                Case 0
                    s &= " CCM"
                Case 1
                    s &= " DMC"
                Case 2
                    s &= " DPC"
            End Select
            s &= " ADDR=" & Node
            s &= " LEN=" & Right("000" & Val(nReceiveByte(2)), 3)
            Select Case nReceiveByte(3)
                Case SET_SINGLE
                    s &= " SET"
                Case GET_SINGLE
                    s &= " GET"
                Case SET_SINGLE_ERR
                    s &= " SET_ERR"
                Case GET_SINGLE_ERR
                    s &= " GET_ERR"
                Case Else
                    s &= " " & Compatibility.VB6.Format(nReceiveByte(3), "00")
            End Select
            nParam = nReceiveByte(5) * 256 + nReceiveByte(4)
            s &= " P=" & Compatibility.VB6.Format(nParam, "00000")
            s &= " ERR=" & Compatibility.VB6.Format(nReceiveByte(6), "000")
            s &= " CRC=" & Compatibility.VB6.Format(nReceiveByte(7), "000")
            s &= " ETX"
        End If

        VisualizzaDatiRicevuti_Thermal = "RX: " & s
        frmTrace1.ShowTrace("RX: " & s)

        Return VisualizzaDatiRicevuti_Thermal
    End Function

    ''' <summary>
    ''' Empties the command queue tComandiDaInviare_Thermal: both pointers back to slot 1, the count
    ''' to 0, and slots 1 to 300 cleared, so any pending command is discarded.
    ''' MemAndSendDatiToCncAndGeneratore_Thermal calls it just before MemInitGen_Thermal, so the new
    ''' sequence starts at slot 1 with nothing ahead of it.
    ''' </summary>
    Public Sub InitBufferCircolare_Thermal()
        Dim i As Short

        With tComandiDaInviare_Thermal
            .pFree = 1
            .pToDo = 1
            .nComandiPresenti = 0

            ' Slots are 1-based here, so tComando must accept indices up to 300.
            For i = 1 To 300
                .tComando(i).iStatus = 0
                .tComando(i).nGeneratore = 0
                .tComando(i).sComando = ""
                .tComando(i).sRisposta = ""
                .tComando(i).cTimeTX = 0
                .tComando(i).cTimeRX = 0
            Next

            ' The trace form's counters are refreshed only while it is visible.
            If frmTrace1.Visible Then
                frmTrace1.txtFree.Text = CStr(.pFree)
                frmTrace1.txtToDo.Text = CStr(.pToDo)
                frmTrace1.txtNC.Text = CStr(.nComandiPresenti)
            End If
        End With
    End Sub


End Module
