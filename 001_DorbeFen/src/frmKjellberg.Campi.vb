' Resets the form's diagnostic and generator state and reloads the FAC and USR process databases
' in InitAll_Kjellberg. It then routes function keys to the button handlers and controls typing in
' the combos and the parameter text boxes. Each parameter box belongs to a control array whose
' index, minus one, selects an entry of tArrayGeneratori_Kjellberg. On leaving a box, an empty
' value becomes "0", and when the box's colour is the OLE value &HFF the text is written into a
' header field of the USR process found by that generator's sFunzioneH. Option Compare Text makes
' every string comparison here, such as the Text = "" tests, ignore letter case.
Option Compare Text

Partial Friend Class frmKjellberg
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the form into a known state and then loads its data. Flags are reset first, then fault
    ''' diagnostics and generator flags, then file paths. After that come the FAC and USR files, the
    ''' CUT and MARK process sets for each, and finally storing and exporting the process list. The
    ''' paths are built before any file is read, and the list is stored and exported only after all
    ''' four process loads have run.
    ''' </summary>
    Public Sub InitAll_Kjellberg()
        bApertoForm = False
        bInitInCorso_K = False
        sSeparatore_K = ""
        ' Two machine entries (0 and 1) times three generator devices (0 to 2) are cleared, so
        ' tDiagDaGen_K needs at least two elements and each tDevice at least three. Current and
        ' last fault codes and parameters are zeroed and both texts emptied, so no fault from
        ' before a re-init remains.
        For I As Int16 = 0 To 1 'MACCHINA
            With tDiagDaGen_K(I)
                For J As Int16 = 0 To 2 '1..3 GENERATORI
                    .tDevice(J).bDatiPronti = False
                    .tDevice(J).tFaultStatus.nFaultStatus = 0
                    .tDevice(J).tFaultStatus.nFaultParameters = 0
                    .tDevice(J).tFaultStatus.nLastFaultStatus = 0
                    .tDevice(J).tFaultStatus.nLastFaultParameters = 0
                    .tDevice(J).tFaultStatus.sErrTitle = ""
                    .tDevice(J).tFaultStatus.sMsg = ""
                Next
            End With
        Next
        ' The serial state goes back to 0 and both generator slots lose bInizializzato, so code
        ' keyed on these values starts again from the beginning.
        nStatoSeriale_Kjellberg = 0
        ' m_nCount runs 1 to 2 but the array is indexed from 0, so m_nCount - 1 reaches elements 0
        ' and 1. The same minus-one step links the text box indices 1 and 2 to generators 0 and 1
        ' in the Leave handlers.
        For m_nCount As Int16 = 1 To 2
            tArrayGeneratori_Kjellberg(m_nCount - 1).bInizializzato = False
        Next m_nCount


        ' Combos start read-only: while bCbReadOnly is True, the KeyPress handlers of cbMateriale
        ' and cbSpessore swallow every typed character.
        bCbReadOnly = True
        bPermettiAggiungiElimina = False
        AggiuntaElementoInCorso = False
        ' Paths are built before the two file reads that follow.
        CreaPathFileUsrFac_Kjellberg()
        ' The FAC file is read with True and the USR file with False; the CUT and MARK loads below
        ' keep the same True-then-False order.
        LeggiFileFacUsr_Kjellberg(tDbKjellbergFULL.FAC, True)
        LeggiFileFacUsr_Kjellberg(tDbKjellbergFULL.USR, False)
        LoadDbProcessiFacUsr_CUT_Kjellberg(True)
        LoadDbProcessiFacUsr_CUT_Kjellberg(False)
        LoadDbProcessiFacUsr_MARK_Kjellberg(True)
        LoadDbProcessiFacUsr_MARK_Kjellberg(False)
        MemorizzaListaProcessi_Kjellberg()
        EsportaProcessi_Kjellberg()
        ' bDatiCambiati is cleared only after the loads and the export, so any value those steps
        ' leave in it is reset and the form starts as unchanged.
        bDatiCambiati = False

        ' Cleared last; every TextChanged handler tests bAggiornamentoInCorso together with the
        ' result of CheckAndSetForeColor_Kjellberg.
        bAggiornamentoInCorso = False
    End Sub

    Private Sub frmPlasmaKjellberg_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' Integer division turns the button flag into a small number: MouseButtons.Left (&H100000)
        ' gives 1, Right (&H200000) gives 2, Middle (&H400000) gives 4. ModifierKeys is divided
        ' the same way by &H10000, giving Shift 1, Control 2 and Alt 4.
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = eventArgs.X
        Dim Y As Single = eventArgs.Y

        ' The mouse capture taken on button-down is released before the message is sent to this
        ' form's own window handle.
        ReleaseCapture()
        SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)
    End Sub

    Private Sub frmPlasmaKjellberg_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' bUnloading is set before any other form is closed, so if this handler runs again during
        ' the sweep it does nothing.
        If Not bUnloading Then
            bUnloading = True
            Dim I As Short
            ' Walks OpenForms from the last index down to 1, because Close can take a form out of
            ' the collection; counting down keeps the indices not yet visited valid. Index 0, the
            ' first form opened, is never closed here. Example: with Count = 3, forms 2 then 1 are
            ' closed; with Count = 1 the loop body does not run.
            For I = System.Windows.Forms.Application.OpenForms.Count - 1 To 1 Step -1
                Dim frmChild As System.Windows.Forms.Form = System.Windows.Forms.Application.OpenForms.Item(I)
                frmChild.Close()
            Next I
        End If
    End Sub

    Private Sub Picture1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture1.Click
        ' When neither bDebug nor bTrace is on, trace is switched on and debug forced off before
        ' the window is shown; if either flag is already on, both are left as they are.
        If Not (bDebug Or bTrace) Then
            bDebug = False
            bTrace = True
        End If

        ' Showing frmTrace1 makes it topmost first. Hiding it also hides frmTiming1 and drops that
        ' window's topmost state, so both windows disappear together.
        If Not frmTrace1.Visible Then
            SetTopmostWindow(frmTrace1.Handle.ToInt32)
            frmTrace1.Visible = True
        Else
            frmTrace1.Visible = False

            If frmTiming1.Visible Then
                SetNoTopmostWindow(frmTiming1.Handle.ToInt32)
                frmTiming1.Visible = False
            End If
        End If
    End Sub

    Private Sub frmPlasmaKjellberg_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' KeyData holds the key code plus modifier bits, and dividing by &H10000 drops the key and
        ' leaves Shift = 1, Control = 2, Alt = 4, added together when combined. Example: Alt+F4 is
        ' &H40000 + &H73 = &H40073, and &H40073 \ &H10000 = 4.
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        Select Case KeyCode

            ' Each function key calls the same handler as its button, passing the button as sender
            ' and a new EventArgs, so key and click run one code path.
            Case System.Windows.Forms.Keys.F1
                butFactory_Click(butFactory, New System.EventArgs())
            Case System.Windows.Forms.Keys.F2

            Case System.Windows.Forms.Keys.F3


            Case System.Windows.Forms.Keys.F4

                ' Only Alt alone gives 4; Shift+Alt+F4 gives 5 and Ctrl+Alt+F4 gives 6, and
                ' neither does anything. After Close, End stops the whole application at once.
                If Shift = 4 Then 'Alt + F4
                    Me.Close()
                    End

                End If

            Case System.Windows.Forms.Keys.F5
                butMonitor_Click(butMonitor, New System.EventArgs())
            Case System.Windows.Forms.Keys.F6
                butPlasma_Click(butPlasma, New System.EventArgs())
            Case System.Windows.Forms.Keys.F7
                butOssiTaglio_Click(butOssiTaglio, New System.EventArgs())
            Case System.Windows.Forms.Keys.F8
                butWaterJet_Click(butWaterJet, New System.EventArgs())
            Case System.Windows.Forms.Keys.F9

            Case System.Windows.Forms.Keys.F10
                butInviaDati_Click(butInviaDati, New System.EventArgs())

        End Select
    End Sub

    'UPGRADE_WARNING: Event cbMateriale.KeyDown may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub cbMateriale_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbMateriale.KeyDown
        ' Index tells which element of the cbMateriale control array raised the event. The key
        ' code and the modifier value, coded 1/2/4 as in the form's KeyDown, go to
        ' ComboWriteManage together with that combo.
        Dim Index As Short = cbMateriale.GetIndex(eventSender)
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        ComboWriteManage(cbMateriale(Index), KeyCode, Shift)
    End Sub

    'UPGRADE_WARNING: Event cbMateriale.KeyPress may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub cbMateriale_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbMateriale.KeyPress
        ' While bCbReadOnly is True the character is replaced by code 0 and marked Handled, so
        ' nothing reaches the combo. Otherwise the original character is written back unchanged.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = cbMateriale.GetIndex(eventSender)
        If bCbReadOnly Then
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    'UPGRADE_WARNING: Event cbSpessore.KeyDown may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub cbSpessore_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbSpessore.KeyDown
        ' Routed like cbMateriale: the cbSpessore element picked by Index goes to ComboWriteManage
        ' with the key code and modifier value.
        Dim Index As Short = cbSpessore.GetIndex(eventSender)
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        ComboWriteManage(cbSpessore(Index), KeyCode, Shift)
    End Sub

    'UPGRADE_WARNING: Event cbSpessore.KeyPress may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub cbSpessore_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbSpessore.KeyPress
        ' Follows the cbMateriale rule: while bCbReadOnly is set, which InitAll_Kjellberg does,
        ' every character becomes 0 and is swallowed.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = cbSpessore.GetIndex(eventSender)
        If bCbReadOnly Then
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    'UPGRADE_WARNING: Event cbSpessore.Enter may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub cbSpessore_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbSpessore.Enter
        Dim Index As Short = cbSpessore.GetIndex(eventSender)
    End Sub

    'UPGRADE_WARNING: Event cbMateriale.Enter may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub cbMateriale_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbMateriale.Enter
        Dim Index As Short = cbMateriale.GetIndex(eventSender)
    End Sub

    'UPGRADE_WARNING: Event txtAltezzaInnesco.TextChanged may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtAltezzaInnesco_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaInnesco.TextChanged
        ' Runs on every text change, typed or set in code, including the "0" written by the Leave
        ' handler, and hands the box to CheckAndSetForeColor_Kjellberg. The Leave handler later
        ' reads the box's foreground colour to decide whether to store its text.
        Dim Index As Short = txtAltezzaInnesco.GetIndex(eventSender)
        Dim X As Boolean
        X = CheckAndSetForeColor_Kjellberg(txtAltezzaInnesco(Index))
        If X And bAggiornamentoInCorso = False Then
        End If
    End Sub

    'UPGRADE_WARNING: Event txtAltezzaInnesco.KeyDown may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtAltezzaInnesco_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAltezzaInnesco.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        ' 65536 equals &H10000, so Shift here has the same 1/2/4 modifier coding as in the form's
        ' KeyDown.
        Dim Shift As Short = eventArgs.KeyData \ 65536
        Dim Index As Short = txtAltezzaInnesco.GetIndex(eventSender)

        ' With editing disabled, SuppressKeyPress also cancels the KeyPress event, so
        ' TxtFieldCharManage_Kjellberg never sees the key and the text stays unchanged.
        If bPermettiModificaDati = False Then
            eventArgs.SuppressKeyPress = True
            Exit Sub
        Else

        End If
    End Sub

    'UPGRADE_WARNING: Event txtAltezzaInnesco.KeyPress may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtAltezzaInnesco_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAltezzaInnesco.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtAltezzaInnesco.GetIndex(eventSender)
        ' TxtFieldCharManage_Kjellberg receives the character code and the box. Whatever KeyAscii
        ' holds afterwards is written back, and 0 means the key is swallowed.
        TxtFieldCharManage_Kjellberg(KeyAscii, txtAltezzaInnesco(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    'UPGRADE_WARNING: Event txtAltezzaInnesco.Leave may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtAltezzaInnesco_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaInnesco.Leave
        Dim Index As Short = txtAltezzaInnesco.GetIndex(eventSender)
        Dim X As Short
        ' An emptied box is set to "0" before the colour test, so an empty string is never stored.
        ' This assignment raises TextChanged again.
        If txtAltezzaInnesco(Index).Text = "" Then txtAltezzaInnesco(Index).Text = "0"

        ' ToOle packs a colour with red in the low byte, then green, then blue, so &HFF is pure
        ' red; only a box in that colour has its value stored.
        If System.Drawing.ColorTranslator.ToOle(txtAltezzaInnesco(Index).ForeColor) = &HFF Then
            'aggiorna db
            X = FindProcessIndexFULL_USR_Kjellberg(tArrayGeneratori_Kjellberg(Index - 1).sFunzioneH)
            ' Index - 1 maps box 1 to generator 0 and box 2 to generator 1. That generator's
            ' sFunzioneH locates the process in the USR database, and the box text becomes the
            ' header's sAltSfond.
            tDbKjellbergFULL.USR.sProcessi(X).sHeader.sAltSfond = txtAltezzaInnesco(Index).Text
        End If


    End Sub

    'UPGRADE_WARNING: Event txtAltezzaTaglio.TextChanged may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtAltezzaTaglio_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTaglio.TextChanged
        Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)
        Dim X As Boolean
        ' Same colour check as the other parameter boxes; the colour it leaves decides whether
        ' txtAltezzaTaglio_Leave writes to the database.
        X = CheckAndSetForeColor_Kjellberg(txtAltezzaTaglio(Index))
        If X And bAggiornamentoInCorso = False Then
        End If
    End Sub

    'UPGRADE_WARNING: Event txtAltezzaTaglio.KeyDown may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtAltezzaTaglio_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAltezzaTaglio.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ 65536
        Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)

        ' Typing is blocked entirely while bPermettiModificaDati is False; with it True, the key
        ' passes on to KeyPress.
        If bPermettiModificaDati = False Then
            eventArgs.SuppressKeyPress = True
            Exit Sub
        Else

        End If
    End Sub

    'UPGRADE_WARNING: Event txtAltezzaTaglio.KeyPress may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtAltezzaTaglio_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAltezzaTaglio.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)
        ' Characters are filtered by TxtFieldCharManage_Kjellberg; a result of 0 marks the event
        ' Handled so the box does not change.
        TxtFieldCharManage_Kjellberg(KeyAscii, txtAltezzaTaglio(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    'UPGRADE_WARNING: Event txtAltezzaTaglio.Leave may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtAltezzaTaglio_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTaglio.Leave
        Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)
        Dim X As Short
        ' A blank value becomes "0", so the stored header never holds an empty string.
        If txtAltezzaTaglio(Index).Text = "" Then txtAltezzaTaglio(Index).Text = "0"

        If System.Drawing.ColorTranslator.ToOle(txtAltezzaTaglio(Index).ForeColor) = &HFF Then
            'aggiorna db
            X = FindProcessIndexFULL_USR_Kjellberg(tArrayGeneratori_Kjellberg(Index - 1).sFunzioneH)
            ' Stored as text in sAltTaglio of the USR process for generator Index - 1, and only
            ' when the box is red.
            tDbKjellbergFULL.USR.sProcessi(X).sHeader.sAltTaglio = txtAltezzaTaglio(Index).Text
        End If


    End Sub

    'UPGRADE_WARNING: Event txtRitardoInserzioneHCS.TextChanged may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtRitardoInserzioneHCS_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoInserzioneHCS.TextChanged
        Dim Index As Short = txtRitardoInserzioneHCS.GetIndex(eventSender)
        Dim X As Boolean
        ' Colour check on each change of the HCS insertion delay box.
        X = CheckAndSetForeColor_Kjellberg(txtRitardoInserzioneHCS(Index))
        If X And bAggiornamentoInCorso = False Then
        End If
    End Sub

    'UPGRADE_WARNING: Event txtRitardoInserzioneHCS.KeyDown may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtRitardoInserzioneHCS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtRitardoInserzioneHCS.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ 65536
        Dim Index As Short = txtRitardoInserzioneHCS.GetIndex(eventSender)

        ' Same edit lock as the height boxes: no key reaches KeyPress while bPermettiModificaDati
        ' is False.
        If bPermettiModificaDati = False Then
            eventArgs.SuppressKeyPress = True
            Exit Sub
        Else

        End If
    End Sub

    'UPGRADE_WARNING: Event txtRitardoInserzioneHCS.KeyPress may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtRitardoInserzioneHCS_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRitardoInserzioneHCS.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtRitardoInserzioneHCS.GetIndex(eventSender)
        ' KeyAscii comes back from TxtFieldCharManage_Kjellberg either as the character to insert
        ' or as 0 to drop it.
        TxtFieldCharManage_Kjellberg(KeyAscii, txtRitardoInserzioneHCS(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    'UPGRADE_WARNING: Event txtRitardoInserzioneHCS.Leave may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtRitardoInserzioneHCS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoInserzioneHCS.Leave
        Dim Index As Short = txtRitardoInserzioneHCS.GetIndex(eventSender)
        Dim X As Short
        ' Leaving the box empty stores "0" rather than an empty delay.
        If txtRitardoInserzioneHCS(Index).Text = "" Then txtRitardoInserzioneHCS(Index).Text = "0"

        If System.Drawing.ColorTranslator.ToOle(txtRitardoInserzioneHCS(Index).ForeColor) = &HFF Then
            'aggiorna db
            X = FindProcessIndexFULL_USR_Kjellberg(tArrayGeneratori_Kjellberg(Index - 1).sFunzioneH)
            ' Writes into sRitardoInserzioneHCS of the USR process whose index
            ' FindProcessIndexFULL_USR_Kjellberg returned for generator Index - 1. The FAC
            ' database is not touched.
            tDbKjellbergFULL.USR.sProcessi(X).sHeader.sRitardoInserzioneHCS = txtRitardoInserzioneHCS(Index).Text
        End If

    End Sub

    'UPGRADE_WARNING: Event txtRitardoMovimentoHCS.TextChanged may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtRitardoMovimentoHCS_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoMovimentoHCS.TextChanged
        Dim Index As Short = txtRitardoMovimentoHCS.GetIndex(eventSender)
        Dim X As Boolean
        ' Colour check on each change of the HCS movement delay box.
        X = CheckAndSetForeColor_Kjellberg(txtRitardoMovimentoHCS(Index))
        If X And bAggiornamentoInCorso = False Then
        End If
    End Sub

    'UPGRADE_WARNING: Event txtRitardoMovimentoHCS.KeyDown may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtRitardoMovimentoHCS_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtRitardoMovimentoHCS.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ 65536
        Dim Index As Short = txtRitardoMovimentoHCS.GetIndex(eventSender)

        ' With editing off the key is suppressed and the handler returns before anything else
        ' runs.
        If bPermettiModificaDati = False Then
            eventArgs.SuppressKeyPress = True
            Exit Sub
        Else

        End If
    End Sub

    'UPGRADE_WARNING: Event txtRitardoMovimentoHCS.KeyPress may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtRitardoMovimentoHCS_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRitardoMovimentoHCS.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtRitardoMovimentoHCS.GetIndex(eventSender)
        ' The same character filter as the other numeric boxes decides whether the key reaches the
        ' text.
        TxtFieldCharManage_Kjellberg(KeyAscii, txtRitardoMovimentoHCS(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    'UPGRADE_WARNING: Event txtRitardoMovimentoHCS.Leave may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtRitardoMovimentoHCS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoMovimentoHCS.Leave
        Dim Index As Short = txtRitardoMovimentoHCS.GetIndex(eventSender)
        Dim X As Short
        ' The empty-to-"0" reset comes before the colour test, so the value stored below is never
        ' empty.
        If txtRitardoMovimentoHCS(Index).Text = "" Then txtRitardoMovimentoHCS(Index).Text = "0"

        If System.Drawing.ColorTranslator.ToOle(txtRitardoMovimentoHCS(Index).ForeColor) = &HFF Then
            'aggiorna db
            X = FindProcessIndexFULL_USR_Kjellberg(tArrayGeneratori_Kjellberg(Index - 1).sFunzioneH)
            ' Example: for box 2 the entry tArrayGeneratori_Kjellberg(1) supplies sFunzioneH, and
            ' the box text becomes sRitardoMovimentoHCS of that USR process.
            tDbKjellbergFULL.USR.sProcessi(X).sHeader.sRitardoMovimentoHCS = txtRitardoMovimentoHCS(Index).Text
        End If

    End Sub

    'UPGRADE_WARNING: Event txtCorrenteSpigolo.TextChanged may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtCorrenteSpigolo_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCorrenteSpigolo.TextChanged
        Dim Index As Short = txtCorrenteSpigolo.GetIndex(eventSender)
        Dim X As Boolean
        ' Colour check on each change of the corner current box.
        X = CheckAndSetForeColor_Kjellberg(txtCorrenteSpigolo(Index))
        If X And bAggiornamentoInCorso = False Then
        End If
    End Sub

    'UPGRADE_WARNING: Event txtCorrenteSpigolo.KeyDown may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtCorrenteSpigolo_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtCorrenteSpigolo.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ 65536
        Dim Index As Short = txtCorrenteSpigolo.GetIndex(eventSender)

        ' Edit lock as elsewhere: SuppressKeyPress stops the character before
        ' TxtFieldCharManage_Kjellberg can see it.
        If bPermettiModificaDati = False Then
            eventArgs.SuppressKeyPress = True
            Exit Sub
        Else

        End If

    End Sub

    'UPGRADE_WARNING: Event txtCorrenteSpigolo.KeyPress may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtCorrenteSpigolo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtCorrenteSpigolo.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtCorrenteSpigolo.GetIndex(eventSender)
        ' Filtered like the other boxes; a code of 0 returned from the filter cancels the key.
        TxtFieldCharManage_Kjellberg(KeyAscii, txtCorrenteSpigolo(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    'UPGRADE_WARNING: Event txtCorrenteSpigolo.Leave may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtCorrenteSpigolo_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCorrenteSpigolo.Leave
        Dim Index As Short = txtCorrenteSpigolo.GetIndex(eventSender)
        Dim X As Short
        ' A blank corner current becomes "0" on leaving.
        If txtCorrenteSpigolo(Index).Text = "" Then txtCorrenteSpigolo(Index).Text = "0"

        If System.Drawing.ColorTranslator.ToOle(txtCorrenteSpigolo(Index).ForeColor) = &HFF Then
            'aggiorna db
            X = FindProcessIndexFULL_USR_Kjellberg(tArrayGeneratori_Kjellberg(Index - 1).sFunzioneH)
            ' The text goes to sCornerCurrent of the matching USR header, only for a red box.
            tDbKjellbergFULL.USR.sProcessi(X).sHeader.sCornerCurrent = txtCorrenteSpigolo(Index).Text
        End If

    End Sub

    'UPGRADE_WARNING: Event txtAltezzaSfondamento.TextChanged may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtAltezzaSfondamento_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaSfondamento.TextChanged
        Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)
        Dim X As Boolean
        ' Colour check on each change of the pierce height box.
        X = CheckAndSetForeColor_Kjellberg(txtAltezzaSfondamento(Index))
        If X And bAggiornamentoInCorso = False Then
        End If
    End Sub

    'UPGRADE_WARNING: Event txtAltezzaSfondamento.KeyDown may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtAltezzaSfondamento_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAltezzaSfondamento.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ 65536
        Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)

        ' Keys are suppressed whenever bPermettiModificaDati is False.
        If bPermettiModificaDati = False Then
            eventArgs.SuppressKeyPress = True
            Exit Sub
        Else

        End If
    End Sub

    'UPGRADE_WARNING: Event txtAltezzaSfondamento.KeyPress may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtAltezzaSfondamento_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAltezzaSfondamento.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)
        ' The filter result in KeyAscii is written back to the event; 0 marks it Handled.
        TxtFieldCharManage_Kjellberg(KeyAscii, txtAltezzaSfondamento(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    'UPGRADE_WARNING: Event txtAltezzaSfondamento.Leave may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtAltezzaSfondamento_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaSfondamento.Leave
        Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)
        Dim X As Short
        ' An empty pierce height becomes "0" before any store.
        If txtAltezzaSfondamento(Index).Text = "" Then txtAltezzaSfondamento(Index).Text = "0"

        If System.Drawing.ColorTranslator.ToOle(txtAltezzaSfondamento(Index).ForeColor) = &HFF Then
            'aggiorna db
            X = FindProcessIndexFULL_USR_Kjellberg(tArrayGeneratori_Kjellberg(Index - 1).sFunzioneH)
            ' Stored in sPierceIgnHeight of the USR process for generator Index - 1 when the box
            ' colour is &HFF.
            tDbKjellbergFULL.USR.sProcessi(X).sHeader.sPierceIgnHeight = txtAltezzaSfondamento(Index).Text
        End If

    End Sub

    'UPGRADE_WARNING: Event txtCorrenteArco.TextChanged may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtCorrenteArco_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCorrenteArco.TextChanged
        Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)
        Dim X As Boolean
        ' Colour check on each change of the arc current box.
        X = CheckAndSetForeColor_Kjellberg(txtCorrenteArco(Index))
        If X And bAggiornamentoInCorso = False Then
        End If
    End Sub

    'UPGRADE_WARNING: Event txtCorrenteArco.KeyDown may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtCorrenteArco_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtCorrenteArco.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ 65536
        Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)

        ' The arc current box follows the same edit lock as the other parameter boxes.
        If bPermettiModificaDati = False Then
            eventArgs.SuppressKeyPress = True
            Exit Sub
        Else

        End If
    End Sub

    'UPGRADE_WARNING: Event txtCorrenteArco.Leave may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtCorrenteArco_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCorrenteArco.Leave
        Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)
        Dim X As Short
        ' An empty arc current is reset to "0" on leaving, like the other boxes.
        If txtCorrenteArco(Index).Text = "" Then txtCorrenteArco(Index).Text = "0"

        If System.Drawing.ColorTranslator.ToOle(txtCorrenteArco(Index).ForeColor) = &HFF Then
            X = FindProcessIndexFULL_USR_Kjellberg(tArrayGeneratori_Kjellberg(Index - 1).sFunzioneH)
        End If

    End Sub

    'UPGRADE_WARNING: Event txtCorrenteArco.KeyPress may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtCorrenteArco_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtCorrenteArco.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)
        ' Arc current characters pass through the same filter; a result of 0 cancels the key.
        TxtFieldCharManage_Kjellberg(KeyAscii, txtCorrenteArco(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    'UPGRADE_WARNING: Event txtKerf.TextChanged may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtKerf_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKerf.TextChanged
        Dim Index As Short = txtKerf.GetIndex(eventSender)
        Dim X As Boolean
        ' Colour check on each change of the kerf box.
        X = CheckAndSetForeColor_Kjellberg(txtKerf(Index))
        If X And bAggiornamentoInCorso = False Then
        End If
    End Sub

    'UPGRADE_WARNING: Event txtKerf.KeyDown may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtKerf_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtKerf.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ 65536
        Dim Index As Short = txtKerf.GetIndex(eventSender)

        ' Keys are blocked while editing is not permitted.
        If bPermettiModificaDati = False Then
            eventArgs.SuppressKeyPress = True
            Exit Sub
        Else

        End If

    End Sub

    'UPGRADE_WARNING: Event txtKerf.Leave may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtKerf_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKerf.Leave
        Dim Index As Short = txtKerf.GetIndex(eventSender)
        Dim X As Short
        ' A blank kerf becomes "0" before the colour test.
        If txtKerf(Index).Text = "" Then txtKerf(Index).Text = "0"

        If System.Drawing.ColorTranslator.ToOle(txtKerf(Index).ForeColor) = &HFF Then
            'aggiorna db
            X = FindProcessIndexFULL_USR_Kjellberg(tArrayGeneratori_Kjellberg(Index - 1).sFunzioneH)
            ' Kerf text is stored in sKerf_Quality of the USR process selected through generator
            ' Index - 1, for red boxes only.
            tDbKjellbergFULL.USR.sProcessi(X).sHeader.sKerf_Quality = txtKerf(Index).Text
        End If

    End Sub

    'UPGRADE_WARNING: Event txtKerf.KeyPress may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtKerf_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtKerf.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtKerf.GetIndex(eventSender)
        ' Kerf characters pass through the same filter; 0 drops the key.
        TxtFieldCharManage_Kjellberg(KeyAscii, txtKerf(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    'UPGRADE_WARNING: Event txtPressionePG1.TextChanged may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtPressionePG1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressionePG1.TextChanged
        Dim Index As Short = txtPressionePG1.GetIndex(eventSender)
        Dim X As Boolean
        ' Colour check on each change of the first gas pressure box.
        X = CheckAndSetForeColor_Kjellberg(txtPressionePG1(Index))
        If X And bAggiornamentoInCorso = False Then
        End If
    End Sub

    'UPGRADE_WARNING: Event txtPressionePG1.KeyDown may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtPressionePG1_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressionePG1.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ 65536
        Dim Index As Short = txtPressionePG1.GetIndex(eventSender)

        ' Editing of the first pressure box is locked while bPermettiModificaDati is False.
        If bPermettiModificaDati = False Then
            eventArgs.SuppressKeyPress = True
            Exit Sub
        Else

        End If

    End Sub

    'UPGRADE_WARNING: Event txtPressionePG1.KeyPress may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtPressionePG1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressionePG1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtPressionePG1.GetIndex(eventSender)
        ' Pressure characters go through TxtFieldCharManage_Kjellberg like every other numeric
        ' box.
        TxtFieldCharManage_Kjellberg(KeyAscii, txtPressionePG1(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    'UPGRADE_WARNING: Event txtPressionePG1.Leave may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtPressionePG1_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressionePG1.Leave
        Dim Index As Short = txtPressionePG1.GetIndex(eventSender)
        Dim X As Short
        ' An empty first pressure becomes "0" on leaving.
        If txtPressionePG1(Index).Text = "" Then txtPressionePG1(Index).Text = "0"

        If System.Drawing.ColorTranslator.ToOle(txtPressionePG1(Index).ForeColor) = &HFF Then
            X = FindProcessIndexFULL_USR_Kjellberg(tArrayGeneratori_Kjellberg(Index - 1).sFunzioneH)

        End If

    End Sub

    'UPGRADE_WARNING: Event txtPressionePG2.TextChanged may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtPressionePG2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressionePG2.TextChanged
        Dim Index As Short = txtPressionePG2.GetIndex(eventSender)
        Dim X As Boolean
        ' Colour check on each change of the second gas pressure box, as for the first.
        X = CheckAndSetForeColor_Kjellberg(txtPressionePG2(Index))
        If X And bAggiornamentoInCorso = False Then
        End If
    End Sub

    'UPGRADE_WARNING: Event txtPressionePG2.KeyDown may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub txtPressionePG2_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressionePG2.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ 65536
        Dim Index As Short = txtPressionePG2.GetIndex(eventSender)

        ' The second pressure box is locked the same way: with editing off, SuppressKeyPress
        ' cancels the key and its KeyPress.
        If bPermettiModificaDati = False Then
            eventArgs.SuppressKeyPress = True
            Exit Sub
        Else

        End If
    End Sub

End Class
