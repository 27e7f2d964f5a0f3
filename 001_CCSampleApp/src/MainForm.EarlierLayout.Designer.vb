Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.ConnectButton = New System.Windows.Forms.Button()
        Me.DisconnectButton = New System.Windows.Forms.Button()
        Me.CommandTabControl = New System.Windows.Forms.TabControl()
        Me.CommandHelpTab = New System.Windows.Forms.TabPage()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.CommandInfoTab = New System.Windows.Forms.TabPage()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.LabelGetInfoRemoteModelNumber = New System.Windows.Forms.Label()
        Me.LinkGetInfoRemoteModelNumber = New System.Windows.Forms.LinkLabel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.LabelGetInfoRemoteSerialNumber = New System.Windows.Forms.Label()
        Me.LinkGetInfoRemoteSerialNumber = New System.Windows.Forms.LinkLabel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LabelGetInfoRemoteConnected = New System.Windows.Forms.Label()
        Me.LinkGetInfoRemoteConnected = New System.Windows.Forms.LinkLabel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LabelGetInfoHourCount = New System.Windows.Forms.Label()
        Me.LinkGetInfoHourCount = New System.Windows.Forms.LinkLabel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LabelGetInfoUpTimer = New System.Windows.Forms.Label()
        Me.LinkGetInfoUpTimer = New System.Windows.Forms.LinkLabel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LabelGetInfoName = New System.Windows.Forms.Label()
        Me.LinkGetInfoName = New System.Windows.Forms.LinkLabel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LabelGetInfoBootNumber = New System.Windows.Forms.Label()
        Me.LinkGetInfoBootNumber = New System.Windows.Forms.LinkLabel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelGetInfoSerialNumber = New System.Windows.Forms.Label()
        Me.LinkGetInfoSerialNumber = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelGetInfoFirmwareVersion = New System.Windows.Forms.Label()
        Me.LinkGetInfoFirmwareVersion = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelGetInfoModelNumber = New System.Windows.Forms.Label()
        Me.LinkGetInfoModelNumber = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelGetInfoCompanyName = New System.Windows.Forms.Label()
        Me.LinkGetInfoCompanyName = New System.Windows.Forms.LinkLabel()
        Me.CommandHistoryTab = New System.Windows.Forms.TabPage()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.LabelDoHistoryClear = New System.Windows.Forms.Label()
        Me.LinkDoHistoryClear = New System.Windows.Forms.LinkLabel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.LabelGetHistoryMaxBarcodeCount = New System.Windows.Forms.Label()
        Me.LinkGetHistoryMaxBarcodeCount = New System.Windows.Forms.LinkLabel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.LabelGetHistoryMinBarcodeCount = New System.Windows.Forms.Label()
        Me.LinkGetHistoryMinBarcodeCount = New System.Windows.Forms.LinkLabel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.LabelGetHistoryMaxInspectionTime = New System.Windows.Forms.Label()
        Me.LinkGetHistoryMaxInspectionTime = New System.Windows.Forms.LinkLabel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.LabelGetHistoryMinInspectionTime = New System.Windows.Forms.Label()
        Me.LinkGetHistoryMinInspectionTime = New System.Windows.Forms.LinkLabel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.LabelGetHistoryEndFrameNumber = New System.Windows.Forms.Label()
        Me.LinkGetHistoryEndFrameNumber = New System.Windows.Forms.LinkLabel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.LabelGetHistoryStartFrameNumber = New System.Windows.Forms.Label()
        Me.LinkGetHistoryStartFrameNumber = New System.Windows.Forms.LinkLabel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.LabelGetHistoryMissedTriggers = New System.Windows.Forms.Label()
        Me.LinkGetHistoryMissedTriggers = New System.Windows.Forms.LinkLabel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.LabelGetHistoryFailed = New System.Windows.Forms.Label()
        Me.LinkGetHistoryFailed = New System.Windows.Forms.LinkLabel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.LabelGetHistoryPassed = New System.Windows.Forms.Label()
        Me.LinkGetHistoryPassed = New System.Windows.Forms.LinkLabel()
        Me.CommandStatusTab = New System.Windows.Forms.TabPage()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.LabelDoStatusClearSystemError = New System.Windows.Forms.Label()
        Me.LinkDoStatusClearSystemError = New System.Windows.Forms.LinkLabel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.LabelGetStatusSystemError = New System.Windows.Forms.Label()
        Me.LinkGetStatusSystemError = New System.Windows.Forms.LinkLabel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.LabelGetStatusReady = New System.Windows.Forms.Label()
        Me.LinkGetStatusReady = New System.Windows.Forms.LinkLabel()
        Me.CommandSystemTab = New System.Windows.Forms.TabPage()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LabelDoSystemReboot = New System.Windows.Forms.Label()
        Me.LinkDoSystemReboot = New System.Windows.Forms.LinkLabel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LabelDoSystemSave = New System.Windows.Forms.Label()
        Me.LinkDoSystemSave = New System.Windows.Forms.LinkLabel()
        Me.CommandTriggerTab = New System.Windows.Forms.TabPage()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LabelDoTriggerAbortGated = New System.Windows.Forms.Label()
        Me.LinkDoTriggerAbortGated = New System.Windows.Forms.LinkLabel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LabelDoTriggerGated = New System.Windows.Forms.Label()
        Me.LinkDoTriggerGated = New System.Windows.Forms.LinkLabel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.LabelDoTrigger = New System.Windows.Forms.Label()
        Me.LinkDoTrigger = New System.Windows.Forms.LinkLabel()
        Me.TriggerModeComboBox = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LabelSetTriggerMode = New System.Windows.Forms.Label()
        Me.LinkSetTriggerMode = New System.Windows.Forms.LinkLabel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LabelGetTriggerMode = New System.Windows.Forms.Label()
        Me.LinkGetTriggerMode = New System.Windows.Forms.LinkLabel()
        Me.CommandTeachTab = New System.Windows.Forms.TabPage()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.LabelDoTeach = New System.Windows.Forms.Label()
        Me.LinkDoTeach = New System.Windows.Forms.LinkLabel()
        Me.CommandInspectionTab = New System.Windows.Forms.TabPage()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.LabelGetInspectionExecutionTime = New System.Windows.Forms.Label()
        Me.LinkGetInspectionExecutionTime = New System.Windows.Forms.LinkLabel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.LabelGetInspectionFrameNumber = New System.Windows.Forms.Label()
        Me.LinkGetInspectionFrameNumber = New System.Windows.Forms.LinkLabel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.LabelGetInspectionReadNoRead = New System.Windows.Forms.Label()
        Me.LinkGetInspectionReadNoRead = New System.Windows.Forms.LinkLabel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.LabelGetInspectionStatus = New System.Windows.Forms.Label()
        Me.LinkGetInspectionStatus = New System.Windows.Forms.LinkLabel()
        Me.CommandBarcodeTab = New System.Windows.Forms.TabPage()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.BCRInputCompareMaskTextBox = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.BCRInputCompareDataTextBox = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.LabelGetBCRResultType = New System.Windows.Forms.Label()
        Me.LinkGetBCRResultType = New System.Windows.Forms.LinkLabel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.LabelGetBCRResultData = New System.Windows.Forms.Label()
        Me.LinkGetBCRResultData = New System.Windows.Forms.LinkLabel()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.LabelGetBCRResultCount = New System.Windows.Forms.Label()
        Me.LinkGetBCRResultCount = New System.Windows.Forms.LinkLabel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.LabelSetBCRInputCompareMask = New System.Windows.Forms.Label()
        Me.LinkSetBCRInputCompareMask = New System.Windows.Forms.LinkLabel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.LabelGetBCRInputCompareMask = New System.Windows.Forms.Label()
        Me.LinkGetBCRInputCompareMask = New System.Windows.Forms.LinkLabel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.LabelSetBCRInputCompareData = New System.Windows.Forms.Label()
        Me.LinkSetBCRInputCompareData = New System.Windows.Forms.LinkLabel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.LabelGetBCRInputCompareData = New System.Windows.Forms.Label()
        Me.LinkGetBCRInputCompareData = New System.Windows.Forms.LinkLabel()
        Me.CommandComboBox = New System.Windows.Forms.ComboBox()
        Me.CommandSendButton = New System.Windows.Forms.Button()
        Me.CommunicationLogTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LinkClearCommunicationLog = New System.Windows.Forms.LinkLabel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.CommandTabControl.SuspendLayout()
        Me.CommandHelpTab.SuspendLayout()
        Me.CommandInfoTab.SuspendLayout()
        Me.CommandHistoryTab.SuspendLayout()
        Me.CommandStatusTab.SuspendLayout()
        Me.CommandSystemTab.SuspendLayout()
        Me.CommandTriggerTab.SuspendLayout()
        Me.CommandTeachTab.SuspendLayout()
        Me.CommandInspectionTab.SuspendLayout()
        Me.CommandBarcodeTab.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ConnectButton
        '
        Me.ConnectButton.Location = New System.Drawing.Point(120, 12)
        Me.ConnectButton.Name = "ConnectButton"
        Me.ConnectButton.Size = New System.Drawing.Size(75, 23)
        Me.ConnectButton.TabIndex = 0
        Me.ConnectButton.Text = "Connect"
        Me.ConnectButton.UseVisualStyleBackColor = True
        '
        'DisconnectButton
        '
        Me.DisconnectButton.Location = New System.Drawing.Point(252, 12)
        Me.DisconnectButton.Name = "DisconnectButton"
        Me.DisconnectButton.Size = New System.Drawing.Size(75, 23)
        Me.DisconnectButton.TabIndex = 1
        Me.DisconnectButton.Text = "Disconnect"
        Me.DisconnectButton.UseVisualStyleBackColor = True
        '
        'CommandTabControl
        '
        Me.CommandTabControl.Controls.Add(Me.CommandHelpTab)
        Me.CommandTabControl.Controls.Add(Me.CommandInfoTab)
        Me.CommandTabControl.Controls.Add(Me.CommandHistoryTab)
        Me.CommandTabControl.Controls.Add(Me.CommandStatusTab)
        Me.CommandTabControl.Controls.Add(Me.CommandSystemTab)
        Me.CommandTabControl.Controls.Add(Me.CommandTriggerTab)
        Me.CommandTabControl.Controls.Add(Me.CommandTeachTab)
        Me.CommandTabControl.Controls.Add(Me.CommandInspectionTab)
        Me.CommandTabControl.Controls.Add(Me.CommandBarcodeTab)
        Me.CommandTabControl.Location = New System.Drawing.Point(12, 243)
        Me.CommandTabControl.Name = "CommandTabControl"
        Me.CommandTabControl.SelectedIndex = 0
        Me.CommandTabControl.Size = New System.Drawing.Size(481, 216)
        Me.CommandTabControl.TabIndex = 2
        '
        'CommandHelpTab
        '
        Me.CommandHelpTab.Controls.Add(Me.Label62)
        Me.CommandHelpTab.Controls.Add(Me.Label61)
        Me.CommandHelpTab.Controls.Add(Me.Label60)
        Me.CommandHelpTab.Controls.Add(Me.Label59)
        Me.CommandHelpTab.Controls.Add(Me.Label58)
        Me.CommandHelpTab.Controls.Add(Me.Label57)
        Me.CommandHelpTab.Controls.Add(Me.Label56)
        Me.CommandHelpTab.Controls.Add(Me.Label55)
        Me.CommandHelpTab.Controls.Add(Me.Label54)
        Me.CommandHelpTab.Controls.Add(Me.Label53)
        Me.CommandHelpTab.Location = New System.Drawing.Point(4, 22)
        Me.CommandHelpTab.Name = "CommandHelpTab"
        Me.CommandHelpTab.Size = New System.Drawing.Size(473, 190)
        Me.CommandHelpTab.TabIndex = 8
        Me.CommandHelpTab.Text = "Help"
        Me.CommandHelpTab.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(8, 95)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(246, 17)
        Me.Label62.TabIndex = 9
        Me.Label62.Text = "Example Command Instructions:"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(8, 6)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(246, 17)
        Me.Label61.TabIndex = 8
        Me.Label61.Text = "Manual Command Instructions:"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(46, 147)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(317, 17)
        Me.Label60.TabIndex = 7
        Me.Label60.Text = "NOTE: Examples requiring values have input fields"
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(22, 163)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(412, 17)
        Me.Label59.TabIndex = 6
        Me.Label59.Text = "3.) Review the ""Communication Log"" list box to verify the command was sucessful"
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(22, 130)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(412, 17)
        Me.Label58.TabIndex = 5
        Me.Label58.Text = "2.) Press the ""send"" link next to each desired command example"
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(22, 113)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(412, 17)
        Me.Label57.TabIndex = 4
        Me.Label57.Text = "1.) Select the tab which corresponds to the desired Command Group"
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(22, 74)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(412, 17)
        Me.Label56.TabIndex = 3
        Me.Label56.Text = "4.) Review the ""Communication Log"" list box to verify the command was sucessful"
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(22, 57)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(428, 17)
        Me.Label55.TabIndex = 2
        Me.Label55.Text = "3.) Press ""Send"" button to send command to sensor (End Of Frame added automatical" & _
            "ly)"
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(22, 41)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(412, 17)
        Me.Label54.TabIndex = 1
        Me.Label54.Text = "2.) Enter commands using the ""Command Line"" edit field above"
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(22, 24)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(412, 17)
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
        Me.CommandInfoTab.Size = New System.Drawing.Size(473, 190)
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
        Me.CommandHistoryTab.Controls.Add(Me.Label25)
        Me.CommandHistoryTab.Controls.Add(Me.LabelDoHistoryClear)
        Me.CommandHistoryTab.Controls.Add(Me.LinkDoHistoryClear)
        Me.CommandHistoryTab.Controls.Add(Me.Label28)
        Me.CommandHistoryTab.Controls.Add(Me.LabelGetHistoryMaxBarcodeCount)
        Me.CommandHistoryTab.Controls.Add(Me.LinkGetHistoryMaxBarcodeCount)
        Me.CommandHistoryTab.Controls.Add(Me.Label30)
        Me.CommandHistoryTab.Controls.Add(Me.LabelGetHistoryMinBarcodeCount)
        Me.CommandHistoryTab.Controls.Add(Me.LinkGetHistoryMinBarcodeCount)
        Me.CommandHistoryTab.Controls.Add(Me.Label32)
        Me.CommandHistoryTab.Controls.Add(Me.LabelGetHistoryMaxInspectionTime)
        Me.CommandHistoryTab.Controls.Add(Me.LinkGetHistoryMaxInspectionTime)
        Me.CommandHistoryTab.Controls.Add(Me.Label34)
        Me.CommandHistoryTab.Controls.Add(Me.LabelGetHistoryMinInspectionTime)
        Me.CommandHistoryTab.Controls.Add(Me.LinkGetHistoryMinInspectionTime)
        Me.CommandHistoryTab.Controls.Add(Me.Label36)
        Me.CommandHistoryTab.Controls.Add(Me.LabelGetHistoryEndFrameNumber)
        Me.CommandHistoryTab.Controls.Add(Me.LinkGetHistoryEndFrameNumber)
        Me.CommandHistoryTab.Controls.Add(Me.Label38)
        Me.CommandHistoryTab.Controls.Add(Me.LabelGetHistoryStartFrameNumber)
        Me.CommandHistoryTab.Controls.Add(Me.LinkGetHistoryStartFrameNumber)
        Me.CommandHistoryTab.Controls.Add(Me.Label40)
        Me.CommandHistoryTab.Controls.Add(Me.LabelGetHistoryMissedTriggers)
        Me.CommandHistoryTab.Controls.Add(Me.LinkGetHistoryMissedTriggers)
        Me.CommandHistoryTab.Controls.Add(Me.Label42)
        Me.CommandHistoryTab.Controls.Add(Me.LabelGetHistoryFailed)
        Me.CommandHistoryTab.Controls.Add(Me.LinkGetHistoryFailed)
        Me.CommandHistoryTab.Controls.Add(Me.Label44)
        Me.CommandHistoryTab.Controls.Add(Me.LabelGetHistoryPassed)
        Me.CommandHistoryTab.Controls.Add(Me.LinkGetHistoryPassed)
        Me.CommandHistoryTab.Location = New System.Drawing.Point(4, 22)
        Me.CommandHistoryTab.Name = "CommandHistoryTab"
        Me.CommandHistoryTab.Padding = New System.Windows.Forms.Padding(3)
        Me.CommandHistoryTab.Size = New System.Drawing.Size(473, 190)
        Me.CommandHistoryTab.TabIndex = 1
        Me.CommandHistoryTab.Text = "History"
        Me.CommandHistoryTab.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(40, 154)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(19, 13)
        Me.Label25.TabIndex = 60
        Me.Label25.Text = ">>"
        '
        'LabelDoHistoryClear
        '
        Me.LabelDoHistoryClear.AutoSize = True
        Me.LabelDoHistoryClear.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDoHistoryClear.Location = New System.Drawing.Point(61, 156)
        Me.LabelDoHistoryClear.Name = "LabelDoHistoryClear"
        Me.LabelDoHistoryClear.Size = New System.Drawing.Size(133, 11)
        Me.LabelDoHistoryClear.TabIndex = 59
        Me.LabelDoHistoryClear.Text = "Do History Clear"
        '
        'LinkDoHistoryClear
        '
        Me.LinkDoHistoryClear.AutoSize = True
        Me.LinkDoHistoryClear.Location = New System.Drawing.Point(10, 153)
        Me.LinkDoHistoryClear.Name = "LinkDoHistoryClear"
        Me.LinkDoHistoryClear.Size = New System.Drawing.Size(30, 13)
        Me.LinkDoHistoryClear.TabIndex = 58
        Me.LinkDoHistoryClear.TabStop = True
        Me.LinkDoHistoryClear.Text = "send"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(40, 138)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(19, 13)
        Me.Label28.TabIndex = 57
        Me.Label28.Text = ">>"
        '
        'LabelGetHistoryMaxBarcodeCount
        '
        Me.LabelGetHistoryMaxBarcodeCount.AutoSize = True
        Me.LabelGetHistoryMaxBarcodeCount.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetHistoryMaxBarcodeCount.Location = New System.Drawing.Point(61, 140)
        Me.LabelGetHistoryMaxBarcodeCount.Name = "LabelGetHistoryMaxBarcodeCount"
        Me.LabelGetHistoryMaxBarcodeCount.Size = New System.Drawing.Size(221, 11)
        Me.LabelGetHistoryMaxBarcodeCount.TabIndex = 56
        Me.LabelGetHistoryMaxBarcodeCount.Text = "Get History MaxBarcodeCount"
        '
        'LinkGetHistoryMaxBarcodeCount
        '
        Me.LinkGetHistoryMaxBarcodeCount.AutoSize = True
        Me.LinkGetHistoryMaxBarcodeCount.Location = New System.Drawing.Point(10, 137)
        Me.LinkGetHistoryMaxBarcodeCount.Name = "LinkGetHistoryMaxBarcodeCount"
        Me.LinkGetHistoryMaxBarcodeCount.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMaxBarcodeCount.TabIndex = 55
        Me.LinkGetHistoryMaxBarcodeCount.TabStop = True
        Me.LinkGetHistoryMaxBarcodeCount.Text = "send"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(40, 122)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(19, 13)
        Me.Label30.TabIndex = 54
        Me.Label30.Text = ">>"
        '
        'LabelGetHistoryMinBarcodeCount
        '
        Me.LabelGetHistoryMinBarcodeCount.AutoSize = True
        Me.LabelGetHistoryMinBarcodeCount.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetHistoryMinBarcodeCount.Location = New System.Drawing.Point(61, 124)
        Me.LabelGetHistoryMinBarcodeCount.Name = "LabelGetHistoryMinBarcodeCount"
        Me.LabelGetHistoryMinBarcodeCount.Size = New System.Drawing.Size(221, 11)
        Me.LabelGetHistoryMinBarcodeCount.TabIndex = 53
        Me.LabelGetHistoryMinBarcodeCount.Text = "Get History MinBarcodeCount"
        '
        'LinkGetHistoryMinBarcodeCount
        '
        Me.LinkGetHistoryMinBarcodeCount.AutoSize = True
        Me.LinkGetHistoryMinBarcodeCount.Location = New System.Drawing.Point(10, 121)
        Me.LinkGetHistoryMinBarcodeCount.Name = "LinkGetHistoryMinBarcodeCount"
        Me.LinkGetHistoryMinBarcodeCount.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMinBarcodeCount.TabIndex = 52
        Me.LinkGetHistoryMinBarcodeCount.TabStop = True
        Me.LinkGetHistoryMinBarcodeCount.Text = "send"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(40, 106)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(19, 13)
        Me.Label32.TabIndex = 51
        Me.Label32.Text = ">>"
        '
        'LabelGetHistoryMaxInspectionTime
        '
        Me.LabelGetHistoryMaxInspectionTime.AutoSize = True
        Me.LabelGetHistoryMaxInspectionTime.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetHistoryMaxInspectionTime.Location = New System.Drawing.Point(61, 108)
        Me.LabelGetHistoryMaxInspectionTime.Name = "LabelGetHistoryMaxInspectionTime"
        Me.LabelGetHistoryMaxInspectionTime.Size = New System.Drawing.Size(237, 11)
        Me.LabelGetHistoryMaxInspectionTime.TabIndex = 50
        Me.LabelGetHistoryMaxInspectionTime.Text = "Get History MaxInspectionTime"
        '
        'LinkGetHistoryMaxInspectionTime
        '
        Me.LinkGetHistoryMaxInspectionTime.AutoSize = True
        Me.LinkGetHistoryMaxInspectionTime.Location = New System.Drawing.Point(10, 105)
        Me.LinkGetHistoryMaxInspectionTime.Name = "LinkGetHistoryMaxInspectionTime"
        Me.LinkGetHistoryMaxInspectionTime.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMaxInspectionTime.TabIndex = 49
        Me.LinkGetHistoryMaxInspectionTime.TabStop = True
        Me.LinkGetHistoryMaxInspectionTime.Text = "send"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(40, 90)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(19, 13)
        Me.Label34.TabIndex = 48
        Me.Label34.Text = ">>"
        '
        'LabelGetHistoryMinInspectionTime
        '
        Me.LabelGetHistoryMinInspectionTime.AutoSize = True
        Me.LabelGetHistoryMinInspectionTime.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetHistoryMinInspectionTime.Location = New System.Drawing.Point(61, 92)
        Me.LabelGetHistoryMinInspectionTime.Name = "LabelGetHistoryMinInspectionTime"
        Me.LabelGetHistoryMinInspectionTime.Size = New System.Drawing.Size(237, 11)
        Me.LabelGetHistoryMinInspectionTime.TabIndex = 47
        Me.LabelGetHistoryMinInspectionTime.Text = "Get History MinInspectionTime"
        '
        'LinkGetHistoryMinInspectionTime
        '
        Me.LinkGetHistoryMinInspectionTime.AutoSize = True
        Me.LinkGetHistoryMinInspectionTime.Location = New System.Drawing.Point(10, 89)
        Me.LinkGetHistoryMinInspectionTime.Name = "LinkGetHistoryMinInspectionTime"
        Me.LinkGetHistoryMinInspectionTime.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryMinInspectionTime.TabIndex = 46
        Me.LinkGetHistoryMinInspectionTime.TabStop = True
        Me.LinkGetHistoryMinInspectionTime.Text = "send"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(40, 74)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(19, 13)
        Me.Label36.TabIndex = 45
        Me.Label36.Text = ">>"
        '
        'LabelGetHistoryEndFrameNumber
        '
        Me.LabelGetHistoryEndFrameNumber.AutoSize = True
        Me.LabelGetHistoryEndFrameNumber.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetHistoryEndFrameNumber.Location = New System.Drawing.Point(61, 76)
        Me.LabelGetHistoryEndFrameNumber.Name = "LabelGetHistoryEndFrameNumber"
        Me.LabelGetHistoryEndFrameNumber.Size = New System.Drawing.Size(213, 11)
        Me.LabelGetHistoryEndFrameNumber.TabIndex = 44
        Me.LabelGetHistoryEndFrameNumber.Text = "Get History EndFrameNumber"
        '
        'LinkGetHistoryEndFrameNumber
        '
        Me.LinkGetHistoryEndFrameNumber.AutoSize = True
        Me.LinkGetHistoryEndFrameNumber.Location = New System.Drawing.Point(10, 73)
        Me.LinkGetHistoryEndFrameNumber.Name = "LinkGetHistoryEndFrameNumber"
        Me.LinkGetHistoryEndFrameNumber.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryEndFrameNumber.TabIndex = 43
        Me.LinkGetHistoryEndFrameNumber.TabStop = True
        Me.LinkGetHistoryEndFrameNumber.Text = "send"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(40, 58)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(19, 13)
        Me.Label38.TabIndex = 42
        Me.Label38.Text = ">>"
        '
        'LabelGetHistoryStartFrameNumber
        '
        Me.LabelGetHistoryStartFrameNumber.AutoSize = True
        Me.LabelGetHistoryStartFrameNumber.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetHistoryStartFrameNumber.Location = New System.Drawing.Point(61, 60)
        Me.LabelGetHistoryStartFrameNumber.Name = "LabelGetHistoryStartFrameNumber"
        Me.LabelGetHistoryStartFrameNumber.Size = New System.Drawing.Size(229, 11)
        Me.LabelGetHistoryStartFrameNumber.TabIndex = 41
        Me.LabelGetHistoryStartFrameNumber.Text = "Get History StartFrameNumber"
        '
        'LinkGetHistoryStartFrameNumber
        '
        Me.LinkGetHistoryStartFrameNumber.AutoSize = True
        Me.LinkGetHistoryStartFrameNumber.Location = New System.Drawing.Point(10, 57)
        Me.LinkGetHistoryStartFrameNumber.Name = "LinkGetHistoryStartFrameNumber"
        Me.LinkGetHistoryStartFrameNumber.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetHistoryStartFrameNumber.TabIndex = 40
        Me.LinkGetHistoryStartFrameNumber.TabStop = True
        Me.LinkGetHistoryStartFrameNumber.Text = "send"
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
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(40, 26)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(19, 13)
        Me.Label42.TabIndex = 36
        Me.Label42.Text = ">>"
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
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(40, 10)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(19, 13)
        Me.Label44.TabIndex = 33
        Me.Label44.Text = ">>"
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
        Me.CommandStatusTab.Size = New System.Drawing.Size(473, 190)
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
        Me.CommandSystemTab.Controls.Add(Me.Label16)
        Me.CommandSystemTab.Controls.Add(Me.LabelDoSystemReboot)
        Me.CommandSystemTab.Controls.Add(Me.LinkDoSystemReboot)
        Me.CommandSystemTab.Controls.Add(Me.Label19)
        Me.CommandSystemTab.Controls.Add(Me.LabelDoSystemSave)
        Me.CommandSystemTab.Controls.Add(Me.LinkDoSystemSave)
        Me.CommandSystemTab.Location = New System.Drawing.Point(4, 22)
        Me.CommandSystemTab.Name = "CommandSystemTab"
        Me.CommandSystemTab.Size = New System.Drawing.Size(473, 190)
        Me.CommandSystemTab.TabIndex = 3
        Me.CommandSystemTab.Text = "System"
        Me.CommandSystemTab.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(40, 26)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(19, 13)
        Me.Label16.TabIndex = 23
        Me.Label16.Text = ">>"
        '
        'LabelDoSystemReboot
        '
        Me.LabelDoSystemReboot.AutoSize = True
        Me.LabelDoSystemReboot.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDoSystemReboot.Location = New System.Drawing.Point(61, 28)
        Me.LabelDoSystemReboot.Name = "LabelDoSystemReboot"
        Me.LabelDoSystemReboot.Size = New System.Drawing.Size(133, 11)
        Me.LabelDoSystemReboot.TabIndex = 22
        Me.LabelDoSystemReboot.Text = "Do System Reboot"
        '
        'LinkDoSystemReboot
        '
        Me.LinkDoSystemReboot.AutoSize = True
        Me.LinkDoSystemReboot.Location = New System.Drawing.Point(10, 25)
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
        Me.CommandTriggerTab.Controls.Add(Me.LinkDoTrigger)
        Me.CommandTriggerTab.Controls.Add(Me.TriggerModeComboBox)
        Me.CommandTriggerTab.Controls.Add(Me.Label10)
        Me.CommandTriggerTab.Controls.Add(Me.LabelSetTriggerMode)
        Me.CommandTriggerTab.Controls.Add(Me.LinkSetTriggerMode)
        Me.CommandTriggerTab.Controls.Add(Me.Label8)
        Me.CommandTriggerTab.Controls.Add(Me.LabelGetTriggerMode)
        Me.CommandTriggerTab.Controls.Add(Me.LinkGetTriggerMode)
        Me.CommandTriggerTab.Location = New System.Drawing.Point(4, 22)
        Me.CommandTriggerTab.Name = "CommandTriggerTab"
        Me.CommandTriggerTab.Size = New System.Drawing.Size(473, 190)
        Me.CommandTriggerTab.TabIndex = 4
        Me.CommandTriggerTab.Text = "Trigger"
        Me.CommandTriggerTab.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(40, 74)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(19, 13)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = ">>"
        '
        'LabelDoTriggerAbortGated
        '
        Me.LabelDoTriggerAbortGated.AutoSize = True
        Me.LabelDoTriggerAbortGated.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDoTriggerAbortGated.Location = New System.Drawing.Point(61, 76)
        Me.LabelDoTriggerAbortGated.Name = "LabelDoTriggerAbortGated"
        Me.LabelDoTriggerAbortGated.Size = New System.Drawing.Size(173, 11)
        Me.LabelDoTriggerAbortGated.TabIndex = 18
        Me.LabelDoTriggerAbortGated.Text = "Do Trigger AbortGated"
        '
        'LinkDoTriggerAbortGated
        '
        Me.LinkDoTriggerAbortGated.AutoSize = True
        Me.LinkDoTriggerAbortGated.Location = New System.Drawing.Point(10, 74)
        Me.LinkDoTriggerAbortGated.Name = "LinkDoTriggerAbortGated"
        Me.LinkDoTriggerAbortGated.Size = New System.Drawing.Size(30, 13)
        Me.LinkDoTriggerAbortGated.TabIndex = 17
        Me.LinkDoTriggerAbortGated.TabStop = True
        Me.LinkDoTriggerAbortGated.Text = "send"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(40, 58)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 13)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = ">>"
        '
        'LabelDoTriggerGated
        '
        Me.LabelDoTriggerGated.AutoSize = True
        Me.LabelDoTriggerGated.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDoTriggerGated.Location = New System.Drawing.Point(61, 60)
        Me.LabelDoTriggerGated.Name = "LabelDoTriggerGated"
        Me.LabelDoTriggerGated.Size = New System.Drawing.Size(133, 11)
        Me.LabelDoTriggerGated.TabIndex = 15
        Me.LabelDoTriggerGated.Text = "Do Trigger Gated"
        '
        'LinkDoTriggerGated
        '
        Me.LinkDoTriggerGated.AutoSize = True
        Me.LinkDoTriggerGated.Location = New System.Drawing.Point(10, 58)
        Me.LinkDoTriggerGated.Name = "LinkDoTriggerGated"
        Me.LinkDoTriggerGated.Size = New System.Drawing.Size(30, 13)
        Me.LinkDoTriggerGated.TabIndex = 14
        Me.LinkDoTriggerGated.TabStop = True
        Me.LinkDoTriggerGated.Text = "send"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(40, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(19, 13)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = ">>"
        '
        'LabelDoTrigger
        '
        Me.LabelDoTrigger.AutoSize = True
        Me.LabelDoTrigger.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDoTrigger.Location = New System.Drawing.Point(61, 44)
        Me.LabelDoTrigger.Name = "LabelDoTrigger"
        Me.LabelDoTrigger.Size = New System.Drawing.Size(85, 11)
        Me.LabelDoTrigger.TabIndex = 12
        Me.LabelDoTrigger.Text = "Do Trigger"
        '
        'LinkDoTrigger
        '
        Me.LinkDoTrigger.AutoSize = True
        Me.LinkDoTrigger.Location = New System.Drawing.Point(10, 42)
        Me.LinkDoTrigger.Name = "LinkDoTrigger"
        Me.LinkDoTrigger.Size = New System.Drawing.Size(30, 13)
        Me.LinkDoTrigger.TabIndex = 11
        Me.LinkDoTrigger.TabStop = True
        Me.LinkDoTrigger.Text = "send"
        '
        'TriggerModeComboBox
        '
        Me.TriggerModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TriggerModeComboBox.FormattingEnabled = True
        Me.TriggerModeComboBox.ItemHeight = 13
        Me.TriggerModeComboBox.Items.AddRange(New Object() {"External", "ExternalGated", "ContinuousScan", "Command"})
        Me.TriggerModeComboBox.Location = New System.Drawing.Point(196, 22)
        Me.TriggerModeComboBox.Name = "TriggerModeComboBox"
        Me.TriggerModeComboBox.Size = New System.Drawing.Size(125, 21)
        Me.TriggerModeComboBox.TabIndex = 10
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(40, 26)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(19, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = ">>"
        '
        'LabelSetTriggerMode
        '
        Me.LabelSetTriggerMode.AutoSize = True
        Me.LabelSetTriggerMode.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSetTriggerMode.Location = New System.Drawing.Point(61, 28)
        Me.LabelSetTriggerMode.Name = "LabelSetTriggerMode"
        Me.LabelSetTriggerMode.Size = New System.Drawing.Size(133, 11)
        Me.LabelSetTriggerMode.TabIndex = 8
        Me.LabelSetTriggerMode.Text = "Set Trigger Mode"
        '
        'LinkSetTriggerMode
        '
        Me.LinkSetTriggerMode.AutoSize = True
        Me.LinkSetTriggerMode.Location = New System.Drawing.Point(10, 26)
        Me.LinkSetTriggerMode.Name = "LinkSetTriggerMode"
        Me.LinkSetTriggerMode.Size = New System.Drawing.Size(30, 13)
        Me.LinkSetTriggerMode.TabIndex = 7
        Me.LinkSetTriggerMode.TabStop = True
        Me.LinkSetTriggerMode.Text = "send"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(40, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(19, 13)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = ">>"
        '
        'LabelGetTriggerMode
        '
        Me.LabelGetTriggerMode.AutoSize = True
        Me.LabelGetTriggerMode.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetTriggerMode.Location = New System.Drawing.Point(61, 12)
        Me.LabelGetTriggerMode.Name = "LabelGetTriggerMode"
        Me.LabelGetTriggerMode.Size = New System.Drawing.Size(133, 11)
        Me.LabelGetTriggerMode.TabIndex = 5
        Me.LabelGetTriggerMode.Text = "Get Trigger Mode"
        '
        'LinkGetTriggerMode
        '
        Me.LinkGetTriggerMode.AutoSize = True
        Me.LinkGetTriggerMode.Location = New System.Drawing.Point(10, 9)
        Me.LinkGetTriggerMode.Name = "LinkGetTriggerMode"
        Me.LinkGetTriggerMode.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetTriggerMode.TabIndex = 4
        Me.LinkGetTriggerMode.TabStop = True
        Me.LinkGetTriggerMode.Text = "send"
        '
        'CommandTeachTab
        '
        Me.CommandTeachTab.Controls.Add(Me.Label27)
        Me.CommandTeachTab.Controls.Add(Me.LabelDoTeach)
        Me.CommandTeachTab.Controls.Add(Me.LinkDoTeach)
        Me.CommandTeachTab.Location = New System.Drawing.Point(4, 22)
        Me.CommandTeachTab.Name = "CommandTeachTab"
        Me.CommandTeachTab.Size = New System.Drawing.Size(473, 190)
        Me.CommandTeachTab.TabIndex = 5
        Me.CommandTeachTab.Text = "Teach"
        Me.CommandTeachTab.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(40, 10)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(19, 13)
        Me.Label27.TabIndex = 16
        Me.Label27.Text = ">>"
        '
        'LabelDoTeach
        '
        Me.LabelDoTeach.AutoSize = True
        Me.LabelDoTeach.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDoTeach.Location = New System.Drawing.Point(61, 12)
        Me.LabelDoTeach.Name = "LabelDoTeach"
        Me.LabelDoTeach.Size = New System.Drawing.Size(69, 11)
        Me.LabelDoTeach.TabIndex = 15
        Me.LabelDoTeach.Text = "Do Teach"
        '
        'LinkDoTeach
        '
        Me.LinkDoTeach.AutoSize = True
        Me.LinkDoTeach.Location = New System.Drawing.Point(10, 10)
        Me.LinkDoTeach.Name = "LinkDoTeach"
        Me.LinkDoTeach.Size = New System.Drawing.Size(30, 13)
        Me.LinkDoTeach.TabIndex = 14
        Me.LinkDoTeach.TabStop = True
        Me.LinkDoTeach.Text = "send"
        '
        'CommandInspectionTab
        '
        Me.CommandInspectionTab.Controls.Add(Me.Label29)
        Me.CommandInspectionTab.Controls.Add(Me.LabelGetInspectionExecutionTime)
        Me.CommandInspectionTab.Controls.Add(Me.LinkGetInspectionExecutionTime)
        Me.CommandInspectionTab.Controls.Add(Me.Label33)
        Me.CommandInspectionTab.Controls.Add(Me.LabelGetInspectionFrameNumber)
        Me.CommandInspectionTab.Controls.Add(Me.LinkGetInspectionFrameNumber)
        Me.CommandInspectionTab.Controls.Add(Me.Label37)
        Me.CommandInspectionTab.Controls.Add(Me.LabelGetInspectionReadNoRead)
        Me.CommandInspectionTab.Controls.Add(Me.LinkGetInspectionReadNoRead)
        Me.CommandInspectionTab.Controls.Add(Me.Label41)
        Me.CommandInspectionTab.Controls.Add(Me.LabelGetInspectionStatus)
        Me.CommandInspectionTab.Controls.Add(Me.LinkGetInspectionStatus)
        Me.CommandInspectionTab.Location = New System.Drawing.Point(4, 22)
        Me.CommandInspectionTab.Name = "CommandInspectionTab"
        Me.CommandInspectionTab.Size = New System.Drawing.Size(473, 190)
        Me.CommandInspectionTab.TabIndex = 6
        Me.CommandInspectionTab.Text = "Inspection"
        Me.CommandInspectionTab.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(40, 58)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(19, 13)
        Me.Label29.TabIndex = 24
        Me.Label29.Text = ">>"
        '
        'LabelGetInspectionExecutionTime
        '
        Me.LabelGetInspectionExecutionTime.AutoSize = True
        Me.LabelGetInspectionExecutionTime.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetInspectionExecutionTime.Location = New System.Drawing.Point(61, 60)
        Me.LabelGetInspectionExecutionTime.Name = "LabelGetInspectionExecutionTime"
        Me.LabelGetInspectionExecutionTime.Size = New System.Drawing.Size(229, 11)
        Me.LabelGetInspectionExecutionTime.TabIndex = 23
        Me.LabelGetInspectionExecutionTime.Text = "Get Inspection ExecutionTime"
        '
        'LinkGetInspectionExecutionTime
        '
        Me.LinkGetInspectionExecutionTime.AutoSize = True
        Me.LinkGetInspectionExecutionTime.Location = New System.Drawing.Point(10, 57)
        Me.LinkGetInspectionExecutionTime.Name = "LinkGetInspectionExecutionTime"
        Me.LinkGetInspectionExecutionTime.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetInspectionExecutionTime.TabIndex = 22
        Me.LinkGetInspectionExecutionTime.TabStop = True
        Me.LinkGetInspectionExecutionTime.Text = "send"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(40, 42)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(19, 13)
        Me.Label33.TabIndex = 21
        Me.Label33.Text = ">>"
        '
        'LabelGetInspectionFrameNumber
        '
        Me.LabelGetInspectionFrameNumber.AutoSize = True
        Me.LabelGetInspectionFrameNumber.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetInspectionFrameNumber.Location = New System.Drawing.Point(61, 44)
        Me.LabelGetInspectionFrameNumber.Name = "LabelGetInspectionFrameNumber"
        Me.LabelGetInspectionFrameNumber.Size = New System.Drawing.Size(213, 11)
        Me.LabelGetInspectionFrameNumber.TabIndex = 20
        Me.LabelGetInspectionFrameNumber.Text = "Get Inspection FrameNumber"
        '
        'LinkGetInspectionFrameNumber
        '
        Me.LinkGetInspectionFrameNumber.AutoSize = True
        Me.LinkGetInspectionFrameNumber.Location = New System.Drawing.Point(10, 41)
        Me.LinkGetInspectionFrameNumber.Name = "LinkGetInspectionFrameNumber"
        Me.LinkGetInspectionFrameNumber.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetInspectionFrameNumber.TabIndex = 19
        Me.LinkGetInspectionFrameNumber.TabStop = True
        Me.LinkGetInspectionFrameNumber.Text = "send"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(40, 26)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(19, 13)
        Me.Label37.TabIndex = 18
        Me.Label37.Text = ">>"
        '
        'LabelGetInspectionReadNoRead
        '
        Me.LabelGetInspectionReadNoRead.AutoSize = True
        Me.LabelGetInspectionReadNoRead.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetInspectionReadNoRead.Location = New System.Drawing.Point(61, 28)
        Me.LabelGetInspectionReadNoRead.Name = "LabelGetInspectionReadNoRead"
        Me.LabelGetInspectionReadNoRead.Size = New System.Drawing.Size(205, 11)
        Me.LabelGetInspectionReadNoRead.TabIndex = 17
        Me.LabelGetInspectionReadNoRead.Text = "Get Inspection ReadNoRead"
        '
        'LinkGetInspectionReadNoRead
        '
        Me.LinkGetInspectionReadNoRead.AutoSize = True
        Me.LinkGetInspectionReadNoRead.Location = New System.Drawing.Point(10, 25)
        Me.LinkGetInspectionReadNoRead.Name = "LinkGetInspectionReadNoRead"
        Me.LinkGetInspectionReadNoRead.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetInspectionReadNoRead.TabIndex = 16
        Me.LinkGetInspectionReadNoRead.TabStop = True
        Me.LinkGetInspectionReadNoRead.Text = "send"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(40, 10)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(19, 13)
        Me.Label41.TabIndex = 15
        Me.Label41.Text = ">>"
        '
        'LabelGetInspectionStatus
        '
        Me.LabelGetInspectionStatus.AutoSize = True
        Me.LabelGetInspectionStatus.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetInspectionStatus.Location = New System.Drawing.Point(61, 12)
        Me.LabelGetInspectionStatus.Name = "LabelGetInspectionStatus"
        Me.LabelGetInspectionStatus.Size = New System.Drawing.Size(173, 11)
        Me.LabelGetInspectionStatus.TabIndex = 14
        Me.LabelGetInspectionStatus.Text = "Get Inspection Status"
        '
        'LinkGetInspectionStatus
        '
        Me.LinkGetInspectionStatus.AutoSize = True
        Me.LinkGetInspectionStatus.Location = New System.Drawing.Point(10, 9)
        Me.LinkGetInspectionStatus.Name = "LinkGetInspectionStatus"
        Me.LinkGetInspectionStatus.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetInspectionStatus.TabIndex = 13
        Me.LinkGetInspectionStatus.TabStop = True
        Me.LinkGetInspectionStatus.Text = "send"
        '
        'CommandBarcodeTab
        '
        Me.CommandBarcodeTab.Controls.Add(Me.Label50)
        Me.CommandBarcodeTab.Controls.Add(Me.Label51)
        Me.CommandBarcodeTab.Controls.Add(Me.BCRInputCompareMaskTextBox)
        Me.CommandBarcodeTab.Controls.Add(Me.Label48)
        Me.CommandBarcodeTab.Controls.Add(Me.Label43)
        Me.CommandBarcodeTab.Controls.Add(Me.BCRInputCompareDataTextBox)
        Me.CommandBarcodeTab.Controls.Add(Me.Label35)
        Me.CommandBarcodeTab.Controls.Add(Me.LabelGetBCRResultType)
        Me.CommandBarcodeTab.Controls.Add(Me.LinkGetBCRResultType)
        Me.CommandBarcodeTab.Controls.Add(Me.Label46)
        Me.CommandBarcodeTab.Controls.Add(Me.LabelGetBCRResultData)
        Me.CommandBarcodeTab.Controls.Add(Me.LinkGetBCRResultData)
        Me.CommandBarcodeTab.Controls.Add(Me.Label49)
        Me.CommandBarcodeTab.Controls.Add(Me.LabelGetBCRResultCount)
        Me.CommandBarcodeTab.Controls.Add(Me.LinkGetBCRResultCount)
        Me.CommandBarcodeTab.Controls.Add(Me.Label31)
        Me.CommandBarcodeTab.Controls.Add(Me.LabelSetBCRInputCompareMask)
        Me.CommandBarcodeTab.Controls.Add(Me.LinkSetBCRInputCompareMask)
        Me.CommandBarcodeTab.Controls.Add(Me.Label39)
        Me.CommandBarcodeTab.Controls.Add(Me.LabelGetBCRInputCompareMask)
        Me.CommandBarcodeTab.Controls.Add(Me.LinkGetBCRInputCompareMask)
        Me.CommandBarcodeTab.Controls.Add(Me.Label45)
        Me.CommandBarcodeTab.Controls.Add(Me.LabelSetBCRInputCompareData)
        Me.CommandBarcodeTab.Controls.Add(Me.LinkSetBCRInputCompareData)
        Me.CommandBarcodeTab.Controls.Add(Me.Label47)
        Me.CommandBarcodeTab.Controls.Add(Me.LabelGetBCRInputCompareData)
        Me.CommandBarcodeTab.Controls.Add(Me.LinkGetBCRInputCompareData)
        Me.CommandBarcodeTab.Location = New System.Drawing.Point(4, 22)
        Me.CommandBarcodeTab.Name = "CommandBarcodeTab"
        Me.CommandBarcodeTab.Size = New System.Drawing.Size(473, 190)
        Me.CommandBarcodeTab.TabIndex = 7
        Me.CommandBarcodeTab.Text = "Barcode"
        Me.CommandBarcodeTab.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(456, 59)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(10, 10)
        Me.Label50.TabIndex = 51
        Me.Label50.Text = """"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(268, 59)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(10, 10)
        Me.Label51.TabIndex = 50
        Me.Label51.Text = """"
        '
        'BCRInputCompareMaskTextBox
        '
        Me.BCRInputCompareMaskTextBox.Location = New System.Drawing.Point(282, 55)
        Me.BCRInputCompareMaskTextBox.Name = "BCRInputCompareMaskTextBox"
        Me.BCRInputCompareMaskTextBox.Size = New System.Drawing.Size(170, 20)
        Me.BCRInputCompareMaskTextBox.TabIndex = 49
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(456, 28)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(10, 10)
        Me.Label48.TabIndex = 48
        Me.Label48.Text = """"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(268, 28)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(10, 10)
        Me.Label43.TabIndex = 47
        Me.Label43.Text = """"
        '
        'BCRInputCompareDataTextBox
        '
        Me.BCRInputCompareDataTextBox.Location = New System.Drawing.Point(282, 24)
        Me.BCRInputCompareDataTextBox.Name = "BCRInputCompareDataTextBox"
        Me.BCRInputCompareDataTextBox.Size = New System.Drawing.Size(170, 20)
        Me.BCRInputCompareDataTextBox.TabIndex = 46
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(40, 119)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(19, 13)
        Me.Label35.TabIndex = 45
        Me.Label35.Text = ">>"
        '
        'LabelGetBCRResultType
        '
        Me.LabelGetBCRResultType.AutoSize = True
        Me.LabelGetBCRResultType.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetBCRResultType.Location = New System.Drawing.Point(61, 121)
        Me.LabelGetBCRResultType.Name = "LabelGetBCRResultType"
        Me.LabelGetBCRResultType.Size = New System.Drawing.Size(157, 11)
        Me.LabelGetBCRResultType.TabIndex = 44
        Me.LabelGetBCRResultType.Text = "Get BCR_Result Type"
        '
        'LinkGetBCRResultType
        '
        Me.LinkGetBCRResultType.AutoSize = True
        Me.LinkGetBCRResultType.Location = New System.Drawing.Point(10, 118)
        Me.LinkGetBCRResultType.Name = "LinkGetBCRResultType"
        Me.LinkGetBCRResultType.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetBCRResultType.TabIndex = 43
        Me.LinkGetBCRResultType.TabStop = True
        Me.LinkGetBCRResultType.Text = "send"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(40, 103)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(19, 13)
        Me.Label46.TabIndex = 42
        Me.Label46.Text = ">>"
        '
        'LabelGetBCRResultData
        '
        Me.LabelGetBCRResultData.AutoSize = True
        Me.LabelGetBCRResultData.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetBCRResultData.Location = New System.Drawing.Point(61, 105)
        Me.LabelGetBCRResultData.Name = "LabelGetBCRResultData"
        Me.LabelGetBCRResultData.Size = New System.Drawing.Size(157, 11)
        Me.LabelGetBCRResultData.TabIndex = 41
        Me.LabelGetBCRResultData.Text = "Get BCR_Result Data"
        '
        'LinkGetBCRResultData
        '
        Me.LinkGetBCRResultData.AutoSize = True
        Me.LinkGetBCRResultData.Location = New System.Drawing.Point(10, 102)
        Me.LinkGetBCRResultData.Name = "LinkGetBCRResultData"
        Me.LinkGetBCRResultData.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetBCRResultData.TabIndex = 40
        Me.LinkGetBCRResultData.TabStop = True
        Me.LinkGetBCRResultData.Text = "send"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(40, 87)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(19, 13)
        Me.Label49.TabIndex = 39
        Me.Label49.Text = ">>"
        '
        'LabelGetBCRResultCount
        '
        Me.LabelGetBCRResultCount.AutoSize = True
        Me.LabelGetBCRResultCount.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetBCRResultCount.Location = New System.Drawing.Point(61, 89)
        Me.LabelGetBCRResultCount.Name = "LabelGetBCRResultCount"
        Me.LabelGetBCRResultCount.Size = New System.Drawing.Size(165, 11)
        Me.LabelGetBCRResultCount.TabIndex = 38
        Me.LabelGetBCRResultCount.Text = "Get BCR_Result Count"
        '
        'LinkGetBCRResultCount
        '
        Me.LinkGetBCRResultCount.AutoSize = True
        Me.LinkGetBCRResultCount.Location = New System.Drawing.Point(10, 86)
        Me.LinkGetBCRResultCount.Name = "LinkGetBCRResultCount"
        Me.LinkGetBCRResultCount.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetBCRResultCount.TabIndex = 37
        Me.LinkGetBCRResultCount.TabStop = True
        Me.LinkGetBCRResultCount.Text = "send"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(40, 58)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 13)
        Me.Label31.TabIndex = 36
        Me.Label31.Text = ">>"
        '
        'LabelSetBCRInputCompareMask
        '
        Me.LabelSetBCRInputCompareMask.AutoSize = True
        Me.LabelSetBCRInputCompareMask.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSetBCRInputCompareMask.Location = New System.Drawing.Point(61, 60)
        Me.LabelSetBCRInputCompareMask.Name = "LabelSetBCRInputCompareMask"
        Me.LabelSetBCRInputCompareMask.Size = New System.Drawing.Size(205, 11)
        Me.LabelSetBCRInputCompareMask.TabIndex = 35
        Me.LabelSetBCRInputCompareMask.Text = "Set BCR_Input CompareMask"
        '
        'LinkSetBCRInputCompareMask
        '
        Me.LinkSetBCRInputCompareMask.AutoSize = True
        Me.LinkSetBCRInputCompareMask.Location = New System.Drawing.Point(10, 57)
        Me.LinkSetBCRInputCompareMask.Name = "LinkSetBCRInputCompareMask"
        Me.LinkSetBCRInputCompareMask.Size = New System.Drawing.Size(30, 13)
        Me.LinkSetBCRInputCompareMask.TabIndex = 34
        Me.LinkSetBCRInputCompareMask.TabStop = True
        Me.LinkSetBCRInputCompareMask.Text = "send"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(40, 42)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(19, 13)
        Me.Label39.TabIndex = 33
        Me.Label39.Text = ">>"
        '
        'LabelGetBCRInputCompareMask
        '
        Me.LabelGetBCRInputCompareMask.AutoSize = True
        Me.LabelGetBCRInputCompareMask.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetBCRInputCompareMask.Location = New System.Drawing.Point(61, 44)
        Me.LabelGetBCRInputCompareMask.Name = "LabelGetBCRInputCompareMask"
        Me.LabelGetBCRInputCompareMask.Size = New System.Drawing.Size(205, 11)
        Me.LabelGetBCRInputCompareMask.TabIndex = 32
        Me.LabelGetBCRInputCompareMask.Text = "Get BCR_Input CompareMask"
        '
        'LinkGetBCRInputCompareMask
        '
        Me.LinkGetBCRInputCompareMask.AutoSize = True
        Me.LinkGetBCRInputCompareMask.Location = New System.Drawing.Point(10, 41)
        Me.LinkGetBCRInputCompareMask.Name = "LinkGetBCRInputCompareMask"
        Me.LinkGetBCRInputCompareMask.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetBCRInputCompareMask.TabIndex = 31
        Me.LinkGetBCRInputCompareMask.TabStop = True
        Me.LinkGetBCRInputCompareMask.Text = "send"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(40, 26)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(19, 13)
        Me.Label45.TabIndex = 30
        Me.Label45.Text = ">>"
        '
        'LabelSetBCRInputCompareData
        '
        Me.LabelSetBCRInputCompareData.AutoSize = True
        Me.LabelSetBCRInputCompareData.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSetBCRInputCompareData.Location = New System.Drawing.Point(61, 28)
        Me.LabelSetBCRInputCompareData.Name = "LabelSetBCRInputCompareData"
        Me.LabelSetBCRInputCompareData.Size = New System.Drawing.Size(205, 11)
        Me.LabelSetBCRInputCompareData.TabIndex = 29
        Me.LabelSetBCRInputCompareData.Text = "Set BCR_Input CompareData"
        '
        'LinkSetBCRInputCompareData
        '
        Me.LinkSetBCRInputCompareData.AutoSize = True
        Me.LinkSetBCRInputCompareData.Location = New System.Drawing.Point(10, 25)
        Me.LinkSetBCRInputCompareData.Name = "LinkSetBCRInputCompareData"
        Me.LinkSetBCRInputCompareData.Size = New System.Drawing.Size(30, 13)
        Me.LinkSetBCRInputCompareData.TabIndex = 28
        Me.LinkSetBCRInputCompareData.TabStop = True
        Me.LinkSetBCRInputCompareData.Text = "send"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(40, 10)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(19, 13)
        Me.Label47.TabIndex = 27
        Me.Label47.Text = ">>"
        '
        'LabelGetBCRInputCompareData
        '
        Me.LabelGetBCRInputCompareData.AutoSize = True
        Me.LabelGetBCRInputCompareData.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetBCRInputCompareData.Location = New System.Drawing.Point(61, 12)
        Me.LabelGetBCRInputCompareData.Name = "LabelGetBCRInputCompareData"
        Me.LabelGetBCRInputCompareData.Size = New System.Drawing.Size(205, 11)
        Me.LabelGetBCRInputCompareData.TabIndex = 26
        Me.LabelGetBCRInputCompareData.Text = "Get BCR_Input CompareData"
        '
        'LinkGetBCRInputCompareData
        '
        Me.LinkGetBCRInputCompareData.AutoSize = True
        Me.LinkGetBCRInputCompareData.Location = New System.Drawing.Point(10, 9)
        Me.LinkGetBCRInputCompareData.Name = "LinkGetBCRInputCompareData"
        Me.LinkGetBCRInputCompareData.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetBCRInputCompareData.TabIndex = 25
        Me.LinkGetBCRInputCompareData.TabStop = True
        Me.LinkGetBCRInputCompareData.Text = "send"
        '
        'CommandComboBox
        '
        Me.CommandComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CommandComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CommandComboBox.FormattingEnabled = True
        Me.CommandComboBox.Location = New System.Drawing.Point(12, 53)
        Me.CommandComboBox.Name = "CommandComboBox"
        Me.CommandComboBox.Size = New System.Drawing.Size(383, 21)
        Me.CommandComboBox.TabIndex = 3
        '
        'CommandSendButton
        '
        Me.CommandSendButton.Location = New System.Drawing.Point(401, 52)
        Me.CommandSendButton.Name = "CommandSendButton"
        Me.CommandSendButton.Size = New System.Drawing.Size(75, 23)
        Me.CommandSendButton.TabIndex = 4
        Me.CommandSendButton.Text = "Send"
        Me.CommandSendButton.UseVisualStyleBackColor = True
        '
        'CommunicationLogTextBox
        '
        Me.CommunicationLogTextBox.Location = New System.Drawing.Point(12, 95)
        Me.CommunicationLogTextBox.Multiline = True
        Me.CommunicationLogTextBox.Name = "CommunicationLogTextBox"
        Me.CommunicationLogTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CommunicationLogTextBox.Size = New System.Drawing.Size(473, 116)
        Me.CommunicationLogTextBox.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Command Line:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 79)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Communication Log:"
        '
        'LinkClearCommunicationLog
        '
        Me.LinkClearCommunicationLog.AutoSize = True
        Me.LinkClearCommunicationLog.Location = New System.Drawing.Point(379, 214)
        Me.LinkClearCommunicationLog.Name = "LinkClearCommunicationLog"
        Me.LinkClearCommunicationLog.Size = New System.Drawing.Size(87, 13)
        Me.LinkClearCommunicationLog.TabIndex = 8
        Me.LinkClearCommunicationLog.TabStop = True
        Me.LinkClearCommunicationLog.Text = "Clear Log Entries"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(15, 224)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(139, 13)
        Me.Label52.TabIndex = 9
        Me.Label52.Text = "Help && Command Examples:"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox2.Location = New System.Drawing.Point(377, 10)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(116, 27)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 11
        Me.PictureBox2.TabStop = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(19, 464)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(208, 13)
        Me.Label63.TabIndex = 12
        Me.Label63.Text = "Example Devices Ltd. Copyright (2010)"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(501, 485)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.LinkClearCommunicationLog)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CommunicationLogTextBox)
        Me.Controls.Add(Me.CommandSendButton)
        Me.Controls.Add(Me.CommandComboBox)
        Me.Controls.Add(Me.CommandTabControl)
        Me.Controls.Add(Me.DisconnectButton)
        Me.Controls.Add(Me.ConnectButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.Text = "iVu Command Channel - Sample Application"
        Me.CommandTabControl.ResumeLayout(False)
        Me.CommandHelpTab.ResumeLayout(False)
        Me.CommandInfoTab.ResumeLayout(False)
        Me.CommandInfoTab.PerformLayout()
        Me.CommandHistoryTab.ResumeLayout(False)
        Me.CommandHistoryTab.PerformLayout()
        Me.CommandStatusTab.ResumeLayout(False)
        Me.CommandStatusTab.PerformLayout()
        Me.CommandSystemTab.ResumeLayout(False)
        Me.CommandSystemTab.PerformLayout()
        Me.CommandTriggerTab.ResumeLayout(False)
        Me.CommandTriggerTab.PerformLayout()
        Me.CommandTeachTab.ResumeLayout(False)
        Me.CommandTeachTab.PerformLayout()
        Me.CommandInspectionTab.ResumeLayout(False)
        Me.CommandInspectionTab.PerformLayout()
        Me.CommandBarcodeTab.ResumeLayout(False)
        Me.CommandBarcodeTab.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
