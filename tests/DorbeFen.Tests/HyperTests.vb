Option Strict Off
Option Explicit On

Imports DorbeFen

''' <summary>The Hypertherm console (H), started from DorbeFen.ini as its users start it.</summary>
<Trait("Programma", "H")>
Public Class HyperTests

    Public Sub New()
        Programma.Avvia("HyperTherm")
    End Sub

    <Fact>
    Public Sub PlcMostraLoSchermoAlTickSuccessivo()
        Assert.False(Leggi(Function() frmPlasmaHyper1.Visible))
        ScriviWordPlc(101, 1)
        ScriviWordPlc(100, 1)
        Assert.True(Aspetta(Function() frmPlasmaHyper1.Visible))
        Assert.True(Aspetta(Function() LeggiWordPlc(121) = 1))
    End Sub

End Class
