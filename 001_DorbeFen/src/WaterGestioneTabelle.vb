Option Compare Text
Option Strict Off
Option Explicit On
''' <summary>
''' Waterjet tables DbWaterJet\Db &lt;Materiale&gt;.FAC/.USR (INI form): [Materiale] ID_MATERIALE,
''' [Spessore] Item=t1,t2,... and [Dati Spessori] Spessore_&lt;t&gt;=H3xxxx,v1,...,v32 (H4xxxx in
''' the FAC). Dati(0) is the H code without the "H"; then 1 start type, 2 standard start, 3-6
''' dynamic piercing, 7-8 dwell times, 9 cutting pressure, 10 early off, 11 abrasive, 12-13 low
''' and high abrasive flow, 14 kerf, 15-19 speed, 20-24 speed on radius, 25-29 axis acceleration
''' (one per quality 1 to 5), 30 slow-down advance, 31 exit speed, 32 discharge wait.
''' WaterGenerali.vb is the other half of this module.
''' </summary>
Module WaterGestioneTabelle

    Public Structure DatiWaterJet
        Dim Dati() As Decimal
        Sub Initialize()
            ReDim Dati(32)
        End Sub
    End Structure

    Public Structure DATI_WATERJET_USR_FAC
        Dim USR As DatiWaterJet
        Dim FAC As DatiWaterJet
        Sub Initialize()
            USR.Initialize()
            FAC.Initialize()
        End Sub
    End Structure

    ''' <summary>
    ''' PLC permission bits of IN_ABILITAZIONI that guard the waterjet dialogs: the third one,
    ''' MODIFICA_DATI (&amp;H4), which the sibling dialogs of frmWaterJet test as BIT_IN_Chk(4).
    ''' </summary>
    Public Enum Password_Livello As Short
        Livello3 = &H4S
    End Enum

    ' Same fields as the oxy-fuel one.
    Public tArray_WaterJet As PARAMETRI_TECNOLOGIA
    Public tArrayDati_WaterJet As DATI_WATERJET_USR_FAC

    ''' <summary>
    ''' The value boxes of the screen and the Dati index of each; the last three follow the
    ''' current quality.
    ''' </summary>
    Private Function CampiWaterJet(ByRef n() As Short) As TextBox()
        Dim q As Short = tQualitaTaglio.nIndex - 1

        n = New Short() {9, 10, 12, 13, 14, 30, 31, 32, 15 + q, 20 + q, 25 + q}
        With frmWaterJet1
            Return {.txtPressioneDiTaglio, .txtAnticipoOff, .txtQuantitaAbrasivoBassa, .txtQuantitaAbrasivoAlta, .txtKerf,
                .txtAnticipoRallentamento, .txtVelocitaInUscita, .txtAttesaScarico, .txtVelocitaTaglio, .txtVelocitaSuRaggio, .txtAccelerazioneAssi}
        End With
    End Function

    ''' <summary>
    ''' Loads the thickness list of the current material (szPathFileUSR_WaterJet) and the records
    ''' of the current thickness, which falls back to the first one when it is not in the list.
    ''' The start type and abrasive follow the record, and FunzioneH is kept in WaterJet.ini.
    ''' </summary>
    Public Sub LeggiFileTabelle_WaterJet()
        RiempiArraySpessoriDisponibili_WaterJet(szPathFileUSR_WaterJet, tArray_WaterJet.ArraySpessori)
        With tListaSpessoriPerMateriale_WaterJet
            .sSpessoreValue = tArray_WaterJet.ArraySpessori.Clone()
            tArray_WaterJet.ValueSpessore = AggiornaPunto(tArray_WaterJet.ValueSpessore)
            .nIndexSpes = Math.Max(Array.IndexOf(.sSpessoreValue, tArray_WaterJet.ValueSpessore), 0)
            tArray_WaterJet.ValueSpessore = .sSpessoreValue(.nIndexSpes)
        End With

        RiempiArrayDati_WaterJet(True, True)

        With tArrayDati_WaterJet.USR
            tArray_WaterJet.FunzioneH = CStr(.Dati(0))
            tTipoInizioTaglio.nIndexMode = .Dati(1)
            tTipoInizioTaglio.tStandard.nIndex = .Dati(2)
            tTipoAbrasivo.nIndex = .Dati(11)
        End With
        ScriviKeyFileConfig("Generale", "FunzioneH", tArray_WaterJet.FunzioneH, szConfigFilePathWaterJet)
    End Sub

    ''' <summary>
    ''' Reads the record of the current thickness from the USR file into .USR and/or from the FAC
    ''' file into .FAC. A thickness with no factory record gets its user values as factory ones.
    ''' </summary>
    Public Sub RiempiArrayDati_WaterJet(ByRef bUsr As Boolean, ByRef bFac As Boolean)
        Dim sKey As String = "Spessore_" & MettiPunto(tArray_WaterJet.ValueSpessore)

        With tArrayDati_WaterJet
            If bUsr Then .USR.Dati(0) = Val(Mid(LeggiRecordDati(szPathFileUSR_WaterJet, sKey, .USR.Dati, 1), 2))
            If bFac Then
                .FAC.Dati(0) = Val(Mid(LeggiRecordDati(szPathFileFAC_WaterJet, sKey, .FAC.Dati, 1), 2))
                If .FAC.Dati(0) = 0 Then .FAC.Dati = .USR.Dati.Clone()
            End If
        End With
    End Sub

    ''' <summary>
    ''' The thicknesses of the Item list of szFile, largest first (SortCurrencyDOWN), with the
    ''' decimal separator of the screen.
    ''' </summary>
    Public Sub RiempiArraySpessoriDisponibili_WaterJet(ByRef szFile As String, ByRef sArrayOutput() As String)
        Dim sItem As String = LeggiKeyTabella("Spessore", "Item", szFile)
        Dim Arr(0) As Decimal
        Dim i As Short

        If sItem <> "" Then SortCurrencyDOWN(sItem, Arr)
        ReDim sArrayOutput(UBound(Arr))
        For i = 0 To UBound(Arr)
            sArrayOutput(i) = AggiornaPunto(CStr(Arr(i)))
        Next
    End Sub

    Public Sub VisualizzaArrayDatiUSR_WaterJet()
        Dim n() As Short = Nothing
        Dim t() As TextBox = CampiWaterJet(n)
        Dim sFormato() As String = {"0.000", "0.00", "0.000"}
        Dim bSav As Boolean = bAggiornamentoInCorso
        Dim i As Short

        ' Material and thickness are set by code here, so their change events must not save or
        ' reload the material.
        bAggiornamentoInCorso = True
        With frmWaterJet1
            .txtProcesso.Text = tArray_WaterJet.FunzioneH
            .txtMateriale.Text = tListaMateriali_WaterJet.sMaterialName(tListaMateriali_WaterJet.nIndexMat)
            .txtSpessore.Text = tArray_WaterJet.ValueSpessore
            .txtQualitaTaglio.Text = tQualitaTaglio.sQualitaTaglioText(tQualitaTaglio.nIndex)
            .txtTipoInizioTaglio.Text = tTipoInizioTaglio.sTipoInizioTaglio(tTipoInizioTaglio.nIndexMode)
            .txtAbrasivo.Text = tTipoAbrasivo.sTipoAbrasivoText(tTipoAbrasivo.nIndex)
        End With
        For i = 0 To UBound(t)
            t(i).Text = If(i < 8, CStr(tArrayDati_WaterJet.USR.Dati(n(i))), Format(tArrayDati_WaterJet.USR.Dati(n(i)), sFormato(i - 8)))
        Next
        bAggiornamentoInCorso = bSav
    End Sub

    ''' <summary>
    ''' Writes the values on the screen and the chosen start type and abrasive into the USR record
    ''' of the current thickness, then re-exports. The dialogs write Dati 3 to 8 and the speeds
    ''' directly. Nothing is saved when no record is loaded.
    ''' </summary>
    Public Sub SalvaProcessoAttuale_WaterJet()
        Dim n() As Short = Nothing
        Dim t() As TextBox = CampiWaterJet(n)
        Dim i As Short

        With tArrayDati_WaterJet.USR
            If .Dati(0) = 0 Then Exit Sub
            For i = 0 To UBound(t)
                .Dati(n(i)) = CDec(Val(MettiPunto((t(i).Text))))
            Next
            .Dati(1) = tTipoInizioTaglio.nIndexMode
            .Dati(2) = tTipoInizioTaglio.tStandard.nIndex
            .Dati(11) = tTipoAbrasivo.nIndex
            ScriviRecordFileUSR_WaterJet("Dati Spessori", "Spessore_" & MettiPunto(tArray_WaterJet.ValueSpessore), ComponiRecordDati("H" & CStr(.Dati(0)), .Dati, 1))
        End With
        EsportaProcessi_WaterJet()
    End Sub

    Public Sub ScriviRecordFileUSR_WaterJet(ByRef szSezione As String, ByRef szKey As String, ByRef szDato As String)
        ScriviKeyFileConfig(szSezione, szKey, szDato, szPathFileUSR_WaterJet)
    End Sub

    Public Function VerificaEsistenzaRecordFAC_WaterJet(ByRef szSezione As String, ByRef szRecord As String) As Boolean
        Return LeggiKeyTabella(szSezione, MettiPunto(szRecord), szPathFileFAC_WaterJet) <> ""
    End Function

    ''' <summary>
    ''' Writes WATERJET-USR and WATERJET-FAC in szPathFileExport, every material of
    ''' tListaMateriali_WaterJet, through EsportaUnProcesso_WaterJet.
    ''' </summary>
    Public Sub EsportaProcessi_WaterJet()
        Dim nFunzH As Integer
        Dim nFile, i As Short
        Dim sFile As String
        Dim sSpessori() As String = Nothing

        For Each sTipo As String In {"USR", "FAC"}
            nFile = FreeFile()
            FileOpen(nFile, szPathFileExport & "\WATERJET-" & sTipo, OpenMode.Output, OpenAccess.Write)
            EsportaUnProcesso_WaterJet(True, nFunzH, "WaterJet", sSpessori, nFile, "")
            With tListaMateriali_WaterJet
                For i = 0 To UBound(.sMaterialFile)
                    sFile = Left(.sMaterialFile(i), Len(.sMaterialFile(i)) - 3) & sTipo
                    RiempiArraySpessoriDisponibili_WaterJet(sFile, sSpessori)
                    EsportaUnProcesso_WaterJet(False, nFunzH, .sMaterialName(i), sSpessori, nFile, sFile)
                Next
            End With
            FileClose(nFile)
        Next
    End Sub

End Module
