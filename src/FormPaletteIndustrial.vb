''' <summary>
''' A picker window for industrial tile sets. Clicking any of the nine pictures (undeveloped, stages
''' 1 to 4 low, or stages 1 to 4 high) plays a pick sound. It then fills PaletteTiles with that
''' set's nine tile types in a fixed 3x3 order and closes the window. The caller passes a screen
''' position to the constructor and, once the form has closed, reads PaletteTiles to learn what was
''' chosen. If the form closes without a picture being clicked, PaletteTiles is never assigned and
''' stays Nothing, so the caller must treat Nothing as "no choice".
''' </summary>
Public Class FormPaletteIndustrial
    ''' <summary>
    ''' Stays Nothing until a picture is clicked; each click replaces it with a new nine-element
    ''' array. Order is row by row, so an element's index is row*3 + column: TopLeft is 0, Center is
    ''' 1*3+1 = 4, and BottomCenter is 2*3+1 = 7. Code reading this array relies on that order to
    ''' place each tile in its cell of the 3x3 block.
    ''' </summary>
    Public PaletteTiles() As Components.TileType
    ''' <summary>
    ''' Holds the constructor's position until Load, where it becomes the form's Location.
    ''' </summary>
    Public StartLoc As Point

    ''' <summary>
    ''' The loc argument is where the window should appear on screen. InitializeComponent must run
    ''' first so the designer-created picture boxes exist before any click handler can fire.
    ''' </summary>
    Public Sub New(ByVal loc As Point)
        InitializeComponent()
        ' Only stored here; it is applied in the Load handler.
        StartLoc = loc
    End Sub

    ''' <summary>
    ''' Runs once when the form is first shown.
    ''' </summary>
    Private Sub FormPaletteIndustrial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Moves the window to the point given at construction, overriding whatever position it had
        ' before this handler ran.
        Me.Location = StartLoc
    End Sub

    ''' <summary>
    ''' Undeveloped set. This handler and the eight below share one pattern and differ only in the
    ''' enum prefix, so a new set is added by copying one and keeping the same nine-position order.
    ''' </summary>
    Private Sub PBoxIUndev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxIUndev.Click
        ' Background mode returns at once, so the sound keeps playing while the form closes rather
        ' than delaying the close.
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        ' Nine values, three per row from top to bottom and left to right within each row,
        ' matching the index rule noted on PaletteTiles.
        PaletteTiles = New Components.TileType() {Components.TileType.Industrial_Undeveloped_TopLeft, _
                                                  Components.TileType.Industrial_Undeveloped_TopCenter, _
                                                  Components.TileType.Industrial_Undeveloped_TopRight, _
                                                  Components.TileType.Industrial_Undeveloped_CenterLeft, _
                                                  Components.TileType.Industrial_Undeveloped_Center, _
                                                  Components.TileType.Industrial_Undeveloped_CenterRight, _
                                                  Components.TileType.Industrial_Undeveloped_BottomLeft, _
                                                  Components.TileType.Industrial_Undeveloped_BottomCenter, _
                                                  Components.TileType.Industrial_Undeveloped_BottomRight}
        ' The array is assigned before closing so that it is already set by the time the caller
        ' resumes after the form closes.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 1, low variant.
    ''' </summary>
    Private Sub PBoxI1Low_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxI1Low.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        ' Same nine-position order as the undeveloped set: index 0 is TopLeft, 4 is Center, 8 is
        ' BottomRight.
        PaletteTiles = New Components.TileType() {Components.TileType.Industrial_Stage1Low_TopLeft, _
                                                  Components.TileType.Industrial_Stage1Low_TopCenter, _
                                                  Components.TileType.Industrial_Stage1Low_TopRight, _
                                                  Components.TileType.Industrial_Stage1Low_CenterLeft, _
                                                  Components.TileType.Industrial_Stage1Low_Center, _
                                                  Components.TileType.Industrial_Stage1Low_CenterRight, _
                                                  Components.TileType.Industrial_Stage1Low_BottomLeft, _
                                                  Components.TileType.Industrial_Stage1Low_BottomCenter, _
                                                  Components.TileType.Industrial_Stage1Low_BottomRight}
        ' Closing ends the picker after a single choice, so a second click cannot replace the
        ' result later.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 2, low variant.
    ''' </summary>
    Private Sub PBoxI2Low_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxI2Low.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        ' Same 3x3 row-major layout, using the Stage2Low values.
        PaletteTiles = New Components.TileType() {Components.TileType.Industrial_Stage2Low_TopLeft, _
                                                  Components.TileType.Industrial_Stage2Low_TopCenter, _
                                                  Components.TileType.Industrial_Stage2Low_TopRight, _
                                                  Components.TileType.Industrial_Stage2Low_CenterLeft, _
                                                  Components.TileType.Industrial_Stage2Low_Center, _
                                                  Components.TileType.Industrial_Stage2Low_CenterRight, _
                                                  Components.TileType.Industrial_Stage2Low_BottomLeft, _
                                                  Components.TileType.Industrial_Stage2Low_BottomCenter, _
                                                  Components.TileType.Industrial_Stage2Low_BottomRight}
        ' Returns control with the Stage2Low set stored in PaletteTiles.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 3, low variant.
    ''' </summary>
    Private Sub PBoxI3Low_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxI3Low.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        ' Same 3x3 row-major layout, using the Stage3Low values.
        PaletteTiles = New Components.TileType() {Components.TileType.Industrial_Stage3Low_TopLeft, _
                                                  Components.TileType.Industrial_Stage3Low_TopCenter, _
                                                  Components.TileType.Industrial_Stage3Low_TopRight, _
                                                  Components.TileType.Industrial_Stage3Low_CenterLeft, _
                                                  Components.TileType.Industrial_Stage3Low_Center, _
                                                  Components.TileType.Industrial_Stage3Low_CenterRight, _
                                                  Components.TileType.Industrial_Stage3Low_BottomLeft, _
                                                  Components.TileType.Industrial_Stage3Low_BottomCenter, _
                                                  Components.TileType.Industrial_Stage3Low_BottomRight}
        ' Returns control with the Stage3Low set stored in PaletteTiles.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 4, low variant.
    ''' </summary>
    Private Sub PBoxI4Low_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxI4Low.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        ' Same 3x3 row-major layout, using the Stage4Low values.
        PaletteTiles = New Components.TileType() {Components.TileType.Industrial_Stage4Low_TopLeft, _
                                                  Components.TileType.Industrial_Stage4Low_TopCenter, _
                                                  Components.TileType.Industrial_Stage4Low_TopRight, _
                                                  Components.TileType.Industrial_Stage4Low_CenterLeft, _
                                                  Components.TileType.Industrial_Stage4Low_Center, _
                                                  Components.TileType.Industrial_Stage4Low_CenterRight, _
                                                  Components.TileType.Industrial_Stage4Low_BottomLeft, _
                                                  Components.TileType.Industrial_Stage4Low_BottomCenter, _
                                                  Components.TileType.Industrial_Stage4Low_BottomRight}
        ' Returns control with the Stage4Low set stored in PaletteTiles.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 1, high variant, which has its own enum values separate from the low ones.
    ''' </summary>
    Private Sub PBoxI1High_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxI1High.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        ' Same nine-position order as every other set, so callers need no special case for high
        ' sets.
        PaletteTiles = New Components.TileType() {Components.TileType.Industrial_Stage1High_TopLeft, _
                                                  Components.TileType.Industrial_Stage1High_TopCenter, _
                                                  Components.TileType.Industrial_Stage1High_TopRight, _
                                                  Components.TileType.Industrial_Stage1High_CenterLeft, _
                                                  Components.TileType.Industrial_Stage1High_Center, _
                                                  Components.TileType.Industrial_Stage1High_CenterRight, _
                                                  Components.TileType.Industrial_Stage1High_BottomLeft, _
                                                  Components.TileType.Industrial_Stage1High_BottomCenter, _
                                                  Components.TileType.Industrial_Stage1High_BottomRight}
        ' Returns control with the Stage1High set stored in PaletteTiles.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 2, high variant.
    ''' </summary>
    Private Sub PBoxI2High_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxI2High.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        ' Same 3x3 row-major layout, using the Stage2High values.
        PaletteTiles = New Components.TileType() {Components.TileType.Industrial_Stage2High_TopLeft, _
                                                  Components.TileType.Industrial_Stage2High_TopCenter, _
                                                  Components.TileType.Industrial_Stage2High_TopRight, _
                                                  Components.TileType.Industrial_Stage2High_CenterLeft, _
                                                  Components.TileType.Industrial_Stage2High_Center, _
                                                  Components.TileType.Industrial_Stage2High_CenterRight, _
                                                  Components.TileType.Industrial_Stage2High_BottomLeft, _
                                                  Components.TileType.Industrial_Stage2High_BottomCenter, _
                                                  Components.TileType.Industrial_Stage2High_BottomRight}
        ' Returns control with the Stage2High set stored in PaletteTiles.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 3, high variant.
    ''' </summary>
    Private Sub PBoxI3High_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxI3High.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        ' Same 3x3 row-major layout, using the Stage3High values.
        PaletteTiles = New Components.TileType() {Components.TileType.Industrial_Stage3High_TopLeft, _
                                                  Components.TileType.Industrial_Stage3High_TopCenter, _
                                                  Components.TileType.Industrial_Stage3High_TopRight, _
                                                  Components.TileType.Industrial_Stage3High_CenterLeft, _
                                                  Components.TileType.Industrial_Stage3High_Center, _
                                                  Components.TileType.Industrial_Stage3High_CenterRight, _
                                                  Components.TileType.Industrial_Stage3High_BottomLeft, _
                                                  Components.TileType.Industrial_Stage3High_BottomCenter, _
                                                  Components.TileType.Industrial_Stage3High_BottomRight}
        ' Returns control with the Stage3High set stored in PaletteTiles.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 4, high variant, the last of the nine pictures this form handles.
    ''' </summary>
    Private Sub PBoxI4High_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxI4High.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        ' Same 3x3 row-major layout, using the Stage4High values; BottomRight lands at index 2*3+2
        ' = 8, the last element.
        PaletteTiles = New Components.TileType() {Components.TileType.Industrial_Stage4High_TopLeft, _
                                                  Components.TileType.Industrial_Stage4High_TopCenter, _
                                                  Components.TileType.Industrial_Stage4High_TopRight, _
                                                  Components.TileType.Industrial_Stage4High_CenterLeft, _
                                                  Components.TileType.Industrial_Stage4High_Center, _
                                                  Components.TileType.Industrial_Stage4High_CenterRight, _
                                                  Components.TileType.Industrial_Stage4High_BottomLeft, _
                                                  Components.TileType.Industrial_Stage4High_BottomCenter, _
                                                  Components.TileType.Industrial_Stage4High_BottomRight}
        ' Returns control with the Stage4High set stored in PaletteTiles.
        Me.Close()
    End Sub

End Class
