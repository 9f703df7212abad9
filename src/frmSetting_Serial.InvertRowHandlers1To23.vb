' Wires 23 numbered slots of the serial settings form to three handlers each: a flashing radio
' button, a steady radio button and an invert button. Slots 0 to 15 act on the channel at
' _currentIndex2 and use the slot number as the index into LowValues, HighValues and the bit
' position. Slots 16 to 22 act on the channel at _currentPageIndex and reuse indexes 0 to 6, so
' slot 16 + k uses index k. Every handler first stores the slot's label text in _statusText, then
' writes through ReadAndWritevalueForDI_AI, and finally repaints through
' ColorAnalizLableForEnOrDisOrInv.
Partial Public Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label text of the slot whose handler ran last. Every handler assigns it from GetLabelText
    ''' with the slot number before any write or repaint, so during those calls it matches the slot
    ''' being changed. None of the handlers here read it back.
    ''' </summary>
    Private _statusText As String
    ''' <summary>
    ''' Mode text sent by each Low handler to ReadAndWritevalueForDI_AI. It is always paired with an
    ''' entry of LowValues, never with HighValues.
    ''' </summary>
    Private Const Flash As String = "$Lang[Flash]"
    ''' <summary>
    ''' Mode text sent by each High handler. It is always paired with an entry of HighValues, so
    ''' flashing and steady writes never share a value table.
    ''' </summary>
    Private Const noFlash As String = "$Lang[noFlash]"


''' <summary>
''' Row 0 (labels 0 to 14) in the form of slot 15 below: RadioButton(2n+2) flashes with LowValues(n),
''' RadioButton(2n+1) is steady with HighValues(n), btnInv(n+1) inverts bit n of the row's code.
''' </summary>
Private Sub ApplySlot0Low(e As Object, o As EventArgs) Handles RadioButton2.CheckedChanged
    ' CheckedChanged also fires when a radio button loses its check, so this test makes the
    ' handler act only when RadioButton2 becomes selected. Deselecting it writes nothing and
    ' repaints nothing.
    If RadioButton2.Checked = True Then
        ' For slots 0 to 15, the label index equals the slot number, so slot 0 reads
        ' GetLabelText(0). It is stored before the write, so _statusText already names this slot
        ' when the write and repaint run.
        _statusText = GetLabelText(0)
        ' The target channel is chosen by _currentIndex2, not by the slot. The slot only selects
        ' LowValues(0). Moving _currentIndex2 to another channel sends the same value to a
        ' different address.
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), Flash, LowValues(0))
        ' The text comparison passes only the exact string "10". Any other value, including an
        ' empty string or Nothing (which Visual Basic compares as empty), takes the Else branch.
        If _statusText2 = "10" Then
            ' Address, code and position all use the same _currentIndex2, so the repaint sees one
            ' consistent channel. This branch passes the channel's stored code.
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ' When _statusText2 is not "10", the literal 0 replaces the stored code in the repaint
            ' call. The address and position arguments are the same as in the other branch.
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

''' <summary>
''' Steady counterpart of ApplySlot0Low. It runs when RadioButton1 becomes checked and differs only
''' in sending noFlash with HighValues(0) instead of Flash with LowValues(0).
''' </summary>
Private Sub ApplySlot0High(e As Object, o As EventArgs) Handles RadioButton1.CheckedChanged
    If RadioButton1.Checked = True Then
        _statusText = GetLabelText(0)
        ' The High handlers always pair noFlash with HighValues at the same index the matching Low
        ' handler uses for LowValues. Slot 0 therefore switches between LowValues(0) and
        ' HighValues(0).
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), noFlash, HighValues(0))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

''' <summary>
''' Has no Checked guard, so every click performs one write and one repaint. Clicking twice runs the
''' whole sequence twice, and each run checks ideantifyInverce again.
''' </summary>
Private Sub RefreshSlot0(e As Object, o As EventArgs) Handles btnInv1.Click
    _statusText = GetLabelText(0)
    ' ideantifyInverce receives the channel's code and the bit position 0, and only its exact text
    ' "0" picks the first branch. Any other text, not just "1", falls to the Else branch.
    If (ideantifyInverce(_channelCodes(_currentIndex2), 0) = "0") Then
        ' When the result is "0", the text "0" is written together with HighValues(0), the same
        ' value the steady radio button uses for this slot.
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "0", HighValues(0))
    Else
        ' Otherwise the text "1" goes with LowValues(0), the value the flashing radio button uses.
        ' So the two branches mirror the value pair of the radio buttons.
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "1", LowValues(0))
    End If
    ' The repaint here always receives the stored code, without the _statusText2 test the radio
    ' handlers make. It runs after the write, whichever branch was taken.
    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
End Sub

''' <summary>
''' Slot 1 follows the same pattern one step on: RadioButton4 selects flashing, GetLabelText(1)
''' supplies the label, and LowValues(1) is the value written.
''' </summary>
Private Sub ApplySlot1Low(e As Object, o As EventArgs) Handles RadioButton4.CheckedChanged
    If RadioButton4.Checked = True Then
        _statusText = GetLabelText(1)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), Flash, LowValues(1))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

''' <summary>
''' RadioButton3 is the steady button of slot 1. As with every pair here, the steady button has the
''' odd number and the flashing one the next even number.
''' </summary>
Private Sub ApplySlot1High(e As Object, o As EventArgs) Handles RadioButton3.CheckedChanged
    If RadioButton3.Checked = True Then
        _statusText = GetLabelText(1)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), noFlash, HighValues(1))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub RefreshSlot1(e As Object, o As EventArgs) Handles btnInv2.Click
    _statusText = GetLabelText(1)
    ' Bit position 1 is passed, matching the slot number. For slots 0 to 15, the bit position,
    ' label index and value index are all the same number.
    If (ideantifyInverce(_channelCodes(_currentIndex2), 1) = "0") Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "0", HighValues(1))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "1", LowValues(1))
    End If
    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
End Sub

''' <summary>
''' Slot 2 uses RadioButton6 for flashing and RadioButton5 for steady. Only the numbers change from
''' slot to slot, so a change to the handler logic has to be repeated in every slot.
''' </summary>
Private Sub ApplySlot2Low(e As Object, o As EventArgs) Handles RadioButton6.CheckedChanged
    If RadioButton6.Checked = True Then
        _statusText = GetLabelText(2)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), Flash, LowValues(2))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub ApplySlot2High(e As Object, o As EventArgs) Handles RadioButton5.CheckedChanged
    If RadioButton5.Checked = True Then
        _statusText = GetLabelText(2)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), noFlash, HighValues(2))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub RefreshSlot2(e As Object, o As EventArgs) Handles btnInv3.Click
    _statusText = GetLabelText(2)
    ' Trace for slot 2: if ideantifyInverce returns "0" for bit 2, the write is "0" with
    ' HighValues(2); any other result writes "1" with LowValues(2).
    If (ideantifyInverce(_channelCodes(_currentIndex2), 2) = "0") Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "0", HighValues(2))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "1", LowValues(2))
    End If
    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
End Sub

''' <summary>
''' Slot 3 reads GetLabelText(3) and writes LowValues(3) when RadioButton8 becomes checked.
''' </summary>
Private Sub ApplySlot3Low(e As Object, o As EventArgs) Handles RadioButton8.CheckedChanged
    If RadioButton8.Checked = True Then
        _statusText = GetLabelText(3)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), Flash, LowValues(3))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub ApplySlot3High(e As Object, o As EventArgs) Handles RadioButton7.CheckedChanged
    If RadioButton7.Checked = True Then
        _statusText = GetLabelText(3)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), noFlash, HighValues(3))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub RefreshSlot3(e As Object, o As EventArgs) Handles btnInv4.Click
    _statusText = GetLabelText(3)
    ' Bit position 3 is tested on the code held in _channelCodes at _currentIndex2. The slot's own
    ' label or radio state does not affect which branch runs.
    If (ideantifyInverce(_channelCodes(_currentIndex2), 3) = "0") Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "0", HighValues(3))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "1", LowValues(3))
    End If
    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
