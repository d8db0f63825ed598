''' <summary>
''' Runs a name-guessing game: Load applies colours from frmconfiguration and fills lstWords,
''' btnSelect stores a random name in tempword and shows a shuffled copy, and btnGuess checks the
''' typed guess against tempword.
''' </summary>
Public Class frmdirectorscramble

    ''' <summary>
    ''' Hiding rather than closing keeps lstWords and tempword for when the form is shown again.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Frmmain.Show()
        Me.Hide()
    End Sub
    Dim lstWords As New List(Of String)
    Dim tempword As String
    Dim rndm As New Random

    ''' <summary>
    ''' Repeatedly takes a random remaining character and removes it, so each character is used
    ''' exactly once, e.g. "Dan" may become "nDa"; an empty string gives an empty result.
    ''' </summary>
    Private Function ScrambleWord(ByVal s As String) As String
        Dim output As New System.Text.StringBuilder
        Dim input As List(Of Char) = s.ToList
        Dim index As Integer
        For i As Integer = 0 To input.Count - 1
            index = rndm.Next(0, input.Count)
            output.Append(input.Item(index))
            input.RemoveAt(index)
        Next
        Return output.ToString
    End Function

    Private Sub frmdirectorscramble_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblscrambled.BackColor = frmconfiguration.LBSColor.Color
        lblscrambled.ForeColor = frmconfiguration.FSColor.Color
        Me.BackColor = frmconfiguration.BGSColor.Color
        lstWords.AddRange({"Carol Barbee", "Keira Morrisette", "Dan Shotz", "Jonathan E. Steinberg", "Jon Turteltaub", "Karim Zreik", "Rick Tunell", "Stephen Chbosky", "Jack Clements", "Michael Ostrowski", "Nancy Won", "Mike Kelley", "Dan O'Shannon", "Frank Military", "Joy Gregory", "Matthew Federman", "Rob Fresco", "John Peter Kousakis", "John McNamara", "Stephen Scaia", "Ellen Herman", "Basil Moore", "Josh Schaer", "Robert D. Simon", "Chuck Stevenson"})
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        tempword = lstWords.Item(rndm.Next(0, lstWords.Count))
        lblscrambled.Text = ScrambleWord(tempword)

    End Sub

    Private Sub btnGuess_Click(sender As Object, e As EventArgs) Handles btnGuess.Click
        ' The comparison is case-sensitive and ordinal, and only outer spaces are trimmed, so
        ' inner spaces and periods must match exactly.
        If String.Equals(tbguess.Text.Trim, tempword) Then MessageBox.Show("Correct", "Word Guess", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) Else MessageBox.Show("Incorrect", "Word Guess", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
End Class
