''' <summary>
''' Shows a grid of picture boxes for residential tiles, records which one the user picks, then
''' closes itself. The constructor takes a screen point, and the Load handler applies it as the
''' window position. Each click handler plays the same pick sound, stores an array of TileType
''' values in PaletteTiles and calls Close, so one click ends the form. Multi-tile picks store nine
''' values in row-major order: the top row left to right, then the center row, then the bottom row.
''' Single house picks store one value, and PaletteTiles stays Nothing if the form closes without a
''' click.
''' </summary>
Public Class FormPaletteResidential
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the result of the pick, for whatever code reads it once the form has closed. It holds
    ''' either nine values for a 3x3 footprint, indexed as row * 3 + column (BottomCenter is 2 * 3 +
    ''' 1 = 7), or one value for a single house. It stays Nothing if no picture box was clicked, and
    ''' each click replaces the whole array rather than adding to it.
    ''' </summary>
    Public PaletteTiles() As Components.TileType
    ''' <summary>
    ''' Holds the screen position passed to the constructor. It is kept in a field because the
    ''' window is not moved until the Load event fires.
    ''' </summary>
    Public StartLoc As Point

    ''' <summary>
    ''' InitializeComponent must run first so the picture boxes behind the Handles clauses exist
    ''' before the form is used. The location is only stored here and is applied later, in Load.
    ''' </summary>
    Public Sub New(ByVal loc As Point)
        InitializeComponent()
        StartLoc = loc
    End Sub

    ''' <summary>
    ''' Moves the window to the point given to the constructor. Load fires once, just before the
    ''' form is first shown, so changing StartLoc after that does not move the window.
    ''' </summary>
    Private Sub FormPaletteResidential_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = Me.StartLoc
    End Sub

    ''' <summary>
    ''' Picks the undeveloped residential block, a full 3x3 footprint like the hospital and school
    ''' picks below.
    ''' </summary>
    Private Sub PBoxRUndev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxRUndev.Click
        ' Background mode returns at once, so the sound keeps playing while the form closes
        ' instead of holding up the handler until it ends. A new Play call stops any sound still
        ' playing from an earlier pick.
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' Nine entries in row-major order: indexes 0 to 2 are the top row left to right, 3 to 5
        ' the center row and 6 to 8 the bottom row. Every nine-tile handler below keeps this
        ' order, so a reader can map index i to row i \ 3 and column i Mod 3. For example, index 5
        ' is row 1, column 2, the CenterRight tile.
        Me.PaletteTiles = {Components.TileType.Residential_Undeveloped_TopLeft, _
                            Components.TileType.Residential_Undeveloped_TopCenter, _
                            Components.TileType.Residential_Undeveloped_TopRight, _
                            Components.TileType.Residential_Undeveloped_CenterLeft, _
                            Components.TileType.Residential_Undeveloped_Center, _
                            Components.TileType.Residential_Undeveloped_CenterRight, _
                            Components.TileType.Residential_Undeveloped_BottomLeft, _
                            Components.TileType.Residential_Undeveloped_BottomCenter, _
                            Components.TileType.Residential_Undeveloped_BottomRight}
        ' The assignment comes before Close, so the result is already stored when the closing
        ' events run and when the caller regains control.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Picks the hospital, using the same 3x3 layout and order as the undeveloped block.
    ''' </summary>
    Private Sub PBoxRHospital_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxRHospital.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' Only the TileType prefix differs from the undeveloped array. Index 4 is the Center tile,
        ' the one surrounded by the other eight.
        Me.PaletteTiles = {Components.TileType.Residential_Hospital_TopLeft, _
                            Components.TileType.Residential_Hospital_TopCenter, _
                            Components.TileType.Residential_Hospital_TopRight, _
                            Components.TileType.Residential_Hospital_CenterLeft, _
                            Components.TileType.Residential_Hospital_Center, _
                            Components.TileType.Residential_Hospital_CenterRight, _
                            Components.TileType.Residential_Hospital_BottomLeft, _
                            Components.TileType.Residential_Hospital_BottomCenter, _
                            Components.TileType.Residential_Hospital_BottomRight}
        ' Closing straight after the assignment means only one pick can be made per showing;
        ' another pick needs the form shown again.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Picks the school, again a full nine-tile footprint.
    ''' </summary>
    Private Sub PBoxRSchool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxRSchool.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' The bottom row is indexes 6, 7 and 8 (BottomLeft, BottomCenter, BottomRight), matching
        ' every other 3x3 pick.
        Me.PaletteTiles = {Components.TileType.Residential_School_TopLeft, _
                            Components.TileType.Residential_School_TopCenter, _
                            Components.TileType.Residential_School_TopRight, _
                            Components.TileType.Residential_School_CenterLeft, _
                            Components.TileType.Residential_School_Center, _
                            Components.TileType.Residential_School_CenterRight, _
                            Components.TileType.Residential_School_BottomLeft, _
                            Components.TileType.Residential_School_BottomCenter, _
                            Components.TileType.Residential_School_BottomRight}
        ' If the form was shown with ShowDialog, Close leaves DialogResult as Cancel because no
        ' handler sets one. A PaletteTiles that is not Nothing is then the only sign that a pick
        ' was made.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts the single-tile house picks: the low, mid, upper and high groups each offer variants
    ''' A, B and C, twelve handlers in all, and each stores a one-element array.
    ''' </summary>
    Private Sub PBoxRHouseLowA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxRHouseLowA.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' The array has length 1 instead of 9, so code reading PaletteTiles must check Length
        ' before indexing past 0. PaletteTiles(0) is the only entry.
        Me.PaletteTiles = {Components.TileType.Residential_Stage0LowHouse_A}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Variant B of the low house differs from A only in the TileType it stores.
    ''' </summary>
    Private Sub PBoxRHouseLowB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxRHouseLowB.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' Still a single entry, so index 0 is the whole result.
        Me.PaletteTiles = {Components.TileType.Residential_Stage0LowHouse_B}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Variant C is the last of the low group.
    ''' </summary>
    Private Sub PBoxRHouseLowC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxRHouseLowC.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' Same one-element shape as variants A and B.
        Me.PaletteTiles = {Components.TileType.Residential_Stage0LowHouse_C}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts the mid house variants, which follow the same single-entry pattern as the low group.
    ''' </summary>
    Private Sub PBoxRHouseMidA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxRHouseMidA.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' These Stage0 houses are always one-element arrays, unlike the Stage1 to Stage4 picks
        ' further down, which are always nine long.
        Me.PaletteTiles = {Components.TileType.Residential_Stage0MidHouse_A}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Mid variant B differs from variant A only in its TileType.
    ''' </summary>
    Private Sub PBoxRHouseMidB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxRHouseMidB.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = {Components.TileType.Residential_Stage0MidHouse_B}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Mid variant C, the last of its group.
    ''' </summary>
    Private Sub PBoxRHouseMidC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxRHouseMidC.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = {Components.TileType.Residential_Stage0MidHouse_C}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts the upper house variants, again one tile per pick.
    ''' </summary>
    Private Sub PBoxRHouseUpperA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxRHouseUpperA.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' The array length is 1, as for every other Stage0 house.
        Me.PaletteTiles = {Components.TileType.Residential_Stage0UpperHouse_A}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Upper variant B differs from A only in its TileType.
    ''' </summary>
    Private Sub PBoxRHouseUpperB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxRHouseUpperB.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = {Components.TileType.Residential_Stage0UpperHouse_B}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Upper variant C, the last of its group.
    ''' </summary>
    Private Sub PBoxRHouseUpperC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxRHouseUpperC.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = {Components.TileType.Residential_Stage0UpperHouse_C}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts the high house variants, the last single-tile group.
    ''' </summary>
    Private Sub PBoxRHouseHighA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxRHouseHighA.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' One entry; a reader that assumes nine would fail with an index out of range on this
        ' array.
        Me.PaletteTiles = {Components.TileType.Residential_Stage0HighHouse_A}
        Me.Close()
    End Sub

    ''' <summary>
    ''' High variant B differs from A only in its TileType.
    ''' </summary>
    Private Sub PBoxRHouseHighB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxRHouseHighB.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = {Components.TileType.Residential_Stage0HighHouse_B}
        Me.Close()
    End Sub

    ''' <summary>
    ''' High variant C, the last single-tile handler before the staged nine-tile picks.
    ''' </summary>
    Private Sub PBoxRHouseHighC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxRHouseHighC.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' After this, the only one-element arrays the form produces are the twelve house variants
        ' above.
        Me.PaletteTiles = {Components.TileType.Residential_Stage0HighHouse_C}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts the Stage1 to Stage4 picks. Each of the low, mid, upper and high levels has four
    ''' nine-tile handlers, sixteen in all, and each fills the grid in the same row-major order as
    ''' the hospital and school.
    ''' </summary>
    Private Sub PBoxR1Low_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxR1Low.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' Unlike the Stage0 houses, a Stage1 low pick covers the whole 3x3 block, so the array is
        ' nine long.
        Me.PaletteTiles = {Components.TileType.Residential_Stage1Low_TopLeft, _
                           Components.TileType.Residential_Stage1Low_TopCenter, _
                           Components.TileType.Residential_Stage1Low_TopRight, _
                           Components.TileType.Residential_Stage1Low_CenterLeft, _
                           Components.TileType.Residential_Stage1Low_Center, _
                           Components.TileType.Residential_Stage1Low_CenterRight, _
                           Components.TileType.Residential_Stage1Low_BottomLeft, _
                           Components.TileType.Residential_Stage1Low_BottomCenter, _
                           Components.TileType.Residential_Stage1Low_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 2 of the low level differs from stage 1 only in the TileType prefix.
    ''' </summary>
    Private Sub PBoxR2Low_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxR2Low.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' Same index layout: 0 is TopLeft and 8 is BottomRight.
        Me.PaletteTiles = {Components.TileType.Residential_Stage2Low_TopLeft, _
                           Components.TileType.Residential_Stage2Low_TopCenter, _
                           Components.TileType.Residential_Stage2Low_TopRight, _
                           Components.TileType.Residential_Stage2Low_CenterLeft, _
                           Components.TileType.Residential_Stage2Low_Center, _
                           Components.TileType.Residential_Stage2Low_CenterRight, _
                           Components.TileType.Residential_Stage2Low_BottomLeft, _
                           Components.TileType.Residential_Stage2Low_BottomCenter, _
                           Components.TileType.Residential_Stage2Low_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 3 of the low level.
    ''' </summary>
    Private Sub PBoxR3Low_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxR3Low.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = {Components.TileType.Residential_Stage3Low_TopLeft, _
                           Components.TileType.Residential_Stage3Low_TopCenter, _
                           Components.TileType.Residential_Stage3Low_TopRight, _
                           Components.TileType.Residential_Stage3Low_CenterLeft, _
                           Components.TileType.Residential_Stage3Low_Center, _
                           Components.TileType.Residential_Stage3Low_CenterRight, _
                           Components.TileType.Residential_Stage3Low_BottomLeft, _
                           Components.TileType.Residential_Stage3Low_BottomCenter, _
                           Components.TileType.Residential_Stage3Low_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 4, the last of the low level.
    ''' </summary>
    Private Sub PBoxR4Low_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxR4Low.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' Changing the order of any entry here would put a tile in the wrong grid cell for any
        ' reader that relies on row-major order.
        Me.PaletteTiles = {Components.TileType.Residential_Stage4Low_TopLeft, _
                           Components.TileType.Residential_Stage4Low_TopCenter, _
                           Components.TileType.Residential_Stage4Low_TopRight, _
                           Components.TileType.Residential_Stage4Low_CenterLeft, _
                           Components.TileType.Residential_Stage4Low_Center, _
                           Components.TileType.Residential_Stage4Low_CenterRight, _
                           Components.TileType.Residential_Stage4Low_BottomLeft, _
                           Components.TileType.Residential_Stage4Low_BottomCenter, _
                           Components.TileType.Residential_Stage4Low_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts the mid level, stage 1, with the same nine-tile shape as the low level.
    ''' </summary>
    Private Sub PBoxR1Mid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxR1Mid.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' Index 3 is CenterLeft, the start of the middle row.
        Me.PaletteTiles = {Components.TileType.Residential_Stage1Mid_TopLeft, _
                           Components.TileType.Residential_Stage1Mid_TopCenter, _
                           Components.TileType.Residential_Stage1Mid_TopRight, _
                           Components.TileType.Residential_Stage1Mid_CenterLeft, _
                           Components.TileType.Residential_Stage1Mid_Center, _
                           Components.TileType.Residential_Stage1Mid_CenterRight, _
                           Components.TileType.Residential_Stage1Mid_BottomLeft, _
                           Components.TileType.Residential_Stage1Mid_BottomCenter, _
                           Components.TileType.Residential_Stage1Mid_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 2 of the mid level.
    ''' </summary>
    Private Sub PBoxR2Mid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxR2Mid.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = {Components.TileType.Residential_Stage2Mid_TopLeft, _
                           Components.TileType.Residential_Stage2Mid_TopCenter, _
                           Components.TileType.Residential_Stage2Mid_TopRight, _
                           Components.TileType.Residential_Stage2Mid_CenterLeft, _
                           Components.TileType.Residential_Stage2Mid_Center, _
                           Components.TileType.Residential_Stage2Mid_CenterRight, _
                           Components.TileType.Residential_Stage2Mid_BottomLeft, _
                           Components.TileType.Residential_Stage2Mid_BottomCenter, _
                           Components.TileType.Residential_Stage2Mid_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 3 of the mid level.
    ''' </summary>
    Private Sub PBoxR3Mid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxR3Mid.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = {Components.TileType.Residential_Stage3Mid_TopLeft, _
                           Components.TileType.Residential_Stage3Mid_TopCenter, _
                           Components.TileType.Residential_Stage3Mid_TopRight, _
                           Components.TileType.Residential_Stage3Mid_CenterLeft, _
                           Components.TileType.Residential_Stage3Mid_Center, _
                           Components.TileType.Residential_Stage3Mid_CenterRight, _
                           Components.TileType.Residential_Stage3Mid_BottomLeft, _
                           Components.TileType.Residential_Stage3Mid_BottomCenter, _
                           Components.TileType.Residential_Stage3Mid_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 4, the last of the mid level.
    ''' </summary>
    Private Sub PBoxR4Mid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxR4Mid.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = {Components.TileType.Residential_Stage4Mid_TopLeft, _
                           Components.TileType.Residential_Stage4Mid_TopCenter, _
                           Components.TileType.Residential_Stage4Mid_TopRight, _
                           Components.TileType.Residential_Stage4Mid_CenterLeft, _
                           Components.TileType.Residential_Stage4Mid_Center, _
                           Components.TileType.Residential_Stage4Mid_CenterRight, _
                           Components.TileType.Residential_Stage4Mid_BottomLeft, _
                           Components.TileType.Residential_Stage4Mid_BottomCenter, _
                           Components.TileType.Residential_Stage4Mid_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts the upper level, stage 1, with four stages like the low and mid levels.
    ''' </summary>
    Private Sub PBoxR1Upper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxR1Upper.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' The middle row sits at indexes 3 to 5 here as in every other nine-tile pick; only the
        ' stage and level in the names change.
        Me.PaletteTiles = {Components.TileType.Residential_Stage1Upper_TopLeft, _
                           Components.TileType.Residential_Stage1Upper_TopCenter, _
                           Components.TileType.Residential_Stage1Upper_TopRight, _
                           Components.TileType.Residential_Stage1Upper_CenterLeft, _
                           Components.TileType.Residential_Stage1Upper_Center, _
                           Components.TileType.Residential_Stage1Upper_CenterRight, _
                           Components.TileType.Residential_Stage1Upper_BottomLeft, _
                           Components.TileType.Residential_Stage1Upper_BottomCenter, _
                           Components.TileType.Residential_Stage1Upper_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 2 of the upper level.
    ''' </summary>
    Private Sub PBoxR2Upper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxR2Upper.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = {Components.TileType.Residential_Stage2Upper_TopLeft, _
                           Components.TileType.Residential_Stage2Upper_TopCenter, _
                           Components.TileType.Residential_Stage2Upper_TopRight, _
                           Components.TileType.Residential_Stage2Upper_CenterLeft, _
                           Components.TileType.Residential_Stage2Upper_Center, _
                           Components.TileType.Residential_Stage2Upper_CenterRight, _
                           Components.TileType.Residential_Stage2Upper_BottomLeft, _
                           Components.TileType.Residential_Stage2Upper_BottomCenter, _
                           Components.TileType.Residential_Stage2Upper_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 3 of the upper level.
    ''' </summary>
    Private Sub PBoxR3Upper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxR3Upper.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = {Components.TileType.Residential_Stage3Upper_TopLeft, _
                           Components.TileType.Residential_Stage3Upper_TopCenter, _
                           Components.TileType.Residential_Stage3Upper_TopRight, _
                           Components.TileType.Residential_Stage3Upper_CenterLeft, _
                           Components.TileType.Residential_Stage3Upper_Center, _
                           Components.TileType.Residential_Stage3Upper_CenterRight, _
                           Components.TileType.Residential_Stage3Upper_BottomLeft, _
                           Components.TileType.Residential_Stage3Upper_BottomCenter, _
                           Components.TileType.Residential_Stage3Upper_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 4, the last of the upper level.
    ''' </summary>
    Private Sub PBoxR4Upper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxR4Upper.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = {Components.TileType.Residential_Stage4Upper_TopLeft, _
                           Components.TileType.Residential_Stage4Upper_TopCenter, _
                           Components.TileType.Residential_Stage4Upper_TopRight, _
                           Components.TileType.Residential_Stage4Upper_CenterLeft, _
                           Components.TileType.Residential_Stage4Upper_Center, _
                           Components.TileType.Residential_Stage4Upper_CenterRight, _
                           Components.TileType.Residential_Stage4Upper_BottomLeft, _
                           Components.TileType.Residential_Stage4Upper_BottomCenter, _
                           Components.TileType.Residential_Stage4Upper_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts the high level, stage 1, the last of the four levels.
    ''' </summary>
    Private Sub PBoxR1High_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxR1High.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' Nine entries, TopLeft through BottomRight, in the shared row-major order.
        Me.PaletteTiles = {Components.TileType.Residential_Stage1High_TopLeft, _
                           Components.TileType.Residential_Stage1High_TopCenter, _
                           Components.TileType.Residential_Stage1High_TopRight, _
                           Components.TileType.Residential_Stage1High_CenterLeft, _
                           Components.TileType.Residential_Stage1High_Center, _
                           Components.TileType.Residential_Stage1High_CenterRight, _
                           Components.TileType.Residential_Stage1High_BottomLeft, _
                           Components.TileType.Residential_Stage1High_BottomCenter, _
                           Components.TileType.Residential_Stage1High_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 2 of the high level.
    ''' </summary>
    Private Sub PBoxR2High_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxR2High.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = {Components.TileType.Residential_Stage2High_TopLeft, _
                           Components.TileType.Residential_Stage2High_TopCenter, _
                           Components.TileType.Residential_Stage2High_TopRight, _
                           Components.TileType.Residential_Stage2High_CenterLeft, _
                           Components.TileType.Residential_Stage2High_Center, _
                           Components.TileType.Residential_Stage2High_CenterRight, _
                           Components.TileType.Residential_Stage2High_BottomLeft, _
                           Components.TileType.Residential_Stage2High_BottomCenter, _
                           Components.TileType.Residential_Stage2High_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 3 of the high level.
    ''' </summary>
    Private Sub PBoxR3High_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxR3High.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = {Components.TileType.Residential_Stage3High_TopLeft, _
                           Components.TileType.Residential_Stage3High_TopCenter, _
                           Components.TileType.Residential_Stage3High_TopRight, _
                           Components.TileType.Residential_Stage3High_CenterLeft, _
                           Components.TileType.Residential_Stage3High_Center, _
                           Components.TileType.Residential_Stage3High_CenterRight, _
                           Components.TileType.Residential_Stage3High_BottomLeft, _
                           Components.TileType.Residential_Stage3High_BottomCenter, _
                           Components.TileType.Residential_Stage3High_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 4 of the high level, the last staged pick.
    ''' </summary>
    Private Sub PBoxR4High_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxR4High.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = {Components.TileType.Residential_Stage4High_TopLeft, _
                           Components.TileType.Residential_Stage4High_TopCenter, _
                           Components.TileType.Residential_Stage4High_TopRight, _
                           Components.TileType.Residential_Stage4High_CenterLeft, _
                           Components.TileType.Residential_Stage4High_Center, _
                           Components.TileType.Residential_Stage4High_CenterRight, _
                           Components.TileType.Residential_Stage4High_BottomLeft, _
                           Components.TileType.Residential_Stage4High_BottomCenter, _
                           Components.TileType.Residential_Stage4High_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each of the last four handlers supplies one half of a split footprint: west or east for the
    ''' EW pair, north or south for the NS pair. A click stores only its own half, so the other half
    ''' takes a separate pick.
    ''' </summary>
    Private Sub PBoxRTopH_W_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxRTopH_W.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' Still nine entries in the same row-major order. The half is named only in the TileType,
        ' not in the array's shape, so by length alone this looks like any other 3x3 pick.
        Me.PaletteTiles = {Components.TileType.Residential_TopEW_WestHalf_TopLeft, _
                           Components.TileType.Residential_TopEW_WestHalf_TopCenter, _
                           Components.TileType.Residential_TopEW_WestHalf_TopRight, _
                           Components.TileType.Residential_TopEW_WestHalf_CenterLeft, _
                           Components.TileType.Residential_TopEW_WestHalf_Center, _
                           Components.TileType.Residential_TopEW_WestHalf_CenterRight, _
                           Components.TileType.Residential_TopEW_WestHalf_BottomLeft, _
                           Components.TileType.Residential_TopEW_WestHalf_BottomCenter, _
                           Components.TileType.Residential_TopEW_WestHalf_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Picks the east half of the EW pair, with the same layout as the west half.
    ''' </summary>
    Private Sub PBoxRTopH_E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxRTopH_E.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = {Components.TileType.Residential_TopEW_EastHalf_TopLeft, _
                           Components.TileType.Residential_TopEW_EastHalf_TopCenter, _
                           Components.TileType.Residential_TopEW_EastHalf_TopRight, _
                           Components.TileType.Residential_TopEW_EastHalf_CenterLeft, _
                           Components.TileType.Residential_TopEW_EastHalf_Center, _
                           Components.TileType.Residential_TopEW_EastHalf_CenterRight, _
                           Components.TileType.Residential_TopEW_EastHalf_BottomLeft, _
                           Components.TileType.Residential_TopEW_EastHalf_BottomCenter, _
                           Components.TileType.Residential_TopEW_EastHalf_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Picks the north half of the NS pair.
    ''' </summary>
    Private Sub PBoxRTopV_N_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxRTopV_N.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' Nine entries ordered exactly like the EW halves; only the prefix differs.
        Me.PaletteTiles = {Components.TileType.Residential_TopNS_NorthHalf_TopLeft, _
                           Components.TileType.Residential_TopNS_NorthHalf_TopCenter, _
                           Components.TileType.Residential_TopNS_NorthHalf_TopRight, _
                           Components.TileType.Residential_TopNS_NorthHalf_CenterLeft, _
                           Components.TileType.Residential_TopNS_NorthHalf_Center, _
                           Components.TileType.Residential_TopNS_NorthHalf_CenterRight, _
                           Components.TileType.Residential_TopNS_NorthHalf_BottomLeft, _
                           Components.TileType.Residential_TopNS_NorthHalf_BottomCenter, _
                           Components.TileType.Residential_TopNS_NorthHalf_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Picks the south half of the NS pair, the last handler in the form.
    ''' </summary>
    Private Sub PBoxRTopV_S_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxRTopV_S.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = {Components.TileType.Residential_TopNS_SouthHalf_TopLeft, _
                           Components.TileType.Residential_TopNS_SouthHalf_TopCenter, _
                           Components.TileType.Residential_TopNS_SouthHalf_TopRight, _
                           Components.TileType.Residential_TopNS_SouthHalf_CenterLeft, _
                           Components.TileType.Residential_TopNS_SouthHalf_Center, _
                           Components.TileType.Residential_TopNS_SouthHalf_CenterRight, _
                           Components.TileType.Residential_TopNS_SouthHalf_BottomLeft, _
                           Components.TileType.Residential_TopNS_SouthHalf_BottomCenter, _
                           Components.TileType.Residential_TopNS_SouthHalf_BottomRight}
        ' Closes the form like every other handler, leaving this half's nine values in
        ' PaletteTiles for the caller.
        Me.Close()
    End Sub

End Class
