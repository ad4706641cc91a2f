Option Compare Text
Option Strict Off
Option Explicit On

''' <summary>
''' The Hypertherm cutting tables DbHyperTherm\&lt;Materiale&gt;-&lt;TipoTorcia&gt;.fac/.usr, read and
''' written through the INI API. [Correnti], [Tipi Di Gas] and [Spessori] hold Item=a,b,... lists;
''' each process is key Spessore_&lt;thickness&gt; of section [&lt;current&gt;_&lt;gas type&gt;], with the
''' value Hxxxxx, the 17 values of Dati (0-10 general, 11-14 plasma gas, 15-16 shield gas, the order
''' sent to the CNC) and the 7 consumables. Decimals are written with a point.
''' </summary>
Module HyperGestioneTabelle

    Public Structure PARAMETRI_GENERATORE_HYPER
        Dim bPresente As Boolean
        Dim FunzioneH As String
        Dim Materiale As String
        Dim TipoTorcia As String
        ' The index* fields hold the combo texts, not their positions.
        Dim indexCorrente As String
        Dim indexTipoGas As String
        Dim indexSpessore As String
    End Structure

    Public Structure DATI_HYPER
        Dim Dati() As Double
    End Structure

    Public Structure DATI_CONSUMABILI_HYPER
        Dim Dati() As String
    End Structure

    Public Structure DATI_PROCESSO_HYPER
        Dim DatiGenerali_Hyper As DATI_HYPER
        Dim DatiPlasma_Hyper As DATI_HYPER
        Dim DatiProtezione_Hyper As DATI_HYPER
        Dim DatiConsumabili_Hyper As DATI_CONSUMABILI_HYPER
        Sub Initialize()
            ReDim DatiGenerali_Hyper.Dati(10)
            ReDim DatiPlasma_Hyper.Dati(3)
            ReDim DatiProtezione_Hyper.Dati(1)
            ReDim DatiConsumabili_Hyper.Dati(6)
        End Sub
    End Structure

    Public Structure DATI_GENERATORE_USR_FAC
        Dim USR As DATI_PROCESSO_HYPER
        Dim FAC As DATI_PROCESSO_HYPER
        Sub Initialize()
            USR.Initialize()
            FAC.Initialize()
        End Sub
    End Structure

    ''' <summary>
    ''' One process as sent to the CNC and the generator: Dati in the table order (plasma 17
    ''' values, oxy-fuel 13), Gas1/Gas2 the codes of the plasma and shield gas, indexes of
    ''' sCodiciGas.
    ''' </summary>
    Public Structure DATI_DA_INVIARE
        Dim Dati() As Double
        Dim Gas1 As Short
        Dim Gas2 As Short
    End Structure

    ' Generators 1 to 4 are elements 0 to 3.
    Public ArrayGeneratori_Hyper(3) As PARAMETRI_GENERATORE_HYPER
    Public ArrayDatiGeneratori_Hyper(3) As DATI_GENERATORE_USR_FAC
    Public ArrayProcessi_Hyper() As String
    Public ArrayDatiDaInviareAiGeneratori As DATI_DA_INVIARE

    Private Function ListaItem_Hyper(ByVal sSezione As String, ByVal sFile As String) As String()
        Return Split(LeggiKeyTabella(sSezione, "Item", sFile), ",")
    End Function

    Private Function PathTabella_Hyper(ByVal sMateriale As String, ByVal sTorcia As String, ByVal sEstensione As String) As String
        Return My.Application.Info.DirectoryPath & "\DbHyperTherm\" & sMateriale & "-" & sTorcia & sEstensione
    End Function

    ''' <summary>Every process of a table as {current, gas type, thickness, record}.</summary>
    Private Function ListaRecord_Hyper(ByVal sFile As String) As List(Of String())
        Dim l As New List(Of String())
        For Each c In ListaItem_Hyper("Correnti", sFile)
            For Each g In ListaItem_Hyper("Tipi Di Gas", sFile)
                For Each s In ListaItem_Hyper("Spessori", sFile)
                    Dim v As String = LeggiKeyTabella(c & "_" & g, "Spessore_" & s, sFile)
                    If v <> "" Then l.Add({c, g, s, v})
                Next
            Next
        Next
        Return l
    End Function

    Private Function LeggiProcesso_Hyper(ByVal sRecord As String) As DATI_PROCESSO_HYPER
        Dim p As DATI_PROCESSO_HYPER, a() As String = Split(sRecord, ","), v(16) As Double, i As Short
        p.Initialize()
        ReDim Preserve a(24)
        For i = 0 To 16
            v(i) = Val(a(i + 1) & "")
        Next
        Array.Copy(v, 0, p.DatiGenerali_Hyper.Dati, 0, 11)
        Array.Copy(v, 11, p.DatiPlasma_Hyper.Dati, 0, 4)
        Array.Copy(v, 15, p.DatiProtezione_Hyper.Dati, 0, 2)
        Array.Copy(a, 18, p.DatiConsumabili_Hyper.Dati, 0, 7)
        Return p
    End Function

    Private Function Valori_Hyper(ByRef p As DATI_PROCESSO_HYPER) As Double()
        Dim v(16) As Double
        p.DatiGenerali_Hyper.Dati.CopyTo(v, 0)
        p.DatiPlasma_Hyper.Dati.CopyTo(v, 11)
        p.DatiProtezione_Hyper.Dati.CopyTo(v, 15)
        Return v
    End Function

    ''' <summary>The 17 text boxes of generator n, in the order of Dati.</summary>
    Private Function TxtDati_Hyper(ByVal n As Short) As TextBox()
        With frmPlasmaHyper1
            Return {.txtVelocita(n), .txtKerf(n), .txtTempoSfondamento(n), .txtRitardoInserzione(n), .txtRitardoMovimento(n),
                    .txtAltezzaTaglio(n), .txtAltezzaTrasferimento(n), .txtAltezzaSfondamento(n), .txtTensioneArco(n),
                    .txtCorrenteArco(n), .txtCorrenteSpigolo(n), .txtPlasmaPreflusso(n), .txtPlasmaTaglio(n), .txtGas1(n),
                    .txtGas2(n), .txtProtezionePreflusso(n), .txtProtezioneTaglio(n)}
        End With
    End Function

    Private Function RiempiCombo_Hyper(ByVal cb As ComboBox, ByVal sSezione As String, ByVal sValore As String) As String
        cb.Items.Clear()
        For Each s In ListaItem_Hyper(sSezione, szPathFileUSR_Plasma)
            cb.Items.Add(AggiornaPunto(s))
        Next
        cb.SelectedIndex = GetIndexCombo(cb, sValore)
        Return cb.Text
    End Function

    ''' <summary>
    ''' Lists the user processes of every material for the active generator's torch as
    ''' "Hxxxxx - material - currentA - gas type - thicknessmm", the form frmHyper.SelezionaProcesso_Hyper
    ''' takes apart.
    ''' </summary>
    Public Sub MemorizzaListaProcessi_Hyper()
        Dim l As New List(Of String)
        Dim sTorcia As String = ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).TipoTorcia
        For Each m As String In frmPlasmaHyper1.cbMateriale(IndexGeneratoreAttuale).Items
            For Each r In ListaRecord_Hyper(PathTabella_Hyper(m, sTorcia, ".usr"))
                l.Add(Left(r(3), 6) & " - " & m & " - " & r(0) & "A - " & r(1) & " - " & AggiornaPunto(r(2)) & "mm")
            Next
        Next
        If l.Count = 0 Then l.Add("")
        ArrayProcessi_Hyper = l.ToArray()
        SortString(ArrayProcessi_Hyper, ListaProcessi_Hyper)
    End Sub

    ''' <summary>
    ''' Shows the process chosen by the combos of the active generator. UpdateAll (torch, material
    ''' or generator changed) also refills the current, gas and thickness combos from the user table.
    ''' </summary>
    Public Sub LeggiFileTabelle_Hyper(ByVal UpdateAll As Boolean)
        Dim n As Short = IndexGeneratoreAttuale
        bDatiCambiati = False
        SettaForecolorDatiDefault_Hyper()
        With ArrayGeneratori_Hyper(n - 1)
            If UpdateAll Then
                MemorizzaListaProcessi_Hyper()
                .indexCorrente = RiempiCombo_Hyper(frmPlasmaHyper1.cbCorrente(n), "Correnti", .indexCorrente)
                .indexTipoGas = RiempiCombo_Hyper(frmPlasmaHyper1.cbTipoGas(n), "Tipi Di Gas", .indexTipoGas)
                .indexSpessore = RiempiCombo_Hyper(frmPlasmaHyper1.cbSpessore(n), "Spessori", .indexSpessore)
                ' The thickness handler is skipped during a refresh, so the choice is stored here.
                ScriviKeyFileConfig("Generatore " & n, "Spessore", MettiPunto(.indexSpessore), szConfigFilePathHyper)
            End If
            RiempiArrayDati_Hyper(True, True)
            VisualizzaArrayDatiUSR_Plasma_Hyper()
            If .FunzioneH <> "" Then
                frmPlasmaHyper1.txtFunzioneH.Text = FromProcessToDescription("H" & .FunzioneH, ArrayProcessi_Hyper)
                ScriviKeyFileConfig("Generatore " & n, "FunzioneH", .FunzioneH, szConfigFilePathHyper)
            Else
                frmPlasmaHyper1.txtFunzioneH.Text = ""
            End If
        End With
    End Sub

    ''' <summary>
    ''' Loads the FAC and USR records of the active generator's selection; a missing record gives
    ''' zeros and, for USR, an empty FunzioneH.
    ''' </summary>
    Public Sub RiempiArrayDati_Hyper(ByVal bUsr As Boolean, ByVal bFac As Boolean)
        Dim sSezione As String = "", sRecord As String = ""
        GetSezioneFileUSR_Hyper(sSezione, sRecord)
        With ArrayDatiGeneratori_Hyper(IndexGeneratoreAttuale - 1)
            If bFac Then .FAC = LeggiProcesso_Hyper(LeggiKeyTabella(sSezione, sRecord, szPathFileFAC_Plasma))
            If bUsr Then
                Dim v As String = LeggiKeyTabella(sSezione, sRecord, szPathFileUSR_Plasma)
                .USR = LeggiProcesso_Hyper(v)
                ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).FunzioneH = Mid(v, 2, 5)
            End If
        End With
    End Sub

    Public Sub VisualizzaArrayDatiUSR_Plasma_Hyper()
        Dim n As Short = IndexGeneratoreAttuale, i As Short
        Dim t() As TextBox = TxtDati_Hyper(n), v() As Double = Valori_Hyper(ArrayDatiGeneratori_Hyper(n - 1).USR)
        For i = 0 To 16
            t(i).Text = AggiornaPunto(CStr(v(i)))
        Next
        AggiornaLabelGroup_Hyper()
    End Sub

    Public Function VerificaSeDatiSonoCambiati_Hyper() As Boolean
        Dim n As Short = IndexGeneratoreAttuale, i As Short
        Dim t() As TextBox = TxtDati_Hyper(n), v() As Double = Valori_Hyper(ArrayDatiGeneratori_Hyper(n - 1).USR)
        For i = 0 To 16
            If Val(MettiPunto(t(i).Text)) <> v(i) Then Return True
        Next
    End Function

    ''' <summary>
    ''' Writes the 17 shown values into the USR record of the selection, keeping its consumables; a
    ''' selection with no record gets the H number after the highest of the process list.
    ''' </summary>
    Public Sub SalvaProcessoAttuale_Hyper()
        Dim sSezione As String = "", sRecord As String = "", i As Short, nMax As Integer
        GetSezioneFileUSR_Hyper(sSezione, sRecord)
        Dim t() As TextBox = TxtDati_Hyper(IndexGeneratoreAttuale)
        Dim a() As String = Split(LeggiKeyTabella(sSezione, sRecord, szPathFileUSR_Plasma), ",")
        ReDim Preserve a(24)
        If a(0) = "" Then
            For Each p In ArrayProcessi_Hyper
                nMax = Math.Max(nMax, CInt(Val(Mid(p, 2, 5))))
            Next
            a(0) = "H" & (nMax + 1)
        End If
        For i = 0 To 16
            a(i + 1) = MettiPunto(t(i).Text)
        Next
        ScriviRecordFileUSR_Hyper(sSezione, sRecord, Join(a, ","))
        MemorizzaListaProcessi_Hyper()
        LeggiFileTabelle_Hyper(False)
    End Sub

    Function VerificaEsistenzaRecordFAC_Hyper(ByRef szSezione As String, ByRef szRecord As String) As Boolean
        Return LeggiKeyTabella(szSezione, szRecord, szPathFileFAC_Plasma) <> ""
    End Function

    ''' <summary>The section and key of the active generator's selection.</summary>
    Public Sub GetSezioneFileUSR_Hyper(ByRef szSezione As String, ByRef szRecord As String)
        With ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1)
            szSezione = MettiPunto(.indexCorrente) & "_" & .indexTipoGas
            szRecord = "Spessore_" & MettiPunto(.indexSpessore)
        End With
    End Sub

    Public Sub ScriviRecordFileUSR_Hyper(ByVal szSezione As String, ByVal szChiave As String, ByVal szValore As String)
        ScriviKeyFileConfig(szSezione, szChiave, szValore, szPathFileUSR_Plasma)
    End Sub

    ''' <summary>Adds the element to the Item list of section szComboBOX of the user table and selects it.</summary>
    Public Sub AggiungiElementoAllaComboBoxAttiva_Hyper(ByVal szElemento As String, ByVal cbTemp As ComboBox)
        Dim sLista As String = LeggiKeyTabella(szComboBOX, "Item", szPathFileUSR_Plasma)
        ScriviRecordFileUSR_Hyper(szComboBOX, "Item", IIf(sLista = "", "", sLista & ",") & MettiPunto(szElemento))
        cbTemp.SelectedIndex = cbTemp.Items.Add(szElemento)
    End Sub

    ''' <summary>
    ''' Writes HYPERTHERM-&lt;torch&gt;.FAC and .USR in szPathFileExport: per material of the active
    ''' generator's torch, a header and one line per process.
    ''' </summary>
    Public Sub EsportaProcessi_Hyper()
        Dim nFunzH, nFile As Short, sSpessori() As String
        Dim sTorcia As String = ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).TipoTorcia
        For Each sTipo In {"FAC", "USR"}
            nFile = FreeFile()
            FileOpen(nFile, szPathFileExport & "\HYPERTHERM-" & sTorcia & "." & sTipo, OpenMode.Output)
            For Each m As String In frmPlasmaHyper1.cbMateriale(IndexGeneratoreAttuale).Items
                Dim sFile As String = PathTabella_Hyper(m, sTorcia, "." & LCase(sTipo))
                sSpessori = ListaItem_Hyper("Spessori", sFile)
                EsportaUnProcesso_Hyper(True, nFunzH, m, "", "", sSpessori, nFile, sFile)
                For Each c In ListaItem_Hyper("Correnti", sFile)
                    For Each g In ListaItem_Hyper("Tipi Di Gas", sFile)
                        EsportaUnProcesso_Hyper(False, nFunzH, m, c, g, sSpessori, nFile, sFile)
                    Next
                Next
                PrintLine(nFile, "")
            Next
            FileClose(nFile)
        Next
    End Sub

    Private Function CodiceGas_Hyper(ByVal sGas As String) As Short
        Dim i As Short
        For i = 0 To UBound(sCodiciGas)
            If sCodiciGas(i) = Trim(sGas) Then Return i
        Next
    End Function

    Private Function CaricaRecord_Hyper(ByVal sRecord As String, ByVal sFunzioneH As String, ByVal sTipoGas As String) As Boolean
        If Left(sRecord, 6) <> sFunzioneH Then Return False
        Dim a() As String = Split(sRecord, ","), i As Short
        ReDim Preserve a(17)
        With ArrayDatiDaInviareAiGeneratori
            For i = 0 To 16
                .Dati(i) = Val(a(i + 1) & "")
            Next
            ' "H35 & N2/N2": the plasma gas is the first of the part before "/", the shield gas the part after.
            If sTipoGas <> "" Then
                Dim g() As String = Split(sTipoGas & "/", "/")
                .Gas1 = CodiceGas_Hyper(Split(g(0), "&")(0))
                .Gas2 = CodiceGas_Hyper(g(1))
            End If
        End With
        Return True
    End Function

    ''' <summary>
    ''' Fills ArrayDatiDaInviareAiGeneratori with process sFunzioneH: H10/H20 from the oxy-fuel
    ''' table, any other from generator nGeneratore's table. A second digit 2 is a factory number
    ''' (CopiaFileFacInUsr turns H2 into H1 in the user table), so it is looked up in the FAC file.
    ''' </summary>
    Function CaricaTabellaDaFile_HyperOssitaglio(ByVal nGeneratore As Short, ByVal sFunzioneH As String) As Boolean
        Dim bFac As Boolean = Mid(sFunzioneH, 2, 1) = "2", sFile As String
        If Left(sFunzioneH, 3) = "H10" Or Left(sFunzioneH, 3) = "H20" Then
            sFile = My.Application.Info.DirectoryPath & "\DbOxyFuel\OxyFuel." & IIf(bFac, "FAC", "USR")
            For Each s In ListaItem_Hyper("Spessore", sFile)
                If CaricaRecord_Hyper(LeggiKeyTabella("Dati Spessori", "Spessore_" & s, sFile), sFunzioneH, "") Then Return True
            Next
        Else
            With ArrayGeneratori_Hyper(nGeneratore - 1)
                sFile = PathTabella_Hyper(.Materiale, .TipoTorcia, IIf(bFac, ".fac", ".usr"))
            End With
            For Each r In ListaRecord_Hyper(sFile)
                If CaricaRecord_Hyper(r(3), sFunzioneH, r(1)) Then Return True
            Next
        End If
    End Function

End Module
