' Handles the radio buttons and inversion buttons for label indices 31 through 39: each one writes
' a value through ReadAndWritevalueForDI_AI and then repaints the channel's label with
' ColorAnalizLableForEnOrDisOrInv. Every radio handler acts only when its button becomes checked.
' It stores the label text in _statusText, writes HighValues or LowValues at the label's array
' position, and picks the repaint code from _statusText2. Label 31 works on the channel at
' _currentPageIndex with position 15, while labels 32 to 39 work on the channel at
' _secondChannelIndex with positions 0 to 7. The btnInv handlers ask ideantifyInverce for the
' position's state and write the matching high or low value before repainting.
Imports MfgControl.AdvancedHMI.Drivers
Imports MfgControl.AdvancedHMI.Controls


Partial Public Class frmSetting_Serial
    Inherits Form

    'set value

#Region "Digit input"



#Region "RadioButton63"

    ''' <summary>
    ''' CheckedChanged fires both when a button is checked and when it is unchecked, so the Checked
    ''' test limits the write to the newly selected button. Switching inside a radio group therefore
    ''' writes once, not twice. Label 31 pairs with position 15 of HighValues on the current page's
    ''' channel.
    ''' </summary>
    Private Sub ApplyFirstChannelPrimary63(sender As Object, e As EventArgs) Handles RadioButton63.CheckedChanged
        If RadioButton63.Checked = True Then
            _statusText = GetLabelText(31)
            ' The channel address and the literal "16384" are the same in every radio handler in
            ' this file; only the value array and its position change from handler to handler.
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), "16384", HighValues(15))
            ' _statusText2 is read after the write, so whatever it holds at that moment decides
            ' between repainting with the channel's code and repainting with 0.
            If _statusText2 = "Enable" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)

            Else
                ' Passing 0 in place of the channel code is the only difference from the Enable
                ' branch.
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
            End If

        End If

    End Sub
#End Region

#Region "btnInv32"

    ''' <summary>
    ''' Label 31 uses position 15 both in the ideantifyInverce query and in the High/Low lookup. The
    ''' two must stay in step, or a state read for one input would be written for another.
    ''' </summary>
    Private Sub RefreshFirstChannel31(sender As Object, e As EventArgs) Handles btnInv32.Click

        _statusText = GetLabelText(31)

        ' Only an exact "si" result selects the high value with the "si" tag; any other result
        ' falls through to the low value tagged "no".
        If ideantifyInverce(_channelCodes(_currentPageIndex), 15) = "si" Then
            ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "si", HighValues(15))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "no", LowValues(15))
        End If
        ' Unlike the radio handlers, this repaint always uses the channel code, with no
        ' _statusText2 check.
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
    End Sub
#End Region


#Region "RadioButton66"

    ''' <summary>
    ''' Label 32 maps to position 0 on the channel at _secondChannelIndex. This button writes
    ''' LowValues(0), and RadioButton65 writes HighValues(0) for the same label and channel.
    ''' </summary>
    Private Sub ApplySecondChannelAlternate66(sender As Object, e As EventArgs) Handles RadioButton66.CheckedChanged
        If RadioButton66.Checked = True Then
            _statusText = GetLabelText(32)
            ReadAndWritevalueForDI_AI(_channelAddresses(_secondChannelIndex), "16384", LowValues(0))
            ' Same Enable test as the other radio handlers: the channel code is used only when
            ' _statusText2 equals "Enable" exactly.
            If _statusText2 = "Enable" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)

            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), 0, _secondChannelIndex)
            End If

        End If
    End Sub
#End Region

#Region "RadioButton65"

    ''' <summary>
    ''' Counterpart to ApplySecondChannelAlternate66, with the same label, channel and position, but
    ''' it writes the high value.
    ''' </summary>
    Private Sub ApplySecondChannelPrimary65(sender As Object, e As EventArgs) Handles RadioButton65.CheckedChanged
        If RadioButton65.Checked = True Then
            _statusText = GetLabelText(32)
            ReadAndWritevalueForDI_AI(_channelAddresses(_secondChannelIndex), "16384", HighValues(0))
            If _statusText2 = "Enable" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)

            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), 0, _secondChannelIndex)
            End If

        End If

    End Sub
#End Region

