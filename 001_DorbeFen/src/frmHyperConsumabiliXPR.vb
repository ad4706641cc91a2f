' Shows the consumable parts and active process for the currently selected plasma generator. On
' Load, the form centres itself on a 1024x768 screen when running in the emulator, then reads its
' captions from the "HyperThermXPR" section of the message INI file. Each time it is activated, it
' makes itself topmost and refreshes its text boxes from the shared global generator arrays. Both
' the activation handler and ShowRicambi_HyperXPR turn the 1-based IndexGeneratoreAttuale into a
' zero-based array index.
Option Compare Text
Option Strict Off
Option Explicit On
Friend Class frmHyperConsumabiliXPR
	Inherits System.Windows.Forms.Form


    Public Sub LeggiFileTestiConsumabili_HyperXPR()
        Dim RtnStr As Integer
        Dim StrtoRead As String
        Dim DftValue As String
        Dim Appstr As String
        Dim BuffStr As String

        ' Every key shown here falls back to "...." if the INI file lacks it, so a missing entry
        ' shows up visibly on the form.
        DftValue = "...."

        AppStr = "HyperThermXPR"
        StrToRead = "frmHyperConsumabiliXPR"
        BuffStr = Space(256)
        RtnStr = GetPrivateProfileStringW(AppStr, StrToRead, DftValue, BuffStr, 256, szMsgFilePathDorbeFen)
        ' Trimming and then dropping one more character assumes the text is followed by one extra
        ' character. If the trimmed buffer were empty, the length would be -1 and Strings.Left
        ' would throw.
        Me.Text = Strings.Left(Trim(BuffStr), Len(Trim(BuffStr)) - 1)

        strtoRead = "labTorch"
        BuffStr = Space(256)
        RtnStr = GetPrivateProfileStringW(AppStr, StrToRead, DftValue, BuffStr, 256, szMsgFilePathDorbeFen)
        labTorch.Text = Strings.Left(Trim(BuffStr), Len(Trim(BuffStr)) - 1)

        strtoRead = "labCoolingTube"
        BuffStr = Space(256)
        RtnStr = GetPrivateProfileStringW(AppStr, StrToRead, DftValue, BuffStr, 256, szMsgFilePathDorbeFen)
        labCoolingTube.Text = Strings.Left(Trim(BuffStr), Len(Trim(BuffStr)) - 1)

        strtoRead = "labElectrode"
        BuffStr = Space(256)
        RtnStr = GetPrivateProfileStringW(AppStr, StrToRead, DftValue, BuffStr, 256, szMsgFilePathDorbeFen)
        labElectrode.Text = Strings.Left(Trim(BuffStr), Len(Trim(BuffStr)) - 1)

        strtoRead = "labSwirlRing"
        BuffStr = Space(256)
        RtnStr = GetPrivateProfileStringW(AppStr, StrToRead, DftValue, BuffStr, 256, szMsgFilePathDorbeFen)
        labSwirlRing.Text = Strings.Left(Trim(BuffStr), Len(Trim(BuffStr)) - 1)

        strtoRead = "labNozzle"
        BuffStr = Space(256)
        RtnStr = GetPrivateProfileStringW(AppStr, StrToRead, DftValue, BuffStr, 256, szMsgFilePathDorbeFen)
        labNozzle.Text = Strings.Left(Trim(BuffStr), Len(Trim(BuffStr)) - 1)

        strtoRead = "labInnerRetainingCap"
        BuffStr = Space(256)
        RtnStr = GetPrivateProfileStringW(AppStr, StrToRead, DftValue, BuffStr, 256, szMsgFilePathDorbeFen)
        labInnerRetainingCap.Text = Strings.Left(Trim(BuffStr), Len(Trim(BuffStr)) - 1)

        strtoRead = "labShield"
        BuffStr = Space(256)
        RtnStr = GetPrivateProfileStringW(AppStr, StrToRead, DftValue, BuffStr, 256, szMsgFilePathDorbeFen)
        labShield.Text = Strings.Left(Trim(BuffStr), Len(Trim(BuffStr)) - 1)

        strtoRead = "labRetainingCap"
        BuffStr = Space(256)
        RtnStr = GetPrivateProfileStringW(AppStr, StrToRead, DftValue, BuffStr, 256, szMsgFilePathDorbeFen)
        labRetainingCap.Text = Strings.Left(Trim(BuffStr), Len(Trim(BuffStr)) - 1)

        ' Only the close button uses a different default caption, "F10".
        dftValue = "F10"
        strtoRead = "butChiudi"
        BuffStr = Space(256)
        RtnStr = GetPrivateProfileStringW(AppStr, StrToRead, DftValue, BuffStr, 256, szMsgFilePathDorbeFen)
        butChiudi.Text = Strings.Left(Trim(BuffStr), Len(Trim(BuffStr)) - 1)

    End Sub

    Private Sub frmHyperConsumabiliXPR_Activated(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Me.Activated
        Dim index As Short
        ' Option Strict Off lets the Integer handle act as a condition, so any non-zero handle
        ' counts as True.
        If Handle.ToInt32 Then SetTopmostWindow((Handle.ToInt32))
        ' The current generator number is 1-based. For example, generator 1 reads element 0.
        index = IndexGeneratoreAttuale - 1
        ShowRicambi_HyperXPR((ArrayGeneratori_HyperXPR(index).sFunzioneH))
    End Sub

    Private Sub ShowRicambi_HyperXPR(ByRef sFunzioneH As String)
        Dim index, X As Short
        For X = 0 To UBound(ListaProcessi_HyperXPR)
            ' Characters 2 to 6 of each process entry hold the function code, and Option Compare
            ' Text makes the match case-insensitive. If nothing matches, txtProcessoAttivo keeps
            ' its previous text.
            If sFunzioneH = Mid(ListaProcessi_HyperXPR(X), 2, 5) Then
                txtProcessoAttivo.Text = ListaProcessi_HyperXPR(X)
                Exit For
            End If
        Next X

        index = IndexGeneratoreAttuale - 1

        ' The consumables come from ArrayDatiGeneratori_HyperXPR, while the function code came
        ' from ArrayGeneratori_HyperXPR. Both arrays are read at the same index.
        With ArrayDatiGeneratori_HyperXPR(index).sDatiConsumabili
            txtTorch.Text = .sTorch
            txtCooligTube.Text = .sWaterTube
            txtElectrode.Text = .sElectrode
            txtSwirlRing.Text = .sSwirlRing
            txtNozzle.Text = .sNozzle
            txtRetainingCap.Text = .sNozRetCap
            txtShield.Text = .sShield
            txtInnerRetainingCap.Text = .sShldRetCap
        End With

    End Sub

    Private Sub frmHyperConsumabiliXPR_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load
        If IsEmulator Then
            ' The "/" operator yields a Double that is converted back on assignment. For example,
            ' a width of 600 gives Left = 212.
            Me.Left = (1024 - Me.Size.Width) / 2
            Me.Top = (768 - Me.Size.Height) / 2
        End If

        ' Captions are loaded once, at Load, while the data values are refreshed on every
        ' activation.
        LeggiFileTestiConsumabili_HyperXPR()
    End Sub

    Private Sub butChiudi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butChiudi.Click
        Me.Close()
    End Sub


End Class
