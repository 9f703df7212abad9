' Handles the main form's menu and toolbar actions: opening modal pages for inputs, outputs,
' settings, calibration, event log and import/export, showing the log and help files, switching
' between two fixed layouts, and writing a configuration to the device. TypeOfConnection, shared
' with the rest of the class, chooses between the serial path (ModbusRtu, frmSetting_Serial) and
' the TCP path (GetModbusTcpCom(), frmSetting_TCPIP). Most page openers hide all four login
' panels, stop ConnectionTimer, clear the active user, show the page modally, then restore the
' window. Protected pages first check a "True" flag and, if set, show a login panel instead of the
' page.
Imports System.IO
Imports System.Threading

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "  Max Digital Input Out"
#End Region
#Region "Max Analog Input"
#End Region
#Region "  Open Wiche Page "
#End Region
#Region " generals parameters "
#End Region

    ''' <summary>
    ''' Pairs ValueList(i) with PLCAddress(i), but the loop bound comes from _logEntries.Count, so
    ''' both lists need at least that many items. Any exception, including an index past a list's
    ''' end, ends the loop. It is logged and shown, and the method returns. Values already written
    ''' stay on the device. Any TypeOfConnection other than "Serial" takes the TCP branch.
    ''' </summary>
    Public Sub SelectConfig(ByRef ValueList As List(Of String), ByRef PLCAddress As List(Of String))
        Dim diaReuslt As DialogResult
        diaReuslt = MessageBox.Show("Are You Sure ??", "Valid Config", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If diaReuslt = DialogResult.Yes Then
            Try
                If TypeOfConnection = "Serial" Then
                    For i As Integer = 0 To _logEntries.Count - 1
                        ModbusRtu.Write(PLCAddress(i), ValueList(i))
                        ' The 50 ms pause runs on the calling thread, so 20 pairs add about one
                        ' second before the final write.
                        Thread.Sleep(50)
                    Next
                    ' This fixed write goes out only after every paired write succeeded, because
                    ' an exception skips it.
                    ModbusRtu.Write("Y44440", "1258")
                Else
                    For i As Integer = 0 To _logEntries.Count - 1
                        GetModbusTcpCom().Write(PLCAddress(i), ValueList(i))
                        Thread.Sleep(50)
                    Next
                    GetModbusTcpCom().Write("Y44440", "1258")
                End If
            Catch ex As Exception
                ' The log text uses cmbModem.Text as it reads at the moment of failure.
                WriteLogText(_logCategory, "Board " + cmbModem.Text + " not selected: " + ex.Message)
                MessageBox.Show(ex.Message)
                Return
            End Try

            ' This line is written only when the writes succeeded and the user answered Yes.
            WriteLogText(_logCategory, "Board " + cmbModem.Text + " selected")
        End If

    End Sub

    ''' <summary>
    ''' Runs on Click, not on a selection change, so opening the combo sets _initStep to 1 even if
    ''' the selection stays the same.
    ''' </summary>
    Private Sub SetLoginFlag(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbModem.Click
        _initStep = 1
    End Sub

    Private Sub OpenEventLog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolStripBtnEventLog.Click
#Region "  Event Log Traceability... "
        ' PortName is updated from the combo even when the checks below refuse to open the page.
        PortName = cmbPorts.Text
        ' Serial needs a port name, and "TCP / IP" needs a non-empty IP box. The match is on that
        ' exact string, so any other TypeOfConnection value passes both checks and opens the form.
        If (PortName = "" And TypeOfConnection = "Serial") Then
            MessageBox.Show("Veuillez d'abord choisir un port s'il vous plait !")
        ElseIf TypeOfConnection = "TCP / IP" And txtIP.Text = "" Then
            MessageBox.Show("Veuillez choisir un Adresse IP  valid svp !")
        Else
            Dim frmEventLogT As New frmEventLogTCPIP
            frmEventLogT.ShowDialog()
        End If
#End Region
    End Sub

    ''' <summary>
    ''' The log path is _logCategory followed by LogFileName. If that is relative, File.Exists
    ''' resolves it against the current directory. Process.Start then opens the file in the program
    ''' associated with its extension.
    ''' </summary>
    Private Sub OpenLogFile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolStripBtnLog.Click
#Region "  View Event Log"
        Dim path As String = Environment.CurrentDirectory
        Dim filename = _logCategory + LogFileName
        If File.Exists(filename) Then
            System.Diagnostics.Process.Start(filename)
        Else
            MessageBox.Show("Event log file not found")
        End If
#End Region
    End Sub

    Private Sub OpenManual(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolStripBtnHelp.Click
#Region "  Open User Manuel "
        Dim path As String
        path = Environment.CurrentDirectory

        ' The help file is looked for in Environment.CurrentDirectory, which is not always the
        ' executable's folder when the program is started from elsewhere.
        If (File.Exists(path & "\RTU Tester.chm")) Then
            System.Diagnostics.Process.Start(path & "\RTU Tester.chm")
        Else
            MessageBox.Show("Event log file not found")
        End If
#End Region
    End Sub

    Private Sub ShowAbout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
#Region "  About Software "
        Dim Aboutus As New About
        Aboutus.ShowDialog()
#End Region
    End Sub

    Private Sub HandleNoOp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles manageUsersToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Same lookup and behaviour as the toolbar log button, so a change to the log path belongs in
    ''' both handlers.
    ''' </summary>
    Private Sub OpenLogFileFromMenu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenLogFileToolStripMenuItem.Click
#Region "  View Event Log"
        Dim path As String = Environment.CurrentDirectory
        Dim filename = _logCategory + LogFileName
        If File.Exists(filename) Then
            System.Diagnostics.Process.Start(filename)
        Else
            MessageBox.Show("Event log file not found")
        End If
#End Region
    End Sub

    Private Sub ExitApplication(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitToolStripMenuItem.Click
#Region "  Exit Application "
        ' Close raises the form's closing events, so a closing handler elsewhere can still cancel
        ' the exit.
        Me.Close()
#End Region
    End Sub

    ''' <summary>
    ''' Setting CheckState to the value that matches Checked leaves Checked unchanged, so this
    ''' handler is not raised again.
    ''' </summary>
    Private Sub ToggleToolBar(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolBarToolStripMenuItem.CheckedChanged
#Region "  With or With out tool Bar "
        If toolBarToolStripMenuItem.Checked = True Then
            toolBarToolStripMenuItem.CheckState = CheckState.Checked
            Call withToolBar()

        ElseIf toolBarToolStripMenuItem.Checked = False Then
            toolBarToolStripMenuItem.CheckState = CheckState.Unchecked
            Call withoutToolBar()
        End If
#End Region
    End Sub

    ''' <summary>
    ''' Fixed pixel layout for the visible toolbar: the table starts at y=60 and is 633 high, so its
    ''' bottom edge sits at 693, as in the toolbar-free layout.
    ''' </summary>
    Public Sub withToolBar()
        toolStrip.Visible = True
        TableLayoutPanel.Location = New Point(0, 60)
        TableLayoutPanel.Size = New Size(1181, 633)
        panelMenu.Location = New Point(325, 3)
        panelMenu.Size = New Size(853, 627)
        panlButton.Location = New Point(31, 2)
        panlButton.Size = New Size(792, 618)
        panlConnection.Location = New Point(3, 3)
        panlConnection.Size = New Size(316, 627)
        Me.GroupBox1.Location = New Point(12, 0)
        Me.GroupBox1.Size = New Size(275, 350)
        GroupBox3.Location = New Point(12, 356)
        GroupBox3.Size = New Size(275, 259)
        ' Slot 6 of _configLines records the layout mode, "ButtonGetScanText" here and
        ' "ButtonGetScanLight" in withoutToolBar, so the list needs at least seven entries.
        _configLines(6) = "ButtonGetScanText"
    End Sub

    Public Sub withoutToolBar()
        toolStrip.Visible = False
        ' Without the toolbar the table moves up 30 px, to y=30, and grows by 30 px (633 to 663),
        ' so the bottom stays at 693.
        TableLayoutPanel.Location = New Point(0, 30)
        TableLayoutPanel.Size = New Size(1181, 663)
        panelMenu.Location = New Point(325, 33)
        panelMenu.Size = New Size(853, 657)
        ' Only panlButton's position changes here, so its size stays as withToolBar last set it,
        ' 792 × 618.
        panlButton.Location = New Point(31, 28)
        panlConnection.Location = New Point(3, 33)
        panlConnection.Size = New Size(316, 657)
        Me.GroupBox1.Location = New Point(12, 0)
        Me.GroupBox1.Size = New Size(275, 364)
        ' GroupBox3 ends at 641 (373 + 268) here, compared with 615 (356 + 259) in the toolbar
        ' layout.
        GroupBox3.Location = New Point(12, 373)
        GroupBox3.Size = New Size(275, 268)
        _configLines(6) = "ButtonGetScanLight"
    End Sub

    Private Sub OpenDigitalInput(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DigitalInputsToolStripMenuItem.Click

        ' Convert.ToInt32 throws if lblDI.Text is not an integer. A count equal to MaxDi is still
        ' allowed, so a label of 8 with MaxDi 8 opens the page.
        If (Convert.ToInt32(lblDI.Text) <= MaxDi) Then
            panlLoginDigitalOutputLogin.Visible = False
            panlcalibration.Visible = False
            panlSettingLogin.Visible = False
            panluserAndPassExport.Visible = False
            btnDigitalInput.Cursor = Cursors.AppStarting
            Dim selectedPort As String = cmbPorts.Text
            Dim frmDiL As New frmDigitalInputLight
            frmDiL.SetingOrMainForm = "MainForm"
            OpenWichePage = "Digital Input"
            ConnectionTimer.Stop()
            ' The active user is cleared before every unprotected page opens, whatever page was
            ' used before.
            _activeUserName = ""
            _activeAccessLevel = "NAN"
            frmDiL.ShowDialog()
            ' Minimizing then restoring leaves the main form in Normal state after the dialog
            ' closes, even if it was maximized before.
            WindowState = FormWindowState.Minimized
            btnDigitalInput.Cursor = Cursors.Default
            WindowState = FormWindowState.Normal
        Else
            ' Over the limit, the text held in _dataFileName is shown as the message.
            MessageBox.Show(_dataFileName)
        End If
    End Sub

    Private Sub OpenAnalogInput(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnalogInputsToolStripMenuItem.Click
#Region "Analog Input form Loading... "

        ' Same gate as digital inputs, with lblAI against MaxAi.
        If (Convert.ToInt32(lblAI.Text) <= MaxAi) Then
            panlLoginDigitalOutputLogin.Visible = False
            panlcalibration.Visible = False
            panlSettingLogin.Visible = False
            panluserAndPassExport.Visible = False
            Dim selectedPort As String = cmbPorts.Text
            btnAnalogInput.Cursor = Cursors.AppStarting
            Dim frmAiL As New frmAnalogInputLight
            frmAiL.SetingOrMainForm = "MainForm"
            OpenWichePage = "Analog Input"
            ConnectionTimer.Stop()
            _activeUserName = ""

            _activeAccessLevel = "NAN"
            frmAiL.ShowDialog()
            WindowState = FormWindowState.Minimized
            btnAnalogInput.Cursor = Cursors.Default
            WindowState = FormWindowState.Normal

        Else
            ' The over-limit message comes from _analogInputLimitMessage.
            MessageBox.Show(_analogInputLimitMessage)
        End If
#End Region
    End Sub

    Private Sub OpenDigitalOutput(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DigitalOutputsToolStripMenuItem.Click
#Region " Form Digital Output... "
        ' The label timer is stopped before the limit check, so it stops even when the page is
        ' refused.
        GetTimerForLabel().Stop()
        _activeErrorLabel = lblError
        If (Convert.ToInt32(lblDO.Text) <= MaxDo) Then
            ' The flag is compared as the string "True". When it matches, the login panel appears
            ' instead of the page, the first user is preselected, and Enter triggers btnLogin
            ' through AcceptButton. SelectedIndex 0 throws if cmbUser is empty.
            If _activeLoginLevel = "True" Then
                cmbUser.SelectedIndex = 0
                Me.AcceptButton = btnLogin
                panlLoginDigitalOutputLogin.Visible = True
                panlcalibration.Visible = False
                panlSettingLogin.Visible = False
                panluserAndPassExport.Visible = False
            Else
                panlLoginDigitalOutputLogin.Visible = False
                panlcalibration.Visible = False
                panlSettingLogin.Visible = False
                panluserAndPassExport.Visible = False
                Dim selectedPort As String = cmbPorts.Text
                btnDigitaloutput.Cursor = Cursors.AppStarting

                Dim frmDOL As New frmDigitalOutputLight
                frmDOL.SetingOrMainForm = "MainForm"
                OpenWichePage = "Digital Output"
                ConnectionTimer.Stop()
                _activeUserName = ""
                _activeAccessLevel = "NAN"
                frmDOL.ShowDialog()

                WindowState = FormWindowState.Minimized
                btnDigitaloutput.Cursor = Cursors.Default
                WindowState = FormWindowState.Normal
            End If

        Else
            ' Over the limit, the text held in _alarmFileName is shown.
            MessageBox.Show(_alarmFileName)

        End If
        ' This reset runs on every path: after the page, after the login panel and after a
        ' refusal.
        Splash.timer = 0
#End Region
    End Sub

    Private Sub OpenSettings(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click

#Region "Setting Login Form... "
        ' _activeErrorLabel is switched per page: lblError for outputs, lblSettingError here,
        ' lblLoginCalibrationError for calibration, LblImAndEx for import/export.
        _activeErrorLabel = lblSettingError
        GetTimerForLabel().Stop()
        If TimeOfPassWordForSetting = "True" Then
            ' Settings preselects user index 1, while outputs preselect 0 and calibration 2, so
            ' each combo needs enough entries for its index.
            cmbSettingLogin.SelectedIndex = 1
            Me.AcceptButton = btnLoginSettingLogin
            panlSettingLogin.Visible = True
            panlLoginDigitalOutputLogin.Visible = False
            panlcalibration.Visible = False
            panluserAndPassExport.Visible = False

        Else
            panlSettingLogin.Visible = False
            panlLoginDigitalOutputLogin.Visible = False
            panlcalibration.Visible = False
            panluserAndPassExport.Visible = False
            Dim selectedPort As String = cmbPorts.Text
            btnSetting.Cursor = Cursors.AppStarting
            ' Serial gets frmSetting_Serial, and any other connection type gets frmSetting_TCPIP.
            ' Both branches otherwise run the same steps.
            If TypeOfConnection = "Serial" Then
                Dim frm As New frmSetting_Serial
                ConnectionTimer.Stop()
                _activeUserName = ""
                _activeAccessLevel = "NAN"
                frm.ShowDialog()
                WindowState = FormWindowState.Minimized
                btnSetting.Cursor = Cursors.Default
                WindowState = FormWindowState.Normal
            Else
                Dim frm As New frmSetting_TCPIP
                ConnectionTimer.Stop()
                _activeUserName = ""
                _activeAccessLevel = "NAN"

                frm.ShowDialog()
                WindowState = FormWindowState.Minimized
                btnSetting.Cursor = Cursors.Default
                WindowState = FormWindowState.Normal
            End If

        End If
#End Region
    End Sub

    Private Sub OpenCalibration(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColibrationToolStripMenuItem.Click
#Region "Calibration Form... "
        _activeErrorLabel = lblLoginCalibrationError
        GetTimerForLabel().Stop()
        ' Calibration is protected by its own flag, _calibrationPassword2.
        If _calibrationPassword2 = "True" Then
            cmbLogincalibration.SelectedIndex = 2
            Me.AcceptButton = btnLogincalibration
            panlcalibration.Visible = True
            panlLoginDigitalOutputLogin.Visible = False
            panlSettingLogin.Visible = False
            panluserAndPassExport.Visible = False
        Else
            panlcalibration.Visible = False
            panlLoginDigitalOutputLogin.Visible = False
            panlSettingLogin.Visible = False
            panluserAndPassExport.Visible = False
            Dim selectedPort As String = cmbPorts.Text
            btnCallibration.Cursor = Cursors.AppStarting
            ' Unlike the other pages, this branch stops ConnectionTimer without clearing
            ' _activeUserName or setting _activeAccessLevel.
            ConnectionTimer.Stop()
            Dim frmCal As New frmCalibration
            OpenWichePage = "Calibration"
            frmCal.ShowDialog()

            WindowState = FormWindowState.Minimized
            btnCallibration.Cursor = Cursors.Default
            WindowState = FormWindowState.Normal
        End If
#End Region
    End Sub

    Private Sub OpenEventLogQuick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventLogToolStripMenuItem.Click
#Region "  Event Log Traceability... "
        ' The menu entry opens the event log page without the port or IP checks that the toolbar
        ' button applies.
        PortName = cmbPorts.Text
        Dim frmEventLogT As New frmEventLogTCPIP
        frmEventLogT.ShowDialog()
#End Region
    End Sub

    Private Sub OpenImportExport(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportAndExportToolStripMenuItem.Click
#Region "  Import sequence form "

        Splash.timer = 0
        _activeErrorLabel = LblImAndEx
        GetTimerForLabel().Stop()
        ' Import/export uses the same TimeOfPassWordForSetting flag as Settings, so one value
        ' protects both pages.
        If TimeOfPassWordForSetting = "True" Then
            cmbUserForExport.SelectedIndex = 1
            Me.AcceptButton = btnLoginForExport
            panluserAndPassExport.Visible = True
            panlLoginDigitalOutputLogin.Visible = False
            panlcalibration.Visible = False
            panlSettingLogin.Visible = False
        Else
            panlSettingLogin.Visible = False
            panlLoginDigitalOutputLogin.Visible = False
            panlcalibration.Visible = False
            panluserAndPassExport.Visible = False
            Dim selectedPort As String = cmbPorts.Text
            btnImport_Export.Cursor = Cursors.AppStarting
            Dim frmImExport As New frmImportAndExpourt
            ConnectionTimer.Stop()
            _activeUserName = ""
            _activeAccessLevel = "NAN"
            frmImExport.ShowDialog()
            WindowState = FormWindowState.Minimized
            btnImport_Export.Cursor = Cursors.Default
            WindowState = FormWindowState.Normal
        End If
#End Region
    End Sub

    Private Sub ShowAboutBox(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aboutToolStripMenuItem.Click
#Region "  About Software "
        Dim About As New About
        About.ShowDialog()
#End Region
    End Sub

    Private Sub OpenUserGuide(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserManualToolStripMenuItem.Click
        Dim path As String
        path = Environment.CurrentDirectory

        ' Same lookup as the toolbar help button, with a different not-found message.
        If (File.Exists(path & "\RTU Tester.chm")) Then
            System.Diagnostics.Process.Start(path & "\RTU Tester.chm")
        Else
            MessageBox.Show("User Manuel does'nt exist")
        End If
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Owned components are released only on an explicit Dispose (disposing True), not
            ' during finalization.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' Finally makes the base form dispose even if releasing _components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
