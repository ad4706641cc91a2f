' Handlers for the tab strip and the cut-type combos of the generator form. Changing tab makes the
' chosen generator active, saves its number to the configuration INI file, and reloads its torch
' type and screen data. The shared flag bAggiornamentoInCorso stops that save and refresh from
' running again while an update is already in progress. The combo handlers record which combo has
' focus and block typing when combos are read-only.
Option Strict Off
Option Explicit On
Imports System.IO
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmHyperXPR
	Inherits System.Windows.Forms.Form

	Private Sub tabStripHyper_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tabStripHyper.SelectedIndexChanged
		HyperGeneraliXPR.nSelectedTabXPR = tabStripHyper.SelectedIndex

		' Tabs count from 0 while generators count from 1, so tab 0 selects generator 1, whose
		' data sits at ArrayGeneratori_HyperXPR(0).
		IndexGeneratoreAttuale = HyperGeneraliXPR.nSelectedTabXPR + 1
		Dim IndexOld As Short = IndexGeneratoreAttuale

		'pulsante generatore memorizzata nel file INI

		AttivaTabStop_HyperXPR(HyperGeneraliXPR.nSelectedTabXPR + 1)

		' While an update is in progress, a tab change only moves the tab stops and skips the save
		' and the refresh.
		If bAggiornamentoInCorso Then Return

		bAggiornamentoInCorso = True
		ScriviKeyFileConfig("Generale", "GeneratoreAttivo", VB6.Format(IndexOld), szConfigFilePathHyperXPR)

		bAggiornamentoInCorso = False

		' The torch combo is rebuilt with one entry, this generator's torch type, which is then
		' selected.
		cbTipoTorcia(IndexOld).Items.Clear()
		cbTipoTorcia(IndexOld).Items.Add(HyperGestioneTabelleXPR.ArrayGeneratori_HyperXPR(IndexOld - 1).sTipoTorcia)
		cbTipoTorcia(IndexOld).SelectedIndex = GetIndexCombo(cbTipoTorcia(IndexOld), HyperGestioneTabelleXPR.ArrayGeneratori_HyperXPR(IndexOld - 1).sTipoTorcia)

		AggiornaDatiVideo_HyperXPR(True)
		bAggiornamentoInCorso = False

	End Sub



	Private Sub cbCutType_Enter(ByVal eventSender As Object, ByVal e As EventArgs) Handles cbCutType.Enter
		Dim Index As Short = cbCutType.GetIndex(eventSender)

		Dim The_Showed_string As String = ""
		Dim The_Real_String As String = ""

		' Shared fields record the focused combo for the other combo handlers.
		szComboBOX = "cbCutType"
		cbAttiva = cbCutType(Index)
	End Sub


	Private Sub cbCutType_KeyDown(ByVal eventSender As Object, ByVal EventArgs As System.Windows.Forms.KeyEventArgs) Handles cbCutType.KeyDown
		Dim KeyCode As Short = EventArgs.KeyCode
		' KeyData keeps the modifier keys from bit 16 upward, so dividing by &H10000 gives the VB6
		' mask: Shift 1, Ctrl 2, Alt 4.
		Dim Shift As Short = EventArgs.KeyData \ &H10000
		Dim Index As Short = cbCutType.GetIndex(eventSender)

		ComboWriteManage(cbCutType(Index), KeyCode, Shift)
	End Sub

	Private Sub cbCutType_KeyPress(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbCutType.KeyPress
		Dim KeyAscii As Short = Asc(EventArgs.KeyChar)
		' When combos are read-only, each typed character becomes 0 and is marked handled, so it
		' is discarded.
		If bCbReadOnly Then KeyAscii = 0
		EventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			EventArgs.Handled = True
		End If
	End Sub

End Class
