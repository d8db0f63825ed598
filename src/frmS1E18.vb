''' <summary>
''' Season one, episode eighteen: A.K.A.
''' </summary>
Public Class frmS1E18
    Inherits frmquiz

    Private Sub frmS1E18_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 18: A.K.A."
        NextForm = Function() frmS1E19
        Question(1, "A.K.A. stands for", 2, "Agent Known As", "Also Known As", "Alias Kept As")
        Question(2, "The Jericho bar is called", 1, "Baileys", "Gracies", "Greens")
        Question(3, "After the bombs Jericho gets", 2, "Red Snow", "Black Rain", "Hail")
        Question(4, "Jericho loses what after the bombs", 1, "Power", "Its School", "Its Name")
        Question(5, "Which Green is a doctor", 3, "Gail", "Eric", "April")
        Question(6, "Eric is the son of", 3, "Gray", "Jonah", "Johnston")
        Question(7, "Darcy is married to", 2, "Jake", "Hawkins", "Stanley")
        Question(8, "Stanley and Bonnie are", 1, "Siblings", "Married", "Cousins")
        Question(9, "Roger was engaged to", 2, "Heather", "Emily", "Mary")
        Question(10, "Dale runs the store after Gracie is", 3, "Elected", "Married", "Killed")
    End Sub

End Class
