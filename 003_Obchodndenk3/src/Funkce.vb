Public Class Funkce

    ''' <summary>
    ''' The currencies the program knows. A symbol whose first six letters are two of these is a
    ''' currency pair.
    ''' </summary>
    Private meny As String() = {"usd", "eur", "gbp", "aud", "cad", "nzd", "chf", "jpy", "nok", "sgd", "zar", "try", "rub", "cny", "czk", "mxn", "sek", "dkk", "pln", "huf", "hkd"}

    ''' <summary>
    ''' Nothing gives the open database's currency (mena); a currency passed in is returned as it is.
    ''' </summary>
    Public Function Mena_value(mena_vstup As String) As String
        If mena_vstup Is Nothing Then
            Return mena
        End If
        Return mena_vstup
    End Function

    ''' <summary>
    ''' Price difference in pips: × 100 for pairs quoted in JPY, × 10000 for other currency pairs,
    ''' unchanged for anything else (indices, metals, oil). Always positive.
    ''' </summary>
    Public Function Vypocet_pipu(rozdil As Decimal, instrument As String) As Decimal
        Dim symbol As String = LCase(Replace(instrument, "/", ""))
        If Len(symbol) >= 6 AndAlso meny.Contains(symbol.Substring(0, 3)) AndAlso meny.Contains(symbol.Substring(3, 3)) Then
            If symbol.Substring(3, 3) = "jpy" Then
                Return Math.Abs(rozdil) * 100
            End If
            Return Math.Abs(rozdil) * 10000
        End If
        Return Math.Abs(rozdil)
    End Function

End Class
