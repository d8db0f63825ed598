''' <summary>
''' Runs a 4x4 sliding puzzle on the JerichoActors2L3 form. Buttons b1 to b16 carry a tile number as
''' Text and its image from images/jerichoactors2/Level3, with an empty Text marking the blank.
''' ja23rLev2 deals a random order of tiles 1 to 15 onto b1 to b15 and leaves b16 blank, and
''' ja23cblev2 slides a tile into the blank. ja23fnLev2 tests for 1 to 15 in order with b16 blank
''' before returning to Frmmain. Both the move and the win check depend on empty Text marking the
''' blank.
''' </summary>
Module MjerichoActors2L3


    Public Sub ja23cblev2(ByRef bt1 As Button, ByRef bt2 As Button)

        ' The move happens only when bt2 is blank: bt2 takes bt1's number and image, and bt1
        ' becomes the blank. No neighbour check is made here, so any pair with a blank bt2 is
        ' swapped.
        If bt2.Text = "" Then
            bt2.Text = bt1.Text
            ' The outgoing image is disposed before it is replaced. bt1's image is not disposed,
            ' because bt2 now holds that same object.
            If bt2.BackgroundImage IsNot Nothing Then bt2.BackgroundImage.Dispose()
            bt2.BackgroundImage = bt1.BackgroundImage
            bt1.Text = ""
            bt1.BackgroundImage = Image.FromFile("images/jerichoactors2/Level3/16.gif")

        End If

    End Sub
    Public Sub ja23rLev2()

        Dim ja3cpos, ja3cidx, ja3cnum As Integer
        Dim ja3ctest As Boolean
        Dim ja3cso(16) As Integer

        ja3ctest = False
        ja3cpos = 1
        ja3cso(ja3cidx) = 1

        Do Until ja3cpos > 15
            Randomize()

            ' Rnd is in [0,1), so the result is 1 to 15; Rnd 0.5 gives Int(8.5) = 8.
            ja3cnum = Int((15 * Rnd()) + 1)

            ' Slots from ja3cpos upward are still 0, so only values already accepted can match a
            ' draw from 1 to 15.
            For ja3cidx = 1 To ja3cpos
                If ja3cso(ja3cidx) = ja3cnum Then


                    ja3ctest = True
                    Exit For

                End If
            Next

            ' Duplicates are dropped and redrawn; ja3cpos advances only on a fresh value, so the
            ' loop stops after 15 distinct numbers. Late slots need many draws: the last one
            ' accepts only 1 draw in 15 on average.
            If ja3ctest = True Then
                ja3ctest = False
            Else
                ja3cso(ja3cpos) = ja3cnum
                ja3cpos += 1
            End If

        Loop
        ' The array reaches MakeSolvable before any button is set, so the board shows whatever
        ' order that call leaves in slots 1 to 15.
        MakeSolvable(ja3cso, 15)
        ' Called while the old images are still on the buttons, before the new ones are loaded
        ' below.
        ReleaseTileImages(JerichoActors2L3)

        ' The Integer converts to text such as "7", which is the form ja23fnLev2 compares against.
        JerichoActors2L3.b1.Text = ja3cso(1)
        JerichoActors2L3.b1.BackgroundImage = Image.FromFile("images/jerichoactors2/Level3/" & ja3cso(1) & ".gif")

        JerichoActors2L3.b2.Text = ja3cso(2)
        JerichoActors2L3.b2.BackgroundImage = Image.FromFile("images/jerichoactors2/Level3/" & ja3cso(2) & ".gif")

        JerichoActors2L3.b3.Text = ja3cso(3)
        JerichoActors2L3.b3.BackgroundImage = Image.FromFile("images/jerichoactors2/Level3/" & ja3cso(3) & ".gif")

        JerichoActors2L3.b4.Text = ja3cso(4)
        JerichoActors2L3.b4.BackgroundImage = Image.FromFile("images/jerichoactors2/Level3/" & ja3cso(4) & ".gif")

        JerichoActors2L3.b5.Text = ja3cso(5)
        JerichoActors2L3.b5.BackgroundImage = Image.FromFile("images/jerichoactors2/Level3/" & ja3cso(5) & ".gif")

        JerichoActors2L3.b6.Text = ja3cso(6)
        JerichoActors2L3.b6.BackgroundImage = Image.FromFile("images/jerichoactors2/Level3/" & ja3cso(6) & ".gif")

        JerichoActors2L3.b7.Text = ja3cso(7)
        JerichoActors2L3.b7.BackgroundImage = Image.FromFile("images/jerichoactors2/Level3/" & ja3cso(7) & ".gif")

        JerichoActors2L3.b8.Text = ja3cso(8)
        JerichoActors2L3.b8.BackgroundImage = Image.FromFile("images/jerichoactors2/Level3/" & ja3cso(8) & ".gif")

        JerichoActors2L3.b9.Text = ja3cso(9)
        JerichoActors2L3.b9.BackgroundImage = Image.FromFile("images/jerichoactors2/Level3/" & ja3cso(9) & ".gif")

        JerichoActors2L3.b10.Text = ja3cso(10)
        JerichoActors2L3.b10.BackgroundImage = Image.FromFile("images/jerichoactors2/Level3/" & ja3cso(10) & ".gif")

        JerichoActors2L3.b11.Text = ja3cso(11)
        JerichoActors2L3.b11.BackgroundImage = Image.FromFile("images/jerichoactors2/Level3/" & ja3cso(11) & ".gif")

        JerichoActors2L3.b12.Text = ja3cso(12)
        JerichoActors2L3.b12.BackgroundImage = Image.FromFile("images/jerichoactors2/Level3/" & ja3cso(12) & ".gif")

        JerichoActors2L3.b13.Text = ja3cso(13)
        JerichoActors2L3.b13.BackgroundImage = Image.FromFile("images/jerichoactors2/Level3/" & ja3cso(13) & ".gif")

        JerichoActors2L3.b14.Text = ja3cso(14)
        JerichoActors2L3.b14.BackgroundImage = Image.FromFile("images/jerichoactors2/Level3/" & ja3cso(14) & ".gif")

        JerichoActors2L3.b15.Text = ja3cso(15)
        JerichoActors2L3.b15.BackgroundImage = Image.FromFile("images/jerichoactors2/Level3/" & ja3cso(15) & ".gif")

        JerichoActors2L3.b16.Text = ""
        JerichoActors2L3.b16.BackgroundImage = Image.FromFile("images/jerichoactors2/Level3/16.gif")

    End Sub
    Public Sub ja23fnLev2()

        ' And evaluates every comparison. The board counts as solved only when b1 to b15 read "1"
        ' to "15" and b16 is empty, so a correct order with the blank elsewhere does not win.
        If JerichoActors2L3.b1.Text = "1" And JerichoActors2L3.b2.Text = "2" And JerichoActors2L3.b3.Text = "3" And JerichoActors2L3.b4.Text = "4" And JerichoActors2L3.b5.Text = "5" And JerichoActors2L3.b6.Text = "6" And JerichoActors2L3.b7.Text = "7" And JerichoActors2L3.b8.Text = "8" And JerichoActors2L3.b9.Text = "9" And JerichoActors2L3.b10.Text = "10" And JerichoActors2L3.b11.Text = "11" And JerichoActors2L3.b12.Text = "12" And JerichoActors2L3.b13.Text = "13" And JerichoActors2L3.b14.Text = "14" And JerichoActors2L3.b15.Text = "15" And JerichoActors2L3.b16.Text = "" Then
            MsgBox("You Beat Level Three, Try Another Puzzle")
            Frmmain.Show()
            JerichoActors2L3.Hide()

        End If

    End Sub

End Module
