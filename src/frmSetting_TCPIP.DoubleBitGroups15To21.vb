' Walks the operator through setting the TCP/IP form's double-bit groups 15 to 21 using combo
' boxes, keyboard inputs and status panels. Picking a number in a combo box runs it through
' CheckValue. Unless _bitStatus then matches string-table entry 30612, the number is copied into
' the group's first input and that input gets focus. Pressing Enter there moves focus to the next
' input, fills that input with the combo value plus one when the text differs from _expectedText,
' and logs the first input's PLC address and text. Enter on the next input turns a status panel
' green and logs that input. Checking a double-bit box for groups 15 to 20 writes -1 over Modbus
' TCP to two label addresses, and the fields _selectedValue, _bitStatus and _statusMessage hold
' whatever the last handler left in them.
Imports MfgControl.AdvancedHMI.Drivers
Imports MfgControl.AdvancedHMI.Drivers.Common
Imports MfgControl.AdvancedHMI.Drivers.Modbus
Imports System.Text
Imports MfgControl.AdvancedHMI.Drivers.TwinCAT

Partial Public Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ComboBox16 feeds KeyboardInput132; combo boxes 17 to 21 repeat these steps, each feeding the
    ''' next even-numbered input.
    ''' </summary>
    Private Sub HandleComboBox16Selection(sender As Object, e As EventArgs) Handles ComboBox16.SelectedIndexChanged
        ' SelectedIndex is -1 when the selection is cleared, so that case does nothing and leaves
        ' the input and message as they were.
        If ComboBox16.SelectedIndex > -1 Then
            Dim vs = ComboBox16.SelectedItem
            ' Convert.ToInt32 turns the item into a number; an item that is neither a number nor
            ' numeric text throws here, before CheckValue runs. The shared _selectedValue is
            ' overwritten by whichever combo handler ran last.
            _selectedValue = Convert.ToInt32(vs)
            CheckValue(_selectedValue)
            ' _bitStatus is read right after CheckValue, so the outcome depends on what that call
            ' left in it. On a match the message turns red and the input is neither filled nor
            ' focused.
            If _bitStatus = StringTable.GetString(30612) Then
                LblText.ForeColor = Color.Red
                LblText.Text = StringTable.GetString(175140)
            Else
                ' Assigning the Integer to Text relies on implicit conversion, so a selection of
                ' 40 shows "40". Select() moves focus here so the next Enter reaches
                ' AdvanceFromKeyboard132.
                KeyboardInput132.Text = _selectedValue
                KeyboardInput132.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = StringTable.GetString(175192)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter on KeyboardInput131 clears the message line, marks Panel615 green and logs this
    ''' input's PLC write address with its current text.
    ''' </summary>
    Private Sub ApplyKeyboard131Address(sender As Object, e As EventArgs) Handles KeyboardInput131.EnterKeyPressed
        LblText.Text = ""
        Panel615.BackColor = Color.Green
        ' _statusMessage already holds entry 30596 by the time LogModbusAddress runs.
        _statusMessage = StringTable.GetString(30596)
        LogModbusAddress(KeyboardInput131.PLCAddressWriteValue.PLCAddress, KeyboardInput131.Text)
    End Sub

    ''' <summary>
    ''' Only the change to checked writes anything; unchecking leaves both PLC values as they are.
    ''' </summary>
    Private Sub ClearDoubleBit15(sender As Object, e As EventArgs) Handles chDoubleBit15.CheckedChanged
        If chDoubleBit15.Checked Then
            ' GetModbusTcp() is called once per write, and CStr(-1) sends the text "-1" to the
            ' address bound to each label.
            GetModbusTcp().Write(BasicLabel630.PLCAddressValue, CStr(-1))
            GetModbusTcp().Write(BasicLabel631.PLCAddressValue, CStr(-1))
        End If
    End Sub

    ''' <summary>
    ''' Both branches focus KeyboardInput133, show entry 175192 in green and log KeyboardInput132's
    ''' address and text; they differ only in whether KeyboardInput133 is overwritten.
    ''' </summary>
    Private Sub AdvanceFromKeyboard132(sender As Object, e As EventArgs) Handles KeyboardInput132.EnterKeyPressed
        ' A plain string comparison, so "40" and "040" do not match. When it matches,
        ' KeyboardInput133 keeps whatever it already holds.
        If KeyboardInput132.Text = _expectedText Then


            KeyboardInput133.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _statusMessage = StringTable.GetString(30596)
            LogModbusAddress(KeyboardInput132.PLCAddressWriteValue.PLCAddress, KeyboardInput132.Text)
        Else
            ' The next input gets one more than this group's combo box selection. Picking 40
            ' writes "41" here.
            KeyboardInput133.Text = Convert.ToInt32(ComboBox16.SelectedItem) + 1
            KeyboardInput133.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _statusMessage = StringTable.GetString(30596)
            LogModbusAddress(KeyboardInput132.PLCAddressWriteValue.PLCAddress, KeyboardInput132.Text)
        End If
    End Sub

    ''' <summary>
    ''' Group 16 does the same as ClearDoubleBit15, writing "-1" through the addresses of
    ''' BasicLabel632 and BasicLabel633.
    ''' </summary>
    Private Sub ClearDoubleBit16(sender As Object, e As EventArgs) Handles chDoubleBit16.CheckedChanged
        If chDoubleBit16.Checked Then
            GetModbusTcp().Write(BasicLabel632.PLCAddressValue, CStr(-1))
            GetModbusTcp().Write(BasicLabel633.PLCAddressValue, CStr(-1))
        End If
    End Sub

    ''' <summary>
    ''' Group 17 version of the combo handler, targeting KeyboardInput134.
    ''' </summary>
    Private Sub HandleComboBox17Selection(sender As Object, e As EventArgs) Handles ComboBox17.SelectedIndexChanged
        If ComboBox17.SelectedIndex > -1 Then
            Dim vs = ComboBox17.SelectedItem
            _selectedValue = Convert.ToInt32(vs)
            CheckValue(_selectedValue)
            If _bitStatus = StringTable.GetString(30612) Then
                LblText.ForeColor = Color.Red
                LblText.Text = StringTable.GetString(175140)
            Else
                KeyboardInput134.Text = _selectedValue
                KeyboardInput134.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = StringTable.GetString(175192)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter on KeyboardInput133 turns Panel616 green and logs that input, ending the sequence that
    ''' ComboBox16 started.
    ''' </summary>
    Private Sub ApplyKeyboard133Address(sender As Object, e As EventArgs) Handles KeyboardInput133.EnterKeyPressed
        LblText.Text = ""
        Panel616.BackColor = Color.Green
        _statusMessage = StringTable.GetString(30596)
        LogModbusAddress(KeyboardInput133.PLCAddressWriteValue.PLCAddress, KeyboardInput133.Text)
    End Sub

    ''' <summary>
    ''' Group 17 counterpart of AdvanceFromKeyboard132, passing focus to KeyboardInput135.
    ''' </summary>
    Private Sub AdvanceFromKeyboard134(sender As Object, e As EventArgs) Handles KeyboardInput134.EnterKeyPressed
        If KeyboardInput134.Text = _expectedText Then


            KeyboardInput135.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _statusMessage = StringTable.GetString(30596)
            LogModbusAddress(KeyboardInput134.PLCAddressWriteValue.PLCAddress, KeyboardInput134.Text)
        Else
            ' With no selection in ComboBox17, SelectedItem is Nothing and Convert.ToInt32 returns
            ' 0, so the field becomes "1".
            KeyboardInput135.Text = Convert.ToInt32(ComboBox17.SelectedItem) + 1
            KeyboardInput135.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _statusMessage = StringTable.GetString(30596)
            LogModbusAddress(KeyboardInput134.PLCAddressWriteValue.PLCAddress, KeyboardInput134.Text)
        End If
    End Sub

    ''' <summary>
    ''' Panel617 is the green marker for KeyboardInput135; the message line is cleared rather than
    ''' set.
    ''' </summary>
    Private Sub ApplyKeyboard135Address(sender As Object, e As EventArgs) Handles KeyboardInput135.EnterKeyPressed
        LblText.Text = ""
        Panel617.BackColor = Color.Green
        _statusMessage = StringTable.GetString(30596)
        LogModbusAddress(KeyboardInput135.PLCAddressWriteValue.PLCAddress, KeyboardInput135.Text)
    End Sub

    ''' <summary>
    ''' When checked, writes "-1" to the addresses of BasicLabel634 and BasicLabel635.
    ''' </summary>
    Private Sub ClearDoubleBit17(sender As Object, e As EventArgs) Handles chDoubleBit17.CheckedChanged
        If chDoubleBit17.Checked Then
            GetModbusTcp().Write(BasicLabel634.PLCAddressValue, CStr(-1))
            GetModbusTcp().Write(BasicLabel635.PLCAddressValue, CStr(-1))
        End If
    End Sub

    ''' <summary>
    ''' Group 18 selection, with the same checks as HandleComboBox16Selection, targeting
    ''' KeyboardInput136.
    ''' </summary>
    Private Sub HandleComboBox18Selection(sender As Object, e As EventArgs) Handles ComboBox18.SelectedIndexChanged
        If ComboBox18.SelectedIndex > -1 Then
            Dim vs = ComboBox18.SelectedItem
            _selectedValue = Convert.ToInt32(vs)
            CheckValue(_selectedValue)
            If _bitStatus = StringTable.GetString(30612) Then
                LblText.ForeColor = Color.Red
                LblText.Text = StringTable.GetString(175140)
            Else
                ' The text and the focus change only on this path, so a value rejected by the
                ' check above leaves KeyboardInput136 unchanged.
                KeyboardInput136.Text = _selectedValue
                KeyboardInput136.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = StringTable.GetString(175192)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Group 18 counterpart: either only focuses KeyboardInput137 or first fills it from
    ''' ComboBox18.
    ''' </summary>
    Private Sub AdvanceFromKeyboard136(sender As Object, e As EventArgs) Handles KeyboardInput136.EnterKeyPressed
        If KeyboardInput136.Text = _expectedText Then

            KeyboardInput137.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _statusMessage = StringTable.GetString(30596)
            LogModbusAddress(KeyboardInput136.PLCAddressWriteValue.PLCAddress, KeyboardInput136.Text)
        Else
            ' Selecting 7 in ComboBox18 and pressing Enter with text other than _expectedText puts
            ' 7 + 1 = 8 into KeyboardInput137.
            KeyboardInput137.Text = Convert.ToInt32(ComboBox18.SelectedItem) + 1
            KeyboardInput137.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _statusMessage = StringTable.GetString(30596)
            LogModbusAddress(KeyboardInput136.PLCAddressWriteValue.PLCAddress, KeyboardInput136.Text)
        End If
    End Sub

    ''' <summary>
    ''' Enter on KeyboardInput137 marks Panel618 green and logs that input's address and text.
    ''' </summary>
    Private Sub ApplyKeyboard137Address(sender As Object, e As EventArgs) Handles KeyboardInput137.EnterKeyPressed
        LblText.Text = ""
        Panel618.BackColor = Color.Green
        _statusMessage = StringTable.GetString(30596)
        LogModbusAddress(KeyboardInput137.PLCAddressWriteValue.PLCAddress, KeyboardInput137.Text)
    End Sub

    ''' <summary>
    ''' When checked, writes "-1" to the addresses of BasicLabel636 and BasicLabel637.
    ''' </summary>
    Private Sub ClearDoubleBit18(sender As Object, e As EventArgs) Handles chDoubleBit18.CheckedChanged
        If chDoubleBit18.Checked Then
            GetModbusTcp().Write(BasicLabel636.PLCAddressValue, CStr(-1))
            GetModbusTcp().Write(BasicLabel637.PLCAddressValue, CStr(-1))
        End If
    End Sub

    ''' <summary>
    ''' Group 19 selection handler, feeding KeyboardInput138.
    ''' </summary>
    Private Sub HandleComboBox19Selection(sender As Object, e As EventArgs) Handles ComboBox19.SelectedIndexChanged
        If ComboBox19.SelectedIndex > -1 Then
            Dim vs = ComboBox19.SelectedItem
            _selectedValue = Convert.ToInt32(vs)
            CheckValue(_selectedValue)
            If _bitStatus = StringTable.GetString(30612) Then
                LblText.ForeColor = Color.Red
                LblText.Text = StringTable.GetString(175140)
            Else
                ' As in the other groups, the number is stored as text and focus moves here for
                ' the next Enter.
                KeyboardInput138.Text = _selectedValue
                KeyboardInput138.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = StringTable.GetString(175192)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Group 19 counterpart; KeyboardInput138 is logged on both paths.
    ''' </summary>
    Private Sub AdvanceFromKeyboard138(sender As Object, e As EventArgs) Handles KeyboardInput138.EnterKeyPressed
        If KeyboardInput138.Text = _expectedText Then

            KeyboardInput139.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _statusMessage = StringTable.GetString(30596)
            LogModbusAddress(KeyboardInput138.PLCAddressWriteValue.PLCAddress, KeyboardInput138.Text)
        Else
            ' The increment uses ComboBox19's current selection, not KeyboardInput138's text, so
            ' an edited first input does not change the value written here.
            KeyboardInput139.Text = Convert.ToInt32(ComboBox19.SelectedItem) + 1
            KeyboardInput139.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _statusMessage = StringTable.GetString(30596)
            LogModbusAddress(KeyboardInput138.PLCAddressWriteValue.PLCAddress, KeyboardInput138.Text)
        End If
    End Sub

    ''' <summary>
    ''' Enter on KeyboardInput139 turns Panel619 green and logs that input.
    ''' </summary>
    Private Sub ApplyKeyboard139Address(sender As Object, e As EventArgs) Handles KeyboardInput139.EnterKeyPressed
        LblText.Text = ""
        Panel619.BackColor = Color.Green
        _statusMessage = StringTable.GetString(30596)
        LogModbusAddress(KeyboardInput139.PLCAddressWriteValue.PLCAddress, KeyboardInput139.Text)
    End Sub

    ''' <summary>
    ''' When checked, writes "-1" to the addresses of BasicLabel638 and BasicLabel639.
    ''' </summary>
    Private Sub ClearDoubleBit19(sender As Object, e As EventArgs) Handles chDoubleBit19.CheckedChanged
        If chDoubleBit19.Checked Then
            GetModbusTcp().Write(BasicLabel638.PLCAddressValue, CStr(-1))
            GetModbusTcp().Write(BasicLabel639.PLCAddressValue, CStr(-1))
        End If
    End Sub

    ''' <summary>
    ''' Group 20 selection handler, feeding KeyboardInput140.
    ''' </summary>
    Private Sub HandleComboBox20Selection(sender As Object, e As EventArgs) Handles ComboBox20.SelectedIndexChanged
        If ComboBox20.SelectedIndex > -1 Then
            Dim vs = ComboBox20.SelectedItem
            _selectedValue = Convert.ToInt32(vs)
            CheckValue(_selectedValue)
            If _bitStatus = StringTable.GetString(30612) Then
                LblText.ForeColor = Color.Red
                LblText.Text = StringTable.GetString(175140)
            Else
                ' Only a value that passes the check reaches KeyboardInput140 and takes focus.
                KeyboardInput140.Text = _selectedValue
                KeyboardInput140.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = StringTable.GetString(175192)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Group 20 counterpart, moving on to KeyboardInput141.
    ''' </summary>
    Private Sub AdvanceFromKeyboard140(sender As Object, e As EventArgs) Handles KeyboardInput140.EnterKeyPressed
        If KeyboardInput140.Text = _expectedText Then


            KeyboardInput141.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _statusMessage = StringTable.GetString(30596)
            LogModbusAddress(KeyboardInput140.PLCAddressWriteValue.PLCAddress, KeyboardInput140.Text)
        Else
            ' Selecting 12 in ComboBox20 writes "13" into KeyboardInput141 when the text differs
            ' from _expectedText.
            KeyboardInput141.Text = Convert.ToInt32(ComboBox20.SelectedItem) + 1
            KeyboardInput141.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _statusMessage = StringTable.GetString(30596)
            LogModbusAddress(KeyboardInput140.PLCAddressWriteValue.PLCAddress, KeyboardInput140.Text)
        End If
    End Sub

    ''' <summary>
    ''' Enter on KeyboardInput141 marks Panel620 green and logs that input's address and text.
    ''' </summary>
    Private Sub ApplyKeyboard141Address(sender As Object, e As EventArgs) Handles KeyboardInput141.EnterKeyPressed
        LblText.Text = ""
        Panel620.BackColor = Color.Green
        _statusMessage = StringTable.GetString(30596)
        LogModbusAddress(KeyboardInput141.PLCAddressWriteValue.PLCAddress, KeyboardInput141.Text)
    End Sub

    ''' <summary>
    ''' When checked, writes "-1" to the addresses of BasicLabel640 and BasicLabel641.
    ''' </summary>
    Private Sub ClearDoubleBit20(sender As Object, e As EventArgs) Handles chDoubleBit20.CheckedChanged
        If chDoubleBit20.Checked Then
            GetModbusTcp().Write(BasicLabel640.PLCAddressValue, CStr(-1))
            GetModbusTcp().Write(BasicLabel641.PLCAddressValue, CStr(-1))
        End If
    End Sub

    ''' <summary>
    ''' Group 21 selection handler, feeding KeyboardInput142.
    ''' </summary>
    Private Sub HandleComboBox21Selection(sender As Object, e As EventArgs) Handles ComboBox21.SelectedIndexChanged
        If ComboBox21.SelectedIndex > -1 Then
            Dim vs = ComboBox21.SelectedItem
            _selectedValue = Convert.ToInt32(vs)
            CheckValue(_selectedValue)
            If _bitStatus = StringTable.GetString(30612) Then
                LblText.ForeColor = Color.Red
                LblText.Text = StringTable.GetString(175140)
            Else
                ' The value is copied as text and focused, as in the earlier groups.
                KeyboardInput142.Text = _selectedValue
                KeyboardInput142.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = StringTable.GetString(175192)
            End If
        End If
    End Sub
End Class
