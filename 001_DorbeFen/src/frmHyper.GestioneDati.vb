' Handles the keyboard and focus events of the form's arrays of numeric parameter boxes, and the
' selection changes of its torch, material, current, gas type and thickness combo boxes. Most text
' box arrays follow the same cycle: Enter clears szComboBOX and shows butF3 and butConsumabili;
' KeyDown swallows keys while bPermettiModificaDati is False; KeyPress filters each character
' through TxtFieldCharManage_Hyper; TextChanged passes the box and a per-field number to
' CheckAndSetForeColor_Hyper; Leave turns an empty box into "0". Combo changes copy the chosen
' text into the current generator's entry of ArrayGeneratori_Hyper, save it to
' szConfigFilePathHyper under the section "Generatore N", and reload the displayed data. The
' shared flag bAggiornamentoInCorso stops a reload started by one combo from being restarted by
' selection changes raised while it runs.
Option Compare Text
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class frmHyper
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When focus leaves a txtGas1 box, a blank box is filled with "0", so the field is never left
    ''' empty.
    ''' </summary>
    Private Sub txtGas1_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtGas1.Leave
        ' GetIndex finds which element of the txtGas1 control array raised the event, so this one
        ' handler serves every box in the array.
        Dim Index As Short = txtGas1.GetIndex(eventSender)
        ' Assigning Text raises TextChanged, so any handler attached to that event runs again on
        ' the new "0".
        If txtGas1(Index).Text = "" Then txtGas1(Index).Text = "0"
    End Sub

    ''' <summary>
    ''' Every typed character goes through TxtFieldCharManage_Hyper before the box receives it; the
    ''' same pattern repeats for each parameter array below.
    ''' </summary>
    Private Sub txtGas1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtGas1.KeyPress
        ' The character is turned into its code so the helper can work on a Short and replace or
        ' clear it.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtGas1.GetIndex(eventSender)
        ' KeyAscii is read back after this call, so whatever value the helper leaves in it decides
        ' what is typed.
        Call TxtFieldCharManage_Hyper(KeyAscii, txtGas1(Index))
        ' The possibly replaced code goes back into the event, so the box inserts the helper's
        ' character instead of the typed one.
        eventArgs.KeyChar = Chr(KeyAscii)
        ' A code of 0 marks the key as rejected: Handled = True keeps the box from inserting
        ' anything, such as the null character Chr(0).
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' On every edit, the box and the number 14 go to CheckAndSetForeColor_Hyper; each parameter
    ''' array in this file passes its own number, and no two arrays share one.
    ''' </summary>
    Private Sub txtGas2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtGas2.TextChanged
        Dim Index As Short = txtGas2.GetIndex(eventSender)
        Call CheckAndSetForeColor_Hyper(txtGas2(Index), 14)
    End Sub

    ''' <summary>
    ''' Entering a gas box clears szComboBOX and makes butF3 and butConsumabili visible; every
    ''' parameter array's Enter handler does the same.
    ''' </summary>
    Private Sub txtGas2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtGas2.Enter
        Dim Index As Short = txtGas2.GetIndex(eventSender)
        szComboBOX = ""
        butF3.Visible = True
        butConsumabili.Visible = True
    End Sub

    ''' <summary>
    ''' Blocks editing of txtGas2 while bPermettiModificaDati is False.
    ''' </summary>
    Private Sub txtGas2_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtGas2.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Integer division by &H10000 shifts the modifier bits of KeyData down into the low bits:
        ' Shift (&H10000) gives 1, Control (&H20000) gives 2, and Alt (&H40000) gives 4.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtGas2.GetIndex(eventSender)
        ' SuppressKeyPress discards the key and stops the KeyPress that would follow, so neither
        ' typing nor deleting changes the box while edits are not allowed.
        If Not bPermettiModificaDati Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' An emptied txtGas2 box becomes "0" when focus leaves; the TextChanged this raises reruns the
    ''' colour check with field number 14.
    ''' </summary>
    Private Sub txtGas2_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtGas2.Leave
        Dim Index As Short = txtGas2.GetIndex(eventSender)
        If txtGas2(Index).Text = "" Then txtGas2(Index).Text = "0"
    End Sub

    ''' <summary>
    ''' Same character filter as for txtGas1, applied to the second gas array.
    ''' </summary>
    Private Sub txtGas2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtGas2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtGas2.GetIndex(eventSender)
        Call TxtFieldCharManage_Hyper(KeyAscii, txtGas2(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The kerf boxes pass field number 1 to the colour check.
    ''' </summary>
    Private Sub txtKerf_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKerf.TextChanged
        Dim Index As Short = txtKerf.GetIndex(eventSender)
        Call CheckAndSetForeColor_Hyper(txtKerf(Index), 1)
    End Sub

    ''' <summary>
    ''' Clears szComboBOX and shows the F3 and consumables buttons, as for every parameter box.
    ''' </summary>
    Private Sub txtKerf_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKerf.Enter
        Dim Index As Short = txtKerf.GetIndex(eventSender)
        szComboBOX = ""
        butF3.Visible = True
        butConsumabili.Visible = True
    End Sub

    ''' <summary>
    ''' Same edit lock as the gas boxes: when bPermettiModificaDati is False, key presses are
    ''' suppressed.
    ''' </summary>
    Private Sub txtKerf_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtKerf.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtKerf.GetIndex(eventSender)
        ' Only the flag matters here; KeyCode and Shift play no part in the decision.
        If Not bPermettiModificaDati Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' Restores "0" in a blank kerf box on leaving.
    ''' </summary>
    Private Sub txtKerf_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKerf.Leave
        Dim Index As Short = txtKerf.GetIndex(eventSender)
        If txtKerf(Index).Text = "" Then txtKerf(Index).Text = "0"
    End Sub

    ''' <summary>
    ''' Kerf input goes through TxtFieldCharManage_Hyper; a code of 0 from the helper cancels the
    ''' key.
    ''' </summary>
    Private Sub txtKerf_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtKerf.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtKerf.GetIndex(eventSender)
        Call TxtFieldCharManage_Hyper(KeyAscii, txtKerf(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Plasma preflow boxes use field number 11 for the colour check.
    ''' </summary>
    Private Sub txtPlasmaPreflusso_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPlasmaPreflusso.TextChanged
        Dim Index As Short = txtPlasmaPreflusso.GetIndex(eventSender)
        Call CheckAndSetForeColor_Hyper(txtPlasmaPreflusso(Index), 11)
    End Sub

    ''' <summary>
    ''' Focus entering a plasma preflow box resets szComboBOX and shows butF3 and butConsumabili.
    ''' </summary>
    Private Sub txtPlasmaPreflusso_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPlasmaPreflusso.Enter
        Dim Index As Short = txtPlasmaPreflusso.GetIndex(eventSender)
        szComboBOX = ""
        butF3.Visible = True
        butConsumabili.Visible = True
    End Sub

    ''' <summary>
    ''' Suppresses keys in the plasma preflow boxes when data editing is not allowed.
    ''' </summary>
    Private Sub txtPlasmaPreflusso_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPlasmaPreflusso.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtPlasmaPreflusso.GetIndex(eventSender)
        If Not bPermettiModificaDati Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' A blank plasma preflow value is replaced by "0" when focus moves away.
    ''' </summary>
    Private Sub txtPlasmaPreflusso_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPlasmaPreflusso.Leave
        Dim Index As Short = txtPlasmaPreflusso.GetIndex(eventSender)
        If txtPlasmaPreflusso(Index).Text = "" Then txtPlasmaPreflusso(Index).Text = "0"
    End Sub

    ''' <summary>
    ''' Character filtering for plasma preflow, with the same write-back and cancel-on-zero rule.
    ''' </summary>
    Private Sub txtPlasmaPreflusso_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPlasmaPreflusso.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtPlasmaPreflusso.GetIndex(eventSender)
        Call TxtFieldCharManage_Hyper(KeyAscii, txtPlasmaPreflusso(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Plasma cut boxes use field number 12.
    ''' </summary>
    Private Sub txtPlasmaTaglio_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPlasmaTaglio.TextChanged
        Dim Index As Short = txtPlasmaTaglio.GetIndex(eventSender)
        Call CheckAndSetForeColor_Hyper(txtPlasmaTaglio(Index), 12)
    End Sub

    ''' <summary>
    ''' Same focus behaviour as the other parameter boxes.
    ''' </summary>
    Private Sub txtPlasmaTaglio_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPlasmaTaglio.Enter
        Dim Index As Short = txtPlasmaTaglio.GetIndex(eventSender)
        szComboBOX = ""
        butF3.Visible = True
        butConsumabili.Visible = True
    End Sub

    ''' <summary>
    ''' Edit lock for the plasma cut boxes.
    ''' </summary>
    Private Sub txtPlasmaTaglio_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPlasmaTaglio.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtPlasmaTaglio.GetIndex(eventSender)
        If Not bPermettiModificaDati Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' Empty plasma cut text becomes "0" on leaving.
    ''' </summary>
    Private Sub txtPlasmaTaglio_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPlasmaTaglio.Leave
        Dim Index As Short = txtPlasmaTaglio.GetIndex(eventSender)
        If txtPlasmaTaglio(Index).Text = "" Then txtPlasmaTaglio(Index).Text = "0"
    End Sub

    ''' <summary>
    ''' Plasma cut characters are checked by TxtFieldCharManage_Hyper before insertion.
    ''' </summary>
    Private Sub txtPlasmaTaglio_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPlasmaTaglio.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtPlasmaTaglio.GetIndex(eventSender)
        Call TxtFieldCharManage_Hyper(KeyAscii, txtPlasmaTaglio(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Shield preflow boxes use field number 15.
    ''' </summary>
    Private Sub txtProtezionePreflusso_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProtezionePreflusso.TextChanged
        Dim Index As Short = txtProtezionePreflusso.GetIndex(eventSender)
        Call CheckAndSetForeColor_Hyper(txtProtezionePreflusso(Index), 15)
    End Sub

    ''' <summary>
    ''' Entering a shield preflow box shows the F3 and consumables buttons and clears szComboBOX.
    ''' </summary>
    Private Sub txtProtezionePreflusso_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProtezionePreflusso.Enter
        Dim Index As Short = txtProtezionePreflusso.GetIndex(eventSender)
        szComboBOX = ""
        butF3.Visible = True
        butConsumabili.Visible = True
    End Sub

    ''' <summary>
    ''' Keys are swallowed here while bPermettiModificaDati is False.
    ''' </summary>
    Private Sub txtProtezionePreflusso_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtProtezionePreflusso.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtProtezionePreflusso.GetIndex(eventSender)
        If Not bPermettiModificaDati Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' A blank shield preflow box is filled with "0".
    ''' </summary>
    Private Sub txtProtezionePreflusso_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProtezionePreflusso.Leave
        Dim Index As Short = txtProtezionePreflusso.GetIndex(eventSender)
        If txtProtezionePreflusso(Index).Text = "" Then txtProtezionePreflusso(Index).Text = "0"
    End Sub

    ''' <summary>
    ''' Shield preflow input is filtered the same way; a returned 0 cancels the key.
    ''' </summary>
    Private Sub txtProtezionePreflusso_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtProtezionePreflusso.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtProtezionePreflusso.GetIndex(eventSender)
        Call TxtFieldCharManage_Hyper(KeyAscii, txtProtezionePreflusso(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Shield cut boxes use field number 16.
    ''' </summary>
    Private Sub txtProtezioneTaglio_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProtezioneTaglio.TextChanged
        Dim Index As Short = txtProtezioneTaglio.GetIndex(eventSender)
        Call CheckAndSetForeColor_Hyper(txtProtezioneTaglio(Index), 16)
    End Sub

    ''' <summary>
    ''' Same Enter behaviour as the other parameter arrays.
    ''' </summary>
    Private Sub txtProtezioneTaglio_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProtezioneTaglio.Enter
        Dim Index As Short = txtProtezioneTaglio.GetIndex(eventSender)
        szComboBOX = ""
        butF3.Visible = True
        butConsumabili.Visible = True
    End Sub

    ''' <summary>
    ''' Edit lock for the shield cut boxes.
    ''' </summary>
    Private Sub txtProtezioneTaglio_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtProtezioneTaglio.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtProtezioneTaglio.GetIndex(eventSender)
        If Not bPermettiModificaDati Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' Leaving an empty shield cut box sets it to "0".
    ''' </summary>
    Private Sub txtProtezioneTaglio_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProtezioneTaglio.Leave
        Dim Index As Short = txtProtezioneTaglio.GetIndex(eventSender)
        If txtProtezioneTaglio(Index).Text = "" Then txtProtezioneTaglio(Index).Text = "0"
    End Sub

    ''' <summary>
    ''' Shield cut characters pass through the shared filter.
    ''' </summary>
    Private Sub txtProtezioneTaglio_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtProtezioneTaglio.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtProtezioneTaglio.GetIndex(eventSender)
        Call TxtFieldCharManage_Hyper(KeyAscii, txtProtezioneTaglio(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The boxes named RitardoInserzione use field number 3.
    ''' </summary>
    Private Sub txtRitardoInserzione_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoInserzione.TextChanged
        Dim Index As Short = txtRitardoInserzione.GetIndex(eventSender)
        Call CheckAndSetForeColor_Hyper(txtRitardoInserzione(Index), 3)
    End Sub

    ''' <summary>
    ''' Entering resets szComboBOX and shows butF3 and butConsumabili.
    ''' </summary>
    Private Sub txtRitardoInserzione_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoInserzione.Enter
        Dim Index As Short = txtRitardoInserzione.GetIndex(eventSender)
        szComboBOX = ""
        butF3.Visible = True
        butConsumabili.Visible = True
    End Sub

    ''' <summary>
    ''' Key suppression when editing is not allowed.
    ''' </summary>
    Private Sub txtRitardoInserzione_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtRitardoInserzione.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtRitardoInserzione.GetIndex(eventSender)
        If Not bPermettiModificaDati Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' Blank value replaced by "0" on leaving.
    ''' </summary>
    Private Sub txtRitardoInserzione_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoInserzione.Leave
        Dim Index As Short = txtRitardoInserzione.GetIndex(eventSender)
        If txtRitardoInserzione(Index).Text = "" Then txtRitardoInserzione(Index).Text = "0"
    End Sub

    ''' <summary>
    ''' Characters filtered by TxtFieldCharManage_Hyper, with the result written back into the
    ''' event.
    ''' </summary>
    Private Sub txtRitardoInserzione_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRitardoInserzione.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtRitardoInserzione.GetIndex(eventSender)
        Call TxtFieldCharManage_Hyper(KeyAscii, txtRitardoInserzione(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The boxes named RitardoMovimento use field number 4.
    ''' </summary>
    Private Sub txtRitardoMovimento_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoMovimento.TextChanged
        Dim Index As Short = txtRitardoMovimento.GetIndex(eventSender)
        Call CheckAndSetForeColor_Hyper(txtRitardoMovimento(Index), 4)
    End Sub

    ''' <summary>
    ''' Same focus behaviour as the other parameter boxes.
    ''' </summary>
    Private Sub txtRitardoMovimento_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoMovimento.Enter
        Dim Index As Short = txtRitardoMovimento.GetIndex(eventSender)
        szComboBOX = ""
        butF3.Visible = True
        butConsumabili.Visible = True
    End Sub

    ''' <summary>
    ''' Edit lock for the RitardoMovimento boxes.
    ''' </summary>
    Private Sub txtRitardoMovimento_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtRitardoMovimento.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtRitardoMovimento.GetIndex(eventSender)
        If Not bPermettiModificaDati Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' An emptied box becomes "0".
    ''' </summary>
    Private Sub txtRitardoMovimento_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoMovimento.Leave
        Dim Index As Short = txtRitardoMovimento.GetIndex(eventSender)
        If txtRitardoMovimento(Index).Text = "" Then txtRitardoMovimento(Index).Text = "0"
    End Sub

    ''' <summary>
    ''' Shared character filter; 0 cancels the key.
    ''' </summary>
    Private Sub txtRitardoMovimento_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRitardoMovimento.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtRitardoMovimento.GetIndex(eventSender)
        Call TxtFieldCharManage_Hyper(KeyAscii, txtRitardoMovimento(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The boxes named TempoSfondamento use field number 2.
    ''' </summary>
    Private Sub txtTempoSfondamento_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTempoSfondamento.TextChanged
        Dim Index As Short = txtTempoSfondamento.GetIndex(eventSender)
        Call CheckAndSetForeColor_Hyper(txtTempoSfondamento(Index), 2)
    End Sub

    ''' <summary>
    ''' Entering clears szComboBOX and shows the two buttons.
    ''' </summary>
    Private Sub txtTempoSfondamento_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTempoSfondamento.Enter
        Dim Index As Short = txtTempoSfondamento.GetIndex(eventSender)
        szComboBOX = ""
        butF3.Visible = True
        butConsumabili.Visible = True
    End Sub

    ''' <summary>
    ''' Keys are suppressed while bPermettiModificaDati is False.
    ''' </summary>
    Private Sub txtTempoSfondamento_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtTempoSfondamento.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtTempoSfondamento.GetIndex(eventSender)
        If Not bPermettiModificaDati Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' Blank text becomes "0" on leaving.
    ''' </summary>
    Private Sub txtTempoSfondamento_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTempoSfondamento.Leave
        Dim Index As Short = txtTempoSfondamento.GetIndex(eventSender)
        If txtTempoSfondamento(Index).Text = "" Then txtTempoSfondamento(Index).Text = "0"
    End Sub

    ''' <summary>
    ''' Characters go through TxtFieldCharManage_Hyper before insertion.
    ''' </summary>
    Private Sub txtTempoSfondamento_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTempoSfondamento.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtTempoSfondamento.GetIndex(eventSender)
        Call TxtFieldCharManage_Hyper(KeyAscii, txtTempoSfondamento(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The boxes named TensioneArco use field number 8.
    ''' </summary>
    Private Sub txtTensioneArco_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTensioneArco.TextChanged
        Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
        Call CheckAndSetForeColor_Hyper(txtTensioneArco(Index), 8)
    End Sub

    ''' <summary>
    ''' Same Enter behaviour as every other parameter box.
    ''' </summary>
    Private Sub txtTensioneArco_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTensioneArco.Enter
        Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
        szComboBOX = ""
        butF3.Visible = True
        butConsumabili.Visible = True
    End Sub

    ''' <summary>
    ''' Edit lock for the TensioneArco boxes.
    ''' </summary>
    Private Sub txtTensioneArco_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtTensioneArco.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
        If Not bPermettiModificaDati Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' Leaving an empty box writes "0".
    ''' </summary>
    Private Sub txtTensioneArco_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTensioneArco.Leave
        Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
        If txtTensioneArco(Index).Text = "" Then txtTensioneArco(Index).Text = "0"
    End Sub

    ''' <summary>
    ''' Shared character filter with write-back.
    ''' </summary>
    Private Sub txtTensioneArco_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTensioneArco.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
        Call TxtFieldCharManage_Hyper(KeyAscii, txtTensioneArco(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Speed boxes use field number 0.
    ''' </summary>
    Private Sub txtVelocita_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocita.TextChanged
        Dim Index As Short = txtVelocita.GetIndex(eventSender)
        Call CheckAndSetForeColor_Hyper(txtVelocita(Index), 0)
    End Sub

    ''' <summary>
    ''' Entering a speed box resets szComboBOX and shows butF3 and butConsumabili.
    ''' </summary>
    Private Sub txtVelocita_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocita.Enter
        Dim Index As Short = txtVelocita.GetIndex(eventSender)
        szComboBOX = ""
        butF3.Visible = True
        butConsumabili.Visible = True
    End Sub

    ''' <summary>
    ''' Suppresses keys in the speed boxes when edits are not allowed.
    ''' </summary>
    Private Sub txtVelocita_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtVelocita.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtVelocita.GetIndex(eventSender)
        If Not bPermettiModificaDati Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' A blank speed box is set to "0" on leaving.
    ''' </summary>
    Private Sub txtVelocita_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocita.Leave
        Dim Index As Short = txtVelocita.GetIndex(eventSender)
        If txtVelocita(Index).Text = "" Then txtVelocita(Index).Text = "0"
    End Sub

    ''' <summary>
    ''' Speed input goes through the same filter; a returned 0 marks the key handled.
    ''' </summary>
    Private Sub txtVelocita_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVelocita.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtVelocita.GetIndex(eventSender)
        Call TxtFieldCharManage_Hyper(KeyAscii, txtVelocita(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' A torch type change is stored, the file path is chosen again, the display is fully reloaded,
    ''' and then the choice is saved to the configuration file.
    ''' </summary>
    Private Sub cbTipoTorcia_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbTipoTorcia.SelectedIndexChanged
        Dim Index As Short = cbTipoTorcia.GetIndex(eventSender)
        ' While another combo's reload holds the flag, this selection change is ignored: it is
        ' neither stored nor saved.
        If Not bAggiornamentoInCorso Then
            bAggiornamentoInCorso = True
            ' Generators are numbered from 1 but the array starts at 0: generator 1 uses element 0
            ' and the section "Generatore 1".
            ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).TipoTorcia = cbTipoTorcia(Index).Text
            ' The path is chosen after the new torch type is stored, so the choice sees the
            ' updated record before the reload reads it.
            Call SelezionaPathFileUsrFac_Plasma()
            ' True is passed as UpdateAll, which AggiornaDatiVideo_Hyper forwards to
            ' LeggiFileTabelle_Hyper.
            Call AggiornaDatiVideo_Hyper(True)
            bAggiornamentoInCorso = False
            ' The save happens after the flag is cleared, and only when this handler ran its
            ' reload.
            Call ScriviKeyFileConfig("Generatore " & CStr(IndexGeneratoreAttuale), "TipoTorcia", cbTipoTorcia(Index).Text, szConfigFilePathHyper)
        End If
    End Sub

    ''' <summary>
    ''' Like the torch handler, but the material is saved before the path is chosen and the display
    ''' is fully reloaded.
    ''' </summary>
    Public Sub cbMateriale_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbMateriale.SelectedIndexChanged
        Dim Index As Short = cbMateriale.GetIndex(eventSender)
        ' Ignored while a reload holds bAggiornamentoInCorso, so changes to cbMateriale raised
        ' during a reload are not recorded.
        If Not bAggiornamentoInCorso Then
            bAggiornamentoInCorso = True
            ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).Materiale = cbMateriale(Index).Text
            Call ScriviKeyFileConfig("Generatore " & CStr(IndexGeneratoreAttuale), "Materiale", cbMateriale(Index).Text, szConfigFilePathHyper)
            Call SelezionaPathFileUsrFac_Plasma()
            Call AggiornaDatiVideo_Hyper(True)
            bAggiornamentoInCorso = False
        End If
    End Sub

    ''' <summary>
    ''' A current change is stored and saved even during a reload; the reload, thickness sync and
    ''' data refresh only run when no reload is in progress.
    ''' </summary>
    Public Sub cbCorrente_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCorrente.SelectedIndexChanged
        Dim Index As Short = cbCorrente.GetIndex(eventSender)
        ' This runs before the guard, so a selection changed during another combo's reload is
        ' still recorded.
        ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).indexCorrente = cbCorrente(Index).Text
        Call ScriviKeyFileConfig("Generatore " & CStr(IndexGeneratoreAttuale), "Corrente", cbCorrente(Index).Text, szConfigFilePathHyper)
        If Not bAggiornamentoInCorso Then
            bAggiornamentoInCorso = True
            ' A partial reload (UpdateAll False) comes first, so cbSpessore is read after the
            ' reload has run.
            Call AggiornaDatiVideo_Hyper(False)
            ' The thickness is taken from the cbSpessore element with the same array index as the
            ' sending cbCorrente element.
            ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).indexSpessore = cbSpessore(Index).Text
            ' Here the thickness text is saved as shown, while cbSpessore_SelectedIndexChanged
            ' saves it through MettiPunto.
            Call ScriviKeyFileConfig("Generatore " & CStr(IndexGeneratoreAttuale), "Spessore", cbSpessore(Index).Text, szConfigFilePathHyper)
            ' After the record is updated, the data arrays are refilled and then displayed by
            ' VisualizzaArrayDatiUSR_Plasma_Hyper, in that order.
            Call RiempiArrayDati_Hyper(True, True)
            Call VisualizzaArrayDatiUSR_Plasma_Hyper()
            bAggiornamentoInCorso = False
        End If
        ' Runs whether or not the guarded block ran, so any current selection enables the
        ' consumables button.
        butConsumabili.Enabled = True
    End Sub

    ''' <summary>
    ''' Follows the same steps as the current handler, for the gas type: store and save always, then
    ''' a guarded reload, thickness sync and data refresh.
    ''' </summary>
    Public Sub cbTipoGas_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbTipoGas.SelectedIndexChanged
        Dim Index As Short = cbTipoGas.GetIndex(eventSender)
        ' Stored before the guard, so a change made during a reload is still saved.
        ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).indexTipoGas = cbTipoGas(Index).Text
        Call ScriviKeyFileConfig("Generatore " & CStr(IndexGeneratoreAttuale), "TipoGas", cbTipoGas(Index).Text, szConfigFilePathHyper)
        If Not bAggiornamentoInCorso Then
            bAggiornamentoInCorso = True
            ' The partial reload comes before reading cbSpessore, as in the current handler.
            Call AggiornaDatiVideo_Hyper(False)
            ' Uses the same array index into cbSpessore as the sending cbTipoGas element.
            ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).indexSpessore = cbSpessore(Index).Text
            Call ScriviKeyFileConfig("Generatore " & CStr(IndexGeneratoreAttuale), "Spessore", cbSpessore(Index).Text, szConfigFilePathHyper)
            Call RiempiArrayDati_Hyper(True, True)
            Call VisualizzaArrayDatiUSR_Plasma_Hyper()
            bAggiornamentoInCorso = False
        End If
        ' The consumables button is enabled on every gas type change.
        butConsumabili.Enabled = True
    End Sub

    ''' <summary>
    ''' A thickness change is stored, saved through MettiPunto and followed by a partial reload;
    ''' during another reload it only enables the consumables button.
    ''' </summary>
    Public Sub cbSpessore_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbSpessore.SelectedIndexChanged
        Dim Index As Short = cbSpessore.GetIndex(eventSender)
        If Not bAggiornamentoInCorso Then
            bAggiornamentoInCorso = True
            ' The text is read once and reused, so the record and the saved key come from the same
            ' value.
            Dim szSpessore As String = cbSpessore(Index).Text
            ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).indexSpessore = szSpessore
            ' Only this handler passes the thickness through MettiPunto before saving it.
            Call ScriviKeyFileConfig("Generatore " & CStr(IndexGeneratoreAttuale), "Spessore", MettiPunto(szSpessore), szConfigFilePathHyper)
            ' Partial reload only; unlike the current and gas handlers, the data arrays are not
            ' refilled here.
            Call AggiornaDatiVideo_Hyper(False)
            bAggiornamentoInCorso = False
        End If
        butConsumabili.Enabled = True
    End Sub

#Region "Gestione Dati"

    ''' <summary>
    ''' Every combo handler reloads through this method, which passes the flag on to
    ''' LeggiFileTabelle_Hyper.
    ''' </summary>
    Private Sub AggiornaDatiVideo_Hyper(ByRef UpdateAll As Boolean)

        ' Callers pass literal True or False; with a ByRef parameter, a literal argument goes in
        ' as a temporary copy, so any change made by the callee does not reach the caller.
        Call LeggiFileTabelle_Hyper(UpdateAll)

    End Sub
#End Region

End Class
