''' <summary>
''' A 3-by-3 grid of buttons, b1 to b9, numbered left to right and top to bottom. Each click passes
''' the clicked button, paired with each horizontal or vertical neighbour, to ja2cblev1, then calls
''' ja2cfnLev1 once. ja2crLev1 runs on load and from the Random menu. A menu item toggles a helper
''' image panel, using its own caption as the on/off state.
''' </summary>
Public Class JerichoActors2L2

    Private Sub b1_Click(sender As Object, e As EventArgs) Handles b1.Click
        ' A corner button has two neighbours, an edge button three, and the centre b5 four.
        ja2cblev1(b1, b2)
        ja2cblev1(b1, b4)
        ' Runs only after every pairing for this click is done.
        ja2cfnLev1()
    End Sub
    Private Sub b2_Click(sender As Object, e As EventArgs) Handles b2.Click
        ja2cblev1(b2, b1)
        ja2cblev1(b2, b3)
        ja2cblev1(b2, b5)
        ja2cfnLev1()
    End Sub
    Private Sub b3_Click(sender As Object, e As EventArgs) Handles b3.Click
        ja2cblev1(b3, b2)
        ja2cblev1(b3, b6)
        ja2cfnLev1()
    End Sub
    Private Sub b4_Click(sender As Object, e As EventArgs) Handles b4.Click
        ja2cblev1(b4, b1)
        ja2cblev1(b4, b5)
        ja2cblev1(b4, b7)
        ja2cfnLev1()
    End Sub
    Private Sub b5_Click(sender As Object, e As EventArgs) Handles b5.Click
        ja2cblev1(b5, b2)
        ja2cblev1(b5, b4)
        ja2cblev1(b5, b6)
        ja2cblev1(b5, b8)
        ja2cfnLev1()
    End Sub
    Private Sub b6_Click(sender As Object, e As EventArgs) Handles b6.Click
        ja2cblev1(b6, b3)
        ja2cblev1(b6, b5)
        ja2cblev1(b6, b9)
        ja2cfnLev1()
    End Sub
    Private Sub b7_Click(sender As Object, e As EventArgs) Handles b7.Click
        ja2cblev1(b7, b4)
        ja2cblev1(b7, b8)
        ja2cfnLev1()
    End Sub
    Private Sub b8_Click(sender As Object, e As EventArgs) Handles b8.Click
        ja2cblev1(b8, b7)
        ja2cblev1(b8, b5)
        ja2cblev1(b8, b9)
        ja2cfnLev1()
    End Sub
    Private Sub b9_Click(sender As Object, e As EventArgs) Handles b9.Click
        ja2cblev1(b9, b6)
        ja2cblev1(b9, b8)
        ja2cfnLev1()
    End Sub

    Private Sub FLev1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ja2crLev1()
        ' Starting with "Show Helper" means the first toggle takes the Else branch and shows the
        ' panel.
        ShowHelperToolStripMenuItem.Text = "Show Helper"
        Panel1.Visible = False

    End Sub

    Private Sub RandomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RandomToolStripMenuItem.Click
        ja2crLev1()
    End Sub
    Private Sub ShowHelperToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowHelperToolStripMenuItem.Click
        ' Both branches load a fresh image from file, so the previous one is disposed first. It is
        ' Nothing before the first toggle.
        If Panel1.BackgroundImage IsNot Nothing Then Panel1.BackgroundImage.Dispose()

        ' The caption stores whether the helper is currently visible.
        If ShowHelperToolStripMenuItem.Text = "Hide Helper" Then
            Panel1.BackgroundImage = Image.FromFile("images/jerichoactors2/Level2/jerichoactors2.png")
            ShowHelperToolStripMenuItem.Text = "Show Helper"
            Panel1.Visible = False
        Else
            Panel1.BackgroundImage = Image.FromFile("images/jerichoactors2/Level2/jerichoactors2.png")
            ShowHelperToolStripMenuItem.Text = "Hide Helper"
            Panel1.Visible = True
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Hides this form rather than closing it, so its grid state stays in the instance.
        My.Forms.frmabout.Show()
        Me.Hide()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
End Class
