<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPalettePoliceFire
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
        Me.PBoxFD = New System.Windows.Forms.PictureBox()
        Me.PBoxPD = New System.Windows.Forms.PictureBox()
        CType(Me.PBoxFD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxPD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PBoxFD
        '
        Me.PBoxFD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxFD.Image = My.Resources.Resources.pal_FD
        Me.PBoxFD.Location = New System.Drawing.Point(91, 5)
        Me.PBoxFD.Name = "PBoxFD"
        Me.PBoxFD.Size = New System.Drawing.Size(74, 74)
        Me.PBoxFD.TabIndex = 73
        Me.PBoxFD.TabStop = False
        '
        'PBoxPD
        '
        Me.PBoxPD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxPD.Image = My.Resources.Resources.pal_PD
        Me.PBoxPD.Location = New System.Drawing.Point(5, 5)
        Me.PBoxPD.Name = "PBoxPD"
        Me.PBoxPD.Size = New System.Drawing.Size(74, 74)
        Me.PBoxPD.TabIndex = 64
        Me.PBoxPD.TabStop = False
        '
        'FormPalettePoliceFire
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(170, 84)
        Me.ControlBox = False
        Me.Controls.Add(Me.PBoxFD)
        Me.Controls.Add(Me.PBoxPD)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximumSize = New System.Drawing.Size(176, 90)
        Me.MinimumSize = New System.Drawing.Size(176, 90)
        Me.Name = "FormPalettePoliceFire"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.PBoxFD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxPD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PBoxFD As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxPD As System.Windows.Forms.PictureBox
End Class
