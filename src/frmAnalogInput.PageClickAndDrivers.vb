' Sets up the Modbus connection when the form loads and switches between pages of panel meters. On
' load, settings from MainForm configure either the RTU or the TCP driver with station/unit 247.
' All 27 meters are then bound to that driver, and page buttons are shown according to
' `_addressCount`. `_connectionType` must be the same at both steps so the meters read from the
' configured driver. A page button click highlights that button, clears the log and meter values,
' and loads the page named by the button's caption.
Imports MfgControl.AdvancedHMI.Drivers
Imports MfgControl.AdvancedHMI.Drivers.Modbus.RTU

Partial Public Class frmAnalogInput
    Inherits System.Windows.Forms.Form

    Private Subs As System.Threading.Thread

    ''' <summary>
    ''' Every child of `panlButton` is reset to silver before the sender turns green, so only one
    ''' page button stays highlighted. The button's `Text` is passed on as the page name, so
    ''' captions must match the names `SetPageFromName` accepts. Values are cleared before the page
    ''' changes and the text boxes are refilled after it.
    ''' </summary>
    Private Sub OnPanelButtonClick(sender As Object, e As EventArgs) Handles Button426.Click, Button420.Click, Button419.Click, Button425.Click, Button418.Click, Button417.Click, Button424.Click, Button416.Click, Button401.Click, Button445.Click, Button447.Click, Button446.Click, Button444.Click, Button443.Click, Button442.Click, Button430.Click, Button441.Click, Button435.Click, Button434.Click, Button440.Click, Button433.Click, Button432.Click, Button439.Click, Button431.Click, Button438.Click, Button437.Click, Button436.Click, Button429.Click, Button428.Click, Button412.Click, Button408.Click, Button427.Click, Button415.Click, Button411.Click, Button423.Click, Button414.Click, Button413.Click, Button422.Click, Button410.Click, Button402.Click, Button421.Click, Button400.Click, Button409.Click, Button407.Click, Button404.Click, Button406.Click, Button405.Click, Button403.Click
        Dim but As Button
        For Each b In panlButton.Controls
            DirectCast(b, Control).BackColor = Color.Silver
        Next
        DirectCast(sender, Control).BackColor = Color.Green
        but = DirectCast(sender, Button)
        _messageLog.Clear()
        ClearAnalogInput()
        SetPageFromName(but.Text)
        ClearTextBox()
        UpdateTextBox()
        Splash.timer = 0
    End Sub

    ''' <summary>
    ''' Runs on form `Load` rather than on a click. The driver must be configured before
    ''' `cannectionState` binds the meters to it. `Button400` is painted green directly, because no
    ''' click event fires here.
    ''' </summary>
    Private Sub OnConnectClick(sender As Object, e As EventArgs) Handles MyBase.Load
        DB()
        ' Any connection type other than "Serial" falls through to Modbus TCP. cannectionState
        ' makes the same test, so the meters bind to the driver set up here.
        If _connectionType = "Serial" Then
            ' `Convert.ToInt32` throws a `FormatException` if the baud-rate or data-bits text is
            ' not numeric.
            ModbusRtuComInti(MainForm.cmbPorts.Text, Convert.ToInt32(MainForm.cmbBaudRate.Text), MainForm.setParity(MainForm.cmbParity.Text), MainForm.setStopBits(MainForm.cmbStopBits.Text), Convert.ToInt32(MainForm.cmbDatabits.Text), 247)
        Else
            ' The port text is parsed as `Int32`, then `CUShort` throws an `OverflowException` for
            ' values outside 0–65535. The unit id is passed as a string and converted back with
            ' `CByte`.
            ModbusTCP_IPInti(CUShort(Convert.ToInt32(MainForm.txtPort.Text)), MainForm.txtIP.Text, CStr(247))
        End If

        cannectionState(_connectionType)
        UpdateButtonVisibility(_addressCount)
        Button400.BackColor = Color.Green
        Text = "Modbus List: " & _appVersion
        GetConnectionTimer().Start()
        GetTimerForScan().Start()

        SetplTabel(1)
        HidenHomeButton(SetingOrMainForm)
        SetPageFromName(StringTable.GetString(11174))
        _logMessage = "Modbus List Start: "
        WriteLogText(_inputFilePath, _logMessage)
        Splash.timer = 0
    End Sub

#Region "        'Modbus Driver function"
    Public Sub ModbusRtuComInti(portName As String, baudRate As Integer, parity As IO.Ports.Parity, stopBits As IO.Ports.StopBits, dataBits As Integer, stationAddress As Integer)
        GetModbusRtuDriver().PortName = portName
        GetModbusRtuDriver().BaudRate = baudRate
        GetModbusRtuDriver().DataBits = dataBits
        ' `CByte` throws an `OverflowException` for addresses above 255. The value 247 fits.
        GetModbusRtuDriver().StationAddress = CByte(stationAddress)
        GetModbusRtuDriver().Parity = parity
        GetModbusRtuDriver().StopBits = stopBits
        GetModbusRtuDriver().PollRateOverride = 1000
        GetModbusRtuDriver().DisableSubscriptions = False
    End Sub

    Public Sub ModbusTCP_IPInti(ByVal port As UShort, ByVal IPAdress As String, ByVal UnitId As String)
        GetModbusTcp().TcpipPort = port
        GetModbusTcp().IPAddress = IPAdress
        GetModbusTcp().UnitId = CByte(UnitId)
    End Sub
#End Region

    ''' <summary>
    ''' Every exception is swallowed, including the `NullReferenceException` raised when `Subs` was
    ''' never assigned.
    ''' </summary>
    Public Sub ThreadAbort()
        Try
            Subs.Abort()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub HidenHomeButton(Where As String)
        ' Only "Main" and the string-table entry are handled. Any other value leaves `MainForm`,
        ' `FormChangeButton1` and `cmbTime` unchanged.
        Select Case Where
            Case "Main"
                MainForm.Hide()
                FormChangeButton1.Enabled = True
                cmbTime.SelectedIndex = 0
            Case StringTable.GetString(12548)
                FormChangeButton1.Enabled = False
                cmbTime.SelectedIndex = 1

        End Select
    End Sub


    ''' <summary>
    ''' Each of the 27 meters gets its `ComComponent` from `GetModbusRtuDriver` for "Serial". Any
    ''' other type, including an empty string, gets `GetModbusTcp`.
    ''' </summary>
    Public Sub cannectionState(type As String)
        Dim PanDisp = {DigitalPanelMeter1, DigitalPanelMeter2, DigitalPanelMeter3, DigitalPanelMeter4, DigitalPanelMeter5, DigitalPanelMeter6, DigitalPanelMeter7, DigitalPanelMeter8, DigitalPanelMeter9, DigitalPanelMeter10, DigitalPanelMeter11, DigitalPanelMeter12, DigitalPanelMeter13, DigitalPanelMeter14, DigitalPanelMeter15, DigitalPanelMeter16, DigitalPanelMeter17, DigitalPanelMeter18, DigitalPanelMeter19, DigitalPanelMeter20, DigitalPanelMeter21, DigitalPanelMeter22, DigitalPanelMeter23, DigitalPanelMeter24, DigitalPanelMeter25, DigitalPanelMeter26, DigitalPanelMeter27}
        Select Case type
            Case "Serial"
                For i = 0 To PanDisp.Length - 1
                    PanDisp(i).ComComponent = GetModbusRtuDriver()
                Next
            Case Else
                For i = 0 To PanDisp.Length - 1
                    PanDisp(i).ComComponent = GetModbusTcp()
                Next
        End Select
    End Sub

    ''' <summary>
    ''' `totaint` is passed `ByRef` but never written.
    ''' </summary>
    Private Sub UpdateButtonVisibility(ByRef totaint As Integer)
        ' The second loop reads index desInt - 1, so desInt must stay at 48 or below, since this array
        ' holds 48 buttons.
        Dim txctbox = {Button400, Button401, Button402, Button403, Button404, Button405, Button406, Button407, Button408, Button409, Button410, Button411, Button412, Button413, Button414, Button415, Button416, Button417, Button418, Button419, Button420, Button421, Button422, Button423, Button424, Button425, Button426, Button427, Button428, Button429, Button430, Button431, Button432, Button433, Button434, Button435, Button436, Button437, Button438, Button439, Button440, Button441, Button442, Button443, Button444, Button445, Button446, Button447}
        ' `desInt` is the number of page buttons shown. When `totaint` is 0, the result is 0 and
        ' the second loop does not run, so every page button stays hidden.
        Dim desInt As Double = 0
        desInt = Math.Ceiling(totaint / _buttonCount)
        ' The quotient is rounded up, so a partial page still gets a button. For example, 54
        ' / 27 = 2 shows Button400 and Button401, and 30 / 27 = 1.1 shows the same two.
        For i = 0 To txctbox.Length - 1
            txctbox(i).Visible = False
        Next
        For i = 0 To desInt - 1
            txctbox(i).Visible = True
        Next
    End Sub

End Class
