''' <summary>
''' Runs a nine-button sliding puzzle on JerichoGreenFamilyL2 in the same way as the first level.
''' rLev1 deals a random order of 1 to 8 to b1 to b8 and blanks b9, and cblev1 moves a tile into a
''' blank button. fnLev1 reports the win once b1 to b8 read 1 to 8 in order with b9 blank. Text and
''' image travel together on each button, and an empty Text is the blank.
''' </summary>
Module MJerichoGreenFamilyL2
    Sub cblev1(ByRef bt1 As Button, ByRef bt2 As Button)
        If bt2.Text = "" Then 
            bt2.Text = bt1.Text 
            If bt2.BackgroundImage IsNot Nothing Then bt2.BackgroundImage.Dispose()
            bt2.BackgroundImage = bt1.BackgroundImage 
            bt1.Text = ""
            ' 9.gif is the blank image, the same one rLev1 puts on b9.
            bt1.BackgroundImage = Image.FromFile("images/jerichogreen/Level2/9.gif")
        End If
    End Sub 'second game 1st level cases AgainL1 
    Sub rLev1()
        Dim abc(8) As Integer 
        Dim k As Integer 
        Dim m As Integer 
        Dim isDub As Boolean 
        Dim num As Integer
        isDub = False
        k = 1
        abc(m) = 1
        Do Until k > 8
            Randomize()
            ' Int(8 * Rnd() + 1) always lies in 1 to 8. Example: Rnd 0.9 gives Int(8.2) = 8.
            num = Int((8 - 1 + 1) * Rnd() + 1)
            ' Each draw is compared with the slots filled so far. Repeats get more frequent as
            ' numbers are taken, so the last slot is filled only when the one free number comes
            ' up, a 1 in 8 chance per draw.
            For m = 1 To k
                If (abc(m) = num) Then
                    isDub = True 
                    Exit For
                End If
            Next
            If isDub Then
                isDub = False
            Else
                abc(k) = num
                k = k + 1
            End If
        Loop
        MakeSolvable(abc, 8)
        ReleaseTileImages(JerichoGreenFamilyL2)
        ' The Integer becomes the button text. For example, abc(1) = 5 gives Text "5" and the
        ' image Level2/5.gif, and fnLev1 later compares that text as a string.
        JerichoGreenFamilyL2.b1.Text = abc(1)
        JerichoGreenFamilyL2.b1.BackgroundImage = Image.FromFile("images/jerichogreen/Level2/" & abc(1) & ".gif")
        JerichoGreenFamilyL2.b2.Text = abc(2)
        JerichoGreenFamilyL2.b2.BackgroundImage = Image.FromFile("images/jerichogreen/Level2/" & abc(2) & ".gif")
        JerichoGreenFamilyL2.b3.Text = abc(3)
        JerichoGreenFamilyL2.b3.BackgroundImage = Image.FromFile("images/jerichogreen/Level2/" & abc(3) & ".gif")
        JerichoGreenFamilyL2.b4.Text = abc(4)
        JerichoGreenFamilyL2.b4.BackgroundImage = Image.FromFile("images/jerichogreen/Level2/" & abc(4) & ".gif")
        JerichoGreenFamilyL2.b5.Text = abc(5)
        JerichoGreenFamilyL2.b5.BackgroundImage = Image.FromFile("images/jerichogreen/Level2/" & abc(5) & ".gif")
        JerichoGreenFamilyL2.b6.Text = abc(6)
        JerichoGreenFamilyL2.b6.BackgroundImage = Image.FromFile("images/jerichogreen/Level2/" & abc(6) & ".gif")
        JerichoGreenFamilyL2.b7.Text = abc(7)
        JerichoGreenFamilyL2.b7.BackgroundImage = Image.FromFile("images/jerichogreen/Level2/" & abc(7) & ".gif")
        JerichoGreenFamilyL2.b8.Text = abc(8)
        JerichoGreenFamilyL2.b8.BackgroundImage = Image.FromFile("images/jerichogreen/Level2/" & abc(8) & ".gif")
        JerichoGreenFamilyL2.b9.Text = ""
        JerichoGreenFamilyL2.b9.BackgroundImage = Image.FromFile("images/jerichogreen/Level2/9.gif")
    End Sub 'second game 1st level random again
    Sub fnLev1()
        ' And evaluates all nine comparisons, and the win needs exactly one blank, in b9.
        If JerichoGreenFamilyL2.b1.Text = "1" And JerichoGreenFamilyL2.b2.Text = "2" And JerichoGreenFamilyL2.b3.Text = "3" And JerichoGreenFamilyL2.b4.Text = "4" And JerichoGreenFamilyL2.b5.Text = "5" And JerichoGreenFamilyL2.b6.Text = "6" And JerichoGreenFamilyL2.b7.Text = "7" And JerichoGreenFamilyL2.b8.Text = "8" And JerichoGreenFamilyL2.b9.Text = "" Then
            MsgBox("You Beat Level Two, Try Level Three")
            Frmmain.Show()
            JerichoGreenFamilyL2.Hide()
        End If
    End Sub 'second game 1st level solution AgainL1
End Module
