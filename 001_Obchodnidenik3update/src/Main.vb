Imports System.ComponentModel
Imports System.Net

Public Class Main
    Dim WithEvents WC As New WebClient 'Création d'un WebClient pour les téléchargements
    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reads the version of the program executable that sits next to this updater. kontrola
        ' compares the same file's version again.
        Label_aktualni.Text = "Aktuální verze: " & FileVersionInfo.GetVersionInfo(Application.StartupPath & "\Obchodní deník 3.exe").FileVersion
        kontrola()

    End Sub
    Private Sub kontrola()

        Try
            ' The final True lets a descriptor left by an earlier check be overwritten.
            My.Computer.Network.DownloadFile("http://updates.example/download/update.ini", Application.StartupPath & "\Update.od3", "", "", False, 5000, True)
            If New Version(ReadIni(Application.StartupPath() & "\Update.od3", "Info", "Nova_verze", "3.0.0.0")) > New Version(FileVersionInfo.GetVersionInfo(Application.StartupPath & "\Obchodní deník 3.exe").FileVersion) Then
                Label_info.Text = "Nová verze je k dispozici"
                Label_nova.Text = "Nová verze: " & ReadIni(Application.StartupPath() & "\Update.od3", "Info", "Nova_verze", "3.0.0.0")
                Button1.Enabled = True
                Label1.Visible = True
                PictureBox1.Visible = True
                Button2.Visible = False
            Else
                Label_info.Text = "Aktuální verzi již používáte"
                Button1.Enabled = False  'On désactive le bouton1
            End If
        Catch
            Button2.Visible = True
        End Try

    End Sub
    ''' <summary>
    ''' The archive name comes from Data/Soubor in the descriptor that kontrola fetched, with
    ''' update.zip as the default. Whatever the remote name, the file is always saved locally as
    ''' update.zip, which the install and cleanup steps expect.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim download As String = ReadIni(Application.StartupPath() & "\Update.od3", "Data", "Soubor", "update.zip")
        Label_info.Text = "Stahuji"
        WC.DownloadFileAsync(New Uri("http://updates.example/download/" & download), Application.StartupPath & "\update.zip") 'Download le programme
        ' Asks each running instance to close its main window so its files can be replaced during
        ' extraction. CloseMainWindow only sends the request and does not wait for the process to
        ' exit.
        Dim processes() As Process  'Fermeture du programme à mettre à jour
        processes = Process.GetProcessesByName("Obchodní deník 3")
        For i As Integer = 0 To processes.Count - 1
            processes(i).CloseMainWindow()
        Next
        ' Blocks a second download into the same file until a failed download enables the button
        ' again.
        Button1.Enabled = False 'Désactiver le bouton1

    End Sub
    ''' <summary>
    ''' Writes every archive entry into the target directory and silently overwrites existing files.
    ''' Entry paths inside the archive decide the subfolders.
    ''' </summary>
    Sub MyExtract(ByVal ZipToUnpack As String, ByVal UnpackDirectory As String)
        Using zip As Ionic.Zip.ZipFile = Ionic.Zip.ZipFile.Read(ZipToUnpack)

            Dim entry As Ionic.Zip.ZipEntry
            For Each entry In zip
                entry.Extract(UnpackDirectory, Ionic.Zip.ExtractExistingFileAction.OverwriteSilently)
            Next
        End Using
    End Sub

    Private Sub WC_DownloadProgressChanged(sender As Object, e As DownloadProgressChangedEventArgs) Handles WC.DownloadProgressChanged
        ProgressBar1.Value = e.ProgressPercentage
    End Sub

    Private Sub WC_DownloadFileCompleted(sender As Object, e As AsyncCompletedEventArgs) Handles WC.DownloadFileCompleted
        ' Installing is offered once the whole file is written; a failed download can be started again.
        If e.Error Is Nothing Then
            Button3.Enabled = True
        Else
            Label_info.Text = "Stažení selhalo"
            Button1.Enabled = True
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Marquee is used because extraction reports no progress.
        ProgressBar1.Style = ProgressBarStyle.Marquee
        Label_info.Text = "Instaluji"
        Button3.Enabled = False
        ' Extraction runs on a worker thread so the form stays responsive. The outcome is handled
        ' in RunWorkerCompleted rather than in DoWork.
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        MyExtract(Application.StartupPath & "\update.zip", Application.StartupPath)
    End Sub
    ''' <summary>
    ''' Runs on the UI thread after extraction ends. An exception thrown in DoWork arrives here as
    ''' e.Error.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ProgressBar1.Style = ProgressBarStyle.Blocks
        ' A failed extraction keeps the archive and lets the user install again.
        If e.Error IsNot Nothing Then
            Label_info.Text = "Instalace selhala"
            Button3.Enabled = True
            Exit Sub
        End If
        Label_info.Text = "Hotovo"
        ' The archive is deleted only after a successful extraction. End then terminates the
        ' updater immediately.
        My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\update.zip")
        MsgBox("Program byl úspěšně aktualizován. Nyní ho můžete opět spustit.")
        End
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        kontrola()
    End Sub
End Class
