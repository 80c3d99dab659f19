' Shows a palette of multi-tile buildings and reports which one the user picked as a 3x3 block of
' tile types. The caller passes a screen position to the constructor, and the Load handler moves
' the form there. Each picture box click handler plays a pick sound, fills PaletteTiles with that
' building's nine tiles, and closes the form. The caller then reads PaletteTiles once the form has
' closed. Importing TileType lets its members be written unqualified in the arrays below.
Imports SCURK.Components.TileType

Public Class FormPalettePresents
    ''' <summary>
    ''' Holds the chosen building's nine tiles in row-major order, so an entry's index is row * 3 +
    ''' column. It stays Nothing if the form closes without a click, which is how a caller can tell
    ''' that nothing was picked.
    ''' </summary>
    Public PaletteTiles() As Components.TileType
    ''' <summary>
    ''' Screen position supplied by the caller. It is only stored here, and Load applies it to the
    ''' form's Location.
    ''' </summary>
    Public StartLoc As Point

    ''' <summary>
    ''' InitializeComponent has to run before anything else, because it creates the picture boxes
    ''' that the Handles clauses below are wired to.
    ''' </summary>
    Public Sub New(ByVal loc As Point)
        InitializeComponent()
        StartLoc = loc
    End Sub

    ''' <summary>
    ''' Runs once when the form first loads, so StartLoc decides where the form opens but does not
    ''' pin it there afterwards.
    ''' </summary>
    Private Sub FormPalettePresents_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Location = Me.StartLoc 'gotta wait til here to set it..
    End Sub

    ''' <summary>
    ''' Every handler follows the same three steps: sound, tile array, close. Background mode
    ''' returns at once, so the sound keeps playing while the form closes.
    ''' </summary>
    Private Sub PBoxMayor1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxMayor1.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        ' A fresh array is assigned rather than an old one being filled in. For example,
        ' MayorsHouse_Stage1_CenterRight sits at row 1, column 2, so it lands at index 1 * 3 + 2 =
        ' 5, and BottomRight lands at 8.
        PaletteTiles = New Components.TileType() {MayorsHouse_Stage1_TopLeft, MayorsHouse_Stage1_TopCenter, MayorsHouse_Stage1_TopRight, MayorsHouse_Stage1_CenterLeft, MayorsHouse_Stage1_Center, MayorsHouse_Stage1_CenterRight, MayorsHouse_Stage1_BottomLeft, MayorsHouse_Stage1_BottomCenter, MayorsHouse_Stage1_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same layout as the stage 1 handler; only the tile set differs. The caller learns which stage
    ''' was chosen solely from the tile values in the array.
    ''' </summary>
    Private Sub PBoxMayor2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxMayor2.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {MayorsHouse_Stage2_TopLeft, MayorsHouse_Stage2_TopCenter, MayorsHouse_Stage2_TopRight, MayorsHouse_Stage2_CenterLeft, MayorsHouse_Stage2_Center, MayorsHouse_Stage2_CenterRight, MayorsHouse_Stage2_BottomLeft, MayorsHouse_Stage2_BottomCenter, MayorsHouse_Stage2_BottomRight}
        Me.Close()
    End Sub

    Private Sub PBoxMayor3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxMayor3.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {MayorsHouse_Stage3_TopLeft, MayorsHouse_Stage3_TopCenter, MayorsHouse_Stage3_TopRight, MayorsHouse_Stage3_CenterLeft, MayorsHouse_Stage3_Center, MayorsHouse_Stage3_CenterRight, MayorsHouse_Stage3_BottomLeft, MayorsHouse_Stage3_BottomCenter, MayorsHouse_Stage3_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' The four mayor handlers differ only in the stage number inside the tile names, so a change
    ''' to one of them usually needs to be made to all four.
    ''' </summary>
    Private Sub PBoxMayor4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxMayor4.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {MayorsHouse_Stage4_TopLeft, MayorsHouse_Stage4_TopCenter, MayorsHouse_Stage4_TopRight, MayorsHouse_Stage4_CenterLeft, MayorsHouse_Stage4_Center, MayorsHouse_Stage4_CenterRight, MayorsHouse_Stage4_BottomLeft, MayorsHouse_Stage4_BottomCenter, MayorsHouse_Stage4_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' From here on, each handler covers a single building with no stages. The order of the nine
    ''' tiles is the same as for the mayor handlers, so code that lays out PaletteTiles treats every
    ''' building alike.
    ''' </summary>
    Private Sub PBoxAPark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxAPark.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {AmusementPark_TopLeft, AmusementPark_TopCenter, AmusementPark_TopRight, AmusementPark_CenterLeft, AmusementPark_Center, AmusementPark_CenterRight, AmusementPark_BottomLeft, AmusementPark_BottomCenter, AmusementPark_BottomRight}
        Me.Close()
    End Sub

    Private Sub PBoxCasino_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxCasino.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Casino_TopLeft, Casino_TopCenter, Casino_TopRight, Casino_CenterLeft, Casino_Center, Casino_CenterRight, Casino_BottomLeft, Casino_BottomCenter, Casino_BottomRight}
        ' Close comes after the assignment, so PaletteTiles is already set by the time the caller
        ' regains control.
        Me.Close()
    End Sub

    Private Sub PBoxExpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxExpo.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Expo_TopLeft, Expo_TopCenter, Expo_TopRight, Expo_CenterLeft, Expo_Center, Expo_CenterRight, Expo_BottomLeft, Expo_BottomCenter, Expo_BottomRight}
        Me.Close()
    End Sub

    Private Sub PBoxFountain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxFountain.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Fountain_TopLeft, Fountain_TopCenter, Fountain_TopRight, Fountain_CenterLeft, Fountain_Center, Fountain_CenterRight, Fountain_BottomLeft, Fountain_BottomCenter, Fountain_BottomRight}
        Me.Close()
    End Sub

    Private Sub PBoxPDHQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxPDHQ.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {PoliceHQ_TopLeft, PoliceHQ_TopCenter, PoliceHQ_TopRight, PoliceHQ_CenterLeft, PoliceHQ_Center, PoliceHQ_CenterRight, PoliceHQ_BottomLeft, PoliceHQ_BottomCenter, PoliceHQ_BottomRight}
        ' If the form is shown with ShowDialog, closing it this way leaves the dialog result as
        ' Cancel. A pick therefore has to be detected through PaletteTiles, not through the dialog
        ' result.
        Me.Close()
    End Sub

    Private Sub PBoxFDHQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxFDHQ.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {FireHQ_TopLeft, FireHQ_TopCenter, FireHQ_TopRight, FireHQ_CenterLeft, FireHQ_Center, FireHQ_CenterRight, FireHQ_BottomLeft, FireHQ_BottomCenter, FireHQ_BottomRight}
        Me.Close()
    End Sub

    Private Sub PBoxLPark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxLPark.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {LargePark_TopLeft, LargePark_TopCenter, LargePark_TopRight, LargePark_CenterLeft, LargePark_Center, LargePark_CenterRight, LargePark_BottomLeft, LargePark_BottomCenter, LargePark_BottomRight}
        Me.Close()
    End Sub

    Private Sub PBoxLibrary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxLibrary.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Library_TopLeft, Library_TopCenter, Library_TopRight, Library_CenterLeft, Library_Center, Library_CenterRight, Library_BottomLeft, Library_BottomCenter, Library_BottomRight}
        Me.Close()
    End Sub

    Private Sub PBoxTStation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxTStation.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {TrainStation_TopLeft, TrainStation_TopCenter, TrainStation_TopRight, TrainStation_CenterLeft, TrainStation_Center, TrainStation_CenterRight, TrainStation_BottomLeft, TrainStation_BottomCenter, TrainStation_BottomRight}
        Me.Close()
    End Sub

    Private Sub PBoxWindmill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxWindmill.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Windmill_TopLeft, Windmill_TopCenter, Windmill_TopRight, Windmill_CenterLeft, Windmill_Center, Windmill_CenterRight, Windmill_BottomLeft, Windmill_BottomCenter, Windmill_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' The sound, the array assignment and the close are the same as in every other handler. Only
    ''' the control named in the Handles clause and the Zoo tiles differ.
    ''' </summary>
    Private Sub PBoxZoo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxZoo.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Zoo_TopLeft, Zoo_TopCenter, Zoo_TopRight, Zoo_CenterLeft, Zoo_Center, Zoo_CenterRight, Zoo_BottomLeft, Zoo_BottomCenter, Zoo_BottomRight}
        Me.Close()
    End Sub

    Private Sub PBoxBank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxBank.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {Bank_TopLeft, Bank_TopCenter, Bank_TopRight, Bank_CenterLeft, Bank_Center, Bank_CenterRight, Bank_BottomLeft, Bank_BottomCenter, Bank_BottomRight}
        Me.Close()
    End Sub

    ''' <summary>
    ''' To add another building, add a picture box and a handler like this one that lists its nine
    ''' tiles in the same top-left to bottom-right order. Otherwise callers that index by row * 3 +
    ''' column would place its tiles wrongly.
    ''' </summary>
    Private Sub PBoxMario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxMario.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        PaletteTiles = New Components.TileType() {MarioStatue_TopLeft, MarioStatue_TopCenter, MarioStatue_TopRight, MarioStatue_CenterLeft, MarioStatue_Center, MarioStatue_CenterRight, MarioStatue_BottomLeft, MarioStatue_BottomCenter, MarioStatue_BottomRight}
        Me.Close()
    End Sub
End Class
