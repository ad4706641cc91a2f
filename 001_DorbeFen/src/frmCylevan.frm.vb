' Drives a form that edits per-generator cut settings and keeps them in shared process tables.
' InitAll_Cylevan resets the shared flags, status texts and diagnostic arrays. It then reads the
' FAC and USR files, loads the CUT, MARK and SPOT process tables and exports the process list.
' Each text box array follows one pattern. KeyDown blocks keys while bPermettiModificaDati is
' False, KeyPress sends each character through TxtFieldCharManage_Cylevan, and TextChanged passes
' the box to CheckAndSetForeColor_Cylevan. Leave copies the text into the user cut process of the
' matching generator, but only when the box's text color is pure red. Function keys on the form
' call the button Click handlers, and closing this form closes the other open forms.
Option Compare Text
Option Strict Off
Option Explicit On
Partial Friend Class frmCylevan
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

    ''' <summary>
    ''' Puts the form's shared state back to its starting values and reloads every process table.
    ''' The steps run in a fixed order: flags and arrays first, then the file paths, the FAC and USR
    ''' reads and the six per-kind loads, and MemorizzaListaProcessi_Cylevan and
    ''' EsportaProcessi_Cylevan only after all of those.
    ''' </summary>
    Sub InitAll_Cylevan()

        Dim i As Short
        Dim j As Short
        Dim nn As Short

        bApertoForm = False
        bInitInCorso_C = False
        sSeparatore_C = ""


        ' Eight status texts, indices 0 to 7, are written again on every initialization.
        sTestiStatus_C(0) = "Unknown"
        sTestiStatus_C(1) = "Ready"
        sTestiStatus_C(2) = "Purge"
        sTestiStatus_C(3) = "Cut"
        sTestiStatus_C(4) = "Mark"
        sTestiStatus_C(5) = "Sopt"
        sTestiStatus_C(6) = "Corner"
        sTestiStatus_C(7) = "Error"


        ' inizializza ARRAY DIAGNOSTICA DA GENERATORE
        For nn = 0 To 1
            ' Two diagnostic entries (nn = 0 and 1) with three devices each (i = 0 to 2) are
            ' cleared, six devices in all. For each, the data-ready flag goes False, the current
            ' and last fault codes and parameters go to 0, and the title and message are emptied.
            With tDiagDaGen_C(nn)
                For i = 0 To 2
                    .tDevice(i).bDatiPronti = False
                    .tDevice(i).tFaultStatus.nFaultStatus = 0
                    .tDevice(i).tFaultStatus.nFaultParameters = 0
                    .tDevice(i).tFaultStatus.nLastFaultStatus = 0
                    .tDevice(i).tFaultStatus.nLastFaultParameters = 0
                    .tDevice(i).tFaultStatus.sErrTitle = ""
                    .tDevice(i).tFaultStatus.sMsg = ""
                Next
            End With
        Next


        nStatoSeriale_Cylevan = 0


        ' Generators are counted from 1 but stored from entry 0. Here j = 1 clears entry 0 and j =
        ' 2 clears entry 1, the same Index - 1 rule the Leave handlers use to find a box's
        ' generator.
        For j = 1 To 2

            tArrayGeneratori_Cylevan(j - 1).bInizializzato = False
        Next


        ' Combo boxes start read-only, which cbMateriale_KeyPress and cbSpessore_KeyPress enforce,
        ' and adding or deleting elements starts disallowed.
        bCbReadOnly = True
        bPermettiAggiungiElimina = False
        AggiuntaElementoInCorso = False

        ' The paths are built before either file read and before the six loads.
        CreaPathFileUsrFac_Cylevan()

        ' The FAC table is read with True and the USR table with False. Each of the three loaders
        ' below is then called with the same True-then-False pair, once for CUT, MARK and SPOT.
        LeggiFileFacUsr_Cylevan(tDbCylevanFULL.FAC, True)

        LeggiFileFacUsr_Cylevan(tDbCylevanFULL.USR, False)
        LoadDbProcessiFacUsr_CUT_Cylevan(True)
        LoadDbProcessiFacUsr_CUT_Cylevan(False)
        LoadDbProcessiFacUsr_MARK_Cylevan(True)
        LoadDbProcessiFacUsr_MARK_Cylevan(False)
        LoadDbProcessiFacUsr_SPOT_Cylevan(True)
        LoadDbProcessiFacUsr_SPOT_Cylevan(False)

        ' The process list is stored and then exported only once all six tables are loaded.
        MemorizzaListaProcessi_Cylevan()

        EsportaProcessi_Cylevan()


        ' Both flags are cleared after all loading has finished, so the freshly loaded values
        ' start as unchanged. The TextChanged handlers, which test bAggiornamentoInCorso, then see
        ' no update in progress.
        bDatiCambiati = False

        bAggiornamentoInCorso = False

    End Sub
