' Lets the user view and edit settings for up to four generators, one tab page each, and links the
' form to a serial port and to trace windows. Load stores the form position and clears
' bApertoForm. Activated moves the form back to that position and refreshes the labels. It calls
' AttivaGeneratore_Hyper only while bApertoForm is False, and Deactivate sets that flag True.
' InitAll_Hyper resets the ten-slot command queue, removes the tabs of absent generators, fills
' the torch and material combos from INI sections and then loads paths, processes and tables. Key,
' Enter and Leave handlers control editing through the shared flags bCbReadOnly and
' bPermettiModificaDati.
Option Compare Text
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Drawing
Imports DorbeFen.Generali
Imports DorbeFen.Timers
Imports DorbeFen.HyperGenerali
Imports System.Math
Imports Microsoft.VisualBasic.Compatibility
Imports DorbeFen.HyperGestioneTabelle
Partial Friend Class frmHyper
    Inherits System.Windows.Forms.Form

    Private Sub frmPlasmaHyper1_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        ' Under Option Strict Off the window handle is used as a Boolean, so any non-zero handle
        ' lets the form be made topmost and moved.
        If Me.Handle.ToInt32() Then
            SetTopmostWindow(Me.Handle.ToInt32())
            ' Restores the position that Load saved in nPointHyper, so each activation puts the
            ' form back where it was when first loaded.
            Me.Location = nPointHyper
        End If

        ' An empty generator identifier leaves the model label blank.
        If sIdentificaGeneratore <> "" Then
            labModello.Text = sIdentificaGeneratore
        Else
            labModello.Text = ""
        End If

        ' Option Compare Text makes this comparison case-insensitive, so "ita" also selects
        ' Italian; any other extension, including an empty one, gives the English caption.
        If sLangExtension = "ITA" Then
            stbPlasmaHyper.Items(0).Text = "Versione: " + szVersione
        Else
            stbPlasmaHyper.Items(0).Text = "Version: " + szVersione
        End If

        ' After Load the flag is False, so the generator is activated. Activation that follows a
        ' Deactivate finds it True and skips this call.
        If bApertoForm = False Then
            AttivaGeneratore_Hyper(IndexGeneratoreAttuale)
        End If

        ' IndexGeneratoreAttuale counts from 1 and tab indexes from 0, so generator 2 selects tab
        ' 1.
        tabStripHyper.SelectedIndex = IndexGeneratoreAttuale - 1

        ' Processes pending window messages, such as those from the tab selection, before the flag
        ' is reset and tab stops are set.
        Windows.Forms.Application.DoEvents()

        ' Cleared here, so only a later Deactivate can set it again before the next activation.
        bApertoForm = False

        AttivaTabStop_Hyper(IndexGeneratoreAttuale)
        ' CShort converts the one-based index minus 1 into the Short that the ByRef parameter
        ' needs; generator 3 gives tab 2.
        AttivaTabStrip_Hyper(CShort(IndexGeneratoreAttuale - 1))

    End Sub

    ''' <summary>
    ''' Selects the given tab page. The ByRef parameter is only read, never changed.
    ''' </summary>
    Private Sub AttivaTabStrip_Hyper(ByRef nTabStrip As Short)

        tabStripHyper.SelectedIndex = nTabStrip

    End Sub


    ''' <summary>
    ''' Marks that the form lost activation, so the next Activated does not call
    ''' AttivaGeneratore_Hyper again.
    ''' </summary>
    Private Sub frmPlasmaHyper1_Deactivate(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Deactivate
        bApertoForm = True
    End Sub

    Private Sub frmPlasmaHyper_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' On the emulator the form is centred in a 1024 by 768 area. CInt rounds halves to even: a
        ' width of 801 gives (1024-801)/2 = 111.5, so Left is 112.
        If IsEmulator() Then
            Me.Left = CInt((1024 - (Me.Size.Width)) / 2)
            Me.Top = CInt((768 - (Me.Size.Height)) / 2)
        End If

        ' Saved after any centring, because Activated restores this point every time.
        nPointHyper = Me.Location

        bApertoForm = False

    End Sub

    ''' <summary>
    ''' Must run before the form is used for editing, because it fills the combos, the tabs and the
    ''' command queue that the other handlers rely on. bAggiornamentoInCorso stays True from before
    ''' the combos are filled until the last load call returns, and bDatiCambiati is cleared only at
    ''' the end.
    ''' </summary>
    Public Sub InitAll_Hyper()

        Dim szSezione As String, szChiave As String, wRead As Short
        Dim szDefault As String = "", szStringa As String, rc As Short
        Dim i As Short

        '------------------------------------------------------------------------
        ' Inizializzazione delle variabili di comando
        '------------------------------------------------------------------------
        With tComandiDaInviare_Hyper
            ' The queue pointers pFree and pToDo start at slot 1 and the count at zero. Slots 1 to
            ' 10 are cleared, and these are the slots the OnComm handler writes replies into
            ' through pToDo.
            .pFree = 1
            .pToDo = 1
            .nComandiPresenti = 0

            For i = 1 To 10
                .tComando(i).iStatus = 0
                .tComando(i).nGeneratore = 0
                .tComando(i).sComando = ""
                .tComando(i).sRisposta = ""
                .tComando(i).cTimeTX = 0
                .tComando(i).cTimeRX = 0
            Next i
        End With

        ' Goes from generator 4 down to 1, so removing a page never moves the pages not yet
        ' checked. If generators 2 and 4 are absent, page 3 is removed first and then page 1; the
        ' other way round, page 3 would already have moved to index 2.
        For i = 4 To 1 Step -1
            If Not CBool(ArrayGeneratori_Hyper(i - 1).bPresente) Then
                ' The Count check skips a page index that no longer exists, so a call that finds
                ' pages already removed does not fail.
                If tabStripHyper.TabPages.Count > (i - 1) Then
                    tabStripHyper.Controls.Remove(tabStripHyper.TabPages(i - 1))
                End If
            End If
        Next i

        bCbReadOnly = True
        bPermettiAggiungiElimina = True

        ' F3 starts visible but disabled and without a caption; the Enter handlers only change its
        ' visibility, not this state.
        With butF3
            .Visible = True
            .Enabled = False
            .Text = ""
        End With
        butConsumabili.Visible = True
        bAggiornamentoInCorso = True
        AggiuntaElementoInCorso = False

        LeggiFileTesti_Plasma_Hyper()
        ImportaFileFacUsr_Hyper()

        'cbTipoTorcia
        '-------------
        szSezione = "Tipo Torcia"
        ' Each generator's torch combo is filled from keys "00", "01", "02" and so on in the "Tipo
        ' Torcia" section of the INI file at szConfigFilePathHyper.
        For i = 1 To 4
            With cbTipoTorcia(i)
                .Items.Clear()
                wRead = 0
                Do
                    ' VB6.Format with "00" turns the counter into a two-digit key, so counter 7
                    ' reads key "07".
                    szChiave = VB6.Format(wRead, "00")
                    szStringa = Space(256)
                    ' rc is the number of characters copied. A missing key or an empty value (the
                    ' default is "") returns 0 and ends the list, so a gap in the key numbering
                    ' stops reading at that point.
                    rc = GetPrivateProfileString(szSezione, szChiave, szDefault, szStringa, 256, szConfigFilePathHyper)
                    If rc = 0 Then
                        ' When the list is complete, the item that matches the generator's stored
                        ' TipoTorcia is selected through GetIndexCombo. ArrayGeneratori_Hyper
                        ' starts at 0, hence i - 1.
                        .SelectedIndex = GetIndexCombo(cbTipoTorcia(i), ArrayGeneratori_Hyper(i - 1).TipoTorcia)
                        Exit Do
                    End If
                    ' The 256-space buffer is trimmed and its last character dropped before the
                    ' text is added; a trimmed buffer of 6 characters adds the first 5.
                    .Items.Add(VB.Left(Trim(szStringa), Len(Trim(szStringa)) - 1))
                    wRead = wRead + 1
                Loop
            End With
        Next i

        'Materiale
        '---------
        szSezione = "Materiali"
        ' Same read loop as the torch combos, on the "Materiali" section, selecting the
        ' generator's stored Materiale at the end.
        For i = 1 To 4
            With cbMateriale(i)
                .Items.Clear()
                wRead = 0
                Do
                    szChiave = VB6.Format(wRead, "00")
                    szStringa = Space(256)
                    rc = GetPrivateProfileString(szSezione, szChiave, szDefault, szStringa, 256, szConfigFilePathHyper)
                    If rc = 0 Then
                        .SelectedIndex = GetIndexCombo(cbMateriale(i), ArrayGeneratori_Hyper(i - 1).Materiale)
                        Exit Do
                    End If
                    .Items.Add(VB.Left(Trim(szStringa), Len(Trim(szStringa)) - 1))
                    wRead = wRead + 1
                Loop
            End With
        Next i
        ' The user and factory file paths are built and selected before the process list is
        ' exported and stored and the tables are read, in this order.
        CreaPathFileUsrFac_Hyper()

        SelezionaPathFileUsrFac_Plasma()

        EsportaProcessi_Hyper()
        MemorizzaListaProcessi_Hyper()
        LeggiFileTabelle_Hyper(True)

        ' Cleared after all loading, so values placed by initialisation do not count as pending
        ' changes.
        bDatiCambiati = False
        bAggiornamentoInCorso = False

    End Sub

    Private Sub frmPlasmaHyper_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim nIndex As Short

        ' bUnloading makes this run once. Closing the other forms below can bring control back
        ' here, and the flag set before the loop ends that second pass.
        If bUnloading = True Then
            Exit Sub
        End If
        bUnloading = True

        ' Closes open forms from the last down to index 1, leaving the first form opened. Counting
        ' down matters because each Close removes a form from OpenForms; counting up would skip
        ' forms.
        For nIndex = System.Windows.Forms.Application.OpenForms.Count - 1 To 1 Step -1
            System.Windows.Forms.Application.OpenForms.Item(nIndex).Close()
        Next nIndex

    End Sub

    Private Sub MSComm_OnComm(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MSComm.OnComm
        Dim szRisposta As String
        Dim cTime As Decimal

        ' Only comEvReceive does any work. All the other listed events, errors and line signals,
        ' have empty branches and are ignored.
        Select Case MSComm.CommEvent
            ' Occorrenza errore di trasmissione
            Case MSCommLib.CommEventConstants.comEventBreak
            Case MSCommLib.CommEventConstants.comEventFrame
            Case MSCommLib.CommEventConstants.comEventOverrun
            Case MSCommLib.CommEventConstants.comEventRxOver
            Case MSCommLib.CommEventConstants.comEventRxParity
            Case MSCommLib.CommEventConstants.comEventTxFull
            Case MSCommLib.CommEventConstants.comEventDCB
            Case MSCommLib.OnCommConstants.comEvCD
            Case MSCommLib.OnCommConstants.comEvCTS
            Case MSCommLib.OnCommConstants.comEvDSR
            Case MSCommLib.OnCommConstants.comEvRing

                ' Verifica buffer dati ricevuti completato
            Case MSCommLib.OnCommConstants.comEvReceive

                ' Recupera i dati dal buffer di ricezione del PLC remoto
                With tComandiDaInviare_Hyper
                    ' The whole receive buffer is read at once as one response string.
                    szRisposta = CStr(MSComm.Input)

                    ' A response that passes VerificaMsgDiRisposta is stored in the queue slot at
                    ' pToDo, with the receive time from ReadTimerMilliSec and status 3. pToDo
                    ' itself is not moved here.
                    If VerificaMsgDiRisposta(szRisposta) Then
                        .tComando(.pToDo).sRisposta = szRisposta
                        Call ReadTimerMilliSec(cTime)
                        .tComando(.pToDo).cTimeRX = cTime
                        .tComando(.pToDo).iStatus = 3
                    Else
                        ' A rejected response only updates the trace window, and only while it is
                        ' visible: its CRC counter text is raised by 1 and recoloured.
                        With frmTrace1
                            If .Visible Then
                                .txtCrc.Text = CStr(CDbl(.txtCrc.Text) + 1)
                                .txtCrc.BackColor = ColorTranslator.FromOle(255)
                                .txtCrc.ForeColor = ColorTranslator.FromOle(&H80000012)
                            End If
                        End With

                        szRisposta = CStr(MSComm.Input)
                    End If

                End With

                ' Verifica buffer trasmissione completato
            Case MSCommLib.OnCommConstants.comEvSend
            Case MSCommLib.OnCommConstants.comEvEOF

                ' Legge qualsiasi segnale errore/imprevisto dalla linea RS232
            Case MSCommLib.CommEventConstants.comEventCTSTO
            Case MSCommLib.CommEventConstants.comEventDSRTO
            Case 1005
            Case MSCommLib.CommEventConstants.comEventCDTO
        End Select

    End Sub

    Private Sub Picture1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Picture1.Click
        ' Clicking the picture turns tracing on when both debug and trace are off; when either is
        ' already on, the flags stay as they are.
        If bDebug = False And bTrace = False Then
            bDebug = False
            bTrace = True
        End If
        ' Toggles the trace window. Showing it makes it topmost; hiding it also hides the timing
        ' window and removes that window's topmost setting.
        If frmTrace1.Visible = False Then
            SetTopmostWindow(frmTrace1.Handle.ToInt32())
            frmTrace1.Visible = True
        Else
            frmTrace1.Visible = False
            If frmTiming1.Visible = True Then
                SetNoTopmostWindow(frmTiming1.Handle.ToInt32())
                frmTiming1.Visible = False
            End If
        End If

    End Sub

    Private Sub frmPlasmaHyper_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Integer division of KeyData by &H10000 keeps only the modifier bits: Shift gives 1,
        ' Control 2, Alt 4.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Select Case KeyCode
            Case System.Windows.Forms.Keys.F1
                butFactory_Click(butFactory, New System.EventArgs())
            Case System.Windows.Forms.Keys.F2
                butSalva_Click(butSalva, New System.EventArgs())
            Case System.Windows.Forms.Keys.F3
                KeyCode = 0
            Case System.Windows.Forms.Keys.F4
                ' Alt+F4 (Shift = 4) closes the form and then ends the whole program with End.
                If Shift = 4 Then
                    Close()
                    End
                End If

                ' F4 with no modifier opens the wear-parts dialog only while butConsumabili is
                ' visible; any other modifier does nothing.
                If butConsumabili.Visible And Shift = 0 Then
                    butPartiDiUsura_Click(butConsumabili, New System.EventArgs())
                Else
                    KeyCode = 0
                End If
            Case System.Windows.Forms.Keys.F5
                butTest_Click(butTest, New System.EventArgs())
            Case System.Windows.Forms.Keys.F6
                butWaterJet_Click(butWaterJet, New System.EventArgs())
            Case System.Windows.Forms.Keys.F7
                butOssiTaglio_Click(butOssiTaglio, New System.EventArgs())
            Case System.Windows.Forms.Keys.F8
                butWaterJet_Click(butWaterJet, New System.EventArgs())
            Case System.Windows.Forms.Keys.F9
            Case System.Windows.Forms.Keys.F10
                butInviaDati_Click(butInviaDati, New System.EventArgs())
        End Select
    End Sub

    ''' <summary>
    ''' Each combo in the cbTipoTorcia array sends its key-down to ComboWriteManage, with GetIndex
    ''' finding which member raised the event.
    ''' </summary>
    Private Sub cbTipoTorcia_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbTipoTorcia.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = cbTipoTorcia.GetIndex(eventSender)
        ComboWriteManage(cbTipoTorcia(Index), KeyCode, Shift)

    End Sub

    Private Sub cbTipoTorcia_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbTipoTorcia.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = cbTipoTorcia.GetIndex(eventSender)

        ' While bCbReadOnly is True, which InitAll_Hyper sets, typed characters are turned into
        ' Chr(0) and marked handled, so the combo text cannot be typed into.
        If bCbReadOnly = True Then
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub cbMateriale_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbMateriale.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = cbMateriale.GetIndex(eventSender)

        ComboWriteManage(cbMateriale(Index), KeyCode, Shift)

    End Sub

    Private Sub cbMateriale_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbMateriale.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = cbMateriale.GetIndex(eventSender)

        ' Same read-only gate as the torch combos.
        If bCbReadOnly = True Then
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub cbCorrente_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbCorrente.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = cbCorrente.GetIndex(eventSender)

        ComboWriteManage(cbCorrente(Index), KeyCode, Shift)

    End Sub

    Private Sub cbCorrente_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbCorrente.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = cbCorrente.GetIndex(eventSender)

        ' Same read-only gate as the torch combos.
        If bCbReadOnly = True Then
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub cbTipoGas_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbTipoGas.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = cbTipoGas.GetIndex(eventSender)

        ComboWriteManage(cbTipoGas(Index), KeyCode, Shift)

    End Sub

    Private Sub cbTipoGas_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbTipoGas.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = cbTipoGas.GetIndex(eventSender)

        ' Same read-only gate as the torch combos.
        If bCbReadOnly = True Then
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub cbSpessore_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbSpessore.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = cbSpessore.GetIndex(eventSender)

        ComboWriteManage(cbSpessore(Index), KeyCode, Shift)

    End Sub

    Private Sub cbSpessore_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbSpessore.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = cbSpessore.GetIndex(eventSender)

        ' Same read-only gate as the torch combos.
        If bCbReadOnly = True Then
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub cbCorrente_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCorrente.Enter
        Dim Index As Short = cbCorrente.GetIndex(eventSender)
        Dim szInputVar1, szInputVar2 As String
        szInputVar1 = ""
        szInputVar2 = ""

        ' Sets the shared section name and active combo to this current combo, and enables
        ' butConsumabili, which the other Enter handlers do not do.
        szComboBOX = "Correnti"
        cbAttiva = cbCorrente(Index)

        butF3.Visible = True
        butConsumabili.Enabled = True
    End Sub

    Private Sub cbMateriale_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbMateriale.Enter
        Dim Index As Short = cbMateriale.GetIndex(eventSender)

        ' Material and torch combos clear szComboBOX but leave cbAttiva unchanged, so cbAttiva
        ' still points to the last current, thickness or gas combo entered.
        szComboBOX = ""
        butF3.Visible = True

        butConsumabili.Visible = True
    End Sub

    Private Sub cbSpessore_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbSpessore.Enter
        Dim Index As Short = cbSpessore.GetIndex(eventSender)
        Dim szInputVar1, szInputVar2 As String
        szInputVar1 = ""
        szInputVar2 = ""

        ' Records the thickness section and combo in the shared szComboBOX and cbAttiva.
        szComboBOX = "Spessori"
        cbAttiva = cbSpessore(Index)

        butF3.Visible = True

        butConsumabili.Visible = True
    End Sub

    Private Sub cbTipoGas_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbTipoGas.Enter
        Dim Index As Short = cbTipoGas.GetIndex(eventSender)
        Dim szInputVar1, szInputVar2 As String
        szInputVar1 = ""
        szInputVar2 = ""

        ' Records the gas-type section and combo in the shared szComboBOX and cbAttiva.
        szComboBOX = "Tipi Di Gas"
        cbAttiva = cbTipoGas(Index)

        butF3.Visible = True

        butConsumabili.Visible = True
    End Sub

    Private Sub cbTipoTorcia_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbTipoTorcia.Enter
        Dim Index As Short = cbTipoTorcia.GetIndex(eventSender)

        szComboBOX = ""
        butF3.Visible = True

        butConsumabili.Visible = True
    End Sub

    Private Sub txtAltezzaSfondamento_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaSfondamento.TextChanged
        Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)
        ' Each edit recolours the field through CheckAndSetForeColor_Hyper, with a fixed number
        ' that differs for each field type.
        Call CheckAndSetForeColor_Hyper(txtAltezzaSfondamento(Index), 7)
    End Sub

    Private Sub txtAltezzaSfondamento_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaSfondamento.Enter
        Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)

        szComboBOX = ""
        butF3.Visible = True
        butConsumabili.Visible = True
    End Sub

    Private Sub txtAltezzaSfondamento_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAltezzaSfondamento.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)

        ' When editing is not allowed, SuppressKeyPress blocks the key and the KeyPress that would
        ' follow it, so the text cannot change.
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
            Exit Sub
        End If

    End Sub

    Private Sub txtAltezzaSfondamento_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAltezzaSfondamento.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)

        ' TxtFieldCharManage_Hyper receives the character code and the field. If the code is 0
        ' afterwards, the character is marked handled and discarded.
        Call TxtFieldCharManage_Hyper(KeyAscii, txtAltezzaSfondamento(Index))

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
            Exit Sub
        End If
    End Sub

    Private Sub txtAltezzaSfondamento_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaSfondamento.Leave
        Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)
        ' An empty field becomes "0" when focus leaves it. This also raises TextChanged, so the
        ' field is recoloured.
        If txtAltezzaSfondamento(Index).Text = "" Then
            txtAltezzaSfondamento(Index).Text = "0"
        End If

    End Sub

    Private Sub txtAltezzaTaglio_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTaglio.TextChanged
        Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)
        ' Recolours the cutting-height field through CheckAndSetForeColor_Hyper on every edit.
        Call CheckAndSetForeColor_Hyper(txtAltezzaTaglio(Index), 5)
    End Sub

    Private Sub txtAltezzaTaglio_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTaglio.Enter
        Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)

        szComboBOX = ""
        butF3.Visible = True
        butConsumabili.Visible = True
    End Sub

    Private Sub txtAltezzaTaglio_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAltezzaTaglio.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)

        ' Same editing gate as the piercing-height field.
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
            Exit Sub
        End If


    End Sub

    Private Sub txtAltezzaTaglio_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAltezzaTaglio.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)

        ' Characters are filtered by TxtFieldCharManage_Hyper; a code of 0 afterwards discards the
        ' keystroke.
        Call TxtFieldCharManage_Hyper(KeyAscii, txtAltezzaTaglio(Index))

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
            Exit Sub
        End If
    End Sub

    Private Sub txtAltezzaTaglio_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTaglio.Leave
        Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)
        ' An empty cutting-height field is set to "0" on leave.
        If txtAltezzaTaglio(Index).Text = "" Then
            txtAltezzaTaglio(Index).Text = "0"
        End If

    End Sub

    Private Sub txtAltezzaTrasferimento_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTrasferimento.TextChanged
        Dim Index As Short = txtAltezzaTrasferimento.GetIndex(eventSender)
        ' Recolours the transfer-height field on every edit.
        Call CheckAndSetForeColor_Hyper(txtAltezzaTrasferimento(Index), 6)
    End Sub

    Private Sub txtAltezzaTrasferimento_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTrasferimento.Enter
        Dim Index As Short = txtAltezzaTrasferimento.GetIndex(eventSender)

        szComboBOX = ""
        butF3.Visible = True
        butConsumabili.Visible = True
    End Sub

    Private Sub txtAltezzaTrasferimento_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAltezzaTrasferimento.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtAltezzaTrasferimento.GetIndex(eventSender)

        ' Same editing gate as the other numeric fields.
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
            Exit Sub
        End If


    End Sub

    Private Sub txtAltezzaTrasferimento_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAltezzaTrasferimento.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtAltezzaTrasferimento.GetIndex(eventSender)

        Call TxtFieldCharManage_Hyper(KeyAscii, txtAltezzaTrasferimento(Index))

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
            Exit Sub
        End If
    End Sub

    Private Sub txtAltezzaTrasferimento_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTrasferimento.Leave
        Dim Index As Short = txtAltezzaTrasferimento.GetIndex(eventSender)
        ' An empty transfer-height field is set to "0" on leave.
        If txtAltezzaTrasferimento(Index).Text = "" Then
            txtAltezzaTrasferimento(Index).Text = "0"
        End If

    End Sub

    Private Sub txtCorrenteArco_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCorrenteArco.TextChanged
        Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)
        ' Recolours the arc-current field on every edit.
        Call CheckAndSetForeColor_Hyper(txtCorrenteArco(Index), 9)
    End Sub

    Private Sub txtCorrenteArco_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCorrenteArco.Enter
        Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)

        szComboBOX = ""
        butF3.Visible = True
        butConsumabili.Visible = True
    End Sub

    Private Sub txtCorrenteArco_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtCorrenteArco.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)

        ' Same editing gate as the other numeric fields.
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
            Exit Sub
        End If

    End Sub

    Private Sub txtCorrenteArco_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCorrenteArco.Leave
        Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)
        ' An empty arc-current field is set to "0" on leave.
        If txtCorrenteArco(Index).Text = "" Then
            txtCorrenteArco(Index).Text = "0"
        End If

    End Sub

    Private Sub txtCorrenteArco_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtCorrenteArco.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)

        Call TxtFieldCharManage_Hyper(KeyAscii, txtCorrenteArco(Index))


        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
            Exit Sub
        End If
    End Sub

    Private Sub txtCorrenteSpigolo_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCorrenteSpigolo.TextChanged
        Dim Index As Short = txtCorrenteSpigolo.GetIndex(eventSender)
        ' Recolours the corner-current field on every edit.
        Call CheckAndSetForeColor_Hyper(txtCorrenteSpigolo(Index), 10)
    End Sub

    Private Sub txtCorrenteSpigolo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCorrenteSpigolo.Enter
        Dim Index As Short = txtCorrenteSpigolo.GetIndex(eventSender)

        szComboBOX = ""
        butF3.Visible = True
        butConsumabili.Visible = True
    End Sub

    Private Sub txtCorrenteSpigolo_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtCorrenteSpigolo.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtCorrenteSpigolo.GetIndex(eventSender)

        ' Same editing gate as the other numeric fields.
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
            Exit Sub
        End If

    End Sub

    Private Sub txtCorrenteSpigolo_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCorrenteSpigolo.Leave
        Dim Index As Short = txtCorrenteSpigolo.GetIndex(eventSender)
        ' An empty corner-current field is set to "0" on leave.
        If txtCorrenteSpigolo(Index).Text = "" Then
            txtCorrenteSpigolo(Index).Text = "0"
        End If
    End Sub

    Private Sub txtCorrenteSpigolo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtCorrenteSpigolo.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtCorrenteSpigolo.GetIndex(eventSender)

        Call TxtFieldCharManage_Hyper(KeyAscii, txtCorrenteSpigolo(Index))

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' A click or a Return key opens process selection. Because KeyPress discards every character,
    ''' this field changes only through SelezionaProcesso_Hyper.
    ''' </summary>
    Private Sub txtFunzioneH_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFunzioneH.Click
        SelezionaProcesso_Hyper()
    End Sub

    Private Sub txtFunzioneH_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtFunzioneH.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        If KeyCode = System.Windows.Forms.Keys.Return Then
            SelezionaProcesso_Hyper()
        Else
            KeyCode = 0
        End If

    End Sub

    Private Sub txtFunzioneH_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtFunzioneH.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        ' Every typed character is replaced by Chr(0) and marked handled, so the field cannot be
        ' edited by typing.
        KeyAscii = 0

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
            Exit Sub
        End If
    End Sub

    Private Sub txtGas1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtGas1.TextChanged
        Dim Index As Short = txtGas1.GetIndex(eventSender)
        ' Recolours the gas field on every edit, in the same way as the other numeric fields.
        Call CheckAndSetForeColor_Hyper(txtGas1(Index), 13)
    End Sub

    Private Sub txtGas1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtGas1.Enter
        Dim Index As Short = txtGas1.GetIndex(eventSender)

        szComboBOX = ""
        butF3.Visible = True
        butConsumabili.Visible = True
    End Sub

    Private Sub txtGas1_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtGas1.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtGas1.GetIndex(eventSender)
        ' Same editing gate as the other numeric fields: with bPermettiModificaDati False the key
        ' is suppressed before KeyPress.
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
            Exit Sub
        End If

    End Sub

End Class
