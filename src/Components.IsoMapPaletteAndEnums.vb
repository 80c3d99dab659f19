' Renders a tile grid as one large isometric picture and a tile palette as a small square image,
' and declares enums whose Description attributes give readable text for game values. Both render
' functions draw into a bitmap scoped by Using and return a clone of it, so the caller gets an
' image that stays valid after the original is disposed. The map takes each tile's picture from
' GetIsoTileImage in the order IsoDrawOrder gives; the palette takes its pictures from
' GetSnesTileImage.
Imports System.ComponentModel

Partial Class Components

    Friend Shared Function GetIsoMapImage(ByRef tileGrid As TileType(,)) As Bitmap
        Dim tileImage As Bitmap
        Dim drawPoint, gridPoint As Point
        Using mapImage As New Bitmap(3536, 2276)
            Using g As Graphics = Graphics.FromImage(mapImage)
                ' Each of the 12000 indices is turned into a grid cell by IsoDrawOrder, and tiles
                ' are painted in that sequence, so a tile drawn later covers any overlap with
                ' earlier ones.
                For i As Integer = 0 To 11999
                    gridPoint = IsoDrawOrder(i)
                    tileImage = GetIsoTileImage(tileGrid(gridPoint.X, gridPoint.Y))
                    Dim x As Integer = gridPoint.X
                    Dim y As Integer = gridPoint.Y
                    ' Each step in x moves the tile 16 right and 10 down, and each step in y moves
                    ' it 16 left and 10 down. For example, cell (0,0) lands at (1592, 8) and cell
                    ' (0,99) at (8, 998).
                    drawPoint = New Point((x + (99 - y)) * 16 + 8, (x + y) * 10 + 8)
                    ' Tiles are 32 wide but 80 tall, so each one reaches well above and below its
                    ' 20-pixel row step and overlaps the rows beside it.
                    g.DrawImage(tileImage, drawPoint.X, drawPoint.Y, 32, 80)
                Next
                Return CType(mapImage.Clone(), Bitmap)
            End Using
        End Using
    End Function

    Friend Shared Function GetPaletteImage(palette As TileType(), idx As Integer) As Bitmap
        ' The full palette is laid out as a square, so a length of 256 gives 16 rows and 16
        ' columns and a 128x128 image.
        Dim size As Integer = CInt(Math.Sqrt(palette.Length))
        ' A non-negative idx switches to a single-tile preview only 8 pixels square.
        If idx >= 0 Then
            size = 1
        End If
        Using paletteImage As New Bitmap(size * 8, size * 8)
            Using g As Graphics = Graphics.FromImage(paletteImage)
                If idx >= 0 Then
                    ' The tile is scaled to 16x16 and placed at (-8,-8), so only its lower-right
                    ' quarter falls inside the 8x8 bitmap.
                    g.DrawImage(GetSnesTileImage(palette(idx)), -8, -8, 16, 16)
                Else
                    For row As Integer = 0 To size - 1
                        For col As Integer = 0 To size - 1
                            ' Each 16x16 tile is drawn one 8-pixel step up and left of its cell,
                            ' so neighbouring draws overlap. Tiles at higher rows and columns,
                            ' drawn later, paint over the overlap.
                            g.DrawImage(GetSnesTileImage(palette(row * size + col)), (col - 1) * 8, (row - 1) * 8, 16, 16)
                        Next
                    Next
                End If
                Return CType(paletteImage.Clone(), Bitmap)
            End Using
        End Using
    End Function

