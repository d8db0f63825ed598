''' <summary>
''' Actor trivia: Esai Morales, who plays Major Edward Beck.
''' </summary>
Public Class frmmorales
    Inherits frmquiz

    ''' <summary>
    ''' The base Load sets the back, label and group colours from frmconfiguration's dialogs. This
    ''' handler adds only content, so colour changes need no edit here.
    ''' </summary>
    Private Sub frmmorales_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Actor Trivia: Esai Morales"
        Button13.Text = "Next"
        ' frmemily leads here, and this screen leads on to frmsweeney.
        NextForm = Function() frmsweeney
        Question(1, "Esai Morales plays", 2, "Hawkins", "Beck", "Goetz")
        ' Answer 3 makes Major Correct. General gets Try Again and Captain gets No.
        Question(2, "Beck's rank is", 3, "General", "Captain", "Major")
        Question(3, "Beck's first name is", 1, "Edward", "John", "Robert")
        Question(4, "Beck's government sits in", 3, "Denver", "Texas", "Cheyenne")
        Question(5, "Beck serves the", 2, "Texas", "Allied States", "New Bern")
        Question(6, "Beck comes to Jericho in season", 2, "Three", "Two", "One")
        Question(7, "Beck's rival contractor", 1, "Ravenwood", "Red Cross", "Jennings")
        Question(8, "Ravenwood's man in Jericho", 3, "Gray", "Jonah", "Goetz")
        Question(9, "Morales played Bob in", 1, "La Bamba", "Selena", "Bad Boys")
        Question(10, "His NYPD Blue character", 1, "Rodriguez", "Fancy", "Sipowicz")
    End Sub

End Class
