' InitializeComponent of frmCalibration, written for the first build (the first commit has none): the
' drivers, timers and the controls the code uses or handles, named and in the containers the code expects,
' with the presets it relies on and captions for the buttons and column heads. The code gives no positions (those it sets on a few channel-14 controls
' and BtnReset13 at run time are all), so the containers flow their children, a row per flow break.
Partial Class frmCalibration
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.ModbusRTU = New AdvancedHMIDrivers.ModbusRTUCom(Me._components)
        Me.ModbusTCP_IP = New AdvancedHMIDrivers.ModbusTCPCom(Me._components)
        Me.TimerAI = New System.Windows.Forms.Timer(Me._components)
        Me.TimerForGainAndOffset = New System.Windows.Forms.Timer(Me._components)
        Me.TimerDCOffset = New System.Windows.Forms.Timer(Me._components)
        Me.ConnectionTimer = New System.Windows.Forms.Timer(Me._components)
        Me.MainPanl = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnHome = New System.Windows.Forms.Button()
        Me.btnTakePic = New System.Windows.Forms.Button()
        Me.txtSerialNumber = New System.Windows.Forms.TextBox()
        Me.imgConnect = New System.Windows.Forms.PictureBox()
        Me.lblId = New AdvancedHMIControls.BasicLabel()
        Me.rbSR400 = New System.Windows.Forms.RadioButton()
        Me.rbSR300 = New System.Windows.Forms.RadioButton()
        Me.rbSR300p = New System.Windows.Forms.RadioButton()
        Me.panlCheckBox = New System.Windows.Forms.FlowLayoutPanel()
        Me.CheckBoxForSR300H = New System.Windows.Forms.CheckBox()
        Me.panlLBSSettings = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnWriteGainForLBS = New System.Windows.Forms.Button()
        Me.btnResetGainForLBS = New System.Windows.Forms.Button()
        Me.btnResetOffsetForLBS = New System.Windows.Forms.Button()
        Me.panlRatio = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblCTRatio = New AdvancedHMIControls.BasicLabel()
        Me.txtCTRatio = New AdvancedHMIControls.KeyboardInput()
        Me.lblVTRatio = New AdvancedHMIControls.BasicLabel()
        Me.txtVTRatio = New AdvancedHMIControls.KeyboardInput()
        Me.btnSave = New AdvancedHMIControls.BasicButton()
        Me.BtnReset13 = New System.Windows.Forms.Button()
        Me.BtnStartScan1 = New System.Windows.Forms.Button()
        Me.btnStart1 = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.panlSource = New System.Windows.Forms.FlowLayoutPanel()
        Me.panlGain_Offset = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnScanOffsetAndGain = New System.Windows.Forms.Button()
        Me.btnResetGain = New System.Windows.Forms.Button()
        Me.btnResetOffset = New System.Windows.Forms.Button()
        Me.btnScanDCOffset = New System.Windows.Forms.Button()
        Me.PanllblDCOffset = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.btnApply = New System.Windows.Forms.Button()
        Me.btnResetDCOffset1 = New System.Windows.Forms.Button()
        Me.lblGain = New System.Windows.Forms.Label()
        Me.lblOffset = New System.Windows.Forms.Label()
        Me.lblDCOffset = New System.Windows.Forms.Label()
        Me.lblHoldMax = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblAI0 = New AdvancedHMIControls.BasicLabel()
        Me.lblholdMaxValue1 = New System.Windows.Forms.Label()
        Me.txtVoltageMin0 = New System.Windows.Forms.TextBox()
        Me.lblMinDig0 = New System.Windows.Forms.Label()
        Me.txtVoltageMax0 = New System.Windows.Forms.TextBox()
        Me.lblMaxDig0 = New System.Windows.Forms.Label()
        Me.txtSendToRTU0 = New AdvancedHMIControls.KeyboardInput()
        Me.txtOffset0 = New AdvancedHMIControls.KeyboardInput()
        Me.lblGain0 = New AdvancedHMIControls.BasicLabel()
        Me.lblOffset0 = New AdvancedHMIControls.BasicLabel()
        Me.lblDCOffset0 = New AdvancedHMIControls.BasicLabel()
        Me.txtDCOffset0 = New AdvancedHMIControls.KeyboardInput()
        Me.lblAI1 = New AdvancedHMIControls.BasicLabel()
        Me.lblholdMaxValue2 = New System.Windows.Forms.Label()
        Me.txtVoltageMin1 = New System.Windows.Forms.TextBox()
        Me.lblMinDig1 = New System.Windows.Forms.Label()
        Me.txtVoltageMax1 = New System.Windows.Forms.TextBox()
        Me.lblMaxDig1 = New System.Windows.Forms.Label()
        Me.txtSendToRTU1 = New AdvancedHMIControls.KeyboardInput()
        Me.txtOffset1 = New AdvancedHMIControls.KeyboardInput()
        Me.lblGain1 = New AdvancedHMIControls.BasicLabel()
        Me.lblOffset1 = New AdvancedHMIControls.BasicLabel()
        Me.lblDCOffset1 = New AdvancedHMIControls.BasicLabel()
        Me.txtDCOffset1 = New AdvancedHMIControls.KeyboardInput()
        Me.lblAI2 = New AdvancedHMIControls.BasicLabel()
        Me.lblholdMaxValue3 = New System.Windows.Forms.Label()
        Me.txtVoltageMin2 = New System.Windows.Forms.TextBox()
        Me.lblMinDig2 = New System.Windows.Forms.Label()
        Me.txtVoltageMax2 = New System.Windows.Forms.TextBox()
        Me.lblMaxDig2 = New System.Windows.Forms.Label()
        Me.txtSendToRTU2 = New AdvancedHMIControls.KeyboardInput()
        Me.txtOffset2 = New AdvancedHMIControls.KeyboardInput()
        Me.lblGain2 = New AdvancedHMIControls.BasicLabel()
        Me.lblOffset2 = New AdvancedHMIControls.BasicLabel()
        Me.lblDCOffset2 = New AdvancedHMIControls.BasicLabel()
        Me.txtDCOffset2 = New AdvancedHMIControls.KeyboardInput()
        Me.lblAI3 = New AdvancedHMIControls.BasicLabel()
        Me.lblholdMaxValue4 = New System.Windows.Forms.Label()
        Me.txtVoltageMin3 = New System.Windows.Forms.TextBox()
        Me.lblMinDig3 = New System.Windows.Forms.Label()
        Me.txtVoltageMax3 = New System.Windows.Forms.TextBox()
        Me.lblMaxDig3 = New System.Windows.Forms.Label()
        Me.txtSendToRTU3 = New AdvancedHMIControls.KeyboardInput()
        Me.txtOffset3 = New AdvancedHMIControls.KeyboardInput()
        Me.lblGain3 = New AdvancedHMIControls.BasicLabel()
        Me.lblOffset3 = New AdvancedHMIControls.BasicLabel()
        Me.lblDCOffset3 = New AdvancedHMIControls.BasicLabel()
        Me.txtDCOffset3 = New AdvancedHMIControls.KeyboardInput()
        Me.lblAI4 = New AdvancedHMIControls.BasicLabel()
        Me.lblholdMaxValue5 = New System.Windows.Forms.Label()
        Me.txtVoltageMin4 = New System.Windows.Forms.TextBox()
        Me.lblMinDig4 = New System.Windows.Forms.Label()
        Me.txtVoltageMax4 = New System.Windows.Forms.TextBox()
        Me.lblMaxDig4 = New System.Windows.Forms.Label()
        Me.txtSendToRTU4 = New AdvancedHMIControls.KeyboardInput()
        Me.txtOffset4 = New AdvancedHMIControls.KeyboardInput()
        Me.lblGain4 = New AdvancedHMIControls.BasicLabel()
        Me.lblOffset4 = New AdvancedHMIControls.BasicLabel()
        Me.lblDCOffset4 = New AdvancedHMIControls.BasicLabel()
        Me.txtDCOffset4 = New AdvancedHMIControls.KeyboardInput()
        Me.lblAI5 = New AdvancedHMIControls.BasicLabel()
        Me.lblholdMaxValue6 = New System.Windows.Forms.Label()
        Me.txtVoltageMin5 = New System.Windows.Forms.TextBox()
        Me.lblMinDig5 = New System.Windows.Forms.Label()
        Me.txtVoltageMax5 = New System.Windows.Forms.TextBox()
        Me.lblMaxDig5 = New System.Windows.Forms.Label()
        Me.txtSendToRTU5 = New AdvancedHMIControls.KeyboardInput()
        Me.txtOffset5 = New AdvancedHMIControls.KeyboardInput()
        Me.lblGain5 = New AdvancedHMIControls.BasicLabel()
        Me.lblOffset5 = New AdvancedHMIControls.BasicLabel()
        Me.lblDCOffset5 = New AdvancedHMIControls.BasicLabel()
        Me.txtDCOffset5 = New AdvancedHMIControls.KeyboardInput()
        Me.lblAI6 = New AdvancedHMIControls.BasicLabel()
        Me.lblholdMaxValue7 = New System.Windows.Forms.Label()
        Me.txtVoltageMin6 = New System.Windows.Forms.TextBox()
        Me.lblMinDig6 = New System.Windows.Forms.Label()
        Me.txtVoltageMax6 = New System.Windows.Forms.TextBox()
        Me.lblMaxDig6 = New System.Windows.Forms.Label()
        Me.txtSendToRTU6 = New AdvancedHMIControls.KeyboardInput()
        Me.txtOffset6 = New AdvancedHMIControls.KeyboardInput()
        Me.lblGain6 = New AdvancedHMIControls.BasicLabel()
        Me.lblOffset6 = New AdvancedHMIControls.BasicLabel()
        Me.lblDCOffset6 = New AdvancedHMIControls.BasicLabel()
        Me.txtDCOffset6 = New AdvancedHMIControls.KeyboardInput()
        Me.lblAI7 = New AdvancedHMIControls.BasicLabel()
        Me.lblholdMaxValue8 = New System.Windows.Forms.Label()
        Me.txtVoltageMin7 = New System.Windows.Forms.TextBox()
        Me.lblMinDig7 = New System.Windows.Forms.Label()
        Me.txtVoltageMax7 = New System.Windows.Forms.TextBox()
        Me.lblMaxDig7 = New System.Windows.Forms.Label()
        Me.txtSendToRTU7 = New AdvancedHMIControls.KeyboardInput()
        Me.txtOffset7 = New AdvancedHMIControls.KeyboardInput()
        Me.lblGain7 = New AdvancedHMIControls.BasicLabel()
        Me.lblOffset7 = New AdvancedHMIControls.BasicLabel()
        Me.lblDCOffset7 = New AdvancedHMIControls.BasicLabel()
        Me.txtDCOffset7 = New AdvancedHMIControls.KeyboardInput()
        Me.lblAI8 = New AdvancedHMIControls.BasicLabel()
        Me.lblholdMaxValue9 = New System.Windows.Forms.Label()
        Me.txtVoltageMin8 = New System.Windows.Forms.TextBox()
        Me.lblMinDig8 = New System.Windows.Forms.Label()
        Me.txtVoltageMax8 = New System.Windows.Forms.TextBox()
        Me.lblMaxDig8 = New System.Windows.Forms.Label()
        Me.txtSendToRTU8 = New AdvancedHMIControls.KeyboardInput()
        Me.txtOffset8 = New AdvancedHMIControls.KeyboardInput()
        Me.lblGain8 = New AdvancedHMIControls.BasicLabel()
        Me.lblOffset8 = New AdvancedHMIControls.BasicLabel()
        Me.lblDCOffset8 = New AdvancedHMIControls.BasicLabel()
        Me.txtDCOffset8 = New AdvancedHMIControls.KeyboardInput()
        Me.lblAI9 = New AdvancedHMIControls.BasicLabel()
        Me.lblholdMaxValue10 = New System.Windows.Forms.Label()
        Me.txtVoltageMin9 = New System.Windows.Forms.TextBox()
        Me.lblMinDig9 = New System.Windows.Forms.Label()
        Me.txtVoltageMax9 = New System.Windows.Forms.TextBox()
        Me.lblMaxDig9 = New System.Windows.Forms.Label()
        Me.txtSendToRTU9 = New AdvancedHMIControls.KeyboardInput()
        Me.txtOffset9 = New AdvancedHMIControls.KeyboardInput()
        Me.lblGain9 = New AdvancedHMIControls.BasicLabel()
        Me.lblOffset9 = New AdvancedHMIControls.BasicLabel()
        Me.lblDCOffset9 = New AdvancedHMIControls.BasicLabel()
        Me.txtDCOffset9 = New AdvancedHMIControls.KeyboardInput()
        Me.lblAI10 = New AdvancedHMIControls.BasicLabel()
        Me.lblholdMaxValue11 = New System.Windows.Forms.Label()
        Me.txtVoltageMin10 = New System.Windows.Forms.TextBox()
        Me.lblMinDig10 = New System.Windows.Forms.Label()
        Me.txtVoltageMax10 = New System.Windows.Forms.TextBox()
        Me.lblMaxDig10 = New System.Windows.Forms.Label()
        Me.txtSendToRTU10 = New AdvancedHMIControls.KeyboardInput()
        Me.txtOffset10 = New AdvancedHMIControls.KeyboardInput()
        Me.lblGain10 = New AdvancedHMIControls.BasicLabel()
        Me.lblOffset10 = New AdvancedHMIControls.BasicLabel()
        Me.lblDCOffset10 = New AdvancedHMIControls.BasicLabel()
        Me.txtDCOffset10 = New AdvancedHMIControls.KeyboardInput()
        Me.lblAI11 = New AdvancedHMIControls.BasicLabel()
        Me.lblholdMaxValue12 = New System.Windows.Forms.Label()
        Me.txtVoltageMin11 = New System.Windows.Forms.TextBox()
        Me.lblMinDig11 = New System.Windows.Forms.Label()
        Me.txtVoltageMax11 = New System.Windows.Forms.TextBox()
        Me.lblMaxDig11 = New System.Windows.Forms.Label()
        Me.txtSendToRTU11 = New AdvancedHMIControls.KeyboardInput()
        Me.txtOffset11 = New AdvancedHMIControls.KeyboardInput()
        Me.lblGain11 = New AdvancedHMIControls.BasicLabel()
        Me.lblOffset11 = New AdvancedHMIControls.BasicLabel()
        Me.lblDCOffset11 = New AdvancedHMIControls.BasicLabel()
        Me.txtDCOffset11 = New AdvancedHMIControls.KeyboardInput()
        Me.lblAI12 = New AdvancedHMIControls.BasicLabel()
        Me.lblholdMaxValue13 = New System.Windows.Forms.Label()
        Me.txtVoltageMin12 = New System.Windows.Forms.TextBox()
        Me.lblMinDig12 = New System.Windows.Forms.Label()
        Me.txtVoltageMax12 = New System.Windows.Forms.TextBox()
        Me.lblMaxDig12 = New System.Windows.Forms.Label()
        Me.txtSendToRTU12 = New AdvancedHMIControls.KeyboardInput()
        Me.txtOffset12 = New AdvancedHMIControls.KeyboardInput()
        Me.lblGain12 = New AdvancedHMIControls.BasicLabel()
        Me.lblOffset12 = New AdvancedHMIControls.BasicLabel()
        Me.lblDCOffset12 = New AdvancedHMIControls.BasicLabel()
        Me.txtDCOffset12 = New AdvancedHMIControls.KeyboardInput()
        Me.lblAI13 = New AdvancedHMIControls.BasicLabel()
        Me.lblholdMaxValue14 = New System.Windows.Forms.Label()
        Me.txtVoltageMin13 = New System.Windows.Forms.TextBox()
        Me.lblMinDig13 = New System.Windows.Forms.Label()
        Me.txtVoltageMax13 = New System.Windows.Forms.TextBox()
        Me.lblMaxDig13 = New System.Windows.Forms.Label()
        Me.txtSendToRTU13 = New AdvancedHMIControls.KeyboardInput()
        Me.txtOffset13 = New AdvancedHMIControls.KeyboardInput()
        Me.lblGain13 = New AdvancedHMIControls.BasicLabel()
        Me.lblOffset13 = New AdvancedHMIControls.BasicLabel()
        Me.lblDCOffset13 = New AdvancedHMIControls.BasicLabel()
        Me.txtDCOffset13 = New AdvancedHMIControls.KeyboardInput()
        Me.lblAI14 = New AdvancedHMIControls.BasicLabel()
        Me.lblholdMaxValue15 = New System.Windows.Forms.Label()
        Me.txtVoltageMin14 = New System.Windows.Forms.TextBox()
        Me.lblMinDig14 = New System.Windows.Forms.Label()
        Me.txtVoltageMax14 = New System.Windows.Forms.TextBox()
        Me.lblMaxDig14 = New System.Windows.Forms.Label()
        Me.txtSendToRTU14 = New AdvancedHMIControls.KeyboardInput()
        Me.txtOffset14 = New AdvancedHMIControls.KeyboardInput()
        Me.lblLowCurrentMin = New System.Windows.Forms.Label()
        Me.lblGain14 = New AdvancedHMIControls.BasicLabel()
        Me.lblOffset14 = New AdvancedHMIControls.BasicLabel()
        Me.lblDCOffset14 = New AdvancedHMIControls.BasicLabel()
        Me.txtDCOffset14 = New AdvancedHMIControls.KeyboardInput()
        Me.lblAI15 = New System.Windows.Forms.Label()
        Me.lblDCOffset15 = New AdvancedHMIControls.BasicLabel()
        Me.txtDCOffset15 = New AdvancedHMIControls.KeyboardInput()
        CType(Me.ModbusRTU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModbusTCP_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanl.SuspendLayout()
        Me.panlCheckBox.SuspendLayout()
        Me.panlLBSSettings.SuspendLayout()
        Me.panlRatio.SuspendLayout()
        Me.panlSource.SuspendLayout()
        Me.panlGain_Offset.SuspendLayout()
        Me.PanllblDCOffset.SuspendLayout()
        CType(Me.imgConnect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TimerAI
        '
        Me.TimerAI.Interval = 1000
        '
        'TimerForGainAndOffset
        '
        Me.TimerForGainAndOffset.Interval = 1000
        '
        'TimerDCOffset
        '
        Me.TimerDCOffset.Interval = 1000
        '
        'ConnectionTimer
        '
        Me.ConnectionTimer.Interval = 1000
        '
        'MainPanl
        '
        Me.MainPanl.AutoScroll = True
        Me.MainPanl.Controls.Add(Me.btnHome)
        Me.MainPanl.Controls.Add(Me.btnTakePic)
        Me.MainPanl.Controls.Add(Me.txtSerialNumber)
        Me.MainPanl.Controls.Add(Me.imgConnect)
        Me.MainPanl.Controls.Add(Me.lblId)
        Me.MainPanl.Controls.Add(Me.rbSR400)
        Me.MainPanl.Controls.Add(Me.rbSR300)
        Me.MainPanl.Controls.Add(Me.rbSR300p)
        Me.MainPanl.Controls.Add(Me.panlCheckBox)
        Me.MainPanl.Controls.Add(Me.panlLBSSettings)
        Me.MainPanl.Controls.Add(Me.panlRatio)
        Me.MainPanl.Controls.Add(Me.btnSave)
        Me.MainPanl.Controls.Add(Me.BtnReset13)
        Me.MainPanl.Controls.Add(Me.BtnStartScan1)
        Me.MainPanl.Controls.Add(Me.btnStart1)
        Me.MainPanl.Controls.Add(Me.btnClear)
        Me.MainPanl.Controls.Add(Me.panlSource)
        Me.MainPanl.Controls.Add(Me.panlGain_Offset)
        Me.MainPanl.Controls.Add(Me.btnScanDCOffset)
        Me.MainPanl.Controls.Add(Me.PanllblDCOffset)
        Me.MainPanl.Controls.Add(Me.lblHoldMax)
        Me.MainPanl.Controls.Add(Me.Label17)
        Me.MainPanl.Controls.Add(Me.Label18)
        Me.MainPanl.Controls.Add(Me.Label19)
        Me.MainPanl.Controls.Add(Me.Label20)
        Me.MainPanl.Controls.Add(Me.lblGain)
        Me.MainPanl.Controls.Add(Me.lblOffset)
        Me.MainPanl.Controls.Add(Me.lblDCOffset)
        Me.MainPanl.Controls.Add(Me.lblAI0)
        Me.MainPanl.Controls.Add(Me.lblholdMaxValue1)
        Me.MainPanl.Controls.Add(Me.txtVoltageMin0)
        Me.MainPanl.Controls.Add(Me.lblMinDig0)
        Me.MainPanl.Controls.Add(Me.txtVoltageMax0)
        Me.MainPanl.Controls.Add(Me.lblMaxDig0)
        Me.MainPanl.Controls.Add(Me.txtSendToRTU0)
        Me.MainPanl.Controls.Add(Me.txtOffset0)
        Me.MainPanl.Controls.Add(Me.lblGain0)
        Me.MainPanl.Controls.Add(Me.lblOffset0)
        Me.MainPanl.Controls.Add(Me.lblDCOffset0)
        Me.MainPanl.Controls.Add(Me.txtDCOffset0)
        Me.MainPanl.Controls.Add(Me.lblAI1)
        Me.MainPanl.Controls.Add(Me.lblholdMaxValue2)
        Me.MainPanl.Controls.Add(Me.txtVoltageMin1)
        Me.MainPanl.Controls.Add(Me.lblMinDig1)
        Me.MainPanl.Controls.Add(Me.txtVoltageMax1)
        Me.MainPanl.Controls.Add(Me.lblMaxDig1)
        Me.MainPanl.Controls.Add(Me.txtSendToRTU1)
        Me.MainPanl.Controls.Add(Me.txtOffset1)
        Me.MainPanl.Controls.Add(Me.lblGain1)
        Me.MainPanl.Controls.Add(Me.lblOffset1)
        Me.MainPanl.Controls.Add(Me.lblDCOffset1)
        Me.MainPanl.Controls.Add(Me.txtDCOffset1)
        Me.MainPanl.Controls.Add(Me.lblAI2)
        Me.MainPanl.Controls.Add(Me.lblholdMaxValue3)
        Me.MainPanl.Controls.Add(Me.txtVoltageMin2)
        Me.MainPanl.Controls.Add(Me.lblMinDig2)
        Me.MainPanl.Controls.Add(Me.txtVoltageMax2)
        Me.MainPanl.Controls.Add(Me.lblMaxDig2)
        Me.MainPanl.Controls.Add(Me.txtSendToRTU2)
        Me.MainPanl.Controls.Add(Me.txtOffset2)
        Me.MainPanl.Controls.Add(Me.lblGain2)
        Me.MainPanl.Controls.Add(Me.lblOffset2)
        Me.MainPanl.Controls.Add(Me.lblDCOffset2)
        Me.MainPanl.Controls.Add(Me.txtDCOffset2)
        Me.MainPanl.Controls.Add(Me.lblAI3)
        Me.MainPanl.Controls.Add(Me.lblholdMaxValue4)
        Me.MainPanl.Controls.Add(Me.txtVoltageMin3)
        Me.MainPanl.Controls.Add(Me.lblMinDig3)
        Me.MainPanl.Controls.Add(Me.txtVoltageMax3)
        Me.MainPanl.Controls.Add(Me.lblMaxDig3)
        Me.MainPanl.Controls.Add(Me.txtSendToRTU3)
        Me.MainPanl.Controls.Add(Me.txtOffset3)
        Me.MainPanl.Controls.Add(Me.lblGain3)
        Me.MainPanl.Controls.Add(Me.lblOffset3)
        Me.MainPanl.Controls.Add(Me.lblDCOffset3)
        Me.MainPanl.Controls.Add(Me.txtDCOffset3)
        Me.MainPanl.Controls.Add(Me.lblAI4)
        Me.MainPanl.Controls.Add(Me.lblholdMaxValue5)
        Me.MainPanl.Controls.Add(Me.txtVoltageMin4)
        Me.MainPanl.Controls.Add(Me.lblMinDig4)
        Me.MainPanl.Controls.Add(Me.txtVoltageMax4)
        Me.MainPanl.Controls.Add(Me.lblMaxDig4)
        Me.MainPanl.Controls.Add(Me.txtSendToRTU4)
        Me.MainPanl.Controls.Add(Me.txtOffset4)
        Me.MainPanl.Controls.Add(Me.lblGain4)
        Me.MainPanl.Controls.Add(Me.lblOffset4)
        Me.MainPanl.Controls.Add(Me.lblDCOffset4)
        Me.MainPanl.Controls.Add(Me.txtDCOffset4)
        Me.MainPanl.Controls.Add(Me.lblAI5)
        Me.MainPanl.Controls.Add(Me.lblholdMaxValue6)
        Me.MainPanl.Controls.Add(Me.txtVoltageMin5)
        Me.MainPanl.Controls.Add(Me.lblMinDig5)
        Me.MainPanl.Controls.Add(Me.txtVoltageMax5)
        Me.MainPanl.Controls.Add(Me.lblMaxDig5)
        Me.MainPanl.Controls.Add(Me.txtSendToRTU5)
        Me.MainPanl.Controls.Add(Me.txtOffset5)
        Me.MainPanl.Controls.Add(Me.lblGain5)
        Me.MainPanl.Controls.Add(Me.lblOffset5)
        Me.MainPanl.Controls.Add(Me.lblDCOffset5)
        Me.MainPanl.Controls.Add(Me.txtDCOffset5)
        Me.MainPanl.Controls.Add(Me.lblAI6)
        Me.MainPanl.Controls.Add(Me.lblholdMaxValue7)
        Me.MainPanl.Controls.Add(Me.txtVoltageMin6)
        Me.MainPanl.Controls.Add(Me.lblMinDig6)
        Me.MainPanl.Controls.Add(Me.txtVoltageMax6)
        Me.MainPanl.Controls.Add(Me.lblMaxDig6)
        Me.MainPanl.Controls.Add(Me.txtSendToRTU6)
        Me.MainPanl.Controls.Add(Me.txtOffset6)
        Me.MainPanl.Controls.Add(Me.lblGain6)
        Me.MainPanl.Controls.Add(Me.lblOffset6)
        Me.MainPanl.Controls.Add(Me.lblDCOffset6)
        Me.MainPanl.Controls.Add(Me.txtDCOffset6)
        Me.MainPanl.Controls.Add(Me.lblAI7)
        Me.MainPanl.Controls.Add(Me.lblholdMaxValue8)
        Me.MainPanl.Controls.Add(Me.txtVoltageMin7)
        Me.MainPanl.Controls.Add(Me.lblMinDig7)
        Me.MainPanl.Controls.Add(Me.txtVoltageMax7)
        Me.MainPanl.Controls.Add(Me.lblMaxDig7)
        Me.MainPanl.Controls.Add(Me.txtSendToRTU7)
        Me.MainPanl.Controls.Add(Me.txtOffset7)
        Me.MainPanl.Controls.Add(Me.lblGain7)
        Me.MainPanl.Controls.Add(Me.lblOffset7)
        Me.MainPanl.Controls.Add(Me.lblDCOffset7)
        Me.MainPanl.Controls.Add(Me.txtDCOffset7)
        Me.MainPanl.Controls.Add(Me.lblAI8)
        Me.MainPanl.Controls.Add(Me.lblholdMaxValue9)
        Me.MainPanl.Controls.Add(Me.txtVoltageMin8)
        Me.MainPanl.Controls.Add(Me.lblMinDig8)
        Me.MainPanl.Controls.Add(Me.txtVoltageMax8)
        Me.MainPanl.Controls.Add(Me.lblMaxDig8)
        Me.MainPanl.Controls.Add(Me.txtSendToRTU8)
        Me.MainPanl.Controls.Add(Me.txtOffset8)
        Me.MainPanl.Controls.Add(Me.lblGain8)
        Me.MainPanl.Controls.Add(Me.lblOffset8)
        Me.MainPanl.Controls.Add(Me.lblDCOffset8)
        Me.MainPanl.Controls.Add(Me.txtDCOffset8)
        Me.MainPanl.Controls.Add(Me.lblAI9)
        Me.MainPanl.Controls.Add(Me.lblholdMaxValue10)
        Me.MainPanl.Controls.Add(Me.txtVoltageMin9)
        Me.MainPanl.Controls.Add(Me.lblMinDig9)
        Me.MainPanl.Controls.Add(Me.txtVoltageMax9)
        Me.MainPanl.Controls.Add(Me.lblMaxDig9)
        Me.MainPanl.Controls.Add(Me.txtSendToRTU9)
        Me.MainPanl.Controls.Add(Me.txtOffset9)
        Me.MainPanl.Controls.Add(Me.lblGain9)
        Me.MainPanl.Controls.Add(Me.lblOffset9)
        Me.MainPanl.Controls.Add(Me.lblDCOffset9)
        Me.MainPanl.Controls.Add(Me.txtDCOffset9)
        Me.MainPanl.Controls.Add(Me.lblAI10)
        Me.MainPanl.Controls.Add(Me.lblholdMaxValue11)
        Me.MainPanl.Controls.Add(Me.txtVoltageMin10)
        Me.MainPanl.Controls.Add(Me.lblMinDig10)
        Me.MainPanl.Controls.Add(Me.txtVoltageMax10)
        Me.MainPanl.Controls.Add(Me.lblMaxDig10)
        Me.MainPanl.Controls.Add(Me.txtSendToRTU10)
        Me.MainPanl.Controls.Add(Me.txtOffset10)
        Me.MainPanl.Controls.Add(Me.lblGain10)
        Me.MainPanl.Controls.Add(Me.lblOffset10)
        Me.MainPanl.Controls.Add(Me.lblDCOffset10)
        Me.MainPanl.Controls.Add(Me.txtDCOffset10)
        Me.MainPanl.Controls.Add(Me.lblAI11)
        Me.MainPanl.Controls.Add(Me.lblholdMaxValue12)
        Me.MainPanl.Controls.Add(Me.txtVoltageMin11)
        Me.MainPanl.Controls.Add(Me.lblMinDig11)
        Me.MainPanl.Controls.Add(Me.txtVoltageMax11)
        Me.MainPanl.Controls.Add(Me.lblMaxDig11)
        Me.MainPanl.Controls.Add(Me.txtSendToRTU11)
        Me.MainPanl.Controls.Add(Me.txtOffset11)
        Me.MainPanl.Controls.Add(Me.lblGain11)
        Me.MainPanl.Controls.Add(Me.lblOffset11)
        Me.MainPanl.Controls.Add(Me.lblDCOffset11)
        Me.MainPanl.Controls.Add(Me.txtDCOffset11)
        Me.MainPanl.Controls.Add(Me.lblAI12)
        Me.MainPanl.Controls.Add(Me.lblholdMaxValue13)
        Me.MainPanl.Controls.Add(Me.txtVoltageMin12)
        Me.MainPanl.Controls.Add(Me.lblMinDig12)
        Me.MainPanl.Controls.Add(Me.txtVoltageMax12)
        Me.MainPanl.Controls.Add(Me.lblMaxDig12)
        Me.MainPanl.Controls.Add(Me.txtSendToRTU12)
        Me.MainPanl.Controls.Add(Me.txtOffset12)
        Me.MainPanl.Controls.Add(Me.lblGain12)
        Me.MainPanl.Controls.Add(Me.lblOffset12)
        Me.MainPanl.Controls.Add(Me.lblDCOffset12)
        Me.MainPanl.Controls.Add(Me.txtDCOffset12)
        Me.MainPanl.Controls.Add(Me.lblAI13)
        Me.MainPanl.Controls.Add(Me.lblholdMaxValue14)
        Me.MainPanl.Controls.Add(Me.txtVoltageMin13)
        Me.MainPanl.Controls.Add(Me.lblMinDig13)
        Me.MainPanl.Controls.Add(Me.txtVoltageMax13)
        Me.MainPanl.Controls.Add(Me.lblMaxDig13)
        Me.MainPanl.Controls.Add(Me.txtSendToRTU13)
        Me.MainPanl.Controls.Add(Me.txtOffset13)
        Me.MainPanl.Controls.Add(Me.lblGain13)
        Me.MainPanl.Controls.Add(Me.lblOffset13)
        Me.MainPanl.Controls.Add(Me.lblDCOffset13)
        Me.MainPanl.Controls.Add(Me.txtDCOffset13)
        Me.MainPanl.Controls.Add(Me.lblAI14)
        Me.MainPanl.Controls.Add(Me.lblholdMaxValue15)
        Me.MainPanl.Controls.Add(Me.txtVoltageMin14)
        Me.MainPanl.Controls.Add(Me.lblMinDig14)
        Me.MainPanl.Controls.Add(Me.txtVoltageMax14)
        Me.MainPanl.Controls.Add(Me.lblMaxDig14)
        Me.MainPanl.Controls.Add(Me.txtSendToRTU14)
        Me.MainPanl.Controls.Add(Me.txtOffset14)
        Me.MainPanl.Controls.Add(Me.lblLowCurrentMin)
        Me.MainPanl.Controls.Add(Me.lblGain14)
        Me.MainPanl.Controls.Add(Me.lblOffset14)
        Me.MainPanl.Controls.Add(Me.lblDCOffset14)
        Me.MainPanl.Controls.Add(Me.txtDCOffset14)
        Me.MainPanl.Controls.Add(Me.lblAI15)
        Me.MainPanl.Controls.Add(Me.lblDCOffset15)
        Me.MainPanl.Controls.Add(Me.txtDCOffset15)
        Me.MainPanl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanl.Name = "MainPanl"
        CType(Me.MainPanl, System.Windows.Forms.FlowLayoutPanel).SetFlowBreak(Me.BtnReset13, True)
        CType(Me.MainPanl, System.Windows.Forms.FlowLayoutPanel).SetFlowBreak(Me.PanllblDCOffset, True)
        CType(Me.MainPanl, System.Windows.Forms.FlowLayoutPanel).SetFlowBreak(Me.lblDCOffset, True)
        CType(Me.MainPanl, System.Windows.Forms.FlowLayoutPanel).SetFlowBreak(Me.txtDCOffset0, True)
        CType(Me.MainPanl, System.Windows.Forms.FlowLayoutPanel).SetFlowBreak(Me.txtDCOffset1, True)
        CType(Me.MainPanl, System.Windows.Forms.FlowLayoutPanel).SetFlowBreak(Me.txtDCOffset2, True)
        CType(Me.MainPanl, System.Windows.Forms.FlowLayoutPanel).SetFlowBreak(Me.txtDCOffset3, True)
        CType(Me.MainPanl, System.Windows.Forms.FlowLayoutPanel).SetFlowBreak(Me.txtDCOffset4, True)
        CType(Me.MainPanl, System.Windows.Forms.FlowLayoutPanel).SetFlowBreak(Me.txtDCOffset5, True)
        CType(Me.MainPanl, System.Windows.Forms.FlowLayoutPanel).SetFlowBreak(Me.txtDCOffset6, True)
        CType(Me.MainPanl, System.Windows.Forms.FlowLayoutPanel).SetFlowBreak(Me.txtDCOffset7, True)
        CType(Me.MainPanl, System.Windows.Forms.FlowLayoutPanel).SetFlowBreak(Me.txtDCOffset8, True)
        CType(Me.MainPanl, System.Windows.Forms.FlowLayoutPanel).SetFlowBreak(Me.txtDCOffset9, True)
        CType(Me.MainPanl, System.Windows.Forms.FlowLayoutPanel).SetFlowBreak(Me.txtDCOffset10, True)
        CType(Me.MainPanl, System.Windows.Forms.FlowLayoutPanel).SetFlowBreak(Me.txtDCOffset11, True)
        CType(Me.MainPanl, System.Windows.Forms.FlowLayoutPanel).SetFlowBreak(Me.txtDCOffset12, True)
        CType(Me.MainPanl, System.Windows.Forms.FlowLayoutPanel).SetFlowBreak(Me.txtDCOffset13, True)
        CType(Me.MainPanl, System.Windows.Forms.FlowLayoutPanel).SetFlowBreak(Me.txtDCOffset14, True)
        CType(Me.MainPanl, System.Windows.Forms.FlowLayoutPanel).SetFlowBreak(Me.txtDCOffset15, True)
        '
        'btnHome
        '
        Me.btnHome.Name = "btnHome"
        Me.btnHome.AutoSize = True
        Me.btnHome.Text = "Home"
        '
        'btnTakePic
        '
        Me.btnTakePic.Name = "btnTakePic"
        Me.btnTakePic.AutoSize = True
        Me.btnTakePic.Text = "Take Picture"
        '
        'txtSerialNumber
        '
        Me.txtSerialNumber.Name = "txtSerialNumber"
        '
        'imgConnect
        '
        Me.imgConnect.Name = "imgConnect"
        '
        'lblId
        '
        Me.lblId.Name = "lblId"
        '
        'rbSR400
        '
        Me.rbSR400.Name = "rbSR400"
        Me.rbSR400.AutoSize = True
        Me.rbSR400.Text = "SR400"
        '
        'rbSR300
        '
        Me.rbSR300.Name = "rbSR300"
        Me.rbSR300.AutoSize = True
        Me.rbSR300.Text = "SR300"
        '
        'rbSR300p
        '
        Me.rbSR300p.Name = "rbSR300p"
        Me.rbSR300p.AutoSize = True
        Me.rbSR300p.Text = "SR300P"
        '
        'panlCheckBox
        '
        Me.panlCheckBox.AutoSize = True
        Me.panlCheckBox.Controls.Add(Me.CheckBoxForSR300H)
        Me.panlCheckBox.Name = "panlCheckBox"
        '
        'CheckBoxForSR300H
        '
        Me.CheckBoxForSR300H.Name = "CheckBoxForSR300H"
        Me.CheckBoxForSR300H.AutoSize = True
        Me.CheckBoxForSR300H.Text = "SR300H (LBS)"
        '
        'panlLBSSettings
        '
        Me.panlLBSSettings.AutoSize = True
        Me.panlLBSSettings.Controls.Add(Me.btnWriteGainForLBS)
        Me.panlLBSSettings.Controls.Add(Me.btnResetGainForLBS)
        Me.panlLBSSettings.Controls.Add(Me.btnResetOffsetForLBS)
        Me.panlLBSSettings.Name = "panlLBSSettings"
        Me.panlLBSSettings.Visible = False
        '
        'btnWriteGainForLBS
        '
        Me.btnWriteGainForLBS.Name = "btnWriteGainForLBS"
        Me.btnWriteGainForLBS.AutoSize = True
        Me.btnWriteGainForLBS.Text = "Write Gain LBS"
        '
        'btnResetGainForLBS
        '
        Me.btnResetGainForLBS.Name = "btnResetGainForLBS"
        Me.btnResetGainForLBS.AutoSize = True
        Me.btnResetGainForLBS.Text = "Reset Gain LBS"
        '
        'btnResetOffsetForLBS
        '
        Me.btnResetOffsetForLBS.Name = "btnResetOffsetForLBS"
        Me.btnResetOffsetForLBS.AutoSize = True
        Me.btnResetOffsetForLBS.Text = "Reset Offset LBS"
        '
        'panlRatio
        '
        Me.panlRatio.AutoSize = True
        Me.panlRatio.Controls.Add(Me.lblCTRatio)
        Me.panlRatio.Controls.Add(Me.txtCTRatio)
        Me.panlRatio.Controls.Add(Me.lblVTRatio)
        Me.panlRatio.Controls.Add(Me.txtVTRatio)
        Me.panlRatio.Name = "panlRatio"
        '
        'lblCTRatio
        '
        Me.lblCTRatio.Name = "lblCTRatio"
        '
        'txtCTRatio
        '
        Me.txtCTRatio.Name = "txtCTRatio"
        Me.txtCTRatio.PLCAddressWriteValue.PLCAddress = "40733"
        '
        'lblVTRatio
        '
        Me.lblVTRatio.Name = "lblVTRatio"
        '
        'txtVTRatio
        '
        Me.txtVTRatio.Name = "txtVTRatio"
        Me.txtVTRatio.PLCAddressWriteValue.PLCAddress = "40735"
        '
        'btnSave
        '
        Me.btnSave.Name = "btnSave"
        Me.btnSave.AutoSize = True
        Me.btnSave.Text = "Save in Device"
        '
        'BtnReset13
        '
        Me.BtnReset13.Name = "BtnReset13"
        Me.BtnReset13.Text = "Hard Reset"
        '
        'BtnStartScan1
        '
        Me.BtnStartScan1.Name = "BtnStartScan1"
        Me.BtnStartScan1.AutoSize = True
        Me.BtnStartScan1.Text = "Scan Analog Inputs"
        '
        'btnStart1
        '
        Me.btnStart1.Name = "btnStart1"
        Me.btnStart1.AutoSize = True
        Me.btnStart1.Enabled = False
        Me.btnStart1.Text = "Start"
        '
        'btnClear
        '
        Me.btnClear.Name = "btnClear"
        Me.btnClear.AutoSize = True
        Me.btnClear.Text = "Clear Hold Max"
        Me.btnClear.Enabled = False
        '
        'panlSource
        '
        Me.panlSource.AutoSize = True
        Me.panlSource.Name = "panlSource"
        Me.panlSource.Enabled = False
        '
        'panlGain_Offset
        '
        Me.panlGain_Offset.AutoSize = True
        Me.panlGain_Offset.Controls.Add(Me.btnScanOffsetAndGain)
        Me.panlGain_Offset.Controls.Add(Me.btnResetGain)
        Me.panlGain_Offset.Controls.Add(Me.btnResetOffset)
        Me.panlGain_Offset.Name = "panlGain_Offset"
        '
        'btnScanOffsetAndGain
        '
        Me.btnScanOffsetAndGain.Name = "btnScanOffsetAndGain"
        Me.btnScanOffsetAndGain.AutoSize = True
        Me.btnScanOffsetAndGain.Text = "Read Gain/Offset"
        '
        'btnResetGain
        '
        Me.btnResetGain.Name = "btnResetGain"
        Me.btnResetGain.AutoSize = True
        Me.btnResetGain.Text = "Reset Gain"
        '
        'btnResetOffset
        '
        Me.btnResetOffset.Name = "btnResetOffset"
        Me.btnResetOffset.AutoSize = True
        Me.btnResetOffset.Text = "Reset Offset"
        '
        'btnScanDCOffset
        '
        Me.btnScanDCOffset.Name = "btnScanDCOffset"
        Me.btnScanDCOffset.AutoSize = True
        Me.btnScanDCOffset.Text = "Read DC Offset"
        '
        'PanllblDCOffset
        '
        Me.PanllblDCOffset.AutoSize = True
        Me.PanllblDCOffset.Controls.Add(Me.btnCalculate)
        Me.PanllblDCOffset.Controls.Add(Me.btnApply)
        Me.PanllblDCOffset.Controls.Add(Me.btnResetDCOffset1)
        Me.PanllblDCOffset.Name = "PanllblDCOffset"
        '
        'btnCalculate
        '
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.AutoSize = True
        Me.btnCalculate.Text = "Calculate DC Offset"
        '
        'btnApply
        '
        Me.btnApply.Name = "btnApply"
        Me.btnApply.AutoSize = True
        Me.btnApply.Text = "Apply DC Offset"
        '
        'btnResetDCOffset1
        '
        Me.btnResetDCOffset1.Name = "btnResetDCOffset1"
        Me.btnResetDCOffset1.AutoSize = True
        Me.btnResetDCOffset1.Text = "Reset DC Offset"
        '
        'lblGain
        '
        Me.lblHoldMax.Name = "lblHoldMax"
        Me.lblHoldMax.AutoSize = True
        Me.lblHoldMax.Text = "Hold Max"
        '
        'Label17
        '
        Me.Label17.Name = "Label17"
        Me.Label17.AutoSize = True
        Me.Label17.Text = "Min V"
        '
        'Label18
        '
        Me.Label18.Name = "Label18"
        Me.Label18.AutoSize = True
        Me.Label18.Text = "Max V"
        '
        'Label19
        '
        Me.Label19.Name = "Label19"
        Me.Label19.AutoSize = True
        Me.Label19.Text = "Gain In"
        '
        'Label20
        '
        Me.Label20.Name = "Label20"
        Me.Label20.AutoSize = True
        Me.Label20.Text = "Offset In"
        '
        'lblGain
        '
        Me.lblGain.Name = "lblGain"
        Me.lblGain.AutoSize = True
        Me.lblGain.Text = "Gain"
        '
        'lblOffset
        '
        Me.lblOffset.Name = "lblOffset"
        Me.lblOffset.AutoSize = True
        Me.lblOffset.Text = "Offset"
        '
        'lblDCOffset
        '
        Me.lblDCOffset.Name = "lblDCOffset"
        Me.lblDCOffset.AutoSize = True
        Me.lblDCOffset.Text = "DC Offset"
        '
        'lblAI0
        '
        Me.lblAI0.Name = "lblAI0"
        '
        'lblholdMaxValue1
        '
        Me.lblholdMaxValue1.Name = "lblholdMaxValue1"
        '
        'txtVoltageMin0
        '
        Me.txtVoltageMin0.Name = "txtVoltageMin0"
        '
        'lblMinDig0
        '
        Me.lblMinDig0.Name = "lblMinDig0"
        '
        'txtVoltageMax0
        '
        Me.txtVoltageMax0.Name = "txtVoltageMax0"
        '
        'lblMaxDig0
        '
        Me.lblMaxDig0.Name = "lblMaxDig0"
        '
        'txtSendToRTU0
        '
        Me.txtSendToRTU0.Name = "txtSendToRTU0"
        Me.txtSendToRTU0.PLCAddressWriteValue.PLCAddress = "40685"
        '
        'txtOffset0
        '
        Me.txtOffset0.Name = "txtOffset0"
        Me.txtOffset0.PLCAddressWriteValue.PLCAddress = "40717"
        '
        'lblGain0
        '
        Me.lblGain0.Name = "lblGain0"
        '
        'lblOffset0
        '
        Me.lblOffset0.Name = "lblOffset0"
        '
        'lblDCOffset0
        '
        Me.lblDCOffset0.Name = "lblDCOffset0"
        '
        'txtDCOffset0
        '
        Me.txtDCOffset0.Name = "txtDCOffset0"
        Me.txtDCOffset0.PLCAddressWriteValue.PLCAddress = "40701"
        '
        'lblAI1
        '
        Me.lblAI1.Name = "lblAI1"
        '
        'lblholdMaxValue2
        '
        Me.lblholdMaxValue2.Name = "lblholdMaxValue2"
        '
        'txtVoltageMin1
        '
        Me.txtVoltageMin1.Name = "txtVoltageMin1"
        '
        'lblMinDig1
        '
        Me.lblMinDig1.Name = "lblMinDig1"
        '
        'txtVoltageMax1
        '
        Me.txtVoltageMax1.Name = "txtVoltageMax1"
        '
        'lblMaxDig1
        '
        Me.lblMaxDig1.Name = "lblMaxDig1"
        '
        'txtSendToRTU1
        '
        Me.txtSendToRTU1.Name = "txtSendToRTU1"
        Me.txtSendToRTU1.PLCAddressWriteValue.PLCAddress = "40686"
        '
        'txtOffset1
        '
        Me.txtOffset1.Name = "txtOffset1"
        Me.txtOffset1.PLCAddressWriteValue.PLCAddress = "40718"
        '
        'lblGain1
        '
        Me.lblGain1.Name = "lblGain1"
        '
        'lblOffset1
        '
        Me.lblOffset1.Name = "lblOffset1"
        '
        'lblDCOffset1
        '
        Me.lblDCOffset1.Name = "lblDCOffset1"
        '
        'txtDCOffset1
        '
        Me.txtDCOffset1.Name = "txtDCOffset1"
        Me.txtDCOffset1.PLCAddressWriteValue.PLCAddress = "40702"
        '
        'lblAI2
        '
        Me.lblAI2.Name = "lblAI2"
        '
        'lblholdMaxValue3
        '
        Me.lblholdMaxValue3.Name = "lblholdMaxValue3"
        '
        'txtVoltageMin2
        '
        Me.txtVoltageMin2.Name = "txtVoltageMin2"
        '
        'lblMinDig2
        '
        Me.lblMinDig2.Name = "lblMinDig2"
        '
        'txtVoltageMax2
        '
        Me.txtVoltageMax2.Name = "txtVoltageMax2"
        '
        'lblMaxDig2
        '
        Me.lblMaxDig2.Name = "lblMaxDig2"
        '
        'txtSendToRTU2
        '
        Me.txtSendToRTU2.Name = "txtSendToRTU2"
        Me.txtSendToRTU2.PLCAddressWriteValue.PLCAddress = "40687"
        '
        'txtOffset2
        '
        Me.txtOffset2.Name = "txtOffset2"
        Me.txtOffset2.PLCAddressWriteValue.PLCAddress = "40719"
        '
        'lblGain2
        '
        Me.lblGain2.Name = "lblGain2"
        '
        'lblOffset2
        '
        Me.lblOffset2.Name = "lblOffset2"
        '
        'lblDCOffset2
        '
        Me.lblDCOffset2.Name = "lblDCOffset2"
        '
        'txtDCOffset2
        '
        Me.txtDCOffset2.Name = "txtDCOffset2"
        Me.txtDCOffset2.PLCAddressWriteValue.PLCAddress = "40703"
        '
        'lblAI3
        '
        Me.lblAI3.Name = "lblAI3"
        '
        'lblholdMaxValue4
        '
        Me.lblholdMaxValue4.Name = "lblholdMaxValue4"
        '
        'txtVoltageMin3
        '
        Me.txtVoltageMin3.Name = "txtVoltageMin3"
        '
        'lblMinDig3
        '
        Me.lblMinDig3.Name = "lblMinDig3"
        '
        'txtVoltageMax3
        '
        Me.txtVoltageMax3.Name = "txtVoltageMax3"
        '
        'lblMaxDig3
        '
        Me.lblMaxDig3.Name = "lblMaxDig3"
        '
        'txtSendToRTU3
        '
        Me.txtSendToRTU3.Name = "txtSendToRTU3"
        Me.txtSendToRTU3.PLCAddressWriteValue.PLCAddress = "40688"
        '
        'txtOffset3
        '
        Me.txtOffset3.Name = "txtOffset3"
        Me.txtOffset3.PLCAddressWriteValue.PLCAddress = "40720"
        '
        'lblGain3
        '
        Me.lblGain3.Name = "lblGain3"
        '
        'lblOffset3
        '
        Me.lblOffset3.Name = "lblOffset3"
        '
        'lblDCOffset3
        '
        Me.lblDCOffset3.Name = "lblDCOffset3"
        '
        'txtDCOffset3
        '
        Me.txtDCOffset3.Name = "txtDCOffset3"
        Me.txtDCOffset3.PLCAddressWriteValue.PLCAddress = "40704"
        '
        'lblAI4
        '
        Me.lblAI4.Name = "lblAI4"
        '
        'lblholdMaxValue5
        '
        Me.lblholdMaxValue5.Name = "lblholdMaxValue5"
        '
        'txtVoltageMin4
        '
        Me.txtVoltageMin4.Name = "txtVoltageMin4"
        '
        'lblMinDig4
        '
        Me.lblMinDig4.Name = "lblMinDig4"
        '
        'txtVoltageMax4
        '
        Me.txtVoltageMax4.Name = "txtVoltageMax4"
        '
        'lblMaxDig4
        '
        Me.lblMaxDig4.Name = "lblMaxDig4"
        '
        'txtSendToRTU4
        '
        Me.txtSendToRTU4.Name = "txtSendToRTU4"
        Me.txtSendToRTU4.PLCAddressWriteValue.PLCAddress = "40689"
        '
        'txtOffset4
        '
        Me.txtOffset4.Name = "txtOffset4"
        Me.txtOffset4.PLCAddressWriteValue.PLCAddress = "40721"
        '
        'lblGain4
        '
        Me.lblGain4.Name = "lblGain4"
        '
        'lblOffset4
        '
        Me.lblOffset4.Name = "lblOffset4"
        '
        'lblDCOffset4
        '
        Me.lblDCOffset4.Name = "lblDCOffset4"
        '
        'txtDCOffset4
        '
        Me.txtDCOffset4.Name = "txtDCOffset4"
        Me.txtDCOffset4.PLCAddressWriteValue.PLCAddress = "40705"
        '
        'lblAI5
        '
        Me.lblAI5.Name = "lblAI5"
        '
        'lblholdMaxValue6
        '
        Me.lblholdMaxValue6.Name = "lblholdMaxValue6"
        '
        'txtVoltageMin5
        '
        Me.txtVoltageMin5.Name = "txtVoltageMin5"
        '
        'lblMinDig5
        '
        Me.lblMinDig5.Name = "lblMinDig5"
        '
        'txtVoltageMax5
        '
        Me.txtVoltageMax5.Name = "txtVoltageMax5"
        '
        'lblMaxDig5
        '
        Me.lblMaxDig5.Name = "lblMaxDig5"
        '
        'txtSendToRTU5
        '
        Me.txtSendToRTU5.Name = "txtSendToRTU5"
        Me.txtSendToRTU5.PLCAddressWriteValue.PLCAddress = "40690"
        '
        'txtOffset5
        '
        Me.txtOffset5.Name = "txtOffset5"
        Me.txtOffset5.PLCAddressWriteValue.PLCAddress = "40722"
        '
        'lblGain5
        '
        Me.lblGain5.Name = "lblGain5"
        '
        'lblOffset5
        '
        Me.lblOffset5.Name = "lblOffset5"
        '
        'lblDCOffset5
        '
        Me.lblDCOffset5.Name = "lblDCOffset5"
        '
        'txtDCOffset5
        '
        Me.txtDCOffset5.Name = "txtDCOffset5"
        Me.txtDCOffset5.PLCAddressWriteValue.PLCAddress = "40706"
        '
        'lblAI6
        '
        Me.lblAI6.Name = "lblAI6"
        '
        'lblholdMaxValue7
        '
        Me.lblholdMaxValue7.Name = "lblholdMaxValue7"
        '
        'txtVoltageMin6
        '
        Me.txtVoltageMin6.Name = "txtVoltageMin6"
        '
        'lblMinDig6
        '
        Me.lblMinDig6.Name = "lblMinDig6"
        '
        'txtVoltageMax6
        '
        Me.txtVoltageMax6.Name = "txtVoltageMax6"
        '
        'lblMaxDig6
        '
        Me.lblMaxDig6.Name = "lblMaxDig6"
        '
        'txtSendToRTU6
        '
        Me.txtSendToRTU6.Name = "txtSendToRTU6"
        Me.txtSendToRTU6.PLCAddressWriteValue.PLCAddress = "40691"
        '
        'txtOffset6
        '
        Me.txtOffset6.Name = "txtOffset6"
        Me.txtOffset6.PLCAddressWriteValue.PLCAddress = "40723"
        '
        'lblGain6
        '
        Me.lblGain6.Name = "lblGain6"
        '
        'lblOffset6
        '
        Me.lblOffset6.Name = "lblOffset6"
        '
        'lblDCOffset6
        '
        Me.lblDCOffset6.Name = "lblDCOffset6"
        '
        'txtDCOffset6
        '
        Me.txtDCOffset6.Name = "txtDCOffset6"
        Me.txtDCOffset6.PLCAddressWriteValue.PLCAddress = "40707"
        '
        'lblAI7
        '
        Me.lblAI7.Name = "lblAI7"
        '
        'lblholdMaxValue8
        '
        Me.lblholdMaxValue8.Name = "lblholdMaxValue8"
        '
        'txtVoltageMin7
        '
        Me.txtVoltageMin7.Name = "txtVoltageMin7"
        '
        'lblMinDig7
        '
        Me.lblMinDig7.Name = "lblMinDig7"
        '
        'txtVoltageMax7
        '
        Me.txtVoltageMax7.Name = "txtVoltageMax7"
        '
        'lblMaxDig7
        '
        Me.lblMaxDig7.Name = "lblMaxDig7"
        '
        'txtSendToRTU7
        '
        Me.txtSendToRTU7.Name = "txtSendToRTU7"
        Me.txtSendToRTU7.PLCAddressWriteValue.PLCAddress = "40692"
        '
        'txtOffset7
        '
        Me.txtOffset7.Name = "txtOffset7"
        Me.txtOffset7.PLCAddressWriteValue.PLCAddress = "40724"
        '
        'lblGain7
        '
        Me.lblGain7.Name = "lblGain7"
        '
        'lblOffset7
        '
        Me.lblOffset7.Name = "lblOffset7"
        '
        'lblDCOffset7
        '
        Me.lblDCOffset7.Name = "lblDCOffset7"
        '
        'txtDCOffset7
        '
        Me.txtDCOffset7.Name = "txtDCOffset7"
        Me.txtDCOffset7.PLCAddressWriteValue.PLCAddress = "40708"
        '
        'lblAI8
        '
        Me.lblAI8.Name = "lblAI8"
        '
        'lblholdMaxValue9
        '
        Me.lblholdMaxValue9.Name = "lblholdMaxValue9"
        '
        'txtVoltageMin8
        '
        Me.txtVoltageMin8.Name = "txtVoltageMin8"
        '
        'lblMinDig8
        '
        Me.lblMinDig8.Name = "lblMinDig8"
        '
        'txtVoltageMax8
        '
        Me.txtVoltageMax8.Name = "txtVoltageMax8"
        '
        'lblMaxDig8
        '
        Me.lblMaxDig8.Name = "lblMaxDig8"
        '
        'txtSendToRTU8
        '
        Me.txtSendToRTU8.Name = "txtSendToRTU8"
        Me.txtSendToRTU8.PLCAddressWriteValue.PLCAddress = "40693"
        '
        'txtOffset8
        '
        Me.txtOffset8.Name = "txtOffset8"
        Me.txtOffset8.PLCAddressWriteValue.PLCAddress = "40725"
        '
        'lblGain8
        '
        Me.lblGain8.Name = "lblGain8"
        '
        'lblOffset8
        '
        Me.lblOffset8.Name = "lblOffset8"
        '
        'lblDCOffset8
        '
        Me.lblDCOffset8.Name = "lblDCOffset8"
        '
        'txtDCOffset8
        '
        Me.txtDCOffset8.Name = "txtDCOffset8"
        Me.txtDCOffset8.PLCAddressWriteValue.PLCAddress = "40709"
        '
        'lblAI9
        '
        Me.lblAI9.Name = "lblAI9"
        '
        'lblholdMaxValue10
        '
        Me.lblholdMaxValue10.Name = "lblholdMaxValue10"
        '
        'txtVoltageMin9
        '
        Me.txtVoltageMin9.Name = "txtVoltageMin9"
        '
        'lblMinDig9
        '
        Me.lblMinDig9.Name = "lblMinDig9"
        '
        'txtVoltageMax9
        '
        Me.txtVoltageMax9.Name = "txtVoltageMax9"
        '
        'lblMaxDig9
        '
        Me.lblMaxDig9.Name = "lblMaxDig9"
        '
        'txtSendToRTU9
        '
        Me.txtSendToRTU9.Name = "txtSendToRTU9"
        Me.txtSendToRTU9.PLCAddressWriteValue.PLCAddress = "40694"
        '
        'txtOffset9
        '
        Me.txtOffset9.Name = "txtOffset9"
        Me.txtOffset9.PLCAddressWriteValue.PLCAddress = "40726"
        '
        'lblGain9
        '
        Me.lblGain9.Name = "lblGain9"
        '
        'lblOffset9
        '
        Me.lblOffset9.Name = "lblOffset9"
        '
        'lblDCOffset9
        '
        Me.lblDCOffset9.Name = "lblDCOffset9"
        '
        'txtDCOffset9
        '
        Me.txtDCOffset9.Name = "txtDCOffset9"
        Me.txtDCOffset9.PLCAddressWriteValue.PLCAddress = "40710"
        '
        'lblAI10
        '
        Me.lblAI10.Name = "lblAI10"
        '
        'lblholdMaxValue11
        '
        Me.lblholdMaxValue11.Name = "lblholdMaxValue11"
        '
        'txtVoltageMin10
        '
        Me.txtVoltageMin10.Name = "txtVoltageMin10"
        '
        'lblMinDig10
        '
        Me.lblMinDig10.Name = "lblMinDig10"
        '
        'txtVoltageMax10
        '
        Me.txtVoltageMax10.Name = "txtVoltageMax10"
        '
        'lblMaxDig10
        '
        Me.lblMaxDig10.Name = "lblMaxDig10"
        '
        'txtSendToRTU10
        '
        Me.txtSendToRTU10.Name = "txtSendToRTU10"
        Me.txtSendToRTU10.PLCAddressWriteValue.PLCAddress = "40695"
        '
        'txtOffset10
        '
        Me.txtOffset10.Name = "txtOffset10"
        Me.txtOffset10.PLCAddressWriteValue.PLCAddress = "40727"
        '
        'lblGain10
        '
        Me.lblGain10.Name = "lblGain10"
        '
        'lblOffset10
        '
        Me.lblOffset10.Name = "lblOffset10"
        '
        'lblDCOffset10
        '
        Me.lblDCOffset10.Name = "lblDCOffset10"
        '
        'txtDCOffset10
        '
        Me.txtDCOffset10.Name = "txtDCOffset10"
        Me.txtDCOffset10.PLCAddressWriteValue.PLCAddress = "40711"
        '
        'lblAI11
        '
        Me.lblAI11.Name = "lblAI11"
        '
        'lblholdMaxValue12
        '
        Me.lblholdMaxValue12.Name = "lblholdMaxValue12"
        '
        'txtVoltageMin11
        '
        Me.txtVoltageMin11.Name = "txtVoltageMin11"
        '
        'lblMinDig11
        '
        Me.lblMinDig11.Name = "lblMinDig11"
        '
        'txtVoltageMax11
        '
        Me.txtVoltageMax11.Name = "txtVoltageMax11"
        '
        'lblMaxDig11
        '
        Me.lblMaxDig11.Name = "lblMaxDig11"
        '
        'txtSendToRTU11
        '
        Me.txtSendToRTU11.Name = "txtSendToRTU11"
        Me.txtSendToRTU11.PLCAddressWriteValue.PLCAddress = "40696"
        '
        'txtOffset11
        '
        Me.txtOffset11.Name = "txtOffset11"
        Me.txtOffset11.PLCAddressWriteValue.PLCAddress = "40728"
        '
        'lblGain11
        '
        Me.lblGain11.Name = "lblGain11"
        '
        'lblOffset11
        '
        Me.lblOffset11.Name = "lblOffset11"
        '
        'lblDCOffset11
        '
        Me.lblDCOffset11.Name = "lblDCOffset11"
        '
        'txtDCOffset11
        '
        Me.txtDCOffset11.Name = "txtDCOffset11"
        Me.txtDCOffset11.PLCAddressWriteValue.PLCAddress = "40712"
        '
        'lblAI12
        '
        Me.lblAI12.Name = "lblAI12"
        '
        'lblholdMaxValue13
        '
        Me.lblholdMaxValue13.Name = "lblholdMaxValue13"
        '
        'txtVoltageMin12
        '
        Me.txtVoltageMin12.Name = "txtVoltageMin12"
        '
        'lblMinDig12
        '
        Me.lblMinDig12.Name = "lblMinDig12"
        '
        'txtVoltageMax12
        '
        Me.txtVoltageMax12.Name = "txtVoltageMax12"
        '
        'lblMaxDig12
        '
        Me.lblMaxDig12.Name = "lblMaxDig12"
        '
        'txtSendToRTU12
        '
        Me.txtSendToRTU12.Name = "txtSendToRTU12"
        Me.txtSendToRTU12.PLCAddressWriteValue.PLCAddress = "40697"
        '
        'txtOffset12
        '
        Me.txtOffset12.Name = "txtOffset12"
        Me.txtOffset12.PLCAddressWriteValue.PLCAddress = "40729"
        '
        'lblGain12
        '
        Me.lblGain12.Name = "lblGain12"
        '
        'lblOffset12
        '
        Me.lblOffset12.Name = "lblOffset12"
        '
        'lblDCOffset12
        '
        Me.lblDCOffset12.Name = "lblDCOffset12"
        '
        'txtDCOffset12
        '
        Me.txtDCOffset12.Name = "txtDCOffset12"
        Me.txtDCOffset12.PLCAddressWriteValue.PLCAddress = "40713"
        '
        'lblAI13
        '
        Me.lblAI13.Name = "lblAI13"
        '
        'lblholdMaxValue14
        '
        Me.lblholdMaxValue14.Name = "lblholdMaxValue14"
        '
        'txtVoltageMin13
        '
        Me.txtVoltageMin13.Name = "txtVoltageMin13"
        '
        'lblMinDig13
        '
        Me.lblMinDig13.Name = "lblMinDig13"
        '
        'txtVoltageMax13
        '
        Me.txtVoltageMax13.Name = "txtVoltageMax13"
        '
        'lblMaxDig13
        '
        Me.lblMaxDig13.Name = "lblMaxDig13"
        '
        'txtSendToRTU13
        '
        Me.txtSendToRTU13.Name = "txtSendToRTU13"
        Me.txtSendToRTU13.PLCAddressWriteValue.PLCAddress = "40698"
        '
        'txtOffset13
        '
        Me.txtOffset13.Name = "txtOffset13"
        Me.txtOffset13.PLCAddressWriteValue.PLCAddress = "40730"
        '
        'lblGain13
        '
        Me.lblGain13.Name = "lblGain13"
        '
        'lblOffset13
        '
        Me.lblOffset13.Name = "lblOffset13"
        '
        'lblDCOffset13
        '
        Me.lblDCOffset13.Name = "lblDCOffset13"
        '
        'txtDCOffset13
        '
        Me.txtDCOffset13.Name = "txtDCOffset13"
        Me.txtDCOffset13.PLCAddressWriteValue.PLCAddress = "40714"
        '
        'lblAI14
        '
        Me.lblAI14.Name = "lblAI14"
        '
        'lblholdMaxValue15
        '
        Me.lblholdMaxValue15.Name = "lblholdMaxValue15"
        '
        'txtVoltageMin14
        '
        Me.txtVoltageMin14.Name = "txtVoltageMin14"
        '
        'lblMinDig14
        '
        Me.lblMinDig14.Name = "lblMinDig14"
        '
        'txtVoltageMax14
        '
        Me.txtVoltageMax14.Name = "txtVoltageMax14"
        '
        'lblMaxDig14
        '
        Me.lblMaxDig14.Name = "lblMaxDig14"
        '
        'txtSendToRTU14
        '
        Me.txtSendToRTU14.Name = "txtSendToRTU14"
        Me.txtSendToRTU14.PLCAddressWriteValue.PLCAddress = "40699"
        '
        'txtOffset14
        '
        Me.txtOffset14.Name = "txtOffset14"
        Me.txtOffset14.PLCAddressWriteValue.PLCAddress = "40731"
        '
        'lblLowCurrentMin
        '
        Me.lblLowCurrentMin.Name = "lblLowCurrentMin"
        '
        'lblGain14
        '
        Me.lblGain14.Name = "lblGain14"
        '
        'lblOffset14
        '
        Me.lblOffset14.Name = "lblOffset14"
        '
        'lblDCOffset14
        '
        Me.lblDCOffset14.Name = "lblDCOffset14"
        '
        'txtDCOffset14
        '
        Me.txtDCOffset14.Name = "txtDCOffset14"
        Me.txtDCOffset14.PLCAddressWriteValue.PLCAddress = "40715"
        '
        'lblAI15
        '
        Me.lblAI15.Name = "lblAI15"
        '
        'lblDCOffset15
        '
        Me.lblDCOffset15.Name = "lblDCOffset15"
        '
        'txtDCOffset15
        '
        Me.txtDCOffset15.Name = "txtDCOffset15"
        Me.txtDCOffset15.PLCAddressWriteValue.PLCAddress = "40716"
        '
        'frmCalibration
        '
        Me.ClientSize = New System.Drawing.Size(1359, 701)
        Me.Controls.Add(Me.MainPanl)
        Me.Name = "frmCalibration"
        CType(Me.ModbusRTU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModbusTCP_IP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanl.ResumeLayout(False)
        Me.MainPanl.PerformLayout()
        Me.panlCheckBox.ResumeLayout(False)
        Me.panlCheckBox.PerformLayout()
        Me.panlLBSSettings.ResumeLayout(False)
        Me.panlLBSSettings.PerformLayout()
        Me.panlRatio.ResumeLayout(False)
        Me.panlRatio.PerformLayout()
        Me.panlSource.ResumeLayout(False)
        Me.panlSource.PerformLayout()
        Me.panlGain_Offset.ResumeLayout(False)
        Me.panlGain_Offset.PerformLayout()
        Me.PanllblDCOffset.ResumeLayout(False)
        Me.PanllblDCOffset.PerformLayout()
        CType(Me.imgConnect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
