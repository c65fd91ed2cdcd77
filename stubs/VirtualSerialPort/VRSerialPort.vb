' Stand-in for the maker's virtual serial port component, VirtualSerialPort.VRSerialPort, with only
' the members the program and the stand-in simulator call. One port name has two ends: side "S"
' and the other side. Bytes written at one end are read, in order, at the other, also from another
' process on this machine. The "S" end listens on a loopback TCP port and leaves its number in a
' file named after the port in the temp folder; the other end reads that file and connects.
Namespace VirtualSerialPort
    Public Class VRSerialPort
        ''' <summary>
        ''' Raised on a background thread when bytes arrive. The event arguments are Nothing.
        ''' </summary>
        Public Event DataReceived As SerialDataReceivedEventHandler
        Public Property PortName As String
        Public Property Side As String

        ' One lock guards the received bytes, the peer and the bytes held for a peer not yet there.
        Private ReadOnly Received As New Queue(Of Byte)
        Private ReadOnly Pending As New List(Of Byte)
        Private Listener As TcpListener
        Private Peer As Socket
        Private Opened As Boolean

        Public ReadOnly Property IsOpen As Boolean
            Get
                Return Opened
            End Get
        End Property

        Public ReadOnly Property BytesToRead As Integer
            Get
                SyncLock Received
                    Return Received.Count
                End SyncLock
            End Get
        End Property

        Private ReadOnly Property PortFile As String
            Get
                Return Path.Combine(Path.GetTempPath(), PortName & ".vrport")
            End Get
        End Property

        ''' <summary>
        ''' The "S" end does not wait for the other end: what it writes before then is held and
        ''' sent when the other end connects. The other end fails when no "S" end has been opened.
        ''' </summary>
        Public Sub Open()
            If Opened Then Throw New InvalidOperationException("The port is already open.")
            If Side = "S" Then
                Listener = New TcpListener(IPAddress.Loopback, 0)
                Listener.Start()
                File.WriteAllText(PortFile, CType(Listener.LocalEndpoint, IPEndPoint).Port.ToString())
                Dim acceptor As New Thread(AddressOf AcceptPeers) With {.IsBackground = True}
                acceptor.Start(Listener)
            Else
                Dim socket As New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
                socket.Connect(IPAddress.Loopback, Integer.Parse(File.ReadAllText(PortFile)))
                Attach(socket)
            End If
            Opened = True
        End Sub

        Public Sub Close()
            SyncLock Received
                Opened = False
                Pending.Clear()
                Monitor.PulseAll(Received)
                If Peer IsNot Nothing Then Peer.Close()
                Peer = Nothing
            End SyncLock
            If Listener IsNot Nothing Then Listener.Stop()
            Listener = Nothing
        End Sub

        ''' <summary>
        ''' Waits until a byte has arrived, as a serial port without a read timeout does.
        ''' </summary>
        Public Function ReadByte() As Integer
            SyncLock Received
                While Received.Count = 0
                    If Not Opened Then Throw New InvalidOperationException("The port is closed.")
                    Monitor.Wait(Received)
                End While
                Return Received.Dequeue()
            End SyncLock
        End Function

        Public Sub Write(buffer As Byte(), offset As Integer, count As Integer)
            SyncLock Received
                If Not Opened Then Throw New InvalidOperationException("The port is closed.")
                If Peer Is Nothing Then
                    Pending.AddRange(New ArraySegment(Of Byte)(buffer, offset, count))
                Else
                    Peer.Send(buffer, offset, count, SocketFlags.None)
                End If
            End SyncLock
        End Sub

        Private Sub AcceptPeers(listener As Object)
            Try
                Do
                    Attach(CType(listener, TcpListener).AcceptSocket())
                Loop
            Catch ex As Exception When TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
                ' Close stopped the listener.
            End Try
        End Sub

        ''' <summary>
        ''' A newer connection to the "S" end takes the place of the one before.
        ''' </summary>
        Private Sub Attach(socket As Socket)
            SyncLock Received
                If Peer IsNot Nothing Then Peer.Close()
                Peer = socket
                socket.Send(Pending.ToArray())
                Pending.Clear()
            End SyncLock
            Dim reader As New Thread(AddressOf ReadFrom) With {.IsBackground = True}
            reader.Start(socket)
        End Sub

        Private Sub ReadFrom(socket As Object)
            Dim buffer(4095) As Byte
            Try
                Do
                    Dim count = CType(socket, Socket).Receive(buffer)
                    If count = 0 Then Exit Do
                    SyncLock Received
                        For i = 0 To count - 1
                            Received.Enqueue(buffer(i))
                        Next
                        Monitor.PulseAll(Received)
                    End SyncLock
                    RaiseEvent DataReceived(Me, Nothing)
                Loop
            Catch ex As Exception When TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
                ' This end was closed, or the other end went away.
            End Try
        End Sub
    End Class
End Namespace
