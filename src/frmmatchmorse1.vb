''' <summary>
''' Matches the morse-code messages 1 to 10 of frmmorsecode's list.
''' </summary>
Public Class frmmatchmorse1
    Inherits frmmatch

    ''' <summary>
    ''' All ten rows are used, so no picture or drop-down is hidden.
    ''' </summary>
    Private Sub frmmatchmorse1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Morse Code Matching 1"
        ' Picture mcN is scored against the Nth string. Reordering one list without the other
        ' changes which caption counts as right.
        SetRows({My.Resources.mc1, My.Resources.mc2, My.Resources.mc3, My.Resources.mc4, My.Resources.mc5, My.Resources.mc6, My.Resources.mc7, My.Resources.mc8, My.Resources.mc9, My.Resources.mc10},
                {"JERICHO PILOT", "JERICHO FALLOUT", "JERICHO THREE", "HE KNOWS ROB", "THERE IS A FIRE", "THE EMP HITS", "PRAY FOR NYC", "ROB NOT FBI", "1ST SURPRISE", "IT BEGINS WITH"})
    End Sub

End Class
