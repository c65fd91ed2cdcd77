' Builds and sends 8-byte status frames to a simulator over the virtual serial port: one for fault
' states and one for warning states. Each routine packs 32 check boxes into a 32-bit mask and
' stores it in a shared form-level record (FaultToSimulator or WarnToSimulator). It then turns
' that record into a frame laid out as device number, type code, the mask low byte first, and a
' 16-bit additive checksum. The frame is written only when VrSerialPort1 is already open;
' otherwise the user gets a message box.
Imports System.IO.Ports

Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Genral Function"

    ''' <summary>
    ''' Sends the fault frame (type code 2) for DeviceNo. The FaultToSimulator record is overwritten
    ''' before the frame is built, so it keeps the last values sent.
    ''' </summary>
    Private Sub TransmitSimulaterFaultValue(ByVal DeviceNo As Byte)
        FaultToSimulator.DeviceNo = DeviceNo
        FaultToSimulator.WhichType = 2
        ' Check box N sets bit N-1. Adding the values works like OR because each box adds a
        ' distinct power of two once. For example, FLT1 and FLT10 checked gives 1 + &H200 = &H201.
        FaultToSimulator.FaultIn = IIf(chkFLT1.Checked, 1, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT2.Checked, &H2, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT3.Checked, &H4, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT4.Checked, &H8, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT5.Checked, &H10, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT6.Checked, &H20, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT7.Checked, &H40, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT8.Checked, &H80, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT9.Checked, &H100, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT10.Checked, &H200, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT11.Checked, &H400, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT12.Checked, &H800, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT13.Checked, &H1000, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT14.Checked, &H2000, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT15.Checked, &H4000, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT16.Checked, &H8000, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT17.Checked, &H10000, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT18.Checked, &H20000, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT19.Checked, &H40000, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT20.Checked, &H80000, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT21.Checked, &H100000, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT22.Checked, &H200000, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT23.Checked, &H400000, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT24.Checked, &H800000, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT25.Checked, &H1000000, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT26.Checked, &H2000000, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT27.Checked, &H4000000, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT28.Checked, &H8000000, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT29.Checked, &H10000000, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT30.Checked, &H20000000, 0)
        FaultToSimulator.FaultIn += IIf(chkFLT31.Checked, &H40000000, 0)
        ' Bit 31 uses an unsigned literal because &H80000000 without the UI suffix is a negative
        ' Integer in VB.
        FaultToSimulator.FaultIn += IIf(chkFLT32.Checked, &H80000000UI, 0)

        ' Frame layout is: [0] device, [1] type, [2..5] mask low byte first, [6..7] checksum low
        ' byte first.
        Dim Out_Framebtyes(7) As Byte
        Dim CheckValue As UInteger

        Out_Framebtyes(0) = FaultToSimulator.DeviceNo
        ' The checksum is the plain sum of bytes 0 through 5. Six bytes total at most 6 × 255 =
        ' 1530, so the sum fits in 16 bits and byte 7 never exceeds 5.
        CheckValue = Out_Framebtyes(0)

        Out_Framebtyes(1) = FaultToSimulator.WhichType
        CheckValue += Out_Framebtyes(1)

        ' Each shift-and-mask picks one byte of the mask. For &H201, the bytes are 01, 02, 00, 00.
        Out_Framebtyes(2) = CByte(FaultToSimulator.FaultIn And &HFFUL)
        CheckValue += Out_Framebtyes(2)
        Out_Framebtyes(3) = CByte((FaultToSimulator.FaultIn >> 8) And &HFFUL)
        CheckValue += Out_Framebtyes(3)
        Out_Framebtyes(4) = CByte((FaultToSimulator.FaultIn >> 16) And &HFFUL)
        CheckValue += Out_Framebtyes(4)
        Out_Framebtyes(5) = CByte((FaultToSimulator.FaultIn >> 24) And &HFFUL)
        CheckValue += Out_Framebtyes(5)

        ' Worked example: DeviceNo 5 with mask &H201 gives 5 + 2 + 1 + 2 = 10. The frame ends 0A
        ' 00, making it 05 02 01 02 00 00 0A 00.
        Out_Framebtyes(6) = CByte(CheckValue And &HFFUL)
        Out_Framebtyes(7) = CByte((CheckValue >> 8) And &HFFUL)

        ' The port is not opened here. If it is closed, nothing is sent and the frame is
        ' discarded.
        If Me.VrSerialPort1.IsOpen Then
            Try
                Me.VrSerialPort1.Write(Out_Framebtyes, 0, 8)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            MsgBox("Please open virtual Serial Port firstly")
        End If
    End Sub

    ''' <summary>
    ''' Sends the warning frame (type code 3) for DeviceNo. It mirrors the fault routine byte for
    ''' byte, but stores into WarnToSimulator and reads the chkWrn boxes.
    ''' </summary>
    Private Sub TransmitSimulaterWarningValue(ByVal DeviceNo As Byte)
        WarnToSimulator.DeviceNo = DeviceNo
        WarnToSimulator.WhichType = 3
        ' chkWrn N maps to bit N-1 of WarnIn, as in the fault mask.
        WarnToSimulator.WarnIn = IIf(chkWrn1.Checked, 1, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn2.Checked, &H2, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn3.Checked, &H4, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn4.Checked, &H8, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn5.Checked, &H10, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn6.Checked, &H20, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn7.Checked, &H40, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn8.Checked, &H80, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn9.Checked, &H100, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn10.Checked, &H200, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn11.Checked, &H400, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn12.Checked, &H800, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn13.Checked, &H1000, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn14.Checked, &H2000, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn15.Checked, &H4000, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn16.Checked, &H8000, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn17.Checked, &H10000, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn18.Checked, &H20000, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn19.Checked, &H40000, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn20.Checked, &H80000, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn21.Checked, &H100000, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn22.Checked, &H200000, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn23.Checked, &H400000, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn24.Checked, &H800000, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn25.Checked, &H1000000, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn26.Checked, &H2000000, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn27.Checked, &H4000000, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn28.Checked, &H8000000, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn29.Checked, &H10000000, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn30.Checked, &H20000000, 0)
        WarnToSimulator.WarnIn += IIf(chkWrn31.Checked, &H40000000, 0)
        ' The unsigned literal keeps bit 31 positive, the same as in the fault routine.
        WarnToSimulator.WarnIn += IIf(chkWrn32.Checked, &H80000000UI, 0)

        Dim Out_Framebtyes(7) As Byte
        Dim CheckValue As UInteger

        Out_Framebtyes(0) = WarnToSimulator.DeviceNo
        CheckValue = Out_Framebtyes(0)

        Out_Framebtyes(1) = WarnToSimulator.WhichType
        CheckValue += Out_Framebtyes(1)

        ' WarnIn is split low byte first into bytes 2 to 5, matching the fault frame layout.
        Out_Framebtyes(2) = CByte(WarnToSimulator.WarnIn And &HFFUL)
        CheckValue += Out_Framebtyes(2)
        Out_Framebtyes(3) = CByte((WarnToSimulator.WarnIn >> 8) And &HFFUL)
        CheckValue += Out_Framebtyes(3)
        Out_Framebtyes(4) = CByte((WarnToSimulator.WarnIn >> 16) And &HFFUL)
        CheckValue += Out_Framebtyes(4)
        Out_Framebtyes(5) = CByte((WarnToSimulator.WarnIn >> 24) And &HFFUL)
        CheckValue += Out_Framebtyes(5)

        ' The checksum covers bytes 0 to 5, including type code 3. A warning frame with the same
        ' mask and device therefore has a checksum one higher than the matching fault frame.
        Out_Framebtyes(6) = CByte(CheckValue And &HFFUL)
        Out_Framebtyes(7) = CByte((CheckValue >> 8) And &HFFUL)

        ' Same open-port check and error handling as the fault routine. A closed port means no
        ' send and only a prompt.
        If Me.VrSerialPort1.IsOpen Then
            Try
                Me.VrSerialPort1.Write(Out_Framebtyes, 0, 8)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            MsgBox("Please open virtual Serial Port firstly")
        End If
    End Sub

#End Region

End Class
