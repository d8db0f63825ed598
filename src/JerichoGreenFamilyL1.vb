' Four buttons are paired like a 2x2 grid: each click passes the clicked button with its two
' neighbours to jg1cblev1, then calls jg1fnLev1. Loading the form and choosing Random both run
' jg1rLev1.
Imports System.Drawing
Imports System.Windows.Forms

Public Class JerichoGreenFamilyL1

    ''' <summary>
    ''' b1 is paired with b2 and b3 but never with b4, just as b2 is never paired with b3.
    ''' </summary>
    Private Sub b1_Click(sender As Object, e As EventArgs) Handles b1.Click
        jg1cblev1(b1, b2)
        jg1cblev1(b1, b3)
        jg1fnLev1()
    End Sub

    Private Sub b2_Click(sender As Object, e As EventArgs) Handles b2.Click
        jg1cblev1(b2, b1)
        jg1cblev1(b2, b4)
        jg1fnLev1()
    End Sub

    Private Sub b3_Click(sender As Object, e As EventArgs) Handles b3.Click
        jg1cblev1(b3, b1)
        jg1cblev1(b3, b4)
        jg1fnLev1()
    End Sub

    Private Sub b4_Click(sender As Object, e As EventArgs) Handles b4.Click
        jg1cblev1(b4, b2)
        jg1cblev1(b4, b3)
        jg1fnLev1()
    End Sub

    ''' <summary>
    ''' The panel starts hidden with the caption "Show Helper", so the first toggle takes the
    ''' showing branch.
    ''' </summary>
    Private Sub JerichoGreenFamilyL1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call jg1rLev1()
        ShowHelperToolStripMenuItem.Text = "Show Helper"
        Panel1.Visible = False
    End Sub

    Private Sub ShowHelperToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowHelperToolStripMenuItem.Click
        ' Image.FromFile keeps its file open until the image is disposed, so the old image is
        ' released before loading again.
        If Panel1.BackgroundImage IsNot Nothing Then Panel1.BackgroundImage.Dispose()
        ' The caption is the only toggle state: "Hide Helper" means the panel is showing, so this
        ' branch hides it.
        If ShowHelperToolStripMenuItem.Text = "Hide Helper" Then
            Panel1.BackgroundImage = System.Drawing.Image.FromFile("images/jerichogreen/level1/jerichogreen.png")
            ShowHelperToolStripMenuItem.Text = "Show Helper"
            Panel1.Visible = False
        Else
            Panel1.BackgroundImage = System.Drawing.Image.FromFile("images/jerichogreen/level1/jerichogreen.png")
            ShowHelperToolStripMenuItem.Text = "Hide Helper"
            Panel1.Visible = True
        End If

    End Sub

    Private Sub RandomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RandomToolStripMenuItem.Click
            Call jg1rLev1()
    End Sub
End Class