#Region "btnInv33"

    ''' <summary>
    ''' Queries and writes position 0, matching the radio buttons for label 32, then repaints the
    ''' second channel.
    ''' </summary>
    Private Sub RefreshSecondChannel32(sender As Object, e As EventArgs) Handles btnInv33.Click
        _statusText = GetLabelText(32)
        If ideantifyInverce(_channelCodes(_secondChannelIndex), 0) = "si" Then
            ReadAndWritevalueForDI_AI(_channelCodes(_secondChannelIndex), "si", HighValues(0))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_secondChannelIndex), "no", LowValues(0))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)
    End Sub
#End Region


#Region "RadioButton68"

    ''' <summary>
    ''' From here on, the position for the second channel is the label index minus 32. Label 33 uses
    ''' position 1, and label 38 uses position 6, for example.
    ''' </summary>
    Private Sub ApplySecondChannelAlternate68(sender As Object, e As EventArgs) Handles RadioButton68.CheckedChanged
        If RadioButton68.Checked = True Then
            _statusText = GetLabelText(33)
            ReadAndWritevalueForDI_AI(_channelAddresses(_secondChannelIndex), "16384", LowValues(1))
            If _statusText2 = "Enable" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)

            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), 0, _secondChannelIndex)
            End If

        End If
    End Sub
#End Region

#Region "RadioButton67"

    ''' <summary>
    ''' High-value side of label 33, writing HighValues(1) to the second channel's address.
    ''' </summary>
    Private Sub ApplySecondChannelPrimary67(sender As Object, e As EventArgs) Handles RadioButton67.CheckedChanged
        If RadioButton67.Checked = True Then
            _statusText = GetLabelText(33)
            ReadAndWritevalueForDI_AI(_channelAddresses(_secondChannelIndex), "16384", HighValues(1))
            If _statusText2 = "Enable" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)

            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), 0, _secondChannelIndex)
            End If

        End If
    End Sub
#End Region

#Region "btnInv34"

    ''' <summary>
    ''' Label 33 inversion: position 1 is both checked and written, so ideantifyInverce and the
    ''' High/Low lookup refer to the same input.
    ''' </summary>
    Private Sub RefreshSecondChannel33(sender As Object, e As EventArgs) Handles btnInv34.Click
        _statusText = GetLabelText(33)
        If ideantifyInverce(_channelCodes(_secondChannelIndex), 1) = "si" Then
            ReadAndWritevalueForDI_AI(_channelCodes(_secondChannelIndex), "si", HighValues(1))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_secondChannelIndex), "no", LowValues(1))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)
    End Sub
#End Region


#Region "RadioButton70"

    ''' <summary>
    ''' Label 34, position 2: writes LowValues(2) when this button becomes checked.
    ''' </summary>
    Private Sub ApplySecondChannelAlternate70(sender As Object, e As EventArgs) Handles RadioButton70.CheckedChanged
        If RadioButton70.Checked = True Then
            _statusText = GetLabelText(34)
            ReadAndWritevalueForDI_AI(_channelAddresses(_secondChannelIndex), "16384", LowValues(2))
            If _statusText2 = "Enable" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)

            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), 0, _secondChannelIndex)
            End If

        End If
    End Sub
#End Region

#Region "RadioButton69"

    ''' <summary>
    ''' Label 34, position 2: writes HighValues(2) when this button becomes checked.
    ''' </summary>
    Private Sub ApplySecondChannelPrimary69(sender As Object, e As EventArgs) Handles RadioButton69.CheckedChanged
        If RadioButton69.Checked = True Then
            _statusText = GetLabelText(34)
            ReadAndWritevalueForDI_AI(_channelAddresses(_secondChannelIndex), "16384", HighValues(2))
            If _statusText2 = "Enable" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)

            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), 0, _secondChannelIndex)
            End If

        End If

    End Sub
#End Region

#Region "btnInv35"

    ''' <summary>
    ''' Label 34 inversion, using position 2 for both the query and the write.
    ''' </summary>
    Private Sub RefreshSecondChannel34(sender As Object, e As EventArgs) Handles btnInv35.Click
        _statusText = GetLabelText(34)
        If ideantifyInverce(_channelCodes(_secondChannelIndex), 2) = "si" Then
            ReadAndWritevalueForDI_AI(_channelCodes(_secondChannelIndex), "si", HighValues(2))

        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_secondChannelIndex), "no", LowValues(2))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)
    End Sub
#End Region


