''' <summary>
''' Actor trivia: Emily Rose, who plays Trish Merrick.
''' </summary>
Public Class frmemily
    Inherits frmquiz

    ''' <summary>
    ''' Load fires only the first time the form is shown. Leaving through Main and coming back
    ''' therefore finds the options as they were left.
    ''' </summary>
    Private Sub frmemily_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Actor Trivia: Emily Rose"
        Button13.Text = "Next"
        ' frmdaniel leads here, and Next goes on to frmmorales.
        NextForm = Function() frmmorales
        Question(1, "Emily Rose plays", 1, "Trish", "Heather", "Mary")
        Question(2, "Trish's last name is", 2, "Bailey", "Merrick", "Sullivan")
        Question(3, "Trish appears in season", 2, "One", "Two", "Three")
        ' Answer 3 is the bottom option: Rot in Hell is Correct, Leave gets Try Again and
        ' Surrender gets No.
        Question(4, "Trish tells Goetz to", 3, "Leave", "Surrender", "Rot in Hell")
        Question(5, "Heather is played by", 1, "S. Grayden", "Emily Rose", "Ashley Scott")
        Question(6, "Jake is played by", 3, "Lennie James", "Esai Morales", "Skeet Ulrich")
        Question(7, "Heather's town fights", 1, "New Bern", "Denver", "Cheyenne")
        Question(8, "Heather's town is in", 3, "Texas", "Iowa", "Kansas")
        Question(9, "Emily Rose later stars in", 2, "Fringe", "Haven", "Lost")
        Question(10, "Her Haven role is", 2, "Nathan", "Audrey", "Duke")
    End Sub

End Class
