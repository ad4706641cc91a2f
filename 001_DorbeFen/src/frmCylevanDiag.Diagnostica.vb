' Fills a diagnostic window for plasma generators from global state, and lets the user open the
' consumables and fault-info dialogs or return to the main plasma form. ShowDataTest_Cylevan reads
' only the tab selected in tabStripTestCylevan. It copies generator presence and setup from
' tArrayGeneratori_Cylevan, live measurements and error codes from tDatiPerTest_C, and model,
' firmware and serial numbers from DataReadLong_Cylevan into the matching controls of each txt
' control array. It returns at once while the form is hidden, so a caller can invoke it repeatedly
' and only a visible window is refreshed. Option Compare Text makes every string comparison here
' case-insensitive.
Option Compare Text
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft
Partial Friend Class frmCylevanDiag
    Inherits System.Windows.Forms.Form

    Public WithEvents butTEST As System.Windows.Forms.Button
    Public WithEvents labProcessoAttivo As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label

    Private Sub butConsumabili_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butConsumabili.Click
        frmCylevanConsumabili1.ShowDialog()
    End Sub

    Private Sub butFaultInfo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butFaultInfo.Click
        frmCylevanInfoErrori1.ShowDialog()
    End Sub

    Private Sub butChiudi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butChiudi.Click
        ' The dialog is hidden rather than closed, so its controls and state persist; control
        ' returns to the plasma form by making it visible again.
        Hide()
        frmPlasmaCylevan1.Visible = True
    End Sub

    Public Sub ShowDataTest_Cylevan()

        Dim strMsg As String
        Dim i As Short
        Dim indice As Short
        Dim Stringa As String
        Dim UpdateDateAndHour As Boolean


        'TORNA SE LA SCHEDA NON E' VISIBILE
        If Me.Visible = False Then Exit Sub

        UpdateDateAndHour = False
        ' Tabs count from 0, so indice is 1-based. The txt control arrays are indexed by indice,
        ' while tArrayGeneratori_Cylevan and tDatiPerTest_C are indexed by indice - 1.
        indice = tabStripTestCylevan.SelectedIndex + 1
        ' Status bits are refreshed for the selected tab before any presence or initialisation
        ' check, so they update even for an absent generator.
        ShowStatusBits_Cylevan(indice)
        ' Only a present and initialised generator gets a process title; otherwise the title and
        ' process ID are cleared.
        If tArrayGeneratori_Cylevan(indice - 1).bPresente = True And tArrayGeneratori_Cylevan(indice - 1).bInizializzato = True Then

            '05/12/13 PER PROCESSI COMPATTOMIG
            Stringa = tArrayGeneratori_Cylevan(indice - 1).sFunzioneH
            For i = 0 To UBound(ArrayProcessi_Cylevan)
                ' Characters 2 to 6 of each process entry are compared with sFunzioneH,
                ' case-insensitively because of Option Compare Text. The first match sets the
                ' title and process ID; with no match, both keep their previous text.
                If Stringa = Mid(ArrayProcessi_Cylevan(i), 2, 5) Then
                    labTitolo.Text = ArrayProcessi_Cylevan(i)
                    txtProcessID(indice).Text = tDatiPerTest_C(indice - 1).sProcess
                    Exit For
                End If
            Next i

        Else
            labTitolo.Text = ""
            txtProcessID(indice).Text = ""
        End If

        'ESCI SE LA LICENZA GAS E' SCADUTA
        If bComunicazioniConfigurate = False Or bOpzDbtFullPresente = False Then
            If bDebug = False Then Exit Sub
        End If

        If tArrayGeneratori_Cylevan(indice - 1).bPresente Then
            If tArrayGeneratori_Cylevan(indice - 1).bInizializzato Then
                txtLunghezzaCavoGAS(indice).Text = tArrayGeneratori_Cylevan(indice - 1).sGasCableLength
                txtModelloTorcia(indice).Text = tArrayGeneratori_Cylevan(indice - 1).sTipoTorcia
                ' The console model comes from one shared header, so every tab shows the same
                ' value.
                txtModelloConsole(indice).Text = tDbCylevanCUT.USR.sHeader.sType

                'TORCIA 1
                txtModelloGeneratore(indice).Text = DoubleToString(DataReadLong_Cylevan(0 + (5 * (indice - 1))), 3)
                ' DataReadLong_Cylevan holds five values per torch. The model is at offset 0,
                ' firmware at 1 and serial number at 3. For indice 2 these are items 5, 6 and 8.
                txtVersioneFirmware(indice).Text = DoubleToString(DataReadLong_Cylevan(1 + (5 * (indice - 1))), 3)
                ' A serial number of zero shows as a blank field instead of "0"; a nonzero value
                ' is converted to text implicitly under Option Strict Off.
                If DataReadLong_Cylevan(3 + (5 * (indice - 1))) <> 0 Then
                    txtMatricola(indice).Text = DataReadLong_Cylevan(3 + (5 * (indice - 1)))
                Else
                    txtMatricola(indice).Text = ""
                End If

                txtSetPointTensione(indice).Text = tDatiPerTest_C(indice - 1).sArcVoltageMeasure
                txtSetPointCorrente(indice).Text = tDatiPerTest_C(indice - 1).sArcCurrentMeasure

                txtPressionePreflow(indice).Text = tDatiPerTest_C(indice - 1).sPressureMeasurePlasmaPreflow
                txtPressioneCutflow(indice).Text = tDatiPerTest_C(indice - 1).sPressureMeasurePlasmaCutflow
                txtPressioneSecondaryPreflow(indice).Text = tDatiPerTest_C(indice - 1).sPressureMeasureSecondaryPreflow
                txtPressioneSecondaryCutflow(indice).Text = tDatiPerTest_C(indice - 1).sPressureMeasureSecondaryCutflow

                'SISTEMA DI RAFFREDDAMENTO
                txtCoolantTemperature(indice).Text = tDatiPerTest_C(indice - 1).sCoolantTemperatureMeasure
                txtCoolantFlow(indice).Text = tDatiPerTest_C(indice - 1).sCoolantFlowMeasure
                With txtErroreSistema(indice)
                    ' An error is shown only when the code is both nonzero and not Nothing;
                    ' otherwise the field shows "0" on the normal background.
                    If tDatiPerTest_C(indice - 1).sErrorCode <> 0 And tDatiPerTest_C(indice - 1).sErrorCode <> Nothing Then
                        .ForeColor = System.Drawing.Color.Black
                        .BackColor = mFormBackColorError_C
                        .Text = tDatiPerTest_C(indice - 1).sErrorCode
                    Else
                        .ForeColor = System.Drawing.Color.Black
                        .BackColor = mEditBackColorNormal_C
                        .Text = "0"
                    End If
                End With

                'SISTEMA DI RAFFREDDAMENTO CONDIVISO TRA SOLO PLASMA 1 E 2
                With statusBar_Panel1
                    ' With both error codes zero, the bar shows the program version, labelled in
                    ' Italian when sLangExtension is "ITA" in any letter case.
                    If tDatiPerTest_C(0).sErrorCode = 0 And tDatiPerTest_C(1).sErrorCode = 0 Then
                        If sLangExtension = "ITA" Then
                            strMsg = "Versione: " & szVersione
                        Else
                            strMsg = "Version: " & szVersione
                        End If
                        .Text = strMsg
                        .ForeColor = System.Drawing.Color.Black
                        .BackColor = mFormBackColorNormal_C
                    Else
                        ' Each nonzero code overwrites strMsg, so when both generators report
                        ' errors the Plasma 2 message is the one displayed.
                        If tDatiPerTest_C(0).sErrorCode <> 0 Then strMsg = "(Plasma " & CStr(1) & ") Error: " & _
                        tDatiPerTest_C(0).sErrorCode
                        If tDatiPerTest_C(1).sErrorCode <> 0 Then strMsg = "(Plasma " & CStr(2) & ") Error: " & _
                        tDatiPerTest_C(1).sErrorCode
                        .Text = strMsg
                        .ForeColor = System.Drawing.Color.Black
                        .BackColor = mFormBackColorError_C
                    End If
                End With

                'SCAMBIO DATI GAS
                With tDatiPerTest_C(indice - 1)
                    Stringa = .sPressureMeasurePlasmaPreflow
                    txtPressionePreflow(indice).Text = Stringa
                    Stringa = .sPressureMeasurePlasmaCutflow
                    txtPressioneCutflow(indice).Text = Stringa
                    Stringa = .sPressureMeasureSecondaryPreflow
                    txtPressioneSecondaryPreflow(indice).Text = Stringa
                    Stringa = .sPressureMeasureSecondaryCutflow
                    txtPressioneSecondaryCutflow(indice).Text = Stringa

                    txtGasPreflow(indice).Text = .sGasPlasmaPreflow
                    txtGasCutflow(indice).Text = .sGasPlasmaCutflow
                    txtGasSecondaryPreflow(indice).Text = .sGasSecondaryPreflow
                    txtGasSecondaryCutflow(indice).Text = .sGasSecondaryCutflow
                End With

            Else
                ' A generator that is present but not yet initialised has its measurement, gas,
                ' error, torch and console fields cleared, and its error field reset to the normal
                ' background.
                txtSetPointTensione(indice).Text = ""
                txtSetPointCorrente(indice).Text = ""
                With txtErroreSistema(indice)
                    .BackColor = mEditBackColorNormal_C
                    .ForeColor = System.Drawing.Color.Black
                    .Text = ""
                End With
                txtGasPreflow(indice).Text = ""
                txtGasCutflow(indice).Text = ""
                txtGasSecondaryPreflow(indice).Text = ""
                txtGasSecondaryCutflow(indice).Text = ""
                txtPressionePreflow(indice).Text = ""
                txtPressioneCutflow(indice).Text = ""
                txtPressioneSecondaryPreflow(indice).Text = ""
                txtPressioneSecondaryCutflow(indice).Text = ""
                txtModelloTorcia(indice).Text = ""
                txtModelloConsole(indice).Text = ""

                txtCoolantTemperature(indice).Text = ""
                txtCoolantFlow(indice).Text = ""
            End If
        End If

        ' Reached only when the form is visible and the early exit above was not taken.
        butFaultInfo.Enabled = True

    End Sub

End Class
