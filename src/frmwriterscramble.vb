' Runs a scramble guessing game: on load it applies colors from frmconfiguration and fills
' lstWords, Select picks a random entry into tempword and shows a shuffled copy, and Guess
' compares the trimmed textbox text with tempword. Guess can only succeed after Select, since
' tempword is set nowhere else.
Imports System.Text


Public Class frmwriterscramble

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Frmmain.Show()
        Me.Hide()
    End Sub


    'Generate Some list of words to Scramble
    '------------------------------------
    Private lstWords As New List(Of String)
    Private tempword As String
    Private rndm As New Random

    ''' <summary>
    ''' Each pass draws a random index from the remaining characters and removes that character, so
    ''' every character appears exactly once; "abc" might give "cab", and an empty string returns
    ''' empty.
    ''' </summary>
    Private Function ScrambleWord(ByVal s As String) As String
        Dim si As Integer
        Dim outword As New StringBuilder
        Dim lstChars As List(Of Char) = s.ToList
        For i As Integer = 0 To lstChars.Count - 1
            si = rndm.Next(0, lstChars.Count)
            outword.Append(lstChars(si))
            lstChars.RemoveAt(si)
        Next
        Return outword.ToString
    End Function

    Private Sub frmwriterscramble_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblscrambled.BackColor = frmconfiguration.LBSColor.Color
        lblscrambled.ForeColor = frmconfiguration.FSColor.Color
        Me.BackColor = frmconfiguration.BGSColor.Color
        ' Spaces and punctuation in these names are shuffled along with the letters.
        lstWords.AddRange(New String() {"Stephen Chbosky", "Josh Schaer", "Jonathan E. Steinberg", "Carol Barbee", "Matthew Federman", "Stephen Scaia", "Dan Shotz", "Michael Ostrowski", "Robert Levine", "Nancy Won", "Joy Gregory", "Frank Military", "Ellen Herman", "Dan O'Shannon", "Karen Hall", "Mike Kelley", "Robbie Thompson", "Rob Fresco"})
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        tempword = lstWords(rndm.Next(0, lstWords.Count))
        lblscrambled.Text = ScrambleWord(tempword)
    End Sub

    Private Sub btnGuess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuess.Click
        ' The match is case-sensitive, and before any Select tempword is Nothing, so every guess
        ' reports Incorrect.
        If String.Equals(tbguess.Text.Trim, tempword) Then
            MessageBox.Show("Correct", "Word Guess", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            MessageBox.Show("Incorrect", "Word Guess", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
