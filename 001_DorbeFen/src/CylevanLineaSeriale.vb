' Sends cut and mark process parameters for a selected generator to the PLC, and holds shared
' serial-link data: a message header, CRC constants and table, send and receive buffers, and state
' codes. InviaProcessoGeneratorePlc_Cylevan loads the cut and mark tables for an H function number
' and writes each one as a float block to the PLC. When communications are configured and the full
' option is present, it calls InitGeneratore_Cylevan to fill DataWriteLong_Cylevan, then
' VisualizzaDatiSpediti_Cylevan to trace that array, so the fill must come first.
' InitBufferCircolare_Cylevan resets the 300-slot command queue to empty.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Module CylevanLineaSeriale
  Public ComCylevan As PortParam
  
  ''' <summary>
  ''' Serial message header with single-byte address, device, node, length, function code, error and
  ''' CRC fields, plus a 32-bit parameter number and value.
  ''' </summary>
  Public Structure HeaderMsg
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
  
  Public Structure PortParam
    Dim Timeout As String
  End Structure
  
  ''' <summary>
  ''' Parameters for an 8-bit CRC: start value &amp;HFF and a top-bit mask of &amp;H80 for one byte.
  ''' CRCTable below has 256 entries, one for each byte value.
  ''' </summary>
  Public Const INITIAL_VALUE As Integer = &HFF
  Public Const POLYNOMINAL As Integer = 151
  Public Const TOPBIT As Integer = &H80
  
  Public CRCTable(255) As Byte
  Public nSendByte_C() As Byte
  Public nSendLong_C() As ULong
  Public nRecByte_C() As Byte
  
  
  Public tHM As HeaderMsg 'header della seriale con il generatore
  
  
  Public nStatoSeriale_Cylevan As Short
  
  ''' <summary>
  ''' State codes come in two parallel sequences: 1 to 4 when the PLC starts the send and 5 to 8
  ''' when a button starts it. Code 10 marks the end and 14 marks a stop.
  ''' </summary>
  Public Const IDLE_C As Short = 0
  Public Const INIZIALIZZAZIONE_START_DA_PLC_C As Short = 1
  Public Const WAIT_START_INVIO_DA_PLC_C As Short = 2
  Public Const WAIT_END_INVIO_DA_PLC_C As Short = 3
  Public Const INIZIALIZZAZIONE_END_DA_PLC_C As Short = 4
  
  Public Const INIZIALIZZAZIONE_START_DA_BOTTONE_C As Short = 5
  Public Const WAIT_START_INVIO_DA_BOTTONE_C As Short = 6
  Public Const WAIT_END_INVIO_DA_BOTTONE_C As Short = 7
  Public Const INIZIALIZZAZIONE_END_DA_BOTTONE_C As Short = 8
  
  Public Const INIZIALIZZAZIONE_END_C As Short = 10
  
  Public Const DA_STOPPARE_C As Short = 14
  
  
  Public bInitError_C As Boolean
  
  ''' <summary>
  ''' Returns False when either table load fails and True otherwise. If the mark load fails, the cut
  ''' block has already been written. bDaPLC selects the source of the H number and the generator
  ''' index: IN_FUNZIONE_H and IN_TECNOLOGIA_DATI, or the current generator's sFunzioneH and
  ''' IndexGeneratoreAttuale.
  ''' </summary>
  Public Function InviaProcessoGeneratorePlc_Cylevan(ByRef bDaPLC As Boolean) As Boolean
    Dim sx As String
    Dim nTmp1 As Short
    
    Dim ArrayProcessoCUT_tmp As CylevanGestioneTabelle.DATI_PROCESSO_C
    Dim ArrayProcessoMARK As CylevanGestioneTabelle.DATI_PROCESSO_C
    
    Dim sString As String
    
    Dim nFunzioneH As Short
    Dim nNumCutUSR As Short
    Dim sVoce() As Double
    Dim pVoceCUT_USR As Object
    ArrayProcessoCUT_tmp.Initialize()
    
    If bDaPLC Then
      ' Mid from the second character drops the prefixed H before the text becomes a Short.
      sString = VB6.Format("H" & IN_FUNZIONE_H, "000000")
      nFunzioneH = CShort(Mid(sString, 2))
    Else
 
      ' Generator numbers start at 1 and the array starts at 0, so generator 1 is element 0.
      sString = VB6.Format("H" & CUShort(tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sFunzioneH), "000000") 'DATI FISSI DEL TAGLIO
      nFunzioneH = CUShort(tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sFunzioneH)
    End If
    If Not LoadProcessParametersCutUSR_Cylevan(nFunzioneH, ArrayProcessoCUT_tmp, nNumCutUSR) Then
      Return False
    End If
  
    ' ReDim to N-1 gives N slots. Slots 0 to 16 are assigned below, so PlasmaWriteFloatNumeroU_CUT
    ' must be at least 17. Slots 12 to 16 are sent as zero.
    ReDim sVoce(PlasmaWriteFloatNumeroU_CUT - 1)
    pVoceCUT_USR = VB6.CopyArray(sVoce)
    pVoceCUT_USR(0) = AggiornaPunto(ArrayProcessoCUT_tmp.sSpeed)
    pVoceCUT_USR(1) = AggiornaPunto(ArrayProcessoCUT_tmp.sKerf)
    pVoceCUT_USR(2) = AggiornaPunto(ArrayProcessoCUT_tmp.sRitardoSfondamento)
    pVoceCUT_USR(3) = AggiornaPunto(ArrayProcessoCUT_tmp.sRitInsHCS)
    pVoceCUT_USR(4) = AggiornaPunto(ArrayProcessoCUT_tmp.sRitMovHCS)
    pVoceCUT_USR(5) = AggiornaPunto(ArrayProcessoCUT_tmp.sAltezzaTaglio)
    pVoceCUT_USR(6) = AggiornaPunto(ArrayProcessoCUT_tmp.sAltezzaTrasferimento)
    pVoceCUT_USR(7) = AggiornaPunto(ArrayProcessoCUT_tmp.sAltezzaSfondamento)
    pVoceCUT_USR(8) = AggiornaPunto(ArrayProcessoCUT_tmp.sTensArc)
    pVoceCUT_USR(9) = AggiornaPunto(ArrayProcessoCUT_tmp.sCurrentSet)
    pVoceCUT_USR(10) = AggiornaPunto(ArrayProcessoCUT_tmp.sPressionePreflow)
    pVoceCUT_USR(11) = AggiornaPunto(ArrayProcessoCUT_tmp.sPressioneCutflow)
    pVoceCUT_USR(12) = 0
    pVoceCUT_USR(13) = 0
    pVoceCUT_USR(14) = 0
    pVoceCUT_USR(15) = 0
    pVoceCUT_USR(16) = 0
    nTmp1 = PlcArea.UFloatWrite(CShort(PlasmaWriteFloatPrimaU_CUT), pVoceCUT_USR, CShort(PlasmaWriteFloatNumeroU_CUT))
    
    ' Uses the same H number and the same nNumCutUSR variable as the cut load.
    If Not LoadProcessParametersMarkFULL_Cylevan(nFunzioneH, ArrayProcessoMARK, nNumCutUSR) Then
      Return False
    End If
  
    ' Uses the same layout as the cut block, but only slots 0 to 9 hold mark data and slots 10 to
    ' 16 are zero.
    ReDim sVoce(PlasmaWriteFloatNumeroU_MARK - 1)
    pVoceCUT_USR = VB6.CopyArray(sVoce)
    pVoceCUT_USR(0) = AggiornaPunto(ArrayProcessoMARK.sSpeed)
    pVoceCUT_USR(1) = AggiornaPunto(ArrayProcessoMARK.sKerf)
    pVoceCUT_USR(2) = AggiornaPunto(ArrayProcessoMARK.sRitardoSfondamento)
    pVoceCUT_USR(3) = AggiornaPunto(ArrayProcessoMARK.sRitInsHCS)
    pVoceCUT_USR(4) = AggiornaPunto(ArrayProcessoMARK.sRitMovHCS)
    pVoceCUT_USR(5) = AggiornaPunto(ArrayProcessoMARK.sAltezzaTaglio)
    pVoceCUT_USR(6) = AggiornaPunto(ArrayProcessoMARK.sAltezzaTrasferimento)
    pVoceCUT_USR(7) = AggiornaPunto(ArrayProcessoMARK.sAltezzaSfondamento)
    pVoceCUT_USR(8) = AggiornaPunto(ArrayProcessoMARK.sTensArc)
    pVoceCUT_USR(9) = AggiornaPunto(ArrayProcessoMARK.sCurrentSet)
    pVoceCUT_USR(10) = 0
    pVoceCUT_USR(11) = 0
    pVoceCUT_USR(12) = 0
    pVoceCUT_USR(13) = 0
    pVoceCUT_USR(14) = 0
    pVoceCUT_USR(15) = 0
    pVoceCUT_USR(16) = 0
    nTmp1 = PlcArea.UFloatWrite(CShort(PlasmaWriteFloatPrimaU_MARK), pVoceCUT_USR, CShort(PlasmaWriteFloatNumeroU_MARK))
  
    Dim nGen1 As Short
    
    If bDaPLC Then
      nGen1 = IN_TECNOLOGIA_DATI
    Else
      nGen1 = IndexGeneratoreAttuale
    End If
  
    ' Stores the function number on the chosen generator, so a later call with bDaPLC False for
    ' that generator reads it back from sFunzioneH.
    tArrayGeneratori_Cylevan(nGen1 - 1).sFunzioneH = nFunzioneH
  
    ' Without configured communications or the full option, the generator is flagged as
    ' initialized at once and nothing is sent. Otherwise the flag is cleared before
    ' InitGeneratore_Cylevan builds and writes its values.
    If bComunicazioniConfigurate And bOpzDbtFullPresente Then
      tArrayGeneratori_Cylevan(nGen1 - 1).bInizializzato = False
      InitGeneratore_Cylevan(nGen1, ArrayProcessoCUT_tmp, nFunzioneH)
      sx = VisualizzaDatiSpediti_Cylevan(nGen1, DataWriteLong_Cylevan)
    Else
      tArrayGeneratori_Cylevan(nGen1 - 1).bInizializzato = True
    End If
    Return True
  End Function
  ''' <summary>
  ''' Builds 19 values in DataWriteLong_Cylevan and writes them to the PLC starting at
  ''' DataWriteLongPrima_Cylevan. Slots 0 to 8 and 10 to 14 come from the generator and cut data, and
  ''' slots 9 and 15 to 18 from the mark table.
  ''' </summary>
  Public Sub InitGeneratore_Cylevan(ByRef nGen As Short, ByRef sArrayProcessoCUT As CylevanGestioneTabelle.DATI_PROCESSO_C, ByRef nFunzioneH As Short)
    Dim nTmp1 As Short
    Dim nTmp As Short
    Dim nNumCutUSR As Short
    Dim pVoceCUT_USR As Object
    Dim sVoce() As Double
    Dim ArrayProcessoMARK As CylevanGestioneTabelle.DATI_PROCESSO_C
    Dim ix As Short
    
    ' Slots 0 to 3 are generator settings converted with CLng. For nGen 2 they come from element
    ' 1.
    DataWriteLong_Cylevan(0) = CLng(tArrayGeneratori_Cylevan(nGen - 1).nPlasmaValveConsole)
    DataWriteLong_Cylevan(1) = CLng(tArrayGeneratori_Cylevan(nGen - 1).nTipoTorcia)
    DataWriteLong_Cylevan(2) = CLng(tArrayGeneratori_Cylevan(nGen - 1).sGasCableLength)
    DataWriteLong_Cylevan(3) = CLng(tArrayGeneratori_Cylevan(nGen - 1).sConsumableSet)
    
    nTmp = MaterialToCode_Cylevan(sArrayProcessoCUT.sMateriale)
    DataWriteLong_Cylevan(4) = nTmp
    ' CShort rounds the thickness to a whole number before scaling: 12.4 gives 12, and then 120
    ' goes to MettiPunto.
    nTmp = CShort(AggiornaPunto(sArrayProcessoCUT.sSpessore))
    DataWriteLong_Cylevan(5) = MettiPunto(nTmp * 10)
    nTmp = GasToCode_Cylevan(sArrayProcessoCUT.sGasCutflow)
    DataWriteLong_Cylevan(6) = nTmp
    nTmp = GasToCode_Cylevan(sArrayProcessoCUT.sGasSecondaryCutflow)
    DataWriteLong_Cylevan(7) = nTmp
    DataWriteLong_Cylevan(8) = CLng(AggiornaPunto(sArrayProcessoCUT.sCurrentSet))
    ' The pressure times ten is stored in a Short, rounding half to even: 5.25 gives 52.5, which
    ' is stored as 52. A pressure whose tenfold value is outside the Short range throws an
    ' overflow.
    nTmp = CDbl(AggiornaPunto(sArrayProcessoCUT.sPressionePreflow)) * 10
    DataWriteLong_Cylevan(10) = nTmp
    nTmp = CDbl(AggiornaPunto(sArrayProcessoCUT.sPressioneCutflow)) * 10
    DataWriteLong_Cylevan(11) = nTmp
    nTmp = CDbl(AggiornaPunto(sArrayProcessoCUT.sPressioneSecondaryPreflow)) * 10
    DataWriteLong_Cylevan(12) = nTmp
    nTmp = CDbl(AggiornaPunto(sArrayProcessoCUT.sPressioneSecondaryCutflow)) * 10
    DataWriteLong_Cylevan(13) = nTmp
  
    DataWriteLong_Cylevan(14) = 0
  
    ' Loads the mark table again for the same H function number, apart from any copy the caller
    ' loaded.
    Dim bTmp As Boolean = LoadProcessParametersMarkFULL_Cylevan(nFunzioneH, ArrayProcessoMARK, nNumCutUSR)
  
    nTmp = CDbl(AggiornaPunto(ArrayProcessoMARK.sCurrentSet)) * 10
    DataWriteLong_Cylevan(9) = nTmp
    nTmp = CDbl(AggiornaPunto(ArrayProcessoMARK.sPressionePreflow)) * 10
    DataWriteLong_Cylevan(15) = nTmp
    nTmp = CDbl(AggiornaPunto(ArrayProcessoMARK.sPressioneCutflow)) * 10
    DataWriteLong_Cylevan(16) = nTmp
    nTmp = CDbl(AggiornaPunto(ArrayProcessoMARK.sPressioneSecondaryPreflow)) * 10
    DataWriteLong_Cylevan(17) = nTmp
    ' Slot 18 is converted without the tenfold scaling used for slots 15 to 17.
    nTmp = CShort(AggiornaPunto(ArrayProcessoMARK.sPressioneSecondaryCutflow))
    DataWriteLong_Cylevan(18) = nTmp
  
    ' sVoce(18) gives 19 slots, which matches the count of 19 passed to UFloatWrite. Each value
    ' passes through AggiornaPunto first.
    ReDim sVoce(18)
    pVoceCUT_USR = VB6.CopyArray(sVoce)
    For ix = 0 To 18
      pVoceCUT_USR(ix) = AggiornaPunto(DataWriteLong_Cylevan(ix))
    Next
    nTmp1 = -1
  
    nTmp1 = PlcArea.UFloatWrite(CShort(DataWriteLongPrima_Cylevan), pVoceCUT_USR, CShort(19))
  End Sub
  ''' <summary>
  ''' Joins elements 1 to 15 of the given array after a header, leaving out element 0 and anything
  ''' above 15. For nGen 2 the text starts with "TX: INIT GENERATORE(2)". The parameter hides the
  ''' module's nSendLong_C, so the caller's array is the one read. The text goes to frmTrace1 and is
  ''' also returned.
  ''' </summary>
  Public Function VisualizzaDatiSpediti_Cylevan(ByRef nGen As Short, ByRef nSendLong_C() As Long) As String
    Dim sx As String
    Dim ix As Integer
   
    sx = "TX: " & "INIT GENERATORE(" & nGen & ")"
    For ix = 1 To 15
      sx = sx & " " & nSendLong_C(ix)
    Next ix
    frmTrace1.ShowTrace(sx)
    VisualizzaDatiSpediti_Cylevan = sx
  End Function
  ''' <summary>
  ''' Empties the command queue: both pointers go back to 1, the count goes to 0, and slots 1 to 300
  ''' are zeroed. The trace boxes are updated only while frmTrace1 is visible.
  ''' </summary>
  Public Sub InitBufferCircolare_Cylevan()
    Dim ix As Short
    With tComandiDaInviare_Cylevan
      .pFree = 1
      .pToDo = 1
      .nComandiPresenti = 0
      For ix = 1 To 300
        .tComando(ix).iStatus = 0
        .tComando(ix).lComando = 0
        .tComando(ix).lGeneratore = 0
        .tComando(ix).lParamNumb = 0
        .tComando(ix).lValue = 0
        .tComando(ix).lRisposta = 0
        .tComando(ix).cTimeTX = 0
        .tComando(ix).cTimeRX = 0
      Next ix
      If frmTrace1.Visible Then
        frmTrace1.txtFree.Text = CStr(.pFree)
        frmTrace1.txtToDo.Text = CStr(.pToDo)
        frmTrace1.txtNC.Text = CStr(.nComandiPresenti)
      End If
    End With
  End Sub
End Module
