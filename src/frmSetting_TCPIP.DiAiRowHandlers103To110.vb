' Handles the radio-button pairs and buttons that set channels 6 through 14 for the row group
' chosen by GroupIndex2. Every handler follows the same order: it stores a label's text in
' LastReadText, writes a fixed setting string and a per-channel value through
' ReadAndWritevalueForDI_AI, and then calls ColorAnalizLableForEnOrDisOrInv. Channel n always uses
' label index n + 96, ideantifyInverce slot n and entry n of _defaultValues and _onValues, so
' those collections must stay aligned with the controls. Radio buttons write a fixed choice, while
' the btnInv buttons first read the current setting and pick one of two writes from it.
Partial Public Class frmSetting_TCPIP
    Inherits Form

    ''' <summary>
    ''' Button handler for channel 6 (btnInv103; each button number is channel + 97). Unlike the
    ''' radio handlers, it passes ChannelIds(GroupIndex2) as the first argument to the write call.
    ''' </summary>
    Private Sub OnChannel6Updated(sender As Object, e As EventArgs) Handles btnInv103.Click
        ' Label index is channel + 96 (6 → 102). It is stored before the write, so any code that
        ' reads LastReadText during that call sees this row's label text.
        LastReadText = GetLabelText(102)

        ' ideantifyInverce is asked about slot 6 of the current channel id. Only a result exactly
        ' equal to string 1258 takes the first branch; any other result goes to the else path.
        If ideantifyInverce(ChannelIds(GroupIndex2), 6) = StringTable.GetString(1258) Then
            ' Writes back the same string that matched, paired with the slot 6 entry of _onValues.
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex2), StringTable.GetString(1258), _onValues(6))
        Else
            ' Otherwise writes string 68 with _defaultValues(6), so each click chooses one of
            ' exactly two settings based on the value just read.
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex2), StringTable.GetString(68), _defaultValues(6))
        End If
        ' Runs after the write in both branches and always receives the channel id, never the 0
        ' used by the radio handlers' fallback.
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
    End Sub

    ''' <summary>
    ''' Selecting RadioButton208 writes string 12874 with _defaultValues(7), and its partner
    ''' RadioButton207 writes string 12882 with _onValues(7). For channel n the pair is
    ''' RadioButton(194 + 2n) and RadioButton(193 + 2n), so 7 → 208 and 207.
    ''' </summary>
    Private Sub OnChannel7ModeSelected(sender As Object, e As EventArgs) Handles RadioButton208.CheckedChanged
        ' CheckedChanged fires both for the button being cleared and for the one being set.
        ' Without this guard, one click would run both writes of the pair, and the last one to run
        ' would win.
        If RadioButton208.Checked = False Then Exit Sub
        ' Same label index (103) as the channel 7 button handler, since all three channel 7
        ' controls share the row.
        LastReadText = GetLabelText(103)
        ' Radio handlers address the write with AddressList(GroupIndex2), not with ChannelIds.
        ReadAndWritevalueForDI_AI(AddressList(GroupIndex2), StringTable.GetString(12874), _defaultValues(7))
        ' _statusText is compared only after the write call has returned. On a match with string
        ' 30698 the coloring call gets the channel id; otherwise 0 is passed as its second
        ' argument.
        If _statusText = StringTable.GetString(30698) Then
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), 0, GroupIndex2)
        End If
    End Sub

    ''' <summary>
    ''' Alternate choice for channel 7 that writes string 12882 and the _onValues entry instead of
    ''' string 12874 and the _defaultValues entry.
    ''' </summary>
    Private Sub OnChannel7AltModeSelected(sender As Object, e As EventArgs) Handles RadioButton207.CheckedChanged
        ' Ignores the unchecking event that fires when RadioButton208 is selected instead.
        If RadioButton207.Checked = False Then Exit Sub
        LastReadText = GetLabelText(103)
        ReadAndWritevalueForDI_AI(AddressList(GroupIndex2), StringTable.GetString(12882), _onValues(7))
        ' Same status test as the paired handler, so both choices color the row the same way for a
        ' given _statusText.
        If _statusText = StringTable.GetString(30698) Then
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), 0, GroupIndex2)
        End If

    End Sub

    ''' <summary>
    ''' Channel 7 button (btnInv104): reads slot 7 through ideantifyInverce and toggles between the
    ''' two writes in the same way as the channel 6 button.
    ''' </summary>
    Private Sub OnChannel7Updated(sender As Object, e As EventArgs) Handles btnInv104.Click
        LastReadText = GetLabelText(103)

        ' Example: if slot 7 reads as string 1258, string 1258 is rewritten with _onValues(7); any
        ' other reading writes string 68 with _defaultValues(7).
        If ideantifyInverce(ChannelIds(GroupIndex2), 7) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex2), StringTable.GetString(1258), _onValues(7))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex2), StringTable.GetString(68), _defaultValues(7))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
    End Sub

    ''' <summary>
    ''' Channel 8 default choice (RadioButton210, label 104, slot 8).
    ''' </summary>
    Private Sub OnChannel8ModeSelected(sender As Object, e As EventArgs) Handles RadioButton210.CheckedChanged
        ' Guard against the CheckedChanged event raised when this button is cleared.
        If RadioButton210.Checked = False Then Exit Sub
        LastReadText = GetLabelText(104)
        ReadAndWritevalueForDI_AI(AddressList(GroupIndex2), StringTable.GetString(12874), _defaultValues(8))
        ' Second coloring argument is ChannelIds(GroupIndex2) only when _statusText equals string
        ' 30698, else 0.
        If _statusText = StringTable.GetString(30698) Then
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), 0, GroupIndex2)
        End If

    End Sub

    ''' <summary>
    ''' Channel 8 alternate choice (RadioButton209), paired with the handler above through the radio
    ''' group.
    ''' </summary>
    Private Sub OnChannel8AltModeSelected(sender As Object, e As EventArgs) Handles RadioButton209.CheckedChanged
        If RadioButton209.Checked = False Then Exit Sub
        LastReadText = GetLabelText(104)
        ' Writes string 12882 with _onValues(8) to the AddressList entry of the current group.
        ReadAndWritevalueForDI_AI(AddressList(GroupIndex2), StringTable.GetString(12882), _onValues(8))
        If _statusText = StringTable.GetString(30698) Then
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), 0, GroupIndex2)
        End If
    End Sub

    ''' <summary>
    ''' Channel 8 button (btnInv105); 8 + 97 = 105 and 8 + 96 = 104 for the label.
    ''' </summary>
    Private Sub OnChannel8Updated(sender As Object, e As EventArgs) Handles btnInv105.Click
        LastReadText = GetLabelText(104)

        ' The slot passed to ideantifyInverce must match the array index used below, here 8.
        If ideantifyInverce(ChannelIds(GroupIndex2), 8) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex2), StringTable.GetString(1258), _onValues(8))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex2), StringTable.GetString(68), _defaultValues(8))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
    End Sub

    ''' <summary>
    ''' Channel 9 default choice (RadioButton212 = 194 + 2·9, label 105).
    ''' </summary>
    Private Sub OnChannel9ModeSelected(sender As Object, e As EventArgs) Handles RadioButton212.CheckedChanged
        If RadioButton212.Checked = False Then Exit Sub
        LastReadText = GetLabelText(105)
        ReadAndWritevalueForDI_AI(AddressList(GroupIndex2), StringTable.GetString(12874), _defaultValues(9))
        ' Picks the coloring argument from _statusText as left after the write.
        If _statusText = StringTable.GetString(30698) Then
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), 0, GroupIndex2)
        End If
    End Sub

    ''' <summary>
    ''' Channel 9 alternate choice (RadioButton211).
    ''' </summary>
    Private Sub OnChannel9AltModeSelected(sender As Object, e As EventArgs) Handles RadioButton211.CheckedChanged
        If RadioButton211.Checked = False Then Exit Sub
        LastReadText = GetLabelText(105)
        ' Uses _onValues(9), the same entry the channel 9 button writes on its 1258 branch.
        ReadAndWritevalueForDI_AI(AddressList(GroupIndex2), StringTable.GetString(12882), _onValues(9))
        If _statusText = StringTable.GetString(30698) Then
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), 0, GroupIndex2)
        End If
    End Sub

    ''' <summary>
    ''' Channel 9 button (btnInv106, label 105).
    ''' </summary>
    Private Sub OnChannel9Updated(sender As Object, e As EventArgs) Handles btnInv106.Click
        LastReadText = GetLabelText(105)
        ' Reads slot 9 and branches on an exact string match, as for the other buttons.
        If ideantifyInverce(ChannelIds(GroupIndex2), 9) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex2), StringTable.GetString(1258), _onValues(9))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex2), StringTable.GetString(68), _defaultValues(9))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
    End Sub

    ''' <summary>
    ''' Channel 10 default choice (RadioButton214, label 106, slot 10).
    ''' </summary>
    Private Sub OnChannel10ModeSelected(sender As Object, e As EventArgs) Handles RadioButton214.CheckedChanged
        ' Skips the event raised for the button being unchecked.
        If RadioButton214.Checked = False Then Exit Sub
        LastReadText = GetLabelText(106)
        ReadAndWritevalueForDI_AI(AddressList(GroupIndex2), StringTable.GetString(12874), _defaultValues(10))
        If _statusText = StringTable.GetString(30698) Then
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), 0, GroupIndex2)
        End If
    End Sub

    ''' <summary>
    ''' Channel 10 alternate choice (RadioButton213), writing string 12882 with _onValues(10).
    ''' </summary>
    Private Sub OnChannel10AltModeSelected(sender As Object, e As EventArgs) Handles RadioButton213.CheckedChanged
        If RadioButton213.Checked = False Then Exit Sub
        LastReadText = GetLabelText(106)
        ReadAndWritevalueForDI_AI(AddressList(GroupIndex2), StringTable.GetString(12882), _onValues(10))
        If _statusText = StringTable.GetString(30698) Then
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), 0, GroupIndex2)
        End If
    End Sub

    ''' <summary>
    ''' Channel 10 button (btnInv107): reads slot 10, then writes either string 1258 with
    ''' _onValues(10) or string 68 with _defaultValues(10).
    ''' </summary>
    Private Sub OnChannel10Updated(sender As Object, e As EventArgs) Handles btnInv107.Click
        LastReadText = GetLabelText(106)

        If ideantifyInverce(ChannelIds(GroupIndex2), 10) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex2), StringTable.GetString(1258), _onValues(10))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex2), StringTable.GetString(68), _defaultValues(10))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
    End Sub

    ''' <summary>
    ''' Channel 11 default choice (RadioButton216, label 107).
    ''' </summary>
    Private Sub OnChannel11ModeSelected(sender As Object, e As EventArgs) Handles RadioButton216.CheckedChanged
        If RadioButton216.Checked = False Then Exit Sub
        LastReadText = GetLabelText(107)
        ReadAndWritevalueForDI_AI(AddressList(GroupIndex2), StringTable.GetString(12874), _defaultValues(11))
        ' On a non-matching status, 0 replaces the channel id in the coloring call.
        If _statusText = StringTable.GetString(30698) Then
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), 0, GroupIndex2)
        End If
    End Sub

    ''' <summary>
    ''' Channel 11 alternate choice (RadioButton215).
    ''' </summary>
    Private Sub OnChannel11AltModeSelected(sender As Object, e As EventArgs) Handles RadioButton215.CheckedChanged
        If RadioButton215.Checked = False Then Exit Sub
        LastReadText = GetLabelText(107)
        ReadAndWritevalueForDI_AI(AddressList(GroupIndex2), StringTable.GetString(12882), _onValues(11))
        If _statusText = StringTable.GetString(30698) Then
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), 0, GroupIndex2)
        End If
    End Sub

    ''' <summary>
    ''' Channel 11 button (btnInv108, label 107, slot 11).
    ''' </summary>
    Private Sub OnChannel11Updated(sender As Object, e As EventArgs) Handles btnInv108.Click
        LastReadText = GetLabelText(107)

        If ideantifyInverce(ChannelIds(GroupIndex2), 11) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex2), StringTable.GetString(1258), _onValues(11))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex2), StringTable.GetString(68), _defaultValues(11))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
    End Sub

    ''' <summary>
    ''' Channel 12 default choice (RadioButton218, label 108).
    ''' </summary>
    Private Sub OnChannel12ModeSelected(sender As Object, e As EventArgs) Handles RadioButton218.CheckedChanged
        If RadioButton218.Checked = False Then Exit Sub
        LastReadText = GetLabelText(108)
        ReadAndWritevalueForDI_AI(AddressList(GroupIndex2), StringTable.GetString(12874), _defaultValues(12))
        If _statusText = StringTable.GetString(30698) Then
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), 0, GroupIndex2)
        End If
    End Sub

    ''' <summary>
    ''' Channel 12 alternate choice (RadioButton217), writing string 12882 with _onValues(12).
    ''' </summary>
    Private Sub OnChannel12AltModeSelected(sender As Object, e As EventArgs) Handles RadioButton217.CheckedChanged
        If RadioButton217.Checked = False Then Exit Sub
        LastReadText = GetLabelText(108)
        ReadAndWritevalueForDI_AI(AddressList(GroupIndex2), StringTable.GetString(12882), _onValues(12))
        If _statusText = StringTable.GetString(30698) Then
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), 0, GroupIndex2)
        End If
    End Sub

    ''' <summary>
    ''' Channel 12 button (btnInv109); its label 108 is shared with both channel 12 radio handlers.
    ''' </summary>
    Private Sub OnChannel12Updated(sender As Object, e As EventArgs) Handles btnInv109.Click
        LastReadText = GetLabelText(108)

        ' Slot 12 here must stay in step with _onValues(12) and _defaultValues(12) below.
        If ideantifyInverce(ChannelIds(GroupIndex2), 12) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex2), StringTable.GetString(1258), _onValues(12))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex2), StringTable.GetString(68), _defaultValues(12))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
    End Sub

    ''' <summary>
    ''' Channel 13 default choice (RadioButton220 = 194 + 2·13, label 109).
    ''' </summary>
    Private Sub OnChannel13ModeSelected(sender As Object, e As EventArgs) Handles RadioButton220.CheckedChanged
        If RadioButton220.Checked = False Then Exit Sub
        LastReadText = GetLabelText(109)
        ReadAndWritevalueForDI_AI(AddressList(GroupIndex2), StringTable.GetString(12874), _defaultValues(13))
        If _statusText = StringTable.GetString(30698) Then
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), 0, GroupIndex2)
        End If
    End Sub

    ''' <summary>
    ''' Channel 13 alternate choice (RadioButton219).
    ''' </summary>
    Private Sub OnChannel13AltModeSelected(sender As Object, e As EventArgs) Handles RadioButton219.CheckedChanged
        If RadioButton219.Checked = False Then Exit Sub
        LastReadText = GetLabelText(109)
        ReadAndWritevalueForDI_AI(AddressList(GroupIndex2), StringTable.GetString(12882), _onValues(13))
        If _statusText = StringTable.GetString(30698) Then
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), 0, GroupIndex2)
        End If
    End Sub

    ''' <summary>
    ''' Channel 13 button (btnInv110 = 13 + 97, label 109).
    ''' </summary>
    Private Sub OnChannel13Updated(sender As Object, e As EventArgs) Handles btnInv110.Click
        LastReadText = GetLabelText(109)

        If ideantifyInverce(ChannelIds(GroupIndex2), 13) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex2), StringTable.GetString(1258), _onValues(13))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex2), StringTable.GetString(68), _defaultValues(13))
        End If
        ' Colors with the channel id regardless of which branch wrote.
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
    End Sub

    ''' <summary>
    ''' Channel 14 default choice (RadioButton222, label 110 = 14 + 96, slot 14), so _defaultValues
    ''' and _onValues need at least 15 entries.
    ''' </summary>
    Private Sub OnChannel14ModeSelected(sender As Object, e As EventArgs) Handles RadioButton222.CheckedChanged
        If RadioButton222.Checked = False Then Exit Sub
        LastReadText = GetLabelText(110)
        ReadAndWritevalueForDI_AI(AddressList(GroupIndex2), StringTable.GetString(12874), _defaultValues(14))
        If _statusText = StringTable.GetString(30698) Then
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), 0, GroupIndex2)
        End If
    End Sub

    ''' <summary>
    ''' Channel 14 alternate choice (RadioButton221), writing string 12882 with _onValues(14).
    ''' </summary>
    Private Sub OnChannel14AltModeSelected(sender As Object, e As EventArgs) Handles RadioButton221.CheckedChanged
        If RadioButton221.Checked = False Then Exit Sub
        LastReadText = GetLabelText(110)
        ReadAndWritevalueForDI_AI(AddressList(GroupIndex2), StringTable.GetString(12882), _onValues(14))
        ' Status check after the write, as in every radio handler, choosing between the channel id
        ' and 0.
        If _statusText = StringTable.GetString(30698) Then
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), ChannelIds(GroupIndex2), GroupIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex2), 0, GroupIndex2)
        End If
    End Sub

End Class
