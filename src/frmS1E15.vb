''' <summary>
''' Season one, episode fifteen: Semper Fidelis.
''' </summary>
Public Class frmS1E15
    Inherits frmquiz

    Private Sub frmS1E15_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 15: Semper Fidelis"
        NextForm = Function() frmS1E16
        Question(1, "Semper Fidelis is the motto of the", 2, "Navy", "Marines", "Air Force")
        Question(2, "The Jericho militia is the", 1, "Rangers", "Guards", "Scouts")
        Question(3, "The son of Hawkins is", 2, "Dale", "Sam", "Chris")
        Question(4, "Gray became mayor by", 3, "Coup", "Appointment", "Election")
        Question(5, "Gray beat who for mayor", 2, "Eric", "Johnston", "Stanley")
        Question(6, "The family of Skylar is", 1, "Rich", "Poor", "Farmers")
        Question(7, "Jimmy Taylor is a", 3, "Farmer", "Doctor", "Deputy")
        Question(8, "The bombs hit how many cities", 2, "16", "23", "30")
        Question(9, "Jericho is in which state", 1, "Kansas", "Nebraska", "Colorado")
        Question(10, "New Bern is a", 3, "Army Camp", "Prison", "Nearby Town")
    End Sub

End Class
