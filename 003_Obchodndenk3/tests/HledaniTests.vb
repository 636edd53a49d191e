Public Class HledaniTests

    <Fact>
    Public Sub HledaniNechaJenShodneRadkyAStatistikyJeSleduji()
        Dim okno As Main = Otevrit(Vytvorit())
        okno.HledatToolStripTextBox.Text = "eurusd"
        searching2(okno.ToolStripProgressBar_loading)

        Assert.Equal({"1"}, ZobrazeneRadky())
        Assert.Equal("Ziskové obchody: 1", okno.ToolStripStatusLabel_ziskoveobchody.Text)
        Assert.True(okno.VymazathledáníToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub FiltrSloupcePorovnavaCisla()
        Dim okno As Main = Otevrit(Vytvorit())
        sloupec_cislo = 21
        okno.HledatToolStripTextBox.Text = ">50"
        filtr2(okno.ToolStripProgressBar_loading)
        Assert.Equal({"1", "3"}, ZobrazeneRadky())

        Otevrit(aktualni_database_cesta)
        sloupec_cislo = 21
        okno.HledatToolStripTextBox.Text = "<0"
        filtr2(okno.ToolStripProgressBar_loading)
        Assert.Equal({"2"}, ZobrazeneRadky())
    End Sub

    <Fact>
    Public Sub InstrumentZPaneluBezOhleduNaVelikostPismen()
        Dim okno As Main = Otevrit(Vytvorit())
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
        Kos_loading(Hlavni.ToolStripProgressBar_loading)

        Assert.Equal({"4"}, kos.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray)
    End Sub

    <Fact>
    Public Sub PoradiSloupcuSeUloziAObnovi()
        Dim okno As Main = Otevrit(Vytvorit())
        Dim cesta As String = aktualni_database_cesta
        okno.DataGridView1.Columns(21).DisplayIndex = 5
        Dim poradi As Integer() = okno.DataGridView1.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.DisplayIndex).ToArray

        Otevrit(Vytvorit())
        Assert.NotEqual(poradi, okno.DataGridView1.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.DisplayIndex).ToArray)
        Otevrit(cesta)
        Assert.Equal(poradi, okno.DataGridView1.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.DisplayIndex).ToArray)
    End Sub
End Class
