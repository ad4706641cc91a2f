' Edits the water-jet dynamic piercing parameters held in slots 3 onward of
' tArrayDati_WaterJet.USR.Dati. Load sets the title, fills labels and text boxes from
' WaterGenerali.tTipoInizioTaglio and the Dati array, then reads button captions from the message
' file. Apply converts four text boxes back into Dati(3) to Dati(6). Cancel only clears the shared
' selection globals. The key handlers block typing when bPermettiModificaDati is False and
' otherwise filter each character through TxtFieldCharManage_WaterJet.
Option Compare Text
Option Strict Off
Option Explicit On

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Friend Class frmWaterSelForatura
    Inherits System.Windows.Forms.Form

    Private Sub butAnnulla_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butAnnulla.Click
        ' Cancel empties the shared selection so the caller finds nothing chosen, and leaves Dati
        ' untouched.
        sParamSelezionato = ""
        nIndexParamSelezionato = ""
        Close()
    End Sub

	Private Sub butApplica_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butApplica.Click
        With tArrayDati_WaterJet.USR
            ' Text box i maps to Dati(i + 3), the same offset used when loading and when
            ' colouring. The Leave handler turns an empty box into "0" before this conversion.
            .Dati(3) = CDec(Me.txtValueForatura(0).Text)
            .Dati(4) = CDec(Me.txtValueForatura(1).Text)
            .Dati(5) = CDec(Me.txtValueForatura(2).Text)
            .Dati(6) = CDec(Me.txtValueForatura(3).Text)
        End With
		Close()
	End Sub

    Private Sub frmSelForaturaWater_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated

        If Me.Handle.ToInt32() <> 0 Then
            ' Runs on every activation, so the form is pushed topmost again whenever it regains
            ' focus.
            SetTopmostWindow(Me.Handle.ToInt32)
        End If

    End Sub

    Private Sub frmSelForaturaWater_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = CShort(eventArgs.KeyData \ &H10000)
        ' ESC
        If KeyCode = System.Windows.Forms.Keys.Escape Then
            ' Escape takes the same path as the Cancel button.
            butAnnulla_Click(butAnnulla, New System.EventArgs())
        End If
    End Sub

    Private Sub frmSelForaturaWater_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Short

        With WaterGenerali.tTipoInizioTaglio

            ' aggiorna titoli finestra
            If WaterGenerali.sTipoSelezionato <> "" Then
                Me.Text = WaterGenerali.sTipoSelezionato
            Else
                ' With no selected type name, the title falls back to the mode name at nIndexMode.
                Me.Text = .sTipoInizioTaglio(.nIndexMode)
            End If

            ' inserisce menu
            For i = 0 To UBound(.tConForaturaDinamica.sConForaturaDinamicaText)
                Me.labForaturaParam(i).Text = .tConForaturaDinamica.sConForaturaDinamicaText(i)
            Next i

            ' setta i VALORI nelle text box degli attacchi 
            For i = 0 To UBound(.tConForaturaDinamica.sConForaturaDinamicaText)
                ' Values show one decimal place, for example 3 becomes "3.0" and 12.5 stays
                ' "12.5".
                Me.txtValueForatura(i).Text = (VB6.Format(tArrayDati_WaterJet.USR.Dati(i + 3), "0.0"))
            Next i


            ' legge da file il testo dei bottoni
            LeggiFileTestiForaturaWater()

            WaterGenerali.sParamSelezionato = ""
            WaterGenerali.nIndexParamSelezionato = ""
        End With

    End Sub


    Public Sub LeggiFileTestiForaturaWater()
        Dim retval As Integer
        Dim sStringaLetta As String
        Dim sSezione As String
        Dim sChiave As String
        Dim sDefault As String

        sSezione = "InComune"

        ' DESCRIZIONE
        sDefault = "aaaa"
        sChiave = "butAnnulla"
        ' The 256-space buffer receives the value read from section InComune, or the default when
        ' the key is missing.
        sStringaLetta = Space$(256)
        retval = GetPrivateProfileStringW(sSezione, sChiave, sDefault, sStringaLetta, 256, szMsgFilePathDorbeFen)
        ' The API writes the text and then a terminating null character. Trim removes the padding
        ' spaces after it, and Left drops the final character, the null. For example, "Annulla"
        ' plus a null is 8 characters and yields "Annulla".
        Me.butAnnulla.Text = Strings.Left(Trim$(sStringaLetta), Len(Trim$(sStringaLetta)) - 1)

        sDefault = "ssss"
        sChiave = "butApplica"
        sStringaLetta = Space$(256)
        retval = GetPrivateProfileStringW(sSezione, sChiave, sDefault, sStringaLetta, 256, szMsgFilePathDorbeFen)
        Me.butApplica.Text = Strings.Left(Trim$(sStringaLetta), Len(Trim$(sStringaLetta)) - 1)

    End Sub

	Private Sub txtValueForatura_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtValueForatura.TextChanged
		Dim Index As Short = Me.txtValueForatura.GetIndex(eventSender)
		' Index + 3 passes the Dati slot that matches this box, so its colour reflects that
		' parameter.
		CheckAndSetForeColor_WaterJet(Me.txtValueForatura(Index), Index + 3)
	End Sub

	Private Sub txtValueForatura_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtValueForatura.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = CShort(eventArgs.KeyData \ &H10000)
		Dim Index As Short = Me.txtValueForatura.GetIndex(eventSender)
		' With editing disabled, every key is suppressed, so the values stay read-only.
		If bPermettiModificaDati = False Then
			KeyCode = 0
			eventArgs.SuppressKeyPress = True
			Exit Sub
        End If
	End Sub

	Private Sub txtValueForatura_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtValueForatura.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = Me.txtValueForatura.GetIndex(eventSender)
		' The helper may set KeyAscii to 0 to reject the character. In that case the press is
		' marked handled.
		TxtFieldCharManage_WaterJet(KeyAscii, Me.txtValueForatura(Index))
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
        End If

	End Sub


	Private Sub txtValueForatura_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtValueForatura.Leave
		Dim Index As Short = Me.txtValueForatura.GetIndex(eventSender)
		' An empty field becomes "0" so Apply always has a number to convert.
		If Me.txtValueForatura(Index).Text = "" Then
			Me.txtValueForatura(Index).Text = "0"
        End If
    End Sub

End Class
