' Runs a Windows form for a thermal cutting generator: it fills per-generator tabs with cut
' parameters from the USR process tables and keeps edits in text boxes in line with those tables.
' It also reads generator replies from a serial port and matches them to the queued command at
' pointer pToDo. InitAll_Thermal must run before the form loads, because it resets diagnostics,
' builds the CRC table and reads the FAC and USR files. Load then shows the stored parameters.
' Activated repeats the display whenever bInitInCorso_T is False. The shared flags
' bAggiornamentoInCorso and bCbReadOnly separate programmatic updates from user input.
Option Compare Text
Option Strict Off
Option Explicit On
Partial Friend Class frmThermal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes the cut-type combo reject typing while Generali.bCbReadOnly is True. Each typed
    ''' character is turned into Chr(0) and marked Handled, so the combo text can only change by
    ''' picking from the list.
    ''' </summary>
    Private Sub cbTipoTaglio_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbTipoTaglio.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = cbTipoTaglio.GetIndex(eventSender)
        If Generali.bCbReadOnly = True Then
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Runs every time the form becomes active. If the form has a window handle, it makes the form
    ''' topmost and moves it back to the location saved in ThermalGenerali.nPointThermal, first
    ''' stored in Load. While bInitInCorso_T is True, this handler only does those window steps and
    ''' skips the database display.
    ''' </summary>
    Private Sub frmPlasmaThermal_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        If Not Me.Handle.ToInt32() = 0 Then
            Generali.SetTopmostWindow(Me.Handle.ToInt32())
            Me.Location = ThermalGenerali.nPointThermal
        End If
        '***********************************************
        '**    visualizzazione parametri da DB
        '***********************************************
        If bInitInCorso_T = False Then
            ShowSwVersion_Thermal()
            labModello.Text = tDbThermalCUT.USR.sDbName(3)
            ' Under Option Compare Text these string comparisons ignore case, so "yes", "Si" or
            ' "SI" also enable the button. Any other value, including an empty string, disables
            ' it.
            If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then
                butOssiTaglio.Enabled = True
            Else
                butOssiTaglio.Enabled = False
            End If
            If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then
                butWaterJet.Enabled = True
            Else
                butWaterJet.Enabled = False
            End If
            bApertoForm = False
            ' IndexGeneratoreAttuale is 1-based and tab indexes are 0-based. For example,
            ' generator 2 selects tab 1. DoEvents lets the tab change paint before the handler
            ' returns.
            AttivaTabStop_Thermal(IndexGeneratoreAttuale)
            tabStripThermal.SelectedIndex = IndexGeneratoreAttuale - 1
            System.Windows.Forms.Application.DoEvents()
        End If
    End Sub
    ''' <summary>
    ''' bApertoForm is True while the form is inactive and is set back to False in Activated.
    ''' </summary>
    Private Sub frmPlasmaThermal_Deactivate(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Deactivate
        bApertoForm = True
    End Sub
    ''' <summary>
    ''' Builds the form on first load. It positions the form and saves that point, removes tabs for
    ''' generators that are not present, sets the progress bar and status colours, and sets unit
    ''' labels to inch or metric. It then shows the stored process of the current generator. The
    ''' circular buffer is set up only when communications are configured.
    ''' </summary>
    Private Sub frmPlasmaThermal_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim nNumUnita As Short

        ' In the emulator the form is centred on a fixed 1024x768 area. For example, a form 800
        ' wide gets Left = (1024 - 800) / 2 = 112.
        If Utility.IsEmulator Then
            Me.Left = (1024 - Me.Size.Width) / 2
            Me.Top = (768 - Me.Size.Height) / 2
        End If

        ' Saved here so that Activated can put the form back at this point each time it is
        ' reactivated.
        ThermalGenerali.nPointThermal = Me.Location

        LeggiFileTesti_Plasma_Thermal()

        ' Stays True until ClearAllField_Thermal has run, so handlers that test it treat the tab
        ' selection and field clearing as programmatic.
        bAggiornamentoInCorso = True
        tabStripThermal.SelectedIndex = Generali.IndexGeneratoreAttuale - 1
        System.Windows.Forms.Application.DoEvents()

        Dim nNumGenerators As Short = 4

        Dim result As Boolean
        Dim nIdProcesso As ThermalGestioneTabelle.DATI_PROCESSI_ID_T
        Dim nLastIndex As Short
        Dim lIndexProcesso As Short

        With tDbThermalFULL.USR
            labTitolo.Text = "ThermaDyne - CutChar Rev " & .sRevision(3) & "." & .sRevision(4) & "." & .sRevision(5)
        End With

        ' Goes from generator 4 down to 1 so that removing a page does not shift the index of
        ' pages still to be checked. For example, with four tabs and generators 2 and 4 missing,
        ' index 3 is removed first, then index 1. A page is removed only if that index still
        ' exists.
        For nNumUnita = nNumGenerators To 1 Step -1
            If ArrayGeneratori_Thermal(nNumUnita - 1).bPresente = False Then
                If tabStripThermal.TabPages.Count > nNumUnita - 1 Then
                    tabStripThermal.Controls.Remove(tabStripThermal.TabPages.Item(nNumUnita - 1))
                End If
            End If
        Next

        ' The progress bar is placed over the status strip, just right of item 0, and inset by 3
        ' pixels at top and bottom. Its range is 0 to 225. The receive handler moves it forward as
        ' queued commands are answered.
        With stbPlasmaThermal
            .AutoSize = False

            progBarLoader.Visible = True
            progBarLoader.Top = .Top + 3
            progBarLoader.Left = .Left + .Items(0).Width + 4
            progBarLoader.Width = 196
            progBarLoader.Height = .Height - 6
            progBarLoader.Maximum = 225
            progBarLoader.Minimum = 0
            progBarLoader.Value = 0
        End With

        ' Coral marks an error state. The normal colour is taken from the status item's current
        ' back colour, so it can be restored later.
        ThermalGenerali.mFormBackColorError = System.Drawing.Color.Coral
        ThermalGenerali.mFormBackColorNormal = Generali.frmPlasmaThermal1.stbPlasmaThermal.Items(0).BackColor
        Generali.frmPlasmaThermal1.stbPlasmaThermal.Items(0).BackColor = ThermalGenerali.mFormBackColorNormal

        ClearAllField_Thermal()


        bAggiornamentoInCorso = False

        ' Sets the unit labels for each remaining tab. The label arrays are 1-based, so tab 0 uses
        ' label 1. bInch selects inch/psi/GPH; otherwise mm/bar/LPO is used.
        For nNumUnita = 0 To tabStripThermal.TabPages.Count - 1
            If bInch Then
                labInchMm(nNumUnita + 1).Text = "inch"
                labGasPreflusso(nNumUnita + 1).Text = "psi"
                labGasTaglio(nNumUnita + 1).Text = "psi"
                labGasSchermo(nNumUnita + 1).Text = "GPH"
            Else
                labInchMm(nNumUnita + 1).Text = "mm"
                labGasPreflusso(nNumUnita + 1).Text = "bar"
                labGasTaglio(nNumUnita + 1).Text = "bar"
                labGasSchermo(nNumUnita + 1).Text = "LPO"
            End If
        Next

        ' sFunzioneH holds the process number last used by the current generator as text. An empty
        ' value skips the display. A non-numeric value would make CShort throw.
        If ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sFunzioneH <> "" Then
            nLastIndex = CShort(ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sFunzioneH)
            result = ThermalGestioneTabelle.LoadProcessParametersCutUSR_Thermal(nLastIndex, nIdProcesso, lIndexProcesso)
            If result = True Then
                ShowParametriPlasma_Thermal(nIdProcesso, True)
                ThermalGestioneTabelle.VerificaSeDatiSonoCambiatiSettaColore_Thermal()
            Else
                ' If the process can't be loaded, the fields are cleared and the materials list is
                ' refilled inside the update flag, so these changes count as programmatic rather
                ' than user edits.
                bAggiornamentoInCorso = True
                ClearAllField_Thermal()
                UpdateMateriali_Thermal()
                bAggiornamentoInCorso = False
            End If
        End If

        ' The circular buffer is set up only when both communications are configured and the
        ' full-database option is present.
        If (bComunicazioniConfigurate And bOpzDbtFullPresente) = True Then

            InitBufferCircolare_Thermal()

        End If
    End Sub
    ''' <summary>
    ''' Resets all generator state and reloads the databases. It clears diagnostics for 4 generators
    ''' with 3 devices each, clears the purge and initialised flags, and sets the serial state
    ''' machine to 0. It builds the CRC table before any reply is checked, reads the FAC file and
    ''' then the USR file, and loads CUT and MARK processes for both. It then stores the process
    ''' list and exports it.
    ''' </summary>
    Public Sub InitAll_Thermal()
        Dim I, U As Short

        bApertoForm = False
        bInitInCorso_T = False
        sSeparatore_T = ""
        For I = 0 To 3
            For U = 0 To 2
                With tDiagDaGen_T(I).tDevice(U)
                    .bDatiPronti = False
                    .tFaultStatus.nFaultStatus = 0
                    .tFaultStatus.nFaultParameters = 0
                    .tFaultStatus.nLastFaultStatus = 0
                    .tFaultStatus.nLastFaultParameters = 0
                    .tFaultStatus.sErrTitle = ""
                    .tFaultStatus.sMsg = ""
                End With
            Next
        Next
        For I = 1 To 4
            ThermalGenerali.bPurgingInCorso_T(I) = False
        Next

        ' Serial state 0 is the starting state. The receive handler moves the progress bar only in
        ' states 3 and 4.
        nStatoSeriale_Thermal = 0
        ' The CRC table has to exist before CheckIntegritaMsgRicevuto_Thermal checks any received
        ' frame.
        CRCTableInit_Thermal()

        For I = 1 To 4
            ArrayGeneratori_Thermal(I - 1).bInizializzato = False
        Next I

        ' Combos start read-only, so their KeyPress handlers drop every typed character until this
        ' flag is cleared.
        bCbReadOnly = True
        Generali.bPermettiAggiungiElimina = False
        Generali.AggiuntaElementoInCorso = False

        ' The file paths have to be built before the FAC and USR files are read. Both files are
        ' read before their process tables are loaded.
        CreaPathFileUsrFac_Thermal()
        ThermalGestioneTabelle.LeggiFileFacUsr_Thermal(ThermalGestioneTabelle.tDbThermalFULL.FAC, True)
        ThermalGestioneTabelle.LeggiFileFacUsr_Thermal(ThermalGestioneTabelle.tDbThermalFULL.USR, False)
        ThermalGestioneTabelle.LoadDbProcessiFacUsr_CUT_Thermal(True)
        ThermalGestioneTabelle.LoadDbProcessiFacUsr_CUT_Thermal(False)

        ThermalGestioneTabelle.LoadDbProcessiFacUsr_MARK_Thermal(True)
        ThermalGestioneTabelle.LoadDbProcessiFacUsr_MARK_Thermal(False)

        ThermalGenerali.MemorizzaListaProcessi_Thermal()

        ThermalGestioneTabelle.EsportaProcessi_Thermal()
        ' Cleared after the load and export, so data that was just read does not count as changed.
        Generali.bDatiCambiati = False

        bAggiornamentoInCorso = False

    End Sub
    ''' <summary>
    ''' A mouse press on the form background releases mouse capture and then sends a message to this
    ''' form's own handle through Generali.SendMessage.
    ''' </summary>
    Private Sub frmPlasmaThermal_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = eventArgs.X
        Dim Y As Single = eventArgs.Y

        Generali.ReleaseCapture()
        Generali.SendMessage(Me.Handle.ToInt32(), &HA1, 2, 0)

    End Sub
    ''' <summary>
    ''' bUnloading makes this run only once, even if closing other forms raises this event again. It
    ''' closes every open form except the one at index 0.
    ''' </summary>
    Private Sub frmPlasmaThermal_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If bUnloading = False Then
            Dim II As Short

            bUnloading = True

            ' Goes backwards because each Close removes its form from OpenForms. Counting up would
            ' skip forms.
            For II = (System.Windows.Forms.Application.OpenForms.Count - 1) To 1 Step -1
                Dim objForm As System.Windows.Forms.Form = System.Windows.Forms.Application.OpenForms.Item(II)
                objForm.Close()
            Next
        End If
    End Sub
    Private sRxBuffer_Thermal As String ' Bytes of the reply being received, kept between OnComm events.
    ''' <summary>
    ''' Handles serial port events, and only the receive event does any work. Characters are added
    ''' to sRxBuffer_Thermal one at a time. After each one, the buffer is tested as a complete 8-,
    ''' 10- or 9-byte frame. A frame that matches and passes the integrity check is stored as the
    ''' reply of the command at pToDo and passed to VisualizzaDatiRicevuti_Thermal.
    ''' </summary>
    Private Sub MSComm_OnComm(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MSComm.OnComm
        Dim I As Short
        Dim t1 As Decimal

        Dim STimer As Long
        Dim ValidoLetto As String
        Static BusyEvents As Boolean

        ' The static BusyEvents flag makes a re-entrant call return at once. The running call's
        ' While loop reads any bytes that arrive meanwhile.
        If BusyEvents = True Then Exit Sub
        BusyEvents = True

        Select Case MSComm.CommEvent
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
            Case MSCommLib.OnCommConstants.comEvReceive
                Const RX_DATA_SIZE_MARK_4_BYTES = 8
                Const RX_DATA_SIZE_MARK_6_BYTES = 10
                Const RX_DATA_SIZE_MARK_5_BYTES = 9
                Dim RxPeriodicoType4 As String
                Dim nSizeRxSts As Short

                ' InputLen = 1 makes each Input call return a single character, so the frame
                ' length can be checked after every character.
                MSComm.InputLen = 1
                While MSComm.InBufferCount > 0
                    sRxBuffer_Thermal = sRxBuffer_Thermal + MSComm.Input
                    ' An 8-byte frame needs three things (Mid is 1-based): byte 3 equal to the
                    ' frame length 8, byte 8 equal to 3, and byte 4 equal to 2. If byte 3 or the
                    ' last byte does not match, the buffer is kept so it can still become a 9- or
                    ' 10-byte frame. If those match but byte 4 is wrong, the buffer is cleared.
                    nSizeRxSts = RX_DATA_SIZE_MARK_4_BYTES
                    If Len(sRxBuffer_Thermal) = nSizeRxSts Then
                        If Asc(Mid(sRxBuffer_Thermal, 3, 1)) = nSizeRxSts Then
                            If Asc(Mid(sRxBuffer_Thermal, nSizeRxSts, 1)) = 3 Then
                                If Asc(Mid(sRxBuffer_Thermal, 4, 1)) = 2 Then
                                    ' Copies the frame into nRecByte, where byte 1 of the string
                                    ' goes to index 0. The integrity check and the display routine
                                    ' use this array.
                                    ReDim nRecByte(nSizeRxSts - 1)
                                    For I = 0 To nSizeRxSts - 1
                                        nRecByte(I) = Asc(Mid(sRxBuffer_Thermal, I + 1, 1))
                                    Next I
                                    If CheckIntegritaMsgRicevuto_Thermal(nRecByte) Then
                                        With tComandiDaInviare_Thermal
                                            ' Encoding.Unicode reads the bytes as UTF-16 pairs, so
                                            ' the 8 received bytes are stored as a 4-character
                                            ' reply string.
                                            .tComando(.pToDo).sRisposta = System.Text.Encoding.Unicode.GetString(nRecByte)
                                            ' STimer starts from t1, which is 0. The value left in
                                            ' STimer after ReadTimerMilliSec is stored as the
                                            ' receive time. iStatus 3 marks the command at pToDo
                                            ' as answered.
                                            STimer = t1
                                            ReadTimerMilliSec(STimer)
                                            t1 = STimer
                                            .tComando(.pToDo).cTimeRX = t1
                                            .tComando(.pToDo).iStatus = 3
                                            ' Only for this 8-byte frame, and only in serial
                                            ' states 3 or 4, the progress bar shows how many
                                            ' commands are done. For example, with Maximum 225 and
                                            ' 10 commands still present, Value becomes 225 - 10 +
                                            ' 1 = 216. It is not changed once it reaches Maximum.
                                            If nStatoSeriale_Thermal = 3 Or nStatoSeriale_Thermal = 4 Then
                                                With progBarLoader
                                                    If .Visible = True And .Value < .Maximum Then
                                                        .Value = .Maximum - tComandiDaInviare_Thermal.nComandiPresenti + 1
                                                    End If
                                                End With
                                            End If
                                        End With
                                        ValidoLetto = VisualizzaDatiRicevuti_Thermal(nRecByte)
                                        sRxBuffer_Thermal = ""
                                    Else
                                        ' When the integrity check fails, the frame is dropped. If
                                        ' the trace window is open, its CRC error counter goes up
                                        ' by one and its back colour is set to OLE &HFF. The
                                        ' counter text must be numeric for CDbl to succeed.
                                        With frmTrace1
                                            If .Visible = True Then
                                                .txtCrc.Text = CStr(CDbl(.txtCrc.Text) + 1)
                                                .txtCrc.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                                                .txtCrc.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
                                            End If
                                        End With
                                        sRxBuffer_Thermal = ""
                                    End If
                                Else
                                    sRxBuffer_Thermal = ""
                                End If
                            End If
                        End If
                    End If

                    ' A 10-byte frame uses the same rules as the 8-byte one, but byte 3 must be 10
                    ' and byte 4 must be 5. It is tested when the buffer reaches 10 bytes. For
                    ' example, at 8 bytes its byte 3 is 10, not 8, so the buffer is kept until
                    ' then.
                    nSizeRxSts = RX_DATA_SIZE_MARK_6_BYTES
                    If Len(sRxBuffer_Thermal) = nSizeRxSts Then
                        If Asc(Mid(sRxBuffer_Thermal, 3, 1)) = nSizeRxSts Then
                            If Asc(Mid(sRxBuffer_Thermal, nSizeRxSts, 1)) = 3 Then
                                If Asc(Mid(sRxBuffer_Thermal, 4, 1)) = 5 Then
                                    ReDim nRecByte(nSizeRxSts - 1)
                                    For I = 0 To nSizeRxSts - 1
                                        nRecByte(I) = Asc(Mid(sRxBuffer_Thermal, I + 1, 1))
                                    Next I
                                    If CheckIntegritaMsgRicevuto_Thermal(nRecByte) Then
                                        With tComandiDaInviare_Thermal
                                            .tComando(.pToDo).sRisposta = System.Text.Encoding.Unicode.GetString(nRecByte)
                                            STimer = t1
                                            ReadTimerMilliSec(STimer)
                                            t1 = STimer
                                            .tComando(.pToDo).cTimeRX = t1
                                            .tComando(.pToDo).iStatus = 3
                                        End With
                                        ValidoLetto = VisualizzaDatiRicevuti_Thermal(nRecByte)
                                        sRxBuffer_Thermal = ""
                                    Else
                                        With frmTrace1
                                            If .Visible = True Then
                                                .txtCrc.Text = CStr(CDbl(.txtCrc.Text) + 1)
                                                .txtCrc.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                                                .txtCrc.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
                                            End If
                                        End With
                                        sRxBuffer_Thermal = ""
                                    End If
                                Else
                                    sRxBuffer_Thermal = ""
                                End If
                            End If
                        End If
                    End If

                    ' A 9-byte frame needs byte 3 equal to 9 and byte 9 equal to 3. Byte 4 may be
                    ' 133 or 130. At 8 bytes its byte 3 is 9, not 8, so the buffer is kept until
                    ' the ninth byte arrives.
                    nSizeRxSts = RX_DATA_SIZE_MARK_5_BYTES
                    If Len(sRxBuffer_Thermal) = nSizeRxSts Then
                        If Asc(Mid(sRxBuffer_Thermal, 3, 1)) = nSizeRxSts Then
                            If Asc(Mid(sRxBuffer_Thermal, nSizeRxSts, 1)) = 3 Then
                                If Asc(Mid(sRxBuffer_Thermal, 4, 1)) = 133 Or Asc(Mid(sRxBuffer_Thermal, 4, 1)) = 130 Then
                                    ReDim nRecByte(nSizeRxSts - 1)
                                    For I = 0 To nSizeRxSts - 1
                                        nRecByte(I) = Asc(Mid(sRxBuffer_Thermal, I + 1, 1))
                                    Next I
                                    If CheckIntegritaMsgRicevuto_Thermal(nRecByte) Then
                                        With tComandiDaInviare_Thermal
                                            .tComando(.pToDo).sRisposta = System.Text.Encoding.Unicode.GetString(nRecByte)
                                            STimer = t1
                                            ReadTimerMilliSec(STimer)
                                            t1 = STimer
                                            .tComando(.pToDo).cTimeRX = t1
                                            .tComando(.pToDo).iStatus = 3
                                        End With
                                        ValidoLetto = VisualizzaDatiRicevuti_Thermal(nRecByte)
                                        sRxBuffer_Thermal = ""
                                    Else
                                        With frmTrace1
                                            If .Visible = True Then
                                                .txtCrc.Text = CStr(CDbl(.txtCrc.Text) + 1)
                                                .txtCrc.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                                                .txtCrc.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
                                            End If
                                        End With
                                        sRxBuffer_Thermal = ""
                                    End If
                                Else
                                    sRxBuffer_Thermal = ""
                                End If
                            End If
                        End If
                    End If
                    ' Anything longer than the largest frame (10) matched no pattern and is
                    ' discarded. A buffer that failed its integrity check is already cleared where
                    ' the check fails.
                    If Len(sRxBuffer_Thermal) > RX_DATA_SIZE_MARK_6_BYTES Then
                        sRxBuffer_Thermal = ""
                    End If
                End While
            Case MSCommLib.OnCommConstants.comEvSend
            Case MSCommLib.OnCommConstants.comEvEOF
            Case MSCommLib.CommEventConstants.comEventCTSTO
            Case MSCommLib.CommEventConstants.comEventDSRTO
            Case 1005
            Case MSCommLib.CommEventConstants.comEventCDTO
        End Select
        BusyEvents = False
    End Sub

    ''' <summary>
    ''' Turns on trace mode if neither debug nor trace is set, then shows or hides the trace window.
    ''' Showing it makes it topmost. Hiding it also hides the timing window, if that is visible, and
    ''' removes the trace window's topmost setting.
    ''' </summary>
    Private Sub Picture1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Picture1.Click

        If Not bDebug And Not bTrace Then bDebug = False : bTrace = True
        If Not frmTrace1.Visible Then
            Generali.SetTopmostWindow(Generali.frmTrace1.Handle.ToInt32())
            frmTrace1.Visible = True
        Else
            frmTrace1.Visible = False
            If frmTiming1.Visible = True Then
                Generali.SetNoTopmostWindow(Generali.frmTrace1.Handle.ToInt32())
                frmTiming1.Visible = False
            End If
        End If

    End Sub
    ''' <summary>
    ''' Maps function keys to the form's buttons by calling their Click handlers directly. F2, F3
    ''' and F9 do nothing.
    ''' </summary>
    Private Sub frmPlasmaThermal_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        Select Case KeyCode
            Case System.Windows.Forms.Keys.F1
                butFactory_Click(butFactory, New System.EventArgs())
            Case System.Windows.Forms.Keys.F2

            Case System.Windows.Forms.Keys.F3

            Case System.Windows.Forms.Keys.F4

                ' KeyData \ &H10000 leaves only the modifier bits, so this is true only for Alt+F4
                ' with no other modifier. The form is closed and End then stops the whole program.
                If Shift = vbAltMask Then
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

    ''' <summary>
    ''' Key handling for the material combos is passed to Generali.ComboWriteManage, together with
    ''' the modifier bits taken from KeyData.
    ''' </summary>
    Private Sub cbMateriale_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbMateriale.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = cbMateriale.GetIndex(eventSender)
        Generali.ComboWriteManage(cbMateriale(Index), KeyCode, Shift)
    End Sub

    ''' <summary>
    ''' Same read-only rule as the cut-type combo: while bCbReadOnly is True, every typed character
    ''' is cancelled.
    ''' </summary>
    Private Sub cbMateriale_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbMateriale.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = cbMateriale.GetIndex(eventSender)
        If Generali.bCbReadOnly = True Then
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The thickness combos use the same KeyDown and KeyPress handling as the material combos.
    ''' </summary>
    Private Sub cbSpessore_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbSpessore.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = cbSpessore.GetIndex(eventSender)
        Generali.ComboWriteManage(cbSpessore(Index), KeyCode, Shift)
    End Sub

    Private Sub cbSpessore_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbSpessore.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = cbSpessore.GetIndex(eventSender)
        If Generali.bCbReadOnly = True Then
            KeyAscii = 0
        End If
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
    Private Sub txtAltezzaSfondamento_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaSfondamento.TextChanged
        Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)
        Dim bOkForeColor As Boolean

        ' Runs on every text change, including programmatic ones. CheckAndSetForeColor_Thermal
        ' sets the field's fore colour, and Leave later reads that colour to decide whether to
        ' save the field.
        bOkForeColor = ThermalGenerali.CheckAndSetForeColor_Thermal(txtAltezzaSfondamento(Index))
        If bOkForeColor = True And bAggiornamentoInCorso = False Then
        End If
    End Sub
    Private Sub txtAltezzaSfondamento_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAltezzaSfondamento.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)
        ' While bPermettiModificaDati is False, SuppressKeyPress stops the key from producing a
        ' character, so the field can't be edited from the keyboard.
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
        Else
        End If
    End Sub
    Private Sub txtAltezzaSfondamento_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAltezzaSfondamento.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)
        ' TxtFieldCharManage_Thermal decides what character is accepted. Whatever KeyAscii holds
        ' after the call is written back, and 0 cancels the key.
        ThermalGenerali.TxtFieldCharManage_Thermal(KeyAscii, txtAltezzaSfondamento(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtAltezzaSfondamento_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaSfondamento.Leave
        Dim Index As Short = txtAltezzaSfondamento.GetIndex(eventSender)
        Dim I As Short

        ' An empty field becomes "0", so the value saved below is never an empty string.
        If txtAltezzaSfondamento(Index).Text = "" Then txtAltezzaSfondamento(Index).Text = "0"

        ' The value is saved only when the fore colour is OLE &HFF. Control index 1 belongs to
        ' generator 0, and its sFunzioneH picks the USR process whose header receives the edited
        ' pierce height.
        If System.Drawing.ColorTranslator.ToOle(txtAltezzaSfondamento(Index).ForeColor) = &HFF Then
            I = FindProcessIndexCUT_USR_Thermal(ArrayGeneratori_Thermal(Index - 1).sFunzioneH)
            tDbThermalCUT.USR.sProcessi(I).sHeader.sAltSfond = txtAltezzaSfondamento(Index).Text
        End If
    End Sub
    Private Sub txtAltezzaTaglio_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTaglio.TextChanged
        Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)
        Dim bOkForeColor As Boolean

        bOkForeColor = ThermalGenerali.CheckAndSetForeColor_Thermal(txtAltezzaTaglio(Index))
        If bOkForeColor = True And bAggiornamentoInCorso = False Then
        End If
    End Sub
    Private Sub txtAltezzaTaglio_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAltezzaTaglio.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
        Else
        End If
    End Sub
    Private Sub txtAltezzaTaglio_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAltezzaTaglio.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)
        ThermalGenerali.TxtFieldCharManage_Thermal(KeyAscii, txtAltezzaTaglio(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtAltezzaTaglio_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTaglio.Leave
        Dim Index As Short = txtAltezzaTaglio.GetIndex(eventSender)
        Dim I As Short

        Index = Index

        If txtAltezzaTaglio(Index).Text = "" Then txtAltezzaTaglio(Index).Text = "0"

        ' Same save rule as the pierce height, but the value goes into the cut height field
        ' sAltTaglio of the generator's current USR process.
        If System.Drawing.ColorTranslator.ToOle(txtAltezzaTaglio(Index).ForeColor) = &HFF Then
            I = FindProcessIndexCUT_USR_Thermal(ArrayGeneratori_Thermal(Index - 1).sFunzioneH)
            tDbThermalCUT.USR.sProcessi(I).sHeader.sAltTaglio = txtAltezzaTaglio(Index).Text
        End If
    End Sub
    Private Sub txtAltezzaTrasferimento_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTrasferimento.TextChanged
        Dim Index As Short = txtAltezzaTrasferimento.GetIndex(eventSender)
        Dim bOkForeColor As Boolean

        bOkForeColor = ThermalGenerali.CheckAndSetForeColor_Thermal(txtAltezzaTrasferimento(Index))
        If bOkForeColor = True And bAggiornamentoInCorso = False Then
        End If
    End Sub
    ''' <summary>
    ''' Transfer-height fields follow the same edit lock as the other height fields: no typed
    ''' characters while bPermettiModificaDati is False.
    ''' </summary>
    Private Sub txtAltezzaTrasferimento_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAltezzaTrasferimento.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtAltezzaTrasferimento.GetIndex(eventSender)
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
        Else
        End If
    End Sub
End Class
