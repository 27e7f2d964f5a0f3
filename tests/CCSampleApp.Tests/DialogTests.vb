''' <summary>
''' The connection dialogs offer the last accepted choices again while the program runs.
''' </summary>
Public Class DialogTests

    <Fact>
    Public Sub SerialDialogRemembersTheLastAcceptedChoices()
        Sensor.WithForm(Sub(Form)
                            Dim Connect As Button = Ui.Find(Of Button)(Form, "ConnectSerialButton")
                            Dim Shown As New List(Of String)
                            Ui.AnswerMessage(Shown)
                            ' The port is a path that does not exist, so OK ends in one
                            ' failed-open message, yet the choices still count as accepted.
                            Ui.Answer("SerialConnectForm", Sub(Dialog)
                                                               Ui.Find(Of ComboBox)(Dialog, "SerialPortComboBox").Text = IO.Path.Combine(IO.Path.GetTempPath(), "no-such-port")
                                                               Ui.Find(Of ComboBox)(Dialog, "BaudRateComboBox").Text = "9600"
                                                               ' Indices 0, 1, 1 and 7 for data bits, parity, stop
                                                               ' bits and end of frame are read back below as 7,
                                                               ' Even, Two and <ETX>.
                                                               Ui.Find(Of ComboBox)(Dialog, "DataBitsComboBox").SelectedIndex = 0
                                                               Ui.Find(Of ComboBox)(Dialog, "ParityComboBox").SelectedIndex = 1
                                                               Ui.Find(Of ComboBox)(Dialog, "StopBitsComboBox").SelectedIndex = 1
                                                               ' Index 7 is <ETX>, the last entry in the
                                                               ' end-of-frame list.
                                                               Ui.Find(Of ComboBox)(Dialog, "EndOfFrameComboBox").SelectedIndex = 7
                                                               Ui.Press(Dialog, "OK")
                                                           End Sub)
                            ' Clicking runs the answered dialog; the single message is the failed
                            ' open of the missing port.
                            Connect.PerformClick()
                            Assert.Single(Shown)
                            ' Choices changed and then cancelled are not kept.
                            Ui.Answer("SerialConnectForm", Sub(Dialog)
                                                               ' Baud rate and end of frame are changed, then
                                                               ' cancelled, so the dialog must keep the values
                                                               ' accepted before.
                                                               Ui.Find(Of ComboBox)(Dialog, "BaudRateComboBox").SelectedIndex = 0
                                                               Ui.Find(Of ComboBox)(Dialog, "EndOfFrameComboBox").SelectedIndex = 0
                                                               Ui.Press(Dialog, "Cancel")
                                                           End Sub)
                            Connect.PerformClick()
                            Dim Offered As New List(Of String)
                            ' A third opening only reads what the dialog offers, then cancels.
                            Ui.Answer("SerialConnectForm", Sub(Dialog)
                                                               For Each Name As String In {"BaudRateComboBox", "DataBitsComboBox", "ParityComboBox", "StopBitsComboBox", "EndOfFrameComboBox"}
                                                                   Offered.Add(Ui.Find(Of ComboBox)(Dialog, Name).Text)
                                                               Next
                                                               Ui.Press(Dialog, "Cancel")
                                                           End Sub)
                            Connect.PerformClick()
                            ' 9600 was typed into the box rather than picked, and it is offered
                            ' back as typed.
                            Assert.Equal({"9600", "7", "Even", "Two", "<ETX>"}, Offered)
                        End Sub)
    End Sub

    <Fact>
    Public Sub EthernetDialogRemembersTheLastAcceptedChoices()
        Sensor.WithConnectedForm(Sub(Form)
                                     ' Disconnecting first enables the Ethernet connect button
                                     ' again, so its dialog can be opened.
                                     Ui.Find(Of Button)(Form, "DisconnectButton").PerformClick()
                                     Dim Offered As New List(Of String)
                                     Ui.Answer("EthernetConnectForm", Sub(Dialog)
                                                                          For Each Name As String In {"IPAddressTextBox", "EndOfFrameComboBox"}
                                                                              Offered.Add(Ui.Find(Of Control)(Dialog, Name).Text)
                                                                          Next
                                                                          Ui.Press(Dialog, "Cancel")
                                                                      End Sub)
                                     Ui.Find(Of Button)(Form, "ConnectEthernetButton").PerformClick()
                                     ' The loopback address and <LF> are offered back from the
                                     ' connection WithConnectedForm made with vbLf at index 4.
                                     Assert.Equal({"127.0.0.1", "<LF>"}, Offered)
                                 End Sub, vbLf, 4)
    End Sub

End Class
