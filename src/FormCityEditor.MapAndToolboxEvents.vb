' Handles the city editor's user input and map drawing. Mouse events on the map turn the cursor
' tile into selection, brush, line or eraser strokes and moves of a pasted block, kept in shared
' flags and point lists until the button is released, when they are committed. The paint handler
' draws the camera, selection, stroke preview, pasted block and cursor from that same state.
' Toolbox and palette clicks replace the current palette, and every change ends by refreshing the
' status bar and the map. Pending pasted tiles are committed before any tool, palette or property
' change.
Imports System.Drawing.Drawing2D
Imports SCURK.Components

Partial Public Class FormCityEditor
	Inherits System.Windows.Forms.Form

#Region " Variables "
#End Region

	''' <summary>
	''' Rebuilds the cursor and selection texts on the status bar, then the hint message. The map is
	''' 120×100 tiles. The (-10, -10) position used when the mouse is off the map fails the range
	''' test, so it shows as off camera.
	''' </summary>
	Private Sub UpdateStatusBar()
		'Display new cursor location
		Dim newCursorStatus As String = ""
		If CursorLoc.X < -1 Or CursorLoc.X > 120 Or CursorLoc.Y < -1 Or CursorLoc.Y > 100 Then
			newCursorStatus = "(–, –) [Off Camera]"
		Else
			' The camera is a 32×28 tile window. For example, with its top left at (10, 5) it
			' covers columns 10–41 and rows 5–32, so the cursor at (41, 32) is on camera and (42,
			' 5) is not.
			Dim RectCamera As New Rectangle(CurCity.CameraTopLeft_X, CurCity.CameraTopLeft_Y, 32, 28)
			Dim RectTile As New Rectangle(CursorLoc.X, CursorLoc.Y, 1, 1)
			Dim oncam As String = IIf(RectCamera.IntersectsWith(RectTile), "On Camera", "Off Camera")
			newCursorStatus = "(" & CursorLoc.X & ", " & CursorLoc.Y & ") [" & oncam & "]"
		End If
		CursorToolStripStatusLabel.Text = newCursorStatus

		'Display new selection size
		Dim newSelectionStatus As String = ""
		' The selection uses the same range test on its top-left corner as the cursor does.
		If SelectionTL.X < -1 Or SelectionTL.X > 120 Or SelectionTL.Y < -1 Or SelectionTL.Y > 100 Then
			newSelectionStatus = "(No selection)"
		Else
			newSelectionStatus = "(" & SelectionTL.X & ", " & SelectionTL.Y & ") " & SelectionSize.Width & "×" & SelectionSize.Height
		End If
		SelectionToolStripStatusLabel.Text = newSelectionStatus

		' The hint depends on the tool and on floating tiles, so it is refreshed on every status
		' update.
		UpdateStatusMessage()
	End Sub
	''' <summary>
	''' Picks one hint, checked in priority order: the too-large error, then hovering a palette with
	''' more than one tile, then a pending paste, and only then a hint for the current tool. Each
	''' earlier case exits so a later one can't overwrite it.
	''' </summary>
	Private Sub UpdateStatusMessage()
		If Flag_CityTooLarge = True Then
			InfoToolStripStatusLabel.Image = My.Resources.message_error
			InfoToolStripStatusLabel.Text = "City is too complex to save without using Maxis' proprietary compression routine."
			Exit Sub
		End If

		'General info
		InfoToolStripStatusLabel.Image = My.Resources.info
		If Flag_MouseOverPalette = True And CurPalette.Length > 1 Then
			InfoToolStripStatusLabel.Text = "Click a tile to select it for drawing. Click it again to select all tiles."
			Exit Sub
		ElseIf FloatingTiles IsNot Nothing Then
			InfoToolStripStatusLabel.Text = "Click and drag on the pasted object to move it. Press Esc to cancel pasting."
			Exit Sub
		End If

		'Specific info
		Select Case CurTool
			Case ToolType.Selection
				' An empty selection has zero width or height. A 120×100 selection covers the
				' whole map, so moving it is not offered.
				If SelectionSize.Width = 0 Or SelectionSize.Height = 0 Then
					InfoToolStripStatusLabel.Text = "Click and drag on the map to create a new selection. Right-click for more options."
				ElseIf SelectionSize.Width = 120 And SelectionSize.Height = 100 Then
					InfoToolStripStatusLabel.Text = "Right-click the selection for options."
				Else
					InfoToolStripStatusLabel.Text = "Click and drag on the map to create a new selection or move the current one. Right-click for more options."
				End If
			Case ToolType.Brush
				InfoToolStripStatusLabel.Text = "Click and drag on the map to draw. Right-click for more options."
			Case ToolType.Line
				InfoToolStripStatusLabel.Text = "Click and drag on the map to draw a line. Right-click for more options."
			Case ToolType.Clear
				InfoToolStripStatusLabel.Text = "Click and drag on the map to clear (turn into empty land). Right-click for more options."
		End Select
	End Sub

	Private Sub FormCityEditor_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
		' Flag_AutoUpdate stays set while the property grid is bound to the city, because the
		' property-changed handler returns early while it is set and so doesn't mark this setup as
		' an unsaved edit.
		UpdatePreview()
		Flag_AutoUpdate = True
		Me.SuspendLayout()
		PropertyGridMain.SelectedObject = CurCity
		Me.ResumeLayout()
		Flag_AutoUpdate = False

		UpdatePalette(False)
		UpdateStatusBar()
		UpdateContextMenus()
	End Sub
	Private Sub FormCityEditor_Shown(sender As Object, e As EventArgs) Handles Me.Shown
		' Marks that opening has finished, once the form is first displayed.
		Flag_OpenDone = True
		My.Computer.Audio.Play(My.Resources.sTransit, AudioPlayMode.Background)
	End Sub
	''' <summary>
	''' Keyboard shortcuts. The modifier test needs exactly Control, so Ctrl+Shift+X, for example,
	''' does nothing here. Esc and the arrows need no modifier.
	''' </summary>
	Private Sub FormCityEditor_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
		'These aren't exactly unnecessary when you think about these shortcuts being available anyway under the menu items...
		'...but they need to work even when the tools are selected, since in some cases they're the same as Photoshop tools.
		If e.Modifiers = Keys.Control AndAlso e.KeyCode = Keys.X Then
			CutSelection()
		ElseIf e.Modifiers = Keys.Control AndAlso e.KeyCode = Keys.C Then
			CopySelection()
		ElseIf e.Modifiers = Keys.Control AndAlso e.KeyCode = Keys.V Then
			PasteIntoMap()
		ElseIf e.Modifiers = Keys.Control AndAlso e.KeyCode = Keys.Delete Then
			ClearSelection()
		ElseIf e.Modifiers = Keys.Control AndAlso e.KeyCode = Keys.A Then
			SelectAll()
		ElseIf e.Modifiers = Keys.Control AndAlso e.KeyCode = Keys.D Then
			Deselect()
		ElseIf e.KeyCode = Keys.Escape Then
			CancelPaste()
		ElseIf e.KeyCode = Keys.Left Then
			' Arrow keys move a selection or a pending paste by one tile. They do nothing when
			' neither exists.
			If SelectionRectangle.Width > 0 Or FloatingTiles IsNot Nothing Then Nudge(-1, 0)
		ElseIf e.KeyCode = Keys.Up Then
			If SelectionRectangle.Width > 0 Or FloatingTiles IsNot Nothing Then Nudge(0, -1)
		ElseIf e.KeyCode = Keys.Right Then
			If SelectionRectangle.Width > 0 Or FloatingTiles IsNot Nothing Then Nudge(1, 0)
		ElseIf e.KeyCode = Keys.Down Then
			If SelectionRectangle.Width > 0 Or FloatingTiles IsNot Nothing Then Nudge(0, 1)
		End If
	End Sub
	Private Sub FormCityEditor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
		' Only asks when there are unsaved changes and closing hasn't already been confirmed.
		' Choosing Cancel keeps the form open.
		If Flag_CloseConfirmed = False AndAlso Flag_HasUnsavedChanges Then
			Dim answer As DialogResult = CType(MsgBox("Current changes will not be applied. Proceed?", MsgBoxStyle.OkCancel, "Close"), DialogResult)
			If answer = Windows.Forms.DialogResult.Cancel Then e.Cancel = True
		End If
	End Sub
	Private Sub ContextMenuStripMain_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStripMain.Opening
		' Menu items are enabled or disabled again each time the menu opens, so they match the
		' current selection and clipboard state.
		UpdateContextMenus()
	End Sub
	Private Sub CutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CutToolStripMenuItem.Click
		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
		CutSelection()
	End Sub
	Private Sub CopyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem.Click
		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
		CopySelection()
	End Sub
	Private Sub PasteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PasteToolStripMenuItem.Click
		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
		PasteIntoMap()
	End Sub
	Private Sub ClearToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearToolStripMenuItem.Click
		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
		ClearSelection()
	End Sub
	Private Sub SelectAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectAllToolStripMenuItem.Click
		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
		SelectAll()
	End Sub
	Private Sub DeselectToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeselectToolStripMenuItem.Click
		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
		Deselect()
	End Sub

	''' <summary>
	''' Each map tile is 8 pixels and drawing is shifted by one tile (+1), so tile (x, y) begins at
	''' pixel ((x+1)*8, (y+1)*8). Camera at (0, 0) gives the rectangle (8, 8, 256, 224).
	''' </summary>
	Private Sub PBoxMap_Paint(sender As Object, e As PaintEventArgs) Handles PBoxMap.Paint
		'Setup
		Dim RectCity As New Rectangle((CurCity.CameraTopLeft_X + 1) * 8, (CurCity.CameraTopLeft_Y + 1) * 8, 32 * 8, 28 * 8)
		' The black copy is offset by one pixel and drawn first, so it shows as a shadow under the
		' gold dotted camera outline.
		Dim RectCityBack As New Rectangle((CurCity.CameraTopLeft_X + 1) * 8 + 1, (CurCity.CameraTopLeft_Y + 1) * 8 + 1, 32 * 8, 28 * 8)
		Dim PenCamera As New Pen(Color.Gold, 2)
		Dim PenCameraBack As New Pen(Color.Black, 2)
		PenCamera.DashStyle = DashStyle.Dot
		PenCameraBack.DashStyle = DashStyle.Dot
		e.Graphics.PixelOffsetMode = PixelOffsetMode.HighQuality
		e.Graphics.InterpolationMode = InterpolationMode.HighQualityBicubic
		e.Graphics.SmoothingMode = SmoothingMode.AntiAlias

		'Draw the camera
		e.Graphics.DrawRectangle(PenCameraBack, RectCityBack)
		e.Graphics.DrawRectangle(PenCamera, RectCity)

		'Draw the selection
		If SelectionSize.Width > 0 And SelectionSize.Height > 0 Then
			Dim PenSel As New Pen(Color.DodgerBlue, 2)
			Dim BrushSel As New SolidBrush(Color.FromArgb(48, Color.DodgerBlue))
			Dim rectSel As Rectangle = SelectionRectangle
			' The selection box grows by one pixel on each side so its 2-pixel border sits outside
			' the tiles. A selection at (2, 3) of 4×2 tiles fills (23, 31, 34, 18).
			e.Graphics.FillRectangle(BrushSel, (rectSel.X + 1) * 8 - 1, (rectSel.Y + 1) * 8 - 1, rectSel.Width * 8 + 2, rectSel.Height * 8 + 2)
			e.Graphics.DrawRectangle(PenSel, (rectSel.X + 1) * 8 - 1, (rectSel.Y + 1) * 8 - 1, rectSel.Width * 8 + 2, rectSel.Height * 8 + 2)
		End If

		'Draw the pencil, line and eraser, and floating tiles
		If Flag_IsDrawingPencil Or (Flag_IsDrawingLine And DrawPoints.Count > 0) Then
			Dim PenPencil As New Pen(Color.FromArgb(192, 0, 192, 0), 2)
			For i As Integer = 0 To DrawPoints.Count - 1
				e.Graphics.DrawImage(PaletteImage, (DrawPoints(i).X + 1) * 8, (DrawPoints(i).Y + 1) * 8, PaletteImage.Width, PaletteImage.Height)
				e.Graphics.DrawRectangle(PenPencil, (DrawPoints(i).X + 1) * 8, (DrawPoints(i).Y + 1) * 8, PaletteImage.Width, PaletteImage.Height)
			Next
		End If
		If Flag_IsDrawingEraser And DrawPoints.Count > 0 Then
			Dim PenEraser As New Pen(Color.FromArgb(192, 255, 0, 0), 2)
			For i As Integer = 0 To DrawPoints.Count - 1
				' The 16-pixel empty-land image starts at x*8, one tile cell up and to the left of
				' the tile's 8-pixel cell. The red outline marks only that cell.
				e.Graphics.DrawImage(My.Resources.snes_EmptyLand, DrawPoints(i).X * 8, DrawPoints(i).Y * 8, 2 * 8, 2 * 8)
				e.Graphics.DrawRectangle(PenEraser, (DrawPoints(i).X + 1) * 8, (DrawPoints(i).Y + 1) * 8, 1 * 8, 1 * 8)
			Next
		End If
		' A paste is drawn only while its top-left corner is on or inside the map's top and left
		' edges. Each tile is a 16-pixel image, with a translucent purple box over the block.
		If FloatingTiles IsNot Nothing And (FloatingTL.X >= 0 And FloatingTL.Y >= 0) Then
			Dim PenFloat As New Pen(Color.FromArgb(192, 50, 0, 255), 2)
			Dim BrushFloat As New SolidBrush(Color.FromArgb(96, 50, 0, 255))
			For y As Integer = 0 To FloatingTiles.GetLength(1) - 1
				For x As Integer = 0 To FloatingTiles.GetLength(0) - 1
					e.Graphics.DrawImage(GetSnesTileImage(FloatingTiles(x, y)), (FloatingTL.X + x) * 8, (FloatingTL.Y + y) * 8, 2 * 8, 2 * 8)
				Next
			Next
			e.Graphics.FillRectangle(BrushFloat, (FloatingTL.X + 1) * 8 - 1, (FloatingTL.Y + 1) * 8 - 1, FloatingTiles.GetLength(0) * 8 + 2, FloatingTiles.GetLength(1) * 8 + 2)
			e.Graphics.DrawRectangle(PenFloat, (FloatingTL.X + 1) * 8 - 1, (FloatingTL.Y + 1) * 8 - 1, FloatingTiles.GetLength(0) * 8 + 2, FloatingTiles.GetLength(1) * 8 + 2)
		End If

		'Draw the cursor
		If CursorLoc.X >= 0 And CursorLoc.X < 120 And CursorLoc.Y >= 0 And CursorLoc.Y < 100 Then
			Select Case CurTool
				Case ToolType.Selection, ToolType.Clear
					e.Graphics.DrawImage(My.Resources.cursor_1x1, (CursorLoc.X + 1) * 8 - 3, (CursorLoc.Y + 1) * 8 - 3, 7 * 2, 7 * 2)
				Case ToolType.Brush, ToolType.Line
					' When a single palette tile is picked (index ≥ 0), brush and line use the 1×1
					' cursor whatever the palette size.
					If PaletteTileIdx >= 0 Then
						e.Graphics.DrawImage(My.Resources.cursor_1x1, (CursorLoc.X + 1) * 8 - 3, (CursorLoc.Y + 1) * 8 - 3, 7 * 2, 7 * 2)
						Exit Select
					End If
					' The cursor matches the square palette size: 1, 4, 9, 16 or 36 tiles. Any
					' other length draws no cursor. Clamping keeps a multi-tile cursor inside the
					' map. With 4 tiles and the cursor at column 119, X becomes 118, so the 2×2
					' cursor covers columns 118–119.
					Select Case CurPalette.Length
						Case 1
							e.Graphics.DrawImage(My.Resources.cursor_1x1, (CursorLoc.X + 1) * 8 - 3, (CursorLoc.Y + 1) * 8 - 3, 7 * 2, 7 * 2)
						Case 4
							e.Graphics.DrawImage(My.Resources.cursor_2x2, (Math.Min(CursorLoc.X, 118) + 1) * 8 - 3, (Math.Min(CursorLoc.Y, 98) + 1) * 8 - 3, 11 * 2, 11 * 2)
						Case 9
							e.Graphics.DrawImage(My.Resources.cursor_3x3, (Math.Min(CursorLoc.X, 117) + 1) * 8 - 3, (Math.Min(CursorLoc.Y, 97) + 1) * 8 - 3, 15 * 2, 15 * 2)
						Case 16
							e.Graphics.DrawImage(My.Resources.cursor_4x4, (Math.Min(CursorLoc.X, 116) + 1) * 8 - 3, (Math.Min(CursorLoc.Y, 96) + 1) * 8 - 3, 19 * 2, 19 * 2)
						Case 36
							e.Graphics.DrawImage(My.Resources.cursor_6x6, (Math.Min(CursorLoc.X, 114) + 1) * 8 - 3, (Math.Min(CursorLoc.Y, 94) + 1) * 8 - 3, 27 * 2, 27 * 2)
					End Select
			End Select
		End If
	End Sub

	'#### Map ####
	Private Sub PBoxMap_MouseDown(sender As Object, e As MouseEventArgs) Handles PBoxMap.MouseDown
		' Only the left button starts an action. A press off the map ((-10, -10)) is ignored.
		If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
		Dim tile As Point = MouseToTile(e.Location)
		If tile = New Point(-10, -10) Then Exit Sub
		CursorLoc = tile
		' A press inside a floating paste drags it; a press anywhere else lays it down first.
		If FloatingTiles IsNot Nothing Then
			If FloatingRectangle.Contains(tile) Then
				Flag_IsMovingFloater = True
				FloatingMoveOffset = New Point(tile.X - FloatingTL.X, tile.Y - FloatingTL.Y)
				Exit Sub
			End If
			CommitFloatingTiles()
		End If
		Select Case CurTool
			Case ToolType.Selection
				' Pressing inside the selection moves it. Pressing elsewhere starts a new one-tile
				' selection whose anchor stays fixed while the other corner follows the mouse.
				If SelectionRectangle.Contains(tile) Then
					Flag_IsMovingSelection = True
					SelectionMoveOffset = New Point(tile.X - SelectionTL.X, tile.Y - SelectionTL.Y)
				Else
					Flag_IsDrawingSelection = True
					SelectionAnchor = PinToMap(tile, New Size(1, 1))
					SelectionEnd = SelectionAnchor
					SelectionTL = SelectionAnchor
					SelectionSize = New Size(1, 1)
				End If
			Case ToolType.Brush
				Flag_IsDrawingPencil = True
				AddDrawPoint(tile)
			Case ToolType.Line
				Flag_IsDrawingLine = True
				' A new line starts as a single point. MouseMove recomputes every point from the
				' anchor to the current end.
				LineAnchor = PinToMap(tile, New Size(1, 1))
				LineEnd = LineAnchor
				DrawPoints = GetLinePoints(LineAnchor, LineEnd)
			Case ToolType.Clear
				Flag_IsDrawingEraser = True
				AddDrawPoint(tile)
		End Select
		UpdateStatusBar()
		UpdateContextMenus()
		PBoxMap.Refresh()
	End Sub
	''' <summary>
	''' Runs for any mouse movement, pressed or not, so the cursor and status bar always follow the
	''' pointer. The flags set in MouseDown decide what a drag changes. The checks are in priority
	''' order, so only one action updates per move.
	''' </summary>
	Private Sub PBoxMap_MouseMove(sender As Object, e As MouseEventArgs) Handles PBoxMap.MouseMove
		Dim tile As Point = MouseToTile(e.Location)
		CursorLoc = tile
		If tile <> New Point(-10, -10) Then
			If Flag_IsMovingFloater Then
				FloatingTL = PinToMap(New Point(tile.X - FloatingMoveOffset.X, tile.Y - FloatingMoveOffset.Y), New Size(1, 1))
			ElseIf Flag_IsMovingSelection Then
				' Moving a selection pins its corner using the selection size, while a paste is
				' pinned as a single tile.
				SelectionTL = PinToMap(New Point(tile.X - SelectionMoveOffset.X, tile.Y - SelectionMoveOffset.Y), SelectionSize)
			ElseIf Flag_IsDrawingSelection Then
				SelectionEnd = PinToMap(tile, New Size(1, 1))
				' The rectangle spanning the fixed anchor and the current end gives both the new
				' top-left and size, so dragging up or left still makes a valid selection.
				Dim rect As Rectangle = GetRect(SelectionAnchor, SelectionEnd)
				SelectionTL = rect.Location
				SelectionSize = rect.Size
			ElseIf Flag_IsDrawingPencil Or Flag_IsDrawingEraser Then
				' Brush and eraser add each tile the pointer passes over to the stroke.
				AddDrawPoint(tile)
			ElseIf Flag_IsDrawingLine Then
				LineEnd = PinToMap(tile, New Size(1, 1))
				DrawPoints = GetLinePoints(LineAnchor, LineEnd)
			End If
		End If
		UpdateStatusBar()
		PBoxMap.Refresh()
	End Sub
	Private Sub PBoxMap_MouseUp(sender As Object, e As MouseEventArgs) Handles PBoxMap.MouseUp
		If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
		' Stroke points are committed with the tool matching the active flag before the list is
		' cleared. Clearing first would lose the stroke. Afterwards every drag flag is reset,
		' whatever action was running.
		If DrawPoints.Count > 0 Then
			If Flag_IsDrawingPencil Then CommitDrawPoints(ToolType.Brush)
			If Flag_IsDrawingLine Then CommitDrawPoints(ToolType.Line)
			If Flag_IsDrawingEraser Then CommitDrawPoints(ToolType.Clear)
		End If
		DrawPoints.Clear()
		Flag_IsDrawingSelection = False
		Flag_IsMovingSelection = False
		Flag_IsDrawingPencil = False
		Flag_IsDrawingLine = False
		Flag_IsDrawingEraser = False
		Flag_IsMovingFloater = False
		UpdateStatusBar()
		UpdateContextMenus()
		PBoxMap.Refresh()
	End Sub
	Private Sub PBoxMap_MouseLeave(sender As Object, e As EventArgs) Handles PBoxMap.MouseLeave
		' (-10, -10) marks the cursor as off the map, so the status bar and paint handler hide it.
		CursorLoc = New Point(-10, -10)
		UpdateStatusBar()
		PBoxMap.Refresh()
	End Sub

	Private Sub PropertyGridMain_PropertyValueChanged(s As Object, e As System.Windows.Forms.PropertyValueChangedEventArgs) Handles PropertyGridMain.PropertyValueChanged
		' Changes made by the code itself while Flag_AutoUpdate is set are ignored. A real edit
		' first commits any pending paste, then marks the city as changed.
		If Flag_AutoUpdate = True Then Exit Sub
		If FloatingTiles IsNot Nothing Then CommitFloatingTiles()
		Flag_HasUnsavedChanges = True
		PBoxMap.Refresh()
	End Sub

	'#### Labels ####
	Private Sub LabelSelectionTool_Click(sender As Object, e As EventArgs) Handles LabelSelectionTool.Click
		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
		' The selection tool sets its state and label colours directly, while the other tools go
		' through SetTool. In every case a pending paste is committed when the tool changes.
		CurTool = ToolType.Selection
		LabelSelectionTool.BackColor = Color.SkyBlue
		LabelBrushTool.BackColor = SystemColors.Control
		LabelLineTool.BackColor = SystemColors.Control
		LabelClearTool.BackColor = SystemColors.Control
		If FloatingTiles IsNot Nothing Then CommitFloatingTiles()
		UpdateStatusMessage()
	End Sub

	Private Sub LabelBrushTool_Click(sender As Object, e As EventArgs) Handles LabelBrushTool.Click
		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
		SetTool(ToolType.Brush)
		If FloatingTiles IsNot Nothing Then CommitFloatingTiles()
		UpdateStatusMessage()
	End Sub
	Private Sub LabelLineTool_Click(sender As Object, e As EventArgs) Handles LabelLineTool.Click
		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
		SetTool(ToolType.Line)
		If FloatingTiles IsNot Nothing Then CommitFloatingTiles()
		UpdateStatusMessage()
	End Sub
	Private Sub LabelClearTool_Click(sender As Object, e As EventArgs) Handles LabelClearTool.Click
		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
		SetTool(ToolType.Clear)
		If FloatingTiles IsNot Nothing Then CommitFloatingTiles()
		UpdateStatusMessage()
	End Sub

	'#### Palette Selection ####
	Private Sub PBoxPalette_MouseClick(sender As Object, e As MouseEventArgs) Handles PBoxPalette.MouseClick
		If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
		If CurPalette.Length < 4 Then Exit Sub

		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

		Dim CellIdx As Integer = -1
		Dim CellRects As New List(Of Rectangle)
		' The palette is a square grid in a 96-pixel area starting 2 pixels in. With 9 tiles there
		' are 3 per side in 32-pixel cells. A click at (40, 70) hits column 1 (x 34–65) and row 2
		' (y 66–97), giving index 2*3+1 = 7.
		Dim PaletteTilesPerSide As Integer = CInt(Math.Sqrt(CurPalette.Length))
		Dim TileSize As Integer = 96 \ PaletteTilesPerSide

		For row As Integer = 0 To PaletteTilesPerSide - 1
			For col As Integer = 0 To PaletteTilesPerSide - 1
				CellRects.Add(New Rectangle(col * TileSize + 2, row * TileSize + 2, TileSize, TileSize))
			Next
		Next
		For i As Integer = 0 To CellRects.Count - 1
			If CellRects(i).IntersectsWith(New Rectangle(e.Location, New Size(1, 1))) Then
				CellIdx = i
				Exit For
			End If
		Next

		' A click in the margin or outside the grid hits no cell and changes nothing.
		If CellIdx < 0 Then Exit Sub

		' Clicking the picked tile again clears the choice (-1), and drawing goes back to the
		' whole palette.
		If CellIdx = PaletteTileIdx Then
			PaletteTileIdx = -1
		Else
			PaletteTileIdx = CellIdx
		End If
		If FloatingTiles IsNot Nothing Then CommitFloatingTiles()
		UpdatePalette(False)
	End Sub
	Private Sub PBoxPalette_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles PBoxPalette.MouseDoubleClick
		' A quick second click arrives as a double-click rather than a click, so it is passed on
		' to toggle the pick as well.
		PBoxPalette_MouseClick(sender, e)
	End Sub
	Private Sub PBoxPalette_MouseEnter(sender As Object, e As EventArgs) Handles PBoxPalette.MouseEnter
		' This flag lets the status message show palette help while the pointer is over it.
		Flag_MouseOverPalette = True
		UpdateStatusMessage()
	End Sub
	Private Sub PBoxPalette_MouseLeave(sender As Object, e As EventArgs) Handles PBoxPalette.MouseLeave
		Flag_MouseOverPalette = False
		UpdateStatusMessage()
	End Sub

	'#### Toolbox ####
	'Water
	Private Sub PBoxWater_Click(sender As Object, e As EventArgs) Handles PBoxWater.Click
		' Clicking the picture does the same as clicking its label.
		LabelWater_Click(Me, New EventArgs)
	End Sub
	''' <summary>
	''' Each toolbox entry works the same way. It opens its palette dialog modally at a fixed offset
	''' from the toolbox, copies the tiles the dialog chose, clears the single-tile pick, and
	''' records a palette type number. UpdatePalette gets False only when the line tool is active.
	''' </summary>
	Private Sub LabelWater_Click(sender As Object, e As EventArgs) Handles LabelWater.Click
		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
		' Adding the form, panel and toolbox positions gives the toolbox's position on screen,
		' which the dialog offset is measured from.
		Dim parentloc As Point = Me.Location + PanelRight.Location + PanelToolBox.Location
		Dim childloc As New Point(142, 297)
		Dim tpform As New FormPaletteWater(parentloc + childloc)
		tpform.ShowDialog()
		' The tiles are copied with Clone, so the editor's palette is its own array and not the
		' dialog's.
		CurPalette = tpform.PaletteTiles.Clone()
		PaletteTileIdx = -1
		PaletteTypeIdx = 1
		UpdatePalette(Not (CurTool = ToolType.Line))
	End Sub

	'Forest
	Private Sub PBoxForest_Click(sender As Object, e As EventArgs) Handles PBoxForest.Click
		LabelForest_Click(Me, New EventArgs)
	End Sub
	Private Sub LabelForest_Click(sender As Object, e As EventArgs) Handles LabelForest.Click
		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
		Dim parentloc As Point = Me.Location + PanelRight.Location + PanelToolBox.Location
		Dim childloc As New Point(142, 297)
		Dim tpform As New FormPaletteForest(parentloc + childloc)
		tpform.ShowDialog()
		CurPalette = tpform.PaletteTiles.Clone()
		PaletteTileIdx = -1
		PaletteTypeIdx = 2
		UpdatePalette(Not (CurTool = ToolType.Line))
	End Sub

	'SmallPark
	Private Sub PBoxSmallPark_Click(sender As Object, e As EventArgs) Handles PBoxSmallPark.Click
		LabelSmallPark_Click(Me, New EventArgs)
	End Sub
	Private Sub LabelSmallPark_Click(sender As Object, e As EventArgs) Handles LabelSmallPark.Click
		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
		Dim parentloc As Point = Me.Location + PanelRight.Location + PanelToolBox.Location
		Dim childloc As New Point(284, 357)
		Dim tpform As New FormPaletteSmallPark(parentloc + childloc)
		tpform.ShowDialog()
		CurPalette = tpform.PaletteTiles.Clone()
		PaletteTileIdx = -1
		PaletteTypeIdx = 3
		UpdatePalette(Not (CurTool = ToolType.Line))
	End Sub

	'Infrastructure
	Private Sub PBoxInfrastructure_Click(sender As Object, e As EventArgs) Handles PBoxInfrastructure.Click
		LabelInfrastructure_Click(Me, New EventArgs)
	End Sub
	Private Sub LabelInfrastructure_Click(sender As Object, e As EventArgs) Handles LabelInfrastructure.Click
		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
		Dim parentloc As Point = Me.Location + PanelRight.Location + PanelToolBox.Location
		Dim childloc As New Point(-54, 185)
		Dim tpform As New FormPaletteInfrastructure(parentloc + childloc)
		tpform.ShowDialog()
		CurPalette = tpform.PaletteTiles.Clone()
		PaletteTileIdx = -1
		PaletteTypeIdx = 4
		UpdatePalette(Not (CurTool = ToolType.Line))
	End Sub

	'Obstacle
	Private Sub PBoxObstacle_Click(sender As Object, e As EventArgs) Handles PBoxObstacle.Click
		LabelObstacle_Click(Me, New EventArgs)
	End Sub
	Private Sub LabelObstacle_Click(sender As Object, e As EventArgs) Handles LabelObstacle.Click
		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
		Dim parentloc As Point = Me.Location + PanelRight.Location + PanelToolBox.Location
		Dim childloc As New Point(224, 305)
		Dim tpform As New FormPaletteObstacle(parentloc + childloc)
		tpform.ShowDialog()
		CurPalette = tpform.PaletteTiles.Clone()
		PaletteTileIdx = -1
		PaletteTypeIdx = 5
		UpdatePalette(Not (CurTool = ToolType.Line))
	End Sub

	'Residential
	Private Sub PBoxResidential_Click(sender As Object, e As EventArgs) Handles PBoxResidential.Click
		LabelResidential_Click(Me, New EventArgs)
	End Sub
	Private Sub LabelResidential_Click(sender As Object, e As EventArgs) Handles LabelResidential.Click
		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
		Dim parentloc As Point = Me.Location + PanelRight.Location + PanelToolBox.Location
		Dim childloc As New Point(-361, 86)
		Dim tpform As New FormPaletteResidential(parentloc + childloc)
		tpform.ShowDialog()
		CurPalette = tpform.PaletteTiles.Clone()
		PaletteTileIdx = -1
		PaletteTypeIdx = 6
		UpdatePalette(Not (CurTool = ToolType.Line))
	End Sub

	'Commercial
	Private Sub PBoxCommercial_Click(sender As Object, e As EventArgs) Handles PBoxCommercial.Click
		LabelCommercial_Click(Me, New EventArgs)
	End Sub
	Private Sub LabelCommercial_Click(sender As Object, e As EventArgs) Handles LabelCommercial.Click
		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
		Dim parentloc As Point = Me.Location + PanelRight.Location + PanelToolBox.Location
		Dim childloc As New Point(-533, 86)
		Dim tpform As New FormPaletteCommercial(parentloc + childloc)
		tpform.ShowDialog()
		CurPalette = tpform.PaletteTiles.Clone()
		PaletteTileIdx = -1
		PaletteTypeIdx = 7
		UpdatePalette(Not (CurTool = ToolType.Line))
	End Sub

	'Industrial
	Private Sub PBoxIndustrial_Click(sender As Object, e As EventArgs) Handles PBoxIndustrial.Click
		LabelIndustrial_Click(Me, New EventArgs)
	End Sub
	Private Sub LabelIndustrial_Click(sender As Object, e As EventArgs) Handles LabelIndustrial.Click
		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
		Dim parentloc As Point = Me.Location + PanelRight.Location + PanelToolBox.Location
		Dim childloc As New Point(9, 86)
		Dim tpform As New FormPaletteIndustrial(parentloc + childloc)
		tpform.ShowDialog()
		CurPalette = tpform.PaletteTiles.Clone()
		PaletteTileIdx = -1
		PaletteTypeIdx = 8
		UpdatePalette(Not (CurTool = ToolType.Line))
	End Sub

	'PoliceFire
	Private Sub PBoxPoliceFire_Click(sender As Object, e As EventArgs) Handles PBoxPoliceFire.Click
		LabelPoliceFire_Click(Me, New EventArgs)
	End Sub
	Private Sub LabelPoliceFire_Click(sender As Object, e As EventArgs) Handles LabelPoliceFire.Click
		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
		Dim parentloc As Point = Me.Location + PanelRight.Location + PanelToolBox.Location
		Dim childloc As New Point(181, 310)
		Dim tpform As New FormPalettePoliceFire(parentloc + childloc)
		tpform.ShowDialog()
		CurPalette = tpform.PaletteTiles.Clone()
		PaletteTileIdx = -1
		PaletteTypeIdx = 9
		UpdatePalette(Not (CurTool = ToolType.Line))
	End Sub

	'Presents
	Private Sub PBoxPresents_Click(sender As Object, e As EventArgs) Handles PBoxPresents.Click
		LabelPresents_Click(Me, New EventArgs)
	End Sub
	Private Sub LabelPresents_Click(sender As Object, e As EventArgs) Handles LabelPresents.Click
		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
		Dim parentloc As Point = Me.Location + PanelRight.Location + PanelToolBox.Location
		Dim childloc As New Point(9, -34)
		Dim tpform As New FormPalettePresents(parentloc + childloc)
		tpform.ShowDialog()
		CurPalette = tpform.PaletteTiles.Clone()
		PaletteTileIdx = -1
		PaletteTypeIdx = 10
		UpdatePalette(Not (CurTool = ToolType.Line))
	End Sub

	'Stadium
	Private Sub PBoxStadium_Click(sender As Object, e As EventArgs) Handles PBoxStadium.Click
		' As with the other entries, clicking the stadium picture runs its label's click handler.
		LabelStadium_Click(Me, New EventArgs)
	End Sub

End Class
