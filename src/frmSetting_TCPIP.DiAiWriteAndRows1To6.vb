Imports MfgControl.AdvancedHMI.Drivers


Partial Public Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Dim Value As Integer
    Dim _operation As String
    Dim _addressText As String
    Dim LastReadText As String
    Dim NameOfAttemptedSentence As String

    Public Sub ReadAndWritevalueForDI_AI(ByVal PLCAddress As Integer, _
                                         ByVal DisOrEnOrInv As String, _
                                         ByVal ValueForAndOr As Integer)
        _operation = DisOrEnOrInv
        _addressText = PLCAddress
        Try
            ' Modbus registers are 16 bits but arrive as signed integers, so negatives are shifted
            ' into 0..65535 before the bit masks are applied, e.g. -1 becomes 65535.
            _lastRegisterValue = Convert.ToInt32(CType(GetModbusTcp(), Modbus.ModbusBase).Read(PLCAddress.ToString))
            If _lastRegisterValue < 0 Then
                _lastRegisterValue = _lastRegisterValue + 65536
            End If

            ' ENABLE ORs the mask in, so the mask holds the bits to set. DISABLE ANDs it, so the
            ' mask holds every bit to keep with the target bit cleared.
            If DisOrEnOrInv = "ENABLE" Then
                Value = _lastRegisterValue Or ValueForAndOr
                ' The result goes back to the signed 16-bit range before writing, e.g. 40000
                ' becomes 40000 - 65536 = -25536.
                If Value > 32767 Then Value = Value - 65536
            ElseIf DisOrEnOrInv = "DISABLE" Then
                Value = _lastRegisterValue And ValueForAndOr
                If Value > 32767 Then Value = Value - 65536
            ElseIf DisOrEnOrInv = "1" Then
                Value = _lastRegisterValue And ValueForAndOr
                If Value > 32767 Then Value = Value - 65536
            Else
                Value = _lastRegisterValue Or ValueForAndOr
                If Value > 32767 Then Value = Value - 65536
            End If


            ' The value is written back to the same address it was read from, so the other bits in
            ' the register keep the state they had when it was read.
            CType(GetModbusTcp(), Modbus.ModbusBase).Write(PLCAddress.ToString, Value.ToString)
            ' The log uses LastReadText, so every caller sets it before calling this method.
            LogOperation(PLCAddress.ToString, LastReadText, _operation)
            ' Any exception from the read, the mask or the write skips the write, the log entry
            ' and the status update, and no error is reported.
            _operation = ""
            _statusMessage = "NORMAL STARTING WORK"
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Builds one log line from the connection name, the register offset, the label text and the
    ''' operation name.
    ''' </summary>
    Private Sub LogOperation(ByRef plcADDRESS As String, ByRef Titr As String, ByRef valueEndis As String)
        Dim selectedSentence As String = "میخواهم مقدار " + ConnectionName + " را تنظیم کنم."

        ' The invert buttons pass "1" or "0", and both are logged under the word DISABLE.
        If valueEndis = "1" Or valueEndis = "0" Then valueEndis = "DISABLE"
        ' The address is shown as an offset from 40001, e.g. 40011 is logged as 10. A non-numeric
        ' address string throws here.
        WriteLogText(NameOfAttemptedSentence, selectedSentence + (Convert.ToInt32(plcADDRESS) - 40001).ToString + " کاربر میخواهد " + _
                       Titr + " مقدار " + valueEndis)
    End Sub
    ''' <summary>
    ''' Index 0 maps to Label600 and index 111 to Label711. Any other index throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private Function GetLabelText(ByRef j As Integer) As String
        ' The array is rebuilt on every call, so its order must match the bit numbering used by
        ' the handlers.
        Dim labels() As Label = New Label() _
                                 {Label600, Label601, Label602, Label603, Label604, Label605, Label606, _
                                 Label607, Label608, Label609, Label610, Label611, Label612, Label613, _
                                 Label614, Label615, Label616, Label617, Label618, Label619, Label620, _
                                 Label621, Label622, Label623, Label624, Label625, Label626, Label627, _
                                 Label628, Label629, Label630, Label631, Label632, Label633, Label634, _
                                 Label635, Label636, Label637, Label638, Label639, Label640, Label641, _
                                 Label642, Label643, Label644, Label645, Label646, Label647, Label648, _
                                 Label649, Label650, Label651, Label652, Label653, Label654, Label655, _
                                 Label656, Label657, Label658, Label659, Label660, Label661, Label662, _
                                 Label663, Label664, Label665, Label666, Label667, Label668, Label669, _
                                 Label670, Label671, Label672, Label673, Label674, Label675, Label676, _
                                 Label677, Label678, Label679, Label680, Label681, Label682, Label683, _
                                 Label684, Label685, Label686, Label687, Label688, Label689, Label690, _
                                 Label691, Label692, Label693, Label694, Label695, Label696, Label697, _
                                 Label698, Label699, Label700, Label701, Label702, Label703, Label704, _
                                 Label705, Label706, Label707, Label708, Label709, Label710, Label711}
        Return labels(j).Text
    End Function


    ''' <summary>
    ''' Returns "1" if bit number Bit of the register at Address is set, and "0" otherwise.
    ''' </summary>
    Public Function ideantifyInverce(ByVal Address As Integer, ByVal Bit As Integer) As String
        Dim registerValue As Integer
        Try
            ' If the read fails, registerValue stays 0 and the bit is reported as "0".
            registerValue = Convert.ToInt32(CType(GetModbusTcp(), Modbus.ModbusBase).Read(CStr(Address)))
            If registerValue < 0 Then
                registerValue = registerValue + 65536
            End If
        Catch ex As Exception
        End Try

        Dim StrInvOrEnorDis As String = Convert16bitsString(Convert.ToString(registerValue, 2))
        ' The rightmost character is bit 0, so for a register value of 4 bit 2 reads "1" and bits
        ' 0 and 1 read "0".
        If CStr(StrInvOrEnorDis(StrInvOrEnorDis.Length - 1 - Bit)) = "1" Then
            Return "1"
        Else
            Return "0"
        End If
    End Function

#Region "Table Of AI"
    ''' <summary>
    ''' CheckedChanged fires on both the radio button that gains the check and the one that loses
    ''' it. Only the newly checked button acts, so each switch writes once.
    ''' </summary>
    Private Sub OnBit0OnChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            LastReadText = GetLabelText(0)
            ' ActiveIndex selects matching entries in AddressList and ChannelIds, so both lists
            ' must have at least ActiveIndex + 1 items.
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), "ENABLE", _defaultValues(0))
            ' When _statusText is "dont_ameard", the channel id is passed for colouring. Otherwise
            ' 0 is passed in its place.
            If _statusText = "dont_ameard" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If

        End If
    End Sub
    Private Sub OnBit0OffChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            LastReadText = GetLabelText(0)
            ' The Off button uses _onValues as an AND mask and the On button uses _defaultValues
            ' as an OR mask. Bit n uses element n of each array.
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), "DISABLE", _onValues(0))
            If _statusText = "dont_ameard" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' This handler toggles the bit: it is read first, then cleared with _onValues if set or set
    ''' with _defaultValues if clear.
    ''' </summary>
    Private Sub OnBit0Clicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInv1.Click
        LastReadText = GetLabelText(0)
        ' The invert bit lives in the register at ChannelIds, not at AddressList, so both the read
        ' and the write use the channel id.
        If ideantifyInverce(ChannelIds(ActiveIndex), 0) = "1" Then
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), "1", _onValues(0))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), "0", _defaultValues(0))
        End If
        ' The colour is always refreshed with the channel id here, whatever _statusText holds.
        ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
    End Sub

    Private Sub OnBit1OnChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            LastReadText = GetLabelText(1)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), "ENABLE", _defaultValues(1))
            If _statusText = "dont_ameard" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    Private Sub OnBit1OffChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            LastReadText = GetLabelText(1)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), "DISABLE", _onValues(1))
            If _statusText = "dont_ameard" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    Private Sub OnBit1Clicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInv2.Click
        LastReadText = GetLabelText(1)
        If ideantifyInverce(ChannelIds(ActiveIndex), 1) = "1" Then
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), "1", _onValues(1))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), "0", _defaultValues(1))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
    End Sub

    Private Sub OnBit2OnChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked = True Then
            LastReadText = GetLabelText(2)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), "ENABLE", _defaultValues(2))
            If _statusText = "dont_ameard" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    Private Sub OnBit2OffChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        ' This assignment runs even when RadioButton5 is being unchecked. Only the write and the
        ' colouring are guarded.
        LastReadText = GetLabelText(2)
        If RadioButton5.Checked = True Then
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), "DISABLE", _onValues(2))
            If _statusText = "dont_ameard" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    Private Sub OnBit2Clicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInv3.Click
        LastReadText = GetLabelText(2)
        If ideantifyInverce(ChannelIds(ActiveIndex), 2) = "1" Then
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), "1", _onValues(2))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), "0", _defaultValues(2))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
    End Sub

    Private Sub OnBit3OnChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        If RadioButton8.Checked = True Then
            LastReadText = GetLabelText(3)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), "ENABLE", _defaultValues(3))
            If _statusText = "dont_ameard" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    Private Sub OnBit3OffChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked = True Then
            LastReadText = GetLabelText(3)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), "DISABLE", _onValues(3))
            If _statusText = "dont_ameard" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    Private Sub OnBit3Clicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInv4.Click
        LastReadText = GetLabelText(3)
        If ideantifyInverce(ChannelIds(ActiveIndex), 3) = "1" Then
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), "1", _onValues(3))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), "0", _defaultValues(3))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
    End Sub


    Private Sub OnBit4OnChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        If RadioButton10.Checked = True Then
            LastReadText = GetLabelText(4)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), "ENABLE", _defaultValues(4))
            If _statusText = "dont_ameard" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    Private Sub OnBit4OffChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        If RadioButton9.Checked = True Then
            LastReadText = GetLabelText(4)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), "DISABLE", _onValues(4))
            If _statusText = "dont_ameard" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    Private Sub OnBit4Clicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInv5.Click
        LastReadText = GetLabelText(4)
        If ideantifyInverce(ChannelIds(ActiveIndex), 4) = "1" Then
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), "1", _onValues(4))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), "0", _defaultValues(4))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
    End Sub

    Private Sub OnBit5OnChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        If RadioButton12.Checked = True Then
            LastReadText = GetLabelText(5)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), "ENABLE", _defaultValues(5))
            If _statusText = "dont_ameard" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    Private Sub OnBit5OffChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        If RadioButton11.Checked = True Then
            LastReadText = GetLabelText(5)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), "DISABLE", _onValues(5))
            If _statusText = "dont_ameard" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    Private Sub OnBit5Clicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInv6.Click
        LastReadText = GetLabelText(5)
        If ideantifyInverce(ChannelIds(ActiveIndex), 5) = "1" Then
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), "1", _onValues(5))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), "0", _defaultValues(5))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
    End Sub

    Private Sub OnBit6OnChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        If RadioButton14.Checked = True Then
            LastReadText = GetLabelText(6)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), "ENABLE", _defaultValues(6))
            If _statusText = "dont_ameard" Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

#End Region


End Class
