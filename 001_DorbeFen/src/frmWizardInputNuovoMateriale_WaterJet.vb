' A modal dialog collects one new water-jet material name in six languages through the shared
' six-slot array WizArrayNewMaterialName. Load blanks the array, loads the language icons and
' reads the captions, and Activated then copies the array into the text boxes. Apply checks the
' typed names and, if they pass, writes them back to the array and closes with OK, so the caller
' reads the array after ShowDialog returns. Each rejection sets nMsgMode before showing
' frmWizardMsgBox_WaterJet. Option Compare Text makes every string comparison here
' case-insensitive.
Option Compare Text

Public Class frmWizardInputNuovoMateriale_WaterJet
    ''' <summary>
    ''' Load resets this to False, so each new load of the form refills the text boxes from the
    ''' array once.
    ''' </summary>
    Private bCampiCaricati As Boolean = False
    '-------------------------------------------------------------------------------
    Private Sub butApplica_Click(sender As Object, e As EventArgs) Handles butApplica.Click
        '
        Dim i As Integer
        Dim sMateriale As String = ""
        Dim sDbIDB As String
        '
        If txtITA.Text = "" Or txtENG.Text = "" Or txtFRA.Text = "" Or txtSPA.Text = "" Or txtDEU.Text = "" Or txtCST.Text = "" Then
            nMsgMode = 9
            frmWizardMsgBox_WaterJet.ShowDialog()
            Exit Sub
        End If
        '
        sMateriale = txtITA.Text
        '
        ' controllo se il materiale esiste già nella lista dei database
        For i = 0 To UBound(tListaMateriali_WaterJet.sMaterialName)
            ' Only the Italian name is compared with the list, and the comparison ignores case, so
            ' "marmo" matches "Marmo".
            If sMateriale = tListaMateriali_WaterJet.sMaterialName(i) Then
                nMsgMode = 4
                tWizardMsgBoxTesti_WaterJet.sMateriale = sMateriale
                frmWizardMsgBox_WaterJet.ShowDialog()
                Exit Sub
            End If
        Next i
        '
        ' controllo se il materiale esiste già nella cartella RECOVERY
        sDbIDB = My.Application.Info.DirectoryPath & "\DbWaterJet\RECOVERY\" & "Db " & sMateriale & ".USR"
        If Dir(sDbIDB) <> "" Then
            nMsgMode = 4
            tWizardMsgBoxTesti_WaterJet.sMateriale = sMateriale
            frmWizardMsgBox_WaterJet.ShowDialog()
            Exit Sub
        End If
        '
        'se il materiale selezionato è quello di default (default), allora
        If tListaMateriali_WaterJet.sMaterialName(0) = txtITA.Text Then
            nMsgMode = 4
            ' Unlike the two checks above, the message is filled from sMaterNameSelWiz rather than
            ' from the typed name.
            tWizardMsgBoxTesti_WaterJet.sMateriale = sMaterNameSelWiz
            frmWizardMsgBox_WaterJet.ShowDialog()
            Exit Sub
        End If
        '
        ' controllo se è stato inserito il nuovo materiale in tutte le lingue
        If txtITA.Text <> "" And txtENG.Text <> "" And txtFRA.Text <> "" And txtSPA.Text <> "" And txtDEU.Text <> "" And txtCST.Text <> "" Then
            '
            WizArrayNewMaterialName(0) = txtITA.Text
            ' The slot order 0 to 5 is ITA, ENG, FRA, SPA, DEU, CST, the same order Activated uses
            ' to fill the text boxes.
            WizArrayNewMaterialName(1) = txtENG.Text
            WizArrayNewMaterialName(2) = txtFRA.Text
            WizArrayNewMaterialName(3) = txtSPA.Text
            WizArrayNewMaterialName(4) = txtDEU.Text
            WizArrayNewMaterialName(5) = txtCST.Text
            ' DialogResult is set before Close so that the caller's ShowDialog returns OK. A
            ' rejected Apply never sets it, and the form stays open.
            Me.DialogResult = DialogResult.OK
            '
            Me.Close()
            '
            System.Windows.Forms.Application.DoEvents() ' Processo subito gli eventi
        End If
    End Sub
    '-------------------------------------------------------------------------------
    Private Sub butAnnulla_Click(sender As Object, e As EventArgs) Handles butAnnulla.Click
        ' Apply writes the array only on success, so after Cancel the array still holds the six
        ' empty strings set in Load.
        Me.DialogResult = DialogResult.Cancel
        '
        Me.Close()
    End Sub
    '-------------------------------------------------------------------------------
    Private Sub frmWizardInputNuovoMateriale_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        '
        If Me.Handle.ToInt32 Then Call SetTopmostWindow(Me.Handle.ToInt32)
        '
        ' set del focus su iniziali
        txtITA.Focus()
        '
        If Not bCampiCaricati Then
        ' Load has just blanked the array, so on the first activation the text boxes open empty.
        txtITA.Text = WizArrayNewMaterialName(0)
        ' Activated also fires whenever the form regains focus, for example after the message box
        ' closes. The fields are loaded from the array only once after Load, so typed text is kept.
        txtENG.Text = WizArrayNewMaterialName(1)
        txtFRA.Text = WizArrayNewMaterialName(2)
        txtSPA.Text = WizArrayNewMaterialName(3)
        txtDEU.Text = WizArrayNewMaterialName(4)
        txtCST.Text = WizArrayNewMaterialName(5)
            bCampiCaricati = True
        End If
    End Sub
    '-------------------------------------------------------------------------------
    Private Sub frmWizardInputNuovoMateriale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '
        bCampiCaricati = False
        ' Load runs before the first Activated, so the blanking here decides what the text boxes
        ' first show.
        WizArrayNewMaterialName(0) = ""
        WizArrayNewMaterialName(1) = ""
        WizArrayNewMaterialName(2) = ""
        WizArrayNewMaterialName(3) = ""
        WizArrayNewMaterialName(4) = ""
        WizArrayNewMaterialName(5) = ""
        '
        Dim sIconeLingua As String
        '
        ' carico le icone delle lingue
        sIconeLingua = My.Application.Info.DirectoryPath & "\LANGUAGES\00.ITA\00.ITA.PNG"
        ' Each icon is optional. When the file is missing, Dir$ returns an empty string and the
        ' picture box keeps its current image.
        If (Dir$(sIconeLingua)) <> "" Then pictITA.Image = Image.FromFile(sIconeLingua)
        '
        sIconeLingua = My.Application.Info.DirectoryPath & "\LANGUAGES\01.ENG\01.ENG.PNG"
        If (Dir$(sIconeLingua)) <> "" Then pictENG.Image = Image.FromFile(sIconeLingua)
        '
        sIconeLingua = My.Application.Info.DirectoryPath & "\LANGUAGES\02.FRA\02.FRA.PNG"
        If (Dir$(sIconeLingua)) <> "" Then pictFRA.Image = Image.FromFile(sIconeLingua)
        '
        sIconeLingua = My.Application.Info.DirectoryPath & "\LANGUAGES\03.SPA\03.SPA.PNG"
        If (Dir$(sIconeLingua)) <> "" Then pictSPA.Image = Image.FromFile(sIconeLingua)
        '
        sIconeLingua = My.Application.Info.DirectoryPath & "\LANGUAGES\04.DEU\04.DEU.PNG"
        If (Dir$(sIconeLingua)) <> "" Then pictDEU.Image = Image.FromFile(sIconeLingua)
        '
        sIconeLingua = My.Application.Info.DirectoryPath & "\LANGUAGES\05.CST\05.CST.PNG"
        If (Dir$(sIconeLingua)) <> "" Then pictCST.Image = Image.FromFile(sIconeLingua)
        '
        Call LeggiFileTestiMateriali_WaterJet()
        '
    End Sub
    '-------------------------------------------------------------------------------
    Sub LeggiFileTestiMateriali_WaterJet()
        '
        Dim nChiave As Integer
        Dim sAppName As String
        Dim sDefault As String
        Dim sKeyName As String
        Dim sRitorno As String
        '
        sAppName = "WaterJet"
        '
        sDefault = "_Inserire Nome Nuovo Materiale"
        sKeyName = "labCaptionNuovoMateriale"
        sRitorno = Space(256)
        ' This reads the key from the "WaterJet" section of the file szMsgFilePathDorbeFen into a
        ' 256-character buffer of spaces, and falls back to sDefault when the key is absent.
        nChiave = GetPrivateProfileStringW(sAppName, sKeyName, sDefault, sRitorno, 256, szMsgFilePathDorbeFen)
        ' Trim strips the leftover padding spaces, and Left then drops the last character, the
        ' terminator written after the text. For "_applica" the trimmed value has 9 characters and
        ' Left keeps 8.
        Me.Text = Strings.Left(Trim(sRitorno), Len(Trim(sRitorno)) - 1)
        '
        sDefault = "_applica"
        sKeyName = "butApplica"
        sRitorno = Space(256)
        nChiave = GetPrivateProfileStringW(sAppName, sKeyName, sDefault, sRitorno, 256, szMsgFilePathDorbeFen)
        butApplica.Text = Strings.Left(Trim(sRitorno), Len(Trim(sRitorno)) - 1)
        '
        sDefault = "_annulla"
        sKeyName = "butAnnulla"
        sRitorno = Space(256)
        nChiave = GetPrivateProfileStringW(sAppName, sKeyName, sDefault, sRitorno, 256, szMsgFilePathDorbeFen)
        butAnnulla.Text = Strings.Left(Trim(sRitorno), Len(Trim(sRitorno)) - 1)
        '
    End Sub
    '-------------------------------------------------------------------------------
End Class
