<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tabulka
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.NumericUpDown_sloupce = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_radky = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button_OK = New System.Windows.Forms.Button()
        Me.Button_storno = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NumericUpDown_sirka = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_vyska = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage_zakladni = New System.Windows.Forms.TabPage()
        Me.TabPage_rekonstrukce = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NumericUpDown_r_sloupce = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_r_radky = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        CType(Me.NumericUpDown_sloupce, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_radky, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_sirka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_vyska, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage_zakladni.SuspendLayout()
        Me.TabPage_rekonstrukce.SuspendLayout()
        CType(Me.NumericUpDown_r_sloupce, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_r_radky, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NumericUpDown_sloupce
        '
        Me.NumericUpDown_sloupce.Location = New System.Drawing.Point(90, 11)
        Me.NumericUpDown_sloupce.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_sloupce.Name = "NumericUpDown_sloupce"
        Me.NumericUpDown_sloupce.Size = New System.Drawing.Size(61, 20)
        Me.NumericUpDown_sloupce.TabIndex = 0
        Me.NumericUpDown_sloupce.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NumericUpDown_radky
        '
        Me.NumericUpDown_radky.Location = New System.Drawing.Point(90, 37)
        Me.NumericUpDown_radky.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_radky.Name = "NumericUpDown_radky"
        Me.NumericUpDown_radky.Size = New System.Drawing.Size(61, 20)
        Me.NumericUpDown_radky.TabIndex = 1
        Me.NumericUpDown_radky.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Počet sloupců:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Počet řádků:"
        '
        'Button_OK
        '
        Me.Button_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_OK.Location = New System.Drawing.Point(283, 322)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(85, 26)
        Me.Button_OK.TabIndex = 4
        Me.Button_OK.Text = "&OK"
        Me.Button_OK.UseVisualStyleBackColor = True
        '
        'Button_storno
        '
        Me.Button_storno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_storno.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_storno.Location = New System.Drawing.Point(374, 322)
        Me.Button_storno.Name = "Button_storno"
        Me.Button_storno.Size = New System.Drawing.Size(85, 26)
        Me.Button_storno.TabIndex = 5
        Me.Button_storno.Text = "&Storno"
        Me.Button_storno.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(173, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Šířka buňky:"
        '
        'NumericUpDown_sirka
        '
        Me.NumericUpDown_sirka.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown_sirka.Location = New System.Drawing.Point(259, 11)
        Me.NumericUpDown_sirka.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown_sirka.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown_sirka.Name = "NumericUpDown_sirka"
        Me.NumericUpDown_sirka.Size = New System.Drawing.Size(74, 20)
        Me.NumericUpDown_sirka.TabIndex = 7
        Me.NumericUpDown_sirka.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'NumericUpDown_vyska
        '
        Me.NumericUpDown_vyska.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_vyska.Location = New System.Drawing.Point(259, 37)
        Me.NumericUpDown_vyska.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown_vyska.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_vyska.Name = "NumericUpDown_vyska"
        Me.NumericUpDown_vyska.Size = New System.Drawing.Size(74, 20)
        Me.NumericUpDown_vyska.TabIndex = 9
        Me.NumericUpDown_vyska.Value = New Decimal(New Integer() {350, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(173, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Výška buňky:"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage_zakladni)
        Me.TabControl1.Controls.Add(Me.TabPage_rekonstrukce)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(447, 295)
        Me.TabControl1.TabIndex = 10
        '
        'TabPage_zakladni
        '
        Me.TabPage_zakladni.Controls.Add(Me.Label1)
        Me.TabPage_zakladni.Controls.Add(Me.NumericUpDown_vyska)
        Me.TabPage_zakladni.Controls.Add(Me.NumericUpDown_sloupce)
        Me.TabPage_zakladni.Controls.Add(Me.Label4)
        Me.TabPage_zakladni.Controls.Add(Me.NumericUpDown_radky)
        Me.TabPage_zakladni.Controls.Add(Me.NumericUpDown_sirka)
        Me.TabPage_zakladni.Controls.Add(Me.Label2)
        Me.TabPage_zakladni.Controls.Add(Me.Label3)
        Me.TabPage_zakladni.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_zakladni.Name = "TabPage_zakladni"
        Me.TabPage_zakladni.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_zakladni.Size = New System.Drawing.Size(439, 269)
        Me.TabPage_zakladni.TabIndex = 0
        Me.TabPage_zakladni.Text = "Základní"
        Me.TabPage_zakladni.UseVisualStyleBackColor = True
        '
        'TabPage_rekonstrukce
        '
        Me.TabPage_rekonstrukce.Controls.Add(Me.Label5)
        Me.TabPage_rekonstrukce.Controls.Add(Me.NumericUpDown_r_sloupce)
        Me.TabPage_rekonstrukce.Controls.Add(Me.NumericUpDown_r_radky)
        Me.TabPage_rekonstrukce.Controls.Add(Me.Label6)
        Me.TabPage_rekonstrukce.Controls.Add(Me.DataGridView1)
        Me.TabPage_rekonstrukce.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_rekonstrukce.Name = "TabPage_rekonstrukce"
        Me.TabPage_rekonstrukce.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_rekonstrukce.Size = New System.Drawing.Size(439, 269)
        Me.TabPage_rekonstrukce.TabIndex = 1
        Me.TabPage_rekonstrukce.Text = "Rekonstrukce"
        Me.TabPage_rekonstrukce.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Počet sloupců:"
        '
        'NumericUpDown_r_sloupce
        '
        Me.NumericUpDown_r_sloupce.Location = New System.Drawing.Point(90, 11)
        Me.NumericUpDown_r_sloupce.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_r_sloupce.Name = "NumericUpDown_r_sloupce"
        Me.NumericUpDown_r_sloupce.Size = New System.Drawing.Size(61, 20)
        Me.NumericUpDown_r_sloupce.TabIndex = 4
        Me.NumericUpDown_r_sloupce.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NumericUpDown_r_radky
        '
        Me.NumericUpDown_r_radky.Location = New System.Drawing.Point(90, 37)
        Me.NumericUpDown_r_radky.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_r_radky.Name = "NumericUpDown_r_radky"
        Me.NumericUpDown_r_radky.Size = New System.Drawing.Size(61, 20)
        Me.NumericUpDown_r_radky.TabIndex = 5
        Me.NumericUpDown_r_radky.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 39)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Počet řádků:"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.Location = New System.Drawing.Point(6, 62)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 20
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView1.Size = New System.Drawing.Size(427, 201)
        Me.DataGridView1.TabIndex = 0
        '
        'Tabulka
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(471, 360)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button_storno)
        Me.Controls.Add(Me.Button_OK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "Tabulka"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Vytvoření tabulky"
        CType(Me.NumericUpDown_sloupce, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_radky, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_sirka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_vyska, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_zakladni.ResumeLayout(False)
        Me.TabPage_zakladni.PerformLayout()
        Me.TabPage_rekonstrukce.ResumeLayout(False)
        Me.TabPage_rekonstrukce.PerformLayout()
        CType(Me.NumericUpDown_r_sloupce, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_r_radky, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NumericUpDown_sloupce As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_radky As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button_OK As System.Windows.Forms.Button
    Friend WithEvents Button_storno As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_sirka As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_vyska As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_zakladni As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_rekonstrukce As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_r_sloupce As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_r_radky As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
