' Lets the operator choose a plasma cutting process for the current generator, shows its
' parameters on that generator's tab and saves the chosen process number to the configuration
' file. A process is chosen either through the modal frmSelezionaProcessi dialog, which returns
' its choice in the shared variables sParamSelezionato and nIndexParamSelezionato, or by changing
' the current and gas combos, which look the number up in the USR process table. The shared flag
' bAggiornamentoInCorso is raised while fields are refilled in code, so that combo change handlers
' fired by that refill exit at once. IndexGeneratoreAttuale is 1-based, so every use subtracts 1
' to index tArrayGeneratori_Cylevan. Option Compare Text makes all string comparisons here
' case-insensitive, including the material/gas matching and the "YES"/"SI" checks.
Option Compare Text
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmCylevan
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents frmProcessiTaglio As System.Windows.Forms.GroupBox
    Public WithEvents txtFunzioneH As System.Windows.Forms.TextBox
    Public WithEvents stbPlasmaCylevan_Panel3 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents stbPlasmaCylevan_Panel5 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents stbPlasmaCylevan_Panel6 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents stbPlasmaCylevan_Panel2 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents stbPlasmaCylevan_Panel4 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents stbPlasmaCylevan_Panel8 As System.Windows.Forms.ToolStripStatusLabel
