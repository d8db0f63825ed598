''' <summary>
''' Season one, episode one: Pilot.
''' </summary>
Public Class frmS1E1
    Inherits frmquiz

    Private Sub frmS1E1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 1: Pilot"
        NextForm = Function() frmS1E2
        Question(1, "Jake returns to Jericho after", 3, "One year", "Ten years", "Five years")
        Question(2, "Jake came home to ask for", 2, "A Job", "Inheritance", "Forgiveness")
        Question(3, "Johnston Green is the town", 2, "Sheriff", "Mayor", "Doctor")
        Question(4, "The first mushroom cloud is near", 1, "Denver", "Wichita", "Topeka")
        Question(5, "Jake helps kids stranded on a", 3, "Train", "Plane", "School Bus")
        Question(6, "The teacher with the kids is", 2, "Emily", "Heather", "Mimi")
        Question(7, "After the blast the town loses", 3, "Its Water", "Its Mayor", "Power")
        Question(8, "Jericho is a small town in", 1, "Kansas", "Nebraska", "Colorado")
        Question(9, "Jake's ex-girlfriend is", 2, "April", "Emily", "Mary")
        Question(10, "Emily waits for her fiance", 3, "Eric", "Jimmy", "Roger")
    End Sub

End Class
