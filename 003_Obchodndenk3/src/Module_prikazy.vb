''' <summary>
''' Runs the slash commands typed into the main window's search box against the trade grid,
''' DataGridView1. Spustit_prikaz matches the text and hands off to a recompute, rename,
''' visibility-inversion or display routine. Each of these walks the grid rows, reads numbers with
''' Val after turning commas into dots, sets a cell, and writes the same value into Database.od3
''' under the section named by the row's cell 0. The shared flag vynutit decides whether cells that
''' already hold a non-zero value are recomputed, and calcall repeats the work of calcrrr, calcz and
''' calcpips in one pass.
''' </summary>
Module Module_prikazy
    ''' <summary>
    ''' Shared instance used in this module only for its Vypocet_pipu call in calcall and calcpips.
    ''' </summary>
    Private funkceObjekt As New Funkce
    ''' <summary>
    ''' When True, the calc routines also overwrite cells that already hold a non-zero value. It is
    ''' flipped by /vynutit and stays set until flipped again.
    ''' </summary>
    Public vynutit As Boolean = False

    ''' <summary>
    ''' Runs the command typed into the search box (or a script line put there). Returns False
    ''' for any other text, which is then searched for. Commands that change cells or rows
    ''' recompute the statistics.
    ''' </summary>
    Public Function Spustit_prikaz() As Boolean
        ' Most commands must match exactly. /prefix and /suffix match only on their 8-character
        ' head, which includes the space, and prefix and sufix read their argument with
        ' Substring(8).
        Dim prikaz As String = Main.HledatToolStripTextBox.Text
        If prikaz = "/calcall" Then
            calcall()
        ElseIf prikaz = "/calcrrr" Then
            calcrrr()
        ElseIf prikaz = "/calcz" Then
            calcz()
        ElseIf prikaz = "/calcpips" Then
            calcpips()
        ElseIf prikaz.StartsWith("/prefix ") Then
            prefix()
        ElseIf prikaz.StartsWith("/suffix ") Then
            sufix()
        ElseIf prikaz = "/invertovatfiltr" Then
            invertovatfiltr(Main.ToolStripProgressBar_loading)
        ElseIf prikaz = "/passview" Then
            passview()
            ' This branch and /vynutit return before main_barva_scitani_ceny, since neither
            ' changes a cell.
            Return True
        ElseIf prikaz = "/vynutit" Then
            vynutit = Not vynutit
            MsgBox("Vynutit přepočet: " & If(vynutit, "zapnuto", "vypnuto"), MsgBoxStyle.Information)
            Return True
        Else
            Return False
        End If
        main_barva_scitani_ceny()
        Return True
    End Function
    Public Sub calcall()
        Dim stavuctu As Double
        ' The running balance starts at stav_uctu minus zisk, and each row's cell 21 is added to
        ' it as the loop advances.
        stavuctu = stav_uctu - zisk
        ' Rows.Count - 2 leaves the last grid row out, as in every loop in this module.
        For radek = 0 To Main.DataGridView1.Rows.Count - 2
            ' A cell counts as unset when Val reads it as 0, so a stored 0 or non-numeric text is
            ' recomputed too.
            If Val(Replace(Main.DataGridView1.Rows.Item(radek).Cells(10).Value, ",", ".")) = 0 Or vynutit Then
                Try
                    ' If cell 9 is empty, the late-bound Replace on Nothing throws, and the catch
                    ' leaves cell 10 as it was.
                    Dim vystup As Double = Val(Main.DataGridView1.Rows.Item(radek).Cells(9).Value.replace(",", "."))
                    Dim otevreni As Double
                    ' Comparing with = Nothing is also true for an empty string, so an empty cell
                    ' 12 falls back to cell 7 as well.
                    If Main.DataGridView1.Rows.Item(radek).Cells(12).Value = Nothing Then
                        otevreni = Val(Main.DataGridView1.Rows.Item(radek).Cells(7).Value.Replace(",", "."))
                    Else
                        otevreni = Val(Main.DataGridView1.Rows.Item(radek).Cells(12).Value.Replace(",", "."))
                    End If
                    ' Example: otevreni 1.2000, vystup 1.1950, cell 8 1.2100 gives 0.005 / -0.01 =
                    ' -0.5, stored as 0.5. When otevreni equals cell 8 the Double result is Infinity
                    ' or NaN, CDec throws, and the catch leaves the cell unchanged.
                    Dim rrr As Double = (otevreni - vystup) / (otevreni - Val(Main.DataGridView1.Rows.Item(radek).Cells(8).Value.Replace(",", ".")))
                    ' Rounding happens before the sign flip, and the cell and the file receive the
                    ' same Decimal. calcrrr instead writes the cell's text back.
                    Main.DataGridView1.Rows.Item(radek).Cells(10).Value = -CDec(Math.Round(rrr, 2))
                    writeIni(aktualni_database_cesta & "/Database.od3", Main.DataGridView1.Rows.Item(radek).Cells(0).Value, sloupce_ini(10), -CDec(Math.Round(rrr, 2)))
                Catch : End Try
            End If
            ' Same formula as above, but with cell 14 as vystup and the result in cell 36.
            If Val(Replace(Main.DataGridView1.Rows.Item(radek).Cells(36).Value, ",", ".")) = 0 Or vynutit Then
                Try
                    Dim vystup As Double = Val(Main.DataGridView1.Rows.Item(radek).Cells(14).Value.Replace(",", "."))
                    Dim otevreni As Double
                    If Main.DataGridView1.Rows.Item(radek).Cells(12).Value = Nothing Then
                        otevreni = Val(Main.DataGridView1.Rows.Item(radek).Cells(7).Value.Replace(",", "."))
                    Else
                        otevreni = Val(Main.DataGridView1.Rows.Item(radek).Cells(12).Value.Replace(",", "."))
                    End If
                    Dim rrrz As Double = (otevreni - vystup) / (otevreni - Val(Main.DataGridView1.Rows.Item(radek).Cells(8).Value.Replace(",", ".")))
                    Main.DataGridView1.Rows.Item(radek).Cells(36).Value = -CDec(Math.Round(rrrz, 2))
                    writeIni(aktualni_database_cesta & "/Database.od3", Main.DataGridView1.Rows.Item(radek).Cells(0).Value, sloupce_ini(36), -CDec(Math.Round(rrrz, 2)))
                Catch : End Try
            End If


            If Val(Replace(Main.DataGridView1.Rows.Item(radek).Cells(31).Value, ",", ".")) = 0 Or vynutit Then
                ' Example: stav_uctu 11000 and zisk 1000 start the balance at 10000. A row with
                ' 200 in cell 21 gets 2, and the next row is measured against 10200.
                Main.DataGridView1.Rows.Item(radek).Cells(31).Value = Math.Round(Val(Replace(Main.DataGridView1.Rows.Item(radek).Cells(21).Value, ",", ".")) / stavuctu * 100, 2)
                writeIni(aktualni_database_cesta & "/Database.od3", Main.DataGridView1.Rows.Item(radek).Cells(0).Value, "Zhodnoceni", Main.DataGridView1.Rows.Item(radek).Cells(31).Value)
            End If
            ' The balance is added after the percentage, and even when cell 31 was kept, so each
            ' row's base stays the start plus the cell 21 values of the rows above it.
            stavuctu = stavuctu + Val(Replace(Main.DataGridView1.Rows.Item(radek).Cells(21).Value, ",", "."))
            ' As in calcpips, the pips are computed with Vypocet_pipu where the cell is empty or 0,
            ' or always with vynutit. An empty price cell reads as 0.
            If Val(Replace(Main.DataGridView1.Rows.Item(radek).Cells(17).Value, ",", ".")) = 0 Or vynutit Then
                Try
                    Dim pips As Decimal = 0
                    ' The two prices are converted to Decimal before subtracting (cell 12 minus
                    ' cell 14). Vypocet_pipu then receives the difference together with the
                    ' instrument from cell 3.
                    pips = CDec(Val(Replace(Main.DataGridView1.Rows.Item(radek).Cells(12).Value, ",", "."))) - CDec(Val(Replace(Main.DataGridView1.Rows.Item(radek).Cells(14).Value, ",", ".")))
                    pips = funkceObjekt.Vypocet_pipu(pips, Main.DataGridView1.Rows.Item(radek).Cells(3).Value)
                    ' The minus sign is removed from the text, so the cell and the file hold the
                    ' magnitude; for example, -12 becomes 12. calcpips keeps the sign.
                    Main.DataGridView1.Rows.Item(radek).Cells(17).Value = Replace(pips, "-", "")
                    writeIni(aktualni_database_cesta & "/Database.od3", Main.DataGridView1.Rows.Item(radek).Cells(0).Value, "Pips", Replace(pips, "-", ""))
                Catch : End Try
            End If
        Next
    End Sub
    ''' <summary>
    ''' Recomputes only cells 10 and 36 with the formula used in calcall, leaving the percentage and
    ''' pips columns alone.
    ''' </summary>
    Public Sub calcrrr()
        For radek = 0 To Main.DataGridView1.Rows.Count - 2
            If Val(Replace(Main.DataGridView1.Rows.Item(radek).Cells(10).Value, ",", ".")) = 0 Or vynutit Then
                Try
                    Dim vystup As Double = Val(Main.DataGridView1.Rows.Item(radek).Cells(9).Value.replace(",", "."))
                    Dim otevreni As Double
                    If Main.DataGridView1.Rows.Item(radek).Cells(12).Value = Nothing Then
                        otevreni = Val(Main.DataGridView1.Rows.Item(radek).Cells(7).Value.Replace(",", "."))
                    Else
                        otevreni = Val(Main.DataGridView1.Rows.Item(radek).Cells(12).Value.Replace(",", "."))
                    End If
                    Dim rrr As Double = (otevreni - vystup) / (otevreni - Val(Main.DataGridView1.Rows.Item(radek).Cells(8).Value.Replace(",", ".")))
                    Main.DataGridView1.Rows.Item(radek).Cells(10).Value = -CDec(Math.Round(rrr, 2))
                    ' Writes back the cell's value as text, which is the string form of the
                    ' Decimal just assigned.
                    writeIni(aktualni_database_cesta & "/Database.od3", Main.DataGridView1.Rows.Item(radek).Cells(0).Value, sloupce_ini(10), CStr(Main.DataGridView1.Rows.Item(radek).Cells(10).Value))
                Catch : End Try
            End If
            If Val(Replace(Main.DataGridView1.Rows.Item(radek).Cells(36).Value, ",", ".")) = 0 Or vynutit Then
                Try
                    Dim vystup As Double = Val(Main.DataGridView1.Rows.Item(radek).Cells(14).Value.Replace(",", "."))
                    Dim otevreni As Double
                    If Main.DataGridView1.Rows.Item(radek).Cells(12).Value = Nothing Then
                        otevreni = Val(Main.DataGridView1.Rows.Item(radek).Cells(7).Value.Replace(",", "."))
                    Else
                        otevreni = Val(Main.DataGridView1.Rows.Item(radek).Cells(12).Value.Replace(",", "."))
                    End If
                    Dim rrrz As Double = (otevreni - vystup) / (otevreni - Val(Main.DataGridView1.Rows.Item(radek).Cells(8).Value.Replace(",", ".")))
                    Main.DataGridView1.Rows.Item(radek).Cells(36).Value = -CDec(Math.Round(rrrz, 2))
                    writeIni(aktualni_database_cesta & "/Database.od3", Main.DataGridView1.Rows.Item(radek).Cells(0).Value, sloupce_ini(36), CStr(Main.DataGridView1.Rows.Item(radek).Cells(36).Value))
                Catch : End Try
            End If
        Next
    End Sub
    ''' <summary>
    ''' Flips each row's visibility, so visible rows are hidden and hidden rows shown, while
    ''' advancing the given progress bar in tenths.
    ''' </summary>
    Public Sub invertovatfiltr(ProgressBarToUse As ToolStripProgressBar)
        With ProgressBarToUse
            .Value = 5
            Dim rows_max As Integer = Main.DataGridView1.Rows.Count - 1
            For radek = 0 To Main.DataGridView1.Rows.Count - 2
                If Main.DataGridView1.Rows.Item(radek).Visible = True Then
                    Main.DataGridView1.Rows.Item(radek).Visible = False
                Else
                    Main.DataGridView1.Rows.Item(radek).Visible = True
                End If
                ' Example: with 50 rows, rows_max is 49, so 10 is set at row 5 (4.9 rounded) and
                ' 20 at row 10 (9.8 rounded). Because of the ElseIf chain, when two fractions
                ' round to the same row only the lower step is set.
                If radek = Math.Round(rows_max * 0.1) Then
                    .Value = 10
                ElseIf radek = Math.Round(rows_max * 0.2) Then
                    .Value = 20
                ElseIf radek = Math.Round(rows_max * 0.3) Then
                    .Value = 30
                ElseIf radek = Math.Round(rows_max * 0.4) Then
                    .Value = 40
                ElseIf radek = Math.Round(rows_max * 0.5) Then
                    .Value = 50
                ElseIf radek = Math.Round(rows_max * 0.6) Then
                    .Value = 60
                ElseIf radek = Math.Round(rows_max * 0.7) Then
                    .Value = 70
                ElseIf radek = Math.Round(rows_max * 0.8) Then
                    .Value = 80
                ElseIf radek = Math.Round(rows_max * 0.9) Then
                    .Value = 90
                ElseIf radek = rows_max Then
                    .Value = 100
                End If
            Next
            ' Resets the bar to empty once every row has been flipped.
            .Value = 0
        End With
    End Sub
    ''' <summary>
    ''' Only the cell 31 percentage part of calcall, using the same running balance from stav_uctu
    ''' minus zisk.
    ''' </summary>
    Public Sub calcz()

        Dim stavuctu As Double
        stavuctu = stav_uctu - zisk
        For radek = 0 To Main.DataGridView1.Rows.Count - 2
            If Val(Replace(Main.DataGridView1.Rows.Item(radek).Cells(31).Value, ",", ".")) = 0 Or vynutit Then
                Main.DataGridView1.Rows.Item(radek).Cells(31).Value = Math.Round(Val(Replace(Main.DataGridView1.Rows.Item(radek).Cells(21).Value, ",", ".")) / stavuctu * 100, 2)
                writeIni(aktualni_database_cesta & "/Database.od3", Main.DataGridView1.Rows.Item(radek).Cells(0).Value, "Zhodnoceni", Main.DataGridView1.Rows.Item(radek).Cells(31).Value)
            End If
            stavuctu = stavuctu + Val(Replace(Main.DataGridView1.Rows.Item(radek).Cells(21).Value, ",", "."))
        Next

    End Sub
    Public Sub calcpips()
        For radek = 0 To Main.DataGridView1.Rows.Count - 2
            If Val(Replace(Main.DataGridView1.Rows.Item(radek).Cells(17).Value, ",", ".")) = 0 Or vynutit Then
                Try
                    Dim pips As Decimal = 0
                    pips = CDec(Val(Replace(Main.DataGridView1.Rows.Item(radek).Cells(12).Value, ",", "."))) - CDec(Val(Replace(Main.DataGridView1.Rows.Item(radek).Cells(14).Value, ",", ".")))
                    pips = funkceObjekt.Vypocet_pipu(pips, Main.DataGridView1.Rows.Item(radek).Cells(3).Value)
                    ' Stores the signed Decimal, unlike calcall, which writes the value without
                    ' its minus sign.
                    Main.DataGridView1.Rows.Item(radek).Cells(17).Value = pips
                    writeIni(aktualni_database_cesta & "/Database.od3", Main.DataGridView1.Rows.Item(radek).Cells(0).Value, "Pips", CStr(pips))
                Catch : End Try
            End If
        Next


    End Sub
    Public Sub sufix()
        ' The argument is everything after "/suffix ". An empty argument matches every instrument
        ' and rewrites it unchanged.
        Dim hledani As String = Main.HledatToolStripTextBox.Text.Substring(8)
        For radek = 0 To Main.DataGridView1.Rows.Count - 2
            Dim instrument As String = Main.DataGridView1.Rows.Item(radek).Cells(3).Value
            Try
                ' Compares the instrument's last characters, as many as the argument has. An empty
                ' cell or an instrument shorter than the argument throws, and the row is skipped.
                If instrument.Substring(instrument.Length - hledani.Length) = hledani Then
                    Dim hodnota As String = instrument.Substring(0, instrument.Length - hledani.Length)
                    Main.DataGridView1.Rows.Item(radek).Cells(3).Value = hodnota
                    ' The shortened name goes to both the grid and Database.od3 under the key
                    ' Instrument, so the two stay equal.
                    writeIni(aktualni_database_cesta & "/Database.od3", Main.DataGridView1.Rows.Item(radek).Cells(0).Value, "Instrument", hodnota)
                End If
            Catch : End Try

        Next
    End Sub
    Public Sub prefix()
        ' Takes the argument after "/prefix ". Matching rows lose that many leading characters
        ' from cell 3.
        Dim hledani As String = Main.HledatToolStripTextBox.Text.Substring(8)
        For radek = 0 To Main.DataGridView1.Rows.Count - 2
            Dim instrument As String = Main.DataGridView1.Rows.Item(radek).Cells(3).Value
            Try
                ' If the instrument is shorter than the prefix or the cell is empty, this throws
                ' and the row is skipped.
                If instrument.Substring(0, hledani.Length) = hledani Then
                    Dim hodnota As String = instrument.Substring(hledani.Length)
                    Main.DataGridView1.Rows.Item(radek).Cells(3).Value = hodnota
                    writeIni(aktualni_database_cesta & "/Database.od3", Main.DataGridView1.Rows.Item(radek).Cells(0).Value, "Instrument", hodnota)
                End If
            Catch : End Try
        Next
    End Sub


    Public Sub passview()
        ' = Nothing is also true for an empty password, so an empty password shows the hint on
        ' where to set it, too.
        If My.Settings.Password = Nothing Then
            MsgBox("Heslo není nastaveno." & Environment.NewLine & _
                   "Heslo nastavíte v Nástroje>Nastavení>Heslo", MsgBoxStyle.Information)
        Else
            MsgBox("Heslo je: " & Environment.NewLine & My.Settings.Password, MsgBoxStyle.Information)
        End If
    End Sub

End Module
