<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests run one at a time, as the assembly attribute sets, because every ShownForm sets the
''' process-wide CANSIMULATOR_DIR variable and the port tests all open the port named VCOMTEST.
''' </summary>
Public Class Form1Tests
    <Fact>
    Public Sub Job1And2_StartsTheSimulatorThatAnswersAndClosingEndsIt()
        ' With ownPort False the form keeps its own port, and the simulator from the test folder
        ' talks over it, so replies come from that process and not from FarEnd.
        Using shown As New ShownForm(ownPort:=False)
            Dim form = shown.Form
            Assert.Equal("Device 1", form.cmbWhichDevice.Text)
            form.btnStart.PerformClick()
            form.chkDin3.Checked = True
            ' Din3 is bit 2, value 4 (Job6 shows Din1 as bit 0), so the test expects the simulator
            ' to answer with a debug frame whose first word is 4.
            Assert.True(shown.WaitFor(Function() form.lblDbg0.Text = "4"), "no debug frame came back from the simulator")
            ' The simulator process is read from the private field so that its exit can be checked
            ' after Close.
            Dim simulator = CType(GetType(Form1).GetField("MySimulatorInstance", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form), Diagnostics.Process)
            form.Close()
            Assert.True(simulator.WaitForExit(5000), "the simulator still runs")
        End Using
    End Sub

    <Fact>
    Public Sub Job1_AMissingSimulatorFolderIsShownAndTheFormStaysOpen()
        Using shown As New ShownForm(ownPort:=False, simulatorDir:=IO.Path.Combine(IO.Path.GetTempPath(), "no such folder"))
            ' The condition never holds, so this only pumps events for a second, long enough for
            ' the Closer timer (300 ms, closing on its second look) to count the message box and
            ' close it.
            shown.WaitFor(Function() False, 1000)
            Assert.Equal(1, shown.MessagesShown)
            Assert.True(shown.Form.Visible, "the form did not stay open")
        End Using
    End Sub
End Class

Public Class OutgoingFrameTests
    <Fact>
    Public Sub Job3_StartSimulatorSendsTheStartCommand()
        Using shown As New ShownForm()
            shown.Form.btnStart.PerformClick()
            ' FF+F0+00 = 1EF is sent as EF 01: the 16-bit sum, low byte first, as WithSum builds
            ' it.
            Assert.Equal(New Byte() {&HFF, &HF0, 0, &HEF, 1}, shown.Sent(5))
        End Using
    End Sub

    <Fact>
    Public Sub Job4_StopSimulatorSendsTheStopCommand()
        Using shown As New ShownForm()
            shown.Form.btnStop.PerformClick()
            ' FF+0F+00 = 10E gives the closing 0E 01.
            Assert.Equal(New Byte() {&HFF, &HF, 0, &HE, 1}, shown.Sent(5))
        End Using
    End Sub

    <Fact>
    Public Sub Job5_LeavingAnAnalogBoxSendsItsValueForTheSelectedDevice()
        Using shown As New ShownForm()
            Dim form = shown.Form
            form.cmbWhichDevice.SelectedIndex = 2
            form.txtAn5.Text = "2.5"
            form.txtAn5.Focus()
            ' Moving focus to txtAn6 makes txtAn5 lose focus, which is when the form sends.
            form.txtAn6.Focus()
            ' 2.5 is the Single 40 20 00 00; the sum of 02 00 04 00 00 20 40 is 66.
            Assert.Equal(New Byte() {2, 0, 4, 0, 0, &H20, &H40, &H66, 0}, shown.Sent(9))
        End Using
    End Sub

    <Fact>
    Public Sub Job5_TextThatIsNotANumberIsShownAndNothingIsSent()
        Using shown As New ShownForm()
            Dim form = shown.Form
            form.txtAn1.Text = "volts"
            form.txtAn1.Focus()
            form.txtAn2.Focus()
            Assert.Equal(1, shown.MessagesShown)
            ' No byte may reach FarEnd within half a second after the rejected text.
            Assert.False(shown.WaitFor(Function() shown.FarEnd.BytesToRead > 0, 500))
        End Using
    End Sub

    <Fact>
    Public Sub Job6_TickingDigitalInputsSendsTheirBits()
        Using shown As New ShownForm()
            shown.Form.chkDin1.Checked = True
            ' Din1 is bit 0, the byte 01, and the sum 0+1+1+0 = 2 closes the frame.
            Assert.Equal(New Byte() {0, 1, 1, 0, 2, 0}, shown.Sent(6))
            shown.Form.chkDin10.Checked = True
            ' Din1 stays ticked, so the frame carries every ticked box: Din10 is bit 9, the byte
            ' 02 after 01, and the sum is 4.
            Assert.Equal(New Byte() {0, 1, 1, 2, 4, 0}, shown.Sent(6))
        End Using
    End Sub

    <Fact>
    Public Sub Job7_TickingFaultBoxesSendsTheirBits()
        Using shown As New ShownForm()
            shown.Form.chkFLT1.Checked = True
            ' Fault bits take four bytes, low byte first: box 1 is 01 in the first of them, and
            ' the sum is 2+1 = 3.
            Assert.Equal(New Byte() {0, 2, 1, 0, 0, 0, 3, 0}, shown.Sent(8))
            shown.Form.chkFLT32.Checked = True
            ' Box 32 is bit 31, 80 in the last byte, with box 1 still set: the sum is 2+1+80 = 83.
            Assert.Equal(New Byte() {0, 2, 1, 0, 0, &H80, &H83, 0}, shown.Sent(8))
        End Using
    End Sub

    <Fact>
    Public Sub Job8_TickingWarningBoxesSendsTheirBits()
        Using shown As New ShownForm()
            shown.Form.chkWrn9.Checked = True
            ' Box 9 is bit 8, 01 in the second byte, and the sum is 3+1 = 4.
            Assert.Equal(New Byte() {0, 3, 0, 1, 0, 0, 4, 0}, shown.Sent(8))
            shown.Form.chkWrn32.Checked = True
            Assert.Equal(New Byte() {0, 3, 0, 1, 0, &H80, &H84, 0}, shown.Sent(8))
        End Using
    End Sub
