Option Strict Off
Option Explicit On

Imports DorbeFen
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

''' <summary>Start-up, the timer, the PLC's choice of screen and the operator's switch between plasma, oxy-fuel and waterjet.</summary>
<Trait("Programma", "S")>
Public Class SistemaTests

    Private Shared ReadOnly sExport As String = Path.Combine(Cartella, "..", "..", "DorbeFenExport")

    Public Sub New()
        ' A file left in the export folder by an earlier run.
        PrimaDellAvvio = Sub() File.WriteAllText(Path.Combine(Directory.CreateDirectory(sExport).FullName, "vecchio.txt"), "")
        Programma.Avvia("HyperTherm", "YES", "YES")
    End Sub

    ''' <summary>
    ''' The PLC drops its start bit, then raises it with technology nVideo and the bits nAbilitazioni;
    ''' each time it waits for the echo in OUT_NOTIFICHE, one tick behind.
    ''' </summary>
    Private Sub Plc(ByVal nVideo As Integer, ByVal nAbilitazioni As Integer)
        ScriviWordPlc(100, 0)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And 1) = 0))
        ScriviWordPlc(101, nVideo)
        ScriviWordPlc(100, nAbilitazioni)
        Assert.True(Aspetta(Function() (LeggiWordPlc(120) And nAbilitazioni) = nAbilitazioni))
    End Sub

    <Fact>
    Public Sub AvvioConfiguraPlcETimer()
        ' Hypertherm without serial line (1), generators 1 and 2 (256, 512), oxy-fuel (16384), waterjet (32768).
        Assert.True(Aspetta(Function() LeggiWordPlc(131) = (1 Or 256 Or 512 Or 16384 Or 32768)))
        Assert.False(File.Exists(Path.Combine(sExport, "vecchio.txt")))
        Assert.Equal(100, Leggi(Function() Application.OpenForms.OfType(Of frmTimerSistema).First.tmrSistema.Interval))
    End Sub

    <Fact>
    Public Sub TimerAggiornaOraELivelloDiAccesso()
        Plc(1, 1)
        Assert.True(Aspetta(Function() frmPlasmaHyper1.Visible AndAlso frmPlasmaHyper1.stbPlasmaHyper.Items(5).Text = VB6.Format(Now, "Short Time")))
        ' The waterjet database manager needs the operator's access level 30.
        Environment.SetEnvironmentVariable("DORBEFEN_ACCESS_LEVEL", "30")
        Assert.True(Aspetta(Function() frmWaterJet1.butManageDB.Enabled))
        Environment.SetEnvironmentVariable("DORBEFEN_ACCESS_LEVEL", "29")
        Assert.True(Aspetta(Function() Not frmWaterJet1.butManageDB.Enabled))
    End Sub

    <Fact>
    Public Sub PlcSceglieSchermoEPermessi()
        Plc(5, 1)
        Assert.True(Aspetta(Function() frmWaterJet1.Visible And Not frmPlasmaHyper1.Visible And Not frmOssiTaglio1.Visible))
        Assert.True(Aspetta(Function() LeggiWordPlc(121) = 5))
        Plc(0, 1)
        Assert.True(Aspetta(Function() frmOssiTaglio1.Visible And Not frmWaterJet1.Visible))
        ' Technology 2 is the second generator's tab; bit 512 lets the operator go to oxy-fuel, and is echoed.
        Plc(2, 1 Or 512)
        Assert.True(Aspetta(Function() frmPlasmaHyper1.Visible And Not frmOssiTaglio1.Visible And frmPlasmaHyper1.tabStripHyper.SelectedIndex = 1))
        Assert.True(Aspetta(Function() frmPlasmaHyper1.butOssiTaglio.Enabled And Not frmPlasmaHyper1.butWaterJet.Enabled))
        Assert.True(Aspetta(Function() LeggiWordPlc(120) = (1 Or 512)))
        ScriviWordPlc(100, 0)
        Assert.True(Aspetta(Function() Not frmPlasmaHyper1.Visible))
    End Sub

    <Fact>
    Public Sub PresenteSiAbilitaIPassaggi()
        ' "SI" in DorbeFen.ini is taken as present like "YES": the switch buttons follow bits 512 and 256.
        Esegui(Sub()
                   ArrayOssiTaglio.Presente = "SI"
                   tArray_WaterJet.Presente = "SI"
               End Sub)
        Try
            Plc(1, 1 Or 256 Or 512)
            Assert.True(Aspetta(Function() frmPlasmaHyper1.butOssiTaglio.Enabled And frmPlasmaHyper1.butWaterJet.Enabled))
        Finally
            Esegui(Sub()
                       ArrayOssiTaglio.Presente = "YES"
                       tArray_WaterJet.Presente = "YES"
                   End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub OperatorePassaTraPlasmaOssitaglioWaterjet()
        Plc(1, 1 Or 256 Or 512 Or 1024)
        Assert.True(Aspetta(Function() frmPlasmaHyper1.Visible And frmPlasmaHyper1.butOssiTaglio.Enabled))
        Esegui(Sub() frmPlasmaHyper1.butOssiTaglio.PerformClick())
        Assert.True(Aspetta(Function() frmOssiTaglio1.Visible And Not frmPlasmaHyper1.Visible And frmOssiTaglio1.butWaterJet.Enabled))
        Esegui(Sub() frmOssiTaglio1.butWaterJet.PerformClick())
        Assert.True(Aspetta(Function() frmWaterJet1.Visible And Not frmOssiTaglio1.Visible And frmWaterJet1.butPlasma.Enabled))
        Esegui(Sub() frmWaterJet1.butPlasma.PerformClick())
        Assert.True(Aspetta(Function() frmPlasmaHyper1.Visible And Not frmWaterJet1.Visible))
        ' F7 on the plasma screen is the oxy-fuel button.
        Premi(frmPlasmaHyper1, Keys.F7)
        Assert.True(Aspetta(Function() frmOssiTaglio1.Visible And Not frmPlasmaHyper1.Visible))
    End Sub

End Class

''' <summary>Closing the program: Alt+F4 closes the form and then Ends, which would end the test process too, so only the close is done.</summary>
<Trait("Programma", "Chiusura")>
Public Class ChiusuraTests

    Public Sub New()
        Programma.Avvia("HyperTherm", "YES", "YES")
    End Sub

    <Fact>
    Public Sub ChiudereUnaFormChiudeLeAltre()
        ScriviWordPlc(101, 1)
        ScriviWordPlc(100, 1)
        Assert.True(Aspetta(Function() frmPlasmaHyper1.Visible))
        Clicca(frmPlasmaHyper1.Picture1)
        Assert.True(Aspetta(Function() frmTrace1.Visible))
        Esegui(Sub() frmPlasmaHyper1.Close())
        ' Only the first form opened, the hidden timer form, is left for End.
        Assert.True(Aspetta(Function() Application.OpenForms.Count = 1 AndAlso TypeOf Application.OpenForms(0) Is frmTimerSistema))
    End Sub

End Class
