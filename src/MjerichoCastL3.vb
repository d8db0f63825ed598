''' <summary>
''' Runs the sixteen-button sliding puzzle on JerichoCastL3 in the same shape as the two smaller
''' levels. jc3rLev2 deals a random order of 1 to 15 to b1 to b15 with b16 blank. jc3cblev2 moves a
''' tile into a blank button and loads 16.gif as the new blank. jc3fnLev2 checks for 1 to 15 in
''' order with b16 blank. Each button's Text carries the tile number and its image is loaded from
''' that same number, so an empty Text is the only marker of the blank.
''' </summary>
Module MjerichoCastL3
    Sub jc3cblev2(ByRef bt1 As Button, ByRef bt2 As Button)
        ' Only a blank target accepts a move, so clicking between two numbered tiles changes
        ' nothing.
        If bt2.Text = "" Then
            bt2.Text = bt1.Text
            ' bt2's old image is disposed before it is replaced. bt1's image object is then shared
            ' with bt2, so it must not be disposed, and bt1 gets a fresh load instead.
            If bt2.BackgroundImage IsNot Nothing Then bt2.BackgroundImage.Dispose()
            bt2.BackgroundImage = bt1.BackgroundImage
            bt1.Text = ""
            bt1.BackgroundImage = Image.FromFile("images/jerichocast/Level3/16.gif")
        End If
    End Sub 'third level first puzzle game blocks
    ''' <summary>
    ''' Builds a random order of 1 to 15 in slots 1 to 15, one for each of b1 to b15, and b16 is
    ''' always set blank.
    ''' </summary>
    Sub jc3rLev2()
        ' Indexes 1 to 15 hold the shuffled tiles, and index 16 is never written, so it stays 0.
        Dim LevelarraySizeOne(16) As Integer
        Dim k As Integer
        Dim m As Integer
        Dim isDub As Boolean
        Dim num As Integer
        isDub = False
        k = 1
        LevelarraySizeOne(m) = 1
        ' k is the next slot to fill, so the loop ends once slots 1 to 15 all hold distinct
        ' numbers.
        Do Until k > 15
            Randomize()
            ' Example: a Rnd of 0.5 gives Int(15 * 0.5 + 1) = 8. The result always runs from 1 to
            ' 15.
            num = Int((15 - 1 + 1) * Rnd() + 1)
            ' The scan includes slot k, which is still 0 and cannot equal a draw of at least 1.
            ' Example: with slots 1 to 3 holding 7, 2, 9, a draw of 2 is rejected and a draw of 4
            ' goes into slot 4.
            For m = 1 To k
                If (LevelarraySizeOne(m) = num) Then
                    isDub = True
                    Exit For
                End If
            Next
            If isDub Then
                isDub = False
            Else
                LevelarraySizeOne(k) = num
                k = k + 1
            End If
        Loop
        ' Only the first 15 slots are passed, which leaves out the blank, and the button
        ' assignments below read the array after this call.
        MakeSolvable(LevelarraySizeOne, 15)
        ReleaseTileImages(JerichoCastL3)
        ' Each tile's image file is named by its number, which keeps Text and picture matched. For
        ' example, a value of 12 gives Text "12" and Level3/12.gif.
        JerichoCastL3.b1.Text = LevelarraySizeOne(1)
        JerichoCastL3.b1.BackgroundImage = Image.FromFile("images/jerichocast/Level3/" & LevelarraySizeOne(1) & ".gif")
        JerichoCastL3.b2.Text = LevelarraySizeOne(2)
        JerichoCastL3.b2.BackgroundImage = Image.FromFile("images/jerichocast/Level3/" & LevelarraySizeOne(2) & ".gif")
        JerichoCastL3.b3.Text = LevelarraySizeOne(3)
        JerichoCastL3.b3.BackgroundImage = Image.FromFile("images/jerichocast/Level3/" & LevelarraySizeOne(3) & ".gif")
        JerichoCastL3.b4.Text = LevelarraySizeOne(4)
        JerichoCastL3.b4.BackgroundImage = Image.FromFile("images/jerichocast/Level3/" & LevelarraySizeOne(4) & ".gif")
        JerichoCastL3.b5.Text = LevelarraySizeOne(5)
        JerichoCastL3.b5.BackgroundImage = Image.FromFile("images/jerichocast/Level3/" & LevelarraySizeOne(5) & ".gif")
        JerichoCastL3.b6.Text = LevelarraySizeOne(6)
        JerichoCastL3.b6.BackgroundImage = Image.FromFile("images/jerichocast/Level3/" & LevelarraySizeOne(6) & ".gif")
        JerichoCastL3.b7.Text = LevelarraySizeOne(7)
        JerichoCastL3.b7.BackgroundImage = Image.FromFile("images/jerichocast/Level3/" & LevelarraySizeOne(7) & ".gif")
        JerichoCastL3.b8.Text = LevelarraySizeOne(8)
        JerichoCastL3.b8.BackgroundImage = Image.FromFile("images/jerichocast/Level3/" & LevelarraySizeOne(8) & ".gif")
        JerichoCastL3.b9.Text = LevelarraySizeOne(9)
        JerichoCastL3.b9.BackgroundImage = Image.FromFile("images/jerichocast/Level3/" & LevelarraySizeOne(9) & ".gif")
        JerichoCastL3.b10.Text = LevelarraySizeOne(10)
        JerichoCastL3.b10.BackgroundImage = Image.FromFile("images/jerichocast/Level3/" & LevelarraySizeOne(10) & ".gif")
        JerichoCastL3.b11.Text = LevelarraySizeOne(11)
        JerichoCastL3.b11.BackgroundImage = Image.FromFile("images/jerichocast/Level3/" & LevelarraySizeOne(11) & ".gif")
        JerichoCastL3.b12.Text = LevelarraySizeOne(12)
        JerichoCastL3.b12.BackgroundImage = Image.FromFile("images/jerichocast/Level3/" & LevelarraySizeOne(12) & ".gif")
        JerichoCastL3.b13.Text = LevelarraySizeOne(13)
        JerichoCastL3.b13.BackgroundImage = Image.FromFile("images/jerichocast/Level3/" & LevelarraySizeOne(13) & ".gif")
        JerichoCastL3.b14.Text = LevelarraySizeOne(14)
        JerichoCastL3.b14.BackgroundImage = Image.FromFile("images/jerichocast/Level3/" & LevelarraySizeOne(14) & ".gif")
        JerichoCastL3.b15.Text = LevelarraySizeOne(15)
        JerichoCastL3.b15.BackgroundImage = Image.FromFile("images/jerichocast/Level3/" & LevelarraySizeOne(15) & ".gif")
        JerichoCastL3.b16.Text = ""
        JerichoCastL3.b16.BackgroundImage = Image.FromFile("images/jerichocast/Level3/16.gif")
    End Sub 'third level one puzzle random numbers
    Sub jc3fnLev2()
        ' Texts are compared as strings, so "10" to "15" must match exactly, and And evaluates all
        ' sixteen tests before deciding.
        If JerichoCastL3.b1.Text = "1" And JerichoCastL3.b2.Text = "2" And JerichoCastL3.b3.Text = "3" And JerichoCastL3.b4.Text = "4" And JerichoCastL3.b5.Text = "5" And JerichoCastL3.b6.Text = "6" And JerichoCastL3.b7.Text = "7" And JerichoCastL3.b8.Text = "8" And JerichoCastL3.b9.Text = "9" And JerichoCastL3.b10.Text = "10" And JerichoCastL3.b11.Text = "11" And JerichoCastL3.b12.Text = "12" And JerichoCastL3.b13.Text = "13" And JerichoCastL3.b14.Text = "14" And JerichoCastL3.b15.Text = "15" And JerichoCastL3.b16.Text = "" Then
            MsgBox("You Beat Level Three, Try Another Puzzle")
            Frmmain.Show()
            JerichoCastL3.Hide()
        End If
    End Sub 'third level one puzzle solution 
End Module