End Sub

''' <summary>
''' Slot 4 is driven by RadioButton10 for flashing. Selecting it while RadioButton9 was checked runs
''' only this body, because RadioButton9's unchecking is filtered by its own guard.
''' </summary>
Private Sub ApplySlot4Low(e As Object, o As EventArgs) Handles RadioButton10.CheckedChanged
    If RadioButton10.Checked = True Then
        _statusText = GetLabelText(4)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), Flash, LowValues(4))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub ApplySlot4High(e As Object, o As EventArgs) Handles RadioButton9.CheckedChanged
    If RadioButton9.Checked = True Then
        _statusText = GetLabelText(4)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), noFlash, HighValues(4))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub RefreshSlot4(e As Object, o As EventArgs) Handles btnInv5.Click
    _statusText = GetLabelText(4)
    ' For slot 4, the test is on bit position 4. The value written in either branch comes from
    ' index 4 of HighValues or LowValues.
    If (ideantifyInverce(_channelCodes(_currentIndex2), 4) = "0") Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "0", HighValues(4))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "1", LowValues(4))
    End If
    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
End Sub

''' <summary>
''' Slot 5 follows the flashing pattern with RadioButton12, label 5 and LowValues(5).
''' </summary>
Private Sub ApplySlot5Low(e As Object, o As EventArgs) Handles RadioButton12.CheckedChanged
    If RadioButton12.Checked = True Then
        _statusText = GetLabelText(5)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), Flash, LowValues(5))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub ApplySlot5High(e As Object, o As EventArgs) Handles RadioButton11.CheckedChanged
    If RadioButton11.Checked = True Then
        _statusText = GetLabelText(5)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), noFlash, HighValues(5))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub RefreshSlot5(e As Object, o As EventArgs) Handles btnInv6.Click
    _statusText = GetLabelText(5)
    ' The branch for slot 5 depends on what ideantifyInverce reports for bit 5 of the current
    ' channel's code.
    If (ideantifyInverce(_channelCodes(_currentIndex2), 5) = "0") Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "0", HighValues(5))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "1", LowValues(5))
    End If
    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
End Sub

''' <summary>
''' Slot 6 is handled by RadioButton14 for flashing and RadioButton13 for steady, both on the
''' channel at _currentIndex2.
''' </summary>
Private Sub ApplySlot6Low(e As Object, o As EventArgs) Handles RadioButton14.CheckedChanged
    If RadioButton14.Checked = True Then
        _statusText = GetLabelText(6)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), Flash, LowValues(6))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub ApplySlot6High(e As Object, o As EventArgs) Handles RadioButton13.CheckedChanged
    If RadioButton13.Checked = True Then
        _statusText = GetLabelText(6)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), noFlash, HighValues(6))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub RefreshSlot6(e As Object, o As EventArgs) Handles btnInv7.Click
    _statusText = GetLabelText(6)
    ' For bit position 6, a "0" result writes HighValues(6) and any other result writes
    ' LowValues(6).
    If (ideantifyInverce(_channelCodes(_currentIndex2), 6) = "0") Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "0", HighValues(6))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "1", LowValues(6))
    End If
    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
End Sub

''' <summary>
''' Slot 7 pairs RadioButton16 (flashing) with RadioButton15 (steady) and uses index 7 of the value
''' tables.
''' </summary>
Private Sub ApplySlot7Low(e As Object, o As EventArgs) Handles RadioButton16.CheckedChanged
    If RadioButton16.Checked = True Then
        _statusText = GetLabelText(7)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), Flash, LowValues(7))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub ApplySlot7High(e As Object, o As EventArgs) Handles RadioButton15.CheckedChanged
    If RadioButton15.Checked = True Then
        _statusText = GetLabelText(7)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), noFlash, HighValues(7))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub RefreshSlot7(e As Object, o As EventArgs) Handles btnInv8.Click
    _statusText = GetLabelText(7)
    ' For slot 7, bit position 7 is tested, and GetLabelText(7) was stored just before the test.
    If (ideantifyInverce(_channelCodes(_currentIndex2), 7) = "0") Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "0", HighValues(7))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "1", LowValues(7))
    End If
    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
End Sub

''' <summary>
''' Slot 8 starts the second half of the _currentIndex2 group. It still uses the slot number 8
''' directly as the value index.
''' </summary>
Private Sub ApplySlot8Low(e As Object, o As EventArgs) Handles RadioButton18.CheckedChanged
    If RadioButton18.Checked = True Then
        _statusText = GetLabelText(8)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), Flash, LowValues(8))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub ApplySlot8High(e As Object, o As EventArgs) Handles RadioButton17.CheckedChanged
    If RadioButton17.Checked = True Then
        _statusText = GetLabelText(8)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), noFlash, HighValues(8))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub RefreshSlot8(e As Object, o As EventArgs) Handles btnInv9.Click
    _statusText = GetLabelText(8)
    ' For slot 8, ideantifyInverce is asked about bit position 8 of the channel code.
    If (ideantifyInverce(_channelCodes(_currentIndex2), 8) = "0") Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "0", HighValues(8))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "1", LowValues(8))
    End If
    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
End Sub

''' <summary>
''' Slot 9 uses RadioButton20, label 9 and LowValues(9).
''' </summary>
Private Sub ApplySlot9Low(e As Object, o As EventArgs) Handles RadioButton20.CheckedChanged
    If RadioButton20.Checked = True Then
        _statusText = GetLabelText(9)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), Flash, LowValues(9))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub ApplySlot9High(e As Object, o As EventArgs) Handles RadioButton19.CheckedChanged
    If RadioButton19.Checked = True Then
        _statusText = GetLabelText(9)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), noFlash, HighValues(9))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub RefreshSlot9(e As Object, o As EventArgs) Handles btnInv10.Click
    _statusText = GetLabelText(9)
    ' For slot 9, the invert test uses bit position 9. Either branch is followed by a repaint that
    ' uses the stored code.
    If (ideantifyInverce(_channelCodes(_currentIndex2), 9) = "0") Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "0", HighValues(9))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "1", LowValues(9))
    End If
    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
