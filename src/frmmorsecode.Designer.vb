<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmmorsecode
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
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.btnGuess = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.tbguess = New System.Windows.Forms.TextBox()
        Me.lblscrambled = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnSelect
        '
        Me.btnSelect.Location = New System.Drawing.Point(85, 12)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(94, 48)
        Me.btnSelect.TabIndex = 0
        Me.btnSelect.Text = "New Word"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'btnGuess
        '
        Me.btnGuess.Location = New System.Drawing.Point(85, 171)
        Me.btnGuess.Name = "btnGuess"
        Me.btnGuess.Size = New System.Drawing.Size(94, 48)
        Me.btnGuess.TabIndex = 1
        Me.btnGuess.Text = "Are you Right?"
        Me.btnGuess.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(206, 221)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 39)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'tbguess
        '
        Me.tbguess.Location = New System.Drawing.Point(85, 126)
        Me.tbguess.Name = "tbguess"
        Me.tbguess.Size = New System.Drawing.Size(100, 20)
        Me.tbguess.TabIndex = 7
        '
        'lblscrambled
        '
        Me.lblscrambled.AutoSize = True
        Me.lblscrambled.Location = New System.Drawing.Point(94, 80)
        Me.lblscrambled.Name = "lblscrambled"
        Me.lblscrambled.Size = New System.Drawing.Size(0, 13)
        Me.lblscrambled.TabIndex = 9
        '
        'frmepisodescamble1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.lblscrambled)
        Me.Controls.Add(Me.tbguess)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.btnGuess)
        Me.Controls.Add(Me.btnSelect)
        Me.Name = "frmepisodescamble1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Morse Code Scramble"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnGuess As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents tbguess As System.Windows.Forms.TextBox
    Friend WithEvents lblscrambled As System.Windows.Forms.Label
End Class
