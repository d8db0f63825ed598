''' <summary>
''' Runs a three-tile sliding puzzle on JerichoGreenFamilyL1. jg1rLev1 deals a random order of 1 to
''' 3 to b1 to b3 and blanks b4, jg1cblev1 slides a tile into a blank button, and jg1fnLev1 checks
''' for the solved order. A button's Text and its image always move together, and an empty Text
''' marks the blank.
''' </summary>
Module MJerichoGreenFamilyL1
    Sub jg1cblev1(ByRef bt1 As Button, ByRef bt2 As Button)
        If bt2.Text = "" Then
            bt2.Text = bt1.Text
            ' The target's old image is disposed first. bt1's image object then belongs to bt2, so
            ' bt1 gets a freshly loaded blank image instead of having its own image disposed.
            If bt2.BackgroundImage IsNot Nothing Then bt2.BackgroundImage.Dispose()
            bt2.BackgroundImage = bt1.BackgroundImage
            bt1.Text = ""
            bt1.BackgroundImage = Image.FromFile("images/jerichogreen/level1/4.gif")
        End If
    End Sub 'first level block cases 
    Sub jg1rLev1()
        Dim abc(3) As Integer
        Dim k As Integer
        Dim m As Integer
        Dim isDub As Boolean
        Dim num As Integer
        isDub = False 
        k = 1
        abc(m) = 1
        Do Until k > 3
            Randomize() 
            num = Int((3 - 1 + 1) * Rnd() + 1) 'randomize numbers until reach array limit 
            ' Each draw is checked against slots 1 to k and redrawn if it is already taken. Slot k
            ' is still 0, so it never matches. Example: draws 2, 2, 3, 1 give abc = 2, 3, 1.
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
        MakeSolvable(abc, 3)
        ReleaseTileImages(JerichoGreenFamilyL1)
        JerichoGreenFamilyL1.b1.Text = abc(1)
        JerichoGreenFamilyL1.b1.BackgroundImage = Image.FromFile("images/jerichogreen/level1/" & abc(1) & ".gif")
        JerichoGreenFamilyL1.b2.Text = abc(2)
        JerichoGreenFamilyL1.b2.BackgroundImage = Image.FromFile("images/jerichogreen/level1/" & abc(2) & ".gif")
        JerichoGreenFamilyL1.b3.Text = abc(3)
        JerichoGreenFamilyL1.b3.BackgroundImage = Image.FromFile("images/jerichogreen/level1/" & abc(3) & ".gif")
        JerichoGreenFamilyL1.b4.Text = ""
        JerichoGreenFamilyL1.b4.BackgroundImage = Image.FromFile("images/jerichogreen/level1/4.gif")
    End Sub 'first level puzzle random
    Sub jg1fnLev1()
        If JerichoGreenFamilyL1.b1.Text = "1" And JerichoGreenFamilyL1.b2.Text = "2" And JerichoGreenFamilyL1.b3.Text = "3" And JerichoGreenFamilyL1.b4.Text = "" Then
            MsgBox("You Beat Level One, Try Level Two")
            Frmmain.Show()
            JerichoGreenFamilyL1.Hide()
        End If
    End Sub 'first level solution 
End Module
