Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'LinkGetHistoryMinBlemishEdgeLength
        '
        Me.LinkGetHistoryMinBlemishEdgeLength.Location = New System.Drawing.Point(10, 74)
        Me.LinkGetHistoryMinBlemishEdgeLength.Name = "LinkGetHistoryMinBlemishEdgeLength"
        Me.LinkGetHistoryMinBlemishEdgeLength.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMinBlemishEdgeLength.TabIndex = 76
        Me.LinkGetHistoryMinBlemishEdgeLength.TabStop = True
        Me.LinkGetHistoryMinBlemishEdgeLength.Text = "send"
        '
        'LabelGetBlemishHistory4
        '
        Me.LabelGetBlemishHistory4.AutoSize = True
        Me.LabelGetBlemishHistory4.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetBlemishHistory4.Location = New System.Drawing.Point(61, 108)
        Me.LabelGetBlemishHistory4.Name = "LabelGetBlemishHistory4"
        Me.LabelGetBlemishHistory4.Size = New System.Drawing.Size(157, 11)
        Me.LabelGetBlemishHistory4.TabIndex = 80
        Me.LabelGetBlemishHistory4.Text = "Get Blemish_History"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(40, 75)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(19, 13)
        Me.Label93.TabIndex = 78
        Me.Label93.Text = ">>"
        '
        'LinkGetHistoryMaxBlemishEdgeLength
        '
        Me.LinkGetHistoryMaxBlemishEdgeLength.AutoSize = True
        Me.LinkGetHistoryMaxBlemishEdgeLength.Location = New System.Drawing.Point(10, 105)
        Me.LinkGetHistoryMaxBlemishEdgeLength.Name = "LinkGetHistoryMaxBlemishEdgeLength"
        Me.LinkGetHistoryMaxBlemishEdgeLength.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMaxBlemishEdgeLength.TabIndex = 79
        Me.LinkGetHistoryMaxBlemishEdgeLength.TabStop = True
        Me.LinkGetHistoryMaxBlemishEdgeLength.Text = "send"
        '
        'LabelGetBlemishHistory1
        '
        Me.LabelGetBlemishHistory1.AutoSize = True
        Me.LabelGetBlemishHistory1.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetBlemishHistory1.Location = New System.Drawing.Point(61, 12)
        Me.LabelGetBlemishHistory1.Name = "LabelGetBlemishHistory1"
        Me.LabelGetBlemishHistory1.Size = New System.Drawing.Size(157, 11)
        Me.LabelGetBlemishHistory1.TabIndex = 71
        Me.LabelGetBlemishHistory1.Text = "Get Blemish_History"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(40, 44)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(19, 13)
        Me.Label95.TabIndex = 75
        Me.Label95.Text = ">>"
        '
        'LinkGetHistoryMinBlemishCount
        '
        Me.LinkGetHistoryMinBlemishCount.AutoSize = True
        Me.LinkGetHistoryMinBlemishCount.Location = New System.Drawing.Point(10, 9)
        Me.LinkGetHistoryMinBlemishCount.Name = "LinkGetHistoryMinBlemishCount"
        Me.LinkGetHistoryMinBlemishCount.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMinBlemishCount.TabIndex = 70
        Me.LinkGetHistoryMinBlemishCount.TabStop = True
        Me.LinkGetHistoryMinBlemishCount.Text = "send"
        '
        'LabelGetBlemishHistory2
        '
        Me.LabelGetBlemishHistory2.AutoSize = True
        Me.LabelGetBlemishHistory2.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetBlemishHistory2.Location = New System.Drawing.Point(61, 46)
        Me.LabelGetBlemishHistory2.Name = "LabelGetBlemishHistory2"
        Me.LabelGetBlemishHistory2.Size = New System.Drawing.Size(157, 11)
        Me.LabelGetBlemishHistory2.TabIndex = 74
        Me.LabelGetBlemishHistory2.Text = "Get Blemish_History"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(40, 10)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(19, 13)
        Me.Label97.TabIndex = 72
        Me.Label97.Text = ">>"
        '
        'LinkGetHistoryMaxBlemishCount
        '
        Me.LinkGetHistoryMaxBlemishCount.AutoSize = True
        Me.LinkGetHistoryMaxBlemishCount.Location = New System.Drawing.Point(10, 43)
        Me.LinkGetHistoryMaxBlemishCount.Name = "LinkGetHistoryMaxBlemishCount"
        Me.LinkGetHistoryMaxBlemishCount.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMaxBlemishCount.TabIndex = 73
        Me.LinkGetHistoryMaxBlemishCount.TabStop = True
        Me.LinkGetHistoryMaxBlemishCount.Text = "send"
        '
        'TabHistoryMatch
        '
        Me.TabHistoryMatch.Controls.Add(Me.Label129)
        Me.TabHistoryMatch.Controls.Add(Me.Label130)
        Me.TabHistoryMatch.Controls.Add(Me.Label131)
        Me.TabHistoryMatch.Controls.Add(Me.Label132)
        Me.TabHistoryMatch.Controls.Add(Me.Label125)
        Me.TabHistoryMatch.Controls.Add(Me.Label126)
        Me.TabHistoryMatch.Controls.Add(Me.Label127)
        Me.TabHistoryMatch.Controls.Add(Me.Label128)
        Me.TabHistoryMatch.Controls.Add(Me.TextBoxMatchHistoryNameMaxPercent)
        Me.TabHistoryMatch.Controls.Add(Me.LabelMatchHistoryMaxPercent)
        Me.TabHistoryMatch.Controls.Add(Me.TextBoxMatchHistoryNameMinPercent)
        Me.TabHistoryMatch.Controls.Add(Me.LabelMatchHistoryMinPercent)
        Me.TabHistoryMatch.Controls.Add(Me.TextBoxMatchHistoryNameMaxCount)
        Me.TabHistoryMatch.Controls.Add(Me.LabelMatchHistoryMaxCount)
        Me.TabHistoryMatch.Controls.Add(Me.TextBoxMatchHistoryNameMinCount)
        Me.TabHistoryMatch.Controls.Add(Me.LabelMatchHistoryMinCount)
        Me.TabHistoryMatch.Controls.Add(Me.LabelGetMatchHistory3)
        Me.TabHistoryMatch.Controls.Add(Me.Label99)
        Me.TabHistoryMatch.Controls.Add(Me.LinkGetHistoryMinMatchPercent)
        Me.TabHistoryMatch.Controls.Add(Me.LabelGetMatchHistory4)
        Me.TabHistoryMatch.Controls.Add(Me.Label101)
        Me.TabHistoryMatch.Controls.Add(Me.LinkGetHistoryMaxMatchPercent)
        Me.TabHistoryMatch.Controls.Add(Me.LabelGetMatchHistory1)
        Me.TabHistoryMatch.Controls.Add(Me.Label103)
        Me.TabHistoryMatch.Controls.Add(Me.LinkGetHistoryMinMatchCount)
        Me.TabHistoryMatch.Controls.Add(Me.LabelGetMatchHistory2)
        Me.TabHistoryMatch.Controls.Add(Me.Label105)
        Me.TabHistoryMatch.Controls.Add(Me.LinkGetHistoryMaxMatchCount)
        Me.TabHistoryMatch.Location = New System.Drawing.Point(4, 22)
        Me.TabHistoryMatch.Name = "TabHistoryMatch"
        Me.TabHistoryMatch.Size = New System.Drawing.Size(710, 307)
        Me.TabHistoryMatch.TabIndex = 3
        Me.TabHistoryMatch.Text = "Match"
        Me.TabHistoryMatch.UseVisualStyleBackColor = True
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(211, 109)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(13, 11)
        Me.Label129.TabIndex = 105
        Me.Label129.Text = "<"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(211, 78)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(13, 11)
        Me.Label130.TabIndex = 104
        Me.Label130.Text = "<"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(211, 43)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(13, 11)
        Me.Label131.TabIndex = 103
        Me.Label131.Text = "<"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(211, 12)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(13, 11)
        Me.Label132.TabIndex = 102
        Me.Label132.Text = "<"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(373, 114)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(13, 11)
        Me.Label125.TabIndex = 101
        Me.Label125.Text = ">"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(373, 83)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(13, 11)
        Me.Label126.TabIndex = 100
        Me.Label126.Text = ">"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(373, 48)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(13, 11)
        Me.Label127.TabIndex = 99
        Me.Label127.Text = ">"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(373, 17)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(13, 11)
        Me.Label128.TabIndex = 98
        Me.Label128.Text = ">"
        '
        'TextBoxMatchHistoryNameMaxPercent
        '
        Me.TextBoxMatchHistoryNameMaxPercent.Location = New System.Drawing.Point(230, 109)
        Me.TextBoxMatchHistoryNameMaxPercent.Name = "TextBoxMatchHistoryNameMaxPercent"
        Me.TextBoxMatchHistoryNameMaxPercent.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxMatchHistoryNameMaxPercent.TabIndex = 97
        '
        'LabelMatchHistoryMaxPercent
        '
        Me.LabelMatchHistoryMaxPercent.AutoSize = True
        Me.LabelMatchHistoryMaxPercent.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMatchHistoryMaxPercent.Location = New System.Drawing.Point(392, 114)
        Me.LabelMatchHistoryMaxPercent.Name = "LabelMatchHistoryMaxPercent"
        Me.LabelMatchHistoryMaxPercent.Size = New System.Drawing.Size(85, 11)
        Me.LabelMatchHistoryMaxPercent.TabIndex = 96
        Me.LabelMatchHistoryMaxPercent.Text = "MaxPercent"
        '
        'TextBoxMatchHistoryNameMinPercent
        '
        Me.TextBoxMatchHistoryNameMinPercent.Location = New System.Drawing.Point(230, 78)
        Me.TextBoxMatchHistoryNameMinPercent.Name = "TextBoxMatchHistoryNameMinPercent"
        Me.TextBoxMatchHistoryNameMinPercent.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxMatchHistoryNameMinPercent.TabIndex = 95
        '
        'LabelMatchHistoryMinPercent
        '
        Me.LabelMatchHistoryMinPercent.AutoSize = True
        Me.LabelMatchHistoryMinPercent.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMatchHistoryMinPercent.Location = New System.Drawing.Point(392, 83)
        Me.LabelMatchHistoryMinPercent.Name = "LabelMatchHistoryMinPercent"
        Me.LabelMatchHistoryMinPercent.Size = New System.Drawing.Size(85, 11)
        Me.LabelMatchHistoryMinPercent.TabIndex = 94
        Me.LabelMatchHistoryMinPercent.Text = "MinPercent"
        '
        'TextBoxMatchHistoryNameMaxCount
        '
        Me.TextBoxMatchHistoryNameMaxCount.Location = New System.Drawing.Point(230, 43)
        Me.TextBoxMatchHistoryNameMaxCount.Name = "TextBoxMatchHistoryNameMaxCount"
        Me.TextBoxMatchHistoryNameMaxCount.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxMatchHistoryNameMaxCount.TabIndex = 93
        '
        'LabelMatchHistoryMaxCount
        '
        Me.LabelMatchHistoryMaxCount.AutoSize = True
        Me.LabelMatchHistoryMaxCount.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMatchHistoryMaxCount.Location = New System.Drawing.Point(392, 48)
        Me.LabelMatchHistoryMaxCount.Name = "LabelMatchHistoryMaxCount"
        Me.LabelMatchHistoryMaxCount.Size = New System.Drawing.Size(69, 11)
        Me.LabelMatchHistoryMaxCount.TabIndex = 92
        Me.LabelMatchHistoryMaxCount.Text = "MaxCount"
        '
        'TextBoxMatchHistoryNameMinCount
        '
        Me.TextBoxMatchHistoryNameMinCount.Location = New System.Drawing.Point(230, 12)
        Me.TextBoxMatchHistoryNameMinCount.Name = "TextBoxMatchHistoryNameMinCount"
        Me.TextBoxMatchHistoryNameMinCount.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxMatchHistoryNameMinCount.TabIndex = 91
        '
        'LabelMatchHistoryMinCount
        '
        Me.LabelMatchHistoryMinCount.AutoSize = True
        Me.LabelMatchHistoryMinCount.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMatchHistoryMinCount.Location = New System.Drawing.Point(392, 17)
        Me.LabelMatchHistoryMinCount.Name = "LabelMatchHistoryMinCount"
        Me.LabelMatchHistoryMinCount.Size = New System.Drawing.Size(69, 11)
        Me.LabelMatchHistoryMinCount.TabIndex = 90
        Me.LabelMatchHistoryMinCount.Text = "MinCount"
        '
        'LabelGetMatchHistory3
        '
        Me.LabelGetMatchHistory3.AutoSize = True
        Me.LabelGetMatchHistory3.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetMatchHistory3.Location = New System.Drawing.Point(61, 83)
        Me.LabelGetMatchHistory3.Name = "LabelGetMatchHistory3"
        Me.LabelGetMatchHistory3.Size = New System.Drawing.Size(141, 11)
        Me.LabelGetMatchHistory3.TabIndex = 77
        Me.LabelGetMatchHistory3.Text = "Get Match_History"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(40, 111)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(19, 13)
        Me.Label99.TabIndex = 81
        Me.Label99.Text = ">>"
        '
        'LinkGetHistoryMinMatchPercent
        '
        Me.LinkGetHistoryMinMatchPercent.AutoSize = True
        Me.LinkGetHistoryMinMatchPercent.Location = New System.Drawing.Point(10, 80)
        Me.LinkGetHistoryMinMatchPercent.Name = "LinkGetHistoryMinMatchPercent"
        Me.LinkGetHistoryMinMatchPercent.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMinMatchPercent.TabIndex = 76
        Me.LinkGetHistoryMinMatchPercent.TabStop = True
        Me.LinkGetHistoryMinMatchPercent.Text = "send"
        '
        'LabelGetMatchHistory4
        '
        Me.LabelGetMatchHistory4.AutoSize = True
        Me.LabelGetMatchHistory4.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetMatchHistory4.Location = New System.Drawing.Point(61, 113)
        Me.LabelGetMatchHistory4.Name = "LabelGetMatchHistory4"
        Me.LabelGetMatchHistory4.Size = New System.Drawing.Size(141, 11)
        Me.LabelGetMatchHistory4.TabIndex = 80
        Me.LabelGetMatchHistory4.Text = "Get Match_History"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(40, 81)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(19, 13)
        Me.Label101.TabIndex = 78
        Me.Label101.Text = ">>"
        '
        'LinkGetHistoryMaxMatchPercent
        '
        Me.LinkGetHistoryMaxMatchPercent.AutoSize = True
        Me.LinkGetHistoryMaxMatchPercent.Location = New System.Drawing.Point(10, 110)
        Me.LinkGetHistoryMaxMatchPercent.Name = "LinkGetHistoryMaxMatchPercent"
        Me.LinkGetHistoryMaxMatchPercent.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMaxMatchPercent.TabIndex = 79
        Me.LinkGetHistoryMaxMatchPercent.TabStop = True
        Me.LinkGetHistoryMaxMatchPercent.Text = "send"
        '
        'LabelGetMatchHistory1
        '
        Me.LabelGetMatchHistory1.AutoSize = True
        Me.LabelGetMatchHistory1.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetMatchHistory1.Location = New System.Drawing.Point(61, 12)
        Me.LabelGetMatchHistory1.Name = "LabelGetMatchHistory1"
        Me.LabelGetMatchHistory1.Size = New System.Drawing.Size(141, 11)
        Me.LabelGetMatchHistory1.TabIndex = 71
        Me.LabelGetMatchHistory1.Text = "Get Match_History"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(40, 46)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(19, 13)
        Me.Label103.TabIndex = 75
        Me.Label103.Text = ">>"
        '
        'LinkGetHistoryMinMatchCount
        '
        Me.LinkGetHistoryMinMatchCount.AutoSize = True
        Me.LinkGetHistoryMinMatchCount.Location = New System.Drawing.Point(10, 9)
        Me.LinkGetHistoryMinMatchCount.Name = "LinkGetHistoryMinMatchCount"
        Me.LinkGetHistoryMinMatchCount.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMinMatchCount.TabIndex = 70
        Me.LinkGetHistoryMinMatchCount.TabStop = True
        Me.LinkGetHistoryMinMatchCount.Text = "send"
        '
        'LabelGetMatchHistory2
        '
        Me.LabelGetMatchHistory2.AutoSize = True
        Me.LabelGetMatchHistory2.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetMatchHistory2.Location = New System.Drawing.Point(61, 48)
        Me.LabelGetMatchHistory2.Name = "LabelGetMatchHistory2"
        Me.LabelGetMatchHistory2.Size = New System.Drawing.Size(141, 11)
        Me.LabelGetMatchHistory2.TabIndex = 74
        Me.LabelGetMatchHistory2.Text = "Get Match_History"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(40, 10)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(19, 13)
        Me.Label105.TabIndex = 72
        Me.Label105.Text = ">>"
        '
        'LinkGetHistoryMaxMatchCount
        '
        Me.LinkGetHistoryMaxMatchCount.AutoSize = True
        Me.LinkGetHistoryMaxMatchCount.Location = New System.Drawing.Point(10, 45)
        Me.LinkGetHistoryMaxMatchCount.Name = "LinkGetHistoryMaxMatchCount"
        Me.LinkGetHistoryMaxMatchCount.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMaxMatchCount.TabIndex = 73
        Me.LinkGetHistoryMaxMatchCount.TabStop = True
        Me.LinkGetHistoryMaxMatchCount.Text = "send"
        '
        'TabHistorySort
        '
        Me.TabHistorySort.Controls.Add(Me.Label137)
        Me.TabHistorySort.Controls.Add(Me.Label138)
        Me.TabHistorySort.Controls.Add(Me.Label139)
        Me.TabHistorySort.Controls.Add(Me.Label140)
        Me.TabHistorySort.Controls.Add(Me.TextBoxSortHistoryNameMaxPercent)
        Me.TabHistorySort.Controls.Add(Me.Label136)
        Me.TabHistorySort.Controls.Add(Me.LabelSortHistoryMaxPercent)
        Me.TabHistorySort.Controls.Add(Me.Label135)
        Me.TabHistorySort.Controls.Add(Me.TextBoxSortHistoryNameMinPercent)
        Me.TabHistorySort.Controls.Add(Me.LabelSortHistoryMinPercent)
        Me.TabHistorySort.Controls.Add(Me.Label134)
        Me.TabHistorySort.Controls.Add(Me.TextBoxSortHistoryNameMaxCount)
        Me.TabHistorySort.Controls.Add(Me.LabelSortHistoryMaxCount)
        Me.TabHistorySort.Controls.Add(Me.Label133)
        Me.TabHistorySort.Controls.Add(Me.TextBoxSortHistoryNameMinCount)
        Me.TabHistorySort.Controls.Add(Me.LabelSortHistoryMinCount)
        Me.TabHistorySort.Controls.Add(Me.LabelGetSortHistory3)
        Me.TabHistorySort.Controls.Add(Me.Label107)
        Me.TabHistorySort.Controls.Add(Me.LinkGetHistoryMinSortPercent)
        Me.TabHistorySort.Controls.Add(Me.LabelGetSortHistory4)
        Me.TabHistorySort.Controls.Add(Me.Label109)
        Me.TabHistorySort.Controls.Add(Me.LinkGetHistoryMaxSortPercent)
        Me.TabHistorySort.Controls.Add(Me.LabelGetSortHistory1)
        Me.TabHistorySort.Controls.Add(Me.Label111)
        Me.TabHistorySort.Controls.Add(Me.LinkGetHistoryMinSortCount)
        Me.TabHistorySort.Controls.Add(Me.LabelGetSortHistory2)
        Me.TabHistorySort.Controls.Add(Me.Label113)
        Me.TabHistorySort.Controls.Add(Me.LinkGetHistoryMaxSortCount)
        Me.TabHistorySort.Location = New System.Drawing.Point(4, 22)
        Me.TabHistorySort.Name = "TabHistorySort"
        Me.TabHistorySort.Size = New System.Drawing.Size(710, 307)
        Me.TabHistorySort.TabIndex = 5
        Me.TabHistorySort.Text = "Sort"
        Me.TabHistorySort.UseVisualStyleBackColor = True
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(202, 108)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(13, 11)
        Me.Label137.TabIndex = 113
        Me.Label137.Text = "<"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(202, 77)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(13, 11)
        Me.Label138.TabIndex = 112
        Me.Label138.Text = "<"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(202, 42)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(13, 11)
        Me.Label139.TabIndex = 111
        Me.Label139.Text = "<"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(202, 11)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(13, 11)
        Me.Label140.TabIndex = 110
        Me.Label140.Text = "<"
        '
        'TextBoxSortHistoryNameMaxPercent
        '
        Me.TextBoxSortHistoryNameMaxPercent.Location = New System.Drawing.Point(221, 104)
        Me.TextBoxSortHistoryNameMaxPercent.Name = "TextBoxSortHistoryNameMaxPercent"
        Me.TextBoxSortHistoryNameMaxPercent.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxSortHistoryNameMaxPercent.TabIndex = 105
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(364, 109)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(13, 11)
        Me.Label136.TabIndex = 104
        Me.Label136.Text = ">"
        '
        'LabelSortHistoryMaxPercent
        '
        Me.LabelSortHistoryMaxPercent.AutoSize = True
        Me.LabelSortHistoryMaxPercent.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSortHistoryMaxPercent.Location = New System.Drawing.Point(383, 108)
        Me.LabelSortHistoryMaxPercent.Name = "LabelSortHistoryMaxPercent"
        Me.LabelSortHistoryMaxPercent.Size = New System.Drawing.Size(85, 11)
        Me.LabelSortHistoryMaxPercent.TabIndex = 104
        Me.LabelSortHistoryMaxPercent.Text = "MaxPercent"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(364, 78)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(13, 11)
        Me.Label135.TabIndex = 102
        Me.Label135.Text = ">"
        '
        'TextBoxSortHistoryNameMinPercent
        '
        Me.TextBoxSortHistoryNameMinPercent.Location = New System.Drawing.Point(221, 73)
        Me.TextBoxSortHistoryNameMinPercent.Name = "TextBoxSortHistoryNameMinPercent"
        Me.TextBoxSortHistoryNameMinPercent.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxSortHistoryNameMinPercent.TabIndex = 103
        '
        'LabelSortHistoryMinPercent
        '
        Me.LabelSortHistoryMinPercent.AutoSize = True
        Me.LabelSortHistoryMinPercent.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSortHistoryMinPercent.Location = New System.Drawing.Point(383, 77)
        Me.LabelSortHistoryMinPercent.Name = "LabelSortHistoryMinPercent"
        Me.LabelSortHistoryMinPercent.Size = New System.Drawing.Size(85, 11)
        Me.LabelSortHistoryMinPercent.TabIndex = 102
        Me.LabelSortHistoryMinPercent.Text = "MinPercent"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(364, 43)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(13, 11)
        Me.Label134.TabIndex = 100
        Me.Label134.Text = ">"
        '
        'TextBoxSortHistoryNameMaxCount
        '
        Me.TextBoxSortHistoryNameMaxCount.Location = New System.Drawing.Point(221, 38)
        Me.TextBoxSortHistoryNameMaxCount.Name = "TextBoxSortHistoryNameMaxCount"
        Me.TextBoxSortHistoryNameMaxCount.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxSortHistoryNameMaxCount.TabIndex = 101
        '
        'LabelSortHistoryMaxCount
        '
        Me.LabelSortHistoryMaxCount.AutoSize = True
        Me.LabelSortHistoryMaxCount.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSortHistoryMaxCount.Location = New System.Drawing.Point(383, 42)
        Me.LabelSortHistoryMaxCount.Name = "LabelSortHistoryMaxCount"
        Me.LabelSortHistoryMaxCount.Size = New System.Drawing.Size(69, 11)
        Me.LabelSortHistoryMaxCount.TabIndex = 100
        Me.LabelSortHistoryMaxCount.Text = "MaxCount"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(364, 12)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(13, 11)
        Me.Label133.TabIndex = 98
        Me.Label133.Text = ">"
        '
        'TextBoxSortHistoryNameMinCount
        '
        Me.TextBoxSortHistoryNameMinCount.Location = New System.Drawing.Point(221, 7)
        Me.TextBoxSortHistoryNameMinCount.Name = "TextBoxSortHistoryNameMinCount"
        Me.TextBoxSortHistoryNameMinCount.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxSortHistoryNameMinCount.TabIndex = 99
        '
        'LabelSortHistoryMinCount
        '
        Me.LabelSortHistoryMinCount.AutoSize = True
        Me.LabelSortHistoryMinCount.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSortHistoryMinCount.Location = New System.Drawing.Point(383, 11)
        Me.LabelSortHistoryMinCount.Name = "LabelSortHistoryMinCount"
        Me.LabelSortHistoryMinCount.Size = New System.Drawing.Size(69, 11)
        Me.LabelSortHistoryMinCount.TabIndex = 98
        Me.LabelSortHistoryMinCount.Text = "MinCount"
        '
        'LabelGetSortHistory3
        '
        Me.LabelGetSortHistory3.AutoSize = True
        Me.LabelGetSortHistory3.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetSortHistory3.Location = New System.Drawing.Point(61, 79)
        Me.LabelGetSortHistory3.Name = "LabelGetSortHistory3"
        Me.LabelGetSortHistory3.Size = New System.Drawing.Size(133, 11)
        Me.LabelGetSortHistory3.TabIndex = 77
        Me.LabelGetSortHistory3.Text = "Get Sort_History"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(40, 109)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(19, 13)
        Me.Label107.TabIndex = 81
        Me.Label107.Text = ">>"
        '
        'LinkGetHistoryMinSortPercent
        '
        Me.LinkGetHistoryMinSortPercent.AutoSize = True
        Me.LinkGetHistoryMinSortPercent.Location = New System.Drawing.Point(10, 76)
        Me.LinkGetHistoryMinSortPercent.Name = "LinkGetHistoryMinSortPercent"
        Me.LinkGetHistoryMinSortPercent.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMinSortPercent.TabIndex = 76
        Me.LinkGetHistoryMinSortPercent.TabStop = True
        Me.LinkGetHistoryMinSortPercent.Text = "send"
        '
        'LabelGetSortHistory4
        '
        Me.LabelGetSortHistory4.AutoSize = True
        Me.LabelGetSortHistory4.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetSortHistory4.Location = New System.Drawing.Point(61, 111)
        Me.LabelGetSortHistory4.Name = "LabelGetSortHistory4"
        Me.LabelGetSortHistory4.Size = New System.Drawing.Size(133, 11)
        Me.LabelGetSortHistory4.TabIndex = 80
        Me.LabelGetSortHistory4.Text = "Get Sort_History"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(40, 77)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(19, 13)
        Me.Label109.TabIndex = 78
        Me.Label109.Text = ">>"
        '
        'LinkGetHistoryMaxSortPercent
        '
        Me.LinkGetHistoryMaxSortPercent.AutoSize = True
        Me.LinkGetHistoryMaxSortPercent.Location = New System.Drawing.Point(10, 108)
        Me.LinkGetHistoryMaxSortPercent.Name = "LinkGetHistoryMaxSortPercent"
        Me.LinkGetHistoryMaxSortPercent.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMaxSortPercent.TabIndex = 79
        Me.LinkGetHistoryMaxSortPercent.TabStop = True
        Me.LinkGetHistoryMaxSortPercent.Text = "send"
        '
        'LabelGetSortHistory1
        '
        Me.LabelGetSortHistory1.AutoSize = True
        Me.LabelGetSortHistory1.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetSortHistory1.Location = New System.Drawing.Point(61, 12)
        Me.LabelGetSortHistory1.Name = "LabelGetSortHistory1"
        Me.LabelGetSortHistory1.Size = New System.Drawing.Size(133, 11)
        Me.LabelGetSortHistory1.TabIndex = 71
        Me.LabelGetSortHistory1.Text = "Get Sort_History"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(40, 44)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(19, 13)
        Me.Label111.TabIndex = 75
        Me.Label111.Text = ">>"
        '
        'LinkGetHistoryMinSortCount
        '
        Me.LinkGetHistoryMinSortCount.AutoSize = True
        Me.LinkGetHistoryMinSortCount.Location = New System.Drawing.Point(10, 9)
        Me.LinkGetHistoryMinSortCount.Name = "LinkGetHistoryMinSortCount"
        Me.LinkGetHistoryMinSortCount.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMinSortCount.TabIndex = 70
        Me.LinkGetHistoryMinSortCount.TabStop = True
        Me.LinkGetHistoryMinSortCount.Text = "send"
        '
        'LabelGetSortHistory2
        '
        Me.LabelGetSortHistory2.AutoSize = True
        Me.LabelGetSortHistory2.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetSortHistory2.Location = New System.Drawing.Point(61, 46)
        Me.LabelGetSortHistory2.Name = "LabelGetSortHistory2"
        Me.LabelGetSortHistory2.Size = New System.Drawing.Size(133, 11)
        Me.LabelGetSortHistory2.TabIndex = 74
        Me.LabelGetSortHistory2.Text = "Get Sort_History"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(40, 10)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(19, 13)
        Me.Label113.TabIndex = 72
        Me.Label113.Text = ">>"
        '
        'LinkGetHistoryMaxSortCount
        '
        Me.LinkGetHistoryMaxSortCount.AutoSize = True
        Me.LinkGetHistoryMaxSortCount.Location = New System.Drawing.Point(10, 43)
        Me.LinkGetHistoryMaxSortCount.Name = "LinkGetHistoryMaxSortCount"
        Me.LinkGetHistoryMaxSortCount.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMaxSortCount.TabIndex = 73
        Me.LinkGetHistoryMaxSortCount.TabStop = True
        Me.LinkGetHistoryMaxSortCount.Text = "send"
        '
        'TabHistoryAvgColor
        '
        Me.TabHistoryAvgColor.AutoScroll = True
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxIntSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label336)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxIntSDTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label337)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMaxIntSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label339)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxIntSDLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinIntSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label331)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinIntSDTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label332)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMinIntSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label334)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinIntSDLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxIntAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label326)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxIntAvgTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label327)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMaxIntAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label329)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxIntAvgLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinIntAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label321)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinIntAvgTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label322)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMinIntAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label324)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinIntAvgLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxSatSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label316)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxSatSDTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label317)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMaxSatSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label319)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxSatSDLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinSatSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label311)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinSatSDTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label312)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMinSatSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label314)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinSatSDLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxSatAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label306)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxSatAvgTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label307)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMaxSatAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label309)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxSatAvgLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinSatAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label301)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinSatAvgTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label302)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMinSatAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label304)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinSatAvgLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxHueSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label296)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxHueSDTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label297)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMaxHueSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label299)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxHueSDLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinHueSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label291)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinHueSDTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label292)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMinHueSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label294)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinHueSDLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxHueAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label286)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxHueAvgTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label287)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMaxHueAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label289)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxHueAvgLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinHueAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label281)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinHueAvgTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label282)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMinHueAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label284)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinHueAvgLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxBlueSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label276)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxBlueSDTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label277)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMaxBlueSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label279)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxBlueSDLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinBlueSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label271)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinBlueSDTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label272)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMinBlueSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label274)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinBlueSDLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxBlueAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label266)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxBlueAvgTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label267)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMaxBlueAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label269)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxBlueAvgLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinBlueAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label261)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinBlueAvgTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label262)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMinBlueAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label264)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinBlueAvgLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxGrnSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label256)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxGrnSDTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label257)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMaxGrnSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label259)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxGrnSDLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinGrnSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label247)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinGrnSDTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label249)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMinGrnSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label254)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinGrnSDLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxGrnAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label234)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxGrnAvgTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label237)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMaxGrnAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label242)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxGrnAvgLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinGrnAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label222)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinGrnAvgTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label224)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMinGrnAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label229)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinGrnAvgLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxRedSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label209)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxRedSDTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label212)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMaxRedSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label217)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxRedSDLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinRedSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label197)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinRedSDTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label199)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMinRedSDLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label204)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinRedSDLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxRedAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label184)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxRedAvgTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label187)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMaxRedAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label192)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMaxRedAvgLinkLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinRedAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label173)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinRedAvgTextBox)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label174)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrGetMinRedAvgLabel)
        Me.TabHistoryAvgColor.Controls.Add(Me.Label179)
        Me.TabHistoryAvgColor.Controls.Add(Me.HisAvgClrMinRedAvgLinkLabel)
        Me.TabHistoryAvgColor.Location = New System.Drawing.Point(4, 22)
        Me.TabHistoryAvgColor.Name = "TabHistoryAvgColor"
        Me.TabHistoryAvgColor.Size = New System.Drawing.Size(710, 307)
        Me.TabHistoryAvgColor.TabIndex = 6
        Me.TabHistoryAvgColor.Text = "Average Color"
        Me.TabHistoryAvgColor.UseVisualStyleBackColor = True
        '
        'HisAvgClrMaxIntSDLabel
        '
        Me.HisAvgClrMaxIntSDLabel.AutoSize = True
        Me.HisAvgClrMaxIntSDLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HisAvgClrMaxIntSDLabel.Location = New System.Drawing.Point(452, 611)
        Me.HisAvgClrMaxIntSDLabel.Name = "HisAvgClrMaxIntSDLabel"
        Me.HisAvgClrMaxIntSDLabel.Size = New System.Drawing.Size(197, 11)
        Me.HisAvgClrMaxIntSDLabel.TabIndex = 260
        Me.HisAvgClrMaxIntSDLabel.Text = "MaxIntensityStdDeviation"
        '
        'Label336
        '
        Me.Label336.AutoSize = True
        Me.Label336.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label336.Location = New System.Drawing.Point(433, 611)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(13, 11)
        Me.Label336.TabIndex = 259
        Me.Label336.Text = ">"
        '
        'HisAvgClrMaxIntSDTextBox
        '
        Me.HisAvgClrMaxIntSDTextBox.Location = New System.Drawing.Point(290, 607)
        Me.HisAvgClrMaxIntSDTextBox.Name = "HisAvgClrMaxIntSDTextBox"
        Me.HisAvgClrMaxIntSDTextBox.Size = New System.Drawing.Size(137, 20)
        Me.HisAvgClrMaxIntSDTextBox.TabIndex = 258
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label337.Location = New System.Drawing.Point(271, 611)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(13, 11)
        Me.Label337.TabIndex = 257
        Me.Label337.Text = "<"
        '
        'HisAvgClrGetMaxIntSDLabel
        '
        Me.HisAvgClrGetMaxIntSDLabel.AutoSize = True
        Me.HisAvgClrGetMaxIntSDLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HisAvgClrGetMaxIntSDLabel.Location = New System.Drawing.Point(68, 611)
        Me.HisAvgClrGetMaxIntSDLabel.Name = "HisAvgClrGetMaxIntSDLabel"
        Me.HisAvgClrGetMaxIntSDLabel.Size = New System.Drawing.Size(205, 11)
        Me.HisAvgClrGetMaxIntSDLabel.TabIndex = 256
        Me.HisAvgClrGetMaxIntSDLabel.Text = "Get Average_Color_History"
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Location = New System.Drawing.Point(49, 609)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(19, 13)
        Me.Label339.TabIndex = 255
        Me.Label339.Text = ">>"
        '
        'HisAvgClrMaxIntSDLinkLabel
        '
        Me.HisAvgClrMaxIntSDLinkLabel.AutoSize = True
        Me.HisAvgClrMaxIntSDLinkLabel.Location = New System.Drawing.Point(13, 609)
        Me.HisAvgClrMaxIntSDLinkLabel.Name = "HisAvgClrMaxIntSDLinkLabel"
        Me.HisAvgClrMaxIntSDLinkLabel.Size = New System.Drawing.Size(30, 13)
        Me.HisAvgClrMaxIntSDLinkLabel.TabIndex = 254
        Me.HisAvgClrMaxIntSDLinkLabel.TabStop = True
        Me.HisAvgClrMaxIntSDLinkLabel.Text = "send"
        '
        'HisAvgClrMinIntSDLabel
        '
        Me.HisAvgClrMinIntSDLabel.AutoSize = True
        Me.HisAvgClrMinIntSDLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HisAvgClrMinIntSDLabel.Location = New System.Drawing.Point(452, 585)
        Me.HisAvgClrMinIntSDLabel.Name = "HisAvgClrMinIntSDLabel"
        Me.HisAvgClrMinIntSDLabel.Size = New System.Drawing.Size(197, 11)
        Me.HisAvgClrMinIntSDLabel.TabIndex = 253
        Me.HisAvgClrMinIntSDLabel.Text = "MinIntensityStdDeviation"
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label331.Location = New System.Drawing.Point(433, 585)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(13, 11)
        Me.Label331.TabIndex = 252
        Me.Label331.Text = ">"
        '
        'HisAvgClrMinIntSDTextBox
        '
        Me.HisAvgClrMinIntSDTextBox.Location = New System.Drawing.Point(290, 581)
        Me.HisAvgClrMinIntSDTextBox.Name = "HisAvgClrMinIntSDTextBox"
        Me.HisAvgClrMinIntSDTextBox.Size = New System.Drawing.Size(137, 20)
        Me.HisAvgClrMinIntSDTextBox.TabIndex = 251
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label332.Location = New System.Drawing.Point(271, 585)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(13, 11)
        Me.Label332.TabIndex = 250
        Me.Label332.Text = "<"
        '
        'HisAvgClrGetMinIntSDLabel
        '
        Me.HisAvgClrGetMinIntSDLabel.AutoSize = True
        Me.HisAvgClrGetMinIntSDLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HisAvgClrGetMinIntSDLabel.Location = New System.Drawing.Point(68, 585)
        Me.HisAvgClrGetMinIntSDLabel.Name = "HisAvgClrGetMinIntSDLabel"
        Me.HisAvgClrGetMinIntSDLabel.Size = New System.Drawing.Size(205, 11)
        Me.HisAvgClrGetMinIntSDLabel.TabIndex = 249
        Me.HisAvgClrGetMinIntSDLabel.Text = "Get Average_Color_History"
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.Location = New System.Drawing.Point(49, 583)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(19, 13)
        Me.Label334.TabIndex = 248
        Me.Label334.Text = ">>"
        '
        'HisAvgClrMinIntSDLinkLabel
        '
        Me.HisAvgClrMinIntSDLinkLabel.AutoSize = True
        Me.HisAvgClrMinIntSDLinkLabel.Location = New System.Drawing.Point(13, 583)
        Me.HisAvgClrMinIntSDLinkLabel.Name = "HisAvgClrMinIntSDLinkLabel"
        Me.HisAvgClrMinIntSDLinkLabel.Size = New System.Drawing.Size(30, 13)
        Me.HisAvgClrMinIntSDLinkLabel.TabIndex = 247
        Me.HisAvgClrMinIntSDLinkLabel.TabStop = True
        Me.HisAvgClrMinIntSDLinkLabel.Text = "send"
        '
        'HisAvgClrMaxIntAvgLabel
        '
        Me.HisAvgClrMaxIntAvgLabel.AutoSize = True
        Me.HisAvgClrMaxIntAvgLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HisAvgClrMaxIntAvgLabel.Location = New System.Drawing.Point(452, 559)
        Me.HisAvgClrMaxIntAvgLabel.Name = "HisAvgClrMaxIntAvgLabel"
        Me.HisAvgClrMaxIntAvgLabel.Size = New System.Drawing.Size(157, 11)
        Me.HisAvgClrMaxIntAvgLabel.TabIndex = 246
        Me.HisAvgClrMaxIntAvgLabel.Text = "MaxIntensityAverage"
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.Location = New System.Drawing.Point(433, 559)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(13, 11)
        Me.Label326.TabIndex = 245
        Me.Label326.Text = ">"
        '
        'HisAvgClrMaxIntAvgTextBox
        '
        Me.HisAvgClrMaxIntAvgTextBox.Location = New System.Drawing.Point(290, 555)
        Me.HisAvgClrMaxIntAvgTextBox.Name = "HisAvgClrMaxIntAvgTextBox"
        Me.HisAvgClrMaxIntAvgTextBox.Size = New System.Drawing.Size(137, 20)
        Me.HisAvgClrMaxIntAvgTextBox.TabIndex = 244
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.Location = New System.Drawing.Point(271, 559)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(13, 11)
        Me.Label327.TabIndex = 243
        Me.Label327.Text = "<"
        '
        'HisAvgClrGetMaxIntAvgLabel
        '
        Me.HisAvgClrGetMaxIntAvgLabel.AutoSize = True
        Me.HisAvgClrGetMaxIntAvgLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HisAvgClrGetMaxIntAvgLabel.Location = New System.Drawing.Point(68, 559)
        Me.HisAvgClrGetMaxIntAvgLabel.Name = "HisAvgClrGetMaxIntAvgLabel"
        Me.HisAvgClrGetMaxIntAvgLabel.Size = New System.Drawing.Size(205, 11)
        Me.HisAvgClrGetMaxIntAvgLabel.TabIndex = 242
        Me.HisAvgClrGetMaxIntAvgLabel.Text = "Get Average_Color_History"
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Location = New System.Drawing.Point(49, 557)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(19, 13)
        Me.Label329.TabIndex = 241
        Me.Label329.Text = ">>"
        '
        'HisAvgClrMaxIntAvgLinkLabel
        '
        Me.HisAvgClrMaxIntAvgLinkLabel.AutoSize = True
        Me.HisAvgClrMaxIntAvgLinkLabel.Location = New System.Drawing.Point(13, 557)
        Me.HisAvgClrMaxIntAvgLinkLabel.Name = "HisAvgClrMaxIntAvgLinkLabel"
        Me.HisAvgClrMaxIntAvgLinkLabel.Size = New System.Drawing.Size(30, 13)
        Me.HisAvgClrMaxIntAvgLinkLabel.TabIndex = 240
        Me.HisAvgClrMaxIntAvgLinkLabel.TabStop = True
        Me.HisAvgClrMaxIntAvgLinkLabel.Text = "send"
        '
        'HisAvgClrMinIntAvgLabel
        '
        Me.HisAvgClrMinIntAvgLabel.AutoSize = True
        Me.HisAvgClrMinIntAvgLabel.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HisAvgClrMinIntAvgLabel.Location = New System.Drawing.Point(452, 533)
        Me.HisAvgClrMinIntAvgLabel.Name = "HisAvgClrMinIntAvgLabel"
        Me.HisAvgClrMinIntAvgLabel.Size = New System.Drawing.Size(157, 11)
        Me.HisAvgClrMinIntAvgLabel.TabIndex = 239
    End Sub
End Class
