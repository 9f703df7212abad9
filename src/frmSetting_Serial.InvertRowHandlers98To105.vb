' Handles the invert buttons for slots 1 to 8 and the On/Off radio pairs for slots 2 to 9 of the
' channel selected by ActiveIndex. Each handler writes one slot value, then recolours that
' channel's labels. Slot k uses label text GetLabelText(96 + k) and entry k of LowValues or
' HighValues, so slot 4 uses label 100 and LowValues(4) or HighValues(4). Each handler sets
' _statusText, then calls ReadAndWritevalueForDI_AI, then ColorAnalizLableForEnOrDisOrInv, always
' in that order. Radio handlers write by channel address with Nothing as the mode. Invert buttons
' write by channel code with "Inv" or "Inactive", chosen by ideantifyInverce.
Partial Public Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

#Region "Radio box Event "
#Region "Number 1"
    ''' <summary>
    ''' Invert button for slot 1 (btnInv98, label 97). It asks ideantifyInverce about slot 1 of the
    ''' active channel code, then writes either the high value tagged "Inv" or the low value tagged
    ''' "Inactive".
    ''' </summary>
    Private Sub OnSlot1Refresh(ByVal e As Object, ByVal o As EventArgs) Handles btnInv98.Click
        ' _statusText is set before the write and colour calls, so either of them that reads it
        ' sees this slot's label text rather than the previous handler's.
        _statusText = GetLabelText(97)
        ' Only an exact "Inv" result takes the high branch; any other returned string falls
        ' through to LowValues(1) with "Inactive".
        If ideantifyInverce(_channelCodes(ActiveIndex), 1) = "Inv" Then
            ' The write is keyed by _channelCodes(ActiveIndex), not by the address that the radio
            ' handlers use, so ActiveIndex must be a valid index into both arrays.
            ReadAndWritevalueForDI_AI(_channelCodes(ActiveIndex), "Inv", HighValues(1))

        Else
            ReadAndWritevalueForDI_AI(_channelCodes(ActiveIndex), "Inactive", LowValues(1))
        End If
        ' Recolouring runs after the write on both branches and always passes the channel code,
        ' unlike the radio handlers, which may pass 0 instead.
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
    End Sub

    ''' <summary>
    ''' Off radio of slot 2 (RadioButton198). It writes LowValues(2) to the active channel address,
    ''' while its partner RadioButton197 writes HighValues(2).
    ''' </summary>
    Private Sub OnSlot2OffSelected(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton198.CheckedChanged
        ' CheckedChanged fires both when a radio becomes checked and when it is cleared. This
        ' guard lets only the newly checked button of the pair write; without it, the button being
        ' cleared would also write its own value.
        If RadioButton198.Checked = True Then
            _statusText = GetLabelText(98)
            ' The mode argument is Nothing here, whereas the invert handlers pass "Inv" or
            ' "Inactive".
            ReadAndWritevalueForDI_AI(_channelAddresses(ActiveIndex), Nothing, LowValues(2))


            ' _statusText2 is shared form state set elsewhere. Only the exact text "Input" passes
            ' the channel code to the colouring call; any other value passes 0 in that position.
            If _statusText2 = "Input" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' On radio of slot 2, the mirror of the Off handler: it uses the same label 98 and the same
    ''' address, but writes HighValues(2).
    ''' </summary>
    Private Sub OnSlot2OnSelected(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton197.CheckedChanged

        If RadioButton197.Checked = True Then
            _statusText = GetLabelText(98)
            ReadAndWritevalueForDI_AI(_channelAddresses(ActiveIndex), Nothing, HighValues(2))


            If _statusText2 = "Input" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Invert button for slot 2 (btnInv99), with label 98 and slot index 2 given to
    ''' ideantifyInverce.
    ''' </summary>
    Private Sub OnSlot2Refresh(ByVal e As Object, ByVal o As EventArgs) Handles btnInv99.Click
        _statusText = GetLabelText(98)
        ' The slot number passed to ideantifyInverce must match the LowValues/HighValues index
        ' used below, so that the check and the write refer to the same slot.
        If ideantifyInverce(_channelCodes(ActiveIndex), 2) = "Inv" Then
            ReadAndWritevalueForDI_AI(_channelCodes(ActiveIndex), "Inv", HighValues(2))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(ActiveIndex), "Inactive", LowValues(2))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
    End Sub
#End Region
#Region "Number 2"
    ''' <summary>
    ''' Slot 3 Off (RadioButton200): label 99 and LowValues(3). Its partner RadioButton199 writes
    ''' HighValues(3).
    ''' </summary>
    Private Sub OnSlot3OffSelected(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton200.CheckedChanged
        If RadioButton200.Checked = True Then
            _statusText = GetLabelText(99)
            ReadAndWritevalueForDI_AI(_channelAddresses(ActiveIndex), Nothing, LowValues(3))
            If _statusText2 = "Input" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 3 On. ActiveIndex is read when the event fires, so the write goes to whichever channel
    ''' is active at the moment the button is checked.
    ''' </summary>
    Private Sub OnSlot3OnSelected(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton199.CheckedChanged
        If RadioButton199.Checked = True Then
            _statusText = GetLabelText(99)
            ReadAndWritevalueForDI_AI(_channelAddresses(ActiveIndex), Nothing, HighValues(3))
            If _statusText2 = "Input" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 3 invert button (btnInv100). ideantifyInverce(code, 3) chooses between HighValues(3)
    ''' with "Inv" and LowValues(3) with "Inactive".
    ''' </summary>
    Private Sub OnSlot3Refresh(ByVal e As Object, ByVal o As EventArgs) Handles btnInv100.Click
        _statusText = GetLabelText(99)
        If ideantifyInverce(_channelCodes(ActiveIndex), 3) = "Inv" Then
            ReadAndWritevalueForDI_AI(_channelCodes(ActiveIndex), "Inv", HighValues(3))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(ActiveIndex), "Inactive", LowValues(3))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
    End Sub
#End Region
#Region "Number 3"
    ''' <summary>
    ''' Slot 4 Off (RadioButton202). For k = 4, the label is 96 + 4 = 100 and the written value is
    ''' LowValues(4).
    ''' </summary>
    Private Sub OnSlot4OffSelected(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton202.CheckedChanged
        If RadioButton202.Checked = True Then
            _statusText = GetLabelText(100)
            ReadAndWritevalueForDI_AI(_channelAddresses(ActiveIndex), Nothing, LowValues(4))
            If _statusText2 = "Input" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 4 On (RadioButton201) writes HighValues(4). In each pair, the On button is numbered one
    ''' below its Off partner: 201 and 202 here.
    ''' </summary>
    Private Sub OnSlot4OnSelected(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton201.CheckedChanged
        If RadioButton201.Checked = True Then
            _statusText = GetLabelText(100)
            ReadAndWritevalueForDI_AI(_channelAddresses(ActiveIndex), Nothing, HighValues(4))
            If _statusText2 = "Input" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 4 invert button (btnInv101); each btnInv number is the slot's label index plus one,
    ''' here 100 + 1.
    ''' </summary>
    Private Sub OnSlot4Refresh(ByVal e As Object, ByVal o As EventArgs) Handles btnInv101.Click
        _statusText = GetLabelText(100)
        If ideantifyInverce(_channelCodes(ActiveIndex), 4) = "Inv" Then
            ReadAndWritevalueForDI_AI(_channelCodes(ActiveIndex), "Inv", HighValues(4))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(ActiveIndex), "Inactive", LowValues(4))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
    End Sub
#End Region
#Region "Number 4"
    ''' <summary>
    ''' Slot 5 Off (RadioButton204): label 101 and LowValues(5), sent to the active channel address.
    ''' </summary>
    Private Sub OnSlot5OffSelected(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton204.CheckedChanged
        If RadioButton204.Checked = True Then
            _statusText = GetLabelText(101)
            ReadAndWritevalueForDI_AI(_channelAddresses(ActiveIndex), Nothing, LowValues(5))
            If _statusText2 = "Input" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 5 On (RadioButton203): label 101 and HighValues(5). The colour step again depends on
    ''' whether _statusText2 is "Input".
    ''' </summary>
    Private Sub OnSlot5OnSelected(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton203.CheckedChanged
        If RadioButton203.Checked = True Then
            _statusText = GetLabelText(101)
            ReadAndWritevalueForDI_AI(_channelAddresses(ActiveIndex), Nothing, HighValues(5))
            If _statusText2 = "Input" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 5 invert button (btnInv102). The result of ideantifyInverce for slot 5 decides between
    ''' HighValues(5) and LowValues(5).
    ''' </summary>
    Private Sub OnSlot5Refresh(ByVal e As Object, ByVal o As EventArgs) Handles btnInv102.Click
        _statusText = GetLabelText(101)
        If ideantifyInverce(_channelCodes(ActiveIndex), 5) = "Inv" Then
            ReadAndWritevalueForDI_AI(_channelCodes(ActiveIndex), "Inv", HighValues(5))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(ActiveIndex), "Inactive", LowValues(5))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
    End Sub
#End Region
#Region "Number 5"
    ''' <summary>
    ''' Slot 6 Off (RadioButton206): label 102 and LowValues(6).
    ''' </summary>
    Private Sub OnSlot6OffSelected(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton206.CheckedChanged
        If RadioButton206.Checked = True Then
            _statusText = GetLabelText(102)
            ReadAndWritevalueForDI_AI(_channelAddresses(ActiveIndex), Nothing, LowValues(6))
            If _statusText2 = "Input" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 6 On (RadioButton205): label 102 and HighValues(6). Clearing this button when
    ''' RadioButton206 is checked does nothing, because of the Checked guard.
    ''' </summary>
    Private Sub OnSlot6OnSelected(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton205.CheckedChanged
        If RadioButton205.Checked = True Then
            _statusText = GetLabelText(102)
            ReadAndWritevalueForDI_AI(_channelAddresses(ActiveIndex), Nothing, HighValues(6))
            If _statusText2 = "Input" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 6 invert button (btnInv103): the label is 102 and the slot index given to
    ''' ideantifyInverce is 6.
    ''' </summary>
    Private Sub OnSlot6Refresh(ByVal e As Object, ByVal o As EventArgs) Handles btnInv103.Click
        _statusText = GetLabelText(102)
        If ideantifyInverce(_channelCodes(ActiveIndex), 6) = "Inv" Then
            ReadAndWritevalueForDI_AI(_channelCodes(ActiveIndex), "Inv", HighValues(6))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(ActiveIndex), "Inactive", LowValues(6))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
    End Sub
#End Region
#Region "Number 6"
    ''' <summary>
    ''' Slot 7 Off (RadioButton208): label 103 and LowValues(7).
    ''' </summary>
    Private Sub OnSlot7OffSelected(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton208.CheckedChanged
        If RadioButton208.Checked = True Then
            _statusText = GetLabelText(103)
            ReadAndWritevalueForDI_AI(_channelAddresses(ActiveIndex), Nothing, LowValues(7))
            If _statusText2 = "Input" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 7 On (RadioButton207): label 103 and HighValues(7).
    ''' </summary>
    Private Sub OnSlot7OnSelected(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton207.CheckedChanged
        If RadioButton207.Checked = True Then
            _statusText = GetLabelText(103)
            ReadAndWritevalueForDI_AI(_channelAddresses(ActiveIndex), Nothing, HighValues(7))
            If _statusText2 = "Input" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 7 invert button (btnInv104). It writes HighValues(7) with "Inv" when ideantifyInverce
    ''' returns "Inv", and LowValues(7) with "Inactive" otherwise.
    ''' </summary>
    Private Sub OnSlot7Refresh(ByVal e As Object, ByVal o As EventArgs) Handles btnInv104.Click
        _statusText = GetLabelText(103)
        If ideantifyInverce(_channelCodes(ActiveIndex), 7) = "Inv" Then
            ReadAndWritevalueForDI_AI(_channelCodes(ActiveIndex), "Inv", HighValues(7))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(ActiveIndex), "Inactive", LowValues(7))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
    End Sub
#End Region
#Region "Number 7"
    ''' <summary>
    ''' Slot 8 Off (RadioButton210): label 104 and LowValues(8).
    ''' </summary>
    Private Sub OnSlot8OffSelected(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton210.CheckedChanged
        If RadioButton210.Checked = True Then
            _statusText = GetLabelText(104)
            ReadAndWritevalueForDI_AI(_channelAddresses(ActiveIndex), Nothing, LowValues(8))
            If _statusText2 = "Input" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 8 On (RadioButton209): label 104 and HighValues(8).
    ''' </summary>
    Private Sub OnSlot8OnSelected(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton209.CheckedChanged
        If RadioButton209.Checked = True Then
            _statusText = GetLabelText(104)
            ReadAndWritevalueForDI_AI(_channelAddresses(ActiveIndex), Nothing, HighValues(8))
            If _statusText2 = "Input" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 8 invert button (btnInv105): label 104 and slot index 8. Colouring afterwards always
    ''' passes the channel code.
    ''' </summary>
    Private Sub OnSlot8Refresh(ByVal e As Object, ByVal o As EventArgs) Handles btnInv105.Click
        _statusText = GetLabelText(104)
        If ideantifyInverce(_channelCodes(ActiveIndex), 8) = "Inv" Then
            ReadAndWritevalueForDI_AI(_channelCodes(ActiveIndex), "Inv", HighValues(8))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(ActiveIndex), "Inactive", LowValues(8))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
    End Sub
#End Region
#Region "Number 8"
    ''' <summary>
    ''' Slot 9 Off (RadioButton212): label 105 and LowValues(9). LowValues and HighValues must
    ''' therefore reach index 9, or these handlers fail when indexing.
    ''' </summary>
    Private Sub OnSlot9OffSelected(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton212.CheckedChanged
        If RadioButton212.Checked = True Then
            _statusText = GetLabelText(105)
            ReadAndWritevalueForDI_AI(_channelAddresses(ActiveIndex), Nothing, LowValues(9))
            If _statusText2 = "Input" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 9 On (RadioButton211): label 105 and HighValues(9), following the same guard, write and
    ''' colour sequence as every other radio handler.
    ''' </summary>
    Private Sub OnSlot9OnSelected(ByVal e As Object, ByVal o As EventArgs) Handles RadioButton211.CheckedChanged
        If RadioButton211.Checked = True Then
            _statusText = GetLabelText(105)
            ReadAndWritevalueForDI_AI(_channelAddresses(ActiveIndex), Nothing, HighValues(9))
            If _statusText2 = "Input" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
            Else
                ' Any _statusText2 other than "Input" gives the colouring call 0 in place of the
                ' channel code.
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
#End Region
#End Region

End Class
