''' <summary>
''' Slot #1/#2: New, Copy/Paste, Import/Export, Deactivate/Reactivate/Delete and the slot
''' previews' right-click menus.
''' </summary>
Public Class SlotTests

    <Fact>
    Public Sub NewSlotFiltersTheNameAndStartsTheChosenScenario()
        Dim sd As SaveData = Nothing
        Using main As FormMain = NewSaveData(sd)
            Dim okWithoutName As Boolean = True
            Dim caret As Integer = -1
            ' Checks the name filter before confirming. With an empty name, OK is disabled.
            ' Assigning "A\B-C,1!" leaves "AB-C,1" after the backslash and the exclamation mark
            ' are dropped.
            WhenShown(Of FormNewSlot)(Sub(f)
                                          f.TextBoxName.Text = ""
                                          okWithoutName = f.ButtonOK.Enabled
                                          f.TextBoxName.Text = "A\B-C,1!"
                                          ' A refused character typed mid-name leaves the caret where it was.
                                          f.TextBoxName.SelectionStart = 3
                                          ' Replacing the empty selection at index 3 with the
                                          ' refused "!" keeps SelectionStart at 3 rather than
                                          ' moving it to 4.
                                          f.TextBoxName.SelectedText = "!"
                                          caret = f.TextBoxName.SelectionStart
                                          ' The asserts below show that starting map index 3 gives
                                          ' the Tokyo scenario.
                                          f.ComboBoxStartingMap.SelectedIndex = 3
                                          f.ButtonOK.PerformClick()
                                      End Sub)
            ' The handler is set up before this click, and it confirms the dialog once it appears.
            main.Slot2NewToolStripMenuItem.PerformClick()

            Assert.False(okWithoutName)
            Assert.Equal(3, caret)
            Assert.True(sd.SaveFile2Present)
            Assert.Equal("AB-C,1", sd.Slot2City.Name)
            Assert.Equal(CityMode.Scenario, sd.Slot2City.Mode)
            Assert.Equal(ScenarioType.Tokyo, sd.Slot2City.ScenarioID)
            ' Creating a slot marks the window as having unsaved changes and enables Slot #2 >
            ' Edit.
            Assert.True(Child(main).Flag_HasUnsavedChanges)
            Assert.True(main.Slot2EditToolStripMenuItem.Enabled)
        End Using
    End Sub

    <Theory>
    <InlineData(ScenarioType.SanFrancisco)>
    <InlineData(ScenarioType.Bern)>
    <InlineData(ScenarioType.Tokyo)>
    <InlineData(ScenarioType.Detroit)>
    <InlineData(ScenarioType.Boston)>
    <InlineData(ScenarioType.Rio)>
    <InlineData(ScenarioType.LasVegas)>
    <InlineData(ScenarioType.Freeland)>
    Public Sub EachScenarioStartsInScenarioModeWithItsId(scn As ScenarioType)
        Dim c As City = City.FromScenario(scn)
        Assert.Equal(CityMode.Scenario, c.Mode)
        Assert.Equal(scn, c.ScenarioID)
        ' Only the first and last of the ten history entries are checked. The first is NewMayor
        ' and the last is still Empty.
        Assert.Equal(HistoryEventType.NewMayor, c.Last10HistoryEvents(0).EventType)
        Assert.Equal(HistoryEventType.Empty, c.Last10HistoryEvents(9).EventType)
    End Sub

    <Fact>
    Public Sub EmptyMapIsEmptyLand()
        ' Decompresses the gzip resource s0 into a city in City mode. The 2D Tiles array is
        ' flattened so that every tile can be checked for EmptyLand.
        Dim c As City = City.FromBytes(DecompressGZip(Global.SCURK.My.Resources.s0))
        Assert.Equal(CityMode.City, c.Mode)
        Assert.All(c.Tiles.Cast(Of TileType)(), Sub(t) Assert.Equal(TileType.EmptyLand, t))
    End Sub

    <Fact>
    Public Sub PasteGivesACopyAndAsksBeforeOverwriting()
        Dim sd As SaveData = Nothing
        Using main As FormMain = NewSaveData(sd)
            NewSlot(main, 1, "SOURCE")
            ' Copy enables Paste on the other slot. The first paste goes into an empty slot, so no
            ' message box is set up for it.
            main.Slot1CopyToolStripMenuItem.PerformClick()
            Assert.True(main.Slot2PasteToolStripMenuItem.Enabled)
            main.Slot2PasteToolStripMenuItem.PerformClick()

            Assert.True(sd.SaveFile2Present)
            Assert.Equal("SOURCE", sd.Slot2City.Name)
            ' Changing slot 2 leaves slot 1's tile at EmptyLand. This shows that Paste gave an
            ' independent copy rather than a shared City.
            sd.Slot2City.Tiles(0, 0) = TileType.Water_NoCoast_A
            Assert.Equal(TileType.EmptyLand, sd.Slot1City.Tiles(0, 0))

            Dim target As City = sd.Slot2City
            ' Pasting onto a filled slot asks first. The Cancel answer keeps the very same City
            ' instance in slot 2.
            Dim message = AnswerMessageBox("Cancel")
            main.Slot2PasteToolStripMenuItem.PerformClick()
            Assert.Equal("Pasting will overwrite the slot's data. Proceed?", message())
            Assert.Same(target, sd.Slot2City)
        End Using
    End Sub

    <Fact>
    Public Sub ExportedSlotImportsIntoTheOtherSlot()
        Dim file As String = TempPath(".sc")
        Dim sd As SaveData = Nothing
        Using main As FormMain = NewSaveData(sd)
            NewSlot(main, 1, "EXPORTED", 5)
            ' Changing a tile makes the comparison cover map data as well as the name.
            sd.Slot1City.Tiles(7, 8) = TileType.Water_NoCoast_C
            AnswerFileDialog(file)
            main.Slot1ExportToolStripMenuItem.PerformClick()
            ' A WhenShown handler acts only once, so each dialog answer is set up just before its
            ' own click, even though both use the same path.
            AnswerFileDialog(file)
            main.Slot2ImportToolStripMenuItem.PerformClick()

            Assert.True(sd.SaveFile2Present)
            Assert.True(sd.Slot2City = sd.Slot1City)
            Assert.Equal(TileType.Water_NoCoast_C, sd.Slot2City.Tiles(7, 8))
        End Using
    End Sub

    <Fact>
    Public Sub ImportRefusesWhatIsNotASlotFile()
        Dim c As City = City.FromScenario(ScenarioType.Rio)
        ' Compressing with CompressGZip and decompressing with DecompressGZip gives back bytes
        ' that City.FromBytes accepts and that equal the original city.
        Dim record As Byte() = DecompressGZip(CompressGZip(c.ToBytes))
        Assert.True(City.FromBytes(record) = c)
        ' These bytes are not gzip data, so DecompressGZip throws. ThrowsAny accepts any exception
        ' type.
        Assert.ThrowsAny(Of Exception)(Sub() DecompressGZip(New Byte() {&HFF, &HFF, &HFF, &HFF, 1, 2, 3}))
        ' Valid gzip data holding 100 zero bytes decompresses, but City.FromBytes refuses it. An
        ' import therefore has to pass both layers.
        Assert.Throws(Of ArgumentOutOfRangeException)(Sub() City.FromBytes(DecompressGZip(CompressGZip(New Byte(99) {}))))

        Dim file As String = TempPath(".sc")
        ' The same 100-byte payload is written as a slot file. Importing it shows the message and
        ' leaves slot 1 absent.
        IO.File.WriteAllBytes(file, CompressGZip(New Byte(99) {}))
        Dim sd As SaveData = Nothing
        Using main As FormMain = NewSaveData(sd)
            AnswerFileDialog(file)
            Dim message = AnswerMessageBox("OK")
            main.Slot1ImportToolStripMenuItem.PerformClick()
            Assert.Equal("Invalid slot format.", message())
            Assert.False(sd.SaveFile1Present)
        End Using
    End Sub

    <Fact>
    Public Sub DeactivateKeepsTheCityReactivateBringsItBackDeleteErasesIt()
        Dim sd As SaveData = Nothing
        Using main As FormMain = NewSaveData(sd)
            NewSlot(main, 1, "KEPT")
            ' Deactivate asks first, and the box is answered OK.
            AnswerMessageBox("OK")
            main.Slot1DeactivateToolStripMenuItem.PerformClick()
            ' Checks through a round trip to bytes. The slot is marked absent, but its city, named
            ' KEPT, is still stored, so Reactivate is enabled.
            Dim saved As SaveData = SaveData.FromBytes(sd.ToBytes)
            Assert.False(saved.SaveFile1Present)
            Assert.Equal("KEPT", saved.Slot1City.Name)
            Assert.True(main.Slot1ReactivateToolStripMenuItem.Enabled)

            main.Slot1ReactivateToolStripMenuItem.PerformClick()
            Assert.True(SaveData.FromBytes(sd.ToBytes).SaveFile1Present)

            ' Clears the flag first so that the later assert proves Delete itself sets it.
            Child(main).Flag_HasUnsavedChanges = False
            AnswerMessageBox("OK")
            main.Slot1DeleteToolStripMenuItem.PerformClick()
            Assert.True(Child(main).Flag_HasUnsavedChanges)
            saved = SaveData.FromBytes(sd.ToBytes)
            Assert.False(saved.SaveFile1Present)
            ' Delete stores City.Empty and disables Reactivate.
            Assert.True(saved.Slot1City = City.Empty)
            Assert.False(main.Slot1ReactivateToolStripMenuItem.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub CancelledDeactivateLeavesTheSlotActive()
        Dim sd As SaveData = Nothing
        Using main As FormMain = NewSaveData(sd)
            NewSlot(main, 2, "STAYS")
            ' The Cancel answer on Deactivate leaves slot 2 present.
            Dim message = AnswerMessageBox("Cancel")
            main.Slot2DeactivateToolStripMenuItem.PerformClick()
            Assert.StartsWith("Deactivating the slot", message())
            Assert.True(sd.SaveFile2Present)
        End Using
    End Sub

    <Fact>
    Public Sub PreviewMenusAndDoubleClickCallTheMainMenuHandlers()
        Dim sd As SaveData = Nothing
        Using main As FormMain = NewSaveData(sd)
            Dim window As FormSaveData = Child(main)
            ' Double-clicking the empty slot 2 preview opens the New Slot dialog. Pressing OK with
            ' the defaults creates "NEW CITY", as checked below.
            WhenShown(Of FormNewSlot)(Sub(f) f.ButtonOK.PerformClick())
            ' Raise calls the protected OnDoubleClick, so the form's Handles clauses run as they
            ' would for a real double-click.
            Raise(window.PBoxSlot2Preview, "DoubleClick", EventArgs.Empty)
            Assert.True(sd.SaveFile2Present)
            Assert.True(window.Slot2CopyContextMenuItem.Enabled)

            ' Copies slot 2 from its context menu and pastes into slot 1. Slot 1 is empty, so no
            ' confirmation is needed.
            window.Slot2CopyContextMenuItem.PerformClick()
            window.Slot1PasteContextMenuItem.PerformClick()
            Assert.Equal("NEW CITY", sd.Slot1City.Name)

            Dim editorShown As Boolean = False
            ' Double-clicking a filled preview opens the city editor, which the handler closes
            ' with Cancel.
            WhenShown(Of FormCityEditor)(Sub(ed)
                                             editorShown = True
                                             ed.ButtonCancel.PerformClick()
                                         End Sub)
            Raise(window.PBoxSlot1Preview, "DoubleClick", EventArgs.Empty)
            Assert.True(editorShown)
        End Using
    End Sub
End Class
