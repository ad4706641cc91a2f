' Supports the OxyFuel cutting pages: it holds shared paths and lists, reads INI tables through
' GetPrivateProfileString, and feeds the form, a text export and the CNC. The export routine is
' called once with bIntestazione True to write the header, then once per table file to add one row
' per thickness found. The text-box helpers compare what the user types with the USR values,
' colour changed fields, and restore the factory (FAC) value on Esc. The send routines load a
' correction table, write it to the PLC float area and raise an H-function code. The list builder
' reads the first USR file in DbOxyFuel to fill the sorted process list.
Option Compare Text
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Module OssitaglioGenerali

    Public nPointOssitaglio As Point

    ' ---  Ossitaglio
    '
    Public Const OssiTaglioConfigFile As String = "OssiTaglio.ini"
    Public szConfigFilePathOssiTaglio As String

    Public szFileTabelle_OssiTaglio As String
    Public szPathFileUSR_OssiTaglio As String
    Public szPathFileFAC_OssiTaglio As String
    Public Const TxtFileOssiTaglio As String = "OssiTaglio.msg"
    Public szMsgFilePathOssiTaglio As String

    ' ---- Processi ----
    Public ArrayProcessi_OssiTaglio() As String
    ' -- Selezione spessore
    Public tListaSpessoriOssiTaglio As OSSITAGLIO_SPESSORI_LIST
    Structure OSSITAGLIO_SPESSORI_LIST
        Dim nIndexSpes As Short
        Dim sSpessoreValue() As String
        ''' <summary>
        ''' Gives sSpessoreValue 100 slots (0 to 99); it must be called before the array is indexed,
        ''' since a Structure field array starts as Nothing.
        ''' </summary>
        Sub Initialize()
            ReDim sSpessoreValue(99)
        End Sub
    End Structure

    ''' <summary>
    ''' nFunzH is ByRef and only ever incremented, so it keeps counting written rows across calls on
    ''' the same file.
    ''' </summary>
    Public Sub EsportaUnProcesso_OssiTaglio(ByRef bIntestazione As Boolean, ByRef nFunzH As Short, ByRef sSpessore() As String, ByRef FileNumber As Short, ByRef sFileName As String)
        Dim v, s, key, sSpes, sFunzName As String
        Dim i As Short
        Dim ret As Integer
        Dim s1, s2, s3, stmp1 As String

        Dim sSet As String = ""
        Dim sTipo As String = ""
        Dim sSpessoreIntest As String = ""


        ' ---- Table usr OxyFuel
        If bIntestazione = True Then

            ' --- Intestazione file
            PrintLine(FileNumber, "OxyFuel")
            PrintLine(FileNumber, VB6.Format(Now, "Long Date") + " " + VB6.Format(TimeOfDay, "Long Time"))
            PrintLine(FileNumber, "")
            LeggiRecordTesti("colSet", sSet, szMsgFilePathDorbeFen)
            LeggiRecordTesti("colTipo", sTipo, szMsgFilePathDorbeFen)
            LeggiRecordTesti("colSpessore", sSpessoreIntest, szMsgFilePathDorbeFen)

            ' The columns are 8, 10 and 20 characters wide; Mid$ assignment overwrites in place
            ' without growing the string, so a longer label is cut to the column width. For
            ' example, "Set" becomes "Set" plus five spaces.
            s1 = Space(8) : s2 = Space(10) : s3 = Space(20)
            stmp1 = Space(80)
            Mid$(s1, 1) = sSet
            Mid$(s2, 1) = sTipo
            Mid$(s3, 1) = sSpessoreIntest
            ' RTrim removes only the padding after the last column, so the earlier columns keep
            ' their fixed widths.
            v = RTrim(s1 & s2 & s3)
            PrintLine(FileNumber, v)
            stmp1 = New String("_"c, 80)
            PrintLine(FileNumber, stmp1)
        Else

            ' ====== Lettura Spessore =======
            i = 0
            ' Do...Loop Until checks the index after the body, so element 0 is always read before
            ' UBound is tested.
            Do
                v = ""
                sSpes = Space(256)
                s = "Dati Spessori"
                key = "Spessore_" + sSpessore(i)
                ' --- Visualizza con il punto
                key = MettiPunto(key)
                ret = GetPrivateProfileString(s, key, v, sSpes, 256, sFileName)
                ' The trimmed buffer loses its last character; a row is written only when some
                ' text remains.
                v = Left(Trim(sSpes), Len(Trim(sSpes)) - 1)
                If v <> "" Then

                    ' ---- Record table USR e FAC
                    ' - Set
                    s1 = Space(8) : s2 = Space(10) : s3 = Space(20)
                    ' The Set column takes the first six characters of the stored value, read
                    ' straight from the raw buffer.
                    v = VB.Mid$(sSpes, 1, 6)
                    Mid$(s1, 1) = Mid$(v, 1)
                    ' Any "USR" anywhere in the path marks the row as User; every other file is
                    ' labelled Factory.
                    If InStrRev(sFileName, "USR") <> 0 Then
                        Mid$(s2, 1) = "User"
                    Else
                        Mid$(s2, 1) = "Factory"
                    End If

                    ' - Spessore
                    Mid$(s3, 1) = sSpessore(i) + "mm"
                    v = RTrim(s1 & s2 & s3)
                    PrintLine(FileNumber, v)

                    ' File Function H 
                    nFunzH = nFunzH + 1
                End If
                i = i + 1
            Loop Until i > UBound(sSpessore)
        End If

    End Sub

    Public Sub CheckAndSetForeColor_OssiTaglio(ByRef txtBOX As TextBox, ByRef idText As Short)
        Dim txtStringa As String
        Dim bState As Boolean = False

        ' While a refresh is in progress, the fields are being filled by code, so the colour is
        ' left alone.
        If bAggiornamentoInCorso = True Then
            Exit Sub
        End If

        ' ----- Correzione per condizioni particolari
        If txtBOX.Text = "" Then
            ' An empty box counts as "0", so clearing a field whose stored value is zero is not
            ' marked as changed.
            txtStringa = "0"
        Else
            txtStringa = txtBOX.Text
        End If

        With ArrayDatiOssiTaglio.USR
            ' With Option Strict Off, the text is converted to a number for this comparison. For
            ' example, a stored value of 2.5 and a box reading "2.50" compare as equal.
            If CDbl(.Dati(idText)) <> txtStringa Then
                bState = True
            End If
        End With

        ' --- Modifica il Fore color
        SetForeColorDati(txtBOX, bState)

    End Sub

    Public Sub SettaForecolorDatiDefault_OssiTaglio()

        ' Resets the same thirteen fields that the Esc handler maps to FAC indexes 0 to 12.
        With frmOssiTaglio1
            SetForeColorDati(.txtVelocita, False)
            SetForeColorDati(.txtKerf, False)
            SetForeColorDati(.txtTempoDiRiscaldo, False)
            SetForeColorDati(.txtTempoDiPerforazione, False)
            SetForeColorDati(.txtPerforazioneSpegnimento, False)
            SetForeColorDati(.txtAccelerazioneInizio, False)
            SetForeColorDati(.txtPressioneOssigenoPilota, False)
            SetForeColorDati(.txtPressioneGasPilota, False)
            SetForeColorDati(.txtPressioneOssigenoRiscaldo, False)
            SetForeColorDati(.txtPressioneGasRiscaldo, False)
            SetForeColorDati(.txtPressioneMinOssigeno, False)
            SetForeColorDati(.txtPressioneMaxOssigeno, False)
            SetForeColorDati(.txtTempoPminPmax, False)
        End With

    End Sub

    ' ---- Nuovo: hyper 
    Public Sub InviaDatiA_Cnc_DaBottone_OssiTaglio(ByRef sFunzH As String)
        Dim x, iRet As Short
        Dim fX() As Double
        Dim nValueFloat
        Dim sTmp As String

        ' Only codes starting with "H10" or "H20" are sent. "H105" gives "H10" and passes, while
        ' "H30" drops through to the failure trace.
        sTmp = Mid(sFunzH, 1, 3)

        ' --- Laser in plasma
        If sTmp = "H10" OrElse sTmp = "H20" Then
            '
            ReDim fX((OssiTaglioWriteFloatNumeroU - 1))
            ' The object copy of the zeroed array sizes the buffer to OssiTaglioWriteFloatNumeroU
            ' entries. It is then filled from ArrayDatiDaInviareAiGeneratori.Dati after a
            ' successful load.
            nValueFloat = VB6.CopyArray(fX)
            ' --- Carica i dati di correzione 
            If CaricaTabellaDaFile_HyperOssitaglio(IN_TECNOLOGIA_DATI, sFunzH) Then
                ' -- Prepara array
                With ArrayDatiDaInviareAiGeneratori
                    For x = 0 To OssiTaglioWriteFloatNumeroU - 1
                        nValueFloat(x) = .Dati(x)
                    Next

                    ' ----- Scrtive tabella da inviare al cnc (reale posizione offset) 
                    iRet = -1
                    iRet = PlcArea.UFloatWrite(
                        OssiTaglioWriteFloatPrimaU,
                        nValueFloat,
                        OssiTaglioWriteFloatNumeroU)

                    ' Only a return of 1 counts as success. On any other value, error 1002 is set
                    ' only if no earlier error is pending, and the H handshake is skipped.
                    If iRet <> 1 Then
                        frmTrace1.ShowTrace("OssiTaglio: fallito UFloatWrite(): " + sFunzH)
                        If OUT_ERRORE_0 = 0 Then OUT_ERRORE_0 = 1002
                        Exit Sub
                    End If

                    ' --- Legge solo il primo argomento 
                    OUT_FUNZIONE_H = CInt(Mid(sFunzH, 2))
                    IN_FUNZIONE_H = 0

                End With
                Exit Sub
            End If
        End If