End Class

''' <summary>
''' Status sums to 1+5+80+1+80 = 107, so Receive appends 07 01.
''' </summary>
Public Class IncomingFrameTests
    ' Device 1, fault bits 80000005 (boxes 1, 3 and 32), warning bits 80000100 (boxes 9 and 32).
    Private ReadOnly Status As Byte() = {1, 5, 0, 0, &H80, 0, 1, 0, &H80}

    ''' <summary>
    ''' Unticked boxes 2 and 8 are checked as well, so a frame read at the wrong offset, or one with
    ''' all bits set, fails.
    ''' </summary>
    Private Shared Function FaultsShown(form As Form1) As Boolean
        Return form.chkFLT1.Checked AndAlso Not form.chkFLT2.Checked AndAlso form.chkFLT3.Checked AndAlso form.chkFLT32.Checked AndAlso
            form.chkWrn9.Checked AndAlso Not form.chkWrn8.Checked AndAlso form.chkWrn32.Checked
    End Function

    ''' <summary>
    ''' FF, UInt16 0 = 1234 and 31 = ABCD, Single 0 = 3.14159 and 31 = -2.5, the others zero.
    ''' </summary>
    Private Shared Function DebugFrame() As Byte()
        ' The frame has 193 bytes: FF, then 32 UInt16 at offsets 1 to 64, then 32 Singles at 65 to
        ' 192. Word 31 lands at 63 and Single 31 at 189, all in the machine's byte order.
        Dim frame = New Byte(192) {}
        frame(0) = &HFF
        BitConverter.GetBytes(CUShort(&H1234)).CopyTo(frame, 1)
        BitConverter.GetBytes(CUShort(&HABCD)).CopyTo(frame, 63)
        BitConverter.GetBytes(3.14159F).CopyTo(frame, 65)
        BitConverter.GetBytes(-2.5F).CopyTo(frame, 189)
        Return frame
    End Function

    Private Shared Function DebugShown(form As Form1) As Boolean
        ' Words show as lower-case hex and Singles with two decimals in the current culture, so
        ' 3.14159 shows as 3.14F does.
        Return form.lblDbg0.Text = "1234" AndAlso form.lblDbg31.Text = "abcd" AndAlso
            form.lblDbgSng0.Text = 3.14F.ToString("F2") AndAlso form.lblDbgSng31.Text = (-2.5F).ToString("F2")
    End Function

    <Fact>
    Public Sub Job9_StatusFrameShowsInTheFaultAndWarningBoxes()
        Using shown As New ShownForm()
            shown.Receive(Status)
            Assert.True(shown.WaitFor(Function() FaultsShown(shown.Form)))
        End Using
    End Sub

    <Fact>
    Public Sub Job10_DebugFrameShowsInTheDebugLabels()
        Using shown As New ShownForm()
            shown.Receive(DebugFrame())
            Assert.True(shown.WaitFor(Function() DebugShown(shown.Form)))
        End Using
    End Sub

    <Fact>
    Public Sub FramesWithAWrongSumAreDropped()
        Using shown As New ShownForm()
            Dim form = shown.Form
            shown.Receive(Status)
            shown.Receive(DebugFrame())
            Assert.True(shown.WaitFor(Function() FaultsShown(form) AndAlso DebugShown(form)))
            ' Nine zero bytes make a status-sized frame whose true sum is 0, sent here with sum 1.
            shown.Receive(New Byte(8) {}, sum:=1)
            Dim zeros = New Byte(192) {}
            zeros(0) = &HFF
            ' A debug-sized frame whose true sum is FF, sent with sum 1; its zeros would clear the
            ' labels if it were accepted.
            shown.Receive(zeros, sum:=1)
            ' For 600 ms neither display may change.
            Assert.False(shown.WaitFor(Function() Not FaultsShown(form) OrElse Not DebugShown(form), 600))
            ' The reader is still in step: a good frame after the dropped ones shows.
            shown.Receive(zeros)
            Assert.True(shown.WaitFor(Function() form.lblDbg0.Text = "0"))
        End Using
    End Sub

    <Fact>
    Public Sub FramesThatArriveInTwoPiecesAreReadRight()
        Using shown As New ShownForm()
            Dim form = shown.Form
            Dim bytes = ShownForm.WithSum(Status)
            ' The pause lets the form read the first three bytes alone before the rest arrives.
            shown.FarEnd.Write(bytes, 0, 3)
            shown.WaitFor(Function() False, 300)
            shown.FarEnd.Write(bytes, 3, bytes.Length - 3)
            Assert.True(shown.WaitFor(Function() FaultsShown(form)))
            bytes = ShownForm.WithSum(DebugFrame())
            ' The first piece ends inside the UInt16 1234 and the second inside the Single 3.14159.
            shown.FarEnd.Write(bytes, 0, 2)
            shown.WaitFor(Function() False, 300)
            shown.FarEnd.Write(bytes, 2, 65)
            shown.WaitFor(Function() False, 300)
            shown.FarEnd.Write(bytes, 67, bytes.Length - 67)
            Assert.True(shown.WaitFor(Function() DebugShown(form)))
        End Using
    End Sub
End Class
