''' <summary>
''' The matching screens, opened from Frmmain's Matching tab.
''' </summary>
Public Class MatchTests
    Inherits UiTest

    ''' <summary>
    ''' Clicks the screen's Button1 and returns the message box texts that the check showed; the
    ''' morse and writers screens both pass through it as frmmatch.
    ''' </summary>
    Private Function Check(screen As frmmatch) As List(Of String)
        Return Messages(Sub() screen.Button1.PerformClick())
    End Function

    <Fact>
    Public Sub MatchingScreensCheckTheRows()
        Forms.frmmorsecode.Show()
        ' The morse screen's private lstWords list supplies the expected word for each combo box
        ' in order, so the test does not hard-code the answers.
        Dim morse = CType(Field(Forms.frmmorsecode, "lstWords"), List(Of String))
        Forms.frmmorsecode.Hide()
        Dim main = ShowMain(5)
        main.Button8.PerformClick()
        Dim screen = Forms.frmmatchmorse1
        Assert.True(screen.Visible)
        Assert.False(main.Visible)
        Dim boxes = {screen.ComboBox1, screen.ComboBox2, screen.ComboBox3, screen.ComboBox4, screen.ComboBox5, screen.ComboBox6, screen.ComboBox7, screen.ComboBox8, screen.ComboBox9, screen.ComboBox10}
        For i = 0 To 9
            boxes(i).SelectedItem = morse(i)
        Next
        Assert.Equal({"10 of 10 right"}, Check(screen))
        ' The third box (index 2) gets word 3 instead of word 2, so exactly one row is wrong and
        ' the message names row 3.
        boxes(2).SelectedItem = morse(3)
        Assert.Equal({"9 of 10 right" & vbCrLf & "Wrong: 3"}, Check(screen))
        screen.Button2.PerformClick()
        Assert.True(main.Visible)

        ShowMain(5).Button12.PerformClick()
        Dim writers = Forms.frmmatchwriters
        Assert.NotNull(writers.PictureBox1.Image)
        Assert.False(writers.PictureBox5.Visible)
        writers.ComboBox1.SelectedItem = "Stephen Chbosky"
        writers.ComboBox2.SelectedItem = "Josh Schaer"
        writers.ComboBox3.SelectedItem = "Jonathan E. Steinberg"
        Assert.Equal({"3 of 4 right" & vbCrLf & "Wrong: 4"}, Check(writers))
        writers.ComboBox4.SelectedItem = "Dan Shotz"
        Assert.Equal({"4 of 4 right"}, Check(writers))
    End Sub

End Class