' This point is reached by falling through, either for an unsupported code or for a failed table
' load; both cases log the load failure.
FallitoFileLettura:
        ' ---- Non esegue la nuova lettura y 
        frmTrace1.ShowTrace("OssiTaglio: fallito CaricaTabellaDaFile(): " + sFunzH)

        If OUT_ERRORE_0 = 0 Then OUT_ERRORE_0 = 1002

    End Sub

    ' ---- Non usato
    Public Sub InviaDatiA_Cnc_DaPlc_OssiTaglio(ByRef sFunzH As String)
        Dim x, iRet As Short
        Dim fX() As Double
        Dim nValueFloat
        Dim sTmp As String

        ' Same flow as the button version, except that OUT_FUNZIONE_H and IN_FUNZIONE_H are never
        ' touched. After the write attempt, success or not, it leaves at the Exit Sub.
        sTmp = Mid(sFunzH, 1, 3)

        ' --- Laser in plasma
        If sTmp = "H10" OrElse sTmp = "H20" Then
            '
            ReDim fX((OssiTaglioWriteFloatNumeroU - 1))
            nValueFloat = VB6.CopyArray(fX)
            ' --- Carica i dati di correzione 
            If CaricaTabellaDaFile_HyperOssitaglio(IN_TECNOLOGIA_DATI, sFunzH) Then
                ' -- Prepara array
                With ArrayDatiDaInviareAiGeneratori
                    For x = 0 To OssiTaglioWriteFloatNumeroU - 1
                        nValueFloat(x) = .Dati(x)
                    Next

                    ' ----- Scrtive tabella da inviare al cnc (reale posizione offset) 
                    iRet = -1
                    iRet = PlcArea.UFloatWrite(
                        OssiTaglioWriteFloatPrimaU,
                        nValueFloat,
                        OssiTaglioWriteFloatNumeroU)

                    If iRet <> 1 Then
                        frmTrace1.ShowTrace("OssiTaglio: fallito UFloatWrite(): " + sFunzH)
                        If OUT_ERRORE_0 = 0 Then OUT_ERRORE_0 = 1002
                    End If

                End With
                Exit Sub
            End If
        End If

