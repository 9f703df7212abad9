' Handles button clicks and radio selections for a block of items on this settings form, each tied
' to a numbered slot of one row in ChannelIds and AddressList. Every handler first stores the
' item's label text in LastReadText, then calls ReadAndWritevalueForDI_AI with a mode string and a
' value taken from _onValues or _defaultValues at the slot index, and ends by calling
' ColorAnalizLableForEnOrDisOrInv for the same row. Slots 14 and 15 work on the row held in
' _primaryRowIndex, and slots 0 to 14 work on the row held in _rowIndex, which is shared with the
' rest of the partial class. Radio handlers write mode "MainDiDo" to the row's address. Button
' handlers ask ideantifyInverce for the slot's state and write "Free" or "Inverce" to the row's
' channel id.
Partial Public Class frmSetting_TCPIP
    Inherits Form

#Region "iserver reading analiz"

    ''' <summary>
    ''' Row used by the slot 14 and slot 15 handlers below as the index into both ChannelIds and
    ''' AddressList. It starts at 3 and nothing in this file changes it, so changing it moves both
    ''' the write and the recolor of those handlers to another row.
    ''' </summary>
    Dim _primaryRowIndex As Integer = 3

#End Region

#Region "irIo_Events"

    ''' <summary>
    ''' Button 63 works on slot 14 of the primary row and reads label 62. If ideantifyInverce
    ''' reports "Free", it writes "Free" with _onValues(14); for any other result it writes
    ''' "Inverce" with _defaultValues(14). The write target is the row's channel id, not its address
    ''' as in the radio handlers.
    ''' </summary>
    Private Sub RefreshPrimaryChannelSlot14(sender As Object, e As EventArgs) Handles btnInv63.Click
        LastReadText = GetLabelText(62)
        ' The test is an exact comparison with "Free", so any other string, including an empty
        ' one, takes the "Inverce" branch.
        If ideantifyInverce(ChannelIds(_primaryRowIndex), 14) = "Free" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_primaryRowIndex), "Free", _onValues(14))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_primaryRowIndex), "Inverce", _defaultValues(14))
        End If
        ' Runs after either branch. Unlike the radio handlers, it passes the row's channel id
        ' without looking at _statusText.
        ColorAnalizLableForEnOrDisOrInv(AddressList(_primaryRowIndex), ChannelIds(_primaryRowIndex), _primaryRowIndex)
    End Sub

    ''' <summary>
    ''' Radios 128 and 127 form the pair for slot 15 of the primary row, both with label 63. This
    ''' one writes _defaultValues(15) in "MainDiDo" mode to the row address, and 127 writes
    ''' _onValues(15).
    ''' </summary>
    Private Sub ApplyPrimaryChannelRadio128(sender As Object, e As EventArgs) Handles RadioButton128.CheckedChanged
        ' CheckedChanged is also raised when a radio becomes unchecked, so this guard lets only
        ' the newly selected radio of a pair write. Without it, both values would be sent and the
        ' last one would depend on event order.
        If RadioButton128.Checked Then
            LastReadText = GetLabelText(63)
            ReadAndWritevalueForDI_AI(AddressList(_primaryRowIndex), "MainDiDo", _defaultValues(15))
            ' When _statusText is exactly "TCP-IP", the row's channel id goes to the recolor call;
            ' in any other mode, including an unset status, 0 is passed in its place.
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_primaryRowIndex), ChannelIds(_primaryRowIndex), _primaryRowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_primaryRowIndex), 0, _primaryRowIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' On-value side of the slot 15 pair. Selecting 127 sends _onValues(15) and selecting 128 sends
    ''' _defaultValues(15), so the two radios only ever write these two values.
    ''' </summary>
    Private Sub ApplyPrimaryChannelRadio127(sender As Object, e As EventArgs) Handles RadioButton127.CheckedChanged
        If RadioButton127.Checked Then
            LastReadText = GetLabelText(63)
            ReadAndWritevalueForDI_AI(AddressList(_primaryRowIndex), "MainDiDo", _onValues(15))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_primaryRowIndex), ChannelIds(_primaryRowIndex), _primaryRowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_primaryRowIndex), 0, _primaryRowIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Button 64 works on slot 15 of the primary row with label 63. It follows the same rule as
    ''' button 63: "Free" leads to the on value, and anything else leads to "Inverce" with the
    ''' default value.
    ''' </summary>
    Private Sub RefreshPrimaryChannelSlot15(sender As Object, e As EventArgs) Handles btnInv64.Click
        LastReadText = GetLabelText(63)
        ' The second argument of ideantifyInverce is the slot number, and it matches the array
        ' index used in both branches below (15 here).
        If ideantifyInverce(ChannelIds(_primaryRowIndex), 15) = "Free" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_primaryRowIndex), "Free", _onValues(15))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_primaryRowIndex), "Inverce", _defaultValues(15))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_primaryRowIndex), ChannelIds(_primaryRowIndex), _primaryRowIndex)
    End Sub

    ''' <summary>
    ''' First handler on the _rowIndex row, for slot 0 with label 64. From here on, the label index
    ''' is the slot plus 64; for example, slot 5 reads label 69. Even-numbered radios send the
    ''' default value.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio130(sender As Object, e As EventArgs) Handles RadioButton130.CheckedChanged
        If RadioButton130.Checked Then
            LastReadText = GetLabelText(64)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _defaultValues(0))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Radio 129 sends _onValues(0) for slot 0. In each secondary pair, the odd radio is the on
    ''' side and the even radio the default side.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio129(sender As Object, e As EventArgs) Handles RadioButton129.CheckedChanged
        If RadioButton129.Checked Then
            LastReadText = GetLabelText(64)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _onValues(0))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Button 65 works on slot 0 of _rowIndex. Subtracting 65 from a secondary button's number
    ''' gives its slot, so btnInv70 is slot 5 and btnInv78 is slot 13.
    ''' </summary>
    Private Sub RefreshSecondaryChannelSlot0(sender As Object, e As EventArgs) Handles btnInv65.Click
        LastReadText = GetLabelText(64)
        If ideantifyInverce(ChannelIds(_rowIndex), 0) = "Free" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Free", _onValues(0))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Inverce", _defaultValues(0))
        End If
        ' The recolor call gets the same row index that was used for the write, so the write and
        ' the repaint stay on one row.
        ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
    End Sub

    ''' <summary>
    ''' Radio 132 works on slot 1 with the default value. A secondary radio's slot is its number
    ''' minus 130, halved and rounded down: (132 - 130) / 2 = 1, and (131 - 130) / 2 rounds down to
    ''' 0 for radio 131's pair partner check, giving slot 1 when computed as (131 - 129) / 2.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio132(sender As Object, e As EventArgs) Handles RadioButton132.CheckedChanged
        If RadioButton132.Checked Then
            LastReadText = GetLabelText(65)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _defaultValues(1))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Radio 131 is the on side for slot 1: (131 - 129) / 2 = 1, so it sends _onValues(1) and reads
    ''' label 65.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio131(sender As Object, e As EventArgs) Handles RadioButton131.CheckedChanged
        If RadioButton131.Checked Then
            LastReadText = GetLabelText(65)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _onValues(1))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Button 66 works on slot 1 and reads label 65. The slot number is passed twice: once to
    ''' ideantifyInverce and once as the array index, and both must change together.
    ''' </summary>
    Private Sub RefreshSecondaryChannelSlot1(sender As Object, e As EventArgs) Handles btnInv66.Click
        LastReadText = GetLabelText(65)
        If ideantifyInverce(ChannelIds(_rowIndex), 1) = "Free" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Free", _onValues(1))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Inverce", _defaultValues(1))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
    End Sub

    ''' <summary>
    ''' Radio 134 works on slot 2 with the default value and label 66; (134 - 130) / 2 = 2.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio134(sender As Object, e As EventArgs) Handles RadioButton134.CheckedChanged
        If RadioButton134.Checked Then
            LastReadText = GetLabelText(66)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _defaultValues(2))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Radio 133 is the on side for slot 2 and sends _onValues(2) to AddressList(_rowIndex).
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio133(sender As Object, e As EventArgs) Handles RadioButton133.CheckedChanged
        If RadioButton133.Checked Then
            LastReadText = GetLabelText(66)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _onValues(2))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Button 67 works on slot 2 with label 66. If ideantifyInverce does not return exactly "Free",
    ''' it sends "Inverce" with _defaultValues(2).
    ''' </summary>
    Private Sub RefreshSecondaryChannelSlot2(sender As Object, e As EventArgs) Handles btnInv67.Click
        LastReadText = GetLabelText(66)
        If ideantifyInverce(ChannelIds(_rowIndex), 2) = "Free" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Free", _onValues(2))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Inverce", _defaultValues(2))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
    End Sub

    ''' <summary>
    ''' Radio 136 works on slot 3 with the default value and label 67.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio136(sender As Object, e As EventArgs) Handles RadioButton136.CheckedChanged
        If RadioButton136.Checked Then
            LastReadText = GetLabelText(67)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _defaultValues(3))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Radio 135 sends _onValues(3). Its recolor call depends on _statusText in the same way as its
    ''' partner 136.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio135(sender As Object, e As EventArgs) Handles RadioButton135.CheckedChanged
        If RadioButton135.Checked Then
            LastReadText = GetLabelText(67)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _onValues(3))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Button 68 works on slot 3 with label 67. Like every button handler in this file, it recolors
    ''' with the channel id whatever _statusText holds.
    ''' </summary>
    Private Sub RefreshSecondaryChannelSlot3(sender As Object, e As EventArgs) Handles btnInv68.Click
        LastReadText = GetLabelText(67)
        If ideantifyInverce(ChannelIds(_rowIndex), 3) = "Free" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Free", _onValues(3))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Inverce", _defaultValues(3))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
    End Sub

    ''' <summary>
    ''' Radio 138 works on slot 4 with the default value; 64 + 4 gives label 68.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio138(sender As Object, e As EventArgs) Handles RadioButton138.CheckedChanged
        If RadioButton138.Checked Then
            LastReadText = GetLabelText(68)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _defaultValues(4))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Radio 137 is the on side of slot 4.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio137(sender As Object, e As EventArgs) Handles RadioButton137.CheckedChanged
        If RadioButton137.Checked Then
            LastReadText = GetLabelText(68)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _onValues(4))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Button 69 works on slot 4; 69 - 65 = 4.
    ''' </summary>
    Private Sub RefreshSecondaryChannelSlot4(sender As Object, e As EventArgs) Handles btnInv69.Click
        LastReadText = GetLabelText(68)
        If ideantifyInverce(ChannelIds(_rowIndex), 4) = "Free" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Free", _onValues(4))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Inverce", _defaultValues(4))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
    End Sub

    ''' <summary>
    ''' Radio 140 works on slot 5 with the default value and label 69; (140 - 130) / 2 = 5.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio140(sender As Object, e As EventArgs) Handles RadioButton140.CheckedChanged
        If RadioButton140.Checked Then
            LastReadText = GetLabelText(69)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _defaultValues(5))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Radio 139 sends _onValues(5) to the address of the _rowIndex row.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio139(sender As Object, e As EventArgs) Handles RadioButton139.CheckedChanged
        If RadioButton139.Checked Then
            LastReadText = GetLabelText(69)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _onValues(5))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Button 70 works on slot 5 and reads label 69, the same label as radios 139 and 140.
    ''' </summary>
    Private Sub RefreshSecondaryChannelSlot5(sender As Object, e As EventArgs) Handles btnInv70.Click
        LastReadText = GetLabelText(69)
        If ideantifyInverce(ChannelIds(_rowIndex), 5) = "Free" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Free", _onValues(5))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Inverce", _defaultValues(5))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
    End Sub

    ''' <summary>
    ''' Radio 142 works on slot 6 with the default value and label 70.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio142(sender As Object, e As EventArgs) Handles RadioButton142.CheckedChanged
        If RadioButton142.Checked Then
            LastReadText = GetLabelText(70)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _defaultValues(6))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Radio 141 is the on side of slot 6.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio141(sender As Object, e As EventArgs) Handles RadioButton141.CheckedChanged
        If RadioButton141.Checked Then
            LastReadText = GetLabelText(70)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _onValues(6))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Items 70 to 78 (row 4, bits 6 to 14) on _rowIndex, in the form of the handlers above; the
    ''' label index is the item number.
    ''' </summary>
    Private Sub RefreshSecondaryChannelSlot6(sender As Object, e As EventArgs) Handles btnInv71.Click
        ' The label index 70 matches the one used by radios 141 and 142, which share slot 6 with
        ' this button.
        LastReadText = GetLabelText(70)
        If ideantifyInverce(ChannelIds(_rowIndex), 6) = "Free" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Free", _onValues(6))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Inverce", _defaultValues(6))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
    End Sub
    ''' <summary>
    ''' Button 72 works on slot 7 with label 71; 72 - 65 = 7.
    ''' </summary>
    Private Sub RefreshSecondaryChannelSlot7(sender As Object, e As EventArgs) Handles btnInv72.Click
        LastReadText = GetLabelText(71)
        If ideantifyInverce(ChannelIds(_rowIndex), 7) = "Free" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Free", _onValues(7))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Inverce", _defaultValues(7))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
    End Sub
    ''' <summary>
    ''' Radio 144 works on slot 7 with the default value; (144 - 130) / 2 = 7.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio144(sender As Object, e As EventArgs) Handles RadioButton144.CheckedChanged
        If RadioButton144.Checked Then
            LastReadText = GetLabelText(71)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _defaultValues(7))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Radio 143 sends _onValues(7), the same array entry the slot 7 button uses in its "Free"
    ''' branch.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio143(sender As Object, e As EventArgs) Handles RadioButton143.CheckedChanged
        If RadioButton143.Checked Then
            LastReadText = GetLabelText(71)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _onValues(7))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Button 73 works on slot 8 with label 72.
    ''' </summary>
    Private Sub RefreshSecondaryChannelSlot8(sender As Object, e As EventArgs) Handles btnInv73.Click
        LastReadText = GetLabelText(72)
        If ideantifyInverce(ChannelIds(_rowIndex), 8) = "Free" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Free", _onValues(8))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Inverce", _defaultValues(8))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
    End Sub
    ''' <summary>
    ''' Radio 146 works on slot 8 with the default value; (146 - 130) / 2 = 8 and 64 + 8 = 72.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio146(sender As Object, e As EventArgs) Handles RadioButton146.CheckedChanged
        If RadioButton146.Checked Then
            LastReadText = GetLabelText(72)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _defaultValues(8))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Radio 145 is the on side of slot 8.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio145(sender As Object, e As EventArgs) Handles RadioButton145.CheckedChanged
        If RadioButton145.Checked Then
            LastReadText = GetLabelText(72)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _onValues(8))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Button 74 works on slot 9 with label 73. Its write goes to ChannelIds(_rowIndex), while its
    ''' recolor gets both the address and the channel id.
    ''' </summary>
    Private Sub RefreshSecondaryChannelSlot9(sender As Object, e As EventArgs) Handles btnInv74.Click
        LastReadText = GetLabelText(73)
        If ideantifyInverce(ChannelIds(_rowIndex), 9) = "Free" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Free", _onValues(9))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Inverce", _defaultValues(9))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
    End Sub
    ''' <summary>
    ''' Radio 148 works on slot 9 with the default value and label 73.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio148(sender As Object, e As EventArgs) Handles RadioButton148.CheckedChanged
        If RadioButton148.Checked Then
            LastReadText = GetLabelText(73)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _defaultValues(9))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Radio 147 sends _onValues(9).
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio147(sender As Object, e As EventArgs) Handles RadioButton147.CheckedChanged
        If RadioButton147.Checked Then
            LastReadText = GetLabelText(73)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _onValues(9))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Button 75 works on slot 10 with label 74; 75 - 65 = 10.
    ''' </summary>
    Private Sub RefreshSecondaryChannelSlot10(sender As Object, e As EventArgs) Handles btnInv75.Click
        LastReadText = GetLabelText(74)
        If ideantifyInverce(ChannelIds(_rowIndex), 10) = "Free" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Free", _onValues(10))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Inverce", _defaultValues(10))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
    End Sub
    ''' <summary>
    ''' Radio 150 works on slot 10 with the default value; (150 - 130) / 2 = 10.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio150(sender As Object, e As EventArgs) Handles RadioButton150.CheckedChanged
        If RadioButton150.Checked Then
            LastReadText = GetLabelText(74)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _defaultValues(10))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Radio 149 is the on side of slot 10. When the mode is not "TCP-IP", it recolors with 0 as
    ''' the second argument.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio149(sender As Object, e As EventArgs) Handles RadioButton149.CheckedChanged
        If RadioButton149.Checked Then
            LastReadText = GetLabelText(74)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _onValues(10))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Button 76 works on slot 11 with label 75.
    ''' </summary>
    Private Sub RefreshSecondaryChannelSlot11(sender As Object, e As EventArgs) Handles btnInv76.Click
        LastReadText = GetLabelText(75)
        If ideantifyInverce(ChannelIds(_rowIndex), 11) = "Free" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Free", _onValues(11))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Inverce", _defaultValues(11))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
    End Sub
    ''' <summary>
    ''' Radio 152 works on slot 11 with the default value and label 75.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio152(sender As Object, e As EventArgs) Handles RadioButton152.CheckedChanged
        If RadioButton152.Checked Then
            LastReadText = GetLabelText(75)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _defaultValues(11))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Radio 151 sends _onValues(11).
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio151(sender As Object, e As EventArgs) Handles RadioButton151.CheckedChanged
        If RadioButton151.Checked Then
            LastReadText = GetLabelText(75)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _onValues(11))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Button 77 works on slot 12 with label 76.
    ''' </summary>
    Private Sub RefreshSecondaryChannelSlot12(sender As Object, e As EventArgs) Handles btnInv77.Click
        LastReadText = GetLabelText(76)
        If ideantifyInverce(ChannelIds(_rowIndex), 12) = "Free" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Free", _onValues(12))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Inverce", _defaultValues(12))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
    End Sub
    ''' <summary>
    ''' Radio 154 works on slot 12 with the default value; (154 - 130) / 2 = 12.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio154(sender As Object, e As EventArgs) Handles RadioButton154.CheckedChanged
        If RadioButton154.Checked Then
            LastReadText = GetLabelText(76)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _defaultValues(12))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Radio 153 is the on side of slot 12.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio153(sender As Object, e As EventArgs) Handles RadioButton153.CheckedChanged
        If RadioButton153.Checked Then
            LastReadText = GetLabelText(76)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _onValues(12))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Button 78 works on slot 13 with label 77 and is the last button in this block; 78 - 65 = 13.
    ''' </summary>
    Private Sub RefreshSecondaryChannelSlot13(sender As Object, e As EventArgs) Handles btnInv78.Click
        LastReadText = GetLabelText(77)
        If ideantifyInverce(ChannelIds(_rowIndex), 13) = "Free" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Free", _onValues(13))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_rowIndex), "Inverce", _defaultValues(13))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
    End Sub
    ''' <summary>
    ''' Radio 156 works on slot 13 with the default value and label 77.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio156(sender As Object, e As EventArgs) Handles RadioButton156.CheckedChanged
        If RadioButton156.Checked Then
            LastReadText = GetLabelText(77)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _defaultValues(13))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Radio 155 sends _onValues(13).
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio155(sender As Object, e As EventArgs) Handles RadioButton155.CheckedChanged
        If RadioButton155.Checked Then
            LastReadText = GetLabelText(77)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _onValues(13))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Radio 158 works on slot 14 of the _rowIndex row with label 78; (158 - 130) / 2 = 14. This is
    ''' the same slot number that button 63 and radios 127 and 128 use on the _primaryRowIndex row,
    ''' and the two are told apart only by the row index.
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio158(sender As Object, e As EventArgs) Handles RadioButton158.CheckedChanged
        If RadioButton158.Checked Then
            LastReadText = GetLabelText(78)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _defaultValues(14))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Radio 157 is the on side of slot 14 on _rowIndex. It sends _onValues(14), the same array
    ''' entry button 63 uses for the primary row, but to AddressList(_rowIndex).
    ''' </summary>
    Private Sub ApplySecondaryChannelRadio157(sender As Object, e As EventArgs) Handles RadioButton157.CheckedChanged
        If RadioButton157.Checked Then
            LastReadText = GetLabelText(78)
            ReadAndWritevalueForDI_AI(AddressList(_rowIndex), "MainDiDo", _onValues(14))
            If _statusText = "TCP-IP" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), ChannelIds(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub

#End Region

End Class
