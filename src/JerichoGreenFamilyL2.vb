''' <summary>
''' Runs a nine-button board: each button's handler passes itself, paired with every button beside
''' it in a 3-by-3 layout read b1 to b9 row by row, to cblev1, then calls fnLev1 once. rLev1 runs on
''' load and again from the Random menu item. A menu item shows or hides Panel1 with a helper image,
''' and its own caption is the only record of which state it is in.
''' </summary>
Public Class JerichoGreenFamilyL2

    Private Sub b1_Click(sender As Object, e As EventArgs) Handles b1.Click
        ' Corner buttons have two neighbours, edge buttons three and the centre four; fnLev1 runs
        ' only after every pair for this click has been passed.
        cblev1(b1, b2) : cblev1(b1, b4)
        fnLev1()
    End Sub

    Private Sub b2_Click(sender As Object, e As EventArgs) Handles b2.Click
        cblev1(b2, b1) : cblev1(b2, b3) : cblev1(b2, b5)
        fnLev1()
    End Sub

    Private Sub b3_Click(sender As Object, e As EventArgs) Handles b3.Click
        cblev1(b3, b2) : cblev1(b3, b6)
        fnLev1()
    End Sub

    Private Sub b4_Click(sender As Object, e As EventArgs) Handles b4.Click
        cblev1(b4, b1) : cblev1(b4, b5) : cblev1(b4, b7)
        fnLev1()
    End Sub

    Private Sub b5_Click(sender As Object, e As EventArgs) Handles b5.Click
        cblev1(b5, b2) : cblev1(b5, b4) : cblev1(b5, b6) : cblev1(b5, b8)
        fnLev1()
    End Sub

    Private Sub b6_Click(sender As Object, e As EventArgs) Handles b6.Click
        cblev1(b6, b3) : cblev1(b6, b5) : cblev1(b6, b9)
        fnLev1()
    End Sub

    Private Sub b7_Click(sender As Object, e As EventArgs) Handles b7.Click
        cblev1(b7, b4) : cblev1(b7, b8)
        fnLev1()
    End Sub

    Private Sub b8_Click(sender As Object, e As EventArgs) Handles b8.Click
        cblev1(b8, b7) : cblev1(b8, b5) : cblev1(b8, b9)
        fnLev1()
    End Sub

    Private Sub b9_Click(sender As Object, e As EventArgs) Handles b9.Click
        cblev1(b9, b6) : cblev1(b9, b8)
        fnLev1()
    End Sub

    Private Sub FLev1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        rLev1()
        ' The caption has to start as "Show Helper" with the panel hidden, because the toggle
        ' reads the caption to choose its next state.
        ShowHelperToolStripMenuItem.Text = "Show Helper"
        Panel1.Visible = False
    End Sub

    Private Sub RandomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RandomToolStripMenuItem.Click
        rLev1()
    End Sub

    Private Sub ShowHelperToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowHelperToolStripMenuItem.Click
        ' Both branches load the file again, so the bitmap from the previous click is released
        ' first.
        If Panel1.BackgroundImage IsNot Nothing Then Panel1.BackgroundImage.Dispose()
        ' Example: after load the caption reads "Show Helper", so the first click takes the Else
        ' branch, shows the panel and sets "Hide Helper".
        If ShowHelperToolStripMenuItem.Text = "Hide Helper" Then
            Panel1.BackgroundImage = Image.FromFile("images/jerichogreen/Level2/jerichogreen.png")
            ShowHelperToolStripMenuItem.Text = "Show Helper"
            Panel1.Visible = False
        Else
            Panel1.BackgroundImage = Image.FromFile("images/jerichogreen/Level2/jerichogreen.png")
            ShowHelperToolStripMenuItem.Text = "Hide Helper"
            Panel1.Visible = True
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs)
        frmabout.Show()
        Me.Hide()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
End Class
