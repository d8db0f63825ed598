''' <summary>
''' Season one, episode eleven: Vox Populi.
''' </summary>
Public Class frmS1E11
    Inherits frmquiz

    Private Sub frmS1E11_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 11: Vox Populi"
        NextForm = Function() frmS1E12
        Question(1, "Who wins the vote for mayor", 2, "Johnston", "Gray", "Eric")
        Question(2, "Johnston loses the job of", 1, "Mayor", "Sheriff", "Doctor")
        Question(3, "Vox Populi means voice of the", 2, "Mayor", "People", "Army")
        Question(4, "The town fears the coming", 2, "Harvest", "Winter", "Summer")
        Question(5, "Gray is Johnston's", 1, "Rival", "Brother", "Deputy")
        Question(6, "Gracie's helper Dale is a", 3, "Deputy", "Farmer", "Teenager")
        Question(7, "Johnston's wife Gail is Jake's", 1, "Mother", "Sister", "Aunt")
        Question(8, "Heather's class is full of", 3, "Soldiers", "Farmers", "Children")
        Question(9, "The Hawkins family keeps a", 1, "Secret", "Horse", "Shop")
        Question(10, "The townspeople hold a", 3, "Parade", "Trial", "Vote")
    End Sub

End Class
