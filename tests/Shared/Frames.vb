''' <summary>
''' Image export frames as the sensor sends them, and a sensor that sends exactly the bytes a test
''' gives it.
''' </summary>
Public Module Frames

    ''' <summary>
    ''' A plain picture of the given size, encoded as BMP or JPEG.
    ''' </summary>
    Public Function Picture(ByVal Width As Integer, ByVal Height As Integer, ByVal Format As Drawing.Imaging.ImageFormat) As Byte()
        Using Image As New Drawing.Bitmap(Width, Height), Encoded As New IO.MemoryStream
            Using Painter As Drawing.Graphics = Drawing.Graphics.FromImage(Image)
                Painter.Clear(Drawing.Color.SteelBlue)
            End Using
            Image.Save(Encoded, Format)
            Return Encoded.ToArray()
        End Using
    End Function

    ''' <summary>
    ''' The 64-byte header and then the image; Size is the image's length unless given.
    ''' </summary>
    Public Function Frame(ByVal Version As UInteger, ByVal Number As UInteger, ByVal Image() As Byte,
                          Optional ByVal Type As UShort = 0, Optional ByVal Size As Long = -1) As Byte()
        Dim Bytes(63 + Image.Length) As Byte
        BitConverter.GetBytes(Version).CopyTo(Bytes, 16)
        BitConverter.GetBytes(CUInt(If(Size < 0, Image.Length, Size))).CopyTo(Bytes, 20)
        BitConverter.GetBytes(Number).CopyTo(Bytes, 24)
        If Version = 2 Then BitConverter.GetBytes(Type).CopyTo(Bytes, 32)
        Image.CopyTo(Bytes, 64)
        Return Bytes
    End Function

    ''' <summary>
    ''' The stand-in's image export, sending the given pictures from files with header version 2.
    ''' </summary>
    Public Function StandIn(ByVal ParamArray Pictures()() As Byte) As SensorStandIn.ImageExport
        Dim Files As New List(Of String)
        For Each Encoded As Byte() In Pictures
            Dim File As String = IO.Path.GetTempFileName()
            IO.File.WriteAllBytes(File, Encoded)
            Files.Add(File)
        Next
        Return New SensorStandIn.ImageExport(0, Files, 2, 500)
    End Function

End Module

''' <summary>
''' Plays the sensor for one client: a test hands it the bytes to send, in pieces, and can close.
''' </summary>
Public Class Feeder

    Private ReadOnly Listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
    Private Link As Net.Sockets.Socket

    Public Sub New()
        Listener.Start()
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(Listener.LocalEndpoint, Net.IPEndPoint).Port
        End Get
    End Property

    Public Sub Send(ByVal Bytes() As Byte)
        If Link Is Nothing Then Link = Listener.AcceptSocket()
        Link.Send(Bytes)
    End Sub

    ''' <summary>
    ''' Whether the client has closed its end within a few seconds.
    ''' </summary>
    Public Function ClientClosed() As Boolean
        If Link Is Nothing Then Link = Listener.AcceptSocket()
        Link.ReceiveTimeout = 5000
        Try
            Return Link.Receive(New Byte(0) {}) = 0
        Catch ex As Net.Sockets.SocketException
            Return ex.SocketErrorCode = Net.Sockets.SocketError.ConnectionReset
        End Try
    End Function

    Public Sub Close()
        If Link Is Nothing Then Link = Listener.AcceptSocket()
        Link.Close()
    End Sub

End Class
