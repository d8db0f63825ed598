''' <summary>
''' Season one, episode three: Four Horsemen.
''' </summary>
Public Class frmS1E3
    Inherits frmquiz

    Private Sub frmS1E3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 3: Four Horsemen"
        NextForm = Function() frmS1E4
        Question(1, "Jericho's phones are", 1, "Dead", "Tapped", "Ringing")
        Question(2, "Hawkins's daughter is", 2, "Skylar", "Allison", "Bonnie")
        Question(3, "Jake's mother is", 1, "Gail", "April", "Gracie")
        Question(4, "Eric works for the town as", 2, "Sheriff", "Deputy Mayor", "Judge")
        Question(5, "Eric is married to", 3, "Mary", "Emily", "April")
        Question(6, "April works at the", 3, "School", "Tavern", "Hospital")
        Question(7, "Eric is cheating on April with", 2, "Heather", "Mary", "Mimi")
        Question(8, "Mary Bailey runs a", 3, "Store", "Clinic", "Bar")
        Question(9, "Gray Anderson wants to be", 1, "Mayor", "Sheriff", "A Farmer")
        Question(10, "Townspeople rush to stock up on", 2, "Cars", "Food", "Fireworks")
    End Sub

End Class
