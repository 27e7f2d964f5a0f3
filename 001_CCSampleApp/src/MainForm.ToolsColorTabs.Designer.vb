Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Label190.TabIndex = 119
        Label190.Text = ">"
        AvgColorBlueAvgTextBox.Location = New System.Drawing.Point(296, 117)
        AvgColorBlueAvgTextBox.Name = "AvgColorBlueAvgTextBox"
        AvgColorBlueAvgTextBox.Size = New System.Drawing.Size(137, 20)
        AvgColorBlueAvgTextBox.TabIndex = 118
        Label191.AutoSize = True
        Label191.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label191.Location = New System.Drawing.Point(277, 122)
        Label191.Name = "Label191"
        Label191.Size = New System.Drawing.Size(13, 11)
        Label191.TabIndex = 117
        Label191.Text = "<"
        AvgColorGetBlueAvgLabel.AutoSize = True
        AvgColorGetBlueAvgLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AvgColorGetBlueAvgLabel.Location = New System.Drawing.Point(74, 122)
        AvgColorGetBlueAvgLabel.Name = "AvgColorGetBlueAvgLabel"
        AvgColorGetBlueAvgLabel.Size = New System.Drawing.Size(197, 11)
        AvgColorGetBlueAvgLabel.TabIndex = 116
        AvgColorGetBlueAvgLabel.Text = "Get Average_Color_Result"
        Label193.AutoSize = True
        Label193.Location = New System.Drawing.Point(55, 119)
        Label193.Name = "Label193"
        Label193.Size = New System.Drawing.Size(19, 13)
        Label193.TabIndex = 115
        Label193.Text = ">>"
        AvgColorBlueAvgLinkLabel.AutoSize = True
        AvgColorBlueAvgLinkLabel.Location = New System.Drawing.Point(19, 119)
        AvgColorBlueAvgLinkLabel.Name = "AvgColorBlueAvgLinkLabel"
        AvgColorBlueAvgLinkLabel.Size = New System.Drawing.Size(30, 13)
        AvgColorBlueAvgLinkLabel.TabIndex = 114
        AvgColorBlueAvgLinkLabel.TabStop = True
        AvgColorBlueAvgLinkLabel.Text = "send"
        AvgColorGreenStdDivLabel.AutoSize = True
        AvgColorGreenStdDivLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AvgColorGreenStdDivLabel.Location = New System.Drawing.Point(458, 96)
        AvgColorGreenStdDivLabel.Name = "AvgColorGreenStdDivLabel"
        AvgColorGreenStdDivLabel.Size = New System.Drawing.Size(141, 11)
        AvgColorGreenStdDivLabel.TabIndex = 113
        AvgColorGreenStdDivLabel.Text = "GreenStdDeviation"
        Label185.AutoSize = True
        Label185.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label185.Location = New System.Drawing.Point(439, 96)
        Label185.Name = "Label185"
        Label185.Size = New System.Drawing.Size(13, 11)
        Label185.TabIndex = 112
        Label185.Text = ">"
        AvgColorGreenStdDivTextBox.Location = New System.Drawing.Point(296, 92)
        AvgColorGreenStdDivTextBox.Name = "AvgColorGreenStdDivTextBox"
        AvgColorGreenStdDivTextBox.Size = New System.Drawing.Size(137, 20)
        AvgColorGreenStdDivTextBox.TabIndex = 111
        Label186.AutoSize = True
        Label186.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label186.Location = New System.Drawing.Point(277, 97)
        Label186.Name = "Label186"
        Label186.Size = New System.Drawing.Size(13, 11)
        Label186.TabIndex = 110
        Label186.Text = "<"
        AvgColorGetGreenStdDivLabel.AutoSize = True
        AvgColorGetGreenStdDivLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AvgColorGetGreenStdDivLabel.Location = New System.Drawing.Point(74, 97)
        AvgColorGetGreenStdDivLabel.Name = "AvgColorGetGreenStdDivLabel"
        AvgColorGetGreenStdDivLabel.Size = New System.Drawing.Size(197, 11)
        AvgColorGetGreenStdDivLabel.TabIndex = 109
        AvgColorGetGreenStdDivLabel.Text = "Get Average_Color_Result"
        Label188.AutoSize = True
        Label188.Location = New System.Drawing.Point(55, 94)
        Label188.Name = "Label188"
        Label188.Size = New System.Drawing.Size(19, 13)
        Label188.TabIndex = 108
        Label188.Text = ">>"
        AvgColorGreenStdDivLinkLabel.AutoSize = True
        AvgColorGreenStdDivLinkLabel.Location = New System.Drawing.Point(19, 94)
        AvgColorGreenStdDivLinkLabel.Name = "AvgColorGreenStdDivLinkLabel"
        AvgColorGreenStdDivLinkLabel.Size = New System.Drawing.Size(30, 13)
        AvgColorGreenStdDivLinkLabel.TabIndex = 107
        AvgColorGreenStdDivLinkLabel.TabStop = True
        AvgColorGreenStdDivLinkLabel.Text = "send"
        AvgColorGreenAvgLabel.AutoSize = True
        AvgColorGreenAvgLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AvgColorGreenAvgLabel.Location = New System.Drawing.Point(458, 70)
        AvgColorGreenAvgLabel.Name = "AvgColorGreenAvgLabel"
        AvgColorGreenAvgLabel.Size = New System.Drawing.Size(101, 11)
        AvgColorGreenAvgLabel.TabIndex = 106
        AvgColorGreenAvgLabel.Text = "GreenAverage"
        Label180.AutoSize = True
        Label180.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label180.Location = New System.Drawing.Point(439, 70)
        Label180.Name = "Label180"
        Label180.Size = New System.Drawing.Size(13, 11)
        Label180.TabIndex = 105
        Label180.Text = ">"
        AvgColorGreenAvgTextBox.Location = New System.Drawing.Point(296, 66)
        AvgColorGreenAvgTextBox.Name = "AvgColorGreenAvgTextBox"
        AvgColorGreenAvgTextBox.Size = New System.Drawing.Size(137, 20)
        AvgColorGreenAvgTextBox.TabIndex = 104
        Label181.AutoSize = True
        Label181.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label181.Location = New System.Drawing.Point(277, 71)
        Label181.Name = "Label181"
        Label181.Size = New System.Drawing.Size(13, 11)
        Label181.TabIndex = 103
        Label181.Text = "<"
        AvgColorGetGreenAvgLabel.AutoSize = True
        AvgColorGetGreenAvgLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AvgColorGetGreenAvgLabel.Location = New System.Drawing.Point(74, 71)
        AvgColorGetGreenAvgLabel.Name = "AvgColorGetGreenAvgLabel"
        AvgColorGetGreenAvgLabel.Size = New System.Drawing.Size(197, 11)
        AvgColorGetGreenAvgLabel.TabIndex = 102
        AvgColorGetGreenAvgLabel.Text = "Get Average_Color_Result"
        Label183.AutoSize = True
        Label183.Location = New System.Drawing.Point(55, 68)
        Label183.Name = "Label183"
        Label183.Size = New System.Drawing.Size(19, 13)
        Label183.TabIndex = 101
        Label183.Text = ">>"
        AvgColorGreenAvgLinkLabel.AutoSize = True
        AvgColorGreenAvgLinkLabel.Location = New System.Drawing.Point(19, 68)
        AvgColorGreenAvgLinkLabel.Name = "AvgColorGreenAvgLinkLabel"
        AvgColorGreenAvgLinkLabel.Size = New System.Drawing.Size(30, 13)
        AvgColorGreenAvgLinkLabel.TabIndex = 100
        AvgColorGreenAvgLinkLabel.TabStop = True
        AvgColorGreenAvgLinkLabel.Text = "send"
        AvgColorRedStdDivLabel.AutoSize = True
        AvgColorRedStdDivLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AvgColorRedStdDivLabel.Location = New System.Drawing.Point(458, 44)
        AvgColorRedStdDivLabel.Name = "AvgColorRedStdDivLabel"
        AvgColorRedStdDivLabel.Size = New System.Drawing.Size(125, 11)
        AvgColorRedStdDivLabel.TabIndex = 99
        AvgColorRedStdDivLabel.Text = "RedStdDeviation"
        Label175.AutoSize = True
        Label175.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label175.Location = New System.Drawing.Point(439, 44)
        Label175.Name = "Label175"
        Label175.Size = New System.Drawing.Size(13, 11)
        Label175.TabIndex = 98
        Label175.Text = ">"
        AvgColorRedStdDivTextBox.Location = New System.Drawing.Point(296, 40)
        AvgColorRedStdDivTextBox.Name = "AvgColorRedStdDivTextBox"
        AvgColorRedStdDivTextBox.Size = New System.Drawing.Size(137, 20)
        AvgColorRedStdDivTextBox.TabIndex = 97
        Label176.AutoSize = True
        Label176.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label176.Location = New System.Drawing.Point(277, 45)
        Label176.Name = "Label176"
        Label176.Size = New System.Drawing.Size(13, 11)
        Label176.TabIndex = 96
        Label176.Text = "<"
        AvgColorGetRedStdDivLabel.AutoSize = True
        AvgColorGetRedStdDivLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AvgColorGetRedStdDivLabel.Location = New System.Drawing.Point(74, 45)
        AvgColorGetRedStdDivLabel.Name = "AvgColorGetRedStdDivLabel"
        AvgColorGetRedStdDivLabel.Size = New System.Drawing.Size(197, 11)
        AvgColorGetRedStdDivLabel.TabIndex = 95
        AvgColorGetRedStdDivLabel.Text = "Get Average_Color_Result"
        Label178.AutoSize = True
        Label178.Location = New System.Drawing.Point(55, 42)
        Label178.Name = "Label178"
        Label178.Size = New System.Drawing.Size(19, 13)
        Label178.TabIndex = 94
        Label178.Text = ">>"
        AvgColorRedStdDivLinkLabel.AutoSize = True
        AvgColorRedStdDivLinkLabel.Location = New System.Drawing.Point(19, 42)
        AvgColorRedStdDivLinkLabel.Name = "AvgColorRedStdDivLinkLabel"
        AvgColorRedStdDivLinkLabel.Size = New System.Drawing.Size(30, 13)
        AvgColorRedStdDivLinkLabel.TabIndex = 93
        AvgColorRedStdDivLinkLabel.TabStop = True
        AvgColorRedStdDivLinkLabel.Text = "send"
        AvgColorRedAvgLabel.AutoSize = True
        AvgColorRedAvgLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AvgColorRedAvgLabel.Location = New System.Drawing.Point(458, 18)
        AvgColorRedAvgLabel.Name = "AvgColorRedAvgLabel"
        AvgColorRedAvgLabel.Size = New System.Drawing.Size(85, 11)
        AvgColorRedAvgLabel.TabIndex = 92
        AvgColorRedAvgLabel.Text = "RedAverage"
        Label172.AutoSize = True
        Label172.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label172.Location = New System.Drawing.Point(439, 18)
        Label172.Name = "Label172"
        Label172.Size = New System.Drawing.Size(13, 11)
        Label172.TabIndex = 91
        Label172.Text = ">"
        AvgColorRedAvgTextBox.Location = New System.Drawing.Point(296, 14)
        AvgColorRedAvgTextBox.Name = "AvgColorRedAvgTextBox"
        AvgColorRedAvgTextBox.Size = New System.Drawing.Size(137, 20)
        AvgColorRedAvgTextBox.TabIndex = 90
        Label171.AutoSize = True
        Label171.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label171.Location = New System.Drawing.Point(277, 19)
        Label171.Name = "Label171"
        Label171.Size = New System.Drawing.Size(13, 11)
        Label171.TabIndex = 89
        Label171.Text = "<"
        AvgColorGetRedAvgLabel.AutoSize = True
        AvgColorGetRedAvgLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AvgColorGetRedAvgLabel.Location = New System.Drawing.Point(74, 19)
        AvgColorGetRedAvgLabel.Name = "AvgColorGetRedAvgLabel"
        AvgColorGetRedAvgLabel.Size = New System.Drawing.Size(197, 11)
        AvgColorGetRedAvgLabel.TabIndex = 77
        AvgColorGetRedAvgLabel.Text = "Get Average_Color_Result"
        Label169.AutoSize = True
        Label169.Location = New System.Drawing.Point(55, 16)
        Label169.Name = "Label169"
        Label169.Size = New System.Drawing.Size(19, 13)
        Label169.TabIndex = 76
        Label169.Text = ">>"
        AvgColorRedAvgLinkLabel.AutoSize = True
        AvgColorRedAvgLinkLabel.Location = New System.Drawing.Point(19, 16)
        AvgColorRedAvgLinkLabel.Name = "AvgColorRedAvgLinkLabel"
        AvgColorRedAvgLinkLabel.Size = New System.Drawing.Size(30, 13)
        AvgColorRedAvgLinkLabel.TabIndex = 74
        AvgColorRedAvgLinkLabel.TabStop = True
        AvgColorRedAvgLinkLabel.Text = "send"
        ToolsColorComp.Controls.Add(ColorCmpIntensityLabel)
        ToolsColorComp.Controls.Add(Label235)
        ToolsColorComp.Controls.Add(ColorCmpIntensityTextBox)
        ToolsColorComp.Controls.Add(Label236)
        ToolsColorComp.Controls.Add(ColorCmpGetIntensityLabel)
        ToolsColorComp.Controls.Add(Label238)
        ToolsColorComp.Controls.Add(ColorCmpIntensityLinkLabel)
        ToolsColorComp.Controls.Add(ColorCmpPerMatchLabel)
        ToolsColorComp.Controls.Add(Label230)
        ToolsColorComp.Controls.Add(ColorCmpPerMatchTextBox)
        ToolsColorComp.Controls.Add(Label231)
        ToolsColorComp.Controls.Add(ColorCmpGetPerMatchLabel)
        ToolsColorComp.Controls.Add(Label233)
        ToolsColorComp.Controls.Add(ColorCmpPerMatchLinkLabel)
        ToolsColorComp.Location = New System.Drawing.Point(4, 22)
        ToolsColorComp.Name = "ToolsColorComp"
        ToolsColorComp.Size = New System.Drawing.Size(710, 309)
        ToolsColorComp.TabIndex = 6
        ToolsColorComp.Text = "ColorCompare"
        ToolsColorComp.UseVisualStyleBackColor = True
        ColorCmpIntensityLabel.AutoSize = True
        ColorCmpIntensityLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ColorCmpIntensityLabel.Location = New System.Drawing.Point(449, 60)
        ColorCmpIntensityLabel.Name = "ColorCmpIntensityLabel"
        ColorCmpIntensityLabel.Size = New System.Drawing.Size(157, 11)
        ColorCmpIntensityLabel.TabIndex = 106
        ColorCmpIntensityLabel.Text = "IntensityDifference"
        Label235.AutoSize = True
        Label235.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label235.Location = New System.Drawing.Point(430, 60)
        Label235.Name = "Label235"
        Label235.Size = New System.Drawing.Size(13, 11)
        Label235.TabIndex = 105
        Label235.Text = ">"
        ColorCmpIntensityTextBox.Location = New System.Drawing.Point(287, 56)
        ColorCmpIntensityTextBox.Name = "ColorCmpIntensityTextBox"
        ColorCmpIntensityTextBox.Size = New System.Drawing.Size(137, 20)
        ColorCmpIntensityTextBox.TabIndex = 104
        Label236.AutoSize = True
        Label236.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label236.Location = New System.Drawing.Point(268, 61)
        Label236.Name = "Label236"
        Label236.Size = New System.Drawing.Size(13, 11)
        Label236.TabIndex = 103
        Label236.Text = "<"
        ColorCmpGetIntensityLabel.AutoSize = True
        ColorCmpGetIntensityLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ColorCmpGetIntensityLabel.Location = New System.Drawing.Point(65, 61)
        ColorCmpGetIntensityLabel.Name = "ColorCmpGetIntensityLabel"
        ColorCmpGetIntensityLabel.Size = New System.Drawing.Size(205, 11)
        ColorCmpGetIntensityLabel.TabIndex = 102
        ColorCmpGetIntensityLabel.Text = "Get Color_Compare_Result "
        Label238.AutoSize = True
        Label238.Location = New System.Drawing.Point(46, 58)
        Label238.Name = "Label238"
        Label238.Size = New System.Drawing.Size(19, 13)
        Label238.TabIndex = 101
        Label238.Text = ">>"
        ColorCmpIntensityLinkLabel.AutoSize = True
        ColorCmpIntensityLinkLabel.Location = New System.Drawing.Point(10, 58)
        ColorCmpIntensityLinkLabel.Name = "ColorCmpIntensityLinkLabel"
        ColorCmpIntensityLinkLabel.Size = New System.Drawing.Size(30, 13)
        ColorCmpIntensityLinkLabel.TabIndex = 100
        ColorCmpIntensityLinkLabel.TabStop = True
        ColorCmpIntensityLinkLabel.Text = "send"
        ColorCmpPerMatchLabel.AutoSize = True
        ColorCmpPerMatchLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ColorCmpPerMatchLabel.Location = New System.Drawing.Point(449, 28)
        ColorCmpPerMatchLabel.Name = "ColorCmpPerMatchLabel"
        ColorCmpPerMatchLabel.Size = New System.Drawing.Size(125, 11)
        ColorCmpPerMatchLabel.TabIndex = 99
        ColorCmpPerMatchLabel.Text = "ColorDifference"
        Label230.AutoSize = True
        Label230.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label230.Location = New System.Drawing.Point(430, 28)
        Label230.Name = "Label230"
        Label230.Size = New System.Drawing.Size(13, 11)
        Label230.TabIndex = 98
        Label230.Text = ">"
        ColorCmpPerMatchTextBox.Location = New System.Drawing.Point(287, 24)
        ColorCmpPerMatchTextBox.Name = "ColorCmpPerMatchTextBox"
        ColorCmpPerMatchTextBox.Size = New System.Drawing.Size(137, 20)
        ColorCmpPerMatchTextBox.TabIndex = 97
        Label231.AutoSize = True
        Label231.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label231.Location = New System.Drawing.Point(268, 29)
        Label231.Name = "Label231"
        Label231.Size = New System.Drawing.Size(13, 11)
        Label231.TabIndex = 96
        Label231.Text = "<"
        ColorCmpGetPerMatchLabel.AutoSize = True
        ColorCmpGetPerMatchLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ColorCmpGetPerMatchLabel.Location = New System.Drawing.Point(65, 29)
        ColorCmpGetPerMatchLabel.Name = "ColorCmpGetPerMatchLabel"
        ColorCmpGetPerMatchLabel.Size = New System.Drawing.Size(205, 11)
        ColorCmpGetPerMatchLabel.TabIndex = 95
        ColorCmpGetPerMatchLabel.Text = "Get Color_Compare_Result "
        Label233.AutoSize = True
        Label233.Location = New System.Drawing.Point(46, 26)
        Label233.Name = "Label233"
        Label233.Size = New System.Drawing.Size(19, 13)
        Label233.TabIndex = 94
        Label233.Text = ">>"
        ColorCmpPerMatchLinkLabel.AutoSize = True
        ColorCmpPerMatchLinkLabel.Location = New System.Drawing.Point(10, 26)
        ColorCmpPerMatchLinkLabel.Name = "ColorCmpPerMatchLinkLabel"
        ColorCmpPerMatchLinkLabel.Size = New System.Drawing.Size(30, 13)
        ColorCmpPerMatchLinkLabel.TabIndex = 93
        ColorCmpPerMatchLinkLabel.TabStop = True
        ColorCmpPerMatchLinkLabel.Text = "send"
        ToolsColorArea.Controls.Add(ColorAreaMaxAreaLabel)
        ToolsColorArea.Controls.Add(Label250)
        ToolsColorArea.Controls.Add(ColorAreaMaxAreaTextBox)
        ToolsColorArea.Controls.Add(Label251)
        ToolsColorArea.Controls.Add(ColorAreaGetMaxAreaLabel)
        ToolsColorArea.Controls.Add(Label253)
        ToolsColorArea.Controls.Add(ColorAreaMaxAreaLinkLabel)
        ToolsColorArea.Controls.Add(ColorAreaMinAreaLabel)
        ToolsColorArea.Controls.Add(Label245)
        ToolsColorArea.Controls.Add(ColorAreaMinAreaTextBox)
        ToolsColorArea.Controls.Add(Label246)
        ToolsColorArea.Controls.Add(ColorAreaGetMinAreaLabel)
        ToolsColorArea.Controls.Add(Label248)
        ToolsColorArea.Controls.Add(ColorAreaMinAreaLinkLabel)
        ToolsColorArea.Controls.Add(ColorAreaCountLabel)
        ToolsColorArea.Controls.Add(Label240)
        ToolsColorArea.Controls.Add(ColorAreaCountTextBox)
        ToolsColorArea.Controls.Add(Label241)
        ToolsColorArea.Controls.Add(ColorAreaGetCountLabel)
        ToolsColorArea.Controls.Add(Label243)
        ToolsColorArea.Controls.Add(ColorAreaCountLinkLabel)
        ToolsColorArea.Location = New System.Drawing.Point(4, 22)
        ToolsColorArea.Name = "ToolsColorArea"
        ToolsColorArea.Size = New System.Drawing.Size(710, 309)
        ToolsColorArea.TabIndex = 7
        ToolsColorArea.Text = "ColorArea"
        ToolsColorArea.UseVisualStyleBackColor = True
        ColorAreaMaxAreaLabel.AutoSize = True
        ColorAreaMaxAreaLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ColorAreaMaxAreaLabel.Location = New System.Drawing.Point(451, 81)
        ColorAreaMaxAreaLabel.Name = "ColorAreaMaxAreaLabel"
        ColorAreaMaxAreaLabel.Size = New System.Drawing.Size(69, 11)
        ColorAreaMaxAreaLabel.TabIndex = 113
        ColorAreaMaxAreaLabel.Text = "MaxArea "
        Label250.AutoSize = True
        Label250.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label250.Location = New System.Drawing.Point(432, 81)
        Label250.Name = "Label250"
        Label250.Size = New System.Drawing.Size(13, 11)
        Label250.TabIndex = 112
        Label250.Text = ">"
        ColorAreaMaxAreaTextBox.Location = New System.Drawing.Point(289, 77)
        ColorAreaMaxAreaTextBox.Name = "ColorAreaMaxAreaTextBox"
        ColorAreaMaxAreaTextBox.Size = New System.Drawing.Size(137, 20)
        ColorAreaMaxAreaTextBox.TabIndex = 111
        Label251.AutoSize = True
        Label251.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label251.Location = New System.Drawing.Point(270, 82)
        Label251.Name = "Label251"
        Label251.Size = New System.Drawing.Size(13, 11)
        Label251.TabIndex = 110
        Label251.Text = "<"
        ColorAreaGetMaxAreaLabel.AutoSize = True
        ColorAreaGetMaxAreaLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ColorAreaGetMaxAreaLabel.Location = New System.Drawing.Point(73, 82)
        ColorAreaGetMaxAreaLabel.Name = "ColorAreaGetMaxAreaLabel"
        ColorAreaGetMaxAreaLabel.Size = New System.Drawing.Size(181, 11)
        ColorAreaGetMaxAreaLabel.TabIndex = 109
        ColorAreaGetMaxAreaLabel.Text = "Get Color_Area_Result "
        Label253.AutoSize = True
        Label253.Location = New System.Drawing.Point(48, 79)
        Label253.Name = "Label253"
        Label253.Size = New System.Drawing.Size(19, 13)
        Label253.TabIndex = 108
        Label253.Text = ">>"
        ColorAreaMaxAreaLinkLabel.AutoSize = True
        ColorAreaMaxAreaLinkLabel.Location = New System.Drawing.Point(12, 79)
        ColorAreaMaxAreaLinkLabel.Name = "ColorAreaMaxAreaLinkLabel"
        ColorAreaMaxAreaLinkLabel.Size = New System.Drawing.Size(30, 13)
        ColorAreaMaxAreaLinkLabel.TabIndex = 107
        ColorAreaMaxAreaLinkLabel.TabStop = True
        ColorAreaMaxAreaLinkLabel.Text = "send"
        ColorAreaMinAreaLabel.AutoSize = True
        ColorAreaMinAreaLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ColorAreaMinAreaLabel.Location = New System.Drawing.Point(451, 50)
        ColorAreaMinAreaLabel.Name = "ColorAreaMinAreaLabel"
        ColorAreaMinAreaLabel.Size = New System.Drawing.Size(61, 11)
        ColorAreaMinAreaLabel.TabIndex = 106
        ColorAreaMinAreaLabel.Text = "MinArea"
        Label245.AutoSize = True
        Label245.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label245.Location = New System.Drawing.Point(432, 50)
        Label245.Name = "Label245"
        Label245.Size = New System.Drawing.Size(13, 11)
        Label245.TabIndex = 105
        Label245.Text = ">"
        ColorAreaMinAreaTextBox.Location = New System.Drawing.Point(289, 46)
        ColorAreaMinAreaTextBox.Name = "ColorAreaMinAreaTextBox"
        ColorAreaMinAreaTextBox.Size = New System.Drawing.Size(137, 20)
        ColorAreaMinAreaTextBox.TabIndex = 104
        Label246.AutoSize = True
        Label246.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label246.Location = New System.Drawing.Point(270, 51)
        Label246.Name = "Label246"
        Label246.Size = New System.Drawing.Size(13, 11)
        Label246.TabIndex = 103
        Label246.Text = "<"
        ColorAreaGetMinAreaLabel.AutoSize = True
        ColorAreaGetMinAreaLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ColorAreaGetMinAreaLabel.Location = New System.Drawing.Point(73, 51)
        ColorAreaGetMinAreaLabel.Name = "ColorAreaGetMinAreaLabel"
        ColorAreaGetMinAreaLabel.Size = New System.Drawing.Size(181, 11)
        ColorAreaGetMinAreaLabel.TabIndex = 102
        ColorAreaGetMinAreaLabel.Text = "Get Color_Area_Result "
        Label248.AutoSize = True
        Label248.Location = New System.Drawing.Point(48, 48)
        Label248.Name = "Label248"
        Label248.Size = New System.Drawing.Size(19, 13)
        Label248.TabIndex = 101
        Label248.Text = ">>"
        ColorAreaMinAreaLinkLabel.AutoSize = True
        ColorAreaMinAreaLinkLabel.Location = New System.Drawing.Point(12, 48)
        ColorAreaMinAreaLinkLabel.Name = "ColorAreaMinAreaLinkLabel"
        ColorAreaMinAreaLinkLabel.Size = New System.Drawing.Size(30, 13)
        ColorAreaMinAreaLinkLabel.TabIndex = 100
        ColorAreaMinAreaLinkLabel.TabStop = True
        ColorAreaMinAreaLinkLabel.Text = "send"
        ColorAreaCountLabel.AutoSize = True
        ColorAreaCountLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ColorAreaCountLabel.Location = New System.Drawing.Point(451, 21)
        ColorAreaCountLabel.Name = "ColorAreaCountLabel"
        ColorAreaCountLabel.Size = New System.Drawing.Size(45, 11)
        ColorAreaCountLabel.TabIndex = 99
        ColorAreaCountLabel.Text = "Count"
        Label240.AutoSize = True
        Label240.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label240.Location = New System.Drawing.Point(432, 21)
        Label240.Name = "Label240"
        Label240.Size = New System.Drawing.Size(13, 11)
        Label240.TabIndex = 98
        Label240.Text = ">"
        ColorAreaCountTextBox.Location = New System.Drawing.Point(289, 17)
        ColorAreaCountTextBox.Name = "ColorAreaCountTextBox"
        ColorAreaCountTextBox.Size = New System.Drawing.Size(137, 20)
        ColorAreaCountTextBox.TabIndex = 97
        Label241.AutoSize = True
        Label241.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label241.Location = New System.Drawing.Point(270, 22)
        Label241.Name = "Label241"
        Label241.Size = New System.Drawing.Size(13, 11)
        Label241.TabIndex = 96
        Label241.Text = "<"
        ColorAreaGetCountLabel.AutoSize = True
        ColorAreaGetCountLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ColorAreaGetCountLabel.Location = New System.Drawing.Point(73, 22)
        ColorAreaGetCountLabel.Name = "ColorAreaGetCountLabel"
        ColorAreaGetCountLabel.Size = New System.Drawing.Size(181, 11)
        ColorAreaGetCountLabel.TabIndex = 95
        ColorAreaGetCountLabel.Text = "Get Color_Area_Result "
        Label243.AutoSize = True
        Label243.Location = New System.Drawing.Point(48, 19)
        Label243.Name = "Label243"
        Label243.Size = New System.Drawing.Size(19, 13)
        Label243.TabIndex = 94
        Label243.Text = ">>"
        ColorAreaCountLinkLabel.AutoSize = True
        ColorAreaCountLinkLabel.Location = New System.Drawing.Point(12, 19)
        ColorAreaCountLinkLabel.Name = "ColorAreaCountLinkLabel"
        ColorAreaCountLinkLabel.Size = New System.Drawing.Size(30, 13)
        ColorAreaCountLinkLabel.TabIndex = 93
        ColorAreaCountLinkLabel.TabStop = True
        ColorAreaCountLinkLabel.Text = "send"
        CommandComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        CommandComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        CommandComboBox.FormattingEnabled = True
        CommandComboBox.Location = New System.Drawing.Point(12, 53)
        CommandComboBox.Name = "CommandComboBox"
        CommandComboBox.Size = New System.Drawing.Size(635, 21)
        CommandComboBox.TabIndex = 3
        CommandSendButton.Location = New System.Drawing.Point(668, 53)
        CommandSendButton.Name = "CommandSendButton"
        CommandSendButton.Size = New System.Drawing.Size(75, 23)
        CommandSendButton.TabIndex = 4
        CommandSendButton.Text = "Send"
        CommandSendButton.UseVisualStyleBackColor = True
        CommunicationLogTextBox.Location = New System.Drawing.Point(12, 95)
        CommunicationLogTextBox.Multiline = True
        CommunicationLogTextBox.Name = "CommunicationLogTextBox"
        CommunicationLogTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        CommunicationLogTextBox.Size = New System.Drawing.Size(731, 116)
        CommunicationLogTextBox.TabIndex = 5
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(15, 37)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(80, 13)
        Label4.TabIndex = 6
        Label4.Text = "Command Line:"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(15, 79)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(103, 13)
        Label6.TabIndex = 7
        Label6.Text = "Communication Log:"
        LinkClearCommunicationLog.AutoSize = True
        LinkClearCommunicationLog.Location = New System.Drawing.Point(618, 227)
        LinkClearCommunicationLog.Name = "LinkClearCommunicationLog"
        LinkClearCommunicationLog.Size = New System.Drawing.Size(87, 13)
        LinkClearCommunicationLog.TabIndex = 8
        LinkClearCommunicationLog.TabStop = True
        LinkClearCommunicationLog.Text = "Clear Log Entries"
        Label52.AutoSize = True
        Label52.Location = New System.Drawing.Point(15, 224)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(139, 13)
        Label52.TabIndex = 9
        Label52.Text = "Help && Command Examples:"
        PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox2.Location = New System.Drawing.Point(552, 12)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New System.Drawing.Size(116, 27)
        PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox2.TabIndex = 11
        PictureBox2.TabStop = False
        Label63.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Label63.AutoSize = True
        Label63.Location = New System.Drawing.Point(15, 629)
        Label63.Margin = New System.Windows.Forms.Padding(3, 0, 3, 15)
        Label63.Name = "Label63"
        Label63.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Label63.Size = New System.Drawing.Size(208, 18)
        Label63.TabIndex = 12
        Label63.Text = "Example Vision Corp. Copyright (2018)"
        ConnectEthernetButton.Location = New System.Drawing.Point(225, 12)
        ConnectEthernetButton.Name = "ConnectEthernetButton"
        ConnectEthernetButton.Size = New System.Drawing.Size(112, 23)
        ConnectEthernetButton.TabIndex = 13
        ConnectEthernetButton.Text = "Connect (Ethernet)"
        ConnectEthernetButton.UseVisualStyleBackColor = True
        StatusLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        StatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        StatusLabel.Location = New System.Drawing.Point(632, 624)
        StatusLabel.Margin = New System.Windows.Forms.Padding(3, 0, 3, 15)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(102, 18)
        StatusLabel.TabIndex = 14
        StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(756, 645)
        Me.Controls.Add(StatusLabel)
        Me.Controls.Add(ConnectEthernetButton)
        Me.Controls.Add(Label63)
        Me.Controls.Add(PictureBox2)
        Me.Controls.Add(Label52)
        Me.Controls.Add(LinkClearCommunicationLog)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Label4)
        Me.Controls.Add(CommunicationLogTextBox)
        Me.Controls.Add(CommandSendButton)
        Me.Controls.Add(CommandComboBox)
        Me.Controls.Add(CommandTabControl)
        Me.Controls.Add(DisconnectButton)
        Me.Controls.Add(ConnectSerialButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.Text = "iVu Command Channel - Sample Application (v1.4)"
        Me.CommandTabControl.ResumeLayout(False)
        Me.CommandHelpTab.ResumeLayout(False)
        Me.CommandInfoTab.ResumeLayout(False)
        Me.CommandInfoTab.PerformLayout()
        Me.CommandHistoryTab.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabHistoryMisc.ResumeLayout(False)
        Me.TabHistoryMisc.PerformLayout()
        Me.TabHistoryBarcode.ResumeLayout(False)
        Me.TabHistoryBarcode.PerformLayout()
        Me.TabHistoryArea.ResumeLayout(False)
        Me.TabHistoryArea.PerformLayout()
        Me.TabHistoryBlemish.ResumeLayout(False)
        Me.TabHistoryBlemish.PerformLayout()
        Me.TabHistoryMatch.ResumeLayout(False)
        Me.TabHistoryMatch.PerformLayout()
        Me.TabHistorySort.ResumeLayout(False)
        Me.TabHistorySort.PerformLayout()
        Me.TabHistoryAvgColor.ResumeLayout(False)
        Me.TabHistoryAvgColor.PerformLayout()
        Me.TabHistoryColorCmp.ResumeLayout(False)
        Me.TabHistoryColorCmp.PerformLayout()
        Me.TabHistoryColorArea.ResumeLayout(False)
        Me.TabHistoryColorArea.PerformLayout()
        Me.CommandStatusTab.ResumeLayout(False)
        Me.CommandStatusTab.PerformLayout()
        Me.CommandSystemTab.ResumeLayout(False)
        Me.CommandSystemTab.PerformLayout()
        Me.CommandImagerTab.ResumeLayout(False)
        Me.CommandImagerTab.PerformLayout()
        CType(Me.ImagerExposureNumericBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagerGainNumericBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CommandTriggerTab.ResumeLayout(False)
        Me.CommandTriggerTab.PerformLayout()
        Me.CommandProductChangeTab.ResumeLayout(False)
        Me.CommandProductChangeTab.PerformLayout()
        Me.CommandTeachTab.ResumeLayout(False)
        Me.CommandTeachTab.PerformLayout()
        Me.CommandInspectionTab.ResumeLayout(False)
        Me.CommandInspectionTab.PerformLayout()
        Me.CommandToolsTab.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.ToolsBarcodeTab.ResumeLayout(False)
        Me.ToolsBarcodeTab.PerformLayout()
        Me.ToolsAreaTab.ResumeLayout(False)
        Me.ToolsAreaTab.PerformLayout()
        Me.ToolsBlemishTab.ResumeLayout(False)
        Me.ToolsBlemishTab.PerformLayout()
        Me.ToolsMatchTab.ResumeLayout(False)
        Me.ToolsMatchTab.PerformLayout()
        Me.ToolsSortTab.ResumeLayout(False)
        Me.ToolsSortTab.PerformLayout()
        Me.ToolsAvgColor.ResumeLayout(False)
        Me.ToolsAvgColor.PerformLayout()
        Me.ToolsColorComp.ResumeLayout(False)
        Me.ToolsColorComp.PerformLayout()
        Me.ToolsColorArea.ResumeLayout(False)
        Me.ToolsColorArea.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
