' Runs the analog input form's lifecycle and its paging. On load it fills the Modbus RTU or Modbus
' TCP driver settings from the main form's controls, chosen by ConnectionType. It then points all
' sixteen panel meters at that driver, shows one page button for every BitWidth inputs and
' dispatches Command01 for page 1. Clicking a page button highlights it, blanks the meters and
' dispatches the command numbered by that button's place. Opening and closing are each logged to
' ConfigPath through _deviceAddress, and closing stops ConnectionTimer.
Imports System.IO.Ports
Imports System.ComponentModel
Imports System.Threading
Partial Public Class frmAnalogInputLight
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The first Shown only sets _initialized. On any later Shown the driver settings are written
    ''' again with an empty port name or IP address and the same serial or TCP values, and
    ''' StopComsOnHidden is given _components and this form.
    ''' </summary>
    Private Sub OnFormShown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        If _initialized Then
            If ConnectionType = StringTable.GetString(3136) Then
                ModbusRtuComInti("", Convert.ToInt32(MainForm.cmbBaudRate.Text), MainForm.setParity(MainForm.cmbParity.Text), MainForm.setStopBits(MainForm.cmbStopBits.Text), Convert.ToInt32(MainForm.cmbDatabits.Text), 247)
            Else
                ModbusTCP_IPInti(502, "", 247)
            End If
            AdvancedHMIDrivers.Utilities.StopComsOnHidden(_components, Me)
        Else
            _initialized = True
        End If

    End Sub
    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DB()
        ' The steps run in this order: driver settings, then meter binding in cannectionState,
        ' then page buttons. Button400 is coloured green to match the Command01 dispatched below,
        ' which is page 1 in OnPageButtonClick's numbering.
        If ConnectionType = StringTable.GetString(3136) Then
            ModbusRtuComInti(MainForm.cmbPorts.Text, Convert.ToInt32(MainForm.cmbBaudRate.Text), MainForm.setParity(MainForm.cmbParity.Text), MainForm.setStopBits(MainForm.cmbStopBits.Text), Convert.ToInt32(MainForm.cmbDatabits.Text), 247)
        Else
            ' 502 is the standard Modbus TCP port. 247 is passed as the unit id, the same value
            ' the RTU branch uses as station address.
            ModbusTCP_IPInti(502, MainForm.txtIP.Text, 247)
        End If
        cannectionState(ConnectionType)
        ShowPageButtons(AnalogInputCount)
        Button400.BackColor = Color.Green
        Me.Text = "  Analog Input:  " & AppVersion
        ConnectionTimer.Start()

        ShowLabelRange(1)
        HidenHomeButton(SetingOrMainForm)
        DispatchCommand("Command01")
        ' The same string is stored in _deviceAddress and written to the log, and OnFormClosing
        ' does the same with "Closed".
        _deviceAddress = "Opened"
        WriteLogText(ConfigPath, _deviceAddress)
        Splash.timer = 0

    End Sub

    Private Sub OnFormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' When opened from the main form, that form was hidden at load. Its ConnectionTimer is
        ' restarted and the form shown again.
        If SetingOrMainForm = StringTable.GetString(12464) Then
            ConnectionTimer.Stop()
            MainForm.ConnectionTimer.Start()
            MainForm.Show()

        Else
            ConnectionTimer.Stop()
        End If
        _deviceAddress = "Closed"
        WriteLogText(ConfigPath, _deviceAddress)
        Splash.timer = 0

    End Sub
    ''' <summary>
    ''' The main-form mode hides MainForm, enables btnHome and selects the first cmbTime entry. The
    ''' other recognised mode disables btnHome and selects the second entry. Any other value leaves
    ''' all three unchanged.
    ''' </summary>
    Public Sub HidenHomeButton(ByVal Where As String)

        Select Case Where

            Case StringTable.GetString(12464)
                MainForm.Hide()
                btnHome.Enabled = True
                cmbTime.SelectedIndex = 0
            Case StringTable.GetString(12548)
                btnHome.Enabled = False
                cmbTime.SelectedIndex = 1

        End Select


    End Sub

    ''' <summary>
    ''' Copies the serial settings directly onto ModbusRTU. CByte throws OverflowException for a
    ''' station address outside 0 to 255, and the callers' 247 fits that range.
    ''' </summary>
    Public Sub ModbusRtuComInti(ByVal portName As String, ByVal baudRate As Integer, ByVal parity As Parity, ByVal stopBits As StopBits, ByVal dataBits As Integer, ByVal stationAddress As Integer)
        ModbusRTU.PortName = portName
        ModbusRTU.BaudRate = baudRate
        ModbusRTU.DataBits = dataBits
        ModbusRTU.StationAddress = CByte(stationAddress)
        ModbusRTU.Parity = parity
        ModbusRTU.StopBits = stopBits

        ' The poll rate override is fixed at 1000 whatever the caller passes, and subscriptions
        ' stay enabled.
        ModbusRTU.PollRateOverride = 1000
        ModbusRTU.DisableSubscriptions = False
    End Sub
    ''' <summary>
    ''' UnitId is a String. Callers pass the Integer 247, which VB converts to "247" and CByte turns
    ''' back into a byte. A non-numeric string would throw InvalidCastException.
    ''' </summary>
    Public Sub ModbusTCP_IPInti(ByVal port As UInt16, ByVal IPAdress As String, ByVal UnitId As String)
        GetModbusTcpIp().TcpipPort = port
        GetModbusTcpIp().IPAddress = IPAdress
        GetModbusTcpIp().UnitId = CByte(UnitId)
    End Sub
    ''' <summary>
    ''' Close raises FormClosing, so OnFormClosing's timer stop, main-form restore and "Closed" log
    ''' entry run before Splash.timer is zeroed here.
    ''' </summary>
    Private Sub OnExitClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHome.Click
        Me.Close()
        Splash.timer = 0

    End Sub

    ''' <summary>
    ''' Binds all sixteen DigitalPanelMeter controls to one driver. They get ModbusRTU when type
    ''' matches the same string OnFormLoad tests, and otherwise the object returned by
    ''' GetModbusTcpIp().
    ''' </summary>
    Public Sub cannectionState(ByVal type As String)
        Dim panelMeterName() As AdvancedHMIControls.DigitalPanelMeter = {DigitalPanelMeter1, DigitalPanelMeter2, DigitalPanelMeter3, DigitalPanelMeter4, DigitalPanelMeter5, DigitalPanelMeter6, DigitalPanelMeter7, DigitalPanelMeter8, DigitalPanelMeter9, DigitalPanelMeter10, DigitalPanelMeter11, DigitalPanelMeter12, DigitalPanelMeter13, DigitalPanelMeter14, DigitalPanelMeter15, DigitalPanelMeter16}

        If type = StringTable.GetString(3136) Then
            For i As Integer = 0 To panelMeterName.Length - 1
                panelMeterName(i).ComComponent = ModbusRTU
            Next

        Else
            For i As Integer = 0 To panelMeterName.Length - 1
                panelMeterName(i).ComComponent = GetModbusTcpIp()
            Next

        End If


    End Sub

    ''' <summary>
    ''' Hides all 75 page buttons, then shows the first Ceiling(num / BitWidth) of them. For
    ''' example, with num = 20 and BitWidth = 8, 20 / 8 = 2.5 rounds up to 3, so Button400 to
    ''' Button402 show. With num = 0, none show.
    ''' </summary>
    Private Sub ShowPageButtons(ByRef num As Integer)
        Dim buttons() As Button = {Button400, Button401, Button402, Button403, Button404, Button405, _
                      Button406, Button407, Button408, Button409, Button410, Button411, Button412, _
                      Button413, Button414, Button415, Button416, Button417, Button418, Button419, _
                      Button420, Button421, Button422, Button423, Button424, Button425, Button426, _
                      Button427, Button428, Button429, Button430, Button431, Button432, Button433, _
                      Button434, Button435, Button436, Button437, Button438, Button439, Button440, _
                      Button441, Button442, Button443, Button444, Button445, Button446, Button447, _
                      Button448, Button449, Button450, Button451, Button452, Button453, Button454, _
                      Button455, Button456, Button457, Button458, Button459, Button460, Button461, _
                      Button462, Button463, Button464, Button465, Button466, Button467, Button468, _
                      Button469, Button470, Button471, Button472, Button473, Button474}
        Dim numOfFolder As Integer = CInt(Math.Ceiling(num / BitWidth))
        For i As Integer = 0 To buttons.Length - 1
            buttons(i).Visible = False
        Next
        For y As Integer = 0 To numOfFolder - 1
            buttons(y).Visible = True
        Next

    End Sub

    Private Sub OnPageButtonClick(ByVal sender As Object, ByVal e As EventArgs) Handles Button473.Click, Button474.Click, Button472.Click, Button469.Click, Button471.Click, Button470.Click, _
                      Button468.Click, Button465.Click, Button467.Click, Button466.Click, Button464.Click, Button461.Click, Button463.Click, _
                      Button462.Click, Button460.Click, Button459.Click, Button458.Click, Button457.Click, Button456.Click, Button453.Click, _
                      Button455.Click, Button454.Click, Button452.Click, Button451.Click, Button450.Click, Button449.Click, Button448.Click, _
                      Button445.Click, Button447.Click, Button446.Click, Button444.Click, Button443.Click, Button442.Click, Button430.Click, _
                      Button441.Click, Button435.Click, Button434.Click, Button440.Click, Button433.Click, Button432.Click, Button439.Click, _
                      Button431.Click, Button438.Click, Button437.Click, Button436.Click, Button429.Click, Button428.Click, Button412.Click, _
                      Button408.Click, Button427.Click, Button415.Click, Button411.Click, Button426.Click, Button420.Click, Button419.Click, _
                      Button425.Click, Button418.Click, Button417.Click, Button424.Click, Button416.Click, Button401.Click, Button423.Click, _
                      Button414.Click, Button413.Click, Button422.Click, Button410.Click, Button402.Click, Button421.Click, Button400.Click, _
                      Button409.Click, Button407.Click, Button404.Click, Button406.Click, Button405.Click, Button403.Click
        ' Every control in panlButton goes back to Silver before the clicked one turns Green, so
        ' the clicked button is the only green one there.
        For Each ctrl As Control In panlButton.Controls
            ctrl.BackColor = Color.Silver
        Next
        CType(sender, Control).BackColor = Color.Green
        ' Substring(6) drops the six letters of "Button". For Button412, 412 - 399 = 13 and
        ' ToString("00") gives "Command13"; Button403 gives "Command04".
        Dim number As Button = sender
        ' The meters are blanked before the new page's command is dispatched, so the previous
        ' page's readings aren't left showing.
        ResetDigitalMeters()
        ' The captions (Relay1, Relay2, Relay3, Relay5, ...) don't carry the page: it is the
        ' button's place in the rows, Button400 = page 1, as ShowPageButtons reveals them.
        DispatchCommand("Command" & (CInt(number.Name.Substring(6)) - 399).ToString("00"))
        ClearTextBox()
        UpdateTextBox()
        Splash.timer = 0

    End Sub

    ''' <summary>
    ''' Sets every meter's Value to 0 and its Text to empty. The array lists the same sixteen meters
    ''' as cannectionState.
    ''' </summary>
    Private Sub ResetDigitalMeters()
        Dim panelMeterName() As AdvancedHMIControls.DigitalPanelMeter = {DigitalPanelMeter1, DigitalPanelMeter2, DigitalPanelMeter3, DigitalPanelMeter4, DigitalPanelMeter5, DigitalPanelMeter6, DigitalPanelMeter7, DigitalPanelMeter8, DigitalPanelMeter9, DigitalPanelMeter10, DigitalPanelMeter11, DigitalPanelMeter12, DigitalPanelMeter13, DigitalPanelMeter14, DigitalPanelMeter15, DigitalPanelMeter16}
        For i As Integer = 0 To panelMeterName.Length - 1
            panelMeterName(i).Value = 0
            panelMeterName(i).Text = ""
        Next
    End Sub
    ''' <summary>
    ''' Clears lblNumberOfPageForAnalogInput and then writes Num into it. Num is passed ByRef but is
    ''' never changed.
    ''' </summary>
    Private Sub ShowPageNumber(ByRef Num As Integer)
        lblNumberOfPageForAnalogInput.Text = ""
        lblNumberOfPageForAnalogInput.Text = Num.ToString
    End Sub
End Class
