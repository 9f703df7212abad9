Partial Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Private Sub InitializeComponent()
        _components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.panlMain = New System.Windows.Forms.Panel()
        Me.toolStrip = New System.Windows.Forms.ToolStrip()
        Me.toolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuStrip = New System.Windows.Forms.MenuStrip()
        Me.fileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.toolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.viewMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.windowsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.helpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.panlConnection = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.panlTcpIp = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtIP = New System.Windows.Forms.TextBox()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.panlSerial = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbPorts = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbBaudRate = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbDatabits = New System.Windows.Forms.ComboBox()
        Me.cmbStopBits = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbParity = New System.Windows.Forms.ComboBox()
        Me.lblSituationConnection = New System.Windows.Forms.Label()
        Me.btnConnect = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblModem = New System.Windows.Forms.Label()
        Me.cmbModem = New System.Windows.Forms.ComboBox()
        Me.lblRTUModel = New System.Windows.Forms.Label()
        Me.lbPasswordLevel2 = New AdvancedHMIControls.BasicLabel()
        Me.ModbusRtu = New AdvancedHMIDrivers.ModbusRTUCom(Me._components)
        Me.LabelDO = New System.Windows.Forms.Label()
        Me.lbPasswordLevel1 = New AdvancedHMIControls.BasicLabel()
        Me.lblAI = New AdvancedHMIControls.BasicLabel()
        Me.lblId = New AdvancedHMIControls.BasicLabel()
        Me.LabelAI = New System.Windows.Forms.Label()
        Me.lblDI = New AdvancedHMIControls.BasicLabel()
        Me.LabelDI = New System.Windows.Forms.Label()
        Me.lblDO = New AdvancedHMIControls.BasicLabel()
        Me.panelMenu = New System.Windows.Forms.Panel()
        Me.panlButton = New System.Windows.Forms.Panel()
        Me.panlSettingLogin = New System.Windows.Forms.Panel()
        Me.btnCancelSettingLogin = New System.Windows.Forms.Button()
        Me.lblSettingError = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtSettingLogin = New System.Windows.Forms.TextBox()
        Me.btnLoginSettingLogin = New System.Windows.Forms.Button()
        Me.cmbSettingLogin = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.panluserAndPassExport = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnCancelForExport = New System.Windows.Forms.Button()
        Me.LblImAndEx = New System.Windows.Forms.Label()
        Me.txtPassForExport = New System.Windows.Forms.TextBox()
        Me.btnLoginForExport = New System.Windows.Forms.Button()
        Me.cmbUserForExport = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.panlLoginDigitalOutputLogin = New System.Windows.Forms.Panel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblError = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtPass = New System.Windows.Forms.TextBox()
        Me.btnLogin = New System.Windows.Forms.Button()
        Me.cmbUser = New System.Windows.Forms.ComboBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.btnDigitalInput = New FormChangeButton()
        Me.btnSetting = New FormChangeButton()
        Me.btnAnalogInput = New FormChangeButton()
        Me.btnImport_Export = New System.Windows.Forms.Button()
        Me.btnDigitaloutput = New FormChangeButton()
        Me.panlcalibration = New System.Windows.Forms.Panel()
        Me.btnCancelLogincalibration = New System.Windows.Forms.Button()
        Me.lblLoginCalibrationError = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtLogincalibration = New System.Windows.Forms.TextBox()
        Me.btnLogincalibration = New System.Windows.Forms.Button()
        Me.cmbLogincalibration = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btnCallibration = New FormChangeButton()
        Me.ConnectionTimer = New System.Windows.Forms.Timer(Me._components)
        Me.TimerForLabel = New System.Windows.Forms.Timer(Me._components)
        Me.PollTimer = New System.Windows.Forms.Timer(Me._components)
        Me.ModbusTcpCom = New AdvancedHMIDrivers.ModbusTCPCom(Me._components)
        Me.toolStripBtnEventLog = New System.Windows.Forms.ToolStripButton()
        Me.toolStripBtnLog = New System.Windows.Forms.ToolStripButton()
        Me.toolStripBtnHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.manageUsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenLogFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.exitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DigitalInputsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DigitalOutputsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalogInputsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColibrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EventLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportAndExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.aboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRefreshOfCom = New System.Windows.Forms.Button()
        Me.imgConnect = New System.Windows.Forms.PictureBox()
        Me.imgRTU = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.panlMain.SuspendLayout()
        Me.toolStrip.SuspendLayout()
        Me.menuStrip.SuspendLayout()
        Me.TableLayoutPanel.SuspendLayout()
        Me.panlConnection.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.panlTcpIp.SuspendLayout()
        Me.panlSerial.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ModbusRtu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelMenu.SuspendLayout()
        Me.panlButton.SuspendLayout()
        Me.panlSettingLogin.SuspendLayout()
        Me.panluserAndPassExport.SuspendLayout()
        Me.panlLoginDigitalOutputLogin.SuspendLayout()
        Me.panlcalibration.SuspendLayout()
        CType(Me.ModbusTcpCom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgConnect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgRTU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panlMain
        '
        Me.panlMain.Controls.Add(Me.toolStrip)
        Me.panlMain.Controls.Add(Me.menuStrip)
        Me.panlMain.Controls.Add(Me.TableLayoutPanel)
        Me.panlMain.Location = New System.Drawing.Point(0, 0)
        Me.panlMain.Name = "panlMain"
        Me.panlMain.Size = New System.Drawing.Size(1184, 696)
        Me.panlMain.TabIndex = 95
        '
        'toolStrip
        '
        Me.toolStrip.AutoSize = False
        Me.toolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripBtnEventLog, Me.toolStripBtnLog, Me.toolStripSeparator8, Me.toolStripBtnHelp, Me.ToolStripButton1})
        Me.toolStrip.Location = New System.Drawing.Point(0, 30)
        Me.toolStrip.Name = "toolStrip"
        Me.toolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.toolStrip.Size = New System.Drawing.Size(1184, 30)
        Me.toolStrip.TabIndex = 217
        Me.toolStrip.Text = "Log Panel"
        '
        'toolStripSeparator8
        '
        Me.toolStripSeparator8.ForeColor = System.Drawing.Color.Black
        Me.toolStripSeparator8.Name = "toolStripSeparator8"
        Me.toolStripSeparator8.Size = New System.Drawing.Size(6, 30)
        '
        'menuStrip
        '
        Me.menuStrip.AutoSize = False
        Me.menuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.fileMenu, Me.viewMenu, Me.windowsMenu, Me.helpMenu})
        Me.menuStrip.Location = New System.Drawing.Point(0, 0)
        Me.menuStrip.MdiWindowListItem = Me.windowsMenu
        Me.menuStrip.Name = "menuStrip"
        Me.menuStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.menuStrip.Size = New System.Drawing.Size(1184, 30)
        Me.menuStrip.TabIndex = 96
        Me.menuStrip.Text = "MenuStrip1"
        '
        'fileMenu
        '
        Me.fileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.manageUsersToolStripMenuItem, Me.toolStripSeparator4, Me.OpenLogFileToolStripMenuItem, Me.toolStripSeparator7, Me.exitToolStripMenuItem})
        Me.fileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.fileMenu.Name = "fileMenu"
        Me.fileMenu.Size = New System.Drawing.Size(37, 26)
        Me.fileMenu.Text = "&File"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(193, 6)
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(193, 6)
        '
        'toolStripSeparator7
        '
        Me.toolStripSeparator7.Name = "toolStripSeparator7"
        Me.toolStripSeparator7.Size = New System.Drawing.Size(193, 6)
        '
        'viewMenu
        '
        Me.viewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolBarToolStripMenuItem})
        Me.viewMenu.Name = "viewMenu"
        Me.viewMenu.Size = New System.Drawing.Size(44, 26)
        Me.viewMenu.Text = "&View"
        '
        'toolBarToolStripMenuItem
        '
        Me.toolBarToolStripMenuItem.CheckOnClick = True
        Me.toolBarToolStripMenuItem.Name = "toolBarToolStripMenuItem"
        Me.toolBarToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.toolBarToolStripMenuItem.Text = "&Log Panel"
        '
        'windowsMenu
        '
        Me.windowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DigitalInputsToolStripMenuItem, Me.DigitalOutputsToolStripMenuItem, Me.AnalogInputsToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.ToolStripSeparator10, Me.ColibrationToolStripMenuItem, Me.ToolStripSeparator11, Me.EventLogToolStripMenuItem, Me.ImportAndExportToolStripMenuItem})
        Me.windowsMenu.Enabled = False
        Me.windowsMenu.Name = "windowsMenu"
        Me.windowsMenu.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.windowsMenu.Size = New System.Drawing.Size(68, 26)
        Me.windowsMenu.Text = "Features"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(201, 6)
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(201, 6)
        '
        'helpMenu
        '
        Me.helpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.aboutToolStripMenuItem, Me.ToolStripSeparator2, Me.UserManualToolStripMenuItem})
        Me.helpMenu.Name = "helpMenu"
        Me.helpMenu.Size = New System.Drawing.Size(44, 26)
        Me.helpMenu.Text = "&Help"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(179, 6)
        '
        'TableLayoutPanel
        '
        Me.TableLayoutPanel.ColumnCount = 2
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.27273!))
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 72.72727!))
        Me.TableLayoutPanel.Controls.Add(Me.panlConnection, 0, 0)
        Me.TableLayoutPanel.Controls.Add(Me.panelMenu, 1, 0)
        Me.TableLayoutPanel.Location = New System.Drawing.Point(0, 60)
        Me.TableLayoutPanel.Name = "TableLayoutPanel"
        Me.TableLayoutPanel.RowCount = 1
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel.Size = New System.Drawing.Size(1181, 633)
        Me.TableLayoutPanel.TabIndex = 92
        '
        'panlConnection
        '
        Me.panlConnection.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panlConnection.Controls.Add(Me.GroupBox1)
        Me.panlConnection.Controls.Add(Me.GroupBox3)
        Me.panlConnection.Location = New System.Drawing.Point(3, 3)
        Me.panlConnection.Name = "panlConnection"
        Me.panlConnection.Size = New System.Drawing.Size(316, 627)
        Me.panlConnection.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.panlTcpIp)
        Me.GroupBox1.Controls.Add(Me.panlSerial)
        Me.GroupBox1.Controls.Add(Me.imgConnect)
        Me.GroupBox1.Controls.Add(Me.lblSituationConnection)
        Me.GroupBox1.Controls.Add(Me.btnConnect)
        Me.GroupBox1.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.GroupBox1.ForeColor = System.Drawing.Color.SeaShell
        Me.GroupBox1.Location = New System.Drawing.Point(12, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(275, 350)
        Me.GroupBox1.TabIndex = 61
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Connection"
        '
        'panlTcpIp
        '
        Me.panlTcpIp.Controls.Add(Me.Label1)
        Me.panlTcpIp.Controls.Add(Me.Label18)
        Me.panlTcpIp.Controls.Add(Me.txtIP)
        Me.panlTcpIp.Controls.Add(Me.txtPort)
        Me.panlTcpIp.Location = New System.Drawing.Point(8, 58)
        Me.panlTcpIp.Name = "panlTcpIp"
        Me.panlTcpIp.Size = New System.Drawing.Size(257, 233)
        Me.panlTcpIp.TabIndex = 216
        Me.panlTcpIp.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumAquamarine
        Me.Label1.Location = New System.Drawing.Point(12, 87)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 19)
        Me.Label1.TabIndex = 130
        Me.Label1.Text = "IP Address"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.MediumAquamarine
        Me.Label18.Location = New System.Drawing.Point(12, 119)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 19)
        Me.Label18.TabIndex = 131
        Me.Label18.Text = "Port"
        Me.Label18.Visible = False
        '
        'txtIP
        '
        Me.txtIP.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIP.Location = New System.Drawing.Point(125, 84)
        Me.txtIP.Name = "txtIP"
        Me.txtIP.Size = New System.Drawing.Size(117, 26)
        Me.txtIP.TabIndex = 133
        Me.txtIP.Text = "127.0.0.1"
        '
        'txtPort
        '
        Me.txtPort.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPort.Location = New System.Drawing.Point(125, 116)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(77, 26)
        Me.txtPort.TabIndex = 132
        Me.txtPort.Text = "502"
        Me.txtPort.Visible = False
        '
        'panlSerial
        '
        Me.panlSerial.Controls.Add(Me.Label2)
        Me.panlSerial.Controls.Add(Me.cmbPorts)
        Me.panlSerial.Controls.Add(Me.btnRefreshOfCom)
        Me.panlSerial.Controls.Add(Me.Label3)
        Me.panlSerial.Controls.Add(Me.cmbBaudRate)
        Me.panlSerial.Controls.Add(Me.Label4)
        Me.panlSerial.Controls.Add(Me.cmbDatabits)
        Me.panlSerial.Controls.Add(Me.cmbStopBits)
        Me.panlSerial.Controls.Add(Me.Label5)
        Me.panlSerial.Controls.Add(Me.Label6)
        Me.panlSerial.Controls.Add(Me.cmbParity)
        Me.panlSerial.Location = New System.Drawing.Point(8, 58)
        Me.panlSerial.Name = "panlSerial"
        Me.panlSerial.Size = New System.Drawing.Size(257, 233)
        Me.panlSerial.TabIndex = 119
        Me.panlSerial.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MediumAquamarine
        Me.Label2.Location = New System.Drawing.Point(6, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 19)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Port"
        '
        'cmbPorts
        '
        Me.cmbPorts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPorts.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPorts.FormattingEnabled = True
        Me.cmbPorts.Location = New System.Drawing.Point(152, 5)
        Me.cmbPorts.Name = "cmbPorts"
        Me.cmbPorts.Size = New System.Drawing.Size(97, 27)
        Me.cmbPorts.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MediumAquamarine
        Me.Label3.Location = New System.Drawing.Point(6, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 19)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "BaudRate"
        '
        'cmbBaudRate
        '
        Me.cmbBaudRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBaudRate.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBaudRate.FormattingEnabled = True
        Me.cmbBaudRate.Items.AddRange(New Object() {"1200", "9600", "19200", "38400"})
        Me.cmbBaudRate.Location = New System.Drawing.Point(152, 37)
        Me.cmbBaudRate.Name = "cmbBaudRate"
        Me.cmbBaudRate.Size = New System.Drawing.Size(97, 27)
        Me.cmbBaudRate.TabIndex = 46
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MediumAquamarine
        Me.Label4.Location = New System.Drawing.Point(6, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 19)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "DataBits"
        '
        'cmbDatabits
        '
        Me.cmbDatabits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDatabits.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDatabits.FormattingEnabled = True
        Me.cmbDatabits.Items.AddRange(New Object() {"5", "6", "7", "8"})
        Me.cmbDatabits.Location = New System.Drawing.Point(152, 69)
        Me.cmbDatabits.Name = "cmbDatabits"
        Me.cmbDatabits.Size = New System.Drawing.Size(97, 27)
        Me.cmbDatabits.TabIndex = 48
        '
        'cmbStopBits
        '
        Me.cmbStopBits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStopBits.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbStopBits.FormattingEnabled = True
        Me.cmbStopBits.Items.AddRange(New Object() {"One", "1.5", "2"})
        Me.cmbStopBits.Location = New System.Drawing.Point(152, 133)
        Me.cmbStopBits.Name = "cmbStopBits"
        Me.cmbStopBits.Size = New System.Drawing.Size(97, 27)
        Me.cmbStopBits.TabIndex = 52
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MediumAquamarine
        Me.Label5.Location = New System.Drawing.Point(6, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 19)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "Parity"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MediumAquamarine
        Me.Label6.Location = New System.Drawing.Point(6, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 19)
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "StopBits"
        '
        'cmbParity
        '
        Me.cmbParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParity.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParity.FormattingEnabled = True
        Me.cmbParity.Items.AddRange(New Object() {"None", "Even", "Odd"})
        Me.cmbParity.Location = New System.Drawing.Point(152, 101)
        Me.cmbParity.Name = "cmbParity"
        Me.cmbParity.Size = New System.Drawing.Size(97, 27)
        Me.cmbParity.TabIndex = 50
        '
        'lblSituationConnection
        '
        Me.lblSituationConnection.AutoSize = True
        Me.lblSituationConnection.BackColor = System.Drawing.Color.Black
        Me.lblSituationConnection.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSituationConnection.ForeColor = System.Drawing.Color.Red
        Me.lblSituationConnection.Location = New System.Drawing.Point(6, 27)
        Me.lblSituationConnection.Name = "lblSituationConnection"
        Me.lblSituationConnection.Size = New System.Drawing.Size(94, 21)
        Me.lblSituationConnection.TabIndex = 117
        Me.lblSituationConnection.Text = "DISCONNECT"
        '
        'btnConnect
        '
        Me.btnConnect.BackColor = System.Drawing.Color.PaleTurquoise
        Me.btnConnect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConnect.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConnect.ForeColor = System.Drawing.Color.Black
        Me.btnConnect.Location = New System.Drawing.Point(64, 303)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(146, 36)
        Me.btnConnect.TabIndex = 55
        Me.btnConnect.Text = "Connect"
        Me.btnConnect.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblModem)
        Me.GroupBox3.Controls.Add(Me.cmbModem)
        Me.GroupBox3.Controls.Add(Me.imgRTU)
        Me.GroupBox3.Controls.Add(Me.lblRTUModel)
        Me.GroupBox3.Controls.Add(Me.lbPasswordLevel2)
        Me.GroupBox3.Controls.Add(Me.LabelDO)
        Me.GroupBox3.Controls.Add(Me.lbPasswordLevel1)
        Me.GroupBox3.Controls.Add(Me.lblAI)
        Me.GroupBox3.Controls.Add(Me.lblId)
        Me.GroupBox3.Controls.Add(Me.LabelAI)
        Me.GroupBox3.Controls.Add(Me.lblDI)
        Me.GroupBox3.Controls.Add(Me.LabelDI)
        Me.GroupBox3.Controls.Add(Me.lblDO)
        Me.GroupBox3.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.GroupBox3.ForeColor = System.Drawing.Color.SeaShell
        Me.GroupBox3.Location = New System.Drawing.Point(12, 356)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(275, 259)
        Me.GroupBox3.TabIndex = 87
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Data Example"
        '
        'lblModem
        '
        Me.lblModem.AutoSize = True
        Me.lblModem.Location = New System.Drawing.Point(8, 30)
        Me.lblModem.Name = "lblModem"
        Me.lblModem.Size = New System.Drawing.Size(67, 19)
        Me.lblModem.TabIndex = 95
        Me.lblModem.Text = "Modem:"
        Me.lblModem.Visible = False
        '
        'cmbModem
        '
        Me.cmbModem.BackColor = System.Drawing.Color.LightBlue
        Me.cmbModem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbModem.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.cmbModem.FormattingEnabled = True
        Me.cmbModem.Items.AddRange(New Object() {"None", "Slave", "Master", "Databit 7", "Databit 6"})
        Me.cmbModem.Location = New System.Drawing.Point(81, 27)
        Me.cmbModem.Name = "cmbModem"
        Me.cmbModem.Size = New System.Drawing.Size(183, 27)
        Me.cmbModem.TabIndex = 94
        Me.cmbModem.Visible = False
        '
        'lblRTUModel
        '
        Me.lblRTUModel.AutoSize = True
        Me.lblRTUModel.Location = New System.Drawing.Point(70, 218)
        Me.lblRTUModel.Name = "lblRTUModel"
        Me.lblRTUModel.Size = New System.Drawing.Size(0, 19)
        Me.lblRTUModel.TabIndex = 81
        '
        'lbPasswordLevel2
        '
        Me.lbPasswordLevel2.AutoSize = True
        Me.lbPasswordLevel2.BackColor = System.Drawing.Color.Black
        Me.lbPasswordLevel2.BooleanDisplay = AdvancedHMIControls.BasicLabel.BooleanDisplayOption.TrueFalse
        Me.lbPasswordLevel2.ComComponent = Me.ModbusRtu
        Me.lbPasswordLevel2.DisplayAsTime = False
        Me.lbPasswordLevel2.Font = New System.Drawing.Font("GHEA Grapalat", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbPasswordLevel2.ForeColor = System.Drawing.Color.Black
        Me.lbPasswordLevel2.Highlight = False
        Me.lbPasswordLevel2.HighlightColor = System.Drawing.Color.Red
        Me.lbPasswordLevel2.HighlightForeColor = System.Drawing.Color.White
        Me.lbPasswordLevel2.HighlightKeyCharacter = Global.Microsoft.VisualBasic.ChrW(63281)
        Me.lbPasswordLevel2.InterpretValueAsBCD = False
        Me.lbPasswordLevel2.KeypadAlphaNumeric = False
        Me.lbPasswordLevel2.KeypadFont = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.lbPasswordLevel2.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.lbPasswordLevel2.KeypadMaxValue = CType(0, Long)
        Me.lbPasswordLevel2.KeypadMinValue = CType(0, Long)
        Me.lbPasswordLevel2.KeypadScaleFactor = 1.0R
        Me.lbPasswordLevel2.KeypadShowCurrentValue = False
        Me.lbPasswordLevel2.KeypadText = Nothing
        Me.lbPasswordLevel2.KeypadWidth = 300
        Me.lbPasswordLevel2.Location = New System.Drawing.Point(209, 61)
        Me.lbPasswordLevel2.Name = "lbPasswordLevel2"
        Me.lbPasswordLevel2.NumericFormat = Nothing
        Me.lbPasswordLevel2.PLCAddressKeypad = ""
        Me.lbPasswordLevel2.PLCAddressValue = "E-306"
        Me.lbPasswordLevel2.PollRate = 0
        Me.lbPasswordLevel2.Size = New System.Drawing.Size(0, 20)
        Me.lbPasswordLevel2.TabIndex = 93
        Me.lbPasswordLevel2.Value = ""
        Me.lbPasswordLevel2.ValueLeftPadCharacter = CType(" ", Char)
        Me.lbPasswordLevel2.ValueLeftPadLength = 0
        Me.lbPasswordLevel2.ValuePrefix = Nothing
        Me.lbPasswordLevel2.ValueScaleFactor = 1.0R
        Me.lbPasswordLevel2.ValueSuffix = Nothing
        Me.lbPasswordLevel2.ValueToSubtractFrom = 0.0!
        '
        'ModbusRtu
        '
        Me.ModbusRtu.BaudRate = 19200
        Me.ModbusRtu.DataBits = 8
        Me.ModbusRtu.DisableSubscriptions = False
        Me.ModbusRtu.EnableLogging = False
        Me.ModbusRtu.IniFileName = ""
        Me.ModbusRtu.IniFileSection = Nothing
        Me.ModbusRtu.MaxReadGroupSize = 20
        Me.ModbusRtu.Parity = System.IO.Ports.Parity.None
        Me.ModbusRtu.PollRateOverride = 2000
        Me.ModbusRtu.PortName = ""
        Me.ModbusRtu.StationAddress = CType(1, Byte)
        Me.ModbusRtu.StopBits = System.IO.Ports.StopBits.One
        Me.ModbusRtu.SwapBytes = True
        Me.ModbusRtu.SwapWords = False
        Me.ModbusRtu.TimeOut = 100
        '
        'LabelDO
        '
        Me.LabelDO.AutoSize = True
        Me.LabelDO.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDO.Location = New System.Drawing.Point(170, 135)
        Me.LabelDO.Name = "LabelDO"
        Me.LabelDO.Size = New System.Drawing.Size(39, 19)
        Me.LabelDO.TabIndex = 70
        Me.LabelDO.Text = "DO:D3"
        Me.LabelDO.Visible = False
        '
        'lbPasswordLevel1
        '
        Me.lbPasswordLevel1.AutoSize = True
        Me.lbPasswordLevel1.BackColor = System.Drawing.Color.Black
        Me.lbPasswordLevel1.BooleanDisplay = AdvancedHMIControls.BasicLabel.BooleanDisplayOption.TrueFalse
        Me.lbPasswordLevel1.ComComponent = Me.ModbusRtu
        Me.lbPasswordLevel1.DisplayAsTime = False
        Me.lbPasswordLevel1.Font = New System.Drawing.Font("GHEA Grapalat", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbPasswordLevel1.ForeColor = System.Drawing.Color.Black
        Me.lbPasswordLevel1.Highlight = False
        Me.lbPasswordLevel1.HighlightColor = System.Drawing.Color.Red
        Me.lbPasswordLevel1.HighlightForeColor = System.Drawing.Color.White
        Me.lbPasswordLevel1.HighlightKeyCharacter = Global.Microsoft.VisualBasic.ChrW(63281)
        Me.lbPasswordLevel1.InterpretValueAsBCD = False
        Me.lbPasswordLevel1.KeypadAlphaNumeric = False
        Me.lbPasswordLevel1.KeypadFont = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.lbPasswordLevel1.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.lbPasswordLevel1.KeypadMaxValue = CType(0, Long)
        Me.lbPasswordLevel1.KeypadMinValue = CType(0, Long)
        Me.lbPasswordLevel1.KeypadScaleFactor = 1.0R
        Me.lbPasswordLevel1.KeypadShowCurrentValue = False
        Me.lbPasswordLevel1.KeypadText = Nothing
        Me.lbPasswordLevel1.KeypadWidth = 300
        Me.lbPasswordLevel1.Location = New System.Drawing.Point(17, 58)
        Me.lbPasswordLevel1.Name = "lbPasswordLevel1"
        Me.lbPasswordLevel1.NumericFormat = Nothing
        Me.lbPasswordLevel1.PLCAddressKeypad = ""
        Me.lbPasswordLevel1.PLCAddressValue = "E-291"
        Me.lbPasswordLevel1.PollRate = 0
        Me.lbPasswordLevel1.Size = New System.Drawing.Size(0, 20)
        Me.lbPasswordLevel1.TabIndex = 92
        Me.lbPasswordLevel1.Value = ""
        Me.lbPasswordLevel1.ValueLeftPadCharacter = CType(" ", Char)
        Me.lbPasswordLevel1.ValueLeftPadLength = 0
        Me.lbPasswordLevel1.ValuePrefix = Nothing
        Me.lbPasswordLevel1.ValueScaleFactor = 1.0R
        Me.lbPasswordLevel1.ValueSuffix = Nothing
        Me.lbPasswordLevel1.ValueToSubtractFrom = 0.0!
        '
        'lblAI
        '
        Me.lblAI.AutoSize = True
        Me.lblAI.BackColor = System.Drawing.Color.Transparent
        Me.lblAI.BooleanDisplay = AdvancedHMIControls.BasicLabel.BooleanDisplayOption.TrueFalse
        Me.lblAI.ComComponent = Me.ModbusRtu
        Me.lblAI.DisplayAsTime = False
        Me.lblAI.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAI.ForeColor = System.Drawing.Color.Black
        Me.lblAI.Highlight = False
        Me.lblAI.HighlightColor = System.Drawing.Color.Red
        Me.lblAI.HighlightForeColor = System.Drawing.Color.White
        Me.lblAI.HighlightKeyCharacter = Global.Microsoft.VisualBasic.ChrW(63281)
        Me.lblAI.InterpretValueAsBCD = False
        Me.lblAI.KeypadAlphaNumeric = False
        Me.lblAI.KeypadFont = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.lblAI.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.lblAI.KeypadMaxValue = CType(0, Long)
        Me.lblAI.KeypadMinValue = CType(0, Long)
        Me.lblAI.KeypadScaleFactor = 1.0R
        Me.lblAI.KeypadShowCurrentValue = False
        Me.lblAI.KeypadText = Nothing
        Me.lblAI.KeypadWidth = 300
        Me.lblAI.Location = New System.Drawing.Point(221, 169)
        Me.lblAI.Name = "lblAI"
        Me.lblAI.NumericFormat = Nothing
        Me.lblAI.PLCAddressKeypad = ""
        Me.lblAI.PLCAddressValue = "DO:258"
        Me.lblAI.PollRate = 0
        Me.lblAI.Size = New System.Drawing.Size(0, 19)
        Me.lblAI.TabIndex = 79
        Me.lblAI.Value = ""
        Me.lblAI.ValueLeftPadCharacter = CType(" ", Char)
        Me.lblAI.ValueLeftPadLength = 0
        Me.lblAI.ValuePrefix = Nothing
        Me.lblAI.ValueScaleFactor = 1.0R
        Me.lblAI.ValueSuffix = Nothing
        Me.lblAI.ValueToSubtractFrom = 0.0!
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.BackColor = System.Drawing.Color.Transparent
        Me.lblId.BooleanDisplay = AdvancedHMIControls.BasicLabel.BooleanDisplayOption.TrueFalse
        Me.lblId.ComComponent = Me.ModbusRtu
        Me.lblId.DisplayAsTime = False
        Me.lblId.ForeColor = System.Drawing.Color.Black
        Me.lblId.Highlight = False
        Me.lblId.HighlightColor = System.Drawing.Color.Red
        Me.lblId.HighlightForeColor = System.Drawing.Color.White
        Me.lblId.HighlightKeyCharacter = Global.Microsoft.VisualBasic.ChrW(63281)
        Me.lblId.InterpretValueAsBCD = False
        Me.lblId.KeypadAlphaNumeric = False
        Me.lblId.KeypadFont = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.lblId.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.lblId.KeypadMaxValue = CType(0, Long)
        Me.lblId.KeypadMinValue = CType(0, Long)
        Me.lblId.KeypadScaleFactor = 1.0R
        Me.lblId.KeypadShowCurrentValue = False
        Me.lblId.KeypadText = Nothing
        Me.lblId.KeypadWidth = 300
        Me.lblId.Location = New System.Drawing.Point(116, 61)
        Me.lblId.Name = "lblId"
        Me.lblId.NumericFormat = Nothing
        Me.lblId.PLCAddressKeypad = ""
        Me.lblId.PLCAddressValue = "DO:3328"
        Me.lblId.PollRate = 0
        Me.lblId.Size = New System.Drawing.Size(0, 19)
        Me.lblId.TabIndex = 80
        Me.lblId.Value = ""
        Me.lblId.ValueLeftPadCharacter = CType(" ", Char)
        Me.lblId.ValueLeftPadLength = 0
        Me.lblId.ValuePrefix = Nothing
        Me.lblId.ValueScaleFactor = 1.0R
        Me.lblId.ValueSuffix = Nothing
        Me.lblId.ValueToSubtractFrom = 0.0!
        '
        'LabelAI
        '
        Me.LabelAI.AutoSize = True
        Me.LabelAI.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAI.Location = New System.Drawing.Point(172, 169)
        Me.LabelAI.Name = "LabelAI"
        Me.LabelAI.Size = New System.Drawing.Size(32, 19)
        Me.LabelAI.TabIndex = 71
        Me.LabelAI.Text = "AI:0"
        Me.LabelAI.Visible = False
        '
        'lblDI
        '
        Me.lblDI.AutoSize = True
        Me.lblDI.BackColor = System.Drawing.Color.Transparent
        Me.lblDI.BooleanDisplay = AdvancedHMIControls.BasicLabel.BooleanDisplayOption.TrueFalse
        Me.lblDI.ComComponent = Me.ModbusRtu
        Me.lblDI.DisplayAsTime = False
        Me.lblDI.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDI.ForeColor = System.Drawing.Color.Black
        Me.lblDI.Highlight = False
        Me.lblDI.HighlightColor = System.Drawing.Color.Red
        Me.lblDI.HighlightForeColor = System.Drawing.Color.White
        Me.lblDI.HighlightKeyCharacter = Global.Microsoft.VisualBasic.ChrW(63281)
        Me.lblDI.InterpretValueAsBCD = False
        Me.lblDI.KeypadAlphaNumeric = False
        Me.lblDI.KeypadFont = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.lblDI.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.lblDI.KeypadMaxValue = CType(0, Long)
        Me.lblDI.KeypadMinValue = CType(0, Long)
        Me.lblDI.KeypadScaleFactor = 1.0R
        Me.lblDI.KeypadShowCurrentValue = False
        Me.lblDI.KeypadText = Nothing
        Me.lblDI.KeypadWidth = 300
        Me.lblDI.Location = New System.Drawing.Point(221, 102)
        Me.lblDI.Name = "lblDI"
        Me.lblDI.NumericFormat = Nothing
        Me.lblDI.PLCAddressKeypad = ""
        Me.lblDI.PLCAddressValue = "DO:4036"
        Me.lblDI.PollRate = 0
        Me.lblDI.Size = New System.Drawing.Size(0, 19)
        Me.lblDI.TabIndex = 76
        Me.lblDI.Value = ""
        Me.lblDI.ValueLeftPadCharacter = CType(" ", Char)
        Me.lblDI.ValueLeftPadLength = 0
        Me.lblDI.ValuePrefix = Nothing
        Me.lblDI.ValueScaleFactor = 1.0R
        Me.lblDI.ValueSuffix = Nothing
        Me.lblDI.ValueToSubtractFrom = 0.0!
        '
        'LabelDI
        '
        Me.LabelDI.AutoSize = True
        Me.LabelDI.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDI.Location = New System.Drawing.Point(171, 102)
        Me.LabelDI.Name = "LabelDI"
        Me.LabelDI.Size = New System.Drawing.Size(32, 19)
        Me.LabelDI.TabIndex = 69
        Me.LabelDI.Text = "DI:0"
        Me.LabelDI.Visible = False
        '
        'lblDO
        '
        Me.lblDO.AutoSize = True
        Me.lblDO.BackColor = System.Drawing.Color.Transparent
        Me.lblDO.BooleanDisplay = AdvancedHMIControls.BasicLabel.BooleanDisplayOption.TrueFalse
        Me.lblDO.ComComponent = Me.ModbusRtu
        Me.lblDO.DisplayAsTime = False
        Me.lblDO.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDO.ForeColor = System.Drawing.Color.Black
        Me.lblDO.Highlight = False
        Me.lblDO.HighlightColor = System.Drawing.Color.Red
        Me.lblDO.HighlightForeColor = System.Drawing.Color.White
        Me.lblDO.HighlightKeyCharacter = Global.Microsoft.VisualBasic.ChrW(63281)
        Me.lblDO.InterpretValueAsBCD = False
        Me.lblDO.KeypadAlphaNumeric = False
        Me.lblDO.KeypadFont = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.lblDO.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.lblDO.KeypadMaxValue = CType(0, Long)
        Me.lblDO.KeypadMinValue = CType(0, Long)
        Me.lblDO.KeypadScaleFactor = 1.0R
        Me.lblDO.KeypadShowCurrentValue = False
        Me.lblDO.KeypadText = Nothing
        Me.lblDO.KeypadWidth = 300
        Me.lblDO.Location = New System.Drawing.Point(221, 135)
        Me.lblDO.Name = "lblDO"
        Me.lblDO.NumericFormat = Nothing
        Me.lblDO.PLCAddressKeypad = ""
        Me.lblDO.PLCAddressValue = "DO:4040"
        Me.lblDO.PollRate = 0
        Me.lblDO.Size = New System.Drawing.Size(0, 19)
        Me.lblDO.TabIndex = 77
        Me.lblDO.Value = ""
        Me.lblDO.ValueLeftPadCharacter = CType(" ", Char)
        Me.lblDO.ValueLeftPadLength = 0
        Me.lblDO.ValuePrefix = Nothing
        Me.lblDO.ValueScaleFactor = 1.0R
        Me.lblDO.ValueSuffix = Nothing
        Me.lblDO.ValueToSubtractFrom = 0.0!
        '
        'panelMenu
        '
        Me.panelMenu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panelMenu.Controls.Add(Me.panlButton)
        Me.panelMenu.Cursor = System.Windows.Forms.Cursors.Default
        Me.panelMenu.Location = New System.Drawing.Point(325, 3)
        Me.panelMenu.Name = "panelMenu"
        Me.panelMenu.Size = New System.Drawing.Size(853, 627)
        Me.panelMenu.TabIndex = 1
        '
        'panlButton
        '
        Me.panlButton.Controls.Add(Me.panlSettingLogin)
        Me.panlButton.Controls.Add(Me.panluserAndPassExport)
        Me.panlButton.Controls.Add(Me.panlLoginDigitalOutputLogin)
        Me.panlButton.Controls.Add(Me.btnDigitalInput)
        Me.panlButton.Controls.Add(Me.btnSetting)
        Me.panlButton.Controls.Add(Me.btnAnalogInput)
        Me.panlButton.Controls.Add(Me.btnImport_Export)
        Me.panlButton.Controls.Add(Me.btnDigitaloutput)
        Me.panlButton.Controls.Add(Me.panlcalibration)
        Me.panlButton.Controls.Add(Me.btnCallibration)
        Me.panlButton.Location = New System.Drawing.Point(31, 2)
        Me.panlButton.Name = "panlButton"
        Me.panlButton.Size = New System.Drawing.Size(792, 618)
        Me.panlButton.TabIndex = 214
        '
        'panlSettingLogin
        '
        Me.panlSettingLogin.BackColor = System.Drawing.Color.Gainsboro
        Me.panlSettingLogin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panlSettingLogin.Controls.Add(Me.PictureBox4)
        Me.panlSettingLogin.Controls.Add(Me.btnCancelSettingLogin)
        Me.panlSettingLogin.Controls.Add(Me.lblSettingError)
        Me.panlSettingLogin.Controls.Add(Me.Label10)
        Me.panlSettingLogin.Controls.Add(Me.txtSettingLogin)
        Me.panlSettingLogin.Controls.Add(Me.btnLoginSettingLogin)
        Me.panlSettingLogin.Controls.Add(Me.cmbSettingLogin)
        Me.panlSettingLogin.Controls.Add(Me.Label11)
        Me.panlSettingLogin.Controls.Add(Me.Label12)
        Me.panlSettingLogin.Location = New System.Drawing.Point(398, 227)
        Me.panlSettingLogin.Name = "panlSettingLogin"
        Me.panlSettingLogin.Size = New System.Drawing.Size(380, 220)
        Me.panlSettingLogin.TabIndex = 199
        Me.panlSettingLogin.Visible = False
        '
        'btnCancelSettingLogin
        '
        Me.btnCancelSettingLogin.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCancelSettingLogin.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.btnCancelSettingLogin.Location = New System.Drawing.Point(182, 142)
        Me.btnCancelSettingLogin.Name = "btnCancelSettingLogin"
        Me.btnCancelSettingLogin.Size = New System.Drawing.Size(110, 40)
        Me.btnCancelSettingLogin.TabIndex = 10
        Me.btnCancelSettingLogin.Text = "Cancel"
        Me.btnCancelSettingLogin.UseVisualStyleBackColor = True
        '
        'lblSettingError
        '
        Me.lblSettingError.AutoSize = True
        Me.lblSettingError.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSettingError.ForeColor = System.Drawing.Color.Red
        Me.lblSettingError.Location = New System.Drawing.Point(65, 189)
        Me.lblSettingError.Name = "lblSettingError"
        Me.lblSettingError.Size = New System.Drawing.Size(0, 19)
        Me.lblSettingError.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 14.25!)
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(71, 7)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(270, 42)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "SETTING PAGE"
        '
        'txtSettingLogin
        '
        Me.txtSettingLogin.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.txtSettingLogin.Location = New System.Drawing.Point(133, 100)
        Me.txtSettingLogin.Name = "txtSettingLogin"
        Me.txtSettingLogin.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSettingLogin.Size = New System.Drawing.Size(121, 27)
        Me.txtSettingLogin.TabIndex = 5
        '
        'btnLoginSettingLogin
        '
        Me.btnLoginSettingLogin.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnLoginSettingLogin.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.btnLoginSettingLogin.Location = New System.Drawing.Point(59, 142)
        Me.btnLoginSettingLogin.Name = "btnLoginSettingLogin"
        Me.btnLoginSettingLogin.Size = New System.Drawing.Size(110, 40)
        Me.btnLoginSettingLogin.TabIndex = 4
        Me.btnLoginSettingLogin.Text = "Login"
        Me.btnLoginSettingLogin.UseVisualStyleBackColor = True
        '
        'cmbSettingLogin
        '
        Me.cmbSettingLogin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSettingLogin.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.cmbSettingLogin.FormattingEnabled = True
        Me.cmbSettingLogin.Items.AddRange(New Object() {"Quavito", "MFG", "SLC5001WIZ1412-BJ"})
        Me.cmbSettingLogin.Location = New System.Drawing.Point(133, 65)
        Me.cmbSettingLogin.Name = "cmbSettingLogin"
        Me.cmbSettingLogin.Size = New System.Drawing.Size(121, 27)
        Me.cmbSettingLogin.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("GHEA Grapalat", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(22, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 20)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Password"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.Label12.Location = New System.Drawing.Point(22, 68)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(78, 19)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "User Name"
        '
        'panluserAndPassExport
        '
        Me.panluserAndPassExport.BackColor = System.Drawing.Color.Gainsboro
        Me.panluserAndPassExport.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panluserAndPassExport.Controls.Add(Me.PictureBox3)
        Me.panluserAndPassExport.Controls.Add(Me.Label7)
        Me.panluserAndPassExport.Controls.Add(Me.btnCancelForExport)
        Me.panluserAndPassExport.Controls.Add(Me.LblImAndEx)
        Me.panluserAndPassExport.Controls.Add(Me.txtPassForExport)
        Me.panluserAndPassExport.Controls.Add(Me.btnLoginForExport)
        Me.panluserAndPassExport.Controls.Add(Me.cmbUserForExport)
        Me.panluserAndPassExport.Controls.Add(Me.Label8)
        Me.panluserAndPassExport.Controls.Add(Me.Label9)
        Me.panluserAndPassExport.Location = New System.Drawing.Point(12, 451)
        Me.panluserAndPassExport.Name = "panluserAndPassExport"
        Me.panluserAndPassExport.Size = New System.Drawing.Size(380, 164)
        Me.panluserAndPassExport.TabIndex = 210
        Me.panluserAndPassExport.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 14.25!)
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(72, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(270, 42)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "SETTING PAGE"
        '
        'btnCancelForExport
        '
        Me.btnCancelForExport.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCancelForExport.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.btnCancelForExport.Location = New System.Drawing.Point(232, 98)
        Me.btnCancelForExport.Name = "btnCancelForExport"
        Me.btnCancelForExport.Size = New System.Drawing.Size(110, 40)
        Me.btnCancelForExport.TabIndex = 10
        Me.btnCancelForExport.Text = "Cancel"
        Me.btnCancelForExport.UseVisualStyleBackColor = True
        '
        'LblImAndEx
        '
        Me.LblImAndEx.AutoSize = True
        Me.LblImAndEx.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.LblImAndEx.ForeColor = System.Drawing.Color.Red
        Me.LblImAndEx.Location = New System.Drawing.Point(65, 139)
        Me.LblImAndEx.Name = "LblImAndEx"
        Me.LblImAndEx.Size = New System.Drawing.Size(0, 19)
        Me.LblImAndEx.TabIndex = 8
        '
        'txtPassForExport
        '
        Me.txtPassForExport.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.txtPassForExport.Location = New System.Drawing.Point(183, 70)
        Me.txtPassForExport.Name = "txtPassForExport"
        Me.txtPassForExport.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassForExport.Size = New System.Drawing.Size(121, 27)
        Me.txtPassForExport.TabIndex = 5
        '
        'btnLoginForExport
        '
        Me.btnLoginForExport.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnLoginForExport.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.btnLoginForExport.Location = New System.Drawing.Point(109, 98)
        Me.btnLoginForExport.Name = "btnLoginForExport"
        Me.btnLoginForExport.Size = New System.Drawing.Size(110, 40)
        Me.btnLoginForExport.TabIndex = 4
        Me.btnLoginForExport.Text = "Login"
        Me.btnLoginForExport.UseVisualStyleBackColor = True
        '
        'cmbUserForExport
        '
        Me.cmbUserForExport.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUserForExport.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.cmbUserForExport.FormattingEnabled = True
        Me.cmbUserForExport.Items.AddRange(New Object() {"Quavito", "MFG", "SLC5001WIZ1412-BJ"})
        Me.cmbUserForExport.Location = New System.Drawing.Point(183, 42)
        Me.cmbUserForExport.Name = "cmbUserForExport"
        Me.cmbUserForExport.Size = New System.Drawing.Size(121, 27)
        Me.cmbUserForExport.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.Label8.Location = New System.Drawing.Point(72, 73)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 19)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Password"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.Label9.Location = New System.Drawing.Point(72, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 19)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "User Name"
        '
        'panlLoginDigitalOutputLogin
        '
        Me.panlLoginDigitalOutputLogin.BackColor = System.Drawing.Color.Gainsboro
        Me.panlLoginDigitalOutputLogin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panlLoginDigitalOutputLogin.Controls.Add(Me.PictureBox1)
        Me.panlLoginDigitalOutputLogin.Controls.Add(Me.btnCancel)
        Me.panlLoginDigitalOutputLogin.Controls.Add(Me.lblError)
        Me.panlLoginDigitalOutputLogin.Controls.Add(Me.Label20)
        Me.panlLoginDigitalOutputLogin.Controls.Add(Me.txtPass)
        Me.panlLoginDigitalOutputLogin.Controls.Add(Me.btnLogin)
        Me.panlLoginDigitalOutputLogin.Controls.Add(Me.cmbUser)
        Me.panlLoginDigitalOutputLogin.Controls.Add(Me.Label127)
        Me.panlLoginDigitalOutputLogin.Controls.Add(Me.Label128)
        Me.panlLoginDigitalOutputLogin.Location = New System.Drawing.Point(398, 3)
        Me.panlLoginDigitalOutputLogin.Name = "panlLoginDigitalOutputLogin"
        Me.panlLoginDigitalOutputLogin.Size = New System.Drawing.Size(380, 220)
        Me.panlLoginDigitalOutputLogin.TabIndex = 198
        Me.panlLoginDigitalOutputLogin.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCancel.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.btnCancel.Location = New System.Drawing.Point(182, 142)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(110, 40)
        Me.btnCancel.TabIndex = 10
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lblError
        '
        Me.lblError.AutoSize = True
        Me.lblError.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lblError.ForeColor = System.Drawing.Color.Red
        Me.lblError.Location = New System.Drawing.Point(65, 189)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(0, 19)
        Me.lblError.TabIndex = 8
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 14.25!)
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(71, 7)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(265, 42)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "STATUS PAGE"
        '
        'txtPass
        '
        Me.txtPass.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.txtPass.Location = New System.Drawing.Point(133, 100)
        Me.txtPass.Name = "txtPass"
        Me.txtPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPass.Size = New System.Drawing.Size(121, 27)
        Me.txtPass.TabIndex = 5
        '
        'btnLogin
        '
        Me.btnLogin.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnLogin.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.btnLogin.Location = New System.Drawing.Point(59, 142)
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.Size = New System.Drawing.Size(110, 40)
        Me.btnLogin.TabIndex = 4
        Me.btnLogin.Text = "Login"
        Me.btnLogin.UseVisualStyleBackColor = True
        '
        'cmbUser
        '
        Me.cmbUser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUser.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.cmbUser.FormattingEnabled = True
        Me.cmbUser.Items.AddRange(New Object() {"Quavito", "MFG", "SLC5001WIZ1412-BJ"})
        Me.cmbUser.Location = New System.Drawing.Point(133, 65)
        Me.cmbUser.Name = "cmbUser"
        Me.cmbUser.Size = New System.Drawing.Size(121, 27)
        Me.cmbUser.TabIndex = 2
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.Label127.Location = New System.Drawing.Point(22, 104)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(74, 19)
        Me.Label127.TabIndex = 1
        Me.Label127.Text = "Password"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.Label128.Location = New System.Drawing.Point(22, 68)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(78, 19)
        Me.Label128.TabIndex = 0
        Me.Label128.Text = "User Name"
        '
        'btnDigitalInput
        '
        Me.btnDigitalInput.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnDigitalInput.ComComponent = Nothing
        Me.btnDigitalInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnDigitalInput.Enabled = False
        Me.btnDigitalInput.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDigitalInput.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDigitalInput.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDigitalInput.FormToOpen = Nothing
        Me.btnDigitalInput.KeypadWidth = 300
        Me.btnDigitalInput.Location = New System.Drawing.Point(12, 3)
        Me.btnDigitalInput.Name = "btnDigitalInput"
        Me.btnDigitalInput.Passcode = Nothing
        Me.btnDigitalInput.PasswordChar = False
        Me.btnDigitalInput.PLCAddressVisible = ""
        Me.btnDigitalInput.Size = New System.Drawing.Size(380, 220)
        Me.btnDigitalInput.TabIndex = 88
        Me.btnDigitalInput.Text = "Digital input"
        Me.btnDigitalInput.UseVisualStyleBackColor = False
        '
        'btnSetting
        '
        Me.btnSetting.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnSetting.ComComponent = Nothing
        Me.btnSetting.Enabled = False
        Me.btnSetting.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetting.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetting.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSetting.FormToOpen = Nothing
        Me.btnSetting.KeypadWidth = 300
        Me.btnSetting.Location = New System.Drawing.Point(398, 227)
        Me.btnSetting.Name = "btnSetting"
        Me.btnSetting.Passcode = Nothing
        Me.btnSetting.PasswordChar = False
        Me.btnSetting.PLCAddressVisible = ""
        Me.btnSetting.Size = New System.Drawing.Size(380, 220)
        Me.btnSetting.TabIndex = 91
        Me.btnSetting.Text = "Setting"
        Me.btnSetting.UseVisualStyleBackColor = False
        '
        'btnAnalogInput
        '
        Me.btnAnalogInput.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btnAnalogInput.ComComponent = Nothing
        Me.btnAnalogInput.Enabled = False
        Me.btnAnalogInput.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAnalogInput.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnalogInput.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAnalogInput.FormToOpen = Nothing
        Me.btnAnalogInput.KeypadWidth = 300
        Me.btnAnalogInput.Location = New System.Drawing.Point(12, 227)
        Me.btnAnalogInput.Name = "btnAnalogInput"
        Me.btnAnalogInput.Passcode = Nothing
        Me.btnAnalogInput.PasswordChar = False
        Me.btnAnalogInput.PLCAddressVisible = ""
        Me.btnAnalogInput.Size = New System.Drawing.Size(380, 220)
        Me.btnAnalogInput.TabIndex = 90
        Me.btnAnalogInput.Text = "Analog input"
        Me.btnAnalogInput.UseVisualStyleBackColor = False
        '
        'btnImport_Export
        '
        Me.btnImport_Export.BackColor = System.Drawing.Color.PowderBlue
        Me.btnImport_Export.Enabled = False
        Me.btnImport_Export.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImport_Export.Font = New System.Drawing.Font("Times New Roman", 20.25!)
        Me.btnImport_Export.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnImport_Export.Location = New System.Drawing.Point(12, 451)
        Me.btnImport_Export.Name = "btnImport_Export"
        Me.btnImport_Export.Size = New System.Drawing.Size(380, 41)
        Me.btnImport_Export.TabIndex = 202
        Me.btnImport_Export.Text = "Import and Export"
        Me.btnImport_Export.UseVisualStyleBackColor = False
        '
        'btnDigitaloutput
        '
        Me.btnDigitaloutput.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btnDigitaloutput.ComComponent = Nothing
        Me.btnDigitaloutput.Enabled = False
        Me.btnDigitaloutput.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDigitaloutput.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDigitaloutput.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDigitaloutput.FormToOpen = Nothing
        Me.btnDigitaloutput.KeypadWidth = 300
        Me.btnDigitaloutput.Location = New System.Drawing.Point(398, 3)
        Me.btnDigitaloutput.Name = "btnDigitaloutput"
        Me.btnDigitaloutput.Passcode = Nothing
        Me.btnDigitaloutput.PasswordChar = False
        Me.btnDigitaloutput.PLCAddressVisible = ""
        Me.btnDigitaloutput.Size = New System.Drawing.Size(380, 220)
        Me.btnDigitaloutput.TabIndex = 89
        Me.btnDigitaloutput.Text = "Digital output"
        Me.btnDigitaloutput.UseVisualStyleBackColor = False
        '
        'panlcalibration
        '
        Me.panlcalibration.BackColor = System.Drawing.Color.Gainsboro
        Me.panlcalibration.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panlcalibration.Controls.Add(Me.PictureBox2)
        Me.panlcalibration.Controls.Add(Me.btnCancelLogincalibration)
        Me.panlcalibration.Controls.Add(Me.lblLoginCalibrationError)
        Me.panlcalibration.Controls.Add(Me.Label14)
        Me.panlcalibration.Controls.Add(Me.txtLogincalibration)
        Me.panlcalibration.Controls.Add(Me.btnLogincalibration)
        Me.panlcalibration.Controls.Add(Me.cmbLogincalibration)
        Me.panlcalibration.Controls.Add(Me.Label15)
        Me.panlcalibration.Controls.Add(Me.Label16)
        Me.panlcalibration.Location = New System.Drawing.Point(398, 451)
        Me.panlcalibration.Name = "panlcalibration"
        Me.panlcalibration.Size = New System.Drawing.Size(380, 164)
        Me.panlcalibration.TabIndex = 200
        Me.panlcalibration.Visible = False
        '
        'btnCancelLogincalibration
        '
        Me.btnCancelLogincalibration.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCancelLogincalibration.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.btnCancelLogincalibration.Location = New System.Drawing.Point(232, 98)
        Me.btnCancelLogincalibration.Name = "btnCancelLogincalibration"
        Me.btnCancelLogincalibration.Size = New System.Drawing.Size(110, 40)
        Me.btnCancelLogincalibration.TabIndex = 10
        Me.btnCancelLogincalibration.Text = "Cancel"
        Me.btnCancelLogincalibration.UseVisualStyleBackColor = True
        '
        'lblLoginCalibrationError
        '
        Me.lblLoginCalibrationError.AutoSize = True
        Me.lblLoginCalibrationError.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lblLoginCalibrationError.ForeColor = System.Drawing.Color.Red
        Me.lblLoginCalibrationError.Location = New System.Drawing.Point(65, 139)
        Me.lblLoginCalibrationError.Name = "lblLoginCalibrationError"
        Me.lblLoginCalibrationError.Size = New System.Drawing.Size(0, 19)
        Me.lblLoginCalibrationError.TabIndex = 8
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 14.25!)
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(72, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(279, 42)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "CALIBRATION PAGE"
        '
        'txtLogincalibration
        '
        Me.txtLogincalibration.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.txtLogincalibration.Location = New System.Drawing.Point(183, 70)
        Me.txtLogincalibration.Name = "txtLogincalibration"
        Me.txtLogincalibration.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtLogincalibration.Size = New System.Drawing.Size(121, 27)
        Me.txtLogincalibration.TabIndex = 5
        '
        'btnLogincalibration
        '
        Me.btnLogincalibration.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnLogincalibration.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.btnLogincalibration.Location = New System.Drawing.Point(109, 98)
        Me.btnLogincalibration.Name = "btnLogincalibration"
        Me.btnLogincalibration.Size = New System.Drawing.Size(110, 40)
        Me.btnLogincalibration.TabIndex = 4
        Me.btnLogincalibration.Text = "Login"
        Me.btnLogincalibration.UseVisualStyleBackColor = True
        '
        'cmbLogincalibration
        '
        Me.cmbLogincalibration.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLogincalibration.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.cmbLogincalibration.FormattingEnabled = True
        Me.cmbLogincalibration.Items.AddRange(New Object() {"Quavito", "MFG", "SLC5001WIZ1412-BJ"})
        Me.cmbLogincalibration.Location = New System.Drawing.Point(183, 42)
        Me.cmbLogincalibration.Name = "cmbLogincalibration"
        Me.cmbLogincalibration.Size = New System.Drawing.Size(121, 27)
        Me.cmbLogincalibration.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.Label15.Location = New System.Drawing.Point(72, 73)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(74, 19)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Password"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 12.75!)
        Me.Label16.Location = New System.Drawing.Point(72, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(78, 19)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "User Name"
        '
        'btnCallibration
        '
        Me.btnCallibration.BackColor = System.Drawing.Color.PowderBlue
        Me.btnCallibration.ComComponent = Nothing
        Me.btnCallibration.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCallibration.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCallibration.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCallibration.FormToOpen = Nothing
        Me.btnCallibration.KeypadWidth = 300
        Me.btnCallibration.Location = New System.Drawing.Point(398, 451)
        Me.btnCallibration.Name = "btnCallibration"
        Me.btnCallibration.Passcode = Nothing
        Me.btnCallibration.PasswordChar = False
        Me.btnCallibration.PLCAddressVisible = ""
        Me.btnCallibration.Size = New System.Drawing.Size(380, 41)
        Me.btnCallibration.TabIndex = 94
        Me.btnCallibration.Text = "Calibration"
        Me.btnCallibration.UseVisualStyleBackColor = False
        '
        'ConnectionTimer
        '
        Me.ConnectionTimer.Interval = 2000
        '
        'TimerForLabel
        '
        Me.TimerForLabel.Interval = 800
        '
        'PollTimer
        '
        Me.PollTimer.Interval = 40
        '
        'ModbusTcpCom
        '
        Me.ModbusTcpCom.DisableSubscriptions = False
        Me.ModbusTcpCom.IniFileName = ""
        Me.ModbusTcpCom.IniFileSection = Nothing
        Me.ModbusTcpCom.IPAddress = ""
        Me.ModbusTcpCom.MaxReadGroupSize = 20
        Me.ModbusTcpCom.PollRateOverride = 2000
        Me.ModbusTcpCom.SwapBytes = True
        Me.ModbusTcpCom.SwapWords = False
        Me.ModbusTcpCom.TcpipPort = CType(502, UShort)
        Me.ModbusTcpCom.TimeOut = 500
        Me.ModbusTcpCom.UnitId = CType(247, Byte)
        '
        'toolStripBtnEventLog
        '
        Me.toolStripBtnEventLog.AutoSize = False
        Me.toolStripBtnEventLog.AutoToolTip = False
        Me.toolStripBtnEventLog.BackColor = System.Drawing.Color.Black
        Me.toolStripBtnEventLog.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolStripBtnEventLog.Enabled = False
        Me.toolStripBtnEventLog.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.toolStripBtnEventLog.Image = Global.App.Images.ImageResources.BitmapResource14()
        Me.toolStripBtnEventLog.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.toolStripBtnEventLog.Name = "toolStripBtnEventLog"
        Me.toolStripBtnEventLog.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.toolStripBtnEventLog.Size = New System.Drawing.Size(30, 30)
        Me.toolStripBtnEventLog.Text = "EventLog"
        Me.toolStripBtnEventLog.ToolTipText = "EventLog"
        '
        'toolStripBtnLog
        '
        Me.toolStripBtnLog.AutoSize = False
        Me.toolStripBtnLog.AutoToolTip = False
        Me.toolStripBtnLog.BackColor = System.Drawing.Color.Black
        Me.toolStripBtnLog.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolStripBtnLog.Image = CType(resources.GetObject("toolStripBtnLog.Image"), System.Drawing.Image)
        Me.toolStripBtnLog.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolStripBtnLog.Name = "toolStripBtnLog"
        Me.toolStripBtnLog.Size = New System.Drawing.Size(30, 30)
        Me.toolStripBtnLog.Text = "OpenLogFiles"
        Me.toolStripBtnLog.ToolTipText = "OpenLogFiles"
        '
        'toolStripBtnHelp
        '
        Me.toolStripBtnHelp.AutoSize = False
        Me.toolStripBtnHelp.AutoToolTip = False
        Me.toolStripBtnHelp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.toolStripBtnHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolStripBtnHelp.Image = Global.App.Images.ImageResources.Help
        Me.toolStripBtnHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolStripBtnHelp.Name = "toolStripBtnHelp"
        Me.toolStripBtnHelp.Size = New System.Drawing.Size(30, 30)
        Me.toolStripBtnHelp.Text = "Help"
        Me.toolStripBtnHelp.ToolTipText = "User Manual Help"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.AutoSize = False
        Me.ToolStripButton1.AutoToolTip = False
        Me.ToolStripButton1.BackColor = System.Drawing.Color.Black
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = Global.App.Images.ImageResources.BitmapResource21()
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(30, 30)
        Me.ToolStripButton1.Text = "About"
        Me.ToolStripButton1.ToolTipText = "Help"
        '
        'manageUsersToolStripMenuItem
        '
        Me.manageUsersToolStripMenuItem.Image = CType(resources.GetObject("manageUsersToolStripMenuItem.Image"), System.Drawing.Image)
        Me.manageUsersToolStripMenuItem.Name = "manageUsersToolStripMenuItem"
        Me.manageUsersToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.manageUsersToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.manageUsersToolStripMenuItem.Text = "&Account Setting "
        '
        'OpenLogFileToolStripMenuItem
        '
        Me.OpenLogFileToolStripMenuItem.Image = CType(resources.GetObject("OpenLogFileToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenLogFileToolStripMenuItem.Name = "OpenLogFileToolStripMenuItem"
        Me.OpenLogFileToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.OpenLogFileToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.OpenLogFileToolStripMenuItem.Text = "Open Log &File "
        Me.OpenLogFileToolStripMenuItem.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        '
        'exitToolStripMenuItem
        '
        Me.exitToolStripMenuItem.Image = CType(resources.GetObject("exitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.exitToolStripMenuItem.Name = "exitToolStripMenuItem"
        Me.exitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.exitToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.exitToolStripMenuItem.Text = "E&xit"
        '
        'DigitalInputsToolStripMenuItem
        '
        Me.DigitalInputsToolStripMenuItem.Image = CType(resources.GetObject("DigitalInputsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DigitalInputsToolStripMenuItem.Name = "DigitalInputsToolStripMenuItem"
        Me.DigitalInputsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DigitalInputsToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.DigitalInputsToolStripMenuItem.Text = "Digital &Inputs"
        '
        'DigitalOutputsToolStripMenuItem
        '
        Me.DigitalOutputsToolStripMenuItem.Image = CType(resources.GetObject("DigitalOutputsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DigitalOutputsToolStripMenuItem.Name = "DigitalOutputsToolStripMenuItem"
        Me.DigitalOutputsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.DigitalOutputsToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.DigitalOutputsToolStripMenuItem.Text = "Digital &Ouputs"
        '
        'AnalogInputsToolStripMenuItem
        '
        Me.AnalogInputsToolStripMenuItem.Image = CType(resources.GetObject("AnalogInputsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AnalogInputsToolStripMenuItem.Name = "AnalogInputsToolStripMenuItem"
        Me.AnalogInputsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AnalogInputsToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.AnalogInputsToolStripMenuItem.Text = "Analog &Inputs"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Image = Global.App.Images.ImageResources.Settings
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.SettingsToolStripMenuItem.Text = "Se&ttings "
        '
        'ColibrationToolStripMenuItem
        '
        Me.ColibrationToolStripMenuItem.Image = CType(resources.GetObject("ColibrationToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ColibrationToolStripMenuItem.Name = "ColibrationToolStripMenuItem"
        Me.ColibrationToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ColibrationToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ColibrationToolStripMenuItem.Text = "&Calibration"
        '
        'EventLogToolStripMenuItem
        '
        Me.EventLogToolStripMenuItem.Image = Global.App.Images.ImageResources.BitmapResource14()
        Me.EventLogToolStripMenuItem.Name = "EventLogToolStripMenuItem"
        Me.EventLogToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.EventLogToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.EventLogToolStripMenuItem.Text = "Data and&&Event Logs "
        '
        'ImportAndExportToolStripMenuItem
        '
        Me.ImportAndExportToolStripMenuItem.Image = Global.App.Images.ImageResources.BitmapResource15()
        Me.ImportAndExportToolStripMenuItem.Name = "ImportAndExportToolStripMenuItem"
        Me.ImportAndExportToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.ImportAndExportToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ImportAndExportToolStripMenuItem.Text = "I&mport And Export"
        '
        'aboutToolStripMenuItem
        '
        Me.aboutToolStripMenuItem.Image = Global.App.Images.ImageResources.BitmapResource21()
        Me.aboutToolStripMenuItem.Name = "aboutToolStripMenuItem"
        Me.aboutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.aboutToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.aboutToolStripMenuItem.Text = "A&bout"
        '
        'UserManualToolStripMenuItem
        '
        Me.UserManualToolStripMenuItem.Image = CType(resources.GetObject("UserManualToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UserManualToolStripMenuItem.Name = "UserManualToolStripMenuItem"
        Me.UserManualToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.UserManualToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.UserManualToolStripMenuItem.Text = "&User Manual"
        '
        'btnRefreshOfCom
        '
        Me.btnRefreshOfCom.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefreshOfCom.ForeColor = System.Drawing.Color.Black
        Me.btnRefreshOfCom.Image = Global.App.Images.ImageResources.BitmapResource34()
        Me.btnRefreshOfCom.Location = New System.Drawing.Point(119, 5)
        Me.btnRefreshOfCom.Name = "btnRefreshOfCom"
        Me.btnRefreshOfCom.Size = New System.Drawing.Size(27, 27)
        Me.btnRefreshOfCom.TabIndex = 115
        Me.btnRefreshOfCom.UseVisualStyleBackColor = True
        '
        'imgConnect
        '
        Me.imgConnect.BackColor = System.Drawing.Color.Transparent
        Me.imgConnect.ErrorImage = Global.App.Images.ImageResources.Connect
        Me.imgConnect.Image = Global.App.Images.ImageResources.BitmapResource10()
        Me.imgConnect.Location = New System.Drawing.Point(218, 23)
        Me.imgConnect.Name = "imgConnect"
        Me.imgConnect.Size = New System.Drawing.Size(26, 26)
        Me.imgConnect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgConnect.TabIndex = 118
        Me.imgConnect.TabStop = False
        '
        'imgRTU
        '
        Me.imgRTU.ErrorImage = Nothing
        Me.imgRTU.InitialImage = Nothing
        Me.imgRTU.Location = New System.Drawing.Point(21, 89)
        Me.imgRTU.Name = "imgRTU"
        Me.imgRTU.Size = New System.Drawing.Size(143, 117)
        Me.imgRTU.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgRTU.TabIndex = 62
        Me.imgRTU.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = Global.App.Images.ImageResources._4984_ProgramUserSystemuserprogramuseraddaccount_icon__1_
        Me.PictureBox4.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(62, 62)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 14
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.App.Images.ImageResources._4984_ProgramUserSystemuserprogramuseraddaccount_icon__1_
        Me.PictureBox3.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(62, 62)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 14
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.App.Images.ImageResources._4984_ProgramUserSystemuserprogramuseraddaccount_icon__1_
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(62, 62)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.App.Images.ImageResources._4984_ProgramUserSystemuserprogramuseraddaccount_icon__1_
        Me.PictureBox2.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(62, 62)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 14
        Me.PictureBox2.TabStop = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1184, 696)
        Me.Controls.Add(Me.panlMain)
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(600, 200)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1200, 735)
        Me.MinimumSize = New System.Drawing.Size(1200, 726)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.panlMain.ResumeLayout(False)
        Me.toolStrip.ResumeLayout(False)
        Me.toolStrip.PerformLayout()
        Me.menuStrip.ResumeLayout(False)
        Me.menuStrip.PerformLayout()
        Me.TableLayoutPanel.ResumeLayout(False)
        Me.panlConnection.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.panlTcpIp.ResumeLayout(False)
        Me.panlTcpIp.PerformLayout()
        Me.panlSerial.ResumeLayout(False)
        Me.panlSerial.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ModbusRtu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelMenu.ResumeLayout(False)
        Me.panlButton.ResumeLayout(False)
        Me.panlSettingLogin.ResumeLayout(False)
        Me.panlSettingLogin.PerformLayout()
        Me.panluserAndPassExport.ResumeLayout(False)
        Me.panluserAndPassExport.PerformLayout()
        Me.panlLoginDigitalOutputLogin.ResumeLayout(False)
        Me.panlLoginDigitalOutputLogin.PerformLayout()
        Me.panlcalibration.ResumeLayout(False)
        Me.panlcalibration.PerformLayout()
        CType(Me.ModbusTcpCom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgConnect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgRTU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region

    Friend WithEvents ModbusRtu As AdvancedHMIDrivers.ModbusRTUCom
    Friend WithEvents ModbusTcpCom As AdvancedHMIDrivers.ModbusTCPCom
    Friend WithEvents ConnectionTimer As System.Windows.Forms.Timer
    Friend WithEvents TimerForLabel As System.Windows.Forms.Timer
    Friend WithEvents PollTimer As System.Windows.Forms.Timer

End Class
