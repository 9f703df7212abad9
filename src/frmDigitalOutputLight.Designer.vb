Partial Class frmDigitalOutputLight
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDigitalOutputLight))
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel108 = New System.Windows.Forms.Panel()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.MomentaryButton17 = New AdvancedHMIControls.MomentaryButton()
        Me.SetModbusRtuCom(New AdvancedHMIDrivers.ModbusRTUCom(Me._components))
        Me.MomentaryButton18 = New AdvancedHMIControls.MomentaryButton()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnBackToHome = New MfgControl.AdvancedHMI.FormChangeButton()
        Me.txtPasswordForDO = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.imgConnect = New System.Windows.Forms.PictureBox()
        Me.cmbUsernameForDO = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.panlLoginDigitalOutput = New System.Windows.Forms.Panel()
        Me.btnLoginDO = New System.Windows.Forms.Button()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel100 = New System.Windows.Forms.Panel()
        Me.MomentaryButton1 = New AdvancedHMIControls.MomentaryButton()
        Me.MomentaryButton2 = New AdvancedHMIControls.MomentaryButton()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel101 = New System.Windows.Forms.Panel()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.MomentaryButton3 = New AdvancedHMIControls.MomentaryButton()
        Me.MomentaryButton4 = New AdvancedHMIControls.MomentaryButton()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Panel102 = New System.Windows.Forms.Panel()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.MomentaryButton5 = New AdvancedHMIControls.MomentaryButton()
        Me.MomentaryButton6 = New AdvancedHMIControls.MomentaryButton()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel103 = New System.Windows.Forms.Panel()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.MomentaryButton7 = New AdvancedHMIControls.MomentaryButton()
        Me.MomentaryButton8 = New AdvancedHMIControls.MomentaryButton()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Panel109 = New System.Windows.Forms.Panel()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.MomentaryButton19 = New AdvancedHMIControls.MomentaryButton()
        Me.MomentaryButton20 = New AdvancedHMIControls.MomentaryButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lbPasswordLevel2 = New AdvancedHMIControls.BasicLabel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel111 = New System.Windows.Forms.Panel()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.MomentaryButton23 = New AdvancedHMIControls.MomentaryButton()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.MomentaryButton24 = New AdvancedHMIControls.MomentaryButton()
        Me.Panel110 = New System.Windows.Forms.Panel()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.MomentaryButton21 = New AdvancedHMIControls.MomentaryButton()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.MomentaryButton22 = New AdvancedHMIControls.MomentaryButton()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel104 = New System.Windows.Forms.Panel()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MomentaryButton9 = New AdvancedHMIControls.MomentaryButton()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.MomentaryButton10 = New AdvancedHMIControls.MomentaryButton()
        Me.Panel105 = New System.Windows.Forms.Panel()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MomentaryButton11 = New AdvancedHMIControls.MomentaryButton()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.MomentaryButton12 = New AdvancedHMIControls.MomentaryButton()
        Me.Panel106 = New System.Windows.Forms.Panel()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MomentaryButton13 = New AdvancedHMIControls.MomentaryButton()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.MomentaryButton14 = New AdvancedHMIControls.MomentaryButton()
        Me.Panel107 = New System.Windows.Forms.Panel()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MomentaryButton15 = New AdvancedHMIControls.MomentaryButton()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.MomentaryButton16 = New AdvancedHMIControls.MomentaryButton()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.lblNumperOfDigitalOutputPage = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.panlDigitalOutput = New System.Windows.Forms.Panel()
        Me.panlButton = New System.Windows.Forms.Panel()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.SetConnectionTimer(New System.Windows.Forms.Timer(Me._components))
        Me.SetModbusTcpCom(New AdvancedHMIDrivers.ModbusTCPCom(Me._components))
        Me.Panel108.SuspendLayout()
        Me.Panel19.SuspendLayout()
        CType(Me.GetModbusRtuCom(), System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.imgConnect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        Me.panlLoginDigitalOutput.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel100.SuspendLayout()
        Me.Panel101.SuspendLayout()
        Me.Panel102.SuspendLayout()
        Me.Panel103.SuspendLayout()
        Me.Panel109.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel111.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel110.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel104.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel105.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel106.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel107.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.panlDigitalOutput.SuspendLayout()
        Me.panlButton.SuspendLayout()
        CType(Me.GetModbusTcpCom(), System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(1, 9)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(83, 17)
        Me.Label28.TabIndex = 215
        Me.Label28.Text = "Digital Output"
        '
        'Panel108
        '
        Me.Panel108.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel108.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel108.Controls.Add(Me.TextBox108)
        Me.Panel108.Controls.Add(Me.Panel19)
        Me.Panel108.Controls.Add(Me.MomentaryButton17)
        Me.Panel108.Controls.Add(Me.MomentaryButton18)
        Me.Panel108.Controls.Add(Me.Label38)
        Me.Panel108.Location = New System.Drawing.Point(3, 11)
        Me.Panel108.Name = "Panel108"
        Me.Panel108.Size = New System.Drawing.Size(381, 89)
        Me.Panel108.TabIndex = 167
        '
        'TextBox108
        '
        Me.TextBox108.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.TextBox108.Location = New System.Drawing.Point(158, 36)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(206, 26)
        Me.TextBox108.TabIndex = 82
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel19.Controls.Add(Me.Button6)
        Me.Panel19.Controls.Add(Me.TextBox13)
        Me.Panel19.Controls.Add(Me.ComboBox6)
        Me.Panel19.Controls.Add(Me.Label11)
        Me.Panel19.Controls.Add(Me.Label15)
        Me.Panel19.Location = New System.Drawing.Point(404, 87)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(380, 244)
        Me.Panel19.TabIndex = 6
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button6.Location = New System.Drawing.Point(154, 168)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(106, 38)
        Me.Button6.TabIndex = 4
        Me.Button6.Text = "Login"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(155, 103)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox13.Size = New System.Drawing.Size(121, 20)
        Me.TextBox13.TabIndex = 3
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"Level 1", "Level 2", "Level 3"})
        Me.ComboBox6.Location = New System.Drawing.Point(155, 55)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox6.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(44, 106)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Password"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(44, 59)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(55, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Username"
        '
        'MomentaryButton17
        '
        Me.MomentaryButton17.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Green
        Me.MomentaryButton17.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MomentaryButton17.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton17.Location = New System.Drawing.Point(37, 4)
        Me.MomentaryButton17.MaximumHoldTime = 200
        Me.MomentaryButton17.MinimumHoldTime = 100
        Me.MomentaryButton17.Name = "MomentaryButton17"
        Me.MomentaryButton17.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetTrue
        Me.MomentaryButton17.PLCAddressClick = "Coils.StationLight_24"
        Me.MomentaryButton17.PLCAddressVisible = ""
        Me.MomentaryButton17.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton17.TabIndex = 95
        Me.MomentaryButton17.Text = "ON"
        '
        'ModbusRTUCom1
        '
        Me.GetModbusRtuCom().BaudRate = 19200
        Me.GetModbusRtuCom().DataBits = 8
        Me.GetModbusRtuCom().DisableSubscriptions = False
        Me.GetModbusRtuCom().EnableLogging = False
        Me.GetModbusRtuCom().IniFileName = ""
        Me.GetModbusRtuCom().IniFileSection = Nothing
        Me.GetModbusRtuCom().MaxReadGroupSize = 20
        Me.GetModbusRtuCom().Parity = System.IO.Ports.Parity.None
        Me.GetModbusRtuCom().PollRateOverride = 1000
        Me.GetModbusRtuCom().PortName = ""
        Me.GetModbusRtuCom().StationAddress = CType(247, Byte)
        Me.GetModbusRtuCom().StopBits = System.IO.Ports.StopBits.One
        Me.GetModbusRtuCom().SwapBytes = True
        Me.GetModbusRtuCom().SwapWords = False
        Me.GetModbusRtuCom().TimeOut = 200
        '
        'MomentaryButton18
        '
        Me.MomentaryButton18.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Red
        Me.MomentaryButton18.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton18.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton18.Location = New System.Drawing.Point(96, 4)
        Me.MomentaryButton18.MaximumHoldTime = 200
        Me.MomentaryButton18.MinimumHoldTime = 100
        Me.MomentaryButton18.Name = "MomentaryButton18"
        Me.MomentaryButton18.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetFalse
        Me.MomentaryButton18.PLCAddressClick = "Coils.StationLight_24"
        Me.MomentaryButton18.PLCAddressVisible = ""
        Me.MomentaryButton18.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton18.TabIndex = 96
        Me.MomentaryButton18.Text = "OFF"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("MS Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label38.Location = New System.Drawing.Point(2, 39)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(19, 20)
        Me.Label38.TabIndex = 109
        Me.Label38.Text = "0:"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("MS Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label39.Location = New System.Drawing.Point(4, 39)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(19, 20)
        Me.Label39.TabIndex = 110
        Me.Label39.Text = "0:"
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button5.Location = New System.Drawing.Point(154, 168)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(106, 38)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Login"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(155, 103)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox11.Size = New System.Drawing.Size(121, 20)
        Me.TextBox11.TabIndex = 3
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.btnBackToHome)
        Me.Panel3.Location = New System.Drawing.Point(2, 51)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(137, 75)
        Me.Panel3.TabIndex = 198
        '
        'btnBackToHome
        '
        Me.btnBackToHome.BackColor = System.Drawing.Color.Gray
        Me.btnBackToHome.ComComponent = Nothing
        Me.btnBackToHome.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnBackToHome.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackToHome.ForeColor = System.Drawing.Color.Black
        Me.btnBackToHome.FormToOpen = GetType(MfgControl.AdvancedHMI.MainForm)
        Me.btnBackToHome.KeypadWidth = 300
        Me.btnBackToHome.Location = New System.Drawing.Point(2, 4)
        Me.btnBackToHome.Name = "btnBackToHome"
        Me.btnBackToHome.Passcode = Nothing
        Me.btnBackToHome.PasswordChar = False
        Me.btnBackToHome.PLCAddressVisible = ""
        Me.btnBackToHome.Size = New System.Drawing.Size(129, 63)
        Me.btnBackToHome.TabIndex = 205
        Me.btnBackToHome.Text = "Back"
        Me.btnBackToHome.UseVisualStyleBackColor = False
        '
        'txtPasswordForDO
        '
        Me.txtPasswordForDO.Location = New System.Drawing.Point(155, 103)
        Me.txtPasswordForDO.Name = "txtPasswordForDO"
        Me.txtPasswordForDO.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPasswordForDO.Size = New System.Drawing.Size(121, 20)
        Me.txtPasswordForDO.TabIndex = 3
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Label28)
        Me.Panel5.Controls.Add(Me.imgConnect)
        Me.Panel5.Location = New System.Drawing.Point(2, 9)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(137, 39)
        Me.Panel5.TabIndex = 198
        '
        'imgConnect
        '
        Me.imgConnect.BackColor = System.Drawing.Color.Transparent
        Me.imgConnect.Image = CType(resources.GetObject("imgConnect.Image"), System.Drawing.Image)
        Me.imgConnect.Location = New System.Drawing.Point(100, 6)
        Me.imgConnect.Name = "imgConnect"
        Me.imgConnect.Size = New System.Drawing.Size(24, 24)
        Me.imgConnect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgConnect.TabIndex = 214
        Me.imgConnect.TabStop = False
        '
        'cmbUsernameForDO
        '
        Me.cmbUsernameForDO.FormattingEnabled = True
        Me.cmbUsernameForDO.Items.AddRange(New Object() {"Level 1", "Level 2", "Level 3"})
        Me.cmbUsernameForDO.Location = New System.Drawing.Point(155, 55)
        Me.cmbUsernameForDO.Name = "cmbUsernameForDO"
        Me.cmbUsernameForDO.Size = New System.Drawing.Size(121, 21)
        Me.cmbUsernameForDO.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(44, 106)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Password"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(44, 59)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Username"
        '
        'TextBox100
        '
        Me.TextBox100.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.TextBox100.Location = New System.Drawing.Point(158, 36)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(206, 26)
        Me.TextBox100.TabIndex = 82
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel17.Controls.Add(Me.Button5)
        Me.Panel17.Controls.Add(Me.TextBox11)
        Me.Panel17.Controls.Add(Me.ComboBox5)
        Me.Panel17.Controls.Add(Me.Label9)
        Me.Panel17.Controls.Add(Me.Label10)
        Me.Panel17.Location = New System.Drawing.Point(404, 87)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(380, 244)
        Me.Panel17.TabIndex = 6
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Level 1", "Level 2", "Level 3"})
        Me.ComboBox5.Location = New System.Drawing.Point(155, 55)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox5.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(44, 106)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Password"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(44, 59)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Username"
        '
        'panlLoginDigitalOutput
        '
        Me.panlLoginDigitalOutput.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.panlLoginDigitalOutput.Controls.Add(Me.btnLoginDO)
        Me.panlLoginDigitalOutput.Controls.Add(Me.txtPasswordForDO)
        Me.panlLoginDigitalOutput.Controls.Add(Me.cmbUsernameForDO)
        Me.panlLoginDigitalOutput.Controls.Add(Me.Label13)
        Me.panlLoginDigitalOutput.Controls.Add(Me.Label14)
        Me.panlLoginDigitalOutput.Location = New System.Drawing.Point(404, 87)
        Me.panlLoginDigitalOutput.Name = "panlLoginDigitalOutput"
        Me.panlLoginDigitalOutput.Size = New System.Drawing.Size(380, 244)
        Me.panlLoginDigitalOutput.TabIndex = 6
        '
        'btnLoginDO
        '
        Me.btnLoginDO.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnLoginDO.Location = New System.Drawing.Point(154, 168)
        Me.btnLoginDO.Name = "btnLoginDO"
        Me.btnLoginDO.Size = New System.Drawing.Size(106, 38)
        Me.btnLoginDO.TabIndex = 4
        Me.btnLoginDO.Text = "Login"
        Me.btnLoginDO.UseVisualStyleBackColor = True
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel24.Controls.Add(Me.Panel100)
        Me.Panel24.Controls.Add(Me.Panel101)
        Me.Panel24.Controls.Add(Me.Panel102)
        Me.Panel24.Controls.Add(Me.Panel103)
        Me.Panel24.Location = New System.Drawing.Point(10, 73)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(390, 390)
        Me.Panel24.TabIndex = 193
        '
        'Panel100
        '
        Me.Panel100.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel100.Controls.Add(Me.TextBox100)
        Me.Panel100.Controls.Add(Me.panlLoginDigitalOutput)
        Me.Panel100.Controls.Add(Me.MomentaryButton1)
        Me.Panel100.Controls.Add(Me.MomentaryButton2)
        Me.Panel100.Controls.Add(Me.Label30)
        Me.Panel100.Location = New System.Drawing.Point(3, 11)
        Me.Panel100.Name = "Panel100"
        Me.Panel100.Size = New System.Drawing.Size(381, 89)
        Me.Panel100.TabIndex = 162
        '
        'MomentaryButton1
        '
        Me.MomentaryButton1.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Green
        Me.MomentaryButton1.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MomentaryButton1.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton1.Location = New System.Drawing.Point(40, 3)
        Me.MomentaryButton1.MaximumHoldTime = 200
        Me.MomentaryButton1.MinimumHoldTime = 100
        Me.MomentaryButton1.Name = "MomentaryButton1"
        Me.MomentaryButton1.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetTrue
        Me.MomentaryButton1.PLCAddressClick = "Coils.StationLight_2"
        Me.MomentaryButton1.PLCAddressVisible = ""
        Me.MomentaryButton1.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton1.SuppressErrorDisplay = True
        Me.MomentaryButton1.TabIndex = 78
        Me.MomentaryButton1.Text = "ON"
        '
        'MomentaryButton2
        '
        Me.MomentaryButton2.BackgroundImage = CType(Global.App.Images.ImageResources.BitmapResource07(), System.Drawing.Image)
        Me.MomentaryButton2.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Red
        Me.MomentaryButton2.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton2.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton2.Location = New System.Drawing.Point(99, 3)
        Me.MomentaryButton2.MaximumHoldTime = 200
        Me.MomentaryButton2.MinimumHoldTime = 100
        Me.MomentaryButton2.Name = "MomentaryButton2"
        Me.MomentaryButton2.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetFalse
        Me.MomentaryButton2.PLCAddressClick = "Coils.StationLight_2"
        Me.MomentaryButton2.PLCAddressVisible = ""
        Me.MomentaryButton2.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton2.TabIndex = 79
        Me.MomentaryButton2.Text = "OFF"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("MS Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label30.Location = New System.Drawing.Point(3, 39)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(19, 20)
        Me.Label30.TabIndex = 81
        Me.Label30.Text = "0:"
        '
        'Panel101
        '
        Me.Panel101.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel101.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel101.Controls.Add(Me.TextBox101)
        Me.Panel101.Controls.Add(Me.MomentaryButton3)
        Me.Panel101.Controls.Add(Me.MomentaryButton4)
        Me.Panel101.Controls.Add(Me.Label31)
        Me.Panel101.Location = New System.Drawing.Point(3, 101)
        Me.Panel101.Name = "Panel101"
        Me.Panel101.Size = New System.Drawing.Size(381, 89)
        Me.Panel101.TabIndex = 163
        '
        'TextBox101
        '
        Me.TextBox101.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.TextBox101.Location = New System.Drawing.Point(158, 36)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(206, 26)
        Me.TextBox101.TabIndex = 103
        '
        'MomentaryButton3
        '
        Me.MomentaryButton3.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Green
        Me.MomentaryButton3.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton3.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton3.Location = New System.Drawing.Point(40, 4)
        Me.MomentaryButton3.MaximumHoldTime = 200
        Me.MomentaryButton3.MinimumHoldTime = 100
        Me.MomentaryButton3.Name = "MomentaryButton3"
        Me.MomentaryButton3.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetTrue
        Me.MomentaryButton3.PLCAddressClick = "Coils.StationLight_4"
        Me.MomentaryButton3.PLCAddressVisible = ""
        Me.MomentaryButton3.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton3.TabIndex = 80
        Me.MomentaryButton3.Text = "ON"
        '
        'MomentaryButton4
        '
        Me.MomentaryButton4.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Red
        Me.MomentaryButton4.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton4.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton4.Location = New System.Drawing.Point(99, 4)
        Me.MomentaryButton4.MaximumHoldTime = 200
        Me.MomentaryButton4.MinimumHoldTime = 100
        Me.MomentaryButton4.Name = "MomentaryButton4"
        Me.MomentaryButton4.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetFalse
        Me.MomentaryButton4.PLCAddressClick = "Coils.StationLight_4"
        Me.MomentaryButton4.PLCAddressVisible = ""
        Me.MomentaryButton4.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton4.TabIndex = 82
        Me.MomentaryButton4.Text = "OFF"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("MS Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label31.Location = New System.Drawing.Point(3, 39)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 20)
        Me.Label31.TabIndex = 102
        Me.Label31.Text = "1:"
        '
        'Panel102
        '
        Me.Panel102.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel102.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel102.Controls.Add(Me.TextBox102)
        Me.Panel102.Controls.Add(Me.MomentaryButton5)
        Me.Panel102.Controls.Add(Me.MomentaryButton6)
        Me.Panel102.Controls.Add(Me.Label32)
        Me.Panel102.Location = New System.Drawing.Point(3, 191)
        Me.Panel102.Name = "Panel102"
        Me.Panel102.Size = New System.Drawing.Size(381, 89)
        Me.Panel102.TabIndex = 164
        '
        'TextBox102
        '
        Me.TextBox102.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.TextBox102.Location = New System.Drawing.Point(158, 35)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(206, 26)
        Me.TextBox102.TabIndex = 104
        '
        'MomentaryButton5
        '
        Me.MomentaryButton5.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Green
        Me.MomentaryButton5.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton5.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton5.Location = New System.Drawing.Point(40, 4)
        Me.MomentaryButton5.MaximumHoldTime = 200
        Me.MomentaryButton5.MinimumHoldTime = 100
        Me.MomentaryButton5.Name = "MomentaryButton5"
        Me.MomentaryButton5.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetTrue
        Me.MomentaryButton5.PLCAddressClick = "Coils.StationLight_6"
        Me.MomentaryButton5.PLCAddressVisible = ""
        Me.MomentaryButton5.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton5.TabIndex = 83
        Me.MomentaryButton5.Text = "ON"
        '
        'MomentaryButton6
        '
        Me.MomentaryButton6.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Red
        Me.MomentaryButton6.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton6.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton6.Location = New System.Drawing.Point(99, 4)
        Me.MomentaryButton6.MaximumHoldTime = 200
        Me.MomentaryButton6.MinimumHoldTime = 100
        Me.MomentaryButton6.Name = "MomentaryButton6"
        Me.MomentaryButton6.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetFalse
        Me.MomentaryButton6.PLCAddressClick = "Coils.StationLight_6"
        Me.MomentaryButton6.PLCAddressVisible = ""
        Me.MomentaryButton6.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton6.TabIndex = 84
        Me.MomentaryButton6.Text = "OFF"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("MS Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label32.Location = New System.Drawing.Point(3, 39)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(19, 20)
        Me.Label32.TabIndex = 103
        Me.Label32.Text = "2:"
        '
        'Panel103
        '
        Me.Panel103.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel103.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel103.Controls.Add(Me.TextBox103)
        Me.Panel103.Controls.Add(Me.MomentaryButton7)
        Me.Panel103.Controls.Add(Me.MomentaryButton8)
        Me.Panel103.Controls.Add(Me.Label33)
        Me.Panel103.Location = New System.Drawing.Point(3, 281)
        Me.Panel103.Name = "Panel103"
        Me.Panel103.Size = New System.Drawing.Size(381, 89)
        Me.Panel103.TabIndex = 165
        '
        'TextBox103
        '
        Me.TextBox103.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.TextBox103.Location = New System.Drawing.Point(158, 36)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(206, 26)
        Me.TextBox103.TabIndex = 105
        '
        'MomentaryButton7
        '
        Me.MomentaryButton7.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Green
        Me.MomentaryButton7.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton7.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton7.Location = New System.Drawing.Point(40, 3)
        Me.MomentaryButton7.MaximumHoldTime = 200
        Me.MomentaryButton7.MinimumHoldTime = 100
        Me.MomentaryButton7.Name = "MomentaryButton7"
        Me.MomentaryButton7.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetTrue
        Me.MomentaryButton7.PLCAddressClick = "Coils.StationLight_8"
        Me.MomentaryButton7.PLCAddressVisible = ""
        Me.MomentaryButton7.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton7.TabIndex = 85
        Me.MomentaryButton7.Text = "ON"
        '
        'MomentaryButton8
        '
        Me.MomentaryButton8.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Red
        Me.MomentaryButton8.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton8.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton8.Location = New System.Drawing.Point(99, 3)
        Me.MomentaryButton8.MaximumHoldTime = 200
        Me.MomentaryButton8.MinimumHoldTime = 100
        Me.MomentaryButton8.Name = "MomentaryButton8"
        Me.MomentaryButton8.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetFalse
        Me.MomentaryButton8.PLCAddressClick = "Coils.StationLight_8"
        Me.MomentaryButton8.PLCAddressVisible = ""
        Me.MomentaryButton8.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton8.TabIndex = 86
        Me.MomentaryButton8.Text = "OFF"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("MS Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label33.Location = New System.Drawing.Point(3, 36)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(19, 20)
        Me.Label33.TabIndex = 104
        Me.Label33.Text = "3:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(155, 103)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox3.Size = New System.Drawing.Size(121, 20)
        Me.TextBox3.TabIndex = 3
        '
        'Panel109
        '
        Me.Panel109.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel109.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel109.Controls.Add(Me.TextBox109)
        Me.Panel109.Controls.Add(Me.Panel17)
        Me.Panel109.Controls.Add(Me.MomentaryButton19)
        Me.Panel109.Controls.Add(Me.Label39)
        Me.Panel109.Controls.Add(Me.MomentaryButton20)
        Me.Panel109.Location = New System.Drawing.Point(3, 101)
        Me.Panel109.Name = "Panel109"
        Me.Panel109.Size = New System.Drawing.Size(381, 89)
        Me.Panel109.TabIndex = 169
        '
        'TextBox109
        '
        Me.TextBox109.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.TextBox109.Location = New System.Drawing.Point(158, 36)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(206, 26)
        Me.TextBox109.TabIndex = 82
        '
        'MomentaryButton19
        '
        Me.MomentaryButton19.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Green
        Me.MomentaryButton19.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton19.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton19.Location = New System.Drawing.Point(37, 4)
        Me.MomentaryButton19.MaximumHoldTime = 200
        Me.MomentaryButton19.MinimumHoldTime = 100
        Me.MomentaryButton19.Name = "MomentaryButton19"
        Me.MomentaryButton19.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetTrue
        Me.MomentaryButton19.PLCAddressClick = "Coils.StationLight_10"
        Me.MomentaryButton19.PLCAddressVisible = ""
        Me.MomentaryButton19.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton19.TabIndex = 97
        Me.MomentaryButton19.Text = "ON"
        '
        'MomentaryButton20
        '
        Me.MomentaryButton20.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Red
        Me.MomentaryButton20.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton20.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton20.Location = New System.Drawing.Point(96, 4)
        Me.MomentaryButton20.MaximumHoldTime = 200
        Me.MomentaryButton20.MinimumHoldTime = 100
        Me.MomentaryButton20.Name = "MomentaryButton20"
        Me.MomentaryButton20.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetFalse
        Me.MomentaryButton20.PLCAddressClick = "Coils.StationLight_10"
        Me.MomentaryButton20.PLCAddressVisible = ""
        Me.MomentaryButton20.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton20.TabIndex = 98
        Me.MomentaryButton20.Text = "OFF"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.lbPasswordLevel2)
        Me.Panel2.Controls.Add(Me.Panel26)
        Me.Panel2.Controls.Add(Me.Panel25)
        Me.Panel2.Controls.Add(Me.Panel24)
        Me.Panel2.Controls.Add(Me.Panel53)
        Me.Panel2.Location = New System.Drawing.Point(141, 9)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1206, 540)
        Me.Panel2.TabIndex = 0
        '
        'lbPasswordLevel2
        '
        Me.lbPasswordLevel2.AutoSize = True
        Me.lbPasswordLevel2.BackColor = System.Drawing.Color.LightGray
        Me.lbPasswordLevel2.BooleanDisplay = AdvancedHMIControls.BasicLabel.BooleanDisplayOption.TrueFalse
        Me.lbPasswordLevel2.ComComponent = Me.GetModbusRtuCom()
        Me.lbPasswordLevel2.DisplayAsTime = False
        Me.lbPasswordLevel2.Font = New System.Drawing.Font("MS Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbPasswordLevel2.ForeColor = System.Drawing.Color.LightGray
        Me.lbPasswordLevel2.Highlight = False
        Me.lbPasswordLevel2.HighlightColor = System.Drawing.Color.Red
        Me.lbPasswordLevel2.HighlightForeColor = System.Drawing.Color.White
        Me.lbPasswordLevel2.HighlightKeyCharacter = "Σ"
        Me.lbPasswordLevel2.InterpretValueAsBCD = False
        Me.lbPasswordLevel2.KeypadAlphaNumeric = False
        Me.lbPasswordLevel2.KeypadFont = New System.Drawing.Font("Arial", 10.0!)
        Me.lbPasswordLevel2.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.lbPasswordLevel2.KeypadMaxValue = 0.0R
        Me.lbPasswordLevel2.KeypadMinValue = 0.0R
        Me.lbPasswordLevel2.KeypadScaleFactor = 1.0R
        Me.lbPasswordLevel2.KeypadShowCurrentValue = False
        Me.lbPasswordLevel2.KeypadText = Nothing
        Me.lbPasswordLevel2.KeypadWidth = 300
        Me.lbPasswordLevel2.Location = New System.Drawing.Point(690, 36)
        Me.lbPasswordLevel2.Name = "lbPasswordLevel2"
        Me.lbPasswordLevel2.NumericFormat = Nothing
        Me.lbPasswordLevel2.PLCAddressKeypad = ""
        Me.lbPasswordLevel2.PLCAddressValue = "Int_Registers.RemoteOutput_5"
        Me.lbPasswordLevel2.PollRate = 0
        Me.lbPasswordLevel2.Size = New System.Drawing.Size(0, 20)
        Me.lbPasswordLevel2.TabIndex = 197
        Me.lbPasswordLevel2.Value = ""
        Me.lbPasswordLevel2.ValueLeftPadCharacter = Global.Microsoft.VisualBasic.ChrW(32)
        Me.lbPasswordLevel2.ValueLeftPadLength = 0
        Me.lbPasswordLevel2.ValuePrefix = Nothing
        Me.lbPasswordLevel2.ValueScaleFactor = 1.0R
        Me.lbPasswordLevel2.ValueSuffix = Nothing
        Me.lbPasswordLevel2.ValueToSubtractFrom = 0.0!
        '
        'Panel26
        '
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel26.Controls.Add(Me.Panel108)
        Me.Panel26.Controls.Add(Me.Panel109)
        Me.Panel26.Controls.Add(Me.Panel111)
        Me.Panel26.Controls.Add(Me.Panel110)
        Me.Panel26.Location = New System.Drawing.Point(802, 73)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(390, 390)
        Me.Panel26.TabIndex = 195
        '
        'Panel111
        '
        Me.Panel111.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel111.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel111.Controls.Add(Me.TextBox111)
        Me.Panel111.Controls.Add(Me.Panel23)
        Me.Panel111.Controls.Add(Me.MomentaryButton23)
        Me.Panel111.Controls.Add(Me.Label41)
        Me.Panel111.Controls.Add(Me.MomentaryButton24)
        Me.Panel111.Location = New System.Drawing.Point(2, 281)
        Me.Panel111.Name = "Panel111"
        Me.Panel111.Size = New System.Drawing.Size(381, 89)
        Me.Panel111.TabIndex = 167
        '
        'TextBox111
        '
        Me.TextBox111.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.TextBox111.Location = New System.Drawing.Point(159, 36)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(206, 26)
        Me.TextBox111.TabIndex = 82
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel23.Controls.Add(Me.Button8)
        Me.Panel23.Controls.Add(Me.TextBox17)
        Me.Panel23.Controls.Add(Me.ComboBox8)
        Me.Panel23.Controls.Add(Me.Label18)
        Me.Panel23.Controls.Add(Me.Label19)
        Me.Panel23.Location = New System.Drawing.Point(404, 87)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(380, 244)
        Me.Panel23.TabIndex = 6
        '
        'Button8
        '
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button8.Location = New System.Drawing.Point(154, 168)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(106, 38)
        Me.Button8.TabIndex = 4
        Me.Button8.Text = "Login"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(155, 103)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox17.Size = New System.Drawing.Size(121, 20)
        Me.TextBox17.TabIndex = 3
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"Level 1", "Level 2", "Level 3"})
        Me.ComboBox8.Location = New System.Drawing.Point(155, 55)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox8.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(44, 106)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 13)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Password"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(44, 59)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(55, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Username"
        '
        'MomentaryButton23
        '
        Me.MomentaryButton23.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Green
        Me.MomentaryButton23.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton23.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton23.Location = New System.Drawing.Point(38, 3)
        Me.MomentaryButton23.MaximumHoldTime = 200
        Me.MomentaryButton23.MinimumHoldTime = 100
        Me.MomentaryButton23.Name = "MomentaryButton23"
        Me.MomentaryButton23.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetTrue
        Me.MomentaryButton23.PLCAddressClick = "Coils.StationLight_14"
        Me.MomentaryButton23.PLCAddressVisible = ""
        Me.MomentaryButton23.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton23.TabIndex = 113
        Me.MomentaryButton23.Text = "ON"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("MS Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label41.Location = New System.Drawing.Point(3, 39)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(29, 20)
        Me.Label41.TabIndex = 112
        Me.Label41.Text = "12:"
        '
        'MomentaryButton24
        '
        Me.MomentaryButton24.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Red
        Me.MomentaryButton24.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton24.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton24.Location = New System.Drawing.Point(97, 3)
        Me.MomentaryButton24.MaximumHoldTime = 200
        Me.MomentaryButton24.MinimumHoldTime = 100
        Me.MomentaryButton24.Name = "MomentaryButton24"
        Me.MomentaryButton24.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetFalse
        Me.MomentaryButton24.PLCAddressClick = "Coils.StationLight_14"
        Me.MomentaryButton24.PLCAddressVisible = ""
        Me.MomentaryButton24.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton24.TabIndex = 101
        Me.MomentaryButton24.Text = "OFF"
        '
        'Panel110
        '
        Me.Panel110.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel110.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel110.Controls.Add(Me.TextBox110)
        Me.Panel110.Controls.Add(Me.Panel21)
        Me.Panel110.Controls.Add(Me.MomentaryButton21)
        Me.Panel110.Controls.Add(Me.Label40)
        Me.Panel110.Controls.Add(Me.MomentaryButton22)
        Me.Panel110.Location = New System.Drawing.Point(2, 191)
        Me.Panel110.Name = "Panel110"
        Me.Panel110.Size = New System.Drawing.Size(381, 89)
        Me.Panel110.TabIndex = 167
        '
        'TextBox110
        '
        Me.TextBox110.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.TextBox110.Location = New System.Drawing.Point(158, 36)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(206, 26)
        Me.TextBox110.TabIndex = 82
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel21.Controls.Add(Me.Button7)
        Me.Panel21.Controls.Add(Me.TextBox15)
        Me.Panel21.Controls.Add(Me.ComboBox7)
        Me.Panel21.Controls.Add(Me.Label16)
        Me.Panel21.Controls.Add(Me.Label17)
        Me.Panel21.Location = New System.Drawing.Point(404, 87)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(380, 244)
        Me.Panel21.TabIndex = 6
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button7.Location = New System.Drawing.Point(154, 168)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(106, 38)
        Me.Button7.TabIndex = 4
        Me.Button7.Text = "Login"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(155, 103)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox15.Size = New System.Drawing.Size(121, 20)
        Me.TextBox15.TabIndex = 3
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Level 1", "Level 2", "Level 3"})
        Me.ComboBox7.Location = New System.Drawing.Point(155, 55)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox7.TabIndex = 2
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(44, 106)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 13)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Password"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(44, 59)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(55, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Username"
        '
        'MomentaryButton21
        '
        Me.MomentaryButton21.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Green
        Me.MomentaryButton21.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton21.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton21.Location = New System.Drawing.Point(38, 4)
        Me.MomentaryButton21.MaximumHoldTime = 200
        Me.MomentaryButton21.MinimumHoldTime = 100
        Me.MomentaryButton21.Name = "MomentaryButton21"
        Me.MomentaryButton21.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetTrue
        Me.MomentaryButton21.PLCAddressClick = "Coils.StationLight_12"
        Me.MomentaryButton21.PLCAddressVisible = ""
        Me.MomentaryButton21.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton21.TabIndex = 99
        Me.MomentaryButton21.Text = "ON"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("MS Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label40.Location = New System.Drawing.Point(-1, 39)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(29, 20)
        Me.Label40.TabIndex = 111
        Me.Label40.Text = "11:"
        '
        'MomentaryButton22
        '
        Me.MomentaryButton22.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Red
        Me.MomentaryButton22.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton22.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton22.Location = New System.Drawing.Point(97, 4)
        Me.MomentaryButton22.MaximumHoldTime = 200
        Me.MomentaryButton22.MinimumHoldTime = 100
        Me.MomentaryButton22.Name = "MomentaryButton22"
        Me.MomentaryButton22.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetFalse
        Me.MomentaryButton22.PLCAddressClick = "Coils.StationLight_12"
        Me.MomentaryButton22.PLCAddressVisible = ""
        Me.MomentaryButton22.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton22.TabIndex = 100
        Me.MomentaryButton22.Text = "OFF"
        '
        'Panel25
        '
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel25.Controls.Add(Me.Panel104)
        Me.Panel25.Controls.Add(Me.Panel105)
        Me.Panel25.Controls.Add(Me.Panel106)
        Me.Panel25.Controls.Add(Me.Panel107)
        Me.Panel25.Location = New System.Drawing.Point(406, 73)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(390, 390)
        Me.Panel25.TabIndex = 194
        '
        'Panel104
        '
        Me.Panel104.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel104.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel104.Controls.Add(Me.TextBox104)
        Me.Panel104.Controls.Add(Me.Panel4)
        Me.Panel104.Controls.Add(Me.MomentaryButton9)
        Me.Panel104.Controls.Add(Me.Label34)
        Me.Panel104.Controls.Add(Me.MomentaryButton10)
        Me.Panel104.Location = New System.Drawing.Point(3, 11)
        Me.Panel104.Name = "Panel104"
        Me.Panel104.Size = New System.Drawing.Size(381, 89)
        Me.Panel104.TabIndex = 166
        '
        'TextBox104
        '
        Me.TextBox104.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.TextBox104.Location = New System.Drawing.Point(158, 36)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(206, 26)
        Me.TextBox104.TabIndex = 82
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Controls.Add(Me.TextBox3)
        Me.Panel4.Controls.Add(Me.ComboBox1)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Location = New System.Drawing.Point(404, 87)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(380, 244)
        Me.Panel4.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.Location = New System.Drawing.Point(154, 168)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(106, 38)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Login"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Level 1", "Level 2", "Level 3"})
        Me.ComboBox1.Location = New System.Drawing.Point(155, 55)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(44, 106)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Password"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(44, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Username"
        '
        'MomentaryButton9
        '
        Me.MomentaryButton9.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Green
        Me.MomentaryButton9.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MomentaryButton9.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton9.Location = New System.Drawing.Point(40, 3)
        Me.MomentaryButton9.MaximumHoldTime = 200
        Me.MomentaryButton9.MinimumHoldTime = 100
        Me.MomentaryButton9.Name = "MomentaryButton9"
        Me.MomentaryButton9.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetTrue
        Me.MomentaryButton9.PLCAddressClick = "Coils.StationLight_16"
        Me.MomentaryButton9.PLCAddressVisible = ""
        Me.MomentaryButton9.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton9.TabIndex = 87
        Me.MomentaryButton9.Text = "ON"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("MS Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label34.Location = New System.Drawing.Point(3, 39)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(19, 20)
        Me.Label34.TabIndex = 105
        Me.Label34.Text = "4:"
        '
        'MomentaryButton10
        '
        Me.MomentaryButton10.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Red
        Me.MomentaryButton10.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton10.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton10.Location = New System.Drawing.Point(99, 3)
        Me.MomentaryButton10.MaximumHoldTime = 200
        Me.MomentaryButton10.MinimumHoldTime = 100
        Me.MomentaryButton10.Name = "MomentaryButton10"
        Me.MomentaryButton10.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetFalse
        Me.MomentaryButton10.PLCAddressClick = "Coils.StationLight_16"
        Me.MomentaryButton10.PLCAddressVisible = ""
        Me.MomentaryButton10.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton10.TabIndex = 88
        Me.MomentaryButton10.Text = "OFF"
        '
        'Panel105
        '
        Me.Panel105.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel105.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel105.Controls.Add(Me.TextBox105)
        Me.Panel105.Controls.Add(Me.Panel6)
        Me.Panel105.Controls.Add(Me.MomentaryButton11)
        Me.Panel105.Controls.Add(Me.Label35)
        Me.Panel105.Controls.Add(Me.MomentaryButton12)
        Me.Panel105.Location = New System.Drawing.Point(3, 101)
        Me.Panel105.Name = "Panel105"
        Me.Panel105.Size = New System.Drawing.Size(381, 89)
        Me.Panel105.TabIndex = 167
        '
        'TextBox105
        '
        Me.TextBox105.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.TextBox105.Location = New System.Drawing.Point(158, 36)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(206, 26)
        Me.TextBox105.TabIndex = 82
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel6.Controls.Add(Me.Button2)
        Me.Panel6.Controls.Add(Me.TextBox5)
        Me.Panel6.Controls.Add(Me.ComboBox2)
        Me.Panel6.Controls.Add(Me.Label3)
        Me.Panel6.Controls.Add(Me.Label4)
        Me.Panel6.Location = New System.Drawing.Point(404, 87)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(380, 244)
        Me.Panel6.TabIndex = 6
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button2.Location = New System.Drawing.Point(154, 168)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(106, 38)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Login"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(155, 103)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox5.Size = New System.Drawing.Size(121, 20)
        Me.TextBox5.TabIndex = 3
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Level 1", "Level 2", "Level 3"})
        Me.ComboBox2.Location = New System.Drawing.Point(155, 55)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox2.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(44, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Password"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(44, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Username"
        '
        'MomentaryButton11
        '
        Me.MomentaryButton11.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Green
        Me.MomentaryButton11.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton11.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton11.Location = New System.Drawing.Point(40, 4)
        Me.MomentaryButton11.MaximumHoldTime = 200
        Me.MomentaryButton11.MinimumHoldTime = 100
        Me.MomentaryButton11.Name = "MomentaryButton11"
        Me.MomentaryButton11.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetTrue
        Me.MomentaryButton11.PLCAddressClick = "Coils.StationLight_18"
        Me.MomentaryButton11.PLCAddressVisible = ""
        Me.MomentaryButton11.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton11.TabIndex = 89
        Me.MomentaryButton11.Text = "ON"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("MS Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label35.Location = New System.Drawing.Point(3, 39)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(19, 20)
        Me.Label35.TabIndex = 106
        Me.Label35.Text = "5:"
        '
        'MomentaryButton12
        '
        Me.MomentaryButton12.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Red
        Me.MomentaryButton12.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton12.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton12.Location = New System.Drawing.Point(99, 4)
        Me.MomentaryButton12.MaximumHoldTime = 200
        Me.MomentaryButton12.MinimumHoldTime = 100
        Me.MomentaryButton12.Name = "MomentaryButton12"
        Me.MomentaryButton12.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetFalse
        Me.MomentaryButton12.PLCAddressClick = "Coils.StationLight_18"
        Me.MomentaryButton12.PLCAddressVisible = ""
        Me.MomentaryButton12.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton12.TabIndex = 90
        Me.MomentaryButton12.Text = "OFF"
        '
        'Panel106
        '
        Me.Panel106.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel106.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel106.Controls.Add(Me.TextBox106)
        Me.Panel106.Controls.Add(Me.Panel8)
        Me.Panel106.Controls.Add(Me.MomentaryButton13)
        Me.Panel106.Controls.Add(Me.Label36)
        Me.Panel106.Controls.Add(Me.MomentaryButton14)
        Me.Panel106.Location = New System.Drawing.Point(3, 191)
        Me.Panel106.Name = "Panel106"
        Me.Panel106.Size = New System.Drawing.Size(381, 89)
        Me.Panel106.TabIndex = 168
        '
        'TextBox106
        '
        Me.TextBox106.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.TextBox106.Location = New System.Drawing.Point(158, 36)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(206, 26)
        Me.TextBox106.TabIndex = 82
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel8.Controls.Add(Me.Button3)
        Me.Panel8.Controls.Add(Me.TextBox7)
        Me.Panel8.Controls.Add(Me.ComboBox3)
        Me.Panel8.Controls.Add(Me.Label5)
        Me.Panel8.Controls.Add(Me.Label6)
        Me.Panel8.Location = New System.Drawing.Point(404, 87)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(380, 244)
        Me.Panel8.TabIndex = 6
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.Location = New System.Drawing.Point(154, 168)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(106, 38)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Login"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(155, 103)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox7.Size = New System.Drawing.Size(121, 20)
        Me.TextBox7.TabIndex = 3
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Level 1", "Level 2", "Level 3"})
        Me.ComboBox3.Location = New System.Drawing.Point(155, 55)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox3.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(44, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Password"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(44, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Username"
        '
        'MomentaryButton13
        '
        Me.MomentaryButton13.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Green
        Me.MomentaryButton13.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton13.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton13.Location = New System.Drawing.Point(40, 4)
        Me.MomentaryButton13.MaximumHoldTime = 200
        Me.MomentaryButton13.MinimumHoldTime = 100
        Me.MomentaryButton13.Name = "MomentaryButton13"
        Me.MomentaryButton13.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetTrue
        Me.MomentaryButton13.PLCAddressClick = "Coils.StationLight_20"
        Me.MomentaryButton13.PLCAddressVisible = ""
        Me.MomentaryButton13.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton13.TabIndex = 91
        Me.MomentaryButton13.Text = "ON"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("MS Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label36.Location = New System.Drawing.Point(3, 39)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(19, 20)
        Me.Label36.TabIndex = 107
        Me.Label36.Text = "6:"
        '
        'MomentaryButton14
        '
        Me.MomentaryButton14.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Red
        Me.MomentaryButton14.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton14.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton14.Location = New System.Drawing.Point(99, 4)
        Me.MomentaryButton14.MaximumHoldTime = 200
        Me.MomentaryButton14.MinimumHoldTime = 100
        Me.MomentaryButton14.Name = "MomentaryButton14"
        Me.MomentaryButton14.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetFalse
        Me.MomentaryButton14.PLCAddressClick = "Coils.StationLight_20"
        Me.MomentaryButton14.PLCAddressVisible = ""
        Me.MomentaryButton14.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton14.SuppressErrorDisplay = True
        Me.MomentaryButton14.TabIndex = 92
        Me.MomentaryButton14.Text = "OFF"
        '
        'Panel107
        '
        Me.Panel107.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel107.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel107.Controls.Add(Me.TextBox107)
        Me.Panel107.Controls.Add(Me.Panel10)
        Me.Panel107.Controls.Add(Me.MomentaryButton15)
        Me.Panel107.Controls.Add(Me.Label37)
        Me.Panel107.Controls.Add(Me.MomentaryButton16)
        Me.Panel107.Location = New System.Drawing.Point(3, 281)
        Me.Panel107.Name = "Panel107"
        Me.Panel107.Size = New System.Drawing.Size(381, 89)
        Me.Panel107.TabIndex = 167
        '
        'TextBox107
        '
        Me.TextBox107.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.TextBox107.Location = New System.Drawing.Point(158, 36)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(206, 26)
        Me.TextBox107.TabIndex = 82
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel10.Controls.Add(Me.Button4)
        Me.Panel10.Controls.Add(Me.TextBox9)
        Me.Panel10.Controls.Add(Me.ComboBox4)
        Me.Panel10.Controls.Add(Me.Label7)
        Me.Panel10.Controls.Add(Me.Label8)
        Me.Panel10.Location = New System.Drawing.Point(404, 87)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(380, 244)
        Me.Panel10.TabIndex = 6
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button4.Location = New System.Drawing.Point(154, 168)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(106, 38)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Login"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(155, 103)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox9.Size = New System.Drawing.Size(121, 20)
        Me.TextBox9.TabIndex = 3
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Level 1", "Level 2", "Level 3"})
        Me.ComboBox4.Location = New System.Drawing.Point(155, 55)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox4.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(44, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Password"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(44, 59)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Username"
        '
        'MomentaryButton15
        '
        Me.MomentaryButton15.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Green
        Me.MomentaryButton15.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton15.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton15.Location = New System.Drawing.Point(40, 3)
        Me.MomentaryButton15.MaximumHoldTime = 200
        Me.MomentaryButton15.MinimumHoldTime = 100
        Me.MomentaryButton15.Name = "MomentaryButton15"
        Me.MomentaryButton15.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetTrue
        Me.MomentaryButton15.PLCAddressClick = "Coils.StationLight_22"
        Me.MomentaryButton15.PLCAddressVisible = ""
        Me.MomentaryButton15.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton15.TabIndex = 93
        Me.MomentaryButton15.Text = "ON"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("MS Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label37.Location = New System.Drawing.Point(3, 36)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(19, 20)
        Me.Label37.TabIndex = 108
        Me.Label37.Text = "7:"
        '
        'MomentaryButton16
        '
        Me.MomentaryButton16.ButtonColor = MfgControl.AdvancedHMI.Controls.MomemtaryButton.ButtonColors.Red
        Me.MomentaryButton16.ComComponent = Me.GetModbusRtuCom()
        Me.MomentaryButton16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MomentaryButton16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentaryButton16.LegendPlate = MfgControl.AdvancedHMI.Controls.MomemtaryButton.LegendPlates.Large
        Me.MomentaryButton16.Location = New System.Drawing.Point(99, 3)
        Me.MomentaryButton16.MaximumHoldTime = 200
        Me.MomentaryButton16.MinimumHoldTime = 100
        Me.MomentaryButton16.Name = "MomentaryButton16"
        Me.MomentaryButton16.OutputType = MfgControl.AdvancedHMI.Controls.MomemtaryButton.OutputTypes.SetFalse
        Me.MomentaryButton16.PLCAddressClick = "Coils.StationLight_22"
        Me.MomentaryButton16.PLCAddressVisible = ""
        Me.MomentaryButton16.Size = New System.Drawing.Size(53, 78)
        Me.MomentaryButton16.TabIndex = 94
        Me.MomentaryButton16.Text = "OFF"
        '
        'Panel53
        '
        Me.Panel53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel53.Controls.Add(Me.lblNumperOfDigitalOutputPage)
        Me.Panel53.Controls.Add(Me.Label12)
        Me.Panel53.Location = New System.Drawing.Point(3, 2)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(123, 39)
        Me.Panel53.TabIndex = 192
        '
        'lblNumperOfDigitalOutputPage
        '
        Me.lblNumperOfDigitalOutputPage.AutoSize = True
        Me.lblNumperOfDigitalOutputPage.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblNumperOfDigitalOutputPage.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblNumperOfDigitalOutputPage.Location = New System.Drawing.Point(66, 6)
        Me.lblNumperOfDigitalOutputPage.Name = "lblNumperOfDigitalOutputPage"
        Me.lblNumperOfDigitalOutputPage.Size = New System.Drawing.Size(0, 22)
        Me.lblNumperOfDigitalOutputPage.TabIndex = 187
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label12.Location = New System.Drawing.Point(4, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 22)
        Me.Label12.TabIndex = 186
        Me.Label12.Text = "13-24"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.panlDigitalOutput)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1359, 701)
        Me.Panel1.TabIndex = 4
        '
        'panlDigitalOutput
        '
        Me.panlDigitalOutput.AutoScroll = True
        Me.panlDigitalOutput.BackColor = System.Drawing.Color.Transparent
        Me.panlDigitalOutput.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panlDigitalOutput.Controls.Add(Me.Panel5)
        Me.panlDigitalOutput.Controls.Add(Me.Panel3)
        Me.panlDigitalOutput.Controls.Add(Me.Panel2)
        Me.panlDigitalOutput.Controls.Add(Me.panlButton)
        Me.panlDigitalOutput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panlDigitalOutput.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.panlDigitalOutput.Location = New System.Drawing.Point(0, 0)
        Me.panlDigitalOutput.Name = "panlDigitalOutput"
        Me.panlDigitalOutput.Size = New System.Drawing.Size(1355, 697)
        Me.panlDigitalOutput.TabIndex = 5
        '
        'panlButton
        '
        Me.panlButton.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panlButton.Controls.Add(Me.Button40)
        Me.panlButton.Controls.Add(Me.Button52)
        Me.panlButton.Controls.Add(Me.Button43)
        Me.panlButton.Controls.Add(Me.Button48)
        Me.panlButton.Controls.Add(Me.Button45)
        Me.panlButton.Controls.Add(Me.Button51)
        Me.panlButton.Controls.Add(Me.Button46)
        Me.panlButton.Controls.Add(Me.Button41)
        Me.panlButton.Controls.Add(Me.Button44)
        Me.panlButton.Controls.Add(Me.Button54)
        Me.panlButton.Controls.Add(Me.Button47)
        Me.panlButton.Controls.Add(Me.Button53)
        Me.panlButton.Controls.Add(Me.Button49)
        Me.panlButton.Controls.Add(Me.Button50)
        Me.panlButton.Controls.Add(Me.Button42)
        Me.panlButton.Location = New System.Drawing.Point(120, 580)
        Me.panlButton.Name = "panlButton"
        Me.panlButton.Size = New System.Drawing.Size(1227, 88)
        Me.panlButton.TabIndex = 183
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.Silver
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button40.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button40.Location = New System.Drawing.Point(77, 27)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(72, 34)
        Me.Button40.TabIndex = 168
        Me.Button40.Text = "1-12"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.Silver
        Me.Button52.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button52.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button52.Location = New System.Drawing.Point(941, 27)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(72, 34)
        Me.Button52.TabIndex = 182
        Me.Button52.Text = "145-156"
        Me.Button52.UseVisualStyleBackColor = False
        Me.Button52.Visible = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.Silver
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button43.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button43.Location = New System.Drawing.Point(293, 27)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(72, 34)
        Me.Button43.TabIndex = 171
        Me.Button43.Text = "37-48"
        Me.Button43.UseVisualStyleBackColor = False
        Me.Button43.Visible = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.Silver
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button48.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button48.Location = New System.Drawing.Point(653, 27)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(72, 34)
        Me.Button48.TabIndex = 178
        Me.Button48.Text = "97-108"
        Me.Button48.UseVisualStyleBackColor = False
        Me.Button48.Visible = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.Silver
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button45.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button45.Location = New System.Drawing.Point(437, 27)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(72, 34)
        Me.Button45.TabIndex = 173
        Me.Button45.Text = "61-72"
        Me.Button45.UseVisualStyleBackColor = False
        Me.Button45.Visible = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.Silver
        Me.Button51.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button51.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button51.Location = New System.Drawing.Point(869, 27)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(72, 34)
        Me.Button51.TabIndex = 181
        Me.Button51.Text = "133-144"
        Me.Button51.UseVisualStyleBackColor = False
        Me.Button51.Visible = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.Silver
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button46.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button46.Location = New System.Drawing.Point(509, 27)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(72, 34)
        Me.Button46.TabIndex = 174
        Me.Button46.Text = "73-84"
        Me.Button46.UseVisualStyleBackColor = False
        Me.Button46.Visible = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.Silver
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button41.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button41.Location = New System.Drawing.Point(149, 27)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(72, 34)
        Me.Button41.TabIndex = 169
        Me.Button41.Text = "13-24"
        Me.Button41.UseVisualStyleBackColor = False
        Me.Button41.Visible = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.Silver
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button44.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button44.Location = New System.Drawing.Point(365, 27)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(72, 34)
        Me.Button44.TabIndex = 172
        Me.Button44.Text = "49-60"
        Me.Button44.UseVisualStyleBackColor = False
        Me.Button44.Visible = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.Silver
        Me.Button54.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button54.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button54.Location = New System.Drawing.Point(1085, 27)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(72, 34)
        Me.Button54.TabIndex = 177
        Me.Button54.Text = "169-180"
        Me.Button54.UseVisualStyleBackColor = False
        Me.Button54.Visible = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.Silver
        Me.Button47.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button47.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button47.Location = New System.Drawing.Point(581, 27)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(72, 34)
        Me.Button47.TabIndex = 175
        Me.Button47.Text = "85-96"
        Me.Button47.UseVisualStyleBackColor = False
        Me.Button47.Visible = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.Silver
        Me.Button53.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button53.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button53.Location = New System.Drawing.Point(1013, 27)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(72, 34)
        Me.Button53.TabIndex = 176
        Me.Button53.Text = "157-168"
        Me.Button53.UseVisualStyleBackColor = False
        Me.Button53.Visible = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.Silver
        Me.Button49.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button49.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button49.Location = New System.Drawing.Point(725, 27)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(72, 34)
        Me.Button49.TabIndex = 179
        Me.Button49.Text = "109-120"
        Me.Button49.UseVisualStyleBackColor = False
        Me.Button49.Visible = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.Silver
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button50.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button50.Location = New System.Drawing.Point(797, 27)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(72, 34)
        Me.Button50.TabIndex = 180
        Me.Button50.Text = "121-132"
        Me.Button50.UseVisualStyleBackColor = False
        Me.Button50.Visible = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.Silver
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button42.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button42.Location = New System.Drawing.Point(221, 27)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(72, 34)
        Me.Button42.TabIndex = 170
        Me.Button42.Text = "25-36"
        Me.Button42.UseVisualStyleBackColor = False
        Me.Button42.Visible = False
        '
        'Timer1
        '
        Me.GetConnectionTimer().Interval = 1000
        '
        'ModbusTCPCom1
        '
        Me.GetModbusTcpCom().DisableSubscriptions = False
        Me.GetModbusTcpCom().IniFileName = ""
        Me.GetModbusTcpCom().IniFileSection = Nothing
        Me.GetModbusTcpCom().IPAddress = ""
        Me.GetModbusTcpCom().MaxReadGroupSize = 20
        Me.GetModbusTcpCom().PollRateOverride = 1000
        Me.GetModbusTcpCom().SwapBytes = True
        Me.GetModbusTcpCom().SwapWords = False
        Me.GetModbusTcpCom().TcpipPort = CType(502, UShort)
        Me.GetModbusTcpCom().TimeOut = 200
        Me.GetModbusTcpCom().UnitId = CType(247, Byte)
        '
        'frmDigitalOutputLight
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(1359, 701)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1375, 740)
        Me.MinimumSize = New System.Drawing.Size(1375, 740)
        Me.Name = "frmDigitalOutputLight"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel108.ResumeLayout(False)
        Me.Panel108.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        CType(Me.GetModbusRtuCom(), System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.imgConnect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.panlLoginDigitalOutput.ResumeLayout(False)
        Me.panlLoginDigitalOutput.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel100.ResumeLayout(False)
        Me.Panel100.PerformLayout()
        Me.Panel101.ResumeLayout(False)
        Me.Panel101.PerformLayout()
        Me.Panel102.ResumeLayout(False)
        Me.Panel102.PerformLayout()
        Me.Panel103.ResumeLayout(False)
        Me.Panel103.PerformLayout()
        Me.Panel109.ResumeLayout(False)
        Me.Panel109.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel111.ResumeLayout(False)
        Me.Panel111.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel110.ResumeLayout(False)
        Me.Panel110.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel104.ResumeLayout(False)
        Me.Panel104.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel105.ResumeLayout(False)
        Me.Panel105.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel106.ResumeLayout(False)
        Me.Panel106.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel107.ResumeLayout(False)
        Me.Panel107.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel53.ResumeLayout(False)
        Me.Panel53.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.panlDigitalOutput.ResumeLayout(False)
        Me.panlButton.ResumeLayout(False)
        CType(Me.GetModbusTcpCom(), System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
