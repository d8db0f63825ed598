''' <summary>
''' Matches quotes 1 to 9, each with the character who says it.
''' </summary>
Public Class frmmatchquotes1
    Inherits frmmatch

    Private Sub frmmatchquotes1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Quote Matching 1"
        SetRows({My.Resources.quote1, My.Resources.quote2, My.Resources.quote3, My.Resources.quote4, My.Resources.quote5, My.Resources.quote6, My.Resources.quote7, My.Resources.quote8, My.Resources.quote9},
                {"Jake", "Johnston", "Hawkins", "Gray", "Stanley", "Emily", "Heather", "Eric", "Beck"})
    End Sub

End Class
