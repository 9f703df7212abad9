' Turns two 16-bit status words into the colour and caption of one row of sixteen indicator panels
' on the form. AnalizePer16BitsForDI writes each word out in binary and passes both through
' Convert16bitsString, which left-pads them to sixteen characters. It then walks the characters
' position by position and combines the matching bit of each word into one of three states.
' NumberOfLine picks which of seven fixed panel and label rows is written, and the other rows keep
' whatever they showed before. Only WinForms controls are changed, so calls belong on the UI
' thread.
Partial Public Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ValueForEN_And_DIS supplies the enable bit and ValueForINV the second bit for each of the
    ''' sixteen positions. Both are expected in 0 to 65535 so that Convert16bitsString yields
    ''' sixteen characters. A NumberOfLine outside 0 to 6 matches no Case and leaves every panel
    ''' unchanged.
    ''' </summary>
    Sub AnalizePer16BitsForDI(ByVal ValueForEN_And_DIS As Integer, ByVal ValueForINV As Integer, ByVal NumberOfLine As Integer)
        ' Each array lists its controls from the highest number down, so the array index matches
        ' the string index. Index 0 holds the leftmost, most significant character (bit 15) and
        ' index 15 the least significant bit. In row k, bit n therefore lands on Panel(800+16k+n);
        ' for example, value 1 in row 0 touches only index 15, which is Panel800.
        Dim PanelLevels() As Panel = New Panel() {Panel815, Panel814, Panel813, Panel812, Panel811, Panel810, Panel809, Panel808, Panel807, Panel806, Panel805, Panel804, Panel803, Panel802, Panel801, Panel800}
        Dim PanelLevels1() As Panel = New Panel() {Panel831, Panel830, Panel829, Panel828, Panel827, Panel826, Panel825, Panel824, Panel823, Panel822, Panel821, Panel820, Panel819, Panel818, Panel817, Panel816}
        Dim PanelLevels2() As Panel = New Panel() {Panel847, Panel846, Panel845, Panel844, Panel843, Panel842, Panel841, Panel840, Panel839, Panel838, Panel837, Panel836, Panel835, Panel834, Panel833, Panel832}
        Dim PanelLevels3() As Panel = New Panel() {Panel863, Panel862, Panel861, Panel860, Panel859, Panel858, Panel857, Panel856, Panel855, Panel854, Panel853, Panel852, Panel851, Panel850, Panel849, Panel848}
        Dim PanelLevels4() As Panel = New Panel() {Panel879, Panel878, Panel877, Panel876, Panel875, Panel874, Panel873, Panel872, Panel871, Panel870, Panel869, Panel868, Panel867, Panel866, Panel865, Panel864}
        Dim PanelLevels5() As Panel = New Panel() {Panel895, Panel894, Panel893, Panel892, Panel891, Panel890, Panel889, Panel888, Panel887, Panel886, Panel885, Panel884, Panel883, Panel882, Panel881, Panel880}
        Dim PanelLevels6() As Panel = New Panel() {Panel911, Panel910, Panel909, Panel908, Panel907, Panel906, Panel905, Panel904, Panel903, Panel902, Panel901, Panel900, Panel899, Panel898, Panel897, Panel896}
        ' Label arrays follow the same layout with numbers offset by 400 instead of 800, so row k
        ' bit n pairs Panel(800+16k+n) with label(400+16k+n). For example, row 2 bit 3 is Panel835
        ' with label435.
        Dim PanelLabelLevels() As Label = New Label() {label415, label414, label413, label412, label411, label410, label409, label408, label407, label406, label405, label404, label403, label402, label401, label400}
        Dim PanelLabelLevels1() As Label = New Label() {label431, label430, label429, label428, label427, label426, label425, label424, label423, label422, label421, label420, label419, label418, label417, label416}
        Dim PanelLabelLevels2() As Label = New Label() {label447, label446, label445, label444, label443, label442, label441, label440, label439, label438, label437, label436, label435, label434, label433, label432}
        Dim PanelLabelLevels3() As Label = New Label() {label463, label462, label461, label460, label459, label458, label457, label456, label455, label454, label453, label452, label451, label450, label449, label448}
        Dim PanelLabelLevels4() As Label = New Label() {label479, label478, label477, label476, label475, label474, label473, label472, label471, label470, label469, label468, label467, label466, label465, label464}
        Dim PanelLabelLevels5() As Label = New Label() {label495, label494, label493, label492, label491, label490, label489, label488, label487, label486, label485, label484, label483, label482, label481, label480}
        Dim PanelLabelLevels6() As Label = New Label() {label511, label510, label509, label508, label507, label506, label505, label504, label503, label502, label501, label500, label499, label498, label497, label496}
        ' Convert.ToString(x, 2) drops leading zeros, so 5 gives "101". Convert16bitsString pads
        ' that to "0000000000000101", so character i always means bit 15-i.
        Dim ValStr As String = Convert16bitsString(Convert.ToString(ValueForEN_And_DIS, 2))
        ' The second word is padded the same way. The loop below indexes it with positions taken
        ' from ValStr's length, so it has to come out sixteen characters long as well for
        ' ValStrInv(i) to exist.
        Dim ValStrInv As String = Convert16bitsString(Convert.ToString(ValueForINV, 2))
        Dim i As Integer = 0
        ' Only the arrays of the chosen row are written. The seven Case blocks are identical apart
        ' from the array pair they use, so a change to the state rules has to be repeated in all
        ' seven.
        Select Case NumberOfLine
            Case 0
                ' Counts down from 15 to 0, and each position is handled on its own, so the
                ' direction does not change the result. If ValStr came back empty (a negative
                ' value, or one above 65535), the bounds are -1 to 0 and the body never runs.
                For i = ValStr.Length - 1 To 0 Step -1
                    ' Both bits set is the ER state: a red panel with caption ER. For example, EN
                    ' word 8 and INV word 8 both set character 12, so Panel803 in row 0 turns red.
                    If CType(ValStrInv(i), String) = "1" And CType(ValStr(i), String) = "1" Then
                        PanelLevels(i).BackColor = Color.Red
                        PanelLabelLevels(i).Text = "ER"
                    ElseIf CType(ValStrInv(i), String) = "1" And CType(ValStr(i), String) = "0" Then
                        PanelLevels(i).BackColor = Color.Silver
                        PanelLabelLevels(i).Text = "DI"
                    ElseIf CType(ValStrInv(i), String) = "0" And CType(ValStr(i), String) = "1" Then
                        PanelLevels(i).BackColor = Color.Green
                        PanelLabelLevels(i).Text = "EN"
                    ElseIf CType(ValStrInv(i), String) = "0" And CType(ValStr(i), String) = "0" Then
                        PanelLevels(i).BackColor = Color.Silver
                        PanelLabelLevels(i).Text = "DI"
                    End If
                Next
            ' Row 1 uses Panel816 to Panel831 and label416 to label431, with the same bit order
            ' and rules.
            Case 1
                For i = ValStr.Length - 1 To 0 Step -1
                    If CType(ValStrInv(i), String) = "1" And CType(ValStr(i), String) = "1" Then
                        PanelLevels1(i).BackColor = Color.Red
                        PanelLabelLevels1(i).Text = "ER"
                    ElseIf CType(ValStrInv(i), String) = "1" And CType(ValStr(i), String) = "0" Then
                        PanelLevels1(i).BackColor = Color.Silver
                        PanelLabelLevels1(i).Text = "DI"
                    ElseIf CType(ValStrInv(i), String) = "0" And CType(ValStr(i), String) = "1" Then
                        PanelLevels1(i).BackColor = Color.Green
                        PanelLabelLevels1(i).Text = "EN"
                    ElseIf CType(ValStrInv(i), String) = "0" And CType(ValStr(i), String) = "0" Then
                        PanelLevels1(i).BackColor = Color.Silver
                        PanelLabelLevels1(i).Text = "DI"
                    End If
                Next
            Case 2
                For i = ValStr.Length - 1 To 0 Step -1
                    If CType(ValStrInv(i), String) = "1" And CType(ValStr(i), String) = "1" Then
                        PanelLevels2(i).BackColor = Color.Red
                        PanelLabelLevels2(i).Text = "ER"
                    ElseIf CType(ValStrInv(i), String) = "1" And CType(ValStr(i), String) = "0" Then
                        PanelLevels2(i).BackColor = Color.Silver
                        PanelLabelLevels2(i).Text = "DI"
                    ElseIf CType(ValStrInv(i), String) = "0" And CType(ValStr(i), String) = "1" Then
                        PanelLevels2(i).BackColor = Color.Green
                        PanelLabelLevels2(i).Text = "EN"
                    ElseIf CType(ValStrInv(i), String) = "0" And CType(ValStr(i), String) = "0" Then
                        PanelLevels2(i).BackColor = Color.Silver
                        PanelLabelLevels2(i).Text = "DI"
                    End If
                Next
            Case 3
                For i = ValStr.Length - 1 To 0 Step -1
                    If CType(ValStrInv(i), String) = "1" And CType(ValStr(i), String) = "1" Then
                        PanelLevels3(i).BackColor = Color.Red
                        PanelLabelLevels3(i).Text = "ER"
                    ElseIf CType(ValStrInv(i), String) = "1" And CType(ValStr(i), String) = "0" Then
                        PanelLevels3(i).BackColor = Color.Silver
                        PanelLabelLevels3(i).Text = "DI"
                    ElseIf CType(ValStrInv(i), String) = "0" And CType(ValStr(i), String) = "1" Then
                        PanelLevels3(i).BackColor = Color.Green
                        PanelLabelLevels3(i).Text = "EN"
                    ElseIf CType(ValStrInv(i), String) = "0" And CType(ValStr(i), String) = "0" Then
                        PanelLevels3(i).BackColor = Color.Silver
                        PanelLabelLevels3(i).Text = "DI"
                    End If
                Next
            Case 4
                For i = ValStr.Length - 1 To 0 Step -1
                    If CType(ValStrInv(i), String) = "1" And CType(ValStr(i), String) = "1" Then
                        PanelLevels4(i).BackColor = Color.Red
                        PanelLabelLevels4(i).Text = "ER"
                    ElseIf CType(ValStrInv(i), String) = "1" And CType(ValStr(i), String) = "0" Then
                        PanelLevels4(i).BackColor = Color.Silver
                        PanelLabelLevels4(i).Text = "DI"
                    ElseIf CType(ValStrInv(i), String) = "0" And CType(ValStr(i), String) = "1" Then
                        PanelLevels4(i).BackColor = Color.Green
                        PanelLabelLevels4(i).Text = "EN"
                    ElseIf CType(ValStrInv(i), String) = "0" And CType(ValStr(i), String) = "0" Then
                        PanelLevels4(i).BackColor = Color.Silver
                        PanelLabelLevels4(i).Text = "DI"
                    End If
                Next
            Case 5
                For i = ValStr.Length - 1 To 0 Step -1
                    If CType(ValStrInv(i), String) = "1" And CType(ValStr(i), String) = "1" Then
                        PanelLevels5(i).BackColor = Color.Red
                        PanelLabelLevels5(i).Text = "ER"
                    ElseIf CType(ValStrInv(i), String) = "1" And CType(ValStr(i), String) = "0" Then
                        PanelLevels5(i).BackColor = Color.Silver
                        PanelLabelLevels5(i).Text = "DI"
                    ElseIf CType(ValStrInv(i), String) = "0" And CType(ValStr(i), String) = "1" Then
                        PanelLevels5(i).BackColor = Color.Green
                        PanelLabelLevels5(i).Text = "EN"
                    ElseIf CType(ValStrInv(i), String) = "0" And CType(ValStr(i), String) = "0" Then
                        PanelLevels5(i).BackColor = Color.Silver
                        PanelLabelLevels5(i).Text = "DI"
                    End If
                Next
            ' Row 6 is the last one, using Panel896 to Panel911 and label496 to label511.
            Case 6
                For i = ValStr.Length - 1 To 0 Step -1
                    If CType(ValStrInv(i), String) = "1" And CType(ValStr(i), String) = "1" Then
                        PanelLevels6(i).BackColor = Color.Red
                        PanelLabelLevels6(i).Text = "ER"
                    ElseIf CType(ValStrInv(i), String) = "1" And CType(ValStr(i), String) = "0" Then
                        PanelLevels6(i).BackColor = Color.Silver
                        PanelLabelLevels6(i).Text = "DI"
                    ElseIf CType(ValStrInv(i), String) = "0" And CType(ValStr(i), String) = "1" Then
                        PanelLevels6(i).BackColor = Color.Green
                        PanelLabelLevels6(i).Text = "EN"
                    ElseIf CType(ValStrInv(i), String) = "0" And CType(ValStr(i), String) = "0" Then
                        PanelLevels6(i).BackColor = Color.Silver
                        PanelLabelLevels6(i).Text = "DI"
                    End If
                Next
        End Select
    End Sub
    ''' <summary>
    ''' Left-pads a binary string with zeros to exactly sixteen characters by choosing the padding
    ''' length from the input length; for example, "1101" (length 4) gets twelve zeros. An empty
    ''' input, or one longer than sixteen characters, matches no Case, so the empty string set first
    ''' is returned.
    ''' </summary>
    Function Convert16bitsString(ByVal Value As String) As String
        Convert16bitsString = ""
        ' In every Case the padding plus the input length totals sixteen, which keeps character i
        ' equal to bit 15-i of the original number.
        Select Case Value.Length
            Case 1
                Convert16bitsString = "000000000000000" & Value
            Case 2
                Convert16bitsString = "00000000000000" & Value
            Case 3
                Convert16bitsString = "0000000000000" & Value
            Case 4
                Convert16bitsString = "000000000000" & Value
            Case 5
                Convert16bitsString = "00000000000" & Value
            Case 6
                Convert16bitsString = "0000000000" & Value
            Case 7
                Convert16bitsString = "000000000" & Value
            Case 8
                Convert16bitsString = "00000000" & Value
            Case 9
                Convert16bitsString = "0000000" & Value
            Case 10
                Convert16bitsString = "000000" & Value
            Case 11
                Convert16bitsString = "00000" & Value
            Case 12
                Convert16bitsString = "0000" & Value
            Case 13
                Convert16bitsString = "000" & Value
            Case 14
                Convert16bitsString = "00" & Value
            Case 15
                Convert16bitsString = "0" & Value
            ' A full sixteen-bit value, such as 65535 written as sixteen ones, needs no padding
            ' and passes through unchanged.
            Case 16
                Convert16bitsString = Value
        End Select
    End Function
End Class