#Region "Enums"

    ''' <summary>
    ''' Description text on each member is what System.ComponentModel readers show in place of the
    ''' member name.
    ''' </summary>
    Enum PresentType As Byte

        <Description("(None)")> None
        <Description("Mayor's House")> MayorsHouse
        <Description("Bank")> Bank
        <Description("Amusement Park")> AmusementPark
        <Description("Zoo")> Zoo
        <Description("Casino")> Casino
        <Description("Landfill")> Landfill
        <Description("PoliceHQ")> PoliceHQ
        <Description("FireHQ")> FireHQ
        <Description("Fountain")> Fountain
        <Description("Mario Statue")> MarioStatue
        <Description("Expo")> Expo
        <Description("Windmill")> Windmill
        <Description("Library")> Library
        <Description("Large Park")> LargePark
        <Description("Train Station")> TrainStation

    End Enum

    ''' <summary>
    ''' The members are not consecutive: 0, 4 and -4, which needs the signed Short base.
    ''' </summary>
    Enum BowserStatusType As Short

        <Description("Inactive")> Inactive = 0
        <Description("Rampaging")> Rampaging = 4
        <Description("Leaving")> Leaving = -4

    End Enum

    Enum CityClassType As UShort

        <Description("Village")> Village
        <Description("Town")> Town
        <Description("City")> City
        <Description("Capital")> Capital
        <Description("Metropolis")> Metropolis
        <Description("Megalopolis")> Megalopolis

    End Enum

    Enum DifficultyLevel As UShort

        <Description("Easy")> Easy
        <Description("Medium")> Medium
        <Description("Hard")> Hard

    End Enum

    Enum GameSpeedLevel As UShort

        <Description("Pause")> Pause
        <Description("Slow")> Slow
        <Description("Medium")> Medium
        <Description("Fast")> Fast

    End Enum

    ''' <summary>
    ''' The values have gaps (1, 9, 13, 15, 17, 18 and 21 to 776 have no name) and run up to 777, so
    ''' a stored value may have no member name.
    ''' </summary>
    Enum HistoryEventType As Short

        <Description("(Empty)")> Empty = -1
        <Description("New Mayor Installed")> NewMayor = 0
        <Description("Town Stage Reached")> TownReached = 2
        <Description("City Stage Reached")> CityReached = 3
        <Description("Capital Stage Reached")> CapitalReached = 4
        <Description("Metropolis Stage Reached")> MetropolisReached = 5
        <Description("Megalopolis Stage Reached")> MegalopolisReached = 6
        <Description("Bowser Attacked")> BowserAttacked = 7
        <Description("Nuclear Meltdown Occurred")> NuclearMeltdownOccurred = 8
        <Description("Tornado Occurred")> TornadoOccurred = 10
        <Description("Fire Occurred")> FireOccurred = 11
        <Description("Flooding Occurred")> FloodingOccurred = 12
        <Description("Earthquake Occurred")> EarthquakeOccurred = 14
        <Description("Shipwreck Occurred")> ShipwreckOccurred = 16
        <Description("Population 600000 Reached")> Population600kReached = 19
        <Description("UFOs Attacked")> UFOsAttacked = 20
        <Description("Plane Crashed")> PlaneCrashed = 777

    End Enum

    ''' <summary>
    ''' Numbering starts at 1, so a value of 0 has no name here.
    ''' </summary>
    Enum CityMode As UShort

        <Description("Practice")> Practice = 1
        <Description("City")> City = 2
        <Description("Scenario")> Scenario = 3

    End Enum

    Enum Month As UShort

        ''' <summary>
        ''' Browsable(False) marks Empty as not for display, while 1 to 12 match calendar month
        ''' numbers.
        ''' </summary>
        <Browsable(False)><Description("Empty")> Empty = 0
        <Description("January")> January = 1
        <Description("February")> February = 2
        <Description("March")> March = 3
        <Description("April")> April = 4
        <Description("May")> May = 5
        <Description("June")> June = 6
        <Description("July")> July = 7
        <Description("August")> August = 8
        <Description("September")> September = 9
        <Description("October")> October = 10
        <Description("November")> November = 11
        <Description("December")> December = 12

    End Enum

    Enum ScenarioType As UShort

        <Description("San Francisco")> SanFrancisco
        <Description("Bern")> Bern
        <Description("Tokyo")> Tokyo
        <Description("Detroit")> Detroit
        <Description("Boston")> Boston
        <Description("Rio")> Rio
        <Description("Las Vegas")> LasVegas
        <Description("Freeland")> Freeland
        <Description("None")> None = 7

    End Enum

#End Region


End Class
