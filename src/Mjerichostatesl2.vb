''' <summary>
''' Runs a nine-button sliding-tile puzzle on the JerichoStatesL2 form. jscrLev1 fills b1 to b8 with
''' a random order of tiles 1 to 8 after MakeSolvable and leaves b9 blank. jscblev1 moves a tile
''' into the blank, and jscfnLev1 checks for tiles 1 to 8 in order. Button Text is the only shared
''' state, with an empty string marking the blank.
''' </summary>
Module MJerichoStatesL2
    ''' <summary>
    ''' Does nothing unless bt2 is blank. bt2's previous image is disposed and bt2 takes bt1's image
    ''' object, so bt1 reloads 9.gif rather than disposing what bt2 now shows.
    ''' </summary>
    Sub jscblev1(ByRef bt1 As Windows.Forms.Button, ByRef bt2 As Windows.Forms.Button)
        If bt2.Text = "" Then
            bt2.Text = bt1.Text
            If bt2.BackgroundImage IsNot Nothing Then bt2.BackgroundImage.Dispose()
            bt2.BackgroundImage = bt1.BackgroundImage
            bt1.Text = ""
            bt1.BackgroundImage = Image.FromFile("images/jerichostates/Level2/9.gif")
        End If
    End Sub
    Sub jscrLev1()
        Const ni As Short = 8, nw As Short = 1
        Dim i As Integer, j As Integer, flag As Boolean
        Dim num As Integer
        Dim n(ni) As Integer
        flag = False
        i = 1
        n(j) = 1
        ' A draw already in n(1) to n(i) is thrown away, so the loop ends only once all eight
        ' distinct values are found. Later picks may need many retries.
        While i <= ni
            Randomize()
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
        ' Called after the order is final and before any new image is loaded into the buttons.
        ReleaseTileImages(JerichoStatesL2)
        JerichoStatesL2.b1.Text = n(1)
        JerichoStatesL2.b1.BackgroundImage = Image.FromFile("images/jerichostates/Level2/" & n(1) & ".gif")
        JerichoStatesL2.b2.Text = n(2)
        JerichoStatesL2.b2.BackgroundImage = Image.FromFile("images/jerichostates/Level2/" & n(2) & ".gif")
        JerichoStatesL2.b3.Text = n(3)
        JerichoStatesL2.b3.BackgroundImage = Image.FromFile("images/jerichostates/Level2/" & n(3) & ".gif")
        JerichoStatesL2.b4.Text = n(4)
        JerichoStatesL2.b4.BackgroundImage = Image.FromFile("images/jerichostates/Level2/" & n(4) & ".gif")
        JerichoStatesL2.b5.Text = n(5)
        JerichoStatesL2.b5.BackgroundImage = Image.FromFile("images/jerichostates/Level2/" & n(5) & ".gif")
        JerichoStatesL2.b6.Text = n(6)
        JerichoStatesL2.b6.BackgroundImage = Image.FromFile("images/jerichostates/Level2/" & n(6) & ".gif")
        JerichoStatesL2.b7.Text = n(7)
        JerichoStatesL2.b7.BackgroundImage = Image.FromFile("images/jerichostates/Level2/" & n(7) & ".gif")
        JerichoStatesL2.b8.Text = n(8)
        JerichoStatesL2.b8.BackgroundImage = Image.FromFile("images/jerichostates/Level2/" & n(8) & ".gif")
        JerichoStatesL2.b9.Text = ""
        JerichoStatesL2.b9.BackgroundImage = Image.FromFile("images/jerichostates/Level2/9.gif")
    End Sub
    Sub jscfnLev1()
        ' And evaluates every comparison. All eight tiles must read "1" to "8" in order, with b9
        ' blank, before the form hands back to Frmmain.
        If JerichoStatesL2.b1.Text = "1" And JerichoStatesL2.b2.Text = "2" And JerichoStatesL2.b3.Text = "3" And JerichoStatesL2.b4.Text = "4" And JerichoStatesL2.b5.Text = "5" And JerichoStatesL2.b6.Text = "6" And JerichoStatesL2.b7.Text = "7" And JerichoStatesL2.b8.Text = "8" And JerichoStatesL2.b9.Text = "" Then
            MsgBox("You Beat Level Two, Try Level Three")

            Frmmain.Show()
            JerichoStatesL2.Hide()
        End If
    End Sub
End Module
