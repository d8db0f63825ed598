''' <summary>
''' Runs a sliding-tile puzzle on the JerichoMainL3 form, with fifteen numbered tiles in b1 to b15
''' and one blank button, b16. Each button's Text holds its tile number, and that Text is the only
''' state the moves and the win check read; the background image just shows the matching numbered
''' GIF. jm3rLev2 deals a new shuffled board, jm3cblev2 slides a tile into the blank, and jm3fnLev2
''' tests whether the board reads 1 to 15 with the blank last.
''' </summary>
Module MjerichoMainL3

    ''' <summary>
    ''' Moves the tile in bt1 into bt2 only when bt2 is the blank (empty Text); otherwise nothing
    ''' changes, and the two buttons are not checked for being neighbours. bt2's old image is
    ''' disposed before it is replaced. bt1's image object is handed to bt2 rather than reloaded, so
    ''' bt1 then gets a freshly loaded blank image instead of sharing it.
    ''' </summary>
    Public Sub jm3cblev2(ByRef bt1 As Button, ByRef bt2 As Button)
        If bt2.Text = "" Then
            bt2.Text = bt1.Text
            If bt2.BackgroundImage IsNot Nothing Then bt2.BackgroundImage.Dispose()
            bt2.BackgroundImage = bt1.BackgroundImage
            bt1.Text = ""
            bt1.BackgroundImage = Image.FromFile("images/jerichomain/Level3/16.gif")
        Else : End If
    End Sub

    Public Sub jm3rLev2()
        Dim i, j As Integer
        Dim IsToksibashir As Boolean = False
        Dim r As Integer
        ' nums is sized 0 to 16, but only slots 1 to 15 are dealt, one per tile.
        Dim nums(16) As Integer

        i = 1
        nums(j) = 1
        ' Each slot keeps drawing until it gets a number not used in nums(1..i-1). This gives 1 to
        ' 15 in random order without repeats, one for each tile b1 to b15.
        While i <= 15
            Randomize()
            ' Int(15 * Rnd() + 1) is 1 to 15. For example, Rnd 0.99 gives Int(15.85) = 15.
            r = Int((15 * Rnd()) + 1)
            ' The scan runs up to i, so it also reaches the slot about to be filled; that slot
            ' still holds 0, which never equals r because r is at least 1.
            For j = 1 To i
                If nums(j) = r Then
                    IsToksibashir = True
                    Exit For
                End If
            Next

            ' A repeat throws the draw away and resets the flag without moving i, so the loop ends
            ' only once all 15 slots are filled. Near the end most draws are rejected: with 14
            ' slots filled, only 1 draw in 15 is kept.
            If IsToksibashir Then
                IsToksibashir = False
            Else
                nums(i) = r
                i = i + 1
            End If
        End While
        ' MakeSolvable receives the array itself, so the buttons below show whatever order it
        ' leaves in nums. ReleaseTileImages is called on the form before the new images are
        ' assigned.
        MakeSolvable(nums, 15)
        ReleaseTileImages(JerichoMainL3)

        ' Text is set from the Integer, which gives strings such as "7" that jm3fnLev2 later
        ' compares; the image file is chosen by the same number, so tile 7 shows 7.gif.
        JerichoMainL3.b1.Text = nums(1)
        JerichoMainL3.b1.BackgroundImage = Image.FromFile("images/jerichomain/Level3/" & nums(1) & ".gif")

        JerichoMainL3.b2.Text = nums(2)
        JerichoMainL3.b2.BackgroundImage = Image.FromFile("images/jerichomain/Level3/" & nums(2) & ".gif")

        JerichoMainL3.b3.Text = nums(3)
        JerichoMainL3.b3.BackgroundImage = Image.FromFile("images/jerichomain/Level3/" & nums(3) & ".gif")

        JerichoMainL3.b4.Text = nums(4)
        JerichoMainL3.b4.BackgroundImage = Image.FromFile("images/jerichomain/Level3/" & nums(4) & ".gif")

        JerichoMainL3.b5.Text = nums(5)
        JerichoMainL3.b5.BackgroundImage = Image.FromFile("images/jerichomain/Level3/" & nums(5) & ".gif")

        JerichoMainL3.b6.Text = nums(6)
        JerichoMainL3.b6.BackgroundImage = Image.FromFile("images/jerichomain/Level3/" & nums(6) & ".gif")

        JerichoMainL3.b7.Text = nums(7)
        JerichoMainL3.b7.BackgroundImage = Image.FromFile("images/jerichomain/Level3/" & nums(7) & ".gif")

        JerichoMainL3.b8.Text = nums(8)
        JerichoMainL3.b8.BackgroundImage = Image.FromFile("images/jerichomain/Level3/" & nums(8) & ".gif")

        JerichoMainL3.b9.Text = nums(9)
        JerichoMainL3.b9.BackgroundImage = Image.FromFile("images/jerichomain/Level3/" & nums(9) & ".gif")

        JerichoMainL3.b10.Text = nums(10)
        JerichoMainL3.b10.BackgroundImage = Image.FromFile("images/jerichomain/Level3/" & nums(10) & ".gif")

        JerichoMainL3.b11.Text = nums(11)
        JerichoMainL3.b11.BackgroundImage = Image.FromFile("images/jerichomain/Level3/" & nums(11) & ".gif")

        JerichoMainL3.b12.Text = nums(12)
        JerichoMainL3.b12.BackgroundImage = Image.FromFile("images/jerichomain/Level3/" & nums(12) & ".gif")

        JerichoMainL3.b13.Text = nums(13)
        JerichoMainL3.b13.BackgroundImage = Image.FromFile("images/jerichomain/Level3/" & nums(13) & ".gif")

        JerichoMainL3.b14.Text = nums(14)
        JerichoMainL3.b14.BackgroundImage = Image.FromFile("images/jerichomain/Level3/" & nums(14) & ".gif")

        JerichoMainL3.b15.Text = nums(15)
        JerichoMainL3.b15.BackgroundImage = Image.FromFile("images/jerichomain/Level3/" & nums(15) & ".gif")

        ' The blank always starts in b16 with empty Text, which is the mark jm3cblev2 looks for
        ' when moving a tile.
        JerichoMainL3.b16.Text = ""
        JerichoMainL3.b16.BackgroundImage = Image.FromFile("images/jerichomain/Level3/16.gif")
    End Sub

    Public Sub jm3fnLev2()
        ' The board counts as solved only when the Texts read "1" to "15" in order and b16 is
        ' empty; one wrong button fails the whole test.
        If JerichoMainL3.b1.Text = "1" And JerichoMainL3.b2.Text = "2" And JerichoMainL3.b3.Text = "3" And JerichoMainL3.b4.Text = "4" And JerichoMainL3.b5.Text = "5" And JerichoMainL3.b6.Text = "6" And JerichoMainL3.b7.Text = "7" And JerichoMainL3.b8.Text = "8" And JerichoMainL3.b9.Text = "9" And JerichoMainL3.b10.Text = "10" And JerichoMainL3.b11.Text = "11" And JerichoMainL3.b12.Text = "12" And JerichoMainL3.b13.Text = "13" And JerichoMainL3.b14.Text = "14" And JerichoMainL3.b15.Text = "15" And JerichoMainL3.b16.Text = "" Then
            MsgBox("You Beat Level Three, Try Another Puzzle")
            ' On a win the main form is shown and this puzzle form is hidden, not closed.
            Frmmain.Show()
            JerichoMainL3.Hide()
        Else : End If
    End Sub
End Module
