Public Class MainForm


#Region "Member Variables"

  ' The following variables hold the current state of the sample program
  Private TCPClient As System.Net.Sockets.TcpClient
  Private TCPStream As System.Net.Sockets.NetworkStream
  Private ImageDataBytes() As Byte
  Private ImageByteCount As ULong

  ''' <summary>
  ''' Header layout, little-endian: bytes 0-15 skipped, version at 16, image size at 20, frame
  ''' number at 24, width at 28, height at 30, type at 32; the rest of the 64 bytes is unused.
  ''' </summary>
  Private HeaderVersion As UInteger = 0
  Private HeaderImageSizeBytes As UInteger = 0
  Private HeaderImageFrameNumber As UInteger = 0
  Private HeaderImageWidth As UShort = 0
  Private HeaderImageHeight As UShort = 0
  Private HeaderImageType As UShort = 0

  ' These variables save the form's default size so that larger zoom levels can
  ' be displayed.
  Private FormDefaultWidth As Integer = 0
  Private FormDefaultHeight As Integer = 0

  ' This data is used when saving the image to disk
  Private ImageSaveBytes() As Byte
  Private ImageSaveByteCount As ULong

  ' This number is required by the iVu image exporter
  Public Shared MAXIMUM_BUFFER_SIZE As Integer = 500000

  ' This number is required by all Image Exporters
  Public Shared IVU_IMAGE_EXPORT_HEADER_SIZE = 64

#End Region


