' Shows the consumable parts set for the current Hypertherm generator. On Load, it reads the form,
' label and button captions from the Hypertherm section of the message file at
' szMsgFilePathDorbeFen. On every Activated, it puts the window on top, matches the generator's
' FunzioneH against the process list and fills the text boxes from that generator's consumable
' data. Both steps rely on IndexGeneratoreAttuale being a 1-based index into the
' HyperGestioneTabelle arrays.
Option Compare Text
Option Strict Off
Option Explicit On
Friend Class frmHyperConsumabili
	Inherits System.Windows.Forms.Form
	
	
    Public Sub LeggiFileTestiConsumabili_Hypertherm()
        Dim Risposta As Integer
        Dim [Default] As String
        Dim Section As String
        Dim Key As String

        ' Fallback caption for any label key missing from the file.
        [Default] = "...."

        Section = "Hypertherm"

        Key = "frmHyperConsumabili"
        Dim Buffer As String = Space(256)
        Risposta = GetPrivateProfileStringW(Section, Key, [Default], Buffer, 256, szMsgFilePathDorbeFen)
        ' Each value arrives in a 256-space buffer followed by its terminator. Trim strips the
        ' padding and Left drops the last character. For example, "Shield" plus terminator trims
        ' to 7 characters and is cut to "Shield".
        Me.Text = Strings.Left(Trim(Buffer), Len(Trim(Buffer)) - 1)

        Key = "labCoolingTube" : Buffer = Space(256)
        Risposta = GetPrivateProfileStringW(Section, Key, [Default], Buffer, 256, szMsgFilePathDorbeFen)
        Me.labCoolingTube.Text = Strings.Left(Trim(Buffer), Len(Trim(Buffer)) - 1)

        Key = "labElectrode" : Buffer = Space(256)
        Risposta = GetPrivateProfileStringW(Section, Key, [Default], Buffer, 256, szMsgFilePathDorbeFen)
        Me.labElectrode.Text = Strings.Left(Trim(Buffer), Len(Trim(Buffer)) - 1)

        Key = "labSwirlRing" : Buffer = Space(256)
        Risposta = GetPrivateProfileStringW(Section, Key, [Default], Buffer, 256, szMsgFilePathDorbeFen)
        Me.labSwirlRing.Text = Strings.Left(Trim(Buffer), Len(Trim(Buffer)) - 1)

        Key = "labNozzle" : Buffer = Space(256)
        Risposta = GetPrivateProfileStringW(Section, Key, [Default], Buffer, 256, szMsgFilePathDorbeFen)
        Me.labNozzle.Text = Strings.Left(Trim(Buffer), Len(Trim(Buffer)) - 1)

        Key = "labInnerRetainingCap" : Buffer = Space(256)
        Risposta = GetPrivateProfileStringW(Section, Key, [Default], Buffer, 256, szMsgFilePathDorbeFen)
        Me.labInnerRetainingCap.Text = Strings.Left(Trim(Buffer), Len(Trim(Buffer)) - 1)

        Key = "labShield" : Buffer = Space(256)
        Risposta = GetPrivateProfileStringW(Section, Key, [Default], Buffer, 256, szMsgFilePathDorbeFen)
        Me.labShield.Text = Strings.Left(Trim(Buffer), Len(Trim(Buffer)) - 1)

        Key = "labRetainingCap" : Buffer = Space(256)
        Risposta = GetPrivateProfileStringW(Section, Key, [Default], Buffer, 256, szMsgFilePathDorbeFen)
        Me.labRetainingCap.Text = Strings.Left(Trim(Buffer), Len(Trim(Buffer)) - 1)

        ' From here on, the fallback is "F10", so it applies only to the close button.
        [Default] = "F10"

        Key = "butChiudi" : Buffer = Space(256)
        Risposta = GetPrivateProfileStringW(Section, Key, [Default], Buffer, 256, szMsgFilePathDorbeFen)
        Me.butChiudi.Text = Strings.Left(Trim(Buffer), Len(Trim(Buffer)) - 1)
    End Sub
	
	Private Sub frmHyperConsumabili_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		If Me.Handle.ToInt32 <> 0 Then Call SetTopmostWindow(Me.Handle.ToInt32)
        Dim j As Short
        ' The index is 1-based and the array is 0-based, so generator 1 reads element 0.
        j = IndexGeneratoreAttuale - 1

        Call ShowRicambi_Hypertherm(HyperGestioneTabelle.ArrayGeneratori_Hyper(j).FunzioneH)

	End Sub

    Private Sub ShowRicambi_Hypertherm(ByRef sFunzioneH As String)
        Dim i As Short
        Dim j As Short

        For i = 0 To UBound(HyperGestioneTabelle.ArrayProcessi_Hyper)
            ' Mid takes characters 2 to 6 of each entry. Option Compare Text makes the match
            ' case-insensitive. The first match wins; with no match, txtProcessoAttivo keeps its
            ' previous text.
            If sFunzioneH = Mid(HyperGestioneTabelle.ArrayProcessi_Hyper(i), 2, 5) Then
                txtProcessoAttivo.Text = HyperGestioneTabelle.ArrayProcessi_Hyper(i)
                Exit For
            End If
        Next i
        'trovo l'indice del generatore corrente
        j = IndexGeneratoreAttuale - 1

        ' Dati elements 0 to 6 run from retaining cap to cooling tube, the reverse of the order in
        ' which the captions are read.
        With HyperGestioneTabelle.ArrayDatiGeneratori_Hyper(j).USR.DatiConsumabili_Hyper
            txtRetainingCap.Text = .Dati(0)
            txtShield.Text = .Dati(1)
            txtInnerRetainingCap.Text = .Dati(2)
            txtNozzle.Text = .Dati(3)
            txtSwirlRing.Text = .Dati(4)
            txtElectrode.Text = .Dati(5)
            txtCooligTube.Text = .Dati(6)
        End With

    End Sub
	
    ''' <summary>
    ''' Captions are read once here, while the data refreshes on every activation.
    ''' </summary>
    Private Sub frmHyperConsumabili_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Call LeggiFileTestiConsumabili_Hypertherm()

    End Sub

    Private Sub butChiudi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butChiudi.Click
        Me.Close()
    End Sub

End Class
