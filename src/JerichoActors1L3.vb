''' <summary>
''' Drives a 16-button board whose click handlers follow a 4-by-4 grid numbered row by row: b1 to b4
''' are the top row, and each button's neighbours are the buttons directly above, below, left and
''' right of it. A click passes the clicked button and one neighbour per call to
''' MjerichoActors1L3.ja13cblev2, then calls ja13fnLev2 once. Loading the form and the Random menu
''' item both call ja13rLev2. The caption of the Show Helper item holds the state of a toggle that
''' shows or hides Panel1 with a picture loaded from disk.
''' </summary>
Public Class JerichoActors1L3

    ''' <summary>
    ''' A corner button has only two neighbours, b2 to the right and b5 below, so two pair calls
    ''' come before ja13fnLev2. The clicked button is always the first argument.
    ''' </summary>
    Private Sub b1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1.Click
        MjerichoActors1L3.ja13cblev2(b1, b2)
        MjerichoActors1L3.ja13cblev2(b1, b5)
        MjerichoActors1L3.ja13fnLev2()
    End Sub


    ''' <summary>
    ''' A top-edge button has three neighbours: b1 to the left, b3 to the right and b6 below. Every
    ''' edge button that is not a corner gets the same three calls.
    ''' </summary>
    Private Sub b2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles b2.Click
        MjerichoActors1L3.ja13cblev2(b2, b1)
        MjerichoActors1L3.ja13cblev2(b2, b3)
        MjerichoActors1L3.ja13cblev2(b2, b6)
        MjerichoActors1L3.ja13fnLev2()
    End Sub

    Private Sub b3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles b3.Click
        MjerichoActors1L3.ja13cblev2(b3, b2)
        MjerichoActors1L3.ja13cblev2(b3, b4)
        MjerichoActors1L3.ja13cblev2(b3, b7)
        MjerichoActors1L3.ja13fnLev2()
    End Sub

    Private Sub b4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles b4.Click
        MjerichoActors1L3.ja13cblev2(b4, b3)
        MjerichoActors1L3.ja13cblev2(b4, b8)
        MjerichoActors1L3.ja13fnLev2()
    End Sub

    Private Sub b5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles b5.Click
        MjerichoActors1L3.ja13cblev2(b5, b1)
        MjerichoActors1L3.ja13cblev2(b5, b9)
        MjerichoActors1L3.ja13cblev2(b5, b6)
        MjerichoActors1L3.ja13fnLev2()
    End Sub

    ''' <summary>
    ''' For an interior button n, the neighbours are n-4, n-1, n+1 and n+4, which here gives 2, 5, 7
    ''' and 10, so there are four pair calls.
    ''' </summary>
    Private Sub b6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles b6.Click
        MjerichoActors1L3.ja13cblev2(b6, b2)
        MjerichoActors1L3.ja13cblev2(b6, b5)
        MjerichoActors1L3.ja13cblev2(b6, b7)
        MjerichoActors1L3.ja13cblev2(b6, b10)
        MjerichoActors1L3.ja13fnLev2()
    End Sub

    Private Sub b7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles b7.Click
        MjerichoActors1L3.ja13cblev2(b7, b3)
        MjerichoActors1L3.ja13cblev2(b7, b6)
        MjerichoActors1L3.ja13cblev2(b7, b8)
        MjerichoActors1L3.ja13cblev2(b7, b11)
        MjerichoActors1L3.ja13fnLev2()
    End Sub

    Private Sub b8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles b8.Click
        MjerichoActors1L3.ja13cblev2(b8, b4)
        MjerichoActors1L3.ja13cblev2(b8, b7)
        MjerichoActors1L3.ja13cblev2(b8, b12)
        MjerichoActors1L3.ja13fnLev2()
    End Sub

    Private Sub b9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles b9.Click
        MjerichoActors1L3.ja13cblev2(b9, b5)
        MjerichoActors1L3.ja13cblev2(b9, b10)
        MjerichoActors1L3.ja13cblev2(b9, b13)
        MjerichoActors1L3.ja13fnLev2()
    End Sub

    Private Sub b10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles b10.Click
        MjerichoActors1L3.ja13cblev2(b10, b6)
        MjerichoActors1L3.ja13cblev2(b10, b9)
        MjerichoActors1L3.ja13cblev2(b10, b14)
        MjerichoActors1L3.ja13cblev2(b10, b11)
        MjerichoActors1L3.ja13fnLev2()
    End Sub

    Private Sub b11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles b11.Click
        MjerichoActors1L3.ja13cblev2(b11, b7)
        MjerichoActors1L3.ja13cblev2(b11, b10)
        MjerichoActors1L3.ja13cblev2(b11, b12)
        MjerichoActors1L3.ja13cblev2(b11, b15)
        MjerichoActors1L3.ja13fnLev2()
    End Sub

    Private Sub b12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles b12.Click
        MjerichoActors1L3.ja13cblev2(b12, b8)
        MjerichoActors1L3.ja13cblev2(b12, b11)
        MjerichoActors1L3.ja13cblev2(b12, b16)
        MjerichoActors1L3.ja13fnLev2()
    End Sub

    Private Sub b13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles b13.Click
        MjerichoActors1L3.ja13cblev2(b13, b9)
        MjerichoActors1L3.ja13cblev2(b13, b14)
        MjerichoActors1L3.ja13fnLev2()
    End Sub

    Private Sub b14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles b14.Click
        MjerichoActors1L3.ja13cblev2(b14, b10)
        MjerichoActors1L3.ja13cblev2(b14, b13)
        MjerichoActors1L3.ja13cblev2(b14, b15)
        MjerichoActors1L3.ja13fnLev2()
    End Sub

    Private Sub b15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles b15.Click
        MjerichoActors1L3.ja13cblev2(b15, b11)
        MjerichoActors1L3.ja13cblev2(b15, b14)
        MjerichoActors1L3.ja13cblev2(b15, b16)
        MjerichoActors1L3.ja13fnLev2()
    End Sub

    Private Sub b16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles b16.Click
        MjerichoActors1L3.ja13cblev2(b16, b12)
        MjerichoActors1L3.ja13cblev2(b16, b15)
        MjerichoActors1L3.ja13fnLev2()
    End Sub

    ''' <summary>
    ''' Sets the toggle to its hidden state so that the caption and the visibility of Panel1 match
    ''' before the first Show Helper click. ja13rLev2 runs first.
    ''' </summary>
    Private Sub FLev2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MjerichoActors1L3.ja13rLev2()
        Me.ShowHelperToolStripMenuItem.Text = "Show Helper"
        Me.Panel1.Visible = False
    End Sub

    Private Sub RandomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RandomToolStripMenuItem.Click
        ' Makes the same call as on load and leaves the helper state alone.
        MjerichoActors1L3.ja13rLev2()
    End Sub


    Private Sub ShowHelperToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowHelperToolStripMenuItem.Click
        ' Releases the previous image on every toggle before a new one is loaded, because
        ' Image.FromFile keeps the file open until the image is disposed.
        If Panel1.BackgroundImage IsNot Nothing Then Panel1.BackgroundImage.Dispose()
        ' The caption is the only record of whether the helper is showing. "Hide Helper" means the
        ' helper is visible, so this click hides it.
        If (Me.ShowHelperToolStripMenuItem.Text = "Hide Helper") Then
            Me.Panel1.BackgroundImage = Image.FromFile("images/jerichoactors1/Level3/jerichoactors1.png")
            Me.ShowHelperToolStripMenuItem.Text = "Show Helper"
            Me.Panel1.Visible = False
        Else
            ' Loads the picture from a path relative to the working directory, then changes the
            ' caption and shows the panel.
            Me.Panel1.BackgroundImage = Image.FromFile("images/jerichoactors1/Level3/jerichoactors1.png")
            Me.ShowHelperToolStripMenuItem.Text = "Hide Helper"
            Me.Panel1.Visible = True
        End If

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Hide keeps this form instance alive while the about form is open, whereas Close would
        ' dispose it.
        frmabout.Show()
        Me.Hide()

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Close raises this form's closing events and releases it, unlike the Hide used for About.
        Me.Close()
    End Sub
End Class
