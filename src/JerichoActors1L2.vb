'This form is not dynamic as the button layout will static. 

Public Class JerichoActors1L2

    ''' <summary>
    ''' Each button handler passes the clicked button with each of its neighbours to ja12cblev1,
    ''' then calls ja12cfnLev1 once after all pairs. The pairings treat b1 to b9 as a 3x3 grid
    ''' numbered row by row, so b1 in a corner has only two partners, b2 and b4.
    ''' </summary>
    Private Sub b1_Click(sender As Object, e As EventArgs) Handles b1.Click
        ja12cblev1(b1, b2)
        ja12cblev1(b1, b4)
        ja12cfnLev1()
    End Sub

    Private Sub b2_Click(sender As Object, e As EventArgs) Handles b2.Click
        ja12cblev1(b2, b1)
        ja12cblev1(b2, b3)
        ja12cblev1(b2, b5)
        ja12cfnLev1()
    End Sub

    Private Sub b3_Click(sender As Object, e As EventArgs) Handles b3.Click
        ja12cblev1(b3, b2)
        ja12cblev1(b3, b6)
        ja12cfnLev1()
    End Sub

    Private Sub b4_Click(sender As Object, e As EventArgs) Handles b4.Click
        ja12cblev1(b4, b1)
        ja12cblev1(b4, b5)
        ja12cblev1(b4, b7)
        ja12cfnLev1()
    End Sub

    ''' <summary>
    ''' b5 is the centre of the grid, so it is the only button paired with four others: b2, b4, b6
    ''' and b8.
    ''' </summary>
    Private Sub b5_Click(sender As Object, e As EventArgs) Handles b5.Click
        ja12cblev1(b5, b2)
        ja12cblev1(b5, b4)
        ja12cblev1(b5, b6)
        ja12cblev1(b5, b8)
        ja12cfnLev1()
    End Sub

    Private Sub b6_Click(sender As Object, e As EventArgs) Handles b6.Click
        ja12cblev1(b6, b3)
        ja12cblev1(b6, b5)
        ja12cblev1(b6, b9)
        ja12cfnLev1()
    End Sub

    Private Sub b7_Click(sender As Object, e As EventArgs) Handles b7.Click
        ja12cblev1(b7, b4)
        ja12cblev1(b7, b8)
        ja12cfnLev1()
    End Sub

    Private Sub b8_Click(sender As Object, e As EventArgs) Handles b8.Click
        ja12cblev1(b8, b7)
        ja12cblev1(b8, b5)
        ja12cblev1(b8, b9)
        ja12cfnLev1()
    End Sub

    Private Sub b9_Click(sender As Object, e As EventArgs) Handles b9.Click
        ja12cblev1(b9, b6)
        ja12cblev1(b9, b8)
        ja12cfnLev1()
    End Sub

    ''' <summary>
    ''' The form starts with ja12crLev1 and with the helper panel hidden. The menu text is set to
    ''' "Show Helper" so that the first click on that item takes the showing branch.
    ''' </summary>
    Private Sub FLev1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ja12crLev1()

        ShowHelperToolStripMenuItem.Text = "Show Helper"
        Panel1.Visible = False

    End Sub

    Private Sub RandomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RandomToolStripMenuItem.Click
        ja12crLev1()
    End Sub

    Private Sub ShowHelperToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowHelperToolStripMenuItem.Click
        ' The previous image is disposed before either branch loads a new one from the same
        ' relative path, so repeated toggling releases each loaded image. The path is resolved
        ' against the current working directory.
        If Panel1.BackgroundImage IsNot Nothing Then Panel1.BackgroundImage.Dispose()
        ' The menu text doubles as the panel's shown or hidden state.
        If ShowHelperToolStripMenuItem.Text = "Hide Helper" Then
            Panel1.BackgroundImage = Image.FromFile("images/jerichoactors1/Level2/jerichoactors1.png")
            ShowHelperToolStripMenuItem.Text = "Show Helper"
            Panel1.Visible = False
        Else
            Panel1.BackgroundImage = Image.FromFile("images/jerichoactors1/Level2/jerichoactors1.png")
            ShowHelperToolStripMenuItem.Text = "Hide Helper"
            Panel1.Visible = True
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' The form is hidden rather than closed, so it keeps its state.
        frmabout.Show()
        Me.Hide()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
End Class
