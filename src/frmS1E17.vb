''' <summary>
''' Season one, episode seventeen: One Man's Terrorist.
''' </summary>
Public Class frmS1E17
    Inherits frmquiz

    Private Sub frmS1E17_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 17: One Man's Terrorist"
        NextForm = Function() frmS1E18
        Question(1, "Hawkins is secretly a", 1, "Federal Agent", "Preacher", "Farmer")
        Question(2, "Hawkins shares his secret with", 3, "Gray", "Eric", "Jake")
        Question(3, "Hawkins has how many children", 2, "One", "Two", "Three")
        Question(4, "Mimi lives on the farm of", 2, "Johnston", "Stanley", "Gray")
        Question(5, "Jericho fears an attack from", 3, "Canada", "Denver", "New Bern")
        Question(6, "Eric cheats on", 1, "April", "Mary", "Gail")
        Question(7, "Jake and Hawkins become", 2, "Enemies", "Allies", "Brothers")
        Question(8, "Heather and Emily both love", 3, "Eric", "Hawkins", "Jake")
        Question(9, "Allison is the sister of", 1, "Sam", "Dale", "Skylar")
        Question(10, "Gail is the mother of", 3, "Dale", "Emily", "Jake and Eric")
    End Sub

End Class