End Sub

''' <summary>
''' Slot 10 uses RadioButton22 for flashing and RadioButton21 for steady.
''' </summary>
Private Sub ApplySlot10Low(e As Object, o As EventArgs) Handles RadioButton22.CheckedChanged
    If RadioButton22.Checked = True Then
        _statusText = GetLabelText(10)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), Flash, LowValues(10))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub ApplySlot10High(e As Object, o As EventArgs) Handles RadioButton21.CheckedChanged
    If RadioButton21.Checked = True Then
        _statusText = GetLabelText(10)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), noFlash, HighValues(10))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub RefreshSlot10(e As Object, o As EventArgs) Handles btnInv11.Click
    _statusText = GetLabelText(10)
    ' For slot 10, the test is on bit position 10, and the writes use index 10 of HighValues or
    ' LowValues.
    If (ideantifyInverce(_channelCodes(_currentIndex2), 10) = "0") Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "0", HighValues(10))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "1", LowValues(10))
    End If
    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
End Sub

''' <summary>
''' Slot 11 uses RadioButton24, label 11 and LowValues(11) for its flashing choice.
''' </summary>
Private Sub ApplySlot11Low(e As Object, o As EventArgs) Handles RadioButton24.CheckedChanged
    If RadioButton24.Checked = True Then
        _statusText = GetLabelText(11)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), Flash, LowValues(11))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub ApplySlot11High(e As Object, o As EventArgs) Handles RadioButton23.CheckedChanged
    If RadioButton23.Checked = True Then
        _statusText = GetLabelText(11)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), noFlash, HighValues(11))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub RefreshSlot11(e As Object, o As EventArgs) Handles btnInv12.Click
    _statusText = GetLabelText(11)
    ' For slot 11, bit position 11 is tested on _channelCodes(_currentIndex2).
    If (ideantifyInverce(_channelCodes(_currentIndex2), 11) = "0") Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "0", HighValues(11))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "1", LowValues(11))
    End If
    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
