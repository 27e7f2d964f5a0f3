Option Explicit On

Imports System
Imports System.IO
Imports System.Threading
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Receives image frames from a sensor over TCP, shows each in a picture box with its frame number,
''' and saves frames on request or automatically. A UI timer polls the socket. Each tick reads bytes
''' into one receive buffer and hands them to ProcessImageExportBytes. That method works in steps:
''' it waits for the fixed 64-byte header, then for the payload size the header gives, then decodes
''' and shows the frame. ImageByteCount, ImageBytesNeeded and the Header fields are the state these
''' two share, and SetConnectedState, SetDisconnectedState and the end of each frame reset it. The
''' last complete payload is copied aside for the Save Current Image link.
''' </summary>
Public Class MainForm

    'Constants
    'The amount of memory reserved for saving the image exports. It
    'is not recommended that this value be changed as there is no
    'guarantee that larger payloads than what the Banner iVu will
    'output can be sent.
    Public Shared MAXIMUM_BUFFER_SIZE As Integer = 10616832

    'The size of the Image Export Header (in bytes). The header
    'is sent prior to the payload. It identifies the version of
    'the header structure being used, the size of the payload,
    'the frame number, and the width and height of the image.
    Public Shared BANNER_IMAGE_EXPORT_HEADER_SIZE = 64

    'Class variables
    Dim TCPClient As TcpClient
    ''' <summary>
    ''' Obtained from TCPClient on connect and closed together with it; every read in the timer tick
    ''' goes through it.
    ''' </summary>
    Dim TCPStream As NetworkStream

    ''' <summary>
    ''' Receive buffer for one frame: the header occupies bytes 0 to 63 and the payload starts at
    ''' byte 64, with ImageByteCount as the next write offset.
    ''' </summary>
    Dim ImageDataBytes() As Byte
    ''' <summary>
    ''' ImageByteCount counts the bytes held for the current frame, header included;
    ''' ImageBytesNeeded is how many more the tick must read before ProcessImageExportBytes takes
    ''' its next step.
    ''' </summary>
    Dim ImageByteCount As UInt64
    Dim ImageBytesNeeded As UInt64

    ''' <summary>
    ''' Fields of the frame being received; HeaderImageSizeBytes doubles as the parsed flag, where
    ''' zero means the header has not been read yet.
    ''' </summary>
    Dim HeaderVersion As UInt32 = 0
    Dim HeaderImageSizeBytes As UInt32 = 0
    Dim HeaderImageFrameNumber As UInt32 = 0
    Dim HeaderImageWidth As UInt16 = 0
    Dim HeaderImageHeight As UInt16 = 0
    ''' <summary>
    ''' Zero selects bitmap and any other value selects JPEG, in both save paths; version-1 headers
    ''' leave it zero.
    ''' </summary>
    Dim HeaderImageType As UInt16 = 0

    ''' <summary>
    ''' Form size captured at load; every zoom level is computed from it.
    ''' </summary>
    Dim FormDefaultWidth As Integer = 0
    Dim FormDefaultHeight As Integer = 0

    ''' <summary>
    ''' Own copy of the last complete payload, written byte for byte by the Save Current Image link.
    ''' </summary>
    Dim ImageSaveBytes() As Byte
    Dim ImageSaveByteCount As UInt64

    ''' <summary>
    ''' SaveAllActive turns on only after a folder is chosen. SaveAllPath defaults to the user's
    ''' documents folder and is replaced on load by the stored setting.
    ''' </summary>
    Dim SaveAllActive As Boolean = False
    Dim SaveAllPath As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal)


