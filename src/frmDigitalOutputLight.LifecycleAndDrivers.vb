' Wires this form's momentary buttons and password label to either the Modbus RTU or Modbus TCP
' driver, chosen by _connectionType, and configures that driver from MainForm's serial or IP
' settings. Load binds the controls, configures the driver, starts ConnectionTimer and writes a
' log entry. Closing stops the timer and writes another entry, and when the form was opened from
' MainForm it restarts MainForm's timer and shows it again. Later visibility changes reapply
' driver settings, guarded by the _isAuthenticated flag. Splash.timer is reset on both load and
' close.
Imports System.IO.Ports
Imports MfgControl.AdvancedHMI.Drivers
Imports MfgControl.AdvancedHMI.Drivers.Modbus.RTU
Imports MfgControl.AdvancedHMI.Drivers.Modbus
Imports System.Threading
Partial Public Class frmDigitalOutputLight
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private Sub OnFormShown(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If _isAuthenticated Then

            If _connectionType = StringTable.Value(3136) Then
                ' Reapplies MainForm's serial settings with an empty port name and station address
                ' 247; CInt throws if a combo box holds non-numeric text.
                ModbusRtuComInti("", CInt(MainForm.cmbBaudRate.Text), MainForm.setParity(MainForm.cmbParity.Text), MainForm.setStopBits(MainForm.cmbStopBits.Text), CInt(MainForm.cmbDatabits.Text), 247)
            Else
                ' Port 502 with an empty IP address, mirroring the serial branch's empty port
                ' name.
                ModbusTCP_IPInti(502, "", 247)
            End If
            ' Runs on every visibility change after the first, passing the component container and
            ' this form to the AdvancedHMI helper.
            AdvancedHMIDrivers.Utilities.StopComsOnHidden(_components, Me)
        Else
            ' The first showing only sets the flag. Drivers are reconfigured and comms adjusted
            ' only on later visibility changes, the hiding on close among them.
            _isAuthenticated = True
        End If
    End Sub

    Private Sub OnFormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Same string-table entry HidenHomeButton tests: in that case load hid MainForm, so
        ' closing must restart its timer and show it again.
        If SetingOrMainForm = StringTable.Value(12464) Then

            ConnectionTimer.Stop()
            MainForm.ConnectionTimer.Start()
            MainForm.Show()
            _savedPassword = StringTable.Value(28734)
            WriteLogText(_comPortName, _savedPassword)
        Else
            ConnectionTimer.Stop()
            _savedPassword = StringTable.Value(28734)
            WriteLogText(_comPortName, _savedPassword)
        End If


        ' Reset on both paths, matching the reset at the end of load.
        Splash.timer = 0
    End Sub

    Private Sub OnFormLoad(sender As Object, e As EventArgs) Handles Me.Load
        LoadDataFile()
        ' Controls are bound to a driver before the driver is configured and before
        ' ConnectionTimer starts polling.
        cannectionState(_connectionType)

        If _connectionType = StringTable.Value(3136) Then
            ModbusRtuComInti(MainForm.cmbPorts.Text, CInt(MainForm.cmbBaudRate.Text), MainForm.setParity(MainForm.cmbParity.Text), MainForm.setStopBits(MainForm.cmbStopBits.Text), CInt(MainForm.cmbDatabits.Text), 247)
        Else
            ModbusTCP_IPInti(502, MainForm.txtIP.Text, 247)
        End If

        ShowButtonRange(_connectionCode)
        Button40.BackColor = Color.Green

        Text = StringTable.Value(28800) & _appVersion
        ConnectionTimer.Start()
        ' Must agree with the close handler, which reshows MainForm for the same value.
        HidenHomeButton(SetingOrMainForm)
        Dim variantType As String = StringTable.Value(11174)
        SelectPage(variantType)
        _savedPassword = StringTable.Value(28834)
        WriteLogText(_comPortName, _savedPassword)
        Splash.timer = 0
    End Sub

    ''' <summary>
    ''' PollRateOverride of 1000 sets a 1000 ms poll interval, and subscriptions stay enabled so
    ''' bound controls keep updating.
    ''' </summary>
    Public Sub ModbusRtuComInti(portName As String, baudRate As Integer, parity As System.IO.Ports.Parity, stopBits As System.IO.Ports.StopBits, dataBits As Integer, stationAddress As Integer)

        ModbusRTU1.PortName = portName
        ModbusRTU1.BaudRate = baudRate
        ModbusRTU1.DataBits = dataBits
        ModbusRTU1.StationAddress = stationAddress
        ModbusRTU1.Parity = parity
        ModbusRTU1.StopBits = stopBits
        ModbusRTU1.PollRateOverride = 1000
        ModbusRTU1.DisableSubscriptions = False

    End Sub

    Public Sub ModbusTCP_IPInti(port As UShort, IPAdress As String, UnitId As String)

        ModbusTCP_IP.TcpipPort = port
        ModbusTCP_IP.IPAddress = IPAdress
        ModbusTCP_IP.UnitId = UnitId
    End Sub


    ''' <summary>
    ''' Any value matching neither entry leaves the Home button and MainForm unchanged.
    ''' </summary>
    Public Sub HidenHomeButton(Where As String)
        Select Case Where
            Case StringTable.Value(12464)
                btnBackToHome.Enabled = True
                MainForm.Hide()
            Case StringTable.Value(12548)
                btnBackToHome.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Any type other than the serial entry falls through to TCP, and all 24 buttons share one
    ''' driver.
    ''' </summary>
    Public Sub cannectionState(ByVal type As String)
        Dim arr As AdvancedHMIControls.MomentaryButton() = {MomentaryButton1, MomentaryButton2, MomentaryButton3, MomentaryButton4, MomentaryButton5,
                                                            MomentaryButton6, MomentaryButton7, MomentaryButton8, MomentaryButton9, MomentaryButton10,
                                                            MomentaryButton11, MomentaryButton12, MomentaryButton13, MomentaryButton14, MomentaryButton15,
                                                            MomentaryButton16, MomentaryButton17, MomentaryButton18, MomentaryButton19, MomentaryButton20,
                                                            MomentaryButton21, MomentaryButton22, MomentaryButton23, MomentaryButton24}
        If type = StringTable.Value(3136) Then
            For i As Integer = 0 To arr.Length - 1
                arr(i).ComComponent = ModbusRTU1
            Next
            SetPasswordLabel(type)
        Else
            For i As Integer = 0 To arr.Length - 1
                arr(i).ComComponent = ModbusTCP_IP
            Next
            SetPasswordLabel(type)
        End If
    End Sub
    ''' <summary>
    ''' 400003 uses the Modbus 4xxxxx holding-register notation, read through whichever driver the
    ''' buttons use.
    ''' </summary>
    Public Sub SetPasswordLabel(ByVal type As String)
        If type = StringTable.Value(3136) Then
            lbPasswordLevel2.ComComponent = ModbusRTU1
            lbPasswordLevel2.ComComponent = ModbusRTU1
            lbPasswordLevel2.PLCAddressValue = 400003
        Else
            lbPasswordLevel2.ComComponent = ModbusTCP_IP
            lbPasswordLevel2.ComComponent = ModbusTCP_IP
            lbPasswordLevel2.PLCAddressValue = 400003
        End If
    End Sub


End Class
