''' <summary>
''' Drives searching and filtering of the main grid on a database made by Vytvorit, then checks
''' which record IDs stay visible and that the statistics follow. Tests reopen the database between
''' filters so each one starts from a freshly loaded grid. The file also covers the instrument
''' panel, the trash window and saving and restoring of column order.
''' </summary>
Public Class HledaniTests

    <Fact>
    Public Sub HledaniNechaJenShodneRadkyAStatistikyJeSleduji()
        Dim okno As Main = Otevrit(Vytvorit())
        okno.HledatToolStripTextBox.Text = "eurusd"
        searching2(okno.ToolStripProgressBar_loading)

        ' The lower-case text still finds EURUSD; record 4 is also EURUSD but deleted, so it is
        ' not in the main grid.
        Assert.Equal({"1"}, ZobrazeneRadky())
        Assert.Equal("Ziskové obchody: 1", okno.ToolStripStatusLabel_ziskoveobchody.Text)
        Assert.True(okno.VymazathledáníToolStripMenuItem.Enabled)
        ' Mono lays the strip out by preferred size: the whole field must stay editable.
        Assert.Equal(250, okno.HledatToolStripTextBox.GetPreferredSize(Size.Empty).Width)
    End Sub

    <Fact>
    Public Sub FiltrSloupcePorovnavaCisla()
        Dim okno As Main = Otevrit(Vytvorit())
        ' Column 21 holds the result: >50 keeps 100 and the deposit of 1000, and drops -80 and 30.
        sloupec_cislo = 21
        okno.HledatToolStripTextBox.Text = ">50"
        filtr2(okno.ToolStripProgressBar_loading)
        Assert.Equal({"1", "3"}, ZobrazeneRadky())

        ' Reloads the database so the next filter starts from a freshly loaded grid.
        Otevrit(aktualni_database_cesta)
        sloupec_cislo = 21
        okno.HledatToolStripTextBox.Text = "<0"
        filtr2(okno.ToolStripProgressBar_loading)
        Assert.Equal({"2"}, ZobrazeneRadky())

        ' Lot, the number written with a decimal comma.
        Otevrit(aktualni_database_cesta)
        sloupec_cislo = 15
        ' Typed with a decimal comma; of lots 1, 0,5 and 2, only record 5 passes.
        okno.HledatToolStripTextBox.Text = ">1,5"
        filtr2(okno.ToolStripProgressBar_loading)
        Assert.Equal({"5"}, ZobrazeneRadky())
        Otevrit(aktualni_database_cesta)
        sloupec_cislo = 15
        okno.HledatToolStripTextBox.Text = "<0,5"
        filtr2(okno.ToolStripProgressBar_loading)
        Assert.Equal({"2"}, ZobrazeneRadky())
    End Sub

    <Fact>
    Public Sub InstrumentZPaneluBezOhleduNaVelikostPismen()
        Dim okno As Main = Otevrit(Vytvorit())
        ' The panel's labels carry the instrument in Tag in upper case, while record 5 stores
        ' gbpusd.
        Dim stitek As Control = okno.FlowLayoutPanel_instrumenty.Controls.Cast(Of Control).First(Function(c) CStr(c.Tag) = "GBPUSD")
        Instrumenty_click(stitek, EventArgs.Empty)

        Assert.Equal({"5"}, ZobrazeneRadky())
        Assert.Equal(1, okno.TabControl_hlavni.SelectedIndex)
        Assert.Equal("Ziskové obchody: 1", okno.ToolStripStatusLabel_ziskoveobchody.Text)
    End Sub

    <Fact>
    Public Sub KosUkazeJenSmazaneZaznamy()
        Otevrit(Vytvorit())
        Dim kos As Kos = Obchodní_deník_3.My.MyProject.Forms.Kos
        ' Called directly; Kos_Load would run the same routine if the form were shown.
        Kos_loading(Hlavni.ToolStripProgressBar_loading)

        ' Only record 4 carries Delete=1.
        Assert.Equal({"4"}, kos.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray)
    End Sub

    <Fact>
    Public Sub PoradiSloupcuSeUloziAObnovi()
        ' Two columns moved: Výsledný zisk and Typ pokynu stored before Instrument and TF.
        Dim cesta As String = Vytvorit()
        ' Column index stored at each display position: positions 3 and 4 get columns 21 and 5,
        ' which pushes columns 3 and 4 to positions 5 and 6. The two ranges fill in the rest in
        ' order, 6 to 20 and then 22 to the last column.
        Dim ulozene As Integer() = {0, 1, 2, 21, 5, 3, 4}.Concat(Enumerable.Range(6, 15)).Concat(Enumerable.Range(22, Hlavni.DataGridView1.Columns.Count - 22)).ToArray
        For pozice = 0 To ulozene.Length - 1
            ' Key is the column index and value its display position.
            writeIni(cesta & "/Database.od3", "Poradi_column", ulozene(pozice), pozice)
        Next
        Dim okno As Main = Otevrit(cesta)
        Dim sloupce = okno.DataGridView1.Columns.Cast(Of DataGridViewColumn)
        ' Ordering the columns by DisplayIndex must give back the stored list.
        Assert.Equal(ulozene, sloupce.OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.Index).ToArray)

        ' Moving a column saves the position of every column.
        okno.DataGridView1.Columns(30).DisplayIndex = 8
        ' Compared as text because ReadIni returns strings; moving column 30 to 8 shifts the
        ' columns in between, and each of them must be stored.
        Assert.Equal(sloupce.Select(Function(c) CStr(c.DisplayIndex)).ToArray, sloupce.Select(Function(c) ReadIni(cesta & "/Database.od3", "Poradi_column", c.Index, "")).ToArray)
    End Sub
End Class
