' Stand-in for the product's update server (http://updates.example/download/): serves the files of a folder
' over HTTP on 127.0.0.1. The run sets http_proxy=http://127.0.0.1:PORT, so the updater keeps its host name
' and sends the whole URL in the request line (GET http://updates.example/download/update.ini HTTP/1.1);
' the file name is the last path segment under /download/. 200 with the bytes, 404 for a missing file.
' Start: mono UpdateServer.exe <folder> [port]   (port 8080 when not given)
Public Module UpdateServer
    Sub Main(args As String())
        Dim port = If(args.Length > 1, CInt(args(1)), 8080)
        Spustit(args(0), port)
        Console.WriteLine("Update server: " & Path.GetFullPath(args(0)) & " on 127.0.0.1:" & port)
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>Starts serving the folder; Stop the returned listener to end.</summary>
    Public Function Spustit(slozka As String, port As Integer) As TcpListener
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim vlakno As New Thread(Sub()
                                     Try
                                         Do
                                             Dim klient = listener.AcceptTcpClient()
                                             ThreadPool.QueueUserWorkItem(Sub() Obslouzit(klient, slozka))
                                         Loop
                                     Catch  ' listener stopped
                                     End Try
                                 End Sub)
        vlakno.IsBackground = True
        vlakno.Start()
        Return listener
    End Function

    Private Sub Obslouzit(klient As TcpClient, slozka As String)
        Using klient
            Dim stream = klient.GetStream()
            Dim reader As New StreamReader(stream, Encoding.ASCII)
            Dim radek = reader.ReadLine()
            Do While reader.ReadLine() <> ""  ' headers up to the empty line
            Loop
            Dim i = If(radek, "").IndexOf("/download/")
            Dim jmeno = If(i < 0, "", Uri.UnescapeDataString(radek.Substring(i + "/download/".Length).Split(" "c)(0)))
            Dim soubor = Path.Combine(slozka, jmeno)
            Dim telo As Byte() = Encoding.ASCII.GetBytes("Not found")
            Dim stav = "404 Not Found"
            If jmeno <> "" AndAlso Not jmeno.Contains("/") AndAlso File.Exists(soubor) Then
                telo = File.ReadAllBytes(soubor)
                stav = "200 OK"
            End If
            Console.WriteLine(radek & " -> " & stav)
            Dim hlavicka = Encoding.ASCII.GetBytes("HTTP/1.1 " & stav & vbCrLf & "Content-Type: application/octet-stream" & vbCrLf &
                                                   "Content-Length: " & telo.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
            stream.Write(hlavicka, 0, hlavicka.Length)
            stream.Write(telo, 0, telo.Length)
        End Using
    End Sub
End Module
