' Connects the simulator's input controls and its serial link. Leaving any of 32 analog text
' boxes, or toggling a digital-input, fault or warning check box, sends values for the device
' chosen in cmbWhichDevice through the matching TransmitSimulater method. In the other direction,
' VrSerialPort1.DataReceived runs a byte-by-byte state machine whose Static locals carry a partly
' read frame from one event to the next. A leading byte of 0 to 3 starts an 11-byte status frame,
' and 255 starts a 195-byte debug frame. Only frames whose 16-bit sum matches are copied into
' DataFrmSimulator or DebugFrmSimulator, under SyncLockReceved.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Data all to be display in the Form

    '---------------------------------------------------------------------------------------------------
    'These parameter are only for SimulaterForm Application 

    Private Sub txtAnx_Leave(sender As Object, e As EventArgs) Handles txtAn1.Leave, txtAn2.Leave, txtAn3.Leave, txtAn4.Leave, txtAn5.Leave, txtAn6.Leave, txtAn7.Leave, txtAn8.Leave,
        txtAn9.Leave, txtAn10.Leave, txtAn11.Leave, txtAn12.Leave, txtAn13.Leave, txtAn14.Leave, txtAn15.Leave, txtAn16.Leave, txtAn17.Leave, txtAn18.Leave, txtAn19.Leave, txtAn20.Leave,
        txtAn21.Leave, txtAn22.Leave, txtAn23.Leave, txtAn24.Leave, txtAn25.Leave, txtAn26.Leave, txtAn27.Leave, txtAn28.Leave, txtAn29.Leave, txtAn30.Leave, txtAn31.Leave, txtAn32.Leave


        ' Leave fires whenever focus moves away, so a value is sent after each visit to a box,
        ' even if its text was not changed.
        Dim myTextValue As Single

        ' The text is converted to Single using the current culture. Empty or non-numeric text
        ' throws InvalidCastException here: its message is shown and nothing is sent.
        Try
            ' sender is typed Object, so Text is looked up late-bound at run time, which compiles
            ' only with Option Strict off.
            myTextValue = sender.Text
        Catch ex As Exception
            MsgBox(ex.Message)
            ' The box keeps its invalid text, and nothing is transmitted for that channel until it
            ' is left again with valid text.
            Exit Sub
        End Try


        ' Each box maps to a zero-based channel one below its number. For example, leaving txtAn5
        ' with text 3.5 sends channel 4 with 3.5 for the device at cmbWhichDevice.SelectedIndex.
        If sender Is txtAn1 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 0, myTextValue)

        ElseIf sender Is txtAn2 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 1, myTextValue)

        ElseIf sender Is txtAn3 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 2, myTextValue)

        ElseIf sender Is txtAn4 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 3, myTextValue)

        ElseIf sender Is txtAn5 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 4, myTextValue)

        ElseIf sender Is txtAn6 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 5, myTextValue)

        ElseIf sender Is txtAn7 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 6, myTextValue)

        ElseIf sender Is txtAn8 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 7, myTextValue)

        ElseIf sender Is txtAn9 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 8, myTextValue)

        ElseIf sender Is txtAn10 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 9, myTextValue)

        ElseIf sender Is txtAn11 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 10, myTextValue)

        ElseIf sender Is txtAn12 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 11, myTextValue)

        ElseIf sender Is txtAn13 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 12, myTextValue)

        ElseIf sender Is txtAn14 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 13, myTextValue)

        ElseIf sender Is txtAn15 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 14, myTextValue)

        ElseIf sender Is txtAn16 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 15, myTextValue)

        ElseIf sender Is txtAn17 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 16, myTextValue)

        ElseIf sender Is txtAn18 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 17, myTextValue)

        ElseIf sender Is txtAn19 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 18, myTextValue)

        ElseIf sender Is txtAn20 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 19, myTextValue)

        ElseIf sender Is txtAn21 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 20, myTextValue)

        ElseIf sender Is txtAn22 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 21, myTextValue)

        ElseIf sender Is txtAn23 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 22, myTextValue)

        ElseIf sender Is txtAn24 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 23, myTextValue)

        ElseIf sender Is txtAn25 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 24, myTextValue)

        ElseIf sender Is txtAn26 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 25, myTextValue)

        ElseIf sender Is txtAn27 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 26, myTextValue)

        ElseIf sender Is txtAn28 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 27, myTextValue)

        ElseIf sender Is txtAn29 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 28, myTextValue)

        ElseIf sender Is txtAn30 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 29, myTextValue)

        ElseIf sender Is txtAn31 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 30, myTextValue)

        ElseIf sender Is txtAn32 Then
            Call TransmitSimulaterAnalogValue(cmbWhichDevice.SelectedIndex, 31, myTextValue)
        End If


    End Sub

    Private Sub chkDinx_CheckedChanged(sender As Object, e As EventArgs) Handles chkDin1.CheckedChanged, chkDin2.CheckedChanged, chkDin3.CheckedChanged, chkDin4.CheckedChanged, chkDin5.CheckedChanged, chkDin6.CheckedChanged, chkDin7.CheckedChanged, chkDin8.CheckedChanged, chkDin9.CheckedChanged, chkDin10.CheckedChanged
        ' No box or bit index is passed, only the device index. Any change among the 10 boxes
        ' triggers a send, including changes made by code setting Checked, so setting several
        ' boxes in code sends once per box.
        Call TransmitSimulaterDinValue(cmbWhichDevice.SelectedIndex)
    End Sub

    Private Sub chkFLTx_CheckedChanged(sender As Object, e As EventArgs) Handles chkFLT1.CheckedChanged, chkFLT2.CheckedChanged, chkFLT3.CheckedChanged, chkFLT4.CheckedChanged, chkFLT5.CheckedChanged, chkFLT6.CheckedChanged, chkFLT7.CheckedChanged, chkFLT8.CheckedChanged, chkFLT9.CheckedChanged, chkFLT10.CheckedChanged, chkFLT11.CheckedChanged, chkFLT12.CheckedChanged, chkFLT13.CheckedChanged, chkFLT14.CheckedChanged, chkFLT15.CheckedChanged, chkFLT16.CheckedChanged, chkFLT17.CheckedChanged, chkFLT18.CheckedChanged, chkFLT19.CheckedChanged, chkFLT20.CheckedChanged, chkFLT21.CheckedChanged, chkFLT22.CheckedChanged, chkFLT23.CheckedChanged, chkFLT24.CheckedChanged, chkFLT25.CheckedChanged, chkFLT26.CheckedChanged, chkFLT27.CheckedChanged, chkFLT28.CheckedChanged, chkFLT29.CheckedChanged, chkFLT30.CheckedChanged, chkFLT31.CheckedChanged, chkFLT32.CheckedChanged
        ' Same pattern for the 32 fault boxes: each toggle calls the transmit method once, with
        ' the device index as its only argument.
        Call TransmitSimulaterFaultValue(cmbWhichDevice.SelectedIndex)
    End Sub

    Private Sub chkWrnx_CheckedChanged(sender As Object, e As EventArgs) Handles chkWrn1.CheckedChanged, chkWrn2.CheckedChanged, chkWrn3.CheckedChanged, chkWrn4.CheckedChanged, chkWrn5.CheckedChanged, chkWrn6.CheckedChanged, chkWrn7.CheckedChanged, chkWrn8.CheckedChanged, chkWrn9.CheckedChanged, chkWrn10.CheckedChanged, chkWrn11.CheckedChanged, chkWrn12.CheckedChanged, chkWrn13.CheckedChanged, chkWrn14.CheckedChanged, chkWrn15.CheckedChanged, chkWrn16.CheckedChanged, chkWrn17.CheckedChanged, chkWrn18.CheckedChanged, chkWrn19.CheckedChanged, chkWrn20.CheckedChanged, chkWrn21.CheckedChanged, chkWrn22.CheckedChanged, chkWrn23.CheckedChanged, chkWrn24.CheckedChanged, chkWrn25.CheckedChanged, chkWrn26.CheckedChanged, chkWrn27.CheckedChanged, chkWrn28.CheckedChanged, chkWrn29.CheckedChanged, chkWrn30.CheckedChanged, chkWrn31.CheckedChanged, chkWrn32.CheckedChanged
        ' The 32 warning boxes follow the same one-call-per-toggle pattern.
        Call TransmitSimulaterWarningValue(cmbWhichDevice.SelectedIndex)
    End Sub

    Private Sub VrSerialPort1_DataReceived(sender As Object, e As IO.Ports.SerialDataReceivedEventArgs) Handles VrSerialPort1.DataReceived
        'CAUTION: Do not attempt to interact with your GUI from within this event.  Instead, use a method to invoke this event.  If you do not,
        'your application will freeze at a random time.
        'This event runs in its own thread, not the same thread as your GUI (even 
        'though it looks like the code is all within the Form1 class.

        Static myCurrentState As Integer = 0
        ' Running sum of every byte in the frame, the leading byte included. Its largest possible
        ' value, 193 bytes of 255 = 49215, stays below 65536, so masking to 16 bits never changes
        ' it.
        Static MySimulaterSum As Integer = 0
        ' Built from the two trailing bytes, low byte first.
        Static receivedChecksum As Integer = 0
        ' Kept across events because it picks the frame type for every later byte of the frame.
        Static FirstData As Byte
        ' Scratch bytes: the debug frame uses all four to gather one Single, while the status
        ' frame uses only element 0.
        Static BytesDebug(3) As Byte

        Dim j As Integer

        ' The frame being read is Static too, since a frame may arrive over several calls.
        Static dataBeingRead As InDataInforStru
        ' These 32-entry arrays take the debug values before the checksum is known, and they are
        ' made once, on the first call.
        Static debugBeingRead As InDebugInforStru = New InDebugInforStru With {.Debug = New UInt16(31) {}, .DebugSng = New Single(31) {}}

        ' myCurrentState counts bytes of the current frame, with 0 meaning a leading byte is
        ' awaited. The loop ends when the input buffer is empty, and the next event resumes at the
        ' saved state. BytesToRead is checked before each pass, so there is a byte ready for each
        ' ReadByte.
        While VrSerialPort1.BytesToRead <> 0
            If myCurrentState = 0 Then
                ' Case Else resets to 0 without reading, so the next pass reads the following byte
                ' here as a new candidate leading byte.
                FirstData = VrSerialPort1.ReadByte
                myCurrentState += 1
            Else
                Select Case FirstData
                    ' Status frame layout: device number, then FaultIn and WarnIn as 4 bytes each
                    ' with the lowest byte first, then a 2-byte checksum.
                    Case 0 To 3
                        If myCurrentState = 1 Then
                            ' State 1 both restarts the sum from the leading byte and reads the
                            ' first FaultIn byte.
                            dataBeingRead.DeviceNo = FirstData
                            MySimulaterSum = FirstData
                            dataBeingRead.FaultIn = VrSerialPort1.ReadByte
                            MySimulaterSum += dataBeingRead.FaultIn
                        ElseIf myCurrentState = 2 Then
                            BytesDebug(0) = VrSerialPort1.ReadByte
                            ' Each later byte is shifted into place and added. For example, bytes
                            ' 01 02 00 00 give 1 + (2 << 8) = 513.
                            dataBeingRead.FaultIn += CUInt(BytesDebug(0)) << 8
                            MySimulaterSum += BytesDebug(0)
                        ElseIf myCurrentState = 3 Then
                            BytesDebug(0) = VrSerialPort1.ReadByte
                            dataBeingRead.FaultIn += CUInt(BytesDebug(0)) << 16
                            MySimulaterSum += BytesDebug(0)
                        ElseIf myCurrentState = 4 Then
                            BytesDebug(0) = VrSerialPort1.ReadByte
                            dataBeingRead.FaultIn += CUInt(BytesDebug(0)) << 24
                            MySimulaterSum += BytesDebug(0)
                        ElseIf myCurrentState = 5 Then
                            BytesDebug(0) = VrSerialPort1.ReadByte
                            dataBeingRead.WarnIn = BytesDebug(0)
                            MySimulaterSum += BytesDebug(0)
                        ElseIf myCurrentState = 6 Then
                            BytesDebug(0) = VrSerialPort1.ReadByte
                            dataBeingRead.WarnIn += CUInt(BytesDebug(0)) << 8
                            MySimulaterSum += BytesDebug(0)
                        ElseIf myCurrentState = 7 Then
                            BytesDebug(0) = VrSerialPort1.ReadByte
                            dataBeingRead.WarnIn += CUInt(BytesDebug(0)) << 16
                            MySimulaterSum += BytesDebug(0)
                        ElseIf myCurrentState = 8 Then
                            BytesDebug(0) = VrSerialPort1.ReadByte
                            dataBeingRead.WarnIn += CUInt(BytesDebug(0)) << 24
                            MySimulaterSum += BytesDebug(0)
                        ElseIf myCurrentState = 9 Then
                            ' State 9 follows the eight data bytes, so the sum covers exactly 9
                            ' bytes.
                            receivedChecksum = VrSerialPort1.ReadByte
                        ElseIf myCurrentState = 10 Then
                            receivedChecksum += VrSerialPort1.ReadByte << 8
                            ' Example: device 2 with fault bytes 01 01 00 00 and zero warnings
                            ' sums to 2+1+1 = 4, so the frame must end 04 00. On a mismatch the
                            ' frame is dropped without notice, and DataFrmSimulator keeps its last
                            ' good values.
                            If (MySimulaterSum And &HFFFF) = (receivedChecksum And &HFFFF) Then
                                ' This handler runs on a serial-port thread, so the three fields
                                ' are written under SyncLockReceved. Code reading DataFrmSimulator
                                ' needs the same lock to see them as one set.
                                SyncLock SyncLockReceved
                                    DataFrmSimulator.DeviceNo = dataBeingRead.DeviceNo
                                    DataFrmSimulator.FaultIn = dataBeingRead.FaultIn
                                    DataFrmSimulator.WarnIn = dataBeingRead.WarnIn
                                End SyncLock
                            End If
                            myCurrentState = 0
                            Continue While
                        Else
                            myCurrentState = 0
                            Continue While
                        End If
                        ' Only data states and the first checksum state reach here, because state
                        ' 10 has already reset to 0 and continued.
                        myCurrentState += 1

                    ' Debug frame layout: 255, then 32 UInt16 values (64 bytes), then 32 Singles
                    ' (128 bytes), then a 2-byte checksum.
                    Case 255
                        If myCurrentState = 1 Then
                            ' There is no Else here, so state 1 also falls through and reads the
                            ' first Debug byte right after the sum restarts. DeviceNo is 255 on
                            ' this path.
                            debugBeingRead.DeviceNo = FirstData
                            MySimulaterSum = FirstData
                        End If


                        If myCurrentState <= 64 Then
                            BytesDebug(0) = VrSerialPort1.ReadByte
                            ' States 1 to 64 work in pairs. Odd states give the low byte and even
                            ' states the high byte of Debug((state-1)\2), so states 63 and 64 fill
                            ' Debug(31).
                            If (myCurrentState Mod 2) = 1 Then

                                debugBeingRead.Debug((myCurrentState - 1) \ 2) = BytesDebug(0)
                            Else
                                debugBeingRead.Debug((myCurrentState - 1) \ 2) += CUShort(BytesDebug(0)) << 8
                            End If

                            MySimulaterSum += BytesDebug(0)
                        ElseIf myCurrentState <= 192 Then
                            ' States 65 to 192 gather four bytes per Single, and the value is
                            ' stored on the fourth. For example, states 65 to 68 fill
                            ' DebugSng((68-65)\4) = DebugSng(0), and state 192 fills DebugSng(31).
                            If (myCurrentState Mod 4) = 1 Then
                                BytesDebug(0) = VrSerialPort1.ReadByte
                                MySimulaterSum += BytesDebug(0)
                            ElseIf (myCurrentState Mod 4) = 2 Then
                                BytesDebug(1) = VrSerialPort1.ReadByte
                                MySimulaterSum += BytesDebug(1)
                            ElseIf (myCurrentState Mod 4) = 3 Then
                                BytesDebug(2) = VrSerialPort1.ReadByte
                                MySimulaterSum += BytesDebug(2)
                            ElseIf (myCurrentState Mod 4) = 0 Then
                                BytesDebug(3) = VrSerialPort1.ReadByte
                                MySimulaterSum += BytesDebug(3)
                                ' BitConverter.ToSingle reads the four bytes in the platform's
                                ' byte order.
                                debugBeingRead.DebugSng((myCurrentState - 65) \ 4) = BitConverter.ToSingle(BytesDebug, 0)
                            End If

                        ElseIf myCurrentState = 193 Then
                            receivedChecksum = VrSerialPort1.ReadByte
                        ElseIf myCurrentState = 194 Then
                            receivedChecksum += VrSerialPort1.ReadByte << 8
                            ' The checksum covers the leading 255 and all 192 data bytes. On a
                            ' mismatch nothing is copied, so DebugFrmSimulator keeps the last good
                            ' set.
                            If (MySimulaterSum And &HFFFF) = (receivedChecksum And &HFFFF) Then
                                ' The lock is taken once per value rather than around the whole
                                ' loop, so the 64 copies do not form one locked update.
                                For j = 0 To 31
                                    SyncLock SyncLockReceved
                                        DebugFrmSimulator.Debug(j) = debugBeingRead.Debug(j)
                                    End SyncLock
                                    SyncLock SyncLockReceved
                                        DebugFrmSimulator.DebugSng(j) = debugBeingRead.DebugSng(j)
                                    End SyncLock
                                Next j

                            End If
                            myCurrentState = 0
                            Continue While
                        Else
                            myCurrentState = 0
                            Continue While
                        End If
                        myCurrentState += 1
                    Case Else
                        ' Any other leading byte is not a known frame type. Resetting drops it,
                        ' and the byte after it is read as the next candidate leading byte.
                        myCurrentState = 0
                End Select

            End If
        End While


    End Sub

End Class
