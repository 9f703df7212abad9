' Drives six numbered setting groups on a serial-settings form, each built from a drop-down list
' and two keyboard inputs, with a status panel and a double-bit check box in the first five.
' Picking a list value runs CheckValue; unless _checkResult then matches the entry that brings up
' the red message, the value goes into the group's first input and focus moves there. Enter in
' that input logs its PLC address and text and moves focus to the second input, prefilling it with
' the list value plus one when the text differs from _expectedText. Enter in a second input logs
' it and turns the group's panel green, and ticking a check box writes -1 through GetModbusRtu to
' two label addresses. _selectedValue, _checkResult, _lastStatus and LblText are shared by all
' groups, so they hold whatever the latest action in any group set.
Partial Public Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

#Region "Input Settings - Comport.X5"
    ''' <summary>
    ''' Result holder shared by all six list handlers; each one calls CheckValue and then compares
    ''' this field against a single string-table entry, so the branch taken depends on what the
    ''' field holds at that moment.
    ''' </summary>
    Dim _checkResult As String

#Region "Pra_X51"
    ''' <summary>
    ''' Handles a pick in the first group's list; a SelectedIndex of -1 (list cleared or nothing
    ''' chosen) is skipped, so no conversion or check runs.
    ''' </summary>
    Private Sub HandleComboBox1SelectionChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedIndex > -1 Then
            Dim xIndex As Integer = ComboBox1.SelectedIndex
            Dim xValue = ComboBox1.SelectedItem
            ' Convert.ToInt32 accepts a numeric item such as 40 or "40" but throws FormatException
            ' for a non-numeric string, so the list must hold whole numbers only. The value goes
            ' into the shared _selectedValue, which the next pick in any group overwrites.
            _selectedValue = Convert.ToInt32(xValue)
            CheckValue(_selectedValue)
            ' On a match the value is copied nowhere: focus stays where it was and only the red
            ' message shows.
            If _checkResult = StringTable.GetString(30612) Then
                LblText.ForeColor = Color.Red
                LblText.Text = StringTable.GetString(175140)
            Else
                ' The integer becomes text by implicit conversion, so 40 shows as "40"; selecting
                ' the input next lets the operator confirm it with Enter.
                KeyboardInput102.Text = _selectedValue
                KeyboardInput102.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = StringTable.GetString(175192)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Enter in group one's first input logs that input's PLC write address and current text and
    ''' moves focus to the second input in both branches; the branches differ only in whether the
    ''' second input is prefilled.
    ''' </summary>
    Private Sub AdvanceFromInput102(sender As Object, e As EventArgs) Handles KeyboardInput102.EnterKeyPressed
        ' Exact text match against _expectedText; on a match the second input keeps whatever text
        ' it already holds.
        If KeyboardInput102.Text = _expectedText Then
            KeyboardInput103.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput102.PLCAddressWriteValue.PLCAddress, KeyboardInput102.Text)
        Else
            ' Prefills the next field with the selected value plus one, so 40 gives "41". The value
            ' is read from ComboBox1, so a pick in another group does not change this result.
            KeyboardInput103.Text = Convert.ToInt32(ComboBox1.SelectedItem) + 1
            ' When ComboBox1 has no selection, SelectedItem is Nothing, Convert.ToInt32 returns 0
            ' and the prefill just written is "1".
            KeyboardInput103.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            ' The text logged is the first input's own, untouched by the prefill, so a mismatch is
            ' recorded as typed.
            LogAddressValue(KeyboardInput102.PLCAddressWriteValue.PLCAddress, KeyboardInput102.Text)
        End If
    End Sub
    ''' <summary>
    ''' Enter in the second input completes group one: it blanks the shared message, marks Panel601
    ''' green and logs that input's address and text, with no check of the value, so even an empty
    ''' text turns the panel green.
    ''' </summary>
    Private Sub ApplyInput103Value(sender As Object, e As EventArgs) Handles KeyboardInput103.EnterKeyPressed
        LblText.Text = ""
        Panel601.BackColor = Color.Green
        _lastStatus = StringTable.GetString(30596)
        LogAddressValue(KeyboardInput103.PLCAddressWriteValue.PLCAddress, KeyboardInput103.Text)
    End Sub
    ''' <summary>
    ''' Acts only when the box becomes ticked; unticking raises the same event but writes nothing.
    ''' Setting Checked from code also raises CheckedChanged, so that writes too.
    ''' </summary>
    Private Sub WriteDoubleBit1Set(sender As Object, e As EventArgs) Handles chDoubleBit1.CheckedChanged
        If chDoubleBit1.Checked = True Then
            ' CStr(-1) gives the text "-1", written to the address held by each of the two labels
            ' in turn; the second write is attempted only after the first call returns.
            GetModbusRtu().Write(BasicLabel602.PLCAddressValue, CStr(-1))
            GetModbusRtu().Write(BasicLabel603.PLCAddressValue, CStr(-1))
        End If
    End Sub
#End Region

#Region "Pra_X52"
    ''' <summary>
    ''' Same flow as the first group's list handler, feeding KeyboardInput104; this pick replaces
    ''' the _selectedValue and _checkResult left by any other group.
    ''' </summary>
    Private Sub HandleComboBox2SelectionChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.SelectedIndex > -1 Then
            Dim xIndex As Integer = ComboBox2.SelectedIndex
            Dim xValue = ComboBox2.SelectedItem
            _selectedValue = Convert.ToInt32(xValue)
            CheckValue(_selectedValue)
            If _checkResult = StringTable.GetString(30612) Then
                LblText.ForeColor = Color.Red
                LblText.Text = StringTable.GetString(175140)
            Else
                KeyboardInput104.Text = _selectedValue
                KeyboardInput104.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = StringTable.GetString(175192)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mirrors group one's Enter handler for KeyboardInput104 and KeyboardInput105; with ComboBox2
    ''' at 12 and a text other than _expectedText, KeyboardInput105 is prefilled with "13".
    ''' </summary>
    Private Sub AdvanceFromInput104(sender As Object, e As EventArgs) Handles KeyboardInput104.EnterKeyPressed
        If KeyboardInput104.Text = _expectedText Then
            KeyboardInput105.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput104.PLCAddressWriteValue.PLCAddress, KeyboardInput104.Text)
        Else
            ' Uses this group's own list, so a pick in another group does not change the prefill.
            KeyboardInput105.Text = Convert.ToInt32(ComboBox2.SelectedItem) + 1
            KeyboardInput105.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput104.PLCAddressWriteValue.PLCAddress, KeyboardInput104.Text)
        End If
    End Sub
    ''' <summary>
    ''' Turns Panel602 green; because LblText is shared, this also clears a message another group
    ''' left.
    ''' </summary>
    Private Sub ApplyInput105Value(sender As Object, e As EventArgs) Handles KeyboardInput105.EnterKeyPressed
        LblText.Text = ""
        Panel602.BackColor = Color.Green
        _lastStatus = StringTable.GetString(30596)
        LogAddressValue(KeyboardInput105.PLCAddressWriteValue.PLCAddress, KeyboardInput105.Text)
    End Sub
    ''' <summary>
    ''' Writes "-1" to the addresses of BasicLabel604 and BasicLabel605, on ticking only.
    ''' </summary>
    Private Sub WriteDoubleBit2Set(sender As Object, e As EventArgs) Handles chDoubleBit2.CheckedChanged
        If chDoubleBit2.Checked = True Then
            GetModbusRtu().Write(BasicLabel604.PLCAddressValue, CStr(-1))
            GetModbusRtu().Write(BasicLabel605.PLCAddressValue, CStr(-1))
        End If
    End Sub
