''' <summary>
''' Matches the morse-code messages 21 to 29 of frmmorsecode's list.
''' </summary>
Public Class frmmatchmorse3
    Inherits frmmatch

    Private Sub frmmatchmorse3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Morse Code Matching 3"
        ' With nine pictures, row ten is hidden. The key's length, nine here, is the count that
        ' Check reports and loops over.
        SetRows({My.Resources.mc21, My.Resources.mc22, My.Resources.mc23, My.Resources.mc24, My.Resources.mc25, My.Resources.mc26, My.Resources.mc27, My.Resources.mc28, My.Resources.mc29},
                {"ALLEGIANCE", "TO THE FLAG", "WE'RE BAAACK", "J&R RAN BOXCAR", "CALLER KNOWS ALL", "A COSTLY DEATH", "THO IT IS DARK", "KNOW OUR FLAG", "IS STILL THERE"})
    End Sub

End Class
