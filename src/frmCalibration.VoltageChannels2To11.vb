' Turns a two-point meter calibration of analog voltage channels into gain and offset values and
' passes them toward the PLC write path. For a channel, the operator types the meter's low reading
' and presses Enter, which pairs it with the channel's live analog value from lblAIn and stores
' both. The high reading is captured the same way, and then MesuerGain and MesuerOffset compute
' the gain and offset and fill the send and offset boxes. Pressing Enter in a send box moves focus
' to its offset box, restarts the scan timer and logs the write address and value. The low step
' must come first, because the high handler reads the low-point fields it left behind.
Imports System.Globalization
Imports AdvancedHMIControls
Partial Public Class frmCalibration
    Inherits System.Windows.Forms.Form

#Region "Voltage Calibration"

    ''' <summary>
    ''' Whether a typed meter reading is a number as Convert.ToDouble(text, _culture) reads one.
    ''' </summary>
    Private Function IsMeterReading(text As String) As Boolean
        Return Double.TryParse(text, NumberStyles.Float Or NumberStyles.AllowThousands, _culture, Nothing)
    End Function

    ''' <summary>
    ''' Raised by Enter in the gain box txtSendToRTU2, not by the offset box; focus then moves on to
    ''' txtOffset2 so the operator can confirm the offset next.
    ''' </summary>
    Private Sub OnOffset2Enter(sender As Object, e As EventArgs) Handles txtSendToRTU2.EnterKeyPressed
        txtOffset2.Select()
        _statusText = "txtOffset2"
        ' The focus change, status text and timer restart all happen before the empty-text check,
        ' so they still occur when nothing is logged.
        RestartScanTimer()
        Dim p As KeyboardInput
        p = CType(sender, KeyboardInput)
        If p.Text = "" Then Exit Sub

        ' Logs the control's configured write address together with the exact text typed,
        ' unparsed, so a non-numeric entry is logged as typed.
        LogPlcWrite(p.PLCAddressWriteValue.PLCAddress, p.Text)
    End Sub
    ''' <summary>
    ''' First half of the two-point capture for channel 3. Keys other than Enter fall straight
    ''' through without setting e.Handled, so typing in the box behaves normally.
    ''' </summary>
    Private Sub OnMinVoltage3KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMin3.KeyPress
        If e.KeyChar <> Chr(13) Then Exit Sub
        Dim strMeterReading As String

        strMeterReading = txtVoltageMin3.Text
        If strMeterReading = "" Then Exit Sub
        ' Rejected input leaves every channel-3 field as it was, so a later high-point step still
        ' uses the previous low point.
        If Not IsMeterReading(strMeterReading) Then Exit Sub

        ' The digital value is whatever lblAI3 shows at the instant Enter is pressed, paired with
        ' the typed meter value as one calibration point.
        _channel3MinLabel = lblAI3.Value
        lblMinDig3.Text = _channel3MinLabel
        Dim strMeterPeak As String
        strMeterPeak = lblMinDig3.Text

        _channel3MinVoltage = Convert.ToDouble(strMeterReading, _culture)
        _channel3MinDigital = Convert.ToDouble(strMeterPeak, _culture)
        ' Moving focus to the high-point box steers the operator into the required order: low
        ' point first, then high point.
        txtVoltageMax3.Select()
    End Sub

    ''' <summary>
    ''' Second half of the channel-3 capture. It reads _channel3MinVoltage and _channel3MinDigital
    ''' as the low-point step last left them, so entering the high point first computes against
    ''' stale or unset low values.
    ''' </summary>
    Private Sub OnMaxVoltage3KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMax3.KeyPress
        If e.KeyChar <> Chr(13) Then Exit Sub
        Dim strMeterReading As String

        strMeterReading = txtVoltageMax3.Text
        If strMeterReading = "" Then Exit Sub
        If Not IsMeterReading(strMeterReading) Then Exit Sub

        _channel3MaxLabel = lblAI3.Value
        lblMaxDig3.Text = _channel3MaxLabel
        Dim strMeterPeak As String
        strMeterPeak = lblMaxDig3.Text

        _channel3MaxVoltage = Convert.ToDouble(strMeterReading, _culture)
        _channel3MaxDigital = Convert.ToDouble(strMeterPeak, _culture)
        Dim set_Voltage As Integer
        Dim new_Offset As Integer
        ' The gain is computed from both calibration points and stored as an Integer.
        set_Voltage = MesuerGain(_channel3MinVoltage, _channel3MaxVoltage, _channel3MinDigital, _channel3MaxDigital)
        ' The / operator yields a Double, so a gain of 1250 reaches MesuerOffset as 1.25, not 1.
        ' The offset is derived from the low point and that scaled gain.
        new_Offset = MesuerOffset(_channel3MinVoltage, _channel3MinDigital, set_Voltage / 1000)
        ' Results are only placed in the boxes here; the write path runs later, when Enter is
        ' pressed in txtSendToRTU3.
        txtSendToRTU3.Text = set_Voltage.ToString()
        txtOffset3.Text = new_Offset.ToString
        ' Focusing the gain box means the operator's next Enter raises OnOffset3Enter.
        txtSendToRTU3.Select()
    End Sub

    ''' <summary>
    ''' Same sequence as channel 2. The _statusText value names the offset box that now has focus.
    ''' </summary>
    Private Sub OnOffset3Enter(sender As Object, e As EventArgs) Handles txtSendToRTU3.EnterKeyPressed
        txtOffset3.Select()
        _statusText = "txtOffset3"
        RestartScanTimer()
        Dim p As KeyboardInput
        p = CType(sender, KeyboardInput)
        If p.Text = "" Then Exit Sub

        LogPlcWrite(p.PLCAddressWriteValue.PLCAddress, p.Text)
    End Sub

    ''' <summary>
    ''' Channel 4 repeats the channel-3 low-point capture, using its own _channel4 fields and
    ''' controls.
    ''' </summary>
    Private Sub OnMinVoltage4KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMin4.KeyPress
        If e.KeyChar <> Chr(13) Then Exit Sub
        Dim strMeterReading As String

        strMeterReading = txtVoltageMin4.Text
        If strMeterReading = "" Then Exit Sub
        If Not IsMeterReading(strMeterReading) Then Exit Sub

        _channel4MinLabel = lblAI4.Value
        lblMinDig4.Text = _channel4MinLabel
        Dim strMeterPeak As String
        strMeterPeak = lblMinDig4.Text

        _channel4MinVoltage = Convert.ToDouble(strMeterReading, _culture)
        _channel4MinDigital = Convert.ToDouble(strMeterPeak, _culture)
        txtVoltageMax4.Select()
    End Sub

    Private Sub OnMaxVoltage4KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMax4.KeyPress
        If e.KeyChar <> Chr(13) Then Exit Sub
        Dim strMeterReading As String

        strMeterReading = txtVoltageMax4.Text
        If strMeterReading = "" Then Exit Sub
        If Not IsMeterReading(strMeterReading) Then Exit Sub

        _channel4MaxLabel = lblAI4.Value
        lblMaxDig4.Text = _channel4MaxLabel
        Dim strMeterPeak As String
        strMeterPeak = lblMaxDig4.Text

        _channel4MaxVoltage = Convert.ToDouble(strMeterReading, _culture)
        _channel4MaxDigital = Convert.ToDouble(strMeterPeak, _culture)
        Dim new_Gain As Integer
        Dim new_Offset As Integer
        ' Each Enter in txtVoltageMax4 recaptures the high point and recomputes the gain and
        ' offset against the stored low point, so the low point does not need to be re-entered to
        ' retry the high one.
        new_Gain = MesuerGain(_channel4MinVoltage, _channel4MaxVoltage, _channel4MinDigital, _channel4MaxDigital)
        new_Offset = MesuerOffset(_channel4MinVoltage, _channel4MinDigital, new_Gain / 1000)
        txtSendToRTU4.Text = new_Gain.ToString
        txtOffset4.Text = new_Offset.ToString

        txtSendToRTU4.Select()
    End Sub
    ''' <summary>
    ''' Channel-4 write step: focus to txtOffset4, timer restart, then the log unless the gain box
    ''' is empty.
    ''' </summary>
    Private Sub OnOffset4Enter(sender As Object, e As EventArgs) Handles txtSendToRTU4.EnterKeyPressed
        txtOffset4.Select()
        _statusText = "txtOffset4"
        RestartScanTimer()
        Dim p As KeyboardInput
        p = CType(sender, KeyboardInput)
        If p.Text = "" Then Exit Sub

        LogPlcWrite(p.PLCAddressWriteValue.PLCAddress, p.Text)
    End Sub
    ''' <summary>
    ''' Channel 5 uses the same two-step capture with its _channel5 fields.
    ''' </summary>
    Private Sub OnMinVoltage5KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMin5.KeyPress
        If e.KeyChar <> Chr(13) Then Exit Sub
        Dim strMeterReading As String

        strMeterReading = txtVoltageMin5.Text
        If strMeterReading = "" Then Exit Sub
        If Not IsMeterReading(strMeterReading) Then Exit Sub

        _channel5MinLabel = lblAI5.Value
        lblMinDig5.Text = _channel5MinLabel
        Dim strMeterPeak As String
        strMeterPeak = lblMinDig5.Text

        _channel5MinVoltage = Convert.ToDouble(strMeterReading, _culture)
        _channel5MinDigital = Convert.ToDouble(strMeterPeak, _culture)
        txtVoltageMax5.Select()
    End Sub

    Private Sub OnMaxVoltage5KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMax5.KeyPress
        If e.KeyChar <> Chr(13) Then Exit Sub
        Dim strMeterReading As String

        strMeterReading = txtVoltageMax5.Text
        If strMeterReading = "" Then Exit Sub
        If Not IsMeterReading(strMeterReading) Then Exit Sub

        _channel5MaxLabel = lblAI5.Value
        lblMaxDig5.Text = _channel5MaxLabel
        Dim strMeterPeak As String
        strMeterPeak = lblMaxDig5.Text

        _channel5MaxVoltage = Convert.ToDouble(strMeterReading, _culture)
        _channel5MaxDigital = Convert.ToDouble(strMeterPeak, _culture)
        Dim new_Gain As Integer
        Dim new_Offset As Integer
        ' The gain and offset come from the channel-5 low point stored by OnMinVoltage5KeyPress
        ' and the high point just captured.
        new_Gain = MesuerGain(_channel5MinVoltage, _channel5MaxVoltage, _channel5MinDigital, _channel5MaxDigital)
        new_Offset = MesuerOffset(_channel5MinVoltage, _channel5MinDigital, new_Gain / 1000)
        txtSendToRTU5.Text = new_Gain.ToString
        txtOffset5.Text = new_Offset.ToString
        txtSendToRTU5.Select()
    End Sub
    ''' <summary>
    ''' The CType cast assumes the sender is the KeyboardInput control named in the Handles clause.
    ''' </summary>
    Private Sub OnOffset5Enter(sender As Object, e As EventArgs) Handles txtSendToRTU5.EnterKeyPressed
        txtOffset5.Select()
        _statusText = "txtOffset5"
        RestartScanTimer()
        Dim p As KeyboardInput
        p = CType(sender, KeyboardInput)
        If p.Text = "" Then Exit Sub

        LogPlcWrite(p.PLCAddressWriteValue.PLCAddress, p.Text)
    End Sub

    ''' <summary>
    ''' Channel 6 low point: the typed meter value and lblAI6's live value are stored as one pair.
    ''' </summary>
    Private Sub OnMinVoltage6KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMin6.KeyPress
        If e.KeyChar <> Chr(13) Then Exit Sub
        Dim strMeterReading As String

        strMeterReading = txtVoltageMin6.Text
        If strMeterReading = "" Then Exit Sub
        If Not IsMeterReading(strMeterReading) Then Exit Sub

        _channel6MinLabel = lblAI6.Value
        lblMinDig6.Text = _channel6MinLabel
        Dim strMeterPeak As String
        strMeterPeak = lblMinDig6.Text

        _channel6MinVoltage = Convert.ToDouble(strMeterReading, _culture)
        _channel6MinDigital = Convert.ToDouble(strMeterPeak, _culture)
        txtVoltageMax6.Select()
    End Sub

    Private Sub OnMaxVoltage6KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMax6.KeyPress
        If e.KeyChar <> Chr(13) Then Exit Sub
        Dim strMeterReading As String

        strMeterReading = txtVoltageMax6.Text
        If strMeterReading = "" Then Exit Sub
        If Not IsMeterReading(strMeterReading) Then Exit Sub

        _channel6MaxLabel = lblAI6.Value
        lblMaxDig6.Text = _channel6MaxLabel
        Dim strMeterPeak As String
        strMeterPeak = lblMaxDig6.Text

        _channel6MaxVoltage = Convert.ToDouble(strMeterReading, _culture)
        _channel6MaxDigital = Convert.ToDouble(strMeterPeak, _culture)
        Dim new_Gain As Integer
        Dim new_Offset As Integer
        new_Gain = MesuerGain(_channel6MinVoltage, _channel6MaxVoltage, _channel6MinDigital, _channel6MaxDigital)
        ' As for the other channels, the integer gain is divided by 1000 before MesuerOffset; with
        ' a gain of 980 it receives 0.98.
        new_Offset = MesuerOffset(_channel6MinVoltage, _channel6MinDigital, new_Gain / 1000)
        txtSendToRTU6.Text = new_Gain.ToString
        txtOffset6.Text = new_Offset.ToString

        txtSendToRTU6.Select()
    End Sub
    ''' <summary>
    ''' An empty txtSendToRTU6 exits after the timer restart, so nothing is logged for channel 6.
    ''' </summary>
    Private Sub OnOffset6Enter(sender As Object, e As EventArgs) Handles txtSendToRTU6.EnterKeyPressed
        txtOffset6.Select()
        _statusText = "txtOffset6"
        RestartScanTimer()
        Dim p As KeyboardInput
        p = CType(sender, KeyboardInput)
        If p.Text = "" Then Exit Sub

        LogPlcWrite(p.PLCAddressWriteValue.PLCAddress, p.Text)
    End Sub

    ''' <summary>
    ''' Channel 7 is the last channel with named per-channel fields; channels 8 onward use the
    ''' shared numbered fields.
    ''' </summary>
    Private Sub OnMinVoltage7KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMin7.KeyPress
        If e.KeyChar <> Chr(13) Then Exit Sub
        Dim strMeterReading As String

        strMeterReading = txtVoltageMin7.Text
        If strMeterReading = "" Then Exit Sub
        If Not IsMeterReading(strMeterReading) Then Exit Sub

        _channel7MinLabel = lblAI7.Value
        lblMinDig7.Text = _channel7MinLabel
        Dim strMeterPeak As String
        strMeterPeak = lblMinDig7.Text

        _channel7MinVoltage = Convert.ToDouble(strMeterReading, _culture)
        _channel7MinDigital = Convert.ToDouble(strMeterPeak, _culture)
        txtVoltageMax7.Select()
    End Sub

    Private Sub OnMaxVoltage7KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMax7.KeyPress
        If e.KeyChar <> Chr(13) Then Exit Sub
        Dim strMeterReading As String

        strMeterReading = txtVoltageMax7.Text
        If strMeterReading = "" Then Exit Sub
        If Not IsMeterReading(strMeterReading) Then Exit Sub

        _channel7MaxLabel = lblAI7.Value
        lblMaxDig7.Text = _channel7MaxLabel
        Dim strMeterPeak As String
        strMeterPeak = lblMaxDig7.Text

        _channel7MaxVoltage = Convert.ToDouble(strMeterReading, _culture)
        _channel7MaxDigital = Convert.ToDouble(strMeterPeak, _culture)

        Dim new_Gain As Integer
        Dim new_Offset As Integer
        ' Uses the channel-7 min and max voltage and digital pairs in the order (min volts, max
        ' volts, min digital, max digital).
        new_Gain = MesuerGain(_channel7MinVoltage, _channel7MaxVoltage, _channel7MinDigital, _channel7MaxDigital)
        new_Offset = MesuerOffset(_channel7MinVoltage, _channel7MinDigital, new_Gain / 1000)

        txtSendToRTU7.Text = new_Gain.ToString
        txtOffset7.Text = new_Offset.ToString
        txtSendToRTU7.Select()
    End Sub
    ''' <summary>
    ''' Channel-7 write step, following the same order as the other offset-enter handlers.
    ''' </summary>
    Private Sub OnOffset7Enter(sender As Object, e As EventArgs) Handles txtSendToRTU7.EnterKeyPressed
        txtOffset7.Select()
        _statusText = "txtOffset7"
        RestartScanTimer()
        Dim p As KeyboardInput
        p = CType(sender, KeyboardInput)
        If p.Text = "" Then Exit Sub

        LogPlcWrite(p.PLCAddressWriteValue.PLCAddress, p.Text)
    End Sub

    ''' <summary>
    ''' From channel 8 on, the calibration points go into the numbered _aiValue and _aiText fields,
    ''' in blocks of four values and two texts per channel, starting at _aiValue1 and _aiText1 for
    ''' channel 8.
    ''' </summary>
    Private Sub OnMinVoltage8KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMin8.KeyPress
        If e.KeyChar <> Chr(13) Then Exit Sub
        Dim strMeterReading As String

        strMeterReading = txtVoltageMin8.Text
        If strMeterReading = "" Then Exit Sub
        If Not IsMeterReading(strMeterReading) Then Exit Sub

        _aiText1 = lblAI8.Value
        lblMinDig8.Text = _aiText1
        Dim strMeterPeak As String
        strMeterPeak = lblMinDig8.Text

        ' Within a block, the first value holds the low meter reading and the third holds the low
        ' digital value; the second and fourth are filled by the high-point handler.
        _aiValue1 = Convert.ToDouble(strMeterReading, _culture)
        _aiValue3 = Convert.ToDouble(strMeterPeak, _culture)
        txtVoltageMax8.Select()
    End Sub
    Private Sub OnMaxVoltage8KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMax8.KeyPress
        If e.KeyChar <> Chr(13) Then Exit Sub
        Dim strMeterReading As String

        strMeterReading = txtVoltageMax8.Text
        If strMeterReading = "" Then Exit Sub
        If Not IsMeterReading(strMeterReading) Then Exit Sub

        _aiText2 = lblAI8.Value
        lblMaxDig8.Text = _aiText2
        Dim strMeterPeak As String
        strMeterPeak = lblMaxDig8.Text

        _aiValue2 = Convert.ToDouble(strMeterReading, _culture)
        _aiValue4 = Convert.ToDouble(strMeterPeak, _culture)
        Dim new_Gain As Integer
        Dim new_Offset As Integer
        ' Channel 8 maps its block onto the gain arguments as _aiValue1 min volts, _aiValue2 max
        ' volts, _aiValue3 min digital and _aiValue4 max digital; reusing these numbers for
        ' another channel would overwrite channel 8's points.
        new_Gain = MesuerGain(_aiValue1, _aiValue2, _aiValue3, _aiValue4)
        new_Offset = MesuerOffset(_aiValue1, _aiValue3, new_Gain / 1000)
        txtSendToRTU8.Text = new_Gain.ToString
        txtOffset8.Text = new_Offset.ToString

        txtSendToRTU8.Select()
    End Sub
    ''' <summary>
    ''' Channel-8 write step, with the same order and empty-text exit as the other offset-enter
    ''' handlers.
    ''' </summary>
    Private Sub OnOffset8Enter(sender As Object, e As EventArgs) Handles txtSendToRTU8.EnterKeyPressed
        txtOffset8.Select()
        _statusText = "txtOffset8"
        RestartScanTimer()
        Dim p As KeyboardInput
        p = CType(sender, KeyboardInput)
        If p.Text = "" Then Exit Sub

        LogPlcWrite(p.PLCAddressWriteValue.PLCAddress, p.Text)
    End Sub

    ''' <summary>
    ''' Channel 9 takes the second block: _aiText3 and _aiText4, and _aiValue5 to _aiValue8.
    ''' </summary>
    Private Sub OnMinVoltage9KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMin9.KeyPress
        If e.KeyChar <> Chr(13) Then Exit Sub
        Dim strMeterReading As String

        strMeterReading = txtVoltageMin9.Text
        If strMeterReading = "" Then Exit Sub
        If Not IsMeterReading(strMeterReading) Then Exit Sub

        _aiText3 = lblAI9.Value
        lblMinDig9.Text = _aiText3
        Dim strMeterPeak As String
        strMeterPeak = lblMinDig9.Text

        _aiValue5 = Convert.ToDouble(strMeterReading, _culture)
        _aiValue7 = Convert.ToDouble(strMeterPeak, _culture)
        txtVoltageMax9.Select()
    End Sub

    Private Sub OnMaxVoltage9KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMax9.KeyPress
        If e.KeyChar <> Chr(13) Then Exit Sub
        Dim strMeterReading As String

        strMeterReading = txtVoltageMax9.Text
        If strMeterReading = "" Then Exit Sub
        If Not IsMeterReading(strMeterReading) Then Exit Sub

        _aiText4 = lblAI9.Value
        lblMaxDig9.Text = _aiText4
        Dim strMeterPeak As String
        strMeterPeak = lblMaxDig9.Text

        _aiValue6 = Convert.ToDouble(strMeterReading, _culture)
        _aiValue8 = Convert.ToDouble(strMeterPeak, _culture)
        Dim new_Gain As Integer
        Dim new_Offset As Integer
        ' For channel 9, _aiValue5 and _aiValue6 are the meter readings and _aiValue7 and
        ' _aiValue8 the digital values.
        new_Gain = MesuerGain(_aiValue5, _aiValue6, _aiValue7, _aiValue8)
        new_Offset = MesuerOffset(_aiValue5, _aiValue7, new_Gain / 1000)
        txtSendToRTU9.Text = new_Gain.ToString
        txtOffset9.Text = new_Offset.ToString

        txtSendToRTU9.Select()
    End Sub
    ''' <summary>
    ''' Logs the channel-9 gain text under the write address configured on txtSendToRTU9.
    ''' </summary>
    Private Sub OnOffset9Enter(sender As Object, e As EventArgs) Handles txtSendToRTU9.EnterKeyPressed
        txtOffset9.Select()
        _statusText = "txtOffset9"
        RestartScanTimer()
        Dim p As KeyboardInput
        p = CType(sender, KeyboardInput)
        If p.Text = "" Then Exit Sub

        LogPlcWrite(p.PLCAddressWriteValue.PLCAddress, p.Text)
    End Sub

    ''' <summary>
    ''' Channel 10 takes the third block: _aiText5 and _aiText6, and _aiValue9 to _aiValue12.
    ''' </summary>
    Private Sub OnMinVoltage10KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMin10.KeyPress
        If e.KeyChar <> Chr(13) Then Exit Sub
        Dim strMeterReading As String

        strMeterReading = txtVoltageMin10.Text
        If strMeterReading = "" Then Exit Sub
        If Not IsMeterReading(strMeterReading) Then Exit Sub

        _aiText5 = lblAI10.Value
        lblMinDig10.Text = _aiText5
        Dim strMeterPeak As String
        strMeterPeak = lblMinDig10.Text

        _aiValue9 = Convert.ToDouble(strMeterReading, _culture)
        _aiValue11 = Convert.ToDouble(strMeterPeak, _culture)
        txtVoltageMax10.Select()
    End Sub

    Private Sub OnMaxVoltage10KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMax10.KeyPress
        If e.KeyChar <> Chr(13) Then Exit Sub
        Dim strMeterReading As String

        strMeterReading = txtVoltageMax10.Text
        If strMeterReading = "" Then Exit Sub
        If Not IsMeterReading(strMeterReading) Then Exit Sub

        _aiText6 = lblAI10.Value
        lblMaxDig10.Text = _aiText6
        Dim strMeterPeak As String
        strMeterPeak = lblMaxDig10.Text

        _aiValue10 = Convert.ToDouble(strMeterReading, _culture)
        _aiValue12 = Convert.ToDouble(strMeterPeak, _culture)
        Dim new_Gain As Integer
        Dim new_Offset As Integer
        ' Channel 10's points are passed as _aiValue9 and _aiValue10 for the meter readings and
        ' _aiValue11 and _aiValue12 for the digital values.
        new_Gain = MesuerGain(_aiValue9, _aiValue10, _aiValue11, _aiValue12)
        new_Offset = MesuerOffset(_aiValue9, _aiValue11, new_Gain / 1000)
        txtSendToRTU10.Text = new_Gain.ToString
        txtOffset10.Text = new_Offset.ToString

        txtSendToRTU10.Select()
    End Sub
    ''' <summary>
    ''' Channel-10 write step, with the same order and empty-text exit as the other offset-enter
    ''' handlers.
    ''' </summary>
    Private Sub OnOffset10Enter(sender As Object, e As EventArgs) Handles txtSendToRTU10.EnterKeyPressed
        txtOffset10.Select()
        _statusText = "txtOffset10"
        RestartScanTimer()
        Dim p As KeyboardInput
        p = CType(sender, KeyboardInput)
        If p.Text = "" Then Exit Sub

        LogPlcWrite(p.PLCAddressWriteValue.PLCAddress, p.Text)
    End Sub


    ''' <summary>
    ''' Channel 11 takes the fourth block: _aiText7 and _aiText8, and _aiValue13 to _aiValue16.
    ''' </summary>
    Private Sub OnMinVoltage11KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMin11.KeyPress
        If e.KeyChar <> Chr(13) Then Exit Sub
        Dim strMeterReading As String

        strMeterReading = txtVoltageMin11.Text
        If strMeterReading = "" Then Exit Sub
        If Not IsMeterReading(strMeterReading) Then Exit Sub

        _aiText7 = lblAI11.Value
        lblMinDig11.Text = _aiText7
        Dim strMeterPeak As String
        strMeterPeak = lblMinDig11.Text

        _aiValue13 = Convert.ToDouble(strMeterReading, _culture)
        _aiValue15 = Convert.ToDouble(strMeterPeak, _culture)
        txtVoltageMax11.Select()
    End Sub

    Private Sub OnMaxVoltage11KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMax11.KeyPress
        If e.KeyChar <> Chr(13) Then Exit Sub
        Dim strMeterReading As String

        strMeterReading = txtVoltageMax11.Text
        If strMeterReading = "" Then Exit Sub
        If Not IsMeterReading(strMeterReading) Then Exit Sub

        _aiText8 = lblAI11.Value
        lblMaxDig11.Text = _aiText8
        Dim strMeterPeak As String
        strMeterPeak = lblMaxDig11.Text

        _aiValue14 = Convert.ToDouble(strMeterReading, _culture)
        _aiValue16 = Convert.ToDouble(strMeterPeak, _culture)
        Dim new_Gain As Integer
        Dim new_Offset As Integer
        ' Channel 11's points are passed as _aiValue13 and _aiValue14 for the meter readings and
        ' _aiValue15 and _aiValue16 for the digital values, with the offset again taking the gain
        ' divided by 1000.
        new_Gain = MesuerGain(_aiValue13, _aiValue14, _aiValue15, _aiValue16)
        new_Offset = MesuerOffset(_aiValue13, _aiValue15, new_Gain / 1000)
        txtSendToRTU11.Text = new_Gain.ToString
        txtOffset11.Text = new_Offset.ToString

        ' Focus ends on the channel-11 gain box, showing the newly computed value.
        txtSendToRTU11.Select()
    End Sub
#End Region
End Class
