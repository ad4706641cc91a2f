' Lets the user step through the thicknesses of the current water-jet material and saves that
' material to the user profile file. Both buttons first store the values on screen into
' tWizListaProcessiPerMateriale_WaterJet, then move nIndexSpessoreAttuale, update sSpessNameSelWiz
' and show the new thickness. Saving also stores the visible values first, then writes the sorted
' thickness list and one data line per thickness.
Option Compare Text

Imports DorbeFen.Generali
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmWizardDati_WaterJet
    Inherits System.Windows.Forms.Form

#Region "Handles"
    Private Sub butSpessorePREV_Click(ByVal sender As Object, ByVal e As EventArgs) Handles butSpessorePREV.Click
        Dim nUboundSpessori As Integer
        Dim ctlx As Object

        ctlx = Me.ActiveControl

        With tWizListaProcessiPerMateriale_WaterJet
            nUboundSpessori = UBound(.sSpessoriIndex) + 1

            ' With three entries UBound is 2 and nUboundSpessori is 3, so index 2 is the last one
            ' and the button does nothing there.
            If .nIndexSpessoreAttuale >= nUboundSpessori - 1 Then Exit Sub

            ' Stored before the index moves so the edits stay with the thickness that was shown.
            MemorizzaDatiVisualizzati()

            .nIndexSpessoreAttuale += 1
            .sSpessoreAttuale = tWizListaProcessiPerMateriale_WaterJet.sSpessoriName(.nIndexSpessoreAttuale)
            sSpessNameSelWiz = .sSpessoreAttuale

            ShowDatiWaterjetUSR_WaterJet()
        End With
    End Sub

    Private Sub butSpessoreNEXT_Click(ByVal sender As Object, ByVal e As EventArgs) Handles butSpessoreNEXT.Click
        Dim nUboundSpessori As Integer
        Dim ctlx As Object

        ctlx = Me.ActiveControl

        With tWizListaProcessiPerMateriale_WaterJet

            nUboundSpessori = UBound(.sSpessoriIndex) + 1
            ' Index 0 is the lower end, so this button only moves the index down to it.
            If .nIndexSpessoreAttuale <= 0 Then Exit Sub

            MemorizzaDatiVisualizzati()

            .nIndexSpessoreAttuale -= 1
            .sSpessoreAttuale = tWizListaProcessiPerMateriale_WaterJet.sSpessoriName(.nIndexSpessoreAttuale)
            sSpessNameSelWiz = .sSpessoreAttuale

            ShowDatiWaterjetUSR_WaterJet()
        End With
    End Sub

#End Region

#Region "Main Functions"

    Private Sub CreaFileDbMaterialeUSR_WaterJet()
        Dim i As Integer, j As Integer
        Dim sSpessName As String, sAppo As String
        Dim nOrig(0) As Decimal
        Dim sOrig() As String = {""}

        ' Without this, edits still in the form would be missing from the file.
        MemorizzaDatiVisualizzati()

        WritePrivateProfileString("Info", "Versione", "User", szPathFileUSR_WaterJet)
        WritePrivateProfileString("Info", "Revisione", "3#" & vbNewLine, szPathFileUSR_WaterJet)

        With tWizListaProcessiPerMateriale_WaterJet
            WritePrivateProfileString("Materiale", "ID_MATERIALE", .sMatID & vbNewLine, szPathFileUSR_WaterJet)

            '******* SALVO SPESSORI APPARTENENTI A UN MATERIALE ******
            'SORT DEGLI SPESSORI
            sSpessName = Join(.sSpessoriName, ",")
            sOrig = Split(sSpessName, ",")
            Call SortCurrencyUP(sSpessName, nOrig)

            'ricostruisco stringa ordinata
            sSpessName = ""
            ' The comma goes only between values, so 2, 5 and 10 give "2,5,10".
            For i = 0 To UBound(nOrig)
                sSpessName &= CStr(nOrig(i))
                If i = UBound(nOrig) Then Continue For
                sSpessName &= ","
            Next
            WritePrivateProfileString("Spessore", "Item", sSpessName & vbNewLine, szPathFileUSR_WaterJet)

            '******* SALVO I DATI DEI SINGOLI SPESSORI *******
            For i = 0 To UBound(nOrig)

                ' The key holds the thickness value, such as "Spessore_5", under section "Dati
                ' Spessori".
                sAppo = "Spessore_" & nOrig(i)
                sSpessName = "H" & .sProcessi(i).Dati(0)
                ' The Mid statement overwrites in place from character 3 without changing length:
                ' "HXYZ" with "12" becomes "HX12".
                Mid(sSpessName, 3) = Mid(.sMatID, 5, 2)

                For j = 1 To UBound(.sProcessi(i).Dati)
                    ' Fields 15 to 19 are written with one decimal, so 3 becomes "3.0".
                    If j = 15 Or j = 16 Or j = 17 Or j = 18 Or j = 19 Then
                        sSpessName &= "," & MettiPunto(VB6.Format(.sProcessi(i).Dati(j), "0.0"))
                    Else
                        sSpessName &= "," & MettiPunto(CStr(.sProcessi(i).Dati(j))) 'carico dati nella stringa
                    End If
                Next j
                WritePrivateProfileString("Dati Spessori", sAppo, sSpessName, szPathFileUSR_WaterJet)
            Next i
        End With
    End Sub

#End Region

End Class
