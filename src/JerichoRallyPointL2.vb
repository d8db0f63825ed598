''' <summary>
''' Runs a nine-button puzzle level. Each click passes the clicked button, paired with each of its
''' orthogonal neighbours in a 3x3 grid numbered row by row, to jrpcblev1, then calls jrpcfnLev1.
''' jrpcrLev1 runs when the form loads and again from the Random menu item. A menu item toggles a
''' panel holding a helper image, and the item's caption records whether the panel is shown.
''' </summary>
Public Class JerichoRallyPointL2

    ''' <summary>
    ''' Corner buttons such as b1 pair with two neighbours, and edge buttons pair with three.
    ''' </summary>
    Private Sub b1_Click(sender As Object, e As EventArgs) Handles b1.Click
        jrpcblev1(b1, b2)
        jrpcblev1(b1, b4)
        jrpcfnLev1()
    End Sub

    Private Sub b2_Click(sender As Object, e As EventArgs) Handles b2.Click
        jrpcblev1(b2, b1)
        jrpcblev1(b2, b3)
        jrpcblev1(b2, b5)
        jrpcfnLev1()
    End Sub

    Private Sub b3_Click(sender As Object, e As EventArgs) Handles b3.Click
        jrpcblev1(b3, b2)
        jrpcblev1(b3, b6)
        jrpcfnLev1()
    End Sub

    Private Sub b4_Click(sender As Object, e As EventArgs) Handles b4.Click
        jrpcblev1(b4, b1)
        jrpcblev1(b4, b5)
        jrpcblev1(b4, b7)
        jrpcfnLev1()
    End Sub

    ''' <summary>
    ''' The centre button is the only one paired with four neighbours.
    ''' </summary>
    Private Sub b5_Click(sender As Object, e As EventArgs) Handles b5.Click
        jrpcblev1(b5, b2)
        jrpcblev1(b5, b4)
        jrpcblev1(b5, b6)
        jrpcblev1(b5, b8)
        jrpcfnLev1()
    End Sub

    Private Sub b6_Click(sender As Object, e As EventArgs) Handles b6.Click
        jrpcblev1(b6, b3)
        jrpcblev1(b6, b5)
        jrpcblev1(b6, b9)
        jrpcfnLev1()
    End Sub

    Private Sub b7_Click(sender As Object, e As EventArgs) Handles b7.Click
        jrpcblev1(b7, b4)
        jrpcblev1(b7, b8)
        jrpcfnLev1()
    End Sub

    Private Sub b8_Click(sender As Object, e As EventArgs) Handles b8.Click
        jrpcblev1(b8, b7)
        jrpcblev1(b8, b5)
        jrpcblev1(b8, b9)
        jrpcfnLev1()
    End Sub

    Private Sub b9_Click(sender As Object, e As EventArgs) Handles b9.Click
        jrpcblev1(b9, b6)
        jrpcblev1(b9, b8)
        jrpcfnLev1()
    End Sub

    Private Sub FLev1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        jrpcrLev1()
        ' Setting this caption and hiding the panel means the first helper click takes the Else
        ' branch and shows the panel.
        ShowHelperToolStripMenuItem.Text = "Show Helper"
        Panel1.Visible = False
    End Sub

    Private Sub RandomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RandomToolStripMenuItem.Click
        jrpcrLev1()
    End Sub

    Private Sub ShowHelperToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowHelperToolStripMenuItem.Click
        ' The previous image is disposed before each reload, so repeated toggles leave no
        ' undisposed images. Both branches load the same file from a path relative to the working
        ' directory.
        If Panel1.BackgroundImage IsNot Nothing Then Panel1.BackgroundImage.Dispose()

        If ShowHelperToolStripMenuItem.Text = "Hide Helper" Then
            Panel1.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level2/jerichorallypoint.png")
            ShowHelperToolStripMenuItem.Text = "Show Helper"
            Panel1.Visible = False
        Else
            Panel1.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level2/jerichorallypoint.png")
            ShowHelperToolStripMenuItem.Text = "Hide Helper"
            Panel1.Visible = True
        End If


    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs)
        frmabout.Show()
        ' Hide keeps this form alive instead of closing it.
        Me.Hide()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
End Class
