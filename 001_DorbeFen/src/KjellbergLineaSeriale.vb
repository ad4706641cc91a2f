Option Compare Text
Option Strict Off
Option Explicit On
Imports AxMSCommLib
Imports Microsoft.VisualBasic.Compatibility
Imports VB = Microsoft.VisualBasic
''' <summary>
''' Queues plasma power source (PS) and gas console (GAC) commands in a 300-slot circular buffer. It
''' writes cut parameters to the controller R area and the machine U area, and logs what is sent and
''' received. String comparisons here are case-insensitive because of Option Compare Text.
''' </summary>
Module KjellbergLineaSeriale

    Public ComKjellberg As PortParam
    Public eComPort As KJELLBERG_RB900_COM_PORT_INDEX
    Public eBaudRate As KJELLBERG_RB900_COM_PORT_BAUD_RATE_INDEX
    Public nSendDouble() As Double

    Enum KjellbergResult
        eKillbergRes_Ok = 0
        eKillbergRes_Pending
        eKillbergRes_Timeout
        eKillbergRes_Error
    End Enum

    Public Structure PortParam
        Public Port As String
        Public Baud As String
        Public Timeout As String
        Public MaxPurgeTime As String
    End Structure

    '#DEFINE NUMBER_MEMORIZE_DATA   15

    '########################################################
    'ISTRUZIONI PER UTILIZZARE CORREttAMENTE KBSERIALE e KBSERIALE_BT
    '########################################################
    '1] Predisporre i comandi da inviare da << InviaMessaggio_Kjellberg >>
    '   - aggiungere UN ELEMENTO nella FUNZIONE <<SetArrayValue>> che popola le struttura dei comandi
    '   - il numero di elementi – 1 deve essere corrispondente al valore del define DEFINE_KJELLBERG_ARRAY_INDEX_MAX
    Public Const _CMD_ As Short = 5 ' indice dato da inserire nell'array che contiene il dato da inviare

    '2] Impostare i parametri di comunicazione della funzione << KBSetBaud >> in base a quelli della MACCHINA (PLC)
    'Define per COM_PORT_INDEX
    Public Enum KJELLBERG_RB900_COM_PORT_INDEX
        ''' <summary>
        ''' The values equal the port numbers, so COM1 = 1 and COM4 = 4.
        ''' </summary>
        COM1 = 1
        COM2
        COM3
        COM4
    End Enum

    'RB900 - PS500
    '’Baud Rate
    '´On default you will find that the communication speed is set at 9600 baud,
    '¨ The block RS232 - Setup on the right of the picture. Make sure that the communication speed, Baud Rate, is set to 9600 bit/ second.
    '¨ Note ! It is important that the communication done on the same communication speed. This have to be done towards the PS500 inverter and the locail computer (PC).

    'Define per BAUD_RATE
    '//    Constants used to specify the supported Baud rate for function KBSetBaud()
    '#define  110    0
    '    300    1
    '    600    2
    '    1200    3
    '    2400    4
    '    4800    5
    '    9600    6
    '    14400    7
    '    19200    8
    '    38400    9
    '    56000    10
    '    57600    11
    '    115200 12
    '    128000 13
    '    256000 14

    Public Enum KJELLBERG_RB900_COM_PORT_BAUD_RATE_INDEX
        ''' <summary>
        ''' The values are indexes 0..14 into the baud list above, not baud rates. 6 selects 9600.
        ''' </summary>
        COM_PORT_BAUDE_RATE_INDEX_110 = 0
        COM_PORT_BAUDE_RATE_INDEX_300
        COM_PORT_BAUDE_RATE_INDEX_600
        COM_PORT_BAUDE_RATE_INDEX_1200
        COM_PORT_BAUDE_RATE_INDEX_2400
        COM_PORT_BAUDE_RATE_INDEX_4800
        COM_PORT_BAUDE_RATE_INDEX_9600
        COM_PORT_BAUDE_RATE_INDEX_14400
        COM_PORT_BAUDE_RATE_INDEX_19200
        COM_PORT_BAUDE_RATE_INDEX_38400
        COM_PORT_BAUDE_RATE_INDEX_56000
        COM_PORT_BAUDE_RATE_INDEX_57600
        COM_PORT_BAUDE_RATE_INDEX_115200
        COM_PORT_BAUDE_RATE_INDEX_128000
        COM_PORT_BAUDE_RATE_INDEX_256000
    End Enum

    ''' <summary>
    ''' 2 runs at 100 ms each, i.e. 200 ms.
    ''' </summary>
    Public Const KJELLBERG_SLOWPLC_RUN_COUNTER As Short = 2 '100ms*2

    Public Const KJELLBERG_GC_PARAMETERS_DATA_ERROR As Short = 10 'vedi funzione <<GetGCParamsData>>
    Public Const KJELLBERG_GC_PARAMETERS_DATA_ERROR_CODE As Short = 11 'vedi funzione <<GetGCParamsData>>
    Public Const KJELLBERG_COMMUNICATION_STATUS As Short = 12 'vedi funzione <<GetCommunicationStatus>>
    Public Const KJELLBERG_COMMUNICATIONS_ENABLED As Short = 13 'vedi funzione <<GetKBCommunicationsEnabled>>
    Public Const KJELLBERG_PS_EQUIPMENT_DATA_EQUIPMENT As Short = 14 'vedi funzione <<GetPSEquipmentData>>
    Public Const KJELLBERG_PS_EQUIPMENT_DATA_SW_VER As Short = 15 'vedi funzione <<GetPSEquipmentData>>
    Public Const KJELLBERG_GC_EQUIPMENT_DATA_EQUIPMENT As Short = 41 'vedi funzione <<GetGCEquipmentData>>
    Public Const KJELLBERG_GC_EQUIPMENT_DATA_SW_VER As Short = 42 'vedi funzione <<GetGCEquipmentData>>
    Public Const KJELLBERG_CONDITION_OF_PS As Short = 26 'vedi funzione <<GetPSParametersData>>  48*0,5=24sec
    Public Const KJELLBERG_CONDITION_OF_GAC As Short = 52 'vedi funzione <<GetGCParametersData>>  60*0,5=30sec

    'Define per CMD
    '#define KJELLBERG_SESSION_RESULT_CMD					0
    '#define KJELLBERG_PS_EQUIPMENT_CMD_RESULT				1
    '#define KJELLBERG_PS_PARAMETERS_CMD_RESULT				6
    '#define KJELLBERG_PS_BOSCATOTPARAMETERES_CMD_RESULT  	    11
    '#define KJELLBERG_GC_EQUIPMENT_CMD_RESULT				16
    '#define KJELLBERG_GC_PARAMETERS_CMD_RESULT				21
    '#define KJELLBERG_GC_BOSCATOTPARAMETERES_CMD_RESULT  	26

    'COMANDI CONTENUTI IN:
    '#define _CMD_VALUE_KJELLBERG_START_STOP_COMMUNICATION               1 
    '#define _CMD_VALUE_KJELLBERG_CHANGE_COM_PORT                        101
    '#define _CMD_VALUE_KJELLBERG_CHANGE_COM_PORT_BAUD_RATE              102
    '#define _CMD_VALUE_KJELLBERG_ENABLE_LOG                             103
    '#define _CMD_VALUE_KJELLBERG_DISABLE_LOG                            104
    Public Const _CMD_VALUE_KJELLBERG_START_STOP_COMMUNICATION_PRE As Short = -100
    ''' <summary>
    ''' START_STOP uses -100 and 100 as a pair of opposite-signed values.
    ''' </summary>
    Public Const _CMD_VALUE_KJELLBERG_START_STOP_COMMUNICATION_REL As Short = 100
    Public Const _CMD_VALUE_KJELLBERG_CHANGE_COM_PORT As Short = 101
    Public Const _CMD_VALUE_KJELLBERG_CHANGE_COM_PORT_BAUD_RATE As Short = 102
    Public Const _CMD_VALUE_KJELLBERG_ENABLE_LOG As Short = 103
    Public Const _CMD_VALUE_KJELLBERG_DISABLE_LOG As Short = 104

    'COMANDI CONTENUTI IN:
    'enum eSerial_LongDatiScambioPLC_FASTPLC_Comm
    '	START_COMMUNICATION = 100,
    '	STOP_COMMUNICATION,
    'VERSIONI del CODICE
    '	LASER_VERSION= 200,
    '	GENERATOR_VERSION,
    '	LASER_LOADER_VERSION= 1200,
    '	GENERATOR_LOADER_VERSION,
    'PARAMETRIZZAZIONE IN ARRIVO DAL PLC
    '   SETTING CUT PARAMETERS
    '	SETTING_CUT_PARAMETERS = 300,
    '	SAVE_CUT_PARAMETERS
    '   SETTING CUT FINE PARAMETERS
    '	SETTING_FINE_PARAMETERS = 400
    'STATISTICHE
    '	RESET_OCTOPUS_STATISTIC= 500
    '	ENABLE_OCTOPUS_STATISTIC
    '	DISABLE_OCTOPUS_STATISTIC
    'DEBUG
    '	CODICE DI DEBUG
    '	SEND_DATA_DEBUG= 600
    '	ENABLE_DEBUG
    '	DISABLE_DEBUG
    '	ENABLE_DEBUG_AXIS_DIGITAL_IN
    '	DISABLE_DEBUG_AXIS_DIGITAL_IN 
    '	DEBUG DEL CODICE DEL LASER
    '	ENABLE_DEBUG_LASER= 1400,
    '	DISABLE_DEBUG_LASER
    Public Const _CMD_FASTPLC_VALUE_KJELLBERG_WRITE_ALL_DATA As Short = 1000
    Public Const _CMD_FASTPLC_VALUE_KJELLBERG_WRITE_PS_DATA As Short = 1001
    Public Const _CMD_FASTPLC_VALUE_KJELLBERG_WRITE_GC_DATA As Short = 1002
    Public Const _CMD_FASTPLC_VALUE_KJELLBERG_ENABLE_PS_EQUIPMENT_CONTINOUS_MODE As Short = 1004
    Public Const _CMD_FASTPLC_VALUE_KJELLBERG_ENABLE_PS_PARAMETERS_CONTINOUS_MODE As Short = 1005
    Public Const _CMD_FASTPLC_VALUE_KJELLBERG_ENABLE_GC_EQUIPMENT_CONTINOUS_MODE As Short = 1006
    Public Const _CMD_FASTPLC_VALUE_KJELLBERG_ENABLE_GC_PARAMETERS_CONTINOUS_MODE As Short = 1007
    Public Const _CMD_FASTPLC_VALUE_KJELLBERG_ENABLE_PS_EQUIPMENT_ONESHOT_MODE As Short = 1009
    Public Const _CMD_FASTPLC_VALUE_KJELLBERG_ENABLE_PS_PARAMETERS_ONESHOT_MODE As Short = 1010
    Public Const _CMD_FASTPLC_VALUE_KJELLBERG_ENABLE_GC_EQUIPMENT_ONESHOT_MODE As Short = 1011
    Public Const _CMD_FASTPLC_VALUE_KJELLBERG_ENABLE_GC_PARAMETERS_ONESHOT_MODE As Short = 1012
    Public Const _CMD_FASTPLC_VALUE_KJELLBERG_RESET_ERRORS As Short = 1013
    Public Const _CMD_FASTPLC_VALUE_KJELLBERG_RESET_STATISTICS As Short = 1014

    'usare nSendDouble(_CMD_QUERY_)

    '#region  KJELLBERG_COMMUNICATIONS_ENABLED
    'Define for KJ_ST_COMMUNICATIONS_ENABLED Result
    Public Const KJ_STS_UNDEF As Integer = 0
    Public Const KJ_STS_IDLE As Integer = 1
    Public Const KJ_STS_LOCAL As Integer = 2

    ''' <summary>
    ''' Negative values are error states, and values from 0 upward are normal states.
    ''' </summary>
    Public Const KJ_STS_OFFLINE As Integer = -1
    Public Const KJ_STS_ERRPAR As Integer = -2
    Public Const KJ_STS_ERRGENERIC As Integer = -3

    ''' <summary>
    ''' Bits 0..15 and 31 of one status word. They are Double constants, so testing a bit needs a
    ''' conversion to an integer type first.
    ''' </summary>
    Public Const KJELLBERG_COMMUNICATIONS_ENABLED_BIT_KJELLBERG As Double = 2 ^ 0
    Public Const KJELLBERG_COMMUNICATIONS_ENABLED_BIT_PS_EQUIPMENT As Double = 2 ^ 1
    Public Const KJELLBERG_COMMUNICATIONS_ENABLED_BIT_PS_PARAMETERS As Double = 2 ^ 2
    Public Const KJELLBERG_COMMUNICATIONS_ENABLED_BIT_PS_BOSCATOTPARAMETERES As Double = 2 ^ 3
    Public Const KJELLBERG_COMMUNICATIONS_ENABLED_BIT_PS_BOSCATOTPARAMETERS_IN_MODIFY As Double = 2 ^ 4
    Public Const KJELLBERG_COMMUNICATIONS_ENABLED_BIT_PS_BOSCATOTPARAMETERS_CAN_SEND As Double = 2 ^ 5
    Public Const KJELLBERG_COMMUNICATIONS_ENABLED_BIT_GC_EQUIPMENT As Double = 2 ^ 6
    Public Const KJELLBERG_COMMUNICATIONS_ENABLED_BIT_GC_PARAMETRERS As Double = 2 ^ 7
    Public Const KJELLBERG_COMMUNICATIONS_ENABLED_BIT_GC_BOSCATOTPARAMETERS As Double = 2 ^ 8
    Public Const KJELLBERG_COMMUNICATIONS_ENABLED_BIT_GC_BOSCATOTPARAMETERS_IN_MODIFY As Double = 2 ^ 9
    Public Const KJELLBERG_COMMUNICATIONS_ENABLED_BIT_GC_BOSCATOTPARAMETERS_CAN_SEND As Double = 2 ^ 10
    Public Const KJELLBERG_COMMUNICATIONS_ENABLED_BIT_PS_EQUIPMENT_CONTINOUS_MODE As Double = 2 ^ 11
    Public Const KJELLBERG_COMMUNICATIONS_ENABLED_BIT_PS_PARAMETERS_CONTINOUS_MODE As Double = 2 ^ 12
    Public Const KJELLBERG_COMMUNICATIONS_ENABLED_BIT_GC_EQUIPMENT_CONTINOUS_MODE As Double = 2 ^ 13
    Public Const KJELLBERG_COMMUNICATIONS_ENABLED_BIT_GC_PARAMETERS_CONTINOUS_MODE As Double = 2 ^ 14
    Public Const KJELLBERG_COMMUNICATIONS_ENABLED_BIT_EXECUTED As Double = 2 ^ 15
    ''' <summary>
    ''' 2^31 = 2147483648 is above Integer's maximum. It stays exact as a Double, but converting it
    ''' to Integer overflows.
    ''' </summary>
    Public Const KJELLBERG_COMMUNICATIONS_ENABLED_BIT_TRACE As Double = 2 ^ 31

    Public Const KJELLBERG_PS_EQUIPMENT_CMD_RESULT As Integer = 1
    Public Const KJELLBERG_PS_PARAMETERS_CMD_RESULT As Integer = 6
    Public Const KJELLBERG_PS_BOSCATOTPARAMETERS_CMD_RESULT As Integer = 11
    Public Const KJELLBERG_GC_EQUIPMENT_CMD_RESULT As Integer = 16
    Public Const KJELLBERG_GC_PARAMETERS_CMD_RESULT As Integer = 21
    Public Const KJELLBERG_GC_BOSCATOTPARAMETERS_CMD_RESULT As Integer = 26

    Public nStatoSeriale_Kjellberg As Short
    Public Const IDLE_K As Short = 0
    Public Const INIZIALIZZAZIONE_START_DA_PLC_K As Short = 1
    Public Const INIZIALIZZAZIONE_START_DA_BOTTONE_K As Short = 2
    Public Const INIZIALIZZAZIONE_RUN_DA_PLC_K As Short = 3
    Public Const INIZIALIZZAZIONE_RUN_DA_BOTTONE_K As Short = 4
    Public Const INIZIALIZZAZIONE_END_DA_PLC_K As Short = 5
    Public Const INIZIALIZZAZIONE_END_DA_BOTTONE_K As Short = 6
    Public Const INIZIALIZZAZIONE_END_K As Short = 7
    ''' <summary>
    ''' The states the Send button of frmKjellberg uses: it asks for the button-driven start (2)
    ''' unless a button-driven send is already running (4), as the thermal console does.
    ''' </summary>
    Public Enum STATI_LINEA_KJELLBERG As Short
        INVIA_INFO_PARAMETRI = INIZIALIZZAZIONE_START_DA_BOTTONE_K
        IN_INIZIALIZZAZIONE_K = INIZIALIZZAZIONE_RUN_DA_BOTTONE_K
    End Enum
    Public Enum CMD_K As Short
        INFO_PARAMETRI_PROCESSO_49 = 49
    End Enum

    'POLLING BUFFER TEST/PURGING
    Public Const POLLING_PURGING_WAIT_START_K As Short = 8
    Public Const POLLING_PURGING_IN_PROGRESS_K As Short = 9
    Public Const POLLING_PURGING_ENDED_K As Short = 10

    'POLLING K1
    Public Const POLLING_STATUS_START_K As Short = 11
    Public Const POLLING_STATUS_RUN_K As Short = 12
    Public Const POLLING_STATUS_END_K As Short = 13

    Public Const DA_STOPPARE_K As Short = 14

    'VARIABILI PER  UTILIZZO LINEA SERIALE K1
    Public bInitError_K As Boolean = False 'TRUE= ERRORE --> va ad alterare la sequenza di inizializzazione
    Public nCommandsToSend_K As Short = 0 'contiene il numero dei comandi da inviare
    Public nBytesToSend_K As Short = 0 'contiene il numero dei bytes da inviare




    Public Sub Memorizza_GetEquipment_PS()
        'SteP 3.1: GET EQUIPMENT WAIT
        'IN ARRIVO GETPSEQUIPMENT
        ReDim Preserve nSendDouble(0)

        With tComandiDaInviare_Kjellberg
            Dim cDoubleData As Decimal
            Dim nComando As Integer

            nComando = .pFree
            .tComando(nComando).nComandoDaInviare = _CMD_FASTPLC_VALUE_KJELLBERG_ENABLE_PS_EQUIPMENT_ONESHOT_MODE
            .tComando(nComando).nBitEsitoDaTestare = KJELLBERG_COMMUNICATIONS_ENABLED_BIT_PS_EQUIPMENT
            .tComando(nComando).nBitEsitoDaTestare1 = 0
            .tComando(nComando).nOffsetResultDaTestare = KJELLBERG_PS_EQUIPMENT_CMD_RESULT
            .tComando(nComando).nOffsetResultDaTestare1 = 0
            ' A query payload is one element. The TX log prints only the command name for it.
            ReDim .tComando(nComando).dComando(0)
            ReadTimerMilliSec(cDoubleData)
            .tComando(nComando).cTimeTX = cDoubleData
            .tComando(nComando).cTimeRX = 0
            ' 1 marks the slot as filled. InitBufferCircolare_Kjellberg resets it to 0.
            .tComando(nComando).iStatus = 1
            ' Slots run 1..300. After slot 300 the free pointer wraps to 1. The 300 must match the
            ' loop bound in InitBufferCircolare_Kjellberg.
            If .pFree = 300 Then
                .pFree = 1
            Else
                .pFree += 1
            End If
            ' The count is raised with no check against pToDo.
            .nComandiPresenti += 1
        End With
    End Sub

    Public Sub Memorizza_GetEquipment_GAC()
        'IN ARRIVO GETGCEQUIPMENT
        ReDim Preserve nSendDouble(0)

        With tComandiDaInviare_Kjellberg
            Dim cDoubleData As Decimal
            Dim nComando As Integer

            nComando = .pFree
            .tComando(nComando).nComandoDaInviare = _CMD_FASTPLC_VALUE_KJELLBERG_ENABLE_GC_EQUIPMENT_ONESHOT_MODE
            .tComando(nComando).nBitEsitoDaTestare = KJELLBERG_COMMUNICATIONS_ENABLED_BIT_GC_EQUIPMENT
            .tComando(nComando).nBitEsitoDaTestare1 = 0
            ' This bit constant's value is 2^4 = 16, the same number as
            ' KJELLBERG_GC_EQUIPMENT_CMD_RESULT. Changing the bit constant changes this offset.
            .tComando(nComando).nOffsetResultDaTestare = KJELLBERG_COMMUNICATIONS_ENABLED_BIT_PS_BOSCATOTPARAMETERS_IN_MODIFY
            .tComando(nComando).nOffsetResultDaTestare1 = 0
            ReDim .tComando(nComando).dComando(0)
            ReadTimerMilliSec(cDoubleData)
            .tComando(nComando).cTimeTX = cDoubleData
            .tComando(nComando).cTimeRX = 0
            .tComando(nComando).iStatus = 1
            If .pFree = 300 Then
                .pFree = 1
            Else
                .pFree += 1
            End If
            .nComandiPresenti += 1
        End With
    End Sub

    Public Sub Memorizza_SetParameters_ALL(ByRef bDaPLC As Boolean)
        Dim tDatiProcessi_K As DATI_PROCESSI_ID_K
        Dim nIndiceDb8 As Short
        Dim cDoubleData As Decimal
        Dim nComando As Integer

        Dim nNumberMemorizeData As Integer = 15

        tDatiProcessi_K.Initialize()

        Dim sFunzH As String
        Dim nFunzionH As Integer
        If bDaPLC = True Then
            sFunzH = VB6.Format("H" & IN_FUNZIONE_H, "000000")
            nFunzionH = CShort(Mid(sFunzH, 2))
        Else
            ' Generator indexes are 1-based and the array is 0-based. An index of 0 goes out of
            ' range. CUShort accepts up to 65535, but CShort on the PLC path stops at 32767.
            nFunzionH = CUShort(tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sFunzioneH)
            ' On this path sFunzH is the bare number. On the PLC path it keeps the leading "H",
            ' and that form is what gets stored in the queued command.
            sFunzH = nFunzionH
        End If
        LoadProcessParametersCutUSR_Kjellberg(nFunzionH, tDatiProcessi_K, nIndiceDb8) 'ok qui viene valorizzato il Db8

        ' 16 values, indices 0..15. With the layout used in InviaMessaggio_Kjellberg, 0..6 are
        ' sent as PS data and 7..15 as GAC data.
        ReDim Preserve nSendDouble(nNumberMemorizeData)
        With tDatiProcessi_K.sHeader
            nSendDouble(0) = .sCuttingCurrent
            nSendDouble(1) = 0
            nSendDouble(2) = .sCornerCurrent
            nSendDouble(3) = 0
            nSendDouble(4) = 0
            ' Slopes are divided by 10 before sending, e.g. a stored 25 is sent as 2.5.
            nSendDouble(5) = .sUpSlope / 10
            nSendDouble(6) = .sDownSlope / 10
            nSendDouble(7) = .sGasCode_D
            nSendDouble(8) = .PlasmaGasPG1
            nSendDouble(9) = .PlasmaGasPG2
            nSendDouble(10) = .PlasmaGasPG3
            nSendDouble(11) = .sSwirlGasWG1
            nSendDouble(12) = .sSwirlGasWG2
            nSendDouble(13) = .sSpecialCode_D
            ' Index 14 repeats the cutting current of index 0, so the value lands in the GAC block
            ' as well as the PS block.
            nSendDouble(14) = .sCuttingCurrent
            nSendDouble(15) = .sCuttingPressure
        End With

        With tComandiDaInviare_Kjellberg
            nComando = .pFree
            .tComando(nComando).nComandoDaInviare = _CMD_FASTPLC_VALUE_KJELLBERG_WRITE_ALL_DATA
            .tComando(nComando).nBitEsitoDaTestare = KJELLBERG_COMMUNICATIONS_ENABLED_BIT_PS_BOSCATOTPARAMETERES
            .tComando(nComando).nBitEsitoDaTestare1 = KJELLBERG_COMMUNICATIONS_ENABLED_BIT_GC_BOSCATOTPARAMETERS
            .tComando(nComando).nOffsetResultDaTestare = KJELLBERG_PS_BOSCATOTPARAMETERS_CMD_RESULT
            .tComando(nComando).nOffsetResultDaTestare1 = KJELLBERG_GC_BOSCATOTPARAMETERS_CMD_RESULT
            ' The payload is copied into the slot, so later ReDim of nSendDouble by another
            ' Memorizza_ routine leaves queued data unchanged.
            .tComando(nComando).dComando = VB6.CopyArray(nSendDouble)
            ReadTimerMilliSec(cDoubleData)
            .tComando(nComando).cTimeTX = cDoubleData
            .tComando(nComando).cTimeRX = 0
            .tComando(nComando).iStatus = 1
            .tComando(nComando).sFunzH = sFunzH
            If .pFree = 300 Then
                .pFree = 1
            Else
                .pFree += 1
            End If
            .nComandiPresenti += 1
        End With
    End Sub

    Public Sub Memorizza_GetParameters_PS()
        ReDim Preserve nSendDouble(0)

        'INVIO GETPSPARAMETERS
        With tComandiDaInviare_Kjellberg
            Dim cDoubleData As Decimal
            Dim nComando As Integer

            nComando = .pFree
            .tComando(nComando).nComandoDaInviare = _CMD_FASTPLC_VALUE_KJELLBERG_ENABLE_PS_PARAMETERS_ONESHOT_MODE
            .tComando(nComando).nBitEsitoDaTestare = KJELLBERG_COMMUNICATIONS_ENABLED_BIT_PS_BOSCATOTPARAMETERES
            .tComando(nComando).nBitEsitoDaTestare1 = 0
            .tComando(nComando).nOffsetResultDaTestare = KJELLBERG_PS_PARAMETERS_CMD_RESULT
            .tComando(nComando).nOffsetResultDaTestare1 = 0
            ReadTimerMilliSec(cDoubleData)
            .tComando(nComando).cTimeTX = cDoubleData
            .tComando(nComando).cTimeRX = 0
            .tComando(nComando).iStatus = 1
            If .pFree = 300 Then
                .pFree = 1
            Else
                .pFree += 1
            End If
            .nComandiPresenti += 1
        End With
    End Sub

    Public Sub Memorizza_GetParameters_GAC()
        '	INVIO GETGCPARAMETERS
        ReDim Preserve nSendDouble(0)
        With tComandiDaInviare_Kjellberg
            Dim cDoubleData As Decimal
            Dim nComando As Integer


            nComando = .pFree
            .tComando(nComando).nComandoDaInviare = _CMD_FASTPLC_VALUE_KJELLBERG_ENABLE_GC_PARAMETERS_ONESHOT_MODE
            .tComando(nComando).nBitEsitoDaTestare = KJELLBERG_COMMUNICATIONS_ENABLED_BIT_GC_BOSCATOTPARAMETERS
            .tComando(nComando).nBitEsitoDaTestare1 = 0
            .tComando(nComando).nOffsetResultDaTestare = KJELLBERG_GC_PARAMETERS_CMD_RESULT
            .tComando(nComando).nOffsetResultDaTestare1 = 0
            ReadTimerMilliSec(cDoubleData)
            .tComando(nComando).cTimeTX = cDoubleData
            .tComando(nComando).cTimeRX = 0
            .tComando(nComando).iStatus = 1
            If .pFree = 300 Then
                .pFree = 1
            Else
                .pFree += 1
            End If
            .nComandiPresenti += 1
        End With
    End Sub

    Public Sub GetInfoEquipVersion_Kjellberg()
        Dim nIndexFC As Integer        'Indice del generatore indagato: 1= PRINCIPALE, 2= BACK UP
        'INSERIRE MEMORIZZAZIONE COMANDI
        For nIndexFC = 1 To 2
            ' Each present generator queues two queries, so at most four slots are used per call.
            If tArrayGeneratori_Kjellberg(nIndexFC - 1).bPresente = True Then
                Memorizza_GetEquipment_PS()
                Memorizza_GetEquipment_GAC()
            End If
        Next nIndexFC
    End Sub

    Function MemAndSendDatiToCncAndGeneratore_Kjellberg(ByRef bDaPLC As Boolean) As Boolean

        Dim tDatiProcessi_K As DATI_PROCESSI_ID_K
        Dim nIndiceDb8 As Short
        Dim sFunzH As String
        Dim nFunzH As Short
        Dim nErr As Short
        Dim dOut() As Double
        Dim oOut


        'YK = Kjellberg Contour Cut Cfg2 Prima Commessa U
        'YL = Kjellberg Contour Cut Cfg2 Numero	U

        tDatiProcessi_K.Initialize()

        If bDaPLC Then
            sFunzH = VB6.Format("H" & IN_FUNZIONE_H, "000000") 'Kjellberg: 'Cut Param Num Del Profilo a CN; molplicare per 1
            ' Mid from position 2 drops the leading "H". CShort raises an overflow for values
            ' above 32767.
            nFunzH = CShort(Mid(sFunzH, 2)) 'base 16
        Else
            'lancio in manuale
            nFunzH = CUShort(tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sFunzioneH)
        End If

        ' If the process parameters cannot be loaded, nothing is written and nothing is queued.
        If LoadProcessParametersCutUSR_Kjellberg(nFunzH, tDatiProcessi_K, nIndiceDb8) = False Then
            MemAndSendDatiToCncAndGeneratore_Kjellberg = (False)
        Else
            'Ok I dati arrivano al CNC di default siano trasmessi tutti,
            'vale a dire sia i dati di GC che quelli di PS

            ReDim dOut(Generali.KjellbergContourCut_Numero_U - 1) 'vedi alarm index
            ' CopyArray gives an Object holding a copy, which is indexed late-bound below (Option
            ' Strict Off). KjellbergContourCut_Numero_U must be at least 6 for indices 0..5.
            oOut = VB6.CopyArray(dOut)
            With tDatiProcessi_K.sHeader

                oOut(0) = .sThickness
                oOut(1) = .sCuttingSpeed_Quality
                oOut(2) = .sCuttingSpeedHole
                oOut(3) = .sKerf_Quality
                oOut(4) = .sKerfHole
                oOut(5) = .sDownSlope
            End With
            'YK = Kjellberg Contour Cut Cfg2 Prima Commessa U
            'YL = Kjellberg Contour Cut Cfg2 Numero	U
            Dim nErrWrite As Short
            Try
                nErrWrite = PlcArea.UFloatWrite(Generali.KjellbergContourCut_Prima_U, oOut, Generali.KjellbergContourCut_Numero_U)
            Catch ex As Exception
                frmTrace1.ShowTrace("Errore scrivendo variabili " & "U120...U125: " & ex.Message)
                MemAndSendDatiToCncAndGeneratore_Kjellberg = False
                Exit Function
            End Try

            '120: 'KjellBerg-Velocita  Cn m/min (Float)
            '121: 'KjellBerg-Distanza  Ugello Pezzo [mm]
            '122: 'KjellBerg-Tempo Inserzione Arco Cn.[sec.]
            '123: 'KjellBerg-Ritardo inserzione Comando HCS.[msec.]
            '124: 'KjellBerg-Ritardo movimento Comando HCS.[msec.]        
            '125: 'KjellBerg-Altezza_di_Taglio_HCS [mm]
            '126: 'KjellBerg-Altezza Accensione HCS [mm]
            '127: 'KjellBerg-Altezza addizionale HCS [mm]
            '128: 'KjellBerg-Default Tensione Arco [V]
            '129: 'KjellBerg-Default Corrente Arco [A]
            '130: 'KjellBerg-Spessore
            ReDim dOut(Generali.PlasmaWriteFloatNumeroU_CUT - 1)
            ' Indices up to 16 are assigned below, so PlasmaWriteFloatNumeroU_CUT must be at least
            ' 17, or these assignments throw. The elements are Doubles, so a text converts in the
            ' current locale: decimals go in with the locale's separator (AggiornaPunto).
            oOut = VB6.CopyArray(dOut)
            oOut(0) = tDatiProcessi_K.sHeader.sCuttingSpeed_Quality
            oOut(1) = tDatiProcessi_K.sHeader.sKerf_Quality
            oOut(2) = tDatiProcessi_K.sHeader.sPierceTime
            oOut(3) = Utility.AggiornaPunto(tDatiProcessi_K.sHeader.sRitardoInserzioneHCS)
            oOut(4) = Utility.AggiornaPunto(tDatiProcessi_K.sHeader.sRitardoMovimentoHCS)
            oOut(5) = tDatiProcessi_K.sHeader.sCuttingHeight
            oOut(6) = tDatiProcessi_K.sHeader.sIgnitionHeight
            oOut(7) = tDatiProcessi_K.sHeader.sAdditionalHeight
            oOut(8) = tDatiProcessi_K.sHeader.sCuttingVoltage
            oOut(9) = tDatiProcessi_K.sHeader.sCuttingCurrent
            oOut(10) = Utility.AggiornaPunto(tDatiProcessi_K.sHeader.sThickness)
            '-- KjellbergUscite
            '139: 'Kjellberg Electric Condenser
            '140: 'Kjellberg Proc Param PLC Present Current A
            '141: 'Kjellberg Proc Param PLC Present Voltage V
            'funzione <<GetGCEquipmentData>>
            '142: 'Kjellberg PS Equipment Data PS Enable
            '143: 'Kjellberg PS Equipment Data Error Code
            '144: 'Kjellberg PS Equipment Data Equipment
            '145: 'Kjellberg PS Equipment Data SW Version
            'funzione <<GetGCParamsData>>
            '146: 'Kjellberg GC Parameters Data Error
            '147: 'Kjellberg GC Parameters Data Error Code
            oOut(11) = 0 'Kjellberg Electric Condenser
            oOut(12) = 0 'Kjellberg Proc Param PLC Present Current A
            oOut(13) = 0 'Kjellberg Proc Param PLC Present Voltage V
            oOut(14) = 0 'Kjellberg PS Equipment Data PS Enable
            oOut(15) = 0 'Kjellberg PS Equipment Data Error Code
            oOut(16) = 0 'Kjellberg PS Equipment Data Equipment

            nErr = -1
            ' Unlike the first write, this one is not in a Try. An exception here leaves the
            ' function before the generator state below is updated and before SET_ALL is queued.
            nErr = PlcArea.UFloatWrite(Generali.PlasmaWriteFloatPrimaU_CUT, oOut, Generali.PlasmaWriteFloatNumeroU_CUT)

            Dim nIndiceGen As Short

            If bDaPLC Then
                nIndiceGen = IN_TECNOLOGIA_DATI
            Else
                nIndiceGen = IndexGeneratoreAttuale
            End If
            MemAndSendDatiToCncAndGeneratore_Kjellberg = True
            ' With communications configured and the option present, parameters are only queued
            ' here, so bInizializzato is cleared. Otherwise nothing is queued and the generator is
            ' marked initialized at once.
            If bComunicazioniConfigurate And bOpzDbtFullPresente Then
                tArrayGeneratori_Kjellberg(nIndiceGen - 1).bInizializzato = False
                ' sFunzioneH is stored before Memorizza_SetParameters_ALL runs. On the manual path
                ' that routine reads it back to reload the same process, so keep this order.
                tArrayGeneratori_Kjellberg(nIndiceGen - 1).sFunzioneH = CStr(nFunzH)
                ' This reloads the process parameters itself instead of reusing tDatiProcessi_K.
                Memorizza_SetParameters_ALL(bDaPLC)
            Else
                tArrayGeneratori_Kjellberg(nIndiceGen - 1).bInizializzato = True
                tArrayGeneratori_Kjellberg(nIndiceGen - 1).sFunzioneH = CStr(nFunzH)
            End If

        End If
    End Function

    Public Sub InviaMessaggio_Kjellberg()

        '	SETTING_DATA_OF_PS = 312,
        '	SETTING_DATA_OFF_GAC = 314,
        Dim cDoubleData As Decimal
        Dim nDimDati_nMemorizeData As Short
        Dim dTempOut() As Double
        Dim nErr As Short
        Dim dTempArr() As Double
        Dim oTempOut

        With tComandiDaInviare_Kjellberg
            ' The log uses this copy, taken before the writes, of the payload of slot pToDo. This
            ' routine never moves pToDo.
            dTempOut = VB6.CopyArray(.tComando(.pToDo).dComando) 'ok
            ReadTimerMilliSec(cDoubleData)
            ' The send time replaces the time stamped when the command was queued.
            .tComando(.pToDo).cTimeTX = cDoubleData
            If .tComando(.pToDo).nComandoDaInviare = _CMD_FASTPLC_VALUE_KJELLBERG_WRITE_ALL_DATA Then
                Dim nIdx
                Dim i As Integer
                nIdx = 0
                For i = 0 To UBound(tAreeR.TxPS.Dati)
                    tAreeR.TxPS.Dati(i) = .tComando(.pToDo).dComando(nIdx)
                    nIdx += 1
                Next

                ReDim dTempArr(UBound(tAreeR.TxPS.Dati))
                oTempOut = VB6.CopyArray(dTempArr)
                For nIdx = 0 To UBound(tAreeR.TxPS.Dati)
                    oTempOut(nIdx) = tAreeR.TxPS.Dati(nIdx)
                Next

                Try
                    ' The PS block goes at offset 80 and the GAC block at offset 87. So PS fills 7
                    ' values (80..86), matching the log split after index 6 in
                    ' VisualizzaDatiSpediti_Kjellberg.
                    nErr = CncArea.RDoubleWrite(KjellbergScambio_Prima_R + 80, oTempOut, UBound(tAreeR.TxPS.Dati) + 1) 'R = Kjellberg Scambio Prima R (Int) 'da 100 byte
                Catch ex As Exception
                    frmTrace1.ShowTrace("Errore RDoubleWrite: " & ex.Message)
                    Exit Sub
                End Try

                nIdx = 0
                For i = 0 To UBound(tAreeR.TxGAC.Dati)
                    ' GAC values start in dComando right after the PS block. dComando must hold at
                    ' least (UBound(TxPS.Dati)+1) + (UBound(TxGAC.Dati)+1) elements, or this read
                    ' goes out of range.
                    tAreeR.TxGAC.Dati(i) = .tComando(.pToDo).dComando(nIdx + UBound(tAreeR.TxPS.Dati) + 1)
                    nIdx += 1
                Next


                ReDim dTempArr(UBound(tAreeR.TxGAC.Dati))
                oTempOut = VB6.CopyArray(dTempArr)
                For nIdx = 0 To UBound(tAreeR.TxGAC.Dati)
                    oTempOut(nIdx) = tAreeR.TxGAC.Dati(nIdx)
                Next
                Try
                    ' 87 = 80 + 7. If TxPS.Dati changes size, this offset and the split in the log
                    ' must change with it.
                    nErr = CncArea.RDoubleWrite(KjellbergScambio_Prima_R + 87, oTempOut, UBound(tAreeR.TxGAC.Dati) + 1) 'R = Kjellberg Scambio Prima R (Int) 'da 100 byte
                Catch ex As Exception
                    frmTrace1.ShowTrace("Errore RDoubleWrite: " & ex.Message)
                    Exit Sub
                End Try
            End If
            ' Index 5 and offset +5 below equal _CMD_. This is where the command code travels.
            tAreeR.Flag.Dati(5) = .tComando(.pToDo).nComandoDaInviare
            ReDim dTempArr(0)
            oTempOut = VB6.CopyArray(dTempArr)
            oTempOut(0) = tAreeR.Flag.Dati(5)
            Try
                ' The command code is written after the data blocks, so a SET_ALL's data is
                ' already in the R area when the command value changes.
                nErr = CncArea.RDoubleWrite(KjellbergScambio_Prima_R + 5, oTempOut, 1) 'R = Kjellberg Scambio Prima R (Int)
            Catch ex As Exception
                frmTrace1.ShowTrace("Error writing data: " & ex.Message)
                Exit Sub
            End Try

            Call VisualizzaDatiSpediti_Kjellberg(.tComando(.pToDo).nComandoDaInviare, dTempOut)

        End With

        nDimDati_nMemorizeData = UBound(dTempOut) + 1
    End Sub
    Public Sub InitBufferCircolare_Kjellberg()

        Dim i As Short
        With tComandiDaInviare_Kjellberg
            .pFree = 1
            .pToDo = 1 'Indica il primo da fare
            .nComandiPresenti = 0
            ' Slot 0 is never initialized or used. Both pointers start at 1.
            For i = 1 To 300
                .tComando(i).iStatus = 0 : .tComando(i).nGeneratore = 0
                ReDim .tComando(i).dComando(0)
                .tComando(i).cTimeTX = 0 'Init time
                .tComando(i).cTimeRX = 0 'Init time
                .tComando(i).nComandoDaInviare = 0
                .tComando(i).nBitEsitoDaTestare = 0
                .tComando(i).nBitEsitoDaTestare1 = 0
                .tComando(i).nOffsetResultDaTestare = 0
                .tComando(i).nOffsetResultDaTestare1 = 0
            Next i
            ' The trace fields are refreshed only while the form is visible.
            If frmTrace1.Visible Then
                frmTrace1.txtFree.Text = CStr(.pFree)
                frmTrace1.txtToDo.Text = CStr(.pToDo)
                frmTrace1.txtNC.Text = CStr(.nComandiPresenti)
            End If
        End With
    End Sub


    ''' <summary>
    ''' This parameter shadows the module-level nSendDouble. Here it is the payload copy of the slot
    ''' being sent.
    ''' </summary>
    Public Sub VisualizzaDatiSpediti_Kjellberg(ByRef dCmd As Double, ByRef nSendDouble() As Double)
        Dim sCommand As String
        Dim sOut As String
        Dim i As Integer
        Dim sCR As String
        Dim s As String
        Select Case dCmd
            Case _CMD_FASTPLC_VALUE_KJELLBERG_WRITE_ALL_DATA
                sCommand = "SET_ALL"
            Case _CMD_FASTPLC_VALUE_KJELLBERG_ENABLE_GC_EQUIPMENT_ONESHOT_MODE
                sCommand = "GET_GCE"
                'KJELLBERG_GC_EQUIPMENT_CMD_RESULT = 16
            Case _CMD_FASTPLC_VALUE_KJELLBERG_ENABLE_PS_EQUIPMENT_ONESHOT_MODE
                sCommand = "GET_PSE"
                'KJELLBERG_PS_EQUIPMENT_CMD_RESULT = 1
            Case _CMD_FASTPLC_VALUE_KJELLBERG_ENABLE_PS_PARAMETERS_ONESHOT_MODE
                sCommand = "GET_PSP"
                'KJELLBERG_PS_PARAMETERS_CMD_RESULT = 6
            Case _CMD_FASTPLC_VALUE_KJELLBERG_ENABLE_GC_PARAMETERS_ONESHOT_MODE
                sCommand = "GET_GCP"
                'KJELLBERG_GC_PARAMETERS_CMD_RESULT = 21
            Case Else
                sCommand = "???_???"
        End Select

        s = sCommand
        sCommand = sCommand & " "
        ' Example log line: "TX: SET_ALL  PS=  v0 ... v6 - GAC=  v7 ... v15". The double spaces
        ' come from the concatenations.
        If s = "SET_ALL" Then
            sCommand = sCommand & " PS= "
        End If

        If s = "SET_ALL" Then
            For i = 0 To UBound(nSendDouble)
                sOut = CStr(nSendDouble(i))
                sCommand = sCommand & " " & sOut
                ' The marker after index 6 marks where the GAC block starts, at offset 87 in the R
                ' area.
                If i = 6 Then
                    sCommand = sCommand & " - GAC= "
                End If
            Next i
        Else
            sCommand = sCommand
        End If


        sCR = "TX: " & sCommand
        Generali.frmTrace1.ShowTrace(sCR)

    End Sub

    Public Sub VisualizzaDatiRicevuti_Kjellberg(ByRef dCMD As Double)

        Dim sCanale As String
        Dim sOut As String
        Dim i As Integer
        Dim sCR As String

        Select Case dCMD
            Case _CMD_FASTPLC_VALUE_KJELLBERG_ENABLE_PS_EQUIPMENT_ONESHOT_MODE
                sCanale = "GET PSE"
                '       KJELLBERG_PS_EQUIPMENT_DATA_EQUIPMENT = 14
                '       KJELLBERG_PS_EQUIPMENT_DATA_SW_VER = 15
                For i = 0 To 1
                    ' Reads 2 values, so RxPSE.Dati needs at least 2 elements. The same holds for
                    ' RxGCE below.
                    sOut = CStr(tAreeR.RxPSE.Dati(i))
                    sCanale = sCanale & " " & sOut
                Next i
            Case _CMD_FASTPLC_VALUE_KJELLBERG_ENABLE_GC_EQUIPMENT_ONESHOT_MODE
                sCanale = "GET GCE"
                '       KJELLBERG_GC_EQUIPMENT_DATA_EQUIPMENT = 41
                '       KJELLBERG_GC_EQUIPMENT_DATA_SW_VER = 42
                For i = 0 To 1
                    sOut = CStr(tAreeR.RxGCE.Dati(i))
                    sCanale = sCanale & " " & sOut
                Next i
            Case _CMD_FASTPLC_VALUE_KJELLBERG_ENABLE_PS_PARAMETERS_ONESHOT_MODE
                sCanale = "GET PSP"
                'KJELLBERG_CONDITION_OF_PS = 26
                For i = 0 To 17
                    ' Reads 18 values, so RxPSP.Dati needs at least 18 elements.
                    sOut = CStr(tAreeR.RxPSP.Dati(i))
                    sCanale = sCanale & " " & sOut
                Next i
            Case _CMD_FASTPLC_VALUE_KJELLBERG_ENABLE_GC_PARAMETERS_ONESHOT_MODE  'KJELLBERG_GC_PARAMETERS_CMD_RESULT = 21
                sCanale = "GET GCP"
                'KJELLBERG_CONDITION_OF_GAC = 52
                For i = 0 To 11
                    ' Reads 12 values, so RxGCP.Dati needs at least 12 elements.
                    sOut = CStr(tAreeR.RxGCP.Dati(i))
                    sCanale = sCanale & " " & sOut
                Next i
            Case _CMD_FASTPLC_VALUE_KJELLBERG_WRITE_ALL_DATA
                sCanale = "SET_ALL"
            Case Else
                sCanale = "???_???"
        End Select


        sCR = "RX: " & sCanale
        Call frmTrace1.ShowTrace(sCR)

    End Sub

End Module
