Partial Public Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Private _statusText As String
    Private Const Flash As String = "$Lang[Flash]"
    Private Const noFlash As String = "$Lang[noFlash]"


''' <summary>
''' Slots 14 and 15 index the channel lists by _currentIndex2. Slots 16 to 22 use _currentPageIndex
''' instead, so the two must both point at the intended channel.
''' </summary>
Private Sub RefreshSlot14(e As Object, o As EventArgs) Handles btnInv15.Click

    _statusText = GetLabelText(14)

    ' Only an exact "0" takes the first branch: it writes "0" with the high value. Every other
    ' result, including an empty string, writes "1" with the low value.
    If (ideantifyInverce(_channelCodes(_currentIndex2), 14) = "0") Then
        ' The inversion write targets the entry from _channelCodes, while the flash and steady
        ' writes in the radio handlers target the entry from _channelAddresses.
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "0", HighValues(14))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "1", LowValues(14))
    End If

    ' Inversion always recolours with the channel's code, with no check of _statusText2 as the
    ' radio handlers have.
    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)


End Sub

''' <summary>
''' Slot n uses RadioButton(2n+2) for flashing with the low value and RadioButton(2n+1) for steady
''' with the high value. Slot 15 uses RadioButton32 and RadioButton31, and slot 22 uses
''' RadioButton46 and RadioButton45.
''' </summary>
Private Sub ApplySlot15Low(e As Object, o As EventArgs) Handles RadioButton32.CheckedChanged
    ' CheckedChanged fires on the button being cleared as well as the one being set, so this guard
    ' makes only the newly selected button of the pair write to the device, once per switch.
    If RadioButton32.Checked = True Then
        _statusText = GetLabelText(15)

        ' The write comes before the recolour so the label shows the value just sent.
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), Flash, LowValues(15))

        ' Only an exact "10" passes the channel's code to the recolour. Any other value, including
        ' Nothing, passes 0 instead.
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub


Private Sub ApplySlot15High(e As Object, o As EventArgs) Handles RadioButton31.CheckedChanged
    If RadioButton31.Checked = True Then
        _statusText = GetLabelText(15)

        ' Steady is always paired with HighValues and flashing with LowValues for the same slot.
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), noFlash, HighValues(15))

        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

''' <summary>
''' Each invert button is numbered one above its slot. btnInv16 drives slot 15 and reads label 15.
''' </summary>
Private Sub RefreshSlot15(e As Object, o As EventArgs) Handles btnInv16.Click


    _statusText = GetLabelText(15)

    If ideantifyInverce(_channelCodes(_currentIndex2), 15) = "0" Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "0", HighValues(15))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "1", LowValues(15))
    End If

    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)


End Sub


Private Sub ApplySlot16Low(e As Object, o As EventArgs) Handles RadioButton34.CheckedChanged
    If RadioButton34.Checked = True Then

        _statusText = GetLabelText(16)

        ' From slot 16 on, the value arrays are indexed by slot minus 16 (slot 18 reads
        ' LowValues(2) and HighValues(2)), while slots 14 and 15 index them by the slot number
        ' itself.
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), Flash, LowValues(0))

        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)

        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
        End If

    End If
End Sub


Private Sub ApplySlot16High(e As Object, o As EventArgs) Handles RadioButton33.CheckedChanged
    If RadioButton33.Checked = True Then

        _statusText = GetLabelText(16)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), noFlash, HighValues(0))

        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
        End If

    End If
End Sub


Private Sub RefreshSlot16(e As Object, o As EventArgs) Handles btnInv17.Click


    _statusText = GetLabelText(16)

    ' The second argument follows the same offset as the value arrays, so slot 16 passes 0 and
    ' slot 22 passes 6.
    If ideantifyInverce(_channelCodes(_currentPageIndex), 0) = "0" Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "0", HighValues(0))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "1", LowValues(0))
    End If

    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)


End Sub


Private Sub ApplySlot17Low(e As Object, o As EventArgs) Handles RadioButton36.CheckedChanged

    If RadioButton36.Checked = True Then
        _statusText = GetLabelText(17)


        ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), Flash, LowValues(1))

        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
        End If

    End If

End Sub

Private Sub ApplySlot17High(e As Object, o As EventArgs) Handles RadioButton35.CheckedChanged
    If RadioButton35.Checked = True Then
        _statusText = GetLabelText(17)

        ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), noFlash, HighValues(1))

        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
        End If

    End If
End Sub


