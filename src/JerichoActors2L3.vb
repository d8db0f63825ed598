''' <summary>
''' Treats buttons b1 to b16 as a four-by-four grid numbered row by row, so button n sits in row
''' (n-1)\4 and column (n-1) Mod 4. A click on any button calls ja23cblev2 once for each pairing of
''' that button with its horizontal and vertical neighbours, and then calls ja23fnLev2 once, after
''' all those pairings are done. Loading the form and the Random menu item both call ja23rLev2. The
''' helper menu item shows or hides a panel with a picture, and its caption records which state the
''' panel is in.
''' </summary>
Public Class JerichoActors2L3

    ''' <summary>
    ''' Neighbours are n±1 within the same row and n±4 between rows, so a corner button like b1 has
    ''' two pairings: b2 to its right and b5 below it.
    ''' </summary>
    Private Sub b1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1.Click
        ja23cblev2(b1, b2)
        ja23cblev2(b1, b5)
        ' Runs only after every pairing for this click, so it sees the grid after the whole move.
        ja23fnLev2()
    End Sub

    ''' <summary>
    ''' An edge button has three neighbours; for b2 these are b1, b3 and b6.
    ''' </summary>
    Private Sub b2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b2.Click
        ja23cblev2(b2, b1)
        ja23cblev2(b2, b3)
        ja23cblev2(b2, b6)
        ja23fnLev2()
    End Sub

    Private Sub b3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b3.Click
        ja23cblev2(b3, b2)
        ja23cblev2(b3, b4)
        ja23cblev2(b3, b7)
        ja23fnLev2()
    End Sub

    Private Sub b4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b4.Click
        ja23cblev2(b4, b3)
        ja23cblev2(b4, b8)
        ja23fnLev2()
    End Sub

    Private Sub b5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b5.Click
        ja23cblev2(b5, b1)
        ja23cblev2(b5, b9)
        ja23cblev2(b5, b6)
        ja23fnLev2()
    End Sub

    ''' <summary>
    ''' An inner button has four neighbours; for b6 these are b2 above, b5 left, b7 right and b10
    ''' below.
    ''' </summary>
    Private Sub b6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b6.Click
        ja23cblev2(b6, b2)
        ja23cblev2(b6, b5)
        ja23cblev2(b6, b7)
        ja23cblev2(b6, b10)
        ja23fnLev2()
    End Sub

    Private Sub b7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b7.Click
        ja23cblev2(b7, b3)
        ja23cblev2(b7, b6)
        ja23cblev2(b7, b8)
        ja23cblev2(b7, b11)
        ja23fnLev2()
    End Sub

    Private Sub b8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b8.Click
        ja23cblev2(b8, b4)
        ja23cblev2(b8, b7)
        ja23cblev2(b8, b12)
        ja23fnLev2()
    End Sub

    Private Sub b9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b9.Click
        ja23cblev2(b9, b5)
        ja23cblev2(b9, b10)
        ja23cblev2(b9, b13)
        ja23fnLev2()
    End Sub

    Private Sub b10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b10.Click
        ja23cblev2(b10, b6)
        ja23cblev2(b10, b9)
        ja23cblev2(b10, b14)
        ja23cblev2(b10, b11)
        ja23fnLev2()
    End Sub

    Private Sub b11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b11.Click
        ja23cblev2(b11, b7)
        ja23cblev2(b11, b10)
        ja23cblev2(b11, b12)
        ja23cblev2(b11, b15)
        ja23fnLev2()
    End Sub

    Private Sub b12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b12.Click
        ja23cblev2(b12, b8)
        ja23cblev2(b12, b11)
        ja23cblev2(b12, b16)
        ja23fnLev2()
    End Sub

    Private Sub b13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b13.Click
        ja23cblev2(b13, b9)
        ja23cblev2(b13, b14)
        ja23fnLev2()
    End Sub

    Private Sub b14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b14.Click
        ja23cblev2(b14, b10)
        ja23cblev2(b14, b13)
        ja23cblev2(b14, b15)
        ja23fnLev2()
    End Sub

    Private Sub b15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b15.Click
        ja23cblev2(b15, b11)
        ja23cblev2(b15, b14)
        ja23cblev2(b15, b16)
        ja23fnLev2()
    End Sub

    Private Sub b16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b16.Click
        ja23cblev2(b16, b12)
        ja23cblev2(b16, b15)
        ja23fnLev2()
    End Sub

    ''' <summary>
    ''' Starts with the panel hidden and the caption "Show Helper", which the toggle below depends
    ''' on to stay in step.
    ''' </summary>
    Private Sub FLev2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ja23rLev2()
        ShowHelperToolStripMenuItem.Text = "Show Helper"
        Panel1.Visible = False
    End Sub

    Private Sub RandomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RandomToolStripMenuItem.Click
        ja23rLev2()
    End Sub

    Private Sub ShowHelperToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowHelperToolStripMenuItem.Click
        ' Frees the bitmap from the previous toggle before a new one is loaded from disk, so
        ' repeated toggles do not pile up undisposed images.
        If Panel1.BackgroundImage IsNot Nothing Then Panel1.BackgroundImage.Dispose()
        ' The caption is the only record of state. After Load it reads "Show Helper", so the first
        ' click takes the Else branch, changes the caption to "Hide Helper" and shows the panel.
        If ShowHelperToolStripMenuItem.Text = "Hide Helper" Then
            ' The relative path is resolved against the process's current directory.
            Panel1.BackgroundImage = Image.FromFile("images/jerichoactors2/Level3/jerichoactors2.png")
            ShowHelperToolStripMenuItem.Text = "Show Helper"
            Panel1.Visible = False
        Else
            Panel1.BackgroundImage = Image.FromFile("images/jerichoactors2/Level3/jerichoactors2.png")
            ShowHelperToolStripMenuItem.Text = "Hide Helper"
            Panel1.Visible = True
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Forms.frmabout.Show()
        ' Hides this form instead of closing it, so the form instance stays alive.
        Me.Hide()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
