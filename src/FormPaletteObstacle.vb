' A small popup palette of obstacle tiles that opens at a screen position chosen by its creator.
' Clicking any picture box plays the pick sound, stores one tile in PaletteTiles and closes the
' form. The creator reads PaletteTiles after the form closes. A close without a click leaves it
' Nothing.
Imports SCURK.Components

Public Class FormPaletteObstacle

    ''' <summary>
    ''' Stays Nothing until a picture box is clicked, so a reader must treat Nothing as no
    ''' selection. Every handler here stores exactly one tile.
    ''' </summary>
    Public PaletteTiles() As TileType
    ''' <summary>
    ''' The constructor saves this position and the Load handler applies it, so the form opens where
    ''' its creator asked.
    ''' </summary>
    Public StartLoc As Point

    Public Sub New(ByVal loc As Point)
        InitializeComponent()
        StartLoc = loc
    End Sub

    Private Sub FormPaletteObstacle_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Location = StartLoc
    End Sub

    Private Sub PBoxRubbleA_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PBoxRubbleA.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' The single tile is still wrapped in an array, matching the multi-tile palettes, so
        ' callers can handle one tile and a grouped building the same way.
        PaletteTiles = New TileType() {TileType.Rubble_A}
        Close()
    End Sub

    Private Sub PBoxRubbleB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PBoxRubbleB.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New TileType() {TileType.Rubble_C}
        Close()
    End Sub

    Private Sub PBoxRubbleC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PBoxRubbleC.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New TileType() {TileType.Rubble_E}
        Close()
    End Sub

    Private Sub PBoxRubbleD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PBoxRubbleD.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New TileType() {TileType.Rubble_G}
        Close()
    End Sub

    Private Sub PBoxFire_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PBoxFire.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New TileType() {TileType.Fire}
        Close()
    End Sub

    Private Sub PBoxFallout_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PBoxFallout.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New TileType() {TileType.Fallout}
        Close()
    End Sub

    Private Sub PBoxFloodedLand_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PBoxFloodedLand.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New TileType() {TileType.FloodedLand}
        Close()
    End Sub

End Class
