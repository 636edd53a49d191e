''' <summary>
''' Drives the command line of the shared main window. Prikaz puts text into the search box and runs
''' Spustit_prikaz, whose Boolean tells whether the text was taken as a command. Each test opens a
''' fresh database and then checks both the grid cells and Database.od3, so a command changes the
''' table and the file together. The tests cover /calcrrr, /calcz, /calcpips, /calcall, /prefix and
''' /suffix, the vynutit flag, and a Skripty.od3 script run when the database opens.
''' </summary>
Public Class PrikazyTests

    Private Function Prikaz(text As String) As Boolean
        Hlavni.HledatToolStripTextBox.Text = text
        Return Spustit_prikaz()
    End Function

    <Fact>
    Public Sub CalcrrrZapiseRRRDoTabulkyIDatabaze()
        Dim cesta As String = Vytvorit()
        Otevrit(cesta)
        Assert.True(Prikaz("/calcrrr"))

        Dim radky = Hlavni.DataGridView1.Rows
        Assert.Equal(2D, radky(0).Cells(10).Value)     ' buy: (1,1100 - 1,1000) / (1,1000 - 1,0950)
        Assert.Equal(1.2D, radky(0).Cells(36).Value)
        Assert.Equal(-0.5D, radky(1).Cells(36).Value)  ' sell closed against it
        Assert.Equal("2", ReadIni(cesta & "/Database.od3", "1", "RRR", ""))
        Assert.Equal("-0,5", ReadIni(cesta & "/Database.od3", "2", "RRRz", ""))
    End Sub

    <Fact>
    Public Sub VyplnenouBunkuPrepocitaJenVynutit()
        Otevrit(Vytvorit())
        ' A filled RRR cell is left alone by /calcrrr unless vynutit is set.
        Hlavni.DataGridView1.Rows(0).Cells(10).Value = "5"
        Prikaz("/calcrrr")
        Assert.Equal("5", Hlavni.DataGridView1.Rows(0).Cells(10).Value)

        ' vynutit is shared state, so the Finally resets it and a failing command cannot make
        ' later tests overwrite filled cells.
        vynutit = True
        Try
            Prikaz("/calcrrr")
        Finally
            vynutit = False
        End Try
        Assert.Equal(2D, Hlavni.DataGridView1.Rows(0).Cells(10).Value)
    End Sub

    <Fact>
    Public Sub CalczPocitaZhodnoceniZPrubeznehoZustatku()
        Otevrit(Vytvorit())
        Prikaz("/calcz")
        ' 11000 before the trades: 100 / 11000, then -80 / 11100.
        Assert.Equal(0.91, Hlavni.DataGridView1.Rows(0).Cells(31).Value)
        Assert.Equal(-0.72, Hlavni.DataGridView1.Rows(1).Cells(31).Value)
        ' The database stores the value with a decimal comma, as RRRz -0,5 above also shows.
        Assert.Equal("0,91", ReadIni(aktualni_database_cesta & "/Database.od3", "1", "Zhodnoceni", ""))
    End Sub

    <Fact>
    Public Sub CalcpipsPodleInstrumentu()
        Otevrit(Vytvorit())
        Dim radky = Hlavni.DataGridView1.Rows
        ' The deposit row gets an index instrument and prices, and 16010 - 16000,5 = 9,5 is
        ' expected, so for DAX one point counts as one pip.
        radky(2).Cells(3).Value = "DAX"
        radky(2).Cells(12).Value = "16000,5"
        radky(2).Cells(14).Value = "16010"
        Prikaz("/calcpips")

        Assert.Equal(60D, CDec(radky(0).Cells(17).Value))
        Assert.Equal(50D, CDec(radky(1).Cells(17).Value))
        Assert.Equal(9.5D, CDec(radky(2).Cells(17).Value))

        ' /calcall fills an empty pip cell the same way and keeps a filled one.
        radky(0).Cells(17).Value = ""
        Prikaz("/calcall")
        Assert.Equal(60D, CDec(radky(0).Cells(17).Value))
        Assert.Equal(50D, CDec(radky(1).Cells(17).Value))
    End Sub

    <Fact>
    Public Sub PrefixASuffixOdeberouJenShodne()
        Dim cesta As String = Vytvorit()
        Otevrit(cesta)
        Dim radky = Hlavni.DataGridView1.Rows
        ' Only matching text is cut: FX.EURUSD.m loses both ends, while FX.gbpusd loses only its
        ' prefix and keeps its lower case.
        radky(0).Cells(3).Value = "FX.EURUSD.m"
        radky(3).Cells(3).Value = "FX.gbpusd"
        Prikaz("/prefix FX.")
        Prikaz("/suffix .m")

        ' The deposit's empty instrument is passed over, not the rows after it.
        Assert.Equal({"EURUSD", "USDJPY", "", "gbpusd"}, {radky(0).Cells(3).Value, radky(1).Cells(3).Value, radky(2).Cells(3).Value, radky(3).Cells(3).Value})
        Assert.Equal("EURUSD", ReadIni(cesta & "/Database.od3", "1", "Instrument", ""))
    End Sub

    <Fact>
    Public Sub JinyTextNeniPrikaz()
        Otevrit(Vytvorit())
        Assert.False(Prikaz("/neznamy"))
        ' A known command without its argument gives False just as an unknown name does.
        Assert.False(Prikaz("/prefix"))
    End Sub

    <Fact>
    Public Sub SkriptSeSpustiPriOtevreni()
        Dim cesta As String = Vytvorit()
        ' The script holds one command per line. It runs at opening, and the search box keeps its
        ' earlier text afterwards.
        File.WriteAllText(cesta & "/Skripty.od3", "/calcrrr" & vbLf)
        Hlavni.HledatToolStripTextBox.Text = "Hledat"
        Otevrit(cesta)

        Assert.Equal(2D, Hlavni.DataGridView1.Rows(0).Cells(10).Value)
        Assert.Equal("Hledat", Hlavni.HledatToolStripTextBox.Text)
    End Sub
End Class
