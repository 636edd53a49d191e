<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Statistika_zisku_v_casovem_rozmezi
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
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Statistika_zisku_v_casovem_rozmezi))
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ComboBox_vypocet = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Screenshot = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ComboBox_historie = New System.Windows.Forms.ComboBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage_cas = New System.Windows.Forms.TabPage()
        Me.TabPage_dny = New System.Windows.Forms.TabPage()
        Me.ComboBox_dny_vypocet = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox_dny = New System.Windows.Forms.ComboBox()
        Me.Button_dny = New System.Windows.Forms.Button()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage_cas.SuspendLayout()
        Me.TabPage_dny.SuspendLayout()
        Me.SuspendLayout()
        '
        'Chart1
        '
        Me.Chart1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ChartArea3.AxisX.Minimum = 1R
        ChartArea3.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea3)
        Legend3.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend3)
        Me.Chart1.Location = New System.Drawing.Point(9, 114)
        Me.Chart1.Name = "Chart1"
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.IsVisibleInLegend = False
        Series3.Legend = "Legend1"
        Series3.Name = "Graf zisků"
        Series3.YValuesPerPoint = 6
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Size = New System.Drawing.Size(708, 299)
        Me.Chart1.TabIndex = 69
        Me.Chart1.Text = "Graf zisků"
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(573, 422)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(144, 38)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "&Storno"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ComboBox_vypocet
        '
        Me.ComboBox_vypocet.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_vypocet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_vypocet.FormattingEnabled = True
        Me.ComboBox_vypocet.Items.AddRange(New Object() {"Čas zadání příkazu", "Čas otevření", "Čas uzavření"})
        Me.ComboBox_vypocet.Location = New System.Drawing.Point(294, 37)
        Me.ComboBox_vypocet.Name = "ComboBox_vypocet"
        Me.ComboBox_vypocet.Size = New System.Drawing.Size(205, 21)
        Me.ComboBox_vypocet.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(153, 39)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 13)
        Me.Label6.TabIndex = 81
        Me.Label6.Text = "Podle jakého času hledat:"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(537, 33)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(163, 38)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "&Vykreslit graf"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(264, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 13)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "Do:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 13)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "Od:"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(294, 11)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(205, 20)
        Me.DateTimePicker2.TabIndex = 2
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(32, 10)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(205, 20)
        Me.DateTimePicker1.TabIndex = 1
        '
        'Screenshot
        '
        Me.Screenshot.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Screenshot.Location = New System.Drawing.Point(9, 419)
        Me.Screenshot.Name = "Screenshot"
        Me.Screenshot.Size = New System.Drawing.Size(110, 40)
        Me.Screenshot.TabIndex = 10
        Me.Screenshot.Text = "S&creenshot"
        Me.Screenshot.UseVisualStyleBackColor = True
        '
        'SaveFileDialog1
        '
        '
        'ComboBox_historie
        '
        Me.ComboBox_historie.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_historie.FormattingEnabled = True
        Me.ComboBox_historie.Items.AddRange(New Object() {"Dnes", "Tento týden", "Tento měsíc", "Celá historie"})
        Me.ComboBox_historie.Location = New System.Drawing.Point(5, 36)
        Me.ComboBox_historie.Name = "ComboBox_historie"
        Me.ComboBox_historie.Size = New System.Drawing.Size(128, 21)
        Me.ComboBox_historie.TabIndex = 3
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage_cas)
        Me.TabControl1.Controls.Add(Me.TabPage_dny)
        Me.TabControl1.Location = New System.Drawing.Point(9, 10)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(711, 98)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage_cas
        '
        Me.TabPage_cas.Controls.Add(Me.DateTimePicker1)
        Me.TabPage_cas.Controls.Add(Me.ComboBox_historie)
        Me.TabPage_cas.Controls.Add(Me.DateTimePicker2)
        Me.TabPage_cas.Controls.Add(Me.Label1)
        Me.TabPage_cas.Controls.Add(Me.Label2)
        Me.TabPage_cas.Controls.Add(Me.ComboBox_vypocet)
        Me.TabPage_cas.Controls.Add(Me.Button1)
        Me.TabPage_cas.Controls.Add(Me.Label6)
        Me.TabPage_cas.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_cas.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabPage_cas.Name = "TabPage_cas"
        Me.TabPage_cas.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabPage_cas.Size = New System.Drawing.Size(703, 72)
        Me.TabPage_cas.TabIndex = 0
        Me.TabPage_cas.Text = "Filtrovat dle času"
        Me.TabPage_cas.UseVisualStyleBackColor = True
        '
        'TabPage_dny
        '
        Me.TabPage_dny.Controls.Add(Me.ComboBox_dny_vypocet)
        Me.TabPage_dny.Controls.Add(Me.Label4)
        Me.TabPage_dny.Controls.Add(Me.Label3)
        Me.TabPage_dny.Controls.Add(Me.ComboBox_dny)
        Me.TabPage_dny.Controls.Add(Me.Button_dny)
        Me.TabPage_dny.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_dny.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabPage_dny.Name = "TabPage_dny"
        Me.TabPage_dny.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabPage_dny.Size = New System.Drawing.Size(703, 72)
        Me.TabPage_dny.TabIndex = 1
        Me.TabPage_dny.Text = "Filtrovat dle dne v týdnu"
        Me.TabPage_dny.UseVisualStyleBackColor = True
        '
        'ComboBox_dny_vypocet
        '
        Me.ComboBox_dny_vypocet.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_dny_vypocet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_dny_vypocet.FormattingEnabled = True
        Me.ComboBox_dny_vypocet.Items.AddRange(New Object() {"Čas zadání příkazu", "Čas otevření", "Čas uzavření"})
        Me.ComboBox_dny_vypocet.Location = New System.Drawing.Point(294, 37)
        Me.ComboBox_dny_vypocet.Name = "ComboBox_dny_vypocet"
        Me.ComboBox_dny_vypocet.Size = New System.Drawing.Size(205, 21)
        Me.ComboBox_dny_vypocet.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(153, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 13)
        Me.Label4.TabIndex = 91
        Me.Label4.Text = "Podle jakého času hledat:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(567, 13)
        Me.Label3.TabIndex = 90
        Me.Label3.Text = "Vyhledá jen určité dny v týdnu. Lze analyzovat výsledek každého dne zvlášť (důleži" & _
    "té hlavně u intradenních obchodů)."
        '
        'ComboBox_dny
        '
        Me.ComboBox_dny.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_dny.FormattingEnabled = True
        Me.ComboBox_dny.Items.AddRange(New Object() {"Neděle", "Pondělí", "Úterý", "Středa", "Čtvrtek", "Pátek", "Sobota"})
        Me.ComboBox_dny.Location = New System.Drawing.Point(5, 36)
        Me.ComboBox_dny.Name = "ComboBox_dny"
        Me.ComboBox_dny.Size = New System.Drawing.Size(128, 21)
        Me.ComboBox_dny.TabIndex = 6
        '
        'Button_dny
        '
        Me.Button_dny.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_dny.Location = New System.Drawing.Point(537, 33)
        Me.Button_dny.Name = "Button_dny"
        Me.Button_dny.Size = New System.Drawing.Size(163, 38)
        Me.Button_dny.TabIndex = 8
        Me.Button_dny.Text = "&Vykreslit graf"
        Me.Button_dny.UseVisualStyleBackColor = True
        '
        'Statistika_zisku_v_casovem_rozmezi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(729, 470)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.Screenshot)
        Me.Controls.Add(Me.Button2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Statistika_zisku_v_casovem_rozmezi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Statistika zisků"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_cas.ResumeLayout(False)
        Me.TabPage_cas.PerformLayout()
        Me.TabPage_dny.ResumeLayout(False)
        Me.TabPage_dny.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox_vypocet As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Screenshot As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ComboBox_historie As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_cas As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_dny As System.Windows.Forms.TabPage
    Friend WithEvents Button_dny As System.Windows.Forms.Button
    Friend WithEvents ComboBox_dny As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_dny_vypocet As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
