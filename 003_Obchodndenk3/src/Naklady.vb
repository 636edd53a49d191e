''' <summary>
''' Form that, on load, totals three numeric columns of the grid on Main: column 21 as profit, 18 as
''' commission and 19 as swap. It shows those totals, their per-row averages and profit minus
''' commission and swap in labels, each followed by mena; the button closes the form.
''' </summary>
Public Class Naklady

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Naklady_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim x As Integer = 0
        Dim total_zisk As Double = 0
        Dim zisk_radku As Double = 0
        Dim komise As Double = 0
        Dim komise_radku As Double = 0
        Dim swap As Double = 0
        Dim swap_radku As Double = 0
        ' The last grid row is left out of both the sums and the divisor for the averages. With
        ' exactly one row, pocet is 0 and the averages show 0.
        Dim pocet As Double = Main.DataGridView1.Rows.Count - 1
        ' Visits rows 0 through pocet - 1 in order.
        Do Until x = pocet
            ' An empty (Nothing) cell reads as 0; a value that is no number adds 0, not the previous row's.
            zisk_radku = 0 : komise_radku = 0 : swap_radku = 0
            ' Cells are read in the order 21, 18, 19, so a failed conversion keeps the values
            ' already read for that row. If cell 18 fails, the profit still counts but commission
            ' and swap stay 0.
            Try
                ' Appending "" turns a Nothing value into an empty string, so one test covers null
                ' and blank cells.
                If Main.DataGridView1.Rows(x).Cells(21).Value & "" <> "" Then
                    zisk_radku = Main.DataGridView1.Rows(x).Cells(21).Value
                Else
                    zisk_radku = 0
                End If
                If Main.DataGridView1.Rows(x).Cells(18).Value & "" <> "" Then
                    komise_radku = Main.DataGridView1.Rows(x).Cells(18).Value
                Else
                    komise_radku = 0
                End If
                If Main.DataGridView1.Rows(x).Cells(19).Value & "" <> "" Then
                    swap_radku = Main.DataGridView1.Rows(x).Cells(19).Value
                Else
                    swap_radku = 0
                End If
            Catch
            End Try
            total_zisk = total_zisk + zisk_radku
            komise = komise + komise_radku
            swap = swap + swap_radku
            x = x + 1
        Loop


        Label_zisk.Text = "Celkový zisk + swap + komise: " & total_zisk & " " & mena
        Label_komise.Text = "Celková komise: " & komise & " " & mena
        Label_swap.Text = "Celkový swap: " & swap & " " & mena
        Label_swapkomise.Text = "Celkový swap + komise: " & komise + swap & " " & mena
        ' Math.Max keeps the divisor at least 1; commission 10 over 3 rows shows 3.33.
        Label_komise_p.Text = "Průměrná komise: " & Math.Round(komise / Math.Max(pocet, 1), 2) & " " & mena
        Label_swap_p.Text = "Průměrný swap: " & Math.Round(swap / Math.Max(pocet, 1), 2) & " " & mena
        Label_swapkomise_p.Text = "Průměrný swap + komise: " & Math.Round((komise + swap) / Math.Max(pocet, 1), 2) & " " & mena
        ' With a profit total of 100, commission 4 and swap 2, this shows 94.
        Label_zisk_v_hrubim.Text = "Celkový zisk (bez nákladů): " & total_zisk - komise - swap & " " & mena

    End Sub
End Class
