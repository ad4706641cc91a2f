' Converts a cutting-chart CSV in the program folder into a .FAC file in three passes. The first
' pass writes a temporary file in which each data record's number is replaced by a code built from
' its material. The second pass rewrites field 33 of every record using the resulting old-to-new
' number table, then deletes the temporary file. The third pass adds fixed trailing fields and
' moves the result back onto the .FAC name. The passes share SeparatoreCSV, the two number arrays
' and the txtProcessi counter, so they must run in this order. With Option Compare Text, the
' material names in Select Case match regardless of case.
Option Compare Text
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Class frmConvertCSV

	''' <summary>
	''' Left empty at the start of each conversion and set from the first line read, then reused by
	''' the two later passes.
	''' </summary>
	Public SeparatoreCSV As String
	''' <summary>
	''' Filled once at load and used by AggiornaPunto so that CDbl can parse numbers with the system
	''' decimal separator.
	''' </summary>
	Public SeparatoreDecimali As String
	
	''' <summary>
	''' Parallel to ArrayFunzioniH: entry i holds a record's original number, and the same index in
	''' the other array holds the code that replaced it.
	''' </summary>
	Public ArrayRecordNumber() As Integer
	Public ArrayFunzioniH() As Integer
	
	''' <summary>
	''' End stops the whole application at once, without further form events.
	''' </summary>
	Private Sub butEsci_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butEsci.Click
		End
	End Sub
	
	''' <summary>
	''' Runs on every activation, so the date and time on the status bar are refreshed each time the
	''' form regains focus.
	''' </summary>
	Private Sub frmConvertCSV_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		Dim sVersione As String
		
		'-----------------------------
		' Versione
		'-----------------------------
		sVersione = "5.0.0"
		
		stbConvCSV.Items(0).Text = "Versione: " & sVersione
		stbConvCSV.Items(1).Text = VB6.Format(Today, "Long Date") & " " & VB6.Format(Now, "Short Time")
		
	End Sub
	
	Private Sub frmConvertCSV_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		txtProcessi.Text = 0
		txtProcessi.Visible = True
		labProcFound.Visible = True
		
		' Must run before any inch/mm conversion, because AggiornaPunto writes SeparatoreDecimali
		' into numbers.
		Call GetSeparatoreDecimali(SeparatoreDecimali)

	End Sub
	
	Private Sub butConv_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butConv.Click
		
		Dim ris As MsgBoxResult
		Dim sFileDestinazione As String
		Dim sFileSorgente As String
		Dim sFileTMP As String
		
		txtProcessi.Visible = True
		labProcFound.Visible = True
		
		' All three files have fixed names in the executable's folder; the .TMP file is both a
		' scratch output and, at the end, the source of the final .FAC.
		sFileSorgente = My.Application.Info.DirectoryPath & "\KJ_CUTCHART.CSV"
		sFileTMP = My.Application.Info.DirectoryPath & "\KJ_CUTCHART.TMP"
        sFileDestinazione = My.Application.Info.DirectoryPath & "\KJ_CUTCHART.FAC"
		
		' Dir returns an empty string when no file matches, so conversion stops before anything is
		' opened.
		If Dir(sFileSorgente) = "" Then
            MsgBox("File non trovato:" & vbCrLf & vbCrLf & sFileSorgente, MsgBoxStyle.Exclamation, "ATTENZIONE")
            Exit Sub
		End If
		
		' An existing output is cleared of attributes before Kill, so a read-only file can still
		' be deleted.
		If Dir(sFileDestinazione) <> "" Then
            ris = MsgBox("File gia' esistente:" & vbCrLf & vbCrLf & sFileDestinazione & vbCrLf & vbCrLf & "sovrascrivo ?", MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, "ATTENZIONE")
			If ris = MsgBoxResult.Cancel Then
                Exit Sub
			Else
				SetAttr(sFileDestinazione, vbNormal)
				Kill(sFileDestinazione)
			End If
		End If
		
		' The counter also sizes the number arrays, so resetting it here makes the new run fill
		' them from index 0.
		txtProcessi.Text = 0
        Application.DoEvents()
		
        'converto file utilizzando la tabella uguale a Kjellberg
		If ConvertiFileCsvInTMP_Kjellberg(sFileSorgente, sFileTMP) = True Then
            'A questo punto sposto i numeri di marcatura calcolati dal file originale (sFileTMP) nel nuovo file
            AggiornaCampoMarcaturaInFAC_Kjellberg(sFileTMP, sFileDestinazione)
            ' The .TMP path goes in the first argument, so the finished file is built in .TMP and
            ' then renamed over .FAC.
            AppendeCampiAltezzaSpigolo(sFileTMP, sFileDestinazione)
		End If
		
	End Sub
	
	''' <summary>
	''' Reads the .FAC, writes each record with extra fields into the .TMP path, then replaces the
	''' .FAC with it.
	''' </summary>
	Public Sub AppendeCampiAltezzaSpigolo(ByRef sFileDstTMP As String, ByRef sFileSrcFAC As String)
        Dim tlnDst As Integer
        Dim tlnSrc As Integer

        Dim nMaxElem As Integer
        Dim asString() As String

        'Leggo il file dove ho eseguito la lookup

        tlnSrc = FreeFile()
        ' Nothing is opened between these two calls, so both return the same number; the numbers
        ' actually used are taken again just before each FileOpen.
        tlnDst = FreeFile()

        txtProcessi.Text = 0

        'apro il file TMP in modalita' Output
        tlnDst = FreeFile()
        FileOpen(tlnDst, sFileDstTMP, OpenMode.Output, OpenAccess.Write)

        'apro il file da leggere
        tlnSrc = FreeFile()
        FileOpen(tlnSrc, sFileSrcFAC, OpenMode.Input)

        'creo il nuovo record e lo accodo al file in output
        Dim riga As String
        Do While Not EOF(tlnSrc)

            riga = LineInput(tlnSrc)
            asString = Split(riga, SeparatoreCSV)

            ' Lines whose first field is empty or not numeric, such as headers, are copied
            ' unchanged.
            If asString(0) = "" Then
                PrintLine(tlnDst, riga)
            ElseIf Not IsNumeric(asString(0)) Then
                PrintLine(tlnDst, riga)
            Else
                nMaxElem = UBound(asString)

                ' A record of 45 fields grows to 49. Fields 41–44 move to 42–45, "Nein" goes into
                ' 41, and nMaxElem becomes 45, so the three new values land in 46–48.
                If nMaxElem = 44 Then
                    ReDim Preserve asString(UBound(asString) + 4)
                    asString(45) = asString(44)
                    asString(44) = asString(43)
                    asString(43) = asString(42)
                    asString(42) = asString(41)

                    asString(41) = "Nein"
                    nMaxElem = nMaxElem + 1
                Else
                    ' Any other field count gets only the three values at the end; for example, 40
                    ' fields become 43, with the new values in fields 40–42.
                    ReDim Preserve asString(UBound(asString) + 3)
                End If
                'solo nel caso in cui sia possibile l'inserimento, valorizzo i nuovi campi
                asString(nMaxElem + 1) = "0.3"
                asString(nMaxElem + 2) = "0.5"
                asString(nMaxElem + 3) = "80"

                txtProcessi.Text = (CDbl(txtProcessi.Text) + 1)

                riga = Join(asString, SeparatoreCSV)

                PrintLine(tlnDst, riga)
                Application.DoEvents()
            End If
        Loop

        'chiudo file appena letto
        FileClose(tlnSrc)

        'chiudo file di output
        FileClose(tlnDst)

        ' The source is deleted before Rename, because Rename fails if the target name already
        ' exists.
        SetAttr(sFileSrcFAC, vbNormal)
        Kill(sFileSrcFAC)

        Rename(sFileDstTMP, sFileSrcFAC)

    End Sub
    'FINE AppendeCampiAltezzaSpigolo
	
	Function ConvertiFileCsvInTMP_Kjellberg(ByRef sFileSrcCSV As String, ByRef sFileDstTMP As String) As Object
        ' Pass one. Once a numeric record has been seen, later lines with an empty first field are
        ' dropped instead of copied.
        Dim bCheckForElementFound As Boolean ' controlla se l'elemento e' trovato
        bCheckForElementFound = False

        Dim ritorno As Boolean
        Dim tlnDst As Integer
        Dim tlnSrc As Integer
        Dim asString() As String

        SeparatoreCSV = ""

        Dim nPROZENTCount_AlMg3 As Integer
        Dim nPROZENTCount_St12 As Integer
        Dim nPROZENTCount_St37 As Integer
        Dim nPROZENTCount_CrNi As Integer
        Dim nPROZENTCount_CrNiTi As Integer
        Dim nPROZENTCount_S235 As Integer
        Dim nPROZENTCount As Integer

        nPROZENTCount_AlMg3 = 0
        nPROZENTCount_St12 = 0
        nPROZENTCount_St37 = 0
        nPROZENTCount_CrNi = 0
        nPROZENTCount_CrNiTi = 0
        nPROZENTCount_S235 = 0
        nPROZENTCount = 0

        'apro il file da leggere
        tlnSrc = FreeFile()
        FileOpen(tlnSrc, sFileSrcCSV, OpenMode.Input)

        'apro il file TMP in modalita' Output
        tlnDst = FreeFile()
        FileOpen(tlnDst, sFileDstTMP, OpenMode.Output, OpenAccess.Write)

        'creo il nuovo record e lo accodo al file in output
        Dim riga As String
        Try
        Do While Not EOF(tlnSrc)

            riga = LineInput(tlnSrc)


            If SeparatoreCSV = "" Then
                ' The separator is taken as the second character of the first line. For example, a
                ' first line starting with "1;" gives ";". This assumes the first field of that
                ' line is one character long.
                SeparatoreCSV = Mid(riga, 2, 1)
            End If


            asString = Split(riga, SeparatoreCSV)

            If asString(0) = "" Then
                If bCheckForElementFound Then
                Else
                    PrintLine(tlnDst, riga)
                End If
            ElseIf Not IsNumeric(asString(0)) Then
                PrintLine(tlnDst, riga)
            Else
                bCheckForElementFound = True
                Dim value As String = asString(0)
                Dim Descrizione As String = asString(1)
                Dim d1 As Integer
                ' Each material has its own base code and counter. The first "1.0330 St12" record
                ' gets 22000 and the second 22001; a later AlMg3 record still starts at 21000.
                Select Case Descrizione
                    Case "3.3535 AlMg3"
                        d1 = 21000 + nPROZENTCount_AlMg3
                        nPROZENTCount_AlMg3 = nPROZENTCount_AlMg3 + 1
                    Case "1.0330 St12"
                        d1 = 22000 + nPROZENTCount_St12
                        nPROZENTCount_St12 = nPROZENTCount_St12 + 1
                    Case "1.0037 St37"
                        d1 = 23000 + nPROZENTCount_St37
                        nPROZENTCount_St37 = nPROZENTCount_St37 + 1
                    Case "1.4301 CrNi"
                        d1 = 24000 + nPROZENTCount_CrNi
                        nPROZENTCount_CrNi = nPROZENTCount_CrNi + 1
                    Case "1.4571 CrNiTi"
                        d1 = 25000 + nPROZENTCount_CrNiTi
                        nPROZENTCount_CrNiTi = nPROZENTCount_CrNiTi + 1
                    Case "1.0037 S235"
                        d1 = 26000 + nPROZENTCount_S235
                        nPROZENTCount_S235 = nPROZENTCount_S235 + 1
                    Case Else
                        MsgBox("Materiale non gestito:" & vbCrLf & vbCrLf & asString(1), MsgBoxStyle.Exclamation, "ATTENZIONE")
                        ritorno = False
                        ' The jump skips the line that sets ritorno to True, so the function
                        ' returns False after both files are closed. Records already written stay
                        ' in the .TMP file.
                        GoTo ChiudiFile
                End Select

                txtProcessi.Text = (CDbl(txtProcessi.Text) + 1)

                ' Both arrays are resized to the new count, which leaves one extra trailing slot
                ' holding 0. The current record is stored at count−1.
                ReDim Preserve ArrayRecordNumber(CInt(txtProcessi.Text))
                ReDim Preserve ArrayFunzioniH(CInt(txtProcessi.Text))

                ArrayRecordNumber(CInt(txtProcessi.Text) - 1) = CInt(value)
                ArrayFunzioniH(CInt(txtProcessi.Text) - 1) = d1

                asString(0) = d1
                riga = Join(asString, SeparatoreCSV)
                PrintLine(tlnDst, riga)

                Application.DoEvents()
            End If

        Loop


        ritorno = True
        Catch
            FileClose(tlnSrc)
            FileClose(tlnDst)
            ' The files are closed before the error is passed on, so a later run can reopen them.
            Throw
        End Try

ChiudiFile:
        'chiudo file appena letto
        FileClose(tlnSrc)

        'chiudo file di output
        FileClose(tlnDst)

        ' The Boolean is returned as Object; the caller compares it with True.
        ConvertiFileCsvInTMP_Kjellberg = ritorno

    End Function
	
    ''' <summary>
    ''' Pass two. It copies the .TMP file into the .FAC and, for each numeric record, maps field 33
    ''' from an original record number to its new code. Records need at least 34 fields.
    ''' </summary>
    Sub AggiornaCampoMarcaturaInFAC_Kjellberg(ByRef sFileSrcTMP As String, ByRef sFileDstFAC As String)
        Dim tlnDst As Integer
        Dim tlnSrc As Integer
        Dim asString() As String
        Dim i As Integer

        'apro il file da leggere
        tlnSrc = FreeFile()
        tlnDst = FreeFile()

        txtProcessi.Text = 0

        'apro il file TMP in modalita' Input
        tlnSrc = FreeFile()
        FileOpen(tlnSrc, sFileSrcTMP, OpenMode.Input)

        'apro il file FAC in modalita' Output

        tlnDst = FreeFile()
        FileOpen(tlnDst, sFileDstFAC, OpenMode.Output, OpenAccess.Write)

        'leggo i numeri di marcatura dal file TMP
        Dim riga As String

        Try
        Do While Not EOF(tlnSrc)
            riga = LineInput(tlnSrc)


            asString = Split(riga, SeparatoreCSV)

            If asString(0) = "" Then
                PrintLine(tlnDst, riga)
            ElseIf Not IsNumeric(asString(0)) Then
                PrintLine(tlnDst, riga)
            Else
                ' Field 33 is compared as a number with each original record number, and the first
                ' match is replaced. For example, "7" becomes 23002 if record 7 was the third St37
                ' record. A value matching nothing stays unchanged, and 0 matches the trailing
                ' zero slot and stays 0.
                If asString(33) <> "" Then
                    For i = 0 To UBound(ArrayRecordNumber)
                        If CDbl(asString(33)) = ArrayRecordNumber(i) Then
                            asString(33) = ArrayFunzioniH(i)
                            Exit For
                        End If
                    Next
                End If

                txtProcessi.Text = (CDbl(txtProcessi.Text) + 1)

                riga = Join(asString, SeparatoreCSV)
                PrintLine(tlnDst, riga)
                Application.DoEvents()
            End If
        Loop
        Finally
        'chiudo file appena letto
        FileClose(tlnSrc)

        'chiudo file di output
        FileClose(tlnDst)
        End Try

        ' The .TMP file is removed here; AppendeCampiAltezzaSpigolo then reuses its name as
        ' output.
        SetAttr(sFileSrcTMP, vbNormal)
        Kill(sFileSrcTMP)

    End Sub
	
	
    ''' <summary>
    ''' nDec values 0 to 3 choose that many decimals, and any other value leaves the pattern empty.
    ''' AggiornaPunto first adapts the separator, so "1.5" with nDec 1 gives 38.1.
    ''' </summary>
    Function InchToMm(ByRef sInch As String, ByRef nDec As Short) As String
        Dim valore As String
        Dim decimali As String
        decimali = ""
        Select Case nDec
            Case 0
                decimali = "0"
            Case 1
                decimali = "0.0"
            Case 2
                decimali = "0.00"
            Case 3
                decimali = "0.000"
        End Select


        valore = VB6.Format((CDbl(Me.AggiornaPunto(sInch)) * 25.4), decimali)
        InchToMm = valore
    End Function
	
	
    ''' <summary>
    ''' The input goes straight to CDbl without AggiornaPunto, so it must already use the system
    ''' decimal separator. For example, 50.8 with nDec 2 gives 2.00.
    ''' </summary>
    Function MmToInch(ByRef sMm As String, ByRef nDec As Short) As String
        Dim vz As String
        Dim valore As String
        Dim decimali As String
        decimali = ""
        Select Case nDec
            Case 0
                decimali = "0"
            Case 1
                decimali = "0.0"
            Case 2
                decimali = "0.00"
            Case 3
                decimali = "0.000"
        End Select

        vz = VB6.Format((CDbl(sMm) / 25.4), decimali)

        MmToInch = vz
    End Function
	
    ''' <summary>
    ''' Only one character is changed: the first "." if present, otherwise the first ",". In
    ''' "1.234,5" only the dot is replaced.
    ''' </summary>
    Function AggiornaPunto(ByRef sNumero As String) As String

        Dim vz As String
        Dim replace2 As Short

        vz = sNumero
        replace2 = InStr(vz, ".")
        If replace2 <> 0 Then
            Mid(vz, replace2) = SeparatoreDecimali
        Else
            replace2 = InStr(vz, ",")
            If replace2 <> 0 Then Mid(vz, replace2) = SeparatoreDecimali
        End If

        AggiornaPunto = vz

    End Function

    ''' <summary>
    ''' Replaces only the first comma with a dot; any further commas stay.
    ''' </summary>
    Function MettiPunto(ByRef sNumero As String) As String

        Dim vz As String
        Dim i As Short
        vz = sNumero

        i = InStr(vz, ",")
        If i <> 0 Then Mid(vz, i) = "."

        MettiPunto = vz

    End Function
	
    ''' <summary>
    ''' Reads the sDecimal value under Control Panel\International through GetKeyValue and returns
    ''' it through the ByRef argument.
    ''' </summary>
    Sub GetSeparatoreDecimali(ByRef Separatore As String)
        Dim bRicerca As Boolean
        Dim sKey As String
        Dim lBaseKey As Integer
        Dim sValue As String

        ' definisco variabili comuni per funzioni di ricerca registry
        lBaseKey = &H80000001

        ' definisco la chiave di ricerca
        sKey = "Control Panel\International"

        sValue = ""
        '-- cerco il separatore decimale
        bRicerca = GetKeyValue(lBaseKey, sKey, "sDecimal", sValue)

        'ho trovato il gruppo
        If bRicerca Then
            Separatore = sValue
        Else
            ' A comma is used whenever the lookup reports failure.
            Separatore = ","
        End If

    End Sub
	
	
End Class