#End Region

#Region "Pra_X53"
    ''' <summary>
    ''' Third group's list handler; the chosen value reaches KeyboardInput106 only when the check
    ''' result differs from the red-message entry.
    ''' </summary>
    Private Sub HandleComboBox3SelectionChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        If ComboBox3.SelectedIndex > -1 Then
            Dim xIndex As Integer = ComboBox3.SelectedIndex
            Dim xValue = ComboBox3.SelectedItem
            _selectedValue = Convert.ToInt32(xValue)
            CheckValue(_selectedValue)
            If _checkResult = StringTable.GetString(30612) Then
                LblText.ForeColor = Color.Red
                LblText.Text = StringTable.GetString(175140)
            Else
                KeyboardInput106.Text = _selectedValue
                KeyboardInput106.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = StringTable.GetString(175192)
            End If
        End If
    End Sub
    ''' <summary>
    ''' _lastStatus receives the same string-table entry in both branches and in every group's Enter
    ''' handlers, so it does not tell which group acted.
    ''' </summary>
    Private Sub AdvanceFromInput106(sender As Object, e As EventArgs) Handles KeyboardInput106.EnterKeyPressed
        If KeyboardInput106.Text = _expectedText Then
            KeyboardInput107.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput106.PLCAddressWriteValue.PLCAddress, KeyboardInput106.Text)
        Else
            ' Uses this group's own list, so a pick in another group does not change the prefill.
            KeyboardInput107.Text = Convert.ToInt32(ComboBox3.SelectedItem) + 1
            KeyboardInput107.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput106.PLCAddressWriteValue.PLCAddress, KeyboardInput106.Text)
        End If
    End Sub
    ''' <summary>
    ''' Marks Panel603 green and logs KeyboardInput107's address with its current text.
    ''' </summary>
    Private Sub ApplyInput107Value(sender As Object, e As EventArgs) Handles KeyboardInput107.EnterKeyPressed
        LblText.Text = ""
        Panel603.BackColor = Color.Green
        _lastStatus = StringTable.GetString(30596)
        LogAddressValue(KeyboardInput107.PLCAddressWriteValue.PLCAddress, KeyboardInput107.Text)
    End Sub
    ''' <summary>
    ''' Third group's pair of "-1" writes, to BasicLabel606 and BasicLabel607.
    ''' </summary>
    Private Sub WriteDoubleBit3Set(sender As Object, e As EventArgs) Handles chDoubleBit3.CheckedChanged
        If chDoubleBit3.Checked = True Then
            GetModbusRtu().Write(BasicLabel606.PLCAddressValue, CStr(-1))
            GetModbusRtu().Write(BasicLabel607.PLCAddressValue, CStr(-1))
        End If
    End Sub
