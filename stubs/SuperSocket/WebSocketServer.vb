' Stands in for the SuperSocket library (SuperSocket.SocketBase, SuperSocket.SocketBase.Config and
' SuperSocket.WebSocket): a small RFC 6455 WebSocket server on TcpListener with the members OblaVik calls.
' Each connection runs on its own thread, and the events are raised on that thread.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.Text
Imports System.Threading
Imports SuperSocket.SocketBase
Imports SuperSocket.SocketBase.Config

Namespace SuperSocket.SocketBase
    Public Delegate Sub SessionHandler(Of TAppSession, TParam)(session As TAppSession, value As TParam)

    Public Enum CloseReason
        Unknown
        ServerShutdown
        ClientClosing
        ServerClosing
        SocketError
        ProtocolError
    End Enum
End Namespace

Namespace SuperSocket.SocketBase.Config
    Public Class ServerConfig
        Public Property Port As Integer
        Public Property MaxRequestLength As Integer = 1024
        Public Property MaxConnectionNumber As Integer = 100
        Public Property SendTimeOut As Integer = 5000
    End Class
End Namespace

Namespace SuperSocket.WebSocket
    Public Class WebSocketServer
        Private Config As New ServerConfig
        Private Listener As TcpListener
        Private ReadOnly Sessions As New List(Of WebSocketSession)

        Public Event NewSessionConnected(session As WebSocketSession)
        Public Event NewMessageReceived As SessionHandler(Of WebSocketSession, String)
        Public Event NewDataReceived As SessionHandler(Of WebSocketSession, Byte())
        Public Event SessionClosed As SessionHandler(Of WebSocketSession, CloseReason)

        ''' <summary>
        ''' Setup here only stores the config and always returns True, with no check of the port or
        ''' limits; SuperSocket's own Setup can return False when the configuration cannot be used.
        ''' </summary>
        Public Function Setup(config As ServerConfig) As Boolean
            Me.Config = config
            Return True
        End Function

        ''' <summary>Listens on every address at the configured port; False when the port can't be bound.</summary>
        Public Function Start() As Boolean
            Try
                Listener = New TcpListener(IPAddress.Any, Config.Port)
                Listener.Start()
            Catch ex As SocketException
                Listener = Nothing
                Return False
            End Try
            Dim t As New Thread(AddressOf AcceptLoop) With {.IsBackground = True}
            t.Start(Listener)
            Return True
        End Function

        Public Sub [Stop]()
            If Listener IsNot Nothing Then Listener.Stop() : Listener = Nothing
            For Each s In GetAllSessions()
                s.Abort(CloseReason.ServerShutdown)
            Next
        End Sub

        Public Function GetAllSessions() As IEnumerable(Of WebSocketSession)
            SyncLock Sessions
                Return Sessions.ToArray()
            End SyncLock
        End Function

        Private Sub AcceptLoop(l As Object)
            Try
                Do
                    Dim client = DirectCast(l, TcpListener).AcceptTcpClient()
                    Dim session As New WebSocketSession(Me, client, Config)
                    Dim full As Boolean
                    SyncLock Sessions
                        full = Sessions.Count >= Config.MaxConnectionNumber
                        If Not full Then Sessions.Add(session)
                    End SyncLock
                    If full Then
                        client.Close()
                    Else
                        Dim t As New Thread(AddressOf session.Run) With {.IsBackground = True}
                        t.Start()
                    End If
                Loop
            Catch ex As Exception ' the listener was stopped
            End Try
        End Sub

        Friend Sub OnConnected(s As WebSocketSession)
            RaiseEvent NewSessionConnected(s)
        End Sub

        Friend Sub OnMessage(s As WebSocketSession, text As String)
            RaiseEvent NewMessageReceived(s, text)
        End Sub

        Friend Sub OnData(s As WebSocketSession, data As Byte())
            RaiseEvent NewDataReceived(s, data)
        End Sub

        Friend Sub OnClosed(s As WebSocketSession, reason As CloseReason)
            SyncLock Sessions
                Sessions.Remove(s)
            End SyncLock
            RaiseEvent SessionClosed(s, reason)
        End Sub
    End Class

    Public Class WebSocketSession
        Private Const AcceptGuid As String = "258EAFA5-E914-47DA-95CA-C5AB0DC85B11"
        Private ReadOnly Client As TcpClient
        Private ReadOnly Net As NetworkStream
        Private ReadOnly MaxLength As Integer
        Private ClosedReason As CloseReason = CloseReason.SocketError

        Public ReadOnly Property AppServer As WebSocketServer
        Public ReadOnly Property RemoteEndPoint As IPEndPoint
        Public ReadOnly Property Connected As Boolean
        Public ReadOnly Property Handshaked As Boolean
        Public ReadOnly Property InClosing As Boolean

        Friend Sub New(server As WebSocketServer, client As TcpClient, config As ServerConfig)
            AppServer = server
            Me.Client = client
            client.SendTimeout = config.SendTimeOut
            Net = client.GetStream()
            MaxLength = config.MaxRequestLength
            RemoteEndPoint = DirectCast(client.Client.RemoteEndPoint, IPEndPoint)
            _Connected = True
        End Sub

        Public Sub Send(message As String)
            Dim data = Encoding.UTF8.GetBytes(message)
            SendFrame(1, data, 0, data.Length)
        End Sub

        Public Sub Send(data As Byte(), offset As Integer, length As Integer)
            SendFrame(2, data, offset, length)
        End Sub

        ''' <summary>Starts the close handshake; the connection ends when the client answers.</summary>
        Public Sub Close()
            If InClosing OrElse Not Connected Then Exit Sub
            _InClosing = True
            ClosedReason = CloseReason.ServerClosing
            SendFrame(8, {&H3, &HE8}, 0, 2)
        End Sub

        Friend Sub Abort(reason As CloseReason)
            ClosedReason = reason
            Client.Close()
        End Sub

        Friend Sub Run()
            Try
                If Not Handshake() Then Exit Try
                _Handshaked = True
                AppServer.OnConnected(Me)
                Dim message As New MemoryStream, messageOpcode As Integer
                Do
                    Dim head = ReadBytes(2)
                    If head Is Nothing Then Exit Do
                    Dim fin = (head(0) And &H80) <> 0, opcode = head(0) And &HF
                    Dim length As Long = head(1) And &H7F
                    If length >= 126 Then
                        Dim ext = ReadBytes(If(length = 126, 2, 8))
                        length = 0
                        For Each b In ext : length = length * 256 + b : Next
                    End If
                    Dim mask = If((head(1) And &H80) <> 0, ReadBytes(4), Nothing)
                    If message.Length + length > MaxLength Then
                        ClosedReason = CloseReason.ProtocolError
                        SendFrame(8, {&H3, &HF1}, 0, 2) ' 1009: message too big
                        Exit Do
                    End If
                    Dim payload = ReadBytes(CInt(length))
                    If payload Is Nothing Then Exit Do
                    If mask IsNot Nothing Then
                        For i = 0 To payload.Length - 1 : payload(i) = payload(i) Xor mask(i Mod 4) : Next
                    End If
                    Select Case opcode
                        Case 0, 1, 2 ' continuation, text, binary
                            If opcode <> 0 Then messageOpcode = opcode : message.SetLength(0)
                            message.Write(payload, 0, payload.Length)
                            If fin Then
                                Dim data = message.ToArray()
                                message.SetLength(0)
                                If messageOpcode = 1 Then AppServer.OnMessage(Me, Encoding.UTF8.GetString(data)) Else AppServer.OnData(Me, data)
                            End If
                        Case 8 ' close: answer it unless we began it
                            If Not InClosing Then ClosedReason = CloseReason.ClientClosing : SendFrame(8, payload, 0, Math.Min(payload.Length, 2))
                            Exit Do
                        Case 9 ' ping
                            SendFrame(10, payload, 0, payload.Length)
                    End Select
                Loop
            Catch ex As Exception
            Finally
                _Connected = False
                Client.Close()
                AppServer.OnClosed(Me, ClosedReason)
            End Try
        End Sub

        Private Function Handshake() As Boolean
            Dim request As New StringBuilder
            Do Until request.Length >= 4 AndAlso request.ToString(request.Length - 4, 4) = vbCrLf & vbCrLf
                Dim b = Net.ReadByte()
                If b < 0 OrElse request.Length > MaxLength Then Return False
                request.Append(ChrW(b))
            Loop
            Dim key As String = Nothing
            For Each line In request.ToString().Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim i = line.IndexOf(":"c)
                If i > 0 AndAlso String.Equals(line.Substring(0, i).Trim(), "Sec-WebSocket-Key", StringComparison.OrdinalIgnoreCase) Then key = line.Substring(i + 1).Trim()
            Next
            Dim reply = "HTTP/1.1 400 Bad Request" & vbCrLf & vbCrLf
            If key IsNot Nothing Then
                Dim accept = Convert.ToBase64String(SHA1.Create().ComputeHash(Encoding.ASCII.GetBytes(key & AcceptGuid)))
                reply = "HTTP/1.1 101 Switching Protocols" & vbCrLf & "Upgrade: websocket" & vbCrLf & "Connection: Upgrade" & vbCrLf &
                        "Sec-WebSocket-Accept: " & accept & vbCrLf & vbCrLf
            End If
            Dim bytes = Encoding.ASCII.GetBytes(reply)
            Net.Write(bytes, 0, bytes.Length)
            Return key IsNot Nothing
        End Function

        ''' <summary>Reads exactly count bytes; Nothing when the connection ends first.</summary>
        Private Function ReadBytes(count As Integer) As Byte()
            Dim buffer(count - 1) As Byte, done = 0
            While done < count
                Dim n = Net.Read(buffer, done, count - done)
                If n <= 0 Then Return Nothing
                done += n
            End While
            Return buffer
        End Function

        ''' <summary>Writes one unmasked, final frame; sends from several threads don't interleave.</summary>
        Private Sub SendFrame(opcode As Integer, data As Byte(), offset As Integer, length As Integer)
            Dim frame As New MemoryStream
            frame.WriteByte(CByte(&H80 Or opcode))
            If length < 126 Then
                frame.WriteByte(CByte(length))
            ElseIf length < 65536 Then
                frame.WriteByte(126) : frame.WriteByte(CByte(length >> 8)) : frame.WriteByte(CByte(length And &HFF))
            Else
                frame.WriteByte(127)
                For i = 7 To 0 Step -1 : frame.WriteByte(CByte((CLng(length) >> (8 * i)) And &HFF)) : Next
            End If
            frame.Write(data, offset, length)
            SyncLock Net
                Net.Write(frame.GetBuffer(), 0, CInt(frame.Length))
            End SyncLock
        End Sub
    End Class
End Namespace
