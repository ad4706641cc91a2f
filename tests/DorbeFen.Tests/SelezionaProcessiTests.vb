Option Strict Off
Option Explicit On

Imports System.Threading.Tasks
Imports DorbeFen

''' <summary>The shared process list (frmSelezionaProcessi), opened from the Hypertherm console's process box.</summary>
<Trait("Programma", "D")>
Public Class SelezionaProcessiTests

    Public Sub New()
        Programma.Avvia("HyperTherm")
        ScriviWordPlc(101, 1)
        ScriviWordPlc(100, 1)
        Assert.True(Aspetta(Function() frmPlasmaHyper1.Visible))
    End Sub

    ''' <summary>A click on the process box; the list is modal, so the click runs on in t.</summary>
    Private Function Apri(ByRef t As Task) As frmSelezionaProcessi
        Dim f As frmSelezionaProcessi = Utente.Apri(Of frmSelezionaProcessi)(Sub() Clicca(frmPlasmaHyper1.txtFunzioneH), t)
        ' The grid is empty until the dialog's Activated fills it and puts the row on a process.
        Assert.True(Aspetta(Function() f.fGridProcesso.Text <> ""))
        Return f
    End Function

    <Fact>
    Public Sub TastiSpostanoLaSceltaCheTornaAllaConsole()
        Dim t As Task = Nothing
        Dim sPrima As String = Leggi(Function() frmPlasmaHyper1.txtFunzioneH.Text)
        Dim f As frmSelezionaProcessi = Apri(t)
        ' The list opens on the console's process; the buttons page by the 8 rows shown and go to the ends.
        Assert.True(Aspetta(Function() f.fGridProcesso.Text = sPrima))
        Dim n As Integer = Leggi(Function() f.fGridProcesso.Row), nUltima As Integer = Leggi(Function() f.fGridProcesso.Rows) - 1
        For Each p In {("butGIU", Math.Min(n + 8, nUltima)), ("butSU", Math.Max(Math.Min(n + 8, nUltima) - 8, 0)), ("butEnd", nUltima), ("butHome", 0), ("butGIU", Math.Min(8, nUltima))}
            Esegui(Sub() CallByName(f, p.Item1, CallType.Get).PerformClick())
            Assert.True(Aspetta(Function() f.fGridProcesso.Row = p.Item2), p.Item1)
        Next
        Dim sScelto As String = Leggi(Function() f.fGridProcesso.Text)
        Esegui(Sub() f.butSeleziona.PerformClick())
        Assert.True(t.Wait(Attesa))
        Assert.NotEqual(sPrima, sScelto)
        Assert.Equal(sScelto, Leggi(Function() frmPlasmaHyper1.txtFunzioneH.Text))
    End Sub

    <Fact>
    Public Sub EscLasciaIlProcessoDellaConsole()
        Dim t As Task = Nothing
        Dim sPrima As String = Leggi(Function() frmPlasmaHyper1.txtFunzioneH.Text)
        Dim f As frmSelezionaProcessi = Apri(t)
        Esegui(Sub() f.butEnd.PerformClick())
        Assert.True(Aspetta(Function() f.fGridProcesso.Row = f.fGridProcesso.Rows - 1))
        Premi(f, Keys.Escape)
        Assert.True(t.Wait(Attesa))
        Assert.Equal(sPrima, Leggi(Function() frmPlasmaHyper1.txtFunzioneH.Text))
    End Sub

    <Fact>
    Public Sub RiattivataMostraAncoraIlProcessoDellaConsole()
        Dim t As Task = Nothing
        Dim sPrima As String = Leggi(Function() frmPlasmaHyper1.txtFunzioneH.Text)
        Dim f As frmSelezionaProcessi = Apri(t)
        ' The user switches to another window and back: Activated fills the grid again.
        Esegui(Sub() GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {EventArgs.Empty}))
        Dim sDopo As String = Leggi(Function() f.fGridProcesso.Text)
        Esegui(Sub() f.butSeleziona.PerformClick())
        Assert.True(t.Wait(Attesa))
        Assert.Equal(sPrima, sDopo)
        Assert.Equal(sPrima, Leggi(Function() frmPlasmaHyper1.txtFunzioneH.Text))
    End Sub

End Class
