' Lets the user change nine channel slots, indexes 0 through 8, of the channel selected by
' _currentIndex, with each slot having a pair of radio buttons and an invert button. Selecting a
' radio button writes a status constant through ReadAndWritevalueForDI_AI: the FIXPOINT_STATUS_
' button pairs it with the slot's LowValues entry and the ERRORSTART_STATUS_ button with its
' HighValues entry. The invert button asks ideantifyInverce whether the slot maps to _ONSTR, then
' writes _ONSTR with HighValues or _OPSTR with LowValues. Every handler first puts the slot's
' label text in the shared _statusText field and ends by calling ColorAnalizLableForEnOrDisOrInv
' to recolour the display. Slot n uses label 64+n, btnInv(65+n), RadioButton(130+2n) for the low
' write and RadioButton(129+2n) for the high write. _currentIndex must be a valid index into
' _channelCodes and _channelAddresses before any handler runs, or the array access throws
' IndexOutOfRangeException.
Partial Public Class frmSetting_Serial
    Inherits Form

    ''' <summary>
    ''' Sentinel values that the invert handlers compare with the result of ideantifyInverce and
    ''' then pass on as the status argument of the write.
    ''' </summary>
    Private Const _ONSTR As String = "$Lang[_ONSTR]"
    Private Const _OPSTR As String = "$Lang[_OPSTR]"
    ''' <summary>
    ''' The radio handlers pair FIXPOINT_STATUS_ with a LowValues entry and ERRORSTART_STATUS_ with
    ''' a HighValues entry, for every slot.
    ''' </summary>
    Private Const FIXPOINT_STATUS_ As String = "$Lang[FIXPOINT_STATUS_]"
    Private Const ERRORSTART_STATUS_ As String = "$Lang[ERRORSTART_STATUS_]"
    ''' <summary>
    ''' Compared only with _statusText2, which is set outside these handlers. A match makes the
    ''' recolour step receive the real channel code instead of 0.
    ''' </summary>
    Private Const MON_EN_INV_ As String = "$Lang[MON_EN_INV_]"

#Region "DVC Pointer 1"
    ''' <summary>
    ''' Invert for slot 0, which uses label 64, ideantifyInverce slot argument 0 and element 0 of
    ''' HighValues and LowValues.
    ''' </summary>
    Private Sub RefreshChannelZero(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnInv65.Click
        _statusText = GetLabelText(64)
        ' Only an exact _ONSTR result takes the high branch. Every other return value falls
        ' through to the _OPSTR write with the low value.
        If ideantifyInverce(_channelCodes(_currentIndex), 0) = _ONSTR Then
            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), _ONSTR, HighValues(0))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), _OPSTR, LowValues(0))
        End If
        ' The invert handlers always recolour with the channel code, while the radio handlers pick
        ' between the code and 0 based on _statusText2.
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
    End Sub

    ''' <summary>
    ''' Channel 0 (label 64) in the form of channel 1 below: RadioButton130 fixed point, RadioButton129
    ''' error start.
    ''' </summary>
    Private Sub RadioButton130_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton130.CheckedChanged
        ' WinForms raises CheckedChanged on the button that loses the check as well as on the one
        ' that gains it. This guard lets only the newly selected button write. Setting Checked
        ' from code also raises the event and therefore also performs the write.
        If RadioButton130.Checked = True Then
            ' _statusText is assigned before the write, so anything that reads this shared field
            ' during ReadAndWritevalueForDI_AI sees the label of this slot.
            _statusText = GetLabelText(64)
            ' Radio handlers address the device through _channelAddresses(_currentIndex). The low
            ' table supplies the value for the fixed-point choice.
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), FIXPOINT_STATUS_, LowValues(0))
            ' The result of the write does not affect this branch. Only the separately maintained
            ' _statusText2 decides which second argument the recolour receives.
            If _statusText2 = MON_EN_INV_ Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else
                ' Passing 0 in place of the channel code is the only difference between the two
                ' recolour calls.
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If
        End If
    End Sub

    Private Sub RadioButton129_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton129.CheckedChanged
        If RadioButton129.Checked = True Then
            _statusText = GetLabelText(64)
            ' Same sequence as the fixed-point handler, except that the error-start choice takes
            ' element 0 of HighValues.
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), ERRORSTART_STATUS_, HighValues(0))
            If _statusText2 = MON_EN_INV_ Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 1 (n = 1): RadioButton132 equals 130+2·1 and label 65 equals 64+1, so it writes
    ''' FIXPOINT_STATUS_ with LowValues(1).
    ''' </summary>
    Private Sub RadioButton132_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton132.CheckedChanged
        If RadioButton132.Checked = True Then
            _statusText = GetLabelText(65)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), FIXPOINT_STATUS_, LowValues(1))
            If _statusText2 = MON_EN_INV_ Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 1 high side: RadioButton131 equals 129+2·1, so it writes ERRORSTART_STATUS_ with
    ''' HighValues(1) under label 65.
    ''' </summary>
    Private Sub RadioButton131_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton131.CheckedChanged
        If RadioButton131.Checked = True Then
            _statusText = GetLabelText(65)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), ERRORSTART_STATUS_, HighValues(1))
            If _statusText2 = MON_EN_INV_ Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Invert for slot 1: btnInv66 equals 65+1, so it passes slot argument 1 to ideantifyInverce
    ''' and reads element 1 of both value tables.
    ''' </summary>
    Private Sub btnInv66_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnInv66.Click
        _statusText = GetLabelText(65)
        If ideantifyInverce(_channelCodes(_currentIndex), 1) = _ONSTR Then
            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), _ONSTR, HighValues(1))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), _OPSTR, LowValues(1))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
    End Sub
