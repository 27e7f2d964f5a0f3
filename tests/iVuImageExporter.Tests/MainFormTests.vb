Public Class MainFormTests
    Inherits ViewerTests(Of iVuImageExporter.MainForm)

    Protected Overrides ReadOnly Property SaveLink As String
        Get
            Return "SaveImageLink"
        End Get
    End Property

    Protected Overrides Function Shown(ByVal Number As Integer) As String
        Return Number.ToString("D6")
    End Function

    <Fact>
    Public Sub AnotherHeaderVersionIsNotShown()
        Fed(Sub(Form, Sensor)
                Sensor.Send(Frames.Frame(1, 5, Bmp))
                Idle()
                Assert.Equal("0", Viewer.FrameNumber(Form))
                Assert.Equal("Connected", Viewer.Status(Form))
            End Sub)
    End Sub

    <Theory>
    <InlineData(0L)>
    <InlineData(499937L)>
    Public Sub AnImageSizeThatCannotFitDisconnectsWithAMessage(ByVal Size As Long)
        Fed(Sub(Form, Sensor)
                Dim Messages As New List(Of String)
                Ui.AnswerMessage(Messages)
                Sensor.Send(Frames.Frame(2, 1, Bmp, 0, Size))
                Assert.True(Ui.WaitFor(Function() Messages.Count > 0))
                Assert.StartsWith("The sensor sent an image size that does not fit", Messages(0))
                Assert.Equal("Disconnected", Viewer.Status(Form))
            End Sub)
    End Sub

    <Fact>
    Public Sub TheLargestImageThatFitsIsShown()
        Fed(Sub(Form, Sensor)
                ' 500000 bytes of buffer less the 64-byte header; the bitmap is padded out to it.
                Dim Padded(499935) As Byte
                Bmp.CopyTo(Padded, 0)
                Sensor.Send(Frames.Frame(2, 9, Padded))
                Viewer.AwaitFrame(Form, Shown(9))
            End Sub)
    End Sub

End Class