#Region "FORM_EVENT_HANDLERS"
    ''' <summary>
    ''' Lets the user drag the form by pressing anywhere on its free area. SendMessage runs for
    ''' whichever mouse button was pressed.
    ''' </summary>
    Private Sub frmPlasmaCylevan_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown

        ' Integer division by &H100000 turns the button flag into a small code: Left (&H100000)
        ' gives 1 and Right (&H200000) gives 2.
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = eventArgs.X
        Dim Y As Single = eventArgs.Y
        ' ReleaseCapture drops the capture the form took on the press. Message &HA1
        ' (WM_NCLBUTTONDOWN) with hit code 2 (HTCAPTION) then has Windows treat the press as one
        ' on the title bar, which starts a window move.
        ReleaseCapture()
        SendMessage(Me.Handle.ToInt32(), &HA1, 2, 0)

    End Sub


    ''' <summary>
    ''' When this form closes, every other open form from index 1 upward is closed too. bUnloading
    ''' is set to True before the loop, so once it is True this handler does nothing more.
    ''' </summary>
    Private Sub frmPlasmaCylevan_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If bUnloading = False Then

            bUnloading = True

            Dim nIndex As Short
            ' Counting down means each Close only removes a form at or above the current index, so
            ' the indices still to visit stay valid. With three open forms it closes index 2, then
            ' 1, and the form at index 0 is not closed by this loop.
            For nIndex = System.Windows.Forms.Application.OpenForms.Count - 1 To 1 Step -1
                With System.Windows.Forms.Application.OpenForms.Item(nIndex)
                    .Close()
                End With
            Next


        End If


    End Sub


    Private Sub MSComm_OnComm(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)


    End Sub
    ''' <summary>
    ''' Toggles the trace window. When neither debug nor trace mode is on, a click turns trace on;
    ''' if either is already on, both flags are left as they are. Showing frmTrace1 makes it topmost
    ''' first. Hiding it also hides frmTiming1 and clears its topmost state, but only if frmTiming1
    ''' was visible.
    ''' </summary>
    Private Sub Picture1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Picture1.Click

        If bDebug = False And bTrace = False Then
            bDebug = False
            bTrace = True
        End If

        If frmTrace1.Visible = False Then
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

    ''' <summary>
    ''' Function keys do what a click on the matching button would do, because each Click handler is
    ''' called directly with its own button as sender and an empty EventArgs. F2, F3 and F9 do
    ''' nothing here.
    ''' </summary>
    Private Sub frmPlasmaCylevan_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        ' KeyData holds the key code below &H10000 and the modifiers above it, so integer division
        ' keeps only the modifiers. Shift (&H10000) gives 1, Control (&H20000) gives 2 and Alt
        ' (&H40000) gives 4, added together for combinations. Alt+F4 is &H40000 + &H73 = 262259,
        ' and 262259 \ 65536 = 4.
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        Select Case KeyCode

            Case System.Windows.Forms.Keys.F1
                butFactory_Click(butFactory, New System.EventArgs())

            Case System.Windows.Forms.Keys.F2

            Case System.Windows.Forms.Keys.F3

            Case System.Windows.Forms.Keys.F4
                ' Only Alt alone matches; Alt+Shift+F4 gives 5 and is ignored. Me.Close() raises
                ' FormClosed, which closes the other forms, and End then stops the whole program.
                If Shift = 4 Then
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
#End Region
#Region "COMBO_EVENT_HANDLERS"
    ''' <summary>
    ''' Passes the key code and the 1/2/4 modifier code to ComboWriteManage. The modifier code is
    ''' worked out as in frmPlasmaCylevan_KeyDown.
    ''' </summary>
    Private Sub cbMateriale_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbMateriale.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = cbMateriale.GetIndex(eventSender)
        ComboWriteManage(cbMateriale.Item(Index), KeyCode, Shift)
    End Sub


    ''' <summary>
    ''' While bCbReadOnly is True, every typed character is dropped, so the list text cannot be
    ''' changed by typing. InitAll_Cylevan sets it to True. Key codes still reach ComboWriteManage
    ''' through KeyDown.
    ''' </summary>
    Private Sub cbMateriale_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbMateriale.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = cbMateriale.GetIndex(eventSender)
        If bCbReadOnly Then KeyAscii = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub cbSpessore_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbSpessore.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = cbSpessore.GetIndex(eventSender)
        ComboWriteManage(cbSpessore.Item(Index), KeyCode, Shift)
    End Sub

    Private Sub cbSpessore_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbSpessore.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = cbSpessore.GetIndex(eventSender)
        ' With bCbReadOnly False, KeyAscii keeps its value and Chr(Asc(c)) gives back the same
        ' character, so typing reaches the combo unchanged.
        If bCbReadOnly Then KeyAscii = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub cbMateriale_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbMateriale.Enter

        Dim Index As Short = cbMateriale.GetIndex(eventSender)



    End Sub

    Private Sub cbSpessore_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbSpessore.Enter

        Dim Index As Short = cbSpessore.GetIndex(eventSender)



    End Sub
