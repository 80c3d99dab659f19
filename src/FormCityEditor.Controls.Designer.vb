Partial Class FormCityEditor
    Inherits System.Windows.Forms.Form

    Friend WithEvents PanelRight As System.Windows.Forms.Panel
    Friend WithEvents PBoxMap As System.Windows.Forms.PictureBox
    Friend WithEvents PropertyGridMain As System.Windows.Forms.PropertyGrid
    Friend WithEvents PanelButtons As System.Windows.Forms.Panel
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents PanelToolBox As System.Windows.Forms.Panel
    Friend WithEvents PanelTools As System.Windows.Forms.Panel
    Friend WithEvents StatusStripMain As System.Windows.Forms.StatusStrip
    Friend WithEvents PBoxPalette As System.Windows.Forms.PictureBox
    Friend WithEvents PanelPalette1 As System.Windows.Forms.Panel
    Friend WithEvents PBoxObstacle As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxInfrastructure As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxSmallPark As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxForest As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxWater As System.Windows.Forms.PictureBox
    Friend WithEvents PanelPalette3 As System.Windows.Forms.Panel
    Friend WithEvents PBoxAirport As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxSeaport As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxNuclearPlant As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxCoalPlant As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxStadium As System.Windows.Forms.PictureBox
    Friend WithEvents LabelObstacle As System.Windows.Forms.Label
    Friend WithEvents LabelInfrastructure As System.Windows.Forms.Label
    Friend WithEvents LabelSmallPark As System.Windows.Forms.Label
    Friend WithEvents LabelForest As System.Windows.Forms.Label
    Friend WithEvents LabelWater As System.Windows.Forms.Label
    Friend WithEvents LabelAirport As System.Windows.Forms.Label
    Friend WithEvents LabelSeaport As System.Windows.Forms.Label
    Friend WithEvents LabelNuclearPlant As System.Windows.Forms.Label
    Friend WithEvents LabelCoalPlant As System.Windows.Forms.Label
    Friend WithEvents LabelStadium As System.Windows.Forms.Label
    Friend WithEvents LabelProperties As System.Windows.Forms.Label
    Friend WithEvents CursorToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SelectionToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents InfoToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ContextMenuStripMain As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeselectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelSelectedPalette As System.Windows.Forms.Panel
    Friend WithEvents LabelSelectedPaletteName As System.Windows.Forms.Label
    Friend WithEvents LabelPaletteType As System.Windows.Forms.Label
    Friend WithEvents PBoxLogo As System.Windows.Forms.PictureBox

End Class
