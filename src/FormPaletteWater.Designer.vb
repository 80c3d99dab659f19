<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPaletteWater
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
        Me.PBoxWaterBBR = New System.Windows.Forms.PictureBox
        Me.PBoxWaterBB = New System.Windows.Forms.PictureBox
        Me.PBoxWaterBBL = New System.Windows.Forms.PictureBox
        Me.PBoxWaterBR = New System.Windows.Forms.PictureBox
        Me.PBoxWaterBX = New System.Windows.Forms.PictureBox
        Me.PBoxWaterBL = New System.Windows.Forms.PictureBox
        Me.PBoxWaterBTR = New System.Windows.Forms.PictureBox
        Me.PBoxWaterBT = New System.Windows.Forms.PictureBox
        Me.PBoxWaterBTL = New System.Windows.Forms.PictureBox
        Me.PBoxWaterABR = New System.Windows.Forms.PictureBox
        Me.PBoxWaterAB = New System.Windows.Forms.PictureBox
        Me.PBoxWaterABL = New System.Windows.Forms.PictureBox
        Me.PBoxWaterAR = New System.Windows.Forms.PictureBox
        Me.PBoxWaterAX = New System.Windows.Forms.PictureBox
        Me.PBoxWaterAL = New System.Windows.Forms.PictureBox
        Me.PBoxWaterATR = New System.Windows.Forms.PictureBox
        Me.PBoxWaterAT = New System.Windows.Forms.PictureBox
        Me.PBoxWaterATL = New System.Windows.Forms.PictureBox
        CType(Me.PBoxWaterBBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxWaterBB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxWaterBBL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxWaterBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxWaterBX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxWaterBL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxWaterBTR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxWaterBT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxWaterBTL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxWaterABR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxWaterAB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxWaterABL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxWaterAR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxWaterAX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxWaterAL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxWaterATR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxWaterAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxWaterATL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PBoxWaterBBR
        '
        Me.PBoxWaterBBR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxWaterBBR.Image = My.Resources.Resources.pal_Water_CoastSE_B
        Me.PBoxWaterBBR.Location = New System.Drawing.Point(177, 65)
        Me.PBoxWaterBBR.Name = "PBoxWaterBBR"
        Me.PBoxWaterBBR.Size = New System.Drawing.Size(26, 26)
        Me.PBoxWaterBBR.TabIndex = 45
        Me.PBoxWaterBBR.TabStop = False
        '
        'PBoxWaterBB
        '
        Me.PBoxWaterBB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxWaterBB.Image = My.Resources.Resources.pal_Water_CoastS_B
        Me.PBoxWaterBB.Location = New System.Drawing.Point(147, 65)
        Me.PBoxWaterBB.Name = "PBoxWaterBB"
        Me.PBoxWaterBB.Size = New System.Drawing.Size(26, 26)
        Me.PBoxWaterBB.TabIndex = 44
        Me.PBoxWaterBB.TabStop = False
        '
        'PBoxWaterBBL
        '
        Me.PBoxWaterBBL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxWaterBBL.Image = My.Resources.Resources.pal_Water_CoastSW_B
        Me.PBoxWaterBBL.Location = New System.Drawing.Point(117, 65)
        Me.PBoxWaterBBL.Name = "PBoxWaterBBL"
        Me.PBoxWaterBBL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxWaterBBL.TabIndex = 43
        Me.PBoxWaterBBL.TabStop = False
        '
        'PBoxWaterBR
        '
        Me.PBoxWaterBR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxWaterBR.Image = My.Resources.Resources.pal_Water_CoastE_B
        Me.PBoxWaterBR.Location = New System.Drawing.Point(177, 35)
        Me.PBoxWaterBR.Name = "PBoxWaterBR"
        Me.PBoxWaterBR.Size = New System.Drawing.Size(26, 26)
        Me.PBoxWaterBR.TabIndex = 42
        Me.PBoxWaterBR.TabStop = False
        '
        'PBoxWaterBX
        '
        Me.PBoxWaterBX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxWaterBX.Image = My.Resources.Resources.pal_Water_NoCoast_B
        Me.PBoxWaterBX.Location = New System.Drawing.Point(147, 35)
        Me.PBoxWaterBX.Name = "PBoxWaterBX"
        Me.PBoxWaterBX.Size = New System.Drawing.Size(26, 26)
        Me.PBoxWaterBX.TabIndex = 41
        Me.PBoxWaterBX.TabStop = False
        '
        'PBoxWaterBL
        '
        Me.PBoxWaterBL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxWaterBL.Image = My.Resources.Resources.pal_Water_CoastW_B
        Me.PBoxWaterBL.Location = New System.Drawing.Point(117, 35)
        Me.PBoxWaterBL.Name = "PBoxWaterBL"
        Me.PBoxWaterBL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxWaterBL.TabIndex = 40
        Me.PBoxWaterBL.TabStop = False
        '
        'PBoxWaterBTR
        '
        Me.PBoxWaterBTR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxWaterBTR.Image = My.Resources.Resources.pal_Water_CoastNE_B
        Me.PBoxWaterBTR.Location = New System.Drawing.Point(177, 5)
        Me.PBoxWaterBTR.Name = "PBoxWaterBTR"
        Me.PBoxWaterBTR.Size = New System.Drawing.Size(26, 26)
        Me.PBoxWaterBTR.TabIndex = 39
        Me.PBoxWaterBTR.TabStop = False
        '
        'PBoxWaterBT
        '
        Me.PBoxWaterBT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxWaterBT.Image = My.Resources.Resources.pal_Water_CoastN_B
        Me.PBoxWaterBT.Location = New System.Drawing.Point(147, 5)
        Me.PBoxWaterBT.Name = "PBoxWaterBT"
        Me.PBoxWaterBT.Size = New System.Drawing.Size(26, 26)
        Me.PBoxWaterBT.TabIndex = 38
        Me.PBoxWaterBT.TabStop = False
        '
        'PBoxWaterBTL
        '
        Me.PBoxWaterBTL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxWaterBTL.Image = My.Resources.Resources.pal_Water_CoastNW_B
        Me.PBoxWaterBTL.Location = New System.Drawing.Point(117, 5)
        Me.PBoxWaterBTL.Name = "PBoxWaterBTL"
        Me.PBoxWaterBTL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxWaterBTL.TabIndex = 37
        Me.PBoxWaterBTL.TabStop = False
        '
        'PBoxWaterABR
        '
        Me.PBoxWaterABR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxWaterABR.Image = My.Resources.Resources.pal_Water_CoastSE_A
        Me.PBoxWaterABR.Location = New System.Drawing.Point(65, 65)
        Me.PBoxWaterABR.Name = "PBoxWaterABR"
        Me.PBoxWaterABR.Size = New System.Drawing.Size(26, 26)
        Me.PBoxWaterABR.TabIndex = 17
        Me.PBoxWaterABR.TabStop = False
        '
        'PBoxWaterAB
        '
        Me.PBoxWaterAB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxWaterAB.Image = My.Resources.Resources.pal_Water_CoastS_A
        Me.PBoxWaterAB.Location = New System.Drawing.Point(35, 65)
        Me.PBoxWaterAB.Name = "PBoxWaterAB"
        Me.PBoxWaterAB.Size = New System.Drawing.Size(26, 26)
        Me.PBoxWaterAB.TabIndex = 16
        Me.PBoxWaterAB.TabStop = False
        '
        'PBoxWaterABL
        '
        Me.PBoxWaterABL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxWaterABL.Image = My.Resources.Resources.pal_Water_CoastSW_A
        Me.PBoxWaterABL.Location = New System.Drawing.Point(5, 65)
        Me.PBoxWaterABL.Name = "PBoxWaterABL"
        Me.PBoxWaterABL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxWaterABL.TabIndex = 15
        Me.PBoxWaterABL.TabStop = False
        '
        'PBoxWaterAR
        '
        Me.PBoxWaterAR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxWaterAR.Image = My.Resources.Resources.pal_Water_CoastE_A
        Me.PBoxWaterAR.Location = New System.Drawing.Point(65, 35)
        Me.PBoxWaterAR.Name = "PBoxWaterAR"
        Me.PBoxWaterAR.Size = New System.Drawing.Size(26, 26)
        Me.PBoxWaterAR.TabIndex = 14
        Me.PBoxWaterAR.TabStop = False
        '
        'PBoxWaterAX
        '
        Me.PBoxWaterAX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxWaterAX.Image = My.Resources.Resources.pal_Water_NoCoast_A
        Me.PBoxWaterAX.Location = New System.Drawing.Point(35, 35)
        Me.PBoxWaterAX.Name = "PBoxWaterAX"
        Me.PBoxWaterAX.Size = New System.Drawing.Size(26, 26)
        Me.PBoxWaterAX.TabIndex = 13
        Me.PBoxWaterAX.TabStop = False
        '
        'PBoxWaterAL
        '
        Me.PBoxWaterAL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxWaterAL.Image = My.Resources.Resources.pal_Water_CoastW_A
        Me.PBoxWaterAL.Location = New System.Drawing.Point(5, 35)
        Me.PBoxWaterAL.Name = "PBoxWaterAL"
        Me.PBoxWaterAL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxWaterAL.TabIndex = 12
        Me.PBoxWaterAL.TabStop = False
        '
        'PBoxWaterATR
        '
        Me.PBoxWaterATR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxWaterATR.Image = My.Resources.Resources.pal_Water_CoastNE_A
        Me.PBoxWaterATR.Location = New System.Drawing.Point(65, 5)
        Me.PBoxWaterATR.Name = "PBoxWaterATR"
        Me.PBoxWaterATR.Size = New System.Drawing.Size(26, 26)
        Me.PBoxWaterATR.TabIndex = 11
        Me.PBoxWaterATR.TabStop = False
        '
        'PBoxWaterAT
        '
        Me.PBoxWaterAT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxWaterAT.Image = My.Resources.Resources.pal_Water_CoastN_A
        Me.PBoxWaterAT.Location = New System.Drawing.Point(35, 5)
        Me.PBoxWaterAT.Name = "PBoxWaterAT"
        Me.PBoxWaterAT.Size = New System.Drawing.Size(26, 26)
        Me.PBoxWaterAT.TabIndex = 10
        Me.PBoxWaterAT.TabStop = False
        '
        'PBoxWaterATL
        '
        Me.PBoxWaterATL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxWaterATL.Image = My.Resources.Resources.pal_Water_CoastNW_A
        Me.PBoxWaterATL.Location = New System.Drawing.Point(5, 5)
        Me.PBoxWaterATL.Name = "PBoxWaterATL"
        Me.PBoxWaterATL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxWaterATL.TabIndex = 9
        Me.PBoxWaterATL.TabStop = False
        '
        'FormPaletteWater
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(209, 97)
        Me.ControlBox = False
        Me.Controls.Add(Me.PBoxWaterBBR)
        Me.Controls.Add(Me.PBoxWaterBB)
        Me.Controls.Add(Me.PBoxWaterBBL)
        Me.Controls.Add(Me.PBoxWaterBR)
        Me.Controls.Add(Me.PBoxWaterBX)
        Me.Controls.Add(Me.PBoxWaterBL)
        Me.Controls.Add(Me.PBoxWaterBTR)
        Me.Controls.Add(Me.PBoxWaterBT)
        Me.Controls.Add(Me.PBoxWaterBTL)
        Me.Controls.Add(Me.PBoxWaterABR)
        Me.Controls.Add(Me.PBoxWaterAB)
        Me.Controls.Add(Me.PBoxWaterABL)
        Me.Controls.Add(Me.PBoxWaterAR)
        Me.Controls.Add(Me.PBoxWaterAX)
        Me.Controls.Add(Me.PBoxWaterAL)
        Me.Controls.Add(Me.PBoxWaterATR)
        Me.Controls.Add(Me.PBoxWaterAT)
        Me.Controls.Add(Me.PBoxWaterATL)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximumSize = New System.Drawing.Size(215, 103)
        Me.MinimumSize = New System.Drawing.Size(215, 103)
        Me.Name = "FormPaletteWater"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.PBoxWaterBBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxWaterBB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxWaterBBL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxWaterBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxWaterBX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxWaterBL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxWaterBTR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxWaterBT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxWaterBTL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxWaterABR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxWaterAB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxWaterABL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxWaterAR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxWaterAX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxWaterAL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxWaterATR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxWaterAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxWaterATL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PBoxWaterABR As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxWaterAB As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxWaterABL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxWaterAR As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxWaterAX As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxWaterAL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxWaterATR As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxWaterAT As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxWaterATL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxWaterBBR As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxWaterBB As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxWaterBBL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxWaterBR As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxWaterBX As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxWaterBL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxWaterBTR As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxWaterBT As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxWaterBTL As System.Windows.Forms.PictureBox
End Class
