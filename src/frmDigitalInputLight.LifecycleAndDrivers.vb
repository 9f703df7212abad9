' Runs the lifecycle of a form that shows digital inputs read over Modbus, through either an RTU
' serial driver or a TCP driver chosen by _connectionType. On load it reads the data file,
' configures the chosen driver from the main form's port or IP settings, binds all sixteen
' BasicLabel displays to that driver, draws page 1 and starts ConnectionTimer. The poll interval
' comes from cmbTime, whose index HidenHomeButton sets according to SetingOrMainForm. Label text
' changes go to SetBasicLabel, and closing stops both timers, may hand control back to MainForm,
' and writes a log entry.
Imports MfgControl.AdvancedHMI.Drivers
Imports MfgControl.AdvancedHMI.Drivers.Modbus
Imports MfgControl.AdvancedHMI.Drivers.Modbus.RTU
Imports MfgControl.AdvancedHMI.Controls
Imports System.IO.Ports

Partial Public Class frmDigitalInputLight
    Inherits System.Windows.Forms.Form

    Private NumberOfLabel As Integer

    Private Sub HandleVisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' The first VisibleChanged only sets _hasLoaded; each later change reconfigures the active
        ' driver with an empty port name or IP address and station 247, then passes the form's
        ' components to StopComsOnHidden.
        If _hasLoaded Then
            If _connectionType = StringTable.GetString(3136) Then
                ModbusRtuComInti("", Convert.ToInt32(MainForm.cmbBaudRate.Text), MainForm.setParity(MainForm.cmbParity.Text), MainForm.setStopBits(MainForm.cmbStopBits.Text), Convert.ToInt32(MainForm.cmbDatabits.Text), 247)
            Else
                ModbusTCP_IPInti(502, "", 247)
            End If
            AdvancedHMIDrivers.Utilities.StopComsOnHidden(_components, Me)
        Else
            _hasLoaded = True
        End If
    End Sub

    Private Sub HandleFormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' When the form was opened on the path that hid MainForm (the same string table entry
        ' HidenHomeButton checks), closing restarts MainForm's ConnectionTimer and shows it again;
        ' otherwise only this form's timers stop.
        If SetingOrMainForm = StringTable.GetString(12464) Then
            TimerForScan.Stop()
            ConnectionTimer.Stop()
            'Start Timer in mainform
            If _connectionType = StringTable.GetString(3136) Then
                MainForm.ConnectionTimer.Start()
                MainForm.Show()
            Else
                MainForm.ConnectionTimer.Start()

                MainForm.Show()
            End If
        Else
            TimerForScan.Stop()
            ConnectionTimer.Stop()
        End If
        ' A log entry is written through WriteLogText with a close message from the string table,
        ' and Splash.timer is then set back to 0.
        _logDirectory = StringTable.GetString(24274)
        WriteLogText(_dataFilePath, _logDirectory)
        Splash.timer = 0
    End Sub

    Private Sub HandleLoad(sender As Object, e As EventArgs) Handles Me.Load

        ' The data file is loaded before any driver is touched, and the driver is configured
        ' before cannectionState binds the labels to it.
        LoadOrCreateDataFile()
        If _connectionType = StringTable.GetString(3136) Then
            ModbusRtuComInti(MainForm.cmbPorts.Text, Convert.ToInt32(MainForm.cmbBaudRate.Text), MainForm.setParity(MainForm.cmbParity.Text), MainForm.setStopBits(MainForm.cmbStopBits.Text), Convert.ToInt32(MainForm.cmbDatabits.Text), 247)
        Else
            ModbusTCP_IPInti(502, MainForm.txtIP.Text, 247)
        End If
        cannectionState(_connectionType)
        ShowPageButtons(DigitalInputCount)
        Button100.BackColor = Color.Green
        Me.Text = StringTable.GetString(24338) & _appVersion

        ConnectionTimer.Start()
        _currentPage = 1
        ShowPageLabels(_currentPage)
        SelectPage(StringTable.GetString(11174))
        ' This runs after the RTU setup's 1000 ms poll rate, so when it changes cmbTime's index,
        ' HandleTimeSelected replaces that rate with 2000 or 3000 ms.
        HidenHomeButton(SetingOrMainForm)
        _logDirectory = StringTable.GetString(24370)
        WriteLogText(_dataFilePath, _logDirectory)
        Splash.timer = 0
    End Sub

    Private Sub HandleExitClick(sender As Object, e As EventArgs) Handles btnHome.Click
        Me.Close()
        Splash.timer = 0
    End Sub

    'Rtu Configuration 
    Public Sub ModbusRtuComInti(portName As String, baudRate As Integer, parity As Parity, stopBits As StopBits, dataBits As Integer, stationAddress As Integer)

        ' Each setting goes through a cast to ModbusRTU, so Modbus must hold that driver type or
        ' the cast throws InvalidCastException.
        CType(Me.Modbus, ModbusRTU).PortName = portName
        CType(Me.Modbus, ModbusRTU).BaudRate = baudRate
        CType(Me.Modbus, ModbusRTU).DataBits = dataBits
        ' CByte throws OverflowException for an address outside 0 to 255; the callers here pass
        ' 247.
        CType(Me.Modbus, ModbusRTU).StationAddress = CByte(stationAddress)

        CType(Me.Modbus, ModbusRTU).Parity = parity

        CType(Me.Modbus, ModbusRTU).StopBits = stopBits
        ' Subscriptions stay enabled and polling starts at 1000 ms until SetTimeForTimer sets
        ' another rate.
        CType(Me.Modbus, DriverBase).PollRateOverride = 1000
        CType(Me.Modbus, DriverBase).DisableSubscriptions = False

    End Sub
    'TCP_IP Configuration
    Public Sub ModbusTCP_IPInti(port As UShort, IPAdress As String, UnitId As String)

        CType(Me.ModbusTCP, Drivers.ModbusTCP).TcpipPort = port
        Me.ModbusTCP.IPAddress = IPAdress
        ' UnitId arrives as a string, so the callers' integer 247 is converted to text and back;
        ' non-numeric text or a value above 255 makes CByte throw.
        CType(Me.ModbusTCP, Drivers.ModbusTCP).UnitId = CByte(UnitId)

    End Sub

    Public Sub HidenHomeButton(ByVal Where As String)

        ' The two cases either lock the Home button or hide MainForm, and each picks a default
        ' poll interval index; any other value changes nothing.
        Select Case Where
            Case StringTable.GetString(12464)
                btnHome.Enabled = True
                cmbTime.SelectedIndex = 0

                MainForm.Hide()

            Case StringTable.GetString(12548)
                btnHome.Enabled = False
                cmbTime.SelectedIndex = 1


        End Select
    End Sub

    Public Sub cannectionState(type As String)

        Dim ControlsLabel() As Global.AdvancedHMIControls.BasicLabel = {BasicLabel1, BasicLabel2, BasicLabel3, BasicLabel4, BasicLabel5, BasicLabel6, BasicLabel7, BasicLabel8, BasicLabel9, BasicLabel10, BasicLabel11, BasicLabel12, BasicLabel13, BasicLabel14, BasicLabel15, BasicLabel16}

        ' All sixteen labels are bound to one driver, the RTU one in this branch and the TCP one
        ' otherwise, so the form reads from one source at a time.
        If type = StringTable.GetString(3136) Then
            For i As Integer = 0 To ControlsLabel.Length - 1
                ControlsLabel(i).ComComponent = CType(Modbus, IComComponent)
            Next

        Else
            For i As Integer = 0 To ControlsLabel.Length - 1
                ControlsLabel(i).ComComponent = CType(ModbusTCP, IComComponent)
            Next
        End If
    End Sub


    Private Sub HandleTimeSelected(sender As Object, e As EventArgs) Handles cmbTime.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected; that case is skipped, so SetTimeForTimer
        ' only receives 0 or above.
        If cmbTime.SelectedIndex > -1 Then
            Dim Index As Integer = cmbTime.SelectedIndex
            SetTimeForTimer(Index)
        End If
        Splash.timer = 0
    End Sub
    Public Sub SetTimeForTimer(Name As Integer)
        ' Both drivers get the same rate whichever is active; indexes 0 to 3 give 2000 to 5000 ms
        ' in 1000 ms steps (index 2 gives 4000 ms), and any other index leaves the rates
        ' unchanged.
        Select Case Name
            Case 0
                CType(Modbus, DriverBase).PollRateOverride = 2000
                CType(ModbusTCP, DriverBase).PollRateOverride = 2000
            Case 1
                CType(Modbus, DriverBase).PollRateOverride = 3000
                CType(ModbusTCP, DriverBase).PollRateOverride = 3000
            Case 2
                CType(Modbus, DriverBase).PollRateOverride = 4000
                CType(ModbusTCP, DriverBase).PollRateOverride = 4000
            Case 3
                CType(Modbus, DriverBase).PollRateOverride = 5000
                CType(ModbusTCP, DriverBase).PollRateOverride = 5000
        End Select
    End Sub
    Private Sub ShowPageLabels(ByRef PageNumber As Integer)


        Dim L() As Label = {Label200, Label201, Label202, Label203, Label204, Label205, Label206, Label207, Label208, Label209, Label210, Label211, Label212, Label213, Label214, Label215}
        Dim P() As Panel = {Panel1000, Panel1001, Panel1002, Panel1003, Panel1004, Panel1005, Panel1006, Panel1007, Panel1008, Panel1009, Panel1010, Panel1011, Panel1012, Panel1013, Panel1014, Panel1015}

        ' Page N starts at (N - 1) * PageSize. With PageSize 16, page 2 numbers its slots 16 to
        ' 31. Any slot whose index reaches DigitalInputCount is hidden, so the last page can be partly
        ' empty. There are always 16 slots, so pages line up with each other only when PageSize is
        ' 16.
        Dim Index As Integer = (PageNumber * PageSize - PageSize)
        For i As Integer = 0 To L.Length - 1
            ' Example with DigitalInputCount 20 on page 2: slots 0 to 3 show 16 to 19, and slots 4
            ' to 15 are hidden.
            If Index < DigitalInputCount Then
                P(i).Visible = True
                L(i).Text = Index.ToString
            Else
                P(i).Visible = False

            End If
            Index += 1
        Next
    End Sub

    Private Sub HandleLabelTextChanged(sender As Object, e As EventArgs) Handles BasicLabel3.TextChanged, BasicLabel5.TextChanged, BasicLabel16.TextChanged, BasicLabel13.TextChanged, BasicLabel12.TextChanged, BasicLabel11.TextChanged, BasicLabel10.TextChanged, BasicLabel9.TextChanged, BasicLabel8.TextChanged, BasicLabel7.TextChanged, BasicLabel6.TextChanged, BasicLabel4.TextChanged, BasicLabel2.TextChanged, BasicLabel14.TextChanged, BasicLabel15.TextChanged, BasicLabel1.TextChanged
        ' DirectCast holds because only the sixteen BasicLabel TextChanged events are wired to
        ' this handler; the control's Name and new Text are passed on so SetBasicLabel can tell
        ' the labels apart.
        Dim BasicLabel As AdvancedHMIControls.BasicLabel = DirectCast(sender, AdvancedHMIControls.BasicLabel)
        SetBasicLabel(BasicLabel.Name, BasicLabel.Text)

    End Sub


End Class
