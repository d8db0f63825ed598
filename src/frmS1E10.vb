''' <summary>
''' Season one, episode ten: Red Flag.
''' </summary>
Public Class frmS1E10
    Inherits frmquiz

    Private Sub frmS1E10_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 10: Red Flag"
        NextForm = Function() frmS1E11
        Question(1, "Hawkins hides a", 2, "Gold Bars", "Nuclear Bomb", "Prisoner")
        Question(2, "Hawkins is skilled with", 2, "Tractors", "Guns", "Horses")
        Question(3, "Mary's last name is", 1, "Bailey", "Sullivan", "Hawkins")
        Question(4, "Who is Sam's mother", 3, "Gail", "April", "Darcy")
        Question(5, "How many sons does Johnston have", 3, "One", "Three", "Two")
        Question(6, "Jericho's farmers supply", 1, "Food", "Fuel", "Medicine")
        Question(7, "Sam Hawkins is a", 2, "Teenager", "Young Boy", "Baby")
        Question(8, "Who is Dale's boss", 2, "Mary", "Gracie", "Gray")
        Question(9, "Allison Hawkins is a", 1, "Teenager", "Toddler", "Teacher")
        Question(10, "Who is Gail's other son", 1, "Eric", "Stanley", "Dale")
    End Sub

End Class
