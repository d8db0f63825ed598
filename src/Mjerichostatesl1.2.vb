''' <summary>
''' Runs the smallest sliding-tile puzzle, three tiles and one blank on the JerichoStatesL1 form. It
''' uses the same shuffle, move and win-check steps as the other levels, tied together only by the
''' buttons' Text.
''' </summary>
Module MJerichoStatesL1


    ''' <summary>
    ''' Acts only when bt2 is blank. bt1 reloads 4.gif, the blank image, because its old image
    ''' object now belongs to bt2.
    ''' </summary>
    Sub js1cblev1(ByRef bt1 As Windows.Forms.Button, ByRef bt2 As Windows.Forms.Button)
        If bt2.Text = "" Then
            bt2.Text = bt1.Text
            If bt2.BackgroundImage IsNot Nothing Then bt2.BackgroundImage.Dispose()
            bt2.BackgroundImage = bt1.BackgroundImage
            bt1.Text = ""
            bt1.BackgroundImage = Image.FromFile("images/jerichostates/level1/4.gif")
        End If
    End Sub
    Sub js1rLev1()
        Const ni As Short = 3, nw As Short = 1
        Dim i As Integer, j As Integer, flag As Boolean
        Dim num As Integer
        Dim n(ni) As Integer
        flag = False
        i = 1
        n(j) = 1
        While i <= ni
            Randomize()
            ' With ni = 3, Rnd = 0.9 gives Int(2.7 + 1) = 3, so draws range from 1 to 3.
            num = Int((ni * Rnd()) + nw)
            For j = 1 To i
                If (n(j) = num) Then
                    flag = True
                    Exit For
                End If
            Next j
            If flag = True Then
                flag = False
            Else
                n(i) = num
                i += 1
            End If
        End While
        MakeSolvable(n, ni)
        ReleaseTileImages(JerichoStatesL1)
        JerichoStatesL1.b1.Text = n(1)
        JerichoStatesL1.b1.BackgroundImage = Image.FromFile("images/jerichostates/level1/" & n(1) & ".gif")
        JerichoStatesL1.b2.Text = n(2)
        JerichoStatesL1.b2.BackgroundImage = Image.FromFile("images/jerichostates/level1/" & n(2) & ".gif")
        JerichoStatesL1.b3.Text = n(3)
        JerichoStatesL1.b3.BackgroundImage = Image.FromFile("images/jerichostates/level1/" & n(3) & ".gif")
        ' b4 starts blank. The win check needs it blank again, with b1 to b3 reading "1", "2",
        ' "3".
        JerichoStatesL1.b4.Text = ""
        JerichoStatesL1.b4.BackgroundImage = Image.FromFile("images/jerichostates/level1/4.gif")
    End Sub
    Sub js1fnLev1()
        If JerichoStatesL1.b1.Text = "1" And JerichoStatesL1.b2.Text = "2" And JerichoStatesL1.b3.Text = "3" And JerichoStatesL1.b4.Text = "" Then
            MsgBox("You Beat Level One, Try Level Two")
            Frmmain.Show()
            JerichoStatesL1.Hide()
        End If

    End Sub
End Module
