' Gates the calibration, import/export, settings and digital-output screens behind user and
' password checks, blinks an error label, writes a timestamped text log, keeps the serial and
' network settings file, and detects the connected device model. Each login click checks the
' chosen user name, passes the password to a validator, then makes its panel's label the blink
' target and starts the label timer. EnsureConfigFile and UpdateComboBox load the settings file
' into the controls, and UpdateTextincloseform writes them back in the same order. GoRead fills
' _pendingWrites from the device, and Compear matches it against four reference lists.
Imports System.IO
Imports System.Threading


Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Only the one accepted user name is handled, and any other name changes nothing.
    ''' _calibrationLoginAttempts counts wrong passwords and is not reset on success. After three
    ''' failures (0→1→2→3) a fourth try is refused before the password is compared.
    ''' </summary>
    Private Sub ValidateCalibrationLogin(ByRef password As String, ByRef userName As String)

        Select Case userName
            Case "SLC5001WIZ1412-BJ"
                If _calibrationLoginAttempts >= 3 Then
                    lblLoginCalibrationError.Text = "InValid user"
                Else
                    If password = _calibrationPassword Then
                        panlcalibration.Visible = False
                        Dim Comport = cmbPorts.Text
                        btnCallibration.Cursor = Cursors.AppStarting
                        Dim frmmCa As New frmCalibration()

                        ' Polling stops and the session login fields are cleared before the dialog
                        ' opens. Nothing here restarts the poll timer.
                        GetPollTimer().Stop()
                        _activeUserName = ""
                        _activeAccessLevel = "216"
                        _calibrationPassword2 = "No"
                        Me.TimeOfPassWordForSetting = "No"
                        _lastLoginLevel = "No"
                        _activeLoginLevel = "No"
                        ' ShowDialog blocks until the calibration form closes, so the window
                        ' toggle and cursor reset run only afterwards.
                        frmmCa.ShowDialog()
                        Me.WindowState = FormWindowState.Minimized
                        btnCallibration.Cursor = System.Windows.Forms.Cursors.Default
                        Me.WindowState = FormWindowState.Normal

                    Else
                        _calibrationLoginAttempts = _calibrationLoginAttempts + 1
                        lblLoginCalibrationError.Text = "Invalid user or password"

                    End If
                End If
        End Select


    End Sub
    ''' <summary>
    ''' Follows the calibration flow, but the expected password is the text of lbPasswordLevel2 and
    ''' failures are counted in _aiOffset, which blocks further tries once it reaches 3.
    ''' </summary>
    Private Sub ValidateExportLogin(ByRef password As String, ByRef userName As String)
        Select Case userName
            Case "MFG"
                If _aiOffset >= 3 Then
                    LblImAndEx.Text = "InValid user"
                Else
                    If lbPasswordLevel2.Text = password Then
                        panluserAndPassExport.Visible = False
                        Dim Comport = cmbPorts.Text
                        btnImport_Export.Cursor = Cursors.AppStarting
                        Dim frmmCa As New frmImportAndExpourt()

                        GetPollTimer().Stop()
                        _activeUserName = ""
                        _activeAccessLevel = "216"
                        _lastLoginLevel = "No"
                        Me.TimeOfPassWordForSetting = "No"
                        _activeLoginLevel = "No"
                        frmmCa.ShowDialog()
                        Me.WindowState = FormWindowState.Minimized
                        btnImport_Export.Cursor = System.Windows.Forms.Cursors.Default
                        Me.WindowState = FormWindowState.Normal
                    Else
                        _aiOffset = _aiOffset + 1
                        LblImAndEx.Text = "Invalid user or password"
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Only the listed user name reaches CheckDigitalOutputPassword. Either way, lblError becomes
    ''' the blink target, so whatever message was set ends up flashing.
    ''' </summary>
    Private Sub OnUserLoginClick(sender As Object, e As EventArgs) Handles btnLogin.Click
        Splash.timer = 0
        If cmbUser.Text = "Quavito" Then

            CheckDigitalOutputPassword(txtPass.Text, cmbUser.Text)
            _activeErrorLabel = lblError
            GetTimerForLabel().Start()
        Else
            lblError.Text = "Invlaid user"
            _activeErrorLabel = lblError
            GetTimerForLabel().Start()
        End If
    End Sub
    ''' <summary>
    ''' Clears whichever label last blinked, which may belong to a different login panel than this
    ''' one.
    ''' </summary>
    Private Sub OnUserLoginCancel(sender As Object, e As EventArgs) Handles btnCancel.Click
        Splash.timer = 0
        panlLoginDigitalOutputLogin.Visible = False
        GetTimerForLabel().Stop()
        _activeErrorLabel.Text = ""
        txtPass.Text = ""
    End Sub
    Private Sub OnSettingLoginClick(sender As Object, e As EventArgs) Handles btnLoginSettingLogin.Click
        Splash.timer = 0
        If cmbSettingLogin.Text = "MFG" Then

            CheckSettingPassword(txtSettingLogin.Text, cmbSettingLogin.Text)
            _activeErrorLabel = lblSettingError
            GetTimerForLabel().Start()
        Else
            lblSettingError.Text = "Invlaid user"
            _activeErrorLabel = lblSettingError
            GetTimerForLabel().Start()
        End If
    End Sub
    Private Sub OnSettingLoginCancel(sender As Object, e As EventArgs) Handles btnCancelSettingLogin.Click
        Splash.timer = 0
        panlSettingLogin.Visible = False
        GetTimerForLabel().Stop()
        _activeErrorLabel.Text = ""
        txtSettingLogin.Text = ""
    End Sub


    Private Sub OnCalibrationLoginClick(sender As Object, e As EventArgs) Handles btnLogincalibration.Click
        Splash.timer = 0
        If cmbLogincalibration.Text = "SLC5001WIZ1412-BJ" Then
            ValidateCalibrationLogin(txtLogincalibration.Text, cmbLogincalibration.Text)
            _activeErrorLabel = lblLoginCalibrationError
            GetTimerForLabel().Start()
        Else
            lblLoginCalibrationError.Text = "Invlaid user"
            _activeErrorLabel = lblLoginCalibrationError
            GetTimerForLabel().Start()
        End If
    End Sub
    Private Sub OnCalibrationLoginCancel(sender As Object, e As EventArgs) Handles btnCancelLogincalibration.Click
        Splash.timer = 0
        panlcalibration.Visible = False
        GetTimerForLabel().Stop()
        _activeErrorLabel.Text = ""
        txtLogincalibration.Text = ""
    End Sub

    Private Sub OnExportLoginClick(sender As Object, e As EventArgs) Handles btnLoginForExport.Click
        Splash.timer = 0
        If cmbUserForExport.Text = "MFG" Then
            ValidateExportLogin(txtPassForExport.Text, cmbUserForExport.Text)
            _activeErrorLabel = LblImAndEx
            GetTimerForLabel().Start()
        Else
            LblImAndEx.Text = "Invlaid user"
            _activeErrorLabel = LblImAndEx
            GetTimerForLabel().Start()
        End If
    End Sub
    Private Sub OnExportLoginCancel(sender As Object, e As EventArgs) Handles btnCancelForExport.Click
        Splash.timer = 0
        panluserAndPassExport.Visible = False
        GetTimerForLabel().Stop()
        _activeErrorLabel.Text = ""
        txtPassForExport.Text = ""
    End Sub

    ''' <summary>
    ''' Clicking the menu area hides every login panel at once but leaves their fields and the blink
    ''' timer as they are.
    ''' </summary>
    Private Sub panelMenu_Click(sender As Object, e As EventArgs) Handles panelMenu.Click
        panlcalibration.Visible = False
        panlLoginDigitalOutputLogin.Visible = False
        panlSettingLogin.Visible = False
        panluserAndPassExport.Visible = False
    End Sub


    ''' <summary>
    ''' Locks all navigation controls, the modem selector and the window menu; this method never
    ''' re-enables them.
    ''' </summary>
    Public Sub RunExportAndImport()
        Me.btnDigitalInput.Enabled = False
        Me.btnDigitaloutput.Enabled = False
        Me.btnAnalogInput.Enabled = False
        Me.btnSetting.Enabled = False
        Me.btnCallibration.Enabled = False
        Me.btnConnect.Enabled = False
        Me.btnImport_Export.Enabled = False
        Me.cmbModem.Enabled = False
        Me.windowsMenu.Enabled = False
    End Sub



    ''' <summary>
    ''' _commandCounter alternates 0 and 1, so the label shows on one tick and hides on the next.
    ''' The timer stops only on a hiding tick while _errorBlinkCount equals 12, which leaves the
    ''' label hidden.
    ''' </summary>
    Private Sub OnBlinkTimerTick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerForLabel.Tick
        If Me._commandCounter = 0 Then
            Me._activeErrorLabel.Visible = True
            Me._commandCounter = (Me._commandCounter + 1)
        ElseIf (Me._commandCounter = 1) Then
            Me._activeErrorLabel.Visible = False
            Me._commandCounter = 0
            If (Me._errorBlinkCount = 12) Then
                GetTimerForLabel().Stop()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Path is joined to LogFileName with no separator, so it must end with one. File.Create
    ''' empties an existing log, and disposing the stream releases the handle at once.
    ''' </summary>
    Public Sub GenerateLogginFile(ByVal Path As String)
        If Not Directory.Exists(Path) Then
            Directory.CreateDirectory(Path)
        End If
        Dim F = File.Create(Path & LogFileName)
        F.Dispose()
    End Sub
    ''' <summary>
    ''' Refreshes the timestamp and then appends one line. Append mode creates the file if it is
    ''' missing, and the writer is closed after each call.
    ''' </summary>
    Public Sub WriteLogText(ByVal Path As String, ByVal value As String)
        GetTimeAndDate()

        Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path + LogFileName, True)
        objWriter.WriteLine(_currentTimestamp & value)

        objWriter.Close()
    End Sub
    ''' <summary>
    ''' The hh specifier gives a 12-hour clock and the format has no AM/PM marker.
    ''' </summary>
    Public Sub GetTimeAndDate()
        _currentTimestamp = DateTime.Now.ToString(" Date: MM-dd-yyyy[hh:mm:ss] : ")
    End Sub


    ''' <summary>
    ''' addr must parse as a 32-bit integer or Convert.ToInt32 throws. The logged address is
    ''' relative to 40001, so "40010" is logged as Address: 9.
    ''' </summary>
    Private Sub LogRegisterValue(ByRef addr As String, ByRef val As String)
        Dim prefix As String = "W   Address: "
        Call WriteLogText(Me._logCategory, (prefix & (Convert.ToInt32(addr) - 40001).ToString & " Value:" & val))
    End Sub
    ''' <summary>
    ''' Uses the same address arithmetic as LogRegisterValue, with an " Export Write " tag in front.
    ''' </summary>
    Private Sub LogRegisterMessage(ByRef addr As String, ByRef val As String)
        Dim prefix As String = "W   Address: "
        Call WriteLogText(Me._logCategory, " Export Write " & prefix & (Convert.ToInt32(addr) - 40001).ToString & " Value:" & val)
    End Sub

    ''' <summary>
    ''' CreatFolder joins "Sql" to the Repository path with no separator. When the settings file is
    ''' missing, it is created with seven defaults in the order UpdateComboBox reads: port, baud
    ''' rate, data bits, parity, stop bits, IP and the toolbar flag.
    ''' </summary>
    Public Sub EnsureConfigFile()
        If Not Directory.Exists(_configFolderPath) Then
            CreatFolder(Directory.GetCurrentDirectory & "\Repository", "Sql")
        End If
        If File.Exists(_configFolderPath & _comPortSelected) Then
            Me.LoadConfigLines((_configFolderPath & _comPortSelected))
            UpdateComboBox()
        Else
            Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter((_configFolderPath & _comPortSelected), True)
            objWriter.WriteLine("COM1")
            objWriter.WriteLine("9600")
            objWriter.WriteLine("8")
            objWriter.WriteLine("None")
            objWriter.WriteLine("One")
            ' A single space keeps the IP slot as its own line, so the toolbar flag stays at index
            ' 6.
            objWriter.WriteLine(" ")
            objWriter.WriteLine("Yes")
            objWriter.Close()
            Me.LoadConfigLines((_configFolderPath & _comPortSelected))
            UpdateComboBox()
        End If

    End Sub


    Public Sub CreatFolder(path As String, Name As String)
        Directory.CreateDirectory(path & Name)
    End Sub
    ''' <summary>
    ''' Clears first so a reload does not append to the old lines. A missing file makes the
    ''' StreamReader constructor throw.
    ''' </summary>
    Private Sub LoadConfigLines(ByVal path As String)
        _configLines.Clear()
        Dim objReader As New System.IO.StreamReader(path)
        While objReader.EndOfStream = False
            Me._configLines.Add(objReader.ReadLine())
        End While
        objReader.Close()

    End Sub

    ''' <summary>
    ''' Needs at least seven entries, or the indexing throws. Index 6 must be exactly "No" or "Yes";
    ''' any other value leaves the toolbar as it is.
    ''' </summary>
    Public Sub UpdateComboBox()
        cmbPorts.Text = _configLines(0)
        cmbBaudRate.Text = _configLines(1)
        cmbDatabits.Text = _configLines(2)
        cmbParity.Text = _configLines(3)
        cmbStopBits.Text = _configLines(4)
        txtIP.Text = _configLines(5)

        If _configLines(6) = "No" Then
            toolStrip.Visible = False
            toolBarToolStripMenuItem.CheckState = CheckState.Unchecked
            withoutToolBar()
        ElseIf _configLines(6) = "Yes" Then
            toolStrip.Visible = True
            toolBarToolStripMenuItem.CheckState = CheckState.Checked
            withToolBar()
        End If

    End Sub

    ''' <summary>
    ''' Writing an empty string truncates the file, then the append writer refills it in the order
    ''' UpdateComboBox reads back.
    ''' </summary>
    Public Sub UpdateTextincloseform()
        System.IO.File.WriteAllText(_configFolderPath & _comPortSelected, "")
        Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter((_configFolderPath & _comPortSelected), True)
        objWriter.WriteLine(cmbPorts.Text)
        objWriter.WriteLine(cmbBaudRate.Text)
        objWriter.WriteLine(cmbDatabits.Text)
        objWriter.WriteLine(cmbParity.Text)
        objWriter.WriteLine(cmbStopBits.Text)
        objWriter.WriteLine(txtIP.Text)
        If toolBarToolStripMenuItem.Checked = False Then
            objWriter.WriteLine("No")
        ElseIf toolBarToolStripMenuItem.Checked = True Then
            objWriter.WriteLine("Yes")
        End If
        objWriter.Close()
    End Sub

    ''' <summary>
    ''' Reads each address in _logEntries through the driver chosen by TypeOfConnection, with 50 ms
    ''' between reads, so _pendingWrites lines up index by index with _logEntries. Any exception is
    ''' swallowed: _pendingWrites keeps the values read before the failure and Compear is skipped.
    ''' </summary>
    Public Sub GoRead()
        _pendingWrites.Clear()
        Try
            If TypeOfConnection = "Ethernet" Then

                For index = 0 To Me._logEntries.Count - 1
                    _pendingWrites.Add(CType(ModbusRtu, MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Read(_logEntries(index)))
                    Thread.Sleep(50)
                Next
            Else

                For index = 0 To Me._logEntries.Count - 1
                    _pendingWrites.Add(CType(GetModbusTcpCom(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Read(_logEntries(index)))
                    Thread.Sleep(50)
                Next
            End If
            Compear()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The first reference list that fully matches sets the model name, so the order of the tests
    ''' decides between lists that share a prefix.
    ''' </summary>
    Public Sub Compear()
        If CompaerLists1(_pendingWrites, _diTypeNames) = True Then
            cmbModem.Text = "HMINV2000P_30"
        ElseIf CompaerLists1(_pendingWrites, _digitalOutputLabels) = True Then
            cmbModem.Text = "HMINV2000_30"
        ElseIf CompaerLists1(_pendingWrites, _aiTypeNames) = True Then
            cmbModem.Text = "hmin1500p"
        ElseIf CompaerLists1(_pendingWrites, _analogOutputLabels) = True Then
            cmbModem.Text = "hmin1500_30"
        Else
            cmbModem.Text = "Customers setting"
        End If
    End Sub
    ''' <summary>
    ''' Walks only the length of ListForRead and returns False at the first mismatch. List may be
    ''' longer, so {"A","B"} against {"A","B","C"} gives True, but a shorter List throws. An empty
    ''' ListForRead returns False.
    ''' </summary>
    Public Function CompaerLists1(ByRef ListForRead As List(Of String), ByRef List As List(Of String)) As Boolean
        Dim s1 As String = "False"
        For i = 0 To ListForRead.Count - 1
            If ListForRead(i) = List(i) Then
                s1 = "True"
            Else
                s1 = "False"
                i = ListForRead.Count
                Return False
            End If
        Next
        If s1 = "True" Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Reads fixed positions 5, 1 and 0, so _pendingWrites needs at least six entries. When
    ''' position 5 matches but the inner test matches neither value, cmbModem is left unchanged.
    ''' </summary>
    Public Sub CompaerLists()
        Dim s1 As String = "False"


        If _pendingWrites(5) = "SLC5001WIZ1412-BJ" Then

            If _pendingWrites(1) = "5" Then
                cmbModem.Text = "HMINV2000P_30"
            ElseIf _pendingWrites(1) = "SLC5001WIZ1412-BJ" Then
                cmbModem.Text = "HMINV2000_30"
            End If
        ElseIf _pendingWrites(5) = "5" Then
            If _pendingWrites(0) = "Order code" Then
                cmbModem.Text = "hmin1500p"
            ElseIf _pendingWrites(0) = "5" Then
                cmbModem.Text = "hmin1500_30"
            End If
        Else
            cmbModem.Text = "Customers setting"
        End If

        For index = 0 To Me._logEntries.Count - 1
            If _pendingWrites(index) = _diTypeNames(index) Then
                s1 = "True"
            Else
                s1 = "False"
                index = _logEntries.Count
            End If
        Next
        For index = 0 To Me._logEntries.Count - 1
            If _pendingWrites(index) = _digitalOutputLabels(index) Then
                s1 = "True"
            Else
                s1 = "False"
                index = _logEntries.Count
            End If
        Next
        For index = 0 To Me._logEntries.Count - 1
            If _pendingWrites(index) = _aiTypeNames(index) Then
                s1 = "True"
            Else
                s1 = "False"
                index = _logEntries.Count
            End If
        Next

        For index = 0 To Me._logEntries.Count - 1
            If _pendingWrites(index) = _analogOutputLabels(index) Then
                s1 = "True"
            Else
                s1 = "False"
                index = _logEntries.Count
            End If
        Next
        If s1 = "False" Then
        End If
    End Sub

    ''' <summary>
    ''' Loads a configuration only when _initStep is 1 and an item is actually selected.
    ''' </summary>
    Private Sub OnModemSelectionChanged(sender As Object, e As EventArgs) Handles cmbModem.SelectedIndexChanged
        If _initStep = 1 AndAlso cmbModem.SelectedIndex > -1 Then
            Me.SelectConfig((cmbModem.SelectedIndex))
        End If
    End Sub
    ''' <summary>
    ''' Indices 0–3 map to the same four lists that Compear tests, in the same order; any other
    ''' index does nothing.
    ''' </summary>
    Public Sub SelectConfig(ByRef index As Integer)
        Select Case index
            Case 0
                SelectConfig(_diTypeNames, Me._logEntries)

            Case 1
                SelectConfig(_digitalOutputLabels, Me._logEntries)

            Case 2
                SelectConfig(_aiTypeNames, Me._logEntries)

            Case 3
                SelectConfig(_analogOutputLabels, Me._logEntries)

        End Select
    End Sub
End Class
