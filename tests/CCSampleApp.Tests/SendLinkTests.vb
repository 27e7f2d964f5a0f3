''' <summary>
''' The "send" links: each builds a command from its row and sends it as the Send button does.
''' </summary>
Public Class SendLinkTests

    <Fact>
    Public Sub EveryLinkOnEveryTabSendsACommandTheSensorKnows()
        Sensor.WithConnectedForm(Sub(Form)
                                     ' Only link labels reading "send" count as send links; there
                                     ' must be 136 across all tabs, so adding or removing one
                                     ' fails here first.
                                     Dim Links As List(Of LinkLabel) = Ui.AllControls(Form).OfType(Of LinkLabel)().Where(Function(Link) Link.Text = "send").ToList()
                                     Assert.Equal(136, Links.Count)
                                     For Each Link As LinkLabel In Links
                                         ' Each send's log is split into lines: the first must be
                                         ' the request and the second must begin with OK, so an
                                         ' ERROR reply fails the test, with the link name and its
                                         ' log in the message.
                                         Dim Logged() As String = Sensor.SendLink(Form, Link.Name).Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
                                         Assert.True(Logged.Length >= 2 AndAlso Logged(0).StartsWith(">> ") AndAlso Logged(1).StartsWith("<< OK"),
                                                     Link.Name & ": " & String.Join(" | ", Logged))
                                     Next
                                 End Sub)
    End Sub

    <Fact>
    Public Sub ALabelAloneIsTheCommand()
        Sensor.WithConnectedForm(Sub(Form)
                                     ' The label text alone makes the command; the reply shows the
                                     ' stored value with its quotes.
                                     Assert.Equal(Sensor.Lines(">> Get Info CompanyName\x0D\x0A", "<< OK\x0D\x0A", "<< ""Example Vision Corp.""\x0D\x0A"),
                                                  Sensor.SendLink(Form, "LinkGetInfoCompanyName"))
                                 End Sub)
    End Sub

    <Fact>
    Public Sub ALabelWithAValueSetsWhatTheGetLinkThenReads()
        Sensor.WithConnectedForm(Sub(Form)
                                     ' With the box at 33, the set link sends the label text
                                     ' followed by 33, and the get link then reads 33 back.
                                     Ui.Find(Of NumericUpDown)(Form, "ImagerGainNumericBox").Value = 33
                                     Assert.Equal(Sensor.Lines(">> Set Imager Gain 33\x0D\x0A", "<< OK\x0D\x0A"), Sensor.SendLink(Form, "LinkSetImagerGain"))
                                     Assert.Equal(Sensor.Lines(">> Get Imager Gain\x0D\x0A", "<< OK\x0D\x0A", "<< 33\x0D\x0A"), Sensor.SendLink(Form, "LinkGetImagerGain"))
                                 End Sub)
    End Sub

    <Fact>
    Public Sub AQuotedTextIsSentInQuotes()
        Sensor.WithConnectedForm(Sub(Form)
                                     Ui.Find(Of TextBox)(Form, "DoProductChangeTextBox").Text = "Line 2"
                                     ' The text goes in double quotes because it holds a space;
                                     ' the two spaces before the opening quote are part of the
                                     ' expected command.
                                     Assert.Equal(Sensor.Lines(">> Do ProductChange  ""Line 2""\x0D\x0A", "<< OK\x0D\x0A"), Sensor.SendLink(Form, "LinkDoProductChange"))
                                 End Sub)
    End Sub

    <Fact>
    Public Sub AToolNameIsTrimmedAndBracketed()
        Sensor.WithConnectedForm(Sub(Form)
                                     Ui.Find(Of TextBox)(Form, "TextBoxAreaHistoryNameMinCount").Text = "  Area1 "
                                     ' The spaces around "  Area1 " are cut, and the name goes in
                                     ' angle brackets between the command words.
                                     Assert.StartsWith(">> Get Area_History <Area1> MinCount\x0D\x0A", Sensor.SendLink(Form, "LinkGetHistoryMinAreaCount"))
                                     Ui.Find(Of TextBox)(Form, "ColorAreaCountTextBox").Text = " Color1"
                                     ' The colour link keeps two spaces before the bracketed name,
                                     ' as the expected text shows.
                                     Assert.StartsWith(">> Get Color_Area_Result  <Color1> Count\x0D\x0A", Sensor.SendLink(Form, "ColorAreaCountLinkLabel"))
                                 End Sub)
    End Sub

    <Fact>
    Public Sub ABlankToolNameIsLeftOut()
        Sensor.WithConnectedForm(Sub(Form)
                                     Ui.Find(Of TextBox)(Form, "TextBoxAreaHistoryNameMinCount").Text = "   "
                                     ' A name of only spaces leaves out both the name and its
                                     ' brackets.
                                     Assert.StartsWith(">> Get Area_History MinCount\x0D\x0A", Sensor.SendLink(Form, "LinkGetHistoryMinAreaCount"))
                                     Ui.Find(Of TextBox)(Form, "ColorAreaCountTextBox").Text = "   "
                                     ' The colour link's two spaces stay even with the name left
                                     ' out.
                                     Assert.StartsWith(">> Get Color_Area_Result  Count\x0D\x0A", Sensor.SendLink(Form, "ColorAreaCountLinkLabel"))
                                 End Sub)
    End Sub

End Class
