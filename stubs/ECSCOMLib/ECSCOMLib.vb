Option Strict Off
Option Explicit On

' Stand-in for ECSCOMLib, the COM library of the CNC. The CNC and its PLC are the host and are not
' rebuilt here: their memory is one plain text file, named by the environment variable
' ECSCOMLIB_FILE (default ECSCOMLib.txt beside the exe), one cell a line:
'   U 120 = 5        U word (0..65535)          F 300 = 1.5      U float
'   R 1000 = 32769   R double                   ALT = 0          IsInAlt
'   LANGUAGE = 1     ReadCNCLanguage            STATUS = 0       GetStatus (&H100 = reset)
' Unset cells read 0 (LANGUAGE 1). Each read takes the file as it is then; each write changes
' only the cells it writes, and leaves the file alone when no value changes. Numbers use "."
' (a "," is taken as "." too).

Imports System.Globalization
Imports System.IO

Namespace ECSCOMLib

    Friend Module Memoria

        Function Percorso() As String
            Dim p As String = Environment.GetEnvironmentVariable("ECSCOMLIB_FILE")
            Return If(String.IsNullOrEmpty(p), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ECSCOMLib.txt"), p)
        End Function

        Function Righe() As List(Of String)
            Return If(File.Exists(Percorso()), File.ReadAllLines(Percorso()).ToList(), New List(Of String))
        End Function

        ' "u  120 = 5" gives "U 120"
        Function Chiave(riga As String) As String
            Return String.Join(" ", riga.Split("="c)(0).Split({" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)).ToUpperInvariant()
        End Function

        Function Celle() As Dictionary(Of String, String)
            Dim c As New Dictionary(Of String, String)
            For Each r As String In Righe()
                If r.Contains("=") Then c(Chiave(r)) = r.Substring(r.IndexOf("="c) + 1).Trim()
            Next
            Return c
        End Function

        ' Strings may carry "," or "." as decimal mark.
        Function Numero(x As Object) As Double
            Return If(TypeOf x Is String, Val(CStr(x).Replace(",", ".")), CDbl(x))
        End Function

        Function Valore(k As String, predefinito As Double) As Double
            Dim s As String = Nothing
            Return If(Celle().TryGetValue(k, s), Numero(s), predefinito)
        End Function

        ' Fills count elements of the caller's array in place, in its own element type. Words keep
        ' their 16-bit pattern (65535 reads as -1 into a Short()).
        Function Leggi(tipo As String, first As Integer, data As Array, count As Integer, parola As Boolean) As Short
            Dim c = Celle(), s As String = Nothing
            For i = 0 To count - 1
                Dim v As Double = If(c.TryGetValue(tipo & " " & (first + i), s), Numero(s), 0)
                If parola Then v = CLng(v) And &HFFFF : If data.GetType() Is GetType(Short()) Then v -= (CLng(v) And &H8000) * 2
                data.SetValue(Convert.ChangeType(v, data.GetType().GetElementType()), i)
            Next
            Return 1
        End Function

        Function Scrivi(tipo As String, first As Integer, data As Object, count As Integer, parola As Boolean) As Short
            Dim nuove As New Dictionary(Of String, String)
            For i = 0 To count - 1
                Dim v As Double = Numero(data(i))
                nuove(tipo & " " & (first + i)) = If(parola, (CLng(v) And &HFFFF).ToString(), v.ToString("R", CultureInfo.InvariantCulture))
            Next
            Dim r = Righe(), cambiata As Boolean = False
            For j = 0 To r.Count - 1
                Dim k = Chiave(r(j))
                If r(j).Contains("=") AndAlso nuove.ContainsKey(k) Then
                    cambiata = cambiata OrElse r(j).Substring(r(j).IndexOf("="c) + 1).Trim() <> nuove(k)
                    r(j) = k & " = " & nuove(k) : nuove.Remove(k)
                End If
            Next
            ' A write that changes no cell leaves the file alone, so an edit made since is kept.
            If Not cambiata AndAlso nuove.Count = 0 Then Return 1
            r.AddRange(nuove.Select(Function(n) n.Key & " = " & n.Value))
            ' Written aside and renamed, so a reader never sees a half-written file.
            File.WriteAllLines(Percorso() & ".tmp", r)
            If File.Exists(Percorso()) Then File.Replace(Percorso() & ".tmp", Percorso(), Nothing) Else File.Move(Percorso() & ".tmp", Percorso())
            Return 1
        End Function

    End Module

    Public Class Axes
    End Class

    Public Class Program
    End Class

    Public Class Cnc
        Public Function GetStatus() As Integer
            Return CInt(Valore("STATUS", 0))
        End Function

        Public Function IsInAlt() As Short
            Return CShort(Valore("ALT", 0))
        End Function

        Public Function ReadCNCLanguage() As Short
            Return CShort(Valore("LANGUAGE", 1))
        End Function
    End Class

    Public Class CncCnf
        ' The options bought for the CNC: none on this machine, whatever the file says. Only a
        ' test sets them here; the program never touches this field.
        Public Shared OptionWordForTests(9) As Short

        ' Fills the caller's ten Shorts; 1 = the call went through.
        Public Function GetOptionWord(ByRef v As Object) As Short
            Array.Copy(OptionWordForTests, v, 10)
            Return 1
        End Function
    End Class

    Public Class PlcArea
        Public Function UWordRead(first As Integer, ByRef data As Object, count As Integer) As Short
            Return Leggi("U", first, data, count, True)
        End Function

        Public Function UWordWrite(first As Integer, data As Object, count As Integer) As Short
            Return Scrivi("U", first, data, count, True)
        End Function

        Public Function UFloatRead(first As Integer, ByRef data As Object, count As Integer) As Short
            Return Leggi("F", first, data, count, False)
        End Function

        Public Function UFloatWrite(first As Integer, data As Object, count As Integer) As Short
            Return Scrivi("F", first, data, count, False)
        End Function
    End Class

    Public Class CncArea
        Public Function RDoubleRead(first As Integer, ByRef data As Object, count As Integer) As Short
            Return Leggi("R", first, data, count, False)
        End Function

        Public Function RDoubleWrite(first As Integer, data As Object, count As Integer) As Short
            Return Scrivi("R", first, data, count, False)
        End Function
    End Class

End Namespace
