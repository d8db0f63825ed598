''' <summary>
''' Runs an eight-tile sliding puzzle on JerichoActors1L2's nine buttons. Tile numbers are held in
''' Text, and pictures are loaded from images/jerichoactors1/Level2, with 9.gif as the blank.
''' ja12crLev1 deals a shuffled board, ja12cblev1 slides a tile into the empty button, and
''' ja12cfnLev1 checks for the finished order.
''' </summary>
Module MJerichoActors1L2

    Sub ja12cblev1(ByRef bt1 As Button, ByRef bt2 As Button)
        If bt2.Text = "" Then
            bt2.Text = bt1.Text
            If bt2.BackgroundImage IsNot Nothing Then bt2.BackgroundImage.Dispose()
            bt2.BackgroundImage = bt1.BackgroundImage
            bt1.Text = ""
            ' The vacated button gets its own freshly loaded 9.gif. When that button later becomes
            ' bt2, the Dispose call frees only this copy.
            bt1.BackgroundImage = Image.FromFile("images/jerichoactors1/Level2/9.gif")
        End If
    End Sub

    Sub ja12crLev1()
        Dim d As Boolean = False
        Dim x, r1, i As Integer
        Dim num(8) As Integer
        x = 1
        num(i) = 1
        ' Fills num(1..8) with a random permutation of 1 to 8 by drawing and retrying on repeats.
        ' num(x) is still 0 during the scan, so a draw never matches the slot it is about to fill.
        While x <= 8
            Randomize()
            r1 = Int((8 * Rnd()) + 1)
            For i = 1 To x
                If num(i) = r1 Then
                    d = True
                    Exit For
                End If
            Next
            If d = True Then
                d = False
            Else
                num(x) = r1
                x = x + 1
            End If
        End While
        ' The order goes through MakeSolvable, and the form goes through ReleaseTileImages, before
        ' any button is reassigned. Each Text receives the integer as a string: for example,
        ' num(4) = 7 puts "7" on b4 and loads Level2/7.gif.
        MakeSolvable(num, 8)
        ReleaseTileImages(JerichoActors1L2)
        JerichoActors1L2.b1.Text = num(1)
        JerichoActors1L2.b1.BackgroundImage = Image.FromFile("images/jerichoactors1/Level2/" & num(1) & ".gif")
        JerichoActors1L2.b2.Text = num(2)
        JerichoActors1L2.b2.BackgroundImage = Image.FromFile("images/jerichoactors1/Level2/" & num(2) & ".gif")
        JerichoActors1L2.b3.Text = num(3)
        JerichoActors1L2.b3.BackgroundImage = Image.FromFile("images/jerichoactors1/Level2/" & num(3) & ".gif")
        JerichoActors1L2.b4.Text = num(4)
        JerichoActors1L2.b4.BackgroundImage = Image.FromFile("images/jerichoactors1/Level2/" & num(4) & ".gif")
        JerichoActors1L2.b5.Text = num(5)
        JerichoActors1L2.b5.BackgroundImage = Image.FromFile("images/jerichoactors1/Level2/" & num(5) & ".gif")
        JerichoActors1L2.b6.Text = num(6)
        JerichoActors1L2.b6.BackgroundImage = Image.FromFile("images/jerichoactors1/Level2/" & num(6) & ".gif")
        JerichoActors1L2.b7.Text = num(7)
        JerichoActors1L2.b7.BackgroundImage = Image.FromFile("images/jerichoactors1/Level2/" & num(7) & ".gif")
        JerichoActors1L2.b8.Text = num(8)
        JerichoActors1L2.b8.BackgroundImage = Image.FromFile("images/jerichoactors1/Level2/" & num(8) & ".gif")
        JerichoActors1L2.b9.Text = ""
        JerichoActors1L2.b9.BackgroundImage = Image.FromFile("images/jerichoactors1/Level2/9.gif")
    End Sub

    Sub ja12cfnLev1()
        ' Solved means b1 to b8 read "1" to "8" in order and b9 is blank. Any other arrangement
        ' leaves the form open.
        If JerichoActors1L2.b1.Text = "1" And JerichoActors1L2.b2.Text = "2" And JerichoActors1L2.b3.Text = "3" And JerichoActors1L2.b4.Text = "4" And JerichoActors1L2.b5.Text = "5" And JerichoActors1L2.b6.Text = "6" And JerichoActors1L2.b7.Text = "7" And JerichoActors1L2.b8.Text = "8" And JerichoActors1L2.b9.Text = "" Then
            MsgBox("You Beat Level Two, Now Try Level Three")
            Frmmain.Show()
            JerichoActors1L2.Hide()
        End If
    End Sub
End Module
