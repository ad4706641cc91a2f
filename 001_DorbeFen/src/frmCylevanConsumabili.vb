' Shows the spare consumable parts of the process run by the current Cylevan generator. On Load,
' the captions are read once from the "Cylevan" section of the message file. On every Activated,
' the form goes topmost and takes the current generator's process code from
' tArrayGeneratori_Cylevan. That code picks the active process line from ArrayProcessi_Cylevan and
' the process record from tDbCylevanFULL.USR, and the record fills the part codes, part numbers
' and pictures.
Option Compare Text
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Friend Class frmCylevanConsumabili
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the window and label captions from the "Cylevan" section of the message file. A missing
    ''' key shows "....", or "F10" for the close button.
    ''' </summary>
    Public Sub LeggiFileTestiConsumabili_Cylevan()
        Dim X As Integer
        Dim sRiga As String
        Dim sDefault As String
        Dim lpAppName As String
        Dim lpKeyName As String
        Dim nSize As Integer

        sDefault = "...."
        lpAppName = "Cylevan"

        lpKeyName = "frmCylevanConsumabili"
        nSize = 256
        ' Each read gets a fresh 256-space buffer, so no leftover text from a longer earlier value
        ' ends up inside the Trim result.
        sRiga = Space(nSize)
        ' The returned length X is ignored; the text is taken from the buffer instead.
        X = GetPrivateProfileStringW(lpAppName, lpKeyName, sDefault, sRiga, nSize, szMsgFilePathDorbeFen)
        ' The API ends the text with a null character and the spaces after it are trimmed, so
        ' dropping the last character removes that null; a missing key gives "....", then
        ' "....\0", then "....".
        Me.Text = Microsoft.VisualBasic.Left(Trim(sRiga), Len(Trim(sRiga)) - 1)

        lpKeyName = "labSupportoUgello"
        sRiga = Space(nSize)
        X = GetPrivateProfileStringW(lpAppName, lpKeyName, sDefault, sRiga, nSize, szMsgFilePathDorbeFen)
        labSupportoUgello.Text = Microsoft.VisualBasic.Left(Trim(sRiga), Len(Trim(sRiga)) - 1)

        lpKeyName = "labProtezioneUgello"
        sRiga = Space(nSize)
        X = GetPrivateProfileStringW(lpAppName, lpKeyName, sDefault, sRiga, nSize, szMsgFilePathDorbeFen)
        labProtezioneUgello.Text = Microsoft.VisualBasic.Left(Trim(sRiga), Len(Trim(sRiga)) - 1)

        lpKeyName = "labPortaUgelloH2O"
        sRiga = Space(nSize)
        X = GetPrivateProfileStringW(lpAppName, lpKeyName, sDefault, sRiga, nSize, szMsgFilePathDorbeFen)
        labPortaUgelloH2O.Text = Microsoft.VisualBasic.Left(Trim(sRiga), Len(Trim(sRiga)) - 1)

        lpKeyName = "labUgello"
        sRiga = Space(nSize)
        X = GetPrivateProfileStringW(lpAppName, lpKeyName, sDefault, sRiga, nSize, szMsgFilePathDorbeFen)
        labUgello.Text = Microsoft.VisualBasic.Left(Trim(sRiga), Len(Trim(sRiga)) - 1)

        lpKeyName = "labDiffusore"
        sRiga = Space(nSize)
        X = GetPrivateProfileStringW(lpAppName, lpKeyName, sDefault, sRiga, nSize, szMsgFilePathDorbeFen)
        labDiffusore.Text = Microsoft.VisualBasic.Left(Trim(sRiga), Len(Trim(sRiga)) - 1)

        lpKeyName = "labElettrodo"
        sRiga = Space(nSize)
        X = GetPrivateProfileStringW(lpAppName, lpKeyName, sDefault, sRiga, nSize, szMsgFilePathDorbeFen)
        labElettrodo.Text = Microsoft.VisualBasic.Left(Trim(sRiga), Len(Trim(sRiga)) - 1)

        lpKeyName = "labTuboAcqua"
        sRiga = Space(nSize)
        X = GetPrivateProfileStringW(lpAppName, lpKeyName, sDefault, sRiga, nSize, szMsgFilePathDorbeFen)
        labTuboAcqua.Text = Microsoft.VisualBasic.Left(Trim(sRiga), Len(Trim(sRiga)) - 1)

        ' Only the close button falls back to "F10" instead of "....".
        sDefault = "F10"

        lpKeyName = "butChiudi"
        sRiga = Space(nSize)
        X = GetPrivateProfileStringW(lpAppName, lpKeyName, sDefault, sRiga, nSize, szMsgFilePathDorbeFen)
        butChiudi.Text = Microsoft.VisualBasic.Left(Trim(sRiga), Len(Trim(sRiga)) - 1)

    End Sub

    Private Sub ShowRicambi_Cylevan(ByRef sFunzioneH As String)
        Dim i As Short
        Dim sItem As DATI_PROCESSO_C
        Dim j As Short
        Dim sFile As String
        Dim sPath As String
        Dim k As Short

        ' Valorizza il Processo e i Ricambi
        For i = 0 To UBound(ArrayProcessi_Cylevan)
            ' Characters 2 to 6 of each entry are compared with the process code, ignoring case
            ' because of Option Compare Text; if several entries match, the last one wins, and if
            ' none match, the box keeps its earlier text.
            If sFunzioneH = Mid(ArrayProcessi_Cylevan(i), 2, 5) Then
                txtProcessoAttivo.Text = ArrayProcessi_Cylevan(i)
            End If
        Next i

        ' If no process below matches, sItem stays as Initialize left it, and the boxes are filled
        ' from that.
        sItem.Initialize()

        With tDbCylevanFULL.USR
            For j = 0 To UBound(.sProcessi)
                If .sProcessi(j).sProcCutID = sFunzioneH Then
                    ' The first record with a matching sProcCutID is used.
                    sItem = .sProcessi(j)
                    Exit For
                End If
            Next
        End With

        txtCurrentRange.Text = sItem.sCurrentRange

        ' sConsumabili holds pairs: each even index is the code shown and the next odd index is
        ' its part number (0-1 electrode, 2-3 diffuser, 4-5 nozzle, 6-8 in between, 12-13 water
        ' tube).
        txtSupportoUgello.Text = sItem.sConsumabili(10)

        txtSupportoUgello_PN.Text = sItem.sConsumabili(11)

        ' The picture name is the code without its first four characters; a code of "ABCD1234"
        ' looks for "1234.png" under szCylevanBitmapPath.
        sFile = Mid(txtSupportoUgello.Text, 5)
        sPath = szCylevanBitmapPath & sFile & ".png"
        ' Dir returns "" when the file is missing, so the picture is not loaded and keeps any
        ' image it already had.
        If Dir(sPath) <> "" Then
            Me.picSupportoUgello.Load(sPath)
        End If

        txtProtezioneUgello.Text = sItem.sConsumabili(8)
        txtProtezioneUgello_PN.Text = sItem.sConsumabili(9)

        sFile = Mid(txtProtezioneUgello.Text, 5)
        sPath = szCylevanBitmapPath & sFile & ".png"
        If Dir(sPath) <> "" Then
            Me.picProtezioneUgello.Load(sPath)
        End If

        txtPortaUgelloH2O.Text = sItem.sConsumabili(6)
        txtPortaUgelloH2O_PN.Text = sItem.sConsumabili(7)

        sFile = Mid(txtPortaUgelloH2O.Text, 5)
        sPath = szCylevanBitmapPath & sFile & ".png"
        If Dir(sPath) <> "" Then
            Me.picPortaUgelloH2O.Load(sPath)
        End If

        txtUgello.Text = sItem.sConsumabili(4)
        txtUgello_PN.Text = sItem.sConsumabili(5)

        sFile = Mid(txtUgello.Text, 5)
        sPath = szCylevanBitmapPath & sFile & ".png"
        If Dir(sPath) <> "" Then
            Me.picUgello.Load(sPath)
        End If

        txtDiffusore.Text = sItem.sConsumabili(2)
        txtDiffusore_PN.Text = sItem.sConsumabili(3)

        sFile = Mid(txtDiffusore.Text, 5)
        sPath = szCylevanBitmapPath & sFile & ".png"
        If Dir(sPath) <> "" Then
            Me.picDiffusore.Load(sPath)
        End If

        txtElettrodo.Text = sItem.sConsumabili(0)
        txtElettrodo_PN.Text = sItem.sConsumabili(1)

        sFile = Mid(txtElettrodo.Text, 5)
        sPath = szCylevanBitmapPath & sFile & ".png"
        If Dir(sPath) <> "" Then
            Me.picElettrodo.Load(sPath)
        End If

        txtTuboAcqua.Text = sItem.sConsumabili(12)
        txtTuboAcqua_PN.Text = sItem.sConsumabili(13)

        sFile = Mid(txtTuboAcqua.Text, 5)
        ' A water tube code ending in "0000" uses the generic "water_tube" picture.
        If sFile = "0000" Then
            sFile = "water_tube"
        End If
        sPath = szCylevanBitmapPath & sFile & ".png"
        If Dir(sPath) <> "" Then
            Me.picTuboAcqua.Load(sPath)
        End If

    End Sub

    Private Sub frmCylevanConsumabili_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated

        Dim j As Short
        Dim sFunzioneH As String

        ' A zero handle skips the topmost call.
        If Me.Handle.ToInt32 Then
            Call SetTopmostWindow(Me.Handle.ToInt32)
        End If

        ' IndexGeneratoreAttuale is used as a 1-based index: 1 reads element 0, and 0 would read
        ' index -1 and fail.
        j = IndexGeneratoreAttuale
        sFunzioneH = tArrayGeneratori_Cylevan(j - 1).sFunzioneH

        ' This runs on every activation, so parts and pictures are refreshed each time the form
        ' regains focus.
        ShowRicambi_Cylevan(sFunzioneH)

    End Sub

    Private Sub frmCylevanConsumabili_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Captions are loaded only once, before the first activation fills the data.
        Call LeggiFileTestiConsumabili_Cylevan()

    End Sub

    Private Sub butChiudi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butChiudi.Click

        Me.Close()

    End Sub

End Class
