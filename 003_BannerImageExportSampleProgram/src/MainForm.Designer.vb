<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.FrameNumberLabel = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.SaveCurrentImageLink = New System.Windows.Forms.LinkLabel()
        Me.ZoomLevelLabel = New System.Windows.Forms.Label()
        Me.ImageExportDisplayBox = New System.Windows.Forms.PictureBox()
        Me.ConnectButton = New System.Windows.Forms.Button()
        Me.DisconnectButton = New System.Windows.Forms.Button()
        Me.ZoomLevelComboBox = New System.Windows.Forms.ComboBox()
        Me.StreamUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SaveAllImages = New System.Windows.Forms.CheckBox()
        CType(Me.ImageExportDisplayBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusLabel
        '
        Me.StatusLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.StatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusLabel.Location = New System.Drawing.Point(15, 288)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(82, 18)
        Me.StatusLabel.TabIndex = 89
        Me.StatusLabel.Text = "label4"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrameNumberLabel
        '
        Me.FrameNumberLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FrameNumberLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrameNumberLabel.Location = New System.Drawing.Point(247, 289)
        Me.FrameNumberLabel.Name = "FrameNumberLabel"
        Me.FrameNumberLabel.Size = New System.Drawing.Size(74, 18)
        Me.FrameNumberLabel.TabIndex = 88
        Me.FrameNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label1
        '
        Me.label1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(205, 291)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(39, 13)
        Me.label1.TabIndex = 87
        Me.label1.Text = "Frame:"
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SaveCurrentImageLink
        '
        Me.SaveCurrentImageLink.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.SaveCurrentImageLink.AutoSize = True
        Me.SaveCurrentImageLink.Location = New System.Drawing.Point(189, 322)
        Me.SaveCurrentImageLink.Name = "SaveCurrentImageLink"
        Me.SaveCurrentImageLink.Size = New System.Drawing.Size(101, 13)
        Me.SaveCurrentImageLink.TabIndex = 86
        Me.SaveCurrentImageLink.TabStop = True
        Me.SaveCurrentImageLink.Text = "Save Current Image"
        '
        'ZoomLevelLabel
        '
        Me.ZoomLevelLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZoomLevelLabel.AutoSize = True
        Me.ZoomLevelLabel.Location = New System.Drawing.Point(220, 17)
        Me.ZoomLevelLabel.Name = "ZoomLevelLabel"
        Me.ZoomLevelLabel.Size = New System.Drawing.Size(37, 13)
        Me.ZoomLevelLabel.TabIndex = 85
        Me.ZoomLevelLabel.Text = "Zoom:"
        '
        'ImageExportDisplayBox
        '
        Me.ImageExportDisplayBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImageExportDisplayBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ImageExportDisplayBox.Location = New System.Drawing.Point(10, 41)
        Me.ImageExportDisplayBox.Name = "ImageExportDisplayBox"
        Me.ImageExportDisplayBox.Size = New System.Drawing.Size(320, 240)
        Me.ImageExportDisplayBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImageExportDisplayBox.TabIndex = 81
        Me.ImageExportDisplayBox.TabStop = False
        '
        'ConnectButton
        '
        Me.ConnectButton.Location = New System.Drawing.Point(23, 12)
        Me.ConnectButton.Name = "ConnectButton"
        Me.ConnectButton.Size = New System.Drawing.Size(75, 23)
        Me.ConnectButton.TabIndex = 82
        Me.ConnectButton.Text = "Connect"
        Me.ConnectButton.UseVisualStyleBackColor = True
        '
        'DisconnectButton
        '
        Me.DisconnectButton.Location = New System.Drawing.Point(109, 12)
        Me.DisconnectButton.Name = "DisconnectButton"
        Me.DisconnectButton.Size = New System.Drawing.Size(75, 23)
        Me.DisconnectButton.TabIndex = 83
        Me.DisconnectButton.Text = "Disconnect"
        Me.DisconnectButton.UseVisualStyleBackColor = True
        '
        'ZoomLevelComboBox
        '
        Me.ZoomLevelComboBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZoomLevelComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ZoomLevelComboBox.FormattingEnabled = True
        Me.ZoomLevelComboBox.Location = New System.Drawing.Point(260, 13)
        Me.ZoomLevelComboBox.Name = "ZoomLevelComboBox"
        Me.ZoomLevelComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ZoomLevelComboBox.Size = New System.Drawing.Size(59, 21)
        Me.ZoomLevelComboBox.TabIndex = 84
        '
        'StreamUpdateTimer
        '
        '
        'SaveAllImages
        '
        Me.SaveAllImages.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SaveAllImages.AutoSize = True
        Me.SaveAllImages.Location = New System.Drawing.Point(46, 319)
        Me.SaveAllImages.Name = "SaveAllImages"
        Me.SaveAllImages.Size = New System.Drawing.Size(100, 17)
        Me.SaveAllImages.TabIndex = 90
        Me.SaveAllImages.Text = "Save all images"
        Me.SaveAllImages.UseVisualStyleBackColor = True
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(340, 343)
        Me.Controls.Add(Me.SaveAllImages)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.FrameNumberLabel)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.SaveCurrentImageLink)
        Me.Controls.Add(Me.ZoomLevelLabel)
        Me.Controls.Add(Me.ImageExportDisplayBox)
        Me.Controls.Add(Me.ConnectButton)
        Me.Controls.Add(Me.DisconnectButton)
        Me.Controls.Add(Me.ZoomLevelComboBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainForm"
        Me.Text = "Banner Image Export - Sample Program v2.0"
        CType(Me.ImageExportDisplayBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents StatusLabel As System.Windows.Forms.Label
    Private WithEvents FrameNumberLabel As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents SaveCurrentImageLink As System.Windows.Forms.LinkLabel
    Private WithEvents ZoomLevelLabel As System.Windows.Forms.Label
    Private WithEvents ImageExportDisplayBox As System.Windows.Forms.PictureBox
    Private WithEvents ConnectButton As System.Windows.Forms.Button
    Private WithEvents DisconnectButton As System.Windows.Forms.Button
    Private WithEvents ZoomLevelComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StreamUpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents SaveAllImages As System.Windows.Forms.CheckBox

End Class
