''' <summary>
''' Matches the directors, each with their name.
''' </summary>
Public Class frmmatchdirectors
    Inherits frmmatch

    ''' <summary>
    ''' Only four rows are filled, so SetRows hides pictures and drop-downs 5 to 10, and Check
    ''' scores out of four.
    ''' </summary>
    Private Sub frmmatchdirectors_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Directors Matching"
        SetRows({My.Resources.GuyNormanBee, My.Resources.MarthaMitchell, My.Resources.SanfordBookstaver, My.Resources.SteveGomer},
                {"Guy Norman Bee", "Martha Mitchell", "Sanford Bookstaver", "Steve Gomer"})
    End Sub

End Class
