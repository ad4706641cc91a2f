' Shows and edits the parameters of one waterjet cutting process, chosen by material and
' thickness, held in the shared record tWizListaProcessiPerMateriale_WaterJet. Load hides the
' thickness form, reads the wizard texts and fills the controls from the record through
' ShowDatiWaterjetUSR_WaterJet. Each activation refills the two combos from the text tables and
' keeps their current selections. MemorizzaDatiVisualizzati writes the controls back into the same
' record slot. Both buttons run WizEliminaRipristinaFilesModificati, start WaitDorbeFen.exe, close
' the form and show frmWaterJet1; the save button first recreates the USR database file.
Option Compare Text
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmWizardDati_WaterJet
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	Public WithEvents txtSostaAltaPressione As System.Windows.Forms.TextBox
	Public WithEvents txtSostaBassaPressione As System.Windows.Forms.TextBox
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents labQualita As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents labMateriale As System.Windows.Forms.Label
	Public WithEvents labSpessore As System.Windows.Forms.Label
	Public WithEvents labProcesso As System.Windows.Forms.Label
#End Region

	''' <summary>
	''' The thickness form is hidden and the combos locked before the texts are read and the record
	''' is shown, so the data appear with the wizard texts already loaded.
	''' </summary>
	Private Sub frmWaterJetWizardDati_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

		Call frmWizardSelSpessore_WaterJet.Hide()
		bCbReadOnly = True  'blocca le combo

		Call LeggiFileTestiWizard_WaterJet() 'Legge i testi WaterJet

		Call ShowDatiWaterjetUSR_WaterJet() 'Legge i dati usr dal Database e li visualizza

	End Sub
	Private Sub frmWaterJetWizardDati_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated

		' SetTopmostWindow and the fixed position from nPointWaterjet are applied only once the
		' window has a real handle.
		If Handle.ToInt32() <> 0 Then
			Call SetTopmostWindow(Handle.ToInt32())

			Me.Location = nPointWaterjet
		End If

		' KeyPress discards every key while this flag is False, so editing is possible only after
		' the form has been activated.
		bPermettiModificaDati = True

		txtGiriBassaPressione.Select()

		' After the Select call above, ActControl holds the low pressure revolutions box.
		ActControl = Me.ActiveControl

		' The choices shown (by Load, or by the operator before a reactivation) are kept
		' across the refill below.
		Dim nTipo As Integer = cbTipoInizioTaglio.SelectedIndex
		Dim nAbrasivo As Integer = cbAbrasivo.SelectedIndex

		'resetta gli items della combo
		Me.cbTipoInizioTaglio.Items.Clear()

		With tTipoInizioTaglio
			For i As Integer = 0 To UBound(.sTipoInizioTaglio)
				cbTipoInizioTaglio.Items.Add(.sTipoInizioTaglio(i))
			Next i
		End With
		' A saved index of -1 (nothing chosen) clears the selection again; an index beyond the new
		' item count would make WinForms throw ArgumentOutOfRangeException.
		cbTipoInizioTaglio.SelectedIndex = nTipo

		'resetta gli items della combo
		With tTipoAbrasivo
			Me.cbAbrasivo.Items.Clear()

			For i As Integer = 0 To UBound(.sTipoAbrasivoText)
				cbAbrasivo.Items.Add(.sTipoAbrasivoText(i))
			Next i
		End With
		cbAbrasivo.SelectedIndex = nAbrasivo

	End Sub
	Private Sub frmWaterJetWizardDati_Deactivate(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Deactivate

		' Every deactivation sets bApertoForm to True.
		bApertoForm = True

	End Sub
	Private Sub butSalvaDb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSalvaDb.Click

		Dim szAppExe As String = Application.ExecutablePath

		Dim sPathFileUSR, sPathFileFAC As String

		' Dir returns an empty string when the file is absent, so delete happens only if the USR
		' file exists; SetAttr to vbNormal clears a read-only attribute so Kill can remove it.
		If Dir(szPathFileUSR_WaterJet) <> "" Then

			SetAttr(szPathFileUSR_WaterJet, vbNormal)
			Kill(szPathFileUSR_WaterJet)

		End If

		'Ricrea il file USR Vuoto nella subdir dell eseguibile
		Call CreaFileDbMaterialeUSR_WaterJet()

		'Se il DB Fac non esiste lo crea
		If Dir(szPathFileFAC_WaterJet) = "" Then
			' Unlike the USR file, the FAC database is created only when missing and is never
			' replaced here.
			Call CreaFileDbMaterialeFAC_WaterJet()
		End If

		sPathFileUSR = szPathFileUSR_WaterJet
		sPathFileFAC = szPathFileFAC_WaterJet

		Call WizEliminaRipristinaFilesModificati()

		Dim szAppWait As String
		szAppWait = My.Application.Info.DirectoryPath & "\" & "WaitDorbeFen.exe"
		' Shell starts the wait program from the application folder and returns at once, without
		' waiting for it.
		Shell(szAppWait, AppWinStyle.NormalFocus)

		Me.Close()

		frmWaterJet1.Visible = True

	End Sub
	Private Sub butChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butChiudi.Click

		Dim szAppExe As String = Application.ExecutablePath

		Dim sPathFileUSR, sPathFileFAC As String

		sPathFileUSR = szPathFileUSR_WaterJet
		sPathFileFAC = szPathFileFAC_WaterJet

		Call WizEliminaRipristinaFilesModificati()

		Dim szAppWait As String
		szAppWait = My.Application.Info.DirectoryPath & "\" & "WaitDorbeFen.exe"
		Shell(szAppWait, AppWinStyle.NormalFocus)

		Me.Close()

		' Pending window messages, including those from closing this form, are handled before the
		' main waterjet form is shown.
		Application.DoEvents()

		frmWaterJet1.Visible = True

	End Sub
	Public Sub ShowDatiWaterjetUSR_WaterJet()

		Dim nProc As Integer

		' The flag stays True while the controls are filled and is cleared only after DoEvents
		' below.
		bAggiornamentoInCorso = True

		' Processes are stored in reverse order of the thickness list: with UBound 4 (five
		' thicknesses) and nIndexSpessoreAttuale 1, nProc is 4 - 1 = 3, and thickness 0 maps to
		' process 4.
		nProc = UBound(tWizListaProcessiPerMateriale_WaterJet.sSpessoriName) - tWizListaProcessiPerMateriale_WaterJet.nIndexSpessoreAttuale

		With tWizListaProcessiPerMateriale_WaterJet

			labMateriale.Text = sMaterNameSelWiz
			labSpessore.Text = sSpessNameSelWiz & "mm"
			' dati(0) is shown as the process label with an "H" in front.
			labProcesso.Text = "H" & .sProcessi(nProc).dati(0)
			' Values other than 0, 1 or 2 leave the current combo selection unchanged; the same
			' holds for the radio buttons and the abrasive combo below.
			Select Case .sProcessi(nProc).dati(1)
				Case 0
					cbTipoInizioTaglio.SelectedIndex = 0
				Case 1
					cbTipoInizioTaglio.SelectedIndex = 1
				Case 2
					cbTipoInizioTaglio.SelectedIndex = 2
			End Select
			Select Case .sProcessi(nProc).dati(2)
				Case 0
					rbCodiceISO.Checked = True
				Case 1
					rbBassaPressione.Checked = True
				Case 2
					rbAltaPressione.Checked = True
			End Select
			txtGiriBassaPressione.Text = CStr(.sProcessi(nProc).dati(3))
			txtGiriAltaPressione.Text = CStr(.sProcessi(nProc).dati(4))
			txtValoreRaggio.Text = CStr(.sProcessi(nProc).dati(5))
			txtValoreVelocita.Text = CStr(.sProcessi(nProc).dati(6))

			txtSostaBassaPressione.Text = CStr(.sProcessi(nProc).dati(7))
			txtSostaAltaPressione.Text = CStr(.sProcessi(nProc).dati(8))
			txtPressioneDiTaglio.Text = CStr(.sProcessi(nProc).dati(9))
			txtAnticipoOff.Text = CStr(.sProcessi(nProc).dati(10))

			Select Case .sProcessi(nProc).dati(11)
				Case 0
					cbAbrasivo.SelectedIndex = 0
				Case 1
					cbAbrasivo.SelectedIndex = 1
				Case 2
					cbAbrasivo.SelectedIndex = 2
			End Select

			txtQuantitaAbrasivoBassa.Text = CStr(.sProcessi(nProc).dati(12))
			txtQuantitaAbrasivoAlta.Text = CStr(.sProcessi(nProc).dati(13))
			txtKerf.Text = CStr(.sProcessi(nProc).dati(14))

			' Cutting speeds are shown with three decimals and radius speeds with two; for example
			' 1.5 becomes "1.500" and "1.50", with the decimal point replaced by the current
			' locale's separator.
			txtVelocitaQ1.Text = VB6.Format(.sProcessi(nProc).dati(15), "0.000")
			txtVelocitaQ2.Text = VB6.Format(.sProcessi(nProc).dati(16), "0.000")
			txtVelocitaQ3.Text = VB6.Format(.sProcessi(nProc).dati(17), "0.000")
			txtVelocitaQ4.Text = VB6.Format(.sProcessi(nProc).dati(18), "0.000")
			txtVelocitaQ5.Text = VB6.Format(.sProcessi(nProc).dati(19), "0.000")

			txtVelocitaRaggioQ1.Text = VB6.Format(.sProcessi(nProc).dati(20), "0.00")
			txtVelocitaRaggioQ2.Text = VB6.Format(.sProcessi(nProc).dati(21), "0.00")
			txtVelocitaRaggioQ3.Text = VB6.Format(.sProcessi(nProc).dati(22), "0.00")
			txtVelocitaRaggioQ4.Text = VB6.Format(.sProcessi(nProc).dati(23), "0.00")
			txtVelocitaRaggioQ5.Text = VB6.Format(.sProcessi(nProc).dati(24), "0.00")

			txtSpazioAccQ1.Text = VB6.Format(.sProcessi(nProc).dati(25), "0.000")
			txtSpazioAccQ2.Text = VB6.Format(.sProcessi(nProc).dati(26), "0.000")
			txtSpazioAccQ3.Text = VB6.Format(.sProcessi(nProc).dati(27), "0.000")
			txtSpazioAccQ4.Text = VB6.Format(.sProcessi(nProc).dati(28), "0.000")
			txtSpazioAccQ5.Text = VB6.Format(.sProcessi(nProc).dati(29), "0.000")

			txtAnticipoRallentamento.Text = CStr(.sProcessi(nProc).dati(30))
			txtVelocitaInUscita.Text = CStr(.sProcessi(nProc).dati(31))
			txtAttesaScarico.Text = CStr(.sProcessi(nProc).dati(32))

		End With

		' Messages queued by the text changes are handled while bAggiornamentoInCorso is still
		' True.
		Application.DoEvents()

		bAggiornamentoInCorso = False

	End Sub
	Private Sub MemorizzaDatiVisualizzati()

		Dim nProc As Integer

		' Same reverse mapping as ShowDatiWaterjetUSR_WaterJet, so the values go back into the
		' slot they were read from.
		nProc = UBound(tWizListaProcessiPerMateriale_WaterJet.sSpessoriName) - tWizListaProcessiPerMateriale_WaterJet.nIndexSpessoreAttuale

		With tWizListaProcessiPerMateriale_WaterJet

			' With no combo selection (-1), dati(1) keeps its previous value; dati(11) behaves the
			' same for the abrasive combo.
			Select Case cbTipoInizioTaglio.SelectedIndex
				Case 0
					.sProcessi(nProc).dati(1) = 0
				Case 1
					.sProcessi(nProc).dati(1) = 1
				Case 2
					.sProcessi(nProc).dati(1) = 2
			End Select

			' If no radio button is checked, dati(2) is left as it was.
			If rbCodiceISO.Checked = True Then .sProcessi(nProc).dati(2) = 0
			If rbBassaPressione.Checked = True Then .sProcessi(nProc).dati(2) = 1
			If rbAltaPressione.Checked = True Then .sProcessi(nProc).dati(2) = 2

			' Each text is converted with the current culture; an empty or non-numeric box throws
			' InvalidCastException, leaving the fields already written changed and the later ones
			' untouched.
			.sProcessi(nProc).dati(3) = CType(txtGiriBassaPressione.Text, Decimal)
			.sProcessi(nProc).dati(4) = CType(txtGiriAltaPressione.Text, Decimal)
			.sProcessi(nProc).dati(5) = CType(txtValoreRaggio.Text, Decimal)
			.sProcessi(nProc).dati(6) = CType(txtValoreVelocita.Text, Decimal)


			.sProcessi(nProc).dati(7) = CType(txtSostaBassaPressione.Text, Decimal)
			.sProcessi(nProc).dati(8) = CType(txtSostaAltaPressione.Text, Decimal)
			.sProcessi(nProc).dati(9) = CType(txtPressioneDiTaglio.Text, Decimal)
			.sProcessi(nProc).dati(10) = CType(txtAnticipoOff.Text, Decimal)

			Select Case cbAbrasivo.SelectedIndex
				Case 0
					.sProcessi(nProc).dati(11) = 0
				Case 1
					.sProcessi(nProc).dati(11) = 1
				Case 2
					.sProcessi(nProc).dati(11) = 2
			End Select

			.sProcessi(nProc).dati(12) = CType(txtQuantitaAbrasivoBassa.Text, Decimal)
			.sProcessi(nProc).dati(13) = CType(txtQuantitaAbrasivoAlta.Text, Decimal)
			.sProcessi(nProc).dati(14) = CType(txtKerf.Text, Decimal)

			.sProcessi(nProc).dati(15) = CType(txtVelocitaQ1.Text, Decimal)
			.sProcessi(nProc).dati(16) = CType(txtVelocitaQ2.Text, Decimal)
			.sProcessi(nProc).dati(17) = CType(txtVelocitaQ3.Text, Decimal)
			.sProcessi(nProc).dati(18) = CType(txtVelocitaQ4.Text, Decimal)
			.sProcessi(nProc).dati(19) = CType(txtVelocitaQ5.Text, Decimal)

			.sProcessi(nProc).dati(20) = CType(txtVelocitaRaggioQ1.Text, Decimal)
			.sProcessi(nProc).dati(21) = CType(txtVelocitaRaggioQ2.Text, Decimal)
			.sProcessi(nProc).dati(22) = CType(txtVelocitaRaggioQ3.Text, Decimal)
			.sProcessi(nProc).dati(23) = CType(txtVelocitaRaggioQ4.Text, Decimal)
			.sProcessi(nProc).dati(24) = CType(txtVelocitaRaggioQ5.Text, Decimal)

			.sProcessi(nProc).dati(25) = CType(txtSpazioAccQ1.Text, Decimal)
			.sProcessi(nProc).dati(26) = CType(txtSpazioAccQ2.Text, Decimal)
			.sProcessi(nProc).dati(27) = CType(txtSpazioAccQ3.Text, Decimal)
			.sProcessi(nProc).dati(28) = CType(txtSpazioAccQ4.Text, Decimal)
			.sProcessi(nProc).dati(29) = CType(txtSpazioAccQ5.Text, Decimal)

			.sProcessi(nProc).dati(30) = CType(txtAnticipoRallentamento.Text, Decimal)
			.sProcessi(nProc).dati(31) = CType(txtVelocitaInUscita.Text, Decimal)
			.sProcessi(nProc).dati(32) = CType(txtAttesaScarico.Text, Decimal)

		End With

	End Sub
	Private Sub frmWaterJetWizardDati_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

		Dim KeyCode As Short = eventArgs.KeyCode
		' KeyData keeps the modifier flags above bit 16, so integer division by &H10000 moves them
		' down: Shift gives 1, Control 2, Alt 4.
		Dim Shift As Short = eventArgs.KeyData \ &H10000


		KeyCode = 0


	End Sub
	Private Sub frmWaterJetWizardDati_KeyPress(ByVal sender As System.Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

		Dim KeyAscii As Short = Asc(EventArgs.KeyChar)
		Dim Obj As Object = Me.ActiveControl

		' While editing is not allowed, every key is turned into 0 and then discarded at the end.
		If bPermettiModificaDati = False Then
			KeyAscii = 0
		End If

		' Only the locale's decimal separator may be typed; the other of "." and "," is rejected.
		If Chr(KeyAscii) = "." And SeparatoreDecimali = "," Then KeyAscii = 0

		If Chr(KeyAscii) = "," And SeparatoreDecimali = "." Then KeyAscii = 0

		If Chr(KeyAscii) = SeparatoreDecimali Then
			' A separator is refused if the box already holds one or the caret is at position 0,
			' so "12,5" cannot take a second "," and a value cannot begin with one.
			If InStr(Obj.Text, SeparatoreDecimali) <> 0 Or Obj.SelectionStart = 0 Then
				KeyAscii = 0
			End If
		End If

		' The minus sign is refused, so negative values cannot be typed.
		If Chr(KeyAscii) = "-" Then
			KeyAscii = 0
		End If

		' Apart from backspace (8), escape (27) and the separator, only the digits 48 to 57 pass;
		' for example "a" (97) becomes 0.
		If Chr(KeyAscii) <> "-" And KeyAscii <> 8 And KeyAscii <> 27 And Chr(KeyAscii) <> SeparatoreDecimali Then
			If KeyAscii < 48 Or KeyAscii > 57 Then
				KeyAscii = 0
			End If
		End If

		' A zeroed key is marked Handled, so the control never receives it.
		EventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			EventArgs.Handled = True
		End If

	End Sub
End Class
