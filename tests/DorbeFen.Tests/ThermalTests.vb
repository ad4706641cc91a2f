Option Strict Off
Option Explicit On

Imports DorbeFen

''' <summary>
''' A machine with two Thermal Dynamics generators on COM2 (ThermaDyne.ini), each the generator
''' stand-in of stubs/devices behind a socat pair of pseudo-terminals, and the PLC already on: the
''' screen shown with its permissions (IN_ABILITAZIONI 1, 2, 4, 8, 32), purging released (4096) and
''' both generators on (IN_STATO_GEN 3).
''' </summary>
Public MustInherit Class MacchinaThermal
    Protected Const ABILITAZIONI As Integer = 1 Or 2 Or 4 Or 8 Or 32 Or 4096

    ''' <summary>Starts the program; sGuasto is the device's fault: status word of node 1 (CCM) and its code.</summary>
    Protected Sub New(ByVal sGuasto As String)
        Programma.PrimaDellAvvio = Sub()
                                       Dim sIni As String = Path.Combine(Cartella, "Configuration", "ThermaDyne.ini")
                                       Generali.WritePrivateProfileString("Generale", "CollegamentoSeriale", "YES", sIni)
                                       Generali.WritePrivateProfileString("Generatore 2", "Presente", "YES", sIni)
                                       Generali.WritePrivateProfileString("Generatore 2", "FunzioneH", "12102", sIni)
                                       File.WriteAllText(Path.Combine(Cartella, "ECSCOMLib.txt"), "U 100 = " & ABILITAZIONI & vbLf & "U 101 = 1" & vbLf & "U 104 = 3" & vbLf)
                                       AvviaGeneratore(sGuasto)
                                   End Sub
        Programma.Avvia("ThermaDyne")
    End Sub

    ' socat and the device are ended by a watcher once the test process is gone.
    Private Shared Sub AvviaGeneratore(ByVal sGuasto As String)
        Dim nPid As Integer = Process.GetCurrentProcess().Id, sTty As String = "/tmp/ttyT" & nPid
        Dim sExe As String = Path.Combine(Cartella, "..", "..", "..", "devices", "Generatori.exe")
        Process.Start(New ProcessStartInfo("bash", "-c ""socat pty,raw,echo=0,link=" & sTty & " pty,raw,echo=0,link=" & sTty & "dev & until [ -e " & sTty & "dev ]; do sleep 0.1; done; mono " & sExe & " T " & sTty & "dev " & sGuasto & " > /dev/null & while kill -0 " & nPid & " 2> /dev/null; do sleep 1; done; kill $(jobs -p) 2> /dev/null""") With {.UseShellExecute = False})
        Environment.SetEnvironmentVariable("COM2", sTty)
        Dim t As Date = Now.AddSeconds(10)
        Do Until File.Exists(sTty) Or Now > t : Thread.Sleep(100) : Loop
    End Sub

    ''' <summary>True while the link is idle (0 or 12), the only states in which BIT_Gestione_Thermal
    ''' sets the screen's controls and takes a request of the PLC.</summary>
    Protected Shared Function Libera() As Boolean
        Return nStatoSeriale_Thermal = 0 Or nStatoSeriale_Thermal = 12
    End Function

    ''' <summary>Waits for the screen as a user sees it ready for c: shown and enabled, the link idle and c enabled.</summary>
    Protected Shared Sub Pronto(ByVal c As Control)
        Assert.True(Aspetta(Function() frmPlasmaThermal1.Visible And frmPlasmaThermal1.Enabled And Libera() And c.Enabled))
    End Sub

    ''' <summary>Sends the shown process with the button (F10) and waits for the end of the sequence (OUT bit 8192).</summary>
    Protected Shared Sub InviaConBottone()
        If (LeggiWordPlc(120) And 8192) <> 0 Then ' the PLC acknowledges the previous end
            ScriviWordPlc(100, ABILITAZIONI Or 8192)
            Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 8192) = 0))
            ScriviWordPlc(100, ABILITAZIONI)
        End If
        Pronto(frmPlasmaThermal1.butInviaDati)
        Esegui(Sub() frmPlasmaThermal1.butInviaDati.PerformClick())
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 8192) <> 0, 120000))
    End Sub
End Class

''' <summary>The Thermal Dynamics console (T) with healthy generators.</summary>
<Trait("Programma", "T")>
Public Class ThermalTests
    Inherits MacchinaThermal
    Private ReadOnly sUsr As String = Path.Combine(Cartella, "DbThermaDyne", "CUTCHART.USR")

    Public Sub New()
        MyBase.New("")
    End Sub

    Private Shared Function Ini(ByVal sSezione As String, ByVal sChiave As String) As String
        Dim s As String = File.ReadAllText(Path.Combine(Cartella, "Configuration", "ThermaDyne.ini"))
        Return Text.RegularExpressions.Regex.Match(s, "\[" & sSezione & "\][^[]*?" & sChiave & "=(\S*)").Groups(1).Value
    End Function

    ' The field n of the process line sId of a table file.
    Private Shared Function Campo(ByVal sFile As String, ByVal sId As String, ByVal n As Integer) As String
        Return File.ReadAllLines(sFile).First(Function(l) l.StartsWith("C," & sId & ",")).Split(","c)(n)
    End Function

    Private Shared Function Funzione() As String
        Return Leggi(Function() Mid(frmPlasmaThermal1.txtFunzioneH.Text, 2, 5))
    End Function

    Private Shared Sub Scegli(ByVal cb As ComboBox, ByVal sVoce As String)
        Esegui(Sub() cb.SelectedItem = sVoce)
    End Sub

    ' A key typed in a box; True when the box refuses it.
    Private Shared Function Digita(ByVal t As TextBox, ByVal c As Char) As Boolean
        Dim e As New KeyPressEventArgs(c)
        Esegui(Sub() GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(t, {e}))
        Return e.Handled
    End Function

    <Fact>
    Public Sub AvvioCaricaLaTabellaEIlPlcMostraLoSchermo()
        Assert.True(Aspetta(Function() frmPlasmaThermal1.Visible))
        Assert.True(Aspetta(Function() LeggiWordPlc(121) = 1)) ' written to the PLC on the next pass
        Assert.Equal(4 Or 256 Or 512, LeggiWordPlc(131))
        Assert.Equal("ThermaDyne - CutChar Rev 2.1.0", Leggi(Function() frmPlasmaThermal1.labTitolo.Text))
        ' The USR table is made from the FAC one, with the IDs of the user's side.
        Assert.Equal({"C,12101", "C,12102", "C,13103"}, File.ReadAllLines(sUsr).Where(Function(l) l.StartsWith("C")).Select(Function(l) l.Substring(0, 7)))
        Assert.Contains("H13103         User          6mm        100amps      Best", File.ReadAllText(Path.Combine(Cartella, "..", "..", "DorbeFenExport", "CUTCHART-USR")))
    End Sub

    <Fact>
    Public Sub SceltaDiMaterialeESpessoreMostraIlProcesso()
        Pronto(frmPlasmaThermal1.cbMateriale(1))
        Scegli(frmPlasmaThermal1.cbMateriale(1), "Stainless Steel")
        Assert.Equal("13103", Funzione())
        Assert.Equal("2032", Leggi(Function() frmPlasmaThermal1.txtVelocita(1).Text))
        Assert.Equal("H35/N2", Leggi(Function() frmPlasmaThermal1.cbGasUsati(1).Text))
        Scegli(frmPlasmaThermal1.cbMateriale(1), "Mild Steel")
        Scegli(frmPlasmaThermal1.cbSpessore(1), "10")
        Assert.Equal("12102", Funzione())
        Assert.Equal("1778", Leggi(Function() frmPlasmaThermal1.txtVelocita(1).Text))
        Assert.Equal("200", Leggi(Function() frmPlasmaThermal1.cbCorrente(1).Text))
        Assert.Equal("12102", Ini("Generatore 1", "FunzioneH"))
    End Sub

    <Fact>
    Public Sub SceltaDallaListaDeiProcessi()
        ' The box takes no typing; Enter opens the list.
        Pronto(frmPlasmaThermal1.txtFunzioneH)
        Assert.True(Digita(frmPlasmaThermal1.txtFunzioneH, "1"c))
        Dim d As frmSelezionaProcessi = Apri(Of frmSelezionaProcessi)(Sub() Premi(frmPlasmaThermal1.txtFunzioneH, Keys.Enter))
        Assert.True(Aspetta(Function() d.fGridProcesso.Text <> ""))
        ' A line other than the one shown.
        Dim sScelta As String = Leggi(Function()
                                          Dim sAttuale As String = frmPlasmaThermal1.txtFunzioneH.Text
                                          For i = 0 To d.fGridProcesso.Rows - 1
                                              d.fGridProcesso.Row = i
                                              If d.fGridProcesso.Text <> sAttuale Then Return d.fGridProcesso.Text
                                          Next
                                          Return ""
                                      End Function)
        Assert.Equal(3, Leggi(Function() d.fGridProcesso.Rows))
        Esegui(Sub() d.butSeleziona.PerformClick())
        Assert.True(Aspetta(Function() Ini("Generatore 1", "FunzioneH") = Mid(sScelta, 2, 5)))
        Assert.Equal(sScelta, Leggi(Function() frmPlasmaThermal1.txtFunzioneH.Text))
        Assert.Equal(Campo(sUsr, Mid(sScelta, 2, 5), 21), Leggi(Function() frmPlasmaThermal1.txtVelocita(1).Text))
    End Sub

    <Fact>
    Public Sub ModificaDiUnParametroSecondoIlPlc()
        Dim t As TextBox = Leggi(Function() frmPlasmaThermal1.txtVelocita(1))
        Pronto(t)
        Assert.True(Aspetta(Function() bPermettiModificaDati))
        Dim sPrima As String = Leggi(Function() t.Text)
        Assert.False(Digita(t, "7"c))
        Assert.True(Digita(t, "x"c))
        Esegui(Sub() t.Text = "1234")
        Assert.Equal(Drawing.Color.Red, Leggi(Function() t.ForeColor))
        ' Esc puts back the value shown.
        Digita(t, ChrW(27))
        Assert.Equal(sPrima, Leggi(Function() t.Text))
        Assert.NotEqual(Drawing.Color.Red, Leggi(Function() t.ForeColor))
        ' Without the PLC's bit 4 no key goes in.
        ScriviWordPlc(100, ABILITAZIONI And Not 4)
        Assert.True(Aspetta(Function() Digita(t, "7"c)))
        ScriviWordPlc(100, ABILITAZIONI)
        Assert.True(Aspetta(Function() Not Digita(t, "7"c)))
    End Sub

    <Fact>
    Public Sub CancellaSenzaIlPermessoDelPlc()
        Pronto(frmPlasmaThermal1.txtCorrenteArco(1))
        ScriviWordPlc(100, ABILITAZIONI And Not 4)
        Assert.True(Aspetta(Function() Not bPermettiModificaDati))
        ' The Delete key in each box is refused.
        Dim bCorrente As Boolean = Premi(Leggi(Function() frmPlasmaThermal1.txtCorrenteArco(1)), Keys.Delete).SuppressKeyPress
        Dim bAltezza As Boolean = Premi(Leggi(Function() frmPlasmaThermal1.txtAltezzaTaglio(1)), Keys.Delete).SuppressKeyPress
        ScriviWordPlc(100, ABILITAZIONI)
        Assert.True(Aspetta(Function() bPermettiModificaDati))
        Assert.True(bCorrente)
        Assert.True(bAltezza)
    End Sub

    <Fact>
    Public Sub SalvataggioInUsrERipristinoFactory()
        Pronto(frmPlasmaThermal1.butSalva)
        Dim sId As String = Funzione()
        Esegui(Sub() frmPlasmaThermal1.txtVelocita(1).Text = "1999")
        Esegui(Sub() frmPlasmaThermal1.butSalva.PerformClick())
        Assert.Equal("1999", Campo(sUsr, sId, 21))
        Esegui(Sub() frmPlasmaThermal1.butFactory.PerformClick())
        Dim sFac As String = Campo(Path.Combine(Cartella, "DbThermaDyne", "CUTCHART.FAC"), "2" & Mid(sId, 2), 21)
        Assert.Equal(sFac, Campo(sUsr, sId, 21))
        Assert.Equal(sFac, Leggi(Function() frmPlasmaThermal1.txtVelocita(1).Text))
        Assert.False(File.Exists(Path.Combine(Cartella, "DbThermaDyne", "CUTCHART.TMP")))
    End Sub

    <Fact>
    Public Sub CambioDelGeneratoreAttivo()
        Pronto(frmPlasmaThermal1.tabStripThermal.TabPages(1))
        Esegui(Sub() frmPlasmaThermal1.tabStripThermal.SelectedIndex = 1)
        Clicca(frmPlasmaThermal1.tabStripThermal)
        Assert.Equal("2", Ini("Generale", "GeneratoreAttivo"))
        Assert.Equal(Ini("Generatore 2", "FunzioneH"), Funzione())
        Assert.Equal(Campo(sUsr, Funzione(), 21), Leggi(Function() frmPlasmaThermal1.txtVelocita(2).Text))
        Esegui(Sub() frmPlasmaThermal1.tabStripThermal.SelectedIndex = 0)
        Clicca(frmPlasmaThermal1.tabStripThermal)
        Assert.Equal("1", Ini("Generale", "GeneratoreAttivo"))
        Assert.Equal(Ini("Generatore 1", "FunzioneH"), Funzione())
    End Sub

    <Fact>
    Public Sub InvioConIlBottoneAlCncEAlGeneratore()
        Dim sId As String = Funzione()
        InviaConBottone()
        Assert.Equal(CInt(sId), LeggiWordPlc(123))
        Assert.Equal(1, LeggiWordPlc(122))
        Dim f() As Double = LeggiFloatPlc(300, 10)
        Assert.Equal(CDbl(Leggi(Function() frmPlasmaThermal1.txtVelocita(1).Text)), f(0))
        Assert.Equal(CDbl(Leggi(Function() frmPlasmaThermal1.txtCorrenteArco(1).Text)), f(9))
        ' The polling reads the process back from the generator into the monitor.
        Dim d As frmThermalDiag = Apri(Of frmThermalDiag)(Sub() frmPlasmaThermal1.butMonitor.PerformClick())
        Assert.True(Aspetta(Function() d.txtProcessID(1).Text = sId And d.txtStatoSistema(1).Text = "Idle"))
        Esegui(Sub() d.butChiudi.PerformClick())
        Assert.True(Aspetta(Function() frmPlasmaThermal1.Visible And Not d.Visible))
    End Sub

    <Fact>
    Public Sub RichiestaDelPlcConIlBit64()
        ' The PLC's request is taken only with the link idle.
        Assert.True(Aspetta(AddressOf Libera))
        Dim sId As String = If(Funzione() = "13103", "12101", "13103")
        ScriviWordPlc(102, 1)
        ScriviWordPlc(103, CInt(sId))
        ScriviWordPlc(100, ABILITAZIONI Or 64)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 64) <> 0, 120000))
        Assert.Equal(CInt(sId), LeggiWordPlc(123))
        Assert.Equal(0, LeggiWordPlc(125))
        Assert.True(Aspetta(Function() Funzione() = sId))
        Assert.Equal(CDbl(Leggi(Function() frmPlasmaThermal1.txtVelocita(1).Text)), LeggiFloatPlc(300, 1)(0))
        Assert.True(Aspetta(Function() Ini("Generatore 1", "FunzioneH") = sId)) ' rewritten on each pass in state 11
        ScriviWordPlc(100, ABILITAZIONI)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 64) = 0))
    End Sub

    <Fact>
    Public Sub RichiestaDelPlcDiUnProcessoCheNonCe()
        Assert.True(Aspetta(AddressOf Libera))
        ScriviWordPlc(102, 1)
        ScriviWordPlc(103, 12345)
        ScriviWordPlc(100, ABILITAZIONI Or 64)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 64) <> 0))
        Assert.Equal(1002, LeggiWordPlc(125))
        ' The PLC acknowledges the error and drops its request.
        ScriviWordPlc(105, 1002)
        ScriviWordPlc(100, ABILITAZIONI)
        Assert.True(Aspetta(Function() LeggiWordPlc(125) = 0 And (LeggiWordPlc(120) And 64) = 0))
        ScriviWordPlc(105, 0)
    End Sub

    <Fact>
    Public Sub MonitorEConsumabili()
        Assert.True(Aspetta(Function() frmPlasmaThermal1.Visible And frmPlasmaThermal1.Enabled And frmPlasmaThermal1.butMonitor.Enabled))
        Dim d As frmThermalDiag = Apri(Of frmThermalDiag)(Sub() frmPlasmaThermal1.butMonitor.PerformClick())
        ' Read from the generator at the start.
        Assert.True(Aspetta(Function() d.txtFwCCM(1).Text = "1.0.0" And d.txtHw(1).Text = "1"))
        Dim tk As Tasks.Task = Nothing
        Dim c As frmThermalConsumabili = Apri(Of frmThermalConsumabili)(Sub() d.butConsumabili.PerformClick(), tk)
        ' Filled on activation.
        Assert.True(Aspetta(Function() c.txtProcessoAttivo.Text.StartsWith("H")))
        Dim sId As String = Leggi(Function() Mid(c.txtProcessoAttivo.Text, 2, 5))
        Assert.Equal(Funzione(), sId)
        Assert.Equal(Campo(sUsr, sId, 10), Leggi(Function() c.txtElectrode.Text))
        Assert.Equal(Campo(sUsr, sId, 12), Leggi(Function() c.txtTip.Text))
        Esegui(Sub() c.butChiudi.PerformClick())
        Assert.True(tk.Wait(Attesa))
        Esegui(Sub() d.butChiudi.PerformClick())
        Assert.True(Aspetta(Function() frmPlasmaThermal1.Visible And frmPlasmaThermal1.Enabled And Not d.Visible And Not c.Visible))
    End Sub

