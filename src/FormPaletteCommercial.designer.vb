<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPaletteCommercial
    Inherits System.Windows.Forms.Form

    'Form esbrina a Dispose per a netejar la llista de components.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso designerComponents IsNot Nothing Then
            designerComponents.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerit per a Windows Form Designer
    Private designerComponents As System.ComponentModel.IContainer

    'Nota: el següent procediment és requerit per a Windows Form Designer
    'Es pot modificar usant Windows Form Designer.  
    'No ho modifiqui amb l'editor de codi.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PBoxCTopV_N = New System.Windows.Forms.PictureBox()
        Me.PBoxCTopV_S = New System.Windows.Forms.PictureBox()
        Me.PBoxCTopH_W = New System.Windows.Forms.PictureBox()
        Me.PBoxCTopH_E = New System.Windows.Forms.PictureBox()
        Me.PBoxC4Mid = New System.Windows.Forms.PictureBox()
        Me.PBoxC3Mid = New System.Windows.Forms.PictureBox()
        Me.PBoxC2Mid = New System.Windows.Forms.PictureBox()
        Me.PBoxC1Mid = New System.Windows.Forms.PictureBox()
        Me.PBoxC4Upper = New System.Windows.Forms.PictureBox()
        Me.PBoxC3Upper = New System.Windows.Forms.PictureBox()
        Me.PBoxC2Upper = New System.Windows.Forms.PictureBox()
        Me.PBoxC1Upper = New System.Windows.Forms.PictureBox()
        Me.PBoxC4High = New System.Windows.Forms.PictureBox()
        Me.PBoxC3High = New System.Windows.Forms.PictureBox()
        Me.PBoxC2High = New System.Windows.Forms.PictureBox()
        Me.PBoxC1High = New System.Windows.Forms.PictureBox()
        Me.PBoxC5High = New System.Windows.Forms.PictureBox()
        Me.PBoxC4Low = New System.Windows.Forms.PictureBox()
        Me.PBoxC3Low = New System.Windows.Forms.PictureBox()
        Me.PBoxC2Low = New System.Windows.Forms.PictureBox()
        Me.PBoxC1Low = New System.Windows.Forms.PictureBox()
        Me.PBoxC5Low = New System.Windows.Forms.PictureBox()
        Me.PBoxCUndev = New System.Windows.Forms.PictureBox()
        Me.PBoxC5Mid = New System.Windows.Forms.PictureBox()
        Me.PBoxC5Upper = New System.Windows.Forms.PictureBox()
        CType(Me.PBoxCTopV_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxCTopV_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxCTopH_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxCTopH_E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxC4Mid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxC3Mid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxC2Mid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxC1Mid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxC4Upper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxC3Upper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxC2Upper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxC1Upper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxC4High, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxC3High, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxC2High, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxC1High, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxC5High, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxC4Low, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxC3Low, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxC2Low, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxC1Low, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxC5Low, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxCUndev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxC5Mid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxC5Upper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PBoxCTopV_N
        '
        Me.PBoxCTopV_N.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxCTopV_N.Image = Global.SCURK.My.Resources.Resources.pal_CommercialVTop_N
        Me.PBoxCTopV_N.Location = New System.Drawing.Point(349, 66)
        Me.PBoxCTopV_N.Name = "PBoxCTopV_N"
        Me.PBoxCTopV_N.Size = New System.Drawing.Size(74, 74)
        Me.PBoxCTopV_N.TabIndex = 126
        Me.PBoxCTopV_N.TabStop = False
        '
        'PBoxCTopV_S
        '
        Me.PBoxCTopV_S.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxCTopV_S.Image = Global.SCURK.My.Resources.Resources.pal_CommercialVTop_S
        Me.PBoxCTopV_S.Location = New System.Drawing.Point(349, 140)
        Me.PBoxCTopV_S.Name = "PBoxCTopV_S"
        Me.PBoxCTopV_S.Size = New System.Drawing.Size(74, 74)
        Me.PBoxCTopV_S.TabIndex = 125
        Me.PBoxCTopV_S.TabStop = False
        '
        'PBoxCTopH_W
        '
        Me.PBoxCTopH_W.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxCTopH_W.Image = Global.SCURK.My.Resources.Resources.pal_CommercialHTop_W
        Me.PBoxCTopH_W.Location = New System.Drawing.Point(189, 140)
        Me.PBoxCTopH_W.Name = "PBoxCTopH_W"
        Me.PBoxCTopH_W.Size = New System.Drawing.Size(74, 74)
        Me.PBoxCTopH_W.TabIndex = 124
        Me.PBoxCTopH_W.TabStop = False
        '
        'PBoxCTopH_E
        '
        Me.PBoxCTopH_E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxCTopH_E.Image = Global.SCURK.My.Resources.Resources.pal_CommercialHTop_E
        Me.PBoxCTopH_E.Location = New System.Drawing.Point(263, 140)
        Me.PBoxCTopH_E.Name = "PBoxCTopH_E"
        Me.PBoxCTopH_E.Size = New System.Drawing.Size(74, 74)
        Me.PBoxCTopH_E.TabIndex = 123
        Me.PBoxCTopH_E.TabStop = False
        '
        'PBoxC4Mid
        '
        Me.PBoxC4Mid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxC4Mid.Image = Global.SCURK.My.Resources.Resources.pal_CommercialStage4_Mid
        Me.PBoxC4Mid.Location = New System.Drawing.Point(719, 5)
        Me.PBoxC4Mid.Name = "PBoxC4Mid"
        Me.PBoxC4Mid.Size = New System.Drawing.Size(74, 74)
        Me.PBoxC4Mid.TabIndex = 122
        Me.PBoxC4Mid.TabStop = False
        '
        'PBoxC3Mid
        '
        Me.PBoxC3Mid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxC3Mid.Image = Global.SCURK.My.Resources.Resources.pal_CommercialStage3_Mid
        Me.PBoxC3Mid.Location = New System.Drawing.Point(633, 5)
        Me.PBoxC3Mid.Name = "PBoxC3Mid"
        Me.PBoxC3Mid.Size = New System.Drawing.Size(74, 74)
        Me.PBoxC3Mid.TabIndex = 121
        Me.PBoxC3Mid.TabStop = False
        '
        'PBoxC2Mid
        '
        Me.PBoxC2Mid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxC2Mid.Image = Global.SCURK.My.Resources.Resources.pal_CommercialStage2_Mid
        Me.PBoxC2Mid.Location = New System.Drawing.Point(547, 5)
        Me.PBoxC2Mid.Name = "PBoxC2Mid"
        Me.PBoxC2Mid.Size = New System.Drawing.Size(74, 74)
        Me.PBoxC2Mid.TabIndex = 120
        Me.PBoxC2Mid.TabStop = False
        '
        'PBoxC1Mid
        '
        Me.PBoxC1Mid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxC1Mid.Image = Global.SCURK.My.Resources.Resources.pal_CommercialStage1_Mid
        Me.PBoxC1Mid.Location = New System.Drawing.Point(461, 5)
        Me.PBoxC1Mid.Name = "PBoxC1Mid"
        Me.PBoxC1Mid.Size = New System.Drawing.Size(74, 74)
        Me.PBoxC1Mid.TabIndex = 119
        Me.PBoxC1Mid.TabStop = False
        '
        'PBoxC4Upper
        '
        Me.PBoxC4Upper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxC4Upper.Image = Global.SCURK.My.Resources.Resources.pal_CommercialStage4_Upper
        Me.PBoxC4Upper.Location = New System.Drawing.Point(719, 117)
        Me.PBoxC4Upper.Name = "PBoxC4Upper"
        Me.PBoxC4Upper.Size = New System.Drawing.Size(74, 74)
        Me.PBoxC4Upper.TabIndex = 118
        Me.PBoxC4Upper.TabStop = False
        '
        'PBoxC3Upper
        '
        Me.PBoxC3Upper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxC3Upper.Image = Global.SCURK.My.Resources.Resources.pal_CommercialStage3_Upper
        Me.PBoxC3Upper.Location = New System.Drawing.Point(633, 117)
        Me.PBoxC3Upper.Name = "PBoxC3Upper"
        Me.PBoxC3Upper.Size = New System.Drawing.Size(74, 74)
        Me.PBoxC3Upper.TabIndex = 117
        Me.PBoxC3Upper.TabStop = False
        '
        'PBoxC2Upper
        '
        Me.PBoxC2Upper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxC2Upper.Image = Global.SCURK.My.Resources.Resources.pal_CommercialStage2_Upper
        Me.PBoxC2Upper.Location = New System.Drawing.Point(547, 117)
        Me.PBoxC2Upper.Name = "PBoxC2Upper"
        Me.PBoxC2Upper.Size = New System.Drawing.Size(74, 74)
        Me.PBoxC2Upper.TabIndex = 116
        Me.PBoxC2Upper.TabStop = False
        '
        'PBoxC1Upper
        '
        Me.PBoxC1Upper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxC1Upper.Image = Global.SCURK.My.Resources.Resources.pal_CommercialStage1_Upper
        Me.PBoxC1Upper.Location = New System.Drawing.Point(461, 117)
        Me.PBoxC1Upper.Name = "PBoxC1Upper"
        Me.PBoxC1Upper.Size = New System.Drawing.Size(74, 74)
        Me.PBoxC1Upper.TabIndex = 115
        Me.PBoxC1Upper.TabStop = False
        '
        'PBoxC4High
        '
        Me.PBoxC4High.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxC4High.Image = Global.SCURK.My.Resources.Resources.pal_CommercialStage4_Hi
        Me.PBoxC4High.Location = New System.Drawing.Point(719, 229)
        Me.PBoxC4High.Name = "PBoxC4High"
        Me.PBoxC4High.Size = New System.Drawing.Size(74, 74)
        Me.PBoxC4High.TabIndex = 114
        Me.PBoxC4High.TabStop = False
        '
        'PBoxC3High
        '
        Me.PBoxC3High.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxC3High.Image = Global.SCURK.My.Resources.Resources.pal_CommercialStage3_Hi
        Me.PBoxC3High.Location = New System.Drawing.Point(633, 229)
        Me.PBoxC3High.Name = "PBoxC3High"
        Me.PBoxC3High.Size = New System.Drawing.Size(74, 74)
        Me.PBoxC3High.TabIndex = 113
        Me.PBoxC3High.TabStop = False
        '
        'PBoxC2High
        '
        Me.PBoxC2High.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxC2High.Image = Global.SCURK.My.Resources.Resources.pal_CommercialStage2_Hi
        Me.PBoxC2High.Location = New System.Drawing.Point(547, 229)
        Me.PBoxC2High.Name = "PBoxC2High"
        Me.PBoxC2High.Size = New System.Drawing.Size(74, 74)
        Me.PBoxC2High.TabIndex = 112
        Me.PBoxC2High.TabStop = False
        '
        'PBoxC1High
        '
        Me.PBoxC1High.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxC1High.Image = Global.SCURK.My.Resources.Resources.pal_CommercialStage1_Hi
        Me.PBoxC1High.Location = New System.Drawing.Point(461, 229)
        Me.PBoxC1High.Name = "PBoxC1High"
        Me.PBoxC1High.Size = New System.Drawing.Size(74, 74)
        Me.PBoxC1High.TabIndex = 111
        Me.PBoxC1High.TabStop = False
        '
        'PBoxC5High
        '
        Me.PBoxC5High.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxC5High.Image = Global.SCURK.My.Resources.Resources.pal_CommercialStage5_Hi
        Me.PBoxC5High.Location = New System.Drawing.Point(805, 229)
        Me.PBoxC5High.Name = "PBoxC5High"
        Me.PBoxC5High.Size = New System.Drawing.Size(74, 74)
        Me.PBoxC5High.TabIndex = 110
        Me.PBoxC5High.TabStop = False
        '
        'PBoxC4Low
        '
        Me.PBoxC4Low.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxC4Low.Image = Global.SCURK.My.Resources.Resources.pal_CommercialStage4_Low
        Me.PBoxC4Low.Location = New System.Drawing.Point(263, 229)
        Me.PBoxC4Low.Name = "PBoxC4Low"
        Me.PBoxC4Low.Size = New System.Drawing.Size(74, 74)
        Me.PBoxC4Low.TabIndex = 109
        Me.PBoxC4Low.TabStop = False
        '
        'PBoxC3Low
        '
        Me.PBoxC3Low.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxC3Low.Image = Global.SCURK.My.Resources.Resources.pal_CommercialStage3_Low
        Me.PBoxC3Low.Location = New System.Drawing.Point(177, 229)
        Me.PBoxC3Low.Name = "PBoxC3Low"
        Me.PBoxC3Low.Size = New System.Drawing.Size(74, 74)
        Me.PBoxC3Low.TabIndex = 108
        Me.PBoxC3Low.TabStop = False
        '
        'PBoxC2Low
        '
        Me.PBoxC2Low.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxC2Low.Image = Global.SCURK.My.Resources.Resources.pal_CommercialStage2_Low
        Me.PBoxC2Low.Location = New System.Drawing.Point(91, 229)
        Me.PBoxC2Low.Name = "PBoxC2Low"
        Me.PBoxC2Low.Size = New System.Drawing.Size(74, 74)
        Me.PBoxC2Low.TabIndex = 107
        Me.PBoxC2Low.TabStop = False
        '
        'PBoxC1Low
        '
        Me.PBoxC1Low.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxC1Low.Image = Global.SCURK.My.Resources.Resources.pal_CommercialStage1_Low
        Me.PBoxC1Low.Location = New System.Drawing.Point(5, 229)
        Me.PBoxC1Low.Name = "PBoxC1Low"
        Me.PBoxC1Low.Size = New System.Drawing.Size(74, 74)
        Me.PBoxC1Low.TabIndex = 106
        Me.PBoxC1Low.TabStop = False
        '
        'PBoxC5Low
        '
        Me.PBoxC5Low.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxC5Low.Image = Global.SCURK.My.Resources.Resources.pal_CommercialStage5_Low
        Me.PBoxC5Low.Location = New System.Drawing.Point(349, 229)
        Me.PBoxC5Low.Name = "PBoxC5Low"
        Me.PBoxC5Low.Size = New System.Drawing.Size(74, 74)
        Me.PBoxC5Low.TabIndex = 105
        Me.PBoxC5Low.TabStop = False
        '
        'PBoxCUndev
        '
        Me.PBoxCUndev.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxCUndev.Image = Global.SCURK.My.Resources.Resources.pal_CommercialUndeveloped
        Me.PBoxCUndev.Location = New System.Drawing.Point(5, 5)
        Me.PBoxCUndev.Name = "PBoxCUndev"
        Me.PBoxCUndev.Size = New System.Drawing.Size(74, 74)
        Me.PBoxCUndev.TabIndex = 104
        Me.PBoxCUndev.TabStop = False
        '
        'PBoxC5Mid
        '
        Me.PBoxC5Mid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxC5Mid.Image = Global.SCURK.My.Resources.Resources.pal_CommercialStage5_Mid
        Me.PBoxC5Mid.Location = New System.Drawing.Point(805, 5)
        Me.PBoxC5Mid.Name = "PBoxC5Mid"
        Me.PBoxC5Mid.Size = New System.Drawing.Size(74, 74)
        Me.PBoxC5Mid.TabIndex = 127
        Me.PBoxC5Mid.TabStop = False
        '
        'PBoxC5Upper
        '
        Me.PBoxC5Upper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxC5Upper.Image = Global.SCURK.My.Resources.Resources.pal_CommercialStage5_Upper
        Me.PBoxC5Upper.Location = New System.Drawing.Point(805, 117)
        Me.PBoxC5Upper.Name = "PBoxC5Upper"
        Me.PBoxC5Upper.Size = New System.Drawing.Size(74, 74)
        Me.PBoxC5Upper.TabIndex = 128
        Me.PBoxC5Upper.TabStop = False
        '
        'FormPaletteCommercial
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(884, 308)
        Me.ControlBox = False
        Me.Controls.Add(Me.PBoxC5Upper)
        Me.Controls.Add(Me.PBoxC5Mid)
        Me.Controls.Add(Me.PBoxCTopV_N)
        Me.Controls.Add(Me.PBoxCTopV_S)
        Me.Controls.Add(Me.PBoxCTopH_W)
        Me.Controls.Add(Me.PBoxCTopH_E)
        Me.Controls.Add(Me.PBoxC4Mid)
        Me.Controls.Add(Me.PBoxC3Mid)
        Me.Controls.Add(Me.PBoxC2Mid)
        Me.Controls.Add(Me.PBoxC1Mid)
        Me.Controls.Add(Me.PBoxC4Upper)
        Me.Controls.Add(Me.PBoxC3Upper)
        Me.Controls.Add(Me.PBoxC2Upper)
        Me.Controls.Add(Me.PBoxC1Upper)
        Me.Controls.Add(Me.PBoxC4High)
        Me.Controls.Add(Me.PBoxC3High)
        Me.Controls.Add(Me.PBoxC2High)
        Me.Controls.Add(Me.PBoxC1High)
        Me.Controls.Add(Me.PBoxC5High)
        Me.Controls.Add(Me.PBoxC4Low)
        Me.Controls.Add(Me.PBoxC3Low)
        Me.Controls.Add(Me.PBoxC2Low)
        Me.Controls.Add(Me.PBoxC1Low)
        Me.Controls.Add(Me.PBoxC5Low)
        Me.Controls.Add(Me.PBoxCUndev)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximumSize = New System.Drawing.Size(890, 314)
        Me.MinimumSize = New System.Drawing.Size(890, 314)
        Me.Name = "FormPaletteCommercial"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.PBoxCTopV_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxCTopV_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxCTopH_W, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxCTopH_E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxC4Mid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxC3Mid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxC2Mid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxC1Mid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxC4Upper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxC3Upper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxC2Upper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxC1Upper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxC4High, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxC3High, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxC2High, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxC1High, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxC5High, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxC4Low, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxC3Low, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxC2Low, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxC1Low, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxC5Low, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxCUndev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxC5Mid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxC5Upper, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PBoxCTopV_N As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxCTopV_S As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxCTopH_W As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxCTopH_E As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxC4Mid As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxC3Mid As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxC2Mid As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxC1Mid As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxC4Upper As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxC3Upper As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxC2Upper As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxC1Upper As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxC4High As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxC3High As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxC2High As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxC1High As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxC5High As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxC4Low As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxC3Low As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxC2Low As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxC1Low As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxC5Low As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxCUndev As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxC5Mid As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxC5Upper As System.Windows.Forms.PictureBox

End Class
