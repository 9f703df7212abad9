' Runs the digital output form's life cycle and binds its controls to a Modbus driver, either
' serial RTU or TCP, chosen by _connectionType. On Load, it loads values and points all momentary
' buttons at one driver. It then configures that driver from MainForm's connection controls with
' station 247 and starts ConnectionTimer. Later visibility changes reapply driver settings before
' Utilities.StopComsOnHidden is called. On closing, the timer stops, and if MainForm opened this
' form, MainForm's timer restarts and MainForm is shown again.
Imports AdvancedHMIDrivers

Imports MfgControl.AdvancedHMI.Drivers.Modbus.RTU
Imports System.Threading.Thread
Imports System.IO.Ports

Partial Public Class frmDigitalOutput
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel104 As System.Windows.Forms.Panel
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents btnBackToHome As FormChangeButton
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents imgConnect As System.Windows.Forms.PictureBox
    Friend WithEvents lbPasswordLevel2 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lbPasswordLevel1 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Started at the end of Load and stopped in both branches of FormClosing.
    ''' </summary>
    Friend WithEvents ConnectionTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Used as the ComComponent of every momentary button when the connection type is not "Serial".
    ''' </summary>
    Friend WithEvents ModbusTCP_IP As AdvancedHMIDrivers.ModbusTCPCom
    Friend WithEvents Panel5 As System.Windows.Forms.Panel

    ''' <summary>
    ''' SetingOrMainForm must be "mainForm" or "settingForm" before Load for the home button and the
    ''' close path to behave as intended.
    ''' </summary>
    Dim _formInitialized As Boolean : Public SetingOrMainForm As String
    Dim _logMessage As String


    ''' <summary>
    ''' The first VisibleChanged only sets _formInitialized, so driver settings applied by Load are
    ''' not overwritten while the form first shows.
    ''' </summary>
    Private Sub OnFormVisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If _formInitialized = True Then
            If _connectionType = "Serial" Then
                ' Later visibility changes reapply serial settings with an empty port name.
                ' Convert.ToInt32 throws if MainForm's baud rate or data bits text is not numeric.
                ModbusRtuComInti("", Convert.ToInt32(My.Forms.MainForm.cmbBaudRate.Text), My.Forms.MainForm.setParity(My.Forms.MainForm.cmbParity.Text), My.Forms.MainForm.setStopBits(My.Forms.MainForm.cmbStopBits.Text), Convert.ToInt32(My.Forms.MainForm.cmbDatabits.Text), 247)
            Else
                ' Later visibility changes reapply TCP port 502 with an empty IP address.
                ModbusTCP_IPInti(502, "", 247)
            End If
            Utilities.StopComsOnHidden(_components, Me)
        Else : _formInitialized = True
        End If
    End Sub
    ''' <summary>
    ''' Both branches stop ConnectionTimer and write the same log line; only the "mainForm" branch
    ''' hands control back to MainForm.
    ''' </summary>
    Private Sub OnFormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If SetingOrMainForm = "mainForm" Then
            ConnectionTimer.Stop() : My.Forms.MainForm.ConnectionTimer.Start() : My.Forms.MainForm.Show()
            _logMessage = "Digital Cutput form be closed"
            WriteLogText(_ipAddress, _logMessage)
        Else
            ConnectionTimer.Stop()
            _logMessage = "Digital Cutput form be closed"
            WriteLogText(_ipAddress, _logMessage)
        End If
        My.Forms.Splash.timer = 0
    End Sub
    Private Sub OnConnectionStarted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Values are loaded first, and buttons are bound to a driver before the driver itself is
        ' configured below.
        LoadOrCreateValues()
        cannectionState(_connectionType)
        If _connectionType = "Serial" Then
            ModbusRtuComInti(My.Forms.MainForm.cmbPorts.Text, Convert.ToInt32(My.Forms.MainForm.cmbBaudRate.Text), My.Forms.MainForm.setParity(My.Forms.MainForm.cmbParity.Text), My.Forms.MainForm.setStopBits(My.Forms.MainForm.cmbStopBits.Text), Convert.ToInt32(My.Forms.MainForm.cmbDatabits.Text), 247)
        Else : ModbusTCP_IPInti(Convert.ToInt32(My.Forms.MainForm.txtPort.Text), My.Forms.MainForm.txtIP.Text, 247)
        End If
        SetVisibleButtons(TotalItemCount)
        ' Page 1 is displayed first, and Button40 is highlighted green to mark it.
        Dim pollselected As Integer = 1 : UpdatePageDisplay(pollselected) : Button40.BackColor = Color.Green
        ' HidenHomeButton runs last, so MainForm is hidden only after this form is set up and its
        ' timer is running.
        Me.Text = "Digital Output " + _appVersion : ConnectionTimer.Start() : HidenHomeButton(SetingOrMainForm)
        _logMessage = "Digital Cutput form be Openned"
        WriteLogText(_ipAddress, _logMessage) : My.Forms.Splash.timer = 0
    End Sub

    ''' <summary>
    ''' Each property goes through GetModbusRtuCom(), so every setting lands on whatever instance it
    ''' returns. Polling is set to 1000 ms, and subscriptions are enabled.
    ''' </summary>
    Public Sub ModbusRtuComInti(ByVal portName As String, ByVal baudRate As Integer, ByVal parity As Parity, ByVal stopBits As StopBits, ByVal dataBits As Integer, ByVal stationAddress As Integer)
        GetModbusRtuCom().PortName = portName
        GetModbusRtuCom().BaudRate = baudRate
        GetModbusRtuCom().DataBits = dataBits
        GetModbusRtuCom().StationAddress = stationAddress
        GetModbusRtuCom().Parity = parity
        GetModbusRtuCom().StopBits = stopBits
        GetModbusRtuCom().PollRateOverride = 1000
        GetModbusRtuCom().DisableSubscriptions = False
    End Sub
    ''' <summary>
    ''' port is UInt16 while callers pass Integer, so a value outside 0 to 65535 fails on
    ''' conversion. UnitId takes a String, so 247 arrives as "247".
    ''' </summary>
    Public Sub ModbusTCP_IPInti(ByVal port As UInt16, ByVal IPAdress As String, ByVal UnitId As String)
        ModbusTCP_IP.TcpipPort = port
        Me.ModbusTCP_IP.IPAddress = IPAdress
        ModbusTCP_IP.UnitId = UnitId
    End Sub
    ''' <summary>
    ''' Values other than "mainForm" or "settingForm" leave the button and MainForm untouched.
    ''' </summary>
    Public Sub HidenHomeButton(ByVal Where As String)
        Select Case Where
            Case "mainForm"
                btnBackToHome.Enabled = True
                My.Forms.MainForm.Hide()
            Case "settingForm" : btnBackToHome.Enabled = False
        End Select
    End Sub
    ''' <summary>
    ''' All 24 momentary buttons share one driver, so they always follow the same connection
    ''' type. Any type other than "Serial" selects TCP.
    ''' </summary>
    Public Sub cannectionState(ByVal type As String)
        ' The array order sets which button is visited first, and only button 24 is last.
        ' SetPasswordLabel then runs after binding in both branches.
        Dim buttons() As AdvancedHMIControls.MomentaryButton = {MomentaryButton1, MomentaryButton2, MomentaryButton3, MomentaryButton4, MomentaryButton5, MomentaryButton6, MomentaryButton7, MomentaryButton8, MomentaryButton9, MomentaryButton10, MomentaryButton11, MomentaryButton12, MomentaryButton13, MomentaryButton14, MomentaryButton15, MomentaryButton16, MomentaryButton17, MomentaryButton18, MomentaryButton19, MomentaryButton20, MomentaryButton21, MomentaryButton22, MomentaryButton23, MomentaryButton24}
        If type = "Serial" Then
            For i As Integer = 0 To buttons.Length - 1
                buttons(i).ComComponent = GetModbusRtuCom()
            Next
            SetPasswordLabel(type)
        Else
            For i As Integer = 0 To buttons.Length - 1
                buttons(i).ComComponent = ModbusTCP_IP
            Next
            SetPasswordLabel(type)
        End If
    End Sub
End Class
