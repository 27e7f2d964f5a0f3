''' <summary>
''' The steps a user takes in the image export viewers (002 and 003).
''' </summary>
Public Module Viewer

    ''' <summary>
    ''' Opens the program's main window on a form thread of its own and hands it to Body.
    ''' </summary>
    Public Sub WithForm(Of Main As {Form, New})(ByVal Body As Action(Of Form))
        Ui.Run(Sub()
                   Using Form As New Main
                       Form.Show()
                       Body(Form)
                   End Using
               End Sub)
    End Sub

    ''' <summary>
    ''' Presses Connect and answers the Ethernet dialog with 127.0.0.1 and Port.
    ''' </summary>
    Public Sub Connect(ByVal Form As Form, ByVal Port As Integer)
        Ui.Answer("EthernetConnectForm", Sub(Dialog)
                                             Ui.Find(Of TextBox)(Dialog, "IPAddressTextBox").Text = "127.0.0.1"
                                             Ui.Find(Of NumericUpDown)(Dialog, "PortUpDownBox").Value = Port
                                             Ui.Press(Dialog, "OK")
                                         End Sub)
        Ui.Find(Of Button)(Form, "ConnectButton").PerformClick()
    End Sub

    Public Function Status(ByVal Form As Form) As String
        Return Ui.Find(Of Label)(Form, "StatusLabel").Text
    End Function

    Public Function FrameNumber(ByVal Form As Form) As String
        Return Ui.Find(Of Label)(Form, "FrameNumberLabel").Text
    End Function

    Public Function Shown(ByVal Form As Form) As Drawing.Image
        Return Ui.Find(Of PictureBox)(Form, "ImageExportDisplayBox").Image
    End Function

    ''' <summary>
    ''' Waits until the frame numbered Number is shown.
    ''' </summary>
    Public Sub AwaitFrame(ByVal Form As Form, ByVal Number As String)
        Assert.True(Ui.WaitFor(Function() FrameNumber(Form) = Number), "Frame " & Number & " not shown; frame " & FrameNumber(Form))
    End Sub

    ''' <summary>
    ''' Clicks the save link, answers the save dialog with the file Path and returns the name the
    ''' dialog first offered. Meanwhile, where given, runs while the dialog is open.
    ''' </summary>
    Public Function Save(ByVal Form As Form, ByVal LinkName As String, ByVal Path As String,
                         Optional ByVal Meanwhile As Action = Nothing) As String
        Dim Offered As String = Nothing
        Ui.Answer("DialogForm", Sub(Dialog)
                                    Dim Name As ComboBox = Ui.AllControls(Dialog).OfType(Of ComboBox)().First(
                                        Function(Box) Box.GetType() Is GetType(ComboBox) AndAlso Box.DropDownStyle = ComboBoxStyle.DropDown)
                                    Offered = Name.Text
                                    Name.Text = Path
                                    If Meanwhile IsNot Nothing Then Meanwhile()
                                    Ui.Press(Dialog, "Save")
                                End Sub)
        Ui.Click(Ui.Find(Of LinkLabel)(Form, LinkName))
        Return Offered
    End Function

End Module
