''' <summary>
''' Season one, episode nine: Crossroads.
''' </summary>
Public Class frmS1E9
    Inherits frmquiz

    Private Sub frmS1E9_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 9: Crossroads"
        NextForm = Function() frmS1E10
        Question(1, "Emily's father is named", 1, "Jonah", "Johnston", "Gray")
        Question(2, "Emily's father is a", 1, "Criminal", "Preacher", "Doctor")
        Question(3, "Emily's last name is", 3, "Bailey", "Leigh", "Sullivan")
        Question(4, "Heather's last name is", 1, "Lisinski", "Prowse", "Clark")
        Question(5, "Johnston works out of", 3, "The Church", "The Mine", "Town Hall")
        Question(6, "Jonah's last name is", 1, "Prowse", "Anderson", "Taylor")
        Question(7, "Which family is new in town", 3, "Green", "Richmond", "Hawkins")
        Question(8, "Jake is Gail's", 2, "Brother", "Son", "Nephew")
        Question(9, "Who is April's husband", 2, "Jake", "Eric", "Gray")
        Question(10, "Who is Jake's sister-in-law", 1, "April", "Mary", "Emily")
    End Sub

End Class
