' Handles the plasma generator form's combo and tab events, and loads the form's display texts
' from the message INI file. A thickness or cut-type change is stored in the active generator's
' slot of ArrayGeneratori_HyperXPR and in that generator's section of the config file. It then
' drives a refresh chain: reload the tables, refill the data arrays, redisplay. The shared flag
' bAggiornamentoInCorso stops that chain from re-entering while combos are refilled. On leaving a
' tab the form offers to save changed data, and it refuses entry to a tab unless
' bSelectingByPlcXPR is set and the target generator is marked present.
Option Compare Text
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmHyperXPR
	Inherits System.Windows.Forms.Form
	Public Sub cbSpessore_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbSpessore.SelectedIndexChanged
		' Index is the position of the firing combo in the cbSpessore control array. The same
		' position is used below to read cbCutType, so the two arrays must line up element for
		' element.
		Dim Index As Short = cbSpessore.GetIndex(eventSender)
		
		' IndexGeneratoreAttuale counts from 1 and the array from 0. With generator 2 active, the
		' thickness goes to slot 1 and, on the next line, to section "Generatore 2" of the config
		' file. Both writes sit outside the guard, so they happen even during a refresh.
		ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sSpessore = cbSpessore(Index).Text
		Call ScriviKeyFileConfig("Generatore " & IndexGeneratoreAttuale, "Spessore", cbSpessore(Index).Text, szConfigFilePathHyperXPR)
		
		' The flag blocks re-entry. If refilling the cut-type combo raises its change event,
		' cbCutType_SelectedIndexChanged finds the flag set and does nothing. That is why the
		' chosen cut type is copied into the generator slot here instead.
		If bAggiornamentoInCorso = False Then
			bAggiornamentoInCorso = True
			' Order matters. The cut-type combo is refilled before its text is read on the next
			' line, and the tables are reloaded before the data arrays are refilled and shown.
			Call UpdateComboCutType_HyperXPR()
			ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sCutType = cbCutType(Index).Text
			Call AggiornaDatiVideo_HyperXPR(False)
			Call RiempiArrayDati_HyperXPR(True, True)
			Call VisualizzaArrayDatiUSR_Plasma_HyperXPR()
			bAggiornamentoInCorso = False
		End If
	End Sub
	
	''' <summary>
	''' Unlike the thickness handler, the whole body, including the config write, sits inside the
	''' guard. A cut-type change raised while a refresh is running is neither stored in the array
	''' nor written to the file by this handler.
	''' </summary>
	Private Sub cbCutType_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal e As System.EventArgs) Handles cbCutType.SelectedIndexChanged
		Dim Index As Short = cbCutType.GetIndex(eventSender)
		
		If bAggiornamentoInCorso = False Then
			bAggiornamentoInCorso = True
			ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sCutType = cbCutType(Index).Text
			' The value is written under key CutType in the active generator's section, for
			' example "Generatore 1" when generator 1 is current.
			Call ScriviKeyFileConfig("Generatore " & IndexGeneratoreAttuale, "CutType", cbCutType(Index).Text, szConfigFilePathHyperXPR)

			' This is the same refresh chain as the thickness handler, except that the cut-type
			' combo is not rebuilt, since it is the control that changed.
			Call AggiornaDatiVideo_HyperXPR(False)
			Call RiempiArrayDati_HyperXPR(True, True)
			Call VisualizzaArrayDatiUSR_Plasma_HyperXPR()

			bAggiornamentoInCorso = False
		End If
	End Sub
	

	' ... e li vado a mettere qui nella tabella giusta
	Public Sub AggiornaDatiVideo_HyperXPR(ByRef UpdateAll As Boolean)
		' The method only forwards UpdateAll to the table reader; both combo handlers pass False.
		Call LeggiFileTabelle_HyperXPR(UpdateAll)
	End Sub
	
	
	''' <summary>
	''' Sets every caption and message string of the form from the message file
	''' szMsgFilePathDorbeFen, one key per control, reading from the sections HyperThermXPR,
	''' HyperTherm and InComune.
	''' </summary>
	Public Sub LeggiFileTesti_Plasma_HyperXPR()
		' Ora lavoro con il file dei testi che non contiene nessun dato
		' che può variare a runtime
		
		Dim index As Short
		Dim Rit As Integer
		Dim sBuffer As String
		
		' Every read follows one pattern. GetPrivateProfileStringW fills the 256-character space
		' buffer with the value, a terminating null, then the untouched padding. Trim removes the
		' padding, and Left drops the last character, which is the null. For value "Kerf", the
		' buffer is "Kerf", a null and 251 spaces; this trims to five characters and is cut to
		' "Kerf". A missing key yields the default given in the call.
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperThermXPR", "labTitolo", "....", sBuffer, 256, szMsgFilePathDorbeFen)
		labTitolo.Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperThermXPR", "txtVersion", "....", sBuffer, 256, szMsgFilePathDorbeFen)
		szVersion = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperThermXPR", "labGasTaglio", "....", sBuffer, 256, szMsgFilePathDorbeFen)
		' Each caption exists as elements 1 and 2 of its control array, and both get the same
		' text.
		For index = 1 To 2
			labGasTaglio(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index
		
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperThermXPR", "labGasProtezione", "....", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			labGasProtezione(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index

		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperThermXPR", "labCutType", "....", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			labCutType(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index

		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperThermXPR", "frmGasPlasma", "....", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			frmGasPlasma(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index

		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperThermXPR", "labMixedGas1", "....", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			labMixedGAS1(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index

		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperThermXPR", "labMixedGas2", "....", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			labMixedGAS2(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index

		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperThermXPR", "labMixedGas3", "....", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			labMixedGAS3(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index

		sBuffer = Space(256)
		' Every tab gets the same text plus its 1-based number. With the default "Plasma" and two
		' pages, the captions become "Plasma 1" and "Plasma 2". TabPages counts from 0, hence
		' index - 1.
		Rit = GetPrivateProfileStringW("InComune", "tabStripText", "Plasma", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To tabStripHyper.TabPages.Count
			tabStripHyper.TabPages.Item(index - 1).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1) & " " & index
			tabStripHyper.Appearance = TabAppearance.Normal
		Next index
		
		' Mi carico tutti i testi che devo visualizzare sui tasti funzione
		sBuffer = Space(256)
		' Function-key captions come from the shared InComune section. Their defaults are the key
		' labels F1, F2 and F4 through F10.
		Rit = GetPrivateProfileStringW("InComune", "butFactory", "F1", sBuffer, 256, szMsgFilePathDorbeFen)
		butFactory.Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)

		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("InComune", "butSalva", "F2", sBuffer, 256, szMsgFilePathDorbeFen)
		butSalva.Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("InComune", "butConsumabili", "F4", sBuffer, 256, szMsgFilePathDorbeFen)
		butConsumabili.Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("InComune", "butTest", "F5", sBuffer, 256, szMsgFilePathDorbeFen)
		butTest.Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)

		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("InComune", "butPlasma", "F6", sBuffer, 256, szMsgFilePathDorbeFen)
		butPlasma.Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)

		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("InComune", "butOssiTaglio", "F7", sBuffer, 256, szMsgFilePathDorbeFen)
		butOssiTaglio.Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("InComune", "butWaterJet", "F8", sBuffer, 256, szMsgFilePathDorbeFen)
		butWaterJet.Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("InComune", "butLaser", "F9", sBuffer, 256, szMsgFilePathDorbeFen)
		butLaser.Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)

		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("InComune", "butInviaDati", "F10", sBuffer, 256, szMsgFilePathDorbeFen)
		butInviaDati.Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("InComune", "frmProcesso", "ffff", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			frmProcesso(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index
		' The frmProcesso text also captions frmProcessiTaglio, so one key serves both.
		frmProcessiTaglio.Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("InComune", "frmDatiGenerali", "ffff", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			frmDatiGenerali(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index
		
		' N.B. Questo testo lo uso anche in YesNo
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperTherm", "frmGasPlasma", "ffff", sBuffer, 256, szMsgFilePathDorbeFen)
		MemFrmGasPlasma = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		' This replaces the frmGasPlasma captions set earlier from the HyperThermXPR section, so
		' the HyperTherm value is the one displayed.
		For index = 1 To 2
			frmGasPlasma(index).Text = MemFrmGasPlasma
		Next index
		
		
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperTherm", "labTipoTorcia", "llll", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			labTipoTorcia(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index

		' LabMateriale e labCorrente Nominale sono fisse
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperTherm", "labMateriale", "llll", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			labMateriale(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index

		' LabMateriale e labCorrente Nominale sono fisse
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperTherm", "labCorrenteNominale", "llll", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			labCorrenteNominale(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index

		' Testi delle due label che contengono i tipi di Gas
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperTherm", "labTipiDiGas", "llll", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			labTipiDiGas(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index
		
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperTherm", "labSpessore", "llll", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			labSpessore(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index
		
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperTherm", "labVelocita", "llll", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			labVelocita(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index
		
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperTherm", "labKerf", "llll", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			labKerf(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index
		
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperTherm", "labTempoSfondamento", "llll", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			labTempoSfondamento(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index
		
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperTherm", "labRitardoInserzione", "llll", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			labRitardoInserzione(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index
		
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperTherm", "labRitardoMovimento", "llll", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			labRitardoMovimento(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index

		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperTherm", "labAltezzaTaglio", "llll", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			labAltezzaTaglio(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index
		
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperTherm", "labAltezzaTrasferimento", "llll", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			labAltezzaTrasferimento(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index
		
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperTherm", "labAltezzaSfondamento", "llll", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			labAltezzaSfondamento(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index
		
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperTherm", "labTensioneArco", "llll", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			labTensioneArco(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index
		
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("HyperTherm", "labCorrenteArco", "llll", sBuffer, 256, szMsgFilePathDorbeFen)
		For index = 1 To 2
			labCorrenteArco(index).Text = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		Next index
		
		sBuffer = Space(256)
		' These two strings become the text and title of the save prompt in
		' tabStripHyper_Deselecting. With their empty defaults, a missing key leaves that prompt
		' blank.
		Rit = GetPrivateProfileStringW("InComune", "MsgAttenzione", "", sBuffer, 256, szMsgFilePathDorbeFen)
		MsgAttenzione = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
		
		sBuffer = Space(256)
		Rit = GetPrivateProfileStringW("InComune", "MsgDatiCambiati", "", sBuffer, 256, szMsgFilePathDorbeFen)
		MsgDatiCambiati = VB.Left(Trim(sBuffer), Len(Trim(sBuffer)) - 1)
	End Sub
	
	''' <summary>
	''' SelectedIndex still names the tab being left, counted from 0, while the combo arrays count
	''' from 1. Leaving tab 0 therefore checks cbTipoTorcia(1) and its siblings. nActualTabXPR keeps
	''' that index for other code.
	''' </summary>
	Private Sub tabStripHyper_Deselecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabStripHyper.Deselecting
		nActualTabXPR = tabStripHyper.SelectedIndex
		Dim i As Short
		i = nActualTabXPR

		' The change check runs only when all five selectors have text; if any is empty, the tab
		' is left without a prompt. Deselection is never cancelled here, so answering No simply
		' lets the tab change without calling SalvaProcessoAttuale_HyperXPR.
		If cbTipoTorcia(i + 1).Text <> "" And cbMateriale(i + 1).Text <> "" And cbCorrente(i + 1).Text <> "" And cbTipoGas(i + 1).Text <> "" And cbSpessore(i + 1).Text <> "" Then
			If VerificaSeDatiSonoCambiati_HyperXPR() Then ' Ci metto tutti i dati che mi interessa vedere se sono cambiati
				If MsgBox(MsgDatiCambiati, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, MsgAttenzione) = MsgBoxResult.Yes Then
					Call SalvaProcessoAttuale_HyperXPR()
				End If
			End If
		End If
	End Sub
	
	''' <summary>
	''' Every selection is cancelled while bSelectingByPlcXPR is False, whatever triggered it.
	''' </summary>
	Private Sub tabStripHyper_Selecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabStripHyper.Selecting

		nSelectingTabXPR = tabStripHyper.SelectedIndex
		Dim i As Short
		i = nSelectingTabXPR

		If bSelectingByPlcXPR = False Then ' ed ora verifico se è autorizzato a cambiare Tab.
			e.Cancel = True
		Else
			' When selection is allowed, the index must fall within ArrayGeneratori_HyperXPR and
			' that generator's bPresente must convert to True; any nonzero value counts as
			' present. With UBound 1, index 2 is refused, and so is index 1 when slot 1 is not
			' present.
			If nSelectingTabXPR <= UBound(ArrayGeneratori_HyperXPR) Then
				If Not CBool(ArrayGeneratori_HyperXPR(nSelectingTabXPR).bPresente) Then
					e.Cancel = True
				End If
			Else
				e.Cancel = True
			End If
		End If
	End Sub
End Class
