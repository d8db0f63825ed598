''' <summary>
''' The sliding-tile puzzles, shown through their default instances as their modules expect.
''' </summary>
Public Class PuzzleTests
    Inherits UiTest

    Private Function Tiles(puzzle As Form, size As Integer) As Button()
        Return Enumerable.Range(1, size).Select(Function(i) CType(puzzle.Controls.Find("b" & i, True)(0), Button)).ToArray
    End Function

    ''' <summary>
    ''' Shows the puzzle and plays it: a fresh shuffle, a slide into the gap, a click away from
    ''' the gap, and a last move onto a solved board.
    ''' </summary>
    Private Sub Play(puzzle As Form, size As Integer, win As String)
        puzzle.Show()
        Dim b = Tiles(puzzle, size)
        Assert.Equal(Enumerable.Range(1, size - 1), b.Take(size - 1).Select(Function(t) CInt(t.Text)).OrderBy(Function(n) n))
        Assert.Equal("", b(size - 1).Text)

        Dim moved = b(size - 2).Text
        b(size - 2).PerformClick()
        Assert.Equal(moved, b(size - 1).Text)
        Assert.Equal("", b(size - 2).Text)
        Dim before = b.Select(Function(t) t.Text).ToArray
        b(1).PerformClick()
        Assert.Equal(before, b.Select(Function(t) t.Text).ToArray)

        For i = 0 To size - 3
            b(i).Text = CStr(i + 1)
        Next
        b(size - 1).Text = CStr(size - 1)
        Assert.Equal({win}, Messages(Sub() b(size - 1).PerformClick()))
        Assert.False(puzzle.Visible)
        Assert.True(Forms.Frmmain.Visible)
    End Sub

    <Fact>
    Public Sub LevelOnePuzzlePlays()
        Dim puzzle = Forms.JerichoActors1L1
        Play(puzzle, 4, "You Beat Level One, Now Try Level Two")
        puzzle.Show()
        puzzle.ShowHelperToolStripMenuItem.PerformClick()
        Assert.True(puzzle.Panel1.Visible)
        Assert.Equal("Hide Helper", puzzle.ShowHelperToolStripMenuItem.Text)
    End Sub

    <Fact>
    Public Sub LevelTwoPuzzlePlays()
        Play(Forms.JerichoMainL2, 9, "You Beat Level Two, Try Level Three")
    End Sub

    <Fact>
    Public Sub LevelThreePuzzlePlays()
        Play(Forms.JerichoMainL3, 16, "You Beat Level Three, Try Another Puzzle")
    End Sub

    ''' <summary>
    ''' Each shuffle deals every tile once with the blank last, in an even order: sliding can
    ''' reach only those from the solved board, so an odd one could never be won.
    ''' </summary>
    <Fact>
    Public Sub ShufflesDealEachTileOnceOnASolvableBoard()
        For Each puzzle As Form In {Forms.JerichoActors1L1, Forms.JerichoActors1L2, Forms.JerichoActors1L3, Forms.JerichoActors2L1, Forms.JerichoActors2L2, Forms.JerichoActors2L3,
                                    Forms.JerichoCastL1, Forms.JerichoCastL2, Forms.JerichoCastL3, Forms.JerichoGreenFamilyL1, Forms.JerichoGreenFamilyL2, Forms.JerichoGreenFamilyL3,
                                    Forms.JerichoMainL1, Forms.JerichoMainL2, Forms.JerichoMainL3, Forms.JerichoRallyPointL1, Forms.JerichoRallyPointL2, Forms.JerichoRallyPointL3,
                                    Forms.JerichoStatesL1, Forms.JerichoStatesL2, Forms.JerichoStatesL3}
            puzzle.Show()
            Dim size = If(puzzle.Controls.Find("b16", True).Any, 16, If(puzzle.Controls.Find("b9", True).Any, 9, 4))
            For shuffle = 1 To 8
                Dim b = Tiles(puzzle, size)
                Dim dealt = b.Take(size - 1).Select(Function(t) CInt(t.Text)).ToArray
                Assert.Equal(Enumerable.Range(1, size - 1), dealt.OrderBy(Function(n) n))
                Assert.Equal("", b(size - 1).Text)
                Dim inversions = Enumerable.Range(0, size - 1).Sum(Function(i) dealt.Skip(i + 1).Count(Function(n) n < dealt(i)))
                Assert.True(inversions Mod 2 = 0, puzzle.Name & " dealt " & String.Join(" ", dealt))
                CType(puzzle.GetType.GetProperty("RandomToolStripMenuItem", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(puzzle), ToolStripMenuItem).PerformClick()
            Next
        Next
    End Sub

End Class
