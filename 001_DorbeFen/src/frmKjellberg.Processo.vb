' Drives the plasma process page for the Kjellberg generators. The operator picks a cutting
' process either from a selection dialog or by narrowing combo boxes; the code loads that
' process's parameters from the user table tDbKjellbergFULL.USR, shows them, and records the
' chosen process number per generator in tArrayGeneratori_Kjellberg and in the configuration file.
' The shared flag bAggiornamentoInCorso is raised around the programmatic refreshes so the combo
' change handlers ignore the events those refreshes cause. Generators are numbered from 1, so
' IndexGeneratoreAttuale - 1 is both the array index and the tab index. Option Compare Text makes
' every string comparison here case-insensitive, so "yes" matches "YES".
Option Compare Text
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmKjellberg
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' WithEvents lets the handlers below attach to these controls through Handles clauses.
	''' </summary>
	Public WithEvents frmProcessiTaglio As System.Windows.Forms.GroupBox
	Public WithEvents txtFunzioneH As System.Windows.Forms.TextBox
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Picture1 As System.Windows.Forms.PictureBox
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	
	''' <summary>
	''' Runs the selection dialog over a copy of ListaProcessi_Kjellberg and then applies the
	''' choice. The picked entry is split into fields, the process number is taken from the first
	''' field, and the parameters are loaded and shown. The number is then saved for the current
	''' generator and written under the FunzioneH key of its INI section.
	''' </summary>
	Private Sub SelezionaProcesso_Kjellberg()
		
		Dim nIndexProcessoSel As Short
		Dim bResult As Boolean
		Dim IndexPosParametro As Short
		Dim sParametri(0) As String
		Dim sIndexParamSelezionato As String
		Dim DatiProcessoSel As DATI_PROCESSI_ID_K
		
		'Salva il parametro selezionato nella variabile generale
		'in modo da evidenziare il processo utilizzato dal touch
		sParamSelezionato = txtFunzioneH.Text
		
		'Visualizza la lista dei processi attivi
		ListaProcessi = VB6.CopyArray(ListaProcessi_Kjellberg)
		' The dialog is modal, so execution resumes only after it closes, and the outcome is read
		' back from the shared sParamSelezionato and nIndexParamSelezionato.
		frmSelezionaProcessi.ShowDialog()
		
		
		'Lo stato del parametro viene risettato su ENABLED al ritorno al Touch
		If sParamSelezionato = "" Or nIndexParamSelezionato = "" Then
			Exit Sub
		End If
		
		' The whole update is skipped while another refresh holds the flag; raising it here keeps
		' the combo handlers from reacting to the fields this refresh rewrites.
		If Not bAggiornamentoInCorso Then
			
			bAggiornamentoInCorso = True
			
			'Visualizza il processo attivo
			txtFunzioneH.Text = sParamSelezionato
			
			
			SeparaParametri(sParamSelezionato, sParametri)
			sIndexParamSelezionato = sParametri(0)
			
			' Mid from position 2 drops the leading character, so a first field such as "P7" gives
			' process number 7; CShort throws if the remainder is not numeric.
			Dim nProcessSelect As Short = CShort(Mid(sIndexParamSelezionato, 2))
			
			Dim sCommento As String = sParametri(1)
			Dim schAlimentation As String = sParametri(2)
			Dim gasAlimentation As String = sParametri(3)
			Dim sCutType As String
			' The cut type is the fifth field only when exactly five fields are present; otherwise
			' a single space is used.
			If UBound(sParametri) = 4 Then
				sCutType = sParametri(4)
			Else
				sCutType = " "
			End If
			
			Dim sSpessore As String
			Dim sCorrente As String
			
			
			' When this returns False, the fields are cleared and only the material list is
			' rebuilt.
			bResult = LoadProcessParametersCutUSR_Kjellberg(nProcessSelect, DatiProcessoSel, nIndexProcessoSel)
			If bResult Then
				
				'Inizializza le combo dei process parameters
				ShowParametriPlasma_Kjellberg(DatiProcessoSel, True)
				
				
				'Leggi le tabelle dei processi selezionati e
				'verifica se i dati attuali sono uguali al processo caricato in tabella
				'Se sono diversi cambia il colore dello sfondo altrimenti lasciali normali
				VerificaSeDatiSonoCambiatiSettaColore_Kjellberg()
				
			Else
				
				'Reinizializza i campi se per caso venisse tolto un processo
				ClearAllField_Kjellberg()
				UpdateMateriali_Kjellberg()
				
			End If
			
			
			'Salva la funzione selezionata per il successivo ReBoot
			tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sFunzioneH = CStr(nProcessSelect)
			
			' With generator 2 selected, the number goes to array element 1 and to section
			' "Generatore 2" of the Kjellberg config file; this runs even when loading the
			' parameters failed.
			Dim SezioneFileINI As String = "Generatore " & IndexGeneratoreAttuale
			Dim ParamFileINI As String = "FunzioneH"
			Dim ValoreParamFileIni As String = CStr(nProcessSelect)
			
			ScriviKeyFileConfig(SezioneFileINI, ParamFileINI, ValoreParamFileIni, szConfigFilePathKjellberg)
			
			
			AggiornaTestiLabel_Kjellberg()
			
			bAggiornamentoInCorso = False
			
		End If
		
	End Sub
	''' <summary>
	''' Writes the version into the first status bar item, using the Italian caption when
	''' sLangExtension is "ITA" in any letter case and the English one otherwise.
	''' </summary>
	Public Sub ShowSwVersionDorbeFen_Kjellberg()
		
		If sLangExtension = "ITA" Then
			stbPlasmaKjellberg.Items(0).Text = "DorbeFen Versione: " & szVersione
		Else
			stbPlasmaKjellberg.Items(0).Text = "DorbeFen Version: " & szVersione
		End If
		
	End Sub
	
	Private Sub butFactory_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butFactory.Click
		' The factory restore runs only after the operator answers Yes to the confirmation.
		If MsgBox(MsgRipristinaDatiFactory, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, MsgAttenzione) = MsgBoxResult.Yes Then
			RipristinaDatiFactory_Kjellberg()
		End If
		
		
	End Sub
	
	Private Sub butSalva_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butSalva.Click
		
		'Salva il processo attualmente visualizzato a video
		'nella tabella dei dati utente
		
		SalvaProcessoAttuale_Kjellberg()
		
	End Sub
	
	Private Sub butPartiDiUsura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butPartiDiUsura.Click
		'FORM PAGINA 1
		frmKjellbergConsumabili1.ShowDialog()
		
	End Sub
	
	Private Sub butFaultInfo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butFaultInfo.Click
		
		Call frmKjellbergInfoErrori.ShowDialog()
		
	End Sub
	
	Private Sub butMonitor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butMonitor.Click
		' The page is hidden rather than closed, so its fields and state remain as they were until
		' it is shown again.
		Me.Hide()
		frmPlasmaKjellbergMonitor1.Visible = True
	End Sub
	
	Private Sub butPlasma_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butPlasma.Click
		
	End Sub
	
	Private Sub butOssiTaglio_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butOssiTaglio.Click
		Me.Hide()
		frmOssiTaglio1.Visible = True
	End Sub
	
	Private Sub butWaterJet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butWaterJet.Click
		Me.Hide()
		frmWaterJet1.Visible = True
	End Sub
	
	Private Sub butInviaDati_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butInviaDati.Click
		
		' Only the serial state changes here, to request parameter info; nothing is transmitted in
		' this handler. While the line is still initializing, the request is dropped rather than
		' queued.
		If Not (nStatoSeriale_Kjellberg = STATI_LINEA_KJELLBERG.IN_INIZIALIZZAZIONE_K) Then
			nStatoSeriale_Kjellberg = STATI_LINEA_KJELLBERG.INVIA_INFO_PARAMETRI
		End If
		
	End Sub
	''' <summary>
	''' Returns False in every case; the generator and device arguments are not read.
	''' </summary>
	Public Function CheckError_Kjellberg(ByRef nGen As Short, ByRef nDevice As Short) As Boolean
		
		Dim bOut As Boolean
		
		bOut = False
		
		Return bOut
		
	End Function
	
	''' <summary>
	''' Looks at the command at the head of the send queue (index pToDo) and, for status 2, checks
	''' whether it has a transmit time but no receive time. As written, no branch changes bOut, so
	''' the result is always False.
	''' </summary>
	Public Function CheckTimeOut_Kjellberg() As Boolean
		
		Dim bOut As Boolean
		Dim nComandoInProcessing As Short
		
		bOut = False
		
		With tComandiDaInviare_Kjellberg
			
			'Controlla sul comando attualmente in TX (in testa alla coda)
			nComandoInProcessing = .pToDo
			Select Case (.tComando(nComandoInProcessing).iStatus)
				Case 2
					If (tComandiDaInviare_Kjellberg.tComando(tComandiDaInviare_Kjellberg.pToDo).cTimeTX <> 0) And (tComandiDaInviare_Kjellberg.tComando(tComandiDaInviare_Kjellberg.pToDo).cTimeRX = 0) Then
						
					End If
			End Select
			
		End With
		
		Return bOut
		
	End Function
	
	''' <summary>
	''' Works on the 1-based generator nGenAttuale and does nothing for a generator not marked
	''' present; the INFO_PARAMETRI_PROCESSO_49 code is chosen only when bCompleto is True.
	''' </summary>
	Public Sub MemRichiesteInfoGeneratore_Kjellberg(ByRef nGenAttuale As Short, ByRef bCompleto As Boolean)
		
		Dim nGen As Short
		Dim nCmdCodeKjell As Short
		
		nGen = nGenAttuale
		
		With tArrayGeneratori_Kjellberg(nGen - 1)
			
			If .bPresente Then
				
				If (bCompleto) Or (frmThermalDiag.Visible = True) Then
					
					If (bCompleto) Then
						nCmdCodeKjell = CMD_K.INFO_PARAMETRI_PROCESSO_49
						
					End If
				End If
				
			End If
			
		End With
		
	End Sub
	''' <summary>
	''' Resets both control-array slots, 1 and 2: the four selection combos lose all their items,
	''' gas name boxes become empty and numeric boxes show 0. The generator table and the saved
	''' process number are not touched.
	''' </summary>
	Public Sub ClearAllField_Kjellberg()
		
		Dim m As Short
		
		For m = 1 To 2
			cbMateriale(m).Items.Clear()
			cbSpessore(m).Items.Clear()
			cbCorrente(m).Items.Clear()
			cbTipoTaglio(m).Items.Clear()
			
		Next 
		
		For m = 1 To 2
			
			txtGasPG1(m).Text = ""
			txtGasPG2(m).Text = ""
			txtGasPG3(m).Text = ""
			txtPressionePG1(m).Text = CStr(0)
			txtPressionePG3(m).Text = CStr(0)
			
			txtPressionePG1(m).Text = CStr(0)
			txtPressionePG1(m).Text = CStr(0)
			txtPressionePG2(m).Text = CStr(0)
			txtPressionePG3(m).Text = CStr(0)
			
			txtPressionePG1(m).Text = CStr(0)
			txtPressioneWG1(m).Text = CStr(0)
			txtPressioneWG2(m).Text = CStr(0)
			txtGasWG1(m).Text = ""
			txtGasWG2(m).Text = ""
			
			txtVelocita(m).Text = CStr(0)
			txtKerf(m).Text = CStr(0)
			
			txtAltezzaInnesco(m).Text = CStr(0)
			txtAltezzaSfondamento(m).Text = CStr(0)
			txtTensioneArco(m).Text = CStr(0)
			txtCorrenteArco(m).Text = CStr(0)
			txtRitardoSfondamento(m).Text = CStr(0)
			
			txtAltezzaTaglio(m).Text = CStr(0)
			
			txtRitardoInserzioneHCS(m).Text = CStr(0)
			txtRitardoMovimentoHCS(m).Text = CStr(0)
			
			txtCorrenteSpigolo(m).Text = CStr(0)
			
		Next 
	End Sub
	
	
	''' <summary>
	''' Scans the user processes in order for the first whose header matches cut type (held in
	''' sCommentary), material, thickness and current, all compared case-insensitively. It returns
	''' that entry's sProcCutID as a number, or 0 when nothing matches or the table is empty. For
	''' example, a match in the third entry with ID "15" returns 15 and stops the scan.
	''' </summary>
	Public Function FindProcessNumberUSR_Kjellberg(ByRef sMat As String, ByRef sSpes As String, ByRef sCorr As String, ByRef sType As String) As Short
		
		Dim nIndexProcesso As Short
		Dim iNumProcess As Short
		
		'Ritorno il numero di processi
		FindProcessNumberUSR_Kjellberg = 0
		
		
		For nIndexProcesso = 0 To tDbKjellbergFULL.USR.nNumeroProcessi - 1
			
			With tDbKjellbergFULL.USR.sProcessi(nIndexProcesso)
				
				If .sHeader.sCommentary = sType Then
					If .sHeader.sMaterial = sMat Then
						If .sHeader.sThickness = sSpes Then
							If .sHeader.sCuttingCurrent = sCorr Then
								FindProcessNumberUSR_Kjellberg = CShort(.sHeader.sProcCutID)
								Exit For
							End If
						End If
					End If
				End If
				
			End With
			
		Next 
		
		
	End Function
	
	''' <summary>
	''' Reacts only to operator changes: it is ignored during a programmatic refresh and when the
	''' text equals the current already stored for this generator, which also absorbs repeated
	''' events for the same value.
	''' </summary>
	Public Sub cbCorrente_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCorrente.SelectedIndexChanged
		Dim nIndex As Short = cbCorrente.GetIndex(eventSender)
		
		Dim sMaterial As String
		Dim sSpessore As String
		Dim sCorrente As String
		Dim sTipoTaglio As String
		Dim bResult As Boolean
		Dim sParameter As DATI_PROCESSI_ID_K
		Dim nIndexProcess As Short
		Dim nIndexProcessCutCorr As Short
		Dim sDefGas As String
		Dim sFunzioneH As Short
		
		If Not bAggiornamentoInCorso Then
			
			If (tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sCorrente = cbCorrente(nIndex).Text) Then
				Exit Sub
			End If
			
			bAggiornamentoInCorso = True
			
			'Salva il nuovo campo nella tabella del generatore
			tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sCorrente = cbCorrente(nIndex).Text
			
			'Cerca il processo correntemente selezionato
			sFunzioneH = FindProcessNumberUSR_Kjellberg(cbMateriale(nIndex).Text, cbSpessore(nIndex).Text, cbCorrente(nIndex).Text, cbTipoTaglio(nIndex).Text)
			
			'Legge il processo correntemente selezionato dall'utente
			nIndexProcess = sFunzioneH
			' The load result is not checked, so when no process matches, 0 is stored as the
			' generator's process number.
			bResult = LoadProcessParametersCutUSR_Kjellberg(nIndexProcess, sParameter, nIndexProcessCutCorr)
			
			'Salva il numero del processo nella tabella delle funzioni
			tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sFunzioneH = CStr(nIndexProcess)
			
			'Aggiorna tutti i dati sul Video
			AggiornaDatiVideo_Kjellberg(False)
			
			bAggiornamentoInCorso = False
			
		End If
	End Sub
	
	
	
	Private Sub cbCorrente_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCorrente.Enter
		Dim nIndex As Short = cbCorrente.GetIndex(eventSender)
		
	End Sub
	
	Private Sub cbCorrente_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbCorrente.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' KeyData keeps the modifier keys above the low 16 bits, so integer division by &H10000
		' leaves only the Shift, Control and Alt bits for ComboWriteManage.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim nIndex As Short = cbCorrente.GetIndex(eventSender)
		ComboWriteManage(cbCorrente(nIndex), KeyCode, Shift)
	End Sub
	
	Private Sub cbCorrente_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbCorrente.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim nIndex As Short = cbCorrente.GetIndex(eventSender)
		' With bCbReadOnly set, the typed character is replaced by Chr(0) and marked handled, so
		' the combo text cannot be changed by typing.
		If bCbReadOnly Then KeyAscii = 0
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub cbTipoTaglio_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbTipoTaglio.Enter
		Dim nIndex As Short = cbTipoTaglio.GetIndex(eventSender)
		
	End Sub
	
	''' <summary>
	''' Enter (key code 13) opens the process selection; any other key is suppressed unless
	''' bPermettiModificaDati allows editing.
	''' </summary>
	Private Sub txtFunzioneH_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs)
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If KeyCode = 13 Then ' ENTER
			
			SelezionaProcesso_Kjellberg()
			
		Else
			If Not bPermettiModificaDati Then
				eventArgs.SuppressKeyPress = True
			End If
		End If
	End Sub
	
	Private Sub txtFunzioneH_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Every character is discarded, so the process box can only be filled through the
		' selection dialog.
		KeyAscii = 0
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Public Sub cbTipoTaglio_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbTipoTaglio.SelectedIndexChanged
		Dim nIndex As Short = cbTipoTaglio.GetIndex(eventSender)
		
		Dim sMaterial As String
		Dim sSpessore As String
		Dim sCorrente As String
		Dim sTipoTaglio As String
		Dim bResult As Boolean
		Dim sParameter As DATI_PROCESSI_ID_K
		Dim nIndexProcess As Short
		Dim sDefGas As String
		Dim sFunzioneH As Short
		
		If Not bAggiornamentoInCorso Then
			
			' Uses the same guards as the current handler: no action during a refresh or when the
			' cut type is unchanged.
			If (tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sTipoTaglio = cbTipoTaglio(nIndex).Text) Then
				Exit Sub
			End If
			
			
			bAggiornamentoInCorso = True
			
			'Salva il nuovo campo nella tabella del generatore
			tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sTipoTaglio = cbTipoTaglio(nIndex).Text
			
			' The material, thickness and current lists are rebuilt in this order before the
			' lookup, so the lookup uses the combo texts as the rebuild leaves them.
			UpdateMateriali_Kjellberg()
			
			UpdateSpessori_Kjellberg(sParameter)
			UpdateCorrenti_Kjellberg(sParameter)
			
			
			sFunzioneH = FindProcessNumberUSR_Kjellberg(cbMateriale(nIndex).Text, cbSpessore(nIndex).Text, cbCorrente(nIndex).Text, cbTipoTaglio(nIndex).Text)
			
			'Legge il processo correntemente selezionato
			nIndexProcess = sFunzioneH
			
			' No parameters are loaded here; the stored number, which is 0 when nothing matched,
			' is followed by a refresh with True, where the current handler passes False.
			tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sFunzioneH = CStr(nIndexProcess)
			
			AggiornaDatiVideo_Kjellberg(True)
			
			bAggiornamentoInCorso = False
			
		End If
		
	End Sub
	
	Private Sub cbTipoTaglio_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbTipoTaglio.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim nIndex As Short = cbTipoTaglio.GetIndex(eventSender)
		ComboWriteManage(cbTipoTaglio(nIndex), KeyCode, Shift)
	End Sub
	
	Private Sub cbTipoTaglio_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbTipoTaglio.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim nIndex As Short = cbTipoTaglio.GetIndex(eventSender)
		If bCbReadOnly Then KeyAscii = 0
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' On each activation the window is put on top and moved back to the location saved at load.
	''' </summary>
	Private Sub frmPlasmaKjellberg_Activated(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		
		If Not Me.Handle.ToInt32 = 0 Then
			SetTopmostWindow(Me.Handle.ToInt32)
			Me.Location = nPointKjellberg
		End If
		
		' While bInitInCorso_K is set, only the topmost and position steps run.
		If bInitInCorso_K Then Exit Sub
		
		' visualizza 'Versione DorbeFen'
		'------------------------------
		ShowSwVersionDorbeFen_Kjellberg()
		
		
		'Enable del bottone OssiTaglio
		'-----------------------------
		If (ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI") Then
			' Enabled only when the OssiTaglio entry is marked present as "YES" or "SI" in any
			' letter case; the WaterJet button below follows the same rule.
			butOssiTaglio.Enabled = True
		Else
			butOssiTaglio.Enabled = False
		End If
		
		
		'--------------------------------------------------------------------------------------------------
		'Abilitazione del bottone WaterJet
		'
		If (tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI") Then
			butWaterJet.Enabled = True
		Else
			butWaterJet.Enabled = False
		End If
		
		' bApertoForm is False while this form is active and becomes True again on deactivation.
		bApertoForm = False
		
		
		
		' Selects the tab of the current generator, whose index is the generator number minus 1.
		AttivaTabStop_Kjellberg(IndexGeneratoreAttuale)
		tabStripKjellberg.SelectedIndex = IndexGeneratoreAttuale - 1
		
		
		' Lets pending window messages, such as the repaint from the tab change, run before the
		' handler returns.
		Application.DoEvents()
		
	End Sub
	
	Private Sub frmPlasmaKjellberg_Deactivate(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles Me.Deactivate
		
		bApertoForm = True
		
	End Sub
	
	''' <summary>
	''' Runs when the form loads: it positions the form, reads its texts, trims the tabs to the
	''' generators present, sets the status colors and restores the last process saved for the
	''' current generator.
	''' </summary>
	Private Sub frmPlasmaKjellberg_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Dim DatiProcessoSel As DATI_PROCESSI_ID_K
		Dim nIndexProcessCutCorr As Short
		Dim sFunzioneH As Short
		Dim m As Short
		
		If IsEmulator() Then
			' In the emulator the form is centered on a 1024 by 768 area; for example, an 800-wide
			' form gets Left = (1024 - 800) / 2 = 112.
			Me.Left = (1024 - Me.Size.Width) / 2
			Me.Top = (768 - Me.Size.Height) / 2
		End If
		
		' Saved so that every activation can restore this position.
		nPointKjellberg = Me.Location
		
		LeggiFileTesti_Kjellberg()
		
		' Raised so that selecting the tab and clearing the fields do not trigger the combo
		' handlers.
		bAggiornamentoInCorso = True
		
		tabStripKjellberg.SelectedIndex = IndexGeneratoreAttuale - 1
		Application.DoEvents()
		
		With tDbKjellbergFULL.USR
			
			labTitolo.Text = "Kjellberg" & " - " & .sRevision & " - " & .sRevisionDate
			labModello.Text = .sDbName
			
			' Tabs beyond the first two are removed, index 3 before index 2, so index 2 still
			' refers to the same page when its turn comes.
			If tabStripKjellberg.TabPages.Count > 2 Then
				tabStripKjellberg.Controls.Remove(tabStripKjellberg.TabPages(3))
				tabStripKjellberg.Controls.Remove(tabStripKjellberg.TabPages(2))
			End If
			
			' Counting down keeps the lower tab index valid after a removal; with generator 1
			' absent and 2 present, only tab 0 is removed and the remaining tab belongs to the
			' second generator.
			For m = 2 To 1 Step -1
				If Not (tArrayGeneratori_Kjellberg(m - 1).bPresente) Then
					If (tabStripKjellberg.TabPages.Count > (m - 1)) Then
						tabStripKjellberg.Controls.Remove(tabStripKjellberg.TabPages(m - 1))
					End If
				End If
			Next 
		End With
		
		
		
		
		
		' visualizza in che condizione siamo, `a capo` in generale
		' con il codice che fa comparire vicino al bottone DORDANOR se abbiamo un errore
		' (''Normale'' o ''Errore Generatore'')
		'---------------------------------------------------------
		With stbPlasmaKjellberg
			.AutoSize = False
		End With
		' Coral marks the error state; the normal color is captured from the first status item
		' before anything changes it.
		mFormBackColorError_KJ = System.Drawing.Color.Coral
		mFormBackColorNormal_KJ = frmPlasmaKjellberg1.stbPlasmaKjellberg.Items(0).BackColor
		
		frmPlasmaKjellberg1.stbPlasmaKjellberg.Items(0).BackColor = mFormBackColorNormal_KJ
		
		ClearAllField_Kjellberg()
		
		' Lowered before the restore below, and raised again only around the fallback clear.
		bAggiornamentoInCorso = False
		
		' An empty saved value means no process is restored; otherwise the saved text must convert
		' with CShort.
		If tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sFunzioneH <> "" Then
			
			sFunzioneH = CShort(tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sFunzioneH)
			If LoadProcessParametersCutUSR_Kjellberg(sFunzioneH, DatiProcessoSel, nIndexProcessCutCorr) Then
				
				'Inizializza le combo dei process parameters
				ShowParametriPlasma_Kjellberg(DatiProcessoSel, True)
				
				
				'Leggi le tabelle dei processi selezionati e
				'verifica se i dati attuali sono uguali al processo caricato in tabella
				'Se sono diversi cambia il colore dello sfondo altrimenti lasciali normali
				VerificaSeDatiSonoCambiatiSettaColore_Kjellberg()
				
			Else
				
				'Reinizializza i campi se per caso venisse tolto un processo
				bAggiornamentoInCorso = True
				ClearAllField_Kjellberg()
				UpdateMateriali_Kjellberg()
				bAggiornamentoInCorso = False
				
			End If
		End If
		
		' The circular send buffer is set up only when communications are configured and
		' bOpzDbtFullPresente is set.
		If bComunicazioniConfigurate And bOpzDbtFullPresente Then
			InitBufferCircolare_Kjellberg()
		End If
		
	End Sub
End Class
