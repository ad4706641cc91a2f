' Keeps a tab strip of thermal generators in step with the shared current-generator index.
' Choosing a tab makes its generator current, then either shows that generator's stored test data
' or resets the status captions and clears the diagnostic boxes. Every handler records the
' selected tab in nPreviousTabDiag. The Selecting handler cancels the change when the generator at
' the currently selected index is not flagged present.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmThermalDiag
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region 

	Private Sub tabStripTestThermal_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tabStripTestThermal.SelectedIndexChanged
		
		Dim nIndice As Short
		
		nPreviousTabDiag = tabStripTestThermal.SelectedIndex
		
		' Tabs count from zero and generators from one, so tab 0 is generator 1 and the array is
		' read at nIndice - 1.
		nIndice = tabStripTestThermal.SelectedIndex + 1
		
		' Picking the generator that is already current does nothing, which also ends the re-entry
		' caused when AttivaTabStripDiag_Thermal sets SelectedIndex again.
		If nIndice = Generali.IndexGeneratoreAttuale Then Exit Sub
		Generali.IndexGeneratoreAttuale = nIndice
		
		' DoEvents lets queued events run, and a newer tab change may replace the current
		' generator; in that case this call stops and leaves the newer one in charge.
		Application.DoEvents()
		If Generali.IndexGeneratoreAttuale <> nIndice Then Exit Sub
		If ThermalGestioneTabelle.ArrayGeneratori_Thermal(nIndice - 1).bInizializzato = True Then
			ShowDataTest_Thermal()
		Else
			InitDataDiag()
		End If
		
		AttivaTabStripDiag_Thermal(Generali.IndexGeneratoreAttuale - 1)
		
		
		nPreviousTabDiag = tabStripTestThermal.SelectedIndex
		
	End Sub
	
	Private Sub InitDataDiag()
		
		Dim nIndice As Short
		
		' Status captions are indexed by status code, from 0 to 13.
		ThermalGenerali.sTestiStatus_T(0) = "Power On Reset"
		ThermalGenerali.sTestiStatus_T(1) = "Idle"
		ThermalGenerali.sTestiStatus_T(2) = "Priming Coolant Pump"
		ThermalGenerali.sTestiStatus_T(3) = "Pre-Flowing"
		ThermalGenerali.sTestiStatus_T(4) = "Waiting For CNC Start"
		ThermalGenerali.sTestiStatus_T(5) = "Holding Pilot Ignition"
		ThermalGenerali.sTestiStatus_T(6) = "Ignition Delay"
		ThermalGenerali.sTestiStatus_T(7) = "Igniting"
		ThermalGenerali.sTestiStatus_T(8) = "Piloting"
		ThermalGenerali.sTestiStatus_T(9) = "Ramping"
		ThermalGenerali.sTestiStatus_T(10) = "Working"
		ThermalGenerali.sTestiStatus_T(11) = "Stopping"
		ThermalGenerali.sTestiStatus_T(12) = "Auto Pilot Delaying"
		ThermalGenerali.sTestiStatus_T(13) = "Plasma Disabled"
		
		' Only the four controls at indices 1 to 4 are cleared in each control array.
		For nIndice = 1 To 4
			txtProcessID.Item(nIndice).Text = ""
			txtSetPointTensione.Item(nIndice).Text = ""
			txtSetPointCorrente.Item(nIndice).Text = ""
			txtStatoSistema.Item(nIndice).Text = ""
			txtErroreSistema.Item(nIndice).Text = ""
			txtPilotGAS.Item(nIndice).Text = ""
			txtCutGAS.Item(nIndice).Text = ""
			txtShieldGAS.Item(nIndice).Text = ""
			txtPressPreflusso.Item(nIndice).Text = ""
			txtPressTaglio.Item(nIndice).Text = ""
			txtPressProtezione.Item(nIndice).Text = ""
			txtNumInneschi.Item(nIndice).Text = ""
			txtOreLavoro.Item(nIndice).Text = ""
			txtNumErroriInnesco.Item(nIndice).Text = ""
		Next nIndice
		
	End Sub
	
	Private Sub AttivaTabStripDiag_Thermal(ByRef nTabStrip As Short)
		
		tabStripTestThermal.SelectedIndex = nTabStrip
		
	End Sub
	
	Private Sub tabStripTestThermal_Selecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabStripTestThermal.Selecting
		
		nPreviousTabDiag = tabStripTestThermal.SelectedIndex
		If ThermalGestioneTabelle.ArrayGeneratori_Thermal(tabStripTestThermal.SelectedIndex).bPresente = False Then
			'Disable the user changing to this tab
			e.Cancel = True
		End If
		
	End Sub
	
	''' <summary>
	''' Runs before the change takes effect, so this stores the tab being left.
	''' </summary>
	Private Sub tabStripTestThermal_Deselecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabStripTestThermal.Deselecting
		
		nPreviousTabDiag = tabStripTestThermal.SelectedIndex
		
	End Sub
End Class
