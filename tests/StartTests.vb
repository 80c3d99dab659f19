''' <summary>
''' Start, About, and the windows the program opens, made with the resources it ships.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsSplashThenMainWindowAndNewSaveDataOpensItsWindow()
        ' Creates the application object directly and calls its non-public OnCreateMainForm by
        ' reflection. It then reads the form through the get_MainForm getter, without calling Run.
        Dim app As New Global.SCURK.My.MyApplication
        CallPrivate(app, "OnCreateMainForm")
        Dim main As FormMain = Assert.IsType(Of FormMain)(CallPrivate(app, "get_MainForm"))
        Dim splashSeen As Boolean = False
        ' The splash handler is set up before main.Show and dismisses the splash by clicking it.
        WhenShown(Of FormSplash)(Sub(splash)
                                     splashSeen = True
                                     Click(splash)
                                 End Sub)
        main.Show()
        Assert.True(splashSeen)
        Assert.True(main.Visible)
        ' The slot menus stay disabled until save data is open.
        Assert.False(main.Slot1ToolStripMenuItem.Enabled)

        main.NewSaveDataToolStripMenuItem.PerformClick()
        Assert.IsType(Of FormSaveData)(Assert.Single(main.MdiChildren))
        Assert.True(main.Slot1ToolStripMenuItem.Enabled)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub SplashClosesByItselfAfterThreeSeconds()
        Using splash As New FormSplash
            splash.Show()
            ' At 2.5 s the splash is still visible. By 3.5 s it must be hidden or disposed, so it
            ' closes in between.
            Pump(2500)
            Assert.True(splash.Visible)
            Pump(1000)
            Assert.True(splash.IsDisposed OrElse Not splash.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AboutItemOpensTheAboutBox()
        Using main As New FormMain
            Dim shown As Boolean = False
            WhenShown(Of FormAbout)(Sub(about)
                                        shown = True
                                        about.Close()
                                    End Sub)
            main.AboutToolStripMenuItem.PerformClick()
            Assert.True(shown)
        End Using
    End Sub

    <Fact>
    Public Sub WindowsAreMadeShownAndClosedWithTheShippedResources()
        ' The map windows get ready-made bitmaps of the sizes that MapTests checks, so no save
        ' data is needed to construct them.
        Dim map As New Bitmap(976, 816)
        For Each f As Form In New Form() {New FormMain, New FormAbout, New FormSnesMap(map), New FormAnalysisMap(map),
                                          New FormIsoMap(New Bitmap(3536, 2276)), New FormSaveData, New FormNewSlot(2)}
            ' As in NewSaveData, showing FormMain brings up the splash, so a close handler is set
            ' up only for that form.
            If TypeOf f Is FormMain Then WhenShown(Of FormSplash)(Sub(s) s.Close())
            f.Show()
            Assert.True(f.Visible, f.Name)
            ' Each window must have its icon set once shown.
            Assert.NotNull(f.Icon)
            f.Close()
            f.Dispose()
        Next
    End Sub
End Class
