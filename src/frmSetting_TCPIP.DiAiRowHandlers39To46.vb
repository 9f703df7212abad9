' Handles the per-channel clicks for channels 6 to 14 of the slot chosen by _currentSlot, each
' writing one setting to the device and then recolouring that channel's label. Two handler shapes
' repeat. An inversion button asks ideantifyInverce whether to write in "Device" or "Index" mode,
' addressing the device by ChannelIds(_currentSlot). An NC/NO radio pair writes "NC" or "NO"
' through AddressList(_currentSlot). Every handler stores the channel's label text in
' LastReadText, then writes, then calls ColorAnalizLableForEnOrDisOrInv, always in that order. The
' slot decides the target; the channel number only picks the label, the index into _onValues or
' _defaultValues, and the number passed to ideantifyInverce.
Imports System.IO.Ports
Imports MfgControl.AdvancedHMI.Drivers

Partial Public Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Flips the channel-6 setting: ideantifyInverce picks the mode and value to write, then the
    ''' label is recoloured. Each channel reads its label at channel + 32, e.g. channel 6 uses label
    ''' 38.
    ''' </summary>
    Private Sub ApplyChannel6(sender As System.Object, e As System.EventArgs) Handles btnInv39.Click
        ' LastReadText is assigned before ideantifyInverce and the write run, so both calls happen
        ' with this channel's label text already stored in the shared field.
        LastReadText = GetLabelText(38)
        ' The inversion path addresses the device by ChannelIds(_currentSlot), while the NC/NO
        ' radio handlers pass AddressList(_currentSlot).
        If ideantifyInverce(ChannelIds(_currentSlot), 6) = "Device" Then
            ' The test is an exact string match: only a return of "Device" takes this branch, and
            ' any other result falls through to the "Index" write below.
            ReadAndWritevalueForDI_AI(Me.ChannelIds(_currentSlot), "Device", _onValues(6))
        Else
            ' Index mode pairs with _defaultValues and Device mode with _onValues, the same split
            ' the NC and NO radios use.
            ReadAndWritevalueForDI_AI(Me.ChannelIds(_currentSlot), "Index", _defaultValues(6))
        End If

        ' Reached after either branch, so the label is refreshed for both the "Device" and the
        ' "Index" write.
        ColorAnalizLableForEnOrDisOrInv(Me.AddressList(Me._currentSlot), Me.ChannelIds(Me._currentSlot), _currentSlot)

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the button being checked and for its partner losing the check.
    ''' The Checked test lets only the newly selected button act, so one click on a pair causes one
    ''' device write, not two.
    ''' </summary>
    Private Sub SelectChannel7Primary(sender As System.Object, e As System.EventArgs) Handles RadioButton80.CheckedChanged
        If RadioButton80.Checked Then
            ' Channel 7 pairs with label 39, keeping the channel + 32 offset used by every handler
            ' in this file.
            LastReadText = GetLabelText(39)

            ' NC writes take _defaultValues and NO writes take _onValues, both indexed by the
            ' channel number, not by the slot.
            ReadAndWritevalueForDI_AI(Me.AddressList(_currentSlot), "NC", _defaultValues(7))

            ' This test runs after the write, so it sees whatever _statusText holds once that call
            ' returns. The comparison is an exact string match against "NO".
            If _statusText = "NO" Then
                ' No argument here names the channel, so nothing passed to the recolouring call
                ' distinguishes channel 7 from the slot's other channels; only the address, the id
                ' and the slot index are given.
                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), Me.ChannelIds(_currentSlot), _currentSlot)

            Else

                ' 0 takes the place of the channel id here; only a "NO" status passes the real id
                ' from ChannelIds.
                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), 0, _currentSlot)
            End If


        End If
    End Sub

    ''' <summary>
    ''' Mirrors the channel-7 NC handler but writes "NO" with _onValues(7). The status check and
    ''' recolouring that follow are identical.
    ''' </summary>
    Private Sub SelectChannel7Secondary(sender As System.Object, e As System.EventArgs) Handles RadioButton79.CheckedChanged
        If RadioButton79.Checked Then
            ' Reading label 39 again means both radios of the pair leave the same text in
            ' LastReadText, whichever one is chosen.
            LastReadText = GetLabelText(39)

            ' Same AddressList(_currentSlot) target as the NC radio; only the mode string and the
            ' value array differ between the two halves of a pair.
            ReadAndWritevalueForDI_AI(Me.AddressList(_currentSlot), "NO", _onValues(7))

            If _statusText = "NO" Then
                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), Me.ChannelIds(_currentSlot), _currentSlot)

            Else

                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), 0, _currentSlot)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Channel-7 counterpart of ApplyChannel6, using label 39 and index 7 in both value arrays.
    ''' </summary>
    Private Sub ApplyChannel7(sender As System.Object, e As System.EventArgs) Handles btnInv40.Click
        ' Label 39 and btnInv40 follow the numbering seen for channel 6: label is channel + 32 and
        ' inversion button is channel + 33, so 7 gives 39 and 40.
        LastReadText = GetLabelText(39)

        ' ChannelIds(_currentSlot) is the same for every channel of the slot, so the 7 is the only
        ' argument here that differs from the other channels' inversion handlers.
        If ideantifyInverce(ChannelIds(_currentSlot), 7) = "Device" Then
            ReadAndWritevalueForDI_AI(Me.ChannelIds(_currentSlot), "Device", _onValues(7))
        Else
            ReadAndWritevalueForDI_AI(Me.ChannelIds(_currentSlot), "Index", _defaultValues(7))
        End If
        ColorAnalizLableForEnOrDisOrInv(Me.AddressList(Me._currentSlot), Me.ChannelIds(Me._currentSlot), _currentSlot)
    End Sub

    ''' <summary>
    ''' Channel 8 NC radio. Radio numbers follow 2 × channel + 66 for NC and 2 × channel + 65 for
    ''' NO, e.g. 2 × 8 + 66 = 82 here and 81 for the NO partner; the label is 8 + 32 = 40.
    ''' </summary>
    Private Sub SelectChannel8Primary(sender As System.Object, e As System.EventArgs) Handles RadioButton82.CheckedChanged
        If RadioButton82.Checked Then
            LastReadText = GetLabelText(40)

            ' _defaultValues(8) is also what the channel-8 inversion button sends in its "Index"
            ' branch, so an NC write and an Index write for channel 8 send the same value.
            ReadAndWritevalueForDI_AI(Me.AddressList(_currentSlot), "NC", _defaultValues(8))

            ' _statusText is a form field rather than a return value, so this branch depends on
            ' what the write left in it; if the write leaves it unchanged, the result of an
            ' earlier call decides the colouring.
            If _statusText = "NO" Then
                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), Me.ChannelIds(_currentSlot), _currentSlot)

            Else

                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), 0, _currentSlot)
            End If

        End If
    End Sub

    ''' <summary>
    ''' NO partner of channel 8, radio number 2 × 8 + 65 = 81, reading the same label 40 as
    ''' RadioButton82.
    ''' </summary>
    Private Sub SelectChannel8Secondary(sender As System.Object, e As System.EventArgs) Handles RadioButton81.CheckedChanged
        If RadioButton81.Checked Then
            LastReadText = GetLabelText(40)

            ' _onValues(8) is also what the channel-8 "Device" inversion write sends, so NO and
            ' Device mode share one value per channel.
            ReadAndWritevalueForDI_AI(Me.AddressList(_currentSlot), "NO", _onValues(8))

            If _statusText = "NO" Then
                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), Me.ChannelIds(_currentSlot), _currentSlot)

            Else

                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), 0, _currentSlot)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Channel 8 inversion, btnInv41 = 8 + 33. Label 40 is read here too, so this button and the
    ''' RadioButton82/81 pair leave identical text in LastReadText.
    ''' </summary>
    Private Sub ApplyChannel8(sender As System.Object, e As System.EventArgs) Handles btnInv41.Click
        LastReadText = GetLabelText(40)

        If ideantifyInverce(ChannelIds(_currentSlot), 8) = "Device" Then
            ReadAndWritevalueForDI_AI(Me.ChannelIds(_currentSlot), "Device", _onValues(8))
        Else
            ReadAndWritevalueForDI_AI(Me.ChannelIds(_currentSlot), "Index", _defaultValues(8))
        End If
        ' After an inversion the recolouring call always receives the real ChannelIds entry,
        ' whereas the radio handlers pass 0 whenever _statusText is not "NO".
        ColorAnalizLableForEnOrDisOrInv(Me.AddressList(Me._currentSlot), Me.ChannelIds(Me._currentSlot), _currentSlot)
    End Sub

    ''' <summary>
    ''' Channel 9: label 9 + 32 = 41, NC radio 2 × 9 + 66 = 84, NO radio 83, inversion button
    ''' btnInv42.
    ''' </summary>
    Private Sub SelectChannel9Primary(sender As System.Object, e As System.EventArgs) Handles RadioButton84.CheckedChanged
        If RadioButton84.Checked Then
            LastReadText = GetLabelText(41)

            ReadAndWritevalueForDI_AI(Me.AddressList(_currentSlot), "NC", _defaultValues(9))

            If _statusText = "NO" Then
                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), Me.ChannelIds(_currentSlot), _currentSlot)

            Else

                ' With any status other than "NO" the id argument is 0, while the address and slot
                ' index match the other branch.
                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), 0, _currentSlot)
            End If

        End If
    End Sub

    ''' <summary>
    ''' NO half of channel 9, RadioButton83, writing _onValues(9) to the same slot address as
    ''' RadioButton84.
    ''' </summary>
    Private Sub SelectChannel9Secondary(sender As System.Object, e As System.EventArgs) Handles RadioButton83.CheckedChanged
        If RadioButton83.Checked Then
            LastReadText = GetLabelText(41)

            ReadAndWritevalueForDI_AI(Me.AddressList(_currentSlot), "NO", _onValues(9))

            If _statusText = "NO" Then
                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), Me.ChannelIds(_currentSlot), _currentSlot)

            Else

                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), 0, _currentSlot)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Inversion for channel 9; ideantifyInverce gets 9, the same number that indexes both value
    ''' arrays below.
    ''' </summary>
    Private Sub ApplyChannel9(sender As System.Object, e As System.EventArgs) Handles btnInv42.Click
        LastReadText = GetLabelText(41)

        If ideantifyInverce(ChannelIds(_currentSlot), 9) = "Device" Then
            ReadAndWritevalueForDI_AI(Me.ChannelIds(_currentSlot), "Device", _onValues(9))
        Else
            ReadAndWritevalueForDI_AI(Me.ChannelIds(_currentSlot), "Index", _defaultValues(9))
        End If
        ColorAnalizLableForEnOrDisOrInv(Me.AddressList(Me._currentSlot), Me.ChannelIds(Me._currentSlot), _currentSlot)
    End Sub

    ''' <summary>
    ''' Channel 10: label 42, radios 86 (NC) and 85 (NO), inversion button btnInv43.
    ''' </summary>
    Private Sub SelectChannel10Primary(sender As System.Object, e As System.EventArgs) Handles RadioButton86.CheckedChanged
        If RadioButton86.Checked Then
            LastReadText = GetLabelText(42)

            ' Index 10 here matches the channel, not the label (42) or the radio number (86); an
            ' edit to one handler must keep channel, label and array index in step.
            ReadAndWritevalueForDI_AI(Me.AddressList(_currentSlot), "NC", _defaultValues(10))

            If _statusText = "NO" Then
                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), Me.ChannelIds(_currentSlot), _currentSlot)

            Else

                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), 0, _currentSlot)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Channel 10 NO radio, 2 × 10 + 65 = 85.
    ''' </summary>
    Private Sub SelectChannel10Secondary(sender As System.Object, e As System.EventArgs) Handles RadioButton85.CheckedChanged
        If RadioButton85.Checked Then
            LastReadText = GetLabelText(42)

            ReadAndWritevalueForDI_AI(Me.AddressList(_currentSlot), "NO", _onValues(10))

            If _statusText = "NO" Then
                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), Me.ChannelIds(_currentSlot), _currentSlot)

            Else

                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), 0, _currentSlot)
            End If

        End If
    End Sub

    ''' <summary>
    ''' ApplyChannel10 reaches the device through ChannelIds while its radios use AddressList; both
    ''' lookups use the same _currentSlot, so changing the slot retargets all three channel-10
    ''' handlers at once.
    ''' </summary>
    Private Sub ApplyChannel10(sender As System.Object, e As System.EventArgs) Handles btnInv43.Click
        LastReadText = GetLabelText(42)

        If ideantifyInverce(ChannelIds(_currentSlot), 10) = "Device" Then
            ReadAndWritevalueForDI_AI(Me.ChannelIds(_currentSlot), "Device", _onValues(10))
        Else
            ReadAndWritevalueForDI_AI(Me.ChannelIds(_currentSlot), "Index", _defaultValues(10))
        End If
        ColorAnalizLableForEnOrDisOrInv(Me.AddressList(Me._currentSlot), Me.ChannelIds(Me._currentSlot), _currentSlot)
    End Sub

    ''' <summary>
    ''' Channel 11: 11 + 32 = 43 for the label, 2 × 11 + 66 = 88 for NC, 87 for NO, btnInv44 for
    ''' inversion.
    ''' </summary>
    Private Sub SelectChannel11Primary(sender As System.Object, e As System.EventArgs) Handles RadioButton88.CheckedChanged
        If RadioButton88.Checked Then
            LastReadText = GetLabelText(43)

            ReadAndWritevalueForDI_AI(Me.AddressList(_currentSlot), "NC", _defaultValues(11))

            If _statusText = "NO" Then
                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), Me.ChannelIds(_currentSlot), _currentSlot)

            Else

                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), 0, _currentSlot)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Channel 11 NO radio; same status test and recolouring as its NC partner.
    ''' </summary>
    Private Sub SelectChannel11Secondary(sender As System.Object, e As System.EventArgs) Handles RadioButton87.CheckedChanged
        If RadioButton87.Checked Then
            LastReadText = GetLabelText(43)

            ReadAndWritevalueForDI_AI(Me.AddressList(_currentSlot), "NO", _onValues(11))

            If _statusText = "NO" Then
                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), Me.ChannelIds(_currentSlot), _currentSlot)

            Else

                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), 0, _currentSlot)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Channel 11 inversion; channel number 11 goes to ideantifyInverce and indexes both arrays.
    ''' </summary>
    Private Sub ApplyChannel11(sender As System.Object, e As System.EventArgs) Handles btnInv44.Click
        LastReadText = GetLabelText(43)

        If ideantifyInverce(ChannelIds(_currentSlot), 11) = "Device" Then
            ReadAndWritevalueForDI_AI(Me.ChannelIds(_currentSlot), "Device", _onValues(11))
        Else
            ReadAndWritevalueForDI_AI(Me.ChannelIds(_currentSlot), "Index", _defaultValues(11))
        End If
        ColorAnalizLableForEnOrDisOrInv(Me.AddressList(Me._currentSlot), Me.ChannelIds(Me._currentSlot), _currentSlot)
    End Sub

    ''' <summary>
    ''' Channel 12: label 44, radios 90 (NC) and 89 (NO), inversion button btnInv45.
    ''' </summary>
    Private Sub SelectChannel12Primary(sender As System.Object, e As System.EventArgs) Handles RadioButton90.CheckedChanged
        If RadioButton90.Checked Then
            LastReadText = GetLabelText(44)

            ReadAndWritevalueForDI_AI(Me.AddressList(_currentSlot), "NC", _defaultValues(12))

            If _statusText = "NO" Then
                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), Me.ChannelIds(_currentSlot), _currentSlot)

            Else

                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), 0, _currentSlot)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Channel 12 NO radio, 2 × 12 + 65 = 89, writing _onValues(12).
    ''' </summary>
    Private Sub SelectChannel12Secondary(sender As System.Object, e As System.EventArgs) Handles RadioButton89.CheckedChanged
        If RadioButton89.Checked Then
            LastReadText = GetLabelText(44)

            ReadAndWritevalueForDI_AI(Me.AddressList(_currentSlot), "NO", _onValues(12))

            If _statusText = "NO" Then
                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), Me.ChannelIds(_currentSlot), _currentSlot)

            Else

                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), 0, _currentSlot)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Channel 12 inversion; reads label 44 like its radio pair.
    ''' </summary>
    Private Sub ApplyChannel12(sender As System.Object, e As System.EventArgs) Handles btnInv45.Click
        LastReadText = GetLabelText(44)

        If ideantifyInverce(ChannelIds(_currentSlot), 12) = "Device" Then
            ReadAndWritevalueForDI_AI(Me.ChannelIds(_currentSlot), "Device", _onValues(12))
        Else
            ReadAndWritevalueForDI_AI(Me.ChannelIds(_currentSlot), "Index", _defaultValues(12))
        End If
        ColorAnalizLableForEnOrDisOrInv(Me.AddressList(Me._currentSlot), Me.ChannelIds(Me._currentSlot), _currentSlot)
    End Sub

    ''' <summary>
    ''' Channel 13: label 45, radios 92 (NC) and 91 (NO), inversion button btnInv46.
    ''' </summary>
    Private Sub SelectChannel13Primary(sender As System.Object, e As System.EventArgs) Handles RadioButton92.CheckedChanged
        If RadioButton92.Checked Then
            LastReadText = GetLabelText(45)

            ReadAndWritevalueForDI_AI(Me.AddressList(_currentSlot), "NC", _defaultValues(13))

            If _statusText = "NO" Then
                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), Me.ChannelIds(_currentSlot), _currentSlot)

            Else

                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), 0, _currentSlot)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Channel 13 NO radio, 2 × 13 + 65 = 91.
    ''' </summary>
    Private Sub SelectChannel13Secondary(sender As System.Object, e As System.EventArgs) Handles RadioButton91.CheckedChanged
        If RadioButton91.Checked Then
            LastReadText = GetLabelText(45)

            ReadAndWritevalueForDI_AI(Me.AddressList(_currentSlot), "NO", _onValues(13))

            If _statusText = "NO" Then
                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), Me.ChannelIds(_currentSlot), _currentSlot)

            Else

                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), 0, _currentSlot)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Last inversion button here, btnInv46 = 13 + 33; its label 45 is shared with RadioButton92
    ''' and RadioButton91.
    ''' </summary>
    Private Sub ApplyChannel13(sender As System.Object, e As System.EventArgs) Handles btnInv46.Click
        LastReadText = GetLabelText(45)

        If ideantifyInverce(ChannelIds(_currentSlot), 13) = "Device" Then
            ReadAndWritevalueForDI_AI(Me.ChannelIds(_currentSlot), "Device", _onValues(13))
        Else
            ReadAndWritevalueForDI_AI(Me.ChannelIds(_currentSlot), "Index", _defaultValues(13))
        End If
        ColorAnalizLableForEnOrDisOrInv(Me.AddressList(Me._currentSlot), Me.ChannelIds(Me._currentSlot), _currentSlot)
    End Sub


    ''' <summary>
    ''' Channel 14: label 14 + 32 = 46, NC radio 2 × 14 + 66 = 94.
    ''' </summary>
    Private Sub SelectChannel14Primary(sender As System.Object, e As System.EventArgs) Handles RadioButton94.CheckedChanged
        If RadioButton94.Checked Then
            LastReadText = GetLabelText(46)

            ReadAndWritevalueForDI_AI(Me.AddressList(_currentSlot), "NC", _defaultValues(14))

            ' Same exact match against "NO" as every other radio handler; a status with extra
            ' spaces takes the 0-id branch.
            If _statusText = "NO" Then
                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), Me.ChannelIds(_currentSlot), _currentSlot)

            Else

                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), 0, _currentSlot)
            End If

        End If
    End Sub

    ''' <summary>
    ''' NO half of channel 14, 2 × 14 + 65 = 93, ending the run of radio pairs that starts with
    ''' RadioButton80 and RadioButton79 for channel 7.
    ''' </summary>
    Private Sub SelectChannel14Secondary(sender As System.Object, e As System.EventArgs) Handles RadioButton93.CheckedChanged
        If RadioButton93.Checked Then
            LastReadText = GetLabelText(46)

            ReadAndWritevalueForDI_AI(Me.AddressList(_currentSlot), "NO", _onValues(14))

            If _statusText = "NO" Then
                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), Me.ChannelIds(_currentSlot), _currentSlot)

            Else

                ' Like every radio handler, this ends with the label recoloured whichever branch
                ' runs.
                ColorAnalizLableForEnOrDisOrInv(Me.AddressList(_currentSlot), 0, _currentSlot)
            End If

        End If
    End Sub

End Class
