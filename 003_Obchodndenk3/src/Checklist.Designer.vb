<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Checklist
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Checklist))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage_checklist = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton_pridat_s = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_vymazat_s = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_prejmenovat_s = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_nahoru_s = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_dolu_s = New System.Windows.Forms.ToolStripButton()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton_odznacitvse = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_pridat = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_odstranit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_zmenittext = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_nahoru = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_dolu = New System.Windows.Forms.ToolStripButton()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.Label_stav = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.StatusLabel_zaskrtnuto = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabPage_nastaveni = New System.Windows.Forms.TabPage()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.CheckBox_vzdy_navrchu = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage_checklist.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabPage_nastaveni.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage_checklist)
        Me.TabControl1.Controls.Add(Me.TabPage_nastaveni)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(555, 356)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage_checklist
        '
        Me.TabPage_checklist.Controls.Add(Me.SplitContainer1)
        Me.TabPage_checklist.Controls.Add(Me.Label_stav)
        Me.TabPage_checklist.Controls.Add(Me.StatusStrip1)
        Me.TabPage_checklist.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_checklist.Name = "TabPage_checklist"
        Me.TabPage_checklist.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_checklist.Size = New System.Drawing.Size(547, 330)
        Me.TabPage_checklist.TabIndex = 0
        Me.TabPage_checklist.Text = "Checklist"
        Me.TabPage_checklist.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(8, 6)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.ToolStrip2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ListBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ToolStrip1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CheckedListBox1)
        Me.SplitContainer1.Size = New System.Drawing.Size(533, 255)
        Me.SplitContainer1.SplitterDistance = 177
        Me.SplitContainer1.TabIndex = 6
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_pridat_s, Me.ToolStripButton_vymazat_s, Me.ToolStripButton_prejmenovat_s, Me.ToolStripButton_nahoru_s, Me.ToolStripButton_dolu_s})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip2.Size = New System.Drawing.Size(25, 255)
        Me.ToolStrip2.TabIndex = 4
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripButton_pridat_s
        '
        Me.ToolStripButton_pridat_s.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_pridat_s.Image = CType(resources.GetObject("ToolStripButton_pridat_s.Image"), System.Drawing.Image)
        Me.ToolStripButton_pridat_s.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton_pridat_s.Name = "ToolStripButton_pridat_s"
        Me.ToolStripButton_pridat_s.Size = New System.Drawing.Size(22, 24)
        Me.ToolStripButton_pridat_s.Text = "Přidat"
        '
        'ToolStripButton_vymazat_s
        '
        Me.ToolStripButton_vymazat_s.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_vymazat_s.Image = CType(resources.GetObject("ToolStripButton_vymazat_s.Image"), System.Drawing.Image)
        Me.ToolStripButton_vymazat_s.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton_vymazat_s.Name = "ToolStripButton_vymazat_s"
        Me.ToolStripButton_vymazat_s.Size = New System.Drawing.Size(22, 24)
        Me.ToolStripButton_vymazat_s.Text = "Odstranit"
        '
        'ToolStripButton_prejmenovat_s
        '
        Me.ToolStripButton_prejmenovat_s.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_prejmenovat_s.Image = CType(resources.GetObject("ToolStripButton_prejmenovat_s.Image"), System.Drawing.Image)
        Me.ToolStripButton_prejmenovat_s.ImageTransparentColor = System.Drawing.SystemColors.Control
        Me.ToolStripButton_prejmenovat_s.Name = "ToolStripButton_prejmenovat_s"
        Me.ToolStripButton_prejmenovat_s.Size = New System.Drawing.Size(22, 24)
        Me.ToolStripButton_prejmenovat_s.Text = "Změnit text"
        '
        'ToolStripButton_nahoru_s
        '
        Me.ToolStripButton_nahoru_s.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_nahoru_s.Image = CType(resources.GetObject("ToolStripButton_nahoru_s.Image"), System.Drawing.Image)
        Me.ToolStripButton_nahoru_s.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton_nahoru_s.Name = "ToolStripButton_nahoru_s"
        Me.ToolStripButton_nahoru_s.Size = New System.Drawing.Size(22, 24)
        Me.ToolStripButton_nahoru_s.Text = "Nahoru"
        Me.ToolStripButton_nahoru_s.ToolTipText = "Přesunout nahoru"
        '
        'ToolStripButton_dolu_s
        '
        Me.ToolStripButton_dolu_s.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_dolu_s.Image = CType(resources.GetObject("ToolStripButton_dolu_s.Image"), System.Drawing.Image)
        Me.ToolStripButton_dolu_s.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton_dolu_s.Name = "ToolStripButton_dolu_s"
        Me.ToolStripButton_dolu_s.Size = New System.Drawing.Size(22, 24)
        Me.ToolStripButton_dolu_s.Text = "Dolů"
        Me.ToolStripButton_dolu_s.ToolTipText = "Přesunout dolů"
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 20
        Me.ListBox1.Location = New System.Drawing.Point(28, 0)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(146, 244)
        Me.ListBox1.TabIndex = 1
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_odznacitvse, Me.ToolStripSeparator2, Me.ToolStripButton_pridat, Me.ToolStripButton_odstranit, Me.ToolStripButton_zmenittext, Me.ToolStripButton_nahoru, Me.ToolStripButton_dolu})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(352, 27)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton_odznacitvse
        '
        Me.ToolStripButton_odznacitvse.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_odznacitvse.Image = CType(resources.GetObject("ToolStripButton_odznacitvse.Image"), System.Drawing.Image)
        Me.ToolStripButton_odznacitvse.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton_odznacitvse.Name = "ToolStripButton_odznacitvse"
        Me.ToolStripButton_odznacitvse.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton_odznacitvse.Text = "Vyčistit"
        Me.ToolStripButton_odznacitvse.ToolTipText = "Vyčistit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zruší všechny označené položky"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton_pridat
        '
        Me.ToolStripButton_pridat.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_pridat.Image = CType(resources.GetObject("ToolStripButton_pridat.Image"), System.Drawing.Image)
        Me.ToolStripButton_pridat.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton_pridat.Name = "ToolStripButton_pridat"
        Me.ToolStripButton_pridat.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton_pridat.Text = "Přidat"
        '
        'ToolStripButton_odstranit
        '
        Me.ToolStripButton_odstranit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_odstranit.Image = CType(resources.GetObject("ToolStripButton_odstranit.Image"), System.Drawing.Image)
        Me.ToolStripButton_odstranit.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton_odstranit.Name = "ToolStripButton_odstranit"
        Me.ToolStripButton_odstranit.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton_odstranit.Text = "Odstranit"
        '
        'ToolStripButton_zmenittext
        '
        Me.ToolStripButton_zmenittext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_zmenittext.Image = CType(resources.GetObject("ToolStripButton_zmenittext.Image"), System.Drawing.Image)
        Me.ToolStripButton_zmenittext.ImageTransparentColor = System.Drawing.SystemColors.Control
        Me.ToolStripButton_zmenittext.Name = "ToolStripButton_zmenittext"
        Me.ToolStripButton_zmenittext.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton_zmenittext.Text = "Změnit text"
        '
        'ToolStripButton_nahoru
        '
        Me.ToolStripButton_nahoru.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_nahoru.Image = CType(resources.GetObject("ToolStripButton_nahoru.Image"), System.Drawing.Image)
        Me.ToolStripButton_nahoru.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton_nahoru.Name = "ToolStripButton_nahoru"
        Me.ToolStripButton_nahoru.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton_nahoru.Text = "Nahoru"
        Me.ToolStripButton_nahoru.ToolTipText = "Přesunout nahoru"
        '
        'ToolStripButton_dolu
        '
        Me.ToolStripButton_dolu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_dolu.Image = CType(resources.GetObject("ToolStripButton_dolu.Image"), System.Drawing.Image)
        Me.ToolStripButton_dolu.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton_dolu.Name = "ToolStripButton_dolu"
        Me.ToolStripButton_dolu.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton_dolu.Text = "Dolů"
        Me.ToolStripButton_dolu.ToolTipText = "Přesunout dolů"
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckedListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Location = New System.Drawing.Point(3, 28)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(346, 214)
        Me.CheckedListBox1.TabIndex = 2
        '
        'Label_stav
        '
        Me.Label_stav.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_stav.BackColor = System.Drawing.Color.Red
        Me.Label_stav.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_stav.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_stav.ForeColor = System.Drawing.Color.White
        Me.Label_stav.Location = New System.Drawing.Point(8, 264)
        Me.Label_stav.Name = "Label_stav"
        Me.Label_stav.Size = New System.Drawing.Size(531, 41)
        Me.Label_stav.TabIndex = 2
        Me.Label_stav.Text = "Neobchodovat"
        Me.Label_stav.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLabel_zaskrtnuto})
        Me.StatusStrip1.Location = New System.Drawing.Point(3, 305)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(541, 22)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'StatusLabel_zaskrtnuto
        '
        Me.StatusLabel_zaskrtnuto.Name = "StatusLabel_zaskrtnuto"
        Me.StatusLabel_zaskrtnuto.Size = New System.Drawing.Size(67, 17)
        Me.StatusLabel_zaskrtnuto.Text = "Zaškrtnuto:"
        '
        'TabPage_nastaveni
        '
        Me.TabPage_nastaveni.Controls.Add(Me.LinkLabel1)
        Me.TabPage_nastaveni.Controls.Add(Me.CheckBox_vzdy_navrchu)
        Me.TabPage_nastaveni.Controls.Add(Me.Label1)
        Me.TabPage_nastaveni.Controls.Add(Me.ComboBox1)
        Me.TabPage_nastaveni.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_nastaveni.Name = "TabPage_nastaveni"
        Me.TabPage_nastaveni.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_nastaveni.Size = New System.Drawing.Size(547, 330)
        Me.TabPage_nastaveni.TabIndex = 1
        Me.TabPage_nastaveni.Text = "Nastavení"
        Me.TabPage_nastaveni.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(19, 302)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(121, 13)
        Me.LinkLabel1.TabIndex = 7
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Jak Checklist používat?"
        '
        'CheckBox_vzdy_navrchu
        '
        Me.CheckBox_vzdy_navrchu.AutoSize = True
        Me.CheckBox_vzdy_navrchu.Location = New System.Drawing.Point(22, 86)
        Me.CheckBox_vzdy_navrchu.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox_vzdy_navrchu.Name = "CheckBox_vzdy_navrchu"
        Me.CheckBox_vzdy_navrchu.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox_vzdy_navrchu.TabIndex = 6
        Me.CheckBox_vzdy_navrchu.Text = "Vždy navrchu"
        Me.CheckBox_vzdy_navrchu.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Kolik položek stačí k potvrzení?"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox1.Location = New System.Drawing.Point(22, 39)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox1.TabIndex = 5
        '
        'Checklist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(555, 356)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Checklist"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Checklist"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_checklist.ResumeLayout(False)
        Me.TabPage_checklist.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabPage_nastaveni.ResumeLayout(False)
        Me.TabPage_nastaveni.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage_checklist As TabPage
    Friend WithEvents TabPage_nastaveni As TabPage
    Friend WithEvents Label1 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents CheckBox_vzdy_navrchu As CheckBox
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents StatusLabel_zaskrtnuto As ToolStripStatusLabel
    Friend WithEvents Label_stav As Label
    Friend WithEvents CheckedListBox1 As CheckedListBox
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents ToolStrip2 As ToolStrip
    Friend WithEvents ToolStripButton_pridat_s As ToolStripButton
    Friend WithEvents ToolStripButton_vymazat_s As ToolStripButton
    Friend WithEvents ToolStripButton_prejmenovat_s As ToolStripButton
    Friend WithEvents ToolStripButton_nahoru_s As ToolStripButton
    Friend WithEvents ToolStripButton_dolu_s As ToolStripButton
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripButton_odznacitvse As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripButton_pridat As ToolStripButton
    Friend WithEvents ToolStripButton_odstranit As ToolStripButton
    Friend WithEvents ToolStripButton_zmenittext As ToolStripButton
    Friend WithEvents ToolStripButton_nahoru As ToolStripButton
    Friend WithEvents ToolStripButton_dolu As ToolStripButton
    Friend WithEvents LinkLabel1 As LinkLabel
End Class
