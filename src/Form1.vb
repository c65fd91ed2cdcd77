' Declares the form's state: a device selector combo box, analog text boxes with their labels,
' debug labels, a virtual serial port, a receive timer, and fields for data sent to and received
' from the simulator. The WithEvents controls are fields that event handlers can attach to through
' Handles clauses. The outgoing data is split into five fields, one per kind of information, while
' incoming data and debug values each keep a current copy and an "_old" copy. A string field
' serves as the lock object for code that uses SyncLock, and a Process field holds the simulator
' instance. Option Strict On forbids implicit narrowing conversions and late binding, and Option
' Explicit On requires every variable to be declared.
Option Strict On
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for the form's non-visual components, kept apart from the Controls collection.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Combo box whose selection picks the target device.
    ''' </summary>
    Friend WithEvents cmbWhichDevice As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The txtAn text boxes carry numeric suffixes and are declared out of numeric order. When code
    ''' looks one up by number, it must use the same suffix as the matching field name.
    ''' </summary>
    Friend WithEvents txtAn1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared WithEvents, so the form can handle this port's events directly by naming it in a
    ''' Handles clause.
    ''' </summary>
    Friend WithEvents VrSerialPort1 As VirtualSerialPort.VRSerialPort
    Friend WithEvents txtAn28 As System.Windows.Forms.TextBox
    Friend WithEvents txtAn21 As System.Windows.Forms.TextBox
    Friend WithEvents txtAn14 As System.Windows.Forms.TextBox
    Friend WithEvents txtAn7 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtAn27 As System.Windows.Forms.TextBox
    Friend WithEvents txtAn20 As System.Windows.Forms.TextBox
    Friend WithEvents txtAn13 As System.Windows.Forms.TextBox
    Friend WithEvents txtAn6 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtAn26 As System.Windows.Forms.TextBox
    Friend WithEvents txtAn19 As System.Windows.Forms.TextBox
    Friend WithEvents txtAn12 As System.Windows.Forms.TextBox
    Friend WithEvents txtAn5 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtAn32 As System.Windows.Forms.TextBox
    Friend WithEvents txtAn25 As System.Windows.Forms.TextBox
    Friend WithEvents txtAn18 As System.Windows.Forms.TextBox
    Friend WithEvents txtAn11 As System.Windows.Forms.TextBox
    Friend WithEvents txtAn4 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAn31 As System.Windows.Forms.TextBox
    Friend WithEvents txtAn24 As System.Windows.Forms.TextBox
    Friend WithEvents txtAn17 As System.Windows.Forms.TextBox
    Friend WithEvents txtAn10 As System.Windows.Forms.TextBox
    Friend WithEvents txtAn3 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtAn30 As System.Windows.Forms.TextBox
    Friend WithEvents txtAn23 As System.Windows.Forms.TextBox
    Friend WithEvents txtAn16 As System.Windows.Forms.TextBox
    Friend WithEvents txtAn9 As System.Windows.Forms.TextBox
    Friend WithEvents txtAn2 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtAn29 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtAn22 As System.Windows.Forms.TextBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    ''' <summary>
    ''' The suffixes 0, 5, 10, 15, 20, 25 and 30 on these labels all fall within the 0 to 31 bounds
    ''' of the DebugSng arrays declared below.
    ''' </summary>
    Friend WithEvents lblDbgSng30 As System.Windows.Forms.Label
    Friend WithEvents lblDbgSng25 As System.Windows.Forms.Label
    Friend WithEvents lblDbgSng20 As System.Windows.Forms.Label
    Friend WithEvents lblDbgSng15 As System.Windows.Forms.Label
    Friend WithEvents lblDbgSng10 As System.Windows.Forms.Label
    Friend WithEvents lblDbgSng5 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents lblDbgSng0 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets a Tick handler on the form bind to this timer by name.
    ''' </summary>
    Friend WithEvents tim4ReceivedData As System.Windows.Forms.Timer

    ''' <summary>
    ''' Class-level Dim makes each of these fields Private to Form1. Each of the five holds one kind
    ''' of outgoing information, named by its type: analog, digital input, fault, warning and
    ''' command.
    ''' </summary>
    Dim AnalogToSimulator As OutAnalogInforStru
    Dim DinToSimulator As OutDinInforStru
    Dim FaultToSimulator As OutFaultInforStru
    Dim WarnToSimulator As OutWarnInforStru
    Dim CMDToSimulator As OutCMDStru

    ''' <summary>
    ''' Holds the latest incoming data from the simulator.
    ''' </summary>
    Dim DataFrmSimulator As InDataInforStru
    ''' <summary>
    ''' A second field of the same type, so the current and the previous incoming data can be held
    ''' at the same time.
    ''' </summary>
    Dim DataFrmSimulator_old As InDataInforStru
    ''' <summary>
    ''' The timer ticks from the form's creation, also while Load shows a message, so both debug
    ''' copies get their 32-entry arrays here, before the first tick.
    ''' </summary>
    Dim DebugFrmSimulator As New InDebugInforStru With {.Debug = New UShort(31) {}, .DebugSng = New Single(31) {}}
    ''' <summary>
    ''' Both arrays are sized to match the current debug copy above. Any index that is valid in one
    ''' copy is therefore also valid in the other.
    ''' </summary>
    Dim DebugFrmSimulator_old As New InDebugInforStru With {.Debug = New UShort(31) {}, .DebugSng = New Single(31) {}}

    ''' <summary>
    ''' SyncLock accepts only a reference that is not Nothing, so this String field is given one
    ''' here.
    ''' </summary>
    Dim SyncLockReceved As String = "SyncLockReceved"
    ''' <summary>
    ''' The Process that Form1_Load starts the simulator with.
    ''' </summary>
    Dim MySimulatorInstance As New System.Diagnostics.Process

End Class
