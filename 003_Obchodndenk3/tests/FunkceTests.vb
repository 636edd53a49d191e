''' <summary>
''' Checks Funkce: pips for a USD pair (-0.006 × 10000 = 60), a JPY pair (0.5 × 100 = 50) and an
''' index (unchanged), and the currency fallback after a database is opened.
''' </summary>
Public Class FunkceTests

    <Fact>
    Public Sub VypocetPipuPodleInstrumentu()
        Dim funkce As New Funkce
        Assert.Equal(60D, funkce.Vypocet_pipu(-0.006D, "EURUSD"))
        Assert.Equal(50D, funkce.Vypocet_pipu(0.5D, "USDJPY"))
        Assert.Equal(12.5D, funkce.Vypocet_pipu(-12.5D, "DAX"))
    End Sub

    <Fact>
    Public Sub MenaOtevreneDatabaze()
        Otevrit(Vytvorit())
        Dim funkce As New Funkce
        Assert.Equal("CZK", funkce.Mena_value(Nothing))
        Assert.Equal("EUR", funkce.Mena_value("EUR"))
    End Sub
End Class
