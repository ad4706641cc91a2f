' Shows the consumable parts set for the cutting process of the thermal generator currently
' selected in frmThermalDiag. On Load, label and caption texts are read once from the message file
' in szMsgFilePathDorbeFen, section ThermaDyne. On every Activated event the form stays on top,
' maps the selected diagnostic tab to a generator, and ShowRicambi_Thermal looks up that
' generator's process ID in ArrayProcessi_Thermal and tDbThermalCUT to fill the text boxes.
Option Compare Text
Option Strict Off
Option Explicit On
Partial Friend Class frmThermalConsumabili
    Inherits System.Windows.Forms.Form

    Sub LeggiFileTestiConsumabili_Thermal()
        '-------------------------------------------------------------------------
        ' Legge il file dei messaggi e assegna i testi ai controlli
        '
        Dim nChar As Integer
        Dim StringaLetta As String
        Dim szSezione As String
        Dim szChiave As String
        Dim szDefault As String

        szDefault = "...."

        szSezione = "ThermaDyne"

        szChiave = "frmConsumabiliThermal"
        ' Each read uses the same pattern. A 256-space buffer receives the text plus its
        ' terminating null, and the remaining spaces stay. Trim drops those spaces, and Left then
        ' removes the final null. For example, "Cup" arrives as "Cup", a null and 252 spaces, and
        ' becomes "Cup".
        StringaLetta = Space(256)
        nChar = GetPrivateProfileStringW(szSezione, szChiave, szDefault, StringaLetta, 256, szMsgFilePathDorbeFen)
        Me.Text = Strings.Left(Trim(StringaLetta), Len(Trim(StringaLetta)) - 1)

        szChiave = "labShieldCup"
        StringaLetta = Space(256)
        nChar = GetPrivateProfileStringW(szSezione, szChiave, szDefault, StringaLetta, 256, szMsgFilePathDorbeFen)
        labShieldCup.Text = Strings.Left(Trim(StringaLetta), Len(Trim(StringaLetta)) - 1)

        szChiave = "labShieldCap"
        StringaLetta = Space(256)
        nChar = GetPrivateProfileStringW(szSezione, szChiave, szDefault, StringaLetta, 256, szMsgFilePathDorbeFen)
        labShieldCap.Text = Strings.Left(Trim(StringaLetta), Len(Trim(StringaLetta)) - 1)

        szChiave = "labShieldGasDist"
        StringaLetta = Space(256)
        nChar = GetPrivateProfileStringW(szSezione, szChiave, szDefault, StringaLetta, 256, szMsgFilePathDorbeFen)
        labShieldGasDist.Text = Strings.Left(Trim(StringaLetta), Len(Trim(StringaLetta)) - 1)

        szChiave = "labTip"
        StringaLetta = Space(256)
        nChar = GetPrivateProfileStringW(szSezione, szChiave, szDefault, StringaLetta, 256, szMsgFilePathDorbeFen)
        labTip.Text = Strings.Left(Trim(StringaLetta), Len(Trim(StringaLetta)) - 1)

        szChiave = "labPlasmaGasDist"
        StringaLetta = Space(256)
        nChar = GetPrivateProfileStringW(szSezione, szChiave, szDefault, StringaLetta, 256, szMsgFilePathDorbeFen)
        labPlasmaGasDist.Text = Strings.Left(Trim(StringaLetta), Len(Trim(StringaLetta)) - 1)

        szChiave = "labElectrode"
        StringaLetta = Space(256)
        nChar = GetPrivateProfileStringW(szSezione, szChiave, szDefault, StringaLetta, 256, szMsgFilePathDorbeFen)
        labElectrode.Text = Strings.Left(Trim(StringaLetta), Len(Trim(StringaLetta)) - 1)

        szChiave = "labCartridge"
        StringaLetta = Space(256)
        nChar = GetPrivateProfileStringW(szSezione, szChiave, szDefault, StringaLetta, 256, szMsgFilePathDorbeFen)
        labCartridge.Text = Strings.Left(Trim(StringaLetta), Len(Trim(StringaLetta)) - 1)

        szChiave = "labShieldRetainer"
        StringaLetta = Space(256)
        nChar = GetPrivateProfileStringW(szSezione, szChiave, szDefault, StringaLetta, 256, szMsgFilePathDorbeFen)
        labShieldRetainer.Text = Strings.Left(Trim(StringaLetta), Len(Trim(StringaLetta)) - 1)

        ' The close button gets its own default. Every other missing key shows "....".
        szDefault = "F10"
        szChiave = "butChiudi"
        StringaLetta = Space(256)
        nChar = GetPrivateProfileStringW(szSezione, szChiave, szDefault, StringaLetta, 256, szMsgFilePathDorbeFen)
        butChiudi.Text = Strings.Left(Trim(StringaLetta), Len(Trim(StringaLetta)) - 1)

    End Sub


    Private Sub ShowRicambi_Thermal(ByRef sFunzioneH As String)

        Dim idx As Short

        ' The whole list is scanned with no early exit, so the last entry whose characters 2 to 6
        ' equal the ID wins. If nothing matches, txtProcessoAttivo keeps its previous text. Option
        ' Compare Text makes the match case-insensitive.
        For idx = 0 To UBound(ArrayProcessi_Thermal)
            If sFunzioneH = Mid(ArrayProcessi_Thermal(idx), 2, 5) Then
                txtProcessoAttivo.Text = ArrayProcessi_Thermal(idx)
            End If
        Next

        Dim sProcCUT As DATI_PROCESSI_ID_T

        With tDbThermalCUT

            ' The first process record with this cut ID is copied and the search stops. If no
            ' record matches, sProcCUT keeps its initial value.
            For j As Short = 0 To UBound(.USR.sProcessi)
                If (.USR.sProcessi(j).sHeader.sProcCutID = sFunzioneH) Then
                    sProcCUT = .USR.sProcessi(j)
                    Exit For
                End If
            Next j

        End With

        txtShieldCup.Text = sProcCUT.sHeader.ShieldCup
        txtShieldCap.Text = sProcCUT.sHeader.ShieldCap
        txtShieldGasDist.Text = sProcCUT.sHeader.SecGD
        txtTip.Text = sProcCUT.sHeader.Tip
        txtPlasmaGasDist.Text = sProcCUT.sHeader.PlasmaGD
        txtElectrode.Text = sProcCUT.sHeader.Electrode
        txtCartridge.Text = sProcCUT.sHeader.Cartridge
        txtShieldRetainer.Text = sProcCUT.sHeader.Retainer

    End Sub


    Private Sub butChiudi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butChiudi.Click
        Me.Close()
    End Sub

    Private Sub frmConsumabiliThermal_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        Dim nIndex As Short
        Dim sFunzione As String

        ' A nonzero handle converts to True.
        If CInt(Me.Handle.ToInt32) Then
            SetTopmostWindow(Me.Handle.ToInt32)
        End If

        ' Adding one here and subtracting one below cancel out, so tab n selects
        ' ArrayGeneratori_Thermal(n). For example, tab 0 selects element 0.
        nIndex = frmThermalDiag.tabStripTestThermal.SelectedIndex + 1
        sFunzione = ArrayGeneratori_Thermal(nIndex - 1).sFunzioneH

        ' This runs on every activation, so the parts shown follow whichever tab is selected when
        ' the form regains focus.
        ShowRicambi_Thermal(sFunzione)

    End Sub

    Private Sub frmConsumabiliThermal_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Runs once before the form is first shown, so the texts are set before Activated fills
        ' the values.
        LeggiFileTestiConsumabili_Thermal()

    End Sub
End Class