#End Region

#Region "DVC Pointer 2"
    ''' <summary>
    ''' Slot 2: label 66 and LowValues(2). The guard, the write and the two-way recolour follow the
    ''' same pattern as slot 0.
    ''' </summary>
    Private Sub ApplyChannelTwoMain(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton134.CheckedChanged
        If RadioButton134.Checked = True Then
            _statusText = GetLabelText(66)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), FIXPOINT_STATUS_, LowValues(2))
            If _statusText2 = MON_EN_INV_ Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 2 high side: ERRORSTART_STATUS_ with HighValues(2).
    ''' </summary>
    Private Sub RadioButton133_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton133.CheckedChanged
        If RadioButton133.Checked = True Then
            _statusText = GetLabelText(66)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), ERRORSTART_STATUS_, HighValues(2))
            If _statusText2 = MON_EN_INV_ Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Invert for slot 2: ideantifyInverce(code, 2) picks between _ONSTR with HighValues(2) and
    ''' _OPSTR with LowValues(2).
    ''' </summary>
    Private Sub btnInv67_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnInv67.Click
        _statusText = GetLabelText(66)
        If ideantifyInverce(_channelCodes(_currentIndex), 2) = _ONSTR Then
            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), _ONSTR, HighValues(2))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), _OPSTR, LowValues(2))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
    End Sub

#End Region

#Region "DVC Pointer 3"
    ''' <summary>
    ''' Slot 3 low side: RadioButton136 equals 130+2·3, so label 67 and LowValues(3).
    ''' </summary>
    Private Sub ApplyChannelThreeMain(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton136.CheckedChanged
        If RadioButton136.Checked = True Then
            _statusText = GetLabelText(67)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), FIXPOINT_STATUS_, LowValues(3))
            If _statusText2 = MON_EN_INV_ Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 3 high side: RadioButton135 equals 129+2·3, so HighValues(3).
    ''' </summary>
    Private Sub ApplyChannelThreeAlt(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton135.CheckedChanged
        If RadioButton135.Checked = True Then
            _statusText = GetLabelText(67)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), ERRORSTART_STATUS_, HighValues(3))
            If _statusText2 = MON_EN_INV_ Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Invert for slot 3: btnInv68 with label 67 and slot argument 3. The label index is always one
    ''' below the button number.
    ''' </summary>
    Private Sub RefreshChannelThree(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnInv68.Click
        _statusText = GetLabelText(67)
        If ideantifyInverce(_channelCodes(_currentIndex), 3) = _ONSTR Then
            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), _ONSTR, HighValues(3))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), _OPSTR, LowValues(3))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
    End Sub
#End Region

#Region "DVC Pointer 4"
    ''' <summary>
    ''' Slot 4 low side: label 68 and LowValues(4).
    ''' </summary>
    Private Sub ApplyChannelFourMain(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton138.CheckedChanged
        If RadioButton138.Checked = True Then
            _statusText = GetLabelText(68)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), FIXPOINT_STATUS_, LowValues(4))
            If _statusText2 = MON_EN_INV_ Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 4 high side: label 68 and HighValues(4).
    ''' </summary>
    Private Sub ApplyChannelFourAlt(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton137.CheckedChanged
        If RadioButton137.Checked = True Then
            _statusText = GetLabelText(68)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), ERRORSTART_STATUS_, HighValues(4))
            If _statusText2 = MON_EN_INV_ Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Invert for slot 4: btnInv69 with ideantifyInverce slot argument 4.
    ''' </summary>
    Private Sub RefreshChannelFour(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnInv69.Click
        _statusText = GetLabelText(68)
        If ideantifyInverce(_channelCodes(_currentIndex), 4) = _ONSTR Then
            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), _ONSTR, HighValues(4))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), _OPSTR, LowValues(4))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
    End Sub
#End Region