#End Region

    ''' <summary>
    ''' Seeds the dialog with the current process text and the Cylevan process list, then reads the
    ''' choice back from the shared variables. An empty value in either one means nothing was
    ''' chosen, and the method leaves without changing anything.
    ''' </summary>
    Private Sub SelezionaProcesso_Cylevan()
        Dim tParamProcesso As DATI_PROCESSO_C
        Dim nError As Short
        Dim sTemp() As String = {""}
        Dim sTemp1 As String
        Dim sMatSplit As String
        Dim sSpessSplit As String
        Dim sCorrentiSplit As String
        Dim sGasSplit As String
        sParamSelezionato = txtFunzioneH.Text
        ListaProcessi = VB6.CopyArray(ListaProcessi_Cylevan)
        frmSelezionaProcessi.ShowDialog()
        If sParamSelezionato = "" Or nIndexParamSelezionato = "" Then Exit Sub
        ' Checked only after the dialog closes. Setting the flag before txtFunzioneH and the
        ' combos are rewritten makes the SelectedIndexChanged handlers ignore the changes this
        ' method causes.
        If bAggiornamentoInCorso = True Then Exit Sub
        bAggiornamentoInCorso = True
        txtFunzioneH.Text = sParamSelezionato
        SeparaParametri(sParamSelezionato, sTemp)
        sTemp1 = sTemp(0)
        ' The first separated field carries one leading character before the process number, and
        ' Mid drops it. For example, a first field of "x12" gives process 12.
        Dim nIndexProcess As Short = CShort(Mid(sTemp1, 2))
        sMatSplit = sTemp(1)
        sSpessSplit = sTemp(2)
        sSpessSplit = VB.Left(sSpessSplit, Len(sSpessSplit) - 2)
        sCorrentiSplit = sTemp(3)
        sGasSplit = sTemp(4)
        sGasSplit = VB.Left(sGasSplit, Len(sGasSplit) - 1)
        ' On success, the USR cut parameters fill the tab, and the marking parameters for the same
        ' index are shown on the mark-spot form if they load too. On failure, the fields are
        ' cleared and only the material list is rebuilt, so the operator can start again from the
        ' combos.
        Dim bDatiCaricati As Boolean = LoadProcessParametersCutUSR_Cylevan(nIndexProcess, tParamProcesso, nError)
        Dim bParametriPresentiSuFULL As Boolean = False
        Dim tParamMarkSpot As DATI_PROCESSO_C
        If bDatiCaricati = True Then
            bParametriPresentiSuFULL = True
            ShowParametriPlasma_Cylevan(tParamProcesso, bParametriPresentiSuFULL)
            If LoadProcessParametersMarkFULL_Cylevan(nIndexProcess, tParamMarkSpot, nError) = True Then
                frmCylevanMarkSpot1.ShowParametriMarcatura_Cylevan(tParamMarkSpot)
            End If
            VerificaSeDatiSonoCambiatiSettaColore_Cylevan()
        Else
            ClearAllField_Cylevan()
            UpdateMateriali_Cylevan()
        End If
        ' Runs whether or not the parameters loaded. The number is saved both in memory and under
        ' the "Generatore N" section of the config file; frmPlasmaCylevan_Load reads sFunzioneH
        ' back to restore the process.
        tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sFunzioneH = CStr(nIndexProcess)
        Dim sSezione As String = "Generatore " & CStr(IndexGeneratoreAttuale)
        Dim sKeyName As String = "FunzioneH"
        Dim sValore As String = CStr(nIndexProcess)
        ScriviKeyFileConfig(sSezione, sKeyName, sValore, szConfigFilePathCylevan)
        AggiornaTestiLabel_Cylevan()
        ' Cleared only on this path. The early exits above happen before the flag is set, so they
        ' leave it as it was.
        bAggiornamentoInCorso = False
    End Sub
    Sub ShowSwVersion_Cylevan()
        ' Under Option Compare Text, "ita" or "Ita" also select the Italian label. Any other value
        ' falls back to English.
        If sLangExtension = "ITA" Then 'Default : italiano
            stbPlasmaCylevan.Items(0).Text = "Versione: " & szVersione
        Else
            stbPlasmaCylevan.Items(0).Text = "Version: " & szVersione
        End If
    End Sub
    Private Sub butFactory_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butFactory.Click
        ' The handler acts only while the button is enabled. After restoring the factory data, it
        ' re-runs the changed-data colour check so the display matches the restored values.
        If butFactory.Enabled = True Then
            RipristinaDatiFactory_Cylevan()
            VerificaSeDatiSonoCambiatiSettaColore_Cylevan()
        End If
    End Sub
    Private Sub butSalva_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butSalva.Click
        ' Same pattern as the factory button: it saves the current process, then repeats the
        ' changed-data colour check against the newly saved values.
        If butSalva.Enabled = True Then
            SalvaProcessoAttuale_Cylevan()
            VerificaSeDatiSonoCambiatiSettaColore_Cylevan()
        End If
    End Sub
    Private Sub butMonitor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butMonitor.Click
        If butMonitor.Enabled = True Then
            ' The form is hidden while the diagnostic dialog is open modally. Control returns to
            ' the next line only after that dialog is dismissed.
            Me.Hide()
            frmCylevanDiag1.ShowDialog()
            ' The monitor ends by Hide (its Close would close every form); Mono then leaves this form disabled.
            Me.Enabled = True
        End If
    End Sub
    Private Sub butPlasma_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butPlasma.Click
    End Sub
    Private Sub butOssiTaglio_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butOssiTaglio.Click
        ' The oxy-cut form is shown in place of this one. frmPlasmaCylevan_Activated enables this
        ' button only when the oxy-cut unit is marked "YES" or "SI".
        Me.Hide()
        frmOssiTaglio1.Visible = True
    End Sub
    Private Sub butWaterJet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butWaterJet.Click
        Me.Hide()
        frmWaterJet1.Visible = True
    End Sub
    Private Sub butInviaDati_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butInviaDati.Click
        'Evitiamo di inviare comandi durante il test in manuale
        If nStatoSeriale_Cylevan = 0 Then
            ' The serial state moves to 5 only from state 0. A click in any other state is
            ' ignored, so a transfer already under way is not disturbed.
            nStatoSeriale_Cylevan = 5
        End If
    End Sub
    ''' <summary>
    ''' Scans generator slots 0 and 1 in order and skips any slot that is not present. For a present
    ''' generator, a timeout counts as an error first; otherwise, any error code other than "0" or
    ''' empty counts. The first faulty generator's 1-based number is returned in nGenInErr together
    ''' with True. Example: generator 1 absent, generator 2 with code "E3" gives True and 2. With no
    ''' fault, the result is False and 0.
    ''' </summary>
    Public Function CheckError_Cylevan(ByRef nGenInErr As Short) As Boolean
        CheckError_Cylevan = False
        nGenInErr = 0
        Dim i As Short = 0
        Do While i <= 1
            If tArrayGeneratori_Cylevan(i).bPresente = True Then
                If tDatiPerTest_C(i).bTimeOut = True Then
                    nGenInErr = CShort(i + 1)
                    CheckError_Cylevan = True
                    Exit Function
                Else
                    If tDatiPerTest_C(i).sErrorCode <> "0" And tDatiPerTest_C(i).sErrorCode <> "" Then
                        nGenInErr = CShort(i + 1)
                        CheckError_Cylevan = True
                        Exit Function
                    End If
                End If
            End If
            i = i + 1
        Loop
    End Function
    Public Function CheckTimeOut_Cylevan() As Boolean
        CheckTimeOut_Cylevan = False
        Dim nTempPtr As Short
        With tComandiDaInviare_Cylevan
            nTempPtr = .pToDo
            Select Case .tComando(nTempPtr).iStatus
                Case 2
                    If .tComando(.pToDo).cTimeTX <> 0 And .tComando(.pToDo).cTimeRX = 0 Then
                    End If
            End Select
        End With
    End Function
    Sub ClearAllField_Cylevan()
        'Elimino eventuali valori memorizzati nei campi presenti sui TAB
        For i As Short = 1 To 2
            cbMateriale(i).Items.Clear()
            cbSpessore(i).Items.Clear()
            cbGasUsati(i).Items.Clear()
            cbCorrente(i).Items.Clear()
        Next i
        For i As Short = 1 To 2
            txtAltezzaSfondamento(i).Text = CStr(0)
            txtAltezzaTaglio(i).Text = CStr(0)
            txtAltezzaTrasferimento(i).Text = CStr(0)
            txtCorrenteArco(i).Text = CStr(0)
            ' The gas name fields are emptied, while every numeric field is reset to "0".
            txtGasPreflow(i).Text = ""
            txtGasCutflow(i).Text = ""
            txtGasSecondaryPreflow(i).Text = ""
            txtGasSecondaryCutflow(i).Text = ""
            txtPressionePreflow(i).Text = CStr(0)
            txtPressioneCutflow(i).Text = CStr(0)
            txtPressioneSecondaryPreflow(i).Text = CStr(0)
            txtPressioneSecondaryCutflow(i).Text = CStr(0)
            txtVelocita(i).Text = CStr(0)
            txtKerf(i).Text = CStr(0)
            txtRitardoInserzioneHCS(i).Text = CStr(0)
            txtRitardoMovimentoHCS(i).Text = CStr(0)
            txtTensioneArco(i).Text = CStr(0)
            txtTempoSfondamento(i).Text = CStr(0)
        Next i
    End Sub
    ''' <summary>
    ''' Returns the sProcCutID of the first USR process whose material, thickness, cut gas,
    ''' secondary gas and current all match, or 0 when none does. sGas must hold the two gas names
    ''' separated by "/"; it is split at the first slash. Example: "O2/Air" matches rows with cut
    ''' gas "O2" and secondary gas "Air". The ByRef arguments are only read.
    ''' </summary>
    Function FindProcessNumberUSR_Cylevan(ByRef sMat As String, ByRef sSpes As String, ByRef sCorr As String _
                                        , ByRef sGas As String) As Short
        FindProcessNumberUSR_Cylevan = 0
        Dim nIndex As Short
        Dim sMaterial As String
        Dim sGasCutFlow As String
        Dim sGasSecCutFlow As String
        Dim i As Short
        sMaterial = sMat
        nIndex = InStr(1, sGas, "/", CompareMethod.Text)
        sGasCutFlow = VB.Left(sGas, nIndex - 1)
        sGasSecCutFlow = Mid(sGas, nIndex + 1)
        ' Material and thickness are tested first, so most rows are rejected before the gas and
        ' current comparisons.
        For i = 0 To tDbCylevanCUT.USR.nNumeroProcessi - 1
            With tDbCylevanCUT.USR.sProcessi(i)
                If .sMateriale <> sMaterial Then Continue For
                If .sSpessore <> sSpes Then Continue For
                If .sGasCutflow = sGasCutFlow And .sGasSecondaryCutflow = sGasSecCutFlow Then
                    If .sCurrentSet = sCorr Then
                        FindProcessNumberUSR_Cylevan = CShort(.sProcCutID)
                        Exit For
                    End If
                End If
            End With
        Next i
    End Function
    Private Sub butFaultInfo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butFaultInfo.Click
        'Apre la form con la tabella dei codici di errore
        'e precisi malfunzionamenti nel pezzo di hardware
        frmCylevanInfoErrori1.ShowDialog()
    End Sub

    Public Sub cbCorrente_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCorrente.SelectedIndexChanged
        ' One handler serves the whole cbCorrente control array. GetIndex tells which generator
        ' tab's combo raised the event.
        Dim Index As Short = cbCorrente.GetIndex(CType(eventSender, System.Windows.Forms.ComboBox))
        Dim tDatiPrcCutUSR As DATI_PROCESSO_C
        Dim nError As Short
        Dim nRes As Short

        If bAggiornamentoInCorso = True Then Exit Sub
        ' The handler does nothing while a refill is under way, or when the text equals the
        ' current already stored for this generator. This also stops it from reacting to a
        ' re-selection of the same value.
        If tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sCorrente = cbCorrente(Index).Text Then Exit Sub
        bAggiornamentoInCorso = True

        tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sCorrente = cbCorrente(Index).Text
        ' The thickness text goes through MettiPunto before the lookup so it can be compared with
        ' the sSpessore values in the table. When no row matches, nRes is 0, and "0" is stored as
        ' the process number.
        nRes = FindProcessNumberUSR_Cylevan(cbMateriale(Index).Text, MettiPunto(cbSpessore(Index).Text) _
        , cbCorrente(Index).Text, cbGasUsati(Index).Text)
        LoadProcessParametersCutUSR_Cylevan(nRes, tDatiPrcCutUSR, nError)
        tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sFunzioneH = CStr(nRes)
        ' Called with the flag still raised, so any combo changes it makes do not re-enter this
        ' handler.
        AggiornaDatiVideo_Cylevan(False)

        bAggiornamentoInCorso = False
    End Sub

    Private Sub cbCorrente_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCorrente.Enter
        Dim Index As Short = cbCorrente.GetIndex(CType(eventSender, System.Windows.Forms.ComboBox))
    End Sub

    Private Sub cbCorrente_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbCorrente.KeyDown
        Dim Index As Short = cbCorrente.GetIndex(CType(eventSender, System.Windows.Forms.ComboBox))
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Windows Forms puts the modifier keys in the high word of KeyData, and dividing by
        ' &H10000 turns them into the old Shift mask (1 = Shift, 2 = Ctrl, 4 = Alt). Example:
        ' Ctrl+Shift+A is &H30041, which gives 3.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ComboWriteManage(cbCorrente(Index), KeyCode, Shift)
    End Sub

    Private Sub cbCorrente_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbCorrente.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = cbCorrente.GetIndex(CType(eventSender, System.Windows.Forms.ComboBox))
        ' In read-only mode the typed character is replaced by Chr(0) and marked handled, so
        ' nothing reaches the combo text.
        If bCbReadOnly = True Then KeyAscii = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    Private Sub cbGasUsati_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbGasUsati.Enter
        Dim Index As Short = cbGasUsati.GetIndex(CType(eventSender, System.Windows.Forms.ComboBox))
    End Sub

    Private Sub cbGasUsati_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbGasUsati.KeyDown
        Dim Index As Short = cbGasUsati.GetIndex(CType(eventSender, System.Windows.Forms.ComboBox))
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ComboWriteManage(cbGasUsati(Index), KeyCode, Shift)
    End Sub

    Private Sub cbGasUsati_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbGasUsati.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = cbGasUsati.GetIndex(CType(eventSender, System.Windows.Forms.ComboBox))
        If bCbReadOnly = True Then KeyAscii = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    Public Sub cbGasUsati_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbGasUsati.SelectedIndexChanged
        ' Same index mapping as cbCorrente: the control array index selects the generator tab.
        Dim Index As Short = cbGasUsati.GetIndex(CType(eventSender, System.Windows.Forms.ComboBox))
        Dim tDatiPrcCutUSR As DATI_PROCESSO_C
        Dim nError As Short
        Dim nRes As Short
        If bAggiornamentoInCorso = True Then Exit Sub
        If tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sGasUsati = cbGasUsati(Index).Text Then Exit Sub
        bAggiornamentoInCorso = True
        tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sGasUsati = cbGasUsati(Index).Text
        ' The current list is rebuilt for the new gas before the lookup, so the lookup below reads
        ' cbCorrente after the rebuild. Because the flag is already raised, a selection change
        ' caused by the rebuild is ignored by cbCorrente_SelectedIndexChanged.
        UpdateCorrenti_Cylevan(tDatiPrcCutUSR)
        nRes = FindProcessNumberUSR_Cylevan(cbMateriale(Index).Text, MettiPunto(cbSpessore(Index).Text) _
        , cbCorrente(Index).Text, cbGasUsati(Index).Text)
        tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sFunzioneH = CStr(nRes)
        LoadProcessParametersCutUSR_Cylevan(nRes, tDatiPrcCutUSR, nError)
        AggiornaDatiVideo_Cylevan(False)
        bAggiornamentoInCorso = False
    End Sub

    Private Sub txtFunzioneH_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs)
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' Only the Enter key opens process selection. Nothing else in this handler reacts to other
        ' keys.
        If KeyCode = 13 Then
            SelezionaProcesso_Cylevan()
        Else
            KeyCode = 0
        End If
    End Sub

    Private Sub txtFunzioneH_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Every typed character is discarded, so this field changes only when
        ' SelezionaProcesso_Cylevan writes it.
        KeyAscii = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub
    Private Sub frmPlasmaCylevan_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        ' A non-zero handle converts to True, so the window is pinned on top and moved back to the
        ' position recorded in frmPlasmaCylevan_Load.
        If Me.Handle.ToInt32() Then
            SetTopmostWindow(Me.Handle.ToInt32())
            'Setta la posizione del form in quella assoluta del form principale
            Me.Location = nPointCylevan
        End If
        ' While initialisation is still running, only the positioning above is done, and the
        ' status, labels and buttons are left alone.
        If bInitInCorso_C = True Then Exit Sub
        ShowSwVersion_Cylevan()
        ShowGenStatus_Cylevan(IndexGeneratoreAttuale, frmPlasmaCylevan1.stbPlasmaCylevan)
        labModello.Text = tDbCylevanCUT.USR.sHeader.sMachine & " - " & tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sTipoTorcia
        ' Because of Option Compare Text, "yes" or "si" in any case also enable the button.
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
        ' This value is the opposite of the one set in frmPlasmaCylevan_Deactivate: False while
        ' this form is active, True after it loses focus.
        bApertoForm = False
        ' If the selected generator is not present, generator 1 becomes the active one. Both the
        ' active generator and generator 1's process number are written to the config file, so the
        ' fallback still holds on the next start.
        If tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).bPresente = False Then
            Dim sSezione As String
            Dim sKeyname As String
            Dim sValore As String
            Dim sValoreLetto As String
            IndexGeneratoreAttuale = 1
            sSezione = "Generale"
            sKeyname = "GeneratoreAttivo"
            sValore = CStr(IndexGeneratoreAttuale)
            ScriviKeyFileConfig(sSezione, sKeyname, sValore, szConfigFilePathCylevan)
            sValoreLetto = sValore
            IndexGeneratoreAttuale = CShort(sValoreLetto)
            sSezione = "Generatore " & CStr(IndexGeneratoreAttuale)
            sKeyname = "FunzioneH"
            sValore = tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sFunzioneH
            ScriviKeyFileConfig(sSezione, sKeyname, sValore, szConfigFilePathCylevan)
        End If
        VerificaSeDatiSonoCambiatiSettaColore_Cylevan()
        AttivaTabStop_Cylevan(IndexGeneratoreAttuale)
        ' Tab pages are 0-based, so generator N selects page N-1.
        tabStripCylevan.SelectedIndex = IndexGeneratoreAttuale - 1
        System.Windows.Forms.Application.DoEvents()
    End Sub
    Private Sub frmPlasmaCylevan_Deactivate(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Deactivate
        bApertoForm = True
    End Sub
    Private Sub frmPlasmaCylevan_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        If IsEmulator() = True Then
            ' In the emulator, the form is centred on a 1024×768 screen. Example: an
            ' 800-pixel-wide form gets Left = 112.
            Me.Left = CInt((1024 - Me.Size.Width) / 2)
            Me.Top = CInt((768 - Me.Size.Height) / 2)
        End If
        ' Saved here so that frmPlasmaCylevan_Activated can put the form back at this position
        ' each time it is activated.
        nPointCylevan = Me.Location
        LeggiFileTesti_Plasma_Cylevan()
        Dim nIndex As Short
        Dim tParamProcesso As DATI_PROCESSO_C
        Dim tParamMarkSpot As DATI_PROCESSO_C
        Dim nError As Short
        Dim nIndiceGeneratore As Short

        ' Raised during setup so that tab and combo events fired by the layout changes below do
        ' nothing.
        bAggiornamentoInCorso = True
        tabStripCylevan.SelectedIndex = IndexGeneratoreAttuale - 1
        System.Windows.Forms.Application.DoEvents()
        With tDbCylevanFULL.USR
            labTitolo.Text = "CYLEVAN - CutChar - Rev. " & .sHeader.sMajorRevision & "." & .sHeader.sMinorRevision
        End With

        ' Page 3 is removed before page 2, so the first removal does not shift the index of the
        ' second page.
        tabStripCylevan.Controls.Remove(tabStripCylevan.TabPages.Item(3))
        tabStripCylevan.Controls.Remove(tabStripCylevan.TabPages.Item(2))
        ' Runs from generator 2 down to 1 for the same reason: removing the higher page first
        ' keeps the lower index valid. The Count test skips a page that no longer exists.
        For nIndiceGeneratore = 2 To 1 Step -1
            If tArrayGeneratori_Cylevan(nIndiceGeneratore - 1).bPresente = False Then
                If tabStripCylevan.TabPages.Count > nIndiceGeneratore - 1 Then
                    tabStripCylevan.Controls.Remove(tabStripCylevan.TabPages.Item(nIndiceGeneratore - 1))
                End If
            End If
        Next nIndiceGeneratore
        With stbPlasmaCylevan
            .AutoSize = False
        End With
        ' The error colour is fixed to Coral, while the normal colour is taken from the first
        ' status panel as it was designed.
        mFormBackColorError_C = System.Drawing.Color.Coral
        mFormBackColorNormal_C = frmPlasmaCylevan1.stbPlasmaCylevan.Items(0).BackColor
        frmPlasmaCylevan1.stbPlasmaCylevan.Items(0).BackColor = mFormBackColorNormal

        'Elimino eventuali valori memorizzati nei campi presenti sui TAB
        ClearAllField_Cylevan()
        bAggiornamentoInCorso = False
        ' Only the tabs that remain get their unit labels. Control array index N+1 belongs to tab
        ' page N.
        For nIndiceGeneratore = 0 To tabStripCylevan.TabPages.Count - 1
            labInchMm(nIndiceGeneratore + 1).Text = "mm"
            labGasPreflow(nIndiceGeneratore + 1).Text = "bar"
            labGasCutflow(nIndiceGeneratore + 1).Text = "bar"
            labGasSecondaryPreflow(nIndiceGeneratore + 1).Text = "bar"
            labGasSecondaryCutflow(nIndiceGeneratore + 1).Text = "bar"
        Next nIndiceGeneratore
        ' An empty stored process number leaves the fields as cleared above. Otherwise, the saved
        ' number is loaded and shown, together with its marking parameters when they exist.
        If tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sFunzioneH <> "" Then
            nIndex = CShort(tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sFunzioneH)
            If LoadProcessParametersCutUSR_Cylevan(nIndex, tParamProcesso, nError) = True Then
                ShowParametriPlasma_Cylevan(tParamProcesso, True)
                'Andiamo a leggere i parametri relativi ai processi di
                'marcatura
                If LoadProcessParametersMarkFULL_Cylevan(nIndex, tParamMarkSpot, nError) = True Then
                    frmCylevanMarkSpot1.ShowParametriMarcatura_Cylevan(tParamMarkSpot)
                    VerificaSeDatiSonoCambiatiSettaColore_Cylevan()
                End If
            Else
                ' On a failed load, the flag is raised again so that clearing the fields and
                ' rebuilding the material list do not trigger the combo handlers.
                bAggiornamentoInCorso = True
                ClearAllField_Cylevan()
                UpdateMateriali_Cylevan()
                bAggiornamentoInCorso = False
            End If
        End If
    End Sub
End Class
