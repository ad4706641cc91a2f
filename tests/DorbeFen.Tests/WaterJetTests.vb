Option Strict Off
Option Explicit On

Imports System.Threading.Tasks
Imports DorbeFen

''' <summary>The waterjet screen (W): no plasma console, WaterJet=YES, technology 5 from the PLC,
''' an operator below access level 30.</summary>
<Trait("Programma", "W")>
Public Class WaterJetTests

    ' Show, save/factory, edit and the dialogs (Livello3), thickness choice, send button.
    Private Const BIT As Integer = 1 Or 2 Or 4 Or 8 Or 32
    Private ReadOnly sDb As String = Path.Combine(Cartella, "DbWaterJet")

    Public Sub New()
        Environment.SetEnvironmentVariable("DORBEFEN_ACCESS_LEVEL", "20")
        Programma.Avvia("", "NO", "YES")
        ScriviWordPlc(101, 5)
        ScriviWordPlc(100, BIT)
        Assert.True(Aspetta(Function() frmWaterJet1.Visible))
    End Sub

    ''' <summary>Field n of record sKey in the table file sFile of DbWaterJet (0 = H code).</summary>
    Private Function Campo(ByVal sFile As String, ByVal sKey As String, ByVal n As Integer) As String
        Dim l = File.ReadAllLines(Path.Combine(sDb, sFile)).FirstOrDefault(Function(x) x.StartsWith(sKey & "="))
        Return If(l Is Nothing, Nothing, l.Substring(sKey.Length + 1).Split(","c)(n))
    End Function

    ''' <summary>Clicks c and waits for the dialog T it opens.</summary>
    Private Function Apre(Of T As Form)(ByVal c As Control, ByRef tClic As Task) As T
        Return Apri(Of T)(Sub() Clicca(c), tClic)
    End Function

    ''' <summary>Picks the row with text s in a list dialog's grid and presses its Select button, in
    ''' one go: the dialog's activation fills the grid and moves its row.</summary>
    Private Sub Seleziona(ByVal g As AxMSHierarchicalFlexGridLib.AxMSHFlexGrid, ByVal b As Button, ByVal s As String)
        Assert.True(Aspetta(Function()
                                For i = 0 To g.Rows - 1
                                    g.Row = i
                                    If g.Text = s Then b.PerformClick() : Return True
                                Next
                                Return False
                            End Function), s)
    End Sub

    ''' <summary>Material and thickness chosen through their grid dialogs, as the operator does.</summary>
    Private Sub Scegli(ByVal sMateriale As String, ByVal sSpessore As String)
        Dim t As Task = Nothing
        If Leggi(Function() frmWaterJet1.txtMateriale.Text) <> sMateriale Then
            Dim dm = Apre(Of frmSelezionaMateriale)(frmWaterJet1.txtMateriale, t)
            Seleziona(dm.fGridMateriale, dm.butSeleziona, sMateriale)
            Assert.True(t.Wait(Attesa))
        End If
        Dim ds = Apre(Of frmSelSpessoreWater)(frmWaterJet1.txtSpessore, t)
        Seleziona(ds.fGridSpessore, ds.butSeleziona, sSpessore)
        Assert.True(t.Wait(Attesa))
        Assert.Equal(sMateriale & "|" & sSpessore, Leggi(Function() frmWaterJet1.txtMateriale.Text & "|" & frmWaterJet1.txtSpessore.Text))
    End Sub

    ''' <summary>Steel of thickness sSpessore with a parameter start type, and the dwell dialog that its
    ''' Parameter button opens; dp runs on until the dialog closes.</summary>
    Private Function ApreTempi(ByVal sSpessore As String, ByRef dp As Task) As frmWaterSelTempi
        Scegli("Steel", sSpessore)
        Dim t As Task = Nothing
        Dim dt = Apre(Of frmWaterSelTipo)(frmWaterJet1.txtTipoInizioTaglio, t)
        Clicca(dt.labTipoParam(2))
        Esegui(Sub() dt.butApplica.PerformClick())
        Assert.True(t.Wait(Attesa))
        dp = Task.Run(Sub() Esegui(Sub() frmWaterJet1.butParameter.PerformClick()))
        Return Dialogo(Of frmWaterSelTempi)()
    End Function

    <Fact>
    Public Sub PlcMostraLoSchermo()
        ScriviWordPlc(100, 0)
        Assert.True(Aspetta(Function() Not frmWaterJet1.Visible))
        ScriviWordPlc(100, BIT)
        Assert.True(Aspetta(Function() frmWaterJet1.Visible))
        Assert.Equal(5, LeggiWordPlc(121))
        Assert.NotEqual("", Leggi(Function() frmWaterJet1.txtMateriale.Text))
        Assert.StartsWith("3", Leggi(Function() frmWaterJet1.txtProcesso.Text))
    End Sub

    <Fact>
    Public Sub SceltaMaterialeESpessore()
        Scegli("Aluminium", "5")
        Assert.Equal("30201", Leggi(Function() frmWaterJet1.txtProcesso.Text))
        Assert.Equal("3500", Leggi(Function() frmWaterJet1.txtPressioneDiTaglio.Text))
        Scegli("Steel", "20")
        Assert.Equal("30103", Leggi(Function() frmWaterJet1.txtProcesso.Text))
        Assert.Equal("3900", Leggi(Function() frmWaterJet1.txtPressioneDiTaglio.Text))
        Assert.Contains("Spessore=20", File.ReadAllText(Path.Combine(Cartella, "Configuration", "WaterJet.ini")))
    End Sub

    <Fact>
    Public Sub SceltaProcessoDallaLista()
        Scegli("Steel", "10")
        Dim t As Task = Nothing
        Dim dlg = Apre(Of frmSelezionaProcessi)(frmWaterJet1.txtProcesso, t)
        Seleziona(dlg.fGridProcesso, dlg.butSeleziona, "H30202 - Aluminium - 10mm")
        Assert.True(t.Wait(Attesa))
        Assert.Equal("Aluminium|10|3600", Leggi(Function() frmWaterJet1.txtMateriale.Text & "|" & frmWaterJet1.txtSpessore.Text & "|" & frmWaterJet1.txtPressioneDiTaglio.Text))
    End Sub

    <Fact>
    Public Sub QualitaEValori()
        Scegli("Steel", "10")
        Dim t As Task = Nothing
        Dim dq = Apre(Of frmWaterSelQualita)(frmWaterJet1.txtQualitaTaglio, t)
        Clicca(dq.labQualitaParam(3))
        Esegui(Sub() dq.butApplica.PerformClick())
        Assert.True(t.Wait(Attesa))
        Assert.Equal("120,000", Leggi(Function() frmWaterJet1.txtVelocitaTaglio.Text))
        Dim dv = Apre(Of frmWaterSelValori)(frmWaterJet1.txtVelocitaTaglio, t)
        Esegui(Sub()
                   dv.txtValue(3).Text = "125,5"
                   dv.butApplica.PerformClick()
               End Sub)
        Assert.True(t.Wait(Attesa))
        Assert.Equal("125,5", Leggi(Function() frmWaterJet1.txtVelocitaTaglio.Text))
        Premi(frmWaterJet1, Keys.F2)
        Assert.Equal("125.5", Campo("Db Steel.USR", "Spessore_10", 17))
    End Sub

    <Fact>
    Public Sub TipoInizioEParametri()
        Dim dp As Task = Nothing
        Dim ds = ApreTempi("5", dp)
        Esegui(Sub()
                   ds.txtValueTempi(0).Text = "2,5"
                   ds.butApplica.PerformClick()
               End Sub)
        Assert.True(dp.Wait(Attesa))
        Premi(frmWaterJet1, Keys.F2)
        Assert.Equal("2", Campo("Db Steel.USR", "Spessore_5", 1))
        Assert.Equal("2.5", Campo("Db Steel.USR", "Spessore_5", 7))
    End Sub

    <Fact>
    Public Sub Abrasivo()
        Scegli("Steel", "20")
        Dim t As Task = Nothing
        Dim da = Apre(Of frmWaterSelAbrasivo)(frmWaterJet1.txtAbrasivo, t)
        Clicca(da.labAbrasivo(0))
        Esegui(Sub() da.butApplica.PerformClick())
        Assert.True(t.Wait(Attesa))
        Assert.Equal(Leggi(Function() tTipoAbrasivo.sTipoAbrasivoText(0)), Leggi(Function() frmWaterJet1.txtAbrasivo.Text))
        Premi(frmWaterJet1, Keys.F2)
        Assert.Equal("0", Campo("Db Steel.USR", "Spessore_20", 11))
    End Sub

    <Fact>
    Public Sub InvioApplicaIValori()
        Scegli("Steel", "10")
        Dim t As Task = Nothing
        Dim dv = Apre(Of frmWaterSelValori)(frmWaterJet1.txtVelocitaTaglio, t)
        ' Enter presses the form's accept button, with the focus still in the box.
        Esegui(Sub()
                   dv.txtValue(tQualitaTaglio.nIndex).Text = "118,5"
                   dv.AcceptButton.PerformClick()
               End Sub)
        Assert.True(t.Wait(Attesa))
        Assert.Equal("118,5", Leggi(Function() frmWaterJet1.txtVelocitaTaglio.Text))
    End Sub

    <Fact>
    Public Sub TempoSvuotatoEInvio()
        Dim dp As Task = Nothing
        Dim ds = ApreTempi("20", dp)
        Esegui(Sub()
                   ds.txtValueTempi(0).Text = ""
                   ds.AcceptButton.PerformClick()
               End Sub)
        Assert.True(dp.Wait(Attesa))
        Premi(frmWaterJet1, Keys.F2)
        Assert.Equal("0", Campo("Db Steel.USR", "Spessore_20", 7))
    End Sub

    <Fact>
    Public Sub InvioSenzaLivello3NonApreIlMateriale()
        ScriviWordPlc(100, BIT And Not 4)
        Assert.True(Aspetta(Function() BIT_IN_Chk(4) = 0))
        Dim t = Task.Run(Sub() Premi(frmWaterJet1.txtMateriale, Keys.Return))
        Dim bAperto = Aspetta(Function() Application.OpenForms.OfType(Of frmSelezionaMateriale).Any(Function(f) f.Visible), 2000)
        If bAperto Then Esegui(Sub() Application.OpenForms.OfType(Of frmSelezionaMateriale).First(Function(f) f.Visible).butAnnulla.PerformClick())
        Assert.True(t.Wait(Attesa))
        ScriviWordPlc(100, BIT)
        Assert.True(Aspetta(Function() BIT_IN_Chk(4) = 1))
        Assert.False(bAperto)
    End Sub

    <Fact>
    Public Sub ModificaSalvaERipristina()
        Scegli("Aluminium", "10")
        Esegui(Sub() frmWaterJet1.txtPressioneDiTaglio.Text = "3650")
        Premi(frmWaterJet1, Keys.F2)
        Assert.Equal("3650", Campo("Db Aluminium.USR", "Spessore_10", 9))
        Scegli("Aluminium", "5")
        Scegli("Aluminium", "10")
        Assert.Equal("3650", Leggi(Function() frmWaterJet1.txtPressioneDiTaglio.Text))
        Premi(frmWaterJet1, Keys.F1)
        Assert.Equal("3600", Leggi(Function() frmWaterJet1.txtPressioneDiTaglio.Text))
        Assert.Equal("3600", Campo("Db Aluminium.USR", "Spessore_10", 9))
    End Sub

    <Fact>
    Public Sub InvioDaBottone()
        Scegli("Steel", "10")
        Assert.True(Aspetta(Function() frmWaterJet1.butInviaDati.Enabled))
        Premi(frmWaterJet1, Keys.F10)
        ' The quality, then the record's 32 values (0.3 with the "," of the screen read right).
        Dim f = LeggiFloatPlc(360, 33)
        Assert.Equal(Leggi(Function() tQualitaTaglio.nIndex), CInt(f(0)))
        Assert.Equal(3800, f(9))
        Assert.Equal(0.3, f(10))
        Assert.True(Aspetta(Function() LeggiWordPlc(123) = 30102 And LeggiWordPlc(122) = 5 And (LeggiWordPlc(120) And 8192) <> 0))
        ScriviWordPlc(100, BIT Or 8192)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 8192) = 0))
        ScriviWordPlc(100, BIT)
    End Sub

    <Fact>
    Public Sub RichiestaDalPlc()
        ' H40202, the factory record of Aluminium 10 mm: an H word above 32767.
        ScriviWordPlc(102, 5)
        ScriviWordPlc(103, 40202 - 65536)
        ScriviWordPlc(100, BIT Or 64)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 64) <> 0))
        Assert.Equal(40202, LeggiWordPlc(123))
        Dim f = LeggiFloatPlc(360, 33)
        Assert.Equal(3600, f(9))
        Assert.Equal(0.3, f(10))
        Assert.Equal(1.5, f(32))
        ScriviWordPlc(100, BIT)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 64) = 0))
    End Sub

    <Fact>
    Public Sub RichiestaMaterialeIgnotoDaErrore1002()
        ScriviWordPlc(102, 5)
        ScriviWordPlc(103, 32501)
        ScriviWordPlc(100, BIT Or 64)
        Assert.True(Aspetta(Function() LeggiWordPlc(130) = 1002))
        ScriviWordPlc(100, BIT)
        ScriviWordPlc(110, 1002)
        Assert.True(Aspetta(Function() LeggiWordPlc(130) = 0))
        ScriviWordPlc(110, 0)
    End Sub

    <Fact>
    Public Sub DatabaseChiusoSottoIlLivello30()
        Assert.False(Leggi(Function() frmWaterJet1.butManageDB.Enabled))
    End Sub

End Class

''' <summary>
''' The waterjet material database wizard, with an operator of access level 30. What it changes is
''' read again only at the program's next start (WaitDorbeFen.exe stands for that restart), so each
''' of its tests runs in a program of its own (traits WCopia, WElimina).
''' </summary>
Public MustInherit Class WaterJetDb
    Implements IDisposable

    Protected ReadOnly sDb As String = Path.Combine(Cartella, "DbWaterJet")
    Protected ReadOnly sEng As String = Path.Combine(Cartella, "LANGUAGES", "01.ENG", "DbMaterialiWater.ENG")

    Public Sub New()
        ' Backups and a new material an earlier run left (the start lays only the shipped files anew).
        For Each d In Directory.GetDirectories(Cartella, "RECOVERY", SearchOption.AllDirectories) : Directory.Delete(d, True) : Next
        For Each f In Directory.GetFiles(sDb, "DB Titanio.*") : File.Delete(f) : Next
        Environment.SetEnvironmentVariable("DORBEFEN_ACCESS_LEVEL", "30")
        Programma.Avvia("", "NO", "YES")
        ScriviWordPlc(101, 5)
        ScriviWordPlc(100, 1 Or 2 Or 4 Or 8 Or 32)
        Assert.True(Aspetta(Function() frmWaterJet1.Visible))
    End Sub

    ''' <summary>
    ''' Ends the wait window the wizard started, as the program's next start would: under Mono its
    ''' process is "mono …WaitDorbeFen.exe", a child of this one, which Sub_Main does not find by name.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each p In Process.GetProcesses()
            Try
                If File.ReadAllText("/proc/" & p.Id & "/cmdline").Contains("WaitDorbeFen.exe") And File.ReadAllText("/proc/" & p.Id & "/stat").Split(" "c)(3) = CStr(Process.GetCurrentProcess.Id) Then p.Kill()
            Catch ex As IOException
            End Try
        Next
    End Sub

    ''' <summary>Clicks button b without waiting for the dialog it opens.</summary>
    Protected Function Preme(ByVal b As Button) As Task
        Return Task.Run(Sub() Esegui(Sub() b.PerformClick()))
    End Function

    ''' <summary>Answers Yes or No to the wizard's question nModo.</summary>
    Protected Sub Risponde(ByVal nModo As Integer, ByVal bSi As Boolean)
        Dim mb = Dialogo(Of frmWizardMsgBox_WaterJet)()
        Assert.True(Aspetta(Function() nMsgMode = nModo AndAlso mb.Visible), "nMsgMode " & nModo)
        Clicca(If(bSi, mb.but1, mb.but3))
    End Sub

    Protected Function Record(ByVal sFile As String, ByVal sKey As String) As String
        Return File.ReadAllLines(Path.Combine(sDb, sFile)).FirstOrDefault(Function(l) l.StartsWith(sKey & "="))
    End Function

    ''' <summary>The material step, its list shown, with material s chosen.</summary>
    Protected Function Materiali(ByVal s As String, ByRef tDb As Task) As frmWizardSelMateriale_WaterJet
        Assert.True(Aspetta(Function() frmWaterJet1.butManageDB.Enabled))
        tDb = Preme(frmWaterJet1.butManageDB)
        Dim dm = Dialogo(Of frmWizardSelMateriale_WaterJet)()
        Assert.True(Aspetta(Function() dm.lbMateriali.Items.Contains(s)))
        Esegui(Sub() dm.lbMateriali.SelectedItem = s)
        Clicca(dm.lbMateriali)
        Return dm
    End Function

