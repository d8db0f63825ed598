''' <summary>
''' Actor trivia: Ashley Scott, who plays Emily Sullivan.
''' </summary>
Public Class frmashley
    Inherits frmquiz

    ''' <summary>
    ''' Fills the inherited ten-question quiz: frmquiz_Load does the colours, so this handler only
    ''' sets the title, the Next button and the questions.
    ''' </summary>
    Private Sub frmashley_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Actor Trivia: Ashley Scott"
        Button13.Text = "Next"
        ' frmkenneth's Next leads here, and this screen's Next leads on to frmgerald.
        NextForm = Function() frmgerald
        ' Answer 2 is stored as index 1, so checking Emily says Correct, Heather at the top says
        ' Try Again and Bonnie says No.
        Question(1, "Ashley Scott plays", 2, "Heather", "Emily", "Bonnie")
        Question(2, "Emily's last name is", 1, "Sullivan", "Green", "Richmond")
        Question(3, "Emily works as a", 1, "Teacher", "Doctor", "Farmer")
        Question(4, "Emily's old love is", 2, "Eric", "Jake", "Stanley")
        Question(5, "Emily's fiance is", 3, "Gray", "Dale", "Roger")
        Question(6, "Emily's father is", 2, "Johnston", "Jonah", "Gray")
        Question(7, "Jonah's last name is", 3, "Hammond", "Turner", "Prowse")
        Question(8, "Jonah is a", 3, "Doctor", "Mayor", "Criminal")
        Question(9, "Emily's town fights", 2, "Cheyenne", "New Bern", "Denver")
        Question(10, "Scott played Huntress in", 1, "Birds of Prey", "Smallville", "Alias")
    End Sub

End Class
