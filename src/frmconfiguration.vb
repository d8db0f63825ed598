''' <summary>
''' Colour settings. The quiz screens read BGColor, FColor and LBColor and the scramble screens
''' BGSColor, FSColor and LBSColor at their Load, so a colour reaches the screens opened after it
''' is chosen.
''' </summary>
Public Class frmconfiguration

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        BGColor.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        FColor.ShowDialog()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        LBColor.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        BGSColor.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        FSColor.ShowDialog()
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        LBSColor.ShowDialog()
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Frmmain.Show()
        Me.Hide()
    End Sub

End Class
