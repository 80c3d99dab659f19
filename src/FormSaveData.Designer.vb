<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSaveData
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
        Me.components = New System.ComponentModel.Container
        Me.PropertyGridMain = New System.Windows.Forms.PropertyGrid
        Me.PanelPreview = New System.Windows.Forms.Panel
        Me.PBoxSlot2Preview = New System.Windows.Forms.PictureBox
        Me.ContextMenuStripSlot2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Slot2NewContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot2EditContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot2Divider1ContextMenuItem = New System.Windows.Forms.ToolStripSeparator
        Me.Slot2CopyContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot2PasteContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot2Divider2ContextMenuItem = New System.Windows.Forms.ToolStripSeparator
        Me.Slot2ImportContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot2ExportContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot2Divider3ContextMenuItem = New System.Windows.Forms.ToolStripSeparator
        Me.Slot2DeactivateContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot2ReactivateContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot2DeleteContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot2Divider4ToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator
        Me.Slot2MapsContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot2FullCityMapSNESContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot2FullCityMapIsometricContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PBoxSlot1Preview = New System.Windows.Forms.PictureBox
        Me.ContextMenuStripSlot1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Slot1NewContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot1EditContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot1Divider1ContextMenuItem = New System.Windows.Forms.ToolStripSeparator
        Me.Slot1CopyContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot1PasteContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot1Divider2ContextMenuItem = New System.Windows.Forms.ToolStripSeparator
        Me.Slot1ImportContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot1ExportContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot1Divider3ContextMenuItem = New System.Windows.Forms.ToolStripSeparator
        Me.Slot1DeactivateContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot1ReactivateContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot1DeleteContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Slot1MapsContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot1FullCityMapSNESContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot1FullCityMapIsometricContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PBoxLogo = New System.Windows.Forms.PictureBox
        Me.Slot1FullCityMapAnalysisContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Slot2FullCityMapAnalysisContextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PanelPreview.SuspendLayout()
        CType(Me.PBoxSlot2Preview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripSlot2.SuspendLayout()
        CType(Me.PBoxSlot1Preview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripSlot1.SuspendLayout()
        CType(Me.PBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PropertyGridMain
        '
        Me.PropertyGridMain.BackColor = System.Drawing.Color.White
        Me.PropertyGridMain.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PropertyGridMain.HelpVisible = False
        Me.PropertyGridMain.Location = New System.Drawing.Point(242, 113)
        Me.PropertyGridMain.Name = "PropertyGridMain"
        Me.PropertyGridMain.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGridMain.Size = New System.Drawing.Size(357, 291)
        Me.PropertyGridMain.TabIndex = 0
        Me.PropertyGridMain.TabStop = False
        Me.PropertyGridMain.ToolbarVisible = False
        '
        'PanelPreview
        '
        Me.PanelPreview.Controls.Add(Me.PBoxSlot2Preview)
        Me.PanelPreview.Controls.Add(Me.PBoxSlot1Preview)
        Me.PanelPreview.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelPreview.Location = New System.Drawing.Point(0, 0)
        Me.PanelPreview.Name = "PanelPreview"
        Me.PanelPreview.Size = New System.Drawing.Size(242, 404)
        Me.PanelPreview.TabIndex = 1
        '
        'PBoxSlot2Preview
        '
        Me.PBoxSlot2Preview.BackColor = System.Drawing.Color.Black
        Me.PBoxSlot2Preview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxSlot2Preview.ContextMenuStrip = Me.ContextMenuStripSlot2
        Me.PBoxSlot2Preview.Location = New System.Drawing.Point(0, 202)
        Me.PBoxSlot2Preview.Name = "PBoxSlot2Preview"
        Me.PBoxSlot2Preview.Size = New System.Drawing.Size(242, 202)
        Me.PBoxSlot2Preview.TabIndex = 1
        Me.PBoxSlot2Preview.TabStop = False
        '
        'ContextMenuStripSlot2
        '
        Me.ContextMenuStripSlot2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Slot2NewContextMenuItem, Me.Slot2EditContextMenuItem, Me.Slot2Divider1ContextMenuItem, Me.Slot2CopyContextMenuItem, Me.Slot2PasteContextMenuItem, Me.Slot2Divider2ContextMenuItem, Me.Slot2ImportContextMenuItem, Me.Slot2ExportContextMenuItem, Me.Slot2Divider3ContextMenuItem, Me.Slot2DeactivateContextMenuItem, Me.Slot2ReactivateContextMenuItem, Me.Slot2DeleteContextMenuItem, Me.Slot2Divider4ToolStripMenuItem, Me.Slot2MapsContextMenuItem})
        Me.ContextMenuStripSlot2.Name = "ContextMenuStripSlot2"
        Me.ContextMenuStripSlot2.Size = New System.Drawing.Size(153, 270)
        '
        'Slot2NewContextMenuItem
        '
        Me.Slot2NewContextMenuItem.Image = My.Resources.Resources.newfile
        Me.Slot2NewContextMenuItem.Name = "Slot2NewContextMenuItem"
        Me.Slot2NewContextMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot2NewContextMenuItem.Text = "&New..."
        '
        'Slot2EditContextMenuItem
        '
        Me.Slot2EditContextMenuItem.Enabled = False
        Me.Slot2EditContextMenuItem.Image = My.Resources.Resources.icoEdit
        Me.Slot2EditContextMenuItem.Name = "Slot2EditContextMenuItem"
        Me.Slot2EditContextMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot2EditContextMenuItem.Text = "E&dit..."
        '
        'Slot2Divider1ContextMenuItem
        '
        Me.Slot2Divider1ContextMenuItem.Name = "Slot2Divider1ContextMenuItem"
        Me.Slot2Divider1ContextMenuItem.Size = New System.Drawing.Size(149, 6)
        '
        'Slot2CopyContextMenuItem
        '
        Me.Slot2CopyContextMenuItem.Enabled = False
        Me.Slot2CopyContextMenuItem.Image = My.Resources.Resources.icoCopy
        Me.Slot2CopyContextMenuItem.Name = "Slot2CopyContextMenuItem"
        Me.Slot2CopyContextMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot2CopyContextMenuItem.Text = "&Copy"
        '
        'Slot2PasteContextMenuItem
        '
        Me.Slot2PasteContextMenuItem.Enabled = False
        Me.Slot2PasteContextMenuItem.Image = My.Resources.Resources.icoPaste
        Me.Slot2PasteContextMenuItem.Name = "Slot2PasteContextMenuItem"
        Me.Slot2PasteContextMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot2PasteContextMenuItem.Text = "&Paste"
        '
        'Slot2Divider2ContextMenuItem
        '
        Me.Slot2Divider2ContextMenuItem.Name = "Slot2Divider2ContextMenuItem"
        Me.Slot2Divider2ContextMenuItem.Size = New System.Drawing.Size(149, 6)
        '
        'Slot2ImportContextMenuItem
        '
        Me.Slot2ImportContextMenuItem.Image = My.Resources.Resources.icoImport
        Me.Slot2ImportContextMenuItem.Name = "Slot2ImportContextMenuItem"
        Me.Slot2ImportContextMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot2ImportContextMenuItem.Text = "&Import..."
        '
        'Slot2ExportContextMenuItem
        '
        Me.Slot2ExportContextMenuItem.Enabled = False
        Me.Slot2ExportContextMenuItem.Image = My.Resources.Resources.icoExport
        Me.Slot2ExportContextMenuItem.Name = "Slot2ExportContextMenuItem"
        Me.Slot2ExportContextMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot2ExportContextMenuItem.Text = "&Export..."
        '
        'Slot2Divider3ContextMenuItem
        '
        Me.Slot2Divider3ContextMenuItem.Name = "Slot2Divider3ContextMenuItem"
        Me.Slot2Divider3ContextMenuItem.Size = New System.Drawing.Size(149, 6)
        '
        'Slot2DeactivateContextMenuItem
        '
        Me.Slot2DeactivateContextMenuItem.Enabled = False
        Me.Slot2DeactivateContextMenuItem.Image = My.Resources.Resources.icoDeactivate
        Me.Slot2DeactivateContextMenuItem.Name = "Slot2DeactivateContextMenuItem"
        Me.Slot2DeactivateContextMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot2DeactivateContextMenuItem.Text = "&Deactivate"
        '
        'Slot2ReactivateContextMenuItem
        '
        Me.Slot2ReactivateContextMenuItem.Enabled = False
        Me.Slot2ReactivateContextMenuItem.Image = My.Resources.Resources.icoReactivate
        Me.Slot2ReactivateContextMenuItem.Name = "Slot2ReactivateContextMenuItem"
        Me.Slot2ReactivateContextMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot2ReactivateContextMenuItem.Text = "&Reactivate"
        '
        'Slot2DeleteContextMenuItem
        '
        Me.Slot2DeleteContextMenuItem.Enabled = False
        Me.Slot2DeleteContextMenuItem.Image = My.Resources.Resources.icoDelete
        Me.Slot2DeleteContextMenuItem.Name = "Slot2DeleteContextMenuItem"
        Me.Slot2DeleteContextMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot2DeleteContextMenuItem.Text = "De&lete"
        '
        'Slot2Divider4ToolStripMenuItem
        '
        Me.Slot2Divider4ToolStripMenuItem.Name = "Slot2Divider4ToolStripMenuItem"
        Me.Slot2Divider4ToolStripMenuItem.Size = New System.Drawing.Size(149, 6)
        '
        'Slot2MapsContextMenuItem
        '
        Me.Slot2MapsContextMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Slot2FullCityMapSNESContextMenuItem, Me.Slot2FullCityMapAnalysisContextMenuItem, Me.Slot2FullCityMapIsometricContextMenuItem})
        Me.Slot2MapsContextMenuItem.Enabled = False
        Me.Slot2MapsContextMenuItem.Image = My.Resources.Resources.icoMaps
        Me.Slot2MapsContextMenuItem.Name = "Slot2MapsContextMenuItem"
        Me.Slot2MapsContextMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Slot2MapsContextMenuItem.Text = "&Maps"
        '
        'Slot2FullCityMapSNESContextMenuItem
        '
        Me.Slot2FullCityMapSNESContextMenuItem.Image = My.Resources.Resources.icoSnesMap
        Me.Slot2FullCityMapSNESContextMenuItem.Name = "Slot2FullCityMapSNESContextMenuItem"
        Me.Slot2FullCityMapSNESContextMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.Slot2FullCityMapSNESContextMenuItem.Text = "Full City Map (SNES)..."
        '
        'Slot2FullCityMapIsometricContextMenuItem
        '
        Me.Slot2FullCityMapIsometricContextMenuItem.Image = My.Resources.Resources.icoIsoMap
        Me.Slot2FullCityMapIsometricContextMenuItem.Name = "Slot2FullCityMapIsometricContextMenuItem"
        Me.Slot2FullCityMapIsometricContextMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.Slot2FullCityMapIsometricContextMenuItem.Text = "Full City Map (Isometric)..."
        '
        'PBoxSlot1Preview
        '
        Me.PBoxSlot1Preview.BackColor = System.Drawing.Color.Black
        Me.PBoxSlot1Preview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxSlot1Preview.ContextMenuStrip = Me.ContextMenuStripSlot1
        Me.PBoxSlot1Preview.Location = New System.Drawing.Point(0, 0)
        Me.PBoxSlot1Preview.Name = "PBoxSlot1Preview"
        Me.PBoxSlot1Preview.Size = New System.Drawing.Size(242, 202)
        Me.PBoxSlot1Preview.TabIndex = 0
        Me.PBoxSlot1Preview.TabStop = False
        '
        'ContextMenuStripSlot1
        '
        Me.ContextMenuStripSlot1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Slot1NewContextMenuItem, Me.Slot1EditContextMenuItem, Me.Slot1Divider1ContextMenuItem, Me.Slot1CopyContextMenuItem, Me.Slot1PasteContextMenuItem, Me.Slot1Divider2ContextMenuItem, Me.Slot1ImportContextMenuItem, Me.Slot1ExportContextMenuItem, Me.Slot1Divider3ContextMenuItem, Me.Slot1DeactivateContextMenuItem, Me.Slot1ReactivateContextMenuItem, Me.Slot1DeleteContextMenuItem, Me.ToolStripSeparator1, Me.Slot1MapsContextMenuItem})
        Me.ContextMenuStripSlot1.Name = "ContextMenuStripSlot1"
        Me.ContextMenuStripSlot1.Size = New System.Drawing.Size(130, 248)
        '
        'Slot1NewContextMenuItem
        '
        Me.Slot1NewContextMenuItem.Image = My.Resources.Resources.newfile
        Me.Slot1NewContextMenuItem.Name = "Slot1NewContextMenuItem"
        Me.Slot1NewContextMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.Slot1NewContextMenuItem.Text = "&New..."
        '
        'Slot1EditContextMenuItem
        '
        Me.Slot1EditContextMenuItem.Enabled = False
        Me.Slot1EditContextMenuItem.Image = My.Resources.Resources.icoEdit
        Me.Slot1EditContextMenuItem.Name = "Slot1EditContextMenuItem"
        Me.Slot1EditContextMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.Slot1EditContextMenuItem.Text = "E&dit..."
        '
        'Slot1Divider1ContextMenuItem
        '
        Me.Slot1Divider1ContextMenuItem.Name = "Slot1Divider1ContextMenuItem"
        Me.Slot1Divider1ContextMenuItem.Size = New System.Drawing.Size(126, 6)
        '
        'Slot1CopyContextMenuItem
        '
        Me.Slot1CopyContextMenuItem.Enabled = False
        Me.Slot1CopyContextMenuItem.Image = My.Resources.Resources.icoCopy
        Me.Slot1CopyContextMenuItem.Name = "Slot1CopyContextMenuItem"
        Me.Slot1CopyContextMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.Slot1CopyContextMenuItem.Text = "&Copy"
        '
        'Slot1PasteContextMenuItem
        '
        Me.Slot1PasteContextMenuItem.Enabled = False
        Me.Slot1PasteContextMenuItem.Image = My.Resources.Resources.icoPaste
        Me.Slot1PasteContextMenuItem.Name = "Slot1PasteContextMenuItem"
        Me.Slot1PasteContextMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.Slot1PasteContextMenuItem.Text = "&Paste"
        '
        'Slot1Divider2ContextMenuItem
        '
        Me.Slot1Divider2ContextMenuItem.Name = "Slot1Divider2ContextMenuItem"
        Me.Slot1Divider2ContextMenuItem.Size = New System.Drawing.Size(126, 6)
        '
        'Slot1ImportContextMenuItem
        '
        Me.Slot1ImportContextMenuItem.Image = My.Resources.Resources.icoImport
        Me.Slot1ImportContextMenuItem.Name = "Slot1ImportContextMenuItem"
        Me.Slot1ImportContextMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.Slot1ImportContextMenuItem.Text = "&Import..."
        '
        'Slot1ExportContextMenuItem
        '
        Me.Slot1ExportContextMenuItem.Enabled = False
        Me.Slot1ExportContextMenuItem.Image = My.Resources.Resources.icoExport
        Me.Slot1ExportContextMenuItem.Name = "Slot1ExportContextMenuItem"
        Me.Slot1ExportContextMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.Slot1ExportContextMenuItem.Text = "&Export..."
        '
        'Slot1Divider3ContextMenuItem
        '
        Me.Slot1Divider3ContextMenuItem.Name = "Slot1Divider3ContextMenuItem"
        Me.Slot1Divider3ContextMenuItem.Size = New System.Drawing.Size(126, 6)
        '
        'Slot1DeactivateContextMenuItem
        '
        Me.Slot1DeactivateContextMenuItem.Enabled = False
        Me.Slot1DeactivateContextMenuItem.Image = My.Resources.Resources.icoDeactivate
        Me.Slot1DeactivateContextMenuItem.Name = "Slot1DeactivateContextMenuItem"
        Me.Slot1DeactivateContextMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.Slot1DeactivateContextMenuItem.Text = "&Deactivate"
        '
        'Slot1ReactivateContextMenuItem
        '
        Me.Slot1ReactivateContextMenuItem.Enabled = False
        Me.Slot1ReactivateContextMenuItem.Image = My.Resources.Resources.icoReactivate
        Me.Slot1ReactivateContextMenuItem.Name = "Slot1ReactivateContextMenuItem"
        Me.Slot1ReactivateContextMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.Slot1ReactivateContextMenuItem.Text = "&Reactivate"
        '
        'Slot1DeleteContextMenuItem
        '
        Me.Slot1DeleteContextMenuItem.Enabled = False
        Me.Slot1DeleteContextMenuItem.Image = My.Resources.Resources.icoDelete
        Me.Slot1DeleteContextMenuItem.Name = "Slot1DeleteContextMenuItem"
        Me.Slot1DeleteContextMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.Slot1DeleteContextMenuItem.Text = "De&lete"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(126, 6)
        '
        'Slot1MapsContextMenuItem
        '
        Me.Slot1MapsContextMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Slot1FullCityMapSNESContextMenuItem, Me.Slot1FullCityMapAnalysisContextMenuItem, Me.Slot1FullCityMapIsometricContextMenuItem})
        Me.Slot1MapsContextMenuItem.Enabled = False
        Me.Slot1MapsContextMenuItem.Image = My.Resources.Resources.icoMaps
        Me.Slot1MapsContextMenuItem.Name = "Slot1MapsContextMenuItem"
        Me.Slot1MapsContextMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.Slot1MapsContextMenuItem.Text = "&Maps"
        '
        'Slot1FullCityMapSNESContextMenuItem
        '
        Me.Slot1FullCityMapSNESContextMenuItem.Image = My.Resources.Resources.icoSnesMap
        Me.Slot1FullCityMapSNESContextMenuItem.Name = "Slot1FullCityMapSNESContextMenuItem"
        Me.Slot1FullCityMapSNESContextMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.Slot1FullCityMapSNESContextMenuItem.Text = "Full City Map (SNES)..."
        '
        'Slot1FullCityMapIsometricContextMenuItem
        '
        Me.Slot1FullCityMapIsometricContextMenuItem.Image = My.Resources.Resources.icoIsoMap
        Me.Slot1FullCityMapIsometricContextMenuItem.Name = "Slot1FullCityMapIsometricContextMenuItem"
        Me.Slot1FullCityMapIsometricContextMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.Slot1FullCityMapIsometricContextMenuItem.Text = "Full City Map (Isometric)..."
        '
        'PBoxLogo
        '
        Me.PBoxLogo.BackColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.PBoxLogo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBoxLogo.Image = My.Resources.Resources.bnr
        Me.PBoxLogo.Location = New System.Drawing.Point(242, 0)
        Me.PBoxLogo.Name = "PBoxLogo"
        Me.PBoxLogo.Size = New System.Drawing.Size(357, 113)
        Me.PBoxLogo.TabIndex = 2
        Me.PBoxLogo.TabStop = False
        '
        'Slot1FullCityMapAnalysisContextMenuItem
        '
        Me.Slot1FullCityMapAnalysisContextMenuItem.Image = My.Resources.Resources.icoZoneInfo
        Me.Slot1FullCityMapAnalysisContextMenuItem.Name = "Slot1FullCityMapAnalysisContextMenuItem"
        Me.Slot1FullCityMapAnalysisContextMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.Slot1FullCityMapAnalysisContextMenuItem.Text = "Full City Map (Analysis)..."
        '
        'Slot2FullCityMapAnalysisContextMenuItem
        '
        Me.Slot2FullCityMapAnalysisContextMenuItem.Image = My.Resources.Resources.icoZoneInfo
        Me.Slot2FullCityMapAnalysisContextMenuItem.Name = "Slot2FullCityMapAnalysisContextMenuItem"
        Me.Slot2FullCityMapAnalysisContextMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.Slot2FullCityMapAnalysisContextMenuItem.Text = "Full City Map (Analysis)..."
        '
        'FormSaveData
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(599, 404)
        Me.ControlBox = False
        Me.Controls.Add(Me.PBoxLogo)
        Me.Controls.Add(Me.PropertyGridMain)
        Me.Controls.Add(Me.PanelPreview)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximumSize = New System.Drawing.Size(599, 404)
        Me.MinimumSize = New System.Drawing.Size(599, 404)
        Me.Name = "FormSaveData"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Untitled"
        Me.PanelPreview.ResumeLayout(False)
        CType(Me.PBoxSlot2Preview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripSlot2.ResumeLayout(False)
        CType(Me.PBoxSlot1Preview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripSlot1.ResumeLayout(False)
        CType(Me.PBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PropertyGridMain As System.Windows.Forms.PropertyGrid
    Friend WithEvents PanelPreview As System.Windows.Forms.Panel
    Friend WithEvents PBoxSlot2Preview As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxSlot1Preview As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents ContextMenuStripSlot1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Slot1NewContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1EditContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1Divider1ContextMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Slot1CopyContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1PasteContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1Divider2ContextMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Slot1ImportContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1ExportContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1Divider3ContextMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Slot1DeactivateContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1ReactivateContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1DeleteContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Slot1MapsContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1FullCityMapSNESContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1FullCityMapIsometricContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStripSlot2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Slot2NewContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2EditContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2Divider1ContextMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Slot2CopyContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2PasteContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2Divider2ContextMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Slot2ImportContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2ExportContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2Divider3ContextMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Slot2DeactivateContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2ReactivateContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2DeleteContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2Divider4ToolStripMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Slot2MapsContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2FullCityMapSNESContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2FullCityMapIsometricContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot1FullCityMapAnalysisContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slot2FullCityMapAnalysisContextMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
