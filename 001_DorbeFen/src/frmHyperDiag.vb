' Shows a diagnostic window for up to four generators, one tab each, with status values from
' tDiag_H and buttons that queue test commands. At load the form zeroes all values, reads its
' captions from the message INI file and removes the tabs of generators not marked present.
' Activation and tab changes both set the shared nGenHyper, which the display routine and the test
' buttons read, so the tab must be selected before a test is sent. Each test button, or F1 to F3,
' calls SvegliaGeneratore_Hyper and then InserisciComando_Hyper with a command code chosen from
' the generator's sST status. The tab handler paints a button green when sST holds that button's
' second status.
Option Compare Text
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmHyperDiag
    Inherits System.Windows.Forms.Form
    Private Sub frmDiagHyper_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = eventArgs.X
        Dim y As Single = eventArgs.Y

        ' Releasing capture and sending 0xA1 (WM_NCLBUTTONDOWN) with 2 (HTCAPTION) makes Windows
        ' treat the press as one on the title bar, so the form can be dragged from any point of
        ' its client area.
        ReleaseCapture()
        SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)

    End Sub
    Private Sub butTestTaglio_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butTestTaglio.Click
        Dim nGen As Short
        nGen = tabStripTestHyper.SelectedIndex + 1
        With tComandiDaInviare_Hyper
            ' The command goes to nGen, taken from the selected tab, while the status read is that
            ' of nGenHyper, which the tab handler sets to the same SelectedIndex + 1. Status 3
            ' queues "066", status 12 (the value that turns this button green) queues "067", and
            ' any other status sends nothing.
            Select Case CShort(tDiag_H(nGenHyper).sST)
                Case 3
                    SvegliaGeneratore_Hyper(nGen)
                    InserisciComando_Hyper(nGen, "066", "")
                Case 12
                    SvegliaGeneratore_Hyper(nGen)
                    InserisciComando_Hyper(nGen, "067", "")
            End Select
        End With
    End Sub
    Private Sub butTestPreflow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butTestPreflow.Click
        Dim nGen As Short
        nGen = tabStripTestHyper.SelectedIndex + 1
        With tComandiDaInviare_Hyper
            ' Same pattern as the other test buttons: status 3 queues "064", status 20 (green for
            ' this button) queues "065", and other statuses do nothing.
            Select Case CShort(tDiag_H(nGenHyper).sST)
                Case 3
                    SvegliaGeneratore_Hyper(nGen)
                    InserisciComando_Hyper(nGen, "064", "")
                Case 20
                    SvegliaGeneratore_Hyper(nGen)
                    InserisciComando_Hyper(nGen, "065", "")
            End Select
        End With
    End Sub
    Private Sub butTestPompa_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butTestPompa.Click
        Dim nGen As Short
        nGen = tabStripTestHyper.SelectedIndex + 1
        With tComandiDaInviare_Hyper
            ' Both accepted statuses, 3 and 22, queue the same code "071".
            Select Case CShort(tDiag_H(nGenHyper).sST)
                Case 3
                    SvegliaGeneratore_Hyper(nGen)
                    InserisciComando_Hyper(nGen, "071", "")
                Case 22
                    SvegliaGeneratore_Hyper(nGen)
                    InserisciComando_Hyper(nGen, "071", "")
            End Select
        End With
    End Sub
    Private Sub butChiudi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butChiudi.Click
        ' Hiding rather than closing keeps the instance alive and does not raise FormClosed, which
        ' would close every other open form.
        Me.Hide()
        frmPlasmaHyper1.Visible = True
    End Sub
    Sub LeggiFileTestiDiag_Hyper()

        Dim sChiave, sSez, sTmp As String
        Dim nRet As Integer
        Dim i As Short
        Dim nn As Short


        sSez = "InComune"
        sChiave = "tabStripText"
        ' The 256-space buffer receives the value and a terminator. Trim strips the untouched
        ' padding, and Left(..., Len - 1) drops the terminator. Example: default "Plasma" leaves
        ' "Plasma", the terminator and 249 spaces. That trims to 7 characters and cuts to
        ' "Plasma", so the tabs read "Plasma 1", "Plasma 2" and so on.
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSez, sChiave, "Plasma", sTmp, 256, szMsgFilePathDorbeFen)

        ' TabPages is 0-based while the caption numbers start at 1, hence i - 1 for the page and i
        ' in the text.
        For i = 1 To tabStripTestHyper.TabPages.Count
            tabStripTestHyper.TabPages(i - 1).Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1) & " " & CStr(i)
            tabStripTestHyper.Appearance = TabAppearance.Normal
        Next

        sSez = "HyperTherm"

        sChiave = "labPC"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSez, sChiave, "....", sTmp, 256, szMsgFilePathDorbeFen)
        ' All four generator columns get the same caption. The label arrays are indexed 1 to 4,
        ' like the text boxes and tDiag_H.
        For nn = 1 To 4
            labPC(nn).Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)
        Next nn

        sSez = "HyperTherm"
        sChiave = "labPP"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSez, sChiave, "....", sTmp, 256, szMsgFilePathDorbeFen)
        For nn = 1 To 4
            labPP(nn).Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)
        Next nn

        sChiave = "labSC"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSez, sChiave, "....", sTmp, 256, szMsgFilePathDorbeFen)
        For nn = 1 To 4
            labSC(nn).Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)
        Next nn

        sChiave = "labSP"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSez, sChiave, "....", sTmp, 256, szMsgFilePathDorbeFen)
        For nn = 1 To 4
            labSP(nn).Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)
        Next nn

        sChiave = "labCS"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSez, sChiave, "....", sTmp, 256, szMsgFilePathDorbeFen)
        For nn = 1 To 4
            labCS(nn).Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)
        Next nn

        sChiave = "labST"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSez, sChiave, "....", sTmp, 256, szMsgFilePathDorbeFen)
        For nn = 1 To 4
            labST(nn).Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)
        Next nn

        sChiave = "labER"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSez, sChiave, "....", sTmp, 256, szMsgFilePathDorbeFen)
        For nn = 1 To 4
            labER(nn).Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)
        Next nn

        sChiave = "labCG1"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSez, sChiave, "....", sTmp, 256, szMsgFilePathDorbeFen)
        For nn = 1 To 4
            labCG1(nn).Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)
        Next nn

        sChiave = "labCG2"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSez, sChiave, "....", sTmp, 256, szMsgFilePathDorbeFen)
        For nn = 1 To 4
            labCG2(nn).Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)
        Next nn

        sChiave = "labMV1"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSez, sChiave, "....", sTmp, 256, szMsgFilePathDorbeFen)
        For nn = 1 To 4
            labMV1(nn).Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)
        Next nn

        sChiave = "labMV2"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSez, sChiave, "....", sTmp, 256, szMsgFilePathDorbeFen)
        For nn = 1 To 4
            labMV2(nn).Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)
        Next nn

        sChiave = "butTestPreflow"
        sTmp = Space(256)
        ' Default captions name the function keys that the KeyDown handler maps to each button:
        ' F1, F2, F3 and F10.
        nRet = GetPrivateProfileStringW(sSez, sChiave, "F1", sTmp, 256, szMsgFilePathDorbeFen)
        butTestPreflow.Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)

        sChiave = "butTestTaglio"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSez, sChiave, "F2", sTmp, 256, szMsgFilePathDorbeFen)
        butTestTaglio.Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)

        sChiave = "butTestPompa"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSez, sChiave, "F3", sTmp, 256, szMsgFilePathDorbeFen)
        butTestPompa.Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)

        sChiave = "butChiudi"
        sTmp = Space(256)
        nRet = GetPrivateProfileStringW(sSez, sChiave, "F10", sTmp, 256, szMsgFilePathDorbeFen)
        butChiudi.Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)

    End Sub
    Private Sub frmDiagHyper_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        ' Keeps the window above others and stores its position in the shared nPointHyperDiag.
        If Me.Handle.ToInt32 <> 0 Then
            SetTopmostWindow(Me.Handle.ToInt32)

            nPointHyperDiag = Me.Location
        End If

        ' Option Compare Text makes this comparison case-insensitive, so "ita" also selects the
        ' Italian label.
        If sLangExtension = "ITA" Then
            statusBar.Items(0).Text = "Versione: " & szVersione
        Else
            statusBar.Items(0).Text = "Version: " & szVersione
        End If

        ' IndexGeneratoreAttuale is 1-based and SelectedIndex 0-based. A changed index raises
        ' SelectedIndexChanged, which sets nGenHyper and refreshes. The explicit assignment and
        ' refresh below cover the case where the index is unchanged and no event fires.
        tabStripTestHyper.SelectedIndex = IndexGeneratoreAttuale - 1
        nGenHyper = IndexGeneratoreAttuale

        ShowDataTest_Hyper(ArrayGeneratori_Hyper(nGenHyper - 1).FunzioneH)

        ' Lets queued window messages run before the test buttons are enabled or disabled.
        System.Windows.Forms.Application.DoEvents()

        butTestPreflow.Enabled = bPermettiTestGeneratore
        butTestTaglio.Enabled = bPermettiTestGeneratore
        butTestPompa.Enabled = bPermettiTestGeneratore

        AttivaTabStripDiag_Hyper((IndexGeneratoreAttuale - 1))

    End Sub
    ''' <summary>
    ''' Although ByRef, both callers wrap the argument in parentheses, which VB passes as a
    ''' temporary copy, so their values are never written back.
    ''' </summary>
    Private Sub AttivaTabStripDiag_Hyper(ByRef nTabStrip As Short)
        tabStripTestHyper.SelectedIndex = nTabStrip
    End Sub
    Private Sub frmDiagHyper_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        ' The handlers are called directly, so they run whether or not the buttons are enabled. F4
        ' to F9 have no action, and F10 behaves like the close button.
        Select Case KeyCode
            Case System.Windows.Forms.Keys.F1
                butTestPreflow_Click(butTestPreflow, New System.EventArgs())

            Case System.Windows.Forms.Keys.F2
                butTestTaglio_Click(butTestTaglio, New System.EventArgs())

            Case System.Windows.Forms.Keys.F3
                butTestPompa_Click(butTestPompa, New System.EventArgs())

            Case System.Windows.Forms.Keys.F4

            Case System.Windows.Forms.Keys.F5

            Case System.Windows.Forms.Keys.F6

            Case System.Windows.Forms.Keys.F7

            Case System.Windows.Forms.Keys.F8

            Case System.Windows.Forms.Keys.F9

            Case System.Windows.Forms.Keys.F10
                butChiudi_Click(butChiudi, New System.EventArgs())

        End Select
    End Sub
    Private Sub frmDiagHyper_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim nn As Short
        Dim nGen As Integer

        ' Controls and tDiag_H entries are indexed 1 to 4, one per generator.
        For nn = 1 To 4
            txtPC(nn).Text = "0"
            txtPP(nn).Text = "0"
            txtSC(nn).Text = "0"
            txtSP(nn).Text = "0"
            txtCS(nn).Text = "0"
            txtST(nn).Text = "0"
            txtER(nn).Text = "0"
            txtCG1(nn).Text = "0"
            txtCG2(nn).Text = "0"
            txtMV1(nn).Text = "0"
            txtMV2(nn).Text = "0"
        Next

        For nn = 1 To 4
            tDiag_H(nn).sPC_Renamed = 0
            tDiag_H(nn).sPP = 0
            tDiag_H(nn).sSC = 0
            tDiag_H(nn).sSP = 0
            tDiag_H(nn).sCS = 0
            tDiag_H(nn).sST = 0
            tDiag_H(nn).sER = 0
            tDiag_H(nn).sCG1 = 0
            tDiag_H(nn).sCG2 = 0
            tDiag_H(nn).sMV1 = 0
            tDiag_H(nn).sMV2 = 0
        Next

        LeggiFileTestiDiag_Hyper()

        Dim nGen1 As Integer
        ' Pages are removed from the last index down, so a removal never shifts a page that is
        ' still to be checked. ArrayGeneratori_Hyper is 0-based, hence nGen1 - 1. The Count test
        ' skips indexes already beyond the remaining pages.
        For nGen1 = 4 To 1 Step -1
            If Not CBool(ArrayGeneratori_Hyper(nGen1 - 1).bPresente) Then
                If Me.tabStripTestHyper.TabPages.Count > (nGen1 - 1) Then
                    Me.tabStripTestHyper.Controls.Remove(tabStripTestHyper.TabPages(nGen1 - 1))
                End If
            End If
        Next nGen1

        ' Status bar item 0 holds the version text and items 1 to 4 hold one entry per generator.
        ' The "##" pattern has no forced digits, so a zero status, as set just above, shows as
        ' blank, while 12 shows as "12".
        For nGen = 0 To 3
            If ArrayGeneratori_Hyper(nGen).bPresente Then
                statusBar.Items(nGen + 1).Text = VB6.Format(tDiag_H(nGen).sST, "##")
            Else
                statusBar.Items(nGen + 1).Text = ""
            End If
        Next nGen
    End Sub

    Private Sub frmDiagHyper_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim nn As Short

        ' bUnloading is set before the loop, so a second FormClosed arriving while other forms
        ' close returns at once.
        If bUnloading = True Then Exit Sub

        bUnloading = True

        ' Goes downward because each Close removes that form from OpenForms. It stops at 1, so the
        ' form at index 0 stays open.
        For nn = System.Windows.Forms.Application.OpenForms.Count - 1 To 1 Step -1
            Dim form1 As System.Windows.Forms.Form = System.Windows.Forms.Application.OpenForms.Item(nn)
            form1.Close()
        Next nn
    End Sub
    Private Sub Picture1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Picture1.Click

        ' Turns tracing on only when debug and trace are both off; otherwise both flags are left
        ' as they are.
        If bDebug = False And bTrace = False Then
            bDebug = False
            bTrace = True
        End If

        ' Toggles the trace window, making it topmost when shown. Hiding it also hides the timing
        ' window, after clearing its topmost state.
        If frmTrace1.Visible = False Then
            SetTopmostWindow(frmTrace1.Handle.ToInt32)
            frmTrace1.Visible = True
        Else
            frmTrace1.Visible = False

            If frmTiming1.Visible = True Then
                SetNoTopmostWindow(frmTiming1.Handle.ToInt32)
                frmTiming1.Visible = False
            End If
        End If
    End Sub
    Private Sub tabStripTestHyper_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tabStripTestHyper.SelectedIndexChanged
        Static Dim PreviousTab As Short = Me.tabStripTestHyper.SelectedIndex

        ' nGenHyper is the 1-based generator index shared with the test buttons and
        ' ShowDataTest_Hyper.
        nGenHyper = tabStripTestHyper.SelectedIndex + 1

        ShowDataTest_Hyper(ArrayGeneratori_Hyper(nGenHyper - 1).FunzioneH)

        AttivaTabStripDiag_Hyper((tabStripTestHyper.SelectedIndex))

        ' &H80FF80 is an OLE BGR colour (light green). &H8000000F is OLE system colour 15, the
        ' standard button face. A button turns green when sST equals its second accepted status:
        ' 20 for preflow, 12 for taglio, 22 for pompa.
        If CShort(tDiag_H(nGenHyper).sST) = 20 Then
            butTestPreflow.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
        Else
            butTestPreflow.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        End If

        If CShort(tDiag_H(nGenHyper).sST) = 12 Then
            butTestTaglio.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
        Else
            butTestTaglio.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        End If

        If CShort(tDiag_H(nGenHyper).sST) = 22 Then
            butTestPompa.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
        Else
            butTestPompa.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        End If
        PreviousTab = tabStripTestHyper.SelectedIndex
    End Sub

    ''' <summary>
    ''' Sets the title from the process list and, while the form is visible, copies one generator's
    ''' tDiag_H values into its column of text boxes.
    ''' </summary>
    Public Sub ShowDataTest_Hyper(ByVal sFunzioneH As String)
        Dim nGen As Short
        Dim nRow As Short

        ' Compares characters 2 to 6 of each entry with sFunzioneH, case-insensitively under
        ' Option Compare Text. The first match becomes the title; with no match the previous title
        ' stays.
        For nRow = 0 To UBound(ArrayProcessi_Hyper)
            If sFunzioneH = Mid(ArrayProcessi_Hyper(nRow), 2, 5) Then
                labTitolo.Text = ArrayProcessi_Hyper(nRow)
                Exit For
            End If
        Next nRow

        ' When the form is hidden only the title changes. The values are written on a later call
        ' while visible, such as the one in the Activated handler.
        If Me.Visible Then

            nGen = nGenHyper
            ' Only the column of generator nGenHyper is rewritten. CShort shows each value as a
            ' whole number and throws if it cannot be converted to a Short.
            txtPC(nGen).Text = CStr(CShort(tDiag_H(nGenHyper).sPC_Renamed))
            txtPP(nGen).Text = CStr(CShort(tDiag_H(nGenHyper).sPP))
            txtSC(nGen).Text = CStr(CShort(tDiag_H(nGenHyper).sSC))
            txtSP(nGen).Text = CStr(CShort(tDiag_H(nGenHyper).sSP))
            txtCS(nGen).Text = CStr(CShort(tDiag_H(nGenHyper).sCS))
            txtST(nGen).Text = CStr(CShort(tDiag_H(nGenHyper).sST))
            txtER(nGen).Text = CStr(CShort(tDiag_H(nGenHyper).sER))
            txtCG1(nGen).Text = CStr(CShort(tDiag_H(nGenHyper).sCG1))
            txtCG2(nGen).Text = CStr(CShort(tDiag_H(nGenHyper).sCG2))
            txtMV1(nGen).Text = CStr(CShort(tDiag_H(nGenHyper).sMV1))
            txtMV2(nGen).Text = CStr(CShort(tDiag_H(nGenHyper).sMV2))

        End If
    End Sub
    Private Sub tabStripTestHyper_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabStripTestHyper.Selecting
        Static Dim PreviousTab As Short = Me.tabStripTestHyper.SelectedIndex

        ' Cancels the switch when the generator at the control's SelectedIndex is not marked
        ' present. The 0-based array lines up directly with the tab index.
        If Not CBool(ArrayGeneratori_Hyper(tabStripTestHyper.SelectedIndex).bPresente) Then
            e.Cancel = True
        End If
    End Sub
    Private Sub tabStripTestHyper_Deselecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabStripTestHyper.Deselecting
        Static Dim PreviousTab As Short = Me.tabStripTestHyper.SelectedIndex

    End Sub

End Class
