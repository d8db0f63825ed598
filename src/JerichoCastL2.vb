''' <summary>
''' Tiles b1 to b9 sit row by row, so each handler passes only its up, down, left and right
''' neighbours: two for a corner, three for an edge, four for b5.
''' </summary>
Public Class JerichoCastL2

    ' buttons are labled b1 to b9 which goes in row by row 
    ' the next 9 subs are click events for those buttons
    ' the name jcblev1 is an acroynum of Jericho Cast Button Level 1 
    ' so it calls buttons named b1 to b9 which were listed above
    Private Sub b1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1.Click
        MJerichoCastL2.jcblev1(b1, b2)

        MJerichoCastL2.jcblev1(b1, b4)
        ' The win check comes after every neighbour call so it sees the whole move applied.
        MJerichoCastL2.jcfnLev1()
    End Sub

    Private Sub b2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b2.Click
        MJerichoCastL2.jcblev1(b2, b1)
        MJerichoCastL2.jcblev1(b2, b3)
        MJerichoCastL2.jcblev1(b2, b5)

        MJerichoCastL2.jcfnLev1()
    End Sub

    Private Sub b3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b3.Click
        MJerichoCastL2.jcblev1(b3, b2)
        MJerichoCastL2.jcblev1(b3, b6)

        MJerichoCastL2.jcfnLev1()
    End Sub

    Private Sub b4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b4.Click
        MJerichoCastL2.jcblev1(b4, b1)
        MJerichoCastL2.jcblev1(b4, b5)
        MJerichoCastL2.jcblev1(b4, b7)

        MJerichoCastL2.jcfnLev1()
    End Sub
    Private Sub b5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b5.Click
        MJerichoCastL2.jcblev1(b5, b2)
        MJerichoCastL2.jcblev1(b5, b4)
        MJerichoCastL2.jcblev1(b5, b6)
        MJerichoCastL2.jcblev1(b5, b8)

        MJerichoCastL2.jcfnLev1()
    End Sub
    Private Sub b6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b6.Click
        MJerichoCastL2.jcblev1(b6, b3)
        MJerichoCastL2.jcblev1(b6, b5)
        MJerichoCastL2.jcblev1(b6, b9)

        MJerichoCastL2.jcfnLev1()
    End Sub

    Private Sub b7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b7.Click
        MJerichoCastL2.jcblev1(b7, b4)
        MJerichoCastL2.jcblev1(b7, b8)

        MJerichoCastL2.jcfnLev1()
    End Sub
    Private Sub b8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b8.Click
        MJerichoCastL2.jcblev1(b8, b7)
        MJerichoCastL2.jcblev1(b8, b5)
        MJerichoCastL2.jcblev1(b8, b9)

        MJerichoCastL2.jcfnLev1()
    End Sub
    Private Sub b9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b9.Click
        MJerichoCastL2.jcblev1(b9, b6)
        MJerichoCastL2.jcblev1(b9, b8)

        MJerichoCastL2.jcfnLev1()

        ' jcfnLev1() is located in a separate module 
        'called MJerichoCastL2.vb
        ' check MJerichoCastL2.vb to view jcfnLev1() and jcrLev1()
    End Sub

    Private Sub FLev1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'MJerichoCastL2.jcrLev1() - this fully qualified call puts the module into action 
        'basically the name jcrLev1() is an acroynum for Jericho Cast random Level 1 
        MJerichoCastL2.jcrLev1()
        ' Starts the toggle in its hidden state to match the hidden panel.
        ShowHelperToolStripMenuItem.Text = "Show Helper"
        Panel1.Visible = False
    End Sub

    Private Sub RandomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RandomToolStripMenuItem.Click

        MJerichoCastL2.jcrLev1()

    End Sub
    Private Sub ShowHelperToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowHelperToolStripMenuItem.Click
        If Panel1.BackgroundImage IsNot Nothing Then Panel1.BackgroundImage.Dispose()

        ' The menu text is the only record of whether the helper shows, so these captions and the
        ' one set in Load must match exactly.
        If ShowHelperToolStripMenuItem.Text = "Hide Helper" Then
            ' FromFile resolves this path against the working directory and throws if the file is
            ' missing.
            Panel1.BackgroundImage = System.Drawing.Image.FromFile("images/jerichocast/Level2/jerichocast.png")

            ShowHelperToolStripMenuItem.Text = "Show Helper"
            Panel1.Visible = False
        Else
            Panel1.BackgroundImage = System.Drawing.Image.FromFile("images/jerichocast/Level2/jerichocast.png")

            ShowHelperToolStripMenuItem.Text = "Hide Helper"
            ' Panel1 was added to the controls first, so it sits in front of the tiles and covers
            ' the grid while visible.
            Panel1.Visible = True
        End If
    End Sub


    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmabout.Show()
        Me.Hide()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
