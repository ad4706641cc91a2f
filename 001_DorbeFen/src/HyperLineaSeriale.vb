' Builds, sends, checks and decodes framed ASCII commands for plasma generators over a serial
' port, using the MSComm control on frmPlasmaHyper1. InviaMessaggio_Hyper reads the command code
' of the current queue entry (tComandiDaInviare_Hyper.tComando(pToDo)) and calls the matching
' Send_ routine. That routine guards against re-entry with bInvioInCorso, fills a data array and
' calls ComponiInviaMessaggio_Hyper. ComponiInviaMessaggio_Hyper frames the message, sets the
' expected reply length, writes it, waits for the output buffer to drain, and marks the entry as
' sent. The reply held in the entry's sRisposta is checked by VerificaMsgDiRisposta and decoded by
' AnalizzaMessaggioRicevuto_Hyper, which updates tDiag_H, the OUT_ status globals and the form
' controls. OpenPort_Hyper applies the ComHyper settings to the port.
Option Compare Text
Option Explicit On

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

''' <summary>
''' Every string comparison in this module, including Select Case on command codes and the
''' exact-reply checks, is case-insensitive because of Option Compare Text.
''' </summary>
Module HyperLineaSeriale
    ''' <summary>
    ''' Port settings read by OpenPort_Hyper. They must be filled before the first send, because
    ''' ComponiInviaMessaggio_Hyper opens the port on demand.
    ''' </summary>
    Public ComHyper As PortParam
    Private Const TimRIC As Integer = 1000
    ''' <summary>
    ''' Frame delimiters. They are not counted in the checksum, and VerificaMsgDiRisposta rejects
    ''' any reply that does not start with STX_H and end with ETX_H.
    ''' </summary>
    Public Const STX_H As String = ">"
    Public Const ETX_H As String = "<"

    ' MESSAGGI NEL FORMATO HYPERTHERM
    ' Ogni comando e' cosi' strutturato:
    '	">" + Comando + dati da inviare + checksum (Hex della somma dei caratteri da Comando fino a dati, Mod 256) + "<"
    ' Il generatore ritorna gli stessi campi se il comando e' stato accettato,
    ' altrimenti sono previsti 2 messaggi di errore (ErrCRC, ErrCMD).

    Public Const Cmd_SLEEP = "086"
    ''' <summary>
    ''' Each command code is three ASCII digits. The code opens the message body and its characters
    ''' count toward the checksum.
    ''' </summary>
    Public Const Cmd_WAKE = "085"
    Public Const Cmd_HELLO = "000"
    Public Const Cmd_GET_PS_INFO = "079"
    Public Const Cmd_SET_ALL_PARAMETERS = "095"
    Public Const Cmd_SYSTEM_RESET = "068"
    Public Const Cmd_CLEAR_WARNINGS = "131"
    Public Const Cmd_GAS_PREFLOW_TEST_START = "064"
    Public Const Cmd_GAS_PREFLOW_TEST_STOP = "065"
    Public Const Cmd_GAS_CUTFLOW_TEST_START = "066"
    Public Const Cmd_GAS_CUTFLOW_TEST_STOP = "067"
    Public Const Cmd_MANUAL_PUMP_CONTROL = "071"
    Public Const Cmd_GET_STATE = "002"
    Public Const Cmd_LAST_ERROR = "003"
    Public Const Cmd_READ_GAS_PRESSURES = "094"
    Public Const Cmd_READ_CORNER_CURRENT = "097"
    Public Const Cmd_GET_GAS_FLOWS = "099"
    Public Const Cmd_GET_CONTROL_DATA = "100"
    Public Const Cmd_GET_TIMER_COUNTER = "125"
    Public Const Cmd_READ_COOLANT_PRESSURE = "132"
    Public Const Cmd_READ_ERROR_LOG = "134"

    ''' <summary>
    ''' Error replies carry these codes with no data. Their whole frames are "&gt;50095&lt;" and
    ''' "&gt;50196&lt;": 53+48+48 = 149 = &amp;H95 and 53+48+49 = 150 = &amp;H96.
    ''' VerificaMsgDiRisposta matches those exact frames.
    ''' </summary>
    Public Const ErrCRC = "500"
    Public Const ErrCMD = "501"

    ''' <summary>
    ''' Used both as a queue-entry status (Send_SLEEP sets it after sending) and as the generator
    ''' state value tested in Send_MANUAL_PUMP_CONTROL; GET_PS_INFO decoding also tests the state
    ''' against the literal 3.
    ''' </summary>
    Public Const IDLE2 As Short = 3

    Public bEndTimeOut As Boolean

    ''' <summary>
    ''' sMsg receives the framed message. The send goes ahead only when the low nibble of
    ''' IN_STATO_GEN has some bit set. The opened port carries the reply, which is not read here.
    ''' </summary>
    Public Sub ComponiInviaMessaggio_Hyper(ByRef IdCommand As String, ByRef sDati() As String, ByRef bAspettaRisposta As Boolean, ByRef sMsg As String, ByRef sRisposta As String)

        Dim I As Short
        Dim numchar As Short
        Dim outstr As String
        Dim iValCheck As Short
        Dim LenCheck As String
        Dim sCorpo As String
        Dim sCmdName As String
        Dim nLen As Short
        Dim cTempoTX As Decimal

        sCmdName = ""
        'ritorna non appena ha mandato il comando

        If (IN_STATO_GEN And &HF) Then 'altrimenti non c'è energia che arriva non ce l'ho
            ' The port is opened lazily on the first send.
            If frmPlasmaHyper1.MSComm.PortOpen = False Then
                If OpenPort_Hyper() = False Then
                    ' If the port cannot be opened, the form is closed and End stops the whole
                    ' application, so no send can proceed on a closed port.
                    frmPlasmaHyper1.Close()
                    End
                End If
            End If
        Else
            ' With no low-nibble bit set in IN_STATO_GEN, nothing is sent and the queue entry's
            ' status and cTimeTX stay unchanged.
            Return
        End If

        sCorpo = ""
        iValCheck = 0
        LenCheck = "00"

        sCorpo = sCorpo & IdCommand

        Select Case IdCommand
            Case Cmd_SLEEP
                sCmdName = "SLEEP"
                ' nLen is the full length of the expected reply, delimiters and checksum included.
                ' It becomes RThreshold below. SLEEP uses 0, and an MSComm RThreshold of 0 raises
                ' no receive event.
                nLen = 0

            Case Cmd_WAKE
                sCmdName = "WAKE"
                ' 11 = ">" + 3 code digits + 4 data digits + 2 checksum digits + "<". An echo with
                ' one data character, like ">0951CF<", gives the 8 used by several commands.
                nLen = 11
                ' The generator number is padded to four digits, so "1" is sent as "0001".
                sCorpo = sCorpo & VB6.Format(sDati(0), "0000")

            Case Cmd_HELLO
                sCmdName = "HELLO"
                nLen = 80

            Case Cmd_SYSTEM_RESET
                sCmdName = "SYSTEM_RESET"
                nLen = 8

            Case Cmd_CLEAR_WARNINGS
                sCmdName = "CLEAR_WARNINGS"
                nLen = 8

            Case Cmd_GET_PS_INFO
                sCmdName = "GET_PS_INFO"
                nLen = 83

            Case Cmd_SET_ALL_PARAMETERS
                sCmdName = "SET_ALL_PARAMETERS"
                nLen = 8

                ' Values are joined with single spaces and no trailing space; {"a","b","c"} gives
                ' "095a b c".
                For I = 0 To UBound(sDati)
                    sCorpo = sCorpo & sDati(I)
                    If I < UBound(sDati) Then
                        sCorpo = sCorpo & " "
                    End If
                Next

            Case Cmd_GAS_PREFLOW_TEST_START
                sCmdName = "GAS_PREFLOW_TEST_START"
                nLen = 8

            Case Cmd_GAS_PREFLOW_TEST_STOP
                sCmdName = "GAS_PREFLOW_TEST_STOP"
                nLen = 8

            Case Cmd_GAS_CUTFLOW_TEST_START
                sCmdName = "GAS_CUTFLOW_TEST_START"
                nLen = 8

            Case Cmd_GAS_CUTFLOW_TEST_STOP
                sCmdName = "GAS_CUTFLOW_TEST_STOP"
                nLen = 8

            Case Cmd_MANUAL_PUMP_CONTROL
                sCmdName = "MANUAL_PUMP_CONTROL"
                nLen = 8
                ' Only element 0 is appended, with no separator; Send_MANUAL_PUMP_CONTROL puts "1"
                ' or "0" there.
                sCorpo = sCorpo & sDati(0)

            Case Cmd_READ_GAS_PRESSURES
                sCmdName = "READ_GAS_PRESSURES"
                nLen = 62

            Case Cmd_READ_CORNER_CURRENT
                sCmdName = "READ_CORNER_CURRENT"
                nLen = 11

            Case Cmd_GET_GAS_FLOWS
                sCmdName = "GET_GAS_FLOWS"
                nLen = 23

            Case Cmd_GET_CONTROL_DATA
                sCmdName = "GET_CONTROL_DATA"
                nLen = 110

            Case Cmd_GET_TIMER_COUNTER
                sCmdName = "GET_TIMER_COUNTER"
                nLen = 56

            Case Cmd_READ_COOLANT_PRESSURE
                sCmdName = "READ_COOLANT_PRESSURE"
                nLen = 9

            Case Cmd_READ_ERROR_LOG
                sCmdName = "READ_ERROR_LOG"
                nLen = 22

            Case Cmd_GET_STATE
                sCmdName = "GET_STATE"
                nLen = 11

            Case Cmd_LAST_ERROR
                sCmdName = "LAST_ERROR"
                nLen = 11

        End Select

        ' Sums the ASCII codes of the code and data characters. Mid with no length returns the
        ' rest of the string, and Asc takes its first character.
        For I = 0 To Len(sCorpo) - 1
            iValCheck = iValCheck + Asc(Mid(sCorpo, I + 1))
        Next

        ' la checksum (calcolata dal comando fino ai dati, escluso il simbolo di start) ...
        iValCheck = iValCheck Mod (&H100)
        ' Mod 256 keeps the value at most FF. Below 16, Hex yields one digit that overwrites only
        ' the second character of "00", so 10 becomes "0A". Otherwise both characters are
        ' overwritten. For SLEEP, 48+56+54 = 158 = &H9E, giving ">0869E<".
        If iValCheck < &H10 Then
            Mid(LenCheck, 2) = Hex(iValCheck)
        Else
            Mid(LenCheck, 1) = Hex(iValCheck)
        End If

        ' aggiunto simbolo di start, checksum e simbolo di stop
        sMsg = STX_H & sCorpo & LenCheck & ETX_H

        If frmPlasmaHyper1.MSComm.PortOpen = True Then
            frmTrace1.ShowTrace("TX(" & sCmdName & "): " & sMsg)

            ' By default, all data are encoded by their Unicode string representation prior
            ' to transmission. In binary mode, however, use the Output property with a
            ' Variant array of bytes to send data without Unicode character translation.

            ReadTimerMilliSec(cTempoTX)
            ' The send time is stored on the current queue entry before the bytes are written.
            tComandiDaInviare_Hyper.tComando(tComandiDaInviare_Hyper.pToDo).cTimeTX = cTempoTX
            With frmPlasmaHyper1.MSComm
                ' Reading Input with InputLen 0 empties the receive buffer, so leftover bytes from
                ' an earlier exchange do not get mixed into this reply.
                outstr = .Input
                numchar = Len(sMsg)
                outstr = sMsg
                .SThreshold = numchar
                ' The receive event should fire only once the whole expected reply has arrived,
                ' not on every character.
                .RThreshold = nLen
                .Output = outstr
                ' Busy-waits until every byte has left the output buffer. DoEvents keeps the UI
                ' running, which can let other handlers run; the callers' bInvioInCorso flag
                ' exists to turn those re-entrant sends away.
                Do
                    Application.DoEvents()
                    ' DoEvents is necessary so the OS will run uninterrupted.
                    ' When the value is 0, the characters are all sent.
                Loop Until .OutBufferCount = 0
            End With
            ' Status 2 marks the entry as transmitted. It is set only when the port was open for
            ' the write.
            tComandiDaInviare_Hyper.tComando(tComandiDaInviare_Hyper.pToDo).iStatus = 2
        End If

    End Sub

    Public Sub InviaMessaggio_Hyper()
        ' Codes that match no case are ignored. The Boolean results of the Send_ functions are
        ' discarded here, so a send refused by bInvioInCorso leaves the entry as it was.
        Select Case tComandiDaInviare_Hyper.tComando(tComandiDaInviare_Hyper.pToDo).sComando
            Case Cmd_SLEEP
                Call Send_SLEEP()
            Case Cmd_WAKE
                Call Send_WAKE()
            Case Cmd_HELLO
                Call Send_HELLO()
            Case Cmd_GET_PS_INFO
                Call Send_GET_PS_INFO()
            Case Cmd_SET_ALL_PARAMETERS
                Call Send_SET_ALL_PARAMETERS()
            Case Cmd_SYSTEM_RESET
                Call Send_SYSTEM_RESET()
            Case Cmd_CLEAR_WARNINGS
                Call Send_CLEAR_WARNINGS()
            Case Cmd_GAS_PREFLOW_TEST_START
                Call Send_GAS_PREFLOW_TEST_START()
            Case Cmd_GAS_PREFLOW_TEST_STOP
                Call Send_GAS_PREFLOW_TEST_STOP()
            Case Cmd_GAS_CUTFLOW_TEST_START
                Call Send_GAS_CUTFLOW_TEST_START()
            Case Cmd_GAS_CUTFLOW_TEST_STOP
                Call Send_GAS_CUTFLOW_TEST_STOP()
            Case Cmd_MANUAL_PUMP_CONTROL
                Call Send_MANUAL_PUMP_CONTROL()
            Case Cmd_GET_STATE
                Call Send_GET_STATE()
            Case Cmd_READ_GAS_PRESSURES
                Call Send_READ_GAS_PRESSURES()
            Case Cmd_READ_CORNER_CURRENT
                Call Send_READ_CORNER_CURRENT()
            Case Cmd_GET_GAS_FLOWS
                Call Send_GET_GAS_FLOWS()
            Case Cmd_GET_CONTROL_DATA
                Call Send_GET_CONTROL_DATA()
            Case Cmd_GET_TIMER_COUNTER
                Call Send_GET_TIMER_COUNTER()
            Case Cmd_READ_COOLANT_PRESSURE
                Call Send_READ_COOLANT_PRESSURE()
            Case Cmd_READ_ERROR_LOG
                Call Send_READ_ERROR_LOG()
            Case Cmd_LAST_ERROR
                Call Send_LAST_ERROR()
        End Select
    End Sub

    ''' <summary>
    ''' Returns True unless opening the port raises an error. Any error from the settings
    ''' assignments comes before On Error and goes to the caller.
    ''' </summary>
    Public Function OpenPort_Hyper() As Boolean
        Dim Setting As String
        OpenPort_Hyper = True
        With frmPlasmaHyper1.MSComm
            ' The port is closed first so that CommPort and Settings can be changed.
            If .PortOpen Then .PortOpen = False

            ' The port number is taken from the fourth character on, so "COM3" gives "3".
            .CommPort = Mid(ComHyper.Port, 4)
            Setting = ComHyper.Baud & ","
            Select Case ComHyper.Par
                Case "None"
                    Setting = Setting & "n"
                Case "Even"
                    Setting = Setting & "e"
                Case "Odd"
                    Setting = Setting & "o"
            End Select
            ' Builds the MSComm settings string; Baud "9600", Par "None", Bit "8", Stop_Bit "1"
            ' gives "9600,n,8,1". A Par value other than the three handled adds no parity letter.
            Setting = Setting & "," & ComHyper.Bit & "," & ComHyper.Stop_Bit
            .Settings = Setting
            .Handshaking = MSCommLib.HandshakeConstants.comNone
            .RTSEnable = True
            .DTREnable = True
            .OutBufferSize = 512
            .SThreshold = 1
            .RThreshold = 1
            ' Text mode with InputLen 0 makes .Input return the whole buffer as a string, which
            ' ComponiInviaMessaggio_Hyper relies on to flush stale input.
            .InputMode = MSCommLib.InputModeConstants.comInputModeText
            .InputLen = 0

            On Error GoTo ErrOpenPort
            If Not .PortOpen Then
                .PortOpen = True
            End If
            If Err.Number <> 0 Then
                OpenPort_Hyper = False
            End If
        End With
        Exit Function

