''' <summary>
''' Runs a three-tile sliding puzzle on the JerichoActors1L1 form. Buttons b1 to b4 each hold a tile
''' number in Text and a matching picture, and an empty Text marks the blank slot. ja11rLev1 deals a
''' random order, ja11cblev1 moves a tile into the blank, and ja11fnLev1 tests for the solved layout
''' and hands control back to Frmmain.
''' </summary>
Module MJerichoActors1L1

    ''' <summary>
    ''' Moves bt1's tile into bt2 only when bt2 is blank. bt2's old picture is disposed before its
    ''' reference is overwritten. bt1's picture is handed over rather than disposed, because bt2 now
    ''' displays it.
    ''' </summary>
    Sub ja11cblev1(ByRef bt1 As Button, ByRef bt2 As Button)
        If bt2.Text = "" Then
            bt2.Text = bt1.Text
            If bt2.BackgroundImage IsNot Nothing Then bt2.BackgroundImage.Dispose()
            bt2.BackgroundImage = bt1.BackgroundImage
            bt1.Text = ""
            bt1.BackgroundImage = My.Resources.mc1
        End If
    End Sub

    Sub ja11rLev1()
        Dim d As Boolean = False
        Dim x, r1, i As Integer
        Dim num(3) As Integer
        x = 1
        num(i) = 1
        While x <= 3
            Randomize()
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
        ReleaseTileImages(JerichoActors1L1)
        JerichoActors1L1.b1.Text = num(1)
        JerichoActors1L1.b1.BackgroundImage = Image.FromFile("images/jerichoactors1/level1/" & num(1) & ".gif")
        JerichoActors1L1.b2.Text = num(2)
        JerichoActors1L1.b2.BackgroundImage = Image.FromFile("images/jerichoactors1/level1/" & num(2) & ".gif")
        JerichoActors1L1.b3.Text = num(3)
        JerichoActors1L1.b3.BackgroundImage = Image.FromFile("images/jerichoactors1/level1/" & num(3) & ".gif")
        JerichoActors1L1.b4.Text = ""
        JerichoActors1L1.b4.BackgroundImage = Image.FromFile("images/jerichoactors1/level1/4.gif")
    End Sub

    Sub ja11fnLev1()
        If JerichoActors1L1.b1.Text = "1" And JerichoActors1L1.b2.Text = "2" And JerichoActors1L1.b3.Text = "3" And JerichoActors1L1.b4.Text = "" Then
            MsgBox("You Beat Level One, Now Try Level Two")
            Frmmain.Show()
            JerichoActors1L1.Hide()
        End If
    End Sub
End Module
