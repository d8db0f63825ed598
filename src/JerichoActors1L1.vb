''' <summary>
''' Runs a four-button form where each click handler passes the clicked button and two others to
''' ja11cblev1, then calls ja11fnLev1. The pairings form a ring b1-b2-b4-b3, so b1 never pairs with
''' b4, nor b2 with b3. On load each button gets its own image, ja11rLev1 runs, and the helper panel
''' starts hidden; menu items toggle that panel or rerun ja11rLev1.
''' </summary>
Public Class JerichoActors1L1

    ''' <summary>
    ''' Both ja11cblev1 calls finish before ja11fnLev1 runs.
    ''' </summary>
    Private Sub b1_Click(sender As Object, e As EventArgs) Handles b1.Click
        ja11cblev1(b1, b2)
        ja11cblev1(b1, b3)
        ja11fnLev1()
    End Sub


    Private Sub b2_Click(sender As Object, e As EventArgs) Handles b2.Click
        ja11cblev1(b2, b1)
        ja11cblev1(b2, b4)
        ja11fnLev1()

    End Sub

    Private Sub b3_Click(sender As Object, e As EventArgs) Handles b3.Click
        ja11cblev1(b3, b1)
        ja11cblev1(b3, b4)
        ja11fnLev1()
    End Sub

    Private Sub b4_Click(sender As Object, e As EventArgs) Handles b4.Click
        ja11cblev1(b4, b2)
        ja11cblev1(b4, b3)
        ja11fnLev1()
    End Sub

    Private Sub JerichoActors1L1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        b1.BackgroundImage = Image.FromFile("images/jerichoactors1/level1/1.gif")
        b2.BackgroundImage = Image.FromFile("images/jerichoactors1/level1/2.gif")
        b3.BackgroundImage = Image.FromFile("images/jerichoactors1/level1/3.gif")
        b4.BackgroundImage = Image.FromFile("images/jerichoactors1/level1/4.gif")
        ja11rLev1()
        ShowHelperToolStripMenuItem.Text = "Show Helper"
        Panel1.Visible = False

    End Sub

    Private Sub ShowHelperToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowHelperToolStripMenuItem.Click
        ' Frees the previous image, and the file lock Image.FromFile holds, before each reload.
        If Panel1.BackgroundImage IsNot Nothing Then Panel1.BackgroundImage.Dispose()
        ' The menu text is the toggle state; Load sets it to "Show Helper", so the first click
        ' shows the panel.
        If ShowHelperToolStripMenuItem.Text = "Hide Helper" Then
            Panel1.BackgroundImage = Image.FromFile("images/jerichoactors1/level1/jerichoactors1.png")
            ShowHelperToolStripMenuItem.Text = "Show Helper"
            Panel1.Visible = False
        Else
            Panel1.BackgroundImage = Image.FromFile("images/jerichoactors1/level1/jerichoactors1.png")
            ShowHelperToolStripMenuItem.Text = "Hide Helper"
            Panel1.Visible = True
        End If
    End Sub

    Private Sub RandomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RandomToolStripMenuItem.Click
        ja11rLev1()
    End Sub
End Class
