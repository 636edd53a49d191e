''' <summary>
''' Exercises the journal's helper windows: preview, chart page, checklist, costs, profit
''' statistics, status-bar editor and table inserter, mostly on databases made by Vytvorit. Private
''' handlers are invoked by name through Spustit, so renaming one breaks these tests without a
''' compile error. Odpovedet answers the modal dialogs that some handlers open. Tests share the main
''' window and the global aktualni_database_cesta, so each one sets the path it needs itself.
''' </summary>
Public Class OknaTests

    ''' <summary>
    ''' Runs a form's private handler or routine; a handler with no arguments given gets (Nothing, EventArgs.Empty).
    ''' </summary>
    Private Shared Sub Spustit(okno As Object, nazev As String, ParamArray argumenty As Object())
        ' Only private instance methods are found; any other name gives Nothing, and GetParameters
        ' then throws NullReferenceException.
        Dim metoda As MethodInfo = okno.GetType().GetMethod(nazev, BindingFlags.NonPublic Or BindingFlags.Instance)
        ' Two parameters are taken as (sender, e); a routine without parameters is invoked with
        ' Nothing as its argument list.
        If argumenty.Length = 0 AndAlso metoda.GetParameters().Length = 2 Then argumenty = {Nothing, EventArgs.Empty}
        metoda.Invoke(okno, If(argumenty.Length = 0, Nothing, argumenty))
    End Sub

    <Fact>
    Public Sub DetailyUkazeNahledAPepaVomackaSkrytouZalozku()
        Dim cesta As String = Vytvorit()
        ' This Tag value is what makes the preview select the hidden TabPage_easteregg.
        writeIni(cesta & "/Database.od3", "1", "Tag", "Pepa Vomacka")
        Otevrit(cesta)
        ' Row 0 is record 1 and column 2 is the preview column; Nahled works from the current
        ' cell.
        Hlavni.DataGridView1.CurrentCell = Hlavni.DataGridView1(2, 0)
        Nahled()

        ' Found by form name among open forms and disposed in Finally so it does not outlive the
        ' test.
        Dim okno As Form = Application.OpenForms("okno_nahled")
        Try
            Assert.Equal("EURUSD", okno.Text)
            ' Result 100 shown with the database's currency CZK.
            Assert.Contains("Výsledný zisk: 100 CZK", okno.Controls("FLP").Controls.Cast(Of Control).Select(Function(l) l.Text))
            Assert.Same(Hlavni.TabPage_easteregg, Hlavni.TabControl_hlavni.SelectedTab)
        Finally
            okno.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub GrafZapiseStrankuSeSymbolemAIntervalem()
        ' Otevrit_graf reads Graphs.od3 and writes Graph.htm beside the program, which under the test
        ' host is the host's folder: the symbol list is put there for this test and both are removed.
        Dim symboly As String = Path.Combine(Application.StartupPath, "Graphs.od3")
        Dim stranka As String = Path.Combine(Application.StartupPath, "Graph.htm")
        File.Copy(Path.Combine(Path.GetDirectoryName(GetType(OknaTests).Assembly.Location), "Graphs.od3"), symboly, True)
        Try
            Otevrit(Vytvorit())
            ' Row 1 is record 2, USDJPY on 4 H, which must become FX:USDJPY and an interval of 240
            ' minutes.
            Hlavni.DataGridView1.CurrentCell = Hlavni.DataGridView1(1, 1)
            Otevrit_graf()

            Dim obsah As String = File.ReadAllText(stranka)
            Assert.Contains("""symbol"": ""FX:USDJPY""", obsah)
            Assert.Contains("""interval"": ""240""", obsah)
            Assert.Same(Hlavni.TabPage_graph, Hlavni.TabControl_hlavni.SelectedTab)
            Assert.EndsWith("Graph.htm", Hlavni.ChromiumWebBrowser_graph.Address)
        Finally
            File.Delete(symboly)
            File.Delete(stranka)
        End Try
    End Sub

    ''' <summary>
    ''' A strategy "Breakout" with three items and the threshold 2, loaded and selected in a new Checklist.
    ''' </summary>
    Private Function Checklist_se_strategii() As Checklist
        ' The checklist reads its files from the global database path, so the fresh database
        ' folder hosts them.
        aktualni_database_cesta = Vytvorit()
        Directory.CreateDirectory(aktualni_database_cesta & "/Checklist")
        ' Strategie.od3 lists strategy names one per line; each strategy keeps its items in
        ' <name>.od3 and its settings in <name>_set.od3.
        File.WriteAllLines(aktualni_database_cesta & "/Checklist/Strategie.od3", {"Breakout"})
        File.WriteAllLines(aktualni_database_cesta & "/Checklist/Breakout.od3", {"Trend", "RRR nad 2", "Bez zprav"})
        ' Pocet_polozek is the number of ticked items needed for OK.
        writeIni(aktualni_database_cesta & "/Checklist/Breakout_set.od3", "Checkbox", "Pocet_polozek", "2")
        Dim okno As New Checklist
        Spustit(okno, "Checklist_Load")
        okno.ListBox1.SelectedIndex = 0
        ' Selecting alone does not load the items; listbox1click does.
        Spustit(okno, "listbox1click")
        Return okno
    End Function

    <Fact>
    Public Sub ChecklistPrahRozhodneOKNeboNeobchodovat()
        Using okno As Checklist = Checklist_se_strategii()
            okno.CheckedListBox1.SetItemChecked(2, True)
            Spustit(okno, "kontrola_click")
            ' One ticked item out of three is under the threshold of 2.
            Assert.Equal("Neobchodovat", okno.Label_stav.Text)

            okno.CheckedListBox1.SetItemChecked(0, True)
            Spustit(okno, "kontrola_click")
            Assert.Equal("OK", okno.Label_stav.Text)
            Assert.Equal("Zaškrtnuto: 2/3", okno.StatusLabel_zaskrtnuto.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChecklistPosunNahoruNeztratiPolozku()
        Using okno As Checklist = Checklist_se_strategii()
            okno.CheckedListBox1.SetItemChecked(2, True)
            Spustit(okno, "kontrola_click")
            okno.CheckedListBox1.SelectedIndex = 2
            ' Moving item 2 up swaps it with item 1 and writes the list file at once.
            Spustit(okno, "ToolStripButton_nahoru_Click")
            Assert.Equal({"Trend", "Bez zprav", "RRR nad 2"}, File.ReadAllLines(aktualni_database_cesta & "/Checklist/Breakout.od3"))
            ' The moved copy is not ticked, and the count says so.
            Assert.Equal("Zaškrtnuto: 0/3", okno.StatusLabel_zaskrtnuto.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Runs a routine and answers the dialogs (InputBox, MsgBox) it opens: a text box gets the next
    ''' text, then the dialog is confirmed. Returns how many dialogs were answered.
    ''' </summary>
    Private Shared Function Odpovedet(rutina As Action, ParamArray texty As String()) As Integer
        ' Texts are consumed in order, one for each dialog that has a text box; a dialog without
        ' one takes none.
        Dim fronta As New Queue(Of String)(texty)
        Dim pocet As Integer = 0
        ' A WinForms Timer ticks on the UI thread through the modal dialog's own message loop, so
        ' it can answer while rutina is blocked in ShowDialog.
        Dim casovac As New Timer With {.Interval = 100}
        AddHandler casovac.Tick, Sub()
                                     ' Copied with ToList because answering a dialog may remove it
                                     ' from OpenForms during the loop.
                                     For Each dialog As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList
                                         pocet += 1
                                         Dim pole As TextBox = dialog.Controls.OfType(Of TextBox).FirstOrDefault
                                         ' If more dialogs with text boxes appear than texts were
                                         ' given, Dequeue throws InvalidOperationException on the
                                         ' empty queue.
                                         If pole IsNot Nothing Then pole.Text = fronta.Dequeue()
                                         ' AcceptButton presses OK as a user would; without one,
                                         ' setting DialogResult closes the modal form.
                                         If dialog.AcceptButton IsNot Nothing Then dialog.AcceptButton.PerformClick() Else dialog.DialogResult = DialogResult.OK
                                     Next
                                 End Sub
        casovac.Start()
        Try
            rutina()
        Finally
            ' Disposed in Finally so no later test gets its dialogs answered.
            casovac.Dispose()
        End Try
        ' The count lets a test check that a message appeared, e.g. 2 for the input box plus the
        ' refusal.
        Return pocet
    End Function

    <Fact>
    Public Sub ChecklistUlozeniAPrejmenovaniStrategie()
        Using okno As Checklist = Checklist_se_strategii()
            ' A strategy without its list file yet: saving creates it.
            okno.ListBox1.Items.Add("Scalp")
            ' Scalp has no Scalp.od3 yet.
            okno.ListBox1.SelectedIndex = 1
            Spustit(okno, "listbox1click")
            okno.CheckedListBox1.Items.Add("Objem")
            Spustit(okno, "save")
            Assert.Equal({"Objem"}, File.ReadAllLines(aktualni_database_cesta & "/Checklist/Scalp.od3"))

            ' With nothing selected, renaming changes nothing.
            okno.ListBox1.SelectedIndex = -1
            ' Wrapped in Odpovedet so an input box, if one opens, cannot block the test.
            Odpovedet(Sub() Spustit(okno, "ToolStripButton_prejmenovat_s_Click"), "Novy")
            ' A separator becomes "_", as on adding, and the files follow the name.
            okno.ListBox1.SelectedIndex = 0
            Odpovedet(Sub() Spustit(okno, "ToolStripButton_prejmenovat_s_Click"), "Breakout/H1")
            Assert.Equal({"Breakout_H1", "Scalp"}, okno.ListBox1.Items.Cast(Of String).ToArray)
            ' The renamed list file still holds the three items.
            Assert.Equal(3, File.ReadAllLines(aktualni_database_cesta & "/Checklist/Breakout_H1.od3").Length)
            ' Another strategy's name is refused with a message.
            Assert.Equal(2, Odpovedet(Sub() Spustit(okno, "ToolStripButton_prejmenovat_s_Click"), "Scalp"))
            ' A refused rename leaves both names and Scalp's file as they were.
            Assert.Equal({"Breakout_H1", "Scalp"}, okno.ListBox1.Items.Cast(Of String).ToArray)
            Assert.Equal({"Objem"}, File.ReadAllLines(aktualni_database_cesta & "/Checklist/Scalp.od3"))
        End Using
    End Sub

    <Fact>
    Public Sub ChecklistSiPamatujeMistoOknaAVzdyNavrchu()
        aktualni_database_cesta = Vytvorit()
        Using prvni As New Checklist
            prvni.Location = New Point(120, 40)
            prvni.Size = New Size(500, 300)
            prvni.CheckBox_vzdy_navrchu.Checked = True
            ' Closing with UserClosing stores place, size and always-on-top; the form is never
            ' shown.
            Spustit(prvni, "Checklist_FormClosing", Nothing, New FormClosingEventArgs(CloseReason.UserClosing, False))
        End Using
        Using druhe As New Checklist
            Spustit(druhe, "Checklist_Load")
            ' A new window restores them in its Load.
            Assert.Equal(New Point(120, 40), druhe.Location)
            Assert.Equal(New Size(500, 300), druhe.Size)
            Assert.True(druhe.TopMost)
        End Using
    End Sub

    <Fact>
    Public Sub NakladySectouRadkyDeniku()
        Otevrit(Vytvorit())
        Using okno As New Naklady
            ' A row added in the grid leaves its commission cell empty (Nothing): it adds 0.
            Hlavni.DataGridView1.Rows(2).Cells(18).Value = Nothing
            Spustit(okno, "Naklady_Load")
            ' Commission: -5 on records 1 and 2 gives -10, averaged over the 4 rows as -2,5.
            Assert.Equal("Celková komise: -10 CZK", okno.Label_komise.Text)
            Assert.Equal("Celkový swap: -2 CZK", okno.Label_swap.Text)
            Assert.Equal("Průměrná komise: -2,5 CZK", okno.Label_komise_p.Text)
            Assert.Equal("Celkový zisk + swap + komise: 1050 CZK", okno.Label_zisk.Text)
            ' Results 100 - 80 + 1000 + 30 = 1050 already include the costs, so gross is 1050 + 10
            ' + 2 = 1062.
            Assert.Equal("Celkový zisk (bez nákladů): 1062 CZK", okno.Label_zisk_v_hrubim.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StatistikaZiskuPodleRozmeziADneVTydnu()
        ' Record 4, in the trash, falls on a Friday in the range.
        Dim cesta As String = Vytvorit()
        writeIni(cesta & "/Database.od3", "4", "Casotevreni", "22.03.2024 10:00:00")
        Otevrit(cesta)
        Using okno As New Statistika_zisku_v_casovem_rozmezi
            Spustit(okno, "Zisk_za_cas_form_Load")
            okno.ComboBox_vypocet.SelectedIndex = 1
            okno.DateTimePicker1.Value = #3/16/2024#
            okno.DateTimePicker2.Value = #3/31/2024#
            Spustit(okno, "Button1_Click")
            ' Records 2 and 5 fall in the range, while record 1 (15 March) and deleted record 4
            ' are left out. Points run as a cumulative sum: -80, then -80 + 30 = -50.
            Assert.Equal({-80.0, -50.0}, okno.Chart1.Series(0).Points.Select(Function(b) b.YValues(0)).ToArray)
            ' The main grid is filtered to the same records.
            Assert.Equal({"2", "5"}, ZobrazeneRadky())

            okno.ComboBox_dny_vypocet.SelectedIndex = 1
            ' Index 5 gives Friday here: record 1 (+100) counts, deleted record 4 does not, and
            ' the date range set above is not applied.
            okno.ComboBox_dny.SelectedIndex = 5
            Spustit(okno, "Button_dny_Click")
            Assert.Equal({100.0}, okno.Chart1.Series(0).Points.Select(Function(b) b.YValues(0)).ToArray)
        End Using
    End Sub

    <Fact>
    Public Sub StavovyRadekUloziPoradiAViditelnostANacteniJeObnovi()
        Dim cesta As String = Vytvorit()
        Otevrit(cesta)
        Dim panel As Control.ControlCollection = Hlavni.FlowLayoutPanel1.Controls
        Dim okno As New Stavovy_radek
        For Each stitek As Control In panel
            ' Ticks every label except the item count and the clock, so those two end up hidden.
            okno.ListBox1.Items.Add(stitek.Text, stitek IsNot Hlavni.ToolStripStatusLabel_pocetpolozek AndAlso stitek IsNot Hlavni.ToolStripStatusLabel_cas)
        Next
        okno.ListBox1.SelectedIndex = panel.GetChildIndex(Hlavni.ToolStripStatusLabel_stavuctu)
        ' Moves the balance label one place up in the list and the battery label one place down.
        Spustit(okno, "Button_up_Click")
        okno.ListBox1.SelectedIndex = panel.GetChildIndex(Hlavni.ToolStripStatusLabel_stavbaterie)
        Spustit(okno, "Button_down_Click")
        Dim poradi As String() = okno.ListBox1.Items.Cast(Of String).ToArray
        ' OK writes order and visibility into the Stavovy_radek section of the database file.
        Spustit(okno, "Button_ok_Click")

        Dim ini As String = cesta & "/Database.od3"
        Assert.Equal("False", ReadIni(ini, "Stavovy_radek", "ToolStripStatusLabel_pocetpolozek_visible", ""))
        Assert.Equal("True", ReadIni(ini, "Stavovy_radek", "ToolStripStatusLabel_stavuctu_visible", ""))
        Assert.Equal("True", ReadIni(ini, "Stavovy_radek", "ToolStripStatusLabel_stavbaterie_visible", ""))

        For Each stitek As Control In panel.Cast(Of Control).ToList
            ' Moving each label to the front reverses the panel, so loading below must set the
            ' order itself.
            panel.SetChildIndex(stitek, 0)
        Next
        Hlavni.Timer_cas.Enabled = True
        Nacist_stavovy_radek()
        Assert.Equal(poradi, panel.Cast(Of Control).Select(Function(s) s.Text).ToArray)
        ' The clock label is hidden, so loading also stops its timer.
        Assert.False(Hlavni.Timer_cas.Enabled)
    End Sub

    <Fact>
    Public Sub TabulkaVlozeDoEditoruZadanyPocetRadku()
        Using okno As New Tabulka
            Hlavni.RichTextBox_editor.Clear()
            okno.NumericUpDown_radky.Value = 4
            Spustit(okno, "Button_OK_Click")
            ' Counts line feeds: the first tab inserts one for each row asked for.
            Assert.Equal(4, Hlavni.RichTextBox_editor.Text.Count(Function(z) z = vbLf))

            Hlavni.RichTextBox_editor.Clear()
            okno.TabControl1.SelectedTab = okno.TabPage_rekonstrukce
            okno.NumericUpDown_r_radky.Value = 2
            Spustit(okno, "Button_OK_Click")
            ' The reconstruction tab does the same with its own row count.
            Assert.Equal(2, Hlavni.RichTextBox_editor.Text.Count(Function(z) z = vbLf))
        End Using
    End Sub
End Class
