''' <summary>
''' A multiple-choice quiz form that colors itself from the settings held on frmconfiguration and
''' then captions thirty radio buttons as ten questions of three options each. Each of Button1
''' through Button10 checks its own triple of radio buttons and reports the result in a message box.
''' Button11 and Button13 switch to Frmmain or frmS2E6 by hiding this form, and Button12 ends the
''' application. The only state shared with other forms is the three color settings read from
''' frmconfiguration.
''' </summary>
Public Class frmS2E5

    ''' <summary>
    ''' Load runs once per form instance, so color changes made on frmconfiguration reach this form
    ''' only when a new instance loads, not when a hidden one is shown again.
    ''' </summary>
    Private Sub frmS2E5_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.BackColor = frmconfiguration.BGColor.Color

        ' FColor sets the label text color, while the label background is set further down.
        Label1.ForeColor = frmconfiguration.FColor.Color
        Label2.ForeColor = frmconfiguration.FColor.Color
        Label3.ForeColor = frmconfiguration.FColor.Color
        Label4.ForeColor = frmconfiguration.FColor.Color
        Label5.ForeColor = frmconfiguration.FColor.Color
        Label6.ForeColor = frmconfiguration.FColor.Color
        Label7.ForeColor = frmconfiguration.FColor.Color
        Label8.ForeColor = frmconfiguration.FColor.Color
        Label9.ForeColor = frmconfiguration.FColor.Color
        Label10.ForeColor = frmconfiguration.FColor.Color
        GroupBox1.BackColor = frmconfiguration.LBColor.Color
        GroupBox2.BackColor = frmconfiguration.LBColor.Color
        GroupBox3.BackColor = frmconfiguration.LBColor.Color
        GroupBox4.BackColor = frmconfiguration.LBColor.Color
        GroupBox5.BackColor = frmconfiguration.LBColor.Color
        GroupBox6.BackColor = frmconfiguration.LBColor.Color
        GroupBox7.BackColor = frmconfiguration.LBColor.Color
        GroupBox8.BackColor = frmconfiguration.LBColor.Color
        GroupBox9.BackColor = frmconfiguration.LBColor.Color
        GroupBox10.BackColor = frmconfiguration.LBColor.Color
        ' Labels get the same LBColor as the group boxes, so they blend with the boxes they sit
        ' on.
        Label1.BackColor = frmconfiguration.LBColor.Color
        Label2.BackColor = frmconfiguration.LBColor.Color
        Label3.BackColor = frmconfiguration.LBColor.Color
        Label4.BackColor = frmconfiguration.LBColor.Color
        Label5.BackColor = frmconfiguration.LBColor.Color
        Label6.BackColor = frmconfiguration.LBColor.Color
        Label7.BackColor = frmconfiguration.LBColor.Color
        Label8.BackColor = frmconfiguration.LBColor.Color
        Label9.BackColor = frmconfiguration.LBColor.Color
        Label10.BackColor = frmconfiguration.LBColor.Color

        ' Captions come in consecutive triples, and Button k's handler reads RadioButton 3k-2 to
        ' 3k (for example, Button2 reads 4 to 6), so changing a question means keeping the
        ' captions and the matching handler in step.
        Me.RadioButton1.Text = "Bonnies Death"
        Me.RadioButton2.Text = "Johnstons Death"
        Me.RadioButton3.Text = "Goetzs Death"

        Me.RadioButton4.Text = "Valenti"
        Me.RadioButton5.Text = "Getz"
        Me.RadioButton6.Text = "Beck"

        Me.RadioButton7.Text = "General"
        Me.RadioButton8.Text = "Hawkins"
        Me.RadioButton9.Text = "Smith"

        Me.RadioButton10.Text = "Files"
        Me.RadioButton11.Text = "Book"
        Me.RadioButton12.Text = "Ledger"

        Me.RadioButton13.Text = "Rot in Hell"
        Me.RadioButton14.Text = "Rot"
        Me.RadioButton15.Text = "Rot in New Bern"

        Me.RadioButton16.Text = "Gas Bomb"
        Me.RadioButton17.Text = "Pipe Bomb"
        Me.RadioButton18.Text = "Water Bomb"

        Me.RadioButton19.Text = "Jake"
        Me.RadioButton20.Text = "Eric"
        Me.RadioButton21.Text = "Russell"

        Me.RadioButton22.Text = "Rangers"
        Me.RadioButton23.Text = "Guards"
        Me.RadioButton24.Text = "Volunteers"

        Me.RadioButton25.Text = "Stanely"
        Me.RadioButton26.Text = "Gail"
        Me.RadioButton27.Text = "Emily"

        Me.RadioButton28.Text = "The Nuke"
        Me.RadioButton29.Text = "The Bomb"
        Me.RadioButton30.Text = "The War"

    End Sub

    ''' <summary>
    ''' Each handler tests its three options one after another, so nothing appears if none is
    ''' checked. The correct option's position varies: it is first here, second for Button2 and
    ''' third for Button4. Wrong options get differing messages such as "No" or "Please Try Again".
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If RadioButton1.Checked Then
            MsgBox("Correct")
        End If
        If RadioButton2.Checked Then
            MsgBox("Please Try Again")
        End If
        If RadioButton3.Checked Then
            MsgBox("No")
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If RadioButton4.Checked Then
            MsgBox("Please Try Again")
        End If
        If RadioButton5.Checked Then
            MsgBox("Correct")
        End If
        If RadioButton6.Checked Then
            MsgBox("No")
        End If
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If RadioButton7.Checked Then
            MsgBox("Please Try Again")
        End If
        If RadioButton8.Checked Then
            MsgBox("Correct")
        End If
        If RadioButton9.Checked Then
            MsgBox("No")
        End If
    End Sub

    ''' <summary>
    ''' The correct answer here is the third option, RadioButton12.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        If RadioButton10.Checked Then
            MsgBox("Please Try Again")
        End If
        If RadioButton11.Checked Then
            MsgBox("Nope")
        End If
        If RadioButton12.Checked Then
            MsgBox("Correct")
        End If
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        If RadioButton13.Checked Then
            MsgBox("Correct")
        End If
        If RadioButton14.Checked Then
            MsgBox("Nope")
        End If
        If RadioButton15.Checked Then
            MsgBox("Try Again")
        End If
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        If RadioButton16.Checked Then
            MsgBox("No")
        End If
        If RadioButton17.Checked Then
            MsgBox("Correct")
        End If
        If RadioButton18.Checked Then
            MsgBox("Try Again")
        End If
    End Sub

    ''' <summary>
    ''' The correct answer here is the third option, RadioButton21, and the other two give "No" and
    ''' "Try Again".
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        If RadioButton19.Checked Then
            MsgBox("No")
        End If
        If RadioButton20.Checked Then
            MsgBox("Try Again")
        End If
        If RadioButton21.Checked Then
            MsgBox("Correct")
        End If
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        If RadioButton22.Checked Then
            MsgBox("Correct")
        End If
        If RadioButton23.Checked Then
            MsgBox("Try Again")
        End If
        If RadioButton24.Checked Then
            MsgBox("No")
        End If
    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        If RadioButton25.Checked Then
            MsgBox("Correct")
        End If
        If RadioButton26.Checked Then
            MsgBox("Try Again")
        End If
        If RadioButton27.Checked Then
            MsgBox("No")
        End If
    End Sub

    ''' <summary>
    ''' In the last question the correct answer is the second option, RadioButton29.
    ''' </summary>
    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        If RadioButton28.Checked Then
            MsgBox("Try Again")
        End If
        If RadioButton29.Checked Then
            MsgBox("Correct")
        End If
        If RadioButton30.Checked Then
            MsgBox("No")
        End If
    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        ' Application.Exit closes every open form, including hidden ones, so this ends the program
        ' instead of returning to another form.
        Application.Exit()
    End Sub

    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        ' Hiding rather than closing keeps this instance, and its checked options, alive, so
        ' coming back through the default instance shows the same selections.
        Frmmain.Show()
        Me.Hide()
    End Sub

    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        ' Moves forward to frmS2E6 through its default instance, with the same
        ' hide-instead-of-close behavior.
        frmS2E6.Show()
        Me.Hide()
    End Sub

End Class
