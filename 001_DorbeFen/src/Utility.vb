' Helpers for a larger program: they read one INI setting, convert measurements between bar and
' psi, gallons and litres, and millimetres and inches, turn numbers into hex or byte strings, sort
' comma-separated decimal lists and string arrays, and look up or split descriptive text. Most
' unit converters format the result with 0 to 3 decimals and then pass it through AggiornaPunto,
' so the decimal mark in their output is SeparatoreDecimali. Option Compare Text makes every
' string comparison and InStr search in the module case-insensitive, including the sort order in
' SortString.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System.Math
Imports Microsoft.VisualBasic.Compatibility

Module Utility

    ''' <summary>
    ''' Returns True when the TYPE key in section CNC_ENVIRONMENT of DORDANOR.INI under
    ''' szPathRootCnc is missing or empty (zero characters read), or when its first non-blank
    ''' character is "0". Any other first character gives False.
    ''' </summary>
    Function IsEmulator() As Boolean

        Dim nLen As Integer
        Dim sSez As String = "CNC_ENVIRONMENT"
        Dim sKey As String = "TYPE"
        Dim sDef As String = ""
        ' The API writes into this 256-character buffer, and the value passed as the size must
        ' match its length.
        Dim sRet As String = Space(256)
        Dim sPathIni As String = szPathRootCnc & "\DORDANOR\DORDANOR.INI"
        Dim sTmp As String
        Dim bRet As Boolean

        nLen = GetPrivateProfileString(sSez, sKey, sDef, sRet, 256, sPathIni)
        If nLen = 0 Then
            bRet = True
        Else
            sTmp = Left(Trim(sRet), 1)
            If sTmp = "0" Then
                bRet = True
            Else
                bRet = False
            End If
        End If

        IsEmulator = bRet

    End Function

    ''' <summary>
    ''' Multiplies by 14.5: "2" with nDec 1 gives "29.0", with the decimal mark then set by
    ''' AggiornaPunto. An nDec outside 0 to 3 leaves the format empty, so Format uses its default
    ''' number layout.
    ''' </summary>
    Public Function BarToPsi(ByRef sBar As String, ByRef nDec As Short) As String
        Dim sFrmt As String, sDato As String
        sFrmt = ""
        Select Case nDec
            Case 0 : sFrmt = "0"
            Case 1 : sFrmt = "0.0"
            Case 2 : sFrmt = "0.00"
            Case 3 : sFrmt = "0.000"
        End Select
        sDato = VB6.Format(CDbl(sBar) * 14.5, sFrmt)
        BarToPsi = AggiornaPunto(sDato)
    End Function
    Public Function PsiToBar(ByRef sPsi As String, ByRef nDec As Short) As String
        Dim sFrmt As String, sDato As String
        sFrmt = ""
        Select Case nDec
            Case 0 : sFrmt = "0"
            Case 1 : sFrmt = "0.0"
            Case 2 : sFrmt = "0.00"
            Case 3 : sFrmt = "0.000"
        End Select
        ' Inverse of BarToPsi, so "29" with nDec 0 gives "2".
        sDato = VB6.Format(CDbl(sPsi) / 14.5, sFrmt)
        PsiToBar = AggiornaPunto(sDato)
    End Function
    ''' <summary>
    ''' Overwrites the first "." with SeparatoreDecimali, or the first "," if there is no ".". A
    ''' string with neither mark comes back unchanged, so whole numbers pass through as they are.
    ''' </summary>
    Public Function AggiornaPunto(ByRef sNumero As String) As String
        Dim stmp As String
        Dim npos As Short
        stmp = sNumero
        'cerca il punto separatore decimali e se lo trova
        'lo sostituisce con il separatore decimali
        npos = InStr(stmp, ".")
        If npos <> 0 Then
            Mid(stmp, npos) = SeparatoreDecimali
        Else
            npos = InStr(stmp, ",")
            If npos <> 0 Then
                Mid(stmp, npos) = SeparatoreDecimali
            Else

                'nel caso dei numeri interi, niente
                'viene comunque carico il parametro senza punto

            End If
        End If

        AggiornaPunto = stmp
    End Function

    ''' <summary>
    ''' Counterpart of AggiornaPunto for output that needs a dot: only the first comma becomes ".".
    ''' </summary>
    Public Function MettiPunto(ByRef sNumero As String) As String
        Dim stmp As String
        Dim npos As Short
        stmp = sNumero
        'cerca la virgola separatore decimali e se la trova
        'la sostituisce con il puntino
        npos = InStr(stmp, ",")
        If npos <> 0 Then
            Mid(stmp, npos) = "."
        End If
        MettiPunto = stmp
    End Function

    Function HexToDec(ByRef sHex As String) As UShort
        ' The trailing "&" makes Val read the text as a Long, so "FFFF" gives 65535 and not -1.
        ' The result must still fit in a UShort, so only values from 0 to FFFF can be returned.
        HexToDec = Val("&H" & sHex & "&")
    End Function
    Function DoubleToHex(ByRef nDoubleNum As Double, ByRef bHeader As Boolean) As String
        Dim i As Integer, w As Double, resp As String, n As Byte
        w = nDoubleNum
        resp = ""
        ' The early exit can only fire on the last pass, so the result always has 8 digits,
        ' zero-padded from the low 32 bits of the value: 255 gives "000000FF".
        For i = 0 To 7
            n = w And 15
            resp = Hex$(n) & resp
            w = w >> 4
            If w = 0 Then
                If i = 7 Then Exit For
            End If
        Next
        If bHeader = True Then
            DoubleToHex = "0x" & resp
        Else
            DoubleToHex = resp
        End If
    End Function
    Function IntegerToHex(ByRef nIntegerNum As UInteger, ByRef bHeader As Boolean) As String
        Dim i As Integer, w As UInteger, resp As String, n As Byte
        w = nIntegerNum
        resp = ""
        ' Unlike DoubleToHex, this stops as soon as the remaining value is 0, so no zero-padding
        ' is added: 255 gives "FF" and 0 gives "0". Only the low 4 hex digits are kept, so &H12345
        ' gives "2345".
        For i = 0 To 3
            n = w And 15
            resp = Hex$(n) & resp
            w = w >> 4
            If w = 0 Then Exit For
        Next
        If bHeader = True Then
            IntegerToHex = "0x" & resp
        Else
            IntegerToHex = resp
        End If
    End Function
    Function ByteToHex(ByRef nByteNum As Byte, ByRef bHeader As Boolean) As String
        Dim i As Integer, w As Byte, resp As String, n As Byte
        w = nByteNum
        resp = ""
        ' Always two digits, because the early exit can only fire on the last pass: 10 gives "0A".
        For i = 0 To 1
            n = w And 15
            resp = Hex$(n) & resp
            w = w >> 4
            If w = 0 Then
                If i = 1 Then Exit For
            End If
        Next
        If bHeader = True Then
            ByteToHex = "0x" & resp
        Else
            ByteToHex = resp
        End If
    End Function
    ''' <summary>
    ''' Builds a string of nNumCar characters from the low bytes of the value, with the most
    ''' significant byte first, and then swaps the first and third characters. With 4 characters,
    ''' &amp;H41424344 gives "ABCD" and then "CBAD".
    ''' </summary>
    Public Function DoubleToString(ByRef nDoubleNum As Double, ByRef nNumCar As Integer) As String
        Dim n As Integer, w As Double, s As Byte
        Dim sWork As String, sRet As String
        w = nDoubleNum
        sWork = ""
        For n = 0 To nNumCar - 1
            s = w And 255
            sWork = Chr(s) & sWork
            w = w >> 8
        Next
        sRet = sWork
        Mid(sRet, 1, 1) = Mid(sWork, 3, 1)
        Mid(sRet, 3, 1) = Mid(sWork, 1, 1)
        DoubleToString = sRet
    End Function
    Public Function GphToLpo(ByRef sGph As String, ByRef nDec As Short) As String
        Dim sFrmt As String, sDato As String
        sFrmt = ""
        Select Case nDec
            Case 0 : sFrmt = "0"
            Case 1 : sFrmt = "0.0"
            Case 2 : sFrmt = "0.00"
            Case 3 : sFrmt = "0.000"
        End Select
        ' Multiplies by 3.785: "2" with nDec 2 gives 7.57.
        sDato = VB6.Format(CDbl(sGph) * 3.785, sFrmt)
        GphToLpo = AggiornaPunto(sDato)
    End Function
    ''' <summary>
    ''' Inverse of GphToLpo: "7.57" with nDec 2 gives "2.00", with the decimal mark then set by
    ''' AggiornaPunto.
    ''' </summary>
    Public Function LpoToGph(ByRef sLpo As String, ByRef nDec As Short) As String
        Dim sFrmt As String, sDato As String
        sFrmt = ""
        Select Case nDec
            Case 0 : sFrmt = "0"
            Case 1 : sFrmt = "0.0"
            Case 2 : sFrmt = "0.00"
            Case 3 : sFrmt = "0.000"
        End Select
        sDato = VB6.Format(CDbl(sLpo) / 3.785, sFrmt)
        LpoToGph = AggiornaPunto(sDato)
    End Function
    ''' <summary>
    ''' Divides by 25.4: "254" with nDec 1 gives "10.0".
    ''' </summary>
    Public Function MmToInch(ByRef sMm As String, ByRef nDec As Short) As String
        Dim sFrmt As String, sDato As String
        sFrmt = ""
        Select Case nDec
            Case 0 : sFrmt = "0"
            Case 1 : sFrmt = "0.0"
            Case 2 : sFrmt = "0.00"
            Case 3 : sFrmt = "0.000"
        End Select
        sDato = VB6.Format(CDbl(sMm) / 25.4, sFrmt)
        MmToInch = AggiornaPunto(sDato)
    End Function
    ''' <summary>
    ''' Unlike the other converters, this one normalizes the decimal mark of the input before CDbl
    ''' and returns the Format result as it is, so the output's decimal mark comes from Format and
    ''' not from AggiornaPunto.
    ''' </summary>
    Public Function InchToMm(ByRef sInch As String, ByRef nDec As Short) As String
        Dim sFrmt As String, sDato As String
        sFrmt = ""
        sDato = sInch

        Select Case nDec
            Case 0 : sFrmt = "0"
            Case 1 : sFrmt = "0.0"
            Case 2 : sFrmt = "0.00"
            Case 3 : sFrmt = "0.000"
        End Select
        sDato = AggiornaPunto(sDato)
        InchToMm = VB6.Format(CDbl(sDato) * 25.4, sFrmt)

    End Function
    ''' <summary>
    ''' Returns the 1-based position of the lowest set bit among bits 0 to 5, or 0 if none of them
    ''' is set: 12 (bits 2 and 3) gives 3. Each test runs only while nBit is still 0, so later bits
    ''' cannot overwrite an earlier match.
    ''' </summary>
    Function WordToBit(ByRef nError As Integer) As Short
        Dim nBit As Integer
        nBit = 0
        If nBit = 0 And (nError And 1) Then nBit = 1
        If nBit = 0 And (nError And 2) Then nBit = 2
        If nBit = 0 And (nError And 4) Then nBit = 3
        If nBit = 0 And (nError And 8) Then nBit = 4
        If nBit = 0 And (nError And 16) Then nBit = 5
        If nBit = 0 And (nError And 32) Then nBit = 6
        WordToBit = nBit
    End Function
    Public Sub SortCurrencyDOWN(ByRef sRec As String, ByRef sSorted() As Decimal)

        'Tale procedura assume che lo stesso ordine di grandezza 
        'della stringa (con un massimo di 9 numeri) sia separato da caratteri speciali "," e che il 
        'separatore dei decimali sia "."
        Dim sDBRecords As Object
        Dim u As Short, v As Short
        Dim dblMain() As Decimal
        Dim dblComodo() As Decimal

        Dim Tot As Short

        ' Each comma separates one value, so the decimals inside a value must use "." and not ",".
        sDBRecords = Split(sRec, ",")

        Tot = UBound(sDBRecords) + 1


        ReDim dblMain(Tot - 1)

        For u = 0 To UBound(sDBRecords)
            sDBRecords(u) = AggiornaPunto(sDBRecords(u))
            dblMain(u) = sDBRecords(u)

        Next u

        ReDim dblComodo(Tot - 1)

        'Trova il maggiore
        For u = 0 To Tot - 1

            If dblMain(u) > dblComodo(0) Then

                dblComodo(0) = dblMain(u)

            End If


        Next u

        ' Each slot u gets the largest value that is strictly below slot u-1, so "3,1,2" gives 3,
        ' 2, 1.
        For u = 1 To Tot - 1

            For v = 0 To Tot - 1
                'Trova il maggiore fra gli elementi inferiori.
                If dblMain(v) > dblComodo(u) And dblMain(v) < dblComodo(u - 1) Then

                    dblComodo(u) = dblMain(v)

                End If

            Next v
        Next u


        ReDim sSorted(Tot - 1)

        For u = 0 To Tot - 1
            sSorted(u) = dblComodo(u)
        Next u

    End Sub
    Public Sub SortCurrencyUP(ByRef sRec As String, ByRef sSorted() As Decimal)

        'Tale procedura assume che lo stesso ordine di grandezza 
        'della stringa (con un massimo di 9 numeri) sia separato da caratteri speciali "," e che il 
        'separatore dei decimali sia "."
        Dim sDBRecords As Object
        Dim u As Short, v As Short
        Dim dblMain() As Decimal
        Dim dblComodo() As Decimal
        Dim dblMinore As Decimal
        Dim Tot As Short

        sDBRecords = Split(sRec, ",")

        Tot = UBound(sDBRecords) + 1


        ReDim dblMain(Tot - 1)

        For u = 0 To UBound(sDBRecords)
            sDBRecords(u) = AggiornaPunto(sDBRecords(u))
            dblMain(u) = sDBRecords(u)
        Next u


        ReDim dblComodo(Tot - 1)
        ' The first value is the starting minimum: "20000,30000" gives 20000, 30000.
        dblMinore = dblMain(0)

        'Trova il minore
        For u = 0 To Tot - 1

            If dblMain(u) < dblMinore Then

                dblMinore = dblMain(u)

            End If


        Next u

        For u = 0 To Tot - 1
            dblComodo(u) = dblMinore
        Next u


        'Trova il minore fra gli elementi superiori
        For u = 1 To Tot - 1

            For v = 0 To Tot - 1
                If dblMain(v) > dblComodo(u - 1) Then

                    If dblComodo(u) <= dblComodo(u - 1) Or dblMain(v) < dblComodo(u) Then

                        dblComodo(u) = dblMain(v)

                    End If
                End If

            Next v
        Next u

        ReDim sSorted(Tot - 1)

        For u = 0 To Tot - 1
            sSorted(u) = dblComodo(u)
        Next u

    End Sub
    ''' <summary>
    ''' The sort is case-insensitive because of Option Compare Text. The input array is left
    ''' untouched and the result is a separate copy.
    ''' </summary>
    Public Sub SortString(ByRef sToSort() As String, ByRef sSorted() As String)

        ' This method uses a bubble sort.
        ' ToSort(): Receives an Array of Strings
        ' Sorted(): Receives the Ordered Array Returned
        '         : to the Calling Procedure/Method

        Dim Tot As Short
        Dim TempHolder As String
        Dim A As Short
        Dim Comodo() As String


        Tot = UBound(sToSort) + 1

        ' Redimension the Array to its Original Length
        ReDim Comodo(Tot - 1)

        ' Fill the Temporary Array from the Original One
        Comodo = CType(VB6.CopyArray(sToSort), String())

        ' Sort The String
        If UBound(sToSort) > 0 Then   ' Check that there is > 1 Value

            ' Flag and Loop for Comparing if Everything is Sorted
            Dim Flag As Boolean
            Do
Reset:
                Flag = False

                ' After every swap, GoTo Reset clears Flag and starts the scan again from index 0.
                ' Flag only stays True once a full pass finds no pair out of order, and only then
                ' does the Do loop end.
                For A = 0 To Tot - 2

                    If Comodo(A + 1) < Comodo(A) Then

                        ' Swap the two values because they are in wrong order
                        TempHolder = Comodo(A + 1)
                        Comodo(A + 1) = Comodo(A)
                        Comodo(A) = TempHolder
                        GoTo Reset

                    End If

                    Flag = True

                Next A

            Loop While Flag = False

            ' Return the Sorted Array
            sSorted = CType(VB6.CopyArray(Comodo), String())

        Else

            ' Redimension the Sorted Array & Return the Value Passed
            ' Through the Array If There is Only 1 Value
            ReDim sSorted(0)
            ' Handles an input with a single element, which is returned as the only item.
            sSorted(0) = Comodo(0)

        End If


    End Sub
    ''' <summary>
    ''' TheArray must hold at least two bytes from its lower bound, because two bytes are written
    ''' there.
    ''' </summary>
    Public Sub IntegerToBytes(ByRef TheArray() As Byte, ByRef TheInteger As Short)
        '*************************************************************************
        ' Copy the Integer's value to the first byte in the array.
        ' Because an Integer is 2 bytes long, 2 bytes will be copied.
        '*************************************************************************
        CopyMemory(TheArray(LBound(TheArray)), TheInteger, 2)
    End Sub
    Public Function FromProcessToDescription(ByRef nProcess As String, ByRef sArrayProcessList() As String) As String
        Dim n As Short
        Dim sTemp As String
        Dim bTrovato As Boolean

        For n = 0 To UBound(sArrayProcessList)
            ' Compares only the first 6 characters of each entry, without regard to case, and
            ' returns the whole entry of the first match, or "???" if no entry matches. An
            ' nProcess longer than 6 characters can never match.
            If Mid(sArrayProcessList(n), 1, 6) = nProcess Then
                sTemp = sArrayProcessList(n)
                bTrovato = True
                Exit For
            End If

        Next

        If bTrovato = False Then
            sTemp = "???"
        End If

        FromProcessToDescription = sTemp
    End Function
    Public Sub SeparaParametri(ByRef sDescription As String, ByRef sParam() As String)
        Dim n As Short
        ' Every "-" starts a new field, and each field is trimmed: "A - B" gives "A" and "B".
        sParam = Split(sDescription, "-")


        For n = 0 To UBound(sParam)
            sParam(n) = Trim(sParam(n))
        Next


    End Sub

End Module