End Sub

''' <summary>
''' Slot 12 uses RadioButton26 for flashing and RadioButton25 for steady, with index 12 throughout.
''' </summary>
Private Sub ApplySlot12Low(e As Object, o As EventArgs) Handles RadioButton26.CheckedChanged
    If RadioButton26.Checked = True Then
        _statusText = GetLabelText(12)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), Flash, LowValues(12))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub ApplySlot12High(e As Object, o As EventArgs) Handles RadioButton25.CheckedChanged
    If RadioButton25.Checked = True Then
        _statusText = GetLabelText(12)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), noFlash, HighValues(12))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub RefreshSlot12(e As Object, o As EventArgs) Handles btnInv13.Click
    _statusText = GetLabelText(12)
    ' For slot 12, bit position 12 decides between writing "0" with HighValues(12) and writing "1"
    ' with LowValues(12).
    If (ideantifyInverce(_channelCodes(_currentIndex2), 12) = "0") Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "0", HighValues(12))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "1", LowValues(12))
    End If
    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
End Sub

''' <summary>
''' Slot 13 uses RadioButton28, label 13 and LowValues(13).
''' </summary>
Private Sub ApplySlot13Low(e As Object, o As EventArgs) Handles RadioButton28.CheckedChanged
    If RadioButton28.Checked = True Then
        _statusText = GetLabelText(13)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), Flash, LowValues(13))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub ApplySlot13High(e As Object, o As EventArgs) Handles RadioButton27.CheckedChanged
    If RadioButton27.Checked = True Then
        _statusText = GetLabelText(13)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), noFlash, HighValues(13))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub RefreshSlot13(e As Object, o As EventArgs) Handles btnInv14.Click
    _statusText = GetLabelText(13)
    ' For slot 13, the test uses bit position 13 on the current channel.
    If (ideantifyInverce(_channelCodes(_currentIndex2), 13) = "0") Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "0", HighValues(13))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "1", LowValues(13))
    End If
    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
