''' <summary>
''' Season two, episode three: Oversight.
''' </summary>
Public Class frmS2E3
    Inherits frmquiz

    Private Sub frmS2E3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 25: Oversight"
        NextForm = Function() frmS2E4
        Question(1, "Heather grows close to", 1, "Beck", "Goetz", "Smith")
        Question(2, "Heather teaches at the", 3, "Hospital", "Mine", "School")
        Question(3, "Hawkins's son is", 2, "Dale", "Sam", "Eric")
        Question(4, "Hawkins's daughter is", 1, "Allison", "Bonnie", "Heather")
        Question(5, "Hawkins used to work for the", 3, "IRS", "Army", "CIA")
        Question(6, "Jake's mother is", 3, "Mimi", "Emily", "Gail")
        Question(7, "Johnston used to be the", 1, "Mayor", "Sheriff", "Doctor")
        Question(8, "Jericho's own fighters are the", 2, "Guards", "Rangers", "Marines")
        Question(9, "Jake loves", 2, "Heather", "Emily", "Mimi")
        Question(10, "Jericho is in which state", 1, "Kansas", "Texas", "Wyoming")
    End Sub

End Class
