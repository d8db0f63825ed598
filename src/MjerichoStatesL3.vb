''' <summary>
''' Runs a sliding-tile puzzle on the sixteen buttons b1–b16 of the JerichoStatesL3 form. Each
''' button's Text holds its tile number, and an empty Text marks the single blank square, which
''' shows 16.gif. js3rLev2 deals tiles 1–15 in random order onto b1–b15 and blanks b16. js3cblev2
''' slides a tile into the blank, and js3fnLev2 checks for the solved order and returns to Frmmain.
''' Tile images load from images/jerichostates/Level3/ and are named by tile number.
''' </summary>
Module MjerichoStatesL3
    ''' <summary>
    ''' Moves bt1's tile into bt2 only when bt2 is the blank; when bt2 holds a tile the call changes
    ''' nothing.
    ''' </summary>
    Public Sub js3cblev2(ByRef bt1 As Button, ByRef bt2 As Button)
        If bt2.Text = "" Then
            bt2.Text = bt1.Text
            ' The blank's old image is disposed before bt2 takes bt1's image object, and bt1 then
            ' loads a fresh blank image, so the two buttons never share one Image.
            If bt2.BackgroundImage IsNot Nothing Then bt2.BackgroundImage.Dispose()
            bt2.BackgroundImage = bt1.BackgroundImage
            bt1.Text = ""
            bt1.BackgroundImage = Image.FromFile("images/jerichostates/Level3/16.gif")
        End If
    End Sub
    Public Sub js3rLev2()
        Dim Counter, Counter2 As Integer
        ' Indices run 0–16, but only slots 1–15 receive tile numbers used below.
        Dim RandNums(16) As Integer
        Dim temp As Integer
        Dim Tempbool As Boolean = False

        '===============================================================
        'Randomize Numbers and put them in boxes
        Counter = 1
        RandNums(Counter2) = 1
        ' Draws until slots 1–15 hold fifteen distinct values; a duplicate draw is thrown away
        ' without advancing Counter.
        Do Until Counter = 16

            Randomize()
            ' Rnd is in [0,1), so 15*Rnd()+1 lies in [1,16) and Int yields 1–15.
            temp = Int((15 * Rnd()) + 1)
            ' Slot Counter is still 0 and cannot match. For example, if slots 1–2 hold 7 and 3 and
            ' temp is 3, Tempbool is set and slot 3 is drawn again.
            For Counter2 = 1 To Counter
                If RandNums(Counter2) = temp Then
                    Tempbool = True
                    Exit For
                End If
            Next
            If Tempbool = True Then
                Tempbool = False
            Else
                RandNums(Counter) = temp
                Counter = Counter + 1
            End If

        Loop
        ' The array is handed over before any button is written, so the buttons show whatever
        ' order slots 1–15 hold afterwards.
        MakeSolvable(RandNums, 15)
        ReleaseTileImages(JerichoStatesL3)
        ' The Integer becomes the string "1"–"15", which js3fnLev2 compares against.
        JerichoStatesL3.b1.Text = RandNums(1)
        JerichoStatesL3.b1.BackgroundImage = Image.FromFile("images/jerichostates/Level3/" & RandNums(1) & ".gif")

        JerichoStatesL3.b2.Text = RandNums(2)
        JerichoStatesL3.b2.BackgroundImage = Image.FromFile("images/jerichostates/Level3/" & RandNums(2) & ".gif")

        JerichoStatesL3.b3.Text = RandNums(3)
        JerichoStatesL3.b3.BackgroundImage = Image.FromFile("images/jerichostates/Level3/" & RandNums(3) & ".gif")

        JerichoStatesL3.b4.Text = RandNums(4)
        JerichoStatesL3.b4.BackgroundImage = Image.FromFile("images/jerichostates/Level3/" & RandNums(4) & ".gif")

        JerichoStatesL3.b5.Text = RandNums(5)
        JerichoStatesL3.b5.BackgroundImage = Image.FromFile("images/jerichostates/Level3/" & RandNums(5) & ".gif")

        JerichoStatesL3.b6.Text = RandNums(6)
        JerichoStatesL3.b6.BackgroundImage = Image.FromFile("images/jerichostates/Level3/" & RandNums(6) & ".gif")

        JerichoStatesL3.b7.Text = RandNums(7)
        JerichoStatesL3.b7.BackgroundImage = Image.FromFile("images/jerichostates/Level3/" & RandNums(7) & ".gif")

        JerichoStatesL3.b8.Text = RandNums(8)
        JerichoStatesL3.b8.BackgroundImage = Image.FromFile("images/jerichostates/Level3/" & RandNums(8) & ".gif")

        JerichoStatesL3.b9.Text = RandNums(9)
        JerichoStatesL3.b9.BackgroundImage = Image.FromFile("images/jerichostates/Level3/" & RandNums(9) & ".gif")

        JerichoStatesL3.b10.Text = RandNums(10)
        JerichoStatesL3.b10.BackgroundImage = Image.FromFile("images/jerichostates/Level3/" & RandNums(10) & ".gif")

        JerichoStatesL3.b11.Text = RandNums(11)
        JerichoStatesL3.b11.BackgroundImage = Image.FromFile("images/jerichostates/Level3/" & RandNums(11) & ".gif")

        JerichoStatesL3.b12.Text = RandNums(12)
        JerichoStatesL3.b12.BackgroundImage = Image.FromFile("images/jerichostates/Level3/" & RandNums(12) & ".gif")

        JerichoStatesL3.b13.Text = RandNums(13)
        JerichoStatesL3.b13.BackgroundImage = Image.FromFile("images/jerichostates/Level3/" & RandNums(13) & ".gif")

        JerichoStatesL3.b14.Text = RandNums(14)
        JerichoStatesL3.b14.BackgroundImage = Image.FromFile("images/jerichostates/Level3/" & RandNums(14) & ".gif")

        JerichoStatesL3.b15.Text = RandNums(15)
        JerichoStatesL3.b15.BackgroundImage = Image.FromFile("images/jerichostates/Level3/" & RandNums(15) & ".gif")

        ' b16 starts as the blank: empty Text plus 16.gif, the same state js3cblev2 leaves behind.
        JerichoStatesL3.b16.Text = ""
        JerichoStatesL3.b16.BackgroundImage = Image.FromFile("images/jerichostates/Level3/16.gif")
        '=================================================================================
    End Sub
    Public Sub js3fnLev2()
        ' The puzzle counts as solved only when b1–b15 read "1"–"15" in order and b16 is blank;
        ' And evaluates every comparison instead of short-circuiting.
        If JerichoStatesL3.b1.Text = "1" And JerichoStatesL3.b2.Text = "2" And JerichoStatesL3.b3.Text = "3" And JerichoStatesL3.b4.Text = "4" And JerichoStatesL3.b5.Text = "5" And JerichoStatesL3.b6.Text = "6" And JerichoStatesL3.b7.Text = "7" And JerichoStatesL3.b8.Text = "8" And JerichoStatesL3.b9.Text = "9" And JerichoStatesL3.b10.Text = "10" And JerichoStatesL3.b11.Text = "11" And JerichoStatesL3.b12.Text = "12" And JerichoStatesL3.b13.Text = "13" And JerichoStatesL3.b14.Text = "14" And JerichoStatesL3.b15.Text = "15" And JerichoStatesL3.b16.Text = "" Then

            MsgBox("You Beat Level Three, Try Another Puzzle")
            ' The main form is shown and this form is hidden, not closed.
            Frmmain.Show()
            JerichoStatesL3.Hide()
        End If
    End Sub
End Module
