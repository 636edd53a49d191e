''' <summary>
''' The updater's ReadIni/writeIni through the INI stand-in (libkernel32.so beside the tests).
''' </summary>
Public Class IniTests
    ''' <summary>
    ''' A new unique file name for each test instance, so no test sees another's entries and the
    ''' file does not exist until the first write.
    ''' </summary>
    Private ReadOnly soubor As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".od3")

    <Fact>
    Public Sub ChybejiciSouborVraciVychoziHodnotu()
        Assert.Equal("3.0.0.0", ReadIni(soubor, "Info", "Nova_verze", "3.0.0.0"))
    End Sub

    <Fact>
    Public Sub ZapsanouHodnotuPrectePriJinychVelkychPismenech()
        writeIni(soubor, "Info", "Nova_verze", "3.1.0.0")
        writeIni(soubor, "Data", "Soubor", "update.zip")
        ' Rewriting a key after another section exists must replace the earlier value in place.
        writeIni(soubor, "Info", "Nova_verze", "3.2.0.0")
        ' Section and key names match regardless of case.
        Assert.Equal("3.2.0.0", ReadIni(soubor, "info", "NOVA_VERZE", ""))
        Assert.Equal("update.zip", ReadIni(soubor, "Data", "Soubor", ""))
        Assert.Equal("x", ReadIni(soubor, "Data", "Chybi", "x"))
    End Sub

    <Fact>
    Public Sub CeskaPismenaProjdouZapisemICtenim()
        writeIni(soubor, "Výběr", "Poznámka", "Příliš žluťoučký kůň")
        ' The same file is found through a path written with backslashes.
        Assert.Equal("Příliš žluťoučký kůň", ReadIni(soubor.Replace("/", "\"), "Výběr", "Poznámka", ""))
    End Sub
End Class
