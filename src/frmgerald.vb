''' <summary>
''' Actor trivia: Gerald McRaney, who plays Johnston Green.
''' </summary>
Public Class frmgerald
    Inherits frmquiz

    ''' <summary>
    ''' Verify speaks only when an option is checked, so a question left blank answers nothing. The
    ''' answer index stored for each question is all that Verify needs.
    ''' </summary>
    Private Sub frmgerald_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Actor Trivia: Gerald McRaney"
        Button13.Text = "Next"
        ' frmashley's Next leads here, and this screen leads on to frmlennie.
        NextForm = Function() frmlennie
        Question(1, "Gerald McRaney plays", 1, "Johnston", "Beck", "Gray")
        Question(2, "Johnston is the town", 1, "Mayor", "Doctor", "Sheriff")
        Question(3, "Johnston's wife is", 2, "Mary", "Gail", "April")
        Question(4, "Which is Johnston's son", 3, "Dale", "Stanley", "Jake")
        Question(5, "Johnston's other son is", 1, "Eric", "Roger", "Jimmy")
        Question(6, "Johnston loses the vote to", 1, "Gray", "Jonah", "Beck")
        Question(7, "Johnston's town is in", 3, "Ohio", "Texas", "Kansas")
        ' Answer 2 makes Two Correct. One, above it, gets Try Again and Never gets No, because the
        ' wrong options are named in order from the top.
        Question(8, "Johnston dies in season", 2, "One", "Two", "Never")
        Question(9, "McRaney starred in", 2, "Major League", "Major Dad", "Major Crimes")
        Question(10, "McRaney played Hearst in", 3, "Dallas", "Lost", "Deadwood")
    End Sub

End Class
