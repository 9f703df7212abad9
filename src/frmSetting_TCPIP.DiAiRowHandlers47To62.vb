' Handles the enable, disable and invert controls for a block of input rows on the TCP/IP settings
' form. Each row is one bit index into the shared _defaultValues and _onValues arrays. Every
' handler stores the row's label text in LastReadText, then calls ReadAndWritevalueForDI_AI with a
' one-letter code (E, D, U or I) and that bit's value, and then calls
' ColorAnalizLableForEnOrDisOrInv to repaint the same slot. The first three handlers cover bits 14
' and 15 of the slot held in _currentSlot; every later handler covers bits 0 to 14 of the slot
' held in _focusedSlot. Enable and disable pass the AddressList entry as the write target, while
' invert passes the ChannelIds entry and lets ideantifyInverce choose between U and I.
Partial Public Class frmSetting_TCPIP
    Inherits Form

    ''' <summary>
    ''' Starts at 3, and nothing in this file assigns it, so unless other code changes it every
    ''' handler from RadioButton98 onward works on AddressList(3) and ChannelIds(3). Label indexes
    ''' for this slot follow slot×16+bit: bit 0 gives 3×16+0 = 48 and bit 14 gives 3×16+14 = 62,
    ''' which matches the GetLabelText arguments below.
    ''' </summary>
    Private _focusedSlot As Integer = 3
    ''' <summary>
    ''' Invert button for bit 14 of the _currentSlot row. The parameter named e receives the sender
    ''' and o the event arguments, and neither is read. Label 46 works out as 2×16+14, one row
    ''' before the _focusedSlot block.
    ''' </summary>
    Private Sub ApplyCurrentPointState14(e As Object, o As EventArgs) Handles btnInv47.Click
        ' LastReadText is assigned first, so it already holds this row's label text when the write
        ' and the repaint run.
        LastReadText = GetLabelText(46)
        ' Inv47 - input 14
        If ideantifyInverce(ChannelIds.Item(_currentSlot), 14) = "U" Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_currentSlot), "U", _onValues(14))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_currentSlot), "I", _defaultValues(14))
        End If
        ' The invert repaint always passes the real ChannelIds entry. The radio handlers differ:
        ' they pass 0 in its place whenever _statusText is not a slash.
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_currentSlot), ChannelIds.Item(_currentSlot), _currentSlot)
    End Sub
    ''' <summary>
    ''' Enable radio for bit 15 of the _currentSlot row, paired with RadioButton95 as its disable
    ''' partner.
    ''' </summary>
    Private Sub ApplyCurrentOffValue15(e As Object, o As EventArgs) Handles RadioButton96.CheckedChanged
        ' CheckedChanged fires for the radio being cleared as well as for the one being set. This
        ' test makes only the newly selected radio of the pair act, so one click causes one write,
        ' not two. Setting Checked from code raises the event too, and so also writes.
        If RadioButton96.Checked Then
            LastReadText = GetLabelText(47)
            ' En48.
            ReadAndWritevalueForDI_AI(AddressList(_currentSlot), "E", _defaultValues(15))
            ' The test runs after the write, so the branch follows whatever _statusText holds once
            ' ReadAndWritevalueForDI_AI has returned.
            If _statusText = "/" Then
                ' A slash status repaints with the slot's ChannelIds entry, the same call the
                ' invert handlers make.
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)
            Else
                ' Any other status passes 0 in place of the channel id; the address and slot
                ' arguments are the same as in the slash branch.
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_currentSlot), 0, _currentSlot)
            End If

        End If
    End Sub
    ''' <summary>
    ''' Disable radio for bit 15. Throughout the file the odd-numbered radio of each pair sends D
    ''' with _onValues, and the even-numbered one sends E with _defaultValues.
    ''' </summary>
    Private Sub ApplyCurrentOnValue15(e As Object, o As EventArgs) Handles RadioButton95.CheckedChanged
        If RadioButton95.Checked Then
            LastReadText = GetLabelText(47)
            ' Di48.
            ReadAndWritevalueForDI_AI(AddressList(_currentSlot), "D", _onValues(15))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_currentSlot), ChannelIds(_currentSlot), _currentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_currentSlot), 0, _currentSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Invert button for bit 15 of the _currentSlot row; its label index 47 is 2×16+15.
    ''' </summary>
    Private Sub ApplyCurrentPointState15(e As Object, o As EventArgs) Handles btnInv48.Click
        LastReadText = GetLabelText(47)
        ' Inv48 - input 15
        If ideantifyInverce(ChannelIds.Item(_currentSlot), 15) = "U" Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_currentSlot), "U", _onValues(15))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_currentSlot), "I", _defaultValues(15))
        End If
        ' The repaint comes after either branch, so the row is recoloured whichever code was sent.
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_currentSlot), ChannelIds.Item(_currentSlot), _currentSlot)
    End Sub
    ''' <summary>
    ''' First handler bound to _focusedSlot. For bit b of this slot, enable is RadioButton(98+2b),
    ''' disable is RadioButton(97+2b), invert is btnInv(49+b), and the label is 48+b. For b = 0 that
    ''' gives RadioButton98, RadioButton97, btnInv49 and label 48.
    ''' </summary>
    Private Sub ApplyFocusedOffValue0(e As Object, o As EventArgs) Handles RadioButton98.CheckedChanged
        If RadioButton98.Checked Then
            LastReadText = GetLabelText(48)
            ' En49.
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "E", _defaultValues(0))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ' AddressList.Item(_focusedSlot) and AddressList(_focusedSlot) reach the same
                ' element through the default Item property, so the two spellings in these
                ' handlers behave alike.
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Disable for bit 0. With _focusedSlot at its starting value of 3, this writes D and
    ''' _onValues(0) against AddressList(3).
    ''' </summary>
    Private Sub ApplyFocusedOnValue0(e As Object, o As EventArgs) Handles RadioButton97.CheckedChanged
        If RadioButton97.Checked Then
            LastReadText = GetLabelText(48)
            ' Di49.
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "D", _onValues(0))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Invert for bit 0 of the _focusedSlot row. ChannelIds(_focusedSlot) is read three times, for
    ''' the query, the write and the repaint, and each read takes the field afresh. They agree as
    ''' long as _focusedSlot does not change during the call.
    ''' </summary>
    Private Sub ApplyFocusedPointState0(e As Object, o As EventArgs) Handles btnInv49.Click
        LastReadText = GetLabelText(48)
        ' Inv49 - input 0
        If ideantifyInverce(ChannelIds.Item(_focusedSlot), 0) = "U" Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_focusedSlot), "U", _onValues(0))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_focusedSlot), "I", _defaultValues(0))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_focusedSlot), ChannelIds.Item(_focusedSlot), _focusedSlot)
    End Sub
    ''' <summary>
    ''' Enable for bit 1: RadioButton(98+2×1) = RadioButton100, and label 48+1 = 49.
    ''' </summary>
    Private Sub ApplyFocusedOffValue1(e As Object, o As EventArgs) Handles RadioButton100.CheckedChanged
        If RadioButton100.Checked Then
            LastReadText = GetLabelText(49)
            ' En50.
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "E", _defaultValues(1))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Disable for bit 1: RadioButton(97+2×1) = RadioButton99, sharing label 49 with its enable
    ''' partner.
    ''' </summary>
    Private Sub ApplyFocusedOnValue1(e As Object, o As EventArgs) Handles RadioButton99.CheckedChanged
        If RadioButton99.Checked Then
            LastReadText = GetLabelText(49)
            ' Di50.
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "D", _onValues(1))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Invert for bit 1: btnInv(49+1) = btnInv50, reading label 49 like the radio pair for the same
    ''' bit.
    ''' </summary>
    Private Sub ApplyFocusedPointState1(e As Object, o As EventArgs) Handles btnInv50.Click
        LastReadText = GetLabelText(49)
        ' Inv50 - input 1
        If ideantifyInverce(ChannelIds.Item(_focusedSlot), 1) = "U" Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_focusedSlot), "U", _onValues(1))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_focusedSlot), "I", _defaultValues(1))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_focusedSlot), ChannelIds.Item(_focusedSlot), _focusedSlot)
    End Sub
    ''' <summary>
    ''' Enable for bit 2; label 50 is 3×16+2.
    ''' </summary>
    Private Sub ApplyFocusedOffValue2(e As Object, o As EventArgs) Handles RadioButton102.CheckedChanged
        If RadioButton102.Checked Then
            LastReadText = GetLabelText(50)
            ' En51.
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "E", _defaultValues(2))
            ' As in every radio handler, the status check only changes the channel argument of the
            ' repaint; the write has already been sent either way.
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Disable for bit 2, which sends D with _onValues(2).
    ''' </summary>
    Private Sub ApplyFocusedOnValue2(e As Object, o As EventArgs) Handles RadioButton101.CheckedChanged
        If RadioButton101.Checked Then
            LastReadText = GetLabelText(50)
            ' Di51.
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "D", _onValues(2))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    Private Sub ApplyFocusedPointState2(e As Object, o As EventArgs) Handles btnInv51.Click
        LastReadText = GetLabelText(50)
        ' Inv51  -input 2
        If ideantifyInverce(ChannelIds.Item(_focusedSlot), 2) = "U" Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_focusedSlot), "U", _onValues(2))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_focusedSlot), "I", _defaultValues(2))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_focusedSlot), ChannelIds.Item(_focusedSlot), _focusedSlot)
    End Sub
    ''' <summary>
    ''' Enable for bit 3: RadioButton(98+6) = RadioButton104, with label 51.
    ''' </summary>
    Private Sub ApplyFocusedOffValue3(e As Object, o As EventArgs) Handles RadioButton104.CheckedChanged
        If RadioButton104.Checked Then
            LastReadText = GetLabelText(51)
            ' En52.
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "E", _defaultValues(3))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_focusedSlot), 0, _focusedSlot)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Disable for bit 3: RadioButton(97+6) = RadioButton103, with label 51.
    ''' </summary>
    Private Sub ApplyFocusedOnValue3(e As Object, o As EventArgs) Handles RadioButton103.CheckedChanged
        If RadioButton103.Checked Then
            LastReadText = GetLabelText(51)
            ' Di52.
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "D", _onValues(3))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Invert for bit 3: btnInv52, which queries and writes through ChannelIds(_focusedSlot).
    ''' </summary>
    Private Sub ApplyFocusedPointState3(e As Object, o As EventArgs) Handles btnInv52.Click
        LastReadText = GetLabelText(51)
        ' Inv52  -input 3
        If ideantifyInverce(ChannelIds.Item(_focusedSlot), 3) = "U" Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_focusedSlot), "U", _onValues(3))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_focusedSlot), "I", _defaultValues(3))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_focusedSlot), ChannelIds.Item(_focusedSlot), _focusedSlot)
    End Sub
    ''' <summary>
    ''' Enable for bit 4: RadioButton106, label 52 = 3×16+4.
    ''' </summary>
    Private Sub ApplyFocusedOffValue4(e As Object, o As EventArgs) Handles RadioButton106.CheckedChanged
        If RadioButton106.Checked Then
            LastReadText = GetLabelText(52)
            ' En53.
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "E", _defaultValues(4))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Disable for bit 4: RadioButton105, sending D with _onValues(4).
    ''' </summary>
    Private Sub ApplyFocusedOnValue4(e As Object, o As EventArgs) Handles RadioButton105.CheckedChanged
        If RadioButton105.Checked Then
            LastReadText = GetLabelText(52)
            ' Di53.
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "D", _onValues(4))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Invert for bit 4: btnInv53, label 52.
    ''' </summary>
    Private Sub ApplyFocusedPointState4(e As Object, o As EventArgs) Handles btnInv53.Click
        LastReadText = GetLabelText(52)
        ' Inv53  -input 4
        If ideantifyInverce(ChannelIds.Item(_focusedSlot), 4) = "U" Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_focusedSlot), "U", _onValues(4))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_focusedSlot), "I", _defaultValues(4))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_focusedSlot), ChannelIds.Item(_focusedSlot), _focusedSlot)
    End Sub
    ''' <summary>
    ''' Enable for bit 5: RadioButton108, label 53.
    ''' </summary>
    Private Sub ApplyFocusedOffValue5(e As Object, o As EventArgs) Handles RadioButton108.CheckedChanged
        If RadioButton108.Checked Then
            LastReadText = GetLabelText(53)
            ' En54.
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "E", _defaultValues(5))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Disable for bit 5: RadioButton107, label 53.
    ''' </summary>
    Private Sub ApplyFocusedOnValue5(e As Object, o As EventArgs) Handles RadioButton107.CheckedChanged
        If RadioButton107.Checked Then
            LastReadText = GetLabelText(53)
            ' Di54.
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "D", _onValues(5))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Invert for bit 5: btnInv54, with value index 5 for either branch.
    ''' </summary>
    Private Sub ApplyFocusedPointState5(e As Object, o As EventArgs) Handles btnInv54.Click
        LastReadText = GetLabelText(53)
        ' Inv54  -input 5
        If ideantifyInverce(ChannelIds.Item(_focusedSlot), 5) = "U" Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_focusedSlot), "U", _onValues(5))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_focusedSlot), "I", _defaultValues(5))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_focusedSlot), ChannelIds.Item(_focusedSlot), _focusedSlot)
    End Sub
    ''' <summary>
    ''' Enable for bit 6: RadioButton110, label 54 = 3×16+6.
    ''' </summary>
    Private Sub ApplyFocusedOffValue6(e As Object, o As EventArgs) Handles RadioButton110.CheckedChanged
        If RadioButton110.Checked Then
            LastReadText = GetLabelText(54)
            ' En55.
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "E", _defaultValues(6))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Disable for bit 6: RadioButton109, sending D with _onValues(6).
    ''' </summary>
    Private Sub ApplyFocusedOnValue6(e As Object, o As EventArgs) Handles RadioButton109.CheckedChanged
        If RadioButton109.Checked Then
            LastReadText = GetLabelText(54)
            ' Di55.
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "D", _onValues(6))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Items 54 to 62 (row 3, bits 6 to 14) on _focusedSlot, in the form of the handlers above; the
    ''' label index is the item number.
    ''' </summary>
    Private Sub ApplyFocusedPointState6(sender As Object, e As EventArgs) Handles btnInv55.Click
        ' From here on the parameters are named sender and e, and element access drops .Item; the
        ' sequence of store, write and repaint is unchanged.
        LastReadText = GetLabelText(54)
        If ideantifyInverce(ChannelIds(_focusedSlot), 6) = "U" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_focusedSlot), "U", _onValues(6))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_focusedSlot), "I", _defaultValues(6))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
    End Sub
    ''' <summary>
    ''' Invert for bit 7 is declared before its radio pair. Declaration order has no effect, because
    ''' each Handles clause binds the method to its own control.
    ''' </summary>
    Private Sub ApplyFocusedPointState7(sender As Object, e As EventArgs) Handles btnInv56.Click
        LastReadText = GetLabelText(55)
        If ideantifyInverce(ChannelIds(_focusedSlot), 7) = "U" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_focusedSlot), "U", _onValues(7))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_focusedSlot), "I", _defaultValues(7))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
    End Sub
    ''' <summary>
    ''' Enable for bit 7: RadioButton(98+14) = RadioButton112, label 55 = 3×16+7.
    ''' </summary>
    Private Sub ApplyFocusedOffValue7(sender As Object, e As EventArgs) Handles RadioButton112.CheckedChanged
        If RadioButton112.Checked Then
            LastReadText = GetLabelText(55)
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "E", _defaultValues(7))
            ' The slash test works as above: a slash passes ChannelIds(_focusedSlot), anything
            ' else passes 0.
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Disable for bit 7: RadioButton(97+14) = RadioButton111.
    ''' </summary>
    Private Sub ApplyFocusedOnValue7(sender As Object, e As EventArgs) Handles RadioButton111.CheckedChanged
        If RadioButton111.Checked Then
            LastReadText = GetLabelText(55)
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "D", _onValues(7))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Invert for bit 8: btnInv(49+8) = btnInv57, label 56 = 3×16+8.
    ''' </summary>
    Private Sub ApplyFocusedPointState8(sender As Object, e As EventArgs) Handles btnInv57.Click
        LastReadText = GetLabelText(56)
        If ideantifyInverce(ChannelIds(_focusedSlot), 8) = "U" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_focusedSlot), "U", _onValues(8))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_focusedSlot), "I", _defaultValues(8))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
    End Sub
    ''' <summary>
    ''' Enable for bit 8: RadioButton114, sending E with _defaultValues(8).
    ''' </summary>
    Private Sub ApplyFocusedOffValue8(sender As Object, e As EventArgs) Handles RadioButton114.CheckedChanged
        If RadioButton114.Checked Then
            LastReadText = GetLabelText(56)
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "E", _defaultValues(8))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Disable for bit 8: RadioButton113, sending D with _onValues(8).
    ''' </summary>
    Private Sub ApplyFocusedOnValue8(sender As Object, e As EventArgs) Handles RadioButton113.CheckedChanged
        If RadioButton113.Checked Then
            LastReadText = GetLabelText(56)
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "D", _onValues(8))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Invert for bit 9: btnInv58, label 57.
    ''' </summary>
    Private Sub ApplyFocusedPointState9(sender As Object, e As EventArgs) Handles btnInv58.Click
        LastReadText = GetLabelText(57)
        If ideantifyInverce(ChannelIds(_focusedSlot), 9) = "U" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_focusedSlot), "U", _onValues(9))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_focusedSlot), "I", _defaultValues(9))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
    End Sub
    ''' <summary>
    ''' Enable for bit 9: RadioButton116. Only the radio that becomes checked writes; clearing its
    ''' partner RadioButton115 does nothing.
    ''' </summary>
    Private Sub ApplyFocusedOffValue9(sender As Object, e As EventArgs) Handles RadioButton116.CheckedChanged
        If RadioButton116.Checked Then
            LastReadText = GetLabelText(57)
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "E", _defaultValues(9))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Disable for bit 9: RadioButton115, label 57.
    ''' </summary>
    Private Sub ApplyFocusedOnValue9(sender As Object, e As EventArgs) Handles RadioButton115.CheckedChanged
        If RadioButton115.Checked Then
            LastReadText = GetLabelText(57)
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "D", _onValues(9))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Invert for bit 10: btnInv59, label 58 = 3×16+10.
    ''' </summary>
    Private Sub ApplyFocusedPointState10(sender As Object, e As EventArgs) Handles btnInv59.Click
        LastReadText = GetLabelText(58)
        If ideantifyInverce(ChannelIds(_focusedSlot), 10) = "U" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_focusedSlot), "U", _onValues(10))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_focusedSlot), "I", _defaultValues(10))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
    End Sub
    ''' <summary>
    ''' Enable for bit 10: RadioButton118, label 58.
    ''' </summary>
    Private Sub ApplyFocusedOffValue10(sender As Object, e As EventArgs) Handles RadioButton118.CheckedChanged
        If RadioButton118.Checked Then
            LastReadText = GetLabelText(58)
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "E", _defaultValues(10))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Disable for bit 10: RadioButton117, sending D with _onValues(10).
    ''' </summary>
    Private Sub ApplyFocusedOnValue10(sender As Object, e As EventArgs) Handles RadioButton117.CheckedChanged
        If RadioButton117.Checked Then
            LastReadText = GetLabelText(58)
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "D", _onValues(10))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Invert for bit 11: btnInv60, label 59.
    ''' </summary>
    Private Sub ApplyFocusedPointState11(sender As Object, e As EventArgs) Handles btnInv60.Click
        LastReadText = GetLabelText(59)
        If ideantifyInverce(ChannelIds(_focusedSlot), 11) = "U" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_focusedSlot), "U", _onValues(11))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_focusedSlot), "I", _defaultValues(11))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
    End Sub
    ''' <summary>
    ''' Enable for bit 11: RadioButton120, sending E with _defaultValues(11).
    ''' </summary>
    Private Sub ApplyFocusedOffValue11(sender As Object, e As EventArgs) Handles RadioButton120.CheckedChanged
        If RadioButton120.Checked Then
            LastReadText = GetLabelText(59)
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "E", _defaultValues(11))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Disable for bit 11: RadioButton119, label 59.
    ''' </summary>
    Private Sub ApplyFocusedOnValue11(sender As Object, e As EventArgs) Handles RadioButton119.CheckedChanged
        If RadioButton119.Checked Then
            LastReadText = GetLabelText(59)
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "D", _onValues(11))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Invert for bit 12: btnInv61, label 60 = 3×16+12.
    ''' </summary>
    Private Sub ApplyFocusedPointState12(sender As Object, e As EventArgs) Handles btnInv61.Click
        LastReadText = GetLabelText(60)
        If ideantifyInverce(ChannelIds(_focusedSlot), 12) = "U" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_focusedSlot), "U", _onValues(12))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_focusedSlot), "I", _defaultValues(12))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
    End Sub
    ''' <summary>
    ''' Enable for bit 12: RadioButton122, label 60.
    ''' </summary>
    Private Sub ApplyFocusedOffValue12(sender As Object, e As EventArgs) Handles RadioButton122.CheckedChanged
        If RadioButton122.Checked Then
            LastReadText = GetLabelText(60)
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "E", _defaultValues(12))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Disable for bit 12: RadioButton121, sending D with _onValues(12).
    ''' </summary>
    Private Sub ApplyFocusedOnValue12(sender As Object, e As EventArgs) Handles RadioButton121.CheckedChanged
        If RadioButton121.Checked Then
            LastReadText = GetLabelText(60)
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "D", _onValues(12))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Invert for bit 13: btnInv(49+13) = btnInv62, label 61.
    ''' </summary>
    Private Sub ApplyFocusedPointState13(sender As Object, e As EventArgs) Handles btnInv62.Click
        LastReadText = GetLabelText(61)
        If ideantifyInverce(ChannelIds(_focusedSlot), 13) = "U" Then
            ReadAndWritevalueForDI_AI(ChannelIds(_focusedSlot), "U", _onValues(13))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(_focusedSlot), "I", _defaultValues(13))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
    End Sub
    ''' <summary>
    ''' Enable for bit 13: RadioButton124, label 61.
    ''' </summary>
    Private Sub ApplyFocusedOffValue13(sender As Object, e As EventArgs) Handles RadioButton124.CheckedChanged
        If RadioButton124.Checked Then
            LastReadText = GetLabelText(61)
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "E", _defaultValues(13))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Disable for bit 13: RadioButton123, label 61.
    ''' </summary>
    Private Sub ApplyFocusedOnValue13(sender As Object, e As EventArgs) Handles RadioButton123.CheckedChanged
        If RadioButton123.Checked Then
            LastReadText = GetLabelText(61)
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "D", _onValues(13))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Enable for bit 14 of _focusedSlot: RadioButton(98+28) = RadioButton126, label 62 = 3×16+14.
    ''' </summary>
    Private Sub ApplyFocusedOffValue14(sender As Object, e As EventArgs) Handles RadioButton126.CheckedChanged
        If RadioButton126.Checked Then
            LastReadText = GetLabelText(62)
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "E", _defaultValues(14))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Disable for bit 14 of _focusedSlot. Bit 14 of _currentSlot, handled by btnInv47 at the top,
    ''' uses the same _onValues(14) and _defaultValues(14) entries, so these arrays are shared by
    ''' both slots and indexed by bit alone.
    ''' </summary>
    Private Sub ApplyFocusedOnValue14(sender As Object, e As EventArgs) Handles RadioButton125.CheckedChanged
        If RadioButton125.Checked Then
            LastReadText = GetLabelText(62)
            ReadAndWritevalueForDI_AI(AddressList(_focusedSlot), "D", _onValues(14))
            If _statusText = "/" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), ChannelIds(_focusedSlot), _focusedSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(_focusedSlot), 0, _focusedSlot)
            End If
        End If
    End Sub
End Class
