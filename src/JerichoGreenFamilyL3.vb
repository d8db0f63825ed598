''' <summary>
''' Runs a 16-button grid game whose buttons b1 to b16 form a 4x4 board, numbered row by row. Each
''' button's click handler passes the clicked button with each of its up, down, left and right
''' neighbours to jg3cblev2, then calls jg3fnLev2 once. Loading the form and the Random menu item
''' both call jg3rLev2. A helper panel is shown or hidden from a menu item whose text holds the
''' toggle state.
''' </summary>
Public Class JerichoGreenFamilyL3

    ''' <summary>
    ''' The clicked button is always the first argument. Corner buttons such as b1 have two
    ''' neighbours, edge buttons have three and inner buttons have four.
    ''' </summary>
    Private Sub b1_Click(sender As Object, e As EventArgs) Handles b1.Click
        jg3cblev2(b1, b2)
        jg3cblev2(b1, b5)
        ' jg3fnLev2 runs only after every pair call, so it sees the board after the whole move.
        jg3fnLev2()

    End Sub

    Private Sub b2_Click(sender As Object, e As EventArgs) Handles b2.Click
        jg3cblev2(b2, b1)
        jg3cblev2(b2, b3)
        jg3cblev2(b2, b6)

        jg3fnLev2()
    End Sub

    Private Sub b3_Click(sender As Object, e As EventArgs) Handles b3.Click
        jg3cblev2(b3, b2)
        jg3cblev2(b3, b4)
        jg3cblev2(b3, b7)
        jg3fnLev2()
    End Sub

    Private Sub b4_Click(sender As Object, e As EventArgs) Handles b4.Click
        jg3cblev2(b4, b3)
        jg3cblev2(b4, b8)
        jg3fnLev2()
    End Sub

    Private Sub b5_Click(sender As Object, e As EventArgs) Handles b5.Click
        jg3cblev2(b5, b1)
        jg3cblev2(b5, b9)
        jg3cblev2(b5, b6)
        jg3fnLev2()
    End Sub

    ''' <summary>
    ''' Example of an inner cell: b6 is in row 2, column 2, so its neighbours are b2 and b10 (minus
    ''' and plus 4) and b5 and b7 (minus and plus 1).
    ''' </summary>
    Private Sub b6_Click(sender As Object, e As EventArgs) Handles b6.Click
        jg3cblev2(b6, b2)
        jg3cblev2(b6, b5)
        jg3cblev2(b6, b7)
        jg3cblev2(b6, b10)
        jg3fnLev2()
    End Sub

    Private Sub b7_Click(sender As Object, e As EventArgs) Handles b7.Click
        jg3cblev2(b7, b3)
        jg3cblev2(b7, b6)
        jg3cblev2(b7, b8)
        jg3cblev2(b7, b11)
        jg3fnLev2()

    End Sub

    Private Sub b8_Click(sender As Object, e As EventArgs) Handles b8.Click
        jg3cblev2(b8, b4)
        jg3cblev2(b8, b7)
        jg3cblev2(b8, b12)
        jg3fnLev2()

    End Sub

    Private Sub b9_Click(sender As Object, e As EventArgs) Handles b9.Click
        jg3cblev2(b9, b5)
        jg3cblev2(b9, b10)
        jg3cblev2(b9, b13)
        jg3fnLev2()
    End Sub

    Private Sub b10_Click(sender As Object, e As EventArgs) Handles b10.Click
        jg3cblev2(b10, b6)
        jg3cblev2(b10, b9)
        jg3cblev2(b10, b14)
        jg3cblev2(b10, b11)
        jg3fnLev2()
    End Sub

    Private Sub b11_Click(sender As Object, e As EventArgs) Handles b11.Click

        jg3cblev2(b11, b7)
        jg3cblev2(b11, b10)
        jg3cblev2(b11, b12)
        jg3cblev2(b11, b15)
        jg3fnLev2()
    End Sub

    Private Sub b12_Click(sender As Object, e As EventArgs) Handles b12.Click
        jg3cblev2(b12, b8)
        jg3cblev2(b12, b11)
        jg3cblev2(b12, b16)
        jg3fnLev2()
    End Sub

    Private Sub b13_Click(sender As Object, e As EventArgs) Handles b13.Click
        jg3cblev2(b13, b9)
        jg3cblev2(b13, b14)
        jg3fnLev2()

    End Sub

    Private Sub b14_Click(sender As Object, e As EventArgs) Handles b14.Click
        jg3cblev2(b14, b10)
        jg3cblev2(b14, b13)
        jg3cblev2(b14, b15)
        jg3fnLev2()
    End Sub

    Private Sub b15_Click(sender As Object, e As EventArgs) Handles b15.Click
        jg3cblev2(b15, b11)
        jg3cblev2(b15, b14)
        jg3cblev2(b15, b16)
        jg3fnLev2()
    End Sub

    Private Sub b16_Click(sender As Object, e As EventArgs) Handles b16.Click
        jg3cblev2(b16, b12)
        jg3cblev2(b16, b15)
        jg3fnLev2()
    End Sub

    ''' <summary>
    ''' The menu text and the panel visibility start out in agreement, because the toggle handler
    ''' decides what to do only from the text.
    ''' </summary>
    Private Sub FLev2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        jg3rLev2()
        ShowHelperToolStripMenuItem.Text = "Show Helper"
        Panel1.Visible = False
    End Sub

    Private Sub RandomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RandomToolStripMenuItem.Click
        jg3rLev2()
    End Sub


    Private Sub ShowHelperToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ShowHelperToolStripMenuItem.Click
        ' The previous image is disposed before it is replaced, so repeated toggles do not build
        ' up loaded images.
        If Panel1.BackgroundImage IsNot Nothing Then Panel1.BackgroundImage.Dispose()
        If ShowHelperToolStripMenuItem.Text = "Hide Helper" Then
            ' Both branches load the same file. This relative path is resolved against the
            ' process's working directory.
            Panel1.BackgroundImage = Image.FromFile("images/jerichogreen/Level3/jerichogreen.png")
            ShowHelperToolStripMenuItem.Text = "Show Helper"
            Panel1.Visible = False
        Else

            Panel1.BackgroundImage = Image.FromFile("images/jerichogreen/Level3/jerichogreen.png")
            ShowHelperToolStripMenuItem.Text = "Hide Helper"
            Panel1.Visible = True
        End If

    End Sub



    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs)
        frmabout.Show()
        ' The form is hidden rather than closed, so it and its board stay in memory.
        Me.Hide()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
End Class
