''' <summary>
''' What the log shows of the wire, through MainForm and CommandChannelPort.
''' </summary>
Public Class CommandChannelTests

    ''' <summary>
    ''' Index is the end of frame's place in the dialog's list, EndOfFrame the characters sent, and
    ''' Shown how the log prints them, with control characters as \x escapes.
    ''' </summary>
    <Theory>
    <InlineData(0, ",", ",")>
    <InlineData(1, ":", ":")>
    <InlineData(2, ";", ";")>
    <InlineData(3, vbCr, "\x0D")>
    <InlineData(4, vbLf, "\x0A")>
    <InlineData(5, vbCrLf, "\x0D\x0A")>
    <InlineData(6, vbLf & vbCr, "\x0A\x0D")>
    <InlineData(7, ChrW(3), "\x03")>
    Public Sub EachEndOfFrameNameFramesTheRequestAndTheReply(ByVal Index As Integer, ByVal EndOfFrame As String, ByVal Shown As String)
        Sensor.WithConnectedForm(Sub(Form)
                                     ' Only CR and LF are escaped on the request line, so for ETX
                                     ' the request shows the raw character while the reply shows
                                     ' \x03.
                                     Dim Echo As String = (EndOfFrame.Replace(vbCr, "\x0D")).Replace(vbLf, "\x0A")
                                     ' 2000 is the value the sensor holds for Imager Exposure
                                     ' before anything sets it.
                                     Assert.Equal(Sensor.Lines(">> Get Imager Exposure" & Echo, "<< OK" & Shown, "<< 2000" & Shown),
                                                  Sensor.Send(Form, "Get Imager Exposure"))
                                 End Sub, EndOfFrame, Index)
    End Sub

    <Fact>
    Public Sub NonPrintableReplyBytesAreEscaped()
        Sensor.WithConnectedForm(Sub(Form)
                                     ' The set stores a value holding control characters, é and
                                     ' DEL, so that the get returns them.
                                     Sensor.Send(Form, "Set Test Value a" & ChrW(1) & ChrW(9) & "é~" & ChrW(127))
                                     ' é goes out as the two UTF-8 bytes C3 A9, and each reply byte is one character.
                                     Assert.Equal(Sensor.Lines(">> Get Test Value\x0D\x0A", "<< OK\x0D\x0A", "<< a\x01\x09\xC3\xA9~\x7F\x0D\x0A"),
                                                  Sensor.Send(Form, "Get Test Value"))
                                 End Sub)
    End Sub

    <Fact>
    Public Sub AnErrorReplyIsShownOnOneLineAndTheCommandIsNotKept()
        Sensor.WithConnectedForm(Sub(Form)
                                     ' For a name with no stored value the reply is one ERROR
                                     ' frame, with no separate OK frame.
                                     Assert.Equal(Sensor.Lines(">> Get Nothing Stored\x0D\x0A", "<< ERROR No value for Nothing Stored\x0D\x0A"),
                                                  Sensor.Send(Form, "Get Nothing Stored"))
                                     ' The failed command is not added to the command list.
                                     Assert.Empty(Ui.Find(Of ComboBox)(Form, "CommandComboBox").Items)
                                 End Sub)
    End Sub

End Class
