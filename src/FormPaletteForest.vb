''' <summary>
''' Presents a pick-one palette of forest tiles, laid out as two sets (A and B) of nine choices
''' each. The constructor stores a screen position, and the Load handler applies it to the window.
''' Clicking any picture box plays the pick sound, stores one matching tile type in PaletteTiles and
''' closes the form, so the selection leaves through that public field. If the form is closed
''' without a click, PaletteTiles is never assigned and stays Nothing, so callers must check it
''' before reading element zero.
''' </summary>
Public Class FormPaletteForest

    ''' <summary>
    ''' Holds the result of the pick. Each handler replaces it with a new single-element array
    ''' rather than appending to it, so even though it is typed as an array, every selection made
    ''' here holds exactly one tile.
    ''' </summary>
    Public PaletteTiles() As Components.TileType
    ''' <summary>
    ''' Screen coordinates where the palette window should appear; captured at construction and read
    ''' only by the Load handler.
    ''' </summary>
    Public StartLoc As Point

    ''' <summary>
    ''' InitializeComponent must run first so the picture boxes exist and their Handles clauses are
    ''' wired before any click can arrive.
    ''' </summary>
    Public Sub New(ByVal loc As Point)
        InitializeComponent()
        StartLoc = loc
    End Sub

#Region " Event Handlers "

    ''' <summary>
    ''' Fires once, before the form is first displayed.
    ''' </summary>
    Private Sub FormPaletteForest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Applying the stored point here places the window where the caller asked. For example,
        ' New FormPaletteForest(New Point(200, 150)) opens with its top-left corner at 200,150.
        Location = StartLoc
    End Sub
#End Region


#Region " Palette Picking "

    '************************************************************************************************************************
    'Sets of column A forest
    '************************************************************************************************************************

    Private Sub PBoxForestATL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxForestATL.Click
        ' Background mode returns immediately, so the sound keeps playing while the form closes
        ' instead of delaying the close.
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' The top-left box maps to the north-west edge tile of set A. The other handlers follow
        ' the same scheme: TR to NE, BR to SE, BL to SW, T to N, R to E, B to S, L to W, and X to
        ' the tile with no edge.
        PaletteTiles = New Components.TileType() {SCURK.Components.TileType.Forest_EdgeNW_A}
        ' The sound and the assignment come before Close, so PaletteTiles already holds the choice
        ' by the time the form closes.
        Me.Close()
    End Sub

    Private Sub PBoxForestATR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxForestATR.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {SCURK.Components.TileType.Forest_EdgeNE_A}
        Me.Close()
    End Sub

    Private Sub PBoxForestABR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxForestABR.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {SCURK.Components.TileType.Forest_EdgeSE_A}
        Me.Close()
    End Sub

    Private Sub PBoxForestABL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxForestABL.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {SCURK.Components.TileType.Forest_EdgeSW_A}
        Me.Close()
    End Sub

    Private Sub PBoxForestAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxForestAT.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {SCURK.Components.TileType.Forest_EdgeN_A}
        Me.Close()
    End Sub

    Private Sub PBoxForestAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxForestAR.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {SCURK.Components.TileType.Forest_EdgeE_A}
        Me.Close()
    End Sub

    Private Sub PBoxForestAB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxForestAB.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {SCURK.Components.TileType.Forest_EdgeS_A}
        Me.Close()
    End Sub

    Private Sub PBoxForestAL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxForestAL.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {SCURK.Components.TileType.Forest_EdgeW_A}
        Me.Close()
    End Sub

    Private Sub PBoxForestAX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxForestAX.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' X is the centre piece of set A, a forest tile with no edge on any side.
        PaletteTiles = New Components.TileType() {SCURK.Components.TileType.Forest_NoEdge_A}
        Me.Close()
    End Sub

    '************************************************************************************************************************
    'End A Forest
    '************************************************************************************************************************


    '************************************************************************************************************************
    'Sets of column B forest
    '************************************************************************************************************************

    Private Sub PBoxForestBTL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxForestBTL.Click
        ' Set B repeats set A's nine positions with the same box-to-direction scheme; only the
        ' chosen tile values differ, using the _B variants.
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {SCURK.Components.TileType.Forest_EdgeNW_B}
        Me.Close()
    End Sub

    Private Sub PBoxForestBTR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxForestBTR.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {SCURK.Components.TileType.Forest_EdgeNE_B}
        Me.Close()
    End Sub

    Private Sub PBoxForestBBR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxForestBBR.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {SCURK.Components.TileType.Forest_EdgeSE_B}
        Me.Close()
    End Sub

    Private Sub PBoxForestBBL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxForestBBL.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {SCURK.Components.TileType.Forest_EdgeSW_B}
        Me.Close()
    End Sub

    Private Sub PBoxForestBT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxForestBT.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {SCURK.Components.TileType.Forest_EdgeN_B}
        Me.Close()
    End Sub

    Private Sub PBoxForestBR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxForestBR.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {SCURK.Components.TileType.Forest_EdgeE_B}
        Me.Close()
    End Sub

    Private Sub PBoxForestBB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxForestBB.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {SCURK.Components.TileType.Forest_EdgeS_B}
        Me.Close()
    End Sub

    Private Sub PBoxForestBL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxForestBL.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {SCURK.Components.TileType.Forest_EdgeW_B}
        Me.Close()
    End Sub

    Private Sub PBoxForestBX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxForestBX.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' This is the last choice of set B. Like every handler here, it leaves exactly one tile in
        ' PaletteTiles and then closes the form.
        PaletteTiles = New Components.TileType() {SCURK.Components.TileType.Forest_NoEdge_B}
        Me.Close()
    End Sub

    '************************************************************************************************************************
    'End B Forest
    '************************************************************************************************************************

#End Region

End Class
