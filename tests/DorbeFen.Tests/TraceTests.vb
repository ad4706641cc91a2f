Option Strict Off
Option Explicit On

Imports System.Drawing
Imports DorbeFen

''' <summary>
''' The trace window and the timing chart, shown from the logo of the Hypertherm screen, whose serial
''' line runs to the generator stand-in (GeneratoreHyperSeriale, HyperTests.vb).
''' </summary>
<Trait("Programma", "G")>
Public Class TraceTests
    Implements IClassFixture(Of GeneratoreHyperSeriale)

    Public Sub New(ByVal g As GeneratoreHyperSeriale)
        ' The PLC shows the plasma screen and reports both generators on, so the console polls them.
        ScriviWordPlc(101, 1)
        ScriviWordPlc(104, 3)
        ScriviWordPlc(100, 1)
        Assert.True(Aspetta(Function() frmPlasmaHyper1.Visible))
        If Not Leggi(Function() frmTrace1.Visible) Then Clicca(frmPlasmaHyper1.Picture1)
        Assert.True(Aspetta(Function() frmTrace1.Visible))
    End Sub

    Private Sub MostraTiming()
        If Leggi(Function() frmTrace1.chkTiming.Checked) Then Clicca(frmTrace1.chkTiming)
        Clicca(frmTrace1.chkTiming)
        Assert.True(Aspetta(Function() frmTiming1.Visible))
    End Sub

    <Fact>
    Public Sub LogoNascondeEMostraTrace()
        MostraTiming()
        Clicca(frmPlasmaHyper1.Picture1)
        Assert.True(Aspetta(Function() Not frmTrace1.Visible And Not frmTiming1.Visible))
        Clicca(frmPlasmaHyper1.Picture1)
        Assert.True(Aspetta(Function() frmTrace1.Visible))
    End Sub

    <Fact>
    Public Sub TraceMostraTxRxESalvaLog()
        ' With the serial line on (OUT_CONFIG 2) the log buttons are enabled.
        Assert.True(Leggi(Function() frmTrace1.butSalva.Enabled And frmTrace1.butOpenFile.Enabled))
        Assert.True(Aspetta(Function() frmTrace1.txtTrace.Text.Contains(" - TX(GET_PS_INFO): >079") And frmTrace1.txtTrace.Text.Contains(" - RX(079): >079")))
        Assert.True(Leggi(Function() CInt(frmTrace1.txtNumMsgTX.Text) > 0 And CInt(frmTrace1.txtNumMsgRX.Text) > 0))
        Dim aPrima() As String = Directory.GetFiles(Cartella, "*.log")
        Esegui(Sub() frmTrace1.butSalva.PerformClick())
        Dim nRX As Integer = Leggi(Function() CInt(frmTrace1.txtNumMsgRX.Text))
        Assert.True(Aspetta(Function() CInt(frmTrace1.txtNumMsgRX.Text) > nRX + 1))
        Esegui(Sub() frmTrace1.butSalva.PerformClick())
        Dim sLog As String = Directory.GetFiles(Cartella, "*.log").Except(aPrima).Single()
        Assert.Matches("^\d{4}-\d{1,2}-\d{1,2}-\d{1,2}-\d{1,2}-\d{1,2}\.log$", Path.GetFileName(sLog))
        Assert.Contains(" - RX(", File.ReadAllText(sLog))
        File.Delete(sLog)
    End Sub

    <Fact>
    Public Sub ApreLogInNotepad()
        Dim sLog As String = Path.Combine(Cartella, "prova trace.log")
        File.WriteAllText(sLog, "00:00:01:000 - TX(HELLO): >00090<")
        Environment.SetEnvironmentVariable("DORBEFEN_OPEN_FILE", sLog)
        Esegui(Sub() frmTrace1.butOpenFile.PerformClick())
        ' WinExec starts NOTEPAD.EXE (the stand-in) on the chosen file, quoted.
        Dim nPid As Integer
        Assert.True(Aspetta(Function()
                                For Each d In Directory.GetDirectories("/proc")
                                    Dim sCmd As String = ""
                                    Try : sCmd = File.ReadAllText(Path.Combine(d, "cmdline")) : Catch : End Try
                                    If sCmd.Contains("Notepad.exe") And sCmd.Contains(sLog) Then nPid = CInt(Path.GetFileName(d)) : Return True
                                Next
                                Return False
                            End Function))
        Process.GetProcessById(nPid).Kill()
        File.Delete(sLog)
    End Sub

    <Fact>
    Public Sub BitOutMostranoLeNotifiche()
        ' The boxes show D_IN_ABILITAZIONI (its preset) and D_OUT_NOTIFICHE bit by bit.
        Dim Parola = Function(c As Object) Enumerable.Range(0, 16).Sum(Function(i) If(c(i).Checked, 1 << i, 0))
        Assert.Equal(Leggi(Function() CInt(D_IN_ABILITAZIONI)), Leggi(Function() Parola(frmTrace1.chkBit)))
        Assert.Equal(Leggi(Function() CInt(D_OUT_NOTIFICHE)), Leggi(Function() Parola(frmTrace1.chkBitOut)))
    End Sub

    <Fact>
    Public Sub TimingDisegnaITempiDiRisposta()
        MostraTiming()
        Assert.True(Aspetta(Function() CInt(frmTiming1.txtUltimo.Text) > 0))
        ' The first reply's bar, in column 0, is taller at full scale 100 ms than at 500 ms.
        Clicca(frmTiming1.OptScala(1))
        Dim nAlta500 As Integer = Leggi(Function() Barra())
        Clicca(frmTiming1.OptScala(0))
        Assert.Equal("100 ms", Leggi(Function() frmTiming1.Label6.Text))
        Assert.True(Leggi(Function() Barra()) > nAlta500)
    End Sub

    ''' <summary>Yellow pixels in column 0 of the chart.</summary>
    Private Function Barra() As Integer
        Dim b As Bitmap = frmTiming1.Picture1.Image
        Return Enumerable.Range(0, b.Height).Count(Function(y) b.GetPixel(0, y).ToArgb() = Color.Yellow.ToArgb())
    End Function

End Class
