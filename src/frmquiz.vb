''' <summary>
''' The quiz of frmS2E5, written once: ten questions of three options, each with its Verify
''' button. The episode, actor and quote screens inherit it and give only their title, questions,
''' answer key and the form that Next shows.
''' </summary>
Public Class frmquiz

    ''' <summary>
    ''' The form that Button13 shows. Set by each screen as a function, so the next form's default
    ''' instance is made only when it is asked for.
    ''' </summary>
    Protected NextForm As Func(Of Form) = Function() Frmmain

    Private answers(9) As Integer

    Private Function Groups() As GroupBox()
        Return {GroupBox1, GroupBox2, GroupBox3, GroupBox4, GroupBox5, GroupBox6, GroupBox7, GroupBox8, GroupBox9, GroupBox10}
    End Function

    Private Function Labels() As Label()
        Return {Label1, Label2, Label3, Label4, Label5, Label6, Label7, Label8, Label9, Label10}
    End Function

    ''' <summary>
    ''' The three options of question q (0 to 9) from the top of its group box down, whatever
    ''' their designer numbers.
    ''' </summary>
    Private Function Options(q As Integer) As RadioButton()
        Return Groups()(q).Controls.OfType(Of RadioButton).OrderBy(Function(r) r.Top).ToArray
    End Function

    ''' <summary>
    ''' Sets question n (1 to 10): its text, the option that is right (1 to 3, counted from the
    ''' top) and the three options from the top down.
    ''' </summary>
    Protected Sub Question(n As Integer, text As String, answer As Integer, ParamArray choices() As String)
        Labels()(n - 1).Text = text
        answers(n - 1) = answer - 1
        Dim opts = Options(n - 1)
        For i = 0 To 2
            opts(i).Text = choices(i)
        Next
    End Sub

    ''' <summary>
    ''' Colours are read from frmconfiguration once, at Load, as frmS2E5 reads them.
    ''' </summary>
    Private Sub frmquiz_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = frmconfiguration.BGColor.Color
        For i = 0 To 9
            Groups()(i).BackColor = frmconfiguration.LBColor.Color
            Labels()(i).ForeColor = frmconfiguration.FColor.Color
            Labels()(i).BackColor = frmconfiguration.LBColor.Color
        Next
    End Sub

    ''' <summary>
    ''' "Correct" for the right option; the two others answer "Try Again" and "No" in their order
    ''' from the top. Nothing is said when no option is checked.
    ''' </summary>
    Private Sub Verify_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click
        Dim q = Array.IndexOf({Button1, Button2, Button3, Button4, Button5, Button6, Button7, Button8, Button9, Button10}, sender)
        Dim wrong = {"Try Again", "No"}
        Dim w = 0
        Dim opts = Options(q)
        For i = 0 To 2
            If i = answers(q) Then
                If opts(i).Checked Then MsgBox("Correct")
            Else
                If opts(i).Checked Then MsgBox(wrong(w))
                w += 1
            End If
        Next
    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        Application.Exit()
    End Sub

    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        Frmmain.Show()
        Me.Hide()
    End Sub

    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        NextForm().Show()
        Me.Hide()
    End Sub

End Class
