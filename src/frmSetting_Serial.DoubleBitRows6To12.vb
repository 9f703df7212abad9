' Handles rows 6 to 12 of the serial port settings, where each row is a chain of controls. A combo
' box pick is range-checked and copied into a first keyboard input. Pressing Enter there focuses a
' second input, filling it with the pick plus one unless the text equals _expectedText. Pressing
' Enter in the second input turns that row's panel green. Every Enter press sets _lastStatus and
' passes the input's PLC address and text to LogAddressValue, and checking a row's double-bit box
' writes "-1" over Modbus RTU to two label addresses; _selectedValue, _checkResult, _expectedText
' and _lastStatus are shared with the rest of the partial class.
Partial Public Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

#Region "PortSetting 6 to 12"

#Region "KeyboardInput113"

    ''' <summary>
    ''' Final step of row 6: Enter in KeyboardInput113 clears any earlier message, marks Panel606
    ''' green and logs the entered text, without checking that text first.
    ''' </summary>
    Private Sub OnPanel606Clicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardInput113.EnterKeyPressed
        Me.LblText.Text = ""
        Me.Panel606.BackColor = Color.Green
        ' Every Enter handler here sets _lastStatus to this same string table entry immediately
        ' before calling LogAddressValue.
        _lastStatus = StringTable.StringTable.GetString(30596)
        LogAddressValue(Me.KeyboardInput113.PLCAddressWriteValue.PLCAddress, Me.KeyboardInput113.Text)
    End Sub

#End Region

