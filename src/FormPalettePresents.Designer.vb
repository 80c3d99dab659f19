<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPalettePresents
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
        Me.PBoxMayor4 = New System.Windows.Forms.PictureBox
        Me.PBoxMayor3 = New System.Windows.Forms.PictureBox
        Me.PBoxMayor2 = New System.Windows.Forms.PictureBox
        Me.PBoxMayor1 = New System.Windows.Forms.PictureBox
        Me.PBoxFountain = New System.Windows.Forms.PictureBox
        Me.PBoxExpo = New System.Windows.Forms.PictureBox
        Me.PBoxCasino = New System.Windows.Forms.PictureBox
        Me.PBoxAPark = New System.Windows.Forms.PictureBox
        Me.PBoxLibrary = New System.Windows.Forms.PictureBox
        Me.PBoxLPark = New System.Windows.Forms.PictureBox
        Me.PBoxFDHQ = New System.Windows.Forms.PictureBox
        Me.PBoxPDHQ = New System.Windows.Forms.PictureBox
        Me.PBoxBank = New System.Windows.Forms.PictureBox
        Me.PBoxZoo = New System.Windows.Forms.PictureBox
        Me.PBoxWindmill = New System.Windows.Forms.PictureBox
        Me.PBoxTStation = New System.Windows.Forms.PictureBox
        Me.PBoxMario = New System.Windows.Forms.PictureBox
        CType(Me.PBoxMayor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxMayor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxMayor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxMayor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxFountain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxExpo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxCasino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxAPark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxLibrary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxLPark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxFDHQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxPDHQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxBank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxZoo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxWindmill, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxTStation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxMario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PBoxMayor4
        '
        Me.PBoxMayor4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxMayor4.Image = My.Resources.Resources.pal_MayorsHouse_Stage4
        Me.PBoxMayor4.Location = New System.Drawing.Point(263, 5)
        Me.PBoxMayor4.Name = "PBoxMayor4"
        Me.PBoxMayor4.Size = New System.Drawing.Size(74, 74)
        Me.PBoxMayor4.TabIndex = 117
        Me.PBoxMayor4.TabStop = False
        '
        'PBoxMayor3
        '
        Me.PBoxMayor3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxMayor3.Image = My.Resources.Resources.pal_MayorsHouse_Stage3
        Me.PBoxMayor3.Location = New System.Drawing.Point(177, 5)
        Me.PBoxMayor3.Name = "PBoxMayor3"
        Me.PBoxMayor3.Size = New System.Drawing.Size(74, 74)
        Me.PBoxMayor3.TabIndex = 116
        Me.PBoxMayor3.TabStop = False
        '
        'PBoxMayor2
        '
        Me.PBoxMayor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxMayor2.Image = My.Resources.Resources.pal_MayorsHouse_Stage2
        Me.PBoxMayor2.Location = New System.Drawing.Point(91, 5)
        Me.PBoxMayor2.Name = "PBoxMayor2"
        Me.PBoxMayor2.Size = New System.Drawing.Size(74, 74)
        Me.PBoxMayor2.TabIndex = 115
        Me.PBoxMayor2.TabStop = False
        '
        'PBoxMayor1
        '
        Me.PBoxMayor1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxMayor1.Image = My.Resources.Resources.pal_MayorsHouse_Stage1
        Me.PBoxMayor1.Location = New System.Drawing.Point(5, 5)
        Me.PBoxMayor1.Name = "PBoxMayor1"
        Me.PBoxMayor1.Size = New System.Drawing.Size(74, 74)
        Me.PBoxMayor1.TabIndex = 114
        Me.PBoxMayor1.TabStop = False
        '
        'PBoxFountain
        '
        Me.PBoxFountain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxFountain.Image = My.Resources.Resources.pal_Fountain
        Me.PBoxFountain.Location = New System.Drawing.Point(263, 91)
        Me.PBoxFountain.Name = "PBoxFountain"
        Me.PBoxFountain.Size = New System.Drawing.Size(74, 74)
        Me.PBoxFountain.TabIndex = 121
        Me.PBoxFountain.TabStop = False
        '
        'PBoxExpo
        '
        Me.PBoxExpo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxExpo.Image = My.Resources.Resources.pal_Expo
        Me.PBoxExpo.Location = New System.Drawing.Point(177, 91)
        Me.PBoxExpo.Name = "PBoxExpo"
        Me.PBoxExpo.Size = New System.Drawing.Size(74, 74)
        Me.PBoxExpo.TabIndex = 120
        Me.PBoxExpo.TabStop = False
        '
        'PBoxCasino
        '
        Me.PBoxCasino.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxCasino.Image = My.Resources.Resources.pal_Casino
        Me.PBoxCasino.Location = New System.Drawing.Point(91, 91)
        Me.PBoxCasino.Name = "PBoxCasino"
        Me.PBoxCasino.Size = New System.Drawing.Size(74, 74)
        Me.PBoxCasino.TabIndex = 119
        Me.PBoxCasino.TabStop = False
        '
        'PBoxAPark
        '
        Me.PBoxAPark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxAPark.Image = My.Resources.Resources.pal_AmusementPark
        Me.PBoxAPark.Location = New System.Drawing.Point(5, 91)
        Me.PBoxAPark.Name = "PBoxAPark"
        Me.PBoxAPark.Size = New System.Drawing.Size(74, 74)
        Me.PBoxAPark.TabIndex = 118
        Me.PBoxAPark.TabStop = False
        '
        'PBoxLibrary
        '
        Me.PBoxLibrary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxLibrary.Image = My.Resources.Resources.pal_Library
        Me.PBoxLibrary.Location = New System.Drawing.Point(263, 177)
        Me.PBoxLibrary.Name = "PBoxLibrary"
        Me.PBoxLibrary.Size = New System.Drawing.Size(74, 74)
        Me.PBoxLibrary.TabIndex = 125
        Me.PBoxLibrary.TabStop = False
        '
        'PBoxLPark
        '
        Me.PBoxLPark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxLPark.Image = My.Resources.Resources.pal_LargePark
        Me.PBoxLPark.Location = New System.Drawing.Point(177, 177)
        Me.PBoxLPark.Name = "PBoxLPark"
        Me.PBoxLPark.Size = New System.Drawing.Size(74, 74)
        Me.PBoxLPark.TabIndex = 124
        Me.PBoxLPark.TabStop = False
        '
        'PBoxFDHQ
        '
        Me.PBoxFDHQ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxFDHQ.Image = My.Resources.Resources.pal_FireHQ
        Me.PBoxFDHQ.Location = New System.Drawing.Point(91, 177)
        Me.PBoxFDHQ.Name = "PBoxFDHQ"
        Me.PBoxFDHQ.Size = New System.Drawing.Size(74, 74)
        Me.PBoxFDHQ.TabIndex = 123
        Me.PBoxFDHQ.TabStop = False
        '
        'PBoxPDHQ
        '
        Me.PBoxPDHQ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxPDHQ.Image = My.Resources.Resources.pal_PoliceHQ
        Me.PBoxPDHQ.Location = New System.Drawing.Point(5, 177)
        Me.PBoxPDHQ.Name = "PBoxPDHQ"
        Me.PBoxPDHQ.Size = New System.Drawing.Size(74, 74)
        Me.PBoxPDHQ.TabIndex = 122
        Me.PBoxPDHQ.TabStop = False
        '
        'PBoxBank
        '
        Me.PBoxBank.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxBank.Image = My.Resources.Resources.pal_Bank
        Me.PBoxBank.Location = New System.Drawing.Point(263, 263)
        Me.PBoxBank.Name = "PBoxBank"
        Me.PBoxBank.Size = New System.Drawing.Size(74, 74)
        Me.PBoxBank.TabIndex = 129
        Me.PBoxBank.TabStop = False
        '
        'PBoxZoo
        '
        Me.PBoxZoo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxZoo.Image = My.Resources.Resources.pal_Zoo
        Me.PBoxZoo.Location = New System.Drawing.Point(177, 263)
        Me.PBoxZoo.Name = "PBoxZoo"
        Me.PBoxZoo.Size = New System.Drawing.Size(74, 74)
        Me.PBoxZoo.TabIndex = 128
        Me.PBoxZoo.TabStop = False
        '
        'PBoxWindmill
        '
        Me.PBoxWindmill.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxWindmill.Image = My.Resources.Resources.pal_Windmill
        Me.PBoxWindmill.Location = New System.Drawing.Point(91, 263)
        Me.PBoxWindmill.Name = "PBoxWindmill"
        Me.PBoxWindmill.Size = New System.Drawing.Size(74, 74)
        Me.PBoxWindmill.TabIndex = 127
        Me.PBoxWindmill.TabStop = False
        '
        'PBoxTStation
        '
        Me.PBoxTStation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxTStation.Image = My.Resources.Resources.pal_TrainStation
        Me.PBoxTStation.Location = New System.Drawing.Point(5, 263)
        Me.PBoxTStation.Name = "PBoxTStation"
        Me.PBoxTStation.Size = New System.Drawing.Size(74, 74)
        Me.PBoxTStation.TabIndex = 126
        Me.PBoxTStation.TabStop = False
        '
        'PBoxMario
        '
        Me.PBoxMario.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxMario.Image = My.Resources.Resources.pal_MarioStatue
        Me.PBoxMario.Location = New System.Drawing.Point(5, 349)
        Me.PBoxMario.Name = "PBoxMario"
        Me.PBoxMario.Size = New System.Drawing.Size(74, 74)
        Me.PBoxMario.TabIndex = 130
        Me.PBoxMario.TabStop = False
        '
        'FormPalettePresents
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(342, 428)
        Me.ControlBox = False
        Me.Controls.Add(Me.PBoxMario)
        Me.Controls.Add(Me.PBoxBank)
        Me.Controls.Add(Me.PBoxZoo)
        Me.Controls.Add(Me.PBoxWindmill)
        Me.Controls.Add(Me.PBoxTStation)
        Me.Controls.Add(Me.PBoxLibrary)
        Me.Controls.Add(Me.PBoxLPark)
        Me.Controls.Add(Me.PBoxFDHQ)
        Me.Controls.Add(Me.PBoxPDHQ)
        Me.Controls.Add(Me.PBoxFountain)
        Me.Controls.Add(Me.PBoxExpo)
        Me.Controls.Add(Me.PBoxCasino)
        Me.Controls.Add(Me.PBoxAPark)
        Me.Controls.Add(Me.PBoxMayor4)
        Me.Controls.Add(Me.PBoxMayor3)
        Me.Controls.Add(Me.PBoxMayor2)
        Me.Controls.Add(Me.PBoxMayor1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximumSize = New System.Drawing.Size(348, 434)
        Me.MinimumSize = New System.Drawing.Size(348, 434)
        Me.Name = "FormPalettePresents"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.PBoxMayor4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxMayor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxMayor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxMayor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxFountain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxExpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxCasino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxAPark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxLibrary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxLPark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxFDHQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxPDHQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxBank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxZoo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxWindmill, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxTStation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxMario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PBoxMayor4 As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxMayor3 As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxMayor2 As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxMayor1 As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxFountain As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxExpo As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxCasino As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxAPark As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxLibrary As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxLPark As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxFDHQ As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxPDHQ As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxBank As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxZoo As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxWindmill As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxTStation As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxMario As System.Windows.Forms.PictureBox
End Class
