Option Strict Off
Option Explicit On

Imports System.Threading.Tasks
Imports DorbeFen

''' <summary>
''' The Kjellberg console (K), started from DorbeFen.ini with Kjellberg.ini CollegamentoSeriale=YES.
''' The CNC stand-in holds the R mailbox as a live link would leave it: link idle (R1012=1), array
''' ready with a reply (R1013=&amp;H8001), results R1201.. = 0 (success).
''' </summary>
<Trait("Programma", "K")>
Public Class KjellbergTests

    ' Show, save/factory, edit, combos and list, send button (U104 = 257: generator 1 on and ready).
    Private Const BIT As Integer = 1 Or 2 Or 4 Or 8 Or 32
    Private ReadOnly sUsr As String = Path.Combine(Cartella, "DbKjellberg", "KJ_CUTCHART.USR")

    Public Sub New()
        Programma.PrimaDellAvvio = Sub()
                                       File.WriteAllLines(Path.Combine(Cartella, "ECSCOMLib.txt"), {"U 100 = " & BIT, "U 101 = 1", "U 104 = 257", "R 1012 = 1", "R 1013 = 32769"})
                                       ' The link is switched on in Kjellberg.ini inside the same
                                       ' hook, so the setting is already on disk when Avvia starts
                                       ' the program.
                                       Generali.WritePrivateProfileString("Generale", "CollegamentoSeriale", "YES", Path.Combine(Cartella, "Configuration", "Kjellberg.ini"))
                                   End Sub
        ' PrimaDellAvvio is assigned before this call so the seeding hook is in place when the
        ' console starts.
        Programma.Avvia("Kjellberg")
        ' Every test begins only after the console form is visible, so no test needs its own
        ' start-up wait.
        Assert.True(Aspetta(Function() frmPlasmaKjellberg1.Visible))
    End Sub

    ''' <summary>
    ''' A single R register is written as a one-element array with count 1, through Esegui like
    ''' every other access to the areas here.
    ''' </summary>
    Private Shared Sub ScriviR(ByVal n As Integer, ByVal v As Double)
        Esegui(Sub() Generali.CncArea.RDoubleWrite(n, New Double() {v}, 1))
    End Sub

    ''' <summary>
    ''' Reads one R register into a one-element buffer and hands back that element, going through
    ''' Leggi like the UI reads.
    ''' </summary>
    Private Shared Function LeggiR(ByVal n As Integer) As Double
        Return Leggi(Function()
                         Dim d(0) As Double
                         Generali.CncArea.RDoubleRead(n, d, 1)
                         Return d(0)
                     End Function)
    End Function

    Private Function Riga(ByVal sH As String) As String
        ' The file is read again on every call, so the result shows what the program last saved.
        ' The trailing comma keeps "1300" from matching "13000". First throws if no row matches,
        ' which fails the test.
        Return File.ReadAllLines(sUsr).First(Function(l) l.StartsWith(sH & ","))
    End Function

    ''' <summary>True while the link is idle (0 or 12), the only states in which BIT_Gestione_Kjellberg
    ''' enables the screen's controls and takes a request of the PLC.</summary>
    Private Shared Function Libera() As Boolean
        Return nStatoSeriale_Kjellberg = 0 Or nStatoSeriale_Kjellberg = 12
    End Function

    ''' <summary>Picks process sH from the list the process box opens (modal, so the click runs on in a task).</summary>
    Private Sub Scegli(ByVal sH As String)
        ' Waiting for the link to be idle and the box to be enabled keeps the click from landing
        ' while a send or request is running, when the controls are off.
        Assert.True(Aspetta(Function() frmPlasmaKjellberg1.Visible And Libera() And frmPlasmaKjellberg1.txtFunzioneH.Enabled))
        ' The current text is kept so that the dialog counts as ready only once its grid's current
        ' cell shows the process already in use.
        Dim sPrima As String = Leggi(Function() frmPlasmaKjellberg1.txtFunzioneH.Text)
        ' The click opens a modal dialog and blocks until it closes, so it runs in a task. The
        ' task ends when butSeleziona closes the dialog.
        Dim t = Task.Run(Sub() Clicca(frmPlasmaKjellberg1.txtFunzioneH))
        ' The list is filled on activation, on the console's process.
        Assert.True(Aspetta(Function() Application.OpenForms.OfType(Of frmSelezionaProcessi).Any(Function(f) f.Visible AndAlso f.fGridProcesso.Text = sPrima)))
        Esegui(Sub()
                   Dim dlg = Application.OpenForms.OfType(Of frmSelezionaProcessi).First
                   With dlg.fGridProcesso
                       ' Rows are walked until one starts with sH plus a space, so "H1300" cannot
                       ' pick "H13000". If nothing matches, the grid is left on its last row.
                       For i = 0 To .Rows - 1
                           .Row = i
                           If .Text.StartsWith(sH & " ") Then Exit For
                       Next
                   End With
                   ' PerformClick picks the current row and closes the dialog, which lets the task
                   ' from the click finish.
                   dlg.butSeleziona.PerformClick()
               End Sub)
        ' If the modal never closes within Attesa, the test fails here rather than hanging.
        Assert.True(t.Wait(Attesa))
        Assert.StartsWith(sH & " ", Leggi(Function() frmPlasmaKjellberg1.txtFunzioneH.Text))
    End Sub

    ''' <summary>F10 on the screen, until the PLC is told (OUT 8192) and polling runs; then the PLC's ack.</summary>
    Private Sub Invia()
        Assert.True(Aspetta(Function() frmPlasmaKjellberg1.Visible And Libera() And frmPlasmaKjellberg1.butInviaDati.Enabled))
        ' F10 starts the send. The program then raises bit 8192 of word 120 toward the PLC and
        ' goes to state 12 (polling).
        Premi(frmPlasmaKjellberg1, Keys.F10)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 8192) <> 0 And nStatoSeriale_Kjellberg = 12))
        ' The PLC's acknowledgement is bit 8192 of word 100 (47 Or 8192 = 8239). It is raised only
        ' after the request has been seen.
        ScriviWordPlc(100, BIT Or 8192)
        ' The program drops its request once acknowledged. The acknowledgement is cleared only
        ' after that, so the handshake ends with both bits at 0.
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 8192) = 0))
        ScriviWordPlc(100, BIT)
    End Sub

    <Fact>
    Public Sub Avvio()
        ' The link: port COM1 and 38400 baud as indices, no error for the PLC.
        Assert.Equal(0.0, LeggiR(1064))
        Assert.Equal(9.0, LeggiR(1065))
        ' Word 125 holds the error code for the PLC, and 0 means none.
        Assert.Equal(0, LeggiWordPlc(125))
        ' The user table is made from the factory one (2xxxx → 1xxxx), shown and exported.
        Assert.StartsWith("13000,1.0037 St37,60,130,", Riga("13000"))
        ' The title is built from the table revision shown in the export header, "5.0.0", printed
        ' as "5, 0, 0".
        Assert.Equal("Kjellberg - 5, 0, 0 - 15.01.2024", Leggi(Function() frmPlasmaKjellberg1.labTitolo.Text))
        Assert.Equal("HiFocus 280i", Leggi(Function() frmPlasmaKjellberg1.labModello.Text))
        ' The export folder sits two levels above Cartella.
        Dim sExport = File.ReadAllLines(Path.Combine(Cartella, "..", "..", "DorbeFenExport", "KJ_CUTCHART-USR"))
        Assert.Equal("Kjellberg - CutChar Rev 5.0.0", sExport(0))
        Assert.Contains(sExport, Function(l) l.Contains("H14000") And l.Contains("130amps") And l.EndsWith("Contour"))
    End Sub

    <Fact>
    Public Sub SceltaConLeCombo()
        Scegli("H13000")
        ' Setting the material combo picks another process: H13000 with CrNi becomes H14000, and
        ' its speed, kerf, arc voltage and current fill the boxes.
        Esegui(Sub() frmPlasmaKjellberg1.cbMateriale(1).SelectedItem = "1.4301 CrNi")
        Assert.StartsWith("H14000 ", Leggi(Function() frmPlasmaKjellberg1.txtFunzioneH.Text))
        Assert.Equal({"2000", "2,6", "140", "130"}, Leggi(Function() {frmPlasmaKjellberg1.txtVelocita(1).Text, frmPlasmaKjellberg1.txtKerf(1).Text, frmPlasmaKjellberg1.txtTensioneArco(1).Text, frmPlasmaKjellberg1.txtCorrenteArco(1).Text}))
        Esegui(Sub() frmPlasmaKjellberg1.cbMateriale(1).SelectedItem = "1.0037 St37")
        ' Back on St37, thickness 15 moves to H13001, with 200 A.
        Esegui(Sub() frmPlasmaKjellberg1.cbSpessore(1).SelectedItem = "15")
        Assert.StartsWith("H13001 ", Leggi(Function() frmPlasmaKjellberg1.txtFunzioneH.Text))
        Assert.Equal("200", Leggi(Function() frmPlasmaKjellberg1.txtCorrenteArco(1).Text))
        ' The cut type "Markieren" moves to H13002, and the process box shows the full "H -
        ' material - thickness - current - type" text.
        Esegui(Sub() frmPlasmaKjellberg1.cbTipoTaglio(1).SelectedItem = "Markieren")
        Assert.Equal("H13002 - 1.0037 St37 - 6mm - 35A - Markieren", Leggi(Function() frmPlasmaKjellberg1.txtFunzioneH.Text))
        Assert.Equal("8000", Leggi(Function() frmPlasmaKjellberg1.txtVelocita(1).Text))
        ' The chosen process is kept in Kjellberg.ini as FunzioneH.
        Assert.Contains("FunzioneH=13002", File.ReadAllText(Path.Combine(Cartella, "Configuration", "Kjellberg.ini")))
    End Sub

    <Fact>
    Public Sub SceltaDallaLista()
        Scegli("H14001")
        Assert.Equal({"8000", "90", "35"}, Leggi(Function() {frmPlasmaKjellberg1.txtVelocita(1).Text, frmPlasmaKjellberg1.txtTensioneArco(1).Text, frmPlasmaKjellberg1.txtCorrenteArco(1).Text}))
        ' Choosing from the list goes the other way: the combos are set from the picked process.
        Assert.Equal({"1.4301 CrNi", "6", "Markieren"}, Leggi(Function() {frmPlasmaKjellberg1.cbMateriale(1).Text, frmPlasmaKjellberg1.cbSpessore(1).Text, frmPlasmaKjellberg1.cbTipoTaglio(1).Text}))
        Assert.Contains("FunzioneH=14001", File.ReadAllText(Path.Combine(Cartella, "Configuration", "Kjellberg.ini")))
    End Sub

    <Fact>
    Public Sub ModificaESalva()
        Scegli("H13001")
        ' The row is read before the edit so the expected line can be built from it with a single
        ' field changed.
        Dim sPrima = Riga("13001").Split(","c)
        Esegui(Sub() frmPlasmaKjellberg1.txtVelocita(1).Text = "1750")
        ' An edited but unsaved value turns red.
        Assert.Equal(Drawing.Color.Red.ToArgb, Leggi(Function() frmPlasmaKjellberg1.txtVelocita(1).ForeColor.ToArgb))
        Esegui(Sub() frmPlasmaKjellberg1.butSalva.PerformClick())
        ' The speed is field 31 (zero-based) of the row. Any other field changed by the save would
        ' make the compare fail.
        sPrima(31) = "1750"
        Assert.Equal(String.Join(",", sPrima), Riga("13001"))
    End Sub

    <Fact>
    Public Sub RipristinoFactory()
        Scegli("H13001")
        Esegui(Sub()
                   frmPlasmaKjellberg1.txtVelocita(1).Text = "1900"
                   frmPlasmaKjellberg1.txtTensioneArco(1).Text = "155"
                   frmPlasmaKjellberg1.butSalva.PerformClick()
               End Sub)
        ' A saved edit shows first, so the factory restore has something to undo. Arc voltage sits
        ' right before speed in the row.
        Assert.Contains(",155,1900,", Riga("13001"))
        ' F1 asks for confirmation in a modal box, so it runs in a task while Rispondi answers
        ' "Yes".
        Dim t = Task.Run(Sub() Premi(frmPlasmaKjellberg1, Keys.F1))
        Rispondi("Yes")
        Assert.True(t.Wait(Attesa))
        Dim sFac = File.ReadAllLines(Path.Combine(Cartella, "DbKjellberg", "KJ_CUTCHART.FAC")).First(Function(l) l.StartsWith("23001,"))
        ' The restored user row is the factory row 23001 with its leading "2" turned to "1", and
        ' its own field "23002" turned to "13002" as well.
        Assert.Equal("1" & sFac.Substring(1).Replace(",23002,", ",13002,"), Riga("13001"))
        ' The boxes show the factory values again.
        Assert.Equal({"1600", "150"}, Leggi(Function() {frmPlasmaKjellberg1.txtVelocita(1).Text, frmPlasmaKjellberg1.txtTensioneArco(1).Text}))
    End Sub

    <Fact>
    Public Sub InvioDaBottone()
        Scegli("H13000")
        Esegui(Sub()
                   ' The R block from 1080 (16 values) and the U blocks at 300 (17) and 400 (6)
                   ' are zeroed first, so the values checked after the send can only come from it.
                   Generali.CncArea.RDoubleWrite(1080, New Double(15) {}, 16)
                   Generali.PlcArea.UFloatWrite(300, New Double(16) {}, 17)
                   Generali.PlcArea.UFloatWrite(400, New Double(5) {}, 6)
               End Sub)
        Invia()
        ' The mailbox: PS block (current, 0, corner current, 0, 0, slopes) and GAC block (gas code, PG1-3, WG1-2, special, current, pressure).
        Assert.Equal(New Double() {130, 0, 80, 0, 0, 0, 0, 7, 12, 0, 0, 30, 10, 0, 130, 8}, Enumerable.Range(1080, 16).Select(Function(n) LeggiR(n)).ToArray)
        ' U300.. get the process data for the PLC. U400.. start with the same 6 and repeat the
        ' 2400 and 2.4 values in pairs.
        Assert.Equal({2400, 2.4, 0.3, 0.3, 0.5, 3, 6, 0, 135, 130, 6, 0, 0, 0, 0, 0, 0}, LeggiFloatPlc(300, 17))
        Assert.Equal(New Double() {6, 2400, 2400, 2.4, 2.4, 0}, LeggiFloatPlc(400, 6))
        ' Words 122 and 123 tell the PLC the generator (1) and the process sent (13000).
        Assert.Equal({1, 13000}, {LeggiWordPlc(122), LeggiWordPlc(123)})
        ' Done: the button and the tab are back, the status bar shows the version again.
        Assert.True(Aspetta(Function() frmPlasmaKjellberg1.butInviaDati.Enabled And frmPlasmaKjellberg1.tabStripKjellberg.TabPages(0).Enabled))
        ' While sending, the status bar shows something else. Once done it goes back to the
        ' version text.
        Assert.StartsWith("DorbeFen Version", Leggi(Function() frmPlasmaKjellberg1.stbPlasmaKjellberg.Items(0).Text))
        Assert.Contains("FunzioneH=13000", File.ReadAllText(Path.Combine(Cartella, "Configuration", "Kjellberg.ini")))
    End Sub

    <Fact>
    Public Sub RitardiHCSECorrenteSpigoloModificatiEInviati()
        Scegli("H14000")
        ' Each box, edited and left, keeps its value in its own field of the process, which F10 sends.
        Esegui(Sub()
                   With frmPlasmaKjellberg1
                       ' Each box is paired with the value typed into it.
                       For Each p In {(.txtRitardoInserzioneHCS(1), "2"), (.txtRitardoMovimentoHCS(1), "3"), (.txtCorrenteSpigolo(1), "90")}
                           p.Item1.Text = p.Item2
                           ' OnLeave is protected, so it is called through reflection to raise
                           ' Leave the way a user leaving the box would. Each value is stored on
                           ' that event.
                           GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p.Item1, {EventArgs.Empty})
                       Next
                   End With
               End Sub)
        Invia()
        ' The two HCS delays go to U303 and U304, and the corner current goes to R1082, the third
        ' value of the PS block.
        Assert.Equal({2.0, 3.0}, LeggiFloatPlc(303, 2))
        Assert.Equal(90.0, LeggiR(1082))
    End Sub

    <Fact>
    Public Sub RichiestaDalPlc()
        Assert.True(Aspetta(AddressOf Libera))
        ' U300 and R1080 are zeroed so the checks below can only pass if the request wrote them.
        Esegui(Sub() Generali.PlcArea.UFloatWrite(300, New Double(16) {}, 17))
        ScriviR(1080, 0)
        ' The PLC names generator 1 in word 102 and process 14000 in word 103, then raises bit 64
        ' of word 100 (47 Or 64 = 111).
        ScriviWordPlc(102, 1)
        ScriviWordPlc(103, 14000)
        ScriviWordPlc(100, BIT Or 64)
        ' The program answers with bit 64 of word 120 once the data are written. At that point 122
        ' and 123 echo the request, U300 holds the speed 2000 and R1080 holds the current 130.
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 64) <> 0))
        Assert.Equal({1, 14000}, {LeggiWordPlc(122), LeggiWordPlc(123)})
        Assert.Equal(2000.0, LeggiFloatPlc(300, 1)(0))
        Assert.Equal(130.0, LeggiR(1080))
        ' The sent process is kept in generator 1's slot of the last sent data.
        Assert.Equal("14000", Leggi(Function() DatiInviati_Kjellberg(0).sFunzioneH))
        ' Dropping the request makes the program drop its answer, which leaves the bits clear for
        ' the next test.
        ScriviWordPlc(100, BIT)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 64) = 0))
    End Sub

    <Fact>
    Public Sub RichiestaConGeneratoreNonPronto()
        Assert.True(Aspetta(AddressOf Libera))
        ' Word 104 = 1 instead of 257 makes generator 1 on but not ready.
        ScriviWordPlc(104, 1)
        ScriviWordPlc(102, 1)
        ScriviWordPlc(103, 14000)
        ScriviWordPlc(100, BIT Or 64)
        ' A request in this state gives error 1007 in word 125 and no answer bit.
        Assert.True(Aspetta(Function() LeggiWordPlc(125) = 1007))
        Assert.Equal(0, LeggiWordPlc(120) And 64)
        ScriviWordPlc(100, BIT)
        ' The error clears only after the generator is ready again and the PLC writes the same
        ' code, 1007, into word 105. Word 105 is then zeroed so no acknowledgement is left over.
        ScriviWordPlc(104, 257)
        ScriviWordPlc(105, 1007)
        Assert.True(Aspetta(Function() LeggiWordPlc(125) = 0))
        ScriviWordPlc(105, 0)
    End Sub

    <Fact>
    Public Sub ResetErroreDiComunicazione()
        ' Sends once if needed so the link is polling (state 12) before it is broken.
        If Leggi(Function() nStatoSeriale_Kjellberg) <> 12 Then Invia()
        ' The link breaks: a poll fails and the port reports "interrupted".
        ScriviR(1012, -1)
        ScriviR(1206, 5)
        ' R1012 = -1 with a non-zero result in R1206 turns into error 1006 for the PLC.
        Assert.True(Aspetta(Function() LeggiWordPlc(125) = 1006))
        ScriviR(1206, 0)
        ScriviR(1005, 0)
        Attendi(1000)
        ' R1005 stays at 0 for a second, which shows that polling has stopped while in error.
        Assert.Equal(0.0, LeggiR(1005))
        ' [RESET]: echoed to the PLC, the link is opened again and polling goes on.
        ScriviWordPlc(100, BIT Or 4096)
        ' The reset bit 4096 of word 100 is echoed in word 120 and clears the error.
        Assert.True(Aspetta(Function() LeggiWordPlc(125) = 0 And (LeggiWordPlc(120) And 4096) <> 0))
        ' Polling writes 1010 or 1012 into R1005 again. R1012 is then put back to idle so later
        ' polls succeed.
        Assert.True(Aspetta(Function() LeggiR(1005) = 1010 Or LeggiR(1005) = 1012))
        ScriviR(1012, 1)
        ScriviWordPlc(100, BIT)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 4096) = 0))
    End Sub

    <Fact>
    Public Sub PortaComeNumeroRilettaAlReset()
        If Leggi(Function() nStatoSeriale_Kjellberg) <> 12 Then Invia()
        ' The port stored as a plain number; [RESET] while the link reports bad port parameters
        ' (-2) reads the settings again.
        Dim sIni = Path.Combine(Cartella, "Configuration", "Kjellberg.ini")
        ' The port is stored as "1" instead of "COM1".
        Generali.WritePrivateProfileString("Comunicazioni", "Porta", "1", sIni)
        ScriviWordPlc(100, BIT Or 4096)
        ScriviR(1012, -2)
        ScriviR(1206, 5)
        ' The status text still names COM1, so the plain number is read as that port. Porta is
        ' restored to "COM1" afterwards for the later steps.
        Assert.True(Aspetta(Function() frmPlasmaKjellberg1.stbPlasmaKjellberg_Panel1.Text = "Parameters error on serial port COM1"))
        ScriviR(1206, 0)
        ScriviWordPlc(100, BIT)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 4096) = 0))
        Generali.WritePrivateProfileString("Comunicazioni", "Porta", "COM1", sIni)
        ' The link back: [RESET] while it reports "interrupted" opens the port again.
        ScriviR(1012, -1)
        ScriviWordPlc(100, BIT Or 4096)
        ' With the link "interrupted" (-1), [RESET] clears the PLC error and polling resumes.
        Assert.True(Aspetta(Function() LeggiWordPlc(125) = 0 And (LeggiR(1005) = 1010 Or LeggiR(1005) = 1012)))
        ScriviR(1012, 1)
        ScriviWordPlc(100, BIT)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 4096) = 0))
    End Sub

    <Fact>
    Public Sub PollingEErrori()
        If Leggi(Function() nStatoSeriale_Kjellberg) <> 12 Then Invia()
        ScriviR(1005, 0)
        ' R1005 is cleared first, so 1010 or 1012 can only come from a poll made after this point.
        Assert.True(Aspetta(Function() LeggiR(1005) = 1010 Or LeggiR(1005) = 1012))
        ScriviR(1052, 4)
        ScriviR(1053, 2)
        ' The error word in R1053 is shown in hex on panel 1, and panel 2 gets its text from
        ' R1052. Both are checked while the error is active.
        Assert.True(Aspetta(Function() frmPlasmaKjellberg1.stbPlasmaKjellberg_Panel1.Text = "Kjellberg Errors: 0x00000002"))
        Assert.Equal("Gas Purge 1", Leggi(Function() frmPlasmaKjellberg1.stbPlasmaKjellberg_Panel2.Text))
        ' Generator errors reach the PLC as 1004.
        Assert.True(Aspetta(Function() LeggiWordPlc(125) = 1004))
        ScriviR(1052, 0)
        ScriviR(1053, 0)
        ' The error clears only after the registers are zeroed and the PLC writes 1004 into word
        ' 105. The status bar then shows the version text again.
        ScriviWordPlc(105, 1004)
        Assert.True(Aspetta(Function() LeggiWordPlc(125) = 0 And frmPlasmaKjellberg1.stbPlasmaKjellberg_Panel1.Text.StartsWith("DorbeFen")))
        ScriviWordPlc(105, 0)
        ' Generator off: said on the status bar.
        ScriviWordPlc(104, 0)
        Assert.True(Aspetta(Function() frmPlasmaKjellberg1.stbPlasmaKjellberg_Panel1.Text = "Kjellberg Generator is OFF or Disabled"))
        ScriviWordPlc(104, 257)
    End Sub

    <Fact>
    Public Sub MonitorAOgniCiclo()
        Assert.True(Aspetta(Function() frmPlasmaKjellberg1.Visible And frmPlasmaKjellberg1.butMonitor.Enabled))
        ' F5 opens the monitor and hides the console.
        Premi(frmPlasmaKjellberg1, Keys.F5)
        Assert.True(Aspetta(Function() frmPlasmaKjellbergMonitor1.Visible And Not frmPlasmaKjellberg1.Visible))
        Dim m = frmPlasmaKjellbergMonitor1
        ' Two values in a row show that the monitor reads R1016 on every cycle, not only once.
        For Each v In {123, 124}
            ScriviR(1016, v)
            Assert.True(Aspetta(Function() m.txtCuttingCurrentActual.Text = CStr(v)))
        Next
        ' R1026 = 8 is shown as "Cutting".
        ScriviR(1026, 8)
        Assert.True(Aspetta(Function() m.txtConditionPowerSource.Text = "Cutting"))
        ' GAC page: gas code and the gas console's firmware date (minute, hour, day, month, year since 2000 packed 6/5/5/4 bits).
        ScriviR(1043, 7)
        ' 30 + 14*64 + 9*2048 + 5*65536 + 25*2^20 = 26561438 unpacks as minute 30, hour 14, day 9,
        ' month 5 and year 2025, shown as "9-5-2025 14:30".
        ScriviR(1042, 30 + 14 * 2 ^ 6 + 9 * 2 ^ 11 + 5 * 2 ^ 16 + 25 * 2 ^ 20)
        ' The gas code and date are checked on the GAC page, so tab 1 is selected first.
        Esegui(Sub() m.tabStripMonit_Kjellberg.SelectedIndex = 1)
        Assert.True(Aspetta(Function() m.txtGasCode.Text = "7" And m.txtGCSV.Text = "9-5-2025 14:30"))
        ' The condition goes back to 0 so no cutting state is left for later tests.
        ScriviR(1026, 0)
        Esegui(Sub() m.butChiudi.PerformClick())
        Assert.True(Aspetta(Function() Not m.Visible And frmPlasmaKjellberg1.Visible))
    End Sub

    <Fact>
    Public Sub PartiDiUsura()
        Scegli("H14000")
        Assert.True(Aspetta(Function() frmPlasmaKjellberg1.butPartiDiUsura.Enabled))
        ' The consumables window is modal, so the click runs in a task, and the window shows the
        ' active process.
        Dim t = Task.Run(Sub() Clicca(frmPlasmaKjellberg1.butPartiDiUsura))
        Dim f = frmKjellbergConsumabili1
        Assert.True(Aspetta(Function() f.Visible AndAlso f.txtProcessoAttivo.Text.StartsWith("H14000 ")))
        Assert.Equal({"K1", ".11.848-221", ".11.848-411", ".11.848-401", ".11.848-431", ".11.848-441", ".11.848-451"},
                     Leggi(Function() {f.txtCooligTube.Text, f.txtCathode.Text, f.txtGasGuide.Text, f.txtNozzle.Text, f.txtNozzleCap.Text, f.txtSwirlGasCap.Text, f.txtProtectionCap.Text}))
        Esegui(Sub() f.butChiudi.PerformClick())
        Assert.True(t.Wait(Attesa))
    End Sub

    <Fact>
    Public Sub InfoErrori()
        ' R1053 = &H104 (260) raises generator error 1004, which enables the fault-info button.
        ScriviR(1053, &H104)
        Assert.True(Aspetta(Function() LeggiWordPlc(125) = 1004))
        Assert.True(Aspetta(Function() frmPlasmaKjellberg1.Visible And frmPlasmaKjellberg1.butFaultInfo.Enabled))
        Dim t = Task.Run(Sub() Clicca(frmPlasmaKjellberg1.butFaultInfo))
        ' The info dialog shows the word as hex and colours one box per bit, red or white.
        Assert.True(Aspetta(Function() Application.OpenForms.OfType(Of frmKjellbergInfoErrori).Any(Function(x) x.Visible AndAlso x.txtErrorGAC1.Text = "0x00000104")))
        Dim f = Leggi(Function() Application.OpenForms.OfType(Of frmKjellbergInfoErrori).First)
        Assert.Equal({Drawing.Color.Red, Drawing.Color.White, Drawing.Color.Red}, Leggi(Function() {f.txtErrorGAC1_2.BackColor, f.txtErrorGAC1_4.BackColor, f.txtErrorGAC3_17.BackColor}))
        Esegui(Sub() f.butChiudi.PerformClick())
        Assert.True(t.Wait(Attesa))
        ' The error is cleared and acknowledged with 1004 in word 105, as in PollingEErrori, so
        ' later tests start without it.
        ScriviR(1053, 0)
        ScriviWordPlc(105, 1004)
        Assert.True(Aspetta(Function() LeggiWordPlc(125) = 0))
        ScriviWordPlc(105, 0)
    End Sub

End Class
