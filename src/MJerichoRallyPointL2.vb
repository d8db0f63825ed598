''' <summary>
''' Runs an eight-tile sliding puzzle on the JerichoRallyPointL2 form, with tiles in b1 to b8 and
''' the blank in b9. Each button's Text carries its tile number, which is what the move and win
''' checks read; its background image is the matching numbered GIF from the Level2 folder. jrpcrLev1
''' shuffles and deals, jrpcblev1 moves a tile into the blank, and jrpcfnLev1 tests for the solved
''' order.
''' </summary>
Module MJerichoRallyPointL2

    ''' <summary>
    ''' Does nothing unless bt2 is the blank; then the tile's number and image pass to bt2, and bt1
    ''' becomes the blank with 9.gif.
    ''' </summary>
    Public Sub jrpcblev1(ByRef bt1 As Button, ByRef bt2 As Button)
        If bt2.Text = "" Then
            bt2.Text = bt1.Text
            If bt2.BackgroundImage IsNot Nothing Then bt2.BackgroundImage.Dispose()
            bt2.BackgroundImage = bt1.BackgroundImage
            bt1.Text = ""
            bt1.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level2/9.gif")
        Else : End If
    End Sub

    Public Sub jrpcrLev1()
        Dim i, j As Integer
        Dim IsToksibashir As Boolean = False
        Dim r As Integer
        Dim nums(8) As Integer

        i = 1
        nums(j) = 1
        While i <= 8
            Randomize()
            ' r is 1 to 8: Rnd 0.99 gives Int(8.92) = 8, and Rnd 0 gives 1. A draw already in
            ' nums(1..i) is rejected and drawn again.
            r = Int((8 * Rnd()) + 1)
            For j = 1 To i
                If nums(j) = r Then
                    IsToksibashir = True
                    Exit For
                End If
            Next

            If IsToksibashir Then
                IsToksibashir = False
            Else
                nums(i) = r
                i = i + 1
            End If
        End While
        ' The shuffled array goes to MakeSolvable before the buttons are filled, so the board
        ' reflects whatever it leaves in nums.
        MakeSolvable(nums, 8)
        ReleaseTileImages(JerichoRallyPointL2)

        JerichoRallyPointL2.b1.Text = nums(1)
        JerichoRallyPointL2.b1.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level2/" & nums(1) & ".gif")

        JerichoRallyPointL2.b2.Text = nums(2)
        JerichoRallyPointL2.b2.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level2/" & nums(2) & ".gif")

        JerichoRallyPointL2.b3.Text = nums(3)
        JerichoRallyPointL2.b3.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level2/" & nums(3) & ".gif")

        JerichoRallyPointL2.b4.Text = nums(4)
        JerichoRallyPointL2.b4.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level2/" & nums(4) & ".gif")

        JerichoRallyPointL2.b5.Text = nums(5)
        JerichoRallyPointL2.b5.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level2/" & nums(5) & ".gif")

        JerichoRallyPointL2.b6.Text = nums(6)
        JerichoRallyPointL2.b6.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level2/" & nums(6) & ".gif")

        JerichoRallyPointL2.b7.Text = nums(7)
        JerichoRallyPointL2.b7.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level2/" & nums(7) & ".gif")

        JerichoRallyPointL2.b8.Text = nums(8)
        JerichoRallyPointL2.b8.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level2/" & nums(8) & ".gif")

        ' b9 is always dealt as the blank, so a fresh board has exactly one empty Text.
        JerichoRallyPointL2.b9.Text = ""
        JerichoRallyPointL2.b9.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level2/9.gif")
    End Sub

    Public Sub jrpcfnLev1()
        ' Solved means b1 to b8 read "1" to "8" and b9 is empty; the message then sends the player
        ' back to the main form.
        If JerichoRallyPointL2.b1.Text = "1" And JerichoRallyPointL2.b2.Text = "2" And JerichoRallyPointL2.b3.Text = "3" And JerichoRallyPointL2.b4.Text = "4" And JerichoRallyPointL2.b5.Text = "5" And JerichoRallyPointL2.b6.Text = "6" And JerichoRallyPointL2.b7.Text = "7" And JerichoRallyPointL2.b8.Text = "8" And JerichoRallyPointL2.b9.Text = "" Then
            MsgBox("You Beat Level Two, Try Level Three")
            Frmmain.Show()
            JerichoRallyPointL2.Hide()
        Else : End If
    End Sub
End Module
