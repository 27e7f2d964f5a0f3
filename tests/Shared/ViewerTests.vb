''' <summary>
''' The jobs that 002 and 003 share, run against each program's main window.
''' </summary>
Public MustInherit Class ViewerTests(Of Main As {Form, New})

    ''' <summary>
    ''' Both pictures are encoded once per main-window type. They differ in format and in size
    ''' (320x240 against 160x120), so a test can tell from the shown image's size which one is on
    ''' screen, and can compare saved files with these exact bytes.
    ''' </summary>
    Protected Shared ReadOnly Bmp() As Byte = Frames.Picture(320, 240, Drawing.Imaging.ImageFormat.Bmp)
    Protected Shared ReadOnly Jpeg() As Byte = Frames.Picture(160, 120, Drawing.Imaging.ImageFormat.Jpeg)

    ''' <summary>
    ''' The name of the link that saves the current image.
    ''' </summary>
    Protected MustOverride ReadOnly Property SaveLink As String

    ''' <summary>
    ''' A frame number as the program shows it.
    ''' </summary>
    Protected MustOverride Function Shown(ByVal Number As Integer) As String

    ''' <summary>
    ''' Opens the main window connected to a sensor that sends what the test gives it.
    ''' </summary>
    Protected Shared Sub Fed(ByVal Body As Action(Of Form, Feeder))
        ' The listener takes the program's connection into its backlog, so Connect succeeds before
        ' the feeder accepts the socket on its first Send, ClientClosed or Close.
        Dim Sensor As New Feeder
        Viewer.WithForm(Of Main)(Sub(Form)
                                     Viewer.Connect(Form, Sensor.Port)
                                     Body(Form, Sensor)
                                 End Sub)
    End Sub

    ''' <summary>
    ''' Lets the program's polling run for a second.
    ''' </summary>
    Protected Shared Sub Idle()
        ' The condition never holds, so WaitFor pumps messages for the whole second and returns
        ' False; tests use this to show that nothing happened in that time.
        Ui.WaitFor(Function() False, 1)
    End Sub

    <Fact>
    Public Sub StartShowsFrameZeroWithSavingDisabled()
        ' No sensor is involved here, so every value checked is the window's state straight after
        ' Show.
        Viewer.WithForm(Of Main)(Sub(Form)
                                     Assert.Equal("Disconnected", Viewer.Status(Form))
                                     Assert.Equal("0", Viewer.FrameNumber(Form))
                                     Assert.Equal("1x", Ui.Find(Of ComboBox)(Form, "ZoomLevelComboBox").Text)
                                     Assert.False(Ui.Find(Of LinkLabel)(Form, SaveLink).Enabled)
                                 End Sub)
    End Sub

    <Fact>
    Public Sub ConnectShowsEachFrameAndItsNumber()
        ' The test expects the two pictures as frames 1 and 2, in that order; the shown size tells
        ' which picture belongs to which frame.
        Dim Sensor As SensorStandIn.ImageExport = Frames.StandIn(Bmp, Jpeg)
        Viewer.WithForm(Of Main)(Sub(Form)
                                     Viewer.Connect(Form, Sensor.Port)
                                     Assert.Equal("Connected", Viewer.Status(Form))
                                     Viewer.AwaitFrame(Form, Shown(1))
                                     Assert.Equal(New Drawing.Size(320, 240), Viewer.Shown(Form).Size)
                                     Assert.True(Ui.Find(Of LinkLabel)(Form, SaveLink).Enabled)
                                     Viewer.AwaitFrame(Form, Shown(2))
                                     Assert.Equal(New Drawing.Size(160, 120), Viewer.Shown(Form).Size)
                                 End Sub)
    End Sub

    <Fact>
    Public Sub ConnectRefusedShowsAMessage()
        ' Starting and then stopping a listener gives a loopback port that nothing listens on, so
        ' the program's connect is refused.
        Dim Closed As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Closed.Start()
        Dim Port As Integer = CType(Closed.LocalEndpoint, Net.IPEndPoint).Port
        Closed.Stop()
        Viewer.WithForm(Of Main)(Sub(Form)
                                     Dim Messages As New List(Of String)
                                     ' The answer is armed before the click, because the message
                                     ' box is modal; the polling timer ticks inside the box's own
                                     ' message loop and closes it.
                                     Ui.AnswerMessage(Messages)
                                     Viewer.Connect(Form, Port)
                                     ' Assert.Single also fails if more than one message box was
                                     ' shown.
                                     Assert.EndsWith("Open Ethernet Connection Failed", Assert.Single(Messages))
                                     Assert.Equal("Disconnected", Viewer.Status(Form))
                                     Assert.True(Ui.Find(Of Button)(Form, "ConnectButton").Enabled)
                                 End Sub)
    End Sub

    <Fact>
    Public Sub ConnectCancelledStaysDisconnected()
        Viewer.WithForm(Of Main)(Sub(Form)
                                     ' As with message boxes, the answer has to be armed before
                                     ' the click that opens the modal dialog.
                                     Ui.Answer("EthernetConnectForm", Sub(Dialog) Ui.Press(Dialog, "Cancel"))
                                     Ui.Find(Of Button)(Form, "ConnectButton").PerformClick()
                                     Assert.Equal("Disconnected", Viewer.Status(Form))
                                 End Sub)
    End Sub

    <Fact>
    Public Sub ZoomResizesTheWindow()
        Viewer.WithForm(Of Main)(Sub(Form)
                                     Dim Zoom As ComboBox = Ui.Find(Of ComboBox)(Form, "ZoomLevelComboBox")
                                     Dim Original As Drawing.Size = Form.Size
                                     Zoom.SelectedIndex = 1
                                     ' Sizes are compared with the starting size, so the test does
                                     ' not depend on the window's default size.
                                     Assert.Equal(Original + New Drawing.Size(320, 240), Form.Size)
                                     Zoom.SelectedIndex = 2
                                     Assert.Equal(Original + New Drawing.Size(640, 480), Form.Size)
                                     Zoom.SelectedIndex = 0
                                     Assert.Equal(Original, Form.Size)
                                 End Sub)
    End Sub

    <Fact>
    Public Sub SaveImageWritesTheShownFramesBytes()
        ' A fresh random folder keeps the saved files of separate runs apart.
        Dim Folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Fed(Sub(Form, Sensor)
                ' Type 0 is expected to be offered as .bmp, and type 1 (frame 8) as .jpg.
                Sensor.Send(Frames.Frame(2, 7, Bmp, 0))
                Viewer.AwaitFrame(Form, Shown(7))
                ' Frame 8 arrives while the dialog that saves frame 7 is open.
                Assert.Equal("Frame_" & Shown(7) & ".bmp", Viewer.Save(Form, SaveLink, IO.Path.Combine(Folder, "a.bmp"),
                                                                  Sub()
                                                                      Sensor.Send(Frames.Frame(2, 8, Jpeg, 1))
                                                                      Viewer.AwaitFrame(Form, Shown(8))
                                                                  End Sub))
                ' Frame 8 was already shown when Save was pressed, yet the file must hold frame
                ' 7's bitmap, the frame whose name the dialog offered.
                Assert.Equal(Bmp, IO.File.ReadAllBytes(IO.Path.Combine(Folder, "a.bmp")))
                Assert.Equal("Frame_" & Shown(8) & ".jpg", Viewer.Save(Form, SaveLink, IO.Path.Combine(Folder, "b.jpg")))
                Assert.Equal(Jpeg, IO.File.ReadAllBytes(IO.Path.Combine(Folder, "b.jpg")))
            End Sub)
    End Sub

    <Fact>
    Public Sub DisconnectClosesTheConnection()
        Fed(Sub(Form, Sensor)
                Ui.Find(Of Button)(Form, "DisconnectButton").PerformClick()
                Assert.Equal("Disconnected", Viewer.Status(Form))
                ' ClientClosed waits up to five seconds for end of stream or a connection reset.
                Assert.True(Sensor.ClientClosed())
            End Sub)
    End Sub

    <Fact>
    Public Sub TheSensorClosingTheConnectionShowsAMessage()
        Fed(Sub(Form, Sensor)
                Dim Messages As New List(Of String)
                Ui.AnswerMessage(Messages)
                ' Close first accepts the pending connection and then closes it, so the program
                ' sees the sensor end the stream.
                Sensor.Close()
                ' The timer answers the message box while WaitFor pumps messages.
                Assert.True(Ui.WaitFor(Function() Messages.Count > 0))
                Assert.StartsWith("The sensor closed the connection.", Messages(0))
                Assert.Equal("Disconnected", Viewer.Status(Form))
            End Sub)
    End Sub

    <Fact>
    Public Sub AFrameSplitOverSeveralReadsIsShownWhenComplete()
        Fed(Sub(Form, Sensor)
                Dim Bytes() As Byte = Frames.Frame(2, 3, Bmp)
                ' 63 bytes are one short of a header, 64 + 100 a header and part of the image.
                For Each Piece As Integer() In {New Integer() {0, 63}, New Integer() {63, 101}}
                    ' Each piece is a start and a count: 0 to 63, then 63 to 164. After each one
                    ' the frame number must still read 0, so a partial header or a partial image
                    ' is never shown.
                    Sensor.Send(Bytes.Skip(Piece(0)).Take(Piece(1)).ToArray())
                    Idle()
                    Assert.Equal("0", Viewer.FrameNumber(Form))
                Next
                ' Everything from byte 164 onward completes the image.
                Sensor.Send(Bytes.Skip(164).ToArray())
                Viewer.AwaitFrame(Form, Shown(3))
            End Sub)
    End Sub

    <Fact>
    Public Sub TwoFramesInOneReadAreBothHandled()
        Fed(Sub(Form, Sensor)
                ' Both frames arrive in a single send; frame 2 being shown means frame 1 was
                ' parsed and the second header was found right after it.
                Sensor.Send(Frames.Frame(2, 1, Bmp).Concat(Frames.Frame(2, 2, Jpeg, 1)).ToArray())
                Viewer.AwaitFrame(Form, Shown(2))
                ' The next frame still starts at a frame boundary.
                Sensor.Send(Frames.Frame(2, 3, Bmp))
                Viewer.AwaitFrame(Form, Shown(3))
            End Sub)
    End Sub

End Class
