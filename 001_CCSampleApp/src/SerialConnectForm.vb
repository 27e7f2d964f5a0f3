Imports System.Windows.Forms
Imports System.IO.Ports

''' <summary>
''' Remembered selections are Shared, so they persist for the life of the process across new
''' instances of the dialog, but nothing here saves them between runs.
''' </summary>
Public Class SerialConnectForm

    ''' <summary>
    ''' Each value is a position in a combo box list built in OnFormLoad. The defaults pick the
    ''' first port, 115200 baud, 8 data bits, Parity.None, StopBits.One and "&lt;CR&gt;&lt;LF&gt;".
    ''' </summary>
    Public Shared SerialPortIndex As Integer = 0
    Public Shared BaudRateIndex As Integer = 0
    Public Shared DataBitsIndex As Integer = 1
    Public Shared ParityIndex As Integer = 0
    Public Shared StopBitsIndex As Integer = 0
    Public Shared EndOfFrameIndex As Integer = 5

    ''' <summary>
    ''' Runs for the Enter key too, because ConnectButton is the form's AcceptButton. A combo box
    ''' with no selection stores -1, which restores no selection next time.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectButton.Click
        SerialPortIndex = SerialPortComboBox.SelectedIndex
        BaudRateIndex = BaudRateComboBox.SelectedIndex
        DataBitsIndex = DataBitsComboBox.SelectedIndex
        ParityIndex = ParityComboBox.SelectedIndex
        StopBitsIndex = StopBitsComboBox.SelectedIndex
        EndOfFrameIndex = EndOfFrameComboBox.SelectedIndex

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Close()
    End Sub

    ''' <summary>
    ''' Leaves the Shared indexes untouched, so the next load shows the last accepted choices.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim portName As String

        ' Get the names of all available serial ports
        For Each portName In SerialPort.GetPortNames()
            ' Load combo box with detected serial ports
            SerialPortComboBox.Items.Add(portName)
        Next

        ' Select previously selected serial port, or first in list if this is the first time
        If SerialPortComboBox.Items.Count > 0 Then
            ' The port list is sorted and rebuilt from the ports present now. A stored index
            ' therefore points at the same position, not the same port name. An index past the
            ' end, such as 3 with two ports, falls back to 0.
            If SerialPortIndex < SerialPortComboBox.Items.Count Then
                SerialPortComboBox.SelectedIndex = SerialPortIndex
            Else
                SerialPortComboBox.SelectedIndex = 0
            End If
        End If

        ' Load combo boxes with value options

        ' Baud Rates
        BaudRateComboBox.Items.Add(115200)
        BaudRateComboBox.Items.Add(57600)
        BaudRateComboBox.Items.Add(38400)
        BaudRateComboBox.Items.Add(28800)
        BaudRateComboBox.Items.Add(19200)
        BaudRateComboBox.Items.Add(9600)
        ' These lists are fixed, so the Add order defines what each stored index means. Reordering
        ' them changes remembered settings.
        BaudRateComboBox.SelectedIndex = BaudRateIndex

        ' Data Bits
        DataBitsComboBox.Items.Add(7)
        DataBitsComboBox.Items.Add(8)
        DataBitsComboBox.SelectedIndex = DataBitsIndex

        ' Parity
        ParityComboBox.Items.Add(Parity.None)
        ParityComboBox.Items.Add(Parity.Even)
        ParityComboBox.Items.Add(Parity.Odd)
        ParityComboBox.SelectedIndex = ParityIndex

        ' Stop Bits
        StopBitsComboBox.Items.Add(StopBits.One)
        StopBitsComboBox.Items.Add(StopBits.Two)
        StopBitsComboBox.SelectedIndex = StopBitsIndex

        ' End of Frames
        EndOfFrameComboBox.Items.Add("<,>")
        EndOfFrameComboBox.Items.Add("<:>")
        EndOfFrameComboBox.Items.Add("<;>")
        EndOfFrameComboBox.Items.Add("<CR>")
        EndOfFrameComboBox.Items.Add("<LF>")
        EndOfFrameComboBox.Items.Add("<CR><LF>")
        EndOfFrameComboBox.Items.Add("<LF><CR>")
        EndOfFrameComboBox.Items.Add("<ETX>")
        ' Index 5 is "<CR><LF>", the default.
        EndOfFrameComboBox.SelectedIndex = EndOfFrameIndex
    End Sub
End Class
