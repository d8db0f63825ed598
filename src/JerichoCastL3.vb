''' <summary>
''' Runs a 4-by-4 board of sixteen buttons, numbered b1 to b16 row by row. Clicking a button passes
''' it to jc3cblev2 once for each button directly above, below, left or right of it, then calls
''' jc3fnLev2. jc3rLev2 runs when the form loads and again from the Random menu item. Another menu
''' item toggles a panel that shows a helper image, and its caption tracks whether the panel is
''' visible.
''' </summary>
Public Class JerichoCastL3

    Private Sub b1_Click(sender As System.Object, e As System.EventArgs) Handles b1.Click
        ' The clicked button is always the first argument. b1 is a corner, so it has only two
        ' neighbours; edge buttons like b2 get three pairs and inner buttons get four.
        jc3cblev2(b1, b2)
        jc3cblev2(b1, b5)
        ' jc3fnLev2 is called only after every neighbour pair for this click has been passed on.
        jc3fnLev2()
    End Sub

    Private Sub b2_Click(sender As System.Object, e As System.EventArgs) Handles b2.Click
        jc3cblev2(b2, b1)
        jc3cblev2(b2, b3)
        jc3cblev2(b2, b6)
        jc3fnLev2()
    End Sub

    Private Sub b3_Click(sender As System.Object, e As System.EventArgs) Handles b3.Click
        jc3cblev2(b3, b2)
        jc3cblev2(b3, b4)
        jc3cblev2(b3, b7)
        jc3fnLev2()
    End Sub
    Private Sub b4_Click(sender As System.Object, e As System.EventArgs) Handles b4.Click
        jc3cblev2(b4, b3)
        jc3cblev2(b4, b8)
        jc3fnLev2()
    End Sub
   
    Private Sub b5_Click(sender As System.Object, e As System.EventArgs) Handles b5.Click
        jc3cblev2(b5, b1)
        jc3cblev2(b5, b9)
        jc3cblev2(b5, b6)
        jc3fnLev2()
    End Sub
    Private Sub b6_Click(sender As System.Object, e As System.EventArgs) Handles b6.Click
        ' b6 sits at row 2, column 2, so its neighbours are b2 above, b5 to the left, b7 to the
        ' right and b10 below.
        jc3cblev2(b6, b2)
        jc3cblev2(b6, b5)
        jc3cblev2(b6, b7)
        jc3cblev2(b6, b10)
        jc3fnLev2()
    End Sub
    Private Sub b7_Click(sender As System.Object, e As System.EventArgs) Handles b7.Click
        jc3cblev2(b7, b3)
        jc3cblev2(b7, b6)
        jc3cblev2(b7, b8)
        jc3cblev2(b7, b11)
        jc3fnLev2()
    End Sub
    Private Sub b8_Click(sender As System.Object, e As System.EventArgs) Handles b8.Click
        jc3cblev2(b8, b4)
        jc3cblev2(b8, b7)
        jc3cblev2(b8, b12)
        jc3fnLev2()
    End Sub
    Private Sub b9_Click(sender As System.Object, e As System.EventArgs) Handles b9.Click
        jc3cblev2(b9, b5)
        jc3cblev2(b9, b10)
        jc3cblev2(b9, b13)
        jc3fnLev2()
    End Sub
    Private Sub b10_Click(sender As System.Object, e As System.EventArgs) Handles b10.Click
        jc3cblev2(b10, b6)
        jc3cblev2(b10, b9)
        jc3cblev2(b10, b14)
        jc3cblev2(b10, b11)
        jc3fnLev2()
    End Sub
    Private Sub b11_Click(sender As System.Object, e As System.EventArgs) Handles b11.Click
        jc3cblev2(b11, b7)
        jc3cblev2(b11, b10)
        jc3cblev2(b11, b12)
        jc3cblev2(b11, b15)
        jc3fnLev2()
    End Sub
    Private Sub b12_Click(sender As System.Object, e As System.EventArgs) Handles b12.Click
        jc3cblev2(b12, b8)
        jc3cblev2(b12, b11)
        jc3cblev2(b12, b16)
        jc3fnLev2()
    End Sub
    Private Sub b13_Click(sender As System.Object, e As System.EventArgs) Handles b13.Click
        jc3cblev2(b13, b9)
        jc3cblev2(b13, b14)
        jc3fnLev2()
    End Sub
    Private Sub b14_Click(sender As System.Object, e As System.EventArgs) Handles b14.Click
        jc3cblev2(b14, b10)
        jc3cblev2(b14, b13)
        jc3cblev2(b14, b15)
        jc3fnLev2()
    End Sub
    Private Sub b15_Click(sender As System.Object, e As System.EventArgs) Handles b15.Click
        jc3cblev2(b15, b11)
        jc3cblev2(b15, b14)
        jc3cblev2(b15, b16)
        jc3fnLev2()
    End Sub
    Private Sub b16_Click(sender As System.Object, e As System.EventArgs) Handles b16.Click
        jc3cblev2(b16, b12)
        jc3cblev2(b16, b15)
        jc3fnLev2()
    End Sub
    Private Sub FLev2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Runs the same routine as the Random menu item. The caption and hidden panel set next
        ' must agree, because the helper toggle decides what to do by comparing the caption text.
        jc3rLev2()
        ShowHelperToolStripMenuItem.Text = "Show Helper"
        Panel1.Visible = False
    End Sub
    Private Sub RandomToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RandomToolStripMenuItem.Click
        jc3rLev2()
    End Sub

    Private Sub ShowHelperToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ShowHelperToolStripMenuItem.Click
        ' Image.FromFile keeps the file open until the image is disposed, so the previous image is
        ' released before either branch loads the same file again.
        If Panel1.BackgroundImage IsNot Nothing Then Panel1.BackgroundImage.Dispose()
        ' "Hide Helper" means the panel is currently showing, so this branch hides it and flips
        ' the caption back.
        If ShowHelperToolStripMenuItem.Text = "Hide Helper" Then
            ' The relative path resolves against the process's current directory, not the
            ' executable's folder.
            Panel1.BackgroundImage = Image.FromFile("images/jerichocast/Level3/jerichocast.png")
            ShowHelperToolStripMenuItem.Text = "Show Helper"
            Panel1.Visible = False
        Else
            Panel1.BackgroundImage = Image.FromFile("images/jerichocast/Level3/jerichocast.png")
            ShowHelperToolStripMenuItem.Text = "Hide Helper"
            Panel1.Visible = True
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        My.Forms.frmabout.Show()
        ' Hides rather than closes this form, so it stays loaded while the about form is shown.
        Me.Hide()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Me.Close()
    End Sub

End Class
