Imports System.IO.Ports

Public Class ConnectForm


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectButton.Click
        ' ConnectButton has no DialogResult of its own, so this is what makes the dialog return
        ' OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        'Add active comports to the port list
        Dim portList As String() = System.IO.Ports.SerialPort.GetPortNames()

        For Each p As String In portList
            SerialPortComboBox.Items.Add(p)
        Next

        ' Choose the first active port as the default
        If (SerialPortComboBox.Items.Count > 0) Then
            ' The list is sorted, so this picks the alphabetically first name, not the first one
            ' GetPortNames returned. With no ports, nothing is selected.
            SerialPortComboBox.SelectedIndex = 0
        End If

        ' Add valid baud rates to the baud rate list
        BaudRateComboBox.Items.Add(115200)
        ' 115200 must stay first for index 0 to be the highest rate. Items are stored as Integer,
        ' not text.
        BaudRateComboBox.Items.Add(57600)
        BaudRateComboBox.Items.Add(38400)
        BaudRateComboBox.Items.Add(28800)
        BaudRateComboBox.Items.Add(19200)
        BaudRateComboBox.Items.Add(9600)

        ' Choose the highest baud rate as the default
        BaudRateComboBox.SelectedIndex = 0

        ' Add valid data bit lengths to the data bit list
        DataBitsComboBox.Items.Add(7)
        ' Index 1 below relies on 8 being added second.
        DataBitsComboBox.Items.Add(8)

        ' Choose 8 data bits as the default
        DataBitsComboBox.SelectedIndex = 1

        ' Add the available options for the parity settings
        ParityComboBox.Items.Add(Parity.None)
        ParityComboBox.Items.Add(Parity.Even)
        ParityComboBox.Items.Add(Parity.Odd)

        ' Choose no parity as the default
        ParityComboBox.SelectedIndex = 0

        ' Add the available options for the stop bit settings
        StopBitsComboBox.Items.Add(StopBits.One)
        StopBitsComboBox.Items.Add(StopBits.Two)

        ' Choose 1 stop bit as the default
        StopBitsComboBox.SelectedIndex = 0

        ' Add the available options for the End of Frame settings
        EndOfFrameComboBox.Items.Add("<,>")
        EndOfFrameComboBox.Items.Add("<:>")
        EndOfFrameComboBox.Items.Add("<;>")
        EndOfFrameComboBox.Items.Add("<CR>")
        EndOfFrameComboBox.Items.Add("<LF>")
        ' The default index 5 below points at this entry, so inserting items above it changes the
        ' default.
        EndOfFrameComboBox.Items.Add("<CR><LF>")
        EndOfFrameComboBox.Items.Add("<LF><CR>")
        EndOfFrameComboBox.Items.Add("<ETX>")

        ' Choose <CR><LF> as the default
        EndOfFrameComboBox.SelectedIndex = 5

    End Sub


End Class
