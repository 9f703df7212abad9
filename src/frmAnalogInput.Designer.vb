Partial Class frmAnalogInput
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAnalogInput))
        Me.Button426 = New System.Windows.Forms.Button()
        Me.Button420 = New System.Windows.Forms.Button()
        Me.Button419 = New System.Windows.Forms.Button()
        Me.Button425 = New System.Windows.Forms.Button()
        Me.Button418 = New System.Windows.Forms.Button()
        Me.Button417 = New System.Windows.Forms.Button()
        Me.Button424 = New System.Windows.Forms.Button()
        Me.Button416 = New System.Windows.Forms.Button()
        Me.Button401 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.cmbTime = New System.Windows.Forms.ComboBox()
        Me.FormChangeButton1 = New MfgControl.AdvancedHMI.FormChangeButton()
        Me.panlButton = New System.Windows.Forms.Panel()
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
        Me.Button406 = New System.Windows.Forms.Button()
        Me.Button405 = New System.Windows.Forms.Button()
        Me.Button403 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.imgConnect = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel426 = New System.Windows.Forms.Panel()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.DigitalPanelMeter27 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.SetModbusRtuDriver(New AdvancedHMIDrivers.ModbusRTUCom(Me._components))
        Me.Panel425 = New System.Windows.Forms.Panel()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.DigitalPanelMeter26 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel424 = New System.Windows.Forms.Panel()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.DigitalPanelMeter25 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel423 = New System.Windows.Forms.Panel()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.DigitalPanelMeter24 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel422 = New System.Windows.Forms.Panel()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.DigitalPanelMeter23 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel421 = New System.Windows.Forms.Panel()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.DigitalPanelMeter22 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel420 = New System.Windows.Forms.Panel()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.DigitalPanelMeter21 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel419 = New System.Windows.Forms.Panel()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.DigitalPanelMeter20 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel418 = New System.Windows.Forms.Panel()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.DigitalPanelMeter19 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel417 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.DigitalPanelMeter18 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel416 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.DigitalPanelMeter17 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel415 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.DigitalPanelMeter16 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel414 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.DigitalPanelMeter15 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel413 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.DigitalPanelMeter14 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel412 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.DigitalPanelMeter13 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel411 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.DigitalPanelMeter12 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel410 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.DigitalPanelMeter11 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel409 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.DigitalPanelMeter10 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.lblNumberOfPageForAnalogInput = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel408 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.DigitalPanelMeter9 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel407 = New System.Windows.Forms.Panel()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DigitalPanelMeter8 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel406 = New System.Windows.Forms.Panel()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DigitalPanelMeter7 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel405 = New System.Windows.Forms.Panel()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DigitalPanelMeter6 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel404 = New System.Windows.Forms.Panel()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DigitalPanelMeter5 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel402 = New System.Windows.Forms.Panel()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.DigitalPanelMeter3 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel403 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.DigitalPanelMeter4 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Panel401 = New System.Windows.Forms.Panel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.DigitalPanelMeter2 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel400 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DigitalPanelMeter1 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.SetModbusTcp(New AdvancedHMIDrivers.ModbusTCPCom(Me._components))
        Me.SetConnectionTimer(New System.Windows.Forms.Timer(Me._components))
        Me.SetTimerForScan(New System.Windows.Forms.Timer(Me._components))
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.panlButton.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.imgConnect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel426.SuspendLayout()
        CType(Me.GetModbusRtuDriver(), System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel425.SuspendLayout()
        Me.Panel424.SuspendLayout()
        Me.Panel423.SuspendLayout()
        Me.Panel422.SuspendLayout()
        Me.Panel421.SuspendLayout()
        Me.Panel420.SuspendLayout()
        Me.Panel419.SuspendLayout()
        Me.Panel418.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel417.SuspendLayout()
        Me.Panel416.SuspendLayout()
        Me.Panel415.SuspendLayout()
        Me.Panel414.SuspendLayout()
        Me.Panel413.SuspendLayout()
        Me.Panel412.SuspendLayout()
        Me.Panel411.SuspendLayout()
        Me.Panel410.SuspendLayout()
        Me.Panel409.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel408.SuspendLayout()
        Me.Panel407.SuspendLayout()
        Me.Panel406.SuspendLayout()
        Me.Panel405.SuspendLayout()
        Me.Panel404.SuspendLayout()
        Me.Panel402.SuspendLayout()
        Me.Panel403.SuspendLayout()
        Me.Panel401.SuspendLayout()
        Me.Panel400.SuspendLayout()
        CType(Me.GetModbusTcp(), System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button426
        '
        Me.Button426.BackColor = System.Drawing.Color.Silver
        Me.Button426.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button426.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button426.Location = New System.Drawing.Point(746, 37)
        Me.Button426.Name = "Button426"
        Me.Button426.Size = New System.Drawing.Size(71, 34)
        Me.Button426.TabIndex = 173
        Me.Button426.Text = "3"
        Me.Button426.UseVisualStyleBackColor = False
        Me.Button426.Visible = False
        '
        'Button420
        '
        Me.Button420.BackColor = System.Drawing.Color.Silver
        Me.Button420.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button420.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button420.Location = New System.Drawing.Point(320, 37)
        Me.Button420.Name = "Button420"
        Me.Button420.Size = New System.Drawing.Size(71, 34)
        Me.Button420.TabIndex = 162
        Me.Button420.Text = "%"
        Me.Button420.UseVisualStyleBackColor = False
        Me.Button420.Visible = False
        '
        'Button419
        '
        Me.Button419.BackColor = System.Drawing.Color.Silver
        Me.Button419.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button419.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button419.Location = New System.Drawing.Point(249, 37)
        Me.Button419.Name = "Button419"
        Me.Button419.Size = New System.Drawing.Size(71, 34)
        Me.Button419.TabIndex = 161
        Me.Button419.Text = "."
        Me.Button419.UseVisualStyleBackColor = False
        Me.Button419.Visible = False
        '
        'Button425
        '
        Me.Button425.BackColor = System.Drawing.Color.Silver
        Me.Button425.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button425.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button425.Location = New System.Drawing.Point(675, 37)
        Me.Button425.Name = "Button425"
        Me.Button425.Size = New System.Drawing.Size(71, 34)
        Me.Button425.TabIndex = 172
        Me.Button425.Text = "2"
        Me.Button425.UseVisualStyleBackColor = False
        Me.Button425.Visible = False
        '
        'Button418
        '
        Me.Button418.BackColor = System.Drawing.Color.Silver
        Me.Button418.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button418.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button418.Location = New System.Drawing.Point(178, 37)
        Me.Button418.Name = "Button418"
        Me.Button418.Size = New System.Drawing.Size(71, 34)
        Me.Button418.TabIndex = 160
        Me.Button418.Text = "9"
        Me.Button418.UseVisualStyleBackColor = False
        Me.Button418.Visible = False
        '
        'Button417
        '
        Me.Button417.BackColor = System.Drawing.Color.Silver
        Me.Button417.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button417.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button417.Location = New System.Drawing.Point(107, 37)
        Me.Button417.Name = "Button417"
        Me.Button417.Size = New System.Drawing.Size(71, 34)
        Me.Button417.TabIndex = 159
        Me.Button417.Text = "6 "
        Me.Button417.UseVisualStyleBackColor = False
        Me.Button417.Visible = False
        '
        'Button424
        '
        Me.Button424.BackColor = System.Drawing.Color.Silver
        Me.Button424.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button424.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button424.Location = New System.Drawing.Point(604, 37)
        Me.Button424.Name = "Button424"
        Me.Button424.Size = New System.Drawing.Size(71, 34)
        Me.Button424.TabIndex = 171
        Me.Button424.Text = "Del"
        Me.Button424.UseVisualStyleBackColor = False
        Me.Button424.Visible = False
        '
        'Button416
        '
        Me.Button416.BackColor = System.Drawing.Color.Silver
        Me.Button416.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button416.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button416.Location = New System.Drawing.Point(36, 37)
        Me.Button416.Name = "Button416"
        Me.Button416.Size = New System.Drawing.Size(71, 34)
        Me.Button416.TabIndex = 158
        Me.Button416.Text = "3"
        Me.Button416.UseVisualStyleBackColor = False
        Me.Button416.Visible = False
        '
        'Button401
        '
        Me.Button401.BackColor = System.Drawing.Color.Silver
        Me.Button401.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button401.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button401.Location = New System.Drawing.Point(107, 3)
        Me.Button401.Name = "Button401"
        Me.Button401.Size = New System.Drawing.Size(71, 34)
        Me.Button401.TabIndex = 148
        Me.Button401.Text = "1"
        Me.Button401.UseVisualStyleBackColor = False
        Me.Button401.Visible = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.panlButton)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1359, 701)
        Me.Panel1.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Label29)
        Me.Panel4.Controls.Add(Me.cmbTime)
        Me.Panel4.Controls.Add(Me.FormChangeButton1)
        Me.Panel4.Location = New System.Drawing.Point(3, 46)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(213, 68)
        Me.Panel4.TabIndex = 197
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label29.Location = New System.Drawing.Point(110, 7)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(57, 22)
        Me.Label29.TabIndex = 211
        Me.Label29.Text = "Time"
        '
        'cmbTime
        '
        Me.cmbTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTime.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTime.FormattingEnabled = True
        Me.cmbTime.Items.AddRange(New Object() {"2 S", "3 S", "4 S", "5 S"})
        Me.cmbTime.Location = New System.Drawing.Point(96, 30)
        Me.cmbTime.Name = "cmbTime"
        Me.cmbTime.Size = New System.Drawing.Size(110, 29)
        Me.cmbTime.TabIndex = 210
        '
        'FormChangeButton1
        '
        Me.FormChangeButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FormChangeButton1.ComComponent = Nothing
        Me.FormChangeButton1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.FormChangeButton1.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormChangeButton1.ForeColor = System.Drawing.Color.Black
        Me.FormChangeButton1.FormToOpen = GetType(MainForm)
        Me.FormChangeButton1.KeypadWidth = 300
        Me.FormChangeButton1.Location = New System.Drawing.Point(5, 5)
        Me.FormChangeButton1.Name = "FormChangeButton1"
        Me.FormChangeButton1.Passcode = Nothing
        Me.FormChangeButton1.PasswordChar = False
        Me.FormChangeButton1.PLCAddressVisible = ""
        Me.FormChangeButton1.Size = New System.Drawing.Size(85, 54)
        Me.FormChangeButton1.TabIndex = 206
        Me.FormChangeButton1.Text = "MAIN"
        Me.FormChangeButton1.UseVisualStyleBackColor = False
        '
        'panlButton
        '
        Me.panlButton.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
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
        Me.panlButton.Location = New System.Drawing.Point(136, 560)
        Me.panlButton.Name = "panlButton"
        Me.panlButton.Size = New System.Drawing.Size(1209, 114)
        Me.panlButton.TabIndex = 192
        '
        'Button445
        '
        Me.Button445.BackColor = System.Drawing.Color.Silver
        Me.Button445.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button445.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button445.Location = New System.Drawing.Point(959, 71)
        Me.Button445.Name = "Button445"
        Me.Button445.Size = New System.Drawing.Size(71, 34)
        Me.Button445.TabIndex = 192
        Me.Button445.Text = "r"
        Me.Button445.UseVisualStyleBackColor = False
        Me.Button445.Visible = False
        '
        'Button447
        '
        Me.Button447.BackColor = System.Drawing.Color.Silver
        Me.Button447.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button447.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button447.Location = New System.Drawing.Point(1101, 71)
        Me.Button447.Name = "Button447"
        Me.Button447.Size = New System.Drawing.Size(71, 34)
        Me.Button447.TabIndex = 194
        Me.Button447.Text = "Ent"
        Me.Button447.UseVisualStyleBackColor = False
        Me.Button447.Visible = False
        '
        'Button446
        '
        Me.Button446.BackColor = System.Drawing.Color.Silver
        Me.Button446.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button446.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button446.Location = New System.Drawing.Point(1030, 71)
        Me.Button446.Name = "Button446"
        Me.Button446.Size = New System.Drawing.Size(71, 34)
        Me.Button446.TabIndex = 193
        Me.Button446.Text = "i"
        Me.Button446.UseVisualStyleBackColor = False
        Me.Button446.Visible = False
        '
        'Button444
        '
        Me.Button444.BackColor = System.Drawing.Color.Silver
        Me.Button444.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button444.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button444.Location = New System.Drawing.Point(888, 71)
        Me.Button444.Name = "Button444"
        Me.Button444.Size = New System.Drawing.Size(71, 34)
        Me.Button444.TabIndex = 191
        Me.Button444.Text = "b"
        Me.Button444.UseVisualStyleBackColor = False
        Me.Button444.Visible = False
        '
        'Button443
        '
        Me.Button443.BackColor = System.Drawing.Color.Silver
        Me.Button443.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button443.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button443.Location = New System.Drawing.Point(817, 71)
        Me.Button443.Name = "Button443"
        Me.Button443.Size = New System.Drawing.Size(71, 34)
        Me.Button443.TabIndex = 190
        Me.Button443.Text = "n"
        Me.Button443.UseVisualStyleBackColor = False
        Me.Button443.Visible = False
        '
        'Button442
        '
        Me.Button442.BackColor = System.Drawing.Color.Silver
        Me.Button442.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button442.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button442.Location = New System.Drawing.Point(746, 71)
        Me.Button442.Name = "Button442"
        Me.Button442.Size = New System.Drawing.Size(71, 34)
        Me.Button442.TabIndex = 189
        Me.Button442.Text = "v"
        Me.Button442.UseVisualStyleBackColor = False
        Me.Button442.Visible = False
        '
        'Button430
        '
        Me.Button430.BackColor = System.Drawing.Color.Silver
        Me.Button430.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button430.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button430.Location = New System.Drawing.Point(1030, 37)
        Me.Button430.Name = "Button430"
        Me.Button430.Size = New System.Drawing.Size(71, 34)
        Me.Button430.TabIndex = 177
        Me.Button430.Text = "g"
        Me.Button430.UseVisualStyleBackColor = False
        Me.Button430.Visible = False
        '
        'Button441
        '
        Me.Button441.BackColor = System.Drawing.Color.Silver
        Me.Button441.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button441.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button441.Location = New System.Drawing.Point(675, 71)
        Me.Button441.Name = "Button441"
        Me.Button441.Size = New System.Drawing.Size(71, 34)
        Me.Button441.TabIndex = 188
        Me.Button441.Text = "c"
        Me.Button441.UseVisualStyleBackColor = False
        Me.Button441.Visible = False
        '
        'Button435
        '
        Me.Button435.BackColor = System.Drawing.Color.Silver
        Me.Button435.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button435.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button435.Location = New System.Drawing.Point(249, 71)
        Me.Button435.Name = "Button435"
        Me.Button435.Size = New System.Drawing.Size(71, 34)
        Me.Button435.TabIndex = 182
        Me.Button435.Text = "="
        Me.Button435.UseVisualStyleBackColor = False
        Me.Button435.Visible = False
        '
        'Button434
        '
        Me.Button434.BackColor = System.Drawing.Color.Silver
        Me.Button434.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button434.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button434.Location = New System.Drawing.Point(178, 71)
        Me.Button434.Name = "Button434"
        Me.Button434.Size = New System.Drawing.Size(71, 34)
        Me.Button434.TabIndex = 181
        Me.Button434.Text = "z"
        Me.Button434.UseVisualStyleBackColor = False
        Me.Button434.Visible = False
        '
        'Button440
        '
        Me.Button440.BackColor = System.Drawing.Color.Silver
        Me.Button440.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button440.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button440.Location = New System.Drawing.Point(604, 71)
        Me.Button440.Name = "Button440"
        Me.Button440.Size = New System.Drawing.Size(71, 34)
        Me.Button440.TabIndex = 187
        Me.Button440.Text = "x"
        Me.Button440.UseVisualStyleBackColor = False
        Me.Button440.Visible = False
        '
        'Button433
        '
        Me.Button433.BackColor = System.Drawing.Color.Silver
        Me.Button433.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button433.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button433.Location = New System.Drawing.Point(107, 71)
        Me.Button433.Name = "Button433"
        Me.Button433.Size = New System.Drawing.Size(71, 34)
        Me.Button433.TabIndex = 180
        Me.Button433.Text = "s"
        Me.Button433.UseVisualStyleBackColor = False
        Me.Button433.Visible = False
        '
        'Button432
        '
        Me.Button432.BackColor = System.Drawing.Color.Silver
        Me.Button432.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button432.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button432.Location = New System.Drawing.Point(36, 71)
        Me.Button432.Name = "Button432"
        Me.Button432.Size = New System.Drawing.Size(71, 34)
        Me.Button432.TabIndex = 179
        Me.Button432.Text = "a"
        Me.Button432.UseVisualStyleBackColor = False
        Me.Button432.Visible = False
        '
        'Button439
        '
        Me.Button439.BackColor = System.Drawing.Color.Silver
        Me.Button439.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button439.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button439.Location = New System.Drawing.Point(533, 71)
        Me.Button439.Name = "Button439"
        Me.Button439.Size = New System.Drawing.Size(71, 34)
        Me.Button439.TabIndex = 186
        Me.Button439.Text = "w"
        Me.Button439.UseVisualStyleBackColor = False
        Me.Button439.Visible = False
        '
        'Button431
        '
        Me.Button431.BackColor = System.Drawing.Color.Silver
        Me.Button431.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button431.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button431.Location = New System.Drawing.Point(1101, 37)
        Me.Button431.Name = "Button431"
        Me.Button431.Size = New System.Drawing.Size(71, 34)
        Me.Button431.TabIndex = 178
        Me.Button431.Text = "h"
        Me.Button431.UseVisualStyleBackColor = False
        Me.Button431.Visible = False
        '
        'Button438
        '
        Me.Button438.BackColor = System.Drawing.Color.Silver
        Me.Button438.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button438.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button438.Location = New System.Drawing.Point(462, 71)
        Me.Button438.Name = "Button438"
        Me.Button438.Size = New System.Drawing.Size(71, 34)
        Me.Button438.TabIndex = 185
        Me.Button438.Text = "}"
        Me.Button438.UseVisualStyleBackColor = False
        Me.Button438.Visible = False
        '
        'Button437
        '
        Me.Button437.BackColor = System.Drawing.Color.Silver
        Me.Button437.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button437.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button437.Location = New System.Drawing.Point(391, 71)
        Me.Button437.Name = "Button437"
        Me.Button437.Size = New System.Drawing.Size(71, 34)
        Me.Button437.TabIndex = 184
        Me.Button437.Text = "]"
        Me.Button437.UseVisualStyleBackColor = False
        Me.Button437.Visible = False
        '
        'Button436
        '
        Me.Button436.BackColor = System.Drawing.Color.Silver
        Me.Button436.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button436.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button436.Location = New System.Drawing.Point(320, 71)
        Me.Button436.Name = "Button436"
        Me.Button436.Size = New System.Drawing.Size(71, 34)
        Me.Button436.TabIndex = 183
        Me.Button436.Text = "-"
        Me.Button436.UseVisualStyleBackColor = False
        Me.Button436.Visible = False
        '
        'Button429
        '
        Me.Button429.BackColor = System.Drawing.Color.Silver
        Me.Button429.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button429.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button429.Location = New System.Drawing.Point(959, 37)
        Me.Button429.Name = "Button429"
        Me.Button429.Size = New System.Drawing.Size(71, 34)
        Me.Button429.TabIndex = 176
        Me.Button429.Text = "f"
        Me.Button429.UseVisualStyleBackColor = False
        Me.Button429.Visible = False
        '
        'Button428
        '
        Me.Button428.BackColor = System.Drawing.Color.Silver
        Me.Button428.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button428.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button428.Location = New System.Drawing.Point(888, 37)
        Me.Button428.Name = "Button428"
        Me.Button428.Size = New System.Drawing.Size(71, 34)
        Me.Button428.TabIndex = 175
        Me.Button428.Text = "e"
        Me.Button428.UseVisualStyleBackColor = False
        Me.Button428.Visible = False
        '
        'Button412
        '
        Me.Button412.BackColor = System.Drawing.Color.Silver
        Me.Button412.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button412.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button412.Location = New System.Drawing.Point(888, 3)
        Me.Button412.Name = "Button412"
        Me.Button412.Size = New System.Drawing.Size(71, 34)
        Me.Button412.TabIndex = 167
        Me.Button412.Text = "Tab"
        Me.Button412.UseVisualStyleBackColor = False
        Me.Button412.Visible = False
        '
        'Button408
        '
        Me.Button408.BackColor = System.Drawing.Color.Silver
        Me.Button408.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button408.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button408.Location = New System.Drawing.Point(604, 3)
        Me.Button408.Name = "Button408"
        Me.Button408.Size = New System.Drawing.Size(71, 34)
        Me.Button408.TabIndex = 163
        Me.Button408.Text = "U"
        Me.Button408.UseVisualStyleBackColor = False
        Me.Button408.Visible = False
        '
        'Button427
        '
        Me.Button427.BackColor = System.Drawing.Color.Silver
        Me.Button427.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button427.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button427.Location = New System.Drawing.Point(817, 37)
        Me.Button427.Name = "Button427"
        Me.Button427.Size = New System.Drawing.Size(71, 34)
        Me.Button427.TabIndex = 174
        Me.Button427.Text = "d"
        Me.Button427.UseVisualStyleBackColor = False
        Me.Button427.Visible = False
        '
        'Button415
        '
        Me.Button415.BackColor = System.Drawing.Color.Silver
        Me.Button415.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button415.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button415.Location = New System.Drawing.Point(1101, 3)
        Me.Button415.Name = "Button415"
        Me.Button415.Size = New System.Drawing.Size(71, 34)
        Me.Button415.TabIndex = 157
        Me.Button415.Text = "7"
        Me.Button415.UseVisualStyleBackColor = False
        Me.Button415.Visible = False
        '
        'Button411
        '
        Me.Button411.BackColor = System.Drawing.Color.Silver
        Me.Button411.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button411.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button411.Location = New System.Drawing.Point(817, 3)
        Me.Button411.Name = "Button411"
        Me.Button411.Size = New System.Drawing.Size(71, 34)
        Me.Button411.TabIndex = 166
        Me.Button411.Text = "Q"
        Me.Button411.UseVisualStyleBackColor = False
        Me.Button411.Visible = False
        '
        'Button423
        '
        Me.Button423.BackColor = System.Drawing.Color.Silver
        Me.Button423.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button423.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button423.Location = New System.Drawing.Point(533, 37)
        Me.Button423.Name = "Button423"
        Me.Button423.Size = New System.Drawing.Size(71, 34)
        Me.Button423.TabIndex = 170
        Me.Button423.Text = "u"
        Me.Button423.UseVisualStyleBackColor = False
        Me.Button423.Visible = False
        '
        'Button414
        '
        Me.Button414.BackColor = System.Drawing.Color.Silver
        Me.Button414.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button414.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button414.Location = New System.Drawing.Point(1030, 3)
        Me.Button414.Name = "Button414"
        Me.Button414.Size = New System.Drawing.Size(71, 34)
        Me.Button414.TabIndex = 156
        Me.Button414.Text = "8"
        Me.Button414.UseVisualStyleBackColor = False
        Me.Button414.Visible = False
        '
        'Button413
        '
        Me.Button413.BackColor = System.Drawing.Color.Silver
        Me.Button413.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button413.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button413.Location = New System.Drawing.Point(959, 3)
        Me.Button413.Name = "Button413"
        Me.Button413.Size = New System.Drawing.Size(71, 34)
        Me.Button413.TabIndex = 155
        Me.Button413.Text = "9"
        Me.Button413.UseVisualStyleBackColor = False
        Me.Button413.Visible = False
        '
        'Button422
        '
        Me.Button422.BackColor = System.Drawing.Color.Silver
        Me.Button422.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button422.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button422.Location = New System.Drawing.Point(462, 37)
        Me.Button422.Name = "Button422"
        Me.Button422.Size = New System.Drawing.Size(71, 34)
        Me.Button422.TabIndex = 169
        Me.Button422.Text = "{"
        Me.Button422.UseVisualStyleBackColor = False
        Me.Button422.Visible = False
        '
        'Button410
        '
        Me.Button410.BackColor = System.Drawing.Color.Silver
        Me.Button410.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button410.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button410.Location = New System.Drawing.Point(746, 3)
        Me.Button410.Name = "Button410"
        Me.Button410.Size = New System.Drawing.Size(71, 34)
        Me.Button410.TabIndex = 165
        Me.Button410.Text = "["
        Me.Button410.UseVisualStyleBackColor = False
        Me.Button410.Visible = False
        '
        'Button402
        '
        Me.Button402.BackColor = System.Drawing.Color.Silver
        Me.Button402.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button402.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button402.Location = New System.Drawing.Point(178, 3)
        Me.Button402.Name = "Button402"
        Me.Button402.Size = New System.Drawing.Size(71, 34)
        Me.Button402.TabIndex = 149
        Me.Button402.Text = "4"
        Me.Button402.UseVisualStyleBackColor = False
        Me.Button402.Visible = False
        '
        'Button421
        '
        Me.Button421.BackColor = System.Drawing.Color.Silver
        Me.Button421.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button421.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button421.Location = New System.Drawing.Point(391, 37)
        Me.Button421.Name = "Button421"
        Me.Button421.Size = New System.Drawing.Size(71, 34)
        Me.Button421.TabIndex = 168
        Me.Button421.Text = "["
        Me.Button421.UseVisualStyleBackColor = False
        Me.Button421.Visible = False
        '
        'Button400
        '
        Me.Button400.BackColor = System.Drawing.Color.Silver
        Me.Button400.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button400.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button400.Location = New System.Drawing.Point(36, 3)
        Me.Button400.Name = "Button400"
        Me.Button400.Size = New System.Drawing.Size(71, 34)
        Me.Button400.TabIndex = 147
        Me.Button400.Text = "Esc"
        Me.Button400.UseVisualStyleBackColor = False
        '
        'Button409
        '
        Me.Button409.BackColor = System.Drawing.Color.Silver
        Me.Button409.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button409.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button409.Location = New System.Drawing.Point(675, 3)
        Me.Button409.Name = "Button409"
        Me.Button409.Size = New System.Drawing.Size(71, 34)
        Me.Button409.TabIndex = 164
        Me.Button409.Text = "O"
        Me.Button409.UseVisualStyleBackColor = False
        Me.Button409.Visible = False
        '
        'Button407
        '
        Me.Button407.BackColor = System.Drawing.Color.Silver
        Me.Button407.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button407.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button407.Location = New System.Drawing.Point(533, 3)
        Me.Button407.Name = "Button407"
        Me.Button407.Size = New System.Drawing.Size(71, 34)
        Me.Button407.TabIndex = 154
        Me.Button407.Text = "Y"
        Me.Button407.UseVisualStyleBackColor = False
        Me.Button407.Visible = False
        '
        'Button404
        '
        Me.Button404.BackColor = System.Drawing.Color.Silver
        Me.Button404.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button404.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button404.Location = New System.Drawing.Point(320, 3)
        Me.Button404.Name = "Button404"
        Me.Button404.Size = New System.Drawing.Size(71, 34)
        Me.Button404.TabIndex = 151
        Me.Button404.Text = "5"
        Me.Button404.UseVisualStyleBackColor = False
        Me.Button404.Visible = False
        '
        'Button406
        '
        Me.Button406.BackColor = System.Drawing.Color.Silver
        Me.Button406.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button406.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button406.Location = New System.Drawing.Point(462, 3)
        Me.Button406.Name = "Button406"
        Me.Button406.Size = New System.Drawing.Size(71, 34)
        Me.Button406.TabIndex = 153
        Me.Button406.Text = "R"
        Me.Button406.UseVisualStyleBackColor = False
        Me.Button406.Visible = False
        '
        'Button405
        '
        Me.Button405.BackColor = System.Drawing.Color.Silver
        Me.Button405.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button405.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button405.Location = New System.Drawing.Point(391, 3)
        Me.Button405.Name = "Button405"
        Me.Button405.Size = New System.Drawing.Size(71, 34)
        Me.Button405.TabIndex = 152
        Me.Button405.Text = "T"
        Me.Button405.UseVisualStyleBackColor = False
        Me.Button405.Visible = False
        '
        'Button403
        '
        Me.Button403.BackColor = System.Drawing.Color.Silver
        Me.Button403.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button403.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button403.Location = New System.Drawing.Point(249, 3)
        Me.Button403.Name = "Button403"
        Me.Button403.Size = New System.Drawing.Size(71, 34)
        Me.Button403.TabIndex = 150
        Me.Button403.Text = "E"
        Me.Button403.UseVisualStyleBackColor = False
        Me.Button403.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Label28)
        Me.Panel5.Controls.Add(Me.imgConnect)
        Me.Panel5.Location = New System.Drawing.Point(3, 11)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(162, 32)
        Me.Panel5.TabIndex = 209
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(2, 5)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(120, 17)
        Me.Label28.TabIndex = 208
        Me.Label28.Text = "CONNECTION"
        '
        'imgConnect
        '
        Me.imgConnect.BackColor = System.Drawing.Color.Transparent
        Me.imgConnect.Image = Global.App.Images.ImageResources.BitmapResource10()
        Me.imgConnect.Location = New System.Drawing.Point(129, 2)
        Me.imgConnect.Name = "imgConnect"
        Me.imgConnect.Size = New System.Drawing.Size(24, 24)
        Me.imgConnect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgConnect.TabIndex = 207
        Me.imgConnect.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Panel23)
        Me.Panel2.Controls.Add(Me.Panel13)
        Me.Panel2.Controls.Add(Me.Panel49)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Location = New System.Drawing.Point(222, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1052, 551)
        Me.Panel2.TabIndex = 0
        '
        'Panel23
        '
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel23.Controls.Add(Me.Panel426)
        Me.Panel23.Controls.Add(Me.Panel425)
        Me.Panel23.Controls.Add(Me.Panel424)
        Me.Panel23.Controls.Add(Me.Panel423)
        Me.Panel23.Controls.Add(Me.Panel422)
        Me.Panel23.Controls.Add(Me.Panel421)
        Me.Panel23.Controls.Add(Me.Panel420)
        Me.Panel23.Controls.Add(Me.Panel419)
        Me.Panel23.Controls.Add(Me.Panel418)
        Me.Panel23.Location = New System.Drawing.Point(698, 47)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(329, 490)
        Me.Panel23.TabIndex = 119
        '
        'Panel426
        '
        Me.Panel426.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel426.Controls.Add(Me.TextBox27)
        Me.Panel426.Controls.Add(Me.Label27)
        Me.Panel426.Controls.Add(Me.DigitalPanelMeter27)
        Me.Panel426.Location = New System.Drawing.Point(11, 429)
        Me.Panel426.Name = "Panel426"
        Me.Panel426.Size = New System.Drawing.Size(309, 51)
        Me.Panel426.TabIndex = 8
        '
        'TextBox27
        '
        Me.TextBox27.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(139, 14)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(163, 26)
        Me.TextBox27.TabIndex = 1
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label27.Location = New System.Drawing.Point(3, 14)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(0, 16)
        Me.Label27.TabIndex = 2
        '
        'DigitalPanelMeter27
        '
        Me.DigitalPanelMeter27.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter27.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter27.DecimalPosition = 0
        Me.DigitalPanelMeter27.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DigitalPanelMeter27.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter27.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter27.KeypadMaxValue = 0R
        Me.DigitalPanelMeter27.KeypadMinValue = 0R
        Me.DigitalPanelMeter27.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter27.KeypadText = Nothing
        Me.DigitalPanelMeter27.KeypadWidth = 300
        Me.DigitalPanelMeter27.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter27.Name = "DigitalPanelMeter27"
        Me.DigitalPanelMeter27.NumberOfDigits = 6
        Me.DigitalPanelMeter27.PLCAddressKeypad = ""
        Me.DigitalPanelMeter27.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter27.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter27.TabIndex = 116
        Me.DigitalPanelMeter27.Value = 0R
        Me.DigitalPanelMeter27.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter27.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'ModbusRTUCom1
        '
        Me.GetModbusRtuDriver().BaudRate = 19200
        Me.GetModbusRtuDriver().DataBits = 8
        Me.GetModbusRtuDriver().DisableSubscriptions = False
        Me.GetModbusRtuDriver().EnableLogging = False
        Me.GetModbusRtuDriver().IniFileName = ""
        Me.GetModbusRtuDriver().IniFileSection = Nothing
        Me.GetModbusRtuDriver().MaxReadGroupSize = 20
        Me.GetModbusRtuDriver().Parity = System.IO.Ports.Parity.None
        Me.GetModbusRtuDriver().PollRateOverride = 1000
        Me.GetModbusRtuDriver().PortName = ""
        Me.GetModbusRtuDriver().StationAddress = CType(247, Byte)
        Me.GetModbusRtuDriver().StopBits = System.IO.Ports.StopBits.One
        Me.GetModbusRtuDriver().SwapBytes = True
        Me.GetModbusRtuDriver().SwapWords = False
        Me.GetModbusRtuDriver().TimeOut = 3000
        '
        'Panel425
        '
        Me.Panel425.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel425.Controls.Add(Me.TextBox26)
        Me.Panel425.Controls.Add(Me.Label26)
        Me.Panel425.Controls.Add(Me.DigitalPanelMeter26)
        Me.Panel425.Location = New System.Drawing.Point(11, 377)
        Me.Panel425.Name = "Panel425"
        Me.Panel425.Size = New System.Drawing.Size(309, 51)
        Me.Panel425.TabIndex = 7
        '
        'TextBox26
        '
        Me.TextBox26.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(139, 14)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(163, 26)
        Me.TextBox26.TabIndex = 1
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label26.Location = New System.Drawing.Point(3, 14)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(0, 16)
        Me.Label26.TabIndex = 2
        '
        'DigitalPanelMeter26
        '
        Me.DigitalPanelMeter26.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter26.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter26.DecimalPosition = 0
        Me.DigitalPanelMeter26.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DigitalPanelMeter26.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter26.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter26.KeypadMaxValue = 0R
        Me.DigitalPanelMeter26.KeypadMinValue = 0R
        Me.DigitalPanelMeter26.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter26.KeypadText = Nothing
        Me.DigitalPanelMeter26.KeypadWidth = 300
        Me.DigitalPanelMeter26.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter26.Name = "DigitalPanelMeter26"
        Me.DigitalPanelMeter26.NumberOfDigits = 6
        Me.DigitalPanelMeter26.PLCAddressKeypad = ""
        Me.DigitalPanelMeter26.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter26.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter26.TabIndex = 115
        Me.DigitalPanelMeter26.Value = 0R
        Me.DigitalPanelMeter26.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter26.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel424
        '
        Me.Panel424.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel424.Controls.Add(Me.TextBox25)
        Me.Panel424.Controls.Add(Me.Label25)
        Me.Panel424.Controls.Add(Me.DigitalPanelMeter25)
        Me.Panel424.Location = New System.Drawing.Point(11, 325)
        Me.Panel424.Name = "Panel424"
        Me.Panel424.Size = New System.Drawing.Size(309, 51)
        Me.Panel424.TabIndex = 6
        '
        'TextBox25
        '
        Me.TextBox25.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(139, 14)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(163, 26)
        Me.TextBox25.TabIndex = 1
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label25.Location = New System.Drawing.Point(3, 14)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(0, 16)
        Me.Label25.TabIndex = 2
        '
        'DigitalPanelMeter25
        '
        Me.DigitalPanelMeter25.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter25.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter25.DecimalPosition = 0
        Me.DigitalPanelMeter25.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DigitalPanelMeter25.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter25.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter25.KeypadMaxValue = 0R
        Me.DigitalPanelMeter25.KeypadMinValue = 0R
        Me.DigitalPanelMeter25.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter25.KeypadText = Nothing
        Me.DigitalPanelMeter25.KeypadWidth = 300
        Me.DigitalPanelMeter25.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter25.Name = "DigitalPanelMeter25"
        Me.DigitalPanelMeter25.NumberOfDigits = 6
        Me.DigitalPanelMeter25.PLCAddressKeypad = ""
        Me.DigitalPanelMeter25.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter25.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter25.TabIndex = 114
        Me.DigitalPanelMeter25.Value = 0R
        Me.DigitalPanelMeter25.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter25.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel423
        '
        Me.Panel423.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel423.Controls.Add(Me.TextBox24)
        Me.Panel423.Controls.Add(Me.Label24)
        Me.Panel423.Controls.Add(Me.DigitalPanelMeter24)
        Me.Panel423.Location = New System.Drawing.Point(11, 273)
        Me.Panel423.Name = "Panel423"
        Me.Panel423.Size = New System.Drawing.Size(309, 51)
        Me.Panel423.TabIndex = 5
        '
        'TextBox24
        '
        Me.TextBox24.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(139, 14)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(163, 26)
        Me.TextBox24.TabIndex = 1
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label24.Location = New System.Drawing.Point(3, 14)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(0, 16)
        Me.Label24.TabIndex = 2
        '
        'DigitalPanelMeter24
        '
        Me.DigitalPanelMeter24.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter24.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter24.DecimalPosition = 0
        Me.DigitalPanelMeter24.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DigitalPanelMeter24.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter24.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter24.KeypadMaxValue = 0R
        Me.DigitalPanelMeter24.KeypadMinValue = 0R
        Me.DigitalPanelMeter24.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter24.KeypadText = Nothing
        Me.DigitalPanelMeter24.KeypadWidth = 300
        Me.DigitalPanelMeter24.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter24.Name = "DigitalPanelMeter24"
        Me.DigitalPanelMeter24.NumberOfDigits = 6
        Me.DigitalPanelMeter24.PLCAddressKeypad = ""
        Me.DigitalPanelMeter24.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter24.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter24.TabIndex = 113
        Me.DigitalPanelMeter24.Value = 0R
        Me.DigitalPanelMeter24.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter24.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel422
        '
        Me.Panel422.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel422.Controls.Add(Me.TextBox23)
        Me.Panel422.Controls.Add(Me.Label23)
        Me.Panel422.Controls.Add(Me.DigitalPanelMeter23)
        Me.Panel422.Location = New System.Drawing.Point(11, 221)
        Me.Panel422.Name = "Panel422"
        Me.Panel422.Size = New System.Drawing.Size(309, 51)
        Me.Panel422.TabIndex = 4
        '
        'TextBox23
        '
        Me.TextBox23.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(139, 14)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(163, 26)
        Me.TextBox23.TabIndex = 1
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label23.Location = New System.Drawing.Point(3, 14)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(0, 16)
        Me.Label23.TabIndex = 2
        '
        'DigitalPanelMeter23
        '
        Me.DigitalPanelMeter23.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter23.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter23.DecimalPosition = 0
        Me.DigitalPanelMeter23.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter23.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter23.KeypadMaxValue = 0R
        Me.DigitalPanelMeter23.KeypadMinValue = 0R
        Me.DigitalPanelMeter23.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter23.KeypadText = Nothing
        Me.DigitalPanelMeter23.KeypadWidth = 300
        Me.DigitalPanelMeter23.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter23.Name = "DigitalPanelMeter23"
        Me.DigitalPanelMeter23.NumberOfDigits = 6
        Me.DigitalPanelMeter23.PLCAddressKeypad = ""
        Me.DigitalPanelMeter23.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter23.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter23.TabIndex = 112
        Me.DigitalPanelMeter23.Value = 0R
        Me.DigitalPanelMeter23.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter23.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel421
        '
        Me.Panel421.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel421.Controls.Add(Me.TextBox22)
        Me.Panel421.Controls.Add(Me.Label22)
        Me.Panel421.Controls.Add(Me.DigitalPanelMeter22)
        Me.Panel421.Location = New System.Drawing.Point(11, 169)
        Me.Panel421.Name = "Panel421"
        Me.Panel421.Size = New System.Drawing.Size(309, 51)
        Me.Panel421.TabIndex = 3
        '
        'TextBox22
        '
        Me.TextBox22.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(139, 14)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(163, 26)
        Me.TextBox22.TabIndex = 1
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label22.Location = New System.Drawing.Point(3, 14)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(0, 16)
        Me.Label22.TabIndex = 2
        '
        'DigitalPanelMeter22
        '
        Me.DigitalPanelMeter22.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter22.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter22.DecimalPosition = 0
        Me.DigitalPanelMeter22.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter22.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter22.KeypadMaxValue = 0R
        Me.DigitalPanelMeter22.KeypadMinValue = 0R
        Me.DigitalPanelMeter22.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter22.KeypadText = Nothing
        Me.DigitalPanelMeter22.KeypadWidth = 300
        Me.DigitalPanelMeter22.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter22.Name = "DigitalPanelMeter22"
        Me.DigitalPanelMeter22.NumberOfDigits = 6
        Me.DigitalPanelMeter22.PLCAddressKeypad = ""
        Me.DigitalPanelMeter22.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter22.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter22.TabIndex = 111
        Me.DigitalPanelMeter22.Value = 0R
        Me.DigitalPanelMeter22.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter22.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel420
        '
        Me.Panel420.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel420.Controls.Add(Me.TextBox21)
        Me.Panel420.Controls.Add(Me.Label21)
        Me.Panel420.Controls.Add(Me.DigitalPanelMeter21)
        Me.Panel420.Location = New System.Drawing.Point(11, 117)
        Me.Panel420.Name = "Panel420"
        Me.Panel420.Size = New System.Drawing.Size(309, 51)
        Me.Panel420.TabIndex = 2
        '
        'TextBox21
        '
        Me.TextBox21.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(139, 14)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(163, 26)
        Me.TextBox21.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label21.Location = New System.Drawing.Point(3, 14)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(0, 16)
        Me.Label21.TabIndex = 2
        '
        'DigitalPanelMeter21
        '
        Me.DigitalPanelMeter21.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter21.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter21.DecimalPosition = 0
        Me.DigitalPanelMeter21.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter21.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter21.KeypadMaxValue = 0R
        Me.DigitalPanelMeter21.KeypadMinValue = 0R
        Me.DigitalPanelMeter21.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter21.KeypadText = Nothing
        Me.DigitalPanelMeter21.KeypadWidth = 300
        Me.DigitalPanelMeter21.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter21.Name = "DigitalPanelMeter21"
        Me.DigitalPanelMeter21.NumberOfDigits = 6
        Me.DigitalPanelMeter21.PLCAddressKeypad = ""
        Me.DigitalPanelMeter21.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter21.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter21.TabIndex = 110
        Me.DigitalPanelMeter21.Value = 0R
        Me.DigitalPanelMeter21.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter21.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel419
        '
        Me.Panel419.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel419.Controls.Add(Me.TextBox20)
        Me.Panel419.Controls.Add(Me.Label20)
        Me.Panel419.Controls.Add(Me.DigitalPanelMeter20)
        Me.Panel419.Location = New System.Drawing.Point(11, 65)
        Me.Panel419.Name = "Panel419"
        Me.Panel419.Size = New System.Drawing.Size(309, 51)
        Me.Panel419.TabIndex = 1
        '
        'TextBox20
        '
        Me.TextBox20.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(139, 14)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(163, 26)
        Me.TextBox20.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label20.Location = New System.Drawing.Point(3, 14)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(0, 16)
        Me.Label20.TabIndex = 2
        '
        'DigitalPanelMeter20
        '
        Me.DigitalPanelMeter20.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter20.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter20.DecimalPosition = 0
        Me.DigitalPanelMeter20.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter20.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter20.KeypadMaxValue = 0R
        Me.DigitalPanelMeter20.KeypadMinValue = 0R
        Me.DigitalPanelMeter20.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter20.KeypadText = Nothing
        Me.DigitalPanelMeter20.KeypadWidth = 300
        Me.DigitalPanelMeter20.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter20.Name = "DigitalPanelMeter20"
        Me.DigitalPanelMeter20.NumberOfDigits = 6
        Me.DigitalPanelMeter20.PLCAddressKeypad = ""
        Me.DigitalPanelMeter20.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter20.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter20.TabIndex = 109
        Me.DigitalPanelMeter20.Value = 0R
        Me.DigitalPanelMeter20.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter20.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel418
        '
        Me.Panel418.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel418.Controls.Add(Me.TextBox19)
        Me.Panel418.Controls.Add(Me.Label19)
        Me.Panel418.Controls.Add(Me.DigitalPanelMeter19)
        Me.Panel418.Location = New System.Drawing.Point(11, 13)
        Me.Panel418.Name = "Panel418"
        Me.Panel418.Size = New System.Drawing.Size(309, 51)
        Me.Panel418.TabIndex = 0
        '
        'TextBox19
        '
        Me.TextBox19.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(139, 14)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(163, 26)
        Me.TextBox19.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label19.Location = New System.Drawing.Point(3, 14)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(0, 16)
        Me.Label19.TabIndex = 2
        '
        'DigitalPanelMeter19
        '
        Me.DigitalPanelMeter19.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter19.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter19.DecimalPosition = 0
        Me.DigitalPanelMeter19.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter19.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter19.KeypadMaxValue = 0R
        Me.DigitalPanelMeter19.KeypadMinValue = 0R
        Me.DigitalPanelMeter19.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter19.KeypadText = Nothing
        Me.DigitalPanelMeter19.KeypadWidth = 300
        Me.DigitalPanelMeter19.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter19.Name = "DigitalPanelMeter19"
        Me.DigitalPanelMeter19.NumberOfDigits = 6
        Me.DigitalPanelMeter19.PLCAddressKeypad = ""
        Me.DigitalPanelMeter19.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter19.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter19.TabIndex = 108
        Me.DigitalPanelMeter19.Value = 0R
        Me.DigitalPanelMeter19.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter19.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel13.Controls.Add(Me.Panel417)
        Me.Panel13.Controls.Add(Me.Panel416)
        Me.Panel13.Controls.Add(Me.Panel415)
        Me.Panel13.Controls.Add(Me.Panel414)
        Me.Panel13.Controls.Add(Me.Panel413)
        Me.Panel13.Controls.Add(Me.Panel412)
        Me.Panel13.Controls.Add(Me.Panel411)
        Me.Panel13.Controls.Add(Me.Panel410)
        Me.Panel13.Controls.Add(Me.Panel409)
        Me.Panel13.Location = New System.Drawing.Point(363, 47)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(329, 490)
        Me.Panel13.TabIndex = 118
        '
        'Panel417
        '
        Me.Panel417.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel417.Controls.Add(Me.Label18)
        Me.Panel417.Controls.Add(Me.TextBox18)
        Me.Panel417.Controls.Add(Me.DigitalPanelMeter18)
        Me.Panel417.Location = New System.Drawing.Point(13, 429)
        Me.Panel417.Name = "Panel417"
        Me.Panel417.Size = New System.Drawing.Size(309, 51)
        Me.Panel417.TabIndex = 9
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label18.Location = New System.Drawing.Point(4, 17)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(0, 16)
        Me.Label18.TabIndex = 1
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(139, 14)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(163, 26)
        Me.TextBox18.TabIndex = 0
        '
        'DigitalPanelMeter18
        '
        Me.DigitalPanelMeter18.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter18.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter18.DecimalPosition = 0
        Me.DigitalPanelMeter18.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter18.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter18.KeypadMaxValue = 0R
        Me.DigitalPanelMeter18.KeypadMinValue = 0R
        Me.DigitalPanelMeter18.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter18.KeypadText = Nothing
        Me.DigitalPanelMeter18.KeypadWidth = 300
        Me.DigitalPanelMeter18.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter18.Name = "DigitalPanelMeter18"
        Me.DigitalPanelMeter18.NumberOfDigits = 6
        Me.DigitalPanelMeter18.PLCAddressKeypad = ""
        Me.DigitalPanelMeter18.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter18.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter18.TabIndex = 107
        Me.DigitalPanelMeter18.Value = 0R
        Me.DigitalPanelMeter18.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter18.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel416
        '
        Me.Panel416.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel416.Controls.Add(Me.Label17)
        Me.Panel416.Controls.Add(Me.TextBox17)
        Me.Panel416.Controls.Add(Me.DigitalPanelMeter17)
        Me.Panel416.Location = New System.Drawing.Point(13, 377)
        Me.Panel416.Name = "Panel416"
        Me.Panel416.Size = New System.Drawing.Size(309, 51)
        Me.Panel416.TabIndex = 8
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label17.Location = New System.Drawing.Point(4, 17)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(0, 16)
        Me.Label17.TabIndex = 1
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(139, 14)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(163, 26)
        Me.TextBox17.TabIndex = 0
        '
        'DigitalPanelMeter17
        '
        Me.DigitalPanelMeter17.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter17.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter17.DecimalPosition = 0
        Me.DigitalPanelMeter17.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter17.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter17.KeypadMaxValue = 0R
        Me.DigitalPanelMeter17.KeypadMinValue = 0R
        Me.DigitalPanelMeter17.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter17.KeypadText = Nothing
        Me.DigitalPanelMeter17.KeypadWidth = 300
        Me.DigitalPanelMeter17.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter17.Name = "DigitalPanelMeter17"
        Me.DigitalPanelMeter17.NumberOfDigits = 6
        Me.DigitalPanelMeter17.PLCAddressKeypad = ""
        Me.DigitalPanelMeter17.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter17.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter17.TabIndex = 106
        Me.DigitalPanelMeter17.Value = 0R
        Me.DigitalPanelMeter17.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter17.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel415
        '
        Me.Panel415.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel415.Controls.Add(Me.Label16)
        Me.Panel415.Controls.Add(Me.TextBox16)
        Me.Panel415.Controls.Add(Me.DigitalPanelMeter16)
        Me.Panel415.Location = New System.Drawing.Point(13, 325)
        Me.Panel415.Name = "Panel415"
        Me.Panel415.Size = New System.Drawing.Size(309, 51)
        Me.Panel415.TabIndex = 7
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label16.Location = New System.Drawing.Point(4, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(0, 16)
        Me.Label16.TabIndex = 1
        '
        'TextBox16
        '
        Me.TextBox16.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(139, 14)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(163, 26)
        Me.TextBox16.TabIndex = 0
        '
        'DigitalPanelMeter16
        '
        Me.DigitalPanelMeter16.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter16.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter16.DecimalPosition = 0
        Me.DigitalPanelMeter16.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter16.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter16.KeypadMaxValue = 0R
        Me.DigitalPanelMeter16.KeypadMinValue = 0R
        Me.DigitalPanelMeter16.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter16.KeypadText = Nothing
        Me.DigitalPanelMeter16.KeypadWidth = 300
        Me.DigitalPanelMeter16.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter16.Name = "DigitalPanelMeter16"
        Me.DigitalPanelMeter16.NumberOfDigits = 6
        Me.DigitalPanelMeter16.PLCAddressKeypad = ""
        Me.DigitalPanelMeter16.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter16.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter16.TabIndex = 105
        Me.DigitalPanelMeter16.Value = 0R
        Me.DigitalPanelMeter16.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter16.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel414
        '
        Me.Panel414.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel414.Controls.Add(Me.Label15)
        Me.Panel414.Controls.Add(Me.TextBox15)
        Me.Panel414.Controls.Add(Me.DigitalPanelMeter15)
        Me.Panel414.Location = New System.Drawing.Point(13, 273)
        Me.Panel414.Name = "Panel414"
        Me.Panel414.Size = New System.Drawing.Size(309, 51)
        Me.Panel414.TabIndex = 6
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label15.Location = New System.Drawing.Point(4, 17)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(0, 16)
        Me.Label15.TabIndex = 1
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(139, 14)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(163, 26)
        Me.TextBox15.TabIndex = 0
        '
        'DigitalPanelMeter15
        '
        Me.DigitalPanelMeter15.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter15.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter15.DecimalPosition = 0
        Me.DigitalPanelMeter15.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter15.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter15.KeypadMaxValue = 0R
        Me.DigitalPanelMeter15.KeypadMinValue = 0R
        Me.DigitalPanelMeter15.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter15.KeypadText = Nothing
        Me.DigitalPanelMeter15.KeypadWidth = 300
        Me.DigitalPanelMeter15.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter15.Name = "DigitalPanelMeter15"
        Me.DigitalPanelMeter15.NumberOfDigits = 6
        Me.DigitalPanelMeter15.PLCAddressKeypad = ""
        Me.DigitalPanelMeter15.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter15.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter15.TabIndex = 104
        Me.DigitalPanelMeter15.Value = 0R
        Me.DigitalPanelMeter15.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter15.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel413
        '
        Me.Panel413.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel413.Controls.Add(Me.Label14)
        Me.Panel413.Controls.Add(Me.TextBox14)
        Me.Panel413.Controls.Add(Me.DigitalPanelMeter14)
        Me.Panel413.Location = New System.Drawing.Point(13, 221)
        Me.Panel413.Name = "Panel413"
        Me.Panel413.Size = New System.Drawing.Size(309, 51)
        Me.Panel413.TabIndex = 5
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label14.Location = New System.Drawing.Point(4, 17)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(0, 16)
        Me.Label14.TabIndex = 1
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(139, 14)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(163, 26)
        Me.TextBox14.TabIndex = 0
        '
        'DigitalPanelMeter14
        '
        Me.DigitalPanelMeter14.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter14.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter14.DecimalPosition = 0
        Me.DigitalPanelMeter14.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter14.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter14.KeypadMaxValue = 0R
        Me.DigitalPanelMeter14.KeypadMinValue = 0R
        Me.DigitalPanelMeter14.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter14.KeypadText = Nothing
        Me.DigitalPanelMeter14.KeypadWidth = 300
        Me.DigitalPanelMeter14.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter14.Name = "DigitalPanelMeter14"
        Me.DigitalPanelMeter14.NumberOfDigits = 6
        Me.DigitalPanelMeter14.PLCAddressKeypad = ""
        Me.DigitalPanelMeter14.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter14.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter14.TabIndex = 103
        Me.DigitalPanelMeter14.Value = 0R
        Me.DigitalPanelMeter14.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter14.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel412
        '
        Me.Panel412.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel412.Controls.Add(Me.Label13)
        Me.Panel412.Controls.Add(Me.TextBox13)
        Me.Panel412.Controls.Add(Me.DigitalPanelMeter13)
        Me.Panel412.Location = New System.Drawing.Point(13, 169)
        Me.Panel412.Name = "Panel412"
        Me.Panel412.Size = New System.Drawing.Size(309, 51)
        Me.Panel412.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label13.Location = New System.Drawing.Point(4, 17)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(0, 16)
        Me.Label13.TabIndex = 1
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(139, 14)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(163, 26)
        Me.TextBox13.TabIndex = 0
        '
        'DigitalPanelMeter13
        '
        Me.DigitalPanelMeter13.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter13.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter13.DecimalPosition = 0
        Me.DigitalPanelMeter13.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter13.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter13.KeypadMaxValue = 0R
        Me.DigitalPanelMeter13.KeypadMinValue = 0R
        Me.DigitalPanelMeter13.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter13.KeypadText = Nothing
        Me.DigitalPanelMeter13.KeypadWidth = 300
        Me.DigitalPanelMeter13.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter13.Name = "DigitalPanelMeter13"
        Me.DigitalPanelMeter13.NumberOfDigits = 6
        Me.DigitalPanelMeter13.PLCAddressKeypad = ""
        Me.DigitalPanelMeter13.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter13.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter13.TabIndex = 102
        Me.DigitalPanelMeter13.Value = 0R
        Me.DigitalPanelMeter13.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter13.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel411
        '
        Me.Panel411.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel411.Controls.Add(Me.Label12)
        Me.Panel411.Controls.Add(Me.TextBox12)
        Me.Panel411.Controls.Add(Me.DigitalPanelMeter12)
        Me.Panel411.Location = New System.Drawing.Point(13, 117)
        Me.Panel411.Name = "Panel411"
        Me.Panel411.Size = New System.Drawing.Size(309, 51)
        Me.Panel411.TabIndex = 3
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label12.Location = New System.Drawing.Point(4, 17)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(0, 16)
        Me.Label12.TabIndex = 1
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(139, 14)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(163, 26)
        Me.TextBox12.TabIndex = 0
        '
        'DigitalPanelMeter12
        '
        Me.DigitalPanelMeter12.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter12.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter12.DecimalPosition = 0
        Me.DigitalPanelMeter12.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter12.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter12.KeypadMaxValue = 0R
        Me.DigitalPanelMeter12.KeypadMinValue = 0R
        Me.DigitalPanelMeter12.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter12.KeypadText = Nothing
        Me.DigitalPanelMeter12.KeypadWidth = 300
        Me.DigitalPanelMeter12.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter12.Name = "DigitalPanelMeter12"
        Me.DigitalPanelMeter12.NumberOfDigits = 6
        Me.DigitalPanelMeter12.PLCAddressKeypad = ""
        Me.DigitalPanelMeter12.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter12.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter12.TabIndex = 101
        Me.DigitalPanelMeter12.Value = 0R
        Me.DigitalPanelMeter12.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter12.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel410
        '
        Me.Panel410.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel410.Controls.Add(Me.Label11)
        Me.Panel410.Controls.Add(Me.TextBox11)
        Me.Panel410.Controls.Add(Me.DigitalPanelMeter11)
        Me.Panel410.Location = New System.Drawing.Point(13, 65)
        Me.Panel410.Name = "Panel410"
        Me.Panel410.Size = New System.Drawing.Size(309, 51)
        Me.Panel410.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label11.Location = New System.Drawing.Point(4, 17)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(0, 16)
        Me.Label11.TabIndex = 1
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(139, 14)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(163, 26)
        Me.TextBox11.TabIndex = 0
        '
        'DigitalPanelMeter11
        '
        Me.DigitalPanelMeter11.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter11.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter11.DecimalPosition = 0
        Me.DigitalPanelMeter11.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter11.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter11.KeypadMaxValue = 0R
        Me.DigitalPanelMeter11.KeypadMinValue = 0R
        Me.DigitalPanelMeter11.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter11.KeypadText = Nothing
        Me.DigitalPanelMeter11.KeypadWidth = 300
        Me.DigitalPanelMeter11.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter11.Name = "DigitalPanelMeter11"
        Me.DigitalPanelMeter11.NumberOfDigits = 6
        Me.DigitalPanelMeter11.PLCAddressKeypad = ""
        Me.DigitalPanelMeter11.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter11.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter11.TabIndex = 100
        Me.DigitalPanelMeter11.Value = 0R
        Me.DigitalPanelMeter11.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter11.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel409
        '
        Me.Panel409.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel409.Controls.Add(Me.Label10)
        Me.Panel409.Controls.Add(Me.TextBox10)
        Me.Panel409.Controls.Add(Me.DigitalPanelMeter10)
        Me.Panel409.Location = New System.Drawing.Point(13, 13)
        Me.Panel409.Name = "Panel409"
        Me.Panel409.Size = New System.Drawing.Size(309, 51)
        Me.Panel409.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label10.Location = New System.Drawing.Point(4, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(0, 16)
        Me.Label10.TabIndex = 1
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(139, 14)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(163, 26)
        Me.TextBox10.TabIndex = 0
        '
        'DigitalPanelMeter10
        '
        Me.DigitalPanelMeter10.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter10.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter10.DecimalPosition = 0
        Me.DigitalPanelMeter10.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter10.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter10.KeypadMaxValue = 0R
        Me.DigitalPanelMeter10.KeypadMinValue = 0R
        Me.DigitalPanelMeter10.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter10.KeypadText = Nothing
        Me.DigitalPanelMeter10.KeypadWidth = 300
        Me.DigitalPanelMeter10.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter10.Name = "DigitalPanelMeter10"
        Me.DigitalPanelMeter10.NumberOfDigits = 6
        Me.DigitalPanelMeter10.PLCAddressKeypad = ""
        Me.DigitalPanelMeter10.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter10.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter10.TabIndex = 99
        Me.DigitalPanelMeter10.Value = 0R
        Me.DigitalPanelMeter10.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter10.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel49
        '
        Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel49.Controls.Add(Me.Label150)
        Me.Panel49.Controls.Add(Me.lblNumberOfPageForAnalogInput)
        Me.Panel49.Location = New System.Drawing.Point(28, 5)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(120, 39)
        Me.Panel49.TabIndex = 191
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label150.Location = New System.Drawing.Point(3, 6)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(56, 22)
        Me.Label150.TabIndex = 188
        Me.Label150.Text = "Page:"
        '
        'lblNumberOfPageForAnalogInput
        '
        Me.lblNumberOfPageForAnalogInput.AutoSize = True
        Me.lblNumberOfPageForAnalogInput.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblNumberOfPageForAnalogInput.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblNumberOfPageForAnalogInput.Location = New System.Drawing.Point(65, 6)
        Me.lblNumberOfPageForAnalogInput.Name = "lblNumberOfPageForAnalogInput"
        Me.lblNumberOfPageForAnalogInput.Size = New System.Drawing.Size(0, 22)
        Me.lblNumberOfPageForAnalogInput.TabIndex = 189
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Panel408)
        Me.Panel3.Controls.Add(Me.Panel407)
        Me.Panel3.Controls.Add(Me.Panel406)
        Me.Panel3.Controls.Add(Me.Panel405)
        Me.Panel3.Controls.Add(Me.Panel404)
        Me.Panel3.Controls.Add(Me.Panel402)
        Me.Panel3.Controls.Add(Me.Panel403)
        Me.Panel3.Controls.Add(Me.Panel401)
        Me.Panel3.Controls.Add(Me.Panel400)
        Me.Panel3.Location = New System.Drawing.Point(28, 47)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(329, 490)
        Me.Panel3.TabIndex = 117
        '
        'Panel408
        '
        Me.Panel408.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel408.Controls.Add(Me.Label9)
        Me.Panel408.Controls.Add(Me.TextBox9)
        Me.Panel408.Controls.Add(Me.DigitalPanelMeter9)
        Me.Panel408.Location = New System.Drawing.Point(13, 429)
        Me.Panel408.Name = "Panel408"
        Me.Panel408.Size = New System.Drawing.Size(309, 51)
        Me.Panel408.TabIndex = 88
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label9.Location = New System.Drawing.Point(3, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(0, 16)
        Me.Label9.TabIndex = 110
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(135, 18)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(163, 26)
        Me.TextBox9.TabIndex = 108
        '
        'DigitalPanelMeter9
        '
        Me.DigitalPanelMeter9.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter9.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter9.DecimalPosition = 0
        Me.DigitalPanelMeter9.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter9.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter9.KeypadMaxValue = 0R
        Me.DigitalPanelMeter9.KeypadMinValue = 0R
        Me.DigitalPanelMeter9.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter9.KeypadText = Nothing
        Me.DigitalPanelMeter9.KeypadWidth = 300
        Me.DigitalPanelMeter9.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter9.Name = "DigitalPanelMeter9"
        Me.DigitalPanelMeter9.NumberOfDigits = 6
        Me.DigitalPanelMeter9.PLCAddressKeypad = ""
        Me.DigitalPanelMeter9.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter9.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter9.TabIndex = 109
        Me.DigitalPanelMeter9.Value = 0R
        Me.DigitalPanelMeter9.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter9.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel407
        '
        Me.Panel407.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel407.Controls.Add(Me.TextBox8)
        Me.Panel407.Controls.Add(Me.Label8)
        Me.Panel407.Controls.Add(Me.DigitalPanelMeter8)
        Me.Panel407.Location = New System.Drawing.Point(13, 377)
        Me.Panel407.Name = "Panel407"
        Me.Panel407.Size = New System.Drawing.Size(309, 51)
        Me.Panel407.TabIndex = 87
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(136, 14)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(163, 26)
        Me.TextBox8.TabIndex = 82
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label8.Location = New System.Drawing.Point(1, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 16)
        Me.Label8.TabIndex = 81
        '
        'DigitalPanelMeter8
        '
        Me.DigitalPanelMeter8.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter8.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter8.DecimalPosition = 0
        Me.DigitalPanelMeter8.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter8.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter8.KeypadMaxValue = 0R
        Me.DigitalPanelMeter8.KeypadMinValue = 0R
        Me.DigitalPanelMeter8.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter8.KeypadText = Nothing
        Me.DigitalPanelMeter8.KeypadWidth = 300
        Me.DigitalPanelMeter8.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter8.Name = "DigitalPanelMeter8"
        Me.DigitalPanelMeter8.NumberOfDigits = 6
        Me.DigitalPanelMeter8.PLCAddressKeypad = ""
        Me.DigitalPanelMeter8.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter8.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter8.TabIndex = 93
        Me.DigitalPanelMeter8.Value = 0R
        Me.DigitalPanelMeter8.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter8.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel406
        '
        Me.Panel406.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel406.Controls.Add(Me.TextBox7)
        Me.Panel406.Controls.Add(Me.Label7)
        Me.Panel406.Controls.Add(Me.DigitalPanelMeter7)
        Me.Panel406.Location = New System.Drawing.Point(13, 325)
        Me.Panel406.Name = "Panel406"
        Me.Panel406.Size = New System.Drawing.Size(309, 51)
        Me.Panel406.TabIndex = 86
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(136, 14)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(163, 26)
        Me.TextBox7.TabIndex = 82
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label7.Location = New System.Drawing.Point(1, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 16)
        Me.Label7.TabIndex = 81
        '
        'DigitalPanelMeter7
        '
        Me.DigitalPanelMeter7.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter7.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter7.DecimalPosition = 0
        Me.DigitalPanelMeter7.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter7.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter7.KeypadMaxValue = 0R
        Me.DigitalPanelMeter7.KeypadMinValue = 0R
        Me.DigitalPanelMeter7.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter7.KeypadText = Nothing
        Me.DigitalPanelMeter7.KeypadWidth = 300
        Me.DigitalPanelMeter7.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter7.Name = "DigitalPanelMeter7"
        Me.DigitalPanelMeter7.NumberOfDigits = 6
        Me.DigitalPanelMeter7.PLCAddressKeypad = ""
        Me.DigitalPanelMeter7.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter7.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter7.TabIndex = 92
        Me.DigitalPanelMeter7.Value = 0R
        Me.DigitalPanelMeter7.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter7.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel405
        '
        Me.Panel405.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel405.Controls.Add(Me.TextBox6)
        Me.Panel405.Controls.Add(Me.Label6)
        Me.Panel405.Controls.Add(Me.DigitalPanelMeter6)
        Me.Panel405.Location = New System.Drawing.Point(13, 273)
        Me.Panel405.Name = "Panel405"
        Me.Panel405.Size = New System.Drawing.Size(309, 51)
        Me.Panel405.TabIndex = 85
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(136, 14)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(163, 26)
        Me.TextBox6.TabIndex = 82
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label6.Location = New System.Drawing.Point(1, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(0, 16)
        Me.Label6.TabIndex = 81
        '
        'DigitalPanelMeter6
        '
        Me.DigitalPanelMeter6.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter6.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter6.DecimalPosition = 0
        Me.DigitalPanelMeter6.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter6.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter6.KeypadMaxValue = 0R
        Me.DigitalPanelMeter6.KeypadMinValue = 0R
        Me.DigitalPanelMeter6.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter6.KeypadText = Nothing
        Me.DigitalPanelMeter6.KeypadWidth = 300
        Me.DigitalPanelMeter6.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter6.Name = "DigitalPanelMeter6"
        Me.DigitalPanelMeter6.NumberOfDigits = 6
        Me.DigitalPanelMeter6.PLCAddressKeypad = ""
        Me.DigitalPanelMeter6.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter6.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter6.TabIndex = 88
        Me.DigitalPanelMeter6.Value = 0R
        Me.DigitalPanelMeter6.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter6.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel404
        '
        Me.Panel404.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel404.Controls.Add(Me.TextBox5)
        Me.Panel404.Controls.Add(Me.Label5)
        Me.Panel404.Controls.Add(Me.DigitalPanelMeter5)
        Me.Panel404.Location = New System.Drawing.Point(13, 221)
        Me.Panel404.Name = "Panel404"
        Me.Panel404.Size = New System.Drawing.Size(309, 51)
        Me.Panel404.TabIndex = 84
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(136, 14)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(163, 26)
        Me.TextBox5.TabIndex = 82
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label5.Location = New System.Drawing.Point(1, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 16)
        Me.Label5.TabIndex = 81
        '
        'DigitalPanelMeter5
        '
        Me.DigitalPanelMeter5.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter5.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter5.DecimalPosition = 0
        Me.DigitalPanelMeter5.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter5.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter5.KeypadMaxValue = 0R
        Me.DigitalPanelMeter5.KeypadMinValue = 0R
        Me.DigitalPanelMeter5.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter5.KeypadText = Nothing
        Me.DigitalPanelMeter5.KeypadWidth = 300
        Me.DigitalPanelMeter5.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter5.Name = "DigitalPanelMeter5"
        Me.DigitalPanelMeter5.NumberOfDigits = 6
        Me.DigitalPanelMeter5.PLCAddressKeypad = ""
        Me.DigitalPanelMeter5.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter5.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter5.TabIndex = 87
        Me.DigitalPanelMeter5.Value = 0R
        Me.DigitalPanelMeter5.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter5.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel402
        '
        Me.Panel402.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel402.Controls.Add(Me.TextBox3)
        Me.Panel402.Controls.Add(Me.DigitalPanelMeter3)
        Me.Panel402.Controls.Add(Me.Label3)
        Me.Panel402.Location = New System.Drawing.Point(13, 117)
        Me.Panel402.Name = "Panel402"
        Me.Panel402.Size = New System.Drawing.Size(309, 51)
        Me.Panel402.TabIndex = 83
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(136, 14)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(163, 26)
        Me.TextBox3.TabIndex = 82
        '
        'DigitalPanelMeter3
        '
        Me.DigitalPanelMeter3.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter3.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter3.DecimalPosition = 0
        Me.DigitalPanelMeter3.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter3.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter3.KeypadMaxValue = 0R
        Me.DigitalPanelMeter3.KeypadMinValue = 0R
        Me.DigitalPanelMeter3.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter3.KeypadText = Nothing
        Me.DigitalPanelMeter3.KeypadWidth = 300
        Me.DigitalPanelMeter3.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter3.Name = "DigitalPanelMeter3"
        Me.DigitalPanelMeter3.NumberOfDigits = 6
        Me.DigitalPanelMeter3.PLCAddressKeypad = ""
        Me.DigitalPanelMeter3.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter3.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter3.TabIndex = 82
        Me.DigitalPanelMeter3.Value = 0R
        Me.DigitalPanelMeter3.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter3.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label3.Location = New System.Drawing.Point(3, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 16)
        Me.Label3.TabIndex = 81
        '
        'Panel403
        '
        Me.Panel403.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel403.Controls.Add(Me.Label4)
        Me.Panel403.Controls.Add(Me.TextBox4)
        Me.Panel403.Controls.Add(Me.DigitalPanelMeter4)
        Me.Panel403.Location = New System.Drawing.Point(13, 169)
        Me.Panel403.Name = "Panel403"
        Me.Panel403.Size = New System.Drawing.Size(309, 51)
        Me.Panel403.TabIndex = 83
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label4.Location = New System.Drawing.Point(1, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 16)
        Me.Label4.TabIndex = 81
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(136, 14)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(163, 26)
        Me.TextBox4.TabIndex = 82
        '
        'DigitalPanelMeter4
        '
        Me.DigitalPanelMeter4.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter4.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter4.DecimalPosition = 0
        Me.DigitalPanelMeter4.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter4.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter4.KeypadMaxValue = 0R
        Me.DigitalPanelMeter4.KeypadMinValue = 0R
        Me.DigitalPanelMeter4.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter4.KeypadText = Nothing
        Me.DigitalPanelMeter4.KeypadWidth = 300
        Me.DigitalPanelMeter4.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter4.Name = "DigitalPanelMeter4"
        Me.DigitalPanelMeter4.NumberOfDigits = 6
        Me.DigitalPanelMeter4.PLCAddressKeypad = ""
        Me.DigitalPanelMeter4.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter4.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter4.TabIndex = 86
        Me.DigitalPanelMeter4.Value = 0R
        Me.DigitalPanelMeter4.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter4.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel401
        '
        Me.Panel401.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel401.Controls.Add(Me.TextBox2)
        Me.Panel401.Controls.Add(Me.DigitalPanelMeter2)
        Me.Panel401.Controls.Add(Me.Label2)
        Me.Panel401.Location = New System.Drawing.Point(13, 65)
        Me.Panel401.Name = "Panel401"
        Me.Panel401.Size = New System.Drawing.Size(309, 51)
        Me.Panel401.TabIndex = 82
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(136, 14)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(163, 26)
        Me.TextBox2.TabIndex = 82
        '
        'DigitalPanelMeter2
        '
        Me.DigitalPanelMeter2.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter2.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter2.DecimalPosition = 0
        Me.DigitalPanelMeter2.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter2.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter2.KeypadMaxValue = 0R
        Me.DigitalPanelMeter2.KeypadMinValue = 0R
        Me.DigitalPanelMeter2.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter2.KeypadText = Nothing
        Me.DigitalPanelMeter2.KeypadWidth = 300
        Me.DigitalPanelMeter2.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter2.Name = "DigitalPanelMeter2"
        Me.DigitalPanelMeter2.NumberOfDigits = 6
        Me.DigitalPanelMeter2.PLCAddressKeypad = ""
        Me.DigitalPanelMeter2.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter2.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter2.TabIndex = 81
        Me.DigitalPanelMeter2.Value = 0R
        Me.DigitalPanelMeter2.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter2.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label2.Location = New System.Drawing.Point(1, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 16)
        Me.Label2.TabIndex = 81
        '
        'Panel400
        '
        Me.Panel400.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel400.Controls.Add(Me.TextBox1)
        Me.Panel400.Controls.Add(Me.Label1)
        Me.Panel400.Controls.Add(Me.DigitalPanelMeter1)
        Me.Panel400.Location = New System.Drawing.Point(13, 13)
        Me.Panel400.Name = "Panel400"
        Me.Panel400.Size = New System.Drawing.Size(309, 51)
        Me.Panel400.TabIndex = 81
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(136, 14)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(163, 26)
        Me.TextBox1.TabIndex = 82
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font(My.Resources.FontResources.robotoRegular, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label1.Location = New System.Drawing.Point(1, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 16)
        Me.Label1.TabIndex = 81
        '
        'DigitalPanelMeter1
        '
        Me.DigitalPanelMeter1.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter1.ComComponent = Me.GetModbusRtuDriver()
        Me.DigitalPanelMeter1.DecimalPosition = 0
        Me.DigitalPanelMeter1.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter1.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter1.KeypadMaxValue = 0R
        Me.DigitalPanelMeter1.KeypadMinValue = 0R
        Me.DigitalPanelMeter1.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter1.KeypadText = Nothing
        Me.DigitalPanelMeter1.KeypadWidth = 300
        Me.DigitalPanelMeter1.Location = New System.Drawing.Point(47, 10)
        Me.DigitalPanelMeter1.Name = "DigitalPanelMeter1"
        Me.DigitalPanelMeter1.NumberOfDigits = 6
        Me.DigitalPanelMeter1.PLCAddressKeypad = ""
        Me.DigitalPanelMeter1.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter1.Size = New System.Drawing.Size(85, 32)
        Me.DigitalPanelMeter1.TabIndex = 80
        Me.DigitalPanelMeter1.Value = 0R
        Me.DigitalPanelMeter1.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter1.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'ModbusTCPCom1
        '
        Me.GetModbusTcp().DisableSubscriptions = False
        Me.GetModbusTcp().IniFileName = ""
        Me.GetModbusTcp().IniFileSection = Nothing
        Me.GetModbusTcp().IPAddress = ""
        Me.GetModbusTcp().MaxReadGroupSize = 20
        Me.GetModbusTcp().PollRateOverride = 1000
        Me.GetModbusTcp().SwapBytes = True
        Me.GetModbusTcp().SwapWords = False
        Me.GetModbusTcp().TcpipPort = CType(502US, UShort)
        Me.GetModbusTcp().TimeOut = 3000
        Me.GetModbusTcp().UnitId = CType(247, Byte)
        '
        'BackgroundWorkerConnect
        '
        Me.GetConnectionTimer().Interval = 1000
        '
        'BackgroundWorkerWrite
        '
        Me.GetTimerForScan().Interval = 2000
        '
        'frmAnalogInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1359, 701)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1375, 740)
        Me.MinimumSize = New System.Drawing.Size(1375, 740)
        Me.Name = "frmAnalogInput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.panlButton.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.imgConnect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel426.ResumeLayout(False)
        Me.Panel426.PerformLayout()
        CType(Me.GetModbusRtuDriver(), System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel425.ResumeLayout(False)
        Me.Panel425.PerformLayout()
        Me.Panel424.ResumeLayout(False)
        Me.Panel424.PerformLayout()
        Me.Panel423.ResumeLayout(False)
        Me.Panel423.PerformLayout()
        Me.Panel422.ResumeLayout(False)
        Me.Panel422.PerformLayout()
        Me.Panel421.ResumeLayout(False)
        Me.Panel421.PerformLayout()
        Me.Panel420.ResumeLayout(False)
        Me.Panel420.PerformLayout()
        Me.Panel419.ResumeLayout(False)
        Me.Panel419.PerformLayout()
        Me.Panel418.ResumeLayout(False)
        Me.Panel418.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel417.ResumeLayout(False)
        Me.Panel417.PerformLayout()
        Me.Panel416.ResumeLayout(False)
        Me.Panel416.PerformLayout()
        Me.Panel415.ResumeLayout(False)
        Me.Panel415.PerformLayout()
        Me.Panel414.ResumeLayout(False)
        Me.Panel414.PerformLayout()
        Me.Panel413.ResumeLayout(False)
        Me.Panel413.PerformLayout()
        Me.Panel412.ResumeLayout(False)
        Me.Panel412.PerformLayout()
        Me.Panel411.ResumeLayout(False)
        Me.Panel411.PerformLayout()
        Me.Panel410.ResumeLayout(False)
        Me.Panel410.PerformLayout()
        Me.Panel409.ResumeLayout(False)
        Me.Panel409.PerformLayout()
        Me.Panel49.ResumeLayout(False)
        Me.Panel49.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel408.ResumeLayout(False)
        Me.Panel408.PerformLayout()
        Me.Panel407.ResumeLayout(False)
        Me.Panel407.PerformLayout()
        Me.Panel406.ResumeLayout(False)
        Me.Panel406.PerformLayout()
        Me.Panel405.ResumeLayout(False)
        Me.Panel405.PerformLayout()
        Me.Panel404.ResumeLayout(False)
        Me.Panel404.PerformLayout()
        Me.Panel402.ResumeLayout(False)
        Me.Panel402.PerformLayout()
        Me.Panel403.ResumeLayout(False)
        Me.Panel403.PerformLayout()
        Me.Panel401.ResumeLayout(False)
        Me.Panel401.PerformLayout()
        Me.Panel400.ResumeLayout(False)
        Me.Panel400.PerformLayout()
        CType(Me.GetModbusTcp(), System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
