Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmKjellbergMonitor
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Creates the controls declared in the other pieces: the logo and title, the tab strip with the
	''' PS, GAC and STAT pages (frames of caption / field / unit rows), the function buttons and the
	''' status bar. The events are wired by the Handles clauses of the handlers.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New ToolTip(components)
		' Control arrays of the VB6 form; here only the unit labels _LabelN_1 belong to them.
		Me.Label1 = New VB6.LabelArray(components) : Me.Label2 = New VB6.LabelArray(components) : Me.Label4 = New VB6.LabelArray(components)
		Me.Label5 = New VB6.LabelArray(components) : Me.Label9 = New VB6.LabelArray(components)
		Me.frmPressioniInput = New VB6.GroupBoxArray(components) : Me.frmStatistiche = New VB6.GroupBoxArray(components)
		Me.frmStatus = New VB6.GroupBoxArray(components) : Me.frmVersione = New VB6.GroupBoxArray(components)
		Me.labCS = New VB6.LabelArray(components) : Me.labER = New VB6.LabelArray(components) : Me.labErroriInnesco = New VB6.LabelArray(components)
		Me.labFirmwareCCM = New VB6.LabelArray(components) : Me.labFirmwareDMC = New VB6.LabelArray(components) : Me.labFirmwareDPC = New VB6.LabelArray(components)
		Me.labHardware = New VB6.LabelArray(components) : Me.labInneschi = New VB6.LabelArray(components) : Me.labOreLavoro = New VB6.LabelArray(components)
		Me.labPC = New VB6.LabelArray(components) : Me.labPID = New VB6.LabelArray(components) : Me.labPP = New VB6.LabelArray(components)
		Me.labSP = New VB6.LabelArray(components) : Me.labST = New VB6.LabelArray(components) : Me.labTS = New VB6.LabelArray(components)
		Me.txtCutGAS = New VB6.TextBoxArray(components) : Me.txtErroreSistema = New VB6.TextBoxArray(components) : Me.txtFwCCM = New VB6.TextBoxArray(components)
		Me.txtFwDMC = New VB6.TextBoxArray(components) : Me.txtFwDPC = New VB6.TextBoxArray(components) : Me.txtHw = New VB6.TextBoxArray(components)
		Me.txtNumErroriInnesco = New VB6.TextBoxArray(components) : Me.txtNumInneschi = New VB6.TextBoxArray(components) : Me.txtOreLavoro = New VB6.TextBoxArray(components)
		Me.txtPilotGAS = New VB6.TextBoxArray(components) : Me.txtPressPreflusso = New VB6.TextBoxArray(components) : Me.txtPressProtezione = New VB6.TextBoxArray(components)
		Me.txtPressTaglio = New VB6.TextBoxArray(components) : Me.txtProcessID = New VB6.TextBoxArray(components) : Me.txtSetPointCorrente = New VB6.TextBoxArray(components)
		Me.txtSetPointTensione = New VB6.TextBoxArray(components) : Me.txtShieldGAS = New VB6.TextBoxArray(components) : Me.txtStatoSistema = New VB6.TextBoxArray(components)
		Me._Label1_1 = New Label : Me._Label2_1 = New Label : Me._Label4_1 = New Label : Me._Label5_1 = New Label : Me._Label9_1 = New Label
		Me.Label1.SetIndex(Me._Label1_1, CShort(1)) : Me.Label2.SetIndex(Me._Label2_1, CShort(1)) : Me.Label4.SetIndex(Me._Label4_1, CShort(1))
		Me.Label5.SetIndex(Me._Label5_1, CShort(1)) : Me.Label9.SetIndex(Me._Label9_1, CShort(1))
		' Form, tab strip and frames
		Me.Picture1 = New PictureBox : Me.labTitolo = New Label : Me.Label3 = New Label
		Me.statusBar = New StatusStrip : Me.statusBar_Panel1 = New ToolStripStatusLabel : Me.statusBar_Panel2 = New ToolStripStatusLabel
		Me.statusBar_Panel3 = New ToolStripStatusLabel : Me.statusBar_Panel4 = New ToolStripStatusLabel
		Me.butPartiDiUsura = New Button : Me.butInfoErrori = New Button : Me.butInfoCondition = New Button : Me.butAzzeraStatistiche = New Button : Me.butChiudi = New Button
		Me.tabStripMonit_Kjellberg = New TabControl : Me.tabPage_PS = New TabPage : Me.tabPage_GAC = New TabPage : Me.tabPage_STAT = New TabPage
		Me.frmStatus_PS = New GroupBox : Me.frmVersione_PS = New GroupBox : Me.frmStatus_GAC = New GroupBox : Me.frmVersione_GAC = New GroupBox
		Me.frm_PSE = New GroupBox : Me.frm_GCE = New GroupBox : Me.frm_PSP = New GroupBox
		' PS page
		Me.labCuttingCurrentActual = New Label : Me.txtCuttingCurrentActual = New TextBox
		Me.labCuttingVoltageActual = New Label : Me.txtCuttingVoltageActual = New TextBox
		Me.labCuttingCurrentSet = New Label : Me.txtCuttingCurrentSet = New TextBox : Me.Label14 = New Label
		Me.labReserve1 = New Label : Me.txtReserve1 = New TextBox
		Me.labDigitalSignals = New Label : Me.txtDigitalSignals = New TextBox
		Me.labCornerCurrentSet = New Label : Me.txtCornerCurrentSet = New TextBox : Me.Label16 = New Label
		Me.labPreGasTime = New Label : Me.txtPreGasTime = New TextBox
		Me.labPostGasTime = New Label : Me.txtPostGasTime = New TextBox
		Me.labUpSlopeTime = New Label : Me.txtUpSlopeTime = New TextBox
		Me.labDownSlopeTime = New Label : Me.txtDownSlopeTime = New TextBox : Me.Label15 = New Label
		Me.labConditionPowerSource = New Label : Me.txtConditionPowerSource = New TextBox
		Me.labLasErrorPowerSource = New Label : Me.txtLasErrorPowerSource = New TextBox
		Me.labCuttingTime = New Label : Me.txtCuttingTime = New TextBox
		Me.labCuttingNumber = New Label : Me.txtCuttingNumber = New TextBox
		Me.labArcInterruptions = New Label : Me.txtArcInterruptions = New TextBox
		Me.labDigitalInputs1 = New Label : Me.txtDigitalInputs1 = New TextBox
		Me.labDigitalInputs2 = New Label : Me.txtDigitalInputs2 = New TextBox
		Me.labReserve2 = New Label : Me.txtReserve2 = New TextBox
		Me.labPSE = New Label : Me.txtPSE = New TextBox : Me.labPSSV = New Label : Me.txtPSSV = New TextBox
		' GAC page
		Me.labGasCode = New Label : Me.txtGasCode = New TextBox
		Me.labFlowRateSetValuePG1 = New Label : Me.txtFlowRateSetValuePG1 = New TextBox
		Me.labFlowRateSetValuePG2 = New Label : Me.txtFlowRateSetValuePG2 = New TextBox
		Me.labFlowRateSetValuePG3 = New Label : Me.txtFlowRateSetValuePG3 = New TextBox
		Me.labFlowRateSetValueWG1 = New Label : Me.txtFlowRateSetValueWG1 = New TextBox
		Me.labFlowRateSetValueWG2 = New Label : Me.txtFlowRateSetValueWG2 = New TextBox
		Me.labSpecialIdentification = New Label : Me.txtSpecialIdentification = New TextBox
		Me.labCuttingCurrentSetValue = New Label : Me.txtCuttingCurrentSetValue = New TextBox : Me.Label24 = New Label
		Me.labPressureSetValue = New Label : Me.txtPressureSetValue = New TextBox : Me.Label22 = New Label
		Me.labConditionGasControl = New Label : Me.txtConditionGasControl = New TextBox
		Me.labError = New Label : Me.txtError = New TextBox
		Me.labErrorCode = New Label : Me.txtErrorCode = New TextBox
		Me.labGCE = New Label : Me.txtGCE = New TextBox : Me.labGCSV = New Label : Me.txtGCSV = New TextBox
		' STAT page: the counters are labels
		Me.labKjellbergRes_PSE = New Label : Me.txtKjellbergRes_PSE = New Label : Me.labKjellbergRes_GCE = New Label : Me.txtKjellbergRes_GCE = New Label
		Me.labErrorsCounter_PSE = New Label : Me.txtErrorsCounter_PSE = New Label : Me.labErrorsCounter_GCE = New Label : Me.txtErrorsCounter_GCE = New Label
		Me.labPendingsCounter_PSE = New Label : Me.txtPendingsCounter_PSE = New Label : Me.labPendingsCounter_GCE = New Label : Me.txtPendingsCounter_GCE = New Label
		Me.labTimeoutsRetry_PSE = New Label : Me.txtTimeoutsRetry_PSE = New Label : Me.labTimeoutsRetry_GCE = New Label : Me.txtTimeoutsRetry_GCE = New Label
		Me.labVirtualBreaksOnErrorCounter_PSE = New Label : Me.txtVirtualBreaksOnErrorCounter_PSE = New Label
		Me.labVirtualBreaksOnErrorCounter_GCE = New Label : Me.txtVirtualBreaksOnErrorCounter_GCE = New Label
		Me.labKjellbergRes_PSP = New Label : Me.txtKjellbergResRead_PSP = New Label : Me.txtKjellbergResWrite_PSP = New Label
		Me.labErrorsCounter_PSP = New Label : Me.txtErrorsCounterRead_PSP = New Label : Me.txtErrorsCounterWrite_PSP = New Label
		Me.labPendingsCounter_PSP = New Label : Me.txtPendingsCounterRead_PSP = New Label : Me.txtPendingsCounterWrite_PSP = New Label
		Me.labTimeoutsRetry_PSP = New Label : Me.txtTimeoutsRetryRead_PSP = New Label : Me.txtTimeoutsRetryWrite_PSP = New Label
		Me.labVirtualBreaksOnErrorCounter_PSP = New Label : Me.txtVirtualBreaksOnErrorCounterRead_PSP = New Label : Me.txtVirtualBreaksOnErrorCounterWrite_PSP = New Label
		Me.labKjellbergRes_GCP = New Label : Me.txtKjellbergResRead_GCP = New Label : Me.txtKjellbergResWrite_GCP = New Label
		Me.labErrorsCounter_GCP = New Label : Me.txtErrorsCounterRead_GCP = New Label : Me.txtErrorsCounterWrite_GCP = New Label
		Me.labPendingsCounter_GCP = New Label : Me.txtPendingsCounterRead_GCP = New Label : Me.txtPendingsCounterWrite_GCP = New Label
		Me.labTimeoutsRetry_GCP = New Label : Me.txtTimeoutsRetryRead_GCP = New Label : Me.txtTimeoutsRetryWrite_GCP = New Label
		Me.labVirtualBreaksOnErrorCounter_GCP = New Label : Me.txtVirtualBreaksOnErrorCounterRead_GCP = New Label : Me.txtVirtualBreaksOnErrorCounterWrite_GCP = New Label
		Me.Label6 = New Label : Me.Label7 = New Label : Me.Label8 = New Label : Me.Label10 = New Label : Me.Label11 = New Label : Me.Label12 = New Label
		' Declared by the VB6 form but without a place in this layout: created, not shown.
		Me.Label18 = New Label : Me.Label19 = New Label : Me.Label23 = New Label : Me.Label25 = New Label : Me.Label27 = New Label
		Me.Label29 = New Label : Me.Label30 = New Label : Me.Label33 = New Label : Me.Label34 = New Label : Me.Label36 = New Label
		Me.SuspendLayout()
		'
		'Title, buttons, status bar
		'
		Me.Picture1.BackColor = SystemColors.WindowText
		Me.Picture1.Image = My.Resources.Resources.LogoNew
		Me.Picture1.Location = New Point(4, 13)
		Me.Picture1.SizeMode = PictureBoxSizeMode.AutoSize
		Me.labTitolo.SetBounds(72, 16, 720, 28)
		Me.labTitolo.BorderStyle = BorderStyle.Fixed3D
		Me.labTitolo.Font = New Font("Verdana", 9.0!, FontStyle.Bold)
		Me.labTitolo.TextAlign = ContentAlignment.MiddleLeft
		Me.Label3.Visible = False
		Me.butPartiDiUsura.SetBounds(5, 528, 150, 41) : Me.butInfoErrori.SetBounds(155, 528, 150, 41)
		Me.butInfoCondition.SetBounds(305, 528, 150, 41) : Me.butAzzeraStatistiche.SetBounds(455, 528, 150, 41)
		Me.butChiudi.SetBounds(717, 528, 79, 41)
		Me.statusBar.AutoSize = False
		Me.statusBar.Items.AddRange(New ToolStripItem() {Me.statusBar_Panel1, Me.statusBar_Panel2, Me.statusBar_Panel3, Me.statusBar_Panel4})
		Me.statusBar.Size = New Size(800, 25)
		For Each p As ToolStripStatusLabel In Me.statusBar.Items
			p.AutoSize = False
			p.BorderSides = ToolStripStatusLabelBorderSides.All
			p.BorderStyle = Border3DStyle.Sunken
			p.Font = New Font("Verdana", 9.0!, FontStyle.Bold)
			p.Margin = New Padding(0)
			p.TextAlign = ContentAlignment.MiddleRight
		Next
		Me.statusBar_Panel1.Spring = True
		Me.statusBar_Panel1.TextAlign = ContentAlignment.MiddleLeft
		Me.statusBar_Panel2.Size = New Size(201, 25)
		Me.statusBar_Panel3.Size = New Size(71, 25)
		Me.statusBar_Panel4.Size = New Size(80, 25)
		'
		'tabStripMonit_Kjellberg: the page texts come from the message file on Load
		'
		Me.tabStripMonit_Kjellberg.SetBounds(7, 48, 786, 474)
		Me.tabStripMonit_Kjellberg.Font = New Font("Verdana", 9.0!, FontStyle.Bold)
		Me.tabStripMonit_Kjellberg.ItemSize = New Size(194, 30)
		Me.tabStripMonit_Kjellberg.SizeMode = TabSizeMode.Fixed
		Me.tabPage_PS.Text = "PS" : Me.tabPage_GAC.Text = "GAC" : Me.tabPage_STAT.Text = "STAT"
		Me.tabPage_PS.Controls.AddRange(New Control() {Me.frmStatus_PS, Me.frmVersione_PS})
		Me.tabPage_GAC.Controls.AddRange(New Control() {Me.frmStatus_GAC, Me.frmVersione_GAC})
		Me.tabPage_STAT.Controls.AddRange(New Control() {Me.frm_PSE, Me.frm_GCE, Me.frm_PSP})
		Me.tabStripMonit_Kjellberg.TabPages.AddRange(New TabPage() {Me.tabPage_PS, Me.tabPage_GAC, Me.tabPage_STAT})
		Me.frmStatus_PS.SetBounds(6, 6, 758, 290) : Me.frmVersione_PS.SetBounds(6, 302, 758, 62)
		Me.frmStatus_GAC.SetBounds(6, 6, 758, 206) : Me.frmVersione_GAC.SetBounds(6, 218, 758, 62)
		Me.frm_PSE.SetBounds(6, 6, 374, 170) : Me.frm_GCE.SetBounds(390, 6, 374, 170) : Me.frm_PSP.SetBounds(6, 182, 758, 198)
		Me.frm_GCE.Text = "Gas Control" : Me.frm_PSP.Text = "Parameters"
		'
		'PS page
		'
		Riga(frmStatus_PS, 0, 0, labCuttingCurrentActual, txtCuttingCurrentActual, _Label5_1, "A")
		Riga(frmStatus_PS, 0, 1, labCuttingVoltageActual, txtCuttingVoltageActual, _Label9_1, "V")
		Riga(frmStatus_PS, 0, 2, labCuttingCurrentSet, txtCuttingCurrentSet, Label14, "A")
		Riga(frmStatus_PS, 0, 3, labReserve1, txtReserve1)
		Riga(frmStatus_PS, 0, 4, labDigitalSignals, txtDigitalSignals)
		Riga(frmStatus_PS, 0, 5, labCornerCurrentSet, txtCornerCurrentSet, Label16, "A")
		Riga(frmStatus_PS, 0, 6, labPreGasTime, txtPreGasTime, _Label2_1, "ms")
		Riga(frmStatus_PS, 0, 7, labPostGasTime, txtPostGasTime, _Label1_1, "ms")
		Riga(frmStatus_PS, 0, 8, labUpSlopeTime, txtUpSlopeTime, _Label4_1, "ms")
		Riga(frmStatus_PS, 1, 0, labDownSlopeTime, txtDownSlopeTime, Label15, "ms")
		Riga(frmStatus_PS, 1, 1, labConditionPowerSource, txtConditionPowerSource)
		Riga(frmStatus_PS, 1, 2, labLasErrorPowerSource, txtLasErrorPowerSource)
		Riga(frmStatus_PS, 1, 3, labCuttingTime, txtCuttingTime)
		Riga(frmStatus_PS, 1, 4, labCuttingNumber, txtCuttingNumber)
		Riga(frmStatus_PS, 1, 5, labArcInterruptions, txtArcInterruptions)
		Riga(frmStatus_PS, 1, 6, labDigitalInputs1, txtDigitalInputs1)
		Riga(frmStatus_PS, 1, 7, labDigitalInputs2, txtDigitalInputs2)
		Riga(frmStatus_PS, 1, 8, labReserve2, txtReserve2)
		Riga(frmVersione_PS, 0, 0, labPSE, txtPSE)
		Riga(frmVersione_PS, 1, 0, labPSSV, txtPSSV)
		'
		'GAC page
		'
		Riga(frmStatus_GAC, 0, 0, labGasCode, txtGasCode)
		Riga(frmStatus_GAC, 0, 1, labFlowRateSetValuePG1, txtFlowRateSetValuePG1)
		Riga(frmStatus_GAC, 0, 2, labFlowRateSetValuePG2, txtFlowRateSetValuePG2)
		Riga(frmStatus_GAC, 0, 3, labFlowRateSetValuePG3, txtFlowRateSetValuePG3)
		Riga(frmStatus_GAC, 0, 4, labFlowRateSetValueWG1, txtFlowRateSetValueWG1)
		Riga(frmStatus_GAC, 0, 5, labFlowRateSetValueWG2, txtFlowRateSetValueWG2)
		Riga(frmStatus_GAC, 1, 0, labSpecialIdentification, txtSpecialIdentification)
		Riga(frmStatus_GAC, 1, 1, labCuttingCurrentSetValue, txtCuttingCurrentSetValue, Label24, "A")
		Riga(frmStatus_GAC, 1, 2, labPressureSetValue, txtPressureSetValue, Label22, "bar")
		Riga(frmStatus_GAC, 1, 3, labConditionGasControl, txtConditionGasControl)
		Riga(frmStatus_GAC, 1, 4, labError, txtError)
		Riga(frmStatus_GAC, 1, 5, labErrorCode, txtErrorCode)
		Riga(frmVersione_GAC, 0, 0, labGCE, txtGCE)
		Riga(frmVersione_GAC, 1, 0, labGCSV, txtGCSV)
		'
		'STAT page: equipment counters, then the parameter counters read / written for PS and GAC
		'
		Riga(frm_PSE, 0, 0, labKjellbergRes_PSE, txtKjellbergRes_PSE)
		Riga(frm_PSE, 0, 1, labErrorsCounter_PSE, txtErrorsCounter_PSE)
		Riga(frm_PSE, 0, 2, labPendingsCounter_PSE, txtPendingsCounter_PSE)
		Riga(frm_PSE, 0, 3, labTimeoutsRetry_PSE, txtTimeoutsRetry_PSE)
		Riga(frm_PSE, 0, 4, labVirtualBreaksOnErrorCounter_PSE, txtVirtualBreaksOnErrorCounter_PSE)
		Riga(frm_GCE, 0, 0, labKjellbergRes_GCE, txtKjellbergRes_GCE)
		Riga(frm_GCE, 0, 1, labErrorsCounter_GCE, txtErrorsCounter_GCE)
		Riga(frm_GCE, 0, 2, labPendingsCounter_GCE, txtPendingsCounter_GCE)
		Riga(frm_GCE, 0, 3, labTimeoutsRetry_GCE, txtTimeoutsRetry_GCE)
		Riga(frm_GCE, 0, 4, labVirtualBreaksOnErrorCounter_GCE, txtVirtualBreaksOnErrorCounter_GCE)
		Etichetta(frm_PSP, Label11, 8, 24, 200, "Power Source") : Etichetta(frm_PSP, Label6, 212, 24, 78, "Read") : Etichetta(frm_PSP, Label7, 294, 24, 78, "Write")
		Etichetta(frm_PSP, Label12, 385, 24, 200, "Gas Control") : Etichetta(frm_PSP, Label8, 589, 24, 78, "Read") : Etichetta(frm_PSP, Label10, 671, 24, 78, "Write")
		RigaRW(0, 1, labKjellbergRes_PSP, txtKjellbergResRead_PSP, txtKjellbergResWrite_PSP)
		RigaRW(0, 2, labErrorsCounter_PSP, txtErrorsCounterRead_PSP, txtErrorsCounterWrite_PSP)
		RigaRW(0, 3, labPendingsCounter_PSP, txtPendingsCounterRead_PSP, txtPendingsCounterWrite_PSP)
		RigaRW(0, 4, labTimeoutsRetry_PSP, txtTimeoutsRetryRead_PSP, txtTimeoutsRetryWrite_PSP)
		RigaRW(0, 5, labVirtualBreaksOnErrorCounter_PSP, txtVirtualBreaksOnErrorCounterRead_PSP, txtVirtualBreaksOnErrorCounterWrite_PSP)
		RigaRW(1, 1, labKjellbergRes_GCP, txtKjellbergResRead_GCP, txtKjellbergResWrite_GCP)
		RigaRW(1, 2, labErrorsCounter_GCP, txtErrorsCounterRead_GCP, txtErrorsCounterWrite_GCP)
		RigaRW(1, 3, labPendingsCounter_GCP, txtPendingsCounterRead_GCP, txtPendingsCounterWrite_GCP)
		RigaRW(1, 4, labTimeoutsRetry_GCP, txtTimeoutsRetryRead_GCP, txtTimeoutsRetryWrite_GCP)
		RigaRW(1, 5, labVirtualBreaksOnErrorCounter_GCP, txtVirtualBreaksOnErrorCounterRead_GCP, txtVirtualBreaksOnErrorCounterWrite_GCP)
		'
		'frmKjellbergMonitor: no title bar (the form is dragged from its surface), F-keys through KeyPreview
		'
		Me.ClientSize = New Size(800, 600)
		Me.ControlBox = False
		Me.Controls.AddRange(New Control() {Me.tabStripMonit_Kjellberg, Me.butPartiDiUsura, Me.butInfoErrori, Me.butInfoCondition, _
			Me.butAzzeraStatistiche, Me.butChiudi, Me.Picture1, Me.labTitolo, Me.Label3, Me.statusBar})
		Me.Font = New Font("Verdana", 9.0!)
		Me.FormBorderStyle = FormBorderStyle.FixedSingle
		Me.KeyPreview = True
		Me.MaximizeBox = False
		Me.Name = "frmKjellbergMonitor"
		Me.StartPosition = FormStartPosition.CenterScreen
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
	''' <summary>
	''' Puts caption lab, field txt (nW wide) and an optional unit on row nRiga of column nCol (0 or
	''' 1) of frame gb.
	''' </summary>
	Private Sub Riga(ByVal gb As Control, ByVal nCol As Integer, ByVal nRiga As Integer, ByVal lab As Label, ByVal txt As Control, Optional ByVal unita As Label = Nothing, Optional ByVal sUnita As String = "", Optional ByVal nW As Integer = 110)
		Dim x As Integer = 8 + 377 * nCol, y As Integer = 24 + 28 * nRiga
		lab.SetBounds(x, y, 200, 22) : lab.TextAlign = ContentAlignment.MiddleRight : gb.Controls.Add(lab)
		Campo(gb, txt, x + 204, y, nW)
		If unita IsNot Nothing Then Etichetta(gb, unita, x + 318, y, 50, sUnita)
	End Sub
	''' <summary>
	''' A row of frm_PSP: caption, counter read and counter written.
	''' </summary>
	Private Sub RigaRW(ByVal nCol As Integer, ByVal nRiga As Integer, ByVal lab As Label, ByVal txtR As Label, ByVal txtW As Label)
		Riga(frm_PSP, nCol, nRiga, lab, txtR, nW:=78)
		Campo(frm_PSP, txtW, 294 + 377 * nCol, 24 + 28 * nRiga, 78)
	End Sub
	''' <summary>
	''' A read-only field: a TextBox, or a sunken Label for the counters.
	''' </summary>
	Private Sub Campo(ByVal gb As Control, ByVal c As Control, ByVal x As Integer, ByVal y As Integer, ByVal nW As Integer)
		c.SetBounds(x, y, nW, 22)
		If TypeOf c Is TextBox Then
			DirectCast(c, TextBox).ReadOnly = True
			DirectCast(c, TextBox).TextAlign = HorizontalAlignment.Right
		Else
			DirectCast(c, Label).BorderStyle = BorderStyle.Fixed3D
			DirectCast(c, Label).TextAlign = ContentAlignment.MiddleRight
		End If
		gb.Controls.Add(c)
	End Sub
	Private Sub Etichetta(ByVal gb As Control, ByVal lab As Label, ByVal x As Integer, ByVal y As Integer, ByVal nW As Integer, ByVal sTesto As String)
		lab.SetBounds(x, y, nW, 22) : lab.Text = sTesto : lab.TextAlign = ContentAlignment.MiddleLeft : gb.Controls.Add(lab)
	End Sub
#End Region
End Class
