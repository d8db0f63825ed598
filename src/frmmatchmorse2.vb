''' <summary>
''' Matches the morse-code messages 11 to 20 of frmmorsecode's list.
''' </summary>
Public Class frmmatchmorse2
    Inherits frmmatch

    Private Sub frmmatchmorse2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Morse Code Matching 2"
        ' Each drop-down lists all ten captions sorted, not in this order. Row k is right only
        ' when its chosen text equals the kth string.
        SetRows({My.Resources.mc11, My.Resources.mc12, My.Resources.mc13, My.Resources.mc14, My.Resources.mc15, My.Resources.mc16, My.Resources.mc17, My.Resources.mc18, My.Resources.mc19, My.Resources.mc20},
                {"Six AND ENDS WITH", "BLOODSHED", "BLEEDING KS", "Four DOWN Four TO GO", "THEY WILL NEED IT", "A COSTLY DEAL", "ROB EXPOSED", "WHO RAN RED BELL", "ONE GOT AWAY", "WE PLEDGE"})
    End Sub

End Class
