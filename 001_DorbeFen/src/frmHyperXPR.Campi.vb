' Event handlers for the form's parameter text boxes, its combo boxes and txtFunzioneH. Each of
' the ten parameter text boxes runs the same cycle. KeyDown locks or unlocks the box from
' bPermettiModificaDati, KeyPress filters each character through TxtFieldCharManage_HyperXPR,
' TextChanged passes the box and a fixed position to CheckAndSetForeColor_HyperXPR, and Leave
' turns an empty box into "0". A selection change in cbTipoTorcia, cbMateriale, cbCorrente or
' cbTipoGas stores the value in the current generator's ArrayGeneratori_HyperXPR entry and writes
' it to the configuration file. It then rebuilds only the combos that come after it in the chain
' cbTipoTorcia, cbMateriale, cbCorrente, cbTipoGas, cbSpessore, cbCutType, and refreshes the
' displayed data. The Enter handlers maintain szComboBOX and cbAttiva, and bAggiornamentoInCorso
' is shared by the selection handlers so that cascades do not nest.
Option Compare Text
Option Strict Off
Option Explicit On

Partial Friend Class frmHyperXPR
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

	''' <summary>
	''' Entering a cbCorrente element marks it as the active list: szComboBOX gets the label
	''' "Correnti" and cbAttiva gets the exact element that took focus. Code reading these two
	''' shared fields then knows which list and which control to act on. szComboBOX stays set until
	''' another Enter handler clears or replaces it. cbAttiva is replaced only by the cbCorrente,
	''' cbSpessore and cbTipoGas handlers.
	''' </summary>
	Private Sub cbCorrente_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCorrente.Enter
		' GetIndex maps the sender back to its position in the control array, so this one handler
		' serves every element of cbCorrente.
		Dim Index As Short = cbCorrente.GetIndex(eventSender)
		Dim sz_bu_user, sz_pwd_admin As String
		
		sz_bu_user = ""
		sz_pwd_admin = ""
		
		szComboBOX = "Correnti" : cbAttiva = cbCorrente(Index)
		
	End Sub
	
	''' <summary>
	''' Unlike cbCorrente, cbSpessore and cbTipoGas, this combo only clears szComboBOX and leaves
	''' cbAttiva pointing at whichever of those three lists had focus last. Code that tests
	''' szComboBOX for emptiness therefore treats it like a plain text box.
	''' </summary>
	Private Sub cbMateriale_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbMateriale.Enter
		Dim Index As Short = cbMateriale.GetIndex(eventSender)
		szComboBOX = ""
	End Sub
	
	''' <summary>
	''' Same pattern as cbCorrente_Enter, tagging the active list with the label "Spessori".
	''' </summary>
	Private Sub cbSpessore_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbSpessore.Enter
		Dim Index As Short = cbSpessore.GetIndex(eventSender)
		Dim sz_bu_user, sz_pwd_admin As String
		
		sz_bu_user = ""
		sz_pwd_admin = ""
		
		szComboBOX = "Spessori" : cbAttiva = cbSpessore(Index)
		
	End Sub
	
	''' <summary>
	''' Same pattern again, with the label "Tipi Di Gas". Because of Option Compare Text, any =
	''' comparison against this label in this file ignores case, but the spaces must match exactly.
	''' </summary>
	Private Sub cbTipoGas_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbTipoGas.Enter
		Dim Index As Short = cbTipoGas.GetIndex(eventSender)
		Dim sz_bu_user, sz_pwd_admin As String
		
		sz_bu_user = ""
		sz_pwd_admin = ""
		
		szComboBOX = "Tipi Di Gas" : cbAttiva = cbTipoGas(Index)
		
	End Sub
	
	''' <summary>
	''' Behaves like cbMateriale_Enter: szComboBOX is cleared and cbAttiva is left unchanged.
	''' </summary>
	Private Sub cbTipoTorcia_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbTipoTorcia.Enter
		Dim Index As Short = cbTipoTorcia.GetIndex(eventSender)
		szComboBOX = ""
	End Sub
	
	''' <summary>
	''' This box passes position 7 to CheckAndSetForeColor_HyperXPR. Across the ten parameter boxes
	''' in this file the numbers 0 to 9 each appear exactly once, so each box reaches the helper
	''' with its own number. The handler fires on every text change, whether typed or set from code.
	''' </summary>
	Private Sub txtAltezzaSfondamento_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaSfondamento.TextChanged
		Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)
		CheckAndSetForeColor_HyperXPR(txtAltezzaSfondamento(Index), 7)
	End Sub
	
	''' <summary>
	''' Focusing a parameter box clears szComboBOX, so none of the three tagged lists counts as
	''' active while the user types here.
	''' </summary>
	Private Sub txtAltezzaSfondamento_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaSfondamento.Enter
		Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)
		szComboBOX = ""
	End Sub
	
	''' <summary>
	''' The lock is reapplied on each keystroke rather than once at load, so a change to
	''' bPermettiModificaDati takes effect at the user's next key. KeyDown is raised before
	''' KeyPress, so when editing is not allowed the box is already read-only before the character
	''' would be inserted.
	''' </summary>
	Private Sub txtAltezzaSfondamento_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAltezzaSfondamento.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' Shift holds the modifier bits moved down to the low end. For example, Shift+A gives
		' KeyData &H10041, and integer division by &H10000 leaves 1; Ctrl alone gives 2 and Alt
		' alone gives 4. Option Strict Off lets these Keys values narrow to Short without a cast.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)
		If bPermettiModificaDati = False Then
			txtAltezzaSfondamento(Index).ReadOnly = True
		Else
			txtAltezzaSfondamento(Index).ReadOnly = False
		End If
	End Sub
	
	''' <summary>
	''' The character becomes its code and is handed, with the box, to TxtFieldCharManage_HyperXPR.
	''' KeyAscii is then read back: whatever code it holds is written into KeyChar. A zero also
	''' marks the event handled, so the box inserts nothing for that key.
	''' </summary>
	Private Sub txtAltezzaSfondamento_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAltezzaSfondamento.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)
		TxtFieldCharManage_HyperXPR(KeyAscii, txtAltezzaSfondamento(Index))
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' A box is never left blank: an empty one becomes "0" when focus leaves. That assignment
	''' raises TextChanged again, so CheckAndSetForeColor_HyperXPR also sees the zero.
	''' </summary>
	Private Sub txtAltezzaSfondamento_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaSfondamento.Leave
		Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)
		If txtAltezzaSfondamento(Index).Text = "" Then txtAltezzaSfondamento(Index).Text = "0"
	End Sub
	
	''' <summary>
	''' Same four-handler cycle as the txtAltezzaSfondamento block; only the position handed to the
	''' colour check, 5, differs.
	''' </summary>
	Private Sub txtAltezzaTaglio_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTaglio.TextChanged
		Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)
		CheckAndSetForeColor_HyperXPR(txtAltezzaTaglio(Index), 5)
	End Sub
	
	Private Sub txtAltezzaTaglio_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTaglio.Enter
		Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)
		szComboBOX = ""
	End Sub
	
	''' <summary>
	''' Same per-keystroke lock as txtAltezzaSfondamento_KeyDown.
	''' </summary>
	Private Sub txtAltezzaTaglio_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAltezzaTaglio.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)
		If bPermettiModificaDati = False Then
			txtAltezzaTaglio(Index).ReadOnly = True
		Else
			txtAltezzaTaglio(Index).ReadOnly = False
		End If
	End Sub
	
	Private Sub txtAltezzaTaglio_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAltezzaTaglio.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)
		TxtFieldCharManage_HyperXPR(KeyAscii, txtAltezzaTaglio(Index))
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Empty text is replaced by "0" on leave, which re-runs the TextChanged handler with position
	''' 5.
	''' </summary>
	Private Sub txtAltezzaTaglio_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTaglio.Leave
		Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)
		If txtAltezzaTaglio(Index).Text = "" Then txtAltezzaTaglio(Index).Text = "0"
	End Sub
	
	''' <summary>
	''' txtAltezzaTrasferimento repeats the cycle with position 6.
	''' </summary>
	Private Sub txtAltezzaTrasferimento_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTrasferimento.TextChanged
		Dim Index As Short = txtAltezzaTrasferimento.GetIndex(eventSender)
		CheckAndSetForeColor_HyperXPR(txtAltezzaTrasferimento(Index), 6)
	End Sub
	
	Private Sub txtAltezzaTrasferimento_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTrasferimento.Enter
		Dim Index As Short = txtAltezzaTrasferimento.GetIndex(eventSender)
		szComboBOX = ""
	End Sub
	
	Private Sub txtAltezzaTrasferimento_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAltezzaTrasferimento.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = txtAltezzaTrasferimento.GetIndex(eventSender)
		If bPermettiModificaDati = False Then
			txtAltezzaTrasferimento(Index).ReadOnly = True
		Else
			txtAltezzaTrasferimento(Index).ReadOnly = False
		End If
	End Sub
	
	Private Sub txtAltezzaTrasferimento_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAltezzaTrasferimento.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtAltezzaTrasferimento.GetIndex(eventSender)
		TxtFieldCharManage_HyperXPR(KeyAscii, txtAltezzaTrasferimento(Index))
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Empty text becomes "0" on leave, as in the other parameter boxes.
	''' </summary>
	Private Sub txtAltezzaTrasferimento_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTrasferimento.Leave
		Dim Index As Short = txtAltezzaTrasferimento.GetIndex(eventSender)
		If txtAltezzaTrasferimento(Index).Text = "" Then txtAltezzaTrasferimento(Index).Text = "0"
	End Sub
	
	''' <summary>
	''' txtCorrenteArco uses position 9. Its KeyPress handler sits after Leave in the file, but
	''' handlers are bound by their Handles clauses, so the order of subs has no effect on
	''' behaviour.
	''' </summary>
	Private Sub txtCorrenteArco_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCorrenteArco.TextChanged
		Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)
		CheckAndSetForeColor_HyperXPR(txtCorrenteArco(Index), 9)
	End Sub
	
	Private Sub txtCorrenteArco_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCorrenteArco.Enter
		Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)
		szComboBOX = ""
	End Sub
	
	Private Sub txtCorrenteArco_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtCorrenteArco.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)
		If bPermettiModificaDati = False Then
			txtCorrenteArco(Index).ReadOnly = True
		Else
			txtCorrenteArco(Index).ReadOnly = False
		End If
	End Sub
	
	Private Sub txtCorrenteArco_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCorrenteArco.Leave
		Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)
		If txtCorrenteArco(Index).Text = "" Then txtCorrenteArco(Index).Text = "0"
	End Sub
	
	''' <summary>
	''' Same character filter as the other boxes: a zero returned in KeyAscii suppresses the key.
	''' </summary>
	Private Sub txtCorrenteArco_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtCorrenteArco.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)
		TxtFieldCharManage_HyperXPR(KeyAscii, txtCorrenteArco(Index))
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		
	End Sub
	
	''' <summary>
	''' A click on txtFunzioneH opens process selection directly; the field is not edited by typing.
	''' </summary>
	Private Sub txtFunzioneH_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFunzioneH.Click
		SelezionaProcesso_HyperXPR()
	End Sub
	
	''' <summary>
	''' From the keyboard, only Return starts process selection. The Else branch assigns only the
	''' local KeyCode, so for every other key eventArgs is left as it arrived.
	''' </summary>
	Private Sub txtFunzioneH_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtFunzioneH.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If KeyCode = System.Windows.Forms.Keys.Return Then
			SelezionaProcesso_HyperXPR()
		Else
			KeyCode = 0
		End If
	End Sub
	
	''' <summary>
	''' Every typed character is replaced by code zero and marked handled, so txtFunzioneH's text
	''' cannot change from the keyboard. Return still reaches the KeyDown handler above, because
	''' KeyDown is raised before KeyPress.
	''' </summary>
	Private Sub txtFunzioneH_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtFunzioneH.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = 0
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' txtKerf repeats the cycle with position 1.
	''' </summary>
	Private Sub txtKerf_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKerf.TextChanged
		Dim Index As Short = txtKerf.GetIndex(eventSender)
		CheckAndSetForeColor_HyperXPR(txtKerf(Index), 1)
	End Sub
	
	Private Sub txtKerf_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKerf.Enter
		Dim Index As Short = txtKerf.GetIndex(eventSender)
		szComboBOX = ""
	End Sub
	
	Private Sub txtKerf_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtKerf.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = txtKerf.GetIndex(eventSender)
		If bPermettiModificaDati = False Then
			txtKerf(Index).ReadOnly = True
		Else
			txtKerf(Index).ReadOnly = False
		End If
	End Sub
	
	Private Sub txtKerf_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtKerf.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtKerf.GetIndex(eventSender)
		TxtFieldCharManage_HyperXPR(KeyAscii, txtKerf(Index))
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtKerf_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKerf.Leave
		Dim Index As Short = txtKerf.GetIndex(eventSender)
		If txtKerf(Index).Text = "" Then txtKerf(Index).Text = "0"
	End Sub
	
	''' <summary>
	''' txtRitardoInserzione repeats the cycle with position 3.
	''' </summary>
	Private Sub txtRitardoInserzione_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoInserzione.TextChanged
		Dim Index As Short = txtRitardoInserzione.GetIndex(eventSender)
		CheckAndSetForeColor_HyperXPR(txtRitardoInserzione(Index), 3)
	End Sub
	
	Private Sub txtRitardoInserzione_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoInserzione.Enter
		Dim Index As Short = txtRitardoInserzione.GetIndex(eventSender)
		szComboBOX = ""
	End Sub
	
	Private Sub txtRitardoInserzione_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtRitardoInserzione.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = txtRitardoInserzione.GetIndex(eventSender)
		If bPermettiModificaDati = False Then
			txtRitardoInserzione(Index).ReadOnly = True
		Else
			txtRitardoInserzione(Index).ReadOnly = False
		End If
	End Sub
	
	Private Sub txtRitardoInserzione_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRitardoInserzione.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtRitardoInserzione.GetIndex(eventSender)
		TxtFieldCharManage_HyperXPR(KeyAscii, txtRitardoInserzione(Index))
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtRitardoInserzione_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoInserzione.Leave
		Dim Index As Short = txtRitardoInserzione.GetIndex(eventSender)
		If txtRitardoInserzione(Index).Text = "" Then txtRitardoInserzione(Index).Text = "0"
	End Sub
	
	''' <summary>
	''' txtRitardoMovimento repeats the cycle with position 4.
	''' </summary>
	Private Sub txtRitardoMovimento_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoMovimento.TextChanged
		Dim Index As Short = txtRitardoMovimento.GetIndex(eventSender)
		CheckAndSetForeColor_HyperXPR(txtRitardoMovimento(Index), 4)
	End Sub
	
	Private Sub txtRitardoMovimento_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoMovimento.Enter
		Dim Index As Short = txtRitardoMovimento.GetIndex(eventSender)
		szComboBOX = ""
	End Sub
	
	Private Sub txtRitardoMovimento_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtRitardoMovimento.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = txtRitardoMovimento.GetIndex(eventSender)
		If bPermettiModificaDati = False Then
			txtRitardoMovimento(Index).ReadOnly = True
		Else
			txtRitardoMovimento(Index).ReadOnly = False
		End If
	End Sub
	
	Private Sub txtRitardoMovimento_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRitardoMovimento.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtRitardoMovimento.GetIndex(eventSender)
		TxtFieldCharManage_HyperXPR(KeyAscii, txtRitardoMovimento(Index))
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtRitardoMovimento_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoMovimento.Leave
		Dim Index As Short = txtRitardoMovimento.GetIndex(eventSender)
		If txtRitardoMovimento(Index).Text = "" Then txtRitardoMovimento(Index).Text = "0"
	End Sub
	
	''' <summary>
	''' txtTempoSfondamento repeats the cycle with position 2.
	''' </summary>
	Private Sub txtTempoSfondamento_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTempoSfondamento.TextChanged
		Dim Index As Short = txtTempoSfondamento.GetIndex(eventSender)
		CheckAndSetForeColor_HyperXPR(txtTempoSfondamento(Index), 2)
	End Sub
	
	Private Sub txtTempoSfondamento_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTempoSfondamento.Enter
		Dim Index As Short = txtTempoSfondamento.GetIndex(eventSender)
		szComboBOX = ""
	End Sub
	
	Private Sub txtTempoSfondamento_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtTempoSfondamento.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = txtTempoSfondamento.GetIndex(eventSender)
		If bPermettiModificaDati = False Then
			txtTempoSfondamento(Index).ReadOnly = True
		Else
			txtTempoSfondamento(Index).ReadOnly = False
		End If
	End Sub
	
	Private Sub txtTempoSfondamento_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTempoSfondamento.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtTempoSfondamento.GetIndex(eventSender)
		TxtFieldCharManage_HyperXPR(KeyAscii, txtTempoSfondamento(Index))
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtTempoSfondamento_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTempoSfondamento.Leave
		Dim Index As Short = txtTempoSfondamento.GetIndex(eventSender)
		If txtTempoSfondamento(Index).Text = "" Then txtTempoSfondamento(Index).Text = "0"
	End Sub
	
	''' <summary>
	''' txtTensioneArco repeats the cycle with position 8.
	''' </summary>
	Private Sub txtTensioneArco_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTensioneArco.TextChanged
		Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
		CheckAndSetForeColor_HyperXPR(txtTensioneArco(Index), 8)
	End Sub
	
	Private Sub txtTensioneArco_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTensioneArco.Enter
		Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
		szComboBOX = ""
	End Sub
	
	Private Sub txtTensioneArco_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtTensioneArco.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
		If bPermettiModificaDati = False Then
			txtTensioneArco(Index).ReadOnly = True
		Else
			txtTensioneArco(Index).ReadOnly = False
		End If
	End Sub
	
	Private Sub txtTensioneArco_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTensioneArco.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
		TxtFieldCharManage_HyperXPR(KeyAscii, txtTensioneArco(Index))
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtTensioneArco_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTensioneArco.Leave
		Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
		If txtTensioneArco(Index).Text = "" Then txtTensioneArco(Index).Text = "0"
	End Sub
	
	''' <summary>
	''' txtVelocita repeats the cycle with position 0, the lowest of the ten.
	''' </summary>
	Private Sub txtVelocita_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocita.TextChanged
		Dim Index As Short = txtVelocita.GetIndex(eventSender)
		CheckAndSetForeColor_HyperXPR(txtVelocita(Index), 0)
	End Sub
	
	Private Sub txtVelocita_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocita.Enter
		Dim Index As Short = txtVelocita.GetIndex(eventSender)
		szComboBOX = ""
	End Sub
	
	Private Sub txtVelocita_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtVelocita.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = txtVelocita.GetIndex(eventSender)
		If bPermettiModificaDati = False Then
			txtVelocita(Index).ReadOnly = True
		Else
			txtVelocita(Index).ReadOnly = False
		End If
	End Sub
	
	Private Sub txtVelocita_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVelocita.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtVelocita.GetIndex(eventSender)
		TxtFieldCharManage_HyperXPR(KeyAscii, txtVelocita(Index))
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtVelocita_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocita.Leave
		Dim Index As Short = txtVelocita.GetIndex(eventSender)
		If txtVelocita(Index).Text = "" Then txtVelocita(Index).Text = "0"
	End Sub
	
	''' <summary>
	''' The new value is stored and saved before the flag is tested. Even a change raised while
	''' another cascade is rebuilding this combo therefore reaches ArrayGeneratori_HyperXPR and the
	''' configuration file; only the refresh work inside the If is skipped.
	''' </summary>
	Public Sub cbTipoTorcia_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbTipoTorcia.SelectedIndexChanged
		Dim Index As Short = cbTipoTorcia.GetIndex(eventSender)
		' IndexGeneratoreAttuale counts from one and the array from zero. With generator 2
		' selected, the entry written is ArrayGeneratori_HyperXPR(1) and the configuration section
		' is "Generatore 2".
		ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sTipoTorcia = cbTipoTorcia(Index).Text
		ScriviKeyFileConfig("Generatore " & CStr(IndexGeneratoreAttuale), "TipoTorcia", cbTipoTorcia(Index).Text, szConfigFilePathHyperXPR)
		
		' The flag stops the cascade from nesting. If rebuilding a later combo raises that combo's
		' SelectedIndexChanged, the handler finds the flag set, records and saves its own value,
		' and returns without starting a second cascade. cbTipoTorcia is first in the chain, so
		' every later list is rebuilt, in chain order.
		If bAggiornamentoInCorso = False Then
			bAggiornamentoInCorso = True
			UpdateComboMateriali_HyperXPR()
			UpdateComboCorrenti_HyperXPR()
			UpdateComboTipiDiGas_HyperXPR()
			UpdateComboSpessori_HyperXPR()
			bAggiornamentoInCorso = False
			UpdateComboCutType_HyperXPR()
			' The cut type is read from the cbCutType element with the same array index as the
			' combo that fired, after the cut-type list has been rebuilt. The stored value
			' therefore comes from the refreshed list.
			ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sCutType = cbCutType(Index).Text
			' The three refresh calls run only after all combo values and the generator entry are
			' updated, so they work from the final selections.
			AggiornaDatiVideo_HyperXPR(False)
			RiempiArrayDati_HyperXPR(True, True)
			VisualizzaArrayDatiUSR_Plasma_HyperXPR()
			bAggiornamentoInCorso = False
		End If
	End Sub
	
	''' <summary>
	''' cbMateriale is second in the chain: cbTipoTorcia is left as it is, and only the current,
	''' gas, thickness and cut-type lists are rebuilt before the same refresh calls.
	''' </summary>
	Public Sub cbMateriale_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbMateriale.SelectedIndexChanged
		Dim Index As Short = cbMateriale.GetIndex(eventSender)
		ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sMateriale = cbMateriale(Index).Text
		ScriviKeyFileConfig("Generatore " & CStr(IndexGeneratoreAttuale), "Materiale", cbMateriale(Index).Text, szConfigFilePathHyperXPR)
		If bAggiornamentoInCorso = False Then
			bAggiornamentoInCorso = True
			' The rebuild order matches the chain, so each list is refilled only after every list
			' before it has been refilled.
			UpdateComboCorrenti_HyperXPR()
			UpdateComboTipiDiGas_HyperXPR()
			UpdateComboSpessori_HyperXPR()
			UpdateComboCutType_HyperXPR()
			ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sCutType = cbCutType(Index).Text
			AggiornaDatiVideo_HyperXPR(False)
			RiempiArrayDati_HyperXPR(True, True)
			VisualizzaArrayDatiUSR_Plasma_HyperXPR()
			bAggiornamentoInCorso = False
		End If
	End Sub
	
	''' <summary>
	''' cbCorrente rebuilds only cbTipoGas, cbSpessore and cbCutType; the torch and material
	''' selections above it stay as they are.
	''' </summary>
	Public Sub cbCorrente_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCorrente.SelectedIndexChanged
		Dim Index As Short = cbCorrente.GetIndex(eventSender)
		ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sCorrente = cbCorrente(Index).Text
		ScriviKeyFileConfig("Generatore " & CStr(IndexGeneratoreAttuale), "Corrente", cbCorrente(Index).Text, szConfigFilePathHyperXPR)
		If bAggiornamentoInCorso = False Then
			bAggiornamentoInCorso = True
			UpdateComboTipiDiGas_HyperXPR()
			UpdateComboSpessori_HyperXPR()
			UpdateComboCutType_HyperXPR()
			ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sCutType = cbCutType(Index).Text
			AggiornaDatiVideo_HyperXPR(False)
			RiempiArrayDati_HyperXPR(True, True)
			VisualizzaArrayDatiUSR_Plasma_HyperXPR()
			bAggiornamentoInCorso = False
		End If
	End Sub
	
	''' <summary>
	''' cbTipoGas rebuilds only cbSpessore and cbCutType, then runs the same refresh sequence.
	''' </summary>
	Public Sub cbTipoGas_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbTipoGas.SelectedIndexChanged
		Dim Index As Short = cbTipoGas.GetIndex(eventSender)
		ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sTipoGas = cbTipoGas(Index).Text
		' ScriviKeyFileConfig receives the section, the key, the value and the file path, in that
		' order. Each handler uses its own key name under the same "Generatore N" section.
		ScriviKeyFileConfig("Generatore " & CStr(IndexGeneratoreAttuale), "TipoGas", cbTipoGas(Index).Text, szConfigFilePathHyperXPR)
		If bAggiornamentoInCorso = False Then
			bAggiornamentoInCorso = True
			UpdateComboSpessori_HyperXPR()
			UpdateComboCutType_HyperXPR()
			ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sCutType = cbCutType(Index).Text
			AggiornaDatiVideo_HyperXPR(False)
			RiempiArrayDati_HyperXPR(True, True)
			VisualizzaArrayDatiUSR_Plasma_HyperXPR()
			' Clearing the flag lets the next user selection start a new cascade.
			bAggiornamentoInCorso = False
		End If
	End Sub
End Class
