Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.HisAvgClrMaxRedAvgLinkLabel.TabStop = True
        Me.HisAvgClrMaxRedAvgLinkLabel.Text = "send"
        '
        'HisAvgClrMinRedAvgLabel
        '
        Me.HisAvgClrMinRedAvgLabel.AutoSize = True
        Me.HisAvgClrMinRedAvgLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HisAvgClrMinRedAvgLabel.Location = New System.Drawing.Point(452, 15)
        Me.HisAvgClrMinRedAvgLabel.Name = "HisAvgClrMinRedAvgLabel"
        Me.HisAvgClrMinRedAvgLabel.Size = New System.Drawing.Size(109, 11)
        Me.HisAvgClrMinRedAvgLabel.TabIndex = 99
        Me.HisAvgClrMinRedAvgLabel.Text = "MinRedAverage"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(433, 15)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(13, 11)
        Me.Label173.TabIndex = 98
        Me.Label173.Text = ">"
        '
        'HisAvgClrMinRedAvgTextBox
        '
        Me.HisAvgClrMinRedAvgTextBox.Location = New System.Drawing.Point(290, 11)
        Me.HisAvgClrMinRedAvgTextBox.Name = "HisAvgClrMinRedAvgTextBox"
        Me.HisAvgClrMinRedAvgTextBox.Size = New System.Drawing.Size(137, 20)
        Me.HisAvgClrMinRedAvgTextBox.TabIndex = 97
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(271, 15)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(13, 11)
        Me.Label174.TabIndex = 96
        Me.Label174.Text = "<"
        '
        'HisAvgClrGetMinRedAvgLabel
        '
        Me.HisAvgClrGetMinRedAvgLabel.AutoSize = True
        Me.HisAvgClrGetMinRedAvgLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HisAvgClrGetMinRedAvgLabel.Location = New System.Drawing.Point(68, 15)
        Me.HisAvgClrGetMinRedAvgLabel.Name = "HisAvgClrGetMinRedAvgLabel"
        Me.HisAvgClrGetMinRedAvgLabel.Size = New System.Drawing.Size(205, 11)
        Me.HisAvgClrGetMinRedAvgLabel.TabIndex = 95
        Me.HisAvgClrGetMinRedAvgLabel.Text = "Get Average_Color_History"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(49, 13)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(19, 13)
        Me.Label179.TabIndex = 94
        Me.Label179.Text = ">>"
        '
        'HisAvgClrMinRedAvgLinkLabel
        '
        Me.HisAvgClrMinRedAvgLinkLabel.AutoSize = True
        Me.HisAvgClrMinRedAvgLinkLabel.Location = New System.Drawing.Point(13, 13)
        Me.HisAvgClrMinRedAvgLinkLabel.Name = "HisAvgClrMinRedAvgLinkLabel"
        Me.HisAvgClrMinRedAvgLinkLabel.Size = New System.Drawing.Size(30, 13)
        Me.HisAvgClrMinRedAvgLinkLabel.TabIndex = 93
        Me.HisAvgClrMinRedAvgLinkLabel.TabStop = True
        Me.HisAvgClrMinRedAvgLinkLabel.Text = "send"
        '
        'TabHistoryColorCmp
        '
        Me.TabHistoryColorCmp.Controls.Add(Me.HistColCmpMaxIntensityLabel)
        Me.TabHistoryColorCmp.Controls.Add(Me.Label260)
        Me.TabHistoryColorCmp.Controls.Add(Me.HistColCmpMaxIntensityTextBox)
        Me.TabHistoryColorCmp.Controls.Add(Me.Label263)
        Me.TabHistoryColorCmp.Controls.Add(Me.HistColCmpGetMaxIntensityLabel)
        Me.TabHistoryColorCmp.Controls.Add(Me.Label268)
        Me.TabHistoryColorCmp.Controls.Add(Me.HistColCmpMaxIntensityLinkLabel)
        Me.TabHistoryColorCmp.Controls.Add(Me.HistColCmpMinIntensityLabel)
        Me.TabHistoryColorCmp.Controls.Add(Me.Label239)
        Me.TabHistoryColorCmp.Controls.Add(Me.HistColCmpMinIntensityTextBox)
        Me.TabHistoryColorCmp.Controls.Add(Me.Label244)
        Me.TabHistoryColorCmp.Controls.Add(Me.HistColCmpGetMinIntensityLabel)
        Me.TabHistoryColorCmp.Controls.Add(Me.Label255)
        Me.TabHistoryColorCmp.Controls.Add(Me.HistColCmpMinIntensityLinkLabel)
        Me.TabHistoryColorCmp.Controls.Add(Me.HistColCmpMaxPercentLabel)
        Me.TabHistoryColorCmp.Controls.Add(Me.Label207)
        Me.TabHistoryColorCmp.Controls.Add(Me.HistColCmpMaxPercentTextBox)
        Me.TabHistoryColorCmp.Controls.Add(Me.Label214)
        Me.TabHistoryColorCmp.Controls.Add(Me.HistColCmpGetMaxPercentLabel)
        Me.TabHistoryColorCmp.Controls.Add(Me.Label227)
        Me.TabHistoryColorCmp.Controls.Add(Me.HistColCmpMaxPercentLinkLabel)
        Me.TabHistoryColorCmp.Controls.Add(Me.HistColCmpMinPercentLabel)
        Me.TabHistoryColorCmp.Controls.Add(Me.Label177)
        Me.TabHistoryColorCmp.Controls.Add(Me.HistColCmpMinPercentTextBox)
        Me.TabHistoryColorCmp.Controls.Add(Me.Label182)
        Me.TabHistoryColorCmp.Controls.Add(Me.HistColCmpGetMinPercentLabel)
        Me.TabHistoryColorCmp.Controls.Add(Me.Label194)
        Me.TabHistoryColorCmp.Controls.Add(Me.HistColCmpMinPercentLinkLabel)
        Me.TabHistoryColorCmp.Location = New System.Drawing.Point(4, 22)
        Me.TabHistoryColorCmp.Name = "TabHistoryColorCmp"
        Me.TabHistoryColorCmp.Size = New System.Drawing.Size(710, 307)
        Me.TabHistoryColorCmp.TabIndex = 7
        Me.TabHistoryColorCmp.Text = "Color Compare"
        Me.TabHistoryColorCmp.UseVisualStyleBackColor = True
        '
        'HistColCmpMaxIntensityLabel
        '
        Me.HistColCmpMaxIntensityLabel.AutoSize = True
        Me.HistColCmpMaxIntensityLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistColCmpMaxIntensityLabel.Location = New System.Drawing.Point(448, 114)
        Me.HistColCmpMaxIntensityLabel.Name = "HistColCmpMaxIntensityLabel"
        Me.HistColCmpMaxIntensityLabel.Size = New System.Drawing.Size(181, 11)
        Me.HistColCmpMaxIntensityLabel.TabIndex = 127
        Me.HistColCmpMaxIntensityLabel.Text = "MaxIntensityDifference"
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.Location = New System.Drawing.Point(429, 114)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(13, 11)
        Me.Label260.TabIndex = 126
        Me.Label260.Text = ">"
        '
        'HistColCmpMaxIntensityTextBox
        '
        Me.HistColCmpMaxIntensityTextBox.Location = New System.Drawing.Point(286, 110)
        Me.HistColCmpMaxIntensityTextBox.Name = "HistColCmpMaxIntensityTextBox"
        Me.HistColCmpMaxIntensityTextBox.Size = New System.Drawing.Size(137, 20)
        Me.HistColCmpMaxIntensityTextBox.TabIndex = 125
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.Location = New System.Drawing.Point(267, 114)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(13, 11)
        Me.Label263.TabIndex = 124
        Me.Label263.Text = "<"
        '
        'HistColCmpGetMaxIntensityLabel
        '
        Me.HistColCmpGetMaxIntensityLabel.AutoSize = True
        Me.HistColCmpGetMaxIntensityLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistColCmpGetMaxIntensityLabel.Location = New System.Drawing.Point(64, 114)
        Me.HistColCmpGetMaxIntensityLabel.Name = "HistColCmpGetMaxIntensityLabel"
        Me.HistColCmpGetMaxIntensityLabel.Size = New System.Drawing.Size(205, 11)
        Me.HistColCmpGetMaxIntensityLabel.TabIndex = 123
        Me.HistColCmpGetMaxIntensityLabel.Text = "Get Color_Compare_History"
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.Location = New System.Drawing.Point(45, 112)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(19, 13)
        Me.Label268.TabIndex = 122
        Me.Label268.Text = ">>"
        '
        'HistColCmpMaxIntensityLinkLabel
        '
        Me.HistColCmpMaxIntensityLinkLabel.AutoSize = True
        Me.HistColCmpMaxIntensityLinkLabel.Location = New System.Drawing.Point(9, 112)
        Me.HistColCmpMaxIntensityLinkLabel.Name = "HistColCmpMaxIntensityLinkLabel"
        Me.HistColCmpMaxIntensityLinkLabel.Size = New System.Drawing.Size(30, 13)
        Me.HistColCmpMaxIntensityLinkLabel.TabIndex = 121
        Me.HistColCmpMaxIntensityLinkLabel.TabStop = True
        Me.HistColCmpMaxIntensityLinkLabel.Text = "send"
        '
        'HistColCmpMinIntensityLabel
        '
        Me.HistColCmpMinIntensityLabel.AutoSize = True
        Me.HistColCmpMinIntensityLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistColCmpMinIntensityLabel.Location = New System.Drawing.Point(448, 84)
        Me.HistColCmpMinIntensityLabel.Name = "HistColCmpMinIntensityLabel"
        Me.HistColCmpMinIntensityLabel.Size = New System.Drawing.Size(181, 11)
        Me.HistColCmpMinIntensityLabel.TabIndex = 120
        Me.HistColCmpMinIntensityLabel.Text = "MinIntensityDifference"
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(429, 84)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(13, 11)
        Me.Label239.TabIndex = 119
        Me.Label239.Text = ">"
        '
        'HistColCmpMinIntensityTextBox
        '
        Me.HistColCmpMinIntensityTextBox.Location = New System.Drawing.Point(286, 80)
        Me.HistColCmpMinIntensityTextBox.Name = "HistColCmpMinIntensityTextBox"
        Me.HistColCmpMinIntensityTextBox.Size = New System.Drawing.Size(137, 20)
        Me.HistColCmpMinIntensityTextBox.TabIndex = 118
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.Location = New System.Drawing.Point(267, 84)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(13, 11)
        Me.Label244.TabIndex = 117
        Me.Label244.Text = "<"
        '
        'HistColCmpGetMinIntensityLabel
        '
        Me.HistColCmpGetMinIntensityLabel.AutoSize = True
        Me.HistColCmpGetMinIntensityLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistColCmpGetMinIntensityLabel.Location = New System.Drawing.Point(64, 84)
        Me.HistColCmpGetMinIntensityLabel.Name = "HistColCmpGetMinIntensityLabel"
        Me.HistColCmpGetMinIntensityLabel.Size = New System.Drawing.Size(205, 11)
        Me.HistColCmpGetMinIntensityLabel.TabIndex = 116
        Me.HistColCmpGetMinIntensityLabel.Text = "Get Color_Compare_History"
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Location = New System.Drawing.Point(45, 82)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(19, 13)
        Me.Label255.TabIndex = 115
        Me.Label255.Text = ">>"
        '
        'HistColCmpMinIntensityLinkLabel
        '
        Me.HistColCmpMinIntensityLinkLabel.AutoSize = True
        Me.HistColCmpMinIntensityLinkLabel.Location = New System.Drawing.Point(9, 82)
        Me.HistColCmpMinIntensityLinkLabel.Name = "HistColCmpMinIntensityLinkLabel"
        Me.HistColCmpMinIntensityLinkLabel.Size = New System.Drawing.Size(30, 13)
        Me.HistColCmpMinIntensityLinkLabel.TabIndex = 114
        Me.HistColCmpMinIntensityLinkLabel.TabStop = True
        Me.HistColCmpMinIntensityLinkLabel.Text = "send"
        '
        'HistColCmpMaxPercentLabel
        '
        Me.HistColCmpMaxPercentLabel.AutoSize = True
        Me.HistColCmpMaxPercentLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistColCmpMaxPercentLabel.Location = New System.Drawing.Point(448, 53)
        Me.HistColCmpMaxPercentLabel.Name = "HistColCmpMaxPercentLabel"
        Me.HistColCmpMaxPercentLabel.Size = New System.Drawing.Size(149, 11)
        Me.HistColCmpMaxPercentLabel.TabIndex = 113
        Me.HistColCmpMaxPercentLabel.Text = "MaxColorDifference"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(429, 53)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(13, 11)
        Me.Label207.TabIndex = 112
        Me.Label207.Text = ">"
        '
        'HistColCmpMaxPercentTextBox
        '
        Me.HistColCmpMaxPercentTextBox.Location = New System.Drawing.Point(286, 49)
        Me.HistColCmpMaxPercentTextBox.Name = "HistColCmpMaxPercentTextBox"
        Me.HistColCmpMaxPercentTextBox.Size = New System.Drawing.Size(137, 20)
        Me.HistColCmpMaxPercentTextBox.TabIndex = 111
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(267, 53)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(13, 11)
        Me.Label214.TabIndex = 110
        Me.Label214.Text = "<"
        '
        'HistColCmpGetMaxPercentLabel
        '
        Me.HistColCmpGetMaxPercentLabel.AutoSize = True
        Me.HistColCmpGetMaxPercentLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistColCmpGetMaxPercentLabel.Location = New System.Drawing.Point(64, 53)
        Me.HistColCmpGetMaxPercentLabel.Name = "HistColCmpGetMaxPercentLabel"
        Me.HistColCmpGetMaxPercentLabel.Size = New System.Drawing.Size(205, 11)
        Me.HistColCmpGetMaxPercentLabel.TabIndex = 109
        Me.HistColCmpGetMaxPercentLabel.Text = "Get Color_Compare_History"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Location = New System.Drawing.Point(45, 51)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(19, 13)
        Me.Label227.TabIndex = 108
        Me.Label227.Text = ">>"
        '
        'HistColCmpMaxPercentLinkLabel
        '
        Me.HistColCmpMaxPercentLinkLabel.AutoSize = True
        Me.HistColCmpMaxPercentLinkLabel.Location = New System.Drawing.Point(9, 51)
        Me.HistColCmpMaxPercentLinkLabel.Name = "HistColCmpMaxPercentLinkLabel"
        Me.HistColCmpMaxPercentLinkLabel.Size = New System.Drawing.Size(30, 13)
        Me.HistColCmpMaxPercentLinkLabel.TabIndex = 107
        Me.HistColCmpMaxPercentLinkLabel.TabStop = True
        Me.HistColCmpMaxPercentLinkLabel.Text = "send"
        '
        'HistColCmpMinPercentLabel
        '
        Me.HistColCmpMinPercentLabel.AutoSize = True
        Me.HistColCmpMinPercentLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistColCmpMinPercentLabel.Location = New System.Drawing.Point(448, 21)
        Me.HistColCmpMinPercentLabel.Name = "HistColCmpMinPercentLabel"
        Me.HistColCmpMinPercentLabel.Size = New System.Drawing.Size(149, 11)
        Me.HistColCmpMinPercentLabel.TabIndex = 106
        Me.HistColCmpMinPercentLabel.Text = "MinColorDifference"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(429, 21)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(13, 11)
        Me.Label177.TabIndex = 105
        Me.Label177.Text = ">"
        '
        'HistColCmpMinPercentTextBox
        '
        Me.HistColCmpMinPercentTextBox.Location = New System.Drawing.Point(286, 17)
        Me.HistColCmpMinPercentTextBox.Name = "HistColCmpMinPercentTextBox"
        Me.HistColCmpMinPercentTextBox.Size = New System.Drawing.Size(137, 20)
        Me.HistColCmpMinPercentTextBox.TabIndex = 104
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(267, 21)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(13, 11)
        Me.Label182.TabIndex = 103
        Me.Label182.Text = "<"
        '
        'HistColCmpGetMinPercentLabel
        '
        Me.HistColCmpGetMinPercentLabel.AutoSize = True
        Me.HistColCmpGetMinPercentLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistColCmpGetMinPercentLabel.Location = New System.Drawing.Point(64, 21)
        Me.HistColCmpGetMinPercentLabel.Name = "HistColCmpGetMinPercentLabel"
        Me.HistColCmpGetMinPercentLabel.Size = New System.Drawing.Size(205, 11)
        Me.HistColCmpGetMinPercentLabel.TabIndex = 102
        Me.HistColCmpGetMinPercentLabel.Text = "Get Color_Compare_History"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Location = New System.Drawing.Point(45, 19)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(19, 13)
        Me.Label194.TabIndex = 101
        Me.Label194.Text = ">>"
        '
        'HistColCmpMinPercentLinkLabel
        '
        Me.HistColCmpMinPercentLinkLabel.AutoSize = True
        Me.HistColCmpMinPercentLinkLabel.Location = New System.Drawing.Point(9, 19)
        Me.HistColCmpMinPercentLinkLabel.Name = "HistColCmpMinPercentLinkLabel"
        Me.HistColCmpMinPercentLinkLabel.Size = New System.Drawing.Size(30, 13)
        Me.HistColCmpMinPercentLinkLabel.TabIndex = 100
        Me.HistColCmpMinPercentLinkLabel.TabStop = True
        Me.HistColCmpMinPercentLinkLabel.Text = "send"
        '
        'TabHistoryColorArea
        '
        Me.TabHistoryColorArea.Controls.Add(Me.HistColAreaMaxAreaLabel)
        Me.TabHistoryColorArea.Controls.Add(Me.Label290)
        Me.TabHistoryColorArea.Controls.Add(Me.HistColAreaMaxAreaTextBox)
        Me.TabHistoryColorArea.Controls.Add(Me.Label293)
        Me.TabHistoryColorArea.Controls.Add(Me.HistColAreaGetMaxAreaLabel)
        Me.TabHistoryColorArea.Controls.Add(Me.Label298)
        Me.TabHistoryColorArea.Controls.Add(Me.HistColAreaMaxAreaLinkLabel)
        Me.TabHistoryColorArea.Controls.Add(Me.HistColAreaMinAreaLabel)
        Me.TabHistoryColorArea.Controls.Add(Me.Label278)
        Me.TabHistoryColorArea.Controls.Add(Me.HistColAreaMinAreaTextBox)
        Me.TabHistoryColorArea.Controls.Add(Me.Label280)
        Me.TabHistoryColorArea.Controls.Add(Me.HistColAreaGetMinAreaLabel)
        Me.TabHistoryColorArea.Controls.Add(Me.Label285)
        Me.TabHistoryColorArea.Controls.Add(Me.HistColAreaMinAreaLinkLabel)
        Me.TabHistoryColorArea.Controls.Add(Me.HistColAreaMaxCountLabel)
        Me.TabHistoryColorArea.Controls.Add(Me.Label258)
        Me.TabHistoryColorArea.Controls.Add(Me.HistColAreaMaxCountTextBox)
        Me.TabHistoryColorArea.Controls.Add(Me.Label265)
        Me.TabHistoryColorArea.Controls.Add(Me.HistColAreaGetMaxCountLabel)
        Me.TabHistoryColorArea.Controls.Add(Me.Label273)
        Me.TabHistoryColorArea.Controls.Add(Me.HistColAreaMaxCountLinkLabel)
        Me.TabHistoryColorArea.Controls.Add(Me.HistColAreaMinCountLabel)
        Me.TabHistoryColorArea.Controls.Add(Me.Label189)
        Me.TabHistoryColorArea.Controls.Add(Me.HistColAreaMinCountTextBox)
        Me.TabHistoryColorArea.Controls.Add(Me.Label202)
        Me.TabHistoryColorArea.Controls.Add(Me.HistColAreaGetMinCountLabel)
        Me.TabHistoryColorArea.Controls.Add(Me.Label232)
        Me.TabHistoryColorArea.Controls.Add(Me.HistColAreaMinCountLinkLabel)
        Me.TabHistoryColorArea.Location = New System.Drawing.Point(4, 22)
        Me.TabHistoryColorArea.Name = "TabHistoryColorArea"
        Me.TabHistoryColorArea.Size = New System.Drawing.Size(710, 307)
        Me.TabHistoryColorArea.TabIndex = 8
        Me.TabHistoryColorArea.Text = "Color Area"
        Me.TabHistoryColorArea.UseVisualStyleBackColor = True
        '
        'HistColAreaMaxAreaLabel
        '
        Me.HistColAreaMaxAreaLabel.AutoSize = True
        Me.HistColAreaMaxAreaLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistColAreaMaxAreaLabel.Location = New System.Drawing.Point(459, 113)
        Me.HistColAreaMaxAreaLabel.Name = "HistColAreaMaxAreaLabel"
        Me.HistColAreaMaxAreaLabel.Size = New System.Drawing.Size(61, 11)
        Me.HistColAreaMaxAreaLabel.TabIndex = 134
        Me.HistColAreaMaxAreaLabel.Text = "MaxArea"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.Location = New System.Drawing.Point(440, 113)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(13, 11)
        Me.Label290.TabIndex = 133
        Me.Label290.Text = ">"
        '
        'HistColAreaMaxAreaTextBox
        '
        Me.HistColAreaMaxAreaTextBox.Location = New System.Drawing.Point(297, 109)
        Me.HistColAreaMaxAreaTextBox.Name = "HistColAreaMaxAreaTextBox"
        Me.HistColAreaMaxAreaTextBox.Size = New System.Drawing.Size(137, 20)
        Me.HistColAreaMaxAreaTextBox.TabIndex = 132
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.Location = New System.Drawing.Point(278, 113)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(13, 11)
        Me.Label293.TabIndex = 131
        Me.Label293.Text = "<"
        '
        'HistColAreaGetMaxAreaLabel
        '
        Me.HistColAreaGetMaxAreaLabel.AutoSize = True
        Me.HistColAreaGetMaxAreaLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistColAreaGetMaxAreaLabel.Location = New System.Drawing.Point(75, 113)
        Me.HistColAreaGetMaxAreaLabel.Name = "HistColAreaGetMaxAreaLabel"
        Me.HistColAreaGetMaxAreaLabel.Size = New System.Drawing.Size(181, 11)
        Me.HistColAreaGetMaxAreaLabel.TabIndex = 130
        Me.HistColAreaGetMaxAreaLabel.Text = "Get Color_Area_History"
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Location = New System.Drawing.Point(56, 111)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(19, 13)
        Me.Label298.TabIndex = 129
        Me.Label298.Text = ">>"
        '
        'HistColAreaMaxAreaLinkLabel
        '
        Me.HistColAreaMaxAreaLinkLabel.AutoSize = True
        Me.HistColAreaMaxAreaLinkLabel.Location = New System.Drawing.Point(20, 111)
        Me.HistColAreaMaxAreaLinkLabel.Name = "HistColAreaMaxAreaLinkLabel"
        Me.HistColAreaMaxAreaLinkLabel.Size = New System.Drawing.Size(30, 13)
        Me.HistColAreaMaxAreaLinkLabel.TabIndex = 128
        Me.HistColAreaMaxAreaLinkLabel.TabStop = True
        Me.HistColAreaMaxAreaLinkLabel.Text = "send"
        '
        'HistColAreaMinAreaLabel
        '
        Me.HistColAreaMinAreaLabel.AutoSize = True
        Me.HistColAreaMinAreaLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistColAreaMinAreaLabel.Location = New System.Drawing.Point(459, 81)
        Me.HistColAreaMinAreaLabel.Name = "HistColAreaMinAreaLabel"
        Me.HistColAreaMinAreaLabel.Size = New System.Drawing.Size(61, 11)
        Me.HistColAreaMinAreaLabel.TabIndex = 127
        Me.HistColAreaMinAreaLabel.Text = "MinArea"
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.Location = New System.Drawing.Point(440, 81)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(13, 11)
        Me.Label278.TabIndex = 126
        Me.Label278.Text = ">"
        '
        'HistColAreaMinAreaTextBox
        '
        Me.HistColAreaMinAreaTextBox.Location = New System.Drawing.Point(297, 77)
        Me.HistColAreaMinAreaTextBox.Name = "HistColAreaMinAreaTextBox"
        Me.HistColAreaMinAreaTextBox.Size = New System.Drawing.Size(137, 20)
        Me.HistColAreaMinAreaTextBox.TabIndex = 125
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.Location = New System.Drawing.Point(278, 81)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(13, 11)
        Me.Label280.TabIndex = 124
        Me.Label280.Text = "<"
        '
        'HistColAreaGetMinAreaLabel
        '
        Me.HistColAreaGetMinAreaLabel.AutoSize = True
        Me.HistColAreaGetMinAreaLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistColAreaGetMinAreaLabel.Location = New System.Drawing.Point(75, 81)
        Me.HistColAreaGetMinAreaLabel.Name = "HistColAreaGetMinAreaLabel"
        Me.HistColAreaGetMinAreaLabel.Size = New System.Drawing.Size(181, 11)
        Me.HistColAreaGetMinAreaLabel.TabIndex = 123
        Me.HistColAreaGetMinAreaLabel.Text = "Get Color_Area_History"
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Location = New System.Drawing.Point(56, 79)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(19, 13)
        Me.Label285.TabIndex = 122
        Me.Label285.Text = ">>"
        '
        'HistColAreaMinAreaLinkLabel
        '
        Me.HistColAreaMinAreaLinkLabel.AutoSize = True
        Me.HistColAreaMinAreaLinkLabel.Location = New System.Drawing.Point(20, 79)
        Me.HistColAreaMinAreaLinkLabel.Name = "HistColAreaMinAreaLinkLabel"
        Me.HistColAreaMinAreaLinkLabel.Size = New System.Drawing.Size(30, 13)
        Me.HistColAreaMinAreaLinkLabel.TabIndex = 121
        Me.HistColAreaMinAreaLinkLabel.TabStop = True
        Me.HistColAreaMinAreaLinkLabel.Text = "send"
        '
        'HistColAreaMaxCountLabel
        '
        Me.HistColAreaMaxCountLabel.AutoSize = True
        Me.HistColAreaMaxCountLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistColAreaMaxCountLabel.Location = New System.Drawing.Point(459, 52)
        Me.HistColAreaMaxCountLabel.Name = "HistColAreaMaxCountLabel"
        Me.HistColAreaMaxCountLabel.Size = New System.Drawing.Size(69, 11)
        Me.HistColAreaMaxCountLabel.TabIndex = 120
        Me.HistColAreaMaxCountLabel.Text = "MaxCount"
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.Location = New System.Drawing.Point(440, 52)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(13, 11)
        Me.Label258.TabIndex = 119
        Me.Label258.Text = ">"
        '
        'HistColAreaMaxCountTextBox
        '
        Me.HistColAreaMaxCountTextBox.Location = New System.Drawing.Point(297, 48)
        Me.HistColAreaMaxCountTextBox.Name = "HistColAreaMaxCountTextBox"
        Me.HistColAreaMaxCountTextBox.Size = New System.Drawing.Size(137, 20)
        Me.HistColAreaMaxCountTextBox.TabIndex = 118
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.Location = New System.Drawing.Point(278, 52)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(13, 11)
        Me.Label265.TabIndex = 117
        Me.Label265.Text = "<"
        '
        'HistColAreaGetMaxCountLabel
        '
        Me.HistColAreaGetMaxCountLabel.AutoSize = True
        Me.HistColAreaGetMaxCountLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistColAreaGetMaxCountLabel.Location = New System.Drawing.Point(75, 52)
        Me.HistColAreaGetMaxCountLabel.Name = "HistColAreaGetMaxCountLabel"
        Me.HistColAreaGetMaxCountLabel.Size = New System.Drawing.Size(181, 11)
        Me.HistColAreaGetMaxCountLabel.TabIndex = 116
        Me.HistColAreaGetMaxCountLabel.Text = "Get Color_Area_History"
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.Location = New System.Drawing.Point(56, 50)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(19, 13)
        Me.Label273.TabIndex = 115
        Me.Label273.Text = ">>"
        '
        'HistColAreaMaxCountLinkLabel
        '
        Me.HistColAreaMaxCountLinkLabel.AutoSize = True
        Me.HistColAreaMaxCountLinkLabel.Location = New System.Drawing.Point(20, 50)
        Me.HistColAreaMaxCountLinkLabel.Name = "HistColAreaMaxCountLinkLabel"
        Me.HistColAreaMaxCountLinkLabel.Size = New System.Drawing.Size(30, 13)
        Me.HistColAreaMaxCountLinkLabel.TabIndex = 114
        Me.HistColAreaMaxCountLinkLabel.TabStop = True
        Me.HistColAreaMaxCountLinkLabel.Text = "send"
        '
        'HistColAreaMinCountLabel
        '
        Me.HistColAreaMinCountLabel.AutoSize = True
        Me.HistColAreaMinCountLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistColAreaMinCountLabel.Location = New System.Drawing.Point(459, 20)
        Me.HistColAreaMinCountLabel.Name = "HistColAreaMinCountLabel"
        Me.HistColAreaMinCountLabel.Size = New System.Drawing.Size(69, 11)
        Me.HistColAreaMinCountLabel.TabIndex = 113
        Me.HistColAreaMinCountLabel.Text = "MinCount"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(440, 20)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(13, 11)
        Me.Label189.TabIndex = 112
        Me.Label189.Text = ">"
        '
        'HistColAreaMinCountTextBox
        '
        Me.HistColAreaMinCountTextBox.Location = New System.Drawing.Point(297, 16)
        Me.HistColAreaMinCountTextBox.Name = "HistColAreaMinCountTextBox"
        Me.HistColAreaMinCountTextBox.Size = New System.Drawing.Size(137, 20)
        Me.HistColAreaMinCountTextBox.TabIndex = 111
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(278, 20)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(13, 11)
        Me.Label202.TabIndex = 110
        Me.Label202.Text = "<"
        '
        'HistColAreaGetMinCountLabel
        '
        Me.HistColAreaGetMinCountLabel.AutoSize = True
        Me.HistColAreaGetMinCountLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistColAreaGetMinCountLabel.Location = New System.Drawing.Point(75, 20)
        Me.HistColAreaGetMinCountLabel.Name = "HistColAreaGetMinCountLabel"
        Me.HistColAreaGetMinCountLabel.Size = New System.Drawing.Size(181, 11)
        Me.HistColAreaGetMinCountLabel.TabIndex = 109
        Me.HistColAreaGetMinCountLabel.Text = "Get Color_Area_History"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Location = New System.Drawing.Point(56, 18)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(19, 13)
        Me.Label232.TabIndex = 108
        Me.Label232.Text = ">>"
        '
        'HistColAreaMinCountLinkLabel
        '
        Me.HistColAreaMinCountLinkLabel.AutoSize = True
        Me.HistColAreaMinCountLinkLabel.Location = New System.Drawing.Point(20, 18)
        Me.HistColAreaMinCountLinkLabel.Name = "HistColAreaMinCountLinkLabel"
        Me.HistColAreaMinCountLinkLabel.Size = New System.Drawing.Size(30, 13)
        Me.HistColAreaMinCountLinkLabel.TabIndex = 107
        Me.HistColAreaMinCountLinkLabel.TabStop = True
        Me.HistColAreaMinCountLinkLabel.Text = "send"
        '
        'CommandStatusTab
        '
        Me.CommandStatusTab.Controls.Add(Me.Label18)
        Me.CommandStatusTab.Controls.Add(Me.LabelDoStatusClearSystemError)
        Me.CommandStatusTab.Controls.Add(Me.LinkDoStatusClearSystemError)
        Me.CommandStatusTab.Controls.Add(Me.Label21)
        Me.CommandStatusTab.Controls.Add(Me.LabelGetStatusSystemError)
        Me.CommandStatusTab.Controls.Add(Me.LinkGetStatusSystemError)
        Me.CommandStatusTab.Controls.Add(Me.Label23)
        Me.CommandStatusTab.Controls.Add(Me.LabelGetStatusReady)
        Me.CommandStatusTab.Controls.Add(Me.LinkGetStatusReady)
        Me.CommandStatusTab.Location = New System.Drawing.Point(4, 22)
        Me.CommandStatusTab.Name = "CommandStatusTab"
        Me.CommandStatusTab.Size = New System.Drawing.Size(727, 345)
        Me.CommandStatusTab.TabIndex = 2
        Me.CommandStatusTab.Text = "Status"
        Me.CommandStatusTab.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(40, 42)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(19, 13)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = ">>"
        '
        'LabelDoStatusClearSystemError
        '
        Me.LabelDoStatusClearSystemError.AutoSize = True
        Me.LabelDoStatusClearSystemError.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDoStatusClearSystemError.Location = New System.Drawing.Point(61, 44)
        Me.LabelDoStatusClearSystemError.Name = "LabelDoStatusClearSystemError"
        Me.LabelDoStatusClearSystemError.Size = New System.Drawing.Size(213, 11)
        Me.LabelDoStatusClearSystemError.TabIndex = 17
        Me.LabelDoStatusClearSystemError.Text = "Do Status ClearSystemError"
        '
        'LinkDoStatusClearSystemError
        '
        Me.LinkDoStatusClearSystemError.AutoSize = True
        Me.LinkDoStatusClearSystemError.Location = New System.Drawing.Point(10, 41)
        Me.LinkDoStatusClearSystemError.Name = "LinkDoStatusClearSystemError"
        Me.LinkDoStatusClearSystemError.Size = New System.Drawing.Size(30, 13)
        Me.LinkDoStatusClearSystemError.TabIndex = 16
        Me.LinkDoStatusClearSystemError.TabStop = True
        Me.LinkDoStatusClearSystemError.Text = "send"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(40, 26)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(19, 13)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = ">>"
        '
        'LabelGetStatusSystemError
        '
        Me.LabelGetStatusSystemError.AutoSize = True
        Me.LabelGetStatusSystemError.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetStatusSystemError.Location = New System.Drawing.Point(61, 28)
        Me.LabelGetStatusSystemError.Name = "LabelGetStatusSystemError"
        Me.LabelGetStatusSystemError.Size = New System.Drawing.Size(181, 11)
        Me.LabelGetStatusSystemError.TabIndex = 14
        Me.LabelGetStatusSystemError.Text = "Get Status SystemError"
        '
        'LinkGetStatusSystemError
        '
        Me.LinkGetStatusSystemError.AutoSize = True
        Me.LinkGetStatusSystemError.Location = New System.Drawing.Point(10, 25)
        Me.LinkGetStatusSystemError.Name = "LinkGetStatusSystemError"
        Me.LinkGetStatusSystemError.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetStatusSystemError.TabIndex = 13
        Me.LinkGetStatusSystemError.TabStop = True
        Me.LinkGetStatusSystemError.Text = "send"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(40, 10)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(19, 13)
        Me.Label23.TabIndex = 12
        Me.Label23.Text = ">>"
        '
        'LabelGetStatusReady
        '
        Me.LabelGetStatusReady.AutoSize = True
        Me.LabelGetStatusReady.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetStatusReady.Location = New System.Drawing.Point(61, 12)
        Me.LabelGetStatusReady.Name = "LabelGetStatusReady"
        Me.LabelGetStatusReady.Size = New System.Drawing.Size(133, 11)
        Me.LabelGetStatusReady.TabIndex = 11
        Me.LabelGetStatusReady.Text = "Get Status Ready"
        '
        'LinkGetStatusReady
        '
        Me.LinkGetStatusReady.AutoSize = True
        Me.LinkGetStatusReady.Location = New System.Drawing.Point(10, 9)
        Me.LinkGetStatusReady.Name = "LinkGetStatusReady"
        Me.LinkGetStatusReady.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetStatusReady.TabIndex = 10
        Me.LinkGetStatusReady.TabStop = True
        Me.LinkGetStatusReady.Text = "send"
        '
        'CommandSystemTab
        '
        Me.CommandSystemTab.Controls.Add(Me.TextBoxSetGateway)
        Me.CommandSystemTab.Controls.Add(Me.TextBoxSetIPAddress)
        Me.CommandSystemTab.Controls.Add(Me.TextBoxSetSubnetMask)
        Me.CommandSystemTab.Controls.Add(Me.Label98)
        Me.CommandSystemTab.Controls.Add(Me.LabelSetGateway)
        Me.CommandSystemTab.Controls.Add(Me.LinkSetGateway)
        Me.CommandSystemTab.Controls.Add(Me.Label102)
        Me.CommandSystemTab.Controls.Add(Me.LabelSetSubnetMask)
        Me.CommandSystemTab.Controls.Add(Me.LinkSetSubnetMask)
        Me.CommandSystemTab.Controls.Add(Me.Label106)
        Me.CommandSystemTab.Controls.Add(Me.LabelSetIPAddress)
        Me.CommandSystemTab.Controls.Add(Me.LinkSetIPAddress)
        Me.CommandSystemTab.Controls.Add(Me.Label94)
        Me.CommandSystemTab.Controls.Add(Me.LabelGetGateway)
        Me.CommandSystemTab.Controls.Add(Me.LinkGetGateway)
        Me.CommandSystemTab.Controls.Add(Me.Label92)
        Me.CommandSystemTab.Controls.Add(Me.LabelGetSubnetMask)
        Me.CommandSystemTab.Controls.Add(Me.LinkGetSubnetMask)
        Me.CommandSystemTab.Controls.Add(Me.Label26)
        Me.CommandSystemTab.Controls.Add(Me.LabelGetIPAddress)
        Me.CommandSystemTab.Controls.Add(Me.LinkGetIPAddress)
        Me.CommandSystemTab.Controls.Add(Me.Label16)
        Me.CommandSystemTab.Controls.Add(Me.LabelDoSystemReboot)
        Me.CommandSystemTab.Controls.Add(Me.LinkDoSystemReboot)
        Me.CommandSystemTab.Controls.Add(Me.Label19)
        Me.CommandSystemTab.Controls.Add(Me.LabelDoSystemSave)
        Me.CommandSystemTab.Controls.Add(Me.LinkDoSystemSave)
        Me.CommandSystemTab.Location = New System.Drawing.Point(4, 22)
        Me.CommandSystemTab.Name = "CommandSystemTab"
        Me.CommandSystemTab.Size = New System.Drawing.Size(727, 345)
        Me.CommandSystemTab.TabIndex = 3
        Me.CommandSystemTab.Text = "System"
        Me.CommandSystemTab.UseVisualStyleBackColor = True
        '
        'TextBoxSetGateway
        '
        Me.TextBoxSetGateway.Location = New System.Drawing.Point(258, 139)
        Me.TextBoxSetGateway.Name = "TextBoxSetGateway"
        Me.TextBoxSetGateway.Size = New System.Drawing.Size(91, 20)
        Me.TextBoxSetGateway.TabIndex = 55
        Me.TextBoxSetGateway.Text = "0.0.0.0"
        '
        'TextBoxSetIPAddress
        '
        Me.TextBoxSetIPAddress.Location = New System.Drawing.Point(258, 102)
        Me.TextBoxSetIPAddress.Name = "TextBoxSetIPAddress"
        Me.TextBoxSetIPAddress.Size = New System.Drawing.Size(91, 20)
        Me.TextBoxSetIPAddress.TabIndex = 54
        Me.TextBoxSetIPAddress.Text = "192.168.0.1"
        '
        'TextBoxSetSubnetMask
        '
        Me.TextBoxSetSubnetMask.Location = New System.Drawing.Point(258, 121)
        Me.TextBoxSetSubnetMask.Name = "TextBoxSetSubnetMask"
        Me.TextBoxSetSubnetMask.Size = New System.Drawing.Size(91, 20)
        Me.TextBoxSetSubnetMask.TabIndex = 53
        Me.TextBoxSetSubnetMask.Text = "255.255.255.0"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(40, 143)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(19, 13)
        Me.Label98.TabIndex = 41
        Me.Label98.Text = ">>"
        '
        'LabelSetGateway
        '
        Me.LabelSetGateway.AutoSize = True
        Me.LabelSetGateway.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSetGateway.Location = New System.Drawing.Point(61, 145)
        Me.LabelSetGateway.Name = "LabelSetGateway"
        Me.LabelSetGateway.Size = New System.Drawing.Size(165, 11)
        Me.LabelSetGateway.TabIndex = 40
        Me.LabelSetGateway.Text = "Set Ethernet Gateway"
        '
        'LinkSetGateway
        '
        Me.LinkSetGateway.AutoSize = True
        Me.LinkSetGateway.Location = New System.Drawing.Point(10, 142)
        Me.LinkSetGateway.Name = "LinkSetGateway"
        Me.LinkSetGateway.Size = New System.Drawing.Size(30, 13)
        Me.LinkSetGateway.TabIndex = 39
        Me.LinkSetGateway.TabStop = True
        Me.LinkSetGateway.Text = "send"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(40, 124)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(19, 13)
        Me.Label102.TabIndex = 38
        Me.Label102.Text = ">>"
        '
        'LabelSetSubnetMask
        '
        Me.LabelSetSubnetMask.AutoSize = True
        Me.LabelSetSubnetMask.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSetSubnetMask.Location = New System.Drawing.Point(61, 126)
        Me.LabelSetSubnetMask.Name = "LabelSetSubnetMask"
        Me.LabelSetSubnetMask.Size = New System.Drawing.Size(189, 11)
        Me.LabelSetSubnetMask.TabIndex = 37
        Me.LabelSetSubnetMask.Text = "Set Ethernet SubnetMask"
        '
        'LinkSetSubnetMask
        '
        Me.LinkSetSubnetMask.AutoSize = True
        Me.LinkSetSubnetMask.Location = New System.Drawing.Point(10, 123)
        Me.LinkSetSubnetMask.Name = "LinkSetSubnetMask"
        Me.LinkSetSubnetMask.Size = New System.Drawing.Size(30, 13)
        Me.LinkSetSubnetMask.TabIndex = 36
        Me.LinkSetSubnetMask.TabStop = True
        Me.LinkSetSubnetMask.Text = "send"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(40, 105)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(19, 13)
        Me.Label106.TabIndex = 35
        Me.Label106.Text = ">>"
        '
        'LabelSetIPAddress
        '
        Me.LabelSetIPAddress.AutoSize = True
        Me.LabelSetIPAddress.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSetIPAddress.Location = New System.Drawing.Point(61, 107)
        Me.LabelSetIPAddress.Name = "LabelSetIPAddress"
        Me.LabelSetIPAddress.Size = New System.Drawing.Size(181, 11)
        Me.LabelSetIPAddress.TabIndex = 34
        Me.LabelSetIPAddress.Text = "Set Ethernet IPAddress"
        '
        'LinkSetIPAddress
        '
        Me.LinkSetIPAddress.AutoSize = True
        Me.LinkSetIPAddress.Location = New System.Drawing.Point(10, 104)
        Me.LinkSetIPAddress.Name = "LinkSetIPAddress"
        Me.LinkSetIPAddress.Size = New System.Drawing.Size(30, 13)
        Me.LinkSetIPAddress.TabIndex = 33
        Me.LinkSetIPAddress.TabStop = True
        Me.LinkSetIPAddress.Text = "send"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(40, 86)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(19, 13)
        Me.Label94.TabIndex = 32
        Me.Label94.Text = ">>"
        '
        'LabelGetGateway
        '
        Me.LabelGetGateway.AutoSize = True
        Me.LabelGetGateway.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetGateway.Location = New System.Drawing.Point(61, 88)
        Me.LabelGetGateway.Name = "LabelGetGateway"
        Me.LabelGetGateway.Size = New System.Drawing.Size(165, 11)
        Me.LabelGetGateway.TabIndex = 31
        Me.LabelGetGateway.Text = "Get Ethernet Gateway"
        '
        'LinkGetGateway
        '
        Me.LinkGetGateway.AutoSize = True
        Me.LinkGetGateway.Location = New System.Drawing.Point(10, 85)
        Me.LinkGetGateway.Name = "LinkGetGateway"
        Me.LinkGetGateway.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetGateway.TabIndex = 30
        Me.LinkGetGateway.TabStop = True
        Me.LinkGetGateway.Text = "send"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(40, 67)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(19, 13)
        Me.Label92.TabIndex = 29
        Me.Label92.Text = ">>"
        '
        'LabelGetSubnetMask
        '
        Me.LabelGetSubnetMask.AutoSize = True
        Me.LabelGetSubnetMask.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetSubnetMask.Location = New System.Drawing.Point(61, 69)
        Me.LabelGetSubnetMask.Name = "LabelGetSubnetMask"
        Me.LabelGetSubnetMask.Size = New System.Drawing.Size(189, 11)
        Me.LabelGetSubnetMask.TabIndex = 28
        Me.LabelGetSubnetMask.Text = "Get Ethernet SubnetMask"
        '
        'LinkGetSubnetMask
        '
        Me.LinkGetSubnetMask.AutoSize = True
        Me.LinkGetSubnetMask.Location = New System.Drawing.Point(10, 66)
        Me.LinkGetSubnetMask.Name = "LinkGetSubnetMask"
        Me.LinkGetSubnetMask.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetSubnetMask.TabIndex = 27
        Me.LinkGetSubnetMask.TabStop = True
        Me.LinkGetSubnetMask.Text = "send"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(40, 48)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(19, 13)
        Me.Label26.TabIndex = 26
        Me.Label26.Text = ">>"
        '
        'LabelGetIPAddress
        '
        Me.LabelGetIPAddress.AutoSize = True
        Me.LabelGetIPAddress.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetIPAddress.Location = New System.Drawing.Point(61, 50)
        Me.LabelGetIPAddress.Name = "LabelGetIPAddress"
        Me.LabelGetIPAddress.Size = New System.Drawing.Size(181, 11)
        Me.LabelGetIPAddress.TabIndex = 25
        Me.LabelGetIPAddress.Text = "Get Ethernet IPAddress"
        '
        'LinkGetIPAddress
        '
        Me.LinkGetIPAddress.AutoSize = True
        Me.LinkGetIPAddress.Location = New System.Drawing.Point(10, 47)
        Me.LinkGetIPAddress.Name = "LinkGetIPAddress"
        Me.LinkGetIPAddress.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetIPAddress.TabIndex = 24
        Me.LinkGetIPAddress.TabStop = True
        Me.LinkGetIPAddress.Text = "send"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(40, 29)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(19, 13)
        Me.Label16.TabIndex = 23
        Me.Label16.Text = ">>"
        '
        'LabelDoSystemReboot
        '
        Me.LabelDoSystemReboot.AutoSize = True
        Me.LabelDoSystemReboot.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDoSystemReboot.Location = New System.Drawing.Point(61, 31)
        Me.LabelDoSystemReboot.Name = "LabelDoSystemReboot"
        Me.LabelDoSystemReboot.Size = New System.Drawing.Size(133, 11)
        Me.LabelDoSystemReboot.TabIndex = 22
        Me.LabelDoSystemReboot.Text = "Do System Reboot"
        '
        'LinkDoSystemReboot
        '
        Me.LinkDoSystemReboot.AutoSize = True
        Me.LinkDoSystemReboot.Location = New System.Drawing.Point(10, 28)
        Me.LinkDoSystemReboot.Name = "LinkDoSystemReboot"
        Me.LinkDoSystemReboot.Size = New System.Drawing.Size(30, 13)
        Me.LinkDoSystemReboot.TabIndex = 21
        Me.LinkDoSystemReboot.TabStop = True
        Me.LinkDoSystemReboot.Text = "send"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(40, 10)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(19, 13)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = ">>"
        '
        'LabelDoSystemSave
        '
        Me.LabelDoSystemSave.AutoSize = True
        Me.LabelDoSystemSave.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDoSystemSave.Location = New System.Drawing.Point(61, 12)
        Me.LabelDoSystemSave.Name = "LabelDoSystemSave"
        Me.LabelDoSystemSave.Size = New System.Drawing.Size(117, 11)
        Me.LabelDoSystemSave.TabIndex = 8
        Me.LabelDoSystemSave.Text = "Do System Save"
        '
        'LinkDoSystemSave
        '
        Me.LinkDoSystemSave.AutoSize = True
        Me.LinkDoSystemSave.Location = New System.Drawing.Point(10, 9)
        Me.LinkDoSystemSave.Name = "LinkDoSystemSave"
        Me.LinkDoSystemSave.Size = New System.Drawing.Size(30, 13)
        Me.LinkDoSystemSave.TabIndex = 7
        Me.LinkDoSystemSave.TabStop = True
        Me.LinkDoSystemSave.Text = "send"
        '
        'CommandImagerTab
        '
        Me.CommandImagerTab.Controls.Add(Me.ImagerExposureNumericBox)
        Me.CommandImagerTab.Controls.Add(Me.ImagerGainNumericBox)
        Me.CommandImagerTab.Controls.Add(Me.Label64)
        Me.CommandImagerTab.Controls.Add(Me.LabelSetImagerExposure)
        Me.CommandImagerTab.Controls.Add(Me.LinkSetImagerExposure)
        Me.CommandImagerTab.Controls.Add(Me.Label66)
        Me.CommandImagerTab.Controls.Add(Me.LabelGetImagerExposure)
        Me.CommandImagerTab.Controls.Add(Me.LinkGetImagerExposure)
        Me.CommandImagerTab.Controls.Add(Me.Label68)
        Me.CommandImagerTab.Controls.Add(Me.LabelSetImagerGain)
        Me.CommandImagerTab.Controls.Add(Me.LinkSetImagerGain)
        Me.CommandImagerTab.Controls.Add(Me.Label70)
        Me.CommandImagerTab.Controls.Add(Me.LabelGetImagerGain)
        Me.CommandImagerTab.Controls.Add(Me.LinkGetImagerGain)
        Me.CommandImagerTab.Location = New System.Drawing.Point(4, 22)
        Me.CommandImagerTab.Name = "CommandImagerTab"
        Me.CommandImagerTab.Size = New System.Drawing.Size(727, 345)
        Me.CommandImagerTab.TabIndex = 9
        Me.CommandImagerTab.Text = "Imager"
        Me.CommandImagerTab.UseVisualStyleBackColor = True
        '
        'ImagerExposureNumericBox
        '
        Me.ImagerExposureNumericBox.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ImagerExposureNumericBox.Location = New System.Drawing.Point(226, 54)
        Me.ImagerExposureNumericBox.Maximum = New Decimal(New Integer() {1048533, 0, 0, 0})
        Me.ImagerExposureNumericBox.Minimum = New Decimal(New Integer() {117, 0, 0, 0})
        Me.ImagerExposureNumericBox.Name = "ImagerExposureNumericBox"
        Me.ImagerExposureNumericBox.Size = New System.Drawing.Size(60, 20)
        Me.ImagerExposureNumericBox.TabIndex = 64
        Me.ImagerExposureNumericBox.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'ImagerGainNumericBox
        '
        Me.ImagerGainNumericBox.Location = New System.Drawing.Point(226, 24)
        Me.ImagerGainNumericBox.Name = "ImagerGainNumericBox"
        Me.ImagerGainNumericBox.Size = New System.Drawing.Size(60, 20)
        Me.ImagerGainNumericBox.TabIndex = 63
        Me.ImagerGainNumericBox.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(40, 58)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(19, 13)
        Me.Label64.TabIndex = 62
        Me.Label64.Text = ">>"
        '
        'LabelSetImagerExposure
        '
        Me.LabelSetImagerExposure.AutoSize = True
        Me.LabelSetImagerExposure.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSetImagerExposure.Location = New System.Drawing.Point(61, 60)
        Me.LabelSetImagerExposure.Name = "LabelSetImagerExposure"
        Me.LabelSetImagerExposure.Size = New System.Drawing.Size(157, 11)
        Me.LabelSetImagerExposure.TabIndex = 61
        Me.LabelSetImagerExposure.Text = "Set Imager Exposure"
        '
        'LinkSetImagerExposure
        '
        Me.LinkSetImagerExposure.AutoSize = True
        Me.LinkSetImagerExposure.Location = New System.Drawing.Point(10, 57)
        Me.LinkSetImagerExposure.Name = "LinkSetImagerExposure"
        Me.LinkSetImagerExposure.Size = New System.Drawing.Size(30, 13)
        Me.LinkSetImagerExposure.TabIndex = 60
        Me.LinkSetImagerExposure.TabStop = True
        Me.LinkSetImagerExposure.Text = "send"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(40, 42)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(19, 13)
        Me.Label66.TabIndex = 59
        Me.Label66.Text = ">>"
        '
        'LabelGetImagerExposure
        '
        Me.LabelGetImagerExposure.AutoSize = True
        Me.LabelGetImagerExposure.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetImagerExposure.Location = New System.Drawing.Point(61, 44)
        Me.LabelGetImagerExposure.Name = "LabelGetImagerExposure"
        Me.LabelGetImagerExposure.Size = New System.Drawing.Size(157, 11)
        Me.LabelGetImagerExposure.TabIndex = 58
        Me.LabelGetImagerExposure.Text = "Get Imager Exposure"
        '
        'LinkGetImagerExposure
        '
        Me.LinkGetImagerExposure.AutoSize = True
        Me.LinkGetImagerExposure.Location = New System.Drawing.Point(10, 41)
        Me.LinkGetImagerExposure.Name = "LinkGetImagerExposure"
        Me.LinkGetImagerExposure.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetImagerExposure.TabIndex = 57
        Me.LinkGetImagerExposure.TabStop = True
        Me.LinkGetImagerExposure.Text = "send"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(40, 26)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(19, 13)
        Me.Label68.TabIndex = 56
        Me.Label68.Text = ">>"
        '
        'LabelSetImagerGain
        '
        Me.LabelSetImagerGain.AutoSize = True
        Me.LabelSetImagerGain.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSetImagerGain.Location = New System.Drawing.Point(61, 28)
        Me.LabelSetImagerGain.Name = "LabelSetImagerGain"
        Me.LabelSetImagerGain.Size = New System.Drawing.Size(125, 11)
        Me.LabelSetImagerGain.TabIndex = 55
        Me.LabelSetImagerGain.Text = "Set Imager Gain"
        '
        'LinkSetImagerGain
        '
        Me.LinkSetImagerGain.AutoSize = True
        Me.LinkSetImagerGain.Location = New System.Drawing.Point(10, 25)
        Me.LinkSetImagerGain.Name = "LinkSetImagerGain"
        Me.LinkSetImagerGain.Size = New System.Drawing.Size(30, 13)
        Me.LinkSetImagerGain.TabIndex = 54
        Me.LinkSetImagerGain.TabStop = True
        Me.LinkSetImagerGain.Text = "send"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(40, 10)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(19, 13)
        Me.Label70.TabIndex = 53
        Me.Label70.Text = ">>"
        '
        'LabelGetImagerGain
        '
        Me.LabelGetImagerGain.AutoSize = True
        Me.LabelGetImagerGain.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetImagerGain.Location = New System.Drawing.Point(61, 12)
        Me.LabelGetImagerGain.Name = "LabelGetImagerGain"
        Me.LabelGetImagerGain.Size = New System.Drawing.Size(125, 11)
        Me.LabelGetImagerGain.TabIndex = 52
        Me.LabelGetImagerGain.Text = "Get Imager Gain"
        '
        'LinkGetImagerGain
        '
        Me.LinkGetImagerGain.AutoSize = True
        Me.LinkGetImagerGain.Location = New System.Drawing.Point(10, 9)
        Me.LinkGetImagerGain.Name = "LinkGetImagerGain"
        Me.LinkGetImagerGain.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetImagerGain.TabIndex = 51
        Me.LinkGetImagerGain.TabStop = True
        Me.LinkGetImagerGain.Text = "send"
        '
        'CommandTriggerTab
        '
        Me.CommandTriggerTab.Controls.Add(Me.Label17)
        Me.CommandTriggerTab.Controls.Add(Me.LabelDoTriggerAbortGated)
        Me.CommandTriggerTab.Controls.Add(Me.LinkDoTriggerAbortGated)
        Me.CommandTriggerTab.Controls.Add(Me.Label14)
        Me.CommandTriggerTab.Controls.Add(Me.LabelDoTriggerGated)
        Me.CommandTriggerTab.Controls.Add(Me.LinkDoTriggerGated)
        Me.CommandTriggerTab.Controls.Add(Me.Label12)
        Me.CommandTriggerTab.Controls.Add(Me.LabelDoTrigger)
    End Sub

End Class
