Option Compare Text
Option Strict Off
Option Explicit On
''' <summary>
''' Oxy-fuel table of DbOxyFuel\OxyFuel.FAC/.USR (INI form): [Spessore] Item=t1,t2,... and
''' [Dati Spessori] Spessore_&lt;t&gt;=Hxxxxx,v0,...,v12. The 13 values are, in order: speed, kerf,
''' heating time, piercing time, pierce shut-off, start acceleration, pilot O2 and gas pressure,
''' heating O2 and gas pressure, min and max O2 pressure, Pmin to Pmax time. OssiTaglioGenerali.vb
''' is the other half of this module; the table helpers at the end also serve the waterjet module.
''' </summary>
Module OssitaglioGestioneTabelle

    ''' <summary>
    ''' Presente is YES/SI when the unit is enabled in DorbeFen.ini. FunzioneH is the H code of the
    ''' current process without the "H"; ValueSpessore is the current thickness.
    ''' </summary>
    Public Structure PARAMETRI_TECNOLOGIA
        Dim Presente As String
        Dim FunzioneH As String
        Dim ValueSpessore As String
        Dim ArraySpessori() As String
    End Structure

    Public Structure DATI_OSSITAGLIO
        Dim Dati() As Decimal
        Sub Initialize()
            ReDim Dati(12)
        End Sub
    End Structure

    Public Structure DATI_OSSITAGLIO_USR_FAC
        Dim USR As DATI_OSSITAGLIO
        Dim FAC As DATI_OSSITAGLIO
        Sub Initialize()
            USR.Initialize()
            FAC.Initialize()
        End Sub
    End Structure

    Public ArrayOssiTaglio As PARAMETRI_TECNOLOGIA
    Public ArrayDatiOssiTaglio As DATI_OSSITAGLIO_USR_FAC

    ''' <summary>
    ''' The 13 value boxes of the screen, in the order of Dati.
    ''' </summary>
    Private Function CampiOssiTaglio() As TextBox()
        With frmOssiTaglio1
            Return {.txtVelocita, .txtKerf, .txtTempoDiRiscaldo, .txtTempoDiPerforazione, .txtPerforazioneSpegnimento, .txtAccelerazioneInizio,
                .txtPressioneOssigenoPilota, .txtPressioneGasPilota, .txtPressioneOssigenoRiscaldo, .txtPressioneGasRiscaldo,
                .txtPressioneMinOssigeno, .txtPressioneMaxOssigeno, .txtTempoPminPmax}
        End With
    End Function

    ''' <summary>
    ''' Loads the record of the current thickness from the USR and FAC files (a thickness with no
    ''' factory record gets its user values as factory ones) and shows it. UpdateAll also rebuilds
    ''' the thickness combo and the process list from the USR file. A thickness that is not in the
    ''' list falls back to the first one.
    ''' </summary>
    Public Sub LeggiFileTabelle_OssiTaglio(ByRef UpdateAll As Boolean)
        Dim bSav As Boolean = bAggiornamentoInCorso
        Dim sKey, sH As String
        Dim i As Short

        ' The combo and txtProcesso are set by code here, so their change events must not reload.
        bAggiornamentoInCorso = True
        With ArrayOssiTaglio
            If UpdateAll Then
                .ArraySpessori = Split(LeggiKeyTabella("Spessore", "Item", szPathFileUSR_OssiTaglio), ",")
                For i = 0 To UBound(.ArraySpessori)
                    .ArraySpessori(i) = AggiornaPunto(Trim(.ArraySpessori(i)))
                Next
                frmOssiTaglio1.cbSpessore.Items.Clear()
                frmOssiTaglio1.cbSpessore.Items.AddRange(.ArraySpessori)
                MemorizzaListaProcessi_OssiTaglio()
            End If
            .ValueSpessore = AggiornaPunto(.ValueSpessore)
            If Array.IndexOf(.ArraySpessori, .ValueSpessore) < 0 Then .ValueSpessore = .ArraySpessori(0)
            frmOssiTaglio1.cbSpessore.SelectedIndex = Array.IndexOf(.ArraySpessori, .ValueSpessore)

            sKey = "Spessore_" & MettiPunto(.ValueSpessore)
            sH = LeggiRecordDati(szPathFileUSR_OssiTaglio, sKey, ArrayDatiOssiTaglio.USR.Dati, 0)
            If LeggiRecordDati(szPathFileFAC_OssiTaglio, sKey, ArrayDatiOssiTaglio.FAC.Dati, 0) = "" Then
                ArrayDatiOssiTaglio.FAC.Dati = ArrayDatiOssiTaglio.USR.Dati.Clone()
            End If
            .FunzioneH = Mid(sH, 2)
            ' Same text as the entries of the process list, e.g. "H10010 - 10mm".
            frmOssiTaglio1.txtProcesso.Text = sH & " - " & MettiPunto(.ValueSpessore) & "mm"
            ScriviKeyFileConfig("Generale", "FunzioneH", .FunzioneH, szConfigFilePathOssiTaglio)
        End With

        VisualizzaArrayDatiUSR_OssiTaglio()
        bAggiornamentoInCorso = bSav
    End Sub

    Public Sub VisualizzaArrayDatiUSR_OssiTaglio()
        Dim t() As TextBox = CampiOssiTaglio()
        Dim i As Short

        For i = 0 To UBound(t)
            t(i).Text = CStr(ArrayDatiOssiTaglio.USR.Dati(i))
        Next
        ' The boxes now equal the user values, which is what CheckAndSetForeColor_OssiTaglio
        ' compares with.
        SettaForecolorDatiDefault_OssiTaglio()
    End Sub

    ''' <summary>
    ''' Writes the values on the screen into the USR record of the current thickness, then
    ''' re-exports. Nothing is saved when no process is loaded.
    ''' </summary>
    Public Sub SalvaProcessoAttuale_OssiTaglio()
        Dim t() As TextBox = CampiOssiTaglio()
        Dim i As Short

        If ArrayOssiTaglio.FunzioneH = "" Then Exit Sub
        With ArrayDatiOssiTaglio.USR
            For i = 0 To UBound(t)
                .Dati(i) = CDec(Val(MettiPunto((t(i).Text))))
            Next
            ScriviRecordFileUSR_OssiTaglio("Dati Spessori", "Spessore_" & MettiPunto(ArrayOssiTaglio.ValueSpessore), ComponiRecordDati("H" & ArrayOssiTaglio.FunzioneH, .Dati, 0))
        End With
        SettaForecolorDatiDefault_OssiTaglio()
        EsportaProcessi_OssiTaglio()
    End Sub

    Public Sub ScriviRecordFileUSR_OssiTaglio(ByRef szSezione As String, ByRef szKey As String, ByRef szDato As String)
        ScriviKeyFileConfig(szSezione, szKey, szDato, szPathFileUSR_OssiTaglio)
    End Sub

    Public Sub RimuoviRecordDatiFileUSR_OssiTaglio(ByRef szSezione As String, ByRef szKey As String)
        WritePrivateProfileString(szSezione, szKey, Nothing, szPathFileUSR_OssiTaglio)
    End Sub

    ''' <summary>
    ''' True when the FAC file has the record. Callers pass either the key "Spessore_&lt;t&gt;" or
    ''' the process text "Hxxxxx - &lt;t&gt;mm" (with or without the "Spessore_" prefix); the
    ''' latter is turned into the key of its thickness.
    ''' </summary>
    Public Function VerificaEsistenzaRecordFAC_OssiTaglio(ByRef szSezione As String, ByRef szRecord As String) As Boolean
        Dim s As String = szRecord

        If InStr(s, " - ") > 0 Then s = "Spessore_" & Replace(Mid(s, InStr(s, " - ") + 3), "mm", "")
        Return LeggiKeyTabella(szSezione, MettiPunto(s), szPathFileFAC_OssiTaglio) <> ""
    End Function

    ''' <summary>
    ''' True when szValore is an element of the Item list of szSezione in the FAC file.
    ''' </summary>
    Public Function VerificaEsistenzaValoreFAC_OssiTaglio(ByRef szSezione As String, ByRef szValore As String) As Boolean
        For Each s As String In Split(LeggiKeyTabella(szSezione, "Item", szPathFileFAC_OssiTaglio), ",")
            If MettiPunto(Trim(s)) = MettiPunto(szValore) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' A thickness is in use while the USR file still holds a record for it.
    ''' </summary>
    Public Function VerificaSeValoreInUso_OssiTaglio(ByRef szValore As String) As Boolean
        Return LeggiKeyTabella("Dati Spessori", "Spessore_" & MettiPunto(szValore), szPathFileUSR_OssiTaglio) <> ""
    End Function

    ''' <summary>
    ''' Adds a thickness to the combo, to the list and to the USR file, with a copy of the values on
    ''' show. Its H code is the highest one plus 1, so the new process comes last in the sorted
    ''' process list, where butAggiungiElemento_Click picks it.
    ''' </summary>
    Public Sub AggiungiElementoAllaComboBoxAttiva_OssiTaglio(ByRef szElemento As String, ByRef cbCombo As ComboBox)
        Dim sItem As String = LeggiKeyTabella("Spessore", "Item", szPathFileUSR_OssiTaglio)
        Dim sH As String

        MemorizzaListaProcessi_OssiTaglio()
        sH = "H" & Format(Val(Mid(ListaProcessi_OssiTaglio(UBound(ListaProcessi_OssiTaglio)), 2, 5)) + 1, "00000")
        ScriviRecordFileUSR_OssiTaglio("Dati Spessori", "Spessore_" & MettiPunto(szElemento), ComponiRecordDati(sH, ArrayDatiOssiTaglio.USR.Dati, 0))
        ScriviRecordFileUSR_OssiTaglio("Spessore", "Item", sItem & "," & MettiPunto(szElemento))
        With ArrayOssiTaglio
            ReDim Preserve .ArraySpessori(UBound(.ArraySpessori) + 1)
            .ArraySpessori(UBound(.ArraySpessori)) = szElemento
        End With
        cbCombo.Items.Add(szElemento)
    End Sub

    ''' <summary>
    ''' Writes OXYFUEL-USR and OXYFUEL-FAC in szPathFileExport through EsportaUnProcesso_OssiTaglio.
    ''' </summary>
    Public Sub EsportaProcessi_OssiTaglio()
        Dim nFunzH, nFile, i As Short
        Dim sFile As String
        Dim sSpessori() As String

        For Each sTipo As String In {"USR", "FAC"}
            sFile = If(sTipo = "USR", szPathFileUSR_OssiTaglio, szPathFileFAC_OssiTaglio)
            sSpessori = Split(LeggiKeyTabella("Spessore", "Item", sFile), ",")
            For i = 0 To UBound(sSpessori)
                sSpessori(i) = Trim(sSpessori(i))
            Next
            nFile = FreeFile()
            FileOpen(nFile, szPathFileExport & "\OXYFUEL-" & sTipo, OpenMode.Output, OpenAccess.Write)
            EsportaUnProcesso_OssiTaglio(True, nFunzH, sSpessori, nFile, sFile)
            EsportaUnProcesso_OssiTaglio(False, nFunzH, sSpessori, nFile, sFile)
            FileClose(nFile)
        Next
    End Sub

    ' ---- Table helpers (oxy-fuel and waterjet)

    ''' <summary>
    ''' The value of a key, or "" when the key or the file is missing.
    ''' </summary>
    Public Function LeggiKeyTabella(ByVal sSezione As String, ByVal sKey As String, ByVal sFile As String) As String
        Dim s As String = Space(256)
        ' The call gives s a new value, so the count is taken first.
        Dim n As Integer = GetPrivateProfileString(sSezione, sKey, "", s, 256, sFile)
        Return Left(s, n)
    End Function

    ''' <summary>
    ''' Reads the record sKey of [Dati Spessori]: field i (from 1, values with ".") goes to
    ''' Dati(nPrimo + i - 1), the rest of Dati is zeroed. Returns field 0, the H code ("" if none).
    ''' </summary>
    Public Function LeggiRecordDati(ByVal sFile As String, ByVal sKey As String, ByRef Dati() As Decimal, ByVal nPrimo As Short) As String
        Dim v() As String = Split(LeggiKeyTabella("Dati Spessori", sKey, sFile), ",")

        Array.Clear(Dati, 0, Dati.Length)
        For i As Integer = 1 To Math.Min(UBound(v), UBound(Dati) - nPrimo + 1)
            Dati(nPrimo + i - 1) = CDec(Val(v(i)))
        Next
        Return Trim(v(0))
    End Function

    ''' <summary>
    ''' The record text: the H code, then Dati(nPrimo) to the last, written with ".".
    ''' </summary>
    Public Function ComponiRecordDati(ByVal sH As String, ByVal Dati() As Decimal, ByVal nPrimo As Short) As String
        For i As Integer = nPrimo To UBound(Dati)
            sH &= "," & MettiPunto(CStr(Dati(i)))
        Next
        Return sH
    End Function

End Module
