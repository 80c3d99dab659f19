' Handles the structure palette choices, the map view mode menu and the OK and Cancel buttons of
' the city editor form. Each structure handler plays a pick sound, loads that building's tiles
' into CurPalette, clears the selected tile index, stores a category number in PaletteTypeIdx and
' calls UpdatePalette. The picture boxes forward to the matching label handlers, so both controls
' behave the same. The view mode items flip ViewModeAnalysis and then redraw through UpdatePreview
' and UpdateStatusBar. OK and Cancel set the dialog result and close the form.
Imports System.Drawing.Imaging
Imports SCURK.Components

Partial Public Class FormCityEditor
    Inherits System.Windows.Forms.Form

#Region "Declarations - Editor State"

    ''' <summary>
    ''' Editing tools; the palette handlers below compare CurTool against Line when refreshing the
    ''' palette.
    ''' </summary>
    Private Enum ToolType
        Selection
        Brush
        Line
        Clear
    End Enum

#End Region

#Region "Tile Palette - Structures"

    Private Sub LabelStadium_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelStadium.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Dim tpform As FormPaletteStadium
        ' Adds the form's location, the two panel offsets and a fixed offset of 133, 286, so the
        ' palette window opens at the same spot over the toolbox wherever the editor window has
        ' been moved.
        Dim LoadLocation As Point = Me.Location + PanelRight.Location + PanelToolBox.Location + New Point(133, 286)
        tpform = New FormPaletteStadium(LoadLocation)
        ' ShowDialog is modal, so PaletteTiles is read only after the user has closed the palette
        ' window.
        tpform.ShowDialog()
        ' Clone copies the array before Dispose, so CurPalette keeps its own tiles rather than
        ' pointing into the disposed dialog.
        Me.CurPalette = tpform.PaletteTiles.Clone
        tpform.Dispose()
        ' Clears the selected tile so an index from the previous palette is not reused; for
        ' example, index 30 was valid in the 36-tile airport palette but lies past the end of this
        ' or the 16-tile coal plant palette.
        Me.PaletteTileIdx = -1
        ' Each structure handler stores a different category number here, from 11 for this one to
        ' 15 for the airport.
        Me.PaletteTypeIdx = 11
        ' UpdatePalette receives False only while the Line tool is active, and True for every
        ' other tool.
        UpdatePalette(Me.CurTool <> ToolType.Line)
    End Sub

#End Region
#Region "Tile Palette - Coal Plant"

    ''' <summary>
    ''' Clicking the picture box runs the same code as clicking its label, passing the form as
    ''' sender.
    ''' </summary>
    Private Sub PBoxCoalPlant_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBoxCoalPlant.Click
        LabelCoalPlant_Click(Me, New System.EventArgs())
    End Sub

    Private Sub LabelCoalPlant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCoalPlant.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' Sixteen tiles are listed row by row, left to right: the Top, Upper, Lower and Bottom
        ' rows of four tiles each, so a tile's index is row times four plus column.
        Me.CurPalette = New TileType() {TileType.CoalPlant_TopLeft, TileType.CoalPlant_TopCenterL, TileType.CoalPlant_TopCenterR, TileType.CoalPlant_TopRight, TileType.CoalPlant_UpperLeft, TileType.CoalPlant_UpperCenterL, TileType.CoalPlant_UpperCenterR, TileType.CoalPlant_UpperRight, TileType.CoalPlant_LowerLeft, TileType.CoalPlant_LowerCenterL, TileType.CoalPlant_LowerCenterR, TileType.CoalPlant_LowerRight, TileType.CoalPlant_BottomLeft, TileType.CoalPlant_BottomCenterL, TileType.CoalPlant_BottomCenterR, TileType.CoalPlant_BottomRight}
        Me.PaletteTileIdx = -1
        Me.PaletteTypeIdx = 12
        Me.UpdatePalette(Me.CurTool <> ToolType.Line)
    End Sub

#End Region
#Region "Tile Palette - Nuclear Plant"

    Private Sub PBoxNuclearPlant_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBoxNuclearPlant.Click
        LabelNuclearPlant_Click(Me, New System.EventArgs())
    End Sub

    Private Sub LabelNuclearPlant_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelNuclearPlant.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' Uses the same four-by-four, row-by-row order as the coal plant palette.
        Me.CurPalette = New TileType() {TileType.NuclearPlant_TopLeft, TileType.NuclearPlant_TopCenterL, TileType.NuclearPlant_TopCenterR, TileType.NuclearPlant_TopRight, TileType.NuclearPlant_UpperLeft, TileType.NuclearPlant_UpperCenterL, TileType.NuclearPlant_UpperCenterR, TileType.NuclearPlant_UpperRight, TileType.NuclearPlant_LowerLeft, TileType.NuclearPlant_LowerCenterL, TileType.NuclearPlant_LowerCenterR, TileType.NuclearPlant_LowerRight, TileType.NuclearPlant_BottomLeft, TileType.NuclearPlant_BottomCenterL, TileType.NuclearPlant_BottomCenterR, TileType.NuclearPlant_BottomRight}
        Me.PaletteTileIdx = -1
        Me.PaletteTypeIdx = 13
        Me.UpdatePalette(Me.CurTool <> ToolType.Line)
    End Sub

