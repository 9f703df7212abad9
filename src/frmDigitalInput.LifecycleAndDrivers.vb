' Configures and releases the digital input form's Modbus communication. On load it reads
' connection settings from MainForm's controls, configures either the RTU serial driver or the TCP
' driver with station or unit 247, and then starts the background worker and scan timer. The first
' activation only sets a flag, and later activations re-apply the same settings. On closing it
' stops the timer and worker, aborts the polling thread, brings back MainForm when the form came
' from the "SetingRTU" path, and logs the exit.
Imports System.Threading
Imports System.ComponentModel
Imports System.IO.Ports
Imports MfgControl.AdvancedHMI.Drivers.Modbus.Common
Imports MfgControl.AdvancedHMI.Drivers.Modbus
Imports MfgControl.AdvancedHMI.Drivers.Omron
Imports MfgControl.AdvancedHMI.Controls
Imports MfgControl.AdvancedHMI.Drivers
Imports System.Management

Partial Public Class frmDigitalInput
    Inherits System.Windows.Forms.Form

    Friend WithEvents panlButton As Panel

    Private Sub HandleActivated(sender As Object, e As EventArgs) Handles Me.Activated

        ' The first Activated event follows Load, which has already configured the driver, so that
        ' pass only records that activation happened.
        If (_hasActivated) Then

            If _connectionType = "Serial" Then

                ModbusRtuComInti(MainForm.cmbPorts.Text, Convert.ToInt32(MainForm.cmbBaudRate.Text), MainForm.setParity(MainForm.cmbParity.Text) _
                                     , MainForm.setStopBits(MainForm.cmbStopBits.Text), Convert.ToInt32(MainForm.cmbDatabits.Text), 247)
            Else


                ' Any value other than "Serial" in _connectionType, including Nothing, takes this
                ' branch.
                ModbusTCP_IPInti(CUShort(Convert.ToInt32(MainForm.txtPort.Text)), MainForm.txtIP.Text, 247)
            End If


            AdvancedHMIDrivers.Utilities.StopComsOnHidden(_components, Me)
        Else

            _hasActivated = True

        End If


    End Sub

    Private Sub HandleFormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Only the "SetingRTU" path restarts MainForm's connection timer and shows MainForm again,
        ' undoing the Hide in HidenHomeButton; both inner branches do the same steps.
        If SetingOrMainForm = "SetingRTU" Then
            GetScanTimer().Stop()
            GetBackgroundWorker().Stop()

            If _connectionType = "Serial" Then


                MainForm.ConnectionTimer.Start()
                MainForm.Show()
                ThreadAbort()

            Else
                MainForm.ConnectionTimer.Start()
                MainForm.Show()
                ThreadAbort()

            End If


        Else
            GetScanTimer().Stop()
            GetBackgroundWorker().Stop()
            ThreadAbort()
        End If



        _addressText = "Exit Digtal Input Form : Show Form New Window Form "
        WriteLogText(_dataFilePath, _addressText)
        Splash.timer = 0
    End Sub
    ''' <summary>
    ''' Exceptions from Abort, including a NullReferenceException when _pollingThread is Nothing,
    ''' are caught and ignored so closing carries on.
    ''' </summary>
    Public Sub ThreadAbort()
        Try

            _pollingThread.Abort()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub HandleFormLoad(sender As Object, e As EventArgs) Handles Me.Load

        DB()
        If _connectionType = "Serial" Then
            ' Convert.ToInt32 throws FormatException on non-numeric baud rate or data bits text,
            ' which stops the rest of Load.
            ModbusRtuComInti(MainForm.cmbPorts.Text, Convert.ToInt32(MainForm.cmbBaudRate.Text), MainForm.setParity(MainForm.cmbParity.Text) _
                                 , MainForm.setStopBits(MainForm.cmbStopBits.Text), Convert.ToInt32(MainForm.cmbDatabits.Text), 247)
        Else
            ' The port text goes through Integer before CUShort, so a value outside 0 to 65535,
            ' such as 70000, raises OverflowException.
            ModbusTCP_IPInti(CUShort(Convert.ToInt32(MainForm.txtPort.Text)), MainForm.txtIP.Text, 247)
        End If
        UpdatePageButtons(MaxValue)
        Button100.BackColor = Color.Green
        SelectPageByText("")
        Me.Text = "" & _appVersion
        ' The worker and timer start only after the driver settings above are applied.
        GetBackgroundWorker().Start()
        GetScanTimer().Start()
        HidenHomeButton(SetingOrMainForm)
        _addressText = "Load Digtal Input Form OK "
        WriteLogText(_dataFilePath, _addressText)
        Splash.timer = 0
    End Sub
    ''' <summary>
    ''' Only "MainFrom" and "SetingRTU" are handled; any other value leaves the button and combo box
    ''' unchanged.
    ''' </summary>
    Public Sub HidenHomeButton(Where As String)

        Select Case Where

            Case "MainFrom" 'Main Form
                FormChangeButton1.Enabled = False
                cmbTime.SelectedIndex = 1
            Case "SetingRTU"
                FormChangeButton1.Enabled = True
                cmbTime.SelectedIndex = 1
                ' MainForm stays hidden until HandleFormClosing shows it again on the same path.
                MainForm.Hide()

        End Select


    End Sub

    ''' <summary>
    ''' Each setting is written through a fresh cast of GetModbusRtu(), and the poll rate is fixed
    ''' at 1000 whatever the caller passes.
    ''' </summary>
    Public Sub ModbusRtuComInti(portName As String, baudRate As Integer, parity As Parity, stopBits As StopBits, dataBits As Integer, stationAddress As Integer)

        CType(GetModbusRtu(), Modbus.RTU.ModbusRTU).PortName = portName
        CType(GetModbusRtu(), Modbus.RTU.ModbusRTU).BaudRate = baudRate


        CType(GetModbusRtu(), Modbus.RTU.ModbusRTU).DataBits = dataBits
        CType(GetModbusRtu(), Modbus.RTU.ModbusRTU).StationAddress = stationAddress
        CType(GetModbusRtu(), Modbus.RTU.ModbusRTU).Parity = parity
        CType(GetModbusRtu(), Modbus.RTU.ModbusRTU).StopBits = stopBits
        CType(GetModbusRtu(), Modbus.RTU.ModbusRTU).PollRateOverride = 1000
        CType(GetModbusRtu(), Modbus.RTU.ModbusRTU).DisableSubscriptions = False ' some devices throw a frame error when data length change on a request

    End Sub
    ''' <summary>
    ''' UnitId is a String, so callers passing 247 rely on implicit conversion before it is assigned
    ''' to the driver.
    ''' </summary>
    Public Sub ModbusTCP_IPInti(port As UShort, IPAdress As String, UnitId As String)

        CType(GetModbusTcp(), Drivers.ModbusTCP).TcpipPort = port
        GetModbusTcp().IPAddress = IPAdress

        CType(GetModbusTcp(), Drivers.ModbusTCP).UnitId = UnitId


    End Sub

End Class
