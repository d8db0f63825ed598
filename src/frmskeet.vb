''' <summary>
''' Actor trivia: Skeet Ulrich, who plays Jake Green.
''' </summary>
Public Class frmskeet
    Inherits frmquiz

    ''' <summary>
    ''' Actor screen whose Next leads into the rest of the actor chain. Main (Button11) and Exit
    ''' (Button12) come unchanged from frmquiz.
    ''' </summary>
    Private Sub frmskeet_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Actor Trivia: Skeet Ulrich"
        Button13.Text = "Next"
        ' Next leads on to frmbrad.
        NextForm = Function() frmbrad
        ' Answer 2 makes Jake Green Correct. Stanley gets Try Again and Eric Green gets No.
        Question(1, "Skeet Ulrich plays", 2, "Stanley", "Jake Green", "Eric Green")
        Question(2, "Jake's father is", 1, "Johnston", "Gray", "Jonah")
        Question(3, "Jake's mother is", 2, "April", "Gail", "Mary")
        Question(4, "Jake's brother is", 3, "Stanley", "Dale", "Eric")
        Question(5, "Jake comes home after", 1, "Five years", "Ten years", "One year")
        Question(6, "Jake's old love is", 1, "Emily", "Mimi", "Bonnie")
        Question(7, "Jake's father is the town", 3, "Doctor", "Sheriff", "Mayor")
        Question(8, "Jake's hometown is in", 1, "Kansas", "Nebraska", "Texas")
        Question(9, "Ulrich played Billy in", 2, "Halloween", "Scream", "Saw")
        Question(10, "Jake flies with Hawkins to", 3, "New Bern", "Cheyenne", "Texas")
    End Sub

End Class
