<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPaletteInfrastructure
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
        Me.PBoxRdBrdgV_T = New System.Windows.Forms.PictureBox()
        Me.PBoxRdBrdgV_B = New System.Windows.Forms.PictureBox()
        Me.PBoxRdBrdgH_R = New System.Windows.Forms.PictureBox()
        Me.PBoxRdBrdgH_L = New System.Windows.Forms.PictureBox()
        Me.PBoxRailV_W = New System.Windows.Forms.PictureBox()
        Me.PBoxRailH_W = New System.Windows.Forms.PictureBox()
        Me.PBoxRailV_PL = New System.Windows.Forms.PictureBox()
        Me.PBoxRailH_PL = New System.Windows.Forms.PictureBox()
        Me.PBoxRailV_Rd = New System.Windows.Forms.PictureBox()
        Me.PBoxRailH_Rd = New System.Windows.Forms.PictureBox()
        Me.PBoxRailV = New System.Windows.Forms.PictureBox()
        Me.PBoxRailH = New System.Windows.Forms.PictureBox()
        Me.PBoxRailBR = New System.Windows.Forms.PictureBox()
        Me.PBoxRailB = New System.Windows.Forms.PictureBox()
        Me.PBoxRailBL = New System.Windows.Forms.PictureBox()
        Me.PBoxRailR = New System.Windows.Forms.PictureBox()
        Me.PBoxRailX = New System.Windows.Forms.PictureBox()
        Me.PBoxRailL = New System.Windows.Forms.PictureBox()
        Me.PBoxRailTR = New System.Windows.Forms.PictureBox()
        Me.PBoxRailT = New System.Windows.Forms.PictureBox()
        Me.PBoxRailTL = New System.Windows.Forms.PictureBox()
        Me.PBoxPLineV_W = New System.Windows.Forms.PictureBox()
        Me.PBoxPLineH_W = New System.Windows.Forms.PictureBox()
        Me.PBoxPLineV = New System.Windows.Forms.PictureBox()
        Me.PBoxPLineH = New System.Windows.Forms.PictureBox()
        Me.PBoxPLineBR = New System.Windows.Forms.PictureBox()
        Me.PBoxPLineB = New System.Windows.Forms.PictureBox()
        Me.PBoxPLineBL = New System.Windows.Forms.PictureBox()
        Me.PBoxPLineR = New System.Windows.Forms.PictureBox()
        Me.PBoxPLineX = New System.Windows.Forms.PictureBox()
        Me.PBoxPLineL = New System.Windows.Forms.PictureBox()
        Me.PBoxPLineTR = New System.Windows.Forms.PictureBox()
        Me.PBoxPLineT = New System.Windows.Forms.PictureBox()
        Me.PBoxPLineTL = New System.Windows.Forms.PictureBox()
        Me.PBoxRoadV_W = New System.Windows.Forms.PictureBox()
        Me.PBoxRoadH_W = New System.Windows.Forms.PictureBox()
        Me.PBoxRoadV_PL = New System.Windows.Forms.PictureBox()
        Me.PBoxRoadH_PL = New System.Windows.Forms.PictureBox()
        Me.PBoxRoadV = New System.Windows.Forms.PictureBox()
        Me.PBoxRoadH = New System.Windows.Forms.PictureBox()
        Me.PBoxRoadBR = New System.Windows.Forms.PictureBox()
        Me.PBoxRoadB = New System.Windows.Forms.PictureBox()
        Me.PBoxRoadBL = New System.Windows.Forms.PictureBox()
        Me.PBoxRoadR = New System.Windows.Forms.PictureBox()
        Me.PBoxRoadX = New System.Windows.Forms.PictureBox()
        Me.PBoxRoadL = New System.Windows.Forms.PictureBox()
        Me.PBoxRoadTR = New System.Windows.Forms.PictureBox()
        Me.PBoxRoadT = New System.Windows.Forms.PictureBox()
        Me.PBoxRoadTL = New System.Windows.Forms.PictureBox()
        CType(Me.PBoxRdBrdgV_T, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRdBrdgV_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRdBrdgH_R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRdBrdgH_L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRailV_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRailH_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRailV_PL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRailH_PL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRailV_Rd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRailH_Rd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRailV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRailH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRailBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRailB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRailBL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRailR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRailX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRailL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRailTR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRailT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRailTL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxPLineV_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxPLineH_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxPLineV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxPLineH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxPLineBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxPLineB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxPLineBL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxPLineR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxPLineX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxPLineL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxPLineTR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxPLineT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxPLineTL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRoadV_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRoadH_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRoadV_PL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRoadH_PL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRoadV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRoadH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRoadBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRoadB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRoadBL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRoadR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRoadX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRoadL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRoadTR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRoadT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRoadTL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PBoxRdBrdgV_T
        '
        Me.PBoxRdBrdgV_T.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRdBrdgV_T.Image = My.Resources.Resources.pal_Road_DrawbridgeNS_Top
        Me.PBoxRdBrdgV_T.Location = New System.Drawing.Point(349, 99)
        Me.PBoxRdBrdgV_T.Name = "PBoxRdBrdgV_T"
        Me.PBoxRdBrdgV_T.Size = New System.Drawing.Size(50, 50)
        Me.PBoxRdBrdgV_T.TabIndex = 48
        Me.PBoxRdBrdgV_T.TabStop = False
        '
        'PBoxRdBrdgV_B
        '
        Me.PBoxRdBrdgV_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRdBrdgV_B.Image = My.Resources.Resources.pal_Road_DrawbridgeNS_Bottom
        Me.PBoxRdBrdgV_B.Location = New System.Drawing.Point(349, 153)
        Me.PBoxRdBrdgV_B.Name = "PBoxRdBrdgV_B"
        Me.PBoxRdBrdgV_B.Size = New System.Drawing.Size(50, 50)
        Me.PBoxRdBrdgV_B.TabIndex = 47
        Me.PBoxRdBrdgV_B.TabStop = False
        '
        'PBoxRdBrdgH_R
        '
        Me.PBoxRdBrdgH_R.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRdBrdgH_R.Image = My.Resources.Resources.pal_Road_DrawbridgeEW_Right
        Me.PBoxRdBrdgH_R.Location = New System.Drawing.Point(287, 153)
        Me.PBoxRdBrdgH_R.Name = "PBoxRdBrdgH_R"
        Me.PBoxRdBrdgH_R.Size = New System.Drawing.Size(50, 50)
        Me.PBoxRdBrdgH_R.TabIndex = 46
        Me.PBoxRdBrdgH_R.TabStop = False
        '
        'PBoxRdBrdgH_L
        '
        Me.PBoxRdBrdgH_L.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRdBrdgH_L.Image = My.Resources.Resources.pal_Road_DrawbridgeEW_Left
        Me.PBoxRdBrdgH_L.Location = New System.Drawing.Point(233, 153)
        Me.PBoxRdBrdgH_L.Name = "PBoxRdBrdgH_L"
        Me.PBoxRdBrdgH_L.Size = New System.Drawing.Size(50, 50)
        Me.PBoxRdBrdgH_L.TabIndex = 45
        Me.PBoxRdBrdgH_L.TabStop = False
        '
        'PBoxRailV_W
        '
        Me.PBoxRailV_W.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRailV_W.Image = My.Resources.Resources.pal_Rail_LineNS_Water
        Me.PBoxRailV_W.Location = New System.Drawing.Point(373, 35)
        Me.PBoxRailV_W.Name = "PBoxRailV_W"
        Me.PBoxRailV_W.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRailV_W.TabIndex = 44
        Me.PBoxRailV_W.TabStop = False
        '
        'PBoxRailH_W
        '
        Me.PBoxRailH_W.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRailH_W.Image = My.Resources.Resources.pal_Rail_LineEW_Water
        Me.PBoxRailH_W.Location = New System.Drawing.Point(343, 35)
        Me.PBoxRailH_W.Name = "PBoxRailH_W"
        Me.PBoxRailH_W.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRailH_W.TabIndex = 43
        Me.PBoxRailH_W.TabStop = False
        '
        'PBoxRailV_PL
        '
        Me.PBoxRailV_PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRailV_PL.Image = My.Resources.Resources.pal_Rail_LineNS_PowerLine
        Me.PBoxRailV_PL.Location = New System.Drawing.Point(373, 5)
        Me.PBoxRailV_PL.Name = "PBoxRailV_PL"
        Me.PBoxRailV_PL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRailV_PL.TabIndex = 42
        Me.PBoxRailV_PL.TabStop = False
        '
        'PBoxRailH_PL
        '
        Me.PBoxRailH_PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRailH_PL.Image = My.Resources.Resources.pal_Rail_LineEW_PowerLine
        Me.PBoxRailH_PL.Location = New System.Drawing.Point(343, 5)
        Me.PBoxRailH_PL.Name = "PBoxRailH_PL"
        Me.PBoxRailH_PL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRailH_PL.TabIndex = 41
        Me.PBoxRailH_PL.TabStop = False
        '
        'PBoxRailV_Rd
        '
        Me.PBoxRailV_Rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRailV_Rd.Image = My.Resources.Resources.pal_Rail_LineNS_Road
        Me.PBoxRailV_Rd.Location = New System.Drawing.Point(313, 35)
        Me.PBoxRailV_Rd.Name = "PBoxRailV_Rd"
        Me.PBoxRailV_Rd.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRailV_Rd.TabIndex = 40
        Me.PBoxRailV_Rd.TabStop = False
        '
        'PBoxRailH_Rd
        '
        Me.PBoxRailH_Rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRailH_Rd.Image = My.Resources.Resources.pal_Rail_LineEW_Road
        Me.PBoxRailH_Rd.Location = New System.Drawing.Point(283, 35)
        Me.PBoxRailH_Rd.Name = "PBoxRailH_Rd"
        Me.PBoxRailH_Rd.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRailH_Rd.TabIndex = 39
        Me.PBoxRailH_Rd.TabStop = False
        '
        'PBoxRailV
        '
        Me.PBoxRailV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRailV.Image = My.Resources.Resources.pal_Rail_LineNS
        Me.PBoxRailV.Location = New System.Drawing.Point(313, 5)
        Me.PBoxRailV.Name = "PBoxRailV"
        Me.PBoxRailV.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRailV.TabIndex = 38
        Me.PBoxRailV.TabStop = False
        '
        'PBoxRailH
        '
        Me.PBoxRailH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRailH.Image = My.Resources.Resources.pal_Rail_LineEW
        Me.PBoxRailH.Location = New System.Drawing.Point(283, 5)
        Me.PBoxRailH.Name = "PBoxRailH"
        Me.PBoxRailH.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRailH.TabIndex = 37
        Me.PBoxRailH.TabStop = False
        '
        'PBoxRailBR
        '
        Me.PBoxRailBR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRailBR.Image = My.Resources.Resources.pal_Rail_CornerSE
        Me.PBoxRailBR.Location = New System.Drawing.Point(245, 65)
        Me.PBoxRailBR.Name = "PBoxRailBR"
        Me.PBoxRailBR.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRailBR.TabIndex = 36
        Me.PBoxRailBR.TabStop = False
        '
        'PBoxRailB
        '
        Me.PBoxRailB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRailB.Image = My.Resources.Resources.pal_Rail_TeeS
        Me.PBoxRailB.Location = New System.Drawing.Point(215, 65)
        Me.PBoxRailB.Name = "PBoxRailB"
        Me.PBoxRailB.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRailB.TabIndex = 35
        Me.PBoxRailB.TabStop = False
        '
        'PBoxRailBL
        '
        Me.PBoxRailBL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRailBL.Image = My.Resources.Resources.pal_Rail_CornerSW
        Me.PBoxRailBL.Location = New System.Drawing.Point(185, 65)
        Me.PBoxRailBL.Name = "PBoxRailBL"
        Me.PBoxRailBL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRailBL.TabIndex = 34
        Me.PBoxRailBL.TabStop = False
        '
        'PBoxRailR
        '
        Me.PBoxRailR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRailR.Image = My.Resources.Resources.pal_Rail_TeeE
        Me.PBoxRailR.Location = New System.Drawing.Point(245, 35)
        Me.PBoxRailR.Name = "PBoxRailR"
        Me.PBoxRailR.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRailR.TabIndex = 33
        Me.PBoxRailR.TabStop = False
        '
        'PBoxRailX
        '
        Me.PBoxRailX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRailX.Image = My.Resources.Resources.pal_Rail_4WayCross
        Me.PBoxRailX.Location = New System.Drawing.Point(215, 35)
        Me.PBoxRailX.Name = "PBoxRailX"
        Me.PBoxRailX.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRailX.TabIndex = 32
        Me.PBoxRailX.TabStop = False
        '
        'PBoxRailL
        '
        Me.PBoxRailL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRailL.Image = My.Resources.Resources.pal_Rail_TeeW
        Me.PBoxRailL.Location = New System.Drawing.Point(185, 35)
        Me.PBoxRailL.Name = "PBoxRailL"
        Me.PBoxRailL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRailL.TabIndex = 31
        Me.PBoxRailL.TabStop = False
        '
        'PBoxRailTR
        '
        Me.PBoxRailTR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRailTR.Image = My.Resources.Resources.pal_Rail_CornerNE
        Me.PBoxRailTR.Location = New System.Drawing.Point(245, 5)
        Me.PBoxRailTR.Name = "PBoxRailTR"
        Me.PBoxRailTR.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRailTR.TabIndex = 30
        Me.PBoxRailTR.TabStop = False
        '
        'PBoxRailT
        '
        Me.PBoxRailT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRailT.Image = My.Resources.Resources.pal_Rail_TeeN
        Me.PBoxRailT.Location = New System.Drawing.Point(215, 5)
        Me.PBoxRailT.Name = "PBoxRailT"
        Me.PBoxRailT.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRailT.TabIndex = 29
        Me.PBoxRailT.TabStop = False
        '
        'PBoxRailTL
        '
        Me.PBoxRailTL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRailTL.Image = My.Resources.Resources.pal_Rail_CornerNW
        Me.PBoxRailTL.Location = New System.Drawing.Point(185, 5)
        Me.PBoxRailTL.Name = "PBoxRailTL"
        Me.PBoxRailTL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRailTL.TabIndex = 28
        Me.PBoxRailTL.TabStop = False
        '
        'PBoxPLineV_W
        '
        Me.PBoxPLineV_W.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxPLineV_W.Image = My.Resources.Resources.pal_PowerLine_LineNS_Water
        Me.PBoxPLineV_W.Location = New System.Drawing.Point(133, 147)
        Me.PBoxPLineV_W.Name = "PBoxPLineV_W"
        Me.PBoxPLineV_W.Size = New System.Drawing.Size(26, 26)
        Me.PBoxPLineV_W.TabIndex = 27
        Me.PBoxPLineV_W.TabStop = False
        '
        'PBoxPLineH_W
        '
        Me.PBoxPLineH_W.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxPLineH_W.Image = My.Resources.Resources.pal_PowerLine_LineEW_Water
        Me.PBoxPLineH_W.Location = New System.Drawing.Point(103, 147)
        Me.PBoxPLineH_W.Name = "PBoxPLineH_W"
        Me.PBoxPLineH_W.Size = New System.Drawing.Size(26, 26)
        Me.PBoxPLineH_W.TabIndex = 26
        Me.PBoxPLineH_W.TabStop = False
        '
        'PBoxPLineV
        '
        Me.PBoxPLineV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxPLineV.Image = My.Resources.Resources.pal_PowerLine_LineNS
        Me.PBoxPLineV.Location = New System.Drawing.Point(133, 117)
        Me.PBoxPLineV.Name = "PBoxPLineV"
        Me.PBoxPLineV.Size = New System.Drawing.Size(26, 26)
        Me.PBoxPLineV.TabIndex = 25
        Me.PBoxPLineV.TabStop = False
        '
        'PBoxPLineH
        '
        Me.PBoxPLineH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxPLineH.Image = My.Resources.Resources.pal_PowerLine_LineEW
        Me.PBoxPLineH.Location = New System.Drawing.Point(103, 117)
        Me.PBoxPLineH.Name = "PBoxPLineH"
        Me.PBoxPLineH.Size = New System.Drawing.Size(26, 26)
        Me.PBoxPLineH.TabIndex = 24
        Me.PBoxPLineH.TabStop = False
        '
        'PBoxPLineBR
        '
        Me.PBoxPLineBR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxPLineBR.Image = My.Resources.Resources.pal_PowerLine_CornerSE
        Me.PBoxPLineBR.Location = New System.Drawing.Point(65, 177)
        Me.PBoxPLineBR.Name = "PBoxPLineBR"
        Me.PBoxPLineBR.Size = New System.Drawing.Size(26, 26)
        Me.PBoxPLineBR.TabIndex = 23
        Me.PBoxPLineBR.TabStop = False
        '
        'PBoxPLineB
        '
        Me.PBoxPLineB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxPLineB.Image = My.Resources.Resources.pal_PowerLine_TeeS
        Me.PBoxPLineB.Location = New System.Drawing.Point(35, 177)
        Me.PBoxPLineB.Name = "PBoxPLineB"
        Me.PBoxPLineB.Size = New System.Drawing.Size(26, 26)
        Me.PBoxPLineB.TabIndex = 22
        Me.PBoxPLineB.TabStop = False
        '
        'PBoxPLineBL
        '
        Me.PBoxPLineBL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxPLineBL.Image = My.Resources.Resources.pal_PowerLine_CornerSW
        Me.PBoxPLineBL.Location = New System.Drawing.Point(5, 177)
        Me.PBoxPLineBL.Name = "PBoxPLineBL"
        Me.PBoxPLineBL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxPLineBL.TabIndex = 21
        Me.PBoxPLineBL.TabStop = False
        '
        'PBoxPLineR
        '
        Me.PBoxPLineR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxPLineR.Image = My.Resources.Resources.pal_PowerLine_TeeE
        Me.PBoxPLineR.Location = New System.Drawing.Point(65, 147)
        Me.PBoxPLineR.Name = "PBoxPLineR"
        Me.PBoxPLineR.Size = New System.Drawing.Size(26, 26)
        Me.PBoxPLineR.TabIndex = 20
        Me.PBoxPLineR.TabStop = False
        '
        'PBoxPLineX
        '
        Me.PBoxPLineX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxPLineX.Image = My.Resources.Resources.pal_PowerLine_4WayCross
        Me.PBoxPLineX.Location = New System.Drawing.Point(35, 147)
        Me.PBoxPLineX.Name = "PBoxPLineX"
        Me.PBoxPLineX.Size = New System.Drawing.Size(26, 26)
        Me.PBoxPLineX.TabIndex = 19
        Me.PBoxPLineX.TabStop = False
        '
        'PBoxPLineL
        '
        Me.PBoxPLineL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxPLineL.Image = My.Resources.Resources.pal_PowerLine_TeeW
        Me.PBoxPLineL.Location = New System.Drawing.Point(5, 147)
        Me.PBoxPLineL.Name = "PBoxPLineL"
        Me.PBoxPLineL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxPLineL.TabIndex = 18
        Me.PBoxPLineL.TabStop = False
        '
        'PBoxPLineTR
        '
        Me.PBoxPLineTR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxPLineTR.Image = My.Resources.Resources.pal_PowerLine_CornerNE
        Me.PBoxPLineTR.Location = New System.Drawing.Point(65, 117)
        Me.PBoxPLineTR.Name = "PBoxPLineTR"
        Me.PBoxPLineTR.Size = New System.Drawing.Size(26, 26)
        Me.PBoxPLineTR.TabIndex = 17
        Me.PBoxPLineTR.TabStop = False
        '
        'PBoxPLineT
        '
        Me.PBoxPLineT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxPLineT.Image = My.Resources.Resources.pal_PowerLine_TeeN
        Me.PBoxPLineT.Location = New System.Drawing.Point(35, 117)
        Me.PBoxPLineT.Name = "PBoxPLineT"
        Me.PBoxPLineT.Size = New System.Drawing.Size(26, 26)
        Me.PBoxPLineT.TabIndex = 16
        Me.PBoxPLineT.TabStop = False
        '
        'PBoxPLineTL
        '
        Me.PBoxPLineTL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxPLineTL.Image = My.Resources.Resources.pal_PowerLine_CornerNW
        Me.PBoxPLineTL.Location = New System.Drawing.Point(5, 117)
        Me.PBoxPLineTL.Name = "PBoxPLineTL"
        Me.PBoxPLineTL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxPLineTL.TabIndex = 15
        Me.PBoxPLineTL.TabStop = False
        '
        'PBoxRoadV_W
        '
        Me.PBoxRoadV_W.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRoadV_W.Image = My.Resources.Resources.pal_Road_LineNS_Water
        Me.PBoxRoadV_W.Location = New System.Drawing.Point(133, 65)
        Me.PBoxRoadV_W.Name = "PBoxRoadV_W"
        Me.PBoxRoadV_W.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRoadV_W.TabIndex = 14
        Me.PBoxRoadV_W.TabStop = False
        '
        'PBoxRoadH_W
        '
        Me.PBoxRoadH_W.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRoadH_W.Image = My.Resources.Resources.pal_Road_LineEW_Water
        Me.PBoxRoadH_W.Location = New System.Drawing.Point(103, 65)
        Me.PBoxRoadH_W.Name = "PBoxRoadH_W"
        Me.PBoxRoadH_W.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRoadH_W.TabIndex = 13
        Me.PBoxRoadH_W.TabStop = False
        '
        'PBoxRoadV_PL
        '
        Me.PBoxRoadV_PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRoadV_PL.Image = My.Resources.Resources.pal_Road_LineNS_PowerLine
        Me.PBoxRoadV_PL.Location = New System.Drawing.Point(133, 35)
        Me.PBoxRoadV_PL.Name = "PBoxRoadV_PL"
        Me.PBoxRoadV_PL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRoadV_PL.TabIndex = 12
        Me.PBoxRoadV_PL.TabStop = False
        '
        'PBoxRoadH_PL
        '
        Me.PBoxRoadH_PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRoadH_PL.Image = My.Resources.Resources.pal_Road_LineEW_PowerLine
        Me.PBoxRoadH_PL.Location = New System.Drawing.Point(103, 35)
        Me.PBoxRoadH_PL.Name = "PBoxRoadH_PL"
        Me.PBoxRoadH_PL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRoadH_PL.TabIndex = 11
        Me.PBoxRoadH_PL.TabStop = False
        '
        'PBoxRoadV
        '
        Me.PBoxRoadV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRoadV.Image = My.Resources.Resources.pal_Road_LineNS
        Me.PBoxRoadV.Location = New System.Drawing.Point(133, 5)
        Me.PBoxRoadV.Name = "PBoxRoadV"
        Me.PBoxRoadV.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRoadV.TabIndex = 10
        Me.PBoxRoadV.TabStop = False
        '
        'PBoxRoadH
        '
        Me.PBoxRoadH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRoadH.Image = My.Resources.Resources.pal_Road_LineEW
        Me.PBoxRoadH.Location = New System.Drawing.Point(103, 5)
        Me.PBoxRoadH.Name = "PBoxRoadH"
        Me.PBoxRoadH.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRoadH.TabIndex = 9
        Me.PBoxRoadH.TabStop = False
        '
        'PBoxRoadBR
        '
        Me.PBoxRoadBR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRoadBR.Image = My.Resources.Resources.pal_Road_CornerSE
        Me.PBoxRoadBR.Location = New System.Drawing.Point(65, 65)
        Me.PBoxRoadBR.Name = "PBoxRoadBR"
        Me.PBoxRoadBR.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRoadBR.TabIndex = 8
        Me.PBoxRoadBR.TabStop = False
        '
        'PBoxRoadB
        '
        Me.PBoxRoadB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRoadB.Image = My.Resources.Resources.pal_Road_TeeS
        Me.PBoxRoadB.Location = New System.Drawing.Point(35, 65)
        Me.PBoxRoadB.Name = "PBoxRoadB"
        Me.PBoxRoadB.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRoadB.TabIndex = 7
        Me.PBoxRoadB.TabStop = False
        '
        'PBoxRoadBL
        '
        Me.PBoxRoadBL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRoadBL.Image = My.Resources.Resources.pal_Road_CornerSW
        Me.PBoxRoadBL.Location = New System.Drawing.Point(5, 65)
        Me.PBoxRoadBL.Name = "PBoxRoadBL"
        Me.PBoxRoadBL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRoadBL.TabIndex = 6
        Me.PBoxRoadBL.TabStop = False
        '
        'PBoxRoadR
        '
        Me.PBoxRoadR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRoadR.Image = My.Resources.Resources.pal_Road_TeeE
        Me.PBoxRoadR.Location = New System.Drawing.Point(65, 35)
        Me.PBoxRoadR.Name = "PBoxRoadR"
        Me.PBoxRoadR.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRoadR.TabIndex = 5
        Me.PBoxRoadR.TabStop = False
        '
        'PBoxRoadX
        '
        Me.PBoxRoadX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRoadX.Image = My.Resources.Resources.pal_Road_4WayCross
        Me.PBoxRoadX.Location = New System.Drawing.Point(35, 35)
        Me.PBoxRoadX.Name = "PBoxRoadX"
        Me.PBoxRoadX.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRoadX.TabIndex = 4
        Me.PBoxRoadX.TabStop = False
        '
        'PBoxRoadL
        '
        Me.PBoxRoadL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRoadL.Image = My.Resources.Resources.pal_Road_TeeW
        Me.PBoxRoadL.Location = New System.Drawing.Point(5, 35)
        Me.PBoxRoadL.Name = "PBoxRoadL"
        Me.PBoxRoadL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRoadL.TabIndex = 3
        Me.PBoxRoadL.TabStop = False
        '
        'PBoxRoadTR
        '
        Me.PBoxRoadTR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRoadTR.Image = My.Resources.Resources.pal_Road_CornerNE
        Me.PBoxRoadTR.Location = New System.Drawing.Point(65, 5)
        Me.PBoxRoadTR.Name = "PBoxRoadTR"
        Me.PBoxRoadTR.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRoadTR.TabIndex = 2
        Me.PBoxRoadTR.TabStop = False
        '
        'PBoxRoadT
        '
        Me.PBoxRoadT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRoadT.Image = My.Resources.Resources.pal_Road_TeeN
        Me.PBoxRoadT.Location = New System.Drawing.Point(35, 5)
        Me.PBoxRoadT.Name = "PBoxRoadT"
        Me.PBoxRoadT.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRoadT.TabIndex = 1
        Me.PBoxRoadT.TabStop = False
        '
        'PBoxRoadTL
        '
        Me.PBoxRoadTL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRoadTL.Image = My.Resources.Resources.pal_Road_CornerNW
        Me.PBoxRoadTL.Location = New System.Drawing.Point(5, 5)
        Me.PBoxRoadTL.Name = "PBoxRoadTL"
        Me.PBoxRoadTL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRoadTL.TabIndex = 0
        Me.PBoxRoadTL.TabStop = False
        '
        'FormPaletteInfrastructure
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(405, 209)
        Me.ControlBox = False
        Me.Controls.Add(Me.PBoxRdBrdgV_T)
        Me.Controls.Add(Me.PBoxRdBrdgV_B)
        Me.Controls.Add(Me.PBoxRdBrdgH_R)
        Me.Controls.Add(Me.PBoxRdBrdgH_L)
        Me.Controls.Add(Me.PBoxRailV_W)
        Me.Controls.Add(Me.PBoxRailH_W)
        Me.Controls.Add(Me.PBoxRailV_PL)
        Me.Controls.Add(Me.PBoxRailH_PL)
        Me.Controls.Add(Me.PBoxRailV_Rd)
        Me.Controls.Add(Me.PBoxRailH_Rd)
        Me.Controls.Add(Me.PBoxRailV)
        Me.Controls.Add(Me.PBoxRailH)
        Me.Controls.Add(Me.PBoxRailBR)
        Me.Controls.Add(Me.PBoxRailB)
        Me.Controls.Add(Me.PBoxRailBL)
        Me.Controls.Add(Me.PBoxRailR)
        Me.Controls.Add(Me.PBoxRailX)
        Me.Controls.Add(Me.PBoxRailL)
        Me.Controls.Add(Me.PBoxRailTR)
        Me.Controls.Add(Me.PBoxRailT)
        Me.Controls.Add(Me.PBoxRailTL)
        Me.Controls.Add(Me.PBoxPLineV_W)
        Me.Controls.Add(Me.PBoxPLineH_W)
        Me.Controls.Add(Me.PBoxPLineV)
        Me.Controls.Add(Me.PBoxPLineH)
        Me.Controls.Add(Me.PBoxPLineBR)
        Me.Controls.Add(Me.PBoxPLineB)
        Me.Controls.Add(Me.PBoxPLineBL)
        Me.Controls.Add(Me.PBoxPLineR)
        Me.Controls.Add(Me.PBoxPLineX)
        Me.Controls.Add(Me.PBoxPLineL)
        Me.Controls.Add(Me.PBoxPLineTR)
        Me.Controls.Add(Me.PBoxPLineT)
        Me.Controls.Add(Me.PBoxPLineTL)
        Me.Controls.Add(Me.PBoxRoadV_W)
        Me.Controls.Add(Me.PBoxRoadH_W)
        Me.Controls.Add(Me.PBoxRoadV_PL)
        Me.Controls.Add(Me.PBoxRoadH_PL)
        Me.Controls.Add(Me.PBoxRoadV)
        Me.Controls.Add(Me.PBoxRoadH)
        Me.Controls.Add(Me.PBoxRoadBR)
        Me.Controls.Add(Me.PBoxRoadB)
        Me.Controls.Add(Me.PBoxRoadBL)
        Me.Controls.Add(Me.PBoxRoadR)
        Me.Controls.Add(Me.PBoxRoadX)
        Me.Controls.Add(Me.PBoxRoadL)
        Me.Controls.Add(Me.PBoxRoadTR)
        Me.Controls.Add(Me.PBoxRoadT)
        Me.Controls.Add(Me.PBoxRoadTL)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximumSize = New System.Drawing.Size(411, 215)
        Me.MinimumSize = New System.Drawing.Size(411, 215)
        Me.Name = "FormPaletteInfrastructure"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.PBoxRdBrdgV_T, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRdBrdgV_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRdBrdgH_R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRdBrdgH_L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRailV_W, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRailH_W, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRailV_PL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRailH_PL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRailV_Rd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRailH_Rd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRailV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRailH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRailBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRailB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRailBL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRailR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRailX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRailL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRailTR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRailT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRailTL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxPLineV_W, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxPLineH_W, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxPLineV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxPLineH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxPLineBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxPLineB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxPLineBL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxPLineR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxPLineX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxPLineL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxPLineTR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxPLineT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxPLineTL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRoadV_W, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRoadH_W, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRoadV_PL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRoadH_PL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRoadV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRoadH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRoadBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRoadB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRoadBL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRoadR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRoadX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRoadL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRoadTR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRoadT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRoadTL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PBoxRoadTL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRoadT As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRoadTR As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRoadL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRoadX As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRoadR As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRoadBL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRoadB As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRoadBR As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRoadV As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRoadH As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRoadV_PL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRoadH_PL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRoadV_W As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRoadH_W As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxPLineV_W As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxPLineH_W As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxPLineV As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxPLineH As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxPLineBR As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxPLineB As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxPLineBL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxPLineR As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxPLineX As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxPLineL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxPLineTR As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxPLineT As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxPLineTL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRailV_Rd As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRailH_Rd As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRailV As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRailH As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRailBR As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRailB As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRailBL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRailR As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRailX As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRailL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRailTR As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRailT As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRailTL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRailV_W As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRailH_W As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRailV_PL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRailH_PL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRdBrdgH_L As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRdBrdgH_R As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRdBrdgV_B As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRdBrdgV_T As System.Windows.Forms.PictureBox
End Class
