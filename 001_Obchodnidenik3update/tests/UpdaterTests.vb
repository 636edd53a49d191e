''' <summary>
''' Checking and downloading through the updater's own window against the stand-in update server (stubs/update-server),
''' reached through http_proxy as in the README; installing with MyExtract on a zip made here.
''' </summary>
Public Class UpdaterTests
    Private ReadOnly slozka As String = Path.GetDirectoryName(GetType(UpdaterTests).Assembly.Location)

    ''' <summary>
    ''' Runs this test exe (Okno.Main) with mono from another working folder: the window's program folder is
    ''' then this folder. The server offers novaVerze and an update.zip.
    ''' </summary>
    Private Function Zkontrolovat(novaVerze As String, serverBezi As Boolean, Optional krok As String = "") As String
        ' A copy of this exe stands for the journal beside the updater: its FileVersion (3.0.0.0) is the current version.
        File.Copy(GetType(UpdaterTests).Assembly.Location, Path.Combine(slozka, "Obchodní deník 3.exe"), True)
        Dim server = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        File.WriteAllText(Path.Combine(server, "update.ini"), "[Info]" & vbCrLf & "Nova_verze=" & novaVerze & vbCrLf & "[Data]" & vbCrLf & "Soubor=update.zip" & vbCrLf)
        File.WriteAllText(Path.Combine(server, "update.zip"), "obsah")
        Dim volny As New TcpListener(IPAddress.Loopback, 0)
        volny.Start()
        Dim port = CType(volny.LocalEndpoint, IPEndPoint).Port
        volny.Stop()
        Dim listener = If(serverBezi, UpdateServer.UpdateServer.Spustit(server, port), Nothing)
        Dim start As New ProcessStartInfo("mono", """" & GetType(UpdaterTests).Assembly.Location & """ " & krok) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8,
            .WorkingDirectory = Directory.CreateDirectory(Path.Combine(server, "jinde")).FullName}
        start.EnvironmentVariables("http_proxy") = "http://127.0.0.1:" & port
        Using p = Process.Start(start)
            If Not p.WaitForExit(30000) Then p.Kill()
            listener?.Stop()
            Return p.StandardOutput.ReadToEnd().Trim()
        End Using
    End Function

    <Fact>
    Public Sub NovejsiVerzeNabidneStazeni()
        Assert.Equal("Nová verze je k dispozici|True|False", Zkontrolovat("9.9.9.9", True))
        ' A part with more digits is a larger number, not a longer text.
        Assert.Equal("Nová verze je k dispozici|True|False", Zkontrolovat("10.0.0.0", True))
    End Sub

    <Fact>
    Public Sub StejnaVerzeNicNenabizi()
        Assert.Equal("Aktuální verzi již používáte|False|False", Zkontrolovat("3.0.0.0", True))
    End Sub

    <Fact>
    Public Sub NedostupnyServerUkazeTlacitkoZnovu()
        Assert.EndsWith("|False|True", Zkontrolovat("9.9.9.9", False))
    End Sub

    <Fact>
    Public Sub StazeniDoSlozkyProgramuANeuspesnaInstalace()
        Dim archiv As String = Path.Combine(slozka, "update.zip")
        File.Delete(archiv)
        ' The archive lands beside the program, whatever the working folder, and only then is installing offered.
        Assert.Equal("True|True", Zkontrolovat("9.9.9.9", True, "stahnout"))
        ' That file is no zip: installing fails, says so and keeps the archive.
        Assert.Equal("Instalace selhala|True|True", Zkontrolovat("9.9.9.9", True, "instalovat"))
        File.Delete(archiv)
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

''' <summary>
''' Entry point of this test exe for the tests above: opens the updater's window, clicks "Stáhnout" or
''' "Nainstalovat" when asked, waits for the result and prints it.
''' </summary>
Module Okno
    Sub Main(argumenty As String())
        Console.OutputEncoding = Text.Encoding.UTF8
        Using okno As New Main
            okno.Show()
            Dim krok As String = argumenty.FirstOrDefault()
            If krok = "stahnout" Then
                okno.Button1.PerformClick()
                Cekat(Function() okno.Button3.Enabled Or okno.Button1.Enabled)
                Console.WriteLine(okno.Button3.Enabled & "|" & File.Exists(Path.Combine(Application.StartupPath, "update.zip")))
            ElseIf krok = "instalovat" Then
                okno.Button3.Enabled = True
                okno.Button3.PerformClick()
                Cekat(Function() Not okno.BackgroundWorker1.IsBusy And okno.Label_info.Text <> "Instaluji")
                Console.WriteLine(okno.Label_info.Text & "|" & okno.Button3.Enabled & "|" & File.Exists(Path.Combine(Application.StartupPath, "update.zip")))
            Else
                Console.WriteLine(okno.Label_info.Text & "|" & okno.Button1.Enabled & "|" & okno.Button2.Visible)
            End If
        End Using
    End Sub

    Private Sub Cekat(hotovo As Func(Of Boolean))
        Dim konec As Date = Now.AddSeconds(20)
        Do Until hotovo() Or Now > konec
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub
End Module