#Region "DVC Pointer 5"
    ''' <summary>
    ''' Slot 5 low side: RadioButton140 equals 130+2·5, so label 69 and LowValues(5).
    ''' </summary>
    Private Sub ApplyChannelFiveMain(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton140.CheckedChanged
        If RadioButton140.Checked = True Then
            _statusText = GetLabelText(69)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), FIXPOINT_STATUS_, LowValues(5))
            If _statusText2 = MON_EN_INV_ Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 5 high side: RadioButton139 with HighValues(5).
    ''' </summary>
    Private Sub ApplyChannelFiveAlt(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton139.CheckedChanged
        If RadioButton139.Checked = True Then
            _statusText = GetLabelText(69)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), ERRORSTART_STATUS_, HighValues(5))
            If _statusText2 = MON_EN_INV_ Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Invert for slot 5: btnInv70 with label 69 and element 5 of either table.
    ''' </summary>
    Private Sub RefreshChannelFive(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnInv70.Click
        _statusText = GetLabelText(69)
        If ideantifyInverce(_channelCodes(_currentIndex), 5) = _ONSTR Then
            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), _ONSTR, HighValues(5))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), _OPSTR, LowValues(5))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
    End Sub
#End Region

#Region "DVC Pointer 6"
    ''' <summary>
    ''' Slot 6 low side: label 70 and LowValues(6).
    ''' </summary>
    Private Sub ApplyChannelSixMain(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton142.CheckedChanged
        If RadioButton142.Checked = True Then
            _statusText = GetLabelText(70)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), FIXPOINT_STATUS_, LowValues(6))
            If _statusText2 = MON_EN_INV_ Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 6 high side: label 70 and HighValues(6).
    ''' </summary>
    Private Sub ApplyChannelSixAlt(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton141.CheckedChanged
        If RadioButton141.Checked = True Then
            _statusText = GetLabelText(70)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), ERRORSTART_STATUS_, HighValues(6))
            If _statusText2 = MON_EN_INV_ Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Invert for slot 6: btnInv71 with ideantifyInverce slot argument 6.
    ''' </summary>
    Private Sub RefreshChannelSix(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnInv71.Click
        _statusText = GetLabelText(70)
        If ideantifyInverce(_channelCodes(_currentIndex), 6) = _ONSTR Then
            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), _ONSTR, HighValues(6))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), _OPSTR, LowValues(6))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
    End Sub
#End Region

#Region "DVC Pointer 7"
    ''' <summary>
    ''' Slot 7 low side: RadioButton144 equals 130+2·7, so label 71 and LowValues(7).
    ''' </summary>
    Private Sub ApplyChannelSevenMain(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton144.CheckedChanged
        If RadioButton144.Checked = True Then
            _statusText = GetLabelText(71)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), FIXPOINT_STATUS_, LowValues(7))
            If _statusText2 = MON_EN_INV_ Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 7 high side: RadioButton143 with HighValues(7).
    ''' </summary>
    Private Sub ApplyChannelSevenAlt(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton143.CheckedChanged
        If RadioButton143.Checked = True Then
            _statusText = GetLabelText(71)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), ERRORSTART_STATUS_, HighValues(7))
            If _statusText2 = MON_EN_INV_ Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Invert for slot 7: btnInv72 with label 71 and slot argument 7.
    ''' </summary>
    Private Sub RefreshChannelSeven(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnInv72.Click
        _statusText = GetLabelText(71)
        If ideantifyInverce(_channelCodes(_currentIndex), 7) = _ONSTR Then
            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), _ONSTR, HighValues(7))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), _OPSTR, LowValues(7))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
    End Sub
#End Region

#Region "DVC Pointer 8"
    ''' <summary>
    ''' Slot 8, the last slot: RadioButton146 equals 130+2·8, so label 72 and LowValues(8).
    ''' HighValues and LowValues therefore need at least nine elements.
    ''' </summary>
    Private Sub ApplyChannelEightMain(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton146.CheckedChanged
        If RadioButton146.Checked = True Then
            _statusText = GetLabelText(72)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), FIXPOINT_STATUS_, LowValues(8))
            If _statusText2 = MON_EN_INV_ Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 8 high side: RadioButton145 equals 129+2·8, so it writes ERRORSTART_STATUS_ with
    ''' HighValues(8).
    ''' </summary>
    Private Sub RadioButton145_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton145.CheckedChanged
        If RadioButton145.Checked = True Then
            _statusText = GetLabelText(72)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), ERRORSTART_STATUS_, HighValues(8))
            If _statusText2 = MON_EN_INV_ Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Invert for slot 8: btnInv73 equals 65+8, with label 72 and ideantifyInverce slot argument 8.
    ''' This is the highest slot index the handlers use.
    ''' </summary>
    Private Sub btnInv73_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnInv73.Click
        _statusText = GetLabelText(72)
        If ideantifyInverce(_channelCodes(_currentIndex), 8) = _ONSTR Then
            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), _ONSTR, HighValues(8))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), _OPSTR, LowValues(8))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
    End Sub
#End Region

End Class
