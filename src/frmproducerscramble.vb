' Runs the same scramble-and-guess game over a list of names. Load sets the colours from
' frmconfiguration and fills the list. Select stores a random entry in tempword and displays it
' shuffled, and Guess compares the typed text with tempword. Selection has to come first, or every
' guess is judged incorrect.
Imports System.Text

Public Class frmproducerscramble
    Dim lstWords As New List(Of String)
    Dim tempword As String
    Dim rndm As New Random
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Frmmain.Show()
        Me.Hide()
    End Sub

    Private Function ScrambleWord(s As String) As String
        Dim sb As StringBuilder = New StringBuilder
        Dim lstS As List(Of Char) = s.ToList
        Dim t As Integer

        ' Each pass removes the character it appends, and the count is fixed at loop start, so
        ' every character, including spaces and dots, appears exactly once in the result.
        For i As Integer = 0 To lstS.Count - 1
            t = rndm.Next(0, lstS.Count)
            sb.Append(lstS(t))
            lstS.RemoveAt(t)
        Next
        Return sb.ToString

    End Function

    Private Sub frmproducerscramble_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblscrambled.BackColor = frmconfiguration.LBSColor.Color
        lblscrambled.ForeColor = frmconfiguration.FSColor.Color
        Me.BackColor = frmconfiguration.BGSColor.Color

        With lstWords
            .AddRange({"Guy Norman Bee",
                       "Sanford Bookstaver",
                       "James Whitmore Jr",
                       "Martha Mitchell",
                       "Jon Turteltaub",
                       "Steve Gomer",
                       "Seith Mann",
                       "Duane Clark",
                       "Paul McCrane",
                       "J. Miller Tobin",
                       "Matt Earl Beesley",
                       "Steven DePaul",
                       "Kevin Dowling",
                       "Christine Moore",
                       "Helen Shaver",
                       "Steve Boyum",
                       "Christopher Leitch",
                       "John Peters",
                       "Scott Peters"})


        End With

    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        ' tempword keeps the unscrambled entry, because the label shows only the shuffled text.
        tempword = lstWords(rndm.Next(0, lstWords.Count))
        lblscrambled.Text = ScrambleWord(tempword)
    End Sub


    Private Sub btnGuess_Click(sender As Object, e As EventArgs) Handles btnGuess.Click
        ' The check is case-sensitive and trims only the typed text, so capitals, spaces and
        ' punctuation inside the name must match exactly.
        If String.Equals(tbguess.Text.Trim, tempword) Then
            MessageBox.Show("Correct", "Word Guess", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            MessageBox.Show("Incorrect", "Word Guess", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
