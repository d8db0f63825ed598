''' <summary>
''' Runs a 2x2 sliding puzzle on the JerichoCastL1 form. jc1rLev1 puts a random order of tiles 1 to
''' 3, with images from images/jerichocast/level1, on b1 to b3 and starts b4 blank. jc1cblev1 slides
''' a tile into the blank, and jc1fnLev1 returns to Frmmain once the order reads 1, 2, 3 with b4
''' empty.
''' </summary>
Module MJerichoCastL1

    Public Sub jc1cblev1(ByRef bt1 As Button, ByRef bt2 As Button)

        ' bt2 must be the blank, with empty Text; otherwise nothing changes.
        If bt2.Text = "" Then
            bt2.Text = bt1.Text
            If bt2.BackgroundImage IsNot Nothing Then bt2.BackgroundImage.Dispose()
            bt2.BackgroundImage = bt1.BackgroundImage
            bt1.Text = ""
            bt1.BackgroundImage = Image.FromFile("images/jerichocast/level1/4.gif")

        End If

    End Sub
    Public Sub jc1rLev1()

        Dim jc1cpos, jc1cidx, jc1cnum As Integer
        Dim jc1ctest As Boolean
        Dim jc1cso(3) As Integer

        jc1ctest = False
        jc1cpos = 1
        jc1cso(jc1cidx) = 1

        Do Until jc1cpos > 3
            Randomize()

            ' Gives 1 to 3; Rnd 0.5 yields Int(2.5) = 2. With only three values, the last slot
            ' takes three draws on average to fill.
            jc1cnum = Int((3 * Rnd()) + 1)

            For jc1cidx = 1 To jc1cpos
                If jc1cso(jc1cidx) = jc1cnum Then


                    jc1ctest = True
                    Exit For

                End If
            Next

            If jc1ctest = True Then
                jc1ctest = False
            Else
                jc1cso(jc1cpos) = jc1cnum
                jc1cpos += 1
            End If

        Loop
        MakeSolvable(jc1cso, 3)
        ReleaseTileImages(JerichoCastL1)


        JerichoCastL1.b1.Text = jc1cso(1)
        JerichoCastL1.b1.BackgroundImage = Image.FromFile("images/jerichocast/level1/" & jc1cso(1) & ".gif")

        JerichoCastL1.b2.Text = jc1cso(2)
        JerichoCastL1.b2.BackgroundImage = Image.FromFile("images/jerichocast/level1/" & jc1cso(2) & ".gif")

        JerichoCastL1.b3.Text = jc1cso(3)
        JerichoCastL1.b3.BackgroundImage = Image.FromFile("images/jerichocast/level1/" & jc1cso(3) & ".gif")

        JerichoCastL1.b4.Text = ""
        JerichoCastL1.b4.BackgroundImage = Image.FromFile("images/jerichocast/level1/4.gif")


    End Sub
    Public Sub jc1fnLev1()

        ' Requires b4 to be empty as well as 1 to 3 in order.
        If JerichoCastL1.b1.Text = "1" And JerichoCastL1.b2.Text = "2" And JerichoCastL1.b3.Text = "3" And JerichoCastL1.b4.Text = "" Then
            MsgBox("You Beat Level One, Try Level Two")
            Frmmain.Show()
            JerichoCastL1.Hide()

        End If

    End Sub

End Module
