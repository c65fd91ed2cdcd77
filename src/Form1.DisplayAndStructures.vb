' Refreshes the form's fault, warning and debug displays from shared data that other code writes
' under the SyncLockReceved lock, and declares the message structures exchanged with that code. On
' each timer tick the handler compares the live DataFrmSimulator and DebugFrmSimulator values with
' their _old copies while holding the lock, and copies any changed value into the copy. It then
' updates the controls from the copy outside the lock. Holding the lock only for compare-and-copy
' keeps control updates from blocking the writer. Because the _old copies record what is already
' on screen, unchanged values cause no repaint. Each structure below lists its fields with a
' device number first and a checksum last.
Imports System.IO.Ports
Imports VirtualSerialPort
Imports System

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "-------------------------------计时处理函数-------------------------"
    ''' <summary>
    ''' Runs on the UI thread at each timer interval, so it may set control properties directly. It
    ''' first handles the DeviceNo/FaultIn/WarnIn message, then walks the 32 debug slots, refreshing
    ''' only the controls whose source value differs from the stored copy.
    ''' </summary>
    Private Sub tim4ReceivedData_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim4ReceivedData.Tick
        ' Serves both as the array index into Debug and DebugSng and as the selector of which
        ' label to update, so its range 0 to 31 must match the label count and the array length.
        Dim old_index As Integer
        ' Reused as a one-shot flag: it is set inside a locked compare, consumed by the following
        ' display block, and cleared there so a change in one slot does not trigger an update of
        ' the next.
        Dim DataIsChanged As Boolean
    '-------------------控制器报文----------------------------------------
        DataIsChanged = False

        ' The compare and the copy happen under the same lock the writer uses, so FaultIn and
        ' WarnIn are taken from one consistent state rather than half of an update.
        SyncLock SyncLockReceved
            ' A new device number forces a refresh even when its fault and warning words equal the
            ' previous device's. Both words are copied here because later branches are skipped
            ' once this one matches.
            If DataFrmSimulator.DeviceNo <> DataFrmSimulator_old.DeviceNo Then
                DataIsChanged = True
                DataFrmSimulator_old.DeviceNo = DataFrmSimulator.DeviceNo
                DataFrmSimulator_old.FaultIn = DataFrmSimulator.FaultIn
                DataFrmSimulator_old.WarnIn = DataFrmSimulator.WarnIn

            ElseIf (DataFrmSimulator.FaultIn <> DataFrmSimulator_old.FaultIn) Then
                ' Reached only when DeviceNo is unchanged. Both words are still copied together so
                ' the snapshot never mixes a new fault word with a stale warning word.
                DataIsChanged = True
                DataFrmSimulator_old.FaultIn = DataFrmSimulator.FaultIn
                DataFrmSimulator_old.WarnIn = DataFrmSimulator.WarnIn

            ElseIf (DataFrmSimulator.WarnIn <> DataFrmSimulator_old.WarnIn) Then
                DataIsChanged = True
                DataFrmSimulator_old.FaultIn = DataFrmSimulator.FaultIn
                DataFrmSimulator_old.WarnIn = DataFrmSimulator.WarnIn
            End If
        End SyncLock

        ' Runs outside the lock and reads only the snapshot, so the writer can change the live
        ' structure meanwhile without affecting what is drawn on this tick.
        If DataIsChanged = True Then
            DataIsChanged = False
            ' Each checkbox shows one bit, with chkFLTn tied to bit n-1. For example, FaultIn =
            ' &H5 checks chkFLT1 and chkFLT3 and clears the other 30. IIf treats any nonzero
            ' masked result as True.
            chkFLT1.Checked = IIf(DataFrmSimulator_old.FaultIn And &H1, True, False)
            chkFLT2.Checked = IIf(DataFrmSimulator_old.FaultIn And &H2, True, False)
            chkFLT3.Checked = IIf(DataFrmSimulator_old.FaultIn And &H4, True, False)
            chkFLT4.Checked = IIf(DataFrmSimulator_old.FaultIn And &H8, True, False)
            chkFLT5.Checked = IIf(DataFrmSimulator_old.FaultIn And &H10, True, False)
            chkFLT6.Checked = IIf(DataFrmSimulator_old.FaultIn And &H20, True, False)
            chkFLT7.Checked = IIf(DataFrmSimulator_old.FaultIn And &H40, True, False)
            chkFLT8.Checked = IIf(DataFrmSimulator_old.FaultIn And &H80, True, False)
            chkFLT9.Checked = IIf(DataFrmSimulator_old.FaultIn And &H100, True, False)
            chkFLT10.Checked = IIf(DataFrmSimulator_old.FaultIn And &H200, True, False)
            chkFLT11.Checked = IIf(DataFrmSimulator_old.FaultIn And &H400, True, False)
            chkFLT12.Checked = IIf(DataFrmSimulator_old.FaultIn And &H800, True, False)
            chkFLT13.Checked = IIf(DataFrmSimulator_old.FaultIn And &H1000, True, False)
            chkFLT14.Checked = IIf(DataFrmSimulator_old.FaultIn And &H2000, True, False)
            chkFLT15.Checked = IIf(DataFrmSimulator_old.FaultIn And &H4000, True, False)
            chkFLT16.Checked = IIf(DataFrmSimulator_old.FaultIn And &H8000, True, False)
            chkFLT17.Checked = IIf(DataFrmSimulator_old.FaultIn And &H10000, True, False)
            chkFLT18.Checked = IIf(DataFrmSimulator_old.FaultIn And &H20000, True, False)
            chkFLT19.Checked = IIf(DataFrmSimulator_old.FaultIn And &H40000, True, False)
            chkFLT20.Checked = IIf(DataFrmSimulator_old.FaultIn And &H80000, True, False)
            chkFLT21.Checked = IIf(DataFrmSimulator_old.FaultIn And &H100000, True, False)
            chkFLT22.Checked = IIf(DataFrmSimulator_old.FaultIn And &H200000, True, False)
            chkFLT23.Checked = IIf(DataFrmSimulator_old.FaultIn And &H400000, True, False)
            chkFLT24.Checked = IIf(DataFrmSimulator_old.FaultIn And &H800000, True, False)
            chkFLT25.Checked = IIf(DataFrmSimulator_old.FaultIn And &H1000000, True, False)
            chkFLT26.Checked = IIf(DataFrmSimulator_old.FaultIn And &H2000000, True, False)
            chkFLT27.Checked = IIf(DataFrmSimulator_old.FaultIn And &H4000000, True, False)
            chkFLT28.Checked = IIf(DataFrmSimulator_old.FaultIn And &H8000000, True, False)
            chkFLT29.Checked = IIf(DataFrmSimulator_old.FaultIn And &H10000000, True, False)
            chkFLT30.Checked = IIf(DataFrmSimulator_old.FaultIn And &H20000000, True, False)
            chkFLT31.Checked = IIf(DataFrmSimulator_old.FaultIn And &H40000000, True, False)
            ' The UI suffix makes the bit-31 mask an unsigned literal, matching the UInteger field
            ' instead of a negative Integer constant.
            chkFLT32.Checked = IIf(DataFrmSimulator_old.FaultIn And &H80000000UI, True, False)

            ' Warning checkboxes follow the same layout: chkWrnn shows bit n-1 of WarnIn. For
            ' example, WarnIn = &H80000001 checks chkWrn1 and chkWrn32 only.
            chkWrn1.Checked = IIf(DataFrmSimulator_old.WarnIn And &H1, True, False)
            chkWrn2.Checked = IIf(DataFrmSimulator_old.WarnIn And &H2, True, False)
            chkWrn3.Checked = IIf(DataFrmSimulator_old.WarnIn And &H4, True, False)
            chkWrn4.Checked = IIf(DataFrmSimulator_old.WarnIn And &H8, True, False)
            chkWrn5.Checked = IIf(DataFrmSimulator_old.WarnIn And &H10, True, False)
            chkWrn6.Checked = IIf(DataFrmSimulator_old.WarnIn And &H20, True, False)
            chkWrn7.Checked = IIf(DataFrmSimulator_old.WarnIn And &H40, True, False)
            chkWrn8.Checked = IIf(DataFrmSimulator_old.WarnIn And &H80, True, False)
            chkWrn9.Checked = IIf(DataFrmSimulator_old.WarnIn And &H100, True, False)
            chkWrn10.Checked = IIf(DataFrmSimulator_old.WarnIn And &H200, True, False)
            chkWrn11.Checked = IIf(DataFrmSimulator_old.WarnIn And &H400, True, False)
            chkWrn12.Checked = IIf(DataFrmSimulator_old.WarnIn And &H800, True, False)
            chkWrn13.Checked = IIf(DataFrmSimulator_old.WarnIn And &H1000, True, False)
            chkWrn14.Checked = IIf(DataFrmSimulator_old.WarnIn And &H2000, True, False)
            chkWrn15.Checked = IIf(DataFrmSimulator_old.WarnIn And &H4000, True, False)
            chkWrn16.Checked = IIf(DataFrmSimulator_old.WarnIn And &H8000, True, False)
            chkWrn17.Checked = IIf(DataFrmSimulator_old.WarnIn And &H10000, True, False)
            chkWrn18.Checked = IIf(DataFrmSimulator_old.WarnIn And &H20000, True, False)
            chkWrn19.Checked = IIf(DataFrmSimulator_old.WarnIn And &H40000, True, False)
            chkWrn20.Checked = IIf(DataFrmSimulator_old.WarnIn And &H80000, True, False)
            chkWrn21.Checked = IIf(DataFrmSimulator_old.WarnIn And &H100000, True, False)
            chkWrn22.Checked = IIf(DataFrmSimulator_old.WarnIn And &H200000, True, False)
            chkWrn23.Checked = IIf(DataFrmSimulator_old.WarnIn And &H400000, True, False)
            chkWrn24.Checked = IIf(DataFrmSimulator_old.WarnIn And &H800000, True, False)
            chkWrn25.Checked = IIf(DataFrmSimulator_old.WarnIn And &H1000000, True, False)
            chkWrn26.Checked = IIf(DataFrmSimulator_old.WarnIn And &H2000000, True, False)
            chkWrn27.Checked = IIf(DataFrmSimulator_old.WarnIn And &H4000000, True, False)
            chkWrn28.Checked = IIf(DataFrmSimulator_old.WarnIn And &H8000000, True, False)
            chkWrn29.Checked = IIf(DataFrmSimulator_old.WarnIn And &H10000000, True, False)
            chkWrn30.Checked = IIf(DataFrmSimulator_old.WarnIn And &H20000000, True, False)
            chkWrn31.Checked = IIf(DataFrmSimulator_old.WarnIn And &H40000000, True, False)
            chkWrn32.Checked = IIf(DataFrmSimulator_old.WarnIn And &H80000000UI, True, False)
        End If

        ' DataIsChanged is False on entry here, either because the first block cleared it or
        ' because it was never set. A fault or warning change therefore cannot spill into slot 0.
        For old_index = 0 To 31
            ' The lock is taken and released for each compare. A writer can therefore run between
            ' slots, so one tick may show some slots from an older update and some from a newer
            ' one. The next tick catches up.
            SyncLock SyncLockReceved
                ' The loop expects Debug and DebugSng in both the live and the _old instance to be
                ' allocated with at least 32 elements. Otherwise, indexing here raises an
                ' exception on the first tick.
                If (DebugFrmSimulator.Debug(old_index) <> DebugFrmSimulator_old.Debug(old_index)) Then

                    DataIsChanged = True
                    DebugFrmSimulator_old.Debug(old_index) = DebugFrmSimulator.Debug(old_index)
                End If
            End SyncLock

            If DataIsChanged = True Then
                DataIsChanged = False

                ' Maps the slot index to its label one to one. Adding a slot means adding a label,
                ' a Case here and widening the loop bound together.
                Select Case old_index
                    Case 0
                        ' The UShort widens to Integer and prints as lowercase hexadecimal without
                        ' leading zeros, so 4660 shows as "1234" and 255 as "ff".
                        lblDbg0.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 1
                        lblDbg1.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 2
                        lblDbg2.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 3
                        lblDbg3.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 4
                        lblDbg4.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 5
                        lblDbg5.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 6
                        lblDbg6.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 7
                        lblDbg7.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 8
                        lblDbg8.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 9
                        lblDbg9.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 10
                        lblDbg10.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 11
                        lblDbg11.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 12
                        lblDbg12.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 13
                        lblDbg13.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 14
                        lblDbg14.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 15
                        lblDbg15.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 16
                        lblDbg16.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 17
                        lblDbg17.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 18
                        lblDbg18.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 19
                        lblDbg19.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 20
                        lblDbg20.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 21
                        lblDbg21.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 22
                        lblDbg22.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 23
                        lblDbg23.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 24
                        lblDbg24.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 25
                        lblDbg25.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 26
                        lblDbg26.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 27
                        lblDbg27.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 28
                        lblDbg28.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 29
                        lblDbg29.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 30
                        lblDbg30.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                    Case 31
                        lblDbg31.Text = Convert.ToString(DebugFrmSimulator_old.Debug(old_index), 16)
                End Select
            End If


            ' The float value of the same slot is checked in a separate locked section after the
            ' integer label was updated. DataIsChanged is False here whichever path the integer
            ' check took.
            SyncLock SyncLockReceved
                If (DebugFrmSimulator.DebugSng(old_index) <> DebugFrmSimulator_old.DebugSng(old_index)) Then
                    DataIsChanged = True
                    DebugFrmSimulator_old.DebugSng(old_index) = DebugFrmSimulator.DebugSng(old_index)
                End If
            End SyncLock

            If DataIsChanged = True Then
                DataIsChanged = False
                ' Same slot-to-label mapping as above, this time onto the lblDbgSng labels.
                Select Case old_index
                    Case 0
                        ' F2 rounds to two decimal places using the current culture, so 3.14159
                        ' shows as "3.14" and 2.5 as "2.50".
                        lblDbgSng0.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 1
                        lblDbgSng1.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 2
                        lblDbgSng2.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 3
                        lblDbgSng3.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 4
                        lblDbgSng4.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 5
                        lblDbgSng5.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 6
                        lblDbgSng6.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 7
                        lblDbgSng7.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 8
                        lblDbgSng8.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 9
                        lblDbgSng9.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 10
                        lblDbgSng10.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 11
                        lblDbgSng11.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 12
                        lblDbgSng12.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 13
                        lblDbgSng13.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 14
                        lblDbgSng14.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 15
                        lblDbgSng15.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 16
                        lblDbgSng16.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 17
                        lblDbgSng17.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 18
                        lblDbgSng18.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 19
                        lblDbgSng19.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 20
                        lblDbgSng20.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 21
                        lblDbgSng21.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 22
                        lblDbgSng22.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 23
                        lblDbgSng23.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 24
                        lblDbgSng24.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 25
                        lblDbgSng25.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 26
                        lblDbgSng26.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 27
                        lblDbgSng27.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 28
                        lblDbgSng28.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 29
                        lblDbgSng29.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 30
                        lblDbgSng30.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                    Case 31
                        lblDbgSng31.Text = DebugFrmSimulator_old.DebugSng(old_index).ToString("F2")
                End Select
            End If
        Next 

    End Sub
#End Region

    ''' <summary>
    ''' Holds one incoming fault and warning message. FaultIn and WarnIn are 32-bit masks whose bits
    ''' the timer handler maps one-to-one onto the chkFLT and chkWrn checkboxes.
    ''' </summary>
    Public Structure InDataInforStru
        Public DeviceNo As Byte
        Public FaultIn As UInteger
        Public WarnIn As UInteger
        Public checksum As UShort
    End Structure

    ''' <summary>
    ''' Holds one incoming debug message of 32 integer values and 32 floating-point values, which
    ''' the timer handler displays per slot in the lblDbg and lblDbgSng labels.
    ''' </summary>
    Public Structure InDebugInforStru
        Public DeviceNo As Byte
        ''' <summary>
        ''' VBFixedArray(31) declares an upper bound of 31, giving 32 elements to match slots 0 to
        ''' 31. The attribute does not allocate the array, so each instance needs its arrays created
        ''' before the timer reads them.
        ''' </summary>
        <VBFixedArray(31)> Public Debug() As UShort
        <VBFixedArray(31)> Public DebugSng() As Single
        Public checksum As UShort
    End Structure

    ''' <summary>
    ''' Outgoing message carrying a single floating-point value, with WhichType and AnalogNo bytes
    ''' ahead of it and the checksum last.
    ''' </summary>
    Public Structure OutAnalogInforStru
        Public DeviceNo As Byte
        Public WhichType As Byte
        Public AnalogNo As Byte
        Public Analog As Single
        Public checksum As UShort
    End Structure

    ''' <summary>
    ''' Outgoing message carrying a 16-bit command word between the device number and the checksum.
    ''' </summary>
    Public Structure OutCMDStru
        Public DeviceNo As Byte
        Public Command As UShort
        Public checksum As UShort
    End Structure

    ''' <summary>
    ''' Outgoing message with a 16-bit Din word after the WhichType byte.
    ''' </summary>
    Public Structure OutDinInforStru
        Public DeviceNo As Byte
        Public WhichType As Byte
        Public Din As UShort
        Public checksum As UShort
    End Structure

    ''' <summary>
    ''' Outgoing message with a 32-bit FaultIn mask, the same width as the incoming FaultIn.
    ''' </summary>
    Public Structure OutFaultInforStru
        Public DeviceNo As Byte
        Public WhichType As Byte
        Public FaultIn As UInteger
        Public checksum As UShort
    End Structure

    ''' <summary>
    ''' Outgoing message with a 32-bit WarnIn mask, the same width as the incoming WarnIn that the
    ''' handler displays bit by bit.
    ''' </summary>
    Public Structure OutWarnInforStru
        Public DeviceNo As Byte
        Public WhichType As Byte
        Public WarnIn As UInteger
        Public checksum As UShort
    End Structure

End Class
