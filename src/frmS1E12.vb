''' <summary>
''' Season one, episode twelve: The Day Before.
''' </summary>
Public Class frmS1E12
    Inherits frmquiz

    Private Sub frmS1E12_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 12: The Day Before"
        NextForm = Function() frmS1E13
        Question(1, "The flashbacks show the day before the", 2, "Election", "Bombs", "Wedding")
        Question(2, "Mimi came to Jericho to audit", 3, "Gray", "Johnston", "Stanley")
        Question(3, "Mimi works for the", 1, "IRS", "FBI", "Army")
        Question(4, "Jake came home to claim his", 2, "Truck", "Inheritance", "Old Job")
        Question(5, "Emily is engaged to", 1, "Roger", "Chris", "Dale")
        Question(6, "Hawkins says he was a cop in", 3, "Chicago", "Denver", "St. Louis")
        Question(7, "The Hawkins family just moved to", 1, "Jericho", "New Bern", "Rogue River")
        Question(8, "The wife of Hawkins is", 3, "Mary", "Gail", "Darcy")
        Question(9, "Gracie runs the town", 1, "Store", "Bar", "Clinic")
        Question(10, "Jericho sees a mushroom cloud over", 2, "Atlanta", "Denver", "New York")
    End Sub

End Class
