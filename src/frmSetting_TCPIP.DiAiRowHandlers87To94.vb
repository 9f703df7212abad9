' Event handlers for rows 6 to 14 of the unit selected by _selectedIndex: each turns an
' inverse-button click or a radio selection into a write, then refreshes the label colours. Every
' handler first stores the row's label text in LastReadText, then calls ReadAndWritevalueForDI_AI
' with a one-character code and the row's entry from _onValues or _defaultValues, then calls
' ColorAnalizLableForEnOrDisOrInv. Radio pairs write to the selected AddressList entry, and
' inverse buttons write to the selected ChannelIds entry. For row slot N the controls line up as
' label index 80+N, btnInv(81+N), RadioButton(161+2N) for the on value and RadioButton(162+2N) for
' the default value.
Imports System.Data.OleDb
Imports System.IO.Ports

Partial Public Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    '   Private varible for the Class
    ''' <summary>
    ''' Every handler here reads this, so each one acts on whichever unit is selected when its event
    ''' fires.
    ''' </summary>
    Private _selectedIndex As Integer = 5


    ''' <summary>
    ''' Inverse toggle for slot 6 (label 86). ideantifyInverce is asked about the selected channel
    ''' at slot 6, and its answer picks which code and value are written.
    ''' </summary>
    Private Sub ApplyInvertedSetting6(ByVal e As System.Object, ByVal o As System.EventArgs) Handles btnInv87.Click
        LastReadText = Me.GetLabelText(86)
        ' Only an exact "!" takes this branch, writing "!" with _onValues(6). Any other return,
        ' including an empty string, falls to the Else branch and writes "#" with
        ' _defaultValues(6).
        If (ideantifyInverce(ChannelIds.Item(_selectedIndex), 6) = "!") Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_selectedIndex), "!", _onValues(6))
        Else
            ' Unlike the radio handlers, the inverse handlers pass the ChannelIds entry as the
            ' first argument here, not the AddressList entry.
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_selectedIndex), "#", _defaultValues(6))
        End If
        ' The recolour always gets the real channel id in this handler; the radio handlers
        ' substitute 0 when _statusText is not "F".
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
    End Sub
    ''' <summary>
    ''' Default-value radio for slot 7. It is paired with RadioButton175, which writes the on value
    ''' for the same slot.
    ''' </summary>
    Private Sub ApplyRadioAltValue7(ByVal e As System.Object, ByVal o As System.EventArgs) Handles RadioButton176.CheckedChanged
        ' CheckedChanged fires on both buttons of a pair when the selection moves: on the one
        ' being cleared and on the one being set. This guard lets only the newly checked button
        ' write, so a switch produces one write, not two.
        If RadioButton176.Checked Then
            LastReadText = Me.GetLabelText(87)
            ' The code "4" always travels with _defaultValues(slot), and "5" with _onValues(slot).
            ' Keep that pairing if either array is reindexed.
            ReadAndWritevalueForDI_AI(AddressList.Item(_selectedIndex), "4", _defaultValues(7))
            ' The test reads _statusText after the write call has run, so it sees whatever value
            ' is held at that moment. "F" keeps the channel id for the recolour; anything else
            ' passes 0 instead.
            If (_statusText = "F") Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
            Else
                ' Passing 0 in place of the channel id is the only difference between the two
                ' recolour calls.
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), 0, _selectedIndex)
            End If
        End If

    End Sub
    ''' <summary>
    ''' On-value radio for slot 7 (label 87). It sends "5" with _onValues(7) to the selected
    ''' address, then recolours by the same "F" rule as its paired default radio.
    ''' </summary>
    Private Sub ApplyRadioValue7(ByVal e As System.Object, ByVal o As System.EventArgs) Handles RadioButton175.CheckedChanged
        If RadioButton175.Checked Then
            LastReadText = Me.GetLabelText(87)
            ' LastReadText was set just above, so any code reading it during this call sees label
            ' 87's text, not the text of a previously handled row.
            ReadAndWritevalueForDI_AI(AddressList.Item(_selectedIndex), "5", _onValues(7))
            If (_statusText = "F") Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), 0, _selectedIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Inverse toggle for slot 7 (button btnInv88, label 87). For example, if ideantifyInverce
    ''' returns "!" for slot 7, the channel gets "!" with _onValues(7); otherwise it gets "#" with
    ''' _defaultValues(7).
    ''' </summary>
    Private Sub ApplyInvertedSetting7(ByVal e As System.Object, ByVal o As System.EventArgs) Handles btnInv88.Click
        LastReadText = Me.GetLabelText(87)
        If (ideantifyInverce(ChannelIds.Item(_selectedIndex), 7) = "!") Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_selectedIndex), "!", _onValues(7))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_selectedIndex), "#", _defaultValues(7))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)

    End Sub
    ''' <summary>
    ''' Default-value radio for slot 8 (RadioButton178, label 88). It writes "4" with
    ''' _defaultValues(8) to the selected address.
    ''' </summary>
    Private Sub ApplyRadioAltValue8(ByVal e As System.Object, ByVal o As System.EventArgs) Handles RadioButton178.CheckedChanged
        If RadioButton178.Checked Then
            LastReadText = Me.GetLabelText(88)
            ReadAndWritevalueForDI_AI(AddressList.Item(_selectedIndex), "4", _defaultValues(8))
            If (_statusText = "F") Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), 0, _selectedIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' On-value radio for slot 8 (RadioButton177). It writes "5" with _onValues(8).
    ''' </summary>
    Private Sub ApplyRadioValue8(ByVal e As System.Object, ByVal o As System.EventArgs) Handles RadioButton177.CheckedChanged
        If RadioButton177.Checked Then
            LastReadText = Me.GetLabelText(88)
            ReadAndWritevalueForDI_AI(AddressList.Item(_selectedIndex), "5", _onValues(8))
            If (_statusText = "F") Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), 0, _selectedIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Inverse toggle for slot 8 (btnInv89). The label index 88 is one below the button number, as
    ''' in every inverse handler here.
    ''' </summary>
    Private Sub ApplyInvertedSetting8(ByVal e As System.Object, ByVal o As System.EventArgs) Handles btnInv89.Click
        LastReadText = Me.GetLabelText(88)
        If (ideantifyInverce(ChannelIds.Item(_selectedIndex), 8) = "!") Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_selectedIndex), "!", _onValues(8))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_selectedIndex), "#", _defaultValues(8))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
    End Sub
    ''' <summary>
    ''' Default-value radio for slot 9 (RadioButton180, label 89). Traced: RadioButton180 is
    ''' checked, so LastReadText takes label 89, then "4" is written with _defaultValues(9), then
    ''' the labels are recoloured.
    ''' </summary>
    Private Sub ApplyRadioAltValue9(ByVal e As System.Object, ByVal o As System.EventArgs) Handles RadioButton180.CheckedChanged
        If RadioButton180.Checked Then
            LastReadText = Me.GetLabelText(89)
            ReadAndWritevalueForDI_AI(AddressList.Item(_selectedIndex), "4", _defaultValues(9))
            If (_statusText = "F") Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), 0, _selectedIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' On-value radio for slot 9 (RadioButton179). Unchecking this button when RadioButton180 is
    ''' chosen does nothing, because of the Checked guard.
    ''' </summary>
    Private Sub ApplyRadioValue9(ByVal e As System.Object, ByVal o As System.EventArgs) Handles RadioButton179.CheckedChanged
        If RadioButton179.Checked Then
            LastReadText = Me.GetLabelText(89)
            ReadAndWritevalueForDI_AI(AddressList.Item(_selectedIndex), "5", _onValues(9))
            If (_statusText = "F") Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), 0, _selectedIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Inverse toggle for slot 9 (btnInv90, label 89). It reads the inversion state of the selected
    ''' channel for slot 9 before choosing "!" or "#".
    ''' </summary>
    Private Sub ApplyInvertedSetting9(ByVal e As System.Object, ByVal o As System.EventArgs) Handles btnInv90.Click
        LastReadText = Me.GetLabelText(89)
        If (ideantifyInverce(ChannelIds.Item(_selectedIndex), 9) = "!") Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_selectedIndex), "!", _onValues(9))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_selectedIndex), "#", _defaultValues(9))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
    End Sub
    ''' <summary>
    ''' Default-value radio for slot 10 (RadioButton182, label 90).
    ''' </summary>
    Private Sub ApplyRadioAltValue10(ByVal e As System.Object, ByVal o As System.EventArgs) Handles RadioButton182.CheckedChanged
        If RadioButton182.Checked Then
            LastReadText = Me.GetLabelText(90)
            ReadAndWritevalueForDI_AI(AddressList.Item(_selectedIndex), "4", _defaultValues(10))
            If (_statusText = "F") Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), 0, _selectedIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' On-value radio for slot 10 (RadioButton181). It writes "5" with _onValues(10).
    ''' </summary>
    Private Sub ApplyRadioValue10(ByVal e As System.Object, ByVal o As System.EventArgs) Handles RadioButton181.CheckedChanged
        If RadioButton181.Checked Then
            LastReadText = Me.GetLabelText(90)
            ReadAndWritevalueForDI_AI(AddressList.Item(_selectedIndex), "5", _onValues(10))
            If (_statusText = "F") Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), 0, _selectedIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Inverse toggle for slot 10 (btnInv91). _onValues and _defaultValues must have an entry at
    ''' index 10, and ChannelIds and AddressList must have one at _selectedIndex.
    ''' </summary>
    Private Sub ApplyInvertedSetting10(ByVal e As System.Object, ByVal o As System.EventArgs) Handles btnInv91.Click
        LastReadText = Me.GetLabelText(90)
        If (ideantifyInverce(ChannelIds.Item(_selectedIndex), 10) = "!") Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_selectedIndex), "!", _onValues(10))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_selectedIndex), "#", _defaultValues(10))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
    End Sub

    ''' <summary>
    ''' Default-value radio for slot 11 (RadioButton184, label 91).
    ''' </summary>
    Private Sub ApplyRadioAltValue11(ByVal e As System.Object, ByVal o As System.EventArgs) Handles RadioButton184.CheckedChanged
        If RadioButton184.Checked Then
            LastReadText = Me.GetLabelText(91)
            ReadAndWritevalueForDI_AI(AddressList.Item(_selectedIndex), "4", _defaultValues(11))
            If (_statusText = "F") Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), 0, _selectedIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' On-value radio for slot 11 (RadioButton183).
    ''' </summary>
    Private Sub ApplyRadioValue11(ByVal e As System.Object, ByVal o As System.EventArgs) Handles RadioButton183.CheckedChanged
        If RadioButton183.Checked Then
            LastReadText = Me.GetLabelText(91)
            ReadAndWritevalueForDI_AI(AddressList.Item(_selectedIndex), "5", _onValues(11))
            If (_statusText = "F") Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), 0, _selectedIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Inverse toggle for slot 11 (btnInv92, label 91).
    ''' </summary>
    Private Sub ApplyInvertedSetting11(ByVal e As System.Object, ByVal o As System.EventArgs) Handles btnInv92.Click
        LastReadText = Me.GetLabelText(91)
        If (ideantifyInverce(ChannelIds.Item(_selectedIndex), 11) = "!") Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_selectedIndex), "!", _onValues(11))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_selectedIndex), "#", _defaultValues(11))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
    End Sub
    ''' <summary>
    ''' Default-value radio for slot 12 (RadioButton186, label 92).
    ''' </summary>
    Private Sub ApplyRadioAltValue12(ByVal e As System.Object, ByVal o As System.EventArgs) Handles RadioButton186.CheckedChanged
        If RadioButton186.Checked Then
            LastReadText = Me.GetLabelText(92)
            ReadAndWritevalueForDI_AI(AddressList.Item(_selectedIndex), "4", _defaultValues(12))
            If (_statusText = "F") Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), 0, _selectedIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' On-value radio for slot 12 (RadioButton185).
    ''' </summary>
    Private Sub ApplyRadioValue12(ByVal e As System.Object, ByVal o As System.EventArgs) Handles RadioButton185.CheckedChanged
        If RadioButton185.Checked Then
            LastReadText = Me.GetLabelText(92)
            ReadAndWritevalueForDI_AI(AddressList.Item(_selectedIndex), "5", _onValues(12))
            If (_statusText = "F") Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), 0, _selectedIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Inverse toggle for slot 12 (btnInv93, label 92).
    ''' </summary>
    Private Sub ApplyInvertedSetting12(ByVal e As System.Object, ByVal o As System.EventArgs) Handles btnInv93.Click
        LastReadText = Me.GetLabelText(92)
        If (ideantifyInverce(ChannelIds.Item(_selectedIndex), 12) = "!") Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_selectedIndex), "!", _onValues(12))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_selectedIndex), "#", _defaultValues(12))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
    End Sub
    ''' <summary>
    ''' Default-value radio for slot 13 (RadioButton188, label 93).
    ''' </summary>
    Private Sub ApplyRadioAltValue13(ByVal e As System.Object, ByVal o As System.EventArgs) Handles RadioButton188.CheckedChanged
        If RadioButton188.Checked Then
            LastReadText = Me.GetLabelText(93)
            ReadAndWritevalueForDI_AI(AddressList.Item(_selectedIndex), "4", _defaultValues(13))
            If (_statusText = "F") Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), 0, _selectedIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' On-value radio for slot 13 (RadioButton187).
    ''' </summary>
    Private Sub ApplyRadioValue13(ByVal e As System.Object, ByVal o As System.EventArgs) Handles RadioButton187.CheckedChanged
        If RadioButton187.Checked Then
            LastReadText = Me.GetLabelText(93)
            ReadAndWritevalueForDI_AI(AddressList.Item(_selectedIndex), "5", _onValues(13))
            If (_statusText = "F") Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), 0, _selectedIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Inverse toggle for slot 13 (btnInv94, label 93). Checking against the formula: 81+13 gives
    ''' button 94 and 80+13 gives label 93.
    ''' </summary>
    Private Sub ApplyInvertedSetting13(ByVal e As System.Object, ByVal o As System.EventArgs) Handles btnInv94.Click
        LastReadText = Me.GetLabelText(93)
        If (ideantifyInverce(ChannelIds.Item(_selectedIndex), 13) = "!") Then
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_selectedIndex), "!", _onValues(13))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds.Item(_selectedIndex), "#", _defaultValues(13))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
    End Sub
    ''' <summary>
    ''' Default-value radio for slot 14 (RadioButton190 = 162+2×14, label 94). It writes "4" with
    ''' _defaultValues(14).
    ''' </summary>
    Private Sub ApplyRadioAltValue14(ByVal e As System.Object, ByVal o As System.EventArgs) Handles RadioButton190.CheckedChanged
        If RadioButton190.Checked Then
            LastReadText = Me.GetLabelText(94)
            ReadAndWritevalueForDI_AI(AddressList.Item(_selectedIndex), "4", _defaultValues(14))
            If (_statusText = "F") Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), 0, _selectedIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' On-value radio for slot 14 (RadioButton189 = 161+2×14). It writes "5" with _onValues(14) and
    ''' recolours with the channel id only when _statusText is "F".
    ''' </summary>
    Private Sub ApplyRadioValue14(ByVal e As System.Object, ByVal o As System.EventArgs) Handles RadioButton189.CheckedChanged
        If RadioButton189.Checked Then
            LastReadText = Me.GetLabelText(94)
            ReadAndWritevalueForDI_AI(AddressList.Item(_selectedIndex), "5", _onValues(14))
            If (_statusText = "F") Then
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), ChannelIds.Item(_selectedIndex), _selectedIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList.Item(_selectedIndex), 0, _selectedIndex)
            End If
        End If
    End Sub

End Class
