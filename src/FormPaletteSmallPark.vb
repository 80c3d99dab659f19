' Lets the user pick a small park tile with or without a tree: each click plays a sound, stores a
' one-element PaletteTiles array and closes the window, which opens at the point given to the
' constructor.
Imports SCURK.Components

Public Class FormPaletteSmallPark

    ''' <summary>
    ''' Stays Nothing if the form is closed without a pick.
    ''' </summary>
    Public PaletteTiles() As TileType
    Public StartLoc As Point    'location to pass to the form

    Public Sub New(ByVal loc As Point)
        InitializeComponent()
        StartLoc = loc
    End Sub

    Private Sub FormPaletteSmallPark_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = StartLoc
    End Sub

    Private Sub PBoxNoTree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxNoTree.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New TileType() {TileType.SmallPark_NoTree}
        Me.Close()
    End Sub

    Private Sub PBoxTree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxTree.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New TileType() {TileType.SmallPark_Tree}
        Me.Close()
    End Sub

End Class
