''' <summary>
''' Actor trivia: Daniel Benzali.
''' </summary>
Public Class frmdaniel
    Inherits frmquiz

    ''' <summary>
    ''' Question numbers 1 to 10 pick Label1 to Label10 and GroupBox1 to GroupBox10 by position, and
    ''' the matching Verify button Button1 to Button10. Reusing a number would overwrite that
    ''' question.
    ''' </summary>
    Private Sub frmdaniel_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Actor Trivia: Daniel Benzali"
        Button13.Text = "Next"
        ' frmstern's Next leads here, and this screen leads on to frmemily.
        NextForm = Function() frmemily
        ' Answer 2 is stored as 1, so View to a Kill is Correct, Moonraker above it gets Try Again
        ' and Octopussy gets No.
        Question(1, "Benzali's Bond film is", 2, "Moonraker", "View to a Kill", "Octopussy")
        Question(2, "In it Benzali plays", 1, "Howe", "Zorin", "Q")
        Question(3, "Constantino leads", 1, "New Bern", "Jericho", "Cheyenne")
        Question(4, "New Bern goes to war with", 2, "Texas", "Jericho", "Denver")
        Question(5, "The war starts in season", 1, "One", "Two", "Three")
        Question(6, "Jericho's fighters are the", 3, "Guards", "Volunteers", "Rangers")
        Question(7, "Jericho's mayor in the war", 1, "Gray", "Johnston", "Eric")
        Question(8, "New Bern is in", 1, "Kansas", "Texas", "Nebraska")
        Question(9, "Benzali starred in", 3, "Matlock", "Law and Order", "Murder One")
        Question(10, "His Murder One role", 3, "Richard Cross", "Jimmy Wyler", "Ted Hoffman")
    End Sub

End Class
