' Decodes pairs of 16-bit words into the colour and text of a grid of panels and labels on the
' form, with one row of sixteen cells for each line number from 0 to 6. AnalizePer16BitsForDI
' turns each integer into a 16-character binary string through Convert16bitsString. It then walks
' both strings position by position and paints the matching panel and label in the row chosen by
' NumberOfLine. Each cell depends only on the two bits at its own position. The control arrays are
' rebuilt from the form's fields on every call, so nothing is kept between calls except the
' controls' own properties.
Partial Public Class frmSetting_Serial
    Inherits Form

    Public Sub AnalizePer16BitsForDI(ValueForEN_And_DIS As Integer, ValueForINV As Integer, NumberOfLine As Integer)
        ' Each array lists its row from the highest number down, so array index i matches string
        ' index i of a most-significant-first binary string: index 0 is bit 15 and index 15 is bit
        ' 0.
        Dim PanelsToChange() = {Panel815, Panel814, Panel813, Panel812, Panel811, Panel810, Panel809, Panel808, Panel807, Panel806, Panel805, Panel804, Panel803, Panel802, Panel801, Panel800}
        Dim PanelsToChange2() = {Panel831, Panel830, Panel829, Panel828, Panel827, Panel826, Panel825, Panel824, Panel823, Panel822, Panel821, Panel820, Panel819, Panel818, Panel817, Panel816}
        Dim PanelsToChange3() = {Panel847, Panel846, Panel845, Panel844, Panel843, Panel842, Panel841, Panel840, Panel839, Panel838, Panel837, Panel836, Panel835, Panel834, Panel833, Panel832}
        Dim PanelsToChange4() = {Panel863, Panel862, Panel861, Panel860, Panel859, Panel858, Panel857, Panel856, Panel855, Panel854, Panel853, Panel852, Panel851, Panel850, Panel849, Panel848}
        Dim PanelsToChange5() = {Panel879, Panel878, Panel877, Panel876, Panel875, Panel874, Panel873, Panel872, Panel871, Panel870, Panel869, Panel868, Panel867, Panel866, Panel865, Panel864}
        Dim PanelsToChange6() = {Panel895, Panel894, Panel893, Panel892, Panel891, Panel890, Panel889, Panel888, Panel887, Panel886, Panel885, Panel884, Panel883, Panel882, Panel881, Panel880}
        Dim PanelsToChange7() = {Panel911, Panel910, Panel909, Panel908, Panel907, Panel906, Panel905, Panel904, Panel903, Panel902, Panel901, Panel900, Panel899, Panel898, Panel897, Panel896}

        ' Labels use the same descending order as the panels, so PanelsToChange(i) and
        ' LabelsToChange(i) describe the same bit of the same row.
        Dim LabelsToChange() = {label415, label414, label413, label412, label411, label410, label409, label408, label407, label406, label405, label404, label403, label402, label401, label400}
        Dim LabelsToChange2() = {label431, label430, label429, label428, label427, label426, label425, label424, label423, label422, label421, label420, label419, label418, label417, label416}
        Dim LabelsToChange3() = {label447, label446, label445, label444, label443, label442, label441, label440, label439, label438, label437, label436, label435, label434, label433, label432}
        Dim LabelsToChange4() = {label463, label462, label461, label460, label459, label458, label457, label456, label455, label454, label453, label452, label451, label450, label449, label448}
        Dim LabelsToChange5() = {label479, label478, label477, label476, label475, label474, label473, label472, label471, label470, label469, label468, label467, label466, label465, label464}
        Dim LabelsToChange6() = {label495, label494, label493, label492, label491, label490, label489, label488, label487, label486, label485, label484, label483, label482, label481, label480}
        Dim LabelsToChange7() = {label511, label510, label509, label508, label507, label506, label505, label504, label503, label502, label501, label500, label499, label498, label497, label496}

        ' Convert.ToString with base 2 gives digits most significant first and without leading
        ' zeros; Convert16bitsString pads them to sixteen, so 5 becomes "0000000000000101". A
        ' negative value gives thirty-two digits and only the last sixteen are kept, so -1 becomes
        ' sixteen ones.
        Dim DisEnConverted As String = Convert16bitsString(Convert.ToString(ValueForEN_And_DIS, 2))
        ' Both strings are sixteen characters long, so the same index i addresses the same bit in
        ' both words and the loops below stay inside both strings.
        Dim InvConverted As String = Convert16bitsString(Convert.ToString(ValueForINV, 2))

        Select Case NumberOfLine
            Case 0
                ' The loop runs from index 15 down to 0, but each index writes only its own panel
                ' and label, so the direction does not change the result.
                For i As Integer = DisEnConverted.Length - 1 To 0 Step -1
                    ' The four branches cover every pair of digits. When the EN/DIS bit is 0 the
                    ' cell is Silver with one character, whatever the INV bit is. When the EN/DIS
                    ' bit is 1, an INV bit of 1 gives Red with one character and an INV bit of 0
                    ' gives Green with another. Example: EN/DIS 5 and INV 4 give Green at index 15
                    ' (bit 0), Silver at index 14 (bit 1) and Red at index 13 (bit 2).
                    If InvConverted(i) = "1" And DisEnConverted(i) = "1" Then
                        PanelsToChange(i).BackColor = Color.Red
                        LabelsToChange(i).Text = ChrW(&H6018)
                    ElseIf InvConverted(i) = "1" And DisEnConverted(i) = "0" Then
                        ' INV set with EN/DIS clear gives the same Silver cell as both bits clear,
                        ' so the INV bit only shows when the EN/DIS bit is set.
                        PanelsToChange(i).BackColor = Color.Silver
                        LabelsToChange(i).Text = ChrW(&H3242)
                    ElseIf InvConverted(i) = "0" And DisEnConverted(i) = "1" Then
                        PanelsToChange(i).BackColor = Color.Green
                        LabelsToChange(i).Text = ChrW(&H323A)
                    ElseIf InvConverted(i) = "0" And DisEnConverted(i) = "0" Then
                        PanelsToChange(i).BackColor = Color.Silver
                        LabelsToChange(i).Text = ChrW(&H3242)
                    End If
                Next
            ' Cases 1 to 6 repeat the case 0 logic unchanged, each against its own panel and label
            ' arrays. A change to the colour or character rules must be made in all seven cases to
            ' keep the rows consistent.
            Case 1
                For i As Integer = DisEnConverted.Length - 1 To 0 Step -1
                    If InvConverted(i) = "1" And DisEnConverted(i) = "1" Then
                        PanelsToChange2(i).BackColor = Color.Red
                        LabelsToChange2(i).Text = ChrW(&H6018)
                    ElseIf InvConverted(i) = "1" And DisEnConverted(i) = "0" Then
                        PanelsToChange2(i).BackColor = Color.Silver
                        LabelsToChange2(i).Text = ChrW(&H3242)
                    ElseIf InvConverted(i) = "0" And DisEnConverted(i) = "1" Then
                        PanelsToChange2(i).BackColor = Color.Green
                        LabelsToChange2(i).Text = ChrW(&H323A)
                    ElseIf InvConverted(i) = "0" And DisEnConverted(i) = "0" Then
                        PanelsToChange2(i).BackColor = Color.Silver
                        LabelsToChange2(i).Text = ChrW(&H3242)
                    End If
                Next
            Case 2
                For i As Integer = DisEnConverted.Length - 1 To 0 Step -1
                    If InvConverted(i) = "1" And DisEnConverted(i) = "1" Then
                        PanelsToChange3(i).BackColor = Color.Red
                        LabelsToChange3(i).Text = ChrW(&H6018)
                    ElseIf InvConverted(i) = "1" And DisEnConverted(i) = "0" Then
                        PanelsToChange3(i).BackColor = Color.Silver
                        LabelsToChange3(i).Text = ChrW(&H3242)
                    ElseIf InvConverted(i) = "0" And DisEnConverted(i) = "1" Then
                        PanelsToChange3(i).BackColor = Color.Green
                        LabelsToChange3(i).Text = ChrW(&H323A)
                    ElseIf InvConverted(i) = "0" And DisEnConverted(i) = "0" Then
                        PanelsToChange3(i).BackColor = Color.Silver
                        LabelsToChange3(i).Text = ChrW(&H3242)
                    End If
                Next
            Case 3
                For i As Integer = DisEnConverted.Length - 1 To 0 Step -1
                    If InvConverted(i) = "1" And DisEnConverted(i) = "1" Then
                        PanelsToChange4(i).BackColor = Color.Red
                        LabelsToChange4(i).Text = ChrW(&H6018)
                    ElseIf InvConverted(i) = "1" And DisEnConverted(i) = "0" Then
                        PanelsToChange4(i).BackColor = Color.Silver
                        LabelsToChange4(i).Text = ChrW(&H3242)
                    ElseIf InvConverted(i) = "0" And DisEnConverted(i) = "1" Then
                        PanelsToChange4(i).BackColor = Color.Green
                        LabelsToChange4(i).Text = ChrW(&H323A)
                    ElseIf InvConverted(i) = "0" And DisEnConverted(i) = "0" Then
                        PanelsToChange4(i).BackColor = Color.Silver
                        LabelsToChange4(i).Text = ChrW(&H3242)
                    End If
                Next
            Case 4
                For i As Integer = DisEnConverted.Length - 1 To 0 Step -1
                    If InvConverted(i) = "1" And DisEnConverted(i) = "1" Then
                        PanelsToChange5(i).BackColor = Color.Red
                        LabelsToChange5(i).Text = ChrW(&H6018)
                    ElseIf InvConverted(i) = "1" And DisEnConverted(i) = "0" Then
                        PanelsToChange5(i).BackColor = Color.Silver
                        LabelsToChange5(i).Text = ChrW(&H3242)
                    ElseIf InvConverted(i) = "0" And DisEnConverted(i) = "1" Then
                        PanelsToChange5(i).BackColor = Color.Green
                        LabelsToChange5(i).Text = ChrW(&H323A)
                    ElseIf InvConverted(i) = "0" And DisEnConverted(i) = "0" Then
                        PanelsToChange5(i).BackColor = Color.Silver
                        LabelsToChange5(i).Text = ChrW(&H3242)
                    End If
                Next
            Case 5
                For i As Integer = DisEnConverted.Length - 1 To 0 Step -1
                    If InvConverted(i) = "1" And DisEnConverted(i) = "1" Then
                        PanelsToChange6(i).BackColor = Color.Red
                        LabelsToChange6(i).Text = ChrW(&H6018)
                    ElseIf InvConverted(i) = "1" And DisEnConverted(i) = "0" Then
                        PanelsToChange6(i).BackColor = Color.Silver
                        LabelsToChange6(i).Text = ChrW(&H3242)
                    ElseIf InvConverted(i) = "0" And DisEnConverted(i) = "1" Then
                        PanelsToChange6(i).BackColor = Color.Green
                        LabelsToChange6(i).Text = ChrW(&H323A)
                    ElseIf InvConverted(i) = "0" And DisEnConverted(i) = "0" Then
                        PanelsToChange6(i).BackColor = Color.Silver
                        LabelsToChange6(i).Text = ChrW(&H3242)
                    End If
                Next
            Case 6
                For i As Integer = DisEnConverted.Length - 1 To 0 Step -1
                    If InvConverted(i) = "1" And DisEnConverted(i) = "1" Then
                        PanelsToChange7(i).BackColor = Color.Red
                        LabelsToChange7(i).Text = ChrW(&H6018)
                    ElseIf InvConverted(i) = "1" And DisEnConverted(i) = "0" Then
                        PanelsToChange7(i).BackColor = Color.Silver
                        LabelsToChange7(i).Text = ChrW(&H3242)
                    ElseIf InvConverted(i) = "0" And DisEnConverted(i) = "1" Then
                        PanelsToChange7(i).BackColor = Color.Green
                        LabelsToChange7(i).Text = ChrW(&H323A)
                    ElseIf InvConverted(i) = "0" And DisEnConverted(i) = "0" Then
                        PanelsToChange7(i).BackColor = Color.Silver
                        LabelsToChange7(i).Text = ChrW(&H3242)
                    End If
                Next
            ' A NumberOfLine outside 0 to 6 leaves every panel and label as it was and raises no
            ' error.
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Left-pads a digit string with zeros to exactly sixteen characters, or cuts it down to its
    ''' last sixteen, so callers can index positions 0 to 15. Only the length is checked, so any
    ''' characters pass through unchanged. Example: "101" has length 3, takes the Case 3 branch and
    ''' becomes thirteen zeros followed by "101".
    ''' </summary>
    Public Function Convert16bitsString(Value As String) As String
        Dim Answer As String = ""

        ' A longer value keeps its last sixteen digits, which are the low sixteen bits. A length
        ' of 0 matches no case, so Answer keeps the value it was first given.
        Select Case Value.Length
            ' Each case prepends sixteen minus the length in zeros. The single "0" that a zero
            ' value produces becomes sixteen zeros, which the caller shows as an all-Silver row.
            Case 1
                Answer = "000000000000000" & Value
            Case 2
                Answer = "00000000000000" & Value
            Case 3
                Answer = "0000000000000" & Value
            Case 4
                Answer = "000000000000" & Value
            Case 5
                Answer = "00000000000" & Value
            Case 6
                Answer = "0000000000" & Value
            Case 7
                Answer = "000000000" & Value
            Case 8
                Answer = "00000000" & Value
            Case 9
                Answer = "0000000" & Value
            Case 10
                Answer = "000000" & Value
            Case 11
                Answer = "00000" & Value
            Case 12
                Answer = "0000" & Value
            Case 13
                Answer = "000" & Value
            Case 14
                Answer = "00" & Value
            Case 15
                Answer = "0" & Value
            ' Exactly sixteen digits pass through unchanged.
            Case 16
                Answer = Value
            ' Convert.ToString(Integer, 2) gives thirty-two digits for a negative Integer, so
            ' negative inputs reach this branch. For -2, the last sixteen digits are fifteen ones
            ' followed by a zero.
            Case Is > 16
                Answer = Value.Substring(Value.Length - 16)
        End Select
        ' AnalizePer16BitsForDI tests each character only against "1" and "0", so any other
        ' character in the result leaves that cell unchanged.
        Return Answer
    End Function

End Class
