''' <summary>
''' Handles a form of nine buttons, b1 to b9, plus menu items. Read as a 3 by 3 grid numbered row by
''' row, each button's click passes itself to jscblev1 once for every button directly beside, above
''' or below it, then calls jscfnLev1. jscrLev1 runs on load and again from the Random menu item. A
''' helper panel starts hidden, and a menu item whose text records the current state switches it on
''' and off.
''' </summary>
Public Class JerichoStatesL2

    Private Sub b1_Click(sender As Object, e As EventArgs) Handles b1.Click
        ' A corner button has only two neighbours, here b2 to its right and b4 below it.
        Call jscblev1(b1, b2)
        Call jscblev1(b1, b4)
        ' jscfnLev1 runs only after every pair for this click has been passed.
        Call jscfnLev1()
    End Sub

    Private Sub b2_Click(sender As Object, e As EventArgs) Handles b2.Click
        Call jscblev1(b2, b1)
        Call jscblev1(b2, b3)
        Call jscblev1(b2, b5)
        Call jscfnLev1()
    End Sub

    Private Sub b3_Click(sender As Object, e As EventArgs) Handles b3.Click
        Call jscblev1(b3, b2)
        Call jscblev1(b3, b6)
        Call jscfnLev1()
    End Sub

    Private Sub b4_Click(sender As Object, e As EventArgs) Handles b4.Click
        Call jscblev1(b4, b1)
        Call jscblev1(b4, b5)
        Call jscblev1(b4, b7)
        Call jscfnLev1()
    End Sub

    Private Sub b5_Click(sender As Object, e As EventArgs) Handles b5.Click
        ' The centre button is the only one with four neighbours: b2, b4, b6 and b8.
        Call jscblev1(b5, b2)
        Call jscblev1(b5, b4)
        Call jscblev1(b5, b6)
        Call jscblev1(b5, b8)
        Call jscfnLev1()
    End Sub

    Private Sub b6_Click(sender As Object, e As EventArgs) Handles b6.Click
        Call jscblev1(b6, b3)
        Call jscblev1(b6, b5)
        Call jscblev1(b6, b9)
        Call jscfnLev1()
    End Sub

    Private Sub b7_Click(sender As Object, e As EventArgs) Handles b7.Click
        Call jscblev1(b7, b4)
        Call jscblev1(b7, b8)
        Call jscfnLev1()
    End Sub

    Private Sub b8_Click(sender As Object, e As EventArgs) Handles b8.Click
        Call jscblev1(b8, b7)
        Call jscblev1(b8, b5)
        Call jscblev1(b8, b9)
        Call jscfnLev1()
    End Sub

    Private Sub b9_Click(sender As Object, e As EventArgs) Handles b9.Click
        Call jscblev1(b9, b6)
        Call jscblev1(b9, b8)
        Call jscfnLev1()
    End Sub

    Private Sub FLev1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call jscrLev1()
        ' Resetting the text makes the first Helper click take the Else branch and show the panel.
        Me.ShowHelperToolStripMenuItem.Text = "Show Helper"
        Me.Panel1.Visible = False
    End Sub

    Private Sub RandomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RandomToolStripMenuItem.Click
        Call jscrLev1()
    End Sub

    Private Sub ShowHelperToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowHelperToolStripMenuItem.Click
        ' Disposing the old image before loading a new one releases the file and memory that
        ' Image.FromFile held for it.
        If Panel1.BackgroundImage IsNot Nothing Then Panel1.BackgroundImage.Dispose()
        ' The menu text doubles as the state flag: "Hide Helper" means the panel is showing, so
        ' this branch hides it.
        If Me.ShowHelperToolStripMenuItem.Text = "Hide Helper" Then
            Me.Panel1.BackgroundImage = Image.FromFile("images/jerichostates/Level2/jerichostates.png")
            Me.ShowHelperToolStripMenuItem.Text = "Show Helper"
            Me.Panel1.Visible = False
        Else

            Me.Panel1.BackgroundImage = Image.FromFile("images/jerichostates/Level2/jerichostates.png")
            Me.ShowHelperToolStripMenuItem.Text = "Hide Helper"
            Me.Panel1.Visible = True
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs)
        frmabout.Show()
        Me.Hide()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
End Class