FallitoFileLettura:
        ' ---- Non esegue la nuova lettura y 
        frmTrace1.ShowTrace("OssiTaglio: fallito CaricaTabellaDaFile(): " + sFunzH)

        If OUT_ERRORE_0 = 0 Then OUT_ERRORE_0 = 1002

    End Sub

    ''' <summary>
    ''' Both keys come from the [Generale] section, with "00" and "12345" passed as defaults. Each
    ''' result keeps the trimmed buffer minus its final character.
    ''' </summary>
    Public Sub LeggiFileConfig_OssiTaglio()
        Dim ret As Integer
        Dim s, key, v As String

        ' --- Legge file ini
        ' --- Spessore lamiera 
        s = "Generale"
        key = "Spessore"
        v = Space(256)
        ret = GetPrivateProfileString(s, key, _
                                     "00", v, 256, _
                                     szConfigFilePathOssiTaglio)
        ' Only the thickness goes through AggiornaPunto; the H-function text is stored as read.
        ArrayOssiTaglio.ValueSpessore = _
        VB.Left(Trim(v), Len(Trim(v)) - 1)

        ' --- Visualizza con il punto
        ArrayOssiTaglio.ValueSpessore = _
                AggiornaPunto(ArrayOssiTaglio.ValueSpessore)


        ' Function H 
        key = "FunzioneH"
        v = Space(256)
        ret = GetPrivateProfileString(s, key, _
                                     "12345", v, 256, _
                                     szConfigFilePathOssiTaglio)
        ArrayOssiTaglio.FunzioneH = _
        VB.Left(Trim(v), Len(Trim(v)) - 1)

    End Sub

    Public Sub TxtFieldCharManage_OssiTaglio(ByRef KeyAscii As Short, ByRef txtBOX As TextBox)

        ' Setting KeyAscii to 0 swallows the keystroke, so the box stays read-only while editing
        ' is not permitted.
        If Not bPermettiModificaDati Then
            KeyAscii = 0
            Exit Sub
        End If
        ' ----- gestione punto doppio
        If Chr(KeyAscii) = SeparatoreDecimali Then
            ' --- punto doppio 
            If InStr(txtBOX.Text, SeparatoreDecimali) <> 0 Or _
            txtBOX.SelectionStart = 0 Then
                KeyAscii = 0
                Exit Sub
            End If
        End If

        ' Gestione del tasto ESC
        If KeyAscii = 27 Then
            With ArrayDatiOssiTaglio.FAC
                Select Case txtBOX.Name
                    Case "txtVelocita" : txtBOX.Text = .Dati(0)
                    Case "txtKerf" : txtBOX.Text = .Dati(1)
                    Case "txtTempoDiRiscaldo" : txtBOX.Text = .Dati(2)
                    Case "txtTempoDiPerforazione" : txtBOX.Text = .Dati(3)
                    Case "txtPerforazioneSpegnimento" : txtBOX.Text = .Dati(4)
                    Case "txtAccelerazioneInizio" : txtBOX.Text = .Dati(5)
                    Case "txtPressioneOssigenoPilota" : txtBOX.Text = .Dati(6)
                    Case "txtPressioneGasPilota" : txtBOX.Text = .Dati(7)
                    Case "txtPressioneOssigenoRiscaldo" : txtBOX.Text = .Dati(8)
                    Case "txtPressioneGasRiscaldo" : txtBOX.Text = .Dati(9)
                    Case "txtPressioneMinOssigeno" : txtBOX.Text = .Dati(10)
                    Case "txtPressioneMaxOssigeno" : txtBOX.Text = .Dati(11)
                    Case "txtTempoPminPmax" : txtBOX.Text = .Dati(12)
                End Select
            End With
        End If

        ' ----- Impostazione condizioni di uscita
        If KeyAscii <> 8 And Chr(KeyAscii) <> SeparatoreDecimali And (KeyAscii < Asc("0") Or KeyAscii > Asc("9")) Then
            KeyAscii = 0
        Else
        End If

    End Sub

    ' ---- Riemetto gli spessori nella lista
    Public Sub MemorizzaListaProcessi_OssiTaglio()
        Dim ret As Integer
        Dim s, key, strDir, Name, strRicerca, v, Value As String
        Dim ix As Short
        ' --- Variabili utilizzate per il sort
        Dim VarSortString As Object
        Dim sTmp() As String = {""}
        Dim i As Short

        ' The list starts as one empty element. If no USR file is found, it is left that way and
        ' ListaProcessi_OssiTaglio is not updated.
        i = 0
        ' --- Rialloca l'array 
        ReDim ArrayProcessi_OssiTaglio(i)


        ' --- Legge file ini
        strDir = My.Application.Info.DirectoryPath + "\DbOxyFuel\"

        ' --- Lee i primi files
        strRicerca = strDir + "*.USR"
        ' Dir is called only once, so only the first matching USR file is read.
        Name = Dir(strRicerca, FileAttribute.Normal)
        If Name <> "" And Name <> "." And Name <> ".." Then
            ' --- Esamina il tipo di file
            ' ----- Elabora il file 
            If (GetAttr(strDir + Name) And FileAttribute.Normal) = 0 Then
                ' ----- Spessore 
                s = "Spessore"
                ' [Spessore] Item holds a comma-separated list of thicknesses; each part is
                ' trimmed before it is used as a key.
                key = "Item"
                v = ""
                Value = Space(256)
                ret = GetPrivateProfileString(s, key, _
                             v, Value, 256, _
                             strDir + Name)
                If ret > 0 Then
                    ' --- Trimm
                    Value = Trim$(Value)
                    ' --- Elimina l'ultimo carattere 
                    Value = Mid$(Value, 1, Len(Value) - 1)

                    ' --- Separa i membri
                    '   --- Separa i valori agli slash
                    VarSortString = Split(Value, ",")

                    For ix = 0 To UBound(VarSortString)
                        VarSortString(ix) = Trim$(VarSortString(ix))    ' --- Trimmo tutto 
                    Next ix

                    ' ----- Lettura scansione spessore
                    For ix = 0 To UBound(VarSortString)

                        s = "Dati Spessori"
                        key = "Spessore_" & VarSortString(ix)
                        v = ""
                        Value = Space(256)
                        ret = GetPrivateProfileString(s, key, _
                                     v, Value, 256, _
                                     strDir + Name)
                        ' A thickness with no entry in [Dati Spessori] is skipped, and i advances
                        ' only for entries that are stored, so the array has no gaps.
                        If ret > 0 Then
                            ' --- Riallocate new array to ListaProcessi_Usr_FRA 
                            ReDim Preserve ArrayProcessi_OssiTaglio(i)
                            ' ----- Nuova modifica: visualizza solo spessore 
                            ' -- Esempio: D26003 - 60mm
                            v = Mid$(Value, 1, 6) + " - " & VarSortString(ix) & "mm"
                            ArrayProcessi_OssiTaglio(i) = v
                            '
                            i = i + 1
                        End If
                    Next

                End If

                ' ---- Ordina alfabeticamente
                SortString(ArrayProcessi_OssiTaglio, sTmp)
                ListaProcessi_OssiTaglio = VB6.CopyArray(sTmp)
            End If

        End If

    End Sub

End Module
