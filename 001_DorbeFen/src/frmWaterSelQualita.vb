' Lets the user pick a cutting quality from a column of labels and hand it back to frmWaterJet1.
' Load fills the labels from tQualitaTaglio.sQualitaTaglioText, highlights the current
' tQualitaTaglio.nIndex and clears the shared sQualitaSelezionata/nQualitaSelezionata pair. A
' label click sets that pair, Apply copies it to the caller, and Cancel or Escape clears it.
' Button captions are read from the message file.
Option Compare Text
Option Strict Off
Option Explicit On

Friend Class frmWaterSelQualita
  Inherits System.Windows.Forms.Form

  Private Sub butAnnulla_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butAnnulla.Click


    ' Clearing the pair here keeps a later read of these shared variables from seeing a choice the
    ' user abandoned.
    sQualitaSelezionata = ""
    nQualitaSelezionata = 0

    Me.Close()
  End Sub

  Private Sub butApplica_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butApplica.Click

    ' The text is empty unless a label was clicked after Load reset it, so Apply with no click
    ' leaves the caller's quality unchanged.
    If sQualitaSelezionata <> "" Then

      frmWaterJet1.txtQualitaTaglio.Text = sQualitaSelezionata
      tQualitaTaglio.nIndex = nQualitaSelezionata
    End If
    Me.Close()

  End Sub

  Private Sub frmSelQualitaWater_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
    Dim nReturn As Integer

    If Me.Handle.ToInt32 = 0 Then Return
    nReturn = SetTopmostWindow(Me.Handle.ToInt32)
  End Sub

  Private Sub frmSelQualitaWater_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

    Dim i As Short

    Me.Text = frmWaterJet1.labQualitaTaglio.Text

    ' carica i dati
    For i = 1 To UBound(tQualitaTaglio.sQualitaTaglioText)
      labQualitaParam(i).Text = tQualitaTaglio.sQualitaTaglioText(i)

      ' The current quality gets a different background from the other labels, so the user sees
      ' the existing setting.
      If i = tQualitaTaglio.nIndex Then
        labQualitaParam(tQualitaTaglio.nIndex).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
        labQualitaParam(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
      Else
        labQualitaParam(i).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000011)
        labQualitaParam(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
      End If
    Next i

    LeggiFileTestiSelQualitaWater()

    ' The reset happens after the labels are drawn, so the highlighted current quality does not
    ' count as a new choice.
    sQualitaSelezionata = ""
    nQualitaSelezionata = 0

  End Sub

  Public Sub LeggiFileTestiSelQualitaWater()
    Dim ret As Integer
    Dim nLung As Integer
    Dim szApp As String
    Dim szKey As String
    Dim szDef As String
    Dim szRit As String

    szApp = "InComune"

    szKey = "butAnnulla"
    szDef = "aaaa"

    nLung = 256
    szRit = Space(nLung)
    ret = GetPrivateProfileStringW(szApp, szKey, szDef, szRit, nLung, szMsgFilePathDorbeFen)
    ' The API leaves a terminating null before the padding spaces. Trim strips the spaces and Left
    ' drops the null: "Annulla" plus the null gives length 8, which is cut to 7.
    butAnnulla.Text = Microsoft.VisualBasic.Left(Trim(szRit), Len(Trim(szRit)) - 1)

    szKey = "butApplica"
    szDef = "ssss"

    nLung = 256
    szRit = Space(nLung)
    ret = GetPrivateProfileStringW(szApp, szKey, szDef, szRit, nLung, szMsgFilePathDorbeFen)
    butApplica.Text = Microsoft.VisualBasic.Left(Trim(szRit), Len(Trim(szRit)) - 1)

  End Sub

  Private Sub labQualitaParam_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles labQualitaParam.Click
    Dim index As Short = labQualitaParam.GetIndex(eventSender)
    Dim i As Short

    For i = 1 To 5
      If i = index Then
        labQualitaParam(i).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
        labQualitaParam(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
      Else
        labQualitaParam(i).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000011)
        labQualitaParam(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
      End If
    Next i

    ' The label's own text becomes the chosen quality, and its control-array index becomes the new
    ' nIndex.
    sQualitaSelezionata = labQualitaParam(index).Text
    nQualitaSelezionata = index

  End Sub


  Private Sub frmSelQualitaWater_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
    Dim KeyAscii As Short = eventArgs.KeyCode
    Dim Shift As Short = eventArgs.KeyData \ &H10000

    ' Escape runs the Cancel handler, so it clears the selection exactly like the button does.
    If KeyAscii = System.Windows.Forms.Keys.Escape Then butAnnulla_Click(butAnnulla, New System.EventArgs())
  End Sub
End Class