#Region "RadioButton72"

    ''' <summary>
    ''' Label 35, position 3, low value; the repaint code depends on _statusText2 as read after the
    ''' write.
    ''' </summary>
    Private Sub ApplySecondChannelAlternate72(sender As Object, e As EventArgs) Handles RadioButton72.CheckedChanged
        If RadioButton72.Checked = True Then
            _statusText = GetLabelText(35)
            ReadAndWritevalueForDI_AI(_channelAddresses(_secondChannelIndex), "16384", LowValues(3))
            If _statusText2 = "Enable" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)

            Else

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), 0, _secondChannelIndex)
            End If

        End If
    End Sub
#End Region

#Region "RadioButton71"

    ''' <summary>
    ''' Label 35, position 3, high value, written to the same address as RadioButton72.
    ''' </summary>
    Private Sub ApplySecondChannelPrimary71(sender As Object, e As EventArgs) Handles RadioButton71.CheckedChanged
        If RadioButton71.Checked = True Then
            _statusText = GetLabelText(35)
            ReadAndWritevalueForDI_AI(_channelAddresses(_secondChannelIndex), "16384", HighValues(3))
            If _statusText2 = "Enable" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)

            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), 0, _secondChannelIndex)
            End If

        End If

    End Sub
#End Region

#Region "btnInv36"

    ''' <summary>
    ''' Label 35 inversion at position 3. _statusText is set first so it holds this label's text
    ''' while the write and the repaint run.
    ''' </summary>
    Private Sub RefreshSecondChannel35(sender As Object, e As EventArgs) Handles btnInv36.Click
        _statusText = GetLabelText(35)
        If ideantifyInverce(_channelCodes(_secondChannelIndex), 3) = "si" Then
            ReadAndWritevalueForDI_AI(_channelCodes(_secondChannelIndex), "si", HighValues(3))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_secondChannelIndex), "no", LowValues(3))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)
    End Sub
#End Region


#Region "RadioButton74"

    ''' <summary>
    ''' Label 36, position 4, low value on the second channel.
    ''' </summary>
    Private Sub ApplySecondChannelAlternate74(sender As Object, e As EventArgs) Handles RadioButton74.CheckedChanged
        If RadioButton74.Checked = True Then
            _statusText = GetLabelText(36)
            ReadAndWritevalueForDI_AI(_channelAddresses(_secondChannelIndex), "16384", LowValues(4))
            If _statusText2 = "Enable" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)

            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), 0, _secondChannelIndex)
            End If

        End If
    End Sub
#End Region

#Region "RadioButton73"

    ''' <summary>
    ''' Label 36, position 4, high value on the second channel.
    ''' </summary>
    Private Sub ApplySecondChannelPrimary73(sender As Object, e As EventArgs) Handles RadioButton73.CheckedChanged
        If RadioButton73.Checked = True Then
            _statusText = GetLabelText(36)
            ReadAndWritevalueForDI_AI(_channelAddresses(_secondChannelIndex), "16384", HighValues(4))
            If _statusText2 = "Enable" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)

            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), 0, _secondChannelIndex)
            End If

        End If
    End Sub
#End Region

#Region "btnInv37"

    ''' <summary>
    ''' Label 36 inversion at position 4. A "si" result writes HighValues(4), and anything else
    ''' writes LowValues(4).
    ''' </summary>
    Private Sub RefreshSecondChannel36(sender As Object, e As EventArgs) Handles btnInv37.Click
        _statusText = GetLabelText(36)
        If ideantifyInverce(_channelCodes(_secondChannelIndex), 4) = "si" Then
            ReadAndWritevalueForDI_AI(_channelCodes(_secondChannelIndex), "si", HighValues(4))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_secondChannelIndex), "no", LowValues(4))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)
    End Sub
#End Region


#Region "RadioButton76"

    ''' <summary>
    ''' Label 37, position 5, low value. When _statusText2 is not "Enable", the label is repainted
    ''' with code 0.
    ''' </summary>
    Private Sub ApplySecondChannelAlternate76(sender As Object, e As EventArgs) Handles RadioButton76.CheckedChanged
        If RadioButton76.Checked = True Then
            _statusText = GetLabelText(37)
            ReadAndWritevalueForDI_AI(_channelAddresses(_secondChannelIndex), "16384", LowValues(5))
            If _statusText2 = "Enable" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), 0, _secondChannelIndex)
            End If

        End If

    End Sub
#End Region

#Region "RadioButton75"

    ''' <summary>
    ''' Label 37, position 5, high value, following the same write-then-repaint order.
    ''' </summary>
    Private Sub ApplySecondChannelPrimary75(sender As Object, e As EventArgs) Handles RadioButton75.CheckedChanged
        If RadioButton75.Checked = True Then
            _statusText = GetLabelText(37)
            ReadAndWritevalueForDI_AI(_channelAddresses(_secondChannelIndex), "16384", HighValues(5))
            If _statusText2 = "Enable" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), 0, _secondChannelIndex)
            End If

        End If

    End Sub
