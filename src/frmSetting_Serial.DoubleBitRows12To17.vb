' Handles five-step rows 12 to 17 of a serial settings form, each made of a combo box, two
' keyboard inputs, a status panel and a double-bit check box. Picking a combo item stores it in
' _selectedValue, passes it to CheckValue and, unless ADSorModbus matches string 30612, copies it
' into the row's first input and focuses that input. Pressing Enter there logs the first input's
' address and text and moves focus to the second input, prefilling it with the row's combo value
' plus one when the text differs from _expectedText. Pressing Enter on the second input logs it
' and turns the row's panel green. Checking a row's check box writes -1 to its two label addresses
' through GetModbusRtu.
Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Compared with string 30612 by every combo handler here; when they match, the handler shows a
    ''' red message and stops before touching any input.
    ''' </summary>
    Private ADSorModbus As String

    ''' <summary>
    ''' Enter on row 12's first input; both branches log this input's own address and text, not the
    ''' second input's, and both leave the status label green.
    ''' </summary>
    Private Sub OnKeyboardInput124Entered(e As Object, o As EventArgs) Handles KeyboardInput124.EnterKeyPressed
        ' A match with _expectedText keeps whatever the second input already holds and only moves
        ' focus to it.
        If KeyboardInput124.Text = _expectedText Then
            KeyboardInput125.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput124.PLCAddressWriteValue.PLCAddress, KeyboardInput124.Text)
        Else
            ' Prefills from ComboBox12: item 7 becomes 7 + 1 = 8, shown as "8". With no item
            ' picked, Convert.ToInt32 of Nothing gives 0, so the text becomes "1".
            KeyboardInput125.Text = Convert.ToInt32(ComboBox12.SelectedItem) + 1
            KeyboardInput125.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput124.PLCAddressWriteValue.PLCAddress, KeyboardInput124.Text)
        End If
    End Sub

    ''' <summary>
    ''' Final step of row 12, the second input's Enter; it clears the prompt rather than setting a
    ''' new one.
    ''' </summary>
    Private Sub CommitKeyboardInput125(e As Object, o As EventArgs) Handles KeyboardInput125.EnterKeyPressed
        LblText.Text = ""
        ' Marks the row as done; nothing in these handlers turns the panel back.
        Panel612.BackColor = Color.Green
        _lastStatus = StringTable.GetString(30596)
        LogAddressValue(KeyboardInput125.PLCAddressWriteValue.PLCAddress, KeyboardInput125.Text)
    End Sub

    ''' <summary>
    ''' Fires on both check and uncheck, but only checking writes; unchecking leaves both addresses
    ''' as they are.
    ''' </summary>
    Private Sub ResetDoubleBit12(e As Object, o As EventArgs) Handles chDoubleBit12.CheckedChanged
        If chDoubleBit12.Checked = True Then
            ' Both label addresses get -1, first 624 then 625, each through a fresh GetModbusRtu
            ' call.
            GetModbusRtu().Write(BasicLabel624.PLCAddressValue, -1)
            GetModbusRtu().Write(BasicLabel625.PLCAddressValue, -1)
        End If
    End Sub

    ''' <summary>
    ''' Row 13's first step; rows 14 to 17 repeat this handler with their own combo box and first
    ''' input.
    ''' </summary>
    Private Sub OnComboBox13SelectionChanged(e As Object, o As EventArgs) Handles ComboBox13.SelectedIndexChanged
        ' An index of -1 means nothing is selected, so clearing the combo does nothing at all.
        If ComboBox13.SelectedIndex > -1 Then
            Dim Index As Integer = ComboBox13.SelectedIndex
            Dim Value = ComboBox13.SelectedItem
            ' Convert.ToInt32 throws a FormatException for an item that is not numeric text, so
            ' the items must be whole numbers.
            _selectedValue = Convert.ToInt32(Value)
            ' CheckValue runs before the ADSorModbus test, so it sees every pick, including ones
            ' the test then turns away.
            CheckValue(_selectedValue)

            ' On a match, _selectedValue has already been updated but the first input keeps its
            ' old text and does not get focus.
            If ADSorModbus = StringTable.GetString(30612) Then
                LblText.ForeColor = Color.Red
                LblText.Text = StringTable.GetString(175140)
                Exit Sub
            End If
            ' Only fills and focuses the input; the value is logged later, when Enter is pressed
            ' on it.
            KeyboardInput126.Text = _selectedValue
            KeyboardInput126.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
        End If
    End Sub

    ''' <summary>
    ''' Row 13's second step, the same pattern as row 12's but with inputs 126 and 127.
    ''' </summary>
    Private Sub OnKeyboardInput126Entered(e As Object, o As EventArgs) Handles KeyboardInput126.EnterKeyPressed
        ' Note that _expectedText is shared by all rows, so every row's first input is compared
        ' with the same value.
        If KeyboardInput126.Text = _expectedText Then
            KeyboardInput127.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput126.PLCAddressWriteValue.PLCAddress, KeyboardInput126.Text)
        Else
            ' This uses combo box 13's own pick.
            KeyboardInput127.Text = Convert.ToInt32(ComboBox13.SelectedItem) + 1
            KeyboardInput127.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput126.PLCAddressWriteValue.PLCAddress, KeyboardInput126.Text)
        End If
    End Sub

    ''' <summary>
    ''' Row 13's last step; it writes no Modbus value itself, it only logs and updates the panel and
    ''' _lastStatus.
    ''' </summary>
    Private Sub CommitKeyboardInput127(e As Object, o As EventArgs) Handles KeyboardInput127.EnterKeyPressed
        LblText.Text = ""
        Panel613.BackColor = Color.Green
        _lastStatus = StringTable.GetString(30596)
        LogAddressValue(KeyboardInput127.PLCAddressWriteValue.PLCAddress, KeyboardInput127.Text)
    End Sub

    ''' <summary>
    ''' Row 13's reset, writing -1 to labels 626 and 627.
    ''' </summary>
    Private Sub ResetDoubleBit13(e As Object, o As EventArgs) Handles chDoubleBit13.CheckedChanged
        If chDoubleBit13.Checked = True Then
            GetModbusRtu().Write(BasicLabel626.PLCAddressValue, -1)
            GetModbusRtu().Write(BasicLabel627.PLCAddressValue, -1)
        End If
    End Sub

    ''' <summary>
    ''' Row 14's first step, filling KeyboardInput128 with the picked number.
    ''' </summary>
    Private Sub OnComboBox14SelectionChanged(e As Object, o As EventArgs) Handles ComboBox14.SelectedIndexChanged
        If ComboBox14.SelectedIndex > -1 Then
            Dim Index As Integer = ComboBox14.SelectedIndex
            Dim Value = ComboBox14.SelectedItem
            _selectedValue = Convert.ToInt32(Value)
            CheckValue(_selectedValue)

            ' The same guard as in the other rows; a red message blocks input 128 from being
            ' filled.
            If ADSorModbus = StringTable.GetString(30612) Then
                LblText.ForeColor = Color.Red
                LblText.Text = StringTable.GetString(175140)
                Exit Sub
            End If
            KeyboardInput128.Text = _selectedValue
            KeyboardInput128.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
        End If
    End Sub

    ''' <summary>
    ''' Row 14's second step; moves on to KeyboardInput129 in both branches.
    ''' </summary>
    Private Sub OnKeyboardInput128Entered(e As Object, o As EventArgs) Handles KeyboardInput128.EnterKeyPressed
        If KeyboardInput128.Text = _expectedText Then
            KeyboardInput129.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput128.PLCAddressWriteValue.PLCAddress, KeyboardInput128.Text)
        Else
            ' Example: ComboBox14 on 12 puts "13" into input 129, but only when input 128's text
            ' differs from _expectedText.
            KeyboardInput129.Text = Convert.ToInt32(ComboBox14.SelectedItem) + 1
            KeyboardInput129.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput128.PLCAddressWriteValue.PLCAddress, KeyboardInput128.Text)
        End If
    End Sub

    ''' <summary>
    ''' Row 14's last step, turning Panel614 green.
    ''' </summary>
    Private Sub CommitKeyboardInput129(e As Object, o As EventArgs) Handles KeyboardInput129.EnterKeyPressed
        LblText.Text = ""
        Panel614.BackColor = Color.Green
        _lastStatus = StringTable.GetString(30596)
        LogAddressValue(KeyboardInput129.PLCAddressWriteValue.PLCAddress, KeyboardInput129.Text)
    End Sub

    ''' <summary>
    ''' Row 14's reset, writing -1 to labels 628 and 629.
    ''' </summary>
    Private Sub ResetDoubleBit14(e As Object, o As EventArgs) Handles chDoubleBit14.CheckedChanged
        If chDoubleBit14.Checked = True Then
            GetModbusRtu().Write(BasicLabel628.PLCAddressValue, -1)
            GetModbusRtu().Write(BasicLabel629.PLCAddressValue, -1)
        End If
    End Sub

    ''' <summary>
    ''' Row 15's first step, filling KeyboardInput130.
    ''' </summary>
    Private Sub OnComboBox15SelectionChanged(e As Object, o As EventArgs) Handles ComboBox15.SelectedIndexChanged
        If ComboBox15.SelectedIndex > -1 Then
            Dim Index As Integer = ComboBox15.SelectedIndex
            Dim Value = ComboBox15.SelectedItem
            _selectedValue = Convert.ToInt32(Value)
            CheckValue(_selectedValue)

            If ADSorModbus = StringTable.GetString(30612) Then
                LblText.ForeColor = Color.Red
                LblText.Text = StringTable.GetString(175140)
                Exit Sub
            End If
            KeyboardInput130.Text = _selectedValue
            KeyboardInput130.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
        End If
    End Sub

    ''' <summary>
    ''' Row 15's second step, focusing KeyboardInput131 in both branches.
    ''' </summary>
    Private Sub OnKeyboardInput130Entered(e As Object, o As EventArgs) Handles KeyboardInput130.EnterKeyPressed
        If KeyboardInput130.Text = _expectedText Then
            KeyboardInput131.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput130.PLCAddressWriteValue.PLCAddress, KeyboardInput130.Text)
        Else
            ' The prefill reads ComboBox15 directly rather than _selectedValue, so it uses this
            ' row's current pick even if another row's combo changed _selectedValue since.
            KeyboardInput131.Text = Convert.ToInt32(ComboBox15.SelectedItem) + 1
            KeyboardInput131.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput130.PLCAddressWriteValue.PLCAddress, KeyboardInput130.Text)
        End If
    End Sub

    ''' <summary>
    ''' Row 15's last step, turning Panel615 green.
    ''' </summary>
    Private Sub CommitKeyboardInput131(e As Object, o As EventArgs) Handles KeyboardInput131.EnterKeyPressed
        LblText.Text = ""
        Panel615.BackColor = Color.Green
        _lastStatus = StringTable.GetString(30596)
        LogAddressValue(KeyboardInput131.PLCAddressWriteValue.PLCAddress, KeyboardInput131.Text)
    End Sub

    ''' <summary>
    ''' Row 15's reset, writing -1 to labels 630 and 631.
    ''' </summary>
    Private Sub ResetDoubleBit15(e As Object, o As EventArgs) Handles chDoubleBit15.CheckedChanged
        If chDoubleBit15.Checked = True Then
            GetModbusRtu().Write(BasicLabel630.PLCAddressValue, -1)
            GetModbusRtu().Write(BasicLabel631.PLCAddressValue, -1)
        End If
    End Sub

    ''' <summary>
    ''' Row 16's first step, filling KeyboardInput132.
    ''' </summary>
    Private Sub OnComboBox16SelectionChanged(e As Object, o As EventArgs) Handles ComboBox16.SelectedIndexChanged
        If ComboBox16.SelectedIndex > -1 Then
            Dim Index As Integer = ComboBox16.SelectedIndex
            Dim Value = ComboBox16.SelectedItem
            _selectedValue = Convert.ToInt32(Value)
            CheckValue(_selectedValue)

            If ADSorModbus = StringTable.GetString(30612) Then
                LblText.ForeColor = Color.Red
                LblText.Text = StringTable.GetString(175140)
                Exit Sub
            End If
            KeyboardInput132.Text = _selectedValue
            KeyboardInput132.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
        End If
    End Sub

    ''' <summary>
    ''' Row 16's second step, focusing KeyboardInput133.
    ''' </summary>
    Private Sub OnKeyboardInput132Entered(e As Object, o As EventArgs) Handles KeyboardInput132.EnterKeyPressed
        If KeyboardInput132.Text = _expectedText Then
            KeyboardInput133.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput132.PLCAddressWriteValue.PLCAddress, KeyboardInput132.Text)
        Else
            ' Prefills from ComboBox16's current pick plus one.
            KeyboardInput133.Text = Convert.ToInt32(ComboBox16.SelectedItem) + 1
            KeyboardInput133.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput132.PLCAddressWriteValue.PLCAddress, KeyboardInput132.Text)
        End If
    End Sub

    ''' <summary>
    ''' Row 16's last step, turning Panel616 green.
    ''' </summary>
    Private Sub CommitKeyboardInput133(e As Object, o As EventArgs) Handles KeyboardInput133.EnterKeyPressed
        LblText.Text = ""
        Panel616.BackColor = Color.Green
        _lastStatus = StringTable.GetString(30596)
        LogAddressValue(KeyboardInput133.PLCAddressWriteValue.PLCAddress, KeyboardInput133.Text)
    End Sub

    ''' <summary>
    ''' Row 16's reset, writing -1 to labels 632 and 633.
    ''' </summary>
    Private Sub ResetDoubleBit16(e As Object, o As EventArgs) Handles chDoubleBit16.CheckedChanged
        If chDoubleBit16.Checked = True Then
            GetModbusRtu().Write(BasicLabel632.PLCAddressValue, -1)
            GetModbusRtu().Write(BasicLabel633.PLCAddressValue, -1)
        End If
    End Sub

    ''' <summary>
    ''' Row 17's first step, filling KeyboardInput134.
    ''' </summary>
    Private Sub OnComboBox17SelectionChanged(e As Object, o As EventArgs) Handles ComboBox17.SelectedIndexChanged
        If ComboBox17.SelectedIndex > -1 Then
            Dim Index As Integer = ComboBox17.SelectedIndex
            Dim Value = ComboBox17.SelectedItem
            _selectedValue = Convert.ToInt32(Value)
            CheckValue(_selectedValue)

            If ADSorModbus = StringTable.GetString(30612) Then
                LblText.ForeColor = Color.Red
                LblText.Text = StringTable.GetString(175140)
                Exit Sub
            End If
            ' Focus moves to input 134 so the operator can confirm the number with Enter.
            KeyboardInput134.Text = _selectedValue
            KeyboardInput134.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
        End If
    End Sub

    ''' <summary>
    ''' Row 17's second step, focusing KeyboardInput135.
    ''' </summary>
    Private Sub OnKeyboardInput134Entered(e As Object, o As EventArgs) Handles KeyboardInput134.EnterKeyPressed
        If KeyboardInput134.Text = _expectedText Then
            KeyboardInput135.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput134.PLCAddressWriteValue.PLCAddress, KeyboardInput134.Text)
        Else
            ' Prefills from ComboBox17's current pick plus one.
            KeyboardInput135.Text = Convert.ToInt32(ComboBox17.SelectedItem) + 1
            KeyboardInput135.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput134.PLCAddressWriteValue.PLCAddress, KeyboardInput134.Text)
        End If
    End Sub

    ''' <summary>
    ''' Row 17's last step, turning Panel617 green.
    ''' </summary>
    Private Sub CommitKeyboardInput135(e As Object, o As EventArgs) Handles KeyboardInput135.EnterKeyPressed
        LblText.Text = ""
        Panel617.BackColor = Color.Green
        _lastStatus = StringTable.GetString(30596)
        LogAddressValue(KeyboardInput135.PLCAddressWriteValue.PLCAddress, KeyboardInput135.Text)
    End Sub

    ''' <summary>
    ''' Row 17's reset, writing -1 to labels 634 and 635 when checked.
    ''' </summary>
    Private Sub ResetDoubleBit17(e As Object, o As EventArgs) Handles chDoubleBit17.CheckedChanged
        If chDoubleBit17.Checked = True Then
            GetModbusRtu().Write(BasicLabel634.PLCAddressValue, -1)
            GetModbusRtu().Write(BasicLabel635.PLCAddressValue, -1)
        End If
    End Sub
End Class
