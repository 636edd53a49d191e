''' <summary>
''' Opens a small preview window for the grid's current row, with one label per selected column. A
''' special note text in column 22 first brings up a hidden tab.
''' </summary>
Module Module_Nahled
    Sub Nahled()

        ' A column 22 without a value (Nothing) makes the Replace call throw, and the Catch skips the check.
        Try
            If UCase(Main.DataGridView1.Rows(Main.DataGridView1.CurrentRow.Index).Cells(22).Value.replace(" ", "")) = "PEPAVOMACKA" Then
                Main.TabControl_hlavni.TabPages.Add(Main.TabControl2.TabPages(Main.TabPage_easteregg.Name))
                Main.TabControl2.TabPages.RemoveByKey(Main.TabPage_easteregg.Name)
                Main.TabControl_hlavni.SelectedTab = Main.TabPage_easteregg
            End If
        Catch
        End Try
        '====================================================
        Dim Interest_columns As Integer() = {3, 12, 14, 11, 13, 9, 8, 10, 36, 15, 21} 'Setting interest columns
        Dim str_name As String = Main.DataGridView1.Rows(Main.DataGridView1.CurrentRow.Index).Cells(3).Value
        ' In VB, comparing a String to Nothing is also true for an empty string, so a blank name
        ' cell makes the window title the current database name.
        If str_name = Nothing Then
            str_name = aktualni_databaze_nazev
        End If
        '===============FORM FOR TABLE SHOW=========================   

        Dim show As New Form With {.Name = "okno_nahled", .MaximizeBox = False, .FormBorderStyle = FormBorderStyle.Sizable, .Icon = Main.Icon, .Width = 390, .Height = 120, .Text = str_name}
        ' The window is shown modelessly before its labels exist; they are added to the panel
        ' afterward.
        show.Show()
        Dim FLP As New FlowLayoutPanel With {.Name = "FLP", .Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown}
        show.Controls.Add(FLP)
        For i As Integer = 0 To Interest_columns.Length - 1
            Dim radek As New Label()
            radek.AutoSize = True
            radek.Text = Main.DataGridView1.Columns(Interest_columns(i)).HeaderText + ": " & Main.DataGridView1.Rows(Main.DataGridView1.CurrentRow.Index).Cells(Interest_columns(i)).Value
            ' Each label copies its grid column's visibility, so columns hidden in the grid stay
            ' hidden here, and the FlowLayoutPanel leaves no gap for them.
            radek.Visible = Main.DataGridView1.Columns(Interest_columns(i)).Visible
            If Interest_columns(i) = 21 Then
                radek.Text += Space(1) + mena
            End If


            FLP.Controls.Add(radek)

        Next
    End Sub
End Module
