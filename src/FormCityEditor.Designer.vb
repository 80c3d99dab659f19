Partial Class FormCityEditor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.designerComponents = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCityEditor))
        Me.PanelRight = New System.Windows.Forms.Panel()
        Me.PropertyGridMain = New System.Windows.Forms.PropertyGrid()
        Me.LabelProperties = New System.Windows.Forms.Label()
        Me.PanelToolBox = New System.Windows.Forms.Panel()
        Me.PanelSelectedPalette = New System.Windows.Forms.Panel()
        Me.LabelPaletteType = New System.Windows.Forms.Label()
        Me.LabelSelectedPaletteName = New System.Windows.Forms.Label()
        Me.LabelPaletteDiv = New System.Windows.Forms.Label()
        Me.LabelSelectedPaletteTile = New System.Windows.Forms.Label()
        Me.PanelPalette1 = New System.Windows.Forms.Panel()
        Me.LabelObstacle = New System.Windows.Forms.Label()
        Me.LabelInfrastructure = New System.Windows.Forms.Label()
        Me.LabelSmallPark = New System.Windows.Forms.Label()
        Me.LabelForest = New System.Windows.Forms.Label()
        Me.LabelWater = New System.Windows.Forms.Label()
        Me.PanelPalette2 = New System.Windows.Forms.Panel()
        Me.LabelPresents = New System.Windows.Forms.Label()
        Me.LabelPoliceFire = New System.Windows.Forms.Label()
        Me.LabelIndustrial = New System.Windows.Forms.Label()
        Me.LabelCommercial = New System.Windows.Forms.Label()
        Me.LabelResidential = New System.Windows.Forms.Label()
        Me.PanelPalette3 = New System.Windows.Forms.Panel()
        Me.LabelAirport = New System.Windows.Forms.Label()
        Me.LabelSeaport = New System.Windows.Forms.Label()
        Me.LabelNuclearPlant = New System.Windows.Forms.Label()
        Me.LabelCoalPlant = New System.Windows.Forms.Label()
        Me.LabelStadium = New System.Windows.Forms.Label()
        Me.PanelTools = New System.Windows.Forms.Panel()
        Me.PanelButtons = New System.Windows.Forms.Panel()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.StatusStripMain = New System.Windows.Forms.StatusStrip()
        Me.ContextMenuStripMain = New System.Windows.Forms.ContextMenuStrip(Me.designerComponents)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PBoxMap = New System.Windows.Forms.PictureBox()
        Me.CursorToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SelectionToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.InfoToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ViewModeToolStripDropDownButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.StandardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PBoxLogo = New System.Windows.Forms.PictureBox()
        Me.PBoxPalette = New System.Windows.Forms.PictureBox()
        Me.PBoxObstacle = New System.Windows.Forms.PictureBox()
        Me.PBoxInfrastructure = New System.Windows.Forms.PictureBox()
        Me.PBoxSmallPark = New System.Windows.Forms.PictureBox()
        Me.PBoxForest = New System.Windows.Forms.PictureBox()
        Me.PBoxWater = New System.Windows.Forms.PictureBox()
        Me.PBoxPresents = New System.Windows.Forms.PictureBox()
        Me.PBoxPoliceFire = New System.Windows.Forms.PictureBox()
        Me.PBoxIndustrial = New System.Windows.Forms.PictureBox()
        Me.PBoxCommercial = New System.Windows.Forms.PictureBox()
        Me.PBoxResidential = New System.Windows.Forms.PictureBox()
        Me.PBoxAirport = New System.Windows.Forms.PictureBox()
        Me.PBoxSeaport = New System.Windows.Forms.PictureBox()
        Me.PBoxNuclearPlant = New System.Windows.Forms.PictureBox()
        Me.PBoxCoalPlant = New System.Windows.Forms.PictureBox()
        Me.PBoxStadium = New System.Windows.Forms.PictureBox()
        Me.LabelClearTool = New System.Windows.Forms.Label()
        Me.LabelLineTool = New System.Windows.Forms.Label()
        Me.LabelBrushTool = New System.Windows.Forms.Label()
        Me.LabelSelectionTool = New System.Windows.Forms.Label()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeselectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelRight.SuspendLayout()
        Me.PanelToolBox.SuspendLayout()
        Me.PanelSelectedPalette.SuspendLayout()
        Me.PanelPalette1.SuspendLayout()
        Me.PanelPalette2.SuspendLayout()
        Me.PanelPalette3.SuspendLayout()
        Me.PanelTools.SuspendLayout()
        Me.PanelButtons.SuspendLayout()
        Me.StatusStripMain.SuspendLayout()
        Me.ContextMenuStripMain.SuspendLayout()
        CType(Me.PBoxMap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxPalette, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxObstacle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxInfrastructure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxSmallPark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxForest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxWater, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxPresents, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxPoliceFire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxIndustrial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxCommercial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxResidential, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxAirport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxSeaport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxNuclearPlant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxCoalPlant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxStadium, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelRight
        '
        Me.PanelRight.Controls.Add(Me.PropertyGridMain)
        Me.PanelRight.Controls.Add(Me.LabelProperties)
        Me.PanelRight.Controls.Add(Me.PanelToolBox)
        Me.PanelRight.Controls.Add(Me.PanelButtons)
        Me.PanelRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelRight.Location = New System.Drawing.Point(976, 0)
        Me.PanelRight.Name = "PanelRight"
        Me.PanelRight.Size = New System.Drawing.Size(357, 838)
        Me.PanelRight.TabIndex = 0
        '
        'PropertyGridMain
        '
        Me.PropertyGridMain.BackColor = System.Drawing.Color.White
        Me.PropertyGridMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PropertyGridMain.HelpVisible = False
        Me.PropertyGridMain.Location = New System.Drawing.Point(0, 25)
        Me.PropertyGridMain.Name = "PropertyGridMain"
        Me.PropertyGridMain.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGridMain.Size = New System.Drawing.Size(357, 435)
        Me.PropertyGridMain.TabIndex = 1
        Me.PropertyGridMain.TabStop = False
        Me.PropertyGridMain.ToolbarVisible = False
        '
        'LabelProperties
        '
        Me.LabelProperties.BackColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.LabelProperties.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelProperties.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProperties.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelProperties.Location = New System.Drawing.Point(0, 0)
        Me.LabelProperties.Name = "LabelProperties"
        Me.LabelProperties.Size = New System.Drawing.Size(357, 25)
        Me.LabelProperties.TabIndex = 4
        Me.LabelProperties.Text = "Slot Properties"
        Me.LabelProperties.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelToolBox
        '
        Me.PanelToolBox.Controls.Add(Me.PanelSelectedPalette)
        Me.PanelToolBox.Controls.Add(Me.PBoxPalette)
        Me.PanelToolBox.Controls.Add(Me.PanelPalette1)
        Me.PanelToolBox.Controls.Add(Me.PanelPalette2)
        Me.PanelToolBox.Controls.Add(Me.PanelPalette3)
        Me.PanelToolBox.Controls.Add(Me.PanelTools)
        Me.PanelToolBox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelToolBox.Location = New System.Drawing.Point(0, 460)
        Me.PanelToolBox.Name = "PanelToolBox"
        Me.PanelToolBox.Size = New System.Drawing.Size(357, 356)
        Me.PanelToolBox.TabIndex = 3
        '
        'PanelSelectedPalette
        '
        Me.PanelSelectedPalette.Controls.Add(Me.LabelPaletteType)
        Me.PanelSelectedPalette.Controls.Add(Me.PBoxLogo)
        Me.PanelSelectedPalette.Controls.Add(Me.LabelSelectedPaletteName)
        Me.PanelSelectedPalette.Controls.Add(Me.LabelPaletteDiv)
        Me.PanelSelectedPalette.Controls.Add(Me.LabelSelectedPaletteTile)
        Me.PanelSelectedPalette.Location = New System.Drawing.Point(198, 0)
        Me.PanelSelectedPalette.Name = "PanelSelectedPalette"
        Me.PanelSelectedPalette.Size = New System.Drawing.Size(159, 100)
        Me.PanelSelectedPalette.TabIndex = 5
        '
        'LabelPaletteType
        '
        Me.LabelPaletteType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPaletteType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.LabelPaletteType.Location = New System.Drawing.Point(85, 62)
        Me.LabelPaletteType.Name = "LabelPaletteType"
        Me.LabelPaletteType.Size = New System.Drawing.Size(72, 13)
        Me.LabelPaletteType.TabIndex = 1
        Me.LabelPaletteType.Text = "Infrastructure"
        Me.LabelPaletteType.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelSelectedPaletteName
        '
        Me.LabelSelectedPaletteName.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelSelectedPaletteName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSelectedPaletteName.Location = New System.Drawing.Point(0, 48)
        Me.LabelSelectedPaletteName.Name = "LabelSelectedPaletteName"
        Me.LabelSelectedPaletteName.Size = New System.Drawing.Size(159, 30)
        Me.LabelSelectedPaletteName.TabIndex = 0
        Me.LabelSelectedPaletteName.Text = "Road (EW line)"
        '
        'LabelPaletteDiv
        '
        Me.LabelPaletteDiv.BackColor = System.Drawing.Color.Black
        Me.LabelPaletteDiv.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelPaletteDiv.Location = New System.Drawing.Point(0, 78)
        Me.LabelPaletteDiv.Name = "LabelPaletteDiv"
        Me.LabelPaletteDiv.Size = New System.Drawing.Size(159, 1)
        Me.LabelPaletteDiv.TabIndex = 4
        '
        'LabelSelectedPaletteTile
        '
        Me.LabelSelectedPaletteTile.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelSelectedPaletteTile.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelSelectedPaletteTile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSelectedPaletteTile.Location = New System.Drawing.Point(0, 79)
        Me.LabelSelectedPaletteTile.Name = "LabelSelectedPaletteTile"
        Me.LabelSelectedPaletteTile.Size = New System.Drawing.Size(159, 21)
        Me.LabelSelectedPaletteTile.TabIndex = 2
        Me.LabelSelectedPaletteTile.Text = "  Single tile selected"
        Me.LabelSelectedPaletteTile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelPalette1
        '
        Me.PanelPalette1.Controls.Add(Me.PBoxObstacle)
        Me.PanelPalette1.Controls.Add(Me.PBoxInfrastructure)
        Me.PanelPalette1.Controls.Add(Me.PBoxSmallPark)
        Me.PanelPalette1.Controls.Add(Me.PBoxForest)
        Me.PanelPalette1.Controls.Add(Me.PBoxWater)
        Me.PanelPalette1.Controls.Add(Me.LabelObstacle)
        Me.PanelPalette1.Controls.Add(Me.LabelInfrastructure)
        Me.PanelPalette1.Controls.Add(Me.LabelSmallPark)
        Me.PanelPalette1.Controls.Add(Me.LabelForest)
        Me.PanelPalette1.Controls.Add(Me.LabelWater)
        Me.PanelPalette1.Location = New System.Drawing.Point(0, 101)
        Me.PanelPalette1.Name = "PanelPalette1"
        Me.PanelPalette1.Size = New System.Drawing.Size(119, 255)
        Me.PanelPalette1.TabIndex = 2
        '
        'LabelObstacle
        '
        Me.LabelObstacle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelObstacle.Location = New System.Drawing.Point(51, 203)
        Me.LabelObstacle.Name = "LabelObstacle"
        Me.LabelObstacle.Size = New System.Drawing.Size(70, 48)
        Me.LabelObstacle.TabIndex = 14
        Me.LabelObstacle.Text = "Obstacle"
        Me.LabelObstacle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelInfrastructure
        '
        Me.LabelInfrastructure.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LabelInfrastructure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInfrastructure.Location = New System.Drawing.Point(51, 153)
        Me.LabelInfrastructure.Name = "LabelInfrastructure"
        Me.LabelInfrastructure.Size = New System.Drawing.Size(70, 48)
        Me.LabelInfrastructure.TabIndex = 13
        Me.LabelInfrastructure.Text = "Infrastructure"
        Me.LabelInfrastructure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSmallPark
        '
        Me.LabelSmallPark.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSmallPark.Location = New System.Drawing.Point(51, 103)
        Me.LabelSmallPark.Name = "LabelSmallPark"
        Me.LabelSmallPark.Size = New System.Drawing.Size(70, 48)
        Me.LabelSmallPark.TabIndex = 12
        Me.LabelSmallPark.Text = "Small Park"
        Me.LabelSmallPark.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelForest
        '
        Me.LabelForest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelForest.Location = New System.Drawing.Point(51, 53)
        Me.LabelForest.Name = "LabelForest"
        Me.LabelForest.Size = New System.Drawing.Size(70, 48)
        Me.LabelForest.TabIndex = 11
        Me.LabelForest.Text = "Forest"
        Me.LabelForest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelWater
        '
        Me.LabelWater.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWater.Location = New System.Drawing.Point(51, 3)
        Me.LabelWater.Name = "LabelWater"
        Me.LabelWater.Size = New System.Drawing.Size(70, 48)
        Me.LabelWater.TabIndex = 10
        Me.LabelWater.Text = "Water"
        Me.LabelWater.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelPalette2
        '
        Me.PanelPalette2.Controls.Add(Me.PBoxPresents)
        Me.PanelPalette2.Controls.Add(Me.PBoxPoliceFire)
        Me.PanelPalette2.Controls.Add(Me.PBoxIndustrial)
        Me.PanelPalette2.Controls.Add(Me.PBoxCommercial)
        Me.PanelPalette2.Controls.Add(Me.PBoxResidential)
        Me.PanelPalette2.Controls.Add(Me.LabelPresents)
        Me.PanelPalette2.Controls.Add(Me.LabelPoliceFire)
        Me.PanelPalette2.Controls.Add(Me.LabelIndustrial)
        Me.PanelPalette2.Controls.Add(Me.LabelCommercial)
        Me.PanelPalette2.Controls.Add(Me.LabelResidential)
        Me.PanelPalette2.Location = New System.Drawing.Point(119, 101)
        Me.PanelPalette2.Name = "PanelPalette2"
        Me.PanelPalette2.Size = New System.Drawing.Size(119, 255)
        Me.PanelPalette2.TabIndex = 3
        '
        'LabelPresents
        '
        Me.LabelPresents.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPresents.Location = New System.Drawing.Point(51, 203)
        Me.LabelPresents.Name = "LabelPresents"
        Me.LabelPresents.Size = New System.Drawing.Size(70, 48)
        Me.LabelPresents.TabIndex = 19
        Me.LabelPresents.Text = "Presents"
        Me.LabelPresents.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPoliceFire
        '
        Me.LabelPoliceFire.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPoliceFire.Location = New System.Drawing.Point(51, 153)
        Me.LabelPoliceFire.Name = "LabelPoliceFire"
        Me.LabelPoliceFire.Size = New System.Drawing.Size(70, 48)
        Me.LabelPoliceFire.TabIndex = 18
        Me.LabelPoliceFire.Text = "Police && Fire"
        Me.LabelPoliceFire.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelIndustrial
        '
        Me.LabelIndustrial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIndustrial.Location = New System.Drawing.Point(51, 103)
        Me.LabelIndustrial.Name = "LabelIndustrial"
        Me.LabelIndustrial.Size = New System.Drawing.Size(70, 48)
        Me.LabelIndustrial.TabIndex = 17
        Me.LabelIndustrial.Text = "Industrial"
        Me.LabelIndustrial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCommercial
        '
        Me.LabelCommercial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCommercial.Location = New System.Drawing.Point(51, 53)
        Me.LabelCommercial.Name = "LabelCommercial"
        Me.LabelCommercial.Size = New System.Drawing.Size(70, 48)
        Me.LabelCommercial.TabIndex = 16
        Me.LabelCommercial.Text = "Commercial"
        Me.LabelCommercial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelResidential
        '
        Me.LabelResidential.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelResidential.Location = New System.Drawing.Point(51, 3)
        Me.LabelResidential.Name = "LabelResidential"
        Me.LabelResidential.Size = New System.Drawing.Size(70, 48)
        Me.LabelResidential.TabIndex = 15
        Me.LabelResidential.Text = "Residential"
        Me.LabelResidential.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelPalette3
        '
        Me.PanelPalette3.Controls.Add(Me.PBoxAirport)
        Me.PanelPalette3.Controls.Add(Me.PBoxSeaport)
        Me.PanelPalette3.Controls.Add(Me.PBoxNuclearPlant)
        Me.PanelPalette3.Controls.Add(Me.PBoxCoalPlant)
        Me.PanelPalette3.Controls.Add(Me.PBoxStadium)
        Me.PanelPalette3.Controls.Add(Me.LabelAirport)
        Me.PanelPalette3.Controls.Add(Me.LabelSeaport)
        Me.PanelPalette3.Controls.Add(Me.LabelNuclearPlant)
        Me.PanelPalette3.Controls.Add(Me.LabelCoalPlant)
        Me.PanelPalette3.Controls.Add(Me.LabelStadium)
        Me.PanelPalette3.Location = New System.Drawing.Point(238, 101)
        Me.PanelPalette3.Name = "PanelPalette3"
        Me.PanelPalette3.Size = New System.Drawing.Size(119, 255)
        Me.PanelPalette3.TabIndex = 4
        '
        'LabelAirport
        '
        Me.LabelAirport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAirport.Location = New System.Drawing.Point(51, 203)
        Me.LabelAirport.Name = "LabelAirport"
        Me.LabelAirport.Size = New System.Drawing.Size(72, 48)
        Me.LabelAirport.TabIndex = 19
        Me.LabelAirport.Text = "Airport"
        Me.LabelAirport.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSeaport
        '
        Me.LabelSeaport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSeaport.Location = New System.Drawing.Point(51, 153)
        Me.LabelSeaport.Name = "LabelSeaport"
        Me.LabelSeaport.Size = New System.Drawing.Size(72, 48)
        Me.LabelSeaport.TabIndex = 18
        Me.LabelSeaport.Text = "Seaport"
        Me.LabelSeaport.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelNuclearPlant
        '
        Me.LabelNuclearPlant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNuclearPlant.Location = New System.Drawing.Point(51, 103)
        Me.LabelNuclearPlant.Name = "LabelNuclearPlant"
        Me.LabelNuclearPlant.Size = New System.Drawing.Size(72, 48)
        Me.LabelNuclearPlant.TabIndex = 17
        Me.LabelNuclearPlant.Text = "Nuclear Plant"
        Me.LabelNuclearPlant.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCoalPlant
        '
        Me.LabelCoalPlant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCoalPlant.Location = New System.Drawing.Point(51, 53)
        Me.LabelCoalPlant.Name = "LabelCoalPlant"
        Me.LabelCoalPlant.Size = New System.Drawing.Size(72, 48)
        Me.LabelCoalPlant.TabIndex = 16
        Me.LabelCoalPlant.Text = "Coal Plant"
        Me.LabelCoalPlant.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelStadium
        '
        Me.LabelStadium.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStadium.Location = New System.Drawing.Point(51, 3)
        Me.LabelStadium.Name = "LabelStadium"
        Me.LabelStadium.Size = New System.Drawing.Size(72, 48)
        Me.LabelStadium.TabIndex = 15
        Me.LabelStadium.Text = "Stadium"
        Me.LabelStadium.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelTools
        '
        Me.PanelTools.Controls.Add(Me.LabelClearTool)
        Me.PanelTools.Controls.Add(Me.LabelLineTool)
        Me.PanelTools.Controls.Add(Me.LabelBrushTool)
        Me.PanelTools.Controls.Add(Me.LabelSelectionTool)
        Me.PanelTools.Location = New System.Drawing.Point(0, 0)
        Me.PanelTools.Name = "PanelTools"
        Me.PanelTools.Size = New System.Drawing.Size(98, 100)
        Me.PanelTools.TabIndex = 0
        '
        'PanelButtons
        '
        Me.PanelButtons.Controls.Add(Me.ButtonOK)
        Me.PanelButtons.Controls.Add(Me.ButtonCancel)
        Me.PanelButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelButtons.Location = New System.Drawing.Point(0, 816)
        Me.PanelButtons.Name = "PanelButtons"
        Me.PanelButtons.Size = New System.Drawing.Size(357, 22)
        Me.PanelButtons.TabIndex = 2
        '
        'ButtonOK
        '
        Me.ButtonOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonOK.Location = New System.Drawing.Point(178, 0)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(179, 22)
        Me.ButtonOK.TabIndex = 1
        Me.ButtonOK.TabStop = False
        Me.ButtonOK.Text = "Commit Changes"
        Me.ButtonOK.UseVisualStyleBackColor = False
        '
        'ButtonCancel
        '
        Me.ButtonCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonCancel.Location = New System.Drawing.Point(0, 0)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(178, 22)
        Me.ButtonCancel.TabIndex = 0
        Me.ButtonCancel.TabStop = False
        Me.ButtonCancel.Text = "Cancel Changes"
        Me.ButtonCancel.UseVisualStyleBackColor = False
        '
        'StatusStripMain
        '
        Me.StatusStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CursorToolStripStatusLabel, Me.SelectionToolStripStatusLabel, Me.InfoToolStripStatusLabel, Me.ViewModeToolStripDropDownButton})
        Me.StatusStripMain.Location = New System.Drawing.Point(0, 816)
        Me.StatusStripMain.Name = "StatusStripMain"
        Me.StatusStripMain.Size = New System.Drawing.Size(976, 22)
        Me.StatusStripMain.SizingGrip = False
        Me.StatusStripMain.TabIndex = 2
        '
        'ContextMenuStripMain
        '
        Me.ContextMenuStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ClearToolStripMenuItem, Me.ToolStripMenuItem1, Me.SelectAllToolStripMenuItem, Me.DeselectToolStripMenuItem})
        Me.ContextMenuStripMain.Name = "ContextMenuStrip1"
        Me.ContextMenuStripMain.Size = New System.Drawing.Size(165, 142)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(161, 6)
        '
        'PBoxMap
        '
        Me.PBoxMap.BackColor = System.Drawing.Color.Black
        Me.PBoxMap.ContextMenuStrip = Me.ContextMenuStripMain
        Me.PBoxMap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBoxMap.Location = New System.Drawing.Point(0, 0)
        Me.PBoxMap.Name = "PBoxMap"
        Me.PBoxMap.Size = New System.Drawing.Size(976, 816)
        Me.PBoxMap.TabIndex = 1
        Me.PBoxMap.TabStop = False
        '
        'CursorToolStripStatusLabel
        '
        Me.CursorToolStripStatusLabel.AutoSize = False
        Me.CursorToolStripStatusLabel.Image = My.Resources.Resources.PointerHS
        Me.CursorToolStripStatusLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CursorToolStripStatusLabel.Name = "CursorToolStripStatusLabel"
        Me.CursorToolStripStatusLabel.Size = New System.Drawing.Size(170, 17)
        Me.CursorToolStripStatusLabel.Text = "(120, 100) [Off Camera]"
        Me.CursorToolStripStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SelectionToolStripStatusLabel
        '
        Me.SelectionToolStripStatusLabel.AutoSize = False
        Me.SelectionToolStripStatusLabel.Image = My.Resources.Resources.icoSelTool
        Me.SelectionToolStripStatusLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SelectionToolStripStatusLabel.Name = "SelectionToolStripStatusLabel"
        Me.SelectionToolStripStatusLabel.Size = New System.Drawing.Size(140, 17)
        Me.SelectionToolStripStatusLabel.Text = "(120, 100) 120×100"
        Me.SelectionToolStripStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InfoToolStripStatusLabel
        '
        Me.InfoToolStripStatusLabel.AutoSize = False
        Me.InfoToolStripStatusLabel.Image = My.Resources.Resources.info
        Me.InfoToolStripStatusLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.InfoToolStripStatusLabel.Name = "InfoToolStripStatusLabel"
        Me.InfoToolStripStatusLabel.Size = New System.Drawing.Size(622, 17)
        Me.InfoToolStripStatusLabel.Spring = True
        Me.InfoToolStripStatusLabel.Text = "Click and drag on the map to create a new selection. Right-click for more options."
        Me.InfoToolStripStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ViewModeToolStripDropDownButton
        '
        Me.ViewModeToolStripDropDownButton.AutoToolTip = False
        Me.ViewModeToolStripDropDownButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ViewModeToolStripDropDownButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StandardToolStripMenuItem, Me.AnalysisToolStripMenuItem})
        Me.ViewModeToolStripDropDownButton.Image = My.Resources.Resources.icoStandard
        Me.ViewModeToolStripDropDownButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ViewModeToolStripDropDownButton.Name = "ViewModeToolStripDropDownButton"
        Me.ViewModeToolStripDropDownButton.Size = New System.Drawing.Size(29, 20)
        Me.ViewModeToolStripDropDownButton.ToolTipText = "Standard Map View"
        '
        'StandardToolStripMenuItem
        '
        Me.StandardToolStripMenuItem.Image = My.Resources.Resources.icoStandard_sel
        Me.StandardToolStripMenuItem.Name = "StandardToolStripMenuItem"
        Me.StandardToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.StandardToolStripMenuItem.Text = "Standard"
        '
        'AnalysisToolStripMenuItem
        '
        Me.AnalysisToolStripMenuItem.Image = My.Resources.Resources.icoZoneInfo
        Me.AnalysisToolStripMenuItem.Name = "AnalysisToolStripMenuItem"
        Me.AnalysisToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AnalysisToolStripMenuItem.Text = "Analysis"
        '
        'PBoxLogo
        '
        Me.PBoxLogo.BackColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.PBoxLogo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBoxLogo.Image = My.Resources.Resources.bnrsm
        Me.PBoxLogo.Location = New System.Drawing.Point(0, 0)
        Me.PBoxLogo.Name = "PBoxLogo"
        Me.PBoxLogo.Size = New System.Drawing.Size(159, 48)
        Me.PBoxLogo.TabIndex = 3
        Me.PBoxLogo.TabStop = False
        '
        'PBoxPalette
        '
        Me.PBoxPalette.BackColor = System.Drawing.Color.Black
        Me.PBoxPalette.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBoxPalette.Location = New System.Drawing.Point(98, 0)
        Me.PBoxPalette.Name = "PBoxPalette"
        Me.PBoxPalette.Size = New System.Drawing.Size(100, 100)
        Me.PBoxPalette.TabIndex = 1
        Me.PBoxPalette.TabStop = False
        '
        'PBoxObstacle
        '
        Me.PBoxObstacle.Image = My.Resources.Resources.catObstacle
        Me.PBoxObstacle.Location = New System.Drawing.Point(3, 203)
        Me.PBoxObstacle.Name = "PBoxObstacle"
        Me.PBoxObstacle.Size = New System.Drawing.Size(48, 48)
        Me.PBoxObstacle.TabIndex = 9
        Me.PBoxObstacle.TabStop = False
        '
        'PBoxInfrastructure
        '
        Me.PBoxInfrastructure.Image = My.Resources.Resources.catInfrastructure
        Me.PBoxInfrastructure.Location = New System.Drawing.Point(3, 153)
        Me.PBoxInfrastructure.Name = "PBoxInfrastructure"
        Me.PBoxInfrastructure.Size = New System.Drawing.Size(48, 48)
        Me.PBoxInfrastructure.TabIndex = 8
        Me.PBoxInfrastructure.TabStop = False
        '
        'PBoxSmallPark
        '
        Me.PBoxSmallPark.Image = My.Resources.Resources.catSmPark
        Me.PBoxSmallPark.Location = New System.Drawing.Point(3, 103)
        Me.PBoxSmallPark.Name = "PBoxSmallPark"
        Me.PBoxSmallPark.Size = New System.Drawing.Size(48, 48)
        Me.PBoxSmallPark.TabIndex = 7
        Me.PBoxSmallPark.TabStop = False
        '
        'PBoxForest
        '
        Me.PBoxForest.Image = My.Resources.Resources.catForest
        Me.PBoxForest.Location = New System.Drawing.Point(3, 53)
        Me.PBoxForest.Name = "PBoxForest"
        Me.PBoxForest.Size = New System.Drawing.Size(48, 48)
        Me.PBoxForest.TabIndex = 6
        Me.PBoxForest.TabStop = False
        '
        'PBoxWater
        '
        Me.PBoxWater.Image = My.Resources.Resources.catWater
        Me.PBoxWater.Location = New System.Drawing.Point(3, 3)
        Me.PBoxWater.Name = "PBoxWater"
        Me.PBoxWater.Size = New System.Drawing.Size(48, 48)
        Me.PBoxWater.TabIndex = 5
        Me.PBoxWater.TabStop = False
        '
        'PBoxPresents
        '
        Me.PBoxPresents.Image = My.Resources.Resources.catPresents
        Me.PBoxPresents.Location = New System.Drawing.Point(3, 203)
        Me.PBoxPresents.Name = "PBoxPresents"
        Me.PBoxPresents.Size = New System.Drawing.Size(48, 48)
        Me.PBoxPresents.TabIndex = 9
        Me.PBoxPresents.TabStop = False
        '
        'PBoxPoliceFire
        '
        Me.PBoxPoliceFire.Image = My.Resources.Resources.catPoliceFire
        Me.PBoxPoliceFire.Location = New System.Drawing.Point(3, 153)
        Me.PBoxPoliceFire.Name = "PBoxPoliceFire"
        Me.PBoxPoliceFire.Size = New System.Drawing.Size(48, 48)
        Me.PBoxPoliceFire.TabIndex = 8
        Me.PBoxPoliceFire.TabStop = False
        '
        'PBoxIndustrial
        '
        Me.PBoxIndustrial.Image = My.Resources.Resources.catIndustrial
        Me.PBoxIndustrial.Location = New System.Drawing.Point(3, 103)
        Me.PBoxIndustrial.Name = "PBoxIndustrial"
        Me.PBoxIndustrial.Size = New System.Drawing.Size(48, 48)
        Me.PBoxIndustrial.TabIndex = 7
        Me.PBoxIndustrial.TabStop = False
        '
        'PBoxCommercial
        '
        Me.PBoxCommercial.Image = My.Resources.Resources.catCommercial
        Me.PBoxCommercial.Location = New System.Drawing.Point(3, 53)
        Me.PBoxCommercial.Name = "PBoxCommercial"
        Me.PBoxCommercial.Size = New System.Drawing.Size(48, 48)
        Me.PBoxCommercial.TabIndex = 6
        Me.PBoxCommercial.TabStop = False
        '
        'PBoxResidential
        '
        Me.PBoxResidential.Image = My.Resources.Resources.catResidential
        Me.PBoxResidential.Location = New System.Drawing.Point(3, 3)
        Me.PBoxResidential.Name = "PBoxResidential"
        Me.PBoxResidential.Size = New System.Drawing.Size(48, 48)
        Me.PBoxResidential.TabIndex = 5
        Me.PBoxResidential.TabStop = False
        '
        'PBoxAirport
        '
        Me.PBoxAirport.Image = My.Resources.Resources.catAirport
        Me.PBoxAirport.Location = New System.Drawing.Point(3, 203)
        Me.PBoxAirport.Name = "PBoxAirport"
        Me.PBoxAirport.Size = New System.Drawing.Size(48, 48)
        Me.PBoxAirport.TabIndex = 9
        Me.PBoxAirport.TabStop = False
        '
        'PBoxSeaport
        '
        Me.PBoxSeaport.Image = My.Resources.Resources.catSeaport
        Me.PBoxSeaport.Location = New System.Drawing.Point(3, 153)
        Me.PBoxSeaport.Name = "PBoxSeaport"
        Me.PBoxSeaport.Size = New System.Drawing.Size(48, 48)
        Me.PBoxSeaport.TabIndex = 8
        Me.PBoxSeaport.TabStop = False
        '
        'PBoxNuclearPlant
        '
        Me.PBoxNuclearPlant.Image = My.Resources.Resources.catNuclearPlant
        Me.PBoxNuclearPlant.Location = New System.Drawing.Point(3, 103)
        Me.PBoxNuclearPlant.Name = "PBoxNuclearPlant"
        Me.PBoxNuclearPlant.Size = New System.Drawing.Size(48, 48)
        Me.PBoxNuclearPlant.TabIndex = 7
        Me.PBoxNuclearPlant.TabStop = False
        '
        'PBoxCoalPlant
        '
        Me.PBoxCoalPlant.Image = My.Resources.Resources.catCoalPlant
        Me.PBoxCoalPlant.Location = New System.Drawing.Point(3, 53)
        Me.PBoxCoalPlant.Name = "PBoxCoalPlant"
        Me.PBoxCoalPlant.Size = New System.Drawing.Size(48, 48)
        Me.PBoxCoalPlant.TabIndex = 6
        Me.PBoxCoalPlant.TabStop = False
        '
        'PBoxStadium
        '
        Me.PBoxStadium.Image = My.Resources.Resources.catStadium
        Me.PBoxStadium.Location = New System.Drawing.Point(3, 3)
        Me.PBoxStadium.Name = "PBoxStadium"
        Me.PBoxStadium.Size = New System.Drawing.Size(48, 48)
        Me.PBoxStadium.TabIndex = 5
        Me.PBoxStadium.TabStop = False
        '
        'LabelClearTool
        '
        Me.LabelClearTool.Image = My.Resources.Resources.icoClrTool
        Me.LabelClearTool.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelClearTool.Location = New System.Drawing.Point(0, 75)
        Me.LabelClearTool.Name = "LabelClearTool"
        Me.LabelClearTool.Size = New System.Drawing.Size(98, 25)
        Me.LabelClearTool.TabIndex = 7
        Me.LabelClearTool.Text = "      Clear Tool"
        Me.LabelClearTool.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelLineTool
        '
        Me.LabelLineTool.Image = My.Resources.Resources.icoLineTool
        Me.LabelLineTool.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelLineTool.Location = New System.Drawing.Point(0, 50)
        Me.LabelLineTool.Name = "LabelLineTool"
        Me.LabelLineTool.Size = New System.Drawing.Size(98, 25)
        Me.LabelLineTool.TabIndex = 6
        Me.LabelLineTool.Text = "      Line Tool"
        Me.LabelLineTool.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelBrushTool
        '
        Me.LabelBrushTool.Image = My.Resources.Resources.icoBshTool
        Me.LabelBrushTool.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelBrushTool.Location = New System.Drawing.Point(0, 25)
        Me.LabelBrushTool.Name = "LabelBrushTool"
        Me.LabelBrushTool.Size = New System.Drawing.Size(98, 25)
        Me.LabelBrushTool.TabIndex = 5
        Me.LabelBrushTool.Text = "      Brush Tool"
        Me.LabelBrushTool.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSelectionTool
        '
        Me.LabelSelectionTool.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LabelSelectionTool.Image = My.Resources.Resources.icoSelTool
        Me.LabelSelectionTool.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelSelectionTool.Location = New System.Drawing.Point(0, 0)
        Me.LabelSelectionTool.Name = "LabelSelectionTool"
        Me.LabelSelectionTool.Size = New System.Drawing.Size(98, 25)
        Me.LabelSelectionTool.TabIndex = 4
        Me.LabelSelectionTool.Text = "      Select Tool"
        Me.LabelSelectionTool.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Enabled = False
        Me.CutToolStripMenuItem.Image = My.Resources.Resources.cut
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.CutToolStripMenuItem.Text = "C&ut"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Enabled = False
        Me.CopyToolStripMenuItem.Image = My.Resources.Resources.icoCopy
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Enabled = False
        Me.PasteToolStripMenuItem.Image = My.Resources.Resources.icoPaste
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        '
        'ClearToolStripMenuItem
        '
        Me.ClearToolStripMenuItem.Enabled = False
        Me.ClearToolStripMenuItem.Image = My.Resources.Resources.icoClrTool
        Me.ClearToolStripMenuItem.Name = "ClearToolStripMenuItem"
        Me.ClearToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Delete), System.Windows.Forms.Keys)
        Me.ClearToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ClearToolStripMenuItem.Text = "C&lear"
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Enabled = False
        Me.SelectAllToolStripMenuItem.Image = My.Resources.Resources.selAll
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select &All"
        '
        'DeselectToolStripMenuItem
        '
        Me.DeselectToolStripMenuItem.Enabled = False
        Me.DeselectToolStripMenuItem.Image = My.Resources.Resources.deselect
        Me.DeselectToolStripMenuItem.Name = "DeselectToolStripMenuItem"
        Me.DeselectToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DeselectToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.DeselectToolStripMenuItem.Text = "&Deselect"
        '
        'FormCityEditor
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1333, 838)
        Me.Controls.Add(Me.PBoxMap)
        Me.Controls.Add(Me.StatusStripMain)
        Me.Controls.Add(Me.PanelRight)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1339, 867)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1339, 867)
        Me.Name = "FormCityEditor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Slot Editor"
        Me.PanelRight.ResumeLayout(False)
        Me.PanelToolBox.ResumeLayout(False)
        Me.PanelSelectedPalette.ResumeLayout(False)
        Me.PanelPalette1.ResumeLayout(False)
        Me.PanelPalette2.ResumeLayout(False)
        Me.PanelPalette3.ResumeLayout(False)
        Me.PanelTools.ResumeLayout(False)
        Me.PanelButtons.ResumeLayout(False)
        Me.StatusStripMain.ResumeLayout(False)
        Me.StatusStripMain.PerformLayout()
        Me.ContextMenuStripMain.ResumeLayout(False)
        CType(Me.PBoxMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxPalette, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxObstacle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxInfrastructure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxSmallPark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxForest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxWater, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxPresents, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxPoliceFire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxIndustrial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxCommercial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxResidential, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxAirport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxSeaport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxNuclearPlant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxCoalPlant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxStadium, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
