' Connects the form to a Modbus device over either a serial RTU link or TCP, and keeps the
' connection controls in step with the link state. TypeOfConnection, copied from Splash when the
' form is built, selects the path: it decides which panel Load shows and which driver each handler
' configures. The connect button's text acts as the toggle: text equal to table entry 216 means
' connect, and ResetConnectionUi restores that text after a disconnect. A connect fills in the
' driver's settings and starts ToRight on a background thread, which watches
' lblSituationConnection for the success text for about five seconds. If that text does not
' appear, ToRight blanks the driver settings and re-enables the button.
Imports MfgControl.AdvancedHMI.Drivers
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Public MaxDi As Integer = 624
    Public MaxDo As Integer = 180
    Public MaxAi As Integer = 672
    Dim _pollTimeoutTicks As Integer = 0
    Dim _passwordLevel1Timeout As Integer = 2581
    Dim _passwordLevel2Timeout As Integer = 3014
    Public OpenWichePage As String = ""
    ''' <summary>
    ''' Read once when the form is constructed, so a later change to Splash.TypeOfConnection does
    ''' not reach this form.
    ''' </summary>
    Public TypeOfConnection As String = Splash.TypeOfConnection
    Public PortName As String = ""
    Dim _activeLoginLevel As String = StringTable.StringTable.GetString(194724)
    Public TimeOfPassWordForSetting As String = StringTable.StringTable.GetString(194724)
    Dim _lastLoginLevel As String = StringTable.StringTable.GetString(194724)
    Dim _calibrationPassword2 As String = StringTable.StringTable.GetString(194724)
    Dim _diOffset As Integer = 0
    Dim _calibrationLoginAttempts As Integer = 0
    Dim _aiOffset As Integer = 0
    Dim _analogOutputCount As Integer = 0
    Dim _dataFileName As String = StringTable.StringTable.GetString(194738)
    Dim _alarmFileName As String = StringTable.StringTable.GetString(194858)
    Dim _analogInputLimitMessage As String = StringTable.StringTable.GetString(194980)
    Dim _appVersion As String = Splash.Version
    Dim _calibrationPassword As String = StringTable.StringTable.GetString(30526)
    ''' <summary>
    ''' Formatted once at construction, so it holds the form's creation time rather than the time it
    ''' is read.
    ''' </summary>
    Dim _currentTimestamp As String = DateTime.Now.ToString(StringTable.StringTable.GetString(3308))
    Public LogFileName As String = Splash.LogFileName
    Public lblMaxAnalogOutOutChannal_Text As String = ""

    Dim _animationThread As New System.Threading.Thread(AddressOf ToRight)
    Dim _blinkCounter As Integer = 0
    Dim _blinkLimit As Integer = 0
    Dim _activeUserName As String = ""
    Dim _activeAccessLevel As String = StringTable.StringTable.GetString(216)
    Dim _connectionStatusText As String = StringTable.StringTable.GetString(195098)
    Dim _commandCounter As Integer = 0
    Dim _errorBlinkCount As Integer = 0
    Dim _activeErrorLabel As Label = lblError
    ''' <summary>
    ''' Both paths are built from the working directory at construction, so changing the current
    ''' directory later does not move them.
    ''' </summary>
    Dim _logCategory As String = Directory.GetCurrentDirectory & StringTable.StringTable.GetString(7042)
    Dim _configFolderPath As String = Directory.GetCurrentDirectory & StringTable.StringTable.GetString(7056)
    Dim _configLines As New List(Of String)
    Dim _comPortSelected As String = StringTable.StringTable.GetString(195122)

    ''' <summary>
    ''' Has seven slots, indices 0 through 6, all Nothing until filled.
    ''' </summary>
    Dim _availablePorts() As String = New String(6) {}

    Dim _diTypeNames As New List(Of String)(New String() {StringTable.StringTable.GetString(68), StringTable.StringTable.GetString(68), StringTable.StringTable.GetString(68), StringTable.StringTable.GetString(68), StringTable.StringTable.GetString(68), StringTable.StringTable.GetString(1258)})
    Dim _digitalOutputLabels As New List(Of String)(New String() {StringTable.StringTable.GetString(24436), StringTable.StringTable.GetString(1258), StringTable.StringTable.GetString(68), StringTable.StringTable.GetString(68), StringTable.StringTable.GetString(68), StringTable.StringTable.GetString(1258)})
    Dim _aiTypeNames As New List(Of String)(New String() {StringTable.StringTable.GetString(24436), StringTable.StringTable.GetString(1258), StringTable.StringTable.GetString(24442), StringTable.StringTable.GetString(1258), StringTable.StringTable.GetString(6618), StringTable.StringTable.GetString(68)})
    Dim _analogOutputLabels As New List(Of String)(New String() {StringTable.StringTable.GetString(68), StringTable.StringTable.GetString(1258), StringTable.StringTable.GetString(24442), StringTable.StringTable.GetString(1258), StringTable.StringTable.GetString(6618), StringTable.StringTable.GetString(68)})
    Dim _pendingWrites As New List(Of String)
    Dim _logEntries As New List(Of String)(New String() {StringTable.StringTable.GetString(195142), StringTable.StringTable.GetString(195156), StringTable.StringTable.GetString(195170), StringTable.StringTable.GetString(195184), StringTable.StringTable.GetString(195198), StringTable.StringTable.GetString(195212)})
    Dim _initStep As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The first VisibleChanged only records that the form has been shown. Every later visibility
    ''' change passes the components and the form to StopComsOnHidden.
    ''' </summary>
    Private Sub OnFormVisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If _hasBeenShown = True Then
            AdvancedHMIDrivers.Utilities.StopComsOnHidden(_components, Me)
        Else
            _hasBeenShown = True
        End If
    End Sub

    Private Overloads Sub OnFormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        For i As Integer = 0 To My.Application.OpenForms.Count - 1 Step 1
            Dim d As Form = My.Application.OpenForms.Item(i)
        Next
        ' The closing message is logged before UpdateTextincloseform runs.
        _connectionLogMessage = StringTable.StringTable.GetString(195226)

        WriteLogText(_logCategory, _connectionLogMessage)
        UpdateTextincloseform()

        ' Splash is shown again unless its TimeForClose equals table entry 195272.
        If Not Splash.TimeForClose = StringTable.StringTable.GetString(195272) Then
            Splash.Show()
        End If
    End Sub

    Private Sub OnFormLoad(sender As Object, e As EventArgs) Handles MyBase.Load


        ' The panel must be chosen first because the TCP branch also binds the labels to the TCP
        ' driver. After that, the config file is ensured and the splash is hidden.
        ShowConnectionPanel(TypeOfConnection)
        OpenWichePage = ""
        EnsureConfigFile()
        Splash.Hide()
        ' Minimizing and then restoring forces the window through a state change after Splash has
        ' been hidden.
        Me.WindowState = FormWindowState.Minimized
        Me.WindowState = FormWindowState.Normal
        Me.Text = StringTable.StringTable.GetString(195296) & _appVersion

        _connectionLogMessage = StringTable.StringTable.GetString(195322)
        WriteLogText(_logCategory, _connectionLogMessage)
        ' Serial ports are listed only for the serial type, which is the only mode that uses
        ' cmbPorts.
        If TypeOfConnection = StringTable.StringTable.GetString(3136) Then
            LoadComPorts()
        End If

    End Sub

    Private Sub ShowConnectionPanel(ByVal connectionType As String)

        ' In the serial branch no controls are rebound here. The TCP branch makes panlTcpIp
        ' visible and points the data labels at the TCP driver.
        If connectionType = StringTable.StringTable.GetString(3136) Then
            panlSerial.Visible = True
        Else
            panlTcpIp.Visible = True
            AssignComComponents()

        End If

    End Sub

    Private Sub OnConnectClick(sender As Object, e As EventArgs) Handles btnConnect.Click


        ' The combo text is copied in both modes, but only serial mode rejects an empty value.
        PortName = cmbPorts.Text
        Splash.timer = 0
        If PortName = "" And TypeOfConnection = StringTable.StringTable.GetString(3136) Then
            MessageBox.Show(StringTable.StringTable.GetString(195368))
            Exit Sub
        End If
        ' A button caption equal to entry 216 means no link is active, because ResetConnectionUi
        ' and ToRight set this caption on disconnect and on failure.
        If btnConnect.Text = StringTable.StringTable.GetString(216) Then
            _connectionStatusText = StringTable.StringTable.GetString(216)
            If TypeOfConnection = StringTable.StringTable.GetString(3136) Then

                Dim baudRate As Integer
                Dim dataBits As Integer
                ' Validating here means the same combo texts cannot make Convert.ToInt32 throw
                ' later on ToRight's failure path.
                If Not Integer.TryParse(cmbBaudRate.Text, baudRate) OrElse Not Integer.TryParse(cmbDatabits.Text, dataBits) Then
                    MessageBox.Show("Baud rate and data bits must be numbers.")
                    Exit Sub
                End If
                ' Connects as station address 247 using the parsed baud rate and data bits.
                ModbusRtuComInti(PortName, baudRate, setParity(cmbParity.Text), setStopBits(cmbStopBits.Text), dataBits, 247)
                ' The button stays disabled until ToRight re-enables it on failure, so a second
                ' thread cannot be started while one is waiting.
                btnConnect.Enabled = False

            Else
                ' Convert.ToInt32 throws a FormatException on non-numeric port text, and that
                ' exception is not caught here. The unit ID is passed as the text form of 247.
                ModbusTCP_IPInti(Convert.ToInt32(txtPort.Text), txtIP.Text, CStr(247))
                btnConnect.Enabled = False
            End If

            ' Turns off the cross-thread check for the application. ToRight hands its label,
            ' button and driver updates to the UI thread.
            System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
            ' A fresh thread is created for each attempt and kept in _connectionThread, so ToRight
            ' can end it with Abort.
            _connectionThread = New Threading.Thread(AddressOf ToRight)


            _connectionThread.IsBackground = True
            _connectionThread.Start()
        Else
            _connectionStatusText = StringTable.StringTable.GetString(195098)
            If TypeOfConnection = StringTable.StringTable.GetString(3136) Then
                ' The serial link is closed and the timer stopped before the driver is
                ' reconfigured, so no poll runs against the half-cleared settings.
                DirectCast(ModbusRtu, MfgControl.AdvancedHMI.Drivers.Modbus.RTU.ModbusRTU).CloseConnection()
                ConnectionTimer.Stop()
                ' Val returns 0 for non-numeric combo text instead of throwing. The empty port
                ' name and the station address from entry 195418 leave the driver without a usable
                ' port.
                ModbusRtuComInti("", Val(cmbBaudRate.Text), setParity(cmbParity.Text), setStopBits(cmbStopBits.Text), Val(cmbDatabits.Text), Convert.ToInt32(StringTable.StringTable.GetString(195418)))
                ResetConnectionUi()
                _connectionLogMessage = StringTable.StringTable.GetString(195428)
                WriteLogText(_logCategory, _connectionLogMessage)
            Else

                ConnectionTimer.Stop()
                ' On TCP disconnect the port is set to 500, the IP address is emptied and the unit
                ' ID is set to 248.
                ModbusTCP_IPInti(500, "", CStr(248))
                ResetConnectionUi()
                _connectionLogMessage = StringTable.StringTable.GetString(195428)
                WriteLogText(_logCategory, _connectionLogMessage)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on a background thread. It reads and writes controls only through Invoke, which blocks
    ''' until the UI thread has run the delegate.
    ''' </summary>
    Public Sub ToRight()
        Try
            ' Each pass shows four frames 250 ms apart, so one pass takes about one second and
            ' five passes take about five seconds.
            For i As Integer = 0 To 4
                If GetSituationText() = StringTable.StringTable.GetString(195466) Then
                    ' Setting i to 4 makes Next raise it to 5, which ends the loop. For example,
                    ' if the success text first appears during the pass with i = 2, the check at i
                    ' = 3 sees it and the loop exits without animating again.
                    i = 4
                Else
                    Me.Invoke(New MethodInvoker(Sub()
                                                    lblSituationConnection.ForeColor = Color.Red
                                                    lblSituationConnection.Text = StringTable.StringTable.GetString(195488)
                                                End Sub))
                    System.Threading.Thread.Sleep(250)
                    Me.Invoke(New MethodInvoker(Sub() lblSituationConnection.Text = StringTable.StringTable.GetString(195512)))
                    System.Threading.Thread.Sleep(250)
                    Me.Invoke(New MethodInvoker(Sub() lblSituationConnection.Text = StringTable.StringTable.GetString(195538)))
                    System.Threading.Thread.Sleep(250)
                    Me.Invoke(New MethodInvoker(Sub() lblSituationConnection.Text = StringTable.StringTable.GetString(195566)))
                    System.Threading.Thread.Sleep(250)
                End If
            Next
            ' Checked again after the loop, because the success text may have been set during the
            ' last pass's sleeps.
            If GetSituationText() = StringTable.StringTable.GetString(195466) Then
            Else
                Me.Invoke(New MethodInvoker(Sub()
                                                lblSituationConnection.ForeColor = Color.Red
                                                lblSituationConnection.Text = StringTable.StringTable.GetString(195596)
                                                ' The button is re-enabled before the driver is
                                                ' reset, so the user can retry.
                                                btnConnect.Enabled = True
                                            End Sub))
                If TypeOfConnection = StringTable.StringTable.GetString(3136) Then
                    Me.Invoke(New MethodInvoker(Sub()
                                                    ' Clears the serial driver the same way as a manual
                                                    ' disconnect and restores the connect caption. Both
                                                    ' steps run on the UI thread.
                                                    ModbusRtuComInti("", Convert.ToInt32(cmbBaudRate.Text), setParity(cmbParity.Text), setStopBits(cmbStopBits.Text), Convert.ToInt32(cmbDatabits.Text), Convert.ToInt32(StringTable.StringTable.GetString(195418)))
                                                    btnConnect.Text = StringTable.StringTable.GetString(216)
                                                End Sub))
                    ' Ends this thread itself. The catch clauses below do not handle
                    ' ThreadAbortException.
                    _connectionThread.Abort()
                Else
                    Me.Invoke(New MethodInvoker(Sub()
                                                    ModbusTCP_IPInti(500, "", CStr(248))
                                                    btnConnect.Text = StringTable.StringTable.GetString(216)
                                                End Sub))
                    _connectionThread.Abort()
                End If
            End If
        Catch ex As ObjectDisposedException
            ' MainForm was closed while waiting, so no label or button is left to update.
        Catch ex As InvalidOperationException
            ' Invoke throws this once the window handle is gone.
        End Try
    End Sub

    Private Function GetSituationText() As String
        ' The label is read through Invoke so a background thread gets the value as seen by the UI
        ' thread.
        Return CStr(Me.Invoke(New Func(Of String)(Function() lblSituationConnection.Text)))
    End Function

    Private Sub ResetConnectionUi()
        ' Restoring this caption is what makes the next click on btnConnect take the connect
        ' branch.
        btnConnect.Text = StringTable.StringTable.GetString(216)
        imgConnect.Image = App.Images.ImageResources.BitmapResource10()
        lblId.Value = ""
        lblSituationConnection.Text = StringTable.StringTable.GetString(195098)
        lblSituationConnection.ForeColor = Color.Red
        lblDI.Value = ""
        lblDO.Value = ""
        lblAI.Value = ""
        lblDI.ForeColor = Color.Black
        lblDO.ForeColor = Color.Black
        lblAI.ForeColor = Color.Black
        lblId.Value = ""
        lblRTUModel.Text = ""
        _activeUserName = ""
        ' Resets the access level to the same entry 216 it is given at construction.
        _activeAccessLevel = StringTable.StringTable.GetString(216)
        LabelDI.Visible = False
        LabelDO.Visible = False
        LabelAI.Visible = False
        imgRTU.Visible = False
        cmbModem.Visible = False
        lblModem.Visible = False

    End Sub

    Private Sub OnRefreshComPortsClick(sender As Object, e As EventArgs) Handles btnRefreshOfCom.Click
        LoadComPorts()
    End Sub

    ''' <summary>
    ''' Maps the combo text to a Parity value through the _parity field. A name that matches none of
    ''' the three cases leaves _parity unchanged, so the previous selection is returned.
    ''' </summary>
    Public Function setParity(ByVal parityName As String) As System.IO.Ports.Parity
        Select Case parityName
            Case StringTable.StringTable.GetString(5238)
                _parity = System.IO.Ports.Parity.None
            Case StringTable.StringTable.GetString(5360)
                _parity = System.IO.Ports.Parity.Odd
            Case StringTable.StringTable.GetString(5370)
                _parity = System.IO.Ports.Parity.Even
        End Select
        Return _parity
    End Function

    ''' <summary>
    ''' Works the same way as setParity: text that matches no case returns whatever _stopBits
    ''' already holds.
    ''' </summary>
    Public Function setStopBits(ByVal stopBitsName As String) As System.IO.Ports.StopBits
        Select Case stopBitsName
            Case StringTable.StringTable.GetString(5238)
                _stopBits = System.IO.Ports.StopBits.None
            Case StringTable.StringTable.GetString(5250)
                _stopBits = System.IO.Ports.StopBits.One
            Case StringTable.StringTable.GetString(5260)
                _stopBits = System.IO.Ports.StopBits.Two
            Case StringTable.StringTable.GetString(5270)
                _stopBits = System.IO.Ports.StopBits.OnePointFive
        End Select
        Return _stopBits
    End Function

    ''' <summary>
    ''' Writes every serial setting to the ModbusRtu driver and fixes the poll rate override at 1000
    ''' with subscriptions enabled. The disconnect and failure paths call it with an empty port name
    ''' to detach the driver.
    ''' </summary>
    Public Sub ModbusRtuComInti(ByVal serialPortName As String, ByVal baudRate As Integer, ByVal parity As System.IO.Ports.Parity, ByVal stopBits As System.IO.Ports.StopBits, ByVal dataBits As Integer, ByVal stationAddress As Integer)
        DirectCast(ModbusRtu, MfgControl.AdvancedHMI.Drivers.Modbus.RTU.ModbusRTU).PortName = serialPortName
        DirectCast(ModbusRtu, MfgControl.AdvancedHMI.Drivers.Modbus.RTU.ModbusRTU).BaudRate = baudRate
        DirectCast(ModbusRtu, MfgControl.AdvancedHMI.Drivers.Modbus.RTU.ModbusRTU).DataBits = dataBits
        DirectCast(ModbusRtu, MfgControl.AdvancedHMI.Drivers.Modbus.RTU.ModbusRTU).StationAddress = stationAddress
        DirectCast(ModbusRtu, MfgControl.AdvancedHMI.Drivers.Modbus.RTU.ModbusRTU).Parity = parity
        DirectCast(ModbusRtu, MfgControl.AdvancedHMI.Drivers.Modbus.RTU.ModbusRTU).StopBits = stopBits
        DirectCast(ModbusRtu, MfgControl.AdvancedHMI.Drivers.DriverBase).PollRateOverride = 1000
        DirectCast(ModbusRtu, MfgControl.AdvancedHMI.Drivers.DriverBase).DisableSubscriptions = False
    End Sub

    ''' <summary>
    ''' Sets the port, IP address and unit ID on the component that GetModbusTcpCom returns. The
    ''' port is a UShort, so an Integer argument passes through a narrowing conversion.
    ''' </summary>
    Public Sub ModbusTCP_IPInti(ByVal port As UShort, ByVal IPAdress As String, ByVal UnitId As String)
        DirectCast(GetModbusTcpCom(), MfgControl.AdvancedHMI.Drivers.ModbusTCP).TcpipPort = port
        GetModbusTcpCom().IPAddress = IPAdress
        DirectCast(GetModbusTcpCom(), MfgControl.AdvancedHMI.Drivers.ModbusTCP).UnitId = UnitId
    End Sub

    ''' <summary>
    ''' Binds both password-level controls and the four data labels to the TCP driver, so they read
    ''' through that connection instead of the serial one.
    ''' </summary>
    Private Sub AssignComComponents()

        panlTcpIp.Visible = True
        lbPasswordLevel2.ComComponent = GetModbusTcpCom()
        lbPasswordLevel1.ComComponent = GetModbusTcpCom()
        lblDI.ComComponent = GetModbusTcpCom()
        lblDO.ComComponent = GetModbusTcpCom()
        lblAI.ComComponent = GetModbusTcpCom()
        lblId.ComComponent = GetModbusTcpCom()
    End Sub

    Private Sub RefreshComPortsHandler()
        LoadComPorts()
    End Sub

    Public Sub LoadComPorts()
        Try
            ' Clearing the items and the text first means a port that has disappeared cannot stay
            ' selected.
            cmbPorts.Items.Clear()
            cmbPorts.Text = ""
            For Each s As String In My.Computer.Ports.SerialPortNames
                cmbPorts.Items.Add(s)
            Next
            ' With no ports found, the user is told and the list stays empty, so a serial connect
            ' will stop at the empty-port check.
            If cmbPorts.Items.Count <= 0 Then
                MessageBox.Show(StringTable.StringTable.GetString(5550))
                Exit Sub
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Chooses the connected view from lblId's text whenever lblDI's text changes. Text that
    ''' matches none of the four entries changes nothing.
    ''' </summary>
    Private Sub OnIdTextChanged(sender As Object, e As EventArgs) Handles lblDI.TextChanged
        Select Case lblId.Text
            Case StringTable.StringTable.GetString(5188)
                _ID = StringTable.StringTable.GetString(5188)
                ShowConnectedView()
            Case StringTable.StringTable.GetString(5194)
                _ID = StringTable.StringTable.GetString(5194)
                ShowConnectedViewLateCaption()
            Case StringTable.StringTable.GetString(24454)
                ' Unlike the other cases, this one does not assign _ID, so _ID keeps its earlier
                ' value.
                ShowConnectedViewCopy()
            Case StringTable.StringTable.GetString(4222)
                _ID = StringTable.StringTable.GetString(4222)
                ShowConnectedViewAltImage()
        End Select

    End Sub
End Class
