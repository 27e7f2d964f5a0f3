Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart2()
        '
        'Label53
        '
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "1.) Press ""Connect"" to establish communications with the Sensor"
        '
        'CommandInfoTab
        '
        Me.CommandInfoTab.Controls.Add(Me.Label22)
        Me.CommandInfoTab.Controls.Add(Me.LabelGetInfoRemoteModelNumber)
        Me.CommandInfoTab.Controls.Add(Me.LinkGetInfoRemoteModelNumber)
        Me.CommandInfoTab.Controls.Add(Me.Label20)
        Me.CommandInfoTab.Controls.Add(Me.LabelGetInfoRemoteSerialNumber)
        Me.CommandInfoTab.Controls.Add(Me.LinkGetInfoRemoteSerialNumber)
        Me.CommandInfoTab.Controls.Add(Me.Label15)
        Me.CommandInfoTab.Controls.Add(Me.LabelGetInfoRemoteConnected)
        Me.CommandInfoTab.Controls.Add(Me.LinkGetInfoRemoteConnected)
        Me.CommandInfoTab.Controls.Add(Me.Label13)
        Me.CommandInfoTab.Controls.Add(Me.LabelGetInfoHourCount)
        Me.CommandInfoTab.Controls.Add(Me.LinkGetInfoHourCount)
        Me.CommandInfoTab.Controls.Add(Me.Label11)
        Me.CommandInfoTab.Controls.Add(Me.LabelGetInfoUpTimer)
        Me.CommandInfoTab.Controls.Add(Me.LinkGetInfoUpTimer)
        Me.CommandInfoTab.Controls.Add(Me.Label9)
        Me.CommandInfoTab.Controls.Add(Me.LabelGetInfoName)
        Me.CommandInfoTab.Controls.Add(Me.LinkGetInfoName)
        Me.CommandInfoTab.Controls.Add(Me.Label7)
        Me.CommandInfoTab.Controls.Add(Me.LabelGetInfoBootNumber)
        Me.CommandInfoTab.Controls.Add(Me.LinkGetInfoBootNumber)
        Me.CommandInfoTab.Controls.Add(Me.Label5)
        Me.CommandInfoTab.Controls.Add(Me.LabelGetInfoSerialNumber)
        Me.CommandInfoTab.Controls.Add(Me.LinkGetInfoSerialNumber)
        Me.CommandInfoTab.Controls.Add(Me.Label3)
        Me.CommandInfoTab.Controls.Add(Me.LabelGetInfoFirmwareVersion)
        Me.CommandInfoTab.Controls.Add(Me.LinkGetInfoFirmwareVersion)
        Me.CommandInfoTab.Controls.Add(Me.Label2)
        Me.CommandInfoTab.Controls.Add(Me.LabelGetInfoModelNumber)
        Me.CommandInfoTab.Controls.Add(Me.LinkGetInfoModelNumber)
        Me.CommandInfoTab.Controls.Add(Me.Label1)
        Me.CommandInfoTab.Controls.Add(Me.LabelGetInfoCompanyName)
        Me.CommandInfoTab.Controls.Add(Me.LinkGetInfoCompanyName)
        Me.CommandInfoTab.Location = New System.Drawing.Point(4, 22)
        Me.CommandInfoTab.Name = "CommandInfoTab"
        Me.CommandInfoTab.Padding = New System.Windows.Forms.Padding(3)
        Me.CommandInfoTab.Size = New System.Drawing.Size(727, 345)
        Me.CommandInfoTab.TabIndex = 0
        Me.CommandInfoTab.Text = "Info"
        Me.CommandInfoTab.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(40, 170)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(19, 13)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = ">>"
        '
        'LabelGetInfoRemoteModelNumber
        '
        Me.LabelGetInfoRemoteModelNumber.AutoSize = True
        Me.LabelGetInfoRemoteModelNumber.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetInfoRemoteModelNumber.Location = New System.Drawing.Point(61, 172)
        Me.LabelGetInfoRemoteModelNumber.Name = "LabelGetInfoRemoteModelNumber"
        Me.LabelGetInfoRemoteModelNumber.Size = New System.Drawing.Size(213, 11)
        Me.LabelGetInfoRemoteModelNumber.TabIndex = 32
        Me.LabelGetInfoRemoteModelNumber.Text = "Get Info RemoteModelNumber"
        '
        'LinkGetInfoRemoteModelNumber
        '
        Me.LinkGetInfoRemoteModelNumber.AutoSize = True
        Me.LinkGetInfoRemoteModelNumber.Location = New System.Drawing.Point(10, 169)
        Me.LinkGetInfoRemoteModelNumber.Name = "LinkGetInfoRemoteModelNumber"
        Me.LinkGetInfoRemoteModelNumber.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetInfoRemoteModelNumber.TabIndex = 31
        Me.LinkGetInfoRemoteModelNumber.TabStop = True
        Me.LinkGetInfoRemoteModelNumber.Text = "send"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(40, 154)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(19, 13)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = ">>"
        '
        'LabelGetInfoRemoteSerialNumber
        '
        Me.LabelGetInfoRemoteSerialNumber.AutoSize = True
        Me.LabelGetInfoRemoteSerialNumber.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetInfoRemoteSerialNumber.Location = New System.Drawing.Point(61, 156)
        Me.LabelGetInfoRemoteSerialNumber.Name = "LabelGetInfoRemoteSerialNumber"
        Me.LabelGetInfoRemoteSerialNumber.Size = New System.Drawing.Size(221, 11)
        Me.LabelGetInfoRemoteSerialNumber.TabIndex = 29
        Me.LabelGetInfoRemoteSerialNumber.Text = "Get Info RemoteSerialNumber"
        '
        'LinkGetInfoRemoteSerialNumber
        '
        Me.LinkGetInfoRemoteSerialNumber.AutoSize = True
        Me.LinkGetInfoRemoteSerialNumber.Location = New System.Drawing.Point(10, 153)
        Me.LinkGetInfoRemoteSerialNumber.Name = "LinkGetInfoRemoteSerialNumber"
        Me.LinkGetInfoRemoteSerialNumber.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetInfoRemoteSerialNumber.TabIndex = 28
        Me.LinkGetInfoRemoteSerialNumber.TabStop = True
        Me.LinkGetInfoRemoteSerialNumber.Text = "send"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(40, 138)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(19, 13)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = ">>"
        '
        'LabelGetInfoRemoteConnected
        '
        Me.LabelGetInfoRemoteConnected.AutoSize = True
        Me.LabelGetInfoRemoteConnected.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetInfoRemoteConnected.Location = New System.Drawing.Point(61, 140)
        Me.LabelGetInfoRemoteConnected.Name = "LabelGetInfoRemoteConnected"
        Me.LabelGetInfoRemoteConnected.Size = New System.Drawing.Size(197, 11)
        Me.LabelGetInfoRemoteConnected.TabIndex = 26
        Me.LabelGetInfoRemoteConnected.Text = "Get Info RemoteConnected"
        '
        'LinkGetInfoRemoteConnected
        '
        Me.LinkGetInfoRemoteConnected.AutoSize = True
        Me.LinkGetInfoRemoteConnected.Location = New System.Drawing.Point(10, 137)
        Me.LinkGetInfoRemoteConnected.Name = "LinkGetInfoRemoteConnected"
        Me.LinkGetInfoRemoteConnected.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetInfoRemoteConnected.TabIndex = 25
        Me.LinkGetInfoRemoteConnected.TabStop = True
        Me.LinkGetInfoRemoteConnected.Text = "send"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(40, 122)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(19, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = ">>"
        '
        'LabelGetInfoHourCount
        '
        Me.LabelGetInfoHourCount.AutoSize = True
        Me.LabelGetInfoHourCount.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetInfoHourCount.Location = New System.Drawing.Point(61, 124)
        Me.LabelGetInfoHourCount.Name = "LabelGetInfoHourCount"
        Me.LabelGetInfoHourCount.Size = New System.Drawing.Size(149, 11)
        Me.LabelGetInfoHourCount.TabIndex = 23
        Me.LabelGetInfoHourCount.Text = "Get Info HourCount"
        '
        'LinkGetInfoHourCount
        '
        Me.LinkGetInfoHourCount.AutoSize = True
        Me.LinkGetInfoHourCount.Location = New System.Drawing.Point(10, 121)
        Me.LinkGetInfoHourCount.Name = "LinkGetInfoHourCount"
        Me.LinkGetInfoHourCount.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetInfoHourCount.TabIndex = 22
        Me.LinkGetInfoHourCount.TabStop = True
        Me.LinkGetInfoHourCount.Text = "send"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(40, 106)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(19, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = ">>"
        '
        'LabelGetInfoUpTimer
        '
        Me.LabelGetInfoUpTimer.AutoSize = True
        Me.LabelGetInfoUpTimer.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetInfoUpTimer.Location = New System.Drawing.Point(61, 108)
        Me.LabelGetInfoUpTimer.Name = "LabelGetInfoUpTimer"
        Me.LabelGetInfoUpTimer.Size = New System.Drawing.Size(133, 11)
        Me.LabelGetInfoUpTimer.TabIndex = 20
        Me.LabelGetInfoUpTimer.Text = "Get Info UpTimer"
        '
        'LinkGetInfoUpTimer
        '
        Me.LinkGetInfoUpTimer.AutoSize = True
        Me.LinkGetInfoUpTimer.Location = New System.Drawing.Point(10, 105)
        Me.LinkGetInfoUpTimer.Name = "LinkGetInfoUpTimer"
        Me.LinkGetInfoUpTimer.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetInfoUpTimer.TabIndex = 19
        Me.LinkGetInfoUpTimer.TabStop = True
        Me.LinkGetInfoUpTimer.Text = "send"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(40, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(19, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = ">>"
        '
        'LabelGetInfoName
        '
        Me.LabelGetInfoName.AutoSize = True
        Me.LabelGetInfoName.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetInfoName.Location = New System.Drawing.Point(61, 92)
        Me.LabelGetInfoName.Name = "LabelGetInfoName"
        Me.LabelGetInfoName.Size = New System.Drawing.Size(109, 11)
        Me.LabelGetInfoName.TabIndex = 17
        Me.LabelGetInfoName.Text = "Get Info Name"
        '
        'LinkGetInfoName
        '
        Me.LinkGetInfoName.AutoSize = True
        Me.LinkGetInfoName.Location = New System.Drawing.Point(10, 89)
        Me.LinkGetInfoName.Name = "LinkGetInfoName"
        Me.LinkGetInfoName.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetInfoName.TabIndex = 16
        Me.LinkGetInfoName.TabStop = True
        Me.LinkGetInfoName.Text = "send"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(40, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = ">>"
        '
        'LabelGetInfoBootNumber
        '
        Me.LabelGetInfoBootNumber.AutoSize = True
        Me.LabelGetInfoBootNumber.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetInfoBootNumber.Location = New System.Drawing.Point(61, 76)
        Me.LabelGetInfoBootNumber.Name = "LabelGetInfoBootNumber"
        Me.LabelGetInfoBootNumber.Size = New System.Drawing.Size(157, 11)
        Me.LabelGetInfoBootNumber.TabIndex = 14
        Me.LabelGetInfoBootNumber.Text = "Get Info BootNumber"
        '
        'LinkGetInfoBootNumber
        '
        Me.LinkGetInfoBootNumber.AutoSize = True
        Me.LinkGetInfoBootNumber.Location = New System.Drawing.Point(10, 73)
        Me.LinkGetInfoBootNumber.Name = "LinkGetInfoBootNumber"
        Me.LinkGetInfoBootNumber.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetInfoBootNumber.TabIndex = 13
        Me.LinkGetInfoBootNumber.TabStop = True
        Me.LinkGetInfoBootNumber.Text = "send"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(40, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(19, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = ">>"
        '
        'LabelGetInfoSerialNumber
        '
        Me.LabelGetInfoSerialNumber.AutoSize = True
        Me.LabelGetInfoSerialNumber.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetInfoSerialNumber.Location = New System.Drawing.Point(61, 60)
        Me.LabelGetInfoSerialNumber.Name = "LabelGetInfoSerialNumber"
        Me.LabelGetInfoSerialNumber.Size = New System.Drawing.Size(173, 11)
        Me.LabelGetInfoSerialNumber.TabIndex = 11
        Me.LabelGetInfoSerialNumber.Text = "Get Info SerialNumber"
        '
        'LinkGetInfoSerialNumber
        '
        Me.LinkGetInfoSerialNumber.AutoSize = True
        Me.LinkGetInfoSerialNumber.Location = New System.Drawing.Point(10, 57)
        Me.LinkGetInfoSerialNumber.Name = "LinkGetInfoSerialNumber"
        Me.LinkGetInfoSerialNumber.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetInfoSerialNumber.TabIndex = 10
        Me.LinkGetInfoSerialNumber.TabStop = True
        Me.LinkGetInfoSerialNumber.Text = "send"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(40, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = ">>"
        '
        'LabelGetInfoFirmwareVersion
        '
        Me.LabelGetInfoFirmwareVersion.AutoSize = True
        Me.LabelGetInfoFirmwareVersion.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetInfoFirmwareVersion.Location = New System.Drawing.Point(61, 44)
        Me.LabelGetInfoFirmwareVersion.Name = "LabelGetInfoFirmwareVersion"
        Me.LabelGetInfoFirmwareVersion.Size = New System.Drawing.Size(197, 11)
        Me.LabelGetInfoFirmwareVersion.TabIndex = 8
        Me.LabelGetInfoFirmwareVersion.Text = "Get Info FirmwareVersion"
        '
        'LinkGetInfoFirmwareVersion
        '
        Me.LinkGetInfoFirmwareVersion.AutoSize = True
        Me.LinkGetInfoFirmwareVersion.Location = New System.Drawing.Point(10, 41)
        Me.LinkGetInfoFirmwareVersion.Name = "LinkGetInfoFirmwareVersion"
        Me.LinkGetInfoFirmwareVersion.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetInfoFirmwareVersion.TabIndex = 7
        Me.LinkGetInfoFirmwareVersion.TabStop = True
        Me.LinkGetInfoFirmwareVersion.Text = "send"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(40, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = ">>"
        '
        'LabelGetInfoModelNumber
        '
        Me.LabelGetInfoModelNumber.AutoSize = True
        Me.LabelGetInfoModelNumber.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetInfoModelNumber.Location = New System.Drawing.Point(61, 28)
        Me.LabelGetInfoModelNumber.Name = "LabelGetInfoModelNumber"
        Me.LabelGetInfoModelNumber.Size = New System.Drawing.Size(165, 11)
        Me.LabelGetInfoModelNumber.TabIndex = 5
        Me.LabelGetInfoModelNumber.Text = "Get Info ModelNumber"
        '
        'LinkGetInfoModelNumber
        '
        Me.LinkGetInfoModelNumber.AutoSize = True
        Me.LinkGetInfoModelNumber.Location = New System.Drawing.Point(10, 25)
        Me.LinkGetInfoModelNumber.Name = "LinkGetInfoModelNumber"
        Me.LinkGetInfoModelNumber.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetInfoModelNumber.TabIndex = 4
        Me.LinkGetInfoModelNumber.TabStop = True
        Me.LinkGetInfoModelNumber.Text = "send"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(40, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = ">>"
        '
        'LabelGetInfoCompanyName
        '
        Me.LabelGetInfoCompanyName.AutoSize = True
        Me.LabelGetInfoCompanyName.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetInfoCompanyName.Location = New System.Drawing.Point(61, 12)
        Me.LabelGetInfoCompanyName.Name = "LabelGetInfoCompanyName"
        Me.LabelGetInfoCompanyName.Size = New System.Drawing.Size(165, 11)
        Me.LabelGetInfoCompanyName.TabIndex = 2
        Me.LabelGetInfoCompanyName.Text = "Get Info CompanyName"
        '
        'LinkGetInfoCompanyName
        '
        Me.LinkGetInfoCompanyName.AutoSize = True
        Me.LinkGetInfoCompanyName.Location = New System.Drawing.Point(10, 9)
        Me.LinkGetInfoCompanyName.Name = "LinkGetInfoCompanyName"
        Me.LinkGetInfoCompanyName.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetInfoCompanyName.TabIndex = 1
        Me.LinkGetInfoCompanyName.TabStop = True
        Me.LinkGetInfoCompanyName.Text = "send"
        '
        'CommandHistoryTab
        '
        Me.CommandHistoryTab.Controls.Add(Me.TabControl2)
        Me.CommandHistoryTab.Location = New System.Drawing.Point(4, 22)
        Me.CommandHistoryTab.Name = "CommandHistoryTab"
        Me.CommandHistoryTab.Padding = New System.Windows.Forms.Padding(3)
        Me.CommandHistoryTab.Size = New System.Drawing.Size(727, 345)
        Me.CommandHistoryTab.TabIndex = 1
        Me.CommandHistoryTab.Text = "History"
        Me.CommandHistoryTab.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabHistoryMisc)
        Me.TabControl2.Controls.Add(Me.TabHistoryBarcode)
        Me.TabControl2.Controls.Add(Me.TabHistoryArea)
        Me.TabControl2.Controls.Add(Me.TabHistoryBlemish)
        Me.TabControl2.Controls.Add(Me.TabHistoryMatch)
        Me.TabControl2.Controls.Add(Me.TabHistorySort)
        Me.TabControl2.Controls.Add(Me.TabHistoryAvgColor)
        Me.TabControl2.Controls.Add(Me.TabHistoryColorCmp)
        Me.TabControl2.Controls.Add(Me.TabHistoryColorArea)
        Me.TabControl2.Location = New System.Drawing.Point(9, 7)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(718, 333)
        Me.TabControl2.TabIndex = 64
        '
        'TabHistoryMisc
        '
        Me.TabHistoryMisc.Controls.Add(Me.LabelGetHistoryPassed)
        Me.TabHistoryMisc.Controls.Add(Me.Label25)
        Me.TabHistoryMisc.Controls.Add(Me.Label24)
        Me.TabHistoryMisc.Controls.Add(Me.LabelDoHistoryClear)
        Me.TabHistoryMisc.Controls.Add(Me.LinkDoHistoryClear)
        Me.TabHistoryMisc.Controls.Add(Me.LinkGetHistoryPassed)
        Me.TabHistoryMisc.Controls.Add(Me.LabelGetHistoryTotalFrames)
        Me.TabHistoryMisc.Controls.Add(Me.Label44)
        Me.TabHistoryMisc.Controls.Add(Me.LinkGetHistoryTotalFrames)
        Me.TabHistoryMisc.Controls.Add(Me.LinkGetHistoryFailed)
        Me.TabHistoryMisc.Controls.Add(Me.LabelGetHistoryFailed)
        Me.TabHistoryMisc.Controls.Add(Me.Label42)
        Me.TabHistoryMisc.Controls.Add(Me.LinkGetHistoryMissedTriggers)
        Me.TabHistoryMisc.Controls.Add(Me.LabelGetHistoryMissedTriggers)
        Me.TabHistoryMisc.Controls.Add(Me.Label40)
        Me.TabHistoryMisc.Controls.Add(Me.Label32)
        Me.TabHistoryMisc.Controls.Add(Me.LabelGetHistoryMaxInspectionTime)
        Me.TabHistoryMisc.Controls.Add(Me.LinkGetHistoryMaxInspectionTime)
        Me.TabHistoryMisc.Controls.Add(Me.LinkGetHistoryMinInspectionTime)
        Me.TabHistoryMisc.Controls.Add(Me.Label34)
        Me.TabHistoryMisc.Controls.Add(Me.LabelGetHistoryMinInspectionTime)
        Me.TabHistoryMisc.Location = New System.Drawing.Point(4, 22)
        Me.TabHistoryMisc.Name = "TabHistoryMisc"
        Me.TabHistoryMisc.Padding = New System.Windows.Forms.Padding(3)
        Me.TabHistoryMisc.Size = New System.Drawing.Size(710, 307)
        Me.TabHistoryMisc.TabIndex = 0
        Me.TabHistoryMisc.Text = "Misc."
        Me.TabHistoryMisc.UseVisualStyleBackColor = True
        '
        'LabelGetHistoryPassed
        '
        Me.LabelGetHistoryPassed.AutoSize = True
        Me.LabelGetHistoryPassed.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetHistoryPassed.Location = New System.Drawing.Point(61, 12)
        Me.LabelGetHistoryPassed.Name = "LabelGetHistoryPassed"
        Me.LabelGetHistoryPassed.Size = New System.Drawing.Size(149, 11)
        Me.LabelGetHistoryPassed.TabIndex = 32
        Me.LabelGetHistoryPassed.Text = "Get History Passed"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(40, 108)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(19, 13)
        Me.Label25.TabIndex = 60
        Me.Label25.Text = ">>"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(40, 58)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(19, 13)
        Me.Label24.TabIndex = 63
        Me.Label24.Text = ">>"
        '
        'LabelDoHistoryClear
        '
        Me.LabelDoHistoryClear.AutoSize = True
        Me.LabelDoHistoryClear.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDoHistoryClear.Location = New System.Drawing.Point(62, 110)
        Me.LabelDoHistoryClear.Name = "LabelDoHistoryClear"
        Me.LabelDoHistoryClear.Size = New System.Drawing.Size(133, 11)
        Me.LabelDoHistoryClear.TabIndex = 59
        Me.LabelDoHistoryClear.Text = "Do History Clear"
        '
        'LinkDoHistoryClear
        '
        Me.LinkDoHistoryClear.AutoSize = True
        Me.LinkDoHistoryClear.Location = New System.Drawing.Point(10, 107)
        Me.LinkDoHistoryClear.Name = "LinkDoHistoryClear"
        Me.LinkDoHistoryClear.Size = New System.Drawing.Size(30, 13)
        Me.LinkDoHistoryClear.TabIndex = 58
        Me.LinkDoHistoryClear.TabStop = True
        Me.LinkDoHistoryClear.Text = "send"
        '
        'LinkGetHistoryPassed
        '
        Me.LinkGetHistoryPassed.AutoSize = True
        Me.LinkGetHistoryPassed.Location = New System.Drawing.Point(10, 9)
        Me.LinkGetHistoryPassed.Name = "LinkGetHistoryPassed"
        Me.LinkGetHistoryPassed.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryPassed.TabIndex = 31
        Me.LinkGetHistoryPassed.TabStop = True
        Me.LinkGetHistoryPassed.Text = "send"
        '
        'LabelGetHistoryTotalFrames
        '
        Me.LabelGetHistoryTotalFrames.AutoSize = True
        Me.LabelGetHistoryTotalFrames.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetHistoryTotalFrames.Location = New System.Drawing.Point(61, 60)
        Me.LabelGetHistoryTotalFrames.Name = "LabelGetHistoryTotalFrames"
        Me.LabelGetHistoryTotalFrames.Size = New System.Drawing.Size(189, 11)
        Me.LabelGetHistoryTotalFrames.TabIndex = 62
        Me.LabelGetHistoryTotalFrames.Text = "Get History TotalFrames"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(40, 10)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(19, 13)
        Me.Label44.TabIndex = 33
        Me.Label44.Text = ">>"
        '
        'LinkGetHistoryTotalFrames
        '
        Me.LinkGetHistoryTotalFrames.AutoSize = True
        Me.LinkGetHistoryTotalFrames.Location = New System.Drawing.Point(10, 57)
        Me.LinkGetHistoryTotalFrames.Name = "LinkGetHistoryTotalFrames"
        Me.LinkGetHistoryTotalFrames.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryTotalFrames.TabIndex = 61
        Me.LinkGetHistoryTotalFrames.TabStop = True
        Me.LinkGetHistoryTotalFrames.Text = "send"
        '
        'LinkGetHistoryFailed
        '
        Me.LinkGetHistoryFailed.AutoSize = True
        Me.LinkGetHistoryFailed.Location = New System.Drawing.Point(10, 25)
        Me.LinkGetHistoryFailed.Name = "LinkGetHistoryFailed"
        Me.LinkGetHistoryFailed.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryFailed.TabIndex = 34
        Me.LinkGetHistoryFailed.TabStop = True
        Me.LinkGetHistoryFailed.Text = "send"
        '
        'LabelGetHistoryFailed
        '
        Me.LabelGetHistoryFailed.AutoSize = True
        Me.LabelGetHistoryFailed.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetHistoryFailed.Location = New System.Drawing.Point(61, 28)
        Me.LabelGetHistoryFailed.Name = "LabelGetHistoryFailed"
        Me.LabelGetHistoryFailed.Size = New System.Drawing.Size(149, 11)
        Me.LabelGetHistoryFailed.TabIndex = 35
        Me.LabelGetHistoryFailed.Text = "Get History Failed"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(40, 26)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(19, 13)
        Me.Label42.TabIndex = 36
        Me.Label42.Text = ">>"
        '
        'LinkGetHistoryMissedTriggers
        '
        Me.LinkGetHistoryMissedTriggers.AutoSize = True
        Me.LinkGetHistoryMissedTriggers.Location = New System.Drawing.Point(10, 41)
        Me.LinkGetHistoryMissedTriggers.Name = "LinkGetHistoryMissedTriggers"
        Me.LinkGetHistoryMissedTriggers.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMissedTriggers.TabIndex = 37
        Me.LinkGetHistoryMissedTriggers.TabStop = True
        Me.LinkGetHistoryMissedTriggers.Text = "send"
        '
        'LabelGetHistoryMissedTriggers
        '
        Me.LabelGetHistoryMissedTriggers.AutoSize = True
        Me.LabelGetHistoryMissedTriggers.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetHistoryMissedTriggers.Location = New System.Drawing.Point(61, 44)
        Me.LabelGetHistoryMissedTriggers.Name = "LabelGetHistoryMissedTriggers"
        Me.LabelGetHistoryMissedTriggers.Size = New System.Drawing.Size(213, 11)
        Me.LabelGetHistoryMissedTriggers.TabIndex = 38
        Me.LabelGetHistoryMissedTriggers.Text = "Get History MissedTriggers"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(40, 42)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(19, 13)
        Me.Label40.TabIndex = 39
        Me.Label40.Text = ">>"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(40, 92)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(19, 13)
        Me.Label32.TabIndex = 51
        Me.Label32.Text = ">>"
        '
        'LabelGetHistoryMaxInspectionTime
        '
        Me.LabelGetHistoryMaxInspectionTime.AutoSize = True
        Me.LabelGetHistoryMaxInspectionTime.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetHistoryMaxInspectionTime.Location = New System.Drawing.Point(61, 94)
        Me.LabelGetHistoryMaxInspectionTime.Name = "LabelGetHistoryMaxInspectionTime"
        Me.LabelGetHistoryMaxInspectionTime.Size = New System.Drawing.Size(237, 11)
        Me.LabelGetHistoryMaxInspectionTime.TabIndex = 50
        Me.LabelGetHistoryMaxInspectionTime.Text = "Get History MaxInspectionTime"
        '
        'LinkGetHistoryMaxInspectionTime
        '
        Me.LinkGetHistoryMaxInspectionTime.AutoSize = True
        Me.LinkGetHistoryMaxInspectionTime.Location = New System.Drawing.Point(10, 91)
        Me.LinkGetHistoryMaxInspectionTime.Name = "LinkGetHistoryMaxInspectionTime"
        Me.LinkGetHistoryMaxInspectionTime.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMaxInspectionTime.TabIndex = 49
        Me.LinkGetHistoryMaxInspectionTime.TabStop = True
        Me.LinkGetHistoryMaxInspectionTime.Text = "send"
        '
        'LinkGetHistoryMinInspectionTime
        '
        Me.LinkGetHistoryMinInspectionTime.AutoSize = True
        Me.LinkGetHistoryMinInspectionTime.Location = New System.Drawing.Point(10, 75)
        Me.LinkGetHistoryMinInspectionTime.Name = "LinkGetHistoryMinInspectionTime"
        Me.LinkGetHistoryMinInspectionTime.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMinInspectionTime.TabIndex = 46
        Me.LinkGetHistoryMinInspectionTime.TabStop = True
        Me.LinkGetHistoryMinInspectionTime.Text = "send"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(40, 76)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(19, 13)
        Me.Label34.TabIndex = 48
        Me.Label34.Text = ">>"
        '
        'LabelGetHistoryMinInspectionTime
        '
        Me.LabelGetHistoryMinInspectionTime.AutoSize = True
        Me.LabelGetHistoryMinInspectionTime.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetHistoryMinInspectionTime.Location = New System.Drawing.Point(61, 78)
        Me.LabelGetHistoryMinInspectionTime.Name = "LabelGetHistoryMinInspectionTime"
        Me.LabelGetHistoryMinInspectionTime.Size = New System.Drawing.Size(237, 11)
        Me.LabelGetHistoryMinInspectionTime.TabIndex = 47
        Me.LabelGetHistoryMinInspectionTime.Text = "Get History MinInspectionTime"
        '
        'TabHistoryBarcode
        '
        Me.TabHistoryBarcode.Controls.Add(Me.LabelGetHistoryMinBarcodeCount)
        Me.TabHistoryBarcode.Controls.Add(Me.Label28)
        Me.TabHistoryBarcode.Controls.Add(Me.LinkGetHistoryMinBarcodeCount)
        Me.TabHistoryBarcode.Controls.Add(Me.LabelGetHistoryMaxBarcodeCount)
        Me.TabHistoryBarcode.Controls.Add(Me.Label30)
        Me.TabHistoryBarcode.Controls.Add(Me.LinkGetHistoryMaxBarcodeCount)
        Me.TabHistoryBarcode.Location = New System.Drawing.Point(4, 22)
        Me.TabHistoryBarcode.Name = "TabHistoryBarcode"
        Me.TabHistoryBarcode.Padding = New System.Windows.Forms.Padding(3)
        Me.TabHistoryBarcode.Size = New System.Drawing.Size(710, 307)
        Me.TabHistoryBarcode.TabIndex = 1
        Me.TabHistoryBarcode.Text = "Barcode"
        Me.TabHistoryBarcode.UseVisualStyleBackColor = True
        '
        'LabelGetHistoryMinBarcodeCount
        '
        Me.LabelGetHistoryMinBarcodeCount.AutoSize = True
        Me.LabelGetHistoryMinBarcodeCount.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetHistoryMinBarcodeCount.Location = New System.Drawing.Point(61, 12)
        Me.LabelGetHistoryMinBarcodeCount.Name = "LabelGetHistoryMinBarcodeCount"
        Me.LabelGetHistoryMinBarcodeCount.Size = New System.Drawing.Size(197, 11)
        Me.LabelGetHistoryMinBarcodeCount.TabIndex = 53
        Me.LabelGetHistoryMinBarcodeCount.Text = "Get BCR_History MinCount"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(40, 26)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(19, 13)
        Me.Label28.TabIndex = 57
        Me.Label28.Text = ">>"
        '
        'LinkGetHistoryMinBarcodeCount
        '
        Me.LinkGetHistoryMinBarcodeCount.AutoSize = True
        Me.LinkGetHistoryMinBarcodeCount.Location = New System.Drawing.Point(10, 9)
        Me.LinkGetHistoryMinBarcodeCount.Name = "LinkGetHistoryMinBarcodeCount"
        Me.LinkGetHistoryMinBarcodeCount.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMinBarcodeCount.TabIndex = 52
        Me.LinkGetHistoryMinBarcodeCount.TabStop = True
        Me.LinkGetHistoryMinBarcodeCount.Text = "send"
        '
        'LabelGetHistoryMaxBarcodeCount
        '
        Me.LabelGetHistoryMaxBarcodeCount.AutoSize = True
        Me.LabelGetHistoryMaxBarcodeCount.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetHistoryMaxBarcodeCount.Location = New System.Drawing.Point(61, 28)
        Me.LabelGetHistoryMaxBarcodeCount.Name = "LabelGetHistoryMaxBarcodeCount"
        Me.LabelGetHistoryMaxBarcodeCount.Size = New System.Drawing.Size(197, 11)
        Me.LabelGetHistoryMaxBarcodeCount.TabIndex = 56
        Me.LabelGetHistoryMaxBarcodeCount.Text = "Get BCR_History MaxCount"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(40, 10)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(19, 13)
        Me.Label30.TabIndex = 54
        Me.Label30.Text = ">>"
        '
        'LinkGetHistoryMaxBarcodeCount
        '
        Me.LinkGetHistoryMaxBarcodeCount.AutoSize = True
        Me.LinkGetHistoryMaxBarcodeCount.Location = New System.Drawing.Point(10, 25)
        Me.LinkGetHistoryMaxBarcodeCount.Name = "LinkGetHistoryMaxBarcodeCount"
        Me.LinkGetHistoryMaxBarcodeCount.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMaxBarcodeCount.TabIndex = 55
        Me.LinkGetHistoryMaxBarcodeCount.TabStop = True
        Me.LinkGetHistoryMaxBarcodeCount.Text = "send"
        '
        'TabHistoryArea
        '
        Me.TabHistoryArea.Controls.Add(Me.Label112)
        Me.TabHistoryArea.Controls.Add(Me.Label114)
        Me.TabHistoryArea.Controls.Add(Me.Label115)
        Me.TabHistoryArea.Controls.Add(Me.Label116)
        Me.TabHistoryArea.Controls.Add(Me.Label100)
        Me.TabHistoryArea.Controls.Add(Me.Label104)
        Me.TabHistoryArea.Controls.Add(Me.Label108)
        Me.TabHistoryArea.Controls.Add(Me.Label110)
        Me.TabHistoryArea.Controls.Add(Me.TextBoxAreaHistoryNameMaxArea)
        Me.TabHistoryArea.Controls.Add(Me.LabelHistoryMaxArea)
        Me.TabHistoryArea.Controls.Add(Me.TextBoxAreaHistoryNameMinArea)
        Me.TabHistoryArea.Controls.Add(Me.LabelHistoryMinArea)
        Me.TabHistoryArea.Controls.Add(Me.TextBoxAreaHistoryNameMaxCount)
        Me.TabHistoryArea.Controls.Add(Me.LabelHistoryMaxAreaCount)
        Me.TabHistoryArea.Controls.Add(Me.TextBoxAreaHistoryNameMinCount)
        Me.TabHistoryArea.Controls.Add(Me.LabelHistoryMinAreaCount)
        Me.TabHistoryArea.Controls.Add(Me.LabelGetAreaHistory3)
        Me.TabHistoryArea.Controls.Add(Me.Label88)
        Me.TabHistoryArea.Controls.Add(Me.LinkGetHistoryMinAreaRange)
        Me.TabHistoryArea.Controls.Add(Me.LabelGetAreaHistory4)
        Me.TabHistoryArea.Controls.Add(Me.Label91)
        Me.TabHistoryArea.Controls.Add(Me.LinkGetHistoryMaxAreaRange)
        Me.TabHistoryArea.Controls.Add(Me.LabelGetAreaHistory1)
        Me.TabHistoryArea.Controls.Add(Me.Label87)
        Me.TabHistoryArea.Controls.Add(Me.LinkGetHistoryMinAreaCount)
        Me.TabHistoryArea.Controls.Add(Me.LabelGetAreaHistory2)
        Me.TabHistoryArea.Controls.Add(Me.Label89)
        Me.TabHistoryArea.Controls.Add(Me.LinkGetHistoryMaxAreaCount)
        Me.TabHistoryArea.Location = New System.Drawing.Point(4, 22)
        Me.TabHistoryArea.Name = "TabHistoryArea"
        Me.TabHistoryArea.Size = New System.Drawing.Size(710, 307)
        Me.TabHistoryArea.TabIndex = 2
        Me.TabHistoryArea.Text = "Area"
        Me.TabHistoryArea.UseVisualStyleBackColor = True
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(200, 107)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(13, 11)
        Me.Label112.TabIndex = 85
        Me.Label112.Text = "<"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(200, 76)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(13, 11)
        Me.Label114.TabIndex = 84
        Me.Label114.Text = "<"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(200, 41)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(13, 11)
        Me.Label115.TabIndex = 83
        Me.Label115.Text = "<"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(200, 10)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(13, 11)
        Me.Label116.TabIndex = 82
        Me.Label116.Text = "<"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(362, 108)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(13, 11)
        Me.Label100.TabIndex = 81
        Me.Label100.Text = ">"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(362, 77)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(13, 11)
        Me.Label104.TabIndex = 80
        Me.Label104.Text = ">"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(362, 42)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(13, 11)
        Me.Label108.TabIndex = 79
        Me.Label108.Text = ">"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(362, 11)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(13, 11)
        Me.Label110.TabIndex = 78
        Me.Label110.Text = ">"
        '
        'TextBoxAreaHistoryNameMaxArea
        '
        Me.TextBoxAreaHistoryNameMaxArea.Location = New System.Drawing.Point(219, 104)
        Me.TextBoxAreaHistoryNameMaxArea.Name = "TextBoxAreaHistoryNameMaxArea"
        Me.TextBoxAreaHistoryNameMaxArea.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxAreaHistoryNameMaxArea.TabIndex = 77
        '
        'LabelHistoryMaxArea
        '
        Me.LabelHistoryMaxArea.AutoSize = True
        Me.LabelHistoryMaxArea.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHistoryMaxArea.Location = New System.Drawing.Point(381, 109)
        Me.LabelHistoryMaxArea.Name = "LabelHistoryMaxArea"
        Me.LabelHistoryMaxArea.Size = New System.Drawing.Size(61, 11)
        Me.LabelHistoryMaxArea.TabIndex = 76
        Me.LabelHistoryMaxArea.Text = "MaxArea"
        '
        'TextBoxAreaHistoryNameMinArea
        '
        Me.TextBoxAreaHistoryNameMinArea.Location = New System.Drawing.Point(219, 73)
        Me.TextBoxAreaHistoryNameMinArea.Name = "TextBoxAreaHistoryNameMinArea"
        Me.TextBoxAreaHistoryNameMinArea.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxAreaHistoryNameMinArea.TabIndex = 75
        '
        'LabelHistoryMinArea
        '
        Me.LabelHistoryMinArea.AutoSize = True
        Me.LabelHistoryMinArea.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHistoryMinArea.Location = New System.Drawing.Point(381, 78)
        Me.LabelHistoryMinArea.Name = "LabelHistoryMinArea"
        Me.LabelHistoryMinArea.Size = New System.Drawing.Size(61, 11)
        Me.LabelHistoryMinArea.TabIndex = 74
        Me.LabelHistoryMinArea.Text = "MinArea"
        '
        'TextBoxAreaHistoryNameMaxCount
        '
        Me.TextBoxAreaHistoryNameMaxCount.Location = New System.Drawing.Point(219, 38)
        Me.TextBoxAreaHistoryNameMaxCount.Name = "TextBoxAreaHistoryNameMaxCount"
        Me.TextBoxAreaHistoryNameMaxCount.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxAreaHistoryNameMaxCount.TabIndex = 73
        '
        'LabelHistoryMaxAreaCount
        '
        Me.LabelHistoryMaxAreaCount.AutoSize = True
        Me.LabelHistoryMaxAreaCount.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHistoryMaxAreaCount.Location = New System.Drawing.Point(381, 43)
        Me.LabelHistoryMaxAreaCount.Name = "LabelHistoryMaxAreaCount"
        Me.LabelHistoryMaxAreaCount.Size = New System.Drawing.Size(69, 11)
        Me.LabelHistoryMaxAreaCount.TabIndex = 72
        Me.LabelHistoryMaxAreaCount.Text = "MaxCount"
        '
        'TextBoxAreaHistoryNameMinCount
        '
        Me.TextBoxAreaHistoryNameMinCount.Location = New System.Drawing.Point(219, 7)
        Me.TextBoxAreaHistoryNameMinCount.Name = "TextBoxAreaHistoryNameMinCount"
        Me.TextBoxAreaHistoryNameMinCount.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxAreaHistoryNameMinCount.TabIndex = 71
        '
        'LabelHistoryMinAreaCount
        '
        Me.LabelHistoryMinAreaCount.AutoSize = True
        Me.LabelHistoryMinAreaCount.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHistoryMinAreaCount.Location = New System.Drawing.Point(381, 12)
        Me.LabelHistoryMinAreaCount.Name = "LabelHistoryMinAreaCount"
        Me.LabelHistoryMinAreaCount.Size = New System.Drawing.Size(69, 11)
        Me.LabelHistoryMinAreaCount.TabIndex = 70
        Me.LabelHistoryMinAreaCount.Text = "MinCount"
        '
        'LabelGetAreaHistory3
        '
        Me.LabelGetAreaHistory3.AutoSize = True
        Me.LabelGetAreaHistory3.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetAreaHistory3.Location = New System.Drawing.Point(61, 77)
        Me.LabelGetAreaHistory3.Name = "LabelGetAreaHistory3"
        Me.LabelGetAreaHistory3.Size = New System.Drawing.Size(133, 11)
        Me.LabelGetAreaHistory3.TabIndex = 65
        Me.LabelGetAreaHistory3.Text = "Get Area_History"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(40, 105)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(19, 13)
        Me.Label88.TabIndex = 69
        Me.Label88.Text = ">>"
        '
        'LinkGetHistoryMinAreaRange
        '
        Me.LinkGetHistoryMinAreaRange.AutoSize = True
        Me.LinkGetHistoryMinAreaRange.Location = New System.Drawing.Point(10, 74)
        Me.LinkGetHistoryMinAreaRange.Name = "LinkGetHistoryMinAreaRange"
        Me.LinkGetHistoryMinAreaRange.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMinAreaRange.TabIndex = 64
        Me.LinkGetHistoryMinAreaRange.TabStop = True
        Me.LinkGetHistoryMinAreaRange.Text = "send"
        '
        'LabelGetAreaHistory4
        '
        Me.LabelGetAreaHistory4.AutoSize = True
        Me.LabelGetAreaHistory4.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetAreaHistory4.Location = New System.Drawing.Point(61, 107)
        Me.LabelGetAreaHistory4.Name = "LabelGetAreaHistory4"
        Me.LabelGetAreaHistory4.Size = New System.Drawing.Size(133, 11)
        Me.LabelGetAreaHistory4.TabIndex = 68
        Me.LabelGetAreaHistory4.Text = "Get Area_History"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(40, 75)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(19, 13)
        Me.Label91.TabIndex = 66
        Me.Label91.Text = ">>"
        '
        'LinkGetHistoryMaxAreaRange
        '
        Me.LinkGetHistoryMaxAreaRange.AutoSize = True
        Me.LinkGetHistoryMaxAreaRange.Location = New System.Drawing.Point(10, 104)
        Me.LinkGetHistoryMaxAreaRange.Name = "LinkGetHistoryMaxAreaRange"
        Me.LinkGetHistoryMaxAreaRange.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMaxAreaRange.TabIndex = 67
        Me.LinkGetHistoryMaxAreaRange.TabStop = True
        Me.LinkGetHistoryMaxAreaRange.Text = "send"
        '
        'LabelGetAreaHistory1
        '
        Me.LabelGetAreaHistory1.AutoSize = True
        Me.LabelGetAreaHistory1.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetAreaHistory1.Location = New System.Drawing.Point(61, 12)
        Me.LabelGetAreaHistory1.Name = "LabelGetAreaHistory1"
        Me.LabelGetAreaHistory1.Size = New System.Drawing.Size(133, 11)
        Me.LabelGetAreaHistory1.TabIndex = 59
        Me.LabelGetAreaHistory1.Text = "Get Area_History"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(40, 41)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(19, 13)
        Me.Label87.TabIndex = 63
        Me.Label87.Text = ">>"
        '
        'LinkGetHistoryMinAreaCount
        '
        Me.LinkGetHistoryMinAreaCount.AutoSize = True
        Me.LinkGetHistoryMinAreaCount.Location = New System.Drawing.Point(10, 9)
        Me.LinkGetHistoryMinAreaCount.Name = "LinkGetHistoryMinAreaCount"
        Me.LinkGetHistoryMinAreaCount.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMinAreaCount.TabIndex = 58
        Me.LinkGetHistoryMinAreaCount.TabStop = True
        Me.LinkGetHistoryMinAreaCount.Text = "send"
        '
        'LabelGetAreaHistory2
        '
        Me.LabelGetAreaHistory2.AutoSize = True
        Me.LabelGetAreaHistory2.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetAreaHistory2.Location = New System.Drawing.Point(61, 43)
        Me.LabelGetAreaHistory2.Name = "LabelGetAreaHistory2"
        Me.LabelGetAreaHistory2.Size = New System.Drawing.Size(133, 11)
        Me.LabelGetAreaHistory2.TabIndex = 62
        Me.LabelGetAreaHistory2.Text = "Get Area_History"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(40, 10)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(19, 13)
        Me.Label89.TabIndex = 60
        Me.Label89.Text = ">>"
        '
        'LinkGetHistoryMaxAreaCount
        '
        Me.LinkGetHistoryMaxAreaCount.AutoSize = True
        Me.LinkGetHistoryMaxAreaCount.Location = New System.Drawing.Point(10, 40)
        Me.LinkGetHistoryMaxAreaCount.Name = "LinkGetHistoryMaxAreaCount"
        Me.LinkGetHistoryMaxAreaCount.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMaxAreaCount.TabIndex = 61
        Me.LinkGetHistoryMaxAreaCount.TabStop = True
        Me.LinkGetHistoryMaxAreaCount.Text = "send"
        '
        'TabHistoryBlemish
        '
        Me.TabHistoryBlemish.Controls.Add(Me.Label121)
        Me.TabHistoryBlemish.Controls.Add(Me.Label122)
        Me.TabHistoryBlemish.Controls.Add(Me.Label123)
        Me.TabHistoryBlemish.Controls.Add(Me.Label124)
        Me.TabHistoryBlemish.Controls.Add(Me.Label117)
        Me.TabHistoryBlemish.Controls.Add(Me.Label118)
        Me.TabHistoryBlemish.Controls.Add(Me.Label119)
        Me.TabHistoryBlemish.Controls.Add(Me.Label120)
        Me.TabHistoryBlemish.Controls.Add(Me.TextBoxBlemishHistoryNameMaxEdgeLength)
        Me.TabHistoryBlemish.Controls.Add(Me.LabelBlemishHistoryMaxEdgeLength)
        Me.TabHistoryBlemish.Controls.Add(Me.TextBoxBlemishHistoryNameMinEdgeLength)
        Me.TabHistoryBlemish.Controls.Add(Me.LabelBlemishHistoryMinEdgeLength)
        Me.TabHistoryBlemish.Controls.Add(Me.TextBoxBlemishHistoryNameMaxCount)
        Me.TabHistoryBlemish.Controls.Add(Me.LabelBlemishHistoryMaxCount)
        Me.TabHistoryBlemish.Controls.Add(Me.TextBoxBlemishHistoryNameMinCount)
        Me.TabHistoryBlemish.Controls.Add(Me.LabelBlemishHistoryMinCount)
        Me.TabHistoryBlemish.Controls.Add(Me.LabelGetBlemishHistory3)
        Me.TabHistoryBlemish.Controls.Add(Me.Label90)
        Me.TabHistoryBlemish.Controls.Add(Me.LinkGetHistoryMinBlemishEdgeLength)
        Me.TabHistoryBlemish.Controls.Add(Me.LabelGetBlemishHistory4)
        Me.TabHistoryBlemish.Controls.Add(Me.Label93)
        Me.TabHistoryBlemish.Controls.Add(Me.LinkGetHistoryMaxBlemishEdgeLength)
        Me.TabHistoryBlemish.Controls.Add(Me.LabelGetBlemishHistory1)
        Me.TabHistoryBlemish.Controls.Add(Me.Label95)
        Me.TabHistoryBlemish.Controls.Add(Me.LinkGetHistoryMinBlemishCount)
        Me.TabHistoryBlemish.Controls.Add(Me.LabelGetBlemishHistory2)
        Me.TabHistoryBlemish.Controls.Add(Me.Label97)
        Me.TabHistoryBlemish.Controls.Add(Me.LinkGetHistoryMaxBlemishCount)
        Me.TabHistoryBlemish.Location = New System.Drawing.Point(4, 22)
        Me.TabHistoryBlemish.Name = "TabHistoryBlemish"
        Me.TabHistoryBlemish.Size = New System.Drawing.Size(710, 307)
        Me.TabHistoryBlemish.TabIndex = 4
        Me.TabHistoryBlemish.Text = "Blemish"
        Me.TabHistoryBlemish.UseVisualStyleBackColor = True
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(222, 109)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(13, 11)
        Me.Label121.TabIndex = 97
        Me.Label121.Text = "<"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(222, 78)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(13, 11)
        Me.Label122.TabIndex = 96
        Me.Label122.Text = "<"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(222, 43)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(13, 11)
        Me.Label123.TabIndex = 95
        Me.Label123.Text = "<"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(222, 12)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(13, 11)
        Me.Label124.TabIndex = 94
        Me.Label124.Text = "<"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(384, 113)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(13, 11)
        Me.Label117.TabIndex = 93
        Me.Label117.Text = ">"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(384, 82)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(13, 11)
        Me.Label118.TabIndex = 92
        Me.Label118.Text = ">"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(384, 47)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(13, 11)
        Me.Label119.TabIndex = 91
        Me.Label119.Text = ">"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(384, 16)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(13, 11)
        Me.Label120.TabIndex = 90
        Me.Label120.Text = ">"
        '
        'TextBoxBlemishHistoryNameMaxEdgeLength
        '
        Me.TextBoxBlemishHistoryNameMaxEdgeLength.Location = New System.Drawing.Point(241, 104)
        Me.TextBoxBlemishHistoryNameMaxEdgeLength.Name = "TextBoxBlemishHistoryNameMaxEdgeLength"
        Me.TextBoxBlemishHistoryNameMaxEdgeLength.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxBlemishHistoryNameMaxEdgeLength.TabIndex = 89
        '
        'LabelBlemishHistoryMaxEdgeLength
        '
        Me.LabelBlemishHistoryMaxEdgeLength.AutoSize = True
        Me.LabelBlemishHistoryMaxEdgeLength.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBlemishHistoryMaxEdgeLength.Location = New System.Drawing.Point(403, 112)
        Me.LabelBlemishHistoryMaxEdgeLength.Name = "LabelBlemishHistoryMaxEdgeLength"
        Me.LabelBlemishHistoryMaxEdgeLength.Size = New System.Drawing.Size(109, 11)
        Me.LabelBlemishHistoryMaxEdgeLength.TabIndex = 88
        Me.LabelBlemishHistoryMaxEdgeLength.Text = "MaxEdgeLength"
        '
        'TextBoxBlemishHistoryNameMinEdgeLength
        '
        Me.TextBoxBlemishHistoryNameMinEdgeLength.Location = New System.Drawing.Point(241, 73)
        Me.TextBoxBlemishHistoryNameMinEdgeLength.Name = "TextBoxBlemishHistoryNameMinEdgeLength"
        Me.TextBoxBlemishHistoryNameMinEdgeLength.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxBlemishHistoryNameMinEdgeLength.TabIndex = 87
        '
        'LabelBlemishHistoryMinEdgeLength
        '
        Me.LabelBlemishHistoryMinEdgeLength.AutoSize = True
        Me.LabelBlemishHistoryMinEdgeLength.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBlemishHistoryMinEdgeLength.Location = New System.Drawing.Point(403, 81)
        Me.LabelBlemishHistoryMinEdgeLength.Name = "LabelBlemishHistoryMinEdgeLength"
        Me.LabelBlemishHistoryMinEdgeLength.Size = New System.Drawing.Size(109, 11)
        Me.LabelBlemishHistoryMinEdgeLength.TabIndex = 86
        Me.LabelBlemishHistoryMinEdgeLength.Text = "MinEdgeLength"
        '
        'TextBoxBlemishHistoryNameMaxCount
        '
        Me.TextBoxBlemishHistoryNameMaxCount.Location = New System.Drawing.Point(241, 38)
        Me.TextBoxBlemishHistoryNameMaxCount.Name = "TextBoxBlemishHistoryNameMaxCount"
        Me.TextBoxBlemishHistoryNameMaxCount.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxBlemishHistoryNameMaxCount.TabIndex = 85
        '
        'LabelBlemishHistoryMaxCount
        '
        Me.LabelBlemishHistoryMaxCount.AutoSize = True
        Me.LabelBlemishHistoryMaxCount.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBlemishHistoryMaxCount.Location = New System.Drawing.Point(403, 46)
        Me.LabelBlemishHistoryMaxCount.Name = "LabelBlemishHistoryMaxCount"
        Me.LabelBlemishHistoryMaxCount.Size = New System.Drawing.Size(69, 11)
        Me.LabelBlemishHistoryMaxCount.TabIndex = 84
        Me.LabelBlemishHistoryMaxCount.Text = "MaxCount"
        '
        'TextBoxBlemishHistoryNameMinCount
        '
        Me.TextBoxBlemishHistoryNameMinCount.Location = New System.Drawing.Point(241, 7)
        Me.TextBoxBlemishHistoryNameMinCount.Name = "TextBoxBlemishHistoryNameMinCount"
        Me.TextBoxBlemishHistoryNameMinCount.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxBlemishHistoryNameMinCount.TabIndex = 83
        '
        'LabelBlemishHistoryMinCount
        '
        Me.LabelBlemishHistoryMinCount.AutoSize = True
        Me.LabelBlemishHistoryMinCount.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBlemishHistoryMinCount.Location = New System.Drawing.Point(403, 15)
        Me.LabelBlemishHistoryMinCount.Name = "LabelBlemishHistoryMinCount"
        Me.LabelBlemishHistoryMinCount.Size = New System.Drawing.Size(69, 11)
        Me.LabelBlemishHistoryMinCount.TabIndex = 82
        Me.LabelBlemishHistoryMinCount.Text = "MinCount"
        '
        'LabelGetBlemishHistory3
        '
        Me.LabelGetBlemishHistory3.AutoSize = True
        Me.LabelGetBlemishHistory3.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetBlemishHistory3.Location = New System.Drawing.Point(61, 77)
        Me.LabelGetBlemishHistory3.Name = "LabelGetBlemishHistory3"
        Me.LabelGetBlemishHistory3.Size = New System.Drawing.Size(157, 11)
        Me.LabelGetBlemishHistory3.TabIndex = 77
        Me.LabelGetBlemishHistory3.Text = "Get Blemish_History"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(40, 106)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(19, 13)
        Me.Label90.TabIndex = 81
        Me.Label90.Text = ">>"
        '
        'LinkGetHistoryMinBlemishEdgeLength
        '
        Me.LinkGetHistoryMinBlemishEdgeLength.AutoSize = True
    End Sub

End Class