#End Region
#Region "Tile Palette - Seaport"

    Private Sub PBoxSeaport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBoxSeaport.Click
        LabelSeaport_Click(Me, New System.EventArgs())
    End Sub

    Private Sub LabelSeaport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelSeaport.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' Uses the same four-by-four, row-by-row order as the coal plant palette.
        Me.CurPalette = New TileType() {TileType.Seaport_TopLeft, TileType.Seaport_TopCenterL, TileType.Seaport_TopCenterR, TileType.Seaport_TopRight, TileType.Seaport_UpperLeft, TileType.Seaport_UpperCenterL, TileType.Seaport_UpperCenterR, TileType.Seaport_UpperRight, TileType.Seaport_LowerLeft, TileType.Seaport_LowerCenterL, TileType.Seaport_LowerCenterR, TileType.Seaport_LowerRight, TileType.Seaport_BottomLeft, TileType.Seaport_BottomCenterL, TileType.Seaport_BottomCenterR, TileType.Seaport_BottomRight}
        Me.PaletteTileIdx = -1
        Me.PaletteTypeIdx = 14
        Me.UpdatePalette(Me.CurTool <> ToolType.Line)
    End Sub

#End Region
#Region "Tile Palette - Airport"

    Private Sub PBoxAirport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBoxAirport.Click
        LabelAirport_Click(Me, New System.EventArgs())
    End Sub

    Private Sub LabelAirport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelAirport.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' Thirty-six tiles are listed in six rows of six, Top through Bottom, each row left to
        ' right, so index is row times six plus column; for example, Airport_3rdRow2 is row 2,
        ' column 1, giving index 13.
        Me.CurPalette = New TileType() {TileType.Airport_TopLeft, TileType.Airport_TopRow2, TileType.Airport_TopRow3, TileType.Airport_TopRow4, TileType.Airport_TopRow5, TileType.Airport_TopRight, TileType.Airport_2ndRowLeft, TileType.Airport_2ndRow2, TileType.Airport_2ndRow3, TileType.Airport_2ndRow4, TileType.Airport_2ndRow5, TileType.Airport_2ndRowRight, TileType.Airport_3rdRowLeft, TileType.Airport_3rdRow2, TileType.Airport_3rdRow3, TileType.Airport_3rdRow4, TileType.Airport_3rdRow5, TileType.Airport_3rdRowRight, TileType.Airport_4thRowLeft, TileType.Airport_4thRow2, TileType.Airport_4thRow3, TileType.Airport_4thRow4, TileType.Airport_4thRow5, TileType.Airport_4thRowRight, TileType.Airport_5thRowLeft, TileType.Airport_5thRow2, TileType.Airport_5thRow3, TileType.Airport_5thRow4, TileType.Airport_5thRow5, TileType.Airport_5thRowRight, TileType.Airport_BottomLeft, TileType.Airport_BottomRow2, TileType.Airport_BottomRow3, TileType.Airport_BottomRow4, TileType.Airport_BottomRow5, TileType.Airport_BottomRight}
        Me.PaletteTileIdx = -1
        Me.PaletteTypeIdx = 15
        Me.UpdatePalette(Me.CurTool <> ToolType.Line)
    End Sub

#End Region
#Region "Map View Toolbar"

    ''' <summary>
    ''' Only plays the sound; the view mode change happens in the menu item handlers below.
    ''' </summary>
    Private Sub ViewModeToolStripDropDownButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ViewModeToolStripDropDownButton.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
    End Sub

    Private Sub StandardToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StandardToolStripMenuItem.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ViewModeAnalysis = False
        ' The chosen item gets its _sel icon and the other item gets its plain icon, while the
        ' drop-down button shows the plain icon and label of the chosen mode.
        StandardToolStripMenuItem.Image = My.Resources.icoStandard_sel
        AnalysisToolStripMenuItem.Image = My.Resources.icoZoneInfo
        ViewModeToolStripDropDownButton.Image = My.Resources.icoStandard
        ViewModeToolStripDropDownButton.Text = "Standard Map View"
        ' Preview and status bar are redrawn after the flag changes, so both read the new mode.
        UpdatePreview()
        UpdateStatusBar()
    End Sub

    Private Sub AnalysisToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnalysisToolStripMenuItem.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' Mirrors the standard view handler, with the flag set to True and the icons swapped.
        ViewModeAnalysis = True
        StandardToolStripMenuItem.Image = My.Resources.icoStandard
        AnalysisToolStripMenuItem.Image = My.Resources.icoZoneInfo_sel
        ViewModeToolStripDropDownButton.Image = My.Resources.icoZoneInfo
        ViewModeToolStripDropDownButton.Text = "Analysis Map View"
        UpdatePreview()
        UpdateStatusBar()
    End Sub

#End Region
#Region "Toolbox Buttons"

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        My.Computer.Audio.Play(My.Resources.sBack, AudioPlayMode.Background)
        ' Asks for confirmation only when there are unsaved changes; choosing Cancel in the box
        ' leaves the editor open with nothing changed.
        If Me.Flag_HasUnsavedChanges Then
            Dim Result As MsgBoxResult
            Result = MsgBox("Current changes will not be applied. Proceed?", MsgBoxStyle.OkCancel, "Cancel Changes")
            If Result = MsgBoxResult.Cancel Then Exit Sub
        End If
        ' The flag is set before Close, so it is already true when the form's closing events run.
        Me.Flag_CloseConfirmed = True
        ' Setting DialogResult tells the caller of ShowDialog that the edits were discarded.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' Any floating tiles are placed on the map first, so they are part of the result the
        ' caller receives with OK.
        If Me.FloatingTiles IsNot Nothing Then Me.CommitFloatingTiles()
        ' OK closes without asking, even when there are unsaved changes.
        Me.Flag_CloseConfirmed = True
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

#End Region

End Class
