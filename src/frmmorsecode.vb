' Runs a scrambled-phrase guessing game. Loading applies colours from frmconfiguration and fills a
' fixed phrase list. The select button picks a random phrase and shows it shuffled, and the guess
' button checks the typed text against it. tempword carries the answer between the two buttons, so
' a guess made before any selection is reported incorrect.
Imports System.Text

Public Class frmmorsecode
    Dim lstWords As New List(Of String)
    Dim tempword As String
    Dim rndm As New Random
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Frmmain.Show()
        ' The form is hidden rather than closed, so the list and the current answer survive if it
        ' is shown again.
        Me.Hide()
    End Sub

    Private Function ScrambleWord(s As String) As String
        Dim sb As StringBuilder = New StringBuilder
        Dim lstS As List(Of Char) = s.ToList
        Dim t As Integer

        ' The upper bound is read once, so the loop runs once per original character even as lstS
        ' shrinks. Each pass moves one random remaining character into the result; for example,
        ' "ABC" might give C, then A, then B. Spaces are shuffled too, and an empty string gives
        ' an empty result.
        For i As Integer = 0 To lstS.Count - 1
            t = rndm.Next(0, lstS.Count)
            sb.Append(lstS(t))
            lstS.RemoveAt(t)
        Next
        Return sb.ToString

    End Function

    Private Sub frmmorsecode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblscrambled.BackColor = frmconfiguration.LBSColor.Color
        lblscrambled.ForeColor = frmconfiguration.FSColor.Color
        Me.BackColor = frmconfiguration.BGSColor.Color

        With lstWords
            .AddRange({"JERICHO PILOT",
                       "JERICHO FALLOUT",
                       "JERICHO THREE",
                       "HE KNOWS ROB",
                       "THERE IS A FIRE",
                       "THE EMP HITS",
                       "PRAY FOR NYC",
                       "ROB NOT FBI",
                       "1ST SURPRISE",
                       "IT BEGINS WITH",
                       "Six AND ENDS WITH",
                       "BLOODSHED",
                       "BLEEDING KS",
                       "Four DOWN Four TO GO",
                       "THEY WILL NEED IT",
                       "A COSTLY DEAL",
                       "ROB EXPOSED",
                       "WHO RAN RED BELL",
                       "ONE GOT AWAY",
                       "WE PLEDGE",
                       "ALLEGIANCE",
                       "TO THE FLAG",
                       "WE'RE BAAACK",
                       "J&R RAN BOXCAR",
                       "CALLER KNOWS ALL",
                       "A COSTLY DEATH",
                       "THO IT IS DARK",
                       "KNOW OUR FLAG",
                       "IS STILL THERE"})
        End With

    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        ' Next excludes its upper bound, so the index stays between 0 and Count - 1.
        tempword = lstWords(rndm.Next(0, lstWords.Count))
        lblscrambled.Text = ScrambleWord(tempword)
    End Sub


    Private Sub btnGuess_Click(sender As Object, e As EventArgs) Handles btnGuess.Click
        ' Only the input is trimmed, and the match is case-sensitive, so "Six AND ENDS WITH" must
        ' be typed with that exact casing.
        If String.Equals(tbguess.Text.Trim, tempword) Then
            MessageBox.Show("Correct", "Word Guess", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            MessageBox.Show("Incorrect", "Word Guess", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
