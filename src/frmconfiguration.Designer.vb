<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmconfiguration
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
        Me.BGColor = New System.Windows.Forms.ColorDialog()
        Me.FColor = New System.Windows.Forms.ColorDialog()
        Me.LBColor = New System.Windows.Forms.ColorDialog()
        Me.BGSColor = New System.Windows.Forms.ColorDialog()
        Me.FSColor = New System.Windows.Forms.ColorDialog()
        Me.LBSColor = New System.Windows.Forms.ColorDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BGColor
        '
        Me.BGColor.Color = System.Drawing.Color.Silver
        '
        'FColor
        '
        Me.FColor.Color = System.Drawing.Color.Black
        '
        'LBColor
        '
        Me.LBColor.Color = System.Drawing.Color.White
        '
        'BGSColor
        '
        Me.BGSColor.Color = System.Drawing.Color.Silver
        '
        'FSColor
        '
        Me.FSColor.Color = System.Drawing.Color.Black
        '
        'LBSColor
        '
        Me.LBSColor.Color = System.Drawing.Color.White
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 45)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Quiz Background"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 66)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(130, 45)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Question Text"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 120)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(130, 45)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Question Panels"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(160, 12)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(130, 45)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Scramble Background"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(160, 66)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(130, 45)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Scrambled Word"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(160, 120)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(130, 45)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Scrambled Word Back"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(100, 180)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(102, 39)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Main Menu"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'frmconfiguration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(302, 231)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "frmconfiguration"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configuration"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BGColor As System.Windows.Forms.ColorDialog
    Friend WithEvents FColor As System.Windows.Forms.ColorDialog
    Friend WithEvents LBColor As System.Windows.Forms.ColorDialog
    Friend WithEvents BGSColor As System.Windows.Forms.ColorDialog
    Friend WithEvents FSColor As System.Windows.Forms.ColorDialog
    Friend WithEvents LBSColor As System.Windows.Forms.ColorDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
End Class
