''' <summary>
''' Runs a sixteen-button sliding-tile puzzle on the JerichoRallyPointL3 form, where each button's
''' Text is its tile number and an empty Text marks the blank. jrp3rLev2 builds a random order of
''' tiles 1 to 15, passes it through MakeSolvable, paints b1 to b15 from it and leaves b16 blank.
''' jrp3cblev2 moves one tile into the blank, and jrp3fnLev2 checks for the solved order. The three
''' share state only through the form's buttons, so the Text values written when shuffling must
''' match the strings the win check compares.
''' </summary>
Module MjerichoRallyPointL3


    ''' <summary>
    ''' Moves bt1's tile into bt2 only when bt2 is the blank; otherwise nothing changes. bt2's old
    ''' image is disposed first. bt1 then gets a fresh load of 16.gif instead of having its image
    ''' disposed, because bt2 now holds that same image object.
    ''' </summary>
    Sub jrp3cblev2(ByRef bt1 As Windows.Forms.Button, ByRef bt2 As Windows.Forms.Button)
        If bt2.Text = "" Then
            bt2.Text = bt1.Text
            If bt2.BackgroundImage IsNot Nothing Then bt2.BackgroundImage.Dispose()
            bt2.BackgroundImage = bt1.BackgroundImage
            bt1.Text = ""
            bt1.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level3/16.gif")
        End If

    End Sub
    Sub jrp3rLev2()
        ' ni is the tile count, and nw is the offset that makes draws start at 1 instead of 0.
        Const ni As Short = 15, nw As Short = 1
        Dim i As Integer, j As Integer, flag As Boolean
        Dim num As Integer
        Dim n(ni) As Integer
        flag = False
        i = 1
        n(j) = 1
        While i <= ni
            ' Reseeds from the system timer on every pass.
            Randomize()
            ' Rnd is below 1, so the result stays in 1 to 15; for example Rnd = 0.5 gives Int(7.5) +
            ' 1 = 8.
            num = Int((ni * Rnd()) + nw)
            ' Scans n(1) to n(i). At that point n(i) is still 0 and draws are never 0, so only
            ' tiles already placed can match. A match discards the draw without advancing i.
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
        ' n is adjusted before any button is painted, so the board shows the array as MakeSolvable
        ' leaves it.
        MakeSolvable(n, ni)
        ReleaseTileImages(JerichoRallyPointL3)
        ' The Integer becomes text such as "7", the same strings jrp3fnLev2 compares. It also
        ' names the image file, so n(1) = 7 loads 7.gif.
        JerichoRallyPointL3.b1.Text = n(1)
        JerichoRallyPointL3.b1.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level3/" & n(1) & ".gif")
        JerichoRallyPointL3.b2.Text = n(2)
        JerichoRallyPointL3.b2.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level3/" & n(2) & ".gif")
        JerichoRallyPointL3.b3.Text = n(3)
        JerichoRallyPointL3.b3.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level3/" & n(3) & ".gif")
        JerichoRallyPointL3.b4.Text = n(4)
        JerichoRallyPointL3.b4.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level3/" & n(4) & ".gif")
        JerichoRallyPointL3.b5.Text = n(5)
        JerichoRallyPointL3.b5.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level3/" & n(5) & ".gif")
        JerichoRallyPointL3.b6.Text = n(6)
        JerichoRallyPointL3.b6.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level3/" & n(6) & ".gif")
        JerichoRallyPointL3.b7.Text = n(7)
        JerichoRallyPointL3.b7.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level3/" & n(7) & ".gif")
        JerichoRallyPointL3.b8.Text = n(8)
        JerichoRallyPointL3.b8.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level3/" & n(8) & ".gif")
        JerichoRallyPointL3.b9.Text = n(9)
        JerichoRallyPointL3.b9.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level3/" & n(9) & ".gif")
        JerichoRallyPointL3.b10.Text = n(10)
        JerichoRallyPointL3.b10.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level3/" & n(10) & ".gif")
        JerichoRallyPointL3.b11.Text = n(11)
        JerichoRallyPointL3.b11.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level3/" & n(11) & ".gif")
        JerichoRallyPointL3.b12.Text = n(12)
        JerichoRallyPointL3.b12.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level3/" & n(12) & ".gif")
        JerichoRallyPointL3.b13.Text = n(13)
        JerichoRallyPointL3.b13.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level3/" & n(13) & ".gif")
        JerichoRallyPointL3.b14.Text = n(14)
        JerichoRallyPointL3.b14.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level3/" & n(14) & ".gif")
        JerichoRallyPointL3.b15.Text = n(15)
        JerichoRallyPointL3.b15.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level3/" & n(15) & ".gif")
        ' b16 always starts as the blank, which jrp3cblev2 recognises by its empty Text.
        JerichoRallyPointL3.b16.Text = ""
        JerichoRallyPointL3.b16.BackgroundImage = Image.FromFile("images/jerichorallypoint/Level3/16.gif")
    End Sub
    Sub jrp3fnLev2()
        ' Solved only when b1 to b15 read "1" to "15" in order and b16 is blank. On success it
        ' shows Frmmain and hides this form.
        If JerichoRallyPointL3.b1.Text = "1" And JerichoRallyPointL3.b2.Text = "2" And JerichoRallyPointL3.b3.Text = "3" And JerichoRallyPointL3.b4.Text = "4" And JerichoRallyPointL3.b5.Text = "5" And JerichoRallyPointL3.b6.Text = "6" And JerichoRallyPointL3.b7.Text = "7" And JerichoRallyPointL3.b8.Text = "8" And JerichoRallyPointL3.b9.Text = "9" And JerichoRallyPointL3.b10.Text = "10" And JerichoRallyPointL3.b11.Text = "11" And JerichoRallyPointL3.b12.Text = "12" And JerichoRallyPointL3.b13.Text = "13" And JerichoRallyPointL3.b14.Text = "14" And JerichoRallyPointL3.b15.Text = "15" And JerichoRallyPointL3.b16.Text = "" Then
            MsgBox("You Beat Level Three, Try Another Puzzle")

            Frmmain.Show()
            JerichoRallyPointL3.Hide()
        End If
    End Sub
End Module
