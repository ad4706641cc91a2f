Option Strict Off
Option Explicit On

Imports System.Threading.Tasks
Imports DorbeFen

''' <summary>The oxy-fuel screen (O): no plasma console, OssiTaglio=YES, technology 0 from the PLC.</summary>
<Trait("Programma", "O")>
Public Class OssiTaglioTests

    ' Show, save/factory, edit, thickness choice, send button.
    Private Const BIT As Integer = 1 Or 2 Or 4 Or 8 Or 32
    ''' <summary>
    ''' The oxy-fuel records file in the exe folder. The tests share one started program and its
    ''' files, so EliminaIlPrimoSpessoreDellaLista puts this file back from a copy.
    ''' </summary>
    Private ReadOnly sUsr As String = Path.Combine(Cartella, "DbOxyFuel", "OxyFuel.USR")

    ''' <summary>
    ''' Each test builds a new instance, but Avvia returns at once when called again with the same
    ''' "", "YES", "NO", so the program and its data carry over between tests.
    ''' </summary>
    Public Sub New()
        Programma.Avvia("", "YES", "NO")
        ' Technology 0 goes into word 101 before the bits reach word 100, so the pass that sees
        ' the bits already finds the oxy-fuel technology.
        ScriviWordPlc(101, 0)
        ScriviWordPlc(100, BIT)
        Assert.True(Aspetta(Function() frmOssiTaglio1.Visible))
    End Sub

    ''' <summary>
    ''' The wait on txtProcesso ending in, for s = "20", " 20mm" shows that the program loaded the
    ''' new record, not just that the combo changed.
    ''' </summary>
    Private Sub Spessore(ByVal s As String)
        ' A choice is taken only once a timer pass has read the PLC's permissions, which enable the combo.
        Assert.True(Aspetta(Function() frmOssiTaglio1.cbSpessore.Enabled))
        Esegui(Sub() frmOssiTaglio1.cbSpessore.SelectedItem = s)
        Assert.True(Aspetta(Function() frmOssiTaglio1.txtProcesso.Text.EndsWith(" " & s & "mm")))
    End Sub

    ''' <summary>
    ''' Gives the whole "key=..." line, or Nothing when no line starts with it; the "=" keeps
    ''' "Spessore_1" from matching "Spessore_12".
    ''' </summary>
    Private Function Record(ByVal sKey As String) As String
        Return File.ReadAllLines(sUsr).FirstOrDefault(Function(l) l.StartsWith(sKey & "="))
    End Function

    <Fact>
    Public Sub PlcMostraLoSchermo()
        ' With the bits at 0 the screen hides, and raising them again must show it.
        ScriviWordPlc(100, 0)
        Assert.True(Aspetta(Function() Not frmOssiTaglio1.Visible))
        ScriviWordPlc(100, BIT)
        ' The pass that shows the screen echoes the bits after it.
        Assert.True(Aspetta(Function() frmOssiTaglio1.Visible And (LeggiWordPlc(120) And BIT) = BIT))
        ' Word 121 echoes the technology written to 101, which is 0 here.
        Assert.Equal(0, LeggiWordPlc(121))
        Assert.StartsWith("H10", Leggi(Function() frmOssiTaglio1.txtProcesso.Text))
    End Sub

    <Fact>
    Public Sub SceltaSpessore()
        Spessore("20")
        Assert.Equal("450", Leggi(Function() frmOssiTaglio1.txtVelocita.Text))
        Assert.Equal("H10020 - 20mm", Leggi(Function() frmOssiTaglio1.txtProcesso.Text))
        ' The chosen thickness is also kept in OssiTaglio.ini.
        Assert.Contains("Spessore=20", File.ReadAllText(Path.Combine(Cartella, "Configuration", "OssiTaglio.ini")))
    End Sub

    <Fact>
    Public Sub SceltaProcessoDallaLista()
        Spessore("5")
        ' The modal dialog blocks the click's Invoke until it closes, so the click runs on a task
        ' while the dialog's own loop serves the test's calls.
        Dim t = Task.Run(Sub() Clicca(frmOssiTaglio1.txtProcesso))
        Dim dlg = Dialogo(Of frmSelezionaProcessi)()
        ' The row is picked and chosen in one go: the dialog's activation fills the grid and moves its row.
        Assert.True(Aspetta(Function()
                                With dlg.fGridProcesso
                                    ' Setting Row makes Text read that row; the whole scan repeats
                                    ' on each poll because the grid stays empty until activation
                                    ' fills it.
                                    For i = 0 To .Rows - 1
                                        .Row = i
                                        If .Text = "H10030 - 30mm" Then dlg.butSeleziona.PerformClick() : Return True
                                    Next
                                End With
                                Return False
                            End Function))
        ' The task ends only once the dialog has closed and the click handler has returned.
        Assert.True(t.Wait(Attesa))
        Assert.Equal("380", Leggi(Function() frmOssiTaglio1.txtVelocita.Text))
        Assert.Equal("30", Leggi(Function() frmOssiTaglio1.cbSpessore.Text))
    End Sub

    <Fact>
    Public Sub ModificaSalvaERipristina()
        Spessore("5")
        ' The box takes "1,7" with a comma, but the record below stores "1.7" with a point; the
        ' typed value turns red before F2 saves it.
        Esegui(Sub() frmOssiTaglio1.txtKerf.Text = "1,7")
        Assert.Equal(Drawing.Color.Red.ToArgb, Leggi(Function() frmOssiTaglio1.txtKerf.ForeColor.ToArgb))
        Premi(frmOssiTaglio1, Keys.F2)
        Assert.StartsWith("Spessore_5=H10005,700,1.7,", Record("Spessore_5"))
        ' Moving to 10mm and back reloads 5mm, so kerf 1,7 proves the save reached the file.
        Spessore("10")
        Spessore("5")
        Assert.Equal("1,7", Leggi(Function() frmOssiTaglio1.txtKerf.Text))
        ' F1 puts back kerf 1,5 on screen and 1.5 in the record.
        Premi(frmOssiTaglio1, Keys.F1)
        Assert.Equal("1,5", Leggi(Function() frmOssiTaglio1.txtKerf.Text))
        Assert.StartsWith("Spessore_5=H10005,700,1.5,", Record("Spessore_5"))
    End Sub

    <Fact>
    Public Sub AggiungeEdEliminaSpessore()
        ' The add button is visible only while the thickness combo is active.
        Esegui(Sub() frmOssiTaglio1.ActiveControl = frmOssiTaglio1.cbSpessore)
        Assert.True(Leggi(Function() frmOssiTaglio1.butAggiungiElemento.Visible))
        Dim t = Task.Run(Sub() Premi(frmOssiTaglio1, Keys.F3))
        Dim dlg = Dialogo(Of frmSelezionaItem)()
        Esegui(Sub()
                   dlg.cbElementi.SelectedItem = "12"
                   dlg.butAggiungi.PerformClick()
               End Sub)
        Assert.True(t.Wait(Attesa))
        Assert.Equal("12", Leggi(Function() frmOssiTaglio1.cbSpessore.Text))
        Assert.StartsWith("Spessore_12=H10031,", Record("Spessore_12"))
        Assert.EndsWith(",12", Record("Item"))

        ' F4 deletes the current thickness after OK, taking its record and its entry in Item.
        t = Task.Run(Sub() Premi(frmOssiTaglio1, Keys.F4))
        Rispondi("OK")
        Assert.True(t.Wait(Attesa))
        Assert.Null(Record("Spessore_12"))
        Assert.Equal("Item=5,10,20,30", Record("Item"))
        Assert.DoesNotContain("12", Leggi(Function() frmOssiTaglio1.cbSpessore.Items.Cast(Of String).ToArray))
    End Sub

    <Fact>
    Public Sub EliminaIlPrimoSpessoreDellaLista()
        ' 5mm is H10005, the first process of the list: the screen must move off the deleted thickness.
        Dim sPrima As String = File.ReadAllText(sUsr)
        Spessore("5")
        ' F4 acts on the thickness combo, so it must be active here as well.
        Esegui(Sub() frmOssiTaglio1.ActiveControl = frmOssiTaglio1.cbSpessore)
        Dim t = Task.Run(Sub() Premi(frmOssiTaglio1, Keys.F4))
        Rispondi("OK")
        Assert.True(t.Wait(Attesa))
        Assert.Null(Record("Spessore_5"))
        Assert.DoesNotContain(" - 5mm", Leggi(Function() frmOssiTaglio1.txtProcesso.Text))
        Assert.DoesNotContain("Spessore=5", File.ReadAllLines(Path.Combine(Cartella, "Configuration", "OssiTaglio.ini")))

        ' 5 goes back as the operator adds it, and the file as it was, for the other cases.
        t = Task.Run(Sub() Premi(frmOssiTaglio1, Keys.F3))
        Dim dlg = Dialogo(Of frmSelezionaItem)()
        Esegui(Sub()
                   dlg.cbElementi.SelectedItem = "5"
                   dlg.butAggiungi.PerformClick()
               End Sub)
        Assert.True(t.Wait(Attesa))
        ' The file text is restored, then 10mm is chosen so the screen rests on a thickness that
        ' exists.
        File.WriteAllText(sUsr, sPrima)
        Spessore("10")
    End Sub

    <Fact>
    Public Sub InvioDaBottone()
        Spessore("10")
        Assert.True(Aspetta(Function() frmOssiTaglio1.butInviaDati.Enabled))
        Premi(frmOssiTaglio1, Keys.F10)
        ' F10 writes the 10mm record as 13 floats from word 340, sets 10010 in word 123 and raises
        ' bit 8192 in word 120; the bit clears once the PLC answers with 8192 in word 100.
        Assert.Equal(New Double() {600, 1.8, 15, 3, 0.8, 50, 0.5, 0.3, 2.5, 0.4, 3.5, 6, 3}, LeggiFloatPlc(340, 13))
        Assert.True(Aspetta(Function() LeggiWordPlc(123) = 10010 And (LeggiWordPlc(120) And 8192) <> 0))
        ScriviWordPlc(100, BIT Or 8192)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 8192) = 0))
        ScriviWordPlc(100, BIT)
    End Sub

    <Fact>
    Public Sub RichiestaDalPlc()
        ScriviWordPlc(102, 0)
        ' The PLC asks for process 10020 with bit 64. The program loads the 20mm values (speed
        ' 450, as in SceltaSpessore) and echoes 64 until the PLC drops it.
        ScriviWordPlc(103, 10020)
        ScriviWordPlc(100, BIT Or 64)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 64) <> 0))
        Assert.Equal(10020, LeggiWordPlc(123))
        Assert.Equal(New Double() {450, 2.2, 25, 5, 1.2, 50, 0.5, 0.3, 3, 0.5, 4, 7, 4}, LeggiFloatPlc(340, 13))
        ScriviWordPlc(100, BIT)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 64) = 0))
    End Sub

    <Fact>
    Public Sub RichiestaNonOssitaglioDaErrore1002()
        ScriviWordPlc(102, 0)
        ' Process 30010 is refused with 1002 in word 129, which clears once the PLC echoes 1002 in
        ' word 109, as Riconosci does with words 105 and 125.
        ScriviWordPlc(103, 30010)
        ScriviWordPlc(100, BIT Or 64)
        Assert.True(Aspetta(Function() LeggiWordPlc(129) = 1002))
        ScriviWordPlc(100, BIT)
        ScriviWordPlc(109, 1002)
        Assert.True(Aspetta(Function() LeggiWordPlc(129) = 0))
        ' Resets the echo so the next test starts with word 109 at 0.
        ScriviWordPlc(109, 0)
    End Sub

End Class
