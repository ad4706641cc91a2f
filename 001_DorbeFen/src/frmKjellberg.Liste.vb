' Shows one process entry's plasma cutting parameters for the generator on the selected tab, and
' keeps its cascading selection lists in step with the process table held in tDbKjellbergFULL.USR.
' The lists are rebuilt in a fixed order: cut type, material, thickness, then current. Each step
' filters the table's processes by the values that earlier steps stored in the current generator's
' entry of the per-generator settings array. The parameter boxes are then filled from the process
' header, and a snapshot of the shown values is saved. Other routines remove tabs for absent
' generators and make sure the .USR file exists. All string comparisons in the file ignore case
' because of Option Compare Text.
Option Compare Text
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports System.Convert
Imports Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmKjellberg
    Inherits System.Windows.Forms.Form
#Region "Dichiarazione Funzioni Form"
    ''' <summary>
    ''' Shows the values of one process on the selected tab. When bAll is True it first rebuilds the
    ''' four selection lists from the process table, then fills the parameter boxes from the header
    ''' and saves them with MemorizzaParametriVisualizzati_Kjellberg.
    ''' </summary>
    Public Sub ShowParametriPlasma_Kjellberg(ByRef sArrayProcess As DATI_PROCESSI_ID_K, ByRef bAll As Boolean)

        Dim szValueString As String = ""
        Dim i As Short
        Dim nIndexGeneratore As Short

        ' The control arrays are indexed by tab position plus one, so the first tab uses element
        ' 1. The settings arrays are indexed by IndexGeneratoreAttuale - 1 instead.
        nIndexGeneratore = tabStripKjellberg.SelectedIndex + 1
        MemProcess_Kjellberg(sArrayProcess)
        ' The order matters: each Update routine filters by what the previous one stored. Currents
        ' are filtered by the thickness combo's text, so the thickness list must be rebuilt first.
        If bAll = True Then
            UpdateTipoTaglio_Kjellberg()
            UpdateMateriali_Kjellberg()
            UpdateSpessori_Kjellberg(sArrayProcess)
            UpdateCorrenti_Kjellberg(sArrayProcess)
        End If
        With sArrayProcess.sHeader
            ' Numeric header fields pass through AggiornaPunto. Gas names, pressures and the
            ' ignition gas, from the PG1 text onward, are copied unchanged.
            txtVelocita(nIndexGeneratore).Text = AggiornaPunto(.sCuttingSpeed_Quality)
            SetForeColorDati(txtVelocita(nIndexGeneratore), False)
            txtKerf(nIndexGeneratore).Text = AggiornaPunto(.sKerf_Quality)
            SetForeColorDati(txtKerf(nIndexGeneratore), False)
            txtTensioneArco(nIndexGeneratore).Text = AggiornaPunto(.sCuttingVoltage)
            SetForeColorDati(txtTensioneArco(nIndexGeneratore), False)
            txtCorrenteArco(nIndexGeneratore).Text = AggiornaPunto(.sCuttingCurrent)
            SetForeColorDati(txtCorrenteArco(nIndexGeneratore), False)
            txtAltezzaInnesco(nIndexGeneratore).Text = AggiornaPunto(.sIgnitionHeight)
            SetForeColorDati(txtAltezzaInnesco(nIndexGeneratore), False)
            txtRitardoSfondamento(nIndexGeneratore).Text = AggiornaPunto(.sPierceTime)
            SetForeColorDati(txtRitardoSfondamento(nIndexGeneratore), False)
            txtAltezzaSfondamento(nIndexGeneratore).Text = AggiornaPunto(.sAdditionalHeight)
            SetForeColorDati(txtAltezzaSfondamento(nIndexGeneratore), False)
            txtAltezzaTaglio(nIndexGeneratore).Text = AggiornaPunto(.sCuttingHeight)
            SetForeColorDati(txtAltezzaTaglio(nIndexGeneratore), False)
            txtRitardoInserzioneHCS(nIndexGeneratore).Text = AggiornaPunto(.sRitardoInserzioneHCS)
            SetForeColorDati(txtRitardoInserzioneHCS(nIndexGeneratore), False)
            txtRitardoMovimentoHCS(nIndexGeneratore).Text = AggiornaPunto(.sRitardoMovimentoHCS)
            SetForeColorDati(txtRitardoMovimentoHCS(nIndexGeneratore), False)
            txtCorrenteSpigolo(nIndexGeneratore).Text = AggiornaPunto(.sCornerCurrent)
            SetForeColorDati(txtCorrenteSpigolo(nIndexGeneratore), False)
            txtGasPG1(nIndexGeneratore).Text = sArrayProcess.sHeader.PlasmaGasPG1_txt
            SetForeColorDati(txtGasPG1(nIndexGeneratore), False)
            txtGasPG2(nIndexGeneratore).Text = sArrayProcess.sHeader.PlasmaGasPG2_txt
            SetForeColorDati(txtGasPG2(nIndexGeneratore), False)
            txtGasPG3(nIndexGeneratore).Text = sArrayProcess.sHeader.PlasmaGasPG3_txt
            SetForeColorDati(txtGasPG3(nIndexGeneratore), False)

            txtPressionePG1(nIndexGeneratore).Text = sArrayProcess.sHeader.PlasmaGasPG1
            SetForeColorDati(txtPressionePG1(nIndexGeneratore), False)
            txtPressionePG2(nIndexGeneratore).Text = sArrayProcess.sHeader.PlasmaGasPG2
            SetForeColorDati(txtPressionePG2(nIndexGeneratore), False)
            txtPressionePG3(nIndexGeneratore).Text = sArrayProcess.sHeader.PlasmaGasPG3
            SetForeColorDati(txtPressionePG3(nIndexGeneratore), False)

            txtGasWG1(nIndexGeneratore).Text = sArrayProcess.sHeader.sSwirlGasWG1_txt
            SetForeColorDati(txtGasWG1(nIndexGeneratore), False)
            txtPressioneWG1(nIndexGeneratore).Text = sArrayProcess.sHeader.sSwirlGasWG1
            SetForeColorDati(txtPressioneWG1(nIndexGeneratore), False)
            txtGasWG2(nIndexGeneratore).Text = sArrayProcess.sHeader.sSwirlGasWG2_txt
            SetForeColorDati(txtGasWG2(nIndexGeneratore), False)
            txtPressioneWG2(nIndexGeneratore).Text = sArrayProcess.sHeader.sSwirlGasWG2
            SetForeColorDati(txtPressioneWG2(nIndexGeneratore), False)

            txtIgnitionGasZG(nIndexGeneratore).Text = sArrayProcess.sHeader.sIgnitionGasZG
            SetForeColorDati(txtIgnitionGasZG(nIndexGeneratore), False)
            ' An empty process ID skips the search and leaves txtFunzioneH as it was.
            szValueString = .sProcCutID
            If szValueString <> "" Then
                For i = 0 To UBound(ArrayProcessi_Kjellberg)
                    ' Mid(…, 2, 5) takes characters 2 to 6. An entry matches when those five
                    ' characters equal the ID as text, so "00042" and "42" do not match here.
                    If Mid(ArrayProcessi_Kjellberg(i), 2, 5) = szValueString Then
                        txtFunzioneH.Text = ArrayProcessi_Kjellberg(i)
                        Exit For
                    End If
                Next i
            End If
        End With
        ' The snapshot reads the boxes at IndexGeneratoreAttuale. It therefore captures what was
        ' just written only when that index equals the selected tab plus one.
        MemorizzaParametriVisualizzati_Kjellberg()
        System.Windows.Forms.Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Fills the cut-type list with each distinct, non-empty sCommentary in the table, keeping the
    ''' order of first appearance. It then reselects the cut type stored for the current generator.
    ''' </summary>
    Private Sub UpdateTipoTaglio_Kjellberg()

        Dim val1 As String = ""
        Dim szValue As String
        Dim i, j As Short
        Dim nIndexGeneratore As Short

        nIndexGeneratore = tabStripKjellberg.SelectedIndex + 1

        cbTipoTaglio(nIndexGeneratore).Items.Clear()

        With tDbKjellbergFULL.USR

            For i = 0 To .nNumeroProcessi - 1
                val1 = .sProcessi(i).sHeader.sCommentary
                If val1 <> "" Then
                    For j = 0 To cbTipoTaglio(nIndexGeneratore).Items.Count - 1
                        szValue = GetItemString(cbTipoTaglio(nIndexGeneratore), j)
                        ' A duplicate jumps to esci and goes to the next process without adding.
                        ' Because the comparison ignores case, "Fine" and "FINE" produce one
                        ' entry, the first one seen.
                        If val1 = szValue Then GoTo esci
                    Next j
                    cbTipoTaglio(nIndexGeneratore).Items.Add((val1))
                End If
esci:
            Next i

            ' If the loop finds no match, it ends with i equal to Items.Count, which the test
            ' further down uses as "not found". val1 holds the stored cut type after every pass.
            For i = 0 To cbTipoTaglio(nIndexGeneratore).Items.Count - 1
                val1 = tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sTipoTaglio
                szValue = GetItemString(cbTipoTaglio(nIndexGeneratore), i)
                If val1 = szValue Then
                    Exit For
                End If
            Next i

            If cbTipoTaglio(nIndexGeneratore).Items.Count > 0 Then

                If i < cbTipoTaglio(nIndexGeneratore).Items.Count Then
                    tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sTipoTaglio = val1
                    cbTipoTaglio(nIndexGeneratore).SelectedIndex = i
                Else
                    tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sTipoTaglio = ""
                    cbTipoTaglio(nIndexGeneratore).SelectedIndex = 0
                End If

            End If

        End With

    End Sub
    ''' <summary>
    ''' Lists the distinct, non-empty materials of processes whose sCommentary equals the stored cut
    ''' type, then reselects the stored material.
    ''' </summary>
    Private Sub UpdateMateriali_Kjellberg()

        Dim val1 As String = ""
        Dim val2 As String
        Dim szTipoTaglio As String
        Dim i, j As Short
        Dim nIndexGeneratore As Short

        nIndexGeneratore = tabStripKjellberg.SelectedIndex + 1

        cbMateriale(nIndexGeneratore).Items.Clear()

        With tDbKjellbergFULL.USR

            For i = 0 To .nNumeroProcessi - 1
                szTipoTaglio = tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sTipoTaglio
                If .sProcessi(i).sHeader.sCommentary = szTipoTaglio Then

                    val1 = .sProcessi(i).sHeader.sMaterial
                    If val1 <> "" Then

                        For j = 0 To cbMateriale(nIndexGeneratore).Items.Count - 1
                            val2 = GetItemString(cbMateriale(nIndexGeneratore), j)
                            If val1 = val2 Then GoTo esci
                        Next j
                        cbMateriale(nIndexGeneratore).Items.Add((val1))

                    End If
                End If
esci:
            Next i

            For i = 0 To cbMateriale(nIndexGeneratore).Items.Count - 1
                val1 = tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sMateriale
                val2 = GetItemString(cbMateriale(nIndexGeneratore), i)
                If val1 = val2 Then
                    Exit For
                End If
            Next i

            ' Unlike the cut type, a stored material that is missing is replaced by the text of
            ' the first item. The stored value and the displayed value therefore stay equal.
            If cbMateriale(nIndexGeneratore).Items.Count > 0 Then
                If i < cbMateriale(nIndexGeneratore).Items.Count Then
                    tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sMateriale = val1
                    cbMateriale(nIndexGeneratore).SelectedIndex = i
                Else
                    tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sMateriale = GetItemString(cbMateriale(nIndexGeneratore), 0)
                    cbMateriale(nIndexGeneratore).SelectedIndex = 0
                End If
            End If

        End With

    End Sub
    ''' <summary>
    ''' Collects the distinct thickness strings of processes that match both the stored cut type and
    ''' the stored material. It rebuilds the list from a sorted numeric form and selects the
    ''' thickness of sArrayProcess, or else the first item.
    ''' </summary>
    Private Sub UpdateSpessori_Kjellberg(ByRef sArrayProcess As DATI_PROCESSI_ID_K)

        Dim SpessoreAttuale As String = ""
        Dim szTipoTaglio, szMateriale As String
        Dim Val1 As String
        Dim va2 As String
        Dim Valuesingle() As Decimal
        Dim ValueString As String = ""
        Dim i, j As Short
        Dim nIndexGeneratore As Short

        nIndexGeneratore = tabStripKjellberg.SelectedIndex + 1

        cbSpessore(nIndexGeneratore).Items.Clear()

        With tDbKjellbergFULL.USR

            For i = 0 To .nNumeroProcessi - 1
                szTipoTaglio = tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sTipoTaglio
                If .sProcessi(i).sHeader.sCommentary = szTipoTaglio Then

                    szMateriale = tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sMateriale
                    va2 = .sProcessi(i).sHeader.sMaterial
                    If va2 = szMateriale Then

                        ValueString = .sProcessi(i).sHeader.sThickness
                        If ValueString <> "" Then
                            For j = 0 To cbSpessore(nIndexGeneratore).Items.Count - 1
                                Val1 = GetItemString(cbSpessore(nIndexGeneratore), j)
                                If ValueString = Val1 Then GoTo esci
                            Next j
                            ' Builds the comma-joined list that SortCurrencyDOWN takes. For
                            ' example, thicknesses "5", "10" and "5" give "5,10" after each passes
                            ' through MettiPunto, because the duplicate is skipped earlier.
                            If SpessoreAttuale = "" Then SpessoreAttuale = MettiPunto(ValueString) Else SpessoreAttuale = SpessoreAttuale & "," & MettiPunto(ValueString)
                            cbSpessore(nIndexGeneratore).Items.Add((ValueString))
                        End If
                    End If
                End If
