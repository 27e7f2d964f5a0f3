''' <summary>
''' Runs the shared viewer tests against iVuImageExporter's main window, where frame numbers show as
''' six digits (7 as 000007) and the save link is SaveImageLink. It adds checks that a header of
''' another version or an impossible size disconnects with a message, and that the largest image
''' that fits is shown.
''' </summary>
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

    ''' <summary>
    ''' A size of -1 keeps the image's own length. 499937 is 500000 - 64 + 1, one byte more than the
    ''' largest image that fits.
    ''' </summary>
    <Theory>
    <InlineData(1UI, -1L, "The sensor sent an image header version other than 2")>
    <InlineData(2UI, 0L, "The sensor sent an image size that does not fit")>
    <InlineData(2UI, 499937L, "The sensor sent an image size that does not fit")>
    Public Sub AnotherVersionOrASizeThatCannotFitDisconnectsWithAMessage(ByVal Version As UInteger, ByVal Size As Long, ByVal Message As String)
        Fed(Sub(Form, Sensor)
                Dim Messages As New List(Of String)
                Ui.AnswerMessage(Messages)
                Sensor.Send(Frames.Frame(Version, 1, Bmp, 0, Size))
                Assert.True(Ui.WaitFor(Function() Messages.Count > 0))
                Assert.StartsWith(Message, Messages(0))
                Assert.Equal("Disconnected", Viewer.Status(Form))
                ' The program must also have closed the socket, and no frame may have been shown.
                Assert.True(Sensor.ClientClosed())
                Assert.Equal("0", Viewer.FrameNumber(Form))
            End Sub)
    End Sub

    <Fact>
    Public Sub TheLargestImageThatFitsIsShown()
        Fed(Sub(Form, Sensor)
                ' 500000 bytes of buffer less the 64-byte header; the bitmap is padded out to it.
                Dim Padded(499935) As Byte
                ' The array holds 499936 bytes, exactly the room left after the header; the bitmap
                ' sits at the start and zeros fill the rest.
                Bmp.CopyTo(Padded, 0)
                Sensor.Send(Frames.Frame(2, 9, Padded))
                Viewer.AwaitFrame(Form, Shown(9))
            End Sub)
    End Sub

End Class
