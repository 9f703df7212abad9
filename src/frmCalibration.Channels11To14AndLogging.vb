' Handles the operator steps of two-point calibration for analog channels 11 to 14. It also covers
' logging, screenshots, a connection indicator and the batch gain and offset writes for six
' channels. For channels 12 to 14, Enter in the minimum voltage box stores the meter value and the
' channel's live lblAI reading. Enter in the maximum box stores the second pair, computes gain and
' offset with MesuerGain and MesuerOffset, and fills the send and offset boxes. Accepted entries
' and register writes go through LogPlcWrite into WriteLogText, which appends a timestamped line
' to _logPath joined with LogFileName. The connection events and ConnectionTimer share RetryLimit,
' ChannelIndex, StepIndex and ModelName to drive the connection image.
Imports System.IO
Imports System.Threading
Imports System.Drawing.Imaging

'frmCalibration
Partial Public Class frmCalibration
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Directory prefix passed to every WriteLogText call in this class; it is joined to
    ''' LogFileName by plain concatenation, so it needs a trailing separator.
    ''' </summary>
    Private _logPath As String

    ''' <summary>
    ''' Enter on channel 11's gain box moves focus to its offset box and restarts the scan timer. A
    ''' non-empty entry is then logged against the box's configured PLC address. The channel 12 to
    ''' 14 handlers below repeat this pattern.
    ''' </summary>
    Private Sub OnChannel11InputClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSendToRTU11.EnterKeyPressed
        txtOffset11.Select()
        _statusText = "FromCalibraiton"
        RestartScanTimer()
        Dim k As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)

        ' Empty text is skipped, so LogPlcWrite never receives an empty value from these handlers.
        If k.Text <> "" Then
            LogPlcWrite(k.PLCAddressWriteValue.PLCAddress, k.Text)
        End If
    End Sub

    ''' <summary>
    ''' First calibration point for channel 12, acting only on Enter. An empty box or a value
    ''' IsMeterReading rejects leaves all stored state untouched, so a later max entry pairs with
    ''' whatever minimum was stored before.
    ''' </summary>
    Private Sub OnVoltageMin12KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVoltageMin12.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            Dim strMin As String = txtVoltageMin12.Text
            If (strMin <> "") Then
                If Not IsMeterReading(strMin) Then Exit Sub

                ' Captures the channel's live raw reading at the moment the operator confirms the
                ' meter value. The digital minimum is then parsed back from the label text, so it
                ' matches the figure shown on screen.
                Me._minReading12 = lblAI12.Value
                lblMinDig12.Text = _minReading12
                Dim strMinC As String = lblMinDig12.Text

                ' Channel 12 keeps its point pair in _scanValue1 and _scanValue2, while channels
                ' 13 and 14 use 5/6 and 9/10; these pairs must stay distinct per channel.
                Me._scanValue1 = Convert.ToDouble(strMin, _culture)
                Me._digitalMin12 = Convert.ToDouble(strMinC, _culture)

                txtVoltageMax12.Select()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Second calibration point for channel 12. It depends on the minimum handler having run first,
    ''' since the gain uses _scanValue1 and _digitalMin12 as stored there.
    ''' </summary>
    Private Sub OnVoltageMax12KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVoltageMax12.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            Dim strMAx As String = txtVoltageMax12.Text
            If (strMAx <> "") Then
                If Not IsMeterReading(strMAx) Then Exit Sub

                Me._maxReading12 = lblAI12.Value
                lblMaxDig12.Text = _maxReading12
                Dim strMaxC As String = lblMaxDig12.Text

                Me._scanValue2 = Convert.ToDouble(strMAx, _culture)
                Me._digitalMax12 = Convert.ToDouble(strMaxC, _culture)
                ' Gain comes back as an integer, but VB's / is floating division, so a gain of
                ' 1250 reaches MesuerOffset as 1.25 rather than being truncated to 1.
                Dim IntGain As Integer = MesuerGain(_scanValue1, _scanValue2, _digitalMin12, _digitalMax12)
                Dim IntOffset As Integer = MesuerOffset(_scanValue1, _digitalMin12, IntGain / 1000)
                ' Results are only placed in the boxes; the operator confirms the gain with Enter,
                ' which lands in OnChannel12InputClosed.
                txtSendToRTU12.Text = IntGain.ToString
                txtOffset12.Text = IntOffset.ToString
                txtSendToRTU12.Select()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same flow as channel 11: focus moves to the offset box, scanning restarts, and the entry is
    ''' logged.
    ''' </summary>
    Private Sub OnChannel12InputClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSendToRTU12.EnterKeyPressed
        txtOffset12.Select()
        _statusText = "FromCalibraiton"
        RestartScanTimer()
        Dim k As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        If k.Text <> "" Then
            LogPlcWrite(k.PLCAddressWriteValue.PLCAddress, k.Text)
        End If
    End Sub

    ''' <summary>
    ''' Channel 13 minimum point, identical to channel 12 but stored in _scanValue5 and
    ''' _digitalMin13.
    ''' </summary>
    Private Sub OnVoltageMin13KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVoltageMin13.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            Dim strMin As String = txtVoltageMin13.Text
            If (strMin <> "") Then
                If Not IsMeterReading(strMin) Then Exit Sub

                Me._minReading13 = lblAI13.Value
                lblMinDig13.Text = _minReading13
                Dim strMinC As String = lblMinDig13.Text

                Me._scanValue5 = Convert.ToDouble(strMin, _culture)
                Me._digitalMin13 = Convert.ToDouble(strMinC, _culture)

                txtVoltageMax13.Select()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Channel 13 maximum point; gain and offset use the _scanValue5/_scanValue6 pair captured by
    ''' the two handlers.
    ''' </summary>
    Private Sub OnVoltageMax13KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVoltageMax13.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            Dim strMAx As String = txtVoltageMax13.Text
            If (strMAx <> "") Then
                If Not IsMeterReading(strMAx) Then Exit Sub

                Me._maxReading13 = lblAI13.Value
                lblMaxDig13.Text = _maxReading13
                Dim strMaxC As String = lblMaxDig13.Text

                Me._scanValue6 = Convert.ToDouble(strMAx, _culture)
                Me._digitalMax13 = Convert.ToDouble(strMaxC, _culture)
                Dim IntGain As Integer = MesuerGain(_scanValue5, _scanValue6, _digitalMin13, _digitalMax13)
                Dim IntOffset As Integer = MesuerOffset(_scanValue5, _digitalMin13, IntGain / 1000)
                txtSendToRTU13.Text = IntGain.ToString
                txtOffset13.Text = IntOffset.ToString
                txtSendToRTU13.Select()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Confirms channel 13's gain entry exactly as for channels 11 and 12.
    ''' </summary>
    Private Sub OnChannel13InputClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSendToRTU13.EnterKeyPressed
        txtOffset13.Select()
        _statusText = "FromCalibraiton"
        RestartScanTimer()
        Dim k As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        If k.Text <> "" Then
            LogPlcWrite(k.PLCAddressWriteValue.PLCAddress, k.Text)
        End If
    End Sub

    ''' <summary>
    ''' Channel 14 minimum point, stored in _scanValue9 and _digitalMin14.
    ''' </summary>
    Private Sub OnVoltageMin14KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVoltageMin14.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            Dim strMin As String = txtVoltageMin14.Text
            If (strMin <> "") Then
                If Not IsMeterReading(strMin) Then Exit Sub

                Me._minReading14 = lblAI14.Value
                lblMinDig14.Text = _minReading14
                Dim strMinC As String = lblMinDig14.Text

                Me._scanValue9 = Convert.ToDouble(strMin, _culture)
                Me._digitalMin14 = Convert.ToDouble(strMinC, _culture)

                txtVoltageMax14.Select()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Channel 14 maximum point; gain and offset are computed from the _scanValue9/_scanValue10
    ''' pair.
    ''' </summary>
    Private Sub OnVoltageMax14KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVoltageMax14.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            Dim strMAx As String = txtVoltageMax14.Text
            If (strMAx <> "") Then
                If Not IsMeterReading(strMAx) Then Exit Sub

                Me._maxReading14 = lblAI14.Value
                lblMaxDig14.Text = _maxReading14
                Dim strMaxC As String = lblMaxDig14.Text

                Me._scanValue10 = Convert.ToDouble(strMAx, _culture)
                Me._digitalMax14 = Convert.ToDouble(strMaxC, _culture)
                Dim IntGain As Integer = MesuerGain(_scanValue9, _scanValue10, _digitalMin14, _digitalMax14)
                Dim IntOffset As Integer = MesuerOffset(_scanValue9, _digitalMin14, IntGain / 1000)
                txtSendToRTU14.Text = IntGain.ToString
                txtOffset14.Text = IntOffset.ToString
                txtSendToRTU14.Select()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Confirms channel 14's gain entry with the same focus, scan and log steps.
    ''' </summary>
    Private Sub OnChannel14InputClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSendToRTU14.EnterKeyPressed
        txtOffset14.Select()
        _statusText = "FromCalibraiton"
        RestartScanTimer()
        Dim k As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        If k.Text <> "" Then
            LogPlcWrite(k.PLCAddressWriteValue.PLCAddress, k.Text)
        End If
    End Sub

    ''' <summary>
    ''' One handler for all fifteen offset boxes, 0 to 14. It restarts scanning and logs a non-empty
    ''' entry, but unlike the gain handlers it does not move focus.
    ''' </summary>
    Private Sub OnChannelValueEntered(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
     txtOffset0.EnterKeyPressed, txtOffset1.EnterKeyPressed, txtOffset4.EnterKeyPressed, txtOffset5.EnterKeyPressed, txtOffset6.EnterKeyPressed, _
     txtOffset2.EnterKeyPressed, txtOffset3.EnterKeyPressed, txtOffset8.EnterKeyPressed, txtOffset7.EnterKeyPressed, txtOffset10.EnterKeyPressed, _
     txtOffset14.EnterKeyPressed, txtOffset11.EnterKeyPressed, txtOffset12.EnterKeyPressed, txtOffset13.EnterKeyPressed, txtOffset9.EnterKeyPressed

        _statusText = "FromCalibraiton"
        RestartScanTimer()
        Dim k As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        If k.Text <> "" Then
            LogPlcWrite(k.PLCAddressWriteValue.PLCAddress, k.Text)
        End If
    End Sub

    ''' <summary>
    ''' CT and VT ratio entries are logged like the others, but they do not restart the scan timer.
    ''' </summary>
    Private Sub OnKeyboardInputAccepted(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCTRatio.EnterKeyPressed, txtVTRatio.EnterKeyPressed
        _statusText = "FromCalibraiton"
        Dim k As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        If k.Text <> "" Then
            LogPlcWrite(k.PLCAddressWriteValue.PLCAddress, k.Text)
        End If
    End Sub

    ''' <summary>
    ''' Save button appends a fixed success line to the log; this handler itself writes no register
    ''' data.
    ''' </summary>
    Private Sub OnLogStatusRequested(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        _statusText = "SaveFileINCalibration"
        Me._logMessage = "Success write Registry to file"
        WriteLogText(_logPath, _logMessage)
        Splash.timer = 0
    End Sub

    Private Sub OnExitClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHome.Click
        Me.Close()
        Splash.timer = 0
    End Sub

    ''' <summary>
    ''' Handles the sixteen DC offset boxes, 0 to 15. Besides logging, it starts TimerDCOffset for
    ''' any sender not named txtCTRatio or txtVTRatio.
    ''' </summary>
    Private Sub OnKeyboardInputLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
     txtDCOffset15.EnterKeyPressed, txtDCOffset0.EnterKeyPressed, txtDCOffset2.EnterKeyPressed, txtDCOffset3.EnterKeyPressed, txtDCOffset1.EnterKeyPressed, txtDCOffset4.EnterKeyPressed, _
     txtDCOffset5.EnterKeyPressed, txtDCOffset6.EnterKeyPressed, txtDCOffset10.EnterKeyPressed, txtDCOffset14.EnterKeyPressed, txtDCOffset11.EnterKeyPressed, txtDCOffset12.EnterKeyPressed, _
     txtDCOffset13.EnterKeyPressed, txtDCOffset9.EnterKeyPressed, txtDCOffset8.EnterKeyPressed, txtDCOffset7.EnterKeyPressed

        _statusText = "FromCalibraiton"
        Dim k As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        If Not (k.Name = "txtCTRatio" Or k.Name = "txtVTRatio") Then
            TimerDCOffset.Start()
        End If

        If k.Text <> "" Then
            LogPlcWrite(k.PLCAddressWriteValue.PLCAddress, k.Text)
        End If
    End Sub

    ''' <summary>
    ''' Renders the whole form at its current size into a bitmap and saves it as PNG in _saveFolder,
    ''' named by the serial number text. The Using block disposes the bitmap even if Save throws.
    ''' Any exception is shown in an error box instead of propagating.
    ''' </summary>
    Public Sub takePicAndSave()
        Try
            Using bmp As New Bitmap(Me.Width, Me.Height)
                Me.DrawToBitmap(bmp, New Rectangle(0, 0, Me.Width, Me.Height))
                bmp.Save(_saveFolder + Path.DirectorySeparatorChar + txtSerialNumber.Text + "", ImageFormat.Png)
                MessageBox.Show("")
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' A serial number is required because it becomes the file name. The folder is asked for only
    ''' once and then kept in _saveFolder for later screenshots. Cancelling the dialog leaves
    ''' SelectedPath empty, so nothing is saved.
    ''' </summary>
    Private Sub OnSaveScreenshotClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTakePic.Click
        Splash.timer = 0
        If txtSerialNumber.Text = "" Then
            MessageBox.Show("", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Check if the folder branch is set
        If _saveFolder = "" Then
            Dim myFold As New FolderBrowserDialog
            myFold.ShowDialog()
            If Not myFold.SelectedPath.Equals(String.Empty) Then
                _saveFolder = myFold.SelectedPath
                takePicAndSave()
            End If
        Else
            takePicAndSave()
        End If

    End Sub

    ''' <summary>
    ''' Either driver's connection event re-arms the indicator: RetryLimit goes from 0 to 1 and
    ''' ModelName is cleared, and ConnectionTimer reads both on its next ticks.
    ''' </summary>
    Private Sub OnPlcConnected(ByVal sender As Object, ByVal e As MfgControl.AdvancedHMI.Drivers.Common.PlcComEventArgs) Handles ModbusRTU.ConnectionEstablished, ModbusTCP_IP.ConnectionEstablished
        If RetryLimit = 0 Then
            ModelName = ""
            RetryLimit = 1
        End If
    End Sub

    ''' <summary>
    ''' Received data re-arms the indicator the same way, so continued traffic keeps restarting the
    ''' indicator cycle.
    ''' </summary>
    Private Sub OnPlcDataReceived(ByVal sender As Object, ByVal e As MfgControl.AdvancedHMI.Drivers.Common.PlcComEventArgs) Handles ModbusRTU.DataReceived, ModbusTCP_IP.DataReceived
        If RetryLimit = 0 Then
            ModelName = ""
            RetryLimit = 1
        End If
    End Sub

    ''' <summary>
    ''' Runs a two-tick cycle while ModelName is empty and RetryLimit is 1. Tick one shows the
    ''' Connect image; tick two shows the other image and resets ChannelIndex and RetryLimit to 0.
    ''' The cycle therefore repeats only after another connection or data event.
    ''' </summary>
    Private Sub OnConnectIndicatorTick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectionTimer.Tick
        If ModelName = "" Then
            If RetryLimit = 1 Then
                ChannelIndex += 1
                If ChannelIndex = 1 Then
                    imgConnect.Image = Global.App.Images.ImageResources.Connect
                ElseIf ChannelIndex = 2 Then
                    imgConnect.Image = Global.App.Images.ImageResources.BitmapResource10()
                    ChannelIndex = 0
                    RetryLimit = 0
                    ModelName = ""
                    StepIndex = 1
                End If
            End If
        ElseIf ModelName = "" AndAlso StepIndex = 1 Then
            imgConnect.Image = Global.App.Images.ImageResources.BitmapResource10()
            StepIndex = 0
            RetryLimit = 0
        End If
    End Sub

    ''' <summary>
    ''' Creates the log directory if absent, then an empty log file at Path plus LogFileName.
    ''' File.Create truncates any existing log, and disposing the stream at once lets later appends
    ''' open the file.
    ''' </summary>
    Public Sub GenerateLogFile(ByVal Path As String)
        Dim path_2_write As String
        ' Test to see if the directory exists
        If (System.IO.Directory.Exists(Path) = False) Then
            System.IO.Directory.CreateDirectory(Path)
        End If
        ' Append the file name to the path
        path_2_write = Path & Me.LogFileName
        Dim fs As System.IO.FileStream = System.IO.File.Create(path_2_write)
        fs.Dispose()
    End Sub

    'This subroutine writes log data to the log file
    Public Sub WriteLogText(ByVal Path As String, ByVal value As String)
        ' Opens the file in append mode for every line and closes it straight after, so each entry
        ' is flushed and no handle stays open between writes.
        Dim stream_writer As StreamWriter
        ' Refreshes StartTimeText first. It is written directly before value with no separator, at
        ' minute resolution (dd-MM-yyyy_HH:mm).
        GetTimeAndDate()
        stream_writer = My.Computer.FileSystem.OpenTextFileWriter(Path + Me.LogFileName, True)
        stream_writer.WriteLine(StartTimeText + value)
        stream_writer.Close()
        Splash.timer = 0
    End Sub

    Public Sub GetTimeAndDate()
        Me.StartTimeText = Date.Now.ToString(("dd-MM-yyyy_HH:mm"))
    End Sub

    ''' <summary>
    ''' Turns a holding-register address into its log form: "40685" minus 40001 gives 684, logged as
    ''' Writing('400684': followed by the value. Address must parse as an integer, or
    ''' Convert.ToInt32 throws.
    ''' </summary>
    Private Sub LogPlcWrite(ByRef Address As String, ByRef VlaueAddress As String)
        Dim strDataInput As String = "Writing('400"
        WriteLogText(_logPath, strDataInput + (Convert.ToInt32(Address) - 40001).ToString + "': " + VlaueAddress)
    End Sub

    ''' <summary>
    ''' Checking the box shows the settings panel, writes 6417 to register 40735 through the driver
    ''' matching _connectionType, and enters calibration mode. Unchecking hides the panel and
    ''' restarts the scan timer.
    ''' </summary>
    Private Sub OnSr300CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxForSR300H.CheckedChanged
        If CheckBoxForSR300H.CheckState = CheckState.Checked Then
            Units = "FromCalibraiton"
            panlLBSSettings.Visible = True
            If _connectionType = StringTable.GetString(3136) Then
                GetModbusRTU().Write((40735).ToString, 6417)
            Else
                GetModbusDriver().Write((40735).ToString, 6417)
            End If
            SetCalibrationMode()
        Else
            Units = "SaveFileINCalibration"
            panlLBSSettings.Visible = False
            RestartScanTimer()
        End If
    End Sub

    Private Sub OnWriteAllClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWriteGainForLBS.Click
        ' Writes the six gain boxes 0 to 5 in one pass, but only when all six hold text; otherwise
        ' an error box is shown and nothing is written.
        If txtSendToRTU0.Text <> "" And txtSendToRTU1.Text <> "" And txtSendToRTU2.Text <> "" And txtSendToRTU3.Text <> "" And txtSendToRTU4.Text <> "" And txtSendToRTU5.Text <> "" Then
            Dim arrKeyboardInput() As AdvancedHMIControls.KeyboardInput = {txtSendToRTU0, txtSendToRTU1, txtSendToRTU2, txtSendToRTU3, txtSendToRTU4, txtSendToRTU5}
            For counter As Integer = 0 To arrKeyboardInput.Length - 1
                If _connectionType = StringTable.GetString(3136) Then
                    ' counter 0 to 5 maps to registers 40685 to 40690.
                    GetModbusRTU().Write((40684 + counter + 1).ToString, arrKeyboardInput(counter).Text)
                Else
                    GetModbusDriver().Write((40684 + counter + 1).ToString, arrKeyboardInput(counter).Text)
                End If
                Dim value As String = (40684 + counter + 1)
                LogPlcWrite(value, arrKeyboardInput(counter).Text)
                arrKeyboardInput(counter).Text = ""
                _statusText = "FromCalibraiton"
                ' The 200 ms pause runs on the UI thread after each of the six writes, so the form
                ' stops responding for about 1.2 s plus the final pause.
                Thread.Sleep(200)
            Next
            ' Calibration mode is re-entered and the gain values cleared only after all six
            ' writes.
            SetCalibrationMode()
            Thread.Sleep(200)

            ClearGainValues()
        Else
            MessageBox.Show("", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub OnResetGainsClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnResetGainForLBS.Click

        Splash.timer = 0
        ' On Yes, writes 1000 to gain registers 40685 to 40690; the label array is built only for
        ' its length of six.
        If MessageBox.Show("Do you want to set the Gain to the default value (1000) ?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            For counter As Integer = 0 To (New AdvancedHMIControls.BasicLabel() {lblGain0, lblGain1, lblGain2, lblGain3, lblGain4, lblGain5}).Length - 1
                If _connectionType = StringTable.GetString(3136) Then
                    GetModbusRTU().Write((40684 + counter + 1).ToString, 1000)
                Else
                    GetModbusDriver().Write((40684 + counter + 1).ToString, 1000)
                End If
                Dim value As String = (40684 + counter + 1)
                ' The log records this fixed text rather than the bare number written.
                LogPlcWrite(value, "WriteRegistry 1000")
                _statusText = "FromCalibraiton"
                Thread.Sleep(200)
            Next
            SetCalibrationMode()
            ClearGainValues()
        End If

    End Sub

    ' The offset twin of OnResetGainsClicked: the six LBS offsets back to 0.
    Private Sub OnResetOffsetsClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnResetOffsetForLBS.Click
        Splash.timer = 0
        If MessageBox.Show("Do you want to set the Offset to the default value (0) ?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            ' Offsets use registers 40717 to 40722 (counter 0 to 5), and each is set to 0.
            For counter As Integer = 0 To (New AdvancedHMIControls.BasicLabel() {lblOffset0, lblOffset1, lblOffset2, lblOffset3, lblOffset4, lblOffset5}).Length - 1
                If _connectionType = StringTable.GetString(3136) Then
                    GetModbusRTU().Write((40716 + counter + 1).ToString, 0)
                Else
                    GetModbusDriver().Write((40716 + counter + 1).ToString, 0)
                End If
                Dim value As String = (40716 + counter + 1)
                LogPlcWrite(value, "WriteRegistry 0")
                _statusText = "FromCalibraiton"
                Thread.Sleep(200)
            Next
            SetCalibrationMode()
            ClearOffsetValues()
        End If
    End Sub
End Class
