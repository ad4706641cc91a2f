' Drives the water-jet parameter window: it drags the borderless form, restores factory values
' into the user record for the current thickness and cut quality, saves, runs the material wizard,
' switches to the plasma or oxy-cut windows and sends data to the CNC. Records, lists and indices
' are shared globals from WaterGenerali, so each handler reads and writes state other forms also
' use. The management button saves processes before the wizard opens and puts the USR and FAC file
' paths back afterwards. Text comparison makes every string equality and Select Case here
' case-insensitive.
Option Compare Text
Imports System.IO.Ports
Imports DorbeFen.WaterGenerali
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmWaterJet
  Inherits System.Windows.Forms.Form

  Public WithEvents Label5 As System.Windows.Forms.Label
  Public WithEvents txtAttesaScarico As System.Windows.Forms.TextBox
  Public WithEvents Label6 As System.Windows.Forms.Label
  Public WithEvents labAttesaScarico As System.Windows.Forms.Label

  Private Sub frmWaterJet_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
    Dim Button As Short = eventArgs.Button \ &H100000
    Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
    Dim X As Single = eventArgs.X
    Dim Y As Single = eventArgs.Y
    'Sposta finestra senza barra
    Generali.ReleaseCapture()
    ' ReleaseCapture frees the mouse first, then the non-client button-down message with the
    ' caption hit-test makes the system drag the window as if its title bar were held.
    Generali.SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)
  End Sub

  Private Sub butFactory_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butFactory.Click
    ' With no factory record for "Spessore_" plus the thickness text, nothing is copied, but the
    ' process is still saved below.
    If VerificaEsistenzaRecordFAC_WaterJet("Dati Spessori", "Spessore_" & txtSpessore.Text) Then
      Dim ii As Short

      With tArrayDati_WaterJet
        Dim sDatoZero As String
        sDatoZero = .FAC.Dati(0)
        ' Only the copy changes: its first character becomes "3" before it is stored as user field
        ' 0.
        Mid(sDatoZero, 1) = "3"
        .USR.Dati(0) = sDatoZero
        For ii = 1 To 14
          .USR.Dati(ii) = .FAC.Dati(ii)
        Next ii

        .USR.Dati(30) = .FAC.Dati(30)
        .USR.Dati(31) = .FAC.Dati(31)
        .USR.Dati(32) = .FAC.Dati(32)

        Dim nIndice As Short
        ' Qualities 1 to 5 map to 15 to 19, and each quality owns three fields five apart, e.g.
        ' quality 3 copies fields 17, 22 and 27; any other quality leaves nIndice at 0, giving
        ' fields 0, 5 and 10.
        Select Case tQualitaTaglio.nIndex
          Case 1
            nIndice = 15
          Case 2
            nIndice = 16
          Case 3
            nIndice = 17
          Case 4
            nIndice = 18
          Case 5
            nIndice = 19
        End Select

        .USR.Dati(nIndice + 0) = .FAC.Dati(nIndice + 0)
        .USR.Dati(nIndice + 5) = .FAC.Dati(nIndice + 5)
        .USR.Dati(nIndice + 10) = .FAC.Dati(nIndice + 10)

        ' Converte i dati in '.Dati(x)' nelle variabili globali da utilizzare
        tTipoInizioTaglio.tStandard.nIndex = Convert.ToInt16(tArrayDati_WaterJet.USR.Dati(2))
        tTipoInizioTaglio.nIndexMode = Convert.ToInt16(tArrayDati_WaterJet.USR.Dati(1))
        tTipoInizioTaglio.tConForaturaDinamica.nIndex = 0
        tTipoInizioTaglio.tConTempiDiSosta.nIndex = 0

        tTipoAbrasivo.nIndex = Convert.ToInt16(tArrayDati_WaterJet.USR.Dati(11))

        VisualizzaArrayDatiUSR_WaterJet()

      End With
    End If
    SalvaProcessoAttuale_WaterJet()
  End Sub

  Private Sub butSalva_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butSalva.Click
    SalvaProcessoAttuale_WaterJet()
  End Sub

  Private Sub butManageDB_Click(sender As System.Object, e As System.EventArgs) Handles butManageDB.Click
    Dim sMaterialFile As String
    Dim ii As Integer
    Dim nTotMat As Integer
    Dim sMaterIDx As String

    sMaterialFile = tListaMateriali_WaterJet.sMaterialFile(tListaMateriali_WaterJet.nIndexMat)
    nTotMat = tListaMateriali_WaterJet.nIndexMat
    ' The current material's ID is padded to two digits, e.g. 7 gives "MAT_07".
    sMaterIDx = "MAT_" & VB6.Format(tListaMateriali_WaterJet.nMaterialID(nTotMat), "00")

    tWizListaProcessiPerMateriale_WaterJet.sMatID = sMaterIDx

    ' Salvo Processi per Materiale (nella cartella \user\)
    ' ----------------------------------------------------
    MemorizzaProcessiSpessoriDatiPerMateriale_WaterJet(sMaterialFile)

    Dim szSavePathUSR_WaterJet, szSavePathFAC_WaterJet As String
    szSavePathUSR_WaterJet = WaterGenerali.szPathFileUSR_WaterJet
    szSavePathFAC_WaterJet = WaterGenerali.szPathFileFAC_WaterJet

    ' ----------------------------------------------------

    Me.Hide()

    ' ShowDialog blocks here until the wizard closes, so the paths and indices below are restored
    ' only afterwards.
    frmWizardSelMateriale_WaterJet.ShowDialog()
    ' The wizard steps hide one another, and under Mono a modal dialog that ends hidden leaves the
    ' forms it disabled so.
    Me.Enabled = True

    WaterGenerali.szPathFileUSR_WaterJet = szSavePathUSR_WaterJet
    WaterGenerali.szPathFileFAC_WaterJet = szSavePathFAC_WaterJet

    ' -----------------
    ' SETTO MATERIALE
    ' Cerco questo materiale nell'elenco dei materiale e poi setto l'indice avuto
    With tListaMateriali_WaterJet
      ' With no match the loop ends at UBound + 1, one past the last entry, and the stored
      ' index is then left as it was.
      For ii = 0 To UBound(.sMaterialName)
        ' Text comparison lets names that differ only in letter case match.
        If Me.txtMateriale.Text = .sMaterialName(ii) Then
          Exit For
        End If
      Next ii
      If ii <= UBound(.sMaterialName) Then WaterGenerali.tListaMateriali_WaterJet.nIndexMat = ii
    End With

    ' -----------------
    ' SETTO SPESSORE
    ' Cerco questo spessore nell'elenco degli spessori e poi setto l'indice avuto
    With tListaSpessoriPerMateriale_WaterJet
      For ii = 0 To UBound(.sSpessoreValue)
        If Me.txtSpessore.Text = .sSpessoreValue(ii) Then
          Exit For
        End If
      Next ii
      ' Unlike the material search, a thickness that is not found still stores UBound + 1, one
      ' past the last entry, here and in the wizard's current index.
      WaterGenerali.tListaSpessoriPerMateriale_WaterJet.nIndexSpes = ii
    End With

    tWizListaProcessiPerMateriale_WaterJet.nIndexSpessoreAttuale = ii
  End Sub

  Private Sub butPlasma_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butPlasma.Click
    Dim sBufConsole As String

    Me.Hide()

    sBufConsole = sConsoleAutomatica
    ' The console code is matched case-insensitively; any other code leaves this form hidden and
    ' opens no window.
    Select Case sBufConsole
      Case "H"
        frmPlasmaHyper1.Visible = True
      Case "T"
        frmPlasmaThermal1.Visible = True
      Case "K"
        frmPlasmaKjellberg1.Visible = True
      Case "C"
        frmPlasmaCylevan1.Visible = True
      Case "X"
        frmPlasmaHyperXPR1.Visible = True
    End Select

  End Sub

  Private Sub butOssiTaglio_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butOssiTaglio.Click
    Me.Hide()
    frmOssiTaglio1.Visible = True


  End Sub

  Private Sub butWaterJet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butWaterJet.Click

  End Sub

  Private Sub butInviaDati_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butInviaDati.Click
    Dim szBufferNewData As String

    ' Pronto per ricevere
    ' --------------------
    szBufferNewData = "H" & tArray_WaterJet.FunzioneH
    InviaDatiA_Cnc_DaBottone_WaterJet(szBufferNewData)

    OUT_TECNOLOGIA_DATI = 5
    ' After the send, the technology output is set to 5 and bit value 8192 is set.
    BIT_OUT_Set(8192)
  End Sub
End Class
