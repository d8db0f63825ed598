''' <summary>
''' A form wires four buttons to the MJerichoActors2L1 module. Each click calls ja21cblev1 twice,
''' pairing the clicked button with two others, then calls ja21fnLev1. Form load and the Random menu
''' item both call ja21rLev1. The menu item's caption is the only state the helper toggle keeps.
''' </summary>
Public Class JerichoActors2L1

    ''' <summary>
    ''' The pairings are b1 with b2 and b3, b2 with b1 and b4, b3 with b1 and b4, and b4 with b2 and
    ''' b3, so each button links to exactly two others.
    ''' </summary>
    Private Sub b1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1.Click
        MJerichoActors2L1.ja21cblev1(b1, b2)
        MJerichoActors2L1.ja21cblev1(b1, b3)
        ' ja21fnLev1 runs only after both ja21cblev1 calls.
        MJerichoActors2L1.ja21fnLev1()
    End Sub

    Private Sub b2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b2.Click
        MJerichoActors2L1.ja21cblev1(b2, b1)
        MJerichoActors2L1.ja21cblev1(b2, b4)
        MJerichoActors2L1.ja21fnLev1()
    End Sub

    Private Sub b3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b3.Click
        MJerichoActors2L1.ja21cblev1(b3, b1)
        MJerichoActors2L1.ja21cblev1(b3, b4)
        MJerichoActors2L1.ja21fnLev1()
    End Sub

    Private Sub b4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b4.Click
        MJerichoActors2L1.ja21cblev1(b4, b2)
        MJerichoActors2L1.ja21cblev1(b4, b3)
        MJerichoActors2L1.ja21fnLev1()
    End Sub

    Private Sub JerichoActors2L1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        MJerichoActors2L1.ja21rLev1()
        ' The caption and hidden panel set here make the first menu click take the show branch.
        ShowHelperToolStripMenuItem.Text = "Show Helper"
        Panel1.Visible = False
    End Sub

    Private Sub ShowHelperToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowHelperToolStripMenuItem.Click
        ' The previous image is disposed before a new one is loaded, so repeated toggles don't
        ' pile up undisposed images.
        If Panel1.BackgroundImage IsNot Nothing Then Panel1.BackgroundImage.Dispose()
        ' "Hide Helper" means the panel is currently shown, so this branch hides it.
        If ShowHelperToolStripMenuItem.Text = "Hide Helper" Then
            Panel1.BackgroundImage = Image.FromFile("images/jerichoactors2/level1/jerichoactors2.png")
            ShowHelperToolStripMenuItem.Text = "Show Helper"
            Panel1.Visible = False
        Else
            Panel1.BackgroundImage = Image.FromFile("images/jerichoactors2/level1/jerichoactors2.png")
            ShowHelperToolStripMenuItem.Text = "Hide Helper"
            Panel1.Visible = True
        End If
    End Sub

    Private Sub RandomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RandomToolStripMenuItem.Click
        ' This is the same call made on form load.
        MJerichoActors2L1.ja21rLev1()
    End Sub
End Class