#End Region

#Region "TEXT_EVENT_HANDLERS"
    ''' <summary>
    ''' Runs on every text change, including changes made by code, such as the "0" that the Leave
    ''' handler puts into an empty box. The box goes to CheckAndSetForeColor_Cylevan each time, and
    ''' the result counts only while bAggiornamentoInCorso is False, which is how InitAll_Cylevan
    ''' leaves it.
    ''' </summary>
    Private Sub txtAltezzaSfondamento_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaSfondamento.TextChanged

        Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)
        Dim bRet As Boolean

        bRet = CheckAndSetForeColor_Cylevan(txtAltezzaSfondamento(Index))
        If bRet = True And bAggiornamentoInCorso = False Then


        End If

    End Sub


    ''' <summary>
    ''' When bPermettiModificaDati is False, SuppressKeyPress also marks the key handled and stops
    ''' the KeyPress event, so neither the box nor TxtFieldCharManage_Cylevan sees the character. It
    ''' is eventArgs that stops the key; KeyCode is only a local copy. When the flag is True, the
    ''' key goes on to KeyPress as usual.
    ''' </summary>
    Private Sub txtAltezzaSfondamento_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAltezzaSfondamento.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
            Exit Sub
        Else

            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' TxtFieldCharManage_Cylevan gets the typed code and may change it. A zero marks the character
    ''' as rejected, and Handled keeps it out of the box. Any other value replaces the typed
    ''' character. The KeyPress handlers below work the same way.
    ''' </summary>
    Private Sub txtAltezzaSfondamento_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAltezzaSfondamento.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)
        TxtFieldCharManage_Cylevan(KeyAscii, txtAltezzaSfondamento(Index))

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' An empty box is set to "0" first, and that change raises TextChanged again before the color
    ''' test. ToOle returns a color as &amp;H00BBGGRR, so &amp;HFF matches only pure red (255, 0,
    ''' 0). Any other color, including a system color, leaves the process table untouched.
    ''' </summary>
    Private Sub txtAltezzaSfondamento_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaSfondamento.Leave


        Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)

        If txtAltezzaSfondamento(Index).Text = "" Then txtAltezzaSfondamento(Index).Text = "0"

        If System.Drawing.ColorTranslator.ToOle(txtAltezzaSfondamento(Index).ForeColor) = &HFF Then
            Dim ProIndex As Short
            ' Control index n maps to generator entry n - 1, so index 1 is entry 0, the same
            ' mapping InitAll_Cylevan uses. The value goes into the user (USR) cut process found by
            ' that generator's sFunzioneH. The factory table is not written here.
            ProIndex = FindProcessIndexCUT_USR_Cylevan(tArrayGeneratori_Cylevan(Index - 1).sFunzioneH)
            With tDbCylevanCUT.USR.sProcessi(ProIndex)
                .sAltezzaSfondamento = MettiPunto(txtAltezzaSfondamento(Index).Text)
            End With
        End If


    End Sub

    Private Sub txtAltezzaTaglio_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTaglio.TextChanged

        Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)
        Dim bRet As Boolean

        bRet = CheckAndSetForeColor_Cylevan(txtAltezzaTaglio(Index))
        If bRet = True And bAggiornamentoInCorso = False Then


        End If

    End Sub
    Private Sub txtAltezzaTaglio_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAltezzaTaglio.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
            Exit Sub
        Else

            Exit Sub
        End If
    End Sub

    Private Sub txtAltezzaTaglio_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAltezzaTaglio.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)
        TxtFieldCharManage_Cylevan(KeyAscii, txtAltezzaTaglio(Index))

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as txtAltezzaSfondamento_Leave, storing into sAltezzaTaglio. A box index of 0
    ''' would ask for generator entry -1, which is outside the array, so these boxes rely on indices
    ''' of 1 and up.
    ''' </summary>
    Private Sub txtAltezzaTaglio_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTaglio.Leave

        Dim PosIndex As Short
        Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)
        PosIndex = Index

        If txtAltezzaTaglio(Index).Text = "" Then txtAltezzaTaglio(Index).Text = "0"

        If System.Drawing.ColorTranslator.ToOle(txtAltezzaTaglio(Index).ForeColor) = &HFF Then
            Dim ProIndex As Short
            ProIndex = FindProcessIndexCUT_USR_Cylevan(tArrayGeneratori_Cylevan(Index - 1).sFunzioneH)
            With tDbCylevanCUT.USR.sProcessi(ProIndex)
                .sAltezzaTaglio = MettiPunto(txtAltezzaTaglio(Index).Text)
            End With
        End If

    End Sub

    Private Sub txtAltezzaTrasferimento_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTrasferimento.TextChanged

        Dim Index As Short = txtAltezzaTrasferimento.GetIndex(eventSender)
        Dim bRet As Boolean

        bRet = CheckAndSetForeColor_Cylevan(txtAltezzaTrasferimento(Index))
        If bRet = True And bAggiornamentoInCorso = False Then


        End If

    End Sub
    Private Sub txtAltezzaTrasferimento_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAltezzaTrasferimento.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtAltezzaTrasferimento.GetIndex(eventSender)
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
            Exit Sub
        Else

            Exit Sub
        End If
    End Sub

    Private Sub txtAltezzaTrasferimento_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAltezzaTrasferimento.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtAltezzaTrasferimento.GetIndex(eventSender)
        TxtFieldCharManage_Cylevan(KeyAscii, txtAltezzaTrasferimento(Index))

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' For a box at Index 2, the lookup uses tArrayGeneratori_Cylevan(1).sFunzioneH, and the text
    ''' lands in sAltezzaTrasferimento of that USR cut process.
    ''' </summary>
    Private Sub txtAltezzaTrasferimento_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTrasferimento.Leave

        Dim PosIndex As Short
        Dim Index As Short = txtAltezzaTrasferimento.GetIndex(eventSender)
        PosIndex = Index

        If txtAltezzaTrasferimento(Index).Text = "" Then txtAltezzaTrasferimento(Index).Text = "0"

        If System.Drawing.ColorTranslator.ToOle(txtAltezzaTrasferimento(Index).ForeColor) = &HFF Then
            Dim ProIndex As Short
            ProIndex = FindProcessIndexCUT_USR_Cylevan(tArrayGeneratori_Cylevan(Index - 1).sFunzioneH)
            With tDbCylevanCUT.USR.sProcessi(ProIndex)
                .sAltezzaTrasferimento = MettiPunto(txtAltezzaTrasferimento(Index).Text)
            End With
        End If

    End Sub

    Private Sub txtCorrenteArco_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCorrenteArco.TextChanged

        Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)
        Dim bRet As Boolean

        bRet = CheckAndSetForeColor_Cylevan(txtCorrenteArco(Index))
        If bRet = True And bAggiornamentoInCorso = False Then


        End If

    End Sub
    Private Sub txtCorrenteArco_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtCorrenteArco.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
            Exit Sub
        Else

            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The arc current box stores into sCurrentSet, and the corner current box below stores into
    ''' sCurrentCorner. For the same index, both reach the same USR cut process as the height boxes,
    ''' since all of them look up the same generator's sFunzioneH.
    ''' </summary>
    Private Sub txtCorrenteArco_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCorrenteArco.Leave

        Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)

        If txtCorrenteArco(Index).Text = "" Then txtCorrenteArco(Index).Text = "0"

        If System.Drawing.ColorTranslator.ToOle(txtCorrenteArco(Index).ForeColor) = &HFF Then
            Dim ProIndex As Short
            ProIndex = FindProcessIndexCUT_USR_Cylevan(tArrayGeneratori_Cylevan(Index - 1).sFunzioneH)
            With tDbCylevanCUT.USR.sProcessi(ProIndex)
                .sCurrentSet = MettiPunto(txtCorrenteArco(Index).Text)
            End With
        End If

    End Sub

    Private Sub txtCorrenteArco_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtCorrenteArco.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)
        TxtFieldCharManage_Cylevan(KeyAscii, txtCorrenteArco(Index))

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtCorrenteSpigolo_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCorrenteSpigolo.TextChanged

        Dim Index As Short = txtCorrenteSpigolo.GetIndex(eventSender)
        Dim bRet As Boolean

        bRet = CheckAndSetForeColor_Cylevan(txtCorrenteSpigolo(Index))
        If bRet = True And bAggiornamentoInCorso = False Then


        End If

    End Sub

    ''' <summary>
    ''' Same rule as the other KeyDown handlers: while bPermettiModificaDati is False, every key on
    ''' the corner current box is suppressed before KeyPress.
    ''' </summary>
    Private Sub txtCorrenteSpigolo_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtCorrenteSpigolo.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtCorrenteSpigolo.GetIndex(eventSender)
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
            Exit Sub
        Else

            Exit Sub
        End If

    End Sub
    Private Sub txtCorrenteSpigolo_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCorrenteSpigolo.Leave

        Dim Index As Short = txtCorrenteSpigolo.GetIndex(eventSender)

        If txtCorrenteSpigolo(Index).Text = "" Then txtCorrenteSpigolo(Index).Text = "0"

        If System.Drawing.ColorTranslator.ToOle(txtCorrenteSpigolo(Index).ForeColor) = &HFF Then
            Dim ProIndex As Short
            ProIndex = FindProcessIndexCUT_USR_Cylevan(tArrayGeneratori_Cylevan(Index - 1).sFunzioneH)
            With tDbCylevanCUT.USR.sProcessi(ProIndex)
                .sCurrentCorner = MettiPunto(txtCorrenteSpigolo(Index).Text)
            End With
        End If

    End Sub

    Private Sub txtCorrenteSpigolo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtCorrenteSpigolo.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtCorrenteSpigolo.GetIndex(eventSender)
        TxtFieldCharManage_Cylevan(KeyAscii, txtCorrenteSpigolo(Index))

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtKerf_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKerf.TextChanged

        Dim Index As Short = txtKerf.GetIndex(eventSender)
        Dim bRet As Boolean

        bRet = CheckAndSetForeColor_Cylevan(txtKerf(Index))
        If bRet = True And bAggiornamentoInCorso = False Then


        End If

    End Sub

    Private Sub txtKerf_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtKerf.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtKerf.GetIndex(eventSender)
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
            Exit Sub
        Else

            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' The kerf value is kept as the text that MettiPunto returns, in sKerf of the generator's USR
    ''' cut process. The factory table is left as it is.
    ''' </summary>
    Private Sub txtKerf_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKerf.Leave

        Dim Index As Short = txtKerf.GetIndex(eventSender)

        If txtKerf(Index).Text = "" Then txtKerf(Index).Text = "0"

        If System.Drawing.ColorTranslator.ToOle(txtKerf(Index).ForeColor) = &HFF Then
            Dim ProIndex As Short
            ProIndex = FindProcessIndexCUT_USR_Cylevan(tArrayGeneratori_Cylevan(Index - 1).sFunzioneH)
            With tDbCylevanCUT.USR.sProcessi(ProIndex)
                .sKerf = MettiPunto(MettiPunto(txtKerf(Index).Text))
            End With
        End If

    End Sub

    Private Sub txtKerf_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtKerf.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtKerf.GetIndex(eventSender)
        TxtFieldCharManage_Cylevan(KeyAscii, txtKerf(Index))

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    Private Sub txtPressionePreflow_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressionePreflow.TextChanged

        Dim Index As Short = txtPressionePreflow.GetIndex(eventSender)
        Dim bRet As Boolean

        bRet = CheckAndSetForeColor_Cylevan(txtPressionePreflow(Index))
        If bRet = True And bAggiornamentoInCorso = False Then


        End If

    End Sub

    Private Sub txtPressionePreflow_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressionePreflow.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtPressionePreflow.GetIndex(eventSender)
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
            Exit Sub
        Else

            Exit Sub
        End If
    End Sub


    Private Sub txtPressionePreflow_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressionePreflow.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtPressionePreflow.GetIndex(eventSender)
        TxtFieldCharManage_Cylevan(KeyAscii, txtPressionePreflow(Index))

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' An empty preflow box reaches the store as "0", set at the top of this handler. The value
    ''' goes to sPressionePreflow only when the box's text is pure red.
    ''' </summary>
    Private Sub txtPressionePreflow_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressionePreflow.Leave

        Dim Index As Short = txtPressionePreflow.GetIndex(eventSender)

        If txtPressionePreflow(Index).Text = "" Then txtPressionePreflow(Index).Text = "0"

        If System.Drawing.ColorTranslator.ToOle(txtPressionePreflow(Index).ForeColor) = &HFF Then
            Dim ProIndex As Short
            ProIndex = FindProcessIndexCUT_USR_Cylevan(tArrayGeneratori_Cylevan(Index - 1).sFunzioneH)
            With tDbCylevanCUT.USR.sProcessi(ProIndex)
                .sPressionePreflow = MettiPunto(MettiPunto(txtPressionePreflow(Index).Text))
            End With
        End If

    End Sub
    Private Sub txtPressioneSecondaryPreflow_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneSecondaryPreflow.TextChanged

        Dim Index As Short = txtPressioneSecondaryPreflow.GetIndex(eventSender)
        Dim bRet As Boolean

        bRet = CheckAndSetForeColor_Cylevan(txtPressioneSecondaryPreflow(Index))
        If bRet = True And bAggiornamentoInCorso = False Then


        End If

    End Sub

    Private Sub txtPressioneSecondaryPreflow_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressioneSecondaryPreflow.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtPressioneSecondaryPreflow.GetIndex(eventSender)
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
            Exit Sub
        Else

            Exit Sub
        End If
    End Sub


    Private Sub txtPressioneSecondaryPreflow_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressioneSecondaryPreflow.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtPressioneSecondaryPreflow.GetIndex(eventSender)
        TxtFieldCharManage_Cylevan(KeyAscii, txtPressioneSecondaryPreflow(Index))

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The secondary preflow box uses its own field, sPressioneSecondaryPreflow, in the same USR
    ''' cut process chosen through Index - 1.
    ''' </summary>
    Private Sub txtPressioneSecondaryPreflow_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneSecondaryPreflow.Leave

        Dim Index As Short = txtPressioneSecondaryPreflow.GetIndex(eventSender)

        If txtPressioneSecondaryPreflow(Index).Text = "" Then txtPressioneSecondaryPreflow(Index).Text = "0"

        If System.Drawing.ColorTranslator.ToOle(txtPressioneSecondaryPreflow(Index).ForeColor) = &HFF Then
            Dim ProIndex As Short
            ProIndex = FindProcessIndexCUT_USR_Cylevan(tArrayGeneratori_Cylevan(Index - 1).sFunzioneH)
            With tDbCylevanCUT.USR.sProcessi(ProIndex)
                .sPressioneSecondaryPreflow = MettiPunto(MettiPunto(txtPressioneSecondaryPreflow(Index).Text))
            End With
        End If

    End Sub

    Private Sub txtPressioneSecondaryCutflow_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneSecondaryCutflow.TextChanged

        Dim Index As Short = txtPressioneSecondaryCutflow.GetIndex(eventSender)
        Dim bRet As Boolean

        bRet = CheckAndSetForeColor_Cylevan(txtPressioneSecondaryCutflow(Index))
        If bRet = True And bAggiornamentoInCorso = False Then


        End If

    End Sub

    ''' <summary>
    ''' The secondary cut flow box keeps the same KeyDown rule: with bPermettiModificaDati False,
    ''' each key is suppressed before KeyPress runs.
    ''' </summary>
    Private Sub txtPressioneSecondaryCutflow_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressioneSecondaryCutflow.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtPressioneSecondaryCutflow.GetIndex(eventSender)
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
            Exit Sub
        Else

            Exit Sub
        End If
    End Sub

#End Region

End Class
