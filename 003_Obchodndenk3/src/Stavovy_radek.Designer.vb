<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stavovy_radek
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
        Me.Button_up = New System.Windows.Forms.Button()
        Me.Button_down = New System.Windows.Forms.Button()
        Me.Button_ok = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.SuspendLayout()
        '
        'Button_up
        '
        Me.Button_up.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_up.Location = New System.Drawing.Point(254, 12)
        Me.Button_up.Name = "Button_up"
        Me.Button_up.Size = New System.Drawing.Size(61, 25)
        Me.Button_up.TabIndex = 1
        Me.Button_up.Text = "▲"
        Me.Button_up.UseVisualStyleBackColor = True
        '
        'Button_down
        '
        Me.Button_down.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_down.Location = New System.Drawing.Point(254, 43)
        Me.Button_down.Name = "Button_down"
        Me.Button_down.Size = New System.Drawing.Size(61, 25)
        Me.Button_down.TabIndex = 2
        Me.Button_down.Text = "▼"
        Me.Button_down.UseVisualStyleBackColor = True
        '
        'Button_ok
        '
        Me.Button_ok.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_ok.Location = New System.Drawing.Point(254, 282)
        Me.Button_ok.Name = "Button_ok"
        Me.Button_ok.Size = New System.Drawing.Size(61, 36)
        Me.Button_ok.TabIndex = 3
        Me.Button_ok.Text = "&OK"
        Me.Button_ok.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(12, 12)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(236, 304)
        Me.ListBox1.TabIndex = 4
        '
        'Stavovy_radek
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(327, 330)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Button_ok)
        Me.Controls.Add(Me.Button_down)
        Me.Controls.Add(Me.Button_up)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Stavovy_radek"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Upravit stavový řádek"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button_up As Button
    Friend WithEvents Button_down As Button
    Friend WithEvents Button_ok As Button
    Friend WithEvents ListBox1 As CheckedListBox
End Class
