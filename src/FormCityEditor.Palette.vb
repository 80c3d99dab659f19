' Renders the current palette selection as a preview and updates the labels that describe it, all
' from form state shared with the rest of the editor. CurPalette is a square block of tile types
' with 1, 4, 9, 16 or 36 entries in row-major order. PaletteTileIdx picks one tile in that block,
' or is negative for the whole block, and PaletteTypeIdx (1 to 15) names the category.
' UpdatePalette crops each tile into a small bitmap, scales it onto a 100x100 image with grid
' lines and a blue selection frame, and assigns that image to PBoxPalette. It then highlights the
' category label, sets the name and tile text, rebuilds PaletteImage and commits any floating
' tiles, so callers must set all three state values before calling it.
Imports System.Drawing.Drawing2D
Partial Public Class FormCityEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds every palette-related display from CurPalette, PaletteTileIdx and PaletteTypeIdx.
    ''' When setBrushTool is True, it also makes sure a painting tool is active.
    ''' </summary>
    Private Sub UpdatePalette(Optional setBrushTool As Boolean = False)
        ' Brush and Line both paint with the palette, so either one is kept. Any other tool
        ' changes to Brush only when the caller asks for it.
        If setBrushTool AndAlso (CurTool <> ToolType.Brush And CurTool <> ToolType.Line) Then
            SetTool(ToolType.Brush)
        End If

        ' Each tile contributes 8 source pixels per side, so the side is 8 times the grid width: 4
        ' tiles (2x2) give 16, 9 give 24, 16 give 32 and 36 (6x6) give 48. A single tile keeps the
        ' 8x8 default, and so does any length not listed here.
        Dim tileSize As New Size(8, 8)
        Select Case CurPalette.Length
            Case 4 : tileSize = New Size(16, 16)
            Case 9 : tileSize = New Size(24, 24)
            Case 16 : tileSize = New Size(32, 32)
            Case 36 : tileSize = New Size(48, 48)
        End Select

        Dim outlinePen As Pen = New Pen(Color.FromArgb(96, Color.White))
        Dim pen As Pen = New Pen(Color.DodgerBlue, 2)

        ' Holds the tiles at one pixel per source pixel, laid out in the same row-major grid as
        ' CurPalette, before scaling.
        Using imgTiles As New Bitmap(tileSize.Width, tileSize.Height)
            Using gfx = Graphics.FromImage(imgTiles)
                ' HighQuality pixel offset keeps the 8-pixel tile cells on exact pixel boundaries
                ' when they are drawn.
                gfx.PixelOffsetMode = PixelOffsetMode.HighQuality
                ' This case list must match the sizes chosen above, because each branch writes
                ' only inside the bitmap created for that length.
                Select Case CurPalette.Length
                    Case 1
                        ' Each tile image is cropped to the 8x8 square starting at (8,8) and
                        ' converted to 32bpp ARGB before drawing. The image from GetSnesTileImage
                        ' must cover that square, or Clone throws.
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(0)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 0, 0, 8, 8)

                    ' 2x2 grid: tile i goes to x = (i Mod 2)*8 and y = (i \ 2)*8. For example,
                    ' index 3 lands at (8,8), the bottom-right cell.
                    Case 4 : gfx.DrawImage(Components.GetSnesTileImage(CurPalette(0)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 0, 0, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(1)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 8, 0, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(2)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 0, 8, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(3)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 8, 8, 8, 8)

                    ' 3x3 grid: tile i goes to ((i Mod 3)*8, (i \ 3)*8). For example, index 5
                    ' lands at (16,8), the right end of the middle row.
                    Case 9 : gfx.DrawImage(Components.GetSnesTileImage(CurPalette(0)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 0, 0, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(1)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 8, 0, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(2)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 16, 0, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(3)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 0, 8, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(4)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 8, 8, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(5)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 16, 8, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(6)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 0, 16, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(7)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 8, 16, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(8)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 16, 16, 8, 8)

                    ' 4x4 grid: tile i goes to ((i Mod 4)*8, (i \ 4)*8). For example, index 6
                    ' lands at (16,8).
                    Case 16
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(0)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 0, 0, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(1)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 8, 0, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(2)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 16, 0, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(3)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 24, 0, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(4)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 0, 8, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(5)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 8, 8, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(6)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 16, 8, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(7)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 24, 8, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(8)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 0, 16, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(9)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 8, 16, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(10)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 16, 16, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(11)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 24, 16, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(12)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 0, 24, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(13)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 8, 24, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(14)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 16, 24, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(15)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 24, 24, 8, 8)

                    ' 6x6 grid: tile i goes to ((i Mod 6)*8, (i \ 6)*8). For example, index 14
                    ' gives column 2 and row 2, so it lands at (16,16).
                    Case 36
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(0)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 0, 0, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(1)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 8, 0, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(2)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 16, 0, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(3)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 24, 0, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(4)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 32, 0, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(5)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 40, 0, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(6)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 0, 8, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(7)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 8, 8, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(8)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 16, 8, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(9)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 24, 8, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(10)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 32, 8, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(11)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 40, 8, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(12)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 0, 16, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(13)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 8, 16, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(14)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 16, 16, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(15)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 24, 16, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(16)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 32, 16, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(17)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 40, 16, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(18)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 0, 24, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(19)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 8, 24, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(20)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 16, 24, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(21)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 24, 24, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(22)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 32, 24, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(23)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 40, 24, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(24)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 0, 32, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(25)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 8, 32, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(26)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 16, 32, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(27)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 24, 32, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(28)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 32, 32, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(29)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 40, 32, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(30)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 0, 40, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(31)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 8, 40, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(32)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 16, 40, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(33)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 24, 40, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(34)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 32, 40, 8, 8)
                        gfx.DrawImage(Components.GetSnesTileImage(CurPalette(35)).Clone(New Rectangle(8, 8, 8, 8), System.Drawing.Imaging.PixelFormat.Format32bppArgb), 40, 40, 8, 8)
                End Select

                ' The tiles are scaled into 96x96 at offset (2,2), which leaves a 2-pixel margin
                ' on each side. The whole-block selection frame is drawn in that margin.
                Using finalImage As New Bitmap(100, 100)
                    Using g = Graphics.FromImage(finalImage)
                        g.PixelOffsetMode = PixelOffsetMode.HighQuality
                        ' Nearest-neighbour scaling keeps the pixel art sharp. The enlargement is
                        ' 12x for one tile, 6x for 2x2, 4x for 3x3, 3x for 4x4 and 2x for 6x6, and
                        ' each is a whole number so cells stay uniform.
                        g.InterpolationMode = InterpolationMode.NearestNeighbor
                        g.DrawImage(imgTiles, 2, 2, 96, 96)
                        g.InterpolationMode = InterpolationMode.HighQualityBicubic

                        ' Grid lines sit on cell borders at 2 + k*96/n. For 2x2 that is 50. For
                        ' 3x3 it is 34 and 66. For 4x4 it is 26, 50 and 74. For 6x6 it is 18, 34,
                        ' 50, 66 and 82. A single tile gets no lines.
                        Select Case CurPalette.Length
                            Case 4 : g.DrawLine(outlinePen, 50, 2, 50, 98)
                                g.DrawLine(outlinePen, 2, 50, 98, 50)

                            Case 9 : g.DrawLine(outlinePen, 34, 2, 34, 98)
                                g.DrawLine(outlinePen, 66, 2, 66, 98)
                                g.DrawLine(outlinePen, 2, 34, 98, 34)
                                g.DrawLine(outlinePen, 2, 66, 98, 66)

                            Case 16 : g.DrawLine(outlinePen, 26, 2, 26, 98)
                                g.DrawLine(outlinePen, 50, 2, 50, 98)
                                g.DrawLine(outlinePen, 74, 2, 74, 98)
                                g.DrawLine(outlinePen, 2, 26, 98, 26)
                                g.DrawLine(outlinePen, 2, 50, 98, 50)
                                g.DrawLine(outlinePen, 2, 74, 98, 74)

                            Case 36 : g.DrawLine(outlinePen, 18, 2, 18, 98)
                                g.DrawLine(outlinePen, 34, 2, 34, 98)
                                g.DrawLine(outlinePen, 50, 2, 50, 98)
                                g.DrawLine(outlinePen, 66, 2, 66, 98)
                                g.DrawLine(outlinePen, 82, 2, 82, 98)
                                g.DrawLine(outlinePen, 2, 18, 98, 18)
                                g.DrawLine(outlinePen, 2, 34, 98, 34)
                                g.DrawLine(outlinePen, 2, 50, 98, 50)
                                g.DrawLine(outlinePen, 2, 66, 98, 66)
                                g.DrawLine(outlinePen, 2, 82, 98, 82)
                        End Select

                        ' A negative PaletteTileIdx means the whole block is selected. Its frame
                        ' is the rectangle (1,1,98,98), and with the 2-pixel pen centred on that
                        ' path it covers the outer margin. A single tile always gets this frame.
                        Select Case CurPalette.Length
                            Case 1
                                g.DrawRectangle(pen, 1, 1, 98, 98)

                            Case 4
                                If PaletteTileIdx < 0 Then
                                    g.DrawRectangle(pen, 1, 1, 98, 98)
                                Else
                                    ' Converts the flat index to (column, row) with Mod and
                                    ' integer division by 2. The frame starts one pixel before the
                                    ' cell and is 50 wide, so it straddles both 48-pixel cell
                                    ' edges. For example, index 3 gives (1,1), drawn at (49,49)
                                    ' and reaching 99.
                                    Dim idx = New Point(PaletteTileIdx Mod 2, PaletteTileIdx \ 2)
                                    g.DrawRectangle(pen, idx.X * 48 + 1, idx.Y * 48 + 1, 50, 50)
                                End If

                            Case 9
                                If PaletteTileIdx < 0 Then
                                    g.DrawRectangle(pen, 1, 1, 98, 98)
                                Else
                                    ' Same mapping with 3 columns and 32-pixel cells. For example,
                                    ' index 5 gives column 2 and row 1, so the frame is drawn at
                                    ' (65,33) with size 34.
                                    Dim idx = New Point(PaletteTileIdx Mod 3, PaletteTileIdx \ 3)
                                    g.DrawRectangle(pen, idx.X * 32 + 1, idx.Y * 32 + 1, 34, 34)
                                End If

                            Case 16
                                If PaletteTileIdx < 0 Then
                                    g.DrawRectangle(pen, 1, 1, 98, 98)
                                Else
                                    ' Same mapping with 4 columns and 24-pixel cells. For example,
                                    ' index 6 gives column 2 and row 1, so the frame is drawn at
                                    ' (49,25) with size 26.
                                    Dim idx = New Point(PaletteTileIdx Mod 4, PaletteTileIdx \ 4)
                                    g.DrawRectangle(pen, idx.X * 24 + 1, idx.Y * 24 + 1, 26, 26)
                                End If

                            Case 36
                                If PaletteTileIdx < 0 Then
                                    g.DrawRectangle(pen, 1, 1, 98, 98)
                                Else
                                    ' Same mapping with 6 columns and 16-pixel cells. For example,
                                    ' index 14 gives column 2 and row 2, so the frame is drawn at
                                    ' (33,33) with size 18.
                                    Dim idx = New Point(PaletteTileIdx Mod 6, PaletteTileIdx \ 6)
                                    g.DrawRectangle(pen, idx.X * 16 + 1, idx.Y * 16 + 1, 18, 18)
                                End If
                        End Select
                        ' The picture box gets a copy because finalImage is disposed when its
                        ' Using block ends. Assigning finalImage itself would leave the control
                        ' pointing at a disposed bitmap.
                        PBoxPalette.BackgroundImage = finalImage.Clone()
                    End Using
                End Using
            End Using
        End Using

        ' At most one category label is highlighted: the one whose number matches PaletteTypeIdx.
        ' A value outside 1 to 15 leaves all of them in the default control colour.
        LabelWater.BackColor = IIf(PaletteTypeIdx = 1, Color.LightSkyBlue, SystemColors.Control)
        LabelForest.BackColor = IIf(PaletteTypeIdx = 2, Color.LightSkyBlue, SystemColors.Control)
        LabelSmallPark.BackColor = IIf(PaletteTypeIdx = 3, Color.LightSkyBlue, SystemColors.Control)
        LabelInfrastructure.BackColor = IIf(PaletteTypeIdx = 4, Color.LightSkyBlue, SystemColors.Control)
        LabelObstacle.BackColor = IIf(PaletteTypeIdx = 5, Color.LightSkyBlue, SystemColors.Control)
        LabelResidential.BackColor = IIf(PaletteTypeIdx = 6, Color.LightSkyBlue, SystemColors.Control)
        LabelCommercial.BackColor = IIf(PaletteTypeIdx = 7, Color.LightSkyBlue, SystemColors.Control)
        LabelIndustrial.BackColor = IIf(PaletteTypeIdx = 8, Color.LightSkyBlue, SystemColors.Control)
        LabelPoliceFire.BackColor = IIf(PaletteTypeIdx = 9, Color.LightSkyBlue, SystemColors.Control)
        LabelPresents.BackColor = IIf(PaletteTypeIdx = 10, Color.LightSkyBlue, SystemColors.Control)
        LabelStadium.BackColor = IIf(PaletteTypeIdx = 11, Color.LightSkyBlue, SystemColors.Control)
        LabelCoalPlant.BackColor = IIf(PaletteTypeIdx = 12, Color.LightSkyBlue, SystemColors.Control)
        LabelNuclearPlant.BackColor = IIf(PaletteTypeIdx = 13, Color.LightSkyBlue, SystemColors.Control)
        LabelSeaport.BackColor = IIf(PaletteTypeIdx = 14, Color.LightSkyBlue, SystemColors.Control)
        LabelAirport.BackColor = IIf(PaletteTypeIdx = 15, Color.LightSkyBlue, SystemColors.Control)

        ' The display name comes from the description of the first tile, with the " (No traffic)"
        ' part removed so both traffic variants show the same name.
        Dim suffix As String = GetEnumDescription(CurPalette(0)).Replace(" (No traffic)", "")
        ' A 2x2 drawbridge block starts with the same tile in both orientations, so the first tile
        ' alone cannot tell them apart. The third tile, which is the bottom-left cell, decides: if
        ' it is Road_DrawbridgeClear_A the label says east-west, otherwise north-south.
        If suffix = "Road Drawbridge (Clear A)" And CurPalette.Length = 4 Then
            LabelSelectedPaletteName.Text = If(CurPalette(2) = Components.TileType.Road_DrawbridgeClear_A,
                                               "Road Drawbridge (EW East half)", "Road Drawbridge (NS South half)")
        Else
            LabelSelectedPaletteName.Text = suffix
        End If

        ' "&&" shows a literal ampersand, because a Label with mnemonics enabled treats a single
        ' "&" as an access-key marker. A value outside 1 to 15 leaves the previous text unchanged.
        Select Case PaletteTypeIdx
            Case 1 : LabelPaletteType.Text = "Water"
            Case 2 : LabelPaletteType.Text = "Forest"
            Case 3 : LabelPaletteType.Text = "Small Park"
            Case 4 : LabelPaletteType.Text = "Infrastructure"
            Case 5 : LabelPaletteType.Text = "Obstacle"
            Case 6 : LabelPaletteType.Text = "Residential"
            Case 7 : LabelPaletteType.Text = "Commercial"
            Case 8 : LabelPaletteType.Text = "Industrial"
            Case 9 : LabelPaletteType.Text = "Police && Fire"
            Case 10 : LabelPaletteType.Text = "Presents"
            Case 11 : LabelPaletteType.Text = "Stadium"
            Case 12 : LabelPaletteType.Text = "Coal Plant"
            Case 13 : LabelPaletteType.Text = "Nuclear Plant"
            Case 14 : LabelPaletteType.Text = "Seaport"
            Case 15 : LabelPaletteType.Text = "Airport"
        End Select

        ' The selected tile is shown as a 1-based {column, row} pair. Because concatenation binds
        ' more loosely than arithmetic, each part is worked out before joining. In a 4x4 block,
        ' index 6 gives 6 Mod 4 + 1 = 3 and 6 \ 4 + 1 = 2, so the text is "Tile {3, 2} selected".
        Select Case CurPalette.Length
            Case 1
                LabelSelectedPaletteTile.Text = "  Single tile selected"
            ' Integer division needs a whole-number divisor, so the Double from Math.Sqrt is
            ' converted with CLng for the row. The Mod that gives the column accepts the Double as
            ' it is.
            Case 4 : LabelSelectedPaletteTile.Text = IIf(PaletteTileIdx >= 0, "  Tile {" & PaletteTileIdx Mod Math.Sqrt(CurPalette.Length) + 1 & ", " & PaletteTileIdx \ CLng(Math.Sqrt(CurPalette.Length)) + 1 & "} selected", "  4 Tiles selected")
            Case 9 : LabelSelectedPaletteTile.Text = IIf(PaletteTileIdx >= 0, "  Tile {" & PaletteTileIdx Mod Math.Sqrt(CurPalette.Length) + 1 & ", " & PaletteTileIdx \ CLng(Math.Sqrt(CurPalette.Length)) + 1 & "} selected", "  9 Tiles selected")
            Case 16 : LabelSelectedPaletteTile.Text = IIf(PaletteTileIdx >= 0, "  Tile {" & PaletteTileIdx Mod Math.Sqrt(CurPalette.Length) + 1 & ", " & PaletteTileIdx \ CLng(Math.Sqrt(CurPalette.Length)) + 1 & "} selected", "  16 Tiles selected")
            Case 36 : LabelSelectedPaletteTile.Text = IIf(PaletteTileIdx >= 0, "  Tile {" & PaletteTileIdx Mod Math.Sqrt(CurPalette.Length) + 1 & ", " & PaletteTileIdx \ CLng(Math.Sqrt(CurPalette.Length)) + 1 & "} selected", "  36 Tiles selected")
        End Select

        ' PaletteImage is rebuilt last from the same CurPalette and PaletteTileIdx that were used
        ' for the preview, so the two stay consistent.
        PaletteImage = Components.GetPaletteImage(CurPalette, PaletteTileIdx)
        ' Changing the palette commits any pending floating tiles. They are not left hanging while
        ' the new selection is in effect.
        If FloatingTiles IsNot Nothing Then CommitFloatingTiles()
    End Sub
End Class
