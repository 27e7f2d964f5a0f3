Imports System.Windows.Forms

''' <summary>
''' Shared fields keep the last accepted values for each new dialog.
''' </summary>
Public Class EthernetConnectForm

    ' details about the connection.
    Public Shared IPAddress As String = "192.168.0.1"
    Public Shared PortNumber As Integer = 32000
    ''' <summary>
    ''' Position in the delimiter list built on load, so 5 selects &lt;CR&gt;&lt;LF&gt;. Reordering
    ''' that list changes what stored indexes mean.
    ''' </summary>
    Public Shared EndOfFrameIndex As Integer = 5

    ' Here we wire up the buttons on the form.  This form collects important connection related details and hands them back to the
    ' calling routine upon completion.
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Save the IP ADDRESS for use by the OK button caller:
        IPAddress = IPAddressTextBox.Text
        PortNumber = Convert.ToInt32(PortUpDownBox.Value)
        EndOfFrameIndex = EndOfFrameComboBox.SelectedIndex
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub OnFormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        IPAddressTextBox.Text = IPAddress
        ' Must stay within 1 to 65535, or the control throws.
        PortUpDownBox.Value = PortNumber

        EndOfFrameComboBox.Items.Add("<,>")
        EndOfFrameComboBox.Items.Add("<:>")
        EndOfFrameComboBox.Items.Add("<;>")
        EndOfFrameComboBox.Items.Add("<CR>")
        EndOfFrameComboBox.Items.Add("<LF>")
        EndOfFrameComboBox.Items.Add("<CR><LF>")
        EndOfFrameComboBox.Items.Add("<LF><CR>")
        EndOfFrameComboBox.Items.Add("<ETX>")
        ' Must follow the Items.Add calls. An index outside 0 to 7 throws.
        EndOfFrameComboBox.SelectedIndex = EndOfFrameIndex
    End Sub
End Class
