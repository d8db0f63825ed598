''' <summary>
''' Runs a 3x3 sliding puzzle on the JerichoCastL2 form with tiles 1 to 8 and images from
''' images/jerichocast/Level2. jcrLev1 deals a random order, passes it through MakeSolvable, writes
''' it onto b1 to b8 and leaves b9 blank. jcblev1 slides a tile into the blank, and jcfnLev1 checks
''' for the solved order and returns to Frmmain. Empty Text marks the blank throughout.
''' </summary>
Module MJerichoCastL2

    Public Sub jcblev1(ByRef bt1 As Button, ByRef bt2 As Button)

        ' A move needs bt2 to be blank. bt2 then takes bt1's number and image, and bt1 is reset to
        ' the blank tile 9.gif.
        If bt2.Text = "" Then
            bt2.Text = bt1.Text
            If bt2.BackgroundImage IsNot Nothing Then bt2.BackgroundImage.Dispose()
            bt2.BackgroundImage = bt1.BackgroundImage
            bt1.Text = ""
            bt1.BackgroundImage = Image.FromFile("images/jerichocast/Level2/9.gif")

        End If

    End Sub
    Public Sub jcrLev1()

        Dim jccpos, jccidx, jccnum As Integer
        Dim jcctest As Boolean
        Dim jccso(8) As Integer

        jcctest = False
        jccpos = 1
        jccso(jccidx) = 1

        Do Until jccpos > 8
            Randomize()

            jccnum = Int((8 * Rnd()) + 1)

            For jccidx = 1 To jccpos
                If jccso(jccidx) = jccnum Then


                    jcctest = True
                    Exit For

                End If
            Next

            ' A repeated draw only clears the flag, so jccpos stays put and the next pass redraws.
            ' For example, with 3 and 6 already placed, drawing 6 leaves slot 3 empty.
            If jcctest = True Then
                jcctest = False
            Else
                jccso(jccpos) = jccnum
                jccpos += 1
            End If

        Loop
        ' The buttons below show the array as MakeSolvable leaves it, so any reordering it does
        ' lands on the board.
        MakeSolvable(jccso, 8)
        ReleaseTileImages(JerichoCastL2)

        JerichoCastL2.b1.Text = jccso(1)
        JerichoCastL2.b1.BackgroundImage = Image.FromFile("images/jerichocast/Level2/" & jccso(1) & ".gif")

        JerichoCastL2.b2.Text = jccso(2)
        JerichoCastL2.b2.BackgroundImage = Image.FromFile("images/jerichocast/Level2/" & jccso(2) & ".gif")

        JerichoCastL2.b3.Text = jccso(3)
        JerichoCastL2.b3.BackgroundImage = Image.FromFile("images/jerichocast/Level2/" & jccso(3) & ".gif")

        JerichoCastL2.b4.Text = jccso(4)
        JerichoCastL2.b4.BackgroundImage = Image.FromFile("images/jerichocast/Level2/" & jccso(4) & ".gif")

        JerichoCastL2.b5.Text = jccso(5)
        JerichoCastL2.b5.BackgroundImage = Image.FromFile("images/jerichocast/Level2/" & jccso(5) & ".gif")

        JerichoCastL2.b6.Text = jccso(6)
        JerichoCastL2.b6.BackgroundImage = Image.FromFile("images/jerichocast/Level2/" & jccso(6) & ".gif")

        JerichoCastL2.b7.Text = jccso(7)
        JerichoCastL2.b7.BackgroundImage = Image.FromFile("images/jerichocast/Level2/" & jccso(7) & ".gif")

        JerichoCastL2.b8.Text = jccso(8)
        JerichoCastL2.b8.BackgroundImage = Image.FromFile("images/jerichocast/Level2/" & jccso(8) & ".gif")

        ' b9 is reset to the blank on every deal, wherever the previous game left the blank.
        JerichoCastL2.b9.Text = ""
        JerichoCastL2.b9.BackgroundImage = Image.FromFile("images/jerichocast/Level2/9.gif")

    End Sub
    Public Sub jcfnLev1()

        ' A win needs b1 to b8 reading "1" to "8" and b9 empty.
        If JerichoCastL2.b1.Text = "1" And JerichoCastL2.b2.Text = "2" And JerichoCastL2.b3.Text = "3" And JerichoCastL2.b4.Text = "4" And JerichoCastL2.b5.Text = "5" And JerichoCastL2.b6.Text = "6" And JerichoCastL2.b7.Text = "7" And JerichoCastL2.b8.Text = "8" And JerichoCastL2.b9.Text = "" Then
            MsgBox("You Beat Level Two, Try Level Three")
            Frmmain.Show()
            JerichoCastL2.Hide()

        End If
    End Sub

End Module
