' Edits two dwell-time values kept in the shared water-jet data record, at slots 7 and 8 of
' USR.Dati. Text box i always maps to slot i+7. On load, the form takes its title and labels from
' the shared cut-start settings and shows the current values with one decimal. Apply writes both
' boxes back, storing 0 for any non-numeric text. Cancel and Escape close without writing and
' clear the shared selected-parameter globals.
Option Compare Text
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class frmWaterSelTempi
    Inherits System.Windows.Forms.Form

    Private Sub butAnnulla_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butAnnulla.Click
        ' Clearing these tells the caller that nothing was chosen.
        sParamSelezionato = ""
        nIndexParamSelezionato = ""
        Me.Close()
    End Sub
    Private Sub butApplica_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butApplica.Click
        With tArrayDati_WaterJet
            ' A box holding "abc" or left empty stores 0, not the previous value.
            If IsNumeric(txtValueTempi(0).Text) Then .USR.Dati(7) = CDec(txtValueTempi(0).Text) Else .USR.Dati(7) = 0
            If IsNumeric(txtValueTempi(1).Text) Then .USR.Dati(8) = CDec(txtValueTempi(1).Text) Else .USR.Dati(8) = 0
        End With
        Me.Close()
    End Sub
    Private Sub frmSelTempiWater_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        ' A zero handle would mean no native window yet, so the topmost call is skipped.
        If Me.Handle.ToInt32 <> 0 Then
            Call SetTopmostWindow(Me.Handle.ToInt32)
        End If
    End Sub
    Private Sub frmSelTempiWater_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Short

        With tTipoInizioTaglio
            ' An explicitly selected type name takes priority as the caption; otherwise the name
            ' of the current mode index is used.
            If sTipoSelezionato <> "" Then
                Me.Text = sTipoSelezionato
            Else
                Me.Text = .sTipoInizioTaglio(.nIndexMode)
            End If
            With .tConTempiDiSosta
                For i = 0 To UBound(.sConTempiDiSostaText)
                    labTempiParam(i).Text = .sConTempiDiSostaText(i)
                Next i
            End With

            ' The loop bound comes from the label-text array, so the txtValueTempi control array
            ' needs at least that many elements. Each box i shows Dati(i+7), so 12.5 displays as
            ' "12.5" and 3 as "3.0".
            For i = 0 To UBound(tTipoInizioTaglio.tConTempiDiSosta.sConTempiDiSostaText)
                txtValueTempi(i).Text = Microsoft.VisualBasic.Compatibility.VB6.Format(tArrayDati_WaterJet.USR.Dati(i + 7), "0.0")
            Next i

        End With

        Call LeggiFileTestiSelTempiWater()
        'evita che il testo riferito al parametro sia memorizzato
        sParamSelezionato = ""
        nIndexParamSelezionato = ""

    End Sub
    Public Sub LeggiFileTestiSelTempiWater()
        Dim lRetVal As Integer
        Dim sSezione, sChiave, sDefault As String
        Dim sTesto As String

        sSezione = "InComune"
        sChiave = "butAnnulla"
        sDefault = "aaaa"
        sTesto = Space(256)
        lRetVal = GetPrivateProfileStringW(sSezione, sChiave, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        ' The returned buffer holds the text, a terminating null, then spaces. Trim removes the
        ' spaces, and dropping the last character removes the null. A missing key yields the
        ' default "aaaa".
        butAnnulla.Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)


        sChiave = "butApplica"
        sDefault = "ssss"
        sTesto = Space(256)
        lRetVal = GetPrivateProfileStringW(sSezione, sChiave, sDefault, sTesto, 256, szMsgFilePathDorbeFen)
        butApplica.Text = VB.Left(Trim(sTesto), Len(Trim(sTesto)) - 1)


    End Sub


    Private Sub txtValueTempi_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtValueTempi.TextChanged
        Dim Index As Short = txtValueTempi.GetIndex(eventSender)
        ' The index offset of 7 keeps the colour check on the same data slot that Apply writes.
        Call CheckAndSetForeColor_WaterJet(txtValueTempi(Index), Index + 7)
    End Sub
    Private Sub txtValueTempi_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtValueTempi.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtValueTempi.GetIndex(eventSender)
        ' When data editing is not permitted, every keystroke is swallowed, so the box cannot
        ' change by typing.
        If Not bPermettiModificaDati Then KeyCode = 0 : eventArgs.SuppressKeyPress = True : Exit Sub
    End Sub
    Private Sub txtValueTempi_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtValueTempi.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtValueTempi.GetIndex(eventSender)
        ' The helper can set KeyAscii to 0 to reject a character. Handled then stops it from
        ' reaching the box.
        Call TxtFieldCharManage_WaterJet(KeyAscii, txtValueTempi(Index))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtValueTempi_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtValueTempi.Leave
        Dim Index As Short = txtValueTempi.GetIndex(eventSender)
        ' An emptied box reverts to "0", which matches what Apply would store anyway.
        If txtValueTempi(Index).Text = "" Then txtValueTempi(Index).Text = "0"
    End Sub
    Private Sub frmSelTempiWater_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Select Case KeyCode
            Case System.Windows.Forms.Keys.Escape
                ' Escape goes through the Cancel handler, so the globals are cleared just as when
                ' the button is clicked.
                Call butAnnulla_Click(butAnnulla, New System.EventArgs)
        End Select
    End Sub

End Class
