''' <summary>
''' Runs a fifteen-tile sliding puzzle on JerichoActors1L3's sixteen buttons, using pictures from
''' images/jerichoactors1/Level3. Each button's Text carries its tile number, and the blank is b16
''' with an empty Text and 16.gif. ja13rLev2 draws a random order of 1 to 15, passes it through
''' MakeSolvable, and loads the matching pictures. ja13cblev2 moves a tile into an empty button, and
''' ja13fnLev2 returns to Frmmain once the tiles read 1 to 15 in order.
''' </summary>
Module MjerichoActors1L3

    ''' <summary>
    ''' Does nothing unless bt2 is blank. The old picture on bt2 is disposed before being replaced.
    ''' bt1's picture now belongs to bt2, so it is not disposed, and bt1 gets a newly loaded 16.gif.
    ''' </summary>
    Sub ja13cblev2(ByRef bt1 As Button, ByRef bt2 As Button)
        If bt2.Text = "" Then
            bt2.Text = bt1.Text
            If bt2.BackgroundImage IsNot Nothing Then bt2.BackgroundImage.Dispose()
            bt2.BackgroundImage = bt1.BackgroundImage
            bt1.Text = ""
            bt1.BackgroundImage = Image.FromFile("images/jerichoactors1/Level3/16.gif")
        End If
    End Sub

    Sub ja13rLev2()
        Dim d As Boolean = False
        Dim x, r1, i As Integer
        ' Declared with upper bound 16, but the dealing only fills indices 1 to 15, because b16 is
        ' always the blank.
        Dim num(16) As Integer
        x = 1
        num(i) = 1
        ' Runs until each index 1 to 15 holds a distinct value. Each draw is checked against
        ' num(1..x), where num(x) is still 0 and cannot match.
        While x <= 15
            Randomize()
            ' Rnd is below 1, so this yields 1 to 15; e.g. 0.5 gives Int(8.5) = 8.
            r1 = Int((15 * Rnd()) + 1)
            For i = 1 To x
                If num(i) = r1 Then
                    d = True
                    Exit For
                End If
            Next
            ' A repeat clears the flag and draws again without advancing x. A new value is stored
            ' at num(x), and x moves on.
            If d = True Then
                d = False
            Else
                num(x) = r1
                x = x + 1
            End If
        End While
        ' MakeSolvable receives the permutation, and ReleaseTileImages receives the form, before
        ' the buttons are overwritten.
        MakeSolvable(num, 15)
        ReleaseTileImages(JerichoActors1L3)
        ' The Integer is converted to its decimal string. For example, num(1) = 12 sets Text to
        ' "12" and loads Level3/12.gif.
        JerichoActors1L3.b1.Text = num(1)
        JerichoActors1L3.b1.BackgroundImage = Image.FromFile("images/jerichoactors1/Level3/" & num(1) & ".gif")
        JerichoActors1L3.b2.Text = num(2)
        JerichoActors1L3.b2.BackgroundImage = Image.FromFile("images/jerichoactors1/Level3/" & num(2) & ".gif")
        JerichoActors1L3.b3.Text = num(3)
        JerichoActors1L3.b3.BackgroundImage = Image.FromFile("images/jerichoactors1/Level3/" & num(3) & ".gif")
        JerichoActors1L3.b4.Text = num(4)
        JerichoActors1L3.b4.BackgroundImage = Image.FromFile("images/jerichoactors1/Level3/" & num(4) & ".gif")
        JerichoActors1L3.b5.Text = num(5)
        JerichoActors1L3.b5.BackgroundImage = Image.FromFile("images/jerichoactors1/Level3/" & num(5) & ".gif")
        JerichoActors1L3.b6.Text = num(6)
        JerichoActors1L3.b6.BackgroundImage = Image.FromFile("images/jerichoactors1/Level3/" & num(6) & ".gif")
        JerichoActors1L3.b7.Text = num(7)
        JerichoActors1L3.b7.BackgroundImage = Image.FromFile("images/jerichoactors1/Level3/" & num(7) & ".gif")
        JerichoActors1L3.b8.Text = num(8)
        JerichoActors1L3.b8.BackgroundImage = Image.FromFile("images/jerichoactors1/Level3/" & num(8) & ".gif")
        JerichoActors1L3.b9.Text = num(9)
        JerichoActors1L3.b9.BackgroundImage = Image.FromFile("images/jerichoactors1/Level3/" & num(9) & ".gif")
        JerichoActors1L3.b10.Text = num(10)
        JerichoActors1L3.b10.BackgroundImage = Image.FromFile("images/jerichoactors1/Level3/" & num(10) & ".gif")
        JerichoActors1L3.b11.Text = num(11)
        JerichoActors1L3.b11.BackgroundImage = Image.FromFile("images/jerichoactors1/Level3/" & num(11) & ".gif")
        JerichoActors1L3.b12.Text = num(12)
        JerichoActors1L3.b12.BackgroundImage = Image.FromFile("images/jerichoactors1/Level3/" & num(12) & ".gif")
        JerichoActors1L3.b13.Text = num(13)
        JerichoActors1L3.b13.BackgroundImage = Image.FromFile("images/jerichoactors1/Level3/" & num(13) & ".gif")
        JerichoActors1L3.b14.Text = num(14)
        JerichoActors1L3.b14.BackgroundImage = Image.FromFile("images/jerichoactors1/Level3/" & num(14) & ".gif")
        JerichoActors1L3.b15.Text = num(15)
        JerichoActors1L3.b15.BackgroundImage = Image.FromFile("images/jerichoactors1/Level3/" & num(15) & ".gif")
        JerichoActors1L3.b16.Text = ""
        JerichoActors1L3.b16.BackgroundImage = Image.FromFile("images/jerichoactors1/Level3/16.gif")
    End Sub

    Sub ja13fnLev2()
        ' Compares strings, so two-digit tiles must read exactly "10" to "15". All sixteen tests
        ' must hold.
        If JerichoActors1L3.b1.Text = "1" And JerichoActors1L3.b2.Text = "2" And JerichoActors1L3.b3.Text = "3" And JerichoActors1L3.b4.Text = "4" And JerichoActors1L3.b5.Text = "5" And JerichoActors1L3.b6.Text = "6" And JerichoActors1L3.b7.Text = "7" And JerichoActors1L3.b8.Text = "8" And JerichoActors1L3.b9.Text = "9" And JerichoActors1L3.b10.Text = "10" And JerichoActors1L3.b11.Text = "11" And JerichoActors1L3.b12.Text = "12" And JerichoActors1L3.b13.Text = "13" And JerichoActors1L3.b14.Text = "14" And JerichoActors1L3.b15.Text = "15" And JerichoActors1L3.b16.Text = "" Then
            MsgBox("You Beat Level Three, Try Another Puzzle")
            Frmmain.Show()
            JerichoActors1L3.Hide()
        End If
    End Sub
End Module
