Option Strict Off
Option Explicit On

Imports System.Reflection

''' <summary>
''' Runs one converter as its user does: its form is shown, Converti clicked, and the .FAC read.
''' The three exes share the assembly name ConvertiCSV, so each class runs in a process of its own.
''' A converter finds its files in My.Application.Info.DirectoryPath, the entry assembly's folder:
''' under the runner that is the test folder, so its sample CSV is laid there first.
''' </summary>
Public Module Convertitore

    ''' <summary>Converts the sample CSV of build/sParte, with line sRiga added at its end if given,
    ''' rewritten by fSorgente if given, and returns the .FAC lines and the count shown.</summary>
    Public Function Converti(ByVal sParte As String, ByVal sNome As String, Optional ByRef sProcessi As String = "", Optional ByVal sRiga As String = Nothing, Optional ByVal fSorgente As Func(Of String, String) = Nothing) As String()
        Dim sExe As String = Path.Combine(Cartella, "..", "..", "..", sParte, "ConvertiCSV.exe")
        File.Copy(Path.Combine(Path.GetDirectoryName(sExe), sNome & ".CSV"), Path.Combine(Cartella, sNome & ".CSV"), True)
        If sRiga IsNot Nothing Then File.AppendAllText(Path.Combine(Cartella, sNome & ".CSV"), sRiga & vbLf)
        If fSorgente IsNot Nothing Then File.WriteAllText(Path.Combine(Cartella, sNome & ".CSV"), fSorgente(File.ReadAllText(Path.Combine(Cartella, sNome & ".CSV"))))
        ' An old .FAC would make the converter ask before overwriting it.
        File.Delete(Path.Combine(Cartella, sNome & ".FAC"))
        Dim f As Form = Activator.CreateInstance(Assembly.LoadFrom(sExe).GetType("ConvertiCSV.frmConvertCSV"))
        f.Show()
        CallByName(f, "butConv", CallType.Get).PerformClick()
        sProcessi = CallByName(f, "txtProcessi", CallType.Get).Text
        f.Close()
        Return File.ReadAllLines(Path.Combine(Cartella, sNome & ".FAC"))
    End Function

    ''' <summary>The table DorbeFen ships, made from the same CSV.</summary>
    Public Function Tabella(ByVal sCartella As String, ByVal sNome As String) As String()
        Return File.ReadAllLines(Path.Combine(Cartella, "..", "..", "..", "..", "001_DorbeFen", "data", sCartella, sNome & ".FAC"))
    End Function

End Module

<Trait("Programma", "V2")>
Public Class ConvertiCSV002Tests

    <Fact>
    Public Sub ConvertiCutchartThermal()
        Dim sProcessi As String = ""
        Dim aFac() As String = Converti("002_ConvertiCSV", "CUTCHART", sProcessi)
        ' The orientation digit picks 2x: 0 gives 22, 1 gives 23, on the C and M codes alike.
        Dim c() As String = aFac.First(Function(s) s.StartsWith("C,")).Split(","c)
        Assert.Equal({"22101", "22001"}, {c(1), c(2)})
        Assert.Contains(aFac, Function(s) s.StartsWith("C,23103,23002,"))
        Assert.Contains(aFac, Function(s) s.StartsWith("M,23002,"))
        ' Inch to mm: field 21 without decimals, the others with two and a "." separator.
        Assert.Equal({"2540", "0.00", "0.00"}, {c(21), c(22), c(25)})
        Assert.Equal("5", sProcessi)
        Assert.Equal(Tabella("DbThermaDyne", "CUTCHART"), aFac)
    End Sub

    <Fact>
    Public Sub RigaCortaChiudeIFile()
        ' A C row with too few fields stops the conversion; its files are closed, so the next run works.
        Assert.ThrowsAny(Of Exception)(Function() Converti("002_ConvertiCSV", "CUTCHART", , "C,10"))
        Assert.Equal(Tabella("DbThermaDyne", "CUTCHART"), Converti("002_ConvertiCSV", "CUTCHART"))
    End Sub

End Class

<Trait("Programma", "V3")>
Public Class ConvertiCSV003Tests

    <Fact>
    Public Sub ConvertiCutchartKjellberg()
        Dim aFac() As String = Converti("003_ConvertiCSV", "KJ_CUTCHART")
        Dim r()() As String = aFac.Select(Function(s) s.Split(","c)).Where(Function(a) IsNumeric(a(0))).ToArray()
        ' New H by material (St37 23000+, CrNi 24000+), the marking reference remapped to it,
        ' "Nein" put at 41 in the 45-field rows and the three fields appended.
        Assert.Equal({"23000", "23001", "24000", "23002", "24001"}, r.Select(Function(a) a(0)))
        Assert.Equal({"23002", "24001"}, {r(0)(33), r(2)(33)})
        Assert.All(r, Sub(a) Assert.Equal({"Nein", "0.3", "0.5", "80"}, {a(41), a(46), a(47), a(48)}))
        Assert.Equal(Tabella("DbKjellberg", "KJ_CUTCHART"), aFac)
    End Sub

    <Fact>
    Public Sub RigaCortaChiudeIFile()
        ' A process row with too few fields stops the conversion; its files are closed, so the next run works.
        Assert.ThrowsAny(Of Exception)(Function() Converti("003_ConvertiCSV", "KJ_CUTCHART", , "7,1.0037 St37"))
        Assert.Equal(Tabella("DbKjellberg", "KJ_CUTCHART"), Converti("003_ConvertiCSV", "KJ_CUTCHART"))
    End Sub

End Class

<Trait("Programma", "V4")>
Public Class ConvertiCSV004Tests

    <Fact>
    Public Sub ConvertiCutchartXPR()
        Dim aFac() As String = Converti("004_ConvertiCSV", "XPR_CUTCHART")
        ' The source is left with "." decimals; the two header lines dropped; each row prefixed
        ' with its H by material, separated by "," and ended by the two HCS delays.
        Assert.DoesNotContain(",", File.ReadAllText(Path.Combine(Cartella, "XPR_CUTCHART.CSV")))
        Assert.Equal({"21000", "22000", "22001", "23000"}, aFac.Select(Function(s) s.Split(","c)(0)))
        Assert.All(aFac, Sub(s) Assert.EndsWith(",0.3,0.5", s))
        Assert.Equal("2.3", aFac(1).Split(","c)(29))
        Assert.Equal(Tabella("DbHyperThermXPR", "XPR_CUTCHART"), aFac)
    End Sub

    <Fact>
    Public Sub SorgenteSeparataDaVirgole()
        ' A source whose fields are separated by "," (decimals by ".") gives the same table.
        Assert.Equal(Tabella("DbHyperThermXPR", "XPR_CUTCHART"), Converti("004_ConvertiCSV", "XPR_CUTCHART", fSorgente:=Function(s) s.Replace(",", ".").Replace(";", ",")))
    End Sub

    <Fact>
    Public Sub RigaVuotaChiudeIFile()
        ' A blank last line stops the conversion; its files are closed, so the next run works.
        Assert.ThrowsAny(Of Exception)(Function() Converti("004_ConvertiCSV", "XPR_CUTCHART", , ""))
        Assert.Equal(Tabella("DbHyperThermXPR", "XPR_CUTCHART"), Converti("004_ConvertiCSV", "XPR_CUTCHART"))
    End Sub

End Class
