' Handles operator actions on a channel settings form: invert buttons and low/high radio pairs for
' slots 9 through 15, a bit-selection chain, and a double-bit reset. Each slot handler stores a
' label text in _statusText, writes through ReadAndWritevalueForDI_AI for the channel at
' ActiveIndex, then repaints its status label through ColorAnalizLableForEnOrDisOrInv. The bit
' chain runs ComboBox0, then KeyboardInput100, then KeyboardInput101, then ComboBox1. A combo
' choice is first checked against the values shown in 25 labels, and each Enter logs the written
' PLC address and text. All handlers read ActiveIndex, _channelAddresses and _channelCodes, which
' this class shares with its other parts.
Imports MfgControl.AdvancedHMI.Drivers.Modbus


Partial Public Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Last integer picked in ComboBox0, set by HandleComboSelection and copied into
    ''' KeyboardInput100 when no label already holds it.
    ''' </summary>
    Dim _selectedValue As Integer
    ''' <summary>
    ''' Result of ideantifyInverce that sends an invert button down its normal/high branch. It is
    ''' also passed on as the mode argument of that write.
    ''' </summary>
    Private Const LabelNormalStatus As String = "$Lang[LabelNormalStatus]"
    ''' <summary>
    ''' Mode argument passed on the invert/low branch, which the invert buttons take for any result
    ''' other than LabelNormalStatus.
    ''' </summary>
    Private Const LabelInvertStatus As String = "$Lang[LabelInvertStatus]"
    ''' <summary>
    ''' Invert buttons are offset from their slots: btnInv106 drives slot 9 with label 105. In
    ''' general btnInv(n) uses slot n−97 and label n−1, so btnInv108 gives slot 11 and label 107.
    ''' </summary>
    Private Sub UpdateSlot9(sender As Object, e As EventArgs) Handles btnInv106.Click
        _statusText = GetLabelText(105)
        ' Only an exact match with LabelNormalStatus picks HighValues(9). Every other answer,
        ' including an unexpected one, takes the invert branch with LowValues(9).
        If ideantifyInverce(_channelCodes.Item(ActiveIndex), 9) = LabelNormalStatus Then
            ' The invert buttons pass the channel code as the first argument, where the radio
            ' handlers pass the channel address.
            ReadAndWritevalueForDI_AI(_channelCodes.Item(ActiveIndex), LabelNormalStatus, HighValues(9))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes.Item(ActiveIndex), LabelInvertStatus, LowValues(9))
        End If
        ' The repaint runs after either branch, so it always follows the write.
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), _channelCodes.Item(ActiveIndex), ActiveIndex)
    End Sub
    ''' <summary>
    ''' CheckedChanged fires for the button being cleared as well as the one being selected. The
    ''' Checked guard means only the newly selected radio of a pair writes. The low option sends
    ''' 12874 with LowValues(slot), and its high partner sends 12882 with HighValues(slot).
    ''' </summary>
    Private Sub SetSlot10LowOption(sender As Object, e As EventArgs) Handles RadioButton214.CheckedChanged
        If RadioButton214.Checked Then
            _statusText = GetLabelText(106)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(ActiveIndex), 12874, LowValues(10))
            ' When _statusText2 equals this literal, the repaint gets the channel code. Otherwise
            ' it gets 0 in its place.
            If _statusText2 = "ديجيتالي" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), _channelCodes.Item(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' High half of the slot 10 pair. Across slots 10 to 15, the odd radio (213, 215 … 223) is high
    ''' and the even one (214, 216 … 224) is low.
    ''' </summary>
    Private Sub SetSlot10HighOption(sender As Object, e As EventArgs) Handles RadioButton213.CheckedChanged
        If RadioButton213.Checked Then
            _statusText = GetLabelText(106)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(ActiveIndex), 12882, HighValues(10))
            If _statusText2 = "ديجيتالي" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), _channelCodes.Item(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), 0, ActiveIndex)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same flow as UpdateSlot9, using slot 10 and label 106.
    ''' </summary>
    Private Sub UpdateSlot10(sender As Object, e As EventArgs) Handles btnInv107.Click
        _statusText = GetLabelText(106)
        If ideantifyInverce(_channelCodes.Item(ActiveIndex), 10) = LabelNormalStatus Then
            ReadAndWritevalueForDI_AI(_channelCodes.Item(ActiveIndex), LabelNormalStatus, HighValues(10))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes.Item(ActiveIndex), LabelInvertStatus, LowValues(10))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), _channelCodes.Item(ActiveIndex), ActiveIndex)
    End Sub
    ''' <summary>
    ''' Slot 11 low option. The label index is always the slot number plus 96, here 107.
    ''' </summary>
    Private Sub SetSlot11LowOption(sender As Object, e As EventArgs) Handles RadioButton216.CheckedChanged
        If RadioButton216.Checked Then
            _statusText = GetLabelText(107)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(ActiveIndex), 12874, LowValues(11))
            If _statusText2 = "ديجيتالي" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), _channelCodes.Item(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    Private Sub SetSlot11HighOption(sender As Object, e As EventArgs) Handles RadioButton215.CheckedChanged
        If RadioButton215.Checked Then
            _statusText = GetLabelText(107)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(ActiveIndex), 12882, HighValues(11))
            If _statusText2 = "ديجيتالي" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), _channelCodes.Item(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot 11 invert. btnInv108 minus 97 gives 11.
    ''' </summary>
    Private Sub UpdateSlot11(sender As Object, e As EventArgs) Handles btnInv108.Click
        _statusText = GetLabelText(107)
        If ideantifyInverce(_channelCodes.Item(ActiveIndex), 11) = LabelNormalStatus Then
            ReadAndWritevalueForDI_AI(_channelCodes.Item(ActiveIndex), LabelNormalStatus, HighValues(11))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes.Item(ActiveIndex), LabelInvertStatus, LowValues(11))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), _channelCodes.Item(ActiveIndex), ActiveIndex)
    End Sub
    ''' <summary>
    ''' Slot 12 low option, label 108.
    ''' </summary>
    Private Sub SetSlot12LowOption(sender As Object, e As EventArgs) Handles RadioButton218.CheckedChanged
        If RadioButton218.Checked Then
            _statusText = GetLabelText(108)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(ActiveIndex), 12874, LowValues(12))
            If _statusText2 = "ديجيتالي" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), _channelCodes.Item(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    Private Sub SetSlot12HighOption(sender As Object, e As EventArgs) Handles RadioButton217.CheckedChanged
        If RadioButton217.Checked Then
            _statusText = GetLabelText(108)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(ActiveIndex), 12882, HighValues(12))
            If _statusText2 = "ديجيتالي" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), _channelCodes.Item(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot 12 invert, label 108.
    ''' </summary>
    Private Sub UpdateSlot12(sender As Object, e As EventArgs) Handles btnInv109.Click
        _statusText = GetLabelText(108)
        If ideantifyInverce(_channelCodes.Item(ActiveIndex), 12) = LabelNormalStatus Then
            ReadAndWritevalueForDI_AI(_channelCodes.Item(ActiveIndex), LabelNormalStatus, HighValues(12))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes.Item(ActiveIndex), LabelInvertStatus, LowValues(12))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), _channelCodes.Item(ActiveIndex), ActiveIndex)
    End Sub
    ''' <summary>
    ''' Slot 13 low option. The value array index must match the slot used by btnInv110 below.
    ''' </summary>
    Private Sub SetSlot13LowOption(sender As Object, e As EventArgs) Handles RadioButton220.CheckedChanged
        If RadioButton220.Checked Then
            _statusText = GetLabelText(109)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(ActiveIndex), 12874, LowValues(13))
            If _statusText2 = "ديجيتالي" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), _channelCodes.Item(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    Private Sub SetSlot13HighOption(sender As Object, e As EventArgs) Handles RadioButton219.CheckedChanged
        If RadioButton219.Checked Then
            _statusText = GetLabelText(109)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(ActiveIndex), 12882, HighValues(13))
            If _statusText2 = "ديجيتالي" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), _channelCodes.Item(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), 0, ActiveIndex)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Slot 13 invert, label 109.
    ''' </summary>
    Private Sub UpdateSlot13(sender As Object, e As EventArgs) Handles btnInv110.Click
        _statusText = GetLabelText(109)
        If ideantifyInverce(_channelCodes.Item(ActiveIndex), 13) = LabelNormalStatus Then
            ReadAndWritevalueForDI_AI(_channelCodes.Item(ActiveIndex), LabelNormalStatus, HighValues(13))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes.Item(ActiveIndex), LabelInvertStatus, LowValues(13))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), _channelCodes.Item(ActiveIndex), ActiveIndex)
    End Sub
    ''' <summary>
    ''' Slot 14 low option, label 110.
    ''' </summary>
    Private Sub SetSlot14LowOption(sender As Object, e As EventArgs) Handles RadioButton222.CheckedChanged
        If RadioButton222.Checked Then
            _statusText = GetLabelText(110)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(ActiveIndex), 12874, LowValues(14))
            If _statusText2 = "ديجيتالي" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), _channelCodes.Item(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    Private Sub SetSlot14HighOption(sender As Object, e As EventArgs) Handles RadioButton221.CheckedChanged
        If RadioButton221.Checked Then
            _statusText = GetLabelText(110)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(ActiveIndex), 12882, HighValues(14))
            If _statusText2 = "ديجيتالي" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), _channelCodes.Item(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot 14 invert, label 110.
    ''' </summary>
    Private Sub UpdateSlot14(sender As Object, e As EventArgs) Handles btnInv111.Click
        _statusText = GetLabelText(110)
        If ideantifyInverce(_channelCodes.Item(ActiveIndex), 14) = LabelNormalStatus Then
            ReadAndWritevalueForDI_AI(_channelCodes.Item(ActiveIndex), LabelNormalStatus, HighValues(14))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes.Item(ActiveIndex), LabelInvertStatus, LowValues(14))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), _channelCodes.Item(ActiveIndex), ActiveIndex)
    End Sub
    ''' <summary>
    ''' Slot 15 low option, label 111. This is the last slot handled here.
    ''' </summary>
    Private Sub SetSlot15LowOption(sender As Object, e As EventArgs) Handles RadioButton224.CheckedChanged
        If RadioButton224.Checked Then
            _statusText = GetLabelText(111)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(ActiveIndex), 12874, LowValues(15))
            If _statusText2 = "ديجيتالي" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), _channelCodes.Item(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    Private Sub SetSlot15HighOption(sender As Object, e As EventArgs) Handles RadioButton223.CheckedChanged
        If RadioButton223.Checked Then
            _statusText = GetLabelText(111)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(ActiveIndex), 12882, HighValues(15))
            If _statusText2 = "ديجيتالي" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), _channelCodes.Item(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), 0, ActiveIndex)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Slot 15 invert. btnInv112 is the highest button wired in this part of the class.
    ''' </summary>
    Private Sub UpdateSlot15(sender As Object, e As EventArgs) Handles btnInv112.Click
        _statusText = GetLabelText(111)
        If ideantifyInverce(_channelCodes.Item(ActiveIndex), 15) = LabelNormalStatus Then
            ReadAndWritevalueForDI_AI(_channelCodes.Item(ActiveIndex), LabelNormalStatus, HighValues(15))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes.Item(ActiveIndex), LabelInvertStatus, LowValues(15))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(ActiveIndex), _channelCodes.Item(ActiveIndex), ActiveIndex)
    End Sub
    ''' <summary>
    ''' Flag written by CheckValue as the text "true" or "false" rather than a Boolean. It is only
    ''' meaningful right after a CheckValue call, and HandleComboSelection reads it at that point.
    ''' </summary>
    Dim bit_for_check_valueitem As String
    ''' <summary>
    ''' Resets the flag to "true" on each call, then sets it to "false" if any listed label
    ''' currently shows the given value. The outcome is a fresh duplicate check every time.
    ''' </summary>
    Public Sub CheckValue(bit As Integer)
        bit_for_check_valueitem = "true"
        ' The array holds 25 labels: 600, 602, 604, 606 and 607, then the even numbers 608 to 646.
        ' Adding or removing a label here changes which bits count as taken.
        Dim AnyLevelAllControls() As AdvancedHMIControls.BasicLabel = {BasicLabel600, BasicLabel602, BasicLabel604, BasicLabel606, BasicLabel607, BasicLabel608, BasicLabel610, BasicLabel612, BasicLabel614, BasicLabel616, BasicLabel618, BasicLabel620, BasicLabel622, BasicLabel624, BasicLabel626, BasicLabel628, BasicLabel630, BasicLabel632, BasicLabel634, BasicLabel636, BasicLabel638, BasicLabel640, _
        BasicLabel642, BasicLabel644, BasicLabel646}
        ' The loop has no early exit. It checks every label, but the result is the same as
        ' stopping at the first match.
        For i As Integer = 0 To AnyLevelAllControls.Length - 1
            ' Convert.ToInt32 throws FormatException if a label's Value is not numeric. For
            ' example, bit 5 with BasicLabel610 showing 5 sets the flag to "false".
            If (bit) = (Convert.ToInt32(AnyLevelAllControls(i).Value)) Then
                bit_for_check_valueitem = "false"
            End If
        Next
    End Sub

    Private Sub HandleComboSelection(sender As Object, e As EventArgs) Handles ComboBox0.SelectedIndexChanged
        ' SelectedIndexChanged also fires when the selection is cleared to −1. The guard skips
        ' that case, so Convert and CheckValue run only on a real item.
        If ComboBox0.SelectedIndex > -1 Then
            Dim inx As Integer = ComboBox0.SelectedIndex
            Dim value As Object = ComboBox0.SelectedItem
            ' _selectedValue is kept even when the bit turns out to be taken.
            _selectedValue = Convert.ToInt32(value)
            ' CheckValue must run before the flag is read on the next line, because the flag still
            ' holds the previous call's result until then.
            CheckValue(_selectedValue)
            If (bit_for_check_valueitem = "false") Then
                LblText.ForeColor = Color.Red
                LblText.Text = ("بيت حدد تكرار شده است")
            Else
                ' The integer is converted to text implicitly. Focus then moves to
                ' KeyboardInput100, so the operator can press Enter to continue the chain.
                KeyboardInput100.Text = _selectedValue
                KeyboardInput100.Select()

                LblText.ForeColor = Color.Green
                LblText.Text = ("بيت حدد مي توانيد تنظيم شود")
            End If
        End If
    End Sub
    Private Sub ApplyKeyboardInput100(sender As Object, e As EventArgs) Handles KeyboardInput100.EnterKeyPressed
        ' When the text matches _expectedText, focus moves on without prefilling KeyboardInput101.
        ' Any other text takes the prefill branch below.
        If (KeyboardInput100.Text = _expectedText) Then
            KeyboardInput101.Select()

            LblText.ForeColor = Color.Green
            LblText.Text = ("بيت حدد مي توانيد تنظيم شود")
            _lastStatus = "true"

            ' Both branches log the same KeyboardInput100 address and text, and both set
            ' _lastStatus to "true".
            LogAddressValue(KeyboardInput100.PLCAddressWriteValue.PLCAddress, KeyboardInput100.Text)

        Else
            ' This prefills the next address one above the combo choice. For example, a selection
            ' of 7 gives 8. With no selection made yet, this gives 1.
            KeyboardInput101.Text = Convert.ToInt32(ComboBox0.SelectedItem) + 1
            KeyboardInput101.Select()
            LblText.ForeColor = Color.Green
            LblText.Text = ("بيت حدد مي توانيد تنظيم شود")
            _lastStatus = "true"

            LogAddressValue(KeyboardInput100.PLCAddressWriteValue.PLCAddress, KeyboardInput100.Text)
        End If
    End Sub
    ''' <summary>
    ''' Last step of the chain. It clears the message, turns Panel600 green, moves focus to
    ''' ComboBox1, and logs the address and text of KeyboardInput101.
    ''' </summary>
    Private Sub ResetPanelAndApplyInput101(sender As Object, e As EventArgs) Handles KeyboardInput101.EnterKeyPressed
        LblText.Text = ""
        Panel600.BackColor = Color.Green
        ComboBox1.Select()
        _lastStatus = "true"

        LogAddressValue(KeyboardInput101.PLCAddressWriteValue.PLCAddress, KeyboardInput101.Text)

    End Sub

    ''' <summary>
    ''' Acts only when the box becomes checked; unchecking writes nothing. It writes −1 to the PLC
    ''' addresses bound to BasicLabel600 and BasicLabel601 through the Modbus RTU driver.
    ''' </summary>
    Private Sub WriteDoubleBitReset(sender As Object, e As EventArgs) Handles chDoubleBit0.CheckedChanged
        If chDoubleBit0.Checked Then
            ' GetModbusRtu is called once per write, and its result is cast to ModbusBase to reach
            ' Write. The two writes are separate calls, so the second still runs only if the first
            ' returns without throwing.
            CType(GetModbusRtu(), ModbusBase).Write(BasicLabel600.PLCAddressValue, -1)
            CType(GetModbusRtu(), ModbusBase).Write(BasicLabel601.PLCAddressValue, -1)
        End If

    End Sub

End Class
