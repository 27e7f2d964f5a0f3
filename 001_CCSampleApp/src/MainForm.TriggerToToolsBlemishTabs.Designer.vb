Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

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
        Me.CommandTriggerTab.Size = New System.Drawing.Size(727, 345)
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
        Me.TriggerModeComboBox.Items.AddRange(New Object() {"External", "Internal", "FreeRun", "ExternalGated", "ContinuousScan", "Command"})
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
        'CommandProductChangeTab
        '
        Me.CommandProductChangeTab.Controls.Add(Me.Label71)
        Me.CommandProductChangeTab.Controls.Add(Me.Label73)
        Me.CommandProductChangeTab.Controls.Add(Me.DoProductChangeTextBox)
        Me.CommandProductChangeTab.Controls.Add(Me.Label69)
        Me.CommandProductChangeTab.Controls.Add(Me.LabelDoProductChange)
        Me.CommandProductChangeTab.Controls.Add(Me.LinkDoProductChange)
        Me.CommandProductChangeTab.Controls.Add(Me.Label72)
        Me.CommandProductChangeTab.Controls.Add(Me.LabelGetProductChangeInspectionNames)
        Me.CommandProductChangeTab.Controls.Add(Me.LinkGetProductChangeInspectionNames)
        Me.CommandProductChangeTab.Location = New System.Drawing.Point(4, 22)
        Me.CommandProductChangeTab.Name = "CommandProductChangeTab"
        Me.CommandProductChangeTab.Size = New System.Drawing.Size(727, 345)
        Me.CommandProductChangeTab.TabIndex = 10
        Me.CommandProductChangeTab.Text = "Product Change"
        Me.CommandProductChangeTab.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(344, 27)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(10, 10)
        Me.Label71.TabIndex = 54
        Me.Label71.Text = """"
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(195, 27)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(10, 10)
        Me.Label73.TabIndex = 53
        Me.Label73.Text = """"
        '
        'DoProductChangeTextBox
        '
        Me.DoProductChangeTextBox.Location = New System.Drawing.Point(208, 23)
        Me.DoProductChangeTextBox.Name = "DoProductChangeTextBox"
        Me.DoProductChangeTextBox.Size = New System.Drawing.Size(133, 20)
        Me.DoProductChangeTextBox.TabIndex = 52
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(40, 26)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(19, 13)
        Me.Label69.TabIndex = 22
        Me.Label69.Text = ">>"
        '
        'LabelDoProductChange
        '
        Me.LabelDoProductChange.AutoSize = True
        Me.LabelDoProductChange.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDoProductChange.Location = New System.Drawing.Point(61, 28)
        Me.LabelDoProductChange.Name = "LabelDoProductChange"
        Me.LabelDoProductChange.Size = New System.Drawing.Size(141, 11)
        Me.LabelDoProductChange.TabIndex = 21
        Me.LabelDoProductChange.Text = "Do ProductChange "
        '
        'LinkDoProductChange
        '
        Me.LinkDoProductChange.AutoSize = True
        Me.LinkDoProductChange.Location = New System.Drawing.Point(10, 26)
        Me.LinkDoProductChange.Name = "LinkDoProductChange"
        Me.LinkDoProductChange.Size = New System.Drawing.Size(30, 13)
        Me.LinkDoProductChange.TabIndex = 20
        Me.LinkDoProductChange.TabStop = True
        Me.LinkDoProductChange.Text = "send"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(40, 10)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(19, 13)
        Me.Label72.TabIndex = 19
        Me.Label72.Text = ">>"
        '
        'LabelGetProductChangeInspectionNames
        '
        Me.LabelGetProductChangeInspectionNames.AutoSize = True
        Me.LabelGetProductChangeInspectionNames.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetProductChangeInspectionNames.Location = New System.Drawing.Point(61, 12)
        Me.LabelGetProductChangeInspectionNames.Name = "LabelGetProductChangeInspectionNames"
        Me.LabelGetProductChangeInspectionNames.Size = New System.Drawing.Size(269, 11)
        Me.LabelGetProductChangeInspectionNames.TabIndex = 18
        Me.LabelGetProductChangeInspectionNames.Text = "Get ProductChange InspectionNames"
        '
        'LinkGetProductChangeInspectionNames
        '
        Me.LinkGetProductChangeInspectionNames.AutoSize = True
        Me.LinkGetProductChangeInspectionNames.Location = New System.Drawing.Point(10, 9)
        Me.LinkGetProductChangeInspectionNames.Name = "LinkGetProductChangeInspectionNames"
        Me.LinkGetProductChangeInspectionNames.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetProductChangeInspectionNames.TabIndex = 17
        Me.LinkGetProductChangeInspectionNames.TabStop = True
        Me.LinkGetProductChangeInspectionNames.Text = "send"
        '
        'CommandTeachTab
        '
        Me.CommandTeachTab.Controls.Add(Me.Label27)
        Me.CommandTeachTab.Controls.Add(Me.LabelDoTeach)
        Me.CommandTeachTab.Controls.Add(Me.LinkDoTeach)
        Me.CommandTeachTab.Location = New System.Drawing.Point(4, 22)
        Me.CommandTeachTab.Name = "CommandTeachTab"
        Me.CommandTeachTab.Size = New System.Drawing.Size(727, 345)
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
        Me.CommandInspectionTab.Controls.Add(Me.Label67)
        Me.CommandInspectionTab.Controls.Add(Me.LabelGetInspectionName)
        Me.CommandInspectionTab.Controls.Add(Me.LinkGetInspectionName)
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
        Me.CommandInspectionTab.Size = New System.Drawing.Size(727, 345)
        Me.CommandInspectionTab.TabIndex = 6
        Me.CommandInspectionTab.Text = "Inspection"
        Me.CommandInspectionTab.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(40, 74)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(19, 13)
        Me.Label67.TabIndex = 27
        Me.Label67.Text = ">>"
        '
        'LabelGetInspectionName
        '
        Me.LabelGetInspectionName.AutoSize = True
        Me.LabelGetInspectionName.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetInspectionName.Location = New System.Drawing.Point(61, 76)
        Me.LabelGetInspectionName.Name = "LabelGetInspectionName"
        Me.LabelGetInspectionName.Size = New System.Drawing.Size(157, 11)
        Me.LabelGetInspectionName.TabIndex = 26
        Me.LabelGetInspectionName.Text = "Get Inspection Name"
        '
        'LinkGetInspectionName
        '
        Me.LinkGetInspectionName.AutoSize = True
        Me.LinkGetInspectionName.Location = New System.Drawing.Point(10, 73)
        Me.LinkGetInspectionName.Name = "LinkGetInspectionName"
        Me.LinkGetInspectionName.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetInspectionName.TabIndex = 25
        Me.LinkGetInspectionName.TabStop = True
        Me.LinkGetInspectionName.Text = "send"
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
        'CommandToolsTab
        '
        Me.CommandToolsTab.Controls.Add(Me.TabControl1)
        Me.CommandToolsTab.Location = New System.Drawing.Point(4, 22)
        Me.CommandToolsTab.Name = "CommandToolsTab"
        Me.CommandToolsTab.Size = New System.Drawing.Size(727, 345)
        Me.CommandToolsTab.TabIndex = 7
        Me.CommandToolsTab.Text = "Tools"
        Me.CommandToolsTab.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.ToolsBarcodeTab)
        Me.TabControl1.Controls.Add(Me.ToolsAreaTab)
        Me.TabControl1.Controls.Add(Me.ToolsBlemishTab)
        Me.TabControl1.Controls.Add(Me.ToolsMatchTab)
        Me.TabControl1.Controls.Add(Me.ToolsSortTab)
        Me.TabControl1.Controls.Add(Me.ToolsAvgColor)
        Me.TabControl1.Controls.Add(Me.ToolsColorComp)
        Me.TabControl1.Controls.Add(Me.ToolsColorArea)
        Me.TabControl1.Location = New System.Drawing.Point(9, 7)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(718, 335)
        Me.TabControl1.TabIndex = 52
        '
        'ToolsBarcodeTab
        '
        Me.ToolsBarcodeTab.Controls.Add(Me.LabelGetBCRResultCount)
        Me.ToolsBarcodeTab.Controls.Add(Me.Label50)
        Me.ToolsBarcodeTab.Controls.Add(Me.LinkGetBCRResultCount)
        Me.ToolsBarcodeTab.Controls.Add(Me.Label51)
        Me.ToolsBarcodeTab.Controls.Add(Me.Label49)
        Me.ToolsBarcodeTab.Controls.Add(Me.BCRInputCompareMaskTextBox)
        Me.ToolsBarcodeTab.Controls.Add(Me.LinkGetBCRResultData)
        Me.ToolsBarcodeTab.Controls.Add(Me.Label48)
        Me.ToolsBarcodeTab.Controls.Add(Me.LabelGetBCRResultData)
        Me.ToolsBarcodeTab.Controls.Add(Me.Label43)
        Me.ToolsBarcodeTab.Controls.Add(Me.Label46)
        Me.ToolsBarcodeTab.Controls.Add(Me.BCRInputCompareDataTextBox)
        Me.ToolsBarcodeTab.Controls.Add(Me.LinkGetBCRResultType)
        Me.ToolsBarcodeTab.Controls.Add(Me.Label31)
        Me.ToolsBarcodeTab.Controls.Add(Me.Label35)
        Me.ToolsBarcodeTab.Controls.Add(Me.LabelSetBCRInputCompareMask)
        Me.ToolsBarcodeTab.Controls.Add(Me.LabelGetBCRResultType)
        Me.ToolsBarcodeTab.Controls.Add(Me.LinkSetBCRInputCompareMask)
        Me.ToolsBarcodeTab.Controls.Add(Me.LabelGetBCRInputCompareData)
        Me.ToolsBarcodeTab.Controls.Add(Me.Label39)
        Me.ToolsBarcodeTab.Controls.Add(Me.LinkGetBCRInputCompareData)
        Me.ToolsBarcodeTab.Controls.Add(Me.LabelGetBCRInputCompareMask)
        Me.ToolsBarcodeTab.Controls.Add(Me.Label47)
        Me.ToolsBarcodeTab.Controls.Add(Me.LinkGetBCRInputCompareMask)
        Me.ToolsBarcodeTab.Controls.Add(Me.LinkSetBCRInputCompareData)
        Me.ToolsBarcodeTab.Controls.Add(Me.Label45)
        Me.ToolsBarcodeTab.Controls.Add(Me.LabelSetBCRInputCompareData)
        Me.ToolsBarcodeTab.Controls.Add(Me.LinkSetBCRInputBCRToolNameCompareMask)
        Me.ToolsBarcodeTab.Controls.Add(Me.Label96)
        Me.ToolsBarcodeTab.Controls.Add(Me.LabelSetBCRInputBCRToolNameCompareMask)
        Me.ToolsBarcodeTab.Location = New System.Drawing.Point(4, 22)
        Me.ToolsBarcodeTab.Name = "ToolsBarcodeTab"
        Me.ToolsBarcodeTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ToolsBarcodeTab.Size = New System.Drawing.Size(710, 309)
        Me.ToolsBarcodeTab.TabIndex = 0
        Me.ToolsBarcodeTab.Text = "Barcode"
        Me.ToolsBarcodeTab.UseVisualStyleBackColor = True
        '
        'LabelGetBCRResultCount
        '
        Me.LabelGetBCRResultCount.AutoSize = True
        Me.LabelGetBCRResultCount.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetBCRResultCount.Location = New System.Drawing.Point(60, 89)
        Me.LabelGetBCRResultCount.Name = "LabelGetBCRResultCount"
        Me.LabelGetBCRResultCount.Size = New System.Drawing.Size(165, 11)
        Me.LabelGetBCRResultCount.TabIndex = 38
        Me.LabelGetBCRResultCount.Text = "Get BCR_Result Count"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(455, 59)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(10, 10)
        Me.Label50.TabIndex = 51
        Me.Label50.Text = """"
        '
        'LinkGetBCRResultCount
        '
        Me.LinkGetBCRResultCount.AutoSize = True
        Me.LinkGetBCRResultCount.Location = New System.Drawing.Point(9, 86)
        Me.LinkGetBCRResultCount.Name = "LinkGetBCRResultCount"
        Me.LinkGetBCRResultCount.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetBCRResultCount.TabIndex = 37
        Me.LinkGetBCRResultCount.TabStop = True
        Me.LinkGetBCRResultCount.Text = "send"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(267, 59)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(10, 10)
        Me.Label51.TabIndex = 50
        Me.Label51.Text = """"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(39, 87)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(19, 13)
        Me.Label49.TabIndex = 39
        Me.Label49.Text = ">>"
        '
        'BCRInputCompareMaskTextBox
        '
        Me.BCRInputCompareMaskTextBox.Location = New System.Drawing.Point(281, 55)
        Me.BCRInputCompareMaskTextBox.Name = "BCRInputCompareMaskTextBox"
        Me.BCRInputCompareMaskTextBox.Size = New System.Drawing.Size(170, 20)
        Me.BCRInputCompareMaskTextBox.TabIndex = 49
        '
        'LinkGetBCRResultData
        '
        Me.LinkGetBCRResultData.AutoSize = True
        Me.LinkGetBCRResultData.Location = New System.Drawing.Point(9, 102)
        Me.LinkGetBCRResultData.Name = "LinkGetBCRResultData"
        Me.LinkGetBCRResultData.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetBCRResultData.TabIndex = 40
        Me.LinkGetBCRResultData.TabStop = True
        Me.LinkGetBCRResultData.Text = "send"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(455, 28)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(10, 10)
        Me.Label48.TabIndex = 48
        Me.Label48.Text = """"
        '
        'LabelGetBCRResultData
        '
        Me.LabelGetBCRResultData.AutoSize = True
        Me.LabelGetBCRResultData.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetBCRResultData.Location = New System.Drawing.Point(60, 105)
        Me.LabelGetBCRResultData.Name = "LabelGetBCRResultData"
        Me.LabelGetBCRResultData.Size = New System.Drawing.Size(157, 11)
        Me.LabelGetBCRResultData.TabIndex = 41
        Me.LabelGetBCRResultData.Text = "Get BCR_Result Data"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(267, 28)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(10, 10)
        Me.Label43.TabIndex = 47
        Me.Label43.Text = """"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(39, 103)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(19, 13)
        Me.Label46.TabIndex = 42
        Me.Label46.Text = ">>"
        '
        'BCRInputCompareDataTextBox
        '
        Me.BCRInputCompareDataTextBox.Location = New System.Drawing.Point(281, 24)
        Me.BCRInputCompareDataTextBox.Name = "BCRInputCompareDataTextBox"
        Me.BCRInputCompareDataTextBox.Size = New System.Drawing.Size(170, 20)
        Me.BCRInputCompareDataTextBox.TabIndex = 46
        '
        'LinkGetBCRResultType
        '
        Me.LinkGetBCRResultType.AutoSize = True
        Me.LinkGetBCRResultType.Location = New System.Drawing.Point(9, 118)
        Me.LinkGetBCRResultType.Name = "LinkGetBCRResultType"
        Me.LinkGetBCRResultType.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetBCRResultType.TabIndex = 43
        Me.LinkGetBCRResultType.TabStop = True
        Me.LinkGetBCRResultType.Text = "send"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(39, 58)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 13)
        Me.Label31.TabIndex = 36
        Me.Label31.Text = ">>"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(39, 119)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(19, 13)
        Me.Label35.TabIndex = 45
        Me.Label35.Text = ">>"
        '
        'LabelSetBCRInputCompareMask
        '
        Me.LabelSetBCRInputCompareMask.AutoSize = True
        Me.LabelSetBCRInputCompareMask.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSetBCRInputCompareMask.Location = New System.Drawing.Point(60, 60)
        Me.LabelSetBCRInputCompareMask.Name = "LabelSetBCRInputCompareMask"
        Me.LabelSetBCRInputCompareMask.Size = New System.Drawing.Size(205, 11)
        Me.LabelSetBCRInputCompareMask.TabIndex = 35
        Me.LabelSetBCRInputCompareMask.Text = "Set BCR_Input CompareMask"
        '
        'LabelGetBCRResultType
        '
        Me.LabelGetBCRResultType.AutoSize = True
        Me.LabelGetBCRResultType.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetBCRResultType.Location = New System.Drawing.Point(60, 121)
        Me.LabelGetBCRResultType.Name = "LabelGetBCRResultType"
        Me.LabelGetBCRResultType.Size = New System.Drawing.Size(157, 11)
        Me.LabelGetBCRResultType.TabIndex = 44
        Me.LabelGetBCRResultType.Text = "Get BCR_Result Type"
        '
        'LinkSetBCRInputCompareMask
        '
        Me.LinkSetBCRInputCompareMask.AutoSize = True
        Me.LinkSetBCRInputCompareMask.Location = New System.Drawing.Point(9, 57)
        Me.LinkSetBCRInputCompareMask.Name = "LinkSetBCRInputCompareMask"
        Me.LinkSetBCRInputCompareMask.Size = New System.Drawing.Size(30, 13)
        Me.LinkSetBCRInputCompareMask.TabIndex = 34
        Me.LinkSetBCRInputCompareMask.TabStop = True
        Me.LinkSetBCRInputCompareMask.Text = "send"
        '
        'LinkSetBCRInputBCRToolNameCompareMask
        '
        Me.LinkSetBCRInputBCRToolNameCompareMask.AutoSize = True
        Me.LinkSetBCRInputBCRToolNameCompareMask.Location = New System.Drawing.Point(10, 73)
        Me.LinkSetBCRInputBCRToolNameCompareMask.Name = "LinkSetBCRInputBCRToolNameCompareMask"
        Me.LinkSetBCRInputBCRToolNameCompareMask.Size = New System.Drawing.Size(30, 13)
        Me.LinkSetBCRInputBCRToolNameCompareMask.TabIndex = 52
        Me.LinkSetBCRInputBCRToolNameCompareMask.TabStop = True
        Me.LinkSetBCRInputBCRToolNameCompareMask.Text = "send"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(40, 73)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(19, 13)
        Me.Label96.TabIndex = 53
        Me.Label96.Text = ">>"
        '
        'LabelSetBCRInputBCRToolNameCompareMask
        '
        Me.LabelSetBCRInputBCRToolNameCompareMask.AutoSize = True
        Me.LabelSetBCRInputBCRToolNameCompareMask.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSetBCRInputBCRToolNameCompareMask.Location = New System.Drawing.Point(61, 75)
        Me.LabelSetBCRInputBCRToolNameCompareMask.Name = "LabelSetBCRInputBCRToolNameCompareMask"
        Me.LabelSetBCRInputBCRToolNameCompareMask.Size = New System.Drawing.Size(273, 11)
        Me.LabelSetBCRInputBCRToolNameCompareMask.TabIndex = 54
        Me.LabelSetBCRInputBCRToolNameCompareMask.Text = "Set BCR_Input <BCRToolName> CompareMask"
        '
        'LabelGetBCRInputCompareData
        '
        Me.LabelGetBCRInputCompareData.AutoSize = True
        Me.LabelGetBCRInputCompareData.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetBCRInputCompareData.Location = New System.Drawing.Point(60, 12)
        Me.LabelGetBCRInputCompareData.Name = "LabelGetBCRInputCompareData"
        Me.LabelGetBCRInputCompareData.Size = New System.Drawing.Size(205, 11)
        Me.LabelGetBCRInputCompareData.TabIndex = 26
        Me.LabelGetBCRInputCompareData.Text = "Get BCR_Input CompareData"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(39, 42)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(19, 13)
        Me.Label39.TabIndex = 33
        Me.Label39.Text = ">>"
        '
        'LinkGetBCRInputCompareData
        '
        Me.LinkGetBCRInputCompareData.AutoSize = True
        Me.LinkGetBCRInputCompareData.Location = New System.Drawing.Point(9, 9)
        Me.LinkGetBCRInputCompareData.Name = "LinkGetBCRInputCompareData"
        Me.LinkGetBCRInputCompareData.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetBCRInputCompareData.TabIndex = 25
        Me.LinkGetBCRInputCompareData.TabStop = True
        Me.LinkGetBCRInputCompareData.Text = "send"
        '
        'LabelGetBCRInputCompareMask
        '
        Me.LabelGetBCRInputCompareMask.AutoSize = True
        Me.LabelGetBCRInputCompareMask.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetBCRInputCompareMask.Location = New System.Drawing.Point(60, 44)
        Me.LabelGetBCRInputCompareMask.Name = "LabelGetBCRInputCompareMask"
        Me.LabelGetBCRInputCompareMask.Size = New System.Drawing.Size(205, 11)
        Me.LabelGetBCRInputCompareMask.TabIndex = 32
        Me.LabelGetBCRInputCompareMask.Text = "Get BCR_Input CompareMask"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(39, 10)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(19, 13)
        Me.Label47.TabIndex = 27
        Me.Label47.Text = ">>"
        '
        'LinkGetBCRInputCompareMask
        '
        Me.LinkGetBCRInputCompareMask.AutoSize = True
        Me.LinkGetBCRInputCompareMask.Location = New System.Drawing.Point(9, 41)
        Me.LinkGetBCRInputCompareMask.Name = "LinkGetBCRInputCompareMask"
        Me.LinkGetBCRInputCompareMask.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetBCRInputCompareMask.TabIndex = 31
        Me.LinkGetBCRInputCompareMask.TabStop = True
        Me.LinkGetBCRInputCompareMask.Text = "send"
        '
        'LinkSetBCRInputCompareData
        '
        Me.LinkSetBCRInputCompareData.AutoSize = True
        Me.LinkSetBCRInputCompareData.Location = New System.Drawing.Point(9, 25)
        Me.LinkSetBCRInputCompareData.Name = "LinkSetBCRInputCompareData"
        Me.LinkSetBCRInputCompareData.Size = New System.Drawing.Size(30, 13)
        Me.LinkSetBCRInputCompareData.TabIndex = 28
        Me.LinkSetBCRInputCompareData.TabStop = True
        Me.LinkSetBCRInputCompareData.Text = "send"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(39, 26)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(19, 13)
        Me.Label45.TabIndex = 30
        Me.Label45.Text = ">>"
        '
        'LabelSetBCRInputCompareData
        '
        Me.LabelSetBCRInputCompareData.AutoSize = True
        Me.LabelSetBCRInputCompareData.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSetBCRInputCompareData.Location = New System.Drawing.Point(60, 28)
        Me.LabelSetBCRInputCompareData.Name = "LabelSetBCRInputCompareData"
        Me.LabelSetBCRInputCompareData.Size = New System.Drawing.Size(205, 11)
        Me.LabelSetBCRInputCompareData.TabIndex = 29
        Me.LabelSetBCRInputCompareData.Text = "Set BCR_Input CompareData"
        '
        'ToolsAreaTab
        '
        Me.ToolsAreaTab.Controls.Add(Me.Label144)
        Me.ToolsAreaTab.Controls.Add(Me.Label145)
        Me.ToolsAreaTab.Controls.Add(Me.Label146)
        Me.ToolsAreaTab.Controls.Add(Me.TextBoxAreaResultMaxAreaToolName)
        Me.ToolsAreaTab.Controls.Add(Me.TextBoxAreaResultMinAreaToolName)
        Me.ToolsAreaTab.Controls.Add(Me.LabelGetAreaResult3)
        Me.ToolsAreaTab.Controls.Add(Me.LabelGetAreaResult2)
        Me.ToolsAreaTab.Controls.Add(Me.Label143)
        Me.ToolsAreaTab.Controls.Add(Me.Label142)
        Me.ToolsAreaTab.Controls.Add(Me.LabelArea_Result_MaxArea)
        Me.ToolsAreaTab.Controls.Add(Me.LabelArea_Result_MinArea)
        Me.ToolsAreaTab.Controls.Add(Me.Label141)
        Me.ToolsAreaTab.Controls.Add(Me.TextBoxAreaResultCountToolName)
        Me.ToolsAreaTab.Controls.Add(Me.LabelArea_Result_Count)
        Me.ToolsAreaTab.Controls.Add(Me.LabelGetAreaResult1)
        Me.ToolsAreaTab.Controls.Add(Me.LinkGetAreaResultCount)
        Me.ToolsAreaTab.Controls.Add(Me.Label74)
        Me.ToolsAreaTab.Controls.Add(Me.LinkGetAreaResultMinArea)
        Me.ToolsAreaTab.Controls.Add(Me.Label76)
        Me.ToolsAreaTab.Controls.Add(Me.LinkGetAreaResultMaxArea)
        Me.ToolsAreaTab.Controls.Add(Me.Label77)
        Me.ToolsAreaTab.Controls.Add(Me.LinkGetAreaResultAreaToolNameCount)
        Me.ToolsAreaTab.Controls.Add(Me.Label340)
        Me.ToolsAreaTab.Controls.Add(Me.LabelGetAreaResultAreaToolNameCount)
        Me.ToolsAreaTab.Location = New System.Drawing.Point(4, 22)
        Me.ToolsAreaTab.Name = "ToolsAreaTab"
        Me.ToolsAreaTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ToolsAreaTab.Size = New System.Drawing.Size(710, 309)
        Me.ToolsAreaTab.TabIndex = 1
        Me.ToolsAreaTab.Text = "Area"
        Me.ToolsAreaTab.UseVisualStyleBackColor = True
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(189, 76)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(13, 11)
        Me.Label144.TabIndex = 71
        Me.Label144.Text = "<"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(189, 45)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(13, 11)
        Me.Label145.TabIndex = 70
        Me.Label145.Text = "<"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(189, 12)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(13, 11)
        Me.Label146.TabIndex = 69
        Me.Label146.Text = "<"
        '
        'TextBoxAreaResultMaxAreaToolName
        '
        Me.TextBoxAreaResultMaxAreaToolName.Location = New System.Drawing.Point(208, 71)
        Me.TextBoxAreaResultMaxAreaToolName.Name = "TextBoxAreaResultMaxAreaToolName"
        Me.TextBoxAreaResultMaxAreaToolName.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxAreaResultMaxAreaToolName.TabIndex = 68
        '
        'TextBoxAreaResultMinAreaToolName
        '
        Me.TextBoxAreaResultMinAreaToolName.Location = New System.Drawing.Point(208, 40)
        Me.TextBoxAreaResultMinAreaToolName.Name = "TextBoxAreaResultMinAreaToolName"
        Me.TextBoxAreaResultMinAreaToolName.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxAreaResultMinAreaToolName.TabIndex = 67
        '
        'LabelGetAreaResult3
        '
        Me.LabelGetAreaResult3.AutoSize = True
        Me.LabelGetAreaResult3.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetAreaResult3.Location = New System.Drawing.Point(60, 71)
        Me.LabelGetAreaResult3.Name = "LabelGetAreaResult3"
        Me.LabelGetAreaResult3.Size = New System.Drawing.Size(125, 11)
        Me.LabelGetAreaResult3.TabIndex = 66
        Me.LabelGetAreaResult3.Text = "Get Area_Result"
        '
        'LabelGetAreaResult2
        '
        Me.LabelGetAreaResult2.AutoSize = True
        Me.LabelGetAreaResult2.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetAreaResult2.Location = New System.Drawing.Point(61, 42)
        Me.LabelGetAreaResult2.Name = "LabelGetAreaResult2"
        Me.LabelGetAreaResult2.Size = New System.Drawing.Size(125, 11)
        Me.LabelGetAreaResult2.TabIndex = 65
        Me.LabelGetAreaResult2.Text = "Get Area_Result"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(351, 80)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(13, 11)
        Me.Label143.TabIndex = 64
        Me.Label143.Text = ">"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(351, 49)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(13, 11)
        Me.Label142.TabIndex = 63
        Me.Label142.Text = ">"
        '
        'LabelArea_Result_MaxArea
        '
        Me.LabelArea_Result_MaxArea.AutoSize = True
        Me.LabelArea_Result_MaxArea.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelArea_Result_MaxArea.Location = New System.Drawing.Point(370, 81)
        Me.LabelArea_Result_MaxArea.Name = "LabelArea_Result_MaxArea"
        Me.LabelArea_Result_MaxArea.Size = New System.Drawing.Size(61, 11)
        Me.LabelArea_Result_MaxArea.TabIndex = 64
        Me.LabelArea_Result_MaxArea.Text = "MaxArea"
        '
        'LabelArea_Result_MinArea
        '
        Me.LabelArea_Result_MinArea.AutoSize = True
        Me.LabelArea_Result_MinArea.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelArea_Result_MinArea.Location = New System.Drawing.Point(370, 50)
        Me.LabelArea_Result_MinArea.Name = "LabelArea_Result_MinArea"
        Me.LabelArea_Result_MinArea.Size = New System.Drawing.Size(61, 11)
        Me.LabelArea_Result_MinArea.TabIndex = 63
        Me.LabelArea_Result_MinArea.Text = "MinArea"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(351, 16)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(13, 11)
        Me.Label141.TabIndex = 61
        Me.Label141.Text = ">"
        '
        'TextBoxAreaResultCountToolName
        '
        Me.TextBoxAreaResultCountToolName.Location = New System.Drawing.Point(208, 12)
        Me.TextBoxAreaResultCountToolName.Name = "TextBoxAreaResultCountToolName"
        Me.TextBoxAreaResultCountToolName.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxAreaResultCountToolName.TabIndex = 62
        '
        'LabelArea_Result_Count
        '
        Me.LabelArea_Result_Count.AutoSize = True
        Me.LabelArea_Result_Count.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelArea_Result_Count.Location = New System.Drawing.Point(370, 17)
        Me.LabelArea_Result_Count.Name = "LabelArea_Result_Count"
        Me.LabelArea_Result_Count.Size = New System.Drawing.Size(45, 11)
        Me.LabelArea_Result_Count.TabIndex = 61
        Me.LabelArea_Result_Count.Text = "Count"
        '
        'LabelGetAreaResult1
        '
        Me.LabelGetAreaResult1.AutoSize = True
        Me.LabelGetAreaResult1.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetAreaResult1.Location = New System.Drawing.Point(61, 12)
        Me.LabelGetAreaResult1.Name = "LabelGetAreaResult1"
        Me.LabelGetAreaResult1.Size = New System.Drawing.Size(125, 11)
        Me.LabelGetAreaResult1.TabIndex = 47
        Me.LabelGetAreaResult1.Text = "Get Area_Result"
        '
        'LinkGetAreaResultCount
        '
        Me.LinkGetAreaResultCount.AutoSize = True
        Me.LinkGetAreaResultCount.Location = New System.Drawing.Point(10, 9)
        Me.LinkGetAreaResultCount.Name = "LinkGetAreaResultCount"
        Me.LinkGetAreaResultCount.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetAreaResultCount.TabIndex = 46
        Me.LinkGetAreaResultCount.TabStop = True
        Me.LinkGetAreaResultCount.Text = "send"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(40, 10)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(19, 13)
        Me.Label74.TabIndex = 48
        Me.Label74.Text = ">>"
        '
        'LinkGetAreaResultMinArea
        '
        Me.LinkGetAreaResultMinArea.AutoSize = True
        Me.LinkGetAreaResultMinArea.Location = New System.Drawing.Point(10, 40)
        Me.LinkGetAreaResultMinArea.Name = "LinkGetAreaResultMinArea"
        Me.LinkGetAreaResultMinArea.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetAreaResultMinArea.TabIndex = 49
        Me.LinkGetAreaResultMinArea.TabStop = True
        Me.LinkGetAreaResultMinArea.Text = "send"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(40, 40)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(19, 13)
        Me.Label76.TabIndex = 51
        Me.Label76.Text = ">>"
        '
        'LinkGetAreaResultMaxArea
        '
        Me.LinkGetAreaResultMaxArea.AutoSize = True
        Me.LinkGetAreaResultMaxArea.Location = New System.Drawing.Point(10, 69)
        Me.LinkGetAreaResultMaxArea.Name = "LinkGetAreaResultMaxArea"
        Me.LinkGetAreaResultMaxArea.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetAreaResultMaxArea.TabIndex = 52
        Me.LinkGetAreaResultMaxArea.TabStop = True
        Me.LinkGetAreaResultMaxArea.Text = "send"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(40, 69)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(19, 13)
        Me.Label77.TabIndex = 54
        Me.Label77.Text = ">>"
        '
        'LinkGetAreaResultAreaToolNameCount
        '
        Me.LinkGetAreaResultAreaToolNameCount.AutoSize = True
        Me.LinkGetAreaResultAreaToolNameCount.Location = New System.Drawing.Point(10, 99)
        Me.LinkGetAreaResultAreaToolNameCount.Name = "LinkGetAreaResultAreaToolNameCount"
        Me.LinkGetAreaResultAreaToolNameCount.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetAreaResultAreaToolNameCount.TabIndex = 72
        Me.LinkGetAreaResultAreaToolNameCount.TabStop = True
        Me.LinkGetAreaResultAreaToolNameCount.Text = "send"
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.Location = New System.Drawing.Point(40, 99)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(19, 13)
        Me.Label340.TabIndex = 73
        Me.Label340.Text = ">>"
        '
        'LabelGetAreaResultAreaToolNameCount
        '
        Me.LabelGetAreaResultAreaToolNameCount.AutoSize = True
        Me.LabelGetAreaResultAreaToolNameCount.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetAreaResultAreaToolNameCount.Location = New System.Drawing.Point(61, 101)
        Me.LabelGetAreaResultAreaToolNameCount.Name = "LabelGetAreaResultAreaToolNameCount"
        Me.LabelGetAreaResultAreaToolNameCount.Size = New System.Drawing.Size(252, 11)
        Me.LabelGetAreaResultAreaToolNameCount.TabIndex = 74
        Me.LabelGetAreaResultAreaToolNameCount.Text = "Get Area_Result <AreaToolName> Count"
        '
        'ToolsBlemishTab
        '
        Me.ToolsBlemishTab.Controls.Add(Me.TextBoxBlemishResultMaxEdgeLengthToolName)
        Me.ToolsBlemishTab.Controls.Add(Me.Label152)
        Me.ToolsBlemishTab.Controls.Add(Me.Label149)
        Me.ToolsBlemishTab.Controls.Add(Me.Label151)
        Me.ToolsBlemishTab.Controls.Add(Me.LabelBlemishResultMaxEdgeLength)
        Me.ToolsBlemishTab.Controls.Add(Me.Label148)
        Me.ToolsBlemishTab.Controls.Add(Me.TextBoxBlemishResultMinEdgeLengthToolName)
        Me.ToolsBlemishTab.Controls.Add(Me.Label150)
        Me.ToolsBlemishTab.Controls.Add(Me.LabelBlemishResultMinEdgeLength)
        Me.ToolsBlemishTab.Controls.Add(Me.Label147)
        Me.ToolsBlemishTab.Controls.Add(Me.TextBoxBlemishResultCountToolName)
        Me.ToolsBlemishTab.Controls.Add(Me.LabelBlemishResultCount)
        Me.ToolsBlemishTab.Controls.Add(Me.LabelGetBlemishResult1)
        Me.ToolsBlemishTab.Controls.Add(Me.LinkGetBlemishResultCount)
        Me.ToolsBlemishTab.Controls.Add(Me.Label75)
        Me.ToolsBlemishTab.Controls.Add(Me.LinkGetBlemishResultMinEdgeLength)
        Me.ToolsBlemishTab.Controls.Add(Me.LabelGetBlemishResult2)
        Me.ToolsBlemishTab.Controls.Add(Me.Label79)
        Me.ToolsBlemishTab.Controls.Add(Me.LinkGetBlemishResultMaxEdgeLength)
        Me.ToolsBlemishTab.Controls.Add(Me.Label80)
        Me.ToolsBlemishTab.Controls.Add(Me.LabelGetBlemishResult3)
        Me.ToolsBlemishTab.Location = New System.Drawing.Point(4, 22)
        Me.ToolsBlemishTab.Name = "ToolsBlemishTab"
        Me.ToolsBlemishTab.Size = New System.Drawing.Size(710, 309)
        Me.ToolsBlemishTab.TabIndex = 2
        Me.ToolsBlemishTab.Text = "Blemish"
        Me.ToolsBlemishTab.UseVisualStyleBackColor = True
        '
        'TextBoxBlemishResultMaxEdgeLengthToolName
        '
        Me.TextBoxBlemishResultMaxEdgeLengthToolName.Location = New System.Drawing.Point(229, 55)
        Me.TextBoxBlemishResultMaxEdgeLengthToolName.Name = "TextBoxBlemishResultMaxEdgeLengthToolName"
        Me.TextBoxBlemishResultMaxEdgeLengthToolName.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxBlemishResultMaxEdgeLengthToolName.TabIndex = 69
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(210, 63)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(13, 11)
        Me.Label152.TabIndex = 68
        Me.Label152.Text = "<"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(372, 64)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(13, 11)
        Me.Label149.TabIndex = 68
        Me.Label149.Text = ">"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(210, 37)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(13, 11)
        Me.Label151.TabIndex = 66
        Me.Label151.Text = "<"
        '
        'LabelBlemishResultMaxEdgeLength
        '
        Me.LabelBlemishResultMaxEdgeLength.AutoSize = True
        Me.LabelBlemishResultMaxEdgeLength.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBlemishResultMaxEdgeLength.Location = New System.Drawing.Point(391, 64)
        Me.LabelBlemishResultMaxEdgeLength.Name = "LabelBlemishResultMaxEdgeLength"
        Me.LabelBlemishResultMaxEdgeLength.Size = New System.Drawing.Size(109, 11)
        Me.LabelBlemishResultMaxEdgeLength.TabIndex = 68
        Me.LabelBlemishResultMaxEdgeLength.Text = "MaxEdgeLength"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(372, 38)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(13, 11)
        Me.Label148.TabIndex = 66
        Me.Label148.Text = ">"
        '
        'TextBoxBlemishResultMinEdgeLengthToolName
        '
        Me.TextBoxBlemishResultMinEdgeLengthToolName.Location = New System.Drawing.Point(229, 29)
        Me.TextBoxBlemishResultMinEdgeLengthToolName.Name = "TextBoxBlemishResultMinEdgeLengthToolName"
        Me.TextBoxBlemishResultMinEdgeLengthToolName.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxBlemishResultMinEdgeLengthToolName.TabIndex = 67
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(210, 10)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(13, 11)
        Me.Label150.TabIndex = 64
        Me.Label150.Text = "<"
        '
        'LabelBlemishResultMinEdgeLength
        '
        Me.LabelBlemishResultMinEdgeLength.AutoSize = True
        Me.LabelBlemishResultMinEdgeLength.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBlemishResultMinEdgeLength.Location = New System.Drawing.Point(391, 38)
        Me.LabelBlemishResultMinEdgeLength.Name = "LabelBlemishResultMinEdgeLength"
        Me.LabelBlemishResultMinEdgeLength.Size = New System.Drawing.Size(109, 11)
        Me.LabelBlemishResultMinEdgeLength.TabIndex = 66
        Me.LabelBlemishResultMinEdgeLength.Text = "MinEdgeLength"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(372, 11)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(13, 11)
        Me.Label147.TabIndex = 64
        Me.Label147.Text = ">"
        '
        'TextBoxBlemishResultCountToolName
        '
        Me.TextBoxBlemishResultCountToolName.Location = New System.Drawing.Point(229, 3)
        Me.TextBoxBlemishResultCountToolName.Name = "TextBoxBlemishResultCountToolName"
        Me.TextBoxBlemishResultCountToolName.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxBlemishResultCountToolName.TabIndex = 65
        '
        'LabelBlemishResultCount
        '
        Me.LabelBlemishResultCount.AutoSize = True
        Me.LabelBlemishResultCount.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBlemishResultCount.Location = New System.Drawing.Point(391, 11)
        Me.LabelBlemishResultCount.Name = "LabelBlemishResultCount"
        Me.LabelBlemishResultCount.Size = New System.Drawing.Size(45, 11)
        Me.LabelBlemishResultCount.TabIndex = 64
        Me.LabelBlemishResultCount.Text = "Count"
        '
        'LabelGetBlemishResult1
        '
        Me.LabelGetBlemishResult1.AutoSize = True
        Me.LabelGetBlemishResult1.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetBlemishResult1.Location = New System.Drawing.Point(61, 12)
        Me.LabelGetBlemishResult1.Name = "LabelGetBlemishResult1"
        Me.LabelGetBlemishResult1.Size = New System.Drawing.Size(149, 11)
        Me.LabelGetBlemishResult1.TabIndex = 56
        Me.LabelGetBlemishResult1.Text = "Get Blemish_Result"
        '
        'LinkGetBlemishResultCount
        '
        Me.LinkGetBlemishResultCount.AutoSize = True
        Me.LinkGetBlemishResultCount.Location = New System.Drawing.Point(10, 9)
        Me.LinkGetBlemishResultCount.Name = "LinkGetBlemishResultCount"
        Me.LinkGetBlemishResultCount.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetBlemishResultCount.TabIndex = 55
        Me.LinkGetBlemishResultCount.TabStop = True
        Me.LinkGetBlemishResultCount.Text = "send"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(40, 10)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(19, 13)
        Me.Label75.TabIndex = 57
        Me.Label75.Text = ">>"
        '
        'LinkGetBlemishResultMinEdgeLength
        '
        Me.LinkGetBlemishResultMinEdgeLength.AutoSize = True
        Me.LinkGetBlemishResultMinEdgeLength.Location = New System.Drawing.Point(10, 35)
        Me.LinkGetBlemishResultMinEdgeLength.Name = "LinkGetBlemishResultMinEdgeLength"
        Me.LinkGetBlemishResultMinEdgeLength.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetBlemishResultMinEdgeLength.TabIndex = 58
        Me.LinkGetBlemishResultMinEdgeLength.TabStop = True
        Me.LinkGetBlemishResultMinEdgeLength.Text = "send"
        '
        'LabelGetBlemishResult2
        '
        Me.LabelGetBlemishResult2.AutoSize = True
        Me.LabelGetBlemishResult2.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGetBlemishResult2.Location = New System.Drawing.Point(61, 41)
        Me.LabelGetBlemishResult2.Name = "LabelGetBlemishResult2"
        Me.LabelGetBlemishResult2.Size = New System.Drawing.Size(149, 11)
        Me.LabelGetBlemishResult2.TabIndex = 59
        Me.LabelGetBlemishResult2.Text = "Get Blemish_Result"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(40, 39)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(19, 13)
        Me.Label79.TabIndex = 60
        Me.Label79.Text = ">>"
        '
        'LinkGetBlemishResultMaxEdgeLength
        '
        Me.LinkGetBlemishResultMaxEdgeLength.AutoSize = True
        Me.LinkGetBlemishResultMaxEdgeLength.Location = New System.Drawing.Point(10, 61)
        Me.LinkGetBlemishResultMaxEdgeLength.Name = "LinkGetBlemishResultMaxEdgeLength"
        Me.LinkGetBlemishResultMaxEdgeLength.Size = New System.Drawing.Size(30, 13)
        Me.LinkGetBlemishResultMaxEdgeLength.TabIndex = 61
        Me.LinkGetBlemishResultMaxEdgeLength.TabStop = True
        Me.LinkGetBlemishResultMaxEdgeLength.Text = "send"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
    End Sub

End Class
