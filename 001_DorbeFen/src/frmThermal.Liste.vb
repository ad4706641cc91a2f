Option Compare Text
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmThermal
    Inherits System.Windows.Forms.Form
#Region "Codice generato da Progettazione Windows Form "
#End Region
#Region "Grafica - 08 marzo 2008 "
    ''' <summary>
    ''' Looks up one generator fault in the language's fault file. The key is the device prefix,
    ''' then the fault, then the code, joined with "-". For example, sDev=1, sFault=3 and sCode=12
    ''' give "DMC-3-12". If sDev is not 0, 1 or 2 there is no prefix, so the key becomes "3-12".
    ''' Returns True only when a line is found.
    ''' </summary>
    Public Function LeggiFileFaults_Plasma_Thermal(ByRef sErr() As String, ByRef sDev As Short, ByRef sFault As Short, ByRef sCode As Short) As Boolean
        Dim I As Object
        Dim szStrErr As String = ""
        Dim q As String

        Select Case sDev
            Case 0
                szStrErr = "CCM-"
            Case 1
                szStrErr = "DMC-"
            Case 2
                szStrErr = "DPC-"
        End Select

        szStrErr = szStrErr & sFault & "-" & sCode
        szThermalFaultFile = My.Application.Info.DirectoryPath & "\LANGUAGES\" & sLangID & "." & sLangExtension & "\FaultCodesCSV." & sLangExtension
        ' If the language-specific file is missing, the code falls back to FaultCodesCSV.ENG. The
        ' fallback is in the same sLangID folder, not in a separate English folder.
        If Dir$(szThermalFaultFile, FileAttribute.Normal) = "" Then
            szThermalFaultFile = My.Application.Info.DirectoryPath & "\LANGUAGES\" & sLangID & "." & sLangExtension & "\FaultCodesCSV.ENG"
        End If
        Dim Found As Boolean = False

        ' The array is cleared before the search. When no line matches, the caller gets an empty
        ' array together with False, never the result of a previous lookup.
        Erase sErr

        '
        'Apro il file in lettura per la consultazione
        '
        I = FreeFile()
        FileOpen(I, szThermalFaultFile, OpenMode.Input)
        '
        'La riga seguente salva nella stringa "q" il contenuto di una riga del file
        '
        Do Until EOF(I)
            q = LineInput(I)
            ' The first ";" field must equal the key, and with Option Compare Text it ignores case.
            ' The first line whose first field is the key wins, and the rest of the file is not read.
            If Split(q, ";")(0) = szStrErr Then
                ' sErr gets every ";" field of the matched line, and the key itself is at index 0.
                sErr = Split(q, ";")
                Found = True
                Exit Do
            End If
        Loop
        FileClose(I)
        Return Found
    End Function

    ''' <summary>
    ''' Fills the controls of the selected tab only. The control arrays are indexed from 1, so tab 0
    ''' uses index 1.
    ''' </summary>
    Public Sub ShowParametriPlasma_Thermal(ByRef sArrayProcess As DATI_PROCESSI_ID_T, ByRef bAll As Boolean)
        Dim szValue As String
        Dim szValue1 As String
        Dim Riga As Short
        Dim I As Short

        Riga = tabStripThermal.SelectedIndex + 1

        MemProcess_Thermal(sArrayProcess)

        ' The order matters. Thicknesses are filtered by the material that UpdateMateriali_Thermal
        ' stores in ArrayGeneratori_Thermal. Gas pairs are filtered by the thickness text in
        ' cbSpessore.
        If bAll Then
            UpdateMateriali_Thermal()

            UpdateSpessori_Thermal(sArrayProcess)

            UpdateGasUsati_Thermal(sArrayProcess)

            UpdateCorrenti_Thermal(sArrayProcess)

            UpdateTipoTaglio_Thermal(sArrayProcess)
        End If

        With sArrayProcess.sHeader
            'Velocità
            txtVelocita(Riga).Text = AggiornaPunto(.sSpeed)

            SetForeColorDati(txtVelocita(Riga), False)

            'KERF
            If .sKerf <> "NA" Then
                txtKerf(Riga).Text = AggiornaPunto(.sKerf)
            Else
                ' A kerf stored as "NA" is shown as 0.
                txtKerf(Riga).Text = 0
            End If
            SetForeColorDati(txtKerf(Riga), False)

            'TEMPO SFONDAMENTO
            txtTempoSfondamento(Riga).Text = AggiornaPunto(.sTempSfond)
            SetForeColorDati(txtTempoSfondamento(Riga), False)

            'RITARDO INSERZIONE
            txtRitardoInserzione(Riga).Text = AggiornaPunto(.sRitIns)
            SetForeColorDati(txtRitardoInserzione(Riga), False)

            'RITARDO MOVIMENTO
            txtRitardoMovimento(Riga).Text = AggiornaPunto(.sRitMove)
            SetForeColorDati(txtRitardoMovimento(Riga), False)

            'ALTEZZA ADATTAMENTO
            txtAltezzaTaglio(Riga).Text = AggiornaPunto(.sAltTaglio)
            SetForeColorDati(txtAltezzaTaglio(Riga), False)

            'ALTEZZA TRASFERIMENTO
            If Not bUseMaximumIgnitionHeight Then
                txtAltezzaTrasferimento(Riga).Text = AggiornaPunto(.sPierceIgnHeight)
            Else
                txtAltezzaTrasferimento(Riga).Text = AggiornaPunto(.sMaxIgnHeight)
            End If
            SetForeColorDati(txtAltezzaTrasferimento(Riga), False)

            'ALTEZZA SFONDAMENTO
            txtAltezzaSfondamento(Riga).Text = AggiornaPunto(.sAltSfond)
            SetForeColorDati(txtAltezzaSfondamento(Riga), False)

            'TENSIONE ARCO
            txtTensioneArco(Riga).Text = AggiornaPunto(.sTensArc)
            SetForeColorDati(txtTensioneArco(Riga), False)
        End With

        'ho tolto il test se cut,per far vedere anche la Preheat nelle tabelle
        'inoltre la corrente la visualizzo in ogni caso,cosi se so il numero del processo la visualizzo anche
        'se ho fisicamente un'isolatore che non prevede quella corrente,amen verra' visualizzata lo stesso
        'ho poi anche messo la visualizzazione della corrent ein UpdateCorrenti_Thermal
        txtCorrenteArco(Riga).Text = sArrayProcess.sParam6400.sData(20)
        SetForeColorDati(txtCorrenteArco(Riga), False)

        'GAS & PRESSIONI PLASMA
        szValue = tDbThermalCUT.USR.sGasCode(2 + (sArrayProcess.sParam10496.sData(1)))
        txtGasPreflusso(Riga).Text = szValue
        SetForeColorDati(txtGasPreflusso(Riga), False)

        szValue = tDbThermalCUT.USR.sGasCode(2 + (sArrayProcess.sParam10496.sData(0)))
        txtGasTaglio(Riga).Text = szValue
        SetForeColorDati(txtGasTaglio(Riga), False)

        szValue = tDbThermalCUT.USR.sGasCode(2 + (sArrayProcess.sParam10496.sData(2)))
        txtGasSchermo(Riga).Text = szValue
        SetForeColorDati(txtGasSchermo(Riga), False)

        'PRESSIONE PREFLUSSO PLASMA
        If sArrayProcess.sParam14720.sData(0) = "" Then
            txtPressionePreflusso(Riga).Text = ""
        Else
            ' The stored value is a tenth of the psi value: "425" is 42.5 psi. In metric it is
            ' converted to bar with 2 decimals.
            szValue1 = CStr(CDbl(sArrayProcess.sParam14720.sData(0)) / 10)
            If bInch Then
                txtPressionePreflusso(Riga).Text = AggiornaPunto(szValue1)
            Else
                txtPressionePreflusso(Riga).Text = AggiornaPunto(PsiToBar(szValue1, 2))
            End If
        End If
        SetForeColorDati(txtPressionePreflusso(Riga), False)

        'PRESSIONE TAGLIO PLASMA
        If sArrayProcess.sParam14656.sData(0) = "" Then
            txtPressioneTaglio(Riga).Text = ""
        Else
            szValue1 = CStr(CDbl(sArrayProcess.sParam14656.sData(0)) / 10)
            If bInch Then
                txtPressioneTaglio(Riga).Text = AggiornaPunto(szValue1)
            Else
                txtPressioneTaglio(Riga).Text = AggiornaPunto(PsiToBar(szValue1, 2))
            End If
        End If
        SetForeColorDati(txtPressioneTaglio(Riga), False)

        'PRESSIONE PROTEZIONE PLASMA
        'controllo se il gas di protezione (terzo gas) e oxigen, in questo caso uso la pressione gph,altrimeti psi/bar
        If CDbl(sArrayProcess.sParam10496.sData(2)) = 10 Then
            szValue1 = sArrayProcess.sParam14848.sData(0)
            If szValue1 <> "" Then szValue1 = CStr(CDbl(szValue1) / 10)

            If Not bInch Then
                labGasSchermo(Riga).Text = "LPO"
                txtPressioneProtezione(Riga).Text = If(szValue1 = "", "", AggiornaPunto(GphToLpo(szValue1, 2)))
            Else
                labGasSchermo(Riga).Text = "GPH"
                txtPressioneProtezione(Riga).Text = If(szValue1 = "", "", VB6.Format(szValue1, AggiornaPunto("0.00")))
            End If

        Else
            szValue1 = sArrayProcess.sParam14784.sData(0)
            If szValue1 <> "" Then szValue1 = CStr(CDbl(szValue1) / 10)

            If Not bInch Then
                labGasSchermo(Riga).Text = "bar"
                txtPressioneProtezione(Riga).Text = If(szValue1 = "", "", AggiornaPunto(PsiToBar(szValue1, 2)))
            Else
                labGasSchermo(Riga).Text = "psi"
                txtPressioneProtezione(Riga).Text = If(szValue1 = "", "", VB6.Format(szValue1, AggiornaPunto("0.00")))
            End If

        End If
        SetForeColorDati(txtPressioneProtezione(Riga), False)

        'per cercare la funzione h
        szValue = sArrayProcess.sHeader.sProcCutID
        If szValue <> "" Then
            For I = 0 To UBound(ArrayProcessi_Thermal)
                ' Characters 2 to 6 of each entry are compared with the process cut ID. The first
                ' match is shown. If nothing matches, txtFunzioneH keeps its previous text.
                If VB.Mid(ArrayProcessi_Thermal(I), 2, 6 - 1) = szValue Then
                    'per visualizzare la funzione h pero' non attivo i tabstop perchè deve essere solo consultativa
                    txtFunzioneH.Text = ArrayProcessi_Thermal(I)
                    Exit For
                End If
            Next I
        End If

        MemorizzaParametriVisualizzati_Thermal()

        ' Lets the form repaint the new values before returning.
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Lists every distinct non-empty material name found in any process, whatever its type. It
    ''' then reselects the material stored for the current generator.
    ''' </summary>
    Private Sub UpdateMateriali_Thermal()
        Dim I As Short
        Dim g As Short
        Dim szMetallo As String
        Dim RigaCorrente As Short

        szMetallo = ""

        RigaCorrente = tabStripThermal.SelectedIndex + 1

        '
        ' Pulisco le liste di materiali
        '
        cbMateriale(RigaCorrente).Items.Clear()

        With tDbThermalCUT.USR
            '
            ' Inserisco tutti i materiali configurati per il taglio
            '
            For I = 0 To .nNumeroProcessi - 1
                ' Material codes use the same offset of 2 as gas codes.
                szMetallo = .sMaterialCode(2 + (.sProcessi(I).sHeader.sMateriale))
                If szMetallo <> "" Then
                    '
                    ' Evito l'inserimento di materiali duplicati
                    '
                    For g = 0 To cbMateriale(RigaCorrente).Items.Count - 1
                        If szMetallo = VB6.GetItemString(cbMateriale(RigaCorrente), g) Then Exit For
                    Next g
                    '
                    ' Se non ho trovato il materiale nella lista in scansione
                    ' lo inserisco in lista
                    '
                    If g = cbMateriale(RigaCorrente).Items.Count Then cbMateriale(RigaCorrente).Items.Add(szMetallo)
                End If
            Next I
        End With
        '
        ' Scansione lista materiali per il taglio
        '
        For I = 0 To cbMateriale(RigaCorrente).Items.Count - 1
            szMetallo = (ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sMateriale)
            If szMetallo = VB6.GetItemString(cbMateriale(RigaCorrente), I) Then Exit For
        Next I
        '
        'Se ho materiali tra cui scegliere ne prendo uno
        '
        If I < cbMateriale(RigaCorrente).Items.Count Then
            ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sMateriale = szMetallo
            cbMateriale(RigaCorrente).SelectedIndex = I
        Else
            ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sMateriale = ""
            If cbMateriale(RigaCorrente).Items.Count > 0 Then cbMateriale(RigaCorrente).SelectedIndex = 0
        End If
    End Sub


    ''' <summary>
    ''' Lists the distinct thicknesses of cut ("C") processes for the material stored for the
    ''' current generator. It then reselects the thickness of the given process, or the first item
    ''' if the process has no cut ID.
    ''' </summary>
    Private Sub UpdateSpessori_Thermal(ByRef sArrayProcess As DATI_PROCESSI_ID_T)
        Dim dSpesso() As Decimal
        Dim szValue As String
        Dim J As Short
        Dim I As Short
        Dim g As Short
        Dim nToStr As String
        Dim objSpessori As Object
        Dim RigaCorrente As Short

        nToStr = ""
        szValue = ""

        RigaCorrente = tabStripThermal.SelectedIndex + 1

        '
        ' Pulisco la lista degli spessori
        '
        cbSpessore(RigaCorrente).Items.Clear()

        With tDbThermalCUT.USR
            '
            ' Inserisco gli spessori in lista
            '
            For g = 0 To .nNumeroProcessi - 1
                If .sProcessi(g).sHeader.sType = "C" Then
                    J = MaterialeToIndex_Thermal(ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sMateriale)
                    If CDbl(.sProcessi(g).sHeader.sMateriale) = J Then
                        szValue = .sProcessi(g).sHeader.sSpessore
                        If szValue <> "" Then
                            '
                            ' Scorro la lista degli spessori per verificare
                            ' se è già presente
                            '
                            For I = 0 To cbSpessore(RigaCorrente).Items.Count - 1
                                If szValue = MettiPunto(VB6.GetItemString(cbSpessore(RigaCorrente), I)) Then Exit For
                            Next I
                            '
                            ' Se non è presente lo aggiungo
                            '
                            If I = cbSpessore(RigaCorrente).Items.Count Then
                                If nToStr = "" Then
                                    nToStr = szValue
                                Else
                                    ' The comma list keeps first-seen order. It is the only source
                                    ' for rebuilding the combo after the Clear below.
                                    nToStr = nToStr & "," & szValue
                                End If

                                cbSpessore(RigaCorrente).Items.Add(szValue)
                            End If
                        End If
                    End If
                End If
            Next g
        End With
        '
        'dovrei avere gia il numero inserito correttamente,per questo alla fine faccio questo comando che fa a caso tutto e rimette assicurati messi giusti
        '
        cbSpessore(RigaCorrente).Items.Clear()
        '
        ' Ordino la lista degli spessori usati in base al parametro geometrico
        ' "spessore" delle card del processo
        '
        If Not bInch Then
            ' SortCurrencyDOWN fills dSpesso from the comma list. The loop then adds the values
            ' from last to first, reversing the order it returns.
            SortCurrencyDOWN(nToStr, dSpesso)
            '
            ' Riempio la lista da visualizzare
            '
            For g = 0 To UBound(dSpesso)
                cbSpessore(RigaCorrente).Items.Add(CStr(dSpesso(UBound(dSpesso) - g)))
            Next g
        Else
            ' Inch thicknesses keep their text. They are added in reverse of first-seen order and
            ' are not sorted numerically.
            objSpessori = Split(nToStr, ",")
            For g = 0 To UBound(objSpessori)
                cbSpessore(RigaCorrente).Items.Add(objSpessori(UBound(objSpessori) - g))
            Next g
        End If

        '
        ' Se non ho un processo di taglio di default
        '
        If sArrayProcess.sHeader.sProcCutID <> "" Then
            '
            ' Catturo il valore di spessore del processo
            '
            For g = 0 To cbSpessore(RigaCorrente).Items.Count - 1
                szValue = sArrayProcess.sHeader.sSpessore
                If szValue = MettiPunto(VB6.GetItemString(cbSpessore(RigaCorrente), g)) Then Exit For
            Next g

        Else
            '
            ' Se non ho processi nella tabella
            '
            g = 0
            ' With no cut ID, the first thickness in the list is taken.
            szValue = MettiPunto(VB6.GetItemString(cbSpessore(RigaCorrente), g))

        End If
        '
        ' Se ho spessori tra cui scegliere ne prendo uno
        '
        If cbSpessore(RigaCorrente).Items.Count > 0 Then
            ' g below Count means the process thickness was found. Otherwise the stored thickness
            ' is cleared and item 0 is selected.
            If g < cbSpessore(RigaCorrente).Items.Count Then
                ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sSpessore = szValue
                cbSpessore(RigaCorrente).SelectedIndex = g
            Else
                ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sSpessore = ""
                cbSpessore(RigaCorrente).SelectedIndex = 0
            End If
        Else
            MsgBox("spessore")
        End If
    End Sub

    ''' <summary>
    ''' Lists the distinct "cut/shield" gas pairs of cut processes that match the stored material
    ''' and the thickness text now in cbSpessore.
    ''' </summary>
    Private Sub UpdateGasUsati_Thermal(ByRef sArrayProcess As DATI_PROCESSI_ID_T)
        Dim szValue As String
        Dim J As Short
        Dim I As Short
        Dim g As Short
        Dim RigaCorrente As Short

        szValue = ""

        RigaCorrente = tabStripThermal.SelectedIndex + 1

        '
        ' Pulisco la lista dei gas
        '
        cbGasUsati(RigaCorrente).Items.Clear()

        With tDbThermalCUT.USR
            '
            ' Inserisco i gas in lista
            '
            For g = 0 To .nNumeroProcessi - 1
                If .sProcessi(g).sHeader.sType = "C" Then
                    J = MaterialeToIndex_Thermal(ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sMateriale)
                    If CDbl(.sProcessi(g).sHeader.sMateriale) = J Then
                        If .sProcessi(g).sHeader.sSpessore = MettiPunto(cbSpessore(RigaCorrente).Text) Then
                            szValue = .sGasCode(2 + (.sProcessi(g).sParam10496.sData(0))) & "/" & .sGasCode(2 + (.sProcessi(g).sParam10496.sData(2)))
                            If szValue <> "" Then
                                '
                                ' Scorro la lista dei gas per verificare
                                ' se è già presente
                                '
                                For I = 0 To cbGasUsati(RigaCorrente).Items.Count - 1
                                    If szValue = VB6.GetItemString(cbGasUsati(RigaCorrente), I) Then Exit For
                                Next I
                                '
                                ' Se non è presente lo aggiungo
                                '
                                If I = cbGasUsati(RigaCorrente).Items.Count Then cbGasUsati(RigaCorrente).Items.Add(szValue)
                            End If
                        End If
                    End If
                End If
            Next g
        End With
        '
        'se ho un processo di taglio di default
        '
        If sArrayProcess.sHeader.sProcCutID <> "" And sArrayProcess.sHeader.sProcCutID <> Nothing Then
            '
            ' Catturo il valore dei gas del processo
            '
            For g = 0 To cbGasUsati(RigaCorrente).Items.Count - 1
                szValue = tDbThermalCUT.USR.sGasCode(2 + (sArrayProcess.sParam10496.sData(0))) & _
                            "/" & tDbThermalCUT.USR.sGasCode(2 + (sArrayProcess.sParam10496.sData(2)))
                If szValue = VB6.GetItemString(cbGasUsati(RigaCorrente), g) Then Exit For
            Next g
            '
            ' Se non ho processi nella tabella
            '
        Else
            For g = 0 To cbGasUsati(RigaCorrente).Items.Count - 1
                szValue = cbGasUsati(RigaCorrente).Text
                If szValue = VB6.GetItemString(cbGasUsati(RigaCorrente), g) Then Exit For
            Next g
        End If
        '
        ' Se ho gas tra cui scegliere ne prendo uno
        '
        If cbGasUsati(RigaCorrente).Items.Count > 0 Then
            ' The pilot, cut and shield gases are stored only when the process has a cut ID and
            ' its pair is in the list. Otherwise the first pair is selected and only sGasUsati is
            ' updated.
            If g < cbGasUsati(RigaCorrente).Items.Count And sArrayProcess.sHeader.sProcCutID <> "" Then
                cbGasUsati(RigaCorrente).SelectedIndex = g
                With ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1)
                    .sGasUsati = szValue
                    .sPilotGas = tDbThermalCUT.USR.sGasCode(2 + (sArrayProcess.sParam10496.sData(1)))
                    .sCutGas = tDbThermalCUT.USR.sGasCode(2 + (sArrayProcess.sParam10496.sData(0)))
                    .sShieldGas = tDbThermalCUT.USR.sGasCode(2 + (sArrayProcess.sParam10496.sData(2)))
                End With
            Else
                cbGasUsati(RigaCorrente).SelectedIndex = 0
                ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sGasUsati = VB6.GetItemString(cbGasUsati(RigaCorrente), 0)


            End If
        End If
    End Sub
#End Region

End Class
