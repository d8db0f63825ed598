''' <summary>
''' Quote trivia, quotes one to ten: who says the line.
''' </summary>
Public Class frmquote1
    Inherits frmquiz

    ''' <summary>
    ''' The first of two quote screens built on frmquiz. Each call puts the line in a label and
    ''' three possible speakers in that question's options.
    ''' </summary>
    Private Sub frmquote1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Quote Trivia 1-10"
        Button13.Text = "Next"
        ' Next goes to frmquote2, which returns to Frmmain.
        NextForm = Function() frmquote2
        Question(1, "Who says: Nuts!", 1, "Jake", "Eric", "Johnston")
        Question(2, "Who says: I'm with the IRS", 2, "Emily", "Mimi", "Heather")
        ' Answer 3 makes Beck Correct. The two options above it, Goetz and Smith, get Try Again
        ' and No in that order.
        Question(3, "Who says: I'm Major Edward Beck", 3, "Goetz", "Smith", "Beck")
        Question(4, "Who says: I was a cop in St. Louis", 1, "Hawkins", "Jake", "Gray")
        Question(5, "Who says: Bonnie is my sister", 2, "Eric", "Stanley", "Dale")
        Question(6, "Who says: I won the election", 3, "Jake", "Eric", "Gray")
        Question(7, "Who says: April is my wife", 2, "Jake", "Eric", "Stanley")
        Question(8, "Who says: Ravenwood, move out", 1, "Goetz", "Beck", "Hawkins")
        Question(9, "Who says: I run Gracie's store", 3, "Gray", "Stanley", "Dale")
        Question(10, "Who says: Darcy, take the kids", 2, "Jake", "Hawkins", "Eric")
    End Sub

End Class
