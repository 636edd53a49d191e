''' <summary>
''' Builds and shows a TradingView chart page for the trade in the grid's current row, and opens an
''' economic calendar page. Otevrit_graf reads the chart settings from the current database file and
''' maps the row's timeframe to a widget interval. It looks up the TradingView symbol by the row's
''' name and writes an HTML page to Graph.htm. It then moves the graph tab from TabControl2 into the
''' main tab control and loads that file in the embedded Chromium browser. Nothing happens when the
''' name cell in column 3 is empty.
''' </summary>
Module Module_Graf
    Sub Otevrit_graf() 'V této funkci se tvoří TradingView graf
        If Not Main.DataGridView1.Item(3, Main.DataGridView1.CurrentRow.Index).Value = "" Then
            ' The stored interval is the fallback: a column 4 timeframe that matches none of the
            ' cases below leaves it unchanged, and with no stored value it is "D".
            Dim Interval As String = ReadIni(aktualni_database_cesta & "/Database.od3", "Grafy", "Interval", "D")
            Dim casovy_ramec As String = Main.DataGridView1(4, Main.DataGridView1.CurrentRow.Index).Value 'Interval
            ' Timeframes with no exact widget code drop to the next lower one, e.g. "45 M" gives
            ' "30", "5 H" and "6 H" give "240", "1 MN" gives "W"; "30 S", below the smallest, gives "1".
            Select Case casovy_ramec
                Case "30 S" : Interval = "1"
                Case "1 M" : Interval = "1"
                Case "3 M" : Interval = "3"
                Case "5 M" : Interval = "5"
                Case "15 M" : Interval = "15"
                Case "30 M" : Interval = "30"
                Case "45 M" : Interval = "30"
                Case "1 H" : Interval = "60"
                Case "4 H" : Interval = "240"
                Case "5 H" : Interval = "240"
                Case "6 H" : Interval = "240"
                Case "1 D" : Interval = "D"
                Case "1 W" : Interval = "W"
                Case "1 MN" : Interval = "W"
            End Select
            ' Theme and timezone come from the same database file and Grafy section, default to
            ' Light and Europe/Belgrade, and go into the widget options unchanged.
            Dim Colour_scheme As String = ReadIni(aktualni_database_cesta & "/Database.od3", "Grafy", "Barevnyrezim", "Light")
            Dim Timezone As String = ReadIni(aktualni_database_cesta & "/Database.od3", "Grafy", "Timezone", "Europe/Belgrade")
            '========================TELO GRAFU==========================================
            'TELO GRAFU
            Dim TeloGrafu As String = "<head><title>GRAF</title></head>" +
                                        "<!-- TradingView Widget BEGIN -->" +
                                        "<div class=""tradingview-widget-container"">" +
                                        "<div id=""tradingview_f9ce5""></div>" +
                                        "<div class=""tradingview-widget-copyright"">" +
                                        "<script type=""text/javascript"" src=""https://s3.tradingview.com/tv.js""></script>" +
                                        "<script type=""text/javascript"">" +
                                        "new TradingView.widget({" +
                                       """autosize"": " + "true," +
                                       """symbol"": " + """"
            ' The symbol is in neither string: the head ends inside an open quote and this tail
            ' starts by closing it, so head, symbol and tail join into one widget call.
            Dim Telofootr As String = """," +
                                      """interval"": " + """" + Interval + """," +
                                      """timezone"": " + """" + Timezone + """," +
                                      """theme"": " + """" + Colour_scheme + """, " +
                                      """style"": ""1"", " +
                                      """locale"": " + """en""" + ", " +
                                      """toolbar_bg"": ""#f1f3f6"", " +
                                      """enable_publishing"": false, " +
                                      """hide_side_toolbar"": false," +
                                      """allow_symbol_change"": true," +
                                      """container_id"": ""tradingview_f9ce5""});" +
                                        "</script></div>" +
                                        "<!-- TradingView Widget END -->"
            ' The TradingView symbol comes from Graphs.od3 beside the executable, keyed by the
            ' column 3 name; a missing key gives an empty symbol, and the page is still written.
            Dim symbol_TV As String = ReadIni(Application.StartupPath + "/Graphs.od3", "Grafy", Main.DataGridView1(3, Main.DataGridView1.CurrentRow.Index).Value, "")

            'UK=======REFRESH==================
            Dim path As String = Application.StartupPath + "\Graph.htm"
            ' File.Create overwrites any earlier Graph.htm, so each call replaces the previous
            ' chart page before the browser loads it.
            Dim fs As System.IO.FileStream = System.IO.File.Create(path)
            Dim fullText As Byte() = (New System.Text.UTF8Encoding(True)).GetBytes(TeloGrafu + symbol_TV + Telofootr)
            fs.Write(fullText, 0, fullText.Length)
            fs.Close()

            '===========================
            Try
                ' Once the tab has been moved, TabControl2 no longer holds it, the lookup gives
                ' Nothing and Add throws; the Catch then skips the removal, so repeated calls only
                ' rename, reselect and reload.
                Main.TabControl_hlavni.TabPages.Add(Main.TabControl2.TabPages(Main.TabPage_graph.Name))
                Main.TabControl2.TabPages.RemoveByKey(Main.TabPage_graph.Name)
            Catch
            End Try
            Main.TabPage_graph.Text = Main.DataGridView1.Item(3, Main.DataGridView1.CurrentRow.Index).Value & " - Graf"
            Main.TabControl_hlavni.SelectedTab = Main.TabPage_graph
            ' The browser loads the file just written, so the chart reflects the current row and
            ' settings at the time of this call.
            Main.ChromiumWebBrowser_graph.Load(path)

        End If

    End Sub

    Sub Macroeconomic_calendar() 'V této funkci se tvoří ekonomický kalendář
        ' Process.Start with a file path hands the page to the system's default handler for .htm
        ' files, not to the embedded browser.
        Process.Start(Application.StartupPath + "\EcoCal.htm")
    End Sub

End Module
