Option Strict Off
Option Explicit On

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts DorbeFen inside the test process as its own start does: frmTimerSistema is created and
''' shown on a thread of its own, whose Load runs Sub_Main, and that thread then runs the message
''' loop that drives tmrSistema. One program a process: each test class is run by its own runner
''' call (.ci/run), and its tests share the started program.
''' </summary>
Public Module Programma

    ''' <summary>The exe folder, …/CutDataBase/DorbeFen, where the program finds its data.</summary>
    Public ReadOnly Cartella As String = Path.GetDirectoryName(GetType(DorbeFen.frmTimerSistema).Assembly.Location)
    Public ErroreAvvio As Exception
    ''' <summary>How long a test waits for the program, in ms: enough for slow ticks on a busy machine.</summary>
    Public Const Attesa As Integer = 30000
    ''' <summary>Run by Avvia once the data are laid, before the start: a test's own settings.</summary>
    Public PrimaDellAvvio As Action
    Private oPorta As Control
    Private sAvviato As String

    ''' <summary>
    ''' Lays the shipped data anew, writes sPlasma, sOssi and sWater into DorbeFen.ini, sets the
    ''' option word of the CNC stand-in the only way a test may, and starts the program.
    ''' </summary>
    Public Sub Avvia(ByVal sPlasma As String, Optional ByVal sOssi As String = "NO", Optional ByVal sWater As String = "NO")
        Dim sChiave As String = sPlasma & sOssi & sWater
        If sAvviato = sChiave Then Exit Sub
        If sAvviato IsNot Nothing Then Throw New InvalidOperationException("one program a process: " & sAvviato)
        sAvviato = sChiave

        Dim sDati As String = Path.Combine(Cartella, "..", "..", "..", "..", "001_DorbeFen", "data")
        For Each f In Directory.GetFiles(Cartella, "*", SearchOption.AllDirectories)
            If f.ToUpper.Contains(Path.DirectorySeparatorChar & "DB") And Not f.EndsWith(".FAC", StringComparison.OrdinalIgnoreCase) Then File.Delete(f)
        Next
        For Each f In Directory.GetFiles(sDati, "*", SearchOption.AllDirectories)
            Dim sDest As String = Path.Combine(Cartella, f.Substring(sDati.Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(sDest))
            File.Copy(f, sDest, True)
        Next
        File.Delete(Path.Combine(Cartella, "ECSCOMLib.txt"))
        If PrimaDellAvvio IsNot Nothing Then PrimaDellAvvio()
        Dim sIni As String = Path.Combine(Cartella, "Configuration", "DorbeFen.ini")
        DorbeFen.Generali.WritePrivateProfileString("Comunicazioni", "Plasma", sPlasma, sIni)
        DorbeFen.Generali.WritePrivateProfileString("Comunicazioni", "OssiTaglio", sOssi, sIni)
        DorbeFen.Generali.WritePrivateProfileString("Comunicazioni", "WaterJet", sWater, sIni)

        ECSCOMLib.CncCnf.OptionWordForTests(2) = 4096

        Dim oPronto As New ManualResetEvent(False)
        Dim tUI As New Thread(Sub()
                                  Try
                                      oPorta = New Control()
                                      oPorta.CreateControl()
                                      Dim f As New DorbeFen.frmTimerSistema()
                                      f.Show()
                                  Catch ex As Exception
                                      ErroreAvvio = ex
                                  End Try
                                  oPronto.Set()
                                  Application.Run()
                              End Sub)
        tUI.IsBackground = True
        tUI.SetApartmentState(ApartmentState.STA)
        tUI.Start()
        oPronto.WaitOne()
        If ErroreAvvio IsNot Nothing Then Throw New Exception("start-up failed", ErroreAvvio)
        Attendi(500)
    End Sub

    ''' <summary>Runs a on the program's thread, as a click or a key of the user would.</summary>
    Public Sub Esegui(ByVal a As Action)
        oPorta.Invoke(a)
    End Sub

    Public Function Leggi(Of T)(ByVal f As Func(Of T)) As T
        Return CType(oPorta.Invoke(f), T)
    End Function

    ''' <summary>Lets the program's timer run for ms milliseconds.</summary>
    Public Sub Attendi(ByVal ms As Integer)
        Thread.Sleep(ms)
        Esegui(Sub() Application.DoEvents())
    End Sub

    ''' <summary>Waits up to ms milliseconds for a condition checked on the program's thread.</summary>
    Public Function Aspetta(ByVal f As Func(Of Boolean), Optional ByVal ms As Integer = Attesa) As Boolean
        Dim t As Date = Now.AddMilliseconds(ms)
        Do
            If Leggi(f) Then Return True
            Thread.Sleep(50)
        Loop While Now < t
        Return False
    End Function

    ''' <summary>The PLC's side of the CNC stand-in: one U word written or read.</summary>
    Public Sub ScriviWordPlc(ByVal nIndirizzo As Integer, ByVal nValore As Integer)
        Esegui(Sub() DorbeFen.Generali.PlcArea.UWordWrite(nIndirizzo, New Short() {CShort(nValore)}, 1))
    End Sub

    Public Function LeggiWordPlc(ByVal nIndirizzo As Integer) As Integer
        Return Leggi(Function()
                         Dim o As Object = New UShort() {0}
                         DorbeFen.Generali.PlcArea.UWordRead(nIndirizzo, o, 1)
                         Return CInt(o(0))
                     End Function)
    End Function

    Public Function LeggiFloatPlc(ByVal nIndirizzo As Integer, ByVal n As Integer) As Double()
        Return Leggi(Function()
                         Dim o As Object = New Double(n - 1) {}
                         DorbeFen.Generali.PlcArea.UFloatRead(nIndirizzo, o, n)
                         Return CType(o, Double())
                     End Function)
    End Function

    ''' <summary>The PLC echoes error n of generator 1 (IN_ERRORE_1), which clears OUT_ERRORE_1.</summary>
    Public Sub Riconosci(ByVal n As Integer)
        Assert.True(Aspetta(Function() LeggiWordPlc(125) = n))
        ScriviWordPlc(105, n)
        Assert.True(Aspetta(Function() LeggiWordPlc(125) = 0))
        ScriviWordPlc(105, 0)
    End Sub

