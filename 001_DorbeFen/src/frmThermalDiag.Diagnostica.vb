' Diagnostic window for up to four plasma generators, one tab each, filled from shared
' module-level data. Load reads the captions, removes the tabs of absent generators, resets the
' per-generator test data, then calls InitDataDiag and a first ShowDataTest_Thermal. Activated
' restores the saved position, keeps the window topmost, selects the tab of IndexGeneratoreAttuale
' and refreshes. ShowDataTest_Thermal copies tDatiPerTest_T, tDiagDaGen_T and DatiInviati_Thermal
' into 1-based control arrays, while the data arrays are 0-based, hence the recurring "Generatore
' - 1". The buttons have F-key shortcuts, and closing this form closes the other open forms as
' well.
Option Compare Text
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmThermalDiag
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Works on the channel of IndexGeneratoreAttuale, not on the tab being viewed, unlike
	''' butFaultInfo_Click; MemSetSingle_Thermal is called with 0 at offset &amp;H1800.
	''' </summary>
	Private Sub butClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butClear.Click
        Dim I As Short

        'passo al canale PLC del pezzo attuale
        I = IndexGeneratoreAttuale

        'pulisco tutto
        Call MemSetSingle_Thermal(0, I, &H1800S, 0)
		
	End Sub
	
	Private Sub butConsumabili_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butConsumabili.Click
		
		' Modal: this handler does not return until the consumables dialog is closed.
		frmThermalConsumabili.ShowDialog()
		
	End Sub
	
    Private Sub frmDiagThermal_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = eventArgs.X
        Dim Y As Single = eventArgs.Y

        ' Releasing the mouse capture and sending a caption-bar left click lets the user drag the
        ' window by pressing anywhere on its surface.
        ReleaseCapture()
        Call SendMessage(Me.Handle.ToInt32, WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub

	
	Private Sub butFaultInfo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butFaultInfo.Click
		
		Dim I As Short
		Dim K As Short

        ' Uses the tab being viewed, so the messages belong to the generator the user is looking
        ' at.
        I = tabStripTestThermal.SelectedIndex + 1

        ' Walks the devices from DPC down to CCM, so DPC's message appears first; each device with
        ' a non-empty message gets its own message box, and none appears if all are empty.
        For K = DPC To CCM Step -1
            With tDiagDaGen_T(I - 1)
                If .tDevice(K).tFaultStatus.sMsg <> "" Then
                    MsgBox(.tDevice(K).tFaultStatus.sMsg, vbExclamation, "WARNING PLASMA " & CStr(I))
                End If
            End With
        Next K
		
	End Sub
	
	Private Sub butChiudi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butChiudi.Click
		
		' Hides rather than closes, so FormClosed does not run and the other open forms stay open;
		' the form keeps its state for the next time it is shown.
		Me.Hide()
        frmPlasmaThermal1.Visible = True
		
	End Sub
	
	Sub LeggiFileTestiDiag_Thermal()
		Dim I As Short
		Dim Ret As Integer
		Dim sName As String
		Dim sKey As String
		Dim sDefault As String
		Dim sRet As String
		
		' Captions come from the private profile file szMsgFilePathDorbeFen; when a key is missing
		' the API copies sDefault into the buffer instead.
		sName = "InComune"
		sKey = "tabStripText"
		sDefault = "Plasma"
		' The buffer is 256 spaces; the API writes the value plus a terminating null, so after
		' Trim, which removes only spaces, the last character is that null and Left(..., Len - 1)
		' drops it.
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
        ' Runs before Load removes any tab, so every designer page gets a title; each gets the
        ' caption followed by its 1-based number, e.g. "Plasma 1" with the default.
        For I = 1 To tabStripTestThermal.TabPages.Count
            tabStripTestThermal.TabPages(I - 1).Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1) & " " & CStr(I)
            tabStripTestThermal.Appearance = System.Windows.Forms.TabAppearance.Normal
        Next I
		
		' From here on the "ThermaDyne" section is read, with "...." as the default for the frame
		' and label captions.
		sDefault = "...."
		sName = "ThermaDyne"
		sKey = "frmStatus"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		' Each caption goes to the four entries of a control array, one per generator tab, indexes
		' 1 to 4.
		For I = 1 To 4
			frmStatus(I).Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		Next I
		
		sKey = "frmPressioniInput"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		For I = 1 To 4
			frmPressioniInput(I).Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		Next I
		
		sKey = "frmStatistiche"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		For I = 1 To 4
			frmStatistiche(I).Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		Next I
		
		sKey = "frmVersione"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		For I = 1 To 4
			frmVersione(I).Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		Next I
		
		sKey = "frmVersione"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		For I = 1 To 4
			frmVersione(I).Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		Next I
		
		sKey = "labFirmwareCCM"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		For I = 1 To 4
			labFirmwareCCM(I).Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		Next I
		
		sKey = "labFirmwareDMC"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		For I = 1 To 4
			labFirmwareDMC(I).Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		Next I
		
		sKey = "labFirmwareDPC"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		For I = 1 To 4
			labFirmwareDPC(I).Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		Next I
		
		sKey = "labHardware"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		For I = 1 To 4
			labHardware(I).Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		Next I
		
		sKey = "labPID"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		For I = 1 To 4
			labPID(I).Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		Next I
		
		sKey = "labTS"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		For I = 1 To 4
			labTS(I).Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		Next I
		
		sKey = "labCS"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		For I = 1 To 4
			labCS(I).Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		Next I
		
		sKey = "labST"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		For I = 1 To 4
			labST(I).Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		Next I
		
		sKey = "labER"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		For I = 1 To 4
			labER(I).Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		Next I
		
		sKey = "labPP"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		For I = 1 To 4
			labPP(I).Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		Next I
		
		sKey = "labPC"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		For I = 1 To 4
			labPC(I).Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		Next I
		
		sKey = "labSP"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		For I = 1 To 4
			labSP(I).Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		Next I
		
		sKey = "labInneschi"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		For I = 1 To 4
			labInneschi(I).Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		Next I
		
		sKey = "labOreLavoro"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		For I = 1 To 4
			labOreLavoro(I).Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		Next I
		
		sKey = "labErroriInnesco"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		For I = 1 To 4
			labErroriInnesco(I).Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		Next I
		
		' The button defaults "F1", "F5", "F6" and "F10" match the keys handled in
		' frmDiagThermal_KeyDown.
		sDefault = "F1"
		sKey = "butConsumabili"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		butConsumabili.Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		
		sDefault = "F5"
		sKey = "butFaultInfo"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		butFaultInfo.Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		
		sDefault = "F6"
		sKey = "butClear"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		butClear.Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		
		sDefault = "F10"
		sKey = "butChiudi"
		sRet = Space(256)
        Ret = GetPrivateProfileStringW(sName, sKey, sDefault, sRet, 256, szMsgFilePathDorbeFen)
		butChiudi.Text = Microsoft.VisualBasic.Left(Trim(sRet), Len(Trim(sRet)) - 1)
		
	End Sub
	
	Sub ShowDataTest_Thermal()
		
		Dim FaultIndex As Short
        Dim K As Short
		Dim Generatore As Short
		Dim nID As String
		Dim sOre As String
		Dim sMinuti As String
        Dim bAbilitaFault As Boolean
		Dim sTemp As String
        Dim sBar As String

        bAbilitaFault = False

        If Me.Visible Then
            ' Data shown always belong to the selected tab, taken as generator number
            ' SelectedIndex + 1.
            Generatore = tabStripTestThermal.SelectedIndex + 1
			'relativo alla sequenza di lavorazione
            nID = CStr(tDatiPerTest_T(Generatore - 1).nProcessoID(2))
			' A process ID of zero clears the title; a non-zero ID with no matching entry leaves
			' the previous title in place.
			If nID <> "0" Then
                ' Stops one short of UBound, so the last element of ArrayProcessi_Thermal is never
                ' compared.
                For FaultIndex = 0 To UBound(ArrayProcessi_Thermal) - 1
                    ' Compares five characters starting at the second one of each entry with the
                    ' ID text, e.g. nID "12345" matches an entry whose characters 2 to 6 are
                    ' "12345".
                    If nID = Mid(ArrayProcessi_Thermal(FaultIndex), 2, 5) Then
                        labTitolo.Text = ArrayProcessi_Thermal(FaultIndex)
                        Exit For
                    End If
                Next
            Else
                labTitolo.Text = ""
            End If
			
			'dati per generatore
			If bComunicazioniConfigurate = False Or bOpzDbtFullPresente = False Then Exit Sub
			' An absent or not yet initialised generator leaves its text boxes as they were.
			If ArrayGeneratori_Thermal(Generatore - 1).bPresente Then
                If ArrayGeneratori_Thermal(Generatore - 1).bInizializzato Then

                    txtProcessID(Generatore).Text = CStr(tDatiPerTest_T(Generatore - 1).nProcessoID(2))
                    txtSetPointTensione(Generatore).Text = CStr(tDatiPerTest_T(Generatore - 1).nSetpointTensione)
                    txtSetPointCorrente(Generatore).Text = CStr(tDatiPerTest_T(Generatore - 1).nSetpointCorrente)
                    ' nStatoSistema(0) is used directly as an index into sTestiStatus_T.
                    txtStatoSistema(Generatore).Text = sTestiStatus_T(tDatiPerTest_T(Generatore - 1).nStatoSistema(0))

                    ' Analisi Errori dal File
                    With tDiagDaGen_T(Generatore - 1)
                        ' The three checks run in order and later ones override, so DPC wins over
                        ' DMC and DMC over CCM when several devices report a fault.
                        FaultIndex = -1
                        If .tDevice(CCM).tFaultStatus.nFaultStatus <> 0 Then FaultIndex = CCM
                        If .tDevice(DMC).tFaultStatus.nFaultStatus <> 0 Then FaultIndex = DMC
                        If .tDevice(DPC).tFaultStatus.nFaultStatus <> 0 Then FaultIndex = DPC

                        ' A timeout counts as an error even with no device fault; it shows
                        ' "TimeOut" and keeps the fault button disabled, since there is no device
                        ' message to show.
                        If FaultIndex = -1 And tDatiPerTest_T(Generatore - 1).bTimeOut = False Then
                            txtErroreSistema(Generatore).Text = ""
                            txtErroreSistema(Generatore).BackColor = txtStatoSistema(Generatore).BackColor
                            txtErroreSistema(Generatore).ForeColor = txtStatoSistema(Generatore).ForeColor

                            bAbilitaFault = False
                        Else
                            ' Any error, timeout included, paints the box with the error colour;
                            ' the no-error branch copies the colours of txtStatoSistema.
                            txtErroreSistema(Generatore).BackColor = CType(ThermalGenerali.mFormBackColorError, System.Drawing.Color)
                            txtErroreSistema(Generatore).ForeColor = System.Drawing.Color.Black

                            If tDatiPerTest_T(Generatore - 1).bTimeOut Then
                                txtErroreSistema(Generatore).Text = "TimeOut"
                                bAbilitaFault = False
                            Else
                                txtErroreSistema(Generatore).Text = tDiagDaGen_T(Generatore - 1).tDevice(FaultIndex).tFaultStatus.sErrTitle
                                bAbilitaFault = True
                            End If
                        End If
                    End With

                    ' Mezzi OUT
                    With DatiInviati_Thermal(Generatore - 1)
                        txtPilotGAS(Generatore).Text = .sPilotGas
                        txtCutGAS(Generatore).Text = .sCutGas
                        txtShieldGAS(Generatore).Text = .sShieldGas

                        'riconversione pressioni in bar
                        sTemp = CStr(tDatiPerTest_T(Generatore - 1).nPressPreflusso / 10)
                        ' Raw pressures are divided by 10 before conversion, e.g. 725 becomes
                        ' 72.5; CStr writes it with the current culture's decimal separator before
                        ' PsiToBar receives it.
                        sBar = PsiToBar(sTemp, 1)
                        txtPressPreflusso(Generatore).Text = sBar
                        sTemp = CStr(tDatiPerTest_T(Generatore - 1).nPressTaglio / 10)
                        sBar = PsiToBar(sTemp, 1)
                        txtPressTaglio(Generatore).Text = sBar

                        ' Option Compare Text makes this test case-insensitive, so "h2o" also
                        ' selects the H2O pressure field.
                        If DatiInviati_Thermal(Generatore - 1).sShieldGas = "H2O" Then
                            sTemp = CStr(tDatiPerTest_T(Generatore - 1).nPressProtezioneH2O / 10)
                        Else
                            sTemp = CStr(tDatiPerTest_T(Generatore - 1).nPressProtezione / 10)
                        End If

                        sBar = PsiToBar(sTemp, 1)
                        txtPressProtezione(Generatore).Text = sBar
                        txtNumInneschi(Generatore).Text = CStr(tDatiPerTest_T(Generatore - 1).nNumInneschi)

                        ' Minutes are split with integer division and Mod, e.g. 125 gives "02:05";
                        ' the "00" format pads but does not truncate, so 6000 gives "100:00".
                        sOre = VB6.Format(tDatiPerTest_T(Generatore - 1).nMinutiLavoroArco \ 60, "00")
                        sMinuti = VB6.Format(tDatiPerTest_T(Generatore - 1).nMinutiLavoroArco Mod 60, "00")

                        txtOreLavoro(Generatore).Text = sOre & ":" & sMinuti

                        txtNumErroriInnesco(Generatore).Text = CStr(tDatiPerTest_T(Generatore - 1).nNumErroriInnesco)

                    End With
                End If
            End If

            ' Reached only when communications and the full option are configured; otherwise the
            ' early Exit Sub leaves the enabled state set by Activated.
            If bAbilitaFault Then
                'abilita la visualizzazione degli errori
                butFaultInfo.Enabled = True
            Else
                butFaultInfo.Enabled = False
            End If
            With tDatiPerTest_T(Generatore - 1)
                ' Firmware and hardware text is written only when all nine firmware parts and the
                ' CCM hardware revision are non-empty; otherwise the boxes keep their previous
                ' values.
                If .sFwMajor(CCM) <> "" And .sFwMinor(CCM) <> "" And .sFwDevel(CCM) <> "" And .sFwMajor(DMC) <> "" And .sFwMinor(DMC) <> "" And .sFwDevel(DMC) <> "" And .sFwMajor(DPC) <> "" And .sFwMinor(DPC) <> "" And .sFwDevel(DPC) <> "" And .sHwRevision(CCM) <> "" Then
                    'se non c'è veogna di chiedere? Non so quando dovrebbe andare a vuoto...ma se anche va a vuoto (cosi come non riesce a leggere il Fault quando lo usa) per non rompere troppo le palle...facciamolo filare(bello tosto)
                    txtFwCCM(Generatore).Text = .sFwMajor(CCM) & "." & .sFwMinor(CCM) & "." & .sFwDevel(CCM)
                    txtFwDMC(Generatore).Text = .sFwMajor(DMC) & "." & .sFwMinor(DMC) & "." & .sFwDevel(DMC)
                    txtFwDPC(Generatore).Text = .sFwMajor(DPC) & "." & .sFwMinor(DPC) & "." & .sFwDevel(DPC)
                    txtHw(Generatore).Text = .sHwRevision(CCM)
                End If
            End With
        End If

    End Sub
	
	Private Sub frmDiagThermal_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		
		' Under Option Strict Off a non-zero handle converts to True, so this runs whenever the
		' window handle exists.
		If Me.Handle.ToInt32 Then
			Call SetTopmostWindow(Me.Handle.ToInt32)
			Me.Location = nPointThermalDiag
		End If
		
		' "ITA" selects the Italian label; every other value of sLangExtension gets the English
		' one.
		If sLangExtension = "ITA" Then
            statusBar.Items.Item(0).Text = "Versione: " & szVersione
        Else
            statusBar.Items.Item(0).Text = "Version: " & szVersione
        End If

        ' Both flags must be set; ShowDataTest_Thermal below may still disable butFaultInfo when
        ' the selected generator has no device fault.
        If bComunicazioniConfigurate And bOpzDbtFullPresente Then
            butFaultInfo.Enabled = True
            butClear.Enabled = True
        Else
            butFaultInfo.Enabled = False
            butClear.Enabled = False
        End If

        ' The tab must be selected before the refresh, because ShowDataTest_Thermal reads the
        ' generator number from SelectedIndex.
        tabStripTestThermal.SelectedIndex = IndexGeneratoreAttuale - 1
        Call ShowDataTest_Thermal()

        System.Windows.Forms.Application.DoEvents()

        butConsumabili.Enabled = True
        butConsumabili.Visible = True

		AttivaTabStripDiag_Thermal(IndexGeneratoreAttuale - 1)
		
	End Sub
	
	Private Sub frmDiagThermal_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		' F2 to F4 and F7 to F9 have empty cases and do nothing; F1, F5, F6 and F10 run the same
		' handlers as the buttons.
		Select Case KeyCode
			Case System.Windows.Forms.Keys.F1
				butConsumabili_Click(butConsumabili, New System.EventArgs())
			Case System.Windows.Forms.Keys.F2
			Case System.Windows.Forms.Keys.F3
			Case System.Windows.Forms.Keys.F4
			Case System.Windows.Forms.Keys.F5
				butFaultInfo_Click(butFaultInfo, New System.EventArgs())
			Case System.Windows.Forms.Keys.F6
				butClear_Click(butClear, New System.EventArgs())
			Case System.Windows.Forms.Keys.F7
			Case System.Windows.Forms.Keys.F8
			Case System.Windows.Forms.Keys.F9
			Case System.Windows.Forms.Keys.F10
				butChiudi_Click(butChiudi, New System.EventArgs())
		End Select
	End Sub
	
	Private Sub frmDiagThermal_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Dim K As Short
		
		' Saved here so that every later activation moves the window back to its load position.
		nPointThermalDiag = Me.Location
        ' Called before the tab removal so that every designer page is titled first.
        Call LeggiFileTestiDiag_Thermal()

        ' Goes from the last page down so that removing a page does not shift the indexes of pages
        ' still to be checked; the Count test skips indexes with no page.
        For K = 4 To 1 Step -1
            If Not ArrayGeneratori_Thermal(K - 1).bPresente Then
                If tabStripTestThermal.TabPages.Count > (K - 1) Then
                    tabStripTestThermal.Controls.Remove(tabStripTestThermal.TabPages(K - 1))
                End If
            End If
        Next

        ' Mono leaves no page selected once the selected page (3, the designer's) is removed.
        tabStripTestThermal.SelectedIndex = IndexGeneratoreAttuale - 1

        'inizializzazione dati dianostici x test
        For K = 1 To 4
            ' Resets all four generators, present or not; Array.Clear zeroes the arrays and keeps
            ' their lengths.
            With tDatiPerTest_T(K - 1)
                Array.Clear(.nProcessoID, 0, .nProcessoID.Length)
                .nSetpointTensione = 0
                .nSetpointCorrente = 0
                Array.Clear(.nStatoSistema, 0, .nStatoSistema.Length)
                Array.Clear(.nFaultStatus, 0, .nFaultStatus.Length)
                Array.Clear(.nLastFaultStatus, 0, .nLastFaultStatus.Length)
                .sGasPreflusso = ""
                .sGasTaglio = ""
                .sGasProtezione = ""
                .nPressPreflusso = 0
                .nPressTaglio = 0
                .nPressProtezione = 0
                .nPressProtezioneH2O = 0
                .nNumInneschi = 0
                .nOreLavoroMacchina = 0
                .nMinutiLavoroArco = 0
                .nNumErroriInnesco = 0
            End With
        Next

        ' The first refresh runs only after the data have been zeroed and InitDataDiag has run.
        Call InitDataDiag()
        Call ShowDataTest_Thermal()
    End Sub
	
	Private Sub frmDiagThermal_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		Dim Form As System.Windows.Forms.Form
		Dim K As Short
		
		' bUnloading stops re-entry while the loop below closes other forms whose own close
		' handlers may reach this code again.
		If Not bUnloading Then
			bUnloading = True
			' Goes backwards because each closed form leaves OpenForms and would shift the later
			' items; index 0, the first form opened, is not closed here.
			For K = System.Windows.Forms.Application.OpenForms.Count - 1 To 1 Step -1
				Form = System.Windows.Forms.Application.OpenForms.Item(K)
                Form.Close()
			Next K
		End If
	End Sub
	Private Sub Picture1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Picture1.Click
		
		'se trace non è attivo lo attivo
		If Not bDebug And Not bTrace Then
			' Only when neither flag is set is trace switched on; an existing debug or trace
			' setting is left as it is.
			bDebug = False
			bTrace = True
        End If

        ' Each click toggles the trace window, making it topmost when it is shown.
        If Not frmTrace1.Visible Then
            Call SetTopmostWindow(frmTrace1.Handle.ToInt32)
            frmTrace1.Visible = True
        Else
            frmTrace1.Visible = False

            ' Hiding the trace window also hides the timing window and clears its topmost state.
            If frmTiming1.Visible Then
                Call SetNoTopmostWindow(frmTiming1.Handle.ToInt32)
                frmTiming1.Visible = False
            End If
        End If
		
	End Sub
End Class
