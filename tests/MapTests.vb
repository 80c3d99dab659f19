Imports System.Reflection

''' <summary>
''' Slot > Maps: the three full-map pictures, their windows and File > Save As.
''' </summary>
Public Class MapTests

    ''' <summary>
    ''' Opens a map window through its menu item and returns the size of the background image of the
    ''' window's PBoxMap picture box. The WhenShown handler is set up before the click so that its
    ''' timer can act on the window once it appears. When savePath is given, the handler also sets
    ''' up the file dialog answer first and then clicks the window's private Save As item.
    ''' </summary>
    Private Shared Function ShowMap(Of T As Form)(item As ToolStripMenuItem, Optional savePath As String = Nothing) As Size
        Dim size As Size
        WhenShown(Of T)(Sub(win)
                            Dim map As PictureBox = win.Controls.Find("PBoxMap", True).Cast(Of PictureBox).First
                            size = map.BackgroundImage.Size
                            If savePath IsNot Nothing Then
                                AnswerFileDialog(savePath)
                                GetField(Of ToolStripMenuItem)(win, "_SaveAsToolStripMenuItem").PerformClick()
                            End If
                            win.Close()
                        End Sub)
        item.PerformClick()
        ' If the window never appeared, size keeps its default of 0 by 0, which fails the callers'
        ' size checks.
        Return size
    End Function

    <Fact>
    Public Sub MapWindowsShowTheFullMapAndSaveItAsPng()
        Dim file As String = TempPath(".png")
        Dim sd As SaveData = Nothing
        Using main As FormMain = NewSaveData(sd)
            NewSlot(main, 2, "MAPPED")
            ' Only the SNES map is saved. The next lines read that file back.
            Assert.Equal(New Size(976, 816), ShowMap(Of FormSnesMap)(main.Slot2FullCityMapSNESToolStripMenuItem, file))
            ' Compares the file's first four bytes with a fixed signature. The file is then
            ' decoded with Bitmap to confirm that the saved picture keeps the window's size.
            Assert.Equal(New Byte() {&H89, &H50, &H4E, &H47}, IO.File.ReadAllBytes(file).Take(4))
            Using saved As New Bitmap(file)
                Assert.Equal(New Size(976, 816), saved.Size)
            End Using
            Assert.Equal(New Size(976, 816), ShowMap(Of FormAnalysisMap)(main.Slot2FullCityMapAnalysisToolStripMenuItem))
            Assert.Equal(New Size(3536, 2276), ShowMap(Of FormIsoMap)(main.Slot2FullCityMapIsometricToolStripMenuItem))
        End Using
    End Sub

    <Fact>
    Public Sub IsometricOrderDrawsEveryTileOnceBackToFront()
        ' Reads the non-public static IsoDrawOrder property of Components by reflection. The
        ' target is Nothing because the property is static.
        Dim order As Point() = CType(GetType(Components).GetProperty("IsoDrawOrder", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing), Point())
        ' There are 12000 points, all distinct, and each has X below 120 and Y below 100. So every
        ' cell of the 120 by 100 grid appears exactly once.
        Assert.Equal(12000, order.Length)
        Assert.Equal(12000, order.Distinct().Count())
        Assert.All(order, Sub(p) Assert.True(p.X < 120 And p.Y < 100))
        ' A tile is drawn 10 px lower for each step in x + y, so nearer tiles come later.
        For i As Integer = 1 To order.Length - 1
            ' Ties are allowed. For example, (2,3) and (4,1) both have the sum 5 and may come in
            ' either order.
            Assert.True(order(i).X + order(i).Y >= order(i - 1).X + order(i - 1).Y)
        Next
    End Sub
End Class
