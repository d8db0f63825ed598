''' <summary>
''' Season two, episode two: Condor.
''' </summary>
Public Class frmS2E2
    Inherits frmquiz

    Private Sub frmS2E2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 24: Condor"
        NextForm = Function() frmS2E3
        Question(1, "Jake is now Jericho's", 3, "Mayor", "Deputy", "Sheriff")
        Question(2, "Hawkins is hiding a", 1, "Nuke", "Tank", "Plane")
        Question(3, "Hawkins's wife is", 2, "Mimi", "Darcy", "Emily")
        Question(4, "Who knows Hawkins's secret", 3, "Beck", "Gray", "Jake")
        Question(5, "The bombs were blamed on", 1, "North Korea", "Canada", "Mexico")
        Question(6, "Hawkins says the bombers were", 2, "Russians", "Americans", "Chinese")
        Question(7, "The President in Cheyenne is", 2, "Smith", "Tomarchio", "Beck")
        Question(8, "The other US capital is", 3, "Denver", "Atlanta", "Columbus")
        Question(9, "Which state is not in the ASA", 1, "Texas", "Kansas", "Wyoming")
        Question(10, "Beck answers to", 3, "Texas", "New Bern", "Cheyenne")
    End Sub

End Class
