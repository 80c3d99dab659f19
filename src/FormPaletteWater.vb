''' <summary>
''' A palette window for water tiles that lets the user pick exactly one tile and then closes
''' itself. The caller passes a screen point to the constructor, and the Load handler moves the
''' window there. Each picture-box click handler does the same three things: it plays the pick
''' sound, stores a one-element tile array in PaletteTiles, and closes the form. The caller reads
''' PaletteTiles after the form has closed. The handlers fall into two matching groups of nine, one
''' group for the A tiles and one for the B tiles.
''' </summary>
Public Class FormPaletteWater

    ''' <summary>
    ''' This stays Nothing until a picture box is clicked, so Nothing after closing means the window
    ''' was dismissed without a pick. Every handler here replaces it with a new array that holds
    ''' exactly one tile.
    ''' </summary>
    Public PaletteTiles() As Components.TileType
    ''' <summary>
    ''' This holds the screen position given to the constructor until Load applies it.
    ''' </summary>
    Public StartLoc As Point

    ''' <summary>
    ''' InitializeComponent runs first, so the designer's picture boxes and their Handles wiring
    ''' exist before anything else happens. The constructor only stores loc and does not move the
    ''' window.
    ''' </summary>
    Public Sub New(ByVal loc As Point)
        InitializeComponent()
        StartLoc = loc
    End Sub

    Private Sub FormPaletteWater_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The position is applied here, when the form loads, not in the constructor.
        Location = StartLoc
    End Sub

    Private Sub PBoxWaterATL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxWaterATL.Click
        ' Background mode returns at once, so the Close call below is not delayed while the sound
        ' plays.
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' The picture-box name maps to the coast direction: TL gives NW, TR gives NE, BR gives SE,
        ' BL gives SW, T gives N, R gives E, B gives S, and L gives W.
        PaletteTiles = New Components.TileType() {Components.TileType.Water_CoastNW_A}
        ' Close is called after the field is set, so the selection is already stored when the
        ' caller regains control.
        Close()
    End Sub

    Private Sub PBoxWaterATR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxWaterATR.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Components.TileType.Water_CoastNE_A}
        Close()
    End Sub

    Private Sub PBoxWaterABR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxWaterABR.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Components.TileType.Water_CoastSE_A}
        Close()
    End Sub

    Private Sub PBoxWaterABL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxWaterABL.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Components.TileType.Water_CoastSW_A}
        Close()
    End Sub

    Private Sub PBoxWaterAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxWaterAT.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Components.TileType.Water_CoastN_A}
        Close()
    End Sub

    Private Sub PBoxWaterAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxWaterAR.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Components.TileType.Water_CoastE_A}
        Close()
    End Sub

    Private Sub PBoxWaterAB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxWaterAB.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Components.TileType.Water_CoastS_A}
        Close()
    End Sub

    Private Sub PBoxWaterAL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxWaterAL.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Components.TileType.Water_CoastW_A}
        Close()
    End Sub

    ''' <summary>
    ''' X is the one box with no coast edge, and it maps to Water_NoCoast_A.
    ''' </summary>
    Private Sub PBoxWaterAX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxWaterAX.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Components.TileType.Water_NoCoast_A}
        Close()
    End Sub

    ''' <summary>
    ''' The B handlers mirror the A handlers one for one. The letter after PBoxWater picks the
    ''' group, and the rest of the name picks the direction. For example, PBoxWaterBBR splits into B
    ''' and BR, and BR maps to SE, giving Water_CoastSE_B.
    ''' </summary>
    Private Sub PBoxWaterBTL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxWaterBTL.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Components.TileType.Water_CoastNW_B}
        Close()
    End Sub

    Private Sub PBoxWaterBTR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxWaterBTR.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Components.TileType.Water_CoastNE_B}
        Close()
    End Sub

    Private Sub PBoxWaterBBR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxWaterBBR.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Components.TileType.Water_CoastSE_B}
        Close()
    End Sub

    Private Sub PBoxWaterBBL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxWaterBBL.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Components.TileType.Water_CoastSW_B}
        Close()
    End Sub

    Private Sub PBoxWaterBT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxWaterBT.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Components.TileType.Water_CoastN_B}
        Close()
    End Sub

    Private Sub PBoxWaterBR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxWaterBR.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Components.TileType.Water_CoastE_B}
        Close()
    End Sub

    ''' <summary>
    ''' In PBoxWaterBB the first B chooses the B group and the second B means bottom, giving
    ''' Water_CoastS_B. This is the same split used for PBoxWaterAB, which gives Water_CoastS_A.
    ''' </summary>
    Private Sub PBoxWaterBB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxWaterBB.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Components.TileType.Water_CoastS_B}
        Close()
    End Sub

    Private Sub PBoxWaterBL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxWaterBL.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Components.TileType.Water_CoastW_B}
        Close()
    End Sub

    ''' <summary>
    ''' This is the last handler. If the user closes the window without clicking any box,
    ''' PaletteTiles keeps the value it had before.
    ''' </summary>
    Private Sub PBoxWaterBX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxWaterBX.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Components.TileType.Water_NoCoast_B}
        Close()
    End Sub

End Class