esci:
            Next i

            ' The items added during the scan serve only for duplicate checks. The list is cleared
            ' and refilled from Valuesingle, which SortCurrencyDOWN fills.
            cbSpessore(nIndexGeneratore).Items.Clear()
            SortCurrencyDOWN(SpessoreAttuale, Valuesingle)

            ' Items are added from the last array element to the first, which reverses the order
            ' that SortCurrencyDOWN returns.
            For i = 0 To UBound(Valuesingle)
                cbSpessore(nIndexGeneratore).Items.Add(CStr(Valuesingle(UBound(Valuesingle) - i)))
            Next i

            ' With a process ID, the header thickness is matched as text against the CStr form of
            ' each decimal. A header text that differs in any character falls to the not-found
            ' branch.
            If sArrayProcess.sHeader.sProcCutID <> "" Then
                For i = 0 To cbSpessore(nIndexGeneratore).Items.Count - 1
                    ValueString = sArrayProcess.sHeader.sThickness
                    Val1 = GetItemString(cbSpessore(nIndexGeneratore), i)
                    If ValueString = Val1 Then Exit For
                Next i
            Else
                ' Without a process ID, the first list item is chosen.
                i = 0
                ValueString = GetItemString(cbSpessore(nIndexGeneratore), i)
            End If

            If cbSpessore(nIndexGeneratore).Items.Count > 0 Then
                ' A successful search leaves ValueString equal to the header thickness and i at
                ' its position. After a failed search i equals Items.Count, so the stored
                ' thickness is cleared.
                If i < cbSpessore(nIndexGeneratore).Items.Count Then
                    tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sSpessore = ValueString
                    cbSpessore(nIndexGeneratore).SelectedIndex = i
                Else
                    tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sSpessore = ""
                    cbSpessore(nIndexGeneratore).SelectedIndex = 0
                End If
            End If

        End With

    End Sub
    ''' <summary>
    ''' Works like the thickness routine for cutting currents. Processes are filtered by the stored
    ''' cut type and material and by the thickness combo's current text. Afterwards it sets the
    ''' stored function number and txtFunzioneH from the process ID.
    ''' </summary>
    Private Sub UpdateCorrenti_Kjellberg(ByRef sArrayProcess As DATI_PROCESSI_ID_K)

        Dim CorrenteAttuale As String = ""
        Dim szTipoTaglio, szMateriale As String
        Dim Val1 As String
        Dim Valuesingle(0) As Decimal
        Dim ValueString As String = ""
        Dim nFunzioneH As Short
        Dim i, j As Short
        Dim nIndexGeneratore As Short

        nIndexGeneratore = tabStripKjellberg.SelectedIndex + 1

        cbCorrente(nIndexGeneratore).Items.Clear()

        With tDbKjellbergFULL.USR

            For i = 0 To .nNumeroProcessi - 1
                szTipoTaglio = tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sTipoTaglio
                If .sProcessi(i).sHeader.sCommentary = szTipoTaglio Then
                    szMateriale = tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sMateriale
                    If .sProcessi(i).sHeader.sMaterial = szMateriale Then
                        ' This uses the displayed thickness text, not the stored sSpessore. The
                        ' two differ after a failed thickness search, where the stored value is
                        ' empty but item 0 is shown.
                        If .sProcessi(i).sHeader.sThickness = cbSpessore(nIndexGeneratore).Text Then
                            ValueString = .sProcessi(i).sHeader.sCuttingCurrent
                            If ValueString <> "" Then
                                For j = 0 To cbCorrente(nIndexGeneratore).Items.Count - 1
                                    Val1 = GetItemString(cbCorrente(nIndexGeneratore), j)
                                    If ValueString = Val1 Then GoTo esci
                                Next j
                                If CorrenteAttuale = "" Then CorrenteAttuale = MettiPunto(ValueString) Else CorrenteAttuale = CorrenteAttuale & "," & MettiPunto(ValueString)
                                cbCorrente(nIndexGeneratore).Items.Add((ValueString))
                            End If
                        End If
                    End If
                End If
esci:
            Next i

            ' As with thicknesses, the list is rebuilt from SortCurrencyDOWN's result in reverse
            ' order. Valuesingle is pre-sized here, but the call supplies its final contents.
            cbCorrente(nIndexGeneratore).Items.Clear()
            SortCurrencyDOWN(CorrenteAttuale, Valuesingle)

            For i = 0 To UBound(Valuesingle)
                cbCorrente(nIndexGeneratore).Items.Add(CStr(Valuesingle(UBound(Valuesingle) - i)))
            Next i

            If sArrayProcess.sHeader.sProcCutID <> "" Then
                For i = 0 To cbCorrente(nIndexGeneratore).Items.Count - 1
                    ValueString = sArrayProcess.sHeader.sCuttingCurrent
                    Val1 = GetItemString(cbCorrente(nIndexGeneratore), i)
                    If ValueString = Val1 Then Exit For
                Next i
            Else
                i = 0
                ValueString = GetItemString(cbCorrente(nIndexGeneratore), i)
            End If

            If cbCorrente(nIndexGeneratore).Items.Count > 0 Then
                If i < cbCorrente(nIndexGeneratore).Items.Count Then
                    tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sCorrente = ValueString
                    cbCorrente(nIndexGeneratore).SelectedIndex = i
                Else
                    tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sCorrente = ""
                    cbCorrente(nIndexGeneratore).SelectedIndex = 0
                End If
            End If

            If sArrayProcess.sHeader.sProcCutID <> "" Then
                ' The ID string is implicitly converted to Short, so it must be numeric and within
                ' Short range, or the conversion throws.
                nFunzioneH = sArrayProcess.sHeader.sProcCutID
                tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sFunzioneH = nFunzioneH
                For i = 0 To UBound(ArrayProcessi_Kjellberg)
                    ' Comparing a Short with a String converts the five-character slice to a
                    ' number. Leading zeros are ignored, so "00042" matches 42, and a non-numeric
                    ' slice throws.
                    If nFunzioneH = Mid(ArrayProcessi_Kjellberg(i), 2, 5) Then
                        txtFunzioneH.Text = ArrayProcessi_Kjellberg(i)
                        Exit For
                    End If
                Next i
            Else
                ' Without a process ID the function display is cleared. The stored sFunzioneH
                ' keeps its previous value.
                txtFunzioneH.Text = ""
            End If

        End With

    End Sub
#End Region
#Region "Gestione Funzioni Form"
    ''' <summary>
    ''' Removes the tab of every generator whose bPresente is False, then selects the tab at
    ''' IndexGeneratoreAttuale - 1.
    ''' </summary>
    Public Sub AggiornaTestiLabel_Kjellberg()

        Dim i As Short

        ' The loop runs from the last page down so that a removal does not shift the positions of
        ' pages still to be checked. Page i - 1 is paired with generator entry i - 1.
        For i = tabStripKjellberg.TabPages.Count() To 1 Step -1
            If tArrayGeneratori_Kjellberg(i - 1).bPresente = False Then
                tabStripKjellberg.Controls.Remove(tabStripKjellberg.TabPages.Item(i - 1))
            End If
        Next i
        If tabStripKjellberg.SelectedIndex <> IndexGeneratoreAttuale - 1 Then
            tabStripKjellberg.SelectedIndex = IndexGeneratoreAttuale - 1
        End If

        System.Windows.Forms.Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Sets the paths of the .FAC and .USR table files under the application folder. If the .USR
    ''' file is missing, it creates it by copying the .FAC file.
    ''' </summary>
    Public Sub CreaPathFileUsrFac_Kjellberg()

        szPathFileFAC_Plasma_Kjellberg = My.Application.Info.DirectoryPath & "\DbKjellberg\KJ_CUTCHART.FAC"
        szPathFileUSR_Plasma_Kjellberg = My.Application.Info.DirectoryPath & "\DbKjellberg\KJ_CUTCHART.USR"

        ' Dir$ returns an empty string when no file matches, so both tests mean "file absent". An
        ' existing .USR file is left untouched.
        If Dir$(szPathFileUSR_Plasma_Kjellberg) = "" Then
            If Dir$(szPathFileFAC_Plasma_Kjellberg) = "" Then
                ' Style 48 shows an exclamation icon. End then stops the whole application,
                ' because the program cannot run without either file.
                MsgBox("File not found:" & vbCrLf & szPathFileFAC_Plasma_Kjellberg, 48, "Warning")
                End
            Else
                CopiaFileFacInUsr_Kjellberg(szPathFileFAC_Plasma_Kjellberg, szPathFileUSR_Plasma_Kjellberg)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Saves the text of the sixteen value and pressure boxes of the current generator into its
    ''' tDatiVideo_Kjellberg entry. Controls are read at IndexGeneratoreAttuale and stored at
    ''' IndexGeneratoreAttuale - 1.
    ''' </summary>
    Public Sub MemorizzaParametriVisualizzati_Kjellberg()

        Dim nIndexGeneratore As Short

        nIndexGeneratore = IndexGeneratoreAttuale

        With tDatiVideo_Kjellberg(nIndexGeneratore - 1)
            .txtVelocita = txtVelocita(nIndexGeneratore).Text
            .txtKerf = txtKerf(nIndexGeneratore).Text
            .txtTensioneArco = txtTensioneArco(nIndexGeneratore).Text
            .txtCorrenteArco = txtCorrenteArco(nIndexGeneratore).Text
            .txtAltezzaInnesco = txtAltezzaInnesco(nIndexGeneratore).Text
            .txtRitardoSfondamento = txtRitardoSfondamento(nIndexGeneratore).Text
            .txtAltezzaSfondamento = txtAltezzaSfondamento(nIndexGeneratore).Text
            .txtAltezzaTaglio = txtAltezzaTaglio(nIndexGeneratore).Text
            .txtRitardoInserzioneHCS = txtRitardoInserzioneHCS(nIndexGeneratore).Text
            .txtRitardoMovimentoHCS = txtRitardoMovimentoHCS(nIndexGeneratore).Text
            .txtCorrenteSpigolo = txtCorrenteSpigolo(nIndexGeneratore).Text
            .txtPressionePG1 = txtPressionePG1(nIndexGeneratore).Text
            .txtPressionePG2 = txtPressionePG2(nIndexGeneratore).Text
            .txtPressionePG3 = txtPressionePG3(nIndexGeneratore).Text
            .txtPressioneWG1 = txtPressioneWG1(nIndexGeneratore).Text
            .txtPressioneWG2 = txtPressioneWG2(nIndexGeneratore).Text
        End With

    End Sub
#End Region
End Class
