''' <summary>
''' Builds an RTF table from the dialog's settings and inserts it at the selection of
''' Main.RichTextBox_editor. On the selected basic tab the table comes from the row, column, width
''' and height spinners; on the other tab it copies the DataGridView's layout, scaling pixel sizes
''' by 14.4. The row and column spinners on both tabs mirror each other, and each change on the grid
''' side calls Rekonstrukce so the grid matches the counts.
''' </summary>
Public Class Tabulka


    Private Sub Tabulka_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub


    Private Sub Button_OK_Click(sender As Object, e As EventArgs) Handles Button_OK.Click


        ' The selected tab decides whether the spinners or the DataGridView supply the table
        ' layout.
        If TabControl1.SelectedTab.Name = TabPage_zakladni.Name Then

            Dim strResult As New Text.StringBuilder


            strResult.Append("{\rtf1")
            ' Cell right edges grow by a fixed step: with width 500 and 3 columns, the edges are
            ' 500, 1000 and 1500.
            For i As Integer = 0 To NumericUpDown_radky.Value - 1
                strResult.Append("\trowd")

                For j As Integer = 1 To NumericUpDown_sloupce.Value

                    strResult.Append("\cellx" & NumericUpDown_sirka.Value * j)
                    ' Sits inside the column loop, so the row height is written once per cell
                    ' rather than once per row.
                    strResult.Append("\trrh" & NumericUpDown_vyska.Value)


                Next

                ' One \cell closes each of the row's cells.
                strResult.Append("\intbl " & String.Concat(Enumerable.Repeat("\cell ", NumericUpDown_sloupce.Value)) & "\row")

            Next

            strResult.Append("\pard")
            strResult.Append("}")
            ' Setting SelectedRtf replaces the current selection, or inserts at the caret when
            ' nothing is selected.
            Main.RichTextBox_editor.SelectedRtf = strResult.ToString

        Else

            Dim sirka_radku As Integer = 0

            Dim strResult As New Text.StringBuilder


            strResult.Append("{\rtf1")
            For i = 0 To DataGridView1.Rows.Count - 1
                strResult.Append("\trowd")

                For j = 0 To DataGridView1.Columns.Count - 1

                    ' Widths add up to absolute right edges, so columns 100 and 50 pixels wide
                    ' give edges 1440 and 2160.
                    sirka_radku = CInt(DataGridView1.Columns(j).Width * 14.4) + sirka_radku

                    strResult.Append("\cellx" & sirka_radku)
                    strResult.Append("\trrh" & (CInt(DataGridView1.Rows(i).Height * 14.4)))


                Next

                ' Each row starts again from the left margin.
                sirka_radku = 0
                strResult.Append("\intbl " & String.Concat(Enumerable.Repeat("\cell ", DataGridView1.Columns.Count)) & "\row")

            Next

            strResult.Append("\pard")
            strResult.Append("}")
            Main.RichTextBox_editor.SelectedRtf = strResult.ToString

        End If

    End Sub

    Private Sub Rekonstrukce()


        ' Going from the end keeps the lower indexes valid while items are removed.
        For j As Integer = DataGridView1.Columns.Count - 1 To 0 Step -1
            If j >= 0 And j <= NumericUpDown_r_sloupce.Value - 1 Then Continue For

            ' A removal that throws is skipped, and that item stays in the grid.
            Try
                DataGridView1.Columns.RemoveAt(j)


            Catch
            End Try

        Next

        For i As Integer = DataGridView1.Rows.Count - 1 To 0 Step -1

            If i >= 0 And i <= NumericUpDown_r_radky.Value - 1 Then Continue For

            Try
                DataGridView1.Rows.RemoveAt(i)

            Catch

            End Try

        Next

        ' Only columns past the current count are added, so existing columns and their contents
        ' stay.
        For i As Decimal = 0 To NumericUpDown_r_sloupce.Value - 1

            If i >= DataGridView1.Columns.Count Then

                Dim col = New DataGridViewTextBoxColumn()
                col.DataPropertyName = "PropertyName"
                col.HeaderText = "Sloupec " & (i + 1)
                col.Name = "Column" & (i + 1)
                DataGridView1.Columns.Add(col)

            End If


        Next


        For k As Decimal = 0 To NumericUpDown_r_radky.Value - 1

            If k >= DataGridView1.Rows.Count Then


                DataGridView1.Rows.Add()

            End If

        Next

    End Sub


    Private Sub NumericUpDown_r_sloupce_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_r_sloupce.ValueChanged
        NumericUpDown_sloupce.Value = NumericUpDown_r_sloupce.Value
        Rekonstrukce()

    End Sub

    Private Sub NumericUpDown_r_radky_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_r_radky.ValueChanged
        NumericUpDown_radky.Value = NumericUpDown_r_radky.Value
        Rekonstrukce()


    End Sub

    ''' <summary>
    ''' ValueChanged fires only when the value really changes, so this mirroring stops after one
    ''' round trip.
    ''' </summary>
    Private Sub NumericUpDown_sloupce_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_sloupce.ValueChanged

        NumericUpDown_r_sloupce.Value = NumericUpDown_sloupce.Value

    End Sub

    Private Sub NumericUpDown_radky_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_radky.ValueChanged
        NumericUpDown_r_radky.Value = NumericUpDown_radky.Value

    End Sub
End Class
