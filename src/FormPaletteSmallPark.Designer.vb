<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPaletteSmallPark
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
        Me.PBoxTree = New System.Windows.Forms.PictureBox
        Me.PBoxNoTree = New System.Windows.Forms.PictureBox
        CType(Me.PBoxTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxNoTree, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PBoxTree
        '
        Me.PBoxTree.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxTree.Image = My.Resources.Resources.pal_SmallPark_Tree
        Me.PBoxTree.Location = New System.Drawing.Point(35, 5)
        Me.PBoxTree.Name = "PBoxTree"
        Me.PBoxTree.Size = New System.Drawing.Size(26, 26)
        Me.PBoxTree.TabIndex = 55
        Me.PBoxTree.TabStop = False
        '
        'PBoxNoTree
        '
        Me.PBoxNoTree.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxNoTree.Image = My.Resources.Resources.pal_SmallPark_NoTree
        Me.PBoxNoTree.Location = New System.Drawing.Point(5, 5)
        Me.PBoxNoTree.Name = "PBoxNoTree"
        Me.PBoxNoTree.Size = New System.Drawing.Size(26, 26)
        Me.PBoxNoTree.TabIndex = 54
        Me.PBoxNoTree.TabStop = False
        '
        'FormPaletteSmallPark
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(66, 36)
        Me.ControlBox = False
        Me.Controls.Add(Me.PBoxTree)
        Me.Controls.Add(Me.PBoxNoTree)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximumSize = New System.Drawing.Size(72, 42)
        Me.MinimumSize = New System.Drawing.Size(72, 42)
        Me.Name = "FormPaletteSmallPark"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.PBoxTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxNoTree, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PBoxTree As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxNoTree As System.Windows.Forms.PictureBox
End Class
