' Writes one value per DI/AI setting row to the device and then recolours that row. Each row has a
' pair of radio buttons and a button. The radio that becomes checked writes either the row's entry
' from _defaultValues or its entry from _onValues through ReadAndWritevalueForDI_AI, then reads
' _statusText to decide how ColorAnalizLableForEnOrDisOrInv is called. The button asks
' ideantifyInverce which of the two values applies and writes that one. Every handler sets
' LastReadText first, then writes, then recolours. Rows 14 and 15 take their list entry from
' _rowIndex, while rows 0 to 6 take it from SendBtn_intSelect.
Imports MfgControl.AdvancedHMI.Drivers
Partial Public Class frmSetting_TCPIP
    Inherits Form

    ''' <summary>
    ''' List position used by the handlers for rows 0 to 6, both as the index into AddressList and
    ''' ChannelIds and as the row argument for recolouring. It starts at 5, and none of these
    ''' handlers assign it, so those rows act on entry 5 unless it is changed somewhere else.
    ''' </summary>
    Dim SendBtn_intSelect As Integer = 5

    ''' <summary>
    ''' Button handler for slot 14 of the value arrays, at the position given by _rowIndex, which
    ''' picks one of two writes from the result of ideantifyInverce.
    ''' </summary>
    Private Sub RefreshRow14(ByVal e As Object, ByVal o As EventArgs) Handles btnInv79.Click
        ' Label index runs 64 ahead of the slot for rows 14 and 15 (14 gives 78, 15 gives 79), and
        ' 80 ahead for rows 0 to 6 (0 gives 80, up to 6 giving 86). It is set before the write so
        ' that later calls reading LastReadText see this row's label.
        LastReadText = GetLabelText(78)

        ' When ideantifyInverce returns text equal to NumberText(1258), that same text is sent
        ' with _onValues(14). For any other result, NumberText(68) is sent with
        ' _defaultValues(14). The write is addressed by the ChannelIds entry, not the AddressList
        ' entry.
        If (ideantifyInverce(ChannelIds.Item(_rowIndex), 14) = StringTable.NumberText(1258)) Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_rowIndex), StringTable.NumberText(1258), _onValues(14))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_rowIndex), StringTable.NumberText(68), _defaultValues(14))
        End If
        ' Recolours with the real channel id whatever the write returned, unlike the radio
        ' handlers, which check _statusText first.
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_rowIndex), ChannelIds.Item(_rowIndex), _rowIndex)

    End Sub

    ''' <summary>
    ''' Radio handler that writes the default value for slot 15 when this radio becomes the selected
    ''' one of its pair.
    ''' </summary>
    Private Sub ApplyPrimarySelection15(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton160.CheckedChanged
        ' CheckedChanged is raised for both radios when the selection moves, once for the one
        ' being cleared and once for the one being set. This guard keeps the cleared radio from
        ' also writing its value.
        If RadioButton160.Checked = True Then
            LastReadText = GetLabelText(79)
            ' Radio writes are addressed by the AddressList entry and tagged with
            ' NumberText(12874). The paired secondary handler uses NumberText(12882) with the
            ' _onValues entry instead.
            ReadAndWritevalueForDI_AI(AddressList.Item(_rowIndex), StringTable.NumberText(12874), _defaultValues(15))
            ' _statusText is only read after the write call, so this compares whatever status that
            ' call left behind.
            If (_statusText = StringTable.NumberText(30698)) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_rowIndex), ChannelIds.Item(_rowIndex), _rowIndex)
            Else
                ' Any status other than NumberText(30698) recolours with a channel argument of 0
                ' instead of the list's channel id.
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_rowIndex), 0, _rowIndex)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Counterpart of ApplyPrimarySelection15 for the other radio of the pair. It writes
    ''' _onValues(15) tagged with NumberText(12882), then recolours by the same status rule.
    ''' </summary>
    Private Sub ApplySecondarySelection15(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton159.CheckedChanged
        If RadioButton159.Checked = True Then
            LastReadText = GetLabelText(79)
            ReadAndWritevalueForDI_AI(AddressList.Item(_rowIndex), StringTable.NumberText(12882), _onValues(15))
            If (_statusText = StringTable.NumberText(30698)) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_rowIndex), ChannelIds.Item(_rowIndex), _rowIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_rowIndex), 0, _rowIndex)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Button handler for slot 15 at _rowIndex. It follows the same decision as RefreshRow14 but
    ''' asks ideantifyInverce about slot 15 and uses label 79.
    ''' </summary>
    Private Sub RefreshRow15(ByVal e As Object, ByVal o As EventArgs) Handles btnInv80.Click
        LastReadText = GetLabelText(79)
        If (ideantifyInverce(ChannelIds.Item(_rowIndex), 15) = StringTable.NumberText(1258)) Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_rowIndex), StringTable.NumberText(1258), _onValues(15))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_rowIndex), StringTable.NumberText(68), _defaultValues(15))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_rowIndex), ChannelIds.Item(_rowIndex), _rowIndex)

    End Sub

    ''' <summary>
    ''' First of the rows addressed through SendBtn_intSelect rather than _rowIndex. The array slot
    ''' here is 0 while the label index is 80.
    ''' </summary>
    Private Sub ApplyPrimarySelection0(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton162.CheckedChanged
        If RadioButton162.Checked = True Then
            LastReadText = GetLabelText(80)
            ' With SendBtn_intSelect at 5, this writes _defaultValues(0) to AddressList entry 5
            ' tagged with NumberText(12874).
            ReadAndWritevalueForDI_AI(AddressList.Item(SendBtn_intSelect), StringTable.NumberText(12874), _defaultValues(0))
            If (_statusText = StringTable.NumberText(30698)) Then

                ' On the matching status the row passed for recolouring is SendBtn_intSelect as
                ' well, so the colour lands on that list row and not on a row numbered by the
                ' slot.
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), ChannelIds.Item(SendBtn_intSelect), SendBtn_intSelect)

            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), 0, SendBtn_intSelect)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes _onValues(0) under NumberText(12882) when this radio becomes checked, then recolours
    ''' by the same status rule as its pair.
    ''' </summary>
    Private Sub ApplySecondarySelection0(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton161.CheckedChanged
        If RadioButton161.Checked = True Then
            LastReadText = GetLabelText(80)
            ReadAndWritevalueForDI_AI(AddressList.Item(SendBtn_intSelect), StringTable.NumberText(12882), _onValues(0))
            If (_statusText = StringTable.NumberText(30698)) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), ChannelIds.Item(SendBtn_intSelect), SendBtn_intSelect)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), 0, SendBtn_intSelect)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Button handler for slot 0, reading and writing through ChannelIds(SendBtn_intSelect).
    ''' </summary>
    Private Sub RefreshButton0(ByVal e As Object, ByVal o As EventArgs) Handles btnInv81.Click
        LastReadText = GetLabelText(80)
        ' For example, with SendBtn_intSelect at 5 and ideantifyInverce(ChannelIds(5), 0) equal to
        ' NumberText(1258), this sends NumberText(1258) with _onValues(0). Any other result sends
        ' NumberText(68) with _defaultValues(0).
        If (ideantifyInverce(ChannelIds.Item(SendBtn_intSelect), 0) = StringTable.NumberText(1258)) Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(SendBtn_intSelect), StringTable.NumberText(1258), _onValues(0))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(SendBtn_intSelect), StringTable.NumberText(68), _defaultValues(0))
        End If
        ' Recolours with the channel id unconditionally, as the other button handlers do.
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), ChannelIds.Item(SendBtn_intSelect), SendBtn_intSelect)
    End Sub

    ''' <summary>
    ''' Primary radio for slot 1 with label 81. It writes _defaultValues(1) and recolours according
    ''' to _statusText.
    ''' </summary>
    Private Sub ApplyPrimarySelection1(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton164.CheckedChanged
        If RadioButton164.Checked = True Then
            LastReadText = GetLabelText(81)
            ReadAndWritevalueForDI_AI(AddressList.Item(SendBtn_intSelect), StringTable.NumberText(12874), _defaultValues(1))
            If (_statusText = StringTable.NumberText(30698)) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), ChannelIds.Item(SendBtn_intSelect), SendBtn_intSelect)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), 0, SendBtn_intSelect)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Secondary radio for slot 1. It writes _onValues(1) under NumberText(12882) only when this
    ''' radio becomes checked.
    ''' </summary>
    Private Sub ApplySecondarySelection1(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton163.CheckedChanged
        If RadioButton163.Checked = True Then
            LastReadText = GetLabelText(81)
            ReadAndWritevalueForDI_AI(AddressList.Item(SendBtn_intSelect), StringTable.NumberText(12882), _onValues(1))
            If (_statusText = StringTable.NumberText(30698)) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), ChannelIds.Item(SendBtn_intSelect), SendBtn_intSelect)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), 0, SendBtn_intSelect)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Button handler for slot 1. The slot number passed to ideantifyInverce must match the array
    ''' slot used in both branches, or the check and the written value would refer to different
    ''' entries.
    ''' </summary>
    Private Sub RefreshButton1(ByVal e As Object, ByVal o As EventArgs) Handles btnInv82.Click
        LastReadText = GetLabelText(81)
        If (ideantifyInverce(ChannelIds.Item(SendBtn_intSelect), 1) = StringTable.NumberText(1258)) Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(SendBtn_intSelect), StringTable.NumberText(1258), _onValues(1))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(SendBtn_intSelect), StringTable.NumberText(68), _defaultValues(1))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), ChannelIds.Item(SendBtn_intSelect), SendBtn_intSelect)

    End Sub

    ''' <summary>
    ''' Primary radio for slot 2 with label 82. It writes the default entry, then picks the channel
    ''' id or 0 for recolouring from _statusText.
    ''' </summary>
    Private Sub ApplyPrimarySelection2(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton166.CheckedChanged
        If RadioButton166.Checked = True Then
            LastReadText = GetLabelText(82)
            ReadAndWritevalueForDI_AI(AddressList.Item(SendBtn_intSelect), StringTable.NumberText(12874), _defaultValues(2))
            If (_statusText = StringTable.NumberText(30698)) Then

                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), ChannelIds.Item(SendBtn_intSelect), SendBtn_intSelect)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), 0, SendBtn_intSelect)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Secondary radio for slot 2, writing _onValues(2) tagged with NumberText(12882).
    ''' </summary>
    Private Sub ApplySecondarySelection2(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton165.CheckedChanged
        If RadioButton165.Checked = True Then
            LastReadText = GetLabelText(82)
            ReadAndWritevalueForDI_AI(AddressList.Item(SendBtn_intSelect), StringTable.NumberText(12882), _onValues(2))
            If (_statusText = StringTable.NumberText(30698)) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), ChannelIds.Item(SendBtn_intSelect), SendBtn_intSelect)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), 0, SendBtn_intSelect)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Button handler for slot 2. It asks ideantifyInverce about slot 2 and writes the matching
    ''' entry from _onValues or _defaultValues.
    ''' </summary>
    Private Sub RefreshButton2(ByVal e As Object, ByVal o As EventArgs) Handles btnInv83.Click
        LastReadText = GetLabelText(82)

        If (ideantifyInverce(ChannelIds.Item(SendBtn_intSelect), 2) = StringTable.NumberText(1258)) Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(SendBtn_intSelect), StringTable.NumberText(1258), _onValues(2))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(SendBtn_intSelect), StringTable.NumberText(68), _defaultValues(2))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), ChannelIds.Item(SendBtn_intSelect), SendBtn_intSelect)
    End Sub

    ''' <summary>
    ''' Primary radio for slot 3 with label 83. It writes _defaultValues(3) tagged with
    ''' NumberText(12874).
    ''' </summary>
    Private Sub ApplyPrimarySelection3(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton168.CheckedChanged
        If RadioButton168.Checked = True Then
            LastReadText = GetLabelText(83)
            ReadAndWritevalueForDI_AI(AddressList.Item(SendBtn_intSelect), StringTable.NumberText(12874), _defaultValues(3))
            If (_statusText = StringTable.NumberText(30698)) Then

                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), ChannelIds.Item(SendBtn_intSelect), SendBtn_intSelect)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), 0, SendBtn_intSelect)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Secondary radio for slot 3. It writes _onValues(3), then uses 0 as the channel argument
    ''' unless the status equals NumberText(30698).
    ''' </summary>
    Private Sub ApplySecondarySelection3(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton167.CheckedChanged
        If RadioButton167.Checked = True Then
            LastReadText = GetLabelText(83)
            ReadAndWritevalueForDI_AI(AddressList.Item(SendBtn_intSelect), StringTable.NumberText(12882), _onValues(3))
            If (_statusText = StringTable.NumberText(30698)) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), ChannelIds.Item(SendBtn_intSelect), SendBtn_intSelect)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), 0, SendBtn_intSelect)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Button handler for slot 3. It always recolours with ChannelIds(SendBtn_intSelect) after
    ''' either write.
    ''' </summary>
    Private Sub RefreshButton3(ByVal e As Object, ByVal o As EventArgs) Handles btnInv84.Click
        LastReadText = GetLabelText(83)
        If (ideantifyInverce(ChannelIds.Item(SendBtn_intSelect), 3) = StringTable.NumberText(1258)) Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(SendBtn_intSelect), StringTable.NumberText(1258), _onValues(3))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(SendBtn_intSelect), StringTable.NumberText(68), _defaultValues(3))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), ChannelIds.Item(SendBtn_intSelect), SendBtn_intSelect)

    End Sub

    ''' <summary>
    ''' Primary radio for slot 4 with label 84, following the same write-then-status-check order as
    ''' the other primary handlers.
    ''' </summary>
    Private Sub ApplyPrimarySelection4(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton170.CheckedChanged
        If RadioButton170.Checked = True Then
            LastReadText = GetLabelText(84)
            ReadAndWritevalueForDI_AI(AddressList.Item(SendBtn_intSelect), StringTable.NumberText(12874), _defaultValues(4))
            If (_statusText = StringTable.NumberText(30698)) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), ChannelIds.Item(SendBtn_intSelect), SendBtn_intSelect)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), 0, SendBtn_intSelect)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Secondary radio for slot 4, writing _onValues(4) when this radio becomes checked.
    ''' </summary>
    Private Sub ApplySecondarySelection4(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton169.CheckedChanged
        If RadioButton169.Checked = True Then
            LastReadText = GetLabelText(84)
            ReadAndWritevalueForDI_AI(AddressList.Item(SendBtn_intSelect), StringTable.NumberText(12882), _onValues(4))

            ' The status test must follow the write, because the write call is what this handler
            ' relies on to update _statusText.
            If (_statusText = StringTable.NumberText(30698)) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), ChannelIds.Item(SendBtn_intSelect), SendBtn_intSelect)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), 0, SendBtn_intSelect)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Button handler for slot 4. A result other than NumberText(1258), including any unexpected
    ''' text, falls to the NumberText(68) branch with _defaultValues(4).
    ''' </summary>
    Private Sub RefreshButton4(ByVal e As Object, ByVal o As EventArgs) Handles btnInv85.Click
        LastReadText = GetLabelText(84)

        If (ideantifyInverce(ChannelIds.Item(SendBtn_intSelect), 4) = StringTable.NumberText(1258)) Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(SendBtn_intSelect), StringTable.NumberText(1258), _onValues(4))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(SendBtn_intSelect), StringTable.NumberText(68), _defaultValues(4))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), ChannelIds.Item(SendBtn_intSelect), SendBtn_intSelect)
    End Sub

    ''' <summary>
    ''' Primary radio for slot 5 with label 85. It writes _defaultValues(5) to
    ''' AddressList(SendBtn_intSelect).
    ''' </summary>
    Private Sub ApplyPrimarySelection5(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton172.CheckedChanged
        If RadioButton172.Checked = True Then
            LastReadText = GetLabelText(85)
            ReadAndWritevalueForDI_AI(AddressList.Item(SendBtn_intSelect), StringTable.NumberText(12874), _defaultValues(5))
            If (_statusText = StringTable.NumberText(30698)) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), ChannelIds.Item(SendBtn_intSelect), SendBtn_intSelect)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), 0, SendBtn_intSelect)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Secondary radio for slot 5, writing _onValues(5) tagged with NumberText(12882).
    ''' </summary>
    Private Sub ApplySecondarySelection5(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton171.CheckedChanged
        If RadioButton171.Checked = True Then
            LastReadText = GetLabelText(85)
            ReadAndWritevalueForDI_AI(AddressList.Item(SendBtn_intSelect), StringTable.NumberText(12882), _onValues(5))

            ' On a status other than NumberText(30698), the row is recoloured with channel 0.
            If (_statusText = StringTable.NumberText(30698)) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), ChannelIds.Item(SendBtn_intSelect), SendBtn_intSelect)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), 0, SendBtn_intSelect)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Button handler for slot 5. It asks ideantifyInverce about slot 5 on
    ''' ChannelIds(SendBtn_intSelect) and writes the chosen value before recolouring.
    ''' </summary>
    Private Sub RefreshButton5(ByVal e As Object, ByVal o As EventArgs) Handles btnInv86.Click
        LastReadText = GetLabelText(85)

        If (ideantifyInverce(ChannelIds.Item(SendBtn_intSelect), 5) = StringTable.NumberText(1258)) Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(SendBtn_intSelect), StringTable.NumberText(1258), _onValues(5))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(SendBtn_intSelect), StringTable.NumberText(68), _defaultValues(5))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), ChannelIds.Item(SendBtn_intSelect), SendBtn_intSelect)
    End Sub

    ''' <summary>
    ''' Primary radio for slot 6 with label 86, the last label index used in this block. It writes
    ''' _defaultValues(6).
    ''' </summary>
    Private Sub ApplyPrimarySelection6(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton174.CheckedChanged
        If RadioButton174.Checked = True Then
            LastReadText = GetLabelText(86)
            ReadAndWritevalueForDI_AI(AddressList.Item(SendBtn_intSelect), StringTable.NumberText(12874), _defaultValues(6))
            If (_statusText = StringTable.NumberText(30698)) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), ChannelIds.Item(SendBtn_intSelect), SendBtn_intSelect)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), 0, SendBtn_intSelect)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Secondary radio for slot 6. It writes _onValues(6) when checked and recolours with the
    ''' channel id only on the matching status.
    ''' </summary>
    Private Sub ApplySecondarySelection6(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton173.CheckedChanged
        If RadioButton173.Checked = True Then
            LastReadText = GetLabelText(86)
            ReadAndWritevalueForDI_AI(AddressList.Item(SendBtn_intSelect), StringTable.NumberText(12882), _onValues(6))

            If (_statusText = StringTable.NumberText(30698)) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), ChannelIds.Item(SendBtn_intSelect), SendBtn_intSelect)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(SendBtn_intSelect), 0, SendBtn_intSelect)
            End If
        End If
    End Sub

End Class