#End Region

#Region "Pra_X54"
    ''' <summary>
    ''' Fourth group's list handler, feeding KeyboardInput108; a red result leaves that input's
    ''' earlier text in place.
    ''' </summary>
    Private Sub HandleComboBox4SelectionChanged(sender As Object, e As EventArgs) Handles ComboBox4.SelectedIndexChanged
        If ComboBox4.SelectedIndex > -1 Then
            Dim xIndex As Integer = ComboBox4.SelectedIndex
            Dim xValue = ComboBox4.SelectedItem
            _selectedValue = Convert.ToInt32(xValue)
            CheckValue(_selectedValue)
            If _checkResult = StringTable.GetString(30612) Then
                LblText.ForeColor = Color.Red
                LblText.Text = StringTable.GetString(175140)
            Else
                KeyboardInput108.Text = _selectedValue
                KeyboardInput108.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = StringTable.GetString(175192)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Group four's Enter handler; a value of 0 in ComboBox4 with mismatched text prefills
    ''' KeyboardInput109 with "1".
    ''' </summary>
    Private Sub AdvanceFromInput108(sender As Object, e As EventArgs) Handles KeyboardInput108.EnterKeyPressed
        If KeyboardInput108.Text = _expectedText Then
            KeyboardInput109.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput108.PLCAddressWriteValue.PLCAddress, KeyboardInput108.Text)
        Else
            ' Uses this group's own list, so a pick in another group does not change the prefill.
            KeyboardInput109.Text = Convert.ToInt32(ComboBox4.SelectedItem) + 1
            KeyboardInput109.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput108.PLCAddressWriteValue.PLCAddress, KeyboardInput108.Text)
        End If
    End Sub
    ''' <summary>
    ''' Completes group four via Panel604, logging KeyboardInput109.
    ''' </summary>
    Private Sub ApplyInput109Value(sender As Object, e As EventArgs) Handles KeyboardInput109.EnterKeyPressed
        LblText.Text = ""
        Panel604.BackColor = Color.Green
        _lastStatus = StringTable.GetString(30596)
        LogAddressValue(KeyboardInput109.PLCAddressWriteValue.PLCAddress, KeyboardInput109.Text)
    End Sub
    ''' <summary>
    ''' Writes "-1" to BasicLabel608 and BasicLabel609 when chDoubleBit4 becomes ticked.
    ''' </summary>
    Private Sub WriteDoubleBit4Set(sender As Object, e As EventArgs) Handles chDoubleBit4.CheckedChanged
        If chDoubleBit4.Checked = True Then
            GetModbusRtu().Write(BasicLabel608.PLCAddressValue, CStr(-1))
            GetModbusRtu().Write(BasicLabel609.PLCAddressValue, CStr(-1))
        End If
    End Sub
#End Region

