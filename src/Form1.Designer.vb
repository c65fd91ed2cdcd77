Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.cmbWhichDevice = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtAn28 = New System.Windows.Forms.TextBox()
        Me.txtAn21 = New System.Windows.Forms.TextBox()
        Me.txtAn14 = New System.Windows.Forms.TextBox()
        Me.txtAn7 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtAn27 = New System.Windows.Forms.TextBox()
        Me.txtAn20 = New System.Windows.Forms.TextBox()
        Me.txtAn13 = New System.Windows.Forms.TextBox()
        Me.txtAn6 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtAn26 = New System.Windows.Forms.TextBox()
        Me.txtAn19 = New System.Windows.Forms.TextBox()
        Me.txtAn12 = New System.Windows.Forms.TextBox()
        Me.txtAn5 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtAn32 = New System.Windows.Forms.TextBox()
        Me.txtAn25 = New System.Windows.Forms.TextBox()
        Me.txtAn18 = New System.Windows.Forms.TextBox()
        Me.txtAn11 = New System.Windows.Forms.TextBox()
        Me.txtAn4 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtAn31 = New System.Windows.Forms.TextBox()
        Me.txtAn24 = New System.Windows.Forms.TextBox()
        Me.txtAn17 = New System.Windows.Forms.TextBox()
        Me.txtAn10 = New System.Windows.Forms.TextBox()
        Me.txtAn3 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtAn30 = New System.Windows.Forms.TextBox()
        Me.txtAn23 = New System.Windows.Forms.TextBox()
        Me.txtAn16 = New System.Windows.Forms.TextBox()
        Me.txtAn9 = New System.Windows.Forms.TextBox()
        Me.txtAn2 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtAn29 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtAn22 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtAn15 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtAn8 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtAn1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.VrSerialPort1 = New VirtualSerialPort.VRSerialPort()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkDin10 = New System.Windows.Forms.CheckBox()
        Me.chkDin9 = New System.Windows.Forms.CheckBox()
        Me.chkDin8 = New System.Windows.Forms.CheckBox()
        Me.chkDin7 = New System.Windows.Forms.CheckBox()
        Me.chkDin6 = New System.Windows.Forms.CheckBox()
        Me.chkDin5 = New System.Windows.Forms.CheckBox()
        Me.chkDin4 = New System.Windows.Forms.CheckBox()
        Me.chkDin3 = New System.Windows.Forms.CheckBox()
        Me.chkDin2 = New System.Windows.Forms.CheckBox()
        Me.chkDin1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkFLT28 = New System.Windows.Forms.CheckBox()
        Me.chkFLT21 = New System.Windows.Forms.CheckBox()
        Me.chkFLT14 = New System.Windows.Forms.CheckBox()
        Me.chkFLT7 = New System.Windows.Forms.CheckBox()
        Me.chkFLT27 = New System.Windows.Forms.CheckBox()
        Me.chkFLT20 = New System.Windows.Forms.CheckBox()
        Me.chkFLT13 = New System.Windows.Forms.CheckBox()
        Me.chkFLT6 = New System.Windows.Forms.CheckBox()
        Me.chkFLT26 = New System.Windows.Forms.CheckBox()
        Me.chkFLT19 = New System.Windows.Forms.CheckBox()
        Me.chkFLT12 = New System.Windows.Forms.CheckBox()
        Me.chkFLT5 = New System.Windows.Forms.CheckBox()
        Me.chkFLT32 = New System.Windows.Forms.CheckBox()
        Me.chkFLT25 = New System.Windows.Forms.CheckBox()
        Me.chkFLT18 = New System.Windows.Forms.CheckBox()
        Me.chkFLT11 = New System.Windows.Forms.CheckBox()
        Me.chkFLT4 = New System.Windows.Forms.CheckBox()
        Me.chkFLT31 = New System.Windows.Forms.CheckBox()
        Me.chkFLT24 = New System.Windows.Forms.CheckBox()
        Me.chkFLT17 = New System.Windows.Forms.CheckBox()
        Me.chkFLT10 = New System.Windows.Forms.CheckBox()
        Me.chkFLT3 = New System.Windows.Forms.CheckBox()
        Me.chkFLT30 = New System.Windows.Forms.CheckBox()
        Me.chkFLT23 = New System.Windows.Forms.CheckBox()
        Me.chkFLT16 = New System.Windows.Forms.CheckBox()
        Me.chkFLT9 = New System.Windows.Forms.CheckBox()
        Me.chkFLT29 = New System.Windows.Forms.CheckBox()
        Me.chkFLT22 = New System.Windows.Forms.CheckBox()
        Me.chkFLT2 = New System.Windows.Forms.CheckBox()
        Me.chkFLT15 = New System.Windows.Forms.CheckBox()
        Me.chkFLT8 = New System.Windows.Forms.CheckBox()
        Me.chkFLT1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.chkWrn28 = New System.Windows.Forms.CheckBox()
        Me.chkWrn21 = New System.Windows.Forms.CheckBox()
        Me.chkWrn14 = New System.Windows.Forms.CheckBox()
        Me.chkWrn7 = New System.Windows.Forms.CheckBox()
        Me.chkWrn27 = New System.Windows.Forms.CheckBox()
        Me.chkWrn20 = New System.Windows.Forms.CheckBox()
        Me.chkWrn13 = New System.Windows.Forms.CheckBox()
        Me.chkWrn6 = New System.Windows.Forms.CheckBox()
        Me.chkWrn26 = New System.Windows.Forms.CheckBox()
        Me.chkWrn19 = New System.Windows.Forms.CheckBox()
        Me.chkWrn12 = New System.Windows.Forms.CheckBox()
        Me.chkWrn5 = New System.Windows.Forms.CheckBox()
        Me.chkWrn32 = New System.Windows.Forms.CheckBox()
        Me.chkWrn25 = New System.Windows.Forms.CheckBox()
        Me.chkWrn18 = New System.Windows.Forms.CheckBox()
        Me.chkWrn11 = New System.Windows.Forms.CheckBox()
        Me.chkWrn4 = New System.Windows.Forms.CheckBox()
        Me.chkWrn31 = New System.Windows.Forms.CheckBox()
        Me.chkWrn24 = New System.Windows.Forms.CheckBox()
        Me.chkWrn17 = New System.Windows.Forms.CheckBox()
        Me.chkWrn10 = New System.Windows.Forms.CheckBox()
        Me.chkWrn3 = New System.Windows.Forms.CheckBox()
        Me.chkWrn30 = New System.Windows.Forms.CheckBox()
        Me.chkWrn23 = New System.Windows.Forms.CheckBox()
        Me.chkWrn16 = New System.Windows.Forms.CheckBox()
        Me.chkWrn9 = New System.Windows.Forms.CheckBox()
        Me.chkWrn29 = New System.Windows.Forms.CheckBox()
        Me.chkWrn22 = New System.Windows.Forms.CheckBox()
        Me.chkWrn2 = New System.Windows.Forms.CheckBox()
        Me.chkWrn15 = New System.Windows.Forms.CheckBox()
        Me.chkWrn8 = New System.Windows.Forms.CheckBox()
        Me.chkWrn1 = New System.Windows.Forms.CheckBox()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lblDbg29 = New System.Windows.Forms.Label()
        Me.lblDbg23 = New System.Windows.Forms.Label()
        Me.lblDbg17 = New System.Windows.Forms.Label()
        Me.lblDbg11 = New System.Windows.Forms.Label()
        Me.lblDbg5 = New System.Windows.Forms.Label()
        Me.lblDbg28 = New System.Windows.Forms.Label()
        Me.lblDbg22 = New System.Windows.Forms.Label()
        Me.lblDbg16 = New System.Windows.Forms.Label()
        Me.lblDbg10 = New System.Windows.Forms.Label()
        Me.lblDbg4 = New System.Windows.Forms.Label()
        Me.lblDbg27 = New System.Windows.Forms.Label()
        Me.lblDbg21 = New System.Windows.Forms.Label()
        Me.lblDbg15 = New System.Windows.Forms.Label()
        Me.lblDbg9 = New System.Windows.Forms.Label()
        Me.lblDbg3 = New System.Windows.Forms.Label()
        Me.lblDbg26 = New System.Windows.Forms.Label()
        Me.lblDbg20 = New System.Windows.Forms.Label()
        Me.lblDbg14 = New System.Windows.Forms.Label()
        Me.lblDbg8 = New System.Windows.Forms.Label()
        Me.lblDbg2 = New System.Windows.Forms.Label()
        Me.lblDbg31 = New System.Windows.Forms.Label()
        Me.lblDbg25 = New System.Windows.Forms.Label()
        Me.lblDbg19 = New System.Windows.Forms.Label()
        Me.lblDbg13 = New System.Windows.Forms.Label()
        Me.lblDbg7 = New System.Windows.Forms.Label()
        Me.lblDbg1 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lblDbg30 = New System.Windows.Forms.Label()
        Me.lblDbg24 = New System.Windows.Forms.Label()
        Me.lblDbg18 = New System.Windows.Forms.Label()
        Me.lblDbg12 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.lblDbg6 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.lblDbg0 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lblDbgSng29 = New System.Windows.Forms.Label()
        Me.lblDbgSng24 = New System.Windows.Forms.Label()
        Me.lblDbgSng19 = New System.Windows.Forms.Label()
        Me.lblDbgSng14 = New System.Windows.Forms.Label()
        Me.lblDbgSng9 = New System.Windows.Forms.Label()
        Me.lblDbgSng4 = New System.Windows.Forms.Label()
        Me.lblDbgSng28 = New System.Windows.Forms.Label()
        Me.lblDbgSng23 = New System.Windows.Forms.Label()
        Me.lblDbgSng18 = New System.Windows.Forms.Label()
        Me.lblDbgSng13 = New System.Windows.Forms.Label()
        Me.lblDbgSng8 = New System.Windows.Forms.Label()
        Me.lblDbgSng3 = New System.Windows.Forms.Label()
        Me.lblDbgSng27 = New System.Windows.Forms.Label()
        Me.lblDbgSng22 = New System.Windows.Forms.Label()
        Me.lblDbgSng17 = New System.Windows.Forms.Label()
        Me.lblDbgSng12 = New System.Windows.Forms.Label()
        Me.lblDbgSng7 = New System.Windows.Forms.Label()
        Me.lblDbgSng2 = New System.Windows.Forms.Label()
        Me.lblDbgSng31 = New System.Windows.Forms.Label()
        Me.lblDbgSng26 = New System.Windows.Forms.Label()
        Me.lblDbgSng21 = New System.Windows.Forms.Label()
        Me.lblDbgSng16 = New System.Windows.Forms.Label()
        Me.lblDbgSng11 = New System.Windows.Forms.Label()
        Me.lblDbgSng6 = New System.Windows.Forms.Label()
        Me.lblDbgSng1 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.lblDbgSng30 = New System.Windows.Forms.Label()
        Me.lblDbgSng25 = New System.Windows.Forms.Label()
        Me.lblDbgSng20 = New System.Windows.Forms.Label()
        Me.lblDbgSng15 = New System.Windows.Forms.Label()
        Me.lblDbgSng10 = New System.Windows.Forms.Label()
        Me.lblDbgSng5 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.lblDbgSng0 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.tim4ReceivedData = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbWhichDevice
        '
        Me.cmbWhichDevice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWhichDevice.FormattingEnabled = True
        Me.cmbWhichDevice.Items.AddRange(New Object() {"Device 1", "Device 2", "Device 3", "Device 4"})
        Me.cmbWhichDevice.Location = New System.Drawing.Point(277, 12)
        Me.cmbWhichDevice.Name = "cmbWhichDevice"
        Me.cmbWhichDevice.Size = New System.Drawing.Size(121, 21)
        Me.cmbWhichDevice.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(28, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(243, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Which Simulated Device do you want to monitor? "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtAn28)
        Me.GroupBox1.Controls.Add(Me.txtAn21)
        Me.GroupBox1.Controls.Add(Me.txtAn14)
        Me.GroupBox1.Controls.Add(Me.txtAn7)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtAn27)
        Me.GroupBox1.Controls.Add(Me.txtAn20)
        Me.GroupBox1.Controls.Add(Me.txtAn13)
        Me.GroupBox1.Controls.Add(Me.txtAn6)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtAn26)
        Me.GroupBox1.Controls.Add(Me.txtAn19)
        Me.GroupBox1.Controls.Add(Me.txtAn12)
        Me.GroupBox1.Controls.Add(Me.txtAn5)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtAn32)
        Me.GroupBox1.Controls.Add(Me.txtAn25)
        Me.GroupBox1.Controls.Add(Me.txtAn18)
        Me.GroupBox1.Controls.Add(Me.txtAn11)
        Me.GroupBox1.Controls.Add(Me.txtAn4)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtAn31)
        Me.GroupBox1.Controls.Add(Me.txtAn24)
        Me.GroupBox1.Controls.Add(Me.txtAn17)
        Me.GroupBox1.Controls.Add(Me.txtAn10)
        Me.GroupBox1.Controls.Add(Me.txtAn3)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtAn30)
        Me.GroupBox1.Controls.Add(Me.txtAn23)
        Me.GroupBox1.Controls.Add(Me.txtAn16)
        Me.GroupBox1.Controls.Add(Me.txtAn9)
        Me.GroupBox1.Controls.Add(Me.txtAn2)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtAn29)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.txtAn22)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.txtAn15)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.txtAn8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtAn1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(31, 47)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(876, 154)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Analog Input"
        '
        'txtAn28
        '
        Me.txtAn28.Location = New System.Drawing.Point(805, 100)
        Me.txtAn28.Name = "txtAn28"
        Me.txtAn28.Size = New System.Drawing.Size(56, 20)
        Me.txtAn28.TabIndex = 1
        Me.txtAn28.Text = "0.0"
        '
        'txtAn21
        '
        Me.txtAn21.Location = New System.Drawing.Point(805, 74)
        Me.txtAn21.Name = "txtAn21"
        Me.txtAn21.Size = New System.Drawing.Size(56, 20)
        Me.txtAn21.TabIndex = 1
        Me.txtAn21.Text = "0.0"
        '
        'txtAn14
        '
        Me.txtAn14.Location = New System.Drawing.Point(805, 48)
        Me.txtAn14.Name = "txtAn14"
        Me.txtAn14.Size = New System.Drawing.Size(56, 20)
        Me.txtAn14.TabIndex = 1
        Me.txtAn14.Text = "0.0"
        '
        'txtAn7
        '
        Me.txtAn7.Location = New System.Drawing.Point(805, 22)
        Me.txtAn7.Name = "txtAn7"
        Me.txtAn7.Size = New System.Drawing.Size(56, 20)
        Me.txtAn7.TabIndex = 1
        Me.txtAn7.Text = "0.0"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(768, 107)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(35, 13)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "An28:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(768, 81)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "An21:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(768, 55)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "An14:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(768, 29)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "An7:"
        '
        'txtAn27
        '
        Me.txtAn27.Location = New System.Drawing.Point(687, 100)
        Me.txtAn27.Name = "txtAn27"
        Me.txtAn27.Size = New System.Drawing.Size(56, 20)
        Me.txtAn27.TabIndex = 1
        Me.txtAn27.Text = "0.0"
        '
        'txtAn20
        '
        Me.txtAn20.Location = New System.Drawing.Point(687, 74)
        Me.txtAn20.Name = "txtAn20"
        Me.txtAn20.Size = New System.Drawing.Size(56, 20)
        Me.txtAn20.TabIndex = 1
        Me.txtAn20.Text = "0.0"
        '
        'txtAn13
        '
        Me.txtAn13.Location = New System.Drawing.Point(687, 48)
        Me.txtAn13.Name = "txtAn13"
        Me.txtAn13.Size = New System.Drawing.Size(56, 20)
        Me.txtAn13.TabIndex = 1
        Me.txtAn13.Text = "0.0"
        '
        'txtAn6
        '
        Me.txtAn6.Location = New System.Drawing.Point(687, 22)
        Me.txtAn6.Name = "txtAn6"
        Me.txtAn6.Size = New System.Drawing.Size(56, 20)
        Me.txtAn6.TabIndex = 1
        Me.txtAn6.Text = "0.0"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(650, 107)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(35, 13)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "An27:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(650, 81)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(35, 13)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "An20:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(650, 55)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "An13:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(650, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "An6:"
        '
        'txtAn26
        '
        Me.txtAn26.Location = New System.Drawing.Point(566, 100)
        Me.txtAn26.Name = "txtAn26"
        Me.txtAn26.Size = New System.Drawing.Size(56, 20)
        Me.txtAn26.TabIndex = 1
        Me.txtAn26.Text = "0.0"
        '
        'txtAn19
        '
        Me.txtAn19.Location = New System.Drawing.Point(566, 74)
        Me.txtAn19.Name = "txtAn19"
        Me.txtAn19.Size = New System.Drawing.Size(56, 20)
        Me.txtAn19.TabIndex = 1
        Me.txtAn19.Text = "0.0"
        '
        'txtAn12
        '
        Me.txtAn12.Location = New System.Drawing.Point(566, 48)
        Me.txtAn12.Name = "txtAn12"
        Me.txtAn12.Size = New System.Drawing.Size(56, 20)
        Me.txtAn12.TabIndex = 1
        Me.txtAn12.Text = "0.0"
        '
        'txtAn5
        '
        Me.txtAn5.Location = New System.Drawing.Point(566, 22)
        Me.txtAn5.Name = "txtAn5"
        Me.txtAn5.Size = New System.Drawing.Size(56, 20)
        Me.txtAn5.TabIndex = 1
        Me.txtAn5.Text = "0.0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(529, 107)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(35, 13)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "An26:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(529, 81)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(35, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "An19:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(529, 55)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(35, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "An12:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(529, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "An5:"
        '
        'txtAn32
        '
        Me.txtAn32.Location = New System.Drawing.Point(438, 125)
        Me.txtAn32.Name = "txtAn32"
        Me.txtAn32.Size = New System.Drawing.Size(56, 20)
        Me.txtAn32.TabIndex = 1
        Me.txtAn32.Text = "0.0"
        '
        'txtAn25
        '
        Me.txtAn25.Location = New System.Drawing.Point(438, 100)
        Me.txtAn25.Name = "txtAn25"
        Me.txtAn25.Size = New System.Drawing.Size(56, 20)
        Me.txtAn25.TabIndex = 1
        Me.txtAn25.Text = "0.0"
        '
        'txtAn18
        '
        Me.txtAn18.Location = New System.Drawing.Point(438, 74)
        Me.txtAn18.Name = "txtAn18"
        Me.txtAn18.Size = New System.Drawing.Size(56, 20)
        Me.txtAn18.TabIndex = 1
        Me.txtAn18.Text = "0.0"
        '
        'txtAn11
        '
        Me.txtAn11.Location = New System.Drawing.Point(438, 48)
        Me.txtAn11.Name = "txtAn11"
        Me.txtAn11.Size = New System.Drawing.Size(56, 20)
        Me.txtAn11.TabIndex = 1
        Me.txtAn11.Text = "0.0"
        '
        'txtAn4
        '
        Me.txtAn4.Location = New System.Drawing.Point(438, 22)
        Me.txtAn4.Name = "txtAn4"
        Me.txtAn4.Size = New System.Drawing.Size(56, 20)
        Me.txtAn4.TabIndex = 1
        Me.txtAn4.Text = "0.0"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(401, 132)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(35, 13)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "An32:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(401, 107)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(35, 13)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "An25:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(401, 81)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(35, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "An18:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(401, 55)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "An11:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(401, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "An4:"
        '
        'txtAn31
        '
        Me.txtAn31.Location = New System.Drawing.Point(311, 125)
        Me.txtAn31.Name = "txtAn31"
        Me.txtAn31.Size = New System.Drawing.Size(56, 20)
        Me.txtAn31.TabIndex = 1
        Me.txtAn31.Text = "0.0"
        '
        'txtAn24
        '
        Me.txtAn24.Location = New System.Drawing.Point(311, 100)
        Me.txtAn24.Name = "txtAn24"
        Me.txtAn24.Size = New System.Drawing.Size(56, 20)
        Me.txtAn24.TabIndex = 1
        Me.txtAn24.Text = "0.0"
        '
        'txtAn17
        '
        Me.txtAn17.Location = New System.Drawing.Point(311, 74)
        Me.txtAn17.Name = "txtAn17"
        Me.txtAn17.Size = New System.Drawing.Size(56, 20)
        Me.txtAn17.TabIndex = 1
        Me.txtAn17.Text = "0.0"
        '
        'txtAn10
        '
        Me.txtAn10.Location = New System.Drawing.Point(311, 48)
        Me.txtAn10.Name = "txtAn10"
        Me.txtAn10.Size = New System.Drawing.Size(56, 20)
        Me.txtAn10.TabIndex = 1
        Me.txtAn10.Text = "0.0"
        '
        'txtAn3
        '
        Me.txtAn3.Location = New System.Drawing.Point(311, 22)
        Me.txtAn3.Name = "txtAn3"
        Me.txtAn3.Size = New System.Drawing.Size(56, 20)
        Me.txtAn3.TabIndex = 1
        Me.txtAn3.Text = "0.0"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(274, 132)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(35, 13)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "An31:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(274, 107)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(35, 13)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "An24:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(274, 81)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "An17:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(274, 55)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "An10:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(274, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "An3:"
        '
        'txtAn30
        '
        Me.txtAn30.Location = New System.Drawing.Point(184, 125)
        Me.txtAn30.Name = "txtAn30"
        Me.txtAn30.Size = New System.Drawing.Size(56, 20)
        Me.txtAn30.TabIndex = 1
        Me.txtAn30.Text = "0.0"
        '
        'txtAn23
        '
        Me.txtAn23.Location = New System.Drawing.Point(184, 100)
        Me.txtAn23.Name = "txtAn23"
        Me.txtAn23.Size = New System.Drawing.Size(56, 20)
        Me.txtAn23.TabIndex = 1
        Me.txtAn23.Text = "0.0"
        '
        'txtAn16
        '
        Me.txtAn16.Location = New System.Drawing.Point(184, 74)
        Me.txtAn16.Name = "txtAn16"
        Me.txtAn16.Size = New System.Drawing.Size(56, 20)
        Me.txtAn16.TabIndex = 1
        Me.txtAn16.Text = "0.0"
        '
        'txtAn9
        '
        Me.txtAn9.Location = New System.Drawing.Point(184, 48)
        Me.txtAn9.Name = "txtAn9"
        Me.txtAn9.Size = New System.Drawing.Size(56, 20)
        Me.txtAn9.TabIndex = 1
        Me.txtAn9.Text = "0.0"
        '
        'txtAn2
        '
        Me.txtAn2.Location = New System.Drawing.Point(184, 22)
        Me.txtAn2.Name = "txtAn2"
        Me.txtAn2.Size = New System.Drawing.Size(56, 20)
        Me.txtAn2.TabIndex = 1
        Me.txtAn2.Text = "0.0"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(147, 132)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(35, 13)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "An30:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(147, 107)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(35, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "An23:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(147, 81)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "An16:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(147, 55)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "An9:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(147, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "An2:"
        '
        'txtAn29
        '
        Me.txtAn29.Location = New System.Drawing.Point(52, 125)
        Me.txtAn29.Name = "txtAn29"
        Me.txtAn29.Size = New System.Drawing.Size(56, 20)
        Me.txtAn29.TabIndex = 1
        Me.txtAn29.Text = "0.0"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(15, 132)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(35, 13)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "An29:"
        '
        'txtAn22
        '
        Me.txtAn22.Location = New System.Drawing.Point(52, 100)
        Me.txtAn22.Name = "txtAn22"
        Me.txtAn22.Size = New System.Drawing.Size(56, 20)
        Me.txtAn22.TabIndex = 1
        Me.txtAn22.Text = "0.0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(15, 107)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(35, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "An22:"
        '
        'txtAn15
        '
        Me.txtAn15.Location = New System.Drawing.Point(52, 74)
        Me.txtAn15.Name = "txtAn15"
        Me.txtAn15.Size = New System.Drawing.Size(56, 20)
        Me.txtAn15.TabIndex = 1
        Me.txtAn15.Text = "0.0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(15, 81)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(35, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "An15:"
        '
        'txtAn8
        '
        Me.txtAn8.Location = New System.Drawing.Point(52, 48)
        Me.txtAn8.Name = "txtAn8"
        Me.txtAn8.Size = New System.Drawing.Size(56, 20)
        Me.txtAn8.TabIndex = 1
        Me.txtAn8.Text = "0.0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(15, 55)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "An8:"
        '
        'txtAn1
        '
        Me.txtAn1.Location = New System.Drawing.Point(52, 22)
        Me.txtAn1.Name = "txtAn1"
        Me.txtAn1.Size = New System.Drawing.Size(56, 20)
        Me.txtAn1.TabIndex = 1
        Me.txtAn1.Text = "0.0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "An1:"
        '
        'VrSerialPort1
        '
        Me.VrSerialPort1.PortName = "VCOM1"
        Me.VrSerialPort1.Side = "S"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkDin10)
        Me.GroupBox2.Controls.Add(Me.chkDin9)
        Me.GroupBox2.Controls.Add(Me.chkDin8)
        Me.GroupBox2.Controls.Add(Me.chkDin7)
        Me.GroupBox2.Controls.Add(Me.chkDin6)
        Me.GroupBox2.Controls.Add(Me.chkDin5)
        Me.GroupBox2.Controls.Add(Me.chkDin4)
        Me.GroupBox2.Controls.Add(Me.chkDin3)
        Me.GroupBox2.Controls.Add(Me.chkDin2)
        Me.GroupBox2.Controls.Add(Me.chkDin1)
        Me.GroupBox2.Location = New System.Drawing.Point(31, 213)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(876, 44)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Digital Input"
        '
        'chkDin10
        '
        Me.chkDin10.AutoSize = True
        Me.chkDin10.Location = New System.Drawing.Point(783, 19)
        Me.chkDin10.Name = "chkDin10"
        Me.chkDin10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkDin10.Size = New System.Drawing.Size(54, 17)
        Me.chkDin10.TabIndex = 0
        Me.chkDin10.Text = "Din10"
        Me.chkDin10.UseVisualStyleBackColor = True
        '
        'chkDin9
        '
        Me.chkDin9.AutoSize = True
        Me.chkDin9.Location = New System.Drawing.Point(698, 19)
        Me.chkDin9.Name = "chkDin9"
        Me.chkDin9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkDin9.Size = New System.Drawing.Size(48, 17)
        Me.chkDin9.TabIndex = 0
        Me.chkDin9.Text = "Din9"
        Me.chkDin9.UseVisualStyleBackColor = True
        '
        'chkDin8
        '
        Me.chkDin8.AutoSize = True
        Me.chkDin8.Location = New System.Drawing.Point(613, 19)
        Me.chkDin8.Name = "chkDin8"
        Me.chkDin8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkDin8.Size = New System.Drawing.Size(48, 17)
        Me.chkDin8.TabIndex = 0
        Me.chkDin8.Text = "Din8"
        Me.chkDin8.UseVisualStyleBackColor = True
        '
        'chkDin7
        '
        Me.chkDin7.AutoSize = True
        Me.chkDin7.Location = New System.Drawing.Point(528, 19)
        Me.chkDin7.Name = "chkDin7"
        Me.chkDin7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkDin7.Size = New System.Drawing.Size(48, 17)
        Me.chkDin7.TabIndex = 0
        Me.chkDin7.Text = "Din7"
        Me.chkDin7.UseVisualStyleBackColor = True
        '
        'chkDin6
        '
        Me.chkDin6.AutoSize = True
        Me.chkDin6.Location = New System.Drawing.Point(443, 19)
        Me.chkDin6.Name = "chkDin6"
        Me.chkDin6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkDin6.Size = New System.Drawing.Size(48, 17)
        Me.chkDin6.TabIndex = 0
        Me.chkDin6.Text = "Din6"
        Me.chkDin6.UseVisualStyleBackColor = True
        '
        'chkDin5
        '
        Me.chkDin5.AutoSize = True
        Me.chkDin5.Location = New System.Drawing.Point(358, 19)
        Me.chkDin5.Name = "chkDin5"
        Me.chkDin5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkDin5.Size = New System.Drawing.Size(48, 17)
        Me.chkDin5.TabIndex = 0
        Me.chkDin5.Text = "Din5"
        Me.chkDin5.UseVisualStyleBackColor = True
        '
        'chkDin4
        '
        Me.chkDin4.AutoSize = True
        Me.chkDin4.Location = New System.Drawing.Point(273, 19)
        Me.chkDin4.Name = "chkDin4"
        Me.chkDin4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkDin4.Size = New System.Drawing.Size(48, 17)
        Me.chkDin4.TabIndex = 0
        Me.chkDin4.Text = "Din4"
        Me.chkDin4.UseVisualStyleBackColor = True
        '
        'chkDin3
        '
        Me.chkDin3.AutoSize = True
        Me.chkDin3.Location = New System.Drawing.Point(188, 19)
        Me.chkDin3.Name = "chkDin3"
        Me.chkDin3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkDin3.Size = New System.Drawing.Size(48, 17)
        Me.chkDin3.TabIndex = 0
        Me.chkDin3.Text = "Din3"
        Me.chkDin3.UseVisualStyleBackColor = True
        '
        'chkDin2
        '
        Me.chkDin2.AutoSize = True
        Me.chkDin2.Location = New System.Drawing.Point(103, 19)
        Me.chkDin2.Name = "chkDin2"
        Me.chkDin2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkDin2.Size = New System.Drawing.Size(48, 17)
        Me.chkDin2.TabIndex = 0
        Me.chkDin2.Text = "Din2"
        Me.chkDin2.UseVisualStyleBackColor = True
        '
        'chkDin1
        '
        Me.chkDin1.AutoSize = True
        Me.chkDin1.Location = New System.Drawing.Point(18, 19)
        Me.chkDin1.Name = "chkDin1"
        Me.chkDin1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkDin1.Size = New System.Drawing.Size(48, 17)
        Me.chkDin1.TabIndex = 0
        Me.chkDin1.Text = "Din1"
        Me.chkDin1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkFLT28)
        Me.GroupBox3.Controls.Add(Me.chkFLT21)
        Me.GroupBox3.Controls.Add(Me.chkFLT14)
        Me.GroupBox3.Controls.Add(Me.chkFLT7)
        Me.GroupBox3.Controls.Add(Me.chkFLT27)
        Me.GroupBox3.Controls.Add(Me.chkFLT20)
        Me.GroupBox3.Controls.Add(Me.chkFLT13)
        Me.GroupBox3.Controls.Add(Me.chkFLT6)
        Me.GroupBox3.Controls.Add(Me.chkFLT26)
        Me.GroupBox3.Controls.Add(Me.chkFLT19)
        Me.GroupBox3.Controls.Add(Me.chkFLT12)
        Me.GroupBox3.Controls.Add(Me.chkFLT5)
        Me.GroupBox3.Controls.Add(Me.chkFLT32)
        Me.GroupBox3.Controls.Add(Me.chkFLT25)
        Me.GroupBox3.Controls.Add(Me.chkFLT18)
        Me.GroupBox3.Controls.Add(Me.chkFLT11)
        Me.GroupBox3.Controls.Add(Me.chkFLT4)
        Me.GroupBox3.Controls.Add(Me.chkFLT31)
        Me.GroupBox3.Controls.Add(Me.chkFLT24)
        Me.GroupBox3.Controls.Add(Me.chkFLT17)
        Me.GroupBox3.Controls.Add(Me.chkFLT10)
        Me.GroupBox3.Controls.Add(Me.chkFLT3)
        Me.GroupBox3.Controls.Add(Me.chkFLT30)
        Me.GroupBox3.Controls.Add(Me.chkFLT23)
        Me.GroupBox3.Controls.Add(Me.chkFLT16)
        Me.GroupBox3.Controls.Add(Me.chkFLT9)
        Me.GroupBox3.Controls.Add(Me.chkFLT29)
        Me.GroupBox3.Controls.Add(Me.chkFLT22)
        Me.GroupBox3.Controls.Add(Me.chkFLT2)
        Me.GroupBox3.Controls.Add(Me.chkFLT15)
        Me.GroupBox3.Controls.Add(Me.chkFLT8)
        Me.GroupBox3.Controls.Add(Me.chkFLT1)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 263)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(479, 144)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Fault Input/Output"
        '
        'chkFLT28
        '
        Me.chkFLT28.AutoSize = True
        Me.chkFLT28.Location = New System.Drawing.Point(415, 88)
        Me.chkFLT28.Name = "chkFLT28"
        Me.chkFLT28.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT28.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT28.TabIndex = 0
        Me.chkFLT28.Text = "FLT28"
        Me.chkFLT28.UseVisualStyleBackColor = True
        '
        'chkFLT21
        '
        Me.chkFLT21.AutoSize = True
        Me.chkFLT21.Location = New System.Drawing.Point(415, 65)
        Me.chkFLT21.Name = "chkFLT21"
        Me.chkFLT21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT21.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT21.TabIndex = 0
        Me.chkFLT21.Text = "FLT21"
        Me.chkFLT21.UseVisualStyleBackColor = True
        '
        'chkFLT14
        '
        Me.chkFLT14.AutoSize = True
        Me.chkFLT14.Location = New System.Drawing.Point(415, 42)
        Me.chkFLT14.Name = "chkFLT14"
        Me.chkFLT14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT14.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT14.TabIndex = 0
        Me.chkFLT14.Text = "FLT14"
        Me.chkFLT14.UseVisualStyleBackColor = True
        '
        'chkFLT7
        '
        Me.chkFLT7.AutoSize = True
        Me.chkFLT7.Location = New System.Drawing.Point(421, 19)
        Me.chkFLT7.Name = "chkFLT7"
        Me.chkFLT7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT7.Size = New System.Drawing.Size(51, 17)
        Me.chkFLT7.TabIndex = 0
        Me.chkFLT7.Text = "FLT7"
        Me.chkFLT7.UseVisualStyleBackColor = True
        '
        'chkFLT27
        '
        Me.chkFLT27.AutoSize = True
        Me.chkFLT27.Location = New System.Drawing.Point(348, 88)
        Me.chkFLT27.Name = "chkFLT27"
        Me.chkFLT27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT27.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT27.TabIndex = 0
        Me.chkFLT27.Text = "FLT27"
        Me.chkFLT27.UseVisualStyleBackColor = True
        '
        'chkFLT20
        '
        Me.chkFLT20.AutoSize = True
        Me.chkFLT20.Location = New System.Drawing.Point(348, 65)
        Me.chkFLT20.Name = "chkFLT20"
        Me.chkFLT20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT20.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT20.TabIndex = 0
        Me.chkFLT20.Text = "FLT20"
        Me.chkFLT20.UseVisualStyleBackColor = True
        '
        'chkFLT13
        '
        Me.chkFLT13.AutoSize = True
        Me.chkFLT13.Location = New System.Drawing.Point(348, 42)
        Me.chkFLT13.Name = "chkFLT13"
        Me.chkFLT13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT13.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT13.TabIndex = 0
        Me.chkFLT13.Text = "FLT13"
        Me.chkFLT13.UseVisualStyleBackColor = True
        '
        'chkFLT6
        '
        Me.chkFLT6.AutoSize = True
        Me.chkFLT6.Location = New System.Drawing.Point(354, 19)
        Me.chkFLT6.Name = "chkFLT6"
        Me.chkFLT6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT6.Size = New System.Drawing.Size(51, 17)
        Me.chkFLT6.TabIndex = 0
        Me.chkFLT6.Text = "FLT6"
        Me.chkFLT6.UseVisualStyleBackColor = True
        '
        'chkFLT26
        '
        Me.chkFLT26.AutoSize = True
        Me.chkFLT26.Location = New System.Drawing.Point(281, 88)
        Me.chkFLT26.Name = "chkFLT26"
        Me.chkFLT26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT26.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT26.TabIndex = 0
        Me.chkFLT26.Text = "FLT26"
        Me.chkFLT26.UseVisualStyleBackColor = True
        '
        'chkFLT19
        '
        Me.chkFLT19.AutoSize = True
        Me.chkFLT19.Location = New System.Drawing.Point(281, 65)
        Me.chkFLT19.Name = "chkFLT19"
        Me.chkFLT19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT19.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT19.TabIndex = 0
        Me.chkFLT19.Text = "FLT19"
        Me.chkFLT19.UseVisualStyleBackColor = True
        '
        'chkFLT12
        '
        Me.chkFLT12.AutoSize = True
        Me.chkFLT12.Location = New System.Drawing.Point(281, 42)
        Me.chkFLT12.Name = "chkFLT12"
        Me.chkFLT12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT12.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT12.TabIndex = 0
        Me.chkFLT12.Text = "FLT12"
        Me.chkFLT12.UseVisualStyleBackColor = True
        '
        'chkFLT5
        '
        Me.chkFLT5.AutoSize = True
        Me.chkFLT5.Location = New System.Drawing.Point(287, 19)
        Me.chkFLT5.Name = "chkFLT5"
        Me.chkFLT5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT5.Size = New System.Drawing.Size(51, 17)
        Me.chkFLT5.TabIndex = 0
        Me.chkFLT5.Text = "FLT5"
        Me.chkFLT5.UseVisualStyleBackColor = True
        '
        'chkFLT32
        '
        Me.chkFLT32.AutoSize = True
        Me.chkFLT32.Location = New System.Drawing.Point(214, 111)
        Me.chkFLT32.Name = "chkFLT32"
        Me.chkFLT32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT32.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT32.TabIndex = 0
        Me.chkFLT32.Text = "FLT32"
        Me.chkFLT32.UseVisualStyleBackColor = True
        '
        'chkFLT25
        '
        Me.chkFLT25.AutoSize = True
        Me.chkFLT25.Location = New System.Drawing.Point(214, 88)
        Me.chkFLT25.Name = "chkFLT25"
        Me.chkFLT25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT25.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT25.TabIndex = 0
        Me.chkFLT25.Text = "FLT25"
        Me.chkFLT25.UseVisualStyleBackColor = True
        '
        'chkFLT18
        '
        Me.chkFLT18.AutoSize = True
        Me.chkFLT18.Location = New System.Drawing.Point(214, 65)
        Me.chkFLT18.Name = "chkFLT18"
        Me.chkFLT18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT18.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT18.TabIndex = 0
        Me.chkFLT18.Text = "FLT18"
        Me.chkFLT18.UseVisualStyleBackColor = True
        '
        'chkFLT11
        '
        Me.chkFLT11.AutoSize = True
        Me.chkFLT11.Location = New System.Drawing.Point(214, 42)
        Me.chkFLT11.Name = "chkFLT11"
        Me.chkFLT11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT11.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT11.TabIndex = 0
        Me.chkFLT11.Text = "FLT11"
        Me.chkFLT11.UseVisualStyleBackColor = True
        '
        'chkFLT4
        '
        Me.chkFLT4.AutoSize = True
        Me.chkFLT4.Location = New System.Drawing.Point(220, 19)
        Me.chkFLT4.Name = "chkFLT4"
        Me.chkFLT4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT4.Size = New System.Drawing.Size(51, 17)
        Me.chkFLT4.TabIndex = 0
        Me.chkFLT4.Text = "FLT4"
        Me.chkFLT4.UseVisualStyleBackColor = True
        '
        'chkFLT31
        '
        Me.chkFLT31.AutoSize = True
        Me.chkFLT31.Location = New System.Drawing.Point(147, 111)
        Me.chkFLT31.Name = "chkFLT31"
        Me.chkFLT31.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT31.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT31.TabIndex = 0
        Me.chkFLT31.Text = "FLT31"
        Me.chkFLT31.UseVisualStyleBackColor = True
        '
        'chkFLT24
        '
        Me.chkFLT24.AutoSize = True
        Me.chkFLT24.Location = New System.Drawing.Point(147, 88)
        Me.chkFLT24.Name = "chkFLT24"
        Me.chkFLT24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT24.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT24.TabIndex = 0
        Me.chkFLT24.Text = "FLT24"
        Me.chkFLT24.UseVisualStyleBackColor = True
        '
        'chkFLT17
        '
        Me.chkFLT17.AutoSize = True
        Me.chkFLT17.Location = New System.Drawing.Point(147, 65)
        Me.chkFLT17.Name = "chkFLT17"
        Me.chkFLT17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT17.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT17.TabIndex = 0
        Me.chkFLT17.Text = "FLT17"
        Me.chkFLT17.UseVisualStyleBackColor = True
        '
        'chkFLT10
        '
        Me.chkFLT10.AutoSize = True
        Me.chkFLT10.Location = New System.Drawing.Point(147, 42)
        Me.chkFLT10.Name = "chkFLT10"
        Me.chkFLT10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT10.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT10.TabIndex = 0
        Me.chkFLT10.Text = "FLT10"
        Me.chkFLT10.UseVisualStyleBackColor = True
        '
        'chkFLT3
        '
        Me.chkFLT3.AutoSize = True
        Me.chkFLT3.Location = New System.Drawing.Point(153, 19)
        Me.chkFLT3.Name = "chkFLT3"
        Me.chkFLT3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT3.Size = New System.Drawing.Size(51, 17)
        Me.chkFLT3.TabIndex = 0
        Me.chkFLT3.Text = "FLT3"
        Me.chkFLT3.UseVisualStyleBackColor = True
        '
        'chkFLT30
        '
        Me.chkFLT30.AutoSize = True
        Me.chkFLT30.Location = New System.Drawing.Point(80, 111)
        Me.chkFLT30.Name = "chkFLT30"
        Me.chkFLT30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT30.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT30.TabIndex = 0
        Me.chkFLT30.Text = "FLT30"
        Me.chkFLT30.UseVisualStyleBackColor = True
        '
        'chkFLT23
        '
        Me.chkFLT23.AutoSize = True
        Me.chkFLT23.Location = New System.Drawing.Point(80, 88)
        Me.chkFLT23.Name = "chkFLT23"
        Me.chkFLT23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT23.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT23.TabIndex = 0
        Me.chkFLT23.Text = "FLT23"
        Me.chkFLT23.UseVisualStyleBackColor = True
        '
        'chkFLT16
        '
        Me.chkFLT16.AutoSize = True
        Me.chkFLT16.Location = New System.Drawing.Point(80, 65)
        Me.chkFLT16.Name = "chkFLT16"
        Me.chkFLT16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT16.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT16.TabIndex = 0
        Me.chkFLT16.Text = "FLT16"
        Me.chkFLT16.UseVisualStyleBackColor = True
        '
        'chkFLT9
        '
        Me.chkFLT9.AutoSize = True
        Me.chkFLT9.Location = New System.Drawing.Point(86, 42)
        Me.chkFLT9.Name = "chkFLT9"
        Me.chkFLT9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT9.Size = New System.Drawing.Size(51, 17)
        Me.chkFLT9.TabIndex = 0
        Me.chkFLT9.Text = "FLT9"
        Me.chkFLT9.UseVisualStyleBackColor = True
        '
        'chkFLT29
        '
        Me.chkFLT29.AutoSize = True
        Me.chkFLT29.Location = New System.Drawing.Point(13, 111)
        Me.chkFLT29.Name = "chkFLT29"
        Me.chkFLT29.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT29.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT29.TabIndex = 0
        Me.chkFLT29.Text = "FLT29"
        Me.chkFLT29.UseVisualStyleBackColor = True
        '
        'chkFLT22
        '
        Me.chkFLT22.AutoSize = True
        Me.chkFLT22.Location = New System.Drawing.Point(13, 88)
        Me.chkFLT22.Name = "chkFLT22"
        Me.chkFLT22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT22.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT22.TabIndex = 0
        Me.chkFLT22.Text = "FLT22"
        Me.chkFLT22.UseVisualStyleBackColor = True
        '
        'chkFLT2
        '
        Me.chkFLT2.AutoSize = True
        Me.chkFLT2.Location = New System.Drawing.Point(86, 19)
        Me.chkFLT2.Name = "chkFLT2"
        Me.chkFLT2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT2.Size = New System.Drawing.Size(51, 17)
        Me.chkFLT2.TabIndex = 0
        Me.chkFLT2.Text = "FLT2"
        Me.chkFLT2.UseVisualStyleBackColor = True
        '
        'chkFLT15
        '
        Me.chkFLT15.AutoSize = True
        Me.chkFLT15.Location = New System.Drawing.Point(13, 65)
        Me.chkFLT15.Name = "chkFLT15"
        Me.chkFLT15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT15.Size = New System.Drawing.Size(57, 17)
        Me.chkFLT15.TabIndex = 0
        Me.chkFLT15.Text = "FLT15"
        Me.chkFLT15.UseVisualStyleBackColor = True
        '
        'chkFLT8
        '
        Me.chkFLT8.AutoSize = True
        Me.chkFLT8.Location = New System.Drawing.Point(19, 42)
        Me.chkFLT8.Name = "chkFLT8"
        Me.chkFLT8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT8.Size = New System.Drawing.Size(51, 17)
        Me.chkFLT8.TabIndex = 0
        Me.chkFLT8.Text = "FLT8"
        Me.chkFLT8.UseVisualStyleBackColor = True
        '
        'chkFLT1
        '
        Me.chkFLT1.AutoSize = True
        Me.chkFLT1.Location = New System.Drawing.Point(19, 19)
        Me.chkFLT1.Name = "chkFLT1"
        Me.chkFLT1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFLT1.Size = New System.Drawing.Size(51, 17)
        Me.chkFLT1.TabIndex = 0
        Me.chkFLT1.Text = "FLT1"
        Me.chkFLT1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkWrn28)
        Me.GroupBox4.Controls.Add(Me.chkWrn21)
        Me.GroupBox4.Controls.Add(Me.chkWrn14)
        Me.GroupBox4.Controls.Add(Me.chkWrn7)
        Me.GroupBox4.Controls.Add(Me.chkWrn27)
        Me.GroupBox4.Controls.Add(Me.chkWrn20)
        Me.GroupBox4.Controls.Add(Me.chkWrn13)
        Me.GroupBox4.Controls.Add(Me.chkWrn6)
        Me.GroupBox4.Controls.Add(Me.chkWrn26)
        Me.GroupBox4.Controls.Add(Me.chkWrn19)
        Me.GroupBox4.Controls.Add(Me.chkWrn12)
        Me.GroupBox4.Controls.Add(Me.chkWrn5)
        Me.GroupBox4.Controls.Add(Me.chkWrn32)
        Me.GroupBox4.Controls.Add(Me.chkWrn25)
        Me.GroupBox4.Controls.Add(Me.chkWrn18)
        Me.GroupBox4.Controls.Add(Me.chkWrn11)
        Me.GroupBox4.Controls.Add(Me.chkWrn4)
        Me.GroupBox4.Controls.Add(Me.chkWrn31)
        Me.GroupBox4.Controls.Add(Me.chkWrn24)
        Me.GroupBox4.Controls.Add(Me.chkWrn17)
        Me.GroupBox4.Controls.Add(Me.chkWrn10)
        Me.GroupBox4.Controls.Add(Me.chkWrn3)
        Me.GroupBox4.Controls.Add(Me.chkWrn30)
        Me.GroupBox4.Controls.Add(Me.chkWrn23)
        Me.GroupBox4.Controls.Add(Me.chkWrn16)
        Me.GroupBox4.Controls.Add(Me.chkWrn9)
        Me.GroupBox4.Controls.Add(Me.chkWrn29)
        Me.GroupBox4.Controls.Add(Me.chkWrn22)
        Me.GroupBox4.Controls.Add(Me.chkWrn2)
        Me.GroupBox4.Controls.Add(Me.chkWrn15)
        Me.GroupBox4.Controls.Add(Me.chkWrn8)
        Me.GroupBox4.Controls.Add(Me.chkWrn1)
        Me.GroupBox4.Location = New System.Drawing.Point(513, 263)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(479, 144)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Warning Input/Output"
        '
        'chkWrn28
        '
        Me.chkWrn28.AutoSize = True
        Me.chkWrn28.Location = New System.Drawing.Point(415, 88)
        Me.chkWrn28.Name = "chkWrn28"
        Me.chkWrn28.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn28.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn28.TabIndex = 0
        Me.chkWrn28.Text = "Wrn28"
        Me.chkWrn28.UseVisualStyleBackColor = True
        '
        'chkWrn21
        '
        Me.chkWrn21.AutoSize = True
        Me.chkWrn21.Location = New System.Drawing.Point(415, 65)
        Me.chkWrn21.Name = "chkWrn21"
        Me.chkWrn21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn21.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn21.TabIndex = 0
        Me.chkWrn21.Text = "Wrn21"
        Me.chkWrn21.UseVisualStyleBackColor = True
        '
        'chkWrn14
        '
        Me.chkWrn14.AutoSize = True
        Me.chkWrn14.Location = New System.Drawing.Point(415, 42)
        Me.chkWrn14.Name = "chkWrn14"
        Me.chkWrn14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn14.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn14.TabIndex = 0
        Me.chkWrn14.Text = "Wrn14"
        Me.chkWrn14.UseVisualStyleBackColor = True
        '
        'chkWrn7
        '
        Me.chkWrn7.AutoSize = True
        Me.chkWrn7.Location = New System.Drawing.Point(421, 19)
        Me.chkWrn7.Name = "chkWrn7"
        Me.chkWrn7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn7.Size = New System.Drawing.Size(52, 17)
        Me.chkWrn7.TabIndex = 0
        Me.chkWrn7.Text = "Wrn7"
        Me.chkWrn7.UseVisualStyleBackColor = True
        '
        'chkWrn27
        '
        Me.chkWrn27.AutoSize = True
        Me.chkWrn27.Location = New System.Drawing.Point(348, 88)
        Me.chkWrn27.Name = "chkWrn27"
        Me.chkWrn27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn27.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn27.TabIndex = 0
        Me.chkWrn27.Text = "Wrn27"
        Me.chkWrn27.UseVisualStyleBackColor = True
        '
        'chkWrn20
        '
        Me.chkWrn20.AutoSize = True
        Me.chkWrn20.Location = New System.Drawing.Point(348, 65)
        Me.chkWrn20.Name = "chkWrn20"
        Me.chkWrn20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn20.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn20.TabIndex = 0
        Me.chkWrn20.Text = "Wrn20"
        Me.chkWrn20.UseVisualStyleBackColor = True
        '
        'chkWrn13
        '
        Me.chkWrn13.AutoSize = True
        Me.chkWrn13.Location = New System.Drawing.Point(348, 42)
        Me.chkWrn13.Name = "chkWrn13"
        Me.chkWrn13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn13.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn13.TabIndex = 0
        Me.chkWrn13.Text = "Wrn13"
        Me.chkWrn13.UseVisualStyleBackColor = True
        '
        'chkWrn6
        '
        Me.chkWrn6.AutoSize = True
        Me.chkWrn6.Location = New System.Drawing.Point(354, 19)
        Me.chkWrn6.Name = "chkWrn6"
        Me.chkWrn6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn6.Size = New System.Drawing.Size(52, 17)
        Me.chkWrn6.TabIndex = 0
        Me.chkWrn6.Text = "Wrn6"
        Me.chkWrn6.UseVisualStyleBackColor = True
        '
        'chkWrn26
        '
        Me.chkWrn26.AutoSize = True
        Me.chkWrn26.Location = New System.Drawing.Point(281, 88)
        Me.chkWrn26.Name = "chkWrn26"
        Me.chkWrn26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn26.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn26.TabIndex = 0
        Me.chkWrn26.Text = "Wrn26"
        Me.chkWrn26.UseVisualStyleBackColor = True
        '
        'chkWrn19
        '
        Me.chkWrn19.AutoSize = True
        Me.chkWrn19.Location = New System.Drawing.Point(281, 65)
        Me.chkWrn19.Name = "chkWrn19"
        Me.chkWrn19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn19.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn19.TabIndex = 0
        Me.chkWrn19.Text = "Wrn19"
        Me.chkWrn19.UseVisualStyleBackColor = True
        '
        'chkWrn12
        '
        Me.chkWrn12.AutoSize = True
        Me.chkWrn12.Location = New System.Drawing.Point(281, 42)
        Me.chkWrn12.Name = "chkWrn12"
        Me.chkWrn12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn12.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn12.TabIndex = 0
        Me.chkWrn12.Text = "Wrn12"
        Me.chkWrn12.UseVisualStyleBackColor = True
        '
        'chkWrn5
        '
        Me.chkWrn5.AutoSize = True
        Me.chkWrn5.Location = New System.Drawing.Point(287, 19)
        Me.chkWrn5.Name = "chkWrn5"
        Me.chkWrn5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn5.Size = New System.Drawing.Size(52, 17)
        Me.chkWrn5.TabIndex = 0
        Me.chkWrn5.Text = "Wrn5"
        Me.chkWrn5.UseVisualStyleBackColor = True
        '
        'chkWrn32
        '
        Me.chkWrn32.AutoSize = True
        Me.chkWrn32.Location = New System.Drawing.Point(214, 111)
        Me.chkWrn32.Name = "chkWrn32"
        Me.chkWrn32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn32.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn32.TabIndex = 0
        Me.chkWrn32.Text = "Wrn32"
        Me.chkWrn32.UseVisualStyleBackColor = True
        '
        'chkWrn25
        '
        Me.chkWrn25.AutoSize = True
        Me.chkWrn25.Location = New System.Drawing.Point(214, 88)
        Me.chkWrn25.Name = "chkWrn25"
        Me.chkWrn25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn25.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn25.TabIndex = 0
        Me.chkWrn25.Text = "Wrn25"
        Me.chkWrn25.UseVisualStyleBackColor = True
        '
        'chkWrn18
        '
        Me.chkWrn18.AutoSize = True
        Me.chkWrn18.Location = New System.Drawing.Point(214, 65)
        Me.chkWrn18.Name = "chkWrn18"
        Me.chkWrn18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn18.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn18.TabIndex = 0
        Me.chkWrn18.Text = "Wrn18"
        Me.chkWrn18.UseVisualStyleBackColor = True
        '
        'chkWrn11
        '
        Me.chkWrn11.AutoSize = True
        Me.chkWrn11.Location = New System.Drawing.Point(214, 42)
        Me.chkWrn11.Name = "chkWrn11"
        Me.chkWrn11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn11.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn11.TabIndex = 0
        Me.chkWrn11.Text = "Wrn11"
        Me.chkWrn11.UseVisualStyleBackColor = True
        '
        'chkWrn4
        '
        Me.chkWrn4.AutoSize = True
        Me.chkWrn4.Location = New System.Drawing.Point(220, 19)
        Me.chkWrn4.Name = "chkWrn4"
        Me.chkWrn4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn4.Size = New System.Drawing.Size(52, 17)
        Me.chkWrn4.TabIndex = 0
        Me.chkWrn4.Text = "Wrn4"
        Me.chkWrn4.UseVisualStyleBackColor = True
        '
        'chkWrn31
        '
        Me.chkWrn31.AutoSize = True
        Me.chkWrn31.Location = New System.Drawing.Point(147, 111)
        Me.chkWrn31.Name = "chkWrn31"
        Me.chkWrn31.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn31.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn31.TabIndex = 0
        Me.chkWrn31.Text = "Wrn31"
        Me.chkWrn31.UseVisualStyleBackColor = True
        '
        'chkWrn24
        '
        Me.chkWrn24.AutoSize = True
        Me.chkWrn24.Location = New System.Drawing.Point(147, 88)
        Me.chkWrn24.Name = "chkWrn24"
        Me.chkWrn24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn24.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn24.TabIndex = 0
        Me.chkWrn24.Text = "Wrn24"
        Me.chkWrn24.UseVisualStyleBackColor = True
        '
        'chkWrn17
        '
        Me.chkWrn17.AutoSize = True
        Me.chkWrn17.Location = New System.Drawing.Point(147, 65)
        Me.chkWrn17.Name = "chkWrn17"
        Me.chkWrn17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn17.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn17.TabIndex = 0
        Me.chkWrn17.Text = "Wrn17"
        Me.chkWrn17.UseVisualStyleBackColor = True
        '
        'chkWrn10
        '
        Me.chkWrn10.AutoSize = True
        Me.chkWrn10.Location = New System.Drawing.Point(147, 42)
        Me.chkWrn10.Name = "chkWrn10"
        Me.chkWrn10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn10.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn10.TabIndex = 0
        Me.chkWrn10.Text = "Wrn10"
        Me.chkWrn10.UseVisualStyleBackColor = True
        '
        'chkWrn3
        '
        Me.chkWrn3.AutoSize = True
        Me.chkWrn3.Location = New System.Drawing.Point(153, 19)
        Me.chkWrn3.Name = "chkWrn3"
        Me.chkWrn3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn3.Size = New System.Drawing.Size(52, 17)
        Me.chkWrn3.TabIndex = 0
        Me.chkWrn3.Text = "Wrn3"
        Me.chkWrn3.UseVisualStyleBackColor = True
        '
        'chkWrn30
        '
        Me.chkWrn30.AutoSize = True
        Me.chkWrn30.Location = New System.Drawing.Point(80, 111)
        Me.chkWrn30.Name = "chkWrn30"
        Me.chkWrn30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn30.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn30.TabIndex = 0
        Me.chkWrn30.Text = "Wrn30"
        Me.chkWrn30.UseVisualStyleBackColor = True
        '
        'chkWrn23
        '
        Me.chkWrn23.AutoSize = True
        Me.chkWrn23.Location = New System.Drawing.Point(80, 88)
        Me.chkWrn23.Name = "chkWrn23"
        Me.chkWrn23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn23.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn23.TabIndex = 0
        Me.chkWrn23.Text = "Wrn23"
        Me.chkWrn23.UseVisualStyleBackColor = True
        '
        'chkWrn16
        '
        Me.chkWrn16.AutoSize = True
        Me.chkWrn16.Location = New System.Drawing.Point(80, 65)
        Me.chkWrn16.Name = "chkWrn16"
        Me.chkWrn16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn16.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn16.TabIndex = 0
        Me.chkWrn16.Text = "Wrn16"
        Me.chkWrn16.UseVisualStyleBackColor = True
        '
        'chkWrn9
        '
        Me.chkWrn9.AutoSize = True
        Me.chkWrn9.Location = New System.Drawing.Point(86, 42)
        Me.chkWrn9.Name = "chkWrn9"
        Me.chkWrn9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn9.Size = New System.Drawing.Size(52, 17)
        Me.chkWrn9.TabIndex = 0
        Me.chkWrn9.Text = "Wrn9"
        Me.chkWrn9.UseVisualStyleBackColor = True
        '
        'chkWrn29
        '
        Me.chkWrn29.AutoSize = True
        Me.chkWrn29.Location = New System.Drawing.Point(13, 111)
        Me.chkWrn29.Name = "chkWrn29"
        Me.chkWrn29.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn29.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn29.TabIndex = 0
        Me.chkWrn29.Text = "Wrn29"
        Me.chkWrn29.UseVisualStyleBackColor = True
        '
        'chkWrn22
        '
        Me.chkWrn22.AutoSize = True
        Me.chkWrn22.Location = New System.Drawing.Point(13, 88)
        Me.chkWrn22.Name = "chkWrn22"
        Me.chkWrn22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn22.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn22.TabIndex = 0
        Me.chkWrn22.Text = "Wrn22"
        Me.chkWrn22.UseVisualStyleBackColor = True
        '
        'chkWrn2
        '
        Me.chkWrn2.AutoSize = True
        Me.chkWrn2.Location = New System.Drawing.Point(86, 19)
        Me.chkWrn2.Name = "chkWrn2"
        Me.chkWrn2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn2.Size = New System.Drawing.Size(52, 17)
        Me.chkWrn2.TabIndex = 0
        Me.chkWrn2.Text = "Wrn2"
        Me.chkWrn2.UseVisualStyleBackColor = True
        '
        'chkWrn15
        '
        Me.chkWrn15.AutoSize = True
        Me.chkWrn15.Location = New System.Drawing.Point(13, 65)
        Me.chkWrn15.Name = "chkWrn15"
        Me.chkWrn15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn15.Size = New System.Drawing.Size(58, 17)
        Me.chkWrn15.TabIndex = 0
        Me.chkWrn15.Text = "Wrn15"
        Me.chkWrn15.UseVisualStyleBackColor = True
        '
        'chkWrn8
        '
        Me.chkWrn8.AutoSize = True
        Me.chkWrn8.Location = New System.Drawing.Point(19, 42)
        Me.chkWrn8.Name = "chkWrn8"
        Me.chkWrn8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn8.Size = New System.Drawing.Size(52, 17)
        Me.chkWrn8.TabIndex = 0
        Me.chkWrn8.Text = "Wrn8"
        Me.chkWrn8.UseVisualStyleBackColor = True
        '
        'chkWrn1
        '
        Me.chkWrn1.AutoSize = True
        Me.chkWrn1.Location = New System.Drawing.Point(19, 19)
        Me.chkWrn1.Name = "chkWrn1"
        Me.chkWrn1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWrn1.Size = New System.Drawing.Size(52, 17)
        Me.chkWrn1.TabIndex = 0
        Me.chkWrn1.Text = "Wrn1"
        Me.chkWrn1.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(532, 12)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(126, 22)
        Me.btnStart.TabIndex = 6
        Me.btnStart.Text = "Start Simulator"
        Me.ToolTip1.SetToolTip(Me.btnStart, "The same as ""Connect"" in CAN bus simulator menu")
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'btnStop
        '
        Me.btnStop.Location = New System.Drawing.Point(733, 11)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(122, 23)
        Me.btnStop.TabIndex = 7
        Me.btnStop.Text = "Stop Simulator"
        Me.ToolTip1.SetToolTip(Me.btnStop, "The same as ""Disconnect"" in CAN bus simulator menu")
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblDbg29)
        Me.GroupBox5.Controls.Add(Me.lblDbg23)
        Me.GroupBox5.Controls.Add(Me.lblDbg17)
        Me.GroupBox5.Controls.Add(Me.lblDbg11)
        Me.GroupBox5.Controls.Add(Me.lblDbg5)
        Me.GroupBox5.Controls.Add(Me.lblDbg28)
        Me.GroupBox5.Controls.Add(Me.lblDbg22)
        Me.GroupBox5.Controls.Add(Me.lblDbg16)
        Me.GroupBox5.Controls.Add(Me.lblDbg10)
        Me.GroupBox5.Controls.Add(Me.lblDbg4)
        Me.GroupBox5.Controls.Add(Me.lblDbg27)
        Me.GroupBox5.Controls.Add(Me.lblDbg21)
        Me.GroupBox5.Controls.Add(Me.lblDbg15)
        Me.GroupBox5.Controls.Add(Me.lblDbg9)
        Me.GroupBox5.Controls.Add(Me.lblDbg3)
        Me.GroupBox5.Controls.Add(Me.lblDbg26)
        Me.GroupBox5.Controls.Add(Me.lblDbg20)
        Me.GroupBox5.Controls.Add(Me.lblDbg14)
        Me.GroupBox5.Controls.Add(Me.lblDbg8)
        Me.GroupBox5.Controls.Add(Me.lblDbg2)
        Me.GroupBox5.Controls.Add(Me.lblDbg31)
        Me.GroupBox5.Controls.Add(Me.lblDbg25)
        Me.GroupBox5.Controls.Add(Me.lblDbg19)
        Me.GroupBox5.Controls.Add(Me.lblDbg13)
        Me.GroupBox5.Controls.Add(Me.lblDbg7)
        Me.GroupBox5.Controls.Add(Me.lblDbg1)
        Me.GroupBox5.Controls.Add(Me.Label87)
        Me.GroupBox5.Controls.Add(Me.Label75)
        Me.GroupBox5.Controls.Add(Me.Label63)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.Label86)
        Me.GroupBox5.Controls.Add(Me.Label74)
        Me.GroupBox5.Controls.Add(Me.Label62)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.Label85)
        Me.GroupBox5.Controls.Add(Me.Label73)
        Me.GroupBox5.Controls.Add(Me.Label61)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.Label84)
        Me.GroupBox5.Controls.Add(Me.Label72)
        Me.GroupBox5.Controls.Add(Me.Label60)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.Label95)
        Me.GroupBox5.Controls.Add(Me.Label83)
        Me.GroupBox5.Controls.Add(Me.Label71)
        Me.GroupBox5.Controls.Add(Me.Label59)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.lblDbg30)
        Me.GroupBox5.Controls.Add(Me.lblDbg24)
        Me.GroupBox5.Controls.Add(Me.lblDbg18)
        Me.GroupBox5.Controls.Add(Me.lblDbg12)
        Me.GroupBox5.Controls.Add(Me.Label93)
        Me.GroupBox5.Controls.Add(Me.Label81)
        Me.GroupBox5.Controls.Add(Me.Label69)
        Me.GroupBox5.Controls.Add(Me.Label57)
        Me.GroupBox5.Controls.Add(Me.lblDbg6)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.lblDbg0)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Location = New System.Drawing.Point(16, 424)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(475, 177)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Uint16 Debug Output (Hex)"
        '
        'lblDbg29
        '
        Me.lblDbg29.AutoSize = True
        Me.lblDbg29.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg29.Location = New System.Drawing.Point(438, 122)
        Me.lblDbg29.Name = "lblDbg29"
        Me.lblDbg29.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg29.TabIndex = 1
        Me.lblDbg29.Text = "00"
        '
        'lblDbg23
        '
        Me.lblDbg23.AutoSize = True
        Me.lblDbg23.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg23.Location = New System.Drawing.Point(438, 98)
        Me.lblDbg23.Name = "lblDbg23"
        Me.lblDbg23.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg23.TabIndex = 1
        Me.lblDbg23.Text = "00"
        '
        'lblDbg17
        '
        Me.lblDbg17.AutoSize = True
        Me.lblDbg17.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg17.Location = New System.Drawing.Point(438, 74)
        Me.lblDbg17.Name = "lblDbg17"
        Me.lblDbg17.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg17.TabIndex = 1
        Me.lblDbg17.Text = "00"
        '
        'lblDbg11
        '
        Me.lblDbg11.AutoSize = True
        Me.lblDbg11.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg11.Location = New System.Drawing.Point(438, 51)
        Me.lblDbg11.Name = "lblDbg11"
        Me.lblDbg11.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg11.TabIndex = 1
        Me.lblDbg11.Text = "00"
        '
        'lblDbg5
        '
        Me.lblDbg5.AutoSize = True
        Me.lblDbg5.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg5.Location = New System.Drawing.Point(438, 28)
        Me.lblDbg5.Name = "lblDbg5"
        Me.lblDbg5.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg5.TabIndex = 1
        Me.lblDbg5.Text = "00"
        '
        'lblDbg28
        '
        Me.lblDbg28.AutoSize = True
        Me.lblDbg28.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg28.Location = New System.Drawing.Point(362, 122)
        Me.lblDbg28.Name = "lblDbg28"
        Me.lblDbg28.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg28.TabIndex = 1
        Me.lblDbg28.Text = "00"
        '
        'lblDbg22
        '
        Me.lblDbg22.AutoSize = True
        Me.lblDbg22.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg22.Location = New System.Drawing.Point(362, 98)
        Me.lblDbg22.Name = "lblDbg22"
        Me.lblDbg22.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg22.TabIndex = 1
        Me.lblDbg22.Text = "00"
        '
        'lblDbg16
        '
        Me.lblDbg16.AutoSize = True
        Me.lblDbg16.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg16.Location = New System.Drawing.Point(362, 74)
        Me.lblDbg16.Name = "lblDbg16"
        Me.lblDbg16.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg16.TabIndex = 1
        Me.lblDbg16.Text = "00"
        '
        'lblDbg10
        '
        Me.lblDbg10.AutoSize = True
        Me.lblDbg10.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg10.Location = New System.Drawing.Point(362, 51)
        Me.lblDbg10.Name = "lblDbg10"
        Me.lblDbg10.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg10.TabIndex = 1
        Me.lblDbg10.Text = "00"
        '
        'lblDbg4
        '
        Me.lblDbg4.AutoSize = True
        Me.lblDbg4.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg4.Location = New System.Drawing.Point(362, 28)
        Me.lblDbg4.Name = "lblDbg4"
        Me.lblDbg4.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg4.TabIndex = 1
        Me.lblDbg4.Text = "00"
        '
        'lblDbg27
        '
        Me.lblDbg27.AutoSize = True
        Me.lblDbg27.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg27.Location = New System.Drawing.Point(287, 122)
        Me.lblDbg27.Name = "lblDbg27"
        Me.lblDbg27.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg27.TabIndex = 1
        Me.lblDbg27.Text = "00"
        '
        'lblDbg21
        '
        Me.lblDbg21.AutoSize = True
        Me.lblDbg21.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg21.Location = New System.Drawing.Point(287, 98)
        Me.lblDbg21.Name = "lblDbg21"
        Me.lblDbg21.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg21.TabIndex = 1
        Me.lblDbg21.Text = "00"
        '
        'lblDbg15
        '
        Me.lblDbg15.AutoSize = True
        Me.lblDbg15.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg15.Location = New System.Drawing.Point(287, 74)
        Me.lblDbg15.Name = "lblDbg15"
        Me.lblDbg15.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg15.TabIndex = 1
        Me.lblDbg15.Text = "00"
        '
        'lblDbg9
        '
        Me.lblDbg9.AutoSize = True
        Me.lblDbg9.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg9.Location = New System.Drawing.Point(287, 51)
        Me.lblDbg9.Name = "lblDbg9"
        Me.lblDbg9.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg9.TabIndex = 1
        Me.lblDbg9.Text = "00"
        '
        'lblDbg3
        '
        Me.lblDbg3.AutoSize = True
        Me.lblDbg3.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg3.Location = New System.Drawing.Point(287, 28)
        Me.lblDbg3.Name = "lblDbg3"
        Me.lblDbg3.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg3.TabIndex = 1
        Me.lblDbg3.Text = "00"
        '
        'lblDbg26
        '
        Me.lblDbg26.AutoSize = True
        Me.lblDbg26.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg26.Location = New System.Drawing.Point(212, 122)
        Me.lblDbg26.Name = "lblDbg26"
        Me.lblDbg26.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg26.TabIndex = 1
        Me.lblDbg26.Text = "00"
        '
        'lblDbg20
        '
        Me.lblDbg20.AutoSize = True
        Me.lblDbg20.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg20.Location = New System.Drawing.Point(212, 98)
        Me.lblDbg20.Name = "lblDbg20"
        Me.lblDbg20.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg20.TabIndex = 1
        Me.lblDbg20.Text = "00"
        '
        'lblDbg14
        '
        Me.lblDbg14.AutoSize = True
        Me.lblDbg14.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg14.Location = New System.Drawing.Point(212, 74)
        Me.lblDbg14.Name = "lblDbg14"
        Me.lblDbg14.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg14.TabIndex = 1
        Me.lblDbg14.Text = "00"
        '
        'lblDbg8
        '
        Me.lblDbg8.AutoSize = True
        Me.lblDbg8.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg8.Location = New System.Drawing.Point(212, 51)
        Me.lblDbg8.Name = "lblDbg8"
        Me.lblDbg8.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg8.TabIndex = 1
        Me.lblDbg8.Text = "00"
        '
        'lblDbg2
        '
        Me.lblDbg2.AutoSize = True
        Me.lblDbg2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg2.Location = New System.Drawing.Point(212, 28)
        Me.lblDbg2.Name = "lblDbg2"
        Me.lblDbg2.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg2.TabIndex = 1
        Me.lblDbg2.Text = "00"
        '
        'lblDbg31
        '
        Me.lblDbg31.AutoSize = True
        Me.lblDbg31.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg31.Location = New System.Drawing.Point(136, 147)
        Me.lblDbg31.Name = "lblDbg31"
        Me.lblDbg31.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg31.TabIndex = 1
        Me.lblDbg31.Text = "00"
        '
        'lblDbg25
        '
        Me.lblDbg25.AutoSize = True
        Me.lblDbg25.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg25.Location = New System.Drawing.Point(136, 122)
        Me.lblDbg25.Name = "lblDbg25"
        Me.lblDbg25.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg25.TabIndex = 1
        Me.lblDbg25.Text = "00"
        '
        'lblDbg19
        '
        Me.lblDbg19.AutoSize = True
        Me.lblDbg19.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg19.Location = New System.Drawing.Point(136, 98)
        Me.lblDbg19.Name = "lblDbg19"
        Me.lblDbg19.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg19.TabIndex = 1
        Me.lblDbg19.Text = "00"
        '
        'lblDbg13
        '
        Me.lblDbg13.AutoSize = True
        Me.lblDbg13.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg13.Location = New System.Drawing.Point(136, 74)
        Me.lblDbg13.Name = "lblDbg13"
        Me.lblDbg13.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg13.TabIndex = 1
        Me.lblDbg13.Text = "00"
        '
        'lblDbg7
        '
        Me.lblDbg7.AutoSize = True
        Me.lblDbg7.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg7.Location = New System.Drawing.Point(136, 51)
        Me.lblDbg7.Name = "lblDbg7"
        Me.lblDbg7.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg7.TabIndex = 1
        Me.lblDbg7.Text = "00"
        '
        'lblDbg1
        '
        Me.lblDbg1.AutoSize = True
        Me.lblDbg1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg1.Location = New System.Drawing.Point(136, 28)
        Me.lblDbg1.Name = "lblDbg1"
        Me.lblDbg1.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg1.TabIndex = 1
        Me.lblDbg1.Text = "00"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(399, 122)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(42, 13)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "Dbg29:"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(399, 98)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(42, 13)
        Me.Label75.TabIndex = 0
        Me.Label75.Text = "Dbg23:"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(399, 74)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(42, 13)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "Dbg17:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(399, 51)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(42, 13)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "Dbg11:"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(399, 28)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(36, 13)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "Dbg5:"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(323, 122)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(42, 13)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "Dbg28:"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(323, 98)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(42, 13)
        Me.Label74.TabIndex = 0
        Me.Label74.Text = "Dbg22:"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(323, 74)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(42, 13)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "Dbg16:"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(323, 51)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(42, 13)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "Dbg10:"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(323, 28)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(36, 13)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "Dbg4:"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(248, 122)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(42, 13)
        Me.Label85.TabIndex = 0
        Me.Label85.Text = "Dbg27:"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(248, 98)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(42, 13)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "Dbg21:"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(248, 74)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(42, 13)
        Me.Label61.TabIndex = 0
        Me.Label61.Text = "Dbg15:"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(248, 51)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(36, 13)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "Dbg9:"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(248, 28)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(36, 13)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "Dbg3:"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(173, 122)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(42, 13)
        Me.Label84.TabIndex = 0
        Me.Label84.Text = "Dbg26:"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(173, 98)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(42, 13)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "Dbg20:"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(173, 74)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(42, 13)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "Dbg14:"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(173, 51)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(36, 13)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "Dbg8:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(173, 28)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(36, 13)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Dbg2:"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(97, 147)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(42, 13)
        Me.Label95.TabIndex = 0
        Me.Label95.Text = "Dbg31:"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(97, 122)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(42, 13)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "Dbg25:"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(97, 98)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(42, 13)
        Me.Label71.TabIndex = 0
        Me.Label71.Text = "Dbg19:"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(97, 74)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(42, 13)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "Dbg13:"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(97, 51)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(36, 13)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Dbg7:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(97, 28)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(36, 13)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Dbg1:"
        '
        'lblDbg30
        '
        Me.lblDbg30.AutoSize = True
        Me.lblDbg30.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg30.Location = New System.Drawing.Point(53, 147)
        Me.lblDbg30.Name = "lblDbg30"
        Me.lblDbg30.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg30.TabIndex = 1
        Me.lblDbg30.Text = "00"
        '
        'lblDbg24
        '
        Me.lblDbg24.AutoSize = True
        Me.lblDbg24.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg24.Location = New System.Drawing.Point(53, 122)
        Me.lblDbg24.Name = "lblDbg24"
        Me.lblDbg24.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg24.TabIndex = 1
        Me.lblDbg24.Text = "00"
        '
        'lblDbg18
        '
        Me.lblDbg18.AutoSize = True
        Me.lblDbg18.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg18.Location = New System.Drawing.Point(53, 98)
        Me.lblDbg18.Name = "lblDbg18"
        Me.lblDbg18.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg18.TabIndex = 1
        Me.lblDbg18.Text = "00"
        '
        'lblDbg12
        '
        Me.lblDbg12.AutoSize = True
        Me.lblDbg12.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg12.Location = New System.Drawing.Point(53, 74)
        Me.lblDbg12.Name = "lblDbg12"
        Me.lblDbg12.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg12.TabIndex = 1
        Me.lblDbg12.Text = "00"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(14, 147)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(42, 13)
        Me.Label93.TabIndex = 0
        Me.Label93.Text = "Dbg30:"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(14, 122)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(42, 13)
        Me.Label81.TabIndex = 0
        Me.Label81.Text = "Dbg24:"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(14, 98)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(42, 13)
        Me.Label69.TabIndex = 0
        Me.Label69.Text = "Dbg18:"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(14, 74)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(42, 13)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "Dbg12:"
        '
        'lblDbg6
        '
        Me.lblDbg6.AutoSize = True
        Me.lblDbg6.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg6.Location = New System.Drawing.Point(53, 51)
        Me.lblDbg6.Name = "lblDbg6"
        Me.lblDbg6.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg6.TabIndex = 1
        Me.lblDbg6.Text = "00"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(14, 51)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(36, 13)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "Dbg6:"
        '
        'lblDbg0
        '
        Me.lblDbg0.AutoSize = True
        Me.lblDbg0.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg0.Location = New System.Drawing.Point(53, 28)
        Me.lblDbg0.Name = "lblDbg0"
        Me.lblDbg0.Size = New System.Drawing.Size(21, 14)
        Me.lblDbg0.TabIndex = 1
        Me.lblDbg0.Text = "00"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(14, 28)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(36, 13)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "Dbg0:"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lblDbgSng29)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng24)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng19)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng14)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng9)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng4)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng28)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng23)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng18)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng13)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng8)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng3)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng27)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng22)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng17)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng12)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng7)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng2)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng31)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng26)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng21)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng16)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng11)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng6)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng1)
        Me.GroupBox6.Controls.Add(Me.Label150)
        Me.GroupBox6.Controls.Add(Me.Label138)
        Me.GroupBox6.Controls.Add(Me.Label126)
        Me.GroupBox6.Controls.Add(Me.Label114)
        Me.GroupBox6.Controls.Add(Me.Label102)
        Me.GroupBox6.Controls.Add(Me.Label132)
        Me.GroupBox6.Controls.Add(Me.Label149)
        Me.GroupBox6.Controls.Add(Me.Label136)
        Me.GroupBox6.Controls.Add(Me.Label125)
        Me.GroupBox6.Controls.Add(Me.Label113)
        Me.GroupBox6.Controls.Add(Me.Label101)
        Me.GroupBox6.Controls.Add(Me.Label137)
        Me.GroupBox6.Controls.Add(Me.Label147)
        Me.GroupBox6.Controls.Add(Me.Label135)
        Me.GroupBox6.Controls.Add(Me.Label124)
        Me.GroupBox6.Controls.Add(Me.Label112)
        Me.GroupBox6.Controls.Add(Me.Label99)
        Me.GroupBox6.Controls.Add(Me.Label142)
        Me.GroupBox6.Controls.Add(Me.Label157)
        Me.GroupBox6.Controls.Add(Me.Label146)
        Me.GroupBox6.Controls.Add(Me.Label134)
        Me.GroupBox6.Controls.Add(Me.Label123)
        Me.GroupBox6.Controls.Add(Me.Label110)
        Me.GroupBox6.Controls.Add(Me.Label98)
        Me.GroupBox6.Controls.Add(Me.Label148)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng30)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng25)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng20)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng15)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng10)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng5)
        Me.GroupBox6.Controls.Add(Me.Label155)
        Me.GroupBox6.Controls.Add(Me.lblDbgSng0)
        Me.GroupBox6.Controls.Add(Me.Label144)
        Me.GroupBox6.Controls.Add(Me.Label131)
        Me.GroupBox6.Controls.Add(Me.Label120)
        Me.GroupBox6.Controls.Add(Me.Label108)
        Me.GroupBox6.Controls.Add(Me.Label96)
        Me.GroupBox6.Controls.Add(Me.Label160)
        Me.GroupBox6.Location = New System.Drawing.Point(513, 423)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(475, 191)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Float Debug Output (Dec: Single)"
        '
        'lblDbgSng29
        '
        Me.lblDbgSng29.AutoSize = True
        Me.lblDbgSng29.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng29.Location = New System.Drawing.Point(427, 148)
        Me.lblDbgSng29.Name = "lblDbgSng29"
        Me.lblDbgSng29.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng29.TabIndex = 1
        Me.lblDbgSng29.Text = "0.0"
        '
        'lblDbgSng24
        '
        Me.lblDbgSng24.AutoSize = True
        Me.lblDbgSng24.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng24.Location = New System.Drawing.Point(425, 123)
        Me.lblDbgSng24.Name = "lblDbgSng24"
        Me.lblDbgSng24.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng24.TabIndex = 1
        Me.lblDbgSng24.Text = "0.0"
        '
        'lblDbgSng19
        '
        Me.lblDbgSng19.AutoSize = True
        Me.lblDbgSng19.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng19.Location = New System.Drawing.Point(425, 99)
        Me.lblDbgSng19.Name = "lblDbgSng19"
        Me.lblDbgSng19.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng19.TabIndex = 1
        Me.lblDbgSng19.Text = "0.0"
        '
        'lblDbgSng14
        '
        Me.lblDbgSng14.AutoSize = True
        Me.lblDbgSng14.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng14.Location = New System.Drawing.Point(425, 75)
        Me.lblDbgSng14.Name = "lblDbgSng14"
        Me.lblDbgSng14.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng14.TabIndex = 1
        Me.lblDbgSng14.Text = "0.0"
        '
        'lblDbgSng9
        '
        Me.lblDbgSng9.AutoSize = True
        Me.lblDbgSng9.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng9.Location = New System.Drawing.Point(425, 52)
        Me.lblDbgSng9.Name = "lblDbgSng9"
        Me.lblDbgSng9.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng9.TabIndex = 1
        Me.lblDbgSng9.Text = "0.0"
        '
        'lblDbgSng4
        '
        Me.lblDbgSng4.AutoSize = True
        Me.lblDbgSng4.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng4.Location = New System.Drawing.Point(425, 28)
        Me.lblDbgSng4.Name = "lblDbgSng4"
        Me.lblDbgSng4.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng4.TabIndex = 1
        Me.lblDbgSng4.Text = "0.0"
        '
        'lblDbgSng28
        '
        Me.lblDbgSng28.AutoSize = True
        Me.lblDbgSng28.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng28.Location = New System.Drawing.Point(339, 148)
        Me.lblDbgSng28.Name = "lblDbgSng28"
        Me.lblDbgSng28.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng28.TabIndex = 1
        Me.lblDbgSng28.Text = "0.0"
        '
        'lblDbgSng23
        '
        Me.lblDbgSng23.AutoSize = True
        Me.lblDbgSng23.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng23.Location = New System.Drawing.Point(337, 123)
        Me.lblDbgSng23.Name = "lblDbgSng23"
        Me.lblDbgSng23.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng23.TabIndex = 1
        Me.lblDbgSng23.Text = "0.0"
        '
        'lblDbgSng18
        '
        Me.lblDbgSng18.AutoSize = True
        Me.lblDbgSng18.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng18.Location = New System.Drawing.Point(337, 99)
        Me.lblDbgSng18.Name = "lblDbgSng18"
        Me.lblDbgSng18.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng18.TabIndex = 1
        Me.lblDbgSng18.Text = "0.0"
        '
        'lblDbgSng13
        '
        Me.lblDbgSng13.AutoSize = True
        Me.lblDbgSng13.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng13.Location = New System.Drawing.Point(337, 75)
        Me.lblDbgSng13.Name = "lblDbgSng13"
        Me.lblDbgSng13.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng13.TabIndex = 1
        Me.lblDbgSng13.Text = "0.0"
        '
        'lblDbgSng8
        '
        Me.lblDbgSng8.AutoSize = True
        Me.lblDbgSng8.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng8.Location = New System.Drawing.Point(337, 52)
        Me.lblDbgSng8.Name = "lblDbgSng8"
        Me.lblDbgSng8.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng8.TabIndex = 1
        Me.lblDbgSng8.Text = "0.0"
        '
        'lblDbgSng3
        '
        Me.lblDbgSng3.AutoSize = True
        Me.lblDbgSng3.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng3.Location = New System.Drawing.Point(337, 28)
        Me.lblDbgSng3.Name = "lblDbgSng3"
        Me.lblDbgSng3.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng3.TabIndex = 1
        Me.lblDbgSng3.Text = "0.0"
        '
        'lblDbgSng27
        '
        Me.lblDbgSng27.AutoSize = True
        Me.lblDbgSng27.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng27.Location = New System.Drawing.Point(243, 148)
        Me.lblDbgSng27.Name = "lblDbgSng27"
        Me.lblDbgSng27.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng27.TabIndex = 1
        Me.lblDbgSng27.Text = "0.0"
        '
        'lblDbgSng22
        '
        Me.lblDbgSng22.AutoSize = True
        Me.lblDbgSng22.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng22.Location = New System.Drawing.Point(241, 123)
        Me.lblDbgSng22.Name = "lblDbgSng22"
        Me.lblDbgSng22.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng22.TabIndex = 1
        Me.lblDbgSng22.Text = "0.0"
        '
        'lblDbgSng17
        '
        Me.lblDbgSng17.AutoSize = True
        Me.lblDbgSng17.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng17.Location = New System.Drawing.Point(241, 99)
        Me.lblDbgSng17.Name = "lblDbgSng17"
        Me.lblDbgSng17.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng17.TabIndex = 1
        Me.lblDbgSng17.Text = "0.0"
        '
        'lblDbgSng12
        '
        Me.lblDbgSng12.AutoSize = True
        Me.lblDbgSng12.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng12.Location = New System.Drawing.Point(241, 75)
        Me.lblDbgSng12.Name = "lblDbgSng12"
        Me.lblDbgSng12.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng12.TabIndex = 1
        Me.lblDbgSng12.Text = "0.0"
        '
        'lblDbgSng7
        '
        Me.lblDbgSng7.AutoSize = True
        Me.lblDbgSng7.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng7.Location = New System.Drawing.Point(241, 52)
        Me.lblDbgSng7.Name = "lblDbgSng7"
        Me.lblDbgSng7.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng7.TabIndex = 1
        Me.lblDbgSng7.Text = "0.0"
        '
        'lblDbgSng2
        '
        Me.lblDbgSng2.AutoSize = True
        Me.lblDbgSng2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng2.Location = New System.Drawing.Point(241, 28)
        Me.lblDbgSng2.Name = "lblDbgSng2"
        Me.lblDbgSng2.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng2.TabIndex = 1
        Me.lblDbgSng2.Text = "0.0"
        '
        'lblDbgSng31
        '
        Me.lblDbgSng31.AutoSize = True
        Me.lblDbgSng31.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng31.Location = New System.Drawing.Point(150, 174)
        Me.lblDbgSng31.Name = "lblDbgSng31"
        Me.lblDbgSng31.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng31.TabIndex = 1
        Me.lblDbgSng31.Text = "0.0"
        '
        'lblDbgSng26
        '
        Me.lblDbgSng26.AutoSize = True
        Me.lblDbgSng26.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng26.Location = New System.Drawing.Point(150, 148)
        Me.lblDbgSng26.Name = "lblDbgSng26"
        Me.lblDbgSng26.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng26.TabIndex = 1
        Me.lblDbgSng26.Text = "0.0"
        '
        'lblDbgSng21
        '
        Me.lblDbgSng21.AutoSize = True
        Me.lblDbgSng21.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng21.Location = New System.Drawing.Point(148, 123)
        Me.lblDbgSng21.Name = "lblDbgSng21"
        Me.lblDbgSng21.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng21.TabIndex = 1
        Me.lblDbgSng21.Text = "0.0"
        '
        'lblDbgSng16
        '
        Me.lblDbgSng16.AutoSize = True
        Me.lblDbgSng16.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng16.Location = New System.Drawing.Point(148, 99)
        Me.lblDbgSng16.Name = "lblDbgSng16"
        Me.lblDbgSng16.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng16.TabIndex = 1
        Me.lblDbgSng16.Text = "0.0"
        '
        'lblDbgSng11
        '
        Me.lblDbgSng11.AutoSize = True
        Me.lblDbgSng11.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng11.Location = New System.Drawing.Point(148, 75)
        Me.lblDbgSng11.Name = "lblDbgSng11"
        Me.lblDbgSng11.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng11.TabIndex = 1
        Me.lblDbgSng11.Text = "0.0"
        '
        'lblDbgSng6
        '
        Me.lblDbgSng6.AutoSize = True
        Me.lblDbgSng6.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng6.Location = New System.Drawing.Point(148, 52)
        Me.lblDbgSng6.Name = "lblDbgSng6"
        Me.lblDbgSng6.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng6.TabIndex = 1
        Me.lblDbgSng6.Text = "0.0"
        '
        'lblDbgSng1
        '
        Me.lblDbgSng1.AutoSize = True
        Me.lblDbgSng1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng1.Location = New System.Drawing.Point(148, 28)
        Me.lblDbgSng1.Name = "lblDbgSng1"
        Me.lblDbgSng1.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng1.TabIndex = 1
        Me.lblDbgSng1.Text = "0.0"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(388, 148)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(42, 13)
        Me.Label150.TabIndex = 0
        Me.Label150.Text = "Dbg29:"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(386, 123)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(42, 13)
        Me.Label138.TabIndex = 0
        Me.Label138.Text = "Dbg24:"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(386, 99)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(42, 13)
        Me.Label126.TabIndex = 0
        Me.Label126.Text = "Dbg19:"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(386, 75)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(42, 13)
        Me.Label114.TabIndex = 0
        Me.Label114.Text = "Dbg14:"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(386, 52)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(36, 13)
        Me.Label102.TabIndex = 0
        Me.Label102.Text = "Dbg9:"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(386, 28)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(36, 13)
        Me.Label132.TabIndex = 0
        Me.Label132.Text = "Dbg4:"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(300, 148)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(42, 13)
        Me.Label149.TabIndex = 0
        Me.Label149.Text = "Dbg28:"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(298, 123)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(42, 13)
        Me.Label136.TabIndex = 0
        Me.Label136.Text = "Dbg23:"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(298, 99)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(42, 13)
        Me.Label125.TabIndex = 0
        Me.Label125.Text = "Dbg18:"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(298, 75)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(42, 13)
        Me.Label113.TabIndex = 0
        Me.Label113.Text = "Dbg13:"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(298, 52)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(36, 13)
        Me.Label101.TabIndex = 0
        Me.Label101.Text = "Dbg8:"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(298, 28)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(36, 13)
        Me.Label137.TabIndex = 0
        Me.Label137.Text = "Dbg3:"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(204, 148)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(42, 13)
        Me.Label147.TabIndex = 0
        Me.Label147.Text = "Dbg27:"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(202, 123)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(42, 13)
        Me.Label135.TabIndex = 0
        Me.Label135.Text = "Dbg22:"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(202, 99)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(42, 13)
        Me.Label124.TabIndex = 0
        Me.Label124.Text = "Dbg17:"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(202, 75)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(42, 13)
        Me.Label112.TabIndex = 0
        Me.Label112.Text = "Dbg12:"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(202, 52)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(36, 13)
        Me.Label99.TabIndex = 0
        Me.Label99.Text = "Dbg7:"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(202, 28)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(36, 13)
        Me.Label142.TabIndex = 0
        Me.Label142.Text = "Dbg2:"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(111, 174)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(42, 13)
        Me.Label157.TabIndex = 0
        Me.Label157.Text = "Dbg31:"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(111, 148)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(42, 13)
        Me.Label146.TabIndex = 0
        Me.Label146.Text = "Dbg26:"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(109, 123)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(42, 13)
        Me.Label134.TabIndex = 0
        Me.Label134.Text = "Dbg21:"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(109, 99)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(42, 13)
        Me.Label123.TabIndex = 0
        Me.Label123.Text = "Dbg16:"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(109, 75)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(42, 13)
        Me.Label110.TabIndex = 0
        Me.Label110.Text = "Dbg11:"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(109, 52)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(36, 13)
        Me.Label98.TabIndex = 0
        Me.Label98.Text = "Dbg6:"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(109, 28)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(36, 13)
        Me.Label148.TabIndex = 0
        Me.Label148.Text = "Dbg1:"
        '
        'lblDbgSng30
        '
        Me.lblDbgSng30.AutoSize = True
        Me.lblDbgSng30.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng30.Location = New System.Drawing.Point(55, 174)
        Me.lblDbgSng30.Name = "lblDbgSng30"
        Me.lblDbgSng30.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng30.TabIndex = 1
        Me.lblDbgSng30.Text = "0.0"
        '
        'lblDbgSng25
        '
        Me.lblDbgSng25.AutoSize = True
        Me.lblDbgSng25.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng25.Location = New System.Drawing.Point(55, 148)
        Me.lblDbgSng25.Name = "lblDbgSng25"
        Me.lblDbgSng25.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng25.TabIndex = 1
        Me.lblDbgSng25.Text = "0.0"
        '
        'lblDbgSng20
        '
        Me.lblDbgSng20.AutoSize = True
        Me.lblDbgSng20.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng20.Location = New System.Drawing.Point(53, 123)
        Me.lblDbgSng20.Name = "lblDbgSng20"
        Me.lblDbgSng20.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng20.TabIndex = 1
        Me.lblDbgSng20.Text = "0.0"
        '
        'lblDbgSng15
        '
        Me.lblDbgSng15.AutoSize = True
        Me.lblDbgSng15.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng15.Location = New System.Drawing.Point(53, 99)
        Me.lblDbgSng15.Name = "lblDbgSng15"
        Me.lblDbgSng15.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng15.TabIndex = 1
        Me.lblDbgSng15.Text = "0.0"
        '
        'lblDbgSng10
        '
        Me.lblDbgSng10.AutoSize = True
        Me.lblDbgSng10.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng10.Location = New System.Drawing.Point(53, 75)
        Me.lblDbgSng10.Name = "lblDbgSng10"
        Me.lblDbgSng10.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng10.TabIndex = 1
        Me.lblDbgSng10.Text = "0.0"
        '
        'lblDbgSng5
        '
        Me.lblDbgSng5.AutoSize = True
        Me.lblDbgSng5.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng5.Location = New System.Drawing.Point(53, 52)
        Me.lblDbgSng5.Name = "lblDbgSng5"
        Me.lblDbgSng5.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng5.TabIndex = 1
        Me.lblDbgSng5.Text = "0.0"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(16, 174)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(42, 13)
        Me.Label155.TabIndex = 0
        Me.Label155.Text = "Dbg30:"
        '
        'lblDbgSng0
        '
        Me.lblDbgSng0.AutoSize = True
        Me.lblDbgSng0.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbgSng0.Location = New System.Drawing.Point(53, 28)
        Me.lblDbgSng0.Name = "lblDbgSng0"
        Me.lblDbgSng0.Size = New System.Drawing.Size(28, 14)
        Me.lblDbgSng0.TabIndex = 1
        Me.lblDbgSng0.Text = "0.0"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(16, 148)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(42, 13)
        Me.Label144.TabIndex = 0
        Me.Label144.Text = "Dbg25:"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(14, 123)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(42, 13)
        Me.Label131.TabIndex = 0
        Me.Label131.Text = "Dbg20:"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(14, 99)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(42, 13)
        Me.Label120.TabIndex = 0
        Me.Label120.Text = "Dbg15:"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(14, 75)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(42, 13)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "Dbg10:"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(14, 52)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(36, 13)
        Me.Label96.TabIndex = 0
        Me.Label96.Text = "Dbg5:"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(14, 28)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(36, 13)
        Me.Label160.TabIndex = 0
        Me.Label160.Text = "Dbg0:"
        '
        'tim4ReceivedData
        '
        Me.tim4ReceivedData.Enabled = True
        Me.tim4ReceivedData.Interval = 200
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1004, 626)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbWhichDevice)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
