' Shows up to three standard parameter labels, marks the one currently chosen and lets the user
' pick another. On load, the labels are filled from tTipoInizioTaglio.tStandard and the button
' captions are read from the ini file. A label click stores the pending choice in the shared
' sParamSelezionato and nIndexParamSelezionato. Apply copies that index into the structure
' selected by nIndexMode, while Cancel or Escape clears the pending values. Activation keeps the
' window topmost and turns the current label red when it no longer matches the stored water-jet
' data.
Option Compare Text
Imports VB = Microsoft.VisualBasic
Friend Class frmWaterSelPressioneFissa
    Inherits System.Windows.Forms.Form

    '***************************************************************************
    ' Name: butAnnulla_Click
    ' Type: Sub
    '***************************************************************************
    Private Sub butAnnulla_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butAnnulla.Click
        ' Both shared values are emptied so that code reading them after the form closes sees that
        ' nothing was chosen.
        sParamSelezionato = ""
        nIndexParamSelezionato = ""
        Me.Close()
    End Sub
    '***************************************************************************
    ' Name: butApplica_Click
    ' Type: Sub
    '***************************************************************************
    Private Sub butApplica_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butApplica.Click
        ' The values are empty unless a non-blank label was clicked after load, so Apply without a
        ' click closes and changes nothing.
        If sParamSelezionato <> "" Then
            ' For mode 1 with label 2 clicked, "2" goes into tConForaturaDinamica.nIndex; a mode
            ' other than 0, 1 or 2 updates no structure.
            Select Case tTipoInizioTaglio.nIndexMode
                Case 0
                    tTipoInizioTaglio.tStandard.nIndex = nIndexParamSelezionato
                Case 1
                    tTipoInizioTaglio.tConForaturaDinamica.nIndex = nIndexParamSelezionato
                Case 2
                    tTipoInizioTaglio.tConTempiDiSosta.nIndex = nIndexParamSelezionato
            End Select
        End If
        Me.Close()
    End Sub
    '***************************************************************************
    ' Name: frmSelStandardWater_Activated
    ' Type: Sub
    '***************************************************************************
    Private Sub frmSelStandardWater_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        Dim i As Short

        ' With no window handle there is nothing to make topmost or recolour.
        If Me.Handle.ToInt32 = 0 Then Exit Sub

        Call SetTopmostWindow(Me.Handle.ToInt32)

        i = tTipoInizioTaglio.tStandard.nIndex

        With tTipoInizioTaglio
            ' The current label is drawn red (OLE colour &HFF) when Dati(2) differs from
            ' tStandard.nIndex; otherwise it gets the system text colour.
            If tArrayDati_WaterJet.USR.Dati(2) <> .tStandard.nIndex Then
                labStandardParam.Item(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
            Else
                labStandardParam.Item(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
            End If
        End With

    End Sub
    '***************************************************************************
    ' Name: frmSelStandardWater_Load
    ' Type: Sub
    '***************************************************************************
    Private Sub frmSelStandardWater_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Short
        With tTipoInizioTaglio
            ' A caption already set in sTipoSelezionato is used first; otherwise the name for the
            ' current mode is shown.
            If sTipoSelezionato <> "" Then
                Me.Text = sTipoSelezionato
            Else
                Me.Text = .sTipoInizioTaglio(.nIndexMode)
            End If
            'CARICO I PARAMETRI STANDARD
            With .tStandard
                ' There is one label per entry of sStandardText, so labStandardParam must hold at
                ' least that many items. Only the label at nIndex gets the window background.
                For i = 0 To UBound(.sStandardText)
                    labStandardParam.Item(i).Text = .sStandardText(i)
                    If i = .nIndex Then
                        labStandardParam.Item(.nIndex).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
                        labStandardParam.Item(.nIndex).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
                    Else
                        labStandardParam.Item(i).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000011)
                        labStandardParam.Item(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
                    End If
                Next i
            End With

        End With

        ' The pending selection is reset after the labels are drawn, so the form always opens with
        ' nothing to apply.
        Call LeggiFileTestiSelStandardWater()
        sParamSelezionato = ""
        nIndexParamSelezionato = ""
    End Sub
    '***************************************************************************
    ' Name: LeggiFileTestiSelStandardWater
    ' Type: Sub
    ' Scope: Public
    ' Parameters: 
    '   <nessuno>
    ' Return value: <nessuno>
    ' Description: Legge le descrizioni dei testi dal file ini
    '***************************************************************************
    Public Sub LeggiFileTestiSelStandardWater()
        Dim risp As Integer
        Dim nomeform As String = "InComune"
        Dim NomeCont As String
        Dim val As String
        Dim appo As String
        ' ----------------
        ' Legge una stringa
        ' ----------------

        val = "aaaa"
        NomeCont = "butAnnulla"
        appo = Space(256)
        ' This reads the key from section "InComune" of szMsgFilePathDorbeFen into a space-filled
        ' 256-character buffer, and uses val when the key is missing.
        risp = GetPrivateProfileStringW(nomeform, NomeCont, val, appo, 256, szMsgFilePathDorbeFen)
        ' The buffer holds the text, a terminating null and then spaces. Trim leaves "Annulla"
        ' plus the null, and Left with length minus one drops the null.
        butAnnulla.Text = VB.Left(Trim(appo), Len(Trim(appo)) - 1)

        val = "ssss"
        NomeCont = "butApplica"
        appo = Space(256)
        risp = GetPrivateProfileStringW(nomeform, NomeCont, val, appo, 256, szMsgFilePathDorbeFen)
        butApplica.Text = VB.Left(Trim(appo), Len(Trim(appo)) - 1)

    End Sub
    '***************************************************************************
    ' Name: labStandardParam_Click
    ' Type: Sub
    '***************************************************************************
    Private Sub labStandardParam_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles labStandardParam.Click
        Dim Index As Short = labStandardParam.GetIndex(eventSender)
        Dim i As Short
        ' Clicks on labels with no text are ignored and leave the previous choice in place.
        If labStandardParam.Item(Index).Text <> "" Then
            ' This loop covers a fixed three labels (0 to 2), unlike Load, which uses the bound of
            ' sStandardText.
            For i = 0 To 2
                If i = Index Then
                    labStandardParam.Item(i).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
                    ' The chosen label turns red when it differs from either Dati(2) or nIndex.
                    ' For example, with both equal to 1, clicking label 1 shows it normally and
                    ' clicking label 0 shows it red.
                    If (Index <> tArrayDati_WaterJet.USR.Dati(2)) Or (Index <> tTipoInizioTaglio.tStandard.nIndex) Then
                        labStandardParam.Item(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                    Else
                        labStandardParam.Item(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
                    End If
                Else
                    labStandardParam.Item(i).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000011)
                    labStandardParam.Item(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
                End If
            Next i
            sParamSelezionato = labStandardParam.Item(Index).Text
            ' The index is stored as text and is later assigned back to an nIndex field in
            ' butApplica_Click.
            nIndexParamSelezionato = CStr(Index)
        End If
    End Sub
    '***************************************************************************
    ' Name: frmSelStandardWater_KeyDown
    ' Type: Sub
    '***************************************************************************
    Private Sub frmSelStandardWater_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' Escape behaves exactly like the Cancel button.
        If KeyCode = System.Windows.Forms.Keys.Escape Then butAnnulla_Click(butAnnulla, New System.EventArgs())
    End Sub
End Class
