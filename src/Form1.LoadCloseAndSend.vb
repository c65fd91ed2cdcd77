' Part of the main form that opens the virtual serial port and launches a simulator process when
' the form loads, and closes and kills them again when it closes. The button handlers and the two
' Transmit helpers each fill a shared frame structure, pack it into a byte array ending in a
' 16-bit little-endian additive checksum, and write it to VrSerialPort1. Load must succeed in
' opening the port first: the start and stop handlers write without checking, while both helpers
' check IsOpen and otherwise show a message.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each cleanup step has its own Try, so a failure closing the port still lets the simulator
    ''' process be killed.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            VrSerialPort1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            MySimulatorInstance.Kill()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.cmbWhichDevice.SelectedIndex = 0
        Me.VrSerialPort1.PortName = "VCOM2"
        Try
            VrSerialPort1.Open()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Application.Exit returns to this handler, so Exit Sub is what stops the simulator
            ' from being started when the port failed to open.
            Application.Exit()
            Exit Sub
        End Try

        '*****the simulator can only work on "VCOM2"

        ' The simulator folder is a setting: CANSIMULATOR_DIR names it, else this default. A missing
        ' folder or simulator is shown, and the form still opens.
        Try
            System.Environment.CurrentDirectory = If(System.Environment.GetEnvironmentVariable("CANSIMULATOR_DIR"), "D:\Project\CANBus_Simulator\pc_software\PC_CAN_Simulator\PC_CAN_Simulator\bin\Debug")
            ' The executable is named without a folder, so it is found through the current
            ' directory set just above. Its arguments are the port name followed by two folder
            ' paths, each quoted so it stays one argument even if it contains spaces.
            MySimulatorInstance.StartInfo = New System.Diagnostics.ProcessStartInfo("CANSimulator.exe", "VCOM2 """ & "C:\Users\TestUser\Desktop\test_can\test2" & """ """ & "C:\Users\TestUser\Desktop\test_can\test7" & """ ")
            MySimulatorInstance.Start()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' The current and previous copies both start at zero, so they compare equal before any
        ' data arrives.
        DataFrmSimulator.DeviceNo = 0
        DataFrmSimulator.FaultIn = 0
        DataFrmSimulator.WarnIn = 0
        DataFrmSimulator_old.DeviceNo = 0
        DataFrmSimulator_old.FaultIn = 0
        DataFrmSimulator_old.WarnIn = 0

    End Sub

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        ' The five-byte frame is the device, the command as two little-endian bytes, and the
        ' checksum as two little-endian bytes. Here 255 + 240 = 495 gives the bytes 255, 240, 0,
        ' 239, 1.
        Dim PakageToTransmit(4) As Byte

        CMDToSimulator.DeviceNo = 255
        CMDToSimulator.Command = 240
        CMDToSimulator.checksum = CMDToSimulator.DeviceNo + CMDToSimulator.Command

        PakageToTransmit(0) = CMDToSimulator.DeviceNo
        PakageToTransmit(1) = CMDToSimulator.Command And 255
        ' Shift binds tighter than And, so this is the command's high byte.
        PakageToTransmit(2) = CMDToSimulator.Command >> 8 And 255
        PakageToTransmit(3) = CMDToSimulator.checksum And 255
        PakageToTransmit(4) = CMDToSimulator.checksum >> 8 And 255

        Try
            VrSerialPort1.Write(PakageToTransmit, 0, 5)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same layout as the start frame. Command 15 gives a checksum of 270, so the bytes are 255,
    ''' 15, 0, 14, 1.
    ''' </summary>
    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        Dim PakageToTransmit(4) As Byte

        CMDToSimulator.DeviceNo = 255
        CMDToSimulator.Command = 15
        CMDToSimulator.checksum = CMDToSimulator.DeviceNo + CMDToSimulator.Command

        PakageToTransmit(0) = CMDToSimulator.DeviceNo
        PakageToTransmit(1) = CMDToSimulator.Command And 255
        PakageToTransmit(2) = CMDToSimulator.Command >> 8 And 255
        PakageToTransmit(3) = CMDToSimulator.checksum And 255
        PakageToTransmit(4) = CMDToSimulator.checksum >> 8 And 255

        Try
            VrSerialPort1.Write(PakageToTransmit, 0, 5)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Builds a nine-byte frame: the device, type 0, the analog number, the four bytes of the
    ''' Single, and a checksum over the first seven bytes. For example, device 1, number 2 and value
    ''' 1.0 give 1, 0, 2, 0, 0, 128, 63, and the sum 194 is sent as 194, 0.
    ''' </summary>
    Private Sub TransmitSimulaterAnalogValue(ByVal DeviceNo As Byte, ByVal AnalogNumber As Byte, ByVal AnalogValue As Single)
        Dim PackageOfFloatToTransmit(8) As Byte
        Dim FloatBuffer(3) As Byte
        Dim checksumAnalog As UInt32

        AnalogToSimulator.DeviceNo = DeviceNo
        AnalogToSimulator.WhichType = 0
        AnalogToSimulator.AnalogNo = AnalogNumber
        AnalogToSimulator.Analog = AnalogValue


        PackageOfFloatToTransmit(0) = AnalogToSimulator.DeviceNo
        checksumAnalog = PackageOfFloatToTransmit(0)
        PackageOfFloatToTransmit(1) = AnalogToSimulator.WhichType
        checksumAnalog = checksumAnalog + PackageOfFloatToTransmit(1)

        PackageOfFloatToTransmit(2) = AnalogToSimulator.AnalogNo
        checksumAnalog = checksumAnalog + PackageOfFloatToTransmit(2)

        ' BitConverter uses the machine's byte order, which is little-endian on usual Windows
        ' hardware.
        FloatBuffer = BitConverter.GetBytes(AnalogToSimulator.Analog)
        PackageOfFloatToTransmit(3) = FloatBuffer(0)
        PackageOfFloatToTransmit(4) = FloatBuffer(1)
        PackageOfFloatToTransmit(5) = FloatBuffer(2)
        PackageOfFloatToTransmit(6) = FloatBuffer(3)
        checksumAnalog = checksumAnalog + PackageOfFloatToTransmit(3)
        checksumAnalog = checksumAnalog + PackageOfFloatToTransmit(4)
        checksumAnalog = checksumAnalog + PackageOfFloatToTransmit(5)
        checksumAnalog = checksumAnalog + PackageOfFloatToTransmit(6)

        ' Seven bytes sum to at most 1785, so two checksum bytes hold the whole sum.
        PackageOfFloatToTransmit(7) = checksumAnalog And 255
        PackageOfFloatToTransmit(8) = checksumAnalog >> 8 And 255

        If VrSerialPort1.IsOpen Then
            Try
                VrSerialPort1.Write(PackageOfFloatToTransmit, 0, 9)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            MsgBox("Please open virtual Serial Port firstly")
        End If

    End Sub

    ''' <summary>
    ''' Builds a six-byte frame: the device, type 1, the ten checkboxes as a little-endian bit mask,
    ''' and the checksum.
    ''' </summary>
    Private Sub TransmitSimulaterDinValue(ByVal DeviceNo As Byte)
        Dim PackageOfDinToTransmit(5) As Byte
        Dim checksumDin As UInt32

        DinToSimulator.DeviceNo = DeviceNo
        DinToSimulator.WhichType = 1
        ' Checkbox n sets bit n-1, so the mask ranges from 0 to 1023. Checking boxes 1 and 9 gives
        ' 257.
        DinToSimulator.Din = IIf(chkDin1.Checked, 1, 0)
        DinToSimulator.Din += IIf(chkDin2.Checked, 2, 0)
        DinToSimulator.Din += IIf(chkDin3.Checked, 4, 0)
        DinToSimulator.Din += IIf(chkDin4.Checked, 8, 0)
        DinToSimulator.Din += IIf(chkDin5.Checked, 16, 0)
        DinToSimulator.Din += IIf(chkDin6.Checked, 32, 0)
        DinToSimulator.Din += IIf(chkDin7.Checked, 64, 0)
        DinToSimulator.Din += IIf(chkDin8.Checked, 128, 0)
        DinToSimulator.Din += IIf(chkDin9.Checked, 256, 0)
        DinToSimulator.Din += IIf(chkDin10.Checked, 512, 0)

        PackageOfDinToTransmit(0) = DinToSimulator.DeviceNo
        checksumDin = PackageOfDinToTransmit(0)

        PackageOfDinToTransmit(1) = DinToSimulator.WhichType
        checksumDin = checksumDin + PackageOfDinToTransmit(1)
        ' With 257 the mask bytes are 1 and 1. For device 3 the checksum is 3 + 1 + 1 + 1 = 6,
        ' sent as 6, 0.
        PackageOfDinToTransmit(2) = DinToSimulator.Din And 255
        checksumDin = checksumDin + PackageOfDinToTransmit(2)
        PackageOfDinToTransmit(3) = DinToSimulator.Din >> 8 And 255
        checksumDin = checksumDin + PackageOfDinToTransmit(3)

        PackageOfDinToTransmit(4) = checksumDin And 255
        PackageOfDinToTransmit(5) = checksumDin >> 8 And 255

        If VrSerialPort1.IsOpen Then
            Try
                VrSerialPort1.Write(PackageOfDinToTransmit, 0, 6)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            MsgBox("Please open virtual Serial Port firstly")
        End If

    End Sub

End Class
