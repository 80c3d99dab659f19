' Shows a palette of road, rail, power-line and drawbridge pieces at a caller-chosen screen
' position and returns the user's pick through a public array. The constructor stores the
' position, the Load handler applies it, and every picture-box click handler then plays a pick
' sound, writes the chosen tile types into PaletteTiles and closes the form. A caller that reads
' PaletteTiles after the form closes gets one tile for ordinary pieces and four for drawbridge
' halves. If the form is closed without any click, PaletteTiles is never assigned and stays
' Nothing.
Imports SCURK.Components

Public Class FormPaletteInfrastructure
    ''' <summary>
    ''' The selection result, left as Nothing until a click handler runs. Each handler replaces it
    ''' with a fresh array rather than editing it, so a reference taken earlier is never changed by
    ''' a later click. Straight, corner, tee and crossing pieces give a length of 1; the drawbridge
    ''' handlers give a length of 4.
    ''' </summary>
    Public PaletteTiles() As TileType

    ''' <summary>
    ''' Screen position for the form's top-left corner. It is read only in the Load handler, so a
    ''' caller can still change it after construction, as long as the form has not been shown yet.
    ''' </summary>
    Public StartLoc As Point

    ''' <summary>
    ''' InitializeComponent runs first so the designer-created picture boxes exist and their Handles
    ''' clauses are wired before anything else touches the form. The location is only stored here
    ''' and is applied later, on Load.
    ''' </summary>
    Public Sub New(ByVal loc As Point)
        InitializeComponent()
        StartLoc = loc
    End Sub

    Private Sub FormPaletteInfrastructure_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form is placed when it loads rather than in the constructor, so StartLoc's value at
        ' the moment the form is shown is the one used.
        Me.Location = Me.StartLoc
    End Sub

    ''' <summary>
    ''' The road handlers map picture-box suffixes to tile names. TL, TR, BR and BL give the NW, NE,
    ''' SE and SW corners; T, R, B and L give the tees facing N, E, S and W; X gives the 4-way
    ''' cross; H and V give the EW and NS lines.
    ''' </summary>
    Private Sub PBoxRoadTL_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRoadTL.Click
        ' Background mode starts the sound and returns at once, so the assignment and Close below
        ' run without waiting for playback. Every handler in this form opens with this same call.
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' A single tile is still wrapped in an array so the caller can handle every choice the
        ' same way as the multi-tile drawbridge choices.
        Me.PaletteTiles = { TileType.Road_CornerNW }
        ' Close comes after the assignment, so the selection is already stored when the form
        ' closes and any code that runs on closing sees it.
        Me.Close()
    End Sub

    Private Sub PBoxRoadTR_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRoadTR.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Road_CornerNE }
        Me.Close()
    End Sub

    Private Sub PBoxRoadBR_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRoadBR.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Road_CornerSE }
        Me.Close()
    End Sub

    Private Sub PBoxRoadBL_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRoadBL.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Road_CornerSW }
        Me.Close()
    End Sub

    Private Sub PBoxRoadT_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRoadT.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' Tee pieces are named for the direction of the stem's top-side picture: T gives TeeN, R
        ' gives TeeE, B gives TeeS and L gives TeeW.
        Me.PaletteTiles = { TileType.Road_TeeN }
        Me.Close()
    End Sub

    Private Sub PBoxRoadR_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRoadR.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Road_TeeE }
        Me.Close()
    End Sub

    Private Sub PBoxRoadB_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRoadB.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Road_TeeS }
        Me.Close()
    End Sub

    Private Sub PBoxRoadL_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRoadL.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Road_TeeW }
        Me.Close()
    End Sub

    Private Sub PBoxRoadX_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRoadX.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' X is the only road picture box that yields a crossing open on all four sides.
        Me.PaletteTiles = { TileType.Road_4WayCross }
        Me.Close()
    End Sub

    Private Sub PBoxRoadH_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRoadH.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Road_LineEW }
        Me.Close()
    End Sub

    Private Sub PBoxRoadV_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRoadV.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Road_LineNS }
        Me.Close()
    End Sub

    ''' <summary>
    ''' The _PL picture boxes give straight road tiles combined with a power line running along the
    ''' same axis. H maps to EW and V maps to NS.
    ''' </summary>
    Private Sub PBoxRoadH_PL_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRoadH_PL.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Road_LineEW_PowerLine }
        Me.Close()
    End Sub

    Private Sub PBoxRoadV_PL_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRoadV_PL.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Road_LineNS_PowerLine }
        Me.Close()
    End Sub

    ''' <summary>
    ''' The _W picture boxes give straight road tiles combined with water, again with H mapped to EW
    ''' and V mapped to NS.
    ''' </summary>
    Private Sub PBoxRoadH_W_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRoadH_W.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Road_LineEW_Water }
        Me.Close()
    End Sub

    Private Sub PBoxRoadV_W_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRoadV_W.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Road_LineNS_Water }
        Me.Close()
    End Sub

    ''' <summary>
    ''' The rail handlers follow the same suffix-to-tile mapping as the road handlers above, so TL
    ''' gives Rail_CornerNW, T gives Rail_TeeN, and so on.
    ''' </summary>
    Private Sub PBoxRailTL_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRailTL.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Rail_CornerNW }
        Me.Close()
    End Sub

    Private Sub PBoxRailTR_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRailTR.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Rail_CornerNE }
        Me.Close()
    End Sub

    Private Sub PBoxRailBR_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRailBR.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Rail_CornerSE }
        Me.Close()
    End Sub

    Private Sub PBoxRailBL_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRailBL.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Rail_CornerSW }
        Me.Close()
    End Sub

    Private Sub PBoxRailT_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRailT.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Rail_TeeN }
        Me.Close()
    End Sub

    Private Sub PBoxRailR_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRailR.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Rail_TeeE }
        Me.Close()
    End Sub

    Private Sub PBoxRailB_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRailB.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Rail_TeeS }
        Me.Close()
    End Sub

    Private Sub PBoxRailL_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRailL.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Rail_TeeW }
        Me.Close()
    End Sub

    Private Sub PBoxRailX_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRailX.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Rail_4WayCross }
        Me.Close()
    End Sub

    Private Sub PBoxRailH_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRailH.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Rail_LineEW }
        Me.Close()
    End Sub

    Private Sub PBoxRailV_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRailV.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Rail_LineNS }
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rail is the only group here with a road-combination variant. The _Rd suffix maps H to
    ''' Rail_LineEW_Road and V to Rail_LineNS_Road.
    ''' </summary>
    Private Sub PBoxRailH_Rd_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRailH_Rd.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Rail_LineEW_Road }
        Me.Close()
    End Sub

    Private Sub PBoxRailV_Rd_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRailV_Rd.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Rail_LineNS_Road }
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rail-with-power-line variants follow the same H to EW, V to NS mapping as the road versions.
    ''' </summary>
    Private Sub PBoxRailH_PL_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRailH_PL.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Rail_LineEW_PowerLine }
        Me.Close()
    End Sub

    Private Sub PBoxRailV_PL_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRailV_PL.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Rail_LineNS_PowerLine }
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rail-with-water variants, with H mapped to EW and V mapped to NS.
    ''' </summary>
    Private Sub PBoxRailH_W_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRailH_W.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Rail_LineEW_Water }
        Me.Close()
    End Sub

    Private Sub PBoxRailV_W_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRailV_W.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Rail_LineNS_Water }
        Me.Close()
    End Sub

    ''' <summary>
    ''' The power-line handlers repeat the corner, tee, cross and line mapping. This group has water
    ''' variants but no road or rail combinations.
    ''' </summary>
    Private Sub PBoxPLineTL_Click(sender As System.Object, e As System.EventArgs) Handles PBoxPLineTL.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.PowerLine_CornerNW }
        Me.Close()
    End Sub

    Private Sub PBoxPLineTR_Click(sender As System.Object, e As System.EventArgs) Handles PBoxPLineTR.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.PowerLine_CornerNE }
        Me.Close()
    End Sub

    Private Sub PBoxPLineBR_Click(sender As System.Object, e As System.EventArgs) Handles PBoxPLineBR.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.PowerLine_CornerSE }
        Me.Close()
    End Sub

    Private Sub PBoxPLineBL_Click(sender As System.Object, e As System.EventArgs) Handles PBoxPLineBL.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.PowerLine_CornerSW }
        Me.Close()
    End Sub

    Private Sub PBoxPLineT_Click(sender As System.Object, e As System.EventArgs) Handles PBoxPLineT.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.PowerLine_TeeN }
        Me.Close()
    End Sub

    Private Sub PBoxPLineR_Click(sender As System.Object, e As System.EventArgs) Handles PBoxPLineR.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.PowerLine_TeeE }
        Me.Close()
    End Sub

    Private Sub PBoxPLineB_Click(sender As System.Object, e As System.EventArgs) Handles PBoxPLineB.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.PowerLine_TeeS }
        Me.Close()
    End Sub

    Private Sub PBoxPLineL_Click(sender As System.Object, e As System.EventArgs) Handles PBoxPLineL.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.PowerLine_TeeW }
        Me.Close()
    End Sub

    Private Sub PBoxPLineX_Click(sender As System.Object, e As System.EventArgs) Handles PBoxPLineX.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.PowerLine_4WayCross }
        Me.Close()
    End Sub

    Private Sub PBoxPLineH_Click(sender As System.Object, e As System.EventArgs) Handles PBoxPLineH.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.PowerLine_LineEW }
        Me.Close()
    End Sub

    Private Sub PBoxPLineV_Click(sender As System.Object, e As System.EventArgs) Handles PBoxPLineV.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.PowerLine_LineNS }
        Me.Close()
    End Sub

    ''' <summary>
    ''' The power-line water variants are the last single-tile choices. The handlers below return
    ''' four tiles each.
    ''' </summary>
    Private Sub PBoxPLineH_W_Click(sender As System.Object, e As System.EventArgs) Handles PBoxPLineH_W.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.PowerLine_LineEW_Water }
        Me.Close()
    End Sub

    Private Sub PBoxPLineV_W_Click(sender As System.Object, e As System.EventArgs) Handles PBoxPLineV_W.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.PowerLine_LineNS_Water }
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each drawbridge choice returns four tiles. By the tile names, the element order is top-left,
    ''' top-right, bottom-left, bottom-right of a 2x2 block. For the left half of an east-west
    ''' bridge, indices 0 and 2 hold the TopLeft and BottomLeft pieces, while indices 1 and 3 hold
    ''' Road_DrawbridgeClear_A.
    ''' </summary>
    Private Sub PBoxRdBrdgH_L_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRdBrdgH_L.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' Road_DrawbridgeClear_A fills every slot of the 2x2 block that the chosen half does not
        ' occupy, so the array length stays 4 in every drawbridge case.
        Me.PaletteTiles = { TileType.Road_DrawbridgeEW_TopLeft, TileType.Road_DrawbridgeClear_A, TileType.Road_DrawbridgeEW_BottomLeft, TileType.Road_DrawbridgeClear_A }
        Me.Close()
    End Sub

    ''' <summary>
    ''' This is the mirror of the left half. Indices 1 and 3 hold the TopRight and BottomRight
    ''' pieces, and indices 0 and 2 are Clear_A.
    ''' </summary>
    Private Sub PBoxRdBrdgH_R_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRdBrdgH_R.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Road_DrawbridgeClear_A, TileType.Road_DrawbridgeEW_TopRight, TileType.Road_DrawbridgeClear_A, TileType.Road_DrawbridgeEW_BottomRight }
        Me.Close()
    End Sub

    ''' <summary>
    ''' For the north-south bridge the split is by rows instead of columns. The top half puts its
    ''' pieces at indices 0 and 1 and puts Clear_A at indices 2 and 3.
    ''' </summary>
    Private Sub PBoxRdBrdgV_T_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRdBrdgV_T.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Road_DrawbridgeNS_TopLeft, TileType.Road_DrawbridgeNS_TopRight, TileType.Road_DrawbridgeClear_A, TileType.Road_DrawbridgeClear_A }
        Me.Close()
    End Sub

    ''' <summary>
    ''' The bottom half of the north-south bridge puts Clear_A at indices 0 and 1 and the BottomLeft
    ''' and BottomRight pieces at indices 2 and 3, matching the top-left, top-right, bottom-left,
    ''' bottom-right order used by the other drawbridge handlers.
    ''' </summary>
    Private Sub PBoxRdBrdgV_B_Click(sender As System.Object, e As System.EventArgs) Handles PBoxRdBrdgV_B.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Me.PaletteTiles = { TileType.Road_DrawbridgeClear_A, TileType.Road_DrawbridgeClear_A, TileType.Road_DrawbridgeNS_BottomLeft, TileType.Road_DrawbridgeNS_BottomRight }
        Me.Close()
    End Sub
End Class
