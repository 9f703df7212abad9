' Handles operator input on the TCP/IP settings form for two inverse-bit buttons, a pair of radio
' buttons and five address-pair segments, writing through the AdvancedHMI Modbus TCP driver. In
' each segment, picking an address in a combo box first runs CheckValue against the values shown
' in a fixed set of BasicLabels. A match blocks the choice with a red hint. Otherwise the address
' goes into the segment's first keyboard input. Enter in that input fills or focuses the second
' input, Enter in the second marks the segment's panel green, and each Enter logs the written
' address. The shared fields _selectedValue and _bitStatus carry results between CheckValue and
' its callers, so a check must be read right after it runs.
Imports MfgControl.AdvancedHMI.Drivers
Partial Public Class frmSetting_TCPIP
    Inherits Form

    ''' <summary>
    ''' Address taken from whichever combo box changed last; every segment overwrites it, so it only
    ''' reflects the most recent selection.
    ''' </summary>
    Dim _selectedValue As Integer
#Region "Read And Write value for digital out of I/O"
    ''' <summary>
    ''' For bit 15 of the channel at GroupIndex2, the result of ideantifyInverce picks the
    ''' direction: "r" reads using the bit's _onValues entry, anything else writes its
    ''' _defaultValues entry. LastReadText is set first from label 111, and the label colours are
    ''' refreshed afterwards so they follow the new state.
    ''' </summary>
    Private Sub OnBit15Changed(sender As Object, e As EventArgs) Handles btnInv112.Click
        LastReadText = GetLabelText(111)
        If ideantifyInverce(ChannelIds(GroupIndex2), 15) = "r" Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex2), "r", _onValues(15))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex2), "w", _defaultValues(15))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
    End Sub
#End Region
#Region "Read And Write value forDI_AI"
    ''' <summary>
    ''' Acts only when this radio button becomes checked, so the unchecked event fired while
    ''' switching between the pair does nothing. It writes bit 15's on-value to the group's address.
    ''' </summary>
    Private Sub OnRadioButton223CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton223.CheckedChanged
        If RadioButton223.Checked = True Then
            LastReadText = GetLabelText(111)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex2), "w", _onValues(15))
            ' _statusText, read after the write call, decides whether the colour refresh gets the
            ' group's channel id or 0.
            If _statusText = "r" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), 0, GroupIndex2)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Counterpart of RadioButton223: reads with bit 15's default value instead, then refreshes
    ''' colours by the same _statusText rule.
    ''' </summary>
    Private Sub OnRadioButton224CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton224.CheckedChanged
        If RadioButton224.Checked = True Then
            LastReadText = GetLabelText(111)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex2), "r", _defaultValues(15))
            If _statusText = "r" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), 0, GroupIndex2)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as the bit 15 button, applied to bit 14 with label 110 and the bit 14 entries
    ''' of _onValues and _defaultValues.
    ''' </summary>
    Private Sub OnBit14Changed(sender As Object, e As EventArgs) Handles btnInv111.Click
        LastReadText = GetLabelText(110)
        If ideantifyInverce(ChannelIds(GroupIndex2), 14) = "r" Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex2), "r", _onValues(14))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex2), "w", _defaultValues(14))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
    End Sub
#End Region
#Region "Read And Write value forDI_AI'Semi Controller'"
#Region "Segment 1"



#End Region
#Region "SegmentTwo"

#End Region
#Region "Segment Three"

#End Region
#Region "SegmentFour"

#End Region
#Region "SegmentFive"

#End Region

#End Region
    ''' <summary>
    ''' Sets _bitStatus to "true" when bit equals the numeric value of any listed BasicLabel, else
    ''' "false"; the loop does not stop at a match, and several matches give the same result. For
    ''' example, with BasicLabel604 showing 40, CheckValue(40) leaves "true" and the combo handler
    ''' rejects the choice.
    ''' </summary>
    Sub CheckValue(ByVal bit As Integer)
        ' Reset first so a match from an earlier call cannot carry into this one.
        _bitStatus = "false"
        Dim b() As AdvancedHMIControls.BasicLabel = {BasicLabel600, BasicLabel602, BasicLabel604, BasicLabel606, BasicLabel607, BasicLabel608, BasicLabel610, BasicLabel612, BasicLabel614, BasicLabel616, BasicLabel618, BasicLabel620, BasicLabel622, BasicLabel624, BasicLabel626, BasicLabel628, BasicLabel630, BasicLabel632, BasicLabel634, BasicLabel636, BasicLabel638, BasicLabel640, BasicLabel642, BasicLabel644, BasicLabel646}
        For i As Integer = 0 To b.Length - 1
            If bit = Convert.ToInt32(b(i).Value) Then
                _bitStatus = "true"
            End If
        Next
    End Sub
