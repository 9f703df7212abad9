' Runs the calibration screen's 15 analog channels: it keeps a peak-hold value per channel while a
' scan is on, reads each channel's gain and offset registers from a Modbus device, and writes
' fixed reset values back to those registers. StartScan sets SecondaryUnit to "stop", and the
' TextChanged handler checks that flag before it raises any hold label through
' SelectDigitalPanelMeter. TimerForGainAndOffset sets the pace of the register read: the first
' tick starts a background worker, and the third tick stops the timer, re-enables the panel and
' aborts the worker. Each device access picks GetModbusRTU or GetModbusDriver by comparing
' _connectionType with StringTable.GetString(3136). Gain registers run from 40685 to 40699 and
' offset registers from 40717 to 40731, one of each per channel.
Imports AdvancedHMIDrivers
Imports AdvancedHMIControls
Imports System.Threading

Partial Public Class frmCalibration
    Inherits Form

#Region "StartAndStopscanData of A modbus ID"
    ''' <summary>
    ''' Only the exact, case-sensitive string "start scan" takes the start branch. Any other
    ''' argument turns peak tracking off.
    ''' </summary>
    Public Sub StartScan(ByRef StartOrStop As String)
        If StartOrStop = "start scan" Then
            Dim arrylblDAQ() As BasicLabel = {Me.lblAI0, Me.lblAI1, Me.lblAI2, Me.lblAI3, Me.lblAI4, Me.lblAI5, Me.lblAI6, Me.lblAI7, Me.lblAI8, Me.lblAI9, Me.lblAI10, Me.lblAI11, Me.lblAI12, Me.lblAI13, Me.lblAI14}
            Dim arrylblholdMaxValue() As Label = {Me.lblholdMaxValue1, Me.lblholdMaxValue2, Me.lblholdMaxValue3, Me.lblholdMaxValue4, Me.lblholdMaxValue5, Me.lblholdMaxValue6, Me.lblholdMaxValue7, Me.lblholdMaxValue8, Me.lblholdMaxValue9, Me.lblholdMaxValue10, Me.lblholdMaxValue11, Me.lblholdMaxValue12, Me.lblholdMaxValue13, Me.lblholdMaxValue14, Me.lblholdMaxValue15}
            For i As Integer = 0 To arrylblDAQ.Length - 1
                ' Each hold label starts from the channel's current reading, so peaks count from
                ' this moment. An empty reading leaves a blank hold, and the handler then skips
                ' that channel.
                arrylblholdMaxValue(i).Text = arrylblDAQ(i).Value '''''initializesholdvalueoflabel
            Next
            ' "stop" is the value OnAnalogLabelClick tests before it updates holds. The stop
            ' branch below writes "stop scan", which turns updates off.
            Me.SecondaryUnit = "stop"
            Me.btnStart1.Text = "stop scan"
            Me.BtnStartScan1.Enabled = False
        Else
            Me.SecondaryUnit = "stop scan"
            Me.btnStart1.Text = "start scan"
            Me.BtnStartScan1.Enabled = True
        End If
    End Sub
#End Region
#Region "Reset HoldMax ValueLabel"
    ''' <summary>
    ''' Sets every hold label to "0" in black. With positive readings, any reading that rounds above
    ''' zero will raise the hold on the next text change.
    ''' </summary>
    Public Sub ResetHoldValueLabel()
        Dim arrylblholdMaxValue() As Label = {Me.lblholdMaxValue1, Me.lblholdMaxValue2, Me.lblholdMaxValue3, Me.lblholdMaxValue4, Me.lblholdMaxValue5, Me.lblholdMaxValue6, Me.lblholdMaxValue7, Me.lblholdMaxValue8, Me.lblholdMaxValue9, Me.lblholdMaxValue10, Me.lblholdMaxValue11, Me.lblholdMaxValue12, Me.lblholdMaxValue13, Me.lblholdMaxValue14, Me.lblholdMaxValue15}
        For i As Integer = 0 To arrylblholdMaxValue.Length - 1
            arrylblholdMaxValue(i).Text = "0"
            arrylblholdMaxValue(i).ForeColor = Color.Black
        Next
    End Sub
#End Region
#Region "Get maxHoldValue if it has"

    ''' <summary>
    ''' Runs for every text change on any of the 15 analog labels. The panel meter is updated at
    ''' once, and hold values are compared only while SecondaryUnit is "stop".
    ''' </summary>
    Private Sub OnAnalogLabelClick(sender As Object, e As EventArgs) Handles lblAI4.TextChanged, lblAI5.TextChanged, lblAI6.TextChanged, lblAI2.TextChanged, lblAI3.TextChanged, lblAI0.TextChanged, lblAI1.TextChanged, lblAI10.TextChanged, lblAI14.TextChanged, lblAI11.TextChanged, lblAI12.TextChanged, lblAI13.TextChanged, lblAI8.TextChanged, lblAI7.TextChanged, lblAI9.TextChanged
        Dim arrylblDAQ() As BasicLabel = {Me.lblAI0, Me.lblAI1, Me.lblAI2, Me.lblAI3, Me.lblAI4, Me.lblAI5, Me.lblAI6, Me.lblAI7, Me.lblAI8, Me.lblAI9, Me.lblAI10, Me.lblAI11, Me.lblAI12, Me.lblAI13, Me.lblAI14}
        Dim arrylblholdMaxValue() As Label = {Me.lblholdMaxValue1, Me.lblholdMaxValue2, Me.lblholdMaxValue3, Me.lblholdMaxValue4, Me.lblholdMaxValue5, Me.lblholdMaxValue6, Me.lblholdMaxValue7, Me.lblholdMaxValue8, Me.lblholdMaxValue9, Me.lblholdMaxValue10, Me.lblholdMaxValue11, Me.lblholdMaxValue12, Me.lblholdMaxValue13, Me.lblholdMaxValue14, Me.lblholdMaxValue15}
        Dim DAQ As BasicLabel = DirectCast(sender, BasicLabel)
        Dim Nameoflable As String = DAQ.Name
        Dim value As String = DAQ.Text
        Call Me.UpdateDigitalPanelMeter(Nameoflable, value)
        If Me.SecondaryUnit = "stop" Then
            ' Only the sender's value is tested here. The loop below then rechecks all 15
            ' channels, so one label's change can raise the hold of any other channel.
            If DAQ.Value <> "" Then
                For i As Integer = 0 To arrylblDAQ.Length - 1
                    ' Blank hold labels are skipped. A channel whose hold or AI text is not a
                    ' number is skipped as well.
                    Dim holdVal As Double
                    Dim aiVal As Double
                    If arrylblholdMaxValue(i).Text <> "" AndAlso Double.TryParse(arrylblholdMaxValue(i).Text, holdVal) AndAlso Double.TryParse(arrylblDAQ(i).Value, aiVal) Then
                        ' Both sides are rounded to Int32 with ties to even before they are
                        ' compared. Example: hold "12.4" and reading "12.6" give 12 < 13, so the
                        ' hold becomes "13" in red. Hold "12" and reading "12.4" give 12 = 12, so
                        ' nothing changes. Values outside the Int32 range make Convert.ToInt32
                        ' throw here.
                        If Convert.ToInt32(holdVal) < Convert.ToInt32(aiVal) Then
                            Dim channelName As String = arrylblDAQ(i).Name
                            ' The hold receives the rounded integer, so after the first raise it
                            ' holds no decimals.
                            Call Me.SelectDigitalPanelMeter(channelName, Convert.ToInt32(aiVal).ToString)
                        End If
                    End If
                Next
            End If
        End If
    End Sub
#End Region
#Region "Select LabelOf name to set Text and ForeColor  "
    ''' <summary>
    ''' Maps the name "lblAIn" to hold label index n, which is lblholdMaxValue(n+1), and marks the
    ''' new peak in red.
    ''' </summary>
    Public Sub SelectDigitalPanelMeter(ByRef name As String, ByRef ValueOfShow As String)
        Dim arrylblholdMaxValue() As Label = {Me.lblholdMaxValue1, Me.lblholdMaxValue2, Me.lblholdMaxValue3, Me.lblholdMaxValue4, Me.lblholdMaxValue5, Me.lblholdMaxValue6, Me.lblholdMaxValue7, Me.lblholdMaxValue8, Me.lblholdMaxValue9, Me.lblholdMaxValue10, Me.lblholdMaxValue11, Me.lblholdMaxValue12, Me.lblholdMaxValue13, Me.lblholdMaxValue14, Me.lblholdMaxValue15}
        ' Names are matched exactly. A name outside these 15 cases leaves every hold label
        ' unchanged.
        Select Case name
            Case "lblAI0"
                arrylblholdMaxValue(0).ForeColor = Color.Red
                arrylblholdMaxValue(0).Text = ValueOfShow
            Case "lblAI1"
                arrylblholdMaxValue(1).ForeColor = Color.Red
                arrylblholdMaxValue(1).Text = ValueOfShow
            Case "lblAI2"
                arrylblholdMaxValue(2).ForeColor = Color.Red
                arrylblholdMaxValue(2).Text = ValueOfShow
            Case "lblAI3"
                arrylblholdMaxValue(3).ForeColor = Color.Red
                arrylblholdMaxValue(3).Text = ValueOfShow
            Case "lblAI4"
                arrylblholdMaxValue(4).ForeColor = Color.Red
                arrylblholdMaxValue(4).Text = ValueOfShow
            Case "lblAI5"
                arrylblholdMaxValue(5).ForeColor = Color.Red
                arrylblholdMaxValue(5).Text = ValueOfShow
            Case "lblAI6"
                arrylblholdMaxValue(6).ForeColor = Color.Red
                arrylblholdMaxValue(6).Text = ValueOfShow
            Case "lblAI7"
                arrylblholdMaxValue(7).ForeColor = Color.Red
                arrylblholdMaxValue(7).Text = ValueOfShow
            Case "lblAI8"
                arrylblholdMaxValue(8).ForeColor = Color.Red
                arrylblholdMaxValue(8).Text = ValueOfShow
            Case "lblAI9"
                arrylblholdMaxValue(9).ForeColor = Color.Red
                arrylblholdMaxValue(9).Text = ValueOfShow
            Case "lblAI10"
                arrylblholdMaxValue(10).ForeColor = Color.Red
                arrylblholdMaxValue(10).Text = ValueOfShow
            Case "lblAI11"
                arrylblholdMaxValue(11).ForeColor = Color.Red
                arrylblholdMaxValue(11).Text = ValueOfShow
            Case "lblAI12"
                arrylblholdMaxValue(12).ForeColor = Color.Red
                arrylblholdMaxValue(12).Text = ValueOfShow
            Case "lblAI13"
                arrylblholdMaxValue(13).ForeColor = Color.Red
                arrylblholdMaxValue(13).Text = ValueOfShow
            Case "lblAI14"
                arrylblholdMaxValue(14).ForeColor = Color.Red
                arrylblholdMaxValue(14).Text = ValueOfShow
        End Select
    End Sub
#End Region
#Region "ClearButton of holdMax Value"
    Private Sub OnResetHoldClick(sender As Object, e As EventArgs) Handles btnClear.Click
        Call Me.ClearHoldMax()
        ' Splash.timer is set back to 0 in each of this form's button handlers.
        Splash.timer = 0
    End Sub
#End Region
#Region "StartShwoSValueOfOffsetAndGain Button"

    Private Sub OnStartCalibrationClick(sender As Object, e As EventArgs) Handles btnScanOffsetAndGain.Click
        ' The panel stays disabled until the third tick of OnScanTimerTick enables it again.
        panlGain_Offset.Enabled = False
        ' The labels are cleared first, so they stay blank unless the worker reads and applies all
        ' values.
        Call ClearGainValues()
        Call Me.ClearOffsetValues()
        ' Restarting resets RetryCount, so the next tick counts as the first one and starts a new
        ' worker.
        Call Me.RestartScanTimer()
        Splash.timer = 0
    End Sub
#End Region
#Region "StartTimerOfClickButtonCount"
    Private Sub OnScanTimerTick(sender As Object, e As EventArgs) Handles TimerForGainAndOffset.Tick
        RetryCount = RetryCount + 1
        ' Tick 2 does nothing, so the worker has two timer intervals, from the first tick to the
        ' third, before it is aborted.
        If RetryCount = 1 Then
            ' This is a process-wide setting. The worker thread started below hands its gain and
            ' offset label updates to the UI thread.
            Control.CheckForIllegalCrossThreadCalls = False
            _auxThread = New Threading.Thread(AddressOf Me.ShowOffSetAndGainValu)
            _auxThread.IsBackground = True
            _auxThread.Start()
        ElseIf RetryCount = 3 Then
            Me.TimerForGainAndOffset.Stop()
            Me.panlGain_Offset.Enabled = True
            ' The worker is aborted whether or not it has finished its reads.
            _auxThread.Abort()

            RetryCount = 0
        End If
    End Sub
#Region "RefreshButtonOfTimerStartingSomeCodeAfterInterval"
    ''' <summary>
    ''' Stopping before starting begins a fresh interval. Setting RetryCount to 0 makes the next
    ''' tick start the worker again.
    ''' </summary>
    Private Sub RestartScanTimer()
        Me.TimerForGainAndOffset.Stop()
        Me.RetryCount = 0
        TimerForGainAndOffset.Start()
    End Sub
#End Region
#End Region
    ''' <summary>
    ''' Runs on the worker thread. It makes 30 sequential reads with a 20 ms pause after each one,
    ''' so the pauses alone add 600 ms.
    ''' </summary>
    Public Sub ShowOffSetAndGainValu()
        Dim arryGainlbl() As BasicLabel = {Me.lblGain0, Me.lblGain1, Me.lblGain2, Me.lblGain3, Me.lblGain4, Me.lblGain5, Me.lblGain6, Me.lblGain7, Me.lblGain8, Me.lblGain9, Me.lblGain10, Me.lblGain11, Me.lblGain12, Me.lblGain13, Me.lblGain14, Me.lblOffset0, Me.lblOffset1, Me.lblOffset2, Me.lblOffset3, Me.lblOffset4, Me.lblOffset5, Me.lblOffset6, Me.lblOffset7, Me.lblOffset8, Me.lblOffset9, Me.lblOffset10, Me.lblOffset11, Me.lblOffset12, Me.lblOffset13, Me.lblOffset14}
        Dim arryGainlblonly() As BasicLabel = {Me.lblGain0, Me.lblGain1, Me.lblGain2, Me.lblGain3, Me.lblGain4, Me.lblGain5, Me.lblGain6, Me.lblGain7, Me.lblGain8, Me.lblGain9, Me.lblGain10, Me.lblGain11, Me.lblGain12, Me.lblGain13, Me.lblGain14}
        Dim arryOffsetlblonly() As BasicLabel = {Me.lblOffset0, Me.lblOffset1, Me.lblOffset2, Me.lblOffset3, Me.lblOffset4, Me.lblOffset5, Me.lblOffset6, Me.lblOffset7, Me.lblOffset8, Me.lblOffset9, Me.lblOffset10, Me.lblOffset11, Me.lblOffset12, Me.lblOffset13, Me.lblOffset14}

        Dim RegOffset As Integer = 0
        ' ErrorList is a form field shared with the UI delegate below. Clearing it makes its
        ' entries line up with the indexes of arryGainlbl.
        ErrorList.Clear()
        Try
            If Me._connectionType = StringTable.GetString(3136) Then
                For a As Integer = 0 To arryGainlblonly.Length - 1
                    ' Example: a = 0 reads register 40685, and a = 14 reads 40699. The string is
                    ' converted back to Integer when it is assigned to RegOffset.
                    RegOffset = (40684 + a + 1).ToString
                    ErrorList.Add(GetModbusRTU().Read(RegOffset))
                    Thread.Sleep(20)
                Next
                For c As Integer = 0 To arryOffsetlblonly.Length - 1
                    ' Example: c = 0 reads 40717, and c = 14 reads 40731.
                    RegOffset = (40716 + c + 1).ToString
                    ErrorList.Add(GetModbusRTU().Read(RegOffset))

                    Thread.Sleep(20)
                Next

                ' Invoke blocks the worker until the UI thread applies the values. Entry b goes to
                ' arryGainlbl(b): indexes 0 to 14 are gains and 15 to 29 are offsets. The read
                ' order must therefore match the order of the combined array.
                Me.Invoke(New MethodInvoker(Sub()
                                                For b As Integer = 0 To ErrorList.Count - 1
                                                    arryGainlbl(b).Value = ErrorList(b)
                                                Next
                                            End Sub))
            Else
                ' Same sequence through GetModbusDriver for the other connection type.
                For a As Integer = 0 To arryGainlblonly.Length - 1
                    RegOffset = (40684 + a + 1).ToString
                    ErrorList.Add(GetModbusDriver().Read(RegOffset))
                    Thread.Sleep(20)
                Next
                For c As Integer = 0 To arryOffsetlblonly.Length - 1
                    RegOffset = (40716 + c + 1).ToString
                    ErrorList.Add(GetModbusDriver().Read(RegOffset))

                    Thread.Sleep(20)
                Next

                Me.Invoke(New MethodInvoker(Sub()
                                                For b As Integer = 0 To ErrorList.Count - 1
                                                    arryGainlbl(b).Value = ErrorList(b)
                                                Next
                                            End Sub))
            End If

            ' The worker ends by aborting itself. A failed read jumps to the empty Catch, no label
            ' is updated, and the labels cleared by OnStartCalibrationClick stay blank.
            _auxThread.Abort()
        Catch ex As Exception
        End Try
    End Sub


#Region "ClearButtonOfGain,OffsetValuelabelText"

    ''' <summary>
    ''' Clicking the gain column heading blanks the 15 gain labels. The offset heading does the same
    ''' for offsets.
    ''' </summary>
    Private Sub OnClearGainClick(sender As Object, e As EventArgs) Handles lblGain.Click
        Call Me.ClearGainValues()
    End Sub
    Private Sub OnClearOffsetClick(sender As Object, e As EventArgs) Handles lblOffset.Click
        Call Me.ClearOffsetValues()
    End Sub
    Private Sub ClearGainValues()
        Dim arryGainlbl() As BasicLabel = {Me.lblGain0, Me.lblGain1, Me.lblGain2, Me.lblGain3, Me.lblGain4, Me.lblGain5, Me.lblGain6, Me.lblGain7, Me.lblGain8, Me.lblGain9, Me.lblGain10, Me.lblGain11, Me.lblGain12, Me.lblGain13, Me.lblGain14}
        For a As Integer = 0 To arryGainlbl.Length - 1
            arryGainlbl(a).Value = ""
        Next
    End Sub
    Private Sub ClearOffsetValues()
        Dim arryOffsetlbl() As BasicLabel = {Me.lblOffset0, Me.lblOffset1, Me.lblOffset2, Me.lblOffset3, Me.lblOffset4, Me.lblOffset5, Me.lblOffset6, Me.lblOffset7, Me.lblOffset8, Me.lblOffset9, Me.lblOffset10, Me.lblOffset11, Me.lblOffset12, Me.lblOffset13, Me.lblOffset14}
        For b As Integer = 0 To arryOffsetlbl.Length - 1
            arryOffsetlbl(b).Value = ""
        Next
    End Sub
    ' Label17-20 head the min / max meter columns and the gain / offset inputs; a click clears its column.
    Private Sub OnClearMinClick(sender As Object, e As EventArgs) Handles Label17.Click
        For Each c As Control In New Control() {txtVoltageMin0, txtVoltageMin1, txtVoltageMin2, txtVoltageMin3, txtVoltageMin4, txtVoltageMin5, txtVoltageMin6, txtVoltageMin7, txtVoltageMin8, txtVoltageMin9, txtVoltageMin10, txtVoltageMin11, txtVoltageMin12, txtVoltageMin13, txtVoltageMin14, lblMinDig0, lblMinDig1, lblMinDig2, lblMinDig3, lblMinDig4, lblMinDig5, lblMinDig6, lblMinDig7, lblMinDig8, lblMinDig9, lblMinDig10, lblMinDig11, lblMinDig12, lblMinDig13, lblMinDig14}
            c.Text = ""
        Next
    End Sub
    Private Sub OnClearMaxClick(sender As Object, e As EventArgs) Handles Label18.Click
        For Each c As Control In New Control() {txtVoltageMax0, txtVoltageMax1, txtVoltageMax2, txtVoltageMax3, txtVoltageMax4, txtVoltageMax5, txtVoltageMax6, txtVoltageMax7, txtVoltageMax8, txtVoltageMax9, txtVoltageMax10, txtVoltageMax11, txtVoltageMax12, txtVoltageMax13, txtVoltageMax14, lblMaxDig0, lblMaxDig1, lblMaxDig2, lblMaxDig3, lblMaxDig4, lblMaxDig5, lblMaxDig6, lblMaxDig7, lblMaxDig8, lblMaxDig9, lblMaxDig10, lblMaxDig11, lblMaxDig12, lblMaxDig13, lblMaxDig14}
            c.Text = ""
        Next
    End Sub
    Private Sub OnClearGainInputsClick(sender As Object, e As EventArgs) Handles Label19.Click
        For Each c As Control In New Control() {txtSendToRTU0, txtSendToRTU1, txtSendToRTU2, txtSendToRTU3, txtSendToRTU4, txtSendToRTU5, txtSendToRTU6, txtSendToRTU7, txtSendToRTU8, txtSendToRTU9, txtSendToRTU10, txtSendToRTU11, txtSendToRTU12, txtSendToRTU13, txtSendToRTU14}
            c.Text = ""
        Next
    End Sub
    Private Sub OnClearOffsetInputsClick(sender As Object, e As EventArgs) Handles Label20.Click
        For Each c As Control In New Control() {txtOffset0, txtOffset1, txtOffset2, txtOffset3, txtOffset4, txtOffset5, txtOffset6, txtOffset7, txtOffset8, txtOffset9, txtOffset10, txtOffset11, txtOffset12, txtOffset13, txtOffset14}
            c.Text = ""
        Next
    End Sub
#End Region

#Region "ResetTheValueOfGainAndOffset"
    ''' <summary>
    ''' After a Yes, writes 1000 to each gain register, 40685 to 40699, logs each write, and then
    ''' blanks the gain labels. No returns without touching the device.
    ''' </summary>
    Private Sub OnWriteGainClick(sender As Object, e As EventArgs) Handles btnResetGain.Click
        Splash.timer = 0
        If MessageBox.Show("Do you want to reset the gain value?", "Gain", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Dim arryGainlbl() As BasicLabel = {Me.lblGain0, Me.lblGain1, Me.lblGain2, Me.lblGain3, Me.lblGain4, Me.lblGain5, Me.lblGain6, Me.lblGain7, Me.lblGain8, Me.lblGain9, Me.lblGain10, Me.lblGain11, Me.lblGain12, Me.lblGain13, Me.lblGain14}
            For a As Integer = 0 To arryGainlbl.Length - 1
                If Me._connectionType = StringTable.GetString(3136) Then
                    ' The RTU or the driver path is chosen again for every register, from the same
                    ' _connectionType comparison used by the read.
                    GetModbusRTU().Write((40684 + a + 1).ToString, 1000)
                Else
                    GetModbusDriver().Write((40684 + a + 1).ToString, 1000)
                End If
                Call LogPlcWrite(40684 + a + 1, "1000")
                _statusText = "a"
                ' This loop runs on the UI thread. The 15 pauses of 20 ms hold the form for at
                ' least 300 ms.
                System.Threading.Thread.Sleep(20)
            Next
            ' SetCalibrationMode is called only once all 15 writes have been attempted.
            Call SetCalibrationMode()
            Me.ClearGainValues()
        Else
            Return

        End If

    End Sub
    ''' <summary>
    ''' Same flow as the gain reset, but it writes 0 to offset registers 40717 to 40731.
    ''' </summary>
    Private Sub OnWriteOffsetClick(sender As Object, e As EventArgs) Handles btnResetOffset.Click
        Splash.timer = 0
        If MessageBox.Show("Do you want to reset the offset value?", "Offset", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Dim arryOffsetlbl() As BasicLabel = {Me.lblOffset0, Me.lblOffset1, Me.lblOffset2, Me.lblOffset3, Me.lblOffset4, Me.lblOffset5, Me.lblOffset6, Me.lblOffset7, Me.lblOffset8, Me.lblOffset9, Me.lblOffset10, Me.lblOffset11, Me.lblOffset12, Me.lblOffset13, Me.lblOffset14}
            For a As Integer = 0 To arryOffsetlbl.Length - 1
                If Me._connectionType = StringTable.GetString(3136) Then
                    GetModbusRTU().Write((40716 + a + 1).ToString, 0)
                Else
                    GetModbusDriver().Write((40716 + a + 1).ToString, 0)
                End If
                Call LogPlcWrite((40716 + a + 1).ToString, "0")
                _statusText = "a"
                System.Threading.Thread.Sleep(20)
            Next
            Call SetCalibrationMode()

            Me.ClearOffsetValues()
        Else
            Return
        End If
    End Sub
#Region "ResetDCOffset1"
    ''' <summary>
    ''' After a Yes, ResetValues and ResetDCOffset run in that order, followed by
    ''' SetCalibrationMode.
    ''' </summary>
    Private Sub OnResetCalibrationClick(sender As Object, e As EventArgs) Handles btnResetDCOffset1.Click
        Splash.timer = 0
        If MessageBox.Show("Do you want reset value of offset and gain ?", "Reset dc offset1", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Me.ResetValues()
            Me.ResetDCOffset()
            Call SetCalibrationMode()
        Else
            Return
        End If
    End Sub
#End Region

#End Region
    ''' <summary>
    ''' Returns True only when every channel still holds reset values, with gain 1000 or 0 and
    ''' offset 0, which match the values the two reset handlers write.
    ''' </summary>
    Public Function ReadGianAndOffset() As Boolean
        Dim arryGain As New List(Of Integer)
        Dim arryOffset As New List(Of Integer)
        ' Reads in channel order, gain first and then offset, with a 20 ms pause per channel. Read
        ' or conversion exceptions are not caught here and reach the caller.
        For i As Integer = 0 To 14
            If Me._connectionType = StringTable.GetString(3136) Then
                arryGain.Add(Convert.ToInt32(GetModbusRTU().Read((40685 + i).ToString)))
                arryOffset.Add(Convert.ToInt32(GetModbusRTU().Read((40717 + i).ToString)))
            Else
                arryGain.Add(Convert.ToInt32(GetModbusDriver().Read((40685 + i).ToString)))
                arryOffset.Add(Convert.ToInt32(GetModbusDriver().Read((40717 + i).ToString)))
            End If
            Thread.Sleep(20)
        Next
        For i As Integer = 0 To arryGain.Count - 1
            ' Example: if all gains are 1000 and all offsets are 0, the check reaches i = 14 and
            ' returns True. A gain of 998 on channel 3 returns False at i = 3 without checking the
            ' later channels.
            If (arryGain(i) = 1000 Or arryGain(i) = 0) And arryOffset(i) = 0 Then
                ' True is returned only after the last channel passes, so one failing channel
                ' anywhere gives False.
                If i = arryGain.Count - 1 Then
                    Return True
                End If
            Else
                Return False
            End If
        Next
        arryGain.Clear()
        arryOffset.Clear()
    End Function
End Class
