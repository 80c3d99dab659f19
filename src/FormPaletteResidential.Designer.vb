<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPaletteResidential
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso designerComponents IsNot Nothing Then
            designerComponents.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private designerComponents As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PBoxRTopV_N = New System.Windows.Forms.PictureBox
        Me.PBoxRTopV_S = New System.Windows.Forms.PictureBox
        Me.PBoxRTopH_W = New System.Windows.Forms.PictureBox
        Me.PBoxRTopH_E = New System.Windows.Forms.PictureBox
        Me.PBoxRHouseHighC = New System.Windows.Forms.PictureBox
        Me.PBoxRHouseHighB = New System.Windows.Forms.PictureBox
        Me.PBoxRHouseHighA = New System.Windows.Forms.PictureBox
        Me.PBoxRHouseUpperC = New System.Windows.Forms.PictureBox
        Me.PBoxRHouseUpperB = New System.Windows.Forms.PictureBox
        Me.PBoxRHouseUpperA = New System.Windows.Forms.PictureBox
        Me.PBoxRHouseMidC = New System.Windows.Forms.PictureBox
        Me.PBoxRHouseMidB = New System.Windows.Forms.PictureBox
        Me.PBoxRHouseMidA = New System.Windows.Forms.PictureBox
        Me.PBoxRHouseLowC = New System.Windows.Forms.PictureBox
        Me.PBoxRHouseLowB = New System.Windows.Forms.PictureBox
        Me.PBoxRHouseLowA = New System.Windows.Forms.PictureBox
        Me.PBoxR4Mid = New System.Windows.Forms.PictureBox
        Me.PBoxR3Mid = New System.Windows.Forms.PictureBox
        Me.PBoxR2Mid = New System.Windows.Forms.PictureBox
        Me.PBoxR1Mid = New System.Windows.Forms.PictureBox
        Me.PBoxR4Upper = New System.Windows.Forms.PictureBox
        Me.PBoxR3Upper = New System.Windows.Forms.PictureBox
        Me.PBoxR2Upper = New System.Windows.Forms.PictureBox
        Me.PBoxR1Upper = New System.Windows.Forms.PictureBox
        Me.PBoxR4High = New System.Windows.Forms.PictureBox
        Me.PBoxR3High = New System.Windows.Forms.PictureBox
        Me.PBoxR2High = New System.Windows.Forms.PictureBox
        Me.PBoxR1High = New System.Windows.Forms.PictureBox
        Me.PBoxRSchool = New System.Windows.Forms.PictureBox
        Me.PBoxR4Low = New System.Windows.Forms.PictureBox
        Me.PBoxR3Low = New System.Windows.Forms.PictureBox
        Me.PBoxR2Low = New System.Windows.Forms.PictureBox
        Me.PBoxR1Low = New System.Windows.Forms.PictureBox
        Me.PBoxRHospital = New System.Windows.Forms.PictureBox
        Me.PBoxRUndev = New System.Windows.Forms.PictureBox
        CType(Me.PBoxRTopV_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRTopV_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRTopH_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRTopH_E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRHouseHighC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRHouseHighB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRHouseHighA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRHouseUpperC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRHouseUpperB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRHouseUpperA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRHouseMidC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRHouseMidB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRHouseMidA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRHouseLowC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRHouseLowB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRHouseLowA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxR4Mid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxR3Mid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxR2Mid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxR1Mid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxR4Upper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxR3Upper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxR2Upper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxR1Upper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxR4High, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxR3High, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxR2High, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxR1High, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRSchool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxR4Low, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxR3Low, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxR2Low, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxR1Low, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRHospital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRUndev, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PBoxRTopV_N
        '
        Me.PBoxRTopV_N.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRTopV_N.Image = My.Resources.Resources.pal_Residential_VTop_N
        Me.PBoxRTopV_N.Location = New System.Drawing.Point(263, 66)
        Me.PBoxRTopV_N.Name = "PBoxRTopV_N"
        Me.PBoxRTopV_N.Size = New System.Drawing.Size(74, 74)
        Me.PBoxRTopV_N.TabIndex = 103
        Me.PBoxRTopV_N.TabStop = False
        '
        'PBoxRTopV_S
        '
        Me.PBoxRTopV_S.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRTopV_S.Image = My.Resources.Resources.pal_Residential_VTop_S
        Me.PBoxRTopV_S.Location = New System.Drawing.Point(263, 140)
        Me.PBoxRTopV_S.Name = "PBoxRTopV_S"
        Me.PBoxRTopV_S.Size = New System.Drawing.Size(74, 74)
        Me.PBoxRTopV_S.TabIndex = 102
        Me.PBoxRTopV_S.TabStop = False
        '
        'PBoxRTopH_W
        '
        Me.PBoxRTopH_W.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRTopH_W.Image = My.Resources.Resources.pal_Residential_HTop_W
        Me.PBoxRTopH_W.Location = New System.Drawing.Point(103, 140)
        Me.PBoxRTopH_W.Name = "PBoxRTopH_W"
        Me.PBoxRTopH_W.Size = New System.Drawing.Size(74, 74)
        Me.PBoxRTopH_W.TabIndex = 101
        Me.PBoxRTopH_W.TabStop = False
        '
        'PBoxRTopH_E
        '
        Me.PBoxRTopH_E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRTopH_E.Image = My.Resources.Resources.pal_Residential_HTop_E
        Me.PBoxRTopH_E.Location = New System.Drawing.Point(177, 140)
        Me.PBoxRTopH_E.Name = "PBoxRTopH_E"
        Me.PBoxRTopH_E.Size = New System.Drawing.Size(74, 74)
        Me.PBoxRTopH_E.TabIndex = 100
        Me.PBoxRTopH_E.TabStop = False
        '
        'PBoxRHouseHighC
        '
        Me.PBoxRHouseHighC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRHouseHighC.Image = My.Resources.Resources.pal_ResidentialStage1_Hi_House03
        Me.PBoxRHouseHighC.Location = New System.Drawing.Point(65, 188)
        Me.PBoxRHouseHighC.Name = "PBoxRHouseHighC"
        Me.PBoxRHouseHighC.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRHouseHighC.TabIndex = 99
        Me.PBoxRHouseHighC.TabStop = False
        '
        'PBoxRHouseHighB
        '
        Me.PBoxRHouseHighB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRHouseHighB.Image = My.Resources.Resources.pal_ResidentialStage1_Hi_House02
        Me.PBoxRHouseHighB.Location = New System.Drawing.Point(35, 188)
        Me.PBoxRHouseHighB.Name = "PBoxRHouseHighB"
        Me.PBoxRHouseHighB.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRHouseHighB.TabIndex = 98
        Me.PBoxRHouseHighB.TabStop = False
        '
        'PBoxRHouseHighA
        '
        Me.PBoxRHouseHighA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRHouseHighA.Image = My.Resources.Resources.pal_ResidentialStage1_Hi_House01
        Me.PBoxRHouseHighA.Location = New System.Drawing.Point(5, 188)
        Me.PBoxRHouseHighA.Name = "PBoxRHouseHighA"
        Me.PBoxRHouseHighA.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRHouseHighA.TabIndex = 97
        Me.PBoxRHouseHighA.TabStop = False
        '
        'PBoxRHouseUpperC
        '
        Me.PBoxRHouseUpperC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRHouseUpperC.Image = My.Resources.Resources.pal_ResidentialStage1_Upper_House03
        Me.PBoxRHouseUpperC.Location = New System.Drawing.Point(65, 156)
        Me.PBoxRHouseUpperC.Name = "PBoxRHouseUpperC"
        Me.PBoxRHouseUpperC.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRHouseUpperC.TabIndex = 96
        Me.PBoxRHouseUpperC.TabStop = False
        '
        'PBoxRHouseUpperB
        '
        Me.PBoxRHouseUpperB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRHouseUpperB.Image = My.Resources.Resources.pal_ResidentialStage1_Upper_House02
        Me.PBoxRHouseUpperB.Location = New System.Drawing.Point(35, 156)
        Me.PBoxRHouseUpperB.Name = "PBoxRHouseUpperB"
        Me.PBoxRHouseUpperB.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRHouseUpperB.TabIndex = 95
        Me.PBoxRHouseUpperB.TabStop = False
        '
        'PBoxRHouseUpperA
        '
        Me.PBoxRHouseUpperA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRHouseUpperA.Image = My.Resources.Resources.pal_ResidentialStage1_Upper_House01
        Me.PBoxRHouseUpperA.Location = New System.Drawing.Point(5, 156)
        Me.PBoxRHouseUpperA.Name = "PBoxRHouseUpperA"
        Me.PBoxRHouseUpperA.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRHouseUpperA.TabIndex = 94
        Me.PBoxRHouseUpperA.TabStop = False
        '
        'PBoxRHouseMidC
        '
        Me.PBoxRHouseMidC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRHouseMidC.Image = My.Resources.Resources.pal_ResidentialStage1_Mid_House03
        Me.PBoxRHouseMidC.Location = New System.Drawing.Point(65, 124)
        Me.PBoxRHouseMidC.Name = "PBoxRHouseMidC"
        Me.PBoxRHouseMidC.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRHouseMidC.TabIndex = 93
        Me.PBoxRHouseMidC.TabStop = False
        '
        'PBoxRHouseMidB
        '
        Me.PBoxRHouseMidB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRHouseMidB.Image = My.Resources.Resources.pal_ResidentialStage1_Mid_House02
        Me.PBoxRHouseMidB.Location = New System.Drawing.Point(35, 124)
        Me.PBoxRHouseMidB.Name = "PBoxRHouseMidB"
        Me.PBoxRHouseMidB.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRHouseMidB.TabIndex = 92
        Me.PBoxRHouseMidB.TabStop = False
        '
        'PBoxRHouseMidA
        '
        Me.PBoxRHouseMidA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRHouseMidA.Image = My.Resources.Resources.pal_ResidentialStage1_Mid_House01
        Me.PBoxRHouseMidA.Location = New System.Drawing.Point(5, 124)
        Me.PBoxRHouseMidA.Name = "PBoxRHouseMidA"
        Me.PBoxRHouseMidA.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRHouseMidA.TabIndex = 91
        Me.PBoxRHouseMidA.TabStop = False
        '
        'PBoxRHouseLowC
        '
        Me.PBoxRHouseLowC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRHouseLowC.Image = My.Resources.Resources.pal_ResidentialStage1_Low_House03
        Me.PBoxRHouseLowC.Location = New System.Drawing.Point(65, 92)
        Me.PBoxRHouseLowC.Name = "PBoxRHouseLowC"
        Me.PBoxRHouseLowC.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRHouseLowC.TabIndex = 90
        Me.PBoxRHouseLowC.TabStop = False
        '
        'PBoxRHouseLowB
        '
        Me.PBoxRHouseLowB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRHouseLowB.Image = My.Resources.Resources.pal_ResidentialStage1_Low_House02
        Me.PBoxRHouseLowB.Location = New System.Drawing.Point(35, 92)
        Me.PBoxRHouseLowB.Name = "PBoxRHouseLowB"
        Me.PBoxRHouseLowB.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRHouseLowB.TabIndex = 89
        Me.PBoxRHouseLowB.TabStop = False
        '
        'PBoxRHouseLowA
        '
        Me.PBoxRHouseLowA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRHouseLowA.Image = My.Resources.Resources.pal_ResidentialStage1_Low_House01
        Me.PBoxRHouseLowA.Location = New System.Drawing.Point(5, 92)
        Me.PBoxRHouseLowA.Name = "PBoxRHouseLowA"
        Me.PBoxRHouseLowA.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRHouseLowA.TabIndex = 88
        Me.PBoxRHouseLowA.TabStop = False
        '
        'PBoxR4Mid
        '
        Me.PBoxR4Mid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxR4Mid.Image = My.Resources.Resources.pal_ResidentialStage5_Mid
        Me.PBoxR4Mid.Location = New System.Drawing.Point(633, 5)
        Me.PBoxR4Mid.Name = "PBoxR4Mid"
        Me.PBoxR4Mid.Size = New System.Drawing.Size(74, 74)
        Me.PBoxR4Mid.TabIndex = 87
        Me.PBoxR4Mid.TabStop = False
        '
        'PBoxR3Mid
        '
        Me.PBoxR3Mid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxR3Mid.Image = My.Resources.Resources.pal_ResidentialStage4_Mid
        Me.PBoxR3Mid.Location = New System.Drawing.Point(547, 5)
        Me.PBoxR3Mid.Name = "PBoxR3Mid"
        Me.PBoxR3Mid.Size = New System.Drawing.Size(74, 74)
        Me.PBoxR3Mid.TabIndex = 86
        Me.PBoxR3Mid.TabStop = False
        '
        'PBoxR2Mid
        '
        Me.PBoxR2Mid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxR2Mid.Image = My.Resources.Resources.pal_ResidentialStage3_Mid
        Me.PBoxR2Mid.Location = New System.Drawing.Point(461, 5)
        Me.PBoxR2Mid.Name = "PBoxR2Mid"
        Me.PBoxR2Mid.Size = New System.Drawing.Size(74, 74)
        Me.PBoxR2Mid.TabIndex = 85
        Me.PBoxR2Mid.TabStop = False
        '
        'PBoxR1Mid
        '
        Me.PBoxR1Mid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxR1Mid.Image = My.Resources.Resources.pal_ResidentialStage2_Mid
        Me.PBoxR1Mid.Location = New System.Drawing.Point(375, 5)
        Me.PBoxR1Mid.Name = "PBoxR1Mid"
        Me.PBoxR1Mid.Size = New System.Drawing.Size(74, 74)
        Me.PBoxR1Mid.TabIndex = 84
        Me.PBoxR1Mid.TabStop = False
        '
        'PBoxR4Upper
        '
        Me.PBoxR4Upper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxR4Upper.Image = My.Resources.Resources.pal_ResidentialStage5_Upper
        Me.PBoxR4Upper.Location = New System.Drawing.Point(633, 117)
        Me.PBoxR4Upper.Name = "PBoxR4Upper"
        Me.PBoxR4Upper.Size = New System.Drawing.Size(74, 74)
        Me.PBoxR4Upper.TabIndex = 83
        Me.PBoxR4Upper.TabStop = False
        '
        'PBoxR3Upper
        '
        Me.PBoxR3Upper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxR3Upper.Image = My.Resources.Resources.pal_ResidentialStage4_Upper
        Me.PBoxR3Upper.Location = New System.Drawing.Point(547, 117)
        Me.PBoxR3Upper.Name = "PBoxR3Upper"
        Me.PBoxR3Upper.Size = New System.Drawing.Size(74, 74)
        Me.PBoxR3Upper.TabIndex = 82
        Me.PBoxR3Upper.TabStop = False
        '
        'PBoxR2Upper
        '
        Me.PBoxR2Upper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxR2Upper.Image = My.Resources.Resources.pal_ResidentialStage3_Upper
        Me.PBoxR2Upper.Location = New System.Drawing.Point(461, 117)
        Me.PBoxR2Upper.Name = "PBoxR2Upper"
        Me.PBoxR2Upper.Size = New System.Drawing.Size(74, 74)
        Me.PBoxR2Upper.TabIndex = 81
        Me.PBoxR2Upper.TabStop = False
        '
        'PBoxR1Upper
        '
        Me.PBoxR1Upper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxR1Upper.Image = My.Resources.Resources.pal_ResidentialStage2_Upper
        Me.PBoxR1Upper.Location = New System.Drawing.Point(375, 117)
        Me.PBoxR1Upper.Name = "PBoxR1Upper"
        Me.PBoxR1Upper.Size = New System.Drawing.Size(74, 74)
        Me.PBoxR1Upper.TabIndex = 80
        Me.PBoxR1Upper.TabStop = False
        '
        'PBoxR4High
        '
        Me.PBoxR4High.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxR4High.Image = My.Resources.Resources.pal_ResidentialStage5_Hi
        Me.PBoxR4High.Location = New System.Drawing.Point(633, 229)
        Me.PBoxR4High.Name = "PBoxR4High"
        Me.PBoxR4High.Size = New System.Drawing.Size(74, 74)
        Me.PBoxR4High.TabIndex = 79
        Me.PBoxR4High.TabStop = False
        '
        'PBoxR3High
        '
        Me.PBoxR3High.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxR3High.Image = My.Resources.Resources.pal_ResidentialStage4_Hi
        Me.PBoxR3High.Location = New System.Drawing.Point(547, 229)
        Me.PBoxR3High.Name = "PBoxR3High"
        Me.PBoxR3High.Size = New System.Drawing.Size(74, 74)
        Me.PBoxR3High.TabIndex = 78
        Me.PBoxR3High.TabStop = False
        '
        'PBoxR2High
        '
        Me.PBoxR2High.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxR2High.Image = My.Resources.Resources.pal_ResidentialStage3_Hi
        Me.PBoxR2High.Location = New System.Drawing.Point(461, 229)
        Me.PBoxR2High.Name = "PBoxR2High"
        Me.PBoxR2High.Size = New System.Drawing.Size(74, 74)
        Me.PBoxR2High.TabIndex = 77
        Me.PBoxR2High.TabStop = False
        '
        'PBoxR1High
        '
        Me.PBoxR1High.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxR1High.Image = My.Resources.Resources.pal_ResidentialStage2_Hi
        Me.PBoxR1High.Location = New System.Drawing.Point(375, 229)
        Me.PBoxR1High.Name = "PBoxR1High"
        Me.PBoxR1High.Size = New System.Drawing.Size(74, 74)
        Me.PBoxR1High.TabIndex = 76
        Me.PBoxR1High.TabStop = False
        '
        'PBoxRSchool
        '
        Me.PBoxRSchool.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRSchool.Image = My.Resources.Resources.pal_ResidentialSchool
        Me.PBoxRSchool.Location = New System.Drawing.Point(177, 5)
        Me.PBoxRSchool.Name = "PBoxRSchool"
        Me.PBoxRSchool.Size = New System.Drawing.Size(74, 74)
        Me.PBoxRSchool.TabIndex = 75
        Me.PBoxRSchool.TabStop = False
        '
        'PBoxR4Low
        '
        Me.PBoxR4Low.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxR4Low.Image = My.Resources.Resources.pal_ResidentialStage5_Low
        Me.PBoxR4Low.Location = New System.Drawing.Point(263, 229)
        Me.PBoxR4Low.Name = "PBoxR4Low"
        Me.PBoxR4Low.Size = New System.Drawing.Size(74, 74)
        Me.PBoxR4Low.TabIndex = 73
        Me.PBoxR4Low.TabStop = False
        '
        'PBoxR3Low
        '
        Me.PBoxR3Low.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxR3Low.Image = My.Resources.Resources.pal_ResidentialStage4_Low
        Me.PBoxR3Low.Location = New System.Drawing.Point(177, 229)
        Me.PBoxR3Low.Name = "PBoxR3Low"
        Me.PBoxR3Low.Size = New System.Drawing.Size(74, 74)
        Me.PBoxR3Low.TabIndex = 72
        Me.PBoxR3Low.TabStop = False
        '
        'PBoxR2Low
        '
        Me.PBoxR2Low.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxR2Low.Image = My.Resources.Resources.pal_ResidentialStage3_Low
        Me.PBoxR2Low.Location = New System.Drawing.Point(91, 229)
        Me.PBoxR2Low.Name = "PBoxR2Low"
        Me.PBoxR2Low.Size = New System.Drawing.Size(74, 74)
        Me.PBoxR2Low.TabIndex = 71
        Me.PBoxR2Low.TabStop = False
        '
        'PBoxR1Low
        '
        Me.PBoxR1Low.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxR1Low.Image = My.Resources.Resources.pal_ResidentialStage2_Low
        Me.PBoxR1Low.Location = New System.Drawing.Point(5, 229)
        Me.PBoxR1Low.Name = "PBoxR1Low"
        Me.PBoxR1Low.Size = New System.Drawing.Size(74, 74)
        Me.PBoxR1Low.TabIndex = 70
        Me.PBoxR1Low.TabStop = False
        '
        'PBoxRHospital
        '
        Me.PBoxRHospital.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRHospital.Image = My.Resources.Resources.pal_ResidentialHospital
        Me.PBoxRHospital.Location = New System.Drawing.Point(91, 5)
        Me.PBoxRHospital.Name = "PBoxRHospital"
        Me.PBoxRHospital.Size = New System.Drawing.Size(74, 74)
        Me.PBoxRHospital.TabIndex = 69
        Me.PBoxRHospital.TabStop = False
        '
        'PBoxRUndev
        '
        Me.PBoxRUndev.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRUndev.Image = My.Resources.Resources.pal_ResidentialUndeveloped
        Me.PBoxRUndev.Location = New System.Drawing.Point(5, 5)
        Me.PBoxRUndev.Name = "PBoxRUndev"
        Me.PBoxRUndev.Size = New System.Drawing.Size(74, 74)
        Me.PBoxRUndev.TabIndex = 65
        Me.PBoxRUndev.TabStop = False
        '
        'FormPaletteResidential
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(712, 308)
        Me.ControlBox = False
        Me.Controls.Add(Me.PBoxRTopV_N)
        Me.Controls.Add(Me.PBoxRTopV_S)
        Me.Controls.Add(Me.PBoxRTopH_W)
        Me.Controls.Add(Me.PBoxRTopH_E)
        Me.Controls.Add(Me.PBoxRHouseHighC)
        Me.Controls.Add(Me.PBoxRHouseHighB)
        Me.Controls.Add(Me.PBoxRHouseHighA)
        Me.Controls.Add(Me.PBoxRHouseUpperC)
        Me.Controls.Add(Me.PBoxRHouseUpperB)
        Me.Controls.Add(Me.PBoxRHouseUpperA)
        Me.Controls.Add(Me.PBoxRHouseMidC)
        Me.Controls.Add(Me.PBoxRHouseMidB)
        Me.Controls.Add(Me.PBoxRHouseMidA)
        Me.Controls.Add(Me.PBoxRHouseLowC)
        Me.Controls.Add(Me.PBoxRHouseLowB)
        Me.Controls.Add(Me.PBoxRHouseLowA)
        Me.Controls.Add(Me.PBoxR4Mid)
        Me.Controls.Add(Me.PBoxR3Mid)
        Me.Controls.Add(Me.PBoxR2Mid)
        Me.Controls.Add(Me.PBoxR1Mid)
        Me.Controls.Add(Me.PBoxR4Upper)
        Me.Controls.Add(Me.PBoxR3Upper)
        Me.Controls.Add(Me.PBoxR2Upper)
        Me.Controls.Add(Me.PBoxR1Upper)
        Me.Controls.Add(Me.PBoxR4High)
        Me.Controls.Add(Me.PBoxR3High)
        Me.Controls.Add(Me.PBoxR2High)
        Me.Controls.Add(Me.PBoxR1High)
        Me.Controls.Add(Me.PBoxRSchool)
        Me.Controls.Add(Me.PBoxR4Low)
        Me.Controls.Add(Me.PBoxR3Low)
        Me.Controls.Add(Me.PBoxR2Low)
        Me.Controls.Add(Me.PBoxR1Low)
        Me.Controls.Add(Me.PBoxRHospital)
        Me.Controls.Add(Me.PBoxRUndev)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximumSize = New System.Drawing.Size(718, 314)
        Me.MinimumSize = New System.Drawing.Size(718, 314)
        Me.Name = "FormPaletteResidential"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.PBoxRTopV_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRTopV_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRTopH_W, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRTopH_E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRHouseHighC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRHouseHighB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRHouseHighA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRHouseUpperC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRHouseUpperB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRHouseUpperA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRHouseMidC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRHouseMidB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRHouseMidA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRHouseLowC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRHouseLowB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRHouseLowA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxR4Mid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxR3Mid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxR2Mid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxR1Mid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxR4Upper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxR3Upper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxR2Upper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxR1Upper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxR4High, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxR3High, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxR2High, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxR1High, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRSchool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxR4Low, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxR3Low, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxR2Low, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxR1Low, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRHospital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRUndev, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PBoxRUndev As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRHospital As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxR4Low As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxR3Low As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxR2Low As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxR1Low As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRSchool As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxR4High As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxR3High As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxR2High As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxR1High As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxR4Upper As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxR3Upper As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxR2Upper As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxR1Upper As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxR4Mid As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxR3Mid As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxR2Mid As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxR1Mid As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRHouseLowC As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRHouseLowB As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRHouseLowA As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRHouseMidC As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRHouseMidB As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRHouseMidA As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRHouseUpperC As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRHouseUpperB As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRHouseUpperA As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRHouseHighC As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRHouseHighB As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRHouseHighA As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRTopH_E As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRTopH_W As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRTopV_S As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRTopV_N As System.Windows.Forms.PictureBox
End Class
