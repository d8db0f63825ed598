Public Class JerichoStatesL1
    Private Sub b1_Click(sender As Object, e As EventArgs) Handles b1.Click

        ' b1 slides into whichever of its neighbours b2 and b3 is the gap. The other handlers
        ' follow the same pattern.
        js1cblev1(b1, b2)
        js1cblev1(b1, b3)

        js1fnLev1()

    End Sub
    Private Sub b2_Click(sender As Object, e As EventArgs) Handles b2.Click

        js1cblev1(b2, b1)
        js1cblev1(b2, b4)

        js1fnLev1()

    End Sub
    Private Sub b3_Click(sender As Object, e As EventArgs) Handles b3.Click

        js1cblev1(b3, b1)
        js1cblev1(b3, b4)

        js1fnLev1()

    End Sub
    Private Sub b4_Click(sender As Object, e As EventArgs) Handles b4.Click

        js1cblev1(b4, b2)
        js1cblev1(b4, b3)

        js1fnLev1()

    End Sub

    Private Sub JerichoStatesL1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Shuffles the tiles; the helper panel starts hidden.
        js1rLev1()

        ShowHelperToolStripMenuItem.Text = "Show Helper"
        Panel1.Visible = False

    End Sub

    Private Sub ShowHelperToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowHelperToolStripMenuItem.Click
        If Panel1.BackgroundImage IsNot Nothing Then Panel1.BackgroundImage.Dispose()
        ' The menu text is the only record of whether the helper is shown.
        If Me.ShowHelperToolStripMenuItem.Text = "Hide Helper" Then
            ' The path is relative to the working directory; FromFile throws if the file is
            ' missing.
            Panel1.BackgroundImage = System.Drawing.Image.FromFile("images/jerichomain/level1/jerichomain.png")
            Me.ShowHelperToolStripMenuItem.Text = "Show Helper"
            Panel1.Visible = False
        Else
            Panel1.BackgroundImage = System.Drawing.Image.FromFile("images/jerichomain/level1/jerichomain.png")
            Me.ShowHelperToolStripMenuItem.Text = "Hide Helper"
            Panel1.Visible = True
        End If
    End Sub

    Private Sub RandomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RandomToolStripMenuItem.Click
        js1rLev1()
    End Sub
End Class
