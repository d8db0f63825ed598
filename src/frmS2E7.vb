''' <summary>
''' Runs a ten-question multiple-choice quiz. On load it colours the form from colour settings read
''' off frmconfiguration and writes the answer texts onto thirty radio buttons, three per question
''' in order. Each of Button1 through Button10 checks its own three radio buttons and shows a
''' message box with the verdict for whichever is checked. The remaining buttons leave the quiz,
''' either ending the application or showing Frmmain and hiding this form. The answer key exists
''' only in the click handlers, so the radio button numbering here and in those handlers must stay
''' in step.
''' </summary>
Public Class frmS2E7

    ''' <summary>
    ''' Colours are read only here. Load runs just the first time this form instance is shown, so
    ''' after being hidden and shown again the form keeps its old colours even if the settings on
    ''' frmconfiguration have changed.
    ''' </summary>
    Private Sub frmS2E7_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = frmconfiguration.BGColor.Color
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
        ' Group boxes and labels share the LBColor background, while the labels take FColor as
        ' their text colour, set above.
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
        ' Texts are assigned in triples: RadioButton1-3 answer question one, 4-6 question two, and
        ' so on up to 28-30 for question ten. Moving a text here without moving its verdict in the
        ' matching ButtonN handler silently changes the answer key.
        RadioButton1.Text = "American Civil War"
        RadioButton2.Text = "American Revolution"
        RadioButton3.Text = "American Civil"
        RadioButton4.Text = "Hero"
        RadioButton5.Text = "Coward"
        RadioButton6.Text = "Friend"
        RadioButton7.Text = "General"
        RadioButton8.Text = "Hawkins"
        RadioButton9.Text = "Smith"
        RadioButton10.Text = "Eric Green"
        RadioButton11.Text = "Jake Green"
        RadioButton12.Text = "Johnston Green"
        RadioButton13.Text = "New Bern"
        RadioButton14.Text = "New Country"
        RadioButton15.Text = "New Farm"
        RadioButton16.Text = "Choo"
        RadioButton17.Text = "Chung"
        RadioButton18.Text = "Chang"
        RadioButton19.Text = "Jake"
        RadioButton20.Text = "Eric"
        RadioButton21.Text = "Bonnie"
        RadioButton22.Text = "Resign"
        RadioButton23.Text = "Kill"
        RadioButton24.Text = "Run"
        RadioButton25.Text = "Sham"
        RadioButton26.Text = "Legit"
        RadioButton27.Text = "Flee"
        RadioButton28.Text = "NY Embassy"
        RadioButton29.Text = "Texas Embassy"
        RadioButton30.Text = "Kansas Embassy"
    End Sub

    ''' <summary>
    ''' Each If stands alone rather than chaining with ElseIf, so a message appears for every
    ''' checked button of the three, and none appears when nothing is checked. For example, with
    ''' RadioButton1 checked the user sees "Correct", and with RadioButton3 checked the user sees
    ''' "No".
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If RadioButton1.Checked = True Then
            MsgBox("Correct")
        End If
        If RadioButton2.Checked = True Then
            MsgBox("Please Try Again")
        End If
        If RadioButton3.Checked = True Then
            MsgBox("No")
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the second triple: only RadioButton5 earns "Correct", and the other two
    ''' give differently worded rejections.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If RadioButton4.Checked = True Then
            MsgBox("Please Try Again")
        End If
        If RadioButton5.Checked = True Then
            MsgBox("Correct")
        End If
        If RadioButton6.Checked = True Then
            MsgBox("No")
        End If
    End Sub

    ''' <summary>
    ''' The correct choice is the middle one, RadioButton8. The position of the right answer varies
    ''' from question to question.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If RadioButton7.Checked = True Then
            MsgBox("Please Try Again")
        End If
        If RadioButton8.Checked = True Then
            MsgBox("Correct")
        End If
        If RadioButton9.Checked = True Then
            MsgBox("No")
        End If
    End Sub

    ''' <summary>
    ''' Here the last option, RadioButton12, is the correct one.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        If RadioButton10.Checked = True Then
            MsgBox("Please Try Again")
        End If
        If RadioButton11.Checked = True Then
            MsgBox("Nope")
        End If
        If RadioButton12.Checked = True Then
            MsgBox("Correct")
        End If
    End Sub

    ''' <summary>
    ''' The first option, RadioButton13, is correct.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        If RadioButton13.Checked = True Then
            MsgBox("Correct")
        End If
        If RadioButton14.Checked = True Then
            MsgBox("Nope")
        End If
        If RadioButton15.Checked = True Then
            MsgBox("Try Again")
        End If
    End Sub

    ''' <summary>
    ''' RadioButton17, the middle option, is correct.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        If RadioButton16.Checked = True Then
            MsgBox("No")
        End If
        If RadioButton17.Checked = True Then
            MsgBox("Correct")
        End If
        If RadioButton18.Checked = True Then
            MsgBox("Try Again")
        End If
    End Sub

    ''' <summary>
    ''' RadioButton21, the last option, is correct.
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        If RadioButton19.Checked = True Then
            MsgBox("No")
        End If
        If RadioButton20.Checked = True Then
            MsgBox("Try Again")
        End If
        If RadioButton21.Checked = True Then
            MsgBox("Correct")
        End If
    End Sub

    ''' <summary>
    ''' RadioButton22, the first option, is correct.
    ''' </summary>
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        If RadioButton22.Checked = True Then
            MsgBox("Correct")
        End If
        If RadioButton23.Checked = True Then
            MsgBox("Try Again")
        End If
        If RadioButton24.Checked = True Then
            MsgBox("No")
        End If
    End Sub

    ''' <summary>
    ''' RadioButton25, the first option, is correct.
    ''' </summary>
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        If RadioButton25.Checked = True Then
            MsgBox("Correct")
        End If
        If RadioButton26.Checked = True Then
            MsgBox("Try Again")
        End If
        If RadioButton27.Checked = True Then
            MsgBox("No")
        End If
    End Sub

    ''' <summary>
    ''' RadioButton29, the middle option, is correct.
    ''' </summary>
    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        If RadioButton28.Checked = True Then
            MsgBox("Try Again")
        End If
        If RadioButton29.Checked = True Then
            MsgBox("Correct")
        End If
        If RadioButton30.Checked = True Then
            MsgBox("No")
        End If
    End Sub

    ''' <summary>
    ''' Application.Exit closes every open form and ends the message loop. Unlike Button11 and
    ''' Button13, it does not return to Frmmain.
    ''' </summary>
    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Hiding rather than closing keeps this form instance alive. Its checked radio buttons are
    ''' therefore still set if it is shown again.
    ''' </summary>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        Frmmain.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Does the same as Button11: shows Frmmain and hides this form.
    ''' </summary>
    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        Frmmain.Show()
        Me.Hide()
    End Sub
End Class
