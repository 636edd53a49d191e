' Keeps checklists grouped by strategy as files in a Checklist folder under the current database
' path. Strategie.od3 holds the strategy names, one per line. Each strategy has an item file
' <name>.od3 and a <name>_set.od3 file whose Checkbox/Pocet_polozek value is how many items must
' be ticked. Choosing a strategy in ListBox1 loads its items into CheckedListBox1, offers
' thresholds 1..item count in ComboBox1 and enables the item controls. Every edit rewrites the
' matching file at once, and kontrola_click compares the ticked count with the threshold.
Imports System.IO
''' <summary>
''' The field vyber_checklistu holds the name of the strategy picked in ListBox1 and is the base of
''' both file names. It is set only in listbox1click and on rename, and the item controls stay
''' disabled until listbox1click has run.
''' </summary>
Public Class Checklist
    'Konstanty a proměnné
    Private vyber_checklistu As String


    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Saves the threshold per strategy, so each strategy keeps its own required count, which
        ' kontrola_click reads back.
        writeIni(aktualni_database_cesta & "/Checklist/" & vyber_checklistu & "_set.od3", "Checkbox", "Pocet_polozek", ComboBox1.Text)
    End Sub

    Private Sub CheckBox_vzdy_navrchu_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_vzdy_navrchu.CheckedChanged
        If CheckBox_vzdy_navrchu.Checked = True Then
            ' The choice is stored as 1 or 0 in Database.od3 and restored in Checklist_Load.
            writeIni(aktualni_database_cesta & "/Database.od3", "Checkbox", "Vzdy_navrchu", 1)
            Me.TopMost = True
        Else
            writeIni(aktualni_database_cesta & "/Database.od3", "Checkbox", "Vzdy_navrchu", 0)
            Me.TopMost = False
        End If
    End Sub

    Private Sub kontrola_click()
        ' The result is OK when at least the stored number of items is ticked. For example, with 5
        ' items and a stored threshold of 3, ticking 3 gives OK and ticking 2 gives the red
        ' warning. The status bar always shows the raw count, such as 2/5.
        If CheckedListBox1.CheckedItems.Count >= ReadIni(aktualni_database_cesta & "/Checklist/" & vyber_checklistu & "_set.od3", "Checkbox", "Pocet_polozek", CheckedListBox1.Items.Count) Then
            Label_stav.Text = "OK"
            Label_stav.BackColor = Color.Green
        Else
            Label_stav.Text = "Neobchodovat"
            Label_stav.BackColor = Color.Red
        End If
        StatusLabel_zaskrtnuto.Text = "Zaškrtnuto: " & CheckedListBox1.CheckedItems.Count & "/" & CheckedListBox1.Items.Count
    End Sub

    ''' <summary>
    ''' Writes the item texts of the current strategy, one per line. Tick states are not stored, so
    ''' a reload starts with every item unticked.
    ''' </summary>
    Private Sub save()
        If System.IO.File.Exists(aktualni_database_cesta & "/Checklist/" & vyber_checklistu & ".od3") = False Then
            Try
                ' If the file cannot be created, End stops the whole program after the message.
                File.Create(aktualni_database_cesta & "/Checklist/" & vyber_checklistu & ".od3").Close()
            Catch
                MsgBox("Nelze zapisovat na disk. Zkontrolujte, jestli je tento program umístěn na přepisovatelném disku.", MsgBoxStyle.Critical, "Chyba zápisu")
                End
            End Try
        End If

        ' Append is False, so the file is overwritten with the full current list each time rather
        ' than extended.
        Using writer As StreamWriter = New StreamWriter(aktualni_database_cesta & "/Checklist/" & vyber_checklistu & ".od3", False, System.Text.Encoding.Default)
            For Each line As String In CheckedListBox1.Items
                writer.WriteLine(line)
            Next
            writer.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Same pattern as save, but for the list of strategy names in Strategie.od3.
    ''' </summary>
    Private Sub save_s()
        ' Creates the folder first, because File.Create does not create missing directories.
        If System.IO.Directory.Exists(aktualni_database_cesta & "/Checklist") = False Then
            System.IO.Directory.CreateDirectory(aktualni_database_cesta & "/Checklist")
        End If
        If System.IO.File.Exists(aktualni_database_cesta & "/Checklist/Strategie.od3") = False Then
            Try
                File.Create(aktualni_database_cesta & "/Checklist/Strategie.od3").Close()
            Catch
                MsgBox("Nelze zapisovat na disk. Zkontrolujte, jestli je tento program umístěn na přepisovatelném disku.", MsgBoxStyle.Critical, "Chyba zápisu")
                End
            End Try
        End If

        Using writer As StreamWriter = New StreamWriter(aktualni_database_cesta & "/Checklist/Strategie.od3", False, System.Text.Encoding.Default)
            For Each line As String In ListBox1.Items
                writer.WriteLine(line)
            Next
            writer.Close()
        End Using
    End Sub

    Private Sub Checklist_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs before the form is shown, so a manual StartPosition set there still applies.
        LoadWindowPosition()

        If System.IO.Directory.Exists(aktualni_database_cesta & "/Checklist") = False Then
            System.IO.Directory.CreateDirectory(aktualni_database_cesta & "/Checklist")
        End If

        If System.IO.File.Exists(aktualni_database_cesta & "/Checklist/Strategie.od3") = True Then
            Dim lines() As String = System.IO.File.ReadAllLines(aktualni_database_cesta & "/Checklist/Strategie.od3", System.Text.Encoding.Default)
            ListBox1.Items.AddRange(lines)
        Else
            Try
                File.CreateText(aktualni_database_cesta & "/Checklist/Strategie.od3").Close()
            Catch
                MsgBox("Nelze zapisovat na disk. Zkontrolujte, jestli je tento program umístěn na přepisovatelném disku.", MsgBoxStyle.Critical, "Chyba zápisu")
                End
            End Try
        End If
        ' No strategy is selected yet, so the item controls start disabled.
        CheckedListBox_deaktivovat()

        ' When the stored value is 1, setting Checked raises CheckedChanged, which sets TopMost
        ' and writes the same value back.
        CheckBox_vzdy_navrchu.Checked = ReadIni(aktualni_database_cesta & "/Database.od3", "Checkbox", "Vzdy_navrchu", 0)

    End Sub

    Private Sub LoadWindowPosition()
        ' Load window position from application settings and check it falls within a valid desktop area
        Dim pt As Point = My.Settings.CheckWindowLocation
        ' A location of -1,-1 is treated as no saved position, so Windows places the form by
        ' default.
        If pt.X = -1 And pt.Y = -1 Then Return
        Dim LocationOK As Boolean = False
        For Each s As Screen In Screen.AllScreens
            ' Only the top-left corner is tested. A form saved on a monitor that is now
            ' disconnected falls back to default placement, and its saved size is not applied
            ' either.
            If s.Bounds.Contains(pt) Then
                LocationOK = True
                Exit For
            End If
        Next
        If LocationOK Then
            Me.StartPosition = FormStartPosition.Manual
            Me.Location = pt
            Me.Size = My.Settings.CheckWindowSize
        End If
    End Sub

    Private Sub CheckedListBox1_MouseUp(sender As Object, e As MouseEventArgs) Handles CheckedListBox1.MouseUp
        kontrola_click()
    End Sub

    Private Sub ToolStripButton_odznacitvse_Click(sender As Object, e As EventArgs) Handles ToolStripButton_odznacitvse.Click
        ' Unticking changes no file, because tick states are never saved. Only the status is
        ' recomputed.
        For i As Integer = 0 To CheckedListBox1.Items.Count - 1 Step 1
            CheckedListBox1.SetItemChecked(i, False)
        Next
        kontrola_click()
    End Sub

    Private Sub ToolStripButton_pridat_Click(sender As Object, e As EventArgs) Handles ToolStripButton_pridat.Click
        ' TopMost is dropped while the input box is open, so the dialog is not covered by this
        ' form, and it is restored only if the checkbox asks for it.
        Me.TopMost = False
        Dim radek As String = InputBox("Vložte řádek do CheckListu:", "Přidat")
        If Me.CheckBox_vzdy_navrchu.Checked = True Then
            Me.TopMost = True
        End If

        ' An empty reply, which Cancel also gives, adds nothing.
        If radek <> "" Then
            CheckedListBox1.Items.Add(radek)
            save()
            kontrola_click()

            ' Rebuilds the threshold choices to match the new item count. The stored threshold
            ' itself is left as it was.
            ComboBox1.Items.Clear()
            For pocet = 1 To CheckedListBox1.Items.Count
                ComboBox1.Items.Add(pocet)
            Next
        End If
    End Sub

    Private Sub ToolStripButton_odstranit_Click(sender As Object, e As EventArgs) Handles ToolStripButton_odstranit.Click
        Dim Result As Integer
        Result = MessageBox.Show("Opravdu chcete odstranit označený řádek?", "Odstranit", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If Result = DialogResult.Yes Then
            Try
                ' Removes the selected item; the Catch swallows any exception, and on one the list
                ' is then neither saved nor rechecked.
                CheckedListBox1.Items.Remove(CheckedListBox1.SelectedItem)
                save()
                kontrola_click()

                ComboBox1.Items.Clear()
                For pocet = 1 To CheckedListBox1.Items.Count
                    ComboBox1.Items.Add(pocet)
                Next
            Catch

            End Try
        End If
    End Sub

    Private Sub ToolStripButton_zmenittext_Click(sender As Object, e As EventArgs) Handles ToolStripButton_zmenittext.Click
        If CheckedListBox1.SelectedIndex >= 0 Then
            Me.TopMost = False
            Dim zmenene As Object = InputBox("Změnit text:", "Editovat", CheckedListBox1.SelectedItem)
            ' The InputBox result is compared with Nothing, which also matches an empty string, so
            ' Cancel or an empty entry keeps the old text. The list is saved in either case.
            If Not zmenene = Nothing Then
                CheckedListBox1.Items(CheckedListBox1.SelectedIndex) = zmenene
            End If
            save()
            If Me.CheckBox_vzdy_navrchu.Checked = True Then
                Me.TopMost = True
            End If
        Else
            MsgBox("Musí být označena nějaká položka", MsgBoxStyle.Information, "Editovat")
        End If
    End Sub

    Private Sub ToolStripButton_nahoru_Click(sender As Object, e As EventArgs) Handles ToolStripButton_nahoru.Click
        Try
            ' Moves the item up by inserting a copy above it and removing the original, which has
            ' shifted one place down. For example, with SelectedIndex 3, a copy goes in at 2, the
            ' original is now at 4 and is removed, and index 2 is selected.
            If CheckedListBox1.SelectedIndex > 0 Then
                Dim index As Integer = CheckedListBox1.SelectedIndex - 1
                CheckedListBox1.Items.Insert(index, CheckedListBox1.SelectedItem)
                CheckedListBox1.Items.RemoveAt(index + 2)
                CheckedListBox1.SelectedIndex = index
            End If
        Catch
        End Try
        save()
        kontrola_click()
    End Sub

    Private Sub ToolStripButton_dolu_Click(sender As Object, e As EventArgs) Handles ToolStripButton_dolu.Click
        Try
            ' Moves the item down by inserting a copy two places below and then removing the
            ' original. With SelectedIndex 1, a copy goes in at 3, the original at 1 is removed,
            ' the copy slides to 2, and index 2 is selected. The last item fails the test and
            ' stays put.
            If CheckedListBox1.SelectedIndex < CheckedListBox1.Items.Count - 1 Then
                Dim index As Integer = CheckedListBox1.SelectedIndex + 2
                CheckedListBox1.Items.Insert(index, CheckedListBox1.SelectedItem)
                CheckedListBox1.Items.RemoveAt(CheckedListBox1.SelectedIndex)
                CheckedListBox1.SelectedIndex = index - 1
            End If
        Catch
        End Try
        save()
        kontrola_click()
    End Sub

    ''' <summary>
    ''' The size and location saved here are what LoadWindowPosition restores on the next opening.
    ''' </summary>
    Private Sub Checklist_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Save window sizes
        My.Settings.CheckWindowSize = Me.Size
        My.Settings.CheckWindowLocation = Me.Location
        My.Settings.Save()

    End Sub

    Private Sub ToolStripButton_pridat_s_Click(sender As Object, e As EventArgs) Handles ToolStripButton_pridat_s.Click
        Me.TopMost = False
        Dim nazev As String = InputBox("Vložte strategii do CheckListu:", "Přidat")
        If Me.CheckBox_vzdy_navrchu.Checked = True Then
            Me.TopMost = True
        End If

        If nazev <> "" Then
            ' Characters not allowed in Windows file names are replaced with underscores, because
            ' the name becomes the base of the strategy's file names. For example, "A/B?" becomes
            ' "A_B_".
            ListBox1.Items.Add(nazev.Replace("\", "_").Replace("/", "_").Replace(":", "_").Replace("*", "_").Replace("?", "_").Replace("""", "_").Replace("<", "_").Replace(">", "_").Replace("|", "_"))
            save_s()
        End If
    End Sub

    Private Sub ToolStripButton_nahoru_s_Click(sender As Object, e As EventArgs) Handles ToolStripButton_nahoru_s.Click
        Try
            If ListBox1.SelectedIndex > 0 Then
                ' Same insert-then-remove move as for checklist items, applied to the strategy
                ' list.
                Dim index As Integer = ListBox1.SelectedIndex - 1
                ListBox1.Items.Insert(index, ListBox1.SelectedItem)
                ListBox1.Items.RemoveAt(index + 2)
                ListBox1.SelectedIndex = index
            End If
        Catch
        End Try
        save_s()
    End Sub

    Private Sub ToolStripButton_dolu_s_Click(sender As Object, e As EventArgs) Handles ToolStripButton_dolu_s.Click
        Try
            If ListBox1.SelectedIndex < ListBox1.Items.Count - 1 Then
                ' Same downward move as for checklist items, applied to the strategy list.
                Dim index As Integer = ListBox1.SelectedIndex + 2
                ListBox1.Items.Insert(index, ListBox1.SelectedItem)
                ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
                ListBox1.SelectedIndex = index - 1
            End If
        Catch
        End Try
        save_s()
    End Sub

    Private Sub ListBox1_Click(sender As Object, e As EventArgs) Handles ListBox1.Click
        listbox1click()
    End Sub

    ''' <summary>
    ''' Called on click and on both key events, so moving through ListBox1 with the arrow keys
    ''' reloads the strategy under the cursor. Each reload clears all ticks.
    ''' </summary>
    Private Sub listbox1click()
        If ListBox1.SelectedIndex >= 0 Then
            vyber_checklistu = ListBox1.SelectedItem
            CheckedListBox1.Items.Clear()
            Dim lines() As String

            'Načtení checklistu
            If System.IO.File.Exists(aktualni_database_cesta & "/Checklist/" & vyber_checklistu & ".od3") = True Then
                lines = System.IO.File.ReadAllLines(aktualni_database_cesta & "/Checklist/" & vyber_checklistu & ".od3", System.Text.Encoding.Default)
                CheckedListBox1.Items.AddRange(lines)
            Else
                Try
                    File.CreateText(aktualni_database_cesta & "/Checklist/" & vyber_checklistu & ".od3").Close()
                Catch
                    MsgBox("Nelze zapisovat na disk. Zkontrolujte, jestli je tento program umístěn na přepisovatelném disku.", MsgBoxStyle.Critical, "Chyba zápisu")
                    End
                End Try
            End If

            ComboBox1.Items.Clear()
            ' Thresholds run from 1 to the item count, so an empty checklist offers no choices.
            For pocet = 1 To CheckedListBox1.Items.Count
                ComboBox1.Items.Add(pocet)
            Next

            ' Shows the stored threshold for this strategy; the item count is the last argument
            ' passed to ReadIni.
            ComboBox1.Text = ReadIni(aktualni_database_cesta & "/Checklist/" & vyber_checklistu & "_set.od3", "Checkbox", "Pocet_polozek", CheckedListBox1.Items.Count)

            ' Enabling here is what lets the item buttons assume vyber_checklistu is set.
            CheckedListBox_aktivovat()
            kontrola_click()
        End If
    End Sub

    Private Sub ToolStripButton_prejmenovat_s_Click(sender As Object, e As EventArgs) Handles ToolStripButton_prejmenovat_s.Click
        Me.TopMost = False
        Dim zmenene As Object = InputBox("Změnit název:", "Editovat", ListBox1.SelectedItem)
        ' An empty reply leaves the name as it was, but the strategy list is still saved.
        If Not zmenene = Nothing And ListBox1.SelectedIndex >= 0 Then
            ' The same characters as on adding a strategy are replaced, so the name stays a file name.
            zmenene = zmenene.Replace("\", "_").Replace("/", "_").Replace(":", "_").Replace("*", "_").Replace("?", "_").Replace("""", "_").Replace("<", "_").Replace(">", "_").Replace("|", "_")
            ' The comparison ignores case, so changing only the letter case of the name, such as
            ' "Trend" to "trend", does not count as a clash. On a real clash the name falls back
            ' to the current one.
            If StrComp(zmenene, ListBox1.SelectedItem, CompareMethod.Text) <> 0 And System.IO.File.Exists(aktualni_database_cesta & "/Checklist/" & zmenene & ".od3") Then
                MsgBox("Strategie s tímto názvem již existuje.", MsgBoxStyle.Exclamation, "Editovat")
                zmenene = ListBox1.SelectedItem
            End If
            Try
                ' RenameFile takes only the new file name, not a path. Both files follow the new
                ' name. A missing _set file makes the second rename throw, and the error is ignored.
                My.Computer.FileSystem.RenameFile(aktualni_database_cesta & "/Checklist/" & ListBox1.SelectedItem & ".od3", zmenene & ".od3")
                My.Computer.FileSystem.RenameFile(aktualni_database_cesta & "/Checklist/" & ListBox1.SelectedItem & "_set.od3", zmenene & "_set.od3")
            Catch
            End Try
            ' The list entry and vyber_checklistu take the new name even when a rename threw
            ' inside the Catch.
            ListBox1.Items(ListBox1.SelectedIndex) = zmenene
            vyber_checklistu = zmenene
        End If
        save_s()
        If Me.CheckBox_vzdy_navrchu.Checked = True Then
            Me.TopMost = True
        End If
    End Sub

    Private Sub ToolStripButton_vymazat_s_Click(sender As Object, e As EventArgs) Handles ToolStripButton_vymazat_s.Click
        Dim Result As Integer
        Result = MessageBox.Show("Opravdu chcete odstranit položku?", "Odstranit", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If Result = DialogResult.Yes Then
            Try
                ' Both the list file and the threshold file of the strategy are deleted. A failure
                ' is ignored (the threshold file stays when the list file fails), and the entry is
                ' still removed from the list.
                My.Computer.FileSystem.DeleteFile(aktualni_database_cesta & "/Checklist/" & ListBox1.SelectedItem & ".od3")
                My.Computer.FileSystem.DeleteFile(aktualni_database_cesta & "/Checklist/" & ListBox1.SelectedItem & "_set.od3")
            Catch
            End Try
            ' The item view is then emptied and disabled, so no strategy is active until another
            ' one is selected.
            ListBox1.Items.Remove(ListBox1.SelectedItem)

            CheckedListBox1.Items.Clear()
            save_s()
            CheckedListBox_deaktivovat()
        End If
    End Sub

    Private Sub CheckedListBox_aktivovat()
        ' ToolStrip1, CheckedListBox1 and ComboBox1 are switched together; the two routines here
        ' are the only place their Enabled state is set.
        ToolStrip1.Enabled = True
        CheckedListBox1.Enabled = True
        ComboBox1.Enabled = True
    End Sub

    Private Sub CheckedListBox_deaktivovat()
        ToolStrip1.Enabled = False
        CheckedListBox1.Enabled = False
        ComboBox1.Enabled = False
    End Sub

    Private Sub ListBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles ListBox1.KeyDown
        listbox1click()
    End Sub

    Private Sub ListBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles ListBox1.KeyUp
        listbox1click()
    End Sub

    Private Sub CheckedListBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CheckedListBox1.KeyPress
        ' Recomputes the status after keyboard input, just as MouseUp does after mouse clicks.
        kontrola_click()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the help page in the default handler for the address.
        System.Diagnostics.Process.Start("http://journal-help.example/napoveda/checklist")
    End Sub
End Class
