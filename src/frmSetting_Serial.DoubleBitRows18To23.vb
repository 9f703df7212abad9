' Handles operator entry for six rows, numbered 18 to 23, each built from a combo box, a pair of
' keyboard input boxes and a status panel. Row N uses ComboBoxN, inputs 136 + 2 × (N − 18) and the
' one after, and PanelN+600; for row 20 that gives KeyboardInput140, KeyboardInput141 and
' Panel620. Picking a value runs CheckValue and, unless EOB_Find reads "FALSE", copies the value
' into the row's first input. Enter in the first input logs it and moves to the second input;
' Enter in the second input logs that and turns the row's panel green. Every row shares
' _selectedValue and _lastStatus, so each holds what the most recent row wrote.
Partial Public Class frmSetting_Serial
    Inherits Form

    ''' <summary>
    ''' Read by every combo handler in this file, but only ever compared with the literal "FALSE".
    ''' Any other content, including Nothing, takes the success branch, because VB compares a
    ''' Nothing string as if it were empty.
    ''' </summary>
    Dim EOB_Find As String

    ''' <summary>
    ''' Row 18 selection step. It is the only way the first input gets its value from the combo box;
    ''' the Enter handlers below depend on that value being there.
    ''' </summary>
    Private Sub ApplyComboBox18Selection(sender As Object, e As EventArgs) Handles ComboBox18.SelectedIndexChanged
        Dim index As Integer
        ' Clearing the selection raises this event with index -1. The guard then makes the handler
        ' do nothing, so the label and the input keep their earlier state.
        If ComboBox18.SelectedIndex > -1 Then
            index = ComboBox18.SelectedIndex
            Dim val As Object = ComboBox18.SelectedItem
            ' Convert.ToInt32 turns the picked item into a number, so an item "12" gives 12. An
            ' item that is not numeric text throws here, before CheckValue runs.
            _selectedValue = Convert.ToInt32(val)
            ' CheckValue runs before EOB_Find is read, so the branch below sees the flag as it
            ' stands after this call, not as it stood before the pick.
            CheckValue(_selectedValue)
            If EOB_Find = "FALSE" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "EOB MESSAGE NOT FOUNDED. STOP"
            Else
                ' The number goes into the box as its text form, so 12 becomes "12". Select then
                ' moves focus there, so the operator's next Enter raises HandleKeyboardEntry136.
                KeyboardInput136.Text = _selectedValue
                KeyboardInput136.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "EOB MESSAGE FOUNDED"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Compares the first input with _expectedText, which is shared and set outside this file. Both
    ''' outcomes report success, set _lastStatus to "OK" and log the first input's write address and
    ''' text. Only the focus and prefill of the second box differ.
    ''' </summary>
    Private Sub HandleKeyboardEntry136(sender As Object, e As EventArgs) Handles KeyboardInput136.EnterKeyPressed
        If KeyboardInput136.Text = _expectedText Then
            ' On a match, the second box keeps whatever text it already has, and only the focus
            ' moves.
            KeyboardInput137.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "EOB MESSAGE FOUNDED"
            _lastStatus = "OK"
            LogAddressValue(KeyboardInput136.PLCAddressWriteValue.PLCAddress, KeyboardInput136.Text)
        Else
            ' Prefills the next box with the selection plus one, e.g. picking 12 puts "13"
            ' here, whatever is picked later in another row.
            KeyboardInput137.Text = Convert.ToInt32(ComboBox18.SelectedItem) + 1
            KeyboardInput137.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "EOB MESSAGE FOUNDED"
            _lastStatus = "OK"
            ' Both branches log the same input, KeyboardInput136, not the box that was just
            ' prefilled. The second box is logged only when its own Enter fires.
            LogAddressValue(KeyboardInput136.PLCAddressWriteValue.PLCAddress, KeyboardInput136.Text)
        End If
    End Sub

    ''' <summary>
    ''' Last step of row 18. It clears the message rather than showing one, and the green Panel618
    ''' is the only lasting sign that the row is done. The second input's address and text are
    ''' logged the same way as the first.
    ''' </summary>
    Private Sub ConfirmKeyboardEntry137(sender As Object, e As EventArgs) Handles KeyboardInput137.EnterKeyPressed
        LblText.Text = ""
        Panel618.BackColor = Color.Green
        _lastStatus = "OK"
        LogAddressValue(KeyboardInput137.PLCAddressWriteValue.PLCAddress, KeyboardInput137.Text)
    End Sub

    ''' <summary>
    ''' When the box is ticked, -1 is written to the read addresses of BasicLabel636 and
    ''' BasicLabel637, one after the other. Unticking takes the same event but sends nothing.
    ''' </summary>
    Private Sub ClearDoubleBitOutputs18(sender As Object, e As EventArgs) Handles chDoubleBit18.CheckedChanged
        If chDoubleBit18.Checked Then
            ' GetModbusRtu is called again for each write, so both writes go through whatever it
            ' returns at the time of each call.
            GetModbusRtu().Write(BasicLabel636.PLCAddressValue, -1)
            GetModbusRtu().Write(BasicLabel637.PLCAddressValue, -1)
        End If
    End Sub

    ''' <summary>
    ''' Row 19: the same selection steps as row 18, aimed at KeyboardInput138.
    ''' </summary>
    Private Sub ApplyComboBox19Selection(sender As Object, e As EventArgs) Handles ComboBox19.SelectedIndexChanged
        Dim index As Integer
        If ComboBox19.SelectedIndex > -1 Then
            index = ComboBox19.SelectedIndex
            Dim val As Object = ComboBox19.SelectedItem
            _selectedValue = Convert.ToInt32(val)
            CheckValue(_selectedValue)
            ' Same flag test as row 18. A "FALSE" result only shows the red message, and the first
            ' input keeps its earlier text.
            If EOB_Find = "FALSE" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "EOB MESSAGE NOT FOUNDED. STOP"
            Else
                KeyboardInput138.Text = _selectedValue
                KeyboardInput138.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "EOB MESSAGE FOUNDED"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Row 19 version of the first-input check. It logs KeyboardInput138's address and text in both
    ''' branches.
    ''' </summary>
    Private Sub HandleKeyboardEntry138(sender As Object, e As EventArgs) Handles KeyboardInput138.EnterKeyPressed
        If KeyboardInput138.Text = _expectedText Then
            KeyboardInput139.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "EOB MESSAGE FOUNDED"
            _lastStatus = "OK"
            LogAddressValue(KeyboardInput138.PLCAddressWriteValue.PLCAddress, KeyboardInput138.Text)
        Else
            ' Reads ComboBox19 directly, so if nothing is selected, Convert.ToInt32 gets Nothing,
            ' returns 0, and the box shows "1".
            KeyboardInput139.Text = Convert.ToInt32(ComboBox19.SelectedItem) + 1
            KeyboardInput139.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "EOB MESSAGE FOUNDED"
            _lastStatus = "OK"
            LogAddressValue(KeyboardInput138.PLCAddressWriteValue.PLCAddress, KeyboardInput138.Text)
        End If
    End Sub

    ''' <summary>
    ''' Ends row 19: clears the label, paints Panel619 green and logs KeyboardInput139.
    ''' </summary>
    Private Sub ResetPanelStatus619(sender As Object, e As EventArgs) Handles KeyboardInput139.EnterKeyPressed
        LblText.Text = ""
        Panel619.BackColor = Color.Green
        _lastStatus = "OK"
        LogAddressValue(KeyboardInput139.PLCAddressWriteValue.PLCAddress, KeyboardInput139.Text)
    End Sub

    ''' <summary>
    ''' Row 19 check box: when ticked, writes -1 to BasicLabel638 and BasicLabel639.
    ''' </summary>
    Private Sub chDoubleBit19_CheckedChanged(sender As Object, e As EventArgs) Handles chDoubleBit19.CheckedChanged
        If chDoubleBit19.Checked Then
            GetModbusRtu().Write(BasicLabel638.PLCAddressValue, -1)
            GetModbusRtu().Write(BasicLabel639.PLCAddressValue, -1)
        End If
    End Sub

    ''' <summary>
    ''' Row 20 selection: the number lands in KeyboardInput140 when EOB_Find is not "FALSE".
    ''' </summary>
    Private Sub ApplyComboBox20Selection(sender As Object, e As EventArgs) Handles ComboBox20.SelectedIndexChanged
        Dim index As Integer
        If ComboBox20.SelectedIndex > -1 Then
            index = ComboBox20.SelectedIndex
            Dim val As Object = ComboBox20.SelectedItem
            _selectedValue = Convert.ToInt32(val)
            CheckValue(_selectedValue)
            If EOB_Find = "FALSE" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "EOB MESSAGE NOT FOUNDED. STOP"
            Else
                KeyboardInput140.Text = _selectedValue
                KeyboardInput140.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "EOB MESSAGE FOUNDED"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Row 20 check on KeyboardInput140 against _expectedText. It moves focus to KeyboardInput141,
    ''' prefilling it on a mismatch.
    ''' </summary>
    Private Sub HandleKeyboardEntry140(sender As Object, e As EventArgs) Handles KeyboardInput140.EnterKeyPressed
        If KeyboardInput140.Text = _expectedText Then
            KeyboardInput141.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "EOB MESSAGE FOUNDED"
            _lastStatus = "OK"
            LogAddressValue(KeyboardInput140.PLCAddressWriteValue.PLCAddress, KeyboardInput140.Text)
        Else
            ' Same plus-one prefill, for example picking 7 gives "8". The value comes from
            ' ComboBox20's current item, not from _selectedValue.
            KeyboardInput141.Text = Convert.ToInt32(ComboBox20.SelectedItem) + 1
            KeyboardInput141.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "EOB MESSAGE FOUNDED"
            _lastStatus = "OK"
            LogAddressValue(KeyboardInput140.PLCAddressWriteValue.PLCAddress, KeyboardInput140.Text)
        End If
    End Sub

    ''' <summary>
    ''' Ends row 20 with Panel620 green and KeyboardInput141 logged.
    ''' </summary>
    Private Sub ResetPanelStatus620(sender As Object, e As EventArgs) Handles KeyboardInput141.EnterKeyPressed
        LblText.Text = ""
        Panel620.BackColor = Color.Green
        _lastStatus = "OK"
        LogAddressValue(KeyboardInput141.PLCAddressWriteValue.PLCAddress, KeyboardInput141.Text)
    End Sub

    ''' <summary>
    ''' Row 20 check box: when ticked, writes -1 to BasicLabel640 and BasicLabel641.
    ''' </summary>
    Private Sub ClearDoubleBitOutputs20(sender As Object, e As EventArgs) Handles chDoubleBit20.CheckedChanged
        If chDoubleBit20.Checked Then
            GetModbusRtu().Write(BasicLabel640.PLCAddressValue, -1)
            GetModbusRtu().Write(BasicLabel641.PLCAddressValue, -1)
        End If
    End Sub

    ''' <summary>
    ''' Row 21 selection, feeding KeyboardInput142.
    ''' </summary>
    Private Sub ApplyComboBox21Selection(sender As Object, e As EventArgs) Handles ComboBox21.SelectedIndexChanged
        Dim index As Integer
        If ComboBox21.SelectedIndex > -1 Then
            index = ComboBox21.SelectedIndex
            Dim val As Object = ComboBox21.SelectedItem
            _selectedValue = Convert.ToInt32(val)
            CheckValue(_selectedValue)
            If EOB_Find = "FALSE" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "EOB MESSAGE NOT FOUNDED. STOP"
            Else
                KeyboardInput142.Text = _selectedValue
                KeyboardInput142.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "EOB MESSAGE FOUNDED"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Row 21 check of KeyboardInput142. It logs that box in both branches and moves to
    ''' KeyboardInput143.
    ''' </summary>
    Private Sub HandleKeyboardEntry142(sender As Object, e As EventArgs) Handles KeyboardInput142.EnterKeyPressed
        If KeyboardInput142.Text = _expectedText Then
            KeyboardInput143.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "EOB MESSAGE FOUNDED"
            _lastStatus = "OK"
            LogAddressValue(KeyboardInput142.PLCAddressWriteValue.PLCAddress, KeyboardInput142.Text)
        Else
            KeyboardInput143.Text = Convert.ToInt32(ComboBox21.SelectedItem) + 1
            KeyboardInput143.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "EOB MESSAGE FOUNDED"
            _lastStatus = "OK"
            LogAddressValue(KeyboardInput142.PLCAddressWriteValue.PLCAddress, KeyboardInput142.Text)
        End If
    End Sub

    ''' <summary>
    ''' Ends row 21 with Panel621 green and KeyboardInput143 logged.
    ''' </summary>
    Private Sub ResetPanelStatus621(sender As Object, e As EventArgs) Handles KeyboardInput143.EnterKeyPressed
        LblText.Text = ""
        Panel621.BackColor = Color.Green
        _lastStatus = "OK"
        LogAddressValue(KeyboardInput143.PLCAddressWriteValue.PLCAddress, KeyboardInput143.Text)
    End Sub

    ''' <summary>
    ''' Row 21 check box: when ticked, writes -1 to BasicLabel642 and BasicLabel643.
    ''' </summary>
    Private Sub ClearDoubleBitOutputs21(sender As Object, e As EventArgs) Handles chDoubleBit21.CheckedChanged
        If chDoubleBit21.Checked Then
            GetModbusRtu().Write(BasicLabel642.PLCAddressValue, -1)
            GetModbusRtu().Write(BasicLabel643.PLCAddressValue, -1)
        End If
    End Sub

    ''' <summary>
    ''' Row 22 selection, feeding KeyboardInput144.
    ''' </summary>
    Private Sub ApplyComboBox22Selection(sender As Object, e As EventArgs) Handles ComboBox22.SelectedIndexChanged
        Dim index As Integer
        If ComboBox22.SelectedIndex > -1 Then
            index = ComboBox22.SelectedIndex
            Dim val As Object = ComboBox22.SelectedItem
            _selectedValue = Convert.ToInt32(val)
            CheckValue(_selectedValue)
            If EOB_Find = "FALSE" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "EOB MESSAGE NOT FOUNDED. STOP"
            Else
                KeyboardInput144.Text = _selectedValue
                KeyboardInput144.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "EOB MESSAGE FOUNDED"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Row 22 check of KeyboardInput144, moving to KeyboardInput145.
    ''' </summary>
    Private Sub HandleKeyboardEntry144(sender As Object, e As EventArgs) Handles KeyboardInput144.EnterKeyPressed
        If KeyboardInput144.Text = _expectedText Then
            KeyboardInput145.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "EOB MESSAGE FOUNDED"
            _lastStatus = "OK"
            LogAddressValue(KeyboardInput144.PLCAddressWriteValue.PLCAddress, KeyboardInput144.Text)
        Else
            KeyboardInput145.Text = Convert.ToInt32(ComboBox22.SelectedItem) + 1
            KeyboardInput145.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "EOB MESSAGE FOUNDED"
            _lastStatus = "OK"
            LogAddressValue(KeyboardInput144.PLCAddressWriteValue.PLCAddress, KeyboardInput144.Text)
        End If
    End Sub

    ''' <summary>
    ''' Ends row 22 with Panel622 green and KeyboardInput145 logged.
    ''' </summary>
    Private Sub ResetPanelStatus622(sender As Object, e As EventArgs) Handles KeyboardInput145.EnterKeyPressed
        LblText.Text = ""
        Panel622.BackColor = Color.Green
        _lastStatus = "OK"
        LogAddressValue(KeyboardInput145.PLCAddressWriteValue.PLCAddress, KeyboardInput145.Text)
    End Sub

    ''' <summary>
    ''' Row 22 check box: when ticked, writes -1 to BasicLabel644 and BasicLabel645.
    ''' </summary>
    Private Sub ClearDoubleBitOutputs22(sender As Object, e As EventArgs) Handles chDoubleBit22.CheckedChanged
        If chDoubleBit22.Checked Then
            GetModbusRtu().Write(BasicLabel644.PLCAddressValue, -1)
            GetModbusRtu().Write(BasicLabel645.PLCAddressValue, -1)
        End If
    End Sub

    ''' <summary>
    ''' Row 23 selection, feeding KeyboardInput146. This row has no check box handler here, so
    ''' nothing is written over Modbus from it.
    ''' </summary>
    Private Sub ApplyComboBox23Selection(sender As Object, e As EventArgs) Handles ComboBox23.SelectedIndexChanged
        Dim index As Integer
        If ComboBox23.SelectedIndex > -1 Then
            index = ComboBox23.SelectedIndex
            Dim val As Object = ComboBox23.SelectedItem
            _selectedValue = Convert.ToInt32(val)
            CheckValue(_selectedValue)
            If EOB_Find = "FALSE" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "EOB MESSAGE NOT FOUNDED. STOP"
            Else
                KeyboardInput146.Text = _selectedValue
                KeyboardInput146.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "EOB MESSAGE FOUNDED"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Row 23 check of KeyboardInput146, moving to KeyboardInput147.
    ''' </summary>
    Private Sub HandleKeyboardEntry146(sender As Object, e As EventArgs) Handles KeyboardInput146.EnterKeyPressed
        If KeyboardInput146.Text = _expectedText Then
            KeyboardInput147.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "EOB MESSAGE FOUNDED"
            _lastStatus = "OK"
            LogAddressValue(KeyboardInput146.PLCAddressWriteValue.PLCAddress, KeyboardInput146.Text)
        Else
            ' The prefill is computed with + 1 on an Integer, so the top Int32 value would
            ' overflow here instead of showing a number.
            KeyboardInput147.Text = Convert.ToInt32(ComboBox23.SelectedItem) + 1
            KeyboardInput147.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "EOB MESSAGE FOUNDED"
            _lastStatus = "OK"
            LogAddressValue(KeyboardInput146.PLCAddressWriteValue.PLCAddress, KeyboardInput146.Text)
        End If
    End Sub

    ''' <summary>
    ''' Ends row 23, the last row in this file: clears the label, paints Panel623 green and logs
    ''' KeyboardInput147.
    ''' </summary>
    Private Sub ResetPanelStatus623(sender As Object, e As EventArgs) Handles KeyboardInput147.EnterKeyPressed
        LblText.Text = ""
        Panel623.BackColor = Color.Green
        _lastStatus = "OK"
        LogAddressValue(KeyboardInput147.PLCAddressWriteValue.PLCAddress, KeyboardInput147.Text)
    End Sub

End Class