End Class

''' <summary>The Thermal console whose generator 1 reports a fault: CCM status bit 1 with code 1.</summary>
<Trait("Programma", "TG")>
Public Class ThermalGuastoTests
    Inherits MacchinaThermal

    Public Sub New()
        MyBase.New("1 1")
    End Sub

    <Fact>
    Public Sub GuastoDelGeneratoreSulloSchermoAlPlcENelleInfo()
        ' The generator is polled once it has its process.
        InviaConBottone()
        Assert.True(Aspetta(Function() frmPlasmaThermal1.stbPlasmaThermal.Items(0).Text = "(PLASMA 1) CCM-1-1 Gas pressure low "))
        Assert.True(Aspetta(Function() LeggiWordPlc(125) = 1004))
        Assert.True(Leggi(Function() frmPlasmaThermal1.butFaultInfo.Visible))
        Threading.Tasks.Task.Run(Sub() Esegui(Sub() frmPlasmaThermal1.butFaultInfo.PerformClick()))
        Dim m As Func(Of Form) = Function() Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Text = "WARNING PLASMA 1")
        Assert.True(Aspetta(Function() m() IsNot Nothing))
        Esegui(Sub() m().Close())
    End Sub

    <Fact>
    Public Sub GuastoConUnCodicePiuLungoPrimaNelFile()
        ' CCM-1-12 starts with the digits of CCM-1-1 and comes first; the line of CCM-1-1 is shown.
        Dim sFile As String = Path.Combine(Cartella, "LANGUAGES", "01.ENG", "FaultCodesCSV.ENG")
        File.WriteAllText(sFile, "CCM-1-12;Coolant temperature high;The coolant is too hot;Let it cool" & vbLf & File.ReadAllText(sFile))
        If Not Leggi(Function() frmPlasmaThermal1.butFaultInfo.Visible) Then InviaConBottone()
        Esegui(Sub() frmPlasmaThermal1.stbPlasmaThermal.Items(0).Text = "") ' shown anew on the next pass
        Assert.True(Aspetta(Function() frmPlasmaThermal1.stbPlasmaThermal.Items(0).Text = "(PLASMA 1) CCM-1-1 Gas pressure low "))
    End Sub

End Class

''' <summary>The Thermal console whose generator 1 is purging: CCM status 3 (bit 4) with code 4.</summary>
<Trait("Programma", "TP")>
Public Class ThermalSpurgoTests
    Inherits MacchinaThermal

    Public Sub New()
        MyBase.New("4 4")
    End Sub

    <Fact>
    Public Sub InvioAttendeLoSpurgoFinCheIlPlcLoChiude()
        ScriviWordPlc(100, ABILITAZIONI And Not 4096)
        Pronto(frmPlasmaThermal1.butInviaDati)
        Esegui(Sub() frmPlasmaThermal1.butInviaDati.PerformClick())
        Assert.True(Aspetta(Function() frmPlasmaThermal1.stbPlasmaThermal.Items(0).Text.EndsWith("(0:0 min.)"), 120000))
        Assert.Equal(0, LeggiWordPlc(120) And 8192)
        ScriviWordPlc(100, ABILITAZIONI)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And (8192 Or 4096)) = (8192 Or 4096)))
    End Sub

End Class
