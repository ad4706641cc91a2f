' Handles input for this form's parameter text boxes and its material and thickness combo boxes,
' and refreshes the displayed cut and mark parameters of the current generator. Each parameter box
' is a control array with one element per generator. Keys pass through KeyDown, which blocks
' editing unless bPermettiModificaDati is set, then KeyPress, which filters characters, then
' TextChanged, which recolors the box. On Leave, a red box is written into the USR process record
' named by that generator's sFunzioneH. The combo handlers rebuild the dependent combos, choose a
' new process number, store it in tArrayGeneratori_Cylevan and reload the display, using
' bAggiornamentoInCorso as a shared re-entry flag. Under Option Compare Text, every string = and
' <> below ignores case.
Option Compare Text

Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmCylevan
	Inherits System.Windows.Forms.Form
	
	
	
	
	''' <summary>
	''' Every KeyPress handler in this form follows this pattern. The key is written back through
	''' Chr, so a nonzero value returned by TxtFieldCharManage_Cylevan replaces the typed character
	''' instead of only accepting or rejecting it.
	''' </summary>
	Private Sub txtPressioneSecondaryCutflow_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressioneSecondaryCutflow.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' GetIndex maps the sender back to its position in the control array, so one handler
		' serves the box of every generator.
		Dim Index As Short = txtPressioneSecondaryCutflow.GetIndex(eventSender)
		' TxtFieldCharManage_Cylevan takes KeyAscii by reference. A 0 on return means the key is
		' rejected, and Handled stops the character from reaching the box.
		CylevanGenerali.TxtFieldCharManage_Cylevan(KeyAscii, txtPressioneSecondaryCutflow(Index))
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	''' <summary>
	''' Commits the edited value when focus leaves the box, not on each keystroke.
	''' </summary>
	Private Sub txtPressioneSecondaryCutflow_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneSecondaryCutflow.Leave
		Dim Index As Short = txtPressioneSecondaryCutflow.GetIndex(eventSender)
		
		' An empty box becomes "0" before the commit. Setting Text raises TextChanged, so the
		' recoloring runs before the color test below.
		If txtPressioneSecondaryCutflow(Index).Text = "" Then txtPressioneSecondaryCutflow(Index).Text = "0"
		' ToOle packs red into the low byte, so 255 is pure red. Only a box in that color, as left
		' by CheckAndSetForeColor_Cylevan in the TextChanged handler, is copied into the process
		' record; any other color leaves the record untouched.
		If System.Drawing.ColorTranslator.ToOle(txtPressioneSecondaryCutflow(Index).ForeColor) = 255 Then
			' Control-array index n maps to generator entry n - 1, so the text boxes are numbered
			' from 1 while tArrayGeneratori_Cylevan starts at 0. The edit goes into the USR process
			' whose number that generator holds in sFunzioneH.
			Dim iProcessIndex As Short = CylevanGenerali.FindProcessIndexCUT_USR_Cylevan(tArrayGeneratori_Cylevan(Index - 1).sFunzioneH)
			With tDbCylevanCUT.USR.sProcessi(iProcessIndex)
				' The text is stored as entered after passing through Utility.MettiPunto, the same
				' helper the combo handlers apply to the thickness before they compare or store
				' it.
				.sPressioneSecondaryCutflow = Utility.MettiPunto(Utility.MettiPunto(txtPressioneSecondaryCutflow(Index).Text))
			End With
		End If
	End Sub
	
	
	Private Sub txtPressioneCutflow_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneCutflow.TextChanged
		Dim Index As Short = txtPressioneCutflow.GetIndex(eventSender)
		
		' The recoloring runs on every text change, including changes made by code while
		' bAggiornamentoInCorso is True, so the color always follows the current text; only the
		' body of the If depends on the flag.
		Dim bValChanged As Boolean = CheckAndSetForeColor_Cylevan(txtPressioneCutflow(Index))
		If bValChanged And Not bAggiornamentoInCorso Then
		End If
	End Sub
	
	
	Private Sub txtPressioneCutflow_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressioneCutflow.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' KeyData keeps the modifier keys above bit 16. Dividing by &H10000 turns Shift alone into
		' 1, Control into 2 and Alt into 4.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = txtPressioneCutflow.GetIndex(eventSender)
		
		' SuppressKeyPress also marks the key handled and stops KeyPress from firing, so no
		' character reaches the box while editing is not permitted. Setting KeyCode to 0 only
		' changes the local copy.
		If Not bPermettiModificaDati Then KeyCode = 0 : eventArgs.SuppressKeyPress = True
	End Sub
	
	
	''' <summary>
	''' Applies the same character filter as the secondary cut-flow boxes, with the same write-back
	''' of the possibly replaced key.
	''' </summary>
	Private Sub txtPressioneCutflow_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressioneCutflow.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtPressioneCutflow.GetIndex(eventSender)
		CylevanGenerali.TxtFieldCharManage_Cylevan(KeyAscii, txtPressioneCutflow(Index))
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	''' <summary>
	''' Box n edits sPressioneCutflow of the process whose number generator n - 1 holds. For
	''' example, box 2 edits the process named by tArrayGeneratori_Cylevan(1).sFunzioneH.
	''' </summary>
	Private Sub txtPressioneCutflow_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneCutflow.Leave
		
		Dim Index As Short = txtPressioneCutflow.GetIndex(eventSender)
		
		If txtPressioneCutflow(Index).Text = "" Then txtPressioneCutflow(Index).Text = "0"
		If System.Drawing.ColorTranslator.ToOle(txtPressioneCutflow(Index).ForeColor) = 255 Then
			Dim iProcessIndex As Short = CylevanGenerali.FindProcessIndexCUT_USR_Cylevan(tArrayGeneratori_Cylevan(Index - 1).sFunzioneH)
			With tDbCylevanCUT.USR.sProcessi(iProcessIndex)
				.sPressioneCutflow = Utility.MettiPunto(Utility.MettiPunto(txtPressioneCutflow(Index).Text))
			End With
		End If
	End Sub
	
	
	Private Sub txtRitardoInserzioneHCS_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoInserzioneHCS.TextChanged
		Dim Index As Short = txtRitardoInserzioneHCS.GetIndex(eventSender)
		
		Dim bValChanged As Boolean = CheckAndSetForeColor_Cylevan(txtRitardoInserzioneHCS(Index))
		If bValChanged And Not bAggiornamentoInCorso Then
		End If
	End Sub
	
	
	Private Sub txtRitardoInserzioneHCS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtRitardoInserzioneHCS.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = txtRitardoInserzioneHCS.GetIndex(eventSender)
		
		If Not bPermettiModificaDati Then KeyCode = 0 : eventArgs.SuppressKeyPress = True
	End Sub
	
	
	''' <summary>
	''' Stores the insertion delay in sRitInsHCS, passing the text through MettiPunto once.
	''' </summary>
	Private Sub txtRitardoInserzioneHCS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoInserzioneHCS.Leave
		
		Dim Index As Short = txtRitardoInserzioneHCS.GetIndex(eventSender)
		Index = Index
		
		If txtRitardoInserzioneHCS(Index).Text = "" Then txtRitardoInserzioneHCS(Index).Text = "0"
		If System.Drawing.ColorTranslator.ToOle(txtRitardoInserzioneHCS(Index).ForeColor) = 255 Then
			Dim iProcessIndex As Short = CylevanGenerali.FindProcessIndexCUT_USR_Cylevan(tArrayGeneratori_Cylevan(Index - 1).sFunzioneH)
			With tDbCylevanCUT.USR.sProcessi(iProcessIndex)
				.sRitInsHCS = Utility.MettiPunto(txtRitardoInserzioneHCS(Index).Text)
			End With
		End If
	End Sub
	
	
	Private Sub txtRitardoInserzioneHCS_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRitardoInserzioneHCS.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtRitardoInserzioneHCS.GetIndex(eventSender)
		CylevanGenerali.TxtFieldCharManage_Cylevan(KeyAscii, txtRitardoInserzioneHCS(Index))
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	Private Sub txtRitardoMovimentoHCS_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoMovimentoHCS.TextChanged
		Dim Index As Short = txtRitardoMovimentoHCS.GetIndex(eventSender)
		
		Dim bValChanged As Boolean = CheckAndSetForeColor_Cylevan(txtRitardoMovimentoHCS(Index))
		If bValChanged And Not bAggiornamentoInCorso Then
		End If
	End Sub
	
	
	Private Sub txtRitardoMovimentoHCS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtRitardoMovimentoHCS.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = txtRitardoMovimentoHCS.GetIndex(eventSender)
		
		If Not bPermettiModificaDati Then KeyCode = 0 : eventArgs.SuppressKeyPress = True
	End Sub
	
	
	''' <summary>
	''' Stores the movement delay in sRitMovHCS by the same steps: fill an empty box with "0", then
	''' write only when the box is red.
	''' </summary>
	Private Sub txtRitardoMovimentoHCS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoMovimentoHCS.Leave
		
		Dim Index As Short = txtRitardoMovimentoHCS.GetIndex(eventSender)
		
		If txtRitardoMovimentoHCS(Index).Text = "" Then txtRitardoMovimentoHCS(Index).Text = "0"
		If System.Drawing.ColorTranslator.ToOle(txtRitardoMovimentoHCS(Index).ForeColor) = 255 Then
			Dim iProcessIndex As Short = CylevanGenerali.FindProcessIndexCUT_USR_Cylevan(tArrayGeneratori_Cylevan(Index - 1).sFunzioneH)
			With tDbCylevanCUT.USR.sProcessi(iProcessIndex)
				.sRitMovHCS = Utility.MettiPunto(txtRitardoMovimentoHCS(Index).Text)
			End With
		End If
	End Sub
	
	
	Private Sub txtRitardoMovimentoHCS_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRitardoMovimentoHCS.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtRitardoMovimentoHCS.GetIndex(eventSender)
		CylevanGenerali.TxtFieldCharManage_Cylevan(KeyAscii, txtRitardoMovimentoHCS(Index))
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	Private Sub txtTempoSfondamento_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTempoSfondamento.TextChanged
		Dim Index As Short = txtTempoSfondamento.GetIndex(eventSender)
		
		Dim bValChanged As Boolean = CheckAndSetForeColor_Cylevan(txtTempoSfondamento(Index))
		If bValChanged And Not bAggiornamentoInCorso Then
		End If
	End Sub
	
	
	Private Sub txtTempoSfondamento_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtTempoSfondamento.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = txtTempoSfondamento.GetIndex(eventSender)
		
		If Not bPermettiModificaDati Then KeyCode = 0 : eventArgs.SuppressKeyPress = True
	End Sub
	
	
	''' <summary>
	''' The value of this box goes into the sRitardoSfondamento field of the process record.
	''' </summary>
	Private Sub txtTempoSfondamento_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTempoSfondamento.Leave
		
		Dim Index As Short = txtTempoSfondamento.GetIndex(eventSender)
		Index = Index
		
		If txtTempoSfondamento(Index).Text = "" Then txtTempoSfondamento(Index).Text = "0"
		If System.Drawing.ColorTranslator.ToOle(txtTempoSfondamento(Index).ForeColor) = 255 Then
			Dim iProcessIndex As Short = CylevanGenerali.FindProcessIndexCUT_USR_Cylevan(tArrayGeneratori_Cylevan(Index - 1).sFunzioneH)
			With tDbCylevanCUT.USR.sProcessi(iProcessIndex)
				.sRitardoSfondamento = Utility.MettiPunto(txtTempoSfondamento(Index).Text)
			End With
		End If
	End Sub
	
	
	Private Sub txtTempoSfondamento_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTempoSfondamento.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtTempoSfondamento.GetIndex(eventSender)
		CylevanGenerali.TxtFieldCharManage_Cylevan(KeyAscii, txtTempoSfondamento(Index))
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	Private Sub txtTensioneArco_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTensioneArco.TextChanged
		Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
		
		Dim bValChanged As Boolean = CheckAndSetForeColor_Cylevan(txtTensioneArco(Index))
		If bValChanged And Not bAggiornamentoInCorso Then
		End If
	End Sub
	
	
	Private Sub txtTensioneArco_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtTensioneArco.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
		
		If Not bPermettiModificaDati Then KeyCode = 0 : eventArgs.SuppressKeyPress = True
	End Sub
	
	
	''' <summary>
	''' The value of this box goes into sTensArc, using the same box-to-generator index shift as the
	''' other boxes.
	''' </summary>
	Private Sub txtTensioneArco_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTensioneArco.Leave
		
		Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
		
		If txtTensioneArco(Index).Text = "" Then txtTensioneArco(Index).Text = "0"
		If System.Drawing.ColorTranslator.ToOle(txtTensioneArco(Index).ForeColor) = 255 Then
			Dim iProcessIndex As Short = CylevanGenerali.FindProcessIndexCUT_USR_Cylevan(tArrayGeneratori_Cylevan(Index - 1).sFunzioneH)
			With tDbCylevanCUT.USR.sProcessi(iProcessIndex)
				.sTensArc = Utility.MettiPunto(txtTensioneArco(Index).Text)
			End With
		End If
	End Sub
	
	
	Private Sub txtTensioneArco_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTensioneArco.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
		CylevanGenerali.TxtFieldCharManage_Cylevan(KeyAscii, txtTensioneArco(Index))
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	Private Sub txtVelocita_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocita.TextChanged
		Dim Index As Short = txtVelocita.GetIndex(eventSender)
		
		Dim bValChanged As Boolean = CheckAndSetForeColor_Cylevan(txtVelocita(Index))
		If bValChanged And Not bAggiornamentoInCorso Then
		End If
	End Sub
	
	
	Private Sub txtVelocita_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtVelocita.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = txtVelocita.GetIndex(eventSender)
		
		If Not bPermettiModificaDati Then KeyCode = 0 : eventArgs.SuppressKeyPress = True
	End Sub
	
	
	''' <summary>
	''' The value of this box goes into sSpeed. As with every Leave handler here, box index 0 would
	''' read generator entry -1, so only boxes from index 1 up map to generators.
	''' </summary>
	Private Sub txtVelocita_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocita.Leave
		
		Dim Index As Short = txtVelocita.GetIndex(eventSender)
		
		If txtVelocita(Index).Text = "" Then txtVelocita(Index).Text = "0"
		If System.Drawing.ColorTranslator.ToOle(txtVelocita(Index).ForeColor) = 255 Then
			Dim iProcessIndex As Short = CylevanGenerali.FindProcessIndexCUT_USR_Cylevan(tArrayGeneratori_Cylevan(Index - 1).sFunzioneH)
			With tDbCylevanCUT.USR.sProcessi(iProcessIndex)
				.sSpeed = Utility.MettiPunto(txtVelocita(Index).Text)
			End With
		End If
	End Sub
	
	
	Private Sub txtVelocita_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVelocita.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtVelocita.GetIndex(eventSender)
		CylevanGenerali.TxtFieldCharManage_Cylevan(KeyAscii, txtVelocita(Index))
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Changing the material rebuilds the thickness, gas and current lists in that order, picks the
	''' process matching the four selections, and reloads the display for the current generator.
	''' </summary>
	Public Sub cbMateriale_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbMateriale.SelectedIndexChanged
		Dim Index As Short = cbMateriale.GetIndex(eventSender)
		
		' The handlers below set bAggiornamentoInCorso while they rebuild the combos. Any
		' SelectedIndexChanged raised by that rebuilding sees the flag and does nothing, which
		' prevents nested cascades.
		If Not bAggiornamentoInCorso Then
			' The check exits before the flag is set, so this early return cannot leave
			' bAggiornamentoInCorso stuck at True. Because of Option Compare Text, a change in
			' letter case alone counts as no change.
			If tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sMateriale = cbMateriale(Index).Text Then Exit Sub
			
			bAggiornamentoInCorso = True
			
			' IndexGeneratoreAttuale counts from 1, so generator 1 is entry 0 of
			' tArrayGeneratori_Cylevan.
			tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sMateriale = cbMateriale(Index).Text
			
			' The lists are rebuilt in dependency order: the materials first, then the
			' thicknesses, gases and currents that depend on them.
			UpdateMateriali_Cylevan()
			
			Dim NewCutDATA As DATI_PROCESSO_C = Nothing
			UpdateSpessori_Cylevan(NewCutDATA)
			UpdateGasUsati_Cylevan(NewCutDATA)
			UpdateCorrenti_Cylevan(NewCutDATA)
			
			
			' The process is chosen from the four combos as they stand after the rebuild. The
			' thickness goes through MettiPunto, matching how it is stored in sSpessore.
			Dim ProcessNumber As Short = FindProcessNumberUSR_Cylevan(cbMateriale(Index).Text, Utility.MettiPunto(cbSpessore(Index).Text), cbCorrente(Index).Text, cbGasUsati(Index).Text)
			' The process number is kept as text. AggiornaDatiVideo_Cylevan converts it back with
			' CType, so it must stay numeric.
			tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sFunzioneH = CStr(ProcessNumber)
			
			Dim DummyPar As Short
			' The value returned in DummyPar is discarded; the load is repeated inside
			' AggiornaDatiVideo_Cylevan, which is what fills the screen.
			LoadProcessParametersCutUSR_Cylevan(ProcessNumber, NewCutDATA, DummyPar)
			
			Dim dummy As Boolean = False
			' UpdateAll is passed as False to ShowParametriPlasma_Cylevan.
			AggiornaDatiVideo_Cylevan(dummy)
			
			' The flag is cleared only after the display refresh, so text changes made by the
			' refresh also run with the flag set.
			bAggiornamentoInCorso = False
		End If
	End Sub
	
	''' <summary>
	''' The material is unchanged here, so the material and thickness lists are kept and only the
	''' gas and current lists are rebuilt before a new process is chosen.
	''' </summary>
	Public Sub cbSpessore_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbSpessore.SelectedIndexChanged
		Dim Index As Short = cbSpessore.GetIndex(eventSender)
		Dim OldThickVal, NewThickVal As String
		
		Dim NewCutDATA As DATI_PROCESSO_C = Nothing
		Dim DummyPar As Short
		
		If Not bAggiornamentoInCorso Then
			OldThickVal = tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sSpessore
			NewThickVal = Utility.MettiPunto(cbSpessore(Index).Text)
			
			' The comparison uses the MettiPunto form of the selection, the same form stored in
			' sSpessore. Reselecting the stored thickness therefore exits without setting the
			' flag.
			If OldThickVal = NewThickVal Then
				Exit Sub
			End If
			
			bAggiornamentoInCorso = True
			
			With tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1)
				.sSpessore = Utility.MettiPunto(cbSpessore(Index).Text)
			End With
			
			UpdateGasUsati_Cylevan(NewCutDATA)
			UpdateCorrenti_Cylevan(NewCutDATA)
			
			Dim ProcessNumber As Short = FindProcessNumberUSR_Cylevan(cbMateriale(Index).Text, Utility.MettiPunto(cbSpessore(Index).Text), cbCorrente(Index).Text, cbGasUsati(Index).Text)
			tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sFunzioneH = CStr(ProcessNumber)
			
			LoadProcessParametersCutUSR_Cylevan(ProcessNumber, NewCutDATA, DummyPar)
			
			Dim dummy As Boolean = False
			AggiornaDatiVideo_Cylevan(dummy)
			
			bAggiornamentoInCorso = False
		End If
	End Sub
	
	''' <summary>
	''' Shows the cut parameters of the current generator's process and, when they load, its mark
	''' parameters on frmCylevanMarkSpot1. A generator without a process number gets cleared fields
	''' and the number 0, which is also written to the config file.
	''' </summary>
	Public Sub AggiornaDatiVideo_Cylevan(ByRef UpdateAll As Boolean)
		Dim NewCutDATA, MarkFullDATA As CylevanGestioneTabelle.DATI_PROCESSO_C
		Dim iProcessIndexCut, iDummy As Short
		
		If tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sFunzioneH <> "" Then
			
			' CType to Short requires sFunzioneH to hold an integer between -32768 and 32767; any
			' other text makes the conversion throw.
			iProcessIndexCut = CType(tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sFunzioneH, Short)
			
			' NewCutDATA is reset before the load, so values left over from an earlier load cannot
			' show through.
			NewCutDATA.Initialize()
			If LoadProcessParametersCutUSR_Cylevan(iProcessIndexCut, NewCutDATA, iDummy) Then
				ShowParametriPlasma_Cylevan(NewCutDATA, UpdateAll)
				
				' The mark parameters are loaded with the same process number and shown only if
				' the cut load succeeded, because this call is nested inside that success branch.
				If LoadProcessParametersMarkFULL_Cylevan(iProcessIndexCut, MarkFullDATA, iDummy) Then
					Generali.frmCylevanMarkSpot1.ShowParametriMarcatura_Cylevan(MarkFullDATA)
				End If
				
			End If
			
			' The recoloring and label refresh run even when the cut load fails.
			VerificaSeDatiSonoCambiatiSettaColore_Cylevan()
			AggiornaTestiLabel_Cylevan()
			
		Else
			
			' With no process number, the fields are cleared and the material list is rebuilt, so
			' the user can start a new selection.
			ClearAllField_Cylevan()
			UpdateMateriali_Cylevan()
			
			AggiornaTestiLabel_Cylevan()
			
			Dim cPar As String
			
			' iProcessIndexCut is never assigned on this path, so it still holds 0. The generator
			' therefore gets "0" as its process number.
			tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sFunzioneH = CStr(iProcessIndexCut)
			' For example, with IndexGeneratoreAttuale = 2, the value "0" is written under section
			' "Generatore 2", key "FunzioneH", of the file named by szConfigFilePathCylevan.
			cPar = "Generatore " & IndexGeneratoreAttuale
			ScriviKeyFileConfig(cPar, "FunzioneH", CStr(iProcessIndexCut), szConfigFilePathCylevan)
			
		End If
		
	End Sub
End Class
