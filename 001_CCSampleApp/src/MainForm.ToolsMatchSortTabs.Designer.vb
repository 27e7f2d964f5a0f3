Partial Class MainForm
    Inherits System.Windows.Forms.Form

'NOTE: The following procedure is required by the Windows Form Designer
'It can be modified using the Windows Form Designer.  
'Do not modify it using the code editor.
<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.Label80.Location = New System.Drawing.Point(40, 61)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(19, 13)
        Me.Label80.TabIndex = 63
        Me.Label80.Text = ">>"
        '
        'LabelGetBlemishResult3
        '
        Me.LabelGetBlemishResult3.AutoSize = True
        Me.LabelGetBlemishResult3.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetBlemishResult3.Location = New System.Drawing.Point(61, 63)
        Me.LabelGetBlemishResult3.Name = "LabelGetBlemishResult3"
        Me.LabelGetBlemishResult3.Size = New System.Drawing.Size(149, 11)
        Me.LabelGetBlemishResult3.TabIndex = 62
        Me.LabelGetBlemishResult3.Text = "Get Blemish_Result"
        '
        'ToolsMatchTab
        '
        Me.ToolsMatchTab.Controls.Add(Me.TextBoxMatchResultMaxPercentMatchName)
        Me.ToolsMatchTab.Controls.Add(Me.Label158)
        Me.ToolsMatchTab.Controls.Add(Me.Label155)
        Me.ToolsMatchTab.Controls.Add(Me.Label157)
        Me.ToolsMatchTab.Controls.Add(Me.LabelMaxPercentMatch)
        Me.ToolsMatchTab.Controls.Add(Me.Label154)
        Me.ToolsMatchTab.Controls.Add(Me.TextBoxMatchResultMinPercentMatchName)
        Me.ToolsMatchTab.Controls.Add(Me.Label156)
        Me.ToolsMatchTab.Controls.Add(Me.LabelMatchResultMinPercentMatch)
        Me.ToolsMatchTab.Controls.Add(Me.Label153)
        Me.ToolsMatchTab.Controls.Add(Me.TextBoxMatchResultCountName)
        Me.ToolsMatchTab.Controls.Add(Me.LabelMatchResultCount)
        Me.ToolsMatchTab.Controls.Add(Me.LabelGetMatchResult1)
        Me.ToolsMatchTab.Controls.Add(Me.LinkGetMatchResultCount)
        Me.ToolsMatchTab.Controls.Add(Me.Label78)
        Me.ToolsMatchTab.Controls.Add(Me.LinkGetMatchResultMinPercentMatch)
        Me.ToolsMatchTab.Controls.Add(Me.LabelMatchResult2)
        Me.ToolsMatchTab.Controls.Add(Me.Label82)
        Me.ToolsMatchTab.Controls.Add(Me.LinkGetMatchResultMaxPercentMatch)
        Me.ToolsMatchTab.Controls.Add(Me.Label83)
        Me.ToolsMatchTab.Controls.Add(Me.LabelGetMatchResult3)
        Me.ToolsMatchTab.Location = New System.Drawing.Point(4, 22)
        Me.ToolsMatchTab.Name = "ToolsMatchTab"
        Me.ToolsMatchTab.Size = New System.Drawing.Size(710, 309)
        Me.ToolsMatchTab.TabIndex = 3
        Me.ToolsMatchTab.Text = "Match"
        Me.ToolsMatchTab.UseVisualStyleBackColor = True
        '
        'TextBoxMatchResultMaxPercentMatchName
        '
        Me.TextBoxMatchResultMaxPercentMatchName.Location = New System.Drawing.Point(219, 62)
        Me.TextBoxMatchResultMaxPercentMatchName.Name = "TextBoxMatchResultMaxPercentMatchName"
        Me.TextBoxMatchResultMaxPercentMatchName.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxMatchResultMaxPercentMatchName.TabIndex = 78
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(200, 62)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(13, 11)
        Me.Label158.TabIndex = 77
        Me.Label158.Text = "<"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(362, 67)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(13, 11)
        Me.Label155.TabIndex = 77
        Me.Label155.Text = ">"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(200, 36)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(13, 11)
        Me.Label157.TabIndex = 75
        Me.Label157.Text = "<"
        '
        'LabelMaxPercentMatch
        '
        Me.LabelMaxPercentMatch.AutoSize = True
        Me.LabelMaxPercentMatch.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMaxPercentMatch.Location = New System.Drawing.Point(381, 68)
        Me.LabelMaxPercentMatch.Name = "LabelMaxPercentMatch"
        Me.LabelMaxPercentMatch.Size = New System.Drawing.Size(125, 11)
        Me.LabelMaxPercentMatch.TabIndex = 77
        Me.LabelMaxPercentMatch.Text = "MaxPercentMatch"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(362, 41)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(13, 11)
        Me.Label154.TabIndex = 75
        Me.Label154.Text = ">"
        '
        'TextBoxMatchResultMinPercentMatchName
        '
        Me.TextBoxMatchResultMinPercentMatchName.Location = New System.Drawing.Point(219, 36)
        Me.TextBoxMatchResultMinPercentMatchName.Name = "TextBoxMatchResultMinPercentMatchName"
        Me.TextBoxMatchResultMinPercentMatchName.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxMatchResultMinPercentMatchName.TabIndex = 76
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(200, 9)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(13, 11)
        Me.Label156.TabIndex = 73
        Me.Label156.Text = "<"
        '
        'LabelMatchResultMinPercentMatch
        '
        Me.LabelMatchResultMinPercentMatch.AutoSize = True
        Me.LabelMatchResultMinPercentMatch.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMatchResultMinPercentMatch.Location = New System.Drawing.Point(381, 42)
        Me.LabelMatchResultMinPercentMatch.Name = "LabelMatchResultMinPercentMatch"
        Me.LabelMatchResultMinPercentMatch.Size = New System.Drawing.Size(125, 11)
        Me.LabelMatchResultMinPercentMatch.TabIndex = 75
        Me.LabelMatchResultMinPercentMatch.Text = "MinPercentMatch"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(362, 14)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(13, 11)
        Me.Label153.TabIndex = 73
        Me.Label153.Text = ">"
        '
        'TextBoxMatchResultCountName
        '
        Me.TextBoxMatchResultCountName.Location = New System.Drawing.Point(219, 10)
        Me.TextBoxMatchResultCountName.Name = "TextBoxMatchResultCountName"
        Me.TextBoxMatchResultCountName.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxMatchResultCountName.TabIndex = 74
        '
        'LabelMatchResultCount
        '
        Me.LabelMatchResultCount.AutoSize = True
        Me.LabelMatchResultCount.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMatchResultCount.Location = New System.Drawing.Point(381, 15)
        Me.LabelMatchResultCount.Name = "LabelMatchResultCount"
        Me.LabelMatchResultCount.Size = New System.Drawing.Size(45, 11)
        Me.LabelMatchResultCount.TabIndex = 73
        Me.LabelMatchResultCount.Text = "Count"
        '
        'LabelGetMatchResult1
        '
        Me.LabelGetMatchResult1.AutoSize = True
        Me.LabelGetMatchResult1.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetMatchResult1.Location = New System.Drawing.Point(61, 12)
        Me.LabelGetMatchResult1.Name = "LabelGetMatchResult1"
        Me.LabelGetMatchResult1.Size = New System.Drawing.Size(133, 11)
        Me.LabelGetMatchResult1.TabIndex = 65
        Me.LabelGetMatchResult1.Text = "Get Match_Result"
        '
        'LinkGetMatchResultCount
        '
        Me.LinkGetMatchResultCount.AutoSize = True
        Me.LinkGetMatchResultCount.Location = New System.Drawing.Point(10, 9)
        Me.LinkGetMatchResultCount.Name = "LinkGetMatchResultCount"
        Me.LinkGetMatchResultCount.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetMatchResultCount.TabIndex = 64
        Me.LinkGetMatchResultCount.TabStop = True
        Me.LinkGetMatchResultCount.Text = "send"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(40, 10)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(19, 13)
        Me.Label78.TabIndex = 66
        Me.Label78.Text = ">>"
        '
        'LinkGetMatchResultMinPercentMatch
        '
        Me.LinkGetMatchResultMinPercentMatch.AutoSize = True
        Me.LinkGetMatchResultMinPercentMatch.Location = New System.Drawing.Point(10, 32)
        Me.LinkGetMatchResultMinPercentMatch.Name = "LinkGetMatchResultMinPercentMatch"
        Me.LinkGetMatchResultMinPercentMatch.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetMatchResultMinPercentMatch.TabIndex = 67
        Me.LinkGetMatchResultMinPercentMatch.TabStop = True
        Me.LinkGetMatchResultMinPercentMatch.Text = "send"
        '
        'LabelMatchResult2
        '
        Me.LabelMatchResult2.AutoSize = True
        Me.LabelMatchResult2.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMatchResult2.Location = New System.Drawing.Point(61, 34)
        Me.LabelMatchResult2.Name = "LabelMatchResult2"
        Me.LabelMatchResult2.Size = New System.Drawing.Size(133, 11)
        Me.LabelMatchResult2.TabIndex = 68
        Me.LabelMatchResult2.Text = "Get Match_Result"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(40, 36)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(19, 13)
        Me.Label82.TabIndex = 69
        Me.Label82.Text = ">>"
        '
        'LinkGetMatchResultMaxPercentMatch
        '
        Me.LinkGetMatchResultMaxPercentMatch.AutoSize = True
        Me.LinkGetMatchResultMaxPercentMatch.Location = New System.Drawing.Point(10, 58)
        Me.LinkGetMatchResultMaxPercentMatch.Name = "LinkGetMatchResultMaxPercentMatch"
        Me.LinkGetMatchResultMaxPercentMatch.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetMatchResultMaxPercentMatch.TabIndex = 70
        Me.LinkGetMatchResultMaxPercentMatch.TabStop = True
        Me.LinkGetMatchResultMaxPercentMatch.Text = "send"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(40, 58)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(19, 13)
        Me.Label83.TabIndex = 72
        Me.Label83.Text = ">>"
        '
        'LabelGetMatchResult3
        '
        Me.LabelGetMatchResult3.AutoSize = True
        Me.LabelGetMatchResult3.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetMatchResult3.Location = New System.Drawing.Point(61, 60)
        Me.LabelGetMatchResult3.Name = "LabelGetMatchResult3"
        Me.LabelGetMatchResult3.Size = New System.Drawing.Size(133, 11)
        Me.LabelGetMatchResult3.TabIndex = 71
        Me.LabelGetMatchResult3.Text = "Get Match_Result"
        '
        'ToolsSortTab
        '
        Me.ToolsSortTab.Controls.Add(Me.Label168)
        Me.ToolsSortTab.Controls.Add(Me.Label163)
        Me.ToolsSortTab.Controls.Add(Me.LabelSortResultPatternNames)
        Me.ToolsSortTab.Controls.Add(Me.Label167)
        Me.ToolsSortTab.Controls.Add(Me.Label162)
        Me.ToolsSortTab.Controls.Add(Me.TextBoxSortResultPatternNames)
        Me.ToolsSortTab.Controls.Add(Me.LabelSortResultPatternNumbers)
        Me.ToolsSortTab.Controls.Add(Me.TextBoxSortResultNamePatternNumbers)
        Me.ToolsSortTab.Controls.Add(Me.Label166)
        Me.ToolsSortTab.Controls.Add(Me.Label161)
        Me.ToolsSortTab.Controls.Add(Me.TextBoxSortResultNameMaxPercentMatch)
        Me.ToolsSortTab.Controls.Add(Me.LabelSortResultsMaxPercentMatch)
        Me.ToolsSortTab.Controls.Add(Me.Label165)
        Me.ToolsSortTab.Controls.Add(Me.Label160)
        Me.ToolsSortTab.Controls.Add(Me.TextBoxSortResultNameMinPercentMatch)
        Me.ToolsSortTab.Controls.Add(Me.LabelSortResultsMinPercentMatch)
        Me.ToolsSortTab.Controls.Add(Me.Label164)
        Me.ToolsSortTab.Controls.Add(Me.Label159)
        Me.ToolsSortTab.Controls.Add(Me.TextBoxSortResultNameCount)
        Me.ToolsSortTab.Controls.Add(Me.LabelSortResultCount)
        Me.ToolsSortTab.Controls.Add(Me.LinkGetSortResultPatternNumbers)
        Me.ToolsSortTab.Controls.Add(Me.LabelGetSortResult4)
        Me.ToolsSortTab.Controls.Add(Me.Label65)
        Me.ToolsSortTab.Controls.Add(Me.LinkGetSortResultPatternNames)
        Me.ToolsSortTab.Controls.Add(Me.Label84)
        Me.ToolsSortTab.Controls.Add(Me.LabelGetSortResult5)
        Me.ToolsSortTab.Controls.Add(Me.LabelGetSortResult1)
        Me.ToolsSortTab.Controls.Add(Me.LinkGetSortResultCount)
        Me.ToolsSortTab.Controls.Add(Me.Label81)
        Me.ToolsSortTab.Controls.Add(Me.LinkGetSortResultMinPercentMatch)
        Me.ToolsSortTab.Controls.Add(Me.LabelGetSortResult2)
        Me.ToolsSortTab.Controls.Add(Me.Label85)
        Me.ToolsSortTab.Controls.Add(Me.LinkGetSortResultMaxPercentMatch)
        Me.ToolsSortTab.Controls.Add(Me.Label86)
        Me.ToolsSortTab.Controls.Add(Me.LabelGetSortResult3)
        Me.ToolsSortTab.Location = New System.Drawing.Point(4, 22)
        Me.ToolsSortTab.Name = "ToolsSortTab"
        Me.ToolsSortTab.Size = New System.Drawing.Size(710, 309)
        Me.ToolsSortTab.TabIndex = 4
        Me.ToolsSortTab.Text = "Sort"
        Me.ToolsSortTab.UseVisualStyleBackColor = True
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(191, 127)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(13, 11)
        Me.Label168.TabIndex = 97
        Me.Label168.Text = "<"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(357, 130)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(13, 11)
        Me.Label163.TabIndex = 97
        Me.Label163.Text = ">"
        '
        'LabelSortResultPatternNames
        '
        Me.LabelSortResultPatternNames.AutoSize = True
        Me.LabelSortResultPatternNames.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSortResultPatternNames.Location = New System.Drawing.Point(376, 132)
        Me.LabelSortResultPatternNames.Name = "LabelSortResultPatternNames"
        Me.LabelSortResultPatternNames.Size = New System.Drawing.Size(101, 11)
        Me.LabelSortResultPatternNames.TabIndex = 97
        Me.LabelSortResultPatternNames.Text = "PatternNames"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(191, 101)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(13, 11)
        Me.Label167.TabIndex = 95
        Me.Label167.Text = "<"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(357, 104)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(13, 11)
        Me.Label162.TabIndex = 95
        Me.Label162.Text = ">"
        '
        'TextBoxSortResultPatternNames
        '
        Me.TextBoxSortResultPatternNames.Location = New System.Drawing.Point(210, 126)
        Me.TextBoxSortResultPatternNames.Name = "TextBoxSortResultPatternNames"
        Me.TextBoxSortResultPatternNames.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxSortResultPatternNames.TabIndex = 96
        '
        'LabelSortResultPatternNumbers
        '
        Me.LabelSortResultPatternNumbers.AutoSize = True
        Me.LabelSortResultPatternNumbers.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSortResultPatternNumbers.Location = New System.Drawing.Point(376, 106)
        Me.LabelSortResultPatternNumbers.Name = "LabelSortResultPatternNumbers"
        Me.LabelSortResultPatternNumbers.Size = New System.Drawing.Size(117, 11)
        Me.LabelSortResultPatternNumbers.TabIndex = 95
        Me.LabelSortResultPatternNumbers.Text = "PatternNumbers"
        '
        'TextBoxSortResultNamePatternNumbers
        '
        Me.TextBoxSortResultNamePatternNumbers.Location = New System.Drawing.Point(210, 100)
        Me.TextBoxSortResultNamePatternNumbers.Name = "TextBoxSortResultNamePatternNumbers"
        Me.TextBoxSortResultNamePatternNumbers.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxSortResultNamePatternNumbers.TabIndex = 94
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(191, 75)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(13, 11)
        Me.Label166.TabIndex = 92
        Me.Label166.Text = "<"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(357, 78)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(13, 11)
        Me.Label161.TabIndex = 92
        Me.Label161.Text = ">"
        '
        'TextBoxSortResultNameMaxPercentMatch
        '
        Me.TextBoxSortResultNameMaxPercentMatch.Location = New System.Drawing.Point(210, 74)
        Me.TextBoxSortResultNameMaxPercentMatch.Name = "TextBoxSortResultNameMaxPercentMatch"
        Me.TextBoxSortResultNameMaxPercentMatch.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxSortResultNameMaxPercentMatch.TabIndex = 93
        '
        'LabelSortResultsMaxPercentMatch
        '
        Me.LabelSortResultsMaxPercentMatch.AutoSize = True
        Me.LabelSortResultsMaxPercentMatch.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSortResultsMaxPercentMatch.Location = New System.Drawing.Point(376, 80)
        Me.LabelSortResultsMaxPercentMatch.Name = "LabelSortResultsMaxPercentMatch"
        Me.LabelSortResultsMaxPercentMatch.Size = New System.Drawing.Size(125, 11)
        Me.LabelSortResultsMaxPercentMatch.TabIndex = 92
        Me.LabelSortResultsMaxPercentMatch.Text = "MaxPercentMatch"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(191, 49)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(13, 11)
        Me.Label165.TabIndex = 90
        Me.Label165.Text = "<"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(357, 52)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(13, 11)
        Me.Label160.TabIndex = 90
        Me.Label160.Text = ">"
        '
        'TextBoxSortResultNameMinPercentMatch
        '
        Me.TextBoxSortResultNameMinPercentMatch.Location = New System.Drawing.Point(210, 48)
        Me.TextBoxSortResultNameMinPercentMatch.Name = "TextBoxSortResultNameMinPercentMatch"
        Me.TextBoxSortResultNameMinPercentMatch.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxSortResultNameMinPercentMatch.TabIndex = 91
        '
        'LabelSortResultsMinPercentMatch
        '
        Me.LabelSortResultsMinPercentMatch.AutoSize = True
        Me.LabelSortResultsMinPercentMatch.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSortResultsMinPercentMatch.Location = New System.Drawing.Point(376, 54)
        Me.LabelSortResultsMinPercentMatch.Name = "LabelSortResultsMinPercentMatch"
        Me.LabelSortResultsMinPercentMatch.Size = New System.Drawing.Size(125, 11)
        Me.LabelSortResultsMinPercentMatch.TabIndex = 90
        Me.LabelSortResultsMinPercentMatch.Text = "MinPercentMatch"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(191, 22)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(13, 11)
        Me.Label164.TabIndex = 88
        Me.Label164.Text = "<"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(357, 25)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(13, 11)
        Me.Label159.TabIndex = 88
        Me.Label159.Text = ">"
        '
        'TextBoxSortResultNameCount
        '
        Me.TextBoxSortResultNameCount.Location = New System.Drawing.Point(210, 22)
        Me.TextBoxSortResultNameCount.Name = "TextBoxSortResultNameCount"
        Me.TextBoxSortResultNameCount.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxSortResultNameCount.TabIndex = 89
        '
        'LabelSortResultCount
        '
        Me.LabelSortResultCount.AutoSize = True
        Me.LabelSortResultCount.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSortResultCount.Location = New System.Drawing.Point(376, 27)
        Me.LabelSortResultCount.Name = "LabelSortResultCount"
        Me.LabelSortResultCount.Size = New System.Drawing.Size(45, 11)
        Me.LabelSortResultCount.TabIndex = 88
        Me.LabelSortResultCount.Text = "Count"
        '
        'LinkGetSortResultPatternNumbers
        '
        Me.LinkGetSortResultPatternNumbers.AutoSize = True
        Me.LinkGetSortResultPatternNumbers.Location = New System.Drawing.Point(10, 102)
        Me.LinkGetSortResultPatternNumbers.Name = "LinkGetSortResultPatternNumbers"
        Me.LinkGetSortResultPatternNumbers.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetSortResultPatternNumbers.TabIndex = 82
        Me.LinkGetSortResultPatternNumbers.TabStop = True
        Me.LinkGetSortResultPatternNumbers.Text = "send"
        '
        'LabelGetSortResult4
        '
        Me.LabelGetSortResult4.AutoSize = True
        Me.LabelGetSortResult4.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetSortResult4.Location = New System.Drawing.Point(61, 105)
        Me.LabelGetSortResult4.Name = "LabelGetSortResult4"
        Me.LabelGetSortResult4.Size = New System.Drawing.Size(125, 11)
        Me.LabelGetSortResult4.TabIndex = 83
        Me.LabelGetSortResult4.Text = "Get Sort_Result"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(40, 103)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(19, 13)
        Me.Label65.TabIndex = 84
        Me.Label65.Text = ">>"
        '
        'LinkGetSortResultPatternNames
        '
        Me.LinkGetSortResultPatternNames.AutoSize = True
        Me.LinkGetSortResultPatternNames.Location = New System.Drawing.Point(10, 124)
        Me.LinkGetSortResultPatternNames.Name = "LinkGetSortResultPatternNames"
        Me.LinkGetSortResultPatternNames.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetSortResultPatternNames.TabIndex = 85
        Me.LinkGetSortResultPatternNames.TabStop = True
        Me.LinkGetSortResultPatternNames.Text = "send"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(40, 125)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(19, 13)
        Me.Label84.TabIndex = 87
        Me.Label84.Text = ">>"
        '
        'LabelGetSortResult5
        '
        Me.LabelGetSortResult5.AutoSize = True
        Me.LabelGetSortResult5.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetSortResult5.Location = New System.Drawing.Point(61, 127)
        Me.LabelGetSortResult5.Name = "LabelGetSortResult5"
        Me.LabelGetSortResult5.Size = New System.Drawing.Size(125, 11)
        Me.LabelGetSortResult5.TabIndex = 86
        Me.LabelGetSortResult5.Text = "Get Sort_Result"
        '
        'LabelGetSortResult1
        '
        Me.LabelGetSortResult1.AutoSize = True
        Me.LabelGetSortResult1.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetSortResult1.Location = New System.Drawing.Point(61, 22)
        Me.LabelGetSortResult1.Name = "LabelGetSortResult1"
        Me.LabelGetSortResult1.Size = New System.Drawing.Size(125, 11)
        Me.LabelGetSortResult1.TabIndex = 74
        Me.LabelGetSortResult1.Text = "Get Sort_Result"
        '
        'LinkGetSortResultCount
        '
        Me.LinkGetSortResultCount.AutoSize = True
        Me.LinkGetSortResultCount.Location = New System.Drawing.Point(10, 19)
        Me.LinkGetSortResultCount.Name = "LinkGetSortResultCount"
        Me.LinkGetSortResultCount.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetSortResultCount.TabIndex = 73
        Me.LinkGetSortResultCount.TabStop = True
        Me.LinkGetSortResultCount.Text = "send"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(40, 20)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(19, 13)
        Me.Label81.TabIndex = 75
        Me.Label81.Text = ">>"
        '
        'LinkGetSortResultMinPercentMatch
        '
        Me.LinkGetSortResultMinPercentMatch.AutoSize = True
        Me.LinkGetSortResultMinPercentMatch.Location = New System.Drawing.Point(10, 46)
        Me.LinkGetSortResultMinPercentMatch.Name = "LinkGetSortResultMinPercentMatch"
        Me.LinkGetSortResultMinPercentMatch.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetSortResultMinPercentMatch.TabIndex = 76
        Me.LinkGetSortResultMinPercentMatch.TabStop = True
        Me.LinkGetSortResultMinPercentMatch.Text = "send"
        '
        'LabelGetSortResult2
        '
        Me.LabelGetSortResult2.AutoSize = True
        Me.LabelGetSortResult2.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetSortResult2.Location = New System.Drawing.Point(61, 49)
        Me.LabelGetSortResult2.Name = "LabelGetSortResult2"
        Me.LabelGetSortResult2.Size = New System.Drawing.Size(125, 11)
        Me.LabelGetSortResult2.TabIndex = 77
        Me.LabelGetSortResult2.Text = "Get Sort_Result"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(40, 47)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(19, 13)
        Me.Label85.TabIndex = 78
        Me.Label85.Text = ">>"
        '
        'LinkGetSortResultMaxPercentMatch
        '
        Me.LinkGetSortResultMaxPercentMatch.AutoSize = True
        Me.LinkGetSortResultMaxPercentMatch.Location = New System.Drawing.Point(10, 72)
        Me.LinkGetSortResultMaxPercentMatch.Name = "LinkGetSortResultMaxPercentMatch"
        Me.LinkGetSortResultMaxPercentMatch.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetSortResultMaxPercentMatch.TabIndex = 79
        Me.LinkGetSortResultMaxPercentMatch.TabStop = True
        Me.LinkGetSortResultMaxPercentMatch.Text = "send"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(40, 73)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(19, 13)
        Me.Label86.TabIndex = 81
        Me.Label86.Text = ">>"
        '
        'LabelGetSortResult3
        '
        Me.LabelGetSortResult3.AutoSize = True
        Me.LabelGetSortResult3.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetSortResult3.Location = New System.Drawing.Point(61, 75)
        Me.LabelGetSortResult3.Name = "LabelGetSortResult3"
        Me.LabelGetSortResult3.Size = New System.Drawing.Size(125, 11)
        Me.LabelGetSortResult3.TabIndex = 80
        Me.LabelGetSortResult3.Text = "Get Sort_Result"
        '
        'ToolsAvgColor
        '
        Me.ToolsAvgColor.AutoScroll = True
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorIntStdDivLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label225)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorIntStdDivTextBox)
        Me.ToolsAvgColor.Controls.Add(Me.Label226)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorGetIntStdDivLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label228)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorIntStdDivLinkLabel)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorIntAvgLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label220)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorIntAvgTextBox)
        Me.ToolsAvgColor.Controls.Add(Me.Label221)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorGetIntAvgLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label223)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorIntAvgLinkLabel)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorSatStdDivLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label215)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorSatStdDivTextBox)
        Me.ToolsAvgColor.Controls.Add(Me.Label216)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorGetSatStdDivLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label218)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorSatStdDivLinkLabel)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorSatAvgLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label210)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorSatAvgTextBox)
        Me.ToolsAvgColor.Controls.Add(Me.Label211)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorGetSatAvgLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label213)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorSatAvgLinkLabel)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorHueStdDivLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label205)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorHueStdDivTextBox)
        Me.ToolsAvgColor.Controls.Add(Me.Label206)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorGetHueStdDivLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label208)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorHueStdDivLinkLabel)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorHueAvgLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label200)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorHueAvgTextBox)
        Me.ToolsAvgColor.Controls.Add(Me.Label201)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorGetHueAvgLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label203)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorHueAvgLinkLabel)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorBlueStdDivLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label195)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorBlueStdDivTextBox)
        Me.ToolsAvgColor.Controls.Add(Me.Label196)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorGetBlueStdDivLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label198)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorBlueStdDivLinkLabel)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorBlueAvgLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label190)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorBlueAvgTextBox)
        Me.ToolsAvgColor.Controls.Add(Me.Label191)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorGetBlueAvgLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label193)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorBlueAvgLinkLabel)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorGreenStdDivLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label185)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorGreenStdDivTextBox)
        Me.ToolsAvgColor.Controls.Add(Me.Label186)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorGetGreenStdDivLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label188)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorGreenStdDivLinkLabel)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorGreenAvgLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label180)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorGreenAvgTextBox)
        Me.ToolsAvgColor.Controls.Add(Me.Label181)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorGetGreenAvgLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label183)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorGreenAvgLinkLabel)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorRedStdDivLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label175)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorRedStdDivTextBox)
        Me.ToolsAvgColor.Controls.Add(Me.Label176)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorGetRedStdDivLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label178)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorRedStdDivLinkLabel)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorRedAvgLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label172)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorRedAvgTextBox)
        Me.ToolsAvgColor.Controls.Add(Me.Label171)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorGetRedAvgLabel)
        Me.ToolsAvgColor.Controls.Add(Me.Label169)
        Me.ToolsAvgColor.Controls.Add(Me.AvgColorRedAvgLinkLabel)
        Me.ToolsAvgColor.Location = New System.Drawing.Point(4, 22)
        Me.ToolsAvgColor.Name = "ToolsAvgColor"
        Me.ToolsAvgColor.Size = New System.Drawing.Size(710, 309)
        Me.ToolsAvgColor.TabIndex = 5
        Me.ToolsAvgColor.Text = "AverageColor"
        Me.ToolsAvgColor.UseVisualStyleBackColor = True
        '
        'AvgColorIntStdDivLabel
        '
        Me.AvgColorIntStdDivLabel.AutoSize = True
        Me.AvgColorIntStdDivLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvgColorIntStdDivLabel.Location = New System.Drawing.Point(458, 307)
        Me.AvgColorIntStdDivLabel.Name = "AvgColorIntStdDivLabel"
        Me.AvgColorIntStdDivLabel.Size = New System.Drawing.Size(173, 11)
        Me.AvgColorIntStdDivLabel.TabIndex = 169
        Me.AvgColorIntStdDivLabel.Text = "IntensityStdDeviation"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(439, 307)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(13, 11)
        Me.Label225.TabIndex = 168
        Me.Label225.Text = ">"
        '
        'AvgColorIntStdDivTextBox
        '
        Me.AvgColorIntStdDivTextBox.Location = New System.Drawing.Point(296, 303)
        Me.AvgColorIntStdDivTextBox.Name = "AvgColorIntStdDivTextBox"
        Me.AvgColorIntStdDivTextBox.Size = New System.Drawing.Size(137, 20)
        Me.AvgColorIntStdDivTextBox.TabIndex = 167
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(277, 308)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(13, 11)
        Me.Label226.TabIndex = 166
        Me.Label226.Text = "<"
        '
        'AvgColorGetIntStdDivLabel
        '
        Me.AvgColorGetIntStdDivLabel.AutoSize = True
        Me.AvgColorGetIntStdDivLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvgColorGetIntStdDivLabel.Location = New System.Drawing.Point(74, 308)
        Me.AvgColorGetIntStdDivLabel.Name = "AvgColorGetIntStdDivLabel"
        Me.AvgColorGetIntStdDivLabel.Size = New System.Drawing.Size(197, 11)
        Me.AvgColorGetIntStdDivLabel.TabIndex = 165
        Me.AvgColorGetIntStdDivLabel.Text = "Get Average_Color_Result"
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Location = New System.Drawing.Point(55, 305)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(19, 13)
        Me.Label228.TabIndex = 164
        Me.Label228.Text = ">>"
        '
        'AvgColorIntStdDivLinkLabel
        '
        Me.AvgColorIntStdDivLinkLabel.AutoSize = True
        Me.AvgColorIntStdDivLinkLabel.Location = New System.Drawing.Point(19, 305)
        Me.AvgColorIntStdDivLinkLabel.Name = "AvgColorIntStdDivLinkLabel"
        Me.AvgColorIntStdDivLinkLabel.Size = New System.Drawing.Size(30, 13)
        Me.AvgColorIntStdDivLinkLabel.TabIndex = 163
        Me.AvgColorIntStdDivLinkLabel.TabStop = True
        Me.AvgColorIntStdDivLinkLabel.Text = "send"
        '
        'AvgColorIntAvgLabel
        '
        Me.AvgColorIntAvgLabel.AutoSize = True
        Me.AvgColorIntAvgLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvgColorIntAvgLabel.Location = New System.Drawing.Point(458, 279)
        Me.AvgColorIntAvgLabel.Name = "AvgColorIntAvgLabel"
        Me.AvgColorIntAvgLabel.Size = New System.Drawing.Size(133, 11)
        Me.AvgColorIntAvgLabel.TabIndex = 162
        Me.AvgColorIntAvgLabel.Text = "IntensityAverage"
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(439, 279)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(13, 11)
        Me.Label220.TabIndex = 161
        Me.Label220.Text = ">"
        '
        'AvgColorIntAvgTextBox
        '
        Me.AvgColorIntAvgTextBox.Location = New System.Drawing.Point(296, 275)
        Me.AvgColorIntAvgTextBox.Name = "AvgColorIntAvgTextBox"
        Me.AvgColorIntAvgTextBox.Size = New System.Drawing.Size(137, 20)
        Me.AvgColorIntAvgTextBox.TabIndex = 160
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(277, 280)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(13, 11)
        Me.Label221.TabIndex = 159
        Me.Label221.Text = "<"
        '
        'AvgColorGetIntAvgLabel
        '
        Me.AvgColorGetIntAvgLabel.AutoSize = True
        Me.AvgColorGetIntAvgLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvgColorGetIntAvgLabel.Location = New System.Drawing.Point(74, 280)
        Me.AvgColorGetIntAvgLabel.Name = "AvgColorGetIntAvgLabel"
        Me.AvgColorGetIntAvgLabel.Size = New System.Drawing.Size(197, 11)
        Me.AvgColorGetIntAvgLabel.TabIndex = 158
        Me.AvgColorGetIntAvgLabel.Text = "Get Average_Color_Result"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(55, 277)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(19, 13)
        Me.Label223.TabIndex = 157
        Me.Label223.Text = ">>"
        '
        'AvgColorIntAvgLinkLabel
        '
        Me.AvgColorIntAvgLinkLabel.AutoSize = True
        Me.AvgColorIntAvgLinkLabel.Location = New System.Drawing.Point(19, 277)
        Me.AvgColorIntAvgLinkLabel.Name = "AvgColorIntAvgLinkLabel"
        Me.AvgColorIntAvgLinkLabel.Size = New System.Drawing.Size(30, 13)
        Me.AvgColorIntAvgLinkLabel.TabIndex = 156
        Me.AvgColorIntAvgLinkLabel.TabStop = True
        Me.AvgColorIntAvgLinkLabel.Text = "send"
        '
        'AvgColorSatStdDivLabel
        '
        Me.AvgColorSatStdDivLabel.AutoSize = True
        Me.AvgColorSatStdDivLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvgColorSatStdDivLabel.Location = New System.Drawing.Point(458, 251)
        Me.AvgColorSatStdDivLabel.Name = "AvgColorSatStdDivLabel"
        Me.AvgColorSatStdDivLabel.Size = New System.Drawing.Size(181, 11)
        Me.AvgColorSatStdDivLabel.TabIndex = 155
        Me.AvgColorSatStdDivLabel.Text = "SaturationStdDeviation"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(439, 251)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(13, 11)
        Me.Label215.TabIndex = 154
        Me.Label215.Text = ">"
        '
        'AvgColorSatStdDivTextBox
        '
        Me.AvgColorSatStdDivTextBox.Location = New System.Drawing.Point(296, 247)
        Me.AvgColorSatStdDivTextBox.Name = "AvgColorSatStdDivTextBox"
        Me.AvgColorSatStdDivTextBox.Size = New System.Drawing.Size(137, 20)
        Me.AvgColorSatStdDivTextBox.TabIndex = 153
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(277, 252)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(13, 11)
        Me.Label216.TabIndex = 152
        Me.Label216.Text = "<"
        '
        'AvgColorGetSatStdDivLabel
        '
        Me.AvgColorGetSatStdDivLabel.AutoSize = True
        Me.AvgColorGetSatStdDivLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvgColorGetSatStdDivLabel.Location = New System.Drawing.Point(74, 252)
        Me.AvgColorGetSatStdDivLabel.Name = "AvgColorGetSatStdDivLabel"
        Me.AvgColorGetSatStdDivLabel.Size = New System.Drawing.Size(197, 11)
        Me.AvgColorGetSatStdDivLabel.TabIndex = 151
        Me.AvgColorGetSatStdDivLabel.Text = "Get Average_Color_Result"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(55, 249)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(19, 13)
        Me.Label218.TabIndex = 150
        Me.Label218.Text = ">>"
        '
        'AvgColorSatStdDivLinkLabel
        '
        Me.AvgColorSatStdDivLinkLabel.AutoSize = True
        Me.AvgColorSatStdDivLinkLabel.Location = New System.Drawing.Point(19, 249)
        Me.AvgColorSatStdDivLinkLabel.Name = "AvgColorSatStdDivLinkLabel"
        Me.AvgColorSatStdDivLinkLabel.Size = New System.Drawing.Size(30, 13)
        Me.AvgColorSatStdDivLinkLabel.TabIndex = 149
        Me.AvgColorSatStdDivLinkLabel.TabStop = True
        Me.AvgColorSatStdDivLinkLabel.Text = "send"
        '
        'AvgColorSatAvgLabel
        '
        Me.AvgColorSatAvgLabel.AutoSize = True
        Me.AvgColorSatAvgLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvgColorSatAvgLabel.Location = New System.Drawing.Point(458, 223)
        Me.AvgColorSatAvgLabel.Name = "AvgColorSatAvgLabel"
        Me.AvgColorSatAvgLabel.Size = New System.Drawing.Size(141, 11)
        Me.AvgColorSatAvgLabel.TabIndex = 148
        Me.AvgColorSatAvgLabel.Text = "SaturationAverage"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.Location = New System.Drawing.Point(439, 223)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(13, 11)
        Me.Label210.TabIndex = 147
        Me.Label210.Text = ">"
        '
        'AvgColorSatAvgTextBox
        '
        Me.AvgColorSatAvgTextBox.Location = New System.Drawing.Point(296, 219)
        Me.AvgColorSatAvgTextBox.Name = "AvgColorSatAvgTextBox"
        Me.AvgColorSatAvgTextBox.Size = New System.Drawing.Size(137, 20)
        Me.AvgColorSatAvgTextBox.TabIndex = 146
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.Location = New System.Drawing.Point(277, 224)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(13, 11)
        Me.Label211.TabIndex = 145
        Me.Label211.Text = "<"
        '
        'AvgColorGetSatAvgLabel
        '
        Me.AvgColorGetSatAvgLabel.AutoSize = True
        Me.AvgColorGetSatAvgLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvgColorGetSatAvgLabel.Location = New System.Drawing.Point(74, 224)
        Me.AvgColorGetSatAvgLabel.Name = "AvgColorGetSatAvgLabel"
        Me.AvgColorGetSatAvgLabel.Size = New System.Drawing.Size(197, 11)
        Me.AvgColorGetSatAvgLabel.TabIndex = 144
        Me.AvgColorGetSatAvgLabel.Text = "Get Average_Color_Result"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(55, 221)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(19, 13)
        Me.Label213.TabIndex = 143
        Me.Label213.Text = ">>"
        '
        'AvgColorSatAvgLinkLabel
        '
        Me.AvgColorSatAvgLinkLabel.AutoSize = True
        Me.AvgColorSatAvgLinkLabel.Location = New System.Drawing.Point(19, 221)
        Me.AvgColorSatAvgLinkLabel.Name = "AvgColorSatAvgLinkLabel"
        Me.AvgColorSatAvgLinkLabel.Size = New System.Drawing.Size(30, 13)
        Me.AvgColorSatAvgLinkLabel.TabIndex = 142
        Me.AvgColorSatAvgLinkLabel.TabStop = True
        Me.AvgColorSatAvgLinkLabel.Text = "send"
        '
        'AvgColorHueStdDivLabel
        '
        Me.AvgColorHueStdDivLabel.AutoSize = True
        Me.AvgColorHueStdDivLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvgColorHueStdDivLabel.Location = New System.Drawing.Point(458, 197)
        Me.AvgColorHueStdDivLabel.Name = "AvgColorHueStdDivLabel"
        Me.AvgColorHueStdDivLabel.Size = New System.Drawing.Size(125, 11)
        Me.AvgColorHueStdDivLabel.TabIndex = 141
        Me.AvgColorHueStdDivLabel.Text = "HueStdDeviation"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(439, 197)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(13, 11)
        Me.Label205.TabIndex = 140
        Me.Label205.Text = ">"
        '
        'AvgColorHueStdDivTextBox
        '
        Me.AvgColorHueStdDivTextBox.Location = New System.Drawing.Point(296, 193)
        Me.AvgColorHueStdDivTextBox.Name = "AvgColorHueStdDivTextBox"
        Me.AvgColorHueStdDivTextBox.Size = New System.Drawing.Size(137, 20)
        Me.AvgColorHueStdDivTextBox.TabIndex = 139
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(277, 198)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(13, 11)
        Me.Label206.TabIndex = 138
        Me.Label206.Text = "<"
        '
        'AvgColorGetHueStdDivLabel
        '
        Me.AvgColorGetHueStdDivLabel.AutoSize = True
        Me.AvgColorGetHueStdDivLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvgColorGetHueStdDivLabel.Location = New System.Drawing.Point(74, 198)
        Me.AvgColorGetHueStdDivLabel.Name = "AvgColorGetHueStdDivLabel"
        Me.AvgColorGetHueStdDivLabel.Size = New System.Drawing.Size(197, 11)
        Me.AvgColorGetHueStdDivLabel.TabIndex = 137
        Me.AvgColorGetHueStdDivLabel.Text = "Get Average_Color_Result"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Location = New System.Drawing.Point(55, 195)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(19, 13)
        Me.Label208.TabIndex = 136
        Me.Label208.Text = ">>"
        '
        'AvgColorHueStdDivLinkLabel
        '
        Me.AvgColorHueStdDivLinkLabel.AutoSize = True
        Me.AvgColorHueStdDivLinkLabel.Location = New System.Drawing.Point(19, 195)
        Me.AvgColorHueStdDivLinkLabel.Name = "AvgColorHueStdDivLinkLabel"
        Me.AvgColorHueStdDivLinkLabel.Size = New System.Drawing.Size(30, 13)
        Me.AvgColorHueStdDivLinkLabel.TabIndex = 135
        Me.AvgColorHueStdDivLinkLabel.TabStop = True
        Me.AvgColorHueStdDivLinkLabel.Text = "send"
        '
        'AvgColorHueAvgLabel
        '
        Me.AvgColorHueAvgLabel.AutoSize = True
        Me.AvgColorHueAvgLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvgColorHueAvgLabel.Location = New System.Drawing.Point(458, 172)
        Me.AvgColorHueAvgLabel.Name = "AvgColorHueAvgLabel"
        Me.AvgColorHueAvgLabel.Size = New System.Drawing.Size(85, 11)
        Me.AvgColorHueAvgLabel.TabIndex = 134
        Me.AvgColorHueAvgLabel.Text = "HueAverage"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(439, 172)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(13, 11)
        Me.Label200.TabIndex = 133
        Me.Label200.Text = ">"
        '
        'AvgColorHueAvgTextBox
        '
        Me.AvgColorHueAvgTextBox.Location = New System.Drawing.Point(296, 168)
        Me.AvgColorHueAvgTextBox.Name = "AvgColorHueAvgTextBox"
        Me.AvgColorHueAvgTextBox.Size = New System.Drawing.Size(137, 20)
        Me.AvgColorHueAvgTextBox.TabIndex = 132
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(277, 173)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(13, 11)
        Me.Label201.TabIndex = 131
        Me.Label201.Text = "<"
        '
        'AvgColorGetHueAvgLabel
        '
        Me.AvgColorGetHueAvgLabel.AutoSize = True
        Me.AvgColorGetHueAvgLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvgColorGetHueAvgLabel.Location = New System.Drawing.Point(74, 173)
        Me.AvgColorGetHueAvgLabel.Name = "AvgColorGetHueAvgLabel"
        Me.AvgColorGetHueAvgLabel.Size = New System.Drawing.Size(197, 11)
        Me.AvgColorGetHueAvgLabel.TabIndex = 130
        Me.AvgColorGetHueAvgLabel.Text = "Get Average_Color_Result"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(55, 170)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(19, 13)
        Me.Label203.TabIndex = 129
        Me.Label203.Text = ">>"
        '
        'AvgColorHueAvgLinkLabel
        '
        Me.AvgColorHueAvgLinkLabel.AutoSize = True
        Me.AvgColorHueAvgLinkLabel.Location = New System.Drawing.Point(19, 170)
        Me.AvgColorHueAvgLinkLabel.Name = "AvgColorHueAvgLinkLabel"
        Me.AvgColorHueAvgLinkLabel.Size = New System.Drawing.Size(30, 13)
        Me.AvgColorHueAvgLinkLabel.TabIndex = 128
        Me.AvgColorHueAvgLinkLabel.TabStop = True
        Me.AvgColorHueAvgLinkLabel.Text = "send"
        '
        'AvgColorBlueStdDivLabel
        '
        Me.AvgColorBlueStdDivLabel.AutoSize = True
        Me.AvgColorBlueStdDivLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvgColorBlueStdDivLabel.Location = New System.Drawing.Point(458, 146)
        Me.AvgColorBlueStdDivLabel.Name = "AvgColorBlueStdDivLabel"
        Me.AvgColorBlueStdDivLabel.Size = New System.Drawing.Size(133, 11)
        Me.AvgColorBlueStdDivLabel.TabIndex = 127
        Me.AvgColorBlueStdDivLabel.Text = "BlueStdDeviation"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(439, 146)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(13, 11)
        Me.Label195.TabIndex = 126
        Me.Label195.Text = ">"
        '
        'AvgColorBlueStdDivTextBox
        '
        Me.AvgColorBlueStdDivTextBox.Location = New System.Drawing.Point(296, 142)
        Me.AvgColorBlueStdDivTextBox.Name = "AvgColorBlueStdDivTextBox"
        Me.AvgColorBlueStdDivTextBox.Size = New System.Drawing.Size(137, 20)
        Me.AvgColorBlueStdDivTextBox.TabIndex = 125
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(277, 147)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(13, 11)
        Me.Label196.TabIndex = 124
        Me.Label196.Text = "<"
        '
        'AvgColorGetBlueStdDivLabel
        '
        Me.AvgColorGetBlueStdDivLabel.AutoSize = True
        Me.AvgColorGetBlueStdDivLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvgColorGetBlueStdDivLabel.Location = New System.Drawing.Point(74, 147)
        Me.AvgColorGetBlueStdDivLabel.Name = "AvgColorGetBlueStdDivLabel"
        Me.AvgColorGetBlueStdDivLabel.Size = New System.Drawing.Size(197, 11)
        Me.AvgColorGetBlueStdDivLabel.TabIndex = 123
        Me.AvgColorGetBlueStdDivLabel.Text = "Get Average_Color_Result"
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Location = New System.Drawing.Point(55, 144)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(19, 13)
        Me.Label198.TabIndex = 122
        Me.Label198.Text = ">>"
        '
        'AvgColorBlueStdDivLinkLabel
        '
        Me.AvgColorBlueStdDivLinkLabel.AutoSize = True
        Me.AvgColorBlueStdDivLinkLabel.Location = New System.Drawing.Point(19, 144)
        Me.AvgColorBlueStdDivLinkLabel.Name = "AvgColorBlueStdDivLinkLabel"
        Me.AvgColorBlueStdDivLinkLabel.Size = New System.Drawing.Size(30, 13)
        Me.AvgColorBlueStdDivLinkLabel.TabIndex = 121
        Me.AvgColorBlueStdDivLinkLabel.TabStop = True
        Me.AvgColorBlueStdDivLinkLabel.Text = "send"
        '
        'AvgColorBlueAvgLabel
        '
        Me.AvgColorBlueAvgLabel.AutoSize = True
        Me.AvgColorBlueAvgLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvgColorBlueAvgLabel.Location = New System.Drawing.Point(458, 121)
        Me.AvgColorBlueAvgLabel.Name = "AvgColorBlueAvgLabel"
        Me.AvgColorBlueAvgLabel.Size = New System.Drawing.Size(93, 11)
        Me.AvgColorBlueAvgLabel.TabIndex = 120
        Me.AvgColorBlueAvgLabel.Text = "BlueAverage"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(439, 121)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(13, 11)
    End Sub
End Class
