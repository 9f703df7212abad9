Imports System.Net.Sockets ' Uses the System.Net namespace to get the IP address and TCP/IP definitions
Imports System.Text ' Uses the System.Text namespace to convert to and from ASCII text to bytes
Imports System.Net ' Uses the Net libraries for TCPIP Networking
Imports MfgControl.AdvancedHMI.Drivers
Partial Public Class frmSetting_TCPIP
    Inherits Form


    ''' <summary>
    ''' Paints one row of the test screen from two strings of '1' and '0', one character per slot.
    ''' NumberOfLine picks the row, 0 to 6.
    ''' </summary>
    Public Sub setColorAndLabel(ByVal ValueFor_EN_Bin As String, ByVal ValueFor_INV_Bin As String, ByVal NumberOfLine As Integer)

        ' Each row lists its panels from the highest number down, so string index 0 drives
        ' Panel815 and index 15 drives Panel800 for row 0. For example, "1000000000000000" as
        ' ValueFor_EN_Bin touches only Panel815 as a filled slot; the other fifteen show Empty.
        Dim pnlLine0() As Panel = {Panel815, Panel814, Panel813, Panel812, Panel811, Panel810, Panel809, Panel808, Panel807, Panel806, Panel805, Panel804, Panel803, Panel802, Panel801, Panel800}
        Dim pnlLine1() As Panel = {Panel831, Panel830, Panel829, Panel828, Panel827, Panel826, Panel825, Panel824, Panel823, Panel822, Panel821, Panel820, Panel819, Panel818, Panel817, Panel816}
        Dim pnlLine2() As Panel = {Panel847, Panel846, Panel845, Panel844, Panel843, Panel842, Panel841, Panel840, Panel839, Panel838, Panel837, Panel836, Panel835, Panel834, Panel833, Panel832}
        Dim pnlLine3() As Panel = {Panel863, Panel862, Panel861, Panel860, Panel859, Panel858, Panel857, Panel856, Panel855, Panel854, Panel853, Panel852, Panel851, Panel850, Panel849, Panel848}
        Dim pnlLine4() As Panel = {Panel879, Panel878, Panel877, Panel876, Panel875, Panel874, Panel873, Panel872, Panel871, Panel870, Panel869, Panel868, Panel867, Panel866, Panel865, Panel864}
        Dim pnlLine5() As Panel = {Panel895, Panel894, Panel893, Panel892, Panel891, Panel890, Panel889, Panel888, Panel887, Panel886, Panel885, Panel884, Panel883, Panel882, Panel881, Panel880}
        Dim pnlLine6() As Panel = {Panel911, Panel910, Panel909, Panel908, Panel907, Panel906, Panel905, Panel904, Panel903, Panel902, Panel901, Panel900, Panel899, Panel898, Panel897, Panel896}

        ' Labels are listed in the same order as the panels, so index i captions the panel at the
        ' same index.
        Dim lblLine0() As Label = {label415, label414, label413, label412, label411, label410, label409, label408, label407, label406, label405, label404, label403, label402, label401, label400}
        Dim lblLine1() As Label = {label431, label430, label429, label428, label427, label426, label425, label424, label423, label422, label421, label420, label419, label418, label417, label416}
        Dim lblLine2() As Label = {label447, label446, label445, label444, label443, label442, label441, label440, label439, label438, label437, label436, label435, label434, label433, label432}
        Dim lblLine3() As Label = {label463, label462, label461, label460, label459, label458, label457, label456, label455, label454, label453, label452, label451, label450, label449, label448}
        Dim lblLine4() As Label = {label479, label478, label477, label476, label475, label474, label473, label472, label471, label470, label469, label468, label467, label466, label465, label464}
        Dim lblLine5() As Label = {label495, label494, label493, label492, label491, label490, label489, label488, label487, label486, label485, label484, label483, label482, label481, label480}
        Dim lblLine6() As Label = {label511, label510, label509, label508, label507, label506, label505, label504, label503, label502, label501, label500, label499, label498, label497, label496}

        ' A row number outside 0 to 6 matches no case and leaves the screen unchanged.
        Select Case NumberOfLine
            Case Is = 0

                ' The loop length comes from ValueFor_EN_Bin only. It must be at most 16
                ' characters or the array lookup throws, and ValueFor_INV_Bin must be at least as
                ' long or Chars throws. An empty ValueFor_EN_Bin changes nothing, and a Nothing
                ' string throws. Walking backwards does not change the result, since each slot
                ' depends only on its own index.
                For i As Integer = ValueFor_EN_Bin.Length - 1 To 0 Step -1

                    ' Only '1' and '0' are recognised. Any other character in either string
                    ' matches no branch, so that slot keeps its previous color and caption. A '1'
                    ' in both strings marks a fault.
                    If ValueFor_INV_Bin.Chars(i) = "1" And ValueFor_EN_Bin.Chars(i) = "1" Then
                        pnlLine0(i).BackColor = System.Drawing.Color.Red
                        lblLine0(i).Text = "Fault"

                    ElseIf ValueFor_INV_Bin.Chars(i) = "1" And ValueFor_EN_Bin.Chars(i) = "0" Then
                        ' With '0' in ValueFor_EN_Bin the slot shows Empty whatever
                        ' ValueFor_INV_Bin holds.
                        pnlLine0(i).BackColor = System.Drawing.Color.Silver
                        lblLine0(i).Text = "Empty"

                    ElseIf ValueFor_INV_Bin.Chars(i) = "0" And ValueFor_EN_Bin.Chars(i) = "1" Then
                        ' '1' in ValueFor_EN_Bin with '0' in ValueFor_INV_Bin is a pass.
                        pnlLine0(i).BackColor = System.Drawing.Color.Green
                        lblLine0(i).Text = "Passed"

                    ElseIf ValueFor_INV_Bin.Chars(i) = "0" And ValueFor_EN_Bin.Chars(i) = "0" Then
                        pnlLine0(i).BackColor = System.Drawing.Color.Silver
                        lblLine0(i).Text = "Empty"
                    End If

                Next

            Case Is = 1

                ' Rows 1 to 6 repeat the row 0 mapping against their own panel and label arrays.
                For i As Integer = ValueFor_EN_Bin.Length - 1 To 0 Step -1

                    If ValueFor_INV_Bin.Chars(i) = "1" And ValueFor_EN_Bin.Chars(i) = "1" Then
                        pnlLine1(i).BackColor = System.Drawing.Color.Red
                        lblLine1(i).Text = "Fault"

                    ElseIf ValueFor_INV_Bin.Chars(i) = "1" And ValueFor_EN_Bin.Chars(i) = "0" Then
                        pnlLine1(i).BackColor = System.Drawing.Color.Silver
                        lblLine1(i).Text = "Empty"

                    ElseIf ValueFor_INV_Bin.Chars(i) = "0" And ValueFor_EN_Bin.Chars(i) = "1" Then
                        pnlLine1(i).BackColor = System.Drawing.Color.Green
                        lblLine1(i).Text = "Passed"

                    ElseIf ValueFor_INV_Bin.Chars(i) = "0" And ValueFor_EN_Bin.Chars(i) = "0" Then
                        pnlLine1(i).BackColor = System.Drawing.Color.Silver
                        lblLine1(i).Text = "Empty"
                    End If

                Next

            Case Is = 2

                For i As Integer = ValueFor_EN_Bin.Length - 1 To 0 Step -1

                    If ValueFor_INV_Bin.Chars(i) = "1" And ValueFor_EN_Bin.Chars(i) = "1" Then
                        pnlLine2(i).BackColor = System.Drawing.Color.Red
                        lblLine2(i).Text = "Fault"

                    ElseIf ValueFor_INV_Bin.Chars(i) = "1" And ValueFor_EN_Bin.Chars(i) = "0" Then
                        pnlLine2(i).BackColor = System.Drawing.Color.Silver
                        lblLine2(i).Text = "Empty"

                    ElseIf ValueFor_INV_Bin.Chars(i) = "0" And ValueFor_EN_Bin.Chars(i) = "1" Then
                        pnlLine2(i).BackColor = System.Drawing.Color.Green
                        lblLine2(i).Text = "Passed"

                    ElseIf ValueFor_INV_Bin.Chars(i) = "0" And ValueFor_EN_Bin.Chars(i) = "0" Then
                        pnlLine2(i).BackColor = System.Drawing.Color.Silver
                        lblLine2(i).Text = "Empty"
                    End If

                Next

            Case Is = 3

                For i As Integer = ValueFor_EN_Bin.Length - 1 To 0 Step -1

                    If ValueFor_INV_Bin.Chars(i) = "1" And ValueFor_EN_Bin.Chars(i) = "1" Then
                        pnlLine3(i).BackColor = System.Drawing.Color.Red
                        lblLine3(i).Text = "Fault"

                    ElseIf ValueFor_INV_Bin.Chars(i) = "1" And ValueFor_EN_Bin.Chars(i) = "0" Then
                        pnlLine3(i).BackColor = System.Drawing.Color.Silver
                        lblLine3(i).Text = "Empty"

                    ElseIf ValueFor_INV_Bin.Chars(i) = "0" And ValueFor_EN_Bin.Chars(i) = "1" Then
                        pnlLine3(i).BackColor = System.Drawing.Color.Green
                        lblLine3(i).Text = "Passed"

                    ElseIf ValueFor_INV_Bin.Chars(i) = "0" And ValueFor_EN_Bin.Chars(i) = "0" Then
                        pnlLine3(i).BackColor = System.Drawing.Color.Silver
                        lblLine3(i).Text = "Empty"
                    End If

                Next

            Case Is = 4

                For i As Integer = ValueFor_EN_Bin.Length - 1 To 0 Step -1

                    If ValueFor_INV_Bin.Chars(i) = "1" And ValueFor_EN_Bin.Chars(i) = "1" Then
                        pnlLine4(i).BackColor = System.Drawing.Color.Red
                        lblLine4(i).Text = "Fault"

                    ElseIf ValueFor_INV_Bin.Chars(i) = "1" And ValueFor_EN_Bin.Chars(i) = "0" Then
                        pnlLine4(i).BackColor = System.Drawing.Color.Silver
                        lblLine4(i).Text = "Empty"

                    ElseIf ValueFor_INV_Bin.Chars(i) = "0" And ValueFor_EN_Bin.Chars(i) = "1" Then
                        pnlLine4(i).BackColor = System.Drawing.Color.Green
                        lblLine4(i).Text = "Passed"

                    ElseIf ValueFor_INV_Bin.Chars(i) = "0" And ValueFor_EN_Bin.Chars(i) = "0" Then
                        pnlLine4(i).BackColor = System.Drawing.Color.Silver
                        lblLine4(i).Text = "Empty"
                    End If

                Next

            Case Is = 5

                For i As Integer = ValueFor_EN_Bin.Length - 1 To 0 Step -1

                    If ValueFor_INV_Bin.Chars(i) = "1" And ValueFor_EN_Bin.Chars(i) = "1" Then
                        pnlLine5(i).BackColor = System.Drawing.Color.Red
                        lblLine5(i).Text = "Fault"

                    ElseIf ValueFor_INV_Bin.Chars(i) = "1" And ValueFor_EN_Bin.Chars(i) = "0" Then
                        pnlLine5(i).BackColor = System.Drawing.Color.Silver
                        lblLine5(i).Text = "Empty"

                    ElseIf ValueFor_INV_Bin.Chars(i) = "0" And ValueFor_EN_Bin.Chars(i) = "1" Then
                        pnlLine5(i).BackColor = System.Drawing.Color.Green
                        lblLine5(i).Text = "Passed"

                    ElseIf ValueFor_INV_Bin.Chars(i) = "0" And ValueFor_EN_Bin.Chars(i) = "0" Then
                        pnlLine5(i).BackColor = System.Drawing.Color.Silver
                        lblLine5(i).Text = "Empty"
                    End If

                Next

            Case Is = 6

                For i As Integer = ValueFor_EN_Bin.Length - 1 To 0 Step -1

                    If ValueFor_INV_Bin.Chars(i) = "1" And ValueFor_EN_Bin.Chars(i) = "1" Then
                        pnlLine6(i).BackColor = System.Drawing.Color.Red
                        lblLine6(i).Text = "Fault"

                    ElseIf ValueFor_INV_Bin.Chars(i) = "1" And ValueFor_EN_Bin.Chars(i) = "0" Then
                        pnlLine6(i).BackColor = System.Drawing.Color.Silver
                        lblLine6(i).Text = "Empty"

                    ElseIf ValueFor_INV_Bin.Chars(i) = "0" And ValueFor_EN_Bin.Chars(i) = "1" Then
                        pnlLine6(i).BackColor = System.Drawing.Color.Green
                        lblLine6(i).Text = "Passed"

                    ElseIf ValueFor_INV_Bin.Chars(i) = "0" And ValueFor_EN_Bin.Chars(i) = "0" Then
                        pnlLine6(i).BackColor = System.Drawing.Color.Silver
                        lblLine6(i).Text = "Empty"
                    End If

                Next

        End Select

    End Sub


End Class
