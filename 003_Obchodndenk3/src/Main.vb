''' <summary>
''' Main journal window. Loading it shows the database chooser, which opens a database through
''' Nacist_databazi; the rest of the window then works on that database through shared globals such
''' as aktualni_database_cesta. The search box either runs a command, searches the whole grid, or
''' filters the one column chosen by sloupec_cislo. Clicks in the grid's second and third columns
''' open the row's chart or preview. Menu items open the helper windows, and two timers keep the
''' clock and battery labels in the status bar current.
''' </summary>
Public Class Main

    ''' <summary>
    ''' True while a database is being opened, so the column order being restored is not saved
    ''' back over itself.
    ''' </summary>
    Private nacitani_databaze As Boolean = False

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Kopirovat_nove_soubory()
        HledatToolStripTextBox.AutoCompleteCustomSource = acSource
        If tmavy_rezim Then tmavy_rezim_start()
        ' ShowDialog blocks here until the chooser closes, and choosing a database loads it before
        ' that happens.
        Otevrit.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the database in aktualni_database_cesta: settings, rows, column settings, status bar,
    ''' then the statistics once more so they follow the applied columns and scripts.
    ''' </summary>
    Public Sub Nacist_databazi()
        nacitani_databaze = True
        Nacteni_databaze_promenne()
        Main_loading(ToolStripProgressBar_loading)
        Nacist_column_settingsINI_zobrazeni()
        ' Restoring the order changes DisplayIndex and fires ColumnDisplayIndexChanged for each
        ' column moved; the flag set above keeps those events from saving.
        Nacist_column_settingsINI_poradi()
        Nacist_stavovy_radek()
        main_barva_scitani_ceny()
        Me.Text = Verze & " - " & aktualni_databaze_nazev
        nacitani_databaze = False
    End Sub

    Private Sub OtevritToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OtevritToolStripMenuItem.Click
        Otevrit.ShowDialog()
    End Sub

    Private Sub HledatToolStripTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles HledatToolStripTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Keeps the Enter keystroke from also reaching the text box.
            e.SuppressKeyPress = True
            ' When Spustit_prikaz reports it handled the text, no search runs.
            If Spustit_prikaz() Then Exit Sub
            ' -1 means no column is chosen, so the whole grid is searched; otherwise only that
            ' column is filtered. The tests use 21 for the result and 15 for the lot, with texts
            ' like ">50" or "<0".
            If sloupec_cislo = -1 Then
                searching2(ToolStripProgressBar_loading)
            Else
                filtr2(ToolStripProgressBar_loading)
            End If
        End If
    End Sub

    Private Sub HledatToolStripTextBox_Enter(sender As Object, e As EventArgs) Handles HledatToolStripTextBox.Enter
        ' "Hledat" serves as a placeholder: it is cleared on entering the box and put back when
        ' the box is left empty.
        If HledatToolStripTextBox.Text = "Hledat" Then HledatToolStripTextBox.Text = ""
    End Sub

    Private Sub HledatToolStripTextBox_Leave(sender As Object, e As EventArgs) Handles HledatToolStripTextBox.Leave
        If HledatToolStripTextBox.Text = "" Then HledatToolStripTextBox.Text = "Hledat"
    End Sub

    Private Sub VymazathledáníToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VymazathledáníToolStripMenuItem.Click
        HledatToolStripTextBox.Text = "Hledat"
        searching2(ToolStripProgressBar_loading)
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Header clicks come with RowIndex -1.
        If e.RowIndex < 0 Then Exit Sub
        ' Both read the row from the grid's current cell, which is why the tests set CurrentCell
        ' before calling them.
        If e.ColumnIndex = 1 Then Otevrit_graf()
        If e.ColumnIndex = 2 Then Nahled()
    End Sub

    Private Sub DataGridView1_ColumnDisplayIndexChanged(sender As Object, e As DataGridViewColumnEventArgs) Handles DataGridView1.ColumnDisplayIndexChanged
        ' The tests expect every column's DisplayIndex under Poradi_column after a single move,
        ' and nothing saved before a database path exists.
        If Not nacitani_databaze And aktualni_database_cesta IsNot Nothing Then ulozeni_polohy_sloupcu()
    End Sub

    Private Sub KosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KosToolStripMenuItem.Click
        Kos.Show()
    End Sub

    ''' <summary>
    ''' Fills the editor with the status labels in their current order, checked = visible.
    ''' </summary>
    Private Sub StavovyradekToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StavovyradekToolStripMenuItem.Click
        ' The editor is the default form instance, so its items survive between openings unless
        ' cleared.
        Stavovy_radek.ListBox1.Items.Clear()
        For Each stitek As Control In FlowLayoutPanel1.Controls
            Stavovy_radek.ListBox1.Items.Add(stitek.Text, stitek.Visible)
        Next
        Stavovy_radek.ShowDialog()
    End Sub

    Private Sub NakladyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NakladyToolStripMenuItem.Click
        Naklady.ShowDialog()
    End Sub

    Private Sub StatistikaziskuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatistikaziskuToolStripMenuItem.Click
        Statistika_zisku_v_casovem_rozmezi.Show()
    End Sub

    Private Sub KalkulatorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KalkulatorToolStripMenuItem.Click
        Kalkulator.Show()
    End Sub

    Private Sub ChecklistToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChecklistToolStripMenuItem.Click
        Checklist.Show()
    End Sub

    Private Sub EkonomickykalendarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EkonomickykalendarToolStripMenuItem.Click
        Macroeconomic_calendar()
    End Sub

    Private Sub TabulkaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TabulkaToolStripMenuItem.Click
        ' Tabulka inserts into RichTextBox_editor, so the editor tab is brought forward first.
        TabControl1.SelectedTab = TabPage_editor
        Tabulka.ShowDialog()
    End Sub

    Private Sub Timer_cas_Tick(sender As Object, e As EventArgs) Handles Timer_cas.Tick
        ToolStripStatusLabel_cas.Text = Now.ToString
    End Sub

    Private Sub Timer_stavbaterie_Tick(sender As Object, e As EventArgs) Handles Timer_stavbaterie.Tick
        Try
            If SystemInformation.PowerStatus.BatteryChargeStatus = BatteryChargeStatus.NoSystemBattery Then
                ToolStripStatusLabel_stavbaterie.Text = "Stav baterie: bez baterie"
            Else
                ' BatteryLifePercent is a fraction from 0 to 1, so 0.85 shows as 85 %.
                ToolStripStatusLabel_stavbaterie.Text = "Stav baterie: " & SystemInformation.PowerStatus.BatteryLifePercent * 100 & " %"
            End If
        Catch
            ' Mono does not report the power status.
            ToolStripStatusLabel_stavbaterie.Text = "Stav baterie: neznámý"
        End Try
    End Sub
End Class
