''' <summary>
''' Runs a level-one board where each click handler calls jm1cblev1 twice, pairing the clicked
''' control with each of two others, then calls jm1fnLev1. b1 and b4 pair with b2 and b3, while b2
''' and b3 pair with b1 and b4. jm1rLev1 runs on load and from the Random menu item, and another
''' menu item toggles a helper panel.
''' </summary>
Public Class JerichoMainL1
    Private Sub b1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1.Click
        jm1cblev1(b1, b2)
        jm1cblev1(b1, b3)
        jm1fnLev1()
    End Sub

    Private Sub b2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b2.Click
        jm1cblev1(b2, b1)
        jm1cblev1(b2, b4)
        jm1fnLev1()
    End Sub

    Private Sub b3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b3.Click
        jm1cblev1(b3, b1)
        jm1cblev1(b3, b4)
        jm1fnLev1()
    End Sub

    Private Sub b4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b4.Click
        jm1cblev1(b4, b2)
        jm1cblev1(b4, b3)
        jm1fnLev1()
    End Sub

    Private Sub JerichoMainL1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        jm1rLev1()
        ' Starting hidden with the text "Show Helper" keeps the menu text in step with the toggle,
        ' which reads "Hide Helper" as meaning the panel is shown.
        ShowHelperToolStripMenuItem.Text = "Show Helper" : Panel1.Visible = False
    End Sub

    Private Sub ShowHelperToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowHelperToolStripMenuItem.Click
        ' The previous image is disposed before either branch reloads the same file, so repeated
        ' toggles do not keep earlier image copies open.
        If Panel1.BackgroundImage IsNot Nothing Then Panel1.BackgroundImage.Dispose()
        If ShowHelperToolStripMenuItem.Text = "Hide Helper" Then
            Panel1.BackgroundImage = Image.FromFile("images/jerichomain/level1/jerichomain.png") : ShowHelperToolStripMenuItem.Text = "Show Helper" : Panel1.Visible = False
        Else
            Panel1.BackgroundImage = Image.FromFile("images/jerichomain/level1/jerichomain.png") : ShowHelperToolStripMenuItem.Text = "Hide Helper" : Panel1.Visible = True
        End If
    End Sub

    Private Sub RandomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RandomToolStripMenuItem.Click
        jm1rLev1()
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Frmmain.Show() : Me.Hide()
    End Sub

End Class
