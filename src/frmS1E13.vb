''' <summary>
''' Season one, episode thirteen: Black Jack.
''' </summary>
Public Class frmS1E13
    Inherits frmquiz

    Private Sub frmS1E13_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 13: Black Jack"
        NextForm = Function() frmS1E14
        Question(1, "Black Jack is a", 2, "Prison", "Trading Post", "Army Base")
        Question(2, "Dale becomes a", 1, "Trader", "Deputy", "Mayor")
        Question(3, "Dale is dating", 2, "Emily", "Skylar", "Heather")
        Question(4, "Jericho has a mine of", 3, "Coal", "Gold", "Salt")
        Question(5, "Jake used to date", 2, "Mimi", "Emily", "April")
        Question(6, "The father of Emily is", 1, "Jonah", "Gray", "Stanley")
        Question(7, "Jonah Prowse is a", 2, "Preacher", "Crime Boss", "Doctor")
        Question(8, "Hawkins hides a", 1, "Nuclear Bomb", "Tank", "Gold Stash")
        Question(9, "The daughter of Hawkins is", 3, "Skylar", "Bonnie", "Allison")
        Question(10, "The mayor of Jericho now is", 1, "Gray", "Johnston", "Eric")
    End Sub

End Class
