' Switches the main window into its connected appearance, runs a connection indicator off
' ConnectionTimer, and opens the I/O, settings, calibration and import/export pages as modal
' dialogs. The driver events and the timer tick share the string fields _activeUserName and
' _activeAccessLevel: the events set them when the PLC reports, and each tick reads them, then
' marks the tick as seen. Before showing its dialog, most page openers stop ConnectionTimer and
' clear those fields. Password-guarded pages show a login panel while a stored level string equals
' entry 194724, and the Check…Password methods count failed attempts and open the page on a match.
Imports App.Images

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub ShowConnectedView()
        ' Any exception from aborting the connection thread is swallowed, so the rest of the
        ' connected-view setup always runs.
        Try
            _connectionThread.Abort()
        Catch ex As Exception

        End Try

        ' Starting the timer begins the OnConnectBlinkTick cycle that animates imgConnect and
        ' watches for driver events.
        ConnectionTimer.Start()
        lblSituationConnection.ForeColor = Color.Green
        ' Writing this caption raises TextChanged, and UpdateControlsForConnection then enables
        ' the page buttons because the text matches entry 195466.
        lblSituationConnection.Text = StringTable.GetString(195466)
        btnConnect.Text = StringTable.GetString(195098)
        _connectionLogMessage = StringTable.GetString(195644)
        WriteLogText(_logCategory, _connectionLogMessage)
        lblDI.ForeColor = Color.White
        lblDO.ForeColor = Color.White
        lblAI.ForeColor = Color.White
        lblRTUModel.Text = StringTable.GetString(184786)
        LabelDI.Visible = True
        LabelDO.Visible = True
        LabelAI.Visible = True
        imgRTU.Visible = True
        imgRTU.Image = ImageResources.PicRtu()
        cmbModem.Visible = True
        lblModem.Visible = True
        toolStripBtnEventLog.Enabled = True
        lblMaxAnalogOutOutChannal_Text = StringTable.GetString(32118)
        ' GoRead runs last, after every label and image for the connected state has been set.
        GoRead()

    End Sub

    ''' <summary>
    ''' Same steps as ShowConnectedView, except that it shows BitmapResource42 and calls GoRead
    ''' before setting the channel caption, which uses entry 176342 instead of 32118.
    ''' </summary>
    Private Sub ShowConnectedViewLateCaption()
        Try
            _connectionThread.Abort()
        Catch ex As Exception

        End Try

        ConnectionTimer.Start()
        lblSituationConnection.ForeColor = Color.Green
        lblSituationConnection.Text = StringTable.GetString(195466)
        btnConnect.Text = StringTable.GetString(195098)
        _connectionLogMessage = StringTable.GetString(195644)
        WriteLogText(_logCategory, _connectionLogMessage)
        lblDI.ForeColor = Color.White
        lblDO.ForeColor = Color.White
        lblAI.ForeColor = Color.White
        lblRTUModel.Text = StringTable.GetString(184786)
        LabelDI.Visible = True
        LabelDO.Visible = True
        LabelAI.Visible = True
        imgRTU.Visible = True
        imgRTU.Image = ImageResources.BitmapResource42()
        cmbModem.Visible = True
        lblModem.Visible = True
        toolStripBtnEventLog.Enabled = True
        GoRead()
        lblMaxAnalogOutOutChannal_Text = StringTable.GetString(176342)
    End Sub

    ''' <summary>
    ''' Performs the same steps, in the same order and with the same strings and image, as
    ''' ShowConnectedView.
    ''' </summary>
    Private Sub ShowConnectedViewCopy()
        Try
            _connectionThread.Abort()
        Catch ex As Exception

        End Try

        ConnectionTimer.Start()
        lblSituationConnection.ForeColor = Color.Green
        lblSituationConnection.Text = StringTable.GetString(195466)
        btnConnect.Text = StringTable.GetString(195098)
        _connectionLogMessage = StringTable.GetString(195644)
        WriteLogText(_logCategory, _connectionLogMessage)
        lblDI.ForeColor = Color.White
        lblDO.ForeColor = Color.White
        lblAI.ForeColor = Color.White
        lblRTUModel.Text = StringTable.GetString(184786)
        LabelDI.Visible = True
        LabelDO.Visible = True
        LabelAI.Visible = True
        imgRTU.Visible = True
        imgRTU.Image = ImageResources.PicRtu()
        cmbModem.Visible = True
        lblModem.Visible = True
        toolStripBtnEventLog.Enabled = True
        lblMaxAnalogOutOutChannal_Text = StringTable.GetString(32118)
        GoRead()

    End Sub

    ''' <summary>
    ''' Same as ShowConnectedView except for the RTU image, which comes from BitmapResource40.
    ''' </summary>
    Private Sub ShowConnectedViewAltImage()
        Try
            _connectionThread.Abort()
        Catch ex As Exception

        End Try

        ConnectionTimer.Start()
        lblSituationConnection.ForeColor = Color.Green
        lblSituationConnection.Text = StringTable.GetString(195466)
        btnConnect.Text = StringTable.GetString(195098)
        _connectionLogMessage = StringTable.GetString(195644)
        WriteLogText(_logCategory, _connectionLogMessage)
        lblDI.ForeColor = Color.White
        lblDO.ForeColor = Color.White
        lblAI.ForeColor = Color.White
        lblRTUModel.Text = StringTable.GetString(184786)
        LabelDI.Visible = True
        LabelDO.Visible = True
        LabelAI.Visible = True
        imgRTU.Visible = True
        imgRTU.Image = ImageResources.BitmapResource40()
        cmbModem.Visible = True
        lblModem.Visible = True
        toolStripBtnEventLog.Enabled = True
        lblMaxAnalogOutOutChannal_Text = StringTable.GetString(32118)
        GoRead()

    End Sub

    ''' <summary>
    ''' The connect button stays enabled in both branches. A caption matching neither entry 195466
    ''' nor 195098 leaves every control's Enabled state as it was.
    ''' </summary>
    Private Sub UpdateControlsForConnection(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSituationConnection.TextChanged
        If lblSituationConnection.Text = StringTable.GetString(195466) Then
            btnDigitalInput.Enabled = True
            btnDigitaloutput.Enabled = True
            btnAnalogInput.Enabled = True
            btnSetting.Enabled = True
            btnCallibration.Enabled = True
            btnConnect.Enabled = True
            btnImport_Export.Enabled = True
            windowsMenu.Enabled = True
            toolStripBtnEventLog.Enabled = True
            UpdateTextincloseform()
        Else
            If lblSituationConnection.Text = StringTable.GetString(195098) Then
                btnDigitalInput.Enabled = False
                btnDigitaloutput.Enabled = False
                btnAnalogInput.Enabled = False
                btnSetting.Enabled = False
                btnCallibration.Enabled = False
                btnConnect.Enabled = True
                btnImport_Export.Enabled = False
                toolStripBtnEventLog.Enabled = False
                windowsMenu.Enabled = False
            End If
        End If


    End Sub

    ''' <summary>
    ''' Acts only while _connectionStatusText equals entry 216. It moves the access level from entry
    ''' 216 to 195098, which arms one blink step, and stamps the user name with entry 30596 so the
    ''' next tick knows the PLC has reported.
    ''' </summary>
    Private Sub OnPlcStatusChanged(sender As Object, e As Drivers.Common.PlcComEventArgs) Handles ModbusRtu.ConnectionEstablished, ModbusTcpCom.ConnectionEstablished
        If _connectionStatusText = StringTable.GetString(216) Then
            If _activeAccessLevel = StringTable.GetString(216) Then
                _activeAccessLevel = StringTable.GetString(195098)
            End If
            _activeUserName = StringTable.GetString(30596)

        End If
    End Sub
    ''' <summary>
    ''' Same handshake as OnPlcStatusChanged, run on every data-received event from either driver.
    ''' </summary>
    Private Sub OnPlcStatusUpdated(sender As Object, e As Drivers.Common.PlcComEventArgs) Handles ModbusRtu.DataReceived, ModbusTcpCom.DataReceived
        If _connectionStatusText = StringTable.GetString(216) Then
            If _activeAccessLevel = StringTable.GetString(216) Then
                _activeAccessLevel = StringTable.GetString(195098)
            End If
            _activeUserName = StringTable.GetString(30596)

        End If
    End Sub

    ''' <summary>
    ''' Each tick leaves _activeUserName at entry 30612, so the fields describe whether a driver
    ''' event arrived since the last tick. Example with events before two ticks: tick one sets
    ''' _blinkLimit to 1 and shows Connect, tick two sets it to 2, shows BitmapResource10, zeroes it
    ''' and returns the access level to entry 216.
    ''' </summary>
    Private Sub OnConnectBlinkTick(sender As Object, e As EventArgs) Handles ConnectionTimer.Tick
        If _activeUserName = StringTable.GetString(30596) Then
            ' The blink only advances while an event has moved the access level to entry 195098.
            ' After the second step the level is reset, so another event is needed to start the
            ' next cycle.
            If _activeAccessLevel = StringTable.GetString(195098) Then
                _blinkLimit += 1
                If _blinkLimit = 1 Then
                    imgConnect.Image = ImageResources.Connect

                ElseIf _blinkLimit = 2 Then
                    imgConnect.Image = ImageResources.BitmapResource10()
                    _blinkLimit = 0

                    _activeAccessLevel = StringTable.GetString(216)
                End If
            End If

        ElseIf _activeUserName = StringTable.GetString(30612) Then
            _blinkCounter += 1
            If _blinkCounter = 1 Then
                ' Setting _blinkLimit to 1 means the next armed blink step goes straight to the
                ' second image.
                _blinkLimit = 1

            ElseIf _blinkCounter = 2 Then
                _blinkLimit = 0
                _blinkCounter = 0
                ResetConnectionUi()
            End If

        End If
        _activeUserName = StringTable.GetString(30612)
    End Sub

    Private Sub OpenDigitalInputPage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDigitalInput.Click
        ' Convert.ToInt32 throws if lblDI does not hold an integer. A count above MaxDi only shows
        ' _dataFileName and opens nothing.
        If Convert.ToInt32(lblDI.Text) > MaxDi Then
            MessageBox.Show(_dataFileName)
        Else
            panlLoginDigitalOutputLogin.Visible = False
            panlcalibration.Visible = False
            panlSettingLogin.Visible = False
            panluserAndPassExport.Visible = False
            btnDigitalInput.Cursor = Cursors.AppStarting
            Dim Port As String = cmbPorts.Text
            Dim openWiche = New frmDigitalInputLight()
            openWiche.SetingOrMainForm = StringTable.GetString(12464)
            OpenWichePage = StringTable.GetString(195676)
            ' With the timer stopped and the handshake fields cleared, no blink or reset happens
            ' while the modal page is open.
            ConnectionTimer.Stop()
            _activeUserName = ""
            _activeAccessLevel = StringTable.GetString(216)
            ' ShowDialog blocks until the page closes; only then is the window state cycled and
            ' the cursor restored.
            openWiche.ShowDialog()
            Me.WindowState = FormWindowState.Minimized
            btnDigitalInput.Cursor = Cursors.Default
            Me.WindowState = FormWindowState.Normal
        End If


    End Sub

    Private Sub OpenDigitalOutputPage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDigitaloutput.Click
        ' Stops the label timer and makes lblError the label it targets, before either branch can
        ' write an error.
        GetTimerForLabel().Stop()
        _activeErrorLabel = lblError
        If Convert.ToInt32(lblDO.Text) > MaxDo Then
            MessageBox.Show(_alarmFileName)
        Else
            ' _activeLoginLevel gates this page. A successful CheckDigitalOutputPassword or
            ' CheckSettingPassword sets it to entry 195856, and that value is what this test
            ' compares on later clicks.
            If _activeLoginLevel = StringTable.GetString(194724) Then
                cmbUser.SelectedIndex = 0
                ' Pressing Enter in the login panel now clicks btnLogin.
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
                Dim Port As String = cmbPorts.Text
                btnDigitaloutput.Cursor = Cursors.AppStarting
                Dim openWiche = New frmDigitalOutputLight()
                openWiche.SetingOrMainForm = StringTable.GetString(12464)
                OpenWichePage = StringTable.GetString(195704)
                ConnectionTimer.Stop()
                _activeUserName = ""
                _activeAccessLevel = StringTable.GetString(216)
                openWiche.ShowDialog()
                Me.WindowState = FormWindowState.Minimized
                btnDigitaloutput.Cursor = Cursors.Default
                Me.WindowState = FormWindowState.Normal
            End If
        End If
        ' Runs on every path, including when the output count is over MaxDo.
        My.Forms.Splash.timer = 0
    End Sub

    Private Sub OpenAnalogInputPage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnalogInput.Click
        ' Same count check as the digital input page, against MaxAi and lblAI, showing
        ' _analogInputLimitMessage when exceeded.
        If Convert.ToInt32(lblAI.Text) > MaxAi Then
            MessageBox.Show(_analogInputLimitMessage)
        Else
            panlLoginDigitalOutputLogin.Visible = False
            panlcalibration.Visible = False
            panlSettingLogin.Visible = False
            panluserAndPassExport.Visible = False
            Dim Port As String = cmbPorts.Text
            btnAnalogInput.Cursor = Cursors.AppStarting
            Dim openWiche = New frmAnalogInputLight()
            openWiche.SetingOrMainForm = StringTable.GetString(12464)
            OpenWichePage = StringTable.GetString(195734)
            ConnectionTimer.Stop()
            _activeUserName = ""
            _activeAccessLevel = StringTable.GetString(216)
            openWiche.ShowDialog()
            Me.WindowState = FormWindowState.Minimized
            btnAnalogInput.Cursor = Cursors.Default
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    Private Sub OpenSettingsPage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetting.Click

        _activeErrorLabel = lblSettingError
        GetTimerForLabel().Stop()
        ' TimeOfPassWordForSetting also gates OpenImportExportPage, so a successful settings login
        ' changes what both buttons do.
        If TimeOfPassWordForSetting = StringTable.GetString(194724) Then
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
            Dim Port As String = cmbPorts.Text
            btnSetting.Cursor = Cursors.AppStarting
            ' TypeOfConnection picks the settings dialog: entry 3136 opens the serial form, and
            ' any other value opens the TCP/IP form.
            If TypeOfConnection = StringTable.GetString(3136) Then
                Dim openWiche = New frmSetting_Serial()
                ConnectionTimer.Stop()
                _activeUserName = ""
                _activeAccessLevel = StringTable.GetString(216)
                openWiche.ShowDialog()

            Else
                Dim openWiche = New frmSetting_TCPIP()
                ConnectionTimer.Stop()
                _activeUserName = ""
                _activeAccessLevel = StringTable.GetString(216)
                openWiche.ShowDialog()
            End If
            Me.WindowState = FormWindowState.Minimized
            btnSetting.Cursor = Cursors.Default
            Me.WindowState = FormWindowState.Normal
        End If

    End Sub

    Private Sub OpenCalibrationPage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCallibration.Click

        _activeErrorLabel = lblLoginCalibrationError

        GetTimerForLabel().Stop()
        ' Gated by _calibrationPassword2, with the login combo preset to index 2.
        If _calibrationPassword2 = StringTable.GetString(194724) Then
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
            Dim Port As String = cmbPorts.Text
            btnCallibration.Cursor = Cursors.AppStarting
            ' This branch stops ConnectionTimer but leaves _activeUserName and _activeAccessLevel
            ' as they were, unlike the other page openers.
            ConnectionTimer.Stop()
            Dim openWiche = New frmCalibration()
            OpenWichePage = StringTable.GetString(195760)
            openWiche.ShowDialog()
            Me.WindowState = FormWindowState.Minimized
            btnCallibration.Cursor = Cursors.Default
            Me.WindowState = FormWindowState.Normal
        End If


    End Sub

    Private Sub OpenImportExportPage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport_Export.Click
        ' Resets the splash timer before the password check, so it happens whether or not the
        ' login panel is shown.
        My.Forms.Splash.timer = 0
        _activeErrorLabel = LblImAndEx
        GetTimerForLabel().Stop()
        ' Uses the same gate as the settings page, with the export login combo preset to index 1.
        If TimeOfPassWordForSetting = StringTable.GetString(194724) Then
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
            Dim Port As String = cmbPorts.Text

            btnImport_Export.Cursor = Cursors.AppStarting

            Dim openWiche = New frmImportAndExpourt()
            ConnectionTimer.Stop()
            _activeUserName = ""
            _activeAccessLevel = StringTable.GetString(216)
            openWiche.ShowDialog()
            Me.WindowState = FormWindowState.Minimized
            btnImport_Export.Cursor = Cursors.Default
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    ''' <summary>
    ''' Acts only when pageName equals entry 26196; any other name does nothing. Neither ByRef
    ''' argument is modified.
    ''' </summary>
    Private Sub CheckDigitalOutputPassword(ByRef password As String, ByRef pageName As String)
        Select Case pageName
            Case StringTable.GetString(26196)
                ' _diOffset counts failed attempts and is never reset here. After three wrong
                ' passwords, a fourth attempt shows entry 195788 even if the password is right,
                ' because the comparison is skipped.
                If _diOffset >= 3 Then
                    lblError.Text = StringTable.GetString(195788)
                Else
                    ' Compares against the text of lbPasswordLevel1, so the expected password is
                    ' whatever that label holds when the login is attempted.
                    If Me.lbPasswordLevel1.Text = password Then
                        panlLoginDigitalOutputLogin.Visible = False
                        Dim Port As String = cmbPorts.Text
                        btnDigitaloutput.Cursor = Cursors.AppStarting
                        Dim openWiche = New frmDigitalOutputLight()
                        openWiche.SetingOrMainForm = StringTable.GetString(12464)
                        ConnectionTimer.Stop()
                        _activeUserName = ""
                        _activeAccessLevel = StringTable.GetString(216)
                        ' Recording entry 195856 here changes the _activeLoginLevel test in
                        ' OpenDigitalOutputPage on later clicks.
                        _activeLoginLevel = StringTable.GetString(195856)
                        openWiche.ShowDialog()
                        Me.WindowState = FormWindowState.Minimized
                        btnDigitaloutput.Cursor = Cursors.Default
                        Me.WindowState = FormWindowState.Normal
                    Else
                        _diOffset += 1
                        lblError.Text = StringTable.GetString(195872)
                    End If
                End If
        End Select



    End Sub

    ''' <summary>
    ''' Same pattern as CheckDigitalOutputPassword, for pageName entry 26224, using
    ''' _analogOutputCount as the failure counter and lbPasswordLevel2 as the expected password.
    ''' </summary>
    Private Sub CheckSettingPassword(ByRef password As String, ByRef pageName As String)
        Select Case pageName
            Case StringTable.GetString(26224)
                If _analogOutputCount >= 3 Then
                    lblSettingError.Text = StringTable.GetString(195788)
                Else
                    If Me.lbPasswordLevel2.Text = password Then
                        panlSettingLogin.Visible = False
                        Dim Port As String = cmbPorts.Text
                        btnSetting.Cursor = Cursors.AppStarting
                        If TypeOfConnection = StringTable.GetString(3136) Then
                            Dim openWiche = New frmSetting_Serial()
                            ConnectionTimer.Stop()
                            _activeUserName = ""
                            _activeAccessLevel = StringTable.GetString(216)
                            ' One successful settings login updates three levels: the settings and
                            ' import/export gate, _lastLoginLevel, and the digital output gate
                            ' _activeLoginLevel.
                            TimeOfPassWordForSetting = StringTable.GetString(195856)
                            _lastLoginLevel = StringTable.GetString(195856)
                            _activeLoginLevel = StringTable.GetString(195856)
                            openWiche.ShowDialog()

                        Else
                            Dim openWiche = New frmSetting_TCPIP()
                            ConnectionTimer.Stop()
                            _activeUserName = ""
                            _activeAccessLevel = StringTable.GetString(216)
                            TimeOfPassWordForSetting = StringTable.GetString(195856)
                            _lastLoginLevel = StringTable.GetString(195856)
                            _activeLoginLevel = StringTable.GetString(195856)
                            openWiche.ShowDialog()
                        End If
                        Me.WindowState = FormWindowState.Minimized
                        btnSetting.Cursor = Cursors.Default
                        Me.WindowState = FormWindowState.Normal
                    Else
                        ' A failed attempt adds one, so three wrong passwords lock this check in
                        ' the same way as the digital output one.
                        _analogOutputCount += 1
                        lblSettingError.Text = StringTable.GetString(195872)
                    End If
                End If
        End Select

    End Sub

End Class
