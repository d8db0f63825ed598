''' <summary>
''' Runs the fifteen-tile sliding puzzle on JerichoGreenFamilyL3's sixteen buttons, reading each
''' button's Text as its tile number and "" as the blank. jg3rLev2 fills b1 to b15 with a random
''' arrangement of 1 to 15, passes it through MakeSolvable and ReleaseTileImages, then loads the
''' matching images and leaves b16 blank. jg3cblev2 moves a tile into the blank one click at a time,
''' and jg3fnLev2 checks every button against its position to detect the win.
''' </summary>
Module MjerichoGreenFamilyL3

    ''' <summary>
    ''' Moves bt1's tile into bt2 when bt2 is blank: bt2 takes bt1's number and image object, and
    ''' bt1 becomes the blank.
    ''' </summary>
    Sub jg3cblev2(ByRef bt1 As Button, ByRef bt2 As Button) ' changes the images
        If bt2.Text = "" Then
            bt2.Text = bt1.Text
            If bt2.BackgroundImage IsNot Nothing Then bt2.BackgroundImage.Dispose()
            bt2.BackgroundImage = bt1.BackgroundImage
            bt1.Text = ""
            ' A new blank is loaded rather than reusing bt2's old image, because that old image
            ' was disposed a few lines earlier.
            bt1.BackgroundImage = Image.FromFile("images/jerichogreen/Level3/16.gif")
        End If
    End Sub

    Sub jg3rLev2() ' randomizes the images
        Dim err As Boolean
        Dim num, r, x As Integer
        Dim n(16) As Integer

        err = False
        num = 1
        n(x) = 1

        'then number to the rest of the array 
        Do While num <= 15
            Randomize()
            ' Rnd is in [0,1), so r is 1 to 15: Rnd 0 gives 1, Rnd 0.99 gives Int(15.85) = 15.
            r = Int(((15 * Rnd()) + 1))
            ' The scan runs up to num, which includes the empty slot n(num); that slot still holds
            ' 0 and r is at least 1, so it never counts as a match.
            For x = 1 To num
                If n(x) = r Then
                    err = True
                    Exit For
                End If
            Next x
            ' A repeat is dropped and redrawn without advancing num, so the loop ends only once 15
            ' distinct values are kept.
            If err = True Then
                err = False
            Else
                n(num) = r
                num = num + 1
            End If
        Loop
        ' n(1) to n(15) are handed over before any button is touched, so whatever MakeSolvable
        ' leaves in the array is what gets displayed.
        MakeSolvable(n, 15)
        ReleaseTileImages(JerichoGreenFamilyL3)
        ' Tiles go onto buttons in name order, so if n(1) is 7, b1 shows "7" with 7.gif.
        JerichoGreenFamilyL3.b1.Text = n(1)
        JerichoGreenFamilyL3.b1.BackgroundImage = Image.FromFile("images/jerichogreen/Level3/" & n(1) & ".gif")
        JerichoGreenFamilyL3.b2.Text = n(2)
        JerichoGreenFamilyL3.b2.BackgroundImage = Image.FromFile("images/jerichogreen/Level3/" & n(2) & ".gif")
        JerichoGreenFamilyL3.b3.Text = n(3)
        JerichoGreenFamilyL3.b3.BackgroundImage = Image.FromFile("images/jerichogreen/Level3/" & n(3) & ".gif")
        JerichoGreenFamilyL3.b4.Text = n(4)
        JerichoGreenFamilyL3.b4.BackgroundImage = Image.FromFile("images/jerichogreen/Level3/" & n(4) & ".gif")
        JerichoGreenFamilyL3.b5.Text = n(5)
        JerichoGreenFamilyL3.b5.BackgroundImage = Image.FromFile("images/jerichogreen/Level3/" & n(5) & ".gif")
        JerichoGreenFamilyL3.b6.Text = n(6)
        JerichoGreenFamilyL3.b6.BackgroundImage = Image.FromFile("images/jerichogreen/Level3/" & n(6) & ".gif")
        JerichoGreenFamilyL3.b7.Text = n(7)
        JerichoGreenFamilyL3.b7.BackgroundImage = Image.FromFile("images/jerichogreen/Level3/" & n(7) & ".gif")
        JerichoGreenFamilyL3.b8.Text = n(8)
        JerichoGreenFamilyL3.b8.BackgroundImage = Image.FromFile("images/jerichogreen/Level3/" & n(8) & ".gif")
        JerichoGreenFamilyL3.b9.Text = n(9)
        JerichoGreenFamilyL3.b9.BackgroundImage = Image.FromFile("images/jerichogreen/Level3/" & n(9) & ".gif")
        JerichoGreenFamilyL3.b10.Text = n(10)
        JerichoGreenFamilyL3.b10.BackgroundImage = Image.FromFile("images/jerichogreen/Level3/" & n(10) & ".gif")
        JerichoGreenFamilyL3.b11.Text = n(11)
        JerichoGreenFamilyL3.b11.BackgroundImage = Image.FromFile("images/jerichogreen/Level3/" & n(11) & ".gif")
        JerichoGreenFamilyL3.b12.Text = n(12)
        JerichoGreenFamilyL3.b12.BackgroundImage = Image.FromFile("images/jerichogreen/Level3/" & n(12) & ".gif")
        JerichoGreenFamilyL3.b13.Text = n(13)
        JerichoGreenFamilyL3.b13.BackgroundImage = Image.FromFile("images/jerichogreen/Level3/" & n(13) & ".gif")
        JerichoGreenFamilyL3.b14.Text = n(14)
        JerichoGreenFamilyL3.b14.BackgroundImage = Image.FromFile("images/jerichogreen/Level3/" & n(14) & ".gif")
        JerichoGreenFamilyL3.b15.Text = n(15)
        JerichoGreenFamilyL3.b15.BackgroundImage = Image.FromFile("images/jerichogreen/Level3/" & n(15) & ".gif")
        ' The blank always starts in b16, the same place the win check expects it.
        JerichoGreenFamilyL3.b16.Text = ""
        JerichoGreenFamilyL3.b16.BackgroundImage = Image.FromFile("images/jerichogreen/Level3/16.gif")


    End Sub
    Sub jg3fnLev2() ' checks if you beat it
        ' Each test compares the button's Text as a string with its position, so the puzzle counts
        ' as solved only when b1 to b15 read 1 to 15 in order and b16 is blank.
        If JerichoGreenFamilyL3.b1.Text = "1" And JerichoGreenFamilyL3.b2.Text = "2" And JerichoGreenFamilyL3.b3.Text = "3" And JerichoGreenFamilyL3.b4.Text = "4" And JerichoGreenFamilyL3.b5.Text = "5" And JerichoGreenFamilyL3.b6.Text = "6" And JerichoGreenFamilyL3.b7.Text = "7" And JerichoGreenFamilyL3.b8.Text = "8" And JerichoGreenFamilyL3.b9.Text = "9" And JerichoGreenFamilyL3.b10.Text = "10" And JerichoGreenFamilyL3.b11.Text = "11" And JerichoGreenFamilyL3.b12.Text = "12" And JerichoGreenFamilyL3.b13.Text = "13" And JerichoGreenFamilyL3.b14.Text = "14" And JerichoGreenFamilyL3.b15.Text = "15" And JerichoGreenFamilyL3.b16.Text = "" Then
            MsgBox("You Beat Level Three, Try Another Puzzle")
            Frmmain.Show()
            JerichoGreenFamilyL3.Hide()
        End If
    End Sub
End Module
