' Support code for Kjellberg plasma generators. It holds state texts and shared fields, a circular
' command queue, serial-link setup and polling through R registers of the CNC, INI loading, and
' editing and saving of cut-process parameters. LeggiFileConfig_Kjellberg fills ComKjellberg and
' tAreeR.PortaCom.Dati, and InitPortCOMx then sends them and sets bComPortInizializzata.
' GestisciComandi_Kjellberg does nothing until that flag is set, then moves the slot at pToDo one
' state further per call and calls CheckPortCOMx when a reply reports a failure. Errors go into
' OUT_ERRORE_1, which is set only while it is 0, and into sDiagCOMx, which ShowErrors_Kjellberg
' shows on the status bar. Option Compare Text makes every string comparison in the module
' case-insensitive.
Option Compare Text
Option Strict Off
Option Explicit On

Module KjellbergGenerali


	Public Const PS_Ready_0 As String = "The Power Source is waiting to the start signal for a new cutting process. There are no errors, which prevent a process start"
	Public Const PS_Initialisation_1 As String = "The power source was switched ON. The microcontroller is in its process of initialization and it is checking the equipment components of Power Source."
	Public Const PS_PreGasFlow_2 As String = "Condition of pre gas flowing from that moment on signal Torch-ON until that moment on High-voltage-ignition-ON. The ignition gas is flowing at the moment."
	Public Const PS_PostGasFlow_3 As String = "The cutting process was finished and the torch is cooled by the post gas flow."
	Public Const PS_GasTest_4 As String = "The button Gas-test has been pressed or the Gas Control has been activated a gas test."
	Public Const PS_GasChange_5 As String = "Automatic gas alternation between different cut-programs"
	Public Const PS_ExternalBlocking_6 As String = "Power source is blocked by an external device (eg automatic torch changer)"
	Public Const PS_Spare_7 As String = ""

	Public Const PS_Cutting_8 As String = "It is burning the cutting arc."
	Public Const PS_Spare_9 As String = ""
	Public Const PS_Spare_A As String = ""
	Public Const PS_Spare_B As String = ""
	Public Const PS_Spare_C As String = ""
	Public Const PS_Spare_D As String = ""
	Public Const PS_Spare_E As String = ""
	Public Const PS_Test_F As String = "The Power Source is in the mode Test. The jumper Test on the PCB Microcontroller was inserted to test the Power Source by the service staff."
	Public Const PS_Error_FF As String = "The Power Source has indicated an error. The cutting has been finished. It isn’t possible to restart the process before the error will be eliminated."


	'-------------------------------------------------------- Gas Control Status

	Public Const GC_Ready_0 As String = "The Gas Control is in the ground state. The Gas Control is ready to cut, if there is no error of the PGC (section 3).(Errors of Power Source will be ignored.)"
	Public Const GC_Initialisation_FFFF As String = "The Gas Control was switched on, but it still isn’t ready to cut."

	''' <summary>
	''' The three purge entries share one text, and the two gas-test entries share another.
	''' </summary>
	Public Const GC_Purge_4 As String = "The gas hoses are filled with gas, if the Gas Control was switched ON or the gas combination was changed."
	Public Const GC_Purge_5 As String = "The gas hoses are filled with gas, if the Gas Control was switched ON or the gas combination was changed."
	Public Const GC_Purge_6 As String = "The gas hoses are filled with gas, if the Gas Control was switched ON or the gas combination was changed."

	Public Const GC_GasTest_1 As String = "The gas button was pushed at the Gas Control."
	Public Const GC_GasTest_2 As String = "The gas button was pushed at the Gas Control."
	Public Const GC_Cutting_3 As String = "The cutting process is active. Or the gas test button at the power source was pushed"


	''' <summary>
	''' Text of the last serial-port fault. While it is non-empty, ShowErrors_Kjellberg shows it
	''' instead of generator errors. CheckPortCOMx sets it for states -2 and -3, and a successful
	''' init or a received reply clears it.
	''' </summary>
	Public sDiagCOMx As String
	''' <summary>
	''' Declared As Object, so the colors stored here are read back late-bound by the status bar
	''' code.
	''' </summary>
	Public mFormBackColorNormal_KJ As Object 'Color
	Public mFormBackColorError_KJ As Object 'Color
	Public stbInitInCorso_K As String
	Public bPremutoReset As Boolean
	Public bInfoDaChiedere As Boolean
	Public nPointKjellberg As Point
	Public nPointKjellberDiag As Point
	Public bResetErroreCOMx_K As Boolean

	''' <summary>
	''' GestisciComandi_Kjellberg clears the first and sets the second when a reply times out.
	''' </summary>
	Public bInitInCorso_K As Boolean
	Public bInitAbort_K As Boolean

	Public szKjellbergFaultFile As String
	''' <summary>
	''' LeggiFileConfig_Kjellberg reads from the path in szConfigFilePathKjellberg, not from this
	''' bare name.
	''' </summary>
	Public Const KjellbergConfigFile As String = "Kjellberg.ini"
	Public szConfigFilePathKjellberg As String


	Public szFileTabelle_Plasma_Kjellberg As String 'File delle tabelle dei processi

	Public szPathFileFAC_Plasma_Kjellberg As String
	''' <summary>
	''' This is the file SalvaProcessoAttuale_Kjellberg replaces and reloads.
	''' </summary>
	Public szPathFileUSR_Plasma_Kjellberg As String

	''' <summary>
	''' Circular queue of commands over tComando. VBFixedArray only records a size, so tComando
	''' stays Nothing until Initialize runs, and indexing it before then throws.
	''' </summary>
	Public Structure ArrayDatiComando_K
		Dim pFree As Short 'Puntatore al primo comando libero della coda
		''' <summary>
		''' Slot GestisciComandi_Kjellberg works on. It moves on only after a reply has been
		''' handled, wrapping from MAX_CMD_K back to 1.
		''' </summary>
		Dim pToDo As Short
		Dim nComandiPresenti As Short 'Numero dei comandi in coda
		<VBFixedArray(300)> Dim tComando() As DatiComando_K
		'NOTA: Il pFree punta sempre al comando libero e può anche corrispondere al pToDo. In questo caso la coda è PIENA
		Public Sub Initialize()
			' ReDim with 300 gives 301 slots, indexes 0 to 300.
			ReDim tComando(300)
		End Sub
	End Structure

	''' <summary>
	''' One queued command. iStatus takes the *_K status constants below, and cTimeTX and cTimeRX
	''' hold ReadTimerMilliSec readings.
	''' </summary>
	Public Structure DatiComando_K
		Dim nGeneratore As Short
		Dim iStatus As Short
		Dim dComando() As Double
		Dim sFunzH As String
		''' <summary>
		''' The reply timeout in GestisciComandi_Kjellberg is measured from this value, so it must
		''' hold the send time.
		''' </summary>
		Dim cTimeTX As Decimal
		Dim cTimeRX As Decimal
		Dim nComandoDaInviare As Double
		Dim nBitEsitoDaTestare As Double
		Dim nBitEsitoDaTestare1 As Double
		''' <summary>
		''' Offset into the KjellbergDebug_Prima_R block where the outcome of this command is read
		''' once a reply is flagged.
		''' </summary>
		Dim nOffsetResultDaTestare As Double
		Dim nOffsetResultDaTestare1 As Double
	End Structure

	''' <summary>
	''' Normal path is DA_INVIARE_K, then INVIATO_K, RICEVUTO_K and ANALIZZATO_K. A failed or
	''' timed-out exchange returns the slot to FREE_K. GestisciComandi_Kjellberg has no case for
	''' WAIT_SLOW_READY_K and does nothing for ERRORE_K, so such a slot returns False on every call.
	''' </summary>
	Public Const FREE_K As Short = 0 'Nella coda della porta seriale
	Public Const DA_INVIARE_K As Short = 1
	Public Const INVIATO_K As Short = 2
	Public Const WAIT_SLOW_READY_K As Short = 3 'Stato aggiunto per Kjellberg, perche deve attendere il ciclo dello Slow prima di trasmettere ed avanzare lo stato, lo status diventa a regime INVIATO_K
	Public Const RICEVUTO_K As Short = 4
	Public Const ANALIZZATO_K As Short = 5
	Public Const ERRORE_K As Short = 6

	''' <summary>
	''' Equals the upper bound of tComando, and is where pToDo wraps.
	''' </summary>
	Public Const MAX_CMD_K As Short = 300
	''' <summary>
	''' The queue GestisciComandi_Kjellberg serves; its Initialize must run before the first call.
	''' </summary>
	Public tComandiDaInviare_Kjellberg As ArrayDatiComando_K

	''' <summary>
	''' Display lines built by MemorizzaListaProcessi_Kjellberg, one per USR process.
	''' </summary>
	Public ArrayProcessi_Kjellberg() As String
	''' <summary>
	''' Initialize gives each array three elements, 0 to 2; without it the arrays are Nothing.
	''' </summary>
	Public Structure DatiDiagnostici_K

		Dim bTimeOut As Boolean
		<VBFixedArray(2)> Dim nProcessoID() As Short
		Dim nSetpointTensione As Short
		Dim nSetpointCorrente As Short
		<VBFixedArray(2)> Dim nStatoSistema() As Short
		<VBFixedArray(2)> Dim nFaultStatus() As Short
		<VBFixedArray(2)> Dim nLastFaultStatus() As Short
		<VBFixedArray(2)> Dim nFaultParameters() As Short

		Dim sGasPreflusso As String
		Dim sGasTaglio As String
		Dim sGasProtezione As String
		Dim nPressPreflusso As Short
		Dim nPressTaglio As Short
		Dim nPressProtezione As Short
		Dim nPressProtezioneH2O As Short
		Dim nNumInneschi As Short
		Dim nOreLavoroMacchina As Short
		Dim nMinutiLavoroArco As Short
		Dim nNumErroriInnesco As Short
		Dim sMaxCurrent As String
		Public Sub Initialize()
			ReDim nProcessoID(2)
			ReDim nStatoSistema(2)
			ReDim nFaultStatus(2)
			ReDim nLastFaultStatus(2)
			ReDim nFaultParameters(2)
		End Sub
	End Structure

	''' <summary>
	''' Two entries, 0 and 1; each needs Initialize before its devices can be used.
	''' </summary>
	Public tDiagDaGen_K(1) As PLASMA_DIAG_DEVICE
	''' <summary>
	''' Fourteen texts, indexes 0 to 13.
	''' </summary>
	Public sTestiStatus_K(13) As String


	Public Structure PLASMA_DIAG_DEVICE
		<VBFixedArray(2)> Dim tDevice() As PLASMA_DIAG
		''' <summary>
		''' Allocates three devices and clears each one's fault code, title and message.
		''' </summary>
		Public Sub Initialize()
			ReDim tDevice(2)
			Dim ii As Object
			For ii = 0 To 2
				tDevice(ii).tFaultStatus.nFaultStatus = 0
				tDevice(ii).tFaultStatus.sErrTitle = ""
				tDevice(ii).tFaultStatus.sMsg = ""
			Next ii

		End Sub
	End Structure


	Public Structure PLASMA_DIAG
		Dim bDatiPronti As Boolean
		Dim tFaultStatus As PLASMA_ERR
	End Structure

	Public Structure PLASMA_ERR

		Dim nFaultStatus As Short
		Dim nFaultParameters As Short
		Dim nLastFaultStatus As Short
		Dim nLastFaultParameters As Short
		Dim sErrTitle As String
		Dim sMsg As String
	End Structure

	'---------------------------------------------------------------------------------------
	Public Function CheckAndSetForeColor_Kjellberg(ByRef txtBOX As System.Windows.Forms.TextBox) As Boolean

		' Returns True when the box's text differs from the value held for the same field in
		' tDatiVideo_Kjellberg of the active generator, and colors the box through
		' SetForeColorDati to match. The field is found from the control name, so the Select Case
		' below must list every box that should be compared.
		Dim sValoreAttuale As String
		Dim sValoreSuFile As String

		Dim sField As String
		Dim nIndex As Integer
		Dim sFieldFac As String

		sFieldFac = ""

		' While bAggiornamentoInCorso is set, the function leaves with False and does not touch
		' the box color.
		CheckAndSetForeColor_Kjellberg = False


		'------------------------------------------------------------------

		If bAggiornamentoInCorso Then Exit Function


		'------------------------------------------------------ valore attuale

		If txtBOX.Text = "" Then
			' An empty box is filled with "0" and compared as "0".
			sValoreAttuale = "0"
			txtBOX.Text = sValoreAttuale
		Else
			sValoreAttuale = txtBOX.Text
		End If


		'------------------------------------------------------ valore su file 

		With tDatiVideo_Kjellberg(IndexGeneratoreAttuale - 1)

			' The leading underscore is removed from the control's Name itself, so the change
			' stays for later calls.
			If Mid(txtBOX.Name, 1, 1) = "_" Then
				txtBOX.Name = Mid(txtBOX.Name, 2)
			End If

			'------------------------------------------------------ Metto il nome della cella senza indice generale  es TxtVelocita_1
			nIndex = InStr(txtBOX.Name, "_")
			' Any underscore makes the last two characters drop, which assumes a one-character
			' suffix: "txtVelocita_1" gives "txtVelocita".
			If nIndex <> 0 Then
				sField = Mid(txtBOX.Name, 1, Len(txtBOX.Name) - 2)
			Else 'NON ESISTE ESTENSIONE AL NOME DELLA CELLA
				sField = txtBOX.Name
			End If

			' Option Compare Text makes these matches case-insensitive, so "TxtVelocita" also
			' matches. An unlisted name leaves sValoreSuFile as Nothing.
			Select Case sField

				Case "txtVelocita"
					sValoreSuFile = .TxtVelocita
				Case "txtKerf"
					sValoreSuFile = .txtKerf
				Case "txtTensioneArco"
					sValoreSuFile = .TxtTensioneArco


				Case "txtCorrenteArco"
					sValoreSuFile = .TxtCorrenteArco
				Case "txtAltezzaInnesco"
					sValoreSuFile = .TxtAltezzaInnesco
				Case "txtRitardoSfondamento"
					sValoreSuFile = .TxtRitardoSfondamento
					'-----------------------------------------------------

				Case "txtPressionePG1"
					sValoreSuFile = .txtPressionePG1
				Case "txtPressionePG2"
					sValoreSuFile = .txtPressionePG2
				Case "txtPressionePG3"
					sValoreSuFile = .txtPressionePG3
				Case "txtPressioneWG1"
					sValoreSuFile = .txtPressioneWG1
				Case "txtPressioneWG2"
					sValoreSuFile = .txtPressioneWG2

				Case "txtAltezzaSfondamento"
					sValoreSuFile = .txtAltezzaSfondamento
				Case "txtRitardoControlloAltezza"
					sValoreSuFile = .txtRitardoControlloAltezza
				Case "txtAltezzaTaglio"
					sValoreSuFile = .txtAltezzaTaglio

				Case "txtRitardoInserzioneHCS"
					sValoreSuFile = .txtRitardoInserzioneHCS

				Case "txtRitardoMovimentoHCS"
					sValoreSuFile = .txtRitardoMovimentoHCS


				Case "txtCorrenteSpigolo"
					sValoreSuFile = .txtCorrenteSpigolo
			End Select
		End With


		'------------------------------------------------------ Set ForeColor

		If sValoreAttuale <> sValoreSuFile And sValoreSuFile <> vbNullString Then
			' Nothing compares equal to vbNullString, so an unlisted field or an empty stored
			' value gives False. Example: box "12.5" against stored "12" gives True.
			CheckAndSetForeColor_Kjellberg = True
		Else
			CheckAndSetForeColor_Kjellberg = False
		End If

		' Called on both outcomes, so a box that matches again goes back to its normal color.
		SetForeColorDati(txtBOX, CheckAndSetForeColor_Kjellberg)

	End Function


	''' <summary>
	''' Copies into sSorted, in input order, each process whose current does not exceed sMaxCurrent.
	''' sSorted is only grown with ReDim Preserve, so when no process passes it keeps whatever the
	''' caller passed in.
	''' </summary>
	Public Sub FiltraCorrente_Kjellberg(ByRef sListaProcessi() As String, ByRef sMaxCurrent As String, ByRef sSorted() As String)
		'------------------------------------------------------------------
		Dim i As Short
		Dim s() As String = New String() {""}
		Dim nCurrent As String
		Dim uBsort As Short
		'Traforma processi in processi filtrati
		uBsort = 0
		For i = 0 To UBound(sListaProcessi)
			Call Utility.SeparaParametri(sListaProcessi(i), s)
			' The fourth parsed field loses its last character before the Decimal comparison. With
			' sMaxCurrent "200", "130A" passes and "260A" does not. A field that is not numeric
			' after the cut makes CDec throw.
			nCurrent = Mid(s(3), 1, Len(s(3)) - 1)

			If CDec(nCurrent) <= CDec(sMaxCurrent) Then
				ReDim Preserve sSorted(uBsort)
				sSorted(uBsort) = sListaProcessi(i)
				uBsort = uBsort + 1
			End If
		Next i

	End Sub

	''' <summary>
	''' Sets these fourteen fields back to the normal fore color on every tab page, using the tab
	''' index as the control-array index. Fields outside this list keep their color.
	''' </summary>
	Public Sub SettaForecolorDatiDefault_Kjellberg()
		'----------------------------------------------------------------------------
		Dim i As Integer

		With frmPlasmaKjellberg1
			For i = 0 To .tabStripKjellberg.TabPages.Count - 1

				SetForeColorDati(.txtVelocita((i)), False)
				SetForeColorDati(.txtKerf((i)), False)
				SetForeColorDati(.txtTensioneArco((i)), False)

				SetForeColorDati(.txtCorrenteArco((i)), False)
				SetForeColorDati(.txtAltezzaInnesco((i)), False)
				SetForeColorDati(.txtRitardoSfondamento((i)), False)

				SetForeColorDati(.txtAltezzaSfondamento((i)), False)
				SetForeColorDati(.txtRitardoControlloAltezza((i)), False)
				SetForeColorDati(.txtCorrenteSpigolo((i)), False)


				SetForeColorDati(.txtPressionePG1((i)), False)
				SetForeColorDati(.txtPressionePG2((i)), False)
				SetForeColorDati(.txtPressionePG3((i)), False)
				SetForeColorDati(.txtPressioneWG1((i)), False)
				SetForeColorDati(.txtPressioneWG2((i)), False)

			Next i
		End With


	End Sub

	''' <summary>
	''' Copies the FAC file to the USR file line by line, rewriting only lines with more than 35
	''' comma-separated fields.
	''' </summary>
	Public Sub CopiaFileFacInUsr_Kjellberg(ByRef sFileFAC As String, ByRef sFileUSR As String)
		'----------------------------------------------------------------------------------------------

		Dim nFileFrom As Object
		Dim nFileTo As Object
		Dim sLine As String
		Dim sData() As String
		Dim sLastSection As String
		' Only a leading "2" in field 0 or field 33 is changed, to "1"; for example "2A,..."
		' becomes "1A,...".
		sLastSection = "2"

		'------------------------------------------------------------------------------------
		nFileFrom = FreeFile()
		FileOpen(nFileFrom, sFileFAC, OpenMode.Input)

		nFileTo = FreeFile()

		' An existing target gets normal attributes so that opening it for output can overwrite
		' it.
		If Dir(sFileUSR) <> vbNullString Then
			SetAttr(sFileUSR, vbNormal)
		End If

		FileOpen(nFileTo, sFileUSR, OpenMode.Output, OpenAccess.Write)

		'------------------------------------ Ciclo di copia

		Do Until EOF(nFileFrom)

			sLine = LineInput(nFileFrom)

			sData = Split(sLine, ",")

			' Lines of 35 or fewer fields, blank lines included, go out unchanged. Join puts back
			' the same commas.
			If UBound(sData) > 34 Then
				If Mid(sData(0), 1, 1) = sLastSection Then Mid(sData(0), 1, 1) = "1"
				If Mid(sData(33), 1, 1) = sLastSection Then Mid(sData(33), 1, 1) = "1"
			End If

			sLine = Join(sData, ",")
			PrintLine(nFileTo, sLine)
		Loop

		'------------------------------------ Chiudo i due file
		FileClose(nFileTo)
		FileClose(nFileFrom)

	End Sub


	''' <summary>
	''' Loads the INI at szConfigFilePathKjellberg into ComKjellberg, tAreeR.PortaCom.Dati, tCyc,
	''' bComunicazioniConfigurate, IndexGeneratoreAttuale and tArrayGeneratori_Kjellberg.
	''' InitPortCOMx sends PortaCom.Dati to the controller, so this must run first for new port
	''' settings to take effect. A missing key yields the default given for it.
	''' </summary>
	Public Sub LeggiFileConfig_Kjellberg()
		'-------------------------------------------------------------------
		Dim lResult As Integer

		Dim sBlkName As String
		Dim sKeyName As String
		Dim sDefault As String
		Dim sField As String
		Dim sTmp_Str As String
		Dim nTmp_Idx As Integer
		Dim i As Integer

		'------------------------------------------------------------------------------------COMUNICAZIONI
		sBlkName = "Comunicazioni"

		sKeyName = "Porta" 'gestita come Integer
		sDefault = "1"
		sField = Space(256)
		lResult = GetPrivateProfileString(sBlkName, sKeyName, sDefault, sField, 256, szConfigFilePathKjellberg)
		' GetPrivateProfileString writes the value and a terminating null into the space-filled
		' buffer. Trim removes the trailing spaces and Left drops the null. Example: "COM3"
		' becomes "COM3" & Chr(0) plus spaces, which ends as "COM3". Every key below uses the same
		' pattern.
		sTmp_Str = Left(Trim(sField), Len(Trim(sField)) - 1)
		KjellbergLineaSeriale.ComKjellberg.Port = sTmp_Str
		' A plain number is taken as the port itself. Otherwise only the fourth character is taken
		' as the port digit. Both are stored zero-based, so "COM3" gives 2. Ports above 9 lose
		' their second digit.
		If IsNumeric(sTmp_Str) Then
			tAreeR.PortaCom.Dati(0) = CInt(sTmp_Str) - 1
		Else
			tAreeR.PortaCom.Dati(0) = Mid(sTmp_Str, 4, 1) - 1
		End If

		sKeyName = "Baud"
		sDefault = "38000"
		sField = Space(256)
		lResult = GetPrivateProfileString(sBlkName, sKeyName, sDefault, sField, 256, szConfigFilePathKjellberg)
		sTmp_Str = Left(Trim(sField), Len(Trim(sField)) - 1)
		KjellbergLineaSeriale.ComKjellberg.Baud = sTmp_Str
		' The rate is stored as an index into this table, so "38400" gives 9. A rate not listed
		' leaves nTmp_Idx at its initial 0.
		Select Case sTmp_Str
			Case "110"
				nTmp_Idx = 0
			Case "300"
				nTmp_Idx = 1
			Case "600"
				nTmp_Idx = 2
			Case "1200"
				nTmp_Idx = 3
			Case "2400"
				nTmp_Idx = 4
			Case "4800"
				nTmp_Idx = 5
			Case "9600"
				nTmp_Idx = 6
			Case "14400"
				nTmp_Idx = 7
			Case "19200"
				nTmp_Idx = 8
			Case "38400"
				nTmp_Idx = 9
			Case "56000"
				nTmp_Idx = 10
			Case "57600"
				nTmp_Idx = 11
			Case "115200"
				nTmp_Idx = 12
		End Select
		tAreeR.PortaCom.Dati(1) = nTmp_Idx

		sKeyName = "Timeout"
		sDefault = "1000"
		sField = Space(256)
		lResult = GetPrivateProfileString(sBlkName, sKeyName, sDefault, sField, 256, szConfigFilePathKjellberg)
		' Timeout is compared directly with differences of ReadTimerMilliSec readings in
		' GestisciComandi_Kjellberg.
		KjellbergLineaSeriale.ComKjellberg.Timeout = Left(Trim(sField), Len(Trim(sField)) - 1)


		sKeyName = "TempoDiCiclo"
		sDefault = "50"
		sField = Space(256)
		lResult = GetPrivateProfileString(sBlkName, sKeyName, sDefault, sField, 256, szConfigFilePathKjellberg)
		tCyc = Left(Trim(sField), Len(Trim(sField)) - 1)
		'----------------Centralina
		sKeyName = "MaxPurgeTime"
		sDefault = "500"
		sField = Space(256)
		lResult = GetPrivateProfileString(sBlkName, sKeyName, sDefault, sField, 256, szConfigFilePathKjellberg)
		KjellbergLineaSeriale.ComKjellberg.MaxPurgeTime = Left(Trim(sField), Len(Trim(sField)) - 1)


		'------------------------------------------------------------------------------------GENERALE
		sBlkName = "Generale"

		sKeyName = "CollegamentoSeriale"
		sDefault = "..."
		sField = Space(256)
		lResult = GetPrivateProfileString(sBlkName, sKeyName, sDefault, sField, 256, szConfigFilePathKjellberg)
		sTmp_Str = Left(Trim(sField), Len(Trim(sField)) - 1)
		' With Option Compare Text, "yes" also counts. Any other value, the default "..."
		' included, sets bComunicazioniConfigurate to False.
		If sTmp_Str = "YES" Then
			bComunicazioniConfigurate = (True)
		Else
			bComunicazioniConfigurate = (False)
		End If

		sKeyName = "GeneratoreAttivo"
		sDefault = "1"
		sField = Space(256)
		lResult = GetPrivateProfileString(sBlkName, sKeyName, sDefault, sField, 256, szConfigFilePathKjellberg)
		' Used as 1-based: other code indexes tDatiVideo_Kjellberg and tArrayGeneratori_Kjellberg
		' with IndexGeneratoreAttuale - 1.
		IndexGeneratoreAttuale = Left(Trim(sField), Len(Trim(sField)) - 1)


		'----------------------GENERATORI PRESENTI E FUNZIONE H
		For i = 0 To 1
			' Sections "Generatore 1" and "Generatore 2" fill entries 0 and 1. "Presente" counts
			' as present for YES or SI in any letter case.
			sBlkName = "Generatore " & i + 1
			sKeyName = "Presente"
			sDefault = "NO"
			sField = Space(256)
			lResult = GetPrivateProfileString(sBlkName, sKeyName, sDefault, sField, 256, szConfigFilePathKjellberg)

			If Left(Trim(sField), Len(Trim(sField)) - 1) = "YES" Or Left(Trim(sField), Len(Trim(sField)) - 1) = "SI" Then
				KjellbergGestioneTabelle.tArrayGeneratori_Kjellberg(i).bPresente = True
			Else
				KjellbergGestioneTabelle.tArrayGeneratori_Kjellberg(i).bPresente = False
			End If

			sKeyName = "FunzioneH"
			sDefault = "12345"
			sField = Space(256)
			lResult = GetPrivateProfileString(sBlkName, sKeyName, sDefault, sField, 256, szConfigFilePathKjellberg)
			KjellbergGestioneTabelle.tArrayGeneratori_Kjellberg(i).sFunzioneH = Left(Trim(sField), Len(Trim(sField)) - 1)
		Next i


		'------------------------------------------------------------------

	End Sub

	''' <summary>
	''' Builds one display line per USR process, such as "H12 - Steel - 10mm - 130A - note", then
	''' sorts the lines through SortString into sPro and stores a clone of sPro in
	''' ListaProcessi_Kjellberg. With no processes, ArrayProcessi_Kjellberg is left with one empty
	''' string.
	''' </summary>
	Public Sub MemorizzaListaProcessi_Kjellberg()
		'----------------------------------------------------------------------
		Dim s As String
		Dim i As Short
		Dim nIndexP As Short
		Dim sPro() As String = New String() {""}

		nIndexP = 0
		ReDim ArrayProcessi_Kjellberg(nIndexP)
		With KjellbergGestioneTabelle.tDbKjellbergFULL.USR

			For i = 0 To .nNumeroProcessi - 1

				s = "H" & .sProcessi(i).sHeader.sProcCutID & " - " & .sProcessi(i).sHeader.sMaterial & " - " & .sProcessi(i).sHeader.sThickness & "mm" & " - " & .sProcessi(i).sHeader.sCuttingCurrent & "A" & " - " & .sProcessi(i).sHeader.sCommentary
				ReDim Preserve ArrayProcessi_Kjellberg(nIndexP)
				ArrayProcessi_Kjellberg(nIndexP) = s
				nIndexP = nIndexP + 1
			Next i
		End With
		Call SortString(ArrayProcessi_Kjellberg, sPro)
		' Clone gives ListaProcessi_Kjellberg its own array instead of sharing sPro.
		ListaProcessi_Kjellberg = sPro.Clone
	End Sub

	' Converte un nome processo in indice
	Public Function FindProcessIndexFULL_USR_Kjellberg(ByRef nProcess As String) As Short
		'-----------------------------------------------------------------------------------------
		Dim ii As Short

		' Linear search by sProcCutID, and the first match wins. An unknown name also returns 0,
		' the same as a match on the first process.
		FindProcessIndexFULL_USR_Kjellberg = 0
		With KjellbergGestioneTabelle.tDbKjellbergFULL.USR

			For ii = 0 To .nNumeroProcessi - 1
				If .sProcessi(ii).sHeader.sProcCutID = nProcess Then
					FindProcessIndexFULL_USR_Kjellberg = ii
					Exit For
				End If
			Next ii
		End With
	End Function

	'------- per gestione restore
	' Converte un nome processo in indice
	Public Function FindProcessIndexFULL_FAC_Kjellberg(ByRef nProcess As String) As Short
		'-----------------------------------------------------------------------------------------
		Dim ii As Short

		' Same search as the USR version, over the FULL FAC table, and also 0 when nothing
		' matches.
		FindProcessIndexFULL_FAC_Kjellberg = 0
		With KjellbergGestioneTabelle.tDbKjellbergFULL.FAC

			For ii = 0 To .nNumeroProcessi - 1
				If .sProcessi(ii).sHeader.sProcCutID = nProcess Then
					FindProcessIndexFULL_FAC_Kjellberg = ii
					Exit For
				End If
			Next ii
		End With
	End Function

	' Converte un nome processo in indice
	Public Function FindProcessIndexCUT_USR_Kjellberg(ByRef nProcess As String) As Short
		'-----------------------------------------------------------------------------------------
		Dim ii As Short

		' Same search over the CUT USR table.
		FindProcessIndexCUT_USR_Kjellberg = 0
		With KjellbergGestioneTabelle.tDbKjellbergCUT.USR

			For ii = 0 To .nNumeroProcessi - 1
				If .sProcessi(ii).sHeader.sProcCutID = nProcess Then
					FindProcessIndexCUT_USR_Kjellberg = ii
					Exit For
				End If
			Next ii
		End With
	End Function

	' Converte un nome processo in indice
	Public Function FindProcessIndexMARK_USR_Kjellberg(ByRef nProcess As String) As Short
		'-----------------------------------------------------------------------------------------
		Dim ii As Short

		' Same search over the MARK USR table.
		FindProcessIndexMARK_USR_Kjellberg = 0
		With KjellbergGestioneTabelle.tDbKjellbergMARK.USR

			For ii = 0 To .nNumeroProcessi - 1
				If .sProcessi(ii).sHeader.sProcCutID = nProcess Then
					FindProcessIndexMARK_USR_Kjellberg = ii
					Exit For
				End If
			Next ii
		End With
	End Function


	''' <summary>
	''' Moves the command at pToDo at most one state per call. It returns True when no command is
	''' pending and when a failed or timed-out exchange has freed the slot; every other path returns
	''' False. nComandiInCoda is updated only on paths that reach the end of the With block; the
	''' Exit Function and Return paths leave it unchanged.
	''' </summary>
	Public Function GestisciComandi_Kjellberg(ByRef nComandiInCoda As Short) As Boolean
		'------------------------------------------------------------------------------
		Dim nCnt As Int64
		Dim nResultValue As Double
		Dim nPPS As Short
		Dim nTmp As Double
		Dim nTmp1 As Double
		Dim nTs0 As Decimal
		Dim sStatus As String
		Dim nStatus As Short
		Dim bAppoggio As Boolean


		With tComandiDaInviare_Kjellberg

			' Runs before the count check, so tComando must already be allocated even when the
			' queue is empty.
			frmTrace1.ShowTrace("tComando.iStatus: " & .tComando(.pToDo).iStatus)

			' A non-zero count means there is work to do. pFree equals pToDo both when the queue
			' is empty and when it is full, so the count decides.
			If .nComandiPresenti > 0 Then '---------------------DEVO OCCUPARMI DI QUALCHE COMANDO

				' With the port not initialized nothing moves; CheckPortCOMx or InitPortCOMx must
				' set bComPortInizializzata first.
				If bComPortInizializzata = False Then
					GestisciComandi_Kjellberg = False
					Exit Function
				End If

				nPPS = .pToDo
				Select Case .tComando(nPPS).iStatus

					'------------------------------------------------------------------------------------------
					Case FREE_K

						GestisciComandi_Kjellberg = True
						Return False

					'------------------------------------------------------------------------------------------
					Case DA_INVIARE_K

						' Two gates must pass before sending: bit 0 of flag word 13, and the low
						' 16 bits of register 13 of the exchange block equal to 32769. If either
						' fails, the call returns False with the state unchanged and the next call
						' tries again.
						If (tAreeR.Flag.Dati(13) And 1) = 0 Then 'scrittura Reale comandi
							GestisciComandi_Kjellberg = False
							Exit Function
						End If


						' The parentheses pass a copy, so the ByRef parameter cannot change
						' KjellbergScambio_Prima_R.
						Call ReadOneDoubleR((KjellbergScambio_Prima_R), 13, nTmp)
						nTmp = CLng(nTmp) And CLng(65535)

						If nTmp <> 32769 Then  'Read Arry pronto e idle
							GestisciComandi_Kjellberg = False
							Exit Function
						End If
						Call InviaMessaggio_Kjellberg()
						' The slot becomes INVIATO_K only after InviaMessaggio_Kjellberg returns.
						.tComando(nPPS).iStatus = INVIATO_K

					'------------------------------------------------------------------------------------------
					Case INVIATO_K

						Call ReadOneDoubleR((KjellbergScambio_Prima_R), 13, nTmp)

						' Bit 15 (32768) of the same register flags a reply. The outcome is then
						' the value at nOffsetResultDaTestare in the debug block, and only 0 takes
						' the slot to RICEVUTO_K.
						If (CLng(nTmp) And CLng(32768)) Then

							nTmp1 = .tComando(nPPS).nOffsetResultDaTestare
							Call ReadOneDoubleR((KjellbergDebug_Prima_R), (nTmp1), nResultValue)

							If nResultValue = 0 Then
								Call ReadTimerMilliSec(nCnt)
								nTs0 = (nCnt)
								.tComando(nPPS).cTimeRX = nTs0
								sDiagCOMx = ""

								.tComando(nPPS).iStatus = RICEVUTO_K
								GestisciComandi_Kjellberg = False
								Exit Function
							End If

							'application error on serial port occurs
							nStatus = CheckPortCOMx()
							' Any port state other than 1 records 1006, but only if no other code
							' is pending. Either way the buffer is reset and the slot freed, and
							' the command is not sent again.
							If nStatus <> 1 Then
								If OUT_ERRORE_1 = 0 Then OUT_ERRORE_1 = 1006
							End If

							If frmTrace1.Visible Then
								frmTrace1.ShowTrace("Errore TX/RX dal generatore" & CStr(tAreeR.PortaCom.Dati(0) + 1))
							End If


							Call InitBufferCircolare_Kjellberg()

							.tComando(nPPS).iStatus = FREE_K

							GestisciComandi_Kjellberg = True
							Exit Function
						Else

							Call ReadTimerMilliSec(nCnt)
							nTs0 = (nCnt)

							' Example: with cTimeTX 5000, Timeout 1000 and a reading of 6000, the
							' difference of 1000 reaches the limit and the command is dropped.
							If (nTs0 - .tComando(nPPS).cTimeTX) >= CDbl(ComKjellberg.Timeout) Then ' Trascorso il timeout del messaggio

								Call InitBufferCircolare_Kjellberg()

								.tComando(nPPS).iStatus = FREE_K

								' A timeout also aborts any initialization in progress and stores
								' 1000 only when no earlier code is pending.
								bInitInCorso_K = False
								bInitAbort_K = True
								nTimeOut = 0
								If (OUT_ERRORE_1 = 0) Then OUT_ERRORE_1 = 1000

								With frmTrace1
									If .Visible Then

										.ShowTrace("TimeOut in ricezione sulla porta COM" & CStr(tAreeR.PortaCom.Dati(0) + 1))
										.txtTimeOut.Text = CStr(CDbl(.txtTimeOut.Text) + 1)
										.txtTimeOut.BackColor = System.Drawing.ColorTranslator.FromOle(255)
										.txtTimeOut.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
									End If
								End With

								GestisciComandi_Kjellberg = True
							Else

								GestisciComandi_Kjellberg = False
							End If
						End If

					'------------------------------------------------------------------------------------------
					Case RICEVUTO_K

						nTimeOut = 0
						' The slot's data are shown before pToDo moves on.
						Call VisualizzaDatiRicevuti_Kjellberg(.tComando(nPPS).nComandoDaInviare)

						' Wraps to 1, not 0: pToDo 300 becomes 1, and 299 becomes 300.
						If .pToDo = MAX_CMD_K Then
							.pToDo = 1
						Else
							.pToDo = .pToDo + 1
						End If
						.nComandiPresenti = .nComandiPresenti - 1
						If frmTrace1.Visible Then
							frmTrace1.txtRetry.Text = 0
							frmTrace1.txtFree.Text = .pFree
							frmTrace1.txtToDo.Text = .pToDo
							frmTrace1.txtNC.Text = .nComandiPresenti
						End If

						GestisciComandi_Kjellberg = False
						' nPPS still names the handled slot, so that slot, not the new pToDo,
						' becomes ANALIZZATO_K.
						.tComando(nPPS).iStatus = ANALIZZATO_K

					'------------------------------------------------------------------------------------------
					Case ANALIZZATO_K

						If .nComandiPresenti = 0 And .pFree = .pToDo Then

							GestisciComandi_Kjellberg = True
						Else

							GestisciComandi_Kjellberg = False
						End If

					'------------------------------------------------------------------------------------------
					Case ERRORE_K

				End Select

			Else
				'Non ci sono Comandi in coda

				GestisciComandi_Kjellberg = True
			End If

			nComandiInCoda = tComandiDaInviare_Kjellberg.nComandiPresenti ' ritorno al chiamante il # di comandi pendenti
		End With

	End Function


	''' <summary>
	''' KeyPress filter for parameter boxes; it rejects a key by setting KeyAscii to 0. Edits are
	''' refused while bPermettiModificaDati is 0. Escape reloads the stored value from
	''' tDatiVideo_Kjellberg of the active generator. Otherwise only digits, Backspace and one
	''' decimal separator get through.
	''' </summary>
	Public Sub TxtFieldCharManage_Kjellberg(ByRef KeyAscii As Short, ByRef txtBOX As System.Windows.Forms.TextBox)
		'----------------------------------------
		Dim sField As String
		Dim nIndex As Integer

		If bPermettiModificaDati = 0 Then
			KeyAscii = 0
		Else
			If Chr(KeyAscii) = SeparatoreDecimali Then
				' A second separator, or one typed at position 0, is rejected: "12.5" cannot take
				' another, and ".5" cannot be started.
				If InStr(txtBOX.Text, SeparatoreDecimali) <> 0 Or txtBOX.SelectionStart = 0 Then 'Se e' gia presente un "."
					KeyAscii = 0
					Exit Sub
				End If
			End If

			'---------------------------------------------------------------------ESC KEY
			If KeyAscii = System.Windows.Forms.Keys.Escape Then

				' Same name parsing and the same seventeen field names as
				' CheckAndSetForeColor_Kjellberg, so a new field needs an entry in both.
				With tDatiVideo_Kjellberg(IndexGeneratoreAttuale - 1)
					'------------------------------------Metto il nome txtBOX senza (  _ ) iniziale se esiste
					If Mid(txtBOX.Name, 1, 1) = "_" Then
						txtBOX.Name = Mid(txtBOX.Name, 2)
					End If

					'------------------------------------------------------ Metto il nome della cella senza indice generale  es TxtVelocita_1
					nIndex = InStr(txtBOX.Name, "_")
					If nIndex <> 0 Then
						sField = Mid(txtBOX.Name, 1, Len(txtBOX.Name) - 2)
					Else 'NON ESISTE ESTENSIONE AL NOME DELLA CELLA
						sField = txtBOX.Name
					End If

					Select Case sField

						Case "txtVelocita"
							txtBOX.Text = .TxtVelocita
						Case "txtKerf"
							txtBOX.Text = .txtKerf
						Case "txtTensioneArco"
							txtBOX.Text = .TxtTensioneArco

						Case "txtCorrenteArco"
							txtBOX.Text = .TxtCorrenteArco
						Case "txtRitardoSfondamento"
							txtBOX.Text = .TxtRitardoSfondamento
						Case "txtAltezzaSfondamento"
							txtBOX.Text = .txtAltezzaSfondamento
						Case "txtAltezzaInnesco"
							txtBOX.Text = .TxtAltezzaInnesco
						Case "txtRitardoControlloAltezza"
							txtBOX.Text = .txtRitardoControlloAltezza

							'------------------------------------------------------
						Case "txtPressionePG1"
							txtBOX.Text = .txtPressionePG1
						Case "txtPressionePG2"
							txtBOX.Text = .txtPressionePG2
						Case "txtPressionePG3"
							txtBOX.Text = .txtPressionePG3
						Case "txtPressioneWG1"
							txtBOX.Text = .txtPressioneWG1
						Case "txtPressioneWG2"
							txtBOX.Text = .txtPressioneWG2
						Case "txtAltezzaTaglio"
							txtBOX.Text = .txtAltezzaTaglio
						Case "txtRitardoInserzioneHCS"
							txtBOX.Text = .txtRitardoInserzioneHCS

						Case "txtRitardoMovimentoHCS"
							txtBOX.Text = .txtRitardoMovimentoHCS


						Case "txtCorrenteSpigolo"
							txtBOX.Text = .txtCorrenteSpigolo
					End Select
				End With

			End If

			'--------------------------------------------------------------------------------ALLOWED KEY RANGE
			If KeyAscii <> System.Windows.Forms.Keys.Back And Chr(KeyAscii) <> SeparatoreDecimali And (KeyAscii < 48 Or KeyAscii > 57) Then
				KeyAscii = 0
			Else
			End If
		End If
	End Sub

	''' <summary>
	''' Refreshes panel 1 of frmPlasmaKjellberg1's status bar and shows the first of these that
	''' applies: configuration or option missing, generator off or disabled, a serial diagnostic in
	''' sDiagCOMx, then error bits from RxGCP word 10.
	''' </summary>
	Public Sub ShowErrors_Kjellberg()

		Dim nFlagDiag As Short
		Dim nSubIndex As Short
		Dim sMsg As String

		' Without configured communication or the DBT option, only the software version is shown.
		If bComunicazioniConfigurate And bOpzDbtFullPresente Then

			If frmPlasmaKjellberg1.Visible Then
				sMsg = frmKjellbergMonitor.ShowGasControlConditionText()
				frmPlasmaKjellberg1.stbPlasmaKjellberg_Panel2.Text = sMsg
			End If


			' Bits 0 and 8 of IN_STATO_GEN must both be set; either bit clear shows the off or
			' disabled text, in Italian when nLangID is 0.
			If (IN_STATO_GEN And 256) = 0 Or (IN_STATO_GEN And 1) = 0 Then

				frmPlasmaKjellberg1.stbPlasmaKjellberg_Panel1.BackColor = mFormBackColorError_KJ
				If nLangID = 0 Then
					frmPlasmaKjellberg1.stbPlasmaKjellberg_Panel1.Text = "Generatore Kjellberg Spento o Disabilitato"
				Else
					frmPlasmaKjellberg1.stbPlasmaKjellberg_Panel1.Text = "Kjellberg Generator is OFF or Disabled"
				End If
			Else
				If sDiagCOMx <> vbNullString Then
					' A diagnostic forces frmPlasmaKjellberg1 visible, unless the monitor form is
					' open; then panel 1 is left as it was.
					If Not frmPlasmaKjellbergMonitor1.Visible Then
						With frmPlasmaKjellberg1
							.Visible = True
							.stbPlasmaKjellberg_Panel1.BackColor = mFormBackColorError_KJ
							.stbPlasmaKjellberg_Panel1.Text = sDiagCOMx

						End With
					End If
				Else
					Dim i As Short

					i = IndexGeneratoreAttuale
					Dim err As Double
					err = tAreeR.RxGCP.Dati(10)
					' Only the low four bits count: a word of 16 shows no error, while 18 does
					' because 18 And 15 = 2. Code 1004 is stored only if no code is pending.
					If CLng(err) And 15 Then
						frmPlasmaKjellberg1.stbPlasmaKjellberg_Panel1.BackColor = mFormBackColorError_KJ
						If nLangID = 0 Then
							frmPlasmaKjellberg1.stbPlasmaKjellberg_Panel1.Text = "Errore Kjellberg: " & DoubleToHex(err, True)
						Else
							frmPlasmaKjellberg1.stbPlasmaKjellberg_Panel1.Text = "Kjellberg Errors: " & DoubleToHex(err, True)
						End If
						If OUT_ERRORE_1 = 0 Then OUT_ERRORE_1 = 1004
					Else
						frmPlasmaKjellberg1.ShowSwVersionDorbeFen_Kjellberg()
						frmPlasmaKjellberg1.stbPlasmaKjellberg_Panel1.BackColor = mFormBackColorNormal
					End If
				End If

			End If

		Else
			frmPlasmaKjellberg1.ShowSwVersionDorbeFen_Kjellberg()
			frmPlasmaKjellberg1.stbPlasmaKjellberg_Panel1.BackColor = mFormBackColorNormal
		End If
	End Sub


	''' <summary>
	''' Writes the edited values of the active generator's process, found by its FunzioneH name,
	''' into a temporary copy of the USR cut chart, replaces the USR file with it, and reloads the
	''' tables. The in-memory header of that process is updated in the same pass.
	''' </summary>
	Public Sub SalvaProcessoAttuale_Kjellberg()
		Dim nIndexFac As Integer
		Dim sNomeProcesso As String
		Dim nIndexModificato As Short
		Dim SrcUSR As Object
		Dim DestTEMP As Object
		Dim sLinea As Object
		Dim sSplitLine As Object
		Dim sLineTMP As String
		Dim iLine As Short
		Dim sCUTCHARTtmp As String
		Dim ii As Short
		Dim sostituto As System.Windows.Forms.TextBox


		'--------------------------------------------------------------------------------------------------

		'----------------------------------- Legge dati da variabili
		sNomeProcesso = tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sFunzioneH
		nIndexModificato = FindProcessIndexFULL_USR_Kjellberg(sNomeProcesso)


		SrcUSR = FreeFile()
		FileOpen(SrcUSR, szPathFileUSR_Plasma_Kjellberg, OpenMode.Input)
		DestTEMP = FreeFile()

		sCUTCHARTtmp = My.Application.Info.DirectoryPath & "\DbKjellberg\KJ_CUTCHART.TMP"
		If (Dir(sCUTCHARTtmp) <> "") Then
			SetAttr(sCUTCHARTtmp, vbNormal)
		End If
		FileOpen(DestTEMP, sCUTCHARTtmp, OpenMode.Output, OpenAccess.Write)
		Try

		' The first ten lines, then every line up to and including the first starting with ",,,,",
		' are copied unchanged; the process rows follow.
		For iLine = 0 To 9
			sLineTMP = LineInput(SrcUSR)
			PrintLine(DestTEMP, sLineTMP)
		Next iLine

		Do
			sLinea = LineInput(SrcUSR)
			PrintLine(DestTEMP, sLinea)
			If Mid(sLinea, 1, 4) = ",,,," Then
				Exit Do
			End If
		Loop

		' One row is read per process in tDbKjellbergFULL.USR, so the file rows must be in the
		' same order as the loaded table.
		For ii = 0 To KjellbergGestioneTabelle.tDbKjellbergFULL.USR.nNumeroProcessi - 1

			sLinea = LineInput(SrcUSR)
			If sNomeProcesso <> KjellbergGestioneTabelle.tDbKjellbergFULL.USR.sProcessi(ii).sHeader.sProcCutID Then
				PrintLine(DestTEMP, sLinea)
			Else
				nIndexFac = ii

				' Fields are addressed by position. Kerf, pierce delay and the three heights are
				' multiplied by 10 before storing, so a kerf of 1.5 is written as 15. Speed,
				' voltage, currents and HCS delays are written at their entered value.
				sSplitLine = Split(sLinea, ",")

				With frmPlasmaKjellberg1

					sSplitLine(31) = MettiPunto(.txtVelocita(IndexGeneratoreAttuale).Text)
					KjellbergGestioneTabelle.tDbKjellbergFULL.USR.sProcessi(ii).sHeader.sCuttingSpeed_Quality = sSplitLine(31)

					sSplitLine(32) = MettiPunto((.txtKerf(IndexGeneratoreAttuale).Text * 10))
					KjellbergGestioneTabelle.tDbKjellbergFULL.USR.sProcessi(ii).sHeader.sKerf_Quality = sSplitLine(32)
					sSplitLine(29) = MettiPunto((.txtRitardoSfondamento(IndexGeneratoreAttuale).Text * 10))
					KjellbergGestioneTabelle.tDbKjellbergFULL.USR.sProcessi(ii).sHeader.sPierceTime = sSplitLine(29)

					sSplitLine(27) = MettiPunto((.txtAltezzaTaglio(IndexGeneratoreAttuale).Text * 10))
					KjellbergGestioneTabelle.tDbKjellbergFULL.USR.sProcessi(ii).sHeader.sCuttingHeight = sSplitLine(27)
					sSplitLine(26) = MettiPunto((.txtAltezzaInnesco(IndexGeneratoreAttuale).Text * 10))
					KjellbergGestioneTabelle.tDbKjellbergFULL.USR.sProcessi(ii).sHeader.sIgnitionHeight = sSplitLine(26)
					sSplitLine(34) = MettiPunto((.txtAltezzaSfondamento(IndexGeneratoreAttuale).Text * 10))
					KjellbergGestioneTabelle.tDbKjellbergFULL.USR.sProcessi(ii).sHeader.sAdditionalHeight = sSplitLine(34)
					sSplitLine(30) = MettiPunto(CStr(CDbl(.txtTensioneArco(IndexGeneratoreAttuale).Text)))
					KjellbergGestioneTabelle.tDbKjellbergFULL.USR.sProcessi(ii).sHeader.sCuttingVoltage = sSplitLine(30)
					sSplitLine(3) = MettiPunto(CStr(CDbl(.txtCorrenteArco(IndexGeneratoreAttuale).Text)))
					KjellbergGestioneTabelle.tDbKjellbergFULL.USR.sProcessi(ii).sHeader.sCuttingCurrent = sSplitLine(3)
					sSplitLine(46) = MettiPunto(CStr(CDbl(.txtRitardoInserzioneHCS(IndexGeneratoreAttuale).Text)))
					KjellbergGestioneTabelle.tDbKjellbergFULL.USR.sProcessi(ii).sHeader.sRitardoInserzioneHCS = sSplitLine(46)
					sSplitLine(47) = MettiPunto(CStr(CDbl(.txtRitardoMovimentoHCS(IndexGeneratoreAttuale).Text)))
					KjellbergGestioneTabelle.tDbKjellbergFULL.USR.sProcessi(ii).sHeader.sRitardoMovimentoHCS = sSplitLine(47)
					sSplitLine(48) = MettiPunto(CStr(CDbl(.txtCorrenteSpigolo(IndexGeneratoreAttuale).Text)))
					KjellbergGestioneTabelle.tDbKjellbergFULL.USR.sProcessi(ii).sHeader.sCornerCurrent = sSplitLine(48)
				End With

				sLineTMP = Join(sSplitLine, ",")
				PrintLine(DestTEMP, sLineTMP)

			End If
		Next ii
		Catch
			' On a failure inside the copy, both files are closed and the temporary file deleted
			' before rethrowing, so the USR file is not replaced.
			FileClose(SrcUSR)
			FileClose(DestTEMP)
			Kill(sCUTCHARTtmp)
			Throw
		End Try

		'----------------------------------- Chiudi i files
		FileClose(SrcUSR)
		FileClose(DestTEMP)

		' Replacement happens only after both files are closed; the reload then refreshes
		' tDbKjellbergFULL.USR from the new file.
		Kill(szPathFileUSR_Plasma_Kjellberg)
		Rename(sCUTCHARTtmp, szPathFileUSR_Plasma_Kjellberg)

		'----------------------------------- Ricarica dalla CNC il nuovo file appena scritto
		Call LeggiFileFacUsr_Kjellberg(KjellbergGestioneTabelle.tDbKjellbergFULL.USR, False)
	End Sub

	''' <summary>
	''' Only sHeader is assigned; other members of tDbDest are left as they were.
	''' </summary>
	Public Sub CloneProcess_Kjellberg(ByRef tDbSource As DATI_PROCESSI_ID_K, ByRef tDbDest As DATI_PROCESSI_ID_K)

		tDbDest.sHeader = tDbSource.sHeader

	End Sub

	''' <summary>
	''' Brings up the serial link through the exchange block. It writes 1013 to offset 5 and sends
	''' PortaCom.Dati from offset 64. It then writes 100 to offset 5, waits 200 ms, and reads offset
	''' 12, succeeding when bit 0 is set. The result is bComPortInizializzata, which
	''' GestisciComandi_Kjellberg requires before it acts.
	''' </summary>
	Public Function InitPortCOMx() As Boolean
		Dim i As Short
		Dim nRet As Short
		Dim rDblWr(CShort(UBound(tAreeR.PortaCom.Dati))) As Double

		'Inizializzo comunicazioni seriali
		With tAreeR
			Call WriteOneDoubleR(CInt(KjellbergScambio_Prima_R), 5, 1013)

			frmTrace1.ShowTrace("resettato comunicazioni seriali")

			ReDim Preserve rDblWr(UBound(tAreeR.PortaCom.Dati))


			For i = 0 To UBound(tAreeR.PortaCom.Dati)
				rDblWr(i) = .PortaCom.Dati(i)
			Next i

			Try
				' Every PortaCom.Dati entry is written from offset 64 on;
				' LeggiFileConfig_Kjellberg fills entry 0 with the zero-based port and entry 1
				' with the baud index.
				nRet = CncArea.RDoubleWrite(KjellbergScambio_Prima_R + 64, rDblWr, UBound(tAreeR.PortaCom.Dati) + 1)
				frmTrace1.ShowTrace("scritto 6064 e 6065 - esito= " & Hex(nRet))
			Catch ex As Exception
				frmTrace1.ShowTrace("Errore write com & baud: esito= " & Hex(nRet))
			End Try

			ReDim rDblWr(0)
			'-------------------------------- Verifica lo stato della porta
			nRet = CncArea.RDoubleRead(KjellbergScambio_Prima_R + 12, rDblWr, 1)

			' If the port already reports bit 0, 100 is written one extra time with its own 200 ms
			' wait, before the write below that always runs.
			If (rDblWr(0) And 1) <> 0 Then

				ReDim rDblWr(0)
				'write 100 in &6005 = activale comunication
				rDblWr(0) = 100
				Try
					nRet = CncArea.RDoubleWrite(CInt(KjellbergScambio_Prima_R + 5), rDblWr, 1)	'scrive rDblWr  sul controllo
					frmTrace1.ShowTrace("scritto 100 in 6005 - esito= " & Hex(nRet))
				Catch ex As Exception
					frmTrace1.ShowTrace("Errore attivando la comunicazione: esito= " & Hex(nRet))
				End Try
				System.Threading.Thread.Sleep(200)
			End If

			ReDim rDblWr(0)
			'write 100 in &6005 = activale comunication
			rDblWr(0) = 100
			Try
				nRet = CncArea.RDoubleWrite(KjellbergScambio_Prima_R + 5, rDblWr, 1)	'scrive rDblWr  sul controllo
				frmTrace1.ShowTrace("scritto 100 in 6005 - esito= " & Hex(nRet))
			Catch ex As Exception
				frmTrace1.ShowTrace("Errore attivando la comunicazione: esito= " & Hex(nRet))
			End Try


			System.Threading.Thread.Sleep(200)

			'Aspetta una risposta positiva dall'interfaccia (lo stato deve diventare 1=IDLE)
			ReDim rDblWr(0)

			Try
				nRet = CncArea.RDoubleRead(KjellbergScambio_Prima_R + 12, rDblWr, 1)
				If (rDblWr(0) And &H1) <> 0 Then
					sDiagCOMx = ""
					' Success clears whatever code is pending in OUT_ERRORE_1, not only codes set
					' for the port.
					If OUT_ERRORE_1 <> 0 Then OUT_ERRORE_1 = 0
					bComPortInizializzata = True
					frmTrace1.ShowTrace("porta seriale inizializzata")
				Else
					If OUT_ERRORE_1 = 0 Then OUT_ERRORE_1 = 1005
					bComPortInizializzata = False
				End If
			Catch ex As Exception
				' If this read throws, bComPortInizializzata keeps its previous value, and that
				' value is returned.
				frmTrace1.ShowTrace("Errore leggendo R6012: esito= " & Hex(nRet))
			End Try

		End With

		InitPortCOMx = bComPortInizializzata
	End Function


	''' <summary>
	''' Reads the port state at offset 12 and updates bComPortInizializzata and sDiagCOMx. It
	''' returns 1 when the port is usable, 1005 or 1006 for port faults, and 0 otherwise.
	''' GestisciComandi_Kjellberg treats any result other than 1 as a lost link.
	''' </summary>
	Public Function CheckPortCOMx() As Short
		Dim nNumAttese As Short
		Dim nRet As Short
		Dim rDblVal As Double
		Dim Init_InCorso_POS As Integer
		Dim sDebugMsg As String
		Dim Init_InCorso_BIT As Integer

		' While the CNC is in alt, or the generator is off or disabled, the port is not read: the
		' call returns 1 and marks the port initialized.
		If Cnc.IsInAlt() = 1 Or (IN_STATO_GEN And 1) = 0 Or (IN_STATO_GEN And 256) = 0 Then
			sDiagCOMx = ""
			bComPortInizializzata = True
			CheckPortCOMx = 1
			Exit Function
		End If

		Call ReadOneDoubleR((KjellbergScambio_Prima_R), 12, rDblVal)

		' When input bit &H1000 is on, it is answered on output bit &H1000 and the port is marked
		' uninitialized. The 1 set here survives only for states the Select does not list. With
		' state -2, for instance, the config is reloaded, and then the Select sets sDiagCOMx again
		' and returns 1005.
		If (BIT_IN_Chk(&H1000) = 1) Then
			''E INUTILE CHIEDERE ALL UTENTE
			''DI FATTO LO STATO E ERRORE LOCALE SOLO DA RESETTARE CON I BOTTONI DI INIT
			Call BIT_OUT_Set(&H1000)
			If rDblVal = -2 Then LeggiFileConfig_Kjellberg()
			sDiagCOMx = ""
			bComPortInizializzata = False
			CheckPortCOMx = 1
		End If

		Select Case (rDblVal) '(0 UNDEFINITION, 1 IDLE, 2 LOCALCONTROL, -1 COMMUNICATION INTERRUPTED)


			Case 0 ' KJ_STS_UNDEF     
				frmTrace1.ShowTrace("stato KJ_STS_UNDEF")
				CheckPortCOMx = 0
				bComPortInizializzata = False
			Case 1 'KJ_STS_IDLE       
				frmTrace1.ShowTrace("stato KJ_STS_IDLE")
				CheckPortCOMx = 1
				bComPortInizializzata = True

			Case -1 '  KJ_STS_COMM_INT
				frmTrace1.ShowTrace("Comunication interrupted, reset COM" & CStr(tAreeR.PortaCom.Dati(0) + 1))
				CheckPortCOMx = 1006 ' segnalera l'errore di comunicazione persa
				bComPortInizializzata = False
			Case 2 'KJ_STS_LOCALCNTRL 
				frmTrace1.ShowTrace("Local Control, reset COM" & CStr(tAreeR.PortaCom.Dati(0) + 1))


				' Local control resets the link with the same 1013 write InitPortCOMx starts with,
				' and 0 is returned so the caller reports the link as lost.
				Call WriteOneDoubleR(CInt(KjellbergScambio_Prima_R), 5, 1013)

				CheckPortCOMx = 0
				bComPortInizializzata = False
			Case -2
				sDiagCOMx = "Parameters error on serial port COM" & CStr(tAreeR.PortaCom.Dati(0) + 1)
				Call frmTrace1.ShowTrace(sDiagCOMx)
				CheckPortCOMx = 1005
				bComPortInizializzata = False

			Case -3
				sDiagCOMx = "Generical error on serial port COM" & CStr(tAreeR.PortaCom.Dati(0) + 1)
				Call frmTrace1.ShowTrace(sDiagCOMx)
				CheckPortCOMx = 1005
				bComPortInizializzata = False

		End Select
	End Function

	''' <summary>
	''' Writes one value to R register nBaseR + nOffset. CShort runs inside the Try, so an address
	''' sum above 32767 is caught like a write error and returns False. True means only that the
	''' call did not throw; nRet is not inspected.
	''' </summary>
	Public Function WriteOneDoubleR(ByRef nBaseR As Integer, ByRef nOffset As Integer, ByRef dValue As Double) As Boolean
		Dim nRet As Integer
		Dim rDblWr(0) As Double

		rDblWr(0) = dValue
		Try
			nRet = CncArea.RDoubleWrite(CShort(nBaseR + nOffset), rDblWr, 1)
			WriteOneDoubleR = True
		Catch ex As Exception
			frmTrace1.ShowTrace("Error RDoubleWrite: esito= " & Hex(nRet))

			WriteOneDoubleR = False
		End Try
	End Function

	''' <summary>
	''' Reads one value at nBase + nOffset into dValue. When the read throws, dValue keeps its
	''' previous value, and callers that ignore the result go on with it, such as nTmp starting at 0
	''' in GestisciComandi_Kjellberg.
	''' </summary>
	Public Function ReadOneDoubleR(ByRef nBase As Integer, ByRef nOffset As Integer, ByRef dValue As Double) As Boolean
		Dim nRet As Integer
		Dim rDblRd(0) As Double

		Try
			nRet = CncArea.RDoubleRead(CShort(nBase + nOffset), rDblRd, 1)
			dValue = rDblRd(0)
			ReadOneDoubleR = True
		Catch ex As Exception
			frmTrace1.ShowTrace("Error RDoubleRead: esito= " & Hex(nRet))

			ReadOneDoubleR = False
		End Try
	End Function

End Module
