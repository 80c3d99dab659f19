<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPaletteForest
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
        Me.PBoxForestBBR = New System.Windows.Forms.PictureBox
        Me.PBoxForestBB = New System.Windows.Forms.PictureBox
        Me.PBoxForestBBL = New System.Windows.Forms.PictureBox
        Me.PBoxForestBR = New System.Windows.Forms.PictureBox
        Me.PBoxForestBX = New System.Windows.Forms.PictureBox
        Me.PBoxForestBL = New System.Windows.Forms.PictureBox
        Me.PBoxForestBTR = New System.Windows.Forms.PictureBox
        Me.PBoxForestBT = New System.Windows.Forms.PictureBox
        Me.PBoxForestBTL = New System.Windows.Forms.PictureBox
        Me.PBoxForestABR = New System.Windows.Forms.PictureBox
        Me.PBoxForestAB = New System.Windows.Forms.PictureBox
        Me.PBoxForestABL = New System.Windows.Forms.PictureBox
        Me.PBoxForestAR = New System.Windows.Forms.PictureBox
        Me.PBoxForestAX = New System.Windows.Forms.PictureBox
        Me.PBoxForestAL = New System.Windows.Forms.PictureBox
        Me.PBoxForestATR = New System.Windows.Forms.PictureBox
        Me.PBoxForestAT = New System.Windows.Forms.PictureBox
        Me.PBoxForestATL = New System.Windows.Forms.PictureBox
        CType(Me.PBoxForestBBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxForestBB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxForestBBL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxForestBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxForestBX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxForestBL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxForestBTR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxForestBT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxForestBTL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxForestABR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxForestAB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxForestABL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxForestAR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxForestAX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxForestAL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxForestATR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxForestAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxForestATL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PBoxForestBBR
        '
        Me.PBoxForestBBR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxForestBBR.Image = My.Resources.Resources.pal_Forest_EdgeSE_B
        Me.PBoxForestBBR.Location = New System.Drawing.Point(177, 65)
        Me.PBoxForestBBR.Name = "PBoxForestBBR"
        Me.PBoxForestBBR.Size = New System.Drawing.Size(26, 26)
        Me.PBoxForestBBR.TabIndex = 63
        Me.PBoxForestBBR.TabStop = False
        '
        'PBoxForestBB
        '
        Me.PBoxForestBB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxForestBB.Image = My.Resources.Resources.pal_Forest_EdgeS_B
        Me.PBoxForestBB.Location = New System.Drawing.Point(147, 65)
        Me.PBoxForestBB.Name = "PBoxForestBB"
        Me.PBoxForestBB.Size = New System.Drawing.Size(26, 26)
        Me.PBoxForestBB.TabIndex = 62
        Me.PBoxForestBB.TabStop = False
        '
        'PBoxForestBBL
        '
        Me.PBoxForestBBL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxForestBBL.Image = My.Resources.Resources.pal_Forest_EdgeSW_B
        Me.PBoxForestBBL.Location = New System.Drawing.Point(117, 65)
        Me.PBoxForestBBL.Name = "PBoxForestBBL"
        Me.PBoxForestBBL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxForestBBL.TabIndex = 61
        Me.PBoxForestBBL.TabStop = False
        '
        'PBoxForestBR
        '
        Me.PBoxForestBR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxForestBR.Image = My.Resources.Resources.pal_Forest_EdgeE_B
        Me.PBoxForestBR.Location = New System.Drawing.Point(177, 35)
        Me.PBoxForestBR.Name = "PBoxForestBR"
        Me.PBoxForestBR.Size = New System.Drawing.Size(26, 26)
        Me.PBoxForestBR.TabIndex = 60
        Me.PBoxForestBR.TabStop = False
        '
        'PBoxForestBX
        '
        Me.PBoxForestBX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxForestBX.Image = My.Resources.Resources.pal_Forest_NoEdge_B
        Me.PBoxForestBX.Location = New System.Drawing.Point(147, 35)
        Me.PBoxForestBX.Name = "PBoxForestBX"
        Me.PBoxForestBX.Size = New System.Drawing.Size(26, 26)
        Me.PBoxForestBX.TabIndex = 59
        Me.PBoxForestBX.TabStop = False
        '
        'PBoxForestBL
        '
        Me.PBoxForestBL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxForestBL.Image = My.Resources.Resources.pal_Forest_EdgeW_B
        Me.PBoxForestBL.Location = New System.Drawing.Point(117, 35)
        Me.PBoxForestBL.Name = "PBoxForestBL"
        Me.PBoxForestBL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxForestBL.TabIndex = 58
        Me.PBoxForestBL.TabStop = False
        '
        'PBoxForestBTR
        '
        Me.PBoxForestBTR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxForestBTR.Image = My.Resources.Resources.pal_Forest_EdgeNE_B
        Me.PBoxForestBTR.Location = New System.Drawing.Point(177, 5)
        Me.PBoxForestBTR.Name = "PBoxForestBTR"
        Me.PBoxForestBTR.Size = New System.Drawing.Size(26, 26)
        Me.PBoxForestBTR.TabIndex = 57
        Me.PBoxForestBTR.TabStop = False
        '
        'PBoxForestBT
        '
        Me.PBoxForestBT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxForestBT.Image = My.Resources.Resources.pal_Forest_EdgeN_B
        Me.PBoxForestBT.Location = New System.Drawing.Point(147, 5)
        Me.PBoxForestBT.Name = "PBoxForestBT"
        Me.PBoxForestBT.Size = New System.Drawing.Size(26, 26)
        Me.PBoxForestBT.TabIndex = 56
        Me.PBoxForestBT.TabStop = False
        '
        'PBoxForestBTL
        '
        Me.PBoxForestBTL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxForestBTL.Image = My.Resources.Resources.pal_Forest_EdgeNW_B
        Me.PBoxForestBTL.Location = New System.Drawing.Point(117, 5)
        Me.PBoxForestBTL.Name = "PBoxForestBTL"
        Me.PBoxForestBTL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxForestBTL.TabIndex = 55
        Me.PBoxForestBTL.TabStop = False
        '
        'PBoxForestABR
        '
        Me.PBoxForestABR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxForestABR.Image = My.Resources.Resources.pal_Forest_EdgeSE_A
        Me.PBoxForestABR.Location = New System.Drawing.Point(65, 65)
        Me.PBoxForestABR.Name = "PBoxForestABR"
        Me.PBoxForestABR.Size = New System.Drawing.Size(26, 26)
        Me.PBoxForestABR.TabIndex = 54
        Me.PBoxForestABR.TabStop = False
        '
        'PBoxForestAB
        '
        Me.PBoxForestAB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxForestAB.Image = My.Resources.Resources.pal_Forest_EdgeS_A
        Me.PBoxForestAB.Location = New System.Drawing.Point(35, 65)
        Me.PBoxForestAB.Name = "PBoxForestAB"
        Me.PBoxForestAB.Size = New System.Drawing.Size(26, 26)
        Me.PBoxForestAB.TabIndex = 53
        Me.PBoxForestAB.TabStop = False
        '
        'PBoxForestABL
        '
        Me.PBoxForestABL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxForestABL.Image = My.Resources.Resources.pal_Forest_EdgeSW_A
        Me.PBoxForestABL.Location = New System.Drawing.Point(5, 65)
        Me.PBoxForestABL.Name = "PBoxForestABL"
        Me.PBoxForestABL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxForestABL.TabIndex = 52
        Me.PBoxForestABL.TabStop = False
        '
        'PBoxForestAR
        '
        Me.PBoxForestAR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxForestAR.Image = My.Resources.Resources.pal_Forest_EdgeE_A
        Me.PBoxForestAR.Location = New System.Drawing.Point(65, 35)
        Me.PBoxForestAR.Name = "PBoxForestAR"
        Me.PBoxForestAR.Size = New System.Drawing.Size(26, 26)
        Me.PBoxForestAR.TabIndex = 51
        Me.PBoxForestAR.TabStop = False
        '
        'PBoxForestAX
        '
        Me.PBoxForestAX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxForestAX.Image = My.Resources.Resources.pal_Forest_NoEdge_A
        Me.PBoxForestAX.Location = New System.Drawing.Point(35, 35)
        Me.PBoxForestAX.Name = "PBoxForestAX"
        Me.PBoxForestAX.Size = New System.Drawing.Size(26, 26)
        Me.PBoxForestAX.TabIndex = 50
        Me.PBoxForestAX.TabStop = False
        '
        'PBoxForestAL
        '
        Me.PBoxForestAL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxForestAL.Image = My.Resources.Resources.pal_Forest_EdgeW_A
        Me.PBoxForestAL.Location = New System.Drawing.Point(5, 35)
        Me.PBoxForestAL.Name = "PBoxForestAL"
        Me.PBoxForestAL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxForestAL.TabIndex = 49
        Me.PBoxForestAL.TabStop = False
        '
        'PBoxForestATR
        '
        Me.PBoxForestATR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxForestATR.Image = My.Resources.Resources.pal_Forest_EdgeNE_A
        Me.PBoxForestATR.Location = New System.Drawing.Point(65, 5)
        Me.PBoxForestATR.Name = "PBoxForestATR"
        Me.PBoxForestATR.Size = New System.Drawing.Size(26, 26)
        Me.PBoxForestATR.TabIndex = 48
        Me.PBoxForestATR.TabStop = False
        '
        'PBoxForestAT
        '
        Me.PBoxForestAT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxForestAT.Image = My.Resources.Resources.pal_Forest_EdgeN_A
        Me.PBoxForestAT.Location = New System.Drawing.Point(35, 5)
        Me.PBoxForestAT.Name = "PBoxForestAT"
        Me.PBoxForestAT.Size = New System.Drawing.Size(26, 26)
        Me.PBoxForestAT.TabIndex = 47
        Me.PBoxForestAT.TabStop = False
        '
        'PBoxForestATL
        '
        Me.PBoxForestATL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxForestATL.Image = My.Resources.Resources.pal_Forest_EdgeNW_A
        Me.PBoxForestATL.Location = New System.Drawing.Point(5, 5)
        Me.PBoxForestATL.Name = "PBoxForestATL"
        Me.PBoxForestATL.Size = New System.Drawing.Size(26, 26)
        Me.PBoxForestATL.TabIndex = 46
        Me.PBoxForestATL.TabStop = False
        '
        'FormPaletteForest
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(209, 97)
        Me.ControlBox = False
        Me.Controls.Add(Me.PBoxForestBBR)
        Me.Controls.Add(Me.PBoxForestBB)
        Me.Controls.Add(Me.PBoxForestBBL)
        Me.Controls.Add(Me.PBoxForestBR)
        Me.Controls.Add(Me.PBoxForestBX)
        Me.Controls.Add(Me.PBoxForestBL)
        Me.Controls.Add(Me.PBoxForestBTR)
        Me.Controls.Add(Me.PBoxForestBT)
        Me.Controls.Add(Me.PBoxForestBTL)
        Me.Controls.Add(Me.PBoxForestABR)
        Me.Controls.Add(Me.PBoxForestAB)
        Me.Controls.Add(Me.PBoxForestABL)
        Me.Controls.Add(Me.PBoxForestAR)
        Me.Controls.Add(Me.PBoxForestAX)
        Me.Controls.Add(Me.PBoxForestAL)
        Me.Controls.Add(Me.PBoxForestATR)
        Me.Controls.Add(Me.PBoxForestAT)
        Me.Controls.Add(Me.PBoxForestATL)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximumSize = New System.Drawing.Size(215, 103)
        Me.MinimumSize = New System.Drawing.Size(215, 103)
        Me.Name = "FormPaletteForest"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.PBoxForestBBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxForestBB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxForestBBL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxForestBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxForestBX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxForestBL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxForestBTR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxForestBT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxForestBTL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxForestABR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxForestAB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxForestABL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxForestAR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxForestAX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxForestAL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxForestATR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxForestAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxForestATL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PBoxForestBBR As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxForestBB As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxForestBBL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxForestBR As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxForestBX As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxForestBL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxForestBTR As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxForestBT As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxForestBTL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxForestABR As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxForestAB As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxForestABL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxForestAR As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxForestAX As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxForestAL As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxForestATR As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxForestAT As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxForestATL As System.Windows.Forms.PictureBox
End Class
