Partial Class frmAnalogInputLight
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAnalogInputLight))
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Panel403 = New System.Windows.Forms.Panel()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DigitalPanelMeter4 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.ModbusRTU = New AdvancedHMIDrivers.ModbusRTUCom(Me._components)
        Me.DigitalPanelMeter12 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Button473 = New System.Windows.Forms.Button()
        Me.Button474 = New System.Windows.Forms.Button()
        Me.Button472 = New System.Windows.Forms.Button()
        Me.Button469 = New System.Windows.Forms.Button()
        Me.Button471 = New System.Windows.Forms.Button()
        Me.Panel410 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.DigitalPanelMeter11 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Button470 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.DigitalPanelMeter10 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Button468 = New System.Windows.Forms.Button()
        Me.Button465 = New System.Windows.Forms.Button()
        Me.Button467 = New System.Windows.Forms.Button()
        Me.Button466 = New System.Windows.Forms.Button()
        Me.Button464 = New System.Windows.Forms.Button()
        Me.Button461 = New System.Windows.Forms.Button()
        Me.Panel401 = New System.Windows.Forms.Panel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.DigitalPanelMeter2 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Button463 = New System.Windows.Forms.Button()
        Me.Button462 = New System.Windows.Forms.Button()
        Me.Button460 = New System.Windows.Forms.Button()
        Me.Button459 = New System.Windows.Forms.Button()
        Me.Button458 = New System.Windows.Forms.Button()
        Me.Button457 = New System.Windows.Forms.Button()
        Me.Button456 = New System.Windows.Forms.Button()
        Me.Button453 = New System.Windows.Forms.Button()
        Me.Button455 = New System.Windows.Forms.Button()
        Me.Button454 = New System.Windows.Forms.Button()
        Me.Panel409 = New System.Windows.Forms.Panel()
        Me.Button452 = New System.Windows.Forms.Button()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Panel404 = New System.Windows.Forms.Panel()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DigitalPanelMeter5 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel412 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.DigitalPanelMeter13 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel402 = New System.Windows.Forms.Panel()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.DigitalPanelMeter3 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel411 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel400 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DigitalPanelMeter1 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Button451 = New System.Windows.Forms.Button()
        Me.Button450 = New System.Windows.Forms.Button()
        Me.Button449 = New System.Windows.Forms.Button()
        Me.Button448 = New System.Windows.Forms.Button()
        Me.Button445 = New System.Windows.Forms.Button()
        Me.Button447 = New System.Windows.Forms.Button()
        Me.Button446 = New System.Windows.Forms.Button()
        Me.Button444 = New System.Windows.Forms.Button()
        Me.Button443 = New System.Windows.Forms.Button()
        Me.Button442 = New System.Windows.Forms.Button()
        Me.Button430 = New System.Windows.Forms.Button()
        Me.Button441 = New System.Windows.Forms.Button()
        Me.Button435 = New System.Windows.Forms.Button()
        Me.Button434 = New System.Windows.Forms.Button()
        Me.Button440 = New System.Windows.Forms.Button()
        Me.Button433 = New System.Windows.Forms.Button()
        Me.Button432 = New System.Windows.Forms.Button()
        Me.Button439 = New System.Windows.Forms.Button()
        Me.Button431 = New System.Windows.Forms.Button()
        Me.SetModbusTcpIp(New AdvancedHMIDrivers.ModbusTCPCom(Me._components))
        Me.Label150 = New System.Windows.Forms.Label()
        Me.lblNumberOfPageForAnalogInput = New System.Windows.Forms.Label()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.DigitalPanelMeter14 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Button438 = New System.Windows.Forms.Button()
        Me.Button437 = New System.Windows.Forms.Button()
        Me.Button436 = New System.Windows.Forms.Button()
        Me.Button429 = New System.Windows.Forms.Button()
        Me.Button428 = New System.Windows.Forms.Button()
        Me.Button412 = New System.Windows.Forms.Button()
        Me.Button408 = New System.Windows.Forms.Button()
        Me.Button427 = New System.Windows.Forms.Button()
        Me.Button415 = New System.Windows.Forms.Button()
        Me.Button411 = New System.Windows.Forms.Button()
        Me.Button426 = New System.Windows.Forms.Button()
        Me.Button420 = New System.Windows.Forms.Button()
        Me.Button419 = New System.Windows.Forms.Button()
        Me.Button425 = New System.Windows.Forms.Button()
        Me.Button418 = New System.Windows.Forms.Button()
        Me.Button417 = New System.Windows.Forms.Button()
        Me.Button424 = New System.Windows.Forms.Button()
        Me.Button416 = New System.Windows.Forms.Button()
        Me.Button401 = New System.Windows.Forms.Button()
        Me.Button423 = New System.Windows.Forms.Button()
        Me.Button414 = New System.Windows.Forms.Button()
        Me.Button413 = New System.Windows.Forms.Button()
        Me.Button422 = New System.Windows.Forms.Button()
        Me.Button410 = New System.Windows.Forms.Button()
        Me.Button402 = New System.Windows.Forms.Button()
        Me.Button421 = New System.Windows.Forms.Button()
        Me.Button400 = New System.Windows.Forms.Button()
        Me.Button409 = New System.Windows.Forms.Button()
        Me.Button407 = New System.Windows.Forms.Button()
        Me.Button404 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Panel408 = New System.Windows.Forms.Panel()
        Me.DigitalPanelMeter9 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel407 = New System.Windows.Forms.Panel()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DigitalPanelMeter8 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel415 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.DigitalPanelMeter16 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel406 = New System.Windows.Forms.Panel()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DigitalPanelMeter7 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel414 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.DigitalPanelMeter15 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel405 = New System.Windows.Forms.Panel()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DigitalPanelMeter6 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel413 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.imgConnect = New System.Windows.Forms.PictureBox()
        Me.Button406 = New System.Windows.Forms.Button()
        Me.Button405 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Button403 = New System.Windows.Forms.Button()
        Me.SetConnectionTimer(New System.Windows.Forms.Timer(Me._components))
        Me.panlButton = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.cmbTime = New System.Windows.Forms.ComboBox()
        Me.btnHome = New FormChangeButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel403.SuspendLayout()
        CType(Me.ModbusRTU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel410.SuspendLayout()
        Me.Panel401.SuspendLayout()
        Me.Panel409.SuspendLayout()
        Me.Panel404.SuspendLayout()
        Me.Panel412.SuspendLayout()
        Me.Panel402.SuspendLayout()
        Me.Panel411.SuspendLayout()
        Me.Panel400.SuspendLayout()
        CType(Me.GetModbusTcpIp(), System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel49.SuspendLayout()
        Me.Panel408.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel407.SuspendLayout()
        Me.Panel415.SuspendLayout()
        Me.Panel406.SuspendLayout()
        Me.Panel414.SuspendLayout()
        Me.Panel405.SuspendLayout()
        Me.Panel413.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.imgConnect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panlButton.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.TextBox12.Location = New System.Drawing.Point(174, 15)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(244, 27)
        Me.TextBox12.TabIndex = 0
        '
        'Panel403
        '
        Me.Panel403.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel403.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel403.Controls.Add(Me.TextBox3)
        Me.Panel403.Controls.Add(Me.Label4)
        Me.Panel403.Controls.Add(Me.DigitalPanelMeter4)
        Me.Panel403.Location = New System.Drawing.Point(91, 186)
        Me.Panel403.Name = "Panel403"
        Me.Panel403.Size = New System.Drawing.Size(435, 60)
        Me.Panel403.TabIndex = 83
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.TextBox3.Location = New System.Drawing.Point(174, 15)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(244, 27)
        Me.TextBox3.TabIndex = 82
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label4.Location = New System.Drawing.Point(1, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 20)
        Me.Label4.TabIndex = 81
        '
        'DigitalPanelMeter4
        '
        Me.DigitalPanelMeter4.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter4.ComComponent = Me.ModbusRTU
        Me.DigitalPanelMeter4.DecimalPosition = 0
        Me.DigitalPanelMeter4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DigitalPanelMeter4.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter4.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter4.KeypadMaxValue = 0R
        Me.DigitalPanelMeter4.KeypadMinValue = 0R
        Me.DigitalPanelMeter4.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter4.KeypadText = Nothing
        Me.DigitalPanelMeter4.KeypadWidth = 300
        Me.DigitalPanelMeter4.Location = New System.Drawing.Point(46, 1)
        Me.DigitalPanelMeter4.Name = "DigitalPanelMeter4"
        Me.DigitalPanelMeter4.NumberOfDigits = 5
        Me.DigitalPanelMeter4.PLCAddressKeypad = ""
        Me.DigitalPanelMeter4.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter4.Size = New System.Drawing.Size(122, 53)
        Me.DigitalPanelMeter4.TabIndex = 86
        Me.DigitalPanelMeter4.Value = 0R
        Me.DigitalPanelMeter4.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter4.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'ModbusRTU
        '
        Me.ModbusRTU.BaudRate = 19200
        Me.ModbusRTU.DataBits = 8
        Me.ModbusRTU.DisableSubscriptions = False
        Me.ModbusRTU.EnableLogging = False
        Me.ModbusRTU.IniFileName = ""
        Me.ModbusRTU.IniFileSection = Nothing
        Me.ModbusRTU.MaxReadGroupSize = 20
        Me.ModbusRTU.Parity = System.IO.Ports.Parity.None
        Me.ModbusRTU.PollRateOverride = 1000
        Me.ModbusRTU.PortName = ""
        Me.ModbusRTU.StationAddress = CType(247, Byte)
        Me.ModbusRTU.StopBits = System.IO.Ports.StopBits.One
        Me.ModbusRTU.SwapBytes = True
        Me.ModbusRTU.SwapWords = False
        Me.ModbusRTU.TimeOut = 1000
        '
        'DigitalPanelMeter12
        '
        Me.DigitalPanelMeter12.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter12.ComComponent = Me.ModbusRTU
        Me.DigitalPanelMeter12.DecimalPosition = 0
        Me.DigitalPanelMeter12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DigitalPanelMeter12.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter12.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter12.KeypadMaxValue = 0R
        Me.DigitalPanelMeter12.KeypadMinValue = 0R
        Me.DigitalPanelMeter12.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter12.KeypadText = Nothing
        Me.DigitalPanelMeter12.KeypadWidth = 300
        Me.DigitalPanelMeter12.Location = New System.Drawing.Point(46, 1)
        Me.DigitalPanelMeter12.Name = "DigitalPanelMeter12"
        Me.DigitalPanelMeter12.NumberOfDigits = 5
        Me.DigitalPanelMeter12.PLCAddressKeypad = ""
        Me.DigitalPanelMeter12.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter12.Size = New System.Drawing.Size(122, 53)
        Me.DigitalPanelMeter12.TabIndex = 101
        Me.DigitalPanelMeter12.Value = 0R
        Me.DigitalPanelMeter12.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter12.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Button473
        '
        Me.Button473.BackColor = System.Drawing.Color.Silver
        Me.Button473.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button473.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button473.Location = New System.Drawing.Point(860, 88)
        Me.Button473.Name = "Button473"
        Me.Button473.Size = New System.Drawing.Size(65, 28)
        Me.Button473.TabIndex = 220
        Me.Button473.Text = "Relay3"
        Me.Button473.UseVisualStyleBackColor = False
        Me.Button473.Visible = False
        '
        'Button474
        '
        Me.Button474.BackColor = System.Drawing.Color.Silver
        Me.Button474.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button474.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button474.Location = New System.Drawing.Point(925, 88)
        Me.Button474.Name = "Button474"
        Me.Button474.Size = New System.Drawing.Size(65, 28)
        Me.Button474.TabIndex = 221
        Me.Button474.Text = "Relay4"
        Me.Button474.UseVisualStyleBackColor = False
        Me.Button474.Visible = False
        '
        'Button472
        '
        Me.Button472.BackColor = System.Drawing.Color.Silver
        Me.Button472.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button472.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button472.Location = New System.Drawing.Point(795, 88)
        Me.Button472.Name = "Button472"
        Me.Button472.Size = New System.Drawing.Size(65, 28)
        Me.Button472.TabIndex = 219
        Me.Button472.Text = "Relay2"
        Me.Button472.UseVisualStyleBackColor = False
        Me.Button472.Visible = False
        '
        'Button469
        '
        Me.Button469.BackColor = System.Drawing.Color.Silver
        Me.Button469.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button469.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button469.Location = New System.Drawing.Point(600, 88)
        Me.Button469.Name = "Button469"
        Me.Button469.Size = New System.Drawing.Size(65, 28)
        Me.Button469.TabIndex = 216
        Me.Button469.Text = "Relay7"
        Me.Button469.UseVisualStyleBackColor = False
        Me.Button469.Visible = False
        '
        'Button471
        '
        Me.Button471.BackColor = System.Drawing.Color.Silver
        Me.Button471.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button471.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button471.Location = New System.Drawing.Point(730, 88)
        Me.Button471.Name = "Button471"
        Me.Button471.Size = New System.Drawing.Size(65, 28)
        Me.Button471.TabIndex = 218
        Me.Button471.Text = "Relay1"
        Me.Button471.UseVisualStyleBackColor = False
        Me.Button471.Visible = False
        '
        'Panel410
        '
        Me.Panel410.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel410.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel410.Controls.Add(Me.Label11)
        Me.Panel410.Controls.Add(Me.TextBox11)
        Me.Panel410.Controls.Add(Me.DigitalPanelMeter11)
        Me.Panel410.Location = New System.Drawing.Point(526, 126)
        Me.Panel410.Name = "Panel410"
        Me.Panel410.Size = New System.Drawing.Size(435, 60)
        Me.Panel410.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label11.Location = New System.Drawing.Point(1, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(0, 20)
        Me.Label11.TabIndex = 1
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.TextBox11.Location = New System.Drawing.Point(174, 15)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(244, 27)
        Me.TextBox11.TabIndex = 0
        '
        'DigitalPanelMeter11
        '
        Me.DigitalPanelMeter11.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter11.ComComponent = Me.ModbusRTU
        Me.DigitalPanelMeter11.DecimalPosition = 0
        Me.DigitalPanelMeter11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DigitalPanelMeter11.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter11.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter11.KeypadMaxValue = 0R
        Me.DigitalPanelMeter11.KeypadMinValue = 0R
        Me.DigitalPanelMeter11.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter11.KeypadText = Nothing
        Me.DigitalPanelMeter11.KeypadWidth = 300
        Me.DigitalPanelMeter11.Location = New System.Drawing.Point(46, 1)
        Me.DigitalPanelMeter11.Name = "DigitalPanelMeter11"
        Me.DigitalPanelMeter11.NumberOfDigits = 5
        Me.DigitalPanelMeter11.PLCAddressKeypad = ""
        Me.DigitalPanelMeter11.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter11.Size = New System.Drawing.Size(122, 53)
        Me.DigitalPanelMeter11.TabIndex = 100
        Me.DigitalPanelMeter11.Value = 0R
        Me.DigitalPanelMeter11.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter11.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Button470
        '
        Me.Button470.BackColor = System.Drawing.Color.Silver
        Me.Button470.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button470.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button470.Location = New System.Drawing.Point(665, 88)
        Me.Button470.Name = "Button470"
        Me.Button470.Size = New System.Drawing.Size(65, 28)
        Me.Button470.TabIndex = 217
        Me.Button470.Text = "Relay6"
        Me.Button470.UseVisualStyleBackColor = False
        Me.Button470.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.TextBox1.Location = New System.Drawing.Point(174, 15)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(244, 27)
        Me.TextBox1.TabIndex = 82
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label10.Location = New System.Drawing.Point(1, 21)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(0, 20)
        Me.Label10.TabIndex = 1
        '
        'DigitalPanelMeter10
        '
        Me.DigitalPanelMeter10.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter10.ComComponent = Me.ModbusRTU
        Me.DigitalPanelMeter10.DecimalPosition = 0
        Me.DigitalPanelMeter10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DigitalPanelMeter10.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter10.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter10.KeypadMaxValue = 0R
        Me.DigitalPanelMeter10.KeypadMinValue = 0R
        Me.DigitalPanelMeter10.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter10.KeypadText = Nothing
        Me.DigitalPanelMeter10.KeypadWidth = 300
        Me.DigitalPanelMeter10.Location = New System.Drawing.Point(46, 1)
        Me.DigitalPanelMeter10.Name = "DigitalPanelMeter10"
        Me.DigitalPanelMeter10.NumberOfDigits = 5
        Me.DigitalPanelMeter10.PLCAddressKeypad = ""
        Me.DigitalPanelMeter10.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter10.Size = New System.Drawing.Size(122, 53)
        Me.DigitalPanelMeter10.TabIndex = 99
        Me.DigitalPanelMeter10.Value = 0R
        Me.DigitalPanelMeter10.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter10.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Button468
        '
        Me.Button468.BackColor = System.Drawing.Color.Silver
        Me.Button468.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button468.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button468.Location = New System.Drawing.Point(535, 88)
        Me.Button468.Name = "Button468"
        Me.Button468.Size = New System.Drawing.Size(65, 28)
        Me.Button468.TabIndex = 215
        Me.Button468.Text = "Relay8"
        Me.Button468.UseVisualStyleBackColor = False
        Me.Button468.Visible = False
        '
        'Button465
        '
        Me.Button465.BackColor = System.Drawing.Color.Silver
        Me.Button465.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button465.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button465.Location = New System.Drawing.Point(340, 88)
        Me.Button465.Name = "Button465"
        Me.Button465.Size = New System.Drawing.Size(65, 28)
        Me.Button465.TabIndex = 212
        Me.Button465.Text = "Relay11"
        Me.Button465.UseVisualStyleBackColor = False
        Me.Button465.Visible = False
        '
        'Button467
        '
        Me.Button467.BackColor = System.Drawing.Color.Silver
        Me.Button467.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button467.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button467.Location = New System.Drawing.Point(470, 88)
        Me.Button467.Name = "Button467"
        Me.Button467.Size = New System.Drawing.Size(65, 28)
        Me.Button467.TabIndex = 214
        Me.Button467.Text = "Relay9"
        Me.Button467.UseVisualStyleBackColor = False
        Me.Button467.Visible = False
        '
        'Button466
        '
        Me.Button466.BackColor = System.Drawing.Color.Silver
        Me.Button466.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button466.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button466.Location = New System.Drawing.Point(405, 88)
        Me.Button466.Name = "Button466"
        Me.Button466.Size = New System.Drawing.Size(65, 28)
        Me.Button466.TabIndex = 213
        Me.Button466.Text = "Relay10"
        Me.Button466.UseVisualStyleBackColor = False
        Me.Button466.Visible = False
        '
        'Button464
        '
        Me.Button464.BackColor = System.Drawing.Color.Silver
        Me.Button464.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button464.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button464.Location = New System.Drawing.Point(275, 88)
        Me.Button464.Name = "Button464"
        Me.Button464.Size = New System.Drawing.Size(65, 28)
        Me.Button464.TabIndex = 211
        Me.Button464.Text = "Relay12"
        Me.Button464.UseVisualStyleBackColor = False
        Me.Button464.Visible = False
        '
        'Button461
        '
        Me.Button461.BackColor = System.Drawing.Color.Silver
        Me.Button461.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button461.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button461.Location = New System.Drawing.Point(80, 88)
        Me.Button461.Name = "Button461"
        Me.Button461.Size = New System.Drawing.Size(65, 28)
        Me.Button461.TabIndex = 208
        Me.Button461.Text = "Relay16"
        Me.Button461.UseVisualStyleBackColor = False
        Me.Button461.Visible = False
        '
        'Panel401
        '
        Me.Panel401.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel401.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel401.Controls.Add(Me.TextBox2)
        Me.Panel401.Controls.Add(Me.DigitalPanelMeter2)
        Me.Panel401.Controls.Add(Me.Label2)
        Me.Panel401.Location = New System.Drawing.Point(91, 66)
        Me.Panel401.Name = "Panel401"
        Me.Panel401.Size = New System.Drawing.Size(435, 60)
        Me.Panel401.TabIndex = 82
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.TextBox2.Location = New System.Drawing.Point(174, 15)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(244, 27)
        Me.TextBox2.TabIndex = 82
        '
        'DigitalPanelMeter2
        '
        Me.DigitalPanelMeter2.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter2.ComComponent = Me.ModbusRTU
        Me.DigitalPanelMeter2.DecimalPosition = 0
        Me.DigitalPanelMeter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DigitalPanelMeter2.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter2.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter2.KeypadMaxValue = 0R
        Me.DigitalPanelMeter2.KeypadMinValue = 0R
        Me.DigitalPanelMeter2.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter2.KeypadText = Nothing
        Me.DigitalPanelMeter2.KeypadWidth = 300
        Me.DigitalPanelMeter2.Location = New System.Drawing.Point(46, 1)
        Me.DigitalPanelMeter2.Name = "DigitalPanelMeter2"
        Me.DigitalPanelMeter2.NumberOfDigits = 5
        Me.DigitalPanelMeter2.PLCAddressKeypad = ""
        Me.DigitalPanelMeter2.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter2.Size = New System.Drawing.Size(122, 53)
        Me.DigitalPanelMeter2.TabIndex = 81
        Me.DigitalPanelMeter2.Value = 0R
        Me.DigitalPanelMeter2.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter2.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label2.Location = New System.Drawing.Point(1, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 20)
        Me.Label2.TabIndex = 81
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.TextBox10.Location = New System.Drawing.Point(174, 15)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(244, 27)
        Me.TextBox10.TabIndex = 100
        '
        'Button463
        '
        Me.Button463.BackColor = System.Drawing.Color.Silver
        Me.Button463.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button463.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button463.Location = New System.Drawing.Point(210, 88)
        Me.Button463.Name = "Button463"
        Me.Button463.Size = New System.Drawing.Size(65, 28)
        Me.Button463.TabIndex = 210
        Me.Button463.Text = "Relay13"
        Me.Button463.UseVisualStyleBackColor = False
        Me.Button463.Visible = False
        '
        'Button462
        '
        Me.Button462.BackColor = System.Drawing.Color.Silver
        Me.Button462.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button462.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button462.Location = New System.Drawing.Point(145, 88)
        Me.Button462.Name = "Button462"
        Me.Button462.Size = New System.Drawing.Size(65, 28)
        Me.Button462.TabIndex = 209
        Me.Button462.Text = "Relay14"
        Me.Button462.UseVisualStyleBackColor = False
        Me.Button462.Visible = False
        '
        'Button460
        '
        Me.Button460.BackColor = System.Drawing.Color.Silver
        Me.Button460.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button460.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button460.Location = New System.Drawing.Point(15, 88)
        Me.Button460.Name = "Button460"
        Me.Button460.Size = New System.Drawing.Size(65, 28)
        Me.Button460.TabIndex = 207
        Me.Button460.Text = "Relay15"
        Me.Button460.UseVisualStyleBackColor = False
        Me.Button460.Visible = False
        '
        'Button459
        '
        Me.Button459.BackColor = System.Drawing.Color.Silver
        Me.Button459.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button459.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button459.Location = New System.Drawing.Point(1250, 60)
        Me.Button459.Name = "Button459"
        Me.Button459.Size = New System.Drawing.Size(65, 28)
        Me.Button459.TabIndex = 206
        Me.Button459.Text = "Relay10"
        Me.Button459.UseVisualStyleBackColor = False
        Me.Button459.Visible = False
        '
        'Button458
        '
        Me.Button458.BackColor = System.Drawing.Color.Silver
        Me.Button458.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button458.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button458.Location = New System.Drawing.Point(1185, 60)
        Me.Button458.Name = "Button458"
        Me.Button458.Size = New System.Drawing.Size(65, 28)
        Me.Button458.TabIndex = 205
        Me.Button458.Text = "Relay9"
        Me.Button458.UseVisualStyleBackColor = False
        Me.Button458.Visible = False
        '
        'Button457
        '
        Me.Button457.BackColor = System.Drawing.Color.Silver
        Me.Button457.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button457.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button457.Location = New System.Drawing.Point(1120, 60)
        Me.Button457.Name = "Button457"
        Me.Button457.Size = New System.Drawing.Size(65, 28)
        Me.Button457.TabIndex = 204
        Me.Button457.Text = "Relay8"
        Me.Button457.UseVisualStyleBackColor = False
        Me.Button457.Visible = False
        '
        'Button456
        '
        Me.Button456.BackColor = System.Drawing.Color.Silver
        Me.Button456.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button456.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button456.Location = New System.Drawing.Point(1055, 60)
        Me.Button456.Name = "Button456"
        Me.Button456.Size = New System.Drawing.Size(65, 28)
        Me.Button456.TabIndex = 203
        Me.Button456.Text = "Relay7"
        Me.Button456.UseVisualStyleBackColor = False
        Me.Button456.Visible = False
        '
        'Button453
        '
        Me.Button453.BackColor = System.Drawing.Color.Silver
        Me.Button453.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button453.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button453.Location = New System.Drawing.Point(860, 60)
        Me.Button453.Name = "Button453"
        Me.Button453.Size = New System.Drawing.Size(65, 28)
        Me.Button453.TabIndex = 200
        Me.Button453.Text = "Relay4"
        Me.Button453.UseVisualStyleBackColor = False
        Me.Button453.Visible = False
        '
        'Button455
        '
        Me.Button455.BackColor = System.Drawing.Color.Silver
        Me.Button455.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button455.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button455.Location = New System.Drawing.Point(990, 60)
        Me.Button455.Name = "Button455"
        Me.Button455.Size = New System.Drawing.Size(65, 28)
        Me.Button455.TabIndex = 202
        Me.Button455.Text = "Relay6"
        Me.Button455.UseVisualStyleBackColor = False
        Me.Button455.Visible = False
        '
        'Button454
        '
        Me.Button454.BackColor = System.Drawing.Color.Silver
        Me.Button454.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button454.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button454.Location = New System.Drawing.Point(925, 60)
        Me.Button454.Name = "Button454"
        Me.Button454.Size = New System.Drawing.Size(65, 28)
        Me.Button454.TabIndex = 201
        Me.Button454.Text = "Relay5"
        Me.Button454.UseVisualStyleBackColor = False
        Me.Button454.Visible = False
        '
        'Panel409
        '
        Me.Panel409.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel409.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel409.Controls.Add(Me.TextBox10)
        Me.Panel409.Controls.Add(Me.Label10)
        Me.Panel409.Controls.Add(Me.DigitalPanelMeter10)
        Me.Panel409.Location = New System.Drawing.Point(526, 66)
        Me.Panel409.Name = "Panel409"
        Me.Panel409.Size = New System.Drawing.Size(435, 60)
        Me.Panel409.TabIndex = 1
        '
        'Button452
        '
        Me.Button452.BackColor = System.Drawing.Color.Silver
        Me.Button452.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button452.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button452.Location = New System.Drawing.Point(795, 60)
        Me.Button452.Name = "Button452"
        Me.Button452.Size = New System.Drawing.Size(65, 28)
        Me.Button452.TabIndex = 199
        Me.Button452.Text = "Relay3"
        Me.Button452.UseVisualStyleBackColor = False
        Me.Button452.Visible = False
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.TextBox14.Location = New System.Drawing.Point(174, 15)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(244, 27)
        Me.TextBox14.TabIndex = 0
        '
        'Panel404
        '
        Me.Panel404.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel404.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel404.Controls.Add(Me.TextBox5)
        Me.Panel404.Controls.Add(Me.Label5)
        Me.Panel404.Controls.Add(Me.DigitalPanelMeter5)
        Me.Panel404.Location = New System.Drawing.Point(91, 246)
        Me.Panel404.Name = "Panel404"
        Me.Panel404.Size = New System.Drawing.Size(435, 60)
        Me.Panel404.TabIndex = 84
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.TextBox5.Location = New System.Drawing.Point(174, 15)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(244, 27)
        Me.TextBox5.TabIndex = 82
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label5.Location = New System.Drawing.Point(1, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 20)
        Me.Label5.TabIndex = 81
        '
        'DigitalPanelMeter5
        '
        Me.DigitalPanelMeter5.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter5.ComComponent = Me.ModbusRTU
        Me.DigitalPanelMeter5.DecimalPosition = 0
        Me.DigitalPanelMeter5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DigitalPanelMeter5.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter5.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter5.KeypadMaxValue = 0R
        Me.DigitalPanelMeter5.KeypadMinValue = 0R
        Me.DigitalPanelMeter5.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter5.KeypadText = Nothing
        Me.DigitalPanelMeter5.KeypadWidth = 300
        Me.DigitalPanelMeter5.Location = New System.Drawing.Point(46, 1)
        Me.DigitalPanelMeter5.Name = "DigitalPanelMeter5"
        Me.DigitalPanelMeter5.NumberOfDigits = 5
        Me.DigitalPanelMeter5.PLCAddressKeypad = ""
        Me.DigitalPanelMeter5.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter5.Size = New System.Drawing.Size(122, 53)
        Me.DigitalPanelMeter5.TabIndex = 87
        Me.DigitalPanelMeter5.Value = 0R
        Me.DigitalPanelMeter5.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter5.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel412
        '
        Me.Panel412.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel412.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel412.Controls.Add(Me.Label13)
        Me.Panel412.Controls.Add(Me.TextBox13)
        Me.Panel412.Controls.Add(Me.DigitalPanelMeter13)
        Me.Panel412.Location = New System.Drawing.Point(526, 246)
        Me.Panel412.Name = "Panel412"
        Me.Panel412.Size = New System.Drawing.Size(435, 60)
        Me.Panel412.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label13.Location = New System.Drawing.Point(1, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(0, 20)
        Me.Label13.TabIndex = 1
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.TextBox13.Location = New System.Drawing.Point(174, 15)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(244, 27)
        Me.TextBox13.TabIndex = 0
        '
        'DigitalPanelMeter13
        '
        Me.DigitalPanelMeter13.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter13.ComComponent = Me.ModbusRTU
        Me.DigitalPanelMeter13.DecimalPosition = 0
        Me.DigitalPanelMeter13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DigitalPanelMeter13.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter13.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter13.KeypadMaxValue = 0R
        Me.DigitalPanelMeter13.KeypadMinValue = 0R
        Me.DigitalPanelMeter13.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter13.KeypadText = Nothing
        Me.DigitalPanelMeter13.KeypadWidth = 300
        Me.DigitalPanelMeter13.Location = New System.Drawing.Point(46, 1)
        Me.DigitalPanelMeter13.Name = "DigitalPanelMeter13"
        Me.DigitalPanelMeter13.NumberOfDigits = 5
        Me.DigitalPanelMeter13.PLCAddressKeypad = ""
        Me.DigitalPanelMeter13.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter13.Size = New System.Drawing.Size(122, 53)
        Me.DigitalPanelMeter13.TabIndex = 102
        Me.DigitalPanelMeter13.Value = 0R
        Me.DigitalPanelMeter13.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter13.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel402
        '
        Me.Panel402.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel402.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel402.Controls.Add(Me.TextBox4)
        Me.Panel402.Controls.Add(Me.DigitalPanelMeter3)
        Me.Panel402.Controls.Add(Me.Label3)
        Me.Panel402.Location = New System.Drawing.Point(91, 126)
        Me.Panel402.Name = "Panel402"
        Me.Panel402.Size = New System.Drawing.Size(435, 60)
        Me.Panel402.TabIndex = 83
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.TextBox4.Location = New System.Drawing.Point(174, 15)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(244, 27)
        Me.TextBox4.TabIndex = 82
        '
        'DigitalPanelMeter3
        '
        Me.DigitalPanelMeter3.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter3.ComComponent = Me.ModbusRTU
        Me.DigitalPanelMeter3.DecimalPosition = 0
        Me.DigitalPanelMeter3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DigitalPanelMeter3.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter3.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter3.KeypadMaxValue = 0R
        Me.DigitalPanelMeter3.KeypadMinValue = 0R
        Me.DigitalPanelMeter3.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter3.KeypadText = Nothing
        Me.DigitalPanelMeter3.KeypadWidth = 300
        Me.DigitalPanelMeter3.Location = New System.Drawing.Point(46, 1)
        Me.DigitalPanelMeter3.Name = "DigitalPanelMeter3"
        Me.DigitalPanelMeter3.NumberOfDigits = 5
        Me.DigitalPanelMeter3.PLCAddressKeypad = ""
        Me.DigitalPanelMeter3.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter3.Size = New System.Drawing.Size(122, 53)
        Me.DigitalPanelMeter3.TabIndex = 82
        Me.DigitalPanelMeter3.Value = 0R
        Me.DigitalPanelMeter3.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter3.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label3.Location = New System.Drawing.Point(1, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 20)
        Me.Label3.TabIndex = 81
        '
        'Panel411
        '
        Me.Panel411.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel411.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel411.Controls.Add(Me.Label12)
        Me.Panel411.Controls.Add(Me.TextBox12)
        Me.Panel411.Controls.Add(Me.DigitalPanelMeter12)
        Me.Panel411.Location = New System.Drawing.Point(526, 186)
        Me.Panel411.Name = "Panel411"
        Me.Panel411.Size = New System.Drawing.Size(435, 60)
        Me.Panel411.TabIndex = 3
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label12.Location = New System.Drawing.Point(1, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(0, 20)
        Me.Label12.TabIndex = 1
        '
        'Panel400
        '
        Me.Panel400.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel400.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel400.Controls.Add(Me.TextBox1)
        Me.Panel400.Controls.Add(Me.Label1)
        Me.Panel400.Controls.Add(Me.DigitalPanelMeter1)
        Me.Panel400.Location = New System.Drawing.Point(90, 6)
        Me.Panel400.Name = "Panel400"
        Me.Panel400.Size = New System.Drawing.Size(435, 60)
        Me.Panel400.TabIndex = 81
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label1.Location = New System.Drawing.Point(1, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 20)
        Me.Label1.TabIndex = 81
        '
        'DigitalPanelMeter1
        '
        Me.DigitalPanelMeter1.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter1.ComComponent = Me.ModbusRTU
        Me.DigitalPanelMeter1.DecimalPosition = 0
        Me.DigitalPanelMeter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DigitalPanelMeter1.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter1.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter1.KeypadMaxValue = 0R
        Me.DigitalPanelMeter1.KeypadMinValue = 0R
        Me.DigitalPanelMeter1.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter1.KeypadText = Nothing
        Me.DigitalPanelMeter1.KeypadWidth = 300
        Me.DigitalPanelMeter1.Location = New System.Drawing.Point(46, 1)
        Me.DigitalPanelMeter1.Name = "DigitalPanelMeter1"
        Me.DigitalPanelMeter1.NumberOfDigits = 5
        Me.DigitalPanelMeter1.PLCAddressKeypad = ""
        Me.DigitalPanelMeter1.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter1.Size = New System.Drawing.Size(122, 53)
        Me.DigitalPanelMeter1.TabIndex = 80
        Me.DigitalPanelMeter1.Value = 0R
        Me.DigitalPanelMeter1.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter1.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Button451
        '
        Me.Button451.BackColor = System.Drawing.Color.Silver
        Me.Button451.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button451.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button451.Location = New System.Drawing.Point(730, 60)
        Me.Button451.Name = "Button451"
        Me.Button451.Size = New System.Drawing.Size(65, 28)
        Me.Button451.TabIndex = 198
        Me.Button451.Text = "Relay2"
        Me.Button451.UseVisualStyleBackColor = False
        Me.Button451.Visible = False
        '
        'Button450
        '
        Me.Button450.BackColor = System.Drawing.Color.Silver
        Me.Button450.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button450.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button450.Location = New System.Drawing.Point(665, 60)
        Me.Button450.Name = "Button450"
        Me.Button450.Size = New System.Drawing.Size(65, 28)
        Me.Button450.TabIndex = 197
        Me.Button450.Text = "Relay1"
        Me.Button450.UseVisualStyleBackColor = False
        Me.Button450.Visible = False
        '
        'Button449
        '
        Me.Button449.BackColor = System.Drawing.Color.Silver
        Me.Button449.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button449.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button449.Location = New System.Drawing.Point(600, 60)
        Me.Button449.Name = "Button449"
        Me.Button449.Size = New System.Drawing.Size(65, 28)
        Me.Button449.TabIndex = 196
        Me.Button449.Text = "Relay5"
        Me.Button449.UseVisualStyleBackColor = False
        Me.Button449.Visible = False
        '
        'Button448
        '
        Me.Button448.BackColor = System.Drawing.Color.Silver
        Me.Button448.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button448.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button448.Location = New System.Drawing.Point(535, 60)
        Me.Button448.Name = "Button448"
        Me.Button448.Size = New System.Drawing.Size(65, 28)
        Me.Button448.TabIndex = 195
        Me.Button448.Text = "Relay6"
        Me.Button448.UseVisualStyleBackColor = False
        Me.Button448.Visible = False
        '
        'Button445
        '
        Me.Button445.BackColor = System.Drawing.Color.Silver
        Me.Button445.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button445.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button445.Location = New System.Drawing.Point(340, 60)
        Me.Button445.Name = "Button445"
        Me.Button445.Size = New System.Drawing.Size(65, 28)
        Me.Button445.TabIndex = 192
        Me.Button445.Text = "Relay11"
        Me.Button445.UseVisualStyleBackColor = False
        Me.Button445.Visible = False
        '
        'Button447
        '
        Me.Button447.BackColor = System.Drawing.Color.Silver
        Me.Button447.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button447.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button447.Location = New System.Drawing.Point(470, 60)
        Me.Button447.Name = "Button447"
        Me.Button447.Size = New System.Drawing.Size(65, 28)
        Me.Button447.TabIndex = 194
        Me.Button447.Text = "Relay9"
        Me.Button447.UseVisualStyleBackColor = False
        Me.Button447.Visible = False
        '
        'Button446
        '
        Me.Button446.BackColor = System.Drawing.Color.Silver
        Me.Button446.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button446.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button446.Location = New System.Drawing.Point(405, 60)
        Me.Button446.Name = "Button446"
        Me.Button446.Size = New System.Drawing.Size(65, 28)
        Me.Button446.TabIndex = 193
        Me.Button446.Text = "Relay10"
        Me.Button446.UseVisualStyleBackColor = False
        Me.Button446.Visible = False
        '
        'Button444
        '
        Me.Button444.BackColor = System.Drawing.Color.Silver
        Me.Button444.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button444.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button444.Location = New System.Drawing.Point(275, 60)
        Me.Button444.Name = "Button444"
        Me.Button444.Size = New System.Drawing.Size(65, 28)
        Me.Button444.TabIndex = 191
        Me.Button444.Text = "Relay12"
        Me.Button444.UseVisualStyleBackColor = False
        Me.Button444.Visible = False
        '
        'Button443
        '
        Me.Button443.BackColor = System.Drawing.Color.Silver
        Me.Button443.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button443.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button443.Location = New System.Drawing.Point(210, 60)
        Me.Button443.Name = "Button443"
        Me.Button443.Size = New System.Drawing.Size(65, 28)
        Me.Button443.TabIndex = 190
        Me.Button443.Text = "Relay13"
        Me.Button443.UseVisualStyleBackColor = False
        Me.Button443.Visible = False
        '
        'Button442
        '
        Me.Button442.BackColor = System.Drawing.Color.Silver
        Me.Button442.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button442.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button442.Location = New System.Drawing.Point(145, 60)
        Me.Button442.Name = "Button442"
        Me.Button442.Size = New System.Drawing.Size(65, 28)
        Me.Button442.TabIndex = 189
        Me.Button442.Text = "Relay14"
        Me.Button442.UseVisualStyleBackColor = False
        Me.Button442.Visible = False
        '
        'Button430
        '
        Me.Button430.BackColor = System.Drawing.Color.Silver
        Me.Button430.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button430.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button430.Location = New System.Drawing.Point(665, 32)
        Me.Button430.Name = "Button430"
        Me.Button430.Size = New System.Drawing.Size(65, 28)
        Me.Button430.TabIndex = 177
        Me.Button430.Text = "Relay3"
        Me.Button430.UseVisualStyleBackColor = False
        Me.Button430.Visible = False
        '
        'Button441
        '
        Me.Button441.BackColor = System.Drawing.Color.Silver
        Me.Button441.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button441.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button441.Location = New System.Drawing.Point(80, 60)
        Me.Button441.Name = "Button441"
        Me.Button441.Size = New System.Drawing.Size(65, 28)
        Me.Button441.TabIndex = 188
        Me.Button441.Text = "Relay16"
        Me.Button441.UseVisualStyleBackColor = False
        Me.Button441.Visible = False
        '
        'Button435
        '
        Me.Button435.BackColor = System.Drawing.Color.Silver
        Me.Button435.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button435.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button435.Location = New System.Drawing.Point(990, 32)
        Me.Button435.Name = "Button435"
        Me.Button435.Size = New System.Drawing.Size(65, 28)
        Me.Button435.TabIndex = 182
        Me.Button435.Text = "Relay9"
        Me.Button435.UseVisualStyleBackColor = False
        Me.Button435.Visible = False
        '
        'Button434
        '
        Me.Button434.BackColor = System.Drawing.Color.Silver
        Me.Button434.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button434.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button434.Location = New System.Drawing.Point(925, 32)
        Me.Button434.Name = "Button434"
        Me.Button434.Size = New System.Drawing.Size(65, 28)
        Me.Button434.TabIndex = 181
        Me.Button434.Text = "Relay8"
        Me.Button434.UseVisualStyleBackColor = False
        Me.Button434.Visible = False
        '
        'Button440
        '
        Me.Button440.BackColor = System.Drawing.Color.Silver
        Me.Button440.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button440.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button440.Location = New System.Drawing.Point(15, 60)
        Me.Button440.Name = "Button440"
        Me.Button440.Size = New System.Drawing.Size(65, 28)
        Me.Button440.TabIndex = 187
        Me.Button440.Text = "Relay15"
        Me.Button440.UseVisualStyleBackColor = False
        Me.Button440.Visible = False
        '
        'Button433
        '
        Me.Button433.BackColor = System.Drawing.Color.Silver
        Me.Button433.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button433.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button433.Location = New System.Drawing.Point(860, 32)
        Me.Button433.Name = "Button433"
        Me.Button433.Size = New System.Drawing.Size(65, 28)
        Me.Button433.TabIndex = 180
        Me.Button433.Text = "Relay7"
        Me.Button433.UseVisualStyleBackColor = False
        Me.Button433.Visible = False
        '
        'Button432
        '
        Me.Button432.BackColor = System.Drawing.Color.Silver
        Me.Button432.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button432.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button432.Location = New System.Drawing.Point(795, 32)
        Me.Button432.Name = "Button432"
        Me.Button432.Size = New System.Drawing.Size(65, 28)
        Me.Button432.TabIndex = 179
        Me.Button432.Text = "Relay6"
        Me.Button432.UseVisualStyleBackColor = False
        Me.Button432.Visible = False
        '
        'Button439
        '
        Me.Button439.BackColor = System.Drawing.Color.Silver
        Me.Button439.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button439.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button439.Location = New System.Drawing.Point(1250, 32)
        Me.Button439.Name = "Button439"
        Me.Button439.Size = New System.Drawing.Size(65, 28)
        Me.Button439.TabIndex = 186
        Me.Button439.Text = "Relay4"
        Me.Button439.UseVisualStyleBackColor = False
        Me.Button439.Visible = False
        '
        'Button431
        '
        Me.Button431.BackColor = System.Drawing.Color.Silver
        Me.Button431.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button431.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button431.Location = New System.Drawing.Point(730, 32)
        Me.Button431.Name = "Button431"
        Me.Button431.Size = New System.Drawing.Size(65, 28)
        Me.Button431.TabIndex = 178
        Me.Button431.Text = "Relay5"
        Me.Button431.UseVisualStyleBackColor = False
        Me.Button431.Visible = False
        '
        'ModbusTcpIp
        '
        Me.GetModbusTcpIp().DisableSubscriptions = False
        Me.GetModbusTcpIp().IniFileName = ""
        Me.GetModbusTcpIp().IniFileSection = Nothing
        Me.GetModbusTcpIp().IPAddress = ""
        Me.GetModbusTcpIp().MaxReadGroupSize = 20
        Me.GetModbusTcpIp().PollRateOverride = 1000
        Me.GetModbusTcpIp().SwapBytes = True
        Me.GetModbusTcpIp().SwapWords = False
        Me.GetModbusTcpIp().TcpipPort = CType(502, UShort)
        Me.GetModbusTcpIp().TimeOut = 1000
        Me.GetModbusTcpIp().UnitId = CType(247, Byte)
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label150.Location = New System.Drawing.Point(3, 4)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(56, 22)
        Me.Label150.TabIndex = 188
        Me.Label150.Text = "Page"
        '
        'lblNumberOfPageForAnalogInput
        '
        Me.lblNumberOfPageForAnalogInput.AutoSize = True
        Me.lblNumberOfPageForAnalogInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblNumberOfPageForAnalogInput.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblNumberOfPageForAnalogInput.Location = New System.Drawing.Point(65, 4)
        Me.lblNumberOfPageForAnalogInput.Name = "lblNumberOfPageForAnalogInput"
        Me.lblNumberOfPageForAnalogInput.Size = New System.Drawing.Size(0, 22)
        Me.lblNumberOfPageForAnalogInput.TabIndex = 189
        '
        'Panel49
        '
        Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel49.Controls.Add(Me.Label150)
        Me.Panel49.Controls.Add(Me.lblNumberOfPageForAnalogInput)
        Me.Panel49.Location = New System.Drawing.Point(3, 3)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(156, 35)
        Me.Panel49.TabIndex = 191
        '
        'DigitalPanelMeter14
        '
        Me.DigitalPanelMeter14.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter14.ComComponent = Me.ModbusRTU
        Me.DigitalPanelMeter14.DecimalPosition = 0
        Me.DigitalPanelMeter14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DigitalPanelMeter14.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter14.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter14.KeypadMaxValue = 0R
        Me.DigitalPanelMeter14.KeypadMinValue = 0R
        Me.DigitalPanelMeter14.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter14.KeypadText = Nothing
        Me.DigitalPanelMeter14.KeypadWidth = 300
        Me.DigitalPanelMeter14.Location = New System.Drawing.Point(46, 1)
        Me.DigitalPanelMeter14.Name = "DigitalPanelMeter14"
        Me.DigitalPanelMeter14.NumberOfDigits = 5
        Me.DigitalPanelMeter14.PLCAddressKeypad = ""
        Me.DigitalPanelMeter14.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter14.Size = New System.Drawing.Size(122, 53)
        Me.DigitalPanelMeter14.TabIndex = 103
        Me.DigitalPanelMeter14.Value = 0R
        Me.DigitalPanelMeter14.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter14.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Button438
        '
        Me.Button438.BackColor = System.Drawing.Color.Silver
        Me.Button438.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button438.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button438.Location = New System.Drawing.Point(1185, 32)
        Me.Button438.Name = "Button438"
        Me.Button438.Size = New System.Drawing.Size(65, 28)
        Me.Button438.TabIndex = 185
        Me.Button438.Text = "Relay3"
        Me.Button438.UseVisualStyleBackColor = False
        Me.Button438.Visible = False
        '
        'Button437
        '
        Me.Button437.BackColor = System.Drawing.Color.Silver
        Me.Button437.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button437.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button437.Location = New System.Drawing.Point(1120, 32)
        Me.Button437.Name = "Button437"
        Me.Button437.Size = New System.Drawing.Size(65, 28)
        Me.Button437.TabIndex = 184
        Me.Button437.Text = "Relay2"
        Me.Button437.UseVisualStyleBackColor = False
        Me.Button437.Visible = False
        '
        'Button436
        '
        Me.Button436.BackColor = System.Drawing.Color.Silver
        Me.Button436.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button436.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button436.Location = New System.Drawing.Point(1055, 32)
        Me.Button436.Name = "Button436"
        Me.Button436.Size = New System.Drawing.Size(65, 28)
        Me.Button436.TabIndex = 183
        Me.Button436.Text = "Relay1"
        Me.Button436.UseVisualStyleBackColor = False
        Me.Button436.Visible = False
        '
        'Button429
        '
        Me.Button429.BackColor = System.Drawing.Color.Silver
        Me.Button429.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button429.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button429.Location = New System.Drawing.Point(600, 32)
        Me.Button429.Name = "Button429"
        Me.Button429.Size = New System.Drawing.Size(65, 28)
        Me.Button429.TabIndex = 176
        Me.Button429.Text = "Relay4"
        Me.Button429.UseVisualStyleBackColor = False
        Me.Button429.Visible = False
        '
        'Button428
        '
        Me.Button428.BackColor = System.Drawing.Color.Silver
        Me.Button428.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button428.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button428.Location = New System.Drawing.Point(535, 32)
        Me.Button428.Name = "Button428"
        Me.Button428.Size = New System.Drawing.Size(65, 28)
        Me.Button428.TabIndex = 175
        Me.Button428.Text = "Relay1"
        Me.Button428.UseVisualStyleBackColor = False
        Me.Button428.Visible = False
        '
        'Button412
        '
        Me.Button412.BackColor = System.Drawing.Color.Silver
        Me.Button412.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button412.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button412.Location = New System.Drawing.Point(795, 4)
        Me.Button412.Name = "Button412"
        Me.Button412.Size = New System.Drawing.Size(65, 28)
        Me.Button412.TabIndex = 167
        Me.Button412.Text = "Relay11"
        Me.Button412.UseVisualStyleBackColor = False
        Me.Button412.Visible = False
        '
        'Button408
        '
        Me.Button408.BackColor = System.Drawing.Color.Silver
        Me.Button408.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button408.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button408.Location = New System.Drawing.Point(535, 4)
        Me.Button408.Name = "Button408"
        Me.Button408.Size = New System.Drawing.Size(65, 28)
        Me.Button408.TabIndex = 163
        Me.Button408.Text = "Relay7"
        Me.Button408.UseVisualStyleBackColor = False
        Me.Button408.Visible = False
        '
        'Button427
        '
        Me.Button427.BackColor = System.Drawing.Color.Silver
        Me.Button427.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button427.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button427.Location = New System.Drawing.Point(470, 32)
        Me.Button427.Name = "Button427"
        Me.Button427.Size = New System.Drawing.Size(65, 28)
        Me.Button427.TabIndex = 174
        Me.Button427.Text = "Relay12"
        Me.Button427.UseVisualStyleBackColor = False
        Me.Button427.Visible = False
        '
        'Button415
        '
        Me.Button415.BackColor = System.Drawing.Color.Silver
        Me.Button415.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button415.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button415.Location = New System.Drawing.Point(990, 4)
        Me.Button415.Name = "Button415"
        Me.Button415.Size = New System.Drawing.Size(65, 28)
        Me.Button415.TabIndex = 157
        Me.Button415.Text = "Relay15"
        Me.Button415.UseVisualStyleBackColor = False
        Me.Button415.Visible = False
        '
        'Button411
        '
        Me.Button411.BackColor = System.Drawing.Color.Silver
        Me.Button411.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button411.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button411.Location = New System.Drawing.Point(730, 4)
        Me.Button411.Name = "Button411"
        Me.Button411.Size = New System.Drawing.Size(65, 28)
        Me.Button411.TabIndex = 166
        Me.Button411.Text = "Relay10"
        Me.Button411.UseVisualStyleBackColor = False
        Me.Button411.Visible = False
        '
        'Button426
        '
        Me.Button426.BackColor = System.Drawing.Color.Silver
        Me.Button426.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button426.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button426.Location = New System.Drawing.Point(405, 32)
        Me.Button426.Name = "Button426"
        Me.Button426.Size = New System.Drawing.Size(65, 28)
        Me.Button426.TabIndex = 173
        Me.Button426.Text = "Relay13"
        Me.Button426.UseVisualStyleBackColor = False
        Me.Button426.Visible = False
        '
        'Button420
        '
        Me.Button420.BackColor = System.Drawing.Color.Silver
        Me.Button420.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button420.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button420.Location = New System.Drawing.Point(15, 32)
        Me.Button420.Name = "Button420"
        Me.Button420.Size = New System.Drawing.Size(65, 28)
        Me.Button420.TabIndex = 162
        Me.Button420.Text = "Relay16"
        Me.Button420.UseVisualStyleBackColor = False
        Me.Button420.Visible = False
        '
        'Button419
        '
        Me.Button419.BackColor = System.Drawing.Color.Silver
        Me.Button419.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button419.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button419.Location = New System.Drawing.Point(1250, 4)
        Me.Button419.Name = "Button419"
        Me.Button419.Size = New System.Drawing.Size(65, 28)
        Me.Button419.TabIndex = 161
        Me.Button419.Text = "Relay14"
        Me.Button419.UseVisualStyleBackColor = False
        Me.Button419.Visible = False
        '
        'Button425
        '
        Me.Button425.BackColor = System.Drawing.Color.Silver
        Me.Button425.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button425.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button425.Location = New System.Drawing.Point(340, 32)
        Me.Button425.Name = "Button425"
        Me.Button425.Size = New System.Drawing.Size(65, 28)
        Me.Button425.TabIndex = 172
        Me.Button425.Text = "Relay14"
        Me.Button425.UseVisualStyleBackColor = False
        Me.Button425.Visible = False
        '
        'Button418
        '
        Me.Button418.BackColor = System.Drawing.Color.Silver
        Me.Button418.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button418.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button418.Location = New System.Drawing.Point(1185, 4)
        Me.Button418.Name = "Button418"
        Me.Button418.Size = New System.Drawing.Size(65, 28)
        Me.Button418.TabIndex = 160
        Me.Button418.Text = "Relay13"
        Me.Button418.UseVisualStyleBackColor = False
        Me.Button418.Visible = False
        '
        'Button417
        '
        Me.Button417.BackColor = System.Drawing.Color.Silver
        Me.Button417.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button417.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button417.Location = New System.Drawing.Point(1120, 4)
        Me.Button417.Name = "Button417"
        Me.Button417.Size = New System.Drawing.Size(65, 28)
        Me.Button417.TabIndex = 159
        Me.Button417.Text = "Relay12"
        Me.Button417.UseVisualStyleBackColor = False
        Me.Button417.Visible = False
        '
        'Button424
        '
        Me.Button424.BackColor = System.Drawing.Color.Silver
        Me.Button424.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button424.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button424.Location = New System.Drawing.Point(275, 32)
        Me.Button424.Name = "Button424"
        Me.Button424.Size = New System.Drawing.Size(65, 28)
        Me.Button424.TabIndex = 171
        Me.Button424.Text = "Relay15"
        Me.Button424.UseVisualStyleBackColor = False
        Me.Button424.Visible = False
        '
        'Button416
        '
        Me.Button416.BackColor = System.Drawing.Color.Silver
        Me.Button416.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button416.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button416.Location = New System.Drawing.Point(1055, 4)
        Me.Button416.Name = "Button416"
        Me.Button416.Size = New System.Drawing.Size(65, 28)
        Me.Button416.TabIndex = 158
        Me.Button416.Text = "Relay11"
        Me.Button416.UseVisualStyleBackColor = False
        Me.Button416.Visible = False
        '
        'Button401
        '
        Me.Button401.BackColor = System.Drawing.Color.Silver
        Me.Button401.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button401.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button401.Location = New System.Drawing.Point(80, 4)
        Me.Button401.Name = "Button401"
        Me.Button401.Size = New System.Drawing.Size(65, 28)
        Me.Button401.TabIndex = 148
        Me.Button401.Text = "Relay2"
        Me.Button401.UseVisualStyleBackColor = False
        Me.Button401.Visible = False
        '
        'Button423
        '
        Me.Button423.BackColor = System.Drawing.Color.Silver
        Me.Button423.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button423.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button423.Location = New System.Drawing.Point(210, 32)
        Me.Button423.Name = "Button423"
        Me.Button423.Size = New System.Drawing.Size(65, 28)
        Me.Button423.TabIndex = 170
        Me.Button423.Text = "Relay16"
        Me.Button423.UseVisualStyleBackColor = False
        Me.Button423.Visible = False
        '
        'Button414
        '
        Me.Button414.BackColor = System.Drawing.Color.Silver
        Me.Button414.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button414.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button414.Location = New System.Drawing.Point(925, 4)
        Me.Button414.Name = "Button414"
        Me.Button414.Size = New System.Drawing.Size(65, 28)
        Me.Button414.TabIndex = 156
        Me.Button414.Text = "Relay14"
        Me.Button414.UseVisualStyleBackColor = False
        Me.Button414.Visible = False
        '
        'Button413
        '
        Me.Button413.BackColor = System.Drawing.Color.Silver
        Me.Button413.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button413.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button413.Location = New System.Drawing.Point(860, 4)
        Me.Button413.Name = "Button413"
        Me.Button413.Size = New System.Drawing.Size(65, 28)
        Me.Button413.TabIndex = 155
        Me.Button413.Text = "Relay13"
        Me.Button413.UseVisualStyleBackColor = False
        Me.Button413.Visible = False
        '
        'Button422
        '
        Me.Button422.BackColor = System.Drawing.Color.Silver
        Me.Button422.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button422.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button422.Location = New System.Drawing.Point(145, 32)
        Me.Button422.Name = "Button422"
        Me.Button422.Size = New System.Drawing.Size(65, 28)
        Me.Button422.TabIndex = 169
        Me.Button422.Text = "Relay15"
        Me.Button422.UseVisualStyleBackColor = False
        Me.Button422.Visible = False
        '
        'Button410
        '
        Me.Button410.BackColor = System.Drawing.Color.Silver
        Me.Button410.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button410.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button410.Location = New System.Drawing.Point(665, 4)
        Me.Button410.Name = "Button410"
        Me.Button410.Size = New System.Drawing.Size(65, 28)
        Me.Button410.TabIndex = 165
        Me.Button410.Text = "Relay9"
        Me.Button410.UseVisualStyleBackColor = False
        Me.Button410.Visible = False
        '
        'Button402
        '
        Me.Button402.BackColor = System.Drawing.Color.Silver
        Me.Button402.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button402.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button402.Location = New System.Drawing.Point(145, 4)
        Me.Button402.Name = "Button402"
        Me.Button402.Size = New System.Drawing.Size(65, 28)
        Me.Button402.TabIndex = 149
        Me.Button402.Text = "Relay3"
        Me.Button402.UseVisualStyleBackColor = False
        Me.Button402.Visible = False
        '
        'Button421
        '
        Me.Button421.BackColor = System.Drawing.Color.Silver
        Me.Button421.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button421.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button421.Location = New System.Drawing.Point(80, 32)
        Me.Button421.Name = "Button421"
        Me.Button421.Size = New System.Drawing.Size(65, 28)
        Me.Button421.TabIndex = 168
        Me.Button421.Text = "Relay16"
        Me.Button421.UseVisualStyleBackColor = False
        Me.Button421.Visible = False
        '
        'Button400
        '
        Me.Button400.BackColor = System.Drawing.Color.Silver
        Me.Button400.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button400.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button400.Location = New System.Drawing.Point(15, 4)
        Me.Button400.Name = "Button400"
        Me.Button400.Size = New System.Drawing.Size(65, 28)
        Me.Button400.TabIndex = 147
        Me.Button400.Text = "Relay1"
        Me.Button400.UseVisualStyleBackColor = False
        '
        'Button409
        '
        Me.Button409.BackColor = System.Drawing.Color.Silver
        Me.Button409.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button409.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button409.Location = New System.Drawing.Point(600, 4)
        Me.Button409.Name = "Button409"
        Me.Button409.Size = New System.Drawing.Size(65, 28)
        Me.Button409.TabIndex = 164
        Me.Button409.Text = "Relay8"
        Me.Button409.UseVisualStyleBackColor = False
        Me.Button409.Visible = False
        '
        'Button407
        '
        Me.Button407.BackColor = System.Drawing.Color.Silver
        Me.Button407.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button407.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button407.Location = New System.Drawing.Point(470, 4)
        Me.Button407.Name = "Button407"
        Me.Button407.Size = New System.Drawing.Size(65, 28)
        Me.Button407.TabIndex = 154
        Me.Button407.Text = "Relay6"
        Me.Button407.UseVisualStyleBackColor = False
        Me.Button407.Visible = False
        '
        'Button404
        '
        Me.Button404.BackColor = System.Drawing.Color.Silver
        Me.Button404.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button404.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button404.Location = New System.Drawing.Point(275, 4)
        Me.Button404.Name = "Button404"
        Me.Button404.Size = New System.Drawing.Size(65, 28)
        Me.Button404.TabIndex = 151
        Me.Button404.Text = "Relay4"
        Me.Button404.UseVisualStyleBackColor = False
        Me.Button404.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label9.Location = New System.Drawing.Point(1, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(0, 20)
        Me.Label9.TabIndex = 110
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.TextBox9.Location = New System.Drawing.Point(174, 15)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(244, 27)
        Me.TextBox9.TabIndex = 108
        '
        'Panel408
        '
        Me.Panel408.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel408.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel408.Controls.Add(Me.Label9)
        Me.Panel408.Controls.Add(Me.TextBox9)
        Me.Panel408.Controls.Add(Me.DigitalPanelMeter9)
        Me.Panel408.Location = New System.Drawing.Point(526, 6)
        Me.Panel408.Name = "Panel408"
        Me.Panel408.Size = New System.Drawing.Size(435, 60)
        Me.Panel408.TabIndex = 88
        '
        'DigitalPanelMeter9
        '
        Me.DigitalPanelMeter9.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter9.ComComponent = Me.ModbusRTU
        Me.DigitalPanelMeter9.DecimalPosition = 0
        Me.DigitalPanelMeter9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DigitalPanelMeter9.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter9.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter9.KeypadMaxValue = 0R
        Me.DigitalPanelMeter9.KeypadMinValue = 0R
        Me.DigitalPanelMeter9.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter9.KeypadText = Nothing
        Me.DigitalPanelMeter9.KeypadWidth = 300
        Me.DigitalPanelMeter9.Location = New System.Drawing.Point(46, 1)
        Me.DigitalPanelMeter9.Name = "DigitalPanelMeter9"
        Me.DigitalPanelMeter9.NumberOfDigits = 5
        Me.DigitalPanelMeter9.PLCAddressKeypad = ""
        Me.DigitalPanelMeter9.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter9.Size = New System.Drawing.Size(122, 53)
        Me.DigitalPanelMeter9.TabIndex = 109
        Me.DigitalPanelMeter9.Value = 0R
        Me.DigitalPanelMeter9.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter9.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Panel408)
        Me.Panel3.Controls.Add(Me.Panel407)
        Me.Panel3.Controls.Add(Me.Panel415)
        Me.Panel3.Controls.Add(Me.Panel406)
        Me.Panel3.Controls.Add(Me.Panel414)
        Me.Panel3.Controls.Add(Me.Panel405)
        Me.Panel3.Controls.Add(Me.Panel413)
        Me.Panel3.Controls.Add(Me.Panel404)
        Me.Panel3.Controls.Add(Me.Panel412)
        Me.Panel3.Controls.Add(Me.Panel402)
        Me.Panel3.Controls.Add(Me.Panel411)
        Me.Panel3.Controls.Add(Me.Panel403)
        Me.Panel3.Controls.Add(Me.Panel410)
        Me.Panel3.Controls.Add(Me.Panel401)
        Me.Panel3.Controls.Add(Me.Panel409)
        Me.Panel3.Controls.Add(Me.Panel400)
        Me.Panel3.Location = New System.Drawing.Point(74, 42)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1042, 501)
        Me.Panel3.TabIndex = 117
        '
        'Panel407
        '
        Me.Panel407.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel407.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel407.Controls.Add(Me.TextBox8)
        Me.Panel407.Controls.Add(Me.Label8)
        Me.Panel407.Controls.Add(Me.DigitalPanelMeter8)
        Me.Panel407.Location = New System.Drawing.Point(90, 425)
        Me.Panel407.Name = "Panel407"
        Me.Panel407.Size = New System.Drawing.Size(435, 60)
        Me.Panel407.TabIndex = 87
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.TextBox8.Location = New System.Drawing.Point(174, 15)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(244, 27)
        Me.TextBox8.TabIndex = 82
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label8.Location = New System.Drawing.Point(1, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 20)
        Me.Label8.TabIndex = 81
        '
        'DigitalPanelMeter8
        '
        Me.DigitalPanelMeter8.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter8.ComComponent = Me.ModbusRTU
        Me.DigitalPanelMeter8.DecimalPosition = 0
        Me.DigitalPanelMeter8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DigitalPanelMeter8.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter8.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter8.KeypadMaxValue = 0R
        Me.DigitalPanelMeter8.KeypadMinValue = 0R
        Me.DigitalPanelMeter8.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter8.KeypadText = Nothing
        Me.DigitalPanelMeter8.KeypadWidth = 300
        Me.DigitalPanelMeter8.Location = New System.Drawing.Point(46, 1)
        Me.DigitalPanelMeter8.Name = "DigitalPanelMeter8"
        Me.DigitalPanelMeter8.NumberOfDigits = 5
        Me.DigitalPanelMeter8.PLCAddressKeypad = ""
        Me.DigitalPanelMeter8.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter8.Size = New System.Drawing.Size(122, 53)
        Me.DigitalPanelMeter8.TabIndex = 93
        Me.DigitalPanelMeter8.Value = 0R
        Me.DigitalPanelMeter8.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter8.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel415
        '
        Me.Panel415.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel415.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel415.Controls.Add(Me.Label16)
        Me.Panel415.Controls.Add(Me.TextBox16)
        Me.Panel415.Controls.Add(Me.DigitalPanelMeter16)
        Me.Panel415.Location = New System.Drawing.Point(526, 425)
        Me.Panel415.Name = "Panel415"
        Me.Panel415.Size = New System.Drawing.Size(435, 60)
        Me.Panel415.TabIndex = 7
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label16.Location = New System.Drawing.Point(1, 21)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(0, 20)
        Me.Label16.TabIndex = 1
        '
        'TextBox16
        '
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.TextBox16.Location = New System.Drawing.Point(174, 15)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(244, 27)
        Me.TextBox16.TabIndex = 0
        '
        'DigitalPanelMeter16
        '
        Me.DigitalPanelMeter16.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter16.ComComponent = Me.ModbusRTU
        Me.DigitalPanelMeter16.DecimalPosition = 0
        Me.DigitalPanelMeter16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DigitalPanelMeter16.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter16.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter16.KeypadMaxValue = 0R
        Me.DigitalPanelMeter16.KeypadMinValue = 0R
        Me.DigitalPanelMeter16.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter16.KeypadText = Nothing
        Me.DigitalPanelMeter16.KeypadWidth = 300
        Me.DigitalPanelMeter16.Location = New System.Drawing.Point(46, 1)
        Me.DigitalPanelMeter16.Name = "DigitalPanelMeter16"
        Me.DigitalPanelMeter16.NumberOfDigits = 5
        Me.DigitalPanelMeter16.PLCAddressKeypad = ""
        Me.DigitalPanelMeter16.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter16.Size = New System.Drawing.Size(122, 53)
        Me.DigitalPanelMeter16.TabIndex = 105
        Me.DigitalPanelMeter16.Value = 0R
        Me.DigitalPanelMeter16.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter16.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel406
        '
        Me.Panel406.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel406.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel406.Controls.Add(Me.TextBox7)
        Me.Panel406.Controls.Add(Me.Label7)
        Me.Panel406.Controls.Add(Me.DigitalPanelMeter7)
        Me.Panel406.Location = New System.Drawing.Point(90, 365)
        Me.Panel406.Name = "Panel406"
        Me.Panel406.Size = New System.Drawing.Size(435, 60)
        Me.Panel406.TabIndex = 86
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.TextBox7.Location = New System.Drawing.Point(174, 15)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(244, 27)
        Me.TextBox7.TabIndex = 82
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label7.Location = New System.Drawing.Point(1, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 20)
        Me.Label7.TabIndex = 81
        '
        'DigitalPanelMeter7
        '
        Me.DigitalPanelMeter7.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter7.ComComponent = Me.ModbusRTU
        Me.DigitalPanelMeter7.DecimalPosition = 0
        Me.DigitalPanelMeter7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DigitalPanelMeter7.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter7.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter7.KeypadMaxValue = 0R
        Me.DigitalPanelMeter7.KeypadMinValue = 0R
        Me.DigitalPanelMeter7.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter7.KeypadText = Nothing
        Me.DigitalPanelMeter7.KeypadWidth = 300
        Me.DigitalPanelMeter7.Location = New System.Drawing.Point(46, 1)
        Me.DigitalPanelMeter7.Name = "DigitalPanelMeter7"
        Me.DigitalPanelMeter7.NumberOfDigits = 5
        Me.DigitalPanelMeter7.PLCAddressKeypad = ""
        Me.DigitalPanelMeter7.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter7.Size = New System.Drawing.Size(122, 53)
        Me.DigitalPanelMeter7.TabIndex = 92
        Me.DigitalPanelMeter7.Value = 0R
        Me.DigitalPanelMeter7.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter7.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel414
        '
        Me.Panel414.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel414.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel414.Controls.Add(Me.Label15)
        Me.Panel414.Controls.Add(Me.TextBox15)
        Me.Panel414.Controls.Add(Me.DigitalPanelMeter15)
        Me.Panel414.Location = New System.Drawing.Point(526, 365)
        Me.Panel414.Name = "Panel414"
        Me.Panel414.Size = New System.Drawing.Size(435, 60)
        Me.Panel414.TabIndex = 6
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label15.Location = New System.Drawing.Point(1, 21)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(0, 20)
        Me.Label15.TabIndex = 1
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.TextBox15.Location = New System.Drawing.Point(174, 15)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(244, 27)
        Me.TextBox15.TabIndex = 0
        '
        'DigitalPanelMeter15
        '
        Me.DigitalPanelMeter15.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter15.ComComponent = Me.ModbusRTU
        Me.DigitalPanelMeter15.DecimalPosition = 0
        Me.DigitalPanelMeter15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DigitalPanelMeter15.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter15.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter15.KeypadMaxValue = 0R
        Me.DigitalPanelMeter15.KeypadMinValue = 0R
        Me.DigitalPanelMeter15.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter15.KeypadText = Nothing
        Me.DigitalPanelMeter15.KeypadWidth = 300
        Me.DigitalPanelMeter15.Location = New System.Drawing.Point(46, 1)
        Me.DigitalPanelMeter15.Name = "DigitalPanelMeter15"
        Me.DigitalPanelMeter15.NumberOfDigits = 5
        Me.DigitalPanelMeter15.PLCAddressKeypad = ""
        Me.DigitalPanelMeter15.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter15.Size = New System.Drawing.Size(122, 53)
        Me.DigitalPanelMeter15.TabIndex = 104
        Me.DigitalPanelMeter15.Value = 0R
        Me.DigitalPanelMeter15.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter15.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel405
        '
        Me.Panel405.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel405.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel405.Controls.Add(Me.TextBox6)
        Me.Panel405.Controls.Add(Me.Label6)
        Me.Panel405.Controls.Add(Me.DigitalPanelMeter6)
        Me.Panel405.Location = New System.Drawing.Point(91, 305)
        Me.Panel405.Name = "Panel405"
        Me.Panel405.Size = New System.Drawing.Size(435, 60)
        Me.Panel405.TabIndex = 85
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.TextBox6.Location = New System.Drawing.Point(174, 15)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(244, 27)
        Me.TextBox6.TabIndex = 82
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label6.Location = New System.Drawing.Point(1, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(0, 20)
        Me.Label6.TabIndex = 81
        '
        'DigitalPanelMeter6
        '
        Me.DigitalPanelMeter6.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter6.ComComponent = Me.ModbusRTU
        Me.DigitalPanelMeter6.DecimalPosition = 0
        Me.DigitalPanelMeter6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DigitalPanelMeter6.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter6.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter6.KeypadMaxValue = 0R
        Me.DigitalPanelMeter6.KeypadMinValue = 0R
        Me.DigitalPanelMeter6.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter6.KeypadText = Nothing
        Me.DigitalPanelMeter6.KeypadWidth = 300
        Me.DigitalPanelMeter6.Location = New System.Drawing.Point(46, 1)
        Me.DigitalPanelMeter6.Name = "DigitalPanelMeter6"
        Me.DigitalPanelMeter6.NumberOfDigits = 5
        Me.DigitalPanelMeter6.PLCAddressKeypad = ""
        Me.DigitalPanelMeter6.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter6.Size = New System.Drawing.Size(122, 53)
        Me.DigitalPanelMeter6.TabIndex = 88
        Me.DigitalPanelMeter6.Value = 0R
        Me.DigitalPanelMeter6.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter6.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel413
        '
        Me.Panel413.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel413.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel413.Controls.Add(Me.Label14)
        Me.Panel413.Controls.Add(Me.TextBox14)
        Me.Panel413.Controls.Add(Me.DigitalPanelMeter14)
        Me.Panel413.Location = New System.Drawing.Point(526, 305)
        Me.Panel413.Name = "Panel413"
        Me.Panel413.Size = New System.Drawing.Size(435, 60)
        Me.Panel413.TabIndex = 5
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label14.Location = New System.Drawing.Point(1, 21)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(0, 20)
        Me.Label14.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Panel49)
        Me.Panel2.Location = New System.Drawing.Point(153, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1192, 560)
        Me.Panel2.TabIndex = 0
        '
        'imgConnect
        '
        Me.imgConnect.BackColor = System.Drawing.Color.Transparent
        Me.imgConnect.Image = CType(resources.GetObject("imgConnect.Image"), System.Drawing.Image)
        Me.imgConnect.Location = New System.Drawing.Point(112, 2)
        Me.imgConnect.Name = "imgConnect"
        Me.imgConnect.Size = New System.Drawing.Size(24, 24)
        Me.imgConnect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgConnect.TabIndex = 207
        Me.imgConnect.TabStop = False
        '
        'Button406
        '
        Me.Button406.BackColor = System.Drawing.Color.Silver
        Me.Button406.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button406.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button406.Location = New System.Drawing.Point(405, 4)
        Me.Button406.Name = "Button406"
        Me.Button406.Size = New System.Drawing.Size(65, 28)
        Me.Button406.TabIndex = 153
        Me.Button406.Text = "Relay8"
        Me.Button406.UseVisualStyleBackColor = False
        Me.Button406.Visible = False
        '
        'Button405
        '
        Me.Button405.BackColor = System.Drawing.Color.Silver
        Me.Button405.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button405.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button405.Location = New System.Drawing.Point(340, 4)
        Me.Button405.Name = "Button405"
        Me.Button405.Size = New System.Drawing.Size(65, 28)
        Me.Button405.TabIndex = 152
        Me.Button405.Text = "Relay7"
        Me.Button405.UseVisualStyleBackColor = False
        Me.Button405.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(2, 5)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(83, 17)
        Me.Label28.TabIndex = 208
        Me.Label28.Text = "Connected"
        '
        'Button403
        '
        Me.Button403.BackColor = System.Drawing.Color.Silver
        Me.Button403.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button403.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button403.Location = New System.Drawing.Point(210, 4)
        Me.Button403.Name = "Button403"
        Me.Button403.Size = New System.Drawing.Size(65, 28)
        Me.Button403.TabIndex = 150
        Me.Button403.Text = "Relay5"
        Me.Button403.UseVisualStyleBackColor = False
        Me.Button403.Visible = False
        '
        'ConnectionTimer
        '
        Me.GetConnectionTimer().Interval = 1000
        '
        'panlButton
        '
        Me.panlButton.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panlButton.Controls.Add(Me.Button473)
        Me.panlButton.Controls.Add(Me.Button474)
        Me.panlButton.Controls.Add(Me.Button472)
        Me.panlButton.Controls.Add(Me.Button469)
        Me.panlButton.Controls.Add(Me.Button471)
        Me.panlButton.Controls.Add(Me.Button470)
        Me.panlButton.Controls.Add(Me.Button468)
        Me.panlButton.Controls.Add(Me.Button465)
        Me.panlButton.Controls.Add(Me.Button467)
        Me.panlButton.Controls.Add(Me.Button466)
        Me.panlButton.Controls.Add(Me.Button464)
        Me.panlButton.Controls.Add(Me.Button461)
        Me.panlButton.Controls.Add(Me.Button463)
        Me.panlButton.Controls.Add(Me.Button462)
        Me.panlButton.Controls.Add(Me.Button460)
        Me.panlButton.Controls.Add(Me.Button459)
        Me.panlButton.Controls.Add(Me.Button458)
        Me.panlButton.Controls.Add(Me.Button457)
        Me.panlButton.Controls.Add(Me.Button456)
        Me.panlButton.Controls.Add(Me.Button453)
        Me.panlButton.Controls.Add(Me.Button455)
        Me.panlButton.Controls.Add(Me.Button454)
        Me.panlButton.Controls.Add(Me.Button452)
        Me.panlButton.Controls.Add(Me.Button451)
        Me.panlButton.Controls.Add(Me.Button450)
        Me.panlButton.Controls.Add(Me.Button449)
        Me.panlButton.Controls.Add(Me.Button448)
        Me.panlButton.Controls.Add(Me.Button445)
        Me.panlButton.Controls.Add(Me.Button447)
        Me.panlButton.Controls.Add(Me.Button446)
        Me.panlButton.Controls.Add(Me.Button444)
        Me.panlButton.Controls.Add(Me.Button443)
        Me.panlButton.Controls.Add(Me.Button442)
        Me.panlButton.Controls.Add(Me.Button430)
        Me.panlButton.Controls.Add(Me.Button441)
        Me.panlButton.Controls.Add(Me.Button435)
        Me.panlButton.Controls.Add(Me.Button434)
        Me.panlButton.Controls.Add(Me.Button440)
        Me.panlButton.Controls.Add(Me.Button433)
        Me.panlButton.Controls.Add(Me.Button432)
        Me.panlButton.Controls.Add(Me.Button439)
        Me.panlButton.Controls.Add(Me.Button431)
        Me.panlButton.Controls.Add(Me.Button438)
        Me.panlButton.Controls.Add(Me.Button437)
        Me.panlButton.Controls.Add(Me.Button436)
        Me.panlButton.Controls.Add(Me.Button429)
        Me.panlButton.Controls.Add(Me.Button428)
        Me.panlButton.Controls.Add(Me.Button412)
        Me.panlButton.Controls.Add(Me.Button408)
        Me.panlButton.Controls.Add(Me.Button427)
        Me.panlButton.Controls.Add(Me.Button415)
        Me.panlButton.Controls.Add(Me.Button411)
        Me.panlButton.Controls.Add(Me.Button426)
        Me.panlButton.Controls.Add(Me.Button420)
        Me.panlButton.Controls.Add(Me.Button419)
        Me.panlButton.Controls.Add(Me.Button425)
        Me.panlButton.Controls.Add(Me.Button418)
        Me.panlButton.Controls.Add(Me.Button417)
        Me.panlButton.Controls.Add(Me.Button424)
        Me.panlButton.Controls.Add(Me.Button416)
        Me.panlButton.Controls.Add(Me.Button401)
        Me.panlButton.Controls.Add(Me.Button423)
        Me.panlButton.Controls.Add(Me.Button414)
        Me.panlButton.Controls.Add(Me.Button413)
        Me.panlButton.Controls.Add(Me.Button422)
        Me.panlButton.Controls.Add(Me.Button410)
        Me.panlButton.Controls.Add(Me.Button402)
        Me.panlButton.Controls.Add(Me.Button421)
        Me.panlButton.Controls.Add(Me.Button400)
        Me.panlButton.Controls.Add(Me.Button409)
        Me.panlButton.Controls.Add(Me.Button407)
        Me.panlButton.Controls.Add(Me.Button404)
        Me.panlButton.Controls.Add(Me.Button406)
        Me.panlButton.Controls.Add(Me.Button405)
        Me.panlButton.Controls.Add(Me.Button403)
        Me.panlButton.Location = New System.Drawing.Point(15, 570)
        Me.panlButton.Name = "panlButton"
        Me.panlButton.Size = New System.Drawing.Size(1330, 125)
        Me.panlButton.TabIndex = 192
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label29.Location = New System.Drawing.Point(18, 62)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(57, 22)
        Me.Label29.TabIndex = 211
        Me.Label29.Text = "Clock"
        '
        'cmbTime
        '
        Me.cmbTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTime.FormattingEnabled = True
        Me.cmbTime.Items.AddRange(New Object() {"2 S", "3 S", "4 S", "5 S"})
        Me.cmbTime.Location = New System.Drawing.Point(4, 85)
        Me.cmbTime.Name = "cmbTime"
        Me.cmbTime.Size = New System.Drawing.Size(132, 29)
        Me.cmbTime.TabIndex = 210
        '
        'btnHome
        '
        Me.btnHome.BackColor = System.Drawing.Color.Gray
        Me.btnHome.ComComponent = Nothing
        Me.btnHome.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnHome.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHome.ForeColor = System.Drawing.Color.Black
        Me.btnHome.FormToOpen = Nothing
        Me.btnHome.KeypadWidth = 300
        Me.btnHome.Location = New System.Drawing.Point(2, 5)
        Me.btnHome.Name = "btnHome"
        Me.btnHome.Passcode = Nothing
        Me.btnHome.PasswordChar = False
        Me.btnHome.PLCAddressVisible = ""
        Me.btnHome.Size = New System.Drawing.Size(131, 54)
        Me.btnHome.TabIndex = 206
        Me.btnHome.Text = "Home"
        Me.btnHome.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Label29)
        Me.Panel4.Controls.Add(Me.cmbTime)
        Me.Panel4.Controls.Add(Me.btnHome)
        Me.Panel4.Location = New System.Drawing.Point(5, 39)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(144, 130)
        Me.Panel4.TabIndex = 197
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Label28)
        Me.Panel5.Controls.Add(Me.imgConnect)
        Me.Panel5.Location = New System.Drawing.Point(5, 4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(144, 32)
        Me.Panel5.TabIndex = 209
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.panlButton)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1359, 701)
        Me.Panel1.TabIndex = 3
        '
        'frmAnalogInputLight
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(1359, 701)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1375, 740)
        Me.MinimumSize = New System.Drawing.Size(1364, 726)
        Me.Name = "frmAnalogInputLight"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel403.ResumeLayout(False)
        Me.Panel403.PerformLayout()
        CType(Me.ModbusRTU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel410.ResumeLayout(False)
        Me.Panel410.PerformLayout()
        Me.Panel401.ResumeLayout(False)
        Me.Panel401.PerformLayout()
        Me.Panel409.ResumeLayout(False)
        Me.Panel409.PerformLayout()
        Me.Panel404.ResumeLayout(False)
        Me.Panel404.PerformLayout()
        Me.Panel412.ResumeLayout(False)
        Me.Panel412.PerformLayout()
        Me.Panel402.ResumeLayout(False)
        Me.Panel402.PerformLayout()
        Me.Panel411.ResumeLayout(False)
        Me.Panel411.PerformLayout()
        Me.Panel400.ResumeLayout(False)
        Me.Panel400.PerformLayout()
        CType(Me.GetModbusTcpIp(), System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel49.ResumeLayout(False)
        Me.Panel49.PerformLayout()
        Me.Panel408.ResumeLayout(False)
        Me.Panel408.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel407.ResumeLayout(False)
        Me.Panel407.PerformLayout()
        Me.Panel415.ResumeLayout(False)
        Me.Panel415.PerformLayout()
        Me.Panel406.ResumeLayout(False)
        Me.Panel406.PerformLayout()
        Me.Panel414.ResumeLayout(False)
        Me.Panel414.PerformLayout()
        Me.Panel405.ResumeLayout(False)
        Me.Panel405.PerformLayout()
        Me.Panel413.ResumeLayout(False)
        Me.Panel413.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.imgConnect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panlButton.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
