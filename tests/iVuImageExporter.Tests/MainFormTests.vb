Public Class MainFormTests

    <Fact>
    Public Sub StartShowsFrameZeroWithSavingDisabled()
        Ui.Run(Sub()
                   Using Form As New iVuImageExporter.MainForm
                       Form.Show()
                       Assert.Equal("Disconnected", Ui.Find(Of Label)(Form, "StatusLabel").Text)
                       Assert.Equal("0", Ui.Find(Of Label)(Form, "FrameNumberLabel").Text)
                       Assert.Equal("1x", Ui.Find(Of ComboBox)(Form, "ZoomLevelComboBox").Text)
                       Assert.False(Ui.Find(Of LinkLabel)(Form, "SaveImageLink").Enabled)
                   End Using
               End Sub)
    End Sub

End Class