Private Sub RefreshSlot17(e As Object, o As EventArgs) Handles btnInv18.Click

    _statusText = GetLabelText(17)

    If ideantifyInverce(_channelCodes(_currentPageIndex), 1) = "0" Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "0", HighValues(1))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "1", LowValues(1))
    End If

    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)

End Sub

Private Sub ApplySlot18Low(e As Object, o As EventArgs) Handles RadioButton38.CheckedChanged
    If RadioButton38.Checked = True Then
        _statusText = GetLabelText(18)

        ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), Flash, LowValues(2))

        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
        End If


    End If
End Sub

Private Sub ApplySlot18High(e As Object, o As EventArgs) Handles RadioButton37.CheckedChanged
    If RadioButton37.Checked = True Then
        _statusText = GetLabelText(18)


        ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), noFlash, HighValues(2))

        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
        End If
    End If
End Sub


Private Sub RefreshSlot18(e As Object, o As EventArgs) Handles btnInv19.Click

    _statusText = GetLabelText(18)

    If ideantifyInverce(_channelCodes(_currentPageIndex), 2) = "0" Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "0", HighValues(2))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "1", LowValues(2))
    End If

    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)


End Sub

Private Sub ApplySlot19Low(e As Object, o As EventArgs) Handles RadioButton40.CheckedChanged
    If RadioButton40.Checked = True Then
        _statusText = GetLabelText(19)

        ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), Flash, LowValues(3))

        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
        End If

    End If
End Sub

Private Sub ApplySlot19High(e As Object, o As EventArgs) Handles RadioButton39.CheckedChanged
    If RadioButton39.Checked = True Then
        _statusText = GetLabelText(19)

        ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), noFlash, HighValues(3))

        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
        End If
    End If
End Sub

Private Sub RefreshSlot19(e As Object, o As EventArgs) Handles btnInv20.Click


    _statusText = GetLabelText(19)

    If ideantifyInverce(_channelCodes(_currentPageIndex), 3) = "0" Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "0", HighValues(3))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "1", LowValues(3))
    End If

    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)


End Sub

Private Sub ApplySlot20Low(e As Object, o As EventArgs) Handles RadioButton42.CheckedChanged
    If RadioButton42.Checked = True Then
        _statusText = GetLabelText(20)

        ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), Flash, LowValues(4))

        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
        End If
    End If

End Sub

Private Sub ApplySlot20High(e As Object, o As EventArgs) Handles RadioButton41.CheckedChanged
    If RadioButton41.Checked = True Then
        _statusText = GetLabelText(20)


        ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), noFlash, HighValues(4))

        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
        End If
    End If

End Sub


Private Sub RefreshSlot20(e As Object, o As EventArgs) Handles btnInv21.Click

    _statusText = GetLabelText(20)

    If ideantifyInverce(_channelCodes(_currentPageIndex), 4) = "0" Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "0", HighValues(4))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "1", LowValues(4))
    End If

    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)

End Sub


Private Sub ApplySlot21Low(e As Object, o As EventArgs) Handles RadioButton44.CheckedChanged
    If RadioButton44.Checked = True Then
        _statusText = GetLabelText(21)

        ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), Flash, LowValues(5))

        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
        End If

    End If
End Sub

Private Sub ApplySlot21High(e As Object, o As EventArgs) Handles RadioButton43.CheckedChanged
    If RadioButton43.Checked = True Then
        _statusText = GetLabelText(21)


        ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), noFlash, HighValues(5))

        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
        End If

    End If

End Sub

Private Sub RefreshSlot21(e As Object, o As EventArgs) Handles btnInv22.Click

    _statusText = GetLabelText(21)

    If ideantifyInverce(_channelCodes(_currentPageIndex), 5) = "0" Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "0", HighValues(5))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "1", LowValues(5))
    End If


    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)

End Sub


Private Sub ApplySlot22Low(e As Object, o As EventArgs) Handles RadioButton46.CheckedChanged
    If RadioButton46.Checked = True Then
        _statusText = GetLabelText(22)

        ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), Flash, LowValues(6))

        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
        End If

    End If
End Sub

Private Sub ApplySlot22High(e As Object, o As EventArgs) Handles RadioButton45.CheckedChanged
    If RadioButton45.Checked = True Then
        _statusText = GetLabelText(22)

        ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), noFlash, HighValues(6))

        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
        End If

    End If
End Sub


Private Sub RefreshSlot22(e As Object, o As EventArgs) Handles btnInv23.Click

    _statusText = GetLabelText(22)

    If ideantifyInverce(_channelCodes(_currentPageIndex), 6) = "0" Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "0", HighValues(6))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "1", LowValues(6))
    End If

    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)


End Sub


End Class
