<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPaletteObstacle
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
        Me.PBoxRubbleD = New System.Windows.Forms.PictureBox()
        Me.PBoxFloodedLand = New System.Windows.Forms.PictureBox()
        Me.PBoxFallout = New System.Windows.Forms.PictureBox()
        Me.PBoxFire = New System.Windows.Forms.PictureBox()
        Me.PBoxRubbleC = New System.Windows.Forms.PictureBox()
        Me.PBoxRubbleB = New System.Windows.Forms.PictureBox()
        Me.PBoxRubbleA = New System.Windows.Forms.PictureBox()
        CType(Me.PBoxRubbleD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxFloodedLand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxFallout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxFire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRubbleC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRubbleB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRubbleA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PBoxRubbleD
        '
        Me.PBoxRubbleD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRubbleD.Image = My.Resources.Resources.pal_Rubble_D
        Me.PBoxRubbleD.Location = New System.Drawing.Point(95, 5)
        Me.PBoxRubbleD.Name = "PBoxRubbleD"
        Me.PBoxRubbleD.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRubbleD.TabIndex = 58
        Me.PBoxRubbleD.TabStop = False
        '
        'PBoxFloodedLand
        '
        Me.PBoxFloodedLand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxFloodedLand.Image = My.Resources.Resources.pal_FloodedLand
        Me.PBoxFloodedLand.Location = New System.Drawing.Point(95, 57)
        Me.PBoxFloodedLand.Name = "PBoxFloodedLand"
        Me.PBoxFloodedLand.Size = New System.Drawing.Size(26, 26)
        Me.PBoxFloodedLand.TabIndex = 57
        Me.PBoxFloodedLand.TabStop = False
        '
        'PBoxFallout
        '
        Me.PBoxFallout.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxFallout.Image = My.Resources.Resources.pal_Fallout
        Me.PBoxFallout.Location = New System.Drawing.Point(50, 57)
        Me.PBoxFallout.Name = "PBoxFallout"
        Me.PBoxFallout.Size = New System.Drawing.Size(26, 26)
        Me.PBoxFallout.TabIndex = 56
        Me.PBoxFallout.TabStop = False
        '
        'PBoxFire
        '
        Me.PBoxFire.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxFire.Image = My.Resources.Resources.pal_Fire
        Me.PBoxFire.Location = New System.Drawing.Point(5, 57)
        Me.PBoxFire.Name = "PBoxFire"
        Me.PBoxFire.Size = New System.Drawing.Size(26, 26)
        Me.PBoxFire.TabIndex = 55
        Me.PBoxFire.TabStop = False
        '
        'PBoxRubbleC
        '
        Me.PBoxRubbleC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRubbleC.Image = My.Resources.Resources.pal_Rubble_C
        Me.PBoxRubbleC.Location = New System.Drawing.Point(65, 5)
        Me.PBoxRubbleC.Name = "PBoxRubbleC"
        Me.PBoxRubbleC.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRubbleC.TabIndex = 54
        Me.PBoxRubbleC.TabStop = False
        '
        'PBoxRubbleB
        '
        Me.PBoxRubbleB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRubbleB.Image = My.Resources.Resources.pal_Rubble_B
        Me.PBoxRubbleB.Location = New System.Drawing.Point(35, 5)
        Me.PBoxRubbleB.Name = "PBoxRubbleB"
        Me.PBoxRubbleB.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRubbleB.TabIndex = 53
        Me.PBoxRubbleB.TabStop = False
        '
        'PBoxRubbleA
        '
        Me.PBoxRubbleA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxRubbleA.Image = My.Resources.Resources.pal_Rubble_A
        Me.PBoxRubbleA.Location = New System.Drawing.Point(5, 5)
        Me.PBoxRubbleA.Name = "PBoxRubbleA"
        Me.PBoxRubbleA.Size = New System.Drawing.Size(26, 26)
        Me.PBoxRubbleA.TabIndex = 52
        Me.PBoxRubbleA.TabStop = False
        '
        'FormPaletteObstacle
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(127, 89)
        Me.ControlBox = False
        Me.Controls.Add(Me.PBoxRubbleD)
        Me.Controls.Add(Me.PBoxFloodedLand)
        Me.Controls.Add(Me.PBoxFallout)
        Me.Controls.Add(Me.PBoxFire)
        Me.Controls.Add(Me.PBoxRubbleC)
        Me.Controls.Add(Me.PBoxRubbleB)
        Me.Controls.Add(Me.PBoxRubbleA)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximumSize = New System.Drawing.Size(133, 95)
        Me.MinimumSize = New System.Drawing.Size(133, 95)
        Me.Name = "FormPaletteObstacle"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.PBoxRubbleD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxFloodedLand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxFallout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxFire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRubbleC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRubbleB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRubbleA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PBoxFloodedLand As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxFallout As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxFire As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRubbleC As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRubbleB As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRubbleA As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxRubbleD As System.Windows.Forms.PictureBox
End Class
