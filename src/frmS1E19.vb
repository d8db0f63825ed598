''' <summary>
''' Season one, episode nineteen: Casus Belli.
''' </summary>
Public Class frmS1E19
    Inherits frmquiz

    Private Sub frmS1E19_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 19: Casus Belli"
        NextForm = Function() frmS1E20
        Question(1, "Casus Belli means", 2, "Call to Arms", "Cause of War", "Fall of Man")
        Question(2, "Casus Belli is a phrase in", 1, "Latin", "Greek", "French")
        Question(3, "New Bern secretly builds", 3, "Tanks", "Planes", "Mortars")
        Question(4, "The New Bern factory should make", 2, "Tractors", "Windmills", "Houses")
        Question(5, "Jericho and New Bern head for", 3, "A Merger", "A Wedding", "War")
        Question(6, "Jericho has plenty of", 1, "Salt", "Oil", "Medicine")
        Question(7, "Constantino comes from", 3, "Jericho", "Denver", "New Bern")
        Question(8, "Jericho prepares to", 1, "Defend Itself", "Surrender", "Move Away")
        Question(9, "The Jericho clinic doctor is", 2, "Mimi", "April", "Mary")
        Question(10, "Johnston lost his job as", 1, "Mayor", "Sheriff", "Teacher")
    End Sub

End Class
