Option Compare Text
Option Strict Off
Option Explicit On
''' <summary>
''' Diagnostic form for up to two XPR power sources. It shows the words read into ReadWordU_XPR and
''' toggles three flow tests on the generator of the selected tab.
''' </summary>
Friend Class frmHyperDiagXPR
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Filled from the language file in LeggiFileTestiDiag_HyperXPR and shown according to word 4.
    ''' </summary>
    Dim sCoolantLevelLow As String = ""
    Dim sCoolantLevelCorrect As String = ""
    '--------------------------------------------------------------------------
    '	FILE:		    FRMDIAGHYPERXPR.FRM
    '   DESCRIPTION:    Display a Hypertherm XPR power source diagnostic info 
    '	NOTES:		    Windows 98/2000/XP Form
    '	REV HISTORY:	14/04/18 - Start
    '--------------------------------------------------------------------------
    '
    Public bTestTaglioAttivo As Boolean
    ''' <summary>
    ''' At most one of these three is True, and closing the form is refused while any of them is
    ''' set.
    ''' </summary>
    Public bTestPreflowAttivo As Boolean
    Public bTestForaturaAttivo As Boolean
    ''' <summary>
    ''' 1-based number of the generator shown; the text box arrays are indexed by it directly.
    ''' </summary>
    Public nGenHyperXPR As Short           'Indice array generatori -

    ''' <summary>
    ''' Command codes passed as text to InserisciComando_HyperXPR; each start code has a matching
    ''' stop code.
    ''' </summary>
    Public Const StartTestPreflow As Short = 672
    Public Const StopTestPreflow As Short = 673
    Public Const StartTestCutflow As Short = 674
    Public Const StopTestCutflow As Short = 675
    Public Const StartTestPierceflow As Short = 768
    Public Const StopTestPierceflow As Short = 769

    Private Sub butTestPreflow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butTestPreflow.Click
        Dim nGen As Short
        Dim strCommand As String
        Dim strDescription As String

        ' Tab index 0 is generator 1.
        nGen = tabStripTestHyper.SelectedIndex + 1
        If bTestPreflowAttivo = False Then
            ' With Option Strict Off, the Short code is stored as its decimal text, e.g. "672".
            strCommand = StartTestPreflow
            strDescription = ""
            Call HyperGeneraliXPR.InserisciComando_HyperXPR(nGen, strCommand, strDescription)
            ' &HFF as an OLE colour is pure red, which marks the running test.
            butTestPreflow.BackColor = ColorTranslator.FromOle(&HFF)
            bTestPreflowAttivo = True
            ' Only one flow test may run at a time, so the other two buttons stay locked until
            ' this one is stopped.
            butTestTaglio.Enabled = False
            butTestForatura.Enabled = False
        Else
            ' The stop code is held in strDescription but still goes in the second argument, with
            ' an empty third one, just as the start code does.
            strDescription = StopTestPreflow
            strCommand = ""
            Call HyperGeneraliXPR.InserisciComando_HyperXPR(nGen, strDescription, strCommand)
            butTestPreflow.BackColor = System.Drawing.SystemColors.Control
            bTestPreflowAttivo = False
            butTestTaglio.Enabled = True
            butTestForatura.Enabled = True
        End If
    End Sub

    Private Sub butTestTaglio_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butTestTaglio.Click
        Dim nGen As Short
        Dim strCommand, strDescription As String

        nGen = tabStripTestHyper.SelectedIndex + 1
        If bTestTaglioAttivo = False Then
            strCommand = StartTestCutflow
            strDescription = ""
            Call HyperGeneraliXPR.InserisciComando_HyperXPR(nGen, strCommand, strDescription)
            butTestTaglio.BackColor = ColorTranslator.FromOle(&HFF)
            bTestTaglioAttivo = True
            butTestPreflow.Enabled = False
            butTestForatura.Enabled = False
        Else
            strDescription = StopTestCutflow
            strCommand = ""
            Call HyperGeneraliXPR.InserisciComando_HyperXPR(nGen, strDescription, strCommand)
            butTestTaglio.BackColor = System.Drawing.SystemColors.Control
            bTestTaglioAttivo = False
            butTestPreflow.Enabled = True
            butTestForatura.Enabled = True
        End If
    End Sub

    Private Sub butTestForatura_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butTestForatura.Click
        Dim strCommand, strDescription As String
        Dim nGen As Short

        nGen = tabStripTestHyper.SelectedIndex + 1
        If bTestForaturaAttivo = False Then
            strCommand = StartTestPierceflow
            strDescription = ""
            Call HyperGeneraliXPR.InserisciComando_HyperXPR(nGen, strCommand, strDescription)
            butTestForatura.BackColor = ColorTranslator.FromOle(&HFF)
            bTestForaturaAttivo = True
            butTestPreflow.Enabled = False
            butTestTaglio.Enabled = False
        Else
            strDescription = StopTestPierceflow
            strCommand = ""
            Call HyperGeneraliXPR.InserisciComando_HyperXPR(nGen, strDescription, strCommand)
            butTestForatura.BackColor = System.Drawing.SystemColors.Control
            bTestForaturaAttivo = False
            butTestPreflow.Enabled = True
            butTestTaglio.Enabled = True
        End If
    End Sub

    Private Sub butChiudi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butChiudi.Click
        ' Exit form 

        If bTestPreflowAttivo Or bTestTaglioAttivo Or bTestForaturaAttivo Then
            ' While any flow test is running, the form stays open.
            MsgBox("Test In Progress", MsgBoxStyle.Exclamation, "WARNING")
        Else
            ' The screen is shown before this form hides, so this form is deactivated (Mono keeps a
            ' hidden active form active, and its next Show would raise no Activated).
            frmPlasmaHyperXPR1.Visible = True
            ' Hide keeps this instance alive; closing it would run FormClosed and close the other
            ' open forms.
            Me.Hide()
            ' Pairs with BIT_OUT_Set in Activated. 16384 is bit 14 (&H4000).
            BIT_OUT_Clr(16384) 'Abilita lato operatore su modulo
        End If
    End Sub


    Private Sub frmDiagHyperXPR_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated


        '------------------------------------------------
        ' Set Window Focus
        '------------------------------------------------
        If (Me.Handle.ToInt32 <> 0) Then
            ' Activated fires every time the form regains focus. Topmost, position, data refresh
            ' and the output bit are all redone each time.
            SetTopmostWindow(Me.Handle.ToInt32)

            ' posiziona la finestra
            If bDebug = False Then
                ' nPointHyperDiag is taken in Load, so each activation puts the form back there
                ' and undoes any drag.
                Me.Location = nPointHyperDiag
            End If
        End If

        '------------------------------------------------
        ' Show version
        '------------------------------------------------
        If sLangExtension = "ITA" Then
            statusBar.Items(0).Text = "Versione: " & szVersione
        Else
            statusBar.Items(0).Text = "Version: " & szVersione
        End If

        ' Tab indices are 0-based and generator numbers 1-based.
        tabStripTestHyper.SelectedIndex = IndexGeneratoreAttuale - 1

        ' nGenHyperXPR is 1-based. It indexes the text box arrays (indices 1 and 2) directly, and
        ' ArrayGeneratori_HyperXPR after subtracting one.
        nGenHyperXPR = IndexGeneratoreAttuale

        'Visualizza i parametri
        ShowDataTest_HyperXPR(ArrayGeneratori_HyperXPR(nGenHyperXPR - 1).sFunzioneH)

        ' Lets pending window messages, including repaints of the new values, run before the tab
        ' is selected again.
        System.Windows.Forms.Application.DoEvents()

        AttivaTabStripDiag_HyperXPR(nGenHyperXPR - 1)

        Call BIT_OUT_Set(16384) 'non disponibile lato operatore su modulo

    End Sub
    ''' <summary>
    ''' nTabStrip is a 0-based tab index, not a generator number.
    ''' </summary>
    Private Sub AttivaTabStripDiag_HyperXPR(ByRef nTabStrip As Short)
        '-------------------------------------------------------------------------------
        '   PURPOSE:        make active the tabstrip
        '   ARGUMENTS:      nTabStrip   = Generatore selezionato
        '   RETURN:         -
        '   NOTES:
        '	REV HISTORY:
        '-------------------------------------------------------------------------------
        '
        tabStripTestHyper.SelectedIndex = nTabStrip

    End Sub
    Private Sub frmDiagHyperXPR_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        Select Case KeyCode
            ' KeyPreview is on, so F1 to F3 and F10 reach the form first and run the same toggles
            ' as the buttons.
            Case System.Windows.Forms.Keys.F1
                ' Cut mode flow test
                butTestPreflow_Click(butTestPreflow, New System.EventArgs())

            Case System.Windows.Forms.Keys.F2
                ' Junction mode flow test
                butTestTaglio_Click(butTestTaglio, New System.EventArgs())

            Case System.Windows.Forms.Keys.F3
                ' Pierce mode flow test
                butTestForatura_Click(butTestForatura, New System.EventArgs())

            Case System.Windows.Forms.Keys.F4
                ' non usato

            Case System.Windows.Forms.Keys.F5
                ' non usato

            Case System.Windows.Forms.Keys.F6
                ' non usato

            Case System.Windows.Forms.Keys.F7
                ' non usato

            Case System.Windows.Forms.Keys.F8
                ' non usato

            Case System.Windows.Forms.Keys.F9
                ' non usato

            Case System.Windows.Forms.Keys.F10
                ' Exit form 
                butChiudi_Click(butChiudi, New System.EventArgs())
        End Select
    End Sub



    Private Sub frmDiagHyperXPR_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Dim nGen As Short               'Generatore selezionato
        Dim nAux As Integer             'Variabile di appoggio
        '------------------------------------------------
        ' Centra form su monitor 1024*768 (eVenti)
        '------------------------------------------------
        If IsEmulator() Then
            ' Centres the form on a 1024×768 screen; for example, a width of 800 gives Left = 112.
            Me.Left = (1024 - Me.Width) / 2
            Me.Top = (768 - Me.Height) / 2
        End If

        '------------------------------------------------
        ' Legge la posizione della finestra 
        '------------------------------------------------
        nPointHyperDiag = Me.Location

        '------------------------------------------------
        ' inizializza 
        '------------------------------------------------
        For nAux = 1 To 2
            txtCoolantTemp(nAux).Text = "0"
            txtFaultCode(nAux).Text = "0"
            txtFwVersion(nAux).Text = "0"
            txtlCoolantLevel(nAux).Text = "0"
            txtMACaddress(nAux).Text = "0"
            txtState(nAux).Text = "0"
            txtXPRprocessID(nAux).Text = "0"
        Next nAux

        '------------------------------------------------
        ' Carica file diag
        '------------------------------------------------
        Call LeggiFileTestiDiag_HyperXPR()

        '------------------------------------------------
        ' togli tappini per generatori non installati
        '------------------------------------------------
        For nAux = 2 To 1 Step -1

            ' se non presente cancella dal tabcontrol
            If ArrayGeneratori_HyperXPR(nAux - 1).bPresente = False Then
                If tabStripTestHyper.TabPages.Count > nAux - 1 Then
                    Me.tabStripTestHyper.Controls.Remove(tabStripTestHyper.TabPages.Item(nAux - 1))
                End If
            End If
        Next nAux

        ' Clears the designer placeholder texts of panels 2 to 5.
        For nAux = 0 To 1
            statusBar.Items(1).Text = ""
            statusBar.Items(2).Text = ""
            statusBar.Items(3).Text = ""
            statusBar.Items(4).Text = ""

        Next nAux

        '------------------------------------------------
        ' Abilita o disabilita test (2W, 3W)
        '------------------------------------------------
        butTestPreflow.Enabled = bPermettiTestGeneratore
        butTestTaglio.Enabled = bPermettiTestGeneratore
        butTestForatura.Enabled = bPermettiTestGeneratore
        bTestTaglioAttivo = False
        bTestPreflowAttivo = False
        bTestForaturaAttivo = False


        'L'attributo ControlBox = vero se chiude DorbeFen 
    End Sub

    Private Sub frmDiagHyperXPR_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim nWindIndex As Short

        ' bUnloading is set before the loop, so the close-all pass runs only once.
        If bUnloading = False Then
            bUnloading = True

            'chiude le form eventualmente aperte
            For nWindIndex = System.Windows.Forms.Application.OpenForms.Count - 1 To 1 Step -1
                ' OpenForms shrinks as forms close, so the loop walks backwards. Index 0, the
                ' first form opened, is left open.
                Dim frm As System.Windows.Forms.Form = System.Windows.Forms.Application.OpenForms.Item(nWindIndex)
                frm.Close()
            Next nWindIndex
        End If
    End Sub

    Private Sub Picture1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Picture1.Click
        ' The first click with both debug and trace off turns trace on. Each click then shows or
        ' hides frmTrace1.
        If (bDebug = False) And (bTrace = False) Then
            bDebug = False
            bTrace = True
        End If

        If frmTrace1.Visible = False Then
            SetTopmostWindow(frmTrace1.Handle.ToInt32)
            frmTrace1.Visible = True
        Else
            frmTrace1.Visible = False
            If frmTiming1.Visible = True Then
                SetNoTopmostWindow(frmTiming1.Handle.ToInt32)
                frmTiming1.Visible = False
            End If
        End If

    End Sub

    Public Sub ShowButtonsStatus()
        '-------------------------------------------------------------------------------
        '   PURPOSE:        visualizza Stato plasma o aria
        '   ARGUMENTS:      
        '   RETURN:         -
        '   NOTES:
        '	REV HISTORY:
        '-------------------------------------------------------------------------------
        Dim bX As Boolean
        Dim bY As Boolean
        Dim bZ As Boolean
    End Sub
    Private Sub tabStripTestHyper_Deselecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabStripTestHyper.Deselecting

        '-------------------------------------------------------------------------------
        '   PURPOSE:        Registra l'indice del Tab di partenza (non selezionato)
        '   ARGUMENTS:      
        '   RETURN:         -
        '   NOTES:
        '	REV HISTORY:
        '-------------------------------------------------------------------------------
        nActualTabXPR = tabStripTestHyper.SelectedIndex
    End Sub

    Private Sub tabStripTestHyper_Selecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabStripTestHyper.Selecting

        '-------------------------------------------------------------------------------
        '   PURPOSE:        Registra l'indice del Tab di arrivo (ancora non selezionato)
        '   ARGUMENTS:      
        '   RETURN:         -
        '   NOTES:
        '	REV HISTORY:
        '-------------------------------------------------------------------------------
        nSelectingTabXPR = tabStripTestHyper.SelectedIndex

        ' Se il generatore selezionato non è operativo non cambiare generatore selezionato
        If nSelectingTabXPR + 1 <> IndexGeneratoreAttuale Then
            ' Only the tab of the current generator may be selected; any other change is
            ' cancelled.
            e.Cancel = True
        End If

    End Sub
    Private Sub tabStripTestHyper_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tabStripTestHyper.SelectedIndexChanged

        '-------------------------------------------------------------------------------
        '   PURPOSE:        Processa il cambiamento dell'indice del Tab (selezione) 
        '   ARGUMENTS:      
        '   RETURN:         -
        '   NOTES:
        '	REV HISTORY:
        '-------------------------------------------------------------------------------
        nSelectedTabXPR = tabStripTestHyper.SelectedIndex

        nGenHyperXPR = nSelectedTabXPR + 1

        'Visualizza i parametri
        ShowDataTest_HyperXPR(ArrayGeneratori_HyperXPR(nGenHyperXPR - 1).sFunzioneH)

        'visualizza pagina del tabstrip
        AttivaTabStripDiag_HyperXPR(nSelectedTabXPR)

        'visualizza pulsanti pagina del tabstrip
        ShowButtonsStatus()

    End Sub

    Private Sub frmDiagHyper_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown

        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = Control.ModifierKeys \ &H10000
        Dim X As Single = eventArgs.X
        Dim Y As Single = eventArgs.Y

        'Move the form using the title bar
        ReleaseCapture()
        SendMessage(Me.Handle.ToInt32, WM_NCLBUTTONDOWN, HTCAPTION, 0)

    End Sub

    ''' <summary>
    ''' Loads all form texts from the file at szMsgFilePathDorbeFen: section InComune for the tab
    ''' names, HyperThermXPR for the rest.
    ''' </summary>
    Public Sub LeggiFileTestiDiag_HyperXPR()

        '------------------------------------------------------------------------------------------------
        '   PURPOSE:        legge il file di testi associati alle etichette della form
        '   ARGUMENTS:      -
        '   RETURN:         -
        '   NOTES:
        '	REV HISTORY:    
        '------------------------------------------------------------------------------------------------
        '
        Dim result As Integer
        Dim szApp As String
        Dim szDefault As String
        Dim szKey As String
        Dim szData As String
        Dim I As Short

        '------------------------------------------------
        ' prende la descrizione del tabstrip
        '------------------------------------------------
        szApp = "InComune"
        szKey = "tabStripText"
        szDefault = "Plasma"
        szData = Space(256)
        ' The API writes at most 255 characters plus a null into the 256-character buffer, so
        ' longer values are cut.
        result = GetPrivateProfileStringW(szApp, szKey, szDefault, szData, 256, szMsgFilePathDorbeFen)

        ' This runs from Load before the tabs of absent generators are removed, so each remaining
        ' tab keeps its own generator number.
        For I = 1 To tabStripTestHyper.TabPages.Count
            ' The API leaves the text followed by a null character and the rest of the 256 spaces.
            ' Trim removes the spaces and Left drops the null. Example: the default "Plasma" comes
            ' back as "Plasma" plus a null, and the tabs become "Plasma 1" and "Plasma 2".
            tabStripTestHyper.TabPages.Item(I - 1).Text = Strings.Left(Trim(szData), Len(Trim(szData)) - 1) & " " & CStr(I)
            tabStripTestHyper.Appearance = System.Windows.Forms.TabAppearance.Normal
        Next I

        '------------------------------------------------------------------------------------------------
        ' Prende le descrizioni dei valori per il controllo XPR da file
        '------------------------------------------------------------------------------------------------

        szApp = "HyperThermXPR"
        ' Labels whose key is missing show "....".
        szDefault = "...."

        szKey = "labXPRprocessID"
        szData = Space(256)
        result = GetPrivateProfileStringW(szApp, szKey, szDefault, szData, 256, szMsgFilePathDorbeFen)
        ' Both generator pages get the same label text.
        For I = 1 To 2
            labXPRprocessID(I).Text = Strings.Left(Trim(szData), Len(Trim(szData)) - 1)
        Next I

        szKey = "labState"
        szData = Space(256)
        result = GetPrivateProfileStringW(szApp, szKey, szDefault, szData, 256, szMsgFilePathDorbeFen)
        For I = 1 To 2
            labState(I).Text = Strings.Left(Trim(szData), Len(Trim(szData)) - 1)
        Next I

        szKey = "labFaultCode"
        szData = Space(256)
        result = GetPrivateProfileStringW(szApp, szKey, szDefault, szData, 256, szMsgFilePathDorbeFen)
        For I = 1 To 2
            labFaultCode(I).Text = Strings.Left(Trim(szData), Len(Trim(szData)) - 1)
        Next I

        szKey = "labFwVersion"
        szData = Space(256)
        result = GetPrivateProfileStringW(szApp, szKey, szDefault, szData, 256, szMsgFilePathDorbeFen)
        For I = 1 To 2
            labFwVersion(I).Text = Strings.Left(Trim(szData), Len(Trim(szData)) - 1)
        Next I

        szKey = "labMACaddress"
        szData = Space(256)
        result = GetPrivateProfileStringW(szApp, szKey, szDefault, szData, 256, szMsgFilePathDorbeFen)
        For I = 1 To 2
            labMACaddress(I).Text = Strings.Left(Trim(szData), Len(Trim(szData)) - 1)
        Next I

        szKey = "labCoolantLevel"
        szData = Space(256)
        result = GetPrivateProfileStringW(szApp, szKey, szDefault, szData, 256, szMsgFilePathDorbeFen)
        For I = 1 To 2
            labCoolantLevel(I).Text = Strings.Left(Trim(szData), Len(Trim(szData)) - 1)
        Next I

        szKey = "labCoolantTemp"
        szData = Space(256)
        result = GetPrivateProfileStringW(szApp, szKey, szDefault, szData, 256, szMsgFilePathDorbeFen)
        For I = 1 To 2
            labCoolantTemp(I).Text = Strings.Left(Trim(szData), Len(Trim(szData)) - 1)
        Next I

        szKey = "labSystemStatus"
        szData = Space(256)
        result = GetPrivateProfileStringW(szApp, szKey, szDefault, szData, 256, szMsgFilePathDorbeFen)
        For I = 1 To 2
            labSystemStatus(I).Text = Strings.Left(Trim(szData), Len(Trim(szData)) - 1)
        Next I


        ' A missing button key falls back to the name of its function key.
        szDefault = "F1"
        szKey = "butTestPreflow"
        szData = Space(256)
        result = GetPrivateProfileStringW(szApp, szKey, szDefault, szData, 256, szMsgFilePathDorbeFen)
        butTestPreflow.Text = Strings.Left(Trim(szData), Len(Trim(szData)) - 1)

        szDefault = "F2"
        szKey = "butTestTaglio"
        szData = Space(256)
        result = GetPrivateProfileStringW(szApp, szKey, szDefault, szData, 256, szMsgFilePathDorbeFen)
        butTestTaglio.Text = Strings.Left(Trim(szData), Len(Trim(szData)) - 1)

        szDefault = "F3"
        szKey = "butTestForatura"
        szData = Space(256)
        result = GetPrivateProfileStringW(szApp, szKey, szDefault, szData, 256, szMsgFilePathDorbeFen)
        butTestForatura.Text = Strings.Left(Trim(szData), Len(Trim(szData)) - 1)

        szDefault = "F5"
        szKey = "butFaultInfo"
        szData = Space(256)
        result = GetPrivateProfileStringW(szApp, szKey, szDefault, szData, 256, szMsgFilePathDorbeFen)
        butFaultInfo.Text = Strings.Left(Trim(szData), Len(Trim(szData)) - 1)

        szDefault = "F10"
        szKey = "butChiudi"
        szData = Space(256)
        result = GetPrivateProfileStringW(szApp, szKey, szDefault, szData, 256, szMsgFilePathDorbeFen)
        butChiudi.Text = Strings.Left(Trim(szData), Len(Trim(szData)) - 1)

        ' These texts are kept for the coolant level field in ShowDataTest_HyperXPR.
        szDefault = "LOW"
        szKey = "txtCoolantLevelLow"
        szData = Space(256)
        result = GetPrivateProfileStringW(szApp, szKey, szDefault, szData, 256, szMsgFilePathDorbeFen)
        sCoolantLevelLow = Strings.Left(Trim(szData), Len(Trim(szData)) - 1)

        szDefault = "OK"
        szKey = "txtCoolantLevelCorrect"
        szData = Space(256)
        result = GetPrivateProfileStringW(szApp, szKey, szDefault, szData, 256, szMsgFilePathDorbeFen)
        sCoolantLevelCorrect = Strings.Left(Trim(szData), Len(Trim(szData)) - 1)
    End Sub
    ''' <summary>
    ''' Writes the words of ReadWordU_XPR into the page of generator nGenHyperXPR. sFunzioneH only
    ''' selects the title.
    ''' </summary>
    Public Sub ShowDataTest_HyperXPR(ByVal sFunzioneH As String)
        '------------------------------------------------
        ' Visualizza stati
        '------------------------------------------------
        Dim uData As UInteger
        Dim I As Short
        Dim J As Short
        Dim sData As String

        Dim dData As Double
        Dim uValue As Byte

        Dim dpData As Decimal
        Dim sDataTemp As String

        Dim sSystInfo As String

        ShowButtonsStatus()

        ' Characters 2 to 6 of each process entry are compared with sFunzioneH. Option Compare
        ' Text makes the match case-insensitive. If no entry matches, the title keeps its previous
        ' text.
        For I = 0 To UBound(ListaProcessi_HyperXPR)
            If sFunzioneH = Mid(ListaProcessi_HyperXPR(I), 2, 5) Then
                labTitolo.Text = ListaProcessi_HyperXPR(I)
                Exit For
            End If
        Next I

        '------------------------------------------------
        ' Visualizza i parametri solo se visibile
        '------------------------------------------------
        If Me.Visible = True Then

            ' In debug mode the simulated values are written into ReadWordU_XPR itself. They stay
            ' there, and ShowFaultInfo reads the same simulated fault code.
            If bDebug = True Then
                If nGenHyperXPR = 1 Then
                    ReadWordU_XPR(1) = 510 'simula NEEDS CUTTER, THIS CODE IS RETURNED WHEN AUTOMATED PROCESS CONTROL (APC) MOVES THE CONSUMABLES FOR PLASMA (1), NEEDS CUTTER
                Else
                    ReadWordU_XPR(1) = 520 'simula WAITING FOR COOLDOWN, THIS CODE IS RETURNED WHEN AUTOMATED PROCESS CONTROL (APC) MOVES THE CONSUMABLES FOR PLASMA (2), NEEDS CUTTER NOTE: THIS CODE IS DISPLAYED WHEN AN ERROR OCCURS WITH ONE OF THE PLASMAS, AND THE OTHER IS IN COOLDOWN
                End If
            End If

            uData = ReadWordU_XPR(1)
            txtFaultCode(nGenHyperXPR).Text = uData
            ' The state word is shown in hex; the fault code and process ID are shown in decimal.
            txtState(nGenHyperXPR).Text = IntegerToHex(ReadWordU_XPR(2), True)
            txtXPRprocessID(nGenHyperXPR).Text = ReadWordU_XPR(3)


            If bDebug = True Then ReadWordU_XPR(4) = 1 'simula l'orrore del coolant level correct.	
            ' Only the value 1 shows the correct text; any other value, 0 included, shows the low
            ' text.
            If ReadWordU_XPR(4) = 1 Then
                txtlCoolantLevel(nGenHyperXPR).Text = sCoolantLevelCorrect
            Else
                txtlCoolantLevel(nGenHyperXPR).Text = sCoolantLevelLow
            End If


            If bDebug = True Then
                If nGenHyperXPR = 1 Then
                    ReadWordU_XPR(5) = 120 'simula Temperatura del Liquido di Raffreddamento
                Else
                    ReadWordU_XPR(5) = 678 'simula Temperatura del Liquido di Raffreddamento'.	
                End If
            End If

            ' Word 5 is in tenths of a degree, so 120 shows as 12.0 and 678 as 67.8.
            dpData = ReadWordU_XPR(5) / 10
            txtCoolantTemp(nGenHyperXPR).Text = AggiornaPunto(Format(dpData, "0.0"))

            ' Word 7 is the high half and word 6 the low half. Example: word 7 = &H0102 and word 6
            ' = &H0304 give &H01020304.
            uData = ReadWordU_XPR(7)
            uData = uData << 16
            uData = uData Or ReadWordU_XPR(6)
            txtFwVersion(nGenHyperXPR).Text = DoubleToHex(uData, True)

            If bDebug = True Then
                If nGenHyperXPR = 1 Then
                    ReadWordU_XPR(8) = 17475
                    ReadWordU_XPR(9) = 16961
                Else
                    ReadWordU_XPR(8) = 16961
                    ReadWordU_XPR(9) = 17475
                End If
            End If


            ' The address is word 8 shifted up 16 bits and joined with word 9. With Option Strict
            ' Off, the shift and the Or work on a Long converted from the Double.
            dData = CDbl(ReadWordU_XPR(8))
            dData = dData << 16
            dData = dData Or ReadWordU_XPR(9)

            sData = ""
            ' Only four bytes are taken, lowest first, and each becomes one character. Example:
            ' word 8 = &H0A0B and word 9 = &H0C0D give &H0A0B0C0D, then the characters for &H0D,
            ' &H0C, &H0B and &H0A in that order.
            For I = 0 To 3
                uValue = CByte(CDbl(dData) And &HFF)
                dData = CDbl(dData) \ 256
                sData = sData & Chr(uValue)
            Next I
            txtMACaddress(nGenHyperXPR).Text = sData


            If bDebug = True Then
                If nGenHyperXPR = 1 Then
                    ReadWordU_XPR(10) = 1
                Else
                    ReadWordU_XPR(10) = 12
                End If
            End If

            ' Word 10 is looked up in the status code file for the current language.
            sSystInfo = ShowSystemInfo()
            txtSystemStatus(nGenHyperXPR).Text = sSystInfo

        End If
    End Sub
    ''' <summary>
    ''' Returns the status file line whose leading code equals word 10, or the bare code.
    ''' </summary>
    Private Function ShowSystemInfo() As String
        Dim sFileName As String
        Dim sFile As Object
        Dim sLine As String
        Dim sWord As String
        Dim sAppo As String
        Dim sWTitle As String

        ' If no line matches, the raw status code is returned as text.
        sWTitle = ReadWordU_XPR(10)

        '---------------------------------------
        ' 1. assegna il valore dello stato
        '---------------------------------------
        sAppo = ReadWordU_XPR(10)

        '---------------------------------------
        ' 2. Apri il file
        '---------------------------------------
        sFileName = My.Application.Info.DirectoryPath & "\LANGUAGES\" & sLangID & "." & sLangExtension & "\StatusCodesXPR." & sLangExtension
        sFile = FreeFile()
        FileOpen(sFile, sFileName, OpenMode.Input)

        '---------------------------------------
        ' 2.1 Leggi dalla seconda linea in poi
        '---------------------------------------
        sLine = LineInput(sFile)
        While Not EOF(sFile)
            sLine = LineInput(sFile)

            '---------------------------------------
            ' 2.1.1 Controlla se la lunghezza è maggiore dello cursore
            '        che inizia dal primo carattere
            '        prende la parte di stringa dal cursore per la lunghezzadello stato meno
            '        uno delle titolo ordini
            '---------------------------------------
            sWord = Trim(Mid(sLine, 1, 2))
            '---------------------------------------
            ' 2.1.2 Compara fino al tabulatore
            '        Se trova la trova e trovato = true
            '---------------------------------------
            If CDec(sWord) = CDec(sAppo) Then
                sWTitle = sLine
                Exit While
            End If
        End While

        '---------------------------------------
        ' 3. Chiudi il file
        '---------------------------------------
        FileClose(sFile)

        ShowSystemInfo = sWTitle
    End Function
    ''' <summary>
    ''' Returns the error file line whose leading code equals word 1, or the bare code.
    ''' </summary>
    Private Function ShowFaultInfo() As String
        Dim sFileName As String
        Dim sFile As Object
        Dim sLine As String
        Dim sWord As String
        Dim sAppo As String
        Dim sWTitle As String

        '--------------------------------------------
        'legge difect
        '--------------------------------------------
        If bDebug = True Then
            If nGenHyperXPR = 1 Then
                ReadWordU_XPR(1) = 510 'simula NEEDS CUTTER, THIS CODE IS RETURNED WHEN AUTOMATED PROCESS CONTROL (APC) MOVES THE CONSUMABLES FOR PLASMA (1), NEEDS CUTTER
            Else
                ReadWordU_XPR(1) = 520 'simula WAITING FOR COOLDOWN, THIS CODE IS RETURNED WHEN AUTOMATED PROCESS CONTROL (APC) MOVES THE CONSUMABLES FOR PLASMA (2), NEEDS CUTTER NOTE: THIS CODE IS DISPLAYED WHEN AN ERROR OCCURS WITH ONE OF THE PLASMAS, AND THE OTHER IS IN COOLDOWN
            End If
        End If

        ' If no line matches, the raw fault code is returned as text.
        sWTitle = ReadWordU_XPR(1)

        '---------------------------------------
        ' 1. assegna il valore del difetto
        '---------------------------------------
        sAppo = ReadWordU_XPR(1)

        '---------------------------------------
        ' 2. Apri il file
        '---------------------------------------
        sFileName = My.Application.Info.DirectoryPath & "\LANGUAGES\" & sLangID & "." & sLangExtension & "\ErrorCodesXPR." & sLangExtension
        sFile = FreeFile()
        FileOpen(sFile, sFileName, OpenMode.Input)

        '---------------------------------------
        ' 2.1 Leggi dalla seconda linea in poi
        '---------------------------------------
        While Not EOF(sFile)
            ' No line is skipped here, so every line of the error file, the first included, must
            ' start with a code.
            sLine = LineInput(sFile)

            '---------------------------------------
            ' 2.1.1 Controlla se la lunghezza è maggiore dello cursore
            '        che inizia dal primo carattere
            '        prende la parte di stringa dal cursore per la lunghezzadello stato meno
            '        uno delle titolo ordini
            '---------------------------------------
            sWord = Trim(Mid(sLine, 1, 3))
            '---------------------------------------
            ' 2.1.2 Compara fino al tabulatore
            '        Se trova la trova e trovato = true
            '---------------------------------------
            If CDec(sWord) = CDec(sAppo) Then
                sWTitle = sLine
                Exit While
            End If
        End While

        '---------------------------------------
        ' 3. Chiudi il file
        '---------------------------------------
        FileClose(sFile)


        ShowFaultInfo = sWTitle
    End Function

    Private Sub butFaultInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFaultInfo.Click

        Dim sFaultInfo As String

        sFaultInfo = ShowFaultInfo()
        ' A fault code with no line in the file comes back as the bare number. For code 0 that is
        ' "0", and then nothing is shown.
        If sFaultInfo <> "" And sFaultInfo <> "0" Then
            ' The caption is the first three characters of the line, that is, the fault code.
            MessageBox.Show(sFaultInfo, Mid(sFaultInfo, 1, 3), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub
End Class
