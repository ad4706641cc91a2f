Option Strict Off
Option Explicit On

Imports System.Threading.Tasks
Imports DorbeFen

''' <summary>
''' The Cylevan console (C), started from DorbeFen.ini as its users start it. It has no serial
''' link: the PLC passes the generator's status words (DO U170.., AO U180..) and takes the process
''' as floats (cut F300.., mark F320.., CAN data F440..).
''' </summary>
<Trait("Programma", "C")>
Public Class CylevanTests

    ' Show, save/factory, edit, combos and list, send button.
    Private Const BIT As Integer = 1 Or 2 Or 4 Or 8 Or 32
    Private ReadOnly sUsr As String = Path.Combine(Cartella, "DbCylevan", "CEB_CUTCHART.USR")
    Private ReadOnly sIni As String = Path.Combine(Cartella, "Configuration", "Cylevan.ini")
    ''' <summary>The screen as the start left it, before any test changed it.</summary>
    Private Shared sAvvio As String()

    Public Sub New()
        Programma.Avvia("Cylevan")
        Mostra(1)
        If sAvvio Is Nothing Then sAvvio = Leggi(Function() {frmPlasmaCylevan1.txtFunzioneH.Text, frmPlasmaCylevan1.txtVelocita(1).Text, frmPlasmaCylevan1.labTitolo.Text})
    End Sub

    ''' <summary>The PLC shows generator n's screen; the first pass that shows it also loads it, so wait for the whole pass.</summary>
    Private Shared Sub Mostra(ByVal n As Integer)
        If Leggi(Function() frmPlasmaCylevan1.Visible And IN_TECNOLOGIA_A_VIDEO = n) Then Exit Sub
        ScriviWordPlc(100, 0)
        Assert.True(Aspetta(Function() Not frmPlasmaCylevan1.Visible And LeggiWordPlc(120) = 0))
        ScriviWordPlc(101, n)
        ScriviWordPlc(100, BIT)
        Assert.True(Aspetta(Function() frmPlasmaCylevan1.Visible And LeggiWordPlc(120) = BIT And LeggiWordPlc(121) = n))
    End Sub

    ''' <summary>The user table read on the program's thread, the one that rewrites it, so never half-written.</summary>
    Private Function Riga(ByVal sH As String, Optional ByVal nSalta As Integer = 0) As String()
        Return Leggi(Function() File.ReadAllLines(sUsr)).Where(Function(l) l.StartsWith(sH & ",")).ElementAt(nSalta).Split(","c)
    End Function

    Private Shared Function Schermo() As String()
        Return Leggi(Function()
                         With frmPlasmaCylevan1
                             Return New String() {.txtFunzioneH.Text, .cbMateriale(1).Text, .cbSpessore(1).Text, .cbGasUsati(1).Text, .cbCorrente(1).Text, .txtVelocita(1).Text}
                         End With
                     End Function)
    End Function

    ''' <summary>Waits for the console idle and c enabled, as the user sees c before using it: BIT_Gestione_Cylevan
    ''' enables the buttons, combos and process box only while the console is idle.</summary>
    Private Shared Sub Pronto(ByVal c As Control)
        Assert.True(Aspetta(Function() nStatoSeriale_Cylevan = 0 And c.Enabled), c.Name)
    End Sub

    ''' <summary>Picks process sH from the list the process box opens.</summary>
    Private Shared Sub Scegli(ByVal sH As String)
        Pronto(frmPlasmaCylevan1.txtFunzioneH)
        ScegliProcesso(frmPlasmaCylevan1.txtFunzioneH, sH)
        Assert.True(Aspetta(Function() frmPlasmaCylevan1.txtFunzioneH.Text.StartsWith(sH & " ")))
    End Sub

    ''' <summary>Sends the chosen process with the button, once the console is idle and the button enabled
    ''' (a click in any other state is ignored); the PLC answers within the timeout: 8192 up once
    ''' the data is out, down once the CNC dropped its own.</summary>
    Private Shared Sub InviaDalBottone()
        Assert.True(Aspetta(Function() nStatoSeriale_Cylevan = 0 And frmPlasmaCylevan1.butInviaDati.Enabled))
        Esegui(Sub() frmPlasmaCylevan1.butInviaDati.PerformClick())
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 8192) <> 0))
        ScriviWordPlc(100, BIT Or 8192)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 8192) = 0))
        ScriviWordPlc(100, BIT)
    End Sub

    ''' <summary>The PLC asks generator 1 for process nH (bit 64) and takes it: OUT 64 up, then bit 64 down.</summary>
    Private Shared Sub RichiestaPlc(ByVal nH As Integer)
        PlcPronto()
        ScriviWordPlc(102, 1)
        ScriviWordPlc(103, nH)
        ScriviWordPlc(100, BIT Or 64)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 64) <> 0))
        ScriviWordPlc(100, BIT)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 64) = 0 And nStatoSeriale_Cylevan = 0))
    End Sub

    ''' <summary>The console takes a PLC request only while idle, with OUT 64 down and no error 1 pending.</summary>
    Private Shared Sub PlcPronto()
        Assert.True(Aspetta(Function() nStatoSeriale_Cylevan = 0 And (LeggiWordPlc(120) And 64) = 0 And LeggiWordPlc(125) = 0))
    End Sub

    <Fact>
    Public Sub AvvioCaricaLaTabellaEMostraIlProcesso()
        Assert.Equal({"H11001 - Mild Steel - 6mm - O2/Air - 130amps", "2500", "CYLEVAN - CutChar - Rev. 3.1"}, sAvvio)
        ' The user table is made from the factory one (2xxxx → 1xxxx) and the cut processes exported.
        Assert.Equal("0.4", Riga("11001")(50))
        Assert.Contains(File.ReadAllLines(Path.Combine(Cartella, "..", "..", "DorbeFenExport", "CEB_CUTCHART-USR")), Function(l) l.StartsWith("H11002") And l.Contains("Mild Steel") And l.Contains("12mm"))
        Assert.Equal({"Mild Steel", "Stainless Steel"}, Leggi(Function() frmPlasmaCylevan1.cbMateriale(1).Items.Cast(Of String).ToArray))
    End Sub

    <Fact>
    Public Sub SceltaMaterialeSpessoreGasCorrente()
        Pronto(frmPlasmaCylevan1.cbMateriale(1))
        Esegui(Sub() frmPlasmaCylevan1.cbMateriale(1).SelectedItem = "Stainless Steel")
        Assert.Equal({"H12001 - Stainless Steel - 6mm - N2/N2 - 130amps", "Stainless Steel", "6", "N2/N2", "130", "2100"}, Schermo)
        Esegui(Sub() frmPlasmaCylevan1.cbMateriale(1).SelectedItem = "Mild Steel")
        Esegui(Sub() frmPlasmaCylevan1.cbSpessore(1).SelectedItem = "12")
        Assert.Equal({"H11002 - Mild Steel - 12mm - O2/Air - 200amps", "Mild Steel", "12", "O2/Air", "200", "1700"}, Schermo)
        Assert.Equal({"150", "3,0"}, Leggi(Function() {frmPlasmaCylevan1.txtTensioneArco(1).Text, frmPlasmaCylevan1.txtKerf(1).Text}))
    End Sub

    <Fact>
    Public Sub SceltaDallaLista()
        Scegli("H11002")
        Assert.Equal({"H11002 - Mild Steel - 12mm - O2/Air - 200amps", "Mild Steel", "12", "O2/Air", "200"}, Schermo.Take(5))
        Assert.Equal({"150", "25"}, Leggi(Function() {frmPlasmaCylevan1.txtTensioneArco(1).Text, frmCylevanMarkSpot1.txtCorrenteArcoMark.Text}))
        Assert.Contains("FunzioneH=11002", Leggi(Function() File.ReadAllText(sIni)))
    End Sub

    <Fact>
    Public Sub ModificaESalvaNellaTabellaUtente()
        Scegli("H11002")
        Dim sPrima = Riga("11002")
        Esegui(Sub() frmPlasmaCylevan1.txtVelocita(1).Text = "1750")
        Assert.Equal(Drawing.Color.Red.ToArgb, Leggi(Function() frmPlasmaCylevan1.txtVelocita(1).ForeColor.ToArgb))
        Pronto(frmPlasmaCylevan1.butSalva)
        Esegui(Sub() frmPlasmaCylevan1.butSalva.PerformClick())
        sPrima(42) = "1750"
        Assert.Equal(sPrima, Riga("11002"))
    End Sub

    <Fact>
    Public Sub RipristinoDatiDiFabbrica()
        Scegli("H12001")
        Pronto(frmPlasmaCylevan1.butSalva)
        Esegui(Sub()
                   frmPlasmaCylevan1.txtVelocita(1).Text = "1900"
                   frmPlasmaCylevan1.butSalva.PerformClick()
               End Sub)
        Assert.Equal("1900", Riga("12001")(42))
        Pronto(frmPlasmaCylevan1.butFactory)
        Premi(frmPlasmaCylevan1, Keys.F1)
        Dim sFac = File.ReadAllLines(Path.Combine(Cartella, "DbCylevan", "CEB_CUTCHART.FAC")).First(Function(l) l.StartsWith("22001,"))
        Assert.Equal(("1" & sFac.Substring(1)).Split(","c), Riga("12001"))
        Assert.Equal("2100", Leggi(Function() frmPlasmaCylevan1.txtVelocita(1).Text))
    End Sub

    <Fact>
    Public Sub MarcaturaSalvataAllaChiusura()
        Scegli("H12001")
        Pronto(frmPlasmaCylevan1.butMarkSpot)
        Dim tk As Task = Nothing
        Dim f = Apri(Of frmCylevanMarkSpot)(Sub() frmPlasmaCylevan1.butMarkSpot.PerformClick(), tk)
        ' Its activation writes the process over the designer's "H11032 - ....".
        Assert.True(Aspetta(Function() f.txtProcessoAttivo.Text.StartsWith("H12001 ")))
        Assert.Equal({"H12001 - Stainless Steel - 6mm - N2/N2 - 130amps", "25", "2"}, Leggi(Function() {f.txtProcessoAttivo.Text, f.txtCorrenteArcoMark.Text, f.txtPressionePreflowMark.Text}))
        Esegui(Sub() f.txtCorrenteArcoMark.Text = "30")
        Assert.Equal(Drawing.Color.Red.ToArgb, Leggi(Function() f.txtCorrenteArcoMark.ForeColor.ToArgb))
        Esegui(Sub() f.butChiudi.PerformClick())
        Assert.True(tk.Wait(Attesa))
        ' The mark line follows its cut line in the table.
        Assert.Equal({"Mark", "30"}, {Riga("12001", 1)(35).Substring(3, 4), Riga("12001", 1)(38)})
    End Sub

    <Fact>
    Public Sub InvioDalBottone()
        Scegli("H11001")
        Esegui(Sub() Generali.PlcArea.UFloatWrite(440, New Double(18) {}, 19))
        InviaDalBottone()
        Assert.Equal({2500, 2.4, 0.4, 0.1, 0.2, 3, 6, 6, 140, 130, 5, 6, 0, 0, 0, 0, 0}, LeggiFloatPlc(300, 17))
        Assert.Equal({8000, 1, 0, 0.1, 0.2, 3, 3, 3, 90, 25}, LeggiFloatPlc(320, 10))
        ' CAN data: console, torch, cable, set, material, thickness x10, gases, current, mark current x10, pressures x10.
        Assert.Equal({1, 1, 10, 0, 1, 60, 1, 2, 130, 250, 50, 60, 40, 50, 0, 20, 20, 20, 2}, LeggiFloatPlc(440, 19))
        Assert.Equal({1, 11001}, {LeggiWordPlc(122), LeggiWordPlc(123)})
        Assert.True(Aspetta(Function() nStatoSeriale_Cylevan = 0 And tArrayGeneratori_Cylevan(0).bInizializzato))
    End Sub

    <Fact>
    Public Sub InvioDiDecimaliDellaTabella()
        ' A process of 2.5 mm with a preflow of 5.5 bar, as the table writes them: with a "." whatever the locale.
        Dim n = Leggi(Function() Array.FindIndex(tDbCylevanCUT.USR.sProcessi, Function(p) p.sProcCutID = "11001"))
        Dim p0 = Leggi(Function() tDbCylevanCUT.USR.sProcessi(n))
        Try
            Esegui(Sub()
                       tDbCylevanCUT.USR.sProcessi(n).sSpessore = "2.5"
                       tDbCylevanCUT.USR.sProcessi(n).sPressionePreflow = "5.5"
                   End Sub)
            Scegli("H11001")
            InviaDalBottone()
            ' CAN data: thickness rounded to whole mm, then x10; preflow in tenths.
            Dim f = LeggiFloatPlc(440, 11)
            Assert.Equal({20.0, 55.0}, {f(5), f(10)})
        Finally
            Esegui(Sub() tDbCylevanCUT.USR.sProcessi(n) = p0)
        End Try
    End Sub

    <Fact>
    Public Sub RichiestaDalPlc()
        Esegui(Sub() Generali.PlcArea.UFloatWrite(300, New Double(16) {}, 17))
        RichiestaPlc(11002)
        Assert.Equal({1700, 3}, LeggiFloatPlc(300, 2))
        Assert.Equal({1, 11002}, {LeggiWordPlc(122), LeggiWordPlc(123)})
        Assert.Contains("FunzioneH=11002", Leggi(Function() File.ReadAllText(sIni)))
    End Sub

    <Fact>
    Public Sub RichiestaDalPlcDiUnProcessoCheNonCe()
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
    Public Sub ErroreDelGeneratoreSulloSchermoEAlPlc()
        ' DO word 0: error 6 in the high byte, power source ready; DO word 1: console ready.
        ScriviWordPlc(171, &H20)
        ScriviWordPlc(170, &H620)
        Assert.True(Aspetta(Function() frmPlasmaCylevan1.stbPlasmaCylevan.Items(0).Text = "(Plasma 1) Error: 6"))
        Assert.True(Aspetta(Function() LeggiWordPlc(125) = 1004))
        Assert.True(Leggi(Function() frmPlasmaCylevan1.butFaultInfo.Visible))
        Assert.True(Aspetta(Function() frmPlasmaCylevan1.stbPlasmaCylevan.Items(6).BackColor.ToArgb = Drawing.Color.Red.ToArgb))
        ScriviWordPlc(170, &H20)
        Assert.True(Aspetta(Function() frmPlasmaCylevan1.stbPlasmaCylevan.Items(0).Text.StartsWith("Version")))
        Riconosci(1004)
        ScriviWordPlc(171, 0)
    End Sub

    <Fact>
    Public Sub MonitorMostraLeMisure()
        RichiestaPlc(11001)
        ' Protocol mode 1 (tenths): arc 123.4 V, 130 A, coolant 25.3 °C; error 7.
        Esegui(Sub() Generali.PlcArea.UWordWrite(180, New Short() {1234, 1300, 253}, 3))
        ScriviWordPlc(170, &H7A0)
        Assert.True(Aspetta(Function() frmPlasmaCylevan1.butMonitor.Enabled And tDatiPerTest_C(0).sErrorCode = "7"))
        Dim tk As Task = Nothing
        Dim f = Apri(Of frmCylevanDiag)(Sub() Premi(frmPlasmaCylevan1, Keys.F5), tk)
        Assert.True(Aspetta(Function() f.txtSetPointTensione(1).Text = "123,4"))
        Assert.Equal({"130", "25,3", "7", "O2"}, Leggi(Function() {f.txtSetPointCorrente(1).Text, f.txtCoolantTemperature(1).Text, f.txtErroreSistema(1).Text, f.txtGasPreflow(1).Text}))
        Assert.Equal(Drawing.Color.Coral.ToArgb, Leggi(Function() f.labErrorCode.BackColor.ToArgb))
        Premi(f, Keys.F10)
        Assert.True(tk.Wait(Attesa))
        Assert.True(Leggi(Function() frmPlasmaCylevan1.Visible And frmPlasmaCylevan1.Enabled))
        ScriviWordPlc(170, 0)
        Riconosci(1004)
    End Sub

    <Fact>
    Public Sub InvioSenzaRispostaDelPlc()
        Scegli("H11001")
        Assert.True(Aspetta(Function() nStatoSeriale_Cylevan = 0))
        Premi(frmPlasmaCylevan1, Keys.F10)
        ' No answer within Cylevan.ini's Timeout: generator 1 is marked timed out, on the screen and to the PLC.
        Assert.True(Aspetta(Function() frmPlasmaCylevan1.stbPlasmaCylevan.Items(0).Text = "Plasma 1: PLC TimeOut" And LeggiWordPlc(125) = 1004))
        Assert.Equal(0, Leggi(Function() nStatoSeriale_Cylevan))
        ' RESET/REL (bit 4096) in idle clears the timeout; then the PLC takes the error and the pending 8192.
        ScriviWordPlc(100, BIT Or 4096)
        Assert.True(Aspetta(Function() Not tDatiPerTest_C(0).bTimeOut))
        ScriviWordPlc(100, BIT)
        Riconosci(1004)
        ScriviWordPlc(100, BIT Or 8192)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 8192) = 0))
        ScriviWordPlc(100, BIT)
    End Sub

    <Fact>
    Public Sub CambioDelGeneratoreAttivo()
        Mostra(2)
        Assert.True(Aspetta(Function() IndexGeneratoreAttuale = 2 And frmPlasmaCylevan1.tabStripCylevan.SelectedIndex = 1 And frmPlasmaCylevan1.txtFunzioneH.Text.StartsWith("H11002 ")))
        Assert.Equal({"12", "200"}, Leggi(Function() {frmPlasmaCylevan1.cbSpessore(2).Text, frmPlasmaCylevan1.txtCorrenteArco(2).Text}))
        Assert.Contains("GeneratoreAttivo=2", Leggi(Function() File.ReadAllText(sIni)))
        Mostra(1)
        Assert.True(Aspetta(Function() IndexGeneratoreAttuale = 1 And frmPlasmaCylevan1.tabStripCylevan.SelectedIndex = 0))
        Assert.Contains("GeneratoreAttivo=1", Leggi(Function() File.ReadAllText(sIni)))
    End Sub

    <Fact>
    Public Sub Consumabili()
        Scegli("H11002")
        Pronto(frmPlasmaCylevan1.butPartiDiUsura)
        Dim tk As Task = Nothing
        Dim f = Apri(Of frmCylevanConsumabili)(Sub() frmPlasmaCylevan1.butPartiDiUsura.PerformClick(), tk)
        ' Its activation writes the process, then its parts.
        Assert.True(Aspetta(Function() f.txtProcessoAttivo.Text.StartsWith("H11002 ")))
        Assert.Equal({"H11002 - Mild Steel - 12mm - O2/Air - 200amps", "160-200", "Electrode", "220001", "Water tube", "220007"}, Leggi(Function() {f.txtProcessoAttivo.Text, f.txtCurrentRange.Text, f.txtElettrodo.Text, f.txtElettrodo_PN.Text, f.txtTuboAcqua.Text, f.txtTuboAcqua_PN.Text}))
        Esegui(Sub() f.butChiudi.PerformClick())
        Assert.True(tk.Wait(Attesa))
    End Sub

    <Fact>
    Public Sub InfoErrori()
        ScriviWordPlc(170, &H6520)
        Assert.True(Aspetta(Function() frmPlasmaCylevan1.butFaultInfo.Visible And tDatiPerTest_C(0).sErrorCode = "101"))
        Pronto(frmPlasmaCylevan1.butFaultInfo)
        Dim tk As Task = Nothing
        Dim f = Apri(Of frmCylevanInfoErrori)(Sub() frmPlasmaCylevan1.butFaultInfo.PerformClick(), tk)
        Assert.True(Aspetta(Function() f.txtErrorNumber.Text = "101"))
        Assert.Contains("101   Coolant flow too low", Leggi(Function() f.TextBox1.Text))
        Esegui(Sub() f.butChiudi.PerformClick())
        Assert.True(tk.Wait(Attesa))
        ScriviWordPlc(170, 0)
        Riconosci(1004)
    End Sub

    <Fact>
    Public Sub ConfigurazioneSenzaTipoTorcia()
        ' Cylevan.ini without the torch type: the torch reads as 0, "undefined", and is sent as 0.
        Dim sPrima = Leggi(Function() File.ReadAllText(sIni))
        Try
            Esegui(Sub()
                       File.WriteAllText(sIni, Text.RegularExpressions.Regex.Replace(sPrima, "TipoTorcia=.*\n", ""))
                       LeggiFileConfig_Cylevan()
                   End Sub)
            Assert.Equal({"0", "undefined"}, Leggi(Function() {tArrayGeneratori_Cylevan(0).nTipoTorcia, tArrayGeneratori_Cylevan(0).sTipoTorcia}))
            ' CAN data: console 1, torch 0.
            Scegli("H11001")
            Esegui(Sub() Generali.PlcArea.UFloatWrite(440, New Double(18) {}, 19))
            InviaDalBottone()
            Assert.Equal({1, 0}, LeggiFloatPlc(440, 2))
        Finally
            Esegui(Sub()
                       File.WriteAllText(sIni, sPrima)
                       LeggiFileConfig_Cylevan()
                   End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub SalvataggioDellUltimoProcessoSenzaMarcatura()
        ' A user table whose last cut line has no mark line after it: that process shows and saves.
        Dim sPrima = Leggi(Function() File.ReadAllText(sUsr))
        ' The reload keeps the mark table's array at the count it finds, so the full one is put back after.
        Dim tMark = Leggi(Function() tDbCylevanMARK.USR)
        Try
            Esegui(Sub()
                       File.WriteAllText(sUsr, sPrima.Substring(0, sPrima.TrimEnd().LastIndexOf(vbLf) + 1))
                       LeggiFileFacUsr_Cylevan(tDbCylevanFULL.USR, False)
                       LoadDbProcessiFacUsr_MARK_Cylevan(False)
                   End Sub)
            Scegli("H12001")
            Pronto(frmPlasmaCylevan1.butSalva)
            Esegui(Sub()
                       frmPlasmaCylevan1.txtVelocita(1).Text = "1950"
                       frmPlasmaCylevan1.butSalva.PerformClick()
                   End Sub)
            Assert.Equal("1950", Riga("12001")(42))
            Assert.Equal(1, Leggi(Function() File.ReadAllLines(sUsr)).Count(Function(l) l.StartsWith("12001,")))
        Finally
            Esegui(Sub()
                       File.WriteAllText(sUsr, sPrima)
                       tDbCylevanMARK.USR = tMark
                       LeggiFileFacUsr_Cylevan(tDbCylevanFULL.USR, False)
                       LoadDbProcessiFacUsr_MARK_Cylevan(False)
                   End Sub)
        End Try
    End Sub

End Class
