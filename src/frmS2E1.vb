''' <summary>
''' Season two, episode one: Reconstruction.
''' </summary>
Public Class frmS2E1
    Inherits frmquiz

    Private Sub frmS2E1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 23: Reconstruction"
        NextForm = Function() frmS2E2
        Question(1, "Who stops the battle with New Bern", 2, "Ravenwood", "The Army", "Texas")
        Question(2, "New Bern is led by", 1, "Constantino", "Goetz", "Beck")
        Question(3, "Who leads the soldiers", 3, "Smith", "Goetz", "Beck")
        Question(4, "Beck's rank is", 3, "Colonel", "Captain", "Major")
        Question(5, "Beck's first name is", 2, "Robert", "Edward", "John")
        Question(6, "Jericho is now part of the", 2, "New America", "Allied States", "Free States")
        Question(7, "The new capital is", 1, "Cheyenne", "Denver", "Columbus")
        Question(8, "Who dies after the battle", 3, "Gray", "Stanley", "Johnston")
        Question(9, "The Army flies a new", 1, "Flag", "Balloon", "Plane")
        Question(10, "Jericho's mayor is", 2, "Eric", "Gray", "Johnston")
    End Sub

End Class
