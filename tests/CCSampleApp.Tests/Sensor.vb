''' <summary>
''' The sensor stand-in, started in the test process, and the steps a user takes with it in 001.
''' </summary>
Public Module Sensor

    ''' <summary>
    ''' Opens 001's main window on a form thread of its own and hands it to Body.
    ''' </summary>
    Public Sub WithForm(ByVal Body As Action(Of Form))
        Ui.Run(Sub()
                   Using Form As New CCSampleApp.MainForm
                       Form.Show()
                       Body(Form)
                   End Using
               End Sub)
    End Sub

    ''' <summary>
    ''' The same, connected over Ethernet to a stand-in whose frames end with the end of frame
    ''' at EndOfFrameIndex in the dialog's list.
    ''' </summary>
    Public Sub WithConnectedForm(ByVal Body As Action(Of Form), Optional ByVal EndOfFrame As String = vbCrLf, Optional ByVal EndOfFrameIndex As Integer = 5)
        Dim Standin As SensorStandIn.CommandChannel = Start(EndOfFrame)
        WithForm(Sub(Form)
                     ConnectEthernet(Form, Standin.Port, EndOfFrameIndex)
                     Body(Form)
                 End Sub)
    End Sub

    Public Function Start(Optional ByVal EndOfFrame As String = vbCrLf) As SensorStandIn.CommandChannel
        Return New SensorStandIn.CommandChannel(0, EndOfFrame, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sensor-values.txt"))
    End Function

    ''' <summary>
    ''' A sensor that takes the connection and never answers.
    ''' </summary>
    Public Function Silent() As Net.Sockets.TcpListener
        Dim Listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Listener.Start()
        Return Listener
    End Function

    Public Function PortOf(ByVal Listener As Net.Sockets.TcpListener) As Integer
        Return CType(Listener.LocalEndpoint, Net.IPEndPoint).Port
    End Function

    ''' <summary>
    ''' socat's pseudo-terminal bridged to the stand-in's port, as the README starts it; returns the
    ''' path of the terminal.
    ''' </summary>
    Public Function Bridge(ByVal Port As Integer, ByRef Socat As Process) As String
        Dim Link As String = IO.Path.Combine(IO.Path.GetTempPath(), "sensor-tty-" & Port)
        Socat = Process.Start("socat", "pty,link=" & Link & ",raw,echo=0 tcp:127.0.0.1:" & Port)
        Ui.WaitFor(Function() IO.File.Exists(Link))
        Return Link
    End Function

    ''' <summary>
    ''' Presses Connect (Ethernet) and answers the dialog with 127.0.0.1, Port and the end of frame
    ''' at EndOfFrameIndex.
    ''' </summary>
    Public Sub ConnectEthernet(ByVal Form As Form, ByVal Port As Integer, Optional ByVal EndOfFrameIndex As Integer = 5)
        Ui.Answer("EthernetConnectForm", Sub(Dialog)
                                             Ui.Find(Of TextBox)(Dialog, "IPAddressTextBox").Text = "127.0.0.1"
                                             Ui.Find(Of NumericUpDown)(Dialog, "PortUpDownBox").Value = Port
                                             Ui.Find(Of ComboBox)(Dialog, "EndOfFrameComboBox").SelectedIndex = EndOfFrameIndex
                                             Ui.Press(Dialog, "OK")
                                         End Sub)
        Ui.Find(Of Button)(Form, "ConnectEthernetButton").PerformClick()
    End Sub

    ''' <summary>
    ''' Presses Connect (Serial) and answers the dialog with the port typed as PortName and &lt;CR&gt;&lt;LF&gt;.
    ''' </summary>
    Public Sub ConnectSerial(ByVal Form As Form, ByVal PortName As String)
        Ui.Answer("SerialConnectForm", Sub(Dialog)
                                           Ui.Find(Of ComboBox)(Dialog, "SerialPortComboBox").Text = PortName
                                           Ui.Find(Of ComboBox)(Dialog, "EndOfFrameComboBox").Text = "<CR><LF>"
                                           Ui.Press(Dialog, "OK")
                                       End Sub)
        Ui.Find(Of Button)(Form, "ConnectSerialButton").PerformClick()
    End Sub

    ''' <summary>
    ''' Types Command on the command line, presses Send and returns what the log gained.
    ''' </summary>
    Public Function Send(ByVal Form As Form, ByVal Command As String) As String
        Ui.Find(Of ComboBox)(Form, "CommandComboBox").Text = Command
        Return Logged(Form, Sub() Ui.Find(Of Button)(Form, "CommandSendButton").PerformClick())
    End Function

    ''' <summary>
    ''' Clicks the send link named LinkName and returns what the log gained.
    ''' </summary>
    Public Function SendLink(ByVal Form As Form, ByVal LinkName As String) As String
        Return Logged(Form, Sub() Ui.Click(Ui.Find(Of LinkLabel)(Form, LinkName)))
    End Function

    Private Function Logged(ByVal Form As Form, ByVal Action As Action) As String
        Dim Log As TextBox = Ui.Find(Of TextBox)(Form, "CommunicationLogTextBox")
        Dim Before As Integer = Log.TextLength
        Action()
        Return Log.Text.Substring(Before)
    End Function

    ''' <summary>
    ''' Log lines as the program writes them.
    ''' </summary>
    Public Function Lines(ByVal ParamArray Text() As String) As String
        Return String.Join("", Text.Select(Function(Line) Line & Environment.NewLine))
    End Function

    Public Function Status(ByVal Form As Form) As String
        Return Ui.Find(Of Label)(Form, "StatusLabel").Text
    End Function

End Module
