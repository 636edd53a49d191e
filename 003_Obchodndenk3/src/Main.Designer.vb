<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea_equity As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series_equity As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea_instrumenty As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series_instrumenty As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea_casoveramce As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series_casoveramce As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea_statistiky_equity As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series_statistiky_equity As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea_statistiky_buysell As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series_statistiky_buysell As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea_statistiky_rrr As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series_statistiky_rrr As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea_statistiky_casoveramce As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series_statistiky_casoveramce As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SouborToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtevritToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportovatZMT4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÚpravyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FiltrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VymazathledáníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZobrazitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StavovyradekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalyzovatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NakladyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatistikaziskuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NástrojeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KalkulatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChecklistToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EkonomickykalendarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabulkaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NápovědaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.HledatToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripProgressBar_loading = New System.Windows.Forms.ToolStripProgressBar()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TabControl_hlavni = New System.Windows.Forms.TabControl()
        Me.TabPage_prehled = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel_prehled = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label_pocatecnistav = New System.Windows.Forms.Label()
        Me.Label_zisk = New System.Windows.Forms.Label()
        Me.Label_zisk_v_hrubim = New System.Windows.Forms.Label()
        Me.Label_komise = New System.Windows.Forms.Label()
        Me.Label_swap = New System.Windows.Forms.Label()
        Me.Label_swapkomise = New System.Windows.Forms.Label()
        Me.Label_komise_p = New System.Windows.Forms.Label()
        Me.Label_swap_p = New System.Windows.Forms.Label()
        Me.Label_swapkomise_p = New System.Windows.Forms.Label()
        Me.Label_naklady = New System.Windows.Forms.Label()
        Me.Label_prumerneRRR = New System.Windows.Forms.Label()
        Me.Label_celkoveRRR = New System.Windows.Forms.Label()
        Me.Label_prumerneRRRz = New System.Windows.Forms.Label()
        Me.Label_celkoveRRRz = New System.Windows.Forms.Label()
        Me.Label_prumernylot = New System.Windows.Forms.Label()
        Me.Label_celkovylot = New System.Windows.Forms.Label()
        Me.Label_buyobchody = New System.Windows.Forms.Label()
        Me.Label_sellobchody = New System.Windows.Forms.Label()
        Me.Label_podilbuyobchodu = New System.Windows.Forms.Label()
        Me.Label_podilbuyobchodu2 = New System.Windows.Forms.Label()
        Me.Label_podilsellobchodu2 = New System.Windows.Forms.Label()
        Me.Label_prumermfe = New System.Windows.Forms.Label()
        Me.Label_prumermae = New System.Windows.Forms.Label()
        Me.Label_medianmfe = New System.Windows.Forms.Label()
        Me.Label_medianmae = New System.Windows.Forms.Label()
        Me.TabControl_okno = New System.Windows.Forms.TabControl()
        Me.TabPage_equity = New System.Windows.Forms.TabPage()
        Me.Chart_equity = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage_instrumenty = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel_instrumenty = New System.Windows.Forms.FlowLayoutPanel()
        Me.Chart_instrumenty = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage_casoveramce = New System.Windows.Forms.TabPage()
        Me.Chart_casoveramce = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage_watchlist = New System.Windows.Forms.TabPage()
        Me.ListBox_watchlist = New System.Windows.Forms.ListBox()
        Me.TabPage_filtr = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel_filtr = New System.Windows.Forms.FlowLayoutPanel()
        Me.CheckBox_den_v_tydnu = New System.Windows.Forms.CheckBox()
        Me.ComboBox_dny = New System.Windows.Forms.ComboBox()
        Me.ComboBox_dny_vypocet = New System.Windows.Forms.ComboBox()
        Me.ComboBox_historie = New System.Windows.Forms.ComboBox()
        Me.CheckBox_hodiny = New System.Windows.Forms.CheckBox()
        Me.ComboBox_hodiny = New System.Windows.Forms.ComboBox()
        Me.CheckBox_instrumenty = New System.Windows.Forms.CheckBox()
        Me.ComboBox_instrumenty = New System.Windows.Forms.ComboBox()
        Me.CheckBox_TF = New System.Windows.Forms.CheckBox()
        Me.ComboBox_TF = New System.Windows.Forms.ComboBox()
        Me.CheckBox_typpokynu = New System.Windows.Forms.CheckBox()
        Me.ComboBox_typpokynu = New System.Windows.Forms.ComboBox()
        Me.TabPage_editor = New System.Windows.Forms.TabPage()
        Me.RichTextBox_editor = New System.Windows.Forms.RichTextBox()
        Me.TabPage_denik = New System.Windows.Forms.TabPage()
        Me.ID_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Graf_column = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Detaily_column = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Instrument_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TF_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Typpokynu_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Caszadaniprikazu_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cenaprikazu_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SL_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TP_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RRR_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Casotevreni_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cenaotevreni_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Casuzavreni_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cenauzavreni_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lot_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Caszrusenipokynu_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pips_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Komise_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Swap_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Zisk_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vyslednyzisk_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tag_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Poznamka_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vlastni1_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vlastni2_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vlastni3_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vlastni4_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vlastni5_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vlastni6_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Link_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Zhodnoceni_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.na1_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MFE_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MAE_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.na2_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RRRz_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BuySell_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Flag_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TabPage_statistiky = New System.Windows.Forms.TabPage()
        Me.TabControl_statistiky = New System.Windows.Forms.TabControl()
        Me.TabPage_statistiky_prehled = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel_statistiky = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label_statistiky_pocatecnistav = New System.Windows.Forms.Label()
        Me.Label_statistiky_stavuctu = New System.Windows.Forms.Label()
        Me.Label_statistiky_zisk = New System.Windows.Forms.Label()
        Me.Label_statistiky_zisk2 = New System.Windows.Forms.Label()
        Me.Label_statistiky_zisk_v_hrubim = New System.Windows.Forms.Label()
        Me.Label_statistiky_zhodnoceni = New System.Windows.Forms.Label()
        Me.Label_statistiky_pocetobchodu = New System.Windows.Forms.Label()
        Me.Label_statistiky_uspesnost = New System.Windows.Forms.Label()
        Me.Label_statistiky_prumernyzisk = New System.Windows.Forms.Label()
        Me.Label_statistiky_nejvetsizisk = New System.Windows.Forms.Label()
        Me.Label_statistiky_nejvetsiztrata = New System.Windows.Forms.Label()
        Me.Label_statistiky_komise = New System.Windows.Forms.Label()
        Me.Label_statistiky_swap = New System.Windows.Forms.Label()
        Me.Label_statistiky_swapkomise = New System.Windows.Forms.Label()
        Me.Label_statistiky_komise_p = New System.Windows.Forms.Label()
        Me.Label_statistiky_swap_p = New System.Windows.Forms.Label()
        Me.Label_statistiky_swapkomise_p = New System.Windows.Forms.Label()
        Me.Label_statistiky_naklady = New System.Windows.Forms.Label()
        Me.Label_statistiky_prumerneRRR = New System.Windows.Forms.Label()
        Me.Label_statistiky_celkoveRRR = New System.Windows.Forms.Label()
        Me.Label_statistiky_prumerneRRRz = New System.Windows.Forms.Label()
        Me.Label_statistiky_celkoveRRRz = New System.Windows.Forms.Label()
        Me.Label_statistiky_prumernylot = New System.Windows.Forms.Label()
        Me.Label_statistiky_celkovylot = New System.Windows.Forms.Label()
        Me.Label_statistiky_nejvetsilot = New System.Windows.Forms.Label()
        Me.Label_statistiky_nejmensilot = New System.Windows.Forms.Label()
        Me.Label_statistiky_nejvetsiDD = New System.Windows.Forms.Label()
        Me.Label_statistiky_nejvetsiDDztrata = New System.Windows.Forms.Label()
        Me.Label_statistiky_nejvetsiDU = New System.Windows.Forms.Label()
        Me.Label_statistiky_nejvetsiDUzisk = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel_statistiky_MFE = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label_statistiky_prumermfe = New System.Windows.Forms.Label()
        Me.Label_statistiky_prumermae = New System.Windows.Forms.Label()
        Me.Label_statistiky_medianmfe = New System.Windows.Forms.Label()
        Me.Label_statistiky_medianmae = New System.Windows.Forms.Label()
        Me.Label_statistiky_nejvetsimfe = New System.Windows.Forms.Label()
        Me.Label_statistiky_nejmensimfe = New System.Windows.Forms.Label()
        Me.Label_statistiky_nejvetsimae = New System.Windows.Forms.Label()
        Me.Label_statistiky_nejmensimae = New System.Windows.Forms.Label()
        Me.TabPage_statistiky_equity = New System.Windows.Forms.TabPage()
        Me.Chart_statistiky_equity = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage_statistiky_buysell = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel_statistiky_buysell = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label_statistiky_buy = New System.Windows.Forms.Label()
        Me.Label_statistiky_buyobchody = New System.Windows.Forms.Label()
        Me.Label_statistiky_buy_zisk = New System.Windows.Forms.Label()
        Me.Label_statistiky_podilbuyobchodu2 = New System.Windows.Forms.Label()
        Me.ProgressBar_podilbuy = New System.Windows.Forms.ProgressBar()
        Me.Label_statistiky_sell = New System.Windows.Forms.Label()
        Me.Label_statistiky_sellobchody = New System.Windows.Forms.Label()
        Me.Label_statistiky_sell_zisk = New System.Windows.Forms.Label()
        Me.Label_statistiky_podilsellobchodu2 = New System.Windows.Forms.Label()
        Me.Chart_statistiky_buysell = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage_statistiky_rrr = New System.Windows.Forms.TabPage()
        Me.Chart_statistiky_rrr = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage_statistiky_casoveramce = New System.Windows.Forms.TabPage()
        Me.Chart_statistiky_casoveramce = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage_statistiky_instrumenty = New System.Windows.Forms.TabPage()
        Me.Vlajka_statistiky_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Instrument_statistiky_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pocet_statistiky_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Zisk_statistiky_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_statistiky = New System.Windows.Forms.DataGridView()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.ToolStripStatusLabel_cas = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel_stavbaterie = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel_pocetpolozek = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel_ziskoveobchody = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel_ztratoveobchody = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel_obchodybe = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel_stornovaneobchody = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel_pocetvkladu = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel_pocetvyberu = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel_vklady = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel_vybery = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel_ziskovychobchodu = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel_prumerneRRR = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel_prumernyzisk = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel_nejvetsiziskovyobchod = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel_nejvetsiztratovyobchod = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel_zhodnoceni = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel_zisk = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel_stavuctu = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage_graph = New System.Windows.Forms.TabPage()
        Me.ChromiumWebBrowser_graph = New CefSharp.WinForms.ChromiumWebBrowser()
        Me.TabPage_easteregg = New System.Windows.Forms.TabPage()
        Me.Label_easteregg = New System.Windows.Forms.Label()
        Me.Timer_cas = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_stavbaterie = New System.Windows.Forms.Timer(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart_equity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart_instrumenty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart_casoveramce, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart_statistiky_equity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart_statistiky_buysell, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart_statistiky_rrr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart_statistiky_casoveramce, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_statistiky, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl_hlavni.SuspendLayout()
        Me.TabPage_prehled.SuspendLayout()
        Me.FlowLayoutPanel_prehled.SuspendLayout()
        Me.TabControl_okno.SuspendLayout()
        Me.TabPage_equity.SuspendLayout()
        Me.TabPage_instrumenty.SuspendLayout()
        Me.FlowLayoutPanel_instrumenty.SuspendLayout()
        Me.TabPage_casoveramce.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage_watchlist.SuspendLayout()
        Me.TabPage_filtr.SuspendLayout()
        Me.FlowLayoutPanel_filtr.SuspendLayout()
        Me.TabPage_editor.SuspendLayout()
        Me.TabPage_denik.SuspendLayout()
        Me.TabPage_statistiky.SuspendLayout()
        Me.TabControl_statistiky.SuspendLayout()
        Me.TabPage_statistiky_prehled.SuspendLayout()
        Me.FlowLayoutPanel_statistiky.SuspendLayout()
        Me.FlowLayoutPanel_statistiky_MFE.SuspendLayout()
        Me.TabPage_statistiky_equity.SuspendLayout()
        Me.TabPage_statistiky_buysell.SuspendLayout()
        Me.FlowLayoutPanel_statistiky_buysell.SuspendLayout()
        Me.TabPage_statistiky_rrr.SuspendLayout()
        Me.TabPage_statistiky_casoveramce.SuspendLayout()
        Me.TabPage_statistiky_instrumenty.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage_graph.SuspendLayout()
        Me.TabPage_easteregg.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Size = New System.Drawing.Size(1184, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SouborToolStripMenuItem, Me.ÚpravyToolStripMenuItem, Me.ZobrazitToolStripMenuItem, Me.AnalyzovatToolStripMenuItem, Me.NástrojeToolStripMenuItem, Me.NápovědaToolStripMenuItem})
        '
        'SouborToolStripMenuItem
        '
        Me.SouborToolStripMenuItem.Text = "&Soubor"
        Me.SouborToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OtevritToolStripMenuItem, Me.ImportovatZMT4ToolStripMenuItem})
        Me.SouborToolStripMenuItem.Name = "SouborToolStripMenuItem"
        '
        'OtevritToolStripMenuItem
        '
        Me.OtevritToolStripMenuItem.Text = "&Otevřít databázi..."
        Me.OtevritToolStripMenuItem.Name = "OtevritToolStripMenuItem"
        '
        'ImportovatZMT4ToolStripMenuItem
        '
        Me.ImportovatZMT4ToolStripMenuItem.Text = "&Importovat z MT4"
        Me.ImportovatZMT4ToolStripMenuItem.Name = "ImportovatZMT4ToolStripMenuItem"
        '
        'ÚpravyToolStripMenuItem
        '
        Me.ÚpravyToolStripMenuItem.Text = "Ú&pravy"
        Me.ÚpravyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FiltrToolStripMenuItem, Me.VymazathledáníToolStripMenuItem})
        Me.ÚpravyToolStripMenuItem.Name = "ÚpravyToolStripMenuItem"
        '
        'FiltrToolStripMenuItem
        '
        Me.FiltrToolStripMenuItem.Text = "&Filtr"
        Me.FiltrToolStripMenuItem.Name = "FiltrToolStripMenuItem"
        '
        'VymazathledáníToolStripMenuItem
        '
        Me.VymazathledáníToolStripMenuItem.Text = "&Vymazat hledání"
        Me.VymazathledáníToolStripMenuItem.Enabled = False
        Me.VymazathledáníToolStripMenuItem.Name = "VymazathledáníToolStripMenuItem"
        '
        'ZobrazitToolStripMenuItem
        '
        Me.ZobrazitToolStripMenuItem.Text = "&Zobrazit"
        Me.ZobrazitToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KosToolStripMenuItem, Me.StavovyradekToolStripMenuItem})
        Me.ZobrazitToolStripMenuItem.Name = "ZobrazitToolStripMenuItem"
        '
        'KosToolStripMenuItem
        '
        Me.KosToolStripMenuItem.Text = "&Koš"
        Me.KosToolStripMenuItem.Name = "KosToolStripMenuItem"
        '
        'StavovyradekToolStripMenuItem
        '
        Me.StavovyradekToolStripMenuItem.Text = "&Stavový řádek..."
        Me.StavovyradekToolStripMenuItem.Name = "StavovyradekToolStripMenuItem"
        '
        'AnalyzovatToolStripMenuItem
        '
        Me.AnalyzovatToolStripMenuItem.Text = "&Analyzovat"
        Me.AnalyzovatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NakladyToolStripMenuItem, Me.StatistikaziskuToolStripMenuItem})
        Me.AnalyzovatToolStripMenuItem.Name = "AnalyzovatToolStripMenuItem"
        '
        'NakladyToolStripMenuItem
        '
        Me.NakladyToolStripMenuItem.Text = "&Náklady"
        Me.NakladyToolStripMenuItem.Name = "NakladyToolStripMenuItem"
        '
        'StatistikaziskuToolStripMenuItem
        '
        Me.StatistikaziskuToolStripMenuItem.Text = "&Statistika zisků v časovém rozmezí"
        Me.StatistikaziskuToolStripMenuItem.Name = "StatistikaziskuToolStripMenuItem"
        '
        'NástrojeToolStripMenuItem
        '
        Me.NástrojeToolStripMenuItem.Text = "&Nástroje"
        Me.NástrojeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KalkulatorToolStripMenuItem, Me.ChecklistToolStripMenuItem, Me.EkonomickykalendarToolStripMenuItem, Me.TabulkaToolStripMenuItem})
        Me.NástrojeToolStripMenuItem.Name = "NástrojeToolStripMenuItem"
        '
        'KalkulatorToolStripMenuItem
        '
        Me.KalkulatorToolStripMenuItem.Text = "&Kalkulátor"
        Me.KalkulatorToolStripMenuItem.Name = "KalkulatorToolStripMenuItem"
        '
        'ChecklistToolStripMenuItem
        '
        Me.ChecklistToolStripMenuItem.Text = "&Checklist"
        Me.ChecklistToolStripMenuItem.Name = "ChecklistToolStripMenuItem"
        '
        'EkonomickykalendarToolStripMenuItem
        '
        Me.EkonomickykalendarToolStripMenuItem.Text = "&Ekonomický kalendář"
        Me.EkonomickykalendarToolStripMenuItem.Name = "EkonomickykalendarToolStripMenuItem"
        '
        'TabulkaToolStripMenuItem
        '
        Me.TabulkaToolStripMenuItem.Text = "&Tabulka do editoru..."
        Me.TabulkaToolStripMenuItem.Name = "TabulkaToolStripMenuItem"
        '
        'NápovědaToolStripMenuItem
        '
        Me.NápovědaToolStripMenuItem.Text = "Nápo&věda"
        Me.NápovědaToolStripMenuItem.Name = "NápovědaToolStripMenuItem"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Size = New System.Drawing.Size(1184, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HledatToolStripTextBox, Me.ToolStripProgressBar_loading})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'HledatToolStripTextBox
        '
        Me.HledatToolStripTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.HledatToolStripTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.HledatToolStripTextBox.Size = New System.Drawing.Size(250, 25)
        Me.HledatToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(250, 0)
        Me.HledatToolStripTextBox.Text = "Hledat"
        Me.HledatToolStripTextBox.Name = "HledatToolStripTextBox"
        '
        'ToolStripProgressBar_loading
        '
        Me.ToolStripProgressBar_loading.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripProgressBar_loading.Size = New System.Drawing.Size(150, 22)
        Me.ToolStripProgressBar_loading.Name = "ToolStripProgressBar_loading"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 49)
        Me.SplitContainer1.Size = New System.Drawing.Size(1184, 662)
        Me.SplitContainer1.SplitterDistance = 607
        Me.SplitContainer1.TabIndex = 2
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl_hlavni)
        Me.SplitContainer1.Panel2.Controls.Add(Me.FlowLayoutPanel1)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'TabControl_hlavni
        '
        Me.TabControl_hlavni.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl_hlavni.Controls.Add(Me.TabPage_prehled)
        Me.TabControl_hlavni.Controls.Add(Me.TabPage_denik)
        Me.TabControl_hlavni.Controls.Add(Me.TabPage_statistiky)
        Me.TabControl_hlavni.Name = "TabControl_hlavni"
        '
        'TabPage_prehled
        '
        Me.TabPage_prehled.Text = "Přehled"
        Me.TabPage_prehled.UseVisualStyleBackColor = True
        Me.TabPage_prehled.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_prehled.Controls.Add(Me.TabControl_okno)
        Me.TabPage_prehled.Controls.Add(Me.TabControl1)
        Me.TabPage_prehled.Controls.Add(Me.FlowLayoutPanel_prehled)
        Me.TabPage_prehled.Name = "TabPage_prehled"
        '
        'FlowLayoutPanel_prehled
        '
        Me.FlowLayoutPanel_prehled.AutoScroll = True
        Me.FlowLayoutPanel_prehled.Dock = System.Windows.Forms.DockStyle.Left
        Me.FlowLayoutPanel_prehled.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_prehled.WrapContents = False
        Me.FlowLayoutPanel_prehled.Size = New System.Drawing.Size(300, 575)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_pocatecnistav)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_zisk)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_zisk_v_hrubim)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_komise)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_swap)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_swapkomise)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_komise_p)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_swap_p)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_swapkomise_p)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_naklady)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_prumerneRRR)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_celkoveRRR)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_prumerneRRRz)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_celkoveRRRz)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_prumernylot)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_celkovylot)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_buyobchody)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_sellobchody)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_podilbuyobchodu)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_podilbuyobchodu2)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_podilsellobchodu2)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_prumermfe)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_prumermae)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_medianmfe)
        Me.FlowLayoutPanel_prehled.Controls.Add(Me.Label_medianmae)
        Me.FlowLayoutPanel_prehled.Name = "FlowLayoutPanel_prehled"
        '
        'Label_pocatecnistav
        '
        Me.Label_pocatecnistav.AutoSize = True
        Me.Label_pocatecnistav.Text = "Počáteční stav účtu:"
        Me.Label_pocatecnistav.Name = "Label_pocatecnistav"
        '
        'Label_zisk
        '
        Me.Label_zisk.AutoSize = True
        Me.Label_zisk.Text = "Celkový zisk + swap + komise:"
        Me.Label_zisk.Name = "Label_zisk"
        '
        'Label_zisk_v_hrubim
        '
        Me.Label_zisk_v_hrubim.AutoSize = True
        Me.Label_zisk_v_hrubim.Text = "Celkový zisk (bez nákladů):"
        Me.Label_zisk_v_hrubim.Name = "Label_zisk_v_hrubim"
        '
        'Label_komise
        '
        Me.Label_komise.AutoSize = True
        Me.Label_komise.Text = "Celková komise:"
        Me.Label_komise.Name = "Label_komise"
        '
        'Label_swap
        '
        Me.Label_swap.AutoSize = True
        Me.Label_swap.Text = "Celkový swap:"
        Me.Label_swap.Name = "Label_swap"
        '
        'Label_swapkomise
        '
        Me.Label_swapkomise.AutoSize = True
        Me.Label_swapkomise.Text = "Celkový swap + komise:"
        Me.Label_swapkomise.Name = "Label_swapkomise"
        '
        'Label_komise_p
        '
        Me.Label_komise_p.AutoSize = True
        Me.Label_komise_p.Text = "Průměrná komise:"
        Me.Label_komise_p.Name = "Label_komise_p"
        '
        'Label_swap_p
        '
        Me.Label_swap_p.AutoSize = True
        Me.Label_swap_p.Text = "Průměrný swap:"
        Me.Label_swap_p.Name = "Label_swap_p"
        '
        'Label_swapkomise_p
        '
        Me.Label_swapkomise_p.AutoSize = True
        Me.Label_swapkomise_p.Text = "Průměrný swap + komise:"
        Me.Label_swapkomise_p.Name = "Label_swapkomise_p"
        '
        'Label_naklady
        '
        Me.Label_naklady.AutoSize = True
        Me.Label_naklady.Text = "Náklady:"
        Me.Label_naklady.Name = "Label_naklady"
        '
        'Label_prumerneRRR
        '
        Me.Label_prumerneRRR.AutoSize = True
        Me.Label_prumerneRRR.Text = "Průměrné RRR (teoretické):"
        Me.Label_prumerneRRR.Name = "Label_prumerneRRR"
        '
        'Label_celkoveRRR
        '
        Me.Label_celkoveRRR.AutoSize = True
        Me.Label_celkoveRRR.Text = "Součet RRR (teoretické):"
        Me.Label_celkoveRRR.Name = "Label_celkoveRRR"
        '
        'Label_prumerneRRRz
        '
        Me.Label_prumerneRRRz.AutoSize = True
        Me.Label_prumerneRRRz.Text = "Průměrné RRR (skutečné):"
        Me.Label_prumerneRRRz.Name = "Label_prumerneRRRz"
        '
        'Label_celkoveRRRz
        '
        Me.Label_celkoveRRRz.AutoSize = True
        Me.Label_celkoveRRRz.Text = "Součet RRR (skutečné):"
        Me.Label_celkoveRRRz.Name = "Label_celkoveRRRz"
        '
        'Label_prumernylot
        '
        Me.Label_prumernylot.AutoSize = True
        Me.Label_prumernylot.Text = "Průměrný lot:"
        Me.Label_prumernylot.Name = "Label_prumernylot"
        '
        'Label_celkovylot
        '
        Me.Label_celkovylot.AutoSize = True
        Me.Label_celkovylot.Text = "Součet lotů:"
        Me.Label_celkovylot.Name = "Label_celkovylot"
        '
        'Label_buyobchody
        '
        Me.Label_buyobchody.AutoSize = True
        Me.Label_buyobchody.Text = "▲ Buy obchody:"
        Me.Label_buyobchody.Name = "Label_buyobchody"
        '
        'Label_sellobchody
        '
        Me.Label_sellobchody.AutoSize = True
        Me.Label_sellobchody.Text = "▼ Sell obchody:"
        Me.Label_sellobchody.Name = "Label_sellobchody"
        '
        'Label_podilbuyobchodu
        '
        Me.Label_podilbuyobchodu.AutoSize = True
        Me.Label_podilbuyobchodu.Text = "Podíl Buy/Sell obchodů:"
        Me.Label_podilbuyobchodu.Name = "Label_podilbuyobchodu"
        '
        'Label_podilbuyobchodu2
        '
        Me.Label_podilbuyobchodu2.AutoSize = True
        Me.Label_podilbuyobchodu2.Text = "%"
        Me.Label_podilbuyobchodu2.Name = "Label_podilbuyobchodu2"
        '
        'Label_podilsellobchodu2
        '
        Me.Label_podilsellobchodu2.AutoSize = True
        Me.Label_podilsellobchodu2.Text = "%"
        Me.Label_podilsellobchodu2.Name = "Label_podilsellobchodu2"
        '
        'Label_prumermfe
        '
        Me.Label_prumermfe.AutoSize = True
        Me.Label_prumermfe.Text = "Průměr MFE:"
        Me.Label_prumermfe.Name = "Label_prumermfe"
        '
        'Label_prumermae
        '
        Me.Label_prumermae.AutoSize = True
        Me.Label_prumermae.Text = "Průměr MAE:"
        Me.Label_prumermae.Name = "Label_prumermae"
        '
        'Label_medianmfe
        '
        Me.Label_medianmfe.AutoSize = True
        Me.Label_medianmfe.Text = "Medián MFE:"
        Me.Label_medianmfe.Name = "Label_medianmfe"
        '
        'Label_medianmae
        '
        Me.Label_medianmae.AutoSize = True
        Me.Label_medianmae.Text = "Medián MAE:"
        Me.Label_medianmae.Name = "Label_medianmae"
        '
        'TabControl_okno
        '
        Me.TabControl_okno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl_okno.Controls.Add(Me.TabPage_equity)
        Me.TabControl_okno.Controls.Add(Me.TabPage_instrumenty)
        Me.TabControl_okno.Controls.Add(Me.TabPage_casoveramce)
        Me.TabControl_okno.Name = "TabControl_okno"
        '
        'TabPage_equity
        '
        Me.TabPage_equity.Text = "Vývoj účtu"
        Me.TabPage_equity.UseVisualStyleBackColor = True
        Me.TabPage_equity.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_equity.Controls.Add(Me.Chart_equity)
        Me.TabPage_equity.Name = "TabPage_equity"
        '
        'Chart_equity
        '
        ChartArea_equity.Name = "ChartArea1"
        Me.Chart_equity.ChartAreas.Add(ChartArea_equity)
        Me.Chart_equity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart_equity.Text = "Vývoj účtu"
        Series_equity.ChartArea = "ChartArea1"
        Series_equity.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series_equity.Name = "Vývoj účtu"
        Me.Chart_equity.Series.Add(Series_equity)
        Me.Chart_equity.Name = "Chart_equity"
        '
        'TabPage_instrumenty
        '
        Me.TabPage_instrumenty.Text = "Instrumenty"
        Me.TabPage_instrumenty.UseVisualStyleBackColor = True
        Me.TabPage_instrumenty.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_instrumenty.Controls.Add(Me.Chart_instrumenty)
        Me.TabPage_instrumenty.Controls.Add(Me.FlowLayoutPanel_instrumenty)
        Me.TabPage_instrumenty.Name = "TabPage_instrumenty"
        '
        'FlowLayoutPanel_instrumenty
        '
        Me.FlowLayoutPanel_instrumenty.AutoSize = True
        Me.FlowLayoutPanel_instrumenty.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel_instrumenty.Size = New System.Drawing.Size(500, 10)
        Me.FlowLayoutPanel_instrumenty.Name = "FlowLayoutPanel_instrumenty"
        '
        'Chart_instrumenty
        '
        ChartArea_instrumenty.Name = "ChartArea1"
        Me.Chart_instrumenty.ChartAreas.Add(ChartArea_instrumenty)
        Me.Chart_instrumenty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart_instrumenty.Text = "Instrumenty"
        Series_instrumenty.ChartArea = "ChartArea1"
        Series_instrumenty.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series_instrumenty.Name = "Instrumenty"
        Me.Chart_instrumenty.Series.Add(Series_instrumenty)
        Me.Chart_instrumenty.Name = "Chart_instrumenty"
        '
        'TabPage_casoveramce
        '
        Me.TabPage_casoveramce.Text = "Časové rámce"
        Me.TabPage_casoveramce.UseVisualStyleBackColor = True
        Me.TabPage_casoveramce.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_casoveramce.Controls.Add(Me.Chart_casoveramce)
        Me.TabPage_casoveramce.Name = "TabPage_casoveramce"
        '
        'Chart_casoveramce
        '
        ChartArea_casoveramce.Name = "ChartArea1"
        Me.Chart_casoveramce.ChartAreas.Add(ChartArea_casoveramce)
        Me.Chart_casoveramce.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart_casoveramce.Text = "Časové rámce"
        Series_casoveramce.ChartArea = "ChartArea1"
        Series_casoveramce.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column
        Series_casoveramce.Name = "Časové rámce"
        Me.Chart_casoveramce.Series.Add(Series_casoveramce)
        Me.Chart_casoveramce.Name = "Chart_casoveramce"
        '
        'TabControl1
        '
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Controls.Add(Me.TabPage_watchlist)
        Me.TabControl1.Controls.Add(Me.TabPage_filtr)
        Me.TabControl1.Controls.Add(Me.TabPage_editor)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.TabControl1.Size = New System.Drawing.Size(320, 575)
        Me.TabControl1.Name = "TabControl1"
        '
        'TabPage_watchlist
        '
        Me.TabPage_watchlist.Text = "Watchlist"
        Me.TabPage_watchlist.UseVisualStyleBackColor = True
        Me.TabPage_watchlist.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_watchlist.Controls.Add(Me.ListBox_watchlist)
        Me.TabPage_watchlist.Name = "TabPage_watchlist"
        '
        'ListBox_watchlist
        '
        Me.ListBox_watchlist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_watchlist.IntegralHeight = False
        Me.ListBox_watchlist.Name = "ListBox_watchlist"
        '
        'TabPage_filtr
        '
        Me.TabPage_filtr.Text = "Filtr statistik"
        Me.TabPage_filtr.UseVisualStyleBackColor = True
        Me.TabPage_filtr.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_filtr.Controls.Add(Me.FlowLayoutPanel_filtr)
        Me.TabPage_filtr.Name = "TabPage_filtr"
        '
        'FlowLayoutPanel_filtr
        '
        Me.FlowLayoutPanel_filtr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_filtr.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_filtr.WrapContents = False
        Me.FlowLayoutPanel_filtr.Controls.Add(Me.CheckBox_den_v_tydnu)
        Me.FlowLayoutPanel_filtr.Controls.Add(Me.ComboBox_dny)
        Me.FlowLayoutPanel_filtr.Controls.Add(Me.ComboBox_dny_vypocet)
        Me.FlowLayoutPanel_filtr.Controls.Add(Me.ComboBox_historie)
        Me.FlowLayoutPanel_filtr.Controls.Add(Me.CheckBox_hodiny)
        Me.FlowLayoutPanel_filtr.Controls.Add(Me.ComboBox_hodiny)
        Me.FlowLayoutPanel_filtr.Controls.Add(Me.CheckBox_instrumenty)
        Me.FlowLayoutPanel_filtr.Controls.Add(Me.ComboBox_instrumenty)
        Me.FlowLayoutPanel_filtr.Controls.Add(Me.CheckBox_TF)
        Me.FlowLayoutPanel_filtr.Controls.Add(Me.ComboBox_TF)
        Me.FlowLayoutPanel_filtr.Controls.Add(Me.CheckBox_typpokynu)
        Me.FlowLayoutPanel_filtr.Controls.Add(Me.ComboBox_typpokynu)
        Me.FlowLayoutPanel_filtr.Name = "FlowLayoutPanel_filtr"
        '
        'CheckBox_den_v_tydnu
        '
        Me.CheckBox_den_v_tydnu.AutoSize = True
        Me.CheckBox_den_v_tydnu.Text = "Filtrovat dle dne v týdnu"
        Me.CheckBox_den_v_tydnu.Name = "CheckBox_den_v_tydnu"
        '
        'ComboBox_dny
        '
        Me.ComboBox_dny.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_dny.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox_dny.Items.AddRange(New Object() {"Neděle", "Pondělí", "Úterý", "Středa", "Čtvrtek", "Pátek", "Sobota"})
        Me.ComboBox_dny.Name = "ComboBox_dny"
        '
        'ComboBox_dny_vypocet
        '
        Me.ComboBox_dny_vypocet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_dny_vypocet.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox_dny_vypocet.Items.AddRange(New Object() {"Čas zadání příkazu", "Čas otevření", "Čas uzavření"})
        Me.ComboBox_dny_vypocet.Name = "ComboBox_dny_vypocet"
        '
        'ComboBox_historie
        '
        Me.ComboBox_historie.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_historie.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox_historie.Items.AddRange(New Object() {"Dnes", "Tento týden", "Tento měsíc", "Celá historie"})
        Me.ComboBox_historie.Name = "ComboBox_historie"
        '
        'CheckBox_hodiny
        '
        Me.CheckBox_hodiny.AutoSize = True
        Me.CheckBox_hodiny.Text = "Filtrovat dle hodiny"
        Me.CheckBox_hodiny.Name = "CheckBox_hodiny"
        '
        'ComboBox_hodiny
        '
        Me.ComboBox_hodiny.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_hodiny.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox_hodiny.Items.AddRange(New Object() {"0:00", "1:00", "2:00", "3:00", "4:00", "5:00", "6:00", "7:00", "8:00", "9:00", "10:00", "11:00", "12:00", "13:00", "14:00", "15:00", "16:00", "17:00", "18:00", "19:00", "20:00", "21:00", "22:00", "23:00"})
        Me.ComboBox_hodiny.Name = "ComboBox_hodiny"
        '
        'CheckBox_instrumenty
        '
        Me.CheckBox_instrumenty.AutoSize = True
        Me.CheckBox_instrumenty.Text = "Filtrovat dle instrumentu"
        Me.CheckBox_instrumenty.Name = "CheckBox_instrumenty"
        '
        'ComboBox_instrumenty
        '
        Me.ComboBox_instrumenty.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_instrumenty.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox_instrumenty.Name = "ComboBox_instrumenty"
        '
        'CheckBox_TF
        '
        Me.CheckBox_TF.AutoSize = True
        Me.CheckBox_TF.Text = "Filtrovat dle TF"
        Me.CheckBox_TF.Name = "CheckBox_TF"
        '
        'ComboBox_TF
        '
        Me.ComboBox_TF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_TF.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox_TF.Items.AddRange(New Object() {"30 S", "1 M", "3 M", "5 M", "15 M", "30 M", "45 M", "1 H", "4 H", "5 H", "6 H", "1 D", "1 W", "1 MN"})
        Me.ComboBox_TF.Name = "ComboBox_TF"
        '
        'CheckBox_typpokynu
        '
        Me.CheckBox_typpokynu.AutoSize = True
        Me.CheckBox_typpokynu.Text = "Filtrovat dle typu pokynu"
        Me.CheckBox_typpokynu.Name = "CheckBox_typpokynu"
        '
        'ComboBox_typpokynu
        '
        Me.ComboBox_typpokynu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_typpokynu.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox_typpokynu.Items.AddRange(New Object() {"Buy", "Sell", "Buy Limit", "Sell Limit", "Buy Stop", "Sell Stop", "Vklad", "Výběr"})
        Me.ComboBox_typpokynu.Name = "ComboBox_typpokynu"
        '
        'TabPage_editor
        '
        Me.TabPage_editor.Text = "Editor"
        Me.TabPage_editor.UseVisualStyleBackColor = True
        Me.TabPage_editor.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_editor.Controls.Add(Me.RichTextBox_editor)
        Me.TabPage_editor.Name = "TabPage_editor"
        '
        'RichTextBox_editor
        '
        Me.RichTextBox_editor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox_editor.Name = "RichTextBox_editor"
        '
        'TabPage_denik
        '
        Me.TabPage_denik.Text = "Deník"
        Me.TabPage_denik.UseVisualStyleBackColor = True
        Me.TabPage_denik.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_denik.Controls.Add(Me.DataGridView1)
        Me.TabPage_denik.Name = "TabPage_denik"
        '
        'ID_column
        '
        Me.ID_column.HeaderText = "ID"
        Me.ID_column.Name = "ID_column"
        '
        'Graf_column
        '
        Me.Graf_column.HeaderText = "Graf"
        Me.Graf_column.Text = "Graf"
        Me.Graf_column.UseColumnTextForButtonValue = True
        Me.Graf_column.Width = 60
        Me.Graf_column.Name = "Graf_column"
        '
        'Detaily_column
        '
        Me.Detaily_column.HeaderText = "Detaily"
        Me.Detaily_column.Text = "Detaily"
        Me.Detaily_column.UseColumnTextForButtonValue = True
        Me.Detaily_column.Width = 60
        Me.Detaily_column.Name = "Detaily_column"
        '
        'Instrument_column
        '
        Me.Instrument_column.HeaderText = "Instrument"
        Me.Instrument_column.Name = "Instrument_column"
        '
        'TF_column
        '
        Me.TF_column.HeaderText = "TF"
        Me.TF_column.Name = "TF_column"
        '
        'Typpokynu_column
        '
        Me.Typpokynu_column.HeaderText = "Typ pokynu"
        Me.Typpokynu_column.Name = "Typpokynu_column"
        '
        'Caszadaniprikazu_column
        '
        Me.Caszadaniprikazu_column.HeaderText = "Čas zadání příkazu"
        Me.Caszadaniprikazu_column.Name = "Caszadaniprikazu_column"
        '
        'Cenaprikazu_column
        '
        Me.Cenaprikazu_column.HeaderText = "Cena příkazu"
        Me.Cenaprikazu_column.Name = "Cenaprikazu_column"
        '
        'SL_column
        '
        Me.SL_column.HeaderText = "SL"
        Me.SL_column.Name = "SL_column"
        '
        'TP_column
        '
        Me.TP_column.HeaderText = "TP"
        Me.TP_column.Name = "TP_column"
        '
        'RRR_column
        '
        Me.RRR_column.HeaderText = "RRR"
        Me.RRR_column.Name = "RRR_column"
        '
        'Casotevreni_column
        '
        Me.Casotevreni_column.HeaderText = "Čas otevření"
        Me.Casotevreni_column.Name = "Casotevreni_column"
        '
        'Cenaotevreni_column
        '
        Me.Cenaotevreni_column.HeaderText = "Cena otevření"
        Me.Cenaotevreni_column.Name = "Cenaotevreni_column"
        '
        'Casuzavreni_column
        '
        Me.Casuzavreni_column.HeaderText = "Čas uzavření"
        Me.Casuzavreni_column.Name = "Casuzavreni_column"
        '
        'Cenauzavreni_column
        '
        Me.Cenauzavreni_column.HeaderText = "Cena uzavření"
        Me.Cenauzavreni_column.Name = "Cenauzavreni_column"
        '
        'Lot_column
        '
        Me.Lot_column.HeaderText = "Lot"
        Me.Lot_column.Name = "Lot_column"
        '
        'Caszrusenipokynu_column
        '
        Me.Caszrusenipokynu_column.HeaderText = "Čas zrušení pokynu"
        Me.Caszrusenipokynu_column.Name = "Caszrusenipokynu_column"
        '
        'Pips_column
        '
        Me.Pips_column.HeaderText = "Pips"
        Me.Pips_column.Name = "Pips_column"
        '
        'Komise_column
        '
        Me.Komise_column.HeaderText = "Komise"
        Me.Komise_column.Name = "Komise_column"
        '
        'Swap_column
        '
        Me.Swap_column.HeaderText = "Swap"
        Me.Swap_column.Name = "Swap_column"
        '
        'Zisk_column
        '
        Me.Zisk_column.HeaderText = "Zisk"
        Me.Zisk_column.Name = "Zisk_column"
        '
        'Vyslednyzisk_column
        '
        Me.Vyslednyzisk_column.HeaderText = "Výsledný zisk"
        Me.Vyslednyzisk_column.Name = "Vyslednyzisk_column"
        '
        'Tag_column
        '
        Me.Tag_column.HeaderText = "Tag"
        Me.Tag_column.Name = "Tag_column"
        '
        'Poznamka_column
        '
        Me.Poznamka_column.HeaderText = "Poznámka"
        Me.Poznamka_column.Name = "Poznamka_column"
        '
        'Vlastni1_column
        '
        Me.Vlastni1_column.HeaderText = "Vlastní 1"
        Me.Vlastni1_column.Name = "Vlastni1_column"
        '
        'Vlastni2_column
        '
        Me.Vlastni2_column.HeaderText = "Vlastní 2"
        Me.Vlastni2_column.Name = "Vlastni2_column"
        '
        'Vlastni3_column
        '
        Me.Vlastni3_column.HeaderText = "Vlastní 3"
        Me.Vlastni3_column.Name = "Vlastni3_column"
        '
        'Vlastni4_column
        '
        Me.Vlastni4_column.HeaderText = "Vlastní 4"
        Me.Vlastni4_column.Name = "Vlastni4_column"
        '
        'Vlastni5_column
        '
        Me.Vlastni5_column.HeaderText = "Vlastní 5"
        Me.Vlastni5_column.Name = "Vlastni5_column"
        '
        'Vlastni6_column
        '
        Me.Vlastni6_column.HeaderText = "Vlastní 6"
        Me.Vlastni6_column.Name = "Vlastni6_column"
        '
        'Link_column
        '
        Me.Link_column.HeaderText = "Link"
        Me.Link_column.Name = "Link_column"
        '
        'Zhodnoceni_column
        '
        Me.Zhodnoceni_column.HeaderText = "Zhodnocení"
        Me.Zhodnoceni_column.Name = "Zhodnoceni_column"
        '
        'na1_column
        '
        Me.na1_column.HeaderText = "na"
        Me.na1_column.Visible = False
        Me.na1_column.Name = "na1_column"
        '
        'MFE_column
        '
        Me.MFE_column.HeaderText = "MFE"
        Me.MFE_column.Name = "MFE_column"
        '
        'MAE_column
        '
        Me.MAE_column.HeaderText = "MAE"
        Me.MAE_column.Name = "MAE_column"
        '
        'na2_column
        '
        Me.na2_column.HeaderText = "na"
        Me.na2_column.Visible = False
        Me.na2_column.Name = "na2_column"
        '
        'RRRz_column
        '
        Me.RRRz_column.HeaderText = "RRR (skutečné)"
        Me.RRRz_column.Name = "RRRz_column"
        '
        'BuySell_column
        '
        Me.BuySell_column.HeaderText = "Buy/Sell"
        Me.BuySell_column.Name = "BuySell_column"
        '
        'Flag_Column
        '
        Me.Flag_Column.HeaderText = "Vlajka"
        Me.Flag_Column.Name = "Flag_Column"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_column, Me.Graf_column, Me.Detaily_column, Me.Instrument_column, Me.TF_column, Me.Typpokynu_column, Me.Caszadaniprikazu_column, Me.Cenaprikazu_column, Me.SL_column, Me.TP_column, Me.RRR_column, Me.Casotevreni_column, Me.Cenaotevreni_column, Me.Casuzavreni_column, Me.Cenauzavreni_column, Me.Lot_column, Me.Caszrusenipokynu_column, Me.Pips_column, Me.Komise_column, Me.Swap_column, Me.Zisk_column, Me.Vyslednyzisk_column, Me.Tag_column, Me.Poznamka_column, Me.Vlastni1_column, Me.Vlastni2_column, Me.Vlastni3_column, Me.Vlastni4_column, Me.Vlastni5_column, Me.Vlastni6_column, Me.Link_column, Me.Zhodnoceni_column, Me.na1_column, Me.MFE_column, Me.MAE_column, Me.na2_column, Me.RRRz_column, Me.BuySell_column, Me.Flag_Column})
        Me.DataGridView1.Name = "DataGridView1"
        '
        'TabPage_statistiky
        '
        Me.TabPage_statistiky.Text = "Statistiky"
        Me.TabPage_statistiky.UseVisualStyleBackColor = True
        Me.TabPage_statistiky.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_statistiky.Controls.Add(Me.TabControl_statistiky)
        Me.TabPage_statistiky.Name = "TabPage_statistiky"
        '
        'TabControl_statistiky
        '
        Me.TabControl_statistiky.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl_statistiky.Controls.Add(Me.TabPage_statistiky_prehled)
        Me.TabControl_statistiky.Controls.Add(Me.TabPage_statistiky_equity)
        Me.TabControl_statistiky.Controls.Add(Me.TabPage_statistiky_buysell)
        Me.TabControl_statistiky.Controls.Add(Me.TabPage_statistiky_rrr)
        Me.TabControl_statistiky.Controls.Add(Me.TabPage_statistiky_casoveramce)
        Me.TabControl_statistiky.Controls.Add(Me.TabPage_statistiky_instrumenty)
        Me.TabControl_statistiky.Name = "TabControl_statistiky"
        '
        'TabPage_statistiky_prehled
        '
        Me.TabPage_statistiky_prehled.Text = "Přehled"
        Me.TabPage_statistiky_prehled.UseVisualStyleBackColor = True
        Me.TabPage_statistiky_prehled.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_statistiky_prehled.Controls.Add(Me.FlowLayoutPanel_statistiky)
        Me.TabPage_statistiky_prehled.Name = "TabPage_statistiky_prehled"
        '
        'FlowLayoutPanel_statistiky
        '
        Me.FlowLayoutPanel_statistiky.AutoScroll = True
        Me.FlowLayoutPanel_statistiky.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_statistiky.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_pocatecnistav)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_stavuctu)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_zisk)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_zisk2)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_zisk_v_hrubim)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_zhodnoceni)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_pocetobchodu)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_uspesnost)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_prumernyzisk)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_nejvetsizisk)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_nejvetsiztrata)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_komise)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_swap)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_swapkomise)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_komise_p)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_swap_p)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_swapkomise_p)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_naklady)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_prumerneRRR)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_celkoveRRR)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_prumerneRRRz)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_celkoveRRRz)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_prumernylot)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_celkovylot)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_nejvetsilot)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_nejmensilot)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_nejvetsiDD)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_nejvetsiDDztrata)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_nejvetsiDU)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.Label_statistiky_nejvetsiDUzisk)
        Me.FlowLayoutPanel_statistiky.Controls.Add(Me.FlowLayoutPanel_statistiky_MFE)
        Me.FlowLayoutPanel_statistiky.Name = "FlowLayoutPanel_statistiky"
        '
        'Label_statistiky_pocatecnistav
        '
        Me.Label_statistiky_pocatecnistav.AutoSize = True
        Me.Label_statistiky_pocatecnistav.Text = "Počáteční stav účtu:"
        Me.Label_statistiky_pocatecnistav.Name = "Label_statistiky_pocatecnistav"
        '
        'Label_statistiky_stavuctu
        '
        Me.Label_statistiky_stavuctu.AutoSize = True
        Me.Label_statistiky_stavuctu.Text = "Zůstatek:"
        Me.Label_statistiky_stavuctu.Name = "Label_statistiky_stavuctu"
        '
        'Label_statistiky_zisk
        '
        Me.Label_statistiky_zisk.AutoSize = True
        Me.Label_statistiky_zisk.Text = "Zisk:"
        Me.Label_statistiky_zisk.Name = "Label_statistiky_zisk"
        '
        'Label_statistiky_zisk2
        '
        Me.Label_statistiky_zisk2.AutoSize = True
        Me.Label_statistiky_zisk2.Text = "Celkový zisk (včetně nákladů):"
        Me.Label_statistiky_zisk2.Name = "Label_statistiky_zisk2"
        '
        'Label_statistiky_zisk_v_hrubim
        '
        Me.Label_statistiky_zisk_v_hrubim.AutoSize = True
        Me.Label_statistiky_zisk_v_hrubim.Text = "Celkový zisk (bez nákladů):"
        Me.Label_statistiky_zisk_v_hrubim.Name = "Label_statistiky_zisk_v_hrubim"
        '
        'Label_statistiky_zhodnoceni
        '
        Me.Label_statistiky_zhodnoceni.AutoSize = True
        Me.Label_statistiky_zhodnoceni.Text = "Zhodnocení:"
        Me.Label_statistiky_zhodnoceni.Name = "Label_statistiky_zhodnoceni"
        '
        'Label_statistiky_pocetobchodu
        '
        Me.Label_statistiky_pocetobchodu.AutoSize = True
        Me.Label_statistiky_pocetobchodu.Text = "Počet obchodů:"
        Me.Label_statistiky_pocetobchodu.Name = "Label_statistiky_pocetobchodu"
        '
        'Label_statistiky_uspesnost
        '
        Me.Label_statistiky_uspesnost.AutoSize = True
        Me.Label_statistiky_uspesnost.Text = "Úspěšnost:"
        Me.Label_statistiky_uspesnost.Name = "Label_statistiky_uspesnost"
        '
        'Label_statistiky_prumernyzisk
        '
        Me.Label_statistiky_prumernyzisk.AutoSize = True
        Me.Label_statistiky_prumernyzisk.Text = "Průměrný zisk:"
        Me.Label_statistiky_prumernyzisk.Name = "Label_statistiky_prumernyzisk"
        '
        'Label_statistiky_nejvetsizisk
        '
        Me.Label_statistiky_nejvetsizisk.AutoSize = True
        Me.Label_statistiky_nejvetsizisk.Text = "Největší zisk:"
        Me.Label_statistiky_nejvetsizisk.Name = "Label_statistiky_nejvetsizisk"
        '
        'Label_statistiky_nejvetsiztrata
        '
        Me.Label_statistiky_nejvetsiztrata.AutoSize = True
        Me.Label_statistiky_nejvetsiztrata.Text = "Největší ztráta:"
        Me.Label_statistiky_nejvetsiztrata.Name = "Label_statistiky_nejvetsiztrata"
        '
        'Label_statistiky_komise
        '
        Me.Label_statistiky_komise.AutoSize = True
        Me.Label_statistiky_komise.Text = "Celková komise:"
        Me.Label_statistiky_komise.Name = "Label_statistiky_komise"
        '
        'Label_statistiky_swap
        '
        Me.Label_statistiky_swap.AutoSize = True
        Me.Label_statistiky_swap.Text = "Celkový swap:"
        Me.Label_statistiky_swap.Name = "Label_statistiky_swap"
        '
        'Label_statistiky_swapkomise
        '
        Me.Label_statistiky_swapkomise.AutoSize = True
        Me.Label_statistiky_swapkomise.Text = "Celkový swap + komise:"
        Me.Label_statistiky_swapkomise.Name = "Label_statistiky_swapkomise"
        '
        'Label_statistiky_komise_p
        '
        Me.Label_statistiky_komise_p.AutoSize = True
        Me.Label_statistiky_komise_p.Text = "Průměrná komise:"
        Me.Label_statistiky_komise_p.Name = "Label_statistiky_komise_p"
        '
        'Label_statistiky_swap_p
        '
        Me.Label_statistiky_swap_p.AutoSize = True
        Me.Label_statistiky_swap_p.Text = "Průměrný swap:"
        Me.Label_statistiky_swap_p.Name = "Label_statistiky_swap_p"
        '
        'Label_statistiky_swapkomise_p
        '
        Me.Label_statistiky_swapkomise_p.AutoSize = True
        Me.Label_statistiky_swapkomise_p.Text = "Průměrný swap + komise:"
        Me.Label_statistiky_swapkomise_p.Name = "Label_statistiky_swapkomise_p"
        '
        'Label_statistiky_naklady
        '
        Me.Label_statistiky_naklady.AutoSize = True
        Me.Label_statistiky_naklady.Text = "Náklady:"
        Me.Label_statistiky_naklady.Name = "Label_statistiky_naklady"
        '
        'Label_statistiky_prumerneRRR
        '
        Me.Label_statistiky_prumerneRRR.AutoSize = True
        Me.Label_statistiky_prumerneRRR.Text = "Průměrné RRR (teoretické):"
        Me.Label_statistiky_prumerneRRR.Name = "Label_statistiky_prumerneRRR"
        '
        'Label_statistiky_celkoveRRR
        '
        Me.Label_statistiky_celkoveRRR.AutoSize = True
        Me.Label_statistiky_celkoveRRR.Text = "Součet RRR (teoretické):"
        Me.Label_statistiky_celkoveRRR.Name = "Label_statistiky_celkoveRRR"
        '
        'Label_statistiky_prumerneRRRz
        '
        Me.Label_statistiky_prumerneRRRz.AutoSize = True
        Me.Label_statistiky_prumerneRRRz.Text = "Průměrné RRR (skutečné):"
        Me.Label_statistiky_prumerneRRRz.Name = "Label_statistiky_prumerneRRRz"
        '
        'Label_statistiky_celkoveRRRz
        '
        Me.Label_statistiky_celkoveRRRz.AutoSize = True
        Me.Label_statistiky_celkoveRRRz.Text = "Součet RRR (skutečné):"
        Me.Label_statistiky_celkoveRRRz.Name = "Label_statistiky_celkoveRRRz"
        '
        'Label_statistiky_prumernylot
        '
        Me.Label_statistiky_prumernylot.AutoSize = True
        Me.Label_statistiky_prumernylot.Text = "Průměrný lot:"
        Me.Label_statistiky_prumernylot.Name = "Label_statistiky_prumernylot"
        '
        'Label_statistiky_celkovylot
        '
        Me.Label_statistiky_celkovylot.AutoSize = True
        Me.Label_statistiky_celkovylot.Text = "Součet lotů:"
        Me.Label_statistiky_celkovylot.Name = "Label_statistiky_celkovylot"
        '
        'Label_statistiky_nejvetsilot
        '
        Me.Label_statistiky_nejvetsilot.AutoSize = True
        Me.Label_statistiky_nejvetsilot.Text = "Největší lot:"
        Me.Label_statistiky_nejvetsilot.Name = "Label_statistiky_nejvetsilot"
        '
        'Label_statistiky_nejmensilot
        '
        Me.Label_statistiky_nejmensilot.AutoSize = True
        Me.Label_statistiky_nejmensilot.Text = "Nejmenší lot:"
        Me.Label_statistiky_nejmensilot.Name = "Label_statistiky_nejmensilot"
        '
        'Label_statistiky_nejvetsiDD
        '
        Me.Label_statistiky_nejvetsiDD.AutoSize = True
        Me.Label_statistiky_nejvetsiDD.Text = "Největší DD:"
        Me.Label_statistiky_nejvetsiDD.Name = "Label_statistiky_nejvetsiDD"
        '
        'Label_statistiky_nejvetsiDDztrata
        '
        Me.Label_statistiky_nejvetsiDDztrata.AutoSize = True
        Me.Label_statistiky_nejvetsiDDztrata.Text = "Největší DD:"
        Me.Label_statistiky_nejvetsiDDztrata.Name = "Label_statistiky_nejvetsiDDztrata"
        '
        'Label_statistiky_nejvetsiDU
        '
        Me.Label_statistiky_nejvetsiDU.AutoSize = True
        Me.Label_statistiky_nejvetsiDU.Text = "Největší DU:"
        Me.Label_statistiky_nejvetsiDU.Name = "Label_statistiky_nejvetsiDU"
        '
        'Label_statistiky_nejvetsiDUzisk
        '
        Me.Label_statistiky_nejvetsiDUzisk.AutoSize = True
        Me.Label_statistiky_nejvetsiDUzisk.Text = "Největší DU:"
        Me.Label_statistiky_nejvetsiDUzisk.Name = "Label_statistiky_nejvetsiDUzisk"
        '
        'FlowLayoutPanel_statistiky_MFE
        '
        Me.FlowLayoutPanel_statistiky_MFE.AutoSize = True
        Me.FlowLayoutPanel_statistiky_MFE.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_statistiky_MFE.WrapContents = False
        Me.FlowLayoutPanel_statistiky_MFE.Controls.Add(Me.Label_statistiky_prumermfe)
        Me.FlowLayoutPanel_statistiky_MFE.Controls.Add(Me.Label_statistiky_prumermae)
        Me.FlowLayoutPanel_statistiky_MFE.Controls.Add(Me.Label_statistiky_medianmfe)
        Me.FlowLayoutPanel_statistiky_MFE.Controls.Add(Me.Label_statistiky_medianmae)
        Me.FlowLayoutPanel_statistiky_MFE.Controls.Add(Me.Label_statistiky_nejvetsimfe)
        Me.FlowLayoutPanel_statistiky_MFE.Controls.Add(Me.Label_statistiky_nejmensimfe)
        Me.FlowLayoutPanel_statistiky_MFE.Controls.Add(Me.Label_statistiky_nejvetsimae)
        Me.FlowLayoutPanel_statistiky_MFE.Controls.Add(Me.Label_statistiky_nejmensimae)
        Me.FlowLayoutPanel_statistiky_MFE.Name = "FlowLayoutPanel_statistiky_MFE"
        '
        'Label_statistiky_prumermfe
        '
        Me.Label_statistiky_prumermfe.AutoSize = True
        Me.Label_statistiky_prumermfe.Text = "Průměr MFE:"
        Me.Label_statistiky_prumermfe.Name = "Label_statistiky_prumermfe"
        '
        'Label_statistiky_prumermae
        '
        Me.Label_statistiky_prumermae.AutoSize = True
        Me.Label_statistiky_prumermae.Text = "Průměr MAE:"
        Me.Label_statistiky_prumermae.Name = "Label_statistiky_prumermae"
        '
        'Label_statistiky_medianmfe
        '
        Me.Label_statistiky_medianmfe.AutoSize = True
        Me.Label_statistiky_medianmfe.Text = "Medián MFE:"
        Me.Label_statistiky_medianmfe.Name = "Label_statistiky_medianmfe"
        '
        'Label_statistiky_medianmae
        '
        Me.Label_statistiky_medianmae.AutoSize = True
        Me.Label_statistiky_medianmae.Text = "Medián MAE:"
        Me.Label_statistiky_medianmae.Name = "Label_statistiky_medianmae"
        '
        'Label_statistiky_nejvetsimfe
        '
        Me.Label_statistiky_nejvetsimfe.AutoSize = True
        Me.Label_statistiky_nejvetsimfe.Text = "Největší MFE:"
        Me.Label_statistiky_nejvetsimfe.Name = "Label_statistiky_nejvetsimfe"
        '
        'Label_statistiky_nejmensimfe
        '
        Me.Label_statistiky_nejmensimfe.AutoSize = True
        Me.Label_statistiky_nejmensimfe.Text = "Nejmenší MFE:"
        Me.Label_statistiky_nejmensimfe.Name = "Label_statistiky_nejmensimfe"
        '
        'Label_statistiky_nejvetsimae
        '
        Me.Label_statistiky_nejvetsimae.AutoSize = True
        Me.Label_statistiky_nejvetsimae.Text = "Největší MAE:"
        Me.Label_statistiky_nejvetsimae.Name = "Label_statistiky_nejvetsimae"
        '
        'Label_statistiky_nejmensimae
        '
        Me.Label_statistiky_nejmensimae.AutoSize = True
        Me.Label_statistiky_nejmensimae.Text = "Nejmenší MAE:"
        Me.Label_statistiky_nejmensimae.Name = "Label_statistiky_nejmensimae"
        '
        'TabPage_statistiky_equity
        '
        Me.TabPage_statistiky_equity.Text = "Vývoj účtu"
        Me.TabPage_statistiky_equity.UseVisualStyleBackColor = True
        Me.TabPage_statistiky_equity.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_statistiky_equity.Controls.Add(Me.Chart_statistiky_equity)
        Me.TabPage_statistiky_equity.Name = "TabPage_statistiky_equity"
        '
        'Chart_statistiky_equity
        '
        ChartArea_statistiky_equity.Name = "ChartArea1"
        Me.Chart_statistiky_equity.ChartAreas.Add(ChartArea_statistiky_equity)
        Me.Chart_statistiky_equity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart_statistiky_equity.Text = "Vývoj účtu"
        Series_statistiky_equity.ChartArea = "ChartArea1"
        Series_statistiky_equity.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series_statistiky_equity.Name = "Vývoj účtu"
        Me.Chart_statistiky_equity.Series.Add(Series_statistiky_equity)
        Me.Chart_statistiky_equity.Name = "Chart_statistiky_equity"
        '
        'TabPage_statistiky_buysell
        '
        Me.TabPage_statistiky_buysell.Text = "Buy/Sell"
        Me.TabPage_statistiky_buysell.UseVisualStyleBackColor = True
        Me.TabPage_statistiky_buysell.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_statistiky_buysell.Controls.Add(Me.Chart_statistiky_buysell)
        Me.TabPage_statistiky_buysell.Controls.Add(Me.FlowLayoutPanel_statistiky_buysell)
        Me.TabPage_statistiky_buysell.Name = "TabPage_statistiky_buysell"
        '
        'FlowLayoutPanel_statistiky_buysell
        '
        Me.FlowLayoutPanel_statistiky_buysell.AutoSize = True
        Me.FlowLayoutPanel_statistiky_buysell.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel_statistiky_buysell.Controls.Add(Me.Label_statistiky_buy)
        Me.FlowLayoutPanel_statistiky_buysell.Controls.Add(Me.Label_statistiky_buyobchody)
        Me.FlowLayoutPanel_statistiky_buysell.Controls.Add(Me.Label_statistiky_buy_zisk)
        Me.FlowLayoutPanel_statistiky_buysell.Controls.Add(Me.Label_statistiky_podilbuyobchodu2)
        Me.FlowLayoutPanel_statistiky_buysell.Controls.Add(Me.ProgressBar_podilbuy)
        Me.FlowLayoutPanel_statistiky_buysell.Controls.Add(Me.Label_statistiky_sell)
        Me.FlowLayoutPanel_statistiky_buysell.Controls.Add(Me.Label_statistiky_sellobchody)
        Me.FlowLayoutPanel_statistiky_buysell.Controls.Add(Me.Label_statistiky_sell_zisk)
        Me.FlowLayoutPanel_statistiky_buysell.Controls.Add(Me.Label_statistiky_podilsellobchodu2)
        Me.FlowLayoutPanel_statistiky_buysell.Name = "FlowLayoutPanel_statistiky_buysell"
        '
        'Label_statistiky_buy
        '
        Me.Label_statistiky_buy.AutoSize = True
        Me.Label_statistiky_buy.Text = "▲ Buy:"
        Me.Label_statistiky_buy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label_statistiky_buy.Name = "Label_statistiky_buy"
        '
        'Label_statistiky_buyobchody
        '
        Me.Label_statistiky_buyobchody.AutoSize = True
        Me.Label_statistiky_buyobchody.Text = "0"
        Me.Label_statistiky_buyobchody.Name = "Label_statistiky_buyobchody"
        '
        'Label_statistiky_buy_zisk
        '
        Me.Label_statistiky_buy_zisk.AutoSize = True
        Me.Label_statistiky_buy_zisk.Text = "0"
        Me.Label_statistiky_buy_zisk.Name = "Label_statistiky_buy_zisk"
        '
        'Label_statistiky_podilbuyobchodu2
        '
        Me.Label_statistiky_podilbuyobchodu2.AutoSize = True
        Me.Label_statistiky_podilbuyobchodu2.Text = "%"
        Me.Label_statistiky_podilbuyobchodu2.Name = "Label_statistiky_podilbuyobchodu2"
        '
        'ProgressBar_podilbuy
        '
        Me.ProgressBar_podilbuy.Size = New System.Drawing.Size(200, 16)
        Me.ProgressBar_podilbuy.Name = "ProgressBar_podilbuy"
        '
        'Label_statistiky_sell
        '
        Me.Label_statistiky_sell.AutoSize = True
        Me.Label_statistiky_sell.Text = "▼ Sell:"
        Me.Label_statistiky_sell.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label_statistiky_sell.Name = "Label_statistiky_sell"
        '
        'Label_statistiky_sellobchody
        '
        Me.Label_statistiky_sellobchody.AutoSize = True
        Me.Label_statistiky_sellobchody.Text = "0"
        Me.Label_statistiky_sellobchody.Name = "Label_statistiky_sellobchody"
        '
        'Label_statistiky_sell_zisk
        '
        Me.Label_statistiky_sell_zisk.AutoSize = True
        Me.Label_statistiky_sell_zisk.Text = "0"
        Me.Label_statistiky_sell_zisk.Name = "Label_statistiky_sell_zisk"
        '
        'Label_statistiky_podilsellobchodu2
        '
        Me.Label_statistiky_podilsellobchodu2.AutoSize = True
        Me.Label_statistiky_podilsellobchodu2.Text = "%"
        Me.Label_statistiky_podilsellobchodu2.Name = "Label_statistiky_podilsellobchodu2"
        '
        'Chart_statistiky_buysell
        '
        ChartArea_statistiky_buysell.Name = "ChartArea1"
        Me.Chart_statistiky_buysell.ChartAreas.Add(ChartArea_statistiky_buysell)
        Me.Chart_statistiky_buysell.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart_statistiky_buysell.Text = "Buy/Sell"
        Series_statistiky_buysell.ChartArea = "ChartArea1"
        Series_statistiky_buysell.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series_statistiky_buysell.Name = "Buy/Sell"
        Me.Chart_statistiky_buysell.Series.Add(Series_statistiky_buysell)
        Me.Chart_statistiky_buysell.Name = "Chart_statistiky_buysell"
        '
        'TabPage_statistiky_rrr
        '
        Me.TabPage_statistiky_rrr.Text = "RRR"
        Me.TabPage_statistiky_rrr.UseVisualStyleBackColor = True
        Me.TabPage_statistiky_rrr.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_statistiky_rrr.Controls.Add(Me.Chart_statistiky_rrr)
        Me.TabPage_statistiky_rrr.Name = "TabPage_statistiky_rrr"
        '
        'Chart_statistiky_rrr
        '
        ChartArea_statistiky_rrr.Name = "ChartArea1"
        Me.Chart_statistiky_rrr.ChartAreas.Add(ChartArea_statistiky_rrr)
        Me.Chart_statistiky_rrr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart_statistiky_rrr.Text = "RRR (skutečné)"
        Series_statistiky_rrr.ChartArea = "ChartArea1"
        Series_statistiky_rrr.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column
        Series_statistiky_rrr.Name = "RRR (skutečné)"
        Me.Chart_statistiky_rrr.Series.Add(Series_statistiky_rrr)
        Me.Chart_statistiky_rrr.Name = "Chart_statistiky_rrr"
        '
        'TabPage_statistiky_casoveramce
        '
        Me.TabPage_statistiky_casoveramce.Text = "Časové rámce"
        Me.TabPage_statistiky_casoveramce.UseVisualStyleBackColor = True
        Me.TabPage_statistiky_casoveramce.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_statistiky_casoveramce.Controls.Add(Me.Chart_statistiky_casoveramce)
        Me.TabPage_statistiky_casoveramce.Name = "TabPage_statistiky_casoveramce"
        '
        'Chart_statistiky_casoveramce
        '
        ChartArea_statistiky_casoveramce.Name = "ChartArea1"
        Me.Chart_statistiky_casoveramce.ChartAreas.Add(ChartArea_statistiky_casoveramce)
        Me.Chart_statistiky_casoveramce.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart_statistiky_casoveramce.Text = "Časové rámce"
        Series_statistiky_casoveramce.ChartArea = "ChartArea1"
        Series_statistiky_casoveramce.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column
        Series_statistiky_casoveramce.Name = "Časové rámce"
        Me.Chart_statistiky_casoveramce.Series.Add(Series_statistiky_casoveramce)
        Me.Chart_statistiky_casoveramce.Name = "Chart_statistiky_casoveramce"
        '
        'TabPage_statistiky_instrumenty
        '
        Me.TabPage_statistiky_instrumenty.Text = "Instrumenty"
        Me.TabPage_statistiky_instrumenty.UseVisualStyleBackColor = True
        Me.TabPage_statistiky_instrumenty.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_statistiky_instrumenty.Controls.Add(Me.DataGridView_statistiky)
        Me.TabPage_statistiky_instrumenty.Name = "TabPage_statistiky_instrumenty"
        '
        'Vlajka_statistiky_column
        '
        Me.Vlajka_statistiky_column.HeaderText = ""
        Me.Vlajka_statistiky_column.Name = "Vlajka_statistiky_column"
        '
        'Instrument_statistiky_column
        '
        Me.Instrument_statistiky_column.HeaderText = "Instrument"
        Me.Instrument_statistiky_column.Name = "Instrument_statistiky_column"
        '
        'Pocet_statistiky_column
        '
        Me.Pocet_statistiky_column.HeaderText = "Počet obchodů"
        Me.Pocet_statistiky_column.Name = "Pocet_statistiky_column"
        '
        'Zisk_statistiky_column
        '
        Me.Zisk_statistiky_column.HeaderText = "Zisk"
        Me.Zisk_statistiky_column.Name = "Zisk_statistiky_column"
        '
        'DataGridView_statistiky
        '
        Me.DataGridView_statistiky.AllowUserToAddRows = False
        Me.DataGridView_statistiky.ReadOnly = True
        Me.DataGridView_statistiky.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_statistiky.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_statistiky.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Vlajka_statistiky_column, Me.Instrument_statistiky_column, Me.Pocet_statistiky_column, Me.Zisk_statistiky_column})
        Me.DataGridView_statistiky.Name = "DataGridView_statistiky"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Controls.Add(Me.ToolStripStatusLabel_cas)
        Me.FlowLayoutPanel1.Controls.Add(Me.ToolStripStatusLabel_stavbaterie)
        Me.FlowLayoutPanel1.Controls.Add(Me.ToolStripStatusLabel_pocetpolozek)
        Me.FlowLayoutPanel1.Controls.Add(Me.ToolStripStatusLabel_ziskoveobchody)
        Me.FlowLayoutPanel1.Controls.Add(Me.ToolStripStatusLabel_ztratoveobchody)
        Me.FlowLayoutPanel1.Controls.Add(Me.ToolStripStatusLabel_obchodybe)
        Me.FlowLayoutPanel1.Controls.Add(Me.ToolStripStatusLabel_stornovaneobchody)
        Me.FlowLayoutPanel1.Controls.Add(Me.ToolStripStatusLabel_pocetvkladu)
        Me.FlowLayoutPanel1.Controls.Add(Me.ToolStripStatusLabel_pocetvyberu)
        Me.FlowLayoutPanel1.Controls.Add(Me.ToolStripStatusLabel_vklady)
        Me.FlowLayoutPanel1.Controls.Add(Me.ToolStripStatusLabel_vybery)
        Me.FlowLayoutPanel1.Controls.Add(Me.ToolStripStatusLabel_ziskovychobchodu)
        Me.FlowLayoutPanel1.Controls.Add(Me.ToolStripStatusLabel_prumerneRRR)
        Me.FlowLayoutPanel1.Controls.Add(Me.ToolStripStatusLabel_prumernyzisk)
        Me.FlowLayoutPanel1.Controls.Add(Me.ToolStripStatusLabel_nejvetsiziskovyobchod)
        Me.FlowLayoutPanel1.Controls.Add(Me.ToolStripStatusLabel_nejvetsiztratovyobchod)
        Me.FlowLayoutPanel1.Controls.Add(Me.ToolStripStatusLabel_zhodnoceni)
        Me.FlowLayoutPanel1.Controls.Add(Me.ToolStripStatusLabel_zisk)
        Me.FlowLayoutPanel1.Controls.Add(Me.ToolStripStatusLabel_stavuctu)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        '
        'ToolStripStatusLabel_cas
        '
        Me.ToolStripStatusLabel_cas.AutoSize = True
        Me.ToolStripStatusLabel_cas.Margin = New System.Windows.Forms.Padding(3, 3, 12, 3)
        Me.ToolStripStatusLabel_cas.Text = "Čas"
        Me.ToolStripStatusLabel_cas.Name = "ToolStripStatusLabel_cas"
        '
        'ToolStripStatusLabel_stavbaterie
        '
        Me.ToolStripStatusLabel_stavbaterie.AutoSize = True
        Me.ToolStripStatusLabel_stavbaterie.Margin = New System.Windows.Forms.Padding(3, 3, 12, 3)
        Me.ToolStripStatusLabel_stavbaterie.Text = "Stav baterie:"
        Me.ToolStripStatusLabel_stavbaterie.Name = "ToolStripStatusLabel_stavbaterie"
        '
        'ToolStripStatusLabel_pocetpolozek
        '
        Me.ToolStripStatusLabel_pocetpolozek.AutoSize = True
        Me.ToolStripStatusLabel_pocetpolozek.Margin = New System.Windows.Forms.Padding(3, 3, 12, 3)
        Me.ToolStripStatusLabel_pocetpolozek.Text = "Počet obchodů:"
        Me.ToolStripStatusLabel_pocetpolozek.Name = "ToolStripStatusLabel_pocetpolozek"
        '
        'ToolStripStatusLabel_ziskoveobchody
        '
        Me.ToolStripStatusLabel_ziskoveobchody.AutoSize = True
        Me.ToolStripStatusLabel_ziskoveobchody.Margin = New System.Windows.Forms.Padding(3, 3, 12, 3)
        Me.ToolStripStatusLabel_ziskoveobchody.Text = "Ziskové obchody:"
        Me.ToolStripStatusLabel_ziskoveobchody.Name = "ToolStripStatusLabel_ziskoveobchody"
        '
        'ToolStripStatusLabel_ztratoveobchody
        '
        Me.ToolStripStatusLabel_ztratoveobchody.AutoSize = True
        Me.ToolStripStatusLabel_ztratoveobchody.Margin = New System.Windows.Forms.Padding(3, 3, 12, 3)
        Me.ToolStripStatusLabel_ztratoveobchody.Text = "Ztrátové obchody:"
        Me.ToolStripStatusLabel_ztratoveobchody.Name = "ToolStripStatusLabel_ztratoveobchody"
        '
        'ToolStripStatusLabel_obchodybe
        '
        Me.ToolStripStatusLabel_obchodybe.AutoSize = True
        Me.ToolStripStatusLabel_obchodybe.Margin = New System.Windows.Forms.Padding(3, 3, 12, 3)
        Me.ToolStripStatusLabel_obchodybe.Text = "Obchody BE:"
        Me.ToolStripStatusLabel_obchodybe.Name = "ToolStripStatusLabel_obchodybe"
        '
        'ToolStripStatusLabel_stornovaneobchody
        '
        Me.ToolStripStatusLabel_stornovaneobchody.AutoSize = True
        Me.ToolStripStatusLabel_stornovaneobchody.Margin = New System.Windows.Forms.Padding(3, 3, 12, 3)
        Me.ToolStripStatusLabel_stornovaneobchody.Text = "Zrušené pokyny:"
        Me.ToolStripStatusLabel_stornovaneobchody.Name = "ToolStripStatusLabel_stornovaneobchody"
        '
        'ToolStripStatusLabel_pocetvkladu
        '
        Me.ToolStripStatusLabel_pocetvkladu.AutoSize = True
        Me.ToolStripStatusLabel_pocetvkladu.Margin = New System.Windows.Forms.Padding(3, 3, 12, 3)
        Me.ToolStripStatusLabel_pocetvkladu.Text = "Počet vkladů:"
        Me.ToolStripStatusLabel_pocetvkladu.Name = "ToolStripStatusLabel_pocetvkladu"
        '
        'ToolStripStatusLabel_pocetvyberu
        '
        Me.ToolStripStatusLabel_pocetvyberu.AutoSize = True
        Me.ToolStripStatusLabel_pocetvyberu.Margin = New System.Windows.Forms.Padding(3, 3, 12, 3)
        Me.ToolStripStatusLabel_pocetvyberu.Text = "Počet výběrů:"
        Me.ToolStripStatusLabel_pocetvyberu.Name = "ToolStripStatusLabel_pocetvyberu"
        '
        'ToolStripStatusLabel_vklady
        '
        Me.ToolStripStatusLabel_vklady.AutoSize = True
        Me.ToolStripStatusLabel_vklady.Margin = New System.Windows.Forms.Padding(3, 3, 12, 3)
        Me.ToolStripStatusLabel_vklady.Text = "Vklady:"
        Me.ToolStripStatusLabel_vklady.Name = "ToolStripStatusLabel_vklady"
        '
        'ToolStripStatusLabel_vybery
        '
        Me.ToolStripStatusLabel_vybery.AutoSize = True
        Me.ToolStripStatusLabel_vybery.Margin = New System.Windows.Forms.Padding(3, 3, 12, 3)
        Me.ToolStripStatusLabel_vybery.Text = "Výběry:"
        Me.ToolStripStatusLabel_vybery.Name = "ToolStripStatusLabel_vybery"
        '
        'ToolStripStatusLabel_ziskovychobchodu
        '
        Me.ToolStripStatusLabel_ziskovychobchodu.AutoSize = True
        Me.ToolStripStatusLabel_ziskovychobchodu.Margin = New System.Windows.Forms.Padding(3, 3, 12, 3)
        Me.ToolStripStatusLabel_ziskovychobchodu.Text = "Úspěšnost:"
        Me.ToolStripStatusLabel_ziskovychobchodu.Name = "ToolStripStatusLabel_ziskovychobchodu"
        '
        'ToolStripStatusLabel_prumerneRRR
        '
        Me.ToolStripStatusLabel_prumerneRRR.AutoSize = True
        Me.ToolStripStatusLabel_prumerneRRR.Margin = New System.Windows.Forms.Padding(3, 3, 12, 3)
        Me.ToolStripStatusLabel_prumerneRRR.Text = "Průměrné RRR (skutečné):"
        Me.ToolStripStatusLabel_prumerneRRR.Name = "ToolStripStatusLabel_prumerneRRR"
        '
        'ToolStripStatusLabel_prumernyzisk
        '
        Me.ToolStripStatusLabel_prumernyzisk.AutoSize = True
        Me.ToolStripStatusLabel_prumernyzisk.Margin = New System.Windows.Forms.Padding(3, 3, 12, 3)
        Me.ToolStripStatusLabel_prumernyzisk.Text = "Průměrný zisk:"
        Me.ToolStripStatusLabel_prumernyzisk.Name = "ToolStripStatusLabel_prumernyzisk"
        '
        'ToolStripStatusLabel_nejvetsiziskovyobchod
        '
        Me.ToolStripStatusLabel_nejvetsiziskovyobchod.AutoSize = True
        Me.ToolStripStatusLabel_nejvetsiziskovyobchod.Margin = New System.Windows.Forms.Padding(3, 3, 12, 3)
        Me.ToolStripStatusLabel_nejvetsiziskovyobchod.Text = "Největší ziskový obchod:"
        Me.ToolStripStatusLabel_nejvetsiziskovyobchod.Name = "ToolStripStatusLabel_nejvetsiziskovyobchod"
        '
        'ToolStripStatusLabel_nejvetsiztratovyobchod
        '
        Me.ToolStripStatusLabel_nejvetsiztratovyobchod.AutoSize = True
        Me.ToolStripStatusLabel_nejvetsiztratovyobchod.Margin = New System.Windows.Forms.Padding(3, 3, 12, 3)
        Me.ToolStripStatusLabel_nejvetsiztratovyobchod.Text = "Největší ztrátový obchod:"
        Me.ToolStripStatusLabel_nejvetsiztratovyobchod.Name = "ToolStripStatusLabel_nejvetsiztratovyobchod"
        '
        'ToolStripStatusLabel_zhodnoceni
        '
        Me.ToolStripStatusLabel_zhodnoceni.AutoSize = True
        Me.ToolStripStatusLabel_zhodnoceni.Margin = New System.Windows.Forms.Padding(3, 3, 12, 3)
        Me.ToolStripStatusLabel_zhodnoceni.Text = "Zhodnocení:"
        Me.ToolStripStatusLabel_zhodnoceni.Name = "ToolStripStatusLabel_zhodnoceni"
        '
        'ToolStripStatusLabel_zisk
        '
        Me.ToolStripStatusLabel_zisk.AutoSize = True
        Me.ToolStripStatusLabel_zisk.Margin = New System.Windows.Forms.Padding(3, 3, 12, 3)
        Me.ToolStripStatusLabel_zisk.Text = "Zisk:"
        Me.ToolStripStatusLabel_zisk.Name = "ToolStripStatusLabel_zisk"
        '
        'ToolStripStatusLabel_stavuctu
        '
        Me.ToolStripStatusLabel_stavuctu.AutoSize = True
        Me.ToolStripStatusLabel_stavuctu.Margin = New System.Windows.Forms.Padding(3, 3, 12, 3)
        Me.ToolStripStatusLabel_stavuctu.Text = "Zůstatek:"
        Me.ToolStripStatusLabel_stavuctu.Name = "ToolStripStatusLabel_stavuctu"
        '
        'TabControl2
        '
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Controls.Add(Me.TabPage_graph)
        Me.TabControl2.Controls.Add(Me.TabPage_easteregg)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.None
        Me.TabControl2.Visible = False
        Me.TabControl2.Name = "TabControl2"
        '
        'TabPage_graph
        '
        Me.TabPage_graph.Text = "Graf"
        Me.TabPage_graph.UseVisualStyleBackColor = True
        Me.TabPage_graph.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_graph.Controls.Add(Me.ChromiumWebBrowser_graph)
        Me.TabPage_graph.Name = "TabPage_graph"
        '
        'ChromiumWebBrowser_graph
        '
        Me.ChromiumWebBrowser_graph.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChromiumWebBrowser_graph.Name = "ChromiumWebBrowser_graph"
        '
        'TabPage_easteregg
        '
        Me.TabPage_easteregg.Text = "Pepa Vomáčka"
        Me.TabPage_easteregg.UseVisualStyleBackColor = True
        Me.TabPage_easteregg.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_easteregg.Controls.Add(Me.Label_easteregg)
        Me.TabPage_easteregg.Name = "TabPage_easteregg"
        '
        'Label_easteregg
        '
        Me.Label_easteregg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_easteregg.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!)
        Me.Label_easteregg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_easteregg.Text = "Ahoj Pepo!"
        Me.Label_easteregg.Name = "Label_easteregg"
        '
        'Timer_cas
        '
        Me.Timer_cas.Interval = 1000
        '
        'Timer_stavbaterie
        '
        Me.Timer_stavbaterie.Interval = 5000
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 711)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Obchodní deník 3"
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart_equity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart_instrumenty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart_casoveramce, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart_statistiky_equity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart_statistiky_buysell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart_statistiky_rrr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart_statistiky_casoveramce, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_statistiky, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.TabPage_easteregg.ResumeLayout(False)
        Me.TabPage_graph.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.TabPage_statistiky_instrumenty.ResumeLayout(False)
        Me.TabPage_statistiky_casoveramce.ResumeLayout(False)
        Me.TabPage_statistiky_rrr.ResumeLayout(False)
        Me.FlowLayoutPanel_statistiky_buysell.ResumeLayout(False)
        Me.TabPage_statistiky_buysell.ResumeLayout(False)
        Me.TabPage_statistiky_equity.ResumeLayout(False)
        Me.FlowLayoutPanel_statistiky_MFE.ResumeLayout(False)
        Me.FlowLayoutPanel_statistiky.ResumeLayout(False)
        Me.TabPage_statistiky_prehled.ResumeLayout(False)
        Me.TabControl_statistiky.ResumeLayout(False)
        Me.TabPage_statistiky.ResumeLayout(False)
        Me.TabPage_denik.ResumeLayout(False)
        Me.TabPage_editor.ResumeLayout(False)
        Me.FlowLayoutPanel_filtr.ResumeLayout(False)
        Me.TabPage_filtr.ResumeLayout(False)
        Me.TabPage_watchlist.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_casoveramce.ResumeLayout(False)
        Me.FlowLayoutPanel_instrumenty.ResumeLayout(False)
        Me.TabPage_instrumenty.ResumeLayout(False)
        Me.TabPage_equity.ResumeLayout(False)
        Me.TabControl_okno.ResumeLayout(False)
        Me.FlowLayoutPanel_prehled.ResumeLayout(False)
        Me.TabPage_prehled.ResumeLayout(False)
        Me.TabControl_hlavni.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SouborToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtevritToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportovatZMT4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÚpravyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FiltrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VymazathledáníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZobrazitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StavovyradekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalyzovatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NakladyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatistikaziskuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NástrojeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KalkulatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChecklistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EkonomickykalendarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabulkaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NápovědaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents HledatToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripProgressBar_loading As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TabControl_hlavni As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_prehled As System.Windows.Forms.TabPage
    Friend WithEvents FlowLayoutPanel_prehled As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label_pocatecnistav As System.Windows.Forms.Label
    Friend WithEvents Label_zisk As System.Windows.Forms.Label
    Friend WithEvents Label_zisk_v_hrubim As System.Windows.Forms.Label
    Friend WithEvents Label_komise As System.Windows.Forms.Label
    Friend WithEvents Label_swap As System.Windows.Forms.Label
    Friend WithEvents Label_swapkomise As System.Windows.Forms.Label
    Friend WithEvents Label_komise_p As System.Windows.Forms.Label
    Friend WithEvents Label_swap_p As System.Windows.Forms.Label
    Friend WithEvents Label_swapkomise_p As System.Windows.Forms.Label
    Friend WithEvents Label_naklady As System.Windows.Forms.Label
    Friend WithEvents Label_prumerneRRR As System.Windows.Forms.Label
    Friend WithEvents Label_celkoveRRR As System.Windows.Forms.Label
    Friend WithEvents Label_prumerneRRRz As System.Windows.Forms.Label
    Friend WithEvents Label_celkoveRRRz As System.Windows.Forms.Label
    Friend WithEvents Label_prumernylot As System.Windows.Forms.Label
    Friend WithEvents Label_celkovylot As System.Windows.Forms.Label
    Friend WithEvents Label_buyobchody As System.Windows.Forms.Label
    Friend WithEvents Label_sellobchody As System.Windows.Forms.Label
    Friend WithEvents Label_podilbuyobchodu As System.Windows.Forms.Label
    Friend WithEvents Label_podilbuyobchodu2 As System.Windows.Forms.Label
    Friend WithEvents Label_podilsellobchodu2 As System.Windows.Forms.Label
    Friend WithEvents Label_prumermfe As System.Windows.Forms.Label
    Friend WithEvents Label_prumermae As System.Windows.Forms.Label
    Friend WithEvents Label_medianmfe As System.Windows.Forms.Label
    Friend WithEvents Label_medianmae As System.Windows.Forms.Label
    Friend WithEvents TabControl_okno As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_equity As System.Windows.Forms.TabPage
    Friend WithEvents Chart_equity As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage_instrumenty As System.Windows.Forms.TabPage
    Friend WithEvents FlowLayoutPanel_instrumenty As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Chart_instrumenty As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage_casoveramce As System.Windows.Forms.TabPage
    Friend WithEvents Chart_casoveramce As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_watchlist As System.Windows.Forms.TabPage
    Friend WithEvents ListBox_watchlist As System.Windows.Forms.ListBox
    Friend WithEvents TabPage_filtr As System.Windows.Forms.TabPage
    Friend WithEvents FlowLayoutPanel_filtr As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents CheckBox_den_v_tydnu As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_dny As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_dny_vypocet As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_historie As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_hodiny As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_hodiny As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_instrumenty As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_instrumenty As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_TF As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_TF As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_typpokynu As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_typpokynu As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage_editor As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox_editor As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage_denik As System.Windows.Forms.TabPage
    Friend WithEvents ID_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Graf_column As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Detaily_column As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Instrument_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TF_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Typpokynu_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Caszadaniprikazu_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cenaprikazu_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SL_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TP_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RRR_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Casotevreni_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cenaotevreni_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Casuzavreni_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cenauzavreni_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lot_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Caszrusenipokynu_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pips_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Komise_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Swap_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Zisk_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vyslednyzisk_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tag_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Poznamka_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vlastni1_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vlastni2_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vlastni3_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vlastni4_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vlastni5_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vlastni6_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Link_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Zhodnoceni_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents na1_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MFE_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MAE_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents na2_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RRRz_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BuySell_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flag_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage_statistiky As System.Windows.Forms.TabPage
    Friend WithEvents TabControl_statistiky As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_statistiky_prehled As System.Windows.Forms.TabPage
    Friend WithEvents FlowLayoutPanel_statistiky As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label_statistiky_pocatecnistav As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_stavuctu As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_zisk As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_zisk2 As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_zisk_v_hrubim As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_zhodnoceni As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_pocetobchodu As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_uspesnost As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_prumernyzisk As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_nejvetsizisk As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_nejvetsiztrata As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_komise As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_swap As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_swapkomise As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_komise_p As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_swap_p As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_swapkomise_p As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_naklady As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_prumerneRRR As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_celkoveRRR As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_prumerneRRRz As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_celkoveRRRz As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_prumernylot As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_celkovylot As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_nejvetsilot As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_nejmensilot As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_nejvetsiDD As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_nejvetsiDDztrata As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_nejvetsiDU As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_nejvetsiDUzisk As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel_statistiky_MFE As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label_statistiky_prumermfe As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_prumermae As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_medianmfe As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_medianmae As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_nejvetsimfe As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_nejmensimfe As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_nejvetsimae As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_nejmensimae As System.Windows.Forms.Label
    Friend WithEvents TabPage_statistiky_equity As System.Windows.Forms.TabPage
    Friend WithEvents Chart_statistiky_equity As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage_statistiky_buysell As System.Windows.Forms.TabPage
    Friend WithEvents FlowLayoutPanel_statistiky_buysell As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label_statistiky_buy As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_buyobchody As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_buy_zisk As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_podilbuyobchodu2 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_podilbuy As System.Windows.Forms.ProgressBar
    Friend WithEvents Label_statistiky_sell As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_sellobchody As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_sell_zisk As System.Windows.Forms.Label
    Friend WithEvents Label_statistiky_podilsellobchodu2 As System.Windows.Forms.Label
    Friend WithEvents Chart_statistiky_buysell As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage_statistiky_rrr As System.Windows.Forms.TabPage
    Friend WithEvents Chart_statistiky_rrr As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage_statistiky_casoveramce As System.Windows.Forms.TabPage
    Friend WithEvents Chart_statistiky_casoveramce As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage_statistiky_instrumenty As System.Windows.Forms.TabPage
    Friend WithEvents Vlajka_statistiky_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Instrument_statistiky_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pocet_statistiky_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Zisk_statistiky_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView_statistiky As System.Windows.Forms.DataGridView
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ToolStripStatusLabel_cas As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel_stavbaterie As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel_pocetpolozek As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel_ziskoveobchody As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel_ztratoveobchody As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel_obchodybe As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel_stornovaneobchody As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel_pocetvkladu As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel_pocetvyberu As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel_vklady As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel_vybery As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel_ziskovychobchodu As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel_prumerneRRR As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel_prumernyzisk As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel_nejvetsiziskovyobchod As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel_nejvetsiztratovyobchod As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel_zhodnoceni As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel_zisk As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel_stavuctu As System.Windows.Forms.Label
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_graph As System.Windows.Forms.TabPage
    Friend WithEvents ChromiumWebBrowser_graph As CefSharp.WinForms.ChromiumWebBrowser
    Friend WithEvents TabPage_easteregg As System.Windows.Forms.TabPage
    Friend WithEvents Label_easteregg As System.Windows.Forms.Label
    Friend WithEvents Timer_cas As System.Windows.Forms.Timer
    Friend WithEvents Timer_stavbaterie As System.Windows.Forms.Timer
End Class
