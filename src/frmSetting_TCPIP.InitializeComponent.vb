Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'Controls that the code neither uses nor handles stay declared and are not created here.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me.ModbusTCP_IP = New AdvancedHMIDrivers.ModbusTCPCom(Me._components)
        Me.ConnectionTimer = New System.Windows.Forms.Timer(Me._components)
        ' The double-bit combos offer the DI channel numbers 0 to 623, as the DI table numbers them.
        Dim diChannels(623) As Object
        For i As Integer = 0 To 623
            diChannels(i) = CStr(i)
        Next
        Me.Panel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.lblScan = New AdvancedHMIControls.BasicLabel
        Me.Panel2 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnDigitalInput = New System.Windows.Forms.Button
        Me.btnDigitalOutput = New System.Windows.Forms.Button
        Me.btnAnalogInput = New System.Windows.Forms.Button
        Me.btnSaveSitting = New System.Windows.Forms.Button
        Me.btnDefault = New System.Windows.Forms.Button
        Me.btnHelpPDF = New System.Windows.Forms.Button
        Me.btnHome = New System.Windows.Forms.Button
        Me.imgConnect = New System.Windows.Forms.PictureBox
        Me.panlHelp = New System.Windows.Forms.FlowLayoutPanel
        Me.txtHelp = New System.Windows.Forms.TextBox
        Me.panlDes_Bin = New System.Windows.Forms.FlowLayoutPanel
        Me.PanelDis = New System.Windows.Forms.FlowLayoutPanel
        Me.PanelInv = New System.Windows.Forms.FlowLayoutPanel
        Me.PanelEn = New System.Windows.Forms.FlowLayoutPanel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.panlSystemConfiguration = New System.Windows.Forms.FlowLayoutPanel
        Me.txtDefault = New AdvancedHMIControls.KeyboardInput
        Me.lblDefaultConfiguration = New AdvancedHMIControls.BasicLabel
        Me.lbConfigurationReserved3 = New AdvancedHMIControls.BasicLabel
        Me.txtConfigurationReserved3 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel1 = New AdvancedHMIControls.BasicLabel
        Me.lblMaxAnalogOutOutChannal = New System.Windows.Forms.Label
        Me.txtMaxAnalogOutOutsChannals = New AdvancedHMIControls.KeyboardInput
        Me.txtConfigurationReserved5 = New AdvancedHMIControls.KeyboardInput
        Me.lbConfigurationReserved5 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel4 = New AdvancedHMIControls.BasicLabel
        Me.txtSystemFrequency = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel3 = New AdvancedHMIControls.BasicLabel
        Me.txtMaxAnalogOutOutsSettings = New AdvancedHMIControls.KeyboardInput
        Me.lbConfigurationReserved4 = New AdvancedHMIControls.BasicLabel
        Me.txtConfigurationReserved4 = New AdvancedHMIControls.KeyboardInput
        Me.btnLoad = New System.Windows.Forms.Button
        Me.txtSettingsGroup = New AdvancedHMIControls.KeyboardInput
        Me.lbSettingsGroup = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel5 = New AdvancedHMIControls.BasicLabel
        Me.txtMaximumAnalogInput = New AdvancedHMIControls.KeyboardInput
        Me.lbConfigurationReserved2 = New AdvancedHMIControls.BasicLabel
        Me.txtLCDType = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel6 = New AdvancedHMIControls.BasicLabel
        Me.txtMaximumDigitalOutputs = New AdvancedHMIControls.KeyboardInput
        Me.lbPasswordLevel1 = New AdvancedHMIControls.BasicLabel
        Me.txtPasswordLevel1 = New AdvancedHMIControls.KeyboardInput
        Me.lbFrimwareVersion = New AdvancedHMIControls.BasicLabel
        Me.txtFrimwareVersion = New AdvancedHMIControls.KeyboardInput
        Me.lbMaximumDigitalInputs = New AdvancedHMIControls.BasicLabel
        Me.txtMaximumDigitalInputs = New AdvancedHMIControls.KeyboardInput
        Me.lbCompactIEDModell = New AdvancedHMIControls.BasicLabel
        Me.txtCompactIEDModem = New AdvancedHMIControls.KeyboardInput
        Me.lbPasswordLevel2 = New AdvancedHMIControls.BasicLabel
        Me.txtPasswordLevel2 = New AdvancedHMIControls.KeyboardInput
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.panlcommunicationConfiguration = New System.Windows.Forms.FlowLayoutPanel
        Me.txtCommunicationReserved9 = New AdvancedHMIControls.KeyboardInput
        Me.lblCommunicationReserved9 = New AdvancedHMIControls.BasicLabel
        Me.txtCommunicationReserved10 = New AdvancedHMIControls.KeyboardInput
        Me.lblCommunicationReserved10 = New AdvancedHMIControls.BasicLabel
        Me.txtCommunicationReserved7 = New AdvancedHMIControls.KeyboardInput
        Me.lblCommunicationReserved7 = New AdvancedHMIControls.BasicLabel
        Me.txtCommunicationReserved8 = New AdvancedHMIControls.KeyboardInput
        Me.lblCommunicationReserved8 = New AdvancedHMIControls.BasicLabel
        Me.txtCommunicationReserved5 = New AdvancedHMIControls.KeyboardInput
        Me.lblCommunicationReserved5 = New AdvancedHMIControls.BasicLabel
        Me.txtCommunicationReserved6 = New AdvancedHMIControls.KeyboardInput
        Me.lblCommunicationReserved6 = New AdvancedHMIControls.BasicLabel
        Me.txtCommunicationReserved3 = New AdvancedHMIControls.KeyboardInput
        Me.lblCommunicationReserved3 = New AdvancedHMIControls.BasicLabel
        Me.txtCommunicationReserved4 = New AdvancedHMIControls.KeyboardInput
        Me.lblCommunicationReserved4 = New AdvancedHMIControls.BasicLabel
        Me.txtCommunicationReserved1 = New AdvancedHMIControls.KeyboardInput
        Me.lblCommunicationReserved1 = New AdvancedHMIControls.BasicLabel
        Me.txtCommunicationReserved2 = New AdvancedHMIControls.KeyboardInput
        Me.lblCommunicationReserved2 = New AdvancedHMIControls.BasicLabel
        Me.txtCAN_BR = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel41 = New AdvancedHMIControls.BasicLabel
        Me.txtCANADDRESS = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel42 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel35 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel36 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel37 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel38 = New AdvancedHMIControls.BasicLabel
        Me.txtLanGW0 = New AdvancedHMIControls.KeyboardInput
        Me.txtLanGW1 = New AdvancedHMIControls.KeyboardInput
        Me.txtLanGW2 = New AdvancedHMIControls.KeyboardInput
        Me.txtLanGW3 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel39 = New AdvancedHMIControls.BasicLabel
        Me.txtLANKeepAliveTime = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel43 = New AdvancedHMIControls.BasicLabel
        Me.txtLANTCPListenPortNumber = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel27 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel32 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel33 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel34 = New AdvancedHMIControls.BasicLabel
        Me.txtLanSN0 = New AdvancedHMIControls.KeyboardInput
        Me.txtLanSN1 = New AdvancedHMIControls.KeyboardInput
        Me.txtLanSN2 = New AdvancedHMIControls.KeyboardInput
        Me.txtLanSN3 = New AdvancedHMIControls.KeyboardInput
        Me.lblLanIP3 = New AdvancedHMIControls.BasicLabel
        Me.lblLanIP2 = New AdvancedHMIControls.BasicLabel
        Me.txtLanIP3 = New AdvancedHMIControls.KeyboardInput
        Me.lblLanIP1 = New AdvancedHMIControls.BasicLabel
        Me.txtLanIP2 = New AdvancedHMIControls.KeyboardInput
        Me.lblLanIP0 = New AdvancedHMIControls.BasicLabel
        Me.txtLanIP1 = New AdvancedHMIControls.KeyboardInput
        Me.txtLanIP0 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel26 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel25 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel24 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel23 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel22 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel21 = New AdvancedHMIControls.BasicLabel
        Me.txtLanMac5 = New AdvancedHMIControls.KeyboardInput
        Me.txtLanMac4 = New AdvancedHMIControls.KeyboardInput
        Me.txtLanMac0 = New AdvancedHMIControls.KeyboardInput
        Me.txtLanMac1 = New AdvancedHMIControls.KeyboardInput
        Me.txtLanMac2 = New AdvancedHMIControls.KeyboardInput
        Me.txtLanMac3 = New AdvancedHMIControls.KeyboardInput
        Me.cmbProtocol1 = New System.Windows.Forms.ComboBox
        Me.BasicLabel14 = New AdvancedHMIControls.BasicLabel
        Me.cmbStopBits1 = New System.Windows.Forms.ComboBox
        Me.BasicLabel7 = New AdvancedHMIControls.BasicLabel
        Me.cmbParity1 = New System.Windows.Forms.ComboBox
        Me.BasicLabel16 = New AdvancedHMIControls.BasicLabel
        Me.cmbBaudRate1 = New System.Windows.Forms.ComboBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.BasicLabel17 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel20 = New AdvancedHMIControls.BasicLabel
        Me.cmbBaudRate3 = New System.Windows.Forms.ComboBox
        Me.BasicLabel12 = New AdvancedHMIControls.BasicLabel
        Me.cmbParity3 = New System.Windows.Forms.ComboBox
        Me.BasicLabel13 = New AdvancedHMIControls.BasicLabel
        Me.cmbStopBits3 = New System.Windows.Forms.ComboBox
        Me.BasicLabel18 = New AdvancedHMIControls.BasicLabel
        Me.cmbProtocol3 = New System.Windows.Forms.ComboBox
        Me.BasicLabel19 = New AdvancedHMIControls.BasicLabel
        Me.cmbBaudRate2 = New System.Windows.Forms.ComboBox
        Me.BasicLabel8 = New AdvancedHMIControls.BasicLabel
        Me.cmbParity2 = New System.Windows.Forms.ComboBox
        Me.BasicLabel9 = New AdvancedHMIControls.BasicLabel
        Me.cmbStopBits2 = New System.Windows.Forms.ComboBox
        Me.BasicLabel10 = New AdvancedHMIControls.BasicLabel
        Me.cmbProtocol2 = New System.Windows.Forms.ComboBox
        Me.BasicLabel11 = New AdvancedHMIControls.BasicLabel
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.panlNP3_IEC = New System.Windows.Forms.FlowLayoutPanel
        Me.lblDNPMasterAddress = New AdvancedHMIControls.BasicLabel
        Me.txtDNPMasterAddress = New AdvancedHMIControls.KeyboardInput
        Me.lblDNPReserved10 = New AdvancedHMIControls.BasicLabel
        Me.txtDNPReserved10 = New AdvancedHMIControls.KeyboardInput
        Me.lblDNPLinkStatusPeriod = New AdvancedHMIControls.BasicLabel
        Me.txtDNPLinkStatusPeriod = New AdvancedHMIControls.KeyboardInput
        Me.lblDNPReserved9 = New AdvancedHMIControls.BasicLabel
        Me.txtDNPReserved9 = New AdvancedHMIControls.KeyboardInput
        Me.lblDNPALTimeout = New AdvancedHMIControls.BasicLabel
        Me.txtDNPALTimeout = New AdvancedHMIControls.KeyboardInput
        Me.lblDNPReserved8 = New AdvancedHMIControls.BasicLabel
        Me.txtDNPReserved8 = New AdvancedHMIControls.KeyboardInput
        Me.lblDNPFragmentSize = New AdvancedHMIControls.BasicLabel
        Me.txtDNPFragmentSize = New AdvancedHMIControls.KeyboardInput
        Me.lblDNPReserved7 = New AdvancedHMIControls.BasicLabel
        Me.Label65 = New System.Windows.Forms.Label
        Me.txtDNPReserved7 = New AdvancedHMIControls.KeyboardInput
        Me.lblDNPUnsolicitedRetry = New AdvancedHMIControls.BasicLabel
        Me.txtDNPUnsolicitedRetry = New AdvancedHMIControls.KeyboardInput
        Me.lblDNPReserved6 = New AdvancedHMIControls.BasicLabel
        Me.txtDNPReserved6 = New AdvancedHMIControls.KeyboardInput
        Me.lblDNPDLLConfirm = New AdvancedHMIControls.BasicLabel
        Me.txtDNPDLLConfirm = New AdvancedHMIControls.KeyboardInput
        Me.lblDNPReserved5 = New AdvancedHMIControls.BasicLabel
        Me.txtDNPReserved5 = New AdvancedHMIControls.KeyboardInput
        Me.lblDNPDLLTimeout = New AdvancedHMIControls.BasicLabel
        Me.txtDNPDllTimeout = New AdvancedHMIControls.KeyboardInput
        Me.lblDNPReserved4 = New AdvancedHMIControls.BasicLabel
        Me.txtDNPReserved4 = New AdvancedHMIControls.KeyboardInput
        Me.lblDNPDLLRetry = New AdvancedHMIControls.BasicLabel
        Me.txtDNPDLLRetry = New AdvancedHMIControls.KeyboardInput
        Me.lblDNPReserved3 = New AdvancedHMIControls.BasicLabel
        Me.txtDNPReserved3 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel47 = New AdvancedHMIControls.BasicLabel
        Me.txtDNPInitialUnsolicitedMessage = New AdvancedHMIControls.KeyboardInput
        Me.lblDNPReserved2 = New AdvancedHMIControls.BasicLabel
        Me.txtDNPReserved2 = New AdvancedHMIControls.KeyboardInput
        Me.lblDNPSlaveAddress = New AdvancedHMIControls.BasicLabel
        Me.txtDNPSlaveAddress = New AdvancedHMIControls.KeyboardInput
        Me.lblDNPAnalogInputDefaultVariation = New AdvancedHMIControls.BasicLabel
        Me.txtDNPAnalogInputDefaultVariation = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel46 = New AdvancedHMIControls.BasicLabel
        Me.txtDNPUnsolicitedMAXEvents = New AdvancedHMIControls.KeyboardInput
        Me.lblDNPUsePort = New AdvancedHMIControls.BasicLabel
        Me.txtDNPUsePort = New AdvancedHMIControls.KeyboardInput
        Me.lblDNPUnsolicitedEventsDelay = New AdvancedHMIControls.BasicLabel
        Me.txtDNPUnsolicitedEventsDelay = New AdvancedHMIControls.KeyboardInput
        Me.lblDNPSelectTimeout = New AdvancedHMIControls.BasicLabel
        Me.txtDNPSelectTimeout = New AdvancedHMIControls.KeyboardInput
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.PanlOfButtons = New System.Windows.Forms.FlowLayoutPanel
        Me.panlDI_AI = New System.Windows.Forms.FlowLayoutPanel
        Me.Button412 = New System.Windows.Forms.Button
        Me.Button408 = New System.Windows.Forms.Button
        Me.Button411 = New System.Windows.Forms.Button
        Me.Button401 = New System.Windows.Forms.Button
        Me.Button414 = New System.Windows.Forms.Button
        Me.Button413 = New System.Windows.Forms.Button
        Me.Button410 = New System.Windows.Forms.Button
        Me.Button402 = New System.Windows.Forms.Button
        Me.Button400 = New System.Windows.Forms.Button
        Me.Button409 = New System.Windows.Forms.Button
        Me.Button407 = New System.Windows.Forms.Button
        Me.Button404 = New System.Windows.Forms.Button
        Me.Button406 = New System.Windows.Forms.Button
        Me.Button405 = New System.Windows.Forms.Button
        Me.Button403 = New System.Windows.Forms.Button
        Me.PanlDI = New System.Windows.Forms.FlowLayoutPanel
        Me.Panel911 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv112 = New System.Windows.Forms.Button
        Me.Label711 = New System.Windows.Forms.Label
        Me.label511 = New System.Windows.Forms.Label
        Me.RadioButton223 = New System.Windows.Forms.RadioButton
        Me.RadioButton224 = New System.Windows.Forms.RadioButton
        Me.Panel910 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv111 = New System.Windows.Forms.Button
        Me.Label710 = New System.Windows.Forms.Label
        Me.label510 = New System.Windows.Forms.Label
        Me.RadioButton221 = New System.Windows.Forms.RadioButton
        Me.RadioButton222 = New System.Windows.Forms.RadioButton
        Me.Panel909 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv110 = New System.Windows.Forms.Button
        Me.Label709 = New System.Windows.Forms.Label
        Me.label509 = New System.Windows.Forms.Label
        Me.RadioButton219 = New System.Windows.Forms.RadioButton
        Me.RadioButton220 = New System.Windows.Forms.RadioButton
        Me.Panel908 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv109 = New System.Windows.Forms.Button
        Me.Label708 = New System.Windows.Forms.Label
        Me.label508 = New System.Windows.Forms.Label
        Me.RadioButton217 = New System.Windows.Forms.RadioButton
        Me.RadioButton218 = New System.Windows.Forms.RadioButton
        Me.Panel907 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv108 = New System.Windows.Forms.Button
        Me.Label707 = New System.Windows.Forms.Label
        Me.label507 = New System.Windows.Forms.Label
        Me.RadioButton215 = New System.Windows.Forms.RadioButton
        Me.RadioButton216 = New System.Windows.Forms.RadioButton
        Me.Panel906 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv107 = New System.Windows.Forms.Button
        Me.Label706 = New System.Windows.Forms.Label
        Me.label506 = New System.Windows.Forms.Label
        Me.RadioButton213 = New System.Windows.Forms.RadioButton
        Me.RadioButton214 = New System.Windows.Forms.RadioButton
        Me.Panel905 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv106 = New System.Windows.Forms.Button
        Me.Label705 = New System.Windows.Forms.Label
        Me.label505 = New System.Windows.Forms.Label
        Me.RadioButton211 = New System.Windows.Forms.RadioButton
        Me.RadioButton212 = New System.Windows.Forms.RadioButton
        Me.Panel904 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv105 = New System.Windows.Forms.Button
        Me.Label704 = New System.Windows.Forms.Label
        Me.label504 = New System.Windows.Forms.Label
        Me.RadioButton209 = New System.Windows.Forms.RadioButton
        Me.RadioButton210 = New System.Windows.Forms.RadioButton
        Me.Panel903 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv104 = New System.Windows.Forms.Button
        Me.Label703 = New System.Windows.Forms.Label
        Me.label503 = New System.Windows.Forms.Label
        Me.RadioButton207 = New System.Windows.Forms.RadioButton
        Me.RadioButton208 = New System.Windows.Forms.RadioButton
        Me.Panel902 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv103 = New System.Windows.Forms.Button
        Me.Label702 = New System.Windows.Forms.Label
        Me.label502 = New System.Windows.Forms.Label
        Me.RadioButton205 = New System.Windows.Forms.RadioButton
        Me.RadioButton206 = New System.Windows.Forms.RadioButton
        Me.Panel901 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv102 = New System.Windows.Forms.Button
        Me.Label701 = New System.Windows.Forms.Label
        Me.label501 = New System.Windows.Forms.Label
        Me.RadioButton203 = New System.Windows.Forms.RadioButton
        Me.RadioButton204 = New System.Windows.Forms.RadioButton
        Me.Panel900 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv101 = New System.Windows.Forms.Button
        Me.Label700 = New System.Windows.Forms.Label
        Me.label500 = New System.Windows.Forms.Label
        Me.RadioButton201 = New System.Windows.Forms.RadioButton
        Me.RadioButton202 = New System.Windows.Forms.RadioButton
        Me.Panel899 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv100 = New System.Windows.Forms.Button
        Me.Label699 = New System.Windows.Forms.Label
        Me.label499 = New System.Windows.Forms.Label
        Me.RadioButton199 = New System.Windows.Forms.RadioButton
        Me.RadioButton200 = New System.Windows.Forms.RadioButton
        Me.Panel898 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv99 = New System.Windows.Forms.Button
        Me.Label698 = New System.Windows.Forms.Label
        Me.label498 = New System.Windows.Forms.Label
        Me.RadioButton197 = New System.Windows.Forms.RadioButton
        Me.RadioButton198 = New System.Windows.Forms.RadioButton
        Me.Panel897 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv98 = New System.Windows.Forms.Button
        Me.Label697 = New System.Windows.Forms.Label
        Me.label497 = New System.Windows.Forms.Label
        Me.RadioButton195 = New System.Windows.Forms.RadioButton
        Me.RadioButton196 = New System.Windows.Forms.RadioButton
        Me.Panel896 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv97 = New System.Windows.Forms.Button
        Me.Label696 = New System.Windows.Forms.Label
        Me.label496 = New System.Windows.Forms.Label
        Me.RadioButton193 = New System.Windows.Forms.RadioButton
        Me.RadioButton194 = New System.Windows.Forms.RadioButton
        Me.Panel895 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv96 = New System.Windows.Forms.Button
        Me.Label695 = New System.Windows.Forms.Label
        Me.label495 = New System.Windows.Forms.Label
        Me.RadioButton191 = New System.Windows.Forms.RadioButton
        Me.RadioButton192 = New System.Windows.Forms.RadioButton
        Me.Panel894 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv95 = New System.Windows.Forms.Button
        Me.Label694 = New System.Windows.Forms.Label
        Me.label494 = New System.Windows.Forms.Label
        Me.RadioButton189 = New System.Windows.Forms.RadioButton
        Me.RadioButton190 = New System.Windows.Forms.RadioButton
        Me.Panel893 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv94 = New System.Windows.Forms.Button
        Me.Label693 = New System.Windows.Forms.Label
        Me.label493 = New System.Windows.Forms.Label
        Me.RadioButton187 = New System.Windows.Forms.RadioButton
        Me.RadioButton188 = New System.Windows.Forms.RadioButton
        Me.Panel892 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv93 = New System.Windows.Forms.Button
        Me.Label692 = New System.Windows.Forms.Label
        Me.label492 = New System.Windows.Forms.Label
        Me.RadioButton185 = New System.Windows.Forms.RadioButton
        Me.RadioButton186 = New System.Windows.Forms.RadioButton
        Me.Panel891 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv92 = New System.Windows.Forms.Button
        Me.Label691 = New System.Windows.Forms.Label
        Me.label491 = New System.Windows.Forms.Label
        Me.RadioButton183 = New System.Windows.Forms.RadioButton
        Me.RadioButton184 = New System.Windows.Forms.RadioButton
        Me.Panel890 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv91 = New System.Windows.Forms.Button
        Me.Label690 = New System.Windows.Forms.Label
        Me.label490 = New System.Windows.Forms.Label
        Me.RadioButton181 = New System.Windows.Forms.RadioButton
        Me.RadioButton182 = New System.Windows.Forms.RadioButton
        Me.Panel889 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv90 = New System.Windows.Forms.Button
        Me.Label689 = New System.Windows.Forms.Label
        Me.label489 = New System.Windows.Forms.Label
        Me.RadioButton179 = New System.Windows.Forms.RadioButton
        Me.RadioButton180 = New System.Windows.Forms.RadioButton
        Me.Panel888 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv89 = New System.Windows.Forms.Button
        Me.Label688 = New System.Windows.Forms.Label
        Me.label488 = New System.Windows.Forms.Label
        Me.RadioButton177 = New System.Windows.Forms.RadioButton
        Me.RadioButton178 = New System.Windows.Forms.RadioButton
        Me.Panel887 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv88 = New System.Windows.Forms.Button
        Me.Label687 = New System.Windows.Forms.Label
        Me.label487 = New System.Windows.Forms.Label
        Me.RadioButton175 = New System.Windows.Forms.RadioButton
        Me.RadioButton176 = New System.Windows.Forms.RadioButton
        Me.Panel886 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv87 = New System.Windows.Forms.Button
        Me.Label686 = New System.Windows.Forms.Label
        Me.label486 = New System.Windows.Forms.Label
        Me.RadioButton173 = New System.Windows.Forms.RadioButton
        Me.RadioButton174 = New System.Windows.Forms.RadioButton
        Me.Panel885 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv86 = New System.Windows.Forms.Button
        Me.Label685 = New System.Windows.Forms.Label
        Me.label485 = New System.Windows.Forms.Label
        Me.RadioButton171 = New System.Windows.Forms.RadioButton
        Me.RadioButton172 = New System.Windows.Forms.RadioButton
        Me.Panel884 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv85 = New System.Windows.Forms.Button
        Me.Label684 = New System.Windows.Forms.Label
        Me.label484 = New System.Windows.Forms.Label
        Me.RadioButton169 = New System.Windows.Forms.RadioButton
        Me.RadioButton170 = New System.Windows.Forms.RadioButton
        Me.Panel883 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv84 = New System.Windows.Forms.Button
        Me.Label683 = New System.Windows.Forms.Label
        Me.label483 = New System.Windows.Forms.Label
        Me.RadioButton167 = New System.Windows.Forms.RadioButton
        Me.RadioButton168 = New System.Windows.Forms.RadioButton
        Me.Panel882 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv83 = New System.Windows.Forms.Button
        Me.Label682 = New System.Windows.Forms.Label
        Me.label482 = New System.Windows.Forms.Label
        Me.RadioButton165 = New System.Windows.Forms.RadioButton
        Me.RadioButton166 = New System.Windows.Forms.RadioButton
        Me.Panel881 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv82 = New System.Windows.Forms.Button
        Me.Label681 = New System.Windows.Forms.Label
        Me.label481 = New System.Windows.Forms.Label
        Me.RadioButton163 = New System.Windows.Forms.RadioButton
        Me.RadioButton164 = New System.Windows.Forms.RadioButton
        Me.Panel880 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv81 = New System.Windows.Forms.Button
        Me.Label680 = New System.Windows.Forms.Label
        Me.label480 = New System.Windows.Forms.Label
        Me.RadioButton161 = New System.Windows.Forms.RadioButton
        Me.RadioButton162 = New System.Windows.Forms.RadioButton
        Me.Panel879 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv80 = New System.Windows.Forms.Button
        Me.Label679 = New System.Windows.Forms.Label
        Me.label479 = New System.Windows.Forms.Label
        Me.RadioButton159 = New System.Windows.Forms.RadioButton
        Me.RadioButton160 = New System.Windows.Forms.RadioButton
        Me.Panel878 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv79 = New System.Windows.Forms.Button
        Me.Label678 = New System.Windows.Forms.Label
        Me.label478 = New System.Windows.Forms.Label
        Me.RadioButton157 = New System.Windows.Forms.RadioButton
        Me.RadioButton158 = New System.Windows.Forms.RadioButton
        Me.Panel877 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv78 = New System.Windows.Forms.Button
        Me.Label677 = New System.Windows.Forms.Label
        Me.label477 = New System.Windows.Forms.Label
        Me.RadioButton155 = New System.Windows.Forms.RadioButton
        Me.RadioButton156 = New System.Windows.Forms.RadioButton
        Me.Panel876 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv77 = New System.Windows.Forms.Button
        Me.Label676 = New System.Windows.Forms.Label
        Me.label476 = New System.Windows.Forms.Label
        Me.RadioButton153 = New System.Windows.Forms.RadioButton
        Me.RadioButton154 = New System.Windows.Forms.RadioButton
        Me.Panel875 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv76 = New System.Windows.Forms.Button
        Me.Label675 = New System.Windows.Forms.Label
        Me.label475 = New System.Windows.Forms.Label
        Me.RadioButton151 = New System.Windows.Forms.RadioButton
        Me.RadioButton152 = New System.Windows.Forms.RadioButton
        Me.Panel874 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv75 = New System.Windows.Forms.Button
        Me.Label674 = New System.Windows.Forms.Label
        Me.label474 = New System.Windows.Forms.Label
        Me.RadioButton149 = New System.Windows.Forms.RadioButton
        Me.RadioButton150 = New System.Windows.Forms.RadioButton
        Me.Panel873 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv74 = New System.Windows.Forms.Button
        Me.Label673 = New System.Windows.Forms.Label
        Me.label473 = New System.Windows.Forms.Label
        Me.RadioButton147 = New System.Windows.Forms.RadioButton
        Me.RadioButton148 = New System.Windows.Forms.RadioButton
        Me.Panel872 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv73 = New System.Windows.Forms.Button
        Me.Label672 = New System.Windows.Forms.Label
        Me.label472 = New System.Windows.Forms.Label
        Me.RadioButton145 = New System.Windows.Forms.RadioButton
        Me.RadioButton146 = New System.Windows.Forms.RadioButton
        Me.Panel871 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv72 = New System.Windows.Forms.Button
        Me.Label671 = New System.Windows.Forms.Label
        Me.label471 = New System.Windows.Forms.Label
        Me.RadioButton143 = New System.Windows.Forms.RadioButton
        Me.RadioButton144 = New System.Windows.Forms.RadioButton
        Me.Panel870 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv71 = New System.Windows.Forms.Button
        Me.Label670 = New System.Windows.Forms.Label
        Me.label470 = New System.Windows.Forms.Label
        Me.RadioButton141 = New System.Windows.Forms.RadioButton
        Me.RadioButton142 = New System.Windows.Forms.RadioButton
        Me.Panel869 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv70 = New System.Windows.Forms.Button
        Me.Label669 = New System.Windows.Forms.Label
        Me.label469 = New System.Windows.Forms.Label
        Me.RadioButton139 = New System.Windows.Forms.RadioButton
        Me.RadioButton140 = New System.Windows.Forms.RadioButton
        Me.Panel868 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv69 = New System.Windows.Forms.Button
        Me.Label668 = New System.Windows.Forms.Label
        Me.label468 = New System.Windows.Forms.Label
        Me.RadioButton137 = New System.Windows.Forms.RadioButton
        Me.RadioButton138 = New System.Windows.Forms.RadioButton
        Me.Panel867 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv68 = New System.Windows.Forms.Button
        Me.Label667 = New System.Windows.Forms.Label
        Me.label467 = New System.Windows.Forms.Label
        Me.RadioButton135 = New System.Windows.Forms.RadioButton
        Me.RadioButton136 = New System.Windows.Forms.RadioButton
        Me.Panel866 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv67 = New System.Windows.Forms.Button
        Me.Label666 = New System.Windows.Forms.Label
        Me.label466 = New System.Windows.Forms.Label
        Me.RadioButton133 = New System.Windows.Forms.RadioButton
        Me.RadioButton134 = New System.Windows.Forms.RadioButton
        Me.Panel865 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv66 = New System.Windows.Forms.Button
        Me.Label665 = New System.Windows.Forms.Label
        Me.label465 = New System.Windows.Forms.Label
        Me.RadioButton131 = New System.Windows.Forms.RadioButton
        Me.RadioButton132 = New System.Windows.Forms.RadioButton
        Me.Panel864 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv65 = New System.Windows.Forms.Button
        Me.Label664 = New System.Windows.Forms.Label
        Me.label464 = New System.Windows.Forms.Label
        Me.RadioButton129 = New System.Windows.Forms.RadioButton
        Me.RadioButton130 = New System.Windows.Forms.RadioButton
        Me.Panel863 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv64 = New System.Windows.Forms.Button
        Me.Label663 = New System.Windows.Forms.Label
        Me.label463 = New System.Windows.Forms.Label
        Me.RadioButton127 = New System.Windows.Forms.RadioButton
        Me.RadioButton128 = New System.Windows.Forms.RadioButton
        Me.Panel862 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv63 = New System.Windows.Forms.Button
        Me.Label662 = New System.Windows.Forms.Label
        Me.label462 = New System.Windows.Forms.Label
        Me.RadioButton125 = New System.Windows.Forms.RadioButton
        Me.RadioButton126 = New System.Windows.Forms.RadioButton
        Me.Panel861 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv62 = New System.Windows.Forms.Button
        Me.Label661 = New System.Windows.Forms.Label
        Me.label461 = New System.Windows.Forms.Label
        Me.RadioButton123 = New System.Windows.Forms.RadioButton
        Me.RadioButton124 = New System.Windows.Forms.RadioButton
        Me.Panel860 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv61 = New System.Windows.Forms.Button
        Me.Label660 = New System.Windows.Forms.Label
        Me.label460 = New System.Windows.Forms.Label
        Me.RadioButton121 = New System.Windows.Forms.RadioButton
        Me.RadioButton122 = New System.Windows.Forms.RadioButton
        Me.Panel859 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv60 = New System.Windows.Forms.Button
        Me.Label659 = New System.Windows.Forms.Label
        Me.label459 = New System.Windows.Forms.Label
        Me.RadioButton119 = New System.Windows.Forms.RadioButton
        Me.RadioButton120 = New System.Windows.Forms.RadioButton
        Me.Panel858 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv59 = New System.Windows.Forms.Button
        Me.Label658 = New System.Windows.Forms.Label
        Me.label458 = New System.Windows.Forms.Label
        Me.RadioButton117 = New System.Windows.Forms.RadioButton
        Me.RadioButton118 = New System.Windows.Forms.RadioButton
        Me.Panel857 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv58 = New System.Windows.Forms.Button
        Me.Label657 = New System.Windows.Forms.Label
        Me.label457 = New System.Windows.Forms.Label
        Me.RadioButton115 = New System.Windows.Forms.RadioButton
        Me.RadioButton116 = New System.Windows.Forms.RadioButton
        Me.Panel856 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv57 = New System.Windows.Forms.Button
        Me.Label656 = New System.Windows.Forms.Label
        Me.label456 = New System.Windows.Forms.Label
        Me.RadioButton113 = New System.Windows.Forms.RadioButton
        Me.RadioButton114 = New System.Windows.Forms.RadioButton
        Me.Panel855 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv56 = New System.Windows.Forms.Button
        Me.Label655 = New System.Windows.Forms.Label
        Me.label455 = New System.Windows.Forms.Label
        Me.RadioButton111 = New System.Windows.Forms.RadioButton
        Me.RadioButton112 = New System.Windows.Forms.RadioButton
        Me.Panel854 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv55 = New System.Windows.Forms.Button
        Me.Label654 = New System.Windows.Forms.Label
        Me.label454 = New System.Windows.Forms.Label
        Me.RadioButton109 = New System.Windows.Forms.RadioButton
        Me.RadioButton110 = New System.Windows.Forms.RadioButton
        Me.Panel853 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv54 = New System.Windows.Forms.Button
        Me.Label653 = New System.Windows.Forms.Label
        Me.label453 = New System.Windows.Forms.Label
        Me.RadioButton107 = New System.Windows.Forms.RadioButton
        Me.RadioButton108 = New System.Windows.Forms.RadioButton
        Me.Panel852 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv53 = New System.Windows.Forms.Button
        Me.Label652 = New System.Windows.Forms.Label
        Me.label452 = New System.Windows.Forms.Label
        Me.RadioButton105 = New System.Windows.Forms.RadioButton
        Me.RadioButton106 = New System.Windows.Forms.RadioButton
        Me.Panel851 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv52 = New System.Windows.Forms.Button
        Me.Label651 = New System.Windows.Forms.Label
        Me.label451 = New System.Windows.Forms.Label
        Me.RadioButton103 = New System.Windows.Forms.RadioButton
        Me.RadioButton104 = New System.Windows.Forms.RadioButton
        Me.Panel850 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv51 = New System.Windows.Forms.Button
        Me.Label650 = New System.Windows.Forms.Label
        Me.label450 = New System.Windows.Forms.Label
        Me.RadioButton101 = New System.Windows.Forms.RadioButton
        Me.RadioButton102 = New System.Windows.Forms.RadioButton
        Me.Panel849 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv50 = New System.Windows.Forms.Button
        Me.Label649 = New System.Windows.Forms.Label
        Me.label449 = New System.Windows.Forms.Label
        Me.RadioButton99 = New System.Windows.Forms.RadioButton
        Me.RadioButton100 = New System.Windows.Forms.RadioButton
        Me.Panel848 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv49 = New System.Windows.Forms.Button
        Me.Label648 = New System.Windows.Forms.Label
        Me.label448 = New System.Windows.Forms.Label
        Me.RadioButton97 = New System.Windows.Forms.RadioButton
        Me.RadioButton98 = New System.Windows.Forms.RadioButton
        Me.Panel847 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv48 = New System.Windows.Forms.Button
        Me.Label647 = New System.Windows.Forms.Label
        Me.label447 = New System.Windows.Forms.Label
        Me.RadioButton95 = New System.Windows.Forms.RadioButton
        Me.RadioButton96 = New System.Windows.Forms.RadioButton
        Me.Panel846 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv47 = New System.Windows.Forms.Button
        Me.Label646 = New System.Windows.Forms.Label
        Me.label446 = New System.Windows.Forms.Label
        Me.RadioButton93 = New System.Windows.Forms.RadioButton
        Me.RadioButton94 = New System.Windows.Forms.RadioButton
        Me.Panel845 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv46 = New System.Windows.Forms.Button
        Me.Label645 = New System.Windows.Forms.Label
        Me.label445 = New System.Windows.Forms.Label
        Me.RadioButton91 = New System.Windows.Forms.RadioButton
        Me.RadioButton92 = New System.Windows.Forms.RadioButton
        Me.Panel844 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv45 = New System.Windows.Forms.Button
        Me.Label644 = New System.Windows.Forms.Label
        Me.label444 = New System.Windows.Forms.Label
        Me.RadioButton89 = New System.Windows.Forms.RadioButton
        Me.RadioButton90 = New System.Windows.Forms.RadioButton
        Me.Panel843 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv44 = New System.Windows.Forms.Button
        Me.Label643 = New System.Windows.Forms.Label
        Me.label443 = New System.Windows.Forms.Label
        Me.RadioButton87 = New System.Windows.Forms.RadioButton
        Me.RadioButton88 = New System.Windows.Forms.RadioButton
        Me.Panel842 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv43 = New System.Windows.Forms.Button
        Me.Label642 = New System.Windows.Forms.Label
        Me.label442 = New System.Windows.Forms.Label
        Me.RadioButton85 = New System.Windows.Forms.RadioButton
        Me.RadioButton86 = New System.Windows.Forms.RadioButton
        Me.Panel841 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv42 = New System.Windows.Forms.Button
        Me.Label641 = New System.Windows.Forms.Label
        Me.label441 = New System.Windows.Forms.Label
        Me.RadioButton83 = New System.Windows.Forms.RadioButton
        Me.RadioButton84 = New System.Windows.Forms.RadioButton
        Me.Panel840 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv41 = New System.Windows.Forms.Button
        Me.Label640 = New System.Windows.Forms.Label
        Me.label440 = New System.Windows.Forms.Label
        Me.RadioButton81 = New System.Windows.Forms.RadioButton
        Me.RadioButton82 = New System.Windows.Forms.RadioButton
        Me.Panel839 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv40 = New System.Windows.Forms.Button
        Me.Label639 = New System.Windows.Forms.Label
        Me.label439 = New System.Windows.Forms.Label
        Me.RadioButton79 = New System.Windows.Forms.RadioButton
        Me.RadioButton80 = New System.Windows.Forms.RadioButton
        Me.Panel838 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv39 = New System.Windows.Forms.Button
        Me.Label638 = New System.Windows.Forms.Label
        Me.label438 = New System.Windows.Forms.Label
        Me.RadioButton77 = New System.Windows.Forms.RadioButton
        Me.RadioButton78 = New System.Windows.Forms.RadioButton
        Me.Panel837 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv38 = New System.Windows.Forms.Button
        Me.Label637 = New System.Windows.Forms.Label
        Me.label437 = New System.Windows.Forms.Label
        Me.RadioButton75 = New System.Windows.Forms.RadioButton
        Me.RadioButton76 = New System.Windows.Forms.RadioButton
        Me.Panel836 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv37 = New System.Windows.Forms.Button
        Me.Label636 = New System.Windows.Forms.Label
        Me.label436 = New System.Windows.Forms.Label
        Me.RadioButton73 = New System.Windows.Forms.RadioButton
        Me.RadioButton74 = New System.Windows.Forms.RadioButton
        Me.Panel835 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv36 = New System.Windows.Forms.Button
        Me.Label635 = New System.Windows.Forms.Label
        Me.label435 = New System.Windows.Forms.Label
        Me.RadioButton71 = New System.Windows.Forms.RadioButton
        Me.RadioButton72 = New System.Windows.Forms.RadioButton
        Me.Panel834 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv35 = New System.Windows.Forms.Button
        Me.Label634 = New System.Windows.Forms.Label
        Me.label434 = New System.Windows.Forms.Label
        Me.RadioButton69 = New System.Windows.Forms.RadioButton
        Me.RadioButton70 = New System.Windows.Forms.RadioButton
        Me.Panel833 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv34 = New System.Windows.Forms.Button
        Me.Label633 = New System.Windows.Forms.Label
        Me.label433 = New System.Windows.Forms.Label
        Me.RadioButton67 = New System.Windows.Forms.RadioButton
        Me.RadioButton68 = New System.Windows.Forms.RadioButton
        Me.Panel832 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv33 = New System.Windows.Forms.Button
        Me.Label632 = New System.Windows.Forms.Label
        Me.label432 = New System.Windows.Forms.Label
        Me.RadioButton65 = New System.Windows.Forms.RadioButton
        Me.RadioButton66 = New System.Windows.Forms.RadioButton
        Me.Panel831 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv32 = New System.Windows.Forms.Button
        Me.Label631 = New System.Windows.Forms.Label
        Me.label431 = New System.Windows.Forms.Label
        Me.RadioButton63 = New System.Windows.Forms.RadioButton
        Me.RadioButton64 = New System.Windows.Forms.RadioButton
        Me.Panel830 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv31 = New System.Windows.Forms.Button
        Me.Label630 = New System.Windows.Forms.Label
        Me.label430 = New System.Windows.Forms.Label
        Me.RadioButton61 = New System.Windows.Forms.RadioButton
        Me.RadioButton62 = New System.Windows.Forms.RadioButton
        Me.Panel829 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv30 = New System.Windows.Forms.Button
        Me.Label629 = New System.Windows.Forms.Label
        Me.label429 = New System.Windows.Forms.Label
        Me.RadioButton59 = New System.Windows.Forms.RadioButton
        Me.RadioButton60 = New System.Windows.Forms.RadioButton
        Me.Panel828 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv29 = New System.Windows.Forms.Button
        Me.Label628 = New System.Windows.Forms.Label
        Me.label428 = New System.Windows.Forms.Label
        Me.RadioButton57 = New System.Windows.Forms.RadioButton
        Me.RadioButton58 = New System.Windows.Forms.RadioButton
        Me.Panel827 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv28 = New System.Windows.Forms.Button
        Me.Label627 = New System.Windows.Forms.Label
        Me.label427 = New System.Windows.Forms.Label
        Me.RadioButton55 = New System.Windows.Forms.RadioButton
        Me.RadioButton56 = New System.Windows.Forms.RadioButton
        Me.Panel826 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv27 = New System.Windows.Forms.Button
        Me.Label626 = New System.Windows.Forms.Label
        Me.label426 = New System.Windows.Forms.Label
        Me.RadioButton53 = New System.Windows.Forms.RadioButton
        Me.RadioButton54 = New System.Windows.Forms.RadioButton
        Me.Panel825 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv26 = New System.Windows.Forms.Button
        Me.Label625 = New System.Windows.Forms.Label
        Me.label425 = New System.Windows.Forms.Label
        Me.RadioButton51 = New System.Windows.Forms.RadioButton
        Me.RadioButton52 = New System.Windows.Forms.RadioButton
        Me.Panel824 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv25 = New System.Windows.Forms.Button
        Me.Label624 = New System.Windows.Forms.Label
        Me.label424 = New System.Windows.Forms.Label
        Me.RadioButton49 = New System.Windows.Forms.RadioButton
        Me.RadioButton50 = New System.Windows.Forms.RadioButton
        Me.Panel823 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv24 = New System.Windows.Forms.Button
        Me.Label623 = New System.Windows.Forms.Label
        Me.label423 = New System.Windows.Forms.Label
        Me.RadioButton47 = New System.Windows.Forms.RadioButton
        Me.RadioButton48 = New System.Windows.Forms.RadioButton
        Me.Panel822 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv23 = New System.Windows.Forms.Button
        Me.Label622 = New System.Windows.Forms.Label
        Me.label422 = New System.Windows.Forms.Label
        Me.RadioButton45 = New System.Windows.Forms.RadioButton
        Me.RadioButton46 = New System.Windows.Forms.RadioButton
        Me.Panel821 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv22 = New System.Windows.Forms.Button
        Me.Label621 = New System.Windows.Forms.Label
        Me.label421 = New System.Windows.Forms.Label
        Me.RadioButton43 = New System.Windows.Forms.RadioButton
        Me.RadioButton44 = New System.Windows.Forms.RadioButton
        Me.Panel820 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv21 = New System.Windows.Forms.Button
        Me.Label620 = New System.Windows.Forms.Label
        Me.label420 = New System.Windows.Forms.Label
        Me.RadioButton41 = New System.Windows.Forms.RadioButton
        Me.RadioButton42 = New System.Windows.Forms.RadioButton
        Me.Panel819 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv20 = New System.Windows.Forms.Button
        Me.Label619 = New System.Windows.Forms.Label
        Me.label419 = New System.Windows.Forms.Label
        Me.RadioButton39 = New System.Windows.Forms.RadioButton
        Me.RadioButton40 = New System.Windows.Forms.RadioButton
        Me.Panel818 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv19 = New System.Windows.Forms.Button
        Me.Label618 = New System.Windows.Forms.Label
        Me.label418 = New System.Windows.Forms.Label
        Me.RadioButton37 = New System.Windows.Forms.RadioButton
        Me.RadioButton38 = New System.Windows.Forms.RadioButton
        Me.Panel817 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv18 = New System.Windows.Forms.Button
        Me.Label617 = New System.Windows.Forms.Label
        Me.label417 = New System.Windows.Forms.Label
        Me.RadioButton35 = New System.Windows.Forms.RadioButton
        Me.RadioButton36 = New System.Windows.Forms.RadioButton
        Me.Panel816 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv17 = New System.Windows.Forms.Button
        Me.Label616 = New System.Windows.Forms.Label
        Me.label416 = New System.Windows.Forms.Label
        Me.RadioButton33 = New System.Windows.Forms.RadioButton
        Me.RadioButton34 = New System.Windows.Forms.RadioButton
        Me.Panel815 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv16 = New System.Windows.Forms.Button
        Me.RadioButton31 = New System.Windows.Forms.RadioButton
        Me.RadioButton32 = New System.Windows.Forms.RadioButton
        Me.Label615 = New System.Windows.Forms.Label
        Me.label415 = New System.Windows.Forms.Label
        Me.Panel814 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv15 = New System.Windows.Forms.Button
        Me.RadioButton29 = New System.Windows.Forms.RadioButton
        Me.RadioButton30 = New System.Windows.Forms.RadioButton
        Me.Label614 = New System.Windows.Forms.Label
        Me.label414 = New System.Windows.Forms.Label
        Me.Panel813 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv14 = New System.Windows.Forms.Button
        Me.RadioButton27 = New System.Windows.Forms.RadioButton
        Me.RadioButton28 = New System.Windows.Forms.RadioButton
        Me.Label613 = New System.Windows.Forms.Label
        Me.label413 = New System.Windows.Forms.Label
        Me.Panel812 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv13 = New System.Windows.Forms.Button
        Me.RadioButton25 = New System.Windows.Forms.RadioButton
        Me.RadioButton26 = New System.Windows.Forms.RadioButton
        Me.Label612 = New System.Windows.Forms.Label
        Me.label412 = New System.Windows.Forms.Label
        Me.Panel811 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv12 = New System.Windows.Forms.Button
        Me.RadioButton23 = New System.Windows.Forms.RadioButton
        Me.RadioButton24 = New System.Windows.Forms.RadioButton
        Me.Label611 = New System.Windows.Forms.Label
        Me.label411 = New System.Windows.Forms.Label
        Me.Panel810 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv11 = New System.Windows.Forms.Button
        Me.RadioButton21 = New System.Windows.Forms.RadioButton
        Me.RadioButton22 = New System.Windows.Forms.RadioButton
        Me.Label610 = New System.Windows.Forms.Label
        Me.label410 = New System.Windows.Forms.Label
        Me.Panel809 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv10 = New System.Windows.Forms.Button
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.RadioButton20 = New System.Windows.Forms.RadioButton
        Me.Label609 = New System.Windows.Forms.Label
        Me.label409 = New System.Windows.Forms.Label
        Me.Panel808 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv9 = New System.Windows.Forms.Button
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.Label608 = New System.Windows.Forms.Label
        Me.label408 = New System.Windows.Forms.Label
        Me.Panel807 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv8 = New System.Windows.Forms.Button
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.Label607 = New System.Windows.Forms.Label
        Me.label407 = New System.Windows.Forms.Label
        Me.Panel806 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv7 = New System.Windows.Forms.Button
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.Label606 = New System.Windows.Forms.Label
        Me.label406 = New System.Windows.Forms.Label
        Me.Panel805 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv6 = New System.Windows.Forms.Button
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.Label605 = New System.Windows.Forms.Label
        Me.label405 = New System.Windows.Forms.Label
        Me.Panel804 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv5 = New System.Windows.Forms.Button
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.Label604 = New System.Windows.Forms.Label
        Me.label404 = New System.Windows.Forms.Label
        Me.Panel803 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv4 = New System.Windows.Forms.Button
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.Label603 = New System.Windows.Forms.Label
        Me.label403 = New System.Windows.Forms.Label
        Me.Panel802 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv3 = New System.Windows.Forms.Button
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.Label602 = New System.Windows.Forms.Label
        Me.label402 = New System.Windows.Forms.Label
        Me.Panel801 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv2 = New System.Windows.Forms.Button
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.Label601 = New System.Windows.Forms.Label
        Me.label401 = New System.Windows.Forms.Label
        Me.Panel800 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInv1 = New System.Windows.Forms.Button
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Label600 = New System.Windows.Forms.Label
        Me.label400 = New System.Windows.Forms.Label
        Me.PanlAI_DI = New System.Windows.Forms.FlowLayoutPanel
        Me.btnDI = New System.Windows.Forms.Button
        Me.btnAI = New System.Windows.Forms.Button
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.panlLED = New System.Windows.Forms.FlowLayoutPanel
        Me.lblIECLinkAddressSize = New AdvancedHMIControls.BasicLabel
        Me.txtIECLinkAddressSize = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel61 = New AdvancedHMIControls.BasicLabel
        Me.IEC_Reserved_4 = New AdvancedHMIControls.KeyboardInput
        Me.lblIECBalanced = New AdvancedHMIControls.BasicLabel
        Me.txtIECBalanced = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel67 = New AdvancedHMIControls.BasicLabel
        Me.IEC_Reserved_3 = New AdvancedHMIControls.KeyboardInput
        Me.lblIECMaximumAllowableDelayinCommand = New AdvancedHMIControls.BasicLabel
        Me.txtIECMaximumAllowableDelayinCommand = New AdvancedHMIControls.KeyboardInput
        Me.lblIECSelectTimeout = New AdvancedHMIControls.BasicLabel
        Me.txtIECSelectTimeout = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel68 = New AdvancedHMIControls.BasicLabel
        Me.IEC_Reserved_2 = New AdvancedHMIControls.KeyboardInput
        Me.lblIECCyclicTransmissionPeriod = New AdvancedHMIControls.BasicLabel
        Me.txtIECCyclicTransmissionPeriod = New AdvancedHMIControls.KeyboardInput
        Me.lblConfirmationMode = New AdvancedHMIControls.BasicLabel
        Me.txtConfirmationMode = New AdvancedHMIControls.KeyboardInput
        Me.lblIEC101UsePort = New AdvancedHMIControls.BasicLabel
        Me.txtIEC101UsePort = New AdvancedHMIControls.KeyboardInput
        Me.lblIECClockValidPeriod = New AdvancedHMIControls.BasicLabel
        Me.txtIECClockValidPeriod = New AdvancedHMIControls.KeyboardInput
        Me.lblIECSlaveAddress = New AdvancedHMIControls.BasicLabel
        Me.txtIECSlaveAddress = New AdvancedHMIControls.KeyboardInput
        Me.lblUnstructured = New AdvancedHMIControls.BasicLabel
        Me.txtUnstructured = New AdvancedHMIControls.KeyboardInput
        Me.lblIECMAXASDUSize = New AdvancedHMIControls.BasicLabel
        Me.txtIECMAXASDUSize = New AdvancedHMIControls.KeyboardInput
        Me.lblIECConfirmTimeout = New AdvancedHMIControls.BasicLabel
        Me.txtIECConfirmTimeout = New AdvancedHMIControls.KeyboardInput
        Me.lblIEC_COA = New AdvancedHMIControls.BasicLabel
        Me.txtIEC_COA = New AdvancedHMIControls.KeyboardInput
        Me.lblIECCOTSize = New AdvancedHMIControls.BasicLabel
        Me.txtIECCOTSize = New AdvancedHMIControls.KeyboardInput
        Me.lblIECSelectRequired = New AdvancedHMIControls.BasicLabel
        Me.txtIECSelectRequired = New AdvancedHMIControls.KeyboardInput
        Me.lblIECMaxRetries = New AdvancedHMIControls.BasicLabel
        Me.txtIECMaxRetries = New AdvancedHMIControls.KeyboardInput
        Me.lblIECCOASize = New AdvancedHMIControls.BasicLabel
        Me.txtIECCOASize = New AdvancedHMIControls.KeyboardInput
        Me.lblIECIOASize = New AdvancedHMIControls.BasicLabel
        Me.txtIECIOASize = New AdvancedHMIControls.KeyboardInput
        Me.lblIECRxFrameTimeout = New AdvancedHMIControls.BasicLabel
        Me.txtIECRxFrameTimeout = New AdvancedHMIControls.KeyboardInput
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.panlModBusConfiguration = New System.Windows.Forms.FlowLayoutPanel
        Me.lblMBAddressforCOM1 = New AdvancedHMIControls.BasicLabel
        Me.txtMBAddressforCOM1 = New AdvancedHMIControls.KeyboardInput
        Me.lblMBSelectTimeout = New AdvancedHMIControls.BasicLabel
        Me.txtMBSelectTimeout = New AdvancedHMIControls.KeyboardInput
        Me.lblMBAddressforCOM3 = New AdvancedHMIControls.BasicLabel
        Me.txtMBAddressforCOM3 = New AdvancedHMIControls.KeyboardInput
        Me.cmbSlave = New System.Windows.Forms.ComboBox
        Me.lblRegisterTypeForReadingAI = New AdvancedHMIControls.BasicLabel
        Me.txtRegisterTypeForReadingAI = New AdvancedHMIControls.KeyboardInput
        Me.lblModbusMode = New AdvancedHMIControls.BasicLabel
        Me.txtModbusMode = New AdvancedHMIControls.KeyboardInput
        Me.lblFunctionCodeForReadingAI = New AdvancedHMIControls.BasicLabel
        Me.txtFunctionCodeForReadingAI = New AdvancedHMIControls.KeyboardInput
        Me.lblAddress = New AdvancedHMIControls.BasicLabel
        Me.txtAddress = New AdvancedHMIControls.KeyboardInput
        Me.lblAIDeadband2 = New AdvancedHMIControls.BasicLabel
        Me.txtAIDeadband2 = New AdvancedHMIControls.KeyboardInput
        Me.lblMaximumDO = New AdvancedHMIControls.BasicLabel
        Me.txtMaximumDO = New AdvancedHMIControls.KeyboardInput
        Me.lblAIDeadband1 = New AdvancedHMIControls.BasicLabel
        Me.txtRS485Port = New AdvancedHMIControls.KeyboardInput
        Me.lblMaximumDI = New AdvancedHMIControls.BasicLabel
        Me.txtMaximumDI = New AdvancedHMIControls.KeyboardInput
        Me.lblMaximumAI = New AdvancedHMIControls.BasicLabel
        Me.txtMaximumAI = New AdvancedHMIControls.KeyboardInput
        Me.lblMaximumAO = New AdvancedHMIControls.BasicLabel
        Me.txtMaximumAO = New AdvancedHMIControls.KeyboardInput
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.Panel4 = New System.Windows.Forms.FlowLayoutPanel
        Me.lblSectionCounter = New AdvancedHMIControls.BasicLabel
        Me.txtSectionCounter = New AdvancedHMIControls.KeyboardInput
        Me.lblpermissibleVoltageDifference = New AdvancedHMIControls.BasicLabel
        Me.txtpermissibleVoltageDifference = New AdvancedHMIControls.KeyboardInput
        Me.lblInrushBlockingEnable = New AdvancedHMIControls.BasicLabel
        Me.txtInrushBlockingEnable = New AdvancedHMIControls.KeyboardInput
        Me.lblPermissiblePhaseDifference = New AdvancedHMIControls.BasicLabel
        Me.txtPermissiblePhaseDifference = New AdvancedHMIControls.KeyboardInput
        Me.lblSectionResetTime = New AdvancedHMIControls.BasicLabel
        Me.txtSectionResetTime = New AdvancedHMIControls.KeyboardInput
        Me.cmbReserved = New System.Windows.Forms.ComboBox
        Me.lblReserved = New AdvancedHMIControls.BasicLabel
        Me.txtReserved = New AdvancedHMIControls.KeyboardInput
        Me.lblResetTime = New AdvancedHMIControls.BasicLabel
        Me.txtResetTime = New AdvancedHMIControls.KeyboardInput
        Me.lblResetType = New AdvancedHMIControls.BasicLabel
        Me.txtResetType = New AdvancedHMIControls.KeyboardInput
        Me.lblInrushBlockingTime = New AdvancedHMIControls.BasicLabel
        Me.txtInrushBlockingTime = New AdvancedHMIControls.KeyboardInput
        Me.lblFaultTime = New AdvancedHMIControls.BasicLabel
        Me.txtFaultTime = New AdvancedHMIControls.KeyboardInput
        Me.lblEarthFaultLevel = New AdvancedHMIControls.BasicLabel
        Me.txtEarthFaultLevel = New AdvancedHMIControls.KeyboardInput
        Me.lblOverCurrentLevelPhaseC = New AdvancedHMIControls.BasicLabel
        Me.txtOverCurrentLevelPhaseC = New AdvancedHMIControls.KeyboardInput
        Me.lblOverCurrentLevelPhaseB = New AdvancedHMIControls.BasicLabel
        Me.txtOverCurrentLevelPhaseB = New AdvancedHMIControls.KeyboardInput
        Me.txtOverCurrentLevelPhaseA = New AdvancedHMIControls.KeyboardInput
        Me.lblOverCurrentLevelPhaseA = New AdvancedHMIControls.BasicLabel
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.panlLocal = New System.Windows.Forms.FlowLayoutPanel
        Me.lblDI = New AdvancedHMIControls.BasicLabel
        Me.txtDI = New AdvancedHMIControls.KeyboardInput
        Me.cmbDI = New System.Windows.Forms.ComboBox
        Me.lblNCTRatio = New AdvancedHMIControls.BasicLabel
        Me.txtNCTRatio = New AdvancedHMIControls.KeyboardInput
        Me.lblDO_OpenStatus = New AdvancedHMIControls.BasicLabel
        Me.cmbDO_OpenStatus = New System.Windows.Forms.ComboBox
        Me.txtDO_OpenStatus = New AdvancedHMIControls.KeyboardInput
        Me.lblDI_DebounceTime = New AdvancedHMIControls.BasicLabel
        Me.cmbDI_DebounceTime = New System.Windows.Forms.ComboBox
        Me.txtDI_DebounceTime = New AdvancedHMIControls.KeyboardInput
        Me.lblCTRatio = New AdvancedHMIControls.BasicLabel
        Me.txtCTRatio = New AdvancedHMIControls.KeyboardInput
        Me.lblVTRatio = New AdvancedHMIControls.BasicLabel
        Me.txtVTRatio = New AdvancedHMIControls.KeyboardInput
        Me.lblDO_CloseStatus = New AdvancedHMIControls.BasicLabel
        Me.cmbDO_CloseStatus = New System.Windows.Forms.ComboBox
        Me.txtDO_CloseStatus = New AdvancedHMIControls.KeyboardInput
        Me.lblDO_PulseDuration = New AdvancedHMIControls.BasicLabel
        Me.txtDO_PulseDuration = New AdvancedHMIControls.KeyboardInput
        Me.cmbDO_PulseDuration = New System.Windows.Forms.ComboBox
        Me.lblAI_DeadBand = New AdvancedHMIControls.BasicLabel
        Me.cmbAI_DeadBand = New System.Windows.Forms.ComboBox
        Me.txtAI_DeadBand = New AdvancedHMIControls.KeyboardInput
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.PanelRemote = New System.Windows.Forms.FlowLayoutPanel
        Me.Panl18To27Slave = New System.Windows.Forms.FlowLayoutPanel
        Me.lblDIStartMappingAddress = New System.Windows.Forms.Label
        Me.KeyboardInput180 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel180 = New AdvancedHMIControls.BasicLabel
        Me.lblAIStartMappingAddress = New System.Windows.Forms.Label
        Me.KeyboardInput181 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel181 = New AdvancedHMIControls.BasicLabel
        Me.panlButtons = New System.Windows.Forms.FlowLayoutPanel
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Panl1To17Slave = New System.Windows.Forms.FlowLayoutPanel
        Me.KeyboardInput516 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel516 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput517 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel517 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel551 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput551 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput550 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel550 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel553 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput553 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput552 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel552 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel555 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput555 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput554 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel554 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel557 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput557 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput556 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel556 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel559 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput559 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput558 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel558 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel561 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput561 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput560 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel560 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel563 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput563 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput562 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel562 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel565 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput565 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput564 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel564 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel535 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput535 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput534 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel534 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel537 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput537 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput536 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel536 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel539 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput539 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput538 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel538 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel541 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput541 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput540 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel540 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel543 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput543 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput542 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel542 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel545 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput545 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput544 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel544 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel547 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput547 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput546 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel546 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel549 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput549 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput548 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel548 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel519 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput519 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput518 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel518 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel521 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput521 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput520 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel520 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel523 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput523 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput522 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel522 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel525 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput525 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput524 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel524 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel527 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput527 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput526 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel526 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel529 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput529 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput528 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel528 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel531 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput531 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput530 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel530 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel533 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput533 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput532 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel532 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel501 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput501 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput500 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel500 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel503 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput503 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput502 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel502 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel505 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput505 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput504 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel504 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel507 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput507 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput506 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel506 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel509 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput509 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput508 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel508 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel511 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput511 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput510 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel510 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel513 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput513 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput512 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel512 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel515 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput515 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput514 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel514 = New AdvancedHMIControls.BasicLabel
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.PanlDoubelBits = New System.Windows.Forms.FlowLayoutPanel
        Me.Panel623 = New System.Windows.Forms.FlowLayoutPanel
        Me.chDoubleBit23 = New System.Windows.Forms.CheckBox
        Me.ComboBox23 = New System.Windows.Forms.ComboBox
        Me.BasicLabel647 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput146 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput147 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel646 = New AdvancedHMIControls.BasicLabel
        Me.Panel622 = New System.Windows.Forms.FlowLayoutPanel
        Me.chDoubleBit22 = New System.Windows.Forms.CheckBox
        Me.ComboBox22 = New System.Windows.Forms.ComboBox
        Me.BasicLabel645 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput144 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput145 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel644 = New AdvancedHMIControls.BasicLabel
        Me.Panel621 = New System.Windows.Forms.FlowLayoutPanel
        Me.chDoubleBit21 = New System.Windows.Forms.CheckBox
        Me.ComboBox21 = New System.Windows.Forms.ComboBox
        Me.BasicLabel643 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput142 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput143 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel642 = New AdvancedHMIControls.BasicLabel
        Me.Panel620 = New System.Windows.Forms.FlowLayoutPanel
        Me.chDoubleBit20 = New System.Windows.Forms.CheckBox
        Me.ComboBox20 = New System.Windows.Forms.ComboBox
        Me.BasicLabel641 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput140 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput141 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel640 = New AdvancedHMIControls.BasicLabel
        Me.Panel619 = New System.Windows.Forms.FlowLayoutPanel
        Me.chDoubleBit19 = New System.Windows.Forms.CheckBox
        Me.ComboBox19 = New System.Windows.Forms.ComboBox
        Me.BasicLabel639 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput138 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput139 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel638 = New AdvancedHMIControls.BasicLabel
        Me.Panel618 = New System.Windows.Forms.FlowLayoutPanel
        Me.chDoubleBit18 = New System.Windows.Forms.CheckBox
        Me.ComboBox18 = New System.Windows.Forms.ComboBox
        Me.BasicLabel637 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput136 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput137 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel636 = New AdvancedHMIControls.BasicLabel
        Me.Panel617 = New System.Windows.Forms.FlowLayoutPanel
        Me.chDoubleBit17 = New System.Windows.Forms.CheckBox
        Me.ComboBox17 = New System.Windows.Forms.ComboBox
        Me.BasicLabel635 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput134 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput135 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel634 = New AdvancedHMIControls.BasicLabel
        Me.Panel616 = New System.Windows.Forms.FlowLayoutPanel
        Me.chDoubleBit16 = New System.Windows.Forms.CheckBox
        Me.ComboBox16 = New System.Windows.Forms.ComboBox
        Me.BasicLabel633 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput132 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput133 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel632 = New AdvancedHMIControls.BasicLabel
        Me.Panel615 = New System.Windows.Forms.FlowLayoutPanel
        Me.chDoubleBit15 = New System.Windows.Forms.CheckBox
        Me.BasicLabel631 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput131 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel630 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel629 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel628 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel627 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel626 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel625 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel624 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel623 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel622 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel621 = New AdvancedHMIControls.BasicLabel
        Me.BasicLabel620 = New AdvancedHMIControls.BasicLabel
        Me.Panel609 = New System.Windows.Forms.FlowLayoutPanel
        Me.Panel610 = New System.Windows.Forms.FlowLayoutPanel
        Me.Panel611 = New System.Windows.Forms.FlowLayoutPanel
        Me.Panel612 = New System.Windows.Forms.FlowLayoutPanel
        Me.Panel613 = New System.Windows.Forms.FlowLayoutPanel
        Me.Panel614 = New System.Windows.Forms.FlowLayoutPanel
        Me.chDoubleBit10 = New System.Windows.Forms.CheckBox
        Me.chDoubleBit11 = New System.Windows.Forms.CheckBox
        Me.chDoubleBit12 = New System.Windows.Forms.CheckBox
        Me.chDoubleBit13 = New System.Windows.Forms.CheckBox
        Me.chDoubleBit14 = New System.Windows.Forms.CheckBox
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.KeyboardInput120 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput121 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput122 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput123 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput124 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput125 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput126 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput127 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput128 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput129 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput130 = New AdvancedHMIControls.KeyboardInput
        Me.chDoubleBit9 = New System.Windows.Forms.CheckBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.BasicLabel619 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput118 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput119 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel618 = New AdvancedHMIControls.BasicLabel
        Me.Panel608 = New System.Windows.Forms.FlowLayoutPanel
        Me.chDoubleBit8 = New System.Windows.Forms.CheckBox
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.BasicLabel617 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput116 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput117 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel616 = New AdvancedHMIControls.BasicLabel
        Me.Panel607 = New System.Windows.Forms.FlowLayoutPanel
        Me.chDoubleBit7 = New System.Windows.Forms.CheckBox
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.BasicLabel615 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput114 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput115 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel614 = New AdvancedHMIControls.BasicLabel
        Me.Panel606 = New System.Windows.Forms.FlowLayoutPanel
        Me.chDoubleBit6 = New System.Windows.Forms.CheckBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.BasicLabel613 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput112 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput113 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel612 = New AdvancedHMIControls.BasicLabel
        Me.Panel605 = New System.Windows.Forms.FlowLayoutPanel
        Me.chDoubleBit5 = New System.Windows.Forms.CheckBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.BasicLabel611 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput110 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput111 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel610 = New AdvancedHMIControls.BasicLabel
        Me.Panel604 = New System.Windows.Forms.FlowLayoutPanel
        Me.chDoubleBit4 = New System.Windows.Forms.CheckBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.BasicLabel609 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput108 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput109 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel608 = New AdvancedHMIControls.BasicLabel
        Me.Panel603 = New System.Windows.Forms.FlowLayoutPanel
        Me.chDoubleBit3 = New System.Windows.Forms.CheckBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.BasicLabel607 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput106 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput107 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel606 = New AdvancedHMIControls.BasicLabel
        Me.Panel602 = New System.Windows.Forms.FlowLayoutPanel
        Me.chDoubleBit2 = New System.Windows.Forms.CheckBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.BasicLabel605 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput104 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput105 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel604 = New AdvancedHMIControls.BasicLabel
        Me.Panel601 = New System.Windows.Forms.FlowLayoutPanel
        Me.chDoubleBit1 = New System.Windows.Forms.CheckBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.BasicLabel603 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput102 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput103 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel602 = New AdvancedHMIControls.BasicLabel
        Me.Panel600 = New System.Windows.Forms.FlowLayoutPanel
        Me.chDoubleBit0 = New System.Windows.Forms.CheckBox
        Me.ComboBox0 = New System.Windows.Forms.ComboBox
        Me.BasicLabel601 = New AdvancedHMIControls.BasicLabel
        Me.KeyboardInput100 = New AdvancedHMIControls.KeyboardInput
        Me.KeyboardInput101 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel600 = New AdvancedHMIControls.BasicLabel
        Me.LblText = New System.Windows.Forms.Label
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.panlDeadBand = New System.Windows.Forms.FlowLayoutPanel
        Me.txtDeadBand19 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand19 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand19 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand20 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand20 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand20 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand21 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand21 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand21 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand22 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand22 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand22 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand27 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand27 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand27 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand23 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand23 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand23 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand26 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand26 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand26 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand24 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand24 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand24 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand25 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand25 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand25 = New System.Windows.Forms.ComboBox
        Me.cmbDeadBand3 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand3 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand3 = New AdvancedHMIControls.BasicLabel
        Me.txtDeadBand4 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand4 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand4 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand5 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand5 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand5 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand6 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand6 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand6 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand7 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand7 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand7 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand8 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand8 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand8 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand9 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand9 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand9 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand10 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand10 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand10 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand11 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand11 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand11 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand12 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand12 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand12 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand13 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand13 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand13 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand14 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand14 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand14 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand15 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand15 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand15 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand16 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand16 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand16 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand17 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand17 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand17 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand18 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand18 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand18 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand2 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand2 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand2 = New System.Windows.Forms.ComboBox
        Me.txtDeadBand1 = New AdvancedHMIControls.KeyboardInput
        Me.lblDeadBand1 = New AdvancedHMIControls.BasicLabel
        Me.cmbDeadBand1 = New System.Windows.Forms.ComboBox
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.Panel119 = New System.Windows.Forms.FlowLayoutPanel
        Me.txtAIScaling11 = New AdvancedHMIControls.KeyboardInput
        Me.lblAIScaling11 = New AdvancedHMIControls.BasicLabel
        Me.cmbAIScaling11 = New System.Windows.Forms.ComboBox
        Me.txtAIScaling12 = New AdvancedHMIControls.KeyboardInput
        Me.lblAIScaling12 = New AdvancedHMIControls.BasicLabel
        Me.cmbAIScaling12 = New System.Windows.Forms.ComboBox
        Me.txtAIScaling13 = New AdvancedHMIControls.KeyboardInput
        Me.lblAIScaling13 = New AdvancedHMIControls.BasicLabel
        Me.cmbAIScaling13 = New System.Windows.Forms.ComboBox
        Me.txtAIScaling14 = New AdvancedHMIControls.KeyboardInput
        Me.lblAIScaling14 = New AdvancedHMIControls.BasicLabel
        Me.cmbAIScaling14 = New System.Windows.Forms.ComboBox
        Me.txtAIScaling15 = New AdvancedHMIControls.KeyboardInput
        Me.lblAIScaling15 = New AdvancedHMIControls.BasicLabel
        Me.cmbAIScaling15 = New System.Windows.Forms.ComboBox
        Me.txtAIScaling6 = New AdvancedHMIControls.KeyboardInput
        Me.lblAIScaling6 = New AdvancedHMIControls.BasicLabel
        Me.cmbAIScaling6 = New System.Windows.Forms.ComboBox
        Me.txtAIScaling7 = New AdvancedHMIControls.KeyboardInput
        Me.lblAIScaling7 = New AdvancedHMIControls.BasicLabel
        Me.cmbAIScaling7 = New System.Windows.Forms.ComboBox
        Me.txtAIScaling8 = New AdvancedHMIControls.KeyboardInput
        Me.lblAIScaling8 = New AdvancedHMIControls.BasicLabel
        Me.cmbAIScaling8 = New System.Windows.Forms.ComboBox
        Me.txtAIScaling9 = New AdvancedHMIControls.KeyboardInput
        Me.lblAIScaling9 = New AdvancedHMIControls.BasicLabel
        Me.cmbAIScaling9 = New System.Windows.Forms.ComboBox
        Me.txtAIScaling10 = New AdvancedHMIControls.KeyboardInput
        Me.lblAIScaling10 = New AdvancedHMIControls.BasicLabel
        Me.cmbAIScaling10 = New System.Windows.Forms.ComboBox
        Me.txtAIScaling5 = New AdvancedHMIControls.KeyboardInput
        Me.lblAIScaling5 = New AdvancedHMIControls.BasicLabel
        Me.cmbAIScaling5 = New System.Windows.Forms.ComboBox
        Me.txtAIScaling4 = New AdvancedHMIControls.KeyboardInput
        Me.lblAIScaling4 = New AdvancedHMIControls.BasicLabel
        Me.cmbAIScaling4 = New System.Windows.Forms.ComboBox
        Me.txtAIScaling3 = New AdvancedHMIControls.KeyboardInput
        Me.lblAIScaling3 = New AdvancedHMIControls.BasicLabel
        Me.cmbAIScaling3 = New System.Windows.Forms.ComboBox
        Me.txtAIScaling2 = New AdvancedHMIControls.KeyboardInput
        Me.lblAIScaling2 = New AdvancedHMIControls.BasicLabel
        Me.cmbAIScaling2 = New System.Windows.Forms.ComboBox
        Me.txtAIScaling1 = New AdvancedHMIControls.KeyboardInput
        Me.lblAIScaling1 = New AdvancedHMIControls.BasicLabel
        Me.cmbAIScaling1 = New System.Windows.Forms.ComboBox
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.Panel124 = New System.Windows.Forms.FlowLayoutPanel
        Me.panlMapping = New System.Windows.Forms.FlowLayoutPanel
        Me.Panel2059 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2059 = New System.Windows.Forms.Label
        Me.KeyboardInput2059 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2059 = New AdvancedHMIControls.BasicLabel
        Me.Panel2057 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2057 = New System.Windows.Forms.Label
        Me.KeyboardInput2057 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2057 = New AdvancedHMIControls.BasicLabel
        Me.Panel2058 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2058 = New System.Windows.Forms.Label
        Me.KeyboardInput2058 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2058 = New AdvancedHMIControls.BasicLabel
        Me.Panel2050 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2050 = New System.Windows.Forms.Label
        Me.KeyboardInput2050 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2050 = New AdvancedHMIControls.BasicLabel
        Me.Panel2051 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2051 = New System.Windows.Forms.Label
        Me.KeyboardInput2051 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2051 = New AdvancedHMIControls.BasicLabel
        Me.Panel2052 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2052 = New System.Windows.Forms.Label
        Me.KeyboardInput2052 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2052 = New AdvancedHMIControls.BasicLabel
        Me.Panel2053 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2053 = New System.Windows.Forms.Label
        Me.KeyboardInput2053 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2053 = New AdvancedHMIControls.BasicLabel
        Me.Panel2054 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2054 = New System.Windows.Forms.Label
        Me.KeyboardInput2054 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2054 = New AdvancedHMIControls.BasicLabel
        Me.Panel2055 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2055 = New System.Windows.Forms.Label
        Me.KeyboardInput2055 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2055 = New AdvancedHMIControls.BasicLabel
        Me.Panel2056 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2056 = New System.Windows.Forms.Label
        Me.KeyboardInput2056 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2056 = New AdvancedHMIControls.BasicLabel
        Me.Panel2049 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2049 = New System.Windows.Forms.Label
        Me.KeyboardInput2049 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2049 = New AdvancedHMIControls.BasicLabel
        Me.Panel2047 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2047 = New System.Windows.Forms.Label
        Me.KeyboardInput2047 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2047 = New AdvancedHMIControls.BasicLabel
        Me.Panel2048 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2048 = New System.Windows.Forms.Label
        Me.KeyboardInput2048 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2048 = New AdvancedHMIControls.BasicLabel
        Me.Panel2040 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2040 = New System.Windows.Forms.Label
        Me.KeyboardInput2040 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2040 = New AdvancedHMIControls.BasicLabel
        Me.Panel2041 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2041 = New System.Windows.Forms.Label
        Me.KeyboardInput2041 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2041 = New AdvancedHMIControls.BasicLabel
        Me.Panel2042 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2042 = New System.Windows.Forms.Label
        Me.KeyboardInput2042 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2042 = New AdvancedHMIControls.BasicLabel
        Me.Panel2043 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2043 = New System.Windows.Forms.Label
        Me.KeyboardInput2043 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2043 = New AdvancedHMIControls.BasicLabel
        Me.Panel2044 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2044 = New System.Windows.Forms.Label
        Me.KeyboardInput2044 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2044 = New AdvancedHMIControls.BasicLabel
        Me.Panel2045 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2045 = New System.Windows.Forms.Label
        Me.KeyboardInput2045 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2045 = New AdvancedHMIControls.BasicLabel
        Me.Panel2046 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2046 = New System.Windows.Forms.Label
        Me.KeyboardInput2046 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2046 = New AdvancedHMIControls.BasicLabel
        Me.Panel2039 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2039 = New System.Windows.Forms.Label
        Me.KeyboardInput2039 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2039 = New AdvancedHMIControls.BasicLabel
        Me.Panel2037 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2037 = New System.Windows.Forms.Label
        Me.KeyboardInput2037 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2037 = New AdvancedHMIControls.BasicLabel
        Me.Panel2038 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2038 = New System.Windows.Forms.Label
        Me.KeyboardInput2038 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2038 = New AdvancedHMIControls.BasicLabel
        Me.Panel2030 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2030 = New System.Windows.Forms.Label
        Me.KeyboardInput2030 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2030 = New AdvancedHMIControls.BasicLabel
        Me.Panel2031 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2031 = New System.Windows.Forms.Label
        Me.KeyboardInput2031 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2031 = New AdvancedHMIControls.BasicLabel
        Me.Panel2032 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2032 = New System.Windows.Forms.Label
        Me.KeyboardInput2032 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2032 = New AdvancedHMIControls.BasicLabel
        Me.Panel2033 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2033 = New System.Windows.Forms.Label
        Me.KeyboardInput2033 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2033 = New AdvancedHMIControls.BasicLabel
        Me.Panel2034 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2034 = New System.Windows.Forms.Label
        Me.KeyboardInput2034 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2034 = New AdvancedHMIControls.BasicLabel
        Me.Panel2035 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2035 = New System.Windows.Forms.Label
        Me.KeyboardInput2035 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2035 = New AdvancedHMIControls.BasicLabel
        Me.Panel2036 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2036 = New System.Windows.Forms.Label
        Me.KeyboardInput2036 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2036 = New AdvancedHMIControls.BasicLabel
        Me.Panel2029 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2029 = New System.Windows.Forms.Label
        Me.KeyboardInput2029 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2029 = New AdvancedHMIControls.BasicLabel
        Me.Panel2027 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2027 = New System.Windows.Forms.Label
        Me.KeyboardInput2027 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2027 = New AdvancedHMIControls.BasicLabel
        Me.Panel2028 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2028 = New System.Windows.Forms.Label
        Me.KeyboardInput2028 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2028 = New AdvancedHMIControls.BasicLabel
        Me.Panel2020 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2020 = New System.Windows.Forms.Label
        Me.KeyboardInput2020 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2020 = New AdvancedHMIControls.BasicLabel
        Me.Panel2021 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2021 = New System.Windows.Forms.Label
        Me.KeyboardInput2021 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2021 = New AdvancedHMIControls.BasicLabel
        Me.Panel2022 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2022 = New System.Windows.Forms.Label
        Me.KeyboardInput2022 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2022 = New AdvancedHMIControls.BasicLabel
        Me.Panel2023 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2023 = New System.Windows.Forms.Label
        Me.KeyboardInput2023 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2023 = New AdvancedHMIControls.BasicLabel
        Me.Panel2024 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2024 = New System.Windows.Forms.Label
        Me.KeyboardInput2024 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2024 = New AdvancedHMIControls.BasicLabel
        Me.Panel2025 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2025 = New System.Windows.Forms.Label
        Me.KeyboardInput2025 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2025 = New AdvancedHMIControls.BasicLabel
        Me.Panel2026 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2026 = New System.Windows.Forms.Label
        Me.KeyboardInput2026 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2026 = New AdvancedHMIControls.BasicLabel
        Me.Panel2019 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2019 = New System.Windows.Forms.Label
        Me.KeyboardInput2019 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2019 = New AdvancedHMIControls.BasicLabel
        Me.Panel2017 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2017 = New System.Windows.Forms.Label
        Me.KeyboardInput2017 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2017 = New AdvancedHMIControls.BasicLabel
        Me.Panel2018 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2018 = New System.Windows.Forms.Label
        Me.KeyboardInput2018 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2018 = New AdvancedHMIControls.BasicLabel
        Me.Panel2010 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2010 = New System.Windows.Forms.Label
        Me.KeyboardInput2010 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2010 = New AdvancedHMIControls.BasicLabel
        Me.Panel2011 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2011 = New System.Windows.Forms.Label
        Me.KeyboardInput2011 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2011 = New AdvancedHMIControls.BasicLabel
        Me.Panel2012 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2012 = New System.Windows.Forms.Label
        Me.KeyboardInput2012 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2012 = New AdvancedHMIControls.BasicLabel
        Me.Panel2013 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2013 = New System.Windows.Forms.Label
        Me.KeyboardInput2013 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2013 = New AdvancedHMIControls.BasicLabel
        Me.Panel2014 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2014 = New System.Windows.Forms.Label
        Me.KeyboardInput2014 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2014 = New AdvancedHMIControls.BasicLabel
        Me.Panel2015 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2015 = New System.Windows.Forms.Label
        Me.KeyboardInput2015 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2015 = New AdvancedHMIControls.BasicLabel
        Me.Panel2016 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2016 = New System.Windows.Forms.Label
        Me.KeyboardInput2016 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2016 = New AdvancedHMIControls.BasicLabel
        Me.Panel2009 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2009 = New System.Windows.Forms.Label
        Me.KeyboardInput2009 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2009 = New AdvancedHMIControls.BasicLabel
        Me.Panel2007 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2007 = New System.Windows.Forms.Label
        Me.KeyboardInput2007 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2007 = New AdvancedHMIControls.BasicLabel
        Me.Panel2008 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2008 = New System.Windows.Forms.Label
        Me.KeyboardInput2008 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2008 = New AdvancedHMIControls.BasicLabel
        Me.Panel2000 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2000 = New System.Windows.Forms.Label
        Me.KeyboardInput2000 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2000 = New AdvancedHMIControls.BasicLabel
        Me.Panel2001 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2001 = New System.Windows.Forms.Label
        Me.KeyboardInput2001 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2001 = New AdvancedHMIControls.BasicLabel
        Me.Panel2002 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2002 = New System.Windows.Forms.Label
        Me.KeyboardInput2002 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2002 = New AdvancedHMIControls.BasicLabel
        Me.Panel2003 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2003 = New System.Windows.Forms.Label
        Me.KeyboardInput2003 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2003 = New AdvancedHMIControls.BasicLabel
        Me.Panel2004 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2004 = New System.Windows.Forms.Label
        Me.KeyboardInput2004 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2004 = New AdvancedHMIControls.BasicLabel
        Me.Panel2005 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2005 = New System.Windows.Forms.Label
        Me.KeyboardInput2005 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2005 = New AdvancedHMIControls.BasicLabel
        Me.Panel2006 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2006 = New System.Windows.Forms.Label
        Me.KeyboardInput2006 = New AdvancedHMIControls.KeyboardInput
        Me.BasicLabel2006 = New AdvancedHMIControls.BasicLabel
        Me.panlMappingButton = New System.Windows.Forms.FlowLayoutPanel
        Me.btnDOMapping = New System.Windows.Forms.Button
        Me.btnDIMapping = New System.Windows.Forms.Button
        Me.btnAIMapping = New System.Windows.Forms.Button
        Me.PanlMainLED = New System.Windows.Forms.FlowLayoutPanel
        Me.panlSR300DG = New System.Windows.Forms.FlowLayoutPanel
        Me.CB1_Closed = New System.Windows.Forms.PictureBox
        Me.Cync_Chk = New System.Windows.Forms.PictureBox
        Me.Handle_Locked = New System.Windows.Forms.PictureBox
        Me.Low_Gas = New System.Windows.Forms.PictureBox
        Me.Section_Trip = New System.Windows.Forms.PictureBox
        Me.EF = New System.Windows.Forms.PictureBox
        Me.C = New System.Windows.Forms.PictureBox
        Me.B = New System.Windows.Forms.PictureBox
        Me.A = New System.Windows.Forms.PictureBox
        Me.LED_Close = New System.Windows.Forms.PictureBox
        Me.Hot_Line = New System.Windows.Forms.PictureBox
        Me.LED_Local = New System.Windows.Forms.PictureBox
        Me.LED_Remote = New System.Windows.Forms.PictureBox
        Me.LED_Open = New System.Windows.Forms.PictureBox
        Me.Battery__Alarm = New System.Windows.Forms.PictureBox
        Me.DC__Alarm = New System.Windows.Forms.PictureBox
        Me.CB1_Opened = New System.Windows.Forms.PictureBox
        Me.AC__Alarm = New System.Windows.Forms.PictureBox
        Me.picboxSR400DG = New System.Windows.Forms.PictureBox
        Me.panlSR300 = New System.Windows.Forms.FlowLayoutPanel
        Me.Local = New System.Windows.Forms.PictureBox
        Me.Remote = New System.Windows.Forms.PictureBox
        Me.Battery_Low = New System.Windows.Forms.PictureBox
        Me.Battery_Fail = New System.Windows.Forms.PictureBox
        Me.DC_Alarm = New System.Windows.Forms.PictureBox
        Me.AC_Alarm = New System.Windows.Forms.PictureBox
        Me.LED47 = New System.Windows.Forms.PictureBox
        Me.LED46 = New System.Windows.Forms.PictureBox
        Me.LED45 = New System.Windows.Forms.PictureBox
        Me.LED44 = New System.Windows.Forms.PictureBox
        Me.LED43 = New System.Windows.Forms.PictureBox
        Me.LED42 = New System.Windows.Forms.PictureBox
        Me.LED41 = New System.Windows.Forms.PictureBox
        Me.LED40 = New System.Windows.Forms.PictureBox
        Me.LED39 = New System.Windows.Forms.PictureBox
        Me.LED38 = New System.Windows.Forms.PictureBox
        Me.LED37 = New System.Windows.Forms.PictureBox
        Me.LED36 = New System.Windows.Forms.PictureBox
        Me.LED35 = New System.Windows.Forms.PictureBox
        Me.LED34 = New System.Windows.Forms.PictureBox
        Me.LED33 = New System.Windows.Forms.PictureBox
        Me.LED32 = New System.Windows.Forms.PictureBox
        Me.LED31 = New System.Windows.Forms.PictureBox
        Me.LED30 = New System.Windows.Forms.PictureBox
        Me.LED29 = New System.Windows.Forms.PictureBox
        Me.LED28 = New System.Windows.Forms.PictureBox
        Me.LED27 = New System.Windows.Forms.PictureBox
        Me.LED26 = New System.Windows.Forms.PictureBox
        Me.LED25 = New System.Windows.Forms.PictureBox
        Me.LED24 = New System.Windows.Forms.PictureBox
        Me.LED23 = New System.Windows.Forms.PictureBox
        Me.LED22 = New System.Windows.Forms.PictureBox
        Me.LED21 = New System.Windows.Forms.PictureBox
        Me.LED20 = New System.Windows.Forms.PictureBox
        Me.LED19 = New System.Windows.Forms.PictureBox
        Me.LED18 = New System.Windows.Forms.PictureBox
        Me.LED17 = New System.Windows.Forms.PictureBox
        Me.LED16 = New System.Windows.Forms.PictureBox
        Me.LED15 = New System.Windows.Forms.PictureBox
        Me.LED14 = New System.Windows.Forms.PictureBox
        Me.LED13 = New System.Windows.Forms.PictureBox
        Me.LED12 = New System.Windows.Forms.PictureBox
        Me.LED11 = New System.Windows.Forms.PictureBox
        Me.LED10 = New System.Windows.Forms.PictureBox
        Me.LED9 = New System.Windows.Forms.PictureBox
        Me.LED8 = New System.Windows.Forms.PictureBox
        Me.LED7 = New System.Windows.Forms.PictureBox
        Me.LED6 = New System.Windows.Forms.PictureBox
        Me.LED5 = New System.Windows.Forms.PictureBox
        Me.LED4 = New System.Windows.Forms.PictureBox
        Me.LED3 = New System.Windows.Forms.PictureBox
        Me.LED2 = New System.Windows.Forms.PictureBox
        Me.LED1 = New System.Windows.Forms.PictureBox
        Me.LED0 = New System.Windows.Forms.PictureBox
        Me.picboxSR300 = New System.Windows.Forms.PictureBox
        Me.Panel127 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInverse = New System.Windows.Forms.Button
        Me.btnDisable = New System.Windows.Forms.Button
        Me.txtEdit = New System.Windows.Forms.TextBox
        Me.lblValue = New System.Windows.Forms.Label
        Me.lblLedText = New System.Windows.Forms.Label
        Me.lblLedState = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.panlHelp.SuspendLayout()
        Me.panlDes_Bin.SuspendLayout()
        Me.PanelDis.SuspendLayout()
        Me.PanelInv.SuspendLayout()
        Me.PanelEn.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.panlSystemConfiguration.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.panlcommunicationConfiguration.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.panlNP3_IEC.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.PanlOfButtons.SuspendLayout()
        Me.panlDI_AI.SuspendLayout()
        Me.PanlDI.SuspendLayout()
        Me.Panel911.SuspendLayout()
        Me.Panel910.SuspendLayout()
        Me.Panel909.SuspendLayout()
        Me.Panel908.SuspendLayout()
        Me.Panel907.SuspendLayout()
        Me.Panel906.SuspendLayout()
        Me.Panel905.SuspendLayout()
        Me.Panel904.SuspendLayout()
        Me.Panel903.SuspendLayout()
        Me.Panel902.SuspendLayout()
        Me.Panel901.SuspendLayout()
        Me.Panel900.SuspendLayout()
        Me.Panel899.SuspendLayout()
        Me.Panel898.SuspendLayout()
        Me.Panel897.SuspendLayout()
        Me.Panel896.SuspendLayout()
        Me.Panel895.SuspendLayout()
        Me.Panel894.SuspendLayout()
        Me.Panel893.SuspendLayout()
        Me.Panel892.SuspendLayout()
        Me.Panel891.SuspendLayout()
        Me.Panel890.SuspendLayout()
        Me.Panel889.SuspendLayout()
        Me.Panel888.SuspendLayout()
        Me.Panel887.SuspendLayout()
        Me.Panel886.SuspendLayout()
        Me.Panel885.SuspendLayout()
        Me.Panel884.SuspendLayout()
        Me.Panel883.SuspendLayout()
        Me.Panel882.SuspendLayout()
        Me.Panel881.SuspendLayout()
        Me.Panel880.SuspendLayout()
        Me.Panel879.SuspendLayout()
        Me.Panel878.SuspendLayout()
        Me.Panel877.SuspendLayout()
        Me.Panel876.SuspendLayout()
        Me.Panel875.SuspendLayout()
        Me.Panel874.SuspendLayout()
        Me.Panel873.SuspendLayout()
        Me.Panel872.SuspendLayout()
        Me.Panel871.SuspendLayout()
        Me.Panel870.SuspendLayout()
        Me.Panel869.SuspendLayout()
        Me.Panel868.SuspendLayout()
        Me.Panel867.SuspendLayout()
        Me.Panel866.SuspendLayout()
        Me.Panel865.SuspendLayout()
        Me.Panel864.SuspendLayout()
        Me.Panel863.SuspendLayout()
        Me.Panel862.SuspendLayout()
        Me.Panel861.SuspendLayout()
        Me.Panel860.SuspendLayout()
        Me.Panel859.SuspendLayout()
        Me.Panel858.SuspendLayout()
        Me.Panel857.SuspendLayout()
        Me.Panel856.SuspendLayout()
        Me.Panel855.SuspendLayout()
        Me.Panel854.SuspendLayout()
        Me.Panel853.SuspendLayout()
        Me.Panel852.SuspendLayout()
        Me.Panel851.SuspendLayout()
        Me.Panel850.SuspendLayout()
        Me.Panel849.SuspendLayout()
        Me.Panel848.SuspendLayout()
        Me.Panel847.SuspendLayout()
        Me.Panel846.SuspendLayout()
        Me.Panel845.SuspendLayout()
        Me.Panel844.SuspendLayout()
        Me.Panel843.SuspendLayout()
        Me.Panel842.SuspendLayout()
        Me.Panel841.SuspendLayout()
        Me.Panel840.SuspendLayout()
        Me.Panel839.SuspendLayout()
        Me.Panel838.SuspendLayout()
        Me.Panel837.SuspendLayout()
        Me.Panel836.SuspendLayout()
        Me.Panel835.SuspendLayout()
        Me.Panel834.SuspendLayout()
        Me.Panel833.SuspendLayout()
        Me.Panel832.SuspendLayout()
        Me.Panel831.SuspendLayout()
        Me.Panel830.SuspendLayout()
        Me.Panel829.SuspendLayout()
        Me.Panel828.SuspendLayout()
        Me.Panel827.SuspendLayout()
        Me.Panel826.SuspendLayout()
        Me.Panel825.SuspendLayout()
        Me.Panel824.SuspendLayout()
        Me.Panel823.SuspendLayout()
        Me.Panel822.SuspendLayout()
        Me.Panel821.SuspendLayout()
        Me.Panel820.SuspendLayout()
        Me.Panel819.SuspendLayout()
        Me.Panel818.SuspendLayout()
        Me.Panel817.SuspendLayout()
        Me.Panel816.SuspendLayout()
        Me.Panel815.SuspendLayout()
        Me.Panel814.SuspendLayout()
        Me.Panel813.SuspendLayout()
        Me.Panel812.SuspendLayout()
        Me.Panel811.SuspendLayout()
        Me.Panel810.SuspendLayout()
        Me.Panel809.SuspendLayout()
        Me.Panel808.SuspendLayout()
        Me.Panel807.SuspendLayout()
        Me.Panel806.SuspendLayout()
        Me.Panel805.SuspendLayout()
        Me.Panel804.SuspendLayout()
        Me.Panel803.SuspendLayout()
        Me.Panel802.SuspendLayout()
        Me.Panel801.SuspendLayout()
        Me.Panel800.SuspendLayout()
        Me.PanlAI_DI.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.panlLED.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.panlModBusConfiguration.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.panlLocal.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.PanelRemote.SuspendLayout()
        Me.Panl18To27Slave.SuspendLayout()
        Me.panlButtons.SuspendLayout()
        Me.Panl1To17Slave.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.PanlDoubelBits.SuspendLayout()
        Me.Panel623.SuspendLayout()
        Me.Panel622.SuspendLayout()
        Me.Panel621.SuspendLayout()
        Me.Panel620.SuspendLayout()
        Me.Panel619.SuspendLayout()
        Me.Panel618.SuspendLayout()
        Me.Panel617.SuspendLayout()
        Me.Panel616.SuspendLayout()
        Me.Panel615.SuspendLayout()
        Me.Panel609.SuspendLayout()
        Me.Panel608.SuspendLayout()
        Me.Panel607.SuspendLayout()
        Me.Panel606.SuspendLayout()
        Me.Panel605.SuspendLayout()
        Me.Panel604.SuspendLayout()
        Me.Panel603.SuspendLayout()
        Me.Panel602.SuspendLayout()
        Me.Panel601.SuspendLayout()
        Me.Panel600.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.panlDeadBand.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.Panel119.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.Panel124.SuspendLayout()
        Me.panlMapping.SuspendLayout()
        Me.Panel2059.SuspendLayout()
        Me.Panel2057.SuspendLayout()
        Me.Panel2058.SuspendLayout()
        Me.Panel2050.SuspendLayout()
        Me.Panel2051.SuspendLayout()
        Me.Panel2052.SuspendLayout()
        Me.Panel2053.SuspendLayout()
        Me.Panel2054.SuspendLayout()
        Me.Panel2055.SuspendLayout()
        Me.Panel2056.SuspendLayout()
        Me.Panel2049.SuspendLayout()
        Me.Panel2047.SuspendLayout()
        Me.Panel2048.SuspendLayout()
        Me.Panel2040.SuspendLayout()
        Me.Panel2041.SuspendLayout()
        Me.Panel2042.SuspendLayout()
        Me.Panel2043.SuspendLayout()
        Me.Panel2044.SuspendLayout()
        Me.Panel2045.SuspendLayout()
        Me.Panel2046.SuspendLayout()
        Me.Panel2039.SuspendLayout()
        Me.Panel2037.SuspendLayout()
        Me.Panel2038.SuspendLayout()
        Me.Panel2030.SuspendLayout()
        Me.Panel2031.SuspendLayout()
        Me.Panel2032.SuspendLayout()
        Me.Panel2033.SuspendLayout()
        Me.Panel2034.SuspendLayout()
        Me.Panel2035.SuspendLayout()
        Me.Panel2036.SuspendLayout()
        Me.Panel2029.SuspendLayout()
        Me.Panel2027.SuspendLayout()
        Me.Panel2028.SuspendLayout()
        Me.Panel2020.SuspendLayout()
        Me.Panel2021.SuspendLayout()
        Me.Panel2022.SuspendLayout()
        Me.Panel2023.SuspendLayout()
        Me.Panel2024.SuspendLayout()
        Me.Panel2025.SuspendLayout()
        Me.Panel2026.SuspendLayout()
        Me.Panel2019.SuspendLayout()
        Me.Panel2017.SuspendLayout()
        Me.Panel2018.SuspendLayout()
        Me.Panel2010.SuspendLayout()
        Me.Panel2011.SuspendLayout()
        Me.Panel2012.SuspendLayout()
        Me.Panel2013.SuspendLayout()
        Me.Panel2014.SuspendLayout()
        Me.Panel2015.SuspendLayout()
        Me.Panel2016.SuspendLayout()
        Me.Panel2009.SuspendLayout()
        Me.Panel2007.SuspendLayout()
        Me.Panel2008.SuspendLayout()
        Me.Panel2000.SuspendLayout()
        Me.Panel2001.SuspendLayout()
        Me.Panel2002.SuspendLayout()
        Me.Panel2003.SuspendLayout()
        Me.Panel2004.SuspendLayout()
        Me.Panel2005.SuspendLayout()
        Me.Panel2006.SuspendLayout()
        Me.panlMappingButton.SuspendLayout()
        Me.PanlMainLED.SuspendLayout()
        Me.panlSR300DG.SuspendLayout()
        Me.panlSR300.SuspendLayout()
        Me.Panel127.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblScan)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.btnSaveSitting)
        Me.Panel1.Controls.Add(Me.btnDefault)
        Me.Panel1.Controls.Add(Me.btnHelpPDF)
        Me.Panel1.Controls.Add(Me.btnHome)
        Me.Panel1.Controls.Add(Me.imgConnect)
        Me.Panel1.Controls.Add(Me.panlHelp)
        Me.Panel1.Controls.Add(Me.panlDes_Bin)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        CType(Me.Panel1, System.Windows.Forms.FlowLayoutPanel).FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.Panel1.Name = "Panel1"
        CType(Me.Panel1, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'lblScan
        '
        Me.lblScan.ComComponent = Me.ModbusTCP_IP
        Me.lblScan.Name = "lblScan"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnDigitalInput)
        Me.Panel2.Controls.Add(Me.btnDigitalOutput)
        Me.Panel2.Controls.Add(Me.btnAnalogInput)
        Me.Panel2.AutoSize = True
        Me.Panel2.Name = "Panel2"
        CType(Me.Panel2, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnDigitalInput
        '
        Me.btnDigitalInput.Name = "btnDigitalInput"
        '
        'btnDigitalOutput
        '
        Me.btnDigitalOutput.Name = "btnDigitalOutput"
        '
        'btnAnalogInput
        '
        Me.btnAnalogInput.Name = "btnAnalogInput"
        '
        'btnSaveSitting
        '
        Me.btnSaveSitting.Name = "btnSaveSitting"
        '
        'btnDefault
        '
        Me.btnDefault.Name = "btnDefault"
        '
        'btnHelpPDF
        '
        Me.btnHelpPDF.Name = "btnHelpPDF"
        '
        'btnHome
        '
        Me.btnHome.Name = "btnHome"
        '
        'imgConnect
        '
        Me.imgConnect.Name = "imgConnect"
        '
        'panlHelp
        '
        Me.panlHelp.Controls.Add(Me.txtHelp)
        Me.panlHelp.AutoSize = True
        Me.panlHelp.Name = "panlHelp"
        CType(Me.panlHelp, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'txtHelp
        '
        Me.txtHelp.Name = "txtHelp"
        '
        'panlDes_Bin
        '
        Me.panlDes_Bin.Controls.Add(Me.PanelEn)
        Me.panlDes_Bin.Controls.Add(Me.PanelDis)
        Me.panlDes_Bin.Controls.Add(Me.PanelInv)
        Me.panlDes_Bin.AutoSize = True
        Me.panlDes_Bin.Name = "panlDes_Bin"
        CType(Me.panlDes_Bin, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'PanelDis
        '
        Me.PanelDis.AutoSize = True
        Me.PanelDis.Name = "PanelDis"
        CType(Me.PanelDis, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'PanelInv
        '
        Me.PanelInv.AutoSize = True
        Me.PanelInv.Name = "PanelInv"
        CType(Me.PanelInv, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'PanelEn
        '
        Me.PanelEn.AutoSize = True
        Me.PanelEn.Name = "PanelEn"
        CType(Me.PanelEn, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.panlSystemConfiguration)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "System Setting"
        '
        'panlSystemConfiguration
        '
        Me.panlSystemConfiguration.Controls.Add(Me.txtDefault)
        Me.panlSystemConfiguration.Controls.Add(Me.lblDefaultConfiguration)
        Me.panlSystemConfiguration.Controls.Add(Me.lbConfigurationReserved3)
        Me.panlSystemConfiguration.Controls.Add(Me.txtConfigurationReserved3)
        Me.panlSystemConfiguration.Controls.Add(Me.BasicLabel1)
        Me.panlSystemConfiguration.Controls.Add(Me.lblMaxAnalogOutOutChannal)
        Me.panlSystemConfiguration.Controls.Add(Me.txtMaxAnalogOutOutsChannals)
        Me.panlSystemConfiguration.Controls.Add(Me.txtConfigurationReserved5)
        Me.panlSystemConfiguration.Controls.Add(Me.lbConfigurationReserved5)
        Me.panlSystemConfiguration.Controls.Add(Me.BasicLabel4)
        Me.panlSystemConfiguration.Controls.Add(Me.txtSystemFrequency)
        Me.panlSystemConfiguration.Controls.Add(Me.BasicLabel3)
        Me.panlSystemConfiguration.Controls.Add(Me.txtMaxAnalogOutOutsSettings)
        Me.panlSystemConfiguration.Controls.Add(Me.lbConfigurationReserved4)
        Me.panlSystemConfiguration.Controls.Add(Me.txtConfigurationReserved4)
        Me.panlSystemConfiguration.Controls.Add(Me.btnLoad)
        Me.panlSystemConfiguration.Controls.Add(Me.txtSettingsGroup)
        Me.panlSystemConfiguration.Controls.Add(Me.lbSettingsGroup)
        Me.panlSystemConfiguration.Controls.Add(Me.BasicLabel5)
        Me.panlSystemConfiguration.Controls.Add(Me.txtMaximumAnalogInput)
        Me.panlSystemConfiguration.Controls.Add(Me.lbConfigurationReserved2)
        Me.panlSystemConfiguration.Controls.Add(Me.txtLCDType)
        Me.panlSystemConfiguration.Controls.Add(Me.BasicLabel6)
        Me.panlSystemConfiguration.Controls.Add(Me.txtMaximumDigitalOutputs)
        Me.panlSystemConfiguration.Controls.Add(Me.lbPasswordLevel1)
        Me.panlSystemConfiguration.Controls.Add(Me.txtPasswordLevel1)
        Me.panlSystemConfiguration.Controls.Add(Me.lbFrimwareVersion)
        Me.panlSystemConfiguration.Controls.Add(Me.txtFrimwareVersion)
        Me.panlSystemConfiguration.Controls.Add(Me.lbMaximumDigitalInputs)
        Me.panlSystemConfiguration.Controls.Add(Me.txtMaximumDigitalInputs)
        Me.panlSystemConfiguration.Controls.Add(Me.lbCompactIEDModell)
        Me.panlSystemConfiguration.Controls.Add(Me.txtCompactIEDModem)
        Me.panlSystemConfiguration.Controls.Add(Me.lbPasswordLevel2)
        Me.panlSystemConfiguration.Controls.Add(Me.txtPasswordLevel2)
        Me.panlSystemConfiguration.AutoScroll = True
        Me.panlSystemConfiguration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panlSystemConfiguration.Name = "panlSystemConfiguration"
        '
        'txtDefault
        '
        Me.txtDefault.ComComponent = Me.ModbusTCP_IP
        Me.txtDefault.Name = "txtDefault"
        Me.txtDefault.PLCAddressWriteValue.PLCAddress = "40001"
        '
        'lblDefaultConfiguration
        '
        Me.lblDefaultConfiguration.ComComponent = Me.ModbusTCP_IP
        Me.lblDefaultConfiguration.Name = "lblDefaultConfiguration"
        '
        'lbConfigurationReserved3
        '
        Me.lbConfigurationReserved3.ComComponent = Me.ModbusTCP_IP
        Me.lbConfigurationReserved3.Name = "lbConfigurationReserved3"
        '
        'txtConfigurationReserved3
        '
        Me.txtConfigurationReserved3.ComComponent = Me.ModbusTCP_IP
        Me.txtConfigurationReserved3.Name = "txtConfigurationReserved3"
        Me.txtConfigurationReserved3.PLCAddressWriteValue.PLCAddress = "40014"
        '
        'BasicLabel1
        '
        Me.BasicLabel1.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel1.Name = "BasicLabel1"
        '
        'lblMaxAnalogOutOutChannal
        '
        Me.lblMaxAnalogOutOutChannal.Name = "lblMaxAnalogOutOutChannal"
        '
        'txtMaxAnalogOutOutsChannals
        '
        Me.txtMaxAnalogOutOutsChannals.ComComponent = Me.ModbusTCP_IP
        Me.txtMaxAnalogOutOutsChannals.Name = "txtMaxAnalogOutOutsChannals"
        Me.txtMaxAnalogOutOutsChannals.PLCAddressWriteValue.PLCAddress = "40010"
        '
        'txtConfigurationReserved5
        '
        Me.txtConfigurationReserved5.ComComponent = Me.ModbusTCP_IP
        Me.txtConfigurationReserved5.Name = "txtConfigurationReserved5"
        Me.txtConfigurationReserved5.PLCAddressWriteValue.PLCAddress = "40016"
        '
        'lbConfigurationReserved5
        '
        Me.lbConfigurationReserved5.ComComponent = Me.ModbusTCP_IP
        Me.lbConfigurationReserved5.Name = "lbConfigurationReserved5"
        '
        'BasicLabel4
        '
        Me.BasicLabel4.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel4.Name = "BasicLabel4"
        '
        'txtSystemFrequency
        '
        Me.txtSystemFrequency.ComComponent = Me.ModbusTCP_IP
        Me.txtSystemFrequency.Name = "txtSystemFrequency"
        Me.txtSystemFrequency.PLCAddressWriteValue.PLCAddress = "40011"
        '
        'BasicLabel3
        '
        Me.BasicLabel3.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel3.Name = "BasicLabel3"
        '
        'txtMaxAnalogOutOutsSettings
        '
        Me.txtMaxAnalogOutOutsSettings.ComComponent = Me.ModbusTCP_IP
        Me.txtMaxAnalogOutOutsSettings.Name = "txtMaxAnalogOutOutsSettings"
        Me.txtMaxAnalogOutOutsSettings.PLCAddressWriteValue.PLCAddress = "40009"
        '
        'lbConfigurationReserved4
        '
        Me.lbConfigurationReserved4.ComComponent = Me.ModbusTCP_IP
        Me.lbConfigurationReserved4.Name = "lbConfigurationReserved4"
        '
        'txtConfigurationReserved4
        '
        Me.txtConfigurationReserved4.ComComponent = Me.ModbusTCP_IP
        Me.txtConfigurationReserved4.Name = "txtConfigurationReserved4"
        Me.txtConfigurationReserved4.PLCAddressWriteValue.PLCAddress = "40015"
        '
        'btnLoad
        '
        Me.btnLoad.Name = "btnLoad"
        '
        'txtSettingsGroup
        '
        Me.txtSettingsGroup.ComComponent = Me.ModbusTCP_IP
        Me.txtSettingsGroup.Name = "txtSettingsGroup"
        Me.txtSettingsGroup.PLCAddressWriteValue.PLCAddress = "40012"
        '
        'lbSettingsGroup
        '
        Me.lbSettingsGroup.ComComponent = Me.ModbusTCP_IP
        Me.lbSettingsGroup.Name = "lbSettingsGroup"
        '
        'BasicLabel5
        '
        Me.BasicLabel5.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel5.Name = "BasicLabel5"
        '
        'txtMaximumAnalogInput
        '
        Me.txtMaximumAnalogInput.ComComponent = Me.ModbusTCP_IP
        Me.txtMaximumAnalogInput.Name = "txtMaximumAnalogInput"
        Me.txtMaximumAnalogInput.PLCAddressWriteValue.PLCAddress = "40008"
        '
        'lbConfigurationReserved2
        '
        Me.lbConfigurationReserved2.ComComponent = Me.ModbusTCP_IP
        Me.lbConfigurationReserved2.Name = "lbConfigurationReserved2"
        '
        'txtLCDType
        '
        Me.txtLCDType.ComComponent = Me.ModbusTCP_IP
        Me.txtLCDType.Name = "txtLCDType"
        Me.txtLCDType.PLCAddressWriteValue.PLCAddress = "40013"
        '
        'BasicLabel6
        '
        Me.BasicLabel6.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel6.Name = "BasicLabel6"
        '
        'txtMaximumDigitalOutputs
        '
        Me.txtMaximumDigitalOutputs.ComComponent = Me.ModbusTCP_IP
        Me.txtMaximumDigitalOutputs.Name = "txtMaximumDigitalOutputs"
        Me.txtMaximumDigitalOutputs.PLCAddressWriteValue.PLCAddress = "40007"
        '
        'lbPasswordLevel1
        '
        Me.lbPasswordLevel1.ComComponent = Me.ModbusTCP_IP
        Me.lbPasswordLevel1.Name = "lbPasswordLevel1"
        '
        'txtPasswordLevel1
        '
        Me.txtPasswordLevel1.ComComponent = Me.ModbusTCP_IP
        Me.txtPasswordLevel1.Name = "txtPasswordLevel1"
        Me.txtPasswordLevel1.PLCAddressWriteValue.PLCAddress = "40002"
        '
        'lbFrimwareVersion
        '
        Me.lbFrimwareVersion.ComComponent = Me.ModbusTCP_IP
        Me.lbFrimwareVersion.Name = "lbFrimwareVersion"
        '
        'txtFrimwareVersion
        '
        Me.txtFrimwareVersion.ComComponent = Me.ModbusTCP_IP
        Me.txtFrimwareVersion.Name = "txtFrimwareVersion"
        Me.txtFrimwareVersion.PLCAddressWriteValue.PLCAddress = "40005"
        '
        'lbMaximumDigitalInputs
        '
        Me.lbMaximumDigitalInputs.ComComponent = Me.ModbusTCP_IP
        Me.lbMaximumDigitalInputs.Name = "lbMaximumDigitalInputs"
        '
        'txtMaximumDigitalInputs
        '
        Me.txtMaximumDigitalInputs.ComComponent = Me.ModbusTCP_IP
        Me.txtMaximumDigitalInputs.Name = "txtMaximumDigitalInputs"
        Me.txtMaximumDigitalInputs.PLCAddressWriteValue.PLCAddress = "40006"
        '
        'lbCompactIEDModell
        '
        Me.lbCompactIEDModell.ComComponent = Me.ModbusTCP_IP
        Me.lbCompactIEDModell.Name = "lbCompactIEDModell"
        '
        'txtCompactIEDModem
        '
        Me.txtCompactIEDModem.ComComponent = Me.ModbusTCP_IP
        Me.txtCompactIEDModem.Name = "txtCompactIEDModem"
        Me.txtCompactIEDModem.PLCAddressWriteValue.PLCAddress = "40004"
        '
        'lbPasswordLevel2
        '
        Me.lbPasswordLevel2.ComComponent = Me.ModbusTCP_IP
        Me.lbPasswordLevel2.Name = "lbPasswordLevel2"
        '
        'txtPasswordLevel2
        '
        Me.txtPasswordLevel2.ComComponent = Me.ModbusTCP_IP
        Me.txtPasswordLevel2.Name = "txtPasswordLevel2"
        Me.txtPasswordLevel2.PLCAddressWriteValue.PLCAddress = "40003"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.panlcommunicationConfiguration)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "Communication Protocol"
        '
        'panlcommunicationConfiguration
        '
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtCommunicationReserved9)
        Me.panlcommunicationConfiguration.Controls.Add(Me.lblCommunicationReserved9)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtCommunicationReserved10)
        Me.panlcommunicationConfiguration.Controls.Add(Me.lblCommunicationReserved10)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtCommunicationReserved7)
        Me.panlcommunicationConfiguration.Controls.Add(Me.lblCommunicationReserved7)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtCommunicationReserved8)
        Me.panlcommunicationConfiguration.Controls.Add(Me.lblCommunicationReserved8)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtCommunicationReserved5)
        Me.panlcommunicationConfiguration.Controls.Add(Me.lblCommunicationReserved5)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtCommunicationReserved6)
        Me.panlcommunicationConfiguration.Controls.Add(Me.lblCommunicationReserved6)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtCommunicationReserved3)
        Me.panlcommunicationConfiguration.Controls.Add(Me.lblCommunicationReserved3)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtCommunicationReserved4)
        Me.panlcommunicationConfiguration.Controls.Add(Me.lblCommunicationReserved4)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtCommunicationReserved1)
        Me.panlcommunicationConfiguration.Controls.Add(Me.lblCommunicationReserved1)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtCommunicationReserved2)
        Me.panlcommunicationConfiguration.Controls.Add(Me.lblCommunicationReserved2)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtCAN_BR)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel41)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtCANADDRESS)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel42)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel35)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel36)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel37)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel38)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtLanGW0)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtLanGW1)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtLanGW2)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtLanGW3)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel39)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtLANKeepAliveTime)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel43)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtLANTCPListenPortNumber)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel27)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel32)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel33)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel34)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtLanSN0)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtLanSN1)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtLanSN2)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtLanSN3)
        Me.panlcommunicationConfiguration.Controls.Add(Me.lblLanIP3)
        Me.panlcommunicationConfiguration.Controls.Add(Me.lblLanIP2)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtLanIP3)
        Me.panlcommunicationConfiguration.Controls.Add(Me.lblLanIP1)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtLanIP2)
        Me.panlcommunicationConfiguration.Controls.Add(Me.lblLanIP0)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtLanIP1)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtLanIP0)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel26)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel25)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel24)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel23)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel22)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel21)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtLanMac5)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtLanMac4)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtLanMac0)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtLanMac1)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtLanMac2)
        Me.panlcommunicationConfiguration.Controls.Add(Me.txtLanMac3)
        Me.panlcommunicationConfiguration.Controls.Add(Me.cmbProtocol1)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel14)
        Me.panlcommunicationConfiguration.Controls.Add(Me.cmbStopBits1)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel7)
        Me.panlcommunicationConfiguration.Controls.Add(Me.cmbParity1)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel16)
        Me.panlcommunicationConfiguration.Controls.Add(Me.cmbBaudRate1)
        Me.panlcommunicationConfiguration.Controls.Add(Me.Label78)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel17)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel20)
        Me.panlcommunicationConfiguration.Controls.Add(Me.cmbBaudRate3)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel12)
        Me.panlcommunicationConfiguration.Controls.Add(Me.cmbParity3)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel13)
        Me.panlcommunicationConfiguration.Controls.Add(Me.cmbStopBits3)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel18)
        Me.panlcommunicationConfiguration.Controls.Add(Me.cmbProtocol3)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel19)
        Me.panlcommunicationConfiguration.Controls.Add(Me.cmbBaudRate2)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel8)
        Me.panlcommunicationConfiguration.Controls.Add(Me.cmbParity2)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel9)
        Me.panlcommunicationConfiguration.Controls.Add(Me.cmbStopBits2)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel10)
        Me.panlcommunicationConfiguration.Controls.Add(Me.cmbProtocol2)
        Me.panlcommunicationConfiguration.Controls.Add(Me.BasicLabel11)
        Me.panlcommunicationConfiguration.AutoScroll = True
        Me.panlcommunicationConfiguration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panlcommunicationConfiguration.Name = "panlcommunicationConfiguration"
        '
        'txtCommunicationReserved9
        '
        Me.txtCommunicationReserved9.ComComponent = Me.ModbusTCP_IP
        Me.txtCommunicationReserved9.Name = "txtCommunicationReserved9"
        Me.txtCommunicationReserved9.PLCAddressWriteValue.PLCAddress = "40060"
        '
        'lblCommunicationReserved9
        '
        Me.lblCommunicationReserved9.ComComponent = Me.ModbusTCP_IP
        Me.lblCommunicationReserved9.Name = "lblCommunicationReserved9"
        '
        'txtCommunicationReserved10
        '
        Me.txtCommunicationReserved10.ComComponent = Me.ModbusTCP_IP
        Me.txtCommunicationReserved10.Name = "txtCommunicationReserved10"
        Me.txtCommunicationReserved10.PLCAddressWriteValue.PLCAddress = "40061"
        '
        'lblCommunicationReserved10
        '
        Me.lblCommunicationReserved10.ComComponent = Me.ModbusTCP_IP
        Me.lblCommunicationReserved10.Name = "lblCommunicationReserved10"
        '
        'txtCommunicationReserved7
        '
        Me.txtCommunicationReserved7.ComComponent = Me.ModbusTCP_IP
        Me.txtCommunicationReserved7.Name = "txtCommunicationReserved7"
        Me.txtCommunicationReserved7.PLCAddressWriteValue.PLCAddress = "40058"
        '
        'lblCommunicationReserved7
        '
        Me.lblCommunicationReserved7.ComComponent = Me.ModbusTCP_IP
        Me.lblCommunicationReserved7.Name = "lblCommunicationReserved7"
        '
        'txtCommunicationReserved8
        '
        Me.txtCommunicationReserved8.ComComponent = Me.ModbusTCP_IP
        Me.txtCommunicationReserved8.Name = "txtCommunicationReserved8"
        Me.txtCommunicationReserved8.PLCAddressWriteValue.PLCAddress = "40059"
        '
        'lblCommunicationReserved8
        '
        Me.lblCommunicationReserved8.ComComponent = Me.ModbusTCP_IP
        Me.lblCommunicationReserved8.Name = "lblCommunicationReserved8"
        '
        'txtCommunicationReserved5
        '
        Me.txtCommunicationReserved5.ComComponent = Me.ModbusTCP_IP
        Me.txtCommunicationReserved5.Name = "txtCommunicationReserved5"
        Me.txtCommunicationReserved5.PLCAddressWriteValue.PLCAddress = "40056"
        '
        'lblCommunicationReserved5
        '
        Me.lblCommunicationReserved5.ComComponent = Me.ModbusTCP_IP
        Me.lblCommunicationReserved5.Name = "lblCommunicationReserved5"
        '
        'txtCommunicationReserved6
        '
        Me.txtCommunicationReserved6.ComComponent = Me.ModbusTCP_IP
        Me.txtCommunicationReserved6.Name = "txtCommunicationReserved6"
        Me.txtCommunicationReserved6.PLCAddressWriteValue.PLCAddress = "40057"
        '
        'lblCommunicationReserved6
        '
        Me.lblCommunicationReserved6.ComComponent = Me.ModbusTCP_IP
        Me.lblCommunicationReserved6.Name = "lblCommunicationReserved6"
        '
        'txtCommunicationReserved3
        '
        Me.txtCommunicationReserved3.ComComponent = Me.ModbusTCP_IP
        Me.txtCommunicationReserved3.Name = "txtCommunicationReserved3"
        Me.txtCommunicationReserved3.PLCAddressWriteValue.PLCAddress = "40054"
        '
        'lblCommunicationReserved3
        '
        Me.lblCommunicationReserved3.ComComponent = Me.ModbusTCP_IP
        Me.lblCommunicationReserved3.Name = "lblCommunicationReserved3"
        '
        'txtCommunicationReserved4
        '
        Me.txtCommunicationReserved4.ComComponent = Me.ModbusTCP_IP
        Me.txtCommunicationReserved4.Name = "txtCommunicationReserved4"
        Me.txtCommunicationReserved4.PLCAddressWriteValue.PLCAddress = "40055"
        '
        'lblCommunicationReserved4
        '
        Me.lblCommunicationReserved4.ComComponent = Me.ModbusTCP_IP
        Me.lblCommunicationReserved4.Name = "lblCommunicationReserved4"
        '
        'txtCommunicationReserved1
        '
        Me.txtCommunicationReserved1.ComComponent = Me.ModbusTCP_IP
        Me.txtCommunicationReserved1.Name = "txtCommunicationReserved1"
        Me.txtCommunicationReserved1.PLCAddressWriteValue.PLCAddress = "40052"
        '
        'lblCommunicationReserved1
        '
        Me.lblCommunicationReserved1.ComComponent = Me.ModbusTCP_IP
        Me.lblCommunicationReserved1.Name = "lblCommunicationReserved1"
        '
        'txtCommunicationReserved2
        '
        Me.txtCommunicationReserved2.ComComponent = Me.ModbusTCP_IP
        Me.txtCommunicationReserved2.Name = "txtCommunicationReserved2"
        Me.txtCommunicationReserved2.PLCAddressWriteValue.PLCAddress = "40053"
        '
        'lblCommunicationReserved2
        '
        Me.lblCommunicationReserved2.ComComponent = Me.ModbusTCP_IP
        Me.lblCommunicationReserved2.Name = "lblCommunicationReserved2"
        '
        'txtCAN_BR
        '
        Me.txtCAN_BR.ComComponent = Me.ModbusTCP_IP
        Me.txtCAN_BR.Name = "txtCAN_BR"
        Me.txtCAN_BR.PLCAddressWriteValue.PLCAddress = "40050"
        '
        'BasicLabel41
        '
        Me.BasicLabel41.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel41.Name = "BasicLabel41"
        '
        'txtCANADDRESS
        '
        Me.txtCANADDRESS.ComComponent = Me.ModbusTCP_IP
        Me.txtCANADDRESS.Name = "txtCANADDRESS"
        Me.txtCANADDRESS.PLCAddressWriteValue.PLCAddress = "40051"
        '
        'BasicLabel42
        '
        Me.BasicLabel42.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel42.Name = "BasicLabel42"
        '
        'BasicLabel35
        '
        Me.BasicLabel35.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel35.Name = "BasicLabel35"
        '
        'BasicLabel36
        '
        Me.BasicLabel36.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel36.Name = "BasicLabel36"
        '
        'BasicLabel37
        '
        Me.BasicLabel37.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel37.Name = "BasicLabel37"
        '
        'BasicLabel38
        '
        Me.BasicLabel38.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel38.Name = "BasicLabel38"
        '
        'txtLanGW0
        '
        Me.txtLanGW0.ComComponent = Me.ModbusTCP_IP
        Me.txtLanGW0.Name = "txtLanGW0"
        Me.txtLanGW0.PLCAddressWriteValue.PLCAddress = "40044"
        '
        'txtLanGW1
        '
        Me.txtLanGW1.ComComponent = Me.ModbusTCP_IP
        Me.txtLanGW1.Name = "txtLanGW1"
        Me.txtLanGW1.PLCAddressWriteValue.PLCAddress = "40045"
        '
        'txtLanGW2
        '
        Me.txtLanGW2.ComComponent = Me.ModbusTCP_IP
        Me.txtLanGW2.Name = "txtLanGW2"
        Me.txtLanGW2.PLCAddressWriteValue.PLCAddress = "40046"
        '
        'txtLanGW3
        '
        Me.txtLanGW3.ComComponent = Me.ModbusTCP_IP
        Me.txtLanGW3.Name = "txtLanGW3"
        Me.txtLanGW3.PLCAddressWriteValue.PLCAddress = "40047"
        '
        'BasicLabel39
        '
        Me.BasicLabel39.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel39.Name = "BasicLabel39"
        '
        'txtLANKeepAliveTime
        '
        Me.txtLANKeepAliveTime.ComComponent = Me.ModbusTCP_IP
        Me.txtLANKeepAliveTime.Name = "txtLANKeepAliveTime"
        Me.txtLANKeepAliveTime.PLCAddressWriteValue.PLCAddress = "40049"
        '
        'BasicLabel43
        '
        Me.BasicLabel43.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel43.Name = "BasicLabel43"
        '
        'txtLANTCPListenPortNumber
        '
        Me.txtLANTCPListenPortNumber.ComComponent = Me.ModbusTCP_IP
        Me.txtLANTCPListenPortNumber.Name = "txtLANTCPListenPortNumber"
        Me.txtLANTCPListenPortNumber.PLCAddressWriteValue.PLCAddress = "40048"
        '
        'BasicLabel27
        '
        Me.BasicLabel27.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel27.Name = "BasicLabel27"
        '
        'BasicLabel32
        '
        Me.BasicLabel32.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel32.Name = "BasicLabel32"
        '
        'BasicLabel33
        '
        Me.BasicLabel33.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel33.Name = "BasicLabel33"
        '
        'BasicLabel34
        '
        Me.BasicLabel34.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel34.Name = "BasicLabel34"
        '
        'txtLanSN0
        '
        Me.txtLanSN0.ComComponent = Me.ModbusTCP_IP
        Me.txtLanSN0.Name = "txtLanSN0"
        Me.txtLanSN0.PLCAddressWriteValue.PLCAddress = "40040"
        '
        'txtLanSN1
        '
        Me.txtLanSN1.ComComponent = Me.ModbusTCP_IP
        Me.txtLanSN1.Name = "txtLanSN1"
        Me.txtLanSN1.PLCAddressWriteValue.PLCAddress = "40041"
        '
        'txtLanSN2
        '
        Me.txtLanSN2.ComComponent = Me.ModbusTCP_IP
        Me.txtLanSN2.Name = "txtLanSN2"
        Me.txtLanSN2.PLCAddressWriteValue.PLCAddress = "40042"
        '
        'txtLanSN3
        '
        Me.txtLanSN3.ComComponent = Me.ModbusTCP_IP
        Me.txtLanSN3.Name = "txtLanSN3"
        Me.txtLanSN3.PLCAddressWriteValue.PLCAddress = "40043"
        '
        'lblLanIP3
        '
        Me.lblLanIP3.ComComponent = Me.ModbusTCP_IP
        Me.lblLanIP3.Name = "lblLanIP3"
        '
        'lblLanIP2
        '
        Me.lblLanIP2.ComComponent = Me.ModbusTCP_IP
        Me.lblLanIP2.Name = "lblLanIP2"
        '
        'txtLanIP3
        '
        Me.txtLanIP3.ComComponent = Me.ModbusTCP_IP
        Me.txtLanIP3.Name = "txtLanIP3"
        Me.txtLanIP3.PLCAddressWriteValue.PLCAddress = "40039"
        '
        'lblLanIP1
        '
        Me.lblLanIP1.ComComponent = Me.ModbusTCP_IP
        Me.lblLanIP1.Name = "lblLanIP1"
        '
        'txtLanIP2
        '
        Me.txtLanIP2.ComComponent = Me.ModbusTCP_IP
        Me.txtLanIP2.Name = "txtLanIP2"
        Me.txtLanIP2.PLCAddressWriteValue.PLCAddress = "40038"
        '
        'lblLanIP0
        '
        Me.lblLanIP0.ComComponent = Me.ModbusTCP_IP
        Me.lblLanIP0.Name = "lblLanIP0"
        '
        'txtLanIP1
        '
        Me.txtLanIP1.ComComponent = Me.ModbusTCP_IP
        Me.txtLanIP1.Name = "txtLanIP1"
        Me.txtLanIP1.PLCAddressWriteValue.PLCAddress = "40037"
        '
        'txtLanIP0
        '
        Me.txtLanIP0.ComComponent = Me.ModbusTCP_IP
        Me.txtLanIP0.Name = "txtLanIP0"
        Me.txtLanIP0.PLCAddressWriteValue.PLCAddress = "40036"
        '
        'BasicLabel26
        '
        Me.BasicLabel26.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel26.Name = "BasicLabel26"
        '
        'BasicLabel25
        '
        Me.BasicLabel25.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel25.Name = "BasicLabel25"
        '
        'BasicLabel24
        '
        Me.BasicLabel24.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel24.Name = "BasicLabel24"
        '
        'BasicLabel23
        '
        Me.BasicLabel23.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel23.Name = "BasicLabel23"
        '
        'BasicLabel22
        '
        Me.BasicLabel22.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel22.Name = "BasicLabel22"
        '
        'BasicLabel21
        '
        Me.BasicLabel21.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel21.Name = "BasicLabel21"
        '
        'txtLanMac5
        '
        Me.txtLanMac5.ComComponent = Me.ModbusTCP_IP
        Me.txtLanMac5.Name = "txtLanMac5"
        Me.txtLanMac5.PLCAddressWriteValue.PLCAddress = "40035"
        '
        'txtLanMac4
        '
        Me.txtLanMac4.ComComponent = Me.ModbusTCP_IP
        Me.txtLanMac4.Name = "txtLanMac4"
        Me.txtLanMac4.PLCAddressWriteValue.PLCAddress = "40034"
        '
        'txtLanMac0
        '
        Me.txtLanMac0.ComComponent = Me.ModbusTCP_IP
        Me.txtLanMac0.Name = "txtLanMac0"
        Me.txtLanMac0.PLCAddressWriteValue.PLCAddress = "40030"
        '
        'txtLanMac1
        '
        Me.txtLanMac1.ComComponent = Me.ModbusTCP_IP
        Me.txtLanMac1.Name = "txtLanMac1"
        Me.txtLanMac1.PLCAddressWriteValue.PLCAddress = "40031"
        '
        'txtLanMac2
        '
        Me.txtLanMac2.ComComponent = Me.ModbusTCP_IP
        Me.txtLanMac2.Name = "txtLanMac2"
        Me.txtLanMac2.PLCAddressWriteValue.PLCAddress = "40032"
        '
        'txtLanMac3
        '
        Me.txtLanMac3.ComComponent = Me.ModbusTCP_IP
        Me.txtLanMac3.Name = "txtLanMac3"
        Me.txtLanMac3.PLCAddressWriteValue.PLCAddress = "40033"
        '
        'cmbProtocol1
        '
        Me.cmbProtocol1.Name = "cmbProtocol1"
        '
        'BasicLabel14
        '
        Me.BasicLabel14.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel14.Name = "BasicLabel14"
        '
        'cmbStopBits1
        '
        Me.cmbStopBits1.Name = "cmbStopBits1"
        '
        'BasicLabel7
        '
        Me.BasicLabel7.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel7.Name = "BasicLabel7"
        '
        'cmbParity1
        '
        Me.cmbParity1.Name = "cmbParity1"
        '
        'BasicLabel16
        '
        Me.BasicLabel16.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel16.Name = "BasicLabel16"
        '
        'cmbBaudRate1
        '
        Me.cmbBaudRate1.Name = "cmbBaudRate1"
        Me.cmbBaudRate1.Items.AddRange(New Object() {"1200", "9600", "19200", "38400"})
        '
        'Label78
        '
        Me.Label78.Name = "Label78"
        '
        'BasicLabel17
        '
        Me.BasicLabel17.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel17.Name = "BasicLabel17"
        '
        'BasicLabel20
        '
        Me.BasicLabel20.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel20.Name = "BasicLabel20"
        '
        'cmbBaudRate3
        '
        Me.cmbBaudRate3.Name = "cmbBaudRate3"
        Me.cmbBaudRate3.Items.AddRange(New Object() {"1200", "9600", "19200", "38400"})
        '
        'BasicLabel12
        '
        Me.BasicLabel12.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel12.Name = "BasicLabel12"
        '
        'cmbParity3
        '
        Me.cmbParity3.Name = "cmbParity3"
        '
        'BasicLabel13
        '
        Me.BasicLabel13.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel13.Name = "BasicLabel13"
        '
        'cmbStopBits3
        '
        Me.cmbStopBits3.Name = "cmbStopBits3"
        '
        'BasicLabel18
        '
        Me.BasicLabel18.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel18.Name = "BasicLabel18"
        '
        'cmbProtocol3
        '
        Me.cmbProtocol3.Name = "cmbProtocol3"
        '
        'BasicLabel19
        '
        Me.BasicLabel19.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel19.Name = "BasicLabel19"
        '
        'cmbBaudRate2
        '
        Me.cmbBaudRate2.Name = "cmbBaudRate2"
        Me.cmbBaudRate2.Items.AddRange(New Object() {"1200", "9600", "19200", "38400"})
        '
        'BasicLabel8
        '
        Me.BasicLabel8.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel8.Name = "BasicLabel8"
        '
        'cmbParity2
        '
        Me.cmbParity2.Name = "cmbParity2"
        '
        'BasicLabel9
        '
        Me.BasicLabel9.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel9.Name = "BasicLabel9"
        '
        'cmbStopBits2
        '
        Me.cmbStopBits2.Name = "cmbStopBits2"
        '
        'BasicLabel10
        '
        Me.BasicLabel10.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel10.Name = "BasicLabel10"
        '
        'cmbProtocol2
        '
        Me.cmbProtocol2.Name = "cmbProtocol2"
        '
        'BasicLabel11
        '
        Me.BasicLabel11.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel11.Name = "BasicLabel11"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.panlNP3_IEC)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "DNP3"
        '
        'panlNP3_IEC
        '
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPMasterAddress)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPMasterAddress)
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPReserved10)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPReserved10)
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPLinkStatusPeriod)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPLinkStatusPeriod)
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPReserved9)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPReserved9)
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPALTimeout)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPALTimeout)
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPReserved8)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPReserved8)
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPFragmentSize)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPFragmentSize)
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPReserved7)
        Me.panlNP3_IEC.Controls.Add(Me.Label65)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPReserved7)
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPUnsolicitedRetry)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPUnsolicitedRetry)
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPReserved6)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPReserved6)
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPDLLConfirm)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPDLLConfirm)
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPReserved5)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPReserved5)
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPDLLTimeout)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPDllTimeout)
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPReserved4)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPReserved4)
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPDLLRetry)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPDLLRetry)
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPReserved3)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPReserved3)
        Me.panlNP3_IEC.Controls.Add(Me.BasicLabel47)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPInitialUnsolicitedMessage)
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPReserved2)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPReserved2)
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPSlaveAddress)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPSlaveAddress)
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPAnalogInputDefaultVariation)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPAnalogInputDefaultVariation)
        Me.panlNP3_IEC.Controls.Add(Me.BasicLabel46)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPUnsolicitedMAXEvents)
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPUsePort)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPUsePort)
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPUnsolicitedEventsDelay)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPUnsolicitedEventsDelay)
        Me.panlNP3_IEC.Controls.Add(Me.lblDNPSelectTimeout)
        Me.panlNP3_IEC.Controls.Add(Me.txtDNPSelectTimeout)
        Me.panlNP3_IEC.AutoScroll = True
        Me.panlNP3_IEC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panlNP3_IEC.Name = "panlNP3_IEC"
        '
        'lblDNPMasterAddress
        '
        Me.lblDNPMasterAddress.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPMasterAddress.Name = "lblDNPMasterAddress"
        '
        'txtDNPMasterAddress
        '
        Me.txtDNPMasterAddress.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPMasterAddress.Name = "txtDNPMasterAddress"
        Me.txtDNPMasterAddress.PLCAddressWriteValue.PLCAddress = "40062"
        '
        'lblDNPReserved10
        '
        Me.lblDNPReserved10.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPReserved10.Name = "lblDNPReserved10"
        '
        'txtDNPReserved10
        '
        Me.txtDNPReserved10.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPReserved10.Name = "txtDNPReserved10"
        Me.txtDNPReserved10.PLCAddressWriteValue.PLCAddress = "40085"
        '
        'lblDNPLinkStatusPeriod
        '
        Me.lblDNPLinkStatusPeriod.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPLinkStatusPeriod.Name = "lblDNPLinkStatusPeriod"
        '
        'txtDNPLinkStatusPeriod
        '
        Me.txtDNPLinkStatusPeriod.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPLinkStatusPeriod.Name = "txtDNPLinkStatusPeriod"
        Me.txtDNPLinkStatusPeriod.PLCAddressWriteValue.PLCAddress = "40075"
        '
        'lblDNPReserved9
        '
        Me.lblDNPReserved9.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPReserved9.Name = "lblDNPReserved9"
        '
        'txtDNPReserved9
        '
        Me.txtDNPReserved9.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPReserved9.Name = "txtDNPReserved9"
        Me.txtDNPReserved9.PLCAddressWriteValue.PLCAddress = "40084"
        '
        'lblDNPALTimeout
        '
        Me.lblDNPALTimeout.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPALTimeout.Name = "lblDNPALTimeout"
        '
        'txtDNPALTimeout
        '
        Me.txtDNPALTimeout.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPALTimeout.Name = "txtDNPALTimeout"
        Me.txtDNPALTimeout.PLCAddressWriteValue.PLCAddress = "40069"
        '
        'lblDNPReserved8
        '
        Me.lblDNPReserved8.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPReserved8.Name = "lblDNPReserved8"
        '
        'txtDNPReserved8
        '
        Me.txtDNPReserved8.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPReserved8.Name = "txtDNPReserved8"
        Me.txtDNPReserved8.PLCAddressWriteValue.PLCAddress = "40083"
        '
        'lblDNPFragmentSize
        '
        Me.lblDNPFragmentSize.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPFragmentSize.Name = "lblDNPFragmentSize"
        '
        'txtDNPFragmentSize
        '
        Me.txtDNPFragmentSize.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPFragmentSize.Name = "txtDNPFragmentSize"
        Me.txtDNPFragmentSize.PLCAddressWriteValue.PLCAddress = "40074"
        '
        'lblDNPReserved7
        '
        Me.lblDNPReserved7.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPReserved7.Name = "lblDNPReserved7"
        '
        'Label65
        '
        Me.Label65.Name = "Label65"
        '
        'txtDNPReserved7
        '
        Me.txtDNPReserved7.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPReserved7.Name = "txtDNPReserved7"
        Me.txtDNPReserved7.PLCAddressWriteValue.PLCAddress = "40082"
        '
        'lblDNPUnsolicitedRetry
        '
        Me.lblDNPUnsolicitedRetry.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPUnsolicitedRetry.Name = "lblDNPUnsolicitedRetry"
        '
        'txtDNPUnsolicitedRetry
        '
        Me.txtDNPUnsolicitedRetry.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPUnsolicitedRetry.Name = "txtDNPUnsolicitedRetry"
        Me.txtDNPUnsolicitedRetry.PLCAddressWriteValue.PLCAddress = "40068"
        '
        'lblDNPReserved6
        '
        Me.lblDNPReserved6.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPReserved6.Name = "lblDNPReserved6"
        '
        'txtDNPReserved6
        '
        Me.txtDNPReserved6.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPReserved6.Name = "txtDNPReserved6"
        Me.txtDNPReserved6.PLCAddressWriteValue.PLCAddress = "40081"
        '
        'lblDNPDLLConfirm
        '
        Me.lblDNPDLLConfirm.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPDLLConfirm.Name = "lblDNPDLLConfirm"
        '
        'txtDNPDLLConfirm
        '
        Me.txtDNPDLLConfirm.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPDLLConfirm.Name = "txtDNPDLLConfirm"
        Me.txtDNPDLLConfirm.PLCAddressWriteValue.PLCAddress = "40066"
        '
        'lblDNPReserved5
        '
        Me.lblDNPReserved5.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPReserved5.Name = "lblDNPReserved5"
        '
        'txtDNPReserved5
        '
        Me.txtDNPReserved5.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPReserved5.Name = "txtDNPReserved5"
        Me.txtDNPReserved5.PLCAddressWriteValue.PLCAddress = "40080"
        '
        'lblDNPDLLTimeout
        '
        Me.lblDNPDLLTimeout.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPDLLTimeout.Name = "lblDNPDLLTimeout"
        '
        'txtDNPDllTimeout
        '
        Me.txtDNPDllTimeout.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPDllTimeout.Name = "txtDNPDllTimeout"
        Me.txtDNPDllTimeout.PLCAddressWriteValue.PLCAddress = "40067"
        '
        'lblDNPReserved4
        '
        Me.lblDNPReserved4.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPReserved4.Name = "lblDNPReserved4"
        '
        'txtDNPReserved4
        '
        Me.txtDNPReserved4.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPReserved4.Name = "txtDNPReserved4"
        Me.txtDNPReserved4.PLCAddressWriteValue.PLCAddress = "40079"
        '
        'lblDNPDLLRetry
        '
        Me.lblDNPDLLRetry.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPDLLRetry.Name = "lblDNPDLLRetry"
        '
        'txtDNPDLLRetry
        '
        Me.txtDNPDLLRetry.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPDLLRetry.Name = "txtDNPDLLRetry"
        Me.txtDNPDLLRetry.PLCAddressWriteValue.PLCAddress = "40065"
        '
        'lblDNPReserved3
        '
        Me.lblDNPReserved3.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPReserved3.Name = "lblDNPReserved3"
        '
        'txtDNPReserved3
        '
        Me.txtDNPReserved3.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPReserved3.Name = "txtDNPReserved3"
        Me.txtDNPReserved3.PLCAddressWriteValue.PLCAddress = "40078"
        '
        'BasicLabel47
        '
        Me.BasicLabel47.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel47.Name = "BasicLabel47"
        '
        'txtDNPInitialUnsolicitedMessage
        '
        Me.txtDNPInitialUnsolicitedMessage.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPInitialUnsolicitedMessage.Name = "txtDNPInitialUnsolicitedMessage"
        Me.txtDNPInitialUnsolicitedMessage.PLCAddressWriteValue.PLCAddress = "40070"
        '
        'lblDNPReserved2
        '
        Me.lblDNPReserved2.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPReserved2.Name = "lblDNPReserved2"
        '
        'txtDNPReserved2
        '
        Me.txtDNPReserved2.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPReserved2.Name = "txtDNPReserved2"
        Me.txtDNPReserved2.PLCAddressWriteValue.PLCAddress = "40077"
        '
        'lblDNPSlaveAddress
        '
        Me.lblDNPSlaveAddress.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPSlaveAddress.Name = "lblDNPSlaveAddress"
        '
        'txtDNPSlaveAddress
        '
        Me.txtDNPSlaveAddress.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPSlaveAddress.Name = "txtDNPSlaveAddress"
        Me.txtDNPSlaveAddress.PLCAddressWriteValue.PLCAddress = "40063"
        '
        'lblDNPAnalogInputDefaultVariation
        '
        Me.lblDNPAnalogInputDefaultVariation.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPAnalogInputDefaultVariation.Name = "lblDNPAnalogInputDefaultVariation"
        '
        'txtDNPAnalogInputDefaultVariation
        '
        Me.txtDNPAnalogInputDefaultVariation.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPAnalogInputDefaultVariation.Name = "txtDNPAnalogInputDefaultVariation"
        Me.txtDNPAnalogInputDefaultVariation.PLCAddressWriteValue.PLCAddress = "40076"
        '
        'BasicLabel46
        '
        Me.BasicLabel46.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel46.Name = "BasicLabel46"
        '
        'txtDNPUnsolicitedMAXEvents
        '
        Me.txtDNPUnsolicitedMAXEvents.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPUnsolicitedMAXEvents.Name = "txtDNPUnsolicitedMAXEvents"
        Me.txtDNPUnsolicitedMAXEvents.PLCAddressWriteValue.PLCAddress = "40071"
        '
        'lblDNPUsePort
        '
        Me.lblDNPUsePort.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPUsePort.Name = "lblDNPUsePort"
        '
        'txtDNPUsePort
        '
        Me.txtDNPUsePort.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPUsePort.Name = "txtDNPUsePort"
        Me.txtDNPUsePort.PLCAddressWriteValue.PLCAddress = "40064"
        '
        'lblDNPUnsolicitedEventsDelay
        '
        Me.lblDNPUnsolicitedEventsDelay.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPUnsolicitedEventsDelay.Name = "lblDNPUnsolicitedEventsDelay"
        '
        'txtDNPUnsolicitedEventsDelay
        '
        Me.txtDNPUnsolicitedEventsDelay.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPUnsolicitedEventsDelay.Name = "txtDNPUnsolicitedEventsDelay"
        Me.txtDNPUnsolicitedEventsDelay.PLCAddressWriteValue.PLCAddress = "40072"
        '
        'lblDNPSelectTimeout
        '
        Me.lblDNPSelectTimeout.ComComponent = Me.ModbusTCP_IP
        Me.lblDNPSelectTimeout.Name = "lblDNPSelectTimeout"
        '
        'txtDNPSelectTimeout
        '
        Me.txtDNPSelectTimeout.ComComponent = Me.ModbusTCP_IP
        Me.txtDNPSelectTimeout.Name = "txtDNPSelectTimeout"
        Me.txtDNPSelectTimeout.PLCAddressWriteValue.PLCAddress = "40073"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.PanlOfButtons)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Text = "DI/AI Table"
        '
        'PanlOfButtons
        '
        Me.PanlOfButtons.Controls.Add(Me.PanlAI_DI)
        Me.PanlOfButtons.Controls.Add(Me.panlDI_AI)
        Me.PanlOfButtons.Controls.Add(Me.PanlDI)
        Me.PanlOfButtons.AutoScroll = True
        Me.PanlOfButtons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanlOfButtons.Name = "PanlOfButtons"
        '
        'panlDI_AI
        '
        Me.panlDI_AI.Controls.Add(Me.Button400)
        Me.panlDI_AI.Controls.Add(Me.Button401)
        Me.panlDI_AI.Controls.Add(Me.Button402)
        Me.panlDI_AI.Controls.Add(Me.Button403)
        Me.panlDI_AI.Controls.Add(Me.Button404)
        Me.panlDI_AI.Controls.Add(Me.Button405)
        Me.panlDI_AI.Controls.Add(Me.Button406)
        Me.panlDI_AI.Controls.Add(Me.Button407)
        Me.panlDI_AI.Controls.Add(Me.Button408)
        Me.panlDI_AI.Controls.Add(Me.Button409)
        Me.panlDI_AI.Controls.Add(Me.Button410)
        Me.panlDI_AI.Controls.Add(Me.Button411)
        Me.panlDI_AI.Controls.Add(Me.Button412)
        Me.panlDI_AI.Controls.Add(Me.Button413)
        Me.panlDI_AI.Controls.Add(Me.Button414)
        Me.panlDI_AI.AutoSize = True
        Me.panlDI_AI.Name = "panlDI_AI"
        CType(Me.panlDI_AI, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Button412
        '
        Me.Button412.Name = "Button412"
        Me.Button412.Text = TabelPage(12)
        '
        'Button408
        '
        Me.Button408.Name = "Button408"
        Me.Button408.Text = TabelPage(8)
        '
        'Button411
        '
        Me.Button411.Name = "Button411"
        Me.Button411.Text = TabelPage(11)
        '
        'Button401
        '
        Me.Button401.Name = "Button401"
        Me.Button401.Text = TabelPage(1)
        '
        'Button414
        '
        Me.Button414.Name = "Button414"
        Me.Button414.Text = TabelPage(14)
        '
        'Button413
        '
        Me.Button413.Name = "Button413"
        Me.Button413.Text = TabelPage(13)
        '
        'Button410
        '
        Me.Button410.Name = "Button410"
        Me.Button410.Text = TabelPage(10)
        '
        'Button402
        '
        Me.Button402.Name = "Button402"
        Me.Button402.Text = TabelPage(2)
        '
        'Button400
        '
        Me.Button400.Name = "Button400"
        Me.Button400.Text = TabelPage(0)
        '
        'Button409
        '
        Me.Button409.Name = "Button409"
        Me.Button409.Text = TabelPage(9)
        '
        'Button407
        '
        Me.Button407.Name = "Button407"
        Me.Button407.Text = TabelPage(7)
        '
        'Button404
        '
        Me.Button404.Name = "Button404"
        Me.Button404.Text = TabelPage(4)
        '
        'Button406
        '
        Me.Button406.Name = "Button406"
        Me.Button406.Text = TabelPage(6)
        '
        'Button405
        '
        Me.Button405.Name = "Button405"
        Me.Button405.Text = TabelPage(5)
        '
        'Button403
        '
        Me.Button403.Name = "Button403"
        Me.Button403.Text = TabelPage(3)
        '
        'PanlDI
        '
        Me.PanlDI.Controls.Add(Me.Panel800)
        Me.PanlDI.Controls.Add(Me.Panel801)
        Me.PanlDI.Controls.Add(Me.Panel802)
        Me.PanlDI.Controls.Add(Me.Panel803)
        Me.PanlDI.Controls.Add(Me.Panel804)
        Me.PanlDI.Controls.Add(Me.Panel805)
        Me.PanlDI.Controls.Add(Me.Panel806)
        Me.PanlDI.Controls.Add(Me.Panel807)
        Me.PanlDI.Controls.Add(Me.Panel808)
        Me.PanlDI.Controls.Add(Me.Panel809)
        Me.PanlDI.Controls.Add(Me.Panel810)
        Me.PanlDI.Controls.Add(Me.Panel811)
        Me.PanlDI.Controls.Add(Me.Panel812)
        Me.PanlDI.Controls.Add(Me.Panel813)
        Me.PanlDI.Controls.Add(Me.Panel814)
        Me.PanlDI.Controls.Add(Me.Panel815)
        Me.PanlDI.Controls.Add(Me.Panel816)
        Me.PanlDI.Controls.Add(Me.Panel817)
        Me.PanlDI.Controls.Add(Me.Panel818)
        Me.PanlDI.Controls.Add(Me.Panel819)
        Me.PanlDI.Controls.Add(Me.Panel820)
        Me.PanlDI.Controls.Add(Me.Panel821)
        Me.PanlDI.Controls.Add(Me.Panel822)
        Me.PanlDI.Controls.Add(Me.Panel823)
        Me.PanlDI.Controls.Add(Me.Panel824)
        Me.PanlDI.Controls.Add(Me.Panel825)
        Me.PanlDI.Controls.Add(Me.Panel826)
        Me.PanlDI.Controls.Add(Me.Panel827)
        Me.PanlDI.Controls.Add(Me.Panel828)
        Me.PanlDI.Controls.Add(Me.Panel829)
        Me.PanlDI.Controls.Add(Me.Panel830)
        Me.PanlDI.Controls.Add(Me.Panel831)
        Me.PanlDI.Controls.Add(Me.Panel832)
        Me.PanlDI.Controls.Add(Me.Panel833)
        Me.PanlDI.Controls.Add(Me.Panel834)
        Me.PanlDI.Controls.Add(Me.Panel835)
        Me.PanlDI.Controls.Add(Me.Panel836)
        Me.PanlDI.Controls.Add(Me.Panel837)
        Me.PanlDI.Controls.Add(Me.Panel838)
        Me.PanlDI.Controls.Add(Me.Panel839)
        Me.PanlDI.Controls.Add(Me.Panel840)
        Me.PanlDI.Controls.Add(Me.Panel841)
        Me.PanlDI.Controls.Add(Me.Panel842)
        Me.PanlDI.Controls.Add(Me.Panel843)
        Me.PanlDI.Controls.Add(Me.Panel844)
        Me.PanlDI.Controls.Add(Me.Panel845)
        Me.PanlDI.Controls.Add(Me.Panel846)
        Me.PanlDI.Controls.Add(Me.Panel847)
        Me.PanlDI.Controls.Add(Me.Panel848)
        Me.PanlDI.Controls.Add(Me.Panel849)
        Me.PanlDI.Controls.Add(Me.Panel850)
        Me.PanlDI.Controls.Add(Me.Panel851)
        Me.PanlDI.Controls.Add(Me.Panel852)
        Me.PanlDI.Controls.Add(Me.Panel853)
        Me.PanlDI.Controls.Add(Me.Panel854)
        Me.PanlDI.Controls.Add(Me.Panel855)
        Me.PanlDI.Controls.Add(Me.Panel856)
        Me.PanlDI.Controls.Add(Me.Panel857)
        Me.PanlDI.Controls.Add(Me.Panel858)
        Me.PanlDI.Controls.Add(Me.Panel859)
        Me.PanlDI.Controls.Add(Me.Panel860)
        Me.PanlDI.Controls.Add(Me.Panel861)
        Me.PanlDI.Controls.Add(Me.Panel862)
        Me.PanlDI.Controls.Add(Me.Panel863)
        Me.PanlDI.Controls.Add(Me.Panel864)
        Me.PanlDI.Controls.Add(Me.Panel865)
        Me.PanlDI.Controls.Add(Me.Panel866)
        Me.PanlDI.Controls.Add(Me.Panel867)
        Me.PanlDI.Controls.Add(Me.Panel868)
        Me.PanlDI.Controls.Add(Me.Panel869)
        Me.PanlDI.Controls.Add(Me.Panel870)
        Me.PanlDI.Controls.Add(Me.Panel871)
        Me.PanlDI.Controls.Add(Me.Panel872)
        Me.PanlDI.Controls.Add(Me.Panel873)
        Me.PanlDI.Controls.Add(Me.Panel874)
        Me.PanlDI.Controls.Add(Me.Panel875)
        Me.PanlDI.Controls.Add(Me.Panel876)
        Me.PanlDI.Controls.Add(Me.Panel877)
        Me.PanlDI.Controls.Add(Me.Panel878)
        Me.PanlDI.Controls.Add(Me.Panel879)
        Me.PanlDI.Controls.Add(Me.Panel880)
        Me.PanlDI.Controls.Add(Me.Panel881)
        Me.PanlDI.Controls.Add(Me.Panel882)
        Me.PanlDI.Controls.Add(Me.Panel883)
        Me.PanlDI.Controls.Add(Me.Panel884)
        Me.PanlDI.Controls.Add(Me.Panel885)
        Me.PanlDI.Controls.Add(Me.Panel886)
        Me.PanlDI.Controls.Add(Me.Panel887)
        Me.PanlDI.Controls.Add(Me.Panel888)
        Me.PanlDI.Controls.Add(Me.Panel889)
        Me.PanlDI.Controls.Add(Me.Panel890)
        Me.PanlDI.Controls.Add(Me.Panel891)
        Me.PanlDI.Controls.Add(Me.Panel892)
        Me.PanlDI.Controls.Add(Me.Panel893)
        Me.PanlDI.Controls.Add(Me.Panel894)
        Me.PanlDI.Controls.Add(Me.Panel895)
        Me.PanlDI.Controls.Add(Me.Panel896)
        Me.PanlDI.Controls.Add(Me.Panel897)
        Me.PanlDI.Controls.Add(Me.Panel898)
        Me.PanlDI.Controls.Add(Me.Panel899)
        Me.PanlDI.Controls.Add(Me.Panel900)
        Me.PanlDI.Controls.Add(Me.Panel901)
        Me.PanlDI.Controls.Add(Me.Panel902)
        Me.PanlDI.Controls.Add(Me.Panel903)
        Me.PanlDI.Controls.Add(Me.Panel904)
        Me.PanlDI.Controls.Add(Me.Panel905)
        Me.PanlDI.Controls.Add(Me.Panel906)
        Me.PanlDI.Controls.Add(Me.Panel907)
        Me.PanlDI.Controls.Add(Me.Panel908)
        Me.PanlDI.Controls.Add(Me.Panel909)
        Me.PanlDI.Controls.Add(Me.Panel910)
        Me.PanlDI.Controls.Add(Me.Panel911)
        Me.PanlDI.AutoSize = True
        CType(Me.PanlDI, System.Windows.Forms.FlowLayoutPanel).FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.PanlDI.Name = "PanlDI"
        CType(Me.PanlDI, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Panel911
        '
        Me.Panel911.Controls.Add(Me.Label711)
        Me.Panel911.Controls.Add(Me.label511)
        Me.Panel911.Controls.Add(Me.RadioButton223)
        Me.Panel911.Controls.Add(Me.RadioButton224)
        Me.Panel911.Controls.Add(Me.btnInv112)
        Me.Panel911.AutoSize = True
        Me.Panel911.Name = "Panel911"
        CType(Me.Panel911, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv112
        '
        Me.btnInv112.Name = "btnInv112"
        '
        'Label711
        '
        Me.Label711.Name = "Label711"
        '
        'label511
        '
        Me.label511.Name = "label511"
        '
        'RadioButton223
        '
        Me.RadioButton223.Name = "RadioButton223"
        '
        'RadioButton224
        '
        Me.RadioButton224.Name = "RadioButton224"
        '
        'Panel910
        '
        Me.Panel910.Controls.Add(Me.Label710)
        Me.Panel910.Controls.Add(Me.label510)
        Me.Panel910.Controls.Add(Me.RadioButton221)
        Me.Panel910.Controls.Add(Me.RadioButton222)
        Me.Panel910.Controls.Add(Me.btnInv111)
        Me.Panel910.AutoSize = True
        Me.Panel910.Name = "Panel910"
        CType(Me.Panel910, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv111
        '
        Me.btnInv111.Name = "btnInv111"
        '
        'Label710
        '
        Me.Label710.Name = "Label710"
        '
        'label510
        '
        Me.label510.Name = "label510"
        '
        'RadioButton221
        '
        Me.RadioButton221.Name = "RadioButton221"
        '
        'RadioButton222
        '
        Me.RadioButton222.Name = "RadioButton222"
        '
        'Panel909
        '
        Me.Panel909.Controls.Add(Me.Label709)
        Me.Panel909.Controls.Add(Me.label509)
        Me.Panel909.Controls.Add(Me.RadioButton219)
        Me.Panel909.Controls.Add(Me.RadioButton220)
        Me.Panel909.Controls.Add(Me.btnInv110)
        Me.Panel909.AutoSize = True
        Me.Panel909.Name = "Panel909"
        CType(Me.Panel909, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv110
        '
        Me.btnInv110.Name = "btnInv110"
        '
        'Label709
        '
        Me.Label709.Name = "Label709"
        '
        'label509
        '
        Me.label509.Name = "label509"
        '
        'RadioButton219
        '
        Me.RadioButton219.Name = "RadioButton219"
        '
        'RadioButton220
        '
        Me.RadioButton220.Name = "RadioButton220"
        '
        'Panel908
        '
        Me.Panel908.Controls.Add(Me.Label708)
        Me.Panel908.Controls.Add(Me.label508)
        Me.Panel908.Controls.Add(Me.RadioButton217)
        Me.Panel908.Controls.Add(Me.RadioButton218)
        Me.Panel908.Controls.Add(Me.btnInv109)
        Me.Panel908.AutoSize = True
        Me.Panel908.Name = "Panel908"
        CType(Me.Panel908, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv109
        '
        Me.btnInv109.Name = "btnInv109"
        '
        'Label708
        '
        Me.Label708.Name = "Label708"
        '
        'label508
        '
        Me.label508.Name = "label508"
        '
        'RadioButton217
        '
        Me.RadioButton217.Name = "RadioButton217"
        '
        'RadioButton218
        '
        Me.RadioButton218.Name = "RadioButton218"
        '
        'Panel907
        '
        Me.Panel907.Controls.Add(Me.Label707)
        Me.Panel907.Controls.Add(Me.label507)
        Me.Panel907.Controls.Add(Me.RadioButton215)
        Me.Panel907.Controls.Add(Me.RadioButton216)
        Me.Panel907.Controls.Add(Me.btnInv108)
        Me.Panel907.AutoSize = True
        Me.Panel907.Name = "Panel907"
        CType(Me.Panel907, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv108
        '
        Me.btnInv108.Name = "btnInv108"
        '
        'Label707
        '
        Me.Label707.Name = "Label707"
        '
        'label507
        '
        Me.label507.Name = "label507"
        '
        'RadioButton215
        '
        Me.RadioButton215.Name = "RadioButton215"
        '
        'RadioButton216
        '
        Me.RadioButton216.Name = "RadioButton216"
        '
        'Panel906
        '
        Me.Panel906.Controls.Add(Me.Label706)
        Me.Panel906.Controls.Add(Me.label506)
        Me.Panel906.Controls.Add(Me.RadioButton213)
        Me.Panel906.Controls.Add(Me.RadioButton214)
        Me.Panel906.Controls.Add(Me.btnInv107)
        Me.Panel906.AutoSize = True
        Me.Panel906.Name = "Panel906"
        CType(Me.Panel906, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv107
        '
        Me.btnInv107.Name = "btnInv107"
        '
        'Label706
        '
        Me.Label706.Name = "Label706"
        '
        'label506
        '
        Me.label506.Name = "label506"
        '
        'RadioButton213
        '
        Me.RadioButton213.Name = "RadioButton213"
        '
        'RadioButton214
        '
        Me.RadioButton214.Name = "RadioButton214"
        '
        'Panel905
        '
        Me.Panel905.Controls.Add(Me.Label705)
        Me.Panel905.Controls.Add(Me.label505)
        Me.Panel905.Controls.Add(Me.RadioButton211)
        Me.Panel905.Controls.Add(Me.RadioButton212)
        Me.Panel905.Controls.Add(Me.btnInv106)
        Me.Panel905.AutoSize = True
        Me.Panel905.Name = "Panel905"
        CType(Me.Panel905, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv106
        '
        Me.btnInv106.Name = "btnInv106"
        '
        'Label705
        '
        Me.Label705.Name = "Label705"
        '
        'label505
        '
        Me.label505.Name = "label505"
        '
        'RadioButton211
        '
        Me.RadioButton211.Name = "RadioButton211"
        '
        'RadioButton212
        '
        Me.RadioButton212.Name = "RadioButton212"
        '
        'Panel904
        '
        Me.Panel904.Controls.Add(Me.Label704)
        Me.Panel904.Controls.Add(Me.label504)
        Me.Panel904.Controls.Add(Me.RadioButton209)
        Me.Panel904.Controls.Add(Me.RadioButton210)
        Me.Panel904.Controls.Add(Me.btnInv105)
        Me.Panel904.AutoSize = True
        Me.Panel904.Name = "Panel904"
        CType(Me.Panel904, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv105
        '
        Me.btnInv105.Name = "btnInv105"
        '
        'Label704
        '
        Me.Label704.Name = "Label704"
        '
        'label504
        '
        Me.label504.Name = "label504"
        '
        'RadioButton209
        '
        Me.RadioButton209.Name = "RadioButton209"
        '
        'RadioButton210
        '
        Me.RadioButton210.Name = "RadioButton210"
        '
        'Panel903
        '
        Me.Panel903.Controls.Add(Me.Label703)
        Me.Panel903.Controls.Add(Me.label503)
        Me.Panel903.Controls.Add(Me.RadioButton207)
        Me.Panel903.Controls.Add(Me.RadioButton208)
        Me.Panel903.Controls.Add(Me.btnInv104)
        Me.Panel903.AutoSize = True
        Me.Panel903.Name = "Panel903"
        CType(Me.Panel903, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv104
        '
        Me.btnInv104.Name = "btnInv104"
        '
        'Label703
        '
        Me.Label703.Name = "Label703"
        '
        'label503
        '
        Me.label503.Name = "label503"
        '
        'RadioButton207
        '
        Me.RadioButton207.Name = "RadioButton207"
        '
        'RadioButton208
        '
        Me.RadioButton208.Name = "RadioButton208"
        '
        'Panel902
        '
        Me.Panel902.Controls.Add(Me.Label702)
        Me.Panel902.Controls.Add(Me.label502)
        Me.Panel902.Controls.Add(Me.RadioButton205)
        Me.Panel902.Controls.Add(Me.RadioButton206)
        Me.Panel902.Controls.Add(Me.btnInv103)
        Me.Panel902.AutoSize = True
        Me.Panel902.Name = "Panel902"
        CType(Me.Panel902, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv103
        '
        Me.btnInv103.Name = "btnInv103"
        '
        'Label702
        '
        Me.Label702.Name = "Label702"
        '
        'label502
        '
        Me.label502.Name = "label502"
        '
        'RadioButton205
        '
        Me.RadioButton205.Name = "RadioButton205"
        '
        'RadioButton206
        '
        Me.RadioButton206.Name = "RadioButton206"
        '
        'Panel901
        '
        Me.Panel901.Controls.Add(Me.Label701)
        Me.Panel901.Controls.Add(Me.label501)
        Me.Panel901.Controls.Add(Me.RadioButton203)
        Me.Panel901.Controls.Add(Me.RadioButton204)
        Me.Panel901.Controls.Add(Me.btnInv102)
        Me.Panel901.AutoSize = True
        Me.Panel901.Name = "Panel901"
        CType(Me.Panel901, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv102
        '
        Me.btnInv102.Name = "btnInv102"
        '
        'Label701
        '
        Me.Label701.Name = "Label701"
        '
        'label501
        '
        Me.label501.Name = "label501"
        '
        'RadioButton203
        '
        Me.RadioButton203.Name = "RadioButton203"
        '
        'RadioButton204
        '
        Me.RadioButton204.Name = "RadioButton204"
        '
        'Panel900
        '
        Me.Panel900.Controls.Add(Me.Label700)
        Me.Panel900.Controls.Add(Me.label500)
        Me.Panel900.Controls.Add(Me.RadioButton201)
        Me.Panel900.Controls.Add(Me.RadioButton202)
        Me.Panel900.Controls.Add(Me.btnInv101)
        Me.Panel900.AutoSize = True
        Me.Panel900.Name = "Panel900"
        CType(Me.Panel900, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv101
        '
        Me.btnInv101.Name = "btnInv101"
        '
        'Label700
        '
        Me.Label700.Name = "Label700"
        '
        'label500
        '
        Me.label500.Name = "label500"
        '
        'RadioButton201
        '
        Me.RadioButton201.Name = "RadioButton201"
        '
        'RadioButton202
        '
        Me.RadioButton202.Name = "RadioButton202"
        '
        'Panel899
        '
        Me.Panel899.Controls.Add(Me.Label699)
        Me.Panel899.Controls.Add(Me.label499)
        Me.Panel899.Controls.Add(Me.RadioButton199)
        Me.Panel899.Controls.Add(Me.RadioButton200)
        Me.Panel899.Controls.Add(Me.btnInv100)
        Me.Panel899.AutoSize = True
        Me.Panel899.Name = "Panel899"
        CType(Me.Panel899, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv100
        '
        Me.btnInv100.Name = "btnInv100"
        '
        'Label699
        '
        Me.Label699.Name = "Label699"
        '
        'label499
        '
        Me.label499.Name = "label499"
        '
        'RadioButton199
        '
        Me.RadioButton199.Name = "RadioButton199"
        '
        'RadioButton200
        '
        Me.RadioButton200.Name = "RadioButton200"
        '
        'Panel898
        '
        Me.Panel898.Controls.Add(Me.Label698)
        Me.Panel898.Controls.Add(Me.label498)
        Me.Panel898.Controls.Add(Me.RadioButton197)
        Me.Panel898.Controls.Add(Me.RadioButton198)
        Me.Panel898.Controls.Add(Me.btnInv99)
        Me.Panel898.AutoSize = True
        Me.Panel898.Name = "Panel898"
        CType(Me.Panel898, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv99
        '
        Me.btnInv99.Name = "btnInv99"
        '
        'Label698
        '
        Me.Label698.Name = "Label698"
        '
        'label498
        '
        Me.label498.Name = "label498"
        '
        'RadioButton197
        '
        Me.RadioButton197.Name = "RadioButton197"
        '
        'RadioButton198
        '
        Me.RadioButton198.Name = "RadioButton198"
        '
        'Panel897
        '
        Me.Panel897.Controls.Add(Me.Label697)
        Me.Panel897.Controls.Add(Me.label497)
        Me.Panel897.Controls.Add(Me.RadioButton195)
        Me.Panel897.Controls.Add(Me.RadioButton196)
        Me.Panel897.Controls.Add(Me.btnInv98)
        Me.Panel897.AutoSize = True
        Me.Panel897.Name = "Panel897"
        CType(Me.Panel897, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv98
        '
        Me.btnInv98.Name = "btnInv98"
        '
        'Label697
        '
        Me.Label697.Name = "Label697"
        '
        'label497
        '
        Me.label497.Name = "label497"
        '
        'RadioButton195
        '
        Me.RadioButton195.Name = "RadioButton195"
        '
        'RadioButton196
        '
        Me.RadioButton196.Name = "RadioButton196"
        '
        'Panel896
        '
        Me.Panel896.Controls.Add(Me.Label696)
        Me.Panel896.Controls.Add(Me.label496)
        Me.Panel896.Controls.Add(Me.RadioButton193)
        Me.Panel896.Controls.Add(Me.RadioButton194)
        Me.Panel896.Controls.Add(Me.btnInv97)
        Me.Panel896.AutoSize = True
        Me.Panel896.Name = "Panel896"
        CType(Me.Panel896, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv97
        '
        Me.btnInv97.Name = "btnInv97"
        '
        'Label696
        '
        Me.Label696.Name = "Label696"
        '
        'label496
        '
        Me.label496.Name = "label496"
        '
        'RadioButton193
        '
        Me.RadioButton193.Name = "RadioButton193"
        '
        'RadioButton194
        '
        Me.RadioButton194.Name = "RadioButton194"
        '
        'Panel895
        '
        Me.Panel895.Controls.Add(Me.Label695)
        Me.Panel895.Controls.Add(Me.label495)
        Me.Panel895.Controls.Add(Me.RadioButton191)
        Me.Panel895.Controls.Add(Me.RadioButton192)
        Me.Panel895.Controls.Add(Me.btnInv96)
        Me.Panel895.AutoSize = True
        Me.Panel895.Name = "Panel895"
        CType(Me.Panel895, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv96
        '
        Me.btnInv96.Name = "btnInv96"
        '
        'Label695
        '
        Me.Label695.Name = "Label695"
        '
        'label495
        '
        Me.label495.Name = "label495"
        '
        'RadioButton191
        '
        Me.RadioButton191.Name = "RadioButton191"
        '
        'RadioButton192
        '
        Me.RadioButton192.Name = "RadioButton192"
        '
        'Panel894
        '
        Me.Panel894.Controls.Add(Me.Label694)
        Me.Panel894.Controls.Add(Me.label494)
        Me.Panel894.Controls.Add(Me.RadioButton189)
        Me.Panel894.Controls.Add(Me.RadioButton190)
        Me.Panel894.Controls.Add(Me.btnInv95)
        Me.Panel894.AutoSize = True
        Me.Panel894.Name = "Panel894"
        CType(Me.Panel894, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv95
        '
        Me.btnInv95.Name = "btnInv95"
        '
        'Label694
        '
        Me.Label694.Name = "Label694"
        '
        'label494
        '
        Me.label494.Name = "label494"
        '
        'RadioButton189
        '
        Me.RadioButton189.Name = "RadioButton189"
        '
        'RadioButton190
        '
        Me.RadioButton190.Name = "RadioButton190"
        '
        'Panel893
        '
        Me.Panel893.Controls.Add(Me.Label693)
        Me.Panel893.Controls.Add(Me.label493)
        Me.Panel893.Controls.Add(Me.RadioButton187)
        Me.Panel893.Controls.Add(Me.RadioButton188)
        Me.Panel893.Controls.Add(Me.btnInv94)
        Me.Panel893.AutoSize = True
        Me.Panel893.Name = "Panel893"
        CType(Me.Panel893, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv94
        '
        Me.btnInv94.Name = "btnInv94"
        '
        'Label693
        '
        Me.Label693.Name = "Label693"
        '
        'label493
        '
        Me.label493.Name = "label493"
        '
        'RadioButton187
        '
        Me.RadioButton187.Name = "RadioButton187"
        '
        'RadioButton188
        '
        Me.RadioButton188.Name = "RadioButton188"
        '
        'Panel892
        '
        Me.Panel892.Controls.Add(Me.Label692)
        Me.Panel892.Controls.Add(Me.label492)
        Me.Panel892.Controls.Add(Me.RadioButton185)
        Me.Panel892.Controls.Add(Me.RadioButton186)
        Me.Panel892.Controls.Add(Me.btnInv93)
        Me.Panel892.AutoSize = True
        Me.Panel892.Name = "Panel892"
        CType(Me.Panel892, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv93
        '
        Me.btnInv93.Name = "btnInv93"
        '
        'Label692
        '
        Me.Label692.Name = "Label692"
        '
        'label492
        '
        Me.label492.Name = "label492"
        '
        'RadioButton185
        '
        Me.RadioButton185.Name = "RadioButton185"
        '
        'RadioButton186
        '
        Me.RadioButton186.Name = "RadioButton186"
        '
        'Panel891
        '
        Me.Panel891.Controls.Add(Me.Label691)
        Me.Panel891.Controls.Add(Me.label491)
        Me.Panel891.Controls.Add(Me.RadioButton183)
        Me.Panel891.Controls.Add(Me.RadioButton184)
        Me.Panel891.Controls.Add(Me.btnInv92)
        Me.Panel891.AutoSize = True
        Me.Panel891.Name = "Panel891"
        CType(Me.Panel891, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv92
        '
        Me.btnInv92.Name = "btnInv92"
        '
        'Label691
        '
        Me.Label691.Name = "Label691"
        '
        'label491
        '
        Me.label491.Name = "label491"
        '
        'RadioButton183
        '
        Me.RadioButton183.Name = "RadioButton183"
        '
        'RadioButton184
        '
        Me.RadioButton184.Name = "RadioButton184"
        '
        'Panel890
        '
        Me.Panel890.Controls.Add(Me.Label690)
        Me.Panel890.Controls.Add(Me.label490)
        Me.Panel890.Controls.Add(Me.RadioButton181)
        Me.Panel890.Controls.Add(Me.RadioButton182)
        Me.Panel890.Controls.Add(Me.btnInv91)
        Me.Panel890.AutoSize = True
        Me.Panel890.Name = "Panel890"
        CType(Me.Panel890, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv91
        '
        Me.btnInv91.Name = "btnInv91"
        '
        'Label690
        '
        Me.Label690.Name = "Label690"
        '
        'label490
        '
        Me.label490.Name = "label490"
        '
        'RadioButton181
        '
        Me.RadioButton181.Name = "RadioButton181"
        '
        'RadioButton182
        '
        Me.RadioButton182.Name = "RadioButton182"
        '
        'Panel889
        '
        Me.Panel889.Controls.Add(Me.Label689)
        Me.Panel889.Controls.Add(Me.label489)
        Me.Panel889.Controls.Add(Me.RadioButton179)
        Me.Panel889.Controls.Add(Me.RadioButton180)
        Me.Panel889.Controls.Add(Me.btnInv90)
        Me.Panel889.AutoSize = True
        Me.Panel889.Name = "Panel889"
        CType(Me.Panel889, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv90
        '
        Me.btnInv90.Name = "btnInv90"
        '
        'Label689
        '
        Me.Label689.Name = "Label689"
        '
        'label489
        '
        Me.label489.Name = "label489"
        '
        'RadioButton179
        '
        Me.RadioButton179.Name = "RadioButton179"
        '
        'RadioButton180
        '
        Me.RadioButton180.Name = "RadioButton180"
        '
        'Panel888
        '
        Me.Panel888.Controls.Add(Me.Label688)
        Me.Panel888.Controls.Add(Me.label488)
        Me.Panel888.Controls.Add(Me.RadioButton177)
        Me.Panel888.Controls.Add(Me.RadioButton178)
        Me.Panel888.Controls.Add(Me.btnInv89)
        Me.Panel888.AutoSize = True
        Me.Panel888.Name = "Panel888"
        CType(Me.Panel888, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv89
        '
        Me.btnInv89.Name = "btnInv89"
        '
        'Label688
        '
        Me.Label688.Name = "Label688"
        '
        'label488
        '
        Me.label488.Name = "label488"
        '
        'RadioButton177
        '
        Me.RadioButton177.Name = "RadioButton177"
        '
        'RadioButton178
        '
        Me.RadioButton178.Name = "RadioButton178"
        '
        'Panel887
        '
        Me.Panel887.Controls.Add(Me.Label687)
        Me.Panel887.Controls.Add(Me.label487)
        Me.Panel887.Controls.Add(Me.RadioButton175)
        Me.Panel887.Controls.Add(Me.RadioButton176)
        Me.Panel887.Controls.Add(Me.btnInv88)
        Me.Panel887.AutoSize = True
        Me.Panel887.Name = "Panel887"
        CType(Me.Panel887, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv88
        '
        Me.btnInv88.Name = "btnInv88"
        '
        'Label687
        '
        Me.Label687.Name = "Label687"
        '
        'label487
        '
        Me.label487.Name = "label487"
        '
        'RadioButton175
        '
        Me.RadioButton175.Name = "RadioButton175"
        '
        'RadioButton176
        '
        Me.RadioButton176.Name = "RadioButton176"
        '
        'Panel886
        '
        Me.Panel886.Controls.Add(Me.Label686)
        Me.Panel886.Controls.Add(Me.label486)
        Me.Panel886.Controls.Add(Me.RadioButton173)
        Me.Panel886.Controls.Add(Me.RadioButton174)
        Me.Panel886.Controls.Add(Me.btnInv87)
        Me.Panel886.AutoSize = True
        Me.Panel886.Name = "Panel886"
        CType(Me.Panel886, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv87
        '
        Me.btnInv87.Name = "btnInv87"
        '
        'Label686
        '
        Me.Label686.Name = "Label686"
        '
        'label486
        '
        Me.label486.Name = "label486"
        '
        'RadioButton173
        '
        Me.RadioButton173.Name = "RadioButton173"
        '
        'RadioButton174
        '
        Me.RadioButton174.Name = "RadioButton174"
        '
        'Panel885
        '
        Me.Panel885.Controls.Add(Me.Label685)
        Me.Panel885.Controls.Add(Me.label485)
        Me.Panel885.Controls.Add(Me.RadioButton171)
        Me.Panel885.Controls.Add(Me.RadioButton172)
        Me.Panel885.Controls.Add(Me.btnInv86)
        Me.Panel885.AutoSize = True
        Me.Panel885.Name = "Panel885"
        CType(Me.Panel885, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv86
        '
        Me.btnInv86.Name = "btnInv86"
        '
        'Label685
        '
        Me.Label685.Name = "Label685"
        '
        'label485
        '
        Me.label485.Name = "label485"
        '
        'RadioButton171
        '
        Me.RadioButton171.Name = "RadioButton171"
        '
        'RadioButton172
        '
        Me.RadioButton172.Name = "RadioButton172"
        '
        'Panel884
        '
        Me.Panel884.Controls.Add(Me.Label684)
        Me.Panel884.Controls.Add(Me.label484)
        Me.Panel884.Controls.Add(Me.RadioButton169)
        Me.Panel884.Controls.Add(Me.RadioButton170)
        Me.Panel884.Controls.Add(Me.btnInv85)
        Me.Panel884.AutoSize = True
        Me.Panel884.Name = "Panel884"
        CType(Me.Panel884, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv85
        '
        Me.btnInv85.Name = "btnInv85"
        '
        'Label684
        '
        Me.Label684.Name = "Label684"
        '
        'label484
        '
        Me.label484.Name = "label484"
        '
        'RadioButton169
        '
        Me.RadioButton169.Name = "RadioButton169"
        '
        'RadioButton170
        '
        Me.RadioButton170.Name = "RadioButton170"
        '
        'Panel883
        '
        Me.Panel883.Controls.Add(Me.Label683)
        Me.Panel883.Controls.Add(Me.label483)
        Me.Panel883.Controls.Add(Me.RadioButton167)
        Me.Panel883.Controls.Add(Me.RadioButton168)
        Me.Panel883.Controls.Add(Me.btnInv84)
        Me.Panel883.AutoSize = True
        Me.Panel883.Name = "Panel883"
        CType(Me.Panel883, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv84
        '
        Me.btnInv84.Name = "btnInv84"
        '
        'Label683
        '
        Me.Label683.Name = "Label683"
        '
        'label483
        '
        Me.label483.Name = "label483"
        '
        'RadioButton167
        '
        Me.RadioButton167.Name = "RadioButton167"
        '
        'RadioButton168
        '
        Me.RadioButton168.Name = "RadioButton168"
        '
        'Panel882
        '
        Me.Panel882.Controls.Add(Me.Label682)
        Me.Panel882.Controls.Add(Me.label482)
        Me.Panel882.Controls.Add(Me.RadioButton165)
        Me.Panel882.Controls.Add(Me.RadioButton166)
        Me.Panel882.Controls.Add(Me.btnInv83)
        Me.Panel882.AutoSize = True
        Me.Panel882.Name = "Panel882"
        CType(Me.Panel882, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv83
        '
        Me.btnInv83.Name = "btnInv83"
        '
        'Label682
        '
        Me.Label682.Name = "Label682"
        '
        'label482
        '
        Me.label482.Name = "label482"
        '
        'RadioButton165
        '
        Me.RadioButton165.Name = "RadioButton165"
        '
        'RadioButton166
        '
        Me.RadioButton166.Name = "RadioButton166"
        '
        'Panel881
        '
        Me.Panel881.Controls.Add(Me.Label681)
        Me.Panel881.Controls.Add(Me.label481)
        Me.Panel881.Controls.Add(Me.RadioButton163)
        Me.Panel881.Controls.Add(Me.RadioButton164)
        Me.Panel881.Controls.Add(Me.btnInv82)
        Me.Panel881.AutoSize = True
        Me.Panel881.Name = "Panel881"
        CType(Me.Panel881, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv82
        '
        Me.btnInv82.Name = "btnInv82"
        '
        'Label681
        '
        Me.Label681.Name = "Label681"
        '
        'label481
        '
        Me.label481.Name = "label481"
        '
        'RadioButton163
        '
        Me.RadioButton163.Name = "RadioButton163"
        '
        'RadioButton164
        '
        Me.RadioButton164.Name = "RadioButton164"
        '
        'Panel880
        '
        Me.Panel880.Controls.Add(Me.Label680)
        Me.Panel880.Controls.Add(Me.label480)
        Me.Panel880.Controls.Add(Me.RadioButton161)
        Me.Panel880.Controls.Add(Me.RadioButton162)
        Me.Panel880.Controls.Add(Me.btnInv81)
        Me.Panel880.AutoSize = True
        Me.Panel880.Name = "Panel880"
        CType(Me.Panel880, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv81
        '
        Me.btnInv81.Name = "btnInv81"
        '
        'Label680
        '
        Me.Label680.Name = "Label680"
        '
        'label480
        '
        Me.label480.Name = "label480"
        '
        'RadioButton161
        '
        Me.RadioButton161.Name = "RadioButton161"
        '
        'RadioButton162
        '
        Me.RadioButton162.Name = "RadioButton162"
        '
        'Panel879
        '
        Me.Panel879.Controls.Add(Me.Label679)
        Me.Panel879.Controls.Add(Me.label479)
        Me.Panel879.Controls.Add(Me.RadioButton159)
        Me.Panel879.Controls.Add(Me.RadioButton160)
        Me.Panel879.Controls.Add(Me.btnInv80)
        Me.Panel879.AutoSize = True
        Me.Panel879.Name = "Panel879"
        CType(Me.Panel879, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv80
        '
        Me.btnInv80.Name = "btnInv80"
        '
        'Label679
        '
        Me.Label679.Name = "Label679"
        '
        'label479
        '
        Me.label479.Name = "label479"
        '
        'RadioButton159
        '
        Me.RadioButton159.Name = "RadioButton159"
        '
        'RadioButton160
        '
        Me.RadioButton160.Name = "RadioButton160"
        '
        'Panel878
        '
        Me.Panel878.Controls.Add(Me.Label678)
        Me.Panel878.Controls.Add(Me.label478)
        Me.Panel878.Controls.Add(Me.RadioButton157)
        Me.Panel878.Controls.Add(Me.RadioButton158)
        Me.Panel878.Controls.Add(Me.btnInv79)
        Me.Panel878.AutoSize = True
        Me.Panel878.Name = "Panel878"
        CType(Me.Panel878, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv79
        '
        Me.btnInv79.Name = "btnInv79"
        '
        'Label678
        '
        Me.Label678.Name = "Label678"
        '
        'label478
        '
        Me.label478.Name = "label478"
        '
        'RadioButton157
        '
        Me.RadioButton157.Name = "RadioButton157"
        '
        'RadioButton158
        '
        Me.RadioButton158.Name = "RadioButton158"
        '
        'Panel877
        '
        Me.Panel877.Controls.Add(Me.Label677)
        Me.Panel877.Controls.Add(Me.label477)
        Me.Panel877.Controls.Add(Me.RadioButton155)
        Me.Panel877.Controls.Add(Me.RadioButton156)
        Me.Panel877.Controls.Add(Me.btnInv78)
        Me.Panel877.AutoSize = True
        Me.Panel877.Name = "Panel877"
        CType(Me.Panel877, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv78
        '
        Me.btnInv78.Name = "btnInv78"
        '
        'Label677
        '
        Me.Label677.Name = "Label677"
        '
        'label477
        '
        Me.label477.Name = "label477"
        '
        'RadioButton155
        '
        Me.RadioButton155.Name = "RadioButton155"
        '
        'RadioButton156
        '
        Me.RadioButton156.Name = "RadioButton156"
        '
        'Panel876
        '
        Me.Panel876.Controls.Add(Me.Label676)
        Me.Panel876.Controls.Add(Me.label476)
        Me.Panel876.Controls.Add(Me.RadioButton153)
        Me.Panel876.Controls.Add(Me.RadioButton154)
        Me.Panel876.Controls.Add(Me.btnInv77)
        Me.Panel876.AutoSize = True
        Me.Panel876.Name = "Panel876"
        CType(Me.Panel876, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv77
        '
        Me.btnInv77.Name = "btnInv77"
        '
        'Label676
        '
        Me.Label676.Name = "Label676"
        '
        'label476
        '
        Me.label476.Name = "label476"
        '
        'RadioButton153
        '
        Me.RadioButton153.Name = "RadioButton153"
        '
        'RadioButton154
        '
        Me.RadioButton154.Name = "RadioButton154"
        '
        'Panel875
        '
        Me.Panel875.Controls.Add(Me.Label675)
        Me.Panel875.Controls.Add(Me.label475)
        Me.Panel875.Controls.Add(Me.RadioButton151)
        Me.Panel875.Controls.Add(Me.RadioButton152)
        Me.Panel875.Controls.Add(Me.btnInv76)
        Me.Panel875.AutoSize = True
        Me.Panel875.Name = "Panel875"
        CType(Me.Panel875, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv76
        '
        Me.btnInv76.Name = "btnInv76"
        '
        'Label675
        '
        Me.Label675.Name = "Label675"
        '
        'label475
        '
        Me.label475.Name = "label475"
        '
        'RadioButton151
        '
        Me.RadioButton151.Name = "RadioButton151"
        '
        'RadioButton152
        '
        Me.RadioButton152.Name = "RadioButton152"
        '
        'Panel874
        '
        Me.Panel874.Controls.Add(Me.Label674)
        Me.Panel874.Controls.Add(Me.label474)
        Me.Panel874.Controls.Add(Me.RadioButton149)
        Me.Panel874.Controls.Add(Me.RadioButton150)
        Me.Panel874.Controls.Add(Me.btnInv75)
        Me.Panel874.AutoSize = True
        Me.Panel874.Name = "Panel874"
        CType(Me.Panel874, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv75
        '
        Me.btnInv75.Name = "btnInv75"
        '
        'Label674
        '
        Me.Label674.Name = "Label674"
        '
        'label474
        '
        Me.label474.Name = "label474"
        '
        'RadioButton149
        '
        Me.RadioButton149.Name = "RadioButton149"
        '
        'RadioButton150
        '
        Me.RadioButton150.Name = "RadioButton150"
        '
        'Panel873
        '
        Me.Panel873.Controls.Add(Me.Label673)
        Me.Panel873.Controls.Add(Me.label473)
        Me.Panel873.Controls.Add(Me.RadioButton147)
        Me.Panel873.Controls.Add(Me.RadioButton148)
        Me.Panel873.Controls.Add(Me.btnInv74)
        Me.Panel873.AutoSize = True
        Me.Panel873.Name = "Panel873"
        CType(Me.Panel873, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv74
        '
        Me.btnInv74.Name = "btnInv74"
        '
        'Label673
        '
        Me.Label673.Name = "Label673"
        '
        'label473
        '
        Me.label473.Name = "label473"
        '
        'RadioButton147
        '
        Me.RadioButton147.Name = "RadioButton147"
        '
        'RadioButton148
        '
        Me.RadioButton148.Name = "RadioButton148"
        '
        'Panel872
        '
        Me.Panel872.Controls.Add(Me.Label672)
        Me.Panel872.Controls.Add(Me.label472)
        Me.Panel872.Controls.Add(Me.RadioButton145)
        Me.Panel872.Controls.Add(Me.RadioButton146)
        Me.Panel872.Controls.Add(Me.btnInv73)
        Me.Panel872.AutoSize = True
        Me.Panel872.Name = "Panel872"
        CType(Me.Panel872, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv73
        '
        Me.btnInv73.Name = "btnInv73"
        '
        'Label672
        '
        Me.Label672.Name = "Label672"
        '
        'label472
        '
        Me.label472.Name = "label472"
        '
        'RadioButton145
        '
        Me.RadioButton145.Name = "RadioButton145"
        '
        'RadioButton146
        '
        Me.RadioButton146.Name = "RadioButton146"
        '
        'Panel871
        '
        Me.Panel871.Controls.Add(Me.Label671)
        Me.Panel871.Controls.Add(Me.label471)
        Me.Panel871.Controls.Add(Me.RadioButton143)
        Me.Panel871.Controls.Add(Me.RadioButton144)
        Me.Panel871.Controls.Add(Me.btnInv72)
        Me.Panel871.AutoSize = True
        Me.Panel871.Name = "Panel871"
        CType(Me.Panel871, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv72
        '
        Me.btnInv72.Name = "btnInv72"
        '
        'Label671
        '
        Me.Label671.Name = "Label671"
        '
        'label471
        '
        Me.label471.Name = "label471"
        '
        'RadioButton143
        '
        Me.RadioButton143.Name = "RadioButton143"
        '
        'RadioButton144
        '
        Me.RadioButton144.Name = "RadioButton144"
        '
        'Panel870
        '
        Me.Panel870.Controls.Add(Me.Label670)
        Me.Panel870.Controls.Add(Me.label470)
        Me.Panel870.Controls.Add(Me.RadioButton141)
        Me.Panel870.Controls.Add(Me.RadioButton142)
        Me.Panel870.Controls.Add(Me.btnInv71)
        Me.Panel870.AutoSize = True
        Me.Panel870.Name = "Panel870"
        CType(Me.Panel870, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv71
        '
        Me.btnInv71.Name = "btnInv71"
        '
        'Label670
        '
        Me.Label670.Name = "Label670"
        '
        'label470
        '
        Me.label470.Name = "label470"
        '
        'RadioButton141
        '
        Me.RadioButton141.Name = "RadioButton141"
        '
        'RadioButton142
        '
        Me.RadioButton142.Name = "RadioButton142"
        '
        'Panel869
        '
        Me.Panel869.Controls.Add(Me.Label669)
        Me.Panel869.Controls.Add(Me.label469)
        Me.Panel869.Controls.Add(Me.RadioButton139)
        Me.Panel869.Controls.Add(Me.RadioButton140)
        Me.Panel869.Controls.Add(Me.btnInv70)
        Me.Panel869.AutoSize = True
        Me.Panel869.Name = "Panel869"
        CType(Me.Panel869, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv70
        '
        Me.btnInv70.Name = "btnInv70"
        '
        'Label669
        '
        Me.Label669.Name = "Label669"
        '
        'label469
        '
        Me.label469.Name = "label469"
        '
        'RadioButton139
        '
        Me.RadioButton139.Name = "RadioButton139"
        '
        'RadioButton140
        '
        Me.RadioButton140.Name = "RadioButton140"
        '
        'Panel868
        '
        Me.Panel868.Controls.Add(Me.Label668)
        Me.Panel868.Controls.Add(Me.label468)
        Me.Panel868.Controls.Add(Me.RadioButton137)
        Me.Panel868.Controls.Add(Me.RadioButton138)
        Me.Panel868.Controls.Add(Me.btnInv69)
        Me.Panel868.AutoSize = True
        Me.Panel868.Name = "Panel868"
        CType(Me.Panel868, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv69
        '
        Me.btnInv69.Name = "btnInv69"
        '
        'Label668
        '
        Me.Label668.Name = "Label668"
        '
        'label468
        '
        Me.label468.Name = "label468"
        '
        'RadioButton137
        '
        Me.RadioButton137.Name = "RadioButton137"
        '
        'RadioButton138
        '
        Me.RadioButton138.Name = "RadioButton138"
        '
        'Panel867
        '
        Me.Panel867.Controls.Add(Me.Label667)
        Me.Panel867.Controls.Add(Me.label467)
        Me.Panel867.Controls.Add(Me.RadioButton135)
        Me.Panel867.Controls.Add(Me.RadioButton136)
        Me.Panel867.Controls.Add(Me.btnInv68)
        Me.Panel867.AutoSize = True
        Me.Panel867.Name = "Panel867"
        CType(Me.Panel867, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv68
        '
        Me.btnInv68.Name = "btnInv68"
        '
        'Label667
        '
        Me.Label667.Name = "Label667"
        '
        'label467
        '
        Me.label467.Name = "label467"
        '
        'RadioButton135
        '
        Me.RadioButton135.Name = "RadioButton135"
        '
        'RadioButton136
        '
        Me.RadioButton136.Name = "RadioButton136"
        '
        'Panel866
        '
        Me.Panel866.Controls.Add(Me.Label666)
        Me.Panel866.Controls.Add(Me.label466)
        Me.Panel866.Controls.Add(Me.RadioButton133)
        Me.Panel866.Controls.Add(Me.RadioButton134)
        Me.Panel866.Controls.Add(Me.btnInv67)
        Me.Panel866.AutoSize = True
        Me.Panel866.Name = "Panel866"
        CType(Me.Panel866, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv67
        '
        Me.btnInv67.Name = "btnInv67"
        '
        'Label666
        '
        Me.Label666.Name = "Label666"
        '
        'label466
        '
        Me.label466.Name = "label466"
        '
        'RadioButton133
        '
        Me.RadioButton133.Name = "RadioButton133"
        '
        'RadioButton134
        '
        Me.RadioButton134.Name = "RadioButton134"
        '
        'Panel865
        '
        Me.Panel865.Controls.Add(Me.Label665)
        Me.Panel865.Controls.Add(Me.label465)
        Me.Panel865.Controls.Add(Me.RadioButton131)
        Me.Panel865.Controls.Add(Me.RadioButton132)
        Me.Panel865.Controls.Add(Me.btnInv66)
        Me.Panel865.AutoSize = True
        Me.Panel865.Name = "Panel865"
        CType(Me.Panel865, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv66
        '
        Me.btnInv66.Name = "btnInv66"
        '
        'Label665
        '
        Me.Label665.Name = "Label665"
        '
        'label465
        '
        Me.label465.Name = "label465"
        '
        'RadioButton131
        '
        Me.RadioButton131.Name = "RadioButton131"
        '
        'RadioButton132
        '
        Me.RadioButton132.Name = "RadioButton132"
        '
        'Panel864
        '
        Me.Panel864.Controls.Add(Me.Label664)
        Me.Panel864.Controls.Add(Me.label464)
        Me.Panel864.Controls.Add(Me.RadioButton129)
        Me.Panel864.Controls.Add(Me.RadioButton130)
        Me.Panel864.Controls.Add(Me.btnInv65)
        Me.Panel864.AutoSize = True
        Me.Panel864.Name = "Panel864"
        CType(Me.Panel864, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv65
        '
        Me.btnInv65.Name = "btnInv65"
        '
        'Label664
        '
        Me.Label664.Name = "Label664"
        '
        'label464
        '
        Me.label464.Name = "label464"
        '
        'RadioButton129
        '
        Me.RadioButton129.Name = "RadioButton129"
        '
        'RadioButton130
        '
        Me.RadioButton130.Name = "RadioButton130"
        '
        'Panel863
        '
        Me.Panel863.Controls.Add(Me.Label663)
        Me.Panel863.Controls.Add(Me.label463)
        Me.Panel863.Controls.Add(Me.RadioButton127)
        Me.Panel863.Controls.Add(Me.RadioButton128)
        Me.Panel863.Controls.Add(Me.btnInv64)
        Me.Panel863.AutoSize = True
        Me.Panel863.Name = "Panel863"
        CType(Me.Panel863, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv64
        '
        Me.btnInv64.Name = "btnInv64"
        '
        'Label663
        '
        Me.Label663.Name = "Label663"
        '
        'label463
        '
        Me.label463.Name = "label463"
        '
        'RadioButton127
        '
        Me.RadioButton127.Name = "RadioButton127"
        '
        'RadioButton128
        '
        Me.RadioButton128.Name = "RadioButton128"
        '
        'Panel862
        '
        Me.Panel862.Controls.Add(Me.Label662)
        Me.Panel862.Controls.Add(Me.label462)
        Me.Panel862.Controls.Add(Me.RadioButton125)
        Me.Panel862.Controls.Add(Me.RadioButton126)
        Me.Panel862.Controls.Add(Me.btnInv63)
        Me.Panel862.AutoSize = True
        Me.Panel862.Name = "Panel862"
        CType(Me.Panel862, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv63
        '
        Me.btnInv63.Name = "btnInv63"
        '
        'Label662
        '
        Me.Label662.Name = "Label662"
        '
        'label462
        '
        Me.label462.Name = "label462"
        '
        'RadioButton125
        '
        Me.RadioButton125.Name = "RadioButton125"
        '
        'RadioButton126
        '
        Me.RadioButton126.Name = "RadioButton126"
        '
        'Panel861
        '
        Me.Panel861.Controls.Add(Me.Label661)
        Me.Panel861.Controls.Add(Me.label461)
        Me.Panel861.Controls.Add(Me.RadioButton123)
        Me.Panel861.Controls.Add(Me.RadioButton124)
        Me.Panel861.Controls.Add(Me.btnInv62)
        Me.Panel861.AutoSize = True
        Me.Panel861.Name = "Panel861"
        CType(Me.Panel861, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv62
        '
        Me.btnInv62.Name = "btnInv62"
        '
        'Label661
        '
        Me.Label661.Name = "Label661"
        '
        'label461
        '
        Me.label461.Name = "label461"
        '
        'RadioButton123
        '
        Me.RadioButton123.Name = "RadioButton123"
        '
        'RadioButton124
        '
        Me.RadioButton124.Name = "RadioButton124"
        '
        'Panel860
        '
        Me.Panel860.Controls.Add(Me.Label660)
        Me.Panel860.Controls.Add(Me.label460)
        Me.Panel860.Controls.Add(Me.RadioButton121)
        Me.Panel860.Controls.Add(Me.RadioButton122)
        Me.Panel860.Controls.Add(Me.btnInv61)
        Me.Panel860.AutoSize = True
        Me.Panel860.Name = "Panel860"
        CType(Me.Panel860, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv61
        '
        Me.btnInv61.Name = "btnInv61"
        '
        'Label660
        '
        Me.Label660.Name = "Label660"
        '
        'label460
        '
        Me.label460.Name = "label460"
        '
        'RadioButton121
        '
        Me.RadioButton121.Name = "RadioButton121"
        '
        'RadioButton122
        '
        Me.RadioButton122.Name = "RadioButton122"
        '
        'Panel859
        '
        Me.Panel859.Controls.Add(Me.Label659)
        Me.Panel859.Controls.Add(Me.label459)
        Me.Panel859.Controls.Add(Me.RadioButton119)
        Me.Panel859.Controls.Add(Me.RadioButton120)
        Me.Panel859.Controls.Add(Me.btnInv60)
        Me.Panel859.AutoSize = True
        Me.Panel859.Name = "Panel859"
        CType(Me.Panel859, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv60
        '
        Me.btnInv60.Name = "btnInv60"
        '
        'Label659
        '
        Me.Label659.Name = "Label659"
        '
        'label459
        '
        Me.label459.Name = "label459"
        '
        'RadioButton119
        '
        Me.RadioButton119.Name = "RadioButton119"
        '
        'RadioButton120
        '
        Me.RadioButton120.Name = "RadioButton120"
        '
        'Panel858
        '
        Me.Panel858.Controls.Add(Me.Label658)
        Me.Panel858.Controls.Add(Me.label458)
        Me.Panel858.Controls.Add(Me.RadioButton117)
        Me.Panel858.Controls.Add(Me.RadioButton118)
        Me.Panel858.Controls.Add(Me.btnInv59)
        Me.Panel858.AutoSize = True
        Me.Panel858.Name = "Panel858"
        CType(Me.Panel858, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv59
        '
        Me.btnInv59.Name = "btnInv59"
        '
        'Label658
        '
        Me.Label658.Name = "Label658"
        '
        'label458
        '
        Me.label458.Name = "label458"
        '
        'RadioButton117
        '
        Me.RadioButton117.Name = "RadioButton117"
        '
        'RadioButton118
        '
        Me.RadioButton118.Name = "RadioButton118"
        '
        'Panel857
        '
        Me.Panel857.Controls.Add(Me.Label657)
        Me.Panel857.Controls.Add(Me.label457)
        Me.Panel857.Controls.Add(Me.RadioButton115)
        Me.Panel857.Controls.Add(Me.RadioButton116)
        Me.Panel857.Controls.Add(Me.btnInv58)
        Me.Panel857.AutoSize = True
        Me.Panel857.Name = "Panel857"
        CType(Me.Panel857, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv58
        '
        Me.btnInv58.Name = "btnInv58"
        '
        'Label657
        '
        Me.Label657.Name = "Label657"
        '
        'label457
        '
        Me.label457.Name = "label457"
        '
        'RadioButton115
        '
        Me.RadioButton115.Name = "RadioButton115"
        '
        'RadioButton116
        '
        Me.RadioButton116.Name = "RadioButton116"
        '
        'Panel856
        '
        Me.Panel856.Controls.Add(Me.Label656)
        Me.Panel856.Controls.Add(Me.label456)
        Me.Panel856.Controls.Add(Me.RadioButton113)
        Me.Panel856.Controls.Add(Me.RadioButton114)
        Me.Panel856.Controls.Add(Me.btnInv57)
        Me.Panel856.AutoSize = True
        Me.Panel856.Name = "Panel856"
        CType(Me.Panel856, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv57
        '
        Me.btnInv57.Name = "btnInv57"
        '
        'Label656
        '
        Me.Label656.Name = "Label656"
        '
        'label456
        '
        Me.label456.Name = "label456"
        '
        'RadioButton113
        '
        Me.RadioButton113.Name = "RadioButton113"
        '
        'RadioButton114
        '
        Me.RadioButton114.Name = "RadioButton114"
        '
        'Panel855
        '
        Me.Panel855.Controls.Add(Me.Label655)
        Me.Panel855.Controls.Add(Me.label455)
        Me.Panel855.Controls.Add(Me.RadioButton111)
        Me.Panel855.Controls.Add(Me.RadioButton112)
        Me.Panel855.Controls.Add(Me.btnInv56)
        Me.Panel855.AutoSize = True
        Me.Panel855.Name = "Panel855"
        CType(Me.Panel855, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv56
        '
        Me.btnInv56.Name = "btnInv56"
        '
        'Label655
        '
        Me.Label655.Name = "Label655"
        '
        'label455
        '
        Me.label455.Name = "label455"
        '
        'RadioButton111
        '
        Me.RadioButton111.Name = "RadioButton111"
        '
        'RadioButton112
        '
        Me.RadioButton112.Name = "RadioButton112"
        '
        'Panel854
        '
        Me.Panel854.Controls.Add(Me.Label654)
        Me.Panel854.Controls.Add(Me.label454)
        Me.Panel854.Controls.Add(Me.RadioButton109)
        Me.Panel854.Controls.Add(Me.RadioButton110)
        Me.Panel854.Controls.Add(Me.btnInv55)
        Me.Panel854.AutoSize = True
        Me.Panel854.Name = "Panel854"
        CType(Me.Panel854, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv55
        '
        Me.btnInv55.Name = "btnInv55"
        '
        'Label654
        '
        Me.Label654.Name = "Label654"
        '
        'label454
        '
        Me.label454.Name = "label454"
        '
        'RadioButton109
        '
        Me.RadioButton109.Name = "RadioButton109"
        '
        'RadioButton110
        '
        Me.RadioButton110.Name = "RadioButton110"
        '
        'Panel853
        '
        Me.Panel853.Controls.Add(Me.Label653)
        Me.Panel853.Controls.Add(Me.label453)
        Me.Panel853.Controls.Add(Me.RadioButton107)
        Me.Panel853.Controls.Add(Me.RadioButton108)
        Me.Panel853.Controls.Add(Me.btnInv54)
        Me.Panel853.AutoSize = True
        Me.Panel853.Name = "Panel853"
        CType(Me.Panel853, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv54
        '
        Me.btnInv54.Name = "btnInv54"
        '
        'Label653
        '
        Me.Label653.Name = "Label653"
        '
        'label453
        '
        Me.label453.Name = "label453"
        '
        'RadioButton107
        '
        Me.RadioButton107.Name = "RadioButton107"
        '
        'RadioButton108
        '
        Me.RadioButton108.Name = "RadioButton108"
        '
        'Panel852
        '
        Me.Panel852.Controls.Add(Me.Label652)
        Me.Panel852.Controls.Add(Me.label452)
        Me.Panel852.Controls.Add(Me.RadioButton105)
        Me.Panel852.Controls.Add(Me.RadioButton106)
        Me.Panel852.Controls.Add(Me.btnInv53)
        Me.Panel852.AutoSize = True
        Me.Panel852.Name = "Panel852"
        CType(Me.Panel852, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv53
        '
        Me.btnInv53.Name = "btnInv53"
        '
        'Label652
        '
        Me.Label652.Name = "Label652"
        '
        'label452
        '
        Me.label452.Name = "label452"
        '
        'RadioButton105
        '
        Me.RadioButton105.Name = "RadioButton105"
        '
        'RadioButton106
        '
        Me.RadioButton106.Name = "RadioButton106"
        '
        'Panel851
        '
        Me.Panel851.Controls.Add(Me.Label651)
        Me.Panel851.Controls.Add(Me.label451)
        Me.Panel851.Controls.Add(Me.RadioButton103)
        Me.Panel851.Controls.Add(Me.RadioButton104)
        Me.Panel851.Controls.Add(Me.btnInv52)
        Me.Panel851.AutoSize = True
        Me.Panel851.Name = "Panel851"
        CType(Me.Panel851, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv52
        '
        Me.btnInv52.Name = "btnInv52"
        '
        'Label651
        '
        Me.Label651.Name = "Label651"
        '
        'label451
        '
        Me.label451.Name = "label451"
        '
        'RadioButton103
        '
        Me.RadioButton103.Name = "RadioButton103"
        '
        'RadioButton104
        '
        Me.RadioButton104.Name = "RadioButton104"
        '
        'Panel850
        '
        Me.Panel850.Controls.Add(Me.Label650)
        Me.Panel850.Controls.Add(Me.label450)
        Me.Panel850.Controls.Add(Me.RadioButton101)
        Me.Panel850.Controls.Add(Me.RadioButton102)
        Me.Panel850.Controls.Add(Me.btnInv51)
        Me.Panel850.AutoSize = True
        Me.Panel850.Name = "Panel850"
        CType(Me.Panel850, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv51
        '
        Me.btnInv51.Name = "btnInv51"
        '
        'Label650
        '
        Me.Label650.Name = "Label650"
        '
        'label450
        '
        Me.label450.Name = "label450"
        '
        'RadioButton101
        '
        Me.RadioButton101.Name = "RadioButton101"
        '
        'RadioButton102
        '
        Me.RadioButton102.Name = "RadioButton102"
        '
        'Panel849
        '
        Me.Panel849.Controls.Add(Me.Label649)
        Me.Panel849.Controls.Add(Me.label449)
        Me.Panel849.Controls.Add(Me.RadioButton99)
        Me.Panel849.Controls.Add(Me.RadioButton100)
        Me.Panel849.Controls.Add(Me.btnInv50)
        Me.Panel849.AutoSize = True
        Me.Panel849.Name = "Panel849"
        CType(Me.Panel849, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv50
        '
        Me.btnInv50.Name = "btnInv50"
        '
        'Label649
        '
        Me.Label649.Name = "Label649"
        '
        'label449
        '
        Me.label449.Name = "label449"
        '
        'RadioButton99
        '
        Me.RadioButton99.Name = "RadioButton99"
        '
        'RadioButton100
        '
        Me.RadioButton100.Name = "RadioButton100"
        '
        'Panel848
        '
        Me.Panel848.Controls.Add(Me.Label648)
        Me.Panel848.Controls.Add(Me.label448)
        Me.Panel848.Controls.Add(Me.RadioButton97)
        Me.Panel848.Controls.Add(Me.RadioButton98)
        Me.Panel848.Controls.Add(Me.btnInv49)
        Me.Panel848.AutoSize = True
        Me.Panel848.Name = "Panel848"
        CType(Me.Panel848, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv49
        '
        Me.btnInv49.Name = "btnInv49"
        '
        'Label648
        '
        Me.Label648.Name = "Label648"
        '
        'label448
        '
        Me.label448.Name = "label448"
        '
        'RadioButton97
        '
        Me.RadioButton97.Name = "RadioButton97"
        '
        'RadioButton98
        '
        Me.RadioButton98.Name = "RadioButton98"
        '
        'Panel847
        '
        Me.Panel847.Controls.Add(Me.Label647)
        Me.Panel847.Controls.Add(Me.label447)
        Me.Panel847.Controls.Add(Me.RadioButton95)
        Me.Panel847.Controls.Add(Me.RadioButton96)
        Me.Panel847.Controls.Add(Me.btnInv48)
        Me.Panel847.AutoSize = True
        Me.Panel847.Name = "Panel847"
        CType(Me.Panel847, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv48
        '
        Me.btnInv48.Name = "btnInv48"
        '
        'Label647
        '
        Me.Label647.Name = "Label647"
        '
        'label447
        '
        Me.label447.Name = "label447"
        '
        'RadioButton95
        '
        Me.RadioButton95.Name = "RadioButton95"
        '
        'RadioButton96
        '
        Me.RadioButton96.Name = "RadioButton96"
        '
        'Panel846
        '
        Me.Panel846.Controls.Add(Me.Label646)
        Me.Panel846.Controls.Add(Me.label446)
        Me.Panel846.Controls.Add(Me.RadioButton93)
        Me.Panel846.Controls.Add(Me.RadioButton94)
        Me.Panel846.Controls.Add(Me.btnInv47)
        Me.Panel846.AutoSize = True
        Me.Panel846.Name = "Panel846"
        CType(Me.Panel846, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv47
        '
        Me.btnInv47.Name = "btnInv47"
        '
        'Label646
        '
        Me.Label646.Name = "Label646"
        '
        'label446
        '
        Me.label446.Name = "label446"
        '
        'RadioButton93
        '
        Me.RadioButton93.Name = "RadioButton93"
        '
        'RadioButton94
        '
        Me.RadioButton94.Name = "RadioButton94"
        '
        'Panel845
        '
        Me.Panel845.Controls.Add(Me.Label645)
        Me.Panel845.Controls.Add(Me.label445)
        Me.Panel845.Controls.Add(Me.RadioButton91)
        Me.Panel845.Controls.Add(Me.RadioButton92)
        Me.Panel845.Controls.Add(Me.btnInv46)
        Me.Panel845.AutoSize = True
        Me.Panel845.Name = "Panel845"
        CType(Me.Panel845, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv46
        '
        Me.btnInv46.Name = "btnInv46"
        '
        'Label645
        '
        Me.Label645.Name = "Label645"
        '
        'label445
        '
        Me.label445.Name = "label445"
        '
        'RadioButton91
        '
        Me.RadioButton91.Name = "RadioButton91"
        '
        'RadioButton92
        '
        Me.RadioButton92.Name = "RadioButton92"
        '
        'Panel844
        '
        Me.Panel844.Controls.Add(Me.Label644)
        Me.Panel844.Controls.Add(Me.label444)
        Me.Panel844.Controls.Add(Me.RadioButton89)
        Me.Panel844.Controls.Add(Me.RadioButton90)
        Me.Panel844.Controls.Add(Me.btnInv45)
        Me.Panel844.AutoSize = True
        Me.Panel844.Name = "Panel844"
        CType(Me.Panel844, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv45
        '
        Me.btnInv45.Name = "btnInv45"
        '
        'Label644
        '
        Me.Label644.Name = "Label644"
        '
        'label444
        '
        Me.label444.Name = "label444"
        '
        'RadioButton89
        '
        Me.RadioButton89.Name = "RadioButton89"
        '
        'RadioButton90
        '
        Me.RadioButton90.Name = "RadioButton90"
        '
        'Panel843
        '
        Me.Panel843.Controls.Add(Me.Label643)
        Me.Panel843.Controls.Add(Me.label443)
        Me.Panel843.Controls.Add(Me.RadioButton87)
        Me.Panel843.Controls.Add(Me.RadioButton88)
        Me.Panel843.Controls.Add(Me.btnInv44)
        Me.Panel843.AutoSize = True
        Me.Panel843.Name = "Panel843"
        CType(Me.Panel843, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv44
        '
        Me.btnInv44.Name = "btnInv44"
        '
        'Label643
        '
        Me.Label643.Name = "Label643"
        '
        'label443
        '
        Me.label443.Name = "label443"
        '
        'RadioButton87
        '
        Me.RadioButton87.Name = "RadioButton87"
        '
        'RadioButton88
        '
        Me.RadioButton88.Name = "RadioButton88"
        '
        'Panel842
        '
        Me.Panel842.Controls.Add(Me.Label642)
        Me.Panel842.Controls.Add(Me.label442)
        Me.Panel842.Controls.Add(Me.RadioButton85)
        Me.Panel842.Controls.Add(Me.RadioButton86)
        Me.Panel842.Controls.Add(Me.btnInv43)
        Me.Panel842.AutoSize = True
        Me.Panel842.Name = "Panel842"
        CType(Me.Panel842, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv43
        '
        Me.btnInv43.Name = "btnInv43"
        '
        'Label642
        '
        Me.Label642.Name = "Label642"
        '
        'label442
        '
        Me.label442.Name = "label442"
        '
        'RadioButton85
        '
        Me.RadioButton85.Name = "RadioButton85"
        '
        'RadioButton86
        '
        Me.RadioButton86.Name = "RadioButton86"
        '
        'Panel841
        '
        Me.Panel841.Controls.Add(Me.Label641)
        Me.Panel841.Controls.Add(Me.label441)
        Me.Panel841.Controls.Add(Me.RadioButton83)
        Me.Panel841.Controls.Add(Me.RadioButton84)
        Me.Panel841.Controls.Add(Me.btnInv42)
        Me.Panel841.AutoSize = True
        Me.Panel841.Name = "Panel841"
        CType(Me.Panel841, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv42
        '
        Me.btnInv42.Name = "btnInv42"
        '
        'Label641
        '
        Me.Label641.Name = "Label641"
        '
        'label441
        '
        Me.label441.Name = "label441"
        '
        'RadioButton83
        '
        Me.RadioButton83.Name = "RadioButton83"
        '
        'RadioButton84
        '
        Me.RadioButton84.Name = "RadioButton84"
        '
        'Panel840
        '
        Me.Panel840.Controls.Add(Me.Label640)
        Me.Panel840.Controls.Add(Me.label440)
        Me.Panel840.Controls.Add(Me.RadioButton81)
        Me.Panel840.Controls.Add(Me.RadioButton82)
        Me.Panel840.Controls.Add(Me.btnInv41)
        Me.Panel840.AutoSize = True
        Me.Panel840.Name = "Panel840"
        CType(Me.Panel840, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv41
        '
        Me.btnInv41.Name = "btnInv41"
        '
        'Label640
        '
        Me.Label640.Name = "Label640"
        '
        'label440
        '
        Me.label440.Name = "label440"
        '
        'RadioButton81
        '
        Me.RadioButton81.Name = "RadioButton81"
        '
        'RadioButton82
        '
        Me.RadioButton82.Name = "RadioButton82"
        '
        'Panel839
        '
        Me.Panel839.Controls.Add(Me.Label639)
        Me.Panel839.Controls.Add(Me.label439)
        Me.Panel839.Controls.Add(Me.RadioButton79)
        Me.Panel839.Controls.Add(Me.RadioButton80)
        Me.Panel839.Controls.Add(Me.btnInv40)
        Me.Panel839.AutoSize = True
        Me.Panel839.Name = "Panel839"
        CType(Me.Panel839, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv40
        '
        Me.btnInv40.Name = "btnInv40"
        '
        'Label639
        '
        Me.Label639.Name = "Label639"
        '
        'label439
        '
        Me.label439.Name = "label439"
        '
        'RadioButton79
        '
        Me.RadioButton79.Name = "RadioButton79"
        '
        'RadioButton80
        '
        Me.RadioButton80.Name = "RadioButton80"
        '
        'Panel838
        '
        Me.Panel838.Controls.Add(Me.Label638)
        Me.Panel838.Controls.Add(Me.label438)
        Me.Panel838.Controls.Add(Me.RadioButton77)
        Me.Panel838.Controls.Add(Me.RadioButton78)
        Me.Panel838.Controls.Add(Me.btnInv39)
        Me.Panel838.AutoSize = True
        Me.Panel838.Name = "Panel838"
        CType(Me.Panel838, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv39
        '
        Me.btnInv39.Name = "btnInv39"
        '
        'Label638
        '
        Me.Label638.Name = "Label638"
        '
        'label438
        '
        Me.label438.Name = "label438"
        '
        'RadioButton77
        '
        Me.RadioButton77.Name = "RadioButton77"
        '
        'RadioButton78
        '
        Me.RadioButton78.Name = "RadioButton78"
        '
        'Panel837
        '
        Me.Panel837.Controls.Add(Me.Label637)
        Me.Panel837.Controls.Add(Me.label437)
        Me.Panel837.Controls.Add(Me.RadioButton75)
        Me.Panel837.Controls.Add(Me.RadioButton76)
        Me.Panel837.Controls.Add(Me.btnInv38)
        Me.Panel837.AutoSize = True
        Me.Panel837.Name = "Panel837"
        CType(Me.Panel837, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv38
        '
        Me.btnInv38.Name = "btnInv38"
        '
        'Label637
        '
        Me.Label637.Name = "Label637"
        '
        'label437
        '
        Me.label437.Name = "label437"
        '
        'RadioButton75
        '
        Me.RadioButton75.Name = "RadioButton75"
        '
        'RadioButton76
        '
        Me.RadioButton76.Name = "RadioButton76"
        '
        'Panel836
        '
        Me.Panel836.Controls.Add(Me.Label636)
        Me.Panel836.Controls.Add(Me.label436)
        Me.Panel836.Controls.Add(Me.RadioButton73)
        Me.Panel836.Controls.Add(Me.RadioButton74)
        Me.Panel836.Controls.Add(Me.btnInv37)
        Me.Panel836.AutoSize = True
        Me.Panel836.Name = "Panel836"
        CType(Me.Panel836, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv37
        '
        Me.btnInv37.Name = "btnInv37"
        '
        'Label636
        '
        Me.Label636.Name = "Label636"
        '
        'label436
        '
        Me.label436.Name = "label436"
        '
        'RadioButton73
        '
        Me.RadioButton73.Name = "RadioButton73"
        '
        'RadioButton74
        '
        Me.RadioButton74.Name = "RadioButton74"
        '
        'Panel835
        '
        Me.Panel835.Controls.Add(Me.Label635)
        Me.Panel835.Controls.Add(Me.label435)
        Me.Panel835.Controls.Add(Me.RadioButton71)
        Me.Panel835.Controls.Add(Me.RadioButton72)
        Me.Panel835.Controls.Add(Me.btnInv36)
        Me.Panel835.AutoSize = True
        Me.Panel835.Name = "Panel835"
        CType(Me.Panel835, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv36
        '
        Me.btnInv36.Name = "btnInv36"
        '
        'Label635
        '
        Me.Label635.Name = "Label635"
        '
        'label435
        '
        Me.label435.Name = "label435"
        '
        'RadioButton71
        '
        Me.RadioButton71.Name = "RadioButton71"
        '
        'RadioButton72
        '
        Me.RadioButton72.Name = "RadioButton72"
        '
        'Panel834
        '
        Me.Panel834.Controls.Add(Me.Label634)
        Me.Panel834.Controls.Add(Me.label434)
        Me.Panel834.Controls.Add(Me.RadioButton69)
        Me.Panel834.Controls.Add(Me.RadioButton70)
        Me.Panel834.Controls.Add(Me.btnInv35)
        Me.Panel834.AutoSize = True
        Me.Panel834.Name = "Panel834"
        CType(Me.Panel834, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv35
        '
        Me.btnInv35.Name = "btnInv35"
        '
        'Label634
        '
        Me.Label634.Name = "Label634"
        '
        'label434
        '
        Me.label434.Name = "label434"
        '
        'RadioButton69
        '
        Me.RadioButton69.Name = "RadioButton69"
        '
        'RadioButton70
        '
        Me.RadioButton70.Name = "RadioButton70"
        '
        'Panel833
        '
        Me.Panel833.Controls.Add(Me.Label633)
        Me.Panel833.Controls.Add(Me.label433)
        Me.Panel833.Controls.Add(Me.RadioButton67)
        Me.Panel833.Controls.Add(Me.RadioButton68)
        Me.Panel833.Controls.Add(Me.btnInv34)
        Me.Panel833.AutoSize = True
        Me.Panel833.Name = "Panel833"
        CType(Me.Panel833, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv34
        '
        Me.btnInv34.Name = "btnInv34"
        '
        'Label633
        '
        Me.Label633.Name = "Label633"
        '
        'label433
        '
        Me.label433.Name = "label433"
        '
        'RadioButton67
        '
        Me.RadioButton67.Name = "RadioButton67"
        '
        'RadioButton68
        '
        Me.RadioButton68.Name = "RadioButton68"
        '
        'Panel832
        '
        Me.Panel832.Controls.Add(Me.Label632)
        Me.Panel832.Controls.Add(Me.label432)
        Me.Panel832.Controls.Add(Me.RadioButton65)
        Me.Panel832.Controls.Add(Me.RadioButton66)
        Me.Panel832.Controls.Add(Me.btnInv33)
        Me.Panel832.AutoSize = True
        Me.Panel832.Name = "Panel832"
        CType(Me.Panel832, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv33
        '
        Me.btnInv33.Name = "btnInv33"
        '
        'Label632
        '
        Me.Label632.Name = "Label632"
        '
        'label432
        '
        Me.label432.Name = "label432"
        '
        'RadioButton65
        '
        Me.RadioButton65.Name = "RadioButton65"
        '
        'RadioButton66
        '
        Me.RadioButton66.Name = "RadioButton66"
        '
        'Panel831
        '
        Me.Panel831.Controls.Add(Me.Label631)
        Me.Panel831.Controls.Add(Me.label431)
        Me.Panel831.Controls.Add(Me.RadioButton63)
        Me.Panel831.Controls.Add(Me.RadioButton64)
        Me.Panel831.Controls.Add(Me.btnInv32)
        Me.Panel831.AutoSize = True
        Me.Panel831.Name = "Panel831"
        CType(Me.Panel831, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv32
        '
        Me.btnInv32.Name = "btnInv32"
        '
        'Label631
        '
        Me.Label631.Name = "Label631"
        '
        'label431
        '
        Me.label431.Name = "label431"
        '
        'RadioButton63
        '
        Me.RadioButton63.Name = "RadioButton63"
        '
        'RadioButton64
        '
        Me.RadioButton64.Name = "RadioButton64"
        '
        'Panel830
        '
        Me.Panel830.Controls.Add(Me.Label630)
        Me.Panel830.Controls.Add(Me.label430)
        Me.Panel830.Controls.Add(Me.RadioButton61)
        Me.Panel830.Controls.Add(Me.RadioButton62)
        Me.Panel830.Controls.Add(Me.btnInv31)
        Me.Panel830.AutoSize = True
        Me.Panel830.Name = "Panel830"
        CType(Me.Panel830, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv31
        '
        Me.btnInv31.Name = "btnInv31"
        '
        'Label630
        '
        Me.Label630.Name = "Label630"
        '
        'label430
        '
        Me.label430.Name = "label430"
        '
        'RadioButton61
        '
        Me.RadioButton61.Name = "RadioButton61"
        '
        'RadioButton62
        '
        Me.RadioButton62.Name = "RadioButton62"
        '
        'Panel829
        '
        Me.Panel829.Controls.Add(Me.Label629)
        Me.Panel829.Controls.Add(Me.label429)
        Me.Panel829.Controls.Add(Me.RadioButton59)
        Me.Panel829.Controls.Add(Me.RadioButton60)
        Me.Panel829.Controls.Add(Me.btnInv30)
        Me.Panel829.AutoSize = True
        Me.Panel829.Name = "Panel829"
        CType(Me.Panel829, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv30
        '
        Me.btnInv30.Name = "btnInv30"
        '
        'Label629
        '
        Me.Label629.Name = "Label629"
        '
        'label429
        '
        Me.label429.Name = "label429"
        '
        'RadioButton59
        '
        Me.RadioButton59.Name = "RadioButton59"
        '
        'RadioButton60
        '
        Me.RadioButton60.Name = "RadioButton60"
        '
        'Panel828
        '
        Me.Panel828.Controls.Add(Me.Label628)
        Me.Panel828.Controls.Add(Me.label428)
        Me.Panel828.Controls.Add(Me.RadioButton57)
        Me.Panel828.Controls.Add(Me.RadioButton58)
        Me.Panel828.Controls.Add(Me.btnInv29)
        Me.Panel828.AutoSize = True
        Me.Panel828.Name = "Panel828"
        CType(Me.Panel828, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv29
        '
        Me.btnInv29.Name = "btnInv29"
        '
        'Label628
        '
        Me.Label628.Name = "Label628"
        '
        'label428
        '
        Me.label428.Name = "label428"
        '
        'RadioButton57
        '
        Me.RadioButton57.Name = "RadioButton57"
        '
        'RadioButton58
        '
        Me.RadioButton58.Name = "RadioButton58"
        '
        'Panel827
        '
        Me.Panel827.Controls.Add(Me.Label627)
        Me.Panel827.Controls.Add(Me.label427)
        Me.Panel827.Controls.Add(Me.RadioButton55)
        Me.Panel827.Controls.Add(Me.RadioButton56)
        Me.Panel827.Controls.Add(Me.btnInv28)
        Me.Panel827.AutoSize = True
        Me.Panel827.Name = "Panel827"
        CType(Me.Panel827, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv28
        '
        Me.btnInv28.Name = "btnInv28"
        '
        'Label627
        '
        Me.Label627.Name = "Label627"
        '
        'label427
        '
        Me.label427.Name = "label427"
        '
        'RadioButton55
        '
        Me.RadioButton55.Name = "RadioButton55"
        '
        'RadioButton56
        '
        Me.RadioButton56.Name = "RadioButton56"
        '
        'Panel826
        '
        Me.Panel826.Controls.Add(Me.Label626)
        Me.Panel826.Controls.Add(Me.label426)
        Me.Panel826.Controls.Add(Me.RadioButton53)
        Me.Panel826.Controls.Add(Me.RadioButton54)
        Me.Panel826.Controls.Add(Me.btnInv27)
        Me.Panel826.AutoSize = True
        Me.Panel826.Name = "Panel826"
        CType(Me.Panel826, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv27
        '
        Me.btnInv27.Name = "btnInv27"
        '
        'Label626
        '
        Me.Label626.Name = "Label626"
        '
        'label426
        '
        Me.label426.Name = "label426"
        '
        'RadioButton53
        '
        Me.RadioButton53.Name = "RadioButton53"
        '
        'RadioButton54
        '
        Me.RadioButton54.Name = "RadioButton54"
        '
        'Panel825
        '
        Me.Panel825.Controls.Add(Me.Label625)
        Me.Panel825.Controls.Add(Me.label425)
        Me.Panel825.Controls.Add(Me.RadioButton51)
        Me.Panel825.Controls.Add(Me.RadioButton52)
        Me.Panel825.Controls.Add(Me.btnInv26)
        Me.Panel825.AutoSize = True
        Me.Panel825.Name = "Panel825"
        CType(Me.Panel825, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv26
        '
        Me.btnInv26.Name = "btnInv26"
        '
        'Label625
        '
        Me.Label625.Name = "Label625"
        '
        'label425
        '
        Me.label425.Name = "label425"
        '
        'RadioButton51
        '
        Me.RadioButton51.Name = "RadioButton51"
        '
        'RadioButton52
        '
        Me.RadioButton52.Name = "RadioButton52"
        '
        'Panel824
        '
        Me.Panel824.Controls.Add(Me.Label624)
        Me.Panel824.Controls.Add(Me.label424)
        Me.Panel824.Controls.Add(Me.RadioButton49)
        Me.Panel824.Controls.Add(Me.RadioButton50)
        Me.Panel824.Controls.Add(Me.btnInv25)
        Me.Panel824.AutoSize = True
        Me.Panel824.Name = "Panel824"
        CType(Me.Panel824, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv25
        '
        Me.btnInv25.Name = "btnInv25"
        '
        'Label624
        '
        Me.Label624.Name = "Label624"
        '
        'label424
        '
        Me.label424.Name = "label424"
        '
        'RadioButton49
        '
        Me.RadioButton49.Name = "RadioButton49"
        '
        'RadioButton50
        '
        Me.RadioButton50.Name = "RadioButton50"
        '
        'Panel823
        '
        Me.Panel823.Controls.Add(Me.Label623)
        Me.Panel823.Controls.Add(Me.label423)
        Me.Panel823.Controls.Add(Me.RadioButton47)
        Me.Panel823.Controls.Add(Me.RadioButton48)
        Me.Panel823.Controls.Add(Me.btnInv24)
        Me.Panel823.AutoSize = True
        Me.Panel823.Name = "Panel823"
        CType(Me.Panel823, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv24
        '
        Me.btnInv24.Name = "btnInv24"
        '
        'Label623
        '
        Me.Label623.Name = "Label623"
        '
        'label423
        '
        Me.label423.Name = "label423"
        '
        'RadioButton47
        '
        Me.RadioButton47.Name = "RadioButton47"
        '
        'RadioButton48
        '
        Me.RadioButton48.Name = "RadioButton48"
        '
        'Panel822
        '
        Me.Panel822.Controls.Add(Me.Label622)
        Me.Panel822.Controls.Add(Me.label422)
        Me.Panel822.Controls.Add(Me.RadioButton45)
        Me.Panel822.Controls.Add(Me.RadioButton46)
        Me.Panel822.Controls.Add(Me.btnInv23)
        Me.Panel822.AutoSize = True
        Me.Panel822.Name = "Panel822"
        CType(Me.Panel822, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv23
        '
        Me.btnInv23.Name = "btnInv23"
        '
        'Label622
        '
        Me.Label622.Name = "Label622"
        '
        'label422
        '
        Me.label422.Name = "label422"
        '
        'RadioButton45
        '
        Me.RadioButton45.Name = "RadioButton45"
        '
        'RadioButton46
        '
        Me.RadioButton46.Name = "RadioButton46"
        '
        'Panel821
        '
        Me.Panel821.Controls.Add(Me.Label621)
        Me.Panel821.Controls.Add(Me.label421)
        Me.Panel821.Controls.Add(Me.RadioButton43)
        Me.Panel821.Controls.Add(Me.RadioButton44)
        Me.Panel821.Controls.Add(Me.btnInv22)
        Me.Panel821.AutoSize = True
        Me.Panel821.Name = "Panel821"
        CType(Me.Panel821, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv22
        '
        Me.btnInv22.Name = "btnInv22"
        '
        'Label621
        '
        Me.Label621.Name = "Label621"
        '
        'label421
        '
        Me.label421.Name = "label421"
        '
        'RadioButton43
        '
        Me.RadioButton43.Name = "RadioButton43"
        '
        'RadioButton44
        '
        Me.RadioButton44.Name = "RadioButton44"
        '
        'Panel820
        '
        Me.Panel820.Controls.Add(Me.Label620)
        Me.Panel820.Controls.Add(Me.label420)
        Me.Panel820.Controls.Add(Me.RadioButton41)
        Me.Panel820.Controls.Add(Me.RadioButton42)
        Me.Panel820.Controls.Add(Me.btnInv21)
        Me.Panel820.AutoSize = True
        Me.Panel820.Name = "Panel820"
        CType(Me.Panel820, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv21
        '
        Me.btnInv21.Name = "btnInv21"
        '
        'Label620
        '
        Me.Label620.Name = "Label620"
        '
        'label420
        '
        Me.label420.Name = "label420"
        '
        'RadioButton41
        '
        Me.RadioButton41.Name = "RadioButton41"
        '
        'RadioButton42
        '
        Me.RadioButton42.Name = "RadioButton42"
        '
        'Panel819
        '
        Me.Panel819.Controls.Add(Me.Label619)
        Me.Panel819.Controls.Add(Me.label419)
        Me.Panel819.Controls.Add(Me.RadioButton39)
        Me.Panel819.Controls.Add(Me.RadioButton40)
        Me.Panel819.Controls.Add(Me.btnInv20)
        Me.Panel819.AutoSize = True
        Me.Panel819.Name = "Panel819"
        CType(Me.Panel819, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv20
        '
        Me.btnInv20.Name = "btnInv20"
        '
        'Label619
        '
        Me.Label619.Name = "Label619"
        '
        'label419
        '
        Me.label419.Name = "label419"
        '
        'RadioButton39
        '
        Me.RadioButton39.Name = "RadioButton39"
        '
        'RadioButton40
        '
        Me.RadioButton40.Name = "RadioButton40"
        '
        'Panel818
        '
        Me.Panel818.Controls.Add(Me.Label618)
        Me.Panel818.Controls.Add(Me.label418)
        Me.Panel818.Controls.Add(Me.RadioButton37)
        Me.Panel818.Controls.Add(Me.RadioButton38)
        Me.Panel818.Controls.Add(Me.btnInv19)
        Me.Panel818.AutoSize = True
        Me.Panel818.Name = "Panel818"
        CType(Me.Panel818, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv19
        '
        Me.btnInv19.Name = "btnInv19"
        '
        'Label618
        '
        Me.Label618.Name = "Label618"
        '
        'label418
        '
        Me.label418.Name = "label418"
        '
        'RadioButton37
        '
        Me.RadioButton37.Name = "RadioButton37"
        '
        'RadioButton38
        '
        Me.RadioButton38.Name = "RadioButton38"
        '
        'Panel817
        '
        Me.Panel817.Controls.Add(Me.Label617)
        Me.Panel817.Controls.Add(Me.label417)
        Me.Panel817.Controls.Add(Me.RadioButton35)
        Me.Panel817.Controls.Add(Me.RadioButton36)
        Me.Panel817.Controls.Add(Me.btnInv18)
        Me.Panel817.AutoSize = True
        Me.Panel817.Name = "Panel817"
        CType(Me.Panel817, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv18
        '
        Me.btnInv18.Name = "btnInv18"
        '
        'Label617
        '
        Me.Label617.Name = "Label617"
        '
        'label417
        '
        Me.label417.Name = "label417"
        '
        'RadioButton35
        '
        Me.RadioButton35.Name = "RadioButton35"
        '
        'RadioButton36
        '
        Me.RadioButton36.Name = "RadioButton36"
        '
        'Panel816
        '
        Me.Panel816.Controls.Add(Me.Label616)
        Me.Panel816.Controls.Add(Me.label416)
        Me.Panel816.Controls.Add(Me.RadioButton33)
        Me.Panel816.Controls.Add(Me.RadioButton34)
        Me.Panel816.Controls.Add(Me.btnInv17)
        Me.Panel816.AutoSize = True
        Me.Panel816.Name = "Panel816"
        CType(Me.Panel816, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv17
        '
        Me.btnInv17.Name = "btnInv17"
        '
        'Label616
        '
        Me.Label616.Name = "Label616"
        '
        'label416
        '
        Me.label416.Name = "label416"
        '
        'RadioButton33
        '
        Me.RadioButton33.Name = "RadioButton33"
        '
        'RadioButton34
        '
        Me.RadioButton34.Name = "RadioButton34"
        '
        'Panel815
        '
        Me.Panel815.Controls.Add(Me.Label615)
        Me.Panel815.Controls.Add(Me.label415)
        Me.Panel815.Controls.Add(Me.RadioButton31)
        Me.Panel815.Controls.Add(Me.RadioButton32)
        Me.Panel815.Controls.Add(Me.btnInv16)
        Me.Panel815.AutoSize = True
        Me.Panel815.Name = "Panel815"
        CType(Me.Panel815, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv16
        '
        Me.btnInv16.Name = "btnInv16"
        '
        'RadioButton31
        '
        Me.RadioButton31.Name = "RadioButton31"
        '
        'RadioButton32
        '
        Me.RadioButton32.Name = "RadioButton32"
        '
        'Label615
        '
        Me.Label615.Name = "Label615"
        '
        'label415
        '
        Me.label415.Name = "label415"
        '
        'Panel814
        '
        Me.Panel814.Controls.Add(Me.Label614)
        Me.Panel814.Controls.Add(Me.label414)
        Me.Panel814.Controls.Add(Me.RadioButton29)
        Me.Panel814.Controls.Add(Me.RadioButton30)
        Me.Panel814.Controls.Add(Me.btnInv15)
        Me.Panel814.AutoSize = True
        Me.Panel814.Name = "Panel814"
        CType(Me.Panel814, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv15
        '
        Me.btnInv15.Name = "btnInv15"
        '
        'RadioButton29
        '
        Me.RadioButton29.Name = "RadioButton29"
        '
        'RadioButton30
        '
        Me.RadioButton30.Name = "RadioButton30"
        '
        'Label614
        '
        Me.Label614.Name = "Label614"
        '
        'label414
        '
        Me.label414.Name = "label414"
        '
        'Panel813
        '
        Me.Panel813.Controls.Add(Me.Label613)
        Me.Panel813.Controls.Add(Me.label413)
        Me.Panel813.Controls.Add(Me.RadioButton27)
        Me.Panel813.Controls.Add(Me.RadioButton28)
        Me.Panel813.Controls.Add(Me.btnInv14)
        Me.Panel813.AutoSize = True
        Me.Panel813.Name = "Panel813"
        CType(Me.Panel813, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv14
        '
        Me.btnInv14.Name = "btnInv14"
        '
        'RadioButton27
        '
        Me.RadioButton27.Name = "RadioButton27"
        '
        'RadioButton28
        '
        Me.RadioButton28.Name = "RadioButton28"
        '
        'Label613
        '
        Me.Label613.Name = "Label613"
        '
        'label413
        '
        Me.label413.Name = "label413"
        '
        'Panel812
        '
        Me.Panel812.Controls.Add(Me.Label612)
        Me.Panel812.Controls.Add(Me.label412)
        Me.Panel812.Controls.Add(Me.RadioButton25)
        Me.Panel812.Controls.Add(Me.RadioButton26)
        Me.Panel812.Controls.Add(Me.btnInv13)
        Me.Panel812.AutoSize = True
        Me.Panel812.Name = "Panel812"
        CType(Me.Panel812, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv13
        '
        Me.btnInv13.Name = "btnInv13"
        '
        'RadioButton25
        '
        Me.RadioButton25.Name = "RadioButton25"
        '
        'RadioButton26
        '
        Me.RadioButton26.Name = "RadioButton26"
        '
        'Label612
        '
        Me.Label612.Name = "Label612"
        '
        'label412
        '
        Me.label412.Name = "label412"
        '
        'Panel811
        '
        Me.Panel811.Controls.Add(Me.Label611)
        Me.Panel811.Controls.Add(Me.label411)
        Me.Panel811.Controls.Add(Me.RadioButton23)
        Me.Panel811.Controls.Add(Me.RadioButton24)
        Me.Panel811.Controls.Add(Me.btnInv12)
        Me.Panel811.AutoSize = True
        Me.Panel811.Name = "Panel811"
        CType(Me.Panel811, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv12
        '
        Me.btnInv12.Name = "btnInv12"
        '
        'RadioButton23
        '
        Me.RadioButton23.Name = "RadioButton23"
        '
        'RadioButton24
        '
        Me.RadioButton24.Name = "RadioButton24"
        '
        'Label611
        '
        Me.Label611.Name = "Label611"
        '
        'label411
        '
        Me.label411.Name = "label411"
        '
        'Panel810
        '
        Me.Panel810.Controls.Add(Me.Label610)
        Me.Panel810.Controls.Add(Me.label410)
        Me.Panel810.Controls.Add(Me.RadioButton21)
        Me.Panel810.Controls.Add(Me.RadioButton22)
        Me.Panel810.Controls.Add(Me.btnInv11)
        Me.Panel810.AutoSize = True
        Me.Panel810.Name = "Panel810"
        CType(Me.Panel810, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv11
        '
        Me.btnInv11.Name = "btnInv11"
        '
        'RadioButton21
        '
        Me.RadioButton21.Name = "RadioButton21"
        '
        'RadioButton22
        '
        Me.RadioButton22.Name = "RadioButton22"
        '
        'Label610
        '
        Me.Label610.Name = "Label610"
        '
        'label410
        '
        Me.label410.Name = "label410"
        '
        'Panel809
        '
        Me.Panel809.Controls.Add(Me.Label609)
        Me.Panel809.Controls.Add(Me.label409)
        Me.Panel809.Controls.Add(Me.RadioButton19)
        Me.Panel809.Controls.Add(Me.RadioButton20)
        Me.Panel809.Controls.Add(Me.btnInv10)
        Me.Panel809.AutoSize = True
        Me.Panel809.Name = "Panel809"
        CType(Me.Panel809, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv10
        '
        Me.btnInv10.Name = "btnInv10"
        '
        'RadioButton19
        '
        Me.RadioButton19.Name = "RadioButton19"
        '
        'RadioButton20
        '
        Me.RadioButton20.Name = "RadioButton20"
        '
        'Label609
        '
        Me.Label609.Name = "Label609"
        '
        'label409
        '
        Me.label409.Name = "label409"
        '
        'Panel808
        '
        Me.Panel808.Controls.Add(Me.Label608)
        Me.Panel808.Controls.Add(Me.label408)
        Me.Panel808.Controls.Add(Me.RadioButton17)
        Me.Panel808.Controls.Add(Me.RadioButton18)
        Me.Panel808.Controls.Add(Me.btnInv9)
        Me.Panel808.AutoSize = True
        Me.Panel808.Name = "Panel808"
        CType(Me.Panel808, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv9
        '
        Me.btnInv9.Name = "btnInv9"
        '
        'RadioButton17
        '
        Me.RadioButton17.Name = "RadioButton17"
        '
        'RadioButton18
        '
        Me.RadioButton18.Name = "RadioButton18"
        '
        'Label608
        '
        Me.Label608.Name = "Label608"
        '
        'label408
        '
        Me.label408.Name = "label408"
        '
        'Panel807
        '
        Me.Panel807.Controls.Add(Me.Label607)
        Me.Panel807.Controls.Add(Me.label407)
        Me.Panel807.Controls.Add(Me.RadioButton15)
        Me.Panel807.Controls.Add(Me.RadioButton16)
        Me.Panel807.Controls.Add(Me.btnInv8)
        Me.Panel807.AutoSize = True
        Me.Panel807.Name = "Panel807"
        CType(Me.Panel807, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv8
        '
        Me.btnInv8.Name = "btnInv8"
        '
        'RadioButton15
        '
        Me.RadioButton15.Name = "RadioButton15"
        '
        'RadioButton16
        '
        Me.RadioButton16.Name = "RadioButton16"
        '
        'Label607
        '
        Me.Label607.Name = "Label607"
        '
        'label407
        '
        Me.label407.Name = "label407"
        '
        'Panel806
        '
        Me.Panel806.Controls.Add(Me.Label606)
        Me.Panel806.Controls.Add(Me.label406)
        Me.Panel806.Controls.Add(Me.RadioButton13)
        Me.Panel806.Controls.Add(Me.RadioButton14)
        Me.Panel806.Controls.Add(Me.btnInv7)
        Me.Panel806.AutoSize = True
        Me.Panel806.Name = "Panel806"
        CType(Me.Panel806, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv7
        '
        Me.btnInv7.Name = "btnInv7"
        '
        'RadioButton13
        '
        Me.RadioButton13.Name = "RadioButton13"
        '
        'RadioButton14
        '
        Me.RadioButton14.Name = "RadioButton14"
        '
        'Label606
        '
        Me.Label606.Name = "Label606"
        '
        'label406
        '
        Me.label406.Name = "label406"
        '
        'Panel805
        '
        Me.Panel805.Controls.Add(Me.Label605)
        Me.Panel805.Controls.Add(Me.label405)
        Me.Panel805.Controls.Add(Me.RadioButton11)
        Me.Panel805.Controls.Add(Me.RadioButton12)
        Me.Panel805.Controls.Add(Me.btnInv6)
        Me.Panel805.AutoSize = True
        Me.Panel805.Name = "Panel805"
        CType(Me.Panel805, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv6
        '
        Me.btnInv6.Name = "btnInv6"
        '
        'RadioButton11
        '
        Me.RadioButton11.Name = "RadioButton11"
        '
        'RadioButton12
        '
        Me.RadioButton12.Name = "RadioButton12"
        '
        'Label605
        '
        Me.Label605.Name = "Label605"
        '
        'label405
        '
        Me.label405.Name = "label405"
        '
        'Panel804
        '
        Me.Panel804.Controls.Add(Me.Label604)
        Me.Panel804.Controls.Add(Me.label404)
        Me.Panel804.Controls.Add(Me.RadioButton9)
        Me.Panel804.Controls.Add(Me.RadioButton10)
        Me.Panel804.Controls.Add(Me.btnInv5)
        Me.Panel804.AutoSize = True
        Me.Panel804.Name = "Panel804"
        CType(Me.Panel804, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv5
        '
        Me.btnInv5.Name = "btnInv5"
        '
        'RadioButton9
        '
        Me.RadioButton9.Name = "RadioButton9"
        '
        'RadioButton10
        '
        Me.RadioButton10.Name = "RadioButton10"
        '
        'Label604
        '
        Me.Label604.Name = "Label604"
        '
        'label404
        '
        Me.label404.Name = "label404"
        '
        'Panel803
        '
        Me.Panel803.Controls.Add(Me.Label603)
        Me.Panel803.Controls.Add(Me.label403)
        Me.Panel803.Controls.Add(Me.RadioButton7)
        Me.Panel803.Controls.Add(Me.RadioButton8)
        Me.Panel803.Controls.Add(Me.btnInv4)
        Me.Panel803.AutoSize = True
        Me.Panel803.Name = "Panel803"
        CType(Me.Panel803, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv4
        '
        Me.btnInv4.Name = "btnInv4"
        '
        'RadioButton7
        '
        Me.RadioButton7.Name = "RadioButton7"
        '
        'RadioButton8
        '
        Me.RadioButton8.Name = "RadioButton8"
        '
        'Label603
        '
        Me.Label603.Name = "Label603"
        '
        'label403
        '
        Me.label403.Name = "label403"
        '
        'Panel802
        '
        Me.Panel802.Controls.Add(Me.Label602)
        Me.Panel802.Controls.Add(Me.label402)
        Me.Panel802.Controls.Add(Me.RadioButton5)
        Me.Panel802.Controls.Add(Me.RadioButton6)
        Me.Panel802.Controls.Add(Me.btnInv3)
        Me.Panel802.AutoSize = True
        Me.Panel802.Name = "Panel802"
        CType(Me.Panel802, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv3
        '
        Me.btnInv3.Name = "btnInv3"
        '
        'RadioButton5
        '
        Me.RadioButton5.Name = "RadioButton5"
        '
        'RadioButton6
        '
        Me.RadioButton6.Name = "RadioButton6"
        '
        'Label602
        '
        Me.Label602.Name = "Label602"
        '
        'label402
        '
        Me.label402.Name = "label402"
        '
        'Panel801
        '
        Me.Panel801.Controls.Add(Me.Label601)
        Me.Panel801.Controls.Add(Me.label401)
        Me.Panel801.Controls.Add(Me.RadioButton3)
        Me.Panel801.Controls.Add(Me.RadioButton4)
        Me.Panel801.Controls.Add(Me.btnInv2)
        Me.Panel801.AutoSize = True
        Me.Panel801.Name = "Panel801"
        CType(Me.Panel801, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv2
        '
        Me.btnInv2.Name = "btnInv2"
        '
        'RadioButton3
        '
        Me.RadioButton3.Name = "RadioButton3"
        '
        'RadioButton4
        '
        Me.RadioButton4.Name = "RadioButton4"
        '
        'Label601
        '
        Me.Label601.Name = "Label601"
        '
        'label401
        '
        Me.label401.Name = "label401"
        '
        'Panel800
        '
        Me.Panel800.Controls.Add(Me.Label600)
        Me.Panel800.Controls.Add(Me.label400)
        Me.Panel800.Controls.Add(Me.RadioButton1)
        Me.Panel800.Controls.Add(Me.RadioButton2)
        Me.Panel800.Controls.Add(Me.btnInv1)
        Me.Panel800.AutoSize = True
        Me.Panel800.Name = "Panel800"
        CType(Me.Panel800, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInv1
        '
        Me.btnInv1.Name = "btnInv1"
        '
        'RadioButton1
        '
        Me.RadioButton1.Name = "RadioButton1"
        '
        'RadioButton2
        '
        Me.RadioButton2.Name = "RadioButton2"
        '
        'Label600
        '
        Me.Label600.Name = "Label600"
        '
        'label400
        '
        Me.label400.Name = "label400"
        '
        'PanlAI_DI
        '
        Me.PanlAI_DI.Controls.Add(Me.btnDI)
        Me.PanlAI_DI.Controls.Add(Me.btnAI)
        Me.PanlAI_DI.AutoSize = True
        Me.PanlAI_DI.Name = "PanlAI_DI"
        CType(Me.PanlAI_DI, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnDI
        '
        Me.btnDI.Name = "btnDI"
        Me.btnDI.Text = LStrings.Inv
        '
        'btnAI
        '
        Me.btnAI.Name = "btnAI"
        Me.btnAI.Text = LStrings.PresError
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.panlLED)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Text = "IEC104"
        '
        'panlLED
        '
        Me.panlLED.Controls.Add(Me.lblIECLinkAddressSize)
        Me.panlLED.Controls.Add(Me.txtIECLinkAddressSize)
        Me.panlLED.Controls.Add(Me.BasicLabel61)
        Me.panlLED.Controls.Add(Me.IEC_Reserved_4)
        Me.panlLED.Controls.Add(Me.lblIECBalanced)
        Me.panlLED.Controls.Add(Me.txtIECBalanced)
        Me.panlLED.Controls.Add(Me.BasicLabel67)
        Me.panlLED.Controls.Add(Me.IEC_Reserved_3)
        Me.panlLED.Controls.Add(Me.lblIECMaximumAllowableDelayinCommand)
        Me.panlLED.Controls.Add(Me.txtIECMaximumAllowableDelayinCommand)
        Me.panlLED.Controls.Add(Me.lblIECSelectTimeout)
        Me.panlLED.Controls.Add(Me.txtIECSelectTimeout)
        Me.panlLED.Controls.Add(Me.BasicLabel68)
        Me.panlLED.Controls.Add(Me.IEC_Reserved_2)
        Me.panlLED.Controls.Add(Me.lblIECCyclicTransmissionPeriod)
        Me.panlLED.Controls.Add(Me.txtIECCyclicTransmissionPeriod)
        Me.panlLED.Controls.Add(Me.lblConfirmationMode)
        Me.panlLED.Controls.Add(Me.txtConfirmationMode)
        Me.panlLED.Controls.Add(Me.lblIEC101UsePort)
        Me.panlLED.Controls.Add(Me.txtIEC101UsePort)
        Me.panlLED.Controls.Add(Me.lblIECClockValidPeriod)
        Me.panlLED.Controls.Add(Me.txtIECClockValidPeriod)
        Me.panlLED.Controls.Add(Me.lblIECSlaveAddress)
        Me.panlLED.Controls.Add(Me.txtIECSlaveAddress)
        Me.panlLED.Controls.Add(Me.lblUnstructured)
        Me.panlLED.Controls.Add(Me.txtUnstructured)
        Me.panlLED.Controls.Add(Me.lblIECMAXASDUSize)
        Me.panlLED.Controls.Add(Me.txtIECMAXASDUSize)
        Me.panlLED.Controls.Add(Me.lblIECConfirmTimeout)
        Me.panlLED.Controls.Add(Me.txtIECConfirmTimeout)
        Me.panlLED.Controls.Add(Me.lblIEC_COA)
        Me.panlLED.Controls.Add(Me.txtIEC_COA)
        Me.panlLED.Controls.Add(Me.lblIECCOTSize)
        Me.panlLED.Controls.Add(Me.txtIECCOTSize)
        Me.panlLED.Controls.Add(Me.lblIECSelectRequired)
        Me.panlLED.Controls.Add(Me.txtIECSelectRequired)
        Me.panlLED.Controls.Add(Me.lblIECMaxRetries)
        Me.panlLED.Controls.Add(Me.txtIECMaxRetries)
        Me.panlLED.Controls.Add(Me.lblIECCOASize)
        Me.panlLED.Controls.Add(Me.txtIECCOASize)
        Me.panlLED.Controls.Add(Me.lblIECIOASize)
        Me.panlLED.Controls.Add(Me.txtIECIOASize)
        Me.panlLED.Controls.Add(Me.lblIECRxFrameTimeout)
        Me.panlLED.Controls.Add(Me.txtIECRxFrameTimeout)
        Me.panlLED.AutoScroll = True
        Me.panlLED.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panlLED.Name = "panlLED"
        '
        'lblIECLinkAddressSize
        '
        Me.lblIECLinkAddressSize.ComComponent = Me.ModbusTCP_IP
        Me.lblIECLinkAddressSize.Name = "lblIECLinkAddressSize"
        '
        'txtIECLinkAddressSize
        '
        Me.txtIECLinkAddressSize.ComComponent = Me.ModbusTCP_IP
        Me.txtIECLinkAddressSize.Name = "txtIECLinkAddressSize"
        Me.txtIECLinkAddressSize.PLCAddressWriteValue.PLCAddress = "40239"
        '
        'BasicLabel61
        '
        Me.BasicLabel61.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel61.Name = "BasicLabel61"
        '
        'IEC_Reserved_4
        '
        Me.IEC_Reserved_4.ComComponent = Me.ModbusTCP_IP
        Me.IEC_Reserved_4.Name = "IEC_Reserved_4"
        Me.IEC_Reserved_4.PLCAddressWriteValue.PLCAddress = "40260"
        '
        'lblIECBalanced
        '
        Me.lblIECBalanced.ComComponent = Me.ModbusTCP_IP
        Me.lblIECBalanced.Name = "lblIECBalanced"
        '
        'txtIECBalanced
        '
        Me.txtIECBalanced.ComComponent = Me.ModbusTCP_IP
        Me.txtIECBalanced.Name = "txtIECBalanced"
        Me.txtIECBalanced.PLCAddressWriteValue.PLCAddress = "40248"
        '
        'BasicLabel67
        '
        Me.BasicLabel67.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel67.Name = "BasicLabel67"
        '
        'IEC_Reserved_3
        '
        Me.IEC_Reserved_3.ComComponent = Me.ModbusTCP_IP
        Me.IEC_Reserved_3.Name = "IEC_Reserved_3"
        Me.IEC_Reserved_3.PLCAddressWriteValue.PLCAddress = "40259"
        '
        'lblIECMaximumAllowableDelayinCommand
        '
        Me.lblIECMaximumAllowableDelayinCommand.ComComponent = Me.ModbusTCP_IP
        Me.lblIECMaximumAllowableDelayinCommand.Name = "lblIECMaximumAllowableDelayinCommand"
        '
        'txtIECMaximumAllowableDelayinCommand
        '
        Me.txtIECMaximumAllowableDelayinCommand.ComComponent = Me.ModbusTCP_IP
        Me.txtIECMaximumAllowableDelayinCommand.Name = "txtIECMaximumAllowableDelayinCommand"
        Me.txtIECMaximumAllowableDelayinCommand.PLCAddressWriteValue.PLCAddress = "40249"
        '
        'lblIECSelectTimeout
        '
        Me.lblIECSelectTimeout.ComComponent = Me.ModbusTCP_IP
        Me.lblIECSelectTimeout.Name = "lblIECSelectTimeout"
        '
        'txtIECSelectTimeout
        '
        Me.txtIECSelectTimeout.ComComponent = Me.ModbusTCP_IP
        Me.txtIECSelectTimeout.Name = "txtIECSelectTimeout"
        Me.txtIECSelectTimeout.PLCAddressWriteValue.PLCAddress = "40247"
        '
        'BasicLabel68
        '
        Me.BasicLabel68.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel68.Name = "BasicLabel68"
        '
        'IEC_Reserved_2
        '
        Me.IEC_Reserved_2.ComComponent = Me.ModbusTCP_IP
        Me.IEC_Reserved_2.Name = "IEC_Reserved_2"
        Me.IEC_Reserved_2.PLCAddressWriteValue.PLCAddress = "40258"
        '
        'lblIECCyclicTransmissionPeriod
        '
        Me.lblIECCyclicTransmissionPeriod.ComComponent = Me.ModbusTCP_IP
        Me.lblIECCyclicTransmissionPeriod.Name = "lblIECCyclicTransmissionPeriod"
        '
        'txtIECCyclicTransmissionPeriod
        '
        Me.txtIECCyclicTransmissionPeriod.ComComponent = Me.ModbusTCP_IP
        Me.txtIECCyclicTransmissionPeriod.Name = "txtIECCyclicTransmissionPeriod"
        Me.txtIECCyclicTransmissionPeriod.PLCAddressWriteValue.PLCAddress = "40250"
        '
        'lblConfirmationMode
        '
        Me.lblConfirmationMode.ComComponent = Me.ModbusTCP_IP
        Me.lblConfirmationMode.Name = "lblConfirmationMode"
        '
        'txtConfirmationMode
        '
        Me.txtConfirmationMode.ComComponent = Me.ModbusTCP_IP
        Me.txtConfirmationMode.Name = "txtConfirmationMode"
        Me.txtConfirmationMode.PLCAddressWriteValue.PLCAddress = "40246"
        '
        'lblIEC101UsePort
        '
        Me.lblIEC101UsePort.ComComponent = Me.ModbusTCP_IP
        Me.lblIEC101UsePort.Name = "lblIEC101UsePort"
        '
        'txtIEC101UsePort
        '
        Me.txtIEC101UsePort.ComComponent = Me.ModbusTCP_IP
        Me.txtIEC101UsePort.Name = "txtIEC101UsePort"
        Me.txtIEC101UsePort.PLCAddressWriteValue.PLCAddress = "40257"
        '
        'lblIECClockValidPeriod
        '
        Me.lblIECClockValidPeriod.ComComponent = Me.ModbusTCP_IP
        Me.lblIECClockValidPeriod.Name = "lblIECClockValidPeriod"
        '
        'txtIECClockValidPeriod
        '
        Me.txtIECClockValidPeriod.ComComponent = Me.ModbusTCP_IP
        Me.txtIECClockValidPeriod.Name = "txtIECClockValidPeriod"
        Me.txtIECClockValidPeriod.PLCAddressWriteValue.PLCAddress = "40251"
        '
        'lblIECSlaveAddress
        '
        Me.lblIECSlaveAddress.ComComponent = Me.ModbusTCP_IP
        Me.lblIECSlaveAddress.Name = "lblIECSlaveAddress"
        '
        'txtIECSlaveAddress
        '
        Me.txtIECSlaveAddress.ComComponent = Me.ModbusTCP_IP
        Me.txtIECSlaveAddress.Name = "txtIECSlaveAddress"
        Me.txtIECSlaveAddress.PLCAddressWriteValue.PLCAddress = "40240"
        '
        'lblUnstructured
        '
        Me.lblUnstructured.ComComponent = Me.ModbusTCP_IP
        Me.lblUnstructured.Name = "lblUnstructured"
        '
        'txtUnstructured
        '
        Me.txtUnstructured.ComComponent = Me.ModbusTCP_IP
        Me.txtUnstructured.Name = "txtUnstructured"
        Me.txtUnstructured.PLCAddressWriteValue.PLCAddress = "40245"
        '
        'lblIECMAXASDUSize
        '
        Me.lblIECMAXASDUSize.ComComponent = Me.ModbusTCP_IP
        Me.lblIECMAXASDUSize.Name = "lblIECMAXASDUSize"
        '
        'txtIECMAXASDUSize
        '
        Me.txtIECMAXASDUSize.ComComponent = Me.ModbusTCP_IP
        Me.txtIECMAXASDUSize.Name = "txtIECMAXASDUSize"
        Me.txtIECMAXASDUSize.PLCAddressWriteValue.PLCAddress = "40256"
        '
        'lblIECConfirmTimeout
        '
        Me.lblIECConfirmTimeout.ComComponent = Me.ModbusTCP_IP
        Me.lblIECConfirmTimeout.Name = "lblIECConfirmTimeout"
        '
        'txtIECConfirmTimeout
        '
        Me.txtIECConfirmTimeout.ComComponent = Me.ModbusTCP_IP
        Me.txtIECConfirmTimeout.Name = "txtIECConfirmTimeout"
        Me.txtIECConfirmTimeout.PLCAddressWriteValue.PLCAddress = "40252"
        '
        'lblIEC_COA
        '
        Me.lblIEC_COA.ComComponent = Me.ModbusTCP_IP
        Me.lblIEC_COA.Name = "lblIEC_COA"
        '
        'txtIEC_COA
        '
        Me.txtIEC_COA.ComComponent = Me.ModbusTCP_IP
        Me.txtIEC_COA.Name = "txtIEC_COA"
        Me.txtIEC_COA.PLCAddressWriteValue.PLCAddress = "40241"
        '
        'lblIECCOTSize
        '
        Me.lblIECCOTSize.ComComponent = Me.ModbusTCP_IP
        Me.lblIECCOTSize.Name = "lblIECCOTSize"
        '
        'txtIECCOTSize
        '
        Me.txtIECCOTSize.ComComponent = Me.ModbusTCP_IP
        Me.txtIECCOTSize.Name = "txtIECCOTSize"
        Me.txtIECCOTSize.PLCAddressWriteValue.PLCAddress = "40244"
        '
        'lblIECSelectRequired
        '
        Me.lblIECSelectRequired.ComComponent = Me.ModbusTCP_IP
        Me.lblIECSelectRequired.Name = "lblIECSelectRequired"
        '
        'txtIECSelectRequired
        '
        Me.txtIECSelectRequired.ComComponent = Me.ModbusTCP_IP
        Me.txtIECSelectRequired.Name = "txtIECSelectRequired"
        Me.txtIECSelectRequired.PLCAddressWriteValue.PLCAddress = "40255"
        '
        'lblIECMaxRetries
        '
        Me.lblIECMaxRetries.ComComponent = Me.ModbusTCP_IP
        Me.lblIECMaxRetries.Name = "lblIECMaxRetries"
        '
        'txtIECMaxRetries
        '
        Me.txtIECMaxRetries.ComComponent = Me.ModbusTCP_IP
        Me.txtIECMaxRetries.Name = "txtIECMaxRetries"
        Me.txtIECMaxRetries.PLCAddressWriteValue.PLCAddress = "40253"
        '
        'lblIECCOASize
        '
        Me.lblIECCOASize.ComComponent = Me.ModbusTCP_IP
        Me.lblIECCOASize.Name = "lblIECCOASize"
        '
        'txtIECCOASize
        '
        Me.txtIECCOASize.ComComponent = Me.ModbusTCP_IP
        Me.txtIECCOASize.Name = "txtIECCOASize"
        Me.txtIECCOASize.PLCAddressWriteValue.PLCAddress = "40242"
        '
        'lblIECIOASize
        '
        Me.lblIECIOASize.ComComponent = Me.ModbusTCP_IP
        Me.lblIECIOASize.Name = "lblIECIOASize"
        '
        'txtIECIOASize
        '
        Me.txtIECIOASize.ComComponent = Me.ModbusTCP_IP
        Me.txtIECIOASize.Name = "txtIECIOASize"
        Me.txtIECIOASize.PLCAddressWriteValue.PLCAddress = "40243"
        '
        'lblIECRxFrameTimeout
        '
        Me.lblIECRxFrameTimeout.ComComponent = Me.ModbusTCP_IP
        Me.lblIECRxFrameTimeout.Name = "lblIECRxFrameTimeout"
        '
        'txtIECRxFrameTimeout
        '
        Me.txtIECRxFrameTimeout.ComComponent = Me.ModbusTCP_IP
        Me.txtIECRxFrameTimeout.Name = "txtIECRxFrameTimeout"
        Me.txtIECRxFrameTimeout.PLCAddressWriteValue.PLCAddress = "40254"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.panlModBusConfiguration)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "Modbus"
        '
        'panlModBusConfiguration
        '
        Me.panlModBusConfiguration.Controls.Add(Me.lblMBAddressforCOM1)
        Me.panlModBusConfiguration.Controls.Add(Me.txtMBAddressforCOM1)
        Me.panlModBusConfiguration.Controls.Add(Me.lblMBSelectTimeout)
        Me.panlModBusConfiguration.Controls.Add(Me.txtMBSelectTimeout)
        Me.panlModBusConfiguration.Controls.Add(Me.lblMBAddressforCOM3)
        Me.panlModBusConfiguration.Controls.Add(Me.txtMBAddressforCOM3)
        Me.panlModBusConfiguration.Controls.Add(Me.cmbSlave)
        Me.panlModBusConfiguration.Controls.Add(Me.lblRegisterTypeForReadingAI)
        Me.panlModBusConfiguration.Controls.Add(Me.txtRegisterTypeForReadingAI)
        Me.panlModBusConfiguration.Controls.Add(Me.lblModbusMode)
        Me.panlModBusConfiguration.Controls.Add(Me.txtModbusMode)
        Me.panlModBusConfiguration.Controls.Add(Me.lblFunctionCodeForReadingAI)
        Me.panlModBusConfiguration.Controls.Add(Me.txtFunctionCodeForReadingAI)
        Me.panlModBusConfiguration.Controls.Add(Me.lblAddress)
        Me.panlModBusConfiguration.Controls.Add(Me.txtAddress)
        Me.panlModBusConfiguration.Controls.Add(Me.lblAIDeadband2)
        Me.panlModBusConfiguration.Controls.Add(Me.txtAIDeadband2)
        Me.panlModBusConfiguration.Controls.Add(Me.lblMaximumDO)
        Me.panlModBusConfiguration.Controls.Add(Me.txtMaximumDO)
        Me.panlModBusConfiguration.Controls.Add(Me.lblAIDeadband1)
        Me.panlModBusConfiguration.Controls.Add(Me.txtRS485Port)
        Me.panlModBusConfiguration.Controls.Add(Me.lblMaximumDI)
        Me.panlModBusConfiguration.Controls.Add(Me.txtMaximumDI)
        Me.panlModBusConfiguration.Controls.Add(Me.lblMaximumAI)
        Me.panlModBusConfiguration.Controls.Add(Me.txtMaximumAI)
        Me.panlModBusConfiguration.Controls.Add(Me.lblMaximumAO)
        Me.panlModBusConfiguration.Controls.Add(Me.txtMaximumAO)
        Me.panlModBusConfiguration.AutoScroll = True
        Me.panlModBusConfiguration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panlModBusConfiguration.Name = "panlModBusConfiguration"
        '
        'lblMBAddressforCOM1
        '
        Me.lblMBAddressforCOM1.ComComponent = Me.ModbusTCP_IP
        Me.lblMBAddressforCOM1.Name = "lblMBAddressforCOM1"
        '
        'txtMBAddressforCOM1
        '
        Me.txtMBAddressforCOM1.ComComponent = Me.ModbusTCP_IP
        Me.txtMBAddressforCOM1.Name = "txtMBAddressforCOM1"
        Me.txtMBAddressforCOM1.PLCAddressWriteValue.PLCAddress = "I-M0269"
        '
        'lblMBSelectTimeout
        '
        Me.lblMBSelectTimeout.ComComponent = Me.ModbusTCP_IP
        Me.lblMBSelectTimeout.Name = "lblMBSelectTimeout"
        '
        'txtMBSelectTimeout
        '
        Me.txtMBSelectTimeout.ComComponent = Me.ModbusTCP_IP
        Me.txtMBSelectTimeout.Name = "txtMBSelectTimeout"
        Me.txtMBSelectTimeout.PLCAddressWriteValue.PLCAddress = "I-M0271"
        '
        'lblMBAddressforCOM3
        '
        Me.lblMBAddressforCOM3.ComComponent = Me.ModbusTCP_IP
        Me.lblMBAddressforCOM3.Name = "lblMBAddressforCOM3"
        '
        'txtMBAddressforCOM3
        '
        Me.txtMBAddressforCOM3.ComComponent = Me.ModbusTCP_IP
        Me.txtMBAddressforCOM3.Name = "txtMBAddressforCOM3"
        Me.txtMBAddressforCOM3.PLCAddressWriteValue.PLCAddress = "I-M0270"
        '
        'cmbSlave
        '
        Me.cmbSlave.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27"})
        Me.cmbSlave.Name = "cmbSlave"
        '
        'lblRegisterTypeForReadingAI
        '
        Me.lblRegisterTypeForReadingAI.ComComponent = Me.ModbusTCP_IP
        Me.lblRegisterTypeForReadingAI.Name = "lblRegisterTypeForReadingAI"
        '
        'txtRegisterTypeForReadingAI
        '
        Me.txtRegisterTypeForReadingAI.ComComponent = Me.ModbusTCP_IP
        Me.txtRegisterTypeForReadingAI.Name = "txtRegisterTypeForReadingAI"
        '
        'lblModbusMode
        '
        Me.lblModbusMode.ComComponent = Me.ModbusTCP_IP
        Me.lblModbusMode.Name = "lblModbusMode"
        '
        'txtModbusMode
        '
        Me.txtModbusMode.ComComponent = Me.ModbusTCP_IP
        Me.txtModbusMode.Name = "txtModbusMode"
        Me.txtModbusMode.PLCAddressWriteValue.PLCAddress = "I-M0268"
        '
        'lblFunctionCodeForReadingAI
        '
        Me.lblFunctionCodeForReadingAI.ComComponent = Me.ModbusTCP_IP
        Me.lblFunctionCodeForReadingAI.Name = "lblFunctionCodeForReadingAI"
        '
        'txtFunctionCodeForReadingAI
        '
        Me.txtFunctionCodeForReadingAI.ComComponent = Me.ModbusTCP_IP
        Me.txtFunctionCodeForReadingAI.Name = "txtFunctionCodeForReadingAI"
        '
        'lblAddress
        '
        Me.lblAddress.ComComponent = Me.ModbusTCP_IP
        Me.lblAddress.Name = "lblAddress"
        '
        'txtAddress
        '
        Me.txtAddress.ComComponent = Me.ModbusTCP_IP
        Me.txtAddress.Name = "txtAddress"
        '
        'lblAIDeadband2
        '
        Me.lblAIDeadband2.ComComponent = Me.ModbusTCP_IP
        Me.lblAIDeadband2.Name = "lblAIDeadband2"
        '
        'txtAIDeadband2
        '
        Me.txtAIDeadband2.ComComponent = Me.ModbusTCP_IP
        Me.txtAIDeadband2.Name = "txtAIDeadband2"
        '
        'lblMaximumDO
        '
        Me.lblMaximumDO.ComComponent = Me.ModbusTCP_IP
        Me.lblMaximumDO.Name = "lblMaximumDO"
        '
        'txtMaximumDO
        '
        Me.txtMaximumDO.ComComponent = Me.ModbusTCP_IP
        Me.txtMaximumDO.Name = "txtMaximumDO"
        '
        'lblAIDeadband1
        '
        Me.lblAIDeadband1.ComComponent = Me.ModbusTCP_IP
        Me.lblAIDeadband1.Name = "lblAIDeadband1"
        '
        'txtRS485Port
        '
        Me.txtRS485Port.ComComponent = Me.ModbusTCP_IP
        Me.txtRS485Port.Name = "txtRS485Port"
        '
        'lblMaximumDI
        '
        Me.lblMaximumDI.ComComponent = Me.ModbusTCP_IP
        Me.lblMaximumDI.Name = "lblMaximumDI"
        '
        'txtMaximumDI
        '
        Me.txtMaximumDI.ComComponent = Me.ModbusTCP_IP
        Me.txtMaximumDI.Name = "txtMaximumDI"
        '
        'lblMaximumAI
        '
        Me.lblMaximumAI.ComComponent = Me.ModbusTCP_IP
        Me.lblMaximumAI.Name = "lblMaximumAI"
        '
        'txtMaximumAI
        '
        Me.txtMaximumAI.ComComponent = Me.ModbusTCP_IP
        Me.txtMaximumAI.Name = "txtMaximumAI"
        '
        'lblMaximumAO
        '
        Me.lblMaximumAO.ComComponent = Me.ModbusTCP_IP
        Me.lblMaximumAO.Name = "lblMaximumAO"
        '
        'txtMaximumAO
        '
        Me.txtMaximumAO.ComComponent = Me.ModbusTCP_IP
        Me.txtMaximumAO.Name = "txtMaximumAO"
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.PanlMainLED)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Text = "LED Mapping"
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Panel4)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Text = "Diagnostic"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.lblSectionCounter)
        Me.Panel4.Controls.Add(Me.txtSectionCounter)
        Me.Panel4.Controls.Add(Me.lblpermissibleVoltageDifference)
        Me.Panel4.Controls.Add(Me.txtpermissibleVoltageDifference)
        Me.Panel4.Controls.Add(Me.lblInrushBlockingEnable)
        Me.Panel4.Controls.Add(Me.txtInrushBlockingEnable)
        Me.Panel4.Controls.Add(Me.lblPermissiblePhaseDifference)
        Me.Panel4.Controls.Add(Me.txtPermissiblePhaseDifference)
        Me.Panel4.Controls.Add(Me.lblSectionResetTime)
        Me.Panel4.Controls.Add(Me.txtSectionResetTime)
        Me.Panel4.Controls.Add(Me.cmbReserved)
        Me.Panel4.Controls.Add(Me.lblReserved)
        Me.Panel4.Controls.Add(Me.txtReserved)
        Me.Panel4.Controls.Add(Me.lblResetTime)
        Me.Panel4.Controls.Add(Me.txtResetTime)
        Me.Panel4.Controls.Add(Me.lblResetType)
        Me.Panel4.Controls.Add(Me.txtResetType)
        Me.Panel4.Controls.Add(Me.lblInrushBlockingTime)
        Me.Panel4.Controls.Add(Me.txtInrushBlockingTime)
        Me.Panel4.Controls.Add(Me.lblFaultTime)
        Me.Panel4.Controls.Add(Me.txtFaultTime)
        Me.Panel4.Controls.Add(Me.lblEarthFaultLevel)
        Me.Panel4.Controls.Add(Me.txtEarthFaultLevel)
        Me.Panel4.Controls.Add(Me.lblOverCurrentLevelPhaseC)
        Me.Panel4.Controls.Add(Me.txtOverCurrentLevelPhaseC)
        Me.Panel4.Controls.Add(Me.lblOverCurrentLevelPhaseB)
        Me.Panel4.Controls.Add(Me.txtOverCurrentLevelPhaseB)
        Me.Panel4.Controls.Add(Me.txtOverCurrentLevelPhaseA)
        Me.Panel4.Controls.Add(Me.lblOverCurrentLevelPhaseA)
        Me.Panel4.AutoScroll = True
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Name = "Panel4"
        '
        'lblSectionCounter
        '
        Me.lblSectionCounter.ComComponent = Me.ModbusTCP_IP
        Me.lblSectionCounter.Name = "lblSectionCounter"
        '
        'txtSectionCounter
        '
        Me.txtSectionCounter.ComComponent = Me.ModbusTCP_IP
        Me.txtSectionCounter.Name = "txtSectionCounter"
        Me.txtSectionCounter.PLCAddressWriteValue.PLCAddress = "40547"
        '
        'lblpermissibleVoltageDifference
        '
        Me.lblpermissibleVoltageDifference.ComComponent = Me.ModbusTCP_IP
        Me.lblpermissibleVoltageDifference.Name = "lblpermissibleVoltageDifference"
        '
        'txtpermissibleVoltageDifference
        '
        Me.txtpermissibleVoltageDifference.ComComponent = Me.ModbusTCP_IP
        Me.txtpermissibleVoltageDifference.Name = "txtpermissibleVoltageDifference"
        Me.txtpermissibleVoltageDifference.PLCAddressWriteValue.PLCAddress = "40546"
        '
        'lblInrushBlockingEnable
        '
        Me.lblInrushBlockingEnable.ComComponent = Me.ModbusTCP_IP
        Me.lblInrushBlockingEnable.Name = "lblInrushBlockingEnable"
        '
        'txtInrushBlockingEnable
        '
        Me.txtInrushBlockingEnable.ComComponent = Me.ModbusTCP_IP
        Me.txtInrushBlockingEnable.Name = "txtInrushBlockingEnable"
        Me.txtInrushBlockingEnable.PLCAddressWriteValue.PLCAddress = "40545"
        '
        'lblPermissiblePhaseDifference
        '
        Me.lblPermissiblePhaseDifference.ComComponent = Me.ModbusTCP_IP
        Me.lblPermissiblePhaseDifference.Name = "lblPermissiblePhaseDifference"
        '
        'txtPermissiblePhaseDifference
        '
        Me.txtPermissiblePhaseDifference.ComComponent = Me.ModbusTCP_IP
        Me.txtPermissiblePhaseDifference.Name = "txtPermissiblePhaseDifference"
        Me.txtPermissiblePhaseDifference.PLCAddressWriteValue.PLCAddress = "40541"
        '
        'lblSectionResetTime
        '
        Me.lblSectionResetTime.ComComponent = Me.ModbusTCP_IP
        Me.lblSectionResetTime.Name = "lblSectionResetTime"
        '
        'txtSectionResetTime
        '
        Me.txtSectionResetTime.ComComponent = Me.ModbusTCP_IP
        Me.txtSectionResetTime.Name = "txtSectionResetTime"
        Me.txtSectionResetTime.PLCAddressWriteValue.PLCAddress = "40548"
        '
        'cmbReserved
        '
        Me.cmbReserved.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35"})
        Me.cmbReserved.Name = "cmbReserved"
        '
        'lblReserved
        '
        Me.lblReserved.ComComponent = Me.ModbusTCP_IP
        Me.lblReserved.Name = "lblReserved"
        '
        'txtReserved
        '
        Me.txtReserved.ComComponent = Me.ModbusTCP_IP
        Me.txtReserved.Name = "txtReserved"
        '
        'lblResetTime
        '
        Me.lblResetTime.ComComponent = Me.ModbusTCP_IP
        Me.lblResetTime.Name = "lblResetTime"
        '
        'txtResetTime
        '
        Me.txtResetTime.ComComponent = Me.ModbusTCP_IP
        Me.txtResetTime.Name = "txtResetTime"
        Me.txtResetTime.PLCAddressWriteValue.PLCAddress = "40539"
        '
        'lblResetType
        '
        Me.lblResetType.ComComponent = Me.ModbusTCP_IP
        Me.lblResetType.Name = "lblResetType"
        '
        'txtResetType
        '
        Me.txtResetType.ComComponent = Me.ModbusTCP_IP
        Me.txtResetType.Name = "txtResetType"
        Me.txtResetType.PLCAddressWriteValue.PLCAddress = "40538"
        '
        'lblInrushBlockingTime
        '
        Me.lblInrushBlockingTime.ComComponent = Me.ModbusTCP_IP
        Me.lblInrushBlockingTime.Name = "lblInrushBlockingTime"
        '
        'txtInrushBlockingTime
        '
        Me.txtInrushBlockingTime.ComComponent = Me.ModbusTCP_IP
        Me.txtInrushBlockingTime.Name = "txtInrushBlockingTime"
        Me.txtInrushBlockingTime.PLCAddressWriteValue.PLCAddress = "40537"
        '
        'lblFaultTime
        '
        Me.lblFaultTime.ComComponent = Me.ModbusTCP_IP
        Me.lblFaultTime.Name = "lblFaultTime"
        '
        'txtFaultTime
        '
        Me.txtFaultTime.ComComponent = Me.ModbusTCP_IP
        Me.txtFaultTime.Name = "txtFaultTime"
        Me.txtFaultTime.PLCAddressWriteValue.PLCAddress = "40536"
        '
        'lblEarthFaultLevel
        '
        Me.lblEarthFaultLevel.ComComponent = Me.ModbusTCP_IP
        Me.lblEarthFaultLevel.Name = "lblEarthFaultLevel"
        '
        'txtEarthFaultLevel
        '
        Me.txtEarthFaultLevel.ComComponent = Me.ModbusTCP_IP
        Me.txtEarthFaultLevel.Name = "txtEarthFaultLevel"
        Me.txtEarthFaultLevel.PLCAddressWriteValue.PLCAddress = "40535"
        '
        'lblOverCurrentLevelPhaseC
        '
        Me.lblOverCurrentLevelPhaseC.ComComponent = Me.ModbusTCP_IP
        Me.lblOverCurrentLevelPhaseC.Name = "lblOverCurrentLevelPhaseC"
        '
        'txtOverCurrentLevelPhaseC
        '
        Me.txtOverCurrentLevelPhaseC.ComComponent = Me.ModbusTCP_IP
        Me.txtOverCurrentLevelPhaseC.Name = "txtOverCurrentLevelPhaseC"
        Me.txtOverCurrentLevelPhaseC.PLCAddressWriteValue.PLCAddress = "40534"
        '
        'lblOverCurrentLevelPhaseB
        '
        Me.lblOverCurrentLevelPhaseB.ComComponent = Me.ModbusTCP_IP
        Me.lblOverCurrentLevelPhaseB.Name = "lblOverCurrentLevelPhaseB"
        '
        'txtOverCurrentLevelPhaseB
        '
        Me.txtOverCurrentLevelPhaseB.ComComponent = Me.ModbusTCP_IP
        Me.txtOverCurrentLevelPhaseB.Name = "txtOverCurrentLevelPhaseB"
        Me.txtOverCurrentLevelPhaseB.PLCAddressWriteValue.PLCAddress = "40533"
        '
        'txtOverCurrentLevelPhaseA
        '
        Me.txtOverCurrentLevelPhaseA.ComComponent = Me.ModbusTCP_IP
        Me.txtOverCurrentLevelPhaseA.Name = "txtOverCurrentLevelPhaseA"
        Me.txtOverCurrentLevelPhaseA.PLCAddressWriteValue.PLCAddress = "40532"
        '
        'lblOverCurrentLevelPhaseA
        '
        Me.lblOverCurrentLevelPhaseA.ComComponent = Me.ModbusTCP_IP
        Me.lblOverCurrentLevelPhaseA.Name = "lblOverCurrentLevelPhaseA"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.panlLocal)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Text = "Local I/O"
        '
        'panlLocal
        '
        Me.panlLocal.Controls.Add(Me.lblDI)
        Me.panlLocal.Controls.Add(Me.txtDI)
        Me.panlLocal.Controls.Add(Me.cmbDI)
        Me.panlLocal.Controls.Add(Me.lblNCTRatio)
        Me.panlLocal.Controls.Add(Me.txtNCTRatio)
        Me.panlLocal.Controls.Add(Me.lblDO_OpenStatus)
        Me.panlLocal.Controls.Add(Me.cmbDO_OpenStatus)
        Me.panlLocal.Controls.Add(Me.txtDO_OpenStatus)
        Me.panlLocal.Controls.Add(Me.lblDI_DebounceTime)
        Me.panlLocal.Controls.Add(Me.cmbDI_DebounceTime)
        Me.panlLocal.Controls.Add(Me.txtDI_DebounceTime)
        Me.panlLocal.Controls.Add(Me.lblCTRatio)
        Me.panlLocal.Controls.Add(Me.txtCTRatio)
        Me.panlLocal.Controls.Add(Me.lblVTRatio)
        Me.panlLocal.Controls.Add(Me.txtVTRatio)
        Me.panlLocal.Controls.Add(Me.lblDO_CloseStatus)
        Me.panlLocal.Controls.Add(Me.cmbDO_CloseStatus)
        Me.panlLocal.Controls.Add(Me.txtDO_CloseStatus)
        Me.panlLocal.Controls.Add(Me.lblDO_PulseDuration)
        Me.panlLocal.Controls.Add(Me.txtDO_PulseDuration)
        Me.panlLocal.Controls.Add(Me.cmbDO_PulseDuration)
        Me.panlLocal.Controls.Add(Me.lblAI_DeadBand)
        Me.panlLocal.Controls.Add(Me.cmbAI_DeadBand)
        Me.panlLocal.Controls.Add(Me.txtAI_DeadBand)
        Me.panlLocal.AutoScroll = True
        Me.panlLocal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panlLocal.Name = "panlLocal"
        '
        'lblDI
        '
        Me.lblDI.ComComponent = Me.ModbusTCP_IP
        Me.lblDI.Name = "lblDI"
        '
        'txtDI
        '
        Me.txtDI.ComComponent = Me.ModbusTCP_IP
        Me.txtDI.Name = "txtDI"
        '
        'cmbDI
        '
        Me.cmbDI.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.cmbDI.Name = "cmbDI"
        '
        'lblNCTRatio
        '
        Me.lblNCTRatio.ComComponent = Me.ModbusTCP_IP
        Me.lblNCTRatio.Name = "lblNCTRatio"
        '
        'txtNCTRatio
        '
        Me.txtNCTRatio.ComComponent = Me.ModbusTCP_IP
        Me.txtNCTRatio.Name = "txtNCTRatio"
        Me.txtNCTRatio.PLCAddressWriteValue.PLCAddress = "I-M0810"
        '
        'lblDO_OpenStatus
        '
        Me.lblDO_OpenStatus.ComComponent = Me.ModbusTCP_IP
        Me.lblDO_OpenStatus.Name = "lblDO_OpenStatus"
        '
        'cmbDO_OpenStatus
        '
        Me.cmbDO_OpenStatus.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cmbDO_OpenStatus.Name = "cmbDO_OpenStatus"
        '
        'txtDO_OpenStatus
        '
        Me.txtDO_OpenStatus.ComComponent = Me.ModbusTCP_IP
        Me.txtDO_OpenStatus.Name = "txtDO_OpenStatus"
        '
        'lblDI_DebounceTime
        '
        Me.lblDI_DebounceTime.ComComponent = Me.ModbusTCP_IP
        Me.lblDI_DebounceTime.Name = "lblDI_DebounceTime"
        '
        'cmbDI_DebounceTime
        '
        Me.cmbDI_DebounceTime.Name = "cmbDI_DebounceTime"
        '
        'txtDI_DebounceTime
        '
        Me.txtDI_DebounceTime.ComComponent = Me.ModbusTCP_IP
        Me.txtDI_DebounceTime.Name = "txtDI_DebounceTime"
        '
        'lblCTRatio
        '
        Me.lblCTRatio.ComComponent = Me.ModbusTCP_IP
        Me.lblCTRatio.Name = "lblCTRatio"
        '
        'txtCTRatio
        '
        Me.txtCTRatio.ComComponent = Me.ModbusTCP_IP
        Me.txtCTRatio.Name = "txtCTRatio"
        Me.txtCTRatio.PLCAddressWriteValue.PLCAddress = "I-M0814"
        '
        'lblVTRatio
        '
        Me.lblVTRatio.ComComponent = Me.ModbusTCP_IP
        Me.lblVTRatio.Name = "lblVTRatio"
        '
        'txtVTRatio
        '
        Me.txtVTRatio.ComComponent = Me.ModbusTCP_IP
        Me.txtVTRatio.Name = "txtVTRatio"
        Me.txtVTRatio.PLCAddressWriteValue.PLCAddress = "I-M0816"
        '
        'lblDO_CloseStatus
        '
        Me.lblDO_CloseStatus.ComComponent = Me.ModbusTCP_IP
        Me.lblDO_CloseStatus.Name = "lblDO_CloseStatus"
        '
        'cmbDO_CloseStatus
        '
        Me.cmbDO_CloseStatus.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cmbDO_CloseStatus.Name = "cmbDO_CloseStatus"
        '
        'txtDO_CloseStatus
        '
        Me.txtDO_CloseStatus.ComComponent = Me.ModbusTCP_IP
        Me.txtDO_CloseStatus.Name = "txtDO_CloseStatus"
        '
        'lblDO_PulseDuration
        '
        Me.lblDO_PulseDuration.ComComponent = Me.ModbusTCP_IP
        Me.lblDO_PulseDuration.Name = "lblDO_PulseDuration"
        '
        'txtDO_PulseDuration
        '
        Me.txtDO_PulseDuration.ComComponent = Me.ModbusTCP_IP
        Me.txtDO_PulseDuration.Name = "txtDO_PulseDuration"
        '
        'cmbDO_PulseDuration
        '
        Me.cmbDO_PulseDuration.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cmbDO_PulseDuration.Name = "cmbDO_PulseDuration"
        '
        'lblAI_DeadBand
        '
        Me.lblAI_DeadBand.ComComponent = Me.ModbusTCP_IP
        Me.lblAI_DeadBand.Name = "lblAI_DeadBand"
        '
        'cmbAI_DeadBand
        '
        Me.cmbAI_DeadBand.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16"})
        Me.cmbAI_DeadBand.Name = "cmbAI_DeadBand"
        '
        'txtAI_DeadBand
        '
        Me.txtAI_DeadBand.ComComponent = Me.ModbusTCP_IP
        Me.txtAI_DeadBand.Name = "txtAI_DeadBand"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.PanelRemote)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Text = "Remote I/O"
        '
        'PanelRemote
        '
        Me.PanelRemote.Controls.Add(Me.panlButtons)
        Me.PanelRemote.Controls.Add(Me.Panl1To17Slave)
        Me.PanelRemote.Controls.Add(Me.Panl18To27Slave)
        Me.PanelRemote.AutoScroll = True
        Me.PanelRemote.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelRemote.Name = "PanelRemote"
        '
        'Panl18To27Slave
        '
        Me.Panl18To27Slave.Controls.Add(Me.lblDIStartMappingAddress)
        Me.Panl18To27Slave.Controls.Add(Me.KeyboardInput180)
        Me.Panl18To27Slave.Controls.Add(Me.BasicLabel180)
        Me.Panl18To27Slave.Controls.Add(Me.lblAIStartMappingAddress)
        Me.Panl18To27Slave.Controls.Add(Me.KeyboardInput181)
        Me.Panl18To27Slave.Controls.Add(Me.BasicLabel181)
        Me.Panl18To27Slave.AutoSize = True
        Me.Panl18To27Slave.Name = "Panl18To27Slave"
        CType(Me.Panl18To27Slave, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'lblDIStartMappingAddress
        '
        Me.lblDIStartMappingAddress.Name = "lblDIStartMappingAddress"
        '
        'KeyboardInput180
        '
        Me.KeyboardInput180.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput180.Name = "KeyboardInput180"
        '
        'BasicLabel180
        '
        Me.BasicLabel180.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel180.Name = "BasicLabel180"
        '
        'lblAIStartMappingAddress
        '
        Me.lblAIStartMappingAddress.Name = "lblAIStartMappingAddress"
        '
        'KeyboardInput181
        '
        Me.KeyboardInput181.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput181.Name = "KeyboardInput181"
        '
        'BasicLabel181
        '
        Me.BasicLabel181.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel181.Name = "BasicLabel181"
        '
        'panlButtons
        '
        Me.panlButtons.Controls.Add(Me.Button2)
        Me.panlButtons.Controls.Add(Me.Button3)
        Me.panlButtons.Controls.Add(Me.Button4)
        Me.panlButtons.Controls.Add(Me.Button5)
        Me.panlButtons.Controls.Add(Me.Button6)
        Me.panlButtons.Controls.Add(Me.Button7)
        Me.panlButtons.Controls.Add(Me.Button8)
        Me.panlButtons.Controls.Add(Me.Button9)
        Me.panlButtons.Controls.Add(Me.Button10)
        Me.panlButtons.Controls.Add(Me.Button11)
        Me.panlButtons.Controls.Add(Me.Button12)
        Me.panlButtons.Controls.Add(Me.Button13)
        Me.panlButtons.Controls.Add(Me.Button14)
        Me.panlButtons.Controls.Add(Me.Button15)
        Me.panlButtons.Controls.Add(Me.Button16)
        Me.panlButtons.Controls.Add(Me.Button17)
        Me.panlButtons.Controls.Add(Me.Button18)
        Me.panlButtons.Controls.Add(Me.Button19)
        Me.panlButtons.Controls.Add(Me.Button20)
        Me.panlButtons.Controls.Add(Me.Button21)
        Me.panlButtons.Controls.Add(Me.Button22)
        Me.panlButtons.Controls.Add(Me.Button23)
        Me.panlButtons.Controls.Add(Me.Button24)
        Me.panlButtons.Controls.Add(Me.Button25)
        Me.panlButtons.Controls.Add(Me.Button26)
        Me.panlButtons.Controls.Add(Me.Button27)
        Me.panlButtons.Controls.Add(Me.Button28)
        Me.panlButtons.AutoSize = True
        CType(Me.panlButtons, System.Windows.Forms.FlowLayoutPanel).FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.panlButtons.Name = "panlButtons"
        CType(Me.panlButtons, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Button2
        '
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "DO - Open status"
        '
        'Button3
        '
        Me.Button3.Name = "Button3"
        Me.Button3.Text = "DO - Close status"
        '
        'Button17
        '
        Me.Button17.Name = "Button17"
        Me.Button17.Text = "AI - Input 3 - Momentary value"
        '
        'Button4
        '
        Me.Button4.Name = "Button4"
        Me.Button4.Text = "DO - Release status"
        '
        'Button18
        '
        Me.Button18.Name = "Button18"
        Me.Button18.Text = "AI - Input 4 - Momentary value"
        '
        'Button5
        '
        Me.Button5.Name = "Button5"
        Me.Button5.Text = "DO - Local status"
        '
        'Button19
        '
        Me.Button19.Name = "Button19"
        Me.Button19.Text = "AI - Input 5 - Momentary value"
        '
        'Button6
        '
        Me.Button6.Name = "Button6"
        Me.Button6.Text = "DO - Lock status"
        '
        'Button20
        '
        Me.Button20.Name = "Button20"
        Me.Button20.Text = "AI - Input 6 - Momentary value"
        '
        'Button7
        '
        Me.Button7.Name = "Button7"
        Me.Button7.Text = "DO - Unlock status"
        '
        'Button21
        '
        Me.Button21.Name = "Button21"
        Me.Button21.Text = "AI - Input 7 - Momentary value"
        '
        'Button13
        '
        Me.Button13.Name = "Button13"
        Me.Button13.Text = "DO - Communication error state"
        '
        'Button22
        '
        Me.Button22.Name = "Button22"
        Me.Button22.Text = "AI - Input 8 - Momentary value"
        '
        'Button12
        '
        Me.Button12.Name = "Button12"
        Me.Button12.Text = "DO - Output 4 - Force state"
        '
        'Button23
        '
        Me.Button23.Name = "Button23"
        Me.Button23.Text = "AI - Input 1 - Sensor type for display"
        '
        'Button11
        '
        Me.Button11.Name = "Button11"
        Me.Button11.Text = "DO - Output 3 - Force state"
        '
        'Button24
        '
        Me.Button24.Name = "Button24"
        Me.Button24.Text = "AI - Input 2 - Sensor type for display"
        '
        'Button10
        '
        Me.Button10.Name = "Button10"
        Me.Button10.Text = "DO - Output 2 - Force state"
        '
        'Button25
        '
        Me.Button25.Name = "Button25"
        Me.Button25.Text = "AI - Input 3 - Sensor type for display"
        '
        'Button9
        '
        Me.Button9.Name = "Button9"
        Me.Button9.Text = "DO - Output 1 - Force state"
        '
        'Button26
        '
        Me.Button26.Name = "Button26"
        Me.Button26.Text = "AI - Input 4 - Sensor type for display"
        '
        'Button8
        '
        Me.Button8.Name = "Button8"
        Me.Button8.Text = "DO - Power status"
        '
        'Button27
        '
        Me.Button27.Name = "Button27"
        Me.Button27.Text = "AI - Input 5 - Sensor type for display"
        '
        'Button16
        '
        Me.Button16.Name = "Button16"
        Me.Button16.Text = "AI - Input 2 - Momentary value"
        '
        'Button28
        '
        Me.Button28.Name = "Button28"
        Me.Button28.Text = "AI - Input 6 - Sensor type for display"
        '
        'Button15
        '
        Me.Button15.Name = "Button15"
        Me.Button15.Text = "AI - Input 1 - Momentary value"
        '
        'Button14
        '
        Me.Button14.Name = "Button14"
        Me.Button14.Text = "AI - Dead band"
        '
        'Panl1To17Slave
        '
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput500)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel500)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput501)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel501)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput502)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel502)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput503)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel503)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput504)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel504)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput505)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel505)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput506)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel506)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput507)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel507)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput508)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel508)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput509)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel509)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput510)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel510)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput511)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel511)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput512)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel512)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput513)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel513)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput514)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel514)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput515)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel515)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput516)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel516)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput517)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel517)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput518)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel518)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput519)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel519)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput520)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel520)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput521)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel521)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput522)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel522)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput523)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel523)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput524)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel524)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput525)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel525)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput526)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel526)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput527)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel527)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput528)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel528)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput529)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel529)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput530)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel530)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput531)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel531)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput532)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel532)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput533)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel533)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput534)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel534)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput535)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel535)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput536)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel536)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput537)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel537)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput538)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel538)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput539)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel539)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput540)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel540)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput541)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel541)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput542)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel542)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput543)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel543)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput544)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel544)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput545)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel545)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput546)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel546)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput547)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel547)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput548)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel548)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput549)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel549)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput550)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel550)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput551)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel551)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput552)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel552)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput553)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel553)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput554)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel554)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput555)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel555)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput556)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel556)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput557)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel557)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput558)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel558)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput559)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel559)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput560)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel560)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput561)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel561)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput562)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel562)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput563)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel563)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput564)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel564)
        Me.Panl1To17Slave.Controls.Add(Me.KeyboardInput565)
        Me.Panl1To17Slave.Controls.Add(Me.BasicLabel565)
        Me.Panl1To17Slave.AutoSize = True
        CType(Me.Panl1To17Slave, System.Windows.Forms.FlowLayoutPanel).FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.Panl1To17Slave.Name = "Panl1To17Slave"
        CType(Me.Panl1To17Slave, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'KeyboardInput516
        '
        Me.KeyboardInput516.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput516.Name = "KeyboardInput516"
        '
        'BasicLabel516
        '
        Me.BasicLabel516.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel516.Name = "BasicLabel516"
        '
        'KeyboardInput517
        '
        Me.KeyboardInput517.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput517.Name = "KeyboardInput517"
        '
        'BasicLabel517
        '
        Me.BasicLabel517.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel517.Name = "BasicLabel517"
        '
        'BasicLabel551
        '
        Me.BasicLabel551.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel551.Name = "BasicLabel551"
        '
        'KeyboardInput551
        '
        Me.KeyboardInput551.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput551.Name = "KeyboardInput551"
        '
        'KeyboardInput550
        '
        Me.KeyboardInput550.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput550.Name = "KeyboardInput550"
        '
        'BasicLabel550
        '
        Me.BasicLabel550.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel550.Name = "BasicLabel550"
        '
        'BasicLabel553
        '
        Me.BasicLabel553.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel553.Name = "BasicLabel553"
        '
        'KeyboardInput553
        '
        Me.KeyboardInput553.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput553.Name = "KeyboardInput553"
        '
        'KeyboardInput552
        '
        Me.KeyboardInput552.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput552.Name = "KeyboardInput552"
        '
        'BasicLabel552
        '
        Me.BasicLabel552.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel552.Name = "BasicLabel552"
        '
        'BasicLabel555
        '
        Me.BasicLabel555.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel555.Name = "BasicLabel555"
        '
        'KeyboardInput555
        '
        Me.KeyboardInput555.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput555.Name = "KeyboardInput555"
        '
        'KeyboardInput554
        '
        Me.KeyboardInput554.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput554.Name = "KeyboardInput554"
        '
        'BasicLabel554
        '
        Me.BasicLabel554.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel554.Name = "BasicLabel554"
        '
        'BasicLabel557
        '
        Me.BasicLabel557.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel557.Name = "BasicLabel557"
        '
        'KeyboardInput557
        '
        Me.KeyboardInput557.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput557.Name = "KeyboardInput557"
        '
        'KeyboardInput556
        '
        Me.KeyboardInput556.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput556.Name = "KeyboardInput556"
        '
        'BasicLabel556
        '
        Me.BasicLabel556.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel556.Name = "BasicLabel556"
        '
        'BasicLabel559
        '
        Me.BasicLabel559.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel559.Name = "BasicLabel559"
        '
        'KeyboardInput559
        '
        Me.KeyboardInput559.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput559.Name = "KeyboardInput559"
        '
        'KeyboardInput558
        '
        Me.KeyboardInput558.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput558.Name = "KeyboardInput558"
        '
        'BasicLabel558
        '
        Me.BasicLabel558.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel558.Name = "BasicLabel558"
        '
        'BasicLabel561
        '
        Me.BasicLabel561.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel561.Name = "BasicLabel561"
        '
        'KeyboardInput561
        '
        Me.KeyboardInput561.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput561.Name = "KeyboardInput561"
        '
        'KeyboardInput560
        '
        Me.KeyboardInput560.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput560.Name = "KeyboardInput560"
        '
        'BasicLabel560
        '
        Me.BasicLabel560.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel560.Name = "BasicLabel560"
        '
        'BasicLabel563
        '
        Me.BasicLabel563.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel563.Name = "BasicLabel563"
        '
        'KeyboardInput563
        '
        Me.KeyboardInput563.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput563.Name = "KeyboardInput563"
        '
        'KeyboardInput562
        '
        Me.KeyboardInput562.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput562.Name = "KeyboardInput562"
        '
        'BasicLabel562
        '
        Me.BasicLabel562.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel562.Name = "BasicLabel562"
        '
        'BasicLabel565
        '
        Me.BasicLabel565.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel565.Name = "BasicLabel565"
        '
        'KeyboardInput565
        '
        Me.KeyboardInput565.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput565.Name = "KeyboardInput565"
        '
        'KeyboardInput564
        '
        Me.KeyboardInput564.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput564.Name = "KeyboardInput564"
        '
        'BasicLabel564
        '
        Me.BasicLabel564.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel564.Name = "BasicLabel564"
        '
        'BasicLabel535
        '
        Me.BasicLabel535.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel535.Name = "BasicLabel535"
        '
        'KeyboardInput535
        '
        Me.KeyboardInput535.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput535.Name = "KeyboardInput535"
        '
        'KeyboardInput534
        '
        Me.KeyboardInput534.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput534.Name = "KeyboardInput534"
        '
        'BasicLabel534
        '
        Me.BasicLabel534.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel534.Name = "BasicLabel534"
        '
        'BasicLabel537
        '
        Me.BasicLabel537.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel537.Name = "BasicLabel537"
        '
        'KeyboardInput537
        '
        Me.KeyboardInput537.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput537.Name = "KeyboardInput537"
        '
        'KeyboardInput536
        '
        Me.KeyboardInput536.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput536.Name = "KeyboardInput536"
        '
        'BasicLabel536
        '
        Me.BasicLabel536.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel536.Name = "BasicLabel536"
        '
        'BasicLabel539
        '
        Me.BasicLabel539.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel539.Name = "BasicLabel539"
        '
        'KeyboardInput539
        '
        Me.KeyboardInput539.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput539.Name = "KeyboardInput539"
        '
        'KeyboardInput538
        '
        Me.KeyboardInput538.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput538.Name = "KeyboardInput538"
        '
        'BasicLabel538
        '
        Me.BasicLabel538.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel538.Name = "BasicLabel538"
        '
        'BasicLabel541
        '
        Me.BasicLabel541.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel541.Name = "BasicLabel541"
        '
        'KeyboardInput541
        '
        Me.KeyboardInput541.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput541.Name = "KeyboardInput541"
        '
        'KeyboardInput540
        '
        Me.KeyboardInput540.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput540.Name = "KeyboardInput540"
        '
        'BasicLabel540
        '
        Me.BasicLabel540.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel540.Name = "BasicLabel540"
        '
        'BasicLabel543
        '
        Me.BasicLabel543.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel543.Name = "BasicLabel543"
        '
        'KeyboardInput543
        '
        Me.KeyboardInput543.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput543.Name = "KeyboardInput543"
        '
        'KeyboardInput542
        '
        Me.KeyboardInput542.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput542.Name = "KeyboardInput542"
        '
        'BasicLabel542
        '
        Me.BasicLabel542.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel542.Name = "BasicLabel542"
        '
        'BasicLabel545
        '
        Me.BasicLabel545.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel545.Name = "BasicLabel545"
        '
        'KeyboardInput545
        '
        Me.KeyboardInput545.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput545.Name = "KeyboardInput545"
        '
        'KeyboardInput544
        '
        Me.KeyboardInput544.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput544.Name = "KeyboardInput544"
        '
        'BasicLabel544
        '
        Me.BasicLabel544.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel544.Name = "BasicLabel544"
        '
        'BasicLabel547
        '
        Me.BasicLabel547.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel547.Name = "BasicLabel547"
        '
        'KeyboardInput547
        '
        Me.KeyboardInput547.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput547.Name = "KeyboardInput547"
        '
        'KeyboardInput546
        '
        Me.KeyboardInput546.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput546.Name = "KeyboardInput546"
        '
        'BasicLabel546
        '
        Me.BasicLabel546.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel546.Name = "BasicLabel546"
        '
        'BasicLabel549
        '
        Me.BasicLabel549.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel549.Name = "BasicLabel549"
        '
        'KeyboardInput549
        '
        Me.KeyboardInput549.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput549.Name = "KeyboardInput549"
        '
        'KeyboardInput548
        '
        Me.KeyboardInput548.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput548.Name = "KeyboardInput548"
        '
        'BasicLabel548
        '
        Me.BasicLabel548.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel548.Name = "BasicLabel548"
        '
        'BasicLabel519
        '
        Me.BasicLabel519.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel519.Name = "BasicLabel519"
        '
        'KeyboardInput519
        '
        Me.KeyboardInput519.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput519.Name = "KeyboardInput519"
        '
        'KeyboardInput518
        '
        Me.KeyboardInput518.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput518.Name = "KeyboardInput518"
        '
        'BasicLabel518
        '
        Me.BasicLabel518.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel518.Name = "BasicLabel518"
        '
        'BasicLabel521
        '
        Me.BasicLabel521.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel521.Name = "BasicLabel521"
        '
        'KeyboardInput521
        '
        Me.KeyboardInput521.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput521.Name = "KeyboardInput521"
        '
        'KeyboardInput520
        '
        Me.KeyboardInput520.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput520.Name = "KeyboardInput520"
        '
        'BasicLabel520
        '
        Me.BasicLabel520.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel520.Name = "BasicLabel520"
        '
        'BasicLabel523
        '
        Me.BasicLabel523.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel523.Name = "BasicLabel523"
        '
        'KeyboardInput523
        '
        Me.KeyboardInput523.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput523.Name = "KeyboardInput523"
        '
        'KeyboardInput522
        '
        Me.KeyboardInput522.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput522.Name = "KeyboardInput522"
        '
        'BasicLabel522
        '
        Me.BasicLabel522.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel522.Name = "BasicLabel522"
        '
        'BasicLabel525
        '
        Me.BasicLabel525.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel525.Name = "BasicLabel525"
        '
        'KeyboardInput525
        '
        Me.KeyboardInput525.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput525.Name = "KeyboardInput525"
        '
        'KeyboardInput524
        '
        Me.KeyboardInput524.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput524.Name = "KeyboardInput524"
        '
        'BasicLabel524
        '
        Me.BasicLabel524.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel524.Name = "BasicLabel524"
        '
        'BasicLabel527
        '
        Me.BasicLabel527.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel527.Name = "BasicLabel527"
        '
        'KeyboardInput527
        '
        Me.KeyboardInput527.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput527.Name = "KeyboardInput527"
        '
        'KeyboardInput526
        '
        Me.KeyboardInput526.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput526.Name = "KeyboardInput526"
        '
        'BasicLabel526
        '
        Me.BasicLabel526.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel526.Name = "BasicLabel526"
        '
        'BasicLabel529
        '
        Me.BasicLabel529.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel529.Name = "BasicLabel529"
        '
        'KeyboardInput529
        '
        Me.KeyboardInput529.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput529.Name = "KeyboardInput529"
        '
        'KeyboardInput528
        '
        Me.KeyboardInput528.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput528.Name = "KeyboardInput528"
        '
        'BasicLabel528
        '
        Me.BasicLabel528.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel528.Name = "BasicLabel528"
        '
        'BasicLabel531
        '
        Me.BasicLabel531.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel531.Name = "BasicLabel531"
        '
        'KeyboardInput531
        '
        Me.KeyboardInput531.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput531.Name = "KeyboardInput531"
        '
        'KeyboardInput530
        '
        Me.KeyboardInput530.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput530.Name = "KeyboardInput530"
        '
        'BasicLabel530
        '
        Me.BasicLabel530.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel530.Name = "BasicLabel530"
        '
        'BasicLabel533
        '
        Me.BasicLabel533.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel533.Name = "BasicLabel533"
        '
        'KeyboardInput533
        '
        Me.KeyboardInput533.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput533.Name = "KeyboardInput533"
        '
        'KeyboardInput532
        '
        Me.KeyboardInput532.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput532.Name = "KeyboardInput532"
        '
        'BasicLabel532
        '
        Me.BasicLabel532.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel532.Name = "BasicLabel532"
        '
        'BasicLabel501
        '
        Me.BasicLabel501.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel501.Name = "BasicLabel501"
        '
        'KeyboardInput501
        '
        Me.KeyboardInput501.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput501.Name = "KeyboardInput501"
        '
        'KeyboardInput500
        '
        Me.KeyboardInput500.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput500.Name = "KeyboardInput500"
        '
        'BasicLabel500
        '
        Me.BasicLabel500.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel500.Name = "BasicLabel500"
        '
        'BasicLabel503
        '
        Me.BasicLabel503.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel503.Name = "BasicLabel503"
        '
        'KeyboardInput503
        '
        Me.KeyboardInput503.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput503.Name = "KeyboardInput503"
        '
        'KeyboardInput502
        '
        Me.KeyboardInput502.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput502.Name = "KeyboardInput502"
        '
        'BasicLabel502
        '
        Me.BasicLabel502.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel502.Name = "BasicLabel502"
        '
        'BasicLabel505
        '
        Me.BasicLabel505.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel505.Name = "BasicLabel505"
        '
        'KeyboardInput505
        '
        Me.KeyboardInput505.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput505.Name = "KeyboardInput505"
        '
        'KeyboardInput504
        '
        Me.KeyboardInput504.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput504.Name = "KeyboardInput504"
        '
        'BasicLabel504
        '
        Me.BasicLabel504.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel504.Name = "BasicLabel504"
        '
        'BasicLabel507
        '
        Me.BasicLabel507.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel507.Name = "BasicLabel507"
        '
        'KeyboardInput507
        '
        Me.KeyboardInput507.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput507.Name = "KeyboardInput507"
        '
        'KeyboardInput506
        '
        Me.KeyboardInput506.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput506.Name = "KeyboardInput506"
        '
        'BasicLabel506
        '
        Me.BasicLabel506.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel506.Name = "BasicLabel506"
        '
        'BasicLabel509
        '
        Me.BasicLabel509.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel509.Name = "BasicLabel509"
        '
        'KeyboardInput509
        '
        Me.KeyboardInput509.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput509.Name = "KeyboardInput509"
        '
        'KeyboardInput508
        '
        Me.KeyboardInput508.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput508.Name = "KeyboardInput508"
        '
        'BasicLabel508
        '
        Me.BasicLabel508.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel508.Name = "BasicLabel508"
        '
        'BasicLabel511
        '
        Me.BasicLabel511.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel511.Name = "BasicLabel511"
        '
        'KeyboardInput511
        '
        Me.KeyboardInput511.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput511.Name = "KeyboardInput511"
        '
        'KeyboardInput510
        '
        Me.KeyboardInput510.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput510.Name = "KeyboardInput510"
        '
        'BasicLabel510
        '
        Me.BasicLabel510.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel510.Name = "BasicLabel510"
        '
        'BasicLabel513
        '
        Me.BasicLabel513.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel513.Name = "BasicLabel513"
        '
        'KeyboardInput513
        '
        Me.KeyboardInput513.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput513.Name = "KeyboardInput513"
        '
        'KeyboardInput512
        '
        Me.KeyboardInput512.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput512.Name = "KeyboardInput512"
        '
        'BasicLabel512
        '
        Me.BasicLabel512.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel512.Name = "BasicLabel512"
        '
        'BasicLabel515
        '
        Me.BasicLabel515.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel515.Name = "BasicLabel515"
        '
        'KeyboardInput515
        '
        Me.KeyboardInput515.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput515.Name = "KeyboardInput515"
        '
        'KeyboardInput514
        '
        Me.KeyboardInput514.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput514.Name = "KeyboardInput514"
        '
        'BasicLabel514
        '
        Me.BasicLabel514.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel514.Name = "BasicLabel514"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.PanlDoubelBits)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Text = "Double Bits Mapping"
        '
        'PanlDoubelBits
        '
        Me.PanlDoubelBits.Controls.Add(Me.LblText)
        Me.PanlDoubelBits.Controls.Add(Me.Panel600)
        Me.PanlDoubelBits.Controls.Add(Me.Panel601)
        Me.PanlDoubelBits.Controls.Add(Me.Panel602)
        Me.PanlDoubelBits.Controls.Add(Me.Panel603)
        Me.PanlDoubelBits.Controls.Add(Me.Panel604)
        Me.PanlDoubelBits.Controls.Add(Me.Panel605)
        Me.PanlDoubelBits.Controls.Add(Me.Panel606)
        Me.PanlDoubelBits.Controls.Add(Me.Panel607)
        Me.PanlDoubelBits.Controls.Add(Me.Panel608)
        Me.PanlDoubelBits.Controls.Add(Me.Panel609)
        Me.PanlDoubelBits.Controls.Add(Me.Panel610)
        Me.PanlDoubelBits.Controls.Add(Me.Panel611)
        Me.PanlDoubelBits.Controls.Add(Me.Panel612)
        Me.PanlDoubelBits.Controls.Add(Me.Panel613)
        Me.PanlDoubelBits.Controls.Add(Me.Panel614)
        Me.PanlDoubelBits.Controls.Add(Me.Panel615)
        Me.PanlDoubelBits.Controls.Add(Me.Panel616)
        Me.PanlDoubelBits.Controls.Add(Me.Panel617)
        Me.PanlDoubelBits.Controls.Add(Me.Panel618)
        Me.PanlDoubelBits.Controls.Add(Me.Panel619)
        Me.PanlDoubelBits.Controls.Add(Me.Panel620)
        Me.PanlDoubelBits.Controls.Add(Me.Panel621)
        Me.PanlDoubelBits.Controls.Add(Me.Panel622)
        Me.PanlDoubelBits.Controls.Add(Me.Panel623)
        Me.PanlDoubelBits.AutoScroll = True
        Me.PanlDoubelBits.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanlDoubelBits.Name = "PanlDoubelBits"
        '
        'Panel623
        '
        Me.Panel623.Controls.Add(Me.chDoubleBit23)
        Me.Panel623.Controls.Add(Me.ComboBox23)
        Me.Panel623.Controls.Add(Me.KeyboardInput146)
        Me.Panel623.Controls.Add(Me.KeyboardInput147)
        Me.Panel623.Controls.Add(Me.BasicLabel646)
        Me.Panel623.Controls.Add(Me.BasicLabel647)
        Me.Panel623.AutoSize = True
        Me.Panel623.Name = "Panel623"
        CType(Me.Panel623, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit23
        '
        Me.chDoubleBit23.Name = "chDoubleBit23"
        '
        'ComboBox23
        '
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Items.AddRange(diChannels)
        '
        'BasicLabel647
        '
        Me.BasicLabel647.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel647.Name = "BasicLabel647"
        '
        'KeyboardInput146
        '
        Me.KeyboardInput146.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput146.Name = "KeyboardInput146"
        Me.KeyboardInput146.PLCAddressWriteValue.PLCAddress = "41924"
        '
        'KeyboardInput147
        '
        Me.KeyboardInput147.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput147.Name = "KeyboardInput147"
        Me.KeyboardInput147.PLCAddressWriteValue.PLCAddress = "41925"
        '
        'BasicLabel646
        '
        Me.BasicLabel646.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel646.Name = "BasicLabel646"
        '
        'Panel622
        '
        Me.Panel622.Controls.Add(Me.chDoubleBit22)
        Me.Panel622.Controls.Add(Me.ComboBox22)
        Me.Panel622.Controls.Add(Me.KeyboardInput144)
        Me.Panel622.Controls.Add(Me.KeyboardInput145)
        Me.Panel622.Controls.Add(Me.BasicLabel644)
        Me.Panel622.Controls.Add(Me.BasicLabel645)
        Me.Panel622.AutoSize = True
        Me.Panel622.Name = "Panel622"
        CType(Me.Panel622, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit22
        '
        Me.chDoubleBit22.Name = "chDoubleBit22"
        '
        'ComboBox22
        '
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Items.AddRange(diChannels)
        '
        'BasicLabel645
        '
        Me.BasicLabel645.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel645.Name = "BasicLabel645"
        '
        'KeyboardInput144
        '
        Me.KeyboardInput144.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput144.Name = "KeyboardInput144"
        Me.KeyboardInput144.PLCAddressWriteValue.PLCAddress = "41922"
        '
        'KeyboardInput145
        '
        Me.KeyboardInput145.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput145.Name = "KeyboardInput145"
        Me.KeyboardInput145.PLCAddressWriteValue.PLCAddress = "41923"
        '
        'BasicLabel644
        '
        Me.BasicLabel644.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel644.Name = "BasicLabel644"
        '
        'Panel621
        '
        Me.Panel621.Controls.Add(Me.chDoubleBit21)
        Me.Panel621.Controls.Add(Me.ComboBox21)
        Me.Panel621.Controls.Add(Me.KeyboardInput142)
        Me.Panel621.Controls.Add(Me.KeyboardInput143)
        Me.Panel621.Controls.Add(Me.BasicLabel642)
        Me.Panel621.Controls.Add(Me.BasicLabel643)
        Me.Panel621.AutoSize = True
        Me.Panel621.Name = "Panel621"
        CType(Me.Panel621, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit21
        '
        Me.chDoubleBit21.Name = "chDoubleBit21"
        '
        'ComboBox21
        '
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Items.AddRange(diChannels)
        '
        'BasicLabel643
        '
        Me.BasicLabel643.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel643.Name = "BasicLabel643"
        '
        'KeyboardInput142
        '
        Me.KeyboardInput142.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput142.Name = "KeyboardInput142"
        Me.KeyboardInput142.PLCAddressWriteValue.PLCAddress = "41920"
        '
        'KeyboardInput143
        '
        Me.KeyboardInput143.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput143.Name = "KeyboardInput143"
        Me.KeyboardInput143.PLCAddressWriteValue.PLCAddress = "41921"
        '
        'BasicLabel642
        '
        Me.BasicLabel642.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel642.Name = "BasicLabel642"
        '
        'Panel620
        '
        Me.Panel620.Controls.Add(Me.chDoubleBit20)
        Me.Panel620.Controls.Add(Me.ComboBox20)
        Me.Panel620.Controls.Add(Me.KeyboardInput140)
        Me.Panel620.Controls.Add(Me.KeyboardInput141)
        Me.Panel620.Controls.Add(Me.BasicLabel640)
        Me.Panel620.Controls.Add(Me.BasicLabel641)
        Me.Panel620.AutoSize = True
        Me.Panel620.Name = "Panel620"
        CType(Me.Panel620, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit20
        '
        Me.chDoubleBit20.Name = "chDoubleBit20"
        '
        'ComboBox20
        '
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Items.AddRange(diChannels)
        '
        'BasicLabel641
        '
        Me.BasicLabel641.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel641.Name = "BasicLabel641"
        '
        'KeyboardInput140
        '
        Me.KeyboardInput140.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput140.Name = "KeyboardInput140"
        Me.KeyboardInput140.PLCAddressWriteValue.PLCAddress = "41918"
        '
        'KeyboardInput141
        '
        Me.KeyboardInput141.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput141.Name = "KeyboardInput141"
        Me.KeyboardInput141.PLCAddressWriteValue.PLCAddress = "41919"
        '
        'BasicLabel640
        '
        Me.BasicLabel640.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel640.Name = "BasicLabel640"
        '
        'Panel619
        '
        Me.Panel619.Controls.Add(Me.chDoubleBit19)
        Me.Panel619.Controls.Add(Me.ComboBox19)
        Me.Panel619.Controls.Add(Me.KeyboardInput138)
        Me.Panel619.Controls.Add(Me.KeyboardInput139)
        Me.Panel619.Controls.Add(Me.BasicLabel638)
        Me.Panel619.Controls.Add(Me.BasicLabel639)
        Me.Panel619.AutoSize = True
        Me.Panel619.Name = "Panel619"
        CType(Me.Panel619, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit19
        '
        Me.chDoubleBit19.Name = "chDoubleBit19"
        '
        'ComboBox19
        '
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Items.AddRange(diChannels)
        '
        'BasicLabel639
        '
        Me.BasicLabel639.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel639.Name = "BasicLabel639"
        '
        'KeyboardInput138
        '
        Me.KeyboardInput138.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput138.Name = "KeyboardInput138"
        Me.KeyboardInput138.PLCAddressWriteValue.PLCAddress = "41916"
        '
        'KeyboardInput139
        '
        Me.KeyboardInput139.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput139.Name = "KeyboardInput139"
        Me.KeyboardInput139.PLCAddressWriteValue.PLCAddress = "41917"
        '
        'BasicLabel638
        '
        Me.BasicLabel638.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel638.Name = "BasicLabel638"
        '
        'Panel618
        '
        Me.Panel618.Controls.Add(Me.chDoubleBit18)
        Me.Panel618.Controls.Add(Me.ComboBox18)
        Me.Panel618.Controls.Add(Me.KeyboardInput136)
        Me.Panel618.Controls.Add(Me.KeyboardInput137)
        Me.Panel618.Controls.Add(Me.BasicLabel636)
        Me.Panel618.Controls.Add(Me.BasicLabel637)
        Me.Panel618.AutoSize = True
        Me.Panel618.Name = "Panel618"
        CType(Me.Panel618, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit18
        '
        Me.chDoubleBit18.Name = "chDoubleBit18"
        '
        'ComboBox18
        '
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Items.AddRange(diChannels)
        '
        'BasicLabel637
        '
        Me.BasicLabel637.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel637.Name = "BasicLabel637"
        '
        'KeyboardInput136
        '
        Me.KeyboardInput136.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput136.Name = "KeyboardInput136"
        Me.KeyboardInput136.PLCAddressWriteValue.PLCAddress = "41914"
        '
        'KeyboardInput137
        '
        Me.KeyboardInput137.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput137.Name = "KeyboardInput137"
        Me.KeyboardInput137.PLCAddressWriteValue.PLCAddress = "41915"
        '
        'BasicLabel636
        '
        Me.BasicLabel636.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel636.Name = "BasicLabel636"
        '
        'Panel617
        '
        Me.Panel617.Controls.Add(Me.chDoubleBit17)
        Me.Panel617.Controls.Add(Me.ComboBox17)
        Me.Panel617.Controls.Add(Me.KeyboardInput134)
        Me.Panel617.Controls.Add(Me.KeyboardInput135)
        Me.Panel617.Controls.Add(Me.BasicLabel634)
        Me.Panel617.Controls.Add(Me.BasicLabel635)
        Me.Panel617.AutoSize = True
        Me.Panel617.Name = "Panel617"
        CType(Me.Panel617, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit17
        '
        Me.chDoubleBit17.Name = "chDoubleBit17"
        '
        'ComboBox17
        '
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Items.AddRange(diChannels)
        '
        'BasicLabel635
        '
        Me.BasicLabel635.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel635.Name = "BasicLabel635"
        '
        'KeyboardInput134
        '
        Me.KeyboardInput134.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput134.Name = "KeyboardInput134"
        Me.KeyboardInput134.PLCAddressWriteValue.PLCAddress = "41912"
        '
        'KeyboardInput135
        '
        Me.KeyboardInput135.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput135.Name = "KeyboardInput135"
        Me.KeyboardInput135.PLCAddressWriteValue.PLCAddress = "41913"
        '
        'BasicLabel634
        '
        Me.BasicLabel634.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel634.Name = "BasicLabel634"
        '
        'Panel616
        '
        Me.Panel616.Controls.Add(Me.chDoubleBit16)
        Me.Panel616.Controls.Add(Me.ComboBox16)
        Me.Panel616.Controls.Add(Me.KeyboardInput132)
        Me.Panel616.Controls.Add(Me.KeyboardInput133)
        Me.Panel616.Controls.Add(Me.BasicLabel632)
        Me.Panel616.Controls.Add(Me.BasicLabel633)
        Me.Panel616.AutoSize = True
        Me.Panel616.Name = "Panel616"
        CType(Me.Panel616, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit16
        '
        Me.chDoubleBit16.Name = "chDoubleBit16"
        '
        'ComboBox16
        '
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Items.AddRange(diChannels)
        '
        'BasicLabel633
        '
        Me.BasicLabel633.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel633.Name = "BasicLabel633"
        '
        'KeyboardInput132
        '
        Me.KeyboardInput132.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput132.Name = "KeyboardInput132"
        Me.KeyboardInput132.PLCAddressWriteValue.PLCAddress = "41910"
        '
        'KeyboardInput133
        '
        Me.KeyboardInput133.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput133.Name = "KeyboardInput133"
        Me.KeyboardInput133.PLCAddressWriteValue.PLCAddress = "41911"
        '
        'BasicLabel632
        '
        Me.BasicLabel632.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel632.Name = "BasicLabel632"
        '
        'Panel610
        '
        Me.Panel610.Controls.Add(Me.chDoubleBit10)
        Me.Panel610.Controls.Add(Me.ComboBox10)
        Me.Panel610.Controls.Add(Me.KeyboardInput120)
        Me.Panel610.Controls.Add(Me.KeyboardInput121)
        Me.Panel610.Controls.Add(Me.BasicLabel620)
        Me.Panel610.Controls.Add(Me.BasicLabel621)
        Me.Panel610.AutoSize = True
        Me.Panel610.Name = "Panel610"
        CType(Me.Panel610, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit10
        '
        Me.chDoubleBit10.Name = "chDoubleBit10"
        '
        'ComboBox10
        '
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Items.AddRange(diChannels)
        '
        'KeyboardInput120
        '
        Me.KeyboardInput120.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput120.Name = "KeyboardInput120"
        Me.KeyboardInput120.PLCAddressWriteValue.PLCAddress = "41898"
        '
        'KeyboardInput121
        '
        Me.KeyboardInput121.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput121.Name = "KeyboardInput121"
        Me.KeyboardInput121.PLCAddressWriteValue.PLCAddress = "41899"
        '
        'Panel611
        '
        Me.Panel611.Controls.Add(Me.chDoubleBit11)
        Me.Panel611.Controls.Add(Me.ComboBox11)
        Me.Panel611.Controls.Add(Me.KeyboardInput122)
        Me.Panel611.Controls.Add(Me.KeyboardInput123)
        Me.Panel611.Controls.Add(Me.BasicLabel622)
        Me.Panel611.Controls.Add(Me.BasicLabel623)
        Me.Panel611.AutoSize = True
        Me.Panel611.Name = "Panel611"
        CType(Me.Panel611, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit11
        '
        Me.chDoubleBit11.Name = "chDoubleBit11"
        '
        'ComboBox11
        '
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Items.AddRange(diChannels)
        '
        'KeyboardInput122
        '
        Me.KeyboardInput122.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput122.Name = "KeyboardInput122"
        Me.KeyboardInput122.PLCAddressWriteValue.PLCAddress = "41900"
        '
        'KeyboardInput123
        '
        Me.KeyboardInput123.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput123.Name = "KeyboardInput123"
        Me.KeyboardInput123.PLCAddressWriteValue.PLCAddress = "41901"
        '
        'Panel612
        '
        Me.Panel612.Controls.Add(Me.chDoubleBit12)
        Me.Panel612.Controls.Add(Me.ComboBox12)
        Me.Panel612.Controls.Add(Me.KeyboardInput124)
        Me.Panel612.Controls.Add(Me.KeyboardInput125)
        Me.Panel612.Controls.Add(Me.BasicLabel624)
        Me.Panel612.Controls.Add(Me.BasicLabel625)
        Me.Panel612.AutoSize = True
        Me.Panel612.Name = "Panel612"
        CType(Me.Panel612, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit12
        '
        Me.chDoubleBit12.Name = "chDoubleBit12"
        '
        'ComboBox12
        '
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Items.AddRange(diChannels)
        '
        'KeyboardInput124
        '
        Me.KeyboardInput124.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput124.Name = "KeyboardInput124"
        Me.KeyboardInput124.PLCAddressWriteValue.PLCAddress = "41902"
        '
        'KeyboardInput125
        '
        Me.KeyboardInput125.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput125.Name = "KeyboardInput125"
        Me.KeyboardInput125.PLCAddressWriteValue.PLCAddress = "41903"
        '
        'Panel613
        '
        Me.Panel613.Controls.Add(Me.chDoubleBit13)
        Me.Panel613.Controls.Add(Me.ComboBox13)
        Me.Panel613.Controls.Add(Me.KeyboardInput126)
        Me.Panel613.Controls.Add(Me.KeyboardInput127)
        Me.Panel613.Controls.Add(Me.BasicLabel626)
        Me.Panel613.Controls.Add(Me.BasicLabel627)
        Me.Panel613.AutoSize = True
        Me.Panel613.Name = "Panel613"
        CType(Me.Panel613, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit13
        '
        Me.chDoubleBit13.Name = "chDoubleBit13"
        '
        'ComboBox13
        '
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Items.AddRange(diChannels)
        '
        'KeyboardInput126
        '
        Me.KeyboardInput126.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput126.Name = "KeyboardInput126"
        Me.KeyboardInput126.PLCAddressWriteValue.PLCAddress = "41904"
        '
        'KeyboardInput127
        '
        Me.KeyboardInput127.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput127.Name = "KeyboardInput127"
        Me.KeyboardInput127.PLCAddressWriteValue.PLCAddress = "41905"
        '
        'Panel614
        '
        Me.Panel614.Controls.Add(Me.chDoubleBit14)
        Me.Panel614.Controls.Add(Me.ComboBox14)
        Me.Panel614.Controls.Add(Me.KeyboardInput128)
        Me.Panel614.Controls.Add(Me.KeyboardInput129)
        Me.Panel614.Controls.Add(Me.BasicLabel628)
        Me.Panel614.Controls.Add(Me.BasicLabel629)
        Me.Panel614.AutoSize = True
        Me.Panel614.Name = "Panel614"
        CType(Me.Panel614, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit14
        '
        Me.chDoubleBit14.Name = "chDoubleBit14"
        '
        'ComboBox14
        '
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Items.AddRange(diChannels)
        '
        'KeyboardInput128
        '
        Me.KeyboardInput128.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput128.Name = "KeyboardInput128"
        Me.KeyboardInput128.PLCAddressWriteValue.PLCAddress = "41906"
        '
        'KeyboardInput129
        '
        Me.KeyboardInput129.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput129.Name = "KeyboardInput129"
        Me.KeyboardInput129.PLCAddressWriteValue.PLCAddress = "41907"
        '
        'Panel615
        '
        Me.Panel615.Controls.Add(Me.chDoubleBit15)
        Me.Panel615.Controls.Add(Me.ComboBox15)
        Me.Panel615.Controls.Add(Me.KeyboardInput130)
        Me.Panel615.Controls.Add(Me.KeyboardInput131)
        Me.Panel615.Controls.Add(Me.BasicLabel630)
        Me.Panel615.Controls.Add(Me.BasicLabel631)
        Me.Panel615.AutoSize = True
        Me.Panel615.Name = "Panel615"
        CType(Me.Panel615, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit15
        '
        Me.chDoubleBit15.Name = "chDoubleBit15"
        '
        'ComboBox15
        '
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Items.AddRange(diChannels)
        '
        'KeyboardInput130
        '
        Me.KeyboardInput130.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput130.Name = "KeyboardInput130"
        Me.KeyboardInput130.PLCAddressWriteValue.PLCAddress = "41908"
        '
        'BasicLabel631
        '
        Me.BasicLabel631.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel631.Name = "BasicLabel631"
        '
        'KeyboardInput131
        '
        Me.KeyboardInput131.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput131.Name = "KeyboardInput131"
        Me.KeyboardInput131.PLCAddressWriteValue.PLCAddress = "41909"
        '
        'BasicLabel630
        '
        Me.BasicLabel630.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel630.Name = "BasicLabel630"
        '
        'BasicLabel629
        '
        Me.BasicLabel629.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel629.Name = "BasicLabel629"
        '
        'BasicLabel628
        '
        Me.BasicLabel628.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel628.Name = "BasicLabel628"
        '
        'BasicLabel627
        '
        Me.BasicLabel627.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel627.Name = "BasicLabel627"
        '
        'BasicLabel626
        '
        Me.BasicLabel626.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel626.Name = "BasicLabel626"
        '
        'BasicLabel625
        '
        Me.BasicLabel625.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel625.Name = "BasicLabel625"
        '
        'BasicLabel624
        '
        Me.BasicLabel624.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel624.Name = "BasicLabel624"
        '
        'BasicLabel623
        '
        Me.BasicLabel623.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel623.Name = "BasicLabel623"
        '
        'BasicLabel622
        '
        Me.BasicLabel622.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel622.Name = "BasicLabel622"
        '
        'BasicLabel621
        '
        Me.BasicLabel621.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel621.Name = "BasicLabel621"
        '
        'BasicLabel620
        '
        Me.BasicLabel620.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel620.Name = "BasicLabel620"
        '
        'Panel609
        '
        Me.Panel609.Controls.Add(Me.chDoubleBit9)
        Me.Panel609.Controls.Add(Me.ComboBox9)
        Me.Panel609.Controls.Add(Me.KeyboardInput118)
        Me.Panel609.Controls.Add(Me.KeyboardInput119)
        Me.Panel609.Controls.Add(Me.BasicLabel618)
        Me.Panel609.Controls.Add(Me.BasicLabel619)
        Me.Panel609.AutoSize = True
        Me.Panel609.Name = "Panel609"
        CType(Me.Panel609, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit9
        '
        Me.chDoubleBit9.Name = "chDoubleBit9"
        '
        'ComboBox9
        '
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Items.AddRange(diChannels)
        '
        'BasicLabel619
        '
        Me.BasicLabel619.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel619.Name = "BasicLabel619"
        '
        'KeyboardInput118
        '
        Me.KeyboardInput118.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput118.Name = "KeyboardInput118"
        Me.KeyboardInput118.PLCAddressWriteValue.PLCAddress = "41896"
        '
        'KeyboardInput119
        '
        Me.KeyboardInput119.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput119.Name = "KeyboardInput119"
        Me.KeyboardInput119.PLCAddressWriteValue.PLCAddress = "41897"
        '
        'BasicLabel618
        '
        Me.BasicLabel618.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel618.Name = "BasicLabel618"
        '
        'Panel608
        '
        Me.Panel608.Controls.Add(Me.chDoubleBit8)
        Me.Panel608.Controls.Add(Me.ComboBox8)
        Me.Panel608.Controls.Add(Me.KeyboardInput116)
        Me.Panel608.Controls.Add(Me.KeyboardInput117)
        Me.Panel608.Controls.Add(Me.BasicLabel616)
        Me.Panel608.Controls.Add(Me.BasicLabel617)
        Me.Panel608.AutoSize = True
        Me.Panel608.Name = "Panel608"
        CType(Me.Panel608, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit8
        '
        Me.chDoubleBit8.Name = "chDoubleBit8"
        '
        'ComboBox8
        '
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Items.AddRange(diChannels)
        '
        'BasicLabel617
        '
        Me.BasicLabel617.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel617.Name = "BasicLabel617"
        '
        'KeyboardInput116
        '
        Me.KeyboardInput116.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput116.Name = "KeyboardInput116"
        Me.KeyboardInput116.PLCAddressWriteValue.PLCAddress = "41894"
        '
        'KeyboardInput117
        '
        Me.KeyboardInput117.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput117.Name = "KeyboardInput117"
        Me.KeyboardInput117.PLCAddressWriteValue.PLCAddress = "41895"
        '
        'BasicLabel616
        '
        Me.BasicLabel616.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel616.Name = "BasicLabel616"
        '
        'Panel607
        '
        Me.Panel607.Controls.Add(Me.chDoubleBit7)
        Me.Panel607.Controls.Add(Me.ComboBox7)
        Me.Panel607.Controls.Add(Me.KeyboardInput114)
        Me.Panel607.Controls.Add(Me.KeyboardInput115)
        Me.Panel607.Controls.Add(Me.BasicLabel614)
        Me.Panel607.Controls.Add(Me.BasicLabel615)
        Me.Panel607.AutoSize = True
        Me.Panel607.Name = "Panel607"
        CType(Me.Panel607, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit7
        '
        Me.chDoubleBit7.Name = "chDoubleBit7"
        '
        'ComboBox7
        '
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Items.AddRange(diChannels)
        '
        'BasicLabel615
        '
        Me.BasicLabel615.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel615.Name = "BasicLabel615"
        '
        'KeyboardInput114
        '
        Me.KeyboardInput114.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput114.Name = "KeyboardInput114"
        Me.KeyboardInput114.PLCAddressWriteValue.PLCAddress = "41892"
        '
        'KeyboardInput115
        '
        Me.KeyboardInput115.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput115.Name = "KeyboardInput115"
        Me.KeyboardInput115.PLCAddressWriteValue.PLCAddress = "41893"
        '
        'BasicLabel614
        '
        Me.BasicLabel614.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel614.Name = "BasicLabel614"
        '
        'Panel606
        '
        Me.Panel606.Controls.Add(Me.chDoubleBit6)
        Me.Panel606.Controls.Add(Me.ComboBox6)
        Me.Panel606.Controls.Add(Me.KeyboardInput112)
        Me.Panel606.Controls.Add(Me.KeyboardInput113)
        Me.Panel606.Controls.Add(Me.BasicLabel612)
        Me.Panel606.Controls.Add(Me.BasicLabel613)
        Me.Panel606.AutoSize = True
        Me.Panel606.Name = "Panel606"
        CType(Me.Panel606, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit6
        '
        Me.chDoubleBit6.Name = "chDoubleBit6"
        '
        'ComboBox6
        '
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Items.AddRange(diChannels)
        '
        'BasicLabel613
        '
        Me.BasicLabel613.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel613.Name = "BasicLabel613"
        '
        'KeyboardInput112
        '
        Me.KeyboardInput112.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput112.Name = "KeyboardInput112"
        Me.KeyboardInput112.PLCAddressWriteValue.PLCAddress = "41890"
        '
        'KeyboardInput113
        '
        Me.KeyboardInput113.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput113.Name = "KeyboardInput113"
        Me.KeyboardInput113.PLCAddressWriteValue.PLCAddress = "41891"
        '
        'BasicLabel612
        '
        Me.BasicLabel612.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel612.Name = "BasicLabel612"
        '
        'Panel605
        '
        Me.Panel605.Controls.Add(Me.chDoubleBit5)
        Me.Panel605.Controls.Add(Me.ComboBox5)
        Me.Panel605.Controls.Add(Me.KeyboardInput110)
        Me.Panel605.Controls.Add(Me.KeyboardInput111)
        Me.Panel605.Controls.Add(Me.BasicLabel610)
        Me.Panel605.Controls.Add(Me.BasicLabel611)
        Me.Panel605.AutoSize = True
        Me.Panel605.Name = "Panel605"
        CType(Me.Panel605, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit5
        '
        Me.chDoubleBit5.Name = "chDoubleBit5"
        '
        'ComboBox5
        '
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Items.AddRange(diChannels)
        '
        'BasicLabel611
        '
        Me.BasicLabel611.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel611.Name = "BasicLabel611"
        '
        'KeyboardInput110
        '
        Me.KeyboardInput110.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput110.Name = "KeyboardInput110"
        Me.KeyboardInput110.PLCAddressWriteValue.PLCAddress = "41888"
        '
        'KeyboardInput111
        '
        Me.KeyboardInput111.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput111.Name = "KeyboardInput111"
        Me.KeyboardInput111.PLCAddressWriteValue.PLCAddress = "41889"
        '
        'BasicLabel610
        '
        Me.BasicLabel610.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel610.Name = "BasicLabel610"
        '
        'Panel604
        '
        Me.Panel604.Controls.Add(Me.chDoubleBit4)
        Me.Panel604.Controls.Add(Me.ComboBox4)
        Me.Panel604.Controls.Add(Me.KeyboardInput108)
        Me.Panel604.Controls.Add(Me.KeyboardInput109)
        Me.Panel604.Controls.Add(Me.BasicLabel608)
        Me.Panel604.Controls.Add(Me.BasicLabel609)
        Me.Panel604.AutoSize = True
        Me.Panel604.Name = "Panel604"
        CType(Me.Panel604, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit4
        '
        Me.chDoubleBit4.Name = "chDoubleBit4"
        '
        'ComboBox4
        '
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Items.AddRange(diChannels)
        '
        'BasicLabel609
        '
        Me.BasicLabel609.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel609.Name = "BasicLabel609"
        '
        'KeyboardInput108
        '
        Me.KeyboardInput108.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput108.Name = "KeyboardInput108"
        Me.KeyboardInput108.PLCAddressWriteValue.PLCAddress = "41886"
        '
        'KeyboardInput109
        '
        Me.KeyboardInput109.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput109.Name = "KeyboardInput109"
        Me.KeyboardInput109.PLCAddressWriteValue.PLCAddress = "41887"
        '
        'BasicLabel608
        '
        Me.BasicLabel608.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel608.Name = "BasicLabel608"
        '
        'Panel603
        '
        Me.Panel603.Controls.Add(Me.chDoubleBit3)
        Me.Panel603.Controls.Add(Me.ComboBox3)
        Me.Panel603.Controls.Add(Me.KeyboardInput106)
        Me.Panel603.Controls.Add(Me.KeyboardInput107)
        Me.Panel603.Controls.Add(Me.BasicLabel606)
        Me.Panel603.Controls.Add(Me.BasicLabel607)
        Me.Panel603.AutoSize = True
        Me.Panel603.Name = "Panel603"
        CType(Me.Panel603, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit3
        '
        Me.chDoubleBit3.Name = "chDoubleBit3"
        '
        'ComboBox3
        '
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Items.AddRange(diChannels)
        '
        'BasicLabel607
        '
        Me.BasicLabel607.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel607.Name = "BasicLabel607"
        '
        'KeyboardInput106
        '
        Me.KeyboardInput106.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput106.Name = "KeyboardInput106"
        Me.KeyboardInput106.PLCAddressWriteValue.PLCAddress = "41884"
        '
        'KeyboardInput107
        '
        Me.KeyboardInput107.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput107.Name = "KeyboardInput107"
        Me.KeyboardInput107.PLCAddressWriteValue.PLCAddress = "41885"
        '
        'BasicLabel606
        '
        Me.BasicLabel606.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel606.Name = "BasicLabel606"
        '
        'Panel602
        '
        Me.Panel602.Controls.Add(Me.chDoubleBit2)
        Me.Panel602.Controls.Add(Me.ComboBox2)
        Me.Panel602.Controls.Add(Me.KeyboardInput104)
        Me.Panel602.Controls.Add(Me.KeyboardInput105)
        Me.Panel602.Controls.Add(Me.BasicLabel604)
        Me.Panel602.Controls.Add(Me.BasicLabel605)
        Me.Panel602.AutoSize = True
        Me.Panel602.Name = "Panel602"
        CType(Me.Panel602, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit2
        '
        Me.chDoubleBit2.Name = "chDoubleBit2"
        '
        'ComboBox2
        '
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Items.AddRange(diChannels)
        '
        'BasicLabel605
        '
        Me.BasicLabel605.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel605.Name = "BasicLabel605"
        '
        'KeyboardInput104
        '
        Me.KeyboardInput104.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput104.Name = "KeyboardInput104"
        Me.KeyboardInput104.PLCAddressWriteValue.PLCAddress = "41882"
        '
        'KeyboardInput105
        '
        Me.KeyboardInput105.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput105.Name = "KeyboardInput105"
        Me.KeyboardInput105.PLCAddressWriteValue.PLCAddress = "41883"
        '
        'BasicLabel604
        '
        Me.BasicLabel604.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel604.Name = "BasicLabel604"
        '
        'Panel601
        '
        Me.Panel601.Controls.Add(Me.chDoubleBit1)
        Me.Panel601.Controls.Add(Me.ComboBox1)
        Me.Panel601.Controls.Add(Me.KeyboardInput102)
        Me.Panel601.Controls.Add(Me.KeyboardInput103)
        Me.Panel601.Controls.Add(Me.BasicLabel602)
        Me.Panel601.Controls.Add(Me.BasicLabel603)
        Me.Panel601.AutoSize = True
        Me.Panel601.Name = "Panel601"
        CType(Me.Panel601, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit1
        '
        Me.chDoubleBit1.Name = "chDoubleBit1"
        '
        'ComboBox1
        '
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Items.AddRange(diChannels)
        '
        'BasicLabel603
        '
        Me.BasicLabel603.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel603.Name = "BasicLabel603"
        '
        'KeyboardInput102
        '
        Me.KeyboardInput102.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput102.Name = "KeyboardInput102"
        Me.KeyboardInput102.PLCAddressWriteValue.PLCAddress = "41880"
        '
        'KeyboardInput103
        '
        Me.KeyboardInput103.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput103.Name = "KeyboardInput103"
        Me.KeyboardInput103.PLCAddressWriteValue.PLCAddress = "41881"
        '
        'BasicLabel602
        '
        Me.BasicLabel602.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel602.Name = "BasicLabel602"
        '
        'Panel600
        '
        Me.Panel600.Controls.Add(Me.chDoubleBit0)
        Me.Panel600.Controls.Add(Me.ComboBox0)
        Me.Panel600.Controls.Add(Me.KeyboardInput100)
        Me.Panel600.Controls.Add(Me.KeyboardInput101)
        Me.Panel600.Controls.Add(Me.BasicLabel600)
        Me.Panel600.Controls.Add(Me.BasicLabel601)
        Me.Panel600.AutoSize = True
        Me.Panel600.Name = "Panel600"
        CType(Me.Panel600, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'chDoubleBit0
        '
        Me.chDoubleBit0.Name = "chDoubleBit0"
        '
        'ComboBox0
        '
        Me.ComboBox0.Name = "ComboBox0"
        Me.ComboBox0.Items.AddRange(diChannels)
        '
        'BasicLabel601
        '
        Me.BasicLabel601.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel601.Name = "BasicLabel601"
        '
        'KeyboardInput100
        '
        Me.KeyboardInput100.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput100.Name = "KeyboardInput100"
        Me.KeyboardInput100.PLCAddressWriteValue.PLCAddress = "41878"
        '
        'KeyboardInput101
        '
        Me.KeyboardInput101.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput101.Name = "KeyboardInput101"
        Me.KeyboardInput101.PLCAddressWriteValue.PLCAddress = "41879"
        '
        'BasicLabel600
        '
        Me.BasicLabel600.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel600.Name = "BasicLabel600"
        '
        'LblText
        '
        Me.LblText.Name = "LblText"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.panlDeadBand)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Text = "Dead band"
        '
        'panlDeadBand
        '
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand1)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand1)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand1)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand2)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand2)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand2)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand3)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand3)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand3)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand4)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand4)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand4)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand5)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand5)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand5)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand6)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand6)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand6)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand7)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand7)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand7)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand8)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand8)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand8)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand9)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand9)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand9)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand10)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand10)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand10)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand11)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand11)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand11)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand12)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand12)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand12)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand13)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand13)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand13)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand14)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand14)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand14)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand15)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand15)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand15)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand16)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand16)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand16)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand17)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand17)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand17)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand18)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand18)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand18)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand19)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand19)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand19)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand20)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand20)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand20)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand21)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand21)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand21)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand22)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand22)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand22)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand23)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand23)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand23)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand24)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand24)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand24)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand25)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand25)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand25)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand26)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand26)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand26)
        Me.panlDeadBand.Controls.Add(Me.cmbDeadBand27)
        Me.panlDeadBand.Controls.Add(Me.txtDeadBand27)
        Me.panlDeadBand.Controls.Add(Me.lblDeadBand27)
        Me.panlDeadBand.AutoScroll = True
        Me.panlDeadBand.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panlDeadBand.Name = "panlDeadBand"
        '
        'txtDeadBand19
        '
        Me.txtDeadBand19.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand19.Name = "txtDeadBand19"
        '
        'lblDeadBand19
        '
        Me.lblDeadBand19.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand19.Name = "lblDeadBand19"
        '
        'cmbDeadBand19
        '
        Me.cmbDeadBand19.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand19.Name = "cmbDeadBand19"
        '
        'txtDeadBand20
        '
        Me.txtDeadBand20.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand20.Name = "txtDeadBand20"
        '
        'lblDeadBand20
        '
        Me.lblDeadBand20.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand20.Name = "lblDeadBand20"
        '
        'cmbDeadBand20
        '
        Me.cmbDeadBand20.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand20.Name = "cmbDeadBand20"
        '
        'txtDeadBand21
        '
        Me.txtDeadBand21.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand21.Name = "txtDeadBand21"
        '
        'lblDeadBand21
        '
        Me.lblDeadBand21.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand21.Name = "lblDeadBand21"
        '
        'cmbDeadBand21
        '
        Me.cmbDeadBand21.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand21.Name = "cmbDeadBand21"
        '
        'txtDeadBand22
        '
        Me.txtDeadBand22.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand22.Name = "txtDeadBand22"
        '
        'lblDeadBand22
        '
        Me.lblDeadBand22.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand22.Name = "lblDeadBand22"
        '
        'cmbDeadBand22
        '
        Me.cmbDeadBand22.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand22.Name = "cmbDeadBand22"
        '
        'txtDeadBand27
        '
        Me.txtDeadBand27.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand27.Name = "txtDeadBand27"
        '
        'lblDeadBand27
        '
        Me.lblDeadBand27.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand27.Name = "lblDeadBand27"
        '
        'cmbDeadBand27
        '
        Me.cmbDeadBand27.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand27.Name = "cmbDeadBand27"
        '
        'txtDeadBand23
        '
        Me.txtDeadBand23.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand23.Name = "txtDeadBand23"
        '
        'lblDeadBand23
        '
        Me.lblDeadBand23.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand23.Name = "lblDeadBand23"
        '
        'cmbDeadBand23
        '
        Me.cmbDeadBand23.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand23.Name = "cmbDeadBand23"
        '
        'txtDeadBand26
        '
        Me.txtDeadBand26.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand26.Name = "txtDeadBand26"
        '
        'lblDeadBand26
        '
        Me.lblDeadBand26.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand26.Name = "lblDeadBand26"
        '
        'cmbDeadBand26
        '
        Me.cmbDeadBand26.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand26.Name = "cmbDeadBand26"
        '
        'txtDeadBand24
        '
        Me.txtDeadBand24.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand24.Name = "txtDeadBand24"
        '
        'lblDeadBand24
        '
        Me.lblDeadBand24.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand24.Name = "lblDeadBand24"
        '
        'cmbDeadBand24
        '
        Me.cmbDeadBand24.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand24.Name = "cmbDeadBand24"
        '
        'txtDeadBand25
        '
        Me.txtDeadBand25.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand25.Name = "txtDeadBand25"
        '
        'lblDeadBand25
        '
        Me.lblDeadBand25.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand25.Name = "lblDeadBand25"
        '
        'cmbDeadBand25
        '
        Me.cmbDeadBand25.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand25.Name = "cmbDeadBand25"
        '
        'cmbDeadBand3
        '
        Me.cmbDeadBand3.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand3.Name = "cmbDeadBand3"
        '
        'txtDeadBand3
        '
        Me.txtDeadBand3.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand3.Name = "txtDeadBand3"
        '
        'lblDeadBand3
        '
        Me.lblDeadBand3.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand3.Name = "lblDeadBand3"
        '
        'txtDeadBand4
        '
        Me.txtDeadBand4.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand4.Name = "txtDeadBand4"
        '
        'lblDeadBand4
        '
        Me.lblDeadBand4.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand4.Name = "lblDeadBand4"
        '
        'cmbDeadBand4
        '
        Me.cmbDeadBand4.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand4.Name = "cmbDeadBand4"
        '
        'txtDeadBand5
        '
        Me.txtDeadBand5.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand5.Name = "txtDeadBand5"
        '
        'lblDeadBand5
        '
        Me.lblDeadBand5.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand5.Name = "lblDeadBand5"
        '
        'cmbDeadBand5
        '
        Me.cmbDeadBand5.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand5.Name = "cmbDeadBand5"
        '
        'txtDeadBand6
        '
        Me.txtDeadBand6.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand6.Name = "txtDeadBand6"
        '
        'lblDeadBand6
        '
        Me.lblDeadBand6.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand6.Name = "lblDeadBand6"
        '
        'cmbDeadBand6
        '
        Me.cmbDeadBand6.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand6.Name = "cmbDeadBand6"
        '
        'txtDeadBand7
        '
        Me.txtDeadBand7.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand7.Name = "txtDeadBand7"
        '
        'lblDeadBand7
        '
        Me.lblDeadBand7.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand7.Name = "lblDeadBand7"
        '
        'cmbDeadBand7
        '
        Me.cmbDeadBand7.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand7.Name = "cmbDeadBand7"
        '
        'txtDeadBand8
        '
        Me.txtDeadBand8.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand8.Name = "txtDeadBand8"
        '
        'lblDeadBand8
        '
        Me.lblDeadBand8.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand8.Name = "lblDeadBand8"
        '
        'cmbDeadBand8
        '
        Me.cmbDeadBand8.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand8.Name = "cmbDeadBand8"
        '
        'txtDeadBand9
        '
        Me.txtDeadBand9.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand9.Name = "txtDeadBand9"
        '
        'lblDeadBand9
        '
        Me.lblDeadBand9.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand9.Name = "lblDeadBand9"
        '
        'cmbDeadBand9
        '
        Me.cmbDeadBand9.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand9.Name = "cmbDeadBand9"
        '
        'txtDeadBand10
        '
        Me.txtDeadBand10.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand10.Name = "txtDeadBand10"
        '
        'lblDeadBand10
        '
        Me.lblDeadBand10.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand10.Name = "lblDeadBand10"
        '
        'cmbDeadBand10
        '
        Me.cmbDeadBand10.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand10.Name = "cmbDeadBand10"
        '
        'txtDeadBand11
        '
        Me.txtDeadBand11.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand11.Name = "txtDeadBand11"
        '
        'lblDeadBand11
        '
        Me.lblDeadBand11.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand11.Name = "lblDeadBand11"
        '
        'cmbDeadBand11
        '
        Me.cmbDeadBand11.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand11.Name = "cmbDeadBand11"
        '
        'txtDeadBand12
        '
        Me.txtDeadBand12.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand12.Name = "txtDeadBand12"
        '
        'lblDeadBand12
        '
        Me.lblDeadBand12.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand12.Name = "lblDeadBand12"
        '
        'cmbDeadBand12
        '
        Me.cmbDeadBand12.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand12.Name = "cmbDeadBand12"
        '
        'txtDeadBand13
        '
        Me.txtDeadBand13.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand13.Name = "txtDeadBand13"
        '
        'lblDeadBand13
        '
        Me.lblDeadBand13.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand13.Name = "lblDeadBand13"
        '
        'cmbDeadBand13
        '
        Me.cmbDeadBand13.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand13.Name = "cmbDeadBand13"
        '
        'txtDeadBand14
        '
        Me.txtDeadBand14.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand14.Name = "txtDeadBand14"
        '
        'lblDeadBand14
        '
        Me.lblDeadBand14.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand14.Name = "lblDeadBand14"
        '
        'cmbDeadBand14
        '
        Me.cmbDeadBand14.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand14.Name = "cmbDeadBand14"
        '
        'txtDeadBand15
        '
        Me.txtDeadBand15.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand15.Name = "txtDeadBand15"
        '
        'lblDeadBand15
        '
        Me.lblDeadBand15.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand15.Name = "lblDeadBand15"
        '
        'cmbDeadBand15
        '
        Me.cmbDeadBand15.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand15.Name = "cmbDeadBand15"
        '
        'txtDeadBand16
        '
        Me.txtDeadBand16.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand16.Name = "txtDeadBand16"
        '
        'lblDeadBand16
        '
        Me.lblDeadBand16.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand16.Name = "lblDeadBand16"
        '
        'cmbDeadBand16
        '
        Me.cmbDeadBand16.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand16.Name = "cmbDeadBand16"
        '
        'txtDeadBand17
        '
        Me.txtDeadBand17.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand17.Name = "txtDeadBand17"
        '
        'lblDeadBand17
        '
        Me.lblDeadBand17.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand17.Name = "lblDeadBand17"
        '
        'cmbDeadBand17
        '
        Me.cmbDeadBand17.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand17.Name = "cmbDeadBand17"
        '
        'txtDeadBand18
        '
        Me.txtDeadBand18.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand18.Name = "txtDeadBand18"
        '
        'lblDeadBand18
        '
        Me.lblDeadBand18.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand18.Name = "lblDeadBand18"
        '
        'cmbDeadBand18
        '
        Me.cmbDeadBand18.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand18.Name = "cmbDeadBand18"
        '
        'txtDeadBand2
        '
        Me.txtDeadBand2.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand2.Name = "txtDeadBand2"
        '
        'lblDeadBand2
        '
        Me.lblDeadBand2.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand2.Name = "lblDeadBand2"
        '
        'cmbDeadBand2
        '
        Me.cmbDeadBand2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand2.Name = "cmbDeadBand2"
        '
        'txtDeadBand1
        '
        Me.txtDeadBand1.ComComponent = Me.ModbusTCP_IP
        Me.txtDeadBand1.Name = "txtDeadBand1"
        '
        'lblDeadBand1
        '
        Me.lblDeadBand1.ComComponent = Me.ModbusTCP_IP
        Me.lblDeadBand1.Name = "lblDeadBand1"
        '
        'cmbDeadBand1
        '
        Me.cmbDeadBand1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cmbDeadBand1.Name = "cmbDeadBand1"
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.Panel119)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Text = "Remote I/O Scaling"
        '
        'Panel119
        '
        Me.Panel119.Controls.Add(Me.cmbAIScaling1)
        Me.Panel119.Controls.Add(Me.txtAIScaling1)
        Me.Panel119.Controls.Add(Me.lblAIScaling1)
        Me.Panel119.Controls.Add(Me.cmbAIScaling2)
        Me.Panel119.Controls.Add(Me.txtAIScaling2)
        Me.Panel119.Controls.Add(Me.lblAIScaling2)
        Me.Panel119.Controls.Add(Me.cmbAIScaling3)
        Me.Panel119.Controls.Add(Me.txtAIScaling3)
        Me.Panel119.Controls.Add(Me.lblAIScaling3)
        Me.Panel119.Controls.Add(Me.cmbAIScaling4)
        Me.Panel119.Controls.Add(Me.txtAIScaling4)
        Me.Panel119.Controls.Add(Me.lblAIScaling4)
        Me.Panel119.Controls.Add(Me.cmbAIScaling5)
        Me.Panel119.Controls.Add(Me.txtAIScaling5)
        Me.Panel119.Controls.Add(Me.lblAIScaling5)
        Me.Panel119.Controls.Add(Me.cmbAIScaling6)
        Me.Panel119.Controls.Add(Me.txtAIScaling6)
        Me.Panel119.Controls.Add(Me.lblAIScaling6)
        Me.Panel119.Controls.Add(Me.cmbAIScaling7)
        Me.Panel119.Controls.Add(Me.txtAIScaling7)
        Me.Panel119.Controls.Add(Me.lblAIScaling7)
        Me.Panel119.Controls.Add(Me.cmbAIScaling8)
        Me.Panel119.Controls.Add(Me.txtAIScaling8)
        Me.Panel119.Controls.Add(Me.lblAIScaling8)
        Me.Panel119.Controls.Add(Me.cmbAIScaling9)
        Me.Panel119.Controls.Add(Me.txtAIScaling9)
        Me.Panel119.Controls.Add(Me.lblAIScaling9)
        Me.Panel119.Controls.Add(Me.cmbAIScaling10)
        Me.Panel119.Controls.Add(Me.txtAIScaling10)
        Me.Panel119.Controls.Add(Me.lblAIScaling10)
        Me.Panel119.Controls.Add(Me.cmbAIScaling11)
        Me.Panel119.Controls.Add(Me.txtAIScaling11)
        Me.Panel119.Controls.Add(Me.lblAIScaling11)
        Me.Panel119.Controls.Add(Me.cmbAIScaling12)
        Me.Panel119.Controls.Add(Me.txtAIScaling12)
        Me.Panel119.Controls.Add(Me.lblAIScaling12)
        Me.Panel119.Controls.Add(Me.cmbAIScaling13)
        Me.Panel119.Controls.Add(Me.txtAIScaling13)
        Me.Panel119.Controls.Add(Me.lblAIScaling13)
        Me.Panel119.Controls.Add(Me.cmbAIScaling14)
        Me.Panel119.Controls.Add(Me.txtAIScaling14)
        Me.Panel119.Controls.Add(Me.lblAIScaling14)
        Me.Panel119.Controls.Add(Me.cmbAIScaling15)
        Me.Panel119.Controls.Add(Me.txtAIScaling15)
        Me.Panel119.Controls.Add(Me.lblAIScaling15)
        Me.Panel119.AutoScroll = True
        Me.Panel119.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel119.Name = "Panel119"
        '
        'txtAIScaling11
        '
        Me.txtAIScaling11.ComComponent = Me.ModbusTCP_IP
        Me.txtAIScaling11.Name = "txtAIScaling11"
        '
        'lblAIScaling11
        '
        Me.lblAIScaling11.ComComponent = Me.ModbusTCP_IP
        Me.lblAIScaling11.Name = "lblAIScaling11"
        '
        'cmbAIScaling11
        '
        Me.cmbAIScaling11.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.cmbAIScaling11.Name = "cmbAIScaling11"
        '
        'txtAIScaling12
        '
        Me.txtAIScaling12.ComComponent = Me.ModbusTCP_IP
        Me.txtAIScaling12.Name = "txtAIScaling12"
        '
        'lblAIScaling12
        '
        Me.lblAIScaling12.ComComponent = Me.ModbusTCP_IP
        Me.lblAIScaling12.Name = "lblAIScaling12"
        '
        'cmbAIScaling12
        '
        Me.cmbAIScaling12.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.cmbAIScaling12.Name = "cmbAIScaling12"
        '
        'txtAIScaling13
        '
        Me.txtAIScaling13.ComComponent = Me.ModbusTCP_IP
        Me.txtAIScaling13.Name = "txtAIScaling13"
        '
        'lblAIScaling13
        '
        Me.lblAIScaling13.ComComponent = Me.ModbusTCP_IP
        Me.lblAIScaling13.Name = "lblAIScaling13"
        '
        'cmbAIScaling13
        '
        Me.cmbAIScaling13.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.cmbAIScaling13.Name = "cmbAIScaling13"
        '
        'txtAIScaling14
        '
        Me.txtAIScaling14.ComComponent = Me.ModbusTCP_IP
        Me.txtAIScaling14.Name = "txtAIScaling14"
        '
        'lblAIScaling14
        '
        Me.lblAIScaling14.ComComponent = Me.ModbusTCP_IP
        Me.lblAIScaling14.Name = "lblAIScaling14"
        '
        'cmbAIScaling14
        '
        Me.cmbAIScaling14.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.cmbAIScaling14.Name = "cmbAIScaling14"
        '
        'txtAIScaling15
        '
        Me.txtAIScaling15.ComComponent = Me.ModbusTCP_IP
        Me.txtAIScaling15.Name = "txtAIScaling15"
        '
        'lblAIScaling15
        '
        Me.lblAIScaling15.ComComponent = Me.ModbusTCP_IP
        Me.lblAIScaling15.Name = "lblAIScaling15"
        '
        'cmbAIScaling15
        '
        Me.cmbAIScaling15.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.cmbAIScaling15.Name = "cmbAIScaling15"
        '
        'txtAIScaling6
        '
        Me.txtAIScaling6.ComComponent = Me.ModbusTCP_IP
        Me.txtAIScaling6.Name = "txtAIScaling6"
        '
        'lblAIScaling6
        '
        Me.lblAIScaling6.ComComponent = Me.ModbusTCP_IP
        Me.lblAIScaling6.Name = "lblAIScaling6"
        '
        'cmbAIScaling6
        '
        Me.cmbAIScaling6.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.cmbAIScaling6.Name = "cmbAIScaling6"
        '
        'txtAIScaling7
        '
        Me.txtAIScaling7.ComComponent = Me.ModbusTCP_IP
        Me.txtAIScaling7.Name = "txtAIScaling7"
        '
        'lblAIScaling7
        '
        Me.lblAIScaling7.ComComponent = Me.ModbusTCP_IP
        Me.lblAIScaling7.Name = "lblAIScaling7"
        '
        'cmbAIScaling7
        '
        Me.cmbAIScaling7.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.cmbAIScaling7.Name = "cmbAIScaling7"
        '
        'txtAIScaling8
        '
        Me.txtAIScaling8.ComComponent = Me.ModbusTCP_IP
        Me.txtAIScaling8.Name = "txtAIScaling8"
        '
        'lblAIScaling8
        '
        Me.lblAIScaling8.ComComponent = Me.ModbusTCP_IP
        Me.lblAIScaling8.Name = "lblAIScaling8"
        '
        'cmbAIScaling8
        '
        Me.cmbAIScaling8.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.cmbAIScaling8.Name = "cmbAIScaling8"
        '
        'txtAIScaling9
        '
        Me.txtAIScaling9.ComComponent = Me.ModbusTCP_IP
        Me.txtAIScaling9.Name = "txtAIScaling9"
        '
        'lblAIScaling9
        '
        Me.lblAIScaling9.ComComponent = Me.ModbusTCP_IP
        Me.lblAIScaling9.Name = "lblAIScaling9"
        '
        'cmbAIScaling9
        '
        Me.cmbAIScaling9.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.cmbAIScaling9.Name = "cmbAIScaling9"
        '
        'txtAIScaling10
        '
        Me.txtAIScaling10.ComComponent = Me.ModbusTCP_IP
        Me.txtAIScaling10.Name = "txtAIScaling10"
        '
        'lblAIScaling10
        '
        Me.lblAIScaling10.ComComponent = Me.ModbusTCP_IP
        Me.lblAIScaling10.Name = "lblAIScaling10"
        '
        'cmbAIScaling10
        '
        Me.cmbAIScaling10.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.cmbAIScaling10.Name = "cmbAIScaling10"
        '
        'txtAIScaling5
        '
        Me.txtAIScaling5.ComComponent = Me.ModbusTCP_IP
        Me.txtAIScaling5.Name = "txtAIScaling5"
        '
        'lblAIScaling5
        '
        Me.lblAIScaling5.ComComponent = Me.ModbusTCP_IP
        Me.lblAIScaling5.Name = "lblAIScaling5"
        '
        'cmbAIScaling5
        '
        Me.cmbAIScaling5.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.cmbAIScaling5.Name = "cmbAIScaling5"
        '
        'txtAIScaling4
        '
        Me.txtAIScaling4.ComComponent = Me.ModbusTCP_IP
        Me.txtAIScaling4.Name = "txtAIScaling4"
        '
        'lblAIScaling4
        '
        Me.lblAIScaling4.ComComponent = Me.ModbusTCP_IP
        Me.lblAIScaling4.Name = "lblAIScaling4"
        '
        'cmbAIScaling4
        '
        Me.cmbAIScaling4.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.cmbAIScaling4.Name = "cmbAIScaling4"
        '
        'txtAIScaling3
        '
        Me.txtAIScaling3.ComComponent = Me.ModbusTCP_IP
        Me.txtAIScaling3.Name = "txtAIScaling3"
        '
        'lblAIScaling3
        '
        Me.lblAIScaling3.ComComponent = Me.ModbusTCP_IP
        Me.lblAIScaling3.Name = "lblAIScaling3"
        '
        'cmbAIScaling3
        '
        Me.cmbAIScaling3.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.cmbAIScaling3.Name = "cmbAIScaling3"
        '
        'txtAIScaling2
        '
        Me.txtAIScaling2.ComComponent = Me.ModbusTCP_IP
        Me.txtAIScaling2.Name = "txtAIScaling2"
        '
        'lblAIScaling2
        '
        Me.lblAIScaling2.ComComponent = Me.ModbusTCP_IP
        Me.lblAIScaling2.Name = "lblAIScaling2"
        '
        'cmbAIScaling2
        '
        Me.cmbAIScaling2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.cmbAIScaling2.Name = "cmbAIScaling2"
        '
        'txtAIScaling1
        '
        Me.txtAIScaling1.ComComponent = Me.ModbusTCP_IP
        Me.txtAIScaling1.Name = "txtAIScaling1"
        '
        'lblAIScaling1
        '
        Me.lblAIScaling1.ComComponent = Me.ModbusTCP_IP
        Me.lblAIScaling1.Name = "lblAIScaling1"
        '
        'cmbAIScaling1
        '
        Me.cmbAIScaling1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.cmbAIScaling1.Name = "cmbAIScaling1"
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.Panel124)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Text = "Mapping"
        '
        'Panel124
        '
        Me.Panel124.Controls.Add(Me.panlMappingButton)
        Me.Panel124.Controls.Add(Me.panlMapping)
        Me.Panel124.AutoScroll = True
        Me.Panel124.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel124.Name = "Panel124"
        '
        'panlMapping
        '
        Me.panlMapping.Controls.Add(Me.Panel2000)
        Me.panlMapping.Controls.Add(Me.Panel2001)
        Me.panlMapping.Controls.Add(Me.Panel2002)
        Me.panlMapping.Controls.Add(Me.Panel2003)
        Me.panlMapping.Controls.Add(Me.Panel2004)
        Me.panlMapping.Controls.Add(Me.Panel2005)
        Me.panlMapping.Controls.Add(Me.Panel2006)
        Me.panlMapping.Controls.Add(Me.Panel2007)
        Me.panlMapping.Controls.Add(Me.Panel2008)
        Me.panlMapping.Controls.Add(Me.Panel2009)
        Me.panlMapping.Controls.Add(Me.Panel2010)
        Me.panlMapping.Controls.Add(Me.Panel2011)
        Me.panlMapping.Controls.Add(Me.Panel2012)
        Me.panlMapping.Controls.Add(Me.Panel2013)
        Me.panlMapping.Controls.Add(Me.Panel2014)
        Me.panlMapping.Controls.Add(Me.Panel2015)
        Me.panlMapping.Controls.Add(Me.Panel2016)
        Me.panlMapping.Controls.Add(Me.Panel2017)
        Me.panlMapping.Controls.Add(Me.Panel2018)
        Me.panlMapping.Controls.Add(Me.Panel2019)
        Me.panlMapping.Controls.Add(Me.Panel2020)
        Me.panlMapping.Controls.Add(Me.Panel2021)
        Me.panlMapping.Controls.Add(Me.Panel2022)
        Me.panlMapping.Controls.Add(Me.Panel2023)
        Me.panlMapping.Controls.Add(Me.Panel2024)
        Me.panlMapping.Controls.Add(Me.Panel2025)
        Me.panlMapping.Controls.Add(Me.Panel2026)
        Me.panlMapping.Controls.Add(Me.Panel2027)
        Me.panlMapping.Controls.Add(Me.Panel2028)
        Me.panlMapping.Controls.Add(Me.Panel2029)
        Me.panlMapping.Controls.Add(Me.Panel2030)
        Me.panlMapping.Controls.Add(Me.Panel2031)
        Me.panlMapping.Controls.Add(Me.Panel2032)
        Me.panlMapping.Controls.Add(Me.Panel2033)
        Me.panlMapping.Controls.Add(Me.Panel2034)
        Me.panlMapping.Controls.Add(Me.Panel2035)
        Me.panlMapping.Controls.Add(Me.Panel2036)
        Me.panlMapping.Controls.Add(Me.Panel2037)
        Me.panlMapping.Controls.Add(Me.Panel2038)
        Me.panlMapping.Controls.Add(Me.Panel2039)
        Me.panlMapping.Controls.Add(Me.Panel2040)
        Me.panlMapping.Controls.Add(Me.Panel2041)
        Me.panlMapping.Controls.Add(Me.Panel2042)
        Me.panlMapping.Controls.Add(Me.Panel2043)
        Me.panlMapping.Controls.Add(Me.Panel2044)
        Me.panlMapping.Controls.Add(Me.Panel2045)
        Me.panlMapping.Controls.Add(Me.Panel2046)
        Me.panlMapping.Controls.Add(Me.Panel2047)
        Me.panlMapping.Controls.Add(Me.Panel2048)
        Me.panlMapping.Controls.Add(Me.Panel2049)
        Me.panlMapping.Controls.Add(Me.Panel2050)
        Me.panlMapping.Controls.Add(Me.Panel2051)
        Me.panlMapping.Controls.Add(Me.Panel2052)
        Me.panlMapping.Controls.Add(Me.Panel2053)
        Me.panlMapping.Controls.Add(Me.Panel2054)
        Me.panlMapping.Controls.Add(Me.Panel2055)
        Me.panlMapping.Controls.Add(Me.Panel2056)
        Me.panlMapping.Controls.Add(Me.Panel2057)
        Me.panlMapping.Controls.Add(Me.Panel2058)
        Me.panlMapping.Controls.Add(Me.Panel2059)
        Me.panlMapping.AutoSize = True
        CType(Me.panlMapping, System.Windows.Forms.FlowLayoutPanel).FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.panlMapping.Name = "panlMapping"
        CType(Me.panlMapping, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Panel2059
        '
        Me.Panel2059.Controls.Add(Me.Label2059)
        Me.Panel2059.Controls.Add(Me.KeyboardInput2059)
        Me.Panel2059.Controls.Add(Me.BasicLabel2059)
        Me.Panel2059.AutoSize = True
        Me.Panel2059.Name = "Panel2059"
        CType(Me.Panel2059, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2059
        '
        Me.Label2059.Name = "Label2059"
        '
        'KeyboardInput2059
        '
        Me.KeyboardInput2059.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2059.Name = "KeyboardInput2059"
        '
        'BasicLabel2059
        '
        Me.BasicLabel2059.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2059.Name = "BasicLabel2059"
        '
        'Panel2057
        '
        Me.Panel2057.Controls.Add(Me.Label2057)
        Me.Panel2057.Controls.Add(Me.KeyboardInput2057)
        Me.Panel2057.Controls.Add(Me.BasicLabel2057)
        Me.Panel2057.AutoSize = True
        Me.Panel2057.Name = "Panel2057"
        CType(Me.Panel2057, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2057
        '
        Me.Label2057.Name = "Label2057"
        '
        'KeyboardInput2057
        '
        Me.KeyboardInput2057.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2057.Name = "KeyboardInput2057"
        '
        'BasicLabel2057
        '
        Me.BasicLabel2057.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2057.Name = "BasicLabel2057"
        '
        'Panel2058
        '
        Me.Panel2058.Controls.Add(Me.Label2058)
        Me.Panel2058.Controls.Add(Me.KeyboardInput2058)
        Me.Panel2058.Controls.Add(Me.BasicLabel2058)
        Me.Panel2058.AutoSize = True
        Me.Panel2058.Name = "Panel2058"
        CType(Me.Panel2058, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2058
        '
        Me.Label2058.Name = "Label2058"
        '
        'KeyboardInput2058
        '
        Me.KeyboardInput2058.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2058.Name = "KeyboardInput2058"
        '
        'BasicLabel2058
        '
        Me.BasicLabel2058.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2058.Name = "BasicLabel2058"
        '
        'Panel2050
        '
        Me.Panel2050.Controls.Add(Me.Label2050)
        Me.Panel2050.Controls.Add(Me.KeyboardInput2050)
        Me.Panel2050.Controls.Add(Me.BasicLabel2050)
        Me.Panel2050.AutoSize = True
        Me.Panel2050.Name = "Panel2050"
        CType(Me.Panel2050, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2050
        '
        Me.Label2050.Name = "Label2050"
        '
        'KeyboardInput2050
        '
        Me.KeyboardInput2050.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2050.Name = "KeyboardInput2050"
        '
        'BasicLabel2050
        '
        Me.BasicLabel2050.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2050.Name = "BasicLabel2050"
        '
        'Panel2051
        '
        Me.Panel2051.Controls.Add(Me.Label2051)
        Me.Panel2051.Controls.Add(Me.KeyboardInput2051)
        Me.Panel2051.Controls.Add(Me.BasicLabel2051)
        Me.Panel2051.AutoSize = True
        Me.Panel2051.Name = "Panel2051"
        CType(Me.Panel2051, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2051
        '
        Me.Label2051.Name = "Label2051"
        '
        'KeyboardInput2051
        '
        Me.KeyboardInput2051.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2051.Name = "KeyboardInput2051"
        '
        'BasicLabel2051
        '
        Me.BasicLabel2051.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2051.Name = "BasicLabel2051"
        '
        'Panel2052
        '
        Me.Panel2052.Controls.Add(Me.Label2052)
        Me.Panel2052.Controls.Add(Me.KeyboardInput2052)
        Me.Panel2052.Controls.Add(Me.BasicLabel2052)
        Me.Panel2052.AutoSize = True
        Me.Panel2052.Name = "Panel2052"
        CType(Me.Panel2052, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2052
        '
        Me.Label2052.Name = "Label2052"
        '
        'KeyboardInput2052
        '
        Me.KeyboardInput2052.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2052.Name = "KeyboardInput2052"
        '
        'BasicLabel2052
        '
        Me.BasicLabel2052.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2052.Name = "BasicLabel2052"
        '
        'Panel2053
        '
        Me.Panel2053.Controls.Add(Me.Label2053)
        Me.Panel2053.Controls.Add(Me.KeyboardInput2053)
        Me.Panel2053.Controls.Add(Me.BasicLabel2053)
        Me.Panel2053.AutoSize = True
        Me.Panel2053.Name = "Panel2053"
        CType(Me.Panel2053, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2053
        '
        Me.Label2053.Name = "Label2053"
        '
        'KeyboardInput2053
        '
        Me.KeyboardInput2053.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2053.Name = "KeyboardInput2053"
        '
        'BasicLabel2053
        '
        Me.BasicLabel2053.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2053.Name = "BasicLabel2053"
        '
        'Panel2054
        '
        Me.Panel2054.Controls.Add(Me.Label2054)
        Me.Panel2054.Controls.Add(Me.KeyboardInput2054)
        Me.Panel2054.Controls.Add(Me.BasicLabel2054)
        Me.Panel2054.AutoSize = True
        Me.Panel2054.Name = "Panel2054"
        CType(Me.Panel2054, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2054
        '
        Me.Label2054.Name = "Label2054"
        '
        'KeyboardInput2054
        '
        Me.KeyboardInput2054.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2054.Name = "KeyboardInput2054"
        '
        'BasicLabel2054
        '
        Me.BasicLabel2054.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2054.Name = "BasicLabel2054"
        '
        'Panel2055
        '
        Me.Panel2055.Controls.Add(Me.Label2055)
        Me.Panel2055.Controls.Add(Me.KeyboardInput2055)
        Me.Panel2055.Controls.Add(Me.BasicLabel2055)
        Me.Panel2055.AutoSize = True
        Me.Panel2055.Name = "Panel2055"
        CType(Me.Panel2055, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2055
        '
        Me.Label2055.Name = "Label2055"
        '
        'KeyboardInput2055
        '
        Me.KeyboardInput2055.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2055.Name = "KeyboardInput2055"
        '
        'BasicLabel2055
        '
        Me.BasicLabel2055.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2055.Name = "BasicLabel2055"
        '
        'Panel2056
        '
        Me.Panel2056.Controls.Add(Me.Label2056)
        Me.Panel2056.Controls.Add(Me.KeyboardInput2056)
        Me.Panel2056.Controls.Add(Me.BasicLabel2056)
        Me.Panel2056.AutoSize = True
        Me.Panel2056.Name = "Panel2056"
        CType(Me.Panel2056, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2056
        '
        Me.Label2056.Name = "Label2056"
        '
        'KeyboardInput2056
        '
        Me.KeyboardInput2056.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2056.Name = "KeyboardInput2056"
        '
        'BasicLabel2056
        '
        Me.BasicLabel2056.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2056.Name = "BasicLabel2056"
        '
        'Panel2049
        '
        Me.Panel2049.Controls.Add(Me.Label2049)
        Me.Panel2049.Controls.Add(Me.KeyboardInput2049)
        Me.Panel2049.Controls.Add(Me.BasicLabel2049)
        Me.Panel2049.AutoSize = True
        Me.Panel2049.Name = "Panel2049"
        CType(Me.Panel2049, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2049
        '
        Me.Label2049.Name = "Label2049"
        '
        'KeyboardInput2049
        '
        Me.KeyboardInput2049.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2049.Name = "KeyboardInput2049"
        '
        'BasicLabel2049
        '
        Me.BasicLabel2049.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2049.Name = "BasicLabel2049"
        '
        'Panel2047
        '
        Me.Panel2047.Controls.Add(Me.Label2047)
        Me.Panel2047.Controls.Add(Me.KeyboardInput2047)
        Me.Panel2047.Controls.Add(Me.BasicLabel2047)
        Me.Panel2047.AutoSize = True
        Me.Panel2047.Name = "Panel2047"
        CType(Me.Panel2047, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2047
        '
        Me.Label2047.Name = "Label2047"
        '
        'KeyboardInput2047
        '
        Me.KeyboardInput2047.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2047.Name = "KeyboardInput2047"
        '
        'BasicLabel2047
        '
        Me.BasicLabel2047.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2047.Name = "BasicLabel2047"
        '
        'Panel2048
        '
        Me.Panel2048.Controls.Add(Me.Label2048)
        Me.Panel2048.Controls.Add(Me.KeyboardInput2048)
        Me.Panel2048.Controls.Add(Me.BasicLabel2048)
        Me.Panel2048.AutoSize = True
        Me.Panel2048.Name = "Panel2048"
        CType(Me.Panel2048, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2048
        '
        Me.Label2048.Name = "Label2048"
        '
        'KeyboardInput2048
        '
        Me.KeyboardInput2048.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2048.Name = "KeyboardInput2048"
        '
        'BasicLabel2048
        '
        Me.BasicLabel2048.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2048.Name = "BasicLabel2048"
        '
        'Panel2040
        '
        Me.Panel2040.Controls.Add(Me.Label2040)
        Me.Panel2040.Controls.Add(Me.KeyboardInput2040)
        Me.Panel2040.Controls.Add(Me.BasicLabel2040)
        Me.Panel2040.AutoSize = True
        Me.Panel2040.Name = "Panel2040"
        CType(Me.Panel2040, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2040
        '
        Me.Label2040.Name = "Label2040"
        '
        'KeyboardInput2040
        '
        Me.KeyboardInput2040.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2040.Name = "KeyboardInput2040"
        '
        'BasicLabel2040
        '
        Me.BasicLabel2040.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2040.Name = "BasicLabel2040"
        '
        'Panel2041
        '
        Me.Panel2041.Controls.Add(Me.Label2041)
        Me.Panel2041.Controls.Add(Me.KeyboardInput2041)
        Me.Panel2041.Controls.Add(Me.BasicLabel2041)
        Me.Panel2041.AutoSize = True
        Me.Panel2041.Name = "Panel2041"
        CType(Me.Panel2041, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2041
        '
        Me.Label2041.Name = "Label2041"
        '
        'KeyboardInput2041
        '
        Me.KeyboardInput2041.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2041.Name = "KeyboardInput2041"
        '
        'BasicLabel2041
        '
        Me.BasicLabel2041.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2041.Name = "BasicLabel2041"
        '
        'Panel2042
        '
        Me.Panel2042.Controls.Add(Me.Label2042)
        Me.Panel2042.Controls.Add(Me.KeyboardInput2042)
        Me.Panel2042.Controls.Add(Me.BasicLabel2042)
        Me.Panel2042.AutoSize = True
        Me.Panel2042.Name = "Panel2042"
        CType(Me.Panel2042, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2042
        '
        Me.Label2042.Name = "Label2042"
        '
        'KeyboardInput2042
        '
        Me.KeyboardInput2042.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2042.Name = "KeyboardInput2042"
        '
        'BasicLabel2042
        '
        Me.BasicLabel2042.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2042.Name = "BasicLabel2042"
        '
        'Panel2043
        '
        Me.Panel2043.Controls.Add(Me.Label2043)
        Me.Panel2043.Controls.Add(Me.KeyboardInput2043)
        Me.Panel2043.Controls.Add(Me.BasicLabel2043)
        Me.Panel2043.AutoSize = True
        Me.Panel2043.Name = "Panel2043"
        CType(Me.Panel2043, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2043
        '
        Me.Label2043.Name = "Label2043"
        '
        'KeyboardInput2043
        '
        Me.KeyboardInput2043.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2043.Name = "KeyboardInput2043"
        '
        'BasicLabel2043
        '
        Me.BasicLabel2043.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2043.Name = "BasicLabel2043"
        '
        'Panel2044
        '
        Me.Panel2044.Controls.Add(Me.Label2044)
        Me.Panel2044.Controls.Add(Me.KeyboardInput2044)
        Me.Panel2044.Controls.Add(Me.BasicLabel2044)
        Me.Panel2044.AutoSize = True
        Me.Panel2044.Name = "Panel2044"
        CType(Me.Panel2044, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2044
        '
        Me.Label2044.Name = "Label2044"
        '
        'KeyboardInput2044
        '
        Me.KeyboardInput2044.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2044.Name = "KeyboardInput2044"
        '
        'BasicLabel2044
        '
        Me.BasicLabel2044.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2044.Name = "BasicLabel2044"
        '
        'Panel2045
        '
        Me.Panel2045.Controls.Add(Me.Label2045)
        Me.Panel2045.Controls.Add(Me.KeyboardInput2045)
        Me.Panel2045.Controls.Add(Me.BasicLabel2045)
        Me.Panel2045.AutoSize = True
        Me.Panel2045.Name = "Panel2045"
        CType(Me.Panel2045, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2045
        '
        Me.Label2045.Name = "Label2045"
        '
        'KeyboardInput2045
        '
        Me.KeyboardInput2045.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2045.Name = "KeyboardInput2045"
        '
        'BasicLabel2045
        '
        Me.BasicLabel2045.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2045.Name = "BasicLabel2045"
        '
        'Panel2046
        '
        Me.Panel2046.Controls.Add(Me.Label2046)
        Me.Panel2046.Controls.Add(Me.KeyboardInput2046)
        Me.Panel2046.Controls.Add(Me.BasicLabel2046)
        Me.Panel2046.AutoSize = True
        Me.Panel2046.Name = "Panel2046"
        CType(Me.Panel2046, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2046
        '
        Me.Label2046.Name = "Label2046"
        '
        'KeyboardInput2046
        '
        Me.KeyboardInput2046.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2046.Name = "KeyboardInput2046"
        '
        'BasicLabel2046
        '
        Me.BasicLabel2046.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2046.Name = "BasicLabel2046"
        '
        'Panel2039
        '
        Me.Panel2039.Controls.Add(Me.Label2039)
        Me.Panel2039.Controls.Add(Me.KeyboardInput2039)
        Me.Panel2039.Controls.Add(Me.BasicLabel2039)
        Me.Panel2039.AutoSize = True
        Me.Panel2039.Name = "Panel2039"
        CType(Me.Panel2039, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2039
        '
        Me.Label2039.Name = "Label2039"
        '
        'KeyboardInput2039
        '
        Me.KeyboardInput2039.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2039.Name = "KeyboardInput2039"
        '
        'BasicLabel2039
        '
        Me.BasicLabel2039.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2039.Name = "BasicLabel2039"
        '
        'Panel2037
        '
        Me.Panel2037.Controls.Add(Me.Label2037)
        Me.Panel2037.Controls.Add(Me.KeyboardInput2037)
        Me.Panel2037.Controls.Add(Me.BasicLabel2037)
        Me.Panel2037.AutoSize = True
        Me.Panel2037.Name = "Panel2037"
        CType(Me.Panel2037, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2037
        '
        Me.Label2037.Name = "Label2037"
        '
        'KeyboardInput2037
        '
        Me.KeyboardInput2037.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2037.Name = "KeyboardInput2037"
        '
        'BasicLabel2037
        '
        Me.BasicLabel2037.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2037.Name = "BasicLabel2037"
        '
        'Panel2038
        '
        Me.Panel2038.Controls.Add(Me.Label2038)
        Me.Panel2038.Controls.Add(Me.KeyboardInput2038)
        Me.Panel2038.Controls.Add(Me.BasicLabel2038)
        Me.Panel2038.AutoSize = True
        Me.Panel2038.Name = "Panel2038"
        CType(Me.Panel2038, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2038
        '
        Me.Label2038.Name = "Label2038"
        '
        'KeyboardInput2038
        '
        Me.KeyboardInput2038.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2038.Name = "KeyboardInput2038"
        '
        'BasicLabel2038
        '
        Me.BasicLabel2038.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2038.Name = "BasicLabel2038"
        '
        'Panel2030
        '
        Me.Panel2030.Controls.Add(Me.Label2030)
        Me.Panel2030.Controls.Add(Me.KeyboardInput2030)
        Me.Panel2030.Controls.Add(Me.BasicLabel2030)
        Me.Panel2030.AutoSize = True
        Me.Panel2030.Name = "Panel2030"
        CType(Me.Panel2030, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2030
        '
        Me.Label2030.Name = "Label2030"
        '
        'KeyboardInput2030
        '
        Me.KeyboardInput2030.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2030.Name = "KeyboardInput2030"
        '
        'BasicLabel2030
        '
        Me.BasicLabel2030.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2030.Name = "BasicLabel2030"
        '
        'Panel2031
        '
        Me.Panel2031.Controls.Add(Me.Label2031)
        Me.Panel2031.Controls.Add(Me.KeyboardInput2031)
        Me.Panel2031.Controls.Add(Me.BasicLabel2031)
        Me.Panel2031.AutoSize = True
        Me.Panel2031.Name = "Panel2031"
        CType(Me.Panel2031, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2031
        '
        Me.Label2031.Name = "Label2031"
        '
        'KeyboardInput2031
        '
        Me.KeyboardInput2031.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2031.Name = "KeyboardInput2031"
        '
        'BasicLabel2031
        '
        Me.BasicLabel2031.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2031.Name = "BasicLabel2031"
        '
        'Panel2032
        '
        Me.Panel2032.Controls.Add(Me.Label2032)
        Me.Panel2032.Controls.Add(Me.KeyboardInput2032)
        Me.Panel2032.Controls.Add(Me.BasicLabel2032)
        Me.Panel2032.AutoSize = True
        Me.Panel2032.Name = "Panel2032"
        CType(Me.Panel2032, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2032
        '
        Me.Label2032.Name = "Label2032"
        '
        'KeyboardInput2032
        '
        Me.KeyboardInput2032.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2032.Name = "KeyboardInput2032"
        '
        'BasicLabel2032
        '
        Me.BasicLabel2032.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2032.Name = "BasicLabel2032"
        '
        'Panel2033
        '
        Me.Panel2033.Controls.Add(Me.Label2033)
        Me.Panel2033.Controls.Add(Me.KeyboardInput2033)
        Me.Panel2033.Controls.Add(Me.BasicLabel2033)
        Me.Panel2033.AutoSize = True
        Me.Panel2033.Name = "Panel2033"
        CType(Me.Panel2033, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2033
        '
        Me.Label2033.Name = "Label2033"
        '
        'KeyboardInput2033
        '
        Me.KeyboardInput2033.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2033.Name = "KeyboardInput2033"
        '
        'BasicLabel2033
        '
        Me.BasicLabel2033.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2033.Name = "BasicLabel2033"
        '
        'Panel2034
        '
        Me.Panel2034.Controls.Add(Me.Label2034)
        Me.Panel2034.Controls.Add(Me.KeyboardInput2034)
        Me.Panel2034.Controls.Add(Me.BasicLabel2034)
        Me.Panel2034.AutoSize = True
        Me.Panel2034.Name = "Panel2034"
        CType(Me.Panel2034, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2034
        '
        Me.Label2034.Name = "Label2034"
        '
        'KeyboardInput2034
        '
        Me.KeyboardInput2034.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2034.Name = "KeyboardInput2034"
        '
        'BasicLabel2034
        '
        Me.BasicLabel2034.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2034.Name = "BasicLabel2034"
        '
        'Panel2035
        '
        Me.Panel2035.Controls.Add(Me.Label2035)
        Me.Panel2035.Controls.Add(Me.KeyboardInput2035)
        Me.Panel2035.Controls.Add(Me.BasicLabel2035)
        Me.Panel2035.AutoSize = True
        Me.Panel2035.Name = "Panel2035"
        CType(Me.Panel2035, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2035
        '
        Me.Label2035.Name = "Label2035"
        '
        'KeyboardInput2035
        '
        Me.KeyboardInput2035.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2035.Name = "KeyboardInput2035"
        '
        'BasicLabel2035
        '
        Me.BasicLabel2035.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2035.Name = "BasicLabel2035"
        '
        'Panel2036
        '
        Me.Panel2036.Controls.Add(Me.Label2036)
        Me.Panel2036.Controls.Add(Me.KeyboardInput2036)
        Me.Panel2036.Controls.Add(Me.BasicLabel2036)
        Me.Panel2036.AutoSize = True
        Me.Panel2036.Name = "Panel2036"
        CType(Me.Panel2036, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2036
        '
        Me.Label2036.Name = "Label2036"
        '
        'KeyboardInput2036
        '
        Me.KeyboardInput2036.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2036.Name = "KeyboardInput2036"
        '
        'BasicLabel2036
        '
        Me.BasicLabel2036.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2036.Name = "BasicLabel2036"
        '
        'Panel2029
        '
        Me.Panel2029.Controls.Add(Me.Label2029)
        Me.Panel2029.Controls.Add(Me.KeyboardInput2029)
        Me.Panel2029.Controls.Add(Me.BasicLabel2029)
        Me.Panel2029.AutoSize = True
        Me.Panel2029.Name = "Panel2029"
        CType(Me.Panel2029, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2029
        '
        Me.Label2029.Name = "Label2029"
        '
        'KeyboardInput2029
        '
        Me.KeyboardInput2029.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2029.Name = "KeyboardInput2029"
        '
        'BasicLabel2029
        '
        Me.BasicLabel2029.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2029.Name = "BasicLabel2029"
        '
        'Panel2027
        '
        Me.Panel2027.Controls.Add(Me.Label2027)
        Me.Panel2027.Controls.Add(Me.KeyboardInput2027)
        Me.Panel2027.Controls.Add(Me.BasicLabel2027)
        Me.Panel2027.AutoSize = True
        Me.Panel2027.Name = "Panel2027"
        CType(Me.Panel2027, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2027
        '
        Me.Label2027.Name = "Label2027"
        '
        'KeyboardInput2027
        '
        Me.KeyboardInput2027.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2027.Name = "KeyboardInput2027"
        '
        'BasicLabel2027
        '
        Me.BasicLabel2027.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2027.Name = "BasicLabel2027"
        '
        'Panel2028
        '
        Me.Panel2028.Controls.Add(Me.Label2028)
        Me.Panel2028.Controls.Add(Me.KeyboardInput2028)
        Me.Panel2028.Controls.Add(Me.BasicLabel2028)
        Me.Panel2028.AutoSize = True
        Me.Panel2028.Name = "Panel2028"
        CType(Me.Panel2028, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2028
        '
        Me.Label2028.Name = "Label2028"
        '
        'KeyboardInput2028
        '
        Me.KeyboardInput2028.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2028.Name = "KeyboardInput2028"
        '
        'BasicLabel2028
        '
        Me.BasicLabel2028.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2028.Name = "BasicLabel2028"
        '
        'Panel2020
        '
        Me.Panel2020.Controls.Add(Me.Label2020)
        Me.Panel2020.Controls.Add(Me.KeyboardInput2020)
        Me.Panel2020.Controls.Add(Me.BasicLabel2020)
        Me.Panel2020.AutoSize = True
        Me.Panel2020.Name = "Panel2020"
        CType(Me.Panel2020, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2020
        '
        Me.Label2020.Name = "Label2020"
        '
        'KeyboardInput2020
        '
        Me.KeyboardInput2020.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2020.Name = "KeyboardInput2020"
        '
        'BasicLabel2020
        '
        Me.BasicLabel2020.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2020.Name = "BasicLabel2020"
        '
        'Panel2021
        '
        Me.Panel2021.Controls.Add(Me.Label2021)
        Me.Panel2021.Controls.Add(Me.KeyboardInput2021)
        Me.Panel2021.Controls.Add(Me.BasicLabel2021)
        Me.Panel2021.AutoSize = True
        Me.Panel2021.Name = "Panel2021"
        CType(Me.Panel2021, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2021
        '
        Me.Label2021.Name = "Label2021"
        '
        'KeyboardInput2021
        '
        Me.KeyboardInput2021.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2021.Name = "KeyboardInput2021"
        '
        'BasicLabel2021
        '
        Me.BasicLabel2021.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2021.Name = "BasicLabel2021"
        '
        'Panel2022
        '
        Me.Panel2022.Controls.Add(Me.Label2022)
        Me.Panel2022.Controls.Add(Me.KeyboardInput2022)
        Me.Panel2022.Controls.Add(Me.BasicLabel2022)
        Me.Panel2022.AutoSize = True
        Me.Panel2022.Name = "Panel2022"
        CType(Me.Panel2022, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2022
        '
        Me.Label2022.Name = "Label2022"
        '
        'KeyboardInput2022
        '
        Me.KeyboardInput2022.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2022.Name = "KeyboardInput2022"
        '
        'BasicLabel2022
        '
        Me.BasicLabel2022.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2022.Name = "BasicLabel2022"
        '
        'Panel2023
        '
        Me.Panel2023.Controls.Add(Me.Label2023)
        Me.Panel2023.Controls.Add(Me.KeyboardInput2023)
        Me.Panel2023.Controls.Add(Me.BasicLabel2023)
        Me.Panel2023.AutoSize = True
        Me.Panel2023.Name = "Panel2023"
        CType(Me.Panel2023, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2023
        '
        Me.Label2023.Name = "Label2023"
        '
        'KeyboardInput2023
        '
        Me.KeyboardInput2023.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2023.Name = "KeyboardInput2023"
        '
        'BasicLabel2023
        '
        Me.BasicLabel2023.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2023.Name = "BasicLabel2023"
        '
        'Panel2024
        '
        Me.Panel2024.Controls.Add(Me.Label2024)
        Me.Panel2024.Controls.Add(Me.KeyboardInput2024)
        Me.Panel2024.Controls.Add(Me.BasicLabel2024)
        Me.Panel2024.AutoSize = True
        Me.Panel2024.Name = "Panel2024"
        CType(Me.Panel2024, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2024
        '
        Me.Label2024.Name = "Label2024"
        '
        'KeyboardInput2024
        '
        Me.KeyboardInput2024.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2024.Name = "KeyboardInput2024"
        '
        'BasicLabel2024
        '
        Me.BasicLabel2024.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2024.Name = "BasicLabel2024"
        '
        'Panel2025
        '
        Me.Panel2025.Controls.Add(Me.Label2025)
        Me.Panel2025.Controls.Add(Me.KeyboardInput2025)
        Me.Panel2025.Controls.Add(Me.BasicLabel2025)
        Me.Panel2025.AutoSize = True
        Me.Panel2025.Name = "Panel2025"
        CType(Me.Panel2025, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2025
        '
        Me.Label2025.Name = "Label2025"
        '
        'KeyboardInput2025
        '
        Me.KeyboardInput2025.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2025.Name = "KeyboardInput2025"
        '
        'BasicLabel2025
        '
        Me.BasicLabel2025.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2025.Name = "BasicLabel2025"
        '
        'Panel2026
        '
        Me.Panel2026.Controls.Add(Me.Label2026)
        Me.Panel2026.Controls.Add(Me.KeyboardInput2026)
        Me.Panel2026.Controls.Add(Me.BasicLabel2026)
        Me.Panel2026.AutoSize = True
        Me.Panel2026.Name = "Panel2026"
        CType(Me.Panel2026, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2026
        '
        Me.Label2026.Name = "Label2026"
        '
        'KeyboardInput2026
        '
        Me.KeyboardInput2026.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2026.Name = "KeyboardInput2026"
        '
        'BasicLabel2026
        '
        Me.BasicLabel2026.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2026.Name = "BasicLabel2026"
        '
        'Panel2019
        '
        Me.Panel2019.Controls.Add(Me.Label2019)
        Me.Panel2019.Controls.Add(Me.KeyboardInput2019)
        Me.Panel2019.Controls.Add(Me.BasicLabel2019)
        Me.Panel2019.AutoSize = True
        Me.Panel2019.Name = "Panel2019"
        CType(Me.Panel2019, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2019
        '
        Me.Label2019.Name = "Label2019"
        '
        'KeyboardInput2019
        '
        Me.KeyboardInput2019.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2019.Name = "KeyboardInput2019"
        '
        'BasicLabel2019
        '
        Me.BasicLabel2019.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2019.Name = "BasicLabel2019"
        '
        'Panel2017
        '
        Me.Panel2017.Controls.Add(Me.Label2017)
        Me.Panel2017.Controls.Add(Me.KeyboardInput2017)
        Me.Panel2017.Controls.Add(Me.BasicLabel2017)
        Me.Panel2017.AutoSize = True
        Me.Panel2017.Name = "Panel2017"
        CType(Me.Panel2017, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2017
        '
        Me.Label2017.Name = "Label2017"
        '
        'KeyboardInput2017
        '
        Me.KeyboardInput2017.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2017.Name = "KeyboardInput2017"
        '
        'BasicLabel2017
        '
        Me.BasicLabel2017.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2017.Name = "BasicLabel2017"
        '
        'Panel2018
        '
        Me.Panel2018.Controls.Add(Me.Label2018)
        Me.Panel2018.Controls.Add(Me.KeyboardInput2018)
        Me.Panel2018.Controls.Add(Me.BasicLabel2018)
        Me.Panel2018.AutoSize = True
        Me.Panel2018.Name = "Panel2018"
        CType(Me.Panel2018, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2018
        '
        Me.Label2018.Name = "Label2018"
        '
        'KeyboardInput2018
        '
        Me.KeyboardInput2018.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2018.Name = "KeyboardInput2018"
        '
        'BasicLabel2018
        '
        Me.BasicLabel2018.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2018.Name = "BasicLabel2018"
        '
        'Panel2010
        '
        Me.Panel2010.Controls.Add(Me.Label2010)
        Me.Panel2010.Controls.Add(Me.KeyboardInput2010)
        Me.Panel2010.Controls.Add(Me.BasicLabel2010)
        Me.Panel2010.AutoSize = True
        Me.Panel2010.Name = "Panel2010"
        CType(Me.Panel2010, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2010
        '
        Me.Label2010.Name = "Label2010"
        '
        'KeyboardInput2010
        '
        Me.KeyboardInput2010.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2010.Name = "KeyboardInput2010"
        '
        'BasicLabel2010
        '
        Me.BasicLabel2010.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2010.Name = "BasicLabel2010"
        '
        'Panel2011
        '
        Me.Panel2011.Controls.Add(Me.Label2011)
        Me.Panel2011.Controls.Add(Me.KeyboardInput2011)
        Me.Panel2011.Controls.Add(Me.BasicLabel2011)
        Me.Panel2011.AutoSize = True
        Me.Panel2011.Name = "Panel2011"
        CType(Me.Panel2011, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2011
        '
        Me.Label2011.Name = "Label2011"
        '
        'KeyboardInput2011
        '
        Me.KeyboardInput2011.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2011.Name = "KeyboardInput2011"
        '
        'BasicLabel2011
        '
        Me.BasicLabel2011.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2011.Name = "BasicLabel2011"
        '
        'Panel2012
        '
        Me.Panel2012.Controls.Add(Me.Label2012)
        Me.Panel2012.Controls.Add(Me.KeyboardInput2012)
        Me.Panel2012.Controls.Add(Me.BasicLabel2012)
        Me.Panel2012.AutoSize = True
        Me.Panel2012.Name = "Panel2012"
        CType(Me.Panel2012, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2012
        '
        Me.Label2012.Name = "Label2012"
        '
        'KeyboardInput2012
        '
        Me.KeyboardInput2012.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2012.Name = "KeyboardInput2012"
        '
        'BasicLabel2012
        '
        Me.BasicLabel2012.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2012.Name = "BasicLabel2012"
        '
        'Panel2013
        '
        Me.Panel2013.Controls.Add(Me.Label2013)
        Me.Panel2013.Controls.Add(Me.KeyboardInput2013)
        Me.Panel2013.Controls.Add(Me.BasicLabel2013)
        Me.Panel2013.AutoSize = True
        Me.Panel2013.Name = "Panel2013"
        CType(Me.Panel2013, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2013
        '
        Me.Label2013.Name = "Label2013"
        '
        'KeyboardInput2013
        '
        Me.KeyboardInput2013.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2013.Name = "KeyboardInput2013"
        '
        'BasicLabel2013
        '
        Me.BasicLabel2013.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2013.Name = "BasicLabel2013"
        '
        'Panel2014
        '
        Me.Panel2014.Controls.Add(Me.Label2014)
        Me.Panel2014.Controls.Add(Me.KeyboardInput2014)
        Me.Panel2014.Controls.Add(Me.BasicLabel2014)
        Me.Panel2014.AutoSize = True
        Me.Panel2014.Name = "Panel2014"
        CType(Me.Panel2014, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2014
        '
        Me.Label2014.Name = "Label2014"
        '
        'KeyboardInput2014
        '
        Me.KeyboardInput2014.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2014.Name = "KeyboardInput2014"
        '
        'BasicLabel2014
        '
        Me.BasicLabel2014.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2014.Name = "BasicLabel2014"
        '
        'Panel2015
        '
        Me.Panel2015.Controls.Add(Me.Label2015)
        Me.Panel2015.Controls.Add(Me.KeyboardInput2015)
        Me.Panel2015.Controls.Add(Me.BasicLabel2015)
        Me.Panel2015.AutoSize = True
        Me.Panel2015.Name = "Panel2015"
        CType(Me.Panel2015, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2015
        '
        Me.Label2015.Name = "Label2015"
        '
        'KeyboardInput2015
        '
        Me.KeyboardInput2015.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2015.Name = "KeyboardInput2015"
        '
        'BasicLabel2015
        '
        Me.BasicLabel2015.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2015.Name = "BasicLabel2015"
        '
        'Panel2016
        '
        Me.Panel2016.Controls.Add(Me.Label2016)
        Me.Panel2016.Controls.Add(Me.KeyboardInput2016)
        Me.Panel2016.Controls.Add(Me.BasicLabel2016)
        Me.Panel2016.AutoSize = True
        Me.Panel2016.Name = "Panel2016"
        CType(Me.Panel2016, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2016
        '
        Me.Label2016.Name = "Label2016"
        '
        'KeyboardInput2016
        '
        Me.KeyboardInput2016.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2016.Name = "KeyboardInput2016"
        '
        'BasicLabel2016
        '
        Me.BasicLabel2016.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2016.Name = "BasicLabel2016"
        '
        'Panel2009
        '
        Me.Panel2009.Controls.Add(Me.Label2009)
        Me.Panel2009.Controls.Add(Me.KeyboardInput2009)
        Me.Panel2009.Controls.Add(Me.BasicLabel2009)
        Me.Panel2009.AutoSize = True
        Me.Panel2009.Name = "Panel2009"
        CType(Me.Panel2009, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2009
        '
        Me.Label2009.Name = "Label2009"
        '
        'KeyboardInput2009
        '
        Me.KeyboardInput2009.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2009.Name = "KeyboardInput2009"
        '
        'BasicLabel2009
        '
        Me.BasicLabel2009.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2009.Name = "BasicLabel2009"
        '
        'Panel2007
        '
        Me.Panel2007.Controls.Add(Me.Label2007)
        Me.Panel2007.Controls.Add(Me.KeyboardInput2007)
        Me.Panel2007.Controls.Add(Me.BasicLabel2007)
        Me.Panel2007.AutoSize = True
        Me.Panel2007.Name = "Panel2007"
        CType(Me.Panel2007, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2007
        '
        Me.Label2007.Name = "Label2007"
        '
        'KeyboardInput2007
        '
        Me.KeyboardInput2007.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2007.Name = "KeyboardInput2007"
        '
        'BasicLabel2007
        '
        Me.BasicLabel2007.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2007.Name = "BasicLabel2007"
        '
        'Panel2008
        '
        Me.Panel2008.Controls.Add(Me.Label2008)
        Me.Panel2008.Controls.Add(Me.KeyboardInput2008)
        Me.Panel2008.Controls.Add(Me.BasicLabel2008)
        Me.Panel2008.AutoSize = True
        Me.Panel2008.Name = "Panel2008"
        CType(Me.Panel2008, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2008
        '
        Me.Label2008.Name = "Label2008"
        '
        'KeyboardInput2008
        '
        Me.KeyboardInput2008.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2008.Name = "KeyboardInput2008"
        '
        'BasicLabel2008
        '
        Me.BasicLabel2008.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2008.Name = "BasicLabel2008"
        '
        'Panel2000
        '
        Me.Panel2000.Controls.Add(Me.Label2000)
        Me.Panel2000.Controls.Add(Me.KeyboardInput2000)
        Me.Panel2000.Controls.Add(Me.BasicLabel2000)
        Me.Panel2000.AutoSize = True
        Me.Panel2000.Name = "Panel2000"
        CType(Me.Panel2000, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2000
        '
        Me.Label2000.Name = "Label2000"
        '
        'KeyboardInput2000
        '
        Me.KeyboardInput2000.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2000.Name = "KeyboardInput2000"
        '
        'BasicLabel2000
        '
        Me.BasicLabel2000.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2000.Name = "BasicLabel2000"
        '
        'Panel2001
        '
        Me.Panel2001.Controls.Add(Me.Label2001)
        Me.Panel2001.Controls.Add(Me.KeyboardInput2001)
        Me.Panel2001.Controls.Add(Me.BasicLabel2001)
        Me.Panel2001.AutoSize = True
        Me.Panel2001.Name = "Panel2001"
        CType(Me.Panel2001, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2001
        '
        Me.Label2001.Name = "Label2001"
        '
        'KeyboardInput2001
        '
        Me.KeyboardInput2001.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2001.Name = "KeyboardInput2001"
        '
        'BasicLabel2001
        '
        Me.BasicLabel2001.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2001.Name = "BasicLabel2001"
        '
        'Panel2002
        '
        Me.Panel2002.Controls.Add(Me.Label2002)
        Me.Panel2002.Controls.Add(Me.KeyboardInput2002)
        Me.Panel2002.Controls.Add(Me.BasicLabel2002)
        Me.Panel2002.AutoSize = True
        Me.Panel2002.Name = "Panel2002"
        CType(Me.Panel2002, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2002
        '
        Me.Label2002.Name = "Label2002"
        '
        'KeyboardInput2002
        '
        Me.KeyboardInput2002.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2002.Name = "KeyboardInput2002"
        '
        'BasicLabel2002
        '
        Me.BasicLabel2002.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2002.Name = "BasicLabel2002"
        '
        'Panel2003
        '
        Me.Panel2003.Controls.Add(Me.Label2003)
        Me.Panel2003.Controls.Add(Me.KeyboardInput2003)
        Me.Panel2003.Controls.Add(Me.BasicLabel2003)
        Me.Panel2003.AutoSize = True
        Me.Panel2003.Name = "Panel2003"
        CType(Me.Panel2003, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2003
        '
        Me.Label2003.Name = "Label2003"
        '
        'KeyboardInput2003
        '
        Me.KeyboardInput2003.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2003.Name = "KeyboardInput2003"
        '
        'BasicLabel2003
        '
        Me.BasicLabel2003.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2003.Name = "BasicLabel2003"
        '
        'Panel2004
        '
        Me.Panel2004.Controls.Add(Me.Label2004)
        Me.Panel2004.Controls.Add(Me.KeyboardInput2004)
        Me.Panel2004.Controls.Add(Me.BasicLabel2004)
        Me.Panel2004.AutoSize = True
        Me.Panel2004.Name = "Panel2004"
        CType(Me.Panel2004, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2004
        '
        Me.Label2004.Name = "Label2004"
        '
        'KeyboardInput2004
        '
        Me.KeyboardInput2004.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2004.Name = "KeyboardInput2004"
        '
        'BasicLabel2004
        '
        Me.BasicLabel2004.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2004.Name = "BasicLabel2004"
        '
        'Panel2005
        '
        Me.Panel2005.Controls.Add(Me.Label2005)
        Me.Panel2005.Controls.Add(Me.KeyboardInput2005)
        Me.Panel2005.Controls.Add(Me.BasicLabel2005)
        Me.Panel2005.AutoSize = True
        Me.Panel2005.Name = "Panel2005"
        CType(Me.Panel2005, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2005
        '
        Me.Label2005.Name = "Label2005"
        '
        'KeyboardInput2005
        '
        Me.KeyboardInput2005.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2005.Name = "KeyboardInput2005"
        '
        'BasicLabel2005
        '
        Me.BasicLabel2005.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2005.Name = "BasicLabel2005"
        '
        'Panel2006
        '
        Me.Panel2006.Controls.Add(Me.Label2006)
        Me.Panel2006.Controls.Add(Me.KeyboardInput2006)
        Me.Panel2006.Controls.Add(Me.BasicLabel2006)
        Me.Panel2006.AutoSize = True
        Me.Panel2006.Name = "Panel2006"
        CType(Me.Panel2006, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Label2006
        '
        Me.Label2006.Name = "Label2006"
        '
        'KeyboardInput2006
        '
        Me.KeyboardInput2006.ComComponent = Me.ModbusTCP_IP
        Me.KeyboardInput2006.Name = "KeyboardInput2006"
        '
        'BasicLabel2006
        '
        Me.BasicLabel2006.ComComponent = Me.ModbusTCP_IP
        Me.BasicLabel2006.Name = "BasicLabel2006"
        '
        'panlMappingButton
        '
        Me.panlMappingButton.Controls.Add(Me.btnDOMapping)
        Me.panlMappingButton.Controls.Add(Me.btnDIMapping)
        Me.panlMappingButton.Controls.Add(Me.btnAIMapping)
        Me.panlMappingButton.AutoSize = True
        Me.panlMappingButton.Name = "panlMappingButton"
        CType(Me.panlMappingButton, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnDOMapping
        '
        Me.btnDOMapping.Name = "btnDOMapping"
        '
        'btnDIMapping
        '
        Me.btnDIMapping.Name = "btnDIMapping"
        '
        'btnAIMapping
        '
        Me.btnAIMapping.Name = "btnAIMapping"
        '
        'PanlMainLED
        '
        Me.PanlMainLED.Controls.Add(Me.panlSR300DG)
        Me.PanlMainLED.Controls.Add(Me.panlSR300)
        Me.PanlMainLED.Controls.Add(Me.Panel127)
        Me.PanlMainLED.Controls.Add(Me.txtEdit)
        Me.PanlMainLED.Controls.Add(Me.lblValue)
        Me.PanlMainLED.Controls.Add(Me.lblLedText)
        Me.PanlMainLED.Controls.Add(Me.lblLedState)
        Me.PanlMainLED.AutoScroll = True
        Me.PanlMainLED.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanlMainLED.Name = "PanlMainLED"
        '
        'panlSR300DG
        '
        Me.panlSR300DG.Controls.Add(Me.CB1_Closed)
        Me.panlSR300DG.Controls.Add(Me.Cync_Chk)
        Me.panlSR300DG.Controls.Add(Me.Handle_Locked)
        Me.panlSR300DG.Controls.Add(Me.Low_Gas)
        Me.panlSR300DG.Controls.Add(Me.Section_Trip)
        Me.panlSR300DG.Controls.Add(Me.EF)
        Me.panlSR300DG.Controls.Add(Me.C)
        Me.panlSR300DG.Controls.Add(Me.B)
        Me.panlSR300DG.Controls.Add(Me.A)
        Me.panlSR300DG.Controls.Add(Me.LED_Close)
        Me.panlSR300DG.Controls.Add(Me.Hot_Line)
        Me.panlSR300DG.Controls.Add(Me.LED_Local)
        Me.panlSR300DG.Controls.Add(Me.LED_Remote)
        Me.panlSR300DG.Controls.Add(Me.LED_Open)
        Me.panlSR300DG.Controls.Add(Me.Battery__Alarm)
        Me.panlSR300DG.Controls.Add(Me.DC__Alarm)
        Me.panlSR300DG.Controls.Add(Me.CB1_Opened)
        Me.panlSR300DG.Controls.Add(Me.AC__Alarm)
        Me.panlSR300DG.Controls.Add(Me.picboxSR400DG)
        Me.panlSR300DG.AutoSize = True
        Me.panlSR300DG.Name = "panlSR300DG"
        CType(Me.panlSR300DG, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'CB1_Closed
        '
        Me.CB1_Closed.Name = "CB1_Closed"
        '
        'Cync_Chk
        '
        Me.Cync_Chk.Name = "Cync_Chk"
        '
        'Handle_Locked
        '
        Me.Handle_Locked.Name = "Handle_Locked"
        '
        'Low_Gas
        '
        Me.Low_Gas.Name = "Low_Gas"
        '
        'Section_Trip
        '
        Me.Section_Trip.Name = "Section_Trip"
        '
        'EF
        '
        Me.EF.Name = "EF"
        '
        'C
        '
        Me.C.Name = "C"
        '
        'B
        '
        Me.B.Name = "B"
        '
        'A
        '
        Me.A.Name = "A"
        '
        'LED_Close
        '
        Me.LED_Close.Name = "LED_Close"
        '
        'Hot_Line
        '
        Me.Hot_Line.Name = "Hot_Line"
        '
        'LED_Local
        '
        Me.LED_Local.Name = "LED_Local"
        '
        'LED_Remote
        '
        Me.LED_Remote.Name = "LED_Remote"
        '
        'LED_Open
        '
        Me.LED_Open.Name = "LED_Open"
        '
        'Battery__Alarm
        '
        Me.Battery__Alarm.Name = "Battery__Alarm"
        '
        'DC__Alarm
        '
        Me.DC__Alarm.Name = "DC__Alarm"
        '
        'CB1_Opened
        '
        Me.CB1_Opened.Name = "CB1_Opened"
        '
        'AC__Alarm
        '
        Me.AC__Alarm.Name = "AC__Alarm"
        '
        'picboxSR400DG
        '
        Me.picboxSR400DG.Name = "picboxSR400DG"
        '
        'panlSR300
        '
        Me.panlSR300.Controls.Add(Me.Local)
        Me.panlSR300.Controls.Add(Me.Remote)
        Me.panlSR300.Controls.Add(Me.Battery_Low)
        Me.panlSR300.Controls.Add(Me.Battery_Fail)
        Me.panlSR300.Controls.Add(Me.DC_Alarm)
        Me.panlSR300.Controls.Add(Me.AC_Alarm)
        Me.panlSR300.Controls.Add(Me.LED47)
        Me.panlSR300.Controls.Add(Me.LED46)
        Me.panlSR300.Controls.Add(Me.LED45)
        Me.panlSR300.Controls.Add(Me.LED44)
        Me.panlSR300.Controls.Add(Me.LED43)
        Me.panlSR300.Controls.Add(Me.LED42)
        Me.panlSR300.Controls.Add(Me.LED41)
        Me.panlSR300.Controls.Add(Me.LED40)
        Me.panlSR300.Controls.Add(Me.LED39)
        Me.panlSR300.Controls.Add(Me.LED38)
        Me.panlSR300.Controls.Add(Me.LED37)
        Me.panlSR300.Controls.Add(Me.LED36)
        Me.panlSR300.Controls.Add(Me.LED35)
        Me.panlSR300.Controls.Add(Me.LED34)
        Me.panlSR300.Controls.Add(Me.LED33)
        Me.panlSR300.Controls.Add(Me.LED32)
        Me.panlSR300.Controls.Add(Me.LED31)
        Me.panlSR300.Controls.Add(Me.LED30)
        Me.panlSR300.Controls.Add(Me.LED29)
        Me.panlSR300.Controls.Add(Me.LED28)
        Me.panlSR300.Controls.Add(Me.LED27)
        Me.panlSR300.Controls.Add(Me.LED26)
        Me.panlSR300.Controls.Add(Me.LED25)
        Me.panlSR300.Controls.Add(Me.LED24)
        Me.panlSR300.Controls.Add(Me.LED23)
        Me.panlSR300.Controls.Add(Me.LED22)
        Me.panlSR300.Controls.Add(Me.LED21)
        Me.panlSR300.Controls.Add(Me.LED20)
        Me.panlSR300.Controls.Add(Me.LED19)
        Me.panlSR300.Controls.Add(Me.LED18)
        Me.panlSR300.Controls.Add(Me.LED17)
        Me.panlSR300.Controls.Add(Me.LED16)
        Me.panlSR300.Controls.Add(Me.LED15)
        Me.panlSR300.Controls.Add(Me.LED14)
        Me.panlSR300.Controls.Add(Me.LED13)
        Me.panlSR300.Controls.Add(Me.LED12)
        Me.panlSR300.Controls.Add(Me.LED11)
        Me.panlSR300.Controls.Add(Me.LED10)
        Me.panlSR300.Controls.Add(Me.LED9)
        Me.panlSR300.Controls.Add(Me.LED8)
        Me.panlSR300.Controls.Add(Me.LED7)
        Me.panlSR300.Controls.Add(Me.LED6)
        Me.panlSR300.Controls.Add(Me.LED5)
        Me.panlSR300.Controls.Add(Me.LED4)
        Me.panlSR300.Controls.Add(Me.LED3)
        Me.panlSR300.Controls.Add(Me.LED2)
        Me.panlSR300.Controls.Add(Me.LED1)
        Me.panlSR300.Controls.Add(Me.LED0)
        Me.panlSR300.Controls.Add(Me.picboxSR300)
        Me.panlSR300.AutoSize = True
        Me.panlSR300.Name = "panlSR300"
        CType(Me.panlSR300, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'Local
        '
        Me.Local.Name = "Local"
        '
        'Remote
        '
        Me.Remote.Name = "Remote"
        '
        'Battery_Low
        '
        Me.Battery_Low.Name = "Battery_Low"
        '
        'Battery_Fail
        '
        Me.Battery_Fail.Name = "Battery_Fail"
        '
        'DC_Alarm
        '
        Me.DC_Alarm.Name = "DC_Alarm"
        '
        'AC_Alarm
        '
        Me.AC_Alarm.Name = "AC_Alarm"
        '
        'LED47
        '
        Me.LED47.Name = "LED47"
        '
        'LED46
        '
        Me.LED46.Name = "LED46"
        '
        'LED45
        '
        Me.LED45.Name = "LED45"
        '
        'LED44
        '
        Me.LED44.Name = "LED44"
        '
        'LED43
        '
        Me.LED43.Name = "LED43"
        '
        'LED42
        '
        Me.LED42.Name = "LED42"
        '
        'LED41
        '
        Me.LED41.Name = "LED41"
        '
        'LED40
        '
        Me.LED40.Name = "LED40"
        '
        'LED39
        '
        Me.LED39.Name = "LED39"
        '
        'LED38
        '
        Me.LED38.Name = "LED38"
        '
        'LED37
        '
        Me.LED37.Name = "LED37"
        '
        'LED36
        '
        Me.LED36.Name = "LED36"
        '
        'LED35
        '
        Me.LED35.Name = "LED35"
        '
        'LED34
        '
        Me.LED34.Name = "LED34"
        '
        'LED33
        '
        Me.LED33.Name = "LED33"
        '
        'LED32
        '
        Me.LED32.Name = "LED32"
        '
        'LED31
        '
        Me.LED31.Name = "LED31"
        '
        'LED30
        '
        Me.LED30.Name = "LED30"
        '
        'LED29
        '
        Me.LED29.Name = "LED29"
        '
        'LED28
        '
        Me.LED28.Name = "LED28"
        '
        'LED27
        '
        Me.LED27.Name = "LED27"
        '
        'LED26
        '
        Me.LED26.Name = "LED26"
        '
        'LED25
        '
        Me.LED25.Name = "LED25"
        '
        'LED24
        '
        Me.LED24.Name = "LED24"
        '
        'LED23
        '
        Me.LED23.Name = "LED23"
        '
        'LED22
        '
        Me.LED22.Name = "LED22"
        '
        'LED21
        '
        Me.LED21.Name = "LED21"
        '
        'LED20
        '
        Me.LED20.Name = "LED20"
        '
        'LED19
        '
        Me.LED19.Name = "LED19"
        '
        'LED18
        '
        Me.LED18.Name = "LED18"
        '
        'LED17
        '
        Me.LED17.Name = "LED17"
        '
        'LED16
        '
        Me.LED16.Name = "LED16"
        '
        'LED15
        '
        Me.LED15.Name = "LED15"
        '
        'LED14
        '
        Me.LED14.Name = "LED14"
        '
        'LED13
        '
        Me.LED13.Name = "LED13"
        '
        'LED12
        '
        Me.LED12.Name = "LED12"
        '
        'LED11
        '
        Me.LED11.Name = "LED11"
        '
        'LED10
        '
        Me.LED10.Name = "LED10"
        '
        'LED9
        '
        Me.LED9.Name = "LED9"
        '
        'LED8
        '
        Me.LED8.Name = "LED8"
        '
        'LED7
        '
        Me.LED7.Name = "LED7"
        '
        'LED6
        '
        Me.LED6.Name = "LED6"
        '
        'LED5
        '
        Me.LED5.Name = "LED5"
        '
        'LED4
        '
        Me.LED4.Name = "LED4"
        '
        'LED3
        '
        Me.LED3.Name = "LED3"
        '
        'LED2
        '
        Me.LED2.Name = "LED2"
        '
        'LED1
        '
        Me.LED1.Name = "LED1"
        '
        'LED0
        '
        Me.LED0.Name = "LED0"
        '
        'picboxSR300
        '
        Me.picboxSR300.Name = "picboxSR300"
        '
        'Panel127
        '
        Me.Panel127.Controls.Add(Me.btnInverse)
        Me.Panel127.Controls.Add(Me.btnDisable)
        Me.Panel127.AutoSize = True
        Me.Panel127.Name = "Panel127"
        CType(Me.Panel127, System.Windows.Forms.FlowLayoutPanel).WrapContents = False
        '
        'btnInverse
        '
        Me.btnInverse.Name = "btnInverse"
        '
        'btnDisable
        '
        Me.btnDisable.Name = "btnDisable"
        '
        'txtEdit
        '
        Me.txtEdit.Name = "txtEdit"
        '
        'lblValue
        '
        Me.lblValue.Name = "lblValue"
        '
        'lblLedText
        '
        Me.lblLedText.Name = "lblLedText"
        '
        'lblLedState
        '
        Me.lblLedState.Name = "lblLedState"
        '
        'frmSetting_TCPIP
        '
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmSetting_TCPIP"
        Me.Panel127.ResumeLayout(False)
        Me.Panel127.PerformLayout()
        Me.panlSR300.ResumeLayout(False)
        Me.panlSR300.PerformLayout()
        Me.panlSR300DG.ResumeLayout(False)
        Me.panlSR300DG.PerformLayout()
        Me.PanlMainLED.ResumeLayout(False)
        Me.PanlMainLED.PerformLayout()
        Me.panlMappingButton.ResumeLayout(False)
        Me.panlMappingButton.PerformLayout()
        Me.Panel2006.ResumeLayout(False)
        Me.Panel2006.PerformLayout()
        Me.Panel2005.ResumeLayout(False)
        Me.Panel2005.PerformLayout()
        Me.Panel2004.ResumeLayout(False)
        Me.Panel2004.PerformLayout()
        Me.Panel2003.ResumeLayout(False)
        Me.Panel2003.PerformLayout()
        Me.Panel2002.ResumeLayout(False)
        Me.Panel2002.PerformLayout()
        Me.Panel2001.ResumeLayout(False)
        Me.Panel2001.PerformLayout()
        Me.Panel2000.ResumeLayout(False)
        Me.Panel2000.PerformLayout()
        Me.Panel2008.ResumeLayout(False)
        Me.Panel2008.PerformLayout()
        Me.Panel2007.ResumeLayout(False)
        Me.Panel2007.PerformLayout()
        Me.Panel2009.ResumeLayout(False)
        Me.Panel2009.PerformLayout()
        Me.Panel2016.ResumeLayout(False)
        Me.Panel2016.PerformLayout()
        Me.Panel2015.ResumeLayout(False)
        Me.Panel2015.PerformLayout()
        Me.Panel2014.ResumeLayout(False)
        Me.Panel2014.PerformLayout()
        Me.Panel2013.ResumeLayout(False)
        Me.Panel2013.PerformLayout()
        Me.Panel2012.ResumeLayout(False)
        Me.Panel2012.PerformLayout()
        Me.Panel2011.ResumeLayout(False)
        Me.Panel2011.PerformLayout()
        Me.Panel2010.ResumeLayout(False)
        Me.Panel2010.PerformLayout()
        Me.Panel2018.ResumeLayout(False)
        Me.Panel2018.PerformLayout()
        Me.Panel2017.ResumeLayout(False)
        Me.Panel2017.PerformLayout()
        Me.Panel2019.ResumeLayout(False)
        Me.Panel2019.PerformLayout()
        Me.Panel2026.ResumeLayout(False)
        Me.Panel2026.PerformLayout()
        Me.Panel2025.ResumeLayout(False)
        Me.Panel2025.PerformLayout()
        Me.Panel2024.ResumeLayout(False)
        Me.Panel2024.PerformLayout()
        Me.Panel2023.ResumeLayout(False)
        Me.Panel2023.PerformLayout()
        Me.Panel2022.ResumeLayout(False)
        Me.Panel2022.PerformLayout()
        Me.Panel2021.ResumeLayout(False)
        Me.Panel2021.PerformLayout()
        Me.Panel2020.ResumeLayout(False)
        Me.Panel2020.PerformLayout()
        Me.Panel2028.ResumeLayout(False)
        Me.Panel2028.PerformLayout()
        Me.Panel2027.ResumeLayout(False)
        Me.Panel2027.PerformLayout()
        Me.Panel2029.ResumeLayout(False)
        Me.Panel2029.PerformLayout()
        Me.Panel2036.ResumeLayout(False)
        Me.Panel2036.PerformLayout()
        Me.Panel2035.ResumeLayout(False)
        Me.Panel2035.PerformLayout()
        Me.Panel2034.ResumeLayout(False)
        Me.Panel2034.PerformLayout()
        Me.Panel2033.ResumeLayout(False)
        Me.Panel2033.PerformLayout()
        Me.Panel2032.ResumeLayout(False)
        Me.Panel2032.PerformLayout()
        Me.Panel2031.ResumeLayout(False)
        Me.Panel2031.PerformLayout()
        Me.Panel2030.ResumeLayout(False)
        Me.Panel2030.PerformLayout()
        Me.Panel2038.ResumeLayout(False)
        Me.Panel2038.PerformLayout()
        Me.Panel2037.ResumeLayout(False)
        Me.Panel2037.PerformLayout()
        Me.Panel2039.ResumeLayout(False)
        Me.Panel2039.PerformLayout()
        Me.Panel2046.ResumeLayout(False)
        Me.Panel2046.PerformLayout()
        Me.Panel2045.ResumeLayout(False)
        Me.Panel2045.PerformLayout()
        Me.Panel2044.ResumeLayout(False)
        Me.Panel2044.PerformLayout()
        Me.Panel2043.ResumeLayout(False)
        Me.Panel2043.PerformLayout()
        Me.Panel2042.ResumeLayout(False)
        Me.Panel2042.PerformLayout()
        Me.Panel2041.ResumeLayout(False)
        Me.Panel2041.PerformLayout()
        Me.Panel2040.ResumeLayout(False)
        Me.Panel2040.PerformLayout()
        Me.Panel2048.ResumeLayout(False)
        Me.Panel2048.PerformLayout()
        Me.Panel2047.ResumeLayout(False)
        Me.Panel2047.PerformLayout()
        Me.Panel2049.ResumeLayout(False)
        Me.Panel2049.PerformLayout()
        Me.Panel2056.ResumeLayout(False)
        Me.Panel2056.PerformLayout()
        Me.Panel2055.ResumeLayout(False)
        Me.Panel2055.PerformLayout()
        Me.Panel2054.ResumeLayout(False)
        Me.Panel2054.PerformLayout()
        Me.Panel2053.ResumeLayout(False)
        Me.Panel2053.PerformLayout()
        Me.Panel2052.ResumeLayout(False)
        Me.Panel2052.PerformLayout()
        Me.Panel2051.ResumeLayout(False)
        Me.Panel2051.PerformLayout()
        Me.Panel2050.ResumeLayout(False)
        Me.Panel2050.PerformLayout()
        Me.Panel2058.ResumeLayout(False)
        Me.Panel2058.PerformLayout()
        Me.Panel2057.ResumeLayout(False)
        Me.Panel2057.PerformLayout()
        Me.Panel2059.ResumeLayout(False)
        Me.Panel2059.PerformLayout()
        Me.panlMapping.ResumeLayout(False)
        Me.panlMapping.PerformLayout()
        Me.Panel124.ResumeLayout(False)
        Me.Panel124.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.Panel119.ResumeLayout(False)
        Me.Panel119.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.panlDeadBand.ResumeLayout(False)
        Me.panlDeadBand.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.Panel600.ResumeLayout(False)
        Me.Panel600.PerformLayout()
        Me.Panel601.ResumeLayout(False)
        Me.Panel601.PerformLayout()
        Me.Panel602.ResumeLayout(False)
        Me.Panel602.PerformLayout()
        Me.Panel603.ResumeLayout(False)
        Me.Panel603.PerformLayout()
        Me.Panel604.ResumeLayout(False)
        Me.Panel604.PerformLayout()
        Me.Panel605.ResumeLayout(False)
        Me.Panel605.PerformLayout()
        Me.Panel606.ResumeLayout(False)
        Me.Panel606.PerformLayout()
        Me.Panel607.ResumeLayout(False)
        Me.Panel607.PerformLayout()
        Me.Panel608.ResumeLayout(False)
        Me.Panel608.PerformLayout()
        Me.Panel609.ResumeLayout(False)
        Me.Panel609.PerformLayout()
        Me.Panel615.ResumeLayout(False)
        Me.Panel615.PerformLayout()
        Me.Panel616.ResumeLayout(False)
        Me.Panel616.PerformLayout()
        Me.Panel617.ResumeLayout(False)
        Me.Panel617.PerformLayout()
        Me.Panel618.ResumeLayout(False)
        Me.Panel618.PerformLayout()
        Me.Panel619.ResumeLayout(False)
        Me.Panel619.PerformLayout()
        Me.Panel620.ResumeLayout(False)
        Me.Panel620.PerformLayout()
        Me.Panel621.ResumeLayout(False)
        Me.Panel621.PerformLayout()
        Me.Panel622.ResumeLayout(False)
        Me.Panel622.PerformLayout()
        Me.Panel623.ResumeLayout(False)
        Me.Panel623.PerformLayout()
        Me.PanlDoubelBits.ResumeLayout(False)
        Me.PanlDoubelBits.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.Panl1To17Slave.ResumeLayout(False)
        Me.Panl1To17Slave.PerformLayout()
        Me.panlButtons.ResumeLayout(False)
        Me.panlButtons.PerformLayout()
        Me.Panl18To27Slave.ResumeLayout(False)
        Me.Panl18To27Slave.PerformLayout()
        Me.PanelRemote.ResumeLayout(False)
        Me.PanelRemote.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.panlLocal.ResumeLayout(False)
        Me.panlLocal.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.panlModBusConfiguration.ResumeLayout(False)
        Me.panlModBusConfiguration.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.panlLED.ResumeLayout(False)
        Me.panlLED.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.PanlAI_DI.ResumeLayout(False)
        Me.PanlAI_DI.PerformLayout()
        Me.Panel800.ResumeLayout(False)
        Me.Panel800.PerformLayout()
        Me.Panel801.ResumeLayout(False)
        Me.Panel801.PerformLayout()
        Me.Panel802.ResumeLayout(False)
        Me.Panel802.PerformLayout()
        Me.Panel803.ResumeLayout(False)
        Me.Panel803.PerformLayout()
        Me.Panel804.ResumeLayout(False)
        Me.Panel804.PerformLayout()
        Me.Panel805.ResumeLayout(False)
        Me.Panel805.PerformLayout()
        Me.Panel806.ResumeLayout(False)
        Me.Panel806.PerformLayout()
        Me.Panel807.ResumeLayout(False)
        Me.Panel807.PerformLayout()
        Me.Panel808.ResumeLayout(False)
        Me.Panel808.PerformLayout()
        Me.Panel809.ResumeLayout(False)
        Me.Panel809.PerformLayout()
        Me.Panel810.ResumeLayout(False)
        Me.Panel810.PerformLayout()
        Me.Panel811.ResumeLayout(False)
        Me.Panel811.PerformLayout()
        Me.Panel812.ResumeLayout(False)
        Me.Panel812.PerformLayout()
        Me.Panel813.ResumeLayout(False)
        Me.Panel813.PerformLayout()
        Me.Panel814.ResumeLayout(False)
        Me.Panel814.PerformLayout()
        Me.Panel815.ResumeLayout(False)
        Me.Panel815.PerformLayout()
        Me.Panel816.ResumeLayout(False)
        Me.Panel816.PerformLayout()
        Me.Panel817.ResumeLayout(False)
        Me.Panel817.PerformLayout()
        Me.Panel818.ResumeLayout(False)
        Me.Panel818.PerformLayout()
        Me.Panel819.ResumeLayout(False)
        Me.Panel819.PerformLayout()
        Me.Panel820.ResumeLayout(False)
        Me.Panel820.PerformLayout()
        Me.Panel821.ResumeLayout(False)
        Me.Panel821.PerformLayout()
        Me.Panel822.ResumeLayout(False)
        Me.Panel822.PerformLayout()
        Me.Panel823.ResumeLayout(False)
        Me.Panel823.PerformLayout()
        Me.Panel824.ResumeLayout(False)
        Me.Panel824.PerformLayout()
        Me.Panel825.ResumeLayout(False)
        Me.Panel825.PerformLayout()
        Me.Panel826.ResumeLayout(False)
        Me.Panel826.PerformLayout()
        Me.Panel827.ResumeLayout(False)
        Me.Panel827.PerformLayout()
        Me.Panel828.ResumeLayout(False)
        Me.Panel828.PerformLayout()
        Me.Panel829.ResumeLayout(False)
        Me.Panel829.PerformLayout()
        Me.Panel830.ResumeLayout(False)
        Me.Panel830.PerformLayout()
        Me.Panel831.ResumeLayout(False)
        Me.Panel831.PerformLayout()
        Me.Panel832.ResumeLayout(False)
        Me.Panel832.PerformLayout()
        Me.Panel833.ResumeLayout(False)
        Me.Panel833.PerformLayout()
        Me.Panel834.ResumeLayout(False)
        Me.Panel834.PerformLayout()
        Me.Panel835.ResumeLayout(False)
        Me.Panel835.PerformLayout()
        Me.Panel836.ResumeLayout(False)
        Me.Panel836.PerformLayout()
        Me.Panel837.ResumeLayout(False)
        Me.Panel837.PerformLayout()
        Me.Panel838.ResumeLayout(False)
        Me.Panel838.PerformLayout()
        Me.Panel839.ResumeLayout(False)
        Me.Panel839.PerformLayout()
        Me.Panel840.ResumeLayout(False)
        Me.Panel840.PerformLayout()
        Me.Panel841.ResumeLayout(False)
        Me.Panel841.PerformLayout()
        Me.Panel842.ResumeLayout(False)
        Me.Panel842.PerformLayout()
        Me.Panel843.ResumeLayout(False)
        Me.Panel843.PerformLayout()
        Me.Panel844.ResumeLayout(False)
        Me.Panel844.PerformLayout()
        Me.Panel845.ResumeLayout(False)
        Me.Panel845.PerformLayout()
        Me.Panel846.ResumeLayout(False)
        Me.Panel846.PerformLayout()
        Me.Panel847.ResumeLayout(False)
        Me.Panel847.PerformLayout()
        Me.Panel848.ResumeLayout(False)
        Me.Panel848.PerformLayout()
        Me.Panel849.ResumeLayout(False)
        Me.Panel849.PerformLayout()
        Me.Panel850.ResumeLayout(False)
        Me.Panel850.PerformLayout()
        Me.Panel851.ResumeLayout(False)
        Me.Panel851.PerformLayout()
        Me.Panel852.ResumeLayout(False)
        Me.Panel852.PerformLayout()
        Me.Panel853.ResumeLayout(False)
        Me.Panel853.PerformLayout()
        Me.Panel854.ResumeLayout(False)
        Me.Panel854.PerformLayout()
        Me.Panel855.ResumeLayout(False)
        Me.Panel855.PerformLayout()
        Me.Panel856.ResumeLayout(False)
        Me.Panel856.PerformLayout()
        Me.Panel857.ResumeLayout(False)
        Me.Panel857.PerformLayout()
        Me.Panel858.ResumeLayout(False)
        Me.Panel858.PerformLayout()
        Me.Panel859.ResumeLayout(False)
        Me.Panel859.PerformLayout()
        Me.Panel860.ResumeLayout(False)
        Me.Panel860.PerformLayout()
        Me.Panel861.ResumeLayout(False)
        Me.Panel861.PerformLayout()
        Me.Panel862.ResumeLayout(False)
        Me.Panel862.PerformLayout()
        Me.Panel863.ResumeLayout(False)
        Me.Panel863.PerformLayout()
        Me.Panel864.ResumeLayout(False)
        Me.Panel864.PerformLayout()
        Me.Panel865.ResumeLayout(False)
        Me.Panel865.PerformLayout()
        Me.Panel866.ResumeLayout(False)
        Me.Panel866.PerformLayout()
        Me.Panel867.ResumeLayout(False)
        Me.Panel867.PerformLayout()
        Me.Panel868.ResumeLayout(False)
        Me.Panel868.PerformLayout()
        Me.Panel869.ResumeLayout(False)
        Me.Panel869.PerformLayout()
        Me.Panel870.ResumeLayout(False)
        Me.Panel870.PerformLayout()
        Me.Panel871.ResumeLayout(False)
        Me.Panel871.PerformLayout()
        Me.Panel872.ResumeLayout(False)
        Me.Panel872.PerformLayout()
        Me.Panel873.ResumeLayout(False)
        Me.Panel873.PerformLayout()
        Me.Panel874.ResumeLayout(False)
        Me.Panel874.PerformLayout()
        Me.Panel875.ResumeLayout(False)
        Me.Panel875.PerformLayout()
        Me.Panel876.ResumeLayout(False)
        Me.Panel876.PerformLayout()
        Me.Panel877.ResumeLayout(False)
        Me.Panel877.PerformLayout()
        Me.Panel878.ResumeLayout(False)
        Me.Panel878.PerformLayout()
        Me.Panel879.ResumeLayout(False)
        Me.Panel879.PerformLayout()
        Me.Panel880.ResumeLayout(False)
        Me.Panel880.PerformLayout()
        Me.Panel881.ResumeLayout(False)
        Me.Panel881.PerformLayout()
        Me.Panel882.ResumeLayout(False)
        Me.Panel882.PerformLayout()
        Me.Panel883.ResumeLayout(False)
        Me.Panel883.PerformLayout()
        Me.Panel884.ResumeLayout(False)
        Me.Panel884.PerformLayout()
        Me.Panel885.ResumeLayout(False)
        Me.Panel885.PerformLayout()
        Me.Panel886.ResumeLayout(False)
        Me.Panel886.PerformLayout()
        Me.Panel887.ResumeLayout(False)
        Me.Panel887.PerformLayout()
        Me.Panel888.ResumeLayout(False)
        Me.Panel888.PerformLayout()
        Me.Panel889.ResumeLayout(False)
        Me.Panel889.PerformLayout()
        Me.Panel890.ResumeLayout(False)
        Me.Panel890.PerformLayout()
        Me.Panel891.ResumeLayout(False)
        Me.Panel891.PerformLayout()
        Me.Panel892.ResumeLayout(False)
        Me.Panel892.PerformLayout()
        Me.Panel893.ResumeLayout(False)
        Me.Panel893.PerformLayout()
        Me.Panel894.ResumeLayout(False)
        Me.Panel894.PerformLayout()
        Me.Panel895.ResumeLayout(False)
        Me.Panel895.PerformLayout()
        Me.Panel896.ResumeLayout(False)
        Me.Panel896.PerformLayout()
        Me.Panel897.ResumeLayout(False)
        Me.Panel897.PerformLayout()
        Me.Panel898.ResumeLayout(False)
        Me.Panel898.PerformLayout()
        Me.Panel899.ResumeLayout(False)
        Me.Panel899.PerformLayout()
        Me.Panel900.ResumeLayout(False)
        Me.Panel900.PerformLayout()
        Me.Panel901.ResumeLayout(False)
        Me.Panel901.PerformLayout()
        Me.Panel902.ResumeLayout(False)
        Me.Panel902.PerformLayout()
        Me.Panel903.ResumeLayout(False)
        Me.Panel903.PerformLayout()
        Me.Panel904.ResumeLayout(False)
        Me.Panel904.PerformLayout()
        Me.Panel905.ResumeLayout(False)
        Me.Panel905.PerformLayout()
        Me.Panel906.ResumeLayout(False)
        Me.Panel906.PerformLayout()
        Me.Panel907.ResumeLayout(False)
        Me.Panel907.PerformLayout()
        Me.Panel908.ResumeLayout(False)
        Me.Panel908.PerformLayout()
        Me.Panel909.ResumeLayout(False)
        Me.Panel909.PerformLayout()
        Me.Panel910.ResumeLayout(False)
        Me.Panel910.PerformLayout()
        Me.Panel911.ResumeLayout(False)
        Me.Panel911.PerformLayout()
        Me.PanlDI.ResumeLayout(False)
        Me.PanlDI.PerformLayout()
        Me.panlDI_AI.ResumeLayout(False)
        Me.panlDI_AI.PerformLayout()
        Me.PanlOfButtons.ResumeLayout(False)
        Me.PanlOfButtons.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.panlNP3_IEC.ResumeLayout(False)
        Me.panlNP3_IEC.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.panlcommunicationConfiguration.ResumeLayout(False)
        Me.panlcommunicationConfiguration.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.panlSystemConfiguration.ResumeLayout(False)
        Me.panlSystemConfiguration.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.PanelEn.ResumeLayout(False)
        Me.PanelEn.PerformLayout()
        Me.PanelInv.ResumeLayout(False)
        Me.PanelInv.PerformLayout()
        Me.PanelDis.ResumeLayout(False)
        Me.PanelDis.PerformLayout()
        Me.panlDes_Bin.ResumeLayout(False)
        Me.panlDes_Bin.PerformLayout()
        Me.panlHelp.ResumeLayout(False)
        Me.panlHelp.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend Function GetModbusTcp() As AdvancedHMIDrivers.ModbusTCPCom
        Return ModbusTCP_IP
    End Function

End Class