End Module

''' <summary>The user's mouse and keys on a control that has no PerformClick (a logo, a text box, a form's keys).</summary>
Public Module Utente
    Public Sub Clicca(ByVal c As Control)
        Esegui(Sub() GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty}))
    End Sub

    ''' <summary>Key k pressed in c; the event's arguments tell what the handlers did with it.</summary>
    Public Function Premi(ByVal c As Control, ByVal k As Keys) As KeyEventArgs
        Dim e As New KeyEventArgs(k)
        Esegui(Sub() GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e}))
        Return e
    End Function

    ''' <summary>Answers the message box the program shows with its button of text sBottone.</summary>
    Public Sub Rispondi(ByVal sBottone As String)
        Assert.True(Aspetta(Function() Application.OpenForms.Cast(Of Form).Any(Function(f) f.Visible AndAlso f.GetType.Name = "MessageBoxForm")))
        Esegui(Sub() Application.OpenForms.Cast(Of Form).First(Function(x) x.GetType.Name = "MessageBoxForm").Controls.OfType(Of Button).First(Function(b) b.Text = sBottone).PerformClick())
    End Sub

    ''' <summary>The modal dialog T the program opened, once it shows (the click that opened it runs on a task).</summary>
    Public Function Dialogo(Of T As Form)() As T
        Assert.True(Aspetta(Function() Application.OpenForms.OfType(Of T).Any(Function(f) f.Visible)), GetType(T).Name)
        Return Leggi(Function() Application.OpenForms.OfType(Of T).First(Function(f) f.Visible))
    End Function

    ''' <summary>The modal dialog T that a opens: a runs on in tk, on the program's thread, until the dialog closes.</summary>
    Public Function Apri(Of T As Form)(ByVal a As Action, Optional ByRef tk As Tasks.Task = Nothing) As T
        tk = Tasks.Task.Run(Sub() Esegui(a))
        Return Dialogo(Of T)()
    End Function

    ''' <summary>Picks process sH from the list that the process box c opens, in one go: the dialog's
    ''' activation fills the grid and moves its row.</summary>
    Public Sub ScegliProcesso(ByVal c As Control, ByVal sH As String)
        Dim tk As Tasks.Task = Nothing
        Dim dlg = Apri(Of DorbeFen.frmSelezionaProcessi)(Sub() Clicca(c), tk)
        Assert.True(Aspetta(Function()
                                With dlg.fGridProcesso
                                    For i = 0 To .Rows - 1
                                        .Row = i
                                        If .Text.StartsWith(sH & " ") Then dlg.butSeleziona.PerformClick() : Return True
                                    Next
                                End With
                                Return False
                            End Function), sH)
        Assert.True(tk.Wait(Attesa))
    End Sub
End Module
