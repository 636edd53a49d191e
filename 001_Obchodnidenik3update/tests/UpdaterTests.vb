''' <summary>
''' B1 through the updater's own window against the stand-in update server (stubs/update-server), reached
''' through http_proxy as in the README; B3's MyExtract on a zip made here.
''' </summary>
Public Class UpdaterTests
    Private ReadOnly slozka As String = Path.GetDirectoryName(GetType(UpdaterTests).Assembly.Location)

    ''' <summary>Runs this test exe (Okno.Main) with mono: the window's program folder is then this folder.</summary>
    Private Function Zkontrolovat(novaVerze As String, serverBezi As Boolean) As String
        ' A copy of the updater's own exe stands for the journal beside it: its FileVersion is the current version.
        File.Copy(GetType(Main).Assembly.Location, Path.Combine(slozka, "Obchodní deník 3.exe"), True)
        Dim server = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        File.WriteAllText(Path.Combine(server, "update.ini"), "[Info]" & vbCrLf & "Nova_verze=" & novaVerze & vbCrLf)
        Dim volny As New TcpListener(IPAddress.Loopback, 0)
        volny.Start()
        Dim port = CType(volny.LocalEndpoint, IPEndPoint).Port
        volny.Stop()
        Dim listener = If(serverBezi, UpdateServer.UpdateServer.Spustit(server, port), Nothing)
        Dim start As New ProcessStartInfo("mono", """" & GetType(UpdaterTests).Assembly.Location & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        start.EnvironmentVariables("http_proxy") = "http://127.0.0.1:" & port
        Using p = Process.Start(start)
            Dim vystup = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            listener?.Stop()
            Return vystup.Trim()
        End Using
    End Function

    <Fact>
    Public Sub NovejsiVerzeNabidneStazeni()
        Assert.Equal("Nová verze je k dispozici|True|False", Zkontrolovat("9.9.9.9", True))
    End Sub

    <Fact>
    Public Sub StejnaVerzeNicNenabizi()
        Assert.Equal("Aktuální verzi již používáte|False|False",
                     Zkontrolovat(FileVersionInfo.GetVersionInfo(GetType(Main).Assembly.Location).FileVersion, True))
    End Sub

    <Fact>
    Public Sub NedostupnyServerUkazeTlacitkoZnovu()
        Assert.EndsWith("|False|True", Zkontrolovat("9.9.9.9", False))
    End Sub

    <Fact>
    Public Sub MyExtractPrepiseExistujiciSoubor()
        Dim cil = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        Dim zip = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".zip")
        Using z As New Ionic.Zip.ZipFile
            z.AddEntry("novy.txt", "novy obsah")
            z.AddEntry("podslozka/dalsi.txt", "dalsi")
            z.Save(zip)
        End Using
        File.WriteAllText(Path.Combine(cil, "novy.txt"), "stary obsah")
        Using okno As New Main
            okno.MyExtract(zip, cil)
        End Using
        Assert.Equal("novy obsah", File.ReadAllText(Path.Combine(cil, "novy.txt")))
        Assert.Equal("dalsi", File.ReadAllText(Path.Combine(cil, "podslozka", "dalsi.txt")))
    End Sub
End Class

''' <summary>Entry point of this test exe for the tests above: opens the updater's window and prints its answer.</summary>
Module Okno
    Sub Main()
        Console.OutputEncoding = Text.Encoding.UTF8
        Using okno As New Main
            okno.Show()
            Console.WriteLine(okno.Label_info.Text & "|" & okno.Button1.Enabled & "|" & okno.Button2.Visible)
        End Using
    End Sub
End Module
