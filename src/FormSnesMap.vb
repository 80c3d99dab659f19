''' <summary>
''' Shows a map bitmap as the form's picture-box background and lets the user save it as a PNG. The
''' image comes from the constructor, or is a blank 976×816 bitmap when the parameterless
''' constructor is used. Load assigns it to the picture box, so it must be set before the form is
''' shown. Closing plays one sound and saving plays another.
''' </summary>
Public Class FormSnesMap
    Public MapImage As New Bitmap(976, 816)

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal img As Bitmap)
        InitializeComponent()
        ' Replaces the default blank bitmap with the caller's bitmap, which the form keeps using
        ' for display and saving.
        MapImage = img
    End Sub

    Private Sub FormSnesMap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PBoxMap.BackgroundImage = MapImage
    End Sub

    Private Sub FormSnesMap_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Computer.Audio.Play(My.Resources.sBack, AudioPlayMode.Background)
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        Dim savediag As New SaveFileDialog
        savediag.Title = "Save As"
        savediag.Filter = "Portable Network Graphics|*.png"
        If savediag.ShowDialog() = DialogResult.Cancel Then Exit Sub

        Using img As New Bitmap(976, 816)
            Using graph As Graphics = Graphics.FromImage(img)
                ' The rectangle overshoots the 976×816 canvas on every side, so the whole canvas
                ' is black. Transparent map pixels are therefore saved as black.
                graph.FillRectangle(Brushes.Black, -2, -2, 980, 820)
                ' The map is scaled to exactly 976×816 whatever its own size.
                graph.DrawImage(MapImage, 0, 0, 976, 816)

                Try
                    img.Save(savediag.FileName)
                Catch ex As Exception
                    ' Style 48 + 0 is an exclamation icon with only an OK button; the failure is
                    ' shown and not rethrown.
                    MsgBox("Unable to write to the specified location.", 48 + 0, "Save As")
                End Try
            End Using
        End Using
    End Sub
End Class
