''' <summary>
''' Sixteen buttons, b1 to b16, form a 4x4 grid numbered row by row. Clicking a button passes
''' MjerichoMainL3.jm3cblev2 the clicked button paired with each of its up, down, left and right
''' neighbours, then calls MjerichoMainL3.jm3fnLev2 once. The form itself keeps no grid state; it
''' only encodes which buttons are adjacent and leaves the rest to the module. Loading the form and
''' the Random menu item both call MjerichoMainL3.jm3rLev2. A helper panel is toggled from the menu,
''' and the menu item's text is what records whether that panel is currently shown.
''' </summary>
Public Class JerichoMainL3
    ''' <summary>
    ''' Button k sits in row (k-1)\4 and column (k-1) Mod 4, so b1 at row 0, column 0 has only b2 to
    ''' its right and b5 below; edge buttons get three pair calls and corners two.
    ''' </summary>
    Private Sub b1_Click(sender As System.Object, e As System.EventArgs) Handles b1.Click
        MjerichoMainL3.jm3cblev2(b1, b2)
        MjerichoMainL3.jm3cblev2(b1, b5)
        ' jm3fnLev2 runs only after every pair call for this click, so it sees all neighbours
        ' already passed to jm3cblev2.
        MjerichoMainL3.jm3fnLev2()
    End Sub
    Private Sub b2_Click(sender As System.Object, e As System.EventArgs) Handles b2.Click
        MjerichoMainL3.jm3cblev2(b2, b1)
        MjerichoMainL3.jm3cblev2(b2, b3)
        MjerichoMainL3.jm3cblev2(b2, b6)
        MjerichoMainL3.jm3fnLev2()
    End Sub
    Private Sub b3_Click(sender As System.Object, e As System.EventArgs) Handles b3.Click
        MjerichoMainL3.jm3cblev2(b3, b2)
        MjerichoMainL3.jm3cblev2(b3, b4)
        MjerichoMainL3.jm3cblev2(b3, b7)
        MjerichoMainL3.jm3fnLev2()
    End Sub
    Private Sub b4_Click(sender As System.Object, e As System.EventArgs) Handles b4.Click
        MjerichoMainL3.jm3cblev2(b4, b3)
        MjerichoMainL3.jm3cblev2(b4, b8)
        MjerichoMainL3.jm3fnLev2()
    End Sub
    Private Sub b5_Click(sender As System.Object, e As System.EventArgs) Handles b5.Click
        MjerichoMainL3.jm3cblev2(b5, b1)
        MjerichoMainL3.jm3cblev2(b5, b9)
        MjerichoMainL3.jm3cblev2(b5, b6)
        MjerichoMainL3.jm3fnLev2()
    End Sub
    ''' <summary>
    ''' b6 is an interior button at row 1, column 1, so it pairs with b2 above, b10 below, b5 to the
    ''' left and b7 to the right.
    ''' </summary>
    Private Sub b6_Click(sender As System.Object, e As System.EventArgs) Handles b6.Click
        MjerichoMainL3.jm3cblev2(b6, b2)
        MjerichoMainL3.jm3cblev2(b6, b5)
        MjerichoMainL3.jm3cblev2(b6, b7)
        MjerichoMainL3.jm3cblev2(b6, b10)
        MjerichoMainL3.jm3fnLev2()
    End Sub
    Private Sub b7_Click(sender As System.Object, e As System.EventArgs) Handles b7.Click
        MjerichoMainL3.jm3cblev2(b7, b3)
        MjerichoMainL3.jm3cblev2(b7, b6)
        MjerichoMainL3.jm3cblev2(b7, b8)
        MjerichoMainL3.jm3cblev2(b7, b11)
        MjerichoMainL3.jm3fnLev2()
    End Sub
    Private Sub b8_Click(sender As System.Object, e As System.EventArgs) Handles b8.Click
        MjerichoMainL3.jm3cblev2(b8, b4)
        MjerichoMainL3.jm3cblev2(b8, b7)
        MjerichoMainL3.jm3cblev2(b8, b12)
        MjerichoMainL3.jm3fnLev2()
    End Sub
    Private Sub b9_Click(sender As System.Object, e As System.EventArgs) Handles b9.Click
        MjerichoMainL3.jm3cblev2(b9, b5)
        MjerichoMainL3.jm3cblev2(b9, b10)
        MjerichoMainL3.jm3cblev2(b9, b13)
        MjerichoMainL3.jm3fnLev2()
    End Sub
    Private Sub b10_Click(sender As System.Object, e As System.EventArgs) Handles b10.Click
        MjerichoMainL3.jm3cblev2(b10, b6)
        MjerichoMainL3.jm3cblev2(b10, b9)
        MjerichoMainL3.jm3cblev2(b10, b14)
        MjerichoMainL3.jm3cblev2(b10, b11)
        MjerichoMainL3.jm3fnLev2()
    End Sub
    Private Sub b11_Click(sender As System.Object, e As System.EventArgs) Handles b11.Click
        MjerichoMainL3.jm3cblev2(b11, b7)
        MjerichoMainL3.jm3cblev2(b11, b10)
        MjerichoMainL3.jm3cblev2(b11, b12)
        MjerichoMainL3.jm3cblev2(b11, b15)
        MjerichoMainL3.jm3fnLev2()
    End Sub
    Private Sub b12_Click(sender As System.Object, e As System.EventArgs) Handles b12.Click
        MjerichoMainL3.jm3cblev2(b12, b8)
        MjerichoMainL3.jm3cblev2(b12, b11)
        MjerichoMainL3.jm3cblev2(b12, b16)
        MjerichoMainL3.jm3fnLev2()
    End Sub
    Private Sub b13_Click(sender As System.Object, e As System.EventArgs) Handles b13.Click
        MjerichoMainL3.jm3cblev2(b13, b9)
        MjerichoMainL3.jm3cblev2(b13, b14)
        MjerichoMainL3.jm3fnLev2()
    End Sub
    Private Sub b14_Click(sender As System.Object, e As System.EventArgs) Handles b14.Click
        MjerichoMainL3.jm3cblev2(b14, b10)
        MjerichoMainL3.jm3cblev2(b14, b13)
        MjerichoMainL3.jm3cblev2(b14, b15)
        MjerichoMainL3.jm3fnLev2()
    End Sub
    Private Sub b15_Click(sender As System.Object, e As System.EventArgs) Handles b15.Click
        MjerichoMainL3.jm3cblev2(b15, b11)
        MjerichoMainL3.jm3cblev2(b15, b14)
        MjerichoMainL3.jm3cblev2(b15, b16)
        MjerichoMainL3.jm3fnLev2()
    End Sub
    Private Sub b16_Click(sender As System.Object, e As System.EventArgs) Handles b16.Click
        MjerichoMainL3.jm3cblev2(b16, b12)
        MjerichoMainL3.jm3cblev2(b16, b15)
        ' b16 is the bottom-right corner, so it has only b12 above and b15 to the left.
        MjerichoMainL3.jm3fnLev2()
    End Sub
    Private Sub FLev2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' This is the same call the Random menu item makes, here run as the form loads.
        MjerichoMainL3.jm3rLev2()
        ' The text starts as "Show Helper" with the panel hidden, and the toggle handler depends
        ' on text and visibility staying in step.
        ShowHelperToolStripMenuItem.Text = "Show Helper"
        Panel1.Visible = False
    End Sub
    Private Sub RandomToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RandomToolStripMenuItem.Click
        MjerichoMainL3.jm3rLev2()
    End Sub
    Private Sub ShowHelperToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ShowHelperToolStripMenuItem.Click
        ' Image.FromFile keeps its file open until the Image is disposed, so the previous image is
        ' released before a new one replaces it on each toggle.
        If Panel1.BackgroundImage IsNot Nothing Then Panel1.BackgroundImage.Dispose()
        If ShowHelperToolStripMenuItem.Text = "Hide Helper" Then
            ' Both branches load the same relative path, which resolves against the current
            ' working directory, and Image.FromFile throws if that file is not found.
            Panel1.BackgroundImage = Image.FromFile("images/jerichomain/Level3/jerichomain.png")
            ShowHelperToolStripMenuItem.Text = "Show Helper"
            Panel1.Visible = False
        Else
            Panel1.BackgroundImage = Image.FromFile("images/jerichomain/Level3/jerichomain.png")
            ShowHelperToolStripMenuItem.Text = "Hide Helper"
            Panel1.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' The form is hidden rather than closed, so it and its buttons remain in memory while frmabout
    ''' is open.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        frmabout.Show()
        Me.Hide()
    End Sub
    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        ' Unlike the About handler's Hide, Close ends this form's lifetime.
        Me.Close()
    End Sub
End Class
