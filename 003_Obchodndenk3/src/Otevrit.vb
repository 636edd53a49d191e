''' <summary>
''' Database chooser. It lists each folder under Databaze beside the program that holds
''' Database.od3, along with the Zustatek and Mena values from its Settings section. It opens the
''' selected database by setting the current name and path, calling Main.Nacist_databazi, and then
''' closing itself.
''' </summary>
Public Class Otevrit

    Private Sub Otevrit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each folder under Databaze holding Database.od3 is one database.
        Directory.CreateDirectory(Application.StartupPath & "/Databaze")
        Dim slozky() As String = Directory.GetDirectories(Application.StartupPath & "/Databaze")
        ' Sorted by name, since GetDirectories promises no order.
        Array.Sort(slozky)
        DataGridView1.Rows.Clear()
        For Each slozka As String In slozky
            If File.Exists(slozka & "/Database.od3") Then
                DataGridView1.Rows.Add(Path.GetFileName(slozka), ReadIni(slozka & "/Database.od3", "Settings", "Zustatek", ""), ReadIni(slozka & "/Database.od3", "Settings", "Mena", ""))
            End If
        Next
        ToolStripStatusLabel_pocet.Text = "Počet databází: " & DataGridView1.Rows.Count
    End Sub

    Private Sub Otevrit_databazi()
        If DataGridView1.SelectedRows.Count = 0 Then Exit Sub
        aktualni_databaze_nazev = DataGridView1.SelectedRows(0).Cells(0).Value
        aktualni_database_cesta = Application.StartupPath & "/Databaze/" & aktualni_databaze_nazev
        Main.Nacist_databazi()
        Me.Close()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex >= 0 Then Otevrit_databazi()
    End Sub

    Private Sub ToolStripButton_otevrit_Click(sender As Object, e As EventArgs) Handles ToolStripButton_otevrit.Click
        Otevrit_databazi()
    End Sub

End Class
