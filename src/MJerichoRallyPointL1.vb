''' <summary>
''' Runs the smallest sliding-tile puzzle on the JerichoRallyPointL1 form: three numbered tiles in
''' b1 to b3 and a blank in b4, with each button's Text as its tile number. jrp1rLev1 deals a
''' shuffled board, jrp1cblev1 slides a tile into the blank, and jrp1fnLev1 checks for 1, 2, 3 with
''' the blank last.
''' </summary>
Module MJerichoRallyPointL1
    ''' <summary>
    ''' Acts only when bt2 is blank. It disposes bt2's old image, passes bt1's image to bt2, and
    ''' reloads 4.gif as bt1's blank.
    ''' </summary>
    Public Sub jrp1cblev1(ByRef bt1 As Button, ByRef bt2 As Button)
        If bt2.Text = "" Then
            bt2.Text = bt1.Text
            If bt2.BackgroundImage IsNot Nothing Then bt2.BackgroundImage.Dispose()
            bt2.BackgroundImage = bt1.BackgroundImage
            bt1.Text = ""
            bt1.BackgroundImage = Image.FromFile("images/jerichorallypoint/level1/4.gif")
        Else : End If
    End Sub

    Public Sub jrp1rLev1()
        Dim i, j As Integer
        Dim IsToksibashir As Boolean = False
        Dim r As Integer
        Dim nums(3) As Integer

        i = 1
        nums(j) = 1
        While i <= 3
            Randomize()
            ' Rnd is below 1, so r is 1 to 3; for example, Rnd 0.5 gives Int(2.5) = 2.
            r = Int((3 * Rnd()) + 1)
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
        ' The buttons are filled from nums after MakeSolvable has had the array, so they show its
        ' final order.
        MakeSolvable(nums, 3)
        ReleaseTileImages(JerichoRallyPointL1)

        JerichoRallyPointL1.b1.Text = nums(1)
        JerichoRallyPointL1.b1.BackgroundImage = Image.FromFile("images/jerichorallypoint/level1/" & nums(1) & ".gif")

        JerichoRallyPointL1.b2.Text = nums(2)
        JerichoRallyPointL1.b2.BackgroundImage = Image.FromFile("images/jerichorallypoint/level1/" & nums(2) & ".gif")

        JerichoRallyPointL1.b3.Text = nums(3)
        JerichoRallyPointL1.b3.BackgroundImage = Image.FromFile("images/jerichorallypoint/level1/" & nums(3) & ".gif")

        JerichoRallyPointL1.b4.Text = ""
        JerichoRallyPointL1.b4.BackgroundImage = Image.FromFile("images/jerichorallypoint/level1/4.gif")
    End Sub

    Public Sub jrp1fnLev1()
        ' A win shows a message, returns to the main form and hides the puzzle form.
        If JerichoRallyPointL1.b1.Text = "1" And JerichoRallyPointL1.b2.Text = "2" And JerichoRallyPointL1.b3.Text = "3" And JerichoRallyPointL1.b4.Text = "" Then
            MsgBox("You Beat Level One, Try Level Two")
            Frmmain.Show()
            JerichoRallyPointL1.Hide()
        Else : End If
    End Sub
End Module
