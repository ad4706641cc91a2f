' Loads the water-jet screen's captions and messages from a language file through the Windows
' profile-string API, in one method that repeats a single read pattern. Each read picks a section
' ("WaterJet", or "InComune" for the button bar, group captions and some messages), a key and a
' default. It then writes the cleaned text into a control's Text or into variables and structure
' arrays declared elsewhere. The controls must already exist and szMsgFilePathDorbeFen must hold
' the path. The arrays inside tQualitaTaglio, tTipoAbrasivo and tTipoInizioTaglio must already
' cover every index written here, or the assignment fails at run time.
Partial Friend Class frmWaterJet
	Inherits Form

#Region "INZIALIZZAZIONE MASCHERA DI TAGLIO CON GLI OFFSET INIZIALI e CARICAMENTO LISTA CON PIECINGS"

	''' <summary>
	''' Fills this screen's captions and message texts from the language file at
	''' szMsgFilePathDorbeFen. Every read follows the same steps: refill the buffer, read a section
	''' and key, trim, then drop the last character. A missing section or key never raises an error.
	''' That read's default is shown instead, so filler defaults such as "llll" or "###" make a
	''' missing entry visible on screen.
	''' </summary>
	Public Sub LeggiFileTesti_WaterJet()
		'/  TESTI
		'------------------------------------------------------------------------------------------
		Dim rc As Integer
		' Section name passed to the API. It keeps its value across reads, so it is reassigned
		' only when the entries switch between the WaterJet and InComune sections.
		Dim myFormName As String
		' Key name inside the current section. It is set before every read.
		Dim myKey As String
		' Text the API copies into the buffer when the key or section is absent. It is reassigned
		' before each read, so a wrong default never carries over silently.
		Dim myDefault As String
		' The buffer holds 256 characters to match the nSize of 256 passed on every call. The API
		' can then write up to 255 characters plus its terminating null without running past the
		' string.
		Dim myRet As String = Space(256)

		' Reads start in the WaterJet section with the title label. tttt marks a missing title.
		myFormName = "WaterJet"
		myKey = "labTitolo"
		myDefault = "tttt"
		' If the file, section or key cannot be found, the API copies myDefault into the buffer
		' instead. The trim-and-drop step below therefore works the same way for found and missing
		' entries.
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		' Trim$ strips the padding spaces but not the null the API writes after the text, so the
		' last character of the trimmed string is that null and is cut off. Example: for a value
		' Titolo the buffer is Titolo, a null, then 249 spaces; Trim$ leaves 7 characters and Left
		' keeps 6. Strings.Left is qualified because inside a Form a bare Left names the form's
		' Left position property.
		Me.labTitolo.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		' Only the section changes here. The default and key are still assigned before the read,
		' because every call passes all three variables.
		myFormName = "InComune"
		' The function-key defaults F1 to F10 give each button-bar caption a recognisable label
		' when its key is missing.
		myDefault = "F1"
		myKey = "butFactory"
		' Refilling with spaces is needed because the API overwrites only the new text plus its
		' null. After Titolo, reading F1 without a refill would leave F1, a null, olo, the old
		' null, then spaces. The trim-and-drop step would then keep F1 with the stale tail
		' attached.
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.butFactory.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myDefault = "F2"
		myKey = "butSalva"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.butSalva.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		' Unlike the function-key defaults around it, this default is a readable caption, so a
		' missing entry still gives a usable button label.
		myDefault = "Manage DB"
		myKey = "butManageDB"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.butManageDB.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myDefault = "F5"
		myDefault = "F6"
		myKey = "butPlasma"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.butPlasma.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myDefault = "F7"
		myKey = "butOssiTaglio"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.butOssiTaglio.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myDefault = "F8"
		myKey = "butWaterJet"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.butWaterJet.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myDefault = "F9"
		myKey = "butLaser"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.butLaser.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myDefault = "F10"
		myKey = "butInviaDati"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.butInviaDati.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		' The parameter button comes from WaterJet, then the section returns to InComune for the
		' two group captions. Each switch must come before the reads it applies to, since
		' myFormName persists from read to read.
		myFormName = "WaterJet"
		myDefault = "bbb"
		myKey = "butParameter"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.butParameter.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myFormName = "InComune"
		myDefault = "ffff"
		myKey = "frmDatiGenerali"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.frmDatiGenerali.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myDefault = "ffff"
		myKey = "frmProcesso"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.frmProcesso.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		' From here the parameter labels come from the WaterJet section, each with the llll filler
		' default.
		myFormName = "WaterJet"
		myDefault = "llll"
		myKey = "labMateriale"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.labMateriale.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myDefault = "llll"
		myKey = "labSpessore"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.labSpessore.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		' labFunzioneH sits in InComune even though it is read among the WaterJet labels. The
		' section is switched for this one read and switched back before the next key.
		myFormName = "InComune"
		myDefault = "llll"
		myKey = "labFunzioneH"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.labFunzioneH.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myFormName = "WaterJet"
		myDefault = "llll"
		myKey = "labVelocitaTaglio"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.labVelocitaTaglio.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myDefault = "llll"
		myKey = "labKerf"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.labKerf.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		' This label's default is AAAA rather than llll, which sets it apart on screen when its
		' entry is missing.
		myDefault = "AAAA"
		myKey = "labQualitaTaglio"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.labQualitaTaglio.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myDefault = "llll"
		myKey = "labTipoInizioTaglio"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.labTipoInizioTaglio.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myDefault = "llll"
		myKey = "labPressioneDiTaglio"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.labPressioneDiTaglio.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myDefault = "llll"
		myKey = "labVelocitaInUscita"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.labVelocitaInUscita.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myDefault = "llll"
		myKey = "labAnticipoOff"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.labAnticipoOff.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myDefault = "llll"
		myKey = "labAttesaScarico"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.labAttesaScarico.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myDefault = "llll"
		myKey = "labAbrasivo"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.labAbrasivo.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myDefault = "llll"
		myKey = "labQuantitaAbrasivoBassa"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.labQuantitaAbrasivoBassa.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myDefault = "llll"
		myKey = "labQuantitaAbrasivoAlta"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.labQuantitaAbrasivoAlta.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myDefault = "llll"
		myKey = "labAccelerazioneAssi"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.labAccelerazioneAssi.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myDefault = "llll"
		myKey = "labAnticipoRallentamento"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.labAnticipoRallentamento.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myDefault = "llll"
		myKey = "labVelocitaSuRaggio"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		Me.labVelocitaSuRaggio.Text = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myFormName = "InComune"
		myDefault = "###"
		myKey = "MsgAttenzione"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		' From here results go into variables rather than controls. A missing entry leaves ### in
		' the variable instead of message text.
		MsgAttenzione = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
		myDefault = "###"
		myKey = "MsgDatiCambiati"
		myRet = Space(256)
		rc = GetPrivateProfileString(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		MsgDatiCambiati = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "###"
		myKey = "MsgEliminaSpessore"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		MsgEliminaSpessore = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myFormName = "InComune"
		myDefault = "###"
		myKey = "butAggiungiElementoSpessore"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		' The key names a button, but the text is stored in a message variable. No control on this
		' form is changed by this read or the next one.
		MsgButAggiungiElementoSpessore = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "###"
		myKey = "butEliminaElementoSpessore"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		MsgButEliminaElementoSpessore = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myFormName = "WaterJet"
		myDefault = "llll"
		myKey = "labQualitaParam_1"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		' The key suffix matches the array index: labQualitaParam_1 goes to index 1, and so on up
		' to 5. Index 0 of sQualitaTaglioText is not written by this method and keeps whatever it
		' held before.
		tQualitaTaglio.sQualitaTaglioText(1) = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "llll"
		myKey = "labQualitaParam_2"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tQualitaTaglio.sQualitaTaglioText(2) = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "llll"
		myKey = "labQualitaParam_3"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tQualitaTaglio.sQualitaTaglioText(3) = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "llll"
		myKey = "labQualitaParam_4"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tQualitaTaglio.sQualitaTaglioText(4) = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "llll"
		myKey = "labQualitaParam_5"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tQualitaTaglio.sQualitaTaglioText(5) = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		'Abrasivo
		myFormName = "WaterJet"
		myDefault = "llll"
		myKey = "labAbrasivo_0"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		' The abrasive texts start at index 0 and fill indices 0 to 2, again with the key suffix
		' equal to the index. A new entry needs both a new key and an array slot for it.
		tTipoAbrasivo.sTipoAbrasivoText(0) = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "llll"
		myKey = "labAbrasivo_1"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tTipoAbrasivo.sTipoAbrasivoText(1) = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "llll"
		myKey = "labAbrasivo_2"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tTipoAbrasivo.sTipoAbrasivoText(2) = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		'TIPO INIZIO TAGLIO
		myFormName = "WaterJet"
		myDefault = "llll"
		myKey = "labTipoParam_0"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		' These three start-type texts go into the array on tTipoInizioTaglio itself. The blocks
		' that follow write into structures nested inside it.
		tTipoInizioTaglio.sTipoInizioTaglio(0) = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "llll"
		myKey = "labTipoParam_1"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tTipoInizioTaglio.sTipoInizioTaglio(1) = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "llll"
		myKey = "labTipoParam_2"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tTipoInizioTaglio.sTipoInizioTaglio(2) = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		'STANDARD()
		myFormName = "WaterJet"
		myDefault = "llll"
		myKey = "labStandardParam_0"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		' tStandard, tConForaturaDinamica and tConTempiDiSosta are reached through
		' tTipoInizioTaglio. The outer structure and each nested array must exist before this
		' method runs; they receive 3, 4 and 2 texts respectively.
		tTipoInizioTaglio.tStandard.sStandardText(0) = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "llll"
		myKey = "labStandardParam_1"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tTipoInizioTaglio.tStandard.sStandardText(1) = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "llll"
		myKey = "labStandardParam_2"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tTipoInizioTaglio.tStandard.sStandardText(2) = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		'FORATURA()
		myFormName = "WaterJet"
		myDefault = "llll"
		myKey = "labForaturaParam_0"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		' The drilling texts use four entries, indices 0 to 3. This is the largest of the nested
		' arrays filled here.
		tTipoInizioTaglio.tConForaturaDinamica.sConForaturaDinamicaText(0) = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "llll"
		myKey = "labForaturaParam_1"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tTipoInizioTaglio.tConForaturaDinamica.sConForaturaDinamicaText(1) = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "llll"
		myKey = "labForaturaParam_2"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tTipoInizioTaglio.tConForaturaDinamica.sConForaturaDinamicaText(2) = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "llll"
		myKey = "labForaturaParam_3"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tTipoInizioTaglio.tConForaturaDinamica.sConForaturaDinamicaText(3) = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		'TEMPI()
		myFormName = "WaterJet"
		myDefault = "llll"
		myKey = "labTempiParam_0"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		' Only indices 0 and 1 are filled. A third key would need a matching slot in
		' sConTempiDiSostaText.
		tTipoInizioTaglio.tConTempiDiSosta.sConTempiDiSostaText(0) = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "llll"
		myKey = "labTempiParam_1"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tTipoInizioTaglio.tConTempiDiSosta.sConTempiDiSostaText(1) = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		'-----------------
		'   Sezione di costruzione testi per le Msg del Wizard
		''------------------------------------------------------
		myFormName = "WaterJet"
		' Every remaining read fills a field of tWizardMsgBoxTesti_WaterJet from the WaterJet
		' section. Their defaults are underscore-prefixed phrases instead of filler, so a missing
		' entry still yields a readable placeholder that stands out by its leading underscore.
		myDefault = "_ok"
		myKey = "butOK"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgButOK = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "_yes"
		myKey = "butYES"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgButYES = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "_no"
		myKey = "butNO"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgButNO = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		' The message defaults follow the same pattern as the button texts above: the key's
		' meaning in lowercase after an underscore. The key name itself stays the lookup in the
		' file.
		myDefault = "_no elimina tutti gli spessori"
		myKey = "MsgNoEliminaTuttiSpessori"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgNoEliminaTuttiSpessori = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "_no elimina spessore in uso"
		myKey = "MsgNoEliminaSpessoreInUso"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgNoEliminaSpessoreInUso = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "_no elimina materiale in uso"
		myKey = "MsgNoEliminaMaterialeInUso"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgNoEliminaMaterialeInUso = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "_no entry per il materiale"
		myKey = "MsgNoEntryPerMateriale"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgNoEntryPerMateriale = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "_materiale già presente"
		myKey = "MsgMaterialeGiaPresente"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgMaterialeGiaPresente = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "_no entry per lo spessore"
		myKey = "MsgNoEntryPerSpessore"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgNoEntryPerSpessore = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "_spessore già presente"
		myKey = "MsgSpessoreGiaPresente"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgSpessoreGiaPresente = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "_aggiunto materiale"
		myKey = "MsgAggiuntoMateriale"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgAggiuntoMateriale = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "_vuoi salvarlo ?"
		myKey = "MsgVuoiSalvarlo"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgVuoiSalvarlo = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "_alcuni files modificati"
		myKey = "MsgAlcuniFilesModificati"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgAlcuniFilesModificati = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "_vuoi salvare le modifiche ?"
		myKey = "MsgVuoiSalvareLeModificheEseguite"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgVuoiSalvareLeModificheEseguite = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "_files di backup verranno eliminati"
		myKey = "MsgEliminaFilesDiBackup"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgEliminaFilesDiBackup = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "_tutti i campi devono essere definiti"
		myKey = "MsgCampiNonDefiniti"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgCampiNonDefiniti = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "_vuoi eliminare il materiale: "
		myKey = "MsgVuoiEliminareMateriale"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgVuoiEliminareMateriale = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "_potrai ripristinare il materiale"
		myKey = "MsgPotraiRipristinareMateriale"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgPotraiRipristinareMateriale = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "_vuoi eliminare lo spessore: "
		myKey = "MsgVuoiEliminareSpessore"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgVuoiEliminareSpessore = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "_non elimina tutti i materiali"
		myKey = "MsgNoEliminaTuttiMateriali"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgNoEliminaTuttiMateriali = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "_aggiunto spessore"
		myKey = "MsgAggiuntoSpessore"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgAggiuntoSpessore = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "_elimino i files di backup"
		myKey = "MsgEliminaTuttiFilesBackup"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgEliminaTuttiFilesBackup = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		myDefault = "_prima di proseguire elimino i backup"
		myKey = "MsgPrimaDiProseguire"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgPrimaDiProseguire = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)

		' This is the last read. The method returns nothing; all of its results live only in the
		' controls, variables and structure fields written above.
		myDefault = "_vuoi proseguire ?"
		myKey = "MsgVuoiProseguire"
		myRet = Space(256)
		rc = GetPrivateProfileStringW(myFormName, myKey, myDefault, myRet, 256, szMsgFilePathDorbeFen)
		tWizardMsgBoxTesti_WaterJet.sMsgVuoiProseguire = Strings.Left(Trim$(myRet), Len(Trim$(myRet)) - 1)
	End Sub
#End Region

End Class
