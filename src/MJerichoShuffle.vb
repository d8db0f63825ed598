Module MJerichoShuffle

    ''' <summary>
    ''' With the blank in the last slot, sliding reaches only an even order of the tiles in
    ''' tiles(1) to tiles(count). An odd order is made even by swapping the first two tiles.
    ''' </summary>
    Sub MakeSolvable(ByVal tiles() As Integer, ByVal count As Integer)
        Dim inversions, i, j, t As Integer
        For i = 1 To count - 1
            For j = i + 1 To count
                If tiles(i) > tiles(j) Then inversions = inversions + 1
            Next
        Next
        If inversions Mod 2 = 1 Then
            t = tiles(1)
            tiles(1) = tiles(2)
            tiles(2) = t
        End If
    End Sub

    ''' <summary>
    ''' Disposes the pictures on the board's tile buttons, which a shuffle then replaces.
    ''' </summary>
    Sub ReleaseTileImages(ByVal board As Form)
        For Each tile As Control In board.Controls
            If TypeOf tile Is Button AndAlso tile.BackgroundImage IsNot Nothing Then
                tile.BackgroundImage.Dispose()
                tile.BackgroundImage = Nothing
            End If
        Next
    End Sub
End Module