#Region "segment one"
    ''' <summary>
    ''' Segment one entry point. SelectedIndex -1 means a cleared selection and is skipped; any
    ''' selected item must convert to an integer or Convert.ToInt32 throws.
    ''' </summary>
    Private Sub OnComboBox0SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox0.SelectedIndexChanged
        If ComboBox0.SelectedIndex > -1 Then
            Dim k As Integer = ComboBox0.SelectedIndex
            Dim s As Object = ComboBox0.SelectedItem
            _selectedValue = Convert.ToInt32(s)
            CheckValue(_selectedValue)
            ' A taken address leaves KeyboardInput100 untouched, so the operator must pick again
            ' or type a value.
            If _bitStatus = "true" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "this address need bit value! or "
            Else
                ' The integer is converted to text implicitly here; selecting the input puts focus
                ' on it for the Enter step.
                KeyboardInput100.Text = _selectedValue
                KeyboardInput100.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "select address by Keyboard or RBE "
            End If
        End If
    End Sub


    ''' <summary>
    ''' If the typed text equals _expectedText, the second input keeps its text and only gets focus;
    ''' otherwise it is filled with the combo box address plus one, e.g. item 40 gives 41, forming
    ''' the pair. The plus one uses the combo item, not the typed text, and a combo with no
    ''' selection converts to 0, giving 1. Both paths log the first input's write address with its
    ''' text.
    ''' </summary>
    Private Sub OnKeyboardInput100Entered(sender As Object, e As EventArgs) Handles KeyboardInput100.EnterKeyPressed
        If KeyboardInput100.Text = _expectedText Then
            KeyboardInput101.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "select address by Keyboard or RBE "
            _statusMessage = "false"
            LogModbusAddress(KeyboardInput100.PLCAddressWriteValue.PLCAddress, KeyboardInput100.Text)
        Else
            KeyboardInput101.Text = Convert.ToInt32(ComboBox0.SelectedItem) + 1
            KeyboardInput101.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "select address by Keyboard or RBE "
            _statusMessage = "false"
            LogModbusAddress(KeyboardInput100.PLCAddressWriteValue.PLCAddress, KeyboardInput100.Text)
        End If
    End Sub

    ''' <summary>
    ''' Runs on Enter in KeyboardInput101, despite its name. It clears the hint, marks Panel600
    ''' green, moves focus to ComboBox1 to start segment two, and logs the second address with its
    ''' text.
    ''' </summary>
    Private Sub OnPanel600Clicked(sender As Object, e As EventArgs) Handles KeyboardInput101.EnterKeyPressed
        LblText.Text = ""
        Panel600.BackColor = Color.Green
        ComboBox1.Select()
        _statusMessage = "false"
        LogModbusAddress(KeyboardInput101.PLCAddressWriteValue.PLCAddress, KeyboardInput101.Text)
    End Sub
#End Region

#Region "valuecheck"


#End Region

#Region "EnotCheck"
    ''' <summary>
    ''' Checking writes "-1" to both addresses of the segment's label pair, BasicLabel600 and
    ''' BasicLabel601, over Modbus TCP; unchecking writes nothing.
    ''' </summary>
    Private Sub OnDoubleBit0CheckedChanged(sender As Object, e As EventArgs) Handles chDoubleBit0.CheckedChanged
        If chDoubleBit0.Checked = True Then
            GetModbusTcp().Write(BasicLabel600.PLCAddressValue, "-1")
            GetModbusTcp().Write(BasicLabel601.PLCAddressValue, "-1")
        End If
    End Sub
