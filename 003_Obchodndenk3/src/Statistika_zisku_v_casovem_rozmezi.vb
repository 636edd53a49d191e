Imports Obchodní_deník_3.Module_Main
Public Class Statistika_zisku_v_casovem_rozmezi

    ''' <summary>
    ''' Older variant of the range filter that works on rows already loaded in Main.DataGridView1
    ''' instead of reading the database file. It hides rows whose chosen time lies outside the range
    ''' or whose profit cell is empty, and charts the running sum of the rest.
    ''' </summary>
    Private Sub Button1_zaloha()

        ' Start is moved to midnight and end to 23:59:59 of its day, so the inclusive comparison
        ' below covers the whole end day. Example: 14:20 on the start day and 09:00 on the end day
        ' become 00:00:00 and 23:59:59.
        DateTimePicker1.Value = DateTimePicker1.Value.Date
        DateTimePicker2.Value = DateTimePicker2.Value.Date.AddDays(1).AddSeconds(-1)

        Dim rada As Double = 0
        Dim ft As Double = 0

        'ComboBox_vypocet.SelectedIndex = 0 = Čas zadání příkazu
        'ComboBox_vypocet.SelectedIndex = 1 = Čas otevření
        'ComboBox_vypocet.SelectedIndex = 2 = Čas uzavření

        Dim Combo As Integer = 13 'Time

        ' Selections map to grid column indices: 6 is order time, 11 is open time, 13 is close
        ' time. With nothing selected (index -1) the default 13 stays.
        If ComboBox_vypocet.SelectedIndex = 0 Then Combo = 6 'Time    
        If ComboBox_vypocet.SelectedIndex = 1 Then Combo = 11 'TimeOpen
        If ComboBox_vypocet.SelectedIndex = 2 Then Combo = 13 'TimeClose

        Chart1.Series(0).Points.Clear() 'Smazani stareho grafu

        ' Index of the last row; the For loop includes it.
        Dim posledni_radek As Integer = Main.DataGridView1.Rows.Count - 1 'Vypocet zisku    

        Dim obchodni_cas As Date

        For i As Integer = 0 To posledni_radek Step 1

            ' An empty time cell gets a year-1000 date. That is earlier than any date a
            ' DateTimePicker can hold, so the row fails the range test and is hidden.
            If Not Main.DataGridView1.Rows(i).Cells(Combo).Value = "" Then
                obchodni_cas = CDate(Main.DataGridView1.Rows(i).Cells(Combo).Value) 'porovnat s datem v intervalu
            Else
                obchodni_cas = "1.1.1000 10:10:10" 'posunouti daleko od intervalu
            End If

            If obchodni_cas >= DateTimePicker1.Value And obchodni_cas <= DateTimePicker2.Value Then

                ' Column 21 holds the final profit. Only non-empty values are summed.
                If Not Main.DataGridView1.Rows(i).Cells(21).Value = "" Then
                    rada = Main.DataGridView1.Rows(i).Cells(21).Value
                    ft = ft + rada
                    ' Each point's Y is the cumulative total rounded to 2 decimals, so the chart
                    ' shows the equity curve with one point per counted row. Example: profits
                    ' 12.5, -3.25 and 4 give points 12.5, 9.25 and 13.25.
                    Chart1.Series(0).Points.AddY(Math.Round(ft, 2))
                Else
                    ' Any exception from hiding the row, such as when it is the grid's current
                    ' row, is swallowed and the row stays visible.
                    Try
                        Main.DataGridView1.Rows(i).Visible = False
                    Catch : End Try
                End If

            Else
                Try
                    Main.DataGridView1.Rows(i).Visible = False
                Catch : End Try
            End If

        Next

        ' Called once the grid contents are final, as in the other loaders.
        Module_Main.main_barva_scitani_ceny()

    End Sub


    ''' <summary>
    ''' Rebuilds Main.DataGridView1 straight from the database file. Record sections are numbered 1
    ''' to the Settings ID value. Each record whose chosen time falls in the picker range and that
    ''' has a final profit and is not marked deleted is added as a row and to the cumulative chart.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        DateTimePicker1.Value = DateTimePicker1.Value.Date
        DateTimePicker2.Value = DateTimePicker2.Value.Date.AddDays(1).AddSeconds(-1)

        Dim rada As Double = 0
        Dim ft As Double = 0

        'ComboBox_vypocet.SelectedIndex = 0 = Čas zadání příkazu
        'ComboBox_vypocet.SelectedIndex = 1 = Čas otevření
        'ComboBox_vypocet.SelectedIndex = 2 = Čas uzavření

        Dim Combo As String = 13 'Time

        ' Here the selection maps to key names inside each record section rather than to column
        ' indices.
        If ComboBox_vypocet.SelectedIndex = 0 Then Combo = "Caszadaniprikazu" 'Time    
        If ComboBox_vypocet.SelectedIndex = 1 Then Combo = "Casotevreni" 'TimeOpen
        If ComboBox_vypocet.SelectedIndex = 2 Then Combo = "Casuzavreni" 'TimeClose

        ' Grid and chart are emptied first, so only records from this pass are shown.
        Main.DataGridView1.Rows.Clear() 'Smazani stare tabulky
        Chart1.Series(0).Points.Clear() 'Smazani stareho grafu

        ' The Settings ID value is the upper bound of record numbers. If it is missing, the
        ' default "1" limits the scan to section 1.
        Dim History As Double = ReadIni(aktualni_database_cesta & "/Database.od3", "Settings", "ID", "1") 'Ziskano celkove pocet obchodu
        Dim obchodni_cas As Date

        ' The Double counter is passed as the section name. A bound below 1 means no iterations.
        For i As Double = 1 To History Step 1

            ' The key is read once to test for emptiness and again to convert it to a Date.
            If Not ReadIni(aktualni_database_cesta & "/Database.od3", i, Combo, "") = "" Then
                obchodni_cas = ReadIni(aktualni_database_cesta & "/Database.od3", i, Combo, "") 'porovnat s datem v intervalu
            Else
                obchodni_cas = "1.1.1000 10:10:10" 'posunouti daleko od intervalu
            End If

            If obchodni_cas >= DateTimePicker1.Value And obchodni_cas <= DateTimePicker2.Value Then

                ' A missing Delete key defaults to "0", so older records without it still count.
                ' Because And does not short-circuit, both keys are read for every record in
                ' range.
                If Not ReadIni(aktualni_database_cesta & "/Database.od3", i, "Vyslednyzisk", "") = "" And ReadIni(aktualni_database_cesta & "/Database.od3", i, "Delete", "0") = 0 Then 'Overeni zda doslo k predcasnemu uzavreni obchodu
                    ' Column order here defines the indices used elsewhere in this class. The
                    ' record number goes to 0 and two empty cells fill 1 and 2. The type goes to
                    ' 5, the three times to 6, 11 and 13, and Vyslednyzisk to 21.
                    Main.DataGridView1.Rows.Add(i, "", "", ReadIni(aktualni_database_cesta & "/Database.od3", i, "Instrument", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "TF", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Typpokynu", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Caszadaniprikazu", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Cenaprikazu", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "SL", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "TP", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "RRR", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Casotevreni", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Cenaotevreni", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Casuzavreni", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Cenauzavreni", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Lot", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Caszrusenipokynu", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Pips", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Komise", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Swap", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Zisk", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Vyslednyzisk", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Tag", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Poznamka", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Vlastni1", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Vlastni2", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Vlastni3", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Vlastni4", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Vlastni5", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Vlastni6", ""))
                    ' The stored string is converted to Double before it is added to the running
                    ' total.
                    rada = ReadIni(aktualni_database_cesta & "/Database.od3", i, "Vyslednyzisk", "")
                    ft = ft + rada
                    Chart1.Series(0).Points.AddY(Math.Round(ft, 2))
                End If
            End If
        Next

        Module_Main.main_barva_scitani_ceny()

    End Sub

    ''' <summary>
    ''' Restores the last combo selections with defaults 2, 3, 1 and 2. Each assignment fires its
    ''' SelectedIndexChanged handler, which writes the value back. For ComboBox_historie it also
    ''' sets the picker range. The chart is then built from whatever rows the grid already holds.
    ''' </summary>
    Private Sub Zisk_za_cas_form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Pamet poslednich nastaveni
        ComboBox_vypocet.SelectedIndex = ReadIni(aktualni_database_cesta & "/Database.od3", "Statistika_zisku_v_casovem_rozmezi", "Vypocet", 2)
        ComboBox_historie.SelectedIndex = ReadIni(aktualni_database_cesta & "/Database.od3", "Statistika_zisku_v_casovem_rozmezi", "Historie", 3)
        ComboBox_dny.SelectedIndex = ReadIni(aktualni_database_cesta & "/Database.od3", "Statistika_zisku_v_casovem_rozmezi", "Dny_denvtydnu", 1)
        ComboBox_dny_vypocet.SelectedIndex = ReadIni(aktualni_database_cesta & "/Database.od3", "Statistika_zisku_v_casovem_rozmezi", "Dny_vypocet", 2)

        Dim radek As Integer = 0
        Dim rada As Double = 0
        Dim ft As Double = 0

        Chart1.Series(0).Points.Clear() 'Smazani stareho grafu

        ' The loop stops before the last row. With 5 rows, indices 0 to 3 are charted.
        While Not radek = Main.DataGridView1.Rows.Count - 1
            Try
                ' Rows whose type in column 5 is "Vklad" or "Výběr", or whose profit is empty, add
                ' 0 but still add a point. A row whose column-21 value is Nothing makes ToString
                ' throw, so that row adds no point.
                If Main.DataGridView1.Rows(radek).Cells(21).Value.ToString <> "" And Not Main.DataGridView1.Rows(radek).Cells(5).Value = "Vklad" And Not Main.DataGridView1.Rows(radek).Cells(5).Value = "Výběr" Then
                    rada = Main.DataGridView1.Rows(radek).Cells(21).Value
                Else
                    rada = 0
                End If
                ft = ft + rada
                Chart1.Series(0).Points.AddY(Math.Round(ft, 2))
            Catch

            End Try
            radek = radek + 1
        End While

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saved under the form's own section of the database file, which is read back on load.
    ''' </summary>
    Private Sub ComboBox_vypocet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_vypocet.SelectedIndexChanged

        'Pamet poslednich nastaveni
        writeIni(aktualni_database_cesta & "/Database.od3", "Statistika_zisku_v_casovem_rozmezi", "Vypocet", ComboBox_vypocet.SelectedIndex)

    End Sub

    ''' <summary>
    ''' The default file name is "Zisk_" plus day, month and year joined by dots, without zero
    ''' padding.
    ''' </summary>
    Private Sub Screenshot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Screenshot.Click

        SaveFileDialog1.Filter = "Obrázek (*.png)|*.png"
        SaveFileDialog1.DefaultExt = "png"
        SaveFileDialog1.Title = "Uložit obrázek"
        SaveFileDialog1.FileName = "Zisk_" & Now.Day & "." & Now.Month & "." & Now.Year

        If (SaveFileDialog1.ShowDialog() = DialogResult.OK) Then

            Chart1.SaveImage(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Png)

        End If

    End Sub

    ''' <summary>
    ''' Presets for the range. 0 is today, 1 is since Monday of this week, 2 is since the first of
    ''' the month, and 3 is since the start of 2000. Other indices leave the pickers unchanged
    ''' before the normalization below.
    ''' </summary>
    Private Sub ComboBox_historie_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_historie.SelectedIndexChanged

        If ComboBox_historie.SelectedIndex = 0 Then
            DateTimePicker1.Value = Now
            DateTimePicker2.Value = Now
        ElseIf ComboBox_historie.SelectedIndex = 1 Then

            Dim today As DateTime = DateTime.Today
            Dim dayOfWeek As Integer = today.DayOfWeek

            ' DayOfWeek numbers Sunday as 0, so Sunday becomes 7 to keep Monday as the week start.
            ' Sunday subtracts 6 days and Wednesday (3) subtracts 2.
            If dayOfWeek < 1 Then
                dayOfWeek += 7
            End If

            Dim daysToSubtract As Integer = dayOfWeek - 1

            DateTimePicker1.Value = today.AddDays(-daysToSubtract)
            DateTimePicker2.Value = Now

        ElseIf ComboBox_historie.SelectedIndex = 2 Then

            Dim nyni As Date = Now
            Dim firstDayOfMonth As New DateTime(nyni.Year, nyni.Month, 1)

            DateTimePicker1.Value = firstDayOfMonth
            DateTimePicker2.Value = Now

        ElseIf ComboBox_historie.SelectedIndex = 3 Then
            DateTimePicker1.Value = "1.1.2000 00:00:00"
            DateTimePicker2.Value = Now
        End If

        ' Same normalization as in the loaders, so every preset ends at 23:59:59 today.
        DateTimePicker1.Value = DateTimePicker1.Value.Date
        DateTimePicker2.Value = DateTimePicker2.Value.Date.AddDays(1).AddSeconds(-1)

        'Pamet poslednich nastaveni
        writeIni(aktualni_database_cesta & "/Database.od3", "Statistika_zisku_v_casovem_rozmezi", "Historie", ComboBox_historie.SelectedIndex)

    End Sub

    Private Sub Chart1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart1.Click

    End Sub

    ''' <summary>
    ''' Loads records whose chosen time falls on the weekday selected in ComboBox_dny, across all
    ''' dates. The picker values are normalized here but not used in the filter.
    ''' </summary>
    Private Sub Button_dny_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_dny.Click

        DateTimePicker1.Value = DateTimePicker1.Value.Date
        DateTimePicker2.Value = DateTimePicker2.Value.Date.AddDays(1).AddSeconds(-1)

        Dim rada As Double = 0
        Dim ft As Double = 0

        'ComboBox_dny_vypocet.SelectedIndex = 0 = Čas zadání příkazu
        'ComboBox_dny_vypocet.SelectedIndex = 1 = Čas otevření
        'ComboBox_dny_vypocet.SelectedIndex = 2 = Čas uzavření

        Dim Combo As String = 13 'Time

        ' Same key mapping as Button1_Click, driven by the separate weekday combo.
        If ComboBox_dny_vypocet.SelectedIndex = 0 Then Combo = "Caszadaniprikazu" 'Time    
        If ComboBox_dny_vypocet.SelectedIndex = 1 Then Combo = "Casotevreni" 'TimeOpen
        If ComboBox_dny_vypocet.SelectedIndex = 2 Then Combo = "Casuzavreni" 'TimeClose

        Main.DataGridView1.Rows.Clear() 'Smazani stare tabulky
        Chart1.Series(0).Points.Clear() 'Smazani stareho grafu

        Dim Historie As Double = ReadIni(aktualni_database_cesta & "/Database.od3", "Settings", "ID", "1") 'Ziskano celkove pocet obchodu
        Dim obchodni_cas As Date

        For i As Double = 1 To Historie Step 1

            If Not ReadIni(aktualni_database_cesta & "/Database.od3", i, Combo, "") = "" Then
                obchodni_cas = ReadIni(aktualni_database_cesta & "/Database.od3", i, Combo, "") 'porovnat s datem v intervalu
            Else
                obchodni_cas = "1.1.1000 10:10:10" 'posunouti daleko od intervalu
            End If

            Dim dayOfWeek As Integer

            ' DayOfWeek counts Sunday as 0 through Saturday as 6. The comparison below therefore
            ' relies on ComboBox_dny listing days in that order.
            dayOfWeek = obchodni_cas.DayOfWeek

            ' A record without that time (the placeholder year 1000) has no weekday.
            If dayOfWeek = ComboBox_dny.SelectedIndex And obchodni_cas.Year <> 1000 Then

                ' Same acceptance rule as the date-range loader: a non-empty final profit and
                ' Delete equal to 0.
                If Not ReadIni(aktualni_database_cesta & "/Database.od3", i, "Vyslednyzisk", "") = "" And ReadIni(aktualni_database_cesta & "/Database.od3", i, "Delete", "0") = 0 Then 'Overeni zda doslo k predcasnemu uzavreni obchodu

                    Main.DataGridView1.Rows.Add(i, "", "", ReadIni(aktualni_database_cesta & "/Database.od3", i, "Instrument", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "TF", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Typpokynu", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Caszadaniprikazu", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Cenaprikazu", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "SL", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "TP", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "RRR", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Casotevreni", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Cenaotevreni", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Casuzavreni", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Cenauzavreni", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Lot", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Caszrusenipokynu", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Pips", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Komise", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Swap", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Zisk", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Vyslednyzisk", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Tag", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Poznamka", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Vlastni1", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Vlastni2", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Vlastni3", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Vlastni4", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Vlastni5", ""), ReadIni(aktualni_database_cesta & "/Database.od3", i, "Vlastni6", ""))
                    rada = ReadIni(aktualni_database_cesta & "/Database.od3", i, "Vyslednyzisk", "")
                    ft = ft + rada
                    ' Cumulative total as in the range chart, but only over matching weekdays.
                    Chart1.Series(0).Points.AddY(Math.Round(ft, 2))

                End If

            End If

        Next

        Module_Main.main_barva_scitani_ceny()

    End Sub

    ''' <summary>
    ''' Persisted so the weekday selection is restored on the next load.
    ''' </summary>
    Private Sub ComboBox_dny_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_dny.SelectedIndexChanged
        'Pamet poslednich nastaveni
        writeIni(aktualni_database_cesta & "/Database.od3", "Statistika_zisku_v_casovem_rozmezi", "Dny_denvtydnu", ComboBox_dny.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Persisted so the weekday time-basis selection is restored on the next load.
    ''' </summary>
    Private Sub ComboBox_dny_vypocet_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_dny_vypocet.SelectedIndexChanged
        'Pamet poslednich nastaveni
        writeIni(aktualni_database_cesta & "/Database.od3", "Statistika_zisku_v_casovem_rozmezi", "Dny_vypocet", ComboBox_dny_vypocet.SelectedIndex)
    End Sub

End Class
