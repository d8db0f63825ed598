''' <summary>
''' A four-button puzzle level: each button click passes that button, with two fixed partner
''' buttons, to jrp1cblev1 and then calls jrp1fnLev1. Loading the form and the Random menu item both
''' call jrp1rLev1. A helper menu item shows or hides a panel with a picture, using its own caption
''' as the on/off state.
''' </summary>
Public Class JerichoRallyPointL1
    Private Sub b1_Click(sender As Object, e As EventArgs) Handles b1.Click
        ' Pairs are fixed: b1 and b4 each go with b2 and b3, and b2 and b3 each go with b1 and b4,
        ' so b1 never pairs with b4, nor b2 with b3.
        jrp1cblev1(b1, b2)
        jrp1cblev1(b1, b3)
        jrp1fnLev1()
    End Sub
    Private Sub b2_Click(sender As Object, e As EventArgs) Handles b2.Click
        jrp1cblev1(b2, b1)
        jrp1cblev1(b2, b4)
        jrp1fnLev1()
    End Sub
    Private Sub b3_Click(sender As Object, e As EventArgs) Handles b3.Click
        jrp1cblev1(b3, b1)
        jrp1cblev1(b3, b4)
        jrp1fnLev1()
    End Sub
    Private Sub b4_Click(sender As Object, e As EventArgs) Handles b4.Click
        jrp1cblev1(b4, b2)
        jrp1cblev1(b4, b3)
        jrp1fnLev1()
    End Sub
    Private Sub JerichoRallyPointL1_Load(sender As Object, e As EventArgs) Handles MyBase.Load 'OnLoad
        jrp1rLev1() 'Randomize
        ShowHelperToolStripMenuItem.Text = "Show Helper" 'Initialize helper button text
        Panel1.Visible = False 'Initialize helper bg invisible
    End Sub
    Private Sub ShowHelperToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowHelperToolStripMenuItem.Click
        If Panel1.BackgroundImage IsNot Nothing Then Panel1.BackgroundImage.Dispose()
        ' Load sets the caption to "Show Helper", so the first click shows the panel.
        If ShowHelperToolStripMenuItem.Text = "Hide Helper" Then
            Panel1.BackgroundImage = Image.FromFile("images/jerichorallypoint/level1/jerichorallypoint.png") 'Set helper bg picture
            ShowHelperToolStripMenuItem.Text = "Show Helper" 'Init back after click again.
            Panel1.Visible = False
        Else
            Panel1.BackgroundImage = Image.FromFile("images/jerichorallypoint/level1/jerichorallypoint.png") 'Set helper bg picture
            ShowHelperToolStripMenuItem.Text = "Hide Helper" 'Init back after click again.
            Panel1.Visible = True
        End If
    End Sub

    Private Sub RandomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RandomToolStripMenuItem.Click
        jrp1rLev1()
    End Sub

End Class
