' Dialog that asks for a new water-jet thickness value and hands it back in the shared
' WizNewSpessoreName. Load sets the text box to "0", clears WizNewSpessoreName and loads the title
' and button captions from the WaterJet section of szMsgFilePathDorbeFen. KeyPress limits typing
' to digits, backspace and escape. Apply checks the value against
' tWizListaProcessiPerMateriale_WaterJet.sSpessoriName and reports problems through
' frmWizardMsgBox_WaterJet by setting nMsgMode before ShowDialog.
Option Compare Text
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Public Class frmWizardInputNuovoSpessore_WaterJet
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Apply closes with OK whether or not the value passed the checks, so the caller tells success
    ''' apart only by WizNewSpessoreName being non-empty.
    ''' </summary>
    Private Sub butApplica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butApplica.Click

        Dim iX As Integer

        Dim bValido As Boolean

        ' With an empty field, mode 9 reports undefined fields, and the Sub exits while this
        ' dialog stays open for another try.
        If (txtSpessore.Text = "") Then
            nMsgMode = 9
            frmWizardMsgBox_WaterJet.ShowDialog()
            Exit Sub
        End If

        bValido = True

        'Controlli
        With tWizListaProcessiPerMateriale_WaterJet
            ' An upper bound of 99 means 100 thicknesses already exist, so no duplicate check is
            ' made and the value is refused with mode 5.
            If UBound(.sSpessoriName) = 99 Then
                nMsgMode = 5
                frmWizardMsgBox_WaterJet.ShowDialog()
                bValido = False
            Else
                For iX = 0 To UBound(.sSpessoriName)
                    ' The comparison is numeric, not textual: with the list holding "5", an input
                    ' of "05" gives 5 = 5 and is refused with mode 6, which shows this form's text
                    ' box in its message.
                    If (CDec(.sSpessoriName(iX)) = CDec(txtSpessore.Text)) Then
                        nMsgMode = 6
                        frmWizardMsgBox_WaterJet.ShowDialog()
                        bValido = False
                        Exit For
                    End If
                Next iX
            End If
        End With

        If (bValido) Then
            WizNewSpessoreName = txtSpessore.Text
        Else
            WizNewSpessoreName = ""
        End If

        Me.Close()
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub
    Private Sub butAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAnnulla.Click

        WizNewSpessoreName = ""
        Me.Close()
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub
    ''' <summary>
    ''' Activated runs each time the form regains focus, so the window is made topmost again and
    ''' focus returns to the text box.
    ''' </summary>
    Private Sub frmWizardInputNuovoMateriale_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        If Not Me.Handle.ToInt32 = 0 Then
            SetTopmostWindow(Me.Handle.ToInt32)
        End If

        txtSpessore.Focus()

    End Sub
    Private Sub frmWizardInputNuovoMateriale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtSpessore.Text = "0"
        WizNewSpessoreName = ""
        LeggiFileTestiSpessori_WaterJet()

    End Sub

    Sub LeggiFileTestiSpessori_WaterJet()

        Dim ris As Integer
        Dim szSezione As String
        Dim szChiave As String
        Dim szDefault As String
        Dim szBuffer As String

        szSezione = "WaterJet"

        szDefault = "_Inserire Valore Nuovo Materiale"
        szChiave = "labCaptionNuovoSpessore"
        szBuffer = Space(256)
        ' Reads section WaterJet of szMsgFilePathDorbeFen. A missing key yields the
        ' underscore-prefixed default.
        ris = GetPrivateProfileStringW(szSezione, szChiave, szDefault, szBuffer, 256, szMsgFilePathDorbeFen)
        ' The buffer starts as 256 spaces. Trim removes the unused padding, and Left drops the one
        ' character still left after the value, so "Apply" plus that character becomes "Apply".
        Me.Text = Strings.Left(Trim(szBuffer), Len(Trim(szBuffer)) - 1)

        szDefault = "_applica"
        szChiave = "butApplica"
        szBuffer = Space(256)
        ris = GetPrivateProfileStringW(szSezione, szChiave, szDefault, szBuffer, 256, szMsgFilePathDorbeFen)
        butApplica.Text = Strings.Left(Trim(szBuffer), Len(Trim(szBuffer)) - 1)

        szDefault = "_annulla"
        szChiave = "butAnnulla"
        szBuffer = Space(256)
        ris = GetPrivateProfileStringW(szSezione, szChiave, szDefault, szBuffer, 256, szMsgFilePathDorbeFen)
        butAnnulla.Text = Strings.Left(Trim(szBuffer), Len(Trim(szBuffer)) - 1)

    End Sub

    Private Sub frmWizardInputNuovoSpessore_KeyDown(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        Dim KeyCode As Short = EventArgs.KeyCode
        Dim Shift As Short = EventArgs.KeyData \ &H10000

        KeyCode = 0

    End Sub
    ''' <summary>
    ''' Any character set to 0 here is swallowed through Handled, and the others pass to the focused
    ''' control unchanged.
    ''' </summary>
    Private Sub frmWizardInputNuovoSpessore_KeyPress(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress

        Dim KeyAscii As Short = Asc(EventArgs.KeyChar)

        Dim CampoInFocus As Object

        CampoInFocus = Me.ActiveControl
        ' When data editing is not permitted, every key is rejected, including digits and
        ' backspace.
        If (bPermettiModificaDati = False) Then
            KeyAscii = 0
        End If


        If Chr(KeyAscii) = "." Or Chr(KeyAscii) = "," Then
            KeyAscii = 0
        End If

        If Chr(KeyAscii) = "-" Then
            KeyAscii = 0
        End If


        ' Because '.', ',' and '-' were already set to 0, they arrive as Chr(0) and fail the digit
        ' range. Only digits, backspace, escape and a SeparatoreDecimali other than those three
        ' characters get through.
        Select Case Chr(KeyAscii)
            Case "-", Chr(8), Chr(27), SeparatoreDecimali
            Case Else
                If KeyAscii < Asc("0") Or KeyAscii > Asc("9") Then
                    KeyAscii = 0
                End If
        End Select

        EventArgs.KeyChar = Chr(KeyAscii)

        If KeyAscii = 0 Then
            EventArgs.Handled = True
        End If


    End Sub

End Class
