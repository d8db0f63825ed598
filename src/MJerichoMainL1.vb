''' <summary>
''' Runs a three-tile sliding puzzle on JerichoMainL1's buttons b1 to b4, where each button's Text
''' holds its tile number and "" marks the blank. jm1rLev1 deals tiles 1 to 3 in random order and
''' leaves b4 blank, jm1cblev1 slides one tile into the blank, and jm1fnLev1 tests for the solved
''' order. The three routines share state only through those buttons.
''' </summary>
Module MJerichoMainL1

    Sub jm1cblev1(ByRef bt1 As Button, ByRef bt2 As Button) ' changes the images
        ' Only a blank target accepts a move, and the routine does not check that the two buttons
        ' are neighbours.
        If bt2.Text = "" Then
            bt2.Text = bt1.Text
            If bt2.BackgroundImage IsNot Nothing Then bt2.BackgroundImage.Dispose()
            bt2.BackgroundImage = bt1.BackgroundImage
            bt1.Text = ""
            ' bt1 gets a freshly loaded blank image so the two buttons never hold the same Image
            ' object.
            bt1.BackgroundImage = Image.FromFile("images/jerichomain/level1/4.gif")
        End If
    End Sub

    Sub jm1rLev1() ' randomizes the images
        Dim err As Boolean
        Dim num, r, x As Integer
        Dim n(3) As Integer

        err = False
        num = 1
        n(x) = 1

        'then number to the rest of the array 
        Do While num <= 3
            Randomize()
            r = Int(((3 * Rnd()) + 1))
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
        MakeSolvable(n, 3)
        ReleaseTileImages(JerichoMainL1)
        JerichoMainL1.b1.Text = n(1)
        JerichoMainL1.b1.BackgroundImage = Image.FromFile("images/jerichomain/level1/" & n(1) & ".gif")
        JerichoMainL1.b2.Text = n(2)
        JerichoMainL1.b2.BackgroundImage = Image.FromFile("images/jerichomain/level1/" & n(2) & ".gif")
        JerichoMainL1.b3.Text = n(3)
        JerichoMainL1.b3.BackgroundImage = Image.FromFile("images/jerichomain/level1/" & n(3) & ".gif")
        JerichoMainL1.b4.Text = ""
        JerichoMainL1.b4.BackgroundImage = Image.FromFile("images/jerichomain/level1/4.gif")

    End Sub
    Sub jm1fnLev1() ' checks if you beat it
        If JerichoMainL1.b1.Text = "1" And JerichoMainL1.b2.Text = "2" And JerichoMainL1.b3.Text = "3" And JerichoMainL1.b4.Text = "" Then
            MsgBox("You Beat Level One, Try Level Two")
            Frmmain.Show()
            JerichoMainL1.Hide()
        End If
    End Sub
End Module