#Region "Pra_X55"
    ''' <summary>
    ''' Fifth group's list handler, same order as the others: convert, check, then either the red
    ''' message or copy and focus.
    ''' </summary>
    Private Sub HandleComboBox5SelectionChanged(sender As Object, e As EventArgs) Handles ComboBox5.SelectedIndexChanged
        If ComboBox5.SelectedIndex > -1 Then
            Dim xIndex As Integer = ComboBox5.SelectedIndex
            Dim xValue = ComboBox5.SelectedItem
            _selectedValue = Convert.ToInt32(xValue)
            CheckValue(_selectedValue)
            If _checkResult = StringTable.GetString(30612) Then
                LblText.ForeColor = Color.Red
                LblText.Text = StringTable.GetString(175140)
            Else
                KeyboardInput110.Text = _selectedValue
                KeyboardInput110.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = StringTable.GetString(175192)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Moves from KeyboardInput110 to KeyboardInput111; the prefill reads ComboBox5 directly rather
    ''' than _selectedValue.
    ''' </summary>
    Private Sub AdvanceFromInput110(sender As Object, e As EventArgs) Handles KeyboardInput110.EnterKeyPressed
        If KeyboardInput110.Text = _expectedText Then
            KeyboardInput111.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput110.PLCAddressWriteValue.PLCAddress, KeyboardInput110.Text)
        Else
            ' Uses this group's own list, so a pick in another group does not change the prefill.
            KeyboardInput111.Text = Convert.ToInt32(ComboBox5.SelectedItem) + 1
            KeyboardInput111.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput110.PLCAddressWriteValue.PLCAddress, KeyboardInput110.Text)
        End If
    End Sub
    ''' <summary>
    ''' Completes group five via Panel605, logging KeyboardInput111.
    ''' </summary>
    Private Sub ApplyInput111Value(sender As Object, e As EventArgs) Handles KeyboardInput111.EnterKeyPressed
        LblText.Text = ""
        Panel605.BackColor = Color.Green
        _lastStatus = StringTable.GetString(30596)
        LogAddressValue(KeyboardInput111.PLCAddressWriteValue.PLCAddress, KeyboardInput111.Text)
    End Sub
    ''' <summary>
    ''' Fifth group's pair of "-1" writes, to BasicLabel610 and BasicLabel611.
    ''' </summary>
    Private Sub WriteDoubleBit5Set(sender As Object, e As EventArgs) Handles chDoubleBit5.CheckedChanged
        If chDoubleBit5.Checked = True Then
            GetModbusRtu().Write(BasicLabel610.PLCAddressValue, CStr(-1))
            GetModbusRtu().Write(BasicLabel611.PLCAddressValue, CStr(-1))
        End If
    End Sub
#End Region

#Region "Pra_X56"
    ''' <summary>
    ''' Sixth group's list handler, feeding KeyboardInput112 under the same check.
    ''' </summary>
    Private Sub HandleComboBox6SelectionChanged(sender As Object, e As EventArgs) Handles ComboBox6.SelectedIndexChanged
        If ComboBox6.SelectedIndex > -1 Then
            Dim xIndex As Integer = ComboBox6.SelectedIndex
            Dim xValue = ComboBox6.SelectedItem
            _selectedValue = Convert.ToInt32(xValue)
            CheckValue(_selectedValue)
            If _checkResult = StringTable.GetString(30612) Then
                LblText.ForeColor = Color.Red
                LblText.Text = StringTable.GetString(175140)
            Else
                KeyboardInput112.Text = _selectedValue
                KeyboardInput112.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = StringTable.GetString(175192)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Moves from KeyboardInput112 to KeyboardInput113, prefilling from ComboBox6 plus one on a
    ''' mismatch.
    ''' </summary>
    Private Sub AdvanceFromInput112(sender As Object, e As EventArgs) Handles KeyboardInput112.EnterKeyPressed
        If KeyboardInput112.Text = _expectedText Then
            KeyboardInput113.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            LogAddressValue(KeyboardInput112.PLCAddressWriteValue.PLCAddress, KeyboardInput112.Text)
        Else
            ' Uses this group's own list, so a pick in another group does not change the prefill.
            KeyboardInput113.Text = Convert.ToInt32(ComboBox6.SelectedItem) + 1
            KeyboardInput113.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = StringTable.GetString(175192)
            _lastStatus = StringTable.GetString(30596)
            ' Logs KeyboardInput112's address and text after KeyboardInput113 has been prefilled
            ' and focused.
            LogAddressValue(KeyboardInput112.PLCAddressWriteValue.PLCAddress, KeyboardInput112.Text)
        End If
    End Sub
#End Region

#End Region

End Class
