''' <summary>
''' Runs a three-tile sliding puzzle on JerichoActors2L1, using pictures from
''' images/jerichoactors2/level1 and 4.gif as the blank. ja21rLev1 shuffles tiles onto b1 to b3 and
''' leaves b4 empty. ja21cblev1 moves a tile into an empty button, and ja21fnLev1 closes the form
''' once the order is restored.
''' </summary>
Module MJerichoActors2L1

    Sub ja21cblev1(ByRef bt1 As Button, ByRef bt2 As Button)
        If bt2.Text = "" Then
            bt2.Text = bt1.Text
            If bt2.BackgroundImage IsNot Nothing Then bt2.BackgroundImage.Dispose()
            bt2.BackgroundImage = bt1.BackgroundImage
            bt1.Text = ""
            ' Only bt2's emptiness is checked here. The vacated button is given a new copy of the
            ' blank picture.
            bt1.BackgroundImage = Image.FromFile("images/jerichoactors2/level1/4.gif")
        End If
    End Sub

    Sub ja21rLev1()
        Dim d As Boolean = False
        Dim x, r1, i As Integer
        Dim num(3) As Integer
        x = 1
        num(i) = 1
        While x <= 3
            Randomize()
            ' Rnd returns at least 0 and below 1, so r1 falls in 1 to 3. For example, Rnd = 0.9
            ' gives Int(3.7) = 3.
            r1 = Int((3 * Rnd()) + 1)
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
        MakeSolvable(num, 3)
        ReleaseTileImages(JerichoActors2L1)
        JerichoActors2L1.b1.Text = num(1)
        JerichoActors2L1.b1.BackgroundImage = Image.FromFile("images/jerichoactors2/level1/" & num(1) & ".gif")
        JerichoActors2L1.b2.Text = num(2)
        JerichoActors2L1.b2.BackgroundImage = Image.FromFile("images/jerichoactors2/level1/" & num(2) & ".gif")
        JerichoActors2L1.b3.Text = num(3)
        JerichoActors2L1.b3.BackgroundImage = Image.FromFile("images/jerichoactors2/level1/" & num(3) & ".gif")
        JerichoActors2L1.b4.Text = ""
        JerichoActors2L1.b4.BackgroundImage = Image.FromFile("images/jerichoactors2/level1/4.gif")
    End Sub

    Sub ja21fnLev1()
        ' Passes only for the order 1, 2, 3 with b4 blank. On success, Frmmain is shown before
        ' this form hides.
        If JerichoActors2L1.b1.Text = "1" And JerichoActors2L1.b2.Text = "2" And JerichoActors2L1.b3.Text = "3" And JerichoActors2L1.b4.Text = "" Then
            MsgBox("You Beat Level One, Try Level Two")
            Frmmain.Show()
            JerichoActors2L1.Hide()
        End If
    End Sub
End Module
