''' <summary>
''' Shows a finished map bitmap in a window and lets the user save it as an image file. The bitmap
''' comes either from the constructor argument or from the blank default, and is attached to the
''' picture box when the form loads. Save As draws it onto a fixed-size black canvas before writing
''' it out.
''' </summary>
Public Class FormIsoMap
    ''' <summary>
    ''' Blank default used by the parameterless constructor; the other constructor replaces it with
    ''' the caller's bitmap.
    ''' </summary>
    Public MapImage As New Bitmap(3536, 2564)

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub New(ByVal img As Bitmap)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.MapImage = img
    End Sub

    Private Sub FormIsoMap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PBoxMap.BackgroundImage = Me.MapImage
        ' Sizing the picture box to the bitmap's pixel size keeps the whole image inside the
        ' control.
        Me.PBoxMap.Size = Me.MapImage.Size
    End Sub

    Private Sub FormIsoMap_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Computer.Audio.Play(My.Resources.sBack, AudioPlayMode.Background)
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
        Dim SFD As New SaveFileDialog
        SFD.Title = "Save As"
        SFD.Filter = "Portable Network Graphics|*.png"
        If SFD.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
        ' The saved canvas is 3536 by 2276, so a taller source, such as the 2564-pixel-high
        ' default, is scaled down vertically to fit.
        Using TmpImage As New Bitmap(3536, 2276)
            Using G As Graphics = Graphics.FromImage(TmpImage)
                ' The black fill reaches two pixels past every edge, so no edge pixel is left
                ' transparent under the drawn map.
                G.FillRectangle(Brushes.Black, -2, -2, 3536 + 4, 2276 + 4)
                G.DrawImage(Me.MapImage, 0, 0, 3536, 2276)
                Try
                    ' Any exception while writing shows the message instead, and the Using blocks
                    ' still dispose the canvas and graphics.
                    TmpImage.Save(SFD.FileName)
                Catch ex As Exception
                    MsgBox("Unable to write to the specified location.", MsgBoxStyle.Exclamation, "Save As")
                End Try
            End Using
        End Using
    End Sub

End Class
