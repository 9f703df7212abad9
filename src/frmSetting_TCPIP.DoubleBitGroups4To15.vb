' Runs the operator's step-by-step entry for double-bit segments 4 to 15 of the TCP/IP settings
' form, one fixed pattern per segment. A selection in the segment's combo box is stored in the
' shared _selectedValue and passed to CheckValue. Unless _bitStatus then comes back empty, the
' value is copied into the segment's first keyboard input. Enter on that input moves focus to the
' second input, and Enter on the second input turns the segment's panel green. Every Enter logs
' the input's write address and text through LogModbusAddress. Checking a segment's double-bit box
' writes -1 to two PLC addresses through the Modbus TCP driver.
Imports MfgControl.AdvancedHMI.Drivers

Partial Public Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    'declare variable for Set/Get value User

    Private Sub ValidateAndAdvanceFromInput108(sender As Object, e As EventArgs) Handles KeyboardInput108.EnterKeyPressed
        ' Both branches end the same way: a green prompt, _statusMessage set to "Yes", and
        ' KeyboardInput108's own text logged against its write address. The prefilled value is not
        ' what gets logged. Only the Else branch changes KeyboardInput109's text, so a match with
        ' _expectedText leaves whatever 109 already held.
        If KeyboardInput108.Text = _expectedText Then
            KeyboardInput109.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput108.PLCAddressWriteValue.PLCAddress, KeyboardInput108.Text)
        Else
            ' When the entry differs from _expectedText, the next box is prefilled with the last
            ' combo selection plus one. For example, a selection of 40 puts "41" into
            ' KeyboardInput109. The selection is this group's own, ComboBox4.
            KeyboardInput109.Text = Convert.ToInt32(ComboBox4.SelectedItem) + 1
            ' Focus moves only after the prefill, so the operator lands on a box that already
            ' holds the proposed value.
            KeyboardInput109.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput108.PLCAddressWriteValue.PLCAddress, KeyboardInput108.Text)
        End If
    End Sub

    ''' <summary>
    ''' Closes segment 4 without looking at the text, so any entry, even an empty one, is accepted,
    ''' logged and marked by painting Panel604 green. Nothing in these handlers sets a panel back to
    ''' another colour.
    ''' </summary>
    Private Sub ConfirmInput109(sender As Object, e As EventArgs) Handles KeyboardInput109.EnterKeyPressed
        LblText.Text = ""
        Panel604.BackColor = Color.Green
        _statusMessage = "Yes"
        LogModbusAddress(KeyboardInput109.PLCAddressWriteValue.PLCAddress, KeyboardInput109.Text)
    End Sub

    ''' <summary>
    ''' Acts only on the change to checked. Unchecking also raises CheckedChanged but writes
    ''' nothing. The targets are whatever addresses BasicLabel608 and BasicLabel609 carry in
    ''' PLCAddressValue, and GetModbusTcp() is called again for each write.
    ''' </summary>
    Private Sub WriteDoubleBitOffsets4(sender As Object, e As EventArgs) Handles chDoubleBit4.CheckedChanged
        If chDoubleBit4.Checked Then
            GetModbusTcp().Write(BasicLabel608.PLCAddressValue, -1)
            GetModbusTcp().Write(BasicLabel609.PLCAddressValue, -1)
        End If
    End Sub

    Private Sub OnComboBox5SelectionChanged(sender As Object, e As EventArgs) Handles ComboBox5.SelectedIndexChanged
        ' SelectedIndexChanged also fires when the selection is cleared to -1, and SelectedItem is
        ' then Nothing. This guard keeps that case away from Convert and CheckValue.
        If ComboBox5.SelectedIndex > -1 Then
            Dim selectedIndex As Integer = ComboBox5.SelectedIndex ' die Indexnummer
            Dim selectedItem As Object = ComboBox5.SelectedItem ' der Eintrag in Klartext
            ' Convert.ToInt32 takes a numeric item such as 25 or "25", and throws FormatException
            ' for a non-numeric string. _selectedValue is shared by every segment, so whichever
            ' combo box changed last owns it.
            _selectedValue = Convert.ToInt32(selectedItem)
            ' _selectedValue is set before this call, so CheckValue gets the same number the field
            ' holds. The code then reads _bitStatus as the result of that check.
            CheckValue(_selectedValue)

            ' An empty _bitStatus is treated as a failed check. The prompt turns red,
            ' KeyboardInput110 keeps its old text and focus stays where it was.
            If _bitStatus = "" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "Get Error !"
            Else
                ' Assigning the integer to Text uses Visual Basic's implicit conversion, so a
                ' selection of 25 shows as "25".
                KeyboardInput110.Text = _selectedValue
                KeyboardInput110.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "Please enter value !"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same two-branch flow as KeyboardInput108, one segment on. The Else branch reads
    ''' ComboBox5.SelectedItem again rather than the shared _selectedValue. That keeps the prefill
    ''' tied to this segment even after another combo box has overwritten the field.
    ''' </summary>
    Private Sub ValidateAndAdvanceFromInput110(sender As Object, e As EventArgs) Handles KeyboardInput110.EnterKeyPressed
        If KeyboardInput110.Text = _expectedText Then
            KeyboardInput111.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput110.PLCAddressWriteValue.PLCAddress, KeyboardInput110.Text)
        Else
            ' With 25 selected in ComboBox5, KeyboardInput111 gets "26". With no selection,
            ' SelectedItem is Nothing, Convert.ToInt32 returns 0 and the prefill is "1". Integer
            ' addition is overflow-checked by default, so a selection of Integer.MaxValue throws
            ' OverflowException here.
            KeyboardInput111.Text = Convert.ToInt32(ComboBox5.SelectedItem) + 1
            KeyboardInput111.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput110.PLCAddressWriteValue.PLCAddress, KeyboardInput110.Text)
        End If
    End Sub

    ''' <summary>
    ''' Second Enter of segment 5: clears the prompt, paints Panel605 green and logs
    ''' KeyboardInput111's text as entered, whether it is the prefilled value or an overwrite.
    ''' </summary>
    Private Sub ConfirmInput111(sender As Object, e As EventArgs) Handles KeyboardInput111.EnterKeyPressed
        LblText.Text = ""
        Panel605.BackColor = Color.Green
        _statusMessage = "Yes"
        LogModbusAddress(KeyboardInput111.PLCAddressWriteValue.PLCAddress, KeyboardInput111.Text)
    End Sub

    ''' <summary>
    ''' Same check-only write as segment 4, aimed at the addresses of BasicLabel610 and
    ''' BasicLabel611. The two writes run one after the other, so a failure in the first stops the
    ''' second.
    ''' </summary>
    Private Sub WriteDoubleBitOffsets5(sender As Object, e As EventArgs) Handles chDoubleBit5.CheckedChanged
        If chDoubleBit5.Checked Then
            GetModbusTcp().Write(BasicLabel610.PLCAddressValue, -1)
            GetModbusTcp().Write(BasicLabel611.PLCAddressValue, -1)
        End If
    End Sub

    ''' <summary>
    ''' The numbering follows a fixed rule for segment N: inputs 100+2N and 101+2N, Panel(599+N),
    ''' and BasicLabels 600+2N and 601+2N. For segment 6 that gives KeyboardInput112 and 113,
    ''' Panel606, and BasicLabel612 and 613.
    ''' </summary>
    Private Sub OnComboBox6SelectionChanged(sender As Object, e As EventArgs) Handles ComboBox6.SelectedIndexChanged
        If ComboBox6.SelectedIndex > -1 Then
            Dim selectedIndex As Integer = ComboBox6.SelectedIndex ' die Indexnummer
            Dim selectedItem As Object = ComboBox6.SelectedItem ' der Eintrag in Klartext
            _selectedValue = Convert.ToInt32(selectedItem)
            CheckValue(_selectedValue)

            ' Any failed check here also leaves _selectedValue holding ComboBox6's number, because
            ' the field was written before CheckValue ran.
            If _bitStatus = "" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "Get Error !"
            Else
                KeyboardInput112.Text = _selectedValue
                KeyboardInput112.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "Please enter value !"
            End If
        End If
    End Sub

    ''' <summary>
    ''' A match with _expectedText only moves focus to KeyboardInput113 and leaves its text as it
    ''' was. A mismatch overwrites it with ComboBox6's selection plus one. Both paths log
    ''' KeyboardInput112.
    ''' </summary>
    Private Sub ValidateAndAdvanceFromInput112(sender As Object, e As EventArgs) Handles KeyboardInput112.EnterKeyPressed
        If KeyboardInput112.Text = _expectedText Then
            KeyboardInput113.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput112.PLCAddressWriteValue.PLCAddress, KeyboardInput112.Text)
        Else
            ' Example: ComboBox6 at 30 and KeyboardInput112 changed to anything other than
            ' _expectedText gives KeyboardInput113 the text "31".
            KeyboardInput113.Text = Convert.ToInt32(ComboBox6.SelectedItem) + 1
            KeyboardInput113.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput112.PLCAddressWriteValue.PLCAddress, KeyboardInput112.Text)
        End If
    End Sub

    ''' <summary>
    ''' Marks segment 6 done by turning Panel606 green. _statusMessage is set to "Yes" here just as
    ''' on the first Enter, so it does not tell the two steps apart.
    ''' </summary>
    Private Sub ConfirmInput113(sender As Object, e As EventArgs) Handles KeyboardInput113.EnterKeyPressed
        LblText.Text = ""
        Panel606.BackColor = Color.Green
        _statusMessage = "Yes"
        LogModbusAddress(KeyboardInput113.PLCAddressWriteValue.PLCAddress, KeyboardInput113.Text)
    End Sub

    ''' <summary>
    ''' Writes -1 to the addresses held by BasicLabel612 and BasicLabel613, and only when the box
    ''' becomes checked.
    ''' </summary>
    Private Sub WriteDoubleBitOffsets6(sender As Object, e As EventArgs) Handles chDoubleBit6.CheckedChanged
        If chDoubleBit6.Checked Then
            GetModbusTcp().Write(BasicLabel612.PLCAddressValue, -1)
            GetModbusTcp().Write(BasicLabel613.PLCAddressValue, -1)
        End If
    End Sub

    ''' <summary>
    ''' Segment 7 follows the same pattern: ComboBox7 feeds KeyboardInput114, which in turn leads to
    ''' KeyboardInput115.
    ''' </summary>
    Private Sub OnComboBox7SelectionChanged(sender As Object, e As EventArgs) Handles ComboBox7.SelectedIndexChanged
        If ComboBox7.SelectedIndex > -1 Then
            Dim selectedIndex As Integer = ComboBox7.SelectedIndex ' die Indexnummer
            Dim selectedItem As Object = ComboBox7.SelectedItem ' der Eintrag in Klartext
            _selectedValue = Convert.ToInt32(selectedItem)
            CheckValue(_selectedValue)

            ' On failure the red "Get Error !" text replaces any earlier green prompt. The next
            ' successful selection or Enter in any segment turns it green again.
            If _bitStatus = "" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "Get Error !"
            Else
                KeyboardInput114.Text = _selectedValue
                KeyboardInput114.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "Please enter value !"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Logging always records KeyboardInput114's text and address, before any prefilled value in
    ''' KeyboardInput115 has been confirmed.
    ''' </summary>
    Private Sub ValidateAndAdvanceFromInput114(sender As Object, e As EventArgs) Handles KeyboardInput114.EnterKeyPressed
        If KeyboardInput114.Text = _expectedText Then
            KeyboardInput115.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput114.PLCAddressWriteValue.PLCAddress, KeyboardInput114.Text)
        Else
            ' ComboBox7 at 99 prefills "100" into KeyboardInput115. The value comes from the combo
            ' box, not from the text typed into KeyboardInput114.
            KeyboardInput115.Text = Convert.ToInt32(ComboBox7.SelectedItem) + 1
            KeyboardInput115.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput114.PLCAddressWriteValue.PLCAddress, KeyboardInput114.Text)
        End If
    End Sub

    ''' <summary>
    ''' Final step of segment 7: the cleared prompt and green Panel607 are the visible sign that
    ''' both inputs were confirmed.
    ''' </summary>
    Private Sub ConfirmInput115(sender As Object, e As EventArgs) Handles KeyboardInput115.EnterKeyPressed
        LblText.Text = ""
        Panel607.BackColor = Color.Green
        _statusMessage = "Yes"
        LogModbusAddress(KeyboardInput115.PLCAddressWriteValue.PLCAddress, KeyboardInput115.Text)
    End Sub

    ''' <summary>
    ''' Targets the addresses of BasicLabel614 and BasicLabel615. Re-checking after an uncheck
    ''' writes -1 again.
    ''' </summary>
    Private Sub WriteDoubleBitOffsets7(sender As Object, e As EventArgs) Handles chDoubleBit7.CheckedChanged
        If chDoubleBit7.Checked Then
            GetModbusTcp().Write(BasicLabel614.PLCAddressValue, -1)
            GetModbusTcp().Write(BasicLabel615.PLCAddressValue, -1)
        End If
    End Sub

    ''' <summary>
    ''' Segment 8 uses ComboBox8, KeyboardInput116 and 117, Panel608, and BasicLabels 616 and 617,
    ''' per the 100+2N and 599+N rule.
    ''' </summary>
    Private Sub OnComboBox8SelectionChanged(sender As Object, e As EventArgs) Handles ComboBox8.SelectedIndexChanged
        If ComboBox8.SelectedIndex > -1 Then
            Dim selectedIndex As Integer = ComboBox8.SelectedIndex ' die Indexnummer
            Dim selectedItem As Object = ComboBox8.SelectedItem ' der Eintrag in Klartext
            _selectedValue = Convert.ToInt32(selectedItem)
            CheckValue(_selectedValue)

            ' An empty _bitStatus skips the copy into KeyboardInput116, so Enter there would act
            ' on whatever text it held before.
            If _bitStatus = "" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "Get Error !"
            Else
                KeyboardInput116.Text = _selectedValue
                KeyboardInput116.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "Please enter value !"
            End If
        End If
    End Sub

    ''' <summary>
    ''' The comparison is with the shared _expectedText, so every segment is checked against the
    ''' same string.
    ''' </summary>
    Private Sub ValidateAndAdvanceFromInput116(sender As Object, e As EventArgs) Handles KeyboardInput116.EnterKeyPressed
        If KeyboardInput116.Text = _expectedText Then
            KeyboardInput117.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput116.PLCAddressWriteValue.PLCAddress, KeyboardInput116.Text)
        Else
            ' ComboBox8 at 12 gives KeyboardInput117 the text "13" whenever KeyboardInput116 does
            ' not equal _expectedText.
            KeyboardInput117.Text = Convert.ToInt32(ComboBox8.SelectedItem) + 1
            KeyboardInput117.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput116.PLCAddressWriteValue.PLCAddress, KeyboardInput116.Text)
        End If
    End Sub

    ''' <summary>
    ''' Segment 8 is done: Panel608 goes green and KeyboardInput117's text is logged against its own
    ''' write address.
    ''' </summary>
    Private Sub ConfirmInput117(sender As Object, e As EventArgs) Handles KeyboardInput117.EnterKeyPressed
        LblText.Text = ""
        Panel608.BackColor = Color.Green
        _statusMessage = "Yes"
        LogModbusAddress(KeyboardInput117.PLCAddressWriteValue.PLCAddress, KeyboardInput117.Text)
    End Sub

    ''' <summary>
    ''' Writes -1 to the addresses held by BasicLabel616 and BasicLabel617.
    ''' </summary>
    Private Sub WriteDoubleBitOffsets8(sender As Object, e As EventArgs) Handles chDoubleBit8.CheckedChanged
        If chDoubleBit8.Checked Then
            GetModbusTcp().Write(BasicLabel616.PLCAddressValue, -1)
            GetModbusTcp().Write(BasicLabel617.PLCAddressValue, -1)
        End If
    End Sub

    ''' <summary>
    ''' Segment 9 maps ComboBox9 to KeyboardInput118 and 119, Panel609, and BasicLabels 618 and 619.
    ''' </summary>
    Private Sub OnComboBox9SelectionChanged(sender As Object, e As EventArgs) Handles ComboBox9.SelectedIndexChanged
        If ComboBox9.SelectedIndex > -1 Then
            Dim selectedIndex As Integer = ComboBox9.SelectedIndex ' die Indexnummer
            Dim selectedItem As Object = ComboBox9.SelectedItem ' der Eintrag in Klartext
            _selectedValue = Convert.ToInt32(selectedItem)
            CheckValue(_selectedValue)

            ' Without a red error the green prompt asks for a value and focus moves to
            ' KeyboardInput118 for editing or Enter.
            If _bitStatus = "" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "Get Error !"
            Else
                KeyboardInput118.Text = _selectedValue
                KeyboardInput118.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "Please enter value !"
            End If
        End If
    End Sub

    ''' <summary>
    ''' The shape of this handler matches segment 8. Only KeyboardInput118 and 119 and ComboBox9
    ''' differ, so a change to the pattern has to be made in every segment's copy.
    ''' </summary>
    Private Sub ValidateAndAdvanceFromInput118(sender As Object, e As EventArgs) Handles KeyboardInput118.EnterKeyPressed
        If KeyboardInput118.Text = _expectedText Then
            KeyboardInput119.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput118.PLCAddressWriteValue.PLCAddress, KeyboardInput118.Text)
        Else
            ' ComboBox9 at 0 prefills "1", the same text an empty selection produces, so the
            ' prefill alone does not show whether anything was selected.
            KeyboardInput119.Text = Convert.ToInt32(ComboBox9.SelectedItem) + 1
            KeyboardInput119.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput118.PLCAddressWriteValue.PLCAddress, KeyboardInput118.Text)
        End If
    End Sub

    ''' <summary>
    ''' Confirms segment 9 by turning Panel609 green after clearing the prompt.
    ''' </summary>
    Private Sub ConfirmInput119(sender As Object, e As EventArgs) Handles KeyboardInput119.EnterKeyPressed
        LblText.Text = ""
        Panel609.BackColor = Color.Green
        _statusMessage = "Yes"
        LogModbusAddress(KeyboardInput119.PLCAddressWriteValue.PLCAddress, KeyboardInput119.Text)
    End Sub

    ''' <summary>
    ''' Writes -1 to the addresses held by BasicLabel618 and BasicLabel619.
    ''' </summary>
    Private Sub WriteDoubleBitOffsets9(sender As Object, e As EventArgs) Handles chDoubleBit9.CheckedChanged
        If chDoubleBit9.Checked Then
            GetModbusTcp().Write(BasicLabel618.PLCAddressValue, -1)
            GetModbusTcp().Write(BasicLabel619.PLCAddressValue, -1)
        End If
    End Sub

    ''' <summary>
    ''' Segments 10 to 14 (ComboBox10 to 14, KeyboardInput120 to 129, Panel610 to 614,
    ''' chDoubleBit10 to 14) and the first half of segment 15 (ComboBox15, KeyboardInput130, which
    ''' prefills KeyboardInput131), in the form of segments 5 to 9 above.
    ''' </summary>
    Private Sub OnComboBox10SelectionChanged(sender As Object, e As EventArgs) Handles ComboBox10.SelectedIndexChanged
        ' The -1 guard works as in earlier segments. This copy has no unused index local, and
        ' behaviour is otherwise the same.
        If ComboBox10.SelectedIndex > -1 Then
            Dim selectedItem As Object = ComboBox10.SelectedItem
            _selectedValue = Convert.ToInt32(selectedItem)
            CheckValue(_selectedValue)

            ' A failed check in segment 10 leaves KeyboardInput120 unchanged and focus where it
            ' was.
            If _bitStatus = "" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "Get Error !"
            Else
                KeyboardInput120.Text = _selectedValue
                KeyboardInput120.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "Please enter value !"
            End If
        End If
    End Sub

    ''' <summary>
    ''' The Else branch reads ComboBox10 directly. If a later selection in another segment changed
    ''' _selectedValue, this prefill still uses ComboBox10's current item.
    ''' </summary>
    Private Sub ValidateAndAdvanceFromInput120(sender As Object, e As EventArgs) Handles KeyboardInput120.EnterKeyPressed
        If KeyboardInput120.Text = _expectedText Then
            KeyboardInput121.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput120.PLCAddressWriteValue.PLCAddress, KeyboardInput120.Text)
        Else
            ' ComboBox10 at 7 puts "8" into KeyboardInput121.
            KeyboardInput121.Text = Convert.ToInt32(ComboBox10.SelectedItem) + 1
            KeyboardInput121.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput120.PLCAddressWriteValue.PLCAddress, KeyboardInput120.Text)
        End If
    End Sub

    ''' <summary>
    ''' Any text is accepted. Panel610 turns green and the entry is logged.
    ''' </summary>
    Private Sub ConfirmInput121(sender As Object, e As EventArgs) Handles KeyboardInput121.EnterKeyPressed
        LblText.Text = ""
        Panel610.BackColor = Color.Green
        _statusMessage = "Yes"
        LogModbusAddress(KeyboardInput121.PLCAddressWriteValue.PLCAddress, KeyboardInput121.Text)
    End Sub

    ''' <summary>
    ''' Checking chDoubleBit10 writes -1 to the addresses held by BasicLabel620 and BasicLabel621.
    ''' </summary>
    Private Sub WriteDoubleBitOffsets10(sender As Object, e As EventArgs) Handles chDoubleBit10.CheckedChanged
        If chDoubleBit10.Checked Then
            GetModbusTcp().Write(BasicLabel620.PLCAddressValue, -1)
            GetModbusTcp().Write(BasicLabel621.PLCAddressValue, -1)
        End If
    End Sub

    ''' <summary>
    ''' Segment 11 maps to KeyboardInput122 and 123, Panel611, and BasicLabels 622 and 623.
    ''' </summary>
    Private Sub OnComboBox11SelectionChanged(sender As Object, e As EventArgs) Handles ComboBox11.SelectedIndexChanged
        If ComboBox11.SelectedIndex > -1 Then
            Dim selectedItem As Object = ComboBox11.SelectedItem
            _selectedValue = Convert.ToInt32(selectedItem)
            CheckValue(_selectedValue)

            ' The error path is the same as other segments: red text and no copy or focus change.
            If _bitStatus = "" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "Get Error !"
            Else
                KeyboardInput122.Text = _selectedValue
                KeyboardInput122.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "Please enter value !"
            End If
        End If
    End Sub

    ''' <summary>
    ''' A match with _expectedText keeps KeyboardInput123's current text. A mismatch replaces it
    ''' with ComboBox11's selection plus one.
    ''' </summary>
    Private Sub ValidateAndAdvanceFromInput122(sender As Object, e As EventArgs) Handles KeyboardInput122.EnterKeyPressed
        If KeyboardInput122.Text = _expectedText Then
            KeyboardInput123.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput122.PLCAddressWriteValue.PLCAddress, KeyboardInput122.Text)
        Else
            ' ComboBox11 at 199 gives "200" in KeyboardInput123.
            KeyboardInput123.Text = Convert.ToInt32(ComboBox11.SelectedItem) + 1
            KeyboardInput123.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput122.PLCAddressWriteValue.PLCAddress, KeyboardInput122.Text)
        End If
    End Sub

    ''' <summary>
    ''' Closes segment 11 by painting Panel611 green.
    ''' </summary>
    Private Sub ConfirmInput123(sender As Object, e As EventArgs) Handles KeyboardInput123.EnterKeyPressed
        LblText.Text = ""
        Panel611.BackColor = Color.Green
        _statusMessage = "Yes"
        LogModbusAddress(KeyboardInput123.PLCAddressWriteValue.PLCAddress, KeyboardInput123.Text)
    End Sub

    ''' <summary>
    ''' Targets the addresses held by BasicLabel622 and BasicLabel623.
    ''' </summary>
    Private Sub WriteDoubleBitOffsets11(sender As Object, e As EventArgs) Handles chDoubleBit11.CheckedChanged
        If chDoubleBit11.Checked Then
            GetModbusTcp().Write(BasicLabel622.PLCAddressValue, -1)
            GetModbusTcp().Write(BasicLabel623.PLCAddressValue, -1)
        End If
    End Sub

    ''' <summary>
    ''' Segment 12 maps to KeyboardInput124 and 125, Panel612, and BasicLabels 624 and 625.
    ''' </summary>
    Private Sub OnComboBox12SelectionChanged(sender As Object, e As EventArgs) Handles ComboBox12.SelectedIndexChanged
        If ComboBox12.SelectedIndex > -1 Then
            Dim selectedItem As Object = ComboBox12.SelectedItem
            _selectedValue = Convert.ToInt32(selectedItem)
            CheckValue(_selectedValue)

            ' An empty _bitStatus after CheckValue blocks the copy into KeyboardInput124.
            If _bitStatus = "" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "Get Error !"
            Else
                KeyboardInput124.Text = _selectedValue
                KeyboardInput124.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "Please enter value !"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both branches log KeyboardInput124. Only the focus move is common, and the prefill happens
    ''' only on a mismatch.
    ''' </summary>
    Private Sub ValidateAndAdvanceFromInput124(sender As Object, e As EventArgs) Handles KeyboardInput124.EnterKeyPressed
        If KeyboardInput124.Text = _expectedText Then
            KeyboardInput125.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput124.PLCAddressWriteValue.PLCAddress, KeyboardInput124.Text)
        Else
            ' ComboBox12 at 3 yields "4" in KeyboardInput125.
            KeyboardInput125.Text = Convert.ToInt32(ComboBox12.SelectedItem) + 1
            KeyboardInput125.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput124.PLCAddressWriteValue.PLCAddress, KeyboardInput124.Text)
        End If
    End Sub

    ''' <summary>
    ''' Segment 12 is complete once Panel612 turns green.
    ''' </summary>
    Private Sub ConfirmInput125(sender As Object, e As EventArgs) Handles KeyboardInput125.EnterKeyPressed
        LblText.Text = ""
        Panel612.BackColor = Color.Green
        _statusMessage = "Yes"
        LogModbusAddress(KeyboardInput125.PLCAddressWriteValue.PLCAddress, KeyboardInput125.Text)
    End Sub

    ''' <summary>
    ''' Writes -1 to the addresses held by BasicLabel624 and BasicLabel625.
    ''' </summary>
    Private Sub WriteDoubleBitOffsets12(sender As Object, e As EventArgs) Handles chDoubleBit12.CheckedChanged
        If chDoubleBit12.Checked Then
            GetModbusTcp().Write(BasicLabel624.PLCAddressValue, -1)
            GetModbusTcp().Write(BasicLabel625.PLCAddressValue, -1)
        End If
    End Sub

    ''' <summary>
    ''' Segment 13 maps to KeyboardInput126 and 127, Panel613, and BasicLabels 626 and 627.
    ''' </summary>
    Private Sub OnComboBox13SelectionChanged(sender As Object, e As EventArgs) Handles ComboBox13.SelectedIndexChanged
        If ComboBox13.SelectedIndex > -1 Then
            Dim selectedItem As Object = ComboBox13.SelectedItem
            _selectedValue = Convert.ToInt32(selectedItem)
            CheckValue(_selectedValue)

            ' A failed check shows "Get Error !" in red, and _selectedValue still keeps
            ' ComboBox13's number.
            If _bitStatus = "" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "Get Error !"
            Else
                KeyboardInput126.Text = _selectedValue
                KeyboardInput126.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "Please enter value !"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow: on a mismatch KeyboardInput127 is prefilled from ComboBox13 before it takes
    ''' focus.
    ''' </summary>
    Private Sub ValidateAndAdvanceFromInput126(sender As Object, e As EventArgs) Handles KeyboardInput126.EnterKeyPressed
        If KeyboardInput126.Text = _expectedText Then
            KeyboardInput127.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput126.PLCAddressWriteValue.PLCAddress, KeyboardInput126.Text)
        Else
            ' ComboBox13 at 64 gives "65" in KeyboardInput127.
            KeyboardInput127.Text = Convert.ToInt32(ComboBox13.SelectedItem) + 1
            KeyboardInput127.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput126.PLCAddressWriteValue.PLCAddress, KeyboardInput126.Text)
        End If
    End Sub

    ''' <summary>
    ''' Panel613 turns green whatever text KeyboardInput127 holds.
    ''' </summary>
    Private Sub ConfirmInput127(sender As Object, e As EventArgs) Handles KeyboardInput127.EnterKeyPressed
        LblText.Text = ""
        Panel613.BackColor = Color.Green
        _statusMessage = "Yes"
        LogModbusAddress(KeyboardInput127.PLCAddressWriteValue.PLCAddress, KeyboardInput127.Text)
    End Sub

    ''' <summary>
    ''' Targets the addresses held by BasicLabel626 and BasicLabel627.
    ''' </summary>
    Private Sub WriteDoubleBitOffsets13(sender As Object, e As EventArgs) Handles chDoubleBit13.CheckedChanged
        If chDoubleBit13.Checked Then
            GetModbusTcp().Write(BasicLabel626.PLCAddressValue, -1)
            GetModbusTcp().Write(BasicLabel627.PLCAddressValue, -1)
        End If
    End Sub

    ''' <summary>
    ''' Segment 14 maps to KeyboardInput128 and 129, Panel614, and BasicLabels 628 and 629.
    ''' </summary>
    Private Sub OnComboBox14SelectionChanged(sender As Object, e As EventArgs) Handles ComboBox14.SelectedIndexChanged
        If ComboBox14.SelectedIndex > -1 Then
            Dim selectedItem As Object = ComboBox14.SelectedItem
            _selectedValue = Convert.ToInt32(selectedItem)
            CheckValue(_selectedValue)

            ' On an empty _bitStatus, KeyboardInput128 is not filled and the prompt turns red.
            If _bitStatus = "" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "Get Error !"
            Else
                KeyboardInput128.Text = _selectedValue
                KeyboardInput128.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "Please enter value !"
            End If
        End If
    End Sub

    ''' <summary>
    ''' A match with _expectedText moves focus to KeyboardInput129 without changing it. A mismatch
    ''' fills it from ComboBox14.
    ''' </summary>
    Private Sub ValidateAndAdvanceFromInput128(sender As Object, e As EventArgs) Handles KeyboardInput128.EnterKeyPressed
        If KeyboardInput128.Text = _expectedText Then
            KeyboardInput129.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput128.PLCAddressWriteValue.PLCAddress, KeyboardInput128.Text)
        Else
            ' ComboBox14 at 15 puts "16" in KeyboardInput129.
            KeyboardInput129.Text = Convert.ToInt32(ComboBox14.SelectedItem) + 1
            KeyboardInput129.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput128.PLCAddressWriteValue.PLCAddress, KeyboardInput128.Text)
        End If
    End Sub

    ''' <summary>
    ''' Confirms segment 14 by turning Panel614 green.
    ''' </summary>
    Private Sub ConfirmInput129(sender As Object, e As EventArgs) Handles KeyboardInput129.EnterKeyPressed
        LblText.Text = ""
        Panel614.BackColor = Color.Green
        _statusMessage = "Yes"
        LogModbusAddress(KeyboardInput129.PLCAddressWriteValue.PLCAddress, KeyboardInput129.Text)
    End Sub

    ''' <summary>
    ''' Writes -1 to the addresses held by BasicLabel628 and BasicLabel629.
    ''' </summary>
    Private Sub WriteDoubleBitOffsets14(sender As Object, e As EventArgs) Handles chDoubleBit14.CheckedChanged
        If chDoubleBit14.Checked Then
            GetModbusTcp().Write(BasicLabel628.PLCAddressValue, -1)
            GetModbusTcp().Write(BasicLabel629.PLCAddressValue, -1)
        End If
    End Sub

    ''' <summary>
    ''' Segment 15 feeds KeyboardInput130 from ComboBox15 under the same guard and check.
    ''' </summary>
    Private Sub OnComboBox15SelectionChanged(sender As Object, e As EventArgs) Handles ComboBox15.SelectedIndexChanged
        If ComboBox15.SelectedIndex > -1 Then
            Dim selectedItem As Object = ComboBox15.SelectedItem
            _selectedValue = Convert.ToInt32(selectedItem)
            CheckValue(_selectedValue)

            ' Failure leaves KeyboardInput130 unchanged and shows the red error text.
            If _bitStatus = "" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "Get Error !"
            Else
                KeyboardInput130.Text = _selectedValue
                KeyboardInput130.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "Please enter value !"
            End If
        End If
    End Sub

    ''' <summary>
    ''' The last first-input handler here uses the same two branches, with KeyboardInput131 as the
    ''' box that receives focus.
    ''' </summary>
    Private Sub ValidateAndAdvanceFromInput130(sender As Object, e As EventArgs) Handles KeyboardInput130.EnterKeyPressed
        If KeyboardInput130.Text = _expectedText Then
            KeyboardInput131.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput130.PLCAddressWriteValue.PLCAddress, KeyboardInput130.Text)
        Else
            ' ComboBox15 at 50 gives "51" in KeyboardInput131. With no selection the text is "1".
            KeyboardInput131.Text = Convert.ToInt32(ComboBox15.SelectedItem) + 1
            KeyboardInput131.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "Please enter value !"
            _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput130.PLCAddressWriteValue.PLCAddress, KeyboardInput130.Text)
        End If
    End Sub

End Class
