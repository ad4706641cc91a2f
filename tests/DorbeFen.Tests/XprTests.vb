Option Strict Off
Option Explicit On

Imports System.Threading.Tasks
Imports DorbeFen

''' <summary>
''' The Hypertherm XPR console (X), started from DorbeFen.ini as its users start it, with its second
''' generator present. It has no serial link: the PLC passes the generator's status (U200..210) and
''' takes the process as floats (F300..) and words (OUT_FUNZIONE_H, OUT_FUNZIONE_XPR U220).
''' </summary>
<Trait("Programma", "X")>
Public Class XprTests

    ' Show, save/factory, edit, combos and list, send button, generator tests.
    Private Const BIT As Integer = 1 Or 2 Or 4 Or 8 Or 32 Or 128
    Private ReadOnly sUsr As String = Path.Combine(Cartella, "DbHyperThermXPR", "XPR_CUTCHART.USR")
    Private Shared ReadOnly sIni As String = Path.Combine(Cartella, "Configuration", "HyperThermXPR.ini")
    ''' <summary>The screen as the start left it, before any test changed it.</summary>
    Private Shared sAvvio As String()

    Public Sub New()
        Programma.PrimaDellAvvio = Sub()
                                       For Each k In {("Presente", "YES"), ("Materiale", "Stainless Steel"), ("Corrente", "130"), ("TipoGas", "N2-N2"), ("Spessore", "6"), ("CutType", "Cut"), ("FunzioneH", "13000")}
                                           Generali.WritePrivateProfileString("Generatore 2", k.Item1, k.Item2, sIni)
                                       Next
                                   End Sub
        Programma.Avvia("HyperThermXPR")
        Mostra(1)
        If sAvvio Is Nothing Then sAvvio = Leggi(Function() {frmPlasmaHyperXPR1.txtFunzioneH.Text, frmPlasmaHyperXPR1.txtVelocita(1).Text})
    End Sub

    ''' <summary>The PLC shows generator n's screen; the first pass that shows it also loads it, so wait for the whole pass.</summary>
    Private Shared Sub Mostra(ByVal n As Integer)
        If Leggi(Function() frmHyperDiagXPR1.Visible) Then ChiudiDiagnostica()
        If Leggi(Function() frmPlasmaHyperXPR1.Visible And IN_TECNOLOGIA_A_VIDEO = n) Then Exit Sub
        ScriviWordPlc(100, 0)
        Assert.True(Aspetta(Function() Not frmPlasmaHyperXPR1.Visible And LeggiWordPlc(120) = 0))
        ScriviWordPlc(101, n)
        ScriviWordPlc(100, BIT)
        Assert.True(Aspetta(Function() frmPlasmaHyperXPR1.Visible And LeggiWordPlc(120) = BIT And LeggiWordPlc(121) = n))
    End Sub

    ''' <summary>The user table read on the program's thread, the one that rewrites it, so never half-written.</summary>
    Private Function Riga(ByVal sH As String) As String()
        Return Leggi(Function() File.ReadAllLines(sUsr)).First(Function(l) l.StartsWith(sH & ",")).Split(","c)
    End Function

    Private Shared Function Schermo() As String()
        Return Leggi(Function()
                         With frmPlasmaHyperXPR1
                             Return New String() {.txtFunzioneH.Text, .cbMateriale(1).Text, .cbSpessore(1).Text, .cbTipoGas(1).Text, .cbCorrente(1).Text, .txtVelocita(1).Text}
                         End With
                     End Function)
    End Function

    ''' <summary>Waits for the console idle and c enabled, as the user sees c before using it: BIT_Gestione_HyperXPR
    ''' enables the buttons, combos and process box only while the console is idle.</summary>
    Private Shared Sub Pronto(ByVal c As Control)
        Assert.True(Aspetta(Function() nStatoSeriale_HyperXPR = 0 And c.Enabled), c.Name)
    End Sub

    ''' <summary>The console takes a PLC request only while idle, with OUT 64 down and no error 1 pending.</summary>
    Private Shared Sub PlcPronto()
        Assert.True(Aspetta(Function() nStatoSeriale_HyperXPR = 0 And (LeggiWordPlc(120) And 64) = 0 And LeggiWordPlc(125) = 0))
    End Sub

    ''' <summary>Picks process sH from the list the process box opens.</summary>
    Private Shared Sub Scegli(ByVal sH As String)
        Pronto(frmPlasmaHyperXPR1.txtFunzioneH)
        ScegliProcesso(frmPlasmaHyperXPR1.txtFunzioneH, sH)
        Assert.StartsWith(sH & " ", Leggi(Function() frmPlasmaHyperXPR1.txtFunzioneH.Text))
    End Sub

    <Fact>
    Public Sub AvvioCaricaLaTabellaEMostraIlProcesso()
        Assert.Equal({"H12000 - 1011 - Mild Steel - 6mm - 130A O2-Air - Cut", "2540"}, sAvvio)
        ' The user table is made from the factory one (2xxxx → 1xxxx) and exported per torch.
        Assert.Equal({"1011", "2540"}, {Riga("12000")(5), Riga("12000")(28)})
        Assert.Contains(File.ReadAllLines(Path.Combine(Cartella, "..", "..", "DorbeFenExport", "HYPERTHERM-XPR300.USR")), Function(l) l.StartsWith("H12001") And l.Contains("170A"))
        Assert.Equal({"Aluminum", "Mild Steel", "Stainless Steel"}, Leggi(Function() frmPlasmaHyperXPR1.cbMateriale(1).Items.Cast(Of String).ToArray))
    End Sub

    <Fact>
    Public Sub SceltaMaterialeSpessoreGasCorrente()
        Mostra(1)
        Pronto(frmPlasmaHyperXPR1.cbMateriale(1))
        Esegui(Sub() frmPlasmaHyperXPR1.cbMateriale(1).SelectedItem = "Stainless Steel")
        Assert.Equal({"H13000 - 2011 - Stainless Steel - 6mm - 130A N2-N2 - Cut", "Stainless Steel", "6", "N2-N2", "130", "2030"}, Schermo)
        Esegui(Sub() frmPlasmaHyperXPR1.cbMateriale(1).SelectedItem = "Mild Steel")
        Esegui(Sub() frmPlasmaHyperXPR1.cbCorrente(1).SelectedItem = "170")
        Assert.Equal({"H12001 - 1012 - Mild Steel - 12mm - 170A O2-Air - Cut", "Mild Steel", "12", "O2-Air", "170", "1650"}, Schermo)
        Assert.Contains("Spessore=12", Leggi(Function() File.ReadAllText(sIni)))
        Esegui(Sub() frmPlasmaHyperXPR1.cbMateriale(1).SelectedItem = "Aluminum")
        Assert.Equal({"H11000 - 3011 - Aluminum - 6mm - 130A N2-Air - Cut", "Aluminum", "6", "N2-Air", "130", "3050"}, Schermo)
    End Sub

    <Fact>
    Public Sub SceltaDallaLista()
        Mostra(1)
        Scegli("H12001")
        Assert.Equal({"H12001 - 1012 - Mild Steel - 12mm - 170A O2-Air - Cut", "Mild Steel", "12", "O2-Air", "170"}, Schermo.Take(5))
        Assert.Equal({"141", "170"}, Leggi(Function() {frmPlasmaHyperXPR1.txtTensioneArco(1).Text, frmPlasmaHyperXPR1.txtCorrenteArco(1).Text}))
        Assert.Contains("FunzioneH=12001", Leggi(Function() File.ReadAllText(sIni)))
    End Sub

    <Fact>
    Public Sub ModificaESalvaNellaTabellaUtente()
        Mostra(1)
        Scegli("H12001")
        Dim sPrima = Riga("12001")
        Esegui(Sub() frmPlasmaHyperXPR1.txtVelocita(1).Text = "1700")
        Assert.Equal(Drawing.Color.Red.ToArgb, Leggi(Function() frmPlasmaHyperXPR1.txtVelocita(1).ForeColor.ToArgb))
        Pronto(frmPlasmaHyperXPR1.butSalva)
        Esegui(Sub() frmPlasmaHyperXPR1.butSalva.PerformClick())
        sPrima(28) = "1700"
        Assert.Equal(sPrima, Riga("12001"))
    End Sub

    <Fact>
    Public Sub RipristinoDatiDiFabbrica()
        Mostra(1)
        Scegli("H13000")
        Pronto(frmPlasmaHyperXPR1.butSalva)
        Esegui(Sub()
                   frmPlasmaHyperXPR1.txtVelocita(1).Text = "2100"
                   frmPlasmaHyperXPR1.butSalva.PerformClick()
               End Sub)
        Assert.Equal("2100", Riga("13000")(28))
        Pronto(frmPlasmaHyperXPR1.butFactory)
        Premi(frmPlasmaHyperXPR1, Keys.F1)
        Dim sFac = File.ReadAllLines(Path.Combine(Cartella, "DbHyperThermXPR", "XPR_CUTCHART.FAC")).First(Function(l) l.StartsWith("23000,"))
        Assert.Equal(("1" & sFac.Substring(1)).Split(","c), Riga("13000"))
        Assert.Equal("2030", Leggi(Function() frmPlasmaHyperXPR1.txtVelocita(1).Text))
    End Sub

    <Fact>
    Public Sub InvioDalBottone()
        Mostra(1)
        Scegli("H12000")
        Esegui(Sub() Generali.PlcArea.UFloatWrite(300, New Double(16) {}, 17))
        ' F10 is ignored unless the console is idle; the user sees it so by the send button enabled.
        Pronto(frmPlasmaHyperXPR1.butInviaDati)
        Premi(frmPlasmaHyperXPR1, Keys.F10)
        ' The PLC answers within the timeout: 8192 up once the data is out, down once the CNC dropped its own.
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 8192) <> 0))
        ScriviWordPlc(100, BIT Or 8192)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 8192) = 0))
        ScriviWordPlc(100, BIT)
        Assert.Equal({2540, 2.3, 0.3, 0.3, 0.5, 2.8, 3.8, 3.8, 130, 130, 0, 0, 0, 0, 0, 0, 0}, LeggiFloatPlc(300, 17))
        Assert.Equal({1, 12000, 1011}, {LeggiWordPlc(122), LeggiWordPlc(123), LeggiWordPlc(220)})
        Assert.True(Aspetta(Function() nStatoSeriale_HyperXPR = 0 And ArrayGeneratori_HyperXPR(0).bInizializzato))
        Assert.Contains("FunzioneH=12000", Leggi(Function() File.ReadAllText(sIni)))
    End Sub

    <Fact>
    Public Sub RichiestaDalPlc()
        Mostra(1)
        Esegui(Sub() Generali.PlcArea.UFloatWrite(300, New Double(16) {}, 17))
        PlcPronto()
        ScriviWordPlc(102, 1)
        ScriviWordPlc(103, 12001)
        ScriviWordPlc(100, BIT Or 64)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 64) <> 0))
        ScriviWordPlc(100, BIT)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 64) = 0 And nStatoSeriale_HyperXPR = 0))
        Assert.Equal({1650, 2.7, 0.6, 0.3, 0.5, 3.1, 4.1, 5.6, 141, 170, 60, 90}, LeggiFloatPlc(300, 12))
        Assert.Equal({1, 12001, 1012}, {LeggiWordPlc(122), LeggiWordPlc(123), LeggiWordPlc(220)})
        Assert.Contains("FunzioneH=12001", Leggi(Function() File.ReadAllText(sIni)))
    End Sub

    <Fact>
    Public Sub RichiestaDalPlcDiUnProcessoCheNonCe()
        Mostra(1)
        PlcPronto()
        ScriviWordPlc(102, 1)
        ScriviWordPlc(103, 19999)
        ScriviWordPlc(100, BIT Or 64)
        Assert.True(Aspetta(Function() LeggiWordPlc(125) = 1002 And (LeggiWordPlc(120) And 64) <> 0))
        ScriviWordPlc(100, BIT)
        Riconosci(1002)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 64) = 0))
    End Sub

    <Fact>
    Public Sub CambioDelGeneratoreAttivo()
        Mostra(2)
        Assert.True(Aspetta(Function() IndexGeneratoreAttuale = 2 And frmPlasmaHyperXPR1.tabStripHyper.SelectedIndex = 1 And frmPlasmaHyperXPR1.txtFunzioneH.Text.StartsWith("H13000 ")))
        Assert.Equal({"Stainless Steel", "2030"}, Leggi(Function() {frmPlasmaHyperXPR1.cbMateriale(2).Text, frmPlasmaHyperXPR1.txtVelocita(2).Text}))
        Assert.Contains("GeneratoreAttivo=2", Leggi(Function() File.ReadAllText(sIni)))
        Mostra(1)
        Assert.True(Aspetta(Function() IndexGeneratoreAttuale = 1 And frmPlasmaHyperXPR1.tabStripHyper.SelectedIndex = 0))
        Assert.Contains("GeneratoreAttivo=1", Leggi(Function() File.ReadAllText(sIni)))
    End Sub

    <Fact>
    Public Sub Consumabili()
        Mostra(1)
        Scegli("H12000")
        Pronto(frmPlasmaHyperXPR1.butConsumabili)
        Dim tk As Task = Nothing
        Dim f = Apri(Of frmHyperConsumabiliXPR)(Sub() Premi(frmPlasmaHyperXPR1, Keys.F4), tk)
        Assert.True(Aspetta(Function() f.txtProcessoAttivo.Text.StartsWith("H12000 ")))
        Assert.Equal({"420365", "420368", "420347", "420363"}, Leggi(Function() {f.txtTorch.Text, f.txtCooligTube.Text, f.txtElectrode.Text, f.txtInnerRetainingCap.Text}))
        Esegui(Sub() f.butChiudi.PerformClick())
        Assert.True(tk.Wait(Attesa))
    End Sub

    ''' <summary>F5 opens the diagnostics (not modal); the PLC is told the operator is in it (OUT 16384).</summary>
    Private Shared Sub ApriDiagnostica()
        Mostra(1)
        Pronto(frmPlasmaHyperXPR1.butTest)
        Premi(frmPlasmaHyperXPR1, Keys.F5)
        Assert.True(Aspetta(Function() frmHyperDiagXPR1.Visible And Not frmPlasmaHyperXPR1.Visible And (LeggiWordPlc(120) And 16384) <> 0))
    End Sub

    Private Shared Sub ChiudiDiagnostica()
        Premi(frmHyperDiagXPR1, Keys.F10)
        Assert.True(Aspetta(Function() Not frmHyperDiagXPR1.Visible And frmPlasmaHyperXPR1.Visible And (LeggiWordPlc(120) And 16384) = 0))
    End Sub

    <Fact>
    Public Sub DiagnosticaMostraLoStatoDelGeneratore()
        ' Fault 24, state &H12, XPR process 1011, coolant level ok and 25.3 °C, firmware, ID "ABCD", status 4.
        Esegui(Sub() Generali.PlcArea.UWordWrite(201, New Short() {24, &H12, 1011, 1, 253, &H304, &H102, &H4443, &H4241, 4}, 10))
        ApriDiagnostica()
        Assert.True(Aspetta(Function() frmHyperDiagXPR1.txtXPRprocessID(1).Text = "1011"))
        Assert.Equal({"24", "OK", "25,3", "ABCD", "4  Cutting"}, Leggi(Function() {frmHyperDiagXPR1.txtFaultCode(1).Text, frmHyperDiagXPR1.txtlCoolantLevel(1).Text, frmHyperDiagXPR1.txtCoolantTemp(1).Text, frmHyperDiagXPR1.txtMACaddress(1).Text, frmHyperDiagXPR1.txtSystemStatus(1).Text}))
        Assert.Contains("12", Leggi(Function() frmHyperDiagXPR1.txtState(1).Text))
        ChiudiDiagnostica()
    End Sub

    <Fact>
    Public Sub TestDeiGas()
        ApriDiagnostica()
        ' F1 starts the preflow test: the command goes to the PLC in OUT_FUNZIONE_H (word 3); the PLC echoes it in IN_FUNZIONE_H.
        Premi(frmHyperDiagXPR1, Keys.F1)
        Assert.True(Aspetta(Function() LeggiWordPlc(123) = 672))
        Assert.False(Leggi(Function() frmHyperDiagXPR1.butTestTaglio.Enabled Or frmHyperDiagXPR1.butTestForatura.Enabled))
        ScriviWordPlc(103, 672)
        Assert.True(Aspetta(Function() LeggiWordPlc(123) = 0 And tComandiDaInviare_HyperXPR.nComandiPresenti = 0))
        Premi(frmHyperDiagXPR1, Keys.F1)
        Assert.True(Aspetta(Function() LeggiWordPlc(123) = 673))
        ScriviWordPlc(103, 673)
        Assert.True(Aspetta(Function() LeggiWordPlc(123) = 0 And tComandiDaInviare_HyperXPR.nComandiPresenti = 0))
        ScriviWordPlc(103, 0)
        Assert.True(Leggi(Function() frmHyperDiagXPR1.butTestTaglio.Enabled))
        ChiudiDiagnostica()
    End Sub

    <Fact>
    Public Sub TestDeiGasSenzaRispostaDelPlc()
        ApriDiagnostica()
        Premi(frmHyperDiagXPR1, Keys.F3)
        Assert.True(Aspetta(Function() LeggiWordPlc(123) = 768))
        Riconosci(1000)
        Premi(frmHyperDiagXPR1, Keys.F3)
        Assert.True(Aspetta(Function() LeggiWordPlc(123) = 769))
        Riconosci(1000)
        ChiudiDiagnostica()
    End Sub

    <Fact>
    Public Sub ChiusuraRifiutataDuranteIlTest()
        ApriDiagnostica()
        Premi(frmHyperDiagXPR1, Keys.F1)
        ScriviWordPlc(103, 672)
        Assert.True(Aspetta(Function() LeggiWordPlc(123) = 0 And tComandiDaInviare_HyperXPR.nComandiPresenti = 0))
        ' F10 while the test runs: the window stays open, and the PLC still sees the operator in it.
        Dim tk = Task.Run(Sub() Premi(frmHyperDiagXPR1, Keys.F10))
        Rispondi("OK")
        Assert.True(tk.Wait(Attesa))
        Attendi(1000)
        Assert.True(Leggi(Function() frmHyperDiagXPR1.Visible))
        Dim nNotifiche As Integer = LeggiWordPlc(120)
        Premi(frmHyperDiagXPR1, Keys.F1)
        ScriviWordPlc(103, 673)
        Assert.True(Aspetta(Function() LeggiWordPlc(123) = 0 And tComandiDaInviare_HyperXPR.nComandiPresenti = 0))
        ScriviWordPlc(103, 0)
        ChiudiDiagnostica()
        Assert.NotEqual(0, nNotifiche And 16384)
    End Sub

    <Fact>
    Public Sub InfoGuasto()
        ScriviWordPlc(201, 24)
        ApriDiagnostica()
        Dim tk = Task.Run(Sub() Esegui(Sub() frmHyperDiagXPR1.butFaultInfo.PerformClick()))
        ' The message box is titled with the code of the line found in ErrorCodesXPR.
        Assert.True(Aspetta(Function() Application.OpenForms.Cast(Of Form).Any(Function(x) x.GetType.Name = "MessageBoxForm" And x.Text = "024")))
        Esegui(Sub() Application.OpenForms.Cast(Of Form).First(Function(x) x.GetType.Name = "MessageBoxForm").Controls.OfType(Of Button).First.PerformClick())
        Assert.True(tk.Wait(Attesa))
        ' The closed box hands the activation back (its Activated raises OUT 16384 again) before the operator closes the window.
        Assert.True(Aspetta(Function() Form.ActiveForm Is frmHyperDiagXPR1))
        ChiudiDiagnostica()
    End Sub

End Class
