' Lets the user pick a cut-start type from a row of labels, then applies or discards that choice
' in the shared tTipoInizioTaglio record. Load fills the labels and highlights the current mode,
' clicking a label stores the pending choice in sTipoSelezionato and nTipoSelezionato, and Apply
' copies it into nIndexMode. Text turns red when a mode differs from the stored user or factory
' data.
Option Compare Text
Friend Class frmWaterSelTipo
	Inherits System.Windows.Forms.Form
	'==============================================================================================
	Private Sub butAnnulla_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butAnnulla.Click
		' Clear the pending choice so the shared selection reads as empty after cancelling.
		sTipoSelezionato = ""
		nTipoSelezionato = 0

		Close()
	End Sub
	'==============================================================================================
	Private Sub butApplica_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butApplica.Click
		With tTipoInizioTaglio
			' An empty name means no label was clicked since Load reset it, so nIndexMode is left
			' unchanged.
			If sTipoSelezionato <> "" Then
				.nIndexMode = nTipoSelezionato
			End If
		End With

		Close()
	End Sub
	'==============================================================================================
	Private Sub frmSelTipoWater_Activated(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		' Only a nonzero window handle is passed to SetTopmostWindow.
		If Me.Handle.ToInt32 Then
			SetTopmostWindow(Me.Handle.ToInt32)
		End If

		With tTipoInizioTaglio
			' On activation, the current mode is red if it differs from USR.Dati(1), or if
			' USR.Dati(2) differs from the standard index. Otherwise it uses the normal text
			' colour.
			If (tArrayDati_WaterJet.USR.Dati(1) <> .nIndexMode) Or (tArrayDati_WaterJet.USR.Dati(2) <> tTipoInizioTaglio.tStandard.nIndex) Then
				' In OLE BGR order, &HFF is pure red.
				labTipoParam(.nIndexMode).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
			Else
				labTipoParam(.nIndexMode).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
			End If
		End With
	End Sub
	'==============================================================================================
	Private Sub frmSelTipoWater_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

		Text = frmWaterJet1.labTipoInizioTaglio.Text

		Dim i As Short
		Dim nIndexOld As Short

		' The mode held when the form opens decides which label starts highlighted.
		nIndexOld = tTipoInizioTaglio.nIndexMode

		For i = 0 To UBound(tTipoInizioTaglio.sTipoInizioTaglio)
			labTipoParam(i).Text = tTipoInizioTaglio.sTipoInizioTaglio(i)
			If i = nIndexOld Then
				labTipoParam(i).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				labTipoParam(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
			Else
				labTipoParam(i).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000011)
				labTipoParam(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
			End If
		Next i

		With tTipoInizioTaglio

			' Load checks only USR.Dati(1), not the standard index that Activated also checks.
			If tArrayDati_WaterJet.USR.Dati(1) <> .nIndexMode Then
				labTipoParam(nIndexOld).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
			Else
				labTipoParam(nIndexOld).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
			End If
		End With

		' Load the button captions from the message file after the labels are set up.
		LeggiFileTestiSelTipoWater()

		' Start with no pending choice, so Apply without a click keeps the old mode.
		sTipoSelezionato = ""
		nTipoSelezionato = 0

	End Sub
	'==============================================================================================
	Public Sub LeggiFileTestiSelTipoWater()

		Dim k As Integer
		Dim sApplicazione As String
		Dim sKey As String
		Dim sVal As String
		Dim sFileIni As String


		sApplicazione = "InComune"

		sVal = "aaaa"
		sKey = "butAnnulla"
		' The API writes the value and a terminating null into this 256-space buffer. Trim strips
		' the leftover spaces, and Left drops the final character, which is that null.
		sFileIni = Space(256)

		' If the key is missing, the API returns the default text given in sVal.
		k = GetPrivateProfileStringW(sApplicazione, sKey, sVal, sFileIni, 256, szMsgFilePathDorbeFen)
		butAnnulla.Text = (Strings.Left(Trim(sFileIni), Len(Trim(sFileIni)) - 1))


		sVal = "ssss"
		sKey = "butApplica"
		sFileIni = Space(256)

		k = GetPrivateProfileStringW(sApplicazione, sKey, sVal, sFileIni, 256, szMsgFilePathDorbeFen)
		butApplica.Text = (Strings.Left(Trim(sFileIni), Len(Trim(sFileIni)) - 1))

	End Sub
	'==============================================================================================
	Private Sub labTipoParam_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles labTipoParam.Click
		Dim Index As Short = labTipoParam.GetIndex(eventSender)

		Dim nIndex As Short

		' Labels 0 to 2 are redrawn. For example, clicking label 1 when FAC.Dati(1) is 0 gives
		' label 1 a highlighted background and red text, while labels 0 and 2 are greyed.
		For nIndex = 0 To 2
			If nIndex = Index Then
				labTipoParam(nIndex).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				If Index = tArrayDati_WaterJet.FAC.Dati(1) Then
					labTipoParam(nIndex).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
				Else
					labTipoParam(nIndex).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
				End If
			Else
				labTipoParam(nIndex).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000011)
				labTipoParam(nIndex).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
			End If
		Next nIndex

		' The pending choice is only committed when Apply is pressed.
		sTipoSelezionato = labTipoParam(Index).Text
		nTipoSelezionato = Index

	End Sub
	'==============================================================================================
	Private Sub frmSelTipoWater_KeyDown(ByVal eventSender As Object, ByVal eventArgs As KeyEventArgs) Handles MyBase.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000


		Select Case KeyCode
			' Key code 27 is Escape, which acts like the cancel button.
			Case 27
				butAnnulla_Click(butAnnulla, New System.EventArgs())
		End Select
	End Sub
	'==============================================================================================

End Class
