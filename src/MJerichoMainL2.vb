''' <summary>
''' Runs the eight-tile version of the sliding puzzle on JerichoMainL2's nine buttons, with Text as
''' the tile number and "" as the blank. jmcrLev1 deals tiles 1 to 8 into b1 to b8 and leaves b9
''' blank, jmcblev1 moves a tile into the blank, and jmcfnLev1 reports a win when every tile sits on
''' the button of its own number.
''' </summary>
Module MJerichoMainL2

    Sub jmcblev1(ByRef bt1 As Button, ByRef bt2 As Button) ' changes the images
        If bt2.Text = "" Then
            bt2.Text = bt1.Text
            ' The image being replaced is the blank one loaded from 9.gif, so it is disposed here
            ' to free it before bt1's image takes its place.
            If bt2.BackgroundImage IsNot Nothing Then bt2.BackgroundImage.Dispose()
            bt2.BackgroundImage = bt1.BackgroundImage
            bt1.Text = ""
            bt1.BackgroundImage = Image.FromFile("images/jerichomain/Level2/9.gif")
        End If
    End Sub

    Sub jmcrLev1() ' randomizes the images
        Dim err As Boolean
        Dim num, r, x As Integer
        Dim n(8) As Integer

        err = False
        num = 1
        n(x) = 1

        'then number to the rest of the array 
        Do While num <= 8
            Randomize()
            ' Rnd is below 1, so r lands in 1 to 8, and duplicates are redrawn by the loop until
            ' all eight values are distinct.
            r = Int(((8 * Rnd()) + 1))
            For x = 1 To num
                If n(x) = r Then
                    err = True
                    Exit For
                End If
            Next x
            If err = True Then
                err = False
            Else
                n(num) = r
                num = num + 1
            End If
        Loop
        MakeSolvable(n, 8)
        ReleaseTileImages(JerichoMainL2)
        ' Assigning an Integer to Text stores its digits, so tile 5 shows "5" and loads 5.gif,
        ' keeping label and picture in step for the win check.
        JerichoMainL2.b1.Text = n(1)
        JerichoMainL2.b1.BackgroundImage = Image.FromFile("images/jerichomain/Level2/" & n(1) & ".gif")
        JerichoMainL2.b2.Text = n(2)
        JerichoMainL2.b2.BackgroundImage = Image.FromFile("images/jerichomain/Level2/" & n(2) & ".gif")
        JerichoMainL2.b3.Text = n(3)
        JerichoMainL2.b3.BackgroundImage = Image.FromFile("images/jerichomain/Level2/" & n(3) & ".gif")
        JerichoMainL2.b4.Text = n(4)
        JerichoMainL2.b4.BackgroundImage = Image.FromFile("images/jerichomain/Level2/" & n(4) & ".gif")
        JerichoMainL2.b5.Text = n(5)
        JerichoMainL2.b5.BackgroundImage = Image.FromFile("images/jerichomain/Level2/" & n(5) & ".gif")
        JerichoMainL2.b6.Text = n(6)
        JerichoMainL2.b6.BackgroundImage = Image.FromFile("images/jerichomain/Level2/" & n(6) & ".gif")
        JerichoMainL2.b7.Text = n(7)
        JerichoMainL2.b7.BackgroundImage = Image.FromFile("images/jerichomain/Level2/" & n(7) & ".gif")
        JerichoMainL2.b8.Text = n(8)
        JerichoMainL2.b8.BackgroundImage = Image.FromFile("images/jerichomain/Level2/" & n(8) & ".gif")
        JerichoMainL2.b9.Text = ""
        JerichoMainL2.b9.BackgroundImage = Image.FromFile("images/jerichomain/Level2/9.gif")
    End Sub
    Sub jmcfnLev1() ' checks if you beat it
        If JerichoMainL2.b1.Text = "1" And JerichoMainL2.b2.Text = "2" And JerichoMainL2.b3.Text = "3" And JerichoMainL2.b4.Text = "4" And JerichoMainL2.b5.Text = "5" And JerichoMainL2.b6.Text = "6" And JerichoMainL2.b7.Text = "7" And JerichoMainL2.b8.Text = "8" And JerichoMainL2.b9.Text = "" Then
            MsgBox("You Beat Level Two, Try Level Three")
            Frmmain.Show()
            JerichoMainL2.Hide()
        End If
    End Sub
End Module
