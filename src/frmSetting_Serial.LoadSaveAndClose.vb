' Drives a serial settings screen that talks to a Modbus RTU device at station 247 through the
' shared driver returned by GetModbusRtu. On load, the driver's port settings are copied from
' MainForm's combo boxes and DefaultValue fills the screen. MainForm is then hidden while this
' form's ConnectionTimer runs. Saving writes 0 to the force address and sets _lastStatus to "Yes",
' which makes closing offer a reboot write of 1. Closing stops this form's timer and hands control
' back to MainForm by restarting its timer and showing it.
Imports AdvancedHMIDrivers
Imports MfgControl.AdvancedHMI.Drivers.Modbus
Partial Public Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents KeyboardInput2004 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2004 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2005 As System.Windows.Forms.Panel
    Friend WithEvents Label2005 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2005 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2005 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2006 As System.Windows.Forms.Panel
    Friend WithEvents Label2006 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2006 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2006 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblScan As AdvancedHMIControls.BasicLabel
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents btnSaveSitting As System.Windows.Forms.Button
    Friend WithEvents BasicButton1 As AdvancedHMIControls.BasicButton
    Friend WithEvents Panel126 As System.Windows.Forms.Panel
    Friend WithEvents panlReset As System.Windows.Forms.Panel
    Friend WithEvents ChBoxLocal As System.Windows.Forms.CheckBox
    Friend WithEvents btnResetLocal_IO_Mapping As System.Windows.Forms.Button
    Friend WithEvents ProgressBarMapping As System.Windows.Forms.ProgressBar
    Friend WithEvents btnInverse As System.Windows.Forms.Button
    Friend WithEvents btnDisable As System.Windows.Forms.Button
    Friend WithEvents Panel127 As System.Windows.Forms.Panel
    Friend WithEvents Label294 As System.Windows.Forms.Label

    ''' <summary>
    ''' Stays False until the first VisibleChanged event, so the initial show does not reconfigure
    ''' the driver or stop communications; every later show or hide does.
    ''' </summary>
    Dim _initialized As Boolean
    Dim _logEntry As String
    Dim historyDisplayAutoConfigCmb As String

    ''' <summary>
    ''' Register used for the force writes: 1 when the user confirms a reboot on close, 0 after a
    ''' save or a mapping reset.
    ''' </summary>
    Private Const ModbusCrytoCurrentForceAddress As String = "$Lang[ModbusCrytoCurrentForceAddress]"
    Private Const CnG_Reset_Mapping_Ques As String = "$Lang[CnG_Reset_Mapping_Ques]"
    Private Const CnG_Reset_Mapping_title As String = "$Lang[CnG_Reset_Mapping_title]"
    Private Const CnG_Settings As String = "$Lang[CnG_Settings]"
    Private Const MainFormTitle As String = "$Lang[MainFormTitle]"
    Private Const SysConfig As String = "$Lang[SysConfig]"

    ''' <summary>
    ''' VisibleChanged fires on both show and hide, so after the first event every change resets the
    ''' driver with an empty port name and then passes the form's components to StopComsOnHidden.
    ''' </summary>
    Private Sub HandleFormShown(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If _initialized = True Then
            ' Convert.ToInt32 throws a FormatException if the baud rate or data bits combo text is
            ' not a number, for example when nothing is selected.
            ModbusRtuComInti("", Convert.ToInt32(MainForm.cmbBaudRate.Text), MainForm.setParity(MainForm.cmbParity.Text), MainForm.setStopBits(MainForm.cmbStopBits.Text), Convert.ToInt32(MainForm.cmbDatabits.Text), 247)
            StopComsOnHidden(_components, Me)
        Else
            _initialized = True
        End If
    End Sub

    Private Sub HandleFormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' _lastStatus becomes "Yes" after a save that did not throw, and only then is the user
        ' asked whether to write 1 to the force address.
        If _lastStatus = "Yes" Then
            If MessageBox.Show("Want To Set Up Setting?", "Reboot Now?", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                GetModbusRtu().Write(ModbusCrytoCurrentForceAddress, CStr(1))
                _logEntry = "Write to 35622 Force Reboot"
                WriteLogText(_logSource, _logEntry)

            End If
            ConnectionTimer.Stop()
            MainForm.ConnectionTimer.Start()
            MainForm.Show()
            _logEntry = "Close Form IO setting"
            WriteLogText(_logSource, _logEntry)

        Else
            ConnectionTimer.Stop()
            MainForm.ConnectionTimer.Start()
            MainForm.Show()
            _logEntry = "Close Form IO setting"
            WriteLogText(_logSource, _logEntry)

        End If
        ' Splash.timer is also reset on load, save and mapping reset, so each of these actions
        ' restarts that count.
        Splash.timer = 0
    End Sub


    Private Sub HandleResetMappingConfirm(sender As Object, e As EventArgs) Handles btnDefault.Click, btnResetLocal_IO_Mapping.Click

        Splash.timer = 0

        ' On Yes, 1 is written to register 40001 and then 0 to the force address. The success log
        ' follows both writes, and because there is no Try here, an exception from either write
        ' leaves the handler before anything is logged.
        If MessageBox.Show(CnG_Reset_Mapping_Ques, CnG_Reset_Mapping_title, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

            ' and set  reset value
            GetModbusRtu().Write(CStr(40001), CStr(1))
            GetModbusRtu().Write(ModbusCrytoCurrentForceAddress, CStr(0))
            _logEntry = "Local IO Mapping Reset" & " Success"
            WriteLogText(_logSource, _logEntry)
        End If

    End Sub

    Private Sub HandleSaveSettingsClick(sender As Object, e As EventArgs) Handles btnSaveSitting.Click
        Try
            ' If this write throws, the log entry and the "Yes" status are skipped and the
            ' error is shown to the user, so closing will not offer a reboot.
            GetModbusRtu().Write(ModbusCrytoCurrentForceAddress, CStr(0))
            Splash.timer = 0
            _logEntry = "Save IO Mapping IO setting "
            WriteLogText(_logSource, _logEntry)
            _lastStatus = "Yes"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save IO Mapping IO setting", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub HandleCloseClick(sender As Object, e As EventArgs) Handles btnHome.Click
        Me.Close()
    End Sub

    Private Sub StartSettingsSession(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Unlike the VisibleChanged path, this call passes MainForm.PortName, so the driver gets
        ' the port chosen on the main form.
        ModbusRtuComInti(MainForm.PortName, Convert.ToInt32(MainForm.cmbBaudRate.Text), MainForm.setParity(MainForm.cmbParity.Text), MainForm.setStopBits(MainForm.cmbStopBits.Text), Convert.ToInt32(MainForm.cmbDatabits.Text), 247)

        DefaultValue()
        Dim sender_sss As Integer = 0
        SetKeyboardInputAddresses(sender_sss)
        ' Replaces the CnG_Settings title that DefaultValue just set with the main title followed
        ' by the splash version text.
        Me.Text = MainFormTitle & Splash.lblVersion.Text

        ' MainForm stays hidden, with this form's timer running, until HandleFormClosing restarts
        ' MainForm's timer and shows it again.
        MainForm.Hide()
        ConnectionTimer.Start()
        _logEntry = "Passcode Form Load"
        WriteLogText(_logSource, _logEntry)

        MainForm.OpenWichePage = ""
        Splash.timer = 0


    End Sub

    ''' <summary>
    ''' Each port setting goes through a cast to RTU.ModbusRTU, so any other driver type from
    ''' GetModbusRtu throws InvalidCastException. CType to Byte accepts station addresses from 0 to
    ''' 255: 247 fits, while 256 would throw OverflowException.
    ''' </summary>
    Public Sub ModbusRtuComInti(ByVal portName As String, ByVal baudRate As Integer, ByVal parity As System.IO.Ports.Parity, ByVal stopBits As System.IO.Ports.StopBits, ByVal dataBits As Integer, ByVal stationAddress As Integer)
        CType(GetModbusRtu(), RTU.ModbusRTU).PortName = portName
        CType(GetModbusRtu(), RTU.ModbusRTU).BaudRate = baudRate
        CType(GetModbusRtu(), RTU.ModbusRTU).DataBits = dataBits
        CType(GetModbusRtu(), RTU.ModbusRTU).StationAddress = CType(stationAddress, Byte)
        CType(GetModbusRtu(), RTU.ModbusRTU).Parity = parity
        CType(GetModbusRtu(), RTU.ModbusRTU).StopBits = stopBits

        ' Sets a poll rate override of 1000 and leaves subscriptions enabled, so subscribed values
        ' keep updating.
        GetModbusRtu().PollRateOverride = 1000
        GetModbusRtu().DisableSubscriptions = False
    End Sub

    ''' <summary>
    ''' Reads the configuration named by SysConfig first. It then shows the help panel, sets the
    ''' title and copies the max analog output label from MainForm, before LEDPanel and the
    ''' debounce-time combo loader both receive historyDisplayAutoConfigCmb.
    ''' </summary>
    Public Sub DefaultValue()
        Dim ConfigName As String = SysConfig
        ScanSystemConfiguration(ConfigName)
        panlHelp.Visible = True

        Me.Text = CnG_Settings
        lblMaxAnalogOutOutChannal.Text = MainForm.lblMaxAnalogOutOutChannal_Text

        LEDPanel(historyDisplayAutoConfigCmb)
        LoadCombocmbDI_DebounceTime(historyDisplayAutoConfigCmb)

    End Sub

End Class