#Region "Form Initialization"
    ' Function: OnFormLoad
    ' Description:
    '   This function is called each time the form is initially
    '   loaded.
    '
    ' Parameters:
    '   sender - Holds a reference to the object that raised the
    '       event.
    '   e - Contains the event data.
    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Captured before any zoom change, so zoom sizes stay relative to the designed size.
        FormDefaultWidth = Me.Width
        FormDefaultHeight = Me.Height

        FrameNumberLabel.Text = "0"
        SaveCurrentImageLink.Enabled = False

        ZoomLevelComboBox.Items.Add("1x")
        ZoomLevelComboBox.Items.Add("2x")
        ZoomLevelComboBox.Items.Add("3x")
        ZoomLevelComboBox.SelectedIndex = 0


        ' ReDim takes an upper bound, so each buffer holds MAXIMUM_BUFFER_SIZE + 1 bytes; the
        ' payload size check in ProcessImageExportBytes uses this Length.
        ReDim ImageDataBytes(MAXIMUM_BUFFER_SIZE)
        ImageByteCount = 0
        ImageBytesNeeded = 0

        ReDim ImageSaveBytes(MAXIMUM_BUFFER_SIZE)
        ImageSaveByteCount = 0

        ' Stays off until ConnectToSensor succeeds; the 1 ms interval makes the timer poll as
        ' often as it can fire.
        StreamUpdateTimer.Enabled = False
        StreamUpdateTimer.Interval = 1

        ' Also sets ImageBytesNeeded to the header size, which the first tick's read loop depends
        ' on.
        SetDisconnectedState()

        My.Settings.Reload()

        ' An empty setting keeps the documents-folder default.
        If My.Settings.MostRecentPath <> "" Then SaveAllPath = My.Settings.MostRecentPath

    End Sub

    ' Function: OnFormClosing
    ' Description:
    '   This function is called each time the form is 
    '   closing.
    '
    ' Parameters:
    '   sender - Holds a reference to the object that raised the
    '       event.
    '   e - Contains the event data.
    Private Sub OnFormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Stops the timer and closes the socket before the form goes away, so no tick runs
        ' afterwards.
        DisconnectFromSensor()
    End Sub

    ' Function: OnConnectButtonClicked
    ' Description:
    '   This function is called when users connect to the sensor
    '	through the "Connect" button.
    '
    ' Parameters:
    '   sender - Holds a reference to the object that raised the
    '       event.
    '   e - Contains the event data.
    Private Sub OnConnectButtonClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectButton.Click
        ConnectToSensor()
    End Sub

    ' Function: OnDisconnectButtonClicked
    ' Description:
    '   This function is called when users disconnect from the
    '   sensor through the "Disconnect" button.
    '
    ' Parameters:
    '   sender - Holds a reference to the object that raised the
    '       event.
    '   e - Contains the event data.
    Private Sub OnDisconnectButtonClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles DisconnectButton.Click
        DisconnectFromSensor()
    End Sub

    Private Sub SaveAllImages_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveAllImages.CheckedChanged
        Dim checkbox As CheckBox = DirectCast(sender, CheckBox)

        If checkbox.Checked = True Then
            Dim dialog As New FolderBrowserDialog()

            dialog.Description = "Choose the location where the images will be saved to:"
            dialog.SelectedPath = SaveAllPath

            If dialog.ShowDialog() = DialogResult.OK Then
                SaveAllPath = dialog.SelectedPath
                SaveAllActive = True

                ' Stored so the next session's folder dialog and SaveAllPath start in the same
                ' folder.
                My.Settings.MostRecentPath = SaveAllPath
                My.Settings.Save()

            Else
                ' Unchecking raises CheckedChanged again, which takes the Else branch and leaves
                ' SaveAllActive False.
                checkbox.Checked = False
            End If

        Else
            SaveAllActive = False
        End If
    End Sub

    ' Function: OnSaveImageLinkClicked
    ' Description:
    '   This function is called when users save a copy of the
    '   current image displayed through the linklabel "Save Current
    '   Image".
    '
    ' Parameters:
    '   sender - Holds a reference to the object that raised the
    '       event.
    '   e - Contains the event data.
    Private Sub OnSaveImageLinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveCurrentImageLink.Click
        Dim SaveFileDialog As New SaveFileDialog
        SaveFileDialog.Title = "Save Image To Disk"
        ' The frame shown at the click is the one saved, though more frames arrive while the
        ' dialog is open.
        Dim SaveBytes() As Byte = ImageSaveBytes
        Dim SaveByteCount As ULong = ImageSaveByteCount

        ' The extension follows the last header's image type. The bytes are written unchanged, so
        ' the file is exactly the payload the sensor sent; for example, frame label 42 with type 0
        ' suggests Frame_42.bmp.
        If HeaderImageType = 0 Then	'Bitmap
            SaveFileDialog.Filter = "Windows BMP Files (*.bmp)|*.bmp|All Files (*.*)|*.*"
            SaveFileDialog.FilterIndex = 1
            SaveFileDialog.FileName = "Frame_" & FrameNumberLabel.Text & ".bmp"
        Else	'Jpeg
            SaveFileDialog.Filter = "Jpeg Files (*.jpg)|*.jpg|All Files (*.*)|*.*"
            SaveFileDialog.FilterIndex = 1
            SaveFileDialog.FileName = "Frame_" & FrameNumberLabel.Text & ".jpg"
        End If

        If SaveFileDialog.ShowDialog() = DialogResult.OK Then

            ' FileMode.Create replaces an existing file, and SaveByteCount limits the write to the
            ' length of the payload shown at the click.
            Dim Stream As FileStream = File.Open(SaveFileDialog.FileName, FileMode.Create, FileAccess.Write, FileShare.None)

            'write the stored frame to a file on disk
            Try
                Stream.Write(SaveBytes, 0, CInt(SaveByteCount))
            Finally
                Stream.Close()
            End Try
        End If

    End Sub

    ' Function: OnZoomLevelChanged
    ' Description:
    '   This function is called when a different zoom level is 
    '	selected by the user.
    '
    ' Parameters:
    '   sender - Holds a reference to the object that raised the
    '       event.
    '   e - Contains the event data.
    Private Sub OnZoomLevelChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZoomLevelComboBox.SelectedIndexChanged

        Dim DesiredWidth As Integer, DesiredHeight As Integer

        ' The offsets match the list order set at load. For example, index 2 on a form loaded at
        ' 356×382 requests 996×862, and index -1 falls to Case Else and leaves the size alone.
        Select Case ZoomLevelComboBox.SelectedIndex
            Case 0
                DesiredWidth = FormDefaultWidth + 0
                DesiredHeight = FormDefaultHeight + 0
            Case 1
                DesiredWidth = FormDefaultWidth + 320
                DesiredHeight = FormDefaultHeight + 240
            Case 2
                DesiredWidth = FormDefaultWidth + 640
                DesiredHeight = FormDefaultHeight + 480
            Case Else
                Exit Sub
        End Select

        ' The designer anchors the 320×240 display box on all four sides. Growing the form by
        ' 320×240 or 640×480 therefore makes the box 640×480 or 960×720 (2x and 3x), and Zoom mode
        ' scales the image to fill it.
        Me.Size = New Size(DesiredWidth, DesiredHeight)

    End Sub

    ' Function: OnStreamUpdateTimerTick
    ' Description:
    '   This function is called each time the timer ticks and is
    '   used to poll for data availability in the TCP receive buffer.
    '   It also calls the function to process and display image export
    '	data as it becomes available rather than all at once.
    '
    ' Parameters:
    '   sender - Holds a reference to the object that raised the
    '       event.
    '   e - Contains the event data.
    Private Sub OnStreamUpdateTimerTick(ByVal sender As Object, ByVal e As System.EventArgs) Handles StreamUpdateTimer.Tick

        Dim Available As Integer = 0
        Dim NumBytesRead As Integer = 0

        ' Off for the whole tick, so a message box or a long decode cannot start another tick. A
        ' tick that disconnects leaves polling off, because only the normal path turns it back on.
        StreamUpdateTimer.Enabled = False

        If TCPClient IsNot Nothing Then

            ' A socket that reports readable but has nothing to read means the peer closed the
            ' connection; an idle open socket is not readable and passes this check.
            If TCPClient.Client.Poll(1, SelectMode.SelectRead) And (TCPClient.Client.Available = 0) Then

                DisconnectFromSensor()
                MsgBox("The sensor closed the connection." + Environment.NewLine + _
                       "Please verify the sensor's configuration and connections to PC.")
                Exit Sub

            End If

            'Determine how much data is available in the TCP receive buffer
            Available = TCPClient.Available

            ' Reads only once the whole next piece is already buffered, so each Read normally
            ' returns the full header or the full payload. For example, with 64 needed and 40
            ' available, nothing is read this tick and the next tick tries again.
            While Available >= ImageBytesNeeded

                'Read the requested amount of bytes from the stream
                NumBytesRead = TCPStream.Read(ImageDataBytes, Convert.ToInt32(ImageByteCount), CInt(ImageBytesNeeded))

                'If data successfully read from the stream
                If NumBytesRead > 0 Then

                    'Amount of data currently read from the stream
                    Available = Available - NumBytesRead

                    ' Advances the write offset so the next Read lands right after the bytes
                    ' already held.
                    ImageByteCount += Convert.ToUInt32(NumBytesRead)

                    'process the data contained in ImageDataBytes array right now (display it)
                    If Not ProcessImageExportBytes() Then
                        ' Processing fails on an invalid header or a failed automatic save. The
                        ' connection is then dropped rather than resynchronised mid-stream.
                        DisconnectFromSensor()
                        Exit Sub
                    End If

                End If

            End While

            StreamUpdateTimer.Enabled = True

        End If

    End Sub

