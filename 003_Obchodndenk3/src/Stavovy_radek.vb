''' <summary>
''' Dialog that orders and shows or hides the main window's status bar labels. Only OK writes
''' anything, so closing the dialog any other way leaves the saved settings and the status bar as
''' they were.
''' </summary>
Public Class Stavovy_radek

    ''' <summary>
    ''' Each list row is matched to its label by the start of its text. A row that matches no prefix
    ''' is skipped, so its position and visibility are neither saved nor applied. The colons keep
    ''' prefixes apart, e.g. "Ziskové obchody:" does not start with "Zisk:".
    ''' </summary>
    Private Sub Button_ok_Click(sender As Object, e As EventArgs) Handles Button_ok.Click
        ' Rows are handled from index 0 upward, so each label is moved to index i after all labels
        ' above it are already in place. Later moves only shift controls at i or higher, so the
        ' panel ends up in the list's order.
        For i = 0 To ListBox1.Items.Count - 1
                ' The time row is also recognised when its whole text parses as a date, so it
                ' matches whether or not it carries the "Čas" prefix.
                If IsDate(ListBox1.Items(i)) Or ListBox1.Items(i).StartsWith("Čas") = True Then
                    ' Position and visibility go under two keys per label in the "Stavovy_radek"
                    ' section of the current database file.
                    writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_cas", i)
                    Main.FlowLayoutPanel1.Controls.SetChildIndex(Main.ToolStripStatusLabel_cas, i)
                    writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_cas_visible", ListBox1.GetItemChecked(i))
                    Main.ToolStripStatusLabel_cas.Visible = ListBox1.GetItemChecked(i)
                    ' The clock timer runs only while its label is shown, so a hidden time label
                    ' is not refreshed.
                    Main.Timer_cas.Enabled = ListBox1.GetItemChecked(i)
                End If
                If ListBox1.Items(i).StartsWith("Stav baterie:") = True Then
                    writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_stavbaterie", i)
                Main.FlowLayoutPanel1.Controls.SetChildIndex(Main.ToolStripStatusLabel_stavbaterie, i)
                writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_stavbaterie_visible", ListBox1.GetItemChecked(i))
                    Main.ToolStripStatusLabel_stavbaterie.Visible = ListBox1.GetItemChecked(i)
                    ' Like the clock, the battery timer is switched on and off together with its
                    ' label.
                    Main.Timer_stavbaterie.Enabled = ListBox1.GetItemChecked(i)
                End If
                If ListBox1.Items(i).StartsWith("Počet obchodů:") = True Then
                    writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_pocetpolozek", i)
                Main.FlowLayoutPanel1.Controls.SetChildIndex(Main.ToolStripStatusLabel_pocetpolozek, i)
                writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_pocetpolozek_visible", ListBox1.GetItemChecked(i))
                    Main.ToolStripStatusLabel_pocetpolozek.Visible = ListBox1.GetItemChecked(i)
                End If
                If ListBox1.Items(i).StartsWith("Ziskové obchody:") = True Then
                    writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_ziskoveobchody", i)
                Main.FlowLayoutPanel1.Controls.SetChildIndex(Main.ToolStripStatusLabel_ziskoveobchody, i)
                writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_ziskoveobchody_visible", ListBox1.GetItemChecked(i))
                    Main.ToolStripStatusLabel_ziskoveobchody.Visible = ListBox1.GetItemChecked(i)
                End If
                If ListBox1.Items(i).StartsWith("Ztrátové obchody:") = True Then
                    writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_ztratoveobchody", i)
                Main.FlowLayoutPanel1.Controls.SetChildIndex(Main.ToolStripStatusLabel_ztratoveobchody, i)
                writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_ztratoveobchody_visible", ListBox1.GetItemChecked(i))
                    Main.ToolStripStatusLabel_ztratoveobchody.Visible = ListBox1.GetItemChecked(i)
                End If
                If ListBox1.Items(i).StartsWith("Obchody BE:") = True Then
                    writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_obchodybe", i)
                Main.FlowLayoutPanel1.Controls.SetChildIndex(Main.ToolStripStatusLabel_obchodybe, i)
                writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_obchodybe_visible", ListBox1.GetItemChecked(i))
                    Main.ToolStripStatusLabel_obchodybe.Visible = ListBox1.GetItemChecked(i)
                End If
                If ListBox1.Items(i).StartsWith("Zrušené pokyny:") = True Then
                    writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_stornovaneobchody", i)
                Main.FlowLayoutPanel1.Controls.SetChildIndex(Main.ToolStripStatusLabel_stornovaneobchody, i)
                writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_stornovaneobchody_visible", ListBox1.GetItemChecked(i))
                    Main.ToolStripStatusLabel_stornovaneobchody.Visible = ListBox1.GetItemChecked(i)
                End If
                If ListBox1.Items(i).StartsWith("Počet vkladů:") = True Then
                    writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_pocetvkladu", i)
                Main.FlowLayoutPanel1.Controls.SetChildIndex(Main.ToolStripStatusLabel_pocetvkladu, i)
                writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_pocetvkladu_visible", ListBox1.GetItemChecked(i))
                    Main.ToolStripStatusLabel_pocetvkladu.Visible = ListBox1.GetItemChecked(i)
                End If
                If ListBox1.Items(i).StartsWith("Počet výběrů:") = True Then
                    writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_pocetvyberu", i)
                Main.FlowLayoutPanel1.Controls.SetChildIndex(Main.ToolStripStatusLabel_pocetvyberu, i)
                writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_pocetvyberu_visible", ListBox1.GetItemChecked(i))
                    Main.ToolStripStatusLabel_pocetvyberu.Visible = ListBox1.GetItemChecked(i)
                End If
                If ListBox1.Items(i).StartsWith("Výběry:") = True Then
                    writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_vybery", i)
                Main.FlowLayoutPanel1.Controls.SetChildIndex(Main.ToolStripStatusLabel_vybery, i)
                writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_vybery_visible", ListBox1.GetItemChecked(i))
                    Main.ToolStripStatusLabel_vybery.Visible = ListBox1.GetItemChecked(i)
                End If
                If ListBox1.Items(i).StartsWith("Vklady:") = True Then
                    writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_vklady", i)
                Main.FlowLayoutPanel1.Controls.SetChildIndex(Main.ToolStripStatusLabel_vklady, i)
                writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_vklady_visible", ListBox1.GetItemChecked(i))
                    Main.ToolStripStatusLabel_vklady.Visible = ListBox1.GetItemChecked(i)
                End If
                If ListBox1.Items(i).StartsWith("Průměrné RRR") = True Then
                    writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_prumerneRRR", i)
                Main.FlowLayoutPanel1.Controls.SetChildIndex(Main.ToolStripStatusLabel_prumerneRRR, i)
                writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_prumerneRRR_visible", ListBox1.GetItemChecked(i))
                    Main.ToolStripStatusLabel_prumerneRRR.Visible = ListBox1.GetItemChecked(i)
                End If
                If ListBox1.Items(i).StartsWith("Úspěšnost:") = True Then
                    writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_ziskovychobchodu", i)
                Main.FlowLayoutPanel1.Controls.SetChildIndex(Main.ToolStripStatusLabel_ziskovychobchodu, i)
                writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_ziskovychobchodu_visible", ListBox1.GetItemChecked(i))
                    Main.ToolStripStatusLabel_ziskovychobchodu.Visible = ListBox1.GetItemChecked(i)
                End If
                If ListBox1.Items(i).StartsWith("Největší ziskový obchod:") = True Then
                    writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_nejvetsiziskovyobchod", i)
                Main.FlowLayoutPanel1.Controls.SetChildIndex(Main.ToolStripStatusLabel_nejvetsiziskovyobchod, i)
                writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_nejvetsiziskovyobchod_visible", ListBox1.GetItemChecked(i))
                    Main.ToolStripStatusLabel_nejvetsiziskovyobchod.Visible = ListBox1.GetItemChecked(i)
                End If
                If ListBox1.Items(i).StartsWith("Největší ztrátový obchod:") = True Then
                    writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_nejvetsiztratovyobchod", i)
                Main.FlowLayoutPanel1.Controls.SetChildIndex(Main.ToolStripStatusLabel_nejvetsiztratovyobchod, i)
                writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_nejvetsiztratovyobchod_visible", ListBox1.GetItemChecked(i))
                    Main.ToolStripStatusLabel_nejvetsiztratovyobchod.Visible = ListBox1.GetItemChecked(i)
                End If
                If ListBox1.Items(i).StartsWith("Průměrný zisk:") = True Then
                    writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_prumernyzisk", i)
                Main.FlowLayoutPanel1.Controls.SetChildIndex(Main.ToolStripStatusLabel_prumernyzisk, i)
                writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_prumernyzisk_visible", ListBox1.GetItemChecked(i))
                    Main.ToolStripStatusLabel_prumernyzisk.Visible = ListBox1.GetItemChecked(i)
                End If
                If ListBox1.Items(i).StartsWith("Zhodnocení:") = True Then
                    writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_zhodnoceni", i)
                Main.FlowLayoutPanel1.Controls.SetChildIndex(Main.ToolStripStatusLabel_zhodnoceni, i)
                writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_zhodnoceni_visible", ListBox1.GetItemChecked(i))
                    Main.ToolStripStatusLabel_zhodnoceni.Visible = ListBox1.GetItemChecked(i)
                End If
                If ListBox1.Items(i).StartsWith("Zůstatek:") = True Then
                    writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_stavuctu", i)
                Main.FlowLayoutPanel1.Controls.SetChildIndex(Main.ToolStripStatusLabel_stavuctu, i)
                writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_stavuctu_visible", ListBox1.GetItemChecked(i))
                    Main.ToolStripStatusLabel_stavuctu.Visible = ListBox1.GetItemChecked(i)
                End If
                If ListBox1.Items(i).StartsWith("Zisk:") = True Then
                    writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_zisk", i)
                Main.FlowLayoutPanel1.Controls.SetChildIndex(Main.ToolStripStatusLabel_zisk, i)
                writeIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_zisk_visible", ListBox1.GetItemChecked(i))
                    Main.ToolStripStatusLabel_zisk.Visible = ListBox1.GetItemChecked(i)
                End If
            Next

            ' Disposing closes the dialog once every row has been saved and applied.
            Me.Dispose()
    End Sub


    ''' <summary>
    ''' Moves the selected row one place up and keeps its check state. The first row or no selection
    ''' does nothing.
    ''' </summary>
    Private Sub Button_up_Click(sender As Object, e As EventArgs) Handles Button_up.Click
        Try
            If ListBox1.SelectedIndex > 0 Then
                Dim vybrana_polozka As Integer = ListBox1.SelectedIndex - 1 'Předešlá položka, kam se chceme přesunou
                ' This relies on the selection following the original item when a copy is inserted
                ' above it. Example: with row 3 selected, the copy goes to 2 and the original,
                ' still selected, is now at 4.
                ListBox1.Items.Insert(vybrana_polozka, ListBox1.SelectedItem)
                ' The checked state is not carried by Insert, so it is copied from the original
                ' onto the new row.
                ListBox1.SetItemChecked(vybrana_polozka, ListBox1.GetItemChecked(ListBox1.SelectedIndex))
                ListBox1.Items.RemoveAt(ListBox1.SelectedIndex) 'Vybraný položka je stejná jako ta kterou jsme vkládali až o jedno místo výše, takže se smaže ta co už nepotřebujeme a nastavíme o jedno místo v seznamu v seznamu výše
                ListBox1.SelectedIndex = vybrana_polozka
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Moves the selected row one place down and keeps its check state. The guard stops the last
    ''' row, so the insert index is at most Items.Count.
    ''' </summary>
    Private Sub Button_down_Click(sender As Object, e As EventArgs) Handles Button_down.Click
        Try
            If ListBox1.SelectedIndex < ListBox1.Items.Count - 1 Then
                ' The copy goes after the next row, which leaves the selection on the original.
                ' Example: with row 2 selected, the copy goes to 4, the original at 2 is removed,
                ' and the copy ends at 3.
                Dim vybrana_polozka As Integer = ListBox1.SelectedIndex + 2 'Další položka, kam se chceme přesunout
                ListBox1.Items.Insert(vybrana_polozka, ListBox1.SelectedItem)
                ListBox1.SetItemChecked(vybrana_polozka, ListBox1.GetItemChecked(ListBox1.SelectedIndex))
                ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
                ' Removing the original shifts the copy up by one, hence the minus one.
                ListBox1.SelectedIndex = vybrana_polozka - 1
            End If
        Catch
        End Try
    End Sub
End Class
