Imports CCSampleApp.classController

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Construct must run after the connection object exists and before any state change.
    ''' SetDisconnectedState runs last so the form always opens with only Connect available. Setting
    ''' SelectedIndex to 3 needs at least four items in the trigger mode list, or Windows Forms
    ''' throws ArgumentOutOfRangeException at load.
    ''' </summary>
    Private Sub OnLoadForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Create an object that is used to send commands and receive responses
        Me.Connection = New CommandChannelPort
        ' Link the connection object with the status window
        Me.Connection.Construct()

        ' Disable the communication status window to prevent a user
        ' from writing some text into it
        Me.CommunicationLogTextBox.Enabled = False


        ' Set the manual trigger mode to the typical value: 3 
        Me.TriggerModeComboBox.SelectedIndex = 3

        ' Disable controls related to the controller command interface
        Me.SetDisconnectedState()

    End Sub

    Private Sub SetDisconnectedState()

        ' Disable controls related to the controller command interface
        Me.CommandTabControl.Enabled = False
        Me.CommandComboBox.Enabled = False
        Me.CommandSendButton.Enabled = False
        ' Connect is the only connection control left enabled, so it is the only way back into
        ' SetConnectedState from here.
        Me.ConnectButton.Enabled = True
        Me.DisconnectButton.Enabled = False

        ' Change the accept button form Send to Connect
        Me.AcceptButton = Me.ConnectButton

        ' Disable the Clear status window link if the status window is empty
        If (Me.CommunicationLogTextBox.Text.Length > 0) Then
            ' The link state is checked only when the connection state changes, so log text added
            ' afterwards does not enable the link through this method.
            Me.LinkClearCommunicationLog.Enabled = True
        Else
            Me.LinkClearCommunicationLog.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Mirrors SetDisconnectedState. Every control toggled there must be toggled here with the
    ''' opposite value, or a control stays stuck after a reconnect.
    ''' </summary>
    Private Sub SetConnectedState()

        ' Change the accept button from Connect to Send
        Me.AcceptButton = Me.CommandSendButton

        ' Enable controls related to the controller command interface
        Me.CommandTabControl.Enabled = True
        Me.CommandComboBox.Enabled = True
        Me.CommandSendButton.Enabled = True
        ' Connect and Disconnect are always set to opposite values, so only one of them can be
        ' clicked at a time.
        Me.ConnectButton.Enabled = False
        Me.DisconnectButton.Enabled = True

        ' Disable the Clear status window link if the status window is empty
        If Me.CommunicationLogTextBox.Text.Length > 0 Then
            ' Same rule as in SetDisconnectedState: a non-empty log stays clearable whatever the
            ' connection state.
            Me.LinkClearCommunicationLog.Enabled = True
        Else
            Me.LinkClearCommunicationLog.Enabled = False
        End If

    End Sub

End Class
