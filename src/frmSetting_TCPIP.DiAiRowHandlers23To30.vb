' Handles the per-slot controls for slots 6 to 14 of the current group on this settings form. Each
' slot's invert button and pair of radio buttons is bound to one handler apiece. Every handler
' first stores the slot's label text in LastReadText. It then calls ReadAndWritevalueForDI_AI with
' a StringTable key and the slot's entry in _onValues or _defaultValues, and finally calls
' ColorAnalizLableForEnOrDisOrInv to restyle the group. GroupIndex selects the ChannelIds and
' AddressList entries every handler acts on, so it must be set before these events fire; slot N
' uses GetLabelText(N + 16) and array index N.
Partial Public Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Invert button for slot 6 asks ideantifyInverce for the current state of slot 6 on the
    ''' group's channel. It then writes the matching pair: key 1258 with _onValues(6), or key 68
    ''' with _defaultValues(6). Unlike the radio handlers, the write targets ChannelIds(GroupIndex)
    ''' rather than AddressList(GroupIndex).
    ''' </summary>
    Private Sub RefreshAddressSlot6(sender As Object, e As EventArgs) Handles btnInv23.Click
        LastReadText = GetLabelText(22)
        ' The result is compared with the same key 1258 that is then passed on, so a match keeps
        ' that key and the on value together. Any other result, including an empty string, falls
        ' to the default pair.
        If ideantifyInverce(ChannelIds(GroupIndex), 6) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(1258), _onValues(6))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(68), _defaultValues(6))
        End If
        ' Runs after either branch, always with the channel id, so the labels are recoloured
        ' whichever pair was written.
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
    End Sub

    ''' <summary>
    ''' Off choice for slot 7 (RadioButton48, paired with RadioButton47) writes key 12874 with
    ''' _defaultValues(7) to the group's address, then recolours.
    ''' </summary>
    Private Sub ApplyOffChoiceSlot7(sender As Object, e As EventArgs) Handles RadioButton48.CheckedChanged
        ' CheckedChanged fires on both buttons of a pair when the selection moves, once for the
        ' button being cleared and once for the one being set. This guard lets only the newly
        ' selected button write, so one click causes one write.
        If RadioButton48.Checked Then
            LastReadText = GetLabelText(23)
            ' Index 7 here and label 23 above follow the slot rule: the label index is the slot
            ' number plus 16.
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12874), _defaultValues(7))
            ' The test runs after the write returns, so it sees _statusText as it stands at that
            ' point. Only an exact match with key 30698 passes the channel id on.
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ' Otherwise 0 goes in place of the channel id, while the address and group index
                ' stay the same.
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' On choice for slot 7 takes the same steps as the off handler but uses key 12882 and
    ''' _onValues(7). The two handlers differ only in that key and array.
    ''' </summary>
    Private Sub ApplyOnChoiceSlot7(sender As Object, e As EventArgs) Handles RadioButton47.CheckedChanged
        If RadioButton47.Checked Then
            LastReadText = GetLabelText(23)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12882), _onValues(7))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Invert button btnInv24 for slot 7. The button number is the slot number plus 17, so btnInv23
    ''' to btnInv30 cover slots 6 to 13.
    ''' </summary>
    Private Sub RefreshAddressSlot7(sender As Object, e As EventArgs) Handles btnInv24.Click
        LastReadText = GetLabelText(23)
        If ideantifyInverce(ChannelIds(GroupIndex), 7) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(1258), _onValues(7))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(68), _defaultValues(7))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
    End Sub

    ''' <summary>
    ''' Off choice for slot 8. Off buttons are RadioButton(2 × slot + 34), so slot 8 maps to
    ''' RadioButton50 and its on partner to RadioButton49.
    ''' </summary>
    Private Sub ApplyOffChoiceSlot8(sender As Object, e As EventArgs) Handles RadioButton50.CheckedChanged
        If RadioButton50.Checked Then
            LastReadText = GetLabelText(24)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12874), _defaultValues(8))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' On choice for slot 8, writing _onValues(8) under key 12882.
    ''' </summary>
    Private Sub ApplyOnChoiceSlot8(sender As Object, e As EventArgs) Handles RadioButton49.CheckedChanged
        If RadioButton49.Checked Then
            LastReadText = GetLabelText(24)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12882), _onValues(8))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Invert for slot 8: the number 8 is passed both to ideantifyInverce and as the array index,
    ''' so both must change together when this handler is copied.
    ''' </summary>
    Private Sub RefreshAddressSlot8(sender As Object, e As EventArgs) Handles btnInv25.Click
        LastReadText = GetLabelText(24)
        If ideantifyInverce(ChannelIds(GroupIndex), 8) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(1258), _onValues(8))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(68), _defaultValues(8))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
    End Sub

    ''' <summary>
    ''' Off choice for slot 9, label 25, RadioButton52.
    ''' </summary>
    Private Sub ApplyOffChoiceSlot9(sender As Object, e As EventArgs) Handles RadioButton52.CheckedChanged
        If RadioButton52.Checked Then
            LastReadText = GetLabelText(25)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12874), _defaultValues(9))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Worked example for slot 9: selecting RadioButton51 stores GetLabelText(25) and writes key
    ''' 12882 with _onValues(9) to AddressList(GroupIndex). It then recolours with
    ''' ChannelIds(GroupIndex) or 0, depending on _statusText.
    ''' </summary>
    Private Sub ApplyOnChoiceSlot9(sender As Object, e As EventArgs) Handles RadioButton51.CheckedChanged
        If RadioButton51.Checked Then
            LastReadText = GetLabelText(25)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12882), _onValues(9))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Invert for slot 9 through btnInv26 reads the state before writing. The outcome depends on
    ''' what ideantifyInverce returns at click time, not on which radio button is checked.
    ''' </summary>
    Private Sub RefreshAddressSlot9(sender As Object, e As EventArgs) Handles btnInv26.Click
        LastReadText = GetLabelText(25)
        If ideantifyInverce(ChannelIds(GroupIndex), 9) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(1258), _onValues(9))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(68), _defaultValues(9))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
    End Sub

    ''' <summary>
    ''' Off choice for slot 10 (RadioButton54), label 26.
    ''' </summary>
    Private Sub ApplyOffChoiceSlot10(sender As Object, e As EventArgs) Handles RadioButton54.CheckedChanged
        If RadioButton54.Checked Then
            LastReadText = GetLabelText(26)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12874), _defaultValues(10))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' On choice for slot 10 (RadioButton53).
    ''' </summary>
    Private Sub ApplyOnChoiceSlot10(sender As Object, e As EventArgs) Handles RadioButton53.CheckedChanged
        If RadioButton53.Checked Then
            LastReadText = GetLabelText(26)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12882), _onValues(10))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Invert for slot 10 through btnInv27, label 26.
    ''' </summary>
    Private Sub RefreshAddressSlot10(sender As Object, e As EventArgs) Handles btnInv27.Click
        LastReadText = GetLabelText(26)
        If ideantifyInverce(ChannelIds(GroupIndex), 10) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(1258), _onValues(10))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(68), _defaultValues(10))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
    End Sub

    ''' <summary>
    ''' Off choice for slot 11 (RadioButton56). Like every radio handler here, it does nothing when
    ''' its button is being cleared.
    ''' </summary>
    Private Sub ApplyOffChoiceSlot11(sender As Object, e As EventArgs) Handles RadioButton56.CheckedChanged
        If RadioButton56.Checked Then
            LastReadText = GetLabelText(27)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12874), _defaultValues(11))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' On choice for slot 11 (RadioButton55).
    ''' </summary>
    Private Sub ApplyOnChoiceSlot11(sender As Object, e As EventArgs) Handles RadioButton55.CheckedChanged
        If RadioButton55.Checked Then
            LastReadText = GetLabelText(27)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12882), _onValues(11))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Invert for slot 11 through btnInv28, label 27.
    ''' </summary>
    Private Sub RefreshAddressSlot11(sender As Object, e As EventArgs) Handles btnInv28.Click
        LastReadText = GetLabelText(27)
        If ideantifyInverce(ChannelIds(GroupIndex), 11) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(1258), _onValues(11))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(68), _defaultValues(11))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
    End Sub

    ''' <summary>
    ''' Off choice for slot 12 (RadioButton58), label 28.
    ''' </summary>
    Private Sub ApplyOffChoiceSlot12(sender As Object, e As EventArgs) Handles RadioButton58.CheckedChanged
        If RadioButton58.Checked Then
            LastReadText = GetLabelText(28)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12874), _defaultValues(12))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' On choice for slot 12 (RadioButton57).
    ''' </summary>
    Private Sub ApplyOnChoiceSlot12(sender As Object, e As EventArgs) Handles RadioButton57.CheckedChanged
        If RadioButton57.Checked Then
            LastReadText = GetLabelText(28)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12882), _onValues(12))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Invert for slot 12 through btnInv29.
    ''' </summary>
    Private Sub RefreshAddressSlot12(sender As Object, e As EventArgs) Handles btnInv29.Click
        LastReadText = GetLabelText(28)
        If ideantifyInverce(ChannelIds(GroupIndex), 12) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(1258), _onValues(12))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(68), _defaultValues(12))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
    End Sub

    ''' <summary>
    ''' Off choice for slot 13 (RadioButton60), label 29.
    ''' </summary>
    Private Sub ApplyOffChoiceSlot13(sender As Object, e As EventArgs) Handles RadioButton60.CheckedChanged
        If RadioButton60.Checked Then
            LastReadText = GetLabelText(29)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12874), _defaultValues(13))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' On choice for slot 13 (RadioButton59).
    ''' </summary>
    Private Sub ApplyOnChoiceSlot13(sender As Object, e As EventArgs) Handles RadioButton59.CheckedChanged
        If RadioButton59.Checked Then
            LastReadText = GetLabelText(29)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12882), _onValues(13))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Invert for slot 13 through btnInv30, the last invert button in this set; slot 14 has only
    ''' its radio pair here.
    ''' </summary>
    Private Sub RefreshAddressSlot13(sender As Object, e As EventArgs) Handles btnInv30.Click
        LastReadText = GetLabelText(29)
        If ideantifyInverce(ChannelIds(GroupIndex), 13) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(1258), _onValues(13))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(68), _defaultValues(13))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
    End Sub

    ''' <summary>
    ''' Off choice for slot 14 (RadioButton62), label 30. Index 14 is the highest used here, so
    ''' _defaultValues and _onValues must hold at least 15 entries.
    ''' </summary>
    Private Sub ApplyOffChoiceSlot14(sender As Object, e As EventArgs) Handles RadioButton62.CheckedChanged
        If RadioButton62.Checked Then
            LastReadText = GetLabelText(30)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12874), _defaultValues(14))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' On choice for slot 14 (RadioButton61), the last handler, writes _onValues(14) under key
    ''' 12882.
    ''' </summary>
    Private Sub ApplyOnChoiceSlot14(sender As Object, e As EventArgs) Handles RadioButton61.CheckedChanged
        If RadioButton61.Checked Then
            LastReadText = GetLabelText(30)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12882), _onValues(14))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub

End Class
