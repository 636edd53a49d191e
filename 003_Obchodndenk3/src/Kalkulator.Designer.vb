Partial Class Kalkulator
    Inherits System.Windows.Forms.Form

    'POZNÁMKA: Následující procedura je vyžadována Návrhářem formulářů Windows
    'Můžete ji upravit pomocí Návrháře formulářů Windows.  
    'Neupravujte ji pomocí editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Kalkulator))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage_vypocet_risku = New System.Windows.Forms.TabPage()
        Me.CheckBox_vypocet_risku_velikostuctu_sec = New System.Windows.Forms.CheckBox()
        Me.GroupBox_vypocet_risku_velikostuctu_sec = New System.Windows.Forms.GroupBox()
        Me.TextBox_vypocet_risku_riskcastka_sec = New System.Windows.Forms.TextBox()
        Me.Button_vypocet_risku_copy_sec = New System.Windows.Forms.Button()
        Me.NumericUpDown_vypocet_risku_velikostuctu_sec = New System.Windows.Forms.NumericUpDown()
        Me.Label_vypocet_risku_mena4 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label_vypocet_risku_mena3 = New System.Windows.Forms.Label()
        Me.NumericUpDown_vypocet_risku_velikostuctu = New System.Windows.Forms.NumericUpDown()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.Button_vypocet_risku_copy = New System.Windows.Forms.Button()
        Me.Label_vypocet_risku_mena2 = New System.Windows.Forms.Label()
        Me.TextBox_vypocet_risku_riskcastka = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label_vypocet_risku_mena = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ComboBox_vypocet_risku_riskovane_procento = New System.Windows.Forms.ComboBox()
        Me.TabPage_rrr = New System.Windows.Forms.TabPage()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.RadioButton_sl = New System.Windows.Forms.RadioButton()
        Me.RadioButton_otevreni = New System.Windows.Forms.RadioButton()
        Me.RadioButton_tp = New System.Windows.Forms.RadioButton()
        Me.TextBox_BE = New System.Windows.Forms.TextBox()
        Me.Button_copy4 = New System.Windows.Forms.Button()
        Me.TextBox_vysledek4 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button_copy3 = New System.Windows.Forms.Button()
        Me.TextBox_vysledek3 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Button_copy2 = New System.Windows.Forms.Button()
        Me.TextBox_vysledek2 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Button_copy = New System.Windows.Forms.Button()
        Me.TextBox_vysledek = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox_SL = New System.Windows.Forms.TextBox()
        Me.TextBox_TP = New System.Windows.Forms.TextBox()
        Me.TabPage_R = New System.Windows.Forms.TabPage()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Button_prevod_R_copy2 = New System.Windows.Forms.Button()
        Me.Label_prevod_R_mena4 = New System.Windows.Forms.Label()
        Me.TextBox_prevod_R_vysledek2 = New System.Windows.Forms.TextBox()
        Me.Label_prevod_R_mena2 = New System.Windows.Forms.Label()
        Me.NumericUpDown_prevod_R_castka = New System.Windows.Forms.NumericUpDown()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label_prevod_R_pocetR = New System.Windows.Forms.Label()
        Me.Button_prevod_R_copy1 = New System.Windows.Forms.Button()
        Me.Label_prevod_R_mena3 = New System.Windows.Forms.Label()
        Me.TextBox_prevod_R_vysledek1 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown_prevod_R_pocetR = New System.Windows.Forms.NumericUpDown()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label_prevod_R_mena = New System.Windows.Forms.Label()
        Me.NumericUpDown_prevod_R_jednoR = New System.Windows.Forms.NumericUpDown()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TabPage_kelly = New System.Windows.Forms.TabPage()
        Me.NumericUpDown_kelly_prumerneRRR = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown_kelly_uspesnost = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumericUpDown_kelly_pocet_ziskovych_obchodu = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_kelly_pocet_ztratovych_obchodu = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button1_kelly = New System.Windows.Forms.Button()
        Me.TextBox2_kelly = New System.Windows.Forms.TextBox()
        Me.TabPage_pivoty = New System.Windows.Forms.TabPage()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox_pivot_open = New System.Windows.Forms.TextBox()
        Me.RadioButton_pivot_demarks = New System.Windows.Forms.RadioButton()
        Me.RadioButton_pivot_camarilla = New System.Windows.Forms.RadioButton()
        Me.RadioButton_pivot_fibonacci = New System.Windows.Forms.RadioButton()
        Me.RadioButton_pivot_woodies = New System.Windows.Forms.RadioButton()
        Me.RadioButton_pivot_standard = New System.Windows.Forms.RadioButton()
        Me.Button7_pivot = New System.Windows.Forms.Button()
        Me.Button6_pivot = New System.Windows.Forms.Button()
        Me.Button5_pivot = New System.Windows.Forms.Button()
        Me.Button4_pivot = New System.Windows.Forms.Button()
        Me.Button3_pivot = New System.Windows.Forms.Button()
        Me.Button2_pivot = New System.Windows.Forms.Button()
        Me.Button1_pivot = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox_pivot_S3 = New System.Windows.Forms.TextBox()
        Me.TextBox_pivot_S2 = New System.Windows.Forms.TextBox()
        Me.TextBox_pivot_S1 = New System.Windows.Forms.TextBox()
        Me.TextBox_pivot_pivot = New System.Windows.Forms.TextBox()
        Me.TextBox_pivot_R1 = New System.Windows.Forms.TextBox()
        Me.TextBox_pivot_R2 = New System.Windows.Forms.TextBox()
        Me.TextBox_pivot_R3 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox_pivot_close = New System.Windows.Forms.TextBox()
        Me.TextBox_pivot_low = New System.Windows.Forms.TextBox()
        Me.TextBox_pivot_high = New System.Windows.Forms.TextBox()
        Me.TabPage_gann = New System.Windows.Forms.TabPage()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Button_gann_copy = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TabPage_BunnyGirl = New System.Windows.Forms.TabPage()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TabControl_BG = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button_BG_copy5 = New System.Windows.Forms.Button()
        Me.Button_BG_copy4 = New System.Windows.Forms.Button()
        Me.Button_BG_copy3 = New System.Windows.Forms.Button()
        Me.Button_BG_copy2 = New System.Windows.Forms.Button()
        Me.Button_BG_copy1 = New System.Windows.Forms.Button()
        Me.NumericUpDown_BG_SP = New System.Windows.Forms.NumericUpDown()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox_BG1 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown_BG_Prekrizeni = New System.Windows.Forms.NumericUpDown()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox_BG5 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox_BG4 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox_BG3 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox_BG2 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Button_BG_UP = New System.Windows.Forms.Button()
        Me.Button_BG_DOWN = New System.Windows.Forms.Button()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Button_BG_copy5_2 = New System.Windows.Forms.Button()
        Me.Button_BG_copy4_2 = New System.Windows.Forms.Button()
        Me.Button_BG_copy3_2 = New System.Windows.Forms.Button()
        Me.Button_BG_copy2_2 = New System.Windows.Forms.Button()
        Me.Button_BG_copy1_2 = New System.Windows.Forms.Button()
        Me.NumericUpDown_BG_SP_2 = New System.Windows.Forms.NumericUpDown()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox_BG1_2 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown_BG_Prekrizeni_2 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_BG5_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_BG4_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_BG3_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_BG2_2 = New System.Windows.Forms.TextBox()
        Me.Button_BG_UP_2 = New System.Windows.Forms.Button()
        Me.Button_BG_DOWN_2 = New System.Windows.Forms.Button()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TabPage_ps = New System.Windows.Forms.TabPage()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Instrument = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kurz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumericUpDown_ps_kurz = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_ps_vstup = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_ps_risk = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_ps_sl = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_ps_pocet_kontraktu = New System.Windows.Forms.NumericUpDown()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label_kurz = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Button_ps_copy = New System.Windows.Forms.Button()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox_ps_Lot = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.ComboBox_ps_instrument = New System.Windows.Forms.ComboBox()
        Me.TabPage_casovapasma = New System.Windows.Forms.TabPage()
        Me.Label_casovapasma_sydney = New System.Windows.Forms.Label()
        Me.Label_casovapasma_newyork = New System.Windows.Forms.Label()
        Me.Label_casovapasma_londyn = New System.Windows.Forms.Label()
        Me.Label_casovapasma_lokalnicas = New System.Windows.Forms.Label()
        Me.Label_casovapasma_tokio = New System.Windows.Forms.Label()
        Me.Label_casovapasma_tokio2 = New System.Windows.Forms.Label()
        Me.Label_casovapasma_sydney2 = New System.Windows.Forms.Label()
        Me.Label_casovapasma_newyork2 = New System.Windows.Forms.Label()
        Me.Label_casovapasma_londyn2 = New System.Windows.Forms.Label()
        Me.CheckBox_vzdy_navrchu = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.TabControl1.SuspendLayout()
        Me.TabPage_vypocet_risku.SuspendLayout()
        Me.GroupBox_vypocet_risku_velikostuctu_sec.SuspendLayout()
        CType(Me.NumericUpDown_vypocet_risku_velikostuctu_sec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_vypocet_risku_velikostuctu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_rrr.SuspendLayout()
        Me.TabPage_R.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDown_prevod_R_castka, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown_prevod_R_pocetR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_prevod_R_jednoR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_kelly.SuspendLayout()
        CType(Me.NumericUpDown_kelly_prumerneRRR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown_kelly_uspesnost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_kelly_pocet_ziskovych_obchodu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_kelly_pocet_ztratovych_obchodu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_pivoty.SuspendLayout()
        Me.TabPage_gann.SuspendLayout()
        Me.TabPage_BunnyGirl.SuspendLayout()
        Me.TabControl_BG.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.NumericUpDown_BG_SP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_BG_Prekrizeni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.NumericUpDown_BG_SP_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_BG_Prekrizeni_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_ps.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_ps_kurz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_ps_vstup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_ps_risk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_ps_sl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_ps_pocet_kontraktu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_casovapasma.SuspendLayout()
        Me.SuspendLayout()
        'TabControl1
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage_vypocet_risku)
        Me.TabControl1.Controls.Add(Me.TabPage_rrr)
        Me.TabControl1.Controls.Add(Me.TabPage_R)
        Me.TabControl1.Controls.Add(Me.TabPage_kelly)
        Me.TabControl1.Controls.Add(Me.TabPage_pivoty)
        Me.TabControl1.Controls.Add(Me.TabPage_gann)
        Me.TabControl1.Controls.Add(Me.TabPage_BunnyGirl)
        Me.TabControl1.Controls.Add(Me.TabPage_ps)
        Me.TabControl1.Controls.Add(Me.TabPage_casovapasma)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(535, 378)
        Me.TabControl1.TabIndex = 0
        'TabPage_vypocet_risku
        Me.TabPage_vypocet_risku.Controls.Add(Me.CheckBox_vypocet_risku_velikostuctu_sec)
        Me.TabPage_vypocet_risku.Controls.Add(Me.GroupBox_vypocet_risku_velikostuctu_sec)
        Me.TabPage_vypocet_risku.Controls.Add(Me.NumericUpDown_vypocet_risku_velikostuctu)
        Me.TabPage_vypocet_risku.Controls.Add(Me.LinkLabel3)
        Me.TabPage_vypocet_risku.Controls.Add(Me.Button_vypocet_risku_copy)
        Me.TabPage_vypocet_risku.Controls.Add(Me.Label_vypocet_risku_mena2)
        Me.TabPage_vypocet_risku.Controls.Add(Me.TextBox_vypocet_risku_riskcastka)
        Me.TabPage_vypocet_risku.Controls.Add(Me.Label5)
        Me.TabPage_vypocet_risku.Controls.Add(Me.Label10)
        Me.TabPage_vypocet_risku.Controls.Add(Me.Label11)
        Me.TabPage_vypocet_risku.Controls.Add(Me.Label_vypocet_risku_mena)
        Me.TabPage_vypocet_risku.Controls.Add(Me.Label24)
        Me.TabPage_vypocet_risku.Controls.Add(Me.ComboBox_vypocet_risku_riskovane_procento)
        Me.TabPage_vypocet_risku.Location = New System.Drawing.Point(4, 40)
        Me.TabPage_vypocet_risku.Name = "TabPage_vypocet_risku"
        Me.TabPage_vypocet_risku.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage_vypocet_risku.Size = New System.Drawing.Size(527, 334)
        Me.TabPage_vypocet_risku.TabIndex = 3
        Me.TabPage_vypocet_risku.Text = "Výpočet risku"
        Me.TabPage_vypocet_risku.UseVisualStyleBackColor = True
        'CheckBox_vypocet_risku_velikostuctu_sec
        Me.CheckBox_vypocet_risku_velikostuctu_sec.AutoSize = True
        Me.CheckBox_vypocet_risku_velikostuctu_sec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CheckBox_vypocet_risku_velikostuctu_sec.Location = New System.Drawing.Point(312, 27)
        Me.CheckBox_vypocet_risku_velikostuctu_sec.Name = "CheckBox_vypocet_risku_velikostuctu_sec"
        Me.CheckBox_vypocet_risku_velikostuctu_sec.Size = New System.Drawing.Size(123, 20)
        Me.CheckBox_vypocet_risku_velikostuctu_sec.TabIndex = 47
        Me.CheckBox_vypocet_risku_velikostuctu_sec.Text = "Sekundární účet"
        Me.CheckBox_vypocet_risku_velikostuctu_sec.UseVisualStyleBackColor = True
        'GroupBox_vypocet_risku_velikostuctu_sec
        Me.GroupBox_vypocet_risku_velikostuctu_sec.Controls.Add(Me.TextBox_vypocet_risku_riskcastka_sec)
        Me.GroupBox_vypocet_risku_velikostuctu_sec.Controls.Add(Me.Button_vypocet_risku_copy_sec)
        Me.GroupBox_vypocet_risku_velikostuctu_sec.Controls.Add(Me.NumericUpDown_vypocet_risku_velikostuctu_sec)
        Me.GroupBox_vypocet_risku_velikostuctu_sec.Controls.Add(Me.Label_vypocet_risku_mena4)
        Me.GroupBox_vypocet_risku_velikostuctu_sec.Controls.Add(Me.Label29)
        Me.GroupBox_vypocet_risku_velikostuctu_sec.Controls.Add(Me.Label_vypocet_risku_mena3)
        Me.GroupBox_vypocet_risku_velikostuctu_sec.Enabled = False
        Me.GroupBox_vypocet_risku_velikostuctu_sec.Location = New System.Drawing.Point(312, 37)
        Me.GroupBox_vypocet_risku_velikostuctu_sec.Name = "GroupBox_vypocet_risku_velikostuctu_sec"
        Me.GroupBox_vypocet_risku_velikostuctu_sec.Size = New System.Drawing.Size(186, 136)
        Me.GroupBox_vypocet_risku_velikostuctu_sec.TabIndex = 46
        Me.GroupBox_vypocet_risku_velikostuctu_sec.TabStop = False
        'TextBox_vypocet_risku_riskcastka_sec
        Me.TextBox_vypocet_risku_riskcastka_sec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TextBox_vypocet_risku_riskcastka_sec.Location = New System.Drawing.Point(9, 104)
        Me.TextBox_vypocet_risku_riskcastka_sec.Name = "TextBox_vypocet_risku_riskcastka_sec"
        Me.TextBox_vypocet_risku_riskcastka_sec.ReadOnly = True
        Me.TextBox_vypocet_risku_riskcastka_sec.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_vypocet_risku_riskcastka_sec.TabIndex = 43
        Me.TextBox_vypocet_risku_riskcastka_sec.TabStop = False
        'Button_vypocet_risku_copy_sec
        Me.Button_vypocet_risku_copy_sec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button_vypocet_risku_copy_sec.Location = New System.Drawing.Point(151, 104)
        Me.Button_vypocet_risku_copy_sec.Name = "Button_vypocet_risku_copy_sec"
        Me.Button_vypocet_risku_copy_sec.Size = New System.Drawing.Size(22, 22)
        Me.Button_vypocet_risku_copy_sec.TabIndex = 44
        Me.Button_vypocet_risku_copy_sec.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button_vypocet_risku_copy_sec, "Kopírovat do schránky")
        Me.Button_vypocet_risku_copy_sec.UseVisualStyleBackColor = True
        'NumericUpDown_vypocet_risku_velikostuctu_sec
        Me.NumericUpDown_vypocet_risku_velikostuctu_sec.DecimalPlaces = 2
        Me.NumericUpDown_vypocet_risku_velikostuctu_sec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.NumericUpDown_vypocet_risku_velikostuctu_sec.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_vypocet_risku_velikostuctu_sec.Location = New System.Drawing.Point(9, 28)
        Me.NumericUpDown_vypocet_risku_velikostuctu_sec.Maximum = New Decimal(New Integer() {-1530494977, 232830, 0, 0})
        Me.NumericUpDown_vypocet_risku_velikostuctu_sec.Name = "NumericUpDown_vypocet_risku_velikostuctu_sec"
        Me.NumericUpDown_vypocet_risku_velikostuctu_sec.Size = New System.Drawing.Size(100, 22)
        Me.NumericUpDown_vypocet_risku_velikostuctu_sec.TabIndex = 39
        'Label_vypocet_risku_mena4
        Me.Label_vypocet_risku_mena4.AutoSize = True
        Me.Label_vypocet_risku_mena4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label_vypocet_risku_mena4.Location = New System.Drawing.Point(115, 107)
        Me.Label_vypocet_risku_mena4.Name = "Label_vypocet_risku_mena4"
        Me.Label_vypocet_risku_mena4.Size = New System.Drawing.Size(37, 16)
        Me.Label_vypocet_risku_mena4.TabIndex = 45
        Me.Label_vypocet_risku_mena4.Text = "USD"
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label29.Location = New System.Drawing.Point(6, 9)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(170, 16)
        Me.Label29.TabIndex = 40
        Me.Label29.Text = "Velikost sekundárního účtu:"
        'Label_vypocet_risku_mena3
        Me.Label_vypocet_risku_mena3.AutoSize = True
        Me.Label_vypocet_risku_mena3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label_vypocet_risku_mena3.Location = New System.Drawing.Point(115, 30)
        Me.Label_vypocet_risku_mena3.Name = "Label_vypocet_risku_mena3"
        Me.Label_vypocet_risku_mena3.Size = New System.Drawing.Size(37, 16)
        Me.Label_vypocet_risku_mena3.TabIndex = 42
        Me.Label_vypocet_risku_mena3.Text = "USD"
        'NumericUpDown_vypocet_risku_velikostuctu
        Me.NumericUpDown_vypocet_risku_velikostuctu.DecimalPlaces = 2
        Me.NumericUpDown_vypocet_risku_velikostuctu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.NumericUpDown_vypocet_risku_velikostuctu.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_vypocet_risku_velikostuctu.Location = New System.Drawing.Point(146, 65)
        Me.NumericUpDown_vypocet_risku_velikostuctu.Maximum = New Decimal(New Integer() {-1530494977, 232830, 0, 0})
        Me.NumericUpDown_vypocet_risku_velikostuctu.Name = "NumericUpDown_vypocet_risku_velikostuctu"
        Me.NumericUpDown_vypocet_risku_velikostuctu.Size = New System.Drawing.Size(96, 22)
        Me.NumericUpDown_vypocet_risku_velikostuctu.TabIndex = 38
        'LinkLabel3
        Me.LinkLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(6, 307)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(97, 13)
        Me.LinkLabel3.TabIndex = 37
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Jak vypočítat risk?"
        'Button_vypocet_risku_copy
        Me.Button_vypocet_risku_copy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button_vypocet_risku_copy.Location = New System.Drawing.Point(284, 141)
        Me.Button_vypocet_risku_copy.Name = "Button_vypocet_risku_copy"
        Me.Button_vypocet_risku_copy.Size = New System.Drawing.Size(22, 22)
        Me.Button_vypocet_risku_copy.TabIndex = 4
        Me.Button_vypocet_risku_copy.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button_vypocet_risku_copy, "Kopírovat do schránky")
        Me.Button_vypocet_risku_copy.UseVisualStyleBackColor = True
        'Label_vypocet_risku_mena2
        Me.Label_vypocet_risku_mena2.AutoSize = True
        Me.Label_vypocet_risku_mena2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label_vypocet_risku_mena2.Location = New System.Drawing.Point(248, 144)
        Me.Label_vypocet_risku_mena2.Name = "Label_vypocet_risku_mena2"
        Me.Label_vypocet_risku_mena2.Size = New System.Drawing.Size(37, 16)
        Me.Label_vypocet_risku_mena2.TabIndex = 36
        Me.Label_vypocet_risku_mena2.Text = "USD"
        'TextBox_vypocet_risku_riskcastka
        Me.TextBox_vypocet_risku_riskcastka.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TextBox_vypocet_risku_riskcastka.Location = New System.Drawing.Point(146, 141)
        Me.TextBox_vypocet_risku_riskcastka.Name = "TextBox_vypocet_risku_riskcastka"
        Me.TextBox_vypocet_risku_riskcastka.ReadOnly = True
        Me.TextBox_vypocet_risku_riskcastka.Size = New System.Drawing.Size(96, 22)
        Me.TextBox_vypocet_risku_riskcastka.TabIndex = 3
        Me.TextBox_vypocet_risku_riskcastka.TabStop = False
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label5.Location = New System.Drawing.Point(6, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(119, 16)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Riskovaná částka:"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label10.Location = New System.Drawing.Point(6, 93)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(132, 16)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Riskované procento:"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label11.Location = New System.Drawing.Point(6, 67)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(134, 16)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "Velikost vašeho účtu:"
        'Label_vypocet_risku_mena
        Me.Label_vypocet_risku_mena.AutoSize = True
        Me.Label_vypocet_risku_mena.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label_vypocet_risku_mena.Location = New System.Drawing.Point(248, 67)
        Me.Label_vypocet_risku_mena.Name = "Label_vypocet_risku_mena"
        Me.Label_vypocet_risku_mena.Size = New System.Drawing.Size(37, 16)
        Me.Label_vypocet_risku_mena.TabIndex = 31
        Me.Label_vypocet_risku_mena.Text = "USD"
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label24.Location = New System.Drawing.Point(248, 93)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(20, 16)
        Me.Label24.TabIndex = 30
        Me.Label24.Text = "%"
        'ComboBox_vypocet_risku_riskovane_procento
        Me.ComboBox_vypocet_risku_riskovane_procento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ComboBox_vypocet_risku_riskovane_procento.FormattingEnabled = True
        Me.ComboBox_vypocet_risku_riskovane_procento.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox_vypocet_risku_riskovane_procento.Location = New System.Drawing.Point(146, 90)
        Me.ComboBox_vypocet_risku_riskovane_procento.Name = "ComboBox_vypocet_risku_riskovane_procento"
        Me.ComboBox_vypocet_risku_riskovane_procento.Size = New System.Drawing.Size(96, 24)
        Me.ComboBox_vypocet_risku_riskovane_procento.TabIndex = 2
        Me.ComboBox_vypocet_risku_riskovane_procento.Text = "2"
        'TabPage_rrr
        Me.TabPage_rrr.Controls.Add(Me.LinkLabel4)
        Me.TabPage_rrr.Controls.Add(Me.RadioButton_sl)
        Me.TabPage_rrr.Controls.Add(Me.RadioButton_otevreni)
        Me.TabPage_rrr.Controls.Add(Me.RadioButton_tp)
        Me.TabPage_rrr.Controls.Add(Me.TextBox_BE)
        Me.TabPage_rrr.Controls.Add(Me.Button_copy4)
        Me.TabPage_rrr.Controls.Add(Me.TextBox_vysledek4)
        Me.TabPage_rrr.Controls.Add(Me.Label25)
        Me.TabPage_rrr.Controls.Add(Me.Button_copy3)
        Me.TabPage_rrr.Controls.Add(Me.TextBox_vysledek3)
        Me.TabPage_rrr.Controls.Add(Me.Label26)
        Me.TabPage_rrr.Controls.Add(Me.Button_copy2)
        Me.TabPage_rrr.Controls.Add(Me.TextBox_vysledek2)
        Me.TabPage_rrr.Controls.Add(Me.Label27)
        Me.TabPage_rrr.Controls.Add(Me.Button_copy)
        Me.TabPage_rrr.Controls.Add(Me.TextBox_vysledek)
        Me.TabPage_rrr.Controls.Add(Me.Label28)
        Me.TabPage_rrr.Controls.Add(Me.TextBox_SL)
        Me.TabPage_rrr.Controls.Add(Me.TextBox_TP)
        Me.TabPage_rrr.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_rrr.Name = "TabPage_rrr"
        Me.TabPage_rrr.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage_rrr.Size = New System.Drawing.Size(527, 352)
        Me.TabPage_rrr.TabIndex = 4
        Me.TabPage_rrr.Text = "RRR"
        Me.TabPage_rrr.UseVisualStyleBackColor = True
        'LinkLabel4
        Me.LinkLabel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(6, 308)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(105, 13)
        Me.LinkLabel4.TabIndex = 48
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Jak vypočítat RRR?"
        'RadioButton_sl
        Me.RadioButton_sl.AutoSize = True
        Me.RadioButton_sl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.RadioButton_sl.Location = New System.Drawing.Point(12, 65)
        Me.RadioButton_sl.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.RadioButton_sl.Name = "RadioButton_sl"
        Me.RadioButton_sl.Size = New System.Drawing.Size(89, 20)
        Me.RadioButton_sl.TabIndex = 47
        Me.RadioButton_sl.Text = "Stop Loss:"
        Me.RadioButton_sl.UseVisualStyleBackColor = True
        'RadioButton_otevreni
        Me.RadioButton_otevreni.AutoSize = True
        Me.RadioButton_otevreni.Checked = True
        Me.RadioButton_otevreni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.RadioButton_otevreni.Location = New System.Drawing.Point(12, 38)
        Me.RadioButton_otevreni.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.RadioButton_otevreni.Name = "RadioButton_otevreni"
        Me.RadioButton_otevreni.Size = New System.Drawing.Size(79, 20)
        Me.RadioButton_otevreni.TabIndex = 46
        Me.RadioButton_otevreni.TabStop = True
        Me.RadioButton_otevreni.Text = "Otevření:"
        Me.RadioButton_otevreni.UseVisualStyleBackColor = True
        'RadioButton_tp
        Me.RadioButton_tp.AutoSize = True
        Me.RadioButton_tp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.RadioButton_tp.Location = New System.Drawing.Point(12, 13)
        Me.RadioButton_tp.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.RadioButton_tp.Name = "RadioButton_tp"
        Me.RadioButton_tp.Size = New System.Drawing.Size(94, 20)
        Me.RadioButton_tp.TabIndex = 45
        Me.RadioButton_tp.Text = "Take Profit:"
        Me.RadioButton_tp.UseVisualStyleBackColor = True
        'TextBox_BE
        Me.TextBox_BE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_BE.Enabled = False
        Me.TextBox_BE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TextBox_BE.Location = New System.Drawing.Point(118, 37)
        Me.TextBox_BE.Name = "TextBox_BE"
        Me.TextBox_BE.Size = New System.Drawing.Size(140, 22)
        Me.TextBox_BE.TabIndex = 8
        'Button_copy4
        Me.Button_copy4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_copy4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button_copy4.Location = New System.Drawing.Point(269, 187)
        Me.Button_copy4.Name = "Button_copy4"
        Me.Button_copy4.Size = New System.Drawing.Size(51, 22)
        Me.Button_copy4.TabIndex = 14
        Me.Button_copy4.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button_copy4, "Kopírovat do schránky")
        Me.Button_copy4.UseVisualStyleBackColor = True
        'TextBox_vysledek4
        Me.TextBox_vysledek4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_vysledek4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_vysledek4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TextBox_vysledek4.Location = New System.Drawing.Point(118, 187)
        Me.TextBox_vysledek4.Name = "TextBox_vysledek4"
        Me.TextBox_vysledek4.ReadOnly = True
        Me.TextBox_vysledek4.Size = New System.Drawing.Size(140, 22)
        Me.TextBox_vysledek4.TabIndex = 40
        Me.TextBox_vysledek4.TabStop = False
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label25.Location = New System.Drawing.Point(30, 190)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(58, 16)
        Me.Label25.TabIndex = 39
        Me.Label25.Text = "RRR 1:5"
        'Button_copy3
        Me.Button_copy3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_copy3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button_copy3.Location = New System.Drawing.Point(269, 161)
        Me.Button_copy3.Name = "Button_copy3"
        Me.Button_copy3.Size = New System.Drawing.Size(51, 22)
        Me.Button_copy3.TabIndex = 13
        Me.Button_copy3.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button_copy3, "Kopírovat do schránky")
        Me.Button_copy3.UseVisualStyleBackColor = True
        'TextBox_vysledek3
        Me.TextBox_vysledek3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_vysledek3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_vysledek3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TextBox_vysledek3.Location = New System.Drawing.Point(118, 161)
        Me.TextBox_vysledek3.Name = "TextBox_vysledek3"
        Me.TextBox_vysledek3.ReadOnly = True
        Me.TextBox_vysledek3.Size = New System.Drawing.Size(140, 22)
        Me.TextBox_vysledek3.TabIndex = 37
        Me.TextBox_vysledek3.TabStop = False
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label26.Location = New System.Drawing.Point(30, 164)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(58, 16)
        Me.Label26.TabIndex = 36
        Me.Label26.Text = "RRR 1:4"
        'Button_copy2
        Me.Button_copy2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_copy2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button_copy2.Location = New System.Drawing.Point(269, 135)
        Me.Button_copy2.Name = "Button_copy2"
        Me.Button_copy2.Size = New System.Drawing.Size(51, 22)
        Me.Button_copy2.TabIndex = 12
        Me.Button_copy2.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button_copy2, "Kopírovat do schránky")
        Me.Button_copy2.UseVisualStyleBackColor = True
        'TextBox_vysledek2
        Me.TextBox_vysledek2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_vysledek2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_vysledek2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TextBox_vysledek2.Location = New System.Drawing.Point(118, 135)
        Me.TextBox_vysledek2.Name = "TextBox_vysledek2"
        Me.TextBox_vysledek2.ReadOnly = True
        Me.TextBox_vysledek2.Size = New System.Drawing.Size(140, 22)
        Me.TextBox_vysledek2.TabIndex = 34
        Me.TextBox_vysledek2.TabStop = False
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label27.Location = New System.Drawing.Point(30, 138)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(58, 16)
        Me.Label27.TabIndex = 33
        Me.Label27.Text = "RRR 1:3"
        'Button_copy
        Me.Button_copy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_copy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button_copy.Location = New System.Drawing.Point(269, 109)
        Me.Button_copy.Name = "Button_copy"
        Me.Button_copy.Size = New System.Drawing.Size(51, 22)
        Me.Button_copy.TabIndex = 11
        Me.Button_copy.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button_copy, "Kopírovat do schránky")
        Me.Button_copy.UseVisualStyleBackColor = True
        'TextBox_vysledek
        Me.TextBox_vysledek.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_vysledek.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_vysledek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TextBox_vysledek.Location = New System.Drawing.Point(118, 109)
        Me.TextBox_vysledek.Name = "TextBox_vysledek"
        Me.TextBox_vysledek.ReadOnly = True
        Me.TextBox_vysledek.Size = New System.Drawing.Size(140, 22)
        Me.TextBox_vysledek.TabIndex = 31
        Me.TextBox_vysledek.TabStop = False
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label28.Location = New System.Drawing.Point(30, 112)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(58, 16)
        Me.Label28.TabIndex = 30
        Me.Label28.Text = "RRR 1:2"
        'TextBox_SL
        Me.TextBox_SL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_SL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TextBox_SL.Location = New System.Drawing.Point(118, 64)
        Me.TextBox_SL.Name = "TextBox_SL"
        Me.TextBox_SL.Size = New System.Drawing.Size(140, 22)
        Me.TextBox_SL.TabIndex = 10
        'TextBox_TP
        Me.TextBox_TP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_TP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TextBox_TP.Location = New System.Drawing.Point(118, 11)
        Me.TextBox_TP.Name = "TextBox_TP"
        Me.TextBox_TP.Size = New System.Drawing.Size(140, 22)
        Me.TextBox_TP.TabIndex = 6
        'TabPage_R
        Me.TabPage_R.Controls.Add(Me.LinkLabel5)
        Me.TabPage_R.Controls.Add(Me.GroupBox3)
        Me.TabPage_R.Controls.Add(Me.GroupBox2)
        Me.TabPage_R.Controls.Add(Me.Label_prevod_R_mena)
        Me.TabPage_R.Controls.Add(Me.NumericUpDown_prevod_R_jednoR)
        Me.TabPage_R.Controls.Add(Me.Label57)
        Me.TabPage_R.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_R.Name = "TabPage_R"
        Me.TabPage_R.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage_R.Size = New System.Drawing.Size(527, 352)
        Me.TabPage_R.TabIndex = 8
        Me.TabPage_R.Text = "Převod R"
        Me.TabPage_R.UseVisualStyleBackColor = True
        'LinkLabel5
        Me.LinkLabel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(6, 308)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(87, 13)
        Me.LinkLabel5.TabIndex = 54
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Jak převádět R?"
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.Label58)
        Me.GroupBox3.Controls.Add(Me.Button_prevod_R_copy2)
        Me.GroupBox3.Controls.Add(Me.Label_prevod_R_mena4)
        Me.GroupBox3.Controls.Add(Me.TextBox_prevod_R_vysledek2)
        Me.GroupBox3.Controls.Add(Me.Label_prevod_R_mena2)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_prevod_R_castka)
        Me.GroupBox3.Controls.Add(Me.Label61)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.GroupBox3.Location = New System.Drawing.Point(262, 57)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(250, 93)
        Me.GroupBox3.TabIndex = 53
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Z částky na R"
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label58.Location = New System.Drawing.Point(12, 25)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(53, 16)
        Me.Label58.TabIndex = 19
        Me.Label58.Text = "Částka:"
        'Button_prevod_R_copy2
        Me.Button_prevod_R_copy2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_prevod_R_copy2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button_prevod_R_copy2.Location = New System.Drawing.Point(193, 58)
        Me.Button_prevod_R_copy2.Name = "Button_prevod_R_copy2"
        Me.Button_prevod_R_copy2.Size = New System.Drawing.Size(51, 22)
        Me.Button_prevod_R_copy2.TabIndex = 38
        Me.Button_prevod_R_copy2.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button_prevod_R_copy2, "Kopírovat do schránky")
        Me.Button_prevod_R_copy2.UseVisualStyleBackColor = True
        'Label_prevod_R_mena4
        Me.Label_prevod_R_mena4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_prevod_R_mena4.AutoSize = True
        Me.Label_prevod_R_mena4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label_prevod_R_mena4.Location = New System.Drawing.Point(157, 61)
        Me.Label_prevod_R_mena4.Name = "Label_prevod_R_mena4"
        Me.Label_prevod_R_mena4.Size = New System.Drawing.Size(37, 16)
        Me.Label_prevod_R_mena4.TabIndex = 40
        Me.Label_prevod_R_mena4.Text = "USD"
        'TextBox_prevod_R_vysledek2
        Me.TextBox_prevod_R_vysledek2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_prevod_R_vysledek2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TextBox_prevod_R_vysledek2.Location = New System.Drawing.Point(71, 58)
        Me.TextBox_prevod_R_vysledek2.Name = "TextBox_prevod_R_vysledek2"
        Me.TextBox_prevod_R_vysledek2.ReadOnly = True
        Me.TextBox_prevod_R_vysledek2.Size = New System.Drawing.Size(80, 22)
        Me.TextBox_prevod_R_vysledek2.TabIndex = 37
        Me.TextBox_prevod_R_vysledek2.TabStop = False
        'Label_prevod_R_mena2
        Me.Label_prevod_R_mena2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_prevod_R_mena2.AutoSize = True
        Me.Label_prevod_R_mena2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label_prevod_R_mena2.Location = New System.Drawing.Point(190, 25)
        Me.Label_prevod_R_mena2.Name = "Label_prevod_R_mena2"
        Me.Label_prevod_R_mena2.Size = New System.Drawing.Size(37, 16)
        Me.Label_prevod_R_mena2.TabIndex = 51
        Me.Label_prevod_R_mena2.Text = "USD"
        'NumericUpDown_prevod_R_castka
        Me.NumericUpDown_prevod_R_castka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_prevod_R_castka.DecimalPlaces = 2
        Me.NumericUpDown_prevod_R_castka.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown_prevod_R_castka.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown_prevod_R_castka.Location = New System.Drawing.Point(71, 23)
        Me.NumericUpDown_prevod_R_castka.Maximum = New Decimal(New Integer() {-1530494977, 232830, 0, 0})
        Me.NumericUpDown_prevod_R_castka.Minimum = New Decimal(New Integer() {-1530494977, 232830, 0, -2147483648})
        Me.NumericUpDown_prevod_R_castka.Name = "NumericUpDown_prevod_R_castka"
        Me.NumericUpDown_prevod_R_castka.Size = New System.Drawing.Size(113, 22)
        Me.NumericUpDown_prevod_R_castka.TabIndex = 18
        'Label61
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label61.Location = New System.Drawing.Point(6, 61)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(59, 16)
        Me.Label61.TabIndex = 39
        Me.Label61.Text = "Počet R:"
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.Label_prevod_R_pocetR)
        Me.GroupBox2.Controls.Add(Me.Button_prevod_R_copy1)
        Me.GroupBox2.Controls.Add(Me.Label_prevod_R_mena3)
        Me.GroupBox2.Controls.Add(Me.TextBox_prevod_R_vysledek1)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown_prevod_R_pocetR)
        Me.GroupBox2.Controls.Add(Me.Label60)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 57)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(250, 93)
        Me.GroupBox2.TabIndex = 52
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Z R na částku"
        'Label_prevod_R_pocetR
        Me.Label_prevod_R_pocetR.AutoSize = True
        Me.Label_prevod_R_pocetR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label_prevod_R_pocetR.Location = New System.Drawing.Point(6, 25)
        Me.Label_prevod_R_pocetR.Name = "Label_prevod_R_pocetR"
        Me.Label_prevod_R_pocetR.Size = New System.Drawing.Size(59, 16)
        Me.Label_prevod_R_pocetR.TabIndex = 19
        Me.Label_prevod_R_pocetR.Text = "Počet R:"
        'Button_prevod_R_copy1
        Me.Button_prevod_R_copy1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_prevod_R_copy1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button_prevod_R_copy1.Location = New System.Drawing.Point(193, 58)
        Me.Button_prevod_R_copy1.Name = "Button_prevod_R_copy1"
        Me.Button_prevod_R_copy1.Size = New System.Drawing.Size(51, 22)
        Me.Button_prevod_R_copy1.TabIndex = 38
        Me.Button_prevod_R_copy1.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button_prevod_R_copy1, "Kopírovat do schránky")
        Me.Button_prevod_R_copy1.UseVisualStyleBackColor = True
        'Label_prevod_R_mena3
        Me.Label_prevod_R_mena3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_prevod_R_mena3.AutoSize = True
        Me.Label_prevod_R_mena3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label_prevod_R_mena3.Location = New System.Drawing.Point(157, 61)
        Me.Label_prevod_R_mena3.Name = "Label_prevod_R_mena3"
        Me.Label_prevod_R_mena3.Size = New System.Drawing.Size(37, 16)
        Me.Label_prevod_R_mena3.TabIndex = 40
        Me.Label_prevod_R_mena3.Text = "USD"
        'TextBox_prevod_R_vysledek1
        Me.TextBox_prevod_R_vysledek1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_prevod_R_vysledek1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TextBox_prevod_R_vysledek1.Location = New System.Drawing.Point(71, 58)
        Me.TextBox_prevod_R_vysledek1.Name = "TextBox_prevod_R_vysledek1"
        Me.TextBox_prevod_R_vysledek1.ReadOnly = True
        Me.TextBox_prevod_R_vysledek1.Size = New System.Drawing.Size(80, 22)
        Me.TextBox_prevod_R_vysledek1.TabIndex = 37
        Me.TextBox_prevod_R_vysledek1.TabStop = False
        'NumericUpDown_prevod_R_pocetR
        Me.NumericUpDown_prevod_R_pocetR.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_prevod_R_pocetR.DecimalPlaces = 2
        Me.NumericUpDown_prevod_R_pocetR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown_prevod_R_pocetR.Location = New System.Drawing.Point(71, 23)
        Me.NumericUpDown_prevod_R_pocetR.Maximum = New Decimal(New Integer() {-1530494977, 232830, 0, 0})
        Me.NumericUpDown_prevod_R_pocetR.Minimum = New Decimal(New Integer() {-1530494977, 232830, 0, -2147483648})
        Me.NumericUpDown_prevod_R_pocetR.Name = "NumericUpDown_prevod_R_pocetR"
        Me.NumericUpDown_prevod_R_pocetR.Size = New System.Drawing.Size(80, 22)
        Me.NumericUpDown_prevod_R_pocetR.TabIndex = 18
        Me.NumericUpDown_prevod_R_pocetR.Value = New Decimal(New Integer() {2, 0, 0, 0})
        'Label60
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label60.Location = New System.Drawing.Point(29, 61)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(36, 16)
        Me.Label60.TabIndex = 39
        Me.Label60.Text = "Zisk:"
        'Label_prevod_R_mena
        Me.Label_prevod_R_mena.AutoSize = True
        Me.Label_prevod_R_mena.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label_prevod_R_mena.Location = New System.Drawing.Point(234, 20)
        Me.Label_prevod_R_mena.Name = "Label_prevod_R_mena"
        Me.Label_prevod_R_mena.Size = New System.Drawing.Size(37, 16)
        Me.Label_prevod_R_mena.TabIndex = 17
        Me.Label_prevod_R_mena.Text = "USD"
        'NumericUpDown_prevod_R_jednoR
        Me.NumericUpDown_prevod_R_jednoR.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_prevod_R_jednoR.DecimalPlaces = 2
        Me.NumericUpDown_prevod_R_jednoR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown_prevod_R_jednoR.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown_prevod_R_jednoR.Location = New System.Drawing.Point(98, 18)
        Me.NumericUpDown_prevod_R_jednoR.Maximum = New Decimal(New Integer() {-1530494977, 232830, 0, 0})
        Me.NumericUpDown_prevod_R_jednoR.Name = "NumericUpDown_prevod_R_jednoR"
        Me.NumericUpDown_prevod_R_jednoR.Size = New System.Drawing.Size(130, 22)
        Me.NumericUpDown_prevod_R_jednoR.TabIndex = 16
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label57.Location = New System.Drawing.Point(34, 20)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(38, 16)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "1 R ="
        'TabPage_kelly
        Me.TabPage_kelly.Controls.Add(Me.NumericUpDown_kelly_prumerneRRR)
        Me.TabPage_kelly.Controls.Add(Me.GroupBox1)
        Me.TabPage_kelly.Controls.Add(Me.Label3)
        Me.TabPage_kelly.Controls.Add(Me.Label12)
        Me.TabPage_kelly.Controls.Add(Me.Label9)
        Me.TabPage_kelly.Controls.Add(Me.Label8)
        Me.TabPage_kelly.Controls.Add(Me.Button1_kelly)
        Me.TabPage_kelly.Controls.Add(Me.TextBox2_kelly)
        Me.TabPage_kelly.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_kelly.Name = "TabPage_kelly"
        Me.TabPage_kelly.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage_kelly.Size = New System.Drawing.Size(527, 352)
        Me.TabPage_kelly.TabIndex = 1
        Me.TabPage_kelly.Text = "Kelly"
        Me.TabPage_kelly.UseVisualStyleBackColor = True
        'NumericUpDown_kelly_prumerneRRR
        Me.NumericUpDown_kelly_prumerneRRR.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_kelly_prumerneRRR.DecimalPlaces = 2
        Me.NumericUpDown_kelly_prumerneRRR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown_kelly_prumerneRRR.Location = New System.Drawing.Point(222, 233)
        Me.NumericUpDown_kelly_prumerneRRR.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_kelly_prumerneRRR.Minimum = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.NumericUpDown_kelly_prumerneRRR.Name = "NumericUpDown_kelly_prumerneRRR"
        Me.NumericUpDown_kelly_prumerneRRR.Size = New System.Drawing.Size(130, 22)
        Me.NumericUpDown_kelly_prumerneRRR.TabIndex = 18
        'GroupBox1
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_kelly_uspesnost)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_kelly_pocet_ziskovych_obchodu)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_kelly_pocet_ztratovych_obchodu)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 92)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(460, 132)
        Me.GroupBox1.TabIndex = 55
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Výpočet úspěšnosti:"
        'NumericUpDown_kelly_uspesnost
        Me.NumericUpDown_kelly_uspesnost.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_kelly_uspesnost.DecimalPlaces = 2
        Me.NumericUpDown_kelly_uspesnost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown_kelly_uspesnost.Location = New System.Drawing.Point(213, 97)
        Me.NumericUpDown_kelly_uspesnost.Name = "NumericUpDown_kelly_uspesnost"
        Me.NumericUpDown_kelly_uspesnost.Size = New System.Drawing.Size(130, 22)
        Me.NumericUpDown_kelly_uspesnost.TabIndex = 17
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(217, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 29)
        Me.Label4.TabIndex = 56
        Me.Label4.Text = "V V V"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 16)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "Počet ziskových obchodů:"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(6, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(165, 16)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Počet ztrátových obchodů:"
        'NumericUpDown_kelly_pocet_ziskovych_obchodu
        Me.NumericUpDown_kelly_pocet_ziskovych_obchodu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_kelly_pocet_ziskovych_obchodu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown_kelly_pocet_ziskovych_obchodu.Location = New System.Drawing.Point(213, 14)
        Me.NumericUpDown_kelly_pocet_ziskovych_obchodu.Maximum = New Decimal(New Integer() {-1530494977, 232830, 0, 0})
        Me.NumericUpDown_kelly_pocet_ziskovych_obchodu.Name = "NumericUpDown_kelly_pocet_ziskovych_obchodu"
        Me.NumericUpDown_kelly_pocet_ziskovych_obchodu.Size = New System.Drawing.Size(130, 22)
        Me.NumericUpDown_kelly_pocet_ziskovych_obchodu.TabIndex = 15
        'NumericUpDown_kelly_pocet_ztratovych_obchodu
        Me.NumericUpDown_kelly_pocet_ztratovych_obchodu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_kelly_pocet_ztratovych_obchodu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown_kelly_pocet_ztratovych_obchodu.Location = New System.Drawing.Point(213, 40)
        Me.NumericUpDown_kelly_pocet_ztratovych_obchodu.Maximum = New Decimal(New Integer() {-1530494977, 232830, 0, 0})
        Me.NumericUpDown_kelly_pocet_ztratovych_obchodu.Name = "NumericUpDown_kelly_pocet_ztratovych_obchodu"
        Me.NumericUpDown_kelly_pocet_ztratovych_obchodu.Size = New System.Drawing.Size(130, 22)
        Me.NumericUpDown_kelly_pocet_ztratovych_obchodu.TabIndex = 16
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(6, 99)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(131, 16)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "Úspěšnost strategie:"
        'Label7
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(349, 99)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 16)
        Me.Label7.TabIndex = 43
        Me.Label7.Text = "%"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(15, 235)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 16)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "Průměrné RRR:"
        'Label12
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(328, 294)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 16)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "%"
        'Label9
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(11, 14)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(422, 62)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "Tato metoda, poněkud pokročilejší, definuje optimální procento risku (Larry Willi" & _
    "ams používá pro své obchody metodu odvozenou právě z Kellyho rovnice)."
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(15, 297)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(111, 16)
        Me.Label8.TabIndex = 46
        Me.Label8.Text = "Kellyho procento:"
        'Button1_kelly
        Me.Button1_kelly.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1_kelly.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1_kelly.Location = New System.Drawing.Point(355, 291)
        Me.Button1_kelly.Name = "Button1_kelly"
        Me.Button1_kelly.Size = New System.Drawing.Size(51, 22)
        Me.Button1_kelly.TabIndex = 19
        Me.Button1_kelly.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button1_kelly, "Kopírovat do schránky")
        Me.Button1_kelly.UseVisualStyleBackColor = True
        'TextBox2_kelly
        Me.TextBox2_kelly.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2_kelly.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox2_kelly.Location = New System.Drawing.Point(231, 291)
        Me.TextBox2_kelly.Name = "TextBox2_kelly"
        Me.TextBox2_kelly.ReadOnly = True
        Me.TextBox2_kelly.Size = New System.Drawing.Size(91, 22)
        Me.TextBox2_kelly.TabIndex = 44
        Me.TextBox2_kelly.TabStop = False
        Me.TextBox2_kelly.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TabPage_pivoty
        Me.TabPage_pivoty.Controls.Add(Me.Label23)
        Me.TabPage_pivoty.Controls.Add(Me.TextBox_pivot_open)
        Me.TabPage_pivoty.Controls.Add(Me.RadioButton_pivot_demarks)
        Me.TabPage_pivoty.Controls.Add(Me.RadioButton_pivot_camarilla)
        Me.TabPage_pivoty.Controls.Add(Me.RadioButton_pivot_fibonacci)
        Me.TabPage_pivoty.Controls.Add(Me.RadioButton_pivot_woodies)
        Me.TabPage_pivoty.Controls.Add(Me.RadioButton_pivot_standard)
        Me.TabPage_pivoty.Controls.Add(Me.Button7_pivot)
        Me.TabPage_pivoty.Controls.Add(Me.Button6_pivot)
        Me.TabPage_pivoty.Controls.Add(Me.Button5_pivot)
        Me.TabPage_pivoty.Controls.Add(Me.Button4_pivot)
        Me.TabPage_pivoty.Controls.Add(Me.Button3_pivot)
        Me.TabPage_pivoty.Controls.Add(Me.Button2_pivot)
        Me.TabPage_pivoty.Controls.Add(Me.Button1_pivot)
        Me.TabPage_pivoty.Controls.Add(Me.Label22)
        Me.TabPage_pivoty.Controls.Add(Me.Label21)
        Me.TabPage_pivoty.Controls.Add(Me.Label20)
        Me.TabPage_pivoty.Controls.Add(Me.Label19)
        Me.TabPage_pivoty.Controls.Add(Me.Label18)
        Me.TabPage_pivoty.Controls.Add(Me.Label17)
        Me.TabPage_pivoty.Controls.Add(Me.Label16)
        Me.TabPage_pivoty.Controls.Add(Me.TextBox_pivot_S3)
        Me.TabPage_pivoty.Controls.Add(Me.TextBox_pivot_S2)
        Me.TabPage_pivoty.Controls.Add(Me.TextBox_pivot_S1)
        Me.TabPage_pivoty.Controls.Add(Me.TextBox_pivot_pivot)
        Me.TabPage_pivoty.Controls.Add(Me.TextBox_pivot_R1)
        Me.TabPage_pivoty.Controls.Add(Me.TextBox_pivot_R2)
        Me.TabPage_pivoty.Controls.Add(Me.TextBox_pivot_R3)
        Me.TabPage_pivoty.Controls.Add(Me.Label15)
        Me.TabPage_pivoty.Controls.Add(Me.Label14)
        Me.TabPage_pivoty.Controls.Add(Me.Label13)
        Me.TabPage_pivoty.Controls.Add(Me.TextBox_pivot_close)
        Me.TabPage_pivoty.Controls.Add(Me.TextBox_pivot_low)
        Me.TabPage_pivoty.Controls.Add(Me.TextBox_pivot_high)
        Me.TabPage_pivoty.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_pivoty.Name = "TabPage_pivoty"
        Me.TabPage_pivoty.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage_pivoty.Size = New System.Drawing.Size(527, 352)
        Me.TabPage_pivoty.TabIndex = 2
        Me.TabPage_pivoty.Text = "Pivoty"
        Me.TabPage_pivoty.UseVisualStyleBackColor = True
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(17, 109)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(44, 16)
        Me.Label23.TabIndex = 84
        Me.Label23.Text = "Open:"
        'TextBox_pivot_open
        Me.TextBox_pivot_open.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_pivot_open.Location = New System.Drawing.Point(83, 104)
        Me.TextBox_pivot_open.Name = "TextBox_pivot_open"
        Me.TextBox_pivot_open.Size = New System.Drawing.Size(121, 22)
        Me.TextBox_pivot_open.TabIndex = 25
        'RadioButton_pivot_demarks
        Me.RadioButton_pivot_demarks.AutoSize = True
        Me.RadioButton_pivot_demarks.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_pivot_demarks.Location = New System.Drawing.Point(14, 74)
        Me.RadioButton_pivot_demarks.Name = "RadioButton_pivot_demarks"
        Me.RadioButton_pivot_demarks.Size = New System.Drawing.Size(68, 17)
        Me.RadioButton_pivot_demarks.TabIndex = 24
        Me.RadioButton_pivot_demarks.Text = "DeMarks"
        Me.RadioButton_pivot_demarks.UseVisualStyleBackColor = True
        'RadioButton_pivot_camarilla
        Me.RadioButton_pivot_camarilla.AutoSize = True
        Me.RadioButton_pivot_camarilla.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_pivot_camarilla.Location = New System.Drawing.Point(14, 59)
        Me.RadioButton_pivot_camarilla.Name = "RadioButton_pivot_camarilla"
        Me.RadioButton_pivot_camarilla.Size = New System.Drawing.Size(67, 17)
        Me.RadioButton_pivot_camarilla.TabIndex = 23
        Me.RadioButton_pivot_camarilla.Text = "Camarilla"
        Me.RadioButton_pivot_camarilla.UseVisualStyleBackColor = True
        'RadioButton_pivot_fibonacci
        Me.RadioButton_pivot_fibonacci.AutoSize = True
        Me.RadioButton_pivot_fibonacci.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_pivot_fibonacci.Location = New System.Drawing.Point(14, 44)
        Me.RadioButton_pivot_fibonacci.Name = "RadioButton_pivot_fibonacci"
        Me.RadioButton_pivot_fibonacci.Size = New System.Drawing.Size(71, 17)
        Me.RadioButton_pivot_fibonacci.TabIndex = 22
        Me.RadioButton_pivot_fibonacci.Text = "Fibonacci"
        Me.RadioButton_pivot_fibonacci.UseVisualStyleBackColor = True
        'RadioButton_pivot_woodies
        Me.RadioButton_pivot_woodies.AutoSize = True
        Me.RadioButton_pivot_woodies.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_pivot_woodies.Location = New System.Drawing.Point(14, 29)
        Me.RadioButton_pivot_woodies.Name = "RadioButton_pivot_woodies"
        Me.RadioButton_pivot_woodies.Size = New System.Drawing.Size(67, 17)
        Me.RadioButton_pivot_woodies.TabIndex = 21
        Me.RadioButton_pivot_woodies.Text = "Woodies"
        Me.RadioButton_pivot_woodies.UseVisualStyleBackColor = True
        'RadioButton_pivot_standard
        Me.RadioButton_pivot_standard.AutoSize = True
        Me.RadioButton_pivot_standard.Checked = True
        Me.RadioButton_pivot_standard.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_pivot_standard.Location = New System.Drawing.Point(14, 14)
        Me.RadioButton_pivot_standard.Name = "RadioButton_pivot_standard"
        Me.RadioButton_pivot_standard.Size = New System.Drawing.Size(68, 17)
        Me.RadioButton_pivot_standard.TabIndex = 20
        Me.RadioButton_pivot_standard.TabStop = True
        Me.RadioButton_pivot_standard.Text = "Standard"
        Me.RadioButton_pivot_standard.UseVisualStyleBackColor = True
        'Button7_pivot
        Me.Button7_pivot.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7_pivot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button7_pivot.Location = New System.Drawing.Point(393, 188)
        Me.Button7_pivot.Name = "Button7_pivot"
        Me.Button7_pivot.Size = New System.Drawing.Size(55, 22)
        Me.Button7_pivot.TabIndex = 35
        Me.Button7_pivot.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button7_pivot, "Kopírovat do schránky")
        Me.Button7_pivot.UseVisualStyleBackColor = True
        'Button6_pivot
        Me.Button6_pivot.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6_pivot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button6_pivot.Location = New System.Drawing.Point(393, 162)
        Me.Button6_pivot.Name = "Button6_pivot"
        Me.Button6_pivot.Size = New System.Drawing.Size(55, 22)
        Me.Button6_pivot.TabIndex = 34
        Me.Button6_pivot.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button6_pivot, "Kopírovat do schránky")
        Me.Button6_pivot.UseVisualStyleBackColor = True
        'Button5_pivot
        Me.Button5_pivot.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5_pivot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button5_pivot.Location = New System.Drawing.Point(393, 136)
        Me.Button5_pivot.Name = "Button5_pivot"
        Me.Button5_pivot.Size = New System.Drawing.Size(55, 22)
        Me.Button5_pivot.TabIndex = 33
        Me.Button5_pivot.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button5_pivot, "Kopírovat do schránky")
        Me.Button5_pivot.UseVisualStyleBackColor = True
        'Button4_pivot
        Me.Button4_pivot.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4_pivot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button4_pivot.Location = New System.Drawing.Point(393, 110)
        Me.Button4_pivot.Name = "Button4_pivot"
        Me.Button4_pivot.Size = New System.Drawing.Size(55, 22)
        Me.Button4_pivot.TabIndex = 32
        Me.Button4_pivot.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button4_pivot, "Kopírovat do schránky")
        Me.Button4_pivot.UseVisualStyleBackColor = True
        'Button3_pivot
        Me.Button3_pivot.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3_pivot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button3_pivot.Location = New System.Drawing.Point(393, 83)
        Me.Button3_pivot.Name = "Button3_pivot"
        Me.Button3_pivot.Size = New System.Drawing.Size(55, 22)
        Me.Button3_pivot.TabIndex = 31
        Me.Button3_pivot.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button3_pivot, "Kopírovat do schránky")
        Me.Button3_pivot.UseVisualStyleBackColor = True
        'Button2_pivot
        Me.Button2_pivot.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2_pivot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2_pivot.Location = New System.Drawing.Point(393, 58)
        Me.Button2_pivot.Name = "Button2_pivot"
        Me.Button2_pivot.Size = New System.Drawing.Size(55, 22)
        Me.Button2_pivot.TabIndex = 30
        Me.Button2_pivot.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button2_pivot, "Kopírovat do schránky")
        Me.Button2_pivot.UseVisualStyleBackColor = True
        'Button1_pivot
        Me.Button1_pivot.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1_pivot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1_pivot.Location = New System.Drawing.Point(393, 32)
        Me.Button1_pivot.Name = "Button1_pivot"
        Me.Button1_pivot.Size = New System.Drawing.Size(55, 22)
        Me.Button1_pivot.TabIndex = 29
        Me.Button1_pivot.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button1_pivot, "Kopírovat do schránky")
        Me.Button1_pivot.UseVisualStyleBackColor = True
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(219, 191)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(27, 16)
        Me.Label22.TabIndex = 70
        Me.Label22.Text = "S3:"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(219, 165)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(27, 16)
        Me.Label21.TabIndex = 69
        Me.Label21.Text = "S2:"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(219, 139)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(27, 16)
        Me.Label20.TabIndex = 68
        Me.Label20.Text = "S1:"
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Blue
        Me.Label19.Location = New System.Drawing.Point(219, 113)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 16)
        Me.Label19.TabIndex = 67
        Me.Label19.Text = "Pivot:"
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(219, 87)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(28, 16)
        Me.Label18.TabIndex = 66
        Me.Label18.Text = "R1:"
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(219, 61)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(28, 16)
        Me.Label17.TabIndex = 65
        Me.Label17.Text = "R2:"
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(219, 35)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(28, 16)
        Me.Label16.TabIndex = 64
        Me.Label16.Text = "R3:"
        'TextBox_pivot_S3
        Me.TextBox_pivot_S3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_pivot_S3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_pivot_S3.Location = New System.Drawing.Point(261, 188)
        Me.TextBox_pivot_S3.Name = "TextBox_pivot_S3"
        Me.TextBox_pivot_S3.ReadOnly = True
        Me.TextBox_pivot_S3.Size = New System.Drawing.Size(125, 22)
        Me.TextBox_pivot_S3.TabIndex = 63
        Me.TextBox_pivot_S3.TabStop = False
        'TextBox_pivot_S2
        Me.TextBox_pivot_S2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_pivot_S2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_pivot_S2.Location = New System.Drawing.Point(261, 162)
        Me.TextBox_pivot_S2.Name = "TextBox_pivot_S2"
        Me.TextBox_pivot_S2.ReadOnly = True
        Me.TextBox_pivot_S2.Size = New System.Drawing.Size(125, 22)
        Me.TextBox_pivot_S2.TabIndex = 62
        Me.TextBox_pivot_S2.TabStop = False
        'TextBox_pivot_S1
        Me.TextBox_pivot_S1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_pivot_S1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_pivot_S1.Location = New System.Drawing.Point(261, 136)
        Me.TextBox_pivot_S1.Name = "TextBox_pivot_S1"
        Me.TextBox_pivot_S1.ReadOnly = True
        Me.TextBox_pivot_S1.Size = New System.Drawing.Size(125, 22)
        Me.TextBox_pivot_S1.TabIndex = 61
        Me.TextBox_pivot_S1.TabStop = False
        'TextBox_pivot_pivot
        Me.TextBox_pivot_pivot.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_pivot_pivot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_pivot_pivot.Location = New System.Drawing.Point(261, 110)
        Me.TextBox_pivot_pivot.Name = "TextBox_pivot_pivot"
        Me.TextBox_pivot_pivot.ReadOnly = True
        Me.TextBox_pivot_pivot.Size = New System.Drawing.Size(125, 22)
        Me.TextBox_pivot_pivot.TabIndex = 60
        Me.TextBox_pivot_pivot.TabStop = False
        'TextBox_pivot_R1
        Me.TextBox_pivot_R1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_pivot_R1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_pivot_R1.Location = New System.Drawing.Point(261, 84)
        Me.TextBox_pivot_R1.Name = "TextBox_pivot_R1"
        Me.TextBox_pivot_R1.ReadOnly = True
        Me.TextBox_pivot_R1.Size = New System.Drawing.Size(125, 22)
        Me.TextBox_pivot_R1.TabIndex = 59
        Me.TextBox_pivot_R1.TabStop = False
        'TextBox_pivot_R2
        Me.TextBox_pivot_R2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_pivot_R2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_pivot_R2.Location = New System.Drawing.Point(261, 58)
        Me.TextBox_pivot_R2.Name = "TextBox_pivot_R2"
        Me.TextBox_pivot_R2.ReadOnly = True
        Me.TextBox_pivot_R2.Size = New System.Drawing.Size(125, 22)
        Me.TextBox_pivot_R2.TabIndex = 58
        Me.TextBox_pivot_R2.TabStop = False
        'TextBox_pivot_R3
        Me.TextBox_pivot_R3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_pivot_R3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_pivot_R3.Location = New System.Drawing.Point(261, 32)
        Me.TextBox_pivot_R3.Name = "TextBox_pivot_R3"
        Me.TextBox_pivot_R3.ReadOnly = True
        Me.TextBox_pivot_R3.Size = New System.Drawing.Size(125, 22)
        Me.TextBox_pivot_R3.TabIndex = 57
        Me.TextBox_pivot_R3.TabStop = False
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(17, 191)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 16)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "Close:"
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(17, 163)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 16)
        Me.Label14.TabIndex = 55
        Me.Label14.Text = "Low:"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(17, 135)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(39, 16)
        Me.Label13.TabIndex = 54
        Me.Label13.Text = "High:"
        'TextBox_pivot_close
        Me.TextBox_pivot_close.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_pivot_close.Location = New System.Drawing.Point(83, 188)
        Me.TextBox_pivot_close.Name = "TextBox_pivot_close"
        Me.TextBox_pivot_close.Size = New System.Drawing.Size(121, 22)
        Me.TextBox_pivot_close.TabIndex = 28
        'TextBox_pivot_low
        Me.TextBox_pivot_low.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_pivot_low.Location = New System.Drawing.Point(83, 160)
        Me.TextBox_pivot_low.Name = "TextBox_pivot_low"
        Me.TextBox_pivot_low.Size = New System.Drawing.Size(121, 22)
        Me.TextBox_pivot_low.TabIndex = 27
        'TextBox_pivot_high
        Me.TextBox_pivot_high.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_pivot_high.Location = New System.Drawing.Point(83, 132)
        Me.TextBox_pivot_high.Name = "TextBox_pivot_high"
        Me.TextBox_pivot_high.Size = New System.Drawing.Size(121, 22)
        Me.TextBox_pivot_high.TabIndex = 26
        'TabPage_gann
        Me.TabPage_gann.Controls.Add(Me.ComboBox1)
        Me.TabPage_gann.Controls.Add(Me.Label31)
        Me.TabPage_gann.Controls.Add(Me.Button_gann_copy)
        Me.TabPage_gann.Controls.Add(Me.TextBox3)
        Me.TabPage_gann.Controls.Add(Me.Label32)
        Me.TabPage_gann.Controls.Add(Me.TextBox2)
        Me.TabPage_gann.Controls.Add(Me.TextBox1)
        Me.TabPage_gann.Controls.Add(Me.Label33)
        Me.TabPage_gann.Controls.Add(Me.Label34)
        Me.TabPage_gann.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_gann.Name = "TabPage_gann"
        Me.TabPage_gann.Size = New System.Drawing.Size(527, 352)
        Me.TabPage_gann.TabIndex = 5
        Me.TabPage_gann.Text = "Gann Swing"
        Me.TabPage_gann.UseVisualStyleBackColor = True
        'ComboBox1
        Me.ComboBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"7", "7,3", "7,5", "7,8", "8"})
        Me.ComboBox1.Location = New System.Drawing.Point(154, 69)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(123, 24)
        Me.ComboBox1.TabIndex = 38
        Me.ComboBox1.Text = "8"
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label31.Location = New System.Drawing.Point(14, 74)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(77, 16)
        Me.Label31.TabIndex = 36
        Me.Label31.Text = "Násobnost:"
        'Button_gann_copy
        Me.Button_gann_copy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_gann_copy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button_gann_copy.Location = New System.Drawing.Point(283, 128)
        Me.Button_gann_copy.Name = "Button_gann_copy"
        Me.Button_gann_copy.Size = New System.Drawing.Size(55, 22)
        Me.Button_gann_copy.TabIndex = 39
        Me.Button_gann_copy.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button_gann_copy, "Kopírovat do schránky")
        Me.Button_gann_copy.UseVisualStyleBackColor = True
        'TextBox3
        Me.TextBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TextBox3.Location = New System.Drawing.Point(154, 128)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(123, 22)
        Me.TextBox3.TabIndex = 34
        Me.TextBox3.TabStop = False
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label32.Location = New System.Drawing.Point(14, 132)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(126, 16)
        Me.Label32.TabIndex = 33
        Me.Label32.Text = "Gann Swing úroveň:"
        'TextBox2
        Me.TextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TextBox2.Location = New System.Drawing.Point(154, 38)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(123, 22)
        Me.TextBox2.TabIndex = 37
        'TextBox1
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TextBox1.Location = New System.Drawing.Point(154, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(123, 22)
        Me.TextBox1.TabIndex = 36
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label33.Location = New System.Drawing.Point(14, 41)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(91, 16)
        Me.Label33.TabIndex = 30
        Me.Label33.Text = "2. S/R úroveň:"
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label34.Location = New System.Drawing.Point(14, 15)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(91, 16)
        Me.Label34.TabIndex = 29
        Me.Label34.Text = "1. S/R úroveň:"
        'TabPage_BunnyGirl
        Me.TabPage_BunnyGirl.Controls.Add(Me.LinkLabel1)
        Me.TabPage_BunnyGirl.Controls.Add(Me.TabControl_BG)
        Me.TabPage_BunnyGirl.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_BunnyGirl.Name = "TabPage_BunnyGirl"
        Me.TabPage_BunnyGirl.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage_BunnyGirl.Size = New System.Drawing.Size(527, 352)
        Me.TabPage_BunnyGirl.TabIndex = 6
        Me.TabPage_BunnyGirl.Text = "BunnyGirl"
        Me.TabPage_BunnyGirl.UseVisualStyleBackColor = True
        'LinkLabel1
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(6, 245)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(170, 13)
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Návod na strategii BunnyGirl Cross"
        'TabControl_BG
        Me.TabControl_BG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl_BG.Controls.Add(Me.TabPage1)
        Me.TabControl_BG.Controls.Add(Me.TabPage2)
        Me.TabControl_BG.Location = New System.Drawing.Point(6, 6)
        Me.TabControl_BG.Name = "TabControl_BG"
        Me.TabControl_BG.SelectedIndex = 0
        Me.TabControl_BG.Size = New System.Drawing.Size(515, 236)
        Me.TabControl_BG.TabIndex = 40
        'TabPage1
        Me.TabPage1.Controls.Add(Me.Button_BG_copy5)
        Me.TabPage1.Controls.Add(Me.Button_BG_copy4)
        Me.TabPage1.Controls.Add(Me.Button_BG_copy3)
        Me.TabPage1.Controls.Add(Me.Button_BG_copy2)
        Me.TabPage1.Controls.Add(Me.Button_BG_copy1)
        Me.TabPage1.Controls.Add(Me.NumericUpDown_BG_SP)
        Me.TabPage1.Controls.Add(Me.Label36)
        Me.TabPage1.Controls.Add(Me.TextBox_BG1)
        Me.TabPage1.Controls.Add(Me.NumericUpDown_BG_Prekrizeni)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.TextBox_BG5)
        Me.TabPage1.Controls.Add(Me.Label38)
        Me.TabPage1.Controls.Add(Me.TextBox_BG4)
        Me.TabPage1.Controls.Add(Me.Label39)
        Me.TabPage1.Controls.Add(Me.TextBox_BG3)
        Me.TabPage1.Controls.Add(Me.Label40)
        Me.TabPage1.Controls.Add(Me.TextBox_BG2)
        Me.TabPage1.Controls.Add(Me.Label41)
        Me.TabPage1.Controls.Add(Me.Button_BG_UP)
        Me.TabPage1.Controls.Add(Me.Button_BG_DOWN)
        Me.TabPage1.Controls.Add(Me.Label42)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage1.Size = New System.Drawing.Size(507, 210)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "EUR/USD"
        Me.TabPage1.UseVisualStyleBackColor = True
        'Button_BG_copy5
        Me.Button_BG_copy5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_BG_copy5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_BG_copy5.Location = New System.Drawing.Point(426, 174)
        Me.Button_BG_copy5.Name = "Button_BG_copy5"
        Me.Button_BG_copy5.Size = New System.Drawing.Size(27, 22)
        Me.Button_BG_copy5.TabIndex = 49
        Me.Button_BG_copy5.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button_BG_copy5, "Kopírovat do schránky")
        Me.Button_BG_copy5.UseVisualStyleBackColor = True
        'Button_BG_copy4
        Me.Button_BG_copy4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_BG_copy4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_BG_copy4.Location = New System.Drawing.Point(426, 148)
        Me.Button_BG_copy4.Name = "Button_BG_copy4"
        Me.Button_BG_copy4.Size = New System.Drawing.Size(27, 22)
        Me.Button_BG_copy4.TabIndex = 48
        Me.Button_BG_copy4.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button_BG_copy4, "Kopírovat do schránky")
        Me.Button_BG_copy4.UseVisualStyleBackColor = True
        'Button_BG_copy3
        Me.Button_BG_copy3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_BG_copy3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_BG_copy3.Location = New System.Drawing.Point(426, 122)
        Me.Button_BG_copy3.Name = "Button_BG_copy3"
        Me.Button_BG_copy3.Size = New System.Drawing.Size(27, 22)
        Me.Button_BG_copy3.TabIndex = 47
        Me.Button_BG_copy3.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button_BG_copy3, "Kopírovat do schránky")
        Me.Button_BG_copy3.UseVisualStyleBackColor = True
        'Button_BG_copy2
        Me.Button_BG_copy2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_BG_copy2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_BG_copy2.Location = New System.Drawing.Point(426, 96)
        Me.Button_BG_copy2.Name = "Button_BG_copy2"
        Me.Button_BG_copy2.Size = New System.Drawing.Size(27, 22)
        Me.Button_BG_copy2.TabIndex = 46
        Me.Button_BG_copy2.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button_BG_copy2, "Kopírovat do schránky")
        Me.Button_BG_copy2.UseVisualStyleBackColor = True
        'Button_BG_copy1
        Me.Button_BG_copy1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_BG_copy1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_BG_copy1.Location = New System.Drawing.Point(426, 70)
        Me.Button_BG_copy1.Name = "Button_BG_copy1"
        Me.Button_BG_copy1.Size = New System.Drawing.Size(27, 22)
        Me.Button_BG_copy1.TabIndex = 45
        Me.Button_BG_copy1.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button_BG_copy1, "Kopírovat do schránky")
        Me.Button_BG_copy1.UseVisualStyleBackColor = True
        'NumericUpDown_BG_SP
        Me.NumericUpDown_BG_SP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_BG_SP.DecimalPlaces = 5
        Me.NumericUpDown_BG_SP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown_BG_SP.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_BG_SP.Location = New System.Drawing.Point(206, 1)
        Me.NumericUpDown_BG_SP.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDown_BG_SP.Name = "NumericUpDown_BG_SP"
        Me.NumericUpDown_BG_SP.Size = New System.Drawing.Size(247, 22)
        Me.NumericUpDown_BG_SP.TabIndex = 41
        Me.NumericUpDown_BG_SP.Value = New Decimal(New Integer() {16, 0, 0, 327680})
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label36.Location = New System.Drawing.Point(6, 3)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(56, 16)
        Me.Label36.TabIndex = 32
        Me.Label36.Text = "Spread:"
        'TextBox_BG1
        Me.TextBox_BG1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_BG1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_BG1.Location = New System.Drawing.Point(206, 70)
        Me.TextBox_BG1.Name = "TextBox_BG1"
        Me.TextBox_BG1.ReadOnly = True
        Me.TextBox_BG1.Size = New System.Drawing.Size(214, 22)
        Me.TextBox_BG1.TabIndex = 31
        Me.TextBox_BG1.TabStop = False
        'NumericUpDown_BG_Prekrizeni
        Me.NumericUpDown_BG_Prekrizeni.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_BG_Prekrizeni.DecimalPlaces = 5
        Me.NumericUpDown_BG_Prekrizeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown_BG_Prekrizeni.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_BG_Prekrizeni.Location = New System.Drawing.Point(206, 27)
        Me.NumericUpDown_BG_Prekrizeni.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDown_BG_Prekrizeni.Name = "NumericUpDown_BG_Prekrizeni"
        Me.NumericUpDown_BG_Prekrizeni.Size = New System.Drawing.Size(247, 22)
        Me.NumericUpDown_BG_Prekrizeni.TabIndex = 42
        'Label37
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label37.Location = New System.Drawing.Point(6, 177)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(86, 16)
        Me.Label37.TabIndex = 29
        Me.Label37.Text = "Take Profit 3:"
        'TextBox_BG5
        Me.TextBox_BG5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_BG5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_BG5.Location = New System.Drawing.Point(206, 174)
        Me.TextBox_BG5.Name = "TextBox_BG5"
        Me.TextBox_BG5.ReadOnly = True
        Me.TextBox_BG5.Size = New System.Drawing.Size(214, 22)
        Me.TextBox_BG5.TabIndex = 28
        Me.TextBox_BG5.TabStop = False
        'Label38
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label38.Location = New System.Drawing.Point(6, 151)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(86, 16)
        Me.Label38.TabIndex = 27
        Me.Label38.Text = "Take Profit 2:"
        'TextBox_BG4
        Me.TextBox_BG4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_BG4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_BG4.Location = New System.Drawing.Point(206, 148)
        Me.TextBox_BG4.Name = "TextBox_BG4"
        Me.TextBox_BG4.ReadOnly = True
        Me.TextBox_BG4.Size = New System.Drawing.Size(214, 22)
        Me.TextBox_BG4.TabIndex = 26
        Me.TextBox_BG4.TabStop = False
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label39.Location = New System.Drawing.Point(6, 125)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(86, 16)
        Me.Label39.TabIndex = 25
        Me.Label39.Text = "Take Profit 1:"
        'TextBox_BG3
        Me.TextBox_BG3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_BG3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_BG3.Location = New System.Drawing.Point(206, 122)
        Me.TextBox_BG3.Name = "TextBox_BG3"
        Me.TextBox_BG3.ReadOnly = True
        Me.TextBox_BG3.Size = New System.Drawing.Size(214, 22)
        Me.TextBox_BG3.TabIndex = 24
        Me.TextBox_BG3.TabStop = False
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label40.Location = New System.Drawing.Point(6, 73)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(174, 16)
        Me.Label40.TabIndex = 23
        Me.Label40.Text = "Pokyn (Buy Stop, Sell Stop):"
        'TextBox_BG2
        Me.TextBox_BG2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_BG2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_BG2.Location = New System.Drawing.Point(206, 96)
        Me.TextBox_BG2.Name = "TextBox_BG2"
        Me.TextBox_BG2.ReadOnly = True
        Me.TextBox_BG2.Size = New System.Drawing.Size(214, 22)
        Me.TextBox_BG2.TabIndex = 22
        Me.TextBox_BG2.TabStop = False
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label41.Location = New System.Drawing.Point(6, 98)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(64, 16)
        Me.Label41.TabIndex = 21
        Me.Label41.Text = "Stoploss:"
        'Button_BG_UP
        Me.Button_BG_UP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_BG_UP.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_BG_UP.Location = New System.Drawing.Point(459, 0)
        Me.Button_BG_UP.Name = "Button_BG_UP"
        Me.Button_BG_UP.Size = New System.Drawing.Size(41, 64)
        Me.Button_BG_UP.TabIndex = 43
        Me.Button_BG_UP.Text = "▲"
        Me.Button_BG_UP.UseVisualStyleBackColor = True
        'Button_BG_DOWN
        Me.Button_BG_DOWN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_BG_DOWN.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_BG_DOWN.Location = New System.Drawing.Point(459, 69)
        Me.Button_BG_DOWN.Name = "Button_BG_DOWN"
        Me.Button_BG_DOWN.Size = New System.Drawing.Size(41, 64)
        Me.Button_BG_DOWN.TabIndex = 44
        Me.Button_BG_DOWN.Text = "▼"
        Me.Button_BG_DOWN.UseVisualStyleBackColor = True
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label42.Location = New System.Drawing.Point(6, 29)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(173, 16)
        Me.Label42.TabIndex = 18
        Me.Label42.Text = "Překřížení WMA5 s WMA20:"
        'TabPage2
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.Button_BG_copy5_2)
        Me.TabPage2.Controls.Add(Me.Button_BG_copy4_2)
        Me.TabPage2.Controls.Add(Me.Button_BG_copy3_2)
        Me.TabPage2.Controls.Add(Me.Button_BG_copy2_2)
        Me.TabPage2.Controls.Add(Me.Button_BG_copy1_2)
        Me.TabPage2.Controls.Add(Me.NumericUpDown_BG_SP_2)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.TextBox_BG1_2)
        Me.TabPage2.Controls.Add(Me.NumericUpDown_BG_Prekrizeni_2)
        Me.TabPage2.Controls.Add(Me.TextBox_BG5_2)
        Me.TabPage2.Controls.Add(Me.TextBox_BG4_2)
        Me.TabPage2.Controls.Add(Me.TextBox_BG3_2)
        Me.TabPage2.Controls.Add(Me.TextBox_BG2_2)
        Me.TabPage2.Controls.Add(Me.Button_BG_UP_2)
        Me.TabPage2.Controls.Add(Me.Button_BG_DOWN_2)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage2.Size = New System.Drawing.Size(507, 210)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "GBP/USD, USD/CHF"
        Me.TabPage2.UseVisualStyleBackColor = True
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label44.Location = New System.Drawing.Point(6, 177)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(86, 16)
        Me.Label44.TabIndex = 48
        Me.Label44.Text = "Take Profit 3:"
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label45.Location = New System.Drawing.Point(6, 151)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(86, 16)
        Me.Label45.TabIndex = 47
        Me.Label45.Text = "Take Profit 2:"
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label46.Location = New System.Drawing.Point(6, 125)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(86, 16)
        Me.Label46.TabIndex = 46
        Me.Label46.Text = "Take Profit 1:"
        'Label47
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label47.Location = New System.Drawing.Point(6, 73)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(174, 16)
        Me.Label47.TabIndex = 45
        Me.Label47.Text = "Pokyn (Buy Stop, Sell Stop):"
        'Label48
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label48.Location = New System.Drawing.Point(6, 98)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(64, 16)
        Me.Label48.TabIndex = 44
        Me.Label48.Text = "Stoploss:"
        'Button_BG_copy5_2
        Me.Button_BG_copy5_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_BG_copy5_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_BG_copy5_2.Location = New System.Drawing.Point(426, 174)
        Me.Button_BG_copy5_2.Name = "Button_BG_copy5_2"
        Me.Button_BG_copy5_2.Size = New System.Drawing.Size(27, 22)
        Me.Button_BG_copy5_2.TabIndex = 58
        Me.Button_BG_copy5_2.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button_BG_copy5_2, "Kopírovat do schránky")
        Me.Button_BG_copy5_2.UseVisualStyleBackColor = True
        'Button_BG_copy4_2
        Me.Button_BG_copy4_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_BG_copy4_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_BG_copy4_2.Location = New System.Drawing.Point(426, 148)
        Me.Button_BG_copy4_2.Name = "Button_BG_copy4_2"
        Me.Button_BG_copy4_2.Size = New System.Drawing.Size(27, 22)
        Me.Button_BG_copy4_2.TabIndex = 57
        Me.Button_BG_copy4_2.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button_BG_copy4_2, "Kopírovat do schránky")
        Me.Button_BG_copy4_2.UseVisualStyleBackColor = True
        'Button_BG_copy3_2
        Me.Button_BG_copy3_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_BG_copy3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_BG_copy3_2.Location = New System.Drawing.Point(426, 122)
        Me.Button_BG_copy3_2.Name = "Button_BG_copy3_2"
        Me.Button_BG_copy3_2.Size = New System.Drawing.Size(27, 22)
        Me.Button_BG_copy3_2.TabIndex = 56
        Me.Button_BG_copy3_2.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button_BG_copy3_2, "Kopírovat do schránky")
        Me.Button_BG_copy3_2.UseVisualStyleBackColor = True
        'Button_BG_copy2_2
        Me.Button_BG_copy2_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_BG_copy2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_BG_copy2_2.Location = New System.Drawing.Point(426, 96)
        Me.Button_BG_copy2_2.Name = "Button_BG_copy2_2"
        Me.Button_BG_copy2_2.Size = New System.Drawing.Size(27, 22)
        Me.Button_BG_copy2_2.TabIndex = 55
        Me.Button_BG_copy2_2.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button_BG_copy2_2, "Kopírovat do schránky")
        Me.Button_BG_copy2_2.UseVisualStyleBackColor = True
        'Button_BG_copy1_2
        Me.Button_BG_copy1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_BG_copy1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_BG_copy1_2.Location = New System.Drawing.Point(426, 70)
        Me.Button_BG_copy1_2.Name = "Button_BG_copy1_2"
        Me.Button_BG_copy1_2.Size = New System.Drawing.Size(27, 22)
        Me.Button_BG_copy1_2.TabIndex = 54
        Me.Button_BG_copy1_2.Text = "C"
        Me.ToolTip1.SetToolTip(Me.Button_BG_copy1_2, "Kopírovat do schránky")
        Me.Button_BG_copy1_2.UseVisualStyleBackColor = True
        'NumericUpDown_BG_SP_2
        Me.NumericUpDown_BG_SP_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_BG_SP_2.DecimalPlaces = 5
        Me.NumericUpDown_BG_SP_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown_BG_SP_2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_BG_SP_2.Location = New System.Drawing.Point(206, 1)
        Me.NumericUpDown_BG_SP_2.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDown_BG_SP_2.Name = "NumericUpDown_BG_SP_2"
        Me.NumericUpDown_BG_SP_2.Size = New System.Drawing.Size(247, 22)
        Me.NumericUpDown_BG_SP_2.TabIndex = 50
        Me.NumericUpDown_BG_SP_2.Value = New Decimal(New Integer() {29, 0, 0, 327680})
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label43.Location = New System.Drawing.Point(6, 3)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(56, 16)
        Me.Label43.TabIndex = 32
        Me.Label43.Text = "Spread:"
        'TextBox_BG1_2
        Me.TextBox_BG1_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_BG1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_BG1_2.Location = New System.Drawing.Point(206, 70)
        Me.TextBox_BG1_2.Name = "TextBox_BG1_2"
        Me.TextBox_BG1_2.ReadOnly = True
        Me.TextBox_BG1_2.Size = New System.Drawing.Size(214, 22)
        Me.TextBox_BG1_2.TabIndex = 31
        Me.TextBox_BG1_2.TabStop = False
        'NumericUpDown_BG_Prekrizeni_2
        Me.NumericUpDown_BG_Prekrizeni_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_BG_Prekrizeni_2.DecimalPlaces = 5
        Me.NumericUpDown_BG_Prekrizeni_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown_BG_Prekrizeni_2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_BG_Prekrizeni_2.Location = New System.Drawing.Point(206, 27)
        Me.NumericUpDown_BG_Prekrizeni_2.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDown_BG_Prekrizeni_2.Name = "NumericUpDown_BG_Prekrizeni_2"
        Me.NumericUpDown_BG_Prekrizeni_2.Size = New System.Drawing.Size(247, 22)
        Me.NumericUpDown_BG_Prekrizeni_2.TabIndex = 51
        'TextBox_BG5_2
        Me.TextBox_BG5_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_BG5_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_BG5_2.Location = New System.Drawing.Point(206, 174)
        Me.TextBox_BG5_2.Name = "TextBox_BG5_2"
        Me.TextBox_BG5_2.ReadOnly = True
        Me.TextBox_BG5_2.Size = New System.Drawing.Size(214, 22)
        Me.TextBox_BG5_2.TabIndex = 28
        Me.TextBox_BG5_2.TabStop = False
        'TextBox_BG4_2
        Me.TextBox_BG4_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_BG4_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_BG4_2.Location = New System.Drawing.Point(206, 148)
        Me.TextBox_BG4_2.Name = "TextBox_BG4_2"
        Me.TextBox_BG4_2.ReadOnly = True
        Me.TextBox_BG4_2.Size = New System.Drawing.Size(214, 22)
        Me.TextBox_BG4_2.TabIndex = 26
        Me.TextBox_BG4_2.TabStop = False
        'TextBox_BG3_2
        Me.TextBox_BG3_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_BG3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_BG3_2.Location = New System.Drawing.Point(206, 122)
        Me.TextBox_BG3_2.Name = "TextBox_BG3_2"
        Me.TextBox_BG3_2.ReadOnly = True
        Me.TextBox_BG3_2.Size = New System.Drawing.Size(214, 22)
        Me.TextBox_BG3_2.TabIndex = 24
        Me.TextBox_BG3_2.TabStop = False
        'TextBox_BG2_2
        Me.TextBox_BG2_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_BG2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_BG2_2.Location = New System.Drawing.Point(206, 96)
        Me.TextBox_BG2_2.Name = "TextBox_BG2_2"
        Me.TextBox_BG2_2.ReadOnly = True
        Me.TextBox_BG2_2.Size = New System.Drawing.Size(214, 22)
        Me.TextBox_BG2_2.TabIndex = 22
        Me.TextBox_BG2_2.TabStop = False
        'Button_BG_UP_2
        Me.Button_BG_UP_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_BG_UP_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_BG_UP_2.Location = New System.Drawing.Point(459, 0)
        Me.Button_BG_UP_2.Name = "Button_BG_UP_2"
        Me.Button_BG_UP_2.Size = New System.Drawing.Size(41, 64)
        Me.Button_BG_UP_2.TabIndex = 52
        Me.Button_BG_UP_2.Text = "▲"
        Me.Button_BG_UP_2.UseVisualStyleBackColor = True
        'Button_BG_DOWN_2
        Me.Button_BG_DOWN_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_BG_DOWN_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_BG_DOWN_2.Location = New System.Drawing.Point(459, 69)
        Me.Button_BG_DOWN_2.Name = "Button_BG_DOWN_2"
        Me.Button_BG_DOWN_2.Size = New System.Drawing.Size(41, 64)
        Me.Button_BG_DOWN_2.TabIndex = 53
        Me.Button_BG_DOWN_2.Text = "▼"
        Me.Button_BG_DOWN_2.UseVisualStyleBackColor = True
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label49.Location = New System.Drawing.Point(6, 29)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(173, 16)
        Me.Label49.TabIndex = 18
        Me.Label49.Text = "Překřížení WMA5 s WMA20:"
        'TabPage_ps
        Me.TabPage_ps.Controls.Add(Me.Label55)
        Me.TabPage_ps.Controls.Add(Me.DataGridView1)
        Me.TabPage_ps.Controls.Add(Me.NumericUpDown_ps_kurz)
        Me.TabPage_ps.Controls.Add(Me.NumericUpDown_ps_vstup)
        Me.TabPage_ps.Controls.Add(Me.NumericUpDown_ps_risk)
        Me.TabPage_ps.Controls.Add(Me.NumericUpDown_ps_sl)
        Me.TabPage_ps.Controls.Add(Me.NumericUpDown_ps_pocet_kontraktu)
        Me.TabPage_ps.Controls.Add(Me.Label56)
        Me.TabPage_ps.Controls.Add(Me.Label_kurz)
        Me.TabPage_ps.Controls.Add(Me.Label50)
        Me.TabPage_ps.Controls.Add(Me.Button_ps_copy)
        Me.TabPage_ps.Controls.Add(Me.Label51)
        Me.TabPage_ps.Controls.Add(Me.TextBox_ps_Lot)
        Me.TabPage_ps.Controls.Add(Me.Label52)
        Me.TabPage_ps.Controls.Add(Me.Label53)
        Me.TabPage_ps.Controls.Add(Me.Label54)
        Me.TabPage_ps.Controls.Add(Me.ComboBox_ps_instrument)
        Me.TabPage_ps.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_ps.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabPage_ps.Name = "TabPage_ps"
        Me.TabPage_ps.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabPage_ps.Size = New System.Drawing.Size(527, 352)
        Me.TabPage_ps.TabIndex = 7
        Me.TabPage_ps.Text = "Position sizing"
        Me.TabPage_ps.UseVisualStyleBackColor = True
        'Label55
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label55.Location = New System.Drawing.Point(194, 162)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(329, 65)
        Me.Label55.TabIndex = 41
        Me.Label55.Text = "Poznámka: pokud se ""Aktuální kurz"" nevypíše sám, je potřeba ho vyplnit ručně."
        'DataGridView1
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Instrument, Me.kurz})
        Me.DataGridView1.Location = New System.Drawing.Point(20, 46)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 51
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(159, 280)
        Me.DataGridView1.TabIndex = 60
        'Instrument
        Me.Instrument.HeaderText = "Instrument"
        Me.Instrument.MinimumWidth = 6
        Me.Instrument.Name = "Instrument"
        Me.Instrument.ReadOnly = True
        'kurz
        Me.kurz.HeaderText = "Aktuální kurz"
        Me.kurz.MinimumWidth = 6
        Me.kurz.Name = "kurz"
        Me.kurz.ReadOnly = True
        Me.kurz.Visible = False
        'NumericUpDown_ps_kurz
        Me.NumericUpDown_ps_kurz.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_ps_kurz.DecimalPlaces = 5
        Me.NumericUpDown_ps_kurz.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.NumericUpDown_ps_kurz.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_ps_kurz.Location = New System.Drawing.Point(361, 127)
        Me.NumericUpDown_ps_kurz.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.NumericUpDown_ps_kurz.Maximum = New Decimal(New Integer() {99900000, 0, 0, 0})
        Me.NumericUpDown_ps_kurz.Name = "NumericUpDown_ps_kurz"
        Me.NumericUpDown_ps_kurz.Size = New System.Drawing.Size(115, 24)
        Me.NumericUpDown_ps_kurz.TabIndex = 65
        Me.NumericUpDown_ps_kurz.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'NumericUpDown_ps_vstup
        Me.NumericUpDown_ps_vstup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_ps_vstup.DecimalPlaces = 5
        Me.NumericUpDown_ps_vstup.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.NumericUpDown_ps_vstup.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_ps_vstup.Location = New System.Drawing.Point(361, 46)
        Me.NumericUpDown_ps_vstup.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.NumericUpDown_ps_vstup.Maximum = New Decimal(New Integer() {99900000, 0, 0, 0})
        Me.NumericUpDown_ps_vstup.Name = "NumericUpDown_ps_vstup"
        Me.NumericUpDown_ps_vstup.Size = New System.Drawing.Size(115, 24)
        Me.NumericUpDown_ps_vstup.TabIndex = 62
        'NumericUpDown_ps_risk
        Me.NumericUpDown_ps_risk.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_ps_risk.DecimalPlaces = 2
        Me.NumericUpDown_ps_risk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.NumericUpDown_ps_risk.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_ps_risk.Location = New System.Drawing.Point(361, 19)
        Me.NumericUpDown_ps_risk.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.NumericUpDown_ps_risk.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.NumericUpDown_ps_risk.Name = "NumericUpDown_ps_risk"
        Me.NumericUpDown_ps_risk.Size = New System.Drawing.Size(115, 24)
        Me.NumericUpDown_ps_risk.TabIndex = 61
        'NumericUpDown_ps_sl
        Me.NumericUpDown_ps_sl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_ps_sl.DecimalPlaces = 5
        Me.NumericUpDown_ps_sl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.NumericUpDown_ps_sl.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_ps_sl.Location = New System.Drawing.Point(361, 73)
        Me.NumericUpDown_ps_sl.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.NumericUpDown_ps_sl.Maximum = New Decimal(New Integer() {99900000, 0, 0, 0})
        Me.NumericUpDown_ps_sl.Name = "NumericUpDown_ps_sl"
        Me.NumericUpDown_ps_sl.Size = New System.Drawing.Size(115, 24)
        Me.NumericUpDown_ps_sl.TabIndex = 63
        'NumericUpDown_ps_pocet_kontraktu
        Me.NumericUpDown_ps_pocet_kontraktu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_ps_pocet_kontraktu.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.NumericUpDown_ps_pocet_kontraktu.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown_ps_pocet_kontraktu.Location = New System.Drawing.Point(361, 100)
        Me.NumericUpDown_ps_pocet_kontraktu.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.NumericUpDown_ps_pocet_kontraktu.Maximum = New Decimal(New Integer() {99900000, 0, 0, 0})
        Me.NumericUpDown_ps_pocet_kontraktu.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_ps_pocet_kontraktu.Name = "NumericUpDown_ps_pocet_kontraktu"
        Me.NumericUpDown_ps_pocet_kontraktu.Size = New System.Drawing.Size(115, 24)
        Me.NumericUpDown_ps_pocet_kontraktu.TabIndex = 64
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_ps_pocet_kontraktu, "Počet kontraktů zjistíte" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "v MetaTraderu kliknutím" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pravým tlačítkem myši na" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "instrument a tam zvolíte" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """Vlastnosti"", řádek ""Velikost" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kontraktu""."
        )
        Me.NumericUpDown_ps_pocet_kontraktu.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label56.Location = New System.Drawing.Point(191, 102)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(168, 18)
        Me.Label56.TabIndex = 32
        Me.Label56.Text = "Počet kontraktů v 1 lotu:"
        Me.ToolTip1.SetToolTip(Me.Label56, "Počet kontraktů zjistíte" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "v MetaTraderu kliknutím" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pravým tlačítkem myši na" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "instrument a tam zvolíte" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """Vlastnosti"", řádek ""Velikost" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kontraktu""."
        )
        'Label_kurz
        Me.Label_kurz.AutoSize = True
        Me.Label_kurz.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_kurz.Location = New System.Drawing.Point(191, 128)
        Me.Label_kurz.Name = "Label_kurz"
        Me.Label_kurz.Size = New System.Drawing.Size(96, 18)
        Me.Label_kurz.TabIndex = 30
        Me.Label_kurz.Text = "Aktuální kurz:"
        'Label50
        Me.Label50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label50.Location = New System.Drawing.Point(481, 21)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(40, 18)
        Me.Label50.TabIndex = 29
        Me.Label50.Text = "USD"
        'Button_ps_copy
        Me.Button_ps_copy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_ps_copy.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_ps_copy.Location = New System.Drawing.Point(488, 305)
        Me.Button_ps_copy.Name = "Button_ps_copy"
        Me.Button_ps_copy.Size = New System.Drawing.Size(30, 24)
        Me.Button_ps_copy.TabIndex = 66
        Me.Button_ps_copy.Text = "&C"
        Me.ToolTip1.SetToolTip(Me.Button_ps_copy, "Kopírovat do schránky")
        Me.Button_ps_copy.UseVisualStyleBackColor = True
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label51.Location = New System.Drawing.Point(191, 20)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(128, 18)
        Me.Label51.TabIndex = 28
        Me.Label51.Text = "Risk na 1 obchod:"
        'TextBox_ps_Lot
        Me.TextBox_ps_Lot.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_ps_Lot.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_ps_Lot.Location = New System.Drawing.Point(354, 305)
        Me.TextBox_ps_Lot.Name = "TextBox_ps_Lot"
        Me.TextBox_ps_Lot.ReadOnly = True
        Me.TextBox_ps_Lot.Size = New System.Drawing.Size(122, 24)
        Me.TextBox_ps_Lot.TabIndex = 25
        Me.TextBox_ps_Lot.TabStop = False
        'Label52
        Me.Label52.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label52.Location = New System.Drawing.Point(315, 308)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(33, 18)
        Me.Label52.TabIndex = 27
        Me.Label52.Text = "Lot:"
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(191, 48)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(49, 18)
        Me.Label53.TabIndex = 23
        Me.Label53.Text = "Vstup:"
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label54.Location = New System.Drawing.Point(191, 75)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(71, 18)
        Me.Label54.TabIndex = 21
        Me.Label54.Text = "Stoploss:"
        'ComboBox_ps_instrument
        Me.ComboBox_ps_instrument.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_ps_instrument.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_ps_instrument.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.ComboBox_ps_instrument.FormattingEnabled = True
        Me.ComboBox_ps_instrument.Items.AddRange(New Object() {"Komodity a Indexy", "Forex"})
        Me.ComboBox_ps_instrument.Location = New System.Drawing.Point(20, 15)
        Me.ComboBox_ps_instrument.Name = "ComboBox_ps_instrument"
        Me.ComboBox_ps_instrument.Size = New System.Drawing.Size(159, 26)
        Me.ComboBox_ps_instrument.TabIndex = 59
        'TabPage_casovapasma
        Me.TabPage_casovapasma.Controls.Add(Me.Label_casovapasma_sydney)
        Me.TabPage_casovapasma.Controls.Add(Me.Label_casovapasma_newyork)
        Me.TabPage_casovapasma.Controls.Add(Me.Label_casovapasma_londyn)
        Me.TabPage_casovapasma.Controls.Add(Me.Label_casovapasma_lokalnicas)
        Me.TabPage_casovapasma.Controls.Add(Me.Label_casovapasma_tokio)
        Me.TabPage_casovapasma.Controls.Add(Me.Label_casovapasma_tokio2)
        Me.TabPage_casovapasma.Controls.Add(Me.Label_casovapasma_sydney2)
        Me.TabPage_casovapasma.Controls.Add(Me.Label_casovapasma_newyork2)
        Me.TabPage_casovapasma.Controls.Add(Me.Label_casovapasma_londyn2)
        Me.TabPage_casovapasma.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_casovapasma.Name = "TabPage_casovapasma"
        Me.TabPage_casovapasma.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage_casovapasma.Size = New System.Drawing.Size(527, 352)
        Me.TabPage_casovapasma.TabIndex = 9
        Me.TabPage_casovapasma.Text = "Časová pásma"
        Me.TabPage_casovapasma.UseVisualStyleBackColor = True
        'Label_casovapasma_sydney
        Me.Label_casovapasma_sydney.AutoSize = True
        Me.Label_casovapasma_sydney.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_casovapasma_sydney.Location = New System.Drawing.Point(282, 94)
        Me.Label_casovapasma_sydney.Name = "Label_casovapasma_sydney"
        Me.Label_casovapasma_sydney.Size = New System.Drawing.Size(55, 29)
        Me.Label_casovapasma_sydney.TabIndex = 8
        Me.Label_casovapasma_sydney.Text = "Čas"
        'Label_casovapasma_newyork
        Me.Label_casovapasma_newyork.AutoSize = True
        Me.Label_casovapasma_newyork.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_casovapasma_newyork.Location = New System.Drawing.Point(282, 218)
        Me.Label_casovapasma_newyork.Name = "Label_casovapasma_newyork"
        Me.Label_casovapasma_newyork.Size = New System.Drawing.Size(55, 29)
        Me.Label_casovapasma_newyork.TabIndex = 7
        Me.Label_casovapasma_newyork.Text = "Čas"
        'Label_casovapasma_londyn
        Me.Label_casovapasma_londyn.AutoSize = True
        Me.Label_casovapasma_londyn.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_casovapasma_londyn.Location = New System.Drawing.Point(282, 178)
        Me.Label_casovapasma_londyn.Name = "Label_casovapasma_londyn"
        Me.Label_casovapasma_londyn.Size = New System.Drawing.Size(55, 29)
        Me.Label_casovapasma_londyn.TabIndex = 6
        Me.Label_casovapasma_londyn.Text = "Čas"
        'Label_casovapasma_lokalnicas
        Me.Label_casovapasma_lokalnicas.AutoSize = True
        Me.Label_casovapasma_lokalnicas.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_casovapasma_lokalnicas.ForeColor = System.Drawing.Color.Green
        Me.Label_casovapasma_lokalnicas.Location = New System.Drawing.Point(6, 17)
        Me.Label_casovapasma_lokalnicas.Name = "Label_casovapasma_lokalnicas"
        Me.Label_casovapasma_lokalnicas.Size = New System.Drawing.Size(178, 37)
        Me.Label_casovapasma_lokalnicas.TabIndex = 5
        Me.Label_casovapasma_lokalnicas.Text = "Lokální čas"
        'Label_casovapasma_tokio
        Me.Label_casovapasma_tokio.AutoSize = True
        Me.Label_casovapasma_tokio.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_casovapasma_tokio.Location = New System.Drawing.Point(282, 137)
        Me.Label_casovapasma_tokio.Name = "Label_casovapasma_tokio"
        Me.Label_casovapasma_tokio.Size = New System.Drawing.Size(55, 29)
        Me.Label_casovapasma_tokio.TabIndex = 4
        Me.Label_casovapasma_tokio.Text = "Čas"
        'Label_casovapasma_tokio2
        Me.Label_casovapasma_tokio2.AutoSize = True
        Me.Label_casovapasma_tokio2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_casovapasma_tokio2.Location = New System.Drawing.Point(9, 137)
        Me.Label_casovapasma_tokio2.Name = "Label_casovapasma_tokio2"
        Me.Label_casovapasma_tokio2.Size = New System.Drawing.Size(196, 29)
        Me.Label_casovapasma_tokio2.TabIndex = 3
        Me.Label_casovapasma_tokio2.Text = "Tokyo 1:00 - 9:00"
        'Label_casovapasma_sydney2
        Me.Label_casovapasma_sydney2.AutoSize = True
        Me.Label_casovapasma_sydney2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_casovapasma_sydney2.Location = New System.Drawing.Point(9, 94)
        Me.Label_casovapasma_sydney2.Name = "Label_casovapasma_sydney2"
        Me.Label_casovapasma_sydney2.Size = New System.Drawing.Size(227, 29)
        Me.Label_casovapasma_sydney2.TabIndex = 2
        Me.Label_casovapasma_sydney2.Text = "Sydney: 23:00 - 7:00"
        'Label_casovapasma_newyork2
        Me.Label_casovapasma_newyork2.AutoSize = True
        Me.Label_casovapasma_newyork2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_casovapasma_newyork2.Location = New System.Drawing.Point(9, 218)
        Me.Label_casovapasma_newyork2.Name = "Label_casovapasma_newyork2"
        Me.Label_casovapasma_newyork2.Size = New System.Drawing.Size(267, 29)
        Me.Label_casovapasma_newyork2.TabIndex = 1
        Me.Label_casovapasma_newyork2.Text = "New York: 15:30 - 22:00"
        'Label_casovapasma_londyn2
        Me.Label_casovapasma_londyn2.AutoSize = True
        Me.Label_casovapasma_londyn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_casovapasma_londyn2.Location = New System.Drawing.Point(9, 178)
        Me.Label_casovapasma_londyn2.Name = "Label_casovapasma_londyn2"
        Me.Label_casovapasma_londyn2.Size = New System.Drawing.Size(226, 29)
        Me.Label_casovapasma_londyn2.TabIndex = 0
        Me.Label_casovapasma_londyn2.Text = "Londýn: 9:00 - 17:30"
        'CheckBox_vzdy_navrchu
        Me.CheckBox_vzdy_navrchu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox_vzdy_navrchu.AutoSize = True
        Me.CheckBox_vzdy_navrchu.Location = New System.Drawing.Point(12, 395)
        Me.CheckBox_vzdy_navrchu.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox_vzdy_navrchu.Name = "CheckBox_vzdy_navrchu"
        Me.CheckBox_vzdy_navrchu.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox_vzdy_navrchu.TabIndex = 67
        Me.CheckBox_vzdy_navrchu.Text = "Vždy navrchu"
        Me.CheckBox_vzdy_navrchu.UseVisualStyleBackColor = True
        'Timer1
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        'LinkLabel2
        Me.LinkLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(128, 396)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(130, 13)
        Me.LinkLabel2.TabIndex = 68
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "K čemu slouží Kalkulátor?"
        'Kalkulator
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(559, 422)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.CheckBox_vzdy_navrchu)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Kalkulator"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Kalkulátor"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_vypocet_risku.ResumeLayout(False)
        Me.TabPage_vypocet_risku.PerformLayout()
        Me.GroupBox_vypocet_risku_velikostuctu_sec.ResumeLayout(False)
        Me.GroupBox_vypocet_risku_velikostuctu_sec.PerformLayout()
        CType(Me.NumericUpDown_vypocet_risku_velikostuctu_sec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_vypocet_risku_velikostuctu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_rrr.ResumeLayout(False)
        Me.TabPage_rrr.PerformLayout()
        Me.TabPage_R.ResumeLayout(False)
        Me.TabPage_R.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDown_prevod_R_castka, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown_prevod_R_pocetR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_prevod_R_jednoR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_kelly.ResumeLayout(False)
        Me.TabPage_kelly.PerformLayout()
        CType(Me.NumericUpDown_kelly_prumerneRRR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown_kelly_uspesnost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_kelly_pocet_ziskovych_obchodu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_kelly_pocet_ztratovych_obchodu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_pivoty.ResumeLayout(False)
        Me.TabPage_pivoty.PerformLayout()
        Me.TabPage_gann.ResumeLayout(False)
        Me.TabPage_gann.PerformLayout()
        Me.TabPage_BunnyGirl.ResumeLayout(False)
        Me.TabPage_BunnyGirl.PerformLayout()
        Me.TabControl_BG.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.NumericUpDown_BG_SP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_BG_Prekrizeni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.NumericUpDown_BG_SP_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_BG_Prekrizeni_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_ps.ResumeLayout(False)
        Me.TabPage_ps.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_ps_kurz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_ps_vstup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_ps_risk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_ps_sl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_ps_pocet_kontraktu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_casovapasma.ResumeLayout(False)
        Me.TabPage_casovapasma.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
