' InitializeComponent of frmDigitalInput, written for the first build (the first commit has none): the
' controls the code uses or handles, named and in the containers the code expects, with the presets it
' relies on. No positions are given in the code, so the containers flow their children.
Partial Class frmDigitalInput
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.ModbusRTU = New AdvancedHMIDrivers.ModbusRTUCom(Me._components)
        Me.ModbusTcp = New AdvancedHMIDrivers.ModbusTCPCom(Me._components)
        Me.ScanTimer = New System.Windows.Forms.Timer(Me._components)
        Me.ConnectionTimer = New System.Windows.Forms.Timer(Me._components)
        Me.Panel29 = New System.Windows.Forms.FlowLayoutPanel()
        Me.FormChangeButton1 = New FormChangeButton()
        Me.cmbTime = New System.Windows.Forms.ComboBox()
        Me.Panel30 = New System.Windows.Forms.FlowLayoutPanel()
        Me.imgConnect = New System.Windows.Forms.PictureBox()
        Me.Panel54 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblNumberOfPage = New System.Windows.Forms.Label()
        Me.panlButton = New System.Windows.Forms.FlowLayoutPanel()
        Me.Button100 = New System.Windows.Forms.Button()
        Me.Button101 = New System.Windows.Forms.Button()
        Me.Butto102 = New System.Windows.Forms.Button()
        Me.Button103 = New System.Windows.Forms.Button()
        Me.Button104 = New System.Windows.Forms.Button()
        Me.Button105 = New System.Windows.Forms.Button()
        Me.Button106 = New System.Windows.Forms.Button()
        Me.Button107 = New System.Windows.Forms.Button()
        Me.Button108 = New System.Windows.Forms.Button()
        Me.Button109 = New System.Windows.Forms.Button()
        Me.Button110 = New System.Windows.Forms.Button()
        Me.Button111 = New System.Windows.Forms.Button()
        Me.Button112 = New System.Windows.Forms.Button()
        Me.Button113 = New System.Windows.Forms.Button()
        Me.Button114 = New System.Windows.Forms.Button()
        Me.Button115 = New System.Windows.Forms.Button()
        Me.Button116 = New System.Windows.Forms.Button()
        Me.Button117 = New System.Windows.Forms.Button()
        Me.Button118 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button120 = New System.Windows.Forms.Button()
        Me.Button121 = New System.Windows.Forms.Button()
        Me.Button122 = New System.Windows.Forms.Button()
        Me.Button123 = New System.Windows.Forms.Button()
        Me.Button124 = New System.Windows.Forms.Button()
        Me.Button125 = New System.Windows.Forms.Button()
        Me.Button126 = New System.Windows.Forms.Button()
        Me.Button127 = New System.Windows.Forms.Button()
        Me.Button128 = New System.Windows.Forms.Button()
        Me.Button129 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel1000 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel1001 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Panel1002 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Panel1003 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Panel1004 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Panel1005 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Panel1006 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Panel1007 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Panel1008 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Panel1009 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Panel1010 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Panel1011 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Panel1012 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Panel1013 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Panel1014 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Panel1015 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Panel1016 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Panel1017 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Panel1018 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Panel1019 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Panel1020 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Panel1021 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Panel1022 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Panel1023 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Panel1024 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label224 = New System.Windows.Forms.Label()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Panel1025 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Panel1026 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label226 = New System.Windows.Forms.Label()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Panel1027 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label227 = New System.Windows.Forms.Label()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Panel1028 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Panel1029 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Panel1030 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Panel1031 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Panel1032 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Panel1033 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label233 = New System.Windows.Forms.Label()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Panel1034 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label234 = New System.Windows.Forms.Label()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Panel1035 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label235 = New System.Windows.Forms.Label()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Panel1036 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label236 = New System.Windows.Forms.Label()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Panel1037 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label237 = New System.Windows.Forms.Label()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Panel1038 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label238 = New System.Windows.Forms.Label()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Panel1039 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label239 = New System.Windows.Forms.Label()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Panel1040 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Panel1041 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Panel1042 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.Panel1043 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.Panel1044 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label244 = New System.Windows.Forms.Label()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Panel1045 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.Panel1046 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.Panel1047 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        CType(Me.ModbusRTU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModbusTcp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ModbusRTU
        '
        Me.ModbusRTU.BaudRate = 19200
        Me.ModbusRTU.DataBits = 8
        Me.ModbusRTU.DisableSubscriptions = False
        Me.ModbusRTU.EnableLogging = False
        Me.ModbusRTU.IniFileName = ""
        Me.ModbusRTU.IniFileSection = Nothing
        Me.ModbusRTU.MaxReadGroupSize = CType(20, Long)
        Me.ModbusRTU.Parity = System.IO.Ports.Parity.None
        Me.ModbusRTU.PollRateOverride = 1000
        Me.ModbusRTU.PortName = ""
        Me.ModbusRTU.StationAddress = CType(247, Byte)
        Me.ModbusRTU.StopBits = System.IO.Ports.StopBits.One
        Me.ModbusRTU.SwapBytes = True
        Me.ModbusRTU.SwapWords = False
        Me.ModbusRTU.TimeOut = CType(1000, Long)
        '
        'ModbusTcp
        '
        Me.ModbusTcp.DisableSubscriptions = False
        Me.ModbusTcp.IniFileName = ""
        Me.ModbusTcp.IniFileSection = Nothing
        Me.ModbusTcp.IPAddress = ""
        Me.ModbusTcp.MaxReadGroupSize = CType(20, Long)
        Me.ModbusTcp.PollRateOverride = 1000
        Me.ModbusTcp.SwapBytes = True
        Me.ModbusTcp.SwapWords = False
        Me.ModbusTcp.TcpipPort = CType(502, UShort)
        Me.ModbusTcp.TimeOut = CType(1000, Long)
        Me.ModbusTcp.UnitId = CType(247, Byte)
        '
        'ScanTimer
        '
        Me.ScanTimer.Interval = 2000
        '
        'ConnectionTimer
        '
        Me.ConnectionTimer.Interval = 2000
        '
        'Panel29
        '
        Me.Panel29.AutoSize = True
        Me.Panel29.Controls.Add(Me.FormChangeButton1)
        Me.Panel29.Controls.Add(Me.cmbTime)
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel29.Name = "Panel29"
        '
        'FormChangeButton1
        '
        Me.FormChangeButton1.AutoSize = True
        Me.FormChangeButton1.FormToOpen = GetType(MainForm)
        Me.FormChangeButton1.Name = "FormChangeButton1"
        Me.FormChangeButton1.Text = "Home"
        Me.FormChangeButton1.UseVisualStyleBackColor = True
        '
        'cmbTime
        '
        Me.cmbTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTime.FormattingEnabled = True
        Me.cmbTime.Items.AddRange(New Object() {"2", "3", "4", "5"})
        Me.cmbTime.Name = "cmbTime"
        '
        'Panel30
        '
        Me.Panel30.AutoSize = True
        Me.Panel30.Controls.Add(Me.imgConnect)
        Me.Panel30.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel30.Name = "Panel30"
        '
        'imgConnect
        '
        Me.imgConnect.Name = "imgConnect"
        Me.imgConnect.Size = New System.Drawing.Size(24, 24)
        Me.imgConnect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgConnect.TabStop = False
        '
        'Panel54
        '
        Me.Panel54.AutoSize = True
        Me.Panel54.Controls.Add(Me.lblNumberOfPage)
        Me.Panel54.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel54.Name = "Panel54"
        '
        'lblNumberOfPage
        '
        Me.lblNumberOfPage.AutoSize = True
        Me.lblNumberOfPage.Name = "lblNumberOfPage"
        '
        'panlButton
        '
        Me.panlButton.AutoSize = True
        Me.panlButton.Controls.Add(Me.Button100)
        Me.panlButton.Controls.Add(Me.Button101)
        Me.panlButton.Controls.Add(Me.Butto102)
        Me.panlButton.Controls.Add(Me.Button103)
        Me.panlButton.Controls.Add(Me.Button104)
        Me.panlButton.Controls.Add(Me.Button105)
        Me.panlButton.Controls.Add(Me.Button106)
        Me.panlButton.Controls.Add(Me.Button107)
        Me.panlButton.Controls.Add(Me.Button108)
        Me.panlButton.Controls.Add(Me.Button109)
        Me.panlButton.Controls.Add(Me.Button110)
        Me.panlButton.Controls.Add(Me.Button111)
        Me.panlButton.Controls.Add(Me.Button112)
        Me.panlButton.Controls.Add(Me.Button113)
        Me.panlButton.Controls.Add(Me.Button114)
        Me.panlButton.Controls.Add(Me.Button115)
        Me.panlButton.Controls.Add(Me.Button116)
        Me.panlButton.Controls.Add(Me.Button117)
        Me.panlButton.Controls.Add(Me.Button118)
        Me.panlButton.Controls.Add(Me.Button19)
        Me.panlButton.Controls.Add(Me.Button120)
        Me.panlButton.Controls.Add(Me.Button121)
        Me.panlButton.Controls.Add(Me.Button122)
        Me.panlButton.Controls.Add(Me.Button123)
        Me.panlButton.Controls.Add(Me.Button124)
        Me.panlButton.Controls.Add(Me.Button125)
        Me.panlButton.Controls.Add(Me.Button126)
        Me.panlButton.Controls.Add(Me.Button127)
        Me.panlButton.Controls.Add(Me.Button128)
        Me.panlButton.Controls.Add(Me.Button129)
        Me.panlButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.panlButton.Name = "panlButton"
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.Color.Silver
        Me.Button100.Name = "Button100"
        Me.Button100.Text = "Page 1"
        Me.Button100.UseVisualStyleBackColor = False
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.Silver
        Me.Button101.Name = "Button101"
        Me.Button101.Text = "Page 2"
        Me.Button101.UseVisualStyleBackColor = False
        '
        'Butto102
        '
        Me.Butto102.BackColor = System.Drawing.Color.Silver
        Me.Butto102.Name = "Butto102"
        Me.Butto102.Text = "Page 3"
        Me.Butto102.UseVisualStyleBackColor = False
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.Silver
        Me.Button103.Name = "Button103"
        Me.Button103.Text = "Page 4"
        Me.Button103.UseVisualStyleBackColor = False
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.Silver
        Me.Button104.Name = "Button104"
        Me.Button104.Text = "Page 5"
        Me.Button104.UseVisualStyleBackColor = False
        '
        'Button105
        '
        Me.Button105.BackColor = System.Drawing.Color.Silver
        Me.Button105.Name = "Button105"
        Me.Button105.Text = "Page 6"
        Me.Button105.UseVisualStyleBackColor = False
        '
        'Button106
        '
        Me.Button106.BackColor = System.Drawing.Color.Silver
        Me.Button106.Name = "Button106"
        Me.Button106.Text = "Page 7"
        Me.Button106.UseVisualStyleBackColor = False
        '
        'Button107
        '
        Me.Button107.BackColor = System.Drawing.Color.Silver
        Me.Button107.Name = "Button107"
        Me.Button107.Text = "Page 8"
        Me.Button107.UseVisualStyleBackColor = False
        '
        'Button108
        '
        Me.Button108.BackColor = System.Drawing.Color.Silver
        Me.Button108.Name = "Button108"
        Me.Button108.Text = "Page 9"
        Me.Button108.UseVisualStyleBackColor = False
        '
        'Button109
        '
        Me.Button109.BackColor = System.Drawing.Color.Silver
        Me.Button109.Name = "Button109"
        Me.Button109.Text = "Page 10"
        Me.Button109.UseVisualStyleBackColor = False
        '
        'Button110
        '
        Me.Button110.BackColor = System.Drawing.Color.Silver
        Me.Button110.Name = "Button110"
        Me.Button110.Text = "Page 11"
        Me.Button110.UseVisualStyleBackColor = False
        '
        'Button111
        '
        Me.Button111.BackColor = System.Drawing.Color.Silver
        Me.Button111.Name = "Button111"
        Me.Button111.Text = "Page 12"
        Me.Button111.UseVisualStyleBackColor = False
        '
        'Button112
        '
        Me.Button112.BackColor = System.Drawing.Color.Silver
        Me.Button112.Name = "Button112"
        Me.Button112.Text = "Page 13"
        Me.Button112.UseVisualStyleBackColor = False
        '
        'Button113
        '
        Me.Button113.BackColor = System.Drawing.Color.Silver
        Me.Button113.Name = "Button113"
        Me.Button113.Text = "Page 14"
        Me.Button113.UseVisualStyleBackColor = False
        '
        'Button114
        '
        Me.Button114.BackColor = System.Drawing.Color.Silver
        Me.Button114.Name = "Button114"
        Me.Button114.Text = "Page 15"
        Me.Button114.UseVisualStyleBackColor = False
        '
        'Button115
        '
        Me.Button115.BackColor = System.Drawing.Color.Silver
        Me.Button115.Name = "Button115"
        Me.Button115.Text = "Page 16"
        Me.Button115.UseVisualStyleBackColor = False
        '
        'Button116
        '
        Me.Button116.BackColor = System.Drawing.Color.Silver
        Me.Button116.Name = "Button116"
        Me.Button116.Text = "Page 17"
        Me.Button116.UseVisualStyleBackColor = False
        '
        'Button117
        '
        Me.Button117.BackColor = System.Drawing.Color.Silver
        Me.Button117.Name = "Button117"
        Me.Button117.Text = "Page 18"
        Me.Button117.UseVisualStyleBackColor = False
        '
        'Button118
        '
        Me.Button118.BackColor = System.Drawing.Color.Silver
        Me.Button118.Name = "Button118"
        Me.Button118.Text = "Page 19"
        Me.Button118.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Silver
        Me.Button19.Name = "Button19"
        Me.Button19.Text = "Page 20"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button120
        '
        Me.Button120.BackColor = System.Drawing.Color.Silver
        Me.Button120.Name = "Button120"
        Me.Button120.Text = "Page 21"
        Me.Button120.UseVisualStyleBackColor = False
        '
        'Button121
        '
        Me.Button121.BackColor = System.Drawing.Color.Silver
        Me.Button121.Name = "Button121"
        Me.Button121.Text = "Page 22"
        Me.Button121.UseVisualStyleBackColor = False
        '
        'Button122
        '
        Me.Button122.BackColor = System.Drawing.Color.Silver
        Me.Button122.Name = "Button122"
        Me.Button122.Text = "Page 23"
        Me.Button122.UseVisualStyleBackColor = False
        '
        'Button123
        '
        Me.Button123.BackColor = System.Drawing.Color.Silver
        Me.Button123.Name = "Button123"
        Me.Button123.Text = "Page 24"
        Me.Button123.UseVisualStyleBackColor = False
        '
        'Button124
        '
        Me.Button124.BackColor = System.Drawing.Color.Silver
        Me.Button124.Name = "Button124"
        Me.Button124.Text = "Page 25"
        Me.Button124.UseVisualStyleBackColor = False
        '
        'Button125
        '
        Me.Button125.BackColor = System.Drawing.Color.Silver
        Me.Button125.Name = "Button125"
        Me.Button125.Text = "Page 26"
        Me.Button125.UseVisualStyleBackColor = False
        '
        'Button126
        '
        Me.Button126.BackColor = System.Drawing.Color.Silver
        Me.Button126.Name = "Button126"
        Me.Button126.Text = "Page 27"
        Me.Button126.UseVisualStyleBackColor = False
        '
        'Button127
        '
        Me.Button127.BackColor = System.Drawing.Color.Silver
        Me.Button127.Name = "Button127"
        Me.Button127.Text = "Page 28"
        Me.Button127.UseVisualStyleBackColor = False
        '
        'Button128
        '
        Me.Button128.BackColor = System.Drawing.Color.Silver
        Me.Button128.Name = "Button128"
        Me.Button128.Text = "Page 29"
        Me.Button128.UseVisualStyleBackColor = False
        '
        'Button129
        '
        Me.Button129.BackColor = System.Drawing.Color.Silver
        Me.Button129.Name = "Button129"
        Me.Button129.Text = "Page 30"
        Me.Button129.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Panel1000)
        Me.Panel1.Controls.Add(Me.Panel1001)
        Me.Panel1.Controls.Add(Me.Panel1002)
        Me.Panel1.Controls.Add(Me.Panel1003)
        Me.Panel1.Controls.Add(Me.Panel1004)
        Me.Panel1.Controls.Add(Me.Panel1005)
        Me.Panel1.Controls.Add(Me.Panel1006)
        Me.Panel1.Controls.Add(Me.Panel1007)
        Me.Panel1.Controls.Add(Me.Panel1008)
        Me.Panel1.Controls.Add(Me.Panel1009)
        Me.Panel1.Controls.Add(Me.Panel1010)
        Me.Panel1.Controls.Add(Me.Panel1011)
        Me.Panel1.Controls.Add(Me.Panel1012)
        Me.Panel1.Controls.Add(Me.Panel1013)
        Me.Panel1.Controls.Add(Me.Panel1014)
        Me.Panel1.Controls.Add(Me.Panel1015)
        Me.Panel1.Controls.Add(Me.Panel1016)
        Me.Panel1.Controls.Add(Me.Panel1017)
        Me.Panel1.Controls.Add(Me.Panel1018)
        Me.Panel1.Controls.Add(Me.Panel1019)
        Me.Panel1.Controls.Add(Me.Panel1020)
        Me.Panel1.Controls.Add(Me.Panel1021)
        Me.Panel1.Controls.Add(Me.Panel1022)
        Me.Panel1.Controls.Add(Me.Panel1023)
        Me.Panel1.Controls.Add(Me.Panel1024)
        Me.Panel1.Controls.Add(Me.Panel1025)
        Me.Panel1.Controls.Add(Me.Panel1026)
        Me.Panel1.Controls.Add(Me.Panel1027)
        Me.Panel1.Controls.Add(Me.Panel1028)
        Me.Panel1.Controls.Add(Me.Panel1029)
        Me.Panel1.Controls.Add(Me.Panel1030)
        Me.Panel1.Controls.Add(Me.Panel1031)
        Me.Panel1.Controls.Add(Me.Panel1032)
        Me.Panel1.Controls.Add(Me.Panel1033)
        Me.Panel1.Controls.Add(Me.Panel1034)
        Me.Panel1.Controls.Add(Me.Panel1035)
        Me.Panel1.Controls.Add(Me.Panel1036)
        Me.Panel1.Controls.Add(Me.Panel1037)
        Me.Panel1.Controls.Add(Me.Panel1038)
        Me.Panel1.Controls.Add(Me.Panel1039)
        Me.Panel1.Controls.Add(Me.Panel1040)
        Me.Panel1.Controls.Add(Me.Panel1041)
        Me.Panel1.Controls.Add(Me.Panel1042)
        Me.Panel1.Controls.Add(Me.Panel1043)
        Me.Panel1.Controls.Add(Me.Panel1044)
        Me.Panel1.Controls.Add(Me.Panel1045)
        Me.Panel1.Controls.Add(Me.Panel1046)
        Me.Panel1.Controls.Add(Me.Panel1047)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        CType(Me.Panel1, System.Windows.Forms.FlowLayoutPanel).FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.Panel1.Name = "Panel1"
        '
        'Panel1000
        '
        Me.Panel1000.AutoSize = True
        Me.Panel1000.Controls.Add(Me.Label200)
        Me.Panel1000.Controls.Add(Me.PictureBox1)
        Me.Panel1000.Controls.Add(Me.Label100)
        Me.Panel1000.Controls.Add(Me.TextBox1)
        Me.Panel1000.Name = "Panel1000"
        CType(Me.Panel1000, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Name = "Label200"
        '
        'PictureBox1
        '
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabStop = False
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Name = "Label100"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        '
        'Panel1001
        '
        Me.Panel1001.AutoSize = True
        Me.Panel1001.Controls.Add(Me.Label201)
        Me.Panel1001.Controls.Add(Me.PictureBox2)
        Me.Panel1001.Controls.Add(Me.Label101)
        Me.Panel1001.Controls.Add(Me.TextBox2)
        Me.Panel1001.Name = "Panel1001"
        CType(Me.Panel1001, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Name = "Label201"
        '
        'PictureBox2
        '
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabStop = False
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Name = "Label101"
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        '
        'Panel1002
        '
        Me.Panel1002.AutoSize = True
        Me.Panel1002.Controls.Add(Me.Label202)
        Me.Panel1002.Controls.Add(Me.PictureBox3)
        Me.Panel1002.Controls.Add(Me.Label102)
        Me.Panel1002.Controls.Add(Me.TextBox3)
        Me.Panel1002.Name = "Panel1002"
        CType(Me.Panel1002, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Name = "Label202"
        '
        'PictureBox3
        '
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabStop = False
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Name = "Label102"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        '
        'Panel1003
        '
        Me.Panel1003.AutoSize = True
        Me.Panel1003.Controls.Add(Me.Label203)
        Me.Panel1003.Controls.Add(Me.PictureBox4)
        Me.Panel1003.Controls.Add(Me.Label103)
        Me.Panel1003.Controls.Add(Me.TextBox4)
        Me.Panel1003.Name = "Panel1003"
        CType(Me.Panel1003, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Name = "Label203"
        '
        'PictureBox4
        '
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabStop = False
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Name = "Label103"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        '
        'Panel1004
        '
        Me.Panel1004.AutoSize = True
        Me.Panel1004.Controls.Add(Me.Label204)
        Me.Panel1004.Controls.Add(Me.PictureBox5)
        Me.Panel1004.Controls.Add(Me.Label104)
        Me.Panel1004.Controls.Add(Me.TextBox5)
        Me.Panel1004.Name = "Panel1004"
        CType(Me.Panel1004, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Name = "Label204"
        '
        'PictureBox5
        '
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabStop = False
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Name = "Label104"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        '
        'Panel1005
        '
        Me.Panel1005.AutoSize = True
        Me.Panel1005.Controls.Add(Me.Label205)
        Me.Panel1005.Controls.Add(Me.PictureBox6)
        Me.Panel1005.Controls.Add(Me.Label105)
        Me.Panel1005.Controls.Add(Me.TextBox6)
        Me.Panel1005.Name = "Panel1005"
        CType(Me.Panel1005, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Name = "Label205"
        '
        'PictureBox6
        '
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabStop = False
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Name = "Label105"
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        '
        'Panel1006
        '
        Me.Panel1006.AutoSize = True
        Me.Panel1006.Controls.Add(Me.Label206)
        Me.Panel1006.Controls.Add(Me.PictureBox7)
        Me.Panel1006.Controls.Add(Me.Label106)
        Me.Panel1006.Controls.Add(Me.TextBox7)
        Me.Panel1006.Name = "Panel1006"
        CType(Me.Panel1006, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Name = "Label206"
        '
        'PictureBox7
        '
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabStop = False
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Name = "Label106"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        '
        'Panel1007
        '
        Me.Panel1007.AutoSize = True
        Me.Panel1007.Controls.Add(Me.Label207)
        Me.Panel1007.Controls.Add(Me.PictureBox8)
        Me.Panel1007.Controls.Add(Me.Label107)
        Me.Panel1007.Controls.Add(Me.TextBox8)
        Me.Panel1007.Name = "Panel1007"
        CType(Me.Panel1007, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Name = "Label207"
        '
        'PictureBox8
        '
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabStop = False
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Name = "Label107"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        '
        'Panel1008
        '
        Me.Panel1008.AutoSize = True
        Me.Panel1008.Controls.Add(Me.Label208)
        Me.Panel1008.Controls.Add(Me.PictureBox9)
        Me.Panel1008.Controls.Add(Me.Label108)
        Me.Panel1008.Controls.Add(Me.TextBox9)
        Me.Panel1008.Name = "Panel1008"
        CType(Me.Panel1008, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Name = "Label208"
        '
        'PictureBox9
        '
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabStop = False
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Name = "Label108"
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        '
        'Panel1009
        '
        Me.Panel1009.AutoSize = True
        Me.Panel1009.Controls.Add(Me.Label209)
        Me.Panel1009.Controls.Add(Me.PictureBox10)
        Me.Panel1009.Controls.Add(Me.Label109)
        Me.Panel1009.Controls.Add(Me.TextBox10)
        Me.Panel1009.Name = "Panel1009"
        CType(Me.Panel1009, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Name = "Label209"
        '
        'PictureBox10
        '
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabStop = False
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Name = "Label109"
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        '
        'Panel1010
        '
        Me.Panel1010.AutoSize = True
        Me.Panel1010.Controls.Add(Me.Label210)
        Me.Panel1010.Controls.Add(Me.PictureBox11)
        Me.Panel1010.Controls.Add(Me.Label110)
        Me.Panel1010.Controls.Add(Me.TextBox11)
        Me.Panel1010.Name = "Panel1010"
        CType(Me.Panel1010, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Name = "Label210"
        '
        'PictureBox11
        '
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabStop = False
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Name = "Label110"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        '
        'Panel1011
        '
        Me.Panel1011.AutoSize = True
        Me.Panel1011.Controls.Add(Me.Label211)
        Me.Panel1011.Controls.Add(Me.PictureBox12)
        Me.Panel1011.Controls.Add(Me.Label111)
        Me.Panel1011.Controls.Add(Me.TextBox12)
        Me.Panel1011.Name = "Panel1011"
        CType(Me.Panel1011, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Name = "Label211"
        '
        'PictureBox12
        '
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabStop = False
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Name = "Label111"
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        '
        'Panel1012
        '
        Me.Panel1012.AutoSize = True
        Me.Panel1012.Controls.Add(Me.Label212)
        Me.Panel1012.Controls.Add(Me.PictureBox13)
        Me.Panel1012.Controls.Add(Me.Label112)
        Me.Panel1012.Controls.Add(Me.TextBox13)
        Me.Panel1012.Name = "Panel1012"
        CType(Me.Panel1012, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Name = "Label212"
        '
        'PictureBox13
        '
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabStop = False
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Name = "Label112"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        '
        'Panel1013
        '
        Me.Panel1013.AutoSize = True
        Me.Panel1013.Controls.Add(Me.Label213)
        Me.Panel1013.Controls.Add(Me.PictureBox14)
        Me.Panel1013.Controls.Add(Me.Label113)
        Me.Panel1013.Controls.Add(Me.TextBox14)
        Me.Panel1013.Name = "Panel1013"
        CType(Me.Panel1013, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Name = "Label213"
        '
        'PictureBox14
        '
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabStop = False
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Name = "Label113"
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        '
        'Panel1014
        '
        Me.Panel1014.AutoSize = True
        Me.Panel1014.Controls.Add(Me.Label214)
        Me.Panel1014.Controls.Add(Me.PictureBox15)
        Me.Panel1014.Controls.Add(Me.Label114)
        Me.Panel1014.Controls.Add(Me.TextBox15)
        Me.Panel1014.Name = "Panel1014"
        CType(Me.Panel1014, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Name = "Label214"
        '
        'PictureBox15
        '
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabStop = False
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Name = "Label114"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        '
        'Panel1015
        '
        Me.Panel1015.AutoSize = True
        Me.Panel1015.Controls.Add(Me.Label215)
        Me.Panel1015.Controls.Add(Me.PictureBox16)
        Me.Panel1015.Controls.Add(Me.Label115)
        Me.Panel1015.Controls.Add(Me.TextBox16)
        Me.Panel1015.Name = "Panel1015"
        CType(Me.Panel1015, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Name = "Label215"
        '
        'PictureBox16
        '
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabStop = False
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Name = "Label115"
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        '
        'Panel1016
        '
        Me.Panel1016.AutoSize = True
        Me.Panel1016.Controls.Add(Me.Label216)
        Me.Panel1016.Controls.Add(Me.PictureBox17)
        Me.Panel1016.Controls.Add(Me.Label116)
        Me.Panel1016.Controls.Add(Me.TextBox17)
        Me.Panel1016.Name = "Panel1016"
        CType(Me.Panel1016, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Name = "Label216"
        '
        'PictureBox17
        '
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabStop = False
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Name = "Label116"
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        '
        'Panel1017
        '
        Me.Panel1017.AutoSize = True
        Me.Panel1017.Controls.Add(Me.Label217)
        Me.Panel1017.Controls.Add(Me.PictureBox18)
        Me.Panel1017.Controls.Add(Me.Label117)
        Me.Panel1017.Controls.Add(Me.TextBox18)
        Me.Panel1017.Name = "Panel1017"
        CType(Me.Panel1017, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Name = "Label217"
        '
        'PictureBox18
        '
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabStop = False
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Name = "Label117"
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        '
        'Panel1018
        '
        Me.Panel1018.AutoSize = True
        Me.Panel1018.Controls.Add(Me.Label218)
        Me.Panel1018.Controls.Add(Me.PictureBox19)
        Me.Panel1018.Controls.Add(Me.Label118)
        Me.Panel1018.Controls.Add(Me.TextBox19)
        Me.Panel1018.Name = "Panel1018"
        CType(Me.Panel1018, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Name = "Label218"
        '
        'PictureBox19
        '
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabStop = False
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Name = "Label118"
        '
        'TextBox19
        '
        Me.TextBox19.Name = "TextBox19"
        '
        'Panel1019
        '
        Me.Panel1019.AutoSize = True
        Me.Panel1019.Controls.Add(Me.Label219)
        Me.Panel1019.Controls.Add(Me.PictureBox20)
        Me.Panel1019.Controls.Add(Me.Label119)
        Me.Panel1019.Controls.Add(Me.TextBox20)
        Me.Panel1019.Name = "Panel1019"
        CType(Me.Panel1019, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Name = "Label219"
        '
        'PictureBox20
        '
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox20.TabStop = False
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Name = "Label119"
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        '
        'Panel1020
        '
        Me.Panel1020.AutoSize = True
        Me.Panel1020.Controls.Add(Me.Label220)
        Me.Panel1020.Controls.Add(Me.PictureBox21)
        Me.Panel1020.Controls.Add(Me.Label120)
        Me.Panel1020.Controls.Add(Me.TextBox21)
        Me.Panel1020.Name = "Panel1020"
        CType(Me.Panel1020, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Name = "Label220"
        '
        'PictureBox21
        '
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox21.TabStop = False
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Name = "Label120"
        '
        'TextBox21
        '
        Me.TextBox21.Name = "TextBox21"
        '
        'Panel1021
        '
        Me.Panel1021.AutoSize = True
        Me.Panel1021.Controls.Add(Me.Label221)
        Me.Panel1021.Controls.Add(Me.PictureBox22)
        Me.Panel1021.Controls.Add(Me.Label121)
        Me.Panel1021.Controls.Add(Me.TextBox22)
        Me.Panel1021.Name = "Panel1021"
        CType(Me.Panel1021, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Name = "Label221"
        '
        'PictureBox22
        '
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox22.TabStop = False
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Name = "Label121"
        '
        'TextBox22
        '
        Me.TextBox22.Name = "TextBox22"
        '
        'Panel1022
        '
        Me.Panel1022.AutoSize = True
        Me.Panel1022.Controls.Add(Me.Label222)
        Me.Panel1022.Controls.Add(Me.PictureBox23)
        Me.Panel1022.Controls.Add(Me.Label122)
        Me.Panel1022.Controls.Add(Me.TextBox23)
        Me.Panel1022.Name = "Panel1022"
        CType(Me.Panel1022, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Name = "Label222"
        '
        'PictureBox23
        '
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.TabStop = False
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Name = "Label122"
        '
        'TextBox23
        '
        Me.TextBox23.Name = "TextBox23"
        '
        'Panel1023
        '
        Me.Panel1023.AutoSize = True
        Me.Panel1023.Controls.Add(Me.Label223)
        Me.Panel1023.Controls.Add(Me.PictureBox24)
        Me.Panel1023.Controls.Add(Me.Label123)
        Me.Panel1023.Controls.Add(Me.TextBox24)
        Me.Panel1023.Name = "Panel1023"
        CType(Me.Panel1023, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Name = "Label223"
        '
        'PictureBox24
        '
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox24.TabStop = False
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Name = "Label123"
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        '
        'Panel1024
        '
        Me.Panel1024.AutoSize = True
        Me.Panel1024.Controls.Add(Me.Label224)
        Me.Panel1024.Controls.Add(Me.PictureBox25)
        Me.Panel1024.Controls.Add(Me.Label124)
        Me.Panel1024.Controls.Add(Me.TextBox25)
        Me.Panel1024.Name = "Panel1024"
        CType(Me.Panel1024, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Name = "Label224"
        '
        'PictureBox25
        '
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox25.TabStop = False
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Name = "Label124"
        '
        'TextBox25
        '
        Me.TextBox25.Name = "TextBox25"
        '
        'Panel1025
        '
        Me.Panel1025.AutoSize = True
        Me.Panel1025.Controls.Add(Me.Label225)
        Me.Panel1025.Controls.Add(Me.PictureBox26)
        Me.Panel1025.Controls.Add(Me.Label125)
        Me.Panel1025.Controls.Add(Me.TextBox26)
        Me.Panel1025.Name = "Panel1025"
        CType(Me.Panel1025, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Name = "Label225"
        '
        'PictureBox26
        '
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox26.TabStop = False
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Name = "Label125"
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        '
        'Panel1026
        '
        Me.Panel1026.AutoSize = True
        Me.Panel1026.Controls.Add(Me.Label226)
        Me.Panel1026.Controls.Add(Me.PictureBox27)
        Me.Panel1026.Controls.Add(Me.Label126)
        Me.Panel1026.Controls.Add(Me.TextBox27)
        Me.Panel1026.Name = "Panel1026"
        CType(Me.Panel1026, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Name = "Label226"
        '
        'PictureBox27
        '
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox27.TabStop = False
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Name = "Label126"
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        '
        'Panel1027
        '
        Me.Panel1027.AutoSize = True
        Me.Panel1027.Controls.Add(Me.Label227)
        Me.Panel1027.Controls.Add(Me.PictureBox28)
        Me.Panel1027.Controls.Add(Me.Label127)
        Me.Panel1027.Controls.Add(Me.TextBox28)
        Me.Panel1027.Name = "Panel1027"
        CType(Me.Panel1027, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Name = "Label227"
        '
        'PictureBox28
        '
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox28.TabStop = False
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Name = "Label127"
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        '
        'Panel1028
        '
        Me.Panel1028.AutoSize = True
        Me.Panel1028.Controls.Add(Me.Label228)
        Me.Panel1028.Controls.Add(Me.PictureBox29)
        Me.Panel1028.Controls.Add(Me.Label128)
        Me.Panel1028.Controls.Add(Me.TextBox29)
        Me.Panel1028.Name = "Panel1028"
        CType(Me.Panel1028, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Name = "Label228"
        '
        'PictureBox29
        '
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox29.TabStop = False
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Name = "Label128"
        '
        'TextBox29
        '
        Me.TextBox29.Name = "TextBox29"
        '
        'Panel1029
        '
        Me.Panel1029.AutoSize = True
        Me.Panel1029.Controls.Add(Me.Label229)
        Me.Panel1029.Controls.Add(Me.PictureBox30)
        Me.Panel1029.Controls.Add(Me.Label129)
        Me.Panel1029.Controls.Add(Me.TextBox30)
        Me.Panel1029.Name = "Panel1029"
        CType(Me.Panel1029, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Name = "Label229"
        '
        'PictureBox30
        '
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox30.TabStop = False
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Name = "Label129"
        '
        'TextBox30
        '
        Me.TextBox30.Name = "TextBox30"
        '
        'Panel1030
        '
        Me.Panel1030.AutoSize = True
        Me.Panel1030.Controls.Add(Me.Label230)
        Me.Panel1030.Controls.Add(Me.PictureBox31)
        Me.Panel1030.Controls.Add(Me.Label130)
        Me.Panel1030.Controls.Add(Me.TextBox31)
        Me.Panel1030.Name = "Panel1030"
        CType(Me.Panel1030, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Name = "Label230"
        '
        'PictureBox31
        '
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox31.TabStop = False
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Name = "Label130"
        '
        'TextBox31
        '
        Me.TextBox31.Name = "TextBox31"
        '
        'Panel1031
        '
        Me.Panel1031.AutoSize = True
        Me.Panel1031.Controls.Add(Me.Label231)
        Me.Panel1031.Controls.Add(Me.PictureBox32)
        Me.Panel1031.Controls.Add(Me.Label131)
        Me.Panel1031.Controls.Add(Me.TextBox32)
        Me.Panel1031.Name = "Panel1031"
        CType(Me.Panel1031, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Name = "Label231"
        '
        'PictureBox32
        '
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox32.TabStop = False
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Name = "Label131"
        '
        'TextBox32
        '
        Me.TextBox32.Name = "TextBox32"
        '
        'Panel1032
        '
        Me.Panel1032.AutoSize = True
        Me.Panel1032.Controls.Add(Me.Label232)
        Me.Panel1032.Controls.Add(Me.PictureBox33)
        Me.Panel1032.Controls.Add(Me.Label132)
        Me.Panel1032.Controls.Add(Me.TextBox33)
        Me.Panel1032.Name = "Panel1032"
        CType(Me.Panel1032, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Name = "Label232"
        '
        'PictureBox33
        '
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox33.TabStop = False
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Name = "Label132"
        '
        'TextBox33
        '
        Me.TextBox33.Name = "TextBox33"
        '
        'Panel1033
        '
        Me.Panel1033.AutoSize = True
        Me.Panel1033.Controls.Add(Me.Label233)
        Me.Panel1033.Controls.Add(Me.PictureBox34)
        Me.Panel1033.Controls.Add(Me.Label133)
        Me.Panel1033.Controls.Add(Me.TextBox34)
        Me.Panel1033.Name = "Panel1033"
        CType(Me.Panel1033, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Name = "Label233"
        '
        'PictureBox34
        '
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox34.TabStop = False
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Name = "Label133"
        '
        'TextBox34
        '
        Me.TextBox34.Name = "TextBox34"
        '
        'Panel1034
        '
        Me.Panel1034.AutoSize = True
        Me.Panel1034.Controls.Add(Me.Label234)
        Me.Panel1034.Controls.Add(Me.PictureBox35)
        Me.Panel1034.Controls.Add(Me.Label134)
        Me.Panel1034.Controls.Add(Me.TextBox35)
        Me.Panel1034.Name = "Panel1034"
        CType(Me.Panel1034, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Name = "Label234"
        '
        'PictureBox35
        '
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox35.TabStop = False
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Name = "Label134"
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        '
        'Panel1035
        '
        Me.Panel1035.AutoSize = True
        Me.Panel1035.Controls.Add(Me.Label235)
        Me.Panel1035.Controls.Add(Me.PictureBox36)
        Me.Panel1035.Controls.Add(Me.Label135)
        Me.Panel1035.Controls.Add(Me.TextBox36)
        Me.Panel1035.Name = "Panel1035"
        CType(Me.Panel1035, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Name = "Label235"
        '
        'PictureBox36
        '
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox36.TabStop = False
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Name = "Label135"
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        '
        'Panel1036
        '
        Me.Panel1036.AutoSize = True
        Me.Panel1036.Controls.Add(Me.Label236)
        Me.Panel1036.Controls.Add(Me.PictureBox37)
        Me.Panel1036.Controls.Add(Me.Label136)
        Me.Panel1036.Controls.Add(Me.TextBox37)
        Me.Panel1036.Name = "Panel1036"
        CType(Me.Panel1036, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Name = "Label236"
        '
        'PictureBox37
        '
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox37.TabStop = False
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Name = "Label136"
        '
        'TextBox37
        '
        Me.TextBox37.Name = "TextBox37"
        '
        'Panel1037
        '
        Me.Panel1037.AutoSize = True
        Me.Panel1037.Controls.Add(Me.Label237)
        Me.Panel1037.Controls.Add(Me.PictureBox38)
        Me.Panel1037.Controls.Add(Me.Label137)
        Me.Panel1037.Controls.Add(Me.TextBox38)
        Me.Panel1037.Name = "Panel1037"
        CType(Me.Panel1037, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Name = "Label237"
        '
        'PictureBox38
        '
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox38.TabStop = False
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Name = "Label137"
        '
        'TextBox38
        '
        Me.TextBox38.Name = "TextBox38"
        '
        'Panel1038
        '
        Me.Panel1038.AutoSize = True
        Me.Panel1038.Controls.Add(Me.Label238)
        Me.Panel1038.Controls.Add(Me.PictureBox39)
        Me.Panel1038.Controls.Add(Me.Label138)
        Me.Panel1038.Controls.Add(Me.TextBox39)
        Me.Panel1038.Name = "Panel1038"
        CType(Me.Panel1038, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Name = "Label238"
        '
        'PictureBox39
        '
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox39.TabStop = False
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Name = "Label138"
        '
        'TextBox39
        '
        Me.TextBox39.Name = "TextBox39"
        '
        'Panel1039
        '
        Me.Panel1039.AutoSize = True
        Me.Panel1039.Controls.Add(Me.Label239)
        Me.Panel1039.Controls.Add(Me.PictureBox40)
        Me.Panel1039.Controls.Add(Me.Label139)
        Me.Panel1039.Controls.Add(Me.TextBox40)
        Me.Panel1039.Name = "Panel1039"
        CType(Me.Panel1039, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Name = "Label239"
        '
        'PictureBox40
        '
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox40.TabStop = False
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Name = "Label139"
        '
        'TextBox40
        '
        Me.TextBox40.Name = "TextBox40"
        '
        'Panel1040
        '
        Me.Panel1040.AutoSize = True
        Me.Panel1040.Controls.Add(Me.Label240)
        Me.Panel1040.Controls.Add(Me.PictureBox41)
        Me.Panel1040.Controls.Add(Me.Label140)
        Me.Panel1040.Controls.Add(Me.TextBox41)
        Me.Panel1040.Name = "Panel1040"
        CType(Me.Panel1040, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Name = "Label240"
        '
        'PictureBox41
        '
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox41.TabStop = False
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Name = "Label140"
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox41"
        '
        'Panel1041
        '
        Me.Panel1041.AutoSize = True
        Me.Panel1041.Controls.Add(Me.Label241)
        Me.Panel1041.Controls.Add(Me.PictureBox42)
        Me.Panel1041.Controls.Add(Me.Label141)
        Me.Panel1041.Controls.Add(Me.TextBox42)
        Me.Panel1041.Name = "Panel1041"
        CType(Me.Panel1041, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Name = "Label241"
        '
        'PictureBox42
        '
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox42.TabStop = False
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Name = "Label141"
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        '
        'Panel1042
        '
        Me.Panel1042.AutoSize = True
        Me.Panel1042.Controls.Add(Me.Label242)
        Me.Panel1042.Controls.Add(Me.PictureBox43)
        Me.Panel1042.Controls.Add(Me.Label142)
        Me.Panel1042.Controls.Add(Me.TextBox43)
        Me.Panel1042.Name = "Panel1042"
        CType(Me.Panel1042, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Name = "Label242"
        '
        'PictureBox43
        '
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox43.TabStop = False
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Name = "Label142"
        '
        'TextBox43
        '
        Me.TextBox43.Name = "TextBox43"
        '
        'Panel1043
        '
        Me.Panel1043.AutoSize = True
        Me.Panel1043.Controls.Add(Me.Label243)
        Me.Panel1043.Controls.Add(Me.PictureBox44)
        Me.Panel1043.Controls.Add(Me.Label143)
        Me.Panel1043.Controls.Add(Me.TextBox44)
        Me.Panel1043.Name = "Panel1043"
        CType(Me.Panel1043, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Name = "Label243"
        '
        'PictureBox44
        '
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox44.TabStop = False
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Name = "Label143"
        '
        'TextBox44
        '
        Me.TextBox44.Name = "TextBox44"
        '
        'Panel1044
        '
        Me.Panel1044.AutoSize = True
        Me.Panel1044.Controls.Add(Me.Label244)
        Me.Panel1044.Controls.Add(Me.PictureBox45)
        Me.Panel1044.Controls.Add(Me.Label144)
        Me.Panel1044.Controls.Add(Me.TextBox45)
        Me.Panel1044.Name = "Panel1044"
        CType(Me.Panel1044, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Name = "Label244"
        '
        'PictureBox45
        '
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox45.TabStop = False
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Name = "Label144"
        '
        'TextBox45
        '
        Me.TextBox45.Name = "TextBox45"
        '
        'Panel1045
        '
        Me.Panel1045.AutoSize = True
        Me.Panel1045.Controls.Add(Me.Label245)
        Me.Panel1045.Controls.Add(Me.PictureBox46)
        Me.Panel1045.Controls.Add(Me.Label145)
        Me.Panel1045.Controls.Add(Me.TextBox46)
        Me.Panel1045.Name = "Panel1045"
        CType(Me.Panel1045, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Name = "Label245"
        '
        'PictureBox46
        '
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox46.TabStop = False
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Name = "Label145"
        '
        'TextBox46
        '
        Me.TextBox46.Name = "TextBox46"
        '
        'Panel1046
        '
        Me.Panel1046.AutoSize = True
        Me.Panel1046.Controls.Add(Me.Label246)
        Me.Panel1046.Controls.Add(Me.PictureBox47)
        Me.Panel1046.Controls.Add(Me.Label146)
        Me.Panel1046.Controls.Add(Me.TextBox47)
        Me.Panel1046.Name = "Panel1046"
        CType(Me.Panel1046, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Name = "Label246"
        '
        'PictureBox47
        '
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox47.TabStop = False
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Name = "Label146"
        '
        'TextBox47
        '
        Me.TextBox47.Name = "TextBox47"
        '
        'Panel1047
        '
        Me.Panel1047.AutoSize = True
        Me.Panel1047.Controls.Add(Me.Label247)
        Me.Panel1047.Controls.Add(Me.PictureBox48)
        Me.Panel1047.Controls.Add(Me.Label147)
        Me.Panel1047.Controls.Add(Me.TextBox48)
        Me.Panel1047.Name = "Panel1047"
        CType(Me.Panel1047, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Name = "Label247"
        '
        'PictureBox48
        '
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox48.TabStop = False
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Name = "Label147"
        '
        'TextBox48
        '
        Me.TextBox48.Name = "TextBox48"
        '
        'frmDigitalInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1359, 701)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.panlButton)
        Me.Controls.Add(Me.Panel54)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Panel29)
        Me.Name = "frmDigitalInput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.ModbusRTU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModbusTcp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
