''' <summary>
''' Quote trivia, quotes eleven to twenty: who says the line.
''' </summary>
Public Class frmquote2
    Inherits frmquiz

    ''' <summary>
    ''' Reached from frmquote1's Next. Numbering restarts at 1 because each call addresses this
    ''' form's own Label1 to Label10, not a running quote number.
    ''' </summary>
    Private Sub frmquote2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Quote Trivia 11-20"
        Button13.Text = "Next"
        ' The quote chain ends here, so Next returns to Frmmain.
        NextForm = Function() Frmmain
        Question(1, "Who says: Jericho is under martial law", 3, "Gray", "Goetz", "Beck")
        Question(2, "Who says: Jake, I'm proud of you", 1, "Johnston", "Gray", "Beck")
        Question(3, "Who says: Get off my farm", 2, "Jake", "Stanley", "Eric")
        Question(4, "Who says: I love you, Jake", 1, "Emily", "Mimi", "Bonnie")
        Question(5, "Who says: I'm the sheriff now", 2, "Eric", "Jake", "Gray")
        Question(6, "Who says: Kids, take your seats", 3, "Emily", "Mimi", "Heather")
        Question(7, "Who says: I'm John Smith", 1, "Smith", "Beck", "Goetz")
        ' Answer 2 makes Gail Correct. Mimi gets Try Again and Heather gets No.
        Question(8, "Who says: Jake is my son", 2, "Mimi", "Gail", "Heather")
        Question(9, "Who says: I can read your lips", 3, "Emily", "Mimi", "Bonnie")
        Question(10, "Who says: We have to get to Texas", 2, "Beck", "Hawkins", "Gray")
    End Sub

End Class