#Region "Form Event Handlers"

  ' ========================================================================
  ' Called when the form is loading and initializes the user interface
  Private Sub OnFormLoad(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles MyBase.Load

    ' Save the form's default size so that the zoom level calculations
    ' can work correctly
    FormDefaultWidth = Me.Width
    FormDefaultHeight = Me.Height
    FrameNumberLabel.Text = "0"
    ' Stays disabled until the first full frame is decoded, since ImageSaveBytes has nothing to
    ' write before that.
    SaveImageLink.Enabled = False

    ' Add the available zoom levels
    ZoomLevelComboBox.Items.Add("1x")
    ZoomLevelComboBox.Items.Add("2x")
    ZoomLevelComboBox.Items.Add("3x")
    ZoomLevelComboBox.SelectedIndex = 0

    ' Create space for the largest image possible
    ReDim ImageDataBytes(0 To MAXIMUM_BUFFER_SIZE)
    ' ImageByteCount is the number of valid bytes at the start of ImageDataBytes. ReDim 0 To N
    ' allocates N + 1 bytes.
    ImageByteCount = 0

    ' Create space for the largest binary image possible
    ReDim ImageSaveBytes(0 To MAXIMUM_BUFFER_SIZE)
    ImageSaveByteCount = 0

    StreamUpdateTimer.Enabled = False
    ' A Windows Forms timer ticks on the UI thread, so reading, parsing and display never run at
    ' the same time.
    StreamUpdateTimer.Interval = 1

    ' Set the default Connect/Disconnect button states
    SetDisconnectedState()

  End Sub ' OnFormLoad


  ' ========================================================================
  ' Called when the form is about to close
  Private Sub OnFormClosing(ByVal sender As Object, _
          ByVal e As System.Windows.Forms.FormClosingEventArgs) _
          Handles MyBase.FormClosing
    ' Disconnect from the sensor
    DisconnectFromSensor()
  End Sub

#End Region


#Region "Gui Control Event Handlers"


  ' ========================================================================
  ' Called when the user clicks the Connect button
  Private Sub OnConnectButtonClicked(ByVal sender As System.Object, _
          ByVal e As System.EventArgs) _
          Handles ConnectButton.Click

    ' Connect to the sensor
    ConnectToSensor()

  End Sub

  ' ========================================================================
  ' Called when the user clicks the disconnect button
  Private Sub OnDisconnectButtonClicked(ByVal sender As System.Object, _
          ByVal e As System.EventArgs) _
          Handles DisconnectButton.Click

    ' Disconnect from the sensor
    DisconnectFromSensor()

  End Sub


  Private Sub OnSaveImageLinkClicked(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles SaveImageLink.Click

    Dim saveFileDialog As New SaveFileDialog()
    ' The frame shown at the click is the one saved, though more frames arrive while the dialog
    ' is open.
    Dim saveBytes() As Byte = ImageSaveBytes
    Dim saveByteCount As ULong = ImageSaveByteCount

    saveFileDialog.Title = "Save Image To Disk"
    ' Type 0 is saved as BMP; any other type is saved as JPEG.
    If (HeaderImageType = 0) Then
      ' Displaying a BMP image
      saveFileDialog.Filter = "Windows BMP Files (*.bmp)|*.bmp|" & _
                    "All Files (*.*)|*.*"
      saveFileDialog.FilterIndex = 1
      saveFileDialog.FileName = "Frame_" + _
        FrameNumberLabel.Text + ".bmp"
    Else
      ' Displaying a JPG image
      saveFileDialog.Filter = "Jpeg Files (*.jpg)|*.jpg|" & _
                    "All Files (*.*)|*.*"
      saveFileDialog.FilterIndex = 1
      saveFileDialog.FileName = "Frame_" + _
              FrameNumberLabel.Text + ".jpg"
    End If

    ' Drop out if the user cancels
    If saveFileDialog.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
      Exit Sub
    End If

    Dim outputFile As IO.FileStream
    outputFile = IO.File.Open(saveFileDialog.FileName, _
                                        IO.FileMode.Create, _
                                        IO.FileAccess.Write, _
                                        IO.FileShare.None)

    Try
      outputFile.Write(saveBytes, 0, CType(saveByteCount, Integer))
    Finally
      outputFile.Close()
    End Try

  End Sub


  ' ========================================================================
  ' Called when the user selects a new zoom level
  Private Sub OnZoomLevelChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ZoomLevelComboBox.SelectedIndexChanged

    Select Case ZoomLevelComboBox.SelectedIndex

      Case 0 ' 1x
        Me.Size = New Size(FormDefaultWidth + 0, FormDefaultHeight + 0)

      Case 1 ' 2x
        ' The display box starts at 320x240 and is anchored on all sides. Adding 320x240 to the
        ' form makes it 640x480 (2x), and adding 640x480 at 3x makes it 960x720.
        Me.Size = New Size(FormDefaultWidth + (2 * 160), FormDefaultHeight + (2 * 120))

      Case 2 ' 3x
        Me.Size = New Size(FormDefaultWidth + (4 * 160), FormDefaultHeight + (4 * 120))

    End Select

  End Sub


#End Region 'Gui Control Event Handlers


#Region "Process Incoming Data"

  ' ========================================================================
  ' Called when the streaming timer expires so the program can check for
  ' new incoming data.
  Private Sub OnStreamUpdateTimerTick(ByVal sender As Object, ByVal e As System.EventArgs) Handles StreamUpdateTimer.Tick

    Dim bytesRead As Integer = 0
    Dim bytesInSocketBuffer As Integer = 0

    ' Make sure we are still connected.
    If TCPClient Is Nothing Then
      Exit Sub
    End If

    ' Check to see if sensor has closed the connection.
    If (TCPClient.Client.Poll(1, Net.Sockets.SelectMode.SelectRead) And TCPClient.Client.Available = 0) Then
      ' A readable socket with nothing available means the sensor has closed its end.
      DisconnectFromSensor()

      MsgBox("The sensor closed the connection." & System.Environment.NewLine & _
      "Please verify the sensor's configuration and connections to PC.")
      Exit Sub
    End If

    ' Check to see how many bytes the stream has available
    bytesInSocketBuffer = TCPClient.Available

    ' Copy data to the frame buffer checking for overflow.
    If bytesInSocketBuffer > MAXIMUM_BUFFER_SIZE - ImageByteCount Then
      ' Limits the read to the space left in the frame buffer. For example, with 499990 bytes held
      ' and 100 available, only 10 are read.
      bytesInSocketBuffer = MAXIMUM_BUFFER_SIZE - CInt(ImageByteCount)
    End If

    ' Zero when the buffer is already full; the remaining data stays in the socket until a frame
    ' is removed.
    If bytesInSocketBuffer <= 0 Then
      Exit Sub
    End If

    ' Read may return fewer bytes than requested. The rest is picked up on a later tick.
    bytesRead = TCPStream.Read(ImageDataBytes, CInt(ImageByteCount), _
                                bytesInSocketBuffer)

    If bytesRead <= 0 Then
      Exit Sub
    End If

    ' Add to running total
    ImageByteCount += CUInt(bytesRead)

    ' Got at least one byte so call the image processing routine
    Do While ProcessImageExportBytes() 'Loop until there are not enough bytes in ImageDataBytes for a full image
    Loop
  End Sub


  ' Returns True if bytes were processed and a new image displayed
  ' Returns False if there were not enough bytes to display a new image
  Private Function ProcessImageExportBytes() As Boolean

    ' Make sure we have at least enough bytes for the export header 
    If ImageByteCount < IVU_IMAGE_EXPORT_HEADER_SIZE Then
      Return False ' Not enough bytes for a full image
    End If

    ' Zero means no header has been parsed for the current frame. Once parsed, the header fields
    ' are kept across timer ticks until the whole image has arrived, then reset.
    If HeaderImageSizeBytes <= 0 Then
      ' This may be the start of a frame.  Make sure we have at least a full
      ' header before processing.  (IVU_IMAGE_EXPORT_HEADER_SIZE)

      ' Create a memory stream pointed at the data
      Dim memoryStream As New System.IO.MemoryStream(ImageDataBytes)

      ' Create a Little Endian binary reader
      Dim reader As New System.IO.BinaryReader(memoryStream)

      ' Skip 0x00-0x0F
      reader.ReadBytes(16)

      '----------------------------------------------
      ' Read version from header
      '---------------------------------------------
      HeaderVersion = reader.ReadUInt32()
      If (HeaderVersion <> 2) Then
        ' We are only compatible with version 2 image headers
        reader.Close()
        DisconnectFromSensor()

        MsgBox("The sensor sent an image header version other than 2." & System.Environment.NewLine & _
        "Please verify the sensor's configuration and connections to PC.")
        Return False
      End If

      '----------------------------------------------
      ' Read full image size from header
      '----------------------------------------------
      HeaderImageSizeBytes = reader.ReadUInt32()
      ' Compared as Long so the subtraction cannot wrap. With the current sizes the largest
      ' accepted image is 500000 - 64 = 499936 bytes.
      If HeaderImageSizeBytes = 0 OrElse _
         HeaderImageSizeBytes > CLng(MAXIMUM_BUFFER_SIZE) - CLng(IVU_IMAGE_EXPORT_HEADER_SIZE) Then
        ' The image cannot fit in the frame buffer
        reader.Close()
        ' Disconnecting also clears the buffered bytes and parser state, and the Return False ends
        ' the caller's loop.
        DisconnectFromSensor()

        MsgBox("The sensor sent an image size that does not fit in the frame buffer." & System.Environment.NewLine & _
        "Please verify the sensor's configuration and connections to PC.")
        Return False
      End If

      '----------------------------------------------
      ' Read frame number from header
      '----------------------------------------------
      HeaderImageFrameNumber = reader.ReadUInt32()

      '----------------------------------------------
      ' Read X, Y dimensions from header
      '----------------------------------------------
      HeaderImageWidth = reader.ReadUInt16()
      HeaderImageHeight = reader.ReadUInt16()
      HeaderImageType = reader.ReadUInt16()

      ' Release the binary reader
      reader.Close()

    End If

    ' Make sure that we have enought bytes in the frame buffer to complete a
    ' full image.
    If ImageByteCount < (IVU_IMAGE_EXPORT_HEADER_SIZE + HeaderImageSizeBytes) Then
      ' A frame is the 64-byte header followed by HeaderImageSizeBytes of image data.
      Return False ' Not enough bytes for a full image
    End If

    Dim imageMemoryStream As New System.IO.MemoryStream(CType(HeaderImageSizeBytes, Integer))

    ' Copy the image to the output buffer (this is to prevent the next image from
    ' overwriting the to-be saved buffer)
    imageMemoryStream.Write(ImageDataBytes, _
            IVU_IMAGE_EXPORT_HEADER_SIZE, CType(HeaderImageSizeBytes, Integer))
    ' ToArray copies the bytes into a new array, so moving the next frame down the buffer cannot
    ' change what Save Image writes.
    ImageSaveBytes = imageMemoryStream.ToArray()
    ImageSaveByteCount = CType(imageMemoryStream.Length, ULong)

    '----------------------------------------------
    '  Create the image and show it on the form
    '------------------------------------------------
    imageMemoryStream.Position = 0
    Dim theImage As Image = System.Drawing.Image.FromStream(imageMemoryStream, True)
    ' The stream is left open because an image made by Image.FromStream reads from its stream for
    ' as long as the image is in use. The image it replaces is released.
    If ImageExportDisplayBox.Image IsNot Nothing Then ImageExportDisplayBox.Image.Dispose()
    ImageExportDisplayBox.Image = theImage

    ' D6 pads the frame number, for example 42 becomes "000042". This text is also used in the
    ' save file name.
    FrameNumberLabel.Text = String.Format("{0:D6}", HeaderImageFrameNumber)

    ' Since we are done with reading the data from the buffer  we can clear it
    ' out by moving it to the beginning of the buffer again.
    Dim fullImageSizeInBytes As UInteger = CType(IVU_IMAGE_EXPORT_HEADER_SIZE + HeaderImageSizeBytes, UInteger)

    ' Remove the processed bytes from the frame buffer
    ImageByteCount -= fullImageSizeInBytes

    ' Reset the state of the parser.
    HeaderImageSizeBytes = 0
    HeaderImageFrameNumber = 0
    HeaderImageWidth = 0
    HeaderImageHeight = 0

    ' Leftover bytes belong to the next frame and are moved to the start of the buffer. Copying
    ' forwards is fine because the source is always ahead of the destination.
    Dim n As Decimal
    ' ImageByteCount - 1 mixes ULong and Integer, so it is evaluated as Decimal; with no leftover
    ' bytes the bound is -1 and the loop does not run instead of wrapping to a huge value.
    For n = 0 To (ImageByteCount - 1)
      ImageDataBytes(CType(n, Int32)) = ImageDataBytes(CType(fullImageSizeInBytes + n, Int32))
    Next n

    SaveImageLink.Enabled = True

    Return True ' Bytes were processed and an image was displayed

  End Function

#End Region ' Process Incoming Data

#Region "Connect / Disconnect from Sensor"

  '
  ' Opens an Ethernet connection to the iVu sensor.
  '
  Private Function ConnectToSensor() As Boolean

    StatusLabel.Text = "Connecting..."

    Dim form As New EthernetConnectForm()
    Dim result As DialogResult
    result = form.ShowDialog()
    form.Dispose()

    If result <> Windows.Forms.DialogResult.OK Then
      StatusLabel.Text = "Disconnected"
      Exit Function
    End If

    ' Connect to the inspection.
    Try
      TCPClient = New System.Net.Sockets.TcpClient(EthernetConnectForm.IPAddress, _
                                                   EthernetConnectForm.PortNumber)
    Catch ex As Exception
      MsgBox(ex.Message() + vbCrLf + "Open Ethernet Connection Failed")
      StatusLabel.Text = "Disconnected"
      Return False
    End Try

    TCPClient.SendBufferSize = 100
    ' The receive buffer matches the frame buffer size, so a whole frame can wait in the socket.
    TCPClient.ReceiveBufferSize = MAXIMUM_BUFFER_SIZE
    TCPClient.NoDelay = True
    TCPStream = TCPClient.GetStream()

    SetConnectedState()
    StreamUpdateTimer.Enabled = True
    Return True

  End Function


  ' Closes the Ethernet connection to the iVu sensor.
  Private Sub DisconnectFromSensor()
    StreamUpdateTimer.Enabled = False

    ' Make the GUI show the disconnected state
    SetDisconnectedState()

    ' Close the connections to the sensor
    If TCPClient Is Nothing Then
      Exit Sub
    End If

    TCPStream.Close()
    TCPClient.Close()

  End Sub


  ' Set the GUI to the disconnected state.
  Private Sub SetDisconnectedState()

    ConnectButton.Enabled = True
    DisconnectButton.Enabled = False
    ' Both state changes clear the parser so a new connection starts reading at a frame boundary.
    ImageByteCount = 0
    HeaderImageSizeBytes = 0
    HeaderImageFrameNumber = 0
    HeaderImageWidth = 0
    HeaderImageHeight = 0
    StatusLabel.Text = "Disconnected"

  End Sub


  ' Set the GUI to the connected state.
  Private Sub SetConnectedState()

    ConnectButton.Enabled = False
    DisconnectButton.Enabled = True
    ImageByteCount = 0
    HeaderImageSizeBytes = 0
    HeaderImageFrameNumber = 0
    HeaderImageWidth = 0
    HeaderImageHeight = 0
    StatusLabel.Text = "Connected"

  End Sub


#End Region ' Comm state handling.
End Class
