''' <summary>
''' Slot > Edit...: the city editor's tools, palettes and edit commands.
''' </summary>
Public Class CityEditorTests

    ''' <summary>
    ''' An editor on a copy of city, shown as FormMain shows it but without blocking.
    ''' </summary>
    Private Shared Function OpenEditor(c As City) As FormCityEditor
        ' Show is used rather than ShowDialog, so the test keeps control after the editor appears,
        ' and Pump runs before the editor is handed back.
        Dim ed As New FormCityEditor(c)
        ed.Show()
        Pump(100)
        Return ed
    End Function

    Private Shared Function Tiles(ed As FormCityEditor) As TileType(,)
        Return ed.CurCity.Tiles
    End Function

    Private Shared Sub Key(ed As FormCityEditor, keys As Keys)
        Raise(ed, "KeyDown", New KeyEventArgs(keys))
    End Sub

    ''' <summary>
    ''' The WhenShown hook is registered before the label is clicked, so it is already waiting when
    ''' the palette form comes up.
    ''' </summary>
    Private Shared Sub PickPalette(Of T As Form)(label As Label, pick As Func(Of T, Control))
        WhenShown(Of T)(Sub(palette) Click(pick(palette)))
        Click(label)
    End Sub

    <Fact>
    Public Sub EditThroughFormMainKeepsTheBrushedTilesAndCancelLeavesTheSlot()
        Dim sd As SaveData = Nothing
        Using main As FormMain = NewSaveData(sd)
            NewSlot(main, 1, "EDITED")
            Dim before As City = sd.Slot1City
            ' Starts at -1 so that, if the handler never runs, the check against 0 fails. It is
            ' read after the drag's commit, so it shows whether UpdatePreview's FormPleaseWait is
            ' gone by then.
            Dim waitWindowsLeft As Integer = -1
            WhenShown(Of FormCityEditor)(Sub(ed)
                                             PickPalette(Of FormPaletteWater)(ed.LabelWater, Function(p) p.PBoxWaterAX)
                                             Drag(ed.PBoxMap, 5, 6, 7, 6)
                                             waitWindowsLeft = Application.OpenForms.OfType(Of FormPleaseWait).Count
                                             ed.ButtonOK.PerformClick()
                                         End Sub)
            main.Slot1EditToolStripMenuItem.PerformClick()
            Assert.Equal(0, waitWindowsLeft)
            ' OK stores a different City object in the slot rather than writing into the one that
            ' was there.
            Assert.NotSame(before, sd.Slot1City)
            Assert.Equal(TileType.Water_NoCoast_A, sd.Slot1City.Tiles(5, 6))
            Assert.Equal(TileType.Water_NoCoast_A, sd.Slot1City.Tiles(7, 6))
            Assert.True(Child(main).Flag_HasUnsavedChanges)

            Dim kept As City = sd.Slot1City
            Dim message As Func(Of String) = Nothing
            Dim cleared As TileType
            ' The second session uses the Clear tool on one tile and then cancels, so the slot
            ' must come back untouched.
            WhenShown(Of FormCityEditor)(Sub(ed)
                                             Click(ed.LabelClearTool)
                                             Drag(ed.PBoxMap, 5, 6, 5, 6)
                                             cleared = Tiles(ed)(5, 6)
                                             ' The answer is arranged before Cancel, so the
                                             ' confirmation box gets answered; message() then
                                             ' gives the text that box showed.
                                             message = AnswerMessageBox("OK")
                                             ed.ButtonCancel.PerformClick()
                                         End Sub)
            main.Slot1EditToolStripMenuItem.PerformClick()
            Assert.Equal(TileType.EmptyLand, cleared)
            Assert.Equal("Current changes will not be applied. Proceed?", message())
            ' Cancel keeps the very object from the first session, and its tile is still water
            ' even though the editor had cleared its own copy.
            Assert.Same(kept, sd.Slot1City)
            Assert.Equal(TileType.Water_NoCoast_A, sd.Slot1City.Tiles(5, 6))
        End Using
    End Sub

    <Fact>
    Public Sub EditorOpensWithEmptyLandSelectionToolAndNoSelection()
        Using ed As FormCityEditor = OpenEditor(City.Empty)
            Assert.Equal("Empty Land", ed.LabelSelectedPaletteName.Text)
            Assert.Equal("(No selection)", ed.SelectionToolStripStatusLabel.Text)
            Assert.StartsWith("Click and drag on the map to create a new selection", ed.InfoToolStripStatusLabel.Text)
            Raise(ed.PBoxMap, "MouseMove", AtTile(3, 4))
            Assert.Equal("(3, 4) [On Camera]", ed.CursorToolStripStatusLabel.Text)
            Raise(ed.PBoxMap, "MouseLeave", EventArgs.Empty)
            Assert.Equal("(–, –) [Off Camera]", ed.CursorToolStripStatusLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SelectionIsDrawnAndMovedInsideTheMap()
        Using ed As FormCityEditor = OpenEditor(City.Empty)
            ' GetRect counts both corners, so tiles 12,13 and 10,10 give X 10, Y 10, width 12-10+1
            ' = 3 and height 13-10+1 = 4.
            Drag(ed.PBoxMap, 12, 13, 10, 10)
            Assert.Equal("(10, 10) 3×4", ed.SelectionToolStripStatusLabel.Text)

            ' MouseToTile lets tile 120 through, yet the expected 5×4 shows the selection ends at
            ' column 119.
            Drag(ed.PBoxMap, 115, 96, 120, 99)
            Assert.Equal("(115, 96) 5×4", ed.SelectionToolStripStatusLabel.Text)

            ' Starting inside the selection moves it: (115, 96) shifted by (-116, -97) gives (-1,
            ' -1), which PinToMap raises to (0, 0).
            Drag(ed.PBoxMap, 116, 97, 0, 0)
            Assert.Equal("(0, 0) 5×4", ed.SelectionToolStripStatusLabel.Text)
            ' A shift of (+119, +99) would give (119, 99), and PinToMap caps that at 120-5 = 115
            ' and 100-4 = 96.
            Drag(ed.PBoxMap, 0, 0, 119, 99)
            Assert.Equal("(115, 96) 5×4", ed.SelectionToolStripStatusLabel.Text)

            Key(ed, Keys.Control Or Keys.A)
            Assert.Equal("(0, 0) 120×100", ed.SelectionToolStripStatusLabel.Text)
            ' Once the selection covers the whole 120 by 100 map, UpdateContextMenus finds no side
            ' below full size and turns Select All off.
            Assert.False(ed.SelectAllToolStripMenuItem.Enabled)
            Key(ed, Keys.Control Or Keys.D)
            Assert.Equal("(No selection)", ed.SelectionToolStripStatusLabel.Text)
            Assert.False(ed.CutToolStripMenuItem.Enabled)
            Drag(ed.PBoxMap, 0, 20, 119, 29)
            Assert.Equal("(0, 20) 120×10", ed.SelectionToolStripStatusLabel.Text)
            ' The width is full but the height of 10 is below 100, and either side being short is
            ' enough to turn Select All on.
            Assert.True(ed.SelectAllToolStripMenuItem.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub LineIsStraightAndWholePaletteStampsStayOnTheMap()
        Using ed As FormCityEditor = OpenEditor(City.Empty)
            PickPalette(Of FormPaletteWater)(ed.LabelWater, Function(p) p.PBoxWaterBX)
            Click(ed.LabelLineTool)
            Raise(ed.PBoxMap, "MouseDown", AtTile(2, 2))
            Raise(ed.PBoxMap, "MouseMove", AtTile(8, 5))
            ' GetField hands back the form's own list, so the later Assert.Empty sees the same
            ' list after MouseUp has emptied it.
            Dim points As List(Of Point) = GetField(Of List(Of Point))(ed, "DrawPoints")
            ' From (2, 2) to (8, 5) the longer axis takes 6 steps, so GetLinePoints yields 7
            ' points, one for each t from 0 to 6/6.
            Assert.Equal(7, points.Count)
            For i As Integer = 1 To points.Count - 1
                Assert.Equal(points(i - 1).X + 1, points(i).X)
                Assert.InRange(points(i).Y - points(i - 1).Y, 0, 1)
            Next
            Raise(ed.PBoxMap, "MouseUp", AtTile(8, 5))
            Assert.Equal(TileType.Water_NoCoast_B, Tiles(ed)(2, 2))
            Assert.Equal(TileType.Water_NoCoast_B, Tiles(ed)(8, 5))
            Assert.Empty(points)

            ' A whole 3 by 3 palette makes StampSize 3x3. The line's end at tile 120 is therefore
            ' pinned to X 117, and the block covers columns 117 to 119 and rows 2 to 4.
            PickPalette(Of FormPalettePoliceFire)(ed.LabelPoliceFire, Function(p) p.PBoxFD)
            Drag(ed.PBoxMap, 100, 2, 120, 2)
            Assert.Equal(TileType.FireDepartment_BottomRight, Tiles(ed)(119, 4))
            Assert.Equal(TileType.FireDepartment_TopLeft, Tiles(ed)(117, 2))

            Click(ed.LabelBrushTool)
            ' The brush point at (119, 99) is pinned to (117, 97), so the 3 by 3 block ends
            ' exactly at the map's last tile.
            Drag(ed.PBoxMap, 119, 99, 119, 99)
            Assert.Equal(TileType.FireDepartment_TopLeft, Tiles(ed)(117, 97))
            Assert.Equal(TileType.FireDepartment_BottomRight, Tiles(ed)(119, 99))
        End Using
    End Sub

    <Fact>
    Public Sub OnlyTheLeftButtonDrawsAndAPickedPaletteCellDrawsAlone()
        Using ed As FormCityEditor = OpenEditor(City.Empty)
            PickPalette(Of FormPalettePoliceFire)(ed.LabelPoliceFire, Function(p) p.PBoxPD)
            Raise(ed.PBoxMap, "MouseDown", AtTile(20, 20, MouseButtons.Right))
            Raise(ed.PBoxMap, "MouseUp", AtTile(20, 20, MouseButtons.Right))
            ' A right-button press and release writes nothing to the map.
            Assert.Equal(TileType.EmptyLand, Tiles(ed)(20, 20))

            ' Cell 5 of a 3x3 palette: the middle of the right column.
            Raise(ed.PBoxPalette, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 2 + 2 * 32 + 5, 2 + 32 + 5, 0))
            ' The click lands 71 pixels across and 39 down, which is zero-based column 2 and row 1
            ' of the 32-pixel cells; the label shows them one-based, column first.
            Assert.Equal("  Tile {3, 2} selected", ed.LabelSelectedPaletteTile.Text)
            Drag(ed.PBoxMap, 20, 20, 20, 20)
            Assert.Equal(TileType.PoliceStation_CenterRight, Tiles(ed)(20, 20))
            ' A picked cell makes StampSize 1x1, so only (20, 20) is written and the tile
            ' diagonally below stays EmptyLand.
            Assert.Equal(TileType.EmptyLand, Tiles(ed)(21, 21))
        End Using
    End Sub

    <Fact>
    Public Sub CutPasteMoveCommitAndCancel()
        Dim c As City = City.Empty
        c.Tiles(1, 1) = TileType.Water_NoCoast_A
        c.Tiles(2, 2) = TileType.Water_NoCoast_B
        Using ed As FormCityEditor = OpenEditor(c)
            Drag(ed.PBoxMap, 1, 1, 2, 2)
            Key(ed, Keys.Control Or Keys.X)
            Assert.Equal(TileType.EmptyLand, Tiles(ed)(1, 1))
            ' CopySelection indexes the clipboard from the selection's corner, so (0, 0) holds
            ' what was at map tile (1, 1).
            Assert.Equal(TileType.Water_NoCoast_A, Global.SCURK.My.MyProject.Forms.FormSaveData.ClipboardTiles(0, 0))

            ' The paste floats at the selection's corner (1, 1) and then deselects. Nothing
            ' reaches the map until the floating tiles are committed.
            Key(ed, Keys.Control Or Keys.V)
            Assert.Equal(New Point(1, 1), GetField(Of Point)(ed, "FloatingTL"))
            Assert.Equal("(No selection)", ed.SelectionToolStripStatusLabel.Text)
            Assert.Equal(TileType.EmptyLand, Tiles(ed)(1, 1))

            ' Dragging from a floating tile moves the float by (4, 3), from (1, 1) to (5, 4).
            Drag(ed.PBoxMap, 2, 2, 6, 5)
            Assert.Equal(New Point(5, 4), GetField(Of Point)(ed, "FloatingTL"))
            ' A click away from the float commits it, so clipboard (0, 0) lands at (5, 4), (1, 1)
            ' lands at (6, 5), and FloatingTiles is cleared.
            Raise(ed.PBoxMap, "MouseDown", AtTile(50, 50))
            Raise(ed.PBoxMap, "MouseUp", AtTile(50, 50))
            Assert.Equal(TileType.Water_NoCoast_A, Tiles(ed)(5, 4))
            Assert.Equal(TileType.Water_NoCoast_B, Tiles(ed)(6, 5))
            Assert.Null(GetField(Of TileType(,))(ed, "FloatingTiles"))

            ' No selection: the paste floats at the camera's corner, kept on the map.
            Key(ed, Keys.Control Or Keys.D)
            ' With no selection, PasteIntoMap puts the float at the camera's corner through
            ' PinToMap; here that gives (0, 0).
            Key(ed, Keys.Control Or Keys.V)
            Assert.Equal(New Point(0, 0), GetField(Of Point)(ed, "FloatingTL"))
            ' Escape discards the float without writing it, so (0, 0) stays EmptyLand.
            Key(ed, Keys.Escape)
            Assert.Null(GetField(Of TileType(,))(ed, "FloatingTiles"))
            Assert.Equal(TileType.EmptyLand, Tiles(ed)(0, 0))
        End Using
    End Sub

    <Fact>
    Public Sub ArrowKeysNudgeInsideTheMapAndOkCommitsAFloatingPaste()
        Dim c As City = City.Empty
        c.Tiles(0, 0) = TileType.Water_NoCoast_A
        c.Tiles(1, 0) = TileType.Water_NoCoast_B
        Using ed As FormCityEditor = OpenEditor(c)
            Drag(ed.PBoxMap, 0, 0, 1, 0)
            ' Nudging left from X 0 is held at 0 by PinToMap.
            Key(ed, Keys.Left)
            Assert.Equal("(0, 0) 2×1", ed.SelectionToolStripStatusLabel.Text)
            Key(ed, Keys.Down)
            Assert.Equal("(0, 1) 2×1", ed.SelectionToolStripStatusLabel.Text)

            Key(ed, Keys.Up)
            Key(ed, Keys.Control Or Keys.C)
            Key(ed, Keys.Control Or Keys.V)
            ' Nudge pins a floating paste as if it were 1x1, so 125 presses stop at X 119 rather
            ' than 118, even though the paste is two tiles wide.
            For i As Integer = 1 To 125
                Key(ed, Keys.Right)
            Next
            Key(ed, Keys.Down)
            Assert.Equal(New Point(119, 1), GetField(Of Point)(ed, "FloatingTL"))
            ' The half that hangs off the map is dropped.
            ed.ButtonOK.PerformClick()
            ' OK commits the floating tiles. Their second column would fall at X 120, so
            ' CommitFloatingTiles drops it and only the first tile lands at (119, 1).
            Assert.Equal(DialogResult.OK, ed.DialogResult)
            Assert.Equal(TileType.Water_NoCoast_A, Tiles(ed)(119, 1))
        End Using
    End Sub

    <Fact>
    Public Sub TooComplexCityDisablesOk()
        Dim c As City = City.Empty
        ' Alternating tiles in a checkerboard push the packed data over the 6656 limit that
        ' UpdatePreview checks.
        For y As Integer = 0 To 99
            For x As Integer = 0 To 119
                If (x + y) Mod 2 = 0 Then c.Tiles(x, y) = TileType.Water_NoCoast_A
            Next
        Next
        Assert.True(PackTileData(c.Tiles).Count > 6656)
        Using ed As FormCityEditor = OpenEditor(c)
            ' An edit is made first so that the commit runs UpdatePreview's size check, which
            ' finds the city still too large and turns OK off.
            Click(ed.LabelClearTool)
            Drag(ed.PBoxMap, 0, 0, 0, 0)
            Assert.False(ed.ButtonOK.Enabled)
            Assert.StartsWith("City is too complex", ed.InfoToolStripStatusLabel.Text)

            ' Clearing the whole map leaves only EmptyLand, and the UpdatePreview in
            ' ClearSelection turns OK back on.
            Key(ed, Keys.Control Or Keys.A)
            Key(ed, Keys.Control Or Keys.Delete)
            Assert.True(ed.ButtonOK.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub EveryToolboxPaletteOpensAndSetsItsTiles()
        Using ed As FormCityEditor = OpenEditor(City.Empty)
            PickPalette(Of FormPaletteForest)(ed.LabelForest, Function(p) p.Controls.OfType(Of PictureBox).First)
            Assert.Equal("Forest", ed.LabelPaletteType.Text)
            PickPalette(Of FormPaletteSmallPark)(ed.LabelSmallPark, Function(p) p.PBoxTree)
            Assert.Equal("Small Park", ed.LabelPaletteType.Text)
            PickPalette(Of FormPaletteInfrastructure)(ed.LabelInfrastructure, Function(p) p.PBoxRoadTL)
            Assert.Equal("Infrastructure", ed.LabelPaletteType.Text)
            PickPalette(Of FormPaletteObstacle)(ed.LabelObstacle, Function(p) p.PBoxRubbleA)
            Assert.Equal("Obstacle", ed.LabelPaletteType.Text)
            PickPalette(Of FormPaletteResidential)(ed.LabelResidential, Function(p) p.PBoxRUndev)
            ' Choosing an undeveloped zone selects its whole 3 by 3 palette, 9 tiles in all,
            ' rather than a single cell.
            Assert.Equal("  9 Tiles selected", ed.LabelSelectedPaletteTile.Text)
            PickPalette(Of FormPaletteCommercial)(ed.LabelCommercial, Function(p) p.PBoxCUndev)
            Assert.Equal("Commercial", ed.LabelPaletteType.Text)
            PickPalette(Of FormPaletteIndustrial)(ed.LabelIndustrial, Function(p) p.PBoxIUndev)
            Assert.Equal("Industrial", ed.LabelPaletteType.Text)
            PickPalette(Of FormPalettePresents)(ed.LabelPresents, Function(p) p.PBoxMayor1)
            Assert.Equal("Presents", ed.LabelPaletteType.Text)
            PickPalette(Of FormPaletteStadium)(ed.LabelStadium, Function(p) p.PBoxDomed)
            Assert.Equal("  16 Tiles selected", ed.LabelSelectedPaletteTile.Text)
            Click(ed.LabelCoalPlant)
            Assert.Equal("Coal Plant", ed.LabelPaletteType.Text)
            Click(ed.LabelNuclearPlant)
            Assert.Equal("Nuclear Plant", ed.LabelPaletteType.Text)
            Click(ed.LabelSeaport)
            Assert.Equal("Seaport", ed.LabelPaletteType.Text)
            Click(ed.LabelAirport)
            ' The airport palette is 36 tiles, so the stamp is 6 by 6.
            Assert.Equal("  36 Tiles selected", ed.LabelSelectedPaletteTile.Text)
            ' The stamp at (119, 99) is pinned to 120-6 = 114 and 100-6 = 94, so the block spans
            ' 114 to 119 and 94 to 99.
            Drag(ed.PBoxMap, 119, 99, 119, 99)
            Assert.Equal(TileType.Airport_BottomRight, Tiles(ed)(119, 99))
            Assert.Equal(TileType.Airport_TopLeft, Tiles(ed)(114, 94))
        End Using
    End Sub
End Class
