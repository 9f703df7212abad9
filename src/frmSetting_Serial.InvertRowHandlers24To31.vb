' Handles the controls for channels 7 to 14 on the serial settings form, plus the low-limit
' handler for channel 15. Each of channels 7 to 14 has a pair of limit radio buttons and an invert
' button. Every handler that acts stores a channel label's text in _statusText, sends a state
' resource and a per-channel value to ReadAndWritevalueForDI_AI, and then calls
' ColorAnalizLableForEnOrDisOrInv. _currentPageIndex selects the entry in _channelAddresses and
' _channelCodes, and the channel number selects the LowValues or HighValues entry, so the same
' button acts on whichever page is current. The radio handlers choose the recolour's second
' argument from _statusText2, and the invert handlers choose their write from the string that
' ideantifyInverce returns.
Imports Microsoft.Win32
Imports System.IO.Ports
Imports System.Management
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Partial Public Class frmSetting_Serial
    Inherits Form


    ''' <summary>
    ''' Each channel has three handlers. The low-limit radio button writes the Enable state with
    ''' LowValues(n), the high-limit one writes the Disable state with HighValues(n), and the invert
    ''' button chooses between two writes. The label index is the channel number plus 16, so channel
    ''' 7 reads label 23 and channel 15 reads label 31.
    ''' </summary>
    Private Sub OnLowLimit7Selected(sender As Object, e As EventArgs) Handles RadioButton48.CheckedChanged
        ' CheckedChanged also fires on the button that is cleared when its partner is picked. This
        ' guard lets only the newly checked button write, so one selection causes one write and
        ' one recolour, not two.
        If RadioButton48.Checked Then
            ' The label text is stored first. If _currentPageIndex lies outside _channelAddresses
            ' and the next line throws, _statusText already holds label 23's text. Nothing later
            ' in this handler reads _statusText again.
            _statusText = GetLabelText(23)
            ' The page picks the target and the channel picks the value. With _currentPageIndex =
            ' 2, this call receives _channelAddresses(2), the Enable resource and LowValues(7).
            ' LowValues therefore needs at least 8 entries, and both page arrays must cover every
            ' page index.
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), My.Resources.DI_AI_Enable, LowValues(7))
            ' The comparison uses the page-wide _statusText2, not this channel's own label text.
            If _statusText2 = My.Resources.DI Then
                ' When _statusText2 equals the DI resource, the recolour receives this page's
                ' channel code as its second argument. In every handler the recolour comes after
                ' the write.
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
            Else
                ' Any other _statusText2 value sends 0 in place of the channel code. The address
                ' and page index are the same as in the DI branch.
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the low-limit handler for this channel, but with the Disable state and
    ''' HighValues(7).
    ''' </summary>
    Private Sub OnHighLimit7Selected(sender As Object, e As EventArgs) Handles RadioButton47.CheckedChanged
        ' The Checked test works as it does in the low-limit handler. Clearing the partner button
        ' raises its CheckedChanged too, and only the newly checked button may write.
        If RadioButton47.Checked Then
            _statusText = GetLabelText(23)
            ' This handler has the same target as the low-limit handler, but it sends the Disable
            ' resource and HighValues(7). For example, on page 0 it sends _channelAddresses(0),
            ' Disable and HighValues(7).
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), My.Resources.DI_AI_Disable, HighValues(7))
            If _statusText2 = My.Resources.DI Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A Click has no checked state to guard on, so every click writes and recolours again.
    ''' </summary>
    Private Sub OnChannel7Changed(sender As Object, e As EventArgs) Handles btnInv24.Click
        ' No Checked guard and no _statusText2 test apply here. The label text is still stored
        ' first, as in the radio handlers.
        _statusText = GetLabelText(23)
        ' The result of ideantifyInverce for channel 7 on the current page picks the write. If it
        ' matches the Invalid resource text, Invalid is written with HighValues(7); otherwise
        ' Disable is written with LowValues(7).
        If ideantifyInverce(_channelCodes(_currentPageIndex), 7) = My.Resources.DI_AI_Invalid Then
            ' The first argument here is taken from _channelCodes, while the radio handlers pass
            ' the entry from _channelAddresses.
            ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), My.Resources.DI_AI_Invalid, HighValues(7))
        Else
            ' This branch pairs the Disable resource with LowValues, while the high-limit handler
            ' pairs Disable with HighValues. So ReadAndWritevalueForDI_AI gets a different value
            ' for the same state, depending on which control raised the event.
            ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), My.Resources.DI_AI_Disable, LowValues(7))
        End If

        ' Unlike the radio handlers, this recolour always passes the channel code, whatever
        ' _statusText2 holds.
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)

    End Sub

    ''' <summary>
    ''' Channel 8 repeats the channel 7 pattern, with label 24 and array index 8.
    ''' </summary>
    Private Sub OnLowLimit8Selected(sender As Object, e As EventArgs) Handles RadioButton50.CheckedChanged
        ' A channel 8 trace: with _currentPageIndex = 1, checking RadioButton50 stores label 24's
        ' text and then sends _channelAddresses(1), Enable and LowValues(8).
        If RadioButton50.Checked Then
            _statusText = GetLabelText(24)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), My.Resources.DI_AI_Enable, LowValues(8))
            If _statusText2 = My.Resources.DI Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the Disable write for channel 8, using HighValues(8). It shares label 24 and the
    ''' page entries with OnLowLimit8Selected, so the two differ only in state resource and value
    ''' array.
    ''' </summary>
    Private Sub OnHighLimit8Selected(sender As Object, e As EventArgs) Handles RadioButton49.CheckedChanged
        If RadioButton49.Checked Then
            _statusText = GetLabelText(24)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), My.Resources.DI_AI_Disable, HighValues(8))
            If _statusText2 = My.Resources.DI Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The inversion check and both values use index 8, which matches the channel number, not the
    ''' label index 24.
    ''' </summary>
    Private Sub OnChannel8Changed(sender As Object, e As EventArgs) Handles btnInv25.Click
        ' Each click calls ideantifyInverce again, so repeated clicks follow whatever it reports
        ' at that moment. The handler keeps no toggle of its own.
        _statusText = GetLabelText(24)
        If ideantifyInverce(_channelCodes(_currentPageIndex), 8) = My.Resources.DI_AI_Invalid Then
            ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), My.Resources.DI_AI_Invalid, HighValues(8))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), My.Resources.DI_AI_Disable, LowValues(8))
        End If

        ' The invert button always passes the channel code here. On a page where _statusText2 is
        ' not DI, the invert button sends the code while the radio buttons send 0.
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)


    End Sub

    ''' <summary>
    ''' Channels 9 to 15 follow the same pattern. The label index and the array index move together,
    ''' so moving a handler to another channel means changing both, plus the number passed to
    ''' ideantifyInverce in the invert handler.
    ''' </summary>
    Private Sub OnLowLimit9Selected(sender As Object, e As EventArgs) Handles RadioButton52.CheckedChanged
        ' For channel 9 the label is 25 and the array index is 9, since label index = channel +
        ' 16, so 9 + 16 = 25.
        If RadioButton52.Checked Then
            _statusText = GetLabelText(25)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), My.Resources.DI_AI_Enable, LowValues(9))
            If _statusText2 = My.Resources.DI Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' RadioButton51 is the high-limit partner of RadioButton52. Despite its lower control number,
    ''' it maps to channel 9, not 8.
    ''' </summary>
    Private Sub OnHighLimit9Selected(sender As Object, e As EventArgs) Handles RadioButton51.CheckedChanged
        If RadioButton51.Checked Then
            _statusText = GetLabelText(25)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), My.Resources.DI_AI_Disable, HighValues(9))
            If _statusText2 = My.Resources.DI Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' RadioButton52 and RadioButton51 belong to this channel, and btnInv26 is its invert button.
    ''' Control numbers do not follow the channel number, so check the Handles clause when rewiring.
    ''' </summary>
    Private Sub OnChannel9Changed(sender As Object, e As EventArgs) Handles btnInv26.Click
        _statusText = GetLabelText(25)
        ' ideantifyInverce receives 9 as its second argument, the same index used for HighValues
        ' and LowValues in both branches below.
        If ideantifyInverce(_channelCodes(_currentPageIndex), 9) = My.Resources.DI_AI_Invalid Then
            ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), My.Resources.DI_AI_Invalid, HighValues(9))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), My.Resources.DI_AI_Disable, LowValues(9))
        End If

        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)


    End Sub

    ''' <summary>
    ''' Label 26 pairs with index 10; an off-by-one here would write one channel's value while
    ''' showing another channel's label.
    ''' </summary>
    Private Sub OnLowLimit10Selected(sender As Object, e As EventArgs) Handles RadioButton54.CheckedChanged

        ' Label 26 goes with LowValues(10). On page 3 this sends _channelAddresses(3), Enable and
        ' LowValues(10).
        If RadioButton54.Checked Then
            _statusText = GetLabelText(26)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), My.Resources.DI_AI_Enable, LowValues(10))
            If _statusText2 = My.Resources.DI Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' RadioButton53 drives the Disable write with HighValues(10). When it becomes checked,
    ''' RadioButton54 is cleared, and RadioButton54's own guard keeps that clear from writing a
    ''' second time.
    ''' </summary>
    Private Sub OnHighLimit10Selected(sender As Object, e As EventArgs) Handles RadioButton53.CheckedChanged
        If RadioButton53.Checked Then
            _statusText = GetLabelText(26)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), My.Resources.DI_AI_Disable, HighValues(10))
            If _statusText2 = My.Resources.DI Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
            End If
        End If
    End Sub

    Private Sub OnChannel10Changed(sender As Object, e As EventArgs) Handles btnInv27.Click
        _statusText = GetLabelText(26)
        ' If ideantifyInverce for channel 10 returns the Invalid resource text, Invalid goes out
        ' with HighValues(10). Any other result falls through to the Disable write with
        ' LowValues(10).
        If ideantifyInverce(_channelCodes(_currentPageIndex), 10) = My.Resources.DI_AI_Invalid Then
            ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), My.Resources.DI_AI_Invalid, HighValues(10))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), My.Resources.DI_AI_Disable, LowValues(10))
        End If

        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
    End Sub

    ''' <summary>
    ''' Channel 11 uses label 27, RadioButton56 for the low limit, RadioButton55 for the high limit
    ''' and btnInv28 as its invert button.
    ''' </summary>
    Private Sub OnLowLimit11Selected(sender As Object, e As EventArgs) Handles RadioButton56.CheckedChanged

        If RadioButton56.Checked Then
            _statusText = GetLabelText(27)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), My.Resources.DI_AI_Enable, LowValues(11))
            If _statusText2 = My.Resources.DI Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' On page 0, selecting RadioButton55 sends _channelAddresses(0), Disable and HighValues(11).
    ''' </summary>
    Private Sub OnHighLimit11Selected(sender As Object, e As EventArgs) Handles RadioButton55.CheckedChanged
        If RadioButton55.Checked Then
            _statusText = GetLabelText(27)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), My.Resources.DI_AI_Disable, HighValues(11))
            If _statusText2 = My.Resources.DI Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' btnInv28 belongs to channel 11. Invert button numbers run at channel + 17 (btnInv24 is
    ''' channel 7), while label indexes run at channel + 16, so keep the two schemes apart when
    ''' rewiring.
    ''' </summary>
    Private Sub OnChannel11Changed(sender As Object, e As EventArgs) Handles btnInv28.Click
        _statusText = GetLabelText(27)
        If ideantifyInverce(_channelCodes(_currentPageIndex), 11) = My.Resources.DI_AI_Invalid Then
            ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), My.Resources.DI_AI_Invalid, HighValues(11))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), My.Resources.DI_AI_Disable, LowValues(11))
        End If

        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)

    End Sub

    ''' <summary>
    ''' Channel 12 uses label 28 (12 + 16), RadioButton58 for the low limit, RadioButton57 for the
    ''' high limit and btnInv29 as its invert button.
    ''' </summary>
    Private Sub OnLowLimit12Selected(sender As Object, e As EventArgs) Handles RadioButton58.CheckedChanged
        If RadioButton58.Checked Then
            _statusText = GetLabelText(28)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), My.Resources.DI_AI_Enable, LowValues(12))
            If _statusText2 = My.Resources.DI Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
            End If
        End If
    End Sub

    Private Sub OnHighLimit12Selected(sender As Object, e As EventArgs) Handles RadioButton57.CheckedChanged
        If RadioButton57.Checked Then
            _statusText = GetLabelText(28)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), My.Resources.DI_AI_Disable, HighValues(12))
            If _statusText2 = My.Resources.DI Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
            End If
        End If
    End Sub

    Private Sub OnChannel12Changed(sender As Object, e As EventArgs) Handles btnInv29.Click
        _statusText = GetLabelText(28)
        ' The 12 passed to ideantifyInverce must match the HighValues and LowValues index in both
        ' branches. Otherwise the decision would use one channel while the write sent another
        ' channel's value.
        If ideantifyInverce(_channelCodes(_currentPageIndex), 12) = My.Resources.DI_AI_Invalid Then
            ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), My.Resources.DI_AI_Invalid, HighValues(12))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), My.Resources.DI_AI_Disable, LowValues(12))
        End If

        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
    End Sub

    ''' <summary>
    ''' Channel 13 keeps the same order: store label 29's text, write, then recolour, all only while
    ''' RadioButton60 is checked.
    ''' </summary>
    Private Sub OnLowLimit13Selected(sender As Object, e As EventArgs) Handles RadioButton60.CheckedChanged
        If RadioButton60.Checked Then
            _statusText = GetLabelText(29)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), My.Resources.DI_AI_Enable, LowValues(13))
            If _statusText2 = My.Resources.DI Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' RadioButton59 acts only when it becomes checked. The clearing of RadioButton60 that comes
    ''' with it is stopped by RadioButton60's own guard.
    ''' </summary>
    Private Sub OnHighLimit13Selected(sender As Object, e As EventArgs) Handles RadioButton59.CheckedChanged
        If RadioButton59.Checked Then
            _statusText = GetLabelText(29)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), My.Resources.DI_AI_Disable, HighValues(13))
            If _statusText2 = My.Resources.DI Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
            End If
        End If
    End Sub

    Private Sub OnChannel13Changed(sender As Object, e As EventArgs) Handles btnInv30.Click
        _statusText = GetLabelText(29)
        ' On page 2, an Invalid result sends _channelCodes(2), Invalid and HighValues(13). Any
        ' other result sends _channelCodes(2), Disable and LowValues(13).
        If ideantifyInverce(_channelCodes(_currentPageIndex), 13) = My.Resources.DI_AI_Invalid Then
            ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), My.Resources.DI_AI_Invalid, HighValues(13))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), My.Resources.DI_AI_Disable, LowValues(13))
        End If

        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)

    End Sub

    ''' <summary>
    ''' Channel 14 uses label 30 and index 14. Both of its radio buttons write to the same
    ''' page-indexed target, _channelAddresses(_currentPageIndex).
    ''' </summary>
    Private Sub OnLowLimit14Selected(sender As Object, e As EventArgs) Handles RadioButton62.CheckedChanged
        If RadioButton62.Checked Then
            _statusText = GetLabelText(30)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), My.Resources.DI_AI_Enable, LowValues(14))
            If _statusText2 = My.Resources.DI Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
            End If
        End If
    End Sub

    Private Sub OnHighLimit14Selected(sender As Object, e As EventArgs) Handles RadioButton61.CheckedChanged
        If RadioButton61.Checked Then
            _statusText = GetLabelText(30)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), My.Resources.DI_AI_Disable, HighValues(14))
            If _statusText2 = My.Resources.DI Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' btnInv31 goes with label 30. As in every invert handler, the write target comes from
    ''' _channelCodes, while the recolour's first argument comes from _channelAddresses.
    ''' </summary>
    Private Sub OnChannel14Changed(sender As Object, e As EventArgs) Handles btnInv31.Click
        _statusText = GetLabelText(30)
        If ideantifyInverce(_channelCodes(_currentPageIndex), 14) = My.Resources.DI_AI_Invalid Then
            ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), My.Resources.DI_AI_Invalid, HighValues(14))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), My.Resources.DI_AI_Disable, LowValues(14))
        End If
        ' The recolour runs once per click, whichever branch did the write.
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)

    End Sub

    ''' <summary>
    ''' Index 15 is the highest channel handled here and sets the minimum array length of 16.
    ''' </summary>
    Private Sub OnLowLimit15Selected(sender As Object, e As EventArgs) Handles RadioButton64.CheckedChanged

        ' Channel 15 uses label 31 (15 + 16) and RadioButton64 for its low limit.
        If RadioButton64.Checked Then
            _statusText = GetLabelText(31)
            ' LowValues(15) is the highest index read in these handlers, so a LowValues with fewer
            ' than 16 entries throws here, after _statusText has already been set.
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), My.Resources.DI_AI_Enable, LowValues(15))
            If _statusText2 = My.Resources.DI Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
            Else
                ' As in every radio handler, the non-DI case passes 0 as the second recolour
                ' argument while keeping the same address and page index.
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
            End If
        End If
    End Sub
End Class
