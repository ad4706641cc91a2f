' Handles editing of the plasma process fields on the Kjellberg form. Each box array (pressures,
' height-control delay, pierce delay, arc voltage and speed) has its own handlers. KeyDown blocks
' keys while bPermettiModificaDati is False, and KeyPress filters characters through
' TxtFieldCharManage_Kjellberg. TextChanged passes the box to CheckAndSetForeColor_Kjellberg, and
' several Leave handlers copy a red box's text into the user process record
' tDbKjellbergFULL.USR.sProcessi. The material and thickness combos rebuild the dependent lists,
' find a process number from the four combo selections and store it in the current generator's
' sFunzioneH; AggiornaDatiVideo_Kjellberg then reloads that process, repaints the fields and saves
' the number to the config file. All handlers share bAggiornamentoInCorso, which is True while a
' reload runs.
Option Compare Text
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmKjellberg
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Every KeyPress handler here follows one pattern: the character code goes to
	''' TxtFieldCharManage_Kjellberg together with the box, whatever code KeyAscii holds afterwards
	''' is written back into KeyChar, and a code of 0 marks the key Handled so nothing is inserted.
	''' </summary>
	Private Sub txtPressionePG2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressionePG2.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' GetIndex maps the sender back to its position in the control array, and the same Index
		' picks the box and, in Leave, the generator entry.
		Dim Index As Short = txtPressionePG2.GetIndex(eventSender)
		Call TxtFieldCharManage_Kjellberg(KeyAscii, txtPressionePG2(Index))
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

    ''' <summary>
    ''' An emptied box is set to "0" before anything reads it, so the text later copied into a
    ''' process header is never empty.
    ''' </summary>
    Private Sub txtPressionePG2_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressionePG2.Leave
        Dim Index As Short = txtPressionePG2.GetIndex(eventSender)
        If txtPressionePG2(Index).Text = "" Then txtPressionePG2(Index).Text = "0"
        ' ToOle packs a colour as &H00BBGGRR, so 255 is pure red (R=255, G=0, B=0), and only a box
        ' in exactly that colour takes this branch.
        If ColorTranslator.ToOle(txtPressionePG2(Index).ForeColor) = 255 Then
            ' Control-array indices start at 1 while tArrayGeneratori_Kjellberg starts at 0, so
            ' box 1 reads generator element 0; that element's sFunzioneH is resolved to a slot in
            ' the user process table.
            Dim Index_Gen As Short = FindProcessIndexFULL_USR_Kjellberg(tArrayGeneratori_Kjellberg(Index - 1).sFunzioneH)
        End If
    End Sub

    Private Sub txtPressionePG3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressionePG3.TextChanged
        Dim Index As Short = txtPressionePG3.GetIndex(eventSender)
        Dim bCambiato As Boolean
        ' The colour check runs on every text change, including changes made by code during a
        ' reload; only the test below looks at bAggiornamentoInCorso.
        bCambiato = CheckAndSetForeColor_Kjellberg(txtPressionePG3(Index))
        If bCambiato And Not bAggiornamentoInCorso Then
        End If
    End Sub

    Private Sub txtPressionePG3_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressionePG3.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Shift keeps only the modifier bits of KeyData: Shift (&H10000) gives 1, Control
        ' (&H20000) gives 2 and Alt (&H40000) gives 4, and combinations add up, so Ctrl+Shift
        ' gives 3.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtPressionePG3.GetIndex(eventSender)
        ' While bPermettiModificaDati is False, SuppressKeyPress discards the key and also stops
        ' the KeyPress that would follow, so nothing reaches TxtFieldCharManage_Kjellberg.
        If bPermettiModificaDati = False Then
            eventArgs.SuppressKeyPress = True
        Else
        End If

    End Sub

    Private Sub txtPressionePG3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressionePG3.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtPressionePG3.GetIndex(eventSender)
        Call TxtFieldCharManage_Kjellberg(KeyAscii, txtPressionePG3(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    Private Sub txtPressionePG3_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressionePG3.Leave
        Dim Index As Short = txtPressionePG3.GetIndex(eventSender)
        If txtPressionePG3(Index).Text = "" Then txtPressionePG3(Index).Text = "0"
        If ColorTranslator.ToOle(txtPressionePG3(Index).ForeColor) = 255 Then
            Dim Index_Gen As Short = FindProcessIndexFULL_USR_Kjellberg(tArrayGeneratori_Kjellberg(Index - 1).sFunzioneH)
        End If
    End Sub

    Private Sub txtPressioneWG1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneWG1.TextChanged
        Dim Index As Short = txtPressioneWG1.GetIndex(eventSender)
        Dim bCambiato As Boolean
        bCambiato = CheckAndSetForeColor_Kjellberg(txtPressioneWG1(Index))
        If bCambiato And Not bAggiornamentoInCorso Then
        End If
    End Sub

    Private Sub txtPressioneWG1_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressioneWG1.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtPressioneWG1.GetIndex(eventSender)
        If bPermettiModificaDati = False Then
            eventArgs.SuppressKeyPress = True
        Else
        End If

    End Sub

    Private Sub txtPressioneWG1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressioneWG1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtPressioneWG1.GetIndex(eventSender)
        Call TxtFieldCharManage_Kjellberg(KeyAscii, txtPressioneWG1(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    Private Sub txtPressioneWG1_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneWG1.Leave
        Dim Index As Short = txtPressioneWG1.GetIndex(eventSender)
        If txtPressioneWG1(Index).Text = "" Then txtPressioneWG1(Index).Text = "0"
        If ColorTranslator.ToOle(txtPressioneWG1(Index).ForeColor) = 255 Then
            Dim Index_Gen As Short = FindProcessIndexFULL_USR_Kjellberg(tArrayGeneratori_Kjellberg(Index - 1).sFunzioneH)
        End If
    End Sub

    Private Sub txtPressioneWG2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneWG2.TextChanged
        Dim Index As Short = txtPressioneWG2.GetIndex(eventSender)
        Dim bCambiato As Boolean
        bCambiato = CheckAndSetForeColor_Kjellberg(txtPressioneWG2(Index))
        If bCambiato And Not bAggiornamentoInCorso Then
        End If
    End Sub

    Private Sub txtPressioneWG2_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressioneWG2.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtPressioneWG2.GetIndex(eventSender)
        If bPermettiModificaDati = False Then
            eventArgs.SuppressKeyPress = True
        Else
        End If

    End Sub

    Private Sub txtPressioneWG2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressioneWG2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtPressioneWG2.GetIndex(eventSender)
        Call TxtFieldCharManage_Kjellberg(KeyAscii, txtPressioneWG2(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    Private Sub txtPressioneWG2_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneWG2.Leave
        Dim Index As Short = txtPressioneWG2.GetIndex(eventSender)
        If txtPressioneWG2(Index).Text = "" Then txtPressioneWG2(Index).Text = "0"
        If ColorTranslator.ToOle(txtPressioneWG2(Index).ForeColor) = 255 Then
            Dim Index_Gen As Short = FindProcessIndexFULL_USR_Kjellberg(tArrayGeneratori_Kjellberg(Index - 1).sFunzioneH)
        End If
    End Sub

    Private Sub txtRitardoControlloAltezza_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoControlloAltezza.TextChanged
        Dim Index As Short = txtRitardoControlloAltezza.GetIndex(eventSender)
        Dim bCambiato As Boolean
        bCambiato = CheckAndSetForeColor_Kjellberg(txtRitardoControlloAltezza(Index))
        If bCambiato And Not bAggiornamentoInCorso Then
        End If
    End Sub

    Private Sub txtRitardoControlloAltezza_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtRitardoControlloAltezza.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtRitardoControlloAltezza.GetIndex(eventSender)
        If bPermettiModificaDati = False Then
            eventArgs.SuppressKeyPress = True
        Else
        End If

    End Sub

    Private Sub txtRitardoControlloAltezza_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoControlloAltezza.Leave
        Dim Index As Short = txtRitardoControlloAltezza.GetIndex(eventSender)
        If txtRitardoControlloAltezza(Index).Text = "" Then txtRitardoControlloAltezza(Index).Text = "0"
        If ColorTranslator.ToOle(txtRitardoControlloAltezza(Index).ForeColor) = 255 Then
            ' Index_Gen is the position, in tDbKjellbergFULL.USR.sProcessi, of the process named
            ' by this box's generator entry.
            Dim Index_Gen As Short = FindProcessIndexFULL_USR_Kjellberg(tArrayGeneratori_Kjellberg(Index - 1).sFunzioneH)

            ' The text is copied as shown into sRitMove, and only when the box is red, so leaving
            ' a box in any other colour leaves the stored header as it was.
            tDbKjellbergFULL.USR.sProcessi(Index_Gen).sHeader.sRitMove = txtRitardoControlloAltezza(Index).Text
        End If
    End Sub

    Private Sub txtRitardoControlloAltezza_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRitardoControlloAltezza.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtRitardoControlloAltezza.GetIndex(eventSender)
        Call TxtFieldCharManage_Kjellberg(KeyAscii, txtRitardoControlloAltezza(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    Private Sub txtRitardoSfondamento_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoSfondamento.TextChanged
        Dim Index As Short = txtRitardoSfondamento.GetIndex(eventSender)
        Dim bCambiato As Boolean
        bCambiato = CheckAndSetForeColor_Kjellberg(txtRitardoSfondamento(Index))
        If bCambiato And Not bAggiornamentoInCorso Then
        End If
    End Sub

    Private Sub txtRitardoSfondamento_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtRitardoSfondamento.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtRitardoSfondamento.GetIndex(eventSender)
        If bPermettiModificaDati = False Then
            eventArgs.SuppressKeyPress = True
        Else
        End If

    End Sub

    Private Sub txtRitardoSfondamento_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoSfondamento.Leave
        Dim Index As Short = txtRitardoSfondamento.GetIndex(eventSender)
        If txtRitardoSfondamento(Index).Text = "" Then txtRitardoSfondamento(Index).Text = "0"
        If ColorTranslator.ToOle(txtRitardoSfondamento(Index).ForeColor) = 255 Then
            Dim Index_Gen As Short = FindProcessIndexFULL_USR_Kjellberg(tArrayGeneratori_Kjellberg(Index - 1).sFunzioneH)

            ' The pierce delay follows the same write-back as the height-control delay, here into
            ' sTempSfond of the same process header.
            tDbKjellbergFULL.USR.sProcessi(Index_Gen).sHeader.sTempSfond = txtRitardoSfondamento(Index).Text
        End If
    End Sub

    Private Sub txtRitardoSfondamento_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRitardoSfondamento.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtRitardoSfondamento.GetIndex(eventSender)
        Call TxtFieldCharManage_Kjellberg(KeyAscii, txtRitardoSfondamento(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    Private Sub txtTensioneArco_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTensioneArco.TextChanged
        Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
        Dim bCambiato As Boolean
        bCambiato = CheckAndSetForeColor_Kjellberg(txtTensioneArco(Index))
        If bCambiato And Not bAggiornamentoInCorso Then
        End If
    End Sub

    Private Sub txtTensioneArco_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtTensioneArco.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
        If bPermettiModificaDati = False Then
            eventArgs.SuppressKeyPress = True
        Else
        End If

    End Sub

    Private Sub txtTensioneArco_KeyPress(ByVal eventSender As System.Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTensioneArco.KeyPress
        Dim KeyAscii As Short = Asc(EventArgs.KeyChar)
        Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
        Call TxtFieldCharManage_Kjellberg(KeyAscii, txtTensioneArco(Index))
        ' Arc voltage and speed also replace the character with Chr(0) when editing is not
        ' allowed, on top of the SuppressKeyPress done in KeyDown; the character filter above has
        ' already run by then.
        If bPermettiModificaDati = False Then
            EventArgs.KeyChar = Chr(0)
        Else
            EventArgs.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then EventArgs.Handled = True
        End If
    End Sub

    Private Sub txtTensioneArco_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTensioneArco.Leave
        Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
        If txtTensioneArco(Index).Text = "" Then txtTensioneArco(Index).Text = "0"
        If ColorTranslator.ToOle(txtTensioneArco(Index).ForeColor) = 255 Then
            Dim Index_Gen As Short = FindProcessIndexFULL_USR_Kjellberg(tArrayGeneratori_Kjellberg(Index - 1).sFunzioneH)

            ' The arc voltage goes into sCuttingVoltage of the header found through the
            ' generator's sFunzioneH, again only for a red box.
            tDbKjellbergFULL.USR.sProcessi(Index_Gen).sHeader.sCuttingVoltage = txtTensioneArco(Index).Text
        End If
    End Sub

    Private Sub txtVelocita_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocita.TextChanged
        Dim Index As Short = txtVelocita.GetIndex(eventSender)
        Dim bCambiato As Boolean
        bCambiato = CheckAndSetForeColor_Kjellberg(txtVelocita(Index))
        If bCambiato And Not bAggiornamentoInCorso Then
        End If
    End Sub

    Private Sub txtVelocita_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtVelocita.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtVelocita.GetIndex(eventSender)
        If bPermettiModificaDati = False Then
            eventArgs.SuppressKeyPress = True
        Else
        End If

    End Sub

    Private Sub txtVelocita_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocita.Leave
        Dim Index As Short = txtVelocita.GetIndex(eventSender)
        If txtVelocita(Index).Text = "" Then txtVelocita(Index).Text = "0"
        If ColorTranslator.ToOle(txtVelocita(Index).ForeColor) = 255 Then
            Dim Index_Gen As Short = FindProcessIndexFULL_USR_Kjellberg(tArrayGeneratori_Kjellberg(Index - 1).sFunzioneH)

            ' Speed is written to sCuttingSpeed_Quality alone; no other speed field of the header
            ' is touched here.
            tDbKjellbergFULL.USR.sProcessi(Index_Gen).sHeader.sCuttingSpeed_Quality = txtVelocita(Index).Text
        End If
    End Sub

    Private Sub txtVelocita_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVelocita.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtVelocita.GetIndex(eventSender)
        Call TxtFieldCharManage_Kjellberg(KeyAscii, txtVelocita(Index))
        If bPermettiModificaDati = False Then
            eventArgs.KeyChar = Chr(0)
        Else
            eventArgs.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Reacts to a new material choice: it rebuilds the dependent lists, looks up the matching
    ''' process, stores its number for the current generator and refreshes the form.
    ''' </summary>
    Public Sub cbMateriale_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbMateriale.SelectedIndexChanged
        Dim Index As Short = cbMateriale.GetIndex(eventSender)
        ' This is a re-entry guard: while any reload holds bAggiornamentoInCorso, selection
        ' changes are ignored.
        If bAggiornamentoInCorso = True Then Exit Sub
        ' Option Compare Text makes this comparison case-insensitive, so if "STEEL" is stored,
        ' choosing "steel" exits without a reload.
        If tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sMateriale = cbMateriale(Index).Text Then Exit Sub
        ' The flag is raised before the lists change, so if refilling the combos raises
        ' SelectedIndexChanged on this combo or the thickness combo, those calls return at once
        ' instead of recursing.
        bAggiornamentoInCorso = True
        tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sMateriale = cbMateriale(Index).Text
        ' The lookup below reads cbSpessore and cbCorrente, so it must run after
        ' UpdateSpessori_Kjellberg and UpdateCorrenti_Kjellberg.
        Call UpdateMateriali_Kjellberg()
        Dim mat As DATI_PROCESSI_ID_K
        Call UpdateSpessori_Kjellberg(mat)
        Call UpdateCorrenti_Kjellberg(mat)
        ' The process number comes from the material, thickness, current and cut-type selections
        ' at the same combo index.
        Dim val As Short = FindProcessNumberUSR_Kjellberg(cbMateriale(Index).Text, cbSpessore(Index).Text, _
cbCorrente(Index).Text, cbTipoTaglio(Index).Text)
        Dim prNum As Short
        Dim config_file As Short
        prNum = val
        ' The number is stored as text in sFunzioneH; AggiornaDatiVideo_Kjellberg converts it back
        ' to a Short and saves it to the config file.
        tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sFunzioneH = CStr(prNum)
        ' AggiornaDatiVideo_Kjellberg below loads the same process again into its own initialised
        ' structure before showing it.
        Call LoadProcessParametersCutUSR_Kjellberg(prNum, mat, config_file)
        Call AggiornaDatiVideo_Kjellberg(False)
        ' The flag is cleared only after the display refresh, so change events raised while the
        ' fields are repainted are ignored as well.
        bAggiornamentoInCorso = False
    End Sub

    ''' <summary>
    ''' Follows the same sequence as the material handler, but only the current list is rebuilt
    ''' before the process lookup, because the material is unchanged.
    ''' </summary>
    Public Sub cbSpessore_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbSpessore.SelectedIndexChanged
        Dim Index As Short = cbSpessore.GetIndex(eventSender)
        If bAggiornamentoInCorso = True Then Exit Sub
        If tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sSpessore = cbSpessore(Index).Text Then Exit Sub
        bAggiornamentoInCorso = True
        tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sSpessore = cbSpessore(Index).Text
        Dim mat As DATI_PROCESSI_ID_K
        Call UpdateCorrenti_Kjellberg(mat)
        Dim val As Short = FindProcessNumberUSR_Kjellberg(cbMateriale(Index).Text, cbSpessore(Index).Text, _
cbCorrente(Index).Text, cbTipoTaglio(Index).Text)
        Dim prNum As Short
        Dim config_file As Short
        prNum = val
        tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sFunzioneH = CStr(prNum)
        Call LoadProcessParametersCutUSR_Kjellberg(prNum, mat, config_file)
        Call AggiornaDatiVideo_Kjellberg(False)
        bAggiornamentoInCorso = False
    End Sub

    ''' <summary>
    ''' Reloads the process selected for the current generator and repaints the form; UpdateAll is
    ''' passed on to ShowParametriPlasma_Kjellberg.
    ''' </summary>
    Public Sub AggiornaDatiVideo_Kjellberg(ByRef UpdateAll As Boolean)
        Dim mat As DATI_PROCESSI_ID_K
        Dim nr_processo As Short
        Dim config_file As Short

        ' With no stored process number the method returns at once, so no fields change and the
        ' config file is left untouched.
        If tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sFunzioneH = "" Then Exit Sub
        ' With Option Strict Off the text is converted to Short implicitly: "12" gives 12, while
        ' text that is not a number raises a conversion error here.
        nr_processo = tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sFunzioneH
        mat.Initialize()
        ' On a successful load the fields are filled from mat, recoloured by the comparison step
        ' and relabelled; on failure the fields are cleared and the material list is rebuilt.
        If LoadProcessParametersCutUSR_Kjellberg(nr_processo, mat, config_file) = True Then
            Call ShowParametriPlasma_Kjellberg(mat, UpdateAll)
            Call VerificaSeDatiSonoCambiatiSettaColore_Kjellberg()
            Call AggiornaTestiLabel_Kjellberg()
        Else
            Call ClearAllField_Kjellberg()
            Call UpdateMateriali_Kjellberg()
            Call AggiornaTestiLabel_Kjellberg()
        End If
        ' Writing CStr(nr_processo) back normalises the stored text, so " 012" becomes "12".
        tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sFunzioneH = CStr(nr_processo)
        ' The number is saved under the section "Generatore N" with the key "FunzioneH", so with
        ' IndexGeneratoreAttuale = 2 the section is "Generatore 2"; this happens even when the
        ' load above failed.
        Call ScriviKeyFileConfig("Generatore " + CStr(IndexGeneratoreAttuale), "FunzioneH", CStr(nr_processo), szConfigFilePathKjellberg)
    End Sub

End Class
