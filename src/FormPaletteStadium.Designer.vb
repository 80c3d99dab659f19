<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPaletteStadium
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
        Me.PBoxDomed = New System.Windows.Forms.PictureBox
        Me.PBoxOpen = New System.Windows.Forms.PictureBox
        CType(Me.PBoxDomed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PBoxDomed
        '
        Me.PBoxDomed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxDomed.Image = My.Resources.Resources.pal_StadiumB
        Me.PBoxDomed.Location = New System.Drawing.Point(115, 5)
        Me.PBoxDomed.Name = "PBoxDomed"
        Me.PBoxDomed.Size = New System.Drawing.Size(98, 98)
        Me.PBoxDomed.TabIndex = 117
        Me.PBoxDomed.TabStop = False
        '
        'PBoxOpen
        '
        Me.PBoxOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxOpen.Image = My.Resources.Resources.pal_StadiumA
        Me.PBoxOpen.Location = New System.Drawing.Point(5, 5)
        Me.PBoxOpen.Name = "PBoxOpen"
        Me.PBoxOpen.Size = New System.Drawing.Size(98, 98)
        Me.PBoxOpen.TabIndex = 116
        Me.PBoxOpen.TabStop = False
        '
        'FormPaletteStadium
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(218, 108)
        Me.ControlBox = False
        Me.Controls.Add(Me.PBoxDomed)
        Me.Controls.Add(Me.PBoxOpen)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximumSize = New System.Drawing.Size(224, 114)
        Me.MinimumSize = New System.Drawing.Size(224, 114)
        Me.Name = "FormPaletteStadium"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.PBoxDomed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxOpen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PBoxDomed As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxOpen As System.Windows.Forms.PictureBox
End Class
