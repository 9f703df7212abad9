' Reads 16-bit registers over a Modbus RTU link and shows their bits on seven rows of sixteen
' panel and label pairs on the settings form. GetDI_Date and GetAI_Date read nb consecutive
' registers into the shared _enValues and _invValues lists. ColorAnalizLableForEnOrDisOrInv reads
' one enable register and an optional invert register, then hands both bit strings to
' setColorAndLabel. AnalizePer16BitsForAI paints one row from a value the caller supplies. Every
' read folds negative results into 0–65535 before Convert.ToString builds the binary text.
Imports MfgControl.AdvancedHMI.Drivers

Partial Public Class frmSetting_Serial

    ''' <summary>
    ''' Registers read per call by GetDI_Date and GetAI_Date, which matches the seven rows (v to v6,
    ''' l0 to l6) that AnalizePer16BitsForAI can paint.
    ''' </summary>
    Dim nb As Integer = 7

    ''' <summary>
    ''' Paints row NumberOfLine (0–6) from ValueForEN_And_DIS: a character matching StringTable
    ''' entry 1258 turns its panel green and sets label text 12874, and one matching entry 68 turns
    ''' it silver with text 12882. Any other character leaves that pair unchanged, and a
    ''' NumberOfLine outside 0–6 matches no Case, so nothing changes.
    ''' </summary>
    Public Sub AnalizePer16BitsForAI(ByVal ValueForEN_And_DIS As Integer, ByVal NumberOfLine As Integer)


        ' Each array literal below replaces the declared array, so every row has exactly the 16
        ' controls listed. The highest-numbered control comes first, so index 0 is Panel815 and
        ' index 15 is Panel800.
        Dim v(15) As Panel
        v = {Panel815, Panel814, Panel813, Panel812, Panel811, Panel810, Panel809, Panel808, Panel807, Panel806, Panel805, Panel804, Panel803, Panel802,
             Panel801, Panel800}

        Dim v1(15) As Panel
        v1 = {Panel831, Panel830, Panel829, Panel828, Panel827, Panel826, Panel825, Panel824, Panel823, Panel822, Panel821, Panel820, Panel819, Panel818,
              Panel817, Panel816}

        Dim v2(15) As Panel
        v2 = {Panel847, Panel846, Panel845, Panel844, Panel843, Panel842, Panel841, Panel840, Panel839, Panel838, Panel837, Panel836, Panel835, Panel834,
              Panel833, Panel832}

        Dim v3(15) As Panel
        v3 = {Panel863, Panel862, Panel861, Panel860, Panel859, Panel858, Panel857, Panel856, Panel855, Panel854, Panel853, Panel852, Panel851, Panel850,
              Panel849, Panel848}

        Dim v4(15) As Panel
        v4 = {Panel879, Panel878, Panel877, Panel876, Panel875, Panel874, Panel873, Panel872, Panel871, Panel870, Panel869, Panel868, Panel867, Panel866,
              Panel865, Panel864}

        Dim v5(15) As Panel
        v5 = {Panel895, Panel894, Panel893, Panel892, Panel891, Panel890, Panel889, Panel888, Panel887, Panel886, Panel885, Panel884, Panel883, Panel882,
              Panel881, Panel880}

        Dim v6(15) As Panel
        v6 = {Panel911, Panel910, Panel909, Panel908, Panel907, Panel906, Panel905, Panel904, Panel903, Panel902, Panel901, Panel900, Panel899, Panel898,
              Panel897, Panel896}

        ' Labels follow the same order as the panels, so l0(i) is the text beside v(i), for
        ' example label415 with Panel815.
        Dim l0(15) As Label
        l0 = {label415, label414, label413, label412, label411, label410, label409, label408, label407, label406, label405, label404, label403, label402,
              label401, label400}

        Dim l1(15) As Label
        l1 = {label431, label430, label429, label428, label427, label426, label425, label424, label423, label422, label421, label420, label419, label418,
              label417, label416}

        Dim l2(15) As Label
        l2 = {label447, label446, label445, label444, label443, label442, label441, label440, label439, label438, label437, label436, label435, label434,
              label433, label432}

        Dim l3(15) As Label
        l3 = {label463, label462, label461, label460, label459, label458, label457, label456, label455, label454, label453, label452, label451, label450,
              label449, label448}

        Dim l4(15) As Label
        l4 = {label479, label478, label477, label476, label475, label474, label473, label472, label471, label470, label469, label468, label467, label466,
              label465, label464}

        Dim l5(15) As Label
        l5 = {label495, label494, label493, label492, label491, label490, label489, label488, label487, label486, label485, label484, label483, label482,
              label481, label480}

        Dim l6(15) As Label
        l6 = {label511, label510, label509, label508, label507, label506, label505, label504, label503, label502, label501, label500, label499, label498,
               label497, label496}

        ' Character i of the resulting string drives panel and label i of the chosen row, so text
        ' longer than 16 characters would run past the arrays. A negative argument would give
        ' Convert.ToString a 32-character two's-complement string, which is why the read methods
        ' add 65536 first.
        Dim p16bits As String = Convert16bitsString(Convert.ToString(ValueForEN_And_DIS, 2))
        Select Case NumberOfLine
            Case 0

                ' Row 0 walks forward and the other rows walk backward. Each index only touches
                ' its own panel and label, so the direction does not change the result.
                For i As Integer = 0 To p16bits.Length - 1
                    If p16bits(i) = StringTable.GetString(1258) Then
                        v(i).BackColor = Color.Green
                        l0(i).Text = StringTable.GetString(12874)

                    ElseIf p16bits(i) = StringTable.GetString(68) Then
                        v(i).BackColor = Color.Silver
                        l0(i).Text = StringTable.GetString(12882)
                    End If

                Next
            Case 1
                ' Same mapping as row 0, applied to the v1 and l1 controls.
                For i As Integer = p16bits.Length - 1 To 0 Step -1
                    If p16bits(i) = StringTable.GetString(1258) Then
                        v1(i).BackColor = Color.Green
                        l1(i).Text = StringTable.GetString(12874)

                    ElseIf p16bits(i) = StringTable.GetString(68) Then
                        v1(i).BackColor = Color.Silver
                        l1(i).Text = StringTable.GetString(12882)
                    End If
                Next
            Case 2
                For i As Integer = p16bits.Length - 1 To 0 Step -1
                    If p16bits(i) = StringTable.GetString(1258) Then
                        v2(i).BackColor = Color.Green
                        l2(i).Text = StringTable.GetString(12874)

                    ElseIf p16bits(i) = StringTable.GetString(68) Then
                        v2(i).BackColor = Color.Silver
                        l2(i).Text = StringTable.GetString(12882)
                    End If
                Next
            Case 3
                For i As Integer = p16bits.Length - 1 To 0 Step -1
                    If p16bits(i) = StringTable.GetString(1258) Then
                        v3(i).BackColor = Color.Green
                        l3(i).Text = StringTable.GetString(12874)

                    ElseIf p16bits(i) = StringTable.GetString(68) Then
                        v3(i).BackColor = Color.Silver
                        l3(i).Text = StringTable.GetString(12882)
                    End If
                Next
            Case 4
                For i As Integer = p16bits.Length - 1 To 0 Step -1
                    If p16bits(i) = StringTable.GetString(1258) Then
                        v4(i).BackColor = Color.Green
                        l4(i).Text = StringTable.GetString(12874)

                    ElseIf p16bits(i) = StringTable.GetString(68) Then
                        v4(i).BackColor = Color.Silver
                        l4(i).Text = StringTable.GetString(12882)
                    End If
                Next
            Case 5
                For i As Integer = p16bits.Length - 1 To 0 Step -1
                    If p16bits(i) = StringTable.GetString(1258) Then
                        v5(i).BackColor = Color.Green
                        l5(i).Text = StringTable.GetString(12874)

                    ElseIf p16bits(i) = StringTable.GetString(68) Then
                        v5(i).BackColor = Color.Silver
                        l5(i).Text = StringTable.GetString(12882)
                    End If
                Next
            Case 6
                For i As Integer = p16bits.Length - 1 To 0 Step -1
                    If p16bits(i) = StringTable.GetString(1258) Then
                        v6(i).BackColor = Color.Green
                        l6(i).Text = StringTable.GetString(12874)

                    ElseIf p16bits(i) = StringTable.GetString(68) Then
                        v6(i).BackColor = Color.Silver
                        l6(i).Text = StringTable.GetString(12882)
                    End If
                Next
        End Select

    End Sub


    ''' <summary>
    ''' Reads nb enable registers from PLCAddressForEN upward, then nb invert registers from
    ''' PLCAddressForINV upward. Values are appended to the lists and cleared here only on a
    ''' failed read, so repeated calls accumulate. Both lists must be assigned before the call.
    ''' </summary>
    Public Sub GetDI_Date(ByVal PLCAddressForEN As Integer, ByVal PLCAddressForINV As Integer)
        ' Any exception ends both loops, shows a message and empties both lists, so they never
        ' end up with different lengths.
        Try
            ' OutputData and OutputDataX are separate variables only for clarity. Each one is
            ' overwritten on every pass before it is added to its list.
            Dim OutputData As Integer
            Dim OutputDataX As Integer

            For i As Integer = 0 To nb - 1

                ' The address is passed as decimal text, for example PLCAddressForEN 40001 with i
                ' = 2 reads "40003". Convert.ToInt32 accepts whatever value type Read returns.
                OutputData = Convert.ToInt32(GetModbusRtu().Read(CStr(PLCAddressForEN + i)))

                ' A register that comes back signed is shifted into the unsigned range. For
                ' example, -1 becomes 65535 and -32768 becomes 32768, so its binary form has at
                ' most 16 digits.
                If OutputData < 0 Then
                    OutputData += 65536
                End If

                _enValues.Add(OutputData)

            Next

            ' The invert reads only start after all nb enable reads succeed. A failure in this
            ' loop still clears the enable values already added.
            For i As Integer = 0 To nb - 1


                OutputDataX = Convert.ToInt32(GetModbusRtu().Read(CStr(PLCAddressForINV + i)))

                If OutputDataX < 0 Then
                    OutputDataX += 65536
                End If

                _invValues.Add(OutputDataX)

            Next

        Catch ex As Exception
            ' Both lists are cleared, including entries left from earlier successful calls,
            ' because the clear is not limited to values added in this call.
            _enValues.Clear()
            _invValues.Clear()
            MessageBox.Show("Modbus Devise is Off Line", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub

    ''' <summary>
    ''' Reads nb registers from PLCAddressForAI_EN upward and appends them to _enValues, which is
    ''' never cleared here, so repeated calls keep adding entries. Each register has its own Try, so
    ''' one failed read shows a message, skips only that register and the loop goes on.
    ''' </summary>
    Public Sub GetAI_Date(ByVal PLCAddressForAI_EN As Integer)

        For i As Integer = 0 To nb - 1
            Try
                Dim OutputData As Integer

                ' When a read fails, the list gains fewer than nb entries and the later values
                ' shift to lower indexes. For example, if register 3 fails, register 4 lands at
                ' index 3.
                OutputData = Convert.ToInt32(GetModbusRtu().Read(CStr(PLCAddressForAI_EN + i)))

                If OutputData < 0 Then
                    OutputData += 65536
                End If

                _enValues.Add(OutputData)
            Catch ex As Exception
                ' This message can appear up to nb times in one call when the device does not
                ' answer at all.
                MessageBox.Show("Modbus Devise is Off Line", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            End Try

        Next

    End Sub

    ''' <summary>
    ''' Unchecks every button in the literal. The array length comes from the literal, not from the
    ''' declared bound.
    ''' </summary>
    Public Sub radioButom()
        ' The bound 222 is replaced by the 224-element literal on the next line.
        Dim Rc(222) As RadioButton
        Rc = {RadioButton1, RadioButton2, RadioButton3, RadioButton4, RadioButton5, RadioButton6, RadioButton7, RadioButton8, RadioButton9, RadioButton10, RadioButton11, RadioButton12, RadioButton13, RadioButton14, RadioButton15, RadioButton16, RadioButton17, RadioButton18, RadioButton19, RadioButton20, RadioButton21, RadioButton22, RadioButton23, RadioButton24, RadioButton25, RadioButton26, RadioButton27, RadioButton28, RadioButton29, RadioButton30, RadioButton31, RadioButton32, RadioButton33, RadioButton34, RadioButton35, RadioButton36, RadioButton37, RadioButton38, RadioButton39,
            RadioButton40, RadioButton41, RadioButton42, RadioButton43, RadioButton44, RadioButton45, RadioButton46, RadioButton47, RadioButton48, RadioButton49, RadioButton50, RadioButton51, RadioButton52, RadioButton53, RadioButton54, RadioButton55, RadioButton56, RadioButton57, RadioButton58, RadioButton59,
            RadioButton60, RadioButton61, RadioButton62, RadioButton63, RadioButton64, RadioButton65, RadioButton66, RadioButton67, RadioButton68, RadioButton69, RadioButton70, RadioButton71, RadioButton72, RadioButton73, RadioButton74, RadioButton75, RadioButton76, RadioButton77, RadioButton78, RadioButton79,
            RadioButton80, RadioButton81, RadioButton82, RadioButton83, RadioButton84, RadioButton85, RadioButton86, RadioButton87, RadioButton88, RadioButton89, RadioButton90, RadioButton91, RadioButton92, RadioButton93, RadioButton94, RadioButton95, RadioButton96, RadioButton97, RadioButton98, RadioButton99, RadioButton100, RadioButton101, RadioButton102, RadioButton103, RadioButton104, RadioButton105, RadioButton106, RadioButton107, RadioButton108, RadioButton109, RadioButton110, RadioButton111, RadioButton112, RadioButton113, RadioButton114, RadioButton115, RadioButton116, RadioButton117, RadioButton118, RadioButton119,
            RadioButton120, RadioButton121, RadioButton122, RadioButton123, RadioButton124, RadioButton125, RadioButton126, RadioButton127, RadioButton128, RadioButton129, RadioButton130, RadioButton131, RadioButton132, RadioButton133, RadioButton134, RadioButton135, RadioButton136, RadioButton137, RadioButton138, RadioButton139, RadioButton140, RadioButton141, RadioButton142, RadioButton143, RadioButton144, RadioButton145, RadioButton146, RadioButton147, RadioButton148, RadioButton149, RadioButton150, RadioButton151, RadioButton152, RadioButton153, RadioButton154, RadioButton155, RadioButton156, RadioButton157, RadioButton158, RadioButton159, RadioButton160, RadioButton161, RadioButton162, RadioButton163, RadioButton164, RadioButton165,
            RadioButton166, RadioButton167, RadioButton168, RadioButton169, RadioButton170, RadioButton171, RadioButton172, RadioButton173, RadioButton174, RadioButton175, RadioButton176, RadioButton177, RadioButton178, RadioButton179,
            RadioButton180, RadioButton181, RadioButton182, RadioButton183, RadioButton184, RadioButton185, RadioButton186, RadioButton187, RadioButton188, RadioButton189, RadioButton190, RadioButton191, RadioButton192, RadioButton193,
            RadioButton194, RadioButton195, RadioButton196, RadioButton197, RadioButton198, RadioButton199, RadioButton200, RadioButton201, RadioButton202, RadioButton203, RadioButton204, RadioButton205, RadioButton206, RadioButton207,
            RadioButton208, RadioButton209, RadioButton210, RadioButton211, RadioButton212, RadioButton213, RadioButton214, RadioButton215, RadioButton216, RadioButton217,
            RadioButton218, RadioButton219, RadioButton220, RadioButton221, RadioButton222, RadioButton223, RadioButton224}

        ' Setting Checked to False on a button that was checked raises its CheckedChanged event,
        ' so any handlers on these buttons run during this loop.
        For i As Integer = 0 To Rc.Length - 1
            Rc(i).Checked = False

        Next
    End Sub


    ''' <summary>
    ''' Reads the register at PLCAddressDisOrEn and, unless PLCAddressForInv is 0, the register at
    ''' PLCAddressForInv. It then passes both 16-bit strings and the row number to setColorAndLabel.
    ''' </summary>
    Public Sub ColorAnalizLableForEnOrDisOrInv(ByVal PLCAddressDisOrEn As Integer, ByVal PLCAddressForInv As Integer,
                                               ByVal NumberOfLine As Integer)


        ' Both states start as StringTable entry 68, so when no invert address is given (0), that
        ' default string is what setColorAndLabel receives for the invert side.
        Dim StateBeforeReadEN As String = StringTable.GetString(68)
        Dim StateBeforeReadINV As String = StringTable.GetString(68)
        ' Any exception from a read or from setColorAndLabel is swallowed without a message, and
        ' nothing is painted from this call. GetDI_Date and GetAI_Date do show a message on
        ' failure.
        Try
            ' The first pass reads the enable register and the second pass reads the invert
            ' register. The second read is skipped when PLCAddressForInv is 0.
            For i As Integer = 0 To 1
                If i = 0 Then
                    ' _currentValue is a shared field, so after this method returns it holds the
                    ' last raw value read: the invert value when one was read, otherwise the
                    ' enable value.
                    _currentValue = Convert.ToInt32(GetModbusRtu().Read(PLCAddressDisOrEn.ToString()))
                    If _currentValue < 0 Then
                        _currentValue += 65536
                    End If

                    StateBeforeReadEN = Convert16bitsString(Convert.ToString(_currentValue, 2))
                ElseIf PLCAddressForInv <> 0 Then
                    _currentValue = Convert.ToInt32(GetModbusRtu().Read(PLCAddressForInv.ToString()))
                    If _currentValue < 0 Then
                        _currentValue += 65536
                    End If
                    StateBeforeReadINV = Convert16bitsString(Convert.ToString(_currentValue, 2))
                End If
            Next

            ' Each string goes through Convert16bitsString a second time here before
            ' setColorAndLabel receives it. The enable string comes first, then the invert string,
            ' then the row number.
            setColorAndLabel(Convert16bitsString(StateBeforeReadEN), Convert16bitsString(StateBeforeReadINV), NumberOfLine)
        Catch ez As Exception
        End Try
    End Sub



End Class
