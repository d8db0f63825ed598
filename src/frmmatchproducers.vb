''' <summary>
''' Matches the producers, each with their name.
''' </summary>
Public Class frmmatchproducers
    Inherits frmmatch

    Private Sub frmmatchproducers_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Producers Matching"
        ' Four rows are filled, and rows 5 to 10 stay hidden. Each visible drop-down offers these
        ' four names in alphabetical order.
        SetRows({My.Resources.CarolBarbee, My.Resources.JonTurteltaub, My.Resources.KarimZreik, My.Resources.RickTunell},
                {"Carol Barbee", "Jon Turteltaub", "Karim Zreik", "Rick Tunell"})
    End Sub

End Class
