' Configures the calibration form's Modbus driver, either serial RTU or TCP depending on whether
' the connection type matches a string table entry, from settings on the main form. On load it
' binds the ID label to that driver, applies the main form's port settings with station or unit
' 247, starts both timers and hides the main form. Later visibility changes re-apply the settings
' with an empty port name or IP address, then call Utilities.StopComsOnHidden.
Imports System.IO.Ports
Imports MfgControl.AdvancedHMI.Drivers
Imports Microsoft.VisualBasic
Imports System.Math
Imports AdvancedHMIControls
Imports AdvancedHMIDrivers

Partial Public Class frmCalibration
    Inherits System.Windows.Forms.Form

    Private Sub HandleVisibilityChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' The first visibility change only sets the flag, so the address from Load is kept; every
        ' later change blanks it.
        If _formShown Then
            If _connectionType = StringTable.GetString(3136) Then
                ModbusRtuComInti("", Convert.ToInt32(MainForm.cmbBaudRate.Text), MainForm.setParity(MainForm.cmbParity.Text), MainForm.setStopBits(MainForm.cmbStopBits.Text), Convert.ToInt32(MainForm.cmbDatabits.Text), 247)
            Else
                ModbusTCP_IPInti(CType(502, UInt16), "", 247)
            End If
            Utilities.StopComsOnHidden(_components, Me)
        Else
            'Do not do anything.   After open call will be made
            _formShown = True
        End If
    End Sub

    Private Sub ConnectDevice(sender As Object, e As EventArgs) Handles MyBase.Load
        'Set the compinent names
        If _connectionType = StringTable.GetString(3136) Then
            lblId.ComComponent = GetModbusRTU()
            ModbusRtuComInti(MainForm.cmbPorts.Text, Convert.ToInt32(MainForm.cmbBaudRate.Text), MainForm.setParity(MainForm.cmbParity.Text), MainForm.setStopBits(MainForm.cmbStopBits.Text), Convert.ToInt32(MainForm.cmbDatabits.Text), 247)
        Else
            lblId.ComComponent = GetModbusDriver()
            ' The port text must parse as an integer within 0 to 65535, or the conversion to
            ' UInt16 throws.
            ModbusTCP_IPInti(CType(Convert.ToInt32(MainForm.txtPort.Text), UInt16), MainForm.txtIP.Text, 247)
        End If

        cannectionState(_connectionType)

        Me.Text = "Calibration " & AppVersion
        ConnectionTimer.Start()
        MainForm.Hide()
        setRadioButton()
        _logMessage = "This is Calibration"
        WriteLogText(log, _logMessage)
        TimerForGainAndOffset.Start()
        Splash.timer = 0
    End Sub

    Public Sub ModbusRtuComInti(ByVal portName As String, ByVal baudRate As Integer, ByVal parity As Parity, ByVal stopBits As StopBits, ByVal dataBits As Integer, ByVal stationAddress As Integer)
        'Setup the ModbusComm......
        GetModbusRTU().PortName = portName
        GetModbusRTU().BaudRate = baudRate
        GetModbusRTU().DataBits = dataBits
        ' CByte throws OverflowException for addresses above 255; 247 fits.
        GetModbusRTU().StationAddress = CByte(stationAddress)
        GetModbusRTU().Parity = parity
        GetModbusRTU().StopBits = stopBits
        GetModbusRTU().PollRateOverride = 1000
        GetModbusRTU().DisableSubscriptions = False
    End Sub
    ' Initialize the modbus driver settings
    Public Sub ModbusTCP_IPInti(ByVal port As UInt16, ByVal IPAdress As String, ByVal UnitId As String)
        GetModbusDriver().TcpipPort = port
        GetModbusDriver().IPAddress = IPAdress
        ' UnitId arrives as a string, so the integer 247 is converted to text and back;
        ' non-numeric text or a value over 255 throws.
        GetModbusDriver().UnitId = CByte(UnitId)
        GetModbusDriver().PollRateOverride = 1000
    End Sub

End Class