End Sub

''' <summary>
''' Slot 14 uses RadioButton30 for flashing and RadioButton29 for steady.
''' </summary>
Private Sub ApplySlot14Low(e As Object, o As EventArgs) Handles RadioButton30.CheckedChanged
    If RadioButton30.Checked = True Then
        _statusText = GetLabelText(14)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), Flash, LowValues(14))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub ApplySlot14High(e As Object, o As EventArgs) Handles RadioButton29.CheckedChanged
    If RadioButton29.Checked = True Then
        _statusText = GetLabelText(14)
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), noFlash, HighValues(14))
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub RefreshSlot14(e As Object, o As EventArgs) Handles btnInv15.Click

    ' The label is stored before the test, as in every other slot, so it is already set when
    ' ideantifyInverce runs.
    _statusText = GetLabelText(14)

    ' For slot 14, bit position 14 is tested. A result other than "0" writes LowValues(14).
    If (ideantifyInverce(_channelCodes(_currentIndex2), 14) = "0") Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "0", HighValues(14))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "1", LowValues(14))
    End If

    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)


End Sub

''' <summary>
''' Slot 15 is the last slot tied to _currentIndex2. LowValues(15) and HighValues(15) are the
''' highest indexes read, so both tables must hold at least 16 entries or this access throws.
''' </summary>
Private Sub ApplySlot15Low(e As Object, o As EventArgs) Handles RadioButton32.CheckedChanged
    If RadioButton32.Checked = True Then
        _statusText = GetLabelText(15)

        ' The flashing write for slot 15 goes to the same address that slots 0 to 14 use, because
        ' all of them index _channelAddresses with _currentIndex2.
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), Flash, LowValues(15))

        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub


''' <summary>
''' RadioButton31 is the steady button of slot 15. Its body runs only when it becomes checked.
''' </summary>
Private Sub ApplySlot15High(e As Object, o As EventArgs) Handles RadioButton31.CheckedChanged
    If RadioButton31.Checked = True Then
        _statusText = GetLabelText(15)

        ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex2), noFlash, HighValues(15))

        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)
        Else
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), 0, _currentIndex2)
        End If
    End If
End Sub

Private Sub RefreshSlot15(e As Object, o As EventArgs) Handles btnInv16.Click


    _statusText = GetLabelText(15)

    ' Bit position 15 is the highest position passed to ideantifyInverce in these handlers.
    If ideantifyInverce(_channelCodes(_currentIndex2), 15) = "0" Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "0", HighValues(15))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex2), "1", LowValues(15))
    End If

    ' After either branch, the repaint uses the stored code of the _currentIndex2 channel.
    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex2), _channelCodes(_currentIndex2), _currentIndex2)


End Sub


