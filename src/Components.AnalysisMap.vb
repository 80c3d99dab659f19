' Draws a 120-by-100 tile grid as 8-pixel squares onto a gray field with an 8-pixel margin.
Imports System.Drawing.Drawing2D

Partial Public Class Components
	Friend Shared Function GetAnalysisMapImage(ByRef tileGrid As TileType(,)) As Bitmap

		Using output As New Bitmap(976, 816)

			Using _graphics As Graphics = Graphics.FromImage(output)

				_graphics.PixelOffsetMode = PixelOffsetMode.HighQuality

				'background
				Using backgroundBrush As New SolidBrush(Color.FromArgb(255, 192, 192, 192))
					_graphics.FillRectangle(backgroundBrush, 8, 8, 960, 800)
				End Using

				For y As Integer = 0 To 99

					For x As Integer = 0 To 119

						Using tileImage As Bitmap = GetAnalysisTileImage(tileGrid(x, y))
							' Tile (x, y) lands at ((x+1)*8, (y+1)*8), so tile (119, 99) fills
							' pixels 960–967 by 800–807.
							_graphics.DrawImage(tileImage, (x + 1) * 8, (y + 1) * 8, 8, 8)
						End Using

					Next

				Next

				' A clone is returned because the Using block disposes output.
				Return DirectCast(output.Clone, Bitmap)

			End Using

		End Using

	End Function

End Class
