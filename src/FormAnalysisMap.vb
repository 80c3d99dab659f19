Public Class FormAnalysisMap

    Public MapImage As New Bitmap(976, 816)

    'These functions are used to pass an image into this window to be drawn.

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' The caller's bitmap is used directly, so it must stay undisposed while this form is open.
    ''' </summary>
    Public Sub New(img As Bitmap)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.MapImage = img
    End Sub

    'Loads an image into the window (discussed above).
    Private Sub FormAnalysisMap_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.PBoxMap.BackgroundImage = MapImage
    End Sub

    'Plays the ending sound upon form closing.
    Private Sub FormAnalysisMap_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        My.Computer.Audio.Play(My.Resources.sBack, AudioPlayMode.Background)
    End Sub

    'Selects where to save the image. It supplies a black background underneath the
    'full city map in case of transparency.
    Private Sub SaveAsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveAsToolStripMenuItem.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Dim sd As New SaveFileDialog With {
            .Title = "Save As",
            .Filter = "Portable Network Graphics|*.png"
        }

        If sd.ShowDialog = DialogResult.Cancel Then Exit Sub

        Using bm As New Bitmap(976, 816)
            Using mg As Graphics = Graphics.FromImage(bm)
                ' The fill overshoots each edge by 2 pixels so the whole 976x816 canvas is black;
                ' transparent map pixels then save as black.
                mg.FillRectangle(Brushes.Black, -2, -2, 980, 820)
                ' The map is stretched to 976x816 whatever its own size.
                mg.DrawImage(MapImage, 0, 0, 976, 816)
                Try
                    bm.Save(sd.FileName)
                    Exit Sub
                Catch ex As Exception
                    MsgBox("Unable to write to the specified location.", MsgBoxStyle.Exclamation, "Save As")
                    Exit Sub
                End Try

            End Using
        End Using

    End Sub
End Class
