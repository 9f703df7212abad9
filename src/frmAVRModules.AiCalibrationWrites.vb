' Sends calibration and communication settings to an analog-input module over Modbus and computes
' per-channel gain and offset from multimeter readings. ProcessRegisterRow turns a row index into
' a register address relative to _aoStartAddress and picks a label. WriteRegisterToLabel then
' sends a single-register write (function code 6) and, depending on the status string the client
' leaves, shows the response value in that label while the caller clears the input box. For each
' of the six channels, Enter in the Min box stores a multimeter voltage and snapshots the module's
' live reading. Enter in the Max box then records the upper point and runs MesuerOffset and
' MesuerGain to fill that channel's gain and offset boxes, so Min must be confirmed before Max.
' Button handlers copy live readings into the DC offset boxes or zero them, and label clicks pass
' their caption to ResetValues.
Option Strict Off

Imports System.Globalization

Partial Public Class frmAVRModules
    Inherits Form

    ''' <summary>
    ''' Every register write in WriteRegisterToLabel sends the bytes of this one field, whichever
    ''' row ProcessRegisterRow chose; the row only changes the target address.
    ''' </summary>
    Dim values As UInt32
    'ajust param


    Private Sub ProcessRegisterRow(e As Integer)
        Select Case e

            Case 0
                ' _registerAddress is a field read by WriteRegisterToLabel, so every case sets it
                ' before making that call.
                _registerAddress = 4 + _aoStartAddress
                WriteRegisterToLabel(lblGain0)
                ' The box is cleared and focus moved only when the client's status equals this
                ' exact string after the write; the Catch in WriteRegisterToLabel replaces the
                ' status with the exception message, so a send that throws leaves the typed value
                ' in place.
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtGain0.Text = ""
                    ' Focus moves to the same channel's offset box.
                    txtOffset0.Select()
                End If

            Case 1
                _registerAddress = 5 + _aoStartAddress
                WriteRegisterToLabel(lblGain1)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtGain1.Text = ""
                    txtOffset1.Select()
                End If

            Case 2
                _registerAddress = 6 + _aoStartAddress
                WriteRegisterToLabel(lblGain2)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtGain2.Text = ""
                    txtOffset2.Select()
                End If

            Case 3
                _registerAddress = 7 + _aoStartAddress
                WriteRegisterToLabel(lblGain3)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtGain3.Text = ""
                    txtOffset3.Select()
                End If

            Case 4
                _registerAddress = 8 + _aoStartAddress
                WriteRegisterToLabel(lblGain4)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtGain4.Text = ""
                    txtOffset4.Select()
                End If

            Case 5
                _registerAddress = 9 + _aoStartAddress
                WriteRegisterToLabel(lblGain5)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtGain5.Text = ""
                    txtOffset5.Select()
                End If


            ' Rows 6 to 11 cover the six offset labels; from row 7 onward no case moves focus.
            Case 6
                _registerAddress = 10 + _aoStartAddress
                WriteRegisterToLabel(lblOffset0)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtOffset0.Text = ""
                    txtOffset5.Select()
                End If

            Case 7
                _registerAddress = 11 + _aoStartAddress
                WriteRegisterToLabel(lblOffset1)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtOffset1.Text = ""
                End If

            Case 8
                _registerAddress = 12 + _aoStartAddress
                WriteRegisterToLabel(lblOffset2)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtOffset2.Text = ""
                End If

            Case 9
                _registerAddress = 13 + _aoStartAddress
                WriteRegisterToLabel(lblOffset3)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtOffset3.Text = ""
                End If

            Case 10
                _registerAddress = 14 + _aoStartAddress
                WriteRegisterToLabel(lblOffset4)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtOffset4.Text = ""
                End If

            Case 11
                _registerAddress = 15 + _aoStartAddress
                WriteRegisterToLabel(lblOffset5)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtOffset5.Text = ""
                End If


            ' Rows 12 to 17 write the six DC offsets at offsets 16 to 21.
            Case 12
                _registerAddress = 16 + _aoStartAddress
                WriteRegisterToLabel(lblDC_Offset0)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtDCOffset0.Text = ""
                End If

            Case 13
                _registerAddress = 17 + _aoStartAddress
                WriteRegisterToLabel(lblDC_Offset1)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtDCOffset1.Text = ""
                End If

            Case 14
                _registerAddress = 18 + _aoStartAddress
                WriteRegisterToLabel(lblDC_Offset2)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtDCOffset2.Text = ""
                End If

            Case 15
                _registerAddress = 19 + _aoStartAddress
                WriteRegisterToLabel(lblDC_Offset3)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtDCOffset3.Text = ""
                End If

            Case 16
                _registerAddress = 20 + _aoStartAddress
                WriteRegisterToLabel(lblDC_Offset4)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtDCOffset4.Text = ""
                End If

            Case 17
                _registerAddress = 21 + _aoStartAddress
                WriteRegisterToLabel(lblDC_Offset5)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtDCOffset5.Text = ""
                End If

            ' Row 18 is the last register of the calibration block, offset 22.
            Case 18
                _registerAddress = 22 + _aoStartAddress
                WriteRegisterToLabel(lblAI_Limit)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtAI_Limit.Text = ""
                End If

            ' Rows 19 to 22 address the first four registers, offsets 0 to 3, which sit below the
            ' gain block.
            Case 19
                _registerAddress = 0 + _aoStartAddress
                WriteRegisterToLabel(lblBaudRate)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtBaudRate.Text = ""
                End If

            Case 20
                _registerAddress = 1 + _aoStartAddress
                WriteRegisterToLabel(lblParity)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtParity.Text = ""
                End If

            Case 21
                _registerAddress = 2 + _aoStartAddress
                WriteRegisterToLabel(lblSB_Mode)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtSB_Mode.Text = ""
                End If

            Case 22
                _registerAddress = 3 + _aoStartAddress
                WriteRegisterToLabel(lblMB_address)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    ' The slave address box takes the address now shown in the label, so the next
                    ' WriteRegisterToLabel call converts and targets that address instead of the
                    ' old one.
                    txtSlaveAddressSerial.Text = lblMB_address.Text
                    txtMB_address.Text = ""
                End If

            Case 23
                _registerAddress = 23 + _aoStartAddress
                WriteRegisterToLabel(lblAI_MB_Starting_add)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    ' Convert.ToInt32 reads the label as decimal; in HexadecimalNumber format a
                    ' value such as 1f makes it throw FormatException, and an empty label does
                    ' too.
                    _aiStartAddress = Convert.ToInt32(lblAI_MB_Starting_add.Text)
                    txtAI_MB_Starting_add.Text = ""
                End If

            Case 24
                ' The address is computed from the current _aoStartAddress before the label is
                ' read, so this write still goes to the old base; only rows processed afterwards
                ' use the new one.
                _registerAddress = 24 + _aoStartAddress
                WriteRegisterToLabel(lblAO_MB_Starting_add)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    ' Every later row's address is offset from this new value; changing it from
                    ' 100 to 200 moves row 0 from register 104 to 204.
                    _aoStartAddress = Convert.ToInt32(lblAO_MB_Starting_add.Text)
                    txtAO_MB_Starting_add.Text = ""
                End If

            Case 25
                ' Row 25 is the highest index handled; it uses offset 25.
                _registerAddress = 25 + _aoStartAddress
                WriteRegisterToLabel(lblCT_Ratio)
                If _modbusClient.modbusStatus = ("Read Time out") Then
                    txtCT_Ratio.Text = ""
                End If


        End Select
    End Sub
    ''' <summary>
    ''' Performs one function code 6 write to _registerAddress on the slave typed in
    ''' txtSlaveAddressSerial. It then formats the response value according to _dataFormat and, when
    ''' the status matches, puts it in the given label.
    ''' </summary>
    Private Sub WriteRegisterToLabel(e As Label)
        ' One-element array the client fills with the response; it is declared outside the Try so
        ' it can still be formatted after the Try when the send throws.
        Dim tempBuffer As Integer() = New Integer(0) {}
        Dim sendBuffer As Byte()
        Dim intVal As String = ""


        Try

            sendBuffer = BitConverter.GetBytes(values)
            ' Function code 6 writes one register. Because values is a UInt32, the buffer holds
            ' its four bytes. Convert.ToByte throws for a slave address outside 0 to 255 or for
            ' non-numeric text, and the Catch below leaves that in modbusStatus.
            _modbusClient.SendFc6(Convert.ToByte(txtSlaveAddressSerial.Text), 0, _registerAddress, sendBuffer, tempBuffer)
        Catch ex As Exception
            ' With the status now holding the exception text, the label update below and the box
            ' clearing in ProcessRegisterRow are both skipped.
            _modbusClient.modbusStatus = ex.Message
        End Try
        intVal = ""
        ' Any format other than these two leaves intVal empty, so a matching status then blanks
        ' the label.
        Select Case _dataFormat
            Case ("DecimalNumber")
                For i As Integer = 0 To tempBuffer.Length - 1
                    ' The buffer has one element, so the loop leaves intVal holding that single
                    ' value.
                    intVal = (tempBuffer(i).ToString)
                Next


            Case ("HexadecimalNumber")
                For i As Integer = 0 To tempBuffer.Length - 1
                    ' Lowercase hex with no padding or prefix: 255 becomes ff and 4096 becomes
                    ' 1000.
                    intVal = tempBuffer(i).ToString("x")
                Next

        End Select
        ' This is the same status test ProcessRegisterRow makes after the call returns, so the
        ' label and the input box are updated together or not at all.
        If _modbusClient.modbusStatus = ("Read Time out") Then
            e.Text = intVal

        End If
    End Sub
    ''' <summary>
    ''' Whether a typed meter reading or a module reading shown by the scan is a number as
    ''' Convert.ToDouble(text, CI) reads one; Enter in a voltage box does nothing until both are.
    ''' </summary>
    Private Function IsReading(text As String) As Boolean
        Return Double.TryParse(text, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowThousands, CI, Nothing)
    End Function
    ''' <summary>
    ''' Computes a gain from the lower calibration point: the multimeter voltage divided by the
    ''' offset-corrected module reading, scaled by 1000.
    ''' </summary>
    Public Function MesuerGain(V_MoltiMetrMin As Double, V_AIMin As Double, Offset As Double) As Integer
        Dim Gain As Double
        ' Any zero argument, including an offset of 0, or a zero divisor V_AIMin + Offset shows the
        ' message and leaves Gain at 0, so 0 is returned.
        If V_MoltiMetrMin = 0 Or V_AIMin = 0 Or Offset = 0 Or V_AIMin + Offset = 0 Then
            MessageBox.Show("Error op Division by zero", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Else
            ' Example: meter 1.0, module 1.1 and offset -0.05 give 1.0 / 1.05 * 1000 = 952.38.
            Gain = V_MoltiMetrMin / (V_AIMin + Offset) * 1000
        End If
        ' Under Option Strict Off the string is converted back to the Integer return type,
        ' rounding to a whole number (952.38 becomes 952); a result beyond the Int32 range throws
        ' OverflowException.
        Return Gain.ToString()

    End Function

    ''' <summary>
    ''' Computes an offset from two calibration points: the module's span over the meter's span,
    ''' times the upper meter voltage, minus the upper module reading, scaled by 100.
    ''' </summary>
    Public Function MesuerOffset(V_MoltiMetrMin As Double, V_MoltiMetrMax As Double, V_AIMin As Double, V_AIMax As Double) As Integer
        Dim _Offset As Double
        ' If any single reading is 0, or the two multimeter readings are equal, the message is
        ' shown, _Offset stays 0 and 0 is returned.
        If V_MoltiMetrMin = 0 Or V_MoltiMetrMax = 0 Or V_AIMin = 0 Or V_AIMax = 0 Or V_MoltiMetrMax = V_MoltiMetrMin Then
            MessageBox.Show("Error op Division by zero", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            ' Example: meter 1 and 5 with module 1.1 and 5.3 give (4.2 / 4 * 5 - 5.3) * 100 =
            ' (5.25 - 5.3) * 100 = -5.
            _Offset = (((V_AIMax - V_AIMin) / (V_MoltiMetrMax - V_MoltiMetrMin) * V_MoltiMetrMax) - V_AIMax) * 100

        End If
        ' The string is converted to the Integer return type, so fractions are lost: an offset of
        ' 0.4 returns 0, which then trips the zero check in MesuerGain.
        Return Convert.ToString(_Offset)

    End Function

    ''' <summary>
    ''' First step of channel 0 calibration. On Enter it stores the typed multimeter voltage and
    ''' freezes the module's current reading from lblAI0 into lblRtuAiMin0, then moves focus to the
    ''' upper-point box. Empty text, or a non-numeric value in either the box or the label, does
    ''' nothing.
    ''' </summary>
    Private Sub VoltageMin0KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMin0.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            Dim V_MoltiMetrMin As String = txtVoltageMin0.Text
            If V_MoltiMetrMin = "" Then

            Else
                If Not IsReading(V_MoltiMetrMin) OrElse Not IsReading(lblAI0.Text) Then Exit Sub
                ' Copying the live label freezes the reading taken when Enter is pressed; later
                ' changes to lblAI0 do not alter this snapshot.
                lblRtuAiMin0.Text = lblAI0.Text
                Dim v_AIMin As String = lblRtuAiMin0.Text
                ' These two fields are the lower point that VoltageMax0KeyPress reads, so this
                ' handler has to run first; pressing Enter here again replaces them.
                _doubleValue1 = Convert.ToDouble(V_MoltiMetrMin, ci)
                _aiMin0 = Convert.ToDouble(v_AIMin, ci)
                txtVoltageMax0.Select()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Second step for channel 0: records the upper point the same way, then computes offset and
    ''' gain from both points and fills the channel's boxes.
    ''' </summary>
    Private Sub VoltageMax0KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMax0.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then

            Dim V_MoltiMetrMax As String = txtVoltageMax0.Text
            If V_MoltiMetrMax = "" Then
            Else
                If Not IsReading(V_MoltiMetrMax) OrElse Not IsReading(lblAI0.Text) Then Exit Sub
                lblRtuAiMax0.Text = lblAI0.Text
                Dim v_AIMax As String = lblRtuAiMax0.Text
                _doubleValue2 = Convert.ToDouble(V_MoltiMetrMax, ci)
                _aiMax0 = Convert.ToDouble(v_AIMax, ci)
                Dim tmpOffset As Int32
                Dim tmpGain As Int32
                ' Offset is computed first because the gain formula needs it.
                tmpOffset = MesuerOffset(_doubleValue1, _doubleValue2, _aiMin0, _aiMax0)
                ' The / operator yields a Double, so an integer offset of -5 is passed as -0.05,
                ' undoing the factor of 100 that MesuerOffset applied. If the rounded offset is 0,
                ' MesuerGain shows its message and the gain box gets 0.
                tmpGain = MesuerGain(_doubleValue1, _aiMin0, tmpOffset / 100)
                txtGain0.Text = tmpGain.ToString
                txtOffset0.Text = tmpOffset.ToString
                txtGain0.Select()

            End If

        End If
    End Sub
    ''' <summary>
    ''' Same as VoltageMin0KeyPress for channel 1, storing the lower point in _doubleValue5 and
    ''' _aiMin1.
    ''' </summary>
    Private Sub VoltageMin1KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMin1.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            Dim V_MoltiMetrMin As String = txtVoltageMin1.Text
            If V_MoltiMetrMin = "" Then

            Else
                If Not IsReading(V_MoltiMetrMin) OrElse Not IsReading(lblAI1.Text) Then Exit Sub
                lblRtuAiMin1.Text = lblAI1.Text
                Dim v_AIMin As String = lblRtuAiMin1.Text
                _doubleValue5 = Convert.ToDouble(V_MoltiMetrMin, ci)
                _aiMin1 = Convert.ToDouble(v_AIMin, ci)
                txtVoltageMax1.Select()
            End If

        End If

    End Sub
    ''' <summary>
    ''' Pairs with VoltageMin1KeyPress, which must run first; _doubleValue5 and _doubleValue6 are
    ''' the meter voltages for this channel.
    ''' </summary>
    Private Sub VoltageMax1KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMax1.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then

            Dim V_MoltiMetrMax As String = txtVoltageMax1.Text
            If V_MoltiMetrMax = "" Then
            Else
                If Not IsReading(V_MoltiMetrMax) OrElse Not IsReading(lblAI1.Text) Then Exit Sub
                lblRtuAiMax1.Text = lblAI1.Text
                Dim v_AIMax As String = lblRtuAiMax1.Text
                _doubleValue6 = Convert.ToDouble(V_MoltiMetrMax, ci)
                _aiMax1 = Convert.ToDouble(v_AIMax, ci)
                Dim tmpOffset As Int32
                Dim tmpGain As Int32
                tmpOffset = MesuerOffset(_doubleValue5, _doubleValue6, _aiMin1, _aiMax1)
                tmpGain = MesuerGain(_doubleValue5, _aiMin1, tmpOffset / 100)
                txtGain1.Text = tmpGain.ToString
                txtOffset1.Text = tmpOffset.ToString
                txtGain1.Select()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Channel 2 lower point, kept in _doubleValue9 and _aiMin2 for VoltageMax2KeyPress.
    ''' </summary>
    Private Sub VoltageMin2KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMin2.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            Dim V_MoltiMetrMin As String = txtVoltageMin2.Text
            If V_MoltiMetrMin = "" Then

            Else
                If Not IsReading(V_MoltiMetrMin) OrElse Not IsReading(lblAI2.Text) Then Exit Sub
                lblRtuAiMin2.Text = lblAI2.Text
                Dim v_AIMin As String = lblRtuAiMin2.Text
                _doubleValue9 = Convert.ToDouble(V_MoltiMetrMin, ci)
                _aiMin2 = Convert.ToDouble(v_AIMin, ci)
                txtVoltageMax2.Select()
            End If

        End If

    End Sub
    ''' <summary>
    ''' Channel 2 upper point; _doubleValue9 and _doubleValue10 are its meter voltages.
    ''' </summary>
    Private Sub VoltageMax2KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMax2.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then

            Dim V_MoltiMetrMax As String = txtVoltageMax2.Text
            If V_MoltiMetrMax = "" Then
            Else
                If Not IsReading(V_MoltiMetrMax) OrElse Not IsReading(lblAI2.Text) Then Exit Sub
                lblRtuAiMax2.Text = lblAI2.Text
                Dim v_AIMax As String = lblRtuAiMax2.Text
                _doubleValue10 = Convert.ToDouble(V_MoltiMetrMax, ci)
                _aiMax2 = Convert.ToDouble(v_AIMax, ci)
                Dim tmpOffset As Int32
                Dim tmpGain As Int32
                tmpOffset = MesuerOffset(_doubleValue9, _doubleValue10, _aiMin2, _aiMax2)
                tmpGain = MesuerGain(_doubleValue9, _aiMin2, tmpOffset / 100)
                txtGain2.Text = tmpGain.ToString
                txtOffset2.Text = tmpOffset.ToString
                txtGain2.Select()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Channel 3 lower point, kept in _doubleValue13 and _aiMin3 for VoltageMax3KeyPress.
    ''' </summary>
    Private Sub VoltageMin3KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMin3.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            Dim V_MoltiMetrMin As String = txtVoltageMin3.Text
            If V_MoltiMetrMin = "" Then

            Else
                If Not IsReading(V_MoltiMetrMin) OrElse Not IsReading(lblAI3.Text) Then Exit Sub
                lblRtuAiMin3.Text = lblAI3.Text
                Dim v_AIMin As String = lblRtuAiMin3.Text
                _doubleValue13 = Convert.ToDouble(V_MoltiMetrMin, ci)
                _aiMin3 = Convert.ToDouble(v_AIMin, ci)
                txtVoltageMax3.Select()
            End If

        End If

    End Sub
    ''' <summary>
    ''' Channel 3 upper point; _doubleValue13 and _doubleValue14 are its meter voltages.
    ''' </summary>
    Private Sub VoltageMax3KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMax3.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then

            Dim V_MoltiMetrMax As String = txtVoltageMax3.Text
            If V_MoltiMetrMax = "" Then
            Else
                If Not IsReading(V_MoltiMetrMax) OrElse Not IsReading(lblAI3.Text) Then Exit Sub
                lblRtuAiMax3.Text = lblAI3.Text
                Dim v_AIMax As String = lblRtuAiMax3.Text
                _doubleValue14 = Convert.ToDouble(V_MoltiMetrMax, ci)
                _aiMax3 = Convert.ToDouble(v_AIMax, ci)
                Dim tmpOffset As Int32
                Dim tmpGain As Int32
                tmpOffset = MesuerOffset(_doubleValue13, _doubleValue14, _aiMin3, _aiMax3)
                tmpGain = MesuerGain(_doubleValue13, _aiMin3, tmpOffset / 100)
                txtGain3.Text = tmpGain.ToString
                txtOffset3.Text = tmpOffset.ToString
                txtGain3.Select()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Channel 4 lower point, kept in _doubleValue17 and _aiMin4 for VoltageMax4KeyPress.
    ''' </summary>
    Private Sub VoltageMin4KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMin4.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            Dim V_MoltiMetrMin As String = txtVoltageMin4.Text
            If V_MoltiMetrMin = "" Then

            Else
                If Not IsReading(V_MoltiMetrMin) OrElse Not IsReading(lblAI4.Text) Then Exit Sub
                lblRtuAiMin4.Text = lblAI4.Text
                Dim v_AIMin As String = lblRtuAiMin4.Text
                _doubleValue17 = Convert.ToDouble(V_MoltiMetrMin, ci)
                _aiMin4 = Convert.ToDouble(v_AIMin, ci)
                txtVoltageMax4.Select()
            End If

        End If

    End Sub
    ''' <summary>
    ''' Channel 4 upper point; _doubleValue17 and _doubleValue18 are its meter voltages.
    ''' </summary>
    Private Sub VoltageMax4KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMax4.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then

            Dim V_MoltiMetrMax As String = txtVoltageMax4.Text
            If V_MoltiMetrMax = "" Then
            Else
                If Not IsReading(V_MoltiMetrMax) OrElse Not IsReading(lblAI4.Text) Then Exit Sub
                lblRtuAiMax4.Text = lblAI4.Text
                Dim v_AIMax As String = lblRtuAiMax4.Text
                _doubleValue18 = Convert.ToDouble(V_MoltiMetrMax, ci)
                _aiMax4 = Convert.ToDouble(v_AIMax, ci)
                Dim tmpOffset As Int32
                Dim tmpGain As Int32
                tmpOffset = MesuerOffset(_doubleValue17, _doubleValue18, _aiMin4, _aiMax4)
                tmpGain = MesuerGain(_doubleValue17, _aiMin4, tmpOffset / 100)
                txtGain4.Text = tmpGain.ToString
                txtOffset4.Text = tmpOffset.ToString
                txtGain4.Select()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Channel 5 lower point, kept in _doubleValue21 and _aiMin5 for VoltageMax5KeyPress.
    ''' </summary>
    Private Sub VoltageMin5KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMin5.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            Dim V_MoltiMetrMin As String = txtVoltageMin5.Text
            If V_MoltiMetrMin = "" Then

            Else
                If Not IsReading(V_MoltiMetrMin) OrElse Not IsReading(lblAI5.Text) Then Exit Sub
                lblRtuAiMin5.Text = lblAI5.Text
                Dim v_AIMin As String = lblRtuAiMin5.Text
                _doubleValue21 = Convert.ToDouble(V_MoltiMetrMin, ci)
                _aiMin5 = Convert.ToDouble(v_AIMin, ci)
                txtVoltageMax5.Select()
            End If

        End If

    End Sub
    ''' <summary>
    ''' Channel 5 upper point; _doubleValue21 and _doubleValue22 are its meter voltages.
    ''' </summary>
    Private Sub VoltageMax5KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltageMax5.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then

            Dim V_MoltiMetrMax As String = txtVoltageMax5.Text
            If V_MoltiMetrMax = "" Then
            Else
                If Not IsReading(V_MoltiMetrMax) OrElse Not IsReading(lblAI5.Text) Then Exit Sub
                lblRtuAiMax5.Text = lblAI5.Text
                Dim v_AIMax As String = lblRtuAiMax5.Text
                _doubleValue22 = Convert.ToDouble(V_MoltiMetrMax, ci)
                _aiMax5 = Convert.ToDouble(v_AIMax, ci)
                Dim tmpOffset As Int32
                Dim tmpGain As Int32
                tmpOffset = MesuerOffset(_doubleValue21, _doubleValue22, _aiMin5, _aiMax5)
                tmpGain = MesuerGain(_doubleValue21, _aiMin5, tmpOffset / 100)
                txtGain5.Text = tmpGain.ToString
                txtOffset5.Text = tmpOffset.ToString
                txtGain5.Select()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Copies each channel's live module reading into its DC offset box.
    ''' </summary>
    Private Sub CopyAiToDcOffsets(sender As Object, e As EventArgs) Handles btnCalculate.Click

        ' Index i of this array pairs with index i of the text box array, so both lists must keep
        ' the same channel order.
        Dim labels As Label() = New Label() {lblAI0, lblAI1,
                                        lblAI2,
                                        lblAI3,
                                        lblAI4,
                                         lblAI5}
        Dim textboxes As TextBox() = New TextBox() {txtDCOffset0,
                                           txtDCOffset1,
                                           txtDCOffset2,
                                           txtDCOffset3,
                                           txtDCOffset4,
                                           txtDCOffset5}
        For i As Integer = 0 To labels.Length - 1
            ' The text is copied exactly as displayed, in hex or decimal according to how the
            ' reading was shown.
            textboxes(i).Text = labels(i).Text
        Next
    End Sub

    ''' <summary>
    ''' Sets all six DC offset boxes to 0; only the text changes, and no register is written here.
    ''' </summary>
    Private Sub ClearDcOffsets(sender As Object, e As EventArgs) Handles btnResetDCOffset1.Click
        Dim textboxes As TextBox() = New TextBox() {txtDCOffset0, txtDCOffset1,
                                                   txtDCOffset2,
                                                   txtDCOffset3,
                                                   txtDCOffset4,
                                                   txtDCOffset5}


        For i As Integer = 0 To textboxes.Length - 1
            textboxes(i).Text = "0"
        Next
    End Sub


    ''' <summary>
    ''' Shared Click handler for four labels.
    ''' </summary>
    Private Sub OnLabelClick(sender As Object, e As EventArgs) Handles lbValue.Click, lblDCOffset.Click, _
         lbOffset.Click, lbGain.Click
        ' DirectCast throws InvalidCastException if the sender is not a Label, so only Label
        ' controls can be attached to this handler.
        Dim LabelSender As Label = DirectCast(sender, Label)
        ' Passes the clicked label's displayed text, not its control name, so changing a caption
        ' changes what ResetValues receives.
        ResetValues(LabelSender.Text)
    End Sub

End Class
