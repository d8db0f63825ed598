''' <summary>
''' Runs a nine-button grid form in which each button click pairs the clicked button with its up,
''' down, left and right neighbours, numbered row by row in a three-by-three layout. Each pair goes
''' to MJerichoMainL2.jmcblev1, and jmcfnLev1 runs only after every pair is handled, so it sees the
''' grid after the whole move. Loading the form and the Random menu item both call jmcrLev1. A menu
''' item shows or hides a helper image panel, using its own caption as the on/off state.
''' </summary>
Public Class JerichoMainL2

    Private Sub b1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1.Click
        ' A corner button has only two neighbours: b2 to the right and b4 below.
        MJerichoMainL2.jmcblev1(b1, b2)
        MJerichoMainL2.jmcblev1(b1, b4)
        MJerichoMainL2.jmcfnLev1()
    End Sub

    Private Sub b2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b2.Click
        ' An edge button has three neighbours; for b2 these are b1, b3 and b5.
        MJerichoMainL2.jmcblev1(b2, b1)
        MJerichoMainL2.jmcblev1(b2, b3)
        MJerichoMainL2.jmcblev1(b2, b5)
        MJerichoMainL2.jmcfnLev1()
    End Sub

    Private Sub b3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b3.Click
        MJerichoMainL2.jmcblev1(b3, b2)
        MJerichoMainL2.jmcblev1(b3, b6)
        MJerichoMainL2.jmcfnLev1()
    End Sub

    Private Sub b4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b4.Click
        MJerichoMainL2.jmcblev1(b4, b1)
        MJerichoMainL2.jmcblev1(b4, b5)
        MJerichoMainL2.jmcblev1(b4, b7)
        MJerichoMainL2.jmcfnLev1()
    End Sub

    Private Sub b5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b5.Click
        ' The centre button is the only one with four neighbours.
        MJerichoMainL2.jmcblev1(b5, b2)
        MJerichoMainL2.jmcblev1(b5, b4)
        MJerichoMainL2.jmcblev1(b5, b6)
        MJerichoMainL2.jmcblev1(b5, b8)
        MJerichoMainL2.jmcfnLev1()
    End Sub

    Private Sub b6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b6.Click
        MJerichoMainL2.jmcblev1(b6, b3)
        MJerichoMainL2.jmcblev1(b6, b5)
        MJerichoMainL2.jmcblev1(b6, b9)
        MJerichoMainL2.jmcfnLev1()
    End Sub

    Private Sub b7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b7.Click
        MJerichoMainL2.jmcblev1(b7, b4)
        MJerichoMainL2.jmcblev1(b7, b8)
        MJerichoMainL2.jmcfnLev1()
    End Sub

    Private Sub b8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b8.Click
        MJerichoMainL2.jmcblev1(b8, b7)
        MJerichoMainL2.jmcblev1(b8, b5)
        MJerichoMainL2.jmcblev1(b8, b9)
        MJerichoMainL2.jmcfnLev1()
    End Sub

    Private Sub b9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b9.Click

        MJerichoMainL2.jmcblev1(b9, b6)
        MJerichoMainL2.jmcblev1(b9, b8)
        MJerichoMainL2.jmcfnLev1()
    End Sub

    Private Sub FLev1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The caption and hidden panel set here are the "off" state that the helper toggle reads
        ' on its first click.
        MJerichoMainL2.jmcrLev1()
        Me.ShowHelperToolStripMenuItem.Text = "Show Helper"
        Panel1.Visible = False
    End Sub

    Private Sub RandomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RandomToolStripMenuItem.Click
        MJerichoMainL2.jmcrLev1()

    End Sub

    Private Sub ShowHelperToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowHelperToolStripMenuItem.Click
        ' The old image is disposed before it is replaced, so the bitmap from the previous load is
        ' released; both branches then load a fresh copy.
        If Panel1.BackgroundImage IsNot Nothing Then Panel1.BackgroundImage.Dispose()
        ' The caption doubles as state: "Hide Helper" means the panel is shown now, so this branch
        ' hides it.
        If ShowHelperToolStripMenuItem.Text = "Hide Helper" Then
            Panel1.BackgroundImage = Image.FromFile("images/jerichomain/Level2/jerichomain.png")
            ShowHelperToolStripMenuItem.Text = "Show Helper"
            Panel1.Visible = False

        Else
            Panel1.BackgroundImage = Image.FromFile("images/jerichomain/Level2/jerichomain.png")
            ShowHelperToolStripMenuItem.Text = "Hide Helper"
            Panel1.Visible = True
        End If

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmabout.Show()
        ' The form is hidden rather than closed, so it still exists while the about form is open.
        Me.Hide()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

End Class
