' Loads the display texts of the Kjellberg monitor form (tab page titles, function-key buttons,
' frame captions and labels) from the "Kjellberg" section of the profile file whose path is in
' szMsgFilePathDorbeFen. Every caption goes through the same three steps: a fresh 256-character
' buffer, a GetPrivateProfileStringW read of one key, then a trim that also drops the last
' character before the result goes into a control's Text. In the statistics block, one key feeds
' four labels at once. The routine writes straight into the form's controls, so it can only run
' once they exist, and calling it again simply re-reads the file and overwrites the texts.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class frmKjellbergMonitor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds no state of its own: the captions depend only on the file contents and the current
    ''' DefaultValue, and each key is handled on its own, so the blocks below can be reordered. The
    ''' exception is DefaultValue, which carries over from block to block until it is reassigned.
    ''' </summary>
    Public Sub LeggiFileTestiDiag_Kjellberg()

        ' Receives the API's count of characters copied; each caption is derived from the buffer
        ' contents, not from this count.
        Dim risultato As Integer
        Dim Sezione As String
        Dim Chiave As String
        ' Text the API copies into the buffer when the key or the file is not found. It is
        ' assigned only three times, so a block that does not set it inherits the value from the
        ' last assignment above it.
        Dim DefaultValue As String
        ' Shared output buffer, reallocated before every read so no text from the previous key
        ' survives into the next caption.
        Dim Appoggio As String

        ' Every key below is looked up in this single section, so a caption placed under any other
        ' section of the file is never seen.
        Sezione = "Kjellberg"

        'TAB 1 = PS
        DefaultValue = "...."
        ' Keys mostly repeat the name of the control they fill, so a missing caption can usually
        ' be traced by searching the file for the control name.
        Chiave = "tabStripMonit_PS"
        ' The buffer length must match the size argument of 256 passed next; a longer value is cut
        ' by the API to fit, so at most 255 characters of text can reach a caption.
        Appoggio = Space(256)
        ' Returns the text for Sezione/Chiave, or DefaultValue ("....") when the entry is absent,
        ' written into the start of Appoggio and followed by a terminating null.
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        ' Trim removes only spaces, not the null, and Left then drops that one trailing character.
        ' With tabStripMonit_PS=Stato, the buffer holds Stato, a null and the leftover spaces:
        ' Trim leaves 6 characters, Left keeps 5, giving Stato. Item(0) requires the tab control
        ' to have at least one page.
        tabStripMonit_Kjellberg.TabPages.Item(0).Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        ' Sets the same appearance after each of the three tab titles; the value never changes
        ' between them.
        tabStripMonit_Kjellberg.Appearance = TabAppearance.Normal

        'TAB 2 = GAC
        Chiave = "tabStripMonit_GAC"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        ' Second page, Item(1); DefaultValue is still "...." from the first tab.
        tabStripMonit_Kjellberg.TabPages.Item(1).Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        tabStripMonit_Kjellberg.Appearance = TabAppearance.Normal

        'TAB 3 = STAT
        Chiave = "tabStripMonit_STAT"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        ' Third page, Item(2), the last read that falls back to "....".
        tabStripMonit_Kjellberg.TabPages.Item(2).Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        tabStripMonit_Kjellberg.Appearance = TabAppearance.Normal

        'FUNZIONI
        DefaultValue = "F1"
        ' From here the defaults are function-key names, so a button whose key is missing still
        ' shows which key triggers it.
        Chiave = "butPartiDiUsura"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        butPartiDiUsura.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        DefaultValue = "F2"
        ' The key name differs from the control it fills (butInfoErrori), so searching the file by
        ' control name will not find this entry.
        Chiave = "butFaultInfo"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        butInfoErrori.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        DefaultValue = "F3"
        Chiave = "butInfoCondition"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        butInfoCondition.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        DefaultValue = "F4"
        Chiave = "butAzzeraStatistiche"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        butAzzeraStatistiche.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        ' DefaultValue is never reassigned after this point, so every label and frame key below
        ' that is missing from the file shows "F10".
        DefaultValue = "F10"
        Chiave = "butChiudi"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        butChiudi.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        'LABELS TAB1 = PS
        Chiave = "frmStatus_PS"
        ' Frame captions are read exactly like labels; Text on a group frame is its title.
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        ' A key that is present with an empty value leaves only the null after Trim, a length of
        ' 1, so Left keeps 0 characters and the caption becomes empty instead of falling back to
        ' the default.
        frmStatus_PS.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labCuttingCurrentActual"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labCuttingCurrentActual.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labCuttingVoltageActual"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labCuttingVoltageActual.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labCuttingCurrentSet"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labCuttingCurrentSet.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        ' Reserve labels are filled like the others, so the file can give them text without any
        ' code change.
        Chiave = "labReserve1"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labReserve1.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labDigitalSignals"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labDigitalSignals.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labCornerCurrentSet"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labCornerCurrentSet.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labPreGasTime"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labPreGasTime.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labPostGasTime"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labPostGasTime.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labUpSlopeTime"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labUpSlopeTime.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labDownSlopeTime"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labDownSlopeTime.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labConditionPowerSource"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labConditionPowerSource.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labLasErrorPowerSource"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labLasErrorPowerSource.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labCuttingTime"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labCuttingTime.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labCuttingNumber"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labCuttingNumber.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labArcInterruptions"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labArcInterruptions.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labDigitalInputs1"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labDigitalInputs1.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labDigitalInputs2"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labDigitalInputs2.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labReserve2"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labReserve2.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        ' Caption of the power-source version frame; the two labels that follow are read into it
        ' the same way.
        Chiave = "frmVersione_PS"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        frmVersione_PS.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labPSE"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labPSE.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labPSSV"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labPSSV.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)


        'LABELS TAB2 = GAC
        Chiave = "frmStatus_GAC"
        ' Second tab: same read pattern with the GAC status frame and its labels; the default is
        ' still "F10".
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        frmStatus_GAC.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labGasCode"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labGasCode.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labFlowRateSetValuePG1"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        ' The five flow-rate keys (PG1 to PG3, WG1 and WG2) are separate entries, each filling one
        ' label.
        labFlowRateSetValuePG1.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labFlowRateSetValuePG2"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labFlowRateSetValuePG2.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labFlowRateSetValuePG3"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labFlowRateSetValuePG3.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labFlowRateSetValueWG1"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labFlowRateSetValueWG1.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labFlowRateSetValueWG2"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labFlowRateSetValueWG2.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labSpecialIdentification"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labSpecialIdentification.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labCuttingCurrentSetValue"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labCuttingCurrentSetValue.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labPressureSetValue"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labPressureSetValue.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labConditionGasControl"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labConditionGasControl.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labError"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labError.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labErrorCode"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labErrorCode.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "frmVersione_GAC"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        ' Caption of the gas-control version frame; labGCE and labGCSV follow the same pattern.
        frmVersione_GAC.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labGCE"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labGCE.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labGCSV"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        labGCSV.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        'SEZIONE STAT (EX PSE)
        Chiave = "frm_PSE"
        ' Statistics tab: the frame and its row labels are read from keys that keep the _PSE
        ' suffix.
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        frm_PSE.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labKjellbergRes_PSE"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        ' One file entry fills the same row on all four columns (_PSE, _PSP, _GCE, _GCP). The trim
        ' is recomputed for each label from the same buffer, so all four get identical text, and
        ' editing this single value renames the row everywhere.
        labKjellbergRes_PSE.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        labKjellbergRes_PSP.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        labKjellbergRes_GCE.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        labKjellbergRes_GCP.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labErrorsCounter_PSE"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        ' Same fan-out: the errors-counter text goes to all four column labels.
        labErrorsCounter_PSE.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        labErrorsCounter_PSP.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        labErrorsCounter_GCE.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        labErrorsCounter_GCP.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labPendingsCounter_PSE"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        ' Pending-counter row, shared by the four columns in the same way.
        labPendingsCounter_PSE.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        labPendingsCounter_PSP.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        labPendingsCounter_GCE.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        labPendingsCounter_GCP.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labTimeoutsRetry_PSE"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        ' Timeout-retry row, again one key for four labels.
        labTimeoutsRetry_PSE.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        labTimeoutsRetry_PSP.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        labTimeoutsRetry_GCE.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        labTimeoutsRetry_GCP.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Chiave = "labVirtualBreaksOnErrorCounter_PSE"
        Appoggio = Space(256)
        risultato = GetPrivateProfileStringW(Sezione, Chiave, DefaultValue, Appoggio, 256, szMsgFilePathDorbeFen)
        ' Last row. Its four labels get the same text as the rows above; no key is read per
        ' column, so the columns cannot be given different texts without adding keys here.
        labVirtualBreaksOnErrorCounter_PSE.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        labVirtualBreaksOnErrorCounter_PSP.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        labVirtualBreaksOnErrorCounter_GCE.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        labVirtualBreaksOnErrorCounter_GCP.Text = Microsoft.VisualBasic.Left$(Trim(Appoggio), Len(Trim(Appoggio)) - 1)


    End Sub

End Class
