' Converts XPR_CUTCHART.CSV in the program folder into XPR_CUTCHART.FAC. Each cut record gets an H
' function code chosen by its material, and two fixed fields are appended. The Convert button runs
' a fixed chain: CambiaSeparatoreDecimali rewrites the CSV in place and sets SeparatoreCSV,
' ConvertiFileCsvInTMP_HyperXPR writes XPR_CUTCHART.TMP, AppendeCampiHCS turns the TMP into the
' FAC and deletes it, and CambiaSeparatore swaps the field separator for commas. All steps reuse
' one TMP path, so they must run in that order. Option Compare Text makes string comparisons,
' including the material names, ignore case.
Option Compare Text
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
'
' Si presume che il file sorgente : XPR_CUTCHART.CSV
' e` generato pulendo le % dall'ultima operazione:
' Pulisci % - Run Percentages
'
Friend Class frmConvertCSV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field separator, taken from the 13th character of the first line. Both
    ''' CambiaSeparatoreDecimali and the conversion clear it and read it again, and the later steps
    ''' split and join with whatever it holds.
    ''' </summary>
    Public SeparatoreCSV As String
    ''' <summary>
    ''' Decimal separator from the system settings, filled at load and written by AggiornaPunto in
    ''' place of a dot or comma.
    ''' </summary>
    Public SeparatoreDecimali As String
    Public ArrayRecordNumber() As Integer
    ''' <summary>
    ''' H codes in the order the records were converted: index 0 holds the first. The array grows by
    ''' one per record and keeps one spare slot at the end.
    ''' </summary>
    Public ArrayFunzioniH() As Integer

    ''' <summary>
    ''' End stops the application at once, without running the form's closing events.
    ''' </summary>
    Private Sub butEsci_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butEsci.Click
        End
    End Sub


    ''' <summary>
    ''' Runs on every activation, so panel 1 shows the date and time of the last activation, not the
    ''' current time.
    ''' </summary>
    Private Sub frmConvertCSV_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        Dim Versione As String = "7.0.0"

        stbConvCSV.Items(0).Text = "Versione: " & Versione
        stbConvCSV.Items(1).Text = VB6.Format(Today, "Long Date") & " " & VB6.Format(Now, "Short Time")
    End Sub

    Private Sub frmConvertCSV_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'visualizza da prg
        txtProcessi.Text = 0
        txtProcessi.Visible = True
        labProcFound.Visible = True

        ' Read once at load, so a change to the system decimal setting needs a restart.
        GetSeparatoreDecimali(SeparatoreDecimali)
    End Sub

    Private Sub butConv_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butConv.Click
        Dim nRet As MsgBoxResult
        Dim sFileCSV As String
        Dim sFileTMP As String
        Dim sFileFAC As String
        Dim sFileTMP1 As String

        Me.txtProcessi.Visible = True
        Me.labProcFound.Visible = True

        sFileCSV = My.Application.Info.DirectoryPath & "\XPR_CUTCHART.CSV"
        sFileTMP = My.Application.Info.DirectoryPath & "\XPR_CUTCHART.TMP"
        ' The TMP path is used by three steps in turn: each one creates the file and then deletes
        ' or renames it before the next step starts.
        sFileTMP1 = sFileTMP
        sFileFAC = My.Application.Info.DirectoryPath & "\XPR_CUTCHART.FAC"

        ' Dir returns an empty string when the file does not exist.
        If Dir(sFileCSV, FileAttribute.Normal) = "" Then
            MsgBox("File non trovato:" & vbCrLf & vbCrLf & sFileCSV, CType(MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, MsgBoxStyle), "ATTENZIONE")
            Exit Sub
        End If

        'controlla destinazione file cutchart vc
        If Dir(sFileFAC, FileAttribute.Normal) <> "" Then
            'File gia' esistente
            nRet = MsgBox("File gia' esistente:" & vbCrLf & vbCrLf & sFileFAC & vbCrLf & vbCrLf & "sovrascrivo ?", CType(MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question, MsgBoxStyle), "ATTENZIONE")
            ' Cancel leaves both files untouched. Otherwise the attribute is reset first, so a
            ' read-only FAC does not block Kill.
            If nRet = MsgBoxResult.Cancel Then Exit Sub
            SetAttr(sFileFAC, FileAttribute.Normal)
            Kill(sFileFAC)
        End If

        'inizializza contatore visibile programma
        Me.txtProcessi.Text = 0
        ' Lets the form repaint the counter reset to 0 before the long file work starts.
        Windows.Forms.Application.DoEvents()
        ' This rewrites XPR_CUTCHART.CSV in place, turning every decimal comma into a dot (a
        ' source separated by commas keeps them), before conversion reads it. Running the program
        ' again works on the already rewritten file.
        CambiaSeparatoreDecimali(sFileCSV, sFileTMP1)
        'converte separatore da ; a ,

        With Me
            ' A False result (an unhandled material) skips both later steps, so no FAC is written.
            If ConvertiFileCsvInTMP_HyperXPR(sFileCSV, sFileTMP) = True Then
                AppendeCampiHCS(sFileFAC, sFileTMP1)
                ' When the separator is already a comma, the FAC is final as written.
                If SeparatoreCSV <> "," Then CambiaSeparatore(sFileFAC, sFileTMP1)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Builds the FAC line by line from the TMP by adding the fields 0.3 and 0.5 at the end. The
    ''' TMP is deleted afterwards so CambiaSeparatore can reuse the path.
    ''' </summary>
    Public Sub AppendeCampiHCS(ByRef sFileDstFAC As String, ByRef sFileSrcTMP As String)

        Dim AR As Integer
        Dim ContaCampi As Integer
        Dim nCampi As Integer
        Dim sTemp() As String
        Dim sLineo As String
        Dim sLineoMod As String
        Dim sLineoModP As String
        Dim lLen As Short

        'File di input
        AR = FreeFile()

        'File in uscita:FAC con meno 5
        ContaCampi = FreeFile()
        ContaCampi = FreeFile()
        FileOpen(ContaCampi, sFileDstFAC, OpenMode.Output, OpenAccess.Write, OpenShare.Default)

        ' apro sorgente
        AR = FreeFile()
        FileOpen(AR, sFileSrcTMP, OpenMode.Input, OpenAccess.Default, OpenShare.Default)

        Do While Not EOF(AR)
            sLineo = LineInput(AR)
            lLen = Len(sLineo)
            ' Only a trailing semicolon is stripped, whatever the separator. This way "21000;a;b;"
            ' becomes "21000;a;b;0.3;0.5" rather than getting an empty field before the new ones.
            If Mid(sLineo, lLen, 1) = ";" Then
                sLineoModP = Mid(sLineo, 1, lLen - 1)
                sLineo = sLineoModP
            End If
            sTemp = Split(sLineo, SeparatoreCSV, , CompareMethod.Text)

            'Determina il numero di campi(- 1)
            nCampi = UBound(sTemp)

            ''appende due campi
            ReDim Preserve sTemp(UBound(sTemp) + 2)
            sTemp(nCampi + 1) = "0.3"
            sTemp(nCampi + 2) = "0.5"
            sLineo = Join(sTemp, SeparatoreCSV)

            PrintLine(ContaCampi, sLineo)
            System.Windows.Forms.Application.DoEvents()
        Loop

        FileClose(AR)
        FileClose(ContaCampi)
        SetAttr(sFileSrcTMP, FileAttribute.Normal)
        Kill(sFileSrcTMP)
    End Sub

    ''' <summary>
    ''' Copies the file with every comma turned into a dot unless commas are the field separator,
    ''' then puts the copy in place of the source. For example, "12,5;3" with separator ";" becomes
    ''' "12.5;3".
    ''' </summary>
    Public Sub CambiaSeparatoreDecimali(ByRef sFileSrc As String, ByRef sFileDst As String)
        Dim AR, AW, ContaCampi As Integer
        Dim i, lLen As Short
        Dim sLineo As String

        AR = FreeFile()
        AW = FreeFile()

        'File di input
        AR = FreeFile()
        FileOpen(AR, sFileSrc, OpenMode.Input, OpenAccess.Default, OpenShare.Default)

        'Apre file di cambio separatore 
        AW = FreeFile()
        FileOpen(AW, sFileDst, OpenMode.Output, OpenAccess.Write, OpenShare.Default)

        ' The field separator is the 13th character of the first line, as the conversion reads it:
        ' commas become dots only when they are not the field separator.
        SeparatoreCSV = ""
        Do While Not EOF(AR)
            sLineo = LineInput(AR)
            If SeparatoreCSV = "" Then SeparatoreCSV = Mid(sLineo, 13, 1)
            lLen = Len(sLineo)
            For ContaCampi = 1 To lLen
                If Mid(sLineo, ContaCampi, 1) = "," And SeparatoreCSV <> "," Then Mid(sLineo, ContaCampi, 1) = "."
            Next

            PrintLine(AW, sLineo)

        Loop

        FileClose(AR)
        FileClose(AW)
        ' The source is deleted and the copy takes its name, so the caller keeps using the
        ' original path.
        Kill(sFileSrc)
        Rename(sFileDst, sFileSrc)

    End Sub

    ''' <summary>
    ''' Replaces every SeparatoreCSV character with a comma, including any inside field text, then
    ''' renames the copy over the source. For example, "21000;a;0.3" becomes "21000,a,0.3".
    ''' </summary>
    Public Sub CambiaSeparatore(ByRef sFileSrc As String, ByRef sFileDst As String)
        Dim AR, AW, ContaCampi As Integer
        Dim i, lLen As Short
        Dim sLineo As String

        AR = FreeFile()
        AW = FreeFile()

        'File di input
        AR = FreeFile()
        FileOpen(AR, sFileSrc, OpenMode.Input, OpenAccess.Default, OpenShare.Default)

        'Apre file di cambio separatore 
        AW = FreeFile()
        FileOpen(AW, sFileDst, OpenMode.Output, OpenAccess.Write, OpenShare.Default)

        Do While Not EOF(AR)
            sLineo = LineInput(AR)
            lLen = Len(sLineo)
            For ContaCampi = 1 To lLen
                If Mid(sLineo, ContaCampi, 1) = SeparatoreCSV Then Mid(sLineo, ContaCampi, 1) = ","
            Next

            PrintLine(AW, sLineo)

        Loop

        FileClose(AR)
        FileClose(AW)
        Kill(sFileSrc)
        Rename(sFileDst, sFileSrc)

    End Sub

    ''' <summary>
    ''' Writes one TMP line per CSV record, adding a new first column: FFFFF for marker rows, or an
    ''' H code for cut rows. It returns True only when the whole file has been read.
    ''' </summary>
    Public Function ConvertiFileCsvInTMP_HyperXPR(ByRef sFileSrcCSV As String, ByRef sFileDstTMP As String) As Boolean
        'funzione esportata da converticsv

        Dim sTemp() As String

        Dim AR, AW As Integer
        Dim i As Integer
        Dim lLen As Integer
        Dim sLineo As String
        Dim sLineoMod As String
        Dim sInchValue As String
        Dim sMmValue As String
        Dim ret As Boolean
        Dim le, la, ss As Integer
        Dim nFunzioneH As Integer
        Dim bRet As Boolean
        Dim bRetF As Boolean
        Dim sMaterial As String


        ConvertiFileCsvInTMP_HyperXPR = False

        Dim bInizio As Boolean
        Dim lForati, lTranciaLuce As Integer
        Dim lLuceNow As Integer

        bInizio = True

        SeparatoreCSV = ""
        bRet = False
        nFunzioneH = 0
        la = 0
        ss = 0
        le = 0

        'valore di partenza contatore funzioni
        lLuceNow = 0


        AR = FreeFile()
        FileOpen(AR, sFileSrcCSV, OpenMode.Input, OpenAccess.Default, OpenShare.Default)

        AW = FreeFile()
        FileOpen(AW, sFileDstTMP, OpenMode.Output, OpenAccess.Write, OpenShare.Default)

        ' The first line only supplies the separator and the second is skipped. Neither is copied
        ' to the TMP.
        sLineo = LineInput(AR)
        If SeparatoreCSV = "" Then SeparatoreCSV = Mid(sLineo, 13, 1)
        sLineo = LineInput(AR)

        ret = True

        Try
        Do While Not EOF(AR)
            sLineo = LineInput(AR)
            sTemp = Split(sLineo, SeparatoreCSV, , CompareMethod.Text)

            ' A fourth field containing Mark marks a marker row. It is copied with FFFFF in front
            ' and does not advance any counter.
            If InStr(sTemp(3), "Mark", CompareMethod.Text) Then
                'trovo mark,lo cancello

                sLineo = Join(sTemp, SeparatoreCSV)
                sLineoMod = "FFFFF" & SeparatoreCSV & sLineo
                PrintLine(AW, sLineoMod)
            Else
                'Pulsata normale


                Dim sMaterialeCh As String

                sMaterialeCh = sTemp(8)

                'funzione per materiale
                Select Case sMaterialeCh
                    Case "Aluminum"
                        nFunzioneH = 21000 + la
                        la += 1

                    Case "Mild Steel"
                        nFunzioneH = 22000 + ss
                        ss += 1

                    Case "Stainless Steel"
                        nFunzioneH = 23000 + le
                        le += 1

                    Case Else
                        MsgBox("Materiale non gestito:" & vbCrLf & vbCrLf & sMaterialeCh, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ATTENZIONE")

                        bRet = False
                        ' The jump skips bRet = True, so the files are closed and False is
                        ' returned. Lines already written stay in the TMP.
                        GoTo Vattene
                End Select

                'contatore programmi(processi)
                Me.txtProcessi.Text = CDbl(Me.txtProcessi.Text) + 1


                'array che contiene numeri di record letti
                ReDim Preserve ArrayRecordNumber(CInt(txtProcessi.Text))

                'array che contiene numeri funzioni H aggiornate
                ReDim Preserve ArrayFunzioniH(CInt(txtProcessi.Text))
                ArrayFunzioniH(CInt(txtProcessi.Text) - 1) = nFunzioneH


                sTemp(0) = nFunzioneH

                'unisco i campi*******************************
                sLineoMod = nFunzioneH & SeparatoreCSV & sLineo
                'periferica
                sLineo = Join(sTemp, SeparatoreCSV)

                PrintLine(AW, sLineoMod)
                System.Windows.Forms.Application.DoEvents()

            End If
        Loop
        bRet = True
        Catch
            FileClose(AR)
            FileClose(AW)
            Throw
        End Try

Vattene:
        FileClose(AR)
        FileClose(AW)

        ConvertiFileCsvInTMP_HyperXPR = bRet

    End Function

    ''' <summary>
    ''' Converts inches to millimetres. nDec from 0 to 3 selects the number of decimals; any other
    ''' value leaves the format empty. For example, "1.5" with nDec 1 gives 38.1, written with the
    ''' local decimal separator.
    ''' </summary>
    Public Function InchToMm(ByRef sInch As String, ByRef nDec As Short) As String
        Dim sFmt As String
        Dim sMm As String

        sFmt = ""
        Select Case nDec
            Case 0
                sFmt = "0"
            Case 1
                sFmt = "0.0"
            Case 2
                sFmt = "0.00"
            Case 3
                sFmt = "0.000"
        End Select

        ' AggiornaPunto makes the text match the local separator, so the implicit conversion to
        ' Double reads 1.5 and not 15.
        sMm = VB6.Format(AggiornaPunto(sInch) * 25.4, sFmt)
        InchToMm = sMm
    End Function

    ''' <summary>
    ''' Divides by 25.4 without calling AggiornaPunto, so sMm must already use the local decimal
    ''' separator. For example, "254" with nDec 2 gives 10.00.
    ''' </summary>
    Public Function MmToInch(ByRef sMm As String, ByRef nDec As Short) As String
        'funzione esportata da convert2hcs o Easyhcs,mancante qui x cause

        Dim sFmt As String
        Dim sPoll As String

        sFmt = ""
        Select Case nDec
            Case 0
                sFmt = "0"
            Case 1
                sFmt = "0.0"
            Case 2
                sFmt = "0.00"
            Case 3
                sFmt = "0.000"
        End Select

        sPoll = VB6.Format(sMm / 25.4, sFmt)

        MmToInch = sPoll

    End Function

    ''' <summary>
    ''' Replaces the first dot, or when there is none the first comma, with SeparatoreDecimali. Any
    ''' later separators stay as they are. With SeparatoreDecimali = ",", "2.54" becomes "2,54".
    ''' </summary>
    Public Function AggiornaPunto(ByRef sNumero As String) As String
        'funzione esportata da convert2hcs o Easyhcs,mancante qui x cause

        Dim sRitorno As String
        Dim nPos As Short

        sRitorno = sNumero
        nPos = InStr(sRitorno, ".", CompareMethod.Text)
        If nPos Then
            ' Mid assignment overwrites only as many characters as the new separator has, here
            ' one, so the string keeps its length.
            Mid(sRitorno, nPos) = SeparatoreDecimali
            AggiornaPunto = sRitorno
            Exit Function
        End If

        nPos = InStr(sRitorno, ",", CompareMethod.Text)
        If nPos Then
            Mid(sRitorno, nPos) = SeparatoreDecimali
            AggiornaPunto = sRitorno
            Exit Function
        End If

        AggiornaPunto = sRitorno

    End Function

    ''' <summary>
    ''' Turns the first comma into a dot and leaves any others. For example, "3,2" becomes "3.2".
    ''' </summary>
    Public Function MettiPunto(ByRef sNumero As String) As String
        'funzione dismessa
        Dim sRitorno As String
        Dim nPos As Short

        sRitorno = sNumero
        nPos = InStr(sRitorno, ",", CompareMethod.Text)
        If nPos Then
            Mid(sRitorno, nPos) = "."
        End If
        MettiPunto = sRitorno

    End Function

    ''' <summary>
    ''' Asks GestioneRegistri for the sDecimal value under Control Panel\International. When the
    ''' read fails, it falls back to a comma.
    ''' </summary>
    Public Sub GetSeparatoreDecimali(ByRef Separatore As String)
        'funzione esportata da convert2hcs o Easyhcs,mancante qui x cause

        Dim ret As Boolean
        Dim KeyPath As String
        Dim sTemp As String
        Dim nRoot As Integer

        nRoot = -2147483647
        KeyPath = "Control Panel\International"
        sTemp = ""
        ret = GestioneRegistri.GetKeyValue(nRoot, KeyPath, "sDecimal", sTemp) 'ottiene stringa con separatore decimali

        If ret = True Then
            Separatore = sTemp
        Else
            Separatore = ","
        End If
    End Sub

End Class
