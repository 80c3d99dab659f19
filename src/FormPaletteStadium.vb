' Lets the user pick an open or domed stadium: each choice plays a sound, fills PaletteTiles with
' that stadium's sixteen pieces and closes the window. The window opens at the point passed to the
' constructor, which is applied when the form loads. The caller reads PaletteTiles after the form
' closes, and it is Nothing if no picture was clicked.
Imports SCURK.Components

Public Class FormPaletteStadium

    Public PaletteTiles() As TileType
    Public StartLoc As Point    'location to pass to the form

    Public Sub New(ByVal loc As Point)
        InitializeComponent()
        StartLoc = loc
    End Sub

    Private Sub FormPaletteStadium_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = StartLoc
    End Sub

    Private Sub PBoxOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxOpen.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' The sixteen tiles are listed row by row (Top, Upper, Lower, Bottom), each row from left
        ' to right, so index 0 is the top-left piece and index 15 the bottom-right.
        PaletteTiles = New TileType() {TileType.StadiumOpen_TopLeft, TileType.StadiumOpen_TopCenterL, _
                                TileType.StadiumOpen_TopCenterR, TileType.StadiumOpen_TopRight, _
                                TileType.StadiumOpen_UpperLeft, TileType.StadiumOpen_UpperCenterL, _
                                TileType.StadiumOpen_UpperCenterR, TileType.StadiumOpen_UpperRight, _
                                TileType.StadiumOpen_LowerLeft, TileType.StadiumOpen_LowerCenterL, _
                                TileType.StadiumOpen_LowerCenterR, TileType.StadiumOpen_LowerRight, _
                                TileType.StadiumOpen_BottomLeft, TileType.StadiumOpen_BottomCenterL, _
                                TileType.StadiumOpen_BottomCenterR, TileType.StadiumOpen_BottomRight}
        Me.Close()
    End Sub

    Private Sub PBoxDomed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxDomed.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' Uses the same row-by-row order as the open stadium, so a given index names the same
        ' position in either set.
        PaletteTiles = New TileType() {TileType.StadiumDomed_TopLeft, TileType.StadiumDomed_TopCenterL, _
                                TileType.StadiumDomed_TopCenterR, TileType.StadiumDomed_TopRight, _
                                TileType.StadiumDomed_UpperLeft, TileType.StadiumDomed_UpperCenterL, _
                                TileType.StadiumDomed_UpperCenterR, TileType.StadiumDomed_UpperRight, _
                                TileType.StadiumDomed_LowerLeft, TileType.StadiumDomed_LowerCenterL, _
                                TileType.StadiumDomed_LowerCenterR, TileType.StadiumDomed_LowerRight, _
                                TileType.StadiumDomed_BottomLeft, TileType.StadiumDomed_BottomCenterL, _
                                TileType.StadiumDomed_BottomCenterR, TileType.StadiumDomed_BottomRight}
        Me.Close()
    End Sub

End Class
