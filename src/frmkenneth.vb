''' <summary>
''' Actor trivia: Kenneth Mitchell, who plays Eric Green.
''' </summary>
Public Class frmkenneth
    Inherits frmquiz

    ''' <summary>
    ''' Button13 is relabelled Next here. Without NextForm being set, it would go back to Frmmain,
    ''' frmquiz's default.
    ''' </summary>
    Private Sub frmkenneth_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Actor Trivia: Kenneth Mitchell"
        Button13.Text = "Next"
        ' frmbrad leads here, and this screen leads on to frmashley.
        NextForm = Function() frmashley
        Question(1, "Kenneth Mitchell plays", 3, "Jake Green", "Hawkins", "Eric Green")
        Question(2, "Eric's brother is", 2, "Dale", "Jake", "Stanley")
        Question(3, "Eric's father is", 1, "Johnston", "Gray", "Jonah")
        Question(4, "Eric's mother is", 1, "Gail", "Mimi", "Bonnie")
        Question(5, "Eric's wife is", 2, "Emily", "April", "Mary")
        Question(6, "April works as a", 2, "Teacher", "Doctor", "Farmer")
        Question(7, "Eric has an affair with", 3, "Heather", "Emily", "Mary")
        Question(8, "Mary runs a", 3, "Store", "Farm", "Bar")
        Question(9, "Mary's bar is called", 1, "Bailey's", "Gracie's", "Stanley's")
        ' The on-screen option order need not follow the story's order: answer 1 makes One
        ' Correct, Three gets Try Again and Two gets No.
        Question(10, "April dies in season", 1, "One", "Three", "Two")
    End Sub

End Class
