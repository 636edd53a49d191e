''' <summary>
''' On loading, fills this window through Kos_loading, using the main window's progress bar.
''' </summary>
Public Class Kos

    Private Sub Kos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Kos_loading(Main.ToolStripProgressBar_loading)
    End Sub

End Class
