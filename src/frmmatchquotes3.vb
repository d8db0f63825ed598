''' <summary>
''' Matches quotes 19 to 27, each with the character who says it.
''' </summary>
Public Class frmmatchquotes3
    Inherits frmmatch

    Private Sub frmmatchquotes3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Quote Matching 3"
        SetRows({My.Resources.quote19, My.Resources.quote20, My.Resources.quote21, My.Resources.quote22, My.Resources.quote23, My.Resources.quote24, My.Resources.quote25, My.Resources.quote26, My.Resources.quote27},
                {"Jake", "Hawkins", "Johnston", "Emily", "Gray", "Beck", "Stanley", "Russell", "Allison"})
    End Sub

End Class
