' Renders a 120 by 100 tile grid into one bitmap, drawing each cell's tile image onto a fixed-size
' canvas and returning a copy.
Imports System.IO.Compression
Imports System.Xml.Serialization
Imports System.Security.Cryptography
Imports System.Math

Partial Public Class Components

#Region "Structures"

#Region "SNES Structures"

    ''' <summary>
    ''' Returns a bitmap containing a representation of the current map.
    ''' </summary>
    ''' <param name="tileGrid">A 120x100 grid of TileType values.</param>
    ''' <returns></returns>
    Friend Shared Function GetSnesMapImage(ByRef tileGrid(,) As TileType) As Bitmap
        ' The canvas fits the last tile: 119*8+16 = 968 wide, 99*8+16 = 808 high.
        Using bitmapOut As New Bitmap(976, 816)
            Using svGraphics As Graphics = Graphics.FromImage(bitmapOut)
                svGraphics.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
                For yPos As Integer = 0 To 99
                    For xPos As Integer = 0 To 119
                        Using tileImage As Bitmap = GetSnesTileImage(tileGrid(xPos, yPos))
                            ' Tiles step 8 pixels but are drawn 16 pixels square, so later cells
                            ' overlap their left and upper neighbours.
                            svGraphics.DrawImage(tileImage, xPos * 8, yPos * 8, 16, 16)
                        End Using
                    Next
                Next
                ' The Using block disposes bitmapOut on exit, so a clone is returned for the
                ' caller to own.
                Return CType(bitmapOut.Clone(), Bitmap)
            End Using
        End Using
    End Function

#End Region

#End Region

End Class
