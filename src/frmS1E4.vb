''' <summary>
''' Season one, episode four: Walls of Jericho.
''' </summary>
Public Class frmS1E4
    Inherits frmquiz

    Private Sub frmS1E4_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 4: Walls of Jericho"
        NextForm = Function() frmS1E5
        Question(1, "Gracie runs the town's", 1, "Store", "Bar", "Clinic")
        Question(2, "Who works for Gracie", 3, "Jimmy", "Sam", "Dale")
        Question(3, "Dale's rich friend is", 3, "Allison", "Bonnie", "Skylar")
        Question(4, "Why is Dale on his own", 1, "Mom Died", "Ran Away", "Got Fired")
        Question(5, "Jimmy Taylor is a", 2, "Teacher", "Deputy", "Doctor")
        Question(6, "Kenchy works as a", 1, "Doctor", "Teacher", "Deputy")
        Question(7, "The blasts are from", 1, "Nuclear Bombs", "Volcanoes", "Meteors")
        Question(8, "Who leads Jericho after the blast", 2, "Gray", "Johnston", "Eric")
        Question(9, "Gray often argues with", 1, "Johnston", "Stanley", "Dale")
        Question(10, "Jake and Emily used to", 2, "Be Married", "Date", "Work Together")
    End Sub

End Class
