Option Strict Off
Option Explicit On

Imports System.Drawing
Imports System.Threading.Tasks
Imports System.Text.RegularExpressions
Imports DorbeFen

''' <summary>The Hypertherm console (H), started from DorbeFen.ini as its users start it.</summary>
<Trait("Programma", "H")>
Public Class HyperTests
    Implements IDisposable

    ' PLC bits: show, save/factory, edit values, choose process, send button, generator test.
    Friend Const Abilitazioni As Integer = 1 Or 2 Or 4 Or 8 Or 32 Or 128
    ' The screen as the start left it: process, the five combos and the 17 values of generator 1.
    Private Shared sAvvio() As String
    ''' <summary>A thickness the user added at the end of a user table that the start found.</summary>
    Private Const sAggiunta As String = "Spessore_8=H11299,500,2.7,0.6,0.5,0.3,3.1,5.0,7.0,154,130,78,25,73,65,35,25,50,220637,220638,220754,220439,220436,220435,220340"

    Public Sub New()
        ' A user table older than its factory one: its last line lacks the consumables, and the user added a line.
        PrimaDellAvvio = Sub()
                             Dim r As List(Of String) = File.ReadAllLines(Path.Combine(Cartella, "DbHyperTherm", "Stainless-HPR130.fac")).Select(Function(l) l.Replace("=H2", "=H1").Replace("=Factory", "=User")).ToList()
                             r(r.Count - 1) = String.Join(",", Split(r(r.Count - 1), ",").Take(18))
                             r.Add(sAggiunta)
                             File.WriteAllLines(Path.Combine(Cartella, "DbHyperTherm", "Stainless-HPR130.usr"), r)
                         End Sub
        Programma.Avvia("HyperTherm")
        If sAvvio Is Nothing Then sAvvio = Leggi(Function() Schermo())
    End Sub

    ''' <summary>The PLC shows the console with every permission.</summary>
    Friend Shared Sub Mostra()
        ScriviWordPlc(101, 1)
        ScriviWordPlc(100, Abilitazioni)
        ' Shown and every permission handled: the console echoes them to the PLC a pass later.
        Assert.True(Aspetta(Function() frmPlasmaHyper1.Visible And (LeggiWordPlc(120) And Abilitazioni) = Abilitazioni))
    End Sub

    ''' <summary>The PLC hides the console again, so each test starts from the screen the PLC has not shown yet.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ScriviWordPlc(100, 0)
        Aspetta(Function() Not frmPlasmaHyper1.Visible And (LeggiWordPlc(120) And Abilitazioni) = 0)
    End Sub

    Friend Shared Function Schermo() As String()
        With frmPlasmaHyper1
            Return {.txtFunzioneH.Text, .cbTipoTorcia(1).Text, .cbMateriale(1).Text, .cbCorrente(1).Text, .cbTipoGas(1).Text, .cbSpessore(1).Text}.Concat(Caselle(1).Select(Function(t) t.Text)).ToArray()
        End With
    End Function

    ''' <summary>The 17 boxes of generator n in the order of the table record and of the floats sent.</summary>
    Friend Shared Function Caselle(ByVal n As Short) As TextBox()
        With frmPlasmaHyper1
            Return {.txtVelocita(n), .txtKerf(n), .txtTempoSfondamento(n), .txtRitardoInserzione(n), .txtRitardoMovimento(n), .txtAltezzaTaglio(n),
                    .txtAltezzaTrasferimento(n), .txtAltezzaSfondamento(n), .txtTensioneArco(n), .txtCorrenteArco(n), .txtCorrenteSpigolo(n),
                    .txtPlasmaPreflusso(n), .txtPlasmaTaglio(n), .txtGas1(n), .txtGas2(n), .txtProtezionePreflusso(n), .txtProtezioneTaglio(n)}
        End With
    End Function

    ''' <summary>The fields after the H number of process sH in a table file: 17 values, then 7 consumables.</summary>
    Friend Shared Function Record(ByVal sTabella As String, ByVal sH As String) As String()
        Return Split(File.ReadAllLines(Path.Combine(Cartella, "DbHyperTherm", sTabella)).First(Function(r) r.Contains("=" & sH & ",")), ",").Skip(1).ToArray()
    End Function

    ''' <summary>The first 17 values, written with "." in the tables and with "," on the screen.</summary>
    Friend Shared Function Valori(ByVal a As IEnumerable(Of String)) As Double()
        Return a.Take(17).Select(Function(v) Val(Replace(v, ",", "."))).ToArray()
    End Function

    Friend Shared Function ValoriGeneratore(ByVal n As Short) As Double()
        Return Valori(Leggi(Function() Caselle(n).Select(Function(t) t.Text).ToArray()))
    End Function

    Private Shared Function Ini(ByVal sSezione As String, ByVal sChiave As String) As String
        Return Leggi(Function() LeggiKeyTabella(sSezione, sChiave, szConfigFilePathHyper))
    End Function

    ''' <summary>The user's choice in the combos of the active generator: torch, material, current, gas, thickness.</summary>
    Private Shared Sub Scegli(ByVal ParamArray a() As String)
        Esegui(Sub()
                   With frmPlasmaHyper1
                       Dim n As Short = IndexGeneratoreAttuale
                       Dim cb() As ComboBox = {.cbTipoTorcia(n), .cbMateriale(n), .cbCorrente(n), .cbTipoGas(n), .cbSpessore(n)}
                       For i = 0 To 4
                           cb(i).SelectedIndex = cb(i).Items.IndexOf(a(i))
                       Next
                   End With
               End Sub)
    End Sub

    ''' <summary>A key typed into a box; True when the box takes it.</summary>
    Private Shared Function Digita(ByVal t As TextBox, ByVal c As Char) As Boolean
        Dim e As New KeyPressEventArgs(c)
        Esegui(Sub() GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(t, {e}))
        Return Not e.Handled
    End Function

    ''' <summary>A modal window opened by a key of the console: the key runs on in t until the window closes.</summary>
    Friend Shared Function Apri(Of F As Form)(ByVal k As Keys, ByRef t As Task) As F
        Return Utente.Apri(Of F)(Sub() Premi(frmPlasmaHyper1, k), t)
    End Function

    <Fact>
    Public Sub PlcMostraLoSchermoAlTickSuccessivo()
        Assert.False(Leggi(Function() frmPlasmaHyper1.Visible))
        ScriviWordPlc(101, 1)
        ScriviWordPlc(100, 1)
        Assert.True(Aspetta(Function() frmPlasmaHyper1.Visible))
        Assert.True(Aspetta(Function() LeggiWordPlc(121) = 1))
    End Sub

    <Fact>
    Public Sub AvvioMostraIlProcessoDelFileIni()
        ' [Generatore 1] of HyperTherm.ini; the .usr tables are made from the .fac, whose numbers H2… become H1….
        Assert.Equal({"H11105 - MildSteel - 130A - O2/Air - 6mm", "HPR130", "MildSteel", "130", "O2/Air", "6"}, sAvvio.Take(6))
        Assert.Equal(Valori(Record("MildSteel-HPR130.fac", "H21105")), Valori(sAvvio.Skip(6)))
        Assert.Equal(Record("MildSteel-HPR130.fac", "H21105"), Record("MildSteel-HPR130.usr", "H11105"))
        ' Generators 3 and 4 are absent: their tabs are gone. The processes of the torch are exported.
        Assert.Equal(2, Leggi(Function() frmPlasmaHyper1.tabStripHyper.TabPages.Count))
        Dim sExport As String = Path.Combine(Leggi(Function() szPathFileExport).Replace("\", "/"), "HYPERTHERM-HPR130.USR")
        Assert.Matches("H11105 +User +MildSteel +130A +O2/Air +6mm", File.ReadAllText(sExport))
    End Sub

    <Fact>
    Public Sub AvvioCompletaLaTabellaUtenteESerbaLeSueRighe()
        Dim r() As String = File.ReadAllLines(Path.Combine(Cartella, "DbHyperTherm", "Stainless-HPR130.usr"))
        Assert.Equal(sAggiunta, r.Last())
        Assert.Equal(Record("Stainless-HPR130.fac", "H21208").Skip(17), Record("Stainless-HPR130.usr", "H11208").Skip(17))
    End Sub

    <Fact>
    Public Sub CombiMostranoIValoriDelProcesso()
        Mostra()
        Scegli("HPR130", "Stainless", "80", "N2/N2", "10")
        Assert.Equal("H11202 - Stainless - 80A - N2/N2 - 10mm", Leggi(Function() frmPlasmaHyper1.txtFunzioneH.Text))
        Assert.Equal(Valori(Record("Stainless-HPR130.usr", "H11202")), ValoriGeneratore(1))
        Assert.Equal({"Stainless", "80", "N2/N2", "10", "11202"}, {"Materiale", "Corrente", "TipoGas", "Spessore", "FunzioneH"}.Select(Function(k) Ini("Generatore 1", k)))
    End Sub

    <Fact>
    Public Sub ListaProcessiCaricaLaScelta()
        Mostra()
        Const sScelta As String = "H11108 - MildSteel - 130A - O2/O2 - 12mm"
        Dim t As Task = Task.Run(Sub() Clicca(frmPlasmaHyper1.txtFunzioneH))
        Assert.True(Aspetta(Function() Application.OpenForms.OfType(Of frmSelezionaProcessi).Any(Function(x) x.Visible)))
        Dim f As frmSelezionaProcessi = Leggi(Function() Application.OpenForms.OfType(Of frmSelezionaProcessi).First)
        ' The list opens on the console's process.
        Assert.True(Aspetta(Function() f.fGridProcesso.Text = frmPlasmaHyper1.txtFunzioneH.Text))
        Esegui(Sub()
                   f.fGridProcesso.Row = Array.IndexOf(ListaProcessi, sScelta)
                   f.butSeleziona.PerformClick()
               End Sub)
        Assert.True(t.Wait(Attesa))
        Assert.Equal({sScelta, "HPR130", "MildSteel", "130", "O2/O2", "12"}, Leggi(Function() Schermo()).Take(6))
        Assert.Equal(Valori(Record("MildSteel-HPR130.usr", "H11108")), ValoriGeneratore(1))
        Assert.Equal("12", Ini("Generatore 1", "Spessore"))
    End Sub

    <Fact>
    Public Sub ValoreModificatoInRossoEscRipristina()
        Mostra()
        Scegli("HPR130", "MildSteel", "80", "O2/Air", "6")
        Dim t As TextBox = frmPlasmaHyper1.txtVelocita(1)
        Assert.False(Digita(t, "x"c))
        Assert.True(Digita(t, "4"c))
        Esegui(Sub() t.Text = "4")
        Assert.Equal(255, Leggi(Function() ColorTranslator.ToOle(t.ForeColor)))
        ' Esc puts the value of the user table back.
        Digita(t, ChrW(27))
        Assert.Equal(Record("MildSteel-HPR130.usr", "H11101")(0), Leggi(Function() t.Text))
        Assert.NotEqual(255, Leggi(Function() ColorTranslator.ToOle(t.ForeColor)))
        ' Without PLC bit 4 no value can be typed.
        ScriviWordPlc(100, Abilitazioni And Not 4)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 4) = 0))
        Assert.False(Digita(t, "4"c))
    End Sub

    <Fact>
    Public Sub EscRipristinaIlValoreSalvato()
        Mostra()
        Scegli("HPR130", "MildSteel", "80", "O2/Air", "12")
        Dim t As TextBox = frmPlasmaHyper1.txtVelocita(1)
        Esegui(Sub() t.Text = "300")
        Premi(frmPlasmaHyper1, Keys.F2)
        Esegui(Sub() t.Text = "4")
        Digita(t, ChrW(27))
        Assert.Equal("300", Leggi(Function() t.Text))
    End Sub

    <Fact>
    Public Sub F2SalvaIlValoreNelFileUsr()
        Mostra()
        Scegli("HPR130", "MildSteel", "130", "O2/Air", "12")
        Esegui(Sub() frmPlasmaHyper1.txtVelocita(1).Text = "500")
        Premi(frmPlasmaHyper1, Keys.F2)
        Dim r() As String = Record("MildSteel-HPR130.usr", "H11106")
        Assert.Equal("500", r(0))
        Assert.Equal(Record("MildSteel-HPR130.fac", "H21106").Skip(17), r.Skip(17))
        ' Another thickness and back: the value comes from the table again.
        Scegli("HPR130", "MildSteel", "130", "O2/Air", "6")
        Scegli("HPR130", "MildSteel", "130", "O2/Air", "12")
        Assert.Equal("500", Leggi(Function() frmPlasmaHyper1.txtVelocita(1).Text))
    End Sub

    <Fact>
    Public Sub F1RipristinaIValoriDiFabbrica()
        Mostra()
        Scegli("HPR130", "MildSteel", "130", "O2/O2", "6")
        Esegui(Sub() frmPlasmaHyper1.txtKerf(1).Text = "9")
        Premi(frmPlasmaHyper1, Keys.F2)
        Assert.Equal("9", Record("MildSteel-HPR130.usr", "H11107")(1))
        Premi(frmPlasmaHyper1, Keys.F1)
        Dim fac() As Double = Valori(Record("MildSteel-HPR130.fac", "H21107"))
        Assert.Equal(fac, ValoriGeneratore(1))
        Assert.Equal(fac, Valori(Record("MildSteel-HPR130.usr", "H11107")))
    End Sub

    <Fact>
    Public Sub CambioGeneratoreScriveGeneratoreAttivo()
        Mostra()
        Esegui(Sub() frmPlasmaHyper1.tabStripHyper.SelectedIndex = 1)
        Assert.Equal("2", Ini("Generale", "GeneratoreAttivo"))
        Assert.Equal("H12206 - Stainless - 260A - N2/N2 - 10mm", Leggi(Function() frmPlasmaHyper1.txtFunzioneH.Text))
        Assert.Equal(Valori(Record("Stainless-HPR260.usr", "H12206")), ValoriGeneratore(2))
        Esegui(Sub() frmPlasmaHyper1.tabStripHyper.SelectedIndex = 0)
        Assert.Equal("1", Ini("Generale", "GeneratoreAttivo"))
    End Sub

    <Fact>
    Public Sub F10ScriveIFloatEFunzioneH()
        Mostra()
        Scegli("HPR130", "MildSteel", "130", "O2/Air", "6")
        Premi(frmPlasmaHyper1, Keys.F10)
        Assert.Equal(Valori(Record("MildSteel-HPR130.usr", "H11105")), LeggiFloatPlc(300, 17))
        Assert.True(Aspetta(Function() LeggiWordPlc(123) = 11105 And LeggiWordPlc(122) = 1 And (LeggiWordPlc(120) And 8192) <> 0))
        ' The PLC takes the data: its bit 8192 clears the console's.
        ScriviWordPlc(100, Abilitazioni Or 8192)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 8192) = 0))
    End Sub

    <Fact>
    Public Sub RichiestaPlcScriveIFloatEBit64()
        Mostra()
        ' The request looks in the table of the generator's torch and material.
        Scegli("HPR130", "MildSteel", "130", "O2/Air", "6")
        ScriviWordPlc(102, 1)
        ScriviWordPlc(103, 11104)
        ScriviWordPlc(100, Abilitazioni Or 64)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 64) <> 0))
        Assert.Equal({11104, 1}, {LeggiWordPlc(123), LeggiWordPlc(122)})
        Assert.Equal(Valori(Record("MildSteel-HPR130.usr", "H11104")), LeggiFloatPlc(300, 17))
        ScriviWordPlc(100, Abilitazioni)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 64) = 0))
    End Sub

    <Fact>
    Public Sub ProcessoIgnotoDaErrore1002CheIlPlcRiconosce()
        Mostra()
        ScriviWordPlc(102, 1)
        ScriviWordPlc(103, 11999)
        ScriviWordPlc(100, Abilitazioni Or 64)
        Assert.True(Aspetta(Function() LeggiWordPlc(125) = 1002))
        Assert.Equal(0, LeggiWordPlc(120) And 64)
        ScriviWordPlc(100, Abilitazioni)
        ScriviWordPlc(105, 1002)
        Assert.True(Aspetta(Function() LeggiWordPlc(125) = 0))
        ScriviWordPlc(105, 0)
    End Sub

    <Fact>
    Public Sub F4MostraIConsumabiliDelProcesso()
        Mostra()
        Scegli("HPR130", "Stainless", "130", "N2/N2", "10")
        Dim t As Task = Nothing
        Dim f As frmHyperConsumabili = Apri(Of frmHyperConsumabili)(Keys.F4, t)
        Assert.True(Aspetta(Function() f.txtProcessoAttivo.Text = frmPlasmaHyper1.txtFunzioneH.Text))
        Assert.Equal(Record("Stainless-HPR130.usr", Left(f.txtProcessoAttivo.Text, 6)).Skip(17),
                     Leggi(Function() {f.txtRetainingCap, f.txtShield, f.txtInnerRetainingCap, f.txtNozzle, f.txtSwirlRing, f.txtElectrode, f.txtCooligTube}.Select(Function(x) x.Text).ToArray()))
        Esegui(Sub() f.butChiudi.PerformClick())
        Assert.True(t.Wait(Attesa))
    End Sub

    <Fact>
    Public Sub F5MostraLaDiagnosticaDelGeneratore()
        Mostra()
        Dim t As Task = Nothing
        Dim f As frmHyperDiag = Apri(Of frmHyperDiag)(Keys.F5, t)
        Assert.False(Leggi(Function() frmPlasmaHyper1.Visible))
        Assert.True(Aspetta(Function() f.labTitolo.Text = frmPlasmaHyper1.txtFunzioneH.Text))
        Assert.True(Leggi(Function() f.butTestPreflow.Enabled And f.txtST(1).Text = "0"))
        Premi(f, Keys.F10)
        Assert.True(t.Wait(Attesa))
        ' The screen takes clicks and keys again.
        Assert.True(Leggi(Function() frmPlasmaHyper1.Visible And frmPlasmaHyper1.Enabled))
    End Sub