#End Region

#Region "btnInv38"

    ''' <summary>
    ''' Label 37 inversion at position 5, ending with a repaint that always uses the second
    ''' channel's code.
    ''' </summary>
    Private Sub RefreshSecondChannel37(sender As Object, e As EventArgs) Handles btnInv38.Click
        _statusText = GetLabelText(37)
        If ideantifyInverce(_channelCodes(_secondChannelIndex), 5) = "si" Then
            ReadAndWritevalueForDI_AI(_channelCodes(_secondChannelIndex), "si", HighValues(5))

        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_secondChannelIndex), "no", LowValues(5))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)
    End Sub
#End Region


#Region "RadioButton78"

    ''' <summary>
    ''' Label 38, position 6, low value on the second channel.
    ''' </summary>
    Private Sub ApplySecondChannelAlternate78(sender As Object, e As EventArgs) Handles RadioButton78.CheckedChanged
        If RadioButton78.Checked = True Then
            _statusText = GetLabelText(38)
            ReadAndWritevalueForDI_AI(_channelAddresses(_secondChannelIndex), "16384", LowValues(6))
            If _statusText2 = "Enable" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), 0, _secondChannelIndex)
            End If

        End If
    End Sub
#End Region

#Region "RadioButton77"

    ''' <summary>
    ''' Label 38, position 6, high value on the second channel.
    ''' </summary>
    Private Sub ApplySecondChannelPrimary77(sender As Object, e As EventArgs) Handles RadioButton77.CheckedChanged
        If RadioButton77.Checked = True Then
            _statusText = GetLabelText(38)
            ReadAndWritevalueForDI_AI(_channelAddresses(_secondChannelIndex), "16384", HighValues(6))
            If _statusText2 = "Enable" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), 0, _secondChannelIndex)
            End If

        End If
    End Sub
#End Region

#Region "btnInv39"

    ''' <summary>
    ''' Label 38 inversion at position 6. The repaint comes after the write so the label shows the
    ''' value just written.
    ''' </summary>
    Private Sub RefreshSecondChannel38(sender As Object, e As EventArgs) Handles btnInv39.Click
        _statusText = GetLabelText(38)
        If ideantifyInverce(_channelCodes(_secondChannelIndex), 6) = "si" Then

            ReadAndWritevalueForDI_AI(_channelCodes(_secondChannelIndex), "si", HighValues(6))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_secondChannelIndex), "no", LowValues(6))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)
    End Sub
#End Region


#Region "RadioButton80"

    ''' <summary>
    ''' Label 39, position 7, low value: the highest position any handler in this file uses on the
    ''' second channel.
    ''' </summary>
    Private Sub ApplySecondChannelAlternate80(sender As Object, e As EventArgs) Handles RadioButton80.CheckedChanged
        If RadioButton80.Checked = True Then
            _statusText = GetLabelText(39)
            ReadAndWritevalueForDI_AI(_channelAddresses(_secondChannelIndex), "16384", LowValues(7))
            If _statusText2 = "Enable" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), 0, _secondChannelIndex)
            End If

        End If

    End Sub
#End Region

#Region "RadioButton79"

    ''' <summary>
    ''' Label 39, position 7, high value. Like every radio handler here, it does nothing when the
    ''' button is being unchecked.
    ''' </summary>
    Private Sub ApplySecondChannelPrimary79(sender As Object, e As EventArgs) Handles RadioButton79.CheckedChanged
        If RadioButton79.Checked = True Then
            _statusText = GetLabelText(39)
            ReadAndWritevalueForDI_AI(_channelAddresses(_secondChannelIndex), "16384", HighValues(7))
            If _statusText2 = "Enable" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), _channelCodes(_secondChannelIndex), _secondChannelIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_secondChannelIndex), 0, _secondChannelIndex)
            End If

        End If
    End Sub
#End Region

#End Region



End Class
