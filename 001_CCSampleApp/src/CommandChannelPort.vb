' Sends text commands over either a serial port or a TCP connection and collects the reply as a
' string. Construct must run first, then one of the two Open functions, which also sets the
' end-of-frame delimiter. ProcessCommand writes the request plus the delimiter and reads until
' enough delimiter-terminated frames arrive. A non-Nothing Client chooses the TCP path in every
' method, and ClosePort releases whichever link is open and clears the delimiter.
Imports System.IO.Ports

Public Class CommandChannelPort

    Private Port As SerialPort
    ' Set while an Ethernet link is open; Nothing means the serial port is the link.
    Private Client As System.Net.Sockets.TcpClient
    Private ClientStream As System.Net.Sockets.NetworkStream
    Private EndOfFrame As String
    Private RequestBytes() As Byte
    Private ResponseBytes() As Byte

    ''' <summary>
    ''' Must be called before OpenSerialPort, since Port is Nothing until then.
    ''' </summary>
    Public Sub Construct()

        Port = New SerialPort
        EndOfFrame = ""

    End Sub

    Public Function OpenSerialPort(ByVal PortName As String, _
    ByVal BaudRate As Integer, ByVal DataBits As Integer, _
    ByVal ParityValue As System.IO.Ports.Parity, ByVal StopBitsValue As System.IO.Ports.StopBits, _
    ByVal EndOfFrameDelimiter As String) As Boolean

        Port.PortName = PortName
        Port.BaudRate = BaudRate
        Port.DataBits = DataBits
        Port.Parity = ParityValue
        Port.StopBits = StopBitsValue
        Port.DtrEnable = False
        ' DiscardNull keeps its default, False: Mono's SerialPort throws on any assignment to it.
        Port.ReadTimeout = 10
        Port.WriteBufferSize = 5000
        Port.ReadBufferSize = 50000

        SetEndOfFrame(EndOfFrameDelimiter)

        Try
            Port.Open()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + "Other Programs Using This Port Must Be Closed")
            Return False
        End Try

        Return True

    End Function

    Public Function OpenEthernetPort(ByVal IPAddress As String, ByVal PortNumber As Integer, _
    ByVal EndOfFrameDelimiter As String) As Boolean

        SetEndOfFrame(EndOfFrameDelimiter)

        Try
            Client = New System.Net.Sockets.TcpClient(IPAddress, PortNumber)
        Catch ex As Exception
            Client = Nothing
            MsgBox(ex.Message + vbNewLine + "Open Ethernet Connection Failed")
            Return False
        End Try

        Client.NoDelay = True
        ClientStream = Client.GetStream()
        Return True

    End Function

    Private Sub SetEndOfFrame(ByVal EndOfFrameDelimiter As String)

        ' Bracketed names map to control or punctuation characters, for example "<CR><LF>" becomes
        ' vbCr followed by vbLf. Any other text is used verbatim as the delimiter.
        If (EndOfFrameDelimiter = "<,>") Then
            EndOfFrame = ","
        ElseIf (EndOfFrameDelimiter = "<:>") Then
            EndOfFrame = ":"
        ElseIf (EndOfFrameDelimiter = "<;>") Then
            EndOfFrame = ";"
        ElseIf (EndOfFrameDelimiter = "<CR>") Then
            EndOfFrame = vbCr
        ElseIf (EndOfFrameDelimiter = "<LF>") Then
            EndOfFrame = vbLf
        ElseIf (EndOfFrameDelimiter = "<CR><LF>") Then
            EndOfFrame = vbCrLf
        ElseIf (EndOfFrameDelimiter = "<LF><CR>") Then
            EndOfFrame = vbLf
            EndOfFrame += vbCr
        ElseIf (EndOfFrameDelimiter = "<ETX>") Then
            EndOfFrame = Chr(3)
        Else
            EndOfFrame = EndOfFrameDelimiter
        End If

    End Sub

    Public Sub ClosePort()

        ' Client being set means TCP is the open link, so the serial port is closed only when no
        ' TCP client exists.
        If Client IsNot Nothing Then
            Client.Close()
            Client = Nothing
        Else
            Port.Close()
        End If
        EndOfFrame = ""

    End Sub

    Public Function ProcessCommand(ByVal Request As String, ByRef Response As String) As Boolean

        ' The request is encoded as UTF-8 with the delimiter appended.
        RequestBytes = System.Text.Encoding.UTF8.GetBytes(Request & EndOfFrame)
        If Client IsNot Nothing Then
            ' Waiting bytes are drained first so that leftover data is not read as part of this
            ' reply.
            While Client.Available > 0
                ClientStream.ReadByte()
            End While
            ClientStream.Write(RequestBytes, 0, RequestBytes.Length)
        Else
            Port.DiscardInBuffer()
            Port.DiscardOutBuffer()
            Port.Write(RequestBytes, 0, RequestBytes.Length)
        End If
        Response = ""

        Dim CharIn As Char
        Dim Counter As Integer = 0
        Dim NumBytesInBuffer As Integer = 0
        Dim NumFramesNeeded As Integer = 1
        ' GET and READ requests, matched case-insensitively, need two frames before success, and
        ' every other request needs one.
        If ((Request.ToUpper.StartsWith("GET")) Or Request.ToUpper.StartsWith("READ")) Then
            NumFramesNeeded = 2
        End If

        ' The loop makes 250 passes with a 20 ms sleep after each, so a silent device times out
        ' after about 5 seconds.
        While (Counter < 250)

            NumBytesInBuffer = If(Client IsNot Nothing, Client.Available, Port.BytesToRead)
            If (NumBytesInBuffer > 0) Then
                ' The reply is capped at 50000 characters, the same size as the serial read
                ' buffer.
                If ((NumBytesInBuffer + Response.Length) > 50000) Then
                    Return False
                End If
                For Index As Integer = 0 To NumBytesInBuffer - 1
                    ' Each byte becomes one character by its code, so multi-byte UTF-8 sequences
                    ' are not combined into one character.
                    CharIn = Convert.ToChar(If(Client IsNot Nothing, ClientStream.ReadByte(), Port.ReadByte()))
                    Response = (Response & CharIn)
                    ' The delimiter is compared case-insensitively after every character. An empty
                    ' delimiter matches after every character, so each byte then counts as a
                    ' frame.
                    If (Response.ToUpper.EndsWith(EndOfFrame.ToUpper)) Then
                        NumFramesNeeded = (NumFramesNeeded - 1)
                        If (NumFramesNeeded <= 0) Then
                            Return True
                        End If
                        ' If one frame of a GET or READ reply is complete and the reply begins
                        ' with ERROR, the function stops early and returns False.
                        If (Response.ToUpper.StartsWith("ERROR")) Then
                            Return False
                        End If
                    End If
                Next
            End If

            Counter = (Counter + 1)
            System.Threading.Thread.Sleep(20)

        End While

        ' On timeout, Response keeps whatever partial text arrived.
        Return False

    End Function

    Public Function GetEndOfFrame() As String

        ' Returns the translated delimiter, which is empty after ClosePort.
        Return EndOfFrame

    End Function

End Class
