''' <summary>
''' Season one, episode eight: Rogue River.
''' </summary>
Public Class frmS1E8
    Inherits frmquiz

    Private Sub frmS1E8_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 8: Rogue River"
        NextForm = Function() frmS1E9
        Question(1, "Jake often teams up with", 1, "Hawkins", "Gray", "Jonah")
        Question(2, "Hawkins is secretly a", 1, "Spy", "Doctor", "Farmer")
        Question(3, "Who is Allison's father", 3, "Stanley", "Eric", "Hawkins")
        Question(4, "The hospital runs on", 2, "Solar Panels", "Generators", "Steam")
        Question(5, "Stanley and Bonnie live on a", 3, "Houseboat", "Military Base", "Farm")
        Question(6, "Who is Darcy married to", 3, "Gray", "Jonah", "Hawkins")
        Question(7, "Heather grows close to", 1, "Jake", "Eric", "Gray")
        Question(8, "Mimi grows close to", 2, "Eric", "Stanley", "Jimmy")
        Question(9, "Who is Bonnie's brother", 1, "Stanley", "Dale", "Jimmy")
        Question(10, "Who is Emily's ex", 3, "Eric", "Stanley", "Jake")
    End Sub

End Class
