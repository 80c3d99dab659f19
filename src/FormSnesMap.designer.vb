<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSnesMap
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSnesMap))
        Me.MenuStripMain = New System.Windows.Forms.MenuStrip()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PBoxMap = New System.Windows.Forms.PictureBox()
        Me.MenuStripMain.SuspendLayout()
        CType(Me.PBoxMap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStripMain
        '
        Me.MenuStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveAsToolStripMenuItem})
        Me.MenuStripMain.Location = New System.Drawing.Point(0, 0)
        Me.MenuStripMain.Name = "MenuStripMain"
        Me.MenuStripMain.Size = New System.Drawing.Size(976, 24)
        Me.MenuStripMain.TabIndex = 0
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.SaveAsToolStripMenuItem.Text = "Save &As..."
        '
        'PBoxMap
        '
        Me.PBoxMap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PBoxMap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBoxMap.Location = New System.Drawing.Point(0, 24)
        Me.PBoxMap.Name = "PBoxMap"
        Me.PBoxMap.Size = New System.Drawing.Size(976, 816)
        Me.PBoxMap.TabIndex = 1
        Me.PBoxMap.TabStop = False
        '
        'FormSnesMap
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(976, 840)
        Me.Controls.Add(Me.PBoxMap)
        Me.Controls.Add(Me.MenuStripMain)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStripMain
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(982, 869)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(982, 869)
        Me.Name = "FormSnesMap"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Full City Map (SNES)"
        Me.MenuStripMain.ResumeLayout(False)
        Me.MenuStripMain.PerformLayout()
        CType(Me.PBoxMap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStripMain As System.Windows.Forms.MenuStrip
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PBoxMap As System.Windows.Forms.PictureBox
End Class
