''' <summary>
''' Matches the writers, each with their name.
''' </summary>
Public Class frmmatchwriters
    Inherits frmmatch

    Private Sub frmmatchwriters_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Writers Matching"
        ' Check compares the selected text with the key, so the name Jonathan E. Steinberg must be
        ' chosen exactly as it is written here.
        SetRows({My.Resources.StephenChbosky, My.Resources.JoshSchaer, My.Resources.JonathanSteinberg, My.Resources.DanShotz},
                {"Stephen Chbosky", "Josh Schaer", "Jonathan E. Steinberg", "Dan Shotz"})
    End Sub

End Class