End Class

<Trait("Programma", "WCopia")>
Public Class WaterJetCopiaTests
    Inherits WaterJetDb

    <Fact>
    Public Sub CopiaMaterialeESpessoreESalva()
        Dim tDb As Task = Nothing
        Dim dm = Materiali("Steel", tDb)
        Preme(dm.butCopiaDb)
        Dim dn = Dialogo(Of frmWizardInputNuovoMateriale_WaterJet)()
        ' Its activation empties the six boxes, so they are filled and applied in one go.
        Esegui(Sub()
                   dn.txtITA.Text = "Titanio" : dn.txtENG.Text = "Titanium" : dn.txtFRA.Text = "Titane"
                   dn.txtSPA.Text = "Titanio" : dn.txtDEU.Text = "Titan" : dn.txtCST.Text = "Ti"
                   dn.butApplica.PerformClick()
               End Sub)
        Dim ds = Dialogo(Of frmWizardSelSpessore_WaterJet)()
        ' Its activation lists the new material's thicknesses in place of the designer's.
        Assert.True(Aspetta(Function() ds.lbSpessori.Items.Count = 3 AndAlso ds.lbSpessori.Items.Contains("20")))
        Preme(ds.butCopiaSpessore)
        Dim dns = Dialogo(Of frmWizardInputNuovoSpessore_WaterJet)()
        Esegui(Sub()
                   dns.txtSpessore.Text = "15"
                   dns.butApplica.PerformClick()
               End Sub)
        Assert.True(Aspetta(Function() ds.lbSpessori.Items.Contains("15")))
        Esegui(Sub() ds.lbSpessori.SelectedItem = "15")
        Preme(ds.butNext)
        Dim dd = Dialogo(Of frmWizardDati_WaterJet)()
        ' Its activation shows the chosen thickness's data.
        Assert.True(Aspetta(Function() dd.labSpessore.Text = "15mm"))
        ' Laying the texts of the start-type and abrasive boxes keeps the stored choices (2, 2).
        Assert.True(Aspetta(Function() dd.cbAbrasivo.Items.Contains("With abrasive")))
        Assert.Equal({"With dwell times", "With abrasive"}, Leggi(Function() {dd.cbTipoInizioTaglio.Text, dd.cbAbrasivo.Text}))
        Esegui(Sub() dd.txtPressioneDiTaglio.Text = "3777")
        Preme(dd.butSalvaDb)
        Risponde(7, True)
        Risponde(8, True)
        Assert.True(tDb.Wait(Attesa))
        Assert.True(Leggi(Function() frmWaterJet1.Visible And frmWaterJet1.Enabled))
        Assert.Contains("MAT_00=Titanium", File.ReadAllText(sEng))
        Assert.Equal("ID_MATERIALE=MAT_00", Record("DB Titanio.USR", "ID_MATERIALE"))
        Assert.Equal("Item=5,10,15,20", Record("DB Titanio.USR", "Item"))
        Assert.StartsWith("Spessore_15=H30000,2,0,4,3,5,1,4,2,3777,", Record("DB Titanio.USR", "Spessore_15"))
        Assert.StartsWith("Spessore_15=H40000,", Record("DB Titanio.FAC", "Spessore_15"))
        ' The last field (discharge wait) of the copied Steel records is kept.
        Assert.EndsWith(",2,300,1", Record("DB Titanio.USR", "Spessore_5"))
        Assert.False(Directory.Exists(Path.Combine(sDb, "RECOVERY")))
        ' The database manager opens again after a session that ended in a save.
        Materiali("Titanium", tDb)
    End Sub

