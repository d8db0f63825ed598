''' <summary>
''' Actor trivia: Lennie James, who plays Robert Hawkins.
''' </summary>
Public Class frmlennie
    Inherits frmquiz

    ''' <summary>
    ''' Options are matched to the choice strings by their Top position inside the group box, not by
    ''' designer number, so the first string goes to the highest radio button.
    ''' </summary>
    Private Sub frmlennie_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Actor Trivia: Lennie James"
        Button13.Text = "Next"
        ' frmgerald leads here, and this screen leads on to frmmichael.
        NextForm = Function() frmmichael
        Question(1, "Lennie James plays", 2, "Goetz", "Hawkins", "Beck")
        Question(2, "Hawkins says he was a cop in", 3, "Denver", "Chicago", "St. Louis")
        Question(3, "Hawkins's wife is", 1, "Darcy", "Gail", "Mimi")
        Question(4, "Hawkins's daughter is", 2, "Bonnie", "Allison", "Emily")
        Question(5, "Hawkins's son is", 1, "Sam", "Chris", "Dale")
        ' Answer 2 makes Nuke Correct. Car gets Try Again and Ledger gets No.
        Question(6, "Hawkins hides in his house a", 2, "Car", "Nuke", "Ledger")
        Question(7, "Hawkins moved to Jericho", 3, "At birth", "Ten years ago", "Just before")
        Question(8, "Hawkins goes to Texas with", 2, "Beck", "Jake", "Gray")
        Question(9, "Lennie James is from", 1, "England", "Canada", "Texas")
        Question(10, "James plays in Walking Dead", 3, "Rick", "Negan", "Morgan")
    End Sub

End Class
