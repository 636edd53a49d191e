' Loads a trading journal stored in INI-style files into the main grid, computes its statistics
' and applies the saved view settings. Records live in the open database's Database.od3 as
' sections "1" up to Settings/ID, each keyed by the names in sloupce_ini. Main_loading shows the
' records with Delete 0 and Kos_loading those with Delete 1. After every load, search or filter,
' main_barva_scitani_ceny resets the module-level statistic fields and rebuilds them, the labels
' and the charts from the rows left visible. Global settings come from Data.od3 beside the program
' when the module is first used, and per-database ones from Nacteni_databaze_promenne and the
' Nacist_* methods, all through ReadIni and writeIni.
Imports System.IO
Imports System.Runtime.InteropServices

Module Module_Main

    ''' <summary>
    ''' Parses the colour names read from Data.od3 in the field initialisers below. Those
    ''' initialisers run in order when the module is first used, so this converter has to be created
    ''' before them.
    ''' </summary>
    Dim colorConv As New ColorConverter
    Dim fontConv As New FontConverter
    ''' <summary>
    ''' Supplies the currency text (Mena_value) that is appended to amounts on the labels written by
    ''' main_barva_scitani_ceny and Nacteni_databaze_promenne.
    ''' </summary>
    Dim funkce_obj As New Funkce

    ''' <summary>
    ''' Key stems for the 37 grid columns, indexed like DataGridView1.Columns, so index 3 is the
    ''' instrument and 21 the result. The per-record keys and the Interface/&lt;stem&gt;_column
    ''' settings are built from them. The two "na" entries at 32 and 35 mark columns with no stored
    ''' value: the loops skip them and the row loaders put Nothing there.
    ''' </summary>
    Public sloupce_ini As String() = {"ID", "Graf", "Detaily", "Instrument", "TF", "Typpokynu", "Caszadaniprikazu", "Cenaprikazu", "SL", "TP", "RRR", "Casotevreni", "Cenaotevreni", "Casuzavreni", "Cenauzavreni", "Lot", "Caszrusenipokynu", "Pips", "Komise", "Swap", "Zisk", "Vyslednyzisk", "Tag", "Poznamka", "Vlastni1", "Vlastni2", "Vlastni3", "Vlastni4", "Vlastni5", "Vlastni6", "Link", "Zhodnoceni", "na", "MFE", "MAE", "na", "RRRz"}
    ''' <summary>
    ''' Fifteen colours for the instrument labels, used in turn by main_barva_scitani_ceny.
    ''' </summary>
    Private BrightPastel() As Color = {Color.FromArgb(65, 140, 240), Color.FromArgb(252, 180, 65), Color.FromArgb(224, 64, 10), Color.FromArgb(5, 100, 146), Color.FromArgb(191, 191, 191), Color.FromArgb(26, 59, 105), Color.FromArgb(255, 227, 130), Color.FromArgb(18, 156, 221), Color.FromArgb(202, 107, 75), Color.FromArgb(0, 92, 219), Color.FromArgb(243, 210, 136), Color.FromArgb(80, 99, 129), Color.FromArgb(241, 185, 168), Color.FromArgb(224, 131, 10), Color.FromArgb(120, 147, 190)}
    Public sloupce_vlozit(36) As String
    Public acSource As New AutoCompleteStringCollection
    ''' <summary>
    ''' Folder of the open database, holding Database.od3, Watchlist.od3 and Skripty.od3. Until it
    ''' is set, concatenation treats Nothing as empty text, so the paths reduce to "/Database.od3"
    ''' and similar.
    ''' </summary>
    Public aktualni_database_cesta = Nothing
    Public aktualni_databaze_nazev = Nothing
    ''' <summary>
    ''' Keeps only the major part of the version, so version 3.2.1 gives the product name followed
    ''' by " 3".
    ''' </summary>
    Public Verze = My.Application.Info.ProductName & " " & My.Application.Info.Version.Major.ToString 'verze obchodniho denniku
    Public preferovany_format As String = ReadIni(Application.StartupPath & "\Data.od3", "Formaty", "Pref_format", "rtf")
    ''' <summary>
    ''' Data.od3 is named with either path separator in this module, and Windows accepts both, so
    ''' every spelling reaches the same file. Defaults are passed as text, for example True becomes
    ''' "True", and the stored text is turned back into a Boolean by implicit conversion.
    ''' </summary>
    Public preferovany_format_editor As Boolean = ReadIni(Application.StartupPath & "\Data.od3", "Formaty", "Pref_format_editor", True)
    Public editor_cesta As String
    Public editor_provedene_zmeny As Boolean = False
    ''' <summary>
    ''' ColorConverter accepts a colour name such as "Green" or other colour text it can parse.
    ''' main_barva_scitani_ceny uses this colour and the next one for equity points whose running
    ''' total is at or above zero and below zero.
    ''' </summary>
    Public color_ziskovyobchod As Color = colorConv.ConvertFromString(ReadIni(Application.StartupPath & "/Data.od3", "Vzhled", "Ziskovyobchod", "Green"))
    Public color_ztratovyobchod As Color = colorConv.ConvertFromString(ReadIni(Application.StartupPath & "/Data.od3", "Vzhled", "Ztratovyobchod", "Red"))
    Public color_nerealizovane As Color = colorConv.ConvertFromString(ReadIni(Application.StartupPath & "/Data.od3", "Vzhled", "Nerealizovane", "LightGray"))
    Public color_vklady As Color = colorConv.ConvertFromString(ReadIni(Application.StartupPath & "/Data.od3", "Vzhled", "Vklady", "DeepSkyBlue"))
    Public color_vybery As Color = colorConv.ConvertFromString(ReadIni(Application.StartupPath & "/Data.od3", "Vzhled", "Vybery", "LightBlue"))
    Public tmavy_rezim As Boolean = ReadIni(Application.StartupPath & "/Data.od3", "Vzhled", "Tmavy_rezim", False)
    ''' <summary>
    ''' Running sum of the visible trades' results, without deposits and withdrawals, rebuilt from
    ''' zero on each run of main_barva_scitani_ceny. The extremes, counts and cost sums below are
    ''' reset and rebuilt the same way, so they describe only the rows visible during the last run.
    ''' </summary>
    Public scitani_ceny As Double = 0
    Public scitani_ceny2 As Double = 0
    Public nejvetsi_zisk As Double = 0
    Public nejvetsi_ztrata As Double = 0
    Public nejvetsi_lot As Double = 0
    Public nejmensi_lot As Double = 0
    Public nejmensi_MFE As Double = 0
    Public nejmensi_MFE_vysledek As Double = 0
    Public nejvetsi_MFE As Double = 0
    Public nejvetsi_MFE_vysledek As Double = 0
    Public nejmensi_MAE As Double = 0
    Public nejmensi_MAE_vysledek As Double = 0
    Public nejvetsi_MAE As Double = 0
    Public nejvetsi_MAE_vysledek As Double = 0
    Public sloupec_nazev As String = "Vše"
    ''' <summary>
    ''' Column index chosen in the filter menu, with -1 for the "Vše" item. filtr2 reads the column
    ''' at this index, and Nacteni_databaze_promenne sets it back to -1.
    ''' </summary>
    Public sloupec_cislo As Integer = -1
    Public PrumerneRRR As Double = 0
    Public PrumerneRRRz As Double = 0
    Public procentoziskovychobchodu As Double = 0
    Public ziskove_obchody As Double = 0
    Public ztratove_obchody As Double = 0
    Public obchody_be As Double = 0
    Public zrusene_prikazy As Double = 0
    Public nejvetsi_zisk_vysledek As Double = 0
    Public nejvetsi_lot_vysledek As Double = 0
    Public nejvetsi_ztrata_vysledek As Double = 0
    Public nejmensi_lot_vysledek As Double = 0
    Public prumerny_zisk As Double = 0
    Public stav_uctu As Double = 0
    Public zisk As Double = 0
    Public mena As String = ""
    Public puvodni_velikost_uctu As Double = 0
    Public soucet_vkladu_a_vyberu As Double = 0
    Public celkove_vkladu As Double = 0
    Public celkove_vyberu As Double = 0
    ''' <summary>
    ''' When True, wins and losses whose result falls inside
    ''' nezahrnovat_neziskove_minus..nezahrnovat_neziskove_plus are counted as break-even
    ''' (obchody_be) instead. The ±50 defaults are replaced per database by
    ''' Nacteni_databaze_promenne.
    ''' </summary>
    Public nezahrnovat_neziskove As Boolean = False
    Public nezahrnovat_neziskove_plus As Double = 50
    Public nezahrnovat_neziskove_minus As Double = -50
    ''' <summary>
    ''' Set by filtr2 from the first character of the search text: "&lt;" and "&gt;" select a
    ''' numeric comparison, and "" selects a substring match.
    ''' </summary>
    Public hledat_podminky As String = ""
    Public scitani_rrr As Double = 0
    Public scitani_rrrz As Double = 0
    Public PocetLot As Double = 0
    Public soucetLot As Double = 0
    Public naklady_scitani_komise As Double = 0
    Public naklady_hodnota_komise As Double = 0
    Public naklady_scitani_swap As Double = 0
    Public naklady_hodnota_swap As Double = 0
    Public pocet_polozek As Double = 0
    Public EcoCal As String = ReadIni(Application.StartupPath & "/Data.od3", "Settings", "EcoCal", "FF")
    Public Heatmap As String = ReadIni(Application.StartupPath & "/Data.od3", "Settings", "Heatmap", "Heatmap.htm")
    Public eco_low As Boolean
    Public eco_medium As Boolean
    Public eco_high As Boolean
    Public eco_holiday As Boolean
    Public eco_celytyden As Boolean
    Public Vychozi_casovy_ramec_onoff As Boolean = False
    Public Vychozi_casovy_ramec As String = "1 H"
    ''' <summary>
    ''' Index 0 counts the trades whose order type starts with "S" (here) or "B" (Buy_obchody), and
    ''' index 1 sums their results. ReDim in main_barva_scitani_ceny zeroes both on each run.
    ''' </summary>
    Public Sell_obchody(1) As Double
    Public Buy_obchody(1) As Double
    ''' <summary>
    ''' One counter per time frame, indexed like kolik_TF in main_barva_scitani_ceny: 1 is "30 S", 8
    ''' is "1 H" and 14 is "1 MN". Slot 0 is never counted, and a time frame outside that list is
    ''' not counted at all.
    ''' </summary>
    Public kolik_casovych_ramcu_pole(14) As Double
    Public Tray As Boolean = ReadIni(Application.StartupPath & "/Data.od3", "Settings", "Tray", True)
    Public Tray2 As Boolean = ReadIni(Application.StartupPath & "/Data.od3", "Settings", "Tray2", False)
    ''' <summary>
    ''' Lists of values joined with "|" behind a leading reset value, for example "0|12|7". Median
    ''' skips that first element. The lists are rebuilt on each run of main_barva_scitani_ceny.
    ''' </summary>
    Public MAE_median As String = Nothing
    Public MFE_median As String = Nothing
    Public RRR_median As String = Nothing
    Public RRRz_median As String = Nothing
    Public LOT_median As String = Nothing
    Public absolutni As Boolean = True
    Public expert_funkce As Boolean = ReadIni(Application.StartupPath & "/Data.od3", "Settings", "Expert", False)

    ''' <summary>
    ''' Wide-character (W) entry points of kernel32's INI functions. Every setting and record in
    ''' this module passes through writeIni and ReadIni, which wrap them.
    ''' </summary>
    Declare Unicode Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringW" (
    ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer

    Declare Unicode Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringW" (
    ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String,
    ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' The API result is not inspected. Callers pass numbers and Booleans,
    ''' which are converted to text in the current culture, e.g. a Double balance 1234.5 is written
    ''' as "1234,5" on a Czech system.
    ''' </summary>
    Public Sub writeIni(iniFileName As String, Section As String, ParamName As String, ParamVal As String)
        WritePrivateProfileString(Section, ParamName, ParamVal, iniFileName)
    End Sub

    ''' <summary>
    ''' Returns the value of ParamName in Section, or ParamDefault when the file, section or key is
    ''' missing. Callers often pass numbers and Booleans as defaults; these arrive as text such as
    ''' "16" or "True", and the caller converts the result back.
    ''' </summary>
    Public Function ReadIni(IniFileName As String, Section As String, ParamName As String,
       ParamDefault As String) As String

        ' The API fills the 1024-character buffer, copies at most 1023 characters and returns how
        ' many it copied. Left$ keeps exactly those and drops the space padding, so a longer
        ' stored value comes back cut short.
        Dim Result As Long, Temp As String = Space$(1024)
        Result = GetPrivateProfileString(Section, ParamName, ParamDefault, Temp, Len(Temp), IniFileName)
        ReadIni = Left$(Temp, Result)
    End Function

    Public Function GetFileVersionInfo(filename As String) As Version
        Return Version.Parse(FileVersionInfo.GetVersionInfo(filename).FileVersion)
    End Function

    ''' <summary>
    ''' Stores each column's on-screen position under Poradi_column, keyed by the column index. For
    ''' example, 3=5 means the instrument column is shown sixth. Nacist_column_settingsINI_poradi
    ''' reads the same keys back.
    ''' </summary>
    Public Sub ulozeni_polohy_sloupcu()
        For i = 0 To Main.DataGridView1.Columns.Count - 1
            writeIni(aktualni_database_cesta & "/Database.od3", "Poradi_column", i, Main.DataGridView1.Columns(i).DisplayIndex)
        Next
    End Sub

    Public Sub Nacist_column_settingsINI_zobrazeni()

        ' The sentinel "A" differs from the "True"/"False" text that writeIni stores, so this
        ' branch runs only when Interface has no Poznamka_column key. It then seeds that key and
        ' its header from the Poznamka1_* keys, falling back to visible and the grid's current
        ' header. Later loads find the key and skip the branch.
        If ReadIni(aktualni_database_cesta & "/Database.od3", "Interface", sloupce_ini(23) & "_column", "A") = "A" Then
            writeIni(aktualni_database_cesta & "/Database.od3", "Interface", sloupce_ini(23) & "_column", ReadIni(aktualni_database_cesta & "/Database.od3", "Interface", sloupce_ini(23) & "1_column", True))
            writeIni(aktualni_database_cesta & "/Database.od3", "Interface", sloupce_ini(23) & "_column_nazev", ReadIni(aktualni_database_cesta & "/Database.od3", "Interface", sloupce_ini(23) & "1_column_nazev", Main.DataGridView1.Columns(23).HeaderText))
        End If

        For i = 0 To sloupce_ini.Length - 1
            If i = 32 Or i = 35 Then
            Else
                ' A missing key keeps the column visible and keeps its designer header. The loop
                ' covers indexes 0 to 36 but leaves out 32 and 35, the "na" entries.
                Main.DataGridView1.Columns(i).Visible = CBool(ReadIni(aktualni_database_cesta & "/Database.od3", "Interface", sloupce_ini(i) & "_column", True))
                Main.DataGridView1.Columns(i).HeaderText = ReadIni(aktualni_database_cesta & "/Database.od3", "Interface", sloupce_ini(i) & "_column_nazev", Main.DataGridView1.Columns(i).HeaderText)
            End If
        Next

        'sloupec scripty
        Skripty_po_nacteni_db()

        'sloupec buysell
        Main.BuySell_column.Visible = CBool(ReadIni(aktualni_database_cesta & "/Database.od3", "Interface", "Typpokynu_column", True))

        'sloupec vlajka
        Main.Flag_Column.Visible = CBool(ReadIni(aktualni_database_cesta & "/Database.od3", "Interface", "Instrument_column", True))

        'zarovnani vsech sloupectu do sredu
        For i = 0 To Main.DataGridView1.Columns.Count - 1
            ' Stored values are DataGridViewContentAlignment numbers per column index. The default
            ' 16 is MiddleLeft, whereas MiddleCenter would be 32.
            Main.DataGridView1.Columns(i).DefaultCellStyle.Alignment = ReadIni(aktualni_database_cesta & "/Database.od3", "Zarovnani_column", i, 16)
        Next

        Dim PageToolStripItem As ToolStripMenuItem
        ' The filter menu is rebuilt from scratch each time, so it follows the columns just shown
        ' or hidden and their current headers.
        Main.FiltrToolStripMenuItem.DropDownItems.Clear()

        PageToolStripItem = New ToolStripMenuItem
        ' The "Vše" item comes first, already checked, with Tag -1. Checking any item copies its
        ' Tag to sloupec_cislo through FiltrToolstrip_checkedchanged.
        PageToolStripItem.Name = "ToolStripMenuItem _filtrovat_" & "-1"
        PageToolStripItem.Tag = -1
        PageToolStripItem.CheckOnClick = True
        PageToolStripItem.Checked = True
        PageToolStripItem.Text = "Vše"
        Main.FiltrToolStripMenuItem.DropDownItems.Add(PageToolStripItem)

        AddHandler PageToolStripItem.CheckedChanged, AddressOf FiltrToolstrip_checkedchanged

        For i = 0 To Main.DataGridView1.Columns.Count - 1
            ' Traced per index, the Xor chain is False for 1, 2, 30, 32 and 35 and True for every
            ' other index. For 2 it evaluates True Xor True Xor False..., which is False; for 30
            ' it is True Xor False Xor True, also False. Those columns never get a filter item,
            ' and of the rest only the visible ones do.
            If i <> 1 Xor i = 2 Xor i = 30 Xor i = 32 Xor i = 35 Then
                If Main.DataGridView1.Columns(i).Visible = True Then
                    PageToolStripItem = New ToolStripMenuItem
                    PageToolStripItem.Name = "ToolStripMenuItem _filtrovat_" & i
                    PageToolStripItem.Tag = i
                    PageToolStripItem.CheckOnClick = True
                    PageToolStripItem.Text = Main.DataGridView1.Columns(i).HeaderText
                    Main.FiltrToolStripMenuItem.DropDownItems.Add(PageToolStripItem)
                    AddHandler PageToolStripItem.CheckedChanged, AddressOf FiltrToolstrip_checkedchanged
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Makes the filter menu behave like radio buttons: when an item becomes checked, its Tag goes
    ''' to sloupec_cislo and every other menu item is unchecked. Each of those unchecks raises this
    ''' handler again with Checked False, which does nothing. Clicking the checked item unchecks it,
    ''' which leaves no item checked and sloupec_cislo unchanged.
    ''' </summary>
    Public Sub FiltrToolstrip_checkedchanged(sender As System.Object, e As System.EventArgs)
        Dim MenuItem = DirectCast(sender, ToolStripMenuItem)
        If MenuItem.Checked Then
            sloupec_cislo = MenuItem.Tag
            For Each item In Main.FiltrToolStripMenuItem.DropDownItems
                If TypeOf item Is ToolStripMenuItem Then
                    ' Tags are boxed Integers, compared here by value through late binding.
                    If DirectCast(item, ToolStripMenuItem).Tag = MenuItem.Tag Then
                    Else
                        DirectCast(item, ToolStripMenuItem).Checked = False
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' The stored value is the status area's height, measured from the bottom. With a container 400
    ''' high and the default 55, the splitter sits at 345. If the text is not a number or the
    ''' resulting distance is out of range, the Catch places the splitter 55 from the top instead.
    ''' </summary>
    Public Sub Nacist_stavovy_radek()
        Try
            Main.SplitContainer1.SplitterDistance = Main.SplitContainer1.Height - CDbl(ReadIni(aktualni_database_cesta & "/Database.od3", "Settings", "Stavovy_radek_Splitter", 55))
        Catch
            Main.SplitContainer1.SplitterDistance = 55
        End Try

        ' The labels are placed in the order of their stored positions, so each move leaves the ones
        ' already placed above it where they are.
        For Each ovladac As Control In Main.FlowLayoutPanel1.Controls.Cast(Of Control).OrderBy(Function(c) CInt(ReadIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", c.Name, Main.FlowLayoutPanel1.Controls.GetChildIndex(c)))).ToList
            ' Reads the same key as the sort above, with the label's current child index as the
            ' default, so a label with no stored position keeps where it is.
            Dim ControlIndex As Integer = ReadIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", ovladac.Name, Main.FlowLayoutPanel1.Controls.GetChildIndex(ovladac))
            Main.FlowLayoutPanel1.Controls.SetChildIndex(ovladac, ControlIndex)
            ' Each label also has a _visible key; a missing key means the label is shown.
            ovladac.Visible = CBool(ReadIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", ovladac.Name & "_visible", True))
        Next

        ' The clock and battery timers are switched by the same keys that show those two labels.
        Main.Timer_cas.Enabled = CBool(ReadIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_cas_visible", True))
        Main.Timer_stavbaterie.Enabled = CBool(ReadIni(aktualni_database_cesta & "/Database.od3", "Stavovy_radek", "ToolStripStatusLabel_stavbaterie_visible", True))
    End Sub

    Public Sub Nacist_column_settingsINI_poradi()
        ' The columns are placed in the order of their stored positions, so each move leaves the
        ' ones already placed before it where they are.
        For Each sloupec As DataGridViewColumn In Main.DataGridView1.Columns.Cast(Of DataGridViewColumn).OrderBy(Function(c) CInt(ReadIni(aktualni_database_cesta & "/Database.od3", "Poradi_column", c.Index, c.Index))).ToList
            ' Reads what ulozeni_polohy_sloupcu wrote. A column without a key keeps its own index
            ' as its position.
            sloupec.DisplayIndex = CInt(ReadIni(aktualni_database_cesta & "/Database.od3", "Poradi_column", sloupec.Index, sloupec.Index))
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds DataGridView1 from Database.od3 and then recomputes the statistics. Each row keeps
    ''' its record number in column 0, so records with a Delete value other than 0 leave gaps in the
    ''' IDs shown. Columns 1 and 2 start as empty text.
    ''' </summary>
    Public Sub Main_loading(ProgressBarToUse As ToolStripProgressBar)
        With ProgressBarToUse
            .Value = 5
        End With

        Main.DataGridView1.Rows.Clear()

        ' The number of record sections to scan. With no ID key the loop still reads section "1";
        ' since its Delete default is "0", a row of empty values with ID 1 is added.
        Dim delkaCyklu As Double = CDbl(ReadIni(aktualni_database_cesta & "\Database.od3", "Settings", "ID", "1")) '0% 

        For i As Double = 1 To delkaCyklu Step 1
            ' Delete decides which grid a record belongs to: 0 or missing here, 1 in Kos_loading.
            ' CDbl throws on text that is not a number.
            If CDbl(ReadIni(aktualni_database_cesta & "\Database.od3", CStr(i), "Delete", "0")) = 0 Then
                ' Values go in column order. Link defaults to "Vložit", so its cell always has
                ' text, and columns 32 and 35 receive Nothing. The "\" and "/" spellings of the
                ' path reach the same file.
                Main.DataGridView1.Rows.Add(i, "", "", ReadIni(aktualni_database_cesta & "\Database.od3", CStr(i), "Instrument", ""), ReadIni(aktualni_database_cesta & "\Database.od3", CStr(i), "TF", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Typpokynu", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Caszadaniprikazu", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Cenaprikazu", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "SL", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "TP", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "RRR", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Casotevreni", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Cenaotevreni", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Casuzavreni", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Cenauzavreni", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Lot", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Caszrusenipokynu", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Pips", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Komise", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Swap", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Zisk", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Vyslednyzisk", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Tag", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Poznamka", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Vlastni1", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Vlastni2", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Vlastni3", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Vlastni4", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Vlastni5", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Vlastni6", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Link", "Vložit"), ReadIni(aktualni_database_cesta & "\Database.od3", CStr(i), "Zhodnoceni", ""), Nothing, ReadIni(aktualni_database_cesta & "\Database.od3", CStr(i), "MFE", ""), ReadIni(aktualni_database_cesta & "\Database.od3", CStr(i), "MAE", ""), Nothing, ReadIni(aktualni_database_cesta & "\Database.od3", CStr(i), "RRRz", ""))
            Else
            End If
            ' Each step is reached only when i equals the rounded fraction, and Math.Round rounds
            ' halves to even. With 25 records the bar shows 10 at record 2 (2.5 rounds to 2), 30
            ' at record 8 (7.5 rounds to 8) and 100 at record 25. With very few records some steps
            ' coincide, and the earlier branch wins.
            If i = Math.Round(delkaCyklu * 0.1) Then
                ProgressBarToUse.Value = 10
            ElseIf i = Math.Round(delkaCyklu * 0.2) Then
                ProgressBarToUse.Value = 20
            ElseIf i = Math.Round(delkaCyklu * 0.3) Then
                ProgressBarToUse.Value = 30
            ElseIf i = Math.Round(delkaCyklu * 0.4) Then
                ProgressBarToUse.Value = 40
            ElseIf i = Math.Round(delkaCyklu * 0.5) Then
                ProgressBarToUse.Value = 50
            ElseIf i = Math.Round(delkaCyklu * 0.6) Then
                ProgressBarToUse.Value = 60
            ElseIf i = Math.Round(delkaCyklu * 0.7) Then
                ProgressBarToUse.Value = 70
            ElseIf i = Math.Round(delkaCyklu * 0.8) Then
                ProgressBarToUse.Value = 80
            ElseIf i = Math.Round(delkaCyklu * 0.9) Then
                ProgressBarToUse.Value = 90
            ElseIf i = delkaCyklu Then
                ProgressBarToUse.Value = 100
            End If
        Next
        ' Every row is visible right after the reload, so the statistics cover all records and
        ' Settings/Zustatek is written.
        main_barva_scitani_ceny()
        Try
            ' Scrolls to the newest row. With no rows the index is -1, the setter throws and the
            ' Catch ignores it.
            Main.DataGridView1.FirstDisplayedScrollingRowIndex = Main.DataGridView1.RowCount - 1
        Catch
        End Try
        ProgressBarToUse.Value = 0
        ' The parameter is ByVal, so this clears only the local reference; the caller's progress
        ' bar is untouched.
        ProgressBarToUse = Nothing
    End Sub

    ''' <summary>
    ''' Recomputes every statistic from the rows that are currently visible and writes the labels,
    ''' charts and instrument panel. With no row hidden, stores the balance in Settings/Zustatek. Columns
    ''' used: 3 instrument, 4 TF, 5 order type, 7 order price, 10 RRR, 12 open price, 15 lot, 16
    ''' cancel time, 18 commission, 19 swap, 21 result, 33 MFE, 34 MAE, 36 RRRz.
    ''' </summary>
    Public Sub main_barva_scitani_ceny()
        'zjisteni kolik je jakych obchodu do statistik
        Dim obchody_celkove_ziskove_RRR As Integer = 0
        ' Sum and count of positive RRR values only, which give PrumerneRRR, whereas scitani_rrr
        ' sums every trade's RRR. The RRRz pair below works the same way for column 36.
        Dim obchody_celkoveRRR As Double = 0
        Dim obchody_celkove_ziskove_RRRz As Integer = 0
        Dim obchody_celkoveRRRz As Double = 0
        Dim pocet_vyberu As Double = 0
        Dim pocet_vkladu As Double = 0
        Dim vysledek_obchodu As Double = 0
        Dim vysledek_obchodu_text As String = ""
        Dim lot As Double = 0
        Dim MFE_FLOAT As Double = 0
        Dim MFE_scitani As Double = 0
        Dim MFE_pocet_obchodu As Double = 0
        Dim MAE_FLOAT As Double = 0
        Dim MAE_scitani As Double = 0
        Dim MAE_pocet_obchodu As Double = 0
        Dim vstupni_cena As Double = 0
        ' The excursion statistics are gathered only while the MFE and MAE columns (33, 34) are
        ' visible.
        Dim MFE_zobrazeno As Boolean = Main.DataGridView1.Columns(33).Visible
        Dim MAE_zobrazeno As Boolean = Main.DataGridView1.Columns(34).Visible
        Dim TF_do_statistik As String
        ' Streak trackers. DDI and DUI count the current run of losses and of wins, and DD and
        ' DD_zisk sum those runs. DDztrata and DUzisk keep the longest runs, and DU and DU_zisk
        ' keep the sums recorded for them.
        Dim DDI As Integer = 0
        Dim DDztrata As Integer = 0
        Dim DD_aktualni As Double = 0
        Dim DUI As Integer = 0
        Dim DUzisk As Integer = 0
        Dim DU_aktualni As Double = 0
        Dim DD As Double = 0
        Dim DU As Double = 0
        Dim DD_zisk As Double = 0
        Dim DU_zisk As Double = 0

        ziskove_obchody = 0
        ztratove_obchody = 0
        zrusene_prikazy = 0
        scitani_ceny = 0
        scitani_ceny2 = 0
        nejvetsi_zisk = 0
        nejvetsi_zisk_vysledek = 0
        nejvetsi_lot = 0
        nejvetsi_lot_vysledek = 0
        ' Seeds for the minimums: any positive lot below 10000 and any positive MFE below 9999999
        ' replaces them. With no qualifying value, the *_vysledek fields stay 0 for the labels.
        nejmensi_lot = 10000
        nejmensi_lot_vysledek = 0
        nejvetsi_ztrata = 0
        nejvetsi_ztrata_vysledek = 0
        soucet_vkladu_a_vyberu = 0
        celkove_vkladu = 0
        celkove_vyberu = 0
        nejmensi_MFE = 9999999
        nejmensi_MFE_vysledek = 0
        nejvetsi_MFE = 0
        nejvetsi_MFE_vysledek = 0
        ' MAE values are made negative, so the "smallest" MAE is the one nearest zero. That
        ' tracker starts far below any expected value and rises, while nejvetsi_MAE starts at 0
        ' and falls to the most negative value.
        nejmensi_MAE = -9999999
        nejmensi_MAE_vysledek = 0
        nejvetsi_MAE = 0
        nejvetsi_MAE_vysledek = 0
        naklady_scitani_komise = 0
        naklady_hodnota_komise = 0
        naklady_scitani_swap = 0
        naklady_hodnota_swap = 0
        obchody_be = 0
        scitani_rrr = 0
        scitani_rrrz = 0
        soucetLot = 0
        PocetLot = 0
        ReDim Sell_obchody(1)
        ReDim Buy_obchody(1)
        ' Assigning 0 to these String fields stores "0", the leading element that Median skips.
        MFE_median = 0
        MAE_median = 0
        LOT_median = 0
        RRR_median = 0
        RRRz_median = 0
        Main.Label_medianmfe.Text = "Medián MFE:"
        Main.Label_medianmae.Text = "Medián MAE:"
        Main.Label_statistiky_medianmfe.Text = "Medián MFE:"
        Main.Label_statistiky_medianmae.Text = "Medián MAE:"

        ' One slot per grid row, filled at the row's own index only for visible trades that have
        ' an instrument. Hidden rows, deposits, withdrawals and rows without an instrument leave
        ' Nothing and 0. The instrument panel below groups these slots.
        Dim buf_instrumenty_array(Main.DataGridView1.Rows.Count - 1) As String
        Dim buf_zisky_array(Main.DataGridView1.Rows.Count - 1) As Double


        For RamecCyklu As Integer = 0 To kolik_casovych_ramcu_pole.Length - 1 Step 1 'nulovani casovych ramcu
            kolik_casovych_ramcu_pole(RamecCyklu) = 0
        Next
        ' Starts at -1 and gains 1 per visible row, deposits and withdrawals included, so 10
        ' visible rows give 9. The averages, the buy share and the "Počet obchodů" labels use this
        ' count.
        pocet_polozek = -1
        ' The combo box is refilled on each run: "Vše" first, then the sorted instruments found
        ' below.
        Main.ComboBox_instrumenty.Items.Clear()
        Main.ComboBox_instrumenty.Items.Add("Vše")
        Main.Chart_equity.Series(0).Points.Clear()
        Main.Chart_statistiky_equity.Series(0).Points.Clear()
        Main.Chart_casoveramce.Series(0).Points.Clear()
        Main.Chart_instrumenty.Series(0).Points.Clear()
        Main.Chart_statistiky_buysell.Series(0).Points.Clear()
        Main.Chart_statistiky_rrr.Series(0).Points.Clear()
        Main.Chart_statistiky_casoveramce.Series(0).Points.Clear()
        Main.DataGridView_statistiky.Rows.Clear()

        Dim posledni_radek As Integer = Main.DataGridView1.Rows.Count - 1
        For i As Integer = 0 To posledni_radek Step 1

            ' Only visible rows count, which is how a search or filter narrows every statistic.
            If Main.DataGridView1.Rows.Item(i).Visible = True Then
                ' Val reads only "." as the decimal point, independent of culture, and stops at
                ' the first character it cannot use. Replacing "," first turns "-12,50" into
                ' -12.5, and empty text gives 0. vysledek_obchodu_text keeps the raw text for the
                ' comparisons further down.
                vysledek_obchodu = Val(Replace(Main.DataGridView1.Rows(i).Cells(21).Value, ",", "."))
                vysledek_obchodu_text = CStr(Main.DataGridView1.Rows(i).Cells(21).Value)
                lot = Val(Replace(Main.DataGridView1.Rows(i).Cells(15).Value, ",", "."))
                ' The entry price is the open price (column 12), or the order price (column 7)
                ' when the open price is empty.
                If Main.DataGridView1.Rows.Item(i).Cells(12).Value = Nothing Then
                    vstupni_cena = Val(Replace(Main.DataGridView1.Rows(i).Cells(7).Value, ",", "."))
                Else
                    vstupni_cena = Val(Replace(Main.DataGridView1.Rows(i).Cells(12).Value, ",", "."))
                End If

                Dim text As String = CStr(Main.DataGridView1.Rows(i).Cells(5).Value)
                TF_do_statistik = CStr(Main.DataGridView1.Rows(i).Cells(4).Value) 'zjisteni kolik je jakych obchodu do statistik
                ' Maps the time-frame text to its counter, following the order of kolik_TF at the
                ' chart loop. So "1 H" goes to slot 8, and an unknown text such as "2 H" is not
                ' counted.
                Select Case TF_do_statistik
                    Case "1 M"
                        kolik_casovych_ramcu_pole(2) += 1
                    Case "5 M"
                        kolik_casovych_ramcu_pole(4) += 1
                    Case "15 M"
                        kolik_casovych_ramcu_pole(5) += 1
                    Case "30 M"
                        kolik_casovych_ramcu_pole(6) += 1
                    Case "1 H"
                        kolik_casovych_ramcu_pole(8) += 1
                    Case "4 H"
                        kolik_casovych_ramcu_pole(9) += 1
                    Case "1 D"
                        kolik_casovych_ramcu_pole(12) += 1
                    Case "1 W"
                        kolik_casovych_ramcu_pole(13) += 1
                    Case "1 MN"
                        kolik_casovych_ramcu_pole(14) += 1
                    Case "30 S"
                        kolik_casovych_ramcu_pole(1) += 1
                    Case "5 H"
                        kolik_casovych_ramcu_pole(10) += 1
                    Case "6 H"
                        kolik_casovych_ramcu_pole(11) += 1
                    Case "3 M"
                        kolik_casovych_ramcu_pole(3) += 1
                    Case "45 M"
                        kolik_casovych_ramcu_pole(7) += 1
                End Select 'konec zjisteni kolik je jakych obchodu do statistik

                Try
                    ' Order types beginning with "B" count as buy and those beginning with "S" as
                    ' sell; other types, including "Výběr" and "Vklad", fall in neither. A Nothing
                    ' text makes StartsWith throw, and the Catch then skips only this tally.
                    If text.StartsWith("B") Then
                        Buy_obchody(0) += 1
                        Buy_obchody(1) += vysledek_obchodu
                    ElseIf text.StartsWith("S") Then
                        Sell_obchody(0) += 1
                        Sell_obchody(1) += vysledek_obchodu
                    End If
                Catch
                End Try

                If MFE_zobrazeno = True Then
                    If Main.DataGridView1.Rows(i).Cells(33).Value <> "" Then
                        ' MFE is the absolute distance between the entry price and the MFE price.
                        ' Entry 1.1000 and MFE 1.1050 give 0.005, for a buy or a sell alike. Only
                        ' non-empty MFE cells are counted.
                        MFE_FLOAT = vstupni_cena - Val(Replace(Main.DataGridView1.Rows.Item(i).Cells(33).Value, ",", ".")) 'odecteni floatu
                        MFE_FLOAT = Math.Abs(MFE_FLOAT)
                        MFE_pocet_obchodu += 1
                        MFE_scitani += MFE_FLOAT
                        MFE_median = MFE_median & "|" & CStr(MFE_FLOAT)
                        If MFE_FLOAT > nejvetsi_MFE Then
                            nejvetsi_MFE_vysledek = MFE_FLOAT
                            nejvetsi_MFE = MFE_FLOAT
                        End If

                        ' A zero distance counts toward the average and the median but never
                        ' becomes the smallest MFE.
                        If MFE_FLOAT < nejmensi_MFE And MFE_FLOAT > 0 Then
                            nejmensi_MFE_vysledek = MFE_FLOAT
                            nejmensi_MFE = MFE_FLOAT
                        End If
                    End If
                End If

                If MAE_zobrazeno = True Then
                    If Main.DataGridView1.Rows(i).Cells(34).Value <> "" Then
                        MAE_FLOAT = vstupni_cena - Val(Replace(Main.DataGridView1.Rows.Item(i).Cells(34).Value, ",", ".")) 'odecteni floatu
                        ' MAE is stored negative: entry 1.1000 and MAE 1.0980 give -0.002,
                        ' whichever side the trade was on. nejvetsi_MAE keeps the most negative
                        ' value, and nejmensi_MAE keeps the one nearest zero, excluding 0.
                        MAE_FLOAT = Math.Abs(MAE_FLOAT) * -1
                        MAE_pocet_obchodu += 1
                        MAE_scitani += MAE_FLOAT
                        MAE_median = MAE_median & "|" & CStr(MAE_FLOAT)
                        If MAE_FLOAT < nejvetsi_MAE Then
                            nejvetsi_MAE_vysledek = MAE_FLOAT
                            nejvetsi_MAE = MAE_FLOAT
                        End If

                        If MAE_FLOAT > nejmensi_MAE And MAE_FLOAT < 0 Then
                            nejmensi_MAE_vysledek = MAE_FLOAT
                            nejmensi_MAE = MAE_FLOAT
                        End If
                    End If
                End If

                ' Lots enter the median list only when positive, so empty lot cells do not pull
                ' the median towards 0.
                If lot > 0 And lot <> 0 Then LOT_median = LOT_median & "|" & CStr(lot)

                ' Deposits ("Vklad") and withdrawals ("Výběr") are only counted and summed here.
                ' They stay out of the win/loss counts, RRR, lots, extremes, equity curve and
                ' instrument panel, but their commission and swap are still added below.
                If text = "Výběr" Then 'scitani celkovych vyberu
                    pocet_vyberu += 1
                    celkove_vyberu += vysledek_obchodu
                ElseIf text = "Vklad" Then 'scitani celkovych vkladu
                    pocet_vkladu += 1
                    celkove_vkladu += vysledek_obchodu
                Else

                    ' scitani_rrr and scitani_rrrz sum every trade's value, negatives and zeros
                    ' included. The median lists take each value too, with an empty cell becoming
                    ' 0.
                    scitani_rrr += Val(Replace(Main.DataGridView1.Rows(i).Cells(10).Value, ",", "."))
                    scitani_rrrz += Val(Replace(Main.DataGridView1.Rows(i).Cells(36).Value, ",", "."))
                    RRR_median = RRR_median & "|" & Val(Replace(Main.DataGridView1.Rows.Item(i).Cells(10).Value, ",", "."))
                    RRRz_median = RRRz_median & "|" & Val(Replace(Main.DataGridView1.Rows.Item(i).Cells(36).Value, ",", "."))

                    soucetLot += lot
                    If lot > 0 Then PocetLot += 1
                    ' Only positive RRR enters the average. For example, cells 2, -1 and 3 give a
                    ' sum of 4 in scitani_rrr but an average of (2 + 3) / 2 = 2.5.
                    If Val(Replace(Main.DataGridView1.Rows(i).Cells(10).Value, ",", ".")) <= 0 Then
                    Else 'vypocet hodnoty RRR
                        obchody_celkoveRRR = obchody_celkoveRRR + Val(Replace(Main.DataGridView1.Rows(i).Cells(10).Value, ",", "."))
                        obchody_celkove_ziskove_RRR += 1
                    End If

                    If Val(Replace(Main.DataGridView1.Rows(i).Cells(36).Value, ",", ".")) <= 0 Then
                    Else 'vypocet hodnoty RRRz
                        obchody_celkoveRRRz = obchody_celkoveRRRz + Val(Replace(Main.DataGridView1.Rows(i).Cells(36).Value, ",", "."))
                        obchody_celkove_ziskove_RRRz += 1
                    End If

                    If Main.DataGridView1.Rows(i).Cells(3).Value = Nothing Then
                    Else
                        ' Instrument names are upper-cased, so spellings that differ only in case
                        ' are grouped together in the panel.
                        buf_instrumenty_array(i) = UCase(Main.DataGridView1.Rows(i).Cells(3).Value) 'zjisteni instrumentu
                        buf_zisky_array(i) = vysledek_obchodu
                    End If

                    ' The result is compared with "0" as text, not as a number. A result beginning
                    ' with a digit 1 to 9, such as "12,5", counts as above zero. "0" itself and an
                    ' empty cell take neither branch, so they change no win, loss or streak count
                    ' but still move the equity curve.
                    If vysledek_obchodu_text > "0" Then 'zjisteni vysledek
                        ' Here the text is compared with the Double band limits, which converts it
                        ' to a number in the current culture. With the option on and a band of
                        ' -50..50, a result of "30" is counted in obchody_be instead of
                        ' ziskove_obchody, but it still updates nejvetsi_zisk and the win streak.
                        If nezahrnovat_neziskove = True And vysledek_obchodu_text >= nezahrnovat_neziskove_minus And vysledek_obchodu_text <= nezahrnovat_neziskove_plus Then
                            obchody_be += 1
                        Else
                            ziskove_obchody = ziskove_obchody + 1
                        End If 'konec zjisteni vysledek

                        If vysledek_obchodu > nejvetsi_zisk Then 'zjisteni nejvetsiho zisku
                            nejvetsi_zisk_vysledek = vysledek_obchodu
                            nejvetsi_zisk = vysledek_obchodu
                        End If
                        ' A win ends the current loss run: DDI, DD and DD_aktualni go back to 0,
                        ' while the win count DUI and its sum DD_zisk grow.
                        DDI = 0
                        DD = 0
                        DD_aktualni = 0
                        DUI += 1
                        DD_zisk = DD_zisk + vysledek_obchodu 'hodnota zisku pro zisk obchodu
                    ElseIf vysledek_obchodu_text < "0" And vysledek_obchodu_text <> "" Then 'zjisteni vysledek
                        If nezahrnovat_neziskove = True And vysledek_obchodu_text >= nezahrnovat_neziskove_minus And vysledek_obchodu_text <= nezahrnovat_neziskove_plus Then
                            obchody_be += 1
                        Else
                            ztratove_obchody = ztratove_obchody + 1
                        End If 'konec zjisteni vysledek

                        If vysledek_obchodu < nejvetsi_ztrata Then 'zjisteni nejvetsiho zisku
                            nejvetsi_ztrata_vysledek = vysledek_obchodu
                            nejvetsi_ztrata = vysledek_obchodu
                        End If

                        ' A loss mirrors this: the loss run grows in DDI and DD, and the win run
                        ' and its sums reset.
                        DDI += 1
                        DD = DD + vysledek_obchodu
                        DUI = 0
                        DD_zisk = 0
                        DU_aktualni = 0

                    End If

                    If lot > nejvetsi_lot Then 'zjisteni nejvetsiho zisku
                        nejvetsi_lot_vysledek = lot
                        nejvetsi_lot = lot
                    End If

                    If lot < nejmensi_lot And lot > 0 Then 'zjisteni nejvetsiho zisku
                        nejmensi_lot_vysledek = lot
                        nejmensi_lot = lot
                    End If

                    ' Worked example for results -10, -20, +5, -40. After the second row, the
                    ' longest loss run DDztrata is 2 and DU holds -30. The +5 makes DUzisk 1 and
                    ' DU_zisk 5. The final -40 starts a run of 1, shorter than 2, so DU stays -30.
                    ' A later run of equal length can replace DU only if its sum is more negative.
                    If DDztrata > DDI Then
                    Else
                        DDztrata = DDI
                        DD_aktualni = DD
                        If DD_aktualni < DU Then
                            DU = DD_aktualni
                        End If
                    End If

                    ' The win side keeps DUzisk as the longest win run, and DU_zisk as the largest
                    ' sum a run reached while matching or beating that length.
                    If DUzisk > DUI Then
                    Else
                        DUzisk = DUI
                        DU_aktualni = DD_zisk
                        If DU_zisk < DU_aktualni Then
                            DU_zisk = DU_aktualni
                        End If
                    End If

                    ' Each trade, cancelled orders included, adds one equity point with the
                    ' running total rounded to two places. For example, results -20 and +10 give
                    ' points -20 and -10.
                    scitani_ceny = scitani_ceny + vysledek_obchodu
                    Main.Chart_equity.Series(0).Points.AddY(Math.Round(scitani_ceny, 2))
                    Main.Chart_statistiky_equity.Series(0).Points.AddY(Math.Round(scitani_ceny, 2))
                    Dim posledni_bod As Integer = Main.Chart_equity.Series(0).Points.Count - 1
                    ' The point's colour follows the sign of the running total, not of the single
                    ' trade. In the example above, the -10 point is drawn in color_ztratovyobchod
                    ' even though its own trade gained 10.
                    If scitani_ceny >= 0 Then
                        Main.Chart_equity.Series(0).Points.Item(posledni_bod).Color = color_ziskovyobchod
                        Main.Chart_statistiky_equity.Series(0).Points.Item(posledni_bod).Color = color_ziskovyobchod
                    ElseIf scitani_ceny < 0 Then
                        Main.Chart_equity.Series(0).Points.Item(posledni_bod).Color = color_ztratovyobchod
                        Main.Chart_statistiky_equity.Series(0).Points.Item(posledni_bod).Color = color_ztratovyobchod
                    End If

                    Try
                        ' Only non-empty RRRz cells become points on the RRR chart; the Catch
                        ' drops a point that cannot be added.
                        If Not Main.DataGridView1.Rows(i).Cells(36).Value = "" Then
                            Main.Chart_statistiky_rrr.Series(0).Points.AddY(Math.Round(Val(Replace(Main.DataGridView1.Rows(i).Cells(36).Value, ",", ".")), 2))
                        End If
                    Catch
                    End Try

                    Dim cas_zruseni As String = Main.DataGridView1.Rows(i).Cells(16).Value

                    ' A trade with any cancel time counts as a cancelled order. It stays in the
                    ' sums above, and the average-cost labels later divide by pocet_polozek minus
                    ' this count.
                    If cas_zruseni <> "" Then
                        zrusene_prikazy += 1
                    End If
                End If

                ' Commission and swap are summed for every visible row, deposits and withdrawals
                ' included.
                naklady_scitani_komise += Val(Replace(Main.DataGridView1.Rows(i).Cells(18).Value, ",", ".")) 'scitani komise
                naklady_scitani_swap += Val(Replace(Main.DataGridView1.Rows(i).Cells(19).Value, ",", ".")) 'scitani swapu

                pocet_polozek += 1 'zjisteni poctu vsech obchodu

            Else
            End If

        Next

        'zjisteni casovych ramcu
        'naplneni charts casovych ramcu do statistik
        Dim kolik_TF() As String = {"", "30 S", "1 M", "3 M", "5 M", "15 M", "30 M", "45 M", "1 H", "4 H", "5 H", "6 H", "1 D", "1 W", "1 MN"}
        ' Slot 0 has no label and is skipped, and time frames with no trades get no slice. Labels
        ' read like "1 H (12)".
        For u = 1 To kolik_TF.Length - 1
            If kolik_casovych_ramcu_pole(u) > 0 Then
                Main.Chart_casoveramce.Series(0).Points.AddXY(kolik_TF(u) & " (" & kolik_casovych_ramcu_pole(u) & ")", kolik_casovych_ramcu_pole(u))
                Main.Chart_statistiky_casoveramce.Series(0).Points.AddXY(kolik_TF(u) & " (" & kolik_casovych_ramcu_pole(u) & ")", kolik_casovych_ramcu_pole(u))
            End If
        Next
        'zjisteni casovych ramcu

        soucet_vkladu_a_vyberu = celkove_vkladu + celkove_vyberu
        ' Starting balance plus all deposit and withdrawal results as stored. For example, a start
        ' of 1000, deposits of 500 and withdrawals of -200 give 1300.
        Dim velikost_uctu As Double = puvodni_velikost_uctu + soucet_vkladu_a_vyberu

        'statistiky grid view
        PrumerneRRR = Math.Round(obchody_celkoveRRR / obchody_celkove_ziskove_RRR, 2)
        ' Like PrumerneRRR, this average covers positive values only. With none, the division is 0
        ' / 0 and the label shows NaN.
        PrumerneRRRz = Math.Round(obchody_celkoveRRRz / obchody_celkove_ziskove_RRRz, 2)
        ' Break-even trades are left out of both sides: 6 wins and 3 losses give 6 / 9 * 100 =
        ' 66.7 %, whatever the number of BE trades.
        procentoziskovychobchodu = Math.Round((ziskove_obchody / (ziskove_obchody + ztratove_obchody)) * 100, 1)
        ' The whole trade sum, including break-even and zero results, is divided by wins plus
        ' losses only. For example, a sum of 300 over 6 wins and 3 losses, plus 2 BE trades, gives
        ' 33.33.
        prumerny_zisk = Math.Round(scitani_ceny / (ziskove_obchody + ztratove_obchody), 2)
        ' velikost_uctu is the starting balance with the deposit and withdrawal totals added above.
        stav_uctu = Math.Round(scitani_ceny, 2) + velikost_uctu
        ' zisk is the trade sum alone, rounded to two places. With a start of 1000, deposits of
        ' 500, withdrawals of -200 and trades summing to 150.256, stav_uctu is 150.26 + 1300 =
        ' 1450.26.
        zisk = Math.Round(scitani_ceny, 2)
        'statistiky grid view

        Dim mena_hodnota As String = funkce_obj.Mena_value(Nothing)

        ' Written only when no row is hidden, so a search or filter does not store the sum of
        ' the rows it shows.
        If Main.DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Visible) = Main.DataGridView1.Rows.Count Then writeIni(aktualni_database_cesta & "\Database.od3", "Settings", "Zustatek", stav_uctu)

        'naplneni main tab control 1 hlavni
        Main.Label_zisk.Text = "Celkový zisk + swap + komise: " & zisk & " " & mena_hodnota
        ' Amounts on these labels carry the text from funkce_obj.Mena_value, while the status-bar
        ' labels use the mena field directly.
        Main.Label_komise.Text = "Celková komise: " & naklady_scitani_komise & " " & mena_hodnota
        Main.Label_swap.Text = "Celkový swap: " & naklady_scitani_swap & " " & mena_hodnota
        Main.Label_swapkomise.Text = "Celkový swap + komise: " & naklady_scitani_komise + naklady_scitani_swap & " " & mena_hodnota
        ' Average costs divide by pocet_polozek minus cancelled orders. For example, commission 60
        ' over 11 visible rows (pocet_polozek 10) with 2 cancelled gives 60 / 8 = 7.5.
        Main.Label_komise_p.Text = "Průměrná komise: " & Math.Round(naklady_scitani_komise / (pocet_polozek - zrusene_prikazy), 2) & " " & mena_hodnota
        Main.Label_swap_p.Text = "Průměrný swap: " & Math.Round(naklady_scitani_swap / (pocet_polozek - zrusene_prikazy), 2) & " " & mena_hodnota
        Main.Label_swapkomise_p.Text = "Průměrný swap + komise: " & Math.Round(((naklady_scitani_komise + naklady_scitani_swap) / (pocet_polozek - zrusene_prikazy)), 2) & " " & mena_hodnota
        Main.Label_zisk_v_hrubim.Text = "Celkový zisk (bez nákladů): " & Math.Round(zisk - naklady_scitani_komise - naklady_scitani_swap, 2) & " " & mena_hodnota
        ' Costs as a percentage of zisk minus both costs. With zisk 1000, commission 40 and swap
        ' 10, this is 50 / 950 * 100 = 5.26 %. The stored signs of commission and swap carry
        ' straight into the result.
        Main.Label_naklady.Text = "Náklady: " & Math.Round((((naklady_scitani_komise) + (naklady_scitani_swap)) / (zisk - naklady_scitani_komise - naklady_scitani_swap)) * 100, 2) & " %"

        'naplneni main tab control 3 statistiky
        Main.Label_statistiky_zisk2.Text = "Celkový zisk (včetně nákladů): " & zisk & " " & mena_hodnota
        Main.Label_statistiky_komise.Text = "Celková komise: " & naklady_scitani_komise & " " & mena_hodnota
        Main.Label_statistiky_swap.Text = "Celkový swap: " & naklady_scitani_swap & " " & mena_hodnota
        Main.Label_statistiky_swapkomise.Text = "Celkový swap + komise: " & naklady_scitani_komise + naklady_scitani_swap & " " & mena_hodnota
        Main.Label_statistiky_komise_p.Text = "Průměrná komise: " & Math.Round(naklady_scitani_komise / (pocet_polozek - zrusene_prikazy), 2) & " " & mena_hodnota
        Main.Label_statistiky_swap_p.Text = "Průměrný swap: " & Math.Round(naklady_scitani_swap / (pocet_polozek - zrusene_prikazy), 2) & " " & mena_hodnota
        Main.Label_statistiky_swapkomise_p.Text = "Průměrný swap + komise: " & Math.Round(((naklady_scitani_komise + naklady_scitani_swap) / (pocet_polozek - zrusene_prikazy)), 2) & " " & mena_hodnota
        Main.Label_statistiky_zisk_v_hrubim.Text = "Celkový zisk (bez nákladů): " & Math.Round(zisk - naklady_scitani_komise - naklady_scitani_swap, 2) & " " & mena_hodnota
        Main.Label_statistiky_naklady.Text = "Náklady: " & Math.Round((((naklady_scitani_komise) + (naklady_scitani_swap)) / (zisk - naklady_scitani_komise - naklady_scitani_swap)) * 100, 2) & " %"


        'naplneni statusstriplabel1
        Main.ToolStripStatusLabel_zhodnoceni.Text = "Zhodnocení: " & Math.Round(scitani_ceny / velikost_uctu * 100, 2) & " %"
        ' The deposit count shown is one more than the deposit rows counted, so 2 "Vklad" rows
        ' show 3. Zhodnocení divides the trade sum by velikost_uctu, so a starting balance and
        ' deposits totalling 0 give an infinite or NaN percentage.
        Main.ToolStripStatusLabel_pocetvkladu.Text = "Počet vkladů: " & pocet_vkladu + 1
        Main.ToolStripStatusLabel_pocetvyberu.Text = "Počet výběrů: " & pocet_vyberu
        Main.ToolStripStatusLabel_vklady.Text = "Vklady: " & celkove_vkladu & " " & mena
        Main.ToolStripStatusLabel_vybery.Text = "Výběry: " & celkove_vyberu & " " & mena
        Main.ToolStripStatusLabel_ziskoveobchody.Text = "Ziskové obchody: " & ziskove_obchody
        Main.ToolStripStatusLabel_ztratoveobchody.Text = "Ztrátové obchody: " & ztratove_obchody
        Main.ToolStripStatusLabel_obchodybe.Text = "Obchody BE: " & obchody_be
        Main.ToolStripStatusLabel_stornovaneobchody.Text = "Zrušené pokyny: " & zrusene_prikazy
        Main.ToolStripStatusLabel_ziskovychobchodu.Text = "Úspěšnost: " & procentoziskovychobchodu & " %"
        Main.ToolStripStatusLabel_zisk.Text = "Zisk: " & zisk & " " & mena
        Main.ToolStripStatusLabel_stavuctu.Text = "Zůstatek: " & stav_uctu & " " & mena
        Main.ToolStripStatusLabel_pocetpolozek.Text = "Počet obchodů: " & pocet_polozek
        Main.ToolStripStatusLabel_prumernyzisk.Text = "Průměrný zisk: " & prumerny_zisk & " " & mena
        Main.ToolStripStatusLabel_nejvetsiziskovyobchod.Text = "Největší ziskový obchod: " & nejvetsi_zisk_vysledek & " " & mena
        Main.ToolStripStatusLabel_nejvetsiztratovyobchod.Text = "Největší ztrátový obchod: " & nejvetsi_ztrata_vysledek & " " & mena
        ' This status-bar text is reused verbatim for Label_prumerneRRRz.
        Main.ToolStripStatusLabel_prumerneRRR.Text = "Průměrné RRR (skutečné): " & PrumerneRRRz
        'naplneni statusstriplabel1

        'naplneni main tab control 1 hlavni
        Main.Label_prumerneRRR.Text = "Průměrné RRR (teoretické): " & PrumerneRRR
        Main.Label_celkoveRRR.Text = "Součet RRR (teoretické): " & Math.Round(scitani_rrr, 2)
        Main.Label_prumerneRRRz.Text = Main.ToolStripStatusLabel_prumerneRRR.Text
        Main.Label_celkoveRRRz.Text = "Součet RRR (skutečné): " & Math.Round(scitani_rrrz, 2)

        'naplneni main tab control 3 statistiky
        Main.Label_statistiky_prumerneRRR.Text = "Průměrné RRR (teoretické): " & PrumerneRRR
        Main.Label_statistiky_celkoveRRR.Text = "Součet RRR (teoretické): " & Math.Round(scitani_rrr, 2)
        Main.Label_statistiky_prumerneRRRz.Text = "Průměrné RRR (skutečné): " & PrumerneRRRz
        Main.Label_statistiky_celkoveRRRz.Text = "Součet RRR (skutečné): " & Math.Round(scitani_rrrz, 2)
        Main.Label_statistiky_zisk.Text = Main.ToolStripStatusLabel_zisk.Text
        Main.Label_statistiky_pocetobchodu.Text = "Počet obchodů: " & pocet_polozek
        Main.Label_statistiky_zhodnoceni.Text = Main.ToolStripStatusLabel_zhodnoceni.Text
        Main.Label_statistiky_nejvetsizisk.Text = "Největší zisk: " & nejvetsi_zisk_vysledek & " " & mena_hodnota
        Main.Label_statistiky_nejvetsiztrata.Text = "Největší ztráta: " & nejvetsi_ztrata_vysledek & " " & mena_hodnota
        Main.Label_statistiky_prumernyzisk.Text = "Průměrný zisk: " & prumerny_zisk & " " & mena_hodnota
        Main.Label_statistiky_uspesnost.Text = "Úspěšnost: " & procentoziskovychobchodu & " %"
        Main.Label_statistiky_stavuctu.Text = "Zůstatek: " & stav_uctu & " " & mena_hodnota
        ' The average lot divides the lot sum by the number of positive lots. For example, lots
        ' 0.1 and 0.3 plus an empty cell give 0.4 / 2 = 0.2.
        Main.Label_prumernylot.Text = "Průměrný lot: " & Math.Round(soucetLot / PocetLot, 2)
        Main.Label_celkovylot.Text = "Součet lotů: " & Math.Round(soucetLot, 2)
        Main.Label_statistiky_prumernylot.Text = Main.Label_prumernylot.Text
        Main.Label_statistiky_celkovylot.Text = Main.Label_celkovylot.Text
        Main.Label_statistiky_nejvetsilot.Text = "Největší lot: " & nejvetsi_lot_vysledek
        Main.Label_statistiky_nejmensilot.Text = "Nejmenší lot: " & nejmensi_lot_vysledek
        Main.Label_statistiky_nejvetsimfe.Text = "Největší MFE: " & Math.Round(nejvetsi_MFE_vysledek, 5)
        Main.Label_statistiky_nejmensimfe.Text = "Nejmenší MFE: " & Math.Round(nejmensi_MFE_vysledek, 5)
        Main.Label_statistiky_nejvetsimae.Text = "Největší MAE: " & Math.Round(nejvetsi_MAE_vysledek, 5)
        Main.Label_statistiky_nejmensimae.Text = "Nejmenší MAE: " & Math.Round(nejmensi_MAE_vysledek, 5)

        'buy a sell obchody
        Main.Label_sellobchody.Text = "▼ Sell obchody: " & Sell_obchody(0)
        Main.Label_buyobchody.Text = "▲ Buy obchody: " & Buy_obchody(0)
        Main.Label_statistiky_sellobchody.Text = Sell_obchody(0)
        Main.Label_statistiky_buyobchody.Text = Buy_obchody(0)
        Main.Label_statistiky_sell_zisk.Text = Sell_obchody(1) & " " & mena_hodnota
        Main.Label_statistiky_buy_zisk.Text = Buy_obchody(1) & " " & mena_hodnota
        ' The buy share is buy trades over pocet_polozek, which also counts deposits, withdrawals
        ' and rows of other types; the sell share is simply 100 minus it. With 3 buys and
        ' pocet_polozek 8, the labels read 37.5/62.5%.
        Dim PodilBuyObchodu_procenta As Double = Math.Round((Buy_obchody(0) / (pocet_polozek) * 100), 2)
        Main.Label_podilbuyobchodu.Text = "Podíl Buy/Sell obchodů: " & PodilBuyObchodu_procenta & "/" & 100 - PodilBuyObchodu_procenta & "%"
        Main.Label_podilbuyobchodu2.Text = PodilBuyObchodu_procenta & "%"
        Main.Label_podilsellobchodu2.Text = 100 - PodilBuyObchodu_procenta & "%"
        Main.Label_statistiky_podilbuyobchodu2.Text = PodilBuyObchodu_procenta & "%"
        Main.Label_statistiky_podilsellobchodu2.Text = 100 - PodilBuyObchodu_procenta & "%"
        Main.Chart_statistiky_buysell.Series(0).Points.AddXY(1, Buy_obchody(0))
        Main.Chart_statistiky_buysell.Series(0).Points.AddXY(2, Sell_obchody(0))

        ' With no MAE or MFE values counted, for example while those columns are hidden, the
        ' average is 0 / 0 and the label shows NaN. Median returns NaN in the same case.
        Main.Label_prumermae.Text = "Průměr MAE: " & Math.Round(MAE_scitani / MAE_pocet_obchodu, 5) & " pips"
        Main.Label_prumermfe.Text = "Průměr MFE: " & Math.Round(MFE_scitani / MFE_pocet_obchodu, 5) & " pips"
        Main.Label_statistiky_prumermae.Text = Main.Label_prumermae.Text
        Main.Label_statistiky_prumermfe.Text = Main.Label_prumermfe.Text
        Main.Label_medianmfe.Text = "Medián MFE: " & Median(MFE_median)
        Main.Label_medianmae.Text = "Medián MAE: " & Median(MAE_median)
        Main.Label_statistiky_medianmfe.Text = Main.Label_medianmfe.Text
        Main.Label_statistiky_medianmae.Text = Main.Label_medianmae.Text

        ' The DD labels show the longest loss run as a count and then its recorded sum DU. The DU
        ' labels show the longest win run and DU_zisk.
        Main.Label_statistiky_nejvetsiDD.Text = "Největší DD: " & DDztrata
        Main.Label_statistiky_nejvetsiDDztrata.Text = "Největší DD: " & Math.Round(DU, 2) & " " & mena_hodnota
        Main.Label_statistiky_nejvetsiDU.Text = "Největší DU: " & DUzisk
        Main.Label_statistiky_nejvetsiDUzisk.Text = "Největší DU: " & Math.Round(DU_zisk, 2) & " " & mena_hodnota

        'naplneni main tab control 5 statistiky
        Main.Chart_statistiky_equity.ChartAreas(0).AxisY.Title = mena
        Try
            ' The share is NaN when pocet_polozek is 0 and can fall outside 0..100. In those cases
            ' the bar throws and the Catch sets it to 0.
            Main.ProgressBar_podilbuy.Value = PodilBuyObchodu_procenta
        Catch
            Main.ProgressBar_podilbuy.Value = 0
        End Try

        ' Distinct keeps one Nothing for all the empty slots, and Array.Sort orders the names
        ' alphabetically with Nothing first.
        Dim uniqueArray As String() = buf_instrumenty_array.Distinct.ToArray
        Array.Sort(uniqueArray) 'serazeni instrumentu podle abecedu
        For i = 0 To uniqueArray.Count - 1 'jednotlive instrumenty
            If uniqueArray(i) = Nothing Then
            Else
                Main.ComboBox_instrumenty.Items.Add(uniqueArray(i)) 'nacteni instrumentu do combobox
            End If
        Next

        ' These arrays are one longer than uniqueArray. Index i counts and sums the trades of
        ' uniqueArray(i).
        Dim instrumenty_pocet(uniqueArray.Count) As Integer
        Dim instrumenty_zisk(uniqueArray.Count) As Double

        ' Each instrument is matched against every slot, so the work grows with the number of
        ' instruments times the number of grid rows.
        For i = 0 To uniqueArray.Count - 1 'jednotlive instrumenty
            For j = 0 To buf_instrumenty_array.Count - 1 'kolik je celkove instrumentu
                If uniqueArray(i) = buf_instrumenty_array(j) Then                          'kolik je jednotlivych instrumentu
                    instrumenty_pocet(i) += 1
                    instrumenty_zisk(i) += buf_zisky_array(j)
                End If
            Next
        Next 'jednotlive instrumenty

        Dim vlozit_barvy_cil_instrumentu As Integer = 0
        Main.FlowLayoutPanel_instrumenty.Controls.Clear()

        ' The loop starts at 1 because, after sorting, a Nothing entry sits at index 0; one is
        ' present whenever some slot stayed empty. The Nothing check inside still guards the
        ' chart.
        For i = 1 To uniqueArray.Count - 1

            If uniqueArray(i) = Nothing Then
            Else
                Main.Chart_instrumenty.Series(0).Points.AddXY(uniqueArray(i) & " " & instrumenty_pocet(i), instrumenty_pocet(i)) 'statistiky zvlast chart
            End If

            Main.DataGridView_statistiky.Rows.Add(Nothing, uniqueArray(i), instrumenty_pocet(i), Math.Round(instrumenty_zisk(i), 2))

            Dim Button_instrumenty As New LinkLabel
            Button_instrumenty.Name = "Button_instrumenty" & i
            ' Tag carries the instrument name to Instrumenty_click, and the background colours
            ' come from BrightPastel in turn.
            Button_instrumenty.Tag = uniqueArray(i)
            Button_instrumenty.BackColor = BrightPastel(vlozit_barvy_cil_instrumentu)
            Button_instrumenty.LinkColor = Color.Black
            Button_instrumenty.LinkBehavior = LinkBehavior.NeverUnderline
            Button_instrumenty.AutoSize = True
            Button_instrumenty.Padding = New Padding(2, 2, 2, 2)
            Button_instrumenty.Margin = New Padding(0, 0, 2, 2)
            Button_instrumenty.Text = uniqueArray(i) & " " & instrumenty_pocet(i) & " (" & Math.Round(instrumenty_zisk(i), 2) & " " & mena_hodnota & ")"

            Main.FlowLayoutPanel_instrumenty.Controls.Add(Button_instrumenty)

            AddHandler Button_instrumenty.Click, AddressOf Instrumenty_click
            vlozit_barvy_cil_instrumentu += 1
            ' Wraps after the fifteenth colour, so the sixteenth instrument reuses the first
            ' colour.
            If vlozit_barvy_cil_instrumentu = BrightPastel.Length Then vlozit_barvy_cil_instrumentu = 0
        Next
    End Sub

    ''' <summary>
    ''' LinkLabel derives from Label, so the cast accepts the links created by
    ''' main_barva_scitani_ceny. A click filters column 3 to that instrument and switches
    ''' TabControl_hlavni to its second page.
    ''' </summary>
    Public Sub Instrumenty_click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim label_instrument = DirectCast(sender, Label)
        Filtrovat_jednotlive(Main.ToolStripProgressBar_loading, 3, label_instrument.Tag)
        Main.TabControl_hlavni.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Shows only the loaded rows whose column equals the value, without regard to case, and
    ''' recomputes the statistics from them.
    ''' </summary>
    Public Sub Filtrovat_jednotlive(ProgressBarToUse As ToolStripProgressBar, sloupec As Integer, hodnota As String)
        ProgressBarToUse.Value = 5
        Dim cislo_radku As Integer = Main.DataGridView1.Rows.Count - 1
        For i As Integer = 0 To cislo_radku Step 1
            ' Each row is made visible before it is tested, so a new filter replaces the previous
            ' one instead of narrowing it.
            Main.DataGridView1.Rows(i).Visible = True
            If Not String.Equals(CStr(Main.DataGridView1.Rows(i).Cells(sloupec).Value), hodnota, StringComparison.CurrentCultureIgnoreCase) Then
                Try
                    ' When a row cannot be hidden, the Catch leaves it visible, and it is counted
                    ' in the statistics.
                    Main.DataGridView1.Rows(i).Visible = False
                Catch
                End Try
            End If
            ' With 201 rows the index runs to 200, so row 100 shows 50. Math.Max keeps the bar at
            ' 5 or more and avoids dividing by zero when there is a single row.
            ProgressBarToUse.Value = Math.Max(5, CInt(i / Math.Max(cislo_radku, 1) * 100))
        Next
        main_barva_scitani_ceny()
        Main.VymazathledáníToolStripMenuItem.Enabled = True
        ProgressBarToUse.Value = 0
    End Sub

    ''' <summary>
    ''' Looks for the search-box text in many columns at once, keeps the matching rows visible and
    ''' recomputes the statistics from them.
    ''' </summary>
    Public Sub searching2(ProgressBarToUse As ToolStripProgressBar)
        With ProgressBarToUse
            .Value = 5
        End With

        Dim cislo_radku As Integer = Main.DataGridView1.Rows.Count - 1

        ' Empty text, a single space or the placeholder "Hledat" count as no search. In that case
        ' the whole database is reloaded from Database.od3 and the clear-search item is disabled.
        If Main.HledatToolStripTextBox.Text = "" Or Main.HledatToolStripTextBox.Text = " " Or Main.HledatToolStripTextBox.Text = "Hledat" Then
            Main_loading(Main.ToolStripProgressBar_loading)
            Main.VymazathledáníToolStripMenuItem.Enabled = False
        Else
            For i As Integer = 0 To cislo_radku Step 1
                Main.DataGridView1.Rows(i).Visible = True

                ' A row stays visible when any of columns 3-6, 8, 9, 11, 13, 15, 16, 22-29 or 31
                ' contains the text. CompareMethod.Text makes the test case-insensitive, so "buy"
                ' matches a cell "Buy".
                If InStr(1, Main.DataGridView1.Rows(i).Cells(3).Value, Main.HledatToolStripTextBox.Text, CompareMethod.Text) > 0 OrElse InStr(1, Main.DataGridView1.Rows(i).Cells(4).Value, Main.HledatToolStripTextBox.Text, CompareMethod.Text) > 0 OrElse InStr(1, Main.DataGridView1.Rows(i).Cells(5).Value, Main.HledatToolStripTextBox.Text, CompareMethod.Text) > 0 OrElse InStr(1, Main.DataGridView1.Rows(i).Cells(6).Value, Main.HledatToolStripTextBox.Text, CompareMethod.Text) > 0 OrElse InStr(1, Main.DataGridView1.Rows(i).Cells(11).Value, Main.HledatToolStripTextBox.Text, CompareMethod.Text) > 0 OrElse InStr(1, Main.DataGridView1.Rows(i).Cells(13).Value, Main.HledatToolStripTextBox.Text, CompareMethod.Text) > 0 OrElse InStr(1, Main.DataGridView1.Rows(i).Cells(8).Value, Main.HledatToolStripTextBox.Text, CompareMethod.Text) > 0 OrElse InStr(1, Main.DataGridView1.Rows(i).Cells(9).Value, Main.HledatToolStripTextBox.Text, CompareMethod.Text) > 0 OrElse InStr(1, Main.DataGridView1.Rows(i).Cells(16).Value, Main.HledatToolStripTextBox.Text, CompareMethod.Text) > 0 OrElse InStr(1, Main.DataGridView1.Rows(i).Cells(22).Value, Main.HledatToolStripTextBox.Text, CompareMethod.Text) > 0 OrElse InStr(1, Main.DataGridView1.Rows(i).Cells(15).Value, Main.HledatToolStripTextBox.Text, CompareMethod.Text) > 0 OrElse InStr(1, Main.DataGridView1.Rows(i).Cells(23).Value, Main.HledatToolStripTextBox.Text, CompareMethod.Text) > 0 OrElse InStr(1, Main.DataGridView1.Rows(i).Cells(24).Value, Main.HledatToolStripTextBox.Text, CompareMethod.Text) > 0 OrElse InStr(1, Main.DataGridView1.Rows(i).Cells(25).Value, Main.HledatToolStripTextBox.Text, CompareMethod.Text) > 0 OrElse InStr(1, Main.DataGridView1.Rows(i).Cells(26).Value, Main.HledatToolStripTextBox.Text, CompareMethod.Text) > 0 OrElse InStr(1, Main.DataGridView1.Rows(i).Cells(27).Value, Main.HledatToolStripTextBox.Text, CompareMethod.Text) > 0 OrElse InStr(1, Main.DataGridView1.Rows(i).Cells(28).Value, Main.HledatToolStripTextBox.Text, CompareMethod.Text) > 0 OrElse InStr(1, Main.DataGridView1.Rows(i).Cells(29).Value, Main.HledatToolStripTextBox.Text, CompareMethod.Text) > 0 OrElse InStr(1, Main.DataGridView1.Rows(i).Cells(31).Value, Main.HledatToolStripTextBox.Text, CompareMethod.Text) > 0 Then
                Else
                    Try
                        Main.DataGridView1.Rows(i).Visible = False
                    Catch
                    End Try
                End If
                ' Progress is measured against the last row index, so with 21 rows the bar shows
                ' 10 at row 2 and 100 at row 20.
                If i = Math.Round(cislo_radku * 0.1) Then
                    ProgressBarToUse.Value = 10
                ElseIf i = Math.Round(cislo_radku * 0.2) Then
                    ProgressBarToUse.Value = 20
                ElseIf i = Math.Round(cislo_radku * 0.3) Then
                    ProgressBarToUse.Value = 30
                ElseIf i = Math.Round(cislo_radku * 0.4) Then
                    ProgressBarToUse.Value = 40
                ElseIf i = Math.Round(cislo_radku * 0.5) Then
                    ProgressBarToUse.Value = 50
                ElseIf i = Math.Round(cislo_radku * 0.6) Then
                    ProgressBarToUse.Value = 60
                ElseIf i = Math.Round(cislo_radku * 0.7) Then
                    ProgressBarToUse.Value = 70
                ElseIf i = Math.Round(cislo_radku * 0.8) Then
                    ProgressBarToUse.Value = 80
                ElseIf i = Math.Round(cislo_radku * 0.9) Then
                    ProgressBarToUse.Value = 90
                ElseIf i = cislo_radku Then
                    ProgressBarToUse.Value = 100
                End If
            Next
            main_barva_scitani_ceny()
            ' Each completed search adds its text to acSource, the collection of search strings
            ' kept in this module.
            acSource.Add(Main.HledatToolStripTextBox.Text)
            Main.VymazathledáníToolStripMenuItem.Enabled = True
        End If
        ProgressBarToUse.Value = 0
        ProgressBarToUse = Nothing
    End Sub

    ''' <summary>
    ''' Filters on the single column chosen in the filter menu (sloupec_cislo). Unlike searching2,
    ''' it does not make rows visible first, so rows hidden earlier stay hidden and successive
    ''' filters narrow each other.
    ''' </summary>
    Public Sub filtr2(ProgressBarToUse As ToolStripProgressBar)
        With ProgressBarToUse
            .Value = 5
        End With

        Dim cislo_radku As Integer = Main.DataGridView1.Rows.Count - 1

        If Main.HledatToolStripTextBox.Text = "" Or Main.HledatToolStripTextBox.Text = " " Or Main.HledatToolStripTextBox.Text = "Hledat" Then
            Main_loading(Main.ToolStripProgressBar_loading)
            Main.VymazathledáníToolStripMenuItem.Enabled = False
        Else

            ' The text is non-empty here, so Substring(0, 1) takes its first character; "<" and
            ' ">" switch to numeric comparison.
            If Main.HledatToolStripTextBox.Text.Substring(0, 1) = "<" Then
                hledat_podminky = "<"
            ElseIf Main.HledatToolStripTextBox.Text.Substring(0, 1) = ">" Then
                hledat_podminky = ">"
            Else
                hledat_podminky = ""
            End If

            For i As Integer = 0 To cislo_radku Step 1
                ' Rows whose cell in the chosen column is empty are hidden in every mode.
                If Not Main.DataGridView1.Rows(i).Cells(sloupec_cislo).Value = "" Then
                    If hledat_podminky = "" Then
                        ' Without a prefix, a row stays visible when its cell contains the text,
                        ' ignoring case.
                        If InStr(1, Main.DataGridView1.Rows(i).Cells(sloupec_cislo).Value, Main.HledatToolStripTextBox.Text, CompareMethod.Text) > 0 Then
                        Else
                            Try
                                Main.DataGridView1.Rows(i).Visible = False
                            Catch
                            End Try
                        End If
                    ElseIf hledat_podminky = "<" Then
                        ' The decimal comma becomes "." for Val, so "<1,5" compares against 1,5, and
                        ' "> 100" against 100 once the spaces are removed. The cell text is converted with the
                        ' current culture, and text that is not a number throws here outside the
                        ' Try.
                        If Main.DataGridView1.Rows(i).Cells(sloupec_cislo).Value <= Val(Main.HledatToolStripTextBox.Text.Remove(0, 1).Replace(" ", "").Replace(",", ".")) Then
                        Else
                            Try
                                Main.DataGridView1.Rows(i).Visible = False
                            Catch
                            End Try
                        End If
                    ElseIf hledat_podminky = ">" Then
                        ' Mirror of "<": with ">100", rows whose value is 100 or more stay
                        ' visible.
                        If Main.DataGridView1.Rows(i).Cells(sloupec_cislo).Value >= Val(Main.HledatToolStripTextBox.Text.Remove(0, 1).Replace(" ", "").Replace(",", ".")) Then
                        Else
                            Try
                                Main.DataGridView1.Rows(i).Visible = False
                            Catch
                            End Try
                        End If
                    End If
                Else
                    Try
                        Main.DataGridView1.Rows(i).Visible = False
                    Catch
                    End Try
                End If
                If i = Math.Round(cislo_radku * 0.1) Then
                    ProgressBarToUse.Value = 10
                ElseIf i = Math.Round(cislo_radku * 0.2) Then
                    ProgressBarToUse.Value = 20
                ElseIf i = Math.Round(cislo_radku * 0.3) Then
                    ProgressBarToUse.Value = 30
                ElseIf i = Math.Round(cislo_radku * 0.4) Then
                    ProgressBarToUse.Value = 40
                ElseIf i = Math.Round(cislo_radku * 0.5) Then
                    ProgressBarToUse.Value = 50
                ElseIf i = Math.Round(cislo_radku * 0.6) Then
                    ProgressBarToUse.Value = 60
                ElseIf i = Math.Round(cislo_radku * 0.7) Then
                    ProgressBarToUse.Value = 70
                ElseIf i = Math.Round(cislo_radku * 0.8) Then
                    ProgressBarToUse.Value = 80
                ElseIf i = Math.Round(cislo_radku * 0.9) Then
                    ProgressBarToUse.Value = 90
                ElseIf i = cislo_radku Then
                    ProgressBarToUse.Value = 100
                End If
            Next
            main_barva_scitani_ceny()
            acSource.Add(Main.HledatToolStripTextBox.Text)
            Main.VymazathledáníToolStripMenuItem.Enabled = True
        End If
        ProgressBarToUse.Value = 0
        ProgressBarToUse = Nothing
    End Sub

    ''' <summary>
    ''' Loads the per-database settings into module fields and form controls, then reads the
    ''' watchlist and the script lines. The values set here, such as mena, the BE band and the
    ''' starting balance, are what main_barva_scitani_ceny uses on its next run.
    ''' </summary>
    Public Sub Nacteni_databaze_promenne()
        mena = ReadIni(aktualni_database_cesta & "\Database.od3", "Settings", "Mena", "")
        nezahrnovat_neziskove = CBool(ReadIni(aktualni_database_cesta & "/Database.od3", "Settings", "Neziskove_obchody", False))
        nezahrnovat_neziskove_minus = CDbl(ReadIni(aktualni_database_cesta & "/Database.od3", "Settings", "Neziskove_obchody_minus", -50))
        nezahrnovat_neziskove_plus = CDbl(ReadIni(aktualni_database_cesta & "/Database.od3", "Settings", "Neziskove_obchody_plus", 50))
        ' Starting balance. main_barva_scitani_ceny adds deposits and withdrawals to a copy of it.
        puvodni_velikost_uctu = CDbl(ReadIni(aktualni_database_cesta & "\Database.od3", "Settings", "Ucet", "0"))
        Vychozi_casovy_ramec_onoff = CBool(ReadIni(aktualni_database_cesta & "/Database.od3", "Grafy", "Vychozi_casovy_ramec", False))
        Vychozi_casovy_ramec = ReadIni(aktualni_database_cesta & "/Database.od3", "Grafy", "Casovy_ramec", "1 H")
        absolutni = CBool(ReadIni(aktualni_database_cesta & "/Database.od3", "Settings", "Absolutni", True))
        Main.ImportovatZMT4ToolStripMenuItem.Visible = absolutni
        ' Stored indexes are converted from text, and each default picks an entry of its combo
        ' box, for example 3 for ComboBox_historie.
        Main.ComboBox_historie.SelectedIndex = ReadIni(aktualni_database_cesta & "/Database.od3", "Statistika_zisku_v_casovem_rozmezi", "Historie", 3)
        Main.ComboBox_dny.SelectedIndex = ReadIni(aktualni_database_cesta & "/Database.od3", "Statistika_zisku_v_casovem_rozmezi", "Dny_denvtydnu", 1)
        Main.ComboBox_dny_vypocet.SelectedIndex = ReadIni(aktualni_database_cesta & "/Database.od3", "Statistika_zisku_v_casovem_rozmezi", "Dny_vypocet", 2)
        Main.CheckBox_den_v_tydnu.Checked = ReadIni(aktualni_database_cesta & "/Database.od3", "Statistika_zisku_v_casovem_rozmezi", "Dny_aktivni", False)
        Main.ComboBox_hodiny.SelectedIndex = ReadIni(aktualni_database_cesta & "/Database.od3", "Statistika_zisku_v_casovem_rozmezi", "Hodiny_denvtydnu", 9)
        Main.CheckBox_hodiny.Checked = ReadIni(aktualni_database_cesta & "/Database.od3", "Statistika_zisku_v_casovem_rozmezi", "Hodiny_aktivni", False)
        Main.CheckBox_instrumenty.Checked = ReadIni(aktualni_database_cesta & "/Database.od3", "Statistika_zisku_v_casovem_rozmezi", "Instrumenty_aktivni", False)
        Main.CheckBox_TF.Text = "Filtrovat dle " & Main.TF_column.HeaderText
        Main.ComboBox_TF.SelectedIndex = ReadIni(aktualni_database_cesta & "/Database.od3", "Statistika_zisku_v_casovem_rozmezi", "TF_vybran", 7)
        Main.CheckBox_TF.Checked = ReadIni(aktualni_database_cesta & "/Database.od3", "Statistika_zisku_v_casovem_rozmezi", "TF_aktivni", False)
        Main.ComboBox_typpokynu.SelectedIndex = ReadIni(aktualni_database_cesta & "/Database.od3", "Statistika_zisku_v_casovem_rozmezi", "Typpokynu_vybran", 0)
        Main.CheckBox_typpokynu.Checked = ReadIni(aktualni_database_cesta & "/Database.od3", "Statistika_zisku_v_casovem_rozmezi", "Typpokynu_aktivni", False)

        Main.ListBox_watchlist.Items.Clear()
        If IO.File.Exists(aktualni_database_cesta & "/Watchlist.od3") Then
            ' Read with Encoding.Default, the same encoding Skripty_nacteni uses for Skripty.od3.
            ' Each line becomes one list item.
            Dim seznam() As String = IO.File.ReadAllLines(aktualni_database_cesta & "/Watchlist.od3", System.Text.Encoding.Default)
            Main.ListBox_watchlist.Items.AddRange(seznam)
        End If
        ' These tab choices come from the program-wide Data.od3 rather than the database, so they
        ' carry over between databases.
        Main.TabControl1.SelectedIndex = ReadIni(Application.StartupPath & "/Data.od3", "Settings", "Nastroje_zalozka", "0")
        Main.TabControl_statistiky.SelectedIndex = ReadIni(Application.StartupPath & "/Data.od3", "Settings", "Nastroje_zalozka_statistiky", "0")
        Main.TabControl_okno.SelectedIndex = ReadIni(Application.StartupPath & "/Data.od3", "Settings", "Oknonahledu_zalozka", "0")

        'random
        Main.Label_pocatecnistav.Text = "Počáteční stav účtu: " & puvodni_velikost_uctu & Space(1) & funkce_obj.Mena_value(Nothing)
        Main.Label_statistiky_pocatecnistav.Text = Main.Label_pocatecnistav.Text
        Main.DataGridView_statistiky.Columns(3).HeaderText = "Zisk (" & mena & ")"

        ' Resets the filter column to the "Vše" value for the newly opened database.
        sloupec_cislo = -1

        ' The MFE/MAE panel is hidden only when both columns 33 and 34 are hidden.
        If Not Main.DataGridView1.Columns(33).Visible = True And Not Main.DataGridView1.Columns(34).Visible = True Then
            Main.FlowLayoutPanel_statistiky_MFE.Visible = False
        Else
            Main.FlowLayoutPanel_statistiky_MFE.Visible = True
        End If
        'random

#Region "random 2"

        ' Only loads the list. Skripty_po_nacteni_db runs it from
        ' Nacist_column_settingsINI_zobrazeni, which uses whatever list was loaded last.
        Skripty_nacteni()


#End Region

    End Sub

    ''' <summary>
    ''' Applies fixed dark colours (black background, grey text, white headers) to Main, its menus
    ''' and the Otevrit window. Only the drop-down items one level under each top menu are
    ''' recoloured; deeper submenus keep their colours.
    ''' </summary>
    Public Sub tmavy_rezim_start()
        Dim tmavy_rezim_barevne_pozadi As Color = System.Drawing.Color.Black
        Dim tmavy_rezim_barevne_pismo As Color = System.Drawing.Color.Gray
        Main.BackColor = tmavy_rezim_barevne_pozadi
        Main.ForeColor = tmavy_rezim_barevne_pismo
        'main
        Main.MenuStrip1.BackColor = tmavy_rezim_barevne_pozadi
        Main.MenuStrip1.ForeColor = tmavy_rezim_barevne_pismo
        Main.ToolStrip1.BackColor = tmavy_rezim_barevne_pozadi
        Main.HledatToolStripTextBox.BackColor = tmavy_rezim_barevne_pozadi
        Main.HledatToolStripTextBox.ForeColor = tmavy_rezim_barevne_pismo
        Main.FlowLayoutPanel1.BackColor = tmavy_rezim_barevne_pozadi
        Main.FlowLayoutPanel1.ForeColor = Color.White
        Main.DataGridView1.BackgroundColor = tmavy_rezim_barevne_pozadi
        Main.DataGridView1.RowsDefaultCellStyle.BackColor = tmavy_rezim_barevne_pozadi
        Main.DataGridView1.RowsDefaultCellStyle.ForeColor = tmavy_rezim_barevne_pismo
        Main.DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal
        Main.DataGridView1.RowHeadersDefaultCellStyle.BackColor = tmavy_rezim_barevne_pozadi
        Main.DataGridView1.RowHeadersDefaultCellStyle.ForeColor = tmavy_rezim_barevne_pismo
        Main.DataGridView1.ColumnHeadersDefaultCellStyle.BackColor = tmavy_rezim_barevne_pozadi
        Main.DataGridView1.ColumnHeadersDefaultCellStyle.ForeColor = Color.White
        For i = 0 To Main.SouborToolStripMenuItem.DropDownItems.Count - 1
            Main.SouborToolStripMenuItem.DropDownItems(i).BackColor = tmavy_rezim_barevne_pozadi
            Main.SouborToolStripMenuItem.DropDownItems(i).ForeColor = tmavy_rezim_barevne_pismo
        Next
        For i = 0 To Main.ÚpravyToolStripMenuItem.DropDownItems.Count - 1
            Main.ÚpravyToolStripMenuItem.DropDownItems(i).BackColor = tmavy_rezim_barevne_pozadi
            Main.ÚpravyToolStripMenuItem.DropDownItems(i).ForeColor = tmavy_rezim_barevne_pismo
        Next
        For i = 0 To Main.ZobrazitToolStripMenuItem.DropDownItems.Count - 1
            Main.ZobrazitToolStripMenuItem.DropDownItems(i).BackColor = tmavy_rezim_barevne_pozadi
            Main.ZobrazitToolStripMenuItem.DropDownItems(i).ForeColor = tmavy_rezim_barevne_pismo
        Next
        For i = 0 To Main.AnalyzovatToolStripMenuItem.DropDownItems.Count - 1
            Main.AnalyzovatToolStripMenuItem.DropDownItems(i).BackColor = tmavy_rezim_barevne_pozadi
            Main.AnalyzovatToolStripMenuItem.DropDownItems(i).ForeColor = tmavy_rezim_barevne_pismo
        Next
        For i = 0 To Main.NástrojeToolStripMenuItem.DropDownItems.Count - 1
            Main.NástrojeToolStripMenuItem.DropDownItems(i).BackColor = tmavy_rezim_barevne_pozadi
            Main.NástrojeToolStripMenuItem.DropDownItems(i).ForeColor = tmavy_rezim_barevne_pismo
        Next

        For i = 0 To Main.NápovědaToolStripMenuItem.DropDownItems.Count - 1
            Main.NápovědaToolStripMenuItem.DropDownItems(i).BackColor = tmavy_rezim_barevne_pozadi
            Main.NápovědaToolStripMenuItem.DropDownItems(i).ForeColor = tmavy_rezim_barevne_pismo
        Next

        'otevrit
        Otevrit.BackColor = tmavy_rezim_barevne_pozadi
        ' Otevrit's grid uses white text, where Main's grid uses grey.
        Otevrit.ForeColor = Color.White
        Otevrit.StatusStrip1.BackColor = tmavy_rezim_barevne_pozadi
        Otevrit.ToolStrip1.BackColor = tmavy_rezim_barevne_pozadi
        Otevrit.DataGridView1.BackgroundColor = tmavy_rezim_barevne_pozadi
        Otevrit.DataGridView1.RowsDefaultCellStyle.BackColor = tmavy_rezim_barevne_pozadi
        Otevrit.DataGridView1.RowsDefaultCellStyle.ForeColor = Color.White
        Otevrit.DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal
        Otevrit.DataGridView1.RowHeadersDefaultCellStyle.BackColor = tmavy_rezim_barevne_pozadi
        Otevrit.DataGridView1.RowHeadersDefaultCellStyle.ForeColor = Color.White
        Otevrit.DataGridView1.ColumnHeadersDefaultCellStyle.BackColor = tmavy_rezim_barevne_pozadi
        Otevrit.DataGridView1.ColumnHeadersDefaultCellStyle.ForeColor = Color.White


    End Sub

    ''' <summary>
    ''' Fills the Kos grid with the records whose Delete is 1. It first copies Main's column
    ''' visibility, headers, order and the buy/sell and flag columns, so both grids look alike.
    ''' </summary>
    Public Sub Kos_loading(ProgressBarToUse As ToolStripProgressBar)
        With ProgressBarToUse
            .Value = 5
        End With

        Kos.DataGridView1.Rows.Clear()

        For i = 0 To sloupce_ini.Length - 1
            If i = 32 Or i = 35 Then
            Else
                Kos.DataGridView1.Columns(i).Visible = Main.DataGridView1.Columns(i).Visible
                Kos.DataGridView1.Columns(i).HeaderText = Main.DataGridView1.Columns(i).HeaderText
            End If
            ' DisplayIndex is copied for all 37 columns, including 32 and 35, whose visibility and
            ' header are left alone.
            Kos.DataGridView1.Columns(i).DisplayIndex = Main.DataGridView1.Columns(i).DisplayIndex
        Next

        Kos.BuySell_column.Visible = Main.BuySell_column.Visible
        Kos.Flag_Column.Visible = Main.Flag_Column.Visible

        Dim delkaCyklu As Double = CDbl(ReadIni(aktualni_database_cesta & "/Database.od3", "Settings", "ID", "1")) '0% 

        For i As Double = 1 To delkaCyklu Step 1
            ' Only Delete 1 records appear here, the counterpart of Main_loading's Delete 0.
            If CDbl(ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Delete", "0")) = 1 Then
                Kos.DataGridView1.Rows.Add(i, "", "", ReadIni(aktualni_database_cesta & "\Database.od3", CStr(i), "Instrument", ""), ReadIni(aktualni_database_cesta & "\Database.od3", CStr(i), "TF", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Typpokynu", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Caszadaniprikazu", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Cenaprikazu", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "SL", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "TP", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "RRR", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Casotevreni", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Cenaotevreni", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Casuzavreni", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Cenauzavreni", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Lot", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Caszrusenipokynu", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Pips", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Komise", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Swap", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Zisk", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Vyslednyzisk", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Tag", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Poznamka", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Vlastni1", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Vlastni2", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Vlastni3", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Vlastni4", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Vlastni5", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Vlastni6", ""), ReadIni(aktualni_database_cesta & "/Database.od3", CStr(i), "Link", "Vložit"), ReadIni(aktualni_database_cesta & "\Database.od3", CStr(i), "Zhodnoceni", ""), Nothing, ReadIni(aktualni_database_cesta & "\Database.od3", CStr(i), "MFE", ""), ReadIni(aktualni_database_cesta & "\Database.od3", CStr(i), "MAE", ""), Nothing, ReadIni(aktualni_database_cesta & "\Database.od3", CStr(i), "RRRz", ""))
            End If
            If i = Math.Round(delkaCyklu * 0.1) Then
                ProgressBarToUse.Value = 10
            ElseIf i = Math.Round(delkaCyklu * 0.2) Then
                ProgressBarToUse.Value = 20
            ElseIf i = Math.Round(delkaCyklu * 0.3) Then
                ProgressBarToUse.Value = 30
            ElseIf i = Math.Round(delkaCyklu * 0.4) Then
                ProgressBarToUse.Value = 40
            ElseIf i = Math.Round(delkaCyklu * 0.5) Then
                ProgressBarToUse.Value = 50
            ElseIf i = Math.Round(delkaCyklu * 0.6) Then
                ProgressBarToUse.Value = 60
            ElseIf i = Math.Round(delkaCyklu * 0.7) Then
                ProgressBarToUse.Value = 70
            ElseIf i = Math.Round(delkaCyklu * 0.8) Then
                ProgressBarToUse.Value = 80
            ElseIf i = Math.Round(delkaCyklu * 0.9) Then
                ProgressBarToUse.Value = 90
            ElseIf i = delkaCyklu Then
                ProgressBarToUse.Value = 100
            End If
        Next

        Try
            ' Scrolls to the newest row. With an empty grid the index is -1, and the Catch ignores
            ' the exception.
            Kos.DataGridView1.FirstDisplayedScrollingRowIndex = Kos.DataGridView1.RowCount - 1
        Catch
        End Try

        ProgressBarToUse.Value = 0
        ProgressBarToUse = Nothing
    End Sub

    ''' <summary>
    ''' Median of a list joined with "|" such as MFE_median. The first element is the reset value
    ''' and is skipped. An empty list gives NaN, like the averages.
    ''' </summary>
    Public Function Median(seznam As String) As Double
        ' Worked example: "0|3|1|2" skips "0" and sorts to 1, 2, 3; both middle indexes are 1, so
        ' the median is 2. With the four values 1, 2, 3, 4 the indexes are 1 and 2, giving (2 + 3)
        ' / 2 = 2.5. CDbl reads the values in the current culture, matching how CStr wrote them.
        Dim hodnoty As Double() = seznam.Split("|"c).Skip(1).Select(Function(x) CDbl(x)).OrderBy(Function(x) x).ToArray
        If hodnoty.Length = 0 Then Return Double.NaN
        Return Math.Round((hodnoty((hodnoty.Length - 1) \ 2) + hodnoty(hodnoty.Length \ 2)) / 2, 5)
    End Function

    ''' <summary>
    ''' Commands of the open database's Skripty.od3, one a line, read when the database opens.
    ''' </summary>
    Public skripty As New List(Of String)

    ''' <summary>
    ''' Clears the list first, so a database without Skripty.od3 runs none of the previous
    ''' database's scripts.
    ''' </summary>
    Public Sub Skripty_nacteni()
        skripty.Clear()
        If IO.File.Exists(aktualni_database_cesta & "/Skripty.od3") Then
            skripty.AddRange(IO.File.ReadAllLines(aktualni_database_cesta & "/Skripty.od3", System.Text.Encoding.Default))
        End If
    End Sub

    ''' <summary>
    ''' Runs each script line as if typed into the search box, after the rows are loaded.
    ''' </summary>
    Public Sub Skripty_po_nacteni_db()
        If skripty.Count = 0 Then Exit Sub
        ' The user's search text is saved here, and each script line is placed in the box before
        ' Spustit_prikaz runs. The saved text is put back at the end, so the box shows what the
        ' user had typed.
        Dim hledani As String = Main.HledatToolStripTextBox.Text
        For Each skript In skripty
            Main.HledatToolStripTextBox.Text = skript
            Spustit_prikaz()
        Next
        Main.HledatToolStripTextBox.Text = hledani
    End Sub

End Module
