' Shows one SaveData in a property grid beside preview images of its two city slots, as an MDI
' child whose parent must be FormMain. Load draws both previews and then binds the grid.
' Flag_AutoUpdate is raised around that binding, so only later grid edits set
' Flag_HasUnsavedChanges. Double-clicks and context-menu items on a preview do no work here: each
' one calls the matching slot handler on FormMain. On close, unsaved edits bring up a
' Yes/No/Cancel prompt, and saving goes through FormMain.ProcessSave.
Option Explicit On

Public Class FormSaveData
    ''' <summary>
    ''' Set by both constructors before the form loads. Load and UpdatePreview read it without a
    ''' null check, so it must not be Nothing when the form is shown.
    ''' </summary>
    Public CurSaveData As SaveData
    Public ClipboardTiles(,) As Components.TileType = Nothing
    ''' <summary>
    ''' Set True only by a grid edit made while Flag_AutoUpdate is False. This class clears it only
    ''' when the user answers Yes on closing and FormMain.ProcessSave returns True.
    ''' </summary>
    Public Flag_HasUnsavedChanges As Boolean = False
    ''' <summary>
    ''' Raised only around the SelectedObject assignment in Load, then lowered again.
    ''' </summary>
    Private Flag_AutoUpdate As Boolean = False 'Iff set, don't set Unsaved flag.
    Public Sub New()
        'SUB: BLANK SAVEDATA CONSTRUCTOR
        InitializeComponent()
        ' A fresh SaveData gives Load and UpdatePreview an object to read even when no data was
        ' passed in.
        CurSaveData = New SaveData()
    End Sub
    Public Sub New(ByVal sd As SaveData)
        'SUB: PASSED SAVEDATA CONSTRUCTOR
        InitializeComponent()
        ' The form displays and edits the instance it was given.
        CurSaveData = sd
    End Sub
    ''' <summary>
    ''' Redraws the preview of slot 1 or 2. Any other slotNum leaves both images unchanged. The
    ''' fourth argument is True only when the slot's SaveFile flag is False and its city is not
    ''' equal to City.Empty(). For example, a slot with no file flag holding a non-empty city passes
    ''' True, and a slot whose file flag is set passes False. Because VB's And does not
    ''' short-circuit, the City comparison runs in every case. The result is cloned so the
    ''' PictureBox keeps its own image, and CType turns Clone's Object back into an Image.
    ''' </summary>
    Public Sub UpdatePreview(ByVal slotNum As Integer)
        If slotNum = 1 Then
            PBoxSlot1Preview.Image = CType( _
                GetSaveFileCityPreview(CurSaveData.Slot1City.Name, _
                CurSaveData.Slot1City.Tiles, 1, _
                ((Not CurSaveData.SaveFile1Present) And (CurSaveData.Slot1City <> City.Empty()))).Clone(), Image)
        ElseIf slotNum = 2 Then
            ' Same as slot 1, but reads the slot 2 fields and passes 2 as the slot number.
            PBoxSlot2Preview.Image = CType( _
                GetSaveFileCityPreview(CurSaveData.Slot2City.Name, _
                CurSaveData.Slot2City.Tiles, 2, _
                ((Not CurSaveData.SaveFile2Present) And (CurSaveData.Slot2City <> City.Empty()))).Clone(), Image)
        End If
    End Sub

#Region "internal Sub"
    ''' <summary>
    ''' Places the form at the top-left of its container, then refreshes both previews before the
    ''' grid is bound.
    ''' </summary>
    Private Sub FormSaveData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'SUB: OPENED
        Location = New Point(0, 0)
        UpdatePreview(1)
        UpdatePreview(2)
        ' With the flag raised, any PropertyValueChanged fired while the grid binds exits early
        ' and does not mark the data unsaved.
        Flag_AutoUpdate = True
        ' Layout is suspended so the grid's rebuild is laid out once, when ResumeLayout runs.
        SuspendLayout()
        PropertyGridMain.SelectedObject = CurSaveData
        ResumeLayout()
        ' Lowered after binding, so from here on edits made in the grid count as unsaved changes.
        Flag_AutoUpdate = False
    End Sub
    ''' <summary>
    ''' The form prompts only when there are unsaved edits. Yes saves through FormMain. If that save
    ''' returns False, the close is cancelled and the flag stays set. No closes and drops the edits.
    ''' Cancel keeps the form open.
    ''' </summary>
    Private Sub FormSaveData_FormClosing( _
            ByVal sender As Object, _
            ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'SUB: CLOSING
        If Flag_HasUnsavedChanges = True Then
            ' The MsgBoxResult is cast to DialogResult. Both enumerations give Yes, No and Cancel
            ' the same numeric values, so the comparisons below work.
            Dim dr As DialogResult = CType(MsgBox("Save changes to current SaveData?", MsgBoxStyle.YesNoCancel, "Close SaveData"), DialogResult)
            If dr = DialogResult.Yes Then
                ' ProcessSave runs on FormMain's side. This form acts only on its Boolean result.
                If FormMain.ProcessSave() Then
                    Flag_HasUnsavedChanges = False
                Else
                    e.Cancel = True
                End If
            ElseIf dr = DialogResult.Cancel Then
                e.Cancel = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' If slot 1's SaveFile1Present flag is set, a double-click opens the edit action. Otherwise it
    ''' opens the new action. Either way it goes through FormMain, so MdiParent must be a FormMain.
    ''' </summary>
    Private Sub PBoxSlot1Preview_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBoxSlot1Preview.DoubleClick
        'SUB: SLOT PREVIEW DOUBLE CLICK
        If CurSaveData.SaveFile1Present Then
            CType(MdiParent, FormMain).Slot1EditToolStripMenuItem_Click(Me, New System.EventArgs)
        Else
            CType(MdiParent, FormMain).Slot1NewToolStripMenuItem_Click(Me, New System.EventArgs)
        End If
    End Sub
    ''' <summary>
    ''' Same choice as for slot 1, made with SaveFile2Present and the slot 2 handlers on FormMain.
    ''' </summary>
    Private Sub PBoxSlot2Preview_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBoxSlot2Preview.DoubleClick
        'SUB: SLOT PREVIEW DOUBLE CLICK
        If CurSaveData.SaveFile2Present Then
            CType(MdiParent, FormMain).Slot2EditToolStripMenuItem_Click(Me, New System.EventArgs)
        Else
            CType(MdiParent, FormMain).Slot2NewToolStripMenuItem_Click(Me, New System.EventArgs)
        End If
    End Sub
    ''' <summary>
    ''' Every edit made in the grid while Flag_AutoUpdate is False marks the SaveData as having
    ''' unsaved changes.
    ''' </summary>
    Private Sub PropertyGridMain_PropertyValueChanged( _
            ByVal s As System.Object, _
            ByVal e As System.Windows.Forms.PropertyValueChangedEventArgs) Handles PropertyGridMain.PropertyValueChanged
        'SUB: PROPERTY VALUE CHANGED
        If Flag_AutoUpdate Then Exit Sub
        Flag_HasUnsavedChanges = True
    End Sub
    ''' <summary>
    ''' Each slot 1 context-menu handler from here on calls the FormMain handler of the same action
    ''' for slot 1. It passes this form as sender and a new EventArgs, so the behaviour lives in
    ''' FormMain and matches its menu.
    ''' </summary>
    Private Sub Slot1NewContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1NewContextMenuItem.Click
        'SUB: SLOT 1 NEW
        CType(MdiParent, FormMain).Slot1NewToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    Private Sub Slot1EditContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1EditContextMenuItem.Click
        'SUB: SLOT 1 EDIT
        CType(MdiParent, FormMain).Slot1EditToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    Private Sub Slot1CopyContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1CopyContextMenuItem.Click
        'SUB: SLOT 1 COPY
        CType(MdiParent, FormMain).Slot1CopyToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    Private Sub Slot1PasteContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1PasteContextMenuItem.Click
        'SUB: SLOT 1 PASTE
        CType(MdiParent, FormMain).Slot1PasteToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    Private Sub Slot1ImportContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1ImportContextMenuItem.Click
        'SUB: SLOT 1 IMPORT
        CType(MdiParent, FormMain).Slot1ImportToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    Private Sub Slot1ExportContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1ExportContextMenuItem.Click
        'SUB: SLOT 1 EXPORT
        CType(MdiParent, FormMain).Slot1ExportToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    ''' <summary>
    ''' Deactivate and Reactivate are forwarded as they are. This form decides nothing about which
    ''' of them applies.
    ''' </summary>
    Private Sub Slot1DeactivateContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1DeactivateContextMenuItem.Click
        'SUB: SLOT 1 DEACTIVATE
        CType(MdiParent, FormMain).Slot1DeactivateToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    Private Sub Slot1ReactivateContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1ReactivateContextMenuItem.Click
        'SUB: SLOT 1 REACTIVATE
        CType(MdiParent, FormMain).Slot1ReactivateToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    Private Sub Slot1DeleteContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1DeleteContextMenuItem.Click
        'SUB: SLOT 1 DELETE
        CType(MdiParent, FormMain).Slot1DeleteToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    ''' <summary>
    ''' The three full-city-map items differ only in which FormMain map handler they call: SNES,
    ''' analysis or isometric style.
    ''' </summary>
    Private Sub Slot1FullCityMapSNESContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1FullCityMapSNESContextMenuItem.Click
        'SUB: SLOT 1 FULL CITY MAP; SNES STYLE
        CType(MdiParent, FormMain).Slot1FullCityMapSNESToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    Private Sub Slot1FullCityMapAnalysisContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1FullCityMapAnalysisContextMenuItem.Click
        'SUB: SLOT 1 FULL CITY MAP; ANALYSIS STYLE
        CType(MdiParent, FormMain).Slot1FullCityMapAnalysisToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    Private Sub Slot1FullCityMapIsometricContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot1FullCityMapIsometricContextMenuItem.Click
        'SUB: SLOT 1 FULL CITY MAP; ISOMETRIC STYLE
        CType(MdiParent, FormMain).Slot1FullCityMapIsometricToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    ''' <summary>
    ''' The slot 2 handlers mirror the slot 1 group one for one, calling FormMain's Slot2 handlers
    ''' instead.
    ''' </summary>
    Private Sub Slot2NewContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2NewContextMenuItem.Click
        'SUB: SLOT 2 NEW
        CType(MdiParent, FormMain).Slot2NewToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    Private Sub Slot2EditContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2EditContextMenuItem.Click
        'SUB: SLOT 2 EDIT
        CType(MdiParent, FormMain).Slot2EditToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    Private Sub Slot2CopyContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2CopyContextMenuItem.Click
        'SUB: SLOT 2 COPY
        CType(MdiParent, FormMain).Slot2CopyToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    Private Sub Slot2PasteContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2PasteContextMenuItem.Click
        'SUB: SLOT 2 PASTE
        CType(MdiParent, FormMain).Slot2PasteToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    Private Sub Slot2ImportContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2ImportContextMenuItem.Click
        'SUB: SLOT 2 IMPORT
        CType(MdiParent, FormMain).Slot2ImportToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    Private Sub Slot2ExportContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2ExportContextMenuItem.Click
        'SUB: SLOT 2 EXPORT
        CType(MdiParent, FormMain).Slot2ExportToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    Private Sub Slot2DeactivateContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2DeactivateContextMenuItem.Click
        'SUB: SLOT 2 DEACTIVATE
        CType(MdiParent, FormMain).Slot2DeactivateToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    Private Sub Slot2ReactivateContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2ReactivateContextMenuItem.Click
        'SUB: SLOT 2 REACTIVATE
        CType(MdiParent, FormMain).Slot2ReactivateToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    Private Sub Slot2DeleteContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2DeleteContextMenuItem.Click
        'SUB: SLOT 2 DELETE
        CType(MdiParent, FormMain).Slot2DeleteToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    ''' <summary>
    ''' Slot 2 counterparts of the three map-style forwards, again passing this form as sender.
    ''' </summary>
    Private Sub Slot2FullCityMapSNESContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2FullCityMapSNESContextMenuItem.Click
        'SUB: SLOT 2 FULL CITY MAP; SNES STYLE
        CType(MdiParent, FormMain).Slot2FullCityMapSNESToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    Private Sub Slot2FullCityMapAnalysisContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2FullCityMapAnalysisContextMenuItem.Click
        'SUB: SLOT 2 FULL CITY MAP; ANALYSIS STYLE
        CType(MdiParent, FormMain).Slot2FullCityMapAnalysisToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
    Private Sub Slot2FullCityMapIsometricContextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot2FullCityMapIsometricContextMenuItem.Click
        'SUB: SLOT 2 FULL CITY MAP; ISOMETRIC STYLE
        CType(MdiParent, FormMain).Slot2FullCityMapIsometricToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub
#End Region

End Class