#End Region
#Region "segmentTwo"
    ''' <summary>
    ''' Segment two repeats segment one with ComboBox1, KeyboardInput102 and 103, and Panel601.
    ''' </summary>
    Private Sub OnComboBox1SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedIndex > -1 Then
            Dim k As Integer = ComboBox1.SelectedIndex
            Dim s As Object = ComboBox1.SelectedItem
            _selectedValue = Convert.ToInt32(s)
            CheckValue(_selectedValue)
            If _bitStatus = "true" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "this address need bit value! or "
            Else

                KeyboardInput102.Text = _selectedValue
                KeyboardInput102.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "select address by Keyboard or RBE "
            End If
        End If
    End Sub
    Private Sub OnKeyboardInput102Entered(sender As Object, e As EventArgs) Handles KeyboardInput102.EnterKeyPressed
        If KeyboardInput102.Text = _expectedText Then
            KeyboardInput103.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "select address by Keyboard or RBE "
            _statusMessage = "false"
            LogModbusAddress(KeyboardInput102.PLCAddressWriteValue.PLCAddress, KeyboardInput102.Text)
        Else
            ' The pair's second address is ComboBox1's item plus one.
            KeyboardInput103.Text = Convert.ToInt32(ComboBox1.SelectedItem) + 1
            KeyboardInput103.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "select address by Keyboard or RBE "
            _statusMessage = "false"
            LogModbusAddress(KeyboardInput102.PLCAddressWriteValue.PLCAddress, KeyboardInput102.Text)
        End If
    End Sub

    ''' <summary>
    ''' Unlike segment one, this does not move focus to the next combo box after marking Panel601.
    ''' </summary>
    Private Sub OnPanel601Clicked(sender As Object, e As EventArgs) Handles KeyboardInput103.EnterKeyPressed
        LblText.Text = ""
        Panel601.BackColor = Color.Green
        _statusMessage = "false"
        LogModbusAddress(KeyboardInput103.PLCAddressWriteValue.PLCAddress, KeyboardInput103.Text)
    End Sub

    ''' <summary>
    ''' Writes "-1" to the BasicLabel602 and BasicLabel603 addresses when checked only.
    ''' </summary>
    Private Sub OnDoubleBit1CheckedChanged(sender As Object, e As EventArgs) Handles chDoubleBit1.CheckedChanged
        If chDoubleBit1.Checked = True Then
            GetModbusTcp().Write(BasicLabel602.PLCAddressValue, "-1")
            GetModbusTcp().Write(BasicLabel603.PLCAddressValue, "-1")
        End If
    End Sub
#End Region
#Region "segmentThrer"
    ''' <summary>
    ''' Segment three: ComboBox2 feeds KeyboardInput104, then 105 and Panel602, with the same
    ''' CheckValue gate.
    ''' </summary>
    Private Sub OnComboBox2SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.SelectedIndex > -1 Then
            Dim k As Integer = ComboBox2.SelectedIndex
            Dim s As Object = ComboBox2.SelectedItem
            _selectedValue = Convert.ToInt32(s)
            CheckValue(_selectedValue)
            If _bitStatus = "true" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "this address need bit value! or "
            Else
                KeyboardInput104.Text = _selectedValue
                KeyboardInput104.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "select address by Keyboard or RBE "
            End If
        End If
    End Sub
    Private Sub OnKeyboardInput104Entered(sender As Object, e As EventArgs) Handles KeyboardInput104.EnterKeyPressed
        If KeyboardInput104.Text = _expectedText Then
            KeyboardInput105.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "select address by Keyboard or RBE "
            _statusMessage = "false"
            LogModbusAddress(KeyboardInput104.PLCAddressWriteValue.PLCAddress, KeyboardInput104.Text)
        Else
            ' Second address of the pair, derived from ComboBox2's item plus one.
            KeyboardInput105.Text = Convert.ToInt32(ComboBox2.SelectedItem) + 1
            KeyboardInput105.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "select address by Keyboard or RBE "
            _statusMessage = "false"
            LogModbusAddress(KeyboardInput104.PLCAddressWriteValue.PLCAddress, KeyboardInput104.Text)
        End If
    End Sub

    ''' <summary>
    ''' Marks segment three complete; focus stays where it is.
    ''' </summary>
    Private Sub OnPanel602Clicked(sender As Object, e As EventArgs) Handles KeyboardInput105.EnterKeyPressed
        LblText.Text = ""
        Panel602.BackColor = Color.Green
        _statusMessage = "false"
        LogModbusAddress(KeyboardInput105.PLCAddressWriteValue.PLCAddress, KeyboardInput105.Text)
    End Sub

    ''' <summary>
    ''' Writes "-1" to the BasicLabel604 and BasicLabel605 addresses on check only.
    ''' </summary>
    Private Sub OnDoubleBit2CheckedChanged(sender As Object, e As EventArgs) Handles chDoubleBit2.CheckedChanged
        If chDoubleBit2.Checked = True Then
            GetModbusTcp().Write(BasicLabel604.PLCAddressValue, "-1")
            GetModbusTcp().Write(BasicLabel605.PLCAddressValue, "-1")
        End If
    End Sub
#End Region
#Region "segmennt4"
    ''' <summary>
    ''' Segment four: ComboBox3 with KeyboardInput106 and 107 and Panel603, following the same
    ''' sequence.
    ''' </summary>
    Private Sub OnComboBox3SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        If ComboBox3.SelectedIndex > -1 Then
            Dim k As Integer = ComboBox3.SelectedIndex
            Dim s As Object = ComboBox3.SelectedItem
            _selectedValue = Convert.ToInt32(s)
            CheckValue(_selectedValue)
            If _bitStatus = "true" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "this address need bit value! or "
            Else
                KeyboardInput106.Text = _selectedValue
                KeyboardInput106.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "select address by Keyboard or RBE "
            End If
        End If
    End Sub
    Private Sub OnKeyboardInput106Entered(sender As Object, e As EventArgs) Handles KeyboardInput106.EnterKeyPressed
        If KeyboardInput106.Text = _expectedText Then
            KeyboardInput107.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "select address by Keyboard or RBE "
            _statusMessage = "false"
            LogModbusAddress(KeyboardInput106.PLCAddressWriteValue.PLCAddress, KeyboardInput106.Text)
        Else
            ' ComboBox3's item plus one becomes the pair's second address, e.g. 70 gives 71.
            KeyboardInput107.Text = Convert.ToInt32(ComboBox3.SelectedItem) + 1
            KeyboardInput107.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = "select address by Keyboard or RBE "
            _statusMessage = "false"
            LogModbusAddress(KeyboardInput106.PLCAddressWriteValue.PLCAddress, KeyboardInput106.Text)
        End If
    End Sub

    ''' <summary>
    ''' Marks segment four complete and logs KeyboardInput107's address; focus is not moved.
    ''' </summary>
    Private Sub OnPanel603Clicked(sender As Object, e As EventArgs) Handles KeyboardInput107.EnterKeyPressed
        LblText.Text = ""
        Panel603.BackColor = Color.Green
        _statusMessage = "false"
        LogModbusAddress(KeyboardInput107.PLCAddressWriteValue.PLCAddress, KeyboardInput107.Text)
    End Sub

    ''' <summary>
    ''' Writes "-1" to the BasicLabel606 and BasicLabel607 addresses on check only.
    ''' </summary>
    Private Sub OnDoubleBit3CheckedChanged(sender As Object, e As EventArgs) Handles chDoubleBit3.CheckedChanged
        If chDoubleBit3.Checked = True Then
            GetModbusTcp().Write(BasicLabel606.PLCAddressValue, "-1")
            GetModbusTcp().Write(BasicLabel607.PLCAddressValue, "-1")
        End If
    End Sub
#End Region
#Region "segmentfive"

    ''' <summary>
    ''' Segment five: ComboBox4 runs the same CheckValue gate, then puts the address into
    ''' KeyboardInput108 and focuses it.
    ''' </summary>
    Private Sub OnComboBox4SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox4.SelectedIndexChanged
        If ComboBox4.SelectedIndex > -1 Then
            Dim k As Integer = ComboBox4.SelectedIndex
            Dim s As Object = ComboBox4.SelectedItem
            _selectedValue = Convert.ToInt32(s)
            CheckValue(_selectedValue)
            If _bitStatus = "true" Then
                LblText.ForeColor = Color.Red
                LblText.Text = "this address need bit value! or "
            Else
                KeyboardInput108.Text = _selectedValue
                KeyboardInput108.Select()
                LblText.ForeColor = Color.Green
                LblText.Text = "select address by Keyboard or RBE "
            End If
        End If
    End Sub
#End Region

End Class
