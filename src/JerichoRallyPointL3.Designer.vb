<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JerichoRallyPointL3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(JerichoRallyPointL3))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.b15 = New System.Windows.Forms.Button()
        Me.RandomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowHelperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.b14 = New System.Windows.Forms.Button()
        Me.b13 = New System.Windows.Forms.Button()
        Me.b9 = New System.Windows.Forms.Button()
        Me.b8 = New System.Windows.Forms.Button()
        Me.b7 = New System.Windows.Forms.Button()
        Me.b3 = New System.Windows.Forms.Button()
        Me.b2 = New System.Windows.Forms.Button()
        Me.b1 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.b10 = New System.Windows.Forms.Button()
        Me.b16 = New System.Windows.Forms.Button()
        Me.b4 = New System.Windows.Forms.Button()
        Me.b11 = New System.Windows.Forms.Button()
        Me.b5 = New System.Windows.Forms.Button()
        Me.b6 = New System.Windows.Forms.Button()
        Me.b12 = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(22, 42)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(400, 400)
        Me.Panel1.TabIndex = 21
        '
        'b15
        '
        Me.b15.BackColor = System.Drawing.Color.White
        Me.b15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.b15.FlatAppearance.BorderSize = 3
        Me.b15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b15.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b15.ForeColor = System.Drawing.Color.White
        Me.b15.Location = New System.Drawing.Point(222, 342)
        Me.b15.Margin = New System.Windows.Forms.Padding(10)
        Me.b15.Name = "b15"
        Me.b15.Padding = New System.Windows.Forms.Padding(10)
        Me.b15.Size = New System.Drawing.Size(100, 100)
        Me.b15.TabIndex = 19
        Me.b15.Text = "15"
        Me.b15.UseVisualStyleBackColor = False
        '
        'RandomToolStripMenuItem
        '
        Me.RandomToolStripMenuItem.Name = "RandomToolStripMenuItem"
        Me.RandomToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.RandomToolStripMenuItem.Text = "Random"
        '
        'ShowHelperToolStripMenuItem
        '
        Me.ShowHelperToolStripMenuItem.Name = "ShowHelperToolStripMenuItem"
        Me.ShowHelperToolStripMenuItem.Size = New System.Drawing.Size(86, 20)
        Me.ShowHelperToolStripMenuItem.Text = "Show Helper"
        '
        'b14
        '
        Me.b14.BackColor = System.Drawing.Color.White
        Me.b14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.b14.FlatAppearance.BorderSize = 3
        Me.b14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b14.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b14.ForeColor = System.Drawing.Color.White
        Me.b14.Location = New System.Drawing.Point(122, 342)
        Me.b14.Margin = New System.Windows.Forms.Padding(10)
        Me.b14.Name = "b14"
        Me.b14.Padding = New System.Windows.Forms.Padding(10)
        Me.b14.Size = New System.Drawing.Size(100, 100)
        Me.b14.TabIndex = 18
        Me.b14.Text = "14"
        Me.b14.UseVisualStyleBackColor = False
        '
        'b13
        '
        Me.b13.BackColor = System.Drawing.Color.White
        Me.b13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.b13.FlatAppearance.BorderSize = 3
        Me.b13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b13.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b13.ForeColor = System.Drawing.Color.White
        Me.b13.Location = New System.Drawing.Point(22, 342)
        Me.b13.Margin = New System.Windows.Forms.Padding(10)
        Me.b13.Name = "b13"
        Me.b13.Padding = New System.Windows.Forms.Padding(10)
        Me.b13.Size = New System.Drawing.Size(100, 100)
        Me.b13.TabIndex = 17
        Me.b13.Text = "13"
        Me.b13.UseVisualStyleBackColor = False
        '
        'b9
        '
        Me.b9.BackColor = System.Drawing.Color.White
        Me.b9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.b9.FlatAppearance.BorderSize = 3
        Me.b9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b9.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b9.ForeColor = System.Drawing.Color.White
        Me.b9.Location = New System.Drawing.Point(22, 242)
        Me.b9.Margin = New System.Windows.Forms.Padding(10)
        Me.b9.Name = "b9"
        Me.b9.Padding = New System.Windows.Forms.Padding(10)
        Me.b9.Size = New System.Drawing.Size(100, 100)
        Me.b9.TabIndex = 16
        Me.b9.Text = "9"
        Me.b9.UseVisualStyleBackColor = False
        '
        'b8
        '
        Me.b8.BackColor = System.Drawing.Color.White
        Me.b8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.b8.FlatAppearance.BorderSize = 3
        Me.b8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b8.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b8.ForeColor = System.Drawing.Color.White
        Me.b8.Location = New System.Drawing.Point(322, 142)
        Me.b8.Margin = New System.Windows.Forms.Padding(10)
        Me.b8.Name = "b8"
        Me.b8.Padding = New System.Windows.Forms.Padding(10)
        Me.b8.Size = New System.Drawing.Size(100, 100)
        Me.b8.TabIndex = 15
        Me.b8.Text = "8"
        Me.b8.UseVisualStyleBackColor = False
        '
        'b7
        '
        Me.b7.BackColor = System.Drawing.Color.White
        Me.b7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.b7.FlatAppearance.BorderSize = 3
        Me.b7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b7.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b7.ForeColor = System.Drawing.Color.White
        Me.b7.Location = New System.Drawing.Point(222, 142)
        Me.b7.Margin = New System.Windows.Forms.Padding(10)
        Me.b7.Name = "b7"
        Me.b7.Padding = New System.Windows.Forms.Padding(10)
        Me.b7.Size = New System.Drawing.Size(100, 100)
        Me.b7.TabIndex = 14
        Me.b7.Text = "7"
        Me.b7.UseVisualStyleBackColor = False
        '
        'b3
        '
        Me.b3.BackColor = System.Drawing.Color.White
        Me.b3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.b3.FlatAppearance.BorderSize = 3
        Me.b3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b3.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b3.ForeColor = System.Drawing.Color.White
        Me.b3.Location = New System.Drawing.Point(222, 42)
        Me.b3.Margin = New System.Windows.Forms.Padding(10)
        Me.b3.Name = "b3"
        Me.b3.Padding = New System.Windows.Forms.Padding(10)
        Me.b3.Size = New System.Drawing.Size(100, 100)
        Me.b3.TabIndex = 13
        Me.b3.Text = "3"
        Me.b3.UseVisualStyleBackColor = False
        '
        'b2
        '
        Me.b2.BackColor = System.Drawing.Color.White
        Me.b2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.b2.FlatAppearance.BorderSize = 3
        Me.b2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b2.ForeColor = System.Drawing.Color.White
        Me.b2.Location = New System.Drawing.Point(122, 42)
        Me.b2.Margin = New System.Windows.Forms.Padding(10)
        Me.b2.Name = "b2"
        Me.b2.Padding = New System.Windows.Forms.Padding(10)
        Me.b2.Size = New System.Drawing.Size(100, 100)
        Me.b2.TabIndex = 12
        Me.b2.Text = "2"
        Me.b2.UseVisualStyleBackColor = False
        '
        'b1
        '
        Me.b1.BackColor = System.Drawing.Color.White
        Me.b1.BackgroundImage = CType(resources.GetObject("b1.BackgroundImage"), System.Drawing.Image)
        Me.b1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.b1.FlatAppearance.BorderSize = 3
        Me.b1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b1.ForeColor = System.Drawing.Color.White
        Me.b1.Location = New System.Drawing.Point(22, 42)
        Me.b1.Margin = New System.Windows.Forms.Padding(10)
        Me.b1.Name = "b1"
        Me.b1.Padding = New System.Windows.Forms.Padding(10)
        Me.b1.Size = New System.Drawing.Size(100, 100)
        Me.b1.TabIndex = 11
        Me.b1.Text = "1"
        Me.b1.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RandomToolStripMenuItem, Me.ShowHelperToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(487, 24)
        Me.MenuStrip1.TabIndex = 20
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'b10
        '
        Me.b10.BackColor = System.Drawing.Color.White
        Me.b10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.b10.FlatAppearance.BorderSize = 3
        Me.b10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b10.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b10.ForeColor = System.Drawing.Color.White
        Me.b10.Location = New System.Drawing.Point(122, 242)
        Me.b10.Margin = New System.Windows.Forms.Padding(10)
        Me.b10.Name = "b10"
        Me.b10.Padding = New System.Windows.Forms.Padding(10)
        Me.b10.Size = New System.Drawing.Size(100, 100)
        Me.b10.TabIndex = 22
        Me.b10.Text = "10"
        Me.b10.UseVisualStyleBackColor = False
        '
        'b16
        '
        Me.b16.BackColor = System.Drawing.Color.White
        Me.b16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.b16.FlatAppearance.BorderSize = 3
        Me.b16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b16.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b16.ForeColor = System.Drawing.Color.White
        Me.b16.Location = New System.Drawing.Point(322, 342)
        Me.b16.Margin = New System.Windows.Forms.Padding(10)
        Me.b16.Name = "b16"
        Me.b16.Padding = New System.Windows.Forms.Padding(10)
        Me.b16.Size = New System.Drawing.Size(100, 100)
        Me.b16.TabIndex = 23
        Me.b16.Text = "16"
        Me.b16.UseVisualStyleBackColor = False
        '
        'b4
        '
        Me.b4.BackColor = System.Drawing.Color.White
        Me.b4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.b4.FlatAppearance.BorderSize = 3
        Me.b4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b4.ForeColor = System.Drawing.Color.White
        Me.b4.Location = New System.Drawing.Point(322, 42)
        Me.b4.Margin = New System.Windows.Forms.Padding(10)
        Me.b4.Name = "b4"
        Me.b4.Padding = New System.Windows.Forms.Padding(10)
        Me.b4.Size = New System.Drawing.Size(100, 100)
        Me.b4.TabIndex = 24
        Me.b4.Text = "4"
        Me.b4.UseVisualStyleBackColor = False
        '
        'b11
        '
        Me.b11.BackColor = System.Drawing.Color.White
        Me.b11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.b11.FlatAppearance.BorderSize = 3
        Me.b11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b11.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b11.ForeColor = System.Drawing.Color.White
        Me.b11.Location = New System.Drawing.Point(222, 242)
        Me.b11.Margin = New System.Windows.Forms.Padding(10)
        Me.b11.Name = "b11"
        Me.b11.Padding = New System.Windows.Forms.Padding(10)
        Me.b11.Size = New System.Drawing.Size(100, 100)
        Me.b11.TabIndex = 26
        Me.b11.Text = "11"
        Me.b11.UseVisualStyleBackColor = False
        '
        'b5
        '
        Me.b5.BackColor = System.Drawing.Color.White
        Me.b5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.b5.FlatAppearance.BorderSize = 3
        Me.b5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b5.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b5.ForeColor = System.Drawing.Color.White
        Me.b5.Location = New System.Drawing.Point(22, 142)
        Me.b5.Margin = New System.Windows.Forms.Padding(10)
        Me.b5.Name = "b5"
        Me.b5.Padding = New System.Windows.Forms.Padding(10)
        Me.b5.Size = New System.Drawing.Size(100, 100)
        Me.b5.TabIndex = 27
        Me.b5.Text = "5"
        Me.b5.UseVisualStyleBackColor = False
        '
        'b6
        '
        Me.b6.BackColor = System.Drawing.Color.White
        Me.b6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.b6.FlatAppearance.BorderSize = 3
        Me.b6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b6.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b6.ForeColor = System.Drawing.Color.White
        Me.b6.Location = New System.Drawing.Point(122, 142)
        Me.b6.Margin = New System.Windows.Forms.Padding(10)
        Me.b6.Name = "b6"
        Me.b6.Padding = New System.Windows.Forms.Padding(10)
        Me.b6.Size = New System.Drawing.Size(100, 100)
        Me.b6.TabIndex = 28
        Me.b6.Text = "6"
        Me.b6.UseVisualStyleBackColor = False
        '
        'b12
        '
        Me.b12.BackColor = System.Drawing.Color.White
        Me.b12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.b12.FlatAppearance.BorderSize = 3
        Me.b12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b12.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b12.ForeColor = System.Drawing.Color.White
        Me.b12.Location = New System.Drawing.Point(322, 242)
        Me.b12.Margin = New System.Windows.Forms.Padding(10)
        Me.b12.Name = "b12"
        Me.b12.Padding = New System.Windows.Forms.Padding(10)
        Me.b12.Size = New System.Drawing.Size(100, 100)
        Me.b12.TabIndex = 15
        Me.b12.Text = "12"
        Me.b12.UseVisualStyleBackColor = False
        '
        'JerichoRallyPointL3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(487, 463)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.b4)
        Me.Controls.Add(Me.b12)
        Me.Controls.Add(Me.b6)
        Me.Controls.Add(Me.b5)
        Me.Controls.Add(Me.b11)
        Me.Controls.Add(Me.b16)
        Me.Controls.Add(Me.b10)
        Me.Controls.Add(Me.b15)
        Me.Controls.Add(Me.b14)
        Me.Controls.Add(Me.b13)
        Me.Controls.Add(Me.b9)
        Me.Controls.Add(Me.b8)
        Me.Controls.Add(Me.b7)
        Me.Controls.Add(Me.b3)
        Me.Controls.Add(Me.b2)
        Me.Controls.Add(Me.b1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "JerichoRallyPointL3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Jericho Rally Point Level 3"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents b15 As System.Windows.Forms.Button
    Friend WithEvents RandomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowHelperToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents b14 As System.Windows.Forms.Button
    Friend WithEvents b13 As System.Windows.Forms.Button
    Friend WithEvents b9 As System.Windows.Forms.Button
    Friend WithEvents b8 As System.Windows.Forms.Button
    Friend WithEvents b7 As System.Windows.Forms.Button
    Friend WithEvents b3 As System.Windows.Forms.Button
    Friend WithEvents b2 As System.Windows.Forms.Button
    Friend WithEvents b1 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents b10 As System.Windows.Forms.Button
    Friend WithEvents b16 As System.Windows.Forms.Button
    Friend WithEvents b4 As System.Windows.Forms.Button
    Friend WithEvents b11 As System.Windows.Forms.Button
    Friend WithEvents b5 As System.Windows.Forms.Button
    Friend WithEvents b6 As System.Windows.Forms.Button
    Friend WithEvents b12 As System.Windows.Forms.Button

End Class
