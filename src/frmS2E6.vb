''' <summary>
''' Season two, episode six: Sedition.
''' </summary>
Public Class frmS2E6
    Inherits frmquiz

    Private Sub frmS2E6_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 28: Sedition"
        NextForm = Function() frmS2E7
        Question(1, "Goetz was killed by", 2, "Jake", "Stanley", "Hawkins")
        Question(2, "Sedition is a crime against the", 3, "Church", "Family", "Government")
        Question(3, "Hawkins wants the proof taken to", 1, "Texas", "Cheyenne", "New Bern")
        Question(4, "The proof is kept on a", 2, "Map", "Computer", "Letter")
        Question(5, "Jake's father was", 2, "Gray", "Johnston", "Beck")
        Question(6, "Who has the last bomb", 1, "Hawkins", "Beck", "Gray")
        Question(7, "Jake's brother is", 3, "Dale", "Stanley", "Eric")
        Question(8, "The Army in Jericho is led by", 2, "Goetz", "Beck", "Smith")
        Question(9, "New Bern is the town next to", 1, "Jericho", "Cheyenne", "Columbus")
        Question(10, "Bonnie cannot", 3, "Walk", "See", "Hear")
    End Sub

End Class
