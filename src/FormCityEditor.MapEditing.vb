' Edits the tile grid of a 120 by 100 city map through selection, a tile clipboard, floating
' pastes and drawing tools that write into CurCity.Tiles. Drawing tools collect DrawPoints that
' are pinned inside the map, and CommitDrawPoints writes a palette stamp or a single tile at each
' one. Copy stores the selected block in FormSaveData.ClipboardTiles, and paste lifts a copy of it
' into FloatingTiles. Nudge moves that floater, CommitFloatingTiles writes it into the map and
' CancelPaste drops it. Each map change ends by redrawing the preview, refreshing the status bar
' and property grid, and setting Flag_HasUnsavedChanges.
Partial Public Class FormCityEditor
    Inherits System.Windows.Forms.Form

#Region " Members "

#End Region

#Region " Custom Functions "

    Private ReadOnly Property SelectionRectangle() As Rectangle
        Get
            Dim R As New Rectangle(SelectionTL.X, SelectionTL.Y, SelectionSize.Width, SelectionSize.Height)
            Return R
        End Get
    End Property
    Private ReadOnly Property FloatingRectangle() As Rectangle
        Get
            ' With no floater this gives an empty rectangle. Otherwise array dimension 0 is the
            ' width along X and dimension 1 the height along Y.
            If FloatingTiles Is Nothing Then Return New Rectangle(0, 0, 0, 0)
            Dim R As New Rectangle(FloatingTL.X, FloatingTL.Y, FloatingTiles.GetLength(0), FloatingTiles.GetLength(1))
            Return R
        End Get
    End Property


    Private Shared Function MouseToTile(ByVal mouseLoc As Point) As Point
        ' Each tile is 8 pixels, and the map is offset by one tile. For example, mouse (20, 9)
        ' gives tile (1, 0).
        Dim x As Integer = (mouseLoc.X \ 8) - 1
        Dim y As Integer = (mouseLoc.Y \ 8) - 1

        ' Positions outside -1..120 on X or -1..99 on Y come back as (-10, -10), the same off-map
        ' point Deselect uses.
        If x < -1 Or y < -1 Or x > 120 Or y > 99 Then Return New Point(-10, -10)

        Return New Point(x, y)
    End Function

    Private Shared Function GetRect(ByVal p1 As Point, ByVal p2 As Point) As Rectangle
        ' The rectangle includes both corner tiles, in either order. For example, (5,3) and (2,7)
        ' give X=2, Y=3, width 4, height 5.
        Dim result As New Rectangle(Math.Min(p1.X, p2.X), Math.Min(p1.Y, p2.Y), Math.Max(p1.X, p2.X) - Math.Min(p1.X, p2.X) + 1, Math.Max(p1.Y, p2.Y) - Math.Min(p1.Y, p2.Y) + 1)
        Return result
    End Function

    Public Function GetEnumDescription(ByVal EnumConstant As [Enum]) As String

        Dim objs() As ComponentModel.DescriptionAttribute = CType(EnumConstant.GetType().GetField(EnumConstant.ToString).GetCustomAttributes(GetType(ComponentModel.DescriptionAttribute), False), ComponentModel.DescriptionAttribute())
        ' An enum constant with a DescriptionAttribute returns that text; without one it returns
        ' the constant's name.
        Return CType(IIf(objs.Length > 0, objs(0).Description, EnumConstant.ToString), String)

    End Function


    Private Sub CopySelection()
        If SelectionSize.Width = 0 Or SelectionSize.Height = 0 Then Exit Sub
        ' The array is indexed relative to the selection, so cell (0,0) holds the selection's
        ' top-left tile.
        Dim Tmp(SelectionSize.Width - 1, SelectionSize.Height - 1) As TileType
        For j As Integer = SelectionTL.Y To SelectionTL.Y + SelectionSize.Height - 1
            For i As Integer = SelectionTL.X To SelectionTL.X + SelectionSize.Width - 1
                Tmp(i - SelectionTL.X, j - SelectionTL.Y) = CurCity.Tiles(i, j)
            Next
        Next
        ' The clipboard gets its own copy, and UpdateContextMenus then enables Paste.
        FormSaveData.ClipboardTiles = DirectCast(Tmp.Clone, TileType(,))
        UpdateContextMenus()
    End Sub

    Private Sub ClearSelection()
        If SelectionSize.Width = 0 Or SelectionSize.Height = 0 Then Exit Sub
        For j As Integer = SelectionTL.Y To SelectionTL.Y + SelectionSize.Height - 1
            For i As Integer = SelectionTL.X To SelectionTL.X + SelectionSize.Width - 1
                CurCity.Tiles(i, j) = TileType.EmptyLand
            Next
        Next
        UpdatePreview()
        UpdateStatusBar()
        PropertyGridMain.Refresh()
        Flag_HasUnsavedChanges = True
    End Sub

    Private Sub CutSelection()
        ' Copy has to run first; clearing first would put only EmptyLand on the clipboard.
        CopySelection()
        ClearSelection()
    End Sub

    Private Sub PasteIntoMap()
        If FormSaveData.ClipboardTiles Is Nothing Then Exit Sub
        ' A floater that is still pending is written into the map first, so a new paste never
        ' discards an earlier one.
        If FloatingTiles IsNot Nothing Then CommitFloatingTiles()
        FloatingTiles = DirectCast(FormSaveData.ClipboardTiles.Clone, TileType(,))
        ' The paste floats at the selection's corner, or else at the camera's, inside the map.
        If SelectionSize.Width > 0 And SelectionSize.Height > 0 Then
            FloatingTL = SelectionTL
        Else
            ' Only a 1x1 corner is pinned, so a large paste may hang off the right or bottom edge
            ' until it is committed.
            FloatingTL = PinToMap(New Point(CurCity.CameraTopLeft_X, CurCity.CameraTopLeft_Y), New Size(1, 1))
        End If
        ' The selection is cleared so only the floater is shown and moved.
        Deselect()
    End Sub

    Private Sub CommitFloatingTiles()
        ' This assumes FloatingTiles is set; callers check for Nothing first.
        For y As Integer = 0 To FloatingTiles.GetLength(1) - 1
            For x As Integer = 0 To FloatingTiles.GetLength(0) - 1
                ' Tiles that hang off the map are dropped.
                If FloatingTL.X + x < 120 And FloatingTL.Y + y < 100 Then
                    ' Only the upper edges are checked, because FloatingTL is pinned to 0 or more
                    ' when it is set. A 10-wide floater at X=115 writes columns 0 to 4 and drops 5
                    ' to 9.
                    CurCity.Tiles(FloatingTL.X + x, FloatingTL.Y + y) = FloatingTiles(x, y)
                End If
            Next
        Next
        FloatingTiles = Nothing
        Flag_IsMovingFloater = False
        UpdatePreview()
        UpdateStatusBar()
        UpdateContextMenus()
        PropertyGridMain.Refresh()
        Flag_HasUnsavedChanges = True
    End Sub

    Private Sub CancelPaste()
        ' The map is untouched, so redrawing PBoxMap is enough to remove the floater, with no
        ' preview rebuild.
        FloatingTiles = Nothing
        Flag_IsMovingFloater = False
        UpdateStatusBar()
        UpdateContextMenus()
        PBoxMap.Refresh()
    End Sub

    Private Sub SelectAll()
        SelectionTL = New Point(0, 0)
        SelectionSize = New Size(120, 100)
        UpdateStatusBar()
        UpdateContextMenus()
        PBoxMap.Refresh()
    End Sub

    Private Sub Deselect()
        ' A top-left off the map reads as "(No selection)" in the status bar.
        SelectionTL = New Point(-10, -10)
        SelectionSize = New Size(0, 0)
        UpdateStatusBar()
        UpdateContextMenus()
        PBoxMap.Refresh()
    End Sub

    Private Sub Nudge(ByVal dx As Integer, ByVal dy As Integer)
        If FloatingTiles IsNot Nothing Then
            ' A floater takes precedence over a selection. It is pinned by its corner only, so it
            ' may overhang the edge.
            FloatingTL = PinToMap(New Point(FloatingTL.X + dx, FloatingTL.Y + dy), New Size(1, 1))
        ElseIf SelectionSize.Width > 0 And SelectionSize.Height > 0 Then
            ' The selection is pinned with its full size, so it always stays whole. A 10-wide
            ' selection at X=110 nudged right stays at 110.
            SelectionTL = PinToMap(New Point(SelectionTL.X + dx, SelectionTL.Y + dy), SelectionSize)
        End If
        UpdateStatusBar()
        UpdateContextMenus()
        PBoxMap.Refresh()
    End Sub

    ''' <summary>
    ''' Keeps a block of the given size with its corner at p inside the 120x100 map.
    ''' </summary>
    Private Shared Function PinToMap(ByVal p As Point, ByVal size As Size) As Point
        ' For example, p=(-3, 95) with size 1x10 gives (0, 90).
        Return New Point(Math.Min(Math.Max(p.X, 0), 120 - size.Width), Math.Min(Math.Max(p.Y, 0), 100 - size.Height))
    End Function

    ''' <summary>
    ''' The size of what one draw point writes: the whole palette when no single tile is chosen.
    ''' </summary>
    Private ReadOnly Property StampSize() As Size
        Get
            ' The Clear tool always works on one tile.
            If CurTool <> ToolType.Clear And CurPalette.Length > 1 And PaletteTileIdx < 0 Then
                ' A 9-tile palette gives a 3x3 stamp.
                Dim side As Integer = CInt(Math.Sqrt(CurPalette.Length))
                Return New Size(side, side)
            End If
            Return New Size(1, 1)
        End Get
    End Property

    Private Sub AddDrawPoint(ByVal tile As Point)
        ' The point is pinned so the whole stamp fits, which keeps CommitDrawPoints' writes inside
        ' the map. Duplicates are skipped so each spot is written once.
        Dim p As Point = PinToMap(tile, StampSize)
        If Not DrawPoints.Contains(p) Then DrawPoints.Add(p)
    End Sub

    ''' <summary>
    ''' The tiles of a straight line from p1 to p2, one for each step along the longer axis.
    ''' </summary>
    Private Function GetLinePoints(ByVal p1 As Point, ByVal p2 As Point) As List(Of Point)
        Dim result As New List(Of Point)
        Dim steps As Integer = Math.Max(Math.Abs(p2.X - p1.X), Math.Abs(p2.Y - p1.Y))
        Dim stamp As Size = StampSize
        For i As Integer = 0 To steps
            ' With steps = 0 the line is a single point, and the guard avoids 0/0.
            Dim t As Double = If(steps = 0, 0, i / steps)
            ' For (0,0) to (4,2), this gives (0,0), (1,0), (2,1), (3,2), (4,2), because Math.Round
            ' rounds halves to even.
            Dim p As Point = PinToMap(New Point(CInt(Math.Round(p1.X + (p2.X - p1.X) * t)), CInt(Math.Round(p1.Y + (p2.Y - p1.Y) * t))), stamp)
            If Not result.Contains(p) Then result.Add(p)
        Next
        Return result
    End Function

    Private Sub SetTool(ByVal typ As ToolType)
        CurTool = typ
        ' Flag_AutoUpdate is True only while the four labels are recoloured.
        Flag_AutoUpdate = True
        Me.SuspendLayout()
        ' Exactly one tool label is highlighted in SkyBlue, and the others are reset to the
        ' control colour.
        Select Case typ
            Case ToolType.Selection
                LabelSelectionTool.BackColor = Color.SkyBlue
                LabelBrushTool.BackColor = SystemColors.Control
                LabelLineTool.BackColor = SystemColors.Control
                LabelClearTool.BackColor = SystemColors.Control
            Case ToolType.Brush
                LabelSelectionTool.BackColor = SystemColors.Control
                LabelBrushTool.BackColor = Color.SkyBlue
                LabelLineTool.BackColor = SystemColors.Control
                LabelClearTool.BackColor = SystemColors.Control
            Case ToolType.Line
                LabelSelectionTool.BackColor = SystemColors.Control
                LabelBrushTool.BackColor = SystemColors.Control
                LabelLineTool.BackColor = Color.SkyBlue
                LabelClearTool.BackColor = SystemColors.Control
            Case ToolType.Clear
                LabelSelectionTool.BackColor = SystemColors.Control
                LabelBrushTool.BackColor = SystemColors.Control
                LabelLineTool.BackColor = SystemColors.Control
                LabelClearTool.BackColor = Color.SkyBlue
        End Select
        Me.ResumeLayout()
        Flag_AutoUpdate = False
        UpdateStatusMessage()
    End Sub

    Private Sub CommitDrawPoints(ByVal typ As ToolType)
        Select Case typ
            Case ToolType.Brush, ToolType.Line
                For i As Integer = 0 To DrawPoints.Count - 1
                    ' A multi-tile palette with no single tile chosen is written as a square
                    ' stamp, read row by row. In a 3x3 stamp, tile (X+2, Y+1) gets CurPalette(5).
                    If CurPalette.Length > 1 And PaletteTileIdx < 0 Then
                        Dim side As Integer = CInt(Math.Sqrt(CurPalette.Length))
                        For j As Integer = 0 To side - 1
                            For k As Integer = 0 To side - 1
                                CurCity.Tiles(DrawPoints(i).X + k, DrawPoints(i).Y + j) = CurPalette((j * side) + k)
                            Next
                        Next
                    Else
                        ' With a single-tile palette, a negative PaletteTileIdx falls back to
                        ' palette entry 0.
                        CurCity.Tiles(DrawPoints(i).X, DrawPoints(i).Y) = CurPalette(Math.Max(0, PaletteTileIdx))
                    End If
                Next
            ' Clear ignores the palette and resets one tile per point. Any other tool writes
            ' nothing here but still reaches the refresh and unsaved flag below.
            Case ToolType.Clear
                For i As Integer = 0 To DrawPoints.Count - 1
                    CurCity.Tiles(DrawPoints(i).X, DrawPoints(i).Y) = TileType.EmptyLand
                Next
        End Select
        UpdatePreview()
        UpdateStatusBar()
        PropertyGridMain.Refresh()
        Flag_HasUnsavedChanges = True
    End Sub

    Private Sub UpdateContextMenus()
        ' Cut, Copy, Clear and Deselect need a non-empty selection, and Paste needs something on
        ' the clipboard.
        CutToolStripMenuItem.Enabled = SelectionSize.Width > 0 And SelectionSize.Height > 0
        CopyToolStripMenuItem.Enabled = SelectionSize.Width > 0 And SelectionSize.Height > 0
        PasteToolStripMenuItem.Enabled = FormSaveData.ClipboardTiles IsNot Nothing
        ClearToolStripMenuItem.Enabled = SelectionSize.Width > 0 And SelectionSize.Height > 0
        ' Select All is enabled while either side is below the full 120 by 100 map.
        SelectAllToolStripMenuItem.Enabled = SelectionSize.Width < 120 Or SelectionSize.Height < 100
        DeselectToolStripMenuItem.Enabled = SelectionSize.Width > 0 And SelectionSize.Height > 0
    End Sub

    Private Sub UpdatePreview()
        ' The wait form, focus handling and size check run only once Flag_OpenDone is set. Before
        ' that, only the map image is redrawn.
        If Flag_OpenDone Then
            Me.SuspendLayout()
            Dim FPW As New FormPleaseWait
            ' The wait form is placed at a fixed offset from the editor, so it follows the editor
            ' wherever it is on screen.
            FPW.Location = Me.Location + New Point(279, 382)
            FPW.Show()
            ' DoEvents lets the wait form paint before the image is rendered.
            Application.DoEvents()
            'Map
            Dim OldImage As Drawing.Image = PBoxMap.BackgroundImage
            PBoxMap.BackgroundImage = If(ViewModeAnalysis, Components.GetAnalysisMapImage(CurCity.Tiles), Components.GetSnesMapImage(CurCity.Tiles))
            ' The old image is disposed only after the new one is in place, so the PictureBox
            ' never shows a disposed image.
            If OldImage IsNot Nothing Then OldImage.Dispose()
            PBoxMap.Refresh()
            ' Disposed rather than closed: on Mono, a Close sent while this modal editor is the
            ' active form is ignored. Mono then leaves the keyboard with the disposed form, so the
            ' editor takes it back.
            FPW.Dispose()
            Me.Focus()
            Me.ResumeLayout()

            'Check tile length
            If Components.PackTileData(CurCity.Tiles).Count > 6656 Then
                Flag_CityTooLarge = True
                ButtonOK.Enabled = False
            Else
                Flag_CityTooLarge = False
                ButtonOK.Enabled = True
            End If
        Else
            'Map
            Dim OldImage As Drawing.Image = PBoxMap.BackgroundImage
            PBoxMap.BackgroundImage = If(ViewModeAnalysis, Components.GetAnalysisMapImage(CurCity.Tiles), Components.GetSnesMapImage(CurCity.Tiles))
            If OldImage IsNot Nothing Then OldImage.Dispose()
            PBoxMap.Refresh()
        End If
    End Sub

#End Region

End Class
