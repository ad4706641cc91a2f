' Drives a diagnostic window for up to two plasma generators, with one tab per generator. Load
' removes the tabs of absent generators, clears the text boxes and saves the window position.
' Activated restores that position and selects the tab for the current generator, and the tab
' events block any switch to a generator that is not present. Closing this form closes the other
' open forms, and clicking its body lets the user drag the window.
Option Compare Text
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmCylevanDiag
	Inherits System.Windows.Forms.Form
	
#Region "Upgrade Support "
#End Region 
	
	
	''' <summary>
	''' Colours each status label from the flags of generator nG, which is 1-based, so entry nG - 1
	''' is read. A set flag gives the error colour and a clear flag the normal colour. The error
	''' code label turns to the error colour whenever the code text is anything other than "0".
	''' </summary>
	Private Sub ShowStatusBits_Cylevan(ByVal nG As Short)
		labCurrentFlow.BackColor = IIf(tDatiPerTest_C(nG - 1).bCurrentFlow, mFormBackColorError_C, mFormBackColorNormal_C)
		labRunAck.BackColor = IIf(tDatiPerTest_C(nG - 1).bRunAcknowledge, mFormBackColorError_C, mFormBackColorNormal_C)
		labProcActive.BackColor = IIf(tDatiPerTest_C(nG - 1).bProcessActive, mFormBackColorError_C, mFormBackColorNormal_C)
		labMainCurrent.BackColor = IIf(tDatiPerTest_C(nG - 1).bMainCurrent, mFormBackColorError_C, mFormBackColorNormal_C)
		labPowerSourceReady.BackColor = IIf(tDatiPerTest_C(nG - 1).bPowerSourceReady, mFormBackColorError_C, mFormBackColorNormal_C)
		labProtocolMode.BackColor = IIf(tDatiPerTest_C(nG - 1).bProtocolMode, mFormBackColorError_C, mFormBackColorNormal_C)
		labErrorCode.BackColor = IIf(tDatiPerTest_C(nG - 1).sErrorCode <> "0", mFormBackColorError_C, mFormBackColorNormal_C)
		labPurgeActive.BackColor = IIf(tDatiPerTest_C(nG - 1).bPurgeActive, mFormBackColorError_C, mFormBackColorNormal_C)
		labPlasmaPreAct.BackColor = IIf(tDatiPerTest_C(nG - 1).bPlasmaPreflowActive, mFormBackColorError_C, mFormBackColorNormal_C)
		labPlasmaCutAct.BackColor = IIf(tDatiPerTest_C(nG - 1).bPlasmaCutflowActive, mFormBackColorError_C, mFormBackColorNormal_C)
		labSecPreAct.BackColor = IIf(tDatiPerTest_C(nG - 1).bSecondaryPreflowActive, mFormBackColorError_C, mFormBackColorNormal_C)
		labSecCutAct.BackColor = IIf(tDatiPerTest_C(nG - 1).bSecondaryCutflowActive, mFormBackColorError_C, mFormBackColorNormal_C)
		labPurgeActive.BackColor = IIf(tDatiPerTest_C(nG - 1).bPurgeActive, mFormBackColorError_C, mFormBackColorNormal_C)

		labConsoleReady.BackColor = IIf(tDatiPerTest_C(nG - 1).bConsoleReady, mFormBackColorError_C, mFormBackColorNormal_C)
		labArcTransferred.BackColor = IIf(tDatiPerTest_C(nG - 1).bArcTransferred, mFormBackColorError_C, mFormBackColorNormal_C)
		labPilotArcActive.BackColor = IIf(tDatiPerTest_C(nG - 1).bPilotArcActive, mFormBackColorError_C, mFormBackColorNormal_C)
		labCornerAck.BackColor = IIf(tDatiPerTest_C(nG - 1).bCornerAknlowledge, mFormBackColorError_C, mFormBackColorNormal_C)
		labSpotAck.BackColor = IIf(tDatiPerTest_C(nG - 1).bSpotAcknowledge, mFormBackColorError_C, mFormBackColorNormal_C)
		labMarkAck.BackColor = IIf(tDatiPerTest_C(nG - 1).bMarkAcknowledge, mFormBackColorError_C, mFormBackColorNormal_C)
		labHardFault.BackColor = IIf(tDatiPerTest_C(nG - 1).bHardFault, mFormBackColorError_C, mFormBackColorNormal_C)
	End Sub
	
	Private Sub frmDiagCylevan_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		' Only a created window has a nonzero handle, so it can be made topmost and moved back to
		' the position saved in Load.
		If Me.Handle.ToInt32 <> 0 Then
			Call SetTopmostWindow(Me.Handle.ToInt32)
			Me.Location = nPointCylevanDiag
		End If
		
		butFaultInfo.Enabled = True
		butClear.Enabled = False
		butTEST.Enabled = False
		' IndexGeneratoreAttuale is 1-based and the tab index is 0-based. For example, generator 2
		' selects tab 1.
		tabStripTestCylevan.SelectedIndex = IndexGeneratoreAttuale - 1
		ShowDataTest_Cylevan()
		System.Windows.Forms.Application.DoEvents()
		butConsumabili.Enabled = True
		butConsumabili.Visible = True
		' Assigns the same index again. SelectedIndexChanged fires only when the index actually
		' changes.
		AttivaTabStripDiag_Cylevan(IndexGeneratoreAttuale - 1)
		
	End Sub
	
	
	Private Sub frmDiagCylevan_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
		' Only F1 (consumables), F5 (fault info) and F10 (close) do anything. Each one calls its
		' button's click handler directly, so the key and the button behave the same.
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Select Case KeyCode
			Case System.Windows.Forms.Keys.F1 'F1 Consumabili
				butConsumabili_Click(butConsumabili, New System.EventArgs())
			Case System.Windows.Forms.Keys.F2 'F2 non usato
			
			Case System.Windows.Forms.Keys.F3 'F3 non usato
				
			Case System.Windows.Forms.Keys.F4 'F4 non usato
				
			Case System.Windows.Forms.Keys.F5 'F5 FAult
				butFaultInfo_Click(butFaultInfo, New System.EventArgs())
			Case System.Windows.Forms.Keys.F6 'F6 non usato
				
			Case System.Windows.Forms.Keys.F7 'F7 non usato
				
			Case System.Windows.Forms.Keys.F8 'F8 non usato
				
			Case System.Windows.Forms.Keys.F9 'F9 non usato
				
			Case System.Windows.Forms.Keys.F10 'F10 Chiudi
				butChiudi_Click(butChiudi, New System.EventArgs())
		End Select
	End Sub
	
	Private Sub frmDiagCylevan_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim j As Short
		
		If IsEmulator() Then
			' In the emulator the form is centred on a 1024x768 screen before its position is
			' saved.
			Me.Left = CInt((1024 - Me.Size.Width) / 2)
			Me.Top = CInt((768 - Me.Size.Height) / 2)
		End If
		
		' Activated reads this saved position to put the window back each time the form gets
		' focus.
		nPointCylevanDiag = Me.Location
		
		' Stores the default edit background colour, taken from text box 1, for later use as the
		' normal colour.
		mEditBackColorNormal_C = txtProcessID.Item(1).BackColor
		LeggiFileTestiDiag_Cylevan()
		
		' Runs from generator 2 down to generator 1 so that removing tab 1 first leaves tab 0 at
		' its index. For example, with both generators absent, tab 1 is removed and then tab 0.
		' The Count check skips any tab that no longer exists.
		For j = 2 To 1 Step -1
			If Not tArrayGeneratori_Cylevan(j - 1).bPresente Then
				If tabStripTestCylevan.TabPages.Count > j - 1 Then
					tabStripTestCylevan.Controls.Remove(tabStripTestCylevan.TabPages.Item(j - 1))
				End If
			End If
		Next j
		
		InitDataDiag()
		ShowDataTest_Cylevan()
		
	End Sub
	Private Sub frmDiagCylevan_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		Dim TheForm As System.Windows.Forms.Form
		Dim i As Short
		
		' bUnloading stops re-entry while the other forms close and fire their own handlers.
		If Not bUnloading Then
			bUnloading = True
			' Goes downward because each closed form leaves OpenForms. It stops at index 1, so the
			' form at index 0 stays open.
			For i = System.Windows.Forms.Application.OpenForms.Count - 1 To 1 Step -1
				TheForm = System.Windows.Forms.Application.OpenForms.Item(i)
				TheForm.Close()
			Next i
		End If
		
		
	End Sub
	
	
	Private Sub Picture1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Picture1.Click
		
		' Turns trace on if neither debug nor trace is active, so the trace window has something
		' to show.
		If Not bDebug And Not bTrace Then
			bDebug = False
			bTrace = True
		End If
		' Toggles the trace window. Hiding it also hides the timing window and clears its topmost
		' state.
		If Not frmTrace1.Visible Then
			Call SetTopmostWindow(frmTrace1.Handle.ToInt32)
			frmTrace1.Visible = True
		Else
			frmTrace1.Visible = False
			If frmTiming1.Visible Then
				Call SetNoTopmostWindow(frmTiming1.Handle.ToInt32)
				frmTiming1.Visible = False
			End If
		End If
		
	End Sub
	
	Private Sub tabStripTestCylevan_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tabStripTestCylevan.SelectedIndexChanged
		Dim nIndex As Short
		
		nPreviousTabDiag = tabStripTestCylevan.SelectedIndex
		
		nIndex = tabStripTestCylevan.SelectedIndex + 1
		
		' Selecting the tab of the generator already in use does not refresh the data.
		If nIndex = IndexGeneratoreAttuale Then Exit Sub
		System.Windows.Forms.Application.DoEvents()
		ShowDataTest_Cylevan()
		' Passes the index as an expression, so the ByRef parameter gets a temporary copy and
		' nIndex does not change.
		AttivaTabStripDiag_Cylevan(nIndex - 1)
		
		nPreviousTabDiag = tabStripTestCylevan.SelectedIndex
	End Sub
	
	
	Private Sub InitDataDiag()
		Dim nG As Short
		
		For nG = 1 To 2
			
			' The text box control arrays are indexed 1 and 2, one entry per generator, so the
			' loop runs from 1 to 2.
			txtProcessID(nG).Text = ""
			txtSetPointTensione(nG).Text = ""
			txtSetPointCorrente(nG).Text = ""
			txtErroreSistema(nG).Text = ""
			
			txtGasPreflow(nG).Text = ""
			txtGasCutflow(nG).Text = ""
			txtGasSecondaryPreflow(nG).Text = ""
			txtGasSecondaryCutflow(nG).Text = ""
			
			txtPressionePreflow(nG).Text = ""
			txtPressioneCutflow(nG).Text = ""
			txtPressioneSecondaryPreflow(nG).Text = ""
			txtPressioneSecondaryCutflow(nG).Text = ""
			
			txtModelloGeneratore(nG).Text = ""
			txtVersioneFirmware(nG).Text = ""
			txtModelloTorcia(nG).Text = ""
			txtModelloConsole(nG).Text = ""
			txtMatricola(nG).Text = ""
			txtLunghezzaCavoGAS(nG).Text = ""
			
			txtCoolantTemperature(nG).Text = ""
			txtCoolantFlow(nG).Text = ""
			
		Next nG
		
	End Sub
	
	
	Private Sub AttivaTabStripDiag_Cylevan(ByRef nTabStrip As Short)
		
		tabStripTestCylevan.SelectedIndex = nTabStrip
		
	End Sub
	
	
	Private Sub tabStripTestCylevan_Selecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabStripTestCylevan.Selecting
		nPreviousTabDiag = tabStripTestCylevan.SelectedIndex
		' Cancels the change when the generator for the target tab is not present. When generator 1
		' is absent its tab is removed once the form is activated, so the remaining tab then belongs
		' to generator 2.
		Dim nGen As Integer = e.TabPageIndex
		' The index is shifted only when generator 1 is absent and fewer than MAX_GEN_C tabs are
		' left. For example, if the only tab is generator 2's, TabPageIndex 0 becomes 1 and checks
		' generator 2. The nGen >= 0 test avoids reading the array with -1 when no tab is
		' targeted.
		If nGen >= 0 AndAlso Not tArrayGeneratori_Cylevan(0).bPresente AndAlso tabStripTestCylevan.TabPages.Count < MAX_GEN_C Then nGen = nGen + 1
		If nGen >= 0 AndAlso Not tArrayGeneratori_Cylevan(nGen).bPresente Then
			e.Cancel = True
		End If
	End Sub
	Private Sub tabStripTestCylevan_Deselecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabStripTestCylevan.Deselecting
		' Records the tab that is being left, before the selection moves.
		nPreviousTabDiag = tabStripTestCylevan.SelectedIndex
	End Sub
	
	
	Private Sub frmDiagCylevan_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = eventArgs.X
		Dim Y As Single = eventArgs.Y
		
		' Releases the mouse and sends a caption click to the window, so Windows moves it as
		' though its title bar were being dragged.
		ReleaseCapture()
		SendMessage(Me.Handle.ToInt32, WM_NCLBUTTONDOWN, HTCAPTION, 0)
	End Sub
End Class
