''' <summary>
''' Season one, episode two: Fallout.
''' </summary>
Public Class frmS1E2
    Inherits frmquiz

    Private Sub frmS1E2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 2: Fallout"
        NextForm = Function() frmS1E3
        Question(1, "The rain after the blast is", 1, "Radioactive", "Acid", "Frozen")
        Question(2, "The colour of the fallout rain", 1, "Black", "Red", "Green")
        Question(3, "Many take shelter in the town's", 3, "Bank", "Barn", "Salt Mine")
        Question(4, "Mimi works for the", 3, "FBI", "FEMA", "IRS")
        Question(5, "Mimi came to Jericho to audit", 2, "Gray", "Stanley", "Gracie")
        Question(6, "Stanley's sister Bonnie is", 2, "Blind", "Deaf", "A Nurse")
        Question(7, "Stanley Richmond is a", 1, "Farmer", "Deputy", "Teacher")
        Question(8, "Hawkins says he was a cop in", 3, "Denver", "Chicago", "St. Louis")
        Question(9, "Hawkins's wife is named", 2, "Mary", "Darcy", "Gail")
        Question(10, "Hawkins's son is named", 3, "Dale", "Jimmy", "Sam")
    End Sub

End Class
