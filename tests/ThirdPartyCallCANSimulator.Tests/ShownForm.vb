' Shows Form1 as the program does, with the stand-in simulator from the tests' own folder, and can
' give the form a port of the test's own, whose far end the test reads and writes.
Friend Class ShownForm
    Implements IDisposable

    Public ReadOnly Form As Form1
    Public ReadOnly FarEnd As VRSerialPort
    ' The form's own port, kept open for the simulator until the form has closed.
    Private ReadOnly SimulatorPort As VRSerialPort
    ' Closes each message box (a modal form) on its second look at it, so the box stands through a
    ' tick of the form's timer, and counts them.
    Private WithEvents Closer As New Windows.Forms.Timer With {.Interval = 300}
    Private ReadOnly Seen As New List(Of Form)
    Public MessagesShown As Integer

    Public Sub New(Optional ownPort As Boolean = True, Optional simulatorDir As String = Nothing)
        Environment.SetEnvironmentVariable("CANSIMULATOR_DIR", If(simulatorDir, AppDomain.CurrentDomain.BaseDirectory))
        Closer.Start()
        Form = New Form1()
        Form.Show()
        If ownPort Then
            SimulatorPort = Form.VrSerialPort1
            Form.VrSerialPort1 = New VRSerialPort With {.PortName = "VCOMTEST", .Side = "S"}
            Form.VrSerialPort1.Open()
            FarEnd = New VRSerialPort With {.PortName = "VCOMTEST", .Side = "M"}
            FarEnd.Open()
        End If
    End Sub

    ''' <summary>
    ''' Runs the form's events until the condition holds or the time is up.
    ''' </summary>
    Public Function WaitFor(condition As Func(Of Boolean), Optional milliseconds As Integer = 5000) As Boolean
        Dim watch = Diagnostics.Stopwatch.StartNew()
        Do
            Application.DoEvents()
            If condition() Then Return True
            Thread.Sleep(10)
        Loop While watch.ElapsedMilliseconds < milliseconds
        Return False
    End Function

    ''' <summary>
    ''' The next bytes the form sent, once that many have come.
    ''' </summary>
    Public Function Sent(count As Integer) As Byte()
        Assert.True(WaitFor(Function() FarEnd.BytesToRead >= count), "the form sent fewer than " & count & " bytes")
        Return Enumerable.Range(0, count).Select(Function(i) CByte(FarEnd.ReadByte())).ToArray()
    End Function

    ''' <summary>
    ''' The bytes with their 16-bit sum added low byte first, unless a sum is given.
    ''' </summary>
    Public Shared Function WithSum(frame As Byte(), Optional sum As Integer = -1) As Byte()
        If sum < 0 Then sum = frame.Sum(Function(b) CInt(b))
        Return frame.Concat({CByte(sum And 255), CByte(sum >> 8 And 255)}).ToArray()
    End Function

    ''' <summary>
    ''' Writes the frame to the form, with its sum as WithSum adds it.
    ''' </summary>
    Public Sub Receive(frame As Byte(), Optional sum As Integer = -1)
        Dim bytes = WithSum(frame, sum)
        FarEnd.Write(bytes, 0, bytes.Length)
    End Sub

    Private Sub Closer_Tick(sender As Object, e As EventArgs) Handles Closer.Tick
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
            If Seen.Contains(box) Then
                box.Close()
            Else
                Seen.Add(box)
                MessagesShown += 1
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Form.IsDisposed Then Form.Close()
        Closer.Dispose()
        If FarEnd IsNot Nothing Then FarEnd.Close()
        If SimulatorPort IsNot Nothing Then SimulatorPort.Close()
    End Sub
End Class
