Imports System.IO
Imports System.Reflection
Imports AdvancedHMIControls
Imports MfgControl.AdvancedHMI.Drivers

''' <summary>
''' Splash's and MainForm's jobs. No test passes Splash's licence check: MainForm is shown as Splash's Go
''' shows it, through the program's default instance (My.Forms.MainForm), from the hidden default Splash.
''' Each test runs in a fresh working directory (the program keeps its files in and beside it).
''' </summary>
Public Class MainFormTests
    Implements IDisposable

    Private ReadOnly _oldDirectory As String = Directory.GetCurrentDirectory()
    Private ReadOnly _root As String = Path.Combine(Path.GetTempPath(), "mainform-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly _watch As New Timer With {.Interval = 100}
    ''' <summary>The messages the program showed and the forms it opened, in order.</summary>
    Private ReadOnly _seen As New List(Of String)
    Private ReadOnly _closing As New HashSet(Of Form)
    Private _answer As String = "OK"
    Private _main As MainForm

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(_root, "w"))
        Directory.SetCurrentDirectory(Path.Combine(_root, "w"))
        AddHandler _watch.Tick, AddressOf Watch
        AddHandler Application.ThreadException, AddressOf FormError
        _watch.Start()
    End Sub

    ''' <summary>The user: answers each message box with _answer and closes each form opened over MainForm.</summary>
    Private Sub Watch(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If TypeOf f Is MainForm OrElse TypeOf f Is Splash OrElse f.Disposing OrElse f.IsDisposed Then Continue For
            Dim message = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If message IsNot Nothing Then
                _seen.Add(CStr(message.GetValue(f)))
                Dim buttons = f.Controls.OfType(Of Button)()
                Dim answer = If(buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = _answer), buttons.First())
                answer.PerformClick()
            ElseIf TypeOf f Is frmActivation Then
                _seen.Add(f.GetType().Name)
                f.Dispose() ' closing it would end the test run
            Else
                If _closing.Add(f) Then _seen.Add(f.GetType().Name)
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>Errors of the forms MainForm opens (their own issues); without a handler Mono would close every form.</summary>
    Private Sub FormError(sender As Object, e As Threading.ThreadExceptionEventArgs)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _watch.Dispose()
        RemoveHandler Application.ThreadException, AddressOf FormError
        ' Dispose, not Close: closing MainForm shows Splash, whose first Load asks for the licence.
        If _main IsNot Nothing Then _main.Dispose()
        DefaultForm(Of Splash)().Dispose() ' the next test starts from a new Splash
        Directory.SetCurrentDirectory(_oldDirectory)
        Try
            Directory.Delete(_root, True)
        Catch ex As IOException
        End Try
    End Sub

    Private Shared Function Find(Of T As Control)(parent As Control, name As String) As T
        Return parent.Controls.Find(name, True).OfType(Of T)().First()
    End Function

    Private Shared Function Item(m As MainForm, name As String) As ToolStripItem
        Dim top = {"menuStrip", "toolStrip"}.SelectMany(Function(s) Find(Of ToolStrip)(m, s).Items.Cast(Of ToolStripItem)())
        Return top.Concat(top.OfType(Of ToolStripMenuItem)().SelectMany(Function(i) i.DropDownItems.Cast(Of ToolStripItem)())).First(Function(i) i.Name = name)
    End Function

    ''' <summary>A click where the control has no PerformClick (the combo box, the menu panel).</summary>
    Private Shared Sub Click(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>The choice on Splash (Serial or TCP/IP), then Go: MainForm.Show() on the default instance.</summary>
    Private Function ShowMain(serial As Boolean, Optional connectionType As String = Nothing) As MainForm
        Dim splash As Splash = DefaultForm(Of Splash)()
        Find(Of RadioButton)(splash, If(serial, "rbSerial", "rbTCP_IP")).Checked = True
        If connectionType IsNot Nothing Then splash.TypeOfConnection = connectionType
        _main = DefaultForm(Of MainForm)()
        _main.Show()
        Return _main
    End Function

    ''' <summary>Types the device's address and clicks Connect; the first click only sets the connect caption (a hidden string).</summary>
    Private Shared Sub ConnectTo(m As MainForm, port As Integer)
        Find(Of TextBox)(m, "txtIP").Text = "127.0.0.1"
        Find(Of TextBox)(m, "txtPort").Text = port.ToString()
        Find(Of Button)(m, "btnConnect").PerformClick()
        Find(Of Button)(m, "btnConnect").PerformClick()
    End Sub

    ''' <summary>
    ''' What lies behind the hidden id compare (OnIdTextChanged): the device's id label shows an id the code
    ''' knows (GetString(5188)), then the counts arrive.
    ''' </summary>
    Private Shared Sub DeviceAnswers(m As MainForm)
        Find(Of BasicLabel)(m, "lblId").Value = StringTable.GetString(5188)
        Find(Of BasicLabel)(m, "lblDO").Value = "8"
        Find(Of BasicLabel)(m, "lblAI").Value = "4"
        Find(Of BasicLabel)(m, "lblDI").Value = "16"
    End Sub

    Private Shared Function TcpDriver(m As MainForm) As String
        Dim driver = CType(Find(Of BasicLabel)(m, "lblId").ComComponent, ModbusTCP)
        Return driver.IPAddress & ":" & driver.TcpipPort & "/" & driver.UnitId
    End Function

    <Fact>
    Public Sub LicenceCheckRefusesAGivenFileAndAsksForAnother()
        ' A file whose pack (last line) is not 21, 30 or 90: the check empties it, logs and shows frmActivation again.
        Directory.CreateDirectory("Activate")
        File.WriteAllLines("Activate/RTU_Tester.txt", {"key", "location", "product", "2030-01-01", "9", "7"})
        Dim program = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MfgControlAdvancedHMI.exe")
        Dim start As New ProcessStartInfo("mono", """" & program & """") With {.UseShellExecute = False}
        start.EnvironmentVariables("MONO_IOMAP") = "all"
        Dim log = "Settings/Log_" & Date.Now.ToString("yyyy-MM-dd") & ".log"
        Using running = Process.Start(start)
            Dim refused = TestDevice.WaitFor(Function() File.Exists(log) AndAlso File.ReadAllText(log).Contains("Activation Key is Expired."), 20000)
            Dim asking = Not running.HasExited
            If asking Then running.Kill()
            Assert.True(refused)
            Assert.True(asking)
        End Using
        Assert.StartsWith(Date.Now.ToString("yyyy-MM-dd") & "Apllication Is Open.", File.ReadAllText(log).TrimStart(ChrW(&HFEFF)))
        Assert.Equal("", File.ReadAllText("Activate/RTU_Tester.txt"))
    End Sub

    <Fact>
    Public Sub IdleCounterClosesSplashAfterThirtyQuietMinutes()
        Using splash As New Splash()
            splash.timer = 28
            splash.timerForClose_Tick(Nothing, EventArgs.Empty)
            Find(Of RadioButton)(splash, "rbSerial").Checked = True
            Assert.Equal(0, splash.timer)
            Assert.Empty(_seen)
            splash.timer = 29
            splash.timerForClose_Tick(Nothing, EventArgs.Empty)
            Assert.Equal("CloseMessage", splash.TimeForClose)
            Assert.Equal({"This Windows Is automatically Closed."}, _seen)
            Assert.True(splash.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub GoShowsMainFormWithItsLabelsOnTheTcpDriver()
        Dim m = ShowMain(serial:=False)
        Assert.Equal(StringTable.GetString(195296) & "2.0.5.60", m.Text)
        Assert.True(Find(Of Panel)(m, "panlTcpIp").Visible)
        Assert.False(Find(Of Panel)(m, "panlSerial").Visible)
        Dim driver = Find(Of BasicLabel)(m, "lblId").ComComponent
        Assert.IsAssignableFrom(Of ModbusTCP)(driver)
        For Each name In {"lblDI", "lblDO", "lblAI", "lbPasswordLevel1", "lbPasswordLevel2"}
            Assert.Same(driver, Find(Of BasicLabel)(m, name).ComComponent)
        Next
    End Sub

    <Fact>
    Public Sub SerialConnectListsThePortsAndSetsTheRtuDriverToTheChosenOne()
        ' Splash's "Serial" is compared with a hidden string (GetString(3136)); behind it MainForm takes the serial path.
        Dim m = ShowMain(serial:=True, connectionType:=StringTable.GetString(3136))
        Dim ports = Find(Of ComboBox)(m, "cmbPorts")
        Dim names = IO.Ports.SerialPort.GetPortNames()
        Assert.True(Find(Of Panel)(m, "panlSerial").Visible)
        Assert.Equal(names, ports.Items.Cast(Of String)())
        Find(Of Button)(m, "btnRefreshOfCom").PerformClick()
        Assert.Equal(names, ports.Items.Cast(Of String)())
        Dim noPort = If(names.Length = 0, {StringTable.GetString(5550), StringTable.GetString(5550)}, New String() {})
        Dim connect = Find(Of Button)(m, "btnConnect")
        connect.PerformClick()
        Assert.Equal(noPort.Concat({StringTable.GetString(195368)}), _seen)
        If names.Length = 0 Then Return
        ports.SelectedIndex = 0
        Find(Of ComboBox)(m, "cmbBaudRate").SelectedItem = "38400"
        Find(Of ComboBox)(m, "cmbDatabits").SelectedItem = "7"
        ' The connect caption is a hidden string that the code's own ResetConnectionUi sets; a first click would
        ' get there through the serial disconnect, which parses a hidden station number.
        connect.Text = StringTable.GetString(216)
        connect.PerformClick()
        Dim driver = CType(Find(Of BasicLabel)(m, "lblId").ComComponent, MfgControl.AdvancedHMI.Drivers.Modbus.RTU.ModbusRTU)
        Assert.Equal({names(0), "38400", "7", "247", "1000"}, {driver.PortName, CStr(driver.BaudRate), CStr(driver.DataBits), CStr(driver.StationAddress), CStr(driver.PollRateOverride)})
        DeviceAnswers(m) ' ends ToRight, whose serial give-up would parse a hidden station number
    End Sub

    <Fact>
    Public Sub ConnectReachesTheDeviceAtTheTypedAddressAndGivesUpWithoutAKnownId()
        Using d As New TestDevice(0, "40001=5")
            Dim m = ShowMain(serial:=False)
            Dim splash As Splash = DefaultForm(Of Splash)()
            splash.timer = 29
            ConnectTo(m, d.Port)
            Assert.Equal(0, splash.timer)
            Dim connect = Find(Of Button)(m, "btnConnect")
            Assert.False(connect.Enabled)
            Assert.Equal("127.0.0.1:" & d.Port & "/247", TcpDriver(m))
            Assert.Equal("5", CType(Find(Of BasicLabel)(m, "lblId").ComComponent, ModbusTCP).Read("40001"))
            Dim status = Find(Of Label)(m, "lblSituationConnection")
            Assert.True(TestDevice.WaitFor(Function() status.Text = StringTable.GetString(195596), 10000))
            Assert.True(connect.Enabled)
            Assert.Equal(StringTable.GetString(216), connect.Text)
            Assert.Equal(":500/248", TcpDriver(m))
        End Using
    End Sub

    <Fact>
    Public Sub AKnownIdOpensThePagesAndDisconnectClosesThem()
        Using d As New TestDevice(0)
            Dim m = ShowMain(serial:=False)
            ConnectTo(m, d.Port)
            DeviceAnswers(m)
            Dim pages = {"btnDigitalInput", "btnDigitaloutput", "btnAnalogInput", "btnSetting", "btnCallibration", "btnImport_Export"}.Select(Function(n) Find(Of Button)(m, n)).ToList()
            Dim connect = Find(Of Button)(m, "btnConnect")
            Dim status = Find(Of Label)(m, "lblSituationConnection")
            Assert.Equal(StringTable.GetString(195466), status.Text)
            Assert.True(pages.All(Function(b) b.Enabled) AndAlso connect.Enabled AndAlso Item(m, "windowsMenu").Enabled AndAlso Item(m, "toolStripBtnEventLog").Enabled)
            Assert.Equal(StringTable.GetString(195098), connect.Text)
            Assert.Equal("127.0.0.1", File.ReadAllLines(Directory.GetCurrentDirectory() & StringTable.GetString(7056) & StringTable.GetString(195122))(5))
            connect.PerformClick()
            Assert.Equal(StringTable.GetString(195098), status.Text)
            Assert.True(pages.All(Function(b) Not b.Enabled) AndAlso Not Item(m, "windowsMenu").Enabled)
            Assert.Equal(StringTable.GetString(216), connect.Text)
            Assert.Equal(":500/248", TcpDriver(m))
        End Using
    End Sub

    <Fact>
    Public Sub LabelsShowTheDeviceWhileMainFormIsShownOnly()
        ' The labels' own addresses ("DO:3328", "E-306"...) are forms the driver can't take; the level-2
        ' password label is pointed at 400003, where frmDigitalOutputLight reads that password.
        Using d As New TestDevice(0, "40003=4321")
            Dim m = ShowMain(serial:=False)
            Dim password = Find(Of BasicLabel)(m, "lbPasswordLevel2")
            password.PLCAddressValue = "400003"
            ConnectTo(m, d.Port)
            Assert.True(TestDevice.WaitFor(Function() password.Text = "4321"))
            DeviceAnswers(m)
            m.Hide()
            d.Write("40003", "1111")
            TestDevice.WaitFor(Function() False, 2500)
            Assert.Equal("4321", password.Text)
            m.Show()
            Assert.True(TestDevice.WaitFor(Function() password.Text = "1111"))
        End Using
    End Sub

    <Fact>
    Public Sub EachLoginTakesOnlyItsOwnUserAndLocksAfterThreeWrongPasswords()
        Dim m = ShowMain(serial:=False)
        DeviceAnswers(m)
        ' Calibration (its password is hidden) and export (the device's level-2 password label) count and lock.
        For Each login In {({"btnCallibration", "panlcalibration", "cmbLogincalibration", "SLC5001WIZ1412-BJ", "txtLogincalibration", "btnLogincalibration", "lblLoginCalibrationError"}),
                           ({"btnImport_Export", "panluserAndPassExport", "cmbUserForExport", "MFG", "txtPassForExport", "btnLoginForExport", "LblImAndEx"})}
            Find(Of Button)(m, login(0)).PerformClick()
            Assert.True(Find(Of Panel)(m, login(1)).Visible)
            Dim user = Find(Of ComboBox)(m, login(2))
            Assert.Equal(login(3), user.Text)
            Dim password = Find(Of TextBox)(m, login(4))
            Dim error1 = Find(Of Label)(m, login(6))
            For i = 1 To 3
                password.Text = "x"
                Find(Of Button)(m, login(5)).PerformClick()
                Assert.Equal("Invalid user or password", error1.Text)
            Next
            ' The right password (the hidden one; the label's text, empty here), refused once locked.
            password.Text = If(login(0) = "btnCallibration", StringTable.GetString(30526), "")
            Find(Of Button)(m, login(5)).PerformClick()
            Assert.Equal("InValid user", error1.Text)
            user.SelectedIndex = 0
            Find(Of Button)(m, login(5)).PerformClick()
            Assert.Equal("Invlaid user", error1.Text)
        Next
        ' Digital output and settings take their user, then compare the page name with a hidden string: nothing more.
        For Each login In {({"btnDigitaloutput", "panlLoginDigitalOutputLogin", "cmbUser", "Quavito", "btnLogin", "lblError"}),
                           ({"btnSetting", "panlSettingLogin", "cmbSettingLogin", "MFG", "btnLoginSettingLogin", "lblSettingError"})}
            Find(Of Button)(m, login(0)).PerformClick()
            Assert.Equal(login(3), Find(Of ComboBox)(m, login(2)).Text)
            Find(Of Button)(m, login(4)).PerformClick()
            Assert.True(Find(Of Panel)(m, login(1)).Visible)
            Assert.Equal("", Find(Of Label)(m, login(5)).Text)
        Next
        Assert.Empty(_seen)
    End Sub

    <Fact>
    Public Sub AWrongUserBlinksTheErrorAndCancelClearsIt()
        Dim m = ShowMain(serial:=False)
        Find(Of Button)(m, "btnCallibration").PerformClick()
        Find(Of ComboBox)(m, "cmbLogincalibration").SelectedIndex = 0
        Find(Of TextBox)(m, "txtLogincalibration").Text = "x"
        Find(Of Button)(m, "btnLogincalibration").PerformClick()
        Dim error1 = Find(Of Label)(m, "lblLoginCalibrationError")
        Assert.Equal("Invlaid user", error1.Text)
        Assert.True(TestDevice.WaitFor(Function() Not error1.Visible, 3000))
        Assert.True(TestDevice.WaitFor(Function() error1.Visible, 3000))
        Find(Of Button)(m, "btnCancelLogincalibration").PerformClick()
        Assert.False(Find(Of Panel)(m, "panlcalibration").Visible)
        Assert.Equal("", error1.Text)
        Assert.Equal("", Find(Of TextBox)(m, "txtLogincalibration").Text)
    End Sub

    <Fact>
    Public Sub BoardProfileIsWrittenOnlyAfterTheUserConfirms()
        Dim m = ShowMain(serial:=False)
        DeviceAnswers(m)
        Dim modem = Find(Of ComboBox)(m, "cmbModem")
        Assert.True(modem.Visible)
        Click(modem)
        _answer = "No"
        modem.SelectedIndex = 1
        _answer = "Yes"
        modem.SelectedIndex = 2
        ' The profile's register addresses are hidden strings, so the writes fail: the error is shown and logged.
        Assert.Equal({"Are You Sure ??", "Are You Sure ??"}, _seen.Take(2))
        Assert.Equal(3, _seen.Count)
        Dim log = File.ReadAllText(Directory.GetCurrentDirectory() & StringTable.GetString(7042) & m.LogFileName)
        Assert.DoesNotContain("Board Slave", log)
        Assert.Contains("Board Master not selected", log)
        Assert.DoesNotContain("Board Master selected", log)
    End Sub

    <Fact>
    Public Sub PagesAndFeaturesOpenTheirForms()
        Using d As New TestDevice(0)
            Dim m = ShowMain(serial:=False)
            Find(Of TextBox)(m, "txtIP").Text = "127.0.0.1"
            Find(Of TextBox)(m, "txtPort").Text = d.Port.ToString()
            DeviceAnswers(m)
            Dim opened As New List(Of String)
            For Each name In {"btnDigitalInput", "btnDigitaloutput", "btnAnalogInput", "btnSetting", "btnCallibration", "btnImport_Export",
                              "DigitalInputsToolStripMenuItem", "DigitalOutputsToolStripMenuItem", "AnalogInputsToolStripMenuItem", "SettingsToolStripMenuItem",
                              "ColibrationToolStripMenuItem", "EventLogToolStripMenuItem", "ImportAndExportToolStripMenuItem", "toolStripBtnEventLog"}
                _seen.Clear()
                If name.StartsWith("btn") Then Find(Of Button)(m, name).PerformClick() Else Item(m, name).PerformClick()
                Dim panel = {"panlLoginDigitalOutputLogin", "panlSettingLogin", "panlcalibration", "panluserAndPassExport"}.FirstOrDefault(Function(p) Find(Of Panel)(m, p).Visible)
                opened.Add(If(panel, String.Join(",", _seen.Where(Function(s) s.StartsWith("frm")))))
                ' A form that fails while closing leaves MainForm hidden or disabled: that is the form's own issue.
                m.Enabled = True
                m.Show()
                Click(Find(Of Panel)(m, "panelMenu"))
            Next
            Assert.Equal({"frmDigitalInputLight", "panlLoginDigitalOutputLogin", "frmAnalogInputLight", "panlSettingLogin", "panlcalibration", "panluserAndPassExport",
                          "frmDigitalInputLight", "frmDigitalOutputLight", "frmAnalogInputLight", "frmSetting_TCPIP",
                          "frmCalibration", "frmEventLogTCPIP", "frmImportAndExpourt", "frmEventLogTCPIP"}, opened)
        End Using
    End Sub

    <Fact>
    Public Sub HelpItemsShowAboutAndTellWhatIsMissing()
        Dim m = ShowMain(serial:=False)
        Item(m, "aboutToolStripMenuItem").PerformClick()
        Item(m, "ToolStripButton1").PerformClick()
        Item(m, "UserManualToolStripMenuItem").PerformClick()
        Item(m, "toolStripBtnHelp").PerformClick()
        Assert.Equal({"About", "About", "User Manuel does'nt exist", "Event log file not found"}, _seen)
    End Sub

    <Fact>
    Public Sub EventLogAsksForAnIpAddressOnTcp()
        Dim m = ShowMain(serial:=False)
        Find(Of TextBox)(m, "txtIP").Text = ""
        Item(m, "toolStripBtnEventLog").PerformClick()
        Assert.Equal({"Veuillez choisir un Adresse IP  valid svp !"}, _seen)
    End Sub

    <Fact>
    Public Sub ExitSavesTheConnectionSettingsThatTheNextStartReadsBack()
        Dim m = ShowMain(serial:=False)
        ' First start: the default settings, each in its own box.
        Assert.Equal({"9600", "8", "None", "One", " "}, {Find(Of ComboBox)(m, "cmbBaudRate").Text, Find(Of ComboBox)(m, "cmbDatabits").Text, Find(Of ComboBox)(m, "cmbParity").Text, Find(Of ComboBox)(m, "cmbStopBits").Text, Find(Of TextBox)(m, "txtIP").Text})
        Find(Of TextBox)(m, "txtIP").Text = "127.0.0.2"
        Item(m, "toolBarToolStripMenuItem").PerformClick()
        Assert.False(Find(Of ToolStrip)(m, "toolStrip").Visible)
        Dim splash As Splash = DefaultForm(Of Splash)()
        ' The mark of a closing application keeps Splash hidden (it is compared with a hidden string).
        splash.TimeForClose = StringTable.GetString(195272)
        Try
            Item(m, "exitToolStripMenuItem").PerformClick()
        Finally
            splash.TimeForClose = Nothing
        End Try
        Assert.True(m.IsDisposed)
        m = ShowMain(serial:=False)
        Assert.Equal("127.0.0.2", Find(Of TextBox)(m, "txtIP").Text)
        Assert.False(Find(Of ToolStrip)(m, "toolStrip").Visible)
        Assert.False(CType(Item(m, "toolBarToolStripMenuItem"), ToolStripMenuItem).Checked)
    End Sub

End Class
