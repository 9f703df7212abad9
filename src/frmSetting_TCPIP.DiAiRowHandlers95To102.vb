' Handles the inversion buttons btnInv95 to btnInv102 and the paired radio buttons 191 to 206,
' each tied to one DI/AI slot in a channel group of the form. Every handler first copies a label
' caption into the shared LastReadText and then calls ReadAndWritevalueForDI_AI with a value taken
' from _onValues or _defaultValues at the slot index. Finally it calls
' ColorAnalizLableForEnOrDisOrInv to recolour that group's labels. Slots 14 and 15 use
' GroupIndex1, and slots 0 to 6 use GroupIndex2, so both indexes must be valid positions in
' ChannelIds and AddressList before any of these events fire.
Partial Public Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Position in ChannelIds and AddressList used by the slot 14 and 15 handlers below. If it is
    ''' changed, those handlers read and recolour a different group.
    ''' </summary>
    Dim GroupIndex1 As Integer = 5

    ''' <summary>
    ''' Toggles slot 14 of GroupIndex1. ideantifyInverce is given the group's channel id and bit 14,
    ''' and its string result picks between two writes. It sets label 94, which is the button number
    ''' minus one, the same offset used by every button in this file.
    ''' </summary>
    Private Sub ApplySelectedChannel14(ByVal e As Object, ByVal o As EventArgs) Handles btnInv95.Click
        LastReadText = GetLabelText(94)
        ' Only the 1258 result leads to the _onValues write. Any other result, including an
        ' unexpected string, falls through to the string-68 write with the default value.
        If ideantifyInverce(ChannelIds.Item(GroupIndex1), 14) = StringTable.GetString(1258) Then
            ' The button handlers pass ChannelIds.Item as the first argument of
            ' ReadAndWritevalueForDI_AI, while the radio handlers pass AddressList.Item. Keep that
            ' distinction if these calls are rewritten.
            ReadAndWritevalueForDI_AI(ChannelIds.Item(GroupIndex1), StringTable.GetString(1258), _onValues(14))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(GroupIndex1), StringTable.GetString(68), _defaultValues(14))
        End If
        ' The recolour runs whichever branch was taken, and it always receives the real channel
        ' id. This differs from the radio handlers, which may pass 0.
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex1), ChannelIds.Item(GroupIndex1), GroupIndex1)
    End Sub
    ''' <summary>
    ''' First of a radio pair for slot 15. It shares label 95 with RadioButton191 and btnInv96, so
    ''' all three controls write the same slot in GroupIndex1.
    ''' </summary>
    Private Sub OnRadioButton192Changed(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton192.CheckedChanged
        ' CheckedChanged fires both on the button being cleared and on its partner being set. This
        ' guard makes sure a switch within the pair performs exactly one write, by the newly
        ' checked button.
        If RadioButton192.Checked Then
            LastReadText = GetLabelText(95)

            ' The even-numbered radio in each pair writes the string-12874 entry with the slot's
            ' value from _defaultValues. Its odd-numbered partner writes entry 12882 with
            ' _onValues.
            ReadAndWritevalueForDI_AI(AddressList.Item(GroupIndex1), StringTable.GetString(12874), _defaultValues(15))
            ' _statusText is a shared field read right after the write, so this test sees whatever
            ' the write call left in it. Only a match with entry 30698 passes the real channel id
            ' to the recolour.
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex1), ChannelIds.Item(GroupIndex1), GroupIndex1)
            Else
                ' When the status does not match, the recolour receives channel 0 instead of the
                ' group's channel id, while keeping the same address and group index.
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex1), 0, GroupIndex1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Counterpart of RadioButton192 for slot 15, writing the _onValues entry. Apart from that, the
    ''' steps and the status-dependent recolour are identical.
    ''' </summary>
    Private Sub OnRadioButton191Changed(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton191.CheckedChanged
        If RadioButton191.Checked Then
            LastReadText = GetLabelText(95)

            ' String 12882 together with _onValues(15) is the on side of this pair. RadioButton192
            ' above writes 12874 with _defaultValues(15).
            ReadAndWritevalueForDI_AI(AddressList.Item(GroupIndex1), StringTable.GetString(12882), _onValues(15))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex1), ChannelIds.Item(GroupIndex1), GroupIndex1)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex1), 0, GroupIndex1)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Button for slot 15 of GroupIndex1, following the same decide, write and recolour sequence as
    ''' btnInv95. Here both bit 15 and _onValues/_defaultValues(15) use the slot number.
    ''' </summary>
    Private Sub ApplySelectedChannel15(ByVal e As Object, ByVal o As EventArgs) Handles btnInv96.Click
        LastReadText = GetLabelText(95)

        ' The bit number given to ideantifyInverce and the array index in the write below must
        ' match. For example, 15 here pairs with index 15 in both arrays.
        If ideantifyInverce(ChannelIds.Item(GroupIndex1), 15) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(GroupIndex1), StringTable.GetString(1258), _onValues(15))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(GroupIndex1), StringTable.GetString(68), _defaultValues(15))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex1), ChannelIds.Item(GroupIndex1), GroupIndex1)
    End Sub

    ''' <summary>
    ''' From here on every handler works on GroupIndex2, starting again at slot 0. RadioButton194
    ''' writes _defaultValues(0), and label 96 is shared with RadioButton193 and btnInv97.
    ''' </summary>
    Private Sub OnRadioButton194Changed(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton194.CheckedChanged
        If RadioButton194.Checked Then
            LastReadText = GetLabelText(96)

            ' Same default-side write as the GroupIndex1 handlers, but the address comes from
            ' AddressList at GroupIndex2.
            ReadAndWritevalueForDI_AI(AddressList.Item(GroupIndex2), StringTable.GetString(12874), _defaultValues(0))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), ChannelIds.Item(GroupIndex2), GroupIndex2)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), 0, GroupIndex2)
            End If
        End If
    End Sub

    ''' <summary>
    ''' On side of slot 0 in GroupIndex2, writing _onValues(0). Label 96 is refreshed first, as in
    ''' the default-side handler.
    ''' </summary>
    Private Sub OnRadioButton193Changed(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton193.CheckedChanged
        If RadioButton193.Checked Then
            LastReadText = GetLabelText(96)

            ReadAndWritevalueForDI_AI(AddressList.Item(GroupIndex2), StringTable.GetString(12882), _onValues(0))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), ChannelIds.Item(GroupIndex2), GroupIndex2)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), 0, GroupIndex2)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Button for GroupIndex2 slot 0. Traced through: label 96 is stored, then bit 0 of
    ''' ChannelIds(GroupIndex2) is checked, and the write uses _onValues(0) or _defaultValues(0).
    ''' </summary>
    Private Sub ApplyGroupChannel0(ByVal e As Object, ByVal o As EventArgs) Handles btnInv97.Click
        LastReadText = GetLabelText(96)

        ' Bit numbers for GroupIndex2 restart at 0, so btnInv97 to btnInv102 map to bits 0 to 5.
        If ideantifyInverce(ChannelIds.Item(GroupIndex2), 0) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(GroupIndex2), StringTable.GetString(1258), _onValues(0))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(GroupIndex2), StringTable.GetString(68), _defaultValues(0))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), ChannelIds.Item(GroupIndex2), GroupIndex2)
    End Sub

    ''' <summary>
    ''' Default side of GroupIndex2 slot 1, with label 97 shared with RadioButton195 and btnInv98.
    ''' </summary>
    Private Sub OnRadioButton196Changed(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton196.CheckedChanged
        If RadioButton196.Checked Then
            LastReadText = GetLabelText(97)

            ReadAndWritevalueForDI_AI(AddressList.Item(GroupIndex2), StringTable.GetString(12874), _defaultValues(1))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), ChannelIds.Item(GroupIndex2), GroupIndex2)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), 0, GroupIndex2)
            End If
        End If
    End Sub

    ''' <summary>
    ''' On side of GroupIndex2 slot 1, writing _onValues(1).
    ''' </summary>
    Private Sub OnRadioButton195Changed(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton195.CheckedChanged
        If RadioButton195.Checked Then
            LastReadText = GetLabelText(97)

            ReadAndWritevalueForDI_AI(AddressList.Item(GroupIndex2), StringTable.GetString(12882), _onValues(1))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), ChannelIds.Item(GroupIndex2), GroupIndex2)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), 0, GroupIndex2)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Button for GroupIndex2 slot 1, testing bit 1 and writing index 1 of the chosen array.
    ''' </summary>
    Private Sub ApplyGroupChannel1(ByVal e As Object, ByVal o As EventArgs) Handles btnInv98.Click
        LastReadText = GetLabelText(97)

        If ideantifyInverce(ChannelIds.Item(GroupIndex2), 1) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(GroupIndex2), StringTable.GetString(1258), _onValues(1))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(GroupIndex2), StringTable.GetString(68), _defaultValues(1))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), ChannelIds.Item(GroupIndex2), GroupIndex2)
    End Sub

    ''' <summary>
    ''' Default side of GroupIndex2 slot 2, with label 98.
    ''' </summary>
    Private Sub OnRadioButton198Changed(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton198.CheckedChanged
        If RadioButton198.Checked Then
            LastReadText = GetLabelText(98)

            ReadAndWritevalueForDI_AI(AddressList.Item(GroupIndex2), StringTable.GetString(12874), _defaultValues(2))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), ChannelIds.Item(GroupIndex2), GroupIndex2)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), 0, GroupIndex2)
            End If
        End If
    End Sub

    ''' <summary>
    ''' On side of GroupIndex2 slot 2, writing _onValues(2).
    ''' </summary>
    Private Sub OnRadioButton197Changed(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton197.CheckedChanged
        If RadioButton197.Checked Then
            LastReadText = GetLabelText(98)

            ReadAndWritevalueForDI_AI(AddressList.Item(GroupIndex2), StringTable.GetString(12882), _onValues(2))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), ChannelIds.Item(GroupIndex2), GroupIndex2)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), 0, GroupIndex2)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Button for GroupIndex2 slot 2, testing bit 2. btnInv99 minus one gives label 98.
    ''' </summary>
    Private Sub ApplyGroupChannel2(ByVal e As Object, ByVal o As EventArgs) Handles btnInv99.Click
        LastReadText = GetLabelText(98)

        If ideantifyInverce(ChannelIds.Item(GroupIndex2), 2) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(GroupIndex2), StringTable.GetString(1258), _onValues(2))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(GroupIndex2), StringTable.GetString(68), _defaultValues(2))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), ChannelIds.Item(GroupIndex2), GroupIndex2)
    End Sub

    ''' <summary>
    ''' Default side of GroupIndex2 slot 3, with label 99.
    ''' </summary>
    Private Sub OnRadioButton200Changed(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton200.CheckedChanged
        If RadioButton200.Checked Then
            LastReadText = GetLabelText(99)

            ReadAndWritevalueForDI_AI(AddressList.Item(GroupIndex2), StringTable.GetString(12874), _defaultValues(3))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), ChannelIds.Item(GroupIndex2), GroupIndex2)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), 0, GroupIndex2)
            End If
        End If
    End Sub

    ''' <summary>
    ''' On side of GroupIndex2 slot 3, writing _onValues(3).
    ''' </summary>
    Private Sub OnRadioButton199Changed(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton199.CheckedChanged
        If RadioButton199.Checked Then
            LastReadText = GetLabelText(99)

            ReadAndWritevalueForDI_AI(AddressList.Item(GroupIndex2), StringTable.GetString(12882), _onValues(3))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), ChannelIds.Item(GroupIndex2), GroupIndex2)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), 0, GroupIndex2)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Button for GroupIndex2 slot 3, testing bit 3 and writing index 3.
    ''' </summary>
    Private Sub ApplyGroupChannel3(ByVal e As Object, ByVal o As EventArgs) Handles btnInv100.Click
        LastReadText = GetLabelText(99)

        If ideantifyInverce(ChannelIds.Item(GroupIndex2), 3) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(GroupIndex2), StringTable.GetString(1258), _onValues(3))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(GroupIndex2), StringTable.GetString(68), _defaultValues(3))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), ChannelIds.Item(GroupIndex2), GroupIndex2)
    End Sub

    ''' <summary>
    ''' Default side of GroupIndex2 slot 4, with label 100.
    ''' </summary>
    Private Sub OnRadioButton202Changed(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton202.CheckedChanged
        If RadioButton202.Checked Then
            LastReadText = GetLabelText(100)

            ReadAndWritevalueForDI_AI(AddressList.Item(GroupIndex2), StringTable.GetString(12874), _defaultValues(4))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), ChannelIds.Item(GroupIndex2), GroupIndex2)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), 0, GroupIndex2)
            End If
        End If
    End Sub

    ''' <summary>
    ''' On side of GroupIndex2 slot 4, writing _onValues(4).
    ''' </summary>
    Private Sub OnRadioButton201Changed(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton201.CheckedChanged
        If RadioButton201.Checked Then
            LastReadText = GetLabelText(100)

            ReadAndWritevalueForDI_AI(AddressList.Item(GroupIndex2), StringTable.GetString(12882), _onValues(4))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), ChannelIds.Item(GroupIndex2), GroupIndex2)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), 0, GroupIndex2)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Button for GroupIndex2 slot 4, testing bit 4. btnInv101 gives label 100.
    ''' </summary>
    Private Sub ApplyGroupChannel4(ByVal e As Object, ByVal o As EventArgs) Handles btnInv101.Click
        LastReadText = GetLabelText(100)

        If ideantifyInverce(ChannelIds.Item(GroupIndex2), 4) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(GroupIndex2), StringTable.GetString(1258), _onValues(4))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(GroupIndex2), StringTable.GetString(68), _defaultValues(4))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), ChannelIds.Item(GroupIndex2), GroupIndex2)
    End Sub

    ''' <summary>
    ''' Default side of GroupIndex2 slot 5, with label 101.
    ''' </summary>
    Private Sub OnRadioButton204Changed(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton204.CheckedChanged
        If RadioButton204.Checked Then
            LastReadText = GetLabelText(101)

            ReadAndWritevalueForDI_AI(AddressList.Item(GroupIndex2), StringTable.GetString(12874), _defaultValues(5))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), ChannelIds.Item(GroupIndex2), GroupIndex2)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), 0, GroupIndex2)
            End If
        End If
    End Sub

    ''' <summary>
    ''' On side of GroupIndex2 slot 5, writing _onValues(5).
    ''' </summary>
    Private Sub OnRadioButton203Changed(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton203.CheckedChanged
        If RadioButton203.Checked Then
            LastReadText = GetLabelText(101)

            ReadAndWritevalueForDI_AI(AddressList.Item(GroupIndex2), StringTable.GetString(12882), _onValues(5))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), ChannelIds.Item(GroupIndex2), GroupIndex2)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), 0, GroupIndex2)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Button for GroupIndex2 slot 5, testing bit 5 and writing index 5 of the chosen array.
    ''' </summary>
    Private Sub ApplyGroupChannel5(ByVal e As Object, ByVal o As EventArgs) Handles btnInv102.Click
        LastReadText = GetLabelText(101)

        If ideantifyInverce(ChannelIds.Item(GroupIndex2), 5) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(GroupIndex2), StringTable.GetString(1258), _onValues(5))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(GroupIndex2), StringTable.GetString(68), _defaultValues(5))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), ChannelIds.Item(GroupIndex2), GroupIndex2)
    End Sub

    ''' <summary>
    ''' Default side of GroupIndex2 slot 6, with label 102. _defaultValues must hold at least seven
    ''' entries for this index to be valid.
    ''' </summary>
    Private Sub OnRadioButton206Changed(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton206.CheckedChanged
        If RadioButton206.Checked Then
            LastReadText = GetLabelText(102)

            ReadAndWritevalueForDI_AI(AddressList.Item(GroupIndex2), StringTable.GetString(12874), _defaultValues(6))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), ChannelIds.Item(GroupIndex2), GroupIndex2)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), 0, GroupIndex2)
            End If
        End If
    End Sub

    ''' <summary>
    ''' On side of GroupIndex2 slot 6, writing _onValues(6). This needs _onValues to hold an entry
    ''' at index 6.
    ''' </summary>
    Private Sub OnRadioButton205Changed(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton205.CheckedChanged
        If RadioButton205.Checked Then
            LastReadText = GetLabelText(102)

            ReadAndWritevalueForDI_AI(AddressList.Item(GroupIndex2), StringTable.GetString(12882), _onValues(6))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), ChannelIds.Item(GroupIndex2), GroupIndex2)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(GroupIndex2), 0, GroupIndex2)
            End If
        End If
    End Sub

End Class
