' Builds the slot preview: a fixed image if the slot is deactivated or unnamed, else a 240 by 200
' scaled crop of the tile grid's map with the city name and slot number drawn on it.
Imports System.Net, System.Threading, System.Text, System.ComponentModel, System.Drawing.Text

Partial Public Class Components
#Region "Image Conversions"

#Region "City/SaveSlot Image Stuff"

    Friend Shared Function GetSaveFileCityPreview(ByVal cName As String, ByRef tileGrid As TileType(,), ByVal slotNum As Integer, ByVal isDeactivated As Boolean) As Drawing.Bitmap
        ' Checked before the name, so a deactivated slot gets this image even when its name is
        ' empty.
        If isDeactivated = True Then Return My.Resources.deac

        If cName = "" Then Return My.Resources.noPreview

        Using f As New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold), snesImg As Drawing.Bitmap = GetSnesMapImage(tileGrid)
            Using giffyPic As New Drawing.Bitmap(240, 200)
                Using pic As Drawing.Graphics = Graphics.FromImage(giffyPic)
                    pic.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
                    pic.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                    pic.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                    pic.TextRenderingHint = TextRenderingHint.AntiAliasGridFit

                    ' The 960 by 800 crop drawn into 240 by 200 shrinks it by four on each axis.
                    Using cropped As Drawing.Bitmap = snesImg.Clone(New Rectangle(8, 8, 960, 800), Drawing.Imaging.PixelFormat.Format32bppArgb)
                        pic.DrawImage(cropped, 0, 0, 240, 200)
                    End Using

                    ' Black text drawn two pixels right and down, under the colored text, gives a
                    ' drop shadow.
                    pic.DrawString(cName, f, Brushes.Black, 8, 8)
                    pic.DrawString(cName, f, Brushes.LemonChiffon, 6, 6)

                    pic.DrawString(CStr(slotNum), f, Brushes.Black, 222, 8)
                    pic.DrawString(CStr(slotNum), f, Brushes.White, 220, 6)

                    ' A clone is returned because giffyPic is disposed when its Using block ends.
                    Return DirectCast(giffyPic.Clone, Bitmap)
                End Using
            End Using
        End Using
    End Function
#End Region

#End Region

End Class
