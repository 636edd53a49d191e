''' <summary>
''' Opens a generated trade database in the main window and checks what the window shows: the
''' visible rows, the win and loss counts, the balance, the commission and the MFE/MAE medians, and
''' the title. The balance is also read back from the Settings section of Database.od3, so opening
''' writes it to the file. Vytvorit returns the folder that Otevrit opens, and the second test
''' passes it key=value lines for a break-even band.
''' </summary>
Public Class OtevreniDatabazeTests

    <Fact>
    Public Sub OtevreniUkazeZaznamyAStatistiky()
        Dim cesta As String = Vytvorit()
        Dim okno As Main = Otevrit(cesta)

        Assert.Equal({"1", "2", "3", "5"}, ZobrazeneRadky())
        ' The deposit is left out of the win/loss counts but enters the balance.
        Assert.Equal("Ziskové obchody: 2", okno.ToolStripStatusLabel_ziskoveobchody.Text)
        Assert.Equal("Ztrátové obchody: 1", okno.ToolStripStatusLabel_ztratoveobchody.Text)
        Assert.Equal("Zůstatek: 11050 CZK", okno.ToolStripStatusLabel_stavuctu.Text)
        Assert.Equal("Celková komise: -10 CZK", okno.Label_komise.Text)
        Assert.Equal("Medián MFE: 0,008", okno.Label_medianmfe.Text)
        Assert.Equal("Medián MAE: -0,002", okno.Label_statistiky_medianmae.Text)
        Assert.Equal("11050", ReadIni(cesta & "/Database.od3", "Settings", "Zustatek", ""))
        Assert.Equal("Obchodní deník 3 - " & Path.GetFileName(cesta), okno.Text)
    End Sub

    <Fact>
    Public Sub PasmoBreakEvenPresuneObchodDoBE()
        ' With the band from -50 to 50 turned on, one winner moves to BE (winners go from 2 to 1),
        ' while the loser stays a loser, so its result lies outside the band.
        Dim okno As Main = Otevrit(Vytvorit("Neziskove_obchody=True", "Neziskove_obchody_minus=-50", "Neziskove_obchody_plus=50"))

        Assert.Equal("Obchody BE: 1", okno.ToolStripStatusLabel_obchodybe.Text)
        Assert.Equal("Ziskové obchody: 1", okno.ToolStripStatusLabel_ziskoveobchody.Text)
        Assert.Equal("Ztrátové obchody: 1", okno.ToolStripStatusLabel_ztratoveobchody.Text)
    End Sub
End Class
