Option Strict Off
Option Explicit On

Imports System.IO

' Stand-in for the plasma generators on the serial line of consoles H (Hypertherm: ASCII frames
' ">" id data CS "<", up to 4 generators addressed by WAKE) and T (Thermal Dynamics: binary frames with
' CRC-8, nodes 1..15 with boards CCM/DMC/DPC). It serves the device end of a pseudo-terminal pair:
'   socat pty,raw,echo=0,link=/tmp/ttyH pty,raw,echo=0,link=/tmp/ttyHdev &
'   mono Generatori.exe H /tmp/ttyHdev [error code of generator 1]
'   mono Generatori.exe T /tmp/ttyTdev [fault status word of node 1, CCM [that fault's code]]
' and prints every frame received and sent.
Module Generatori
    Private mIn, mOut As Stream
    Private ReadOnly mTabella(255) As Byte

    Sub Main(args() As String)
        mIn = New FileStream(args(1), FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        mOut = New FileStream(args(1), FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Dim nGuasto As Integer = If(args.Length > 2, CInt(args(2)), 0)
        If UCase(args(0)) = "H" Then Hypertherm(nGuasto) Else Thermal(nGuasto, If(args.Length > 3, CInt(args(3)), 0))
    End Sub

    Sub Invia(b() As Byte)
        mOut.Write(b, 0, b.Length)
        mOut.Flush()
    End Sub

    ' Checksum of a Hypertherm frame: the character codes of id and data summed Mod 256, two hex digits.
    Function Somma(s As String) As String
        Return Right("0" & Hex(s.Sum(Function(c) AscW(c)) Mod 256), 2)
    End Function

    ' Each generator has a state (3 = idle, 20 preflow test, 12 cutflow test, 22 pump) and an error code,
    ' both sent by GET_PS_INFO; the resets clear the error. Only the generator woken by WAKE answers.
    Sub Hypertherm(nErrore As Integer)
        Dim nStato() As Integer = {0, 3, 3, 3, 3}, nErr() As Integer = {0, nErrore, 0, 0, 0}
        Dim sParametri(4) As String, nGen As Integer, c As Integer, f As String = Nothing
        Do
            c = mIn.ReadByte()
            If c = Asc(">") Then
                f = ""
            ElseIf c <> Asc("<") Then
                If f IsNot Nothing Then f &= ChrW(c)
            ElseIf f IsNot Nothing Then
                Console.WriteLine("RX >" & f & "<")
                Dim sId As String = Left(f, 3), sDati As String = Mid(f, 4, Len(f) - 5), r As String = Nothing
                If Len(f) < 5 OrElse Somma(Left(f, Len(f) - 2)) <> UCase(Right(f, 2)) Then
                    If nGen > 0 Then r = "500"
                ElseIf sId = "086" Then
                    nGen = 0
                ElseIf sId = "085" Then
                    nGen = If(Val(sDati) >= 1 And Val(sDati) <= 4, Val(sDati), 0)
                    If nGen > 0 Then r = sId & sDati
                ElseIf nGen > 0 Then
                    r = sId & "1"
                    Select Case sId
                        Case "000" : r = sId & ("HPR260XD #" & nGen).PadRight(73)
                        Case "079" : r = sId & String.Join(" ", {"PC0", "PP0", "SC0", "SP0", "CS" & (1000 + nGen), "ST" & nStato(nGen), "ER" & nErr(nGen), "G10", "G20", "V10", "V20"}.Select(Function(s) Left(s, 2) & Format(Val(Mid(s, 3)), "0000")))
                        Case "095" : sParametri(nGen) = sDati
                        Case "068", "131" : nErr(nGen) = 0
                        Case "064" : nStato(nGen) = 20
                        Case "066" : nStato(nGen) = 12
                        Case "065", "067" : nStato(nGen) = 3
                        Case "071" : nStato(nGen) = If(nStato(nGen) = 22, 3, 22)
                        Case Else : r = "501"
                    End Select
                End If
                If r IsNot Nothing Then
                    r = ">" & r & Somma(r) & "<"
                    Invia(r.Select(Function(ch) CByte(AscW(ch))).ToArray())
                    Console.WriteLine("TX " & r)
                End If
                f = Nothing
            End If
        Loop While c >= 0
    End Sub

    ' CRC-8, register from &HFF, polynomial &H97, MSB first, over every byte but the CRC slot (the last but one).
    Function Crc(f() As Byte) As Byte
        Dim r As Byte = &HFF
        For i = 0 To f.Length - 1
            If i <> f.Length - 2 Then r = mTabella(f(i) Xor r)
        Next
        Return r
    End Function

    ' Every board keeps its parameters: a SET (02 A 0A 02 pL pH vL vH CRC 03) stores the value and is
    ' acknowledged (02 A 08 02 pL pH CRC 03); a GET (02 A 08 05 pL pH CRC 03) is answered with it
    ' (02 A 0A 05 pL pH vL vH CRC 03). Firmware 1.0.0, hardware 1, status 1 (idle) until set otherwise.
    Sub Thermal(nGuasto As Integer, nCodice As Integer)
        For i = 0 To 255
            Dim r As Integer = i
            For j = 1 To 8
                r = If((r And &H80) <> 0, (r * 2) Xor &H97, r * 2) And &HFF
            Next
            mTabella(i) = r
        Next
        Dim mem As New Dictionary(Of Integer, Integer), f As New List(Of Byte), c As Integer
        mem(&H10 * 65536 + 8) = nGuasto
        ' The code goes with the lowest status bit b (0-based), at CCM parameter 4096 + b.
        If nGuasto <> 0 Then mem(&H10 * 65536 + &H1000 + CInt(Math.Log(nGuasto And -nGuasto, 2))) = nCodice
        Do
            c = mIn.ReadByte()
            If c >= 0 And (f.Count > 0 Or c = 2) Then f.Add(c)
            If f.Count = 3 AndAlso f(2) <> 8 AndAlso f(2) <> 10 Then f.Clear()
            If f.Count >= 3 AndAlso f.Count = f(2) Then
                Dim q() As Byte = f.ToArray(), r() As Byte
                f.Clear()
                Console.WriteLine("RX " & BitConverter.ToString(q))
                If q(q.Length - 1) <> 3 OrElse Crc(q) <> q(q.Length - 2) Then Continue Do
                Dim k As Integer = q(1) * 65536 + q(5) * 256 + q(4), v As Integer
                If q(3) = 2 And q.Length = 10 Then
                    mem(k) = q(7) * 256 + q(6)
                    r = {2, q(1), 8, 2, q(4), q(5), 0, 3}
                ElseIf q(3) = 5 And q.Length = 8 Then
                    If Not mem.TryGetValue(k, v) Then v = If(q(5) = 0 And (q(4) = 1 Or q(4) = 4 Or q(4) = 6), 1, 0)
                    r = {2, q(1), 10, 5, q(4), q(5), v And &HFF, v \ 256, 0, 3}
                Else
                    r = {2, q(1), 9, q(3) Or &H80, q(4), q(5), 1, 0, 3}
                End If
                r(r.Length - 2) = Crc(r)
                Invia(r)
                Console.WriteLine("TX " & BitConverter.ToString(r))
            End If
        Loop While c >= 0
    End Sub
End Module
