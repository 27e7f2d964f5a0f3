Imports System.Convert

Partial Public Class MainForm
    Inherits Form

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs once when the form first loads, before any button can be clicked. It builds the single
    ''' CommandChannelPort that every connect, send and disconnect handler below shares, sets up the
    ''' log and the trigger-mode choice, and then puts the controls into the disconnected layout.
    ''' </summary>
    Private Sub OnLoadForm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Connection is created only here, so every later open, close and command reuses this one
        ' object. Construct is called once, straight after creation and before any open call.
        Connection = New CommandChannelPort
        Connection.Construct()

        ' The log box is disabled so the user cannot type into it. AppendText and Text assignments
        ' from code still change its contents.
        CommunicationLogTextBox.Enabled = False
        ' Preselects the fourth entry so that LinkSetTriggerMode always has a value to append,
        ' even if the user never touches the combo box. The designer list must hold at least four
        ' items, or setting this index throws ArgumentOutOfRangeException.
        TriggerModeComboBox.SelectedIndex = 3

        ' Nothing is open yet, so the form starts with only the two connect buttons usable.
        SetDisconnectedState()
    End Sub

    ''' <summary>
    ''' Puts the controls into the layout used while no link is open. Only the connect buttons are
    ''' usable, and nothing can send a command. It is called at load, after a disconnect, and
    ''' whenever an open attempt returns False.
    ''' </summary>
    Private Sub SetDisconnectedState()

        StatusLabel.Text = "Disconnected"

        ' Disabling the tab control also disables every quick-command link placed on its pages. No
        ' handler that calls HandleSendCommand can then fire without a connection.
        CommandTabControl.Enabled = False
        CommandComboBox.Enabled = False
        CommandSendButton.Enabled = False

        ConnectSerialButton.Enabled = True
        ConnectEthernetButton.Enabled = True
        DisconnectButton.Enabled = False

        ' The clear link is tied to whether the log holds text rather than to the connection. A
        ' log kept from an earlier session can still be cleared after disconnecting.
        If CommunicationLogTextBox.Text.Length > 0 Then
            LinkClearCommunicationLog.Enabled = True
        Else
            LinkClearCommunicationLog.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Mirrors SetDisconnectedState exactly, with every Enabled flag inverted. It is reached only
    ''' when OpenSerialPort or OpenEthernetPort reports success.
    ''' </summary>
    Private Sub SetConnectedState()

        StatusLabel.Text = "Connected"

        CommandTabControl.Enabled = True
        CommandComboBox.Enabled = True
        CommandSendButton.Enabled = True

        ' The connect buttons are turned off while a link is open, so a second port cannot be
        ' opened over the current one without pressing Disconnect first.
        ConnectSerialButton.Enabled = False
        ConnectEthernetButton.Enabled = False
        DisconnectButton.Enabled = True

        ' Uses the same rule as the disconnected layout: the clear link follows the log contents.
        If CommunicationLogTextBox.Text.Length > 0 Then
            LinkClearCommunicationLog.Enabled = True
        Else
            LinkClearCommunicationLog.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Shows the serial settings dialog modally and reads its controls after it closes. It then
    ''' asks Connection to open the port with those settings and switches the layout according to
    ''' the Boolean result.
    ''' </summary>
    Private Sub OnClickConnectSerial(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectSerialButton.Click, ConnectButton.Click

        ' The status text is set before the modal dialog opens, so "Connecting..." stays visible
        ' for as long as the dialog is up.
        StatusLabel.Text = "Connecting..."

        Dim Dialog As New SerialConnectForm

        ' On cancel, only the status text is reset. The buttons are still in the disconnected
        ' layout, because this handler can run only while ConnectSerialButton is enabled.
        If Dialog.ShowDialog <> Windows.Forms.DialogResult.OK Then
            StatusLabel.Text = "Disconnected"
            Dialog.Dispose()
            Exit Sub
        End If

        ' Items.Item returns an Object, and VB converts it to the Parity enum here. The dialog's
        ' list must therefore hold values convertible to Parity, and an item must be selected: an
        ' index of -1 throws. StopBits on the next line follows the same rule.
        Dim Parity As IO.Ports.Parity = Dialog.ParityComboBox.Items.Item(Dialog.ParityComboBox.SelectedIndex)
        Dim StopBits As IO.Ports.StopBits = Dialog.StopBitsComboBox.Items.Item(Dialog.StopBitsComboBox.SelectedIndex)

        'Open the serial port and send the initialization string.
        Dim PortOpenSuccess As Boolean = Connection.OpenSerialPort(Dialog.SerialPortComboBox.Text, _
        ToInt32(Dialog.BaudRateComboBox.Text), _
        ToInt32(Dialog.DataBitsComboBox.Text), _
        Parity, _
        StopBits, _
        Dialog.EndOfFrameComboBox.Text)
        Dialog.Dispose()

        'Change our current state according to our ability to connect.
        If PortOpenSuccess Then
            ' A successful open enables the command tab, the combo box and the send button.
            SetConnectedState()
        Else
            ' A failed open falls back to the disconnected layout, which also replaces the
            ' "Connecting..." status text.
            SetDisconnectedState()
        End If

    End Sub


    ''' <summary>
    ''' Follows the same flow as the serial handler: modal dialog, cancel check, open, then a layout
    ''' switch driven by the Boolean that OpenEthernetPort returns.
    ''' </summary>
    Private Sub OnClickConnectEthernet(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectEthernetButton.Click

        StatusLabel.Text = "Connecting..."

        Dim Dialog As New EthernetConnectForm

        ' Cancelling leaves the disconnected layout in place and only restores the status text.
        If Dialog.ShowDialog <> Windows.Forms.DialogResult.OK Then
            StatusLabel.Text = "Disconnected"
            Dialog.Dispose()
            Exit Sub
        End If

        ' The IP address and port number are read through the EthernetConnectForm type itself, not
        ' through the Dialog instance. The end-of-frame choice is read from the instance.
        If Connection.OpenEthernetPort(EthernetConnectForm.IPAddress, EthernetConnectForm.PortNumber, Dialog.EndOfFrameComboBox.Text) Then
            SetConnectedState()
        Else
            SetDisconnectedState()
        End If
        Dialog.Dispose()

    End Sub

    ''' <summary>
    ''' Closes whichever link is open and returns the controls to the disconnected layout.
    ''' </summary>
    Private Sub OnClickDisconnect(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisconnectButton.Click

        ' The port is closed before the controls change. Until both steps finish, the layout does
        ' not match the link state.
        Connection.ClosePort()
        SetDisconnectedState()

    End Sub

    ''' <summary>
    ''' Sends whatever text is currently in the command combo box. It passes False, so an empty
    ''' reply is logged as "no response" rather than as a stopped wait.
    ''' </summary>
    Private Sub OnCommandSendButtonClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandSendButton.Click

        HandleSendCommand(False)

    End Sub

    ''' <summary>
    ''' Empties the log and disables its own link. HandleSendCommand enables the link again on the
    ''' next send.
    ''' </summary>
    Private Sub LinkClearCommunicationLog_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkClearCommunicationLog.LinkClicked

        CommunicationLogTextBox.Text = ""
        LinkClearCommunicationLog.Enabled = False

    End Sub

    ''' <summary>
    ''' Rewrites Input so each UTF-16 code unit is either kept as-is or shown as a hex escape. The
    ''' text is returned through the ByRef Result. It is used only for replies; outgoing commands
    ''' only have CR and LF escaped.
    ''' </summary>
    Private Sub EscapeNonPrintables(ByVal Input As String, ByRef Result As String)

        Dim CharAsInt As Integer
        Dim idx As Integer

        ' Result is reset first, so any value the caller passed in is discarded rather than added
        ' to.
        Result = ""

        For idx = 0 To Input.Length - 1

            ' Convert.ToInt32 on a Char gives its UTF-16 code unit, from 0 to 65535, so the value
            ' is never negative. A character outside the Basic Multilingual Plane therefore
            ' arrives as two code units, and each is escaped separately.
            CharAsInt = ToInt32(Input.Chars(idx))

            'If this is normal visible printable text, just save the character.
            If CharAsInt >= 32 And CharAsInt <= 126 Then
                ' Space (32) through tilde (126) are copied unchanged.
                Result = Result & Input.Chars(idx)
                Continue For
            End If

            'If this is a character between 0 and 31, we should make it visible as "\x08"
            If CharAsInt < 32 Then
                ' Control characters get two uppercase hex digits. A tab, 9, becomes "\x09", and a
                ' carriage return, 13, becomes "\x0D".
                Result = Result & "\x"
                Result = Result & CharAsInt.ToString("X2")
                Continue For
            End If

            'If this is a character between 127 and 255, we should make it visible as "\x88"
            If CharAsInt > 126 And CharAsInt <= 255 Then
                ' Codes from 127 to 255 still fit in two hex digits. For example, 233 becomes
                ' "\xE9".
                Result = Result & "\x"
                Result = Result & CharAsInt.ToString("X2")
                Continue For
            End If

            'If this is a 2-byte character, we should make it visible as "\x2EFE"
            Result = Result & "\x"
            ' Anything above 255 falls through to here and gets four hex digits. For example, 256
            ' becomes "\x0100".
            Result = Result & CharAsInt.ToString("X4")

        Next

    End Sub

    ''' <summary>
    ''' Sends the combo box text through Connection and echoes it to the log with a "&gt;&gt;"
    ''' prefix. It then logs the reply with "&lt;&lt;", split into two lines when the reply carries
    ''' more data after its first end-of-frame. Every quick-command link fills the combo box first
    ''' and then calls this. OverlappedCommand is True only for the gated trigger, and it changes
    ''' only the message shown when no reply arrives.
    ''' </summary>
    Private Sub HandleSendCommand(ByVal OverlappedCommand As Boolean)

        Dim Command As String
        Dim Response As String
        Dim CommandForDisplay As String

        ' The command is sent exactly as typed. The end-of-frame is added to the display copy
        ' only, so sending it is left to Connection.
        Command = CommandComboBox.Text
        ' The display copy shows the terminator that goes out on the wire, taken from the same
        ' GetEndOfFrame value used later to split the reply.
        CommandForDisplay = Command & Connection.GetEndOfFrame()

        'Escape newlines and carriage returns.
        CommandForDisplay = CommandForDisplay.Replace(System.Convert.ToString(vbCr), "\x0D")
        ' Only CR and LF are escaped in the echo. For example, "GET X" with a CR LF terminator is
        ' shown as "GET X\x0D\x0A".
        CommandForDisplay = CommandForDisplay.Replace(System.Convert.ToString(vbLf), "\x0A")

        'Display our command request in the Communication Log.
        CommunicationLogTextBox.AppendText(">> " & CommandForDisplay & System.Environment.NewLine)

        'Enable the Clear Communication Log link.
        If LinkClearCommunicationLog.Enabled = False Then
            LinkClearCommunicationLog.Enabled = True
        End If

        'Send our command and get the response.
        Response = ""
        ' ProcessCommand fills Response through its second argument and returns a success flag.
        ' Response is set to "" first, so the empty-reply checks below work even when nothing is
        ' written to it.
        If Connection.ProcessCommand(Command, Response) Then
            ' Successful commands are added to the combo box list once each, so repeating a
            ' command does not add a duplicate entry. Failed commands are never added.
            If CommandComboBox.Items.Contains(CommandComboBox.Text) = False Then
                CommandComboBox.Items.Add(CommandComboBox.Text)
            End If
        End If

        'If no response was received.
        If OverlappedCommand And (Response.Length = 0) Then
            CommunicationLogTextBox.AppendText("Sample application stopped waiting for response" & System.Environment.NewLine)
            Exit Sub
        ElseIf (Response.Length = 0) Then
            ' Every other empty reply logs a plain notice and skips all of the splitting below.
            CommunicationLogTextBox.AppendText("<< (No response received)" & System.Environment.NewLine)
            Exit Sub
        End If

        Dim TextBCRForDisplay As String
        Dim EndOfFramePosition As String
        Dim TextToPrint As String
        Dim TextBCRToPrint As String

        ' Finds the first end-of-frame in the reply. Adding its length below gives the index just
        ' past that terminator, which is where the first part ends. A reply with no terminator
        ' counts as all one part, so it is logged on one line.
        EndOfFramePosition = Response.IndexOf(Connection.GetEndOfFrame())
        If EndOfFramePosition < 0 Then EndOfFramePosition = Response.Length
        EndOfFramePosition += Connection.GetEndOfFrame.Length


        'Print the non-bcr data and bcr data.
        If EndOfFramePosition < Response.Length - Connection.GetEndOfFrame.Length Then
            ' The first part keeps its terminator. In the example above, it is "0\r\n", shown as
            ' "0\x0D\x0A", and the second part is "ABC\r\n".
            TextToPrint = Response.Substring(0, EndOfFramePosition)
            TextBCRToPrint = Response.Substring(EndOfFramePosition)

            'Escape the non-printable data reads.
            CommandForDisplay = ""
            TextBCRForDisplay = ""
            ' CommandForDisplay is reused here to hold the escaped first part of the reply. Its
            ' earlier command text has already been written to the log.
            EscapeNonPrintables(TextToPrint, CommandForDisplay)
            EscapeNonPrintables(TextBCRToPrint, TextBCRForDisplay)

            'Display non-bar code data and bar code data in communications log.
            CommunicationLogTextBox.AppendText("<< " & CommandForDisplay & System.Environment.NewLine)
            CommunicationLogTextBox.AppendText("<< " & TextBCRForDisplay & System.Environment.NewLine)

        Else

            'Escape the non-printable data reads.
            CommandForDisplay = ""
            ' A reply made of a single frame is escaped and logged as one "<<" line, with its
            ' terminator shown as hex.
            EscapeNonPrintables(Response, CommandForDisplay)

            'Display the response in communications log.
            CommunicationLogTextBox.AppendText("<< " & CommandForDisplay & System.Environment.NewLine)
        End If

    End Sub

    ''' <summary>
    ''' Every handler of this kind copies a label's visible text into the combo box and sends it.
    ''' The label text is the command itself, so editing a label in the designer changes what is
    ''' sent. Because the text goes through the combo box, it also joins the history list on
    ''' success.
    ''' </summary>
    Private Sub LinkGetInfoCompanyName_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetInfoCompanyName.LinkClicked

        CommandComboBox.Text = LabelGetInfoCompanyName.Text
        HandleSendCommand(False)

    End Sub

    Private Sub LinkGetInfoModelNumber_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetInfoModelNumber.LinkClicked

        CommandComboBox.Text = LabelGetInfoModelNumber.Text
        HandleSendCommand(False)

    End Sub

    Private Sub LinkGetInfoFirmwareVersion_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetInfoFirmwareVersion.LinkClicked

        CommandComboBox.Text = LabelGetInfoFirmwareVersion.Text
        HandleSendCommand(False)

    End Sub

    Private Sub LinkGetInfoSerialNumber_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetInfoSerialNumber.LinkClicked

        CommandComboBox.Text = LabelGetInfoSerialNumber.Text
        HandleSendCommand(False)

    End Sub

    Private Sub LinkGetInfoBootNumber_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetInfoBootNumber.LinkClicked

        CommandComboBox.Text = LabelGetInfoBootNumber.Text
        HandleSendCommand(False)

    End Sub

    Private Sub LinkGetInfoName_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetInfoName.LinkClicked

        CommandComboBox.Text = LabelGetInfoName.Text
        HandleSendCommand(False)

    End Sub

    Private Sub LinkGetInfoUpTimer_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetInfoUpTimer.LinkClicked

        CommandComboBox.Text = LabelGetInfoUpTimer.Text
        HandleSendCommand(False)

    End Sub

    Private Sub LinkGetInfoHourCount_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetInfoHourCount.LinkClicked

        CommandComboBox.Text = LabelGetInfoHourCount.Text
        HandleSendCommand(False)

    End Sub

    Private Sub LinkGetInfoRemoteConnected_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetInfoRemoteConnected.LinkClicked

        CommandComboBox.Text = LabelGetInfoRemoteConnected.Text
        HandleSendCommand(False)

    End Sub

    Private Sub LinkGetInfoRemoteSerialNumber_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetInfoRemoteSerialNumber.LinkClicked

        CommandComboBox.Text = LabelGetInfoRemoteSerialNumber.Text
        HandleSendCommand(False)

    End Sub

    Private Sub LinkGetInfoRemoteModelNumber_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetInfoRemoteModelNumber.LinkClicked

        CommandComboBox.Text = LabelGetInfoRemoteModelNumber.Text
        HandleSendCommand(False)

    End Sub

    ''' <summary>
    ''' The get and set pairs share this layout: the get command is the label alone, and the set
    ''' command adds one space and the value from the matching input control.
    ''' </summary>
    Private Sub LinkGetImagerGain_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetImagerGain.LinkClicked

        CommandComboBox.Text = LabelGetImagerGain.Text
        HandleSendCommand(False)

    End Sub

    Private Sub LinkSetImagerGain_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSetImagerGain.LinkClicked

        ' The numeric box's Text is appended as displayed. For example, a label "X" with a box
        ' showing 12 sends "X 12".
        CommandComboBox.Text = LabelSetImagerGain.Text & " " & ImagerGainNumericBox.Text
        HandleSendCommand(False)

    End Sub

    Private Sub LinkGetImagerExposure_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetImagerExposure.LinkClicked

        CommandComboBox.Text = LabelGetImagerExposure.Text
        HandleSendCommand(False)

    End Sub

    Private Sub LinkSetImagerExposure_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSetImagerExposure.LinkClicked

        CommandComboBox.Text = LabelSetImagerExposure.Text & " " & ImagerExposureNumericBox.Text
        HandleSendCommand(False)

    End Sub

    Private Sub LinkGetTriggerMode_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetTriggerMode.LinkClicked

        CommandComboBox.Text = LabelGetTriggerMode.Text
        HandleSendCommand(False)

    End Sub

    Private Sub LinkSetTriggerMode_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSetTriggerMode.LinkClicked

        ' Sends the trigger-mode combo box's current text. At load it shows the entry that
        ' OnLoadForm preselects.
        CommandComboBox.Text = LabelSetTriggerMode.Text & " " & TriggerModeComboBox.Text
        HandleSendCommand(False)

    End Sub

    Private Sub LinkDoTrigger_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDoTrigger.LinkClicked

        CommandComboBox.Text = LabelDoTrigger.Text
        HandleSendCommand(False)

    End Sub

    ''' <summary>
    ''' The only caller that passes True. If this command returns no reply, the log says the
    ''' application stopped waiting instead of reporting no response.
    ''' </summary>
    Private Sub LinkDoTriggerGated_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDoTriggerGated.LinkClicked

        CommandComboBox.Text = LabelDoTriggerGated.Text
        HandleSendCommand(True)

    End Sub

    ''' <summary>
    ''' Goes through the normal, non-overlapped path like every other quick command.
    ''' </summary>
    Private Sub LinkDoTriggerAbortGated_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDoTriggerAbortGated.LinkClicked

        CommandComboBox.Text = LabelDoTriggerAbortGated.Text
        HandleSendCommand(False)

    End Sub

    Private Sub LinkDoSystemSave_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDoSystemSave.LinkClicked

        CommandComboBox.Text = LabelDoSystemSave.Text
        HandleSendCommand(False)

    End Sub

    Private Sub LinkDoSystemReboot_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDoSystemReboot.LinkClicked

        CommandComboBox.Text = LabelDoSystemReboot.Text
        HandleSendCommand(False)

    End Sub

    Private Sub LinkGetStatusReady_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetStatusReady.LinkClicked

        CommandComboBox.Text = LabelGetStatusReady.Text
        HandleSendCommand(False)

    End Sub

    Private Sub LinkGetStatusSystemError_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetStatusSystemError.LinkClicked

        CommandComboBox.Text = LabelGetStatusSystemError.Text
        HandleSendCommand(False)

    End Sub


    ''' <summary>
    ''' Takes the command straight from its label and appends no arguments.
    ''' </summary>
    Private Sub LinkDoStatusClearSystemError_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDoStatusClearSystemError.LinkClicked
        CommandComboBox.Text = LabelDoStatusClearSystemError.Text
        HandleSendCommand(False)
    End Sub

    Private Sub LinkGetHistoryPassed_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryPassed.LinkClicked
        CommandComboBox.Text = LabelGetHistoryPassed.Text
        HandleSendCommand(False)
    End Sub

    Private Sub LinkGetHistoryFailed_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryFailed.LinkClicked
        CommandComboBox.Text = LabelGetHistoryFailed.Text
        HandleSendCommand(False)
    End Sub

    Private Sub LinkGetHistoryMissedTriggers_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryMissedTriggers.LinkClicked
        CommandComboBox.Text = LabelGetHistoryMissedTriggers.Text
        HandleSendCommand(False)
    End Sub

    ''' <summary>
    ''' Like the other history links, it sends its label text unchanged.
    ''' </summary>
    Private Sub LinkGetHistoryTotalFrames_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkGetHistoryTotalFrames.Click
        CommandComboBox.Text = LabelGetHistoryTotalFrames.Text
        HandleSendCommand(False)
    End Sub

    Private Sub LinkGetHistoryMinInspectionTime_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryMinInspectionTime.LinkClicked
        CommandComboBox.Text = LabelGetHistoryMinInspectionTime.Text
        HandleSendCommand(False)
    End Sub

    Private Sub LinkGetHistoryMaxInspectionTime_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryMaxInspectionTime.LinkClicked
        CommandComboBox.Text = LabelGetHistoryMaxInspectionTime.Text
        HandleSendCommand(False)
    End Sub

    Private Sub LinkGetHistoryMinBarcodeCount_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryMinBarcodeCount.LinkClicked
        CommandComboBox.Text = LabelGetHistoryMinBarcodeCount.Text
        HandleSendCommand(False)
    End Sub

    Private Sub LinkGetHistoryMaxBarcodeCount_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryMaxBarcodeCount.LinkClicked
        CommandComboBox.Text = LabelGetHistoryMaxBarcodeCount.Text
        HandleSendCommand(False)
    End Sub

    ''' <summary>
    ''' Takes no tool name. Only the history handlers below accept one.
    ''' </summary>
    Private Sub LinkDoHistoryClear_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDoHistoryClear.LinkClicked
        CommandComboBox.Text = LabelDoHistoryClear.Text
        HandleSendCommand(False)
    End Sub

    ''' <summary>
    ''' Builds the command from three parts: a prefix label, an optional tool name in angle
    ''' brackets, and a suffix label. For example, a name typed as "  Tool1 " is trimmed to "Tool1",
    ''' giving "prefix &lt;Tool1&gt; suffix". A blank name gives "prefix suffix".
    ''' </summary>
    Private Sub LinkGetHistoryMinAreaCount_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryMinAreaCount.LinkClicked

        Dim PassedToolName As String

        ' Trimming means a box that holds only spaces is treated as empty, so no empty "<>" is
        ' ever sent.
        PassedToolName = Trim(TextBoxAreaHistoryNameMinCount.Text)

        If PassedToolName.Length > 0 Then
            CommandComboBox.Text = LabelGetAreaHistory1.Text & " <" & PassedToolName & "> " & LabelHistoryMinAreaCount.Text
        Else
            CommandComboBox.Text = LabelGetAreaHistory1.Text & " " & LabelHistoryMinAreaCount.Text
        End If

        HandleSendCommand(False)

    End Sub

    ''' <summary>
    ''' Uses the same layout as the minimum-count handler but with its own numbered prefix label.
    ''' Changing one prefix label does not affect the others.
    ''' </summary>
    Private Sub LinkGetHistoryMaxAreaCount_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryMaxAreaCount.LinkClicked

        Dim PassedToolName As String

        PassedToolName = Trim(TextBoxAreaHistoryNameMaxCount.Text)

        If PassedToolName.Length > 0 Then
            CommandComboBox.Text = LabelGetAreaHistory2.Text & " <" & PassedToolName & "> " & LabelHistoryMaxAreaCount.Text
        Else
            CommandComboBox.Text = LabelGetAreaHistory2.Text & " " & LabelHistoryMaxAreaCount.Text
        End If

        HandleSendCommand(False)

    End Sub

    ''' <summary>
    ''' The tool name comes from this row's own text box. The area-history rows do not share one
    ''' name field.
    ''' </summary>
    Private Sub LinkGetHistoryMinAreaRange_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryMinAreaRange.LinkClicked

        Dim PassedToolName As String

        PassedToolName = Trim(TextBoxAreaHistoryNameMinArea.Text)

        If PassedToolName.Length > 0 Then
            CommandComboBox.Text = LabelGetAreaHistory3.Text & " <" & PassedToolName & "> " & LabelHistoryMinArea.Text
        Else
            CommandComboBox.Text = LabelGetAreaHistory3.Text & " " & LabelHistoryMinArea.Text
        End If
        HandleSendCommand(False)

    End Sub

    ''' <summary>
    ''' Same name-optional layout, using the fourth area-history prefix and the maximum-area suffix.
    ''' </summary>
    Private Sub LinkGetHistoryMaxAreaRange_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryMaxAreaRange.LinkClicked

        Dim PassedToolName As String

        PassedToolName = Trim(TextBoxAreaHistoryNameMaxArea.Text)

        If PassedToolName.Length > 0 Then
            CommandComboBox.Text = LabelGetAreaHistory4.Text & " <" & PassedToolName & "> " & LabelHistoryMaxArea.Text
        Else
            CommandComboBox.Text = LabelGetAreaHistory4.Text & " " & LabelHistoryMaxArea.Text
        End If
        HandleSendCommand(False)

    End Sub

    ''' <summary>
    ''' The blemish-history rows use the same build rule as the area rows: a trimmed name in angle
    ''' brackets only when it is not blank.
    ''' </summary>
    Private Sub LinkGetHistoryMinBlemishCount_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryMinBlemishCount.LinkClicked

        Dim PassedToolName As String

        PassedToolName = Trim(TextBoxBlemishHistoryNameMinCount.Text)

        If PassedToolName.Length > 0 Then
            CommandComboBox.Text = LabelGetBlemishHistory1.Text & " <" & PassedToolName & "> " & LabelBlemishHistoryMinCount.Text
        Else
            CommandComboBox.Text = LabelGetBlemishHistory1.Text & " " & LabelBlemishHistoryMinCount.Text
        End If
        HandleSendCommand(False)

    End Sub

    ''' <summary>
    ''' Like the row above, it depends on its own prefix and suffix labels and its own name box.
    ''' </summary>
    Private Sub LinkGetHistoryMaxBlemishCount_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryMaxBlemishCount.LinkClicked

        Dim PassedToolName As String

        PassedToolName = Trim(TextBoxBlemishHistoryNameMaxCount.Text)

        If PassedToolName.Length > 0 Then
            CommandComboBox.Text = LabelGetBlemishHistory2.Text & " <" & PassedToolName & "> " & LabelBlemishHistoryMaxCount.Text
        Else
            CommandComboBox.Text = LabelGetBlemishHistory2.Text & " " & LabelBlemishHistoryMaxCount.Text
        End If
        HandleSendCommand(False)

    End Sub

    ''' <summary>
    ''' Same layout for the edge-length minimum. With a blank name, the prefix and suffix are joined
    ''' by a single space.
    ''' </summary>
    Private Sub LinkGetHistoryMinBlemishEdgeLength_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryMinBlemishEdgeLength.LinkClicked

        Dim PassedToolName As String

        PassedToolName = Trim(TextBoxBlemishHistoryNameMinEdgeLength.Text)

        If PassedToolName.Length > 0 Then
            CommandComboBox.Text = LabelGetBlemishHistory3.Text & " <" & PassedToolName & "> " & LabelBlemishHistoryMinEdgeLength.Text
        Else
            CommandComboBox.Text = LabelGetBlemishHistory3.Text & " " & LabelBlemishHistoryMinEdgeLength.Text
        End If
        HandleSendCommand(False)

    End Sub

    ''' <summary>
    ''' Same layout again; only the prefix, suffix and name box differ.
    ''' </summary>
    Private Sub LinkGetHistoryMaxBlemishEdgeLength_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryMaxBlemishEdgeLength.LinkClicked

        Dim PassedToolName As String

        PassedToolName = Trim(TextBoxBlemishHistoryNameMaxEdgeLength.Text)

        If PassedToolName.Length > 0 Then
            CommandComboBox.Text = LabelGetBlemishHistory4.Text & " <" & PassedToolName & "> " & LabelBlemishHistoryMaxEdgeLength.Text
        Else
            CommandComboBox.Text = LabelGetBlemishHistory4.Text & " " & LabelBlemishHistoryMaxEdgeLength.Text
        End If
        HandleSendCommand(False)

    End Sub

    ''' <summary>
    ''' The match-history rows repeat the rule: the trimmed name is wrapped as " &lt;name&gt; "
    ''' between the prefix and suffix labels.
    ''' </summary>
    Private Sub LinkGetHistoryMinMatchCount_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryMinMatchCount.LinkClicked

        Dim PassedToolName As String

        PassedToolName = Trim(TextBoxMatchHistoryNameMinCount.Text)

        If PassedToolName.Length > 0 Then
            CommandComboBox.Text = LabelGetMatchHistory1.Text & " <" & PassedToolName & "> " & LabelMatchHistoryMinCount.Text
        Else
            CommandComboBox.Text = LabelGetMatchHistory1.Text & " " & LabelMatchHistoryMinCount.Text
        End If
        HandleSendCommand(False)

    End Sub

    ''' <summary>
    ''' Uses the second match-history prefix label and its own name box.
    ''' </summary>
    Private Sub LinkGetHistoryMaxMatchCount_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryMaxMatchCount.LinkClicked

        Dim PassedToolName As String

        PassedToolName = Trim(TextBoxMatchHistoryNameMaxCount.Text)

        If PassedToolName.Length > 0 Then
            CommandComboBox.Text = LabelGetMatchHistory2.Text & " <" & PassedToolName & "> " & LabelMatchHistoryMaxCount.Text
        Else
            CommandComboBox.Text = LabelGetMatchHistory2.Text & " " & LabelMatchHistoryMaxCount.Text
        End If
        HandleSendCommand(False)

    End Sub

    ''' <summary>
    ''' The percent queries follow the same construction as the count queries.
    ''' </summary>
    Private Sub LinkGetHistoryMinMatchPercent_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryMinMatchPercent.LinkClicked

        Dim PassedToolName As String

        PassedToolName = Trim(TextBoxMatchHistoryNameMinPercent.Text)

        If PassedToolName.Length > 0 Then
            CommandComboBox.Text = LabelGetMatchHistory3.Text & " <" & PassedToolName & "> " & LabelMatchHistoryMinPercent.Text
        Else
            CommandComboBox.Text = LabelGetMatchHistory3.Text & " " & LabelMatchHistoryMinPercent.Text
        End If
        HandleSendCommand(False)

    End Sub

    ''' <summary>
    ''' Same layout, with the fourth match-history prefix and the maximum-percent suffix.
    ''' </summary>
    Private Sub LinkGetHistoryMaxMatchPercent_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryMaxMatchPercent.LinkClicked

        Dim PassedToolName As String

        PassedToolName = Trim(TextBoxMatchHistoryNameMaxPercent.Text)

        If PassedToolName.Length > 0 Then
            CommandComboBox.Text = LabelGetMatchHistory4.Text & " <" & PassedToolName & "> " & LabelMatchHistoryMaxPercent.Text
        Else
            CommandComboBox.Text = LabelGetMatchHistory4.Text & " " & LabelMatchHistoryMaxPercent.Text
        End If
        HandleSendCommand(False)

    End Sub

    ''' <summary>
    ''' The sort-history rows use the identical name-optional build rule.
    ''' </summary>
    Private Sub LinkGetHistoryMinSortCount_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryMinSortCount.LinkClicked

        Dim PassedToolName As String

        PassedToolName = Trim(TextBoxSortHistoryNameMinCount.Text)

        If PassedToolName.Length > 0 Then
            CommandComboBox.Text = LabelGetSortHistory1.Text & " <" & PassedToolName & "> " & LabelSortHistoryMinCount.Text
        Else
            CommandComboBox.Text = LabelGetSortHistory1.Text & " " & LabelSortHistoryMinCount.Text
        End If
        HandleSendCommand(False)

    End Sub

    ''' <summary>
    ''' Uses the second sort-history prefix and its own name box.
    ''' </summary>
    Private Sub LinkGetHistoryMaxSortCount_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryMaxSortCount.LinkClicked

        Dim PassedToolName As String

        PassedToolName = Trim(TextBoxSortHistoryNameMaxCount.Text)

        If PassedToolName.Length > 0 Then
            CommandComboBox.Text = LabelGetSortHistory2.Text & " <" & PassedToolName & "> " & LabelSortHistoryMaxCount.Text
        Else
            CommandComboBox.Text = LabelGetSortHistory2.Text & " " & LabelSortHistoryMaxCount.Text
        End If
        HandleSendCommand(False)

    End Sub

    ''' <summary>
    ''' Uses the third sort-history prefix with the minimum-percent suffix and the
    ''' TextBoxSortHistoryNameMinPercent box.
    ''' </summary>
    Private Sub LinkGetHistoryMinSortPercent_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryMinSortPercent.LinkClicked

        Dim PassedToolName As String

        PassedToolName = Trim(TextBoxSortHistoryNameMinPercent.Text)

        If PassedToolName.Length > 0 Then
            CommandComboBox.Text = LabelGetSortHistory3.Text & " <" & PassedToolName & "> " & LabelSortHistoryMinPercent.Text
        Else
            CommandComboBox.Text = LabelGetSortHistory3.Text & " " & LabelSortHistoryMinPercent.Text
        End If
        HandleSendCommand(False)
    End Sub

    ''' <summary>
    ''' Uses the fourth sort-history prefix with the maximum-percent suffix.
    ''' </summary>
    Private Sub LinkGetHistoryMaxSortPercent_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetHistoryMaxSortPercent.LinkClicked

        Dim PassedToolName As String

        PassedToolName = Trim(TextBoxSortHistoryNameMaxPercent.Text)

        If PassedToolName.Length > 0 Then
            CommandComboBox.Text = LabelGetSortHistory4.Text & " <" & PassedToolName & "> " & LabelSortHistoryMaxPercent.Text
        Else
            CommandComboBox.Text = LabelGetSortHistory4.Text & " " & LabelSortHistoryMaxPercent.Text
        End If
        HandleSendCommand(False)

    End Sub


    ''' <summary>
    ''' Sends the label text only, with no argument.
    ''' </summary>
    Private Sub LinkGetProductChangeInspectionNames_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetProductChangeInspectionNames.LinkClicked
        CommandComboBox.Text = LabelGetProductChangeInspectionNames.Text
        HandleSendCommand(False)
    End Sub

    ''' <summary>
    ''' Wraps the text box contents in double quotes after one space. The doubled quotes in the VB
    ''' literal each produce a single quote mark, so the name Line1 is sent as prefix "Line1". The
    ''' text is inserted untrimmed and unchanged.
    ''' </summary>
    Private Sub LinkDoProductChangeByName_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDoProductChange.LinkClicked
        CommandComboBox.Text = LabelDoProductChange.Text & " """ & DoProductChangeTextBox.Text & """"
        HandleSendCommand(False)
    End Sub

    ''' <summary>
    ''' A bare command with no argument, sent on the normal non-overlapped path.
    ''' </summary>
    Private Sub LinkDoTeach_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDoTeach.LinkClicked
        CommandComboBox.Text = LabelDoTeach.Text
        HandleSendCommand(False)
    End Sub

    ''' <summary>
    ''' The inspection queries that follow all send their label text alone.
    ''' </summary>
    Private Sub LinkGetInspectionStatus_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetInspectionStatus.LinkClicked
        CommandComboBox.Text = LabelGetInspectionStatus.Text
        HandleSendCommand(False)
    End Sub

    Private Sub LinkGetInspectionReadNoRead_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetInspectionReadNoRead.LinkClicked
        CommandComboBox.Text = LabelGetInspectionReadNoRead.Text
        HandleSendCommand(False)
    End Sub

    Private Sub LinkGetInspectionFrameNumber_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetInspectionFrameNumber.LinkClicked
        CommandComboBox.Text = LabelGetInspectionFrameNumber.Text
        HandleSendCommand(False)
    End Sub

    Private Sub LinkGetInspectionExecutionTime_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetInspectionExecutionTime.LinkClicked
        CommandComboBox.Text = LabelGetInspectionExecutionTime.Text
        HandleSendCommand(False)
    End Sub

    Private Sub LinkGetInspectionName_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetInspectionName.LinkClicked
        CommandComboBox.Text = LabelGetInspectionName.Text
        HandleSendCommand(False)
    End Sub


    ''' <summary>
    ''' The get form sends the label alone; its set counterpart below adds a quoted argument.
    ''' </summary>
    Private Sub LinkGetBCRInputCompareData_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetBCRInputCompareData.LinkClicked
        CommandComboBox.Text = LabelGetBCRInputCompareData.Text
        HandleSendCommand(False)
    End Sub

    ''' <summary>
    ''' Uses the same quoting as the product-change handler: one space, then the text box contents
    ''' between double quote marks.
    ''' </summary>
    Private Sub LinkSetBCRInputCompareData_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSetBCRInputCompareData.LinkClicked
        CommandComboBox.Text = LabelSetBCRInputCompareData.Text & " """ & BCRInputCompareDataTextBox.Text & """"
        HandleSendCommand(False)
    End Sub

    Private Sub LinkGetBCRInputCompareMask_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetBCRInputCompareMask.LinkClicked
        CommandComboBox.Text = LabelGetBCRInputCompareMask.Text
        HandleSendCommand(False)
    End Sub

    ''' <summary>
    ''' The mask is quoted the same way. An empty box sends prefix "" with nothing between the
    ''' quotes.
    ''' </summary>
    Private Sub LinkSetBCRInputCompareMask_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSetBCRInputCompareMask.LinkClicked
        CommandComboBox.Text = LabelSetBCRInputCompareMask.Text & " """ & BCRInputCompareMaskTextBox.Text & """"
        HandleSendCommand(False)
    End Sub

    ''' <summary>
    ''' The result queries take no argument. The reply splitting in HandleSendCommand applies to
    ''' them as to every other reply.
    ''' </summary>
    Private Sub LinkGetBCRResultCount_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetBCRResultCount.LinkClicked
        CommandComboBox.Text = LabelGetBCRResultCount.Text
        HandleSendCommand(False)
    End Sub

    Private Sub LinkGetBCRResultData_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetBCRResultData.LinkClicked
        CommandComboBox.Text = LabelGetBCRResultData.Text
        HandleSendCommand(False)
    End Sub

    Private Sub LinkGetBCRResultType_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetBCRResultType.LinkClicked
        CommandComboBox.Text = LabelGetBCRResultType.Text
        HandleSendCommand(False)
    End Sub

    ''' <summary>
    ''' Builds the command with the same name-optional rule as the history rows, using the first
    ''' area-result prefix and the count suffix.
    ''' </summary>
    Private Sub LinkGetAreaResultCount_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetAreaResultCount.LinkClicked
        CommandComboBox.Text = LabelGetAreaResult1.Text & TextBoxAreaResultCountToolName.Text & LabelArea_Result_Count.Text

        ' The If below assigns CommandComboBox.Text on both branches. That final value, with a
        ' trimmed, bracketed name or none, is what gets sent.
        Dim PassedToolName As String
        PassedToolName = Trim(TextBoxAreaResultCountToolName.Text)
        If PassedToolName.Length > 0 Then
            CommandComboBox.Text = LabelGetAreaResult1.Text & " <" & PassedToolName & "> " & LabelArea_Result_Count.Text
        Else
            CommandComboBox.Text = LabelGetAreaResult1.Text & " " & LabelArea_Result_Count.Text
        End If
        HandleSendCommand(False)


    End Sub

    ''' <summary>
    ''' Uses the second area-result prefix and its own name box, with the same blank-name handling.
    ''' </summary>
    Private Sub LinkGetAreaResultMinArea_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetAreaResultMinArea.LinkClicked

        Dim PassedToolName As String
        PassedToolName = Trim(TextBoxAreaResultMinAreaToolName.Text)
        If PassedToolName.Length > 0 Then
            CommandComboBox.Text = LabelGetAreaResult2.Text & " <" & PassedToolName & "> " & LabelArea_Result_MinArea.Text
        Else
            CommandComboBox.Text = LabelGetAreaResult2.Text & " " & LabelArea_Result_MinArea.Text
        End If
        HandleSendCommand(False)

    End Sub

    ''' <summary>
    ''' Uses the third area-result prefix with the maximum-area suffix.
    ''' </summary>
    Private Sub LinkGetAreaResultMaxArea_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetAreaResultMaxArea.LinkClicked

        Dim PassedToolName As String
        PassedToolName = Trim(TextBoxAreaResultMaxAreaToolName.Text)
        If PassedToolName.Length > 0 Then
            CommandComboBox.Text = LabelGetAreaResult3.Text & " <" & PassedToolName & "> " & LabelArea_Result_MaxArea.Text
        Else
            CommandComboBox.Text = LabelGetAreaResult3.Text & " " & LabelArea_Result_MaxArea.Text
        End If
        HandleSendCommand(False)

    End Sub

    ''' <summary>
    ''' The blemish result count uses the same rule: a trimmed name goes in angle brackets, and a
    ''' blank name gives prefix and suffix joined by one space.
    ''' </summary>
    Private Sub LinkGetBlemishResultCount_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetBlemishResultCount.LinkClicked
        Dim PassedToolName As String
        PassedToolName = Trim(TextBoxBlemishResultCountToolName.Text)
        If PassedToolName.Length > 0 Then
            CommandComboBox.Text = LabelGetBlemishResult1.Text & " <" & PassedToolName & "> " & LabelBlemishResultCount.Text
        Else
            CommandComboBox.Text = LabelGetBlemishResult1.Text & " " & LabelBlemishResultCount.Text
        End If
        HandleSendCommand(False)
    End Sub

End Class
