' Handles the per-channel controls of the serial settings form for channels 1 to 9 of the slot
' chosen by CurrentSlot. Each radio handler acts only when its button becomes checked. It stores
' the channel's label text (GetLabelText(80 + n)) in _statusText, passes the slot address to
' ReadAndWritevalueForDI_AI with either STS and LowValues(n) or RDO and HighValues(n), and then
' recolours through ColorAnalizLableForEnOrDisOrInv. Each btnInv handler asks ideantifyInverce
' about channel n and sends either INVRDO with HighValues(n) or WR with LowValues(n). All handlers
' share CurrentSlot, _channelAddresses, _channelCodes and the two value tables, and every handler
' sets _statusText before its write call.
Partial Public Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the tag strings the handlers pass to ReadAndWritevalueForDI_AI and compare with =,
    ''' against ideantifyInverce's result and against _statusText2, so editing a value here changes
    ''' which branch every one of those comparisons picks.
    ''' </summary>
    Private NotInheritable Class mTpaForEnumString
        ''' <summary>
        ''' Tag sent by every low-limit radio handler, always paired with a LowValues entry.
        ''' </summary>
        Public Const STS As String = "$Lang[STS]"
        ''' <summary>
        ''' Tag sent by every high-limit radio handler, always paired with a HighValues entry.
        ''' </summary>
        Public Const RDO As String = "$Lang[RDO]"
        ''' <summary>
        ''' Serves twice: as the value ideantifyInverce's result is tested against, and as the tag
        ''' sent when that test matches.
        ''' </summary>
        Public Const INVRDO As String = "$Lang[INVRDO]"
        ''' <summary>
        ''' Tag for the fallback branch of the btnInv handlers, paired with LowValues.
        ''' </summary>
        Public Const WR As String = "$Lang[WR]"
        ''' <summary>
        ''' Only ever compared with _statusText2 and never sent as a tag.
        ''' </summary>
        Public Const DIOUT As String = "$Lang[DIOUT]"
    End Class

    ''' <summary>
    ''' CheckedChanged fires for the button losing the check as well as the one gaining it, so the
    ''' Checked test lets only the newly selected button of a pair write and recolour.
    ''' </summary>
    Private Sub OnHighLimitChannel1Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton163.CheckedChanged
        If RadioButton163.Checked = True Then
            ' Channel n reads label 80 + n, so channel 1 uses 81; it is set before the write, so
            ' anything the call reads from _statusText already names this channel.
            Me._statusText = GetLabelText(81)

            ' Passes the slot's address, not its code; the value tables are indexed by channel
            ' number 1 to 9 here, so they must accept index 9.
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), mTpaForEnumString.RDO, HighValues(1))
            ' _statusText2 is tested after the write, so it reflects any change that call made to
            ' it.
            If (_statusText2 = mTpaForEnumString.DIOUT) Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ' When _statusText2 is not DIOUT, 0 replaces the channel code for colouring.
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' The button number minus 81 gives the channel, so btnInv82 is channel 1 and btnInv85 is
    ''' channel 4; unlike the radio handlers it runs on every click with no checked test.
    ''' </summary>
    Private Sub RefreshChannel1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInv82.Click
        Me._statusText = GetLabelText(81)

        ' ideantifyInverce receives the slot's code and the channel number; only a result equal to
        ' INVRDO takes the first branch, and any other result falls through to WR.
        If ideantifyInverce(_channelCodes(CurrentSlot), 1) = mTpaForEnumString.INVRDO Then
            ' This path passes the channel code rather than the address as the first argument.
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), mTpaForEnumString.INVRDO, HighValues(1))
        Else
            ' The fallback pairs WR with the low value of the same channel.
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), mTpaForEnumString.WR, LowValues(1))
        End If
        ' Recolouring happens after either branch and always uses the real code, because there is
        ' no DIOUT test here.
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
    End Sub
    ''' <summary>
    ''' In each pair the low button is 162 + 2n and the high button is one less, so channel 2 uses
    ''' 166 (low) and 165 (high).
    ''' </summary>
    Private Sub OnLowLimitChannel2Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton166.CheckedChanged
        If RadioButton166.Checked = True Then
            ' Channel 2 reads label 82.
            Me._statusText = GetLabelText(82)

            ' The low path sends STS with LowValues(2), mirroring the high path's RDO with
            ' HighValues(2).
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), mTpaForEnumString.STS, LowValues(2))
            ' The DIOUT test decides whether the code or 0 goes to the colouring call, the same
            ' way as in every radio handler.
            If (_statusText2 = mTpaForEnumString.DIOUT) Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' High-limit partner of RadioButton166; checking it unchecks 166, whose own handler then does
    ''' nothing.
    ''' </summary>
    Private Sub OnHighLimitChannel2Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton165.CheckedChanged
        If RadioButton165.Checked = True Then
            Me._statusText = GetLabelText(82)

            ' Same slot address as the low path; only the tag and the table entry differ.
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), mTpaForEnumString.RDO, HighValues(2))
            If (_statusText2 = mTpaForEnumString.DIOUT) Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' btnInv83 belongs to channel 2 (83 - 81).
    ''' </summary>
    Private Sub RefreshChannel2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInv83.Click
        Me._statusText = GetLabelText(82)

        ' The second argument 2 must match the table index used on both branches below.
        If ideantifyInverce(_channelCodes(CurrentSlot), 2) = mTpaForEnumString.INVRDO Then
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), mTpaForEnumString.INVRDO, HighValues(2))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), mTpaForEnumString.WR, LowValues(2))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
    End Sub
    ''' <summary>
    ''' Channel 3 pair: low 168, high 167, label 83.
    ''' </summary>
    Private Sub OnLowLimitChannel3Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton168.CheckedChanged
        If RadioButton168.Checked = True Then
            Me._statusText = GetLabelText(83)

            ' Writes STS with LowValues(3) to the current slot's address.
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), mTpaForEnumString.STS, LowValues(3))
            If (_statusText2 = mTpaForEnumString.DIOUT) Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs only when 167 becomes checked; reselecting an already checked button raises no
    ''' CheckedChanged, so nothing is rewritten.
    ''' </summary>
    Private Sub OnHighLimitChannel3Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton167.CheckedChanged
        If RadioButton167.Checked = True Then
            Me._statusText = GetLabelText(83)

            ' Sends HighValues(3), the high limit of channel 3, with RDO.
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), mTpaForEnumString.RDO, HighValues(3))
            If (_statusText2 = mTpaForEnumString.DIOUT) Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' btnInv84 maps to channel 3 and label 83.
    ''' </summary>
    Private Sub RefreshChannel3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInv84.Click
        Me._statusText = GetLabelText(83)

        ' Channel 3's inversion check; a match sends HighValues(3), otherwise LowValues(3).
        If ideantifyInverce(_channelCodes(CurrentSlot), 3) = mTpaForEnumString.INVRDO Then
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), mTpaForEnumString.INVRDO, HighValues(3))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), mTpaForEnumString.WR, LowValues(3))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
    End Sub
    ''' <summary>
    ''' Channel 4 pair: low 170 (162 + 8), high 169, label 84.
    ''' </summary>
    Private Sub OnLowLimitChannel4Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton170.CheckedChanged
        If RadioButton170.Checked = True Then
            Me._statusText = GetLabelText(84)

            ' LowValues(4) is read at the moment of the click, so later changes to the table take
            ' effect only on the next selection.
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), mTpaForEnumString.STS, LowValues(4))
            If (_statusText2 = mTpaForEnumString.DIOUT) Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' High button 169 for channel 4.
    ''' </summary>
    Private Sub OnHighLimitChannel4Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton169.CheckedChanged
        If RadioButton169.Checked = True Then
            Me._statusText = GetLabelText(84)

            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), mTpaForEnumString.RDO, HighValues(4))
            If (_statusText2 = mTpaForEnumString.DIOUT) Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' btnInv85 gives channel 4 (85 - 81).
    ''' </summary>
    Private Sub RefreshChannel4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInv85.Click
        Me._statusText = GetLabelText(84)

        ' Uses _channelCodes for both the inversion check and the write target, while the
        ' colouring call below takes the address.
        If ideantifyInverce(_channelCodes(CurrentSlot), 4) = mTpaForEnumString.INVRDO Then
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), mTpaForEnumString.INVRDO, HighValues(4))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), mTpaForEnumString.WR, LowValues(4))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
    End Sub
    ''' <summary>
    ''' Channel 5 pair: low 172, high 171, label 85.
    ''' </summary>
    Private Sub OnLowLimitChannel5Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton172.CheckedChanged
        If RadioButton172.Checked = True Then
            Me._statusText = GetLabelText(85)

            ' CurrentSlot is read afresh in each lookup, so the address, code and colouring all
            ' refer to the slot selected when the event fires.
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), mTpaForEnumString.STS, LowValues(5))
            If (_statusText2 = mTpaForEnumString.DIOUT) Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' High button 171 for channel 5.
    ''' </summary>
    Private Sub OnHighLimitChannel5Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton171.CheckedChanged
        If RadioButton171.Checked = True Then
            Me._statusText = GetLabelText(85)

            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), mTpaForEnumString.RDO, HighValues(5))
            If (_statusText2 = mTpaForEnumString.DIOUT) Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' btnInv86 maps to channel 5.
    ''' </summary>
    Private Sub RefreshChannel5(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInv86.Click
        Me._statusText = GetLabelText(85)

        ' Channel number 5 is given to ideantifyInverce and also indexes HighValues/LowValues on
        ' both branches.
        If ideantifyInverce(_channelCodes(CurrentSlot), 5) = mTpaForEnumString.INVRDO Then
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), mTpaForEnumString.INVRDO, HighValues(5))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), mTpaForEnumString.WR, LowValues(5))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
    End Sub
    ''' <summary>
    ''' Channel 6 pair: low 174, high 173, label 86.
    ''' </summary>
    Private Sub OnLowLimitChannel6Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton174.CheckedChanged
        If RadioButton174.Checked = True Then
            Me._statusText = GetLabelText(86)

            ' Writes STS with LowValues(6).
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), mTpaForEnumString.STS, LowValues(6))
            If (_statusText2 = mTpaForEnumString.DIOUT) Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' High button 173 for channel 6, writing RDO with HighValues(6).
    ''' </summary>
    Private Sub OnHighLimitChannel6Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton173.CheckedChanged
        If RadioButton173.Checked = True Then
            Me._statusText = GetLabelText(86)

            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), mTpaForEnumString.RDO, HighValues(6))
            If (_statusText2 = mTpaForEnumString.DIOUT) Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' btnInv87 maps to channel 6 and label 86.
    ''' </summary>
    Private Sub RefreshChannel6(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInv87.Click
        Me._statusText = GetLabelText(86)

        If ideantifyInverce(_channelCodes(CurrentSlot), 6) = mTpaForEnumString.INVRDO Then
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), mTpaForEnumString.INVRDO, HighValues(6))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), mTpaForEnumString.WR, LowValues(6))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
    End Sub
    ''' <summary>
    ''' Channel 7 pair: low 176, high 175, label 87.
    ''' </summary>
    Private Sub OnLowLimitChannel7Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton176.CheckedChanged
        If RadioButton176.Checked = True Then
            Me._statusText = GetLabelText(87)

            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), mTpaForEnumString.STS, LowValues(7))
            If (_statusText2 = mTpaForEnumString.DIOUT) Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' High button 175 for channel 7.
    ''' </summary>
    Private Sub OnHighLimitChannel7Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton175.CheckedChanged
        If RadioButton175.Checked = True Then
            Me._statusText = GetLabelText(87)

            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), mTpaForEnumString.RDO, HighValues(7))
            If (_statusText2 = mTpaForEnumString.DIOUT) Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' btnInv88 maps to channel 7 (88 - 81).
    ''' </summary>
    Private Sub RefreshChannel7(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInv88.Click
        Me._statusText = GetLabelText(87)

        If ideantifyInverce(_channelCodes(CurrentSlot), 7) = mTpaForEnumString.INVRDO Then
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), mTpaForEnumString.INVRDO, HighValues(7))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), mTpaForEnumString.WR, LowValues(7))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
    End Sub
    ''' <summary>
    ''' Channel 8 pair: low 178 (162 + 16), high 177, label 88.
    ''' </summary>
    Private Sub OnLowLimitChannel8Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton178.CheckedChanged
        If RadioButton178.Checked = True Then
            Me._statusText = GetLabelText(88)

            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), mTpaForEnumString.STS, LowValues(8))
            If (_statusText2 = mTpaForEnumString.DIOUT) Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' High button 177 for channel 8.
    ''' </summary>
    Private Sub OnHighLimitChannel8Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton177.CheckedChanged
        If RadioButton177.Checked = True Then
            Me._statusText = GetLabelText(88)

            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), mTpaForEnumString.RDO, HighValues(8))
            If (_statusText2 = mTpaForEnumString.DIOUT) Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' btnInv89 maps to channel 8, the highest button number handled here.
    ''' </summary>
    Private Sub RefreshChannel8(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInv89.Click
        Me._statusText = GetLabelText(88)

        ' Tests channel 8 with the slot's code; the result selects INVRDO with HighValues(8) or WR
        ' with LowValues(8).
        If ideantifyInverce(_channelCodes(CurrentSlot), 8) = mTpaForEnumString.INVRDO Then
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), mTpaForEnumString.INVRDO, HighValues(8))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), mTpaForEnumString.WR, LowValues(8))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
    End Sub
    ''' <summary>
    ''' Channel 9 pair: low 180 (162 + 18), high 179, label 89; index 9 is the largest used in the
    ''' value tables.
    ''' </summary>
    Private Sub OnLowLimitChannel9Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton180.CheckedChanged
        If RadioButton180.Checked = True Then
            Me._statusText = GetLabelText(89)

            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), mTpaForEnumString.STS, LowValues(9))
            If (_statusText2 = mTpaForEnumString.DIOUT) Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If
        End If
    End Sub
    ''' <summary>
    ''' High button 179 for channel 9, the last radio pair handled here.
    ''' </summary>
    Private Sub OnHighLimitChannel9Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton179.CheckedChanged
        If RadioButton179.Checked = True Then
            Me._statusText = GetLabelText(89)

            ' Reads HighValues(9), so the high table must accept index 9, just as the low table
            ' does for the partner handler.
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), mTpaForEnumString.RDO, HighValues(9))
            If (_statusText2 = mTpaForEnumString.DIOUT) Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If
        End If
    End Sub
End Class
