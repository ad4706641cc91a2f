' Shared message box for the water-jet wizard, configured entirely by the global nMsgMode that
' callers set before ShowDialog. Activated picks the button set and fills three label rows from
' the texts in tWizardMsgBoxTesti_WaterJet. Modes 0–6, 9 and 12 show only But2 and return OK.
' Modes 7, 8, 10, 11, 13 and 14 show But1 and But3 and return Yes or No. The button handlers
' repeat the same mode grouping, so a new mode must be added both in Activated and in all three
' handlers.
Option Compare Text
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Public Class frmWizardMsgBox_WaterJet
    Inherits System.Windows.Forms.Form

    Private Sub frmWizardMsgBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' The layout is rebuilt on every activation from the current nMsgMode and placed at
    ''' nPointWaterjet. A value outside 0–14 leaves the buttons and labels as they were last set.
    ''' </summary>
    Private Sub frmWizardMsgBox_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        If Not Me.Handle.ToInt32 = 0 Then
            SetTopmostWindow(Me.Handle.ToInt32)
            Me.Location = nPointWaterjet
        End If

        Me.Text = MsgAttenzione

        With tWizardMsgBoxTesti_WaterJet

            'Selezione bottoni
            Select Case nMsgMode
                ' Information modes use the single middle button as OK.
                Case 0 To 6, 9, 12
                    But1.Visible = False
                    But2.Visible = True
                    But3.Visible = False
                    But2.Text = .sMsgButOK
                ' Question modes use the outer buttons as Yes and No and hide the middle one.
                Case 7, 8, 10, 11, 13, 14
                    But1.Visible = True
                    But2.Visible = False
                    But3.Visible = True
                    But1.Text = .sMsgButYES
                    But3.Text = .sMsgButNO
            End Select

            'Selezione msg
            Select Case nMsgMode
                Case 0
                    labRiga1.Text = ""
                    labRiga2.Text = .sMsgNoEliminaTuttiSpessori
                    labRiga3.Text = ""
                Case 1
                    labRiga1.Text = .sMsgNoEliminaSpessoreInUso
                    ' The thickness is shown with a unit suffix, so an sSpessore of "12" displays
                    ' as "12 mm". Modes 11 and 13 format it the same way.
                    labRiga2.Text = .sSpessore & " " & "mm"
                    labRiga3.Text = ""
                Case 2
                    labRiga1.Text = .sMsgNoEliminaMaterialeInUso
                    labRiga2.Text = .sMateriale
                    labRiga3.Text = ""
                Case 3
                    labRiga1.Text = ""
                    labRiga2.Text = .sMsgNoEntryPerMateriale
                    labRiga3.Text = ""
                Case 4
                    labRiga1.Text = .sMsgMaterialeGiaPresente
                    labRiga2.Text = .sMateriale
                    labRiga3.Text = ""
                Case 5
                    labRiga1.Text = ""
                    labRiga2.Text = .sMsgNoEntryPerSpessore
                    labRiga3.Text = ""
                Case 6
                    labRiga1.Text = .sMsgSpessoreGiaPresente
                    ' Mode 6 reads the text box of frmWizardInputNuovoSpessore_WaterJet directly,
                    ' so it shows the value just typed there rather than a field of the text
                    ' table.
                    labRiga2.Text = frmWizardInputNuovoSpessore_WaterJet.txtSpessore.Text & " " & "mm"
                    labRiga3.Text = ""
                Case 7
                    labRiga1.Text = .sMsgAggiuntoMateriale
                    labRiga2.Text = .sMateriale
                    labRiga3.Text = .sMsgVuoiSalvarlo
                Case 8
                    labRiga1.Text = .sMsgAlcuniFilesModificati
                    labRiga2.Text = .sMsgVuoiSalvareLeModificheEseguite
                    labRiga3.Text = .sMsgEliminaFilesDiBackup
                Case 9
                    labRiga1.Text = ""
                    labRiga2.Text = .sMsgCampiNonDefiniti
                    labRiga3.Text = ""
                Case 10
                    labRiga1.Text = .sMsgVuoiEliminareMateriale
                    labRiga2.Text = .sMateriale
                    labRiga3.Text = .sMsgPotraiRipristinareMateriale
                Case 11
                    labRiga1.Text = .sMsgVuoiEliminareSpessore
                    labRiga2.Text = .sSpessore & " " & "mm"
                    labRiga3.Text = .sMsgPotraiRipristinareMateriale
                Case 12
                    labRiga1.Text = ""
                    labRiga2.Text = .sMsgNoEliminaTuttiMateriali
                    labRiga3.Text = ""
                Case 13
                    labRiga1.Text = .sMsgAggiuntoSpessore
                    labRiga2.Text = .sSpessore & " " & "mm"
                    labRiga3.Text = .sMsgVuoiSalvarlo
                Case 14
                    labRiga1.Text = .sMsgEliminaTuttiFilesBackup
                    labRiga2.Text = .sMsgPrimaDiProseguire
                    labRiga3.Text = .sMsgVuoiProseguire
            End Select

        End With

    End Sub
    ''' <summary>
    ''' Yes is accepted only in question modes. In any other mode, including unknown values, the
    ''' click is ignored and the dialog stays open.
    ''' </summary>
    Private Sub But1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but1.Click

        Select Case nMsgMode
            Case 0 To 6, 9, 12
                Exit Sub
            Case 7, 8, 10, 11, 13, 14
            Case Else
                Exit Sub
        End Select

        Me.Close()
        Me.DialogResult = Windows.Forms.DialogResult.Yes

    End Sub
    ''' <summary>
    ''' OK closes the dialog only in information modes. In question modes But2 is hidden, and the
    ''' click does nothing.
    ''' </summary>
    Private Sub But2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but2.Click

        Select Case nMsgMode
            Case 0 To 6, 9, 12
                Me.Close()
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Case 7, 8, 10, 11, 13, 14
            Case Else
        End Select

    End Sub
    ''' <summary>
    ''' No mirrors But1: it closes with DialogResult.No only in question modes and is ignored
    ''' otherwise.
    ''' </summary>
    Private Sub But3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but3.Click

        Select Case nMsgMode
            Case 0 To 6, 9, 12
                Exit Sub
            Case 7, 8, 10, 11, 13, 14
            Case Else
                Exit Sub
        End Select

        Me.Close()
        Me.DialogResult = Windows.Forms.DialogResult.No

    End Sub

End Class
