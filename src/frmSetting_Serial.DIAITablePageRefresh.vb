' Drives the paged DI/AI table on the serial settings form. SelectPage turns a page key into a
' label index, updates the page labels, and hands the key to upDateEachPage. upDateEachPage reads
' the mode from _statusText2 and uses the page number and _pageSize to work out an offset from the
' DI or AI base. It fetches that block and calls UpDateValue, which walks _enValues and passes
' each entry, with its position, to the per-16-bit analysis routine for the current mode.
' ResetTabel blanks all 112 label pairs and panels so that no earlier page's data stays on screen.
Imports MfgControl.AdvancedHMI.Drivers.Utilities
Imports System.IO.Ports

Partial Public Class frmSetting_Serial
    Inherits Form

#Region "Global Variables"
    ''' <summary>
    ''' Entries per page. Each page's start is its number n times this value added to the base, so
    ''' changing it moves the start of every page at once.
    ''' </summary>
    Dim _pageSize As Integer = 7
#End Region


#Region "UpDate Each Page"

    ''' <summary>
    ''' Maps a page key to a label index and then refreshes that page. "LastPage" maps to 0, and
    ''' each numeric key "1000" through "1013" maps to its value minus 999, so "1005" maps to 6. Any
    ''' other key, including an empty string, matches no Case and does nothing. Both parameters are
    ''' ByRef but neither is reassigned here. The labels are set before the data is fetched.
    ''' </summary>
    Private Sub SelectPage(ByRef CheckBox As String, ByRef value As String)
        Select Case CheckBox
            Case "LastPage"
                SetPageLabels(0, value)
                upDateEachPage("LastPage")
            Case "1000"
                SetPageLabels(1, value)
                upDateEachPage("1000")
            Case "1001"
                SetPageLabels(2, value)
                upDateEachPage("1001")
            Case "1002"
                SetPageLabels(3, value)
                upDateEachPage("1002")
            Case "1003"
                SetPageLabels(4, value)
                upDateEachPage("1003")
            Case "1004"
                SetPageLabels(5, value)
                upDateEachPage("1004")
            Case "1005"
                SetPageLabels(6, value)
                upDateEachPage("1005")
            Case "1006"
                SetPageLabels(7, value)
                upDateEachPage("1006")
            Case "1007"
                SetPageLabels(8, value)
                upDateEachPage("1007")
            Case "1008"
                SetPageLabels(9, value)
                upDateEachPage("1008")
            ' Keys "1008" and above still reach upDateEachPage, but only its AI branch handles
            ' them. In DI mode the page labels change but no data is fetched for these keys.
            Case "1009"
                SetPageLabels(10, value)
                upDateEachPage("1009")
            Case "1010"
                SetPageLabels(11, value)
                upDateEachPage("1010")
            Case "1011"
                SetPageLabels(12, value)
                upDateEachPage("1011")
            Case "1012"
                SetPageLabels(13, value)
                upDateEachPage("1012")
            Case "1013"
                SetPageLabels(14, value)
                upDateEachPage("1013")
        End Select
    End Sub
    ''' <summary>
    ''' Clears the whole table. The three arrays each hold 112 controls: the value labels 600–711,
    ''' the parameter labels 400–511 and the panels 800–911. Entries that share a position are
    ''' treated as one table row.
    ''' </summary>
    Public Sub ResetTabel()
        Dim myLabel() As Label = New Label() {Label600, Label601, Label602, Label603, Label604, Label605, Label606, Label607, Label608, Label609, Label610, Label611, Label612, Label614, Label613, Label615, Label616, Label617, Label618, Label619, Label620, Label621, Label622, Label623, Label624, Label625, Label626, Label627, Label628, Label629, Label630, Label631, Label632, Label633, Label634, Label635, Label636, Label637, Label638, Label639, Label640, Label641, Label642, Label643, Label644, Label645, Label646, Label647, Label648, Label649, Label650, Label651, Label652, Label653, Label654, Label655, Label656, Label657, Label658, Label659, Label660, Label661, Label662, Label663, Label664, Label665, Label666, Label667, Label668, Label669, Label670, Label671, Label672, Label673, Label674, Label675, Label676, Label677, Label678, Label679, Label680, Label681, Label682, Label683, Label684, Label685, Label686, Label687, Label688, Label689, Label690, Label691, Label692, Label693, Label694, Label695, Label696, Label697, Label698, Label699, Label700, Label701, Label702, Label703, Label704, Label705, Label706, Label707, Label708, Label709, Label710, Label711}
        Dim myPanel() As Panel = New Panel() {Panel800, Panel801, Panel802, Panel803, Panel804, Panel805, Panel806, Panel807, Panel808, Panel809, Panel810, Panel811, Panel812, Panel813, Panel814, Panel815, Panel816, Panel817, Panel818, Panel819, Panel820, Panel821, Panel822, Panel823, Panel824, Panel825, Panel826, Panel827, Panel828, Panel829, Panel830, Panel831, Panel832, Panel833, Panel834, Panel835, Panel836, Panel837, Panel838, Panel839, Panel840, Panel841, Panel842, Panel843, Panel844, Panel845, Panel846, Panel847, Panel848, Panel849, Panel850, Panel851, Panel852, Panel853, Panel854, Panel855, Panel856, Panel857, Panel858, Panel859, Panel860, Panel861, Panel862, Panel863, Panel864, Panel865, Panel866, Panel867, Panel868, Panel869, Panel870, Panel871, Panel872, Panel873, Panel874, Panel875, Panel876, Panel877, Panel878, Panel879, Panel880, Panel881, Panel882, Panel883, Panel884, Panel885, Panel886, Panel887, Panel888, Panel889, Panel890, Panel891, Panel892, Panel893, Panel894, Panel895, Panel896, Panel897, Panel898, Panel899, Panel900, Panel901, Panel902, Panel903, Panel904, Panel905, Panel906, Panel907, Panel908, Panel909, Panel910, Panel911}
        Dim myLabelParam() As Label = New Label() {label400, label401, label402, label403, label404, label405, label406, label407, label408, label409, label410, label411, label412, label414, label413, label415, label416, label417, label418, label419, label420, label421, label422, label423, label424, label425, label426, label427, label428, label429, label430, label431, label432, label433, label434, label435, label436, label437, label438, label439, label440, label441, label442, label443, label444, label445, label446, label447, label448, label449, label450, label451, label452, label453, label454, label455, label456, label457, label458, label459, label460, label461, label462, label463, label464, label465, label466, label467, label468, label469, label470, label471, label472, label473, label474, label475, label476, label477, label478, label479, label480, label481, label482, label483, label484, label485, label486, label487, label488, label489, label490, label491, label492, label493, label494, label495, label496, label497, label498, label499, label500, label501, label502, label503, label504, label505, label506, label507, label508, label509, label510, label511}

        ' The loop bound comes from myLabel alone and indexes the other two arrays at the same i.
        ' All three arrays must therefore keep the same length, or a shorter one raises an
        ' index-out-of-range error.
        For i As Integer = 0 To myLabel.Length - 1
            myLabel(i).Text = ""
            myLabelParam(i).Text = ""
            myPanel(i).BackColor = Color.Silver
        Next
    End Sub
    ''' <summary>
    ''' Fetches the block for one page and then renders it. The mode is chosen by whether
    ''' _statusText2 equals "DI", and every other value takes the AI branch. A key that no Case
    ''' handles leaves the table untouched, with no fetch and no UpDateValue call.
    ''' </summary>
    Public Sub upDateEachPage(ByVal page As String)
        If (_statusText2 = "DI") Then
            Select Case page
                Case "LastPage"
                    ' Page n starts _pageSize * n past each base, with "LastPage" as n = 0. For
                    ' example, with _pageSize 7, page "1002" reads from base + 21.
                    GetDI_Date(_diBaseFirst + _pageSize * 0, _diBaseSecond + _pageSize * 0)
                    UpDateValue("LastPage")
                Case "1000"
                    GetDI_Date(_diBaseFirst + _pageSize * 1, _diBaseSecond + _pageSize * 1)
                    UpDateValue("1000")
                Case "1001"
                    GetDI_Date(_diBaseFirst + _pageSize * 2, _diBaseSecond + _pageSize * 2)
                    UpDateValue("1001")
                Case "1002"
                    GetDI_Date(_diBaseFirst + _pageSize * 3, _diBaseSecond + _pageSize * 3)
                    UpDateValue("1002")
                Case "1003"
                    GetDI_Date(_diBaseFirst + _pageSize * 4, _diBaseSecond + _pageSize * 4)
                    UpDateValue("1003")
                Case "1004"
                    GetDI_Date(_diBaseFirst + _pageSize * 5, _diBaseSecond + _pageSize * 5)
                    UpDateValue("1004")
                Case "1005"
                    GetDI_Date(_diBaseFirst + _pageSize * 6, _diBaseSecond + _pageSize * 6)
                    UpDateValue("1005")
                Case "1006"
                    GetDI_Date(_diBaseFirst + _pageSize * 7, _diBaseSecond + _pageSize * 7)
                    UpDateValue("1006")
                ' The DI branch ends at "1007", which is n = 8. Its highest start is therefore
                ' base + 56 on both DI bases.
                Case "1007"
                    GetDI_Date(_diBaseFirst + _pageSize * 8, _diBaseSecond + _pageSize * 8)
                    UpDateValue("1007")
            End Select
        Else
            ' AI pages use one base and run through "1013", which is n = 14. For example, "1013"
            ' reads from _aiBaseIndex + 98, and "LastPage" reads from the base itself.
            Select Case page
                Case "LastPage"
                    GetAI_Date(_aiBaseIndex + _pageSize * 0)
                    UpDateValue("LastPage")
                Case "1000"
                    GetAI_Date(_aiBaseIndex + _pageSize * 1)
                    UpDateValue("1000")
                Case "1001"
                    GetAI_Date(_aiBaseIndex + _pageSize * 2)
                    UpDateValue("1001")
                Case "1002"
                    GetAI_Date(_aiBaseIndex + _pageSize * 3)
                    UpDateValue("1002")
                Case "1003"
                    GetAI_Date(_aiBaseIndex + _pageSize * 4)
                    UpDateValue("1003")
                Case "1004"
                    GetAI_Date(_aiBaseIndex + _pageSize * 5)
                    UpDateValue("1004")
                Case "1005"
                    GetAI_Date(_aiBaseIndex + _pageSize * 6)
                    UpDateValue("1005")
                Case "1006"
                    GetAI_Date(_aiBaseIndex + _pageSize * 7)
                    UpDateValue("1006")
                Case "1007"
                    GetAI_Date(_aiBaseIndex + _pageSize * 8)
                    UpDateValue("1007")
                Case "1008"
                    GetAI_Date(_aiBaseIndex + _pageSize * 9)
                    UpDateValue("1008")
                Case "1009"
                    GetAI_Date(_aiBaseIndex + _pageSize * 10)
                    UpDateValue("1009")
                Case "1010"
                    GetAI_Date(_aiBaseIndex + _pageSize * 11)
                    UpDateValue("1010")
                Case "1011"
                    GetAI_Date(_aiBaseIndex + _pageSize * 12)
                    UpDateValue("1011")
                Case "1012"
                    GetAI_Date(_aiBaseIndex + _pageSize * 13)
                    UpDateValue("1012")
                Case "1013"
                    GetAI_Date(_aiBaseIndex + _pageSize * 14)
                    UpDateValue("1013")
            End Select
        End If

    End Sub
    ''' <summary>
    ''' The Page argument is not read. The output depends only on _enValues and _invValues at call
    ''' time, which is why upDateEachPage calls this method right after its fetch.
    ''' </summary>
    Public Sub UpDateValue(ByVal Page As String)
        'set values
        If (_statusText2 = "DI") Then
            ' _invValues is read at the same index as _enValues. In DI mode it must have at least
            ' as many entries as _enValues, or the loop fails partway through. The index i tells
            ' the analysis routine which position the 16-bit entry belongs to.
            For i As Integer = 0 To _enValues.Count - 1
                AnalizePer16BitsForDI(_enValues(i), _invValues(i), i)
            Next
        Else
            ' In AI mode each 16-bit entry of _enValues is analysed with only its position.
            ' _invValues is not used here. An empty _enValues runs the loop zero times and changes
            ' nothing.
            For i As Integer = 0 To _enValues.Count - 1
                AnalizePer16BitsForAI(_enValues(i), i)
            Next
        End If
    End Sub

#End Region

End Class
