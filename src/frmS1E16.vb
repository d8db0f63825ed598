''' <summary>
''' Season one, episode sixteen: Winter's End.
''' </summary>
Public Class frmS1E16
    Inherits frmquiz

    Private Sub frmS1E16_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 16: Winter's End"
        NextForm = Function() frmS1E17
        Question(1, "Jericho trades salt for", 1, "Windmills", "Guns", "Gasoline")
        Question(2, "Who builds the windmills", 2, "Jericho", "New Bern", "Rogue River")
        Question(3, "Who leads the men of New Bern", 1, "Constantino", "Goetz", "Beck")
        Question(4, "Heather Lisinski is a", 2, "Nurse", "Teacher", "Mayor")
        Question(5, "Heather falls for", 3, "Eric", "Dale", "Jake")
        Question(6, "Eric is the brother of", 1, "Jake", "Gray", "Dale")
        Question(7, "Gail Green is married to", 2, "Gray", "Johnston", "Stanley")
        Question(8, "The father of Allison is", 3, "Gray", "Stanley", "Hawkins")
        Question(9, "The windmills make", 3, "Bread", "Salt", "Power")
        Question(10, "Bill Koenig is a", 1, "Deputy", "Teacher", "Trader")
    End Sub

End Class
