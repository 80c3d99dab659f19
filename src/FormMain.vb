''' <summary>
''' Runs the main window of a save-file editor: it holds at most one open SaveData, shows it in a
''' single MDI child of type FormSaveData, and routes every File and Slot menu command to that data.
''' New, Open and Close first close all child windows and stop if any of them stays open, so unsaved
''' work is never dropped silently. After each change a slot handler sets the child's
''' Flag_HasUnsavedChanges, then calls UpdateControls, which recomputes menu and context-menu states
''' from CurSaveData and ClipboardSlot, and UpdatePreview. ClipboardSlot is kept across New, Open
''' and Close, so a city copied from one save can be pasted into another.
''' </summary>
Public Class FormMain

    'Program-level
    Dim CurSaveData As SaveData

    'Save/open; exit program; close current SCURK file
    Dim CurFilePath As String = ""

    'Copy/paste slots
    Dim ClipboardSlot As City = Nothing

    'Program-level
    Dim Splash As New FormSplash

    'Save/open; exit program; close current SCURK file
    Private Sub ProcessNew()

        'Close all children forms
        If MdiChildren.Length > 0 Then
            ' Each child is asked to close; a child whose closing is cancelled stays in
            ' MdiChildren, and the check after the loop detects that.
            For Each child As Form In MdiChildren
                child.Close()
            Next
        End If

        'Abort if saving failed
        If MdiChildren.Length > 0 Then Exit Sub

        'Initialize new data
        CurSaveData = New SaveData
        ' An empty path tells ProcessSave that this data has no file yet, so the first Save asks
        ' for a location.
        CurFilePath = ""
        ' The new data goes to exactly one child window; UpdateControls and the slot handlers
        ' later reach that window as MdiChildren(0).
        Dim child2 As New FormSaveData(CurSaveData)
        child2.MdiParent = Me
        child2.Show()

        'Update interface
        UpdateControls()

    End Sub

    'Save/open; exit program; close current SCURK file
    Private Sub ProcessOpen()

        'Close all children forms
        If MdiChildren.Length > 0 Then
            ' The same close-and-check sequence as ProcessNew: if any child refuses to close, the
            ' open is abandoned before any state changes.
            For Each child As Form In MdiChildren
                child.Close()
            Next
        End If

        'Abort if saving failed
        If MdiChildren.Length > 0 Then Exit Sub

        'The current data closes with its window
        CurSaveData = Nothing
        ' Path and data are cleared before the dialog opens, so cancelling or failing the open
        ' leaves the program in the no-data state.
        CurFilePath = ""
        ' The menus are disabled directly here because no child window exists any more to update.
        DisableSaveDataMenus()

        'Let user pick file
        Dim FileDig As New OpenFileDialog
        FileDig.Title = "Open SaveData"
        ' Only .srm files are listed in the dialog, though its filter does not check the file
        ' contents.
        FileDig.Filter = "SNES Save RAM Files|*.srm"
        If FileDig.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            ' A cancelled dialog plays the back sound; the current data was already closed with
            ' its window above.
            My.Computer.Audio.Play(My.Resources.sBack, AudioPlayMode.Background)
            Exit Sub
        End If

        'Start loading...
        Me.SuspendLayout()
        ' A small wait window is shown while the file is read and parsed, which happens on the UI
        ' thread.
        Dim Wait As New FormPleaseWait
        ' The wait window is placed at an offset of (92, 200) from the main window's top-left
        ' corner on screen, and TopMost keeps it in front.
        Wait.Location = Me.Location + New Point(92, 200)
        Wait.TopMost = True
        Wait.Show()
        ' DoEvents lets the wait window paint before the blocking read and parse start.
        Windows.Forms.Application.DoEvents()

        Dim ReadData() As Byte
        Dim NewSaveData As SaveData
        ' Two nested Try blocks give separate messages: the outer one for a failed file read, the
        ' inner one for bytes that SaveData.FromBytes cannot parse.
        Try
            ReadData = IO.File.ReadAllBytes(FileDig.FileName)

            Try
                ' Parsing goes into a local variable, so CurSaveData is only replaced by a fully
                ' built SaveData.
                NewSaveData = SaveData.FromBytes(ReadData)
            Catch ex As Exception
                ' On a parse failure the wait window is closed and layout resumed before exiting,
                ' and the program stays in the no-data state set earlier.
                MsgBox("Invalid SaveData format or unreadable file. It might be a valid save file which uses Maxis' proprietary compression routine.", MsgBoxStyle.Exclamation, "Open SaveData")
                Wait.Close()
                Me.ResumeLayout()
                Exit Sub
            End Try

        Catch ex As Exception
            ' A read failure (missing file, no access) takes the same cleanup path as a parse
            ' failure, but shows a different message.
            MsgBox("Unable to read from the specified location.", MsgBoxStyle.Exclamation, "Open SaveData")
            Wait.Close()
            Me.ResumeLayout()
            Exit Sub
        End Try

        ' The new data and path are set only after both the read and the parse succeeded.
        CurSaveData = NewSaveData
        ' The chosen path becomes the target for later plain Save commands.
        CurFilePath = FileDig.FileName
        ' The new data is shown in a fresh child window, replacing the ones closed at the start.
        Dim child2 As New FormSaveData(CurSaveData)
        child2.MdiParent = Me
        child2.Show()

        'Update interface
        UpdateControls()

        '...Done
        Wait.Close()
        ' Layout resumes only after the child is shown and the controls are updated.
        Me.ResumeLayout()

    End Sub

    'Update interface
    Private Sub UpdateControls()

        ' Each state here comes from CurSaveData and ClipboardSlot alone, so this method can be
        ' called after any change to keep the menus consistent.
        CloseSaveDataToolStripMenuItem.Enabled = (CurSaveData IsNot Nothing)

        ' The Slot submenus open whenever any data is loaded; the items inside them are then
        ' enabled one by one.
        Slot1ToolStripMenuItem.Enabled = (CurSaveData IsNot Nothing)
        Slot2ToolStripMenuItem.Enabled = (CurSaveData IsNot Nothing)

        ' Paste needs both loaded data and a copied city. Because ClipboardSlot survives closing a
        ' file, Paste becomes available again as soon as another SaveData is opened.
        Slot1PasteToolStripMenuItem.Enabled = (CurSaveData IsNot Nothing) And (ClipboardSlot IsNot Nothing)
        Slot2PasteToolStripMenuItem.Enabled = (CurSaveData IsNot Nothing) And (ClipboardSlot IsNot Nothing)
        ' Each main-menu rule is copied onto the matching context-menu item in the first child
        ' window, so both ways of giving a command agree.
        CType(MdiChildren(0), FormSaveData).Slot1PasteContextMenuItem.Enabled = (CurSaveData IsNot Nothing) And (ClipboardSlot IsNot Nothing)
        CType(MdiChildren(0), FormSaveData).Slot2PasteContextMenuItem.Enabled = (CurSaveData IsNot Nothing) And (ClipboardSlot IsNot Nothing)

        If CurSaveData IsNot Nothing Then
            ' Saving is offered only if at least one slot is present; with both slots absent, Save
            ' and Save As stay disabled even if other data changed.
            SaveSaveDataToolStripMenuItem.Enabled = CurSaveData.SaveFile1Present Or CurSaveData.SaveFile2Present
            SaveSaveDataAsToolStripMenuItem.Enabled = CurSaveData.SaveFile1Present Or CurSaveData.SaveFile2Present

            ' Edit, Copy, Export, Deactivate, Delete and Maps all depend only on whether the slot
            ' is present.
            Slot1EditToolStripMenuItem.Enabled = CurSaveData.SaveFile1Present
            Slot2EditToolStripMenuItem.Enabled = CurSaveData.SaveFile2Present
            CType(MdiChildren(0), FormSaveData).Slot1EditContextMenuItem.Enabled = CurSaveData.SaveFile1Present
            CType(MdiChildren(0), FormSaveData).Slot2EditContextMenuItem.Enabled = CurSaveData.SaveFile2Present

            Slot1CopyToolStripMenuItem.Enabled = CurSaveData.SaveFile1Present
            Slot2CopyToolStripMenuItem.Enabled = CurSaveData.SaveFile2Present
            CType(MdiChildren(0), FormSaveData).Slot1CopyContextMenuItem.Enabled = CurSaveData.SaveFile1Present
            CType(MdiChildren(0), FormSaveData).Slot2CopyContextMenuItem.Enabled = CurSaveData.SaveFile2Present

            Slot1ExportToolStripMenuItem.Enabled = CurSaveData.SaveFile1Present
            Slot2ExportToolStripMenuItem.Enabled = CurSaveData.SaveFile2Present
            CType(MdiChildren(0), FormSaveData).Slot1ExportContextMenuItem.Enabled = CurSaveData.SaveFile1Present
            CType(MdiChildren(0), FormSaveData).Slot2ExportContextMenuItem.Enabled = CurSaveData.SaveFile2Present

            Slot1DeactivateToolStripMenuItem.Enabled = CurSaveData.SaveFile1Present
            Slot2DeactivateToolStripMenuItem.Enabled = CurSaveData.SaveFile2Present
            CType(MdiChildren(0), FormSaveData).Slot1DeactivateContextMenuItem.Enabled = CurSaveData.SaveFile1Present
            CType(MdiChildren(0), FormSaveData).Slot2DeactivateContextMenuItem.Enabled = CurSaveData.SaveFile2Present

            ' Reactivate is offered only for a slot that is not present but still holds a city
            ' other than City.Empty. Example: slot 1 deactivated with its city kept gives
            ' SaveFile1Present False and a non-empty city, so Reactivate is enabled and Edit is
            ' disabled.
            Slot1ReactivateToolStripMenuItem.Enabled = (Not CurSaveData.SaveFile1Present) And (CurSaveData.Slot1City <> City.Empty)
            Slot2ReactivateToolStripMenuItem.Enabled = (Not CurSaveData.SaveFile2Present) And (CurSaveData.Slot2City <> City.Empty)
            CType(MdiChildren(0), FormSaveData).Slot1ReactivateContextMenuItem.Enabled = (Not CurSaveData.SaveFile1Present) And (CurSaveData.Slot1City <> City.Empty)
            CType(MdiChildren(0), FormSaveData).Slot2ReactivateContextMenuItem.Enabled = (Not CurSaveData.SaveFile2Present) And (CurSaveData.Slot2City <> City.Empty)

            ' Delete follows the same rule as Deactivate; a slot that is absent cannot be deleted
            ' again from the menu.
            Slot1DeleteToolStripMenuItem.Enabled = CurSaveData.SaveFile1Present
            Slot2DeleteToolStripMenuItem.Enabled = CurSaveData.SaveFile2Present
            CType(MdiChildren(0), FormSaveData).Slot1DeleteContextMenuItem.Enabled = CurSaveData.SaveFile1Present
            CType(MdiChildren(0), FormSaveData).Slot2DeleteContextMenuItem.Enabled = CurSaveData.SaveFile2Present

            Slot1MapsToolStripMenuItem.Enabled = CurSaveData.SaveFile1Present
            Slot2MapsToolStripMenuItem.Enabled = CurSaveData.SaveFile2Present
            CType(MdiChildren(0), FormSaveData).Slot1MapsContextMenuItem.Enabled = CurSaveData.SaveFile1Present
            CType(MdiChildren(0), FormSaveData).Slot2MapsContextMenuItem.Enabled = CurSaveData.SaveFile2Present
        End If

        ' The property grid is refreshed so it shows values changed by the slot command that just
        ' ran.
        If MdiChildren.Length > 0 Then
            CType(MdiChildren(0), FormSaveData).PropertyGridMain.Refresh()
        End If

    End Sub

    'Update interface
    Private Sub DisableSaveDataMenus()
        ' With no SaveData open, nothing but New and Open is offered.
        CloseSaveDataToolStripMenuItem.Enabled = False
        ' Save and Save As are disabled along with Close, so no save can run while CurSaveData is
        ' Nothing.
        SaveSaveDataToolStripMenuItem.Enabled = False
        SaveSaveDataAsToolStripMenuItem.Enabled = False
        ' Disabling the Slot submenus hides every per-slot command at once, so those items are not
        ' disabled one by one here.
        Slot1ToolStripMenuItem.Enabled = False
        Slot2ToolStripMenuItem.Enabled = False
    End Sub

    'Update interface
    Private Sub UpdatePreview(ByVal slotNum As Integer)

        ' The preview is delegated to the child window, and only while both data and a child
        ' exist; otherwise nothing happens.
        If CurSaveData IsNot Nothing Then
            If MdiChildren.Length > 0 Then
                CType(MdiChildren(0), FormSaveData).UpdatePreview(slotNum)
            End If
        End If

    End Sub

    'File save
    Public Function ProcessSave() As Boolean

        'If currently no opened save file, ask for storage location
        If CurFilePath = "" Then
            ' A file with no path yet is saved by asking for a location, which makes the first
            ' Save behave like Save As.
            Dim FileDig As New SaveFileDialog
            FileDig.Title = "Save SaveData As"
            FileDig.Filter = "SNES Save RAM Files|*.srm"
            If FileDig.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ' Returning False on cancel tells the caller that nothing was written, so the
                ' unsaved-changes flag stays set.
                My.Computer.Audio.Play(My.Resources.sBack, AudioPlayMode.Background)
                Return False
            End If

            'Write to file
            Try
                ' The whole SaveData is turned into bytes by ToBytes and written in one call; any
                ' exception is reported and counted as failure.
                IO.File.WriteAllBytes(FileDig.FileName, CurSaveData.ToBytes)
            Catch ex As Exception
                MsgBox("Unable to write to the specified location.", MsgBoxStyle.Exclamation, "Save SaveData")
                Return False
            End Try

            'Change current opened save file
            CurFilePath = FileDig.FileName
            ' The path is stored only after a successful write, so a failed first save still
            ' leaves the data without a path.
            Return True
        End If

        'If currently has opened file, write details
        Try
            ' With a known path the file is overwritten in place without asking.
            IO.File.WriteAllBytes(CurFilePath, CurSaveData.ToBytes)
        Catch ex As Exception
            MsgBox("Unable to write to the specified location.", MsgBoxStyle.Exclamation, "Save SaveData")
            ' A failed write returns False, and the caller then leaves the unsaved state and the
            ' save notice unchanged.
            Return False
        End Try

        'Done
        Return True
    End Function

    'Program-level
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The splash is modal, so the main window appears only after the splash closes.
        Splash.ShowDialog()
    End Sub

    'File>New SaveData...
    Private Sub NewSaveDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewSaveDataToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        'Save/open; exit program; close current SCURK file
        ProcessNew()

    End Sub

    'File>Open SaveData...
    Private Sub OpenSaveDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenSaveDataToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        'Save/open; exit program; close current SCURK file
        ProcessOpen()

    End Sub

    'File>Save SaveData
    Private Sub SaveSaveDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveSaveDataToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        'Save file
        If ProcessSave() Then

            'Done
            CType(MdiChildren(0), FormSaveData).Flag_HasUnsavedChanges = False

            'Saving...
            Me.SuspendLayout()
            ' The notice and sound run only when ProcessSave returns True, after the child's
            ' unsaved flag has been cleared.
            Dim notice As New FormSaveComplete
            ' The notice is placed relative to both the main window and the child window's
            ' position, plus an offset of (87, 202).
            notice.Location = Me.Location + MdiChildren(0).Location + New Point(87, 202)
            notice.Show()
            ' DoEvents paints the notice before StartClose is called on it.
            Windows.Forms.Application.DoEvents()
            notice.StartClose()
            My.Computer.Audio.Play(My.Resources.sav, AudioPlayMode.Background)
            Me.ResumeLayout()
        End If

    End Sub

    'File>Save SaveData As...
    Private Sub SaveSaveDataAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveSaveDataAsToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        'Let user pick file
        Dim FileDig As New SaveFileDialog
        ' Save As always asks for a location, even when the data already has a path.
        FileDig.Title = "Save SaveData As"
        FileDig.Filter = "SNES Save RAM Files|*.srm"
        If FileDig.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            My.Computer.Audio.Play(My.Resources.sBack, AudioPlayMode.Background)
            Exit Sub
        Else
            Try
                ' The bytes are written before the path or the unsaved flag change, so a failed
                ' write keeps the old path and state.
                IO.File.WriteAllBytes(FileDig.FileName, CurSaveData.ToBytes)
            Catch ex As Exception
                MsgBox("Unable to write to the specified location.", MsgBoxStyle.Exclamation, "Save SaveData")
                ' A failed write shows a message and exits without a save notice.
                Exit Sub
            End Try

            'Done
            Me.SuspendLayout()
            Dim notice As New FormSaveComplete
            notice.Location = Me.Location + MdiChildren(0).Location + New Point(87, 202)
            notice.Show()
            Windows.Forms.Application.DoEvents()
            notice.StartClose()
            My.Computer.Audio.Play(My.Resources.sav, AudioPlayMode.Background)
            Me.ResumeLayout()
            ' The new path becomes the target of later plain Save commands.
            CurFilePath = FileDig.FileName
            ' The unsaved flag is cleared last, only after the write has succeeded.
            CType(MdiChildren(0), FormSaveData).Flag_HasUnsavedChanges = False

        End If

    End Sub

    'File>Close SaveData
    Private Sub CloseSaveDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseSaveDataToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        'Close all children forms
        If MdiChildren.Length > 0 Then
            ' Closing follows the same close-and-check rule as New and Open, so a child that
            ' refuses to close keeps the data loaded.
            For Each child As Form In MdiChildren
                child.Close()
            Next
        End If

        'Abort if saving failed
        If MdiChildren.Length > 0 Then Exit Sub

        'Clear current data and path
        CurSaveData = Nothing
        ' Clearing the path means a later New starts without a file, as ProcessNew also does.
        CurFilePath = ""

        'Update interface
        DisableSaveDataMenus()

    End Sub

    'File>Exit
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        'Close program
        Me.Close()
    End Sub

    'Blip
    Private Sub FileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileToolStripMenuItem.Click
        ' Opening the File menu only plays the sound; the menu states come from UpdateControls and
        ' DisableSaveDataMenus.
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
    End Sub

    'Blip
    Private Sub Slot1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1ToolStripMenuItem.Click
        ' Opening the Slot #1 menu only plays the sound.
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
    End Sub

    'Blip
    Private Sub Slot2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2ToolStripMenuItem.Click
        ' Opening the Slot #2 menu only plays the sound.
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
    End Sub

#Region "Slot #1"

    'Slot #1 > New...
    Friend Sub Slot1NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1NewToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        'Preferences
        Dim Result As City
        ' The dialog receives the slot number; cancelling it leaves the slot unchanged.
        Dim frm As New FormNewSlot(1)
        If frm.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        'Get scenario
        If frm.IsEmptyMap = False Then
            ' A scenario picked in the dialog becomes a city built by City.FromScenario. Any ScnID
            ' that is not one of the seven listed cases, including Freeland itself, falls through
            ' to Freeland.
            Select Case frm.ScnID
                Case SCURK.Components.ScenarioType.SanFrancisco
                    Result = City.FromScenario(SCURK.Components.ScenarioType.SanFrancisco)
                Case SCURK.Components.ScenarioType.Bern
                    Result = City.FromScenario(SCURK.Components.ScenarioType.Bern)
                Case SCURK.Components.ScenarioType.Tokyo
                    Result = City.FromScenario(SCURK.Components.ScenarioType.Tokyo)
                Case SCURK.Components.ScenarioType.Detroit
                    Result = City.FromScenario(SCURK.Components.ScenarioType.Detroit)
                Case SCURK.Components.ScenarioType.Boston
                    Result = City.FromScenario(SCURK.Components.ScenarioType.Boston)
                Case SCURK.Components.ScenarioType.Rio
                    Result = City.FromScenario(SCURK.Components.ScenarioType.Rio)
                Case SCURK.Components.ScenarioType.LasVegas
                    Result = City.FromScenario(SCURK.Components.ScenarioType.LasVegas)
                Case Else
                    Result = City.FromScenario(SCURK.Components.ScenarioType.Freeland)
            End Select
        Else
            ' An empty map comes from the GZip-compressed resource s0, which is decompressed and
            ' then parsed by City.FromBytes.
            Result = City.FromBytes(DecompressGZip(My.Resources.s0))
        End If

        ' The name chosen in the dialog replaces the one in the scenario or template city.
        Result.Name = frm.SelName
        ' Every new city starts with its camera top-left at (-7, -6), whatever scenario it came
        ' from.
        Result.CameraTopLeft_X = -7
        Result.CameraTopLeft_Y = -6
        ' The clone is stored in slot 1, and then the slot is reactivated, the same two steps that
        ' paste and import take after replacing a city.
        CurSaveData.Slot1City = Result.Clone
        CurSaveData.Reactivate(1)
        ' The new city is marked as unsaved; it reaches the file only through Save or Save As.
        CType(MdiChildren(0), FormSaveData).Flag_HasUnsavedChanges = True

        'Update interface
        UpdateControls()
        ' The preview is redrawn after the menu states are recomputed.
        UpdatePreview(1)

    End Sub

    'Slot #1 > Edit...
    Friend Sub Slot1EditToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1EditToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        If CurSaveData IsNot Nothing Then
            ' The guard matches the menu rule, so Edit also does nothing if reached while the slot
            ' is absent.
            If CurSaveData.SaveFile1Present = False Then Exit Sub

            'Preferences
            Dim frm As New FormCityEditor(CurSaveData.Slot1City)
            ' The editor works on the slot's city; a cancel returns before anything is written
            ' back.
            If frm.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
            ' On OK a clone of the editor's CurCity replaces the slot's city.
            CurSaveData.Slot1City = frm.CurCity.Clone
            CType(MdiChildren(0), FormSaveData).Flag_HasUnsavedChanges = True

            'Update interface
            UpdatePreview(1)
            UpdateControls()
        End If

    End Sub

    'Slot #1 > Copy
    Friend Sub Slot1CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1CopyToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        ' Copying fills only ClipboardSlot and changes nothing in the SaveData, so the unsaved
        ' flag is not touched.
        If CurSaveData IsNot Nothing Then
            ' An absent slot cannot be copied, even if it still holds a deactivated city.
            If CurSaveData.SaveFile1Present = False Then Exit Sub

            'Copy City contents
            ClipboardSlot = CurSaveData.Slot1City.Clone

            'Update interface
            UpdateControls()
        End If

    End Sub

    'Slot #1 > Paste
    Friend Sub Slot1PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1PasteToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        ' Paste is guarded by the clipboard, not by the target slot's state, so it works on absent
        ' slots as well.
        If CurSaveData IsNot Nothing Then
            ' Nothing has been copied yet, so there is nothing to paste.
            If ClipboardSlot Is Nothing Then Exit Sub

            'If present, confirm
            If CurSaveData.Slot1City <> City.Empty Then
                ' Confirmation is asked whenever the target city is not City.Empty, including a
                ' deactivated slot that still holds data.
                Dim Result As DialogResult = MsgBox("Pasting will overwrite the slot's data. Proceed?", MsgBoxStyle.OkCancel, "Paste")
                If Result = Windows.Forms.DialogResult.Cancel Then Exit Sub
            End If

            'Paste City contents
            CurSaveData.Slot1City = ClipboardSlot.Clone
            ' After a paste the slot is reactivated, so pasting into a deactivated slot brings it
            ' back.
            CurSaveData.Reactivate(1)
            CType(MdiChildren(0), FormSaveData).Flag_HasUnsavedChanges = True

            'Update interface
            UpdateControls()
            UpdatePreview(1)
        End If

    End Sub

    'Slot #1 > Import...
    Friend Sub Slot1ImportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1ImportToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        ' The overwrite confirmation comes before the file dialog, so cancelling either one leaves
        ' the slot unchanged.
        If CurSaveData IsNot Nothing Then
            'If present, confirm
            If CurSaveData.Slot1City <> City.Empty Then
                Dim Result As DialogResult = MsgBox("Importing will overwrite the slot's data. Proceed?", MsgBoxStyle.OkCancel, "Import")
                If Result = Windows.Forms.DialogResult.Cancel Then Exit Sub
            End If

            'Let user pick file
            Dim FileDig As New OpenFileDialog
            FileDig.Title = "Import Slot"
            ' .sc files hold one slot's city in the same GZip format that Export writes.
            FileDig.Filter = "SNES SimCity Files|*.sc"
            If FileDig.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                My.Computer.Audio.Play(My.Resources.sBack, AudioPlayMode.Background)
                Exit Sub
            End If

            'Read file
            Dim ReadData() As Byte
            ' Reading, decompressing, checking the length and parsing each fail on their own, and
            ' each shows a message and leaves the slot unchanged.
            Try
                ReadData = IO.File.ReadAllBytes(FileDig.FileName)
            Catch ex As Exception
                MsgBox("Unable to read from the specified location.", MsgBoxStyle.Exclamation, "Import Slot")
                Exit Sub
            End Try

            'To GZip->City format
            Try
                ' Data that is not valid GZip throws here and is reported as an invalid slot.
                ReadData = DecompressGZip(ReadData)
            Catch ex As Exception
                MsgBox("Invalid slot format.", MsgBoxStyle.Exclamation, "Import Slot")
                Exit Sub
            End Try
            ' The decompressed city data must be exactly 16368 bytes. Example: a file that
            ' decompresses to 16000 bytes is rejected before City.FromBytes is called.
            If ReadData.Length <> 16368 Then
                MsgBox("Invalid slot format.", MsgBoxStyle.Exclamation, "Import Slot")
                Exit Sub
            End If
            Dim NewCity As City
            Try
                ' Parsing errors from City.FromBytes are caught and reported with the same message
                ' as a bad format.
                NewCity = City.FromBytes(ReadData).Clone
            Catch ex As Exception
                MsgBox("Invalid slot format.", MsgBoxStyle.Exclamation, "Import Slot")
                Exit Sub
            End Try

            'Change current slot's City data
            CurSaveData.Slot1City = NewCity.Clone
            ' The imported city replaces the slot and the slot is reactivated, as in paste.
            CurSaveData.Reactivate(1)
            CType(MdiChildren(0), FormSaveData).Flag_HasUnsavedChanges = True

            'Update interface
            UpdateControls()
            UpdatePreview(1)
        End If

    End Sub

    'Slot #1 > Export...
    Friend Sub Slot1ExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1ExportToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        If CurSaveData IsNot Nothing Then
            ' Export needs a present slot; a deactivated city cannot be exported from here.
            If CurSaveData.SaveFile1Present = False Then Exit Sub

            'Let user pick file
            Dim FileDig As New SaveFileDialog
            FileDig.Title = "Export Slot"
            FileDig.Filter = "SNES SimCity Files|*.sc"
            ' The city's name is used as the default file name in the dialog.
            FileDig.FileName = CurSaveData.Slot1City.Name
            If FileDig.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                My.Computer.Audio.Play(My.Resources.sBack, AudioPlayMode.Background)
                Exit Sub
            End If

            'Get City data
            Dim CityData() As Byte = CurSaveData.Slot1City.ToBytes

            'To GZip format
            CityData = CompressGZip(CityData)

            'Write to file
            Try
                ' A failed write is only reported; the SaveData is not changed by an export in any
                ' case.
                IO.File.WriteAllBytes(FileDig.FileName, CityData)
            Catch ex As Exception
                MsgBox("Unable to write to the specified location.", MsgBoxStyle.Exclamation, "Export Slot")
            End Try
        End If

    End Sub

    'Slot #1 > Deactivate
    Friend Sub Slot1DeactivateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1DeactivateToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        If CurSaveData IsNot Nothing Then
            ' Only a present slot can be deactivated.
            If CurSaveData.SaveFile1Present = False Then Exit Sub

            'If present, confirm
            Dim Result As DialogResult = MsgBox("Deactivating the slot makes its data inaccessible to the game—it will treat the slot as empty, but will not erase the slot's data. Proceed?", MsgBoxStyle.OkCancel, "Deactivate Slot")
            ' Deactivate keeps the city data, which is what later lets Reactivate bring the slot
            ' back.
            If Result = Windows.Forms.DialogResult.Cancel Then
                My.Computer.Audio.Play(My.Resources.sBack, AudioPlayMode.Background)
                Exit Sub
            End If

            'Deactivate slot
            CurSaveData.Deactivate(1)
            ' Deactivation changes the SaveData, so it counts as an unsaved change.
            CType(MdiChildren(0), FormSaveData).Flag_HasUnsavedChanges = True

            'Update interface
            UpdateControls()
            UpdatePreview(1)
        End If

    End Sub

    'Slot #1 > Reactivate
    Friend Sub Slot1ReactivateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1ReactivateToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        If CurSaveData IsNot Nothing Then
            ' Reactivation needs a city other than City.Empty, the same rule UpdateControls uses
            ' for this item.
            If CurSaveData.Slot1City = City.Empty Then Exit Sub

            'Reactivate slot
            CurSaveData.Reactivate(1)
            ' The slot's existing city is kept as it is; only its active state is set again.
            CType(MdiChildren(0), FormSaveData).Flag_HasUnsavedChanges = True

            'Update interface
            UpdateControls()
            UpdatePreview(1)
        End If

    End Sub

    'Slot #1 > Delete
    Friend Sub Slot1DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1DeleteToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        If CurSaveData IsNot Nothing Then
            ' Only a present slot can be deleted from this command.
            If CurSaveData.SaveFile1Present = False Then Exit Sub

            'Confirm
            Dim Result As DialogResult = MsgBox("Deleting the slot will erase the slot's data. Proceed?", MsgBoxStyle.OkCancel, "Delete Slot")
            If Result = Windows.Forms.DialogResult.Cancel Then
                My.Computer.Audio.Play(My.Resources.sBack, AudioPlayMode.Background)
                Exit Sub
            End If

            'Delete slot
            CurSaveData.Delete(1)
            ' The deletion affects only the SaveData in memory until the file is saved.
            CType(MdiChildren(0), FormSaveData).Flag_HasUnsavedChanges = True

            'Update interface
            UpdateControls()
            UpdatePreview(1)
        End If

    End Sub

    'Slot #1 > Maps > Full City Map (SNES)...
    Friend Sub Slot1FullCityMapSNESToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1FullCityMapSNESToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        If CurSaveData IsNot Nothing Then
            ' Maps are offered only for a present slot.
            If CurSaveData.SaveFile1Present = False Then Exit Sub

            'Get map
            Dim _city = CurSaveData.Slot1City
            ' The slot's tiles are passed to the SNES-style image builder and then assigned back
            ' to the local city.
            Dim _tiles = _city.Tiles
            Dim mapTemp = GetSnesMapImage(_tiles)
            _city.Tiles = _tiles

            'Show
            Dim win As New FormSnesMap(mapTemp)
            ' The map window is modal, so the main window waits until it is closed.
            win.ShowDialog()
        End If

    End Sub

    'Slot #1 > Maps > Full City Map (Analysis)...
    Friend Sub Slot1FullCityMapAnalysisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1FullCityMapAnalysisToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        If CurSaveData IsNot Nothing Then
            ' Only a present slot has an analysis map.
            If CurSaveData.SaveFile1Present = False Then Exit Sub

            'Get map
            Dim _city = CurSaveData.Slot1City
            Dim _tiles = _city.Tiles
            ' The same tile data as the SNES map is drawn by the analysis image builder.
            Dim mapTemp = GetAnalysisMapImage(_tiles)
            _city.Tiles = _tiles

            'Show
            Dim win As New FormAnalysisMap(mapTemp)
            win.ShowDialog()
        End If

    End Sub

    'Slot #1 > Maps > Full City Map (Isometric)...
    Friend Sub Slot1FullCityMapIsometricToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1FullCityMapIsometricToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        If CurSaveData IsNot Nothing Then
            If CurSaveData.SaveFile1Present = False Then Exit Sub

            'Get map
            Dim _city = CurSaveData.Slot1City
            Dim _tiles = _city.Tiles
            ' The isometric view is built from the same tile data by GetIsoMapImage.
            Dim mapTemp = GetIsoMapImage(_tiles)
            _city.Tiles = _tiles

            'Show
            Dim win As New FormIsoMap(mapTemp)
            win.ShowDialog()
        End If

    End Sub

#End Region
#Region "Slot #2"

    'Slot #2 > New...
    Friend Sub Slot2NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2NewToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        'Preferences
        Dim Result As City
        ' Slot 2 follows the same New flow as slot 1, with slot number 2 passed to the dialog and
        ' to Reactivate.
        Dim frm As New FormNewSlot(2)
        If frm.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        'Get scenario
        If frm.IsEmptyMap = False Then
            ' As in slot 1, any scenario ID other than the seven listed gives Freeland.
            Select Case frm.ScnID
                Case SCURK.Components.ScenarioType.SanFrancisco
                    Result = City.FromScenario(SCURK.Components.ScenarioType.SanFrancisco)
                Case SCURK.Components.ScenarioType.Bern
                    Result = City.FromScenario(SCURK.Components.ScenarioType.Bern)
                Case SCURK.Components.ScenarioType.Tokyo
                    Result = City.FromScenario(SCURK.Components.ScenarioType.Tokyo)
                Case SCURK.Components.ScenarioType.Detroit
                    Result = City.FromScenario(SCURK.Components.ScenarioType.Detroit)
                Case SCURK.Components.ScenarioType.Boston
                    Result = City.FromScenario(SCURK.Components.ScenarioType.Boston)
                Case SCURK.Components.ScenarioType.Rio
                    Result = City.FromScenario(SCURK.Components.ScenarioType.Rio)
                Case SCURK.Components.ScenarioType.LasVegas
                    Result = City.FromScenario(SCURK.Components.ScenarioType.LasVegas)
                Case Else
                    Result = City.FromScenario(SCURK.Components.ScenarioType.Freeland)
            End Select
        Else
            ' The empty template is the same s0 resource used for slot 1.
            Result = City.FromBytes(DecompressGZip(My.Resources.s0))
        End If

        Result.Name = frm.SelName
        ' New slot-2 cities also start with their camera top-left at (-7, -6).
        Result.CameraTopLeft_X = -7
        Result.CameraTopLeft_Y = -6
        ' A clone replaces slot 2's city, and then the slot is reactivated.
        CurSaveData.Slot2City = Result.Clone
        CurSaveData.Reactivate(2)
        CType(MdiChildren(0), FormSaveData).Flag_HasUnsavedChanges = True

        'Update interface
        UpdateControls()
        UpdatePreview(2)

    End Sub

    'Slot #2 > Edit...
    Friend Sub Slot2EditToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2EditToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        If CurSaveData IsNot Nothing Then
            ' Editing needs slot 2 to be present, as the menu rule requires.
            If CurSaveData.SaveFile2Present = False Then Exit Sub

            'Preferences
            Dim frm As New FormCityEditor(CurSaveData.Slot2City)
            If frm.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
            ' Only an OK result writes the edited city back, as a clone.
            CurSaveData.Slot2City = frm.CurCity.Clone
            CType(MdiChildren(0), FormSaveData).Flag_HasUnsavedChanges = True

            'Update interface
            UpdatePreview(2)
            UpdateControls()
        End If

    End Sub

    'Slot #2 > Copy
    Friend Sub Slot2CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2CopyToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        If CurSaveData IsNot Nothing Then
            ' Copying from slot 2 overwrites whatever slot was copied before; ClipboardSlot holds
            ' a single city.
            If CurSaveData.SaveFile2Present = False Then Exit Sub

            'Copy City contents
            ClipboardSlot = CurSaveData.Slot2City.Clone

            'Update interface
            UpdateControls()
        End If

    End Sub

    'Slot #2 > Paste
    Friend Sub Slot2PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2PasteToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        If CurSaveData IsNot Nothing Then
            ' Pasting into slot 2 works whichever slot the city was copied from, so it also copies
            ' cities between slots.
            If ClipboardSlot Is Nothing Then Exit Sub

            'If present, confirm
            If CurSaveData.Slot2City <> City.Empty Then
                Dim Result As DialogResult = MsgBox("Pasting will overwrite the slot's data. Proceed?", MsgBoxStyle.OkCancel, "Paste")
                If Result = Windows.Forms.DialogResult.Cancel Then Exit Sub
            End If

            'Paste City contents
            CurSaveData.Slot2City = ClipboardSlot.Clone
            ' Pasting reactivates slot 2.
            CurSaveData.Reactivate(2)
            CType(MdiChildren(0), FormSaveData).Flag_HasUnsavedChanges = True

            'Update interface
            UpdateControls()
            UpdatePreview(2)
        End If

    End Sub

    'Slot #2 > Import...
    Friend Sub Slot2ImportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2ImportToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        If CurSaveData IsNot Nothing Then
            'If present, confirm
            If CurSaveData.Slot2City <> City.Empty Then
                ' The confirmation comes before the file dialog, as in slot 1.
                Dim Result As DialogResult = MsgBox("Importing will overwrite the slot's data. Proceed?", MsgBoxStyle.OkCancel, "Import")
                If Result = Windows.Forms.DialogResult.Cancel Then Exit Sub
            End If

            'Let user pick file
            Dim FileDig As New OpenFileDialog
            FileDig.Title = "Import Slot"
            FileDig.Filter = "SNES SimCity Files|*.sc"
            If FileDig.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                My.Computer.Audio.Play(My.Resources.sBack, AudioPlayMode.Background)
                Exit Sub
            End If

            'Read file
            Dim ReadData() As Byte
            Try
                ReadData = IO.File.ReadAllBytes(FileDig.FileName)
            Catch ex As Exception
                MsgBox("Unable to read from the specified location.", MsgBoxStyle.Exclamation, "Import Slot")
                Exit Sub
            End Try

            'To GZip->City format
            Try
                ' Decompression failure, a wrong length and a parse error each end the import with
                ' the same message.
                ReadData = DecompressGZip(ReadData)
            Catch ex As Exception
                MsgBox("Invalid slot format.", MsgBoxStyle.Exclamation, "Import Slot")
                Exit Sub
            End Try
            ' The same 16368-byte length check as slot 1 is applied before parsing.
            If ReadData.Length <> 16368 Then
                MsgBox("Invalid slot format.", MsgBoxStyle.Exclamation, "Import Slot")
                Exit Sub
            End If
            Dim NewCity As City
            Try
                NewCity = City.FromBytes(ReadData)
            Catch ex As Exception
                MsgBox("Invalid slot format.", MsgBoxStyle.Exclamation, "Import Slot")
                Exit Sub
            End Try

            'Change current slot's City data
            CurSaveData.Slot2City = NewCity.Clone
            CurSaveData.Reactivate(2)
            CType(MdiChildren(0), FormSaveData).Flag_HasUnsavedChanges = True

            'Update interface
            UpdateControls()
            UpdatePreview(2)
        End If

    End Sub

    'Slot #2 > Export...
    Friend Sub Slot2ExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2ExportToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        If CurSaveData IsNot Nothing Then
            If CurSaveData.SaveFile2Present = False Then Exit Sub

            'Let user pick file
            Dim FileDig As New SaveFileDialog
            FileDig.Title = "Export Slot"
            FileDig.Filter = "SNES SimCity Files|*.sc"
            ' Slot 2's city name is the default export file name.
            FileDig.FileName = CurSaveData.Slot2City.Name
            If FileDig.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                My.Computer.Audio.Play(My.Resources.sBack, AudioPlayMode.Background)
                Exit Sub
            End If

            'Get City data
            Dim CityData() As Byte = CurSaveData.Slot2City.ToBytes

            'To GZip format
            CityData = CompressGZip(CityData)

            'Write to file
            Try
                IO.File.WriteAllBytes(FileDig.FileName, CityData)
            Catch ex As Exception
                MsgBox("Unable to write to the specified location.", MsgBoxStyle.Exclamation, "Export Slot")
            End Try
        End If

    End Sub

    'Slot #2 > Deactivate
    Friend Sub Slot2DeactivateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2DeactivateToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        If CurSaveData IsNot Nothing Then
            If CurSaveData.SaveFile2Present = False Then Exit Sub

            'If present, confirm
            Dim Result As DialogResult = MsgBox("Deactivating the slot makes its data inaccessible to the game—it will treat the slot as empty, but will not erase the slot's data. Proceed?", MsgBoxStyle.OkCancel, "Deactivate Slot")
            If Result = Windows.Forms.DialogResult.Cancel Then
                My.Computer.Audio.Play(My.Resources.sBack, AudioPlayMode.Background)
                Exit Sub
            End If

            'Deactivate slot
            CurSaveData.Deactivate(2)
            CType(MdiChildren(0), FormSaveData).Flag_HasUnsavedChanges = True

            'Update interface
            UpdateControls()
            UpdatePreview(2)
        End If

    End Sub

    'Slot #2 > Reactivate
    Friend Sub Slot2ReactivateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2ReactivateToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        If CurSaveData IsNot Nothing Then
            ' Without a non-empty city there is nothing to reactivate.
            If CurSaveData.Slot2City = City.Empty Then Exit Sub

            'Reactivate slot
            CurSaveData.Reactivate(2)
            CType(MdiChildren(0), FormSaveData).Flag_HasUnsavedChanges = True

            'Update interface
            UpdateControls()
            UpdatePreview(2)
        End If

    End Sub

    'Slot #2 > Delete
    Friend Sub Slot2DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2DeleteToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        If CurSaveData IsNot Nothing Then
            If CurSaveData.SaveFile2Present = False Then Exit Sub

            'Confirm
            Dim Result As DialogResult = MsgBox("Deleting the slot will erase the slot's data. Proceed?", MsgBoxStyle.OkCancel, "Delete Slot")
            If Result = Windows.Forms.DialogResult.Cancel Then
                My.Computer.Audio.Play(My.Resources.sBack, AudioPlayMode.Background)
                Exit Sub
            End If

            'Delete slot
            CurSaveData.Delete(2)
            CType(MdiChildren(0), FormSaveData).Flag_HasUnsavedChanges = True

            'Update interface
            UpdateControls()
            UpdatePreview(2)
        End If

    End Sub

    'Slot #2 > Maps > Full City Map (SNES)...
    Friend Sub Slot2FullCityMapSNESToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2FullCityMapSNESToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        If CurSaveData IsNot Nothing Then
            If CurSaveData.SaveFile2Present = False Then Exit Sub

            'Get map
            Dim _city = CurSaveData.Slot2City
            ' Slot 2's tiles feed the SNES map builder and are assigned back to the local city
            ' afterwards.
            Dim _tiles = _city.Tiles
            Dim mapTemp = GetSnesMapImage(_tiles)
            _city.Tiles = _tiles

            'Show
            Dim win As New FormSnesMap(mapTemp)
            win.ShowDialog()
        End If

    End Sub

    'Slot #2 > Maps > Full City Map (Analysis)...
    Friend Sub Slot2FullCityMapAnalysisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2FullCityMapAnalysisToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        If CurSaveData IsNot Nothing Then
            If CurSaveData.SaveFile2Present = False Then Exit Sub

            'Get map
            Dim _city = CurSaveData.Slot2City
            Dim _tiles = _city.Tiles
            ' The analysis map for slot 2 is built the same way as for slot 1.
            Dim mapTemp = GetAnalysisMapImage(_tiles)
            _city.Tiles = _tiles

            'Show
            Dim win As New FormAnalysisMap(mapTemp)
            win.ShowDialog()
        End If

    End Sub

    'Slot #2 > Maps > Full City Map (Isometric)...
    Friend Sub Slot2FullCityMapIsometricToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2FullCityMapIsometricToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        If CurSaveData IsNot Nothing Then
            If CurSaveData.SaveFile2Present = False Then Exit Sub

            'Get map
            Dim _city = CurSaveData.Slot2City
            Dim _tiles = _city.Tiles
            ' The isometric map for slot 2 uses GetIsoMapImage on the slot's tiles.
            Dim mapTemp = GetIsoMapImage(_tiles)
            _city.Tiles = _tiles

            'Show
            Dim win As New FormIsoMap(mapTemp)
            win.ShowDialog()
        End If

    End Sub

#End Region

    'Program-level
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        'Blip
        My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)

        ' The About window is modal and does not depend on whether any data is loaded.
        Dim frm As New FormAbout
        frm.ShowDialog()
    End Sub
End Class
