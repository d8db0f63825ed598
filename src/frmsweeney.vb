''' <summary>
''' Actor trivia: D.B. Sweeney, who plays John Smith.
''' </summary>
Public Class frmsweeney
    Inherits frmquiz

    ''' <summary>
    ''' Sets up the actor screen reached from frmmorales. Questions 6 to 10 are about the actor's
    ''' other work, and each still needs exactly three options.
    ''' </summary>
    Private Sub frmsweeney_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Actor Trivia: D.B. Sweeney"
        Button13.Text = "Next"
        ' Next returns to Frmmain, the same target frmquiz starts with, so the actor chain ends
        ' here.
        NextForm = Function() Frmmain
        ' Answer 3 makes John Smith Correct. Goetz gets Try Again and Beck gets No.
        Question(1, "D.B. Sweeney plays", 3, "Goetz", "Beck", "John Smith")
        Question(2, "Smith's first name is", 1, "John", "Joe", "Jim")
        Question(3, "Smith deals mostly with", 2, "Gray", "Hawkins", "Stanley")
        Question(4, "Smith is tied to the", 1, "Conspiracy", "Rangers", "Red Cross")
        Question(5, "Hawkins, his contact, has a", 2, "Farm", "Nuke", "Ledger")
        Question(6, "Sweeney played Doug in", 2, "Miracle", "Cutting Edge", "Rudy")
        Question(7, "Sweeney played Shoeless Joe in", 3, "Cobb", "The Natural", "Eight Men Out")
        Question(8, "Eight Men Out is about", 1, "Baseball", "Football", "Hockey")
        Question(9, "Sweeney voiced Sitka in", 1, "Brother Bear", "Mulan", "Tarzan")
        Question(10, "His Travis Walton film is about", 3, "Shipwreck", "Bank Robbery", "UFO Abduction")
    End Sub

End Class
