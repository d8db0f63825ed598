''' <summary>
''' Actor trivia: Shoshannah Stern, who plays Bonnie Richmond.
''' </summary>
Public Class frmstern
    Inherits frmquiz

    ''' <summary>
    ''' Some questions repeat ones on frmbrad, but each form holds its own answers array, so the two
    ''' screens are scored apart.
    ''' </summary>
    Private Sub frmstern_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Actor Trivia: Shoshannah Stern"
        Button13.Text = "Next"
        ' frmmichael leads here, and this screen leads on to frmdaniel.
        NextForm = Function() frmdaniel
        Question(1, "Shoshannah Stern plays", 3, "Heather", "Mimi", "Bonnie")
        Question(2, "Bonnie's last name is", 3, "Hawkins", "Green", "Richmond")
        Question(3, "Bonnie's brother is", 2, "Jake", "Stanley", "Eric")
        Question(4, "Bonnie is", 1, "Deaf", "Blind", "Mute")
        Question(5, "Bonnie speaks in", 2, "French", "Sign Language", "Morse Code")
        Question(6, "Shoshannah Stern is also", 1, "Deaf", "A Farmer", "Blind")
        Question(7, "Bonnie lives on a", 2, "Boat", "Farm", "Base")
        Question(8, "Bonnie's brother works as a", 1, "Farmer", "Doctor", "Deputy")
        ' Answer 3 makes IRS Correct. frmbrad asks the same question with IRS at the top, as
        ' answer 1.
        Question(9, "Mimi works for the", 3, "Army", "FBI", "IRS")
        Question(10, "Bonnie's town is in", 1, "Kansas", "Nebraska", "Texas")
    End Sub

End Class
