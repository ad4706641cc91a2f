' Converts CUTCHART.CSV in the application folder into CUTCHART.FAC by renumbering the codes of C
' and M records and converting some inch fields to millimetres. The convert button checks both
' files, then CopiaFileCsvInUsr_Thermal reads the source one line at a time, rewrites it and
' writes it to the destination. InchToMm depends on AggiornaPunto, which uses SeparatoreDecimali,
' so the form's Load handler must set that value before any conversion runs. Option Compare Text
' makes the string comparisons below case-insensitive.
Option Compare Text
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Friend Class frmConvertCSV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field separator of the CSV, taken from the second character of the input at each conversion;
    ''' it stays empty until a line long enough is read.
    ''' </summary>
    Public SeparatoreCSV As String
    ''' <summary>
    ''' Decimal separator from the user's regional settings, or "," if the lookup fails.
    ''' AggiornaPunto writes it into numbers so that converting the text to a number follows the
    ''' locale.
    ''' </summary>
    Public SeparatoreDecimali As String

    ''' <summary>
    ''' A missing source stops the handler with a message. An existing destination is deleted only
    ''' after the user confirms with OK; then the conversion runs.
    ''' </summary>
    Private Sub butConv_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butConv.Click
        Dim sFileSrcCSV, sFileDstCSV, sFileName As String

        txtProcessi.Visible = True
        labProcFound.Visible = True

        sFileSrcCSV = My.Application.Info.DirectoryPath & "\CUTCHART.CSV"
        sFileDstCSV = My.Application.Info.DirectoryPath & "\CUTCHART.FAC"

        sFileName = Dir(sFileSrcCSV)
        If sFileName = "" Then
            MsgBox("File non trovato:" & vbCrLf & vbCrLf & sFileSrcCSV, MsgBoxStyle.Exclamation, "ATTENZIONE")
            Exit Sub
        End If

        sFileName = Dir(sFileDstCSV)
        If sFileName <> "" Then
            Dim Risposta As MsgBoxResult = MsgBox("File gia' esistente:" & vbCrLf & vbCrLf & sFileDstCSV & vbCrLf & vbCrLf & "sovrascrivo ?", vbOKCancel + vbCritical + vbQuestion, "ATTENZIONE")
            If Risposta = vbCancel Then Exit Sub
            ' Clears attributes such as read-only so that Kill can delete the file.
            SetAttr(sFileDstCSV, vbNormal)
            Kill(sFileDstCSV)
        End If

        ' Counts the C and M records that get renumbered during the conversion.
        txtProcessi.Text = 0

        ' Lets the counter and label that were just made visible paint before the conversion loop
        ' holds the UI thread.
        Application.DoEvents()


        CopiaFileCsvInUsr_Thermal(sFileSrcCSV, sFileDstCSV)

    End Sub

    ''' <summary>
    ''' End stops the whole application at once.
    ''' </summary>
    Private Sub butEsci_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butEsci.Click

        End

    End Sub

    ''' <summary>
    ''' Each time the form is activated, the status bar is refreshed with the version and the
    ''' current date and time.
    ''' </summary>
    Private Sub frmConvertCSV_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        Dim sVersione As String

        sVersione = "4.0.0"

        stbConvCSV.Items(0).Text = "Versione: " & sVersione
        stbConvCSV.Items(1).Text = VB6.Format(Today, "Long Date") & " " & VB6.Format(Now, "Short Time")

    End Sub

    Private Sub frmConvertCSV_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        txtProcessi.Text = 0
        txtProcessi.Visible = False
        labProcFound.Visible = False
        ' This must run before any conversion, because AggiornaPunto uses the separator it stores.
        GetSeparatoreDecimali(SeparatoreDecimali)
    End Sub

    Public Sub CopiaFileCsvInUsr_Thermal(ByRef sFileSrcCSV As String, ByRef sFileDstCSV As String)
        Dim NumeroPhigen, numeroFileLocale As Integer
        Dim sRec, sPhiSfrido As String
        Dim nLen As Short
        Dim sAppoStringa As String
        Dim nRecMod, nRecPhigen As String
        Dim vCampiReccontourLocale() As String

        ' Resetting the separator makes each file detect its own.
        SeparatoreCSV = ""

        numeroFileLocale = FreeFile()
        FileOpen(numeroFileLocale, sFileSrcCSV, OpenMode.Input)
        NumeroPhigen = FreeFile()
        FileOpen(NumeroPhigen, sFileDstCSV, OpenMode.Output, OpenAccess.Write)

        ' Finally closes both files even when a line fails, and the exception still reaches the
        ' caller. For example, a C or M line with too few fields for the highest index read throws
        ' an error.
        Try
        Do While Not EOF(numeroFileLocale)
            sRec = LineInput(numeroFileLocale)
            ' A line shorter than two characters leaves the separator empty, so detection tries
            ' again on the next line.
            If SeparatoreCSV = "" Then
                SeparatoreCSV = Mid(sRec, 2, 1)
            End If
            ' With ";" as the separator, the first four characters of a record are compared with
            ' "C;10" and "M;10".
            sAppoStringa = SeparatoreCSV & "10"
            nRecMod = "C" & sAppoStringa
            nRecPhigen = "M" & sAppoStringa

            sPhiSfrido = ""

            Select Case Mid(sRec, 1, 4)
                Case Is = nRecMod
                    txtProcessi.Text = CDbl(txtProcessi.Text) + 1
                    ' The digit at position 15 chooses the new code: 0 becomes 2, 1 becomes 3 and
                    ' 2 becomes 1. Any other value leaves sPhiSfrido empty.
                    Select Case Mid(sRec, 15, 1)
                        Case Is = 0
                            sPhiSfrido = 2

                        Case Is = 1
                            sPhiSfrido = 3

                        Case Is = 2
                            sPhiSfrido = 1

                    End Select
                    ' Example: "C;10..." with selector 0 becomes "C;20" and then "C;22". An empty
                    ' sPhiSfrido replaces no characters, so the record keeps "C;20".
                    Mid(sRec, 2, 3) = SeparatoreCSV & "20"
                    Mid(sRec, 4, 1) = sPhiSfrido
                    ' A second code at positions 8 to 10 is renumbered the same way.
                    If Mid(sRec, 8, 3) = sAppoStringa Then
                        Mid(sRec, 8, 3) = SeparatoreCSV & "20"
                        Mid(sRec, 10, 1) = sPhiSfrido
                    End If
                Case Is = nRecPhigen
                    txtProcessi.Text = CDbl(txtProcessi.Text) + 1
                    ' M records take their selector digit from position 10 instead.
                    Select Case Mid(sRec, 10, 1)
                        Case Is = 0
                            sPhiSfrido = 2

                        Case Is = 1
                            sPhiSfrido = 3

                        Case Is = 2
                            sPhiSfrido = 1

                    End Select

                    Mid(sRec, 2, 3) = SeparatoreCSV & "20"
                    Mid(sRec, 4, 1) = sPhiSfrido
                Case Else

            End Select

            ' Any line starting with C or M, in either case and whether or not it was renumbered,
            ' has its dimension fields converted. All other lines are written unchanged.
            If Mid(sRec, 1, 1) = "C" Or Mid(sRec, 1, 1) = "M" Then
                vCampiReccontourLocale = Split(sRec, SeparatoreCSV)
                ' Field 21 is rounded to whole millimetres and the other fields to two decimals.
                ' Example: "1.5" becomes "1,5" under a comma locale, and 1.5 × 25.4 = 38.1. That
                ' gives "38" here, or "38,10" with two decimals, which MettiPunto turns into
                ' "38.10".
                If vCampiReccontourLocale(21) <> "" Then
                    vCampiReccontourLocale(21) = MettiPunto(InchToMm(vCampiReccontourLocale(21), 0))
                    nLen = InStr(vCampiReccontourLocale(21), ".", CompareMethod.Text)
                    ' Blanks out a trailing ".0" and trims it away, but only when exactly one "0"
                    ' follows the point.
                    If nLen <> 0 And Mid(vCampiReccontourLocale(21), nLen + 1) = "0" Then
                        Mid(vCampiReccontourLocale(21), nLen + 0) = " "
                        Mid(vCampiReccontourLocale(21), nLen + 1) = " "
                        vCampiReccontourLocale(21) = Trim(vCampiReccontourLocale(21))
                    End If
                End If
                ' Field 22 is also left unchanged when it holds "NA".
                If vCampiReccontourLocale(22) <> "" And vCampiReccontourLocale(22) <> "NA" Then
                    vCampiReccontourLocale(22) = MettiPunto(InchToMm(vCampiReccontourLocale(22), 2))
                    nLen = InStr(vCampiReccontourLocale(22), ".", CompareMethod.Text)
                    If nLen <> 0 And Mid(vCampiReccontourLocale(22), nLen + 1) = "0" Then
                        Mid(vCampiReccontourLocale(22), nLen + 0) = " "
                        Mid(vCampiReccontourLocale(22), nLen + 1) = " "
                        vCampiReccontourLocale(22) = Trim(vCampiReccontourLocale(22))
                    End If
                End If
                If vCampiReccontourLocale(25) <> "" Then
                    vCampiReccontourLocale(25) = MettiPunto(InchToMm(vCampiReccontourLocale(25), 2))
                    nLen = InStr(vCampiReccontourLocale(25), ".", CompareMethod.Text)
                    If nLen <> 0 And Mid(vCampiReccontourLocale(25), nLen + 1) = "0" Then
                        Mid(vCampiReccontourLocale(25), nLen + 0) = " "
                        Mid(vCampiReccontourLocale(25), nLen + 1) = " "
                        vCampiReccontourLocale(25) = Trim(vCampiReccontourLocale(25))
                    End If
                End If
                If vCampiReccontourLocale(27) <> "" Then
                    vCampiReccontourLocale(27) = MettiPunto(InchToMm(vCampiReccontourLocale(27), 2))
                    nLen = InStr(vCampiReccontourLocale(27), ".", CompareMethod.Text)
                    If nLen <> 0 And Mid(vCampiReccontourLocale(27), nLen + 1) = "0" Then
                        Mid(vCampiReccontourLocale(27), nLen + 0) = " "
                        Mid(vCampiReccontourLocale(27), nLen + 1) = " "
                        vCampiReccontourLocale(27) = Trim(vCampiReccontourLocale(27))
                    End If
                End If
                If vCampiReccontourLocale(33) <> "" Then
                    vCampiReccontourLocale(33) = MettiPunto(InchToMm(vCampiReccontourLocale(33), 2))
                    nLen = InStr(vCampiReccontourLocale(33), ".", CompareMethod.Text)
                    If nLen <> 0 And Mid(vCampiReccontourLocale(33), nLen + 1) = "0" Then
                        Mid(vCampiReccontourLocale(33), nLen + 0) = " "
                        Mid(vCampiReccontourLocale(33), nLen + 1) = " "
                        vCampiReccontourLocale(33) = Trim(vCampiReccontourLocale(33))
                    End If
                End If
                If vCampiReccontourLocale(29) <> "" Then
                    vCampiReccontourLocale(29) = MettiPunto(InchToMm(vCampiReccontourLocale(29), 2))
                    nLen = InStr(vCampiReccontourLocale(29), ".", CompareMethod.Text)
                    If nLen <> 0 And Mid(vCampiReccontourLocale(29), nLen + 1) = "0" Then
                        Mid(vCampiReccontourLocale(29), nLen + 0) = " "
                        Mid(vCampiReccontourLocale(29), nLen + 1) = " "
                        vCampiReccontourLocale(29) = Trim(vCampiReccontourLocale(29))
                    End If
                End If
                sRec = ""
                ' Rejoins the fields with the detected separator, so their count and order stay
                ' the same.
                sRec = Join(vCampiReccontourLocale, SeparatoreCSV)
            End If

            PrintLine(NumeroPhigen, sRec)
        Loop
        Finally
        FileClose(numeroFileLocale)
        FileClose(NumeroPhigen)
        End Try

        ' Processes pending messages so the final counter is displayed.
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' AggiornaPunto first puts the locale's decimal separator into the text, so the implicit
    ''' conversion to a number reads it correctly before the value is multiplied by 25.4. nDec from
    ''' 0 to 3 sets the number of decimals; any other value leaves the format string empty.
    ''' </summary>
    Public Function InchToMm(ByRef sInch As String, ByRef nDec As Short) As String
        Dim sFormat As String

        sFormat = ""
        Select Case nDec
            Case Is = 0
                sFormat = "0"

            Case Is = 1
                sFormat = "0.0"

            Case Is = 2
                sFormat = "0.00"

            Case Is = 3
                sFormat = "0.000"

        End Select

        InchToMm = VB6.Format(AggiornaPunto(sInch) * 25.4, sFormat)

    End Function

    ''' <summary>
    ''' Divides by 25.4 using the same nDec formats as InchToMm, but converts sMm directly, without
    ''' AggiornaPunto.
    ''' </summary>
    Public Function MmToInch(ByRef sMm As String, ByRef nDec As Short) As String
        Dim sRet, sFormat As String

        sFormat = ""
        Select Case nDec
            Case Is = 0
                sFormat = "0"

            Case Is = 1
                sFormat = "0.0"

            Case Is = 2
                sFormat = "0.00"

            Case Is = 3
                sFormat = "0.000"

        End Select
        sRet = VB6.Format(sMm / 25.4, sFormat)
        MmToInch = sRet
    End Function

    ''' <summary>
    ''' Replaces the first "." with SeparatoreDecimali, or the first "," if there is no point. Text
    ''' with neither is returned as it is. Example: "2.75" becomes "2,75" when the separator is ",".
    ''' </summary>
    Public Function AggiornaPunto(ByRef sNumero As String) As String
        Dim nPosPunto As Short
        Dim sRet As String

        sRet = sNumero
        nPosPunto = InStr(sRet, ".", CompareMethod.Text)
        If nPosPunto <> 0 Then
            Mid(sRet, nPosPunto) = SeparatoreDecimali
            AggiornaPunto = sRet
            Exit Function
        End If

        nPosPunto = InStr(sRet, ",", CompareMethod.Text)
        If nPosPunto <> 0 Then
            Mid(sRet, nPosPunto) = SeparatoreDecimali
            AggiornaPunto = sRet
            Exit Function
        End If

        AggiornaPunto = sRet
    End Function

    ''' <summary>
    ''' Turns the first comma into a point, so converted fields are written with ".".
    ''' </summary>
    Public Function MettiPunto(ByRef sNumero As String) As String
        Dim nPosPunto As Short
        Dim sRet As String

        sRet = sNumero
        nPosPunto = InStr(sRet, ",", CompareMethod.Text)
        If nPosPunto <> 0 Then
            Mid(sRet, nPosPunto) = "."
        End If
        MettiPunto = sRet
    End Function

    Public Sub GetSeparatoreDecimali(ByRef Separatore As String)
        Dim ret As Boolean
        Dim tmp As String = ""

        ' &H80000001 is HKEY_CURRENT_USER. The value read is used only when GetKeyValue returns
        ' True; otherwise "," is assumed.
        ret = GestioneRegistri.GetKeyValue(&H80000001, "Control Panel\International", "sDecimal", tmp)
        If ret Then
            Separatore = tmp
        Else
            Separatore = ","
        End If

    End Sub
End Class
