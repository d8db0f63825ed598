' Runs a 4x4 grid of sixteen buttons, with b1 to b4 across the top row and b13 to b16 across the
' bottom. Each click handler passes the clicked button to js3cblev2, paired in turn with each
' neighbour above, below, left or right of it. It then calls js3fnLev2 once, after all the pairs.
' js3rLev2 runs when the form loads and again from the Random menu item. A menu item shows or
' hides a panel holding a helper image, and the item's caption records which state it is in.
Imports System.Drawing.Image
Imports Microsoft.VisualBasic.DateAndTime

Imports System.Drawing

Imports System.Drawing.Color

Public Class JerichoStatesL3


    ''' <summary>
    ''' A corner button has only two neighbours, here b2 to the right and b5 below, so only two
    ''' pairs are passed.
    ''' </summary>
    Private Sub b1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1.Click
        js3cblev2(b1, b2)
        js3cblev2(b1, b5)
        ' js3fnLev2 is called only after every neighbour pair for this click has been passed to
        ' js3cblev2.
        js3fnLev2()


    End Sub

    ''' <summary>
    ''' A top-edge button has three neighbours: b2 pairs with b1 on its left, b3 on its right and b6
    ''' below.
    ''' </summary>
    Private Sub b2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b2.Click
        js3cblev2(b2, b1)
        js3cblev2(b2, b3)
        js3cblev2(b2, b6)
        js3fnLev2()
    End Sub

    Private Sub b3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b3.Click
        js3cblev2(b3, b2)
        js3cblev2(b3, b4)
        js3cblev2(b3, b7)
        js3fnLev2()
    End Sub

    Private Sub b4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b4.Click
        js3cblev2(b4, b3)
        js3cblev2(b4, b8)
        js3fnLev2()
    End Sub

    Private Sub b5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b5.Click
        js3cblev2(b5, b1)
        js3cblev2(b5, b9)
        js3cblev2(b5, b6)
        js3fnLev2()
    End Sub

    ''' <summary>
    ''' An interior button has four neighbours: b6 pairs with b2 above, b5 to the left, b7 to the
    ''' right and b10 below.
    ''' </summary>
    Private Sub b6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b6.Click
        js3cblev2(b6, b2)
        js3cblev2(b6, b5)
        js3cblev2(b6, b7)
        js3cblev2(b6, b10)
        js3fnLev2()
    End Sub

    Private Sub b7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b7.Click
        js3cblev2(b7, b3)
        js3cblev2(b7, b6)
        js3cblev2(b7, b8)
        js3cblev2(b7, b11)
        js3fnLev2()
    End Sub

    Private Sub b8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b8.Click
        js3cblev2(b8, b4)
        js3cblev2(b8, b7)
        js3cblev2(b8, b12)
        js3fnLev2()
    End Sub

    Private Sub b9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b9.Click
        js3cblev2(b9, b5)
        js3cblev2(b9, b10)
        js3cblev2(b9, b13)
        js3fnLev2()
    End Sub

    Private Sub b10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b10.Click
        js3cblev2(b10, b6)
        js3cblev2(b10, b9)
        js3cblev2(b10, b14)
        js3cblev2(b10, b11)
        js3fnLev2()
    End Sub

    Private Sub b11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b11.Click
        js3cblev2(b11, b7)
        js3cblev2(b11, b10)
        js3cblev2(b11, b12)
        js3cblev2(b11, b15)
        js3fnLev2()
    End Sub

    Private Sub b12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b12.Click
        js3cblev2(b12, b8)
        js3cblev2(b12, b11)
        js3cblev2(b12, b16)
        js3fnLev2()
    End Sub

    Private Sub b13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b13.Click
        js3cblev2(b13, b9)
        js3cblev2(b13, b14)
        js3fnLev2()
    End Sub

    Private Sub b14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b14.Click
        js3cblev2(b14, b10)
        js3cblev2(b14, b13)
        js3cblev2(b14, b15)
        js3fnLev2()
    End Sub

    Private Sub b15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b15.Click
        js3cblev2(b15, b11)
        js3cblev2(b15, b14)
        js3cblev2(b15, b16)
        js3fnLev2()
    End Sub

    Private Sub b16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b16.Click
        js3cblev2(b16, b12)
        js3cblev2(b16, b15)
        js3fnLev2()
    End Sub


    Private Sub FLev2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load and the Random menu item both call js3rLev2, so choosing Random repeats the setup
        ' the form gets when it opens.
        js3rLev2()

        ' Setting the caption to Show Helper and hiding the panel starts the helper toggle in its
        ' hidden state, matching the Else branch of the click handler.
        ShowHelperToolStripMenuItem.Text = "Show Helper"

        Panel1.Visible = False


    End Sub

    Private Sub RandomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RandomToolStripMenuItem.Click

        js3rLev2()


    End Sub

    Private Sub ShowHelperToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowHelperToolStripMenuItem.Click
        ' The old image is disposed before either branch loads the file again, so repeated toggles
        ' don't pile up undisposed images.
        If Panel1.BackgroundImage IsNot Nothing Then Panel1.BackgroundImage.Dispose()
        ' The caption is the only record of the helper's state: Hide Helper means the panel is
        ' showing now, so this branch hides it.
        If ShowHelperToolStripMenuItem.Text = "Hide Helper" Then

            ' The path is relative, so it resolves against the current working directory.
            ' Image.FromFile throws if the file is not found there.
            Panel1.BackgroundImage = System.Drawing.Image.FromFile("images/jerichostates/Level3/jerichostates.png")

            ShowHelperToolStripMenuItem.Text = "Show Helper"

            Panel1.Visible = False

        Else

            Panel1.BackgroundImage = System.Drawing.Image.FromFile("images/jerichostates/Level3/jerichostates.png")
            ShowHelperToolStripMenuItem.Text = "Hide Helper"

            Panel1.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Shows frmabout and only hides this form, so the form and its grid stay alive rather than
    ''' being closed.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmabout.Show()

        Me.Hide()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

  
End Class
