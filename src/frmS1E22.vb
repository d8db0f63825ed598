''' <summary>
''' Season one, episode twenty-two: Why We Fight.
''' </summary>
Public Class frmS1E22
    Inherits frmquiz

    Private Sub frmS1E22_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 22: Why We Fight"
        NextForm = Function() frmS2E1
        Question(1, "In the finale Jericho is attacked by", 2, "Denver", "New Bern", "Black Jack")
        Question(2, "Jake answers New Bern with", 1, "Nuts", "Never", "Fine")
        Question(3, "New Bern tells Jericho to", 3, "Trade", "Vote", "Surrender")
        Question(4, "The Nuts reply was first made at", 2, "Normandy", "Bastogne", "Midway")
        Question(5, "Why We Fight was a film series by", 1, "Frank Capra", "John Ford", "Orson Welles")
        Question(6, "New Bern shells Jericho with", 3, "Arrows", "Planes", "Mortars")
        Question(7, "The New Bern leader is", 2, "Goetz", "Constantino", "Beck")
        Question(8, "Jericho is defended by the", 3, "Marines", "Guards", "Rangers")
        Question(9, "The season ends on", 1, "A Cliffhanger", "A Wedding", "A Funeral")
        Question(10, "Fans sent CBS bags of", 2, "Corn", "Nuts", "Salt")
    End Sub

End Class
