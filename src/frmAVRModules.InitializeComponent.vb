' frmAVRModules' InitializeComponent (the first commit has none): the controls the code uses or handles, in the containers the code
' expects, with the presets it relies on; panels without positions flow their children.
Partial Class frmAVRModules
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.mainPanel = New System.Windows.Forms.Panel()
        Me.panlPic = New System.Windows.Forms.PictureBox()
        Me.panl310 = New System.Windows.Forms.FlowLayoutPanel()
        Me.BtnStartScan = New System.Windows.Forms.Button()
        Me.btnHoldingRegisters = New System.Windows.Forms.Button()
        Me.lbValue = New System.Windows.Forms.Label()
        Me.lbGain = New System.Windows.Forms.Label()
        Me.lbOffset = New System.Windows.Forms.Label()
        Me.lblDCOffset = New System.Windows.Forms.Label()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.btnResetDCOffset1 = New System.Windows.Forms.Button()
        Me.lblAI0 = New System.Windows.Forms.Label()
        Me.txtVoltageMin0 = New System.Windows.Forms.TextBox()
        Me.txtVoltageMax0 = New System.Windows.Forms.TextBox()
        Me.lblRtuAiMin0 = New System.Windows.Forms.Label()
        Me.lblRtuAiMax0 = New System.Windows.Forms.Label()
        Me.txtGain0 = New System.Windows.Forms.TextBox()
        Me.lblGain0 = New System.Windows.Forms.Label()
        Me.txtOffset0 = New System.Windows.Forms.TextBox()
        Me.lblOffset0 = New System.Windows.Forms.Label()
        Me.txtDCOffset0 = New System.Windows.Forms.TextBox()
        Me.lblDC_Offset0 = New System.Windows.Forms.Label()
        Me.lblAI1 = New System.Windows.Forms.Label()
        Me.txtVoltageMin1 = New System.Windows.Forms.TextBox()
        Me.txtVoltageMax1 = New System.Windows.Forms.TextBox()
        Me.lblRtuAiMin1 = New System.Windows.Forms.Label()
        Me.lblRtuAiMax1 = New System.Windows.Forms.Label()
        Me.txtGain1 = New System.Windows.Forms.TextBox()
        Me.lblGain1 = New System.Windows.Forms.Label()
        Me.txtOffset1 = New System.Windows.Forms.TextBox()
        Me.lblOffset1 = New System.Windows.Forms.Label()
        Me.txtDCOffset1 = New System.Windows.Forms.TextBox()
        Me.lblDC_Offset1 = New System.Windows.Forms.Label()
        Me.lblAI2 = New System.Windows.Forms.Label()
        Me.txtVoltageMin2 = New System.Windows.Forms.TextBox()
        Me.txtVoltageMax2 = New System.Windows.Forms.TextBox()
        Me.lblRtuAiMin2 = New System.Windows.Forms.Label()
        Me.lblRtuAiMax2 = New System.Windows.Forms.Label()
        Me.txtGain2 = New System.Windows.Forms.TextBox()
        Me.lblGain2 = New System.Windows.Forms.Label()
        Me.txtOffset2 = New System.Windows.Forms.TextBox()
        Me.lblOffset2 = New System.Windows.Forms.Label()
        Me.txtDCOffset2 = New System.Windows.Forms.TextBox()
        Me.lblDC_Offset2 = New System.Windows.Forms.Label()
        Me.lblAI3 = New System.Windows.Forms.Label()
        Me.txtVoltageMin3 = New System.Windows.Forms.TextBox()
        Me.txtVoltageMax3 = New System.Windows.Forms.TextBox()
        Me.lblRtuAiMin3 = New System.Windows.Forms.Label()
        Me.lblRtuAiMax3 = New System.Windows.Forms.Label()
        Me.txtGain3 = New System.Windows.Forms.TextBox()
        Me.lblGain3 = New System.Windows.Forms.Label()
        Me.txtOffset3 = New System.Windows.Forms.TextBox()
        Me.lblOffset3 = New System.Windows.Forms.Label()
        Me.txtDCOffset3 = New System.Windows.Forms.TextBox()
        Me.lblDC_Offset3 = New System.Windows.Forms.Label()
        Me.lblAI4 = New System.Windows.Forms.Label()
        Me.txtVoltageMin4 = New System.Windows.Forms.TextBox()
        Me.txtVoltageMax4 = New System.Windows.Forms.TextBox()
        Me.lblRtuAiMin4 = New System.Windows.Forms.Label()
        Me.lblRtuAiMax4 = New System.Windows.Forms.Label()
        Me.txtGain4 = New System.Windows.Forms.TextBox()
        Me.lblGain4 = New System.Windows.Forms.Label()
        Me.txtOffset4 = New System.Windows.Forms.TextBox()
        Me.lblOffset4 = New System.Windows.Forms.Label()
        Me.txtDCOffset4 = New System.Windows.Forms.TextBox()
        Me.lblDC_Offset4 = New System.Windows.Forms.Label()
        Me.lblAI5 = New System.Windows.Forms.Label()
        Me.txtVoltageMin5 = New System.Windows.Forms.TextBox()
        Me.txtVoltageMax5 = New System.Windows.Forms.TextBox()
        Me.lblRtuAiMin5 = New System.Windows.Forms.Label()
        Me.lblRtuAiMax5 = New System.Windows.Forms.Label()
        Me.txtGain5 = New System.Windows.Forms.TextBox()
        Me.lblGain5 = New System.Windows.Forms.Label()
        Me.txtOffset5 = New System.Windows.Forms.TextBox()
        Me.lblOffset5 = New System.Windows.Forms.Label()
        Me.txtDCOffset5 = New System.Windows.Forms.TextBox()
        Me.lblDC_Offset5 = New System.Windows.Forms.Label()
        Me.lblBaudRate = New System.Windows.Forms.Label()
        Me.txtBaudRate = New System.Windows.Forms.TextBox()
        Me.lblParity = New System.Windows.Forms.Label()
        Me.txtParity = New System.Windows.Forms.TextBox()
        Me.lblSB_Mode = New System.Windows.Forms.Label()
        Me.txtSB_Mode = New System.Windows.Forms.TextBox()
        Me.lblMB_address = New System.Windows.Forms.Label()
        Me.txtMB_address = New System.Windows.Forms.TextBox()
        Me.lblAI_Limit = New System.Windows.Forms.Label()
        Me.txtAI_Limit = New System.Windows.Forms.TextBox()
        Me.lblAI_MB_Starting_add = New System.Windows.Forms.Label()
        Me.txtAI_MB_Starting_add = New System.Windows.Forms.TextBox()
        Me.lblAO_MB_Starting_add = New System.Windows.Forms.Label()
        Me.txtAO_MB_Starting_add = New System.Windows.Forms.TextBox()
        Me.lblCT_Ratio = New System.Windows.Forms.Label()
        Me.txtCT_Ratio = New System.Windows.Forms.TextBox()
        Me.txtSerialNumber = New System.Windows.Forms.TextBox()
        Me.btnTakePic = New System.Windows.Forms.Button()
        Me.lblLocation = New System.Windows.Forms.Label()
        Me.panl320 = New System.Windows.Forms.Panel()
        Me.panlSettingAI320 = New System.Windows.Forms.FlowLayoutPanel()
        Me.panlSetting320 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnScanSetingDI = New System.Windows.Forms.Button()
        Me.lblBaudRateDI = New System.Windows.Forms.Label()
        Me.txtBaudRateDI = New System.Windows.Forms.TextBox()
        Me.lblParityDI = New System.Windows.Forms.Label()
        Me.txtParityDI = New System.Windows.Forms.TextBox()
        Me.lblSB_ModeDI = New System.Windows.Forms.Label()
        Me.txtSB_ModeDI = New System.Windows.Forms.TextBox()
        Me.lblMB_AddressDI = New System.Windows.Forms.Label()
        Me.txtMB_AddressDI = New System.Windows.Forms.TextBox()
        Me.lblDI_Debounce0 = New System.Windows.Forms.Label()
        Me.txtDI_Debounce0 = New System.Windows.Forms.TextBox()
        Me.lblDI_Debounce1 = New System.Windows.Forms.Label()
        Me.txtDI_Debounce1 = New System.Windows.Forms.TextBox()
        Me.lblDI_Debounce2 = New System.Windows.Forms.Label()
        Me.txtDI_Debounce2 = New System.Windows.Forms.TextBox()
        Me.lblDI_Debounce3 = New System.Windows.Forms.Label()
        Me.txtDI_Debounce3 = New System.Windows.Forms.TextBox()
        Me.lblDI_Debounce4 = New System.Windows.Forms.Label()
        Me.txtDI_Debounce4 = New System.Windows.Forms.TextBox()
        Me.lblDI_Debounce5 = New System.Windows.Forms.Label()
        Me.txtDI_Debounce5 = New System.Windows.Forms.TextBox()
        Me.lblDI_Debounce6 = New System.Windows.Forms.Label()
        Me.txtDI_Debounce6 = New System.Windows.Forms.TextBox()
        Me.lblDI_Debounce7 = New System.Windows.Forms.Label()
        Me.txtDI_Debounce7 = New System.Windows.Forms.TextBox()
        Me.lblDI_Debounce8 = New System.Windows.Forms.Label()
        Me.txtDI_Debounce8 = New System.Windows.Forms.TextBox()
        Me.lblDI_Debounce9 = New System.Windows.Forms.Label()
        Me.txtDI_Debounce9 = New System.Windows.Forms.TextBox()
        Me.lblDI_Debounce10 = New System.Windows.Forms.Label()
        Me.txtDI_Debounce10 = New System.Windows.Forms.TextBox()
        Me.lblDI_Debounce11 = New System.Windows.Forms.Label()
        Me.txtDI_Debounce11 = New System.Windows.Forms.TextBox()
        Me.lblDI_Debounce12 = New System.Windows.Forms.Label()
        Me.txtDI_Debounce12 = New System.Windows.Forms.TextBox()
        Me.lblDI_Debounce13 = New System.Windows.Forms.Label()
        Me.txtDI_Debounce13 = New System.Windows.Forms.TextBox()
        Me.lblDI_Debounce14 = New System.Windows.Forms.Label()
        Me.txtDI_Debounce14 = New System.Windows.Forms.TextBox()
        Me.lblDI_Debounce15 = New System.Windows.Forms.Label()
        Me.txtDI_Debounce15 = New System.Windows.Forms.TextBox()
        Me.lblDI_MB_Starting_add = New System.Windows.Forms.Label()
        Me.txtDI_MB_Starting_add = New System.Windows.Forms.TextBox()
        Me.lblAI_MB_Starting_add_DI = New System.Windows.Forms.Label()
        Me.txtAI_MB_Starting_add_DI = New System.Windows.Forms.TextBox()
        Me.lblAO_MB_Starting_add_DI = New System.Windows.Forms.Label()
        Me.txtAO_MB_Starting_add_DI = New System.Windows.Forms.TextBox()
        Me.PanlDI320 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnScan = New System.Windows.Forms.Button()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.panlButton320 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnDigitalInput320 = New System.Windows.Forms.Button()
        Me.btnSettingDigitalInput320 = New System.Windows.Forms.Button()
        Me.btnSettingAI320 = New System.Windows.Forms.Button()
        Me.panl330 = New System.Windows.Forms.Panel()
        Me.panlSettingAndAI330 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnScanAIPMU = New System.Windows.Forms.Button()
        Me.btnGetDataFromPMU = New System.Windows.Forms.Button()
        Me.lblBatteryvoltage = New System.Windows.Forms.Label()
        Me.lbltemperature = New System.Windows.Forms.Label()
        Me.lblNTC_Resistance = New System.Windows.Forms.Label()
        Me.lblBaudRatePMU = New System.Windows.Forms.Label()
        Me.lblParityPMU = New System.Windows.Forms.Label()
        Me.lblSB_ModePMU = New System.Windows.Forms.Label()
        Me.lblMB_AddressPMU = New System.Windows.Forms.Label()
        Me.lblResetBatteryHealth = New System.Windows.Forms.Label()
        Me.lblOffsetPMU = New System.Windows.Forms.Label()
        Me.panlDI330 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnScanPMU = New System.Windows.Forms.Button()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.PictureBox53 = New System.Windows.Forms.PictureBox()
        Me.PictureBox54 = New System.Windows.Forms.PictureBox()
        Me.PictureBox55 = New System.Windows.Forms.PictureBox()
        Me.PictureBox56 = New System.Windows.Forms.PictureBox()
        Me.PictureBox57 = New System.Windows.Forms.PictureBox()
        Me.PictureBox58 = New System.Windows.Forms.PictureBox()
        Me.PictureBox59 = New System.Windows.Forms.PictureBox()
        Me.PanlDO330 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnOn = New System.Windows.Forms.Button()
        Me.btnOff = New System.Windows.Forms.Button()
        Me.panlButton330 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnDigitalOutput330 = New System.Windows.Forms.Button()
        Me.btnDiditalInput = New System.Windows.Forms.Button()
        Me.btnSetting_AIInput = New System.Windows.Forms.Button()
        Me.panl340 = New System.Windows.Forms.Panel()
        Me.txtBaudRatePMU = New System.Windows.Forms.TextBox()
        Me.txtparityPMU = New System.Windows.Forms.TextBox()
        Me.txtSB_ModePMU = New System.Windows.Forms.TextBox()
        Me.txtMB_AddressPMU = New System.Windows.Forms.TextBox()
        Me.txtResetBatteryHealth = New System.Windows.Forms.TextBox()
        Me.txtOffsetPMU = New System.Windows.Forms.TextBox()
        Me.lblColibration = New System.Windows.Forms.FlowLayoutPanel()
        Me.lbBatteryvoltage = New System.Windows.Forms.Label()
        Me.txtMoltiMetrValue = New System.Windows.Forms.TextBox()
        Me.panlButtons340 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnDigitalOutput340 = New System.Windows.Forms.Button()
        Me.btnSettinds340 = New System.Windows.Forms.Button()
        Me.panlDO340 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnClose0 = New System.Windows.Forms.Button()
        Me.btnTrip0 = New System.Windows.Forms.Button()
        Me.btnClose1 = New System.Windows.Forms.Button()
        Me.btnTrip1 = New System.Windows.Forms.Button()
        Me.btnClose2 = New System.Windows.Forms.Button()
        Me.btnTrip2 = New System.Windows.Forms.Button()
        Me.panlSettings340 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnHoldingRegistersDO340 = New System.Windows.Forms.Button()
        Me.lblBaudRateDO = New System.Windows.Forms.Label()
        Me.txtBaudRateDO = New System.Windows.Forms.TextBox()
        Me.lblParityDO = New System.Windows.Forms.Label()
        Me.txtParityDO = New System.Windows.Forms.TextBox()
        Me.lblSB_ModeDO = New System.Windows.Forms.Label()
        Me.txtSB_ModeDO = New System.Windows.Forms.TextBox()
        Me.lblMB_AddressDO = New System.Windows.Forms.Label()
        Me.txtMB_AddressDO = New System.Windows.Forms.TextBox()
        Me.lblDO_Ontime_pulse0 = New System.Windows.Forms.Label()
        Me.txtDO_Ontime_pulse0 = New System.Windows.Forms.TextBox()
        Me.lblDO_Ontime_pulse1 = New System.Windows.Forms.Label()
        Me.txtDO_Ontime_pulse1 = New System.Windows.Forms.TextBox()
        Me.lblDO_Ontime_pulse2 = New System.Windows.Forms.Label()
        Me.txtDO_Ontime_pulse2 = New System.Windows.Forms.TextBox()
        Me.lblDO_Ontime_pulse3 = New System.Windows.Forms.Label()
        Me.txtDO_Ontime_pulse3 = New System.Windows.Forms.TextBox()
        Me.lblDO_Ontime_pulse4 = New System.Windows.Forms.Label()
        Me.txtDO_Ontime_pulse4 = New System.Windows.Forms.TextBox()
        Me.lblDO_Ontime_pulse5 = New System.Windows.Forms.Label()
        Me.txtDO_Ontime_pulse5 = New System.Windows.Forms.TextBox()
        Me.lblDO_MB_Starting_add_DO = New System.Windows.Forms.Label()
        Me.txtDO_MB_Starting_add_DO = New System.Windows.Forms.TextBox()
        Me.lblAI_MB_Starting_add_DO = New System.Windows.Forms.Label()
        Me.txtAI_MB_Starting_add_DO = New System.Windows.Forms.TextBox()
        Me.lblAO_MB_Starting_add_DO = New System.Windows.Forms.Label()
        Me.txtAO_MB_Starting_add_DO = New System.Windows.Forms.TextBox()
        Me.MainPanelAVR = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblConection = New System.Windows.Forms.Label()
        Me.lblSlaveAddress = New System.Windows.Forms.Label()
        Me.txtSlaveAddressSerial = New System.Windows.Forms.TextBox()
        Me.lblModel = New System.Windows.Forms.Label()
        Me.panlModel = New System.Windows.Forms.FlowLayoutPanel()
        Me.cmbModem = New System.Windows.Forms.ComboBox()
        Me.statusStrip = New System.Windows.Forms.StatusStrip()
        Me.ConnectStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.portStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripType = New System.Windows.Forms.ToolStripStatusLabel()
        Me.toolStrip = New System.Windows.Forms.ToolStrip()
        Me.toolStripBtnSettingPort = New System.Windows.Forms.ToolStripButton()
        Me.toolStripBtnConnect = New System.Windows.Forms.ToolStripButton()
        Me.menuStrip = New System.Windows.Forms.MenuStrip()
        Me.fileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.settingPortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.exitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.windowsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictuerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tileVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tileHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.closeAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.arrangeIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TimerForScan = New System.Windows.Forms.Timer(Me.components)
        Me.menuStrip.SuspendLayout()
        Me.toolStrip.SuspendLayout()
        Me.statusStrip.SuspendLayout()
        Me.MainPanelAVR.SuspendLayout()
        Me.panlModel.SuspendLayout()
        Me.mainPanel.SuspendLayout()
        Me.panl310.SuspendLayout()
        Me.panl320.SuspendLayout()
        Me.panlButton320.SuspendLayout()
        Me.PanlDI320.SuspendLayout()
        Me.panlSetting320.SuspendLayout()
        Me.panlSettingAI320.SuspendLayout()
        Me.panl330.SuspendLayout()
        Me.panlButton330.SuspendLayout()
        Me.PanlDO330.SuspendLayout()
        Me.panlDI330.SuspendLayout()
        Me.panlSettingAndAI330.SuspendLayout()
        Me.panl340.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainPanel
        '
        Me.mainPanel.Controls.Add(Me.panlPic)
        Me.mainPanel.Controls.Add(Me.panl310)
        Me.mainPanel.Controls.Add(Me.panl320)
        Me.mainPanel.Controls.Add(Me.panl330)
        Me.mainPanel.Controls.Add(Me.panl340)
        Me.mainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mainPanel.Name = "mainPanel"
        '
        'panlPic
        '
        Me.panlPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panlPic.Name = "panlPic"
        '
        'panl310
        '
        Me.panl310.Controls.Add(Me.BtnStartScan)
        Me.panl310.Controls.Add(Me.btnHoldingRegisters)
        Me.panl310.Controls.Add(Me.lbValue)
        Me.panl310.Controls.Add(Me.lbGain)
        Me.panl310.Controls.Add(Me.lbOffset)
        Me.panl310.Controls.Add(Me.lblDCOffset)
        Me.panl310.Controls.Add(Me.btnCalculate)
        Me.panl310.Controls.Add(Me.btnResetDCOffset1)
        Me.panl310.Controls.Add(Me.lblAI0)
        Me.panl310.Controls.Add(Me.txtVoltageMin0)
        Me.panl310.Controls.Add(Me.txtVoltageMax0)
        Me.panl310.Controls.Add(Me.lblRtuAiMin0)
        Me.panl310.Controls.Add(Me.lblRtuAiMax0)
        Me.panl310.Controls.Add(Me.txtGain0)
        Me.panl310.Controls.Add(Me.lblGain0)
        Me.panl310.Controls.Add(Me.txtOffset0)
        Me.panl310.Controls.Add(Me.lblOffset0)
        Me.panl310.Controls.Add(Me.txtDCOffset0)
        Me.panl310.Controls.Add(Me.lblDC_Offset0)
        Me.panl310.Controls.Add(Me.lblAI1)
        Me.panl310.Controls.Add(Me.txtVoltageMin1)
        Me.panl310.Controls.Add(Me.txtVoltageMax1)
        Me.panl310.Controls.Add(Me.lblRtuAiMin1)
        Me.panl310.Controls.Add(Me.lblRtuAiMax1)
        Me.panl310.Controls.Add(Me.txtGain1)
        Me.panl310.Controls.Add(Me.lblGain1)
        Me.panl310.Controls.Add(Me.txtOffset1)
        Me.panl310.Controls.Add(Me.lblOffset1)
        Me.panl310.Controls.Add(Me.txtDCOffset1)
        Me.panl310.Controls.Add(Me.lblDC_Offset1)
        Me.panl310.Controls.Add(Me.lblAI2)
        Me.panl310.Controls.Add(Me.txtVoltageMin2)
        Me.panl310.Controls.Add(Me.txtVoltageMax2)
        Me.panl310.Controls.Add(Me.lblRtuAiMin2)
        Me.panl310.Controls.Add(Me.lblRtuAiMax2)
        Me.panl310.Controls.Add(Me.txtGain2)
        Me.panl310.Controls.Add(Me.lblGain2)
        Me.panl310.Controls.Add(Me.txtOffset2)
        Me.panl310.Controls.Add(Me.lblOffset2)
        Me.panl310.Controls.Add(Me.txtDCOffset2)
        Me.panl310.Controls.Add(Me.lblDC_Offset2)
        Me.panl310.Controls.Add(Me.lblAI3)
        Me.panl310.Controls.Add(Me.txtVoltageMin3)
        Me.panl310.Controls.Add(Me.txtVoltageMax3)
        Me.panl310.Controls.Add(Me.lblRtuAiMin3)
        Me.panl310.Controls.Add(Me.lblRtuAiMax3)
        Me.panl310.Controls.Add(Me.txtGain3)
        Me.panl310.Controls.Add(Me.lblGain3)
        Me.panl310.Controls.Add(Me.txtOffset3)
        Me.panl310.Controls.Add(Me.lblOffset3)
        Me.panl310.Controls.Add(Me.txtDCOffset3)
        Me.panl310.Controls.Add(Me.lblDC_Offset3)
        Me.panl310.Controls.Add(Me.lblAI4)
        Me.panl310.Controls.Add(Me.txtVoltageMin4)
        Me.panl310.Controls.Add(Me.txtVoltageMax4)
        Me.panl310.Controls.Add(Me.lblRtuAiMin4)
        Me.panl310.Controls.Add(Me.lblRtuAiMax4)
        Me.panl310.Controls.Add(Me.txtGain4)
        Me.panl310.Controls.Add(Me.lblGain4)
        Me.panl310.Controls.Add(Me.txtOffset4)
        Me.panl310.Controls.Add(Me.lblOffset4)
        Me.panl310.Controls.Add(Me.txtDCOffset4)
        Me.panl310.Controls.Add(Me.lblDC_Offset4)
        Me.panl310.Controls.Add(Me.lblAI5)
        Me.panl310.Controls.Add(Me.txtVoltageMin5)
        Me.panl310.Controls.Add(Me.txtVoltageMax5)
        Me.panl310.Controls.Add(Me.lblRtuAiMin5)
        Me.panl310.Controls.Add(Me.lblRtuAiMax5)
        Me.panl310.Controls.Add(Me.txtGain5)
        Me.panl310.Controls.Add(Me.lblGain5)
        Me.panl310.Controls.Add(Me.txtOffset5)
        Me.panl310.Controls.Add(Me.lblOffset5)
        Me.panl310.Controls.Add(Me.txtDCOffset5)
        Me.panl310.Controls.Add(Me.lblDC_Offset5)
        Me.panl310.Controls.Add(Me.lblBaudRate)
        Me.panl310.Controls.Add(Me.txtBaudRate)
        Me.panl310.Controls.Add(Me.lblParity)
        Me.panl310.Controls.Add(Me.txtParity)
        Me.panl310.Controls.Add(Me.lblSB_Mode)
        Me.panl310.Controls.Add(Me.txtSB_Mode)
        Me.panl310.Controls.Add(Me.lblMB_address)
        Me.panl310.Controls.Add(Me.txtMB_address)
        Me.panl310.Controls.Add(Me.lblAI_Limit)
        Me.panl310.Controls.Add(Me.txtAI_Limit)
        Me.panl310.Controls.Add(Me.lblAI_MB_Starting_add)
        Me.panl310.Controls.Add(Me.txtAI_MB_Starting_add)
        Me.panl310.Controls.Add(Me.lblAO_MB_Starting_add)
        Me.panl310.Controls.Add(Me.txtAO_MB_Starting_add)
        Me.panl310.Controls.Add(Me.lblCT_Ratio)
        Me.panl310.Controls.Add(Me.txtCT_Ratio)
        Me.panl310.Controls.Add(Me.txtSerialNumber)
        Me.panl310.Controls.Add(Me.btnTakePic)
        Me.panl310.Controls.Add(Me.lblLocation)
        Me.panl310.AutoScroll = True
        Me.panl310.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panl310.Name = "panl310"
        Me.panl310.Visible = False
        '
        'BtnStartScan
        '
        Me.BtnStartScan.Name = "BtnStartScan"
        Me.BtnStartScan.Text = "SCAN"
        '
        'btnHoldingRegisters
        '
        Me.btnHoldingRegisters.Name = "btnHoldingRegisters"
        '
        'lbValue
        '
        Me.lbValue.Name = "lbValue"
        Me.lbValue.Text = "Setting320"
        '
        'lbGain
        '
        Me.lbGain.Name = "lbGain"
        Me.lbGain.Text = "AI"
        '
        'lbOffset
        '
        Me.lbOffset.Name = "lbOffset"
        Me.lbOffset.Text = "GainOffset"
        '
        'lblDCOffset
        '
        Me.lblDCOffset.Name = "lblDCOffset"
        Me.lblDCOffset.Text = "DC_Offset"
        '
        'btnCalculate
        '
        Me.btnCalculate.Name = "btnCalculate"
        '
        'btnResetDCOffset1
        '
        Me.btnResetDCOffset1.Name = "btnResetDCOffset1"
        '
        'lblAI0
        '
        Me.lblAI0.Name = "lblAI0"
        '
        'txtVoltageMin0
        '
        Me.txtVoltageMin0.Name = "txtVoltageMin0"
        '
        'txtVoltageMax0
        '
        Me.txtVoltageMax0.Name = "txtVoltageMax0"
        '
        'lblRtuAiMin0
        '
        Me.lblRtuAiMin0.Name = "lblRtuAiMin0"
        '
        'lblRtuAiMax0
        '
        Me.lblRtuAiMax0.Name = "lblRtuAiMax0"
        '
        'txtGain0
        '
        Me.txtGain0.Name = "txtGain0"
        Me.txtGain0.TabIndex = 0
        '
        'lblGain0
        '
        Me.lblGain0.Name = "lblGain0"
        '
        'txtOffset0
        '
        Me.txtOffset0.Name = "txtOffset0"
        Me.txtOffset0.TabIndex = 6
        '
        'lblOffset0
        '
        Me.lblOffset0.Name = "lblOffset0"
        '
        'txtDCOffset0
        '
        Me.txtDCOffset0.Name = "txtDCOffset0"
        Me.txtDCOffset0.TabIndex = 12
        '
        'lblDC_Offset0
        '
        Me.lblDC_Offset0.Name = "lblDC_Offset0"
        '
        'lblAI1
        '
        Me.lblAI1.Name = "lblAI1"
        '
        'txtVoltageMin1
        '
        Me.txtVoltageMin1.Name = "txtVoltageMin1"
        '
        'txtVoltageMax1
        '
        Me.txtVoltageMax1.Name = "txtVoltageMax1"
        '
        'lblRtuAiMin1
        '
        Me.lblRtuAiMin1.Name = "lblRtuAiMin1"
        '
        'lblRtuAiMax1
        '
        Me.lblRtuAiMax1.Name = "lblRtuAiMax1"
        '
        'txtGain1
        '
        Me.txtGain1.Name = "txtGain1"
        Me.txtGain1.TabIndex = 1
        '
        'lblGain1
        '
        Me.lblGain1.Name = "lblGain1"
        '
        'txtOffset1
        '
        Me.txtOffset1.Name = "txtOffset1"
        Me.txtOffset1.TabIndex = 7
        '
        'lblOffset1
        '
        Me.lblOffset1.Name = "lblOffset1"
        '
        'txtDCOffset1
        '
        Me.txtDCOffset1.Name = "txtDCOffset1"
        Me.txtDCOffset1.TabIndex = 13
        '
        'lblDC_Offset1
        '
        Me.lblDC_Offset1.Name = "lblDC_Offset1"
        '
        'lblAI2
        '
        Me.lblAI2.Name = "lblAI2"
        '
        'txtVoltageMin2
        '
        Me.txtVoltageMin2.Name = "txtVoltageMin2"
        '
        'txtVoltageMax2
        '
        Me.txtVoltageMax2.Name = "txtVoltageMax2"
        '
        'lblRtuAiMin2
        '
        Me.lblRtuAiMin2.Name = "lblRtuAiMin2"
        '
        'lblRtuAiMax2
        '
        Me.lblRtuAiMax2.Name = "lblRtuAiMax2"
        '
        'txtGain2
        '
        Me.txtGain2.Name = "txtGain2"
        Me.txtGain2.TabIndex = 2
        '
        'lblGain2
        '
        Me.lblGain2.Name = "lblGain2"
        '
        'txtOffset2
        '
        Me.txtOffset2.Name = "txtOffset2"
        Me.txtOffset2.TabIndex = 8
        '
        'lblOffset2
        '
        Me.lblOffset2.Name = "lblOffset2"
        '
        'txtDCOffset2
        '
        Me.txtDCOffset2.Name = "txtDCOffset2"
        Me.txtDCOffset2.TabIndex = 14
        '
        'lblDC_Offset2
        '
        Me.lblDC_Offset2.Name = "lblDC_Offset2"
        '
        'lblAI3
        '
        Me.lblAI3.Name = "lblAI3"
        '
        'txtVoltageMin3
        '
        Me.txtVoltageMin3.Name = "txtVoltageMin3"
        '
        'txtVoltageMax3
        '
        Me.txtVoltageMax3.Name = "txtVoltageMax3"
        '
        'lblRtuAiMin3
        '
        Me.lblRtuAiMin3.Name = "lblRtuAiMin3"
        '
        'lblRtuAiMax3
        '
        Me.lblRtuAiMax3.Name = "lblRtuAiMax3"
        '
        'txtGain3
        '
        Me.txtGain3.Name = "txtGain3"
        Me.txtGain3.TabIndex = 3
        '
        'lblGain3
        '
        Me.lblGain3.Name = "lblGain3"
        '
        'txtOffset3
        '
        Me.txtOffset3.Name = "txtOffset3"
        Me.txtOffset3.TabIndex = 9
        '
        'lblOffset3
        '
        Me.lblOffset3.Name = "lblOffset3"
        '
        'txtDCOffset3
        '
        Me.txtDCOffset3.Name = "txtDCOffset3"
        Me.txtDCOffset3.TabIndex = 15
        '
        'lblDC_Offset3
        '
        Me.lblDC_Offset3.Name = "lblDC_Offset3"
        '
        'lblAI4
        '
        Me.lblAI4.Name = "lblAI4"
        '
        'txtVoltageMin4
        '
        Me.txtVoltageMin4.Name = "txtVoltageMin4"
        '
        'txtVoltageMax4
        '
        Me.txtVoltageMax4.Name = "txtVoltageMax4"
        '
        'lblRtuAiMin4
        '
        Me.lblRtuAiMin4.Name = "lblRtuAiMin4"
        '
        'lblRtuAiMax4
        '
        Me.lblRtuAiMax4.Name = "lblRtuAiMax4"
        '
        'txtGain4
        '
        Me.txtGain4.Name = "txtGain4"
        Me.txtGain4.TabIndex = 4
        '
        'lblGain4
        '
        Me.lblGain4.Name = "lblGain4"
        '
        'txtOffset4
        '
        Me.txtOffset4.Name = "txtOffset4"
        Me.txtOffset4.TabIndex = 10
        '
        'lblOffset4
        '
        Me.lblOffset4.Name = "lblOffset4"
        '
        'txtDCOffset4
        '
        Me.txtDCOffset4.Name = "txtDCOffset4"
        Me.txtDCOffset4.TabIndex = 16
        '
        'lblDC_Offset4
        '
        Me.lblDC_Offset4.Name = "lblDC_Offset4"
        '
        'lblAI5
        '
        Me.lblAI5.Name = "lblAI5"
        '
        'txtVoltageMin5
        '
        Me.txtVoltageMin5.Name = "txtVoltageMin5"
        '
        'txtVoltageMax5
        '
        Me.txtVoltageMax5.Name = "txtVoltageMax5"
        '
        'lblRtuAiMin5
        '
        Me.lblRtuAiMin5.Name = "lblRtuAiMin5"
        '
        'lblRtuAiMax5
        '
        Me.lblRtuAiMax5.Name = "lblRtuAiMax5"
        '
        'txtGain5
        '
        Me.txtGain5.Name = "txtGain5"
        Me.txtGain5.TabIndex = 5
        '
        'lblGain5
        '
        Me.lblGain5.Name = "lblGain5"
        '
        'txtOffset5
        '
        Me.txtOffset5.Name = "txtOffset5"
        Me.txtOffset5.TabIndex = 11
        '
        'lblOffset5
        '
        Me.lblOffset5.Name = "lblOffset5"
        '
        'txtDCOffset5
        '
        Me.txtDCOffset5.Name = "txtDCOffset5"
        Me.txtDCOffset5.TabIndex = 17
        '
        'lblDC_Offset5
        '
        Me.lblDC_Offset5.Name = "lblDC_Offset5"
        '
        'lblBaudRate
        '
        Me.lblBaudRate.Name = "lblBaudRate"
        '
        'txtBaudRate
        '
        Me.txtBaudRate.Name = "txtBaudRate"
        Me.txtBaudRate.TabIndex = 19
        '
        'lblParity
        '
        Me.lblParity.Name = "lblParity"
        '
        'txtParity
        '
        Me.txtParity.Name = "txtParity"
        Me.txtParity.TabIndex = 20
        '
        'lblSB_Mode
        '
        Me.lblSB_Mode.Name = "lblSB_Mode"
        '
        'txtSB_Mode
        '
        Me.txtSB_Mode.Name = "txtSB_Mode"
        Me.txtSB_Mode.TabIndex = 21
        '
        'lblMB_address
        '
        Me.lblMB_address.Name = "lblMB_address"
        '
        'txtMB_address
        '
        Me.txtMB_address.Name = "txtMB_address"
        Me.txtMB_address.TabIndex = 22
        '
        'lblAI_Limit
        '
        Me.lblAI_Limit.Name = "lblAI_Limit"
        '
        'txtAI_Limit
        '
        Me.txtAI_Limit.Name = "txtAI_Limit"
        Me.txtAI_Limit.TabIndex = 18
        '
        'lblAI_MB_Starting_add
        '
        Me.lblAI_MB_Starting_add.Name = "lblAI_MB_Starting_add"
        '
        'txtAI_MB_Starting_add
        '
        Me.txtAI_MB_Starting_add.Name = "txtAI_MB_Starting_add"
        Me.txtAI_MB_Starting_add.TabIndex = 23
        '
        'lblAO_MB_Starting_add
        '
        Me.lblAO_MB_Starting_add.Name = "lblAO_MB_Starting_add"
        '
        'txtAO_MB_Starting_add
        '
        Me.txtAO_MB_Starting_add.Name = "txtAO_MB_Starting_add"
        Me.txtAO_MB_Starting_add.TabIndex = 24
        '
        'lblCT_Ratio
        '
        Me.lblCT_Ratio.Name = "lblCT_Ratio"
        '
        'txtCT_Ratio
        '
        Me.txtCT_Ratio.Name = "txtCT_Ratio"
        Me.txtCT_Ratio.TabIndex = 25
        '
        'txtSerialNumber
        '
        Me.txtSerialNumber.Name = "txtSerialNumber"
        '
        'btnTakePic
        '
        Me.btnTakePic.Name = "btnTakePic"
        '
        'lblLocation
        '
        Me.lblLocation.Name = "lblLocation"
        '
        'panl320
        '
        Me.panl320.Controls.Add(Me.panlSettingAI320)
        Me.panl320.Controls.Add(Me.panlSetting320)
        Me.panl320.Controls.Add(Me.PanlDI320)
        Me.panl320.Controls.Add(Me.panlButton320)
        Me.panl320.AutoScroll = True
        Me.panl320.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panl320.Name = "panl320"
        Me.panl320.Visible = False
        '
        'panlSettingAI320
        '
        Me.panlSettingAI320.AutoSize = True
        Me.panlSettingAI320.Dock = System.Windows.Forms.DockStyle.Top
        Me.panlSettingAI320.Name = "panlSettingAI320"
        '
        'panlSetting320
        '
        Me.panlSetting320.Controls.Add(Me.btnScanSetingDI)
        Me.panlSetting320.Controls.Add(Me.lblBaudRateDI)
        Me.panlSetting320.Controls.Add(Me.txtBaudRateDI)
        Me.panlSetting320.Controls.Add(Me.lblParityDI)
        Me.panlSetting320.Controls.Add(Me.txtParityDI)
        Me.panlSetting320.Controls.Add(Me.lblSB_ModeDI)
        Me.panlSetting320.Controls.Add(Me.txtSB_ModeDI)
        Me.panlSetting320.Controls.Add(Me.lblMB_AddressDI)
        Me.panlSetting320.Controls.Add(Me.txtMB_AddressDI)
        Me.panlSetting320.Controls.Add(Me.lblDI_Debounce0)
        Me.panlSetting320.Controls.Add(Me.txtDI_Debounce0)
        Me.panlSetting320.Controls.Add(Me.lblDI_Debounce1)
        Me.panlSetting320.Controls.Add(Me.txtDI_Debounce1)
        Me.panlSetting320.Controls.Add(Me.lblDI_Debounce2)
        Me.panlSetting320.Controls.Add(Me.txtDI_Debounce2)
        Me.panlSetting320.Controls.Add(Me.lblDI_Debounce3)
        Me.panlSetting320.Controls.Add(Me.txtDI_Debounce3)
        Me.panlSetting320.Controls.Add(Me.lblDI_Debounce4)
        Me.panlSetting320.Controls.Add(Me.txtDI_Debounce4)
        Me.panlSetting320.Controls.Add(Me.lblDI_Debounce5)
        Me.panlSetting320.Controls.Add(Me.txtDI_Debounce5)
        Me.panlSetting320.Controls.Add(Me.lblDI_Debounce6)
        Me.panlSetting320.Controls.Add(Me.txtDI_Debounce6)
        Me.panlSetting320.Controls.Add(Me.lblDI_Debounce7)
        Me.panlSetting320.Controls.Add(Me.txtDI_Debounce7)
        Me.panlSetting320.Controls.Add(Me.lblDI_Debounce8)
        Me.panlSetting320.Controls.Add(Me.txtDI_Debounce8)
        Me.panlSetting320.Controls.Add(Me.lblDI_Debounce9)
        Me.panlSetting320.Controls.Add(Me.txtDI_Debounce9)
        Me.panlSetting320.Controls.Add(Me.lblDI_Debounce10)
        Me.panlSetting320.Controls.Add(Me.txtDI_Debounce10)
        Me.panlSetting320.Controls.Add(Me.lblDI_Debounce11)
        Me.panlSetting320.Controls.Add(Me.txtDI_Debounce11)
        Me.panlSetting320.Controls.Add(Me.lblDI_Debounce12)
        Me.panlSetting320.Controls.Add(Me.txtDI_Debounce12)
        Me.panlSetting320.Controls.Add(Me.lblDI_Debounce13)
        Me.panlSetting320.Controls.Add(Me.txtDI_Debounce13)
        Me.panlSetting320.Controls.Add(Me.lblDI_Debounce14)
        Me.panlSetting320.Controls.Add(Me.txtDI_Debounce14)
        Me.panlSetting320.Controls.Add(Me.lblDI_Debounce15)
        Me.panlSetting320.Controls.Add(Me.txtDI_Debounce15)
        Me.panlSetting320.Controls.Add(Me.lblDI_MB_Starting_add)
        Me.panlSetting320.Controls.Add(Me.txtDI_MB_Starting_add)
        Me.panlSetting320.Controls.Add(Me.lblAI_MB_Starting_add_DI)
        Me.panlSetting320.Controls.Add(Me.txtAI_MB_Starting_add_DI)
        Me.panlSetting320.Controls.Add(Me.lblAO_MB_Starting_add_DI)
        Me.panlSetting320.Controls.Add(Me.txtAO_MB_Starting_add_DI)
        Me.panlSetting320.AutoSize = True
        Me.panlSetting320.Dock = System.Windows.Forms.DockStyle.Top
        Me.panlSetting320.Name = "panlSetting320"
        '
        'btnScanSetingDI
        '
        Me.btnScanSetingDI.Name = "btnScanSetingDI"
        '
        'lblBaudRateDI
        '
        Me.lblBaudRateDI.Name = "lblBaudRateDI"
        '
        'txtBaudRateDI
        '
        Me.txtBaudRateDI.Name = "txtBaudRateDI"
        Me.txtBaudRateDI.TabIndex = 0
        '
        'lblParityDI
        '
        Me.lblParityDI.Name = "lblParityDI"
        '
        'txtParityDI
        '
        Me.txtParityDI.Name = "txtParityDI"
        Me.txtParityDI.TabIndex = 1
        '
        'lblSB_ModeDI
        '
        Me.lblSB_ModeDI.Name = "lblSB_ModeDI"
        '
        'txtSB_ModeDI
        '
        Me.txtSB_ModeDI.Name = "txtSB_ModeDI"
        Me.txtSB_ModeDI.TabIndex = 2
        '
        'lblMB_AddressDI
        '
        Me.lblMB_AddressDI.Name = "lblMB_AddressDI"
        '
        'txtMB_AddressDI
        '
        Me.txtMB_AddressDI.Name = "txtMB_AddressDI"
        Me.txtMB_AddressDI.TabIndex = 3
        '
        'lblDI_Debounce0
        '
        Me.lblDI_Debounce0.Name = "lblDI_Debounce0"
        '
        'txtDI_Debounce0
        '
        Me.txtDI_Debounce0.Name = "txtDI_Debounce0"
        Me.txtDI_Debounce0.TabIndex = 4
        '
        'lblDI_Debounce1
        '
        Me.lblDI_Debounce1.Name = "lblDI_Debounce1"
        '
        'txtDI_Debounce1
        '
        Me.txtDI_Debounce1.Name = "txtDI_Debounce1"
        Me.txtDI_Debounce1.TabIndex = 5
        '
        'lblDI_Debounce2
        '
        Me.lblDI_Debounce2.Name = "lblDI_Debounce2"
        '
        'txtDI_Debounce2
        '
        Me.txtDI_Debounce2.Name = "txtDI_Debounce2"
        Me.txtDI_Debounce2.TabIndex = 6
        '
        'lblDI_Debounce3
        '
        Me.lblDI_Debounce3.Name = "lblDI_Debounce3"
        '
        'txtDI_Debounce3
        '
        Me.txtDI_Debounce3.Name = "txtDI_Debounce3"
        Me.txtDI_Debounce3.TabIndex = 7
        '
        'lblDI_Debounce4
        '
        Me.lblDI_Debounce4.Name = "lblDI_Debounce4"
        '
        'txtDI_Debounce4
        '
        Me.txtDI_Debounce4.Name = "txtDI_Debounce4"
        Me.txtDI_Debounce4.TabIndex = 8
        '
        'lblDI_Debounce5
        '
        Me.lblDI_Debounce5.Name = "lblDI_Debounce5"
        '
        'txtDI_Debounce5
        '
        Me.txtDI_Debounce5.Name = "txtDI_Debounce5"
        Me.txtDI_Debounce5.TabIndex = 9
        '
        'lblDI_Debounce6
        '
        Me.lblDI_Debounce6.Name = "lblDI_Debounce6"
        '
        'txtDI_Debounce6
        '
        Me.txtDI_Debounce6.Name = "txtDI_Debounce6"
        Me.txtDI_Debounce6.TabIndex = 10
        '
        'lblDI_Debounce7
        '
        Me.lblDI_Debounce7.Name = "lblDI_Debounce7"
        '
        'txtDI_Debounce7
        '
        Me.txtDI_Debounce7.Name = "txtDI_Debounce7"
        Me.txtDI_Debounce7.TabIndex = 11
        '
        'lblDI_Debounce8
        '
        Me.lblDI_Debounce8.Name = "lblDI_Debounce8"
        '
        'txtDI_Debounce8
        '
        Me.txtDI_Debounce8.Name = "txtDI_Debounce8"
        Me.txtDI_Debounce8.TabIndex = 12
        '
        'lblDI_Debounce9
        '
        Me.lblDI_Debounce9.Name = "lblDI_Debounce9"
        '
        'txtDI_Debounce9
        '
        Me.txtDI_Debounce9.Name = "txtDI_Debounce9"
        Me.txtDI_Debounce9.TabIndex = 13
        '
        'lblDI_Debounce10
        '
        Me.lblDI_Debounce10.Name = "lblDI_Debounce10"
        '
        'txtDI_Debounce10
        '
        Me.txtDI_Debounce10.Name = "txtDI_Debounce10"
        Me.txtDI_Debounce10.TabIndex = 14
        '
        'lblDI_Debounce11
        '
        Me.lblDI_Debounce11.Name = "lblDI_Debounce11"
        '
        'txtDI_Debounce11
        '
        Me.txtDI_Debounce11.Name = "txtDI_Debounce11"
        Me.txtDI_Debounce11.TabIndex = 15
        '
        'lblDI_Debounce12
        '
        Me.lblDI_Debounce12.Name = "lblDI_Debounce12"
        '
        'txtDI_Debounce12
        '
        Me.txtDI_Debounce12.Name = "txtDI_Debounce12"
        Me.txtDI_Debounce12.TabIndex = 16
        '
        'lblDI_Debounce13
        '
        Me.lblDI_Debounce13.Name = "lblDI_Debounce13"
        '
        'txtDI_Debounce13
        '
        Me.txtDI_Debounce13.Name = "txtDI_Debounce13"
        Me.txtDI_Debounce13.TabIndex = 17
        '
        'lblDI_Debounce14
        '
        Me.lblDI_Debounce14.Name = "lblDI_Debounce14"
        '
        'txtDI_Debounce14
        '
        Me.txtDI_Debounce14.Name = "txtDI_Debounce14"
        Me.txtDI_Debounce14.TabIndex = 18
        '
        'lblDI_Debounce15
        '
        Me.lblDI_Debounce15.Name = "lblDI_Debounce15"
        '
        'txtDI_Debounce15
        '
        Me.txtDI_Debounce15.Name = "txtDI_Debounce15"
        Me.txtDI_Debounce15.TabIndex = 19
        '
        'lblDI_MB_Starting_add
        '
        Me.lblDI_MB_Starting_add.Name = "lblDI_MB_Starting_add"
        '
        'txtDI_MB_Starting_add
        '
        Me.txtDI_MB_Starting_add.Name = "txtDI_MB_Starting_add"
        Me.txtDI_MB_Starting_add.TabIndex = 20
        '
        'lblAI_MB_Starting_add_DI
        '
        Me.lblAI_MB_Starting_add_DI.Name = "lblAI_MB_Starting_add_DI"
        '
        'txtAI_MB_Starting_add_DI
        '
        Me.txtAI_MB_Starting_add_DI.Name = "txtAI_MB_Starting_add_DI"
        Me.txtAI_MB_Starting_add_DI.TabIndex = 21
        '
        'lblAO_MB_Starting_add_DI
        '
        Me.lblAO_MB_Starting_add_DI.Name = "lblAO_MB_Starting_add_DI"
        '
        'txtAO_MB_Starting_add_DI
        '
        Me.txtAO_MB_Starting_add_DI.Name = "txtAO_MB_Starting_add_DI"
        Me.txtAO_MB_Starting_add_DI.TabIndex = 22
        '
        'PanlDI320
        '
        Me.PanlDI320.Controls.Add(Me.btnScan)
        Me.PanlDI320.Controls.Add(Me.PictureBox16)
        Me.PanlDI320.Controls.Add(Me.PictureBox15)
        Me.PanlDI320.Controls.Add(Me.PictureBox14)
        Me.PanlDI320.Controls.Add(Me.PictureBox13)
        Me.PanlDI320.Controls.Add(Me.PictureBox12)
        Me.PanlDI320.Controls.Add(Me.PictureBox11)
        Me.PanlDI320.Controls.Add(Me.PictureBox10)
        Me.PanlDI320.Controls.Add(Me.PictureBox9)
        Me.PanlDI320.Controls.Add(Me.PictureBox8)
        Me.PanlDI320.Controls.Add(Me.PictureBox7)
        Me.PanlDI320.Controls.Add(Me.PictureBox6)
        Me.PanlDI320.Controls.Add(Me.PictureBox5)
        Me.PanlDI320.Controls.Add(Me.PictureBox4)
        Me.PanlDI320.Controls.Add(Me.PictureBox3)
        Me.PanlDI320.Controls.Add(Me.PictureBox2)
        Me.PanlDI320.Controls.Add(Me.PictureBox1)
        Me.PanlDI320.AutoSize = True
        Me.PanlDI320.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanlDI320.Name = "PanlDI320"
        '
        'btnScan
        '
        Me.btnScan.Name = "btnScan"
        Me.btnScan.Text = "Scan DI"
        '
        'PictureBox16
        '
        Me.PictureBox16.Name = "PictureBox16"
        '
        'PictureBox15
        '
        Me.PictureBox15.Name = "PictureBox15"
        '
        'PictureBox14
        '
        Me.PictureBox14.Name = "PictureBox14"
        '
        'PictureBox13
        '
        Me.PictureBox13.Name = "PictureBox13"
        '
        'PictureBox12
        '
        Me.PictureBox12.Name = "PictureBox12"
        '
        'PictureBox11
        '
        Me.PictureBox11.Name = "PictureBox11"
        '
        'PictureBox10
        '
        Me.PictureBox10.Name = "PictureBox10"
        '
        'PictureBox9
        '
        Me.PictureBox9.Name = "PictureBox9"
        '
        'PictureBox8
        '
        Me.PictureBox8.Name = "PictureBox8"
        '
        'PictureBox7
        '
        Me.PictureBox7.Name = "PictureBox7"
        '
        'PictureBox6
        '
        Me.PictureBox6.Name = "PictureBox6"
        '
        'PictureBox5
        '
        Me.PictureBox5.Name = "PictureBox5"
        '
        'PictureBox4
        '
        Me.PictureBox4.Name = "PictureBox4"
        '
        'PictureBox3
        '
        Me.PictureBox3.Name = "PictureBox3"
        '
        'PictureBox2
        '
        Me.PictureBox2.Name = "PictureBox2"
        '
        'PictureBox1
        '
        Me.PictureBox1.Name = "PictureBox1"
        '
        'panlButton320
        '
        Me.panlButton320.Controls.Add(Me.btnDigitalInput320)
        Me.panlButton320.Controls.Add(Me.btnSettingDigitalInput320)
        Me.panlButton320.Controls.Add(Me.btnSettingAI320)
        Me.panlButton320.AutoSize = True
        Me.panlButton320.Dock = System.Windows.Forms.DockStyle.Top
        Me.panlButton320.Name = "panlButton320"
        '
        'btnDigitalInput320
        '
        Me.btnDigitalInput320.Name = "btnDigitalInput320"
        Me.btnDigitalInput320.TabIndex = 0
        '
        'btnSettingDigitalInput320
        '
        Me.btnSettingDigitalInput320.Name = "btnSettingDigitalInput320"
        Me.btnSettingDigitalInput320.TabIndex = 1
        '
        'btnSettingAI320
        '
        Me.btnSettingAI320.Name = "btnSettingAI320"
        Me.btnSettingAI320.TabIndex = 2
        '
        'panl330
        '
        Me.panl330.Controls.Add(Me.panlSettingAndAI330)
        Me.panl330.Controls.Add(Me.panlDI330)
        Me.panl330.Controls.Add(Me.PanlDO330)
        Me.panl330.Controls.Add(Me.panlButton330)
        Me.panl330.AutoScroll = True
        Me.panl330.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panl330.Name = "panl330"
        Me.panl330.Visible = False
        '
        'panlSettingAndAI330
        '
        Me.panlSettingAndAI330.Controls.Add(Me.btnScanAIPMU)
        Me.panlSettingAndAI330.Controls.Add(Me.btnGetDataFromPMU)
        Me.panlSettingAndAI330.Controls.Add(Me.lblBatteryvoltage)
        Me.panlSettingAndAI330.Controls.Add(Me.lblColibration)
        Me.panlSettingAndAI330.Controls.Add(Me.lbltemperature)
        Me.panlSettingAndAI330.Controls.Add(Me.lblNTC_Resistance)
        Me.panlSettingAndAI330.Controls.Add(Me.lblBaudRatePMU)
        Me.panlSettingAndAI330.Controls.Add(Me.txtBaudRatePMU)
        Me.panlSettingAndAI330.Controls.Add(Me.lblParityPMU)
        Me.panlSettingAndAI330.Controls.Add(Me.txtparityPMU)
        Me.panlSettingAndAI330.Controls.Add(Me.lblSB_ModePMU)
        Me.panlSettingAndAI330.Controls.Add(Me.txtSB_ModePMU)
        Me.panlSettingAndAI330.Controls.Add(Me.lblMB_AddressPMU)
        Me.panlSettingAndAI330.Controls.Add(Me.txtMB_AddressPMU)
        Me.panlSettingAndAI330.Controls.Add(Me.lblResetBatteryHealth)
        Me.panlSettingAndAI330.Controls.Add(Me.txtResetBatteryHealth)
        Me.panlSettingAndAI330.Controls.Add(Me.lblOffsetPMU)
        Me.panlSettingAndAI330.Controls.Add(Me.txtOffsetPMU)
        Me.panlSettingAndAI330.AutoSize = True
        Me.panlSettingAndAI330.Dock = System.Windows.Forms.DockStyle.Top
        Me.panlSettingAndAI330.Name = "panlSettingAndAI330"
        '
        'btnScanAIPMU
        '
        Me.btnScanAIPMU.Name = "btnScanAIPMU"
        Me.btnScanAIPMU.Text = BTN_SCAN
        '
        'btnGetDataFromPMU
        '
        Me.btnGetDataFromPMU.Name = "btnGetDataFromPMU"
        '
        'lblBatteryvoltage
        '
        Me.lblBatteryvoltage.Name = "lblBatteryvoltage"
        '
        'lbltemperature
        '
        Me.lbltemperature.Name = "lbltemperature"
        '
        'lblNTC_Resistance
        '
        Me.lblNTC_Resistance.Name = "lblNTC_Resistance"
        '
        'lblBaudRatePMU
        '
        Me.lblBaudRatePMU.Name = "lblBaudRatePMU"
        '
        'lblParityPMU
        '
        Me.lblParityPMU.Name = "lblParityPMU"
        '
        'lblSB_ModePMU
        '
        Me.lblSB_ModePMU.Name = "lblSB_ModePMU"
        '
        'lblMB_AddressPMU
        '
        Me.lblMB_AddressPMU.Name = "lblMB_AddressPMU"
        '
        'lblResetBatteryHealth
        '
        Me.lblResetBatteryHealth.Name = "lblResetBatteryHealth"
        '
        'lblOffsetPMU
        '
        Me.lblOffsetPMU.Name = "lblOffsetPMU"
        Me.txtBaudRatePMU.Name = "txtBaudRatePMU"
        Me.txtBaudRatePMU.TabIndex = 0
        Me.txtparityPMU.Name = "txtparityPMU"
        Me.txtparityPMU.TabIndex = 1
        Me.txtSB_ModePMU.Name = "txtSB_ModePMU"
        Me.txtSB_ModePMU.TabIndex = 2
        Me.txtMB_AddressPMU.Name = "txtMB_AddressPMU"
        Me.txtMB_AddressPMU.TabIndex = 3
        Me.txtResetBatteryHealth.Name = "txtResetBatteryHealth"
        Me.txtResetBatteryHealth.TabIndex = 4
        Me.txtOffsetPMU.Name = "txtOffsetPMU"
        Me.txtOffsetPMU.TabIndex = 5
        '
        'lblColibration
        '
        Me.lblColibration.Controls.Add(Me.lbBatteryvoltage)
        Me.lblColibration.Controls.Add(Me.txtMoltiMetrValue)
        Me.lblColibration.AutoSize = True
        Me.lblColibration.Name = "lblColibration"
        Me.lbBatteryvoltage.Name = "lbBatteryvoltage"
        Me.txtMoltiMetrValue.Name = "txtMoltiMetrValue"
        '
        'panlDI330
        '
        Me.panlDI330.Controls.Add(Me.btnScanPMU)
        Me.panlDI330.Controls.Add(Me.PictureBox52)
        Me.panlDI330.Controls.Add(Me.PictureBox53)
        Me.panlDI330.Controls.Add(Me.PictureBox54)
        Me.panlDI330.Controls.Add(Me.PictureBox55)
        Me.panlDI330.Controls.Add(Me.PictureBox56)
        Me.panlDI330.Controls.Add(Me.PictureBox57)
        Me.panlDI330.Controls.Add(Me.PictureBox58)
        Me.panlDI330.Controls.Add(Me.PictureBox59)
        Me.panlDI330.AutoSize = True
        Me.panlDI330.Dock = System.Windows.Forms.DockStyle.Top
        Me.panlDI330.Name = "panlDI330"
        '
        'btnScanPMU
        '
        Me.btnScanPMU.Name = "btnScanPMU"
        Me.btnScanPMU.Text = BTN_SCAN
        '
        'PictureBox52
        '
        Me.PictureBox52.Name = "PictureBox52"
        '
        'PictureBox53
        '
        Me.PictureBox53.Name = "PictureBox53"
        '
        'PictureBox54
        '
        Me.PictureBox54.Name = "PictureBox54"
        '
        'PictureBox55
        '
        Me.PictureBox55.Name = "PictureBox55"
        '
        'PictureBox56
        '
        Me.PictureBox56.Name = "PictureBox56"
        '
        'PictureBox57
        '
        Me.PictureBox57.Name = "PictureBox57"
        '
        'PictureBox58
        '
        Me.PictureBox58.Name = "PictureBox58"
        '
        'PictureBox59
        '
        Me.PictureBox59.Name = "PictureBox59"
        '
        'PanlDO330
        '
        Me.PanlDO330.Controls.Add(Me.btnOn)
        Me.PanlDO330.Controls.Add(Me.btnOff)
        Me.PanlDO330.AutoSize = True
        Me.PanlDO330.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanlDO330.Name = "PanlDO330"
        '
        'btnOn
        '
        Me.btnOn.Name = "btnOn"
        Me.btnOn.TabIndex = 0
        '
        'btnOff
        '
        Me.btnOff.Name = "btnOff"
        Me.btnOff.TabIndex = 1
        '
        'panlButton330
        '
        Me.panlButton330.Controls.Add(Me.btnDigitalOutput330)
        Me.panlButton330.Controls.Add(Me.btnDiditalInput)
        Me.panlButton330.Controls.Add(Me.btnSetting_AIInput)
        Me.panlButton330.AutoSize = True
        Me.panlButton330.Dock = System.Windows.Forms.DockStyle.Top
        Me.panlButton330.Name = "panlButton330"
        '
        'btnDigitalOutput330
        '
        Me.btnDigitalOutput330.Name = "btnDigitalOutput330"
        Me.btnDigitalOutput330.TabIndex = 0
        '
        'btnDiditalInput
        '
        Me.btnDiditalInput.Name = "btnDiditalInput"
        Me.btnDiditalInput.TabIndex = 1
        '
        'btnSetting_AIInput
        '
        Me.btnSetting_AIInput.Name = "btnSetting_AIInput"
        Me.btnSetting_AIInput.TabIndex = 2
        '
        'panl340
        '
        Me.panl340.Controls.Add(Me.panlSettings340)
        Me.panl340.Controls.Add(Me.panlDO340)
        Me.panl340.Controls.Add(Me.panlButtons340)
        Me.panl340.AutoScroll = True
        Me.panl340.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panl340.Name = "panl340"
        Me.panl340.Visible = False
        '
        'panlButtons340
        '
        Me.panlButtons340.Controls.Add(Me.btnDigitalOutput340)
        Me.panlButtons340.Controls.Add(Me.btnSettinds340)
        Me.panlButtons340.AutoSize = True
        Me.panlButtons340.Dock = System.Windows.Forms.DockStyle.Top
        Me.panlButtons340.Name = "panlButtons340"
        Me.btnDigitalOutput340.Name = "btnDigitalOutput340"
        Me.btnDigitalOutput340.TabIndex = 0
        Me.btnSettinds340.Name = "btnSettinds340"
        Me.btnSettinds340.TabIndex = 1
        '
        'panlDO340
        '
        Me.panlDO340.Controls.Add(Me.btnClose0)
        Me.panlDO340.Controls.Add(Me.btnTrip0)
        Me.panlDO340.Controls.Add(Me.btnClose1)
        Me.panlDO340.Controls.Add(Me.btnTrip1)
        Me.panlDO340.Controls.Add(Me.btnClose2)
        Me.panlDO340.Controls.Add(Me.btnTrip2)
        Me.panlDO340.AutoSize = True
        Me.panlDO340.Dock = System.Windows.Forms.DockStyle.Top
        Me.panlDO340.Name = "panlDO340"
        Me.btnClose0.Name = "btnClose0"
        Me.btnClose0.TabIndex = 0
        Me.btnTrip0.Name = "btnTrip0"
        Me.btnTrip0.TabIndex = 1
        Me.btnClose1.Name = "btnClose1"
        Me.btnClose1.TabIndex = 2
        Me.btnTrip1.Name = "btnTrip1"
        Me.btnTrip1.TabIndex = 3
        Me.btnClose2.Name = "btnClose2"
        Me.btnClose2.TabIndex = 4
        Me.btnTrip2.Name = "btnTrip2"
        Me.btnTrip2.TabIndex = 5
        '
        'panlSettings340
        '
        Me.panlSettings340.Controls.Add(Me.btnHoldingRegistersDO340)
        Me.panlSettings340.Controls.Add(Me.lblBaudRateDO)
        Me.panlSettings340.Controls.Add(Me.txtBaudRateDO)
        Me.panlSettings340.Controls.Add(Me.lblParityDO)
        Me.panlSettings340.Controls.Add(Me.txtParityDO)
        Me.panlSettings340.Controls.Add(Me.lblSB_ModeDO)
        Me.panlSettings340.Controls.Add(Me.txtSB_ModeDO)
        Me.panlSettings340.Controls.Add(Me.lblMB_AddressDO)
        Me.panlSettings340.Controls.Add(Me.txtMB_AddressDO)
        Me.panlSettings340.Controls.Add(Me.lblDO_Ontime_pulse0)
        Me.panlSettings340.Controls.Add(Me.txtDO_Ontime_pulse0)
        Me.panlSettings340.Controls.Add(Me.lblDO_Ontime_pulse1)
        Me.panlSettings340.Controls.Add(Me.txtDO_Ontime_pulse1)
        Me.panlSettings340.Controls.Add(Me.lblDO_Ontime_pulse2)
        Me.panlSettings340.Controls.Add(Me.txtDO_Ontime_pulse2)
        Me.panlSettings340.Controls.Add(Me.lblDO_Ontime_pulse3)
        Me.panlSettings340.Controls.Add(Me.txtDO_Ontime_pulse3)
        Me.panlSettings340.Controls.Add(Me.lblDO_Ontime_pulse4)
        Me.panlSettings340.Controls.Add(Me.txtDO_Ontime_pulse4)
        Me.panlSettings340.Controls.Add(Me.lblDO_Ontime_pulse5)
        Me.panlSettings340.Controls.Add(Me.txtDO_Ontime_pulse5)
        Me.panlSettings340.Controls.Add(Me.lblDO_MB_Starting_add_DO)
        Me.panlSettings340.Controls.Add(Me.txtDO_MB_Starting_add_DO)
        Me.panlSettings340.Controls.Add(Me.lblAI_MB_Starting_add_DO)
        Me.panlSettings340.Controls.Add(Me.txtAI_MB_Starting_add_DO)
        Me.panlSettings340.Controls.Add(Me.lblAO_MB_Starting_add_DO)
        Me.panlSettings340.Controls.Add(Me.txtAO_MB_Starting_add_DO)
        Me.panlSettings340.AutoSize = True
        Me.panlSettings340.Dock = System.Windows.Forms.DockStyle.Top
        Me.panlSettings340.Name = "panlSettings340"
        Me.btnHoldingRegistersDO340.Name = "btnHoldingRegistersDO340"
        Me.lblBaudRateDO.Name = "lblBaudRateDO"
        Me.txtBaudRateDO.Name = "txtBaudRateDO"
        Me.txtBaudRateDO.TabIndex = 0
        Me.lblParityDO.Name = "lblParityDO"
        Me.txtParityDO.Name = "txtParityDO"
        Me.txtParityDO.TabIndex = 1
        Me.lblSB_ModeDO.Name = "lblSB_ModeDO"
        Me.txtSB_ModeDO.Name = "txtSB_ModeDO"
        Me.txtSB_ModeDO.TabIndex = 2
        Me.lblMB_AddressDO.Name = "lblMB_AddressDO"
        Me.txtMB_AddressDO.Name = "txtMB_AddressDO"
        Me.txtMB_AddressDO.TabIndex = 3
        Me.lblDO_Ontime_pulse0.Name = "lblDO_Ontime_pulse0"
        Me.txtDO_Ontime_pulse0.Name = "txtDO_Ontime_pulse0"
        Me.txtDO_Ontime_pulse0.TabIndex = 4
        Me.lblDO_Ontime_pulse1.Name = "lblDO_Ontime_pulse1"
        Me.txtDO_Ontime_pulse1.Name = "txtDO_Ontime_pulse1"
        Me.txtDO_Ontime_pulse1.TabIndex = 5
        Me.lblDO_Ontime_pulse2.Name = "lblDO_Ontime_pulse2"
        Me.txtDO_Ontime_pulse2.Name = "txtDO_Ontime_pulse2"
        Me.txtDO_Ontime_pulse2.TabIndex = 6
        Me.lblDO_Ontime_pulse3.Name = "lblDO_Ontime_pulse3"
        Me.txtDO_Ontime_pulse3.Name = "txtDO_Ontime_pulse3"
        Me.txtDO_Ontime_pulse3.TabIndex = 7
        Me.lblDO_Ontime_pulse4.Name = "lblDO_Ontime_pulse4"
        Me.txtDO_Ontime_pulse4.Name = "txtDO_Ontime_pulse4"
        Me.txtDO_Ontime_pulse4.TabIndex = 8
        Me.lblDO_Ontime_pulse5.Name = "lblDO_Ontime_pulse5"
        Me.txtDO_Ontime_pulse5.Name = "txtDO_Ontime_pulse5"
        Me.txtDO_Ontime_pulse5.TabIndex = 9
        Me.lblDO_MB_Starting_add_DO.Name = "lblDO_MB_Starting_add_DO"
        Me.txtDO_MB_Starting_add_DO.Name = "txtDO_MB_Starting_add_DO"
        Me.txtDO_MB_Starting_add_DO.TabIndex = 10
        Me.lblAI_MB_Starting_add_DO.Name = "lblAI_MB_Starting_add_DO"
        Me.txtAI_MB_Starting_add_DO.Name = "txtAI_MB_Starting_add_DO"
        Me.txtAI_MB_Starting_add_DO.TabIndex = 11
        Me.lblAO_MB_Starting_add_DO.Name = "lblAO_MB_Starting_add_DO"
        Me.txtAO_MB_Starting_add_DO.Name = "txtAO_MB_Starting_add_DO"
        Me.txtAO_MB_Starting_add_DO.TabIndex = 12
        '
        'MainPanelAVR
        '
        Me.MainPanelAVR.Controls.Add(Me.lblConection)
        Me.MainPanelAVR.Controls.Add(Me.lblSlaveAddress)
        Me.MainPanelAVR.Controls.Add(Me.txtSlaveAddressSerial)
        Me.MainPanelAVR.Controls.Add(Me.lblModel)
        Me.MainPanelAVR.Controls.Add(Me.panlModel)
        Me.MainPanelAVR.AutoSize = True
        Me.MainPanelAVR.Dock = System.Windows.Forms.DockStyle.Top
        Me.MainPanelAVR.Name = "MainPanelAVR"
        '
        'lblConection
        '
        Me.lblConection.Name = "lblConection"
        '
        'lblSlaveAddress
        '
        Me.lblSlaveAddress.Name = "lblSlaveAddress"
        '
        'txtSlaveAddressSerial
        '
        Me.txtSlaveAddressSerial.Name = "txtSlaveAddressSerial"
        '
        'lblModel
        '
        Me.lblModel.Name = "lblModel"
        '
        'panlModel
        '
        Me.panlModel.Controls.Add(Me.cmbModem)
        Me.panlModel.AutoSize = True
        Me.panlModel.Name = "panlModel"
        '
        'cmbModem
        '
        Me.cmbModem.Items.AddRange(New Object() {"R3100", "4912", "4918", "PMU"})
        Me.cmbModem.Name = "cmbModem"
        '
        'statusStrip
        '
        Me.statusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConnectStatus, Me.portStatus, Me.ToolStripType})
        Me.statusStrip.Name = "statusStrip"
        '
        'ConnectStatus
        '
        Me.ConnectStatus.Name = "ConnectStatus"
        Me.ConnectStatus.Text = "Connect"
        '
        'portStatus
        '
        Me.portStatus.Name = "portStatus"
        '
        'ToolStripType
        '
        Me.ToolStripType.Name = "ToolStripType"
        '
        'toolStrip
        '
        Me.toolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripBtnSettingPort, Me.toolStripBtnConnect})
        Me.toolStrip.Name = "toolStrip"
        '
        'toolStripBtnSettingPort
        '
        Me.toolStripBtnSettingPort.Name = "toolStripBtnSettingPort"
        Me.toolStripBtnSettingPort.Text = "Setting Port"
        '
        'toolStripBtnConnect
        '
        Me.toolStripBtnConnect.Name = "toolStripBtnConnect"
        Me.toolStripBtnConnect.Text = "Connect"
        '
        'menuStrip
        '
        Me.menuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.fileMenu, Me.windowsMenu})
        Me.menuStrip.Name = "menuStrip"
        '
        'fileMenu
        '
        Me.fileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.settingPortToolStripMenuItem, Me.ConnectToolStripMenuItem, Me.exitToolStripMenuItem})
        Me.fileMenu.Name = "fileMenu"
        Me.fileMenu.Text = "File"
        '
        'settingPortToolStripMenuItem
        '
        Me.settingPortToolStripMenuItem.Name = "settingPortToolStripMenuItem"
        Me.settingPortToolStripMenuItem.Text = "Setting Port"
        '
        'ConnectToolStripMenuItem
        '
        Me.ConnectToolStripMenuItem.Name = "ConnectToolStripMenuItem"
        Me.ConnectToolStripMenuItem.Text = "Connect"
        '
        'exitToolStripMenuItem
        '
        Me.exitToolStripMenuItem.Name = "exitToolStripMenuItem"
        Me.exitToolStripMenuItem.Text = "Exit"
        '
        'windowsMenu
        '
        Me.windowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PictuerToolStripMenuItem, Me.tileVerticalToolStripMenuItem, Me.tileHorizontalToolStripMenuItem, Me.closeAllToolStripMenuItem, Me.arrangeIconsToolStripMenuItem})
        Me.windowsMenu.Name = "windowsMenu"
        Me.windowsMenu.Text = "Windows"
        '
        'PictuerToolStripMenuItem
        '
        Me.PictuerToolStripMenuItem.Name = "PictuerToolStripMenuItem"
        Me.PictuerToolStripMenuItem.Text = "Picture"
        '
        'tileVerticalToolStripMenuItem
        '
        Me.tileVerticalToolStripMenuItem.Name = "tileVerticalToolStripMenuItem"
        Me.tileVerticalToolStripMenuItem.Text = "AD-04X"
        '
        'tileHorizontalToolStripMenuItem
        '
        Me.tileHorizontalToolStripMenuItem.Name = "tileHorizontalToolStripMenuItem"
        Me.tileHorizontalToolStripMenuItem.Text = "AD-04X"
        '
        'closeAllToolStripMenuItem
        '
        Me.closeAllToolStripMenuItem.Name = "closeAllToolStripMenuItem"
        Me.closeAllToolStripMenuItem.Text = "ST-18X"
        '
        'arrangeIconsToolStripMenuItem
        '
        Me.arrangeIconsToolStripMenuItem.Name = "arrangeIconsToolStripMenuItem"
        Me.arrangeIconsToolStripMenuItem.Text = "AX-16X"
        '
        'frmAVRModules
        '
        Me.ClientSize = New System.Drawing.Size(1359, 701)
        Me.Controls.Add(Me.mainPanel)
        Me.Controls.Add(Me.MainPanelAVR)
        Me.Controls.Add(Me.statusStrip)
        Me.Controls.Add(Me.toolStrip)
        Me.Controls.Add(Me.menuStrip)
        Me.MainMenuStrip = Me.menuStrip
        Me.Name = "frmAVRModules"
        Me.menuStrip.ResumeLayout(False)
        Me.menuStrip.PerformLayout()
        Me.toolStrip.ResumeLayout(False)
        Me.toolStrip.PerformLayout()
        Me.statusStrip.ResumeLayout(False)
        Me.statusStrip.PerformLayout()
        Me.MainPanelAVR.ResumeLayout(False)
        Me.MainPanelAVR.PerformLayout()
        Me.panlModel.ResumeLayout(False)
        Me.panlModel.PerformLayout()
        Me.mainPanel.ResumeLayout(False)
        Me.mainPanel.PerformLayout()
        Me.panl310.ResumeLayout(False)
        Me.panl310.PerformLayout()
        Me.panl320.ResumeLayout(False)
        Me.panl320.PerformLayout()
        Me.panlButton320.ResumeLayout(False)
        Me.panlButton320.PerformLayout()
        Me.PanlDI320.ResumeLayout(False)
        Me.PanlDI320.PerformLayout()
        Me.panlSetting320.ResumeLayout(False)
        Me.panlSetting320.PerformLayout()
        Me.panlSettingAI320.ResumeLayout(False)
        Me.panlSettingAI320.PerformLayout()
        Me.panl330.ResumeLayout(False)
        Me.panl330.PerformLayout()
        Me.panlButton330.ResumeLayout(False)
        Me.panlButton330.PerformLayout()
        Me.PanlDO330.ResumeLayout(False)
        Me.PanlDO330.PerformLayout()
        Me.panlDI330.ResumeLayout(False)
        Me.panlDI330.PerformLayout()
        Me.panlSettingAndAI330.ResumeLayout(False)
        Me.panlSettingAndAI330.PerformLayout()
        Me.panl340.ResumeLayout(False)
        Me.panl340.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
