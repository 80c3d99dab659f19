<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPaletteIndustrial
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
        Me.PBoxIUndev = New System.Windows.Forms.PictureBox
        Me.PBoxI4Low = New System.Windows.Forms.PictureBox
        Me.PBoxI3Low = New System.Windows.Forms.PictureBox
        Me.PBoxI2Low = New System.Windows.Forms.PictureBox
        Me.PBoxI1Low = New System.Windows.Forms.PictureBox
        Me.PBoxI4High = New System.Windows.Forms.PictureBox
        Me.PBoxI3High = New System.Windows.Forms.PictureBox
        Me.PBoxI2High = New System.Windows.Forms.PictureBox
        Me.PBoxI1High = New System.Windows.Forms.PictureBox
        CType(Me.PBoxIUndev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxI4Low, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxI3Low, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxI2Low, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxI1Low, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxI4High, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxI3High, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxI2High, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxI1High, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PBoxIUndev
        '
        Me.PBoxIUndev.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxIUndev.Image = My.Resources.Resources.pal_IndustrialUndeveloped
        Me.PBoxIUndev.Location = New System.Drawing.Point(5, 5)
        Me.PBoxIUndev.Name = "PBoxIUndev"
        Me.PBoxIUndev.Size = New System.Drawing.Size(74, 74)
        Me.PBoxIUndev.TabIndex = 105
        Me.PBoxIUndev.TabStop = False
        '
        'PBoxI4Low
        '
        Me.PBoxI4Low.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxI4Low.Image = My.Resources.Resources.pal_IndustrialStage4_Low
        Me.PBoxI4Low.Location = New System.Drawing.Point(263, 117)
        Me.PBoxI4Low.Name = "PBoxI4Low"
        Me.PBoxI4Low.Size = New System.Drawing.Size(74, 74)
        Me.PBoxI4Low.TabIndex = 113
        Me.PBoxI4Low.TabStop = False
        '
        'PBoxI3Low
        '
        Me.PBoxI3Low.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxI3Low.Image = My.Resources.Resources.pal_IndustrialStage3_Low
        Me.PBoxI3Low.Location = New System.Drawing.Point(177, 117)
        Me.PBoxI3Low.Name = "PBoxI3Low"
        Me.PBoxI3Low.Size = New System.Drawing.Size(74, 74)
        Me.PBoxI3Low.TabIndex = 112
        Me.PBoxI3Low.TabStop = False
        '
        'PBoxI2Low
        '
        Me.PBoxI2Low.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxI2Low.Image = My.Resources.Resources.pal_IndustrialStage2_Low
        Me.PBoxI2Low.Location = New System.Drawing.Point(91, 117)
        Me.PBoxI2Low.Name = "PBoxI2Low"
        Me.PBoxI2Low.Size = New System.Drawing.Size(74, 74)
        Me.PBoxI2Low.TabIndex = 111
        Me.PBoxI2Low.TabStop = False
        '
        'PBoxI1Low
        '
        Me.PBoxI1Low.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxI1Low.Image = My.Resources.Resources.pal_IndustrialStage1_Low
        Me.PBoxI1Low.Location = New System.Drawing.Point(5, 117)
        Me.PBoxI1Low.Name = "PBoxI1Low"
        Me.PBoxI1Low.Size = New System.Drawing.Size(74, 74)
        Me.PBoxI1Low.TabIndex = 110
        Me.PBoxI1Low.TabStop = False
        '
        'PBoxI4High
        '
        Me.PBoxI4High.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxI4High.Image = My.Resources.Resources.pal_IndustrialStage4_Hi
        Me.PBoxI4High.Location = New System.Drawing.Point(263, 229)
        Me.PBoxI4High.Name = "PBoxI4High"
        Me.PBoxI4High.Size = New System.Drawing.Size(74, 74)
        Me.PBoxI4High.TabIndex = 118
        Me.PBoxI4High.TabStop = False
        '
        'PBoxI3High
        '
        Me.PBoxI3High.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxI3High.Image = My.Resources.Resources.pal_IndustrialStage3_Hi
        Me.PBoxI3High.Location = New System.Drawing.Point(177, 229)
        Me.PBoxI3High.Name = "PBoxI3High"
        Me.PBoxI3High.Size = New System.Drawing.Size(74, 74)
        Me.PBoxI3High.TabIndex = 117
        Me.PBoxI3High.TabStop = False
        '
        'PBoxI2High
        '
        Me.PBoxI2High.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxI2High.Image = My.Resources.Resources.pal_IndustrialStage2_Hi
        Me.PBoxI2High.Location = New System.Drawing.Point(91, 229)
        Me.PBoxI2High.Name = "PBoxI2High"
        Me.PBoxI2High.Size = New System.Drawing.Size(74, 74)
        Me.PBoxI2High.TabIndex = 116
        Me.PBoxI2High.TabStop = False
        '
        'PBoxI1High
        '
        Me.PBoxI1High.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxI1High.Image = My.Resources.Resources.pal_IndustrialStage1_Hi
        Me.PBoxI1High.Location = New System.Drawing.Point(5, 229)
        Me.PBoxI1High.Name = "PBoxI1High"
        Me.PBoxI1High.Size = New System.Drawing.Size(74, 74)
        Me.PBoxI1High.TabIndex = 115
        Me.PBoxI1High.TabStop = False
        '
        'FormPaletteIndustrial
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(342, 308)
        Me.ControlBox = False
        Me.Controls.Add(Me.PBoxI4High)
        Me.Controls.Add(Me.PBoxI3High)
        Me.Controls.Add(Me.PBoxI2High)
        Me.Controls.Add(Me.PBoxI1High)
        Me.Controls.Add(Me.PBoxI4Low)
        Me.Controls.Add(Me.PBoxI3Low)
        Me.Controls.Add(Me.PBoxI2Low)
        Me.Controls.Add(Me.PBoxI1Low)
        Me.Controls.Add(Me.PBoxIUndev)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximumSize = New System.Drawing.Size(348, 314)
        Me.MinimumSize = New System.Drawing.Size(348, 314)
        Me.Name = "FormPaletteIndustrial"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.PBoxIUndev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxI4Low, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxI3Low, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxI2Low, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxI1Low, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxI4High, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxI3High, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxI2High, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxI1High, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PBoxIUndev As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxI4Low As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxI3Low As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxI2Low As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxI1Low As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxI4High As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxI3High As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxI2High As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxI1High As System.Windows.Forms.PictureBox
End Class
