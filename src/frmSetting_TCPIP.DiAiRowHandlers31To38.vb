' Each row in this block pairs two radio buttons with a toggle button, and all three act on one
' slot's value. A radio handler runs only when its button becomes checked. It stores the row's
' label text in LastReadText and writes to the AddressList entry: the slot's default value under
' "&H3242", or its on value under "&H324A". It then recolors the row's labels. A toggle handler
' asks ideantifyInverce for the slot's state, writes the opposite state through the ChannelIds
' entry, and recolors. Rows for slots 14 and 15 index the lists with GroupIndex, rows for slots 0
' to 6 with _currentSlot, so both must be valid list indexes before any control here is used.
Partial Public Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

#Region "Gereral Setting Checking Difference Combobox"

    ''' <summary>
    ''' Toggles slot 14: the value ideantifyInverce reports for this channel and slot picks which of
    ''' the two states is written next, then the labels are recolored.
    ''' </summary>
    Private Sub ApplySlot14Auto(sender As Object, e As EventArgs) Handles btnInv31.Click
        LastReadText = GetLabelText(30)
        ' The comparison is on text, so only the exact string "&H0" takes the first branch; any
        ' other result, including an empty one, writes code "&H1" with the default value.
        If ideantifyInverce(ChannelIds(GroupIndex), 14) = "&H0" Then
            ' The first argument is the ChannelIds entry, unlike the radio handlers, which pass
            ' the AddressList entry to the same method.
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), "&H0", _onValues(14))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), "&H1", _defaultValues(14))
        End If
        ' The recolor is not gated on _statusText here and always passes the real channel id.
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
    End Sub

    ''' <summary>
    ''' The default option for slot 15; its partner, RadioButton63, writes the on value instead.
    ''' </summary>
    Private Sub OnSlot15Option64Checked(sender As Object, e As EventArgs) Handles RadioButton64.CheckedChanged
        ' CheckedChanged fires for the button that was cleared as well as for the one that was
        ' set; without this guard, one click would write both values.
        If RadioButton64.Checked = True Then
            LastReadText = GetLabelText(31)
            ' LastReadText is assigned first, so anything that reads it during this write sees
            ' this row's label text.
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), "&H3242", _defaultValues(15))
            ' _statusText is checked only after the write call; a match recolors with the channel
            ' id.
            If _statusText = "&H7802" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ' On any other status the channel argument is 0 instead of the ChannelIds entry.
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The on option for slot 15: code "&amp;H324A" with _onValues, otherwise identical to the
    ''' default handler above.
    ''' </summary>
    Private Sub OnSlot15Option63Checked(sender As Object, e As EventArgs) Handles RadioButton63.CheckedChanged
        If RadioButton63.Checked = True Then
            LastReadText = GetLabelText(31)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), "&H324A", _onValues(15))
            If _statusText = "&H7802" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 15 toggle; it shares label 31 with the slot 15 radio pair, so LastReadText holds the
    ''' same text whichever control in the row is used.
    ''' </summary>
    Private Sub ApplySlot15Auto(sender As Object, e As EventArgs) Handles btnInv32.Click
        LastReadText = GetLabelText(31)
        ' Example: a result of "&H0" writes "&H0" with _onValues(15); any other result writes
        ' "&H1" with _defaultValues(15).
        If ideantifyInverce(ChannelIds(GroupIndex), 15) = "&H0" Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), "&H0", _onValues(15))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), "&H1", _defaultValues(15))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
    End Sub

    ''' <summary>
    ''' From here on, the rows index AddressList and ChannelIds with _currentSlot instead of
    ''' GroupIndex, and the value arrays with fixed slots 0 to 6.
    ''' </summary>
    Private Sub OnSlot0Option66Checked(sender As Object, e As EventArgs) Handles RadioButton66.CheckedChanged
        If RadioButton66.Checked = True Then
            ' The label index is the slot plus 32 for these rows, so slot 0 reads label 32 and
            ' slot 6 reads label 38; slots 14 and 15 use 30 and 31.
            LastReadText = GetLabelText(32)
            ReadAndWritevalueForDI_AI(AddressList(_currentSlot), "&H3242", _defaultValues(0))
            If _statusText = "&H7802" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), 0, _currentSlot)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The on option for slot 0.
    ''' </summary>
    Private Sub OnSlot0Option65Checked(sender As Object, e As EventArgs) Handles RadioButton65.CheckedChanged
        If RadioButton65.Checked = True Then
            LastReadText = GetLabelText(32)
            ReadAndWritevalueForDI_AI(AddressList(_currentSlot), "&H324A", _onValues(0))
            If _statusText = "&H7802" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), 0, _currentSlot)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 0 toggle; _currentSlot selects both the channel and the list entry used by the recolor.
    ''' </summary>
    Private Sub ApplySlot0Auto(sender As Object, e As EventArgs) Handles btnInv33.Click
        LastReadText = GetLabelText(32)
        ' The second argument to ideantifyInverce is the value slot, 0 here, not _currentSlot.
        If ideantifyInverce(ChannelIds(_currentSlot), 0) = "&H0" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_currentSlot), "&H0", _onValues(0))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_currentSlot), "&H1", _defaultValues(0))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)
    End Sub

    ''' <summary>
    ''' The default option for slot 1; the same steps as the slot 0 handler, with index 1 and label
    ''' 33.
    ''' </summary>
    Private Sub OnSlot1Option68Checked(sender As Object, e As EventArgs) Handles RadioButton68.CheckedChanged
        If RadioButton68.Checked = True Then
            LastReadText = GetLabelText(33)
            ReadAndWritevalueForDI_AI(AddressList(_currentSlot), "&H3242", _defaultValues(1))
            If _statusText = "&H7802" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), 0, _currentSlot)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The on option for slot 1.
    ''' </summary>
    Private Sub OnSlot1Option67Checked(sender As Object, e As EventArgs) Handles RadioButton67.CheckedChanged
        If RadioButton67.Checked = True Then
            LastReadText = GetLabelText(33)
            ReadAndWritevalueForDI_AI(AddressList(_currentSlot), "&H324A", _onValues(1))
            If _statusText = "&H7802" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), 0, _currentSlot)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 1 toggle.
    ''' </summary>
    Private Sub ApplySlot1Auto(sender As Object, e As EventArgs) Handles btnInv34.Click
        LastReadText = GetLabelText(33)
        If ideantifyInverce(ChannelIds(_currentSlot), 1) = "&H0" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_currentSlot), "&H0", _onValues(1))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_currentSlot), "&H1", _defaultValues(1))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)
    End Sub

    ''' <summary>
    ''' The default option for slot 2, label 34.
    ''' </summary>
    Private Sub OnSlot2Option70Checked(sender As Object, e As EventArgs) Handles RadioButton70.CheckedChanged
        If RadioButton70.Checked = True Then
            LastReadText = GetLabelText(34)
            ReadAndWritevalueForDI_AI(AddressList(_currentSlot), "&H3242", _defaultValues(2))
            If _statusText = "&H7802" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), 0, _currentSlot)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The on option for slot 2.
    ''' </summary>
    Private Sub OnSlot2Option69Checked(sender As Object, e As EventArgs) Handles RadioButton69.CheckedChanged
        If RadioButton69.Checked = True Then
            LastReadText = GetLabelText(34)
            ReadAndWritevalueForDI_AI(AddressList(_currentSlot), "&H324A", _onValues(2))
            If _statusText = "&H7802" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), 0, _currentSlot)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 2 toggle; it writes through ChannelIds(_currentSlot), not AddressList.
    ''' </summary>
    Private Sub ApplySlot2Auto(sender As Object, e As EventArgs) Handles btnInv35.Click
        LastReadText = GetLabelText(34)
        If ideantifyInverce(ChannelIds(_currentSlot), 2) = "&H0" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_currentSlot), "&H0", _onValues(2))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_currentSlot), "&H1", _defaultValues(2))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)
    End Sub

    ''' <summary>
    ''' The default option for slot 3, label 35.
    ''' </summary>
    Private Sub OnSlot3Option72Checked(sender As Object, e As EventArgs) Handles RadioButton72.CheckedChanged
        If RadioButton72.Checked = True Then
            LastReadText = GetLabelText(35)
            ReadAndWritevalueForDI_AI(AddressList(_currentSlot), "&H3242", _defaultValues(3))
            If _statusText = "&H7802" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), 0, _currentSlot)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The on option for slot 3.
    ''' </summary>
    Private Sub OnSlot3Option71Checked(sender As Object, e As EventArgs) Handles RadioButton71.CheckedChanged
        If RadioButton71.Checked = True Then
            LastReadText = GetLabelText(35)
            ReadAndWritevalueForDI_AI(AddressList(_currentSlot), "&H324A", _onValues(3))
            If _statusText = "&H7802" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), 0, _currentSlot)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 3 toggle.
    ''' </summary>
    Private Sub ApplySlot3Auto(sender As Object, e As EventArgs) Handles btnInv36.Click
        LastReadText = GetLabelText(35)
        If ideantifyInverce(ChannelIds(_currentSlot), 3) = "&H0" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_currentSlot), "&H0", _onValues(3))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_currentSlot), "&H1", _defaultValues(3))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)
    End Sub

    ''' <summary>
    ''' The default option for slot 4, label 36.
    ''' </summary>
    Private Sub OnSlot4Option74Checked(sender As Object, e As EventArgs) Handles RadioButton74.CheckedChanged
        If RadioButton74.Checked = True Then
            LastReadText = GetLabelText(36)
            ReadAndWritevalueForDI_AI(AddressList(_currentSlot), "&H3242", _defaultValues(4))
            If _statusText = "&H7802" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), 0, _currentSlot)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The on option for slot 4.
    ''' </summary>
    Private Sub OnSlot4Option73Checked(sender As Object, e As EventArgs) Handles RadioButton73.CheckedChanged
        If RadioButton73.Checked = True Then
            LastReadText = GetLabelText(36)
            ReadAndWritevalueForDI_AI(AddressList(_currentSlot), "&H324A", _onValues(4))
            If _statusText = "&H7802" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), 0, _currentSlot)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 4 toggle; the recolor afterwards always uses the channel id, whatever _statusText
    ''' holds.
    ''' </summary>
    Private Sub ApplySlot4Auto(sender As Object, e As EventArgs) Handles btnInv37.Click
        LastReadText = GetLabelText(36)
        If ideantifyInverce(ChannelIds(_currentSlot), 4) = "&H0" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_currentSlot), "&H0", _onValues(4))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_currentSlot), "&H1", _defaultValues(4))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)

    End Sub

    ''' <summary>
    ''' The default option for slot 5, label 37.
    ''' </summary>
    Private Sub OnSlot5Option76Checked(sender As Object, e As EventArgs) Handles RadioButton76.CheckedChanged
        If RadioButton76.Checked = True Then
            LastReadText = GetLabelText(37)
            ReadAndWritevalueForDI_AI(AddressList(_currentSlot), "&H3242", _defaultValues(5))
            If _statusText = "&H7802" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), 0, _currentSlot)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The on option for slot 5.
    ''' </summary>
    Private Sub OnSlot5Option75Checked(sender As Object, e As EventArgs) Handles RadioButton75.CheckedChanged
        If RadioButton75.Checked = True Then
            LastReadText = GetLabelText(37)
            ReadAndWritevalueForDI_AI(AddressList(_currentSlot), "&H324A", _onValues(5))
            If _statusText = "&H7802" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), 0, _currentSlot)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 5 toggle.
    ''' </summary>
    Private Sub ApplySlot5Auto(sender As Object, e As EventArgs) Handles btnInv38.Click
        LastReadText = GetLabelText(37)
        If ideantifyInverce(ChannelIds(_currentSlot), 5) = "&H0" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_currentSlot), "&H0", _onValues(5))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_currentSlot), "&H1", _defaultValues(5))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)

    End Sub

    ''' <summary>
    ''' The default option for slot 6, label 38; it writes _defaultValues(6) under "&amp;H3242".
    ''' </summary>
    Private Sub OnSlot6Option78Checked(sender As Object, e As EventArgs) Handles RadioButton78.CheckedChanged
        If RadioButton78.Checked = True Then
            LastReadText = GetLabelText(38)
            ReadAndWritevalueForDI_AI(AddressList(_currentSlot), "&H3242", _defaultValues(6))
            If _statusText = "&H7802" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), 0, _currentSlot)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The on option for slot 6; it writes _onValues(6) under "&amp;H324A" and then recolors based
    ''' on _statusText, as the other radio handlers do.
    ''' </summary>
    Private Sub OnSlot6Option77Checked(sender As Object, e As EventArgs) Handles RadioButton77.CheckedChanged
        If RadioButton77.Checked = True Then
            LastReadText = GetLabelText(38)
            ReadAndWritevalueForDI_AI(AddressList(_currentSlot), "&H324A", _onValues(6))
            If _statusText = "&H7802" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)
            Else
                ' Passing 0 keeps the recolor call running even when the status does not match.
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), 0, _currentSlot)
            End If
        End If
    End Sub

#End Region

End Class
