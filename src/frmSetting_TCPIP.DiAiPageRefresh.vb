' Refreshes the paged digital-input and analog-input tables on the TCP/IP settings form. ShowPage
' resolves a page name to its index, updates that page's number labels, then calls upDateEachPage.
' upDateEachPage reads a block of registers whose start address is offset by the page index, then
' calls UpDateValue, which passes each entry of the shared _inputValues to a 16-bit analysis
' routine for the current mode. _statusText chooses the mode: "Digital" covers nine pages and two
' base addresses, and any other value takes the analog path, which covers fifteen pages and one
' base address. ResetTabel blanks all 112 label pairs and greys their panels regardless of the
' current page.
Imports System.Data.OleDb
Imports System.Net.Sockets
Imports MfgControl.AdvancedHMI.Drivers
Imports MfgControl.AdvancedHMI.Controls
Imports MfgControl.AdvancedHMI.Drivers.Classes

Partial Public Class frmSetting_TCPIP
    Inherits Form

    ''' <summary>
    ''' Select Case tests the TabelPage entries in order and runs only the first match, so a name
    ''' matching none of the fifteen entries changes nothing. For example, a pageName equal to
    ''' TabelPage(3) calls UpdateLabelNumbers(3, labelText) and then refreshes block 3. In digital
    ''' mode, pages 9 to 14 still get their labels renumbered here, but upDateEachPage has no case
    ''' for them, so no registers are read for those pages.
    ''' </summary>
    Private Sub ShowPage(ByRef pageName As String, ByRef labelText As String)
        Select Case pageName
            Case TabelPage(0)
                UpdateLabelNumbers(0, labelText)
                upDateEachPage(TabelPage(0))

            Case TabelPage(1)
                UpdateLabelNumbers(1, labelText)
                upDateEachPage(TabelPage(1))

            Case TabelPage(2)
                UpdateLabelNumbers(2, labelText)
                upDateEachPage(TabelPage(2))

            Case TabelPage(3)
                UpdateLabelNumbers(3, labelText)
                upDateEachPage(TabelPage(3))

            Case TabelPage(4)
                UpdateLabelNumbers(4, labelText)
                upDateEachPage(TabelPage(4))

            Case TabelPage(5)
                UpdateLabelNumbers(5, labelText)
                upDateEachPage(TabelPage(5))

            Case TabelPage(6)
                UpdateLabelNumbers(6, labelText)
                upDateEachPage(TabelPage(6))

            Case TabelPage(7)
                UpdateLabelNumbers(7, labelText)
                upDateEachPage(TabelPage(7))

            Case TabelPage(8)
                UpdateLabelNumbers(8, labelText)
                upDateEachPage(TabelPage(8))

            Case TabelPage(9)
                UpdateLabelNumbers(9, labelText)
                upDateEachPage(TabelPage(9))

            Case TabelPage(10)
                UpdateLabelNumbers(10, labelText)
                upDateEachPage(TabelPage(10))

            Case TabelPage(11)
                UpdateLabelNumbers(11, labelText)
                upDateEachPage(TabelPage(11))

            Case TabelPage(12)
                UpdateLabelNumbers(12, labelText)
                upDateEachPage(TabelPage(12))

            Case TabelPage(13)
                UpdateLabelNumbers(13, labelText)
                upDateEachPage(TabelPage(13))

            Case TabelPage(14)
                UpdateLabelNumbers(14, labelText)
                upDateEachPage(TabelPage(14))
        End Select
    End Sub

    ''' <summary>
    ''' Clears every cell of the table without reading any registers.
    ''' </summary>
    Public Sub ResetTabel()
        ' The three arrays are parallel by index and are matched up only by position. Label614
        ' sits at index 13 ahead of Label613, and label414 ahead of label413 in the same way, so
        ' each name label stays paired with the number label of the same suffix. Panel813 stays at
        ' index 13.
        Dim ControlNameArray() As Label = {Label600, Label601, Label602, Label603, Label604, Label605, Label606, Label607,
                                           Label608, Label609, Label610, Label611, Label612, Label614, Label613, Label615,
                                           Label616, Label617, Label618, Label619, Label620, Label621, Label622, Label623,
                                           Label624, Label625, Label626, Label627, Label628, Label629, Label630, Label631,
                                           Label632, Label633, Label634, Label635, Label636, Label637, Label638, Label639,
                                           Label640, Label641, Label642, Label643, Label644, Label645, Label646, Label647,
                                           Label648, Label649, Label650, Label651, Label652, Label653, Label654, Label655,
                                           Label656, Label657, Label658, Label659, Label660, Label661, Label662, Label663,
                                           Label664, Label665, Label666, Label667, Label668, Label669, Label670, Label671,
                                           Label672, Label673, Label674, Label675, Label676, Label677, Label678, Label679, Label680, Label681, Label682, Label683, Label684, Label685, Label686, Label687, Label688, Label689, Label690, Label691, Label692, Label693,
                                           Label694, Label695, Label696, Label697, Label698, Label699, Label700, Label701,
                                           Label702, Label703, Label704, Label705, Label706, Label707, Label708, Label709,
                                           Label710, Label711}
        Dim PanelArray() As Panel = {Panel800, Panel801, Panel802, Panel803, Panel804, Panel805, Panel806, Panel807,
                             Panel808, Panel809, Panel810, Panel811, Panel812, Panel813, Panel814, Panel815,
                             Panel816, Panel817, Panel818, Panel819, Panel820, Panel821, Panel822, Panel823,
                             Panel824, Panel825, Panel826, Panel827, Panel828, Panel829, Panel830, Panel831,
                             Panel832, Panel833, Panel834, Panel835, Panel836, Panel837, Panel838, Panel839,
                             Panel840, Panel841, Panel842, Panel843, Panel844, Panel845, Panel846, Panel847,
                             Panel848, Panel849, Panel850, Panel851, Panel852, Panel853, Panel854, Panel855,
                             Panel856, Panel857, Panel858, Panel859, Panel860, Panel861, Panel862, Panel863,
                             Panel864, Panel865, Panel866, Panel867, Panel868, Panel869, Panel870, Panel871,
                             Panel872, Panel873, Panel874, Panel875, Panel876, Panel877, Panel878, Panel879,
                             Panel880, Panel881, Panel882, Panel883, Panel884, Panel885, Panel886, Panel887,
                             Panel888, Panel889, Panel890, Panel891, Panel892, Panel893, Panel894, Panel895,
                             Panel896, Panel897, Panel898, Panel899, Panel900, Panel901, Panel902, Panel903,
                             Panel904, Panel905, Panel906, Panel907, Panel908, Panel909, Panel910, Panel911}
        Dim ControlNuberArray() As Label = {label400, label401, label402, label403, label404, label405, label406, label407,
                                    label408, label409, label410, label411, label412, label414, label413, label415,
                                    label416, label417, label418, label419, label420, label421, label422, label423,
                                    label424, label425, label426, label427, label428, label429, label430, label431,
                                    label432, label433, label434, label435, label436, label437, label438, label439,
                                    label440, label441, label442, label443, label444, label445, label446, label447,
                                    label448, label449, label450, label451, label452, label453, label454, label455,
                                    label456, label457, label458, label459, label460, label461, label462, label463,
                                    label464, label465, label466, label467, label468, label469, label470, label471,
                                    label472, label473, label474, label475, label476, label477, label478, label479,
                                    label480, label481, label482, label483, label484, label485, label486, label487,
                                    label488, label489, label490, label491, label492, label493, label494, label495,
                                    label496, label497, label498, label499, label500, label501, label502, label503,
                                    label504, label505, label506, label507, label508, label509, label510, label511}
        ' The loop bound comes from ControlNameArray alone, so the other two arrays must be at
        ' least as long. All three hold 112 entries, giving indices 0 to 111.
        For i = 0 To ControlNameArray.Length - 1
            ControlNameArray(i).Text = ""
            ControlNuberArray(i).Text = ""
            PanelArray(i).BackColor = Color.Silver
        Next
    End Sub

    ''' <summary>
    ''' Turns a page name into a register block and refreshes the values shown for it. The register
    ''' read runs before UpDateValue because UpDateValue works from the shared _inputValues (and, in
    ''' digital mode, _allowedValues) rather than from its argument. A page name with no matching
    ''' case in the active mode does nothing.
    ''' </summary>
    Public Sub upDateEachPage(page As String)
        ' Any _statusText other than exactly "Digital" falls through to the analog branch. The
        ' digital branch handles only TabelPage(0) to TabelPage(8).
        If _statusText = "Digital" Then
            Select Case page
                Case TabelPage(0)
                    ' Both digital base addresses advance by the same stride of _maxDigitCount per
                    ' page. For example, with _maxDigitCount = 16, page 2 reads from
                    ' _registerAddress1 + 32 and _registerAddress2 + 32, and page 0 reads from the
                    ' base addresses unchanged.
                    GetDI_Date(_registerAddress1 + _maxDigitCount * 0, _registerAddress2 + _maxDigitCount * 0)
                    UpDateValue(TabelPage(0))

                Case TabelPage(1)
                    GetDI_Date(_registerAddress1 + _maxDigitCount * 1, _registerAddress2 + _maxDigitCount * 1)
                    UpDateValue(TabelPage(1))

                Case TabelPage(2)
                    GetDI_Date(_registerAddress1 + _maxDigitCount * 2, _registerAddress2 + _maxDigitCount * 2)
                    UpDateValue(TabelPage(2))

                Case TabelPage(3)
                    GetDI_Date(_registerAddress1 + _maxDigitCount * 3, _registerAddress2 + _maxDigitCount * 3)
                    UpDateValue(TabelPage(3))

                Case TabelPage(4)
                    GetDI_Date(_registerAddress1 + _maxDigitCount * 4, _registerAddress2 + _maxDigitCount * 4)
                    UpDateValue(TabelPage(4))

                Case TabelPage(5)
                    GetDI_Date(_registerAddress1 + _maxDigitCount * 5, _registerAddress2 + _maxDigitCount * 5)
                    UpDateValue(TabelPage(5))

                Case TabelPage(6)
                    GetDI_Date(_registerAddress1 + _maxDigitCount * 6, _registerAddress2 + _maxDigitCount * 6)
                    UpDateValue(TabelPage(6))

                Case TabelPage(7)
                    GetDI_Date(_registerAddress1 + _maxDigitCount * 7, _registerAddress2 + _maxDigitCount * 7)
                    UpDateValue(TabelPage(7))

                Case TabelPage(8)
                    GetDI_Date(_registerAddress1 + _maxDigitCount * 8, _registerAddress2 + _maxDigitCount * 8)
                    UpDateValue(TabelPage(8))
            End Select
        Else
            ' The analog branch covers TabelPage(0) to TabelPage(14), fifteen pages, using the
            ' single base _registerAddress3.
            Select Case page
                Case TabelPage(0)
                    ' Analog pages use the same _maxDigitCount stride as the digital ones. For
                    ' example, with a stride of 16, page 14 starts at _registerAddress3 + 224.
                    GetAI_Date(_registerAddress3 + _maxDigitCount * 0)
                    UpDateValue(TabelPage(0))

                Case TabelPage(1)
                    GetAI_Date(_registerAddress3 + _maxDigitCount * 1)
                    UpDateValue(TabelPage(1))

                Case TabelPage(2)
                    GetAI_Date(_registerAddress3 + _maxDigitCount * 2)
                    UpDateValue(TabelPage(2))

                Case TabelPage(3)
                    GetAI_Date(_registerAddress3 + _maxDigitCount * 3)
                    UpDateValue(TabelPage(3))

                Case TabelPage(4)
                    GetAI_Date(_registerAddress3 + _maxDigitCount * 4)
                    UpDateValue(TabelPage(4))

                Case TabelPage(5)
                    GetAI_Date(_registerAddress3 + _maxDigitCount * 5)
                    UpDateValue(TabelPage(5))

                Case TabelPage(6)
                    GetAI_Date(_registerAddress3 + _maxDigitCount * 6)
                    UpDateValue(TabelPage(6))

                Case TabelPage(7)
                    GetAI_Date(_registerAddress3 + _maxDigitCount * 7)
                    UpDateValue(TabelPage(7))

                Case TabelPage(8)
                    GetAI_Date(_registerAddress3 + _maxDigitCount * 8)
                    UpDateValue(TabelPage(8))

                Case TabelPage(9)
                    GetAI_Date(_registerAddress3 + _maxDigitCount * 9)
                    UpDateValue(TabelPage(9))

                Case TabelPage(10)
                    GetAI_Date(_registerAddress3 + _maxDigitCount * 10)
                    UpDateValue(TabelPage(10))

                Case TabelPage(11)
                    GetAI_Date(_registerAddress3 + _maxDigitCount * 11)
                    UpDateValue(TabelPage(11))

                Case TabelPage(12)
                    GetAI_Date(_registerAddress3 + _maxDigitCount * 12)
                    UpDateValue(TabelPage(12))

                Case TabelPage(13)
                    GetAI_Date(_registerAddress3 + _maxDigitCount * 13)
                    UpDateValue(TabelPage(13))

                Case TabelPage(14)
                    GetAI_Date(_registerAddress3 + _maxDigitCount * 14)
                    UpDateValue(TabelPage(14))
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Walks _inputValues from index 0 upward, passing each value together with its position, so
    ''' each analysis call knows which row it belongs to. An empty _inputValues makes no calls. The
    ''' mode test repeats the one in upDateEachPage, so a change to _statusText between the read and
    ''' this call would send digital data down the analog path, or the reverse.
    ''' </summary>
    Public Sub UpDateValue(Page As String)
        If _statusText = "Digital" Then
            For i = 0 To _inputValues.Count - 1
                ' _allowedValues is indexed with the same i as _inputValues, so it must hold at
                ' least as many entries, or the loop fails partway through.
                AnalizePer16BitsForDI(_inputValues(i), _allowedValues(i), i)
            Next
        Else
            For i = 0 To _inputValues.Count - 1
                ' The analog path passes no allowed value, only the raw input and its index.
                AnalizePer16BitsForAI(_inputValues(i), i)
            Next
        End If
    End Sub

End Class
