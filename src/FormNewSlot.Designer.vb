<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormNewSlot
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
        Me.LabelStartingMap = New System.Windows.Forms.Label()
        Me.ComboBoxStartingMap = New System.Windows.Forms.ComboBox()
        Me.LabelName = New System.Windows.Forms.Label()
        Me.TextBoxName = New System.Windows.Forms.TextBox()
        Me.LabelSlotNum = New System.Windows.Forms.Label()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.PBoxPreview = New System.Windows.Forms.PictureBox()
        CType(Me.PBoxPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelStartingMap
        '
        Me.LabelStartingMap.AutoSize = True
        Me.LabelStartingMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStartingMap.Location = New System.Drawing.Point(53, 40)
        Me.LabelStartingMap.Name = "LabelStartingMap"
        Me.LabelStartingMap.Size = New System.Drawing.Size(83, 13)
        Me.LabelStartingMap.TabIndex = 0
        Me.LabelStartingMap.Text = "Starting Map:"
        '
        'ComboBoxStartingMap
        '
        Me.ComboBoxStartingMap.FormattingEnabled = True
        Me.ComboBoxStartingMap.Items.AddRange(New Object() {"None (Empty map)", "San Francisco", "Bern", "Tokyo", "Detroit", "Boston", "Rio", "Las Vegas", "Freeland"})
        Me.ComboBoxStartingMap.Location = New System.Drawing.Point(142, 37)
        Me.ComboBoxStartingMap.Name = "ComboBoxStartingMap"
        Me.ComboBoxStartingMap.Size = New System.Drawing.Size(112, 21)
        Me.ComboBoxStartingMap.TabIndex = 1
        Me.ComboBoxStartingMap.Text = "None (Empty map)"
        '
        'LabelName
        '
        Me.LabelName.AutoSize = True
        Me.LabelName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelName.Location = New System.Drawing.Point(68, 9)
        Me.LabelName.Name = "LabelName"
        Me.LabelName.Size = New System.Drawing.Size(68, 13)
        Me.LabelName.TabIndex = 3
        Me.LabelName.Text = "City Name:"
        '
        'TextBoxName
        '
        Me.TextBoxName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBoxName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxName.Location = New System.Drawing.Point(142, 9)
        Me.TextBoxName.MaxLength = 8
        Me.TextBoxName.Name = "TextBoxName"
        Me.TextBoxName.Size = New System.Drawing.Size(112, 20)
        Me.TextBoxName.TabIndex = 0
        Me.TextBoxName.Text = "NEW CITY"
        '
        'LabelSlotNum
        '
        Me.LabelSlotNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSlotNum.ForeColor = System.Drawing.Color.Silver
        Me.LabelSlotNum.Location = New System.Drawing.Point(-3, -4)
        Me.LabelSlotNum.Name = "LabelSlotNum"
        Me.LabelSlotNum.Size = New System.Drawing.Size(56, 65)
        Me.LabelSlotNum.TabIndex = 4
        Me.LabelSlotNum.Text = "1"
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(180, 277)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.TabIndex = 5
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(99, 277)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancel.TabIndex = 6
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'PBoxPreview
        '
        Me.PBoxPreview.BackColor = System.Drawing.Color.Black
        Me.PBoxPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxPreview.Location = New System.Drawing.Point(12, 64)
        Me.PBoxPreview.Name = "PBoxPreview"
        Me.PBoxPreview.Size = New System.Drawing.Size(242, 202)
        Me.PBoxPreview.TabIndex = 2
        Me.PBoxPreview.TabStop = False
        '
        'FormNewSlot
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(266, 308)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.TextBoxName)
        Me.Controls.Add(Me.LabelName)
        Me.Controls.Add(Me.PBoxPreview)
        Me.Controls.Add(Me.ComboBoxStartingMap)
        Me.Controls.Add(Me.LabelStartingMap)
        Me.Controls.Add(Me.LabelSlotNum)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximumSize = New System.Drawing.Size(272, 337)
        Me.MinimumSize = New System.Drawing.Size(272, 337)
        Me.Name = "FormNewSlot"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "New Slot"
        CType(Me.PBoxPreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelStartingMap As System.Windows.Forms.Label
    Friend WithEvents ComboBoxStartingMap As System.Windows.Forms.ComboBox
    Friend WithEvents PBoxPreview As System.Windows.Forms.PictureBox
    Friend WithEvents LabelName As System.Windows.Forms.Label
    Friend WithEvents TextBoxName As System.Windows.Forms.TextBox
    Friend WithEvents LabelSlotNum As System.Windows.Forms.Label
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
End Class
