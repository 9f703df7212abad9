' Sets up the calibration form's controls for the selected device model, binds its Modbus-backed
' controls to one of two drivers, and polls fifteen analog input registers on a background thread.
' A model string in Notes is set by the radio buttons or by the identifier label. setRadioButton
' then sets Tolerance, layout, visibility and the PLC addresses the ratio and DC offset labels
' use. Each read and write here compares the connection type with string-table entry 3136 to
' choose between GetModbusRTU() and GetModbusDriver(). Each TimerAI tick starts a new reader
' thread, and closing the form stops the timers, aborts worker threads, shows MainForm again and
' logs the close.
Imports MfgControl.AdvancedHMI.Drivers.Modbus
Imports MfgControl.AdvancedHMI.Drivers
Imports AdvancedHMIDrivers
Imports AdvancedHMIControls
Imports System.Threading

Partial Public Class frmCalibration
    Inherits Form
#Region "Declaration"
    ''' <summary>
    ''' Passed as the first argument to WriteLogText when the form closes; nothing in this file
    ''' assigns it.
    ''' </summary>
    Private log As String

#End Region
#Region "Setting"
    ''' <summary>
    ''' Branches on Notes. "SR300p" sets Tolerance to 0.094, shows the channel-14 gain, offset and
    ''' voltage inputs, and hides the ratio panel, reset button and check box panel. "SR400" and
    ''' every other value set Tolerance to 1, hide those inputs, show the panels, and caption
    ''' lblAI15 "Low Current". The last two branches differ only in BtnReset13's height.
    ''' </summary>
    Public Sub setRadioButton()
        If Notes = "SR300p" Then
            Tolerance = 0.094
            Me.lblGain14.Visible = True
            Me.lblOffset14.Visible = True
            Me.lblDCOffset15.Visible = True
            Me.txtVoltageMin14.Visible = True
            Me.txtVoltageMax14.Visible = True
            Me.txtSendToRTU14.Visible = True
            Me.txtOffset14.Visible = True
            Me.lblAI14.Visible = True
            Me.lblholdMaxValue15.Visible = True
            Me.lblLowCurrentMin.Visible = False
            Me.txtDCOffset14.Location = New System.Drawing.Point(838, 1)
            Me.lblDCOffset14.Location = New System.Drawing.Point(772, 6)
            Me.lblDCOffset14.ForeColor = Color.Green
            Me.lblDCOffset14.Value = ""
            Me.panlRatio.Visible = False
            Me.BtnReset13.Visible = False
            Me.lblAI15.Text = "15"
            Me.panlCheckBox.Visible = False
            Me.panlLBSSettings.Visible = False
            Me.lblCTRatio.PLCAddressValue = "65536"
            Me.lblVTRatio.PLCAddressValue = "65536"
            Me.lblDCOffset15.PLCAddressValue = "65548"

            Me.lblDCOffset14.PLCAddressValue = "65536"
            ' This replaces the string assigned a few lines above, so lblDCOffset15 ends on
            ' address 40716; with Option Strict off the integer is converted implicitly.
            Me.lblDCOffset15.PLCAddressValue = 40716
        ElseIf Notes = "SR400" Then
            Tolerance = 1
            Me.lblGain14.Visible = False
            Me.lblOffset14.Visible = False
            Me.lblDCOffset15.Visible = True
            Me.txtVoltageMin14.Visible = False
            Me.txtVoltageMax14.Visible = False
            Me.txtSendToRTU14.Visible = False
            Me.txtOffset14.Visible = False
            Me.lblAI14.Visible = True
            Me.lblholdMaxValue15.Visible = False
            Me.lblLowCurrentMin.Location = New System.Drawing.Point(655, 5)
            lblLowCurrentMin.Visible = True
            Me.txtDCOffset14.Location = New System.Drawing.Point(796, 1)
            Me.lblDCOffset14.Location = New System.Drawing.Point(872, 6)
            Me.lblDCOffset14.ForeColor = Color.Red
            Me.lblDCOffset14.PLCAddressValue = 40715
            Me.lblDCOffset14.Visible = True
            Me.panlRatio.Visible = True
            ' The Point is converted to a Size, so the button becomes 78 wide and 72 high; the
            ' final branch makes it 36 high instead.
            Me.BtnReset13.Size = New System.Drawing.Point(78, 72)
            Me.BtnReset13.Location = New System.Drawing.Point(0, 526)
            Me.BtnReset13.Visible = True
            Me.lblAI15.Text = "Low Current"
            Me.panlCheckBox.Visible = True
            Me.lblDCOffset15.PLCAddressValue = "65548"
            Me.lblDCOffset15.PLCAddressValue = 40716

            Me.lblCTRatio.PLCAddressValue = 40733
            Me.lblVTRatio.PLCAddressValue = 40735
            Me.lblDCOffset14.PLCAddressValue = 40715
        Else
            Tolerance = 1
            Me.lblGain14.Visible = False
            Me.lblOffset14.Visible = False
            Me.lblDCOffset15.Visible = True
            Me.txtVoltageMin14.Visible = False
            Me.txtVoltageMax14.Visible = False
            Me.txtSendToRTU14.Visible = False
            Me.txtOffset14.Visible = False
            Me.lblAI14.Visible = True
            Me.lblholdMaxValue15.Visible = False
            Me.lblLowCurrentMin.Location = New System.Drawing.Point(655, 5)
            lblLowCurrentMin.Visible = True
            Me.txtDCOffset14.Location = New System.Drawing.Point(796, 1)
            Me.lblDCOffset14.Location = New System.Drawing.Point(872, 6)
            Me.lblDCOffset14.ForeColor = Color.Red
            Me.lblDCOffset14.PLCAddressValue = 40715
            Me.lblDCOffset14.Visible = True
            Me.panlRatio.Visible = True
            Me.BtnReset13.Size = New System.Drawing.Point(78, 36)
            Me.BtnReset13.Location = New System.Drawing.Point(0, 526)
            Me.BtnReset13.Visible = True
            Me.lblAI15.Text = "Low Current"
            Me.panlCheckBox.Visible = True
            Me.lblDCOffset15.PLCAddressValue = "65548"
            Me.lblDCOffset15.PLCAddressValue = 40716
            Me.lblCTRatio.PLCAddressValue = 40733
            Me.lblVTRatio.PLCAddressValue = 40735
            Me.lblDCOffset14.PLCAddressValue = 40715
        End If

    End Sub

    ''' <summary>
    ''' All three buttons share this handler, and CheckedChanged fires for the button losing its
    ''' check as well as the one gaining it. A switch can therefore run setRadioButton twice, each
    ''' time from whichever button is checked then. rbSR300p sets "Model3", which setRadioButton
    ''' handles in its final branch. If none is checked, nothing changes.
    ''' </summary>
    Private Sub OnRadioButtonChanged(sender As Object, e As EventArgs) Handles rbSR400.CheckedChanged, rbSR300.CheckedChanged, rbSR300p.CheckedChanged
        If rbSR300.Checked Then
            Notes = "SR300p"
            setRadioButton()
        ElseIf rbSR400.Checked Then
            Notes = "SR400"
            setRadioButton()
        ElseIf rbSR300p.Checked Then
            Notes = "Model3"
            setRadioButton()
        End If
    End Sub

    ''' <summary>
    ''' Maps the identifier text to a model and SampleIndex: Id1 gives SR300p and 0, Id2 and Id3
    ''' give SR400 and 1, and Id4 gives Model3 and 1. Any other text leaves Notes, SampleIndex and
    ''' the layout as they were.
    ''' </summary>
    Private Sub OnIdentifierChanged(sender As Object, e As EventArgs) Handles lblId.TextChanged
        If lblId.Text = "Id1" Then
            Notes = "SR300p"
            SampleIndex = 0
            setRadioButton()
        ElseIf lblId.Text = "Id2" Then
            Notes = "SR400"
            SampleIndex = 1
            setRadioButton()
        ElseIf lblId.Text = "Id3" Then
            Notes = "SR400"
            SampleIndex = 1
            setRadioButton()
        ElseIf lblId.Text = "Id4" Then
            Notes = "Model3"
            SampleIndex = 1
            setRadioButton()
        End If
    End Sub
#End Region
#Region "Cannection State"
    ''' <summary>
    ''' The serial type (the string ConnectDevice tests) binds every listed control to GetModbusRTU(). Any other value, including an empty
    ''' one, binds them to GetModbusDriver(). A control left out of these arrays keeps its previous
    ''' ComComponent.
    ''' </summary>
    Public Sub cannectionState(type As String)
        ' Every element of both arrays gets the same driver, so their order doesn't matter. To add
        ' a Modbus-bound control, it must be listed here or it keeps its old driver.
        Dim aTempLable As BasicLabel() = New BasicLabel() {lblAI0, lblAI1, lblAI2, lblAI3, lblAI4, lblAI5, lblAI6, lblAI7, lblAI8, lblAI9, lblAI10, lblAI11, lblAI12, lblAI13, lblAI14, lblGain0, lblGain1, lblGain2, lblGain3, lblGain4, lblGain5,
            lblGain6, lblGain7, lblGain8, lblGain9, lblGain10, lblGain11, lblGain12, lblGain13, lblGain14, lblOffset0, lblOffset1, lblOffset2, lblOffset3, lblOffset4, lblOffset5, lblOffset6, lblOffset7, lblOffset8, lblOffset9,
            lblOffset10, lblOffset11, lblOffset12, lblOffset13, lblOffset14,
            lblDCOffset0, lblDCOffset1, lblDCOffset2, lblDCOffset3, lblDCOffset4, lblDCOffset5, lblDCOffset6, lblDCOffset7, lblDCOffset8, lblDCOffset9, lblDCOffset10, lblDCOffset11, lblDCOffset12, lblDCOffset13, lblDCOffset14, lblDCOffset15, lblCTRatio, lblVTRatio}
        Dim bTempLable As KeyboardInput() = New KeyboardInput() {txtSendToRTU0, txtSendToRTU1, txtSendToRTU2, txtSendToRTU3, txtSendToRTU4, txtSendToRTU5, txtSendToRTU6, txtSendToRTU7, txtSendToRTU8, txtSendToRTU9, txtSendToRTU10, txtSendToRTU11,
            txtSendToRTU12, txtSendToRTU13, txtSendToRTU14,
                               txtOffset0, txtOffset1, txtOffset2, txtOffset3, txtOffset4, txtOffset5, txtOffset6, txtOffset7, txtOffset8, txtOffset9, txtOffset10, txtOffset11, txtOffset12, txtOffset13, txtOffset14,
                               txtDCOffset0, txtDCOffset1, txtDCOffset2, txtDCOffset3, txtDCOffset4, txtDCOffset5, txtDCOffset6, txtDCOffset7, txtDCOffset8, txtDCOffset9, txtDCOffset10, txtDCOffset11, txtDCOffset12, txtDCOffset13, txtDCOffset14, txtDCOffset15, txtCTRatio, txtVTRatio}
        If type = StringTable.GetString(3136) Then
            For i As Integer = 0 To aTempLable.Length - 1
                aTempLable(i).ComComponent = GetModbusRTU()
            Next
            For i As Integer = 0 To bTempLable.Length - 1
                bTempLable(i).ComComponent = GetModbusRTU()
            Next
            ' btnSave is in neither array, so it is bound on its own in both branches.
            btnSave.ComComponent = GetModbusRTU()
        Else
            For i As Integer = 0 To aTempLable.Length - 1
                aTempLable(i).ComComponent = GetModbusDriver()
            Next
            For i As Integer = 0 To bTempLable.Length - 1
                bTempLable(i).ComComponent = GetModbusDriver()
            Next
            btnSave.ComComponent = GetModbusDriver()
        End If
    End Sub
