' A plain stand-in for the vision sensor, which these machines do not have. It is not the sensor:
' it keeps a table of named values behind the command channel and sends image files as image
' export frames, so that the three sample programs can connect and run their jobs.
'
'   mono SensorStandIn.exe [--command-port 32000] [--end-of-frame "<CR><LF>"] [--values FILE]
'                          [--image-port 32200] [--header-version 2] [--interval 1000] [IMAGE ...]

''' <summary>
''' Listens on 127.0.0.1 at Port (0 takes a free one) and serves each client on a thread of its own.
''' </summary>
Public MustInherit Class Server

    Private ReadOnly Listener As TcpListener

    Protected Sub New(ByVal Port As Integer)
        Listener = New TcpListener(IPAddress.Loopback, Port)
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(Listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Protected Sub Start()
        Listener.Start()
        Program.InBackground(AddressOf AcceptClients)
    End Sub

    Private Sub AcceptClients()
        While True
            Dim Client As TcpClient = Listener.AcceptTcpClient()
            Program.InBackground(Sub()
                                     Try
                                         Serve(Client.GetStream())
                                     Catch ex As IO.IOException
                                         ' The client went.
                                     End Try
                                     Client.Close()
                                 End Sub)
        End While
    End Sub

    Protected MustOverride Sub Serve(ByVal Stream As NetworkStream)

End Class

''' <summary>
''' The command channel: "set NAME VALUE" stores VALUE and answers OK; "get NAME" answers OK and
''' then the stored value, or one ERROR frame where none is stored; any other request answers OK.
''' Each frame ends with the end of frame chosen at start.
''' </summary>
Public Class CommandChannel
    Inherits Server

    Private ReadOnly EndOfFrame As String
    Private ReadOnly Values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private Shared ReadOnly Latin1 As Text.Encoding = Text.Encoding.GetEncoding(28591)

    ''' <summary>
    ''' Loads "NAME VALUE" lines from ValuesFile where one is given.
    ''' </summary>
    Public Sub New(ByVal Port As Integer, ByVal EndOfFrame As String, ByVal ValuesFile As String)
        MyBase.New(Port)
        Me.EndOfFrame = EndOfFrame
        If ValuesFile <> "" Then
            For Each Line As String In IO.File.ReadAllLines(ValuesFile)
                If Line.Trim() <> "" Then Store(Line)
            Next
        End If
        Start()
    End Sub

    Protected Overrides Sub Serve(ByVal Stream As NetworkStream)
        Dim Received(4095) As Byte
        Dim Pending As String = ""
        Do
            Dim Count As Integer = Stream.Read(Received, 0, Received.Length)
            If Count <= 0 Then Exit Do
            Pending &= Latin1.GetString(Received, 0, Count)
            Dim At As Integer = Pending.IndexOf(EndOfFrame, StringComparison.Ordinal)
            While At >= 0
                Dim Request As String = Pending.Substring(0, At)
                Pending = Pending.Substring(At + EndOfFrame.Length)
                Dim Reply As String = Answer(Request)
                Console.WriteLine(">> " & Request & "   << " & Reply.Replace(EndOfFrame, " | "))
                Dim Bytes() As Byte = Latin1.GetBytes(Reply)
                Stream.Write(Bytes, 0, Bytes.Length)
                At = Pending.IndexOf(EndOfFrame, StringComparison.Ordinal)
            End While
        Loop
    End Sub

    Private Function Answer(ByVal Request As String) As String
        Dim Text As String = Request.Trim()
        If Text.StartsWith("set ", StringComparison.OrdinalIgnoreCase) Then
            Store(Text.Substring(4))
        ElseIf Text.StartsWith("get ", StringComparison.OrdinalIgnoreCase) Then
            Dim Name As String = Normalize(Text.Substring(4))
            Dim Value As String = Nothing
            SyncLock Values
                If Not Values.TryGetValue(Name, Value) Then Return "ERROR No value for " & Name & EndOfFrame
            End SyncLock
            Return "OK" & EndOfFrame & Value & EndOfFrame
        End If
        Return "OK" & EndOfFrame
    End Function

    ''' <summary>
    ''' Stores "NAME VALUE": the value is a closing quoted text, else the last word.
    ''' </summary>
    Private Sub Store(ByVal NameAndValue As String)
        Dim Text As String = NameAndValue.Trim()
        Dim Split As Integer = Text.LastIndexOf(" "c)
        If Text.EndsWith("""") AndAlso Text.IndexOf(""""c) < Text.Length - 1 Then
            Split = Text.LastIndexOf(""""c, Text.Length - 2) - 1
        End If
        SyncLock Values
            Values(Normalize(Text.Substring(0, Math.Max(Split, 0)))) = Text.Substring(Split + 1)
        End SyncLock
    End Sub

    Private Shared Function Normalize(ByVal Name As String) As String
        Return String.Join(" ", Name.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries))
    End Function

End Class

''' <summary>
''' Image export: sends each client the given BMP or JPEG files in turn, one frame per interval,
''' each behind the 64-byte little-endian header, numbered upward from 1, until the client goes.
''' With no files, it closes each client at once.
''' </summary>
Public Class ImageExport
    Inherits Server

    Private ReadOnly Images As New List(Of Byte())
    Private ReadOnly Sizes As New List(Of Drawing.Size)
    Private ReadOnly HeaderVersion As Integer
    Private ReadOnly Interval As Integer

    Public Sub New(ByVal Port As Integer, ByVal Files As IEnumerable(Of String), ByVal HeaderVersion As Integer, ByVal Interval As Integer)
        MyBase.New(Port)
        For Each File As String In Files
            Images.Add(IO.File.ReadAllBytes(File))
            Using Image As Drawing.Image = Drawing.Image.FromFile(File)
                Sizes.Add(Image.Size)
            End Using
        Next
        Me.HeaderVersion = HeaderVersion
        Me.Interval = Interval
        Start()
    End Sub

    Protected Overrides Sub Serve(ByVal Stream As NetworkStream)
        Dim FrameNumber As UInteger = 0
        ' With no images to send, the client is closed at once.
        Do While Images.Count > 0
            For Index As Integer = 0 To Images.Count - 1
                FrameNumber += 1UI
                Dim Image() As Byte = Images(Index)
                Dim Header(63) As Byte
                BitConverter.GetBytes(CUInt(HeaderVersion)).CopyTo(Header, 16)
                BitConverter.GetBytes(CUInt(Image.Length)).CopyTo(Header, 20)
                BitConverter.GetBytes(FrameNumber).CopyTo(Header, 24)
                BitConverter.GetBytes(CUShort(Sizes(Index).Width)).CopyTo(Header, 28)
                BitConverter.GetBytes(CUShort(Sizes(Index).Height)).CopyTo(Header, 30)
                If HeaderVersion = 2 Then
                    ' Type 0 is a bitmap ("BM"), anything else JPEG.
                    BitConverter.GetBytes(If(Image(0) = AscW("B"c), 0US, 1US)).CopyTo(Header, 32)
                End If
                Stream.Write(Header, 0, Header.Length)
                Stream.Write(Image, 0, Image.Length)
                Console.WriteLine("frame " & FrameNumber & ": " & Image.Length & " bytes")
                Thread.Sleep(Interval)
            Next
        Loop
    End Sub

End Class

Public Module Program

    Public Sub InBackground(ByVal Work As ThreadStart)
        Dim Worker As New Thread(Work)
        Worker.IsBackground = True
        Worker.Start()
    End Sub

    Public Sub Main(ByVal Args() As String)
        Dim CommandPort As Integer = 32000
        Dim EndOfFrameName As String = "<CR><LF>"
        Dim ValuesFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sensor-values.txt")
        Dim ImagePort As Integer = 32200
        Dim HeaderVersion As Integer = 2
        Dim Interval As Integer = 1000
        Dim Files As New List(Of String)

        Dim Index As Integer = 0
        While Index < Args.Length
            Select Case Args(Index)
                Case "--command-port" : Index += 1 : CommandPort = CInt(Args(Index))
                Case "--end-of-frame" : Index += 1 : EndOfFrameName = Args(Index)
                Case "--values" : Index += 1 : ValuesFile = Args(Index)
                Case "--image-port" : Index += 1 : ImagePort = CInt(Args(Index))
                Case "--header-version" : Index += 1 : HeaderVersion = CInt(Args(Index))
                Case "--interval" : Index += 1 : Interval = CInt(Args(Index))
                Case Else : Files.Add(Args(Index))
            End Select
            Index += 1
        End While

        Dim Commands As New CommandChannel(CommandPort, EndOfFrameText(EndOfFrameName), ValuesFile)
        Console.WriteLine("Command channel on 127.0.0.1:" & Commands.Port & ", end of frame " & EndOfFrameName)
        Dim Export As New ImageExport(ImagePort, Files, HeaderVersion, Interval)
        Console.WriteLine("Image export on 127.0.0.1:" & Export.Port & ", " & Files.Count & " image(s), header version " & HeaderVersion)
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' The end of frame named as in the programs' connection dialogs.
    ''' </summary>
    Public Function EndOfFrameText(ByVal Name As String) As String
        Select Case Name
            Case "<,>" : Return ","
            Case "<:>" : Return ":"
            Case "<;>" : Return ";"
            Case "<CR>" : Return vbCr
            Case "<LF>" : Return vbLf
            Case "<CR><LF>" : Return vbCrLf
            Case "<LF><CR>" : Return vbLf & vbCr
            Case "<ETX>" : Return Chr(3)
        End Select
        Throw New ArgumentException("Unknown end of frame " & Name)
    End Function

End Module