#End Region

#Region "Stream handling..."

    ' Function: ProcessImageExportBytes
    ' Description:
    '   This function is used to process the image export data
    '   that is continously received from the sensor.
    '
    Private Function ProcessImageExportBytes() As Boolean

        ' First step: while fewer than 64 bytes are held, request only the rest of the header. For
        ' example, 40 held leaves 24 needed.
        If ImageByteCount < BANNER_IMAGE_EXPORT_HEADER_SIZE Then

            ImageBytesNeeded = BANNER_IMAGE_EXPORT_HEADER_SIZE - ImageByteCount
            Return True

        ElseIf HeaderImageSizeBytes <= 0 Then 'the header has not been parsed yet

            ' Reads from the start of the receive buffer. BinaryReader is little-endian, which
            ' puts version at offset 16, size at 20, frame number at 24, width at 28, height at 30
            ' and, for version 2 only, type at 32.
            Dim HeaderStream As New MemoryStream(ImageDataBytes)
            Dim HeaderReader As New BinaryReader(HeaderStream)

            ' Read each byte in the header so that the stream is positioned 
            ' after the header.
            HeaderReader.ReadBytes(4 * 4) ' reserved 16 bytes
            HeaderVersion = HeaderReader.ReadUInt32()

            ' If Header version is not set 
            If (HeaderVersion <= 0) Then Return False

            ' If Header version is not 1 or 2, stop processing.
            If (HeaderVersion > 2) Then Return False

            ' Reset so a version-1 header always means bitmap.
            HeaderImageType = 0
            HeaderImageSizeBytes = HeaderReader.ReadUInt32()
            HeaderImageFrameNumber = HeaderReader.ReadUInt32()
            HeaderImageWidth = HeaderReader.ReadUInt16()
            HeaderImageHeight = HeaderReader.ReadUInt16()

            If (HeaderVersion = 2) Then
                'Check for header extended setting if version > 1
                HeaderImageType = HeaderReader.ReadUInt16()
            End If

            ' Clean up
            HeaderReader.Close()

            ' The payload must fit in the receive buffer after the header.
            If HeaderImageSizeBytes = 0 OrElse _
                CLng(HeaderImageSizeBytes) > CLng(ImageDataBytes.Length) - CLng(BANNER_IMAGE_EXPORT_HEADER_SIZE) Then
                Return False
            End If

            'Note that the entire data packet is not necessarily accumulated in a single
            'call to Read.  At some point, you will want to check the byte count on the
            'data transfer and issue a new call to Read for the remainder of your expected
            'data if the current amount of data is less than what you initially expect
            '*before* processing the image data.
            ImageBytesNeeded = HeaderImageSizeBytes

            ' The header has been parsed, so the next tick waits until the whole payload is
            ' buffered and reads it in one call.
            Return True

        ElseIf ImageByteCount < BANNER_IMAGE_EXPORT_HEADER_SIZE + HeaderImageSizeBytes Then


            'The whole Image Export payload has NOT been received.
            'Update our ImageBytesNeeded variable to match how many
            'bytes are left to receive.
            ImageBytesNeeded = BANNER_IMAGE_EXPORT_HEADER_SIZE + HeaderImageSizeBytes _
                                - ImageByteCount
            ' For example, with a 1000-byte payload of which 600 arrived, the count is 664 and the
            ' need becomes 64 + 1000 - 664 = 400.
            Return True

        Else

            'The whole Image Export payload has been received.
            'Display it, and reset all of our variables in 
            'anticipation of another payload
            Dim ImageStream As MemoryStream = New MemoryStream(Convert.ToInt32(HeaderImageSizeBytes))
            ImageStream.Write(ImageDataBytes, BANNER_IMAGE_EXPORT_HEADER_SIZE, Convert.ToInt32(HeaderImageSizeBytes))

            'save the data retrieved from the stream for optional saving to disk
            ImageSaveBytes = ImageStream.ToArray()
            ' ToArray copies the payload out of the receive buffer, so the saved bytes stay intact
            ' when the next frame overwrites that buffer.
            ImageSaveByteCount = CULng(ImageStream.Length)

            'convert the data retrieved from the stream to an Image



            ImageStream.Position = 0
            Dim Image As Image = image.FromStream(ImageStream, True)

            ' Sets image in image box with each frame, releasing the one it replaces
            If ImageExportDisplayBox.Image IsNot Nothing Then ImageExportDisplayBox.Image.Dispose()
            ImageExportDisplayBox.Image = Image

            ' This text also names files saved through the Save Current Image link.
            FrameNumberLabel.Text = String.Format("{0}", HeaderImageFrameNumber)
            SaveCurrentImageLink.Enabled = True

            'if we are automatically saving images to disk
            If SaveAllActive Then
                Try
                    ' For example, frame 42 with type 0 is saved as Frame_42.bmp in SaveAllPath.
                    Image.Save(Path.Combine(SaveAllPath, "Frame_" & HeaderImageFrameNumber & If(HeaderImageType = 0, ".bmp", ".jpg")))

                Catch ex As Exception
                    ' Unchecking raises CheckedChanged, which clears SaveAllActive; returning
                    ' False makes the tick disconnect.
                    SaveAllImages.Checked = False
                    MessageBox.Show("Unable to save image." & vbCrLf & vbCrLf & _
                        "Please verify the following:" & vbCrLf & _
                        "* There is sufficient space on the drive" & vbCrLf & _
                        "* File write privilege is available at the chosen location" & vbCrLf & vbCrLf & _
                        """Save all images"" has been unchecked." & vbCrLf & vbCrLf & _
                        "-----------------------------------------------------------------------------" & vbCrLf & vbCrLf & _
                        "Low level details:" & vbCrLf & ex.ToString(), "Save Image Problem")
                    Return False
                End Try

            End If

            'clean up
            HeaderImageSizeBytes = 0
            HeaderImageFrameNumber = 0
            HeaderImageWidth = 0
            HeaderImageHeight = 0

            ' Zeroing HeaderImageSizeBytes and requesting 64 bytes returns the steps to the header
            ' for the next frame. HeaderImageType is kept, so the link still saves with the last
            ' frame's extension.
            ImageByteCount = 0
            ImageBytesNeeded = CType(BANNER_IMAGE_EXPORT_HEADER_SIZE, UInt64)

            Return True

        End If

    End Function

#End Region

#Region "Banner iVu Connectivity..."


    ''' <summary>
    ''' Shows the connection dialog, then opens a TCP connection to the address and port read from
    ''' EthernetConnectForm and starts polling. If the dialog is cancelled or the connect throws, it
    ''' returns False with the status back at Disconnected. The TcpClient constructor connects
    ''' synchronously, so the form waits for the connect to finish or fail.
    ''' </summary>
    Private Function ConnectToSensor() As Boolean
        '' Display connecting to sensor Status Label
        StatusLabel.Text = "Connecting..."

        Dim ConnectionDialog As New EthernetConnectForm
        If (ConnectionDialog.ShowDialog() <> Windows.Forms.DialogResult.OK) Then

            '' revert to disconnected status
            StatusLabel.Text = "Disconnected"
            ConnectionDialog.Dispose()

            Return False

        End If
        ConnectionDialog.Dispose()

        Try
            ' Attempt to connect to ip address on port pulled from connection dialog
            TCPClient = New TcpClient(EthernetConnectForm.IPAddress, EthernetConnectForm.PortNumber)
        Catch Ex As Exception

            'Warn User of failed ethernet connection and return Disconnected Status
            MsgBox(Ex.Message & vbCrLf & "Open Ethernet Connection Failed")
            StatusLabel.Text = "Disconnected"
            Return False
        End Try

        TCPClient.SendBufferSize = 100
        ' A receive buffer of MAXIMUM_BUFFER_SIZE lets a large payload wait in the socket buffer
        ' all at once, which the tick loop relies on because it reads only when Available covers
        ' what is needed.
        TCPClient.ReceiveBufferSize = MAXIMUM_BUFFER_SIZE
        TCPClient.NoDelay = True

        '' set stream
        TCPStream = TCPClient.GetStream
        ' Resets the frame state so the first tick expects a header.
        SetConnectedState()


        ' Poll the client for data availability
        StreamUpdateTimer.Enabled = True

        Return True

    End Function

    ''' <summary>
    ''' Called from the Disconnect button, form closing, a peer close and a failed frame. When
    ''' TCPClient was never created, it only updates the UI state.
    ''' </summary>
    Private Sub DisconnectFromSensor()

        ' The stream update timer will try to read the stream if it is active, so
        ' stop it before closing the stream.
        StreamUpdateTimer.Enabled = False
        SetDisconnectedState()

        If TCPClient IsNot Nothing Then
            TCPStream.Close()
            TCPClient.Close()
        End If

    End Sub

    ''' <summary>
    ''' Resets the frame state as well as the buttons, so a partly received frame is discarded and
    ''' the next connection starts with a header.
    ''' </summary>
    Private Sub SetDisconnectedState()
        ConnectButton.Enabled = True
        DisconnectButton.Enabled = False
        ImageByteCount = 0
        ImageBytesNeeded = CType(BANNER_IMAGE_EXPORT_HEADER_SIZE, UInt64)
        HeaderImageSizeBytes = 0
        HeaderImageFrameNumber = 0
        HeaderImageWidth = 0
        HeaderImageHeight = 0
        StatusLabel.Text = "Disconnected"
    End Sub

    ''' <summary>
    ''' Performs the same frame-state reset as SetDisconnectedState, with the buttons set for a
    ''' connected sensor.
    ''' </summary>
    Private Sub SetConnectedState()

        ConnectButton.Enabled = False
        DisconnectButton.Enabled = True
        ImageByteCount = 0
        ImageBytesNeeded = CType(BANNER_IMAGE_EXPORT_HEADER_SIZE, UInt64)
        HeaderImageSizeBytes = 0
        HeaderImageFrameNumber = 0
        HeaderImageWidth = 0
        HeaderImageHeight = 0
        StatusLabel.Text = "Connected"

    End Sub

#End Region

End Class
