Partial Class frmDigitalInputLight
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDigitalInputLight))
        Me.Panel1002 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.BasicLabel3 = New AdvancedHMIControls.BasicLabel()
        Me.SetModbusDriver(New AdvancedHMIDrivers.ModbusRTUCom(Me._components))
        Me.Label202 = New System.Windows.Forms.Label()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.Panel1003 = New System.Windows.Forms.Panel()
        Me.BasicLabel4 = New AdvancedHMIControls.BasicLabel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.Panel1004 = New System.Windows.Forms.Panel()
        Me.BasicLabel5 = New AdvancedHMIControls.BasicLabel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.Panel1015 = New System.Windows.Forms.Panel()
        Me.BasicLabel16 = New AdvancedHMIControls.BasicLabel()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.TextBox115 = New System.Windows.Forms.TextBox()
        Me.Panel1000 = New System.Windows.Forms.Panel()
        Me.BasicLabel1 = New AdvancedHMIControls.BasicLabel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.Panel1001 = New System.Windows.Forms.Panel()
        Me.BasicLabel2 = New AdvancedHMIControls.BasicLabel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Panel1005 = New System.Windows.Forms.Panel()
        Me.BasicLabel6 = New AdvancedHMIControls.BasicLabel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.imgConnect = New System.Windows.Forms.PictureBox()
        Me.Button130 = New System.Windows.Forms.Button()
        Me.Button135 = New System.Windows.Forms.Button()
        Me.Button134 = New System.Windows.Forms.Button()
        Me.Button133 = New System.Windows.Forms.Button()
        Me.Button132 = New System.Windows.Forms.Button()
        Me.Button131 = New System.Windows.Forms.Button()
        Me.Button138 = New System.Windows.Forms.Button()
        Me.Button137 = New System.Windows.Forms.Button()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.btnHome = New MfgControl.AdvancedHMI.FormChangeButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbTime = New System.Windows.Forms.ComboBox()
        Me.Button107 = New System.Windows.Forms.Button()
        Me.Button104 = New System.Windows.Forms.Button()
        Me.Button106 = New System.Windows.Forms.Button()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Button105 = New System.Windows.Forms.Button()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Button103 = New System.Windows.Forms.Button()
        Me.panlButton = New System.Windows.Forms.Panel()
        Me.Button136 = New System.Windows.Forms.Button()
        Me.Button129 = New System.Windows.Forms.Button()
        Me.Button128 = New System.Windows.Forms.Button()
        Me.Button112 = New System.Windows.Forms.Button()
        Me.Button108 = New System.Windows.Forms.Button()
        Me.Button127 = New System.Windows.Forms.Button()
        Me.Button115 = New System.Windows.Forms.Button()
        Me.Button111 = New System.Windows.Forms.Button()
        Me.Button126 = New System.Windows.Forms.Button()
        Me.Button120 = New System.Windows.Forms.Button()
        Me.Button119 = New System.Windows.Forms.Button()
        Me.Button125 = New System.Windows.Forms.Button()
        Me.Button118 = New System.Windows.Forms.Button()
        Me.Button117 = New System.Windows.Forms.Button()
        Me.Button124 = New System.Windows.Forms.Button()
        Me.Button116 = New System.Windows.Forms.Button()
        Me.Button101 = New System.Windows.Forms.Button()
        Me.Button123 = New System.Windows.Forms.Button()
        Me.Button114 = New System.Windows.Forms.Button()
        Me.Button113 = New System.Windows.Forms.Button()
        Me.Button122 = New System.Windows.Forms.Button()
        Me.Button110 = New System.Windows.Forms.Button()
        Me.Button102 = New System.Windows.Forms.Button()
        Me.Button121 = New System.Windows.Forms.Button()
        Me.Button100 = New System.Windows.Forms.Button()
        Me.Button109 = New System.Windows.Forms.Button()
        Me.BasicLabel8 = New AdvancedHMIControls.BasicLabel()
        Me.SetModbusDriver(New AdvancedHMIDrivers.ModbusTCPCom(Me._components))
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.Panel1006 = New System.Windows.Forms.Panel()
        Me.BasicLabel7 = New AdvancedHMIControls.BasicLabel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.Panel1007 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel1008 = New System.Windows.Forms.Panel()
        Me.BasicLabel9 = New AdvancedHMIControls.BasicLabel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.Panel1009 = New System.Windows.Forms.Panel()
        Me.BasicLabel10 = New AdvancedHMIControls.BasicLabel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.Panel1010 = New System.Windows.Forms.Panel()
        Me.BasicLabel11 = New AdvancedHMIControls.BasicLabel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.Panel1011 = New System.Windows.Forms.Panel()
        Me.BasicLabel12 = New AdvancedHMIControls.BasicLabel()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.Panel1012 = New System.Windows.Forms.Panel()
        Me.BasicLabel13 = New AdvancedHMIControls.BasicLabel()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.Panel1013 = New System.Windows.Forms.Panel()
        Me.BasicLabel14 = New AdvancedHMIControls.BasicLabel()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.Panel1014 = New System.Windows.Forms.Panel()
        Me.BasicLabel15 = New AdvancedHMIControls.BasicLabel()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.Panel54 = New System.Windows.Forms.Panel()
        Me.lblPage = New System.Windows.Forms.Label()
        Me.lblNumberOfPage = New System.Windows.Forms.Label()
        Me.SetConnectionTimer(New System.Windows.Forms.Timer(Me._components))
        Me.SetScanTimer(New System.Windows.Forms.Timer(Me._components))
        Me.Panel1002.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetModbusDriver2(), System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1003.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1004.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1015.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.Panel48.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1000.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1001.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1005.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgConnect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel30.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panlButton.SuspendLayout()
        CType(Me.GetModbusDriver(), System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1006.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1007.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel1008.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1009.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1010.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1011.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel36.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1012.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel39.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1013.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel42.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1014.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel45.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel54.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1002
        '
        Me.Panel1002.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel1002.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1002.Controls.Add(Me.Panel8)
        Me.Panel1002.Controls.Add(Me.BasicLabel3)
        Me.Panel1002.Controls.Add(Me.Label202)
        Me.Panel1002.Controls.Add(Me.TextBox102)
        Me.Panel1002.Location = New System.Drawing.Point(105, 143)
        Me.Panel1002.Name = "Panel1002"
        Me.Panel1002.Size = New System.Drawing.Size(383, 62)
        Me.Panel1002.TabIndex = 169
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Panel9)
        Me.Panel8.Controls.Add(Me.PictureBox3)
        Me.Panel8.Location = New System.Drawing.Point(39, 1)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(38, 56)
        Me.Panel8.TabIndex = 214
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label102)
        Me.Panel9.Location = New System.Drawing.Point(-1, -1)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(38, 21)
        Me.Panel9.TabIndex = 213
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Location = New System.Drawing.Point(4, 2)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(0, 17)
        Me.Label102.TabIndex = 215
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(-1, 20)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(38, 35)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 214
        Me.PictureBox3.TabStop = False
        '
        'BasicLabel3
        '
        Me.BasicLabel3.AutoSize = True
        Me.BasicLabel3.BackColor = System.Drawing.Color.PowderBlue
        Me.BasicLabel3.BooleanDisplay = CType(0, AdvancedHMIControls.BasicLabel.BooleanDisplayOption)
        Me.BasicLabel3.ComComponent = Me.GetModbusDriver2()
        Me.BasicLabel3.DisplayAsTime = False
        Me.BasicLabel3.ForeColor = System.Drawing.Color.PowderBlue
        Me.BasicLabel3.Highlight = False
        Me.BasicLabel3.HighlightColor = System.Drawing.Color.Red
        Me.BasicLabel3.HighlightForeColor = System.Drawing.Color.White
        Me.BasicLabel3.HighlightKeyCharacter = "▶"
        Me.BasicLabel3.InterpretValueAsBCD = False
        Me.BasicLabel3.KeypadAlphaNumeric = False
        Me.BasicLabel3.KeypadFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.BasicLabel3.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.BasicLabel3.KeypadMaxValue = 0.0R
        Me.BasicLabel3.KeypadMinValue = 0.0R
        Me.BasicLabel3.KeypadScaleFactor = 1.0R
        Me.BasicLabel3.KeypadShowCurrentValue = False
        Me.BasicLabel3.KeypadText = Nothing
        Me.BasicLabel3.KeypadWidth = 300
        Me.BasicLabel3.Location = New System.Drawing.Point(84, 42)
        Me.BasicLabel3.Name = "BasicLabel3"
        Me.BasicLabel3.NumericFormat = Nothing
        Me.BasicLabel3.PLCAddressKeypad = ""
        Me.BasicLabel3.PollRate = 0
        Me.BasicLabel3.Size = New System.Drawing.Size(0, 13)
        Me.BasicLabel3.TabIndex = 217
        Me.BasicLabel3.Value = ""
        Me.BasicLabel3.ValueLeftPadCharacter = Global.Microsoft.VisualBasic.ChrW(32)
        Me.BasicLabel3.ValueLeftPadLength = 0
        Me.BasicLabel3.ValuePrefix = Nothing
        Me.BasicLabel3.ValueScaleFactor = 1.0R
        Me.BasicLabel3.ValueSuffix = Nothing
        Me.BasicLabel3.ValueToSubtractFrom = 0.0!
        '
        'ComComponent1
        '
        Me.GetModbusDriver2().BaudRate = 19200
        Me.GetModbusDriver2().DataBits = 8
        Me.GetModbusDriver2().DisableSubscriptions = False
        Me.GetModbusDriver2().EnableLogging = False
        Me.GetModbusDriver2().IniFileName = ""
        Me.GetModbusDriver2().IniFileSection = Nothing
        Me.GetModbusDriver2().MaxReadGroupSize = CType(20, Long)
        Me.GetModbusDriver2().Parity = System.IO.Ports.Parity.None
        Me.GetModbusDriver2().PollRateOverride = 1000
        Me.GetModbusDriver2().PortName = ""
        Me.GetModbusDriver2().StationAddress = CType(247, Byte)
        Me.GetModbusDriver2().StopBits = System.IO.Ports.StopBits.One
        Me.GetModbusDriver2().SwapBytes = True
        Me.GetModbusDriver2().SwapWords = False
        Me.GetModbusDriver2().TimeOut = CType(1000, Long)
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.Green
        Me.Label202.Location = New System.Drawing.Point(0, 23)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(36, 17)
        Me.Label202.TabIndex = 177
        Me.Label202.Text = "Value"
        '
        'TextBox102
        '
        Me.TextBox102.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox102.Location = New System.Drawing.Point(82, 13)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(270, 26)
        Me.TextBox102.TabIndex = 176
        '
        'Panel1003
        '
        Me.Panel1003.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel1003.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1003.Controls.Add(Me.BasicLabel4)
        Me.Panel1003.Controls.Add(Me.Panel10)
        Me.Panel1003.Controls.Add(Me.Label203)
        Me.Panel1003.Controls.Add(Me.TextBox103)
        Me.Panel1003.Location = New System.Drawing.Point(105, 206)
        Me.Panel1003.Name = "Panel1003"
        Me.Panel1003.Size = New System.Drawing.Size(383, 62)
        Me.Panel1003.TabIndex = 170
        '
        'BasicLabel4
        '
        Me.BasicLabel4.AutoSize = True
        Me.BasicLabel4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BasicLabel4.BooleanDisplay = CType(0, AdvancedHMIControls.BasicLabel.BooleanDisplayOption)
        Me.BasicLabel4.ComComponent = Me.GetModbusDriver2()
        Me.BasicLabel4.DisplayAsTime = False
        Me.BasicLabel4.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.BasicLabel4.Highlight = False
        Me.BasicLabel4.HighlightColor = System.Drawing.Color.Transparent
        Me.BasicLabel4.HighlightForeColor = System.Drawing.Color.White
        Me.BasicLabel4.HighlightKeyCharacter = "▶"
        Me.BasicLabel4.InterpretValueAsBCD = False
        Me.BasicLabel4.KeypadAlphaNumeric = False
        Me.BasicLabel4.KeypadFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.BasicLabel4.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.BasicLabel4.KeypadMaxValue = 0.0R
        Me.BasicLabel4.KeypadMinValue = 0.0R
        Me.BasicLabel4.KeypadScaleFactor = 1.0R
        Me.BasicLabel4.KeypadShowCurrentValue = False
        Me.BasicLabel4.KeypadText = Nothing
        Me.BasicLabel4.KeypadWidth = 300
        Me.BasicLabel4.Location = New System.Drawing.Point(84, 42)
        Me.BasicLabel4.Name = "BasicLabel4"
        Me.BasicLabel4.NumericFormat = Nothing
        Me.BasicLabel4.PLCAddressKeypad = ""
        Me.BasicLabel4.PollRate = 0
        Me.BasicLabel4.Size = New System.Drawing.Size(0, 13)
        Me.BasicLabel4.TabIndex = 216
        Me.BasicLabel4.Value = ""
        Me.BasicLabel4.ValueLeftPadCharacter = Global.Microsoft.VisualBasic.ChrW(32)
        Me.BasicLabel4.ValueLeftPadLength = 0
        Me.BasicLabel4.ValuePrefix = Nothing
        Me.BasicLabel4.ValueScaleFactor = 1.0R
        Me.BasicLabel4.ValueSuffix = Nothing
        Me.BasicLabel4.ValueToSubtractFrom = 0.0!
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Panel11)
        Me.Panel10.Controls.Add(Me.PictureBox4)
        Me.Panel10.Location = New System.Drawing.Point(38, 1)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(38, 56)
        Me.Panel10.TabIndex = 214
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label103)
        Me.Panel11.Location = New System.Drawing.Point(-1, -1)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(38, 21)
        Me.Panel11.TabIndex = 213
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(4, 2)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(0, 17)
        Me.Label103.TabIndex = 215
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(-1, 20)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(38, 35)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 214
        Me.PictureBox4.TabStop = False
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.ForeColor = System.Drawing.Color.Green
        Me.Label203.Location = New System.Drawing.Point(0, 23)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(36, 17)
        Me.Label203.TabIndex = 178
        Me.Label203.Text = "Value"
        '
        'TextBox103
        '
        Me.TextBox103.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox103.Location = New System.Drawing.Point(82, 13)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(270, 26)
        Me.TextBox103.TabIndex = 176
        '
        'Panel1004
        '
        Me.Panel1004.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel1004.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1004.Controls.Add(Me.BasicLabel5)
        Me.Panel1004.Controls.Add(Me.Panel13)
        Me.Panel1004.Controls.Add(Me.Label204)
        Me.Panel1004.Controls.Add(Me.TextBox104)
        Me.Panel1004.Location = New System.Drawing.Point(105, 269)
        Me.Panel1004.Name = "Panel1004"
        Me.Panel1004.Size = New System.Drawing.Size(383, 62)
        Me.Panel1004.TabIndex = 171
        '
        'BasicLabel5
        '
        Me.BasicLabel5.AutoSize = True
        Me.BasicLabel5.BackColor = System.Drawing.Color.PowderBlue
        Me.BasicLabel5.BooleanDisplay = CType(0, AdvancedHMIControls.BasicLabel.BooleanDisplayOption)
        Me.BasicLabel5.ComComponent = Me.GetModbusDriver2()
        Me.BasicLabel5.DisplayAsTime = False
        Me.BasicLabel5.ForeColor = System.Drawing.Color.PowderBlue
        Me.BasicLabel5.Highlight = False
        Me.BasicLabel5.HighlightColor = System.Drawing.Color.Red
        Me.BasicLabel5.HighlightForeColor = System.Drawing.Color.White
        Me.BasicLabel5.HighlightKeyCharacter = "▶"
        Me.BasicLabel5.InterpretValueAsBCD = False
        Me.BasicLabel5.KeypadAlphaNumeric = False
        Me.BasicLabel5.KeypadFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.BasicLabel5.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.BasicLabel5.KeypadMaxValue = 0.0R
        Me.BasicLabel5.KeypadMinValue = 0.0R
        Me.BasicLabel5.KeypadScaleFactor = 1.0R
        Me.BasicLabel5.KeypadShowCurrentValue = False
        Me.BasicLabel5.KeypadText = Nothing
        Me.BasicLabel5.KeypadWidth = 300
        Me.BasicLabel5.Location = New System.Drawing.Point(84, 42)
        Me.BasicLabel5.Name = "BasicLabel5"
        Me.BasicLabel5.NumericFormat = Nothing
        Me.BasicLabel5.PLCAddressKeypad = ""
        Me.BasicLabel5.PollRate = 0
        Me.BasicLabel5.Size = New System.Drawing.Size(0, 13)
        Me.BasicLabel5.TabIndex = 218
        Me.BasicLabel5.Value = ""
        Me.BasicLabel5.ValueLeftPadCharacter = Global.Microsoft.VisualBasic.ChrW(32)
        Me.BasicLabel5.ValueLeftPadLength = 0
        Me.BasicLabel5.ValuePrefix = Nothing
        Me.BasicLabel5.ValueScaleFactor = 1.0R
        Me.BasicLabel5.ValueSuffix = Nothing
        Me.BasicLabel5.ValueToSubtractFrom = 0.0!
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Controls.Add(Me.PictureBox5)
        Me.Panel13.Location = New System.Drawing.Point(38, 1)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(38, 56)
        Me.Panel13.TabIndex = 214
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label104)
        Me.Panel14.Location = New System.Drawing.Point(-1, -1)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(38, 21)
        Me.Panel14.TabIndex = 213
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Black
        Me.Label104.Location = New System.Drawing.Point(4, 2)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(0, 17)
        Me.Label104.TabIndex = 215
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(-1, 20)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(38, 35)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 214
        Me.PictureBox5.TabStop = False
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.ForeColor = System.Drawing.Color.Green
        Me.Label204.Location = New System.Drawing.Point(0, 23)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(36, 17)
        Me.Label204.TabIndex = 179
        Me.Label204.Text = "Value"
        '
        'TextBox104
        '
        Me.TextBox104.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox104.Location = New System.Drawing.Point(82, 13)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(270, 26)
        Me.TextBox104.TabIndex = 176
        '
        'Panel1015
        '
        Me.Panel1015.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel1015.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1015.Controls.Add(Me.BasicLabel16)
        Me.Panel1015.Controls.Add(Me.Panel47)
        Me.Panel1015.Controls.Add(Me.Label215)
        Me.Panel1015.Controls.Add(Me.TextBox115)
        Me.Panel1015.Location = New System.Drawing.Point(493, 458)
        Me.Panel1015.Name = "Panel1015"
        Me.Panel1015.Size = New System.Drawing.Size(383, 62)
        Me.Panel1015.TabIndex = 182
        '
        'BasicLabel16
        '
        Me.BasicLabel16.AutoSize = True
        Me.BasicLabel16.BackColor = System.Drawing.Color.PowderBlue
        Me.BasicLabel16.BooleanDisplay = CType(0, AdvancedHMIControls.BasicLabel.BooleanDisplayOption)
        Me.BasicLabel16.ComComponent = Me.GetModbusDriver2()
        Me.BasicLabel16.DisplayAsTime = False
        Me.BasicLabel16.ForeColor = System.Drawing.Color.PowderBlue
        Me.BasicLabel16.Highlight = False
        Me.BasicLabel16.HighlightColor = System.Drawing.Color.Red
        Me.BasicLabel16.HighlightForeColor = System.Drawing.Color.White
        Me.BasicLabel16.HighlightKeyCharacter = "▶"
        Me.BasicLabel16.InterpretValueAsBCD = False
        Me.BasicLabel16.KeypadAlphaNumeric = False
        Me.BasicLabel16.KeypadFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.BasicLabel16.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.BasicLabel16.KeypadMaxValue = 0.0R
        Me.BasicLabel16.KeypadMinValue = 0.0R
        Me.BasicLabel16.KeypadScaleFactor = 1.0R
        Me.BasicLabel16.KeypadShowCurrentValue = False
        Me.BasicLabel16.KeypadText = Nothing
        Me.BasicLabel16.KeypadWidth = 300
        Me.BasicLabel16.Location = New System.Drawing.Point(84, 42)
        Me.BasicLabel16.Name = "BasicLabel16"
        Me.BasicLabel16.NumericFormat = Nothing
        Me.BasicLabel16.PLCAddressKeypad = ""
        Me.BasicLabel16.PollRate = 0
        Me.BasicLabel16.Size = New System.Drawing.Size(0, 13)
        Me.BasicLabel16.TabIndex = 215
        Me.BasicLabel16.Value = ""
        Me.BasicLabel16.ValueLeftPadCharacter = Global.Microsoft.VisualBasic.ChrW(32)
        Me.BasicLabel16.ValueLeftPadLength = 0
        Me.BasicLabel16.ValuePrefix = Nothing
        Me.BasicLabel16.ValueScaleFactor = 1.0R
        Me.BasicLabel16.ValueSuffix = Nothing
        Me.BasicLabel16.ValueToSubtractFrom = 0.0!
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel47.Controls.Add(Me.Panel48)
        Me.Panel47.Controls.Add(Me.PictureBox16)
        Me.Panel47.Location = New System.Drawing.Point(38, 1)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(38, 56)
        Me.Panel47.TabIndex = 214
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel48.Controls.Add(Me.Label115)
        Me.Panel48.Location = New System.Drawing.Point(-1, -1)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(38, 21)
        Me.Panel48.TabIndex = 213
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Black
        Me.Label115.Location = New System.Drawing.Point(4, 2)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(0, 17)
        Me.Label115.TabIndex = 215
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(-1, 20)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(38, 35)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox16.TabIndex = 214
        Me.PictureBox16.TabStop = False
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.ForeColor = System.Drawing.Color.Green
        Me.Label215.Location = New System.Drawing.Point(0, 23)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(36, 17)
        Me.Label215.TabIndex = 182
        Me.Label215.Text = "Value"
        '
        'TextBox115
        '
        Me.TextBox115.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox115.Location = New System.Drawing.Point(82, 13)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(270, 26)
        Me.TextBox115.TabIndex = 176
        '
        'Panel1000
        '
        Me.Panel1000.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel1000.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1000.Controls.Add(Me.BasicLabel1)
        Me.Panel1000.Controls.Add(Me.Panel3)
        Me.Panel1000.Controls.Add(Me.Label200)
        Me.Panel1000.Controls.Add(Me.TextBox100)
        Me.Panel1000.Location = New System.Drawing.Point(105, 17)
        Me.Panel1000.Name = "Panel1000"
        Me.Panel1000.Size = New System.Drawing.Size(383, 62)
        Me.Panel1000.TabIndex = 167
        '
        'BasicLabel1
        '
        Me.BasicLabel1.AutoSize = True
        Me.BasicLabel1.BackColor = System.Drawing.Color.PowderBlue
        Me.BasicLabel1.BooleanDisplay = CType(0, AdvancedHMIControls.BasicLabel.BooleanDisplayOption)
        Me.BasicLabel1.ComComponent = Me.GetModbusDriver2()
        Me.BasicLabel1.DisplayAsTime = False
        Me.BasicLabel1.ForeColor = System.Drawing.Color.PowderBlue
        Me.BasicLabel1.Highlight = False
        Me.BasicLabel1.HighlightColor = System.Drawing.Color.Red
        Me.BasicLabel1.HighlightForeColor = System.Drawing.Color.White
        Me.BasicLabel1.HighlightKeyCharacter = "▶"
        Me.BasicLabel1.InterpretValueAsBCD = False
        Me.BasicLabel1.KeypadAlphaNumeric = False
        Me.BasicLabel1.KeypadFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.BasicLabel1.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.BasicLabel1.KeypadMaxValue = 0.0R
        Me.BasicLabel1.KeypadMinValue = 0.0R
        Me.BasicLabel1.KeypadScaleFactor = 1.0R
        Me.BasicLabel1.KeypadShowCurrentValue = False
        Me.BasicLabel1.KeypadText = Nothing
        Me.BasicLabel1.KeypadWidth = 300
        Me.BasicLabel1.Location = New System.Drawing.Point(84, 42)
        Me.BasicLabel1.Name = "BasicLabel1"
        Me.BasicLabel1.NumericFormat = Nothing
        Me.BasicLabel1.PLCAddressKeypad = ""
        Me.BasicLabel1.PollRate = 0
        Me.BasicLabel1.Size = New System.Drawing.Size(0, 13)
        Me.BasicLabel1.TabIndex = 214
        Me.BasicLabel1.Value = ""
        Me.BasicLabel1.ValueLeftPadCharacter = Global.Microsoft.VisualBasic.ChrW(32)
        Me.BasicLabel1.ValueLeftPadLength = 0
        Me.BasicLabel1.ValuePrefix = Nothing
        Me.BasicLabel1.ValueScaleFactor = 1.0R
        Me.BasicLabel1.ValueSuffix = Nothing
        Me.BasicLabel1.ValueToSubtractFrom = 0.0!
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.PictureBox1)
        Me.Panel3.Location = New System.Drawing.Point(39, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(38, 56)
        Me.Panel3.TabIndex = 213
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label100)
        Me.Panel4.Location = New System.Drawing.Point(-1, -1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(38, 21)
        Me.Panel4.TabIndex = 213
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(4, 2)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(0, 17)
        Me.Label100.TabIndex = 184
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-1, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(38, 35)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 214
        Me.PictureBox1.TabStop = False
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.Green
        Me.Label200.Location = New System.Drawing.Point(0, 23)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(36, 17)
        Me.Label200.TabIndex = 94
        Me.Label200.Text = "Value"
        '
        'TextBox100
        '
        Me.TextBox100.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox100.Location = New System.Drawing.Point(82, 13)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(270, 26)
        Me.TextBox100.TabIndex = 93
        '
        'TextBox101
        '
        Me.TextBox101.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox101.Location = New System.Drawing.Point(82, 13)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(270, 26)
        Me.TextBox101.TabIndex = 176
        '
        'Panel1001
        '
        Me.Panel1001.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel1001.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1001.Controls.Add(Me.BasicLabel2)
        Me.Panel1001.Controls.Add(Me.Panel5)
        Me.Panel1001.Controls.Add(Me.Label201)
        Me.Panel1001.Controls.Add(Me.TextBox101)
        Me.Panel1001.Location = New System.Drawing.Point(105, 80)
        Me.Panel1001.Name = "Panel1001"
        Me.Panel1001.Size = New System.Drawing.Size(383, 62)
        Me.Panel1001.TabIndex = 168
        '
        'BasicLabel2
        '
        Me.BasicLabel2.AutoSize = True
        Me.BasicLabel2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BasicLabel2.BooleanDisplay = CType(0, AdvancedHMIControls.BasicLabel.BooleanDisplayOption)
        Me.BasicLabel2.ComComponent = Me.GetModbusDriver2()
        Me.BasicLabel2.DisplayAsTime = False
        Me.BasicLabel2.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.BasicLabel2.Highlight = False
        Me.BasicLabel2.HighlightColor = System.Drawing.Color.Transparent
        Me.BasicLabel2.HighlightForeColor = System.Drawing.Color.White
        Me.BasicLabel2.HighlightKeyCharacter = "▶"
        Me.BasicLabel2.InterpretValueAsBCD = False
        Me.BasicLabel2.KeypadAlphaNumeric = False
        Me.BasicLabel2.KeypadFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.BasicLabel2.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.BasicLabel2.KeypadMaxValue = 0.0R
        Me.BasicLabel2.KeypadMinValue = 0.0R
        Me.BasicLabel2.KeypadScaleFactor = 1.0R
        Me.BasicLabel2.KeypadShowCurrentValue = False
        Me.BasicLabel2.KeypadText = Nothing
        Me.BasicLabel2.KeypadWidth = 300
        Me.BasicLabel2.Location = New System.Drawing.Point(84, 42)
        Me.BasicLabel2.Name = "BasicLabel2"
        Me.BasicLabel2.NumericFormat = Nothing
        Me.BasicLabel2.PLCAddressKeypad = ""
        Me.BasicLabel2.PollRate = 0
        Me.BasicLabel2.Size = New System.Drawing.Size(0, 13)
        Me.BasicLabel2.TabIndex = 215
        Me.BasicLabel2.Value = ""
        Me.BasicLabel2.ValueLeftPadCharacter = Global.Microsoft.VisualBasic.ChrW(32)
        Me.BasicLabel2.ValueLeftPadLength = 0
        Me.BasicLabel2.ValuePrefix = Nothing
        Me.BasicLabel2.ValueScaleFactor = 1.0R
        Me.BasicLabel2.ValueSuffix = Nothing
        Me.BasicLabel2.ValueToSubtractFrom = 0.0!
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Panel7)
        Me.Panel5.Controls.Add(Me.PictureBox2)
        Me.Panel5.Location = New System.Drawing.Point(39, 1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(38, 56)
        Me.Panel5.TabIndex = 214
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label101)
        Me.Panel7.Location = New System.Drawing.Point(-1, -1)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(38, 21)
        Me.Panel7.TabIndex = 213
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.Location = New System.Drawing.Point(4, 2)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(0, 17)
        Me.Label101.TabIndex = 215
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(-1, 20)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(38, 35)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 214
        Me.PictureBox2.TabStop = False
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.Green
        Me.Label201.Location = New System.Drawing.Point(0, 23)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(36, 17)
        Me.Label201.TabIndex = 177
        Me.Label201.Text = "Value"
        '
        'Panel1005
        '
        Me.Panel1005.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel1005.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1005.Controls.Add(Me.BasicLabel6)
        Me.Panel1005.Controls.Add(Me.Panel15)
        Me.Panel1005.Controls.Add(Me.Label205)
        Me.Panel1005.Controls.Add(Me.TextBox105)
        Me.Panel1005.Location = New System.Drawing.Point(105, 332)
        Me.Panel1005.Name = "Panel1005"
        Me.Panel1005.Size = New System.Drawing.Size(383, 62)
        Me.Panel1005.TabIndex = 172
        '
        'BasicLabel6
        '
        Me.BasicLabel6.AutoSize = True
        Me.BasicLabel6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BasicLabel6.BooleanDisplay = CType(0, AdvancedHMIControls.BasicLabel.BooleanDisplayOption)
        Me.BasicLabel6.ComComponent = Me.GetModbusDriver2()
        Me.BasicLabel6.DisplayAsTime = False
        Me.BasicLabel6.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.BasicLabel6.Highlight = False
        Me.BasicLabel6.HighlightColor = System.Drawing.Color.Transparent
        Me.BasicLabel6.HighlightForeColor = System.Drawing.Color.White
        Me.BasicLabel6.HighlightKeyCharacter = "▶"
        Me.BasicLabel6.InterpretValueAsBCD = False
        Me.BasicLabel6.KeypadAlphaNumeric = False
        Me.BasicLabel6.KeypadFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.BasicLabel6.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.BasicLabel6.KeypadMaxValue = 0.0R
        Me.BasicLabel6.KeypadMinValue = 0.0R
        Me.BasicLabel6.KeypadScaleFactor = 1.0R
        Me.BasicLabel6.KeypadShowCurrentValue = False
        Me.BasicLabel6.KeypadText = Nothing
        Me.BasicLabel6.KeypadWidth = 300
        Me.BasicLabel6.Location = New System.Drawing.Point(84, 42)
        Me.BasicLabel6.Name = "BasicLabel6"
        Me.BasicLabel6.NumericFormat = Nothing
        Me.BasicLabel6.PLCAddressKeypad = ""
        Me.BasicLabel6.PollRate = 0
        Me.BasicLabel6.Size = New System.Drawing.Size(0, 13)
        Me.BasicLabel6.TabIndex = 218
        Me.BasicLabel6.Value = ""
        Me.BasicLabel6.ValueLeftPadCharacter = Global.Microsoft.VisualBasic.ChrW(32)
        Me.BasicLabel6.ValueLeftPadLength = 0
        Me.BasicLabel6.ValuePrefix = Nothing
        Me.BasicLabel6.ValueScaleFactor = 1.0R
        Me.BasicLabel6.ValueSuffix = Nothing
        Me.BasicLabel6.ValueToSubtractFrom = 0.0!
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Panel16)
        Me.Panel15.Controls.Add(Me.PictureBox6)
        Me.Panel15.Location = New System.Drawing.Point(38, 1)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(38, 56)
        Me.Panel15.TabIndex = 214
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label105)
        Me.Panel16.Location = New System.Drawing.Point(-1, -1)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(38, 21)
        Me.Panel16.TabIndex = 213
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(4, 2)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(0, 17)
        Me.Label105.TabIndex = 215
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(-1, 20)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(38, 35)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 214
        Me.PictureBox6.TabStop = False
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.ForeColor = System.Drawing.Color.Green
        Me.Label205.Location = New System.Drawing.Point(0, 23)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(36, 17)
        Me.Label205.TabIndex = 180
        Me.Label205.Text = "Value"
        '
        'TextBox105
        '
        Me.TextBox105.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox105.Location = New System.Drawing.Point(82, 13)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(270, 26)
        Me.TextBox105.TabIndex = 176
        '
        'imgConnect
        '
        Me.imgConnect.BackColor = System.Drawing.Color.Transparent
        Me.imgConnect.Image = CType(Global.App.Images.ImageResources.BitmapResource10(), System.Drawing.Image)
        Me.imgConnect.InitialImage = CType(Global.App.Images.ImageResources.BitmapResource10(), System.Drawing.Image)
        Me.imgConnect.Location = New System.Drawing.Point(122, 2)
        Me.imgConnect.Name = "imgConnect"
        Me.imgConnect.Size = New System.Drawing.Size(24, 24)
        Me.imgConnect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgConnect.TabIndex = 214
        Me.imgConnect.TabStop = False
        '
        'Button130
        '
        Me.Button130.BackColor = System.Drawing.Color.Silver
        Me.Button130.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button130.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button130.Location = New System.Drawing.Point(676, 35)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(65, 28)
        Me.Button130.TabIndex = 177
        Me.Button130.Text = "DI 31 Page"
        Me.Button130.UseVisualStyleBackColor = False
        '
        'Button135
        '
        Me.Button135.BackColor = System.Drawing.Color.Silver
        Me.Button135.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button135.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button135.Location = New System.Drawing.Point(1001, 35)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(65, 28)
        Me.Button135.TabIndex = 182
        Me.Button135.Text = "DI 36 Page"
        Me.Button135.UseVisualStyleBackColor = False
        '
        'Button134
        '
        Me.Button134.BackColor = System.Drawing.Color.Silver
        Me.Button134.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button134.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button134.Location = New System.Drawing.Point(936, 35)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(65, 28)
        Me.Button134.TabIndex = 181
        Me.Button134.Text = "DI 35 Page"
        Me.Button134.UseVisualStyleBackColor = False
        '
        'Button133
        '
        Me.Button133.BackColor = System.Drawing.Color.Silver
        Me.Button133.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button133.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button133.Location = New System.Drawing.Point(871, 35)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(65, 28)
        Me.Button133.TabIndex = 180
        Me.Button133.Text = "DI 34 Page"
        Me.Button133.UseVisualStyleBackColor = False
        '
        'Button132
        '
        Me.Button132.BackColor = System.Drawing.Color.Silver
        Me.Button132.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button132.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button132.Location = New System.Drawing.Point(806, 35)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(65, 28)
        Me.Button132.TabIndex = 179
        Me.Button132.Text = "DI 33 Page"
        Me.Button132.UseVisualStyleBackColor = False
        '
        'Button131
        '
        Me.Button131.BackColor = System.Drawing.Color.Silver
        Me.Button131.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button131.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button131.Location = New System.Drawing.Point(741, 35)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(65, 28)
        Me.Button131.TabIndex = 178
        Me.Button131.Text = "DI 32 Page"
        Me.Button131.UseVisualStyleBackColor = False
        '
        'Button138
        '
        Me.Button138.BackColor = System.Drawing.Color.Silver
        Me.Button138.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button138.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button138.Location = New System.Drawing.Point(1196, 35)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(65, 28)
        Me.Button138.TabIndex = 185
        Me.Button138.Text = "DI 39 Page"
        Me.Button138.UseVisualStyleBackColor = False
        '
        'Button137
        '
        Me.Button137.BackColor = System.Drawing.Color.Silver
        Me.Button137.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button137.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button137.Location = New System.Drawing.Point(1131, 35)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(65, 28)
        Me.Button137.TabIndex = 184
        Me.Button137.Text = "DI 38 Page"
        Me.Button137.UseVisualStyleBackColor = False
        '
        'Panel30
        '
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel30.Controls.Add(Me.Label28)
        Me.Panel30.Controls.Add(Me.imgConnect)
        Me.Panel30.Location = New System.Drawing.Point(7, 7)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(155, 32)
        Me.Panel30.TabIndex = 229
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(1, 5)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(120, 17)
        Me.Label28.TabIndex = 215
        Me.Label28.Text = "Digital Inputs"
        '
        'Panel29
        '
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel29.Controls.Add(Me.btnHome)
        Me.Panel29.Controls.Add(Me.Label1)
        Me.Panel29.Controls.Add(Me.cmbTime)
        Me.Panel29.Location = New System.Drawing.Point(7, 41)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(155, 118)
        Me.Panel29.TabIndex = 228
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
        Me.btnHome.Location = New System.Drawing.Point(7, 5)
        Me.btnHome.Name = "btnHome"
        Me.btnHome.Passcode = Nothing
        Me.btnHome.PasswordChar = False
        Me.btnHome.PLCAddressVisible = ""
        Me.btnHome.Size = New System.Drawing.Size(139, 48)
        Me.btnHome.TabIndex = 208
        Me.btnHome.Text = "Home"
        Me.btnHome.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label1.Location = New System.Drawing.Point(10, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 22)
        Me.Label1.TabIndex = 204
        Me.Label1.Text = "Time"
        '
        'cmbTime
        '
        Me.cmbTime.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmbTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTime.FormattingEnabled = True
        Me.cmbTime.Items.AddRange(New Object() {"2 S", "3 S", "4 S", "5 S"})
        Me.cmbTime.Location = New System.Drawing.Point(6, 81)
        Me.cmbTime.Name = "cmbTime"
        Me.cmbTime.Size = New System.Drawing.Size(140, 29)
        Me.cmbTime.TabIndex = 203
        '
        'Button107
        '
        Me.Button107.BackColor = System.Drawing.Color.Silver
        Me.Button107.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button107.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button107.Location = New System.Drawing.Point(481, 7)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(65, 28)
        Me.Button107.TabIndex = 154
        Me.Button107.Text = "DI 8 Page"
        Me.Button107.UseVisualStyleBackColor = False
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.Silver
        Me.Button104.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button104.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button104.Location = New System.Drawing.Point(286, 7)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(65, 28)
        Me.Button104.TabIndex = 151
        Me.Button104.Text = "DI 5 Page"
        Me.Button104.UseVisualStyleBackColor = False
        '
        'Button106
        '
        Me.Button106.BackColor = System.Drawing.Color.Silver
        Me.Button106.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button106.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button106.Location = New System.Drawing.Point(416, 7)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(65, 28)
        Me.Button106.TabIndex = 153
        Me.Button106.Text = "DI 7 Page"
        Me.Button106.UseVisualStyleBackColor = False
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Panel20)
        Me.Panel19.Controls.Add(Me.PictureBox8)
        Me.Panel19.Location = New System.Drawing.Point(38, 1)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(38, 56)
        Me.Panel19.TabIndex = 214
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label107)
        Me.Panel20.Location = New System.Drawing.Point(-1, -1)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(38, 21)
        Me.Panel20.TabIndex = 213
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(4, 2)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(0, 17)
        Me.Label107.TabIndex = 186
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(-1, 20)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(38, 35)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 214
        Me.PictureBox8.TabStop = False
        '
        'Button105
        '
        Me.Button105.BackColor = System.Drawing.Color.Silver
        Me.Button105.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button105.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button105.Location = New System.Drawing.Point(351, 7)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(65, 28)
        Me.Button105.TabIndex = 152
        Me.Button105.Text = "DI 6 Page"
        Me.Button105.UseVisualStyleBackColor = False
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.ForeColor = System.Drawing.Color.Green
        Me.Label207.Location = New System.Drawing.Point(0, 23)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(36, 17)
        Me.Label207.TabIndex = 182
        Me.Label207.Text = "Value"
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.Silver
        Me.Button103.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button103.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button103.Location = New System.Drawing.Point(221, 7)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(65, 28)
        Me.Button103.TabIndex = 150
        Me.Button103.Text = "DI 4 Page"
        Me.Button103.UseVisualStyleBackColor = False
        '
        'panlButton
        '
        Me.panlButton.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panlButton.Controls.Add(Me.Button130)
        Me.panlButton.Controls.Add(Me.Button135)
        Me.panlButton.Controls.Add(Me.Button134)
        Me.panlButton.Controls.Add(Me.Button133)
        Me.panlButton.Controls.Add(Me.Button132)
        Me.panlButton.Controls.Add(Me.Button131)
        Me.panlButton.Controls.Add(Me.Button138)
        Me.panlButton.Controls.Add(Me.Button137)
        Me.panlButton.Controls.Add(Me.Button136)
        Me.panlButton.Controls.Add(Me.Button129)
        Me.panlButton.Controls.Add(Me.Button128)
        Me.panlButton.Controls.Add(Me.Button112)
        Me.panlButton.Controls.Add(Me.Button108)
        Me.panlButton.Controls.Add(Me.Button127)
        Me.panlButton.Controls.Add(Me.Button115)
        Me.panlButton.Controls.Add(Me.Button111)
        Me.panlButton.Controls.Add(Me.Button126)
        Me.panlButton.Controls.Add(Me.Button120)
        Me.panlButton.Controls.Add(Me.Button119)
        Me.panlButton.Controls.Add(Me.Button125)
        Me.panlButton.Controls.Add(Me.Button118)
        Me.panlButton.Controls.Add(Me.Button117)
        Me.panlButton.Controls.Add(Me.Button124)
        Me.panlButton.Controls.Add(Me.Button116)
        Me.panlButton.Controls.Add(Me.Button101)
        Me.panlButton.Controls.Add(Me.Button123)
        Me.panlButton.Controls.Add(Me.Button114)
        Me.panlButton.Controls.Add(Me.Button113)
        Me.panlButton.Controls.Add(Me.Button122)
        Me.panlButton.Controls.Add(Me.Button110)
        Me.panlButton.Controls.Add(Me.Button102)
        Me.panlButton.Controls.Add(Me.Button121)
        Me.panlButton.Controls.Add(Me.Button100)
        Me.panlButton.Controls.Add(Me.Button109)
        Me.panlButton.Controls.Add(Me.Button107)
        Me.panlButton.Controls.Add(Me.Button104)
        Me.panlButton.Controls.Add(Me.Button106)
        Me.panlButton.Controls.Add(Me.Button105)
        Me.panlButton.Controls.Add(Me.Button103)
        Me.panlButton.Location = New System.Drawing.Point(13, 616)
        Me.panlButton.Name = "panlButton"
        Me.panlButton.Size = New System.Drawing.Size(1339, 77)
        Me.panlButton.TabIndex = 227
        '
        'Button136
        '
        Me.Button136.BackColor = System.Drawing.Color.Silver
        Me.Button136.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button136.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button136.Location = New System.Drawing.Point(1066, 35)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(65, 28)
        Me.Button136.TabIndex = 183
        Me.Button136.Text = "DI 37 Page"
        Me.Button136.UseVisualStyleBackColor = False
        '
        'Button129
        '
        Me.Button129.BackColor = System.Drawing.Color.Silver
        Me.Button129.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button129.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button129.Location = New System.Drawing.Point(611, 35)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(65, 28)
        Me.Button129.TabIndex = 176
        Me.Button129.Text = "DI 30 Page"
        Me.Button129.UseVisualStyleBackColor = False
        '
        'Button128
        '
        Me.Button128.BackColor = System.Drawing.Color.Silver
        Me.Button128.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button128.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button128.Location = New System.Drawing.Point(546, 35)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(65, 28)
        Me.Button128.TabIndex = 175
        Me.Button128.Text = "DI 29 Page"
        Me.Button128.UseVisualStyleBackColor = False
        '
        'Button112
        '
        Me.Button112.BackColor = System.Drawing.Color.Silver
        Me.Button112.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button112.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button112.Location = New System.Drawing.Point(806, 7)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(65, 28)
        Me.Button112.TabIndex = 167
        Me.Button112.Text = "DI 13 Page"
        Me.Button112.UseVisualStyleBackColor = False
        '
        'Button108
        '
        Me.Button108.BackColor = System.Drawing.Color.Silver
        Me.Button108.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button108.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button108.Location = New System.Drawing.Point(546, 7)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(65, 28)
        Me.Button108.TabIndex = 163
        Me.Button108.Text = "DI 9 Page"
        Me.Button108.UseVisualStyleBackColor = False
        '
        'Button127
        '
        Me.Button127.BackColor = System.Drawing.Color.Silver
        Me.Button127.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button127.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button127.Location = New System.Drawing.Point(481, 35)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(65, 28)
        Me.Button127.TabIndex = 174
        Me.Button127.Text = "DI 28 Page"
        Me.Button127.UseVisualStyleBackColor = False
        '
        'Button115
        '
        Me.Button115.BackColor = System.Drawing.Color.Silver
        Me.Button115.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button115.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button115.Location = New System.Drawing.Point(1001, 7)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(65, 28)
        Me.Button115.TabIndex = 157
        Me.Button115.Text = "DI 16 Page"
        Me.Button115.UseVisualStyleBackColor = False
        '
        'Button111
        '
        Me.Button111.BackColor = System.Drawing.Color.Silver
        Me.Button111.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button111.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button111.Location = New System.Drawing.Point(741, 7)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(65, 28)
        Me.Button111.TabIndex = 166
        Me.Button111.Text = "DI 12 Page"
        Me.Button111.UseVisualStyleBackColor = False
        '
        'Button126
        '
        Me.Button126.BackColor = System.Drawing.Color.Silver
        Me.Button126.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button126.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button126.Location = New System.Drawing.Point(416, 35)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(65, 28)
        Me.Button126.TabIndex = 173
        Me.Button126.Text = "DI 27 Page"
        Me.Button126.UseVisualStyleBackColor = False
        '
        'Button120
        '
        Me.Button120.BackColor = System.Drawing.Color.Silver
        Me.Button120.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button120.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button120.Location = New System.Drawing.Point(26, 35)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(65, 28)
        Me.Button120.TabIndex = 162
        Me.Button120.Text = "DI 21 Page"
        Me.Button120.UseVisualStyleBackColor = False
        '
        'Button119
        '
        Me.Button119.BackColor = System.Drawing.Color.Silver
        Me.Button119.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button119.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button119.Location = New System.Drawing.Point(1261, 7)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(65, 28)
        Me.Button119.TabIndex = 161
        Me.Button119.Text = "DI 20 Page"
        Me.Button119.UseVisualStyleBackColor = False
        '
        'Button125
        '
        Me.Button125.BackColor = System.Drawing.Color.Silver
        Me.Button125.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button125.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button125.Location = New System.Drawing.Point(351, 35)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(65, 28)
        Me.Button125.TabIndex = 172
        Me.Button125.Text = "DI 26 Page"
        Me.Button125.UseVisualStyleBackColor = False
        '
        'Button118
        '
        Me.Button118.BackColor = System.Drawing.Color.Silver
        Me.Button118.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button118.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button118.Location = New System.Drawing.Point(1196, 7)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(65, 28)
        Me.Button118.TabIndex = 160
        Me.Button118.Text = "DI 19 Page"
        Me.Button118.UseVisualStyleBackColor = False
        '
        'Button117
        '
        Me.Button117.BackColor = System.Drawing.Color.Silver
        Me.Button117.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button117.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button117.Location = New System.Drawing.Point(1131, 7)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(65, 28)
        Me.Button117.TabIndex = 159
        Me.Button117.Text = "DI 18 Page"
        Me.Button117.UseVisualStyleBackColor = False
        '
        'Button124
        '
        Me.Button124.BackColor = System.Drawing.Color.Silver
        Me.Button124.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button124.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button124.Location = New System.Drawing.Point(286, 35)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(65, 28)
        Me.Button124.TabIndex = 171
        Me.Button124.Text = "DI 25 Page"
        Me.Button124.UseVisualStyleBackColor = False
        '
        'Button116
        '
        Me.Button116.BackColor = System.Drawing.Color.Silver
        Me.Button116.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button116.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button116.Location = New System.Drawing.Point(1066, 7)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(65, 28)
        Me.Button116.TabIndex = 158
        Me.Button116.Text = "DI 17 Page"
        Me.Button116.UseVisualStyleBackColor = False
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.Silver
        Me.Button101.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button101.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button101.Location = New System.Drawing.Point(91, 7)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(65, 28)
        Me.Button101.TabIndex = 148
        Me.Button101.Text = "DI 2 Page"
        Me.Button101.UseVisualStyleBackColor = False
        '
        'Button123
        '
        Me.Button123.BackColor = System.Drawing.Color.Silver
        Me.Button123.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button123.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button123.Location = New System.Drawing.Point(221, 35)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(65, 28)
        Me.Button123.TabIndex = 170
        Me.Button123.Text = "DI 24 Page"
        Me.Button123.UseVisualStyleBackColor = False
        '
        'Button114
        '
        Me.Button114.BackColor = System.Drawing.Color.Silver
        Me.Button114.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button114.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button114.Location = New System.Drawing.Point(936, 7)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(65, 28)
        Me.Button114.TabIndex = 156
        Me.Button114.Text = "DI 15 Page"
        Me.Button114.UseVisualStyleBackColor = False
        '
        'Button113
        '
        Me.Button113.BackColor = System.Drawing.Color.Silver
        Me.Button113.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button113.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button113.Location = New System.Drawing.Point(871, 7)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(65, 28)
        Me.Button113.TabIndex = 155
        Me.Button113.Text = "DI 14 Page"
        Me.Button113.UseVisualStyleBackColor = False
        '
        'Button122
        '
        Me.Button122.BackColor = System.Drawing.Color.Silver
        Me.Button122.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button122.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button122.Location = New System.Drawing.Point(156, 35)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(65, 28)
        Me.Button122.TabIndex = 169
        Me.Button122.Text = "DI 23 Page"
        Me.Button122.UseVisualStyleBackColor = False
        '
        'Button110
        '
        Me.Button110.BackColor = System.Drawing.Color.Silver
        Me.Button110.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button110.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button110.Location = New System.Drawing.Point(676, 7)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(65, 28)
        Me.Button110.TabIndex = 165
        Me.Button110.Text = "DI 11 Page"
        Me.Button110.UseVisualStyleBackColor = False
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.Silver
        Me.Button102.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button102.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button102.Location = New System.Drawing.Point(156, 7)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(65, 28)
        Me.Button102.TabIndex = 149
        Me.Button102.Text = "DI 3 Page"
        Me.Button102.UseVisualStyleBackColor = False
        '
        'Button121
        '
        Me.Button121.BackColor = System.Drawing.Color.Silver
        Me.Button121.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button121.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button121.Location = New System.Drawing.Point(91, 35)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(65, 28)
        Me.Button121.TabIndex = 168
        Me.Button121.Text = "DI 22 Page"
        Me.Button121.UseVisualStyleBackColor = False
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.Color.Silver
        Me.Button100.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button100.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button100.Location = New System.Drawing.Point(26, 7)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(65, 28)
        Me.Button100.TabIndex = 147
        Me.Button100.Text = "DI 1 Page"
        Me.Button100.UseVisualStyleBackColor = False
        '
        'Button109
        '
        Me.Button109.BackColor = System.Drawing.Color.Silver
        Me.Button109.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button109.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button109.Location = New System.Drawing.Point(611, 7)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(65, 28)
        Me.Button109.TabIndex = 164
        Me.Button109.Text = "DI 10 Page"
        Me.Button109.UseVisualStyleBackColor = False
        '
        'BasicLabel8
        '
        Me.BasicLabel8.AutoSize = True
        Me.BasicLabel8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BasicLabel8.BooleanDisplay = CType(0, AdvancedHMIControls.BasicLabel.BooleanDisplayOption)
        Me.BasicLabel8.ComComponent = Me.GetModbusDriver2()
        Me.BasicLabel8.DisplayAsTime = False
        Me.BasicLabel8.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.BasicLabel8.Highlight = False
        Me.BasicLabel8.HighlightColor = System.Drawing.Color.Transparent
        Me.BasicLabel8.HighlightForeColor = System.Drawing.Color.White
        Me.BasicLabel8.HighlightKeyCharacter = "▶"
        Me.BasicLabel8.InterpretValueAsBCD = False
        Me.BasicLabel8.KeypadAlphaNumeric = False
        Me.BasicLabel8.KeypadFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.BasicLabel8.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.BasicLabel8.KeypadMaxValue = 0.0R
        Me.BasicLabel8.KeypadMinValue = 0.0R
        Me.BasicLabel8.KeypadScaleFactor = 1.0R
        Me.BasicLabel8.KeypadShowCurrentValue = False
        Me.BasicLabel8.KeypadText = Nothing
        Me.BasicLabel8.KeypadWidth = 300
        Me.BasicLabel8.Location = New System.Drawing.Point(84, 42)
        Me.BasicLabel8.Name = "BasicLabel8"
        Me.BasicLabel8.NumericFormat = Nothing
        Me.BasicLabel8.PLCAddressKeypad = ""
        Me.BasicLabel8.PollRate = 0
        Me.BasicLabel8.Size = New System.Drawing.Size(0, 13)
        Me.BasicLabel8.TabIndex = 219
        Me.BasicLabel8.Value = ""
        Me.BasicLabel8.ValueLeftPadCharacter = Global.Microsoft.VisualBasic.ChrW(32)
        Me.BasicLabel8.ValueLeftPadLength = 0
        Me.BasicLabel8.ValuePrefix = Nothing
        Me.BasicLabel8.ValueScaleFactor = 1.0R
        Me.BasicLabel8.ValueSuffix = Nothing
        Me.BasicLabel8.ValueToSubtractFrom = 0.0!
        '
        'ComComponent2
        '
        Me.GetModbusDriver().DisableSubscriptions = False
        Me.GetModbusDriver().IniFileName = ""
        Me.GetModbusDriver().IniFileSection = Nothing
        Me.GetModbusDriver().IPAddress = ""
        Me.GetModbusDriver().MaxReadGroupSize = CType(20, Long)
        Me.GetModbusDriver().PollRateOverride = 1000
        Me.GetModbusDriver().SwapBytes = True
        Me.GetModbusDriver().SwapWords = False
        Me.GetModbusDriver().TcpipPort = CType(502, UShort)
        Me.GetModbusDriver().TimeOut = CType(1000, Long)
        Me.GetModbusDriver().UnitId = CType(247, Byte)
        '
        'TextBox107
        '
        Me.TextBox107.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox107.Location = New System.Drawing.Point(82, 13)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(270, 26)
        Me.TextBox107.TabIndex = 176
        '
        'Panel1006
        '
        Me.Panel1006.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel1006.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1006.Controls.Add(Me.BasicLabel7)
        Me.Panel1006.Controls.Add(Me.Panel17)
        Me.Panel1006.Controls.Add(Me.Label206)
        Me.Panel1006.Controls.Add(Me.TextBox106)
        Me.Panel1006.Location = New System.Drawing.Point(105, 395)
        Me.Panel1006.Name = "Panel1006"
        Me.Panel1006.Size = New System.Drawing.Size(383, 62)
        Me.Panel1006.TabIndex = 173
        '
        'BasicLabel7
        '
        Me.BasicLabel7.AutoSize = True
        Me.BasicLabel7.BackColor = System.Drawing.Color.PowderBlue
        Me.BasicLabel7.BooleanDisplay = CType(0, AdvancedHMIControls.BasicLabel.BooleanDisplayOption)
        Me.BasicLabel7.ComComponent = Me.GetModbusDriver2()
        Me.BasicLabel7.DisplayAsTime = False
        Me.BasicLabel7.ForeColor = System.Drawing.Color.PowderBlue
        Me.BasicLabel7.Highlight = False
        Me.BasicLabel7.HighlightColor = System.Drawing.Color.Red
        Me.BasicLabel7.HighlightForeColor = System.Drawing.Color.White
        Me.BasicLabel7.HighlightKeyCharacter = "▶"
        Me.BasicLabel7.InterpretValueAsBCD = False
        Me.BasicLabel7.KeypadAlphaNumeric = False
        Me.BasicLabel7.KeypadFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.BasicLabel7.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.BasicLabel7.KeypadMaxValue = 0.0R
        Me.BasicLabel7.KeypadMinValue = 0.0R
        Me.BasicLabel7.KeypadScaleFactor = 1.0R
        Me.BasicLabel7.KeypadShowCurrentValue = False
        Me.BasicLabel7.KeypadText = Nothing
        Me.BasicLabel7.KeypadWidth = 300
        Me.BasicLabel7.Location = New System.Drawing.Point(84, 42)
        Me.BasicLabel7.Name = "BasicLabel7"
        Me.BasicLabel7.NumericFormat = Nothing
        Me.BasicLabel7.PLCAddressKeypad = ""
        Me.BasicLabel7.PollRate = 0
        Me.BasicLabel7.Size = New System.Drawing.Size(0, 13)
        Me.BasicLabel7.TabIndex = 219
        Me.BasicLabel7.Value = ""
        Me.BasicLabel7.ValueLeftPadCharacter = Global.Microsoft.VisualBasic.ChrW(32)
        Me.BasicLabel7.ValueLeftPadLength = 0
        Me.BasicLabel7.ValuePrefix = Nothing
        Me.BasicLabel7.ValueScaleFactor = 1.0R
        Me.BasicLabel7.ValueSuffix = Nothing
        Me.BasicLabel7.ValueToSubtractFrom = 0.0!
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Panel18)
        Me.Panel17.Controls.Add(Me.PictureBox7)
        Me.Panel17.Location = New System.Drawing.Point(38, 1)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(38, 56)
        Me.Panel17.TabIndex = 214
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label106)
        Me.Panel18.Location = New System.Drawing.Point(-1, -1)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(38, 21)
        Me.Panel18.TabIndex = 213
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(4, 2)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(0, 17)
        Me.Label106.TabIndex = 215
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(-1, 20)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(38, 35)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 214
        Me.PictureBox7.TabStop = False
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.ForeColor = System.Drawing.Color.Green
        Me.Label206.Location = New System.Drawing.Point(0, 23)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(36, 17)
        Me.Label206.TabIndex = 181
        Me.Label206.Text = "Value"
        '
        'TextBox106
        '
        Me.TextBox106.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox106.Location = New System.Drawing.Point(82, 13)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(270, 26)
        Me.TextBox106.TabIndex = 176
        '
        'Panel1007
        '
        Me.Panel1007.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel1007.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1007.Controls.Add(Me.BasicLabel8)
        Me.Panel1007.Controls.Add(Me.Panel19)
        Me.Panel1007.Controls.Add(Me.Label207)
        Me.Panel1007.Controls.Add(Me.TextBox107)
        Me.Panel1007.Location = New System.Drawing.Point(105, 458)
        Me.Panel1007.Name = "Panel1007"
        Me.Panel1007.Size = New System.Drawing.Size(383, 62)
        Me.Panel1007.TabIndex = 174
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Panel12)
        Me.Panel1.Controls.Add(Me.Panel54)
        Me.Panel1.Location = New System.Drawing.Point(165, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1118, 603)
        Me.Panel1.TabIndex = 226
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Panel1008)
        Me.Panel12.Controls.Add(Me.Panel1009)
        Me.Panel12.Controls.Add(Me.Panel1010)
        Me.Panel12.Controls.Add(Me.Panel1011)
        Me.Panel12.Controls.Add(Me.Panel1012)
        Me.Panel12.Controls.Add(Me.Panel1013)
        Me.Panel12.Controls.Add(Me.Panel1014)
        Me.Panel12.Controls.Add(Me.Panel1015)
        Me.Panel12.Controls.Add(Me.Panel1000)
        Me.Panel12.Controls.Add(Me.Panel1001)
        Me.Panel12.Controls.Add(Me.Panel1002)
        Me.Panel12.Controls.Add(Me.Panel1003)
        Me.Panel12.Controls.Add(Me.Panel1004)
        Me.Panel12.Controls.Add(Me.Panel1005)
        Me.Panel12.Controls.Add(Me.Panel1006)
        Me.Panel12.Controls.Add(Me.Panel1007)
        Me.Panel12.Location = New System.Drawing.Point(78, 41)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(976, 546)
        Me.Panel12.TabIndex = 205
        '
        'Panel1008
        '
        Me.Panel1008.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel1008.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1008.Controls.Add(Me.BasicLabel9)
        Me.Panel1008.Controls.Add(Me.Panel23)
        Me.Panel1008.Controls.Add(Me.Label208)
        Me.Panel1008.Controls.Add(Me.TextBox108)
        Me.Panel1008.Location = New System.Drawing.Point(493, 17)
        Me.Panel1008.Name = "Panel1008"
        Me.Panel1008.Size = New System.Drawing.Size(383, 62)
        Me.Panel1008.TabIndex = 175
        '
        'BasicLabel9
        '
        Me.BasicLabel9.AutoSize = True
        Me.BasicLabel9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BasicLabel9.BooleanDisplay = CType(0, AdvancedHMIControls.BasicLabel.BooleanDisplayOption)
        Me.BasicLabel9.ComComponent = Me.GetModbusDriver2()
        Me.BasicLabel9.DisplayAsTime = False
        Me.BasicLabel9.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.BasicLabel9.Highlight = False
        Me.BasicLabel9.HighlightColor = System.Drawing.Color.Transparent
        Me.BasicLabel9.HighlightForeColor = System.Drawing.Color.White
        Me.BasicLabel9.HighlightKeyCharacter = "▶"
        Me.BasicLabel9.InterpretValueAsBCD = False
        Me.BasicLabel9.KeypadAlphaNumeric = False
        Me.BasicLabel9.KeypadFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.BasicLabel9.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.BasicLabel9.KeypadMaxValue = 0.0R
        Me.BasicLabel9.KeypadMinValue = 0.0R
        Me.BasicLabel9.KeypadScaleFactor = 1.0R
        Me.BasicLabel9.KeypadShowCurrentValue = False
        Me.BasicLabel9.KeypadText = Nothing
        Me.BasicLabel9.KeypadWidth = 300
        Me.BasicLabel9.Location = New System.Drawing.Point(84, 42)
        Me.BasicLabel9.Name = "BasicLabel9"
        Me.BasicLabel9.NumericFormat = Nothing
        Me.BasicLabel9.PLCAddressKeypad = ""
        Me.BasicLabel9.PollRate = 0
        Me.BasicLabel9.Size = New System.Drawing.Size(0, 13)
        Me.BasicLabel9.TabIndex = 220
        Me.BasicLabel9.Value = ""
        Me.BasicLabel9.ValueLeftPadCharacter = Global.Microsoft.VisualBasic.ChrW(32)
        Me.BasicLabel9.ValueLeftPadLength = 0
        Me.BasicLabel9.ValuePrefix = Nothing
        Me.BasicLabel9.ValueScaleFactor = 1.0R
        Me.BasicLabel9.ValueSuffix = Nothing
        Me.BasicLabel9.ValueToSubtractFrom = 0.0!
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.Panel24)
        Me.Panel23.Controls.Add(Me.PictureBox9)
        Me.Panel23.Location = New System.Drawing.Point(39, 1)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(38, 56)
        Me.Panel23.TabIndex = 213
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label108)
        Me.Panel24.Location = New System.Drawing.Point(-1, -1)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(38, 21)
        Me.Panel24.TabIndex = 213
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(4, 2)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(0, 17)
        Me.Label108.TabIndex = 186
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(-1, 20)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(38, 35)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 214
        Me.PictureBox9.TabStop = False
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.Green
        Me.Label208.Location = New System.Drawing.Point(0, 23)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(36, 17)
        Me.Label208.TabIndex = 94
        Me.Label208.Text = "Value"
        '
        'TextBox108
        '
        Me.TextBox108.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox108.Location = New System.Drawing.Point(82, 13)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(270, 26)
        Me.TextBox108.TabIndex = 93
        '
        'Panel1009
        '
        Me.Panel1009.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel1009.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1009.Controls.Add(Me.BasicLabel10)
        Me.Panel1009.Controls.Add(Me.Panel27)
        Me.Panel1009.Controls.Add(Me.Label209)
        Me.Panel1009.Controls.Add(Me.TextBox109)
        Me.Panel1009.Location = New System.Drawing.Point(493, 80)
        Me.Panel1009.Name = "Panel1009"
        Me.Panel1009.Size = New System.Drawing.Size(383, 62)
        Me.Panel1009.TabIndex = 176
        '
        'BasicLabel10
        '
        Me.BasicLabel10.AutoSize = True
        Me.BasicLabel10.BackColor = System.Drawing.Color.PowderBlue
        Me.BasicLabel10.BooleanDisplay = CType(0, AdvancedHMIControls.BasicLabel.BooleanDisplayOption)
        Me.BasicLabel10.ComComponent = Me.GetModbusDriver2()
        Me.BasicLabel10.DisplayAsTime = False
        Me.BasicLabel10.ForeColor = System.Drawing.Color.PowderBlue
        Me.BasicLabel10.Highlight = False
        Me.BasicLabel10.HighlightColor = System.Drawing.Color.Red
        Me.BasicLabel10.HighlightForeColor = System.Drawing.Color.White
        Me.BasicLabel10.HighlightKeyCharacter = "▶"
        Me.BasicLabel10.InterpretValueAsBCD = False
        Me.BasicLabel10.KeypadAlphaNumeric = False
        Me.BasicLabel10.KeypadFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.BasicLabel10.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.BasicLabel10.KeypadMaxValue = 0.0R
        Me.BasicLabel10.KeypadMinValue = 0.0R
        Me.BasicLabel10.KeypadScaleFactor = 1.0R
        Me.BasicLabel10.KeypadShowCurrentValue = False
        Me.BasicLabel10.KeypadText = Nothing
        Me.BasicLabel10.KeypadWidth = 300
        Me.BasicLabel10.Location = New System.Drawing.Point(84, 42)
        Me.BasicLabel10.Name = "BasicLabel10"
        Me.BasicLabel10.NumericFormat = Nothing
        Me.BasicLabel10.PLCAddressKeypad = ""
        Me.BasicLabel10.PollRate = 0
        Me.BasicLabel10.Size = New System.Drawing.Size(0, 13)
        Me.BasicLabel10.TabIndex = 215
        Me.BasicLabel10.Value = ""
        Me.BasicLabel10.ValueLeftPadCharacter = Global.Microsoft.VisualBasic.ChrW(32)
        Me.BasicLabel10.ValueLeftPadLength = 0
        Me.BasicLabel10.ValuePrefix = Nothing
        Me.BasicLabel10.ValueScaleFactor = 1.0R
        Me.BasicLabel10.ValueSuffix = Nothing
        Me.BasicLabel10.ValueToSubtractFrom = 0.0!
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.Panel28)
        Me.Panel27.Controls.Add(Me.PictureBox10)
        Me.Panel27.Location = New System.Drawing.Point(39, 1)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(38, 56)
        Me.Panel27.TabIndex = 214
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.Label109)
        Me.Panel28.Location = New System.Drawing.Point(-1, -1)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(38, 21)
        Me.Panel28.TabIndex = 213
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(4, 2)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(0, 17)
        Me.Label109.TabIndex = 184
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(-1, 20)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(38, 35)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 214
        Me.PictureBox10.TabStop = False
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.ForeColor = System.Drawing.Color.Green
        Me.Label209.Location = New System.Drawing.Point(0, 23)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(36, 17)
        Me.Label209.TabIndex = 177
        Me.Label209.Text = "Value"
        '
        'TextBox109
        '
        Me.TextBox109.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox109.Location = New System.Drawing.Point(82, 13)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(270, 26)
        Me.TextBox109.TabIndex = 176
        '
        'Panel1010
        '
        Me.Panel1010.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel1010.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1010.Controls.Add(Me.BasicLabel11)
        Me.Panel1010.Controls.Add(Me.Panel32)
        Me.Panel1010.Controls.Add(Me.Label210)
        Me.Panel1010.Controls.Add(Me.TextBox110)
        Me.Panel1010.Location = New System.Drawing.Point(493, 143)
        Me.Panel1010.Name = "Panel1010"
        Me.Panel1010.Size = New System.Drawing.Size(383, 62)
        Me.Panel1010.TabIndex = 177
        '
        'BasicLabel11
        '
        Me.BasicLabel11.AutoSize = True
        Me.BasicLabel11.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BasicLabel11.BooleanDisplay = CType(0, AdvancedHMIControls.BasicLabel.BooleanDisplayOption)
        Me.BasicLabel11.ComComponent = Me.GetModbusDriver2()
        Me.BasicLabel11.DisplayAsTime = False
        Me.BasicLabel11.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.BasicLabel11.Highlight = False
        Me.BasicLabel11.HighlightColor = System.Drawing.Color.Transparent
        Me.BasicLabel11.HighlightForeColor = System.Drawing.Color.White
        Me.BasicLabel11.HighlightKeyCharacter = "▶"
        Me.BasicLabel11.InterpretValueAsBCD = False
        Me.BasicLabel11.KeypadAlphaNumeric = False
        Me.BasicLabel11.KeypadFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.BasicLabel11.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.BasicLabel11.KeypadMaxValue = 0.0R
        Me.BasicLabel11.KeypadMinValue = 0.0R
        Me.BasicLabel11.KeypadScaleFactor = 1.0R
        Me.BasicLabel11.KeypadShowCurrentValue = False
        Me.BasicLabel11.KeypadText = Nothing
        Me.BasicLabel11.KeypadWidth = 300
        Me.BasicLabel11.Location = New System.Drawing.Point(84, 42)
        Me.BasicLabel11.Name = "BasicLabel11"
        Me.BasicLabel11.NumericFormat = Nothing
        Me.BasicLabel11.PLCAddressKeypad = ""
        Me.BasicLabel11.PollRate = 0
        Me.BasicLabel11.Size = New System.Drawing.Size(0, 13)
        Me.BasicLabel11.TabIndex = 215
        Me.BasicLabel11.Value = ""
        Me.BasicLabel11.ValueLeftPadCharacter = Global.Microsoft.VisualBasic.ChrW(32)
        Me.BasicLabel11.ValueLeftPadLength = 0
        Me.BasicLabel11.ValuePrefix = Nothing
        Me.BasicLabel11.ValueScaleFactor = 1.0R
        Me.BasicLabel11.ValueSuffix = Nothing
        Me.BasicLabel11.ValueToSubtractFrom = 0.0!
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.Panel33)
        Me.Panel32.Controls.Add(Me.PictureBox11)
        Me.Panel32.Location = New System.Drawing.Point(39, 1)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(38, 56)
        Me.Panel32.TabIndex = 214
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.Label110)
        Me.Panel33.Location = New System.Drawing.Point(-1, -1)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(38, 21)
        Me.Panel33.TabIndex = 213
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Location = New System.Drawing.Point(4, 2)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(0, 17)
        Me.Label110.TabIndex = 215
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(-1, 20)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(38, 35)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox11.TabIndex = 214
        Me.PictureBox11.TabStop = False
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.Green
        Me.Label210.Location = New System.Drawing.Point(0, 23)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(36, 17)
        Me.Label210.TabIndex = 177
        Me.Label210.Text = "Value"
        '
        'TextBox110
        '
        Me.TextBox110.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox110.Location = New System.Drawing.Point(82, 13)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(270, 26)
        Me.TextBox110.TabIndex = 176
        '
        'Panel1011
        '
        Me.Panel1011.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel1011.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1011.Controls.Add(Me.BasicLabel12)
        Me.Panel1011.Controls.Add(Me.Panel35)
        Me.Panel1011.Controls.Add(Me.Label211)
        Me.Panel1011.Controls.Add(Me.TextBox111)
        Me.Panel1011.Location = New System.Drawing.Point(493, 206)
        Me.Panel1011.Name = "Panel1011"
        Me.Panel1011.Size = New System.Drawing.Size(383, 62)
        Me.Panel1011.TabIndex = 178
        '
        'BasicLabel12
        '
        Me.BasicLabel12.AutoSize = True
        Me.BasicLabel12.BackColor = System.Drawing.Color.PowderBlue
        Me.BasicLabel12.BooleanDisplay = CType(0, AdvancedHMIControls.BasicLabel.BooleanDisplayOption)
        Me.BasicLabel12.ComComponent = Me.GetModbusDriver2()
        Me.BasicLabel12.DisplayAsTime = False
        Me.BasicLabel12.ForeColor = System.Drawing.Color.PowderBlue
        Me.BasicLabel12.Highlight = False
        Me.BasicLabel12.HighlightColor = System.Drawing.Color.Red
        Me.BasicLabel12.HighlightForeColor = System.Drawing.Color.White
        Me.BasicLabel12.HighlightKeyCharacter = "▶"
        Me.BasicLabel12.InterpretValueAsBCD = False
        Me.BasicLabel12.KeypadAlphaNumeric = False
        Me.BasicLabel12.KeypadFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.BasicLabel12.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.BasicLabel12.KeypadMaxValue = 0.0R
        Me.BasicLabel12.KeypadMinValue = 0.0R
        Me.BasicLabel12.KeypadScaleFactor = 1.0R
        Me.BasicLabel12.KeypadShowCurrentValue = False
        Me.BasicLabel12.KeypadText = Nothing
        Me.BasicLabel12.KeypadWidth = 300
        Me.BasicLabel12.Location = New System.Drawing.Point(84, 42)
        Me.BasicLabel12.Name = "BasicLabel12"
        Me.BasicLabel12.NumericFormat = Nothing
        Me.BasicLabel12.PLCAddressKeypad = ""
        Me.BasicLabel12.PollRate = 0
        Me.BasicLabel12.Size = New System.Drawing.Size(0, 13)
        Me.BasicLabel12.TabIndex = 215
        Me.BasicLabel12.Value = ""
        Me.BasicLabel12.ValueLeftPadCharacter = Global.Microsoft.VisualBasic.ChrW(32)
        Me.BasicLabel12.ValueLeftPadLength = 0
        Me.BasicLabel12.ValuePrefix = Nothing
        Me.BasicLabel12.ValueScaleFactor = 1.0R
        Me.BasicLabel12.ValueSuffix = Nothing
        Me.BasicLabel12.ValueToSubtractFrom = 0.0!
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel35.Controls.Add(Me.Panel36)
        Me.Panel35.Controls.Add(Me.PictureBox12)
        Me.Panel35.Location = New System.Drawing.Point(38, 1)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(38, 56)
        Me.Panel35.TabIndex = 214
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel36.Controls.Add(Me.Label111)
        Me.Panel36.Location = New System.Drawing.Point(-1, -1)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(38, 21)
        Me.Panel36.TabIndex = 213
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Black
        Me.Label111.Location = New System.Drawing.Point(4, 2)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(0, 17)
        Me.Label111.TabIndex = 215
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(-1, 20)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(38, 35)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox12.TabIndex = 214
        Me.PictureBox12.TabStop = False
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.Green
        Me.Label211.Location = New System.Drawing.Point(0, 23)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(36, 17)
        Me.Label211.TabIndex = 178
        Me.Label211.Text = "Value"
        '
        'TextBox111
        '
        Me.TextBox111.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox111.Location = New System.Drawing.Point(82, 13)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(270, 26)
        Me.TextBox111.TabIndex = 176
        '
        'Panel1012
        '
        Me.Panel1012.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel1012.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1012.Controls.Add(Me.BasicLabel13)
        Me.Panel1012.Controls.Add(Me.Panel38)
        Me.Panel1012.Controls.Add(Me.Label212)
        Me.Panel1012.Controls.Add(Me.TextBox112)
        Me.Panel1012.Location = New System.Drawing.Point(493, 269)
        Me.Panel1012.Name = "Panel1012"
        Me.Panel1012.Size = New System.Drawing.Size(383, 62)
        Me.Panel1012.TabIndex = 179
        '
        'BasicLabel13
        '
        Me.BasicLabel13.AutoSize = True
        Me.BasicLabel13.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BasicLabel13.BooleanDisplay = CType(0, AdvancedHMIControls.BasicLabel.BooleanDisplayOption)
        Me.BasicLabel13.ComComponent = Me.GetModbusDriver2()
        Me.BasicLabel13.DisplayAsTime = False
        Me.BasicLabel13.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.BasicLabel13.Highlight = False
        Me.BasicLabel13.HighlightColor = System.Drawing.Color.Transparent
        Me.BasicLabel13.HighlightForeColor = System.Drawing.Color.White
        Me.BasicLabel13.HighlightKeyCharacter = "▶"
        Me.BasicLabel13.InterpretValueAsBCD = False
        Me.BasicLabel13.KeypadAlphaNumeric = False
        Me.BasicLabel13.KeypadFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.BasicLabel13.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.BasicLabel13.KeypadMaxValue = 0.0R
        Me.BasicLabel13.KeypadMinValue = 0.0R
        Me.BasicLabel13.KeypadScaleFactor = 1.0R
        Me.BasicLabel13.KeypadShowCurrentValue = False
        Me.BasicLabel13.KeypadText = Nothing
        Me.BasicLabel13.KeypadWidth = 300
        Me.BasicLabel13.Location = New System.Drawing.Point(84, 42)
        Me.BasicLabel13.Name = "BasicLabel13"
        Me.BasicLabel13.NumericFormat = Nothing
        Me.BasicLabel13.PLCAddressKeypad = ""
        Me.BasicLabel13.PollRate = 0
        Me.BasicLabel13.Size = New System.Drawing.Size(0, 13)
        Me.BasicLabel13.TabIndex = 215
        Me.BasicLabel13.Value = ""
        Me.BasicLabel13.ValueLeftPadCharacter = Global.Microsoft.VisualBasic.ChrW(32)
        Me.BasicLabel13.ValueLeftPadLength = 0
        Me.BasicLabel13.ValuePrefix = Nothing
        Me.BasicLabel13.ValueScaleFactor = 1.0R
        Me.BasicLabel13.ValueSuffix = Nothing
        Me.BasicLabel13.ValueToSubtractFrom = 0.0!
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel38.Controls.Add(Me.Panel39)
        Me.Panel38.Controls.Add(Me.PictureBox13)
        Me.Panel38.Location = New System.Drawing.Point(38, 1)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(38, 56)
        Me.Panel38.TabIndex = 214
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel39.Controls.Add(Me.Label112)
        Me.Panel39.Location = New System.Drawing.Point(-1, -1)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(38, 21)
        Me.Panel39.TabIndex = 213
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Location = New System.Drawing.Point(4, 2)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(0, 17)
        Me.Label112.TabIndex = 215
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(-1, 20)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(38, 35)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox13.TabIndex = 214
        Me.PictureBox13.TabStop = False
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.ForeColor = System.Drawing.Color.Green
        Me.Label212.Location = New System.Drawing.Point(0, 23)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(36, 17)
        Me.Label212.TabIndex = 179
        Me.Label212.Text = "Value"
        '
        'TextBox112
        '
        Me.TextBox112.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox112.Location = New System.Drawing.Point(82, 13)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(270, 26)
        Me.TextBox112.TabIndex = 176
        '
        'Panel1013
        '
        Me.Panel1013.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel1013.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1013.Controls.Add(Me.BasicLabel14)
        Me.Panel1013.Controls.Add(Me.Panel41)
        Me.Panel1013.Controls.Add(Me.Label213)
        Me.Panel1013.Controls.Add(Me.TextBox113)
        Me.Panel1013.Location = New System.Drawing.Point(493, 332)
        Me.Panel1013.Name = "Panel1013"
        Me.Panel1013.Size = New System.Drawing.Size(383, 62)
        Me.Panel1013.TabIndex = 180
        '
        'BasicLabel14
        '
        Me.BasicLabel14.AutoSize = True
        Me.BasicLabel14.BackColor = System.Drawing.Color.PowderBlue
        Me.BasicLabel14.BooleanDisplay = CType(0, AdvancedHMIControls.BasicLabel.BooleanDisplayOption)
        Me.BasicLabel14.ComComponent = Me.GetModbusDriver2()
        Me.BasicLabel14.DisplayAsTime = False
        Me.BasicLabel14.ForeColor = System.Drawing.Color.PowderBlue
        Me.BasicLabel14.Highlight = False
        Me.BasicLabel14.HighlightColor = System.Drawing.Color.Red
        Me.BasicLabel14.HighlightForeColor = System.Drawing.Color.White
        Me.BasicLabel14.HighlightKeyCharacter = "▶"
        Me.BasicLabel14.InterpretValueAsBCD = False
        Me.BasicLabel14.KeypadAlphaNumeric = False
        Me.BasicLabel14.KeypadFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.BasicLabel14.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.BasicLabel14.KeypadMaxValue = 0.0R
        Me.BasicLabel14.KeypadMinValue = 0.0R
        Me.BasicLabel14.KeypadScaleFactor = 1.0R
        Me.BasicLabel14.KeypadShowCurrentValue = False
        Me.BasicLabel14.KeypadText = Nothing
        Me.BasicLabel14.KeypadWidth = 300
        Me.BasicLabel14.Location = New System.Drawing.Point(84, 42)
        Me.BasicLabel14.Name = "BasicLabel14"
        Me.BasicLabel14.NumericFormat = Nothing
        Me.BasicLabel14.PLCAddressKeypad = ""
        Me.BasicLabel14.PollRate = 0
        Me.BasicLabel14.Size = New System.Drawing.Size(0, 13)
        Me.BasicLabel14.TabIndex = 215
        Me.BasicLabel14.Value = ""
        Me.BasicLabel14.ValueLeftPadCharacter = Global.Microsoft.VisualBasic.ChrW(32)
        Me.BasicLabel14.ValueLeftPadLength = 0
        Me.BasicLabel14.ValuePrefix = Nothing
        Me.BasicLabel14.ValueScaleFactor = 1.0R
        Me.BasicLabel14.ValueSuffix = Nothing
        Me.BasicLabel14.ValueToSubtractFrom = 0.0!
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel41.Controls.Add(Me.Panel42)
        Me.Panel41.Controls.Add(Me.PictureBox14)
        Me.Panel41.Location = New System.Drawing.Point(38, 1)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(38, 56)
        Me.Panel41.TabIndex = 214
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Controls.Add(Me.Label113)
        Me.Panel42.Location = New System.Drawing.Point(-1, -1)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(38, 21)
        Me.Panel42.TabIndex = 213
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Black
        Me.Label113.Location = New System.Drawing.Point(4, 2)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(0, 17)
        Me.Label113.TabIndex = 186
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(-1, 20)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(38, 35)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox14.TabIndex = 214
        Me.PictureBox14.TabStop = False
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.Green
        Me.Label213.Location = New System.Drawing.Point(0, 23)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(36, 17)
        Me.Label213.TabIndex = 180
        Me.Label213.Text = "Value"
        '
        'TextBox113
        '
        Me.TextBox113.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox113.Location = New System.Drawing.Point(82, 13)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(270, 26)
        Me.TextBox113.TabIndex = 176
        '
        'Panel1014
        '
        Me.Panel1014.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel1014.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1014.Controls.Add(Me.BasicLabel15)
        Me.Panel1014.Controls.Add(Me.Panel44)
        Me.Panel1014.Controls.Add(Me.Label214)
        Me.Panel1014.Controls.Add(Me.TextBox114)
        Me.Panel1014.Location = New System.Drawing.Point(493, 395)
        Me.Panel1014.Name = "Panel1014"
        Me.Panel1014.Size = New System.Drawing.Size(383, 62)
        Me.Panel1014.TabIndex = 181
        '
        'BasicLabel15
        '
        Me.BasicLabel15.AutoSize = True
        Me.BasicLabel15.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BasicLabel15.BooleanDisplay = CType(0, AdvancedHMIControls.BasicLabel.BooleanDisplayOption)
        Me.BasicLabel15.ComComponent = Me.GetModbusDriver2()
        Me.BasicLabel15.DisplayAsTime = False
        Me.BasicLabel15.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.BasicLabel15.Highlight = False
        Me.BasicLabel15.HighlightColor = System.Drawing.Color.Transparent
        Me.BasicLabel15.HighlightForeColor = System.Drawing.Color.White
        Me.BasicLabel15.HighlightKeyCharacter = "▶"
        Me.BasicLabel15.InterpretValueAsBCD = False
        Me.BasicLabel15.KeypadAlphaNumeric = False
        Me.BasicLabel15.KeypadFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.BasicLabel15.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.BasicLabel15.KeypadMaxValue = 0.0R
        Me.BasicLabel15.KeypadMinValue = 0.0R
        Me.BasicLabel15.KeypadScaleFactor = 1.0R
        Me.BasicLabel15.KeypadShowCurrentValue = False
        Me.BasicLabel15.KeypadText = Nothing
        Me.BasicLabel15.KeypadWidth = 300
        Me.BasicLabel15.Location = New System.Drawing.Point(84, 42)
        Me.BasicLabel15.Name = "BasicLabel15"
        Me.BasicLabel15.NumericFormat = Nothing
        Me.BasicLabel15.PLCAddressKeypad = ""
        Me.BasicLabel15.PollRate = 0
        Me.BasicLabel15.Size = New System.Drawing.Size(0, 13)
        Me.BasicLabel15.TabIndex = 215
        Me.BasicLabel15.Value = ""
        Me.BasicLabel15.ValueLeftPadCharacter = Global.Microsoft.VisualBasic.ChrW(32)
        Me.BasicLabel15.ValueLeftPadLength = 0
        Me.BasicLabel15.ValuePrefix = Nothing
        Me.BasicLabel15.ValueScaleFactor = 1.0R
        Me.BasicLabel15.ValueSuffix = Nothing
        Me.BasicLabel15.ValueToSubtractFrom = 0.0!
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel44.Controls.Add(Me.Panel45)
        Me.Panel44.Controls.Add(Me.PictureBox15)
        Me.Panel44.Location = New System.Drawing.Point(38, 1)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(38, 56)
        Me.Panel44.TabIndex = 214
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Controls.Add(Me.Label114)
        Me.Panel45.Location = New System.Drawing.Point(-1, -1)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(38, 21)
        Me.Panel45.TabIndex = 213
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Black
        Me.Label114.Location = New System.Drawing.Point(4, 2)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(0, 17)
        Me.Label114.TabIndex = 215
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(-1, 20)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(38, 35)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox15.TabIndex = 214
        Me.PictureBox15.TabStop = False
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.ForeColor = System.Drawing.Color.Green
        Me.Label214.Location = New System.Drawing.Point(0, 23)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(36, 17)
        Me.Label214.TabIndex = 181
        Me.Label214.Text = "Value"
        '
        'TextBox114
        '
        Me.TextBox114.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox114.Location = New System.Drawing.Point(82, 13)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(270, 26)
        Me.TextBox114.TabIndex = 176
        '
        'Panel54
        '
        Me.Panel54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel54.Controls.Add(Me.lblPage)
        Me.Panel54.Controls.Add(Me.lblNumberOfPage)
        Me.Panel54.Location = New System.Drawing.Point(3, 2)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(156, 35)
        Me.Panel54.TabIndex = 202
        '
        'lblPage
        '
        Me.lblPage.AutoSize = True
        Me.lblPage.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblPage.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblPage.Location = New System.Drawing.Point(5, 4)
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Size = New System.Drawing.Size(56, 22)
        Me.lblPage.TabIndex = 158
        Me.lblPage.Text = "Page"
        '
        'lblNumberOfPage
        '
        Me.lblNumberOfPage.AutoSize = True
        Me.lblNumberOfPage.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblNumberOfPage.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblNumberOfPage.Location = New System.Drawing.Point(69, 5)
        Me.lblNumberOfPage.Name = "lblNumberOfPage"
        Me.lblNumberOfPage.Size = New System.Drawing.Size(0, 22)
        Me.lblNumberOfPage.TabIndex = 159
        '
        'TimerTagsRefresh
        '
        Me.GetConnectionTimer().Interval = 2000
        '
        'timeUpdate
        '
        Me.GetScanTimer().Interval = 2000
        '
        'frmDigitalInputLight
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(1359, 701)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Panel29)
        Me.Controls.Add(Me.panlButton)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1375, 740)
        Me.MinimumSize = New System.Drawing.Size(1375, 740)
        Me.Name = "frmDigitalInputLight"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1002.ResumeLayout(False)
        Me.Panel1002.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetModbusDriver2(), System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1003.ResumeLayout(False)
        Me.Panel1003.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1004.ResumeLayout(False)
        Me.Panel1004.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1015.ResumeLayout(False)
        Me.Panel1015.PerformLayout()
        Me.Panel47.ResumeLayout(False)
        Me.Panel48.ResumeLayout(False)
        Me.Panel48.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1000.ResumeLayout(False)
        Me.Panel1000.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1001.ResumeLayout(False)
        Me.Panel1001.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1005.ResumeLayout(False)
        Me.Panel1005.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgConnect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panlButton.ResumeLayout(False)
        CType(Me.GetModbusDriver(), System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1006.ResumeLayout(False)
        Me.Panel1006.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1007.ResumeLayout(False)
        Me.Panel1007.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel1008.ResumeLayout(False)
        Me.Panel1008.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1009.ResumeLayout(False)
        Me.Panel1009.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1010.ResumeLayout(False)
        Me.Panel1010.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1011.ResumeLayout(False)
        Me.Panel1011.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1012.ResumeLayout(False)
        Me.Panel1012.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1013.ResumeLayout(False)
        Me.Panel1013.PerformLayout()
        Me.Panel41.ResumeLayout(False)
        Me.Panel42.ResumeLayout(False)
        Me.Panel42.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1014.ResumeLayout(False)
        Me.Panel1014.PerformLayout()
        Me.Panel44.ResumeLayout(False)
        Me.Panel45.ResumeLayout(False)
        Me.Panel45.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel54.ResumeLayout(False)
        Me.Panel54.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
