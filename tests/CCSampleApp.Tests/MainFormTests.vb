''' <summary>
''' Checks the command channel sample's main form from end to end: the connected and disconnected
''' layouts, connecting by serial port through a bridge process to a started sensor or by Ethernet,
''' and what the communication log and command list show after each send. AssertConnected checks
''' that the status text and every connect, disconnect and send control agree on one state. Silent
''' gives a listener that never answers; the tests use it, stopped, for a refused port, for reading
''' the close at the sensor end, and for sends with no reply. Finally kills the bridge process even
''' when a test fails.
''' </summary>
Public Class MainFormTests

    Private Shared Sub AssertConnected(ByVal Form As Form, ByVal Connected As Boolean)
        Assert.Equal(If(Connected, "Connected", "Disconnected"), Sensor.Status(Form))
        Assert.Equal(Not Connected, Ui.Find(Of Button)(Form, "ConnectSerialButton").Enabled)
        Assert.Equal(Not Connected, Ui.Find(Of Button)(Form, "ConnectEthernetButton").Enabled)
        Assert.Equal(Connected, Ui.Find(Of Button)(Form, "DisconnectButton").Enabled)
        Assert.Equal(Connected, Ui.Find(Of Button)(Form, "CommandSendButton").Enabled)
        Assert.Equal(Connected, Ui.Find(Of TabControl)(Form, "CommandTabControl").Enabled)
    End Sub

    <Fact>
    Public Sub StartOpensInTheDisconnectedLayout()
        Sensor.WithForm(Sub(Form)
                            AssertConnected(Form, False)
                        End Sub)
    End Sub

    <Fact>
    Public Sub ConnectSerialTalksToTheSensorThroughThePort()
        Dim Socat As Process = Nothing
        Dim PortName As String = Sensor.Bridge(Sensor.Start().Port, Socat)
        Try
            Sensor.WithForm(Sub(Form)
                                Dim Shown As New List(Of String)
                                Ui.AnswerMessage(Shown)
                                Sensor.ConnectSerial(Form, PortName)
                                Assert.Empty(Shown)
                                AssertConnected(Form, True)
                                Sensor.Send(Form, "Set Imager Gain 41")
                                Assert.Equal(Sensor.Lines(">> Get Imager Gain\x0D\x0A", "<< OK\x0D\x0A", "<< 41\x0D\x0A"),
                                             Sensor.Send(Form, "Get Imager Gain"))
                            End Sub)
        Finally
            Socat.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub ConnectSerialCancelledStaysDisconnected()
        Sensor.WithForm(Sub(Form)
                            Ui.Answer("SerialConnectForm", Sub(Dialog) Ui.Press(Dialog, "Cancel"))
                            Ui.Find(Of Button)(Form, "ConnectSerialButton").PerformClick()
                            AssertConnected(Form, False)
                        End Sub)
    End Sub

    <Fact>
    Public Sub ConnectSerialToAPortThatWillNotOpenShowsAMessage()
        Sensor.WithForm(Sub(Form)
                            Dim Shown As New List(Of String)
                            Ui.AnswerMessage(Shown)
                            Sensor.ConnectSerial(Form, IO.Path.Combine(IO.Path.GetTempPath(), "no-such-port"))
                            Assert.EndsWith("Other Programs Using This Port Must Be Closed", Assert.Single(Shown))
                            AssertConnected(Form, False)
                        End Sub)
    End Sub

    <Fact>
    Public Sub ConnectEthernetTalksToTheSensor()
        Sensor.WithConnectedForm(Sub(Form)
                                     AssertConnected(Form, True)
                                     Assert.Equal(Sensor.Lines(">> Get Info ModelNumber\x0D\x0A", "<< OK\x0D\x0A", "<< ""EVS-100""\x0D\x0A"),
                                                  Sensor.Send(Form, "Get Info ModelNumber"))
                                 End Sub)
    End Sub

    <Fact>
    Public Sub ConnectEthernetRefusedShowsAMessage()
        Dim Closed As Net.Sockets.TcpListener = Sensor.Silent()
        Dim Port As Integer = Sensor.PortOf(Closed)
        Closed.Stop()
        Sensor.WithForm(Sub(Form)
                            Dim Shown As New List(Of String)
                            Ui.AnswerMessage(Shown)
                            Sensor.ConnectEthernet(Form, Port)
                            Assert.EndsWith("Open Ethernet Connection Failed", Assert.Single(Shown))
                            AssertConnected(Form, False)
                        End Sub)
    End Sub

    <Fact>
    Public Sub DisconnectClosesTheLink()
        Dim Listener As Net.Sockets.TcpListener = Sensor.Silent()
        Sensor.WithForm(Sub(Form)
                            Sensor.ConnectEthernet(Form, Sensor.PortOf(Listener))
                            Dim Link As Net.Sockets.Socket = Listener.AcceptSocket()
                            Ui.Find(Of Button)(Form, "DisconnectButton").PerformClick()
                            AssertConnected(Form, False)
                            ' The sensor's end reads the close.
                            Link.ReceiveTimeout = 5000
                            Assert.Equal(0, Link.Receive(New Byte(9) {}))
                        End Sub)
    End Sub

    <Fact>
    Public Sub SendShowsTheCommandAndItsReplyAndKeepsTheCommand()
        Sensor.WithConnectedForm(Sub(Form)
                                     Assert.Equal(Sensor.Lines(">> Set Trigger Mode External\x0D\x0A", "<< OK\x0D\x0A"),
                                                  Sensor.Send(Form, "Set Trigger Mode External"))
                                     Assert.Equal(Sensor.Lines(">> Get Trigger Mode\x0D\x0A", "<< OK\x0D\x0A", "<< External\x0D\x0A"),
                                                  Sensor.Send(Form, "Get Trigger Mode"))
                                     Sensor.Send(Form, "Get Trigger Mode")
                                     Assert.Equal({"Set Trigger Mode External", "Get Trigger Mode"},
                                                  Ui.Find(Of ComboBox)(Form, "CommandComboBox").Items.Cast(Of String)())
                                 End Sub)
    End Sub

    <Fact>
    Public Sub SendWithoutAReplySaysSo()
        Dim Listener As Net.Sockets.TcpListener = Sensor.Silent()
        Sensor.WithForm(Sub(Form)
                            Sensor.ConnectEthernet(Form, Sensor.PortOf(Listener))
                            Assert.Equal(Sensor.Lines(">> Do Trigger\x0D\x0A", "<< (No response received)"), Sensor.Send(Form, "Do Trigger"))
                            Assert.Empty(Ui.Find(Of ComboBox)(Form, "CommandComboBox").Items)
                            Assert.Equal(Sensor.Lines(">> Do Trigger Gated\x0D\x0A", "Sample application stopped waiting for response"),
                                         Sensor.SendLink(Form, "LinkDoTriggerGated"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub ClearLogEntriesEmptiesTheLog()
        Sensor.WithConnectedForm(Sub(Form)
                                     Dim Clear As LinkLabel = Ui.Find(Of LinkLabel)(Form, "LinkClearCommunicationLog")
                                     Assert.False(Clear.Enabled)
                                     Sensor.Send(Form, "Do Trigger")
                                     Ui.Click(Clear)
                                     Assert.Equal("", Ui.Find(Of TextBox)(Form, "CommunicationLogTextBox").Text)
                                     Assert.False(Clear.Enabled)
                                 End Sub)
    End Sub

End Class
