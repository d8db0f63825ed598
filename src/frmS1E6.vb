''' <summary>
''' Season one, episode six: 9:02.
''' </summary>
Public Class frmS1E6
    Inherits frmquiz

    Private Sub frmS1E6_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 6: 9:02"
        NextForm = Function() frmS1E7
        Question(1, "Skylar's last name is", 1, "Stevens", "Green", "Prowse")
        Question(2, "Gracie's last name is", 1, "Leigh", "Bailey", "Clark")
        Question(3, "Hawkins's first name is", 3, "Roger", "Gray", "Robert")
        Question(4, "Heather works as a", 1, "Teacher", "Nurse", "Deputy")
        Question(5, "How many kids do the Hawkins have", 3, "One", "Three", "Two")
        Question(6, "Jericho is cut off from the", 3, "Salt Mine", "Hospital", "Outside World")
        Question(7, "The bombs hit many American", 2, "Farms", "Cities", "Ships")
        Question(8, "Jimmy's last name is", 3, "Turner", "Anderson", "Taylor")
        Question(9, "Gray's last name is", 2, "Richmond", "Anderson", "Turner")
        Question(10, "Jericho's mine produces", 1, "Salt", "Coal", "Gold")
    End Sub

End Class
