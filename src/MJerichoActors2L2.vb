''' <summary>
''' Runs a 3x3 sliding puzzle on the JerichoActors2L2 form, where buttons b1 to b9 each show a tile
''' number as Text and the matching image from images/jerichoactors2/Level2, and an empty Text marks
''' the blank. ja2crLev1 deals a random order of tiles 1 to 8 onto b1 to b8 and leaves b9 blank.
''' ja2cblev1 slides a tile into the blank, and ja2cfnLev1 checks for the solved order before
''' returning to Frmmain.
''' </summary>
Module MJerichoActors2L2


    Public Sub ja2cblev1(ByRef bt1 As Button, ByRef bt2 As Button)

        ' A move happens only when bt2 is the blank. Nothing here checks that the two buttons are
        ' neighbours, so any pair passed in is swapped.
        If bt2.Text = "" Then
            bt2.Text = bt1.Text
            If bt2.BackgroundImage IsNot Nothing Then bt2.BackgroundImage.Dispose()
            ' bt1's image object is handed to bt2 rather than copied, so bt1 gets a freshly loaded
            ' blank image instead of sharing it.
            bt2.BackgroundImage = bt1.BackgroundImage
            bt1.Text = ""
            bt1.BackgroundImage = Image.FromFile("images/jerichoactors2/Level2/9.gif")

        End If

    End Sub
    Public Sub ja2crLev1()

        Dim ja2cpos, ja2cidx, ja2cnum As Integer
        Dim ja2ctest As Boolean
        Dim ja2cso(8) As Integer

        ja2ctest = False
        ja2cpos = 1
        ja2cso(ja2cidx) = 1

        Do Until ja2cpos > 8
            Randomize()

            ja2cnum = Int((8 * Rnd()) + 1)

            ' Scans slots 1 to ja2cpos for the new draw. For example, with slot 1 holding 5,
            ' drawing 5 again sets the flag and the slot stays unfilled.
            For ja2cidx = 1 To ja2cpos
                If ja2cso(ja2cidx) = ja2cnum Then


                    ja2ctest = True
                    Exit For

                End If
            Next

            If ja2ctest = True Then
                ja2ctest = False
            Else
                ja2cso(ja2cpos) = ja2cnum
                ja2cpos += 1
            End If

        Loop
        MakeSolvable(ja2cso, 8)
        ReleaseTileImages(JerichoActors2L2)

        ' The Integer becomes text such as "3", the same strings ja2cfnLev1 compares.
        JerichoActors2L2.b1.Text = ja2cso(1)
        JerichoActors2L2.b1.BackgroundImage = Image.FromFile("images/jerichoactors2/Level2/" & ja2cso(1) & ".gif")

        JerichoActors2L2.b2.Text = ja2cso(2)
        JerichoActors2L2.b2.BackgroundImage = Image.FromFile("images/jerichoactors2/Level2/" & ja2cso(2) & ".gif")

        JerichoActors2L2.b3.Text = ja2cso(3)
        JerichoActors2L2.b3.BackgroundImage = Image.FromFile("images/jerichoactors2/Level2/" & ja2cso(3) & ".gif")

        JerichoActors2L2.b4.Text = ja2cso(4)
        JerichoActors2L2.b4.BackgroundImage = Image.FromFile("images/jerichoactors2/Level2/" & ja2cso(4) & ".gif")

        JerichoActors2L2.b5.Text = ja2cso(5)
        JerichoActors2L2.b5.BackgroundImage = Image.FromFile("images/jerichoactors2/Level2/" & ja2cso(5) & ".gif")

        JerichoActors2L2.b6.Text = ja2cso(6)
        JerichoActors2L2.b6.BackgroundImage = Image.FromFile("images/jerichoactors2/Level2/" & ja2cso(6) & ".gif")

        JerichoActors2L2.b7.Text = ja2cso(7)
        JerichoActors2L2.b7.BackgroundImage = Image.FromFile("images/jerichoactors2/Level2/" & ja2cso(7) & ".gif")

        JerichoActors2L2.b8.Text = ja2cso(8)
        JerichoActors2L2.b8.BackgroundImage = Image.FromFile("images/jerichoactors2/Level2/" & ja2cso(8) & ".gif")

        JerichoActors2L2.b9.Text = ""
        JerichoActors2L2.b9.BackgroundImage = Image.FromFile("images/jerichoactors2/Level2/9.gif")

    End Sub
    Public Sub ja2cfnLev1()

        If JerichoActors2L2.b1.Text = "1" And JerichoActors2L2.b2.Text = "2" And JerichoActors2L2.b3.Text = "3" And JerichoActors2L2.b4.Text = "4" And JerichoActors2L2.b5.Text = "5" And JerichoActors2L2.b6.Text = "6" And JerichoActors2L2.b7.Text = "7" And JerichoActors2L2.b8.Text = "8" And JerichoActors2L2.b9.Text = "" Then
            MsgBox("You Beat Level Two, Try Level Three")
            Frmmain.Show()
            JerichoActors2L2.Hide()


        End If

    End Sub


End Module
