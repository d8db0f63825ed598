''' <summary>
''' Sixteen buttons, b1 to b16, form a 4-by-4 board numbered row by row. Each button's click handler
''' passes the clicked button, paired with each of its orthogonal neighbours, to
''' MjerichoRallyPointL3.jrp3cblev2, and then calls jrp3fnLev2 once. The board is set up through
''' jrp3rLev2, both when the form loads and from the Random menu item. A menu item shows or hides a
''' helper panel, and its caption is the only record of whether the panel is shown. The form keeps
''' no fields of its own and only routes events to MjerichoRallyPointL3.
''' </summary>
Public Class JerichoRallyPointL3
    Private Sub b1_Click(sender As System.Object, e As System.EventArgs) Handles b1.Click
        ' b1 is the top-left corner, so it has only two neighbours: b2 to its right and b5 below.
        ' In every handler, the clicked button is always the first argument.
        MjerichoRallyPointL3.jrp3cblev2(b1, b2)
        MjerichoRallyPointL3.jrp3cblev2(b1, b5)
        ' This runs once, after every neighbour pair of this click has been passed, and never
        ' between pairs.
        MjerichoRallyPointL3.jrp3fnLev2()
    End Sub
    Private Sub b2_Click(sender As System.Object, e As System.EventArgs) Handles b2.Click
        MjerichoRallyPointL3.jrp3cblev2(b2, b1)
        MjerichoRallyPointL3.jrp3cblev2(b2, b3)
        MjerichoRallyPointL3.jrp3cblev2(b2, b6)
        MjerichoRallyPointL3.jrp3fnLev2()
    End Sub
    Private Sub b3_Click(sender As System.Object, e As System.EventArgs) Handles b3.Click
        MjerichoRallyPointL3.jrp3cblev2(b3, b2)
        MjerichoRallyPointL3.jrp3cblev2(b3, b4)
        MjerichoRallyPointL3.jrp3cblev2(b3, b7)
        MjerichoRallyPointL3.jrp3fnLev2()
    End Sub
    Private Sub b4_Click(sender As System.Object, e As System.EventArgs) Handles b4.Click
        ' b4 is the top-right corner. For button n, n+1 would be b5, which starts the next row, so
        ' only b3 and b8 are paired here.
        MjerichoRallyPointL3.jrp3cblev2(b4, b3)
        MjerichoRallyPointL3.jrp3cblev2(b4, b8)
        MjerichoRallyPointL3.jrp3fnLev2()
    End Sub
    Private Sub b5_Click(sender As System.Object, e As System.EventArgs) Handles b5.Click
        MjerichoRallyPointL3.jrp3cblev2(b5, b1)
        MjerichoRallyPointL3.jrp3cblev2(b5, b9)
        MjerichoRallyPointL3.jrp3cblev2(b5, b6)
        MjerichoRallyPointL3.jrp3fnLev2()
    End Sub
    Private Sub b6_Click(sender As System.Object, e As System.EventArgs) Handles b6.Click
        ' b6 sits in row 2, column 2, so it has all four neighbours. The rule is that button n
        ' pairs with n-4, n-1, n+1 and n+4 when they stay on the board and n±1 stays on the same
        ' row, which gives b2, b5, b7 and b10 here.
        MjerichoRallyPointL3.jrp3cblev2(b6, b2)
        MjerichoRallyPointL3.jrp3cblev2(b6, b5)
        MjerichoRallyPointL3.jrp3cblev2(b6, b7)
        MjerichoRallyPointL3.jrp3cblev2(b6, b10)
        MjerichoRallyPointL3.jrp3fnLev2()
    End Sub
    Private Sub b7_Click(sender As System.Object, e As System.EventArgs) Handles b7.Click
        MjerichoRallyPointL3.jrp3cblev2(b7, b3)
        MjerichoRallyPointL3.jrp3cblev2(b7, b6)
        MjerichoRallyPointL3.jrp3cblev2(b7, b8)
        MjerichoRallyPointL3.jrp3cblev2(b7, b11)
        MjerichoRallyPointL3.jrp3fnLev2()
    End Sub
    Private Sub b8_Click(sender As System.Object, e As System.EventArgs) Handles b8.Click
        MjerichoRallyPointL3.jrp3cblev2(b8, b4)
        MjerichoRallyPointL3.jrp3cblev2(b8, b7)
        MjerichoRallyPointL3.jrp3cblev2(b8, b12)
        MjerichoRallyPointL3.jrp3fnLev2()
    End Sub
    Private Sub b9_Click(sender As System.Object, e As System.EventArgs) Handles b9.Click
        MjerichoRallyPointL3.jrp3cblev2(b9, b5)
        MjerichoRallyPointL3.jrp3cblev2(b9, b10)
        MjerichoRallyPointL3.jrp3cblev2(b9, b13)
        MjerichoRallyPointL3.jrp3fnLev2()
    End Sub
    Private Sub b10_Click(sender As System.Object, e As System.EventArgs) Handles b10.Click
        MjerichoRallyPointL3.jrp3cblev2(b10, b6)
        MjerichoRallyPointL3.jrp3cblev2(b10, b9)
        MjerichoRallyPointL3.jrp3cblev2(b10, b14)
        MjerichoRallyPointL3.jrp3cblev2(b10, b11)
        MjerichoRallyPointL3.jrp3fnLev2()
    End Sub
    Private Sub b11_Click(sender As System.Object, e As System.EventArgs) Handles b11.Click
        MjerichoRallyPointL3.jrp3cblev2(b11, b7)
        MjerichoRallyPointL3.jrp3cblev2(b11, b10)
        MjerichoRallyPointL3.jrp3cblev2(b11, b12)
        MjerichoRallyPointL3.jrp3cblev2(b11, b15)
        MjerichoRallyPointL3.jrp3fnLev2()
    End Sub
    Private Sub b12_Click(sender As System.Object, e As System.EventArgs) Handles b12.Click
        MjerichoRallyPointL3.jrp3cblev2(b12, b8)
        MjerichoRallyPointL3.jrp3cblev2(b12, b11)
        MjerichoRallyPointL3.jrp3cblev2(b12, b16)
        MjerichoRallyPointL3.jrp3fnLev2()
    End Sub
    Private Sub b13_Click(sender As System.Object, e As System.EventArgs) Handles b13.Click
        ' b13 is the bottom-left corner. n-1 = b12 is on the row above and n+4 = b17 is off the
        ' board, which leaves only b9 and b14.
        MjerichoRallyPointL3.jrp3cblev2(b13, b9)
        MjerichoRallyPointL3.jrp3cblev2(b13, b14)
        MjerichoRallyPointL3.jrp3fnLev2()
    End Sub
    Private Sub b14_Click(sender As System.Object, e As System.EventArgs) Handles b14.Click
        MjerichoRallyPointL3.jrp3cblev2(b14, b10)
        MjerichoRallyPointL3.jrp3cblev2(b14, b13)
        MjerichoRallyPointL3.jrp3cblev2(b14, b15)
        MjerichoRallyPointL3.jrp3fnLev2()
    End Sub
    Private Sub b15_Click(sender As System.Object, e As System.EventArgs) Handles b15.Click
        MjerichoRallyPointL3.jrp3cblev2(b15, b11)
        MjerichoRallyPointL3.jrp3cblev2(b15, b14)
        MjerichoRallyPointL3.jrp3cblev2(b15, b16)
        MjerichoRallyPointL3.jrp3fnLev2()
    End Sub
    Private Sub b16_Click(sender As System.Object, e As System.EventArgs) Handles b16.Click
        MjerichoRallyPointL3.jrp3cblev2(b16, b12)
        MjerichoRallyPointL3.jrp3cblev2(b16, b15)
        MjerichoRallyPointL3.jrp3fnLev2()
    End Sub
    Private Sub FLev2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The board is set up before the form is first shown. The caption and the hidden panel
        ' that follow start the helper in its hidden state, which is what the caption check in
        ' ShowHelperToolStripMenuItem_Click expects.
        MjerichoRallyPointL3.jrp3rLev2()
        ShowHelperToolStripMenuItem.Text = "Show Helper"
        Panel1.Visible = False
    End Sub
    Private Sub RandomToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RandomToolStripMenuItem.Click
        ' This reruns the same setup routine that Load uses.
        MjerichoRallyPointL3.jrp3rLev2()
    End Sub
    Private Sub ShowHelperToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ShowHelperToolStripMenuItem.Click
        ' The previous image is released on every toggle, because Image.FromFile keeps the file
        ' open until the image is disposed and each branch below loads a fresh copy.
        If Panel1.BackgroundImage IsNot Nothing Then Panel1.BackgroundImage.Dispose()
        ' The caption reads "Hide Helper" only while the panel is visible, so this branch hides
        ' it. Both branches load the same image, through a path relative to the working directory.
        If ShowHelperToolStripMenuItem.Text = "Hide Helper" Then
            Panel1.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level3/jerichorallypoint.png")
            ShowHelperToolStripMenuItem.Text = "Show Helper"
            Panel1.Visible = False
        Else
            Panel1.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level3/jerichorallypoint.png")
            ShowHelperToolStripMenuItem.Text = "Hide Helper"
            Panel1.Visible = True
        End If
    End Sub
    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)

        ' This form is hidden rather than closed, so its board and helper state remain.
        frmabout.Show()
        Me.Hide()
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Whether closing this form ends the application depends on the project's shutdown mode.
        Me.Close()
    End Sub
End Class
