''' <summary>
''' Season one, episode five: Federal Response.
''' </summary>
Public Class frmS1E5
    Inherits frmquiz

    Private Sub frmS1E5_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 5: Federal Response"
        NextForm = Function() frmS1E6
        Question(1, "Mary's bar is called", 1, "Bailey's", "Gracie's", "Jake's")
        Question(2, "Mimi stays at the farm of", 2, "Johnston", "Stanley", "Gray")
        Question(3, "Stanley is in trouble over", 2, "Cattle", "Taxes", "A Fight")
        Question(4, "Bonnie talks with", 1, "Sign Language", "Morse Code", "A Notepad")
        Question(5, "Jake's brother is", 2, "Stanley", "Eric", "Jimmy")
        Question(6, "Who is the IRS agent", 3, "Emily", "Darcy", "Mimi")
        Question(7, "Hawkins came to Jericho", 1, "Recently", "Years Ago", "As a Boy")
        Question(8, "Dale's last name is", 2, "Taylor", "Turner", "Leigh")
        Question(9, "Cars in Jericho need scarce", 3, "Salt", "Water", "Gasoline")
        Question(10, "Bill works as a", 1, "Deputy", "Farmer", "Bartender")
    End Sub

End Class