#Region "chDoubleBit6"

    ''' <summary>
    ''' Acts only when the box becomes checked; unchecking writes nothing, so the two PLC values
    ''' keep whatever was written last.
    ''' </summary>
    Private Sub OnDoubleBit6CheckedChanged(sender As Object, e As EventArgs) Handles chDoubleBit6.CheckedChanged
        If chDoubleBit6.Checked = True Then
            ' CStr(-1) sends the string "-1" to the address bound to BasicLabel612; the CType cast
            ' throws InvalidCastException if GetModbusRtu returns something that is not a
            ' ModbusBase.
            CType(GetModbusRtu(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Write(BasicLabel612.PLCAddressValue, CStr(-1))
            ' Runs only after the first write returns, so if the first call throws,
            ' BasicLabel613's address is not written.
            CType(GetModbusRtu(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Write(BasicLabel613.PLCAddressValue, CStr(-1))
        End If
    End Sub

#End Region

#Region "combobox7"

    ''' <summary>
    ''' First step of row 7: validates the pick and, if accepted, hands it to KeyboardInput114,
    ''' whose Enter handler drives the next step.
    ''' </summary>
    Private Sub OnComboBox7SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox7.SelectedIndexChanged
        ' Clearing the selection sets SelectedIndex to -1 and still raises this event; the guard
        ' turns that case into a no-op.
        If ComboBox7.SelectedIndex > -1 Then
            Dim index As Int32 = Me.ComboBox7.SelectedIndex
            Dim SelItem As Object = Me.ComboBox7.SelectedItem
            ' Items must be numbers or numeric strings; a non-numeric string throws
            ' FormatException here.
            _selectedValue = Convert.ToInt32(SelItem)

            ' _checkResult is compared right after CheckValue runs on the value just converted, so
            ' _selectedValue must be set first and the call must stay ahead of the comparison.
            CheckValue(_selectedValue)
            ' Only a result equal to string table entry 30612 counts as out of range; any other
            ' result is treated as accepted.
            If _checkResult = StringTable.StringTable.GetString(30612) Then
                LblText.ForeColor = System.Drawing.Color.Red
                ' On rejection KeyboardInput114 keeps its old text and nothing is selected, so the
                ' chain does not advance.
                LblText.Text = "Value is out of range"
            Else
                ' Focus moves to the input only for accepted values, so the user's next Enter
                ' press lands in KeyboardInput114.
                Me.KeyboardInput114.Text = _selectedValue
                Me.KeyboardInput114.Select()
                LblText.ForeColor = System.Drawing.Color.Green
                LblText.Text = "New value set successfully"
            End If
        End If
    End Sub

#End Region

#Region "KeyboardInput114"

    ''' <summary>
    ''' Second step of row 7. If the text equals _expectedText, KeyboardInput115 keeps its text and
    ''' only gets focus; otherwise it is overwritten from ComboBox7's pick.
    ''' </summary>
    Private Sub OnKeyboardInput114Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardInput114.EnterKeyPressed
        ' Exact string comparison: "05" does not match "5", so the overwrite branch runs.
        If Me.KeyboardInput114.Text = _expectedText Then
            Me.KeyboardInput115.Select()
            LblText.ForeColor = System.Drawing.Color.Green
            LblText.Text = "New value set successfully"

            _lastStatus = StringTable.StringTable.GetString(30596)
            ' Both branches log KeyboardInput114's own address and text; KeyboardInput115 is
            ' logged later by its own Enter handler.
            LogAddressValue(Me.KeyboardInput114.PLCAddressWriteValue.PLCAddress, Me.KeyboardInput114.Text)
        Else
            ' Uses ComboBox7's pick. If nothing has been picked yet this shows "1"; a pick of 19
            ' shows "20".
            Me.KeyboardInput115.Text = Convert.ToInt32(ComboBox7.SelectedItem) + 1
            Me.KeyboardInput115.Select()
            LblText.ForeColor = System.Drawing.Color.Green
            LblText.Text = "New value set successfully"

            _lastStatus = StringTable.StringTable.GetString(30596)
            LogAddressValue(Me.KeyboardInput114.PLCAddressWriteValue.PLCAddress, Me.KeyboardInput114.Text)
        End If
    End Sub

#End Region

#Region "KeyboardInput115"

    ''' <summary>
    ''' Closing step of row 7: Enter in KeyboardInput115 clears LblText, turns Panel607 green and
    ''' logs that input.
    ''' </summary>
    Private Sub OnPanel607Clicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardInput115.EnterKeyPressed
        Me.LblText.Text = ""
        Me.Panel607.BackColor = Color.Green
        _lastStatus = StringTable.StringTable.GetString(30596)
        LogAddressValue(Me.KeyboardInput115.PLCAddressWriteValue.PLCAddress, Me.KeyboardInput115.Text)
    End Sub

#End Region

#Region "chDoubleBit7"

    ''' <summary>
    ''' Row 7's double-bit write, aimed at BasicLabel614 and BasicLabel615; the label pair moves up
    ''' by two per row.
    ''' </summary>
    Private Sub OnDoubleBit7CheckedChanged(sender As Object, e As EventArgs) Handles chDoubleBit7.CheckedChanged
        If chDoubleBit7.Checked = True Then
            CType(GetModbusRtu(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Write(BasicLabel614.PLCAddressValue, CStr(-1))
            CType(GetModbusRtu(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Write(BasicLabel615.PLCAddressValue, CStr(-1))
        End If
    End Sub

#End Region

#Region "combobox8"

    ''' <summary>
    ''' Row 8 follows the ComboBox7 flow, feeding KeyboardInput116.
    ''' </summary>
    Private Sub OnComboBox8SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox8.SelectedIndexChanged
        If ComboBox8.SelectedIndex > -1 Then
            Dim index As Int32 = Me.ComboBox8.SelectedIndex
            Dim SelItem As Object = Me.ComboBox8.SelectedItem
            ' If Convert throws, the assignment does not happen and _selectedValue keeps its
            ' previous value.
            _selectedValue = Convert.ToInt32(SelItem)

            CheckValue(_selectedValue)
            ' An out-of-range result leaves KeyboardInput116 untouched.
            If _checkResult = StringTable.StringTable.GetString(30612) Then
                LblText.ForeColor = System.Drawing.Color.Red
                LblText.Text = "Value is out of range"
            Else
                ' Accepted value goes into KeyboardInput116, which then takes focus for the next
                ' Enter press.
                Me.KeyboardInput116.Text = _selectedValue
                Me.KeyboardInput116.Select()
                LblText.ForeColor = System.Drawing.Color.Green
                LblText.Text = "New value set successfully"
            End If
        End If
    End Sub

#End Region

#Region "KeyboardInput116"

    ''' <summary>
    ''' Row 8's second step, same branching as KeyboardInput114 but driven by ComboBox8.
    ''' </summary>
    Private Sub OnKeyboardInput116Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardInput116.EnterKeyPressed
        If Me.KeyboardInput116.Text = _expectedText Then
            Me.KeyboardInput117.Select()
            LblText.ForeColor = System.Drawing.Color.Green
            LblText.Text = "New value set successfully"

            _lastStatus = StringTable.StringTable.GetString(30596)
            LogAddressValue(Me.KeyboardInput116.PLCAddressWriteValue.PLCAddress, Me.KeyboardInput116.Text)
        Else
            ' With no pick, SelectedItem is Nothing and Convert.ToInt32 gives 0, so this writes 1;
            ' a pick of 5 writes 6. A pick equal to Int32.MaxValue overflows on the + 1 and
            ' throws.
            Me.KeyboardInput117.Text = Convert.ToInt32(ComboBox8.SelectedItem) + 1
            Me.KeyboardInput117.Select()
            LblText.ForeColor = System.Drawing.Color.Green
            LblText.Text = "New value set successfully"

            _lastStatus = StringTable.StringTable.GetString(30596)
            LogAddressValue(Me.KeyboardInput116.PLCAddressWriteValue.PLCAddress, Me.KeyboardInput116.Text)
        End If
    End Sub

#End Region

#Region "KeyboardInput117"

    ''' <summary>
    ''' Closing step of row 8: marks Panel608 green and logs KeyboardInput117.
    ''' </summary>
    Private Sub OnPanel608Clicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardInput117.EnterKeyPressed
        Me.LblText.Text = ""
        Me.Panel608.BackColor = Color.Green
        _lastStatus = StringTable.StringTable.GetString(30596)
        LogAddressValue(Me.KeyboardInput117.PLCAddressWriteValue.PLCAddress, Me.KeyboardInput117.Text)
    End Sub

#End Region

#Region "chDoubleBit8"

    ''' <summary>
    ''' Writes "-1" to the addresses of BasicLabel616 and BasicLabel617 when checked; each write
    ''' repeats the GetModbusRtu call and cast.
    ''' </summary>
    Private Sub OnDoubleBit8CheckedChanged(sender As Object, e As EventArgs) Handles chDoubleBit8.CheckedChanged
        If chDoubleBit8.Checked = True Then
            CType(GetModbusRtu(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Write(BasicLabel616.PLCAddressValue, CStr(-1))
            CType(GetModbusRtu(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Write(BasicLabel617.PLCAddressValue, CStr(-1))
        End If
    End Sub

#End Region

#Region "combobox9"

    ''' <summary>
    ''' Row 9's first step, validating ComboBox9's pick into KeyboardInput118.
    ''' </summary>
    Private Sub OnComboBox9SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox9.SelectedIndexChanged
        If ComboBox9.SelectedIndex > -1 Then
            Dim index As Int32 = Me.ComboBox9.SelectedIndex
            Dim SelItem As Object = Me.ComboBox9.SelectedItem
            _selectedValue = Convert.ToInt32(SelItem)

            CheckValue(_selectedValue)
            ' Same comparison against string table entry 30612 as the other rows.
            If _checkResult = StringTable.StringTable.GetString(30612) Then
                LblText.ForeColor = System.Drawing.Color.Red
                LblText.Text = "Value is out of range"
            Else
                ' Only accepted values reach KeyboardInput118.
                Me.KeyboardInput118.Text = _selectedValue
                Me.KeyboardInput118.Select()
                LblText.ForeColor = System.Drawing.Color.Green
                LblText.Text = "New value set successfully"
            End If
        End If
    End Sub

#End Region

#Region "KeyboardInput118"

    ''' <summary>
    ''' Row 9's second step: an exact match with _expectedText leaves KeyboardInput119 unchanged;
    ''' otherwise it is refilled from ComboBox9.
    ''' </summary>
    Private Sub OnKeyboardInput118Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardInput118.EnterKeyPressed
        If Me.KeyboardInput118.Text = _expectedText Then
            Me.KeyboardInput119.Select()
            LblText.ForeColor = System.Drawing.Color.Green
            LblText.Text = "New value set successfully"

            _lastStatus = StringTable.StringTable.GetString(30596)
            LogAddressValue(Me.KeyboardInput118.PLCAddressWriteValue.PLCAddress, Me.KeyboardInput118.Text)
        Else
            ' A pick of 12 writes 13; an empty pick writes 1.
            Me.KeyboardInput119.Text = Convert.ToInt32(ComboBox9.SelectedItem) + 1
            Me.KeyboardInput119.Select()
            LblText.ForeColor = System.Drawing.Color.Green
            LblText.Text = "New value set successfully"

            _lastStatus = StringTable.StringTable.GetString(30596)
            LogAddressValue(Me.KeyboardInput118.PLCAddressWriteValue.PLCAddress, Me.KeyboardInput118.Text)
        End If
    End Sub

#End Region

#Region "KeyboardInput119"

    ''' <summary>
    ''' Closing step of row 9: Panel609 goes green and KeyboardInput119 is logged.
    ''' </summary>
    Private Sub OnPanel609Clicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardInput119.EnterKeyPressed
        Me.LblText.Text = ""
        Me.Panel609.BackColor = Color.Green
        _lastStatus = StringTable.StringTable.GetString(30596)
        LogAddressValue(Me.KeyboardInput119.PLCAddressWriteValue.PLCAddress, Me.KeyboardInput119.Text)
    End Sub

#End Region

#Region "chDoubleBit9"

    ''' <summary>
    ''' Double-bit write for row 9 to BasicLabel618 and BasicLabel619, on checking only.
    ''' </summary>
    Private Sub OnDoubleBit9CheckedChanged(sender As Object, e As EventArgs) Handles chDoubleBit9.CheckedChanged
        If chDoubleBit9.Checked = True Then
            CType(GetModbusRtu(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Write(BasicLabel618.PLCAddressValue, CStr(-1))
            CType(GetModbusRtu(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Write(BasicLabel619.PLCAddressValue, CStr(-1))
        End If
    End Sub

#End Region

#Region "combobox10"

    ''' <summary>
    ''' Row 10's first step, validating ComboBox10's pick into KeyboardInput120.
    ''' </summary>
    Private Sub OnComboBox10SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox10.SelectedIndexChanged
        If ComboBox10.SelectedIndex > -1 Then
            Dim index As Int32 = Me.ComboBox10.SelectedIndex
            Dim SelItem As Object = Me.ComboBox10.SelectedItem
            _selectedValue = Convert.ToInt32(SelItem)

            CheckValue(_selectedValue)
            ' Rejected values leave KeyboardInput120 untouched and show the red message.
            If _checkResult = StringTable.StringTable.GetString(30612) Then
                LblText.ForeColor = System.Drawing.Color.Red
                LblText.Text = "Value is out of range"
            Else
                ' Accepted value is copied into KeyboardInput120, which then takes focus.
                Me.KeyboardInput120.Text = _selectedValue
                Me.KeyboardInput120.Select()
                LblText.ForeColor = System.Drawing.Color.Green
                LblText.Text = "New value set successfully"
            End If
        End If
    End Sub

#End Region

#Region "KeyboardInput120"

    ''' <summary>
    ''' Row 10's second step, driven by ComboBox10 and feeding KeyboardInput121.
    ''' </summary>
    Private Sub OnKeyboardInput120Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardInput120.EnterKeyPressed
        If Me.KeyboardInput120.Text = _expectedText Then
            Me.KeyboardInput121.Select()
            LblText.ForeColor = System.Drawing.Color.Green
            LblText.Text = "New value set successfully"

            _lastStatus = StringTable.StringTable.GetString(30596)
            LogAddressValue(Me.KeyboardInput120.PLCAddressWriteValue.PLCAddress, Me.KeyboardInput120.Text)
        Else
            ' Uses ComboBox10's current pick, not KeyboardInput120's text, so editing the input by
            ' hand does not change what appears here.
            Me.KeyboardInput121.Text = Convert.ToInt32(ComboBox10.SelectedItem) + 1
            Me.KeyboardInput121.Select()
            LblText.ForeColor = System.Drawing.Color.Green
            LblText.Text = "New value set successfully"

            _lastStatus = StringTable.StringTable.GetString(30596)
            LogAddressValue(Me.KeyboardInput120.PLCAddressWriteValue.PLCAddress, Me.KeyboardInput120.Text)
        End If
    End Sub

#End Region

#Region "KeyboardInput121"

    ''' <summary>
    ''' Closing step of row 10: Panel610 goes green and KeyboardInput121 is logged.
    ''' </summary>
    Private Sub OnPanel610Clicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardInput121.EnterKeyPressed
        Me.LblText.Text = ""
        Me.Panel610.BackColor = Color.Green
        _lastStatus = StringTable.StringTable.GetString(30596)
        LogAddressValue(Me.KeyboardInput121.PLCAddressWriteValue.PLCAddress, Me.KeyboardInput121.Text)
    End Sub

#End Region

#Region "chDoubleBit10"

    ''' <summary>
    ''' Double-bit write for row 10 to BasicLabel620 and BasicLabel621.
    ''' </summary>
    Private Sub OnDoubleBit10CheckedChanged(sender As Object, e As EventArgs) Handles chDoubleBit10.CheckedChanged
        If chDoubleBit10.Checked = True Then
            CType(GetModbusRtu(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Write(BasicLabel620.PLCAddressValue, CStr(-1))
            CType(GetModbusRtu(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Write(BasicLabel621.PLCAddressValue, CStr(-1))
        End If
    End Sub

#End Region

#Region "combobox11"

    ''' <summary>
    ''' Row 11's first step, validating ComboBox11's pick into KeyboardInput122.
    ''' </summary>
    Private Sub OnComboBox11SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox11.SelectedIndexChanged
        If ComboBox11.SelectedIndex > -1 Then
            Dim index As Int32 = Me.ComboBox11.SelectedIndex
            Dim SelItem As Object = Me.ComboBox11.SelectedItem
            _selectedValue = Convert.ToInt32(SelItem)

            CheckValue(_selectedValue)
            ' Rejection branch: red message and no change to KeyboardInput122.
            If _checkResult = StringTable.StringTable.GetString(30612) Then
                LblText.ForeColor = System.Drawing.Color.Red
                LblText.Text = "Value is out of range"
            Else
                ' Accepted value goes into KeyboardInput122, followed by a focus change.
                Me.KeyboardInput122.Text = _selectedValue
                Me.KeyboardInput122.Select()
                LblText.ForeColor = System.Drawing.Color.Green
                LblText.Text = "New value set successfully"
            End If
        End If
    End Sub

#End Region

#Region "KeyboardInput122"

    ''' <summary>
    ''' Row 11's second step, driven by ComboBox11 and feeding KeyboardInput123.
    ''' </summary>
    Private Sub OnKeyboardInput122Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardInput122.EnterKeyPressed
        If Me.KeyboardInput122.Text = _expectedText Then
            Me.KeyboardInput123.Select()
            LblText.ForeColor = System.Drawing.Color.Green
            LblText.Text = "New value set successfully"

            _lastStatus = StringTable.StringTable.GetString(30596)
            LogAddressValue(Me.KeyboardInput122.PLCAddressWriteValue.PLCAddress, Me.KeyboardInput122.Text)
        Else
            ' A pick of 0 writes 1, the same as having no pick.
            Me.KeyboardInput123.Text = Convert.ToInt32(ComboBox11.SelectedItem) + 1
            Me.KeyboardInput123.Select()
            LblText.ForeColor = System.Drawing.Color.Green
            LblText.Text = "New value set successfully"

            _lastStatus = StringTable.StringTable.GetString(30596)
            LogAddressValue(Me.KeyboardInput122.PLCAddressWriteValue.PLCAddress, Me.KeyboardInput122.Text)
        End If
    End Sub

#End Region

#Region "KeyboardInput123"

    ''' <summary>
    ''' Closing step of row 11: Panel611 goes green and KeyboardInput123 is logged.
    ''' </summary>
    Private Sub OnPanel611Clicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardInput123.EnterKeyPressed
        Me.LblText.Text = ""
        Me.Panel611.BackColor = Color.Green
        _lastStatus = StringTable.StringTable.GetString(30596)
        LogAddressValue(Me.KeyboardInput123.PLCAddressWriteValue.PLCAddress, Me.KeyboardInput123.Text)
    End Sub

#End Region

#Region "chDoubleBit11"

    ''' <summary>
    ''' Double-bit write for row 11 to BasicLabel622 and BasicLabel623.
    ''' </summary>
    Private Sub OnDoubleBit11CheckedChanged(sender As Object, e As EventArgs) Handles chDoubleBit11.CheckedChanged
        If chDoubleBit11.Checked = True Then
            CType(GetModbusRtu(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Write(BasicLabel622.PLCAddressValue, CStr(-1))
            CType(GetModbusRtu(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Write(BasicLabel623.PLCAddressValue, CStr(-1))
        End If
    End Sub

#End Region

#Region "combobox12"

    ''' <summary>
    ''' Row 12's first step, validating ComboBox12's pick into KeyboardInput124.
    ''' </summary>
    Private Sub OnComboBox12SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox12.SelectedIndexChanged
        If ComboBox12.SelectedIndex > -1 Then
            Dim index As Int32 = Me.ComboBox12.SelectedIndex
            Dim SelItem As Object = Me.ComboBox12.SelectedItem
            _selectedValue = Convert.ToInt32(SelItem)

            CheckValue(_selectedValue)
            ' Same range check as the other rows; a match with entry 30612 shows the red message.
            If _checkResult = StringTable.StringTable.GetString(30612) Then
                LblText.ForeColor = System.Drawing.Color.Red
                LblText.Text = "Value is out of range"
            Else
                ' Accepted value fills KeyboardInput124, and focus moves there.
                Me.KeyboardInput124.Text = _selectedValue
                Me.KeyboardInput124.Select()
                LblText.ForeColor = System.Drawing.Color.Green
                LblText.Text = "New value set successfully"
            End If
        End If
    End Sub

#End Region

#End Region

End Class
