' Refreshes the Kjellberg monitor form from the received data areas in tAreeR. It sets a title
' looked up from the process list, a status bar line chosen from generator state and error bits,
' and the fields of whichever tab is selected. ShowDataTest_Kjellberg does the refresh and calls
' the two condition-text functions and SwVersionFormat to turn raw codes into text. The tab-change
' handler calls it when the current generator is initialised and otherwise blanks the fields
' through InitDataDiag. Option Compare Text makes every string = and <> in the file
' case-insensitive, including the process-code match and the "ITA" language test.
Option Compare Text
#Region "Imports"
Imports System.Math
Imports System.Convert
#End Region

Partial Friend Class frmKjellbergMonitor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the title, the status bar and the selected tab's fields from the current generator's
    ''' data; the title and status bar are updated whatever tab is selected.
    ''' </summary>
    Public Sub ShowDataTest_Kjellberg()
        ' Cerca il nome del processo attuale
        Dim i As Integer
        Dim nTabDiag As Short
        Dim nIndexGen As Integer
        Dim sReadIdentificationNum As String
        Dim value As Double
        Dim DecValue As Decimal
        Dim StrV As String
        Dim StrR As String
        Dim nTemp As Integer

        ' Nothing is refreshed until both flags are true; the visibility check that follows skips
        ' the work while the form is hidden.
        If bComunicazioniConfigurate = False Or bOpzDbtFullPresente = False Then Exit Sub

        If Me.Visible = False Then Exit Sub

        ' SelectedIndex is 0-based, so adding 1 makes Case 1 to 3 match the first to third tab;
        ' with no tab selected it gives 0, no Case matches, and only the title and status bar
        ' change.
        nTabDiag = tabStripMonit_Kjellberg.SelectedIndex + 1

        nIndexGen = IndexGeneratoreAttuale

        ' IndexGeneratoreAttuale is treated as 1-based; a value of 0 would index -1 and throw
        ' here, outside the Try below, so the exception reaches the caller.
        sReadIdentificationNum = tArrayGeneratori_Kjellberg(nIndexGen - 1).sFunzioneH

        ' A function code of "0" blanks the title; otherwise the first process entry whose
        ' characters 2 to 6 equal the code becomes the title. For example, "X12345 ..." matches
        ' code "12345". If nothing matches, the title keeps its previous text.
        If (sReadIdentificationNum <> "0") Then
            For i = 0 To UBound(ArrayProcessi_Kjellberg) - 1
                If (sReadIdentificationNum = Mid(ArrayProcessi_Kjellberg(i), 2, 5)) Then
                    labTitolo.Text = ArrayProcessi_Kjellberg(i)
                    Exit For
                End If
            Next
        Else
            labTitolo.Text = ""
        End If
        ' Processes pending window messages so the new title can paint before the rest of the
        ' refresh runs.
        Application.DoEvents()

        ' Se lo stato delle comunicazioni non è attivo il generatore è spento o disabilitato
        If ((IN_STATO_GEN And 256) = 0 Or (IN_STATO_GEN And 1) = 0) Then
            ' Reached when bit value 256 or bit value 1 of IN_STATO_GEN is clear: 257 goes to the
            ' Else branch, while 256 or 1 alone lands here.
            statusBar_Panel1.BackColor = mFormBackColorError_KJ
            If nLangID = 0 Then
                statusBar_Panel1.Text = "Generatore Kjellberg Spento o Disabilitato"
            Else
                statusBar_Panel1.Text = "Kjellberg Generator is OFF or Disabled"
            End If
        Else
            nTemp = IndexGeneratoreAttuale
            ' Gas-control word Dati(10) is the same value shown in hex as txtError on the second
            ' tab.
            value = tAreeR.RxGCP.Dati(10)
            ' A pending COM diagnostic message takes priority over the error bits.
            If sDiagCOMx <> "" Then
                statusBar_Panel1.BackColor = mFormBackColorError_KJ
                statusBar_Panel1.Text = sDiagCOMx
            Else
                ' CLng rounds the Double, then only the low four bits count: 18 And 15 = 2 gives
                ' the error text, while 16 And 15 = 0 gives the normal version line.
                If (CLng(value) And 15) <> 0 Then
                    statusBar_Panel1.BackColor = mFormBackColorError_KJ
                    If nLangID = 0 Then
                        statusBar_Panel1.Text = "Errore Kjellberg: " & DoubleToHex(value, True)
                    Else
                        statusBar_Panel1.Text = "Kjellberg Errors: " & DoubleToHex(value, True)
                    End If
                Else
                    statusBar_Panel1.BackColor = mFormBackColorNormal
                    ' The version line picks its language from sLangExtension, while the two
                    ' messages above use nLangID.
                    If sLangExtension = "ITA" Then
                        statusBar_Panel1.Text = "DorbeFen Versione: " & szVersione
                    Else
                        statusBar_Panel1.Text = "DorbeFen Version: " & szVersione
                    End If
                End If
            End If
        End If

        ' The empty Catch drops any exception silently: fields written before the failure show new
        ' values and the rest keep their old text.
        Try

            Select Case nTabDiag
                Case 1
                    butAzzeraStatistiche.Enabled = False
                    butInfoCondition.Enabled = True
                    ' Esamina la parte PSP
                    With tAreeR.RxPSP
                        txtCuttingCurrentActual.Text = CStr(.Dati(0))
                        txtCuttingVoltageActual.Text = CStr(.Dati(1))
                        txtCuttingCurrentSet.Text = CStr(.Dati(2))
                        txtReserve1.Text = CStr(.Dati(3))
                        txtDigitalSignals.Text = CStr(.Dati(4))
                        txtCornerCurrentSet.Text = CStr(.Dati(5))
                        ' Raw gas times are multiplied by 100 and slope times by 10 before
                        ' display, so a raw pre-gas value of 5 shows as 500.
                        txtPreGasTime.Text = CStr(.Dati(6) * 100)
                        txtPostGasTime.Text = CStr(.Dati(7) * 100)
                        txtUpSlopeTime.Text = CStr(.Dati(8) * 10)
                        txtDownSlopeTime.Text = CStr(.Dati(9) * 10)

                        ' Condition Power Source
                        StrR = ShowPowerSourceConditionText()
                        ' The same condition text goes to the tab field and to the second status
                        ' bar panel.
                        txtConditionPowerSource.Text = StrR
                        statusBar_Panel2.Text = StrR

                        ' Only the low byte of Dati(11) is shown, so 419 (hex 1A3) displays as A3;
                        ' the mask keeps CByte within 0 to 255.
                        txtLasErrorPowerSource.Text = ByteToHex(CByte(.Dati(11) And 255), False)

                        txtCuttingTime.Text = CStr(.Dati(12))
                        txtCuttingNumber.Text = CStr(.Dati(13))
                        txtArcInterruptions.Text = CStr(.Dati(14))
                        txtDigitalInputs1.Text = CStr(.Dati(15))
                        txtDigitalInputs2.Text = CStr(.Dati(16))
                        txtReserve2.Text = CStr(.Dati(17))
                    End With

                    ' Power Source Information
                    With tAreeR.RxPSE
                        txtPSE.Text = CStr(.Dati(0))
                        ' Dati(1) is divided by 100 and formatted with two decimals and at least
                        ' one integer digit, so 1234 becomes 12.34. Group and decimal separators
                        ' follow the current culture before MettiPunto is applied.
                        DecValue = CDec(.Dati(1))
                        StrV = Format(DecValue / 100, "##,##0.00")
                        txtPSSV.Text = Utility.MettiPunto(StrV)
                    End With
                Case 2

                    ' Esamina la parte GCP
                    butAzzeraStatistiche.Enabled = False
                    ' On the first two tabs the statistics reset is disabled and condition info
                    ' enabled; the third tab reverses both.
                    butInfoCondition.Enabled = True
                    With tAreeR.RxGCP

                        txtGasCode.Text = CStr(tAreeR.RxGCP.Dati(0))
                        txtFlowRateSetValuePG1.Text = CStr(.Dati(1))
                        txtFlowRateSetValuePG2.Text = CStr(.Dati(2))
                        txtFlowRateSetValuePG3.Text = CStr(.Dati(3))
                        txtFlowRateSetValueWG1.Text = CStr(.Dati(4))
                        txtFlowRateSetValueWG2.Text = CStr(.Dati(5))
                        txtSpecialIdentification.Text = CStr(.Dati(6))
                        txtCuttingCurrentSetValue.Text = CStr(.Dati(7))
                        txtPressureSetValue.Text = CStr(.Dati(8))

                        ' Condition Gas Control
                        StrR = ShowGasControlConditionText()
                        txtConditionGasControl.Text = StrR
                        statusBar_Panel2.Text = StrR

                        ' Both words are shown in hex, with a different second argument to
                        ' DoubleToHex for the error and the error code.
                        txtError.Text = DoubleToHex(.Dati(10), False)
                        txtErrorCode.Text = DoubleToHex(.Dati(11), True)
                    End With

                    ' Gas Control Information
                    With tAreeR.RxGCE
                        txtGCE.Text = CStr(.Dati(0))
                        ' RxGCE Dati(1) holds a packed date-time, decoded into text by
                        ' SwVersionFormat.
                        StrV = SwVersionFormat(.Dati(1))
                        txtGCSV.Text = StrV
                    End With


                Case 3
                    butAzzeraStatistiche.Enabled = True
                    butInfoCondition.Enabled = False
                    ' Condition Power Source
                    StrR = ShowPowerSourceConditionText()
                    statusBar_Panel2.Text = StrR

                    ' Power Source Diag
                    With tAreeR.Stat
                        ' Stat holds five counters per channel in consecutive slots: 1 to 5 for
                        ' PSE, 6 to 10 for PSP read, 11 to 15 for PSP write, 16 to 20 for GCE, 21
                        ' to 25 for GCP read and 26 to 30 for GCP write. Dati(0) is not displayed.
                        txtKjellbergRes_PSE.Text = CStr(.Dati(1))
                        txtErrorsCounter_PSE.Text = CStr(.Dati(2))
                        txtPendingsCounter_PSE.Text = CStr(.Dati(3))
                        txtTimeoutsRetry_PSE.Text = CStr(.Dati(4))
                        txtVirtualBreaksOnErrorCounter_PSE.Text = CStr(.Dati(5))
                        txtKjellbergRes_GCE.Text = CStr(.Dati(16))
                        txtErrorsCounter_GCE.Text = CStr(.Dati(17))
                        txtPendingsCounter_GCE.Text = CStr(.Dati(18))
                        txtTimeoutsRetry_GCE.Text = CStr(.Dati(19))
                        txtVirtualBreaksOnErrorCounter_GCE.Text = CStr(.Dati(20))
                        txtKjellbergResRead_PSP.Text = CStr(.Dati(6))
                        txtErrorsCounterRead_PSP.Text = CStr(.Dati(7))
                        txtPendingsCounterRead_PSP.Text = CStr(.Dati(8))
                        txtTimeoutsRetryRead_PSP.Text = CStr(.Dati(9))
                        txtVirtualBreaksOnErrorCounterRead_PSP.Text = CStr(.Dati(10))
                        txtKjellbergResRead_GCP.Text = CStr(.Dati(21))
                        txtErrorsCounterRead_GCP.Text = CStr(.Dati(22))
                        txtPendingsCounterRead_GCP.Text = CStr(.Dati(23))
                        txtTimeoutsRetryRead_GCP.Text = CStr(.Dati(24))
                        txtVirtualBreaksOnErrorCounterRead_GCP.Text = CStr(.Dati(25))
                        txtKjellbergResWrite_PSP.Text = CStr(.Dati(11))
                        txtErrorsCounterWrite_PSP.Text = CStr(.Dati(12))
                        txtPendingsCounterWrite_PSP.Text = CStr(.Dati(13))
                        txtTimeoutsRetryWrite_PSP.Text = CStr(.Dati(14))
                        txtVirtualBreaksOnErrorCounterWrite_PSP.Text = CStr(.Dati(15))
                        txtKjellbergResWrite_GCP.Text = CStr(.Dati(26))
                        txtErrorsCounterWrite_GCP.Text = CStr(.Dati(27))
                        txtPendingsCounterWrite_GCP.Text = CStr(.Dati(28))
                        txtTimeoutsRetryWrite_GCP.Text = CStr(.Dati(29))
                        txtVirtualBreaksOnErrorCounterWrite_GCP.Text = CStr(.Dati(30))
                    End With
            End Select

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Maps power-source word Dati(10) to text: codes 7 and 9 to 14 give an empty string, 255 gives
    ''' "Error", and any unlisted code gives "Unknown". Every branch overwrites the initial empty
    ''' value.
    ''' </summary>
    Public Function ShowPowerSourceConditionText() As String
        With tAreeR.RxPSP

            ShowPowerSourceConditionText = ""

            Select Case .Dati(10)
                Case 0
                    ShowPowerSourceConditionText = "Ready"
                Case 1
                    ShowPowerSourceConditionText = "Initialisation"
                Case 2
                    ShowPowerSourceConditionText = "Pre Gas Flow"
                Case 3
                    ShowPowerSourceConditionText = "Post Gas Flow"
                Case 4
                    ShowPowerSourceConditionText = "Gas Test"
                Case 5
                    ShowPowerSourceConditionText = "Gas Change"
                Case 6
                    ShowPowerSourceConditionText = "External Blocking"
                Case 7
                    ShowPowerSourceConditionText = ""
                Case 8
                    ShowPowerSourceConditionText = "Cutting"
                Case 9
                    ShowPowerSourceConditionText = ""
                Case 10
                    ShowPowerSourceConditionText = ""
                Case 11
                    ShowPowerSourceConditionText = ""
                Case 12
                    ShowPowerSourceConditionText = ""
                Case 13
                    ShowPowerSourceConditionText = ""
                Case 14
                    ShowPowerSourceConditionText = ""
                Case 15
                    ShowPowerSourceConditionText = "Test"
                Case 255
                    ShowPowerSourceConditionText = "Error"
                Case Else
                    ShowPowerSourceConditionText = "Unknown"
            End Select
        End With

    End Function
    ''' <summary>
    ''' Maps gas-control word Dati(9) to text: 65535 means initialisation, 1 to 3 are tests and
    ''' cutting, 4 to 6 are purges, and any other code is "Unknown".
    ''' </summary>
    Public Function ShowGasControlConditionText() As String
        With tAreeR.RxGCP
            ShowGasControlConditionText = ""

            Select Case .Dati(9)
                Case 0
                    ShowGasControlConditionText = "Ready"
                Case 65535
                    ShowGasControlConditionText = "Initialisation"
                Case 4
                    ShowGasControlConditionText = "Gas Purge 1"
                Case 5
                    ShowGasControlConditionText = "Gas Purge 2"
                Case 6
                    ShowGasControlConditionText = "Gas Purge 3"
                Case 1
                    ShowGasControlConditionText = "Gas Test 1"
                Case 2
                    ShowGasControlConditionText = "Gas Test 2"
                Case 3
                    ShowGasControlConditionText = "Cutting"
                Case Else
                    ShowGasControlConditionText = "Unknown"
            End Select
        End With
    End Function
    ''' <summary>
    ''' F1, F5 and F10 run the matching button handlers directly, passing the button as sender; the
    ''' other function keys are matched but do nothing, and other keys are ignored.
    ''' </summary>
    Private Sub frmDiagKjellberg_KeyDown(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        Select Case KeyCode
            Case System.Windows.Forms.Keys.F1
                Call butPartiUsura_Click(butPartiDiUsura, New System.EventArgs())
            Case System.Windows.Forms.Keys.F2
            Case System.Windows.Forms.Keys.F3
            Case System.Windows.Forms.Keys.F4
            Case System.Windows.Forms.Keys.F5
                Call butInfoErrori_Click(butInfoErrori, New System.EventArgs())
            Case System.Windows.Forms.Keys.F6
            Case System.Windows.Forms.Keys.F7
            Case System.Windows.Forms.Keys.F8
            Case System.Windows.Forms.Keys.F9
            Case System.Windows.Forms.Keys.F10
                Call butChiudi_Click(butChiudi, New System.EventArgs())
        End Select
    End Sub

    Private Sub frmDiagKjellberg_FormClosed(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' bUnloading is never reset here, so the sweep of open forms runs at most once, however
        ' many times this handler fires.
        If bUnloading = False Then

            bUnloading = True

            ' Devo chiudere tutte le maschere aperte ma non la prima, quella di start
            For i As Short = (Application.OpenForms.Count - 1) To 1 Step -1
                With Application.OpenForms.Item(i)
                    .Close()
                End With
            Next
        End If


    End Sub


    Private Sub Picture1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Picture1.Click
        ' A click while neither debug nor trace is on switches trace on and leaves debug off; if
        ' either was already on, both keep their values.
        If bDebug = False And bTrace = False Then
            bDebug = False
            bTrace = True
        End If
        ' Toggles the trace window, making it topmost when shown; hiding it also hides the timing
        ' window and clears its topmost state if that window was visible.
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

    Private Sub tabStripTestKjellberg_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tabStripMonit_Kjellberg.SelectedIndexChanged
        Dim nIndexGen As Short

        nIndexGen = IndexGeneratoreAttuale

        Application.DoEvents()

        ' An uninitialised generator gets blank fields instead of stale values from an earlier
        ' refresh.
        If tArrayGeneratori_Kjellberg(nIndexGen - 1).bInizializzato = True Then
            ShowDataTest_Kjellberg()
        Else
            InitDataDiag()
        End If


    End Sub

    ''' <summary>
    ''' Blanks the fields of the first two tabs; the statistics tab is cleared through
    ''' AzzeraStatistiche, the same routine used by the reset button.
    ''' </summary>
    Private Sub InitDataDiag()
        txtCuttingCurrentActual.Text = ""
        txtCuttingVoltageActual.Text = ""
        txtCuttingCurrentSet.Text = ""
        txtReserve1.Text = ""
        txtDigitalSignals.Text = ""
        txtCornerCurrentSet.Text = ""
        txtPreGasTime.Text = ""
        txtPostGasTime.Text = ""
        txtUpSlopeTime.Text = ""
        txtDownSlopeTime.Text = ""
        txtConditionPowerSource.Text = ""
        txtLasErrorPowerSource.Text = ""
        txtCuttingTime.Text = ""
        txtCuttingNumber.Text = ""
        txtArcInterruptions.Text = ""
        txtDigitalInputs1.Text = ""
        txtDigitalInputs2.Text = ""
        txtReserve2.Text = ""
        txtPSE.Text = ""
        txtPSSV.Text = ""
        txtGasCode.Text = ""
        txtFlowRateSetValuePG1.Text = ""
        txtFlowRateSetValuePG2.Text = ""
        txtFlowRateSetValuePG3.Text = ""
        txtFlowRateSetValueWG1.Text = ""
        txtFlowRateSetValueWG2.Text = ""
        txtSpecialIdentification.Text = ""
        txtCuttingCurrentSetValue.Text = ""
        txtPressureSetValue.Text = ""
        txtConditionGasControl.Text = ""
        txtError.Text = ""
        txtErrorCode.Text = ""
        txtGCE.Text = ""
        txtGCSV.Text = ""
        AzzeraStatistiche()
    End Sub

    Private Sub AttivaTabStripDiag_Kjellberg(ByRef nTabStrip As Short)
        ' Setting SelectedIndex raises the tab control's selection events, so a change of index
        ' also runs the SelectedIndexChanged refresh.
        tabStripMonit_Kjellberg.SelectedIndex = nTabStrip
    End Sub

    Private Sub tabStripTestKjellberg_Selecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabStripMonit_Kjellberg.Selecting
        ' Both this handler and the Deselecting handler store the current SelectedIndex in
        ' nPreviousTabDiag, so whichever runs later sets the final value.
        nPreviousTabDiag = tabStripMonit_Kjellberg.SelectedIndex
    End Sub

    Private Sub tabStripTestKjellberg_Deselecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabStripMonit_Kjellberg.Deselecting
        nPreviousTabDiag = tabStripMonit_Kjellberg.SelectedIndex
    End Sub


    Private Sub butAzzeraStatistiche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAzzeraStatistiche.Click
        AzzeraStatistiche()
    End Sub

    ''' <summary>
    ''' Unpacks a packed date-time. The Double is converted to Long for each And and shift, and the
    ''' fields are read from the low bits up: 6 bits of minute, then 5 of hour, 5 of day, 4 of month
    ''' and 12 of year. For example, 845 (13*64+13) yields minute 13 and hour 13, with zero for the
    ''' day, month and year fields.
    ''' </summary>
    Private Function SwVersionFormat(dSwData As Double) As String
        Dim nMinute As Integer
        Dim nHour As Integer
        Dim nDay As Integer
        Dim nMonth As Integer
        Dim nYear As Integer
        Dim sDateTime As String
        Dim dAppoggio As Double

        ' In debug mode a fixed packed constant replaces the input, so the decoding can be checked
        ' without live data.
        If bDebug = True Then
            dAppoggio = 54 * 2 ^ 0 + 13 * 2 ^ 6 + 3 * 2 ^ 11 + 11 * 2 ^ 16 + 16 * 2 ^ 20
        Else
            dAppoggio = dSwData
        End If

        ' calcolo il numero dei minuti
        nMinute = dAppoggio And &H3F
        ' lo sposto a destra di 6 bit (ho già tolto i minuti)
        dAppoggio = dAppoggio >> 6
        ' calcolo il numero dell'ora
        nHour = dAppoggio And &H1F
        ' lo sposto a destra di 5 bit
        dAppoggio = dAppoggio >> 5
        ' calcolo il numero del giorno
        nDay = dAppoggio And &H1F
        ' lo sposto a destra di 5 bit
        dAppoggio = dAppoggio >> 5
        ' calcolo il numero del mese
        nMonth = dAppoggio And &HF
        ' lo sposto a destra di 4 bit
        dAppoggio = dAppoggio >> 4
        ' calcolo il numero dell'anno
        nYear = dAppoggio And &HFFF

        ' The year field is an offset added to 2000, and no field is zero-padded, so hour 9 and
        ' minute 5 print as "9:5".
        sDateTime = CType(nDay, String) & "-" & CType(nMonth, String) & "-" & CType(nYear + 2000, String) & _
                    " " & CType(nHour, String) & ":" & CType(nMinute, String)

        Return sDateTime

    End Function
End Class
