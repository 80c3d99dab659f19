''' <summary>
''' Lets the user choose one commercial tile set from a grid of clickable pictures and returns the
''' choice as a block of nine tile types. The constructor records a screen position, and the Load
''' handler moves the window there. Each picture's Click handler plays a pick sound, fills
''' PaletteTiles and then closes the form. PaletteTiles is the only output and is written just
''' before Close, so it can be read after the window has gone. If the form is closed any other way,
''' no handler runs and PaletteTiles keeps its old value, which is Nothing for a fresh instance.
''' </summary>
Public Class FormPaletteCommercial
    ''' <summary>
    ''' Result of the pick: nine tile types covering a 3x3 block, in row-major order with the top
    ''' row first, so index = row * 3 + column. For example, BottomCenter is row 2, column 1, giving
    ''' 2 * 3 + 1 = 7, and Center is at 4. Every pick assigns a new array rather than filling the
    ''' old one in place, so an array already handed out is not changed by a later assignment.
    ''' </summary>
    Public PaletteTiles() As Components.TileType
    ''' <summary>
    ''' Screen position for the window's top-left corner. Only the Load handler reads it, so setting
    ''' it after the form has loaded does not move the window.
    ''' </summary>
    Public StartLoc As Point

    ''' <summary>
    ''' Saves the requested position to apply at Load time instead of moving the window here.
    ''' InitializeComponent must run first because it creates the picture boxes that the Handles
    ''' clauses below are bound to.
    ''' </summary>
    Public Sub New(ByVal loc As Point)
        InitializeComponent()
        StartLoc = loc
    End Sub

    ''' <summary>
    ''' Load runs before the form is first shown, so the window is placed at StartLoc before the
    ''' user sees it.
    ''' </summary>
    Private Sub FormPaletteCommercial_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Move to the desired starting point:
        Me.Location = StartLoc
    End Sub

    Private Sub PBoxCUndev_Click(sender As System.Object, e As System.EventArgs) Handles PBoxCUndev.Click
        ' Background mode returns at once, so the sound keeps playing while the handler sets the
        ' result and closes the form. A blocking mode would delay the close until the clip ended.
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' Undeveloped lot: the nine names are listed as the top row, then the middle row, then the
        ' bottom row, each row from left to right. This matches the index scheme described on
        ' PaletteTiles.
        PaletteTiles = {Components.TileType.Commercial_Undeveloped_TopLeft, Components.TileType.Commercial_Undeveloped_TopCenter, Components.TileType.Commercial_Undeveloped_TopRight, _
                        Components.TileType.Commercial_Undeveloped_CenterLeft, Components.TileType.Commercial_Undeveloped_Center, Components.TileType.Commercial_Undeveloped_CenterRight, _
                        Components.TileType.Commercial_Undeveloped_BottomLeft, Components.TileType.Commercial_Undeveloped_BottomCenter, Components.TileType.Commercial_Undeveloped_BottomRight}
        ' Close comes after the assignment so the result is in place when the window goes away.
        ' Swapping the two lines would let code that resumes on close read the old value.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 1, Low group. Every handler from here down to Stage 5 High repeats the same three
    ''' steps as the undeveloped one, and only the enum prefix changes. A new tile set needs a
    ''' picture box, a handler of this shape and nine names in this order.
    ''' </summary>
    Private Sub PBoxC1Low_Click(sender As System.Object, e As System.EventArgs) Handles PBoxC1Low.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' A misplaced name would still compile and still give nine entries, but that piece would
        ' sit at the wrong index. Each row of the literal ends with a Right entry as a check.
        PaletteTiles = {Components.TileType.Commercial_Stage1Low_TopLeft, Components.TileType.Commercial_Stage1Low_TopCenter, Components.TileType.Commercial_Stage1Low_TopRight, _
                        Components.TileType.Commercial_Stage1Low_CenterLeft, Components.TileType.Commercial_Stage1Low_Center, Components.TileType.Commercial_Stage1Low_CenterRight, _
                        Components.TileType.Commercial_Stage1Low_BottomLeft, Components.TileType.Commercial_Stage1Low_BottomCenter, Components.TileType.Commercial_Stage1Low_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 2, Low group. The array literal takes its type from its TileType elements and has
    ''' exactly nine items, indexes 0 through 8.
    ''' </summary>
    Private Sub PBoxC2Low_Click(sender As System.Object, e As System.EventArgs) Handles PBoxC2Low.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = {Components.TileType.Commercial_Stage2Low_TopLeft, Components.TileType.Commercial_Stage2Low_TopCenter, Components.TileType.Commercial_Stage2Low_TopRight, _
                        Components.TileType.Commercial_Stage2Low_CenterLeft, Components.TileType.Commercial_Stage2Low_Center, Components.TileType.Commercial_Stage2Low_CenterRight, _
                        Components.TileType.Commercial_Stage2Low_BottomLeft, Components.TileType.Commercial_Stage2Low_BottomCenter, Components.TileType.Commercial_Stage2Low_BottomRight}
        ' Because Close follows the assignment directly, one click per open window decides the
        ' result.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 3, Low group. This is the same sound, assign, close sequence, so behaviour depends
    ''' only on which enum names are listed.
    ''' </summary>
    Private Sub PBoxC3Low_Click(sender As System.Object, e As System.EventArgs) Handles PBoxC3Low.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = {Components.TileType.Commercial_Stage3Low_TopLeft, Components.TileType.Commercial_Stage3Low_TopCenter, Components.TileType.Commercial_Stage3Low_TopRight, _
                        Components.TileType.Commercial_Stage3Low_CenterLeft, Components.TileType.Commercial_Stage3Low_Center, Components.TileType.Commercial_Stage3Low_CenterRight, _
                        Components.TileType.Commercial_Stage3Low_BottomLeft, Components.TileType.Commercial_Stage3Low_BottomCenter, Components.TileType.Commercial_Stage3Low_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 4, Low group. The top row is indexes 0 to 2 (TopLeft, TopCenter, TopRight), and the
    ''' bottom row is 6 to 8.
    ''' </summary>
    Private Sub PBoxC4Low_Click(sender As System.Object, e As System.EventArgs) Handles PBoxC4Low.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = {Components.TileType.Commercial_Stage4Low_TopLeft, Components.TileType.Commercial_Stage4Low_TopCenter, Components.TileType.Commercial_Stage4Low_TopRight, _
                        Components.TileType.Commercial_Stage4Low_CenterLeft, Components.TileType.Commercial_Stage4Low_Center, Components.TileType.Commercial_Stage4Low_CenterRight, _
                        Components.TileType.Commercial_Stage4Low_BottomLeft, Components.TileType.Commercial_Stage4Low_BottomCenter, Components.TileType.Commercial_Stage4Low_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 5, Low group, and the last of the Low stages. The middle row is indexes 3 to 5, with
    ''' CenterLeft at 3 and CenterRight at 5.
    ''' </summary>
    Private Sub PBoxC5Low_Click(sender As System.Object, e As System.EventArgs) Handles PBoxC5Low.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = {Components.TileType.Commercial_Stage5Low_TopLeft, Components.TileType.Commercial_Stage5Low_TopCenter, Components.TileType.Commercial_Stage5Low_TopRight, _
                        Components.TileType.Commercial_Stage5Low_CenterLeft, Components.TileType.Commercial_Stage5Low_Center, Components.TileType.Commercial_Stage5Low_CenterRight, _
                        Components.TileType.Commercial_Stage5Low_BottomLeft, Components.TileType.Commercial_Stage5Low_BottomCenter, Components.TileType.Commercial_Stage5Low_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 1, Mid group. The Mid handlers follow the same stage order as the Low ones, 1 through
    ''' 5.
    ''' </summary>
    Private Sub PBoxC1Mid_Click(sender As System.Object, e As System.EventArgs) Handles PBoxC1Mid.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' All nine names share the Stage1Mid prefix. Mixing in a name from another stage would
        ' produce a block that combines two sets.
        PaletteTiles = {Components.TileType.Commercial_Stage1Mid_TopLeft, Components.TileType.Commercial_Stage1Mid_TopCenter, Components.TileType.Commercial_Stage1Mid_TopRight, _
                        Components.TileType.Commercial_Stage1Mid_CenterLeft, Components.TileType.Commercial_Stage1Mid_Center, Components.TileType.Commercial_Stage1Mid_CenterRight, _
                        Components.TileType.Commercial_Stage1Mid_BottomLeft, Components.TileType.Commercial_Stage1Mid_BottomCenter, Components.TileType.Commercial_Stage1Mid_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 2, Mid group. The continuation lines of this literal are indented differently, but the
    ''' element order is the same row-major layout.
    ''' </summary>
    Private Sub PBoxC2Mid_Click(sender As System.Object, e As System.EventArgs) Handles PBoxC2Mid.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = {Components.TileType.Commercial_Stage2Mid_TopLeft, Components.TileType.Commercial_Stage2Mid_TopCenter, Components.TileType.Commercial_Stage2Mid_TopRight, _
                Components.TileType.Commercial_Stage2Mid_CenterLeft, Components.TileType.Commercial_Stage2Mid_Center, Components.TileType.Commercial_Stage2Mid_CenterRight, _
                Components.TileType.Commercial_Stage2Mid_BottomLeft, Components.TileType.Commercial_Stage2Mid_BottomCenter, Components.TileType.Commercial_Stage2Mid_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 3, Mid group. The Center entry is fifth in the list, so it lands at index 4.
    ''' </summary>
    Private Sub PBoxC3Mid_Click(sender As System.Object, e As System.EventArgs) Handles PBoxC3Mid.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = {Components.TileType.Commercial_Stage3Mid_TopLeft, Components.TileType.Commercial_Stage3Mid_TopCenter, Components.TileType.Commercial_Stage3Mid_TopRight, _
        Components.TileType.Commercial_Stage3Mid_CenterLeft, Components.TileType.Commercial_Stage3Mid_Center, Components.TileType.Commercial_Stage3Mid_CenterRight, _
        Components.TileType.Commercial_Stage3Mid_BottomLeft, Components.TileType.Commercial_Stage3Mid_BottomCenter, Components.TileType.Commercial_Stage3Mid_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 4, Mid group. The sound is played before the assignment, but it runs in the
    ''' background, so the order of those two steps does not change the result.
    ''' </summary>
    Private Sub PBoxC4Mid_Click(sender As System.Object, e As System.EventArgs) Handles PBoxC4Mid.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = {Components.TileType.Commercial_Stage4Mid_TopLeft, Components.TileType.Commercial_Stage4Mid_TopCenter, Components.TileType.Commercial_Stage4Mid_TopRight, _
        Components.TileType.Commercial_Stage4Mid_CenterLeft, Components.TileType.Commercial_Stage4Mid_Center, Components.TileType.Commercial_Stage4Mid_CenterRight, _
        Components.TileType.Commercial_Stage4Mid_BottomLeft, Components.TileType.Commercial_Stage4Mid_BottomCenter, Components.TileType.Commercial_Stage4Mid_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 5, Mid group, and the last Mid stage. This handler differs from Stage 4 Mid only in
    ''' the prefix.
    ''' </summary>
    Private Sub PBoxC5Mid_Click(sender As System.Object, e As System.EventArgs) Handles PBoxC5Mid.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = {Components.TileType.Commercial_Stage5Mid_TopLeft, Components.TileType.Commercial_Stage5Mid_TopCenter, Components.TileType.Commercial_Stage5Mid_TopRight, _
                        Components.TileType.Commercial_Stage5Mid_CenterLeft, Components.TileType.Commercial_Stage5Mid_Center, Components.TileType.Commercial_Stage5Mid_CenterRight, _
                        Components.TileType.Commercial_Stage5Mid_BottomLeft, Components.TileType.Commercial_Stage5Mid_BottomCenter, Components.TileType.Commercial_Stage5Mid_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 1, Upper group, the third group of five stages.
    ''' </summary>
    Private Sub PBoxC1Upper_Click(sender As System.Object, e As System.EventArgs) Handles PBoxC1Upper.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' The nine Stage1Upper names follow the same row order. BottomLeft is the seventh entry,
        ' so it is at index 6.
        PaletteTiles = {Components.TileType.Commercial_Stage1Upper_TopLeft, Components.TileType.Commercial_Stage1Upper_TopCenter, Components.TileType.Commercial_Stage1Upper_TopRight, _
                        Components.TileType.Commercial_Stage1Upper_CenterLeft, Components.TileType.Commercial_Stage1Upper_Center, Components.TileType.Commercial_Stage1Upper_CenterRight, _
                        Components.TileType.Commercial_Stage1Upper_BottomLeft, Components.TileType.Commercial_Stage1Upper_BottomCenter, Components.TileType.Commercial_Stage1Upper_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 2, Upper group. PaletteTiles is replaced, not merged, so an earlier selection never
    ''' leaks into this one.
    ''' </summary>
    Private Sub PBoxC2Upper_Click(sender As System.Object, e As System.EventArgs) Handles PBoxC2Upper.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = {Components.TileType.Commercial_Stage2Upper_TopLeft, Components.TileType.Commercial_Stage2Upper_TopCenter, Components.TileType.Commercial_Stage2Upper_TopRight, _
                        Components.TileType.Commercial_Stage2Upper_CenterLeft, Components.TileType.Commercial_Stage2Upper_Center, Components.TileType.Commercial_Stage2Upper_CenterRight, _
                        Components.TileType.Commercial_Stage2Upper_BottomLeft, Components.TileType.Commercial_Stage2Upper_BottomCenter, Components.TileType.Commercial_Stage2Upper_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 3, Upper group. The same three-step pattern applies.
    ''' </summary>
    Private Sub PBoxC3Upper_Click(sender As System.Object, e As System.EventArgs) Handles PBoxC3Upper.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = {Components.TileType.Commercial_Stage3Upper_TopLeft, Components.TileType.Commercial_Stage3Upper_TopCenter, Components.TileType.Commercial_Stage3Upper_TopRight, _
                        Components.TileType.Commercial_Stage3Upper_CenterLeft, Components.TileType.Commercial_Stage3Upper_Center, Components.TileType.Commercial_Stage3Upper_CenterRight, _
                        Components.TileType.Commercial_Stage3Upper_BottomLeft, Components.TileType.Commercial_Stage3Upper_BottomCenter, Components.TileType.Commercial_Stage3Upper_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 4, Upper group. TopRight is third in the list, so it is at index 2, which is row 0,
    ''' column 2.
    ''' </summary>
    Private Sub PBoxC4Upper_Click(sender As System.Object, e As System.EventArgs) Handles PBoxC4Upper.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = {Components.TileType.Commercial_Stage4Upper_TopLeft, Components.TileType.Commercial_Stage4Upper_TopCenter, Components.TileType.Commercial_Stage4Upper_TopRight, _
                        Components.TileType.Commercial_Stage4Upper_CenterLeft, Components.TileType.Commercial_Stage4Upper_Center, Components.TileType.Commercial_Stage4Upper_CenterRight, _
                        Components.TileType.Commercial_Stage4Upper_BottomLeft, Components.TileType.Commercial_Stage4Upper_BottomCenter, Components.TileType.Commercial_Stage4Upper_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 5, Upper group, and the last Upper stage.
    ''' </summary>
    Private Sub PBoxC5Upper_Click(sender As System.Object, e As System.EventArgs) Handles PBoxC5Upper.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = {Components.TileType.Commercial_Stage5Upper_TopLeft, Components.TileType.Commercial_Stage5Upper_TopCenter, Components.TileType.Commercial_Stage5Upper_TopRight, _
                        Components.TileType.Commercial_Stage5Upper_CenterLeft, Components.TileType.Commercial_Stage5Upper_Center, Components.TileType.Commercial_Stage5Upper_CenterRight, _
                        Components.TileType.Commercial_Stage5Upper_BottomLeft, Components.TileType.Commercial_Stage5Upper_BottomCenter, Components.TileType.Commercial_Stage5Upper_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 1, High group, the fourth group of five stages.
    ''' </summary>
    Private Sub PBoxC1High_Click(sender As System.Object, e As System.EventArgs) Handles PBoxC1High.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' The Stage1High names are laid out like every other set. Index 8 is BottomRight, which is
        ' row 2, column 2: 2 * 3 + 2 = 8.
        PaletteTiles = {Components.TileType.Commercial_Stage1High_TopLeft, Components.TileType.Commercial_Stage1High_TopCenter, Components.TileType.Commercial_Stage1High_TopRight, _
                        Components.TileType.Commercial_Stage1High_CenterLeft, Components.TileType.Commercial_Stage1High_Center, Components.TileType.Commercial_Stage1High_CenterRight, _
                        Components.TileType.Commercial_Stage1High_BottomLeft, Components.TileType.Commercial_Stage1High_BottomCenter, Components.TileType.Commercial_Stage1High_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 2, High group. Only the prefix differs from Stage 1 High.
    ''' </summary>
    Private Sub PBoxC2High_Click(sender As System.Object, e As System.EventArgs) Handles PBoxC2High.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = {Components.TileType.Commercial_Stage2High_TopLeft, Components.TileType.Commercial_Stage2High_TopCenter, Components.TileType.Commercial_Stage2High_TopRight, _
                        Components.TileType.Commercial_Stage2High_CenterLeft, Components.TileType.Commercial_Stage2High_Center, Components.TileType.Commercial_Stage2High_CenterRight, _
                        Components.TileType.Commercial_Stage2High_BottomLeft, Components.TileType.Commercial_Stage2High_BottomCenter, Components.TileType.Commercial_Stage2High_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 3, High group. The result is set once and the form closes immediately.
    ''' </summary>
    Private Sub PBoxC3High_Click(sender As System.Object, e As System.EventArgs) Handles PBoxC3High.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = {Components.TileType.Commercial_Stage3High_TopLeft, Components.TileType.Commercial_Stage3High_TopCenter, Components.TileType.Commercial_Stage3High_TopRight, _
                        Components.TileType.Commercial_Stage3High_CenterLeft, Components.TileType.Commercial_Stage3High_Center, Components.TileType.Commercial_Stage3High_CenterRight, _
                        Components.TileType.Commercial_Stage3High_BottomLeft, Components.TileType.Commercial_Stage3High_BottomCenter, Components.TileType.Commercial_Stage3High_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 4, High group. Its array has the same nine positions in the same order.
    ''' </summary>
    Private Sub PBoxC4High_Click(sender As System.Object, e As System.EventArgs) Handles PBoxC4High.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = {Components.TileType.Commercial_Stage4High_TopLeft, Components.TileType.Commercial_Stage4High_TopCenter, Components.TileType.Commercial_Stage4High_TopRight, _
                        Components.TileType.Commercial_Stage4High_CenterLeft, Components.TileType.Commercial_Stage4High_Center, Components.TileType.Commercial_Stage4High_CenterRight, _
                        Components.TileType.Commercial_Stage4High_BottomLeft, Components.TileType.Commercial_Stage4High_BottomCenter, Components.TileType.Commercial_Stage4High_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stage 5, High group, the last of the staged sets.
    ''' </summary>
    Private Sub PBoxC5High_Click(sender As System.Object, e As System.EventArgs) Handles PBoxC5High.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = {Components.TileType.Commercial_Stage5High_TopLeft, Components.TileType.Commercial_Stage5High_TopCenter, Components.TileType.Commercial_Stage5High_TopRight, _
                        Components.TileType.Commercial_Stage5High_CenterLeft, Components.TileType.Commercial_Stage5High_Center, Components.TileType.Commercial_Stage5High_CenterRight, _
                        Components.TileType.Commercial_Stage5High_BottomLeft, Components.TileType.Commercial_Stage5High_BottomCenter, Components.TileType.Commercial_Stage5High_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' The next four handlers return halves of larger pieces: the West and East halves of an
    ''' east-west top, and the North and South halves of a north-south top. Each half is its own
    ''' nine-tile block, and one click returns only one half, never both.
    ''' </summary>
    Private Sub PBoxCTopH_W_Click(sender As System.Object, e As System.EventArgs) Handles PBoxCTopH_W.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = {Components.TileType.Commercial_TopEW_WestHalf_TopLeft, Components.TileType.Commercial_TopEW_WestHalf_TopCenter, Components.TileType.Commercial_TopEW_WestHalf_TopRight, _
                        Components.TileType.Commercial_TopEW_WestHalf_CenterLeft, Components.TileType.Commercial_TopEW_WestHalf_Center, Components.TileType.Commercial_TopEW_WestHalf_CenterRight, _
                        Components.TileType.Commercial_TopEW_WestHalf_BottomLeft, Components.TileType.Commercial_TopEW_WestHalf_BottomCenter, Components.TileType.Commercial_TopEW_WestHalf_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' East half of the east-west top. It pairs with the West half above, and the only difference
    ''' is the EastHalf prefix on all nine names.
    ''' </summary>
    Private Sub PBoxCTopH_E_Click(sender As System.Object, e As System.EventArgs) Handles PBoxCTopH_E.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = {Components.TileType.Commercial_TopEW_EastHalf_TopLeft, Components.TileType.Commercial_TopEW_EastHalf_TopCenter, Components.TileType.Commercial_TopEW_EastHalf_TopRight, _
                        Components.TileType.Commercial_TopEW_EastHalf_CenterLeft, Components.TileType.Commercial_TopEW_EastHalf_Center, Components.TileType.Commercial_TopEW_EastHalf_CenterRight, _
                        Components.TileType.Commercial_TopEW_EastHalf_BottomLeft, Components.TileType.Commercial_TopEW_EastHalf_BottomCenter, Components.TileType.Commercial_TopEW_EastHalf_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' North half of the north-south top. Its nine names use the NorthHalf prefix in row-major
    ''' order.
    ''' </summary>
    Private Sub PBoxCTopV_N_Click(sender As System.Object, e As System.EventArgs) Handles PBoxCTopV_N.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = {Components.TileType.Commercial_TopNS_NorthHalf_TopLeft, Components.TileType.Commercial_TopNS_NorthHalf_TopCenter, Components.TileType.Commercial_TopNS_NorthHalf_TopRight, _
                        Components.TileType.Commercial_TopNS_NorthHalf_CenterLeft, Components.TileType.Commercial_TopNS_NorthHalf_Center, Components.TileType.Commercial_TopNS_NorthHalf_CenterRight, _
                        Components.TileType.Commercial_TopNS_NorthHalf_BottomLeft, Components.TileType.Commercial_TopNS_NorthHalf_BottomCenter, Components.TileType.Commercial_TopNS_NorthHalf_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' South half of the north-south top, and the last choice on the palette. Like every handler,
    ''' it leaves StartLoc unchanged and touches only PaletteTiles before closing.
    ''' </summary>
    Private Sub PBoxCTopV_S_Click(sender As System.Object, e As System.EventArgs) Handles PBoxCTopV_S.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = {Components.TileType.Commercial_TopNS_SouthHalf_TopLeft, Components.TileType.Commercial_TopNS_SouthHalf_TopCenter, Components.TileType.Commercial_TopNS_SouthHalf_TopRight, _
                        Components.TileType.Commercial_TopNS_SouthHalf_CenterLeft, Components.TileType.Commercial_TopNS_SouthHalf_Center, Components.TileType.Commercial_TopNS_SouthHalf_CenterRight, _
                        Components.TileType.Commercial_TopNS_SouthHalf_BottomLeft, Components.TileType.Commercial_TopNS_SouthHalf_BottomCenter, Components.TileType.Commercial_TopNS_SouthHalf_BottomRight}
        Me.Close()
    End Sub
End Class
