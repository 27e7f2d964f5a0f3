' Tests the banner image export sample's main form against a sensor end that the test feeds with
' hand-built export frames, through the shared viewer test base. Each test runs inside Fed, which
' hands it the form and that sensor end. Frames come from Frames.Frame, given a header version, a
' frame number, the image bytes and, in some tests, an image type and a size. A test first waits
' for the form to show a frame number, then checks the files saved or the dropped connection.
' SaveAllInto and ChooseFolder answer the folder dialog that checking the Save all images box
' opens.
Imports Main = BannerImageExportSampleProgram.MainForm

Public Class MainFormTests
    Inherits ViewerTests(Of Main)

    ''' <summary>
    ''' Name of this form's link that saves the current image; Viewer.Save is handed it below.
    ''' </summary>
    Protected Overrides ReadOnly Property SaveLink As String
        Get
            Return "SaveCurrentImageLink"
        End Get
    End Property

    ''' <summary>
    ''' Text the form shows for frame Number: here just the decimal number, so frame 5 reads "5".
    ''' </summary>
    Protected Overrides Function Shown(ByVal Number As Integer) As String
        Return Number.ToString()
    End Function

    <Fact>
    Public Sub AVersionOneFrameIsShownAndSavedAsABitmap()
        Fed(Sub(Form, Sensor)
                ' Frame 1 is a version 2 JPEG; frame 2 then arrives as version 1, and its save
                ' must still be named for a bitmap.
                Sensor.Send(Frames.Frame(2, 1, Jpeg, 1))
                Viewer.AwaitFrame(Form, "1")
                Sensor.Send(Frames.Frame(1, 2, Bmp))
                Viewer.AwaitFrame(Form, "2")
                ' The file name is asserted, not the random temp path: Frame_ plus the frame
                ' number plus the extension of the image's type.
                Assert.Equal("Frame_2.bmp", Viewer.Save(Form, SaveLink, IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())))
            End Sub)
    End Sub

    ''' <summary>
    ''' Each row pairs a header version with a stated size: versions 0 and 3 are checked with size
    ''' 100, and version 2 with sizes 0 and 10616770.
    ''' </summary>
    <Theory>
    <InlineData(0UI, 100L)>
    <InlineData(3UI, 100L)>
    <InlineData(2UI, 0L)>
    <InlineData(2UI, 10616770L)>
    Public Sub AnUnknownVersionOrASizeThatCannotFitDropsTheConnection(ByVal Version As UInteger, ByVal Size As Long)
        Fed(Sub(Form, Sensor)
                Sensor.Send(Frames.Frame(Version, 1, Bmp, 0, Size))
                ' WaitFor gives a Boolean here, so a form that never reports Disconnected fails
                ' the test.
                Assert.True(Ui.WaitFor(Function() Viewer.Status(Form) = "Disconnected"))
                Assert.True(Sensor.ClientClosed())
                ' The rejected frame must never reach the display, so the frame number stays at
                ' "0".
                Assert.Equal("0", Viewer.FrameNumber(Form))
            End Sub)
    End Sub

    ''' <summary>
    ''' Checks "Save all images" and answers the folder dialog: with Folder chosen in its tree, or,
    ''' where Folder is Nothing, with the folder it offers.
    ''' </summary>
    Private Shared Sub SaveAllInto(ByVal Form As Form, ByVal Folder As String)
        ' The answer is set up before the box is checked, so it is in place when the dialog
        ' appears.
        Ui.Answer("DialogForm", Sub(Dialog)
                                    If Folder IsNot Nothing Then ChooseFolder(Dialog, Folder)
                                    Ui.Press(Dialog, "OK")
                                End Sub)
        Ui.Find(Of CheckBox)(Form, "SaveAllImages").Checked = True
    End Sub

    ''' <summary>
    ''' Opens My Computer in the folder tree and selects Folder under the file system's root.
    ''' </summary>
    Private Shared Sub ChooseFolder(ByVal Dialog As Form, ByVal Folder As String)
        Dim Tree As TreeView = Ui.AllControls(Dialog).OfType(Of TreeView)().First()
        ' The tree fills after the dialog opens, so its first node is waited for.
        Ui.WaitFor(Function() Tree.Nodes.Count > 0)
        ' My Computer is looked for among the children of the first top-level node.
        Dim Computer As TreeNode = Tree.Nodes(0).Nodes.Cast(Of TreeNode)().First(Function(Node) Node.Text = "My Computer")
        Computer.Expand()
        ' Each root under My Computer is tried in turn, walking one part of Folder per level;
        ' "/tmp/abc" goes root, then tmp, then abc.
        For Each Root As TreeNode In Computer.Nodes
            Dim Node As TreeNode = Root
            For Each Part As String In Folder.Split({"/"c}, StringSplitOptions.RemoveEmptyEntries)
                Node.Expand()
                Node = Node.Nodes.Cast(Of TreeNode)().FirstOrDefault(Function(Child) Child.Text = Part)
                ' A missing part ends the walk for this root with Node Nothing, and the next root
                ' is tried.
                If Node Is Nothing Then Exit For
            Next
            If Node IsNot Nothing Then
                Tree.SelectedNode = Node
                Return
            End If
        Next
        ' Reached only when no root holds every part of the path.
        Throw New ArgumentException("No " & Folder & " in the folder tree")
    End Sub

    <Fact>
    Public Sub SaveAllImagesSavesEveryFrameIntoTheRememberedFolder()
        ' A new folder with a random name, so the file list below holds only what this test saves.
        Dim Folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Fed(Sub(Form, Sensor)
                SaveAllInto(Form, Folder)
                Sensor.Send(Frames.Frame(2, 4, Bmp, 0))
                Sensor.Send(Frames.Frame(2, 5, Jpeg, 1))
                Viewer.AwaitFrame(Form, "5")
                ' Frame 4 is a bitmap and frame 5 a JPEG, so each file is named by its frame
                ' number with the extension of its type; sorting makes the compare independent of
                ' listing order.
                Assert.Equal({"Frame_4.bmp", "Frame_5.jpg"}, IO.Directory.GetFiles(Folder).Select(AddressOf IO.Path.GetFileName).OrderBy(Function(Name) Name))
                ' The .jpg must really hold JPEG data, which the loaded image's raw format shows.
                Using Saved As Drawing.Image = Drawing.Image.FromFile(IO.Path.Combine(Folder, "Frame_5.jpg"))
                    Assert.Equal(Drawing.Imaging.ImageFormat.Jpeg.Guid, Saved.RawFormat.Guid)
                End Using
                ' Unchecked, later frames are not saved.
                Ui.Find(Of CheckBox)(Form, "SaveAllImages").Checked = False
                Sensor.Send(Frames.Frame(2, 6, Bmp, 0))
                Viewer.AwaitFrame(Form, "6")
                ' Still two files, because frame 6 came after the box was cleared.
                Assert.Equal(2, IO.Directory.GetFiles(Folder).Length)
            End Sub)
        ' The next time the program runs, the folder dialog offers the same folder.
        Fed(Sub(Form, Sensor)
                ' Nothing picks no folder, so OK takes the folder the dialog offers, which must be
                ' the one chosen on the first run.
                SaveAllInto(Form, Nothing)
                Sensor.Send(Frames.Frame(2, 7, Bmp, 0))
                Viewer.AwaitFrame(Form, "7")
                Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "Frame_7.bmp")))
            End Sub)
    End Sub

    <Fact>
    Public Sub AFailedSaveUnchecksTheBoxAndDropsTheConnection()
        Dim Folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Fed(Sub(Form, Sensor)
                SaveAllInto(Form, Folder)
                ' Deleting the chosen folder makes the next save fail.
                IO.Directory.Delete(Folder)
                Dim Messages As New List(Of String)
                ' Messages collects the text of each message box the form shows.
                Ui.AnswerMessage(Messages)
                Sensor.Send(Frames.Frame(2, 1, Bmp, 0))
                Assert.True(Ui.WaitFor(Function() Messages.Count > 0))
                Assert.StartsWith("Unable to save image.", Messages(0))
                ' The single failed save both clears the box and drops the link, and the sensor's
                ' end sees the close.
                Assert.False(Ui.Find(Of CheckBox)(Form, "SaveAllImages").Checked)
                Assert.Equal("Disconnected", Viewer.Status(Form))
                Assert.True(Sensor.ClientClosed())
            End Sub)
    End Sub

End Class
