Option Compare Text
Option Explicit On

Imports System.IO.Ports
Imports System.Threading
Imports Microsoft.VisualBasic.Compatibility
Imports DorbeFen.HyperGestioneTabelleXPR


Module HyperLineaSerialeXPR

    ' ****************** SERIAL DEFINITION ******************
    Public ComHyperXPR As PortParam
    Public Const INITIAL_VALUE = 255
    Public Const POLYNOMINAL = 151
    ''' <summary>
    ''' 128, the high bit of a byte.
    ''' </summary>
    Public Const TOPBIT = (1 << 7)
    ''' <summary>
    ''' 256 entries, one for each byte value.
    ''' </summary>
    Public CRCTable(255) As Byte

    '************** STATI MACCHINA *******************
    ' Stato Seriale Hyper-XPR
    Public nStatoSeriale_HyperXPR As Short
    Public Const IDLE_X As Short = 0
    Public Const INIZIALIZZAZIONE_START_DA_PLC_X As Short = 1
    Public Const WAIT_START_INVIO_DA_PLC_X As Short = 2
    Public Const WAIT_END_INVIO_DA_PLC_X As Short = 3
    Public Const INIZIALIZZAZIONE_END_DA_PLC_X As Short = 4
    Public Const INIZIALIZZAZIONE_START_DA_BOTTONE_X As Short = 5
    Public Const WAIT_START_INVIO_DA_BOTTONE_X As Short = 6
    Public Const WAIT_END_INVIO_DA_BOTTONE_X As Short = 7
    Public Const INIZIALIZZAZIONE_END_DA_BOTTONE_X As Short = 8
    Public Const INIZIALIZZAZIONE_END_X As Short = 10

    Public Const DA_STOPPARE_X As Short = 14

    Public bInitError_XPR As Boolean

    '************************************** VARIABILI SERIALI ****************************
    Public Structure PortParam
        Public Timeout As String 'SPEED_POWER
    End Structure

    '**************************************** EVENTI SERIALI ****************************

    Public Function InviaProcessoGeneratoreDaPLCoPulsante_HyperXPR(ByRef bDaPLC As Boolean, ByRef sXPRprocessID As String) As Boolean
        ' bDaPLC picks the source of the settings: true takes them from the controller's request
        ' fields, false from the operator's screen for the current generator. sXPRprocessID is
        ' filled for the caller. The result is False, and nothing is written, only when no process
        ' ID matches the H function.
        Dim ret As Short

        ' Generator indexes are 1-based; the generator array is read with index - 1.
        Dim IndexGeneratore As Short
        Dim sFUN_H_Generatore As String

        If bDaPLC Then
            IndexGeneratore = IN_TECNOLOGIA_DATI
        Else
            IndexGeneratore = IndexGeneratoreAttuale
        End If

        sArrayProcessoCUT.Initialize()

        If bDaPLC Then
            sFUN_H_Generatore = VB6.Format("H" & CStr(IN_FUNZIONE_H), "000000")
        Else
            sFUN_H_Generatore = VB6.Format("H" & CStr(CUShort(ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sFunzioneH)), "000000")
        End If

        sXPRprocessID = FindXPRprocessID(sFUN_H_Generatore)
        frmTrace1.nXPRprocessID = Val(sXPRprocessID)

        If sXPRprocessID <> "" Then

            ' Mid(..., 2) drops the leading "H", so the lookup gets only the formatted digits.
            FindAndLoadProcessFacUsrDaFunzioneH_HyperXPR(False, Mid(sFUN_H_Generatore, 2), sArrayProcessoCUT)
        Else
            InviaProcessoGeneratoreDaPLCoPulsante_HyperXPR = False
            Exit Function
        End If

        ' Write spostato prima della write in DB delle v,h,Ti,Tm,Z,kerf per correzione:
        ' Analogic value in Plasma.CommandAnalogname[0..8] deve essere:
        ' [0]  % velocity (100% = 2.6m/s)
        ' [1]  0
        ' [2]  0
        ' [3]  Cut Height mm (127mm max)
        ' [4]  Transfer Height mm (127 mm max)
        ' [5]  Pierce Height mm (127mm max)
        ' [6]  0
        ' [7]  Cut Delay mm ( % 2s)
        ' [8]  Pierce Delay ( % 2s)
        ' [9]  Kerf mm (100% = 25.5 mm)
        ' NB. La conversione in percento si effettua nella function GestioneOutPlasmaPrimaMisuraHyperPLC
        Dim sFloatKo(PlasmaWriteFloatNumeroU_CUT - 1) As Double
        Dim sFloatKoStr As Object = VB6.CopyArray(sFloatKo)

        If bDaPLC Then
            ' Slot layout as filled here: 0 speed, 1 kerf, 2 pierce delay, 3-4 DORDANOR delays, 5-7
            ' cut, transfer and pierce heights, 8 arc voltage, 9 current, 10-11 gas flows, 12-16
            ' zero. Index 16 needs PlasmaWriteFloatNumeroU_CUT of at least 17.
            sFloatKoStr(0) = AggiornaPunto(sArrayProcessoCUT.sDatiGeneratore.sSpeed)
            sFloatKoStr(1) = AggiornaPunto(sArrayProcessoCUT.sDatiGeneratore.sKerfWidth)
            sFloatKoStr(2) = AggiornaPunto(sArrayProcessoCUT.sDatiGeneratore.sPierceDelay)
            sFloatKoStr(5) = AggiornaPunto(sArrayProcessoCUT.sDatiGeneratore.sCutHt)
            sFloatKoStr(6) = AggiornaPunto(sArrayProcessoCUT.sDatiGeneratore.sXferHt)
            sFloatKoStr(7) = AggiornaPunto(sArrayProcessoCUT.sDatiGeneratore.sPierceHt)
            sFloatKoStr(8) = AggiornaPunto(sArrayProcessoCUT.sDatiGeneratore.sArcVolt)
            sFloatKoStr(9) = AggiornaPunto(sArrayProcessoCUT.sDatiGeneratore.sNominalCurrent)
            sFloatKoStr(10) = AggiornaPunto(sArrayProcessoCUT.sDatiGeneratore.sShieldCutflowDef)
            sFloatKoStr(11) = AggiornaPunto(sArrayProcessoCUT.sDatiGeneratore.sPlasmaCutflowDef)
            sFloatKoStr(12) = 0
            sFloatKoStr(13) = 0
            sFloatKoStr(14) = 0
            sFloatKoStr(15) = 0
            sFloatKoStr(16) = 0
            sFloatKoStr(3) = AggiornaPunto(sArrayProcessoCUT.sDatiDORDANOR.sRitInsHCS)
            sFloatKoStr(4) = AggiornaPunto(sArrayProcessoCUT.sDatiDORDANOR.sRitMovHCS)
        Else

            ' The screen controls are indexed with the 1-based generator index as is, with no - 1.
            sFloatKoStr(0) = AggiornaPunto(frmPlasmaHyperXPR1.txtVelocita(IndexGeneratoreAttuale).Text)
            sFloatKoStr(1) = AggiornaPunto(frmPlasmaHyperXPR1.txtKerf(IndexGeneratoreAttuale).Text)
            sFloatKoStr(2) = AggiornaPunto(frmPlasmaHyperXPR1.txtTempoSfondamento(IndexGeneratoreAttuale).Text)
            sFloatKoStr(5) = AggiornaPunto(frmPlasmaHyperXPR1.txtAltezzaTaglio(IndexGeneratoreAttuale).Text)
            sFloatKoStr(6) = AggiornaPunto(frmPlasmaHyperXPR1.txtAltezzaTrasferimento(IndexGeneratoreAttuale).Text)
            sFloatKoStr(7) = AggiornaPunto(frmPlasmaHyperXPR1.txtAltezzaSfondamento(IndexGeneratoreAttuale).Text)
            sFloatKoStr(8) = AggiornaPunto(frmPlasmaHyperXPR1.txtTensioneArco(IndexGeneratoreAttuale).Text)
            sFloatKoStr(9) = AggiornaPunto(frmPlasmaHyperXPR1.txtCorrenteArco(IndexGeneratoreAttuale).Text)
            ' The screen path has no gas-flow fields, so slots 10 and 11 go out as zero.
            sFloatKoStr(10) = 0
            sFloatKoStr(11) = 0
            sFloatKoStr(12) = 0
            sFloatKoStr(13) = 0
            sFloatKoStr(14) = 0
            sFloatKoStr(15) = 0
            sFloatKoStr(16) = 0

            sFloatKoStr(3) = AggiornaPunto(frmPlasmaHyperXPR1.txtRitardoInserzione(IndexGeneratoreAttuale).Text)
            sFloatKoStr(4) = AggiornaPunto(frmPlasmaHyperXPR1.txtRitardoMovimento(IndexGeneratoreAttuale).Text)

        End If


        ' All PlasmaWriteFloatNumeroU_CUT values go in a single write starting at
        ' PlasmaWriteFloatPrimaU_CUT.
        ret = PlcArea.UFloatWrite(PlasmaWriteFloatPrimaU_CUT, sFloatKoStr, PlasmaWriteFloatNumeroU_CUT)

        OUT_FUNZIONE_XPR = CUShort(sXPRprocessID)

        If bComunicazioniConfigurate And bOpzDbtFullPresente Then
            ' The generator stays marked not initialized only when communications are configured
            ' and the DBT option is present; otherwise it is marked initialized at once. The flag
            ' is stored as a string.
            ArrayGeneratori_HyperXPR(IndexGeneratore - 1).bInizializzato = CStr(False)
        Else
            ArrayGeneratori_HyperXPR(IndexGeneratore - 1).bInizializzato = CStr(True)
        End If

        InviaProcessoGeneratoreDaPLCoPulsante_HyperXPR = True

    End Function

    ' ****************** FUNZIONI BUFFER CIRCOLARE ***********************
    Public Sub InitBufferCircolare_HyperXPR()

        Dim j As Short

        With tComandiDaInviare_HyperXPR

            ' Pointers are 1-based; pFree equal to pToDo with no commands present means the buffer
            ' is empty.
            .pFree = 1
            .pToDo = 1
            .nComandiPresenti = 0

            ' Slots 1 to 300 are cleared, so tComando must reach index 300; slot 0 is left as it
            ' is.
            For j = 1 To 300
                .tComando(j).iStatus = 0
                .tComando(j).lComando = 0
                .tComando(j).lGeneratore = 0
                .tComando(j).lParamNumb = 0
                .tComando(j).lValue = 0
                .tComando(j).lRisposta = 0
                .tComando(j).cTimeTX = 0
                .tComando(j).cTimeRX = 0

            Next j

            ' The trace counters are refreshed only while the trace form is shown.
            If frmTrace1.Visible Then
                frmTrace1.txtFree.Text = CStr(.pFree)
                frmTrace1.txtToDo.Text = CStr(.pToDo)
                frmTrace1.txtNC.Text = CStr(.nComandiPresenti)
            End If

        End With

    End Sub

    ' ****************** FUNZIONI INVIO COMANDI CON GESTIONE BUFFER CIRCOLARE ***********************

    Public Sub InviaMessaggio_HyperXPR()

        ' In DorbeFen versione 4.0, invio con prontezza via PLC
        ' non più necessario verificare solo il valore di toDo

        Select Case tComandiDaInviare_HyperXPR.tComando(tComandiDaInviare_HyperXPR.pToDo).lComando

            ' Only the slot at pToDo is handled, and pToDo is not moved here.
            Case 672
                StartTestPreflow_HyperXPR()
            Case 673
                StopTestPreflow_HyperXPR()
            Case 674
                StartTestCutflow_HyperXPR()
            Case 675
                StopTestCutflow_HyperXPR()
            Case 768
                StartTestPierceFlow_HyperXPR()
            Case 769
                StopTestPierceFlow_HyperXPR()


            ' Any other code is ignored and its slot status stays unchanged.
            Case Else

        End Select

    End Sub
    ' ****************** LEGENDA ***********************

    '   EMESSO CA QUANDO VA BENE
    '       02  securer
    '    44 45  range errati

    '   EMESSO DALL' HYPER
    '   80  generale security error

    '   EMESSO DALL' HYPER-XPR
    '    11  device is not an XPR300 (255)
    '    37  control failed - burst
    '    38  control failed - no device connection
    '    39  control failed - scan
    '    40  control failed - parameter
    '    41  control failed - cutflow timer
    '    42  control failed - peripheral hardware not initialized
    '    43  control failed - aborted by user
    '    55  control failed - I f control not supported, card firmware
    '    56  control failed - supplied V f not supported

    '   252 local device error
    '   253 receive time-out
    '   254 communication error
    '   255 unsupported sys_command function code or message too long

    '   ****************** GESTIONE COMANDI ***********************

    Public Sub StartTestPreflow_HyperXPR()

        ' sCommand = 672
        Dim sCommand As String = CStr(672)
        ComponiInviaMessaggio_HyperXPR(sCommand)

    End Sub

    Public Sub StopTestPreflow_HyperXPR()

        ' sCommand = 673
        Dim sCommand As String = CStr(673)
        ComponiInviaMessaggio_HyperXPR(sCommand)

    End Sub

    Public Sub StartTestCutflow_HyperXPR()

        ' sCommand = 674
        Dim sCommand As String = CStr(674)
        ComponiInviaMessaggio_HyperXPR(sCommand)

    End Sub

    Public Sub StopTestCutflow_HyperXPR()

        ' sCommand = 675
        Dim sCommand As String = CStr(675)
        ComponiInviaMessaggio_HyperXPR(sCommand)

    End Sub

    Public Sub StartTestPierceFlow_HyperXPR()

        ' sCommand = 768
        Dim sCommand As String = CStr(768)
        ComponiInviaMessaggio_HyperXPR(sCommand)

    End Sub

    Public Sub StopTestPierceFlow_HyperXPR()

        ' sCommand = 769
        Dim sCommand As String = CStr(769)
        ComponiInviaMessaggio_HyperXPR(sCommand)

    End Sub

    '   ****************** COMPONI MESSAGGI ***********************

    Public Sub ComponiInviaMessaggio_HyperXPR(ByRef sIdCommand As String)

        Dim cTempo As Decimal
        Dim ret As Short
        Dim i As Short
        Dim sTrace As String = ""

        sTrace = "TX: " & sIdCommand
        frmTrace1.ShowTrace(sTrace)


        'Write ID command
        Call ReadTimerMilliSec(cTempo)
        ' The timestamp and the status go to the slot at pToDo, whatever command ID is passed in.
        tComandiDaInviare_HyperXPR.tComando(tComandiDaInviare_HyperXPR.pToDo).cTimeTX = cTempo

        'write array U
        Dim sActWriteCommandsStr(WriteWordNumeroU - 1) As UShort
        ' The command goes in word 3. The other words keep whatever WriteWordU already holds and
        ' are sent with it.
        WriteWordU(3) = CUShort(sIdCommand)

        Dim sTempStr As Object = VB6.CopyArray(sActWriteCommandsStr)

        ' The copy runs to UBound(WriteWordU), so WriteWordU must not be longer than
        ' WriteWordNumeroU.
        For i = 0 To UBound(WriteWordU)
            sTempStr(i) = WriteWordU(i)
        Next i

        ' A failed write is swallowed. OUT_FUNZIONE_H and the slot status are still set after it.
        Try
            ret = PlcArea.UWordWrite(WriteWordPrimaU, sTempStr, WriteWordNumeroU)
        Catch
        End Try

        ' salvo la funzione H inviata al PLC in out
        OUT_FUNZIONE_H = CInt(sIdCommand)

        ' Status 2 is set once the write has been attempted.
        tComandiDaInviare_HyperXPR.tComando(tComandiDaInviare_HyperXPR.pToDo).iStatus = 2

    End Sub

End Module
