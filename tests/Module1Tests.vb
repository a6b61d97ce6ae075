Imports Renvalio

Public Class Module1Tests
    Public Sub New()
        Conexion.Preparar()
    End Sub

    <Fact>
    Public Sub ElDolarDelDiaSeGuardaYSeEncuentra()
        Dim dia As Date = #3/15/2001#
        Module1.grabarDolar(dia, 801.25D)
        ' A second save for the same day replaces the first value, and the lookup returns the
        ' later value and also sets variables.mdolar to it.
        Module1.grabarDolar(dia, 802.5D)
        Assert.Equal(802.5D, Module1.BuscarDolar(dia))
        Assert.Equal(802.5D, variables.mdolar)
    End Sub

    <Fact>
    Public Sub UnDiaSinDolarDaCero()
        ' mdolar starts at 5, so the assert shows that a miss resets it to 0.
        variables.mdolar = 5
        Assert.Equal(0D, Module1.BuscarDolar(#2/2/1902#))
        Assert.Equal(0D, variables.mdolar)
    End Sub
End Class
