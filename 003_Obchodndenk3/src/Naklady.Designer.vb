<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Naklady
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label_zisk = New System.Windows.Forms.Label()
        Me.Label_swap = New System.Windows.Forms.Label()
        Me.Label_komise = New System.Windows.Forms.Label()
        Me.Label_swapkomise = New System.Windows.Forms.Label()
        Me.Label_zisk_v_hrubim = New System.Windows.Forms.Label()
        Me.Label_swapkomise_p = New System.Windows.Forms.Label()
        Me.Label_komise_p = New System.Windows.Forms.Label()
        Me.Label_swap_p = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(512, 185)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(189, 49)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "&Storno"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label_zisk
        '
        Me.Label_zisk.AutoSize = True
        Me.Label_zisk.Location = New System.Drawing.Point(13, 34)
        Me.Label_zisk.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_zisk.Name = "Label_zisk"
        Me.Label_zisk.Size = New System.Drawing.Size(197, 17)
        Me.Label_zisk.TabIndex = 15
        Me.Label_zisk.Text = "Celkový zisk + swap + komise:"
        '
        'Label_swap
        '
        Me.Label_swap.AutoSize = True
        Me.Label_swap.Location = New System.Drawing.Point(13, 76)
        Me.Label_swap.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_swap.Name = "Label_swap"
        Me.Label_swap.Size = New System.Drawing.Size(97, 17)
        Me.Label_swap.TabIndex = 16
        Me.Label_swap.Text = "Celkový swap:"
        '
        'Label_komise
        '
        Me.Label_komise.AutoSize = True
        Me.Label_komise.Location = New System.Drawing.Point(13, 103)
        Me.Label_komise.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_komise.Name = "Label_komise"
        Me.Label_komise.Size = New System.Drawing.Size(110, 17)
        Me.Label_komise.TabIndex = 17
        Me.Label_komise.Text = "Celková komise:"
        '
        'Label_swapkomise
        '
        Me.Label_swapkomise.AutoSize = True
        Me.Label_swapkomise.Location = New System.Drawing.Point(13, 134)
        Me.Label_swapkomise.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_swapkomise.Name = "Label_swapkomise"
        Me.Label_swapkomise.Size = New System.Drawing.Size(157, 17)
        Me.Label_swapkomise.TabIndex = 18
        Me.Label_swapkomise.Text = "Celkový swap + komise:"
        '
        'Label_zisk_v_hrubim
        '
        Me.Label_zisk_v_hrubim.AutoSize = True
        Me.Label_zisk_v_hrubim.Location = New System.Drawing.Point(13, 9)
        Me.Label_zisk_v_hrubim.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_zisk_v_hrubim.Name = "Label_zisk_v_hrubim"
        Me.Label_zisk_v_hrubim.Size = New System.Drawing.Size(180, 17)
        Me.Label_zisk_v_hrubim.TabIndex = 19
        Me.Label_zisk_v_hrubim.Text = "Celkový zisk (bez nákladů):"
        '
        'Label_swapkomise_p
        '
        Me.Label_swapkomise_p.AutoSize = True
        Me.Label_swapkomise_p.Location = New System.Drawing.Point(345, 134)
        Me.Label_swapkomise_p.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_swapkomise_p.Name = "Label_swapkomise_p"
        Me.Label_swapkomise_p.Size = New System.Drawing.Size(169, 17)
        Me.Label_swapkomise_p.TabIndex = 22
        Me.Label_swapkomise_p.Text = "Průměrný swap + komise:"
        '
        'Label_komise_p
        '
        Me.Label_komise_p.AutoSize = True
        Me.Label_komise_p.Location = New System.Drawing.Point(345, 103)
        Me.Label_komise_p.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_komise_p.Name = "Label_komise_p"
        Me.Label_komise_p.Size = New System.Drawing.Size(122, 17)
        Me.Label_komise_p.TabIndex = 21
        Me.Label_komise_p.Text = "Průměrná komise:"
        '
        'Label_swap_p
        '
        Me.Label_swap_p.AutoSize = True
        Me.Label_swap_p.Location = New System.Drawing.Point(345, 76)
        Me.Label_swap_p.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_swap_p.Name = "Label_swap_p"
        Me.Label_swap_p.Size = New System.Drawing.Size(109, 17)
        Me.Label_swap_p.TabIndex = 20
        Me.Label_swap_p.Text = "Průměrný swap:"
        '
        'Naklady
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(717, 249)
        Me.Controls.Add(Me.Label_swapkomise_p)
        Me.Controls.Add(Me.Label_komise_p)
        Me.Controls.Add(Me.Label_swap_p)
        Me.Controls.Add(Me.Label_zisk_v_hrubim)
        Me.Controls.Add(Me.Label_swapkomise)
        Me.Controls.Add(Me.Label_komise)
        Me.Controls.Add(Me.Label_swap)
        Me.Controls.Add(Me.Label_zisk)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Naklady"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Náklady"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As Button
    Friend WithEvents Label_zisk As Label
    Friend WithEvents Label_swap As Label
    Friend WithEvents Label_komise As Label
    Friend WithEvents Label_swapkomise As Label
    Friend WithEvents Label_zisk_v_hrubim As Label
    Friend WithEvents Label_swapkomise_p As Label
    Friend WithEvents Label_komise_p As Label
    Friend WithEvents Label_swap_p As Label
End Class
