<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.MenuStripMain = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewSaveDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenSaveDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveSaveDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveSaveDataAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseSaveDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileDivideerToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot1NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot1EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot1Divider1ToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.Slot1CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot1PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot1Divider2ToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.Slot1ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot1ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot1Divider3ToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.Slot1DeactivateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot1ReactivateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot1DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot1Divider4ToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.Slot1MapsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot1FullCityMapSNESToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot1FullCityMapAnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot1FullCityMapIsometricToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot2NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot2EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot2Divider1ToolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.Slot2CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot2PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot2Divider2ToolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.Slot2ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot2ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot2Divider3ToolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.Slot2DeactivateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot2ReactivateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot2DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot2Divider4ToolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.Slot2MapsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot2FullCityMapSNESToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot2FullCityMapAnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slot2FullCityMapIsometricToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStripMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStripMain
        '
        Me.MenuStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.Slot1ToolStripMenuItem, Me.Slot2ToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStripMain.Location = New System.Drawing.Point(0, 0)
        Me.MenuStripMain.Name = "MenuStripMain"
        Me.MenuStripMain.Size = New System.Drawing.Size(603, 24)
        Me.MenuStripMain.TabIndex = 1
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewSaveDataToolStripMenuItem, Me.OpenSaveDataToolStripMenuItem, Me.SaveSaveDataToolStripMenuItem, Me.SaveSaveDataAsToolStripMenuItem, Me.CloseSaveDataToolStripMenuItem, Me.FileDivideerToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'NewSaveDataToolStripMenuItem
        '
        Me.NewSaveDataToolStripMenuItem.Image = My.Resources.Resources.newfile
        Me.NewSaveDataToolStripMenuItem.Name = "NewSaveDataToolStripMenuItem"
        Me.NewSaveDataToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewSaveDataToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.NewSaveDataToolStripMenuItem.Text = "&New SaveData"
        '
        'OpenSaveDataToolStripMenuItem
        '
        Me.OpenSaveDataToolStripMenuItem.Image = My.Resources.Resources.open
        Me.OpenSaveDataToolStripMenuItem.Name = "OpenSaveDataToolStripMenuItem"
        Me.OpenSaveDataToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenSaveDataToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.OpenSaveDataToolStripMenuItem.Text = "&Open SaveData..."
        '
        'SaveSaveDataToolStripMenuItem
        '
        Me.SaveSaveDataToolStripMenuItem.Enabled = False
        Me.SaveSaveDataToolStripMenuItem.Image = My.Resources.Resources.save
        Me.SaveSaveDataToolStripMenuItem.Name = "SaveSaveDataToolStripMenuItem"
        Me.SaveSaveDataToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveSaveDataToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.SaveSaveDataToolStripMenuItem.Text = "&Save SaveData"
        '
        'SaveSaveDataAsToolStripMenuItem
        '
        Me.SaveSaveDataAsToolStripMenuItem.Enabled = False
        Me.SaveSaveDataAsToolStripMenuItem.Image = My.Resources.Resources.save_as
        Me.SaveSaveDataAsToolStripMenuItem.Name = "SaveSaveDataAsToolStripMenuItem"
        Me.SaveSaveDataAsToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveSaveDataAsToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.SaveSaveDataAsToolStripMenuItem.Text = "Save SaveData &As..."
        '
        'CloseSaveDataToolStripMenuItem
        '
        Me.CloseSaveDataToolStripMenuItem.Enabled = False
        Me.CloseSaveDataToolStripMenuItem.Image = My.Resources.Resources.close
        Me.CloseSaveDataToolStripMenuItem.Name = "CloseSaveDataToolStripMenuItem"
        Me.CloseSaveDataToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.CloseSaveDataToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.CloseSaveDataToolStripMenuItem.Text = "&Close SaveData"
        '
        'FileDivideerToolStripMenuItem
        '
        Me.FileDivideerToolStripMenuItem.Name = "FileDivideerToolStripMenuItem"
        Me.FileDivideerToolStripMenuItem.Size = New System.Drawing.Size(243, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.exitprog
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'Slot1ToolStripMenuItem
        '
        Me.Slot1ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Slot1NewToolStripMenuItem, Me.Slot1EditToolStripMenuItem, Me.Slot1Divider1ToolStripMenuItem, Me.Slot1CopyToolStripMenuItem, Me.Slot1PasteToolStripMenuItem, Me.Slot1Divider2ToolStripMenuItem, Me.Slot1ImportToolStripMenuItem, Me.Slot1ExportToolStripMenuItem, Me.Slot1Divider3ToolStripMenuItem, Me.Slot1DeactivateToolStripMenuItem, Me.Slot1ReactivateToolStripMenuItem, Me.Slot1DeleteToolStripMenuItem, Me.Slot1Divider4ToolStripMenuItem, Me.Slot1MapsToolStripMenuItem})
        Me.Slot1ToolStripMenuItem.Enabled = False
        Me.Slot1ToolStripMenuItem.Name = "Slot1ToolStripMenuItem"
        Me.Slot1ToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.Slot1ToolStripMenuItem.Text = "Slot #&1"
        '
        'Slot1NewToolStripMenuItem
        '
        Me.Slot1NewToolStripMenuItem.Image = My.Resources.Resources.newfile
        Me.Slot1NewToolStripMenuItem.Name = "Slot1NewToolStripMenuItem"
        Me.Slot1NewToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot1NewToolStripMenuItem.Text = "&New..."
        '
        'Slot1EditToolStripMenuItem
        '
        Me.Slot1EditToolStripMenuItem.Enabled = False
        Me.Slot1EditToolStripMenuItem.Image = My.Resources.Resources.icoEdit
        Me.Slot1EditToolStripMenuItem.Name = "Slot1EditToolStripMenuItem"
        Me.Slot1EditToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot1EditToolStripMenuItem.Text = "E&dit..."
        '
        'Slot1Divider1ToolStripMenuItem
        '
        Me.Slot1Divider1ToolStripMenuItem.Name = "Slot1Divider1ToolStripMenuItem"
        Me.Slot1Divider1ToolStripMenuItem.Size = New System.Drawing.Size(149, 6)
        '
        'Slot1CopyToolStripMenuItem
        '
        Me.Slot1CopyToolStripMenuItem.Enabled = False
        Me.Slot1CopyToolStripMenuItem.Image = My.Resources.Resources.icoCopy
        Me.Slot1CopyToolStripMenuItem.Name = "Slot1CopyToolStripMenuItem"
        Me.Slot1CopyToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot1CopyToolStripMenuItem.Text = "&Copy"
        '
        'Slot1PasteToolStripMenuItem
        '
        Me.Slot1PasteToolStripMenuItem.Enabled = False
        Me.Slot1PasteToolStripMenuItem.Image = My.Resources.Resources.icoPaste
        Me.Slot1PasteToolStripMenuItem.Name = "Slot1PasteToolStripMenuItem"
        Me.Slot1PasteToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot1PasteToolStripMenuItem.Text = "&Paste"
        '
        'Slot1Divider2ToolStripMenuItem
        '
        Me.Slot1Divider2ToolStripMenuItem.Name = "Slot1Divider2ToolStripMenuItem"
        Me.Slot1Divider2ToolStripMenuItem.Size = New System.Drawing.Size(149, 6)
        '
        'Slot1ImportToolStripMenuItem
        '
        Me.Slot1ImportToolStripMenuItem.Image = My.Resources.Resources.icoImport
        Me.Slot1ImportToolStripMenuItem.Name = "Slot1ImportToolStripMenuItem"
        Me.Slot1ImportToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot1ImportToolStripMenuItem.Text = "&Import..."
        '
        'Slot1ExportToolStripMenuItem
        '
        Me.Slot1ExportToolStripMenuItem.Enabled = False
        Me.Slot1ExportToolStripMenuItem.Image = My.Resources.Resources.icoExport
        Me.Slot1ExportToolStripMenuItem.Name = "Slot1ExportToolStripMenuItem"
        Me.Slot1ExportToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot1ExportToolStripMenuItem.Text = "&Export..."
        '
        'Slot1Divider3ToolStripMenuItem
        '
        Me.Slot1Divider3ToolStripMenuItem.Name = "Slot1Divider3ToolStripMenuItem"
        Me.Slot1Divider3ToolStripMenuItem.Size = New System.Drawing.Size(149, 6)
        '
        'Slot1DeactivateToolStripMenuItem
        '
        Me.Slot1DeactivateToolStripMenuItem.Enabled = False
        Me.Slot1DeactivateToolStripMenuItem.Image = My.Resources.Resources.icoDeactivate
        Me.Slot1DeactivateToolStripMenuItem.Name = "Slot1DeactivateToolStripMenuItem"
        Me.Slot1DeactivateToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot1DeactivateToolStripMenuItem.Text = "&Deactivate"
        '
        'Slot1ReactivateToolStripMenuItem
        '
        Me.Slot1ReactivateToolStripMenuItem.Enabled = False
        Me.Slot1ReactivateToolStripMenuItem.Image = My.Resources.Resources.icoReactivate
        Me.Slot1ReactivateToolStripMenuItem.Name = "Slot1ReactivateToolStripMenuItem"
        Me.Slot1ReactivateToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot1ReactivateToolStripMenuItem.Text = "&Reactivate"
        '
        'Slot1DeleteToolStripMenuItem
        '
        Me.Slot1DeleteToolStripMenuItem.Enabled = False
        Me.Slot1DeleteToolStripMenuItem.Image = My.Resources.Resources.icoDelete
        Me.Slot1DeleteToolStripMenuItem.Name = "Slot1DeleteToolStripMenuItem"
        Me.Slot1DeleteToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot1DeleteToolStripMenuItem.Text = "De&lete"
        '
        'Slot1Divider4ToolStripMenuItem
        '
        Me.Slot1Divider4ToolStripMenuItem.Name = "Slot1Divider4ToolStripMenuItem"
        Me.Slot1Divider4ToolStripMenuItem.Size = New System.Drawing.Size(149, 6)
        '
        'Slot1MapsToolStripMenuItem
        '
        Me.Slot1MapsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Slot1FullCityMapSNESToolStripMenuItem, Me.Slot1FullCityMapAnalysisToolStripMenuItem, Me.Slot1FullCityMapIsometricToolStripMenuItem})
        Me.Slot1MapsToolStripMenuItem.Enabled = False
        Me.Slot1MapsToolStripMenuItem.Image = My.Resources.Resources.icoMaps
        Me.Slot1MapsToolStripMenuItem.Name = "Slot1MapsToolStripMenuItem"
        Me.Slot1MapsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot1MapsToolStripMenuItem.Text = "&Maps"
        '
        'Slot1FullCityMapSNESToolStripMenuItem
        '
        Me.Slot1FullCityMapSNESToolStripMenuItem.Image = My.Resources.Resources.icoStandard
        Me.Slot1FullCityMapSNESToolStripMenuItem.Name = "Slot1FullCityMapSNESToolStripMenuItem"
        Me.Slot1FullCityMapSNESToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.Slot1FullCityMapSNESToolStripMenuItem.Text = "Full City Map (SNES)..."
        '
        'Slot1FullCityMapAnalysisToolStripMenuItem
        '
        Me.Slot1FullCityMapAnalysisToolStripMenuItem.Image = My.Resources.Resources.icoZoneInfo
        Me.Slot1FullCityMapAnalysisToolStripMenuItem.Name = "Slot1FullCityMapAnalysisToolStripMenuItem"
        Me.Slot1FullCityMapAnalysisToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.Slot1FullCityMapAnalysisToolStripMenuItem.Text = "Full City Map (Analysis)..."
        '
        'Slot1FullCityMapIsometricToolStripMenuItem
        '
        Me.Slot1FullCityMapIsometricToolStripMenuItem.Image = My.Resources.Resources.icoIsoMap
        Me.Slot1FullCityMapIsometricToolStripMenuItem.Name = "Slot1FullCityMapIsometricToolStripMenuItem"
        Me.Slot1FullCityMapIsometricToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.Slot1FullCityMapIsometricToolStripMenuItem.Text = "Full City Map (Isometric)..."
        '
        'Slot2ToolStripMenuItem
        '
        Me.Slot2ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Slot2NewToolStripMenuItem, Me.Slot2EditToolStripMenuItem, Me.Slot2Divider1ToolStripSeparator, Me.Slot2CopyToolStripMenuItem, Me.Slot2PasteToolStripMenuItem, Me.Slot2Divider2ToolStripSeparator, Me.Slot2ImportToolStripMenuItem, Me.Slot2ExportToolStripMenuItem, Me.Slot2Divider3ToolStripSeparator, Me.Slot2DeactivateToolStripMenuItem, Me.Slot2ReactivateToolStripMenuItem, Me.Slot2DeleteToolStripMenuItem, Me.Slot2Divider4ToolStripSeparator, Me.Slot2MapsToolStripMenuItem})
        Me.Slot2ToolStripMenuItem.Enabled = False
        Me.Slot2ToolStripMenuItem.Name = "Slot2ToolStripMenuItem"
        Me.Slot2ToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.Slot2ToolStripMenuItem.Text = "Slot #&2"
        '
        'Slot2NewToolStripMenuItem
        '
        Me.Slot2NewToolStripMenuItem.Image = My.Resources.Resources.newfile
        Me.Slot2NewToolStripMenuItem.Name = "Slot2NewToolStripMenuItem"
        Me.Slot2NewToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot2NewToolStripMenuItem.Text = "&New..."
        '
        'Slot2EditToolStripMenuItem
        '
        Me.Slot2EditToolStripMenuItem.Enabled = False
        Me.Slot2EditToolStripMenuItem.Image = My.Resources.Resources.icoEdit
        Me.Slot2EditToolStripMenuItem.Name = "Slot2EditToolStripMenuItem"
        Me.Slot2EditToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot2EditToolStripMenuItem.Text = "E&dit..."
        '
        'Slot2Divider1ToolStripSeparator
        '
        Me.Slot2Divider1ToolStripSeparator.Name = "Slot2Divider1ToolStripSeparator"
        Me.Slot2Divider1ToolStripSeparator.Size = New System.Drawing.Size(149, 6)
        '
        'Slot2CopyToolStripMenuItem
        '
        Me.Slot2CopyToolStripMenuItem.Enabled = False
        Me.Slot2CopyToolStripMenuItem.Image = My.Resources.Resources.icoCopy
        Me.Slot2CopyToolStripMenuItem.Name = "Slot2CopyToolStripMenuItem"
        Me.Slot2CopyToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot2CopyToolStripMenuItem.Text = "&Copy"
        '
        'Slot2PasteToolStripMenuItem
        '
        Me.Slot2PasteToolStripMenuItem.Enabled = False
        Me.Slot2PasteToolStripMenuItem.Image = My.Resources.Resources.icoPaste
        Me.Slot2PasteToolStripMenuItem.Name = "Slot2PasteToolStripMenuItem"
        Me.Slot2PasteToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot2PasteToolStripMenuItem.Text = "&Paste"
        '
        'Slot2Divider2ToolStripSeparator
        '
        Me.Slot2Divider2ToolStripSeparator.Name = "Slot2Divider2ToolStripSeparator"
        Me.Slot2Divider2ToolStripSeparator.Size = New System.Drawing.Size(149, 6)
        '
        'Slot2ImportToolStripMenuItem
        '
        Me.Slot2ImportToolStripMenuItem.Image = My.Resources.Resources.icoImport
        Me.Slot2ImportToolStripMenuItem.Name = "Slot2ImportToolStripMenuItem"
        Me.Slot2ImportToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot2ImportToolStripMenuItem.Text = "&Import..."
        '
        'Slot2ExportToolStripMenuItem
        '
        Me.Slot2ExportToolStripMenuItem.Enabled = False
        Me.Slot2ExportToolStripMenuItem.Image = My.Resources.Resources.icoExport
        Me.Slot2ExportToolStripMenuItem.Name = "Slot2ExportToolStripMenuItem"
        Me.Slot2ExportToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot2ExportToolStripMenuItem.Text = "&Export..."
        '
        'Slot2Divider3ToolStripSeparator
        '
        Me.Slot2Divider3ToolStripSeparator.Name = "Slot2Divider3ToolStripSeparator"
        Me.Slot2Divider3ToolStripSeparator.Size = New System.Drawing.Size(149, 6)
        '
        'Slot2DeactivateToolStripMenuItem
        '
        Me.Slot2DeactivateToolStripMenuItem.Enabled = False
        Me.Slot2DeactivateToolStripMenuItem.Image = My.Resources.Resources.icoDeactivate
        Me.Slot2DeactivateToolStripMenuItem.Name = "Slot2DeactivateToolStripMenuItem"
        Me.Slot2DeactivateToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot2DeactivateToolStripMenuItem.Text = "&Deactivate"
        '
        'Slot2ReactivateToolStripMenuItem
        '
        Me.Slot2ReactivateToolStripMenuItem.Enabled = False
        Me.Slot2ReactivateToolStripMenuItem.Image = My.Resources.Resources.icoReactivate
        Me.Slot2ReactivateToolStripMenuItem.Name = "Slot2ReactivateToolStripMenuItem"
        Me.Slot2ReactivateToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot2ReactivateToolStripMenuItem.Text = "&Reactivate"
        '
        'Slot2DeleteToolStripMenuItem
        '
        Me.Slot2DeleteToolStripMenuItem.Enabled = False
        Me.Slot2DeleteToolStripMenuItem.Image = My.Resources.Resources.icoDelete
        Me.Slot2DeleteToolStripMenuItem.Name = "Slot2DeleteToolStripMenuItem"
        Me.Slot2DeleteToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot2DeleteToolStripMenuItem.Text = "De&lete"
        '
        'Slot2Divider4ToolStripSeparator
        '
        Me.Slot2Divider4ToolStripSeparator.Name = "Slot2Divider4ToolStripSeparator"
        Me.Slot2Divider4ToolStripSeparator.Size = New System.Drawing.Size(149, 6)
        '
        'Slot2MapsToolStripMenuItem
        '
        Me.Slot2MapsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Slot2FullCityMapSNESToolStripMenuItem, Me.Slot2FullCityMapAnalysisToolStripMenuItem, Me.Slot2FullCityMapIsometricToolStripMenuItem})
        Me.Slot2MapsToolStripMenuItem.Enabled = False
        Me.Slot2MapsToolStripMenuItem.Image = My.Resources.Resources.icoMaps
        Me.Slot2MapsToolStripMenuItem.Name = "Slot2MapsToolStripMenuItem"
        Me.Slot2MapsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot2MapsToolStripMenuItem.Text = "&Maps"
        '
        'Slot2FullCityMapSNESToolStripMenuItem
        '
        Me.Slot2FullCityMapSNESToolStripMenuItem.Image = My.Resources.Resources.icoSnesMap
        Me.Slot2FullCityMapSNESToolStripMenuItem.Name = "Slot2FullCityMapSNESToolStripMenuItem"
        Me.Slot2FullCityMapSNESToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.Slot2FullCityMapSNESToolStripMenuItem.Text = "Full City Map (SNES)..."
        '
        'Slot2FullCityMapAnalysisToolStripMenuItem
        '
        Me.Slot2FullCityMapAnalysisToolStripMenuItem.Image = My.Resources.Resources.icoZoneInfo
        Me.Slot2FullCityMapAnalysisToolStripMenuItem.Name = "Slot2FullCityMapAnalysisToolStripMenuItem"
        Me.Slot2FullCityMapAnalysisToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.Slot2FullCityMapAnalysisToolStripMenuItem.Text = "Full City Map (Analysis)..."
        '
        'Slot2FullCityMapIsometricToolStripMenuItem
        '
        Me.Slot2FullCityMapIsometricToolStripMenuItem.Image = My.Resources.Resources.icoIsoMap
        Me.Slot2FullCityMapIsometricToolStripMenuItem.Name = "Slot2FullCityMapIsometricToolStripMenuItem"
        Me.Slot2FullCityMapIsometricToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.Slot2FullCityMapIsometricToolStripMenuItem.Text = "Full City Map (Isometric)..."
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.AboutToolStripMenuItem.Image = My.Resources.Resources.sc16
        Me.AboutToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(24, 20)
        Me.AboutToolStripMenuItem.ToolTipText = "About SCURK..."
        '
        'FormMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(603, 432)
        Me.Controls.Add(Me.MenuStripMain)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStripMain
        Me.MaximizeBox = False
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SimCity Urban Renewal Kit"
        Me.MenuStripMain.ResumeLayout(False)
        Me.MenuStripMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStripMain As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewSaveDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenSaveDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveSaveDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveSaveDataAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseSaveDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileDivideerToolStripMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1Divider2ToolStripMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Slot1ImportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1Divider3ToolStripMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Slot1DeactivateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1ReactivateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1Divider4ToolStripMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Slot1MapsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1FullCityMapSNESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1FullCityMapIsometricToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1Divider1ToolStripMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Slot2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2Divider1ToolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Slot2CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2Divider2ToolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Slot2ImportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2Divider3ToolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Slot2DeactivateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2ReactivateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2Divider4ToolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Slot2MapsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2FullCityMapSNESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2FullCityMapIsometricToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1FullCityMapAnalysisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2FullCityMapAnalysisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
