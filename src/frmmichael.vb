''' <summary>
''' Actor trivia: Michael Gaston, who plays Gray Anderson.
''' </summary>
Public Class frmmichael
    Inherits frmquiz

    ''' <summary>
    ''' Only the text is set on each screen. The right-answer index goes into frmquiz's private
    ''' answers array, less one, where Verify_Click reads it.
    ''' </summary>
    Private Sub frmmichael_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Actor Trivia: Michael Gaston"
        Button13.Text = "Next"
        ' frmlennie leads here, and this screen leads on to frmstern.
        NextForm = Function() frmstern
        ' Answer 2 is stored as 1: Gray is Correct, Goetz gets Try Again and Johnston gets No.
        Question(1, "Michael Gaston plays", 2, "Goetz", "Gray", "Johnston")
        Question(2, "Gray's last name is", 3, "Richmond", "Green", "Anderson")
        Question(3, "At first Gray is a", 1, "Councilman", "Farmer", "Sheriff")
        Question(4, "Gray becomes the town", 3, "Doctor", "Sheriff", "Mayor")
        Question(5, "Gray wins office by", 3, "Lottery", "Coup", "Election")
        Question(6, "Gray beats whom for mayor", 2, "Jonah", "Johnston", "Eric")
        Question(7, "Gray's town goes to war with", 3, "Denver", "Cheyenne", "New Bern")
        Question(8, "Gray's town is in", 1, "Kansas", "Texas", "Iowa")
        Question(9, "Gray's rival family is the", 2, "Richmonds", "Greens", "Hawkins")
        Question(10, "Gray's rival is played by", 1, "Gerald McRaney", "Esai Morales", "Skeet Ulrich")
    End Sub

End Class
