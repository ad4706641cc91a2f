' Dialog for choosing an abrasive type from the entries in tTipoAbrasivo.sTipoAbrasivoText. Load
' fills one label per entry and highlights the current tTipoAbrasivo.nIndex, whose text colour
' also shows whether it matches user data item 11. Clicking a label stores a pending pick in the
' shared variables sAbrasivoSelezionato and nAbrasivoSelezionato. Apply copies the pick to
' frmWaterJet1 and tTipoAbrasivo. Cancel or Escape clears the pick. Button captions come from the
' message profile file.
Option Compare Text
Option Strict Off
Option Explicit On
Friend Class frmWaterSelAbrasivo
	
    Private Sub butAnnulla_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butAnnulla.Click
        ' Clearing both shared values means nothing stale can be applied later.
        sAbrasivoSelezionato = ""
        nAbrasivoSelezionato = 0
        Me.Close()
    End Sub


    Private Sub butApplica_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butApplica.Click
        ' An empty name means no label was clicked since Load, so the current index and text box
        ' stay unchanged.
        If sAbrasivoSelezionato <> "" Then
            frmWaterJet1.txtAbrasivo.Text = sAbrasivoSelezionato
            tTipoAbrasivo.nIndex = CShort(nAbrasivoSelezionato)
        End If
        Me.Close()
    End Sub

    Private Sub frmSelAbrasivoWater_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        ' The topmost helper is only called once a window handle exists.
        If Me.Handle.ToInt32 <> 0 Then
            SetTopmostWindow((Me.Handle.ToInt32))
        End If
    End Sub

    Private Sub frmSelAbrasivoWater_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' Escape goes through the cancel handler, so the pending pick is cleared the same way.
        If (KeyCode = System.Windows.Forms.Keys.Escape) Then
            butAnnulla_Click(butAnnulla, New System.EventArgs())
        End If
    End Sub

    Private Sub frmSelAbrasivoWater_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Short
        Me.Text = frmWaterJet1.labAbrasivo.Text

        ' The highlighted colour pair goes to the label at the current index and the normal pair
        ' to the rest.
        For i = 0 To UBound(tTipoAbrasivo.sTipoAbrasivoText)
            Me.labAbrasivo(i).Text = tTipoAbrasivo.sTipoAbrasivoText(i)
            If i = tTipoAbrasivo.nIndex Then
                Me.labAbrasivo(i).BackColor = System.Drawing.ColorTranslator.FromOle(-2147483643)
                Me.labAbrasivo(i).ForeColor = System.Drawing.ColorTranslator.FromOle(-2147483630)
            Else
                Me.labAbrasivo(i).BackColor = System.Drawing.ColorTranslator.FromOle(-2147483631)
                Me.labAbrasivo(i).ForeColor = System.Drawing.ColorTranslator.FromOle(-2147483630)
            End If
        Next

        With tArrayDati_WaterJet
            ' The current entry gets a different text colour when it differs from saved user data
            ' item 11.
            If .USR.Dati(11) <> tTipoAbrasivo.nIndex Then
                Me.labAbrasivo(tTipoAbrasivo.nIndex).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
            Else
                Me.labAbrasivo(tTipoAbrasivo.nIndex).ForeColor = System.Drawing.ColorTranslator.FromOle(-2147483640)
            End If
        End With

        LeggiFileTestiSelAbrasivoWater()

        ' The pick is reset after loading, so a reopened dialog never carries over an earlier
        ' click.
        sAbrasivoSelezionato = ""
        nAbrasivoSelezionato = 0
    End Sub

    Public Sub LeggiFileTestiSelAbrasivoWater()
        Dim nRetCode As Integer
        Dim szSezione As String
        Dim szChiave As String
        Dim szDefaultString As String
        Dim lpBuff As String

        szSezione = "InComune"

        szDefaultString = "aaaa"
        szChiave = "butAnnulla"
        ' The API writes the text and a terminating null into the space-filled buffer. Trim
        ' removes the untouched spaces and Left drops the null. For example, "Annulla" becomes 8
        ' characters after Trim and 7 after Left.
        lpBuff = Space(256)
        nRetCode = GetPrivateProfileStringW(szSezione, szChiave, szDefaultString, lpBuff, 256, szMsgFilePathDorbeFen)
        Me.butAnnulla.Text = Strings.Left(Trim(lpBuff), Len(Trim(lpBuff)) - 1)

        szDefaultString = "ssss"
        szChiave = "butApplica"
        lpBuff = Space(256)
        nRetCode = GetPrivateProfileStringW(szSezione, szChiave, szDefaultString, lpBuff, 256, szMsgFilePathDorbeFen)
        Me.butApplica.Text = Strings.Left(Trim(lpBuff), Len(Trim(lpBuff)) - 1)

    End Sub

    Private Sub labAbrasivo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles labAbrasivo.Click
        Dim Index As Short = Me.labAbrasivo.GetIndex(eventSender)
        Dim i As Short

        ' This handles labels 0 to 2 only, while Load sizes its loop from the text array.
        For i = 0 To 2
            If i = Index Then
                Me.labAbrasivo(i).BackColor = System.Drawing.ColorTranslator.FromOle(-2147483643)
                Me.labAbrasivo(i).ForeColor = System.Drawing.ColorTranslator.FromOle(-2147483630)
            Else
                Me.labAbrasivo(i).BackColor = System.Drawing.ColorTranslator.FromOle(-2147483631)
                Me.labAbrasivo(i).ForeColor = System.Drawing.ColorTranslator.FromOle(-2147483630)
            End If
        Next
        ' The pick is only recorded here; butApplica_Click is what commits it.
        sAbrasivoSelezionato = Me.labAbrasivo(Index).Text
        nAbrasivoSelezionato = CStr(Index)

    End Sub

End Class
