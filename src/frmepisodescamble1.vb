''' <summary>
''' A word-scramble guessing game: on load, the form takes its colors from frmconfiguration and
''' fills a fixed list of phrases. btnSelect picks a phrase into tempword and shows it shuffled, and
''' btnGuess checks the typed text against tempword. One Random instance serves both the pick and
''' the shuffle.
''' </summary>
Public Class frmepisodescamble1
    Private lstWords As New List(Of String)
    Private tempword As String
    Dim rndm As New Random()

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Frmmain.Show()
        Me.Hide()

    End Sub
    Private Function ScrambleWord(ByVal s As String) As String
        Dim sb As New System.Text.StringBuilder
        Dim chars As List(Of Char) = s.ToList

        ' Each pass moves one random remaining character, spaces included, into the result, so
        ' every character appears exactly once; "aka" could become "kaa".
        For i As Integer = 0 To chars.Count - 1
            ' The upper bound is exclusive and tracks the shrinking list, so the index always
            ' stays in range.
            Dim removeindex As Integer = rndm.Next(0, chars.Count)
            sb.Append(chars(removeindex))
            chars.RemoveAt(removeindex)
        Next

        Return sb.ToString

    End Function

    Private Sub frmepisodescamble1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblscrambled.BackColor = frmconfiguration.LBSColor.Color
        lblscrambled.ForeColor = frmconfiguration.FSColor.Color
        Me.BackColor = frmconfiguration.BGSColor.Color
        lstWords.AddRange(New String() {"pilot", "fallout", "four horseman", "walls of jericho", "federal response", "nine point zero two", "long live the mayor", "rogue river", "crosswords", "red flag", "vox populi", "the day before", "blackjack", "heart of winter", "semper fidels", "winters end", "one man terrorist", "aka", "casus belli", "one if by land", "coalition of the willing", "why we fight", "reconstruction", "condor", "oversight", "termination for cause", "jennings and rall", "sedition", "patriots and tyrants"})

    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        tempword = lstWords(rndm.Next(0, lstWords.Count))
        lblscrambled.Text = ScrambleWord(tempword)

    End Sub

    Private Sub btnGuess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuess.Click
        ' The comparison is ordinal and case-sensitive, and only outer whitespace is trimmed.
        ' Before any selection tempword is Nothing, so this gives Incorrect.
        If String.Equals(tbguess.Text.Trim, tempword) Then
            MessageBox.Show("Correct", "Word Guess", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        MessageBox.Show("Incorrect", "Word Guess", MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Sub
End Class
