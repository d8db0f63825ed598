''' <summary>
''' Matches quotes 10 to 18, each with the character who says it.
''' </summary>
Public Class frmmatchquotes2
    Inherits frmmatch

    Private Sub frmmatchquotes2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Quote Matching 2"
        SetRows({My.Resources.quote10, My.Resources.quote11, My.Resources.quote12, My.Resources.quote13, My.Resources.quote14, My.Resources.quote15, My.Resources.quote16, My.Resources.quote17, My.Resources.quote18},
                {"Mimi", "Gail", "Dale", "Bonnie", "April", "Goetz", "Jonah", "Constantino", "Smith"})
    End Sub

End Class
