' Drives the DI/AI channel-setting screen of the serial settings form and a few related controls.
' A mode button (DI or AI) stores its text in _statusText2, shows the page buttons for that mode
' and loads page 0. A page button then renumbers the channel grid, clears the shared lists
' _enValues, _invValues, _channelAddresses and _channelCodes, and refills the address lists for
' the chosen page through setPLCAddressForEachPage and Address. Because Address only appends and
' its branch depends on _statusText2, the lists must be cleared first and a mode should be chosen
' before a page. The file also sets the slave mapping register addresses and opens the separate
' digital and analog I/O forms.
Imports AdvancedHMIDrivers
Imports System.IO.Ports
Imports MfgControl.AdvancedHMI.Drivers.Omron
Imports System.Security.Cryptography

Partial Public Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text of the last clicked mode button. OnPageSelected passes it on as the Where argument.
    ''' Until a mode is picked it is Nothing, which compares unequal to "DI", so Address takes its
    ''' non-DI branch.
    ''' </summary>
    Private _statusText2 As String

    ''' <summary>
    ''' Page keys matched against a page button's Text in setPLCAddressForEachPage. Their order
    ''' there fixes the page index, 30 giving 0 up to 330 giving 10. FileName30Interval is also the
    ''' page that OnModeSelected loads first.
    ''' </summary>
    Private Const FileName30Interval As String = "$Lang[FileName30Interval]"
    Private Const FileName60Interval As String = "$Lang[FileName60Interval]"
    Private Const FileName90Interval As String = "$Lang[FileName90Interval]"
    Private Const FileName120Interval As String = "$Lang[FileName120Interval]"
    Private Const FileName150Interval As String = "$Lang[FileName150Interval]"
    Private Const FileName180Interval As String = "$Lang[FileName180Interval]"
    Private Const FileName210Interval As String = "$Lang[FileName210Interval]"
    Private Const FileName240Interval As String = "$Lang[FileName240Interval]"
    Private Const FileName270Interval As String = "$Lang[FileName270Interval]"
    Private Const FileName300Interval As String = "$Lang[FileName300Interval]"
    Private Const FileName330Interval As String = "$Lang[FileName330Interval]"

    ''' <summary>
    ''' numberOfSlave is zero-based: the labels show it plus one, and only the values 17 to 26
    ''' change the register addresses. Any other value leaves both input/label pairs on whatever
    ''' addresses they held before.
    ''' </summary>
    Public Sub SetLabelsAndTextBoxsForOtherPanel(ByRef numberOfSlave As Integer)
        ' In VB, + binds tighter than &, so the sum is done before concatenation. numberOfSlave 0
        ' gives "SLAVE1." and 17 gives "SLAVE18.".
        lblDIStartMappingAddress.Text = "DI MAPPING START ADDRESS  : SLAVE" & numberOfSlave + 1 & "."
        lblAIStartMappingAddress.Text = "AI MAPPING START ADDRESS  : SLAVE" & numberOfSlave + 1 & " Channel 1."
        ' Each case binds KeyboardInput180 and BasicLabel180 to 41858 + 2 × (numberOfSlave − 17),
        ' and the 181 pair to the next register. For example, 20 gives 41864 and 41865, and 26
        ' gives 41876 and 41877.
        Select Case numberOfSlave
            Case 17
                KeyboardInput180.PLCAddressWriteValue.PLCAddress = 41858
                BasicLabel180.PLCAddressValue = 41858
                KeyboardInput181.PLCAddressWriteValue.PLCAddress = 41859
                BasicLabel181.PLCAddressValue = 41859

            Case 18
                KeyboardInput180.PLCAddressWriteValue.PLCAddress = 41860
                BasicLabel180.PLCAddressValue = 41860
                KeyboardInput181.PLCAddressWriteValue.PLCAddress = 41861
                BasicLabel181.PLCAddressValue = 41861
            Case 19
                KeyboardInput180.PLCAddressWriteValue.PLCAddress = 41862
                BasicLabel180.PLCAddressValue = 41862
                KeyboardInput181.PLCAddressWriteValue.PLCAddress = 41863
                BasicLabel181.PLCAddressValue = 41863
            Case 20
                KeyboardInput180.PLCAddressWriteValue.PLCAddress = 41864
                BasicLabel180.PLCAddressValue = 41864
                KeyboardInput181.PLCAddressWriteValue.PLCAddress = 41865
                BasicLabel181.PLCAddressValue = 41865
            Case 21
                KeyboardInput180.PLCAddressWriteValue.PLCAddress = 41866
                BasicLabel180.PLCAddressValue = 41866
                KeyboardInput181.PLCAddressWriteValue.PLCAddress = 41867
                BasicLabel181.PLCAddressValue = 41867
            Case 22
                KeyboardInput180.PLCAddressWriteValue.PLCAddress = 41868
                BasicLabel180.PLCAddressValue = 41868
                KeyboardInput181.PLCAddressWriteValue.PLCAddress = 41869
                BasicLabel181.PLCAddressValue = 41869
            Case 23
                KeyboardInput180.PLCAddressWriteValue.PLCAddress = 41870
                BasicLabel180.PLCAddressValue = 41870
                KeyboardInput181.PLCAddressWriteValue.PLCAddress = 41871
                BasicLabel181.PLCAddressValue = 41871
            Case 24
                KeyboardInput180.PLCAddressWriteValue.PLCAddress = 41872
                BasicLabel180.PLCAddressValue = 41872
                KeyboardInput181.PLCAddressWriteValue.PLCAddress = 41873
                BasicLabel181.PLCAddressValue = 41873
            Case 25
                KeyboardInput180.PLCAddressWriteValue.PLCAddress = 41874
                BasicLabel180.PLCAddressValue = 41874
                KeyboardInput181.PLCAddressWriteValue.PLCAddress = 41875
                BasicLabel181.PLCAddressValue = 41875
            Case 26
                KeyboardInput180.PLCAddressWriteValue.PLCAddress = 41876
                BasicLabel180.PLCAddressValue = 41876
                KeyboardInput181.PLCAddressWriteValue.PLCAddress = 41877
                BasicLabel181.PLCAddressValue = 41877
        End Select
    End Sub
    ''' <summary>
    ''' Blanks the Value of every label in the 500–565 grid and of the two slave-mapping labels 180
    ''' and 181.
    ''' </summary>
    Public Sub ClearLabels()

        Dim myBasiclblArray() As AdvancedHMIControls.BasicLabel = New AdvancedHMIControls.BasicLabel() _
                 {
                        BasicLabel500, BasicLabel501, BasicLabel502, BasicLabel503, BasicLabel504,
                        BasicLabel505, BasicLabel506, BasicLabel507, BasicLabel508, BasicLabel509,
                        BasicLabel510, BasicLabel511, BasicLabel512, BasicLabel513, BasicLabel514,
                        BasicLabel515, BasicLabel516, BasicLabel517, BasicLabel518,
                        BasicLabel519, BasicLabel520, BasicLabel521, BasicLabel522,
                        BasicLabel523, BasicLabel524, BasicLabel525, BasicLabel526,
                        BasicLabel527, BasicLabel528, BasicLabel529, BasicLabel530,
                        BasicLabel531, BasicLabel532, BasicLabel533, BasicLabel534,
                        BasicLabel535, BasicLabel536, BasicLabel537, BasicLabel538,
                        BasicLabel539, BasicLabel540, BasicLabel541, BasicLabel542,
                        BasicLabel543, BasicLabel544, BasicLabel545, BasicLabel546,
                        BasicLabel547, BasicLabel548, BasicLabel549, BasicLabel550,
                        BasicLabel551, BasicLabel552, BasicLabel553, BasicLabel554,
                        BasicLabel555, BasicLabel556, BasicLabel557, BasicLabel558,
                        BasicLabel559, BasicLabel560, BasicLabel561, BasicLabel562,
                        BasicLabel563, BasicLabel564, BasicLabel565, BasicLabel180,
                        BasicLabel181
                 }
        For i As Integer = 0 To myBasiclblArray.Length - 1

            myBasiclblArray(i).Value = ""
        Next


    End Sub
    ''' <summary>
    ''' Appends one entry per channel for page NumberOfPage to the shared lists, using address =
    ''' base + _addressesPerPage × NumberOfPage + i. For example, page 1 channel 0 in DI mode gives
    ''' 40086 + _addressesPerPage. Nothing is removed from the lists first, so callers clear them
    ''' before each call.
    ''' </summary>
    Public Sub Address(ByVal NumberOfPage As Integer, ByVal Where As String)
        ' The three base registers are 39 apart: 40086, 40125 and 40164.
        Dim StartBitAddressInputPLC As Integer = 40086
        Dim StartWordAddressInputPLC As Integer = 40125
        Dim StartAddressInvPLC As Integer = 40164

        For i As Integer = 0 To _addressCount - 1
            ' This is an exact, case-sensitive test. "AI", Nothing or any other text takes the
            ' Else branch.
            If Where = "DI" Then
                _channelAddresses.Add((StartBitAddressInputPLC + (_addressesPerPage * NumberOfPage)) + i)
                ' _channelCodes is filled only in DI mode and runs parallel to _channelAddresses
                ' with the same offset from its own base.
                _channelCodes.Add((StartWordAddressInputPLC + (_addressesPerPage * NumberOfPage)) + i)
            Else

                ' In non-DI mode only _channelAddresses grows, so _channelCodes keeps whatever it
                ' held, which is empty after the callers' Clear.
                _channelAddresses.Add((StartAddressInvPLC + (_addressesPerPage * NumberOfPage)) + i)

            End If

        Next
    End Sub
    ''' <summary>
    ''' Maps a page key to a page index for Address. Text that matches none of the eleven keys adds
    ''' nothing, so the address lists stay as the caller left them.
    ''' </summary>
    Public Sub setPLCAddressForEachPage(ByVal page As String, ByVal Where As String)
        Select Case page
            Case FileName30Interval
                Address(0, Where)
            Case FileName60Interval
                Address(1, Where)
            Case FileName90Interval
                Address(2, Where)
            Case FileName120Interval
                Address(3, Where)
            Case FileName150Interval
                Address(4, Where)
            Case FileName180Interval
                Address(5, Where)
            Case FileName210Interval
                Address(6, Where)
            Case FileName240Interval
                Address(7, Where)
            Case FileName270Interval
                Address(8, Where)
            Case FileName300Interval
                Address(9, Where)
            Case FileName330Interval
                Address(10, Where)
        End Select
    End Sub


    Private Sub OnUnusedEvent(ByVal sender As Object, ByVal e As EventArgs) Handles BasicLabel516.TextChanged, BasicLabel517.TextChanged, BasicLabel551.TextChanged, BasicLabel550.TextChanged, BasicLabel553.TextChanged, BasicLabel552.TextChanged, BasicLabel555.TextChanged, BasicLabel554.TextChanged, BasicLabel557.TextChanged, BasicLabel556.TextChanged, BasicLabel559.TextChanged, BasicLabel558.TextChanged, BasicLabel561.TextChanged, BasicLabel560.TextChanged, BasicLabel563.TextChanged, BasicLabel562.TextChanged, BasicLabel565.TextChanged, BasicLabel564.TextChanged, BasicLabel535.TextChanged, BasicLabel534.TextChanged, BasicLabel537.TextChanged, BasicLabel536.TextChanged, BasicLabel539.TextChanged, BasicLabel538.TextChanged, BasicLabel541.TextChanged, BasicLabel540.TextChanged, BasicLabel543.TextChanged, BasicLabel542.TextChanged, BasicLabel545.TextChanged, BasicLabel544.TextChanged, BasicLabel547.TextChanged, BasicLabel546.TextChanged, BasicLabel549.TextChanged, BasicLabel548.TextChanged, BasicLabel519.TextChanged, BasicLabel518.TextChanged, BasicLabel521.TextChanged, BasicLabel520.TextChanged, BasicLabel523.TextChanged, BasicLabel522.TextChanged, BasicLabel525.TextChanged, BasicLabel524.TextChanged, BasicLabel527.TextChanged, BasicLabel526.TextChanged, BasicLabel529.TextChanged, BasicLabel528.TextChanged, BasicLabel531.TextChanged, BasicLabel530.TextChanged, BasicLabel533.TextChanged, BasicLabel532.TextChanged, BasicLabel501.TextChanged, BasicLabel500.TextChanged, BasicLabel503.TextChanged, BasicLabel502.TextChanged, BasicLabel505.TextChanged, BasicLabel504.TextChanged, BasicLabel507.TextChanged, BasicLabel506.TextChanged, BasicLabel509.TextChanged, BasicLabel508.TextChanged, BasicLabel511.TextChanged, BasicLabel510.TextChanged, BasicLabel513.TextChanged, BasicLabel512.TextChanged, BasicLabel515.TextChanged, BasicLabel514.TextChanged
    End Sub
    Private Sub OnBasicLabelClick(ByVal sender As Object, ByVal e As EventArgs) Handles BasicLabel180.TextChanged, BasicLabel181.TextChanged
        Dim lbl As AdvancedHMIControls.BasicLabel = DirectCast(sender, AdvancedHMIControls.BasicLabel)

    End Sub

    Private Sub OnPageSelected(ByVal sender As Object, ByVal e As EventArgs) Handles Button412.Click, Button408.Click, Button411.Click, Button401.Click, Button414.Click, Button413.Click, Button410.Click, Button402.Click, Button400.Click, Button409.Click, Button407.Click, Button404.Click, Button406.Click, Button405.Click, Button403.Click
        ' Every control in panlDI_AI is reset to silver and then the clicked one is set to green,
        ' so exactly one page button looks selected.
        For Each item As Control In panlDI_AI.Controls

            item.BackColor = Color.Silver
        Next
        DirectCast(sender, Control).BackColor = Color.Green
        Dim FileName As Button = DirectCast(sender, Button)
        ' Makes all 112 channel panels visible again, in case any were hidden earlier.
        VisibleSmallPanel()
        ResetTabel()
        ' The shared lists are emptied before setPLCAddressForEachPage runs, because Address only
        ' appends. Without this, the new page's addresses would pile onto the previous page's.
        _enValues.Clear()
        _invValues.Clear()
        _channelAddresses.Clear()
        _channelCodes.Clear()
        radioButom()
        upDateEachPage(FileName.Text)
        SelectPage(FileName.Text, _statusText2)
        ' _statusText2 decides whether the DI bases (bit and word) or the single non-DI base are
        ' used.
        Call setPLCAddressForEachPage(FileName.Text, _statusText2)
    End Sub

    ''' <summary>
    ''' Handles both mode buttons. The clicked button's Text becomes _statusText2, and the grid, the
    ''' page buttons and the address lists are then rebuilt for page 0 of that mode.
    ''' </summary>
    Private Sub OnModeSelected(ByVal sender As Object, ByVal e As EventArgs) Handles btnDI.Click, btnAI.Click
        For Each item As Control In PanlAI_DI.Controls

            item.BackColor = Color.Silver
        Next
        DirectCast(sender, Control).BackColor = Color.Green

        Dim AIDI As Button = DirectCast(sender, Button)
        _statusText2 = AIDI.Text
        panlDI_AI.Visible = True
        radioButom()

        _enValues.Clear()
        _invValues.Clear()
        ' The two branches run the same steps and differ only in PanelInv being shown for DI and
        ' hidden otherwise.
        If _statusText2 = "DI" Then
            ResetTabel()
            PanelEn.Visible = True
            PanelDis.Visible = True
            PanelInv.Visible = True
            PanlDI.Visible = True
            HidePageButtons()
            Dim col As Integer = 0

            ' With col 0 the labels read 0 to 111, below both the DI limit (623) and the AI limit
            ' (1199), so SetPageLabels hides no panel here.
            SetPageLabels(col, _statusText2)
            ' Marks Button400 as selected, to match page 0 being the page that is loaded below.
            ResetButtonColors()

            VisibleSmallPanel()
            ' Besides toggling the btnInv buttons, this shows the page buttons for the mode.
            ' HidePageButtons ran first, so only that mode's count ends up visible.
            btnInvsVisible(_statusText2)

            _channelAddresses.Clear()
            _channelCodes.Clear()
            radioButom()
            ' Loads the first page, index 0, so the address lists start at the base registers
            ' themselves.
            SelectPage(FileName30Interval, _statusText2)
            Call setPLCAddressForEachPage(FileName30Interval, _statusText2)
        Else
            ResetTabel()
            PanelEn.Visible = True
            PanelDis.Visible = True
            PanelInv.Visible = False
            PanlDI.Visible = True
            HidePageButtons()
            Dim col As Integer = 0

            SetPageLabels(col, _statusText2)
            ResetButtonColors()

            VisibleSmallPanel()
            btnInvsVisible(_statusText2)

            _channelAddresses.Clear()
            _channelCodes.Clear()
            radioButom()
            SelectPage(FileName30Interval, _statusText2)
            Call setPLCAddressForEachPage(FileName30Interval, _statusText2)
        End If

    End Sub

    ''' <summary>
    ''' Shows as many page buttons as a 112-channel page needs for the mode's highest channel. Where
    ''' values other than "DI" or "AI" show none. The button array is never resized, so the page
    ''' count must not exceed 15.
    ''' </summary>
    Private Sub ShowPageButtons(ByRef Where As String)
        Dim ArAIDI() As Button = New Button() _
                     {Button400, Button401, Button402, Button403, Button404,
                      Button405, Button406, Button407, Button408, Button409,
                      Button410, Button411, Button412, Button413, Button414}
        Dim DIMaxAddress As Integer = 623
        Dim AIMaxAddress As Integer = 1199
        If Where = "DI" Then
            ' CInt rounds 623 / 112 = 5.5625 to 6, so Button400 to Button405 are shown. Six pages
            ' of 112 cover channels 0 to 671, which includes 623.
            For i = 0 To CInt(DIMaxAddress / 112) - 1
                ArAIDI(i).Visible = True
            Next
        ElseIf Where = "AI" Then
            ' CInt rounds 1199 / 112 = 10.705 to 11, so Button400 to Button410 are shown, matching
            ' the eleven page keys handled in setPLCAddressForEachPage.
            For i = 0 To CInt(AIMaxAddress / 112) - 1
                ArAIDI(i).Visible = True
            Next
        End If
    End Sub
    ''' <summary>
    ''' Hides all fifteen page buttons so that a following ShowPageButtons call leaves only the
    ''' current mode's pages visible.
    ''' </summary>
    Private Sub HidePageButtons()
        Dim ArAIDI() As Button = New Button() _
                    {Button400, Button401, Button402, Button403, Button404,
                     Button405, Button406, Button407, Button408, Button409,
                     Button410, Button411, Button412, Button413, Button414}
        For i = 0 To ArAIDI.Length - 1
            ArAIDI(i).Visible = False
        Next
    End Sub

    ''' <summary>
    ''' Shows the 112 btnInv buttons in DI mode and hides them in any other mode. Any Where that is
    ''' not "DI" is treated as "AI" when the page buttons are shown.
    ''' </summary>
    Public Sub btnInvsVisible(ByVal Where As String)
        Dim myBasicbtnArray() As Button = New Button() _
                    {btnInv1, btnInv2, btnInv3, btnInv4, btnInv5, btnInv6,
                    btnInv7, btnInv14, btnInv8, btnInv9, btnInv10, btnInv11, btnInv12, btnInv13,
                    btnInv15, btnInv16,
                    btnInv17, btnInv18,
                    btnInv19, btnInv20,
                    btnInv21, btnInv22,
                    btnInv23, btnInv24,
                    btnInv25, btnInv26,
                    btnInv27, btnInv28,
                    btnInv29, btnInv30,
                    btnInv31, btnInv32,
                    btnInv33, btnInv34,
                    btnInv35, btnInv36,
                    btnInv37, btnInv38,
                    btnInv39, btnInv40,
                    btnInv41, btnInv42,
                    btnInv43, btnInv44,
                    btnInv45, btnInv46,
                    btnInv47, btnInv48,
                    btnInv49, btnInv50,
                    btnInv51, btnInv52,
                    btnInv53, btnInv54,
                    btnInv55, btnInv56,
                    btnInv57, btnInv58,
                    btnInv59, btnInv60,
                    btnInv61, btnInv62,
                    btnInv63, btnInv64,
                     btnInv65, btnInv66,
                    btnInv67, btnInv68,
                    btnInv69, btnInv70,
                    btnInv71, btnInv72,
                    btnInv73, btnInv74,
                    btnInv75, btnInv76,
                     btnInv77, btnInv78,
                    btnInv79, btnInv80,
                    btnInv81, btnInv82,
                    btnInv83, btnInv84,
                    btnInv85, btnInv86,
                     btnInv87, btnInv88,
                    btnInv89, btnInv90,
                    btnInv91, btnInv92,
                    btnInv93, btnInv94,
                    btnInv95, btnInv96,
                     btnInv97, btnInv98,
                    btnInv99, btnInv100,
                    btnInv101, btnInv102,
                    btnInv103, btnInv104,
                    btnInv105, btnInv106,
                    btnInv107, btnInv108,
                     btnInv109, btnInv110,
                    btnInv111, btnInv112}
        If Where = "DI" Then
            For i = 0 To myBasicbtnArray.Length - 1
                myBasicbtnArray(i).Visible = True
            Next
            ShowPageButtons("DI")
        Else
            For i = 0 To myBasicbtnArray.Length - 1
                myBasicbtnArray(i).Visible = False
            Next
            ShowPageButtons("AI")
        End If

    End Sub

    ''' <summary>
    ''' Shows all 112 channel panels. SetPageLabels only ever hides panels, so this is what brings
    ''' them back.
    ''' </summary>
    Public Sub VisibleSmallPanel()
        Dim myBasicPanelArray() As Panel = New Panel() _
                 {
                 Panel800, Panel801, Panel802, Panel803, Panel804, Panel805,
                 Panel806, Panel807, Panel808, Panel809, Panel810, Panel811,
                 Panel812, Panel813, Panel814, Panel815, Panel816, Panel817,
                 Panel818, Panel819, Panel820, Panel821, Panel822, Panel823,
                 Panel824, Panel825, Panel826, Panel827, Panel828, Panel829,
                 Panel830, Panel831, Panel832, Panel833, Panel834, Panel835,
                 Panel836, Panel837, Panel838, Panel839, Panel840, Panel841,
                 Panel842, Panel843, Panel844, Panel845, Panel846, Panel847,
                 Panel848, Panel849, Panel850, Panel851, Panel852, Panel853,
                 Panel854, Panel855, Panel856, Panel857, Panel858, Panel859,
                 Panel860, Panel861, Panel862, Panel863, Panel864, Panel865,
                 Panel866, Panel867, Panel868, Panel869, Panel870, Panel871,
                 Panel872, Panel873, Panel874, Panel875, Panel876, Panel877,
                 Panel878, Panel879, Panel880, Panel881, Panel882, Panel883,
                 Panel884, Panel885, Panel886, Panel887, Panel888, Panel889,
                 Panel890, Panel891, Panel892, Panel893, Panel894, Panel895,
                 Panel896, Panel897, Panel898, Panel899, Panel900, Panel901,
                 Panel902, Panel903, Panel904, Panel905, Panel906, Panel907,
                 Panel908, Panel909, Panel910, Panel911
                 }
        For i = 0 To myBasicPanelArray.Length - 1
            myBasicPanelArray(i).Visible = True
        Next
    End Sub

    ''' <summary>
    ''' Numbers the 112 channel labels for page col as col × 112 + i. It hides the panel in the same
    ''' position when that number passes the mode's last channel. col and where are read only,
    ''' despite ByRef. For a where other than "DI" or "AI", the labels become visible but keep their
    ''' old text.
    ''' </summary>
    Private Sub SetPageLabels(ByRef col As Integer, ByRef where As String)
        Dim myBasicIDLabelArray() As Label = New Label() _
                 {
                 Label600, Label601, Label602, Label603, Label604, Label605,
                 Label606, Label607, Label608, Label609, Label610, Label611,
                 Label612, Label613, Label614, Label615, Label616, Label617,
                 Label618, Label619, Label620, Label621, Label622, Label623,
                 Label624, Label625, Label626, Label627, Label628, Label629,
                 Label630, Label631, Label632, Label633, Label634, Label635,
                 Label636, Label637, Label638, Label639, Label640, Label641,
                 Label642, Label643, Label644, Label645, Label646, Label647,
                 Label648, Label649, Label650, Label651, Label652, Label653,
                 Label654, Label655, Label656, Label657, Label658, Label659,
                 Label660, Label661, Label662, Label663, Label664, Label665,
                 Label666, Label667, Label668, Label669, Label670, Label671,
                 Label672, Label673, Label674, Label675, Label676, Label677,
                 Label678, Label679, Label680, Label681, Label682, Label683,
                 Label684, Label685, Label686, Label687, Label688, Label689,
                 Label690, Label691, Label692, Label693, Label694, Label695,
                 Label696, Label697, Label698, Label699, Label700, Label701,
                 Label702, Label703, Label704, Label705, Label706, Label707,
                 Label708, Label709, Label710, Label711
                 }

        Dim myBasicPanelArray() As Panel = New Panel() _
                         {
                         Panel800, Panel801, Panel802, Panel803, Panel804, Panel805,
                         Panel806, Panel807, Panel808, Panel809, Panel810, Panel811,
                         Panel812, Panel813, Panel814, Panel815, Panel816, Panel817,
                         Panel818, Panel819, Panel820, Panel821, Panel822, Panel823,
                         Panel824, Panel825, Panel826, Panel827, Panel828, Panel829,
                         Panel830, Panel831, Panel832, Panel833, Panel834, Panel835,
                         Panel836, Panel837, Panel838, Panel839, Panel840, Panel841,
                         Panel842, Panel843, Panel844, Panel845, Panel846, Panel847,
                         Panel848, Panel849, Panel850, Panel851, Panel852, Panel853,
                         Panel854, Panel855, Panel856, Panel857, Panel858, Panel859,
                         Panel860, Panel861, Panel862, Panel863, Panel864, Panel865,
                         Panel866, Panel867, Panel868, Panel869, Panel870, Panel871,
                         Panel872, Panel873, Panel874, Panel875, Panel876, Panel877,
                         Panel878, Panel879, Panel880, Panel881, Panel882, Panel883,
                         Panel884, Panel885, Panel886, Panel887, Panel888, Panel889,
                         Panel890, Panel891, Panel892, Panel893, Panel894, Panel895,
                         Panel896, Panel897, Panel898, Panel899, Panel900, Panel901,
                         Panel902, Panel903, Panel904, Panel905, Panel906, Panel907,
                         Panel908, Panel909, Panel910, Panel911
                         }
        Dim addres As Integer
        Dim Address As Integer
        For i = 0 To myBasicIDLabelArray.Length - 1
            myBasicIDLabelArray(i).Visible = True
        Next
        If where = "DI" Then

            ' Example for DI page 5: the labels run 560 to 671, channel 624 falls at i = 64, so
            ' panels 64 to 111 (48 of them) are hidden.
            addres = col * 112
            For i = 0 To myBasicIDLabelArray.Length - 1
                Address = addres + i
                myBasicIDLabelArray(i).Text = Address.ToString
                If Address > 623 Then
                    myBasicPanelArray(i).Visible = False
                End If
            Next

        ElseIf where = "AI" Then

            ' Example for AI page 10: the labels run 1120 to 1231, channel 1200 falls at i = 80,
            ' so panels 80 to 111 are hidden.
            addres = col * 112
            For i = 0 To myBasicIDLabelArray.Length - 1
                Address = addres + i
                myBasicIDLabelArray(i).Text = Address.ToString
                If Address > 1199 Then
                    myBasicPanelArray(i).Visible = False
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Greys all fifteen page buttons and then marks the first one green as the selected page.
    ''' </summary>
    Private Sub ResetButtonColors()
        Dim ArAIDI() As Button = New Button() _
                    {Button400, Button401, Button402, Button403, Button404,
                     Button405, Button406, Button407, Button408, Button409,
                     Button410, Button411, Button412, Button413, Button414}
        For i = 0 To ArAIDI.Length - 1
            ArAIDI(i).BackColor = Color.Silver
        Next
        ArAIDI(0).BackColor = Color.Green
    End Sub

    ''' <summary>
    ''' The serial pages: each button opens its page, which reaches the RTU through its own driver.
    ''' </summary>
    Private Sub OnPanel2ButtonClick(sender As Object, e As EventArgs) Handles btnDigitalInput.Click, btnDigitalOutput.Click, btnAnalogInput.Click
        ' Only Panel2's controls are reset, so the highlight here is independent of the mode and
        ' page highlights.
        For Each ctrl As Control In Panel2.Controls
            ctrl.BackColor = Color.Silver
        Next
        CType(sender, Control).BackColor = Color.Green
        ' The dispatch uses the control's Name, so renaming one of these buttons makes its click
        ' change only the colours and open nothing.
        Select Case CType(sender, Button).Name
            Case "btnDigitalInput"
                ' Each click creates and shows a new, non-modal instance, so repeated clicks open
                ' more windows.
                Dim frm As New frmDigitalInput
                frm.SetingOrMainForm = "MainFrom"
                frm.Show()
            Case "btnDigitalOutput"
                Dim frm As New frmDigitalOutput
                frm.SetingOrMainForm = "settingForm"
                frm.Show()
            Case "btnAnalogInput"
                Dim frm As New frmAnalogInput
                ' Each of the three forms gets a different SetingOrMainForm value. This one comes
                ' from the string table rather than a literal.
                frm.SetingOrMainForm = StringTable.GetString(12548)
                frm.Show()
        End Select
    End Sub

End Class
