' Window that shows the meaning of the Kjellberg gas-control states. On load, it reads the close
' button's caption from the message INI file. Each time the window is activated, it is raised to
' topmost and the five state descriptions are written into its text boxes.
Option Strict Off
Option Explicit On
Public Class frmKjellbergInfoConditionGAC

	'------------------------------------------------------------------
	Private Sub butChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butChiudi.Click
		Me.Close()
	End Sub

	'------------------------------------------------------------------
	Private Sub frmKjellbergInfoConditionGAC_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
		' This runs on every activation, so a zero handle skips only the topmost call, and the
		' texts are rewritten each time the window gets focus.
		If Me.Handle.ToInt32 Then SetTopmostWindow(Me.Handle.ToInt32)

		ShowInfoConditionGAC_Kjellberg()
	End Sub

	'------------------------------------------------------------------
	Private Sub frmKjellbergInfoConditionGAC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		LeggiFileInfoConditionGAC_Kjellberg()
	End Sub

	' Funzione che serve per modificare al volo per prove le stringhe
	' di informazione di stato del Condition Gas------------------------
	Public Sub ShowInfoConditionGAC_Kjellberg()
		txtBox0.Text = "The Gas Control is in the ground state. The Gas Control is ready to cut, if there is no error of the PGC (section 3).(Errors of Power Source will be ignored.)"
		txtBox1.Text = "The Gas Control was switched on, but it still isn’t ready to cut."
		txtBox2.Text = "The gas hoses are filled with gas, if the Gas Control was switched ON or the gas combination was changed."
		txtBox3.Text = "The gas button was pushed at the Gas Control."
		txtBox4.Text = "The cutting process is active. Or the gas test button at the power source was pushed"
	End Sub
	'------------------------------------------------------------------
	Public Sub LeggiFileInfoConditionGAC_Kjellberg()
		Dim KeyDef As String
		Dim KeyData As String
		Dim Dimensione As Integer
		KeyDef = "...."
		Dim lIDButton As String = "Kjellberg"
		KeyDef = "F10"
		Dim lIDValue As String = "butChiudi"
		' The key is read from section "Kjellberg", key "butChiudi", into a buffer of 256 spaces,
		' falling back to "F10" when the key is absent.
		KeyData = Space$(256)
		Dimensione = GetPrivateProfileStringW(lIDButton, lIDValue, KeyDef, KeyData, 256, szMsgFilePathDorbeFen)
		' Trim removes the leftover space padding, and the last character is dropped, which is the
		' null terminator that the API writes after the value; an empty value therefore gives an
		' empty caption.
		butChiudi.Text = Microsoft.VisualBasic.Left(Trim(KeyData), Len(Trim(KeyData)) - 1)
	End Sub

	'-------------------------------------------------------------------
End Class