End Class

''' <summary>
''' The generator stand-in (stubs/devices) on a socat pseudo-terminal pair named by COM1, and the console
''' started with HyperTherm.ini CollegamentoSeriale=YES; generator 1 reports warning 20 until it is cleared.
''' </summary>
Public Class GeneratoreHyperSeriale
    Implements IDisposable

    Private ReadOnly aProcessi As New List(Of Process)
    Private ReadOnly sDispositivo As New System.Text.StringBuilder

    Public Sub New()
        Dim sTty As String = Path.Combine(Path.GetTempPath(), "ttyH" & Process.GetCurrentProcess().Id)
        Avvia("socat", "pty,raw,echo=0,link=" & sTty & " pty,raw,echo=0,link=" & sTty & "dev")
        Dim t As Date = Now.AddMilliseconds(Attesa)
        Do Until File.Exists(sTty & "dev") Or Now > t : Thread.Sleep(50) : Loop
        Avvia("mono", Path.Combine(Cartella, "..", "..", "..", "devices", "Generatori.exe") & " H " & sTty & "dev 20")
        Environment.SetEnvironmentVariable("COM1", sTty)
        PrimaDellAvvio = Sub() DorbeFen.Generali.WritePrivateProfileString("Generale", "CollegamentoSeriale", "YES", Path.Combine(Cartella, "Configuration", "HyperTherm.ini"))
        Programma.Avvia("HyperTherm")
    End Sub

    ''' <summary>The frames the device has received and sent so far.</summary>
    Public ReadOnly Property Dispositivo As String
        Get
            SyncLock sDispositivo
                Return sDispositivo.ToString()
            End SyncLock
        End Get
    End Property

    Private Sub Avvia(ByVal sExe As String, ByVal sArgomenti As String)
        Dim p As Process = Process.Start(New ProcessStartInfo(sExe, sArgomenti) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        AddHandler p.OutputDataReceived, Sub(o, e)
                                              SyncLock sDispositivo
                                                  sDispositivo.AppendLine(e.Data)
                                              End SyncLock
                                          End Sub
        p.BeginOutputReadLine()
        aProcessi.Add(p)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each p In aProcessi
            p.Kill()
        Next
        For Each f In Directory.GetFiles(Path.GetTempPath(), "ttyH" & Process.GetCurrentProcess().Id & "*")
            File.Delete(f)
        Next
    End Sub
End Class

''' <summary>The Hypertherm console talking to its generators over the serial line.</summary>
<Trait("Programma", "HS")>
Public Class HyperSerialeTests
    Implements IClassFixture(Of GeneratoreHyperSeriale)

    Private ReadOnly g As GeneratoreHyperSeriale

    Public Sub New(ByVal g As GeneratoreHyperSeriale)
        Me.g = g
        ' Both generators powered (IN_STATO_GEN); the console shown with every permission.
        ScriviWordPlc(104, 3)
        HyperTests.Mostra()
        Esegui(Sub() If Not frmTrace1.Visible Then Clicca(frmPlasmaHyper1.Picture1))
    End Sub

    Private Shared Function Traccia() As String
        Return Leggi(Function() frmTrace1.txtTrace.Text)
    End Function

    <Fact>
    Public Sub AvvioMostraModelloEStatoDelGeneratore()
        Assert.True(Aspetta(Function() frmPlasmaHyper1.labModello.Text.Trim = "HPR260XD #1"))
        Assert.True(Aspetta(Function() Regex.IsMatch(frmTrace1.txtTrace.Text, "RX\(079\): >079.* ST0003 ")))
        ' The trace empties itself at 20000 characters: the next request shows again.
        Assert.True(Aspetta(Function() frmTrace1.txtTrace.Text.Contains("TX(GET_PS_INFO): >079A0<")))
    End Sub

    <Fact>
    Public Sub StatoDeiGeneratoriAlPlcEInBarra()
        ' Idle (ST 3) sets the generator's bit in OUT_STATO_GEN; the status bar shows each state.
        Assert.True(Aspetta(Function() LeggiWordPlc(124) = 3))
        Assert.True(Aspetta(Function() frmPlasmaHyper1.stbPlasmaHyper.Items(1).Text = "3" And frmPlasmaHyper1.stbPlasmaHyper.Items(2).Text = "3"))
    End Sub

    <Fact>
    Public Sub CambioGeneratoreLoSvegliaELoSaluta()
        ' The trace empties itself at 20000 characters: cleared first, it keeps what the change sends.
        Esegui(Sub() frmTrace1.butClear.PerformClick())
        Esegui(Sub() frmPlasmaHyper1.tabStripHyper.SelectedIndex = 1)
        Assert.True(Aspetta(Function() frmPlasmaHyper1.labModello.Text.Trim = "HPR260XD #2"))
        Assert.Matches("TX\(HELLO\): >00090<(.|\n)*TX\(WAKE\): >08500025F<", Traccia())
        Esegui(Sub() frmPlasmaHyper1.tabStripHyper.SelectedIndex = 0)
        Assert.True(Aspetta(Function() frmPlasmaHyper1.labModello.Text.Trim = "HPR260XD #1"))
    End Sub

    <Fact>
    Public Sub F10InviaIParametriAlGeneratore()
        ' Earlier sends are answered and traced before they leave the queue: count them once it is empty.
        Assert.True(Aspetta(Function() tComandiDaInviare_Hyper.nComandiPresenti = 0))
        Esegui(Sub() frmTrace1.butClear.PerformClick())
        Dim n As Integer = Regex.Matches(Traccia(), "SET_ALL_PARAMETERS: comando accettato").Count
        Dim r() As String = HyperTests.Record("MildSteel-HPR130.usr", Left(Leggi(Function() frmPlasmaHyper1.txtFunzioneH.Text), 6))
        Premi(frmPlasmaHyper1, Keys.F10)
        Assert.True(Aspetta(Function() Regex.Matches(frmTrace1.txtTrace.Text, "SET_ALL_PARAMETERS: comando accettato").Count > n))
        ' Current, corner current, plasma and shield gas codes (O2 1, Air 5), then the gas flows.
        Assert.True(Aspetta(Function() g.Dispositivo.Contains("RX >095" & String.Join(" ", {r(9), r(10), "1", "5", r(12), r(11), r(16), r(15), r(13), r(14)}))))
    End Sub

    <Fact>
    Public Sub RichiestaPlcInviaAlGeneratore2()
        ' Generator 2: generator 1 takes no request while its warning is not acknowledged (OUT_ERRORE_1 ≠ 0).
        ScriviWordPlc(102, 2)
        ScriviWordPlc(103, 12206)
        ScriviWordPlc(100, HyperTests.Abilitazioni Or 64)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 64) <> 0))
        Dim r() As String = HyperTests.Record("Stainless-HPR260.usr", "H12206")
        Assert.Equal(HyperTests.Valori(r), LeggiFloatPlc(300, 17))
        ' Generator 2 is woken and gets the process: current, corner current, N2 (6) and N2.
        Assert.True(Aspetta(Function() Regex.IsMatch(g.Dispositivo, "RX >08500025F<\s+TX >08500025F<\s+RX >095" & r(9) & " " & r(10) & " 6 6 ")))
        ScriviWordPlc(100, HyperTests.Abilitazioni)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 64) = 0))
    End Sub

    <Fact>
    Public Sub AvvisoRiconosciutoDalPlcVieneCancellato()
        ' Generator 1's warning 20 reaches OUT_ERRORE_1; the PLC acknowledges it in IN_ERRORE_1.
        Assert.True(Aspetta(Function() LeggiWordPlc(125) = 20))
        ScriviWordPlc(105, 20)
        ' CLEAR_WARNINGS goes out, and the generator then reports no error.
        Assert.True(Aspetta(Function() Regex.IsMatch(g.Dispositivo, "RX >131(.|\n)*CS1001 ST\d+ ER0000")))
        Assert.True(Aspetta(Function() LeggiWordPlc(125) = 0))
        ScriviWordPlc(105, 0)
    End Sub

    <Fact>
    Public Sub DiagnosticaAvviaEFermaIlTestDelPreflusso()
        Dim t As Task = Nothing
        Dim f As frmHyperDiag = HyperTests.Apri(Of frmHyperDiag)(Keys.F5, t)
        ' Activated enables the test buttons last; a click on a disabled one does nothing.
        Assert.True(Aspetta(Function() f.txtST(1).Text = "3" And f.txtCS(1).Text = "1001" And f.butTestPreflow.Enabled))
        ' Preflow test on: the generator's reply turns the button green, its state becomes 20; off again.
        Esegui(Sub() f.butTestPreflow.PerformClick())
        Assert.True(Aspetta(Function() ColorTranslator.ToOle(f.butTestPreflow.BackColor) = &H80FF80 And f.txtST(1).Text = "20"))
        Esegui(Sub() f.butTestPreflow.PerformClick())
        Assert.True(Aspetta(Function() ColorTranslator.ToOle(f.butTestPreflow.BackColor) <> &H80FF80 And f.txtST(1).Text = "3"))
        Premi(f, Keys.F10)
        Assert.True(t.Wait(Attesa))
    End Sub

    <Fact>
    Public Sub DiagnosticaAccendeESpegneLaPompa()
        Dim t As Task = Nothing
        Dim f As frmHyperDiag = HyperTests.Apri(Of frmHyperDiag)(Keys.F5, t)
        Assert.True(Aspetta(Function() f.txtST(1).Text = "3" And f.txtCS(1).Text = "1001" And f.butTestPompa.Enabled))
        ' From idle the pump goes on (data 1) and the state becomes 22; from 22 it goes off (data 0).
        Esegui(Sub() f.butTestPompa.PerformClick())
        Assert.True(Aspetta(Function() f.txtST(1).Text = "22"))
        Esegui(Sub() f.butTestPompa.PerformClick())
        Assert.True(Aspetta(Function() f.txtST(1).Text = "3"))
        Premi(f, Keys.F10)
        Assert.True(t.Wait(Attesa))
        Assert.Matches("RX >0711C9<(.|\n)*RX >0710C8<", g.Dispositivo)
    End Sub

End Class
