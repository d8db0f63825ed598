''' <summary>
''' Season one, episode seven: Long Live the Mayor.
''' </summary>
Public Class frmS1E7
    Inherits frmquiz

    Private Sub frmS1E7_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 7: Long Live the Mayor"
        NextForm = Function() frmS1E8
        Question(1, "Who falls ill and needs medicine", 3, "Gray", "Stanley", "Johnston")
        Question(2, "The hospital runs short of", 1, "Medicine", "Snow", "Horses")
        Question(3, "Gray runs for mayor against", 2, "Eric", "Johnston", "Jake")
        Question(4, "Jake's father is named", 1, "Johnston", "Jonah", "Gray")
        Question(5, "Jake's last name is", 2, "Hawkins", "Green", "Richmond")
        Question(6, "Stanley's last name is", 2, "Turner", "Richmond", "Green")
        Question(7, "The town gets news mostly by", 3, "Television", "Newspaper", "Radio")
        Question(8, "Jericho is surrounded by", 2, "Mountains", "Farmland", "The Sea")
        Question(9, "Dale grows close to", 1, "Skylar", "Mimi", "April")
        Question(10, "Mimi's last name is", 3, "Bailey", "Stevens", "Clark")
    End Sub

End Class
