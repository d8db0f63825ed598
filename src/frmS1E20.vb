''' <summary>
''' Season one, episode twenty: One If by Land.
''' </summary>
Public Class frmS1E20
    Inherits frmquiz

    Private Sub frmS1E20_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 20: One If by Land"
        NextForm = Function() frmS1E21
        Question(1, "One if by land, two if by", 2, "Air", "Sea", "Night")
        Question(2, "The title recalls the ride of", 1, "Paul Revere", "Jesse James", "Custer")
        Question(3, "Paul Revere warned of the", 3, "French", "Spanish", "British")
        Question(4, "Jericho sets guards against", 1, "New Bern", "Rogue River", "Black Jack")
        Question(5, "New Bern can shell Jericho with", 2, "Tanks", "Mortars", "Planes")
        Question(6, "Who guards Jericho", 2, "Marines", "Rangers", "Mounties")
        Question(7, "Hawkins is skilled with", 3, "Cooking", "Paint", "Guns")
        Question(8, "Gray Anderson is Jericho's", 3, "Sheriff", "Doctor", "Mayor")
        Question(9, "Bonnie is the sister of", 1, "Stanley", "Gray", "Jake")
        Question(10, "Jericho is a small town in the", 2, "Deep South", "Midwest", "Far North")
    End Sub

End Class
