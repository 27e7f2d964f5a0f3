Public Class MainFormTests

    <Fact>
    Public Sub StartOpensInTheDisconnectedLayout()
        Ui.Run(Sub()
                   Using Form As New CCSampleApp.MainForm
                       Form.Show()
                       Assert.Equal("Disconnected", Ui.Find(Of Label)(Form, "StatusLabel").Text)
                       Assert.True(Ui.Find(Of Button)(Form, "ConnectSerialButton").Enabled)
                       Assert.True(Ui.Find(Of Button)(Form, "ConnectEthernetButton").Enabled)
                       Assert.False(Ui.Find(Of Button)(Form, "DisconnectButton").Enabled)
                       Assert.False(Ui.Find(Of Button)(Form, "CommandSendButton").Enabled)
                       Assert.False(Ui.Find(Of TabControl)(Form, "CommandTabControl").Enabled)
                   End Using
               End Sub)
    End Sub

End Class
