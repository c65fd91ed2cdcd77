' Stand-in for CANSimulator.exe, the CAN bus simulator program that Form1 starts: a plain stand-in,
' not a rebuild. It opens the other end of the port named by its first argument (the paths after it
' are not used), checks the sum of each frame it reads, prints one line for each frame it takes or
' drops, and keeps what each of the four devices was last sent. Between a Start command and a Stop
' command it answers each data frame with that device's status frame and a debug frame.
Module CANSimulator
    Private ReadOnly Port As New VRSerialPort()
    Private ReadOnly Analog(3, 31) As Single
    Private ReadOnly Din(3) As UShort
    Private ReadOnly Fault(3) As UInteger
    Private ReadOnly Warn(3) As UInteger
    Private Running As Boolean

    Sub Main(args As String())
        Port.PortName = args(0)
        Port.Side = "M"
        Port.Open()
        Console.WriteLine("connected to " & args(0))
        Do
            Dim frame As New List(Of Byte) From {CByte(Port.ReadByte())}
            Dim length As Integer
            If frame(0) = &HFF Then
                length = 5
            ElseIf frame(0) <= 3 Then
                frame.Add(CByte(Port.ReadByte()))
                ' Analog, digital input, fault and warning frames, by their type byte.
                Dim lengths = {9, 6, 8, 8}
                If frame(1) > 3 Then
                    Console.WriteLine("dropped " & BitConverter.ToString(frame.ToArray()) & ": unknown type")
                    Continue Do
                End If
                length = lengths(frame(1))
            Else
                Console.WriteLine("dropped " & frame(0).ToString("X2") & ": not the start of a frame")
                Continue Do
            End If
            While frame.Count < length
                frame.Add(CByte(Port.ReadByte()))
            End While
            Dim sum = frame.Take(length - 2).Sum(Function(b) CInt(b)) And &HFFFF
            If sum <> frame(length - 2) + frame(length - 1) * 256 Then
                Console.WriteLine("dropped " & BitConverter.ToString(frame.ToArray()) & ": wrong sum")
            Else
                Take(frame.ToArray())
            End If
        Loop
    End Sub

    Private Sub Take(frame As Byte())
        If frame(0) = &HFF Then
            Select Case BitConverter.ToUInt16(frame, 1)
                Case &HF0
                    Running = True
                    Console.WriteLine("start")
                Case &HF
                    Running = False
                    Console.WriteLine("stop")
                Case Else
                    Console.WriteLine("dropped " & BitConverter.ToString(frame) & ": unknown command")
            End Select
            Return
        End If
        Dim device = frame(0)
        Select Case frame(1)
            Case 0
                Analog(device, frame(2)) = BitConverter.ToSingle(frame, 3)
                Console.WriteLine("device " & device & ": analog " & frame(2) & " = " & Analog(device, frame(2)))
            Case 1
                Din(device) = BitConverter.ToUInt16(frame, 2)
                Console.WriteLine("device " & device & ": inputs " & Din(device).ToString("X4"))
            Case 2
                Fault(device) = BitConverter.ToUInt32(frame, 2)
                Console.WriteLine("device " & device & ": faults " & Fault(device).ToString("X8"))
            Case 3
                Warn(device) = BitConverter.ToUInt32(frame, 2)
                Console.WriteLine("device " & device & ": warnings " & Warn(device).ToString("X8"))
        End Select
        If Running Then Answer(device)
    End Sub

    ''' <summary>
    ''' A status frame with the device's fault and warning bits, then a debug frame whose first
    ''' UInt16 is the device's input bits, the other UInt16 zero, and whose Singles are its analog values.
    ''' </summary>
    Private Sub Answer(device As Byte)
        Dim status As New List(Of Byte) From {device}
        status.AddRange(BitConverter.GetBytes(Fault(device)))
        status.AddRange(BitConverter.GetBytes(Warn(device)))
        Send(status)
        Dim debug As New List(Of Byte) From {&HFF}
        debug.AddRange(BitConverter.GetBytes(Din(device)))
        debug.AddRange(New Byte(61) {})
        For i = 0 To 31
            debug.AddRange(BitConverter.GetBytes(Analog(device, i)))
        Next
        Send(debug)
    End Sub

    Private Sub Send(frame As List(Of Byte))
        Dim sum = frame.Sum(Function(b) CInt(b))
        frame.Add(CByte(sum And &HFF))
        frame.Add(CByte(sum >> 8 And &HFF))
        Port.Write(frame.ToArray(), 0, frame.Count)
    End Sub
End Module
