''' <summary>
''' The packed tile list that every saved or exported city is written with.
''' </summary>
Public Class TilePackingTests

    <Fact>
    Public Sub MapWithBuildingsLongRunsAndMixedTilesRoundTrips()
        Dim grid(119, 99) As TileType
        ' Whole 3x3 buildings, one in the map's first corner, one with a tile overwritten, and corner
        ' tiles with no building, one at the map's last tile.
        For i As Integer = 0 To 8
            grid(i Mod 3, i \ 3) = CType(TileType.PoliceStation_TopLeft + i, TileType)
            grid(10 + i Mod 3, 10 + i \ 3) = CType(TileType.PoliceStation_TopLeft + i, TileType)
            grid(20 + i Mod 3, 10 + i \ 3) = CType(TileType.FireDepartment_TopLeft + i, TileType)
        Next
        grid(21, 11) = TileType.Water_NoCoast_A
        grid(30, 30) = TileType.PoliceStation_TopLeft
        grid(119, 99) = TileType.FireDepartment_TopLeft
        ' A run of 40 equal tiles, then alternating tiles.
        For x As Integer = 40 To 79
            grid(x, 50) = TileType.Water_NoCoast_B
        Next
        For x As Integer = 0 To 119
            If x Mod 2 = 0 Then grid(x, 60) = TileType.Water_NoCoast_C
        Next

        Dim packed As List(Of TileInfo) = PackTileData(grid)
        Assert.True(packed.Last() = TileInfo.FinalTileInfo)
        Assert.All(packed, Sub(t) Assert.InRange(t.Quantity, CByte(1), CByte(16)))
        Assert.Contains(packed, Function(t) t.BaseTile = CType(TileType.PoliceStation_TopLeft + 32768, TileType))
        Assert.DoesNotContain(packed, Function(t) t.BaseTile = CType(TileType.FireDepartment_TopLeft + 32768, TileType))
        Assert.Equal(grid, UnpackTileData(packed))
    End Sub
End Class
