' A popup palette offering two buildings, each made of a 3x3 block of tiles. Its creator passes a
' screen position, which the Load handler applies. A click plays the pick sound, stores the
' building's nine tiles in PaletteTiles and closes the form. PaletteTiles stays Nothing if the
' form closes without a pick.
Imports SCURK.Components

Public Class FormPalettePoliceFire

    Public PaletteTiles() As TileType
    Public StartLoc As Point

    Public Sub New(ByVal loc As Point)
        InitializeComponent()
        StartLoc = loc
    End Sub

    Private Sub FormPalettePoliceFire_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Location = StartLoc
    End Sub

    Private Sub PBoxPD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PBoxPD.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' The tiles are in row-major order: top row left to right, then the centre row, then the
        ' bottom row. Index i therefore sits at row i \ 3 and column i Mod 3; for example, index 5
        ' is CenterRight at row 1, column 2.
        PaletteTiles = New TileType() {TileType.PoliceStation_TopLeft, TileType.PoliceStation_TopCenter, _
                                       TileType.PoliceStation_TopRight, TileType.PoliceStation_CenterLeft, _
                                       TileType.PoliceStation_Center, TileType.PoliceStation_CenterRight, _
                                       TileType.PoliceStation_BottomLeft, TileType.PoliceStation_BottomCenter, _
                                       TileType.PoliceStation_BottomRight}
        Close()
    End Sub

    Private Sub PBoxFD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PBoxFD.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' This array uses the same row-major order as the police station, so index 4 is the centre
        ' tile.
        PaletteTiles = New TileType() {TileType.FireDepartment_TopLeft, TileType.FireDepartment_TopCenter, _
                                       TileType.FireDepartment_TopRight, TileType.FireDepartment_CenterLeft, _
                                       TileType.FireDepartment_Center, TileType.FireDepartment_CenterRight, _
                                       TileType.FireDepartment_BottomLeft, TileType.FireDepartment_BottomCenter, _
                                       TileType.FireDepartment_BottomRight}
        Close()
    End Sub

End Class
