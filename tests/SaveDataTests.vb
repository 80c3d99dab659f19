''' <summary>
''' Open, Save, Save As, Close and Exit, and the save data properties.
''' </summary>
Public Class SaveDataTests

    ''' <summary>
    ''' Fills both slots from different sources. Slot 1 is the Tokyo scenario with tile (3,4)
    ''' changed. Slot 2 is the city decoded from the gzip resource s0. The name "TWO, 2" checks that
    ''' a comma and a space survive the round trip.
    ''' </summary>
    Private Shared Function SaveWithBothSlots() As SaveData
        Dim sd As New SaveData
        sd.Slot1City = City.FromScenario(ScenarioType.Tokyo)
        sd.Slot1City.Name = "ONE"
        sd.Slot1City.Tiles(3, 4) = TileType.Water_NoCoast_B
        sd.Slot2City = City.FromBytes(DecompressGZip(Global.SCURK.My.Resources.s0))
        sd.Slot2City.Name = "TWO, 2"
        ' Reactivate marks each slot present. The later SaveFile1Present and SaveFile2Present
        ' checks depend on this.
        sd.Reactivate(1)
        sd.Reactivate(2)
        sd.Flag_Scn3TokyoComplete = True
        sd.Flag_DebugMemorySet = True
        Return sd
    End Function

    <Fact>
    Public Sub SavedFileOpensAsTheSameSaveWithMatchingChecksums()
        Dim sd As SaveData = SaveWithBothSlots()
        Dim file As String = TempPath(".srm")
        ' Goes through a real file so that the test covers the bytes as they are written to disk.
        IO.File.WriteAllBytes(file, sd.ToBytes)
        Dim bytes As Byte() = IO.File.ReadAllBytes(file)
        Dim back As SaveData = SaveData.FromBytes(bytes)

        ' A save is 32768 bytes. Another test shows that one byte fewer is refused.
        Assert.Equal(32768, bytes.Length)
        Assert.True(back.SaveFile1Present, "1")
        Assert.True(back.SaveFile2Present, "2")
        Assert.True(back.Flag_Scn3TokyoComplete, "3")
        Assert.True(back.Flag_DebugMemorySet, "4")
        ' Compares the cities through City's = operator.
        Assert.True(back.Slot1City = sd.Slot1City, "5")
        Assert.True(back.Slot2City = sd.Slot2City, "6")
        Assert.Equal("TWO, 2", back.Slot2City.Name)
        Assert.Equal(TileType.Water_NoCoast_B, back.Slot1City.Tiles(3, 4))
        ' Header: slot checksums at 10-13, the header's own sum at 14-15; repeated at the end.
        Assert.Equal(GetChecksum(sd.Slot1City.ToBytes), BitConverter.ToUInt16(bytes, 10))
        Assert.Equal(GetChecksum(sd.Slot2City.ToBytes), BitConverter.ToUInt16(bytes, 12))
        ' The header sum covers only bytes 0 to 13: the 10 leading bytes and the two slot sums,
        ' but not itself.
        Assert.Equal(GetChecksum(bytes.Take(14).ToArray), BitConverter.ToUInt16(bytes, 14))
        ' 32752 is 32768 minus 16, so the file's last 16 bytes must repeat its first 16.
        Assert.Equal(bytes.Take(16), bytes.Skip(32752))
    End Sub

    <Fact>
    Public Sub FilesOfAnotherLengthOrWithoutTheSignatureAreRefused()
        ' A default SaveData supplies valid bytes. Each bad case changes one thing. Clearing byte
        ' 1 keeps the length but alters the content. Taking 32767 bytes keeps the content but is
        ' one byte short.
        Dim good As Byte() = New SaveData().ToBytes
        Dim unsigned As Byte() = CType(good.Clone, Byte())
        unsigned(1) = 0
        Assert.Throws(Of ArgumentOutOfRangeException)(Sub() SaveData.FromBytes(unsigned))
        Assert.Throws(Of ArgumentOutOfRangeException)(Sub() SaveData.FromBytes(good.Take(32767).ToArray))
    End Sub

    <Theory>
    <InlineData("Flag_Scn1SanFranComplete")>
    <InlineData("Flag_Scn2BernComplete")>
    <InlineData("Flag_Scn3TokyoComplete")>
    <InlineData("Flag_Scn4DetroitComplete")>
    <InlineData("Flag_Scn5BostonComplete")>
    <InlineData("Flag_Scn6RioComplete")>
    <InlineData("Flag_Scn7LasVegasComplete")>
    <InlineData("Flag_Scn8FreelandComplete")>
    <InlineData("Flag_DebugNoDisasters")>
    <InlineData("Flag_DebugNeedlessMoney")>
    <InlineData("Flag_DebugValveMax")>
    <InlineData("Flag_DebugWaterReclaim")>
    <InlineData("Flag_DebugMemorySet")>
    Public Sub EachFlagSetAloneReadsBackAlone(flag As String)
        ' Collects every property whose name starts with Flag_, so the loop also checks properties
        ' not listed in the InlineData rows.
        Dim flags = GetType(SaveData).GetProperties().Where(Function(p) p.Name.StartsWith("Flag_")).ToList()
        Dim sd As New SaveData
        GetType(SaveData).GetProperty(flag).SetValue(sd, True)
        Dim back As SaveData = SaveData.FromBytes(sd.ToBytes)
        For Each p In flags
            ' Each flag must read back True exactly when it is the one that was set. For example,
            ' with Flag_DebugValveMax set, Flag_DebugWaterReclaim must read False, so overlapping
            ' or shifted bits fail.
            Assert.Equal(p.Name = flag, CBool(p.GetValue(back)))
        Next
    End Sub

    <Fact>
    Public Sub OpenShowsTheSaveAndRefusesABadFileWithAMessage()
        Dim good As String = TempPath(".srm")
        IO.File.WriteAllBytes(good, SaveWithBothSlots().ToBytes)
        Dim bad As String = TempPath(".srm")
        ' A block of 32768 zero bytes has the right length, so it can only be refused because of
        ' its content.
        IO.File.WriteAllBytes(bad, New Byte(32767) {})
        Dim sd As SaveData = Nothing
        Using main As FormMain = NewSaveData(sd)
            ' The answer is set up before the click because the dialog opened by the click waits
            ' until the WhenShown timer answers it.
            AnswerFileDialog(good)
            main.OpenSaveDataToolStripMenuItem.PerformClick()
            Dim opened As SaveData = GetField(Of SaveData)(main, "CurSaveData")
            ' Opening replaces the SaveData made by NewSaveData, and the child window receives
            ' that same new instance.
            Assert.NotSame(sd, opened)
            Assert.Equal("ONE", opened.Slot1City.Name)
            Assert.Same(opened, Child(main).CurSaveData)
            Assert.True(main.Slot2EditToolStripMenuItem.Enabled)

            AnswerFileDialog(bad)
            ' The returned function is called only after the click, once the box has been answered
            ' and its text captured.
            Dim message = AnswerMessageBox("OK")
            main.OpenSaveDataToolStripMenuItem.PerformClick()
            Assert.StartsWith("Invalid SaveData format", message())
            ' After a refused open, the slot menus are disabled and no FormPleaseWait window is
            ' left open.
            Assert.False(main.Slot1ToolStripMenuItem.Enabled)
            Assert.Empty(Application.OpenForms.OfType(Of FormPleaseWait))
        End Using
    End Sub

    <Fact>
    Public Sub SaveAsWritesTheFileAndTheNoticeClosesItself()
        Dim sd As SaveData = Nothing
        Dim file As String = TempPath(".srm")
        Using main As FormMain = NewSaveData(sd)
            NewSlot(main, 1, "SAVED", 2)
            AnswerFileDialog(file)
            main.SaveSaveDataAsToolStripMenuItem.PerformClick()

            ' The file matches sd.ToBytes byte for byte.
            Assert.Equal(sd.ToBytes, IO.File.ReadAllBytes(file))
            Assert.Equal("SAVED", SaveData.FromBytes(IO.File.ReadAllBytes(file)).Slot1City.Name)
            Assert.False(Child(main).Flag_HasUnsavedChanges)
            Assert.Equal(file, GetField(Of String)(main, "CurFilePath"))
            Assert.Single(Application.OpenForms.OfType(Of FormSaveComplete))
            ' Pumping for 1300 ms lets the notice's timer run. The notice must be gone after that.
            Pump(1300)
            Assert.Empty(Application.OpenForms.OfType(Of FormSaveComplete))

            ' Save writes to the same file again without asking.
            sd.Flag_Scn1SanFranComplete = True
            ' No file dialog answer is set up here. Save reuses the CurFilePath that Save As
            ' stored.
            main.SaveSaveDataToolStripMenuItem.PerformClick()
            Assert.True(SaveData.FromBytes(IO.File.ReadAllBytes(file)).Flag_Scn1SanFranComplete)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingWithUnsavedChangesAsksAndCancelKeepsTheSaveOpen()
        Dim sd As SaveData = Nothing
        Using main As FormMain = NewSaveData(sd)
            ' Sets the flag directly so that closing has to ask.
            Child(main).Flag_HasUnsavedChanges = True
            Dim message = AnswerMessageBox("Cancel")
            ' The Cancel answer leaves the child window open and CurSaveData as the same instance.
            main.CloseSaveDataToolStripMenuItem.PerformClick()
            Assert.Equal("Save changes to current SaveData?", message())
            Assert.Single(main.MdiChildren)
            Assert.Same(sd, GetField(Of SaveData)(main, "CurSaveData"))

            AnswerMessageBox("No")
            ' The No answer discards the save: the child closes, CurSaveData becomes Nothing, and
            ' the slot and Close menu items are disabled.
            main.CloseSaveDataToolStripMenuItem.PerformClick()
            Assert.Empty(main.MdiChildren)
            Assert.Null(GetField(Of SaveData)(main, "CurSaveData"))
            Assert.False(main.Slot1ToolStripMenuItem.Enabled)
            Assert.False(main.CloseSaveDataToolStripMenuItem.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ExitWithUnsavedChangesAsksAndYesSaves()
        Dim sd As SaveData = Nothing
        Dim file As String = TempPath(".srm")
        ' The save data window saves through the default FormMain, the one the start makes.
        Dim main As FormMain = NewSaveData(sd, Global.SCURK.My.MyProject.Forms.FormMain)
        Child(main).Flag_HasUnsavedChanges = True
        ' With CurFilePath already set, the Yes answer saves to that path without a Save As
        ' dialog, and none is set up.
        SetField(main, "CurFilePath", file)

        Dim message = AnswerMessageBox("Cancel")
        ' This form is not in a Using block because Exit disposes it. After the Cancel answer, it
        ' must still be alive.
        main.ExitToolStripMenuItem.PerformClick()
        Assert.Equal("Save changes to current SaveData?", message())
        Assert.False(main.IsDisposed)

        AnswerMessageBox("Yes")
        main.ExitToolStripMenuItem.PerformClick()
        ' The Yes answer writes exactly the current save, then the form is disposed.
        Assert.Equal(sd.ToBytes, IO.File.ReadAllBytes(file))
        Assert.True(main.IsDisposed)
    End Sub
End Class
