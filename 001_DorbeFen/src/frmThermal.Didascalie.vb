Option Compare Text
Option Strict On
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Friend Class frmThermal
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs when the operator picks a thickness on one of the generator tabs. It stores the new
	''' thickness, refreshes the dependent lists, finds the process matching the five selections and
	''' redraws the screen, which also saves the process number.
	''' </summary>
	Sub cbSpessore_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cbSpessore.SelectedIndexChanged
		Dim Index As Short = cbSpessore.GetIndex(CType(eventSender, ComboBox))
		Dim IDProcesso As DATI_PROCESSI_ID_T
		Dim NumeroProcesso As Short, FrmProc As Short
		
		' The Update* calls below refill combo boxes, which raises this event and the gas event
		' again. While the flag is set, those nested events return here, so only the outer call
		' does the lookup and load.
		If bAggiornamentoInCorso = True Then Exit Sub
		
		' Reselecting the thickness already stored for this generator does nothing, so no reload
		' and no config write. The text goes through MettiPunto here and when stored, so both
		' sides of the comparison have the same form.
		If ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sSpessore = MettiPunto(cbSpessore(Index).Text) Then Exit Sub
		
		' The flag must be set before the stored value and the lists change, because the first
		' refill can already raise a nested event.
		bAggiornamentoInCorso = True
		
		' IndexGeneratoreAttuale counts from 1 and the array from 0. For example, generator 1 is
		' element 0.
		ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sSpessore = MettiPunto(cbSpessore(Index).Text)
		' A new thickness can change which gases, currents and cut types apply. The gas list is
		' therefore rebuilt first, then the two lists that follow from it.
		UpdateGasUsati_Thermal(IDProcesso)
		UpdateCorrenti_Thermal(IDProcesso)
		UpdateTipoTaglio_Thermal(IDProcesso)
		' The lookup reads the combo texts after the lists are rebuilt. It uses whatever gas,
		' current and cut type they show now, not what was selected before the change.
		NumeroProcesso = FindProcessNumberUSR_Thermal(cbMateriale(Index).Text, MettiPunto(cbSpessore(Index).Text), cbCorrente(Index).Text, cbGasUsati(Index).Text, cbTipoTaglio(Index).Text)
		' The process number is kept as text. AggiornaDatiVideo_Thermal turns it back into a
		' number, reloads the process and writes it to the config file.
		ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sFunzioneH = CStr(NumeroProcesso)
		' The result of this load is not checked here. AggiornaDatiVideo_Thermal loads the same
		' number again and decides between showing the parameters and clearing the fields.
		LoadProcessParametersCutUSR_Thermal(NumeroProcesso, IDProcesso, FrmProc)
		AggiornaDatiVideo_Thermal(False)
		
		' Cleared only after the redraw, so events raised while the screen is refreshed are also
		' ignored.
		bAggiornamentoInCorso = False
	End Sub
	
	''' <summary>
	''' Runs when the operator picks a gas. Same sequence as the thickness handler, but the gas list
	''' itself is not rebuilt, because that would refill the combo just changed. Only currents and
	''' cut types, which depend on the gas, are refreshed.
	''' </summary>
	Sub cbGasUsati_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cbGasUsati.SelectedIndexChanged
		Dim Index As Short = cbGasUsati.GetIndex(CType(eventSender, ComboBox))
		Dim IDProcesso As DATI_PROCESSI_ID_T
		Dim NumeroProcesso As Short, FrmProc As Short
		
		If bAggiornamentoInCorso Then Exit Sub
		
		' Unlike thickness, the gas text is compared and stored as shown, without MettiPunto.
		If ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sGasUsati = cbGasUsati(Index).Text Then Exit Sub
		
		bAggiornamentoInCorso = True
		
		ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sGasUsati = cbGasUsati(Index).Text
		UpdateCorrenti_Thermal(IDProcesso)
		UpdateTipoTaglio_Thermal(IDProcesso)
		NumeroProcesso = FindProcessNumberUSR_Thermal(cbMateriale(Index).Text, MettiPunto(cbSpessore(Index).Text), cbCorrente(Index).Text, cbGasUsati(Index).Text, cbTipoTaglio(Index).Text)
		ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sFunzioneH = CStr(NumeroProcesso)
		LoadProcessParametersCutUSR_Thermal(NumeroProcesso, IDProcesso, FrmProc)
		AggiornaDatiVideo_Thermal(False)
		
		bAggiornamentoInCorso = False
	End Sub
	
	
	''' <summary>
	''' Redraws the current generator from the process number stored in sFunzioneH and saves that
	''' number to the config file. When sFunzioneH is empty, nothing is shown, cleared or written.
	''' UpdateAll is only passed on to ShowParametriPlasma_Thermal.
	''' </summary>
	Sub AggiornaDatiVideo_Thermal(ByRef UpdateAll As Boolean)
		Dim IDProcesso As DATI_PROCESSI_ID_T
		Dim NumeroProcesso As Short, FrmProc As Short
		
		If ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sFunzioneH <> "" Then
			
			' sFunzioneH must hold an integer in the Short range. Any other text makes CShort
			' throw before anything on screen changes.
			NumeroProcesso = CShort(ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sFunzioneH)
			' A fresh ID record is passed so that no data from an earlier process reaches the
			' display.
			Call IDProcesso.Initialize()
			' On success the parameters are shown, then the changed-data colours and label texts
			' are updated. On failure every field is cleared and the material list is refilled, so
			' the operator can start a new selection.
			If LoadProcessParametersCutUSR_Thermal(NumeroProcesso, IDProcesso, FrmProc) = True Then
				ShowParametriPlasma_Thermal(IDProcesso, UpdateAll)
				VerificaSeDatiSonoCambiatiSettaColore_Thermal()
				AggiornaTestiLabel_Thermal()
			Else
				ClearAllField_Thermal()
				UpdateMateriali_Thermal()
				AggiornaTestiLabel_Thermal()
			End If
			' Writes back the normalised number. For example, "007" is stored again as "7". This
			' happens whether or not the load succeeded.
			ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sFunzioneH = CStr(NumeroProcesso)
			' Saved under the section of the current generator. For generator 2 the section is
			' "Generatore 2" and the key is FunzioneH. A process that failed to load is still
			' saved.
			ScriviKeyFileConfig("Generatore " & CStr(IndexGeneratoreAttuale), "FunzioneH", CStr(NumeroProcesso), szConfigFilePathThermal)
		End If
		
	End Sub
	
	
	''' <summary>
	''' Sets captions and status texts from the message file szMsgFilePathDorbeFen. The quoted
	''' fallback text of each call is used when the key is absent. Every caption is read into a
	''' 256-character buffer filled with spaces beforehand.
	''' </summary>
	Sub LeggiFileTesti_Plasma_Thermal()
		Dim RetValue As Integer
		Dim BufString As String
		Dim kk As Short
		
		'-----------------------------------------------------------------------------------------------------
		'   Lettura Testi menu di PLASMA per gli eventi tipo ON GOT FOCUS
		'-----------------------------------------------------------------------------------------------------
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		' Every read has the same post-processing. The text is followed in the buffer by a
		' terminating character and the leftover padding. Trim removes the padding and Left(…, Len
		' − 1) drops that last character. For example, "F5", its terminator and 253 spaces trim to
		' 3 characters, and Left keeps 2, giving "F5".
		RetValue = GetPrivateProfileStringW("ThermaDyne", "butMonitor", "F5", BufString, 256, szMsgFilePathDorbeFen)
		butMonitor.Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "labTitolo", "tttt", BufString, 256, szMsgFilePathDorbeFen)
		labTitolo.Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)

		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		' One caption serves all tabs. Each tab appends its 1-based number, so with the fallback
		' the captions read "Plasma 1", "Plasma 2" and so on.
		RetValue = GetPrivateProfileStringW("InComune", "tabStripText", "Plasma", BufString, 256, szMsgFilePathDorbeFen)


		For kk = 1 To CShort(tabStripThermal.TabPages.Count)
			tabStripThermal.TabPages(kk - 1).Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1) & " " & CStr(kk)
			tabStripThermal.Appearance = TabAppearance.Normal
		Next kk
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("InComune", "butFactory", "F1", BufString, 256, szMsgFilePathDorbeFen)
		butFactory.Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("InComune", "butSalva", "F2", BufString, 256, szMsgFilePathDorbeFen)
		butSalva.Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("InComune", "butPlasma", "F6", BufString, 256, szMsgFilePathDorbeFen)
		butPlasma.Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("InComune", "butOssiTaglio", "F7", BufString, 256, szMsgFilePathDorbeFen)
		butOssiTaglio.Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("InComune", "butWaterJet", "F8", BufString, 256, szMsgFilePathDorbeFen)
		butWaterJet.Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("InComune", "butLaser", "F9", BufString, 256, szMsgFilePathDorbeFen)
		butLaser.Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("InComune", "butInviaDati", "F10", BufString, 256, szMsgFilePathDorbeFen)
		butInviaDati.Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)

		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("InComune", "frmProcesso", "ffff", BufString, 256, szMsgFilePathDorbeFen)
		' Elements 1 to 4 of each control array get the same caption, so all four copies of a
		' label read the same text.
		For kk = 1 To 4
			'UPGRADE_WARNING: Bound di frmProcesso è caricato in modo dinamico. È richiesta un'assegnazione completa per assicurarsi il corretto utilizzo. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
			frmProcesso(kk).Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		Next kk
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		' Same key as the read above. The value briefly sits in MemFrmGasPlasma so it can be
		' copied to frmProcessiTaglio.
		RetValue = GetPrivateProfileStringW("InComune", "frmProcesso", "ffff", BufString, 256, szMsgFilePathDorbeFen)
		MemFrmGasPlasma = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		frmProcessiTaglio.Text = MemFrmGasPlasma

		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("InComune", "frmDatiGenerali", "ffff", BufString, 256, szMsgFilePathDorbeFen)
		For kk = 1 To 4
			'UPGRADE_WARNING: Bound di frmDatiGenerali è caricato in modo dinamico. È richiesta un'assegnazione completa per assicurarsi il corretto utilizzo. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
			frmDatiGenerali(kk).Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		Next kk
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		' This overwrites MemFrmGasPlasma. After this method it holds the frmGasPlasma caption,
		' not the frmProcesso one set above.
		RetValue = GetPrivateProfileStringW("ThermaDyne", "frmGasPlasma", "ffff", BufString, 256, szMsgFilePathDorbeFen)
		MemFrmGasPlasma = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		For kk = 1 To 4
			'UPGRADE_WARNING: Bound di frmGasPlasma è caricato in modo dinamico. È richiesta un'assegnazione completa per assicurarsi il corretto utilizzo. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
			frmGasPlasma(kk).Text = MemFrmGasPlasma
		Next kk
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "labMateriale", "intCharCountintCharCount", BufString, 256, szMsgFilePathDorbeFen)
		For kk = 1 To 4
			'UPGRADE_WARNING: Bound di labMateriale è caricato in modo dinamico. È richiesta un'assegnazione completa per assicurarsi il corretto utilizzo. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
			labMateriale(kk).Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		Next kk
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "labSpessore", "intCharCountintCharCount", BufString, 256, szMsgFilePathDorbeFen)
		For kk = 1 To 4
			'UPGRADE_WARNING: Bound di labSpessore è caricato in modo dinamico. È richiesta un'assegnazione completa per assicurarsi il corretto utilizzo. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
			labSpessore(kk).Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		Next kk
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "labCorrenteNominale", "intCharCountintCharCount", BufString, 256, szMsgFilePathDorbeFen)
		For kk = 1 To 4
			'UPGRADE_WARNING: Bound di labCorrenteNominale è caricato in modo dinamico. È richiesta un'assegnazione completa per assicurarsi il corretto utilizzo. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
			labCorrenteNominale(kk).Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		Next kk
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "labGasUsati", "intCharCountintCharCount", BufString, 256, szMsgFilePathDorbeFen)
		For kk = 1 To 4
			'UPGRADE_WARNING: Bound di labGasUsati è caricato in modo dinamico. È richiesta un'assegnazione completa per assicurarsi il corretto utilizzo. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
			labGasUsati(kk).Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		Next kk
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "labTipoTaglio", "intCharCountintCharCount", BufString, 256, szMsgFilePathDorbeFen)
		For kk = 1 To 4
			'UPGRADE_WARNING: Bound di labTipoTaglio è caricato in modo dinamico. È richiesta un'assegnazione completa per assicurarsi il corretto utilizzo. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
			labTipoTaglio(kk).Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		Next kk
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "labPlasmaPreflusso", "intCharCountintCharCount", BufString, 256, szMsgFilePathDorbeFen)
		For kk = 1 To 4
			'UPGRADE_WARNING: Bound di labPlasmaPreflusso è caricato in modo dinamico. È richiesta un'assegnazione completa per assicurarsi il corretto utilizzo. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
			labPlasmaPreflusso(kk).Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		Next kk
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "labPlasmaTaglio", "intCharCountintCharCount", BufString, 256, szMsgFilePathDorbeFen)
		For kk = 1 To 4
			'UPGRADE_WARNING: Bound di labPlasmaTaglio è caricato in modo dinamico. È richiesta un'assegnazione completa per assicurarsi il corretto utilizzo. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
			labPlasmaTaglio(kk).Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		Next kk
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "labPlasmaProtezione", "intCharCountintCharCount", BufString, 256, szMsgFilePathDorbeFen)
		For kk = 1 To 4
			'UPGRADE_WARNING: Bound di labPlasmaProtezione è caricato in modo dinamico. È richiesta un'assegnazione completa per assicurarsi il corretto utilizzo. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
			labPlasmaProtezione(kk).Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		Next kk
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "labVelocita", "intCharCountintCharCount", BufString, 256, szMsgFilePathDorbeFen)
		For kk = 1 To 4
			'UPGRADE_WARNING: Bound di labVelocita è caricato in modo dinamico. È richiesta un'assegnazione completa per assicurarsi il corretto utilizzo. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
			labVelocita(kk).Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		Next kk
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "labKerf", "intCharCountintCharCount", BufString, 256, szMsgFilePathDorbeFen)
		For kk = 1 To 4
			'UPGRADE_WARNING: Bound di labKerf è caricato in modo dinamico. È richiesta un'assegnazione completa per assicurarsi il corretto utilizzo. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
			labKerf(kk).Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		Next kk
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "labTempoSfondamento", "intCharCountintCharCount", BufString, 256, szMsgFilePathDorbeFen)
		For kk = 1 To 4
			'UPGRADE_WARNING: Bound di labTempoSfondamento è caricato in modo dinamico. È richiesta un'assegnazione completa per assicurarsi il corretto utilizzo. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
			labTempoSfondamento(kk).Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		Next kk
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "labRitardoInserzione", "intCharCountintCharCount", BufString, 256, szMsgFilePathDorbeFen)
		For kk = 1 To 4
			'UPGRADE_WARNING: Bound di labRitardoInserzione è caricato in modo dinamico. È richiesta un'assegnazione completa per assicurarsi il corretto utilizzo. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
			labRitardoInserzione(kk).Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		Next kk
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "labRitardoMovimento", "intCharCountintCharCount", BufString, 256, szMsgFilePathDorbeFen)
		For kk = 1 To 4
			'UPGRADE_WARNING: Bound di labRitardoMovimento è caricato in modo dinamico. È richiesta un'assegnazione completa per assicurarsi il corretto utilizzo. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
			labRitardoMovimento(kk).Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		Next kk
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "labAltezzaTaglio", "intCharCountintCharCount", BufString, 256, szMsgFilePathDorbeFen)
		For kk = 1 To 4
			'UPGRADE_WARNING: Bound di labAltezzaTaglio è caricato in modo dinamico. È richiesta un'assegnazione completa per assicurarsi il corretto utilizzo. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
			labAltezzaTaglio(kk).Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		Next kk
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "labAltezzaTrasferimento", "intCharCountintCharCount", BufString, 256, szMsgFilePathDorbeFen)
		For kk = 1 To 4
			'UPGRADE_WARNING: Bound di labAltezzaTrasferimento è caricato in modo dinamico. È richiesta un'assegnazione completa per assicurarsi il corretto utilizzo. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
			labAltezzaTrasferimento(kk).Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		Next kk
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "labAltezzaSfondamento", "intCharCountintCharCount", BufString, 256, szMsgFilePathDorbeFen)
		For kk = 1 To 4
			'UPGRADE_WARNING: Bound di labAltezzaSfondamento è caricato in modo dinamico. È richiesta un'assegnazione completa per assicurarsi il corretto utilizzo. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
			labAltezzaSfondamento(kk).Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		Next kk
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "labTensioneArco", "intCharCountintCharCount", BufString, 256, szMsgFilePathDorbeFen)
		For kk = 1 To 4
			'UPGRADE_WARNING: Bound di labTensioneArco è caricato in modo dinamico. È richiesta un'assegnazione completa per assicurarsi il corretto utilizzo. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
			labTensioneArco(kk).Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		Next kk
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "labCorrenteArco", "intCharCountintCharCount", BufString, 256, szMsgFilePathDorbeFen)
		For kk = 1 To 4
			'UPGRADE_WARNING: Bound di labCorrenteArco è caricato in modo dinamico. È richiesta un'assegnazione completa per assicurarsi il corretto utilizzo. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
			labCorrenteArco(kk).Text = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		Next kk

		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		' The texts from here on are kept in variables for later messages and status bar updates;
		' no control shows them at this point.
		RetValue = GetPrivateProfileStringW("InComune", "MsgAttenzione", "...", BufString, 256, szMsgFilePathDorbeFen)
		MsgAttenzione = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("InComune", "MsgDatiCambiati", "", BufString, 256, szMsgFilePathDorbeFen)
		MsgDatiCambiati = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)

		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "stbInitInCorso", "...", BufString, 256, szMsgFilePathDorbeFen)
		stbInitInCorso_T = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "stbAttesaInizioPurging", "...", BufString, 256, szMsgFilePathDorbeFen)
		stbAttesaInizioPurging_T = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)
		'UPGRADE_WARNING: Dichiarazione delle stringhe non analizzata. Premere per ulteriori informazioni: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="5EA486B6-CAC1-4FBC-B741-31FE6AB585BE"'
		BufString = Space(256)
		RetValue = GetPrivateProfileStringW("ThermaDyne", "stbPurgingInCorso", "...", BufString, 256, szMsgFilePathDorbeFen)
		stbPurgingInCorso_T = VB.Left(VB.Trim(BufString), Len(VB.Trim(BufString)) - 1)

	End Sub
End Class