''' <summary>
''' Slot 16 switches to the channel at _currentPageIndex. Its label index stays 16, but its value
''' index drops to 0. The two groups touch the same channel only when _currentPageIndex equals
''' _currentIndex2.
''' </summary>
Private Sub ApplySlot16Low(e As Object, o As EventArgs) Handles RadioButton34.CheckedChanged
    If RadioButton34.Checked = True Then

        ' Label index 16 is the slot number itself, not the reduced value index. From here on,
        ' GetLabelText and LowValues use different numbers, for example 16 and 0.
        _statusText = GetLabelText(16)

        ' Value index is slot minus 16, so slot 16 writes LowValues(0), the same entry slot 0
        ' uses, but to the address at _currentPageIndex.
        ReadAndWritevalueForDI_AI(_channelAddresses(_currentPageIndex), Flash, LowValues(0))

        ' The same "10" test applies here. The code passed to the repaint comes from
        ' _channelCodes(_currentPageIndex) rather than _currentIndex2.
        If _statusText2 = "10" Then
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)

        Else
            ' When _statusText2 is not "10", zero replaces the stored code, as in the lower slots.
            ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), 0, _currentPageIndex)
        End If

    End If
End Sub


''' <summary>
''' Steady handler for slot 16. It writes HighValues(0) with noFlash to the _currentPageIndex
''' channel when RadioButton33 becomes checked.
''' </summary>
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


''' <summary>
''' Invert handler for slot 16. Like the lower slots it has no guard, but every channel lookup uses
''' _currentPageIndex.
''' </summary>
Private Sub RefreshSlot16(e As Object, o As EventArgs) Handles btnInv17.Click


    _statusText = GetLabelText(16)

    ' Bit position 0 is tested here, the same position as slot 0, because position, like value
    ' index, is slot minus 16.
    If ideantifyInverce(_channelCodes(_currentPageIndex), 0) = "0" Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "0", HighValues(0))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "1", LowValues(0))
    End If

    ' The repaint position argument is _currentPageIndex, so this repaint refers to the page
    ' channel rather than the _currentIndex2 channel.
    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)


End Sub


''' <summary>
''' Slot 17 maps to value index 1. Selecting RadioButton36 writes LowValues(1) with Flash and stores
''' GetLabelText(17).
''' </summary>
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

        ' Slot 17 steady writes HighValues(1), so slots 1 and 17 share value entries while
        ' targeting channels chosen by different indexes.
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

    ' Trace for slot 17: bit position 1 is tested. A "0" result writes "0" with HighValues(1), and
    ' any other result writes "1" with LowValues(1).
    If ideantifyInverce(_channelCodes(_currentPageIndex), 1) = "0" Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "0", HighValues(1))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "1", LowValues(1))
    End If

    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)

End Sub

''' <summary>
''' Slot 18 uses value index 2 with RadioButton38 for flashing and RadioButton37 for steady.
''' </summary>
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

    ' For slot 18, bit position 2 is tested on the page channel's code.
    If ideantifyInverce(_channelCodes(_currentPageIndex), 2) = "0" Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "0", HighValues(2))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "1", LowValues(2))
    End If

    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)


End Sub

''' <summary>
''' Slot 19 maps to value index 3: label 19, LowValues(3), channel at _currentPageIndex.
''' </summary>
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

    ' For slot 19, bit position 3 is tested. The write then uses index 3 of HighValues or
    ' LowValues.
    If ideantifyInverce(_channelCodes(_currentPageIndex), 3) = "0" Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "0", HighValues(3))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "1", LowValues(3))
    End If

    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)


End Sub

''' <summary>
''' Slot 20 maps to value index 4. For example, selecting RadioButton42 writes Flash with
''' LowValues(4) and stores GetLabelText(20).
''' </summary>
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

    ' For slot 20, bit position 4 is tested, which is 20 minus 16.
    If ideantifyInverce(_channelCodes(_currentPageIndex), 4) = "0" Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "0", HighValues(4))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "1", LowValues(4))
    End If

    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)

End Sub


''' <summary>
''' Slot 21 maps to value index 5, using RadioButton44 for flashing and RadioButton43 for steady.
''' </summary>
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

    ' For slot 21, bit position 5 decides the branch. The result is compared as text, and only "0"
    ' picks the HighValues write.
    If ideantifyInverce(_channelCodes(_currentPageIndex), 5) = "0" Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "0", HighValues(5))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "1", LowValues(5))
    End If


    ' The repaint runs after either branch, using the code and position of the page channel.
    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)

End Sub


''' <summary>
''' Slot 22 is the last slot and maps to value index 6. So the page group reads LowValues and
''' HighValues only up to index 6.
''' </summary>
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

        ' Slot 22 steady writes noFlash with HighValues(6) to the page channel when RadioButton45
        ' becomes checked.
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

    ' For slot 22, bit position 6 is tested, the highest position the page group uses.
    If ideantifyInverce(_channelCodes(_currentPageIndex), 6) = "0" Then
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "0", HighValues(6))
    Else
        ReadAndWritevalueForDI_AI(_channelCodes(_currentPageIndex), "1", LowValues(6))
    End If

    ' The final repaint repeats the lower-group pattern, but every index is _currentPageIndex, so
    ' only the page channel's label colouring is refreshed.
    ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentPageIndex), _channelCodes(_currentPageIndex), _currentPageIndex)


End Sub


End Class