#End Region

#Region "Form Close"
    ''' <summary>
    ''' _statusText becomes "Need Back" only after a hard reset. In that case the user is asked
    ''' whether to write 1 to register 38575 through the active driver. Answering No doesn't cancel
    ''' the close. Both paths stop this form's ConnectionTimer, restart MainForm's, show MainForm
    ''' and log the close.
    ''' </summary>
    Private Sub OnFormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If _statusText = "Need Back" Then
            If MessageBox.Show("Will you want to back to normal model ?", "Attention",
                    MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                If _connectionType = StringTable.GetString(3136) Then
                    GetModbusRTU().Write("38575", 1)
                Else
                    GetModbusDriver().Write("38575", 1)
                End If
                _logMessage = "Debug Model Back To Operating Model Successfully."
                WriteLogText(log, _logMessage)
            End If
            ConnectionTimer.Stop()
            MainForm.ConnectionTimer.Start()
            MainForm.Show()
            _logMessage = "Calibration Successfully Closed."
            WriteLogText(log, _logMessage)
        Else
            ConnectionTimer.Stop()
            MainForm.ConnectionTimer.Start()
            MainForm.Show()
            _logMessage = "Calibration Successfully Closed."
            WriteLogText(log, _logMessage)
        End If

        ' Resets the shared Splash.timer counter, as the button handlers here also do.
        Splash.timer = 0
        ' Each stop-and-abort pair has its own Try. An exception from one, such as aborting a
        ' thread field that is still Nothing, then can't skip the others.
        Try
            TimerAI.Stop()
            _aiValuesThread.Abort()
        Catch ex As Exception
        End Try
        Try
            TimerDCOffset.Stop()
            _displayThread.Abort()
        Catch ex As Exception

        End Try
        Try
            TimerForGainAndOffset.Stop()
            _auxThread.Abort()
        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "Read AI Data"

    ''' <summary>
    ''' The button's caption holds the toggle state. Starting enables Clear, Start and the source
    ''' panel. Stopping stops TimerAI, blanks the AI labels, disables those controls and aborts the
    ''' latest reader thread.
    ''' </summary>
    Private Sub OnStartScanClick(sender As Object, e As EventArgs) Handles BtnStartScan1.Click
        Splash.timer = 0
        If BtnStartScan1.Text = "Scan Analog Inputs" Then
            TimerAI.Start()
            BtnStartScan1.Text = "Stop Scan Analog Inputs"
            btnClear.Enabled = True
            btnStart1.Enabled = True
            panlSource.Enabled = True
        Else
            BtnStartScan1.Text = "Scan Analog Inputs"
            TimerAI.Stop()
            ClearAIValues()
            btnClear.Enabled = False
            btnStart1.Enabled = False
            panlSource.Enabled = False
            Try
                _aiValuesThread.Abort()
            Catch ex As Exception
                TimerAI.Stop()
                ClearAIValues()
                btnClear.Enabled = False
                btnStart1.Enabled = False
                panlSource.Enabled = False
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Every tick creates a fresh thread, and _aiValuesThread keeps only the newest. IsBackground
    ''' means these threads don't keep the process alive at exit.
    ''' </summary>
    Private Sub OnAiTimerTick(sender As Object, e As EventArgs) Handles TimerAI.Tick
        ' This is a process-wide setting. ShowAIValues hands its label updates to the UI thread.
        Control.CheckForIllegalCrossThreadCalls = False
        _aiValuesThread = New Thread(New ThreadStart(AddressOf Me.ShowAIValues))
        _aiValuesThread.IsBackground = True
        _aiValuesThread.Start()
    End Sub

    ''' <summary>
    ''' Reads input registers 30001 to 30015, one per label, into the shared CapturedValues list,
    ''' then writes them to lblAI0 to lblAI14 on the UI thread. For example, k = 0 reads 30001 and k
    ''' = 14 reads 30015. An exception from any read skips the label update entirely, so the labels
    ''' keep their previous values.
    ''' </summary>
    Public Sub ShowAIValues()
        Dim iRTU1 As Integer = 0
        Dim aTempLable As BasicLabel() = New BasicLabel() {lblAI0, lblAI1, lblAI2, lblAI3, lblAI4, lblAI5, lblAI6, lblAI7, lblAI8, lblAI9, lblAI10, lblAI11, lblAI12, lblAI13, lblAI14}

        Dim n As Integer = 0

        CapturedValues.Clear()
        Try
            If _connectionType = StringTable.GetString(3136) Then
                For k As Integer = 0 To aTempLable.Length - 1
                    n = 30000 + k + 1
                    ' Converting n to text and back yields the same number, so iRTU1 always equals
                    ' n.
                    iRTU1 = CInt(n.ToString)
                    CapturedValues.Add(GetModbusRTU().Read(iRTU1))
                    ' The serial path pauses 20 ms between reads; the other driver's path pauses
                    ' 10 ms.
                    Thread.Sleep(20)
                Next
                ' Invoke blocks this worker until the UI thread has copied the values. Labels are
                ' filled by list position, so j runs only as far as the reads that were captured.
                Me.Invoke(New MethodInvoker(Sub()
                                                For j As Integer = 0 To CapturedValues.Count - 1
                                                    aTempLable(j).Value = CapturedValues(j)
                                                Next
                                            End Sub))
            Else
                For k As Integer = 0 To aTempLable.Length - 1
                    n = 30000 + k + 1
                    iRTU1 = CInt(n.ToString)
                    CapturedValues.Add(GetModbusDriver().Read(iRTU1))
                    Thread.Sleep(10)
                Next
                Me.Invoke(New MethodInvoker(Sub()
                                                For j As Integer = 0 To CapturedValues.Count - 1
                                                    aTempLable(j).Value = CapturedValues(j)
                                                Next
                                            End Sub))
            End If

            _aiValuesThread.Abort()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Blanks all fifteen AI labels; called on the UI thread when scanning stops.
    ''' </summary>
    Private Sub ClearAIValues()
        Dim aTempLabl As BasicLabel() = New BasicLabel() {lblAI0, lblAI1, lblAI2, lblAI3, lblAI4, lblAI5, lblAI6, lblAI7, lblAI8, lblAI9, lblAI10, lblAI11, lblAI12, lblAI13, lblAI14}
        For i As Integer = 0 To aTempLabl.Length - 1
            aTempLabl(i).Value = ""
        Next
    End Sub
#End Region

    ''' <summary>
    ''' Writes 1 to register 48417 through the active driver, then sets _statusText to "Need Back".
    ''' Closing the form will then offer to write 38575 to return to the normal mode.
    ''' </summary>
    Private Sub OnHardResetClick(sender As Object, e As EventArgs) Handles BtnReset13.Click
        If _connectionType = StringTable.GetString(3136) Then
            GetModbusRTU().Write("48417", 1)
        Else
            GetModbusDriver().Write("48417", 1)
        End If
        _statusText = "Need Back"
        LogPlcWrite(48417, "Back To Init Calibration Value")
    End Sub
#Region "Reset Holding MAX"
    Private Sub OnHoldMaxResetClick(sender As Object, e As EventArgs) Handles lblHoldMax.Click
        Splash.timer = 0
        ResetHoldMax()
    End Sub

    ''' <summary>
    ''' Shows "0" in black on all fifteen hold-max labels and sets PrimaryUnit to "Stop" and
    ''' btnStart1's caption to "Start". Those two assignments sit inside the loop, but only their
    ''' final values matter.
    ''' </summary>
    Public Sub ResetHoldMax()
        Dim aTempLabl As Label() = New Label() {lblholdMaxValue1, lblholdMaxValue2, lblholdMaxValue3, lblholdMaxValue4, lblholdMaxValue5, lblholdMaxValue6, lblholdMaxValue7, lblholdMaxValue8,
                                                lblholdMaxValue9, lblholdMaxValue10, lblholdMaxValue11, lblholdMaxValue12, lblholdMaxValue13, lblholdMaxValue14, lblholdMaxValue15}
        For i As Integer = 0 To aTempLabl.Length - 1
            aTempLabl(i).Text = "0"
            PrimaryUnit = "Stop"
            aTempLabl(i).ForeColor = Color.Black
            btnStart1.Text = "Start"
        Next
    End Sub

    ''' <summary>
    ''' Same as ResetHoldMax except the labels are left empty rather than showing "0"; used when the
    ''' start button takes its stop path.
    ''' </summary>
    Public Sub ClearHoldMax()
        Dim aTempLabl As Label() = New Label() {lblholdMaxValue1, lblholdMaxValue2, lblholdMaxValue3, lblholdMaxValue4, lblholdMaxValue5, lblholdMaxValue6, lblholdMaxValue7, lblholdMaxValue8,
                                                lblholdMaxValue9, lblholdMaxValue10, lblholdMaxValue11, lblholdMaxValue12, lblholdMaxValue13, lblholdMaxValue14, lblholdMaxValue15}
        For i As Integer = 0 To aTempLabl.Length - 1
            aTempLabl(i).Text = ""
            PrimaryUnit = "Stop"
            aTempLabl(i).ForeColor = Color.Black
            btnStart1.Text = "Start"
        Next
    End Sub
    ''' <summary>
    ''' PrimaryUnit becomes "Start" before the branch, even on the stop path, where ClearHoldMax
    ''' then sets it back to "Stop". Only the exact caption "Start" takes the start path: it stops
    ''' Splash.timerForClose and calls StartScan("start scan"). Any other caption restarts
    ''' timerForClose, calls StartScan("Stop") and clears the hold-max labels.
    ''' </summary>
    Private Sub OnStartButtonClick(sender As Object, e As EventArgs) Handles btnStart1.Click
        PrimaryUnit = "Start"
        If btnStart1.Text = "Start" Then
            Splash.timer = 0
            Splash.timerForClose.Stop()
            StartScan("start scan")
        Else
            Splash.timer = 0
            Splash.timerForClose.Start()
            StartScan("Stop")
            ClearHoldMax()
        End If

    End Sub
#End Region
End Class
