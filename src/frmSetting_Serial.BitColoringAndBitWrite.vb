' Shows the bit states of PLC registers as coloured panels and labels on a grid, and reads or
' changes single bits of Modbus RTU registers. setColorAndLabel takes two strings of "0"/"1"
' characters and a row selector, colours one of seven panel rows, and copies the enable string
' into the matching label row. ReadAndWritevalueForDI_AI does a read, mask and write on one
' register through GetModbusRtu and then logs the written value. ideantifyInverce reads a register
' and returns one of its bits as "1" or "0". GetLabelText returns the text of one of 112 labels by
' index.
Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each character position i of ValueFor_EN_Bin colours panel i and sets label i of the row
    ''' chosen by NumberOfLine. Red means both strings hold "1" at i, Green means EN is "1" and INV
    ''' is "0", and Silver means EN is "0" whatever INV holds. ValueFor_EN_Bin must be at most 16
    ''' characters long, and ValueFor_INV_Bin must be at least as long, or the indexing throws. A
    ''' position holding anything other than "0" or "1" in either string is left unchanged.
    ''' </summary>
    Public Sub setColorAndLabel(ValueFor_EN_Bin As String, ValueFor_INV_Bin As String, NumberOfLine As Integer)
        ' Panels are listed from the highest number down, so string index 0 lands on Panel815 and
        ' index 15 on Panel800. The other panel rows follow the same order in blocks of 16.
        Dim PnlEN_16Bit_Input_ON() As Panel = {Panel815, Panel814, Panel813, Panel812, Panel811, Panel810, Panel809, Panel808, Panel807,
            Panel806, Panel805, Panel804, Panel803, Panel802, Panel801, Panel800}
        Dim PnlEN_16Bit_Input_OFF() As Panel = {Panel831, Panel830, Panel829, Panel828, Panel827, Panel826, Panel825, Panel824, Panel823,
            Panel822, Panel821, Panel820, Panel819, Panel818, Panel817, Panel816}
        Dim PnlEN_16Bit_Output_ON() As Panel = {Panel847, Panel846, Panel845, Panel844, Panel843, Panel842, Panel841, Panel840, Panel839,
            Panel838, Panel837, Panel836, Panel835, Panel834, Panel833, Panel832}
        Dim PnlEN_16Bit_Output_OFF() As Panel = {Panel863, Panel862, Panel861, Panel860, Panel859, Panel858, Panel857, Panel856, Panel855,
            Panel854, Panel853, Panel852, Panel851, Panel850, Panel849, Panel848}
        Dim PnlEN_16Bit_Flag_ON() As Panel = {Panel879, Panel878, Panel877, Panel876, Panel875, Panel874, Panel873, Panel872, Panel871,
            Panel870, Panel869, Panel868, Panel867, Panel866, Panel865, Panel864}
        Dim PnlEN_16Bit_Flag_OFF() As Panel = {Panel895, Panel894, Panel893, Panel892, Panel891, Panel890, Panel889, Panel888, Panel887,
            Panel886, Panel885, Panel884, Panel883, Panel882, Panel881, Panel880}
        Dim PnlEN_16Bit_Intermediate_ON() As Panel = {Panel911, Panel910, Panel909, Panel908, Panel907, Panel906, Panel905, Panel904, Panel903,
            Panel902, Panel901, Panel900, Panel899, Panel898, Panel897, Panel896}

        ' Label rows use the same descending order as the panel rows, so string index i updates
        ' the panel and the label in the same column. Each ON panel row is paired with a 01_16
        ' label row and each OFF row with a 17_32 label row.
        Dim Lb_16Bit_01_16_Input_before As Label() = {label415, label414, label413, label412, label411, label410, label409, label408, label407,
            label406, label405, label404, label403, label402, label401, label400}
        Dim Lb_16Bit_17_32_Input_before As Label() = {label431, label430, label429, label428, label427, label426, label425, label424, label423,
            label422, label421, label420, label419, label418, label417, label416}
        Dim Lb_16Bit_01_16_Output_before As Label() = {label447, label446, label445, label444, label443, label442, label441, label440, label439,
            label438, label437, label436, label435, label434, label433, label432}
        Dim Lb_16Bit_17_32_Output_before As Label() = {label463, label462, label461, label460, label459, label458, label457, label456, label455,
            label454, label453, label452, label451, label450, label449, label448}
        Dim Lb_16Bit_01_16_Flag_before As Label() = {label479, label478, label477, label476, label475, label474, label473, label472, label471,
            label470, label469, label468, label467, label466, label465, label464}
        Dim Lb_16Bit_17_32_Flag_before As Label() = {label495, label494, label493, label492, label491, label490, label489, label488, label487,
            label486, label485, label484, label483, label482, label481, label480}
        Dim Lb_16Bit_01_16_Intermediate_before As Label() = {label511, label510, label509, label508, label507, label506, label505, label504, label503,
            label502, label501, label500, label499, label498, label497, label496}

        ' 0 and 1 select the input ON and OFF rows, 2 and 3 the output rows, 4 and 5 the flag
        ' rows, and 6 the intermediate row. Any other value changes nothing.
        Select Case NumberOfLine
            Case 0
                ' The loop runs from the last character to the first, but each index is handled on
                ' its own, so the order does not change the result.
                For i As Integer = ValueFor_EN_Bin.Length - 1 To 0 Step -1
                    ' Example: EN = "0000000000000011" and INV = "0000000000000001". Index 15 has
                    ' both set, so Panel800 turns Red. Index 14 has only EN set, so Panel801 turns
                    ' Green. Every other panel turns Silver, and every label shows its EN
                    ' character.
                    If ValueFor_INV_Bin(i) = "1" And ValueFor_EN_Bin(i) = "1" Then
                        PnlEN_16Bit_Input_ON(i).BackColor = Color.Red : Lb_16Bit_01_16_Input_before(i).Text = ValueFor_EN_Bin(i)
                    ElseIf ValueFor_INV_Bin(i) = "1" And ValueFor_EN_Bin(i) = "0" Then
                        PnlEN_16Bit_Input_ON(i).BackColor = Color.Silver : Lb_16Bit_01_16_Input_before(i).Text = ValueFor_EN_Bin(i)
                    ElseIf ValueFor_INV_Bin(i) = "0" And ValueFor_EN_Bin(i) = "1" Then
                        PnlEN_16Bit_Input_ON(i).BackColor = Color.Green : Lb_16Bit_01_16_Input_before(i).Text = ValueFor_EN_Bin(i)
                    ElseIf ValueFor_INV_Bin(i) = "0" And ValueFor_EN_Bin(i) = "0" Then
                        PnlEN_16Bit_Input_ON(i).BackColor = Color.Silver : Lb_16Bit_01_16_Input_before(i).Text = ValueFor_EN_Bin(i)
                    End If
                Next
            ' Same colour rules as case 0, applied to the input OFF panels and the 17_32 input
            ' labels.
            Case 1
                For i As Integer = ValueFor_EN_Bin.Length - 1 To 0 Step -1
                    If ValueFor_INV_Bin(i) = "1" And ValueFor_EN_Bin(i) = "1" Then
                        PnlEN_16Bit_Input_OFF(i).BackColor = Color.Red : Lb_16Bit_17_32_Input_before(i).Text = ValueFor_EN_Bin(i)
                    ElseIf ValueFor_INV_Bin(i) = "1" And ValueFor_EN_Bin(i) = "0" Then
                        PnlEN_16Bit_Input_OFF(i).BackColor = Color.Silver : Lb_16Bit_17_32_Input_before(i).Text = ValueFor_EN_Bin(i)
                    ElseIf ValueFor_INV_Bin(i) = "0" And ValueFor_EN_Bin(i) = "1" Then
                        PnlEN_16Bit_Input_OFF(i).BackColor = Color.Green : Lb_16Bit_17_32_Input_before(i).Text = ValueFor_EN_Bin(i)
                    ElseIf ValueFor_INV_Bin(i) = "0" And ValueFor_EN_Bin(i) = "0" Then
                        PnlEN_16Bit_Input_OFF(i).BackColor = Color.Silver : Lb_16Bit_17_32_Input_before(i).Text = ValueFor_EN_Bin(i)
                    End If
                Next
            ' Same colour rules, applied to the output ON panels and the 01_16 output labels.
            Case 2
                For i As Integer = ValueFor_EN_Bin.Length - 1 To 0 Step -1
                    If ValueFor_INV_Bin(i) = "1" And ValueFor_EN_Bin(i) = "1" Then
                        PnlEN_16Bit_Output_ON(i).BackColor = Color.Red : Lb_16Bit_01_16_Output_before(i).Text = ValueFor_EN_Bin(i)
                    ElseIf ValueFor_INV_Bin(i) = "1" And ValueFor_EN_Bin(i) = "0" Then
                        PnlEN_16Bit_Output_ON(i).BackColor = Color.Silver : Lb_16Bit_01_16_Output_before(i).Text = ValueFor_EN_Bin(i)
                    ElseIf ValueFor_INV_Bin(i) = "0" And ValueFor_EN_Bin(i) = "1" Then
                        PnlEN_16Bit_Output_ON(i).BackColor = Color.Green : Lb_16Bit_01_16_Output_before(i).Text = ValueFor_EN_Bin(i)
                    ElseIf ValueFor_INV_Bin(i) = "0" And ValueFor_EN_Bin(i) = "0" Then
                        PnlEN_16Bit_Output_ON(i).BackColor = Color.Silver : Lb_16Bit_01_16_Output_before(i).Text = ValueFor_EN_Bin(i)
                    End If
                Next
            ' Same colour rules, applied to the output OFF panels and the 17_32 output labels.
            Case 3
                For i As Integer = ValueFor_EN_Bin.Length - 1 To 0 Step -1
                    If ValueFor_INV_Bin(i) = "1" And ValueFor_EN_Bin(i) = "1" Then
                        PnlEN_16Bit_Output_OFF(i).BackColor = Color.Red : Lb_16Bit_17_32_Output_before(i).Text = ValueFor_EN_Bin(i)
                    ElseIf ValueFor_INV_Bin(i) = "1" And ValueFor_EN_Bin(i) = "0" Then
                        PnlEN_16Bit_Output_OFF(i).BackColor = Color.Silver : Lb_16Bit_17_32_Output_before(i).Text = ValueFor_EN_Bin(i)
                    ElseIf ValueFor_INV_Bin(i) = "0" And ValueFor_EN_Bin(i) = "1" Then
                        PnlEN_16Bit_Output_OFF(i).BackColor = Color.Green : Lb_16Bit_17_32_Output_before(i).Text = ValueFor_EN_Bin(i)
                    ElseIf ValueFor_INV_Bin(i) = "0" And ValueFor_EN_Bin(i) = "0" Then
                        PnlEN_16Bit_Output_OFF(i).BackColor = Color.Silver : Lb_16Bit_17_32_Output_before(i).Text = ValueFor_EN_Bin(i)
                    End If
                Next
            ' Same colour rules, applied to the flag ON panels and the 01_16 flag labels.
            Case 4
                For i As Integer = ValueFor_EN_Bin.Length - 1 To 0 Step -1
                    If ValueFor_INV_Bin(i) = "1" And ValueFor_EN_Bin(i) = "1" Then
                        PnlEN_16Bit_Flag_ON(i).BackColor = Color.Red : Lb_16Bit_01_16_Flag_before(i).Text = ValueFor_EN_Bin(i)
                    ElseIf ValueFor_INV_Bin(i) = "1" And ValueFor_EN_Bin(i) = "0" Then
                        PnlEN_16Bit_Flag_ON(i).BackColor = Color.Silver : Lb_16Bit_01_16_Flag_before(i).Text = ValueFor_EN_Bin(i)
                    ElseIf ValueFor_INV_Bin(i) = "0" And ValueFor_EN_Bin(i) = "1" Then
                        PnlEN_16Bit_Flag_ON(i).BackColor = Color.Green : Lb_16Bit_01_16_Flag_before(i).Text = ValueFor_EN_Bin(i)
                    ElseIf ValueFor_INV_Bin(i) = "0" And ValueFor_EN_Bin(i) = "0" Then
                        PnlEN_16Bit_Flag_ON(i).BackColor = Color.Silver : Lb_16Bit_01_16_Flag_before(i).Text = ValueFor_EN_Bin(i)
                    End If
                Next
            ' Same colour rules, applied to the flag OFF panels and the 17_32 flag labels.
            Case 5
                For i As Integer = ValueFor_EN_Bin.Length - 1 To 0 Step -1
                    If ValueFor_INV_Bin(i) = "1" And ValueFor_EN_Bin(i) = "1" Then
                        PnlEN_16Bit_Flag_OFF(i).BackColor = Color.Red : Lb_16Bit_17_32_Flag_before(i).Text = ValueFor_EN_Bin(i)
                    ElseIf ValueFor_INV_Bin(i) = "1" And ValueFor_EN_Bin(i) = "0" Then
                        PnlEN_16Bit_Flag_OFF(i).BackColor = Color.Silver : Lb_16Bit_17_32_Flag_before(i).Text = ValueFor_EN_Bin(i)
                    ElseIf ValueFor_INV_Bin(i) = "0" And ValueFor_EN_Bin(i) = "1" Then
                        PnlEN_16Bit_Flag_OFF(i).BackColor = Color.Green : Lb_16Bit_17_32_Flag_before(i).Text = ValueFor_EN_Bin(i)
                    ElseIf ValueFor_INV_Bin(i) = "0" And ValueFor_EN_Bin(i) = "0" Then
                        PnlEN_16Bit_Flag_OFF(i).BackColor = Color.Silver : Lb_16Bit_17_32_Flag_before(i).Text = ValueFor_EN_Bin(i)
                    End If
                Next
            ' Same colour rules, applied to the intermediate ON panels and their labels. This is
            ' the only row group without an OFF case.
            Case 6
                For i As Integer = ValueFor_EN_Bin.Length - 1 To 0 Step -1
                    If ValueFor_INV_Bin(i) = "1" And ValueFor_EN_Bin(i) = "1" Then
                        PnlEN_16Bit_Intermediate_ON(i).BackColor = Color.Red : Lb_16Bit_01_16_Intermediate_before(i).Text = ValueFor_EN_Bin(i)
                    ElseIf ValueFor_INV_Bin(i) = "1" And ValueFor_EN_Bin(i) = "0" Then
                        PnlEN_16Bit_Intermediate_ON(i).BackColor = Color.Silver : Lb_16Bit_01_16_Intermediate_before(i).Text = ValueFor_EN_Bin(i)
                    ElseIf ValueFor_INV_Bin(i) = "0" And ValueFor_EN_Bin(i) = "1" Then
                        PnlEN_16Bit_Intermediate_ON(i).BackColor = Color.Green : Lb_16Bit_01_16_Intermediate_before(i).Text = ValueFor_EN_Bin(i)
                    ElseIf ValueFor_INV_Bin(i) = "0" And ValueFor_EN_Bin(i) = "0" Then
                        PnlEN_16Bit_Intermediate_ON(i).BackColor = Color.Silver : Lb_16Bit_01_16_Intermediate_before(i).Text = ValueFor_EN_Bin(i)
                    End If
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Reads the register at PLCAddress, sets or clears one bit of it and writes it back, so the
    ''' other bits keep the state they had when it was read. A LowValues mask (one bit set) is
    ''' ORed in to set its bit; a HighValues mask (every bit but one) is ANDed to clear it. The
    ''' slot handlers pass a different flag text with each pair of masks, so the mask decides.
    ''' </summary>
    Public Sub ReadAndWritevalueForDI_AI(ByVal PLCAddress As Integer, _
                                         ByVal DisOrEnOrInv As String, _
                                         ByVal ValueForAndOr As Integer)
        Dim registerValue As Integer
        Dim Value As Integer
        Try
            ' Registers arrive as signed 16-bit values, so negatives are shifted into 0..65535
            ' before the mask is applied, e.g. -1 becomes 65535.
            registerValue = Convert.ToInt32(GetModbusRtu().Read(PLCAddress.ToString))
            If registerValue < 0 Then
                registerValue = registerValue + 65536
            End If

            ' Array.IndexOf returns -1 when the mask is not in HighValues, so any mask missing
            ' from that list is ORed. Example: with register value 5 (binary 101) and a mask of
            ' 65531 present in HighValues, 5 And 65531 gives 1, which clears bit 2. With a mask of
            ' 2 absent from the list, 5 Or 2 gives 7.
            If Array.IndexOf(HighValues, ValueForAndOr) >= 0 Then
                Value = registerValue And ValueForAndOr
            Else
                Value = registerValue Or ValueForAndOr
            End If
            ' Back to the signed range before writing, e.g. 40000 becomes 40000 - 65536 = -25536.
            If Value > 32767 Then Value = Value - 65536

            ' Address and value are both passed to the Modbus layer as decimal text.
            GetModbusRtu().Write(PLCAddress.ToString, Value.ToString)
            ' The log call comes after the write, so a write that throws leaves no log entry.
            LogAddressValue(PLCAddress.ToString, Value.ToString)
            ' Any exception from the read, the mask or the write skips the write and the log entry,
            ' and no error is reported.
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' j must lie in 0..111: 0 maps to Label600 and 111 to Label711. Any other value raises
    ''' IndexOutOfRangeException. The array is rebuilt on every call and only read from.
    ''' </summary>
    Private Function GetLabelText(ByRef j As Integer) As String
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
    ''' Bit is counted from the right end of the binary string, so Bit 0 is the least significant
    ''' bit. Bit must be smaller than the string's length, or the index goes negative and throws.
    ''' </summary>
    Public Function ideantifyInverce(ByVal Address As Integer, ByVal Bit As Integer) As String
        Dim registerValue As Integer
        ' If the read or the conversion throws, the exception is discarded and registerValue keeps
        ' its default 0. In that case every bit reports "0".
        Try
            registerValue = Convert.ToInt32(GetModbusRtu().Read(CStr(Address)))
            ' Same signed-to-unsigned shift as in ReadAndWritevalueForDI_AI, e.g. -25536 becomes
            ' 40000.
            If registerValue < 0 Then
                registerValue = registerValue + 65536
            End If
        Catch ex As Exception
        End Try

        ' Convert.ToString with base 2 drops leading zeros, e.g. 5 gives "101", and its result is
        ' passed through Convert16bitsString before a bit is picked. Example: a read of -32768
        ' shifts to 32768, which is "1000000000000000". For Bit 15, index 16 - 1 - 15 = 0 holds
        ' "1", so the method returns "1".
        Dim StrInvOrEnorDis As String = Convert16bitsString(Convert.ToString(registerValue, 2))
        ' The rightmost character is bit 0.
        If CStr(StrInvOrEnorDis(StrInvOrEnorDis.Length - 1 - Bit)) = "1" Then
            Return "1"
        Else
            Return "0"
        End If
    End Function
End Class
