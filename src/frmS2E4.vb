''' <summary>
''' Season two, episode four: Jennings and Rall.
''' </summary>
Public Class frmS2E4
    Inherits frmquiz

    Private Sub frmS2E4_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 26: Jennings and Rall"
        NextForm = Function() frmS2E5
        Question(1, "Jennings and Rall is a", 2, "Bank", "Contractor", "Church")
        Question(2, "J&R's soldiers are from", 1, "Ravenwood", "New Bern", "Texas")
        Question(3, "Ravenwood is led by", 3, "Beck", "Smith", "Goetz")
        Question(4, "J&R works for", 2, "Texas", "Cheyenne", "New Bern")
        Question(5, "Goetz kills who", 1, "Bonnie", "Mimi", "Heather")
        Question(6, "Bonnie is Stanley's", 2, "Wife", "Sister", "Mother")
        Question(7, "Bonnie talks with", 1, "Sign language", "Morse code", "A radio")
        Question(8, "Stanley loves", 3, "Heather", "Emily", "Mimi")
        Question(9, "Mimi used to work for the", 3, "FBI", "CIA", "IRS")
        Question(10, "Stanley is a", 2, "Doctor", "Farmer", "Teacher")
    End Sub

End Class
