''' <summary>
''' Form with four buttons linked in a ring (b1–b2–b4–b3–b1), a helper picture panel toggled from a
''' menu, and a Random menu item. Each button click passes the clicked button with each of its two
''' ring neighbours to jc1cblev1, then calls jc1fnLev1. jc1rLev1 runs on load and again from Random.
''' </summary>
Public Class JerichoCastL1
	Private Sub b1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1.Click
		' The pairs (b1,b2) and (b1,b3) name b1's two ring neighbours; b2 and b3 are not paired
		' with each other.
		jc1cblev1(b1, b2)
		jc1cblev1(b1, b3)
		jc1fnLev1()
	End Sub

	Private Sub b2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b2.Click
		jc1cblev1(b2, b1)
		jc1cblev1(b2, b4)
		jc1fnLev1()
	End Sub

	Private Sub b3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b3.Click
		jc1cblev1(b3, b1)
		jc1cblev1(b3, b4)
		jc1fnLev1()
	End Sub

	Private Sub b4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b4.Click
		jc1cblev1(b4, b2)
		jc1cblev1(b4, b3)
		jc1fnLev1()
	End Sub

	 Private Sub JerichoCastL1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    jc1rLev1()
    ' The menu text is the only record of the helper state, so load starts it as "Show Helper"
    ' with the panel hidden.
    ShowHelperToolStripMenuItem.Text = "Show Helper"
    Panel1.Visible = False
  End Sub

  Private Sub ShowHelperToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowHelperToolStripMenuItem.Click
    ' Any earlier image is disposed first because both branches load the file again on every
    ' click.
    If Panel1.BackgroundImage IsNot Nothing Then Panel1.BackgroundImage.Dispose()
    ' The caption the user clicked decides the action: "Hide Helper" hides the panel and switches
    ' the caption to "Show Helper"; otherwise the panel is shown and the caption switches to "Hide
    ' Helper".
    If ShowHelperToolStripMenuItem.Text = "Hide Helper" Then
      Panel1.BackgroundImage = Drawing.Image.FromFile("images/jerichocast/level1/jerichocast.png")
      ShowHelperToolStripMenuItem.Text = "Show Helper"
      Panel1.Visible = False

    Else
      Panel1.BackgroundImage = Drawing.Image.FromFile("images/jerichocast/level1/jerichocast.png")
      ShowHelperToolStripMenuItem.Text = "Hide Helper"
      Panel1.Visible = True
    End If

  End Sub

  Private Sub RandomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RandomToolStripMenuItem.Click
    ' This repeats the call made on load.
    jc1rLev1()

  End Sub
End Class
