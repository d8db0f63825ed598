''' <summary>
''' Actor trivia: Brad Beyer, who plays Stanley Richmond.
''' </summary>
Public Class frmbrad
    Inherits frmquiz

    ''' <summary>
    ''' Each call's three option strings fill the radio buttons of that question's group box from
    ''' the top down. A call with fewer than three would fail at opts(i).Text.
    ''' </summary>
    Private Sub frmbrad_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Actor Trivia: Brad Beyer"
        Button13.Text = "Next"
        ' frmskeet's Next leads here, and this screen chains on to frmkenneth.
        NextForm = Function() frmkenneth
        ' Answer 1 means the top option, Stanley, is right. Dale gets Try Again and Eric Green
        ' gets No.
        Question(1, "Brad Beyer plays", 1, "Stanley", "Dale", "Eric Green")
        Question(2, "Stanley works as a", 2, "Teacher", "Farmer", "Deputy")
        Question(3, "Stanley's sister is", 2, "Mimi", "Bonnie", "Heather")
        Question(4, "Bonnie is", 1, "Deaf", "Mute", "Blind")
        Question(5, "Stanley talks to Bonnie in", 3, "Morse Code", "Letters", "Sign Language")
        Question(6, "Mimi works for the", 1, "IRS", "FBI", "Army")
        Question(7, "Mimi came to Jericho to", 3, "Hide", "Teach", "Audit Stanley")
        Question(8, "Stanley falls in love with", 2, "Mary", "Mimi", "Emily")
        Question(9, "Stanley's good friend is", 3, "Gray", "Jonah", "Jake")
        Question(10, "Stanley's last name is", 3, "Anderson", "Green", "Richmond")
    End Sub

End Class