End Class

<Trait("Programma", "WElimina")>
Public Class WaterJetEliminaTests
    Inherits WaterJetDb

    <Fact>
    Public Sub EliminaMaterialeESpessoreEAnnulla()
        Assert.Equal("Steel", Leggi(Function() frmWaterJet1.txtMateriale.Text))
        Dim tDb As Task = Nothing
        Dim dm = Materiali("Aluminium", tDb)
        Preme(dm.butEliminaDb)
        Risponde(10, True)
        Assert.True(Aspetta(Function() Not dm.lbMateriali.Items.Contains("Aluminium")))
        Assert.False(File.Exists(Path.Combine(sDb, "Db Aluminium.USR")))
        Assert.True(File.Exists(Path.Combine(sDb, "RECOVERY", "Db Aluminium.FAC")))
        Assert.DoesNotContain("MAT_02", File.ReadAllText(sEng))

        Esegui(Sub() dm.lbMateriali.SelectedItem = "Steel")
        Preme(dm.butNext)
        Dim ds = Dialogo(Of frmWizardSelSpessore_WaterJet)()
        Assert.True(Aspetta(Function() ds.lbSpessori.Items.Count = 3 AndAlso ds.lbSpessori.Items.Contains("5")))
        Esegui(Sub() ds.lbSpessori.SelectedItem = "5")
        ' A read-only FAC with no recovery copy yet is made writable before it is changed.
        File.SetAttributes(Path.Combine(sDb, "Db Steel.FAC"), FileAttributes.ReadOnly)
        Preme(ds.butEliminaSpessore)
        Risponde(11, True)
        Assert.True(Aspetta(Function() Not ds.lbSpessori.Items.Contains("5")))
        Assert.False(File.GetAttributes(Path.Combine(sDb, "Db Steel.FAC")).HasFlag(FileAttributes.ReadOnly))
        Assert.Null(Record("Db Steel.USR", "Spessore_5"))
        Assert.Equal("Item=10,20", Record("Db Steel.FAC", "Item"))

        ' Closing without keeping the changes puts every file back.
        Preme(ds.butChiudi)
        Risponde(8, False)
        Assert.True(tDb.Wait(Attesa))
        Assert.True(Leggi(Function() frmWaterJet1.Visible And frmWaterJet1.Enabled))
        Assert.True(File.Exists(Path.Combine(sDb, "Db Aluminium.USR")))
        Assert.NotNull(Record("Db Steel.USR", "Spessore_5"))
        Assert.Equal("Item=5,10,20", Record("Db Steel.FAC", "Item"))
        Assert.Contains("MAT_02=Aluminium", File.ReadAllText(sEng))
    End Sub

End Class
