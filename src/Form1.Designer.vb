<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.PomocToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CenaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DarmoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Dorvitia8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NpagedeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.DorvitiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GmailcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 151)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 192)
        Me.Button1.TabIndex = 0
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(93, 151)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 192)
        Me.Button2.TabIndex = 1
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(174, 151)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 192)
        Me.Button3.TabIndex = 2
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(255, 151)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 192)
        Me.Button4.TabIndex = 3
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(336, 151)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 192)
        Me.Button5.TabIndex = 4
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(417, 151)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 192)
        Me.Button6.TabIndex = 5
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(498, 151)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 192)
        Me.Button7.TabIndex = 6
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(579, 151)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 192)
        Me.Button8.TabIndex = 7
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(286, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 26)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Pianolla"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PomocToolStripMenuItem, Me.CenaToolStripMenuItem, Me.AutorToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(672, 24)
        Me.MenuStrip1.TabIndex = 9
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'PomocToolStripMenuItem
        '
        Me.PomocToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WindowsInfoToolStripMenuItem})
        Me.PomocToolStripMenuItem.Name = "PomocToolStripMenuItem"
        Me.PomocToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.PomocToolStripMenuItem.Text = "Pomoc"
        '
        'WindowsInfoToolStripMenuItem
        '
        Me.WindowsInfoToolStripMenuItem.Name = "WindowsInfoToolStripMenuItem"
        Me.WindowsInfoToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.WindowsInfoToolStripMenuItem.Text = "Windows Info"
        '
        'CenaToolStripMenuItem
        '
        Me.CenaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DarmoToolStripMenuItem})
        Me.CenaToolStripMenuItem.Name = "CenaToolStripMenuItem"
        Me.CenaToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.CenaToolStripMenuItem.Text = "Cena"
        '
        'DarmoToolStripMenuItem
        '
        Me.DarmoToolStripMenuItem.Name = "DarmoToolStripMenuItem"
        Me.DarmoToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.DarmoToolStripMenuItem.Text = "Darmo !!!"
        '
        'AutorToolStripMenuItem
        '
        Me.AutorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Dorvitia8ToolStripMenuItem, Me.ToolStripSeparator1, Me.DorvitiaToolStripMenuItem})
        Me.AutorToolStripMenuItem.Name = "AutorToolStripMenuItem"
        Me.AutorToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.AutorToolStripMenuItem.Text = "Autor"
        '
        'Dorvitia8ToolStripMenuItem
        '
        Me.Dorvitia8ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NpagedeToolStripMenuItem})
        Me.Dorvitia8ToolStripMenuItem.Name = "Dorvitia8ToolStripMenuItem"
        Me.Dorvitia8ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Dorvitia8ToolStripMenuItem.Text = "dorvitia8."
        '
        'NpagedeToolStripMenuItem
        '
        Me.NpagedeToolStripMenuItem.Name = "NpagedeToolStripMenuItem"
        Me.NpagedeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NpagedeToolStripMenuItem.Text = "npage.de"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'DorvitiaToolStripMenuItem
        '
        Me.DorvitiaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GmailcomToolStripMenuItem})
        Me.DorvitiaToolStripMenuItem.Name = "DorvitiaToolStripMenuItem"
        Me.DorvitiaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.DorvitiaToolStripMenuItem.Text = "dorvitia@"
        '
        'GmailcomToolStripMenuItem
        '
        Me.GmailcomToolStripMenuItem.Name = "GmailcomToolStripMenuItem"
        Me.GmailcomToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.GmailcomToolStripMenuItem.Text = "gmail.com"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(672, 355)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(688, 394)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(688, 394)
        Me.Name = "Form1"
        Me.Text = "Voice&Sound"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents PomocToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CenaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DarmoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Dorvitia8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NpagedeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DorvitiaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GmailcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
