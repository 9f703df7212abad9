Imports MfgControl.AdvancedHMI.Drivers
Imports System.Threading


Partial Public Class frmCalibration
    Inherits Form

    Public Sub ResetDCOffset()
        Dim arrXm() As String = {CFAddress.Channel0_dc_offset, CFAddress.Channel1_dc_offset, CFAddress.Channel2_dc_offset,
                                       CFAddress.Channel3_dc_offset, CFAddress.Channel4_dc_offset, CFAddress.Channel5_dc_offset,
                                       CFAddress.Channel6_dc_offset, CFAddress.Channel7_dc_offset, CFAddress.Channel8_dc_offset,
                                       CFAddress.Channel9_dc_offset, CFAddress.Channel10_dc_offset, CFAddress.Channel11_dc_offset,
                                       CFAddress.Channel12_dc_offset, CFAddress.Channel13_dc_offset, CFAddress.Channel14_dc_offset}
        Dim dcofsetAdrr As Integer = 40701
        ' Each loop over the channel arrays stops SampleIndex entries short of the end, so only
        ' the first 15 - SampleIndex channels are handled. The DC offset register for channel n is
        ' 40701 + n.
        For XI = 0 To arrXm.Length - 1 - SampleIndex
            ' The value written is the numeric content of the CFAddress entry. A non-numeric entry
            ' makes Convert.ToInt32 throw, after the earlier channels have already been written.
            Dim value As Integer = Convert.ToInt32(arrXm(XI))

            If _connectionType = StringTable.GetString(3136) Then
                GetModbusRTU().Write(dcofsetAdrr, value)
                LogPlcWrite(dcofsetAdrr, value.ToString)
            Else
                GetModbusDriver().Write(dcofsetAdrr, value)
                LogPlcWrite(dcofsetAdrr, value.ToString)
            End If

            dcofsetAdrr = dcofsetAdrr + 1 ' loop to next address
            ' The 100 ms pause between writes blocks the calling thread. All 15 channels take
            ' about 1.5 s.
            Thread.Sleep(100)
        Next
        _statusText = AI0
    End Sub
    Public Sub ResetValues()
        Dim LblsVA() As AdvancedHMIControls.BasicLabel = {lblDCOffset0, lblDCOffset1, lblDCOffset2, lblDCOffset3, lblDCOffset4,
                                                  lblDCOffset5, lblDCOffset6, lblDCOffset7, lblDCOffset8, lblDCOffset9,
                                                  lblDCOffset10, lblDCOffset11, lblDCOffset12, lblDCOffset13, lblDCOffset14}
        For xb = 0 To LblsVA.Length - 1 - SampleIndex
            LblsVA(xb).Value = ""
        Next
    End Sub
    Private Sub SetCalibrationMode()
        If _connectionType = StringTable.GetString(3136) Then
            GetModbusRTU().Write("193742", 1)
        Else
            GetModbusDriver().Write("193742", 1)
        End If
    End Sub
    Private Sub OnViewDCOffsetClick(sender As Object, e As EventArgs) Handles btnCalculate.Click
        My.Forms.Splash.timer = 0
        If CheckAi() Then
            ViewDCOffset()
        Else
            MessageBox.Show(" Please apply the calibration !", "RTU", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
    Public Function CheckAi() As Boolean
        Dim arrXi() As AdvancedHMIControls.BasicLabel = {lblAI0, lblAI1, lblAI2, lblAI3, lblAI4, lblAI5, lblAI6, lblAI7, lblAI8, lblAI9,
                                                  lblAI10, lblAI11, lblAI12, lblAI13, lblAI14}
        ' All 15 labels must hold a value, whatever SampleIndex is. The first empty one returns
        ' False.
        For xI = 0 To arrXi.Length - 1
            If arrXi(xI).Value <> "" Then ' check if there is digital in rgister
                CheckAi = True
            Else
                CheckAi = False
                ' Setting the counter past the end ends the loop at the first empty label, so a
                ' later non-empty label cannot turn the result back to True.
                xI = arrXi.Length
            End If
        Next
    End Function
    Public Sub ViewDCOffset()
        Dim arrXt() As AdvancedHMIControls.KeyboardInput = {txtDCOffset0, txtDCOffset1, txtDCOffset2, txtDCOffset3, txtDCOffset4,
                                 txtDCOffset5, txtDCOffset6, txtDCOffset7, txtDCOffset8, txtDCOffset9,
                                 txtDCOffset10, txtDCOffset11, txtDCOffset12, txtDCOffset13, txtDCOffset14}
        Dim arrXm() As AdvancedHMIControls.BasicLabel = {lblAI0, lblAI1, lblAI2, lblAI3, lblAI4, lblAI5, lblAI6, lblAI7, lblAI8, lblAI9,
                                                  lblAI10, lblAI11, lblAI12, lblAI13, lblAI14}
        For XI = 0 To arrXt.Length - 1 - SampleIndex
            arrXt(XI).Text = GetDCoffsetValue(arrXm(XI).Value, Tolerance)
        Next
    End Sub
    Public Sub SetDCOffsetvalue()
        Dim arrXm() As AdvancedHMIControls.BasicLabel = {lblAI0, lblAI1, lblAI2, lblAI3, lblAI4, lblAI5, lblAI6, lblAI7, lblAI8, lblAI9,
                                                  lblAI10, lblAI11, lblAI12, lblAI13, lblAI14}
        Dim arrXn() As AdvancedHMIControls.BasicLabel = {lblDCOffset0, lblDCOffset1, lblDCOffset2, lblDCOffset3, lblDCOffset4,
                                 lblDCOffset5, lblDCOffset6, lblDCOffset7, lblDCOffset8, lblDCOffset9,
                                 lblDCOffset10, lblDCOffset11, lblDCOffset12, lblDCOffset13, lblDCOffset14}
        For XI = 0 To arrXn.Length - 1
            arrXn(XI).PLCAddressValue = (40701 + XI).ToString
            arrXn(XI).Value = GetDCoffsetValue(arrXm(XI).Value, Tolerance)
        Next
    End Sub

    Private Sub OnClearClick(sender As Object, e As EventArgs) Handles lblDCOffset.Click
        ClearDCOffsetInputs()
    End Sub

    Private Sub ClearDCOffsetInputs()
        Dim arrXm() As AdvancedHMIControls.BasicLabel = {lblDCOffset0, lblDCOffset1, lblDCOffset2, lblDCOffset3, lblDCOffset4,
                                                        lblDCOffset5, lblDCOffset6, lblDCOffset7, lblDCOffset8, lblDCOffset9,
                                                        lblDCOffset10, lblDCOffset11, lblDCOffset12, lblDCOffset13, lblDCOffset14}
        Dim arrXtx() As AdvancedHMIControls.KeyboardInput = {txtDCOffset0, txtDCOffset1, txtDCOffset2, txtDCOffset3, txtDCOffset4,
                                                             txtDCOffset5, txtDCOffset6, txtDCOffset7, txtDCOffset8, txtDCOffset9,
                                                            txtDCOffset10, txtDCOffset11, txtDCOffset12, txtDCOffset13, txtDCOffset14}
        For XI = 0 To arrXm.Length - 1 - SampleIndex
            arrXm(XI).Value = ""
            arrXtx(XI).Text = ""
        Next
    End Sub
    Private Sub OnStartPollClick(sender As Object, e As EventArgs) Handles btnScanDCOffset.Click
        My.Forms.Splash.timer = 0
        ' The panel stays disabled until the second toggle click re-enables it.
        PanllblDCOffset.Enabled = False
        ClearDCOffsetInputs()
        TimerDCOffset.Start()
    End Sub
    Private Sub OnDcOffsetTimerTick(sender As Object, e As EventArgs) Handles TimerDCOffset.Tick
        ' Odd clicks start the read thread, and even clicks stop the scan timer, re-enable the
        ' panel and end the thread.
        FailCount = FailCount + 1
        If FailCount = 1 Then
            CheckForIllegalCrossThreadCalls = False
            _displayThread = New Thread(AddressOf ShowDCOffSetsValu)
            _displayThread.IsBackground = True
            _displayThread.Start()
        ElseIf FailCount = 2 Then
            TimerDCOffset.Stop()
            PanllblDCOffset.Enabled = True
            _displayThread.Abort()
            FailCount = 0
        End If
    End Sub

    Public Sub ShowDCOffSetsValu()
        Try
            Dim X1M() As AdvancedHMIControls.BasicLabel = {lblDCOffset0, lblDCOffset1, lblDCOffset2, lblDCOffset3, lblDCOffset4,
                                               lblDCOffset5, lblDCOffset6, lblDCOffset7, lblDCOffset8, lblDCOffset9,
                                               lblDCOffset10, lblDCOffset11, lblDCOffset12, lblDCOffset13, lblDCOffset14}

            Dim s1 As Integer = 0
            ' Clearing keeps list index i matched to channel i. Without it, the reads of earlier
            ' runs would fill the labels.
            WarningList.Clear()
            If _connectionType = StringTable.GetString(3136) Then
                For I = 0 To X1M.Length - 1 - SampleIndex
                    ' Reads use the same 40701 + n mapping that the writes use.
                    Dim dcofset1Addr As Integer = 40700 + I + 1
                    s1 = dcofset1Addr.ToString
                    WarningList.Add(GetModbusRTU().Read(s1))
                    Thread.Sleep(10)
                Next
                Me.Invoke(New MethodInvoker(Sub()
                                                For i = 0 To WarningList.Count - 1 'read value from the list store by the specifi address value
                                                    X1M(i).Value = WarningList(i)
                                                Next
                                            End Sub))
            Else
                For I = 0 To X1M.Length - 1 - SampleIndex
                    Dim dcofset1Addr As Integer = 40700 + I + 1
                    s1 = dcofset1Addr.ToString
                    WarningList.Add(GetModbusDriver().Read(s1))
                    Thread.Sleep(10)
                Next
                Me.Invoke(New MethodInvoker(Sub()
                                                For i = 0 To WarningList.Count - 1 'read value from the list store by the specifi address value
                                                    X1M(i).Value = WarningList(i)
                                                Next
                                            End Sub))
            End If

            _displayThread.Abort()
        Catch ex As Exception
            ' A failed read is shown on the UI thread. A stop, or a closed form, shows nothing.
            If Not TypeOf ex Is ThreadAbortException AndAlso Me.IsHandleCreated AndAlso Not Me.IsDisposed Then
                Me.BeginInvoke(New MethodInvoker(Sub() MessageBox.Show("DC offset read failed: " & ex.Message, "RTU", MessageBoxButtons.OK, MessageBoxIcon.Error)))
            End If
        End Try
    End Sub


    Private Sub btnApplyChange_Click(sender As Object, e As EventArgs) Handles btnApply.Click
        My.Forms.Splash.timer = 0
        ResetLabelDCOffset()
        ' setDCOfset's early exit on an empty input does not stop this handler. SetCalibrationMode
        ' still writes 1 to register 193742 afterwards.
        setDCOfset()
        SetCalibrationMode()
    End Sub
    Public Sub ResetLabelDCOffset()
        Dim arrxm() As AdvancedHMIControls.BasicLabel = {lblDCOffset0, lblDCOffset1, lblDCOffset2, lblDCOffset3, lblDCOffset4,
                                                    lblDCOffset5, lblDCOffset6, lblDCOffset7, lblDCOffset8, lblDCOffset9,
                                                    lblDCOffset10, lblDCOffset11, lblDCOffset12, lblDCOffset13, lblDCOffset14}
        For xc = 0 To arrxm.Length - 1 - SampleIndex
            arrxm(xc).Value = ""
        Next
    End Sub
    Public Sub setDCOfset()
        Dim arrXm() As AdvancedHMIControls.BasicLabel = {lblDCOffset0, lblDCOffset1, lblDCOffset2, lblDCOffset3, lblDCOffset4,
                                                    lblDCOffset5, lblDCOffset6, lblDCOffset7, lblDCOffset8, lblDCOffset9,
                                                    lblDCOffset10, lblDCOffset11, lblDCOffset12, lblDCOffset13, lblDCOffset14}
        Dim arrXt() As AdvancedHMIControls.KeyboardInput = {txtDCOffset0, txtDCOffset1, txtDCOffset2, txtDCOffset3, txtDCOffset4,
                                 txtDCOffset5, txtDCOffset6, txtDCOffset7, txtDCOffset8, txtDCOffset9,
                                 txtDCOffset10, txtDCOffset11, txtDCOffset12, txtDCOffset13, txtDCOffset14}
        Dim dcofsetAdrr As Integer = 40701
        ' Every channel's box is checked before any write. An empty or non-numeric box stops
        ' the apply before anything is written.
        If HasInvalidDCOffsetInput(arrXt) Then
            MessageBox.Show("the value can't be empty Must be calculated first", "Waring", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        Else
            For xi = 0 To arrXt.Length - 1 - SampleIndex
                Dim value As Integer = Convert.ToInt32(arrXt(xi).Text)
                LogPlcWrite(dcofsetAdrr, value.ToString)
                ' Values above 32767 are turned into the signed 16-bit value with the same bit
                ' pattern, e.g. 40000 - 65536 = -25536, so the register gets the same bits. The
                ' log line above runs before this, so it records the unsigned value.
                If (value > 32767) Then
                    value = value - 65536
                End If
                If _connectionType = StringTable.GetString(3136) Then
                    GetModbusRTU().Write(dcofsetAdrr, value)
                Else
                    GetModbusDriver().Write(dcofsetAdrr, value)
                End If

                dcofsetAdrr = dcofsetAdrr + 1 ' to go to the next address
                Thread.Sleep(100)
            Next
            ' The inputs are cleared only after every write has run, so the offsets must be
            ' recalculated before the next Apply.
            For x5 = 0 To arrXt.Length - 1 - SampleIndex
                arrXt(x5).Text = ""
            Next
        End If
        _statusText = AI0
    End Sub
    Private Function HasInvalidDCOffsetInput(ByVal inputs() As AdvancedHMIControls.KeyboardInput) As Boolean
        For xi = 0 To inputs.Length - 1 - SampleIndex
            Dim parsed As Integer
            If Not Integer.TryParse(inputs(xi).Text, parsed) Then
                Return True
            End If
        Next
        Return False
    End Function
    Public Function GetDCoffsetValue(ByVal AIVal As String, ByVal MulNum As Double) As String
        Dim signe As Integer
        ' A negative reading is turned back into its unsigned 16-bit form, e.g. -100 + 65536 =
        ' 65436. This is the reverse of the step in setDCOfset. An empty or non-numeric AIVal
        ' makes Convert.ToInt64 throw.
        signe = Convert.ToInt64(AIVal)
        If signe < 0 Then
            signe = signe + 65536
        End If
        ' Assigning the Double to an Integer rounds to the nearest whole number, with ties going
        ' to the even one. For example, 65436 / 3 = 21812. A MulNum of zero gives Infinity, and
        ' the conversion then throws OverflowException.
        Dim DCOffVal As Integer = signe / MulNum
        Return DCOffVal.ToString
    End Function
    Public Function MesuerGain(ByVal V_MoltiMetrMin As Double, ByVal V_MoltiMetrMax As Double, ByVal V_AIMin As Double, ByVal V_AIMax As Double) As Integer
        Dim gainValue As Double
        'Calculate Gain of AI 
        If V_MoltiMetrMin = 0 Or V_MoltiMetrMax = 0 Or V_AIMin = 0 Or V_AIMax = 0 Then
            MessageBox.Show("Fill out the action please!", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' The gain is scaled by 1000 so it survives the integer return. For example, readings
            ' of 2 V and 10 V against AI counts of 200 and 2000 give 8 / 1800 * 1000 = 4.44, which
            ' is returned as 4.
            gainValue = (V_MoltiMetrMax - V_MoltiMetrMin) / (V_AIMax - V_AIMin) * 1000
        End If

        Return CInt(gainValue.ToString)
    End Function
    Public Function MesuerOffset(ByVal V_MoltiMetrMin As Double, ByVal V_AIMin As Double, ByVal Gain As Double) As Integer
        'Calculate offset of AI input
        Dim offsetValue As Double
        ' A zero minimum reading or a zero gain shows the warning and returns 0.
        If V_MoltiMetrMin = 0 Or V_MoltiMetrMin = 0 Or Gain = 0 Then
            MessageBox.Show("Fill out the action please!", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' The offset is scaled by 100 before being truncated to an integer by the caller's
            ' Integer type.
            offsetValue = (V_MoltiMetrMin - (Gain * V_AIMin)) * 100
        End If
        Return CInt(Convert.ToString(offsetValue))
    End Function

    Private Sub OnVoltageMin0KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtVoltageMin0.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            Dim VzMin As String = txtVoltageMin0.Text
            If VzMin <> "" Then ' we check that we put in text box seme thing 
                If Not IsMeterReading(VzMin) Then Exit Sub
                ' Pressing Enter in the min box takes the current live AI0 reading as the digital
                ' minimum. The min box must be entered before the max box, or the calculation uses
                ' stale or zero values.
                _gainText1 = lblAI0.Value
                lblMinDig0.Text = _gainText1
                Dim VAIMin As String = lblMinDig0.Text
                ' Parsing uses _culture, so the decimal separator typed must match that culture.
                _gainValue1 = Convert.ToDouble(VzMin, _culture)
                _digitalMin0 = Convert.ToDouble(VAIMin, _culture)
                txtVoltageMax0.Select() ' to select the other textbox 
            End If

        End If

    End Sub
    Private Sub OnVoltageMax0KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtVoltageMax0.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            Dim VzMax As String = txtVoltageMax0.Text
            If VzMax <> "" Then ' we check that we put in text box seme thing 
                If Not IsMeterReading(VzMax) Then Exit Sub
                ' Pressing Enter in the max box takes the current AI0 reading as the digital
                ' maximum and then computes gain and offset from both points.
                _offsetText1 = lblAI0.Value
                lblMaxDig0.Text = _offsetText1
                Dim VLMax As String = lblMaxDig0.Text
                _offsetValue1 = Convert.ToDouble(VzMax, _culture)
                _digitalMax0 = Convert.ToDouble(VLMax, _culture)

                Dim Gen As Integer
                Gen = MesuerGain(_gainValue1, _offsetValue1, _digitalMin0, _digitalMax0)
                ' MesuerGain returns gain × 1000, so it is divided back here. The rounding of Gen
                ' carries into the offset. With the numbers above, (2 - 0.004 * 200) * 100 = 120.
                Dim Off As Integer = MesuerOffset(_gainValue1, _digitalMin0, Gen / 1000)
                txtSendToRTU0.Text = Gen.ToString
                txtOffset0.Text = Off.ToString
                txtSendToRTU0.Select()

            End If
        End If
    End Sub
    ''' <summary>
    ''' Pressing Enter in the gain box moves focus to the offset box and logs the gain against its
    ''' write address. An empty box is not logged.
    ''' </summary>
    Private Sub OnOffset0Enter(sender As Object, e As EventArgs) Handles txtSendToRTU0.EnterKeyPressed
        txtOffset0.Select()
        _statusText = AI0
        RestartScanTimer()
        Dim txtInput As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        If txtInput.Text <> "" Then
            LogPlcWrite(txtInput.PLCAddressWriteValue.PLCAddress, txtInput.Text)
        End If

    End Sub

    Private Sub OnVoltageMin1KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtVoltageMin1.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            Dim VzMin As String = txtVoltageMin1.Text
            If VzMin <> "" Then ' we check that we put in text box seme thing 
                If Not IsMeterReading(VzMin) Then Exit Sub
                _gainText2 = lblAI1.Value
                lblMinDig1.Text = _gainText2
                Dim VAIMin As String = lblMinDig1.Text
                _gainValue3 = Convert.ToDouble(VzMin, _culture)
                _digitalMin1 = Convert.ToDouble(VAIMin, _culture)
                txtVoltageMax1.Select() ' to select the other textbox 
            End If

        End If
    End Sub
    Private Sub OnVoltageMax1KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtVoltageMax1.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            Dim VzMax As String = txtVoltageMax1.Text
            If VzMax <> "" Then ' we check that we put in text box seme thing 
                If Not IsMeterReading(VzMax) Then Exit Sub
                _offsetText2 = lblAI1.Value
                lblMaxDig1.Text = _offsetText2
                Dim VLMax As String = lblMaxDig1.Text
                _offsetValue3 = Convert.ToDouble(VzMax, _culture)
                _digitalMax1 = Convert.ToDouble(VLMax, _culture)

                Dim Gen As Integer
                Gen = MesuerGain(_gainValue3, _offsetValue3, _digitalMin1, _digitalMax1)
                Dim Off As Integer = MesuerOffset(_gainValue3, _digitalMin1, Gen / 1000)
                txtSendToRTU1.Text = Gen.ToString
                txtOffset1.Text = Off.ToString
                txtSendToRTU1.Select()
            End If
        End If
    End Sub
    Private Sub OnOffset1Enter(sender As Object, e As EventArgs) Handles txtSendToRTU1.EnterKeyPressed
        txtOffset1.Select()
        _statusText = AI0
        RestartScanTimer()
        Dim txtInput As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        If txtInput.Text <> "" Then
            LogPlcWrite(txtInput.PLCAddressWriteValue.PLCAddress, txtInput.Text)
        End If

    End Sub
    Private Sub OnVoltageMin2KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtVoltageMin2.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            Dim VzMin As String = txtVoltageMin2.Text
            If VzMin <> "" Then ' we check that we put in text box seme thing 
                If Not IsMeterReading(VzMin) Then Exit Sub
                _gainText3 = lblAI2.Value
                lblMinDig2.Text = _gainText3
                Dim VAIMin As String = lblMinDig2.Text
                _gainValue5 = Convert.ToDouble(VzMin, _culture)
                _digitalMin2 = Convert.ToDouble(VAIMin, _culture)
                txtVoltageMax2.Select() ' to select the other textbox 
            End If

        End If
    End Sub
    Private Sub OnVoltageMax2KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtVoltageMax2.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            Dim VzMax As String = txtVoltageMax2.Text
            If VzMax <> "" Then ' we check that we put in text box seme thing 
                If Not IsMeterReading(VzMax) Then Exit Sub
                _offsetText3 = lblAI2.Value
                lblMaxDig2.Text = _offsetText3
                Dim VLMax As String = lblMaxDig2.Text
                _offsetValue5 = Convert.ToDouble(VzMax, _culture)
                _digitalMax2 = Convert.ToDouble(VLMax, _culture)

                Dim Gen As Integer
                Gen = MesuerGain(_gainValue5, _offsetValue5, _digitalMin2, _digitalMax2)
                Dim Off As Integer = MesuerOffset(_gainValue5, _digitalMin2, Gen / 1000)
                txtSendToRTU2.Text = Gen.ToString
                txtOffset2.Text = Off.ToString
                txtSendToRTU2.Select()
            End If
        End If
    End Sub
End Class
