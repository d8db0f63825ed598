<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JerichoActors1L2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(JerichoActors1L2))
        Me.b2 = New System.Windows.Forms.Button()
        Me.b3 = New System.Windows.Forms.Button()
        Me.b4 = New System.Windows.Forms.Button()
        Me.b5 = New System.Windows.Forms.Button()
        Me.b6 = New System.Windows.Forms.Button()
        Me.b7 = New System.Windows.Forms.Button()
        Me.b8 = New System.Windows.Forms.Button()
        Me.b9 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.RandomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowHelperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.b1 = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'b2
        '
        Me.b2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b2.ForeColor = System.Drawing.Color.White
        Me.b2.Location = New System.Drawing.Point(126, 40)
        Me.b2.Margin = New System.Windows.Forms.Padding(0)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(100, 100)
        Me.b2.TabIndex = 1
        Me.b2.Text = "2"
        Me.b2.UseVisualStyleBackColor = True
        '
        'b3
        '
        Me.b3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b3.ForeColor = System.Drawing.Color.White
        Me.b3.Location = New System.Drawing.Point(232, 40)
        Me.b3.Margin = New System.Windows.Forms.Padding(0)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(100, 100)
        Me.b3.TabIndex = 2
        Me.b3.Text = "3"
        Me.b3.UseVisualStyleBackColor = True
        '
        'b4
        '
        Me.b4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4.ForeColor = System.Drawing.Color.White
        Me.b4.Location = New System.Drawing.Point(20, 144)
        Me.b4.Margin = New System.Windows.Forms.Padding(0)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(100, 100)
        Me.b4.TabIndex = 3
        Me.b4.Text = "4"
        Me.b4.UseVisualStyleBackColor = True
        '
        'b5
        '
        Me.b5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b5.ForeColor = System.Drawing.Color.White
        Me.b5.Location = New System.Drawing.Point(126, 146)
        Me.b5.Margin = New System.Windows.Forms.Padding(0)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(100, 100)
        Me.b5.TabIndex = 4
        Me.b5.Text = "5"
        Me.b5.UseVisualStyleBackColor = True
        '
        'b6
        '
        Me.b6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b6.ForeColor = System.Drawing.Color.White
        Me.b6.Location = New System.Drawing.Point(232, 146)
        Me.b6.Margin = New System.Windows.Forms.Padding(0)
        Me.b6.Name = "b6"
        Me.b6.Size = New System.Drawing.Size(100, 100)
        Me.b6.TabIndex = 5
        Me.b6.Text = "6"
        Me.b6.UseVisualStyleBackColor = True
        '
        'b7
        '
        Me.b7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b7.ForeColor = System.Drawing.Color.White
        Me.b7.Location = New System.Drawing.Point(20, 250)
        Me.b7.Margin = New System.Windows.Forms.Padding(0)
        Me.b7.Name = "b7"
        Me.b7.Size = New System.Drawing.Size(100, 100)
        Me.b7.TabIndex = 6
        Me.b7.Text = "7"
        Me.b7.UseVisualStyleBackColor = True
        '
        'b8
        '
        Me.b8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b8.ForeColor = System.Drawing.Color.White
        Me.b8.Location = New System.Drawing.Point(126, 250)
        Me.b8.Margin = New System.Windows.Forms.Padding(0)
        Me.b8.Name = "b8"
        Me.b8.Size = New System.Drawing.Size(100, 100)
        Me.b8.TabIndex = 7
        Me.b8.Text = "8"
        Me.b8.UseVisualStyleBackColor = True
        '
        'b9
        '
        Me.b9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b9.ForeColor = System.Drawing.Color.White
        Me.b9.Location = New System.Drawing.Point(232, 250)
        Me.b9.Margin = New System.Windows.Forms.Padding(0)
        Me.b9.Name = "b9"
        Me.b9.Size = New System.Drawing.Size(100, 100)
        Me.b9.TabIndex = 8
        Me.b9.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RandomToolStripMenuItem, Me.ShowHelperToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(384, 24)
        Me.MenuStrip1.TabIndex = 9
        Me.MenuStrip1.Text = "MenuStrip1"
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
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(20, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(312, 310)
        Me.Panel1.TabIndex = 10
        '
        'b1
        '
        Me.b1.BackgroundImage = CType(resources.GetObject("b1.BackgroundImage"), System.Drawing.Image)
        Me.b1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1.ForeColor = System.Drawing.Color.White
        Me.b1.Location = New System.Drawing.Point(20, 40)
        Me.b1.Margin = New System.Windows.Forms.Padding(0)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(100, 100)
        Me.b1.TabIndex = 0
        Me.b1.Text = "1"
        Me.b1.UseVisualStyleBackColor = True
        '
        'JerichoActors1L2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(384, 362)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.b9)
        Me.Controls.Add(Me.b8)
        Me.Controls.Add(Me.b7)
        Me.Controls.Add(Me.b6)
        Me.Controls.Add(Me.b5)
        Me.Controls.Add(Me.b4)
        Me.Controls.Add(Me.b3)
        Me.Controls.Add(Me.b2)
        Me.Controls.Add(Me.b1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "JerichoActors1L2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Jericho Actors 1 level 2"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents b1 As System.Windows.Forms.Button
    Friend WithEvents b2 As System.Windows.Forms.Button
    Friend WithEvents b3 As System.Windows.Forms.Button
    Friend WithEvents b4 As System.Windows.Forms.Button
    Friend WithEvents b5 As System.Windows.Forms.Button
    Friend WithEvents b6 As System.Windows.Forms.Button
    Friend WithEvents b7 As System.Windows.Forms.Button
    Friend WithEvents b8 As System.Windows.Forms.Button
    Friend WithEvents b9 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents RandomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowHelperToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