ErrOpenPort:
        ' Error 8002 gets a specific message, and every other error shows its number and
        ' description. Both paths return False.
        If Err.Number = 8002 Then ' 8002 is the Comm Error code for Invalid Port Number
            MsgBox("Errore su COM" & frmPlasmaHyper1.MSComm.CommPort & vbCrLf & "Invalid Port Number", MsgBoxStyle.Critical, "ATTENZIONE")
        Else
            MsgBox("Errore su COM" & frmPlasmaHyper1.MSComm.CommPort & vbCrLf & Err.Number & vbCrLf & Err.Description & vbCrLf, MsgBoxStyle.Exclamation, "ATTENZIONE")
        End If
        OpenPort_Hyper = False
    End Function

    ''' <summary>
    ''' Decodes the reply of the current queue entry. The entry's generator number (1 to 4) chooses
    ''' the tDiag_H slot and the status bit used below.
    ''' </summary>
    Public Sub AnalizzaMessaggioRicevuto_Hyper()

        Dim I As Short  ' index

        Dim sMsg As String
        Dim sDati() As String
        Dim nGen As Short
        Dim MaskStat As Short
        Dim AA As String

        With tComandiDaInviare_Hyper

            ' ogni generatore ha gestione comunicazione indipendente
            nGen = .tComando(.pToDo).nGeneratore
            ' Generators 1 to 4 map to bits &H1, &H2, &H4 and &H8 of OUT_STATO_GEN. Any other
            ' number leaves MaskStat at 0, so the status update has no effect.
            Select Case nGen
                Case 1
                    MaskStat = &H1S
                Case 2
                    MaskStat = &H2S
                Case 3
                    MaskStat = &H4S
                Case 4
                    MaskStat = &H8S
            End Select

            Select Case .tComando(.pToDo).sComando

                ' SLEEP, SYSTEM_RESET and CLEAR_WARNINGS replies are not traced or decoded.
                Case Cmd_SLEEP
                    Exit Sub

                Case Cmd_WAKE

                    sMsg = .tComando(.pToDo).sRisposta
                    frmTrace1.ShowTrace("RX(" & .tComando(.pToDo).sComando & "): " & sMsg)

                Case Cmd_HELLO

                    ' The first Mid drops the start and stop symbols, the next drops the
                    ' three-digit code, and the last drops the two checksum characters. For
                    ' ">000XYZcc<", the result is "XYZ".
                    sMsg = Mid(.tComando(.pToDo).sRisposta, 2, Len(.tComando(.pToDo).sRisposta) - 2)
                    frmTrace1.ShowTrace("RX(" & .tComando(.pToDo).sComando & "): " & sMsg)

                    AA = Mid(sMsg, 4)
                    sIdentificaGeneratore = Mid(AA, 1, Len(AA) - 2)
                    frmPlasmaHyper1.labModello.Text = sIdentificaGeneratore

                Case Cmd_GET_PS_INFO

                    sMsg = .tComando(.pToDo).sRisposta
                    frmTrace1.ShowTrace("RX(" & .tComando(.pToDo).sComando & "): " & sMsg)

                    ' Starts after ">" and the three-digit code, and drops those 4 characters plus
                    ' 2 checksum characters and "<" from the length: 5 + 2 = 7 removed in all.
                    sMsg = Mid(sMsg, 5, Len(sMsg) - 5 - 2)  'tolgo l'inizio e il checksum e la fine

                    If sMsg <> "" Then
                        ' Expects at least 11 space-separated fields, each with a two-character
                        ' prefix that Mid(..., 3) removes. Fewer fields raise an index error.
                        sDati = Split(sMsg, " ")

                        'parziali
                        tDiag_H(nGen).sPC_Renamed = Mid(sDati(0), 3) 'Pilot Current Threshold
                        tDiag_H(nGen).sPP = Mid(sDati(1), 3) 'Pilot Pressure Threshold
                        tDiag_H(nGen).sSC = Mid(sDati(2), 3) 'Shield Current Threshold
                        tDiag_H(nGen).sSP = Mid(sDati(3), 3) 'Shield Pressure Threshold

                        'comuni
                        tDiag_H(nGen).sCS = Mid(sDati(4), 3) 'Console Serial Number

                        'di stato
                        tDiag_H(nGen).sST = Mid(sDati(5), 3)
                        tDiag_H(nGen).sER = Mid(sDati(6), 3)

                        'addizionali
                        tDiag_H(nGen).sCG1 = Mid(sDati(7), 3)
                        tDiag_H(nGen).sCG2 = Mid(sDati(8), 3)
                        tDiag_H(nGen).sMV1 = Mid(sDati(9), 3)
                        tDiag_H(nGen).sMV2 = Mid(sDati(10), 3)

                        ' State 3 sets this generator's bit in OUT_STATO_GEN; any other state
                        ' clears it. A non-numeric state string makes CShort throw.
                        If CShort(tDiag_H(nGen).sST) = 3 Then
                            OUT_STATO_GEN = OUT_STATO_GEN Or MaskStat
                        Else
                            OUT_STATO_GEN = OUT_STATO_GEN And Not MaskStat
                        End If

                        frmHyperDiag.ShowDataTest_Hyper(ArrayGeneratori_Hyper(nGen - 1).FunzioneH)

                        Select Case nGen
                            ' An error code is stored only while the slot is 0, so the first
                            ' nonzero code is kept until something else resets it.
                            Case 1 : If OUT_ERRORE_1 = 0 Then OUT_ERRORE_1 = CShort(tDiag_H(nGen).sER)
                            Case 2 : If OUT_ERRORE_2 = 0 Then OUT_ERRORE_2 = CShort(tDiag_H(nGen).sER)
                            Case 3 : If OUT_ERRORE_3 = 0 Then OUT_ERRORE_3 = CShort(tDiag_H(nGen).sER)
                            Case 4 : If OUT_ERRORE_4 = 0 Then OUT_ERRORE_4 = CShort(tDiag_H(nGen).sER)
                        End Select

                        ' Status bar items 1 to 4 show generators 1 to 4. ArrayGeneratori_Hyper is
                        ' zero-based while tDiag_H is indexed from 1.
                        For I = 0 To 3
                            If ArrayGeneratori_Hyper(I).bPresente Then
                                frmPlasmaHyper1.stbPlasmaHyper.Items(I + 1).Text = VB6.Format(tDiag_H(I + 1).sST, "##")
                            Else
                                frmPlasmaHyper1.stbPlasmaHyper.Items(I + 1).Text = ""
                            End If
                        Next I

                    End If

                Case Cmd_SET_ALL_PARAMETERS

                    sMsg = .tComando(.pToDo).sRisposta
                    frmTrace1.ShowTrace("RX(" & .tComando(.pToDo).sComando & "): " & sMsg)

                    ' Accepted only on the exact echo of code 095 with data "1" and checksum CF
                    ' (48+57+53+49 = 207 = &HCF).
                    If .tComando(.pToDo).sRisposta = STX_H & "0951CF" & ETX_H Then 'dovrebbe essere solo 8 caratteri il messaggio perchè non ha risposta e data
                        frmTrace1.ShowTrace("SET_ALL_PARAMETERS: comando accettato")
                    Else
                        frmTrace1.ShowTrace("SET_ALL_PARAMETERS: comando rifiutato")
                    End If

                Case Cmd_SYSTEM_RESET
                    Exit Sub

                Case Cmd_CLEAR_WARNINGS
                    Exit Sub

                Case Cmd_GAS_PREFLOW_TEST_START

                    sMsg = .tComando(.pToDo).sRisposta
                    frmTrace1.ShowTrace("RX(" & .tComando(.pToDo).sComando & "): " & sMsg)

                    If .tComando(.pToDo).sRisposta = STX_H & "0641CB" & ETX_H Then
                        ' &H80FF80 is an OLE colour, light green, and &H8000000F is the system
                        ' button-face colour. Green marks the preflow test as running.
                        frmHyperDiag.butTestPreflow.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
                    Else
                        frmHyperDiag.butTestPreflow.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
                    End If

                Case Cmd_GAS_PREFLOW_TEST_STOP

                    sMsg = .tComando(.pToDo).sRisposta
                    frmTrace1.ShowTrace("RX(" & .tComando(.pToDo).sComando & "): " & sMsg)

                    ' A stop that is not acknowledged leaves the button green, so the test still
                    ' shows as active.
                    If .tComando(.pToDo).sRisposta = STX_H & "0651CC" & ETX_H Then
                        'spegni tutto
                        frmHyperDiag.butTestPreflow.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
                    Else
                        'accendi tutto che abbiamo un problema
                        frmHyperDiag.butTestPreflow.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
                    End If

                Case Cmd_GAS_CUTFLOW_TEST_START

                    sMsg = .tComando(.pToDo).sRisposta
                    frmTrace1.ShowTrace("RX(" & .tComando(.pToDo).sComando & "): " & sMsg)

                    If .tComando(.pToDo).sRisposta = STX_H & "0661CD" & ETX_H Then
                        frmHyperDiag.butTestTaglio.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
                    Else
                        frmHyperDiag.butTestTaglio.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
                    End If

                Case Cmd_GAS_CUTFLOW_TEST_STOP

                    sMsg = .tComando(.pToDo).sRisposta
                    frmTrace1.ShowTrace("RX(" & .tComando(.pToDo).sComando & "): " & sMsg)

                    If .tComando(.pToDo).sRisposta = STX_H & "0671CE" & ETX_H Then
                        frmHyperDiag.butTestTaglio.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
                    Else
                        frmHyperDiag.butTestTaglio.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
                    End If

                Case Cmd_MANUAL_PUMP_CONTROL

                    sMsg = .tComando(.pToDo).sRisposta
                    frmTrace1.ShowTrace("RX(" & .tComando(.pToDo).sComando & "): " & sMsg)

                    ' The lowercase "c9" still matches an uppercase checksum because of Option
                    ' Compare Text (48+55+49+49 = 201 = &HC9). An accepted reply toggles the pump
                    ' button between green and button face; any other reply leaves it as it is.
                    If .tComando(.pToDo).sRisposta = STX_H & "0711c9" & ETX_H Then
                        If System.Drawing.ColorTranslator.ToOle(frmHyperDiag.butTestPompa.BackColor) = &H8000000F Then
                            frmHyperDiag.butTestPompa.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
                        Else
                            frmHyperDiag.butTestPompa.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
                        End If
                    End If
            End Select

        End With
    End Sub

    ''' <summary>
    ''' Returns True only for a well-framed reply whose checksum matches its content. The two error
    ''' frames return False even though their checksums are correct.
    ''' </summary>
    Public Function VerificaMsgDiRisposta(ByRef sMsg As String) As Boolean

        Dim I, id As Short
        Dim LenCheck As String
        Dim sOld As String
        Dim sCheckRx As String
        Dim nLen As Short

        VerificaMsgDiRisposta = False 'inizializzo
        ' Seven characters is the minimum frame: start, three code digits, two checksum digits and
        ' stop.
        If Len(sMsg) = 0 Or Len(sMsg) < 7 Then Exit Function 'almeno deve essere lo start, 3 caratteri di comando, la checksum e la fine
        nLen = Len(sMsg)
        If Mid(sMsg, 1, 1) <> STX_H Or Mid(sMsg, nLen, 1) <> ETX_H Then Exit Function
        If sMsg = STX_H & ErrCRC & "95" & ETX_H Then Exit Function 'Check Sum Error
        If sMsg = STX_H & ErrCMD & "96" & ETX_H Then Exit Function 'Invalid Command

        ' For ">0951CF<" (length 8), the body is Mid(2, 4) = "0951" and the received checksum is
        ' Mid(6, 2) = "CF".
        sOld = Mid(sMsg, 2, Len(sMsg) - 1 - 2 - 1)
        sCheckRx = Mid(sMsg, Len(sMsg) - 2, 2)

        id = 0
        LenCheck = "00"

        For I = 0 To Len(sOld) - 1
            id = id + Asc(Mid(sOld, I + 1))
        Next I

        ' la checksum (calcolata dal comando fino ai dati, escluso il simbolo di start) ...
        id = id Mod &H100
        ' Same two-digit padding as in ComponiInviaMessaggio_Hyper, so the two checksums are
        ' comparable as strings.
        If id < &H10 Then
            Mid(LenCheck, 2) = Hex(id)
        Else
            Mid(LenCheck, 1) = Hex(id)
        End If

        ' Case-insensitive under Option Compare Text, so "c9" and "C9" compare equal.
        If LenCheck <> sCheckRx Then
            VerificaMsgDiRisposta = False
        Else
            VerificaMsgDiRisposta = True
        End If

    End Function

    ''' <summary>
    ''' SLEEP expects no reply, so the entry is set to IDLE2 right after the send and overwrites the
    ''' status 2 written by ComponiInviaMessaggio_Hyper.
    ''' </summary>
    Public Sub Send_SLEEP()
        Dim nData As Short
        Dim strData() As String

        Dim sMsg As String
        Dim sRisposta As String

        sRisposta = ""
        sMsg = ""

        ' bInvioInCorso prevents a second send from starting while DoEvents in
        ' ComponiInviaMessaggio_Hyper lets other events run; a refused call simply returns.
        If bInvioInCorso Then Exit Sub
        bInvioInCorso = True

        nData = 1

        ReDim strData(nData - 1) 'redim per allocare tutto l'array

        strData(0) = ""

        ComponiInviaMessaggio_Hyper(Cmd_SLEEP, strData, False, sMsg, sRisposta)
        With tComandiDaInviare_Hyper
            .tComando(.pToDo).iStatus = IDLE2
        End With

        bInvioInCorso = False

    End Sub

    Public Sub Send_WAKE()
        Dim nData As Short
        Dim strData() As String

        Dim sMsg As String
        Dim sRisposta As String

        sRisposta = ""
        sMsg = ""

        If bInvioInCorso Then Exit Sub
        bInvioInCorso = True

        nData = 1

        ReDim strData(nData - 1) 'redim per allocare tutto l'array

        ' The generator number of the current entry is converted to a string and padded to four
        ' digits when framed.
        strData(0) = tComandiDaInviare_Hyper.tComando(tComandiDaInviare_Hyper.pToDo).nGeneratore

        ComponiInviaMessaggio_Hyper(Cmd_WAKE, strData, True, sMsg, sRisposta)

        bInvioInCorso = False

    End Sub

    ''' <summary>
    ''' Returns False only when another send is in progress. True does not mean the bytes went out,
    ''' since ComponiInviaMessaggio_Hyper may return early on the IN_STATO_GEN check.
    ''' </summary>
    Public Function Send_LAST_ERROR() As Boolean
        Dim nData As Short
        Dim strData() As String

        Dim sMsg As String
        Dim sRisposta As String

        sRisposta = ""
        sMsg = ""
        Send_LAST_ERROR = True

        If bInvioInCorso Then
            Send_LAST_ERROR = False
            Exit Function
        End If

        bInvioInCorso = True

        nData = 1

        ReDim strData(nData - 1) 'redim per allocare tutto l'array

        ' Commands without data still pass a one-element array. ComponiInviaMessaggio_Hyper
        ' ignores it for this code.
        strData(0) = ""

        ComponiInviaMessaggio_Hyper(Cmd_LAST_ERROR, strData, True, sMsg, sRisposta)

        bInvioInCorso = False
    End Function

    ''' <summary>
    ''' Same guard-and-send pattern as Send_LAST_ERROR, with a reply length of 11.
    ''' </summary>
    Public Function Send_GET_STATE() As Boolean
        Dim nData As Short
        Dim strData() As String

        Dim sMsg As String
        Dim sRisposta As String

        sRisposta = ""
        sMsg = ""
        Send_GET_STATE = True

        If bInvioInCorso Then
            Send_GET_STATE = False
            Exit Function
        End If

        bInvioInCorso = True

        nData = 1

        ReDim strData(nData - 1) 'redim per allocare tutto l'array

        strData(0) = ""

        ComponiInviaMessaggio_Hyper(Cmd_GET_STATE, strData, True, sMsg, sRisposta)

        bInvioInCorso = False
    End Function

    ''' <summary>
    ''' Its reply feeds the GET_PS_INFO decoding: thresholds, serial number, state, error code and
    ''' additional fields.
    ''' </summary>
    Public Sub Send_GET_PS_INFO()
        Dim nData As Short
        Dim strData() As String

        Dim sMsg As String
        Dim sRisposta As String

        sRisposta = ""
        sMsg = ""

        ' Unlike the Function variants, a refused call gives the caller no indication.
        If bInvioInCorso Then Exit Sub 'se sta inviando exit senza mandare
        bInvioInCorso = True

        nData = 1

        ReDim strData(nData - 1) 'redim per allocare tutto l'array

        strData(0) = ""

        ComponiInviaMessaggio_Hyper(Cmd_GET_PS_INFO, strData, True, sMsg, sRisposta)

        bInvioInCorso = False
    End Sub

    Public Sub Send_SYSTEM_RESET()
        Dim nData As Short
        Dim strData() As String

        Dim sMsg As String
        Dim sRisposta As String

        sRisposta = ""
        sMsg = ""

        If bInvioInCorso Then Exit Sub
        bInvioInCorso = True

        nData = 1

        ReDim strData(nData - 1) 'redim per allocare tutto l'array

        strData(0) = ""

        ComponiInviaMessaggio_Hyper(Cmd_SYSTEM_RESET, strData, True, sMsg, sRisposta)

        bInvioInCorso = False
    End Sub

    ''' <summary>
    ''' Its reply is not decoded by AnalizzaMessaggioRicevuto_Hyper.
    ''' </summary>
    Public Function Send_CLEAR_WARNINGS() As Boolean
        Dim nData As Short
        Dim strData() As String

        Dim sMsg As String
        Dim sRisposta As String

        sRisposta = ""
        sMsg = ""
        Send_CLEAR_WARNINGS = True

        If bInvioInCorso Then
            Send_CLEAR_WARNINGS = False
            Exit Function
        End If

        bInvioInCorso = True

        nData = 1

        ReDim strData(nData - 1) 'redim per allocare tutto l'array

        strData(0) = ""

        ComponiInviaMessaggio_Hyper(Cmd_CLEAR_WARNINGS, strData, True, sMsg, sRisposta)

        bInvioInCorso = False
    End Function

    Public Function Send_READ_GAS_PRESSURES() As Boolean
        Dim nData As Short
        Dim strData() As String

        Dim sMsg As String
        Dim sRisposta As String

        sRisposta = ""
        sMsg = ""
        Send_READ_GAS_PRESSURES = True

        If bInvioInCorso Then
            Send_READ_GAS_PRESSURES = False
            Exit Function
        End If

        bInvioInCorso = True

        nData = 1

        ReDim strData(nData - 1) 'redim per allocare tutto l'array

        strData(0) = ""

        ComponiInviaMessaggio_Hyper(Cmd_READ_GAS_PRESSURES, strData, True, sMsg, sRisposta)

        bInvioInCorso = False
    End Function

    ''' <summary>
    ''' Its reply fills sIdentificaGeneratore and labModello.
    ''' </summary>
    Public Sub Send_HELLO()
        Dim nData As Short
        Dim strData() As String

        Dim sMsg As String
        Dim sRisposta As String

        sRisposta = ""
        sMsg = ""

        If bInvioInCorso Then Exit Sub
        bInvioInCorso = True

        nData = 1

        ReDim strData(nData - 1) 'redim per allocare tutto l'array

        strData(0) = ""

        ComponiInviaMessaggio_Hyper(Cmd_HELLO, strData, True, sMsg, sRisposta)

        bInvioInCorso = False
    End Sub

    Public Function Send_READ_CORNER_CURRENT() As Boolean
        Dim nData As Short
        Dim strData() As String

        Dim sMsg As String
        Dim sRisposta As String

        sRisposta = ""
        sMsg = ""
        Send_READ_CORNER_CURRENT = True

        If bInvioInCorso Then
            Send_READ_CORNER_CURRENT = False
            Exit Function
        End If

        bInvioInCorso = True

        nData = 1

        ReDim strData(nData - 1) 'redim per allocare tutto l'array

        strData(0) = ""

        ComponiInviaMessaggio_Hyper(Cmd_READ_CORNER_CURRENT, strData, True, sMsg, sRisposta)

        bInvioInCorso = False
    End Function

    Public Function Send_GET_TIMER_COUNTER() As Boolean
        Dim nData As Short
        Dim strData() As String

        Dim sMsg As String
        Dim sRisposta As String

        sRisposta = ""
        sMsg = ""
        Send_GET_TIMER_COUNTER = True

        If bInvioInCorso Then
            Send_GET_TIMER_COUNTER = False
            Exit Function
        End If

        bInvioInCorso = True

        nData = 1

        ReDim strData(nData - 1) 'redim per allocare tutto l'array

        strData(0) = ""

        ComponiInviaMessaggio_Hyper(Cmd_GET_TIMER_COUNTER, strData, True, sMsg, sRisposta)

        bInvioInCorso = False
    End Function

    Public Function Send_READ_COOLANT_PRESSURE() As Boolean
        Dim nData As Short
        Dim strData() As String

        Dim sMsg As String
        Dim sRisposta As String

        sRisposta = ""
        sMsg = ""
        Send_READ_COOLANT_PRESSURE = True

        If bInvioInCorso Then
            Send_READ_COOLANT_PRESSURE = False
            Exit Function
        End If

        bInvioInCorso = True

        nData = 1

        ReDim strData(nData - 1) 'redim per allocare tutto l'array

        strData(0) = ""

        ComponiInviaMessaggio_Hyper(Cmd_READ_COOLANT_PRESSURE, strData, True, sMsg, sRisposta)

        bInvioInCorso = False
    End Function

    Public Function Send_READ_ERROR_LOG() As Boolean
        Dim nData As Short
        Dim strData() As String

        Dim sMsg As String
        Dim sRisposta As String

        sRisposta = ""
        sMsg = ""
        Send_READ_ERROR_LOG = True

        If bInvioInCorso Then
            Send_READ_ERROR_LOG = False
            Exit Function
        End If

        bInvioInCorso = True

        nData = 1

        ReDim strData(nData - 1) 'redim per allocare tutto l'array

        strData(0) = ""

        ComponiInviaMessaggio_Hyper(Cmd_READ_ERROR_LOG, strData, True, sMsg, sRisposta)

        bInvioInCorso = False
    End Function

    Public Function Send_GET_CONTROL_DATA() As Boolean
        Dim nData As Short
        Dim strData() As String

        Dim sMsg As String
        Dim sRisposta As String

        sRisposta = ""
        sMsg = ""
        Send_GET_CONTROL_DATA = True

        If bInvioInCorso Then
            Send_GET_CONTROL_DATA = False
            Exit Function
        End If

        bInvioInCorso = True

        nData = 1

        ReDim strData(nData - 1) 'redim per allocare tutto l'array

        strData(0) = ""

        ComponiInviaMessaggio_Hyper(Cmd_GET_CONTROL_DATA, strData, True, sMsg, sRisposta)

        bInvioInCorso = False
    End Function

    Public Function Send_GET_GAS_FLOWS() As Boolean
        Dim nData As Short
        Dim strData() As String

        Dim sMsg As String
        Dim sRisposta As String

        sRisposta = ""
        sMsg = ""
        Send_GET_GAS_FLOWS = True

        If bInvioInCorso Then
            Send_GET_GAS_FLOWS = False
            Exit Function
        End If

        bInvioInCorso = True

        nData = 1

        ReDim strData(nData - 1) 'redim per allocare tutto l'array

        strData(0) = ""

        ComponiInviaMessaggio_Hyper(Cmd_GET_GAS_FLOWS, strData, True, sMsg, sRisposta)

        bInvioInCorso = False
    End Function

    ''' <summary>
    ''' A successful start turns butTestPreflow green in AnalizzaMessaggioRicevuto_Hyper.
    ''' </summary>
    Public Function Send_GAS_PREFLOW_TEST_START() As Boolean
        Dim nData As Short
        Dim strData() As String

        Dim sMsg As String
        Dim sRisposta As String

        sRisposta = ""
        sMsg = ""
        Send_GAS_PREFLOW_TEST_START = True

        If bInvioInCorso Then
            Send_GAS_PREFLOW_TEST_START = False
            Exit Function
        End If

        bInvioInCorso = True

        nData = 1

        ReDim strData(nData - 1) 'redim per allocare tutto l'array

        strData(0) = ""

        ComponiInviaMessaggio_Hyper(Cmd_GAS_PREFLOW_TEST_START, strData, True, sMsg, sRisposta)

        bInvioInCorso = False
    End Function

    ''' <summary>
    ''' A successful stop turns butTestPreflow back to button face in
    ''' AnalizzaMessaggioRicevuto_Hyper.
    ''' </summary>
    Public Function Send_GAS_PREFLOW_TEST_STOP() As Boolean
        Dim nData As Short
        Dim strData() As String

        Dim sMsg As String
        Dim sRisposta As String

        sRisposta = ""
        sMsg = ""
        Send_GAS_PREFLOW_TEST_STOP = True

        If bInvioInCorso Then
            Send_GAS_PREFLOW_TEST_STOP = False
            Exit Function
        End If

        bInvioInCorso = True

        nData = 1

        ReDim strData(nData - 1) 'redim per allocare tutto l'array

        strData(0) = ""

        ComponiInviaMessaggio_Hyper(Cmd_GAS_PREFLOW_TEST_STOP, strData, True, sMsg, sRisposta)

        bInvioInCorso = False
    End Function

    ''' <summary>
    ''' Drives butTestTaglio the same way the preflow test drives butTestPreflow.
    ''' </summary>
    Public Function Send_GAS_CUTFLOW_TEST_START() As Boolean
        Dim nData As Short
        Dim strData() As String

        Dim sMsg As String
        Dim sRisposta As String

        sRisposta = ""
        sMsg = ""
        Send_GAS_CUTFLOW_TEST_START = True

        If bInvioInCorso Then
            Send_GAS_CUTFLOW_TEST_START = False
            Exit Function
        End If

        bInvioInCorso = True

        nData = 1

        ReDim strData(nData - 1) 'redim per allocare tutto l'array

        strData(0) = ""

        ComponiInviaMessaggio_Hyper(Cmd_GAS_CUTFLOW_TEST_START, strData, True, sMsg, sRisposta)

        bInvioInCorso = False
    End Function

    ''' <summary>
    ''' A stop that is not acknowledged leaves butTestTaglio green.
    ''' </summary>
    Public Function Send_GAS_CUTFLOW_TEST_STOP() As Boolean
        Dim nData As Short
        Dim strData() As String

        Dim sMsg As String
        Dim sRisposta As String

        sRisposta = ""
        sMsg = ""
        Send_GAS_CUTFLOW_TEST_STOP = True

        If bInvioInCorso Then
            Send_GAS_CUTFLOW_TEST_STOP = False
            Exit Function
        End If

        bInvioInCorso = True

        nData = 1

        ReDim strData(nData - 1) 'redim per allocare tutto l'array

        strData(0) = ""

        ComponiInviaMessaggio_Hyper(Cmd_GAS_CUTFLOW_TEST_STOP, strData, True, sMsg, sRisposta)

        bInvioInCorso = False
    End Function

    ''' <summary>
    ''' Sends ten values loaded for the entry's generator and function. Nothing is sent if loading
    ''' fails.
    ''' </summary>
    Public Sub Send_SET_ALL_PARAMETERS()
        ' Fixed at ten elements, indexes 0 to 9, so the message always holds ten space-separated
        ' values.
        Dim strData(9) As String
        Dim sMsg As String
        Dim sRisposta As String = ""
        sMsg = ""

        If bInvioInCorso Then Exit Sub
        bInvioInCorso = True

        With tComandiDaInviare_Hyper

            ' butInviaDati is disabled here and disabled again on exit.
            frmPlasmaHyper1.butInviaDati.Enabled = False

            If CaricaTabellaDaFile_HyperOssitaglio(.tComando(.pToDo).nGeneratore, .tComando(.pToDo).sFunzH) Then

                'METTO TUTTI I PARAMETRI DI MACCHINA IN UN ARRAY
                With ArrayDatiDaInviareAiGeneratori
                    ' The array order is the order on the wire: Dati(9), Dati(10), Gas1, Gas2,
                    ' Dati(12), Dati(11), Dati(16), Dati(15), Dati(13), Dati(14). Changing it
                    ' changes which value the generator receives in each position.
                    strData(0) = CStr(.Dati(9))
                    strData(1) = CStr(.Dati(10))
                    strData(2) = CStr(.Gas1)
                    strData(3) = CStr(.Gas2)
                    strData(4) = CStr(.Dati(12))
                    strData(5) = CStr(.Dati(11))
                    strData(6) = CStr(.Dati(16))
                    strData(7) = CStr(.Dati(15))
                    strData(8) = CStr(.Dati(13))
                    strData(9) = CStr(.Dati(14))
                End With

                ComponiInviaMessaggio_Hyper(Cmd_SET_ALL_PARAMETERS, strData, True, sMsg, sRisposta)

            End If
        End With

        ' The guard is released whether or not the table loaded.
        bInvioInCorso = False
        frmPlasmaHyper1.butInviaDati.Enabled = False

    End Sub

    ''' <summary>
    ''' Sends "1" when the generator selected in frmHyperDiag is in state IDLE2 and "0" otherwise.
    ''' The reply toggles butTestPompa.
    ''' </summary>
    Public Sub Send_MANUAL_PUMP_CONTROL()
        Dim nData As Short
        Dim strData() As String

        Dim sMsg As String
        Dim sRisposta As String

        sRisposta = ""
        sMsg = ""

        If bInvioInCorso Then Exit Sub
        bInvioInCorso = True

        ' Two elements are allocated, but only element 0 is framed.
        nData = 2

        ReDim strData(nData - 1) 'redim per allocare tutto l'array
        ' frmHyperDiag.nGenHyper selects the tDiag_H slot, and its state comes from the last
        ' decoded GET_PS_INFO. A non-numeric state makes CShort throw.
        If CShort(tDiag_H(frmHyperDiag.nGenHyper).sST) = IDLE2 Then 'IL GENERATORE E' IN IDLE2
            strData(0) = "1"
        Else
            strData(0) = "0"
        End If

        ComponiInviaMessaggio_Hyper(Cmd_MANUAL_PUMP_CONTROL, strData, True, sMsg, sRisposta)

        bInvioInCorso = False
    End Sub

    ''' <summary>
    ''' Serial settings kept as strings. OpenPort_Hyper reads Port, Baud, Par, Bit and Stop_Bit.
    ''' </summary>
    Public Structure PortParam
        ''' <summary>
        ''' Expected in the form "COMn"; the port number starts at the fourth character.
        ''' </summary>
        Dim Port As String
        Dim Baud As String
        Dim Bit As String
        ''' <summary>
        ''' Must be "None", "Even" or "Odd" to add a parity letter to the settings string.
        ''' </summary>
        Dim Par As String
        Dim Stop_Bit As String
        Dim Hand As String
        Dim Timeout As String
    End Structure

End Module
