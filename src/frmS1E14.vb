''' <summary>
''' Season one, episode fourteen: Heart of Winter.
''' </summary>
Public Class frmS1E14
    Inherits frmquiz

    Private Sub frmS1E14_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 14: Heart of Winter"
        NextForm = Function() frmS1E15
        Question(1, "Stanley Richmond is a", 1, "Farmer", "Deputy", "Teacher")
        Question(2, "Stanley falls for", 2, "Heather", "Mimi", "Emily")
        Question(3, "Bonnie Richmond is", 3, "Blind", "A Nurse", "Deaf")
        Question(4, "Bonnie talks in", 2, "Morse Code", "Sign Language", "Notes")
        Question(5, "April Green is a", 3, "Nurse", "Teacher", "Doctor")
        Question(6, "April is married to", 2, "Jake", "Eric", "Gray")
        Question(7, "Eric has an affair with", 1, "Mary", "Emily", "Mimi")
        Question(8, "Mary Bailey owns the", 2, "Store", "Bar", "Clinic")
        Question(9, "The mother of Jake is", 3, "April", "Bonnie", "Gail")
        Question(10, "Jake is the son of", 1, "Johnston", "Gray", "Stanley")
    End Sub

End Class
