Public Class SmokeTests
    <Fact>
    Public Sub Tipos()
        Assert.NotNull(GetType(Renvalio.ClTipoDoc))
    End Sub
End Class
