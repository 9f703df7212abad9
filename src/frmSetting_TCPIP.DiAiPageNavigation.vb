' Drives the DI/AI page of the TCP/IP settings form. A DI/AI button sets the mode in _statusText,
' resets the view and opens page one, and one of fifteen page buttons opens a later page in that
' mode. Each page shows 112 numbered item panels, hides the panels past the mode's last item (623
' or 1199), and shows only as many page buttons as the mode needs. Address appends the page's PLC
' registers to AddressList and ChannelIds and never clears them, so every caller clears both lists
' first. A separate method binds two keyboard-input and label pairs to a register pair chosen by
' slave number.
Imports System.Data.OleDb
Imports System.Math
Imports AdvancedHMIDrivers

Partial Public Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the text of the DI/AI button clicked last and is set only in OnPageButtonClick.
    ''' Page-button clicks pass it on as Where, so a page always opens in the mode chosen last.
    ''' Comparing it to LStrings.Inv chooses both the register bases in Address and whether PanelInv
    ''' is shown.
    ''' </summary>
    Private _statusText As String
    ''' <summary>
    ''' Never set; Address appends _pageStride2 (7) consecutive registers per page.
    ''' </summary>
    Private CountOfRealAdd As Integer


    ' Form For write Add/Value 
    ' Set Addresses For Write Value
    ''' <summary>
    ''' Set Plc Address For Each Setting Panel
    ''' </summary>
    ''' <param name="numberOfSlave"></param>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> Public Sub SetLabelsAndTextBoxsForOtherPanel(ByRef numberOfSlave As Integer)
        ' The label text shows the slave number counting from one, so numberOfSlave 17 is shown as
        ' 18. The parameter is ByRef but is only read here.
        lblDIStartMappingAddress.Text = LStrings.Selected & (numberOfSlave + 1).ToString() & LStrings.FirstSlave
        lblAIStartMappingAddress.Text = LStrings.Selected & (numberOfSlave + 1).ToString() & LStrings.LastSlave

        ' Each case from 17 to 26 binds the two controls to a consecutive register pair starting
        ' at 41858 + 2 * (numberOfSlave - 17). For example, 20 gives 41858 + 6 = 41864 and 41865.
        ' Any other value leaves both controls on the addresses they already had.
        Select Case numberOfSlave
            Case 17
                ' The write address of each KeyboardInput and the read address of its BasicLabel
                ' are set to the same register, so the label displays the register that the input
                ' writes.
                KeyboardInput180.PLCAddressWriteValue.PLCAddress = 41858
                BasicLabel180.PLCAddressValue = 41858
                KeyboardInput181.PLCAddressWriteValue.PLCAddress = 41859
                BasicLabel181.PLCAddressValue = 41859


            ' Case 18 gives 41858 + 2 = 41860 and 41861.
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


            ' Case 21 gives 41858 + 8 = 41866 and 41867.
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

            ' Case 26 is the last one mapped: 41858 + 18 = 41876 and 41877.
            Case 26
                KeyboardInput180.PLCAddressWriteValue.PLCAddress = 41876
                BasicLabel180.PLCAddressValue = 41876
                KeyboardInput181.PLCAddressWriteValue.PLCAddress = 41877
                BasicLabel181.PLCAddressValue = 41877

        End Select
    End Sub

    'ClearValueText
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> Private Sub OnPlaceholderClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BasicLabel500.TextChanged,
                                                                                                            BasicLabel532.TextChanged,
                                                                                                            BasicLabel501.TextChanged,
                                                                                                            BasicLabel533.TextChanged,
                                                                                                            BasicLabel502.TextChanged,
                                                                                                            BasicLabel534.TextChanged,
                                                                                                            BasicLabel503.TextChanged,
                                                                                                            BasicLabel535.TextChanged,
                                                                                                            BasicLabel536.TextChanged,
                                                                                                            BasicLabel504.TextChanged,
                                                                                                            BasicLabel505.TextChanged,
                                                                                                            BasicLabel537.TextChanged,
                                                                                                            BasicLabel538.TextChanged,
                                                                                                            BasicLabel506.TextChanged,
                                                                                                            BasicLabel507.TextChanged,
                                                                                                            BasicLabel539.TextChanged,
                                                                                                            BasicLabel540.TextChanged,
                                                                                                            BasicLabel508.TextChanged,
                                                                                                            BasicLabel509.TextChanged,
                                                                                                            BasicLabel541.TextChanged,
                                                                                                            BasicLabel542.TextChanged,
                                                                                                            BasicLabel510.TextChanged,
                                                                                                            BasicLabel511.TextChanged,
                                                                                                            BasicLabel543.TextChanged,
                                                                                                            BasicLabel544.TextChanged,
                                                                                                            BasicLabel512.TextChanged,
                                                                                                            BasicLabel513.TextChanged,
                                                                                                            BasicLabel514.TextChanged,
                                                                                                            BasicLabel545.TextChanged,
                                                                                                            BasicLabel546.TextChanged,
                                                                                                            BasicLabel515.TextChanged,
                                                                                                            BasicLabel516.TextChanged,
                                                                                                            BasicLabel517.TextChanged,
                                                                                                            BasicLabel548.TextChanged,
                                                                                                            BasicLabel547.TextChanged,
                                                                                                            BasicLabel549.TextChanged,
                                                                                                            BasicLabel550.TextChanged,
                                                                                                            BasicLabel551.TextChanged,
                                                                                                            BasicLabel552.TextChanged,
                                                                                                            BasicLabel553.TextChanged,
                                                                                                            BasicLabel554.TextChanged,
                                                                                                            BasicLabel555.TextChanged,
                                                                                                            BasicLabel556.TextChanged,
                                                                                                            BasicLabel557.TextChanged,
                                                                                                            BasicLabel558.TextChanged,
                                                                                                            BasicLabel559.TextChanged,
                                                                                                            BasicLabel560.TextChanged,
                                                                                                            BasicLabel561.TextChanged,
                                                                                                            BasicLabel562.TextChanged,
                                                                                                            BasicLabel563.TextChanged,
                                                                                                            BasicLabel565.TextChanged,
                                                                                                            BasicLabel564.TextChanged,
                                                                                                            BasicLabel518.TextChanged,
                                                                                                            BasicLabel519.TextChanged,
                                                                                                            BasicLabel520.TextChanged,
                                                                                                            BasicLabel521.TextChanged,
                                                                                                            BasicLabel522.TextChanged,
                                                                                                            BasicLabel523.TextChanged,
                                                                                                            BasicLabel524.TextChanged,
                                                                                                            BasicLabel525.TextChanged,
                                                                                                            BasicLabel526.TextChanged,
                                                                                                            BasicLabel527.TextChanged,
                                                                                                            BasicLabel528.TextChanged,
                                                                                                            BasicLabel529.TextChanged,
                                                                                                            BasicLabel530.TextChanged,
                                                                                                            BasicLabel531.TextChanged


    End Sub

    ''' <summary>
    ''' Handles text changes of BasicLabel180 and BasicLabel181, the two labels that
    ''' SetLabelsAndTextBoxsForOtherPanel binds to slave registers.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> Private Sub OnLabelClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BasicLabel180.TextChanged, BasicLabel181.TextChanged


        Dim dd As AdvancedHMIControls.BasicLabel = CType(sender, AdvancedHMIControls.BasicLabel)


    End Sub

    ''' <summary>
    ''' Clear All Boxes Text That View Value .
    ''' </summary>
    ''' <remarks></remarks>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> Public Sub ClearLabels()

        ' The array holds 68 labels: the 66 value labels BasicLabel500 to BasicLabel565, plus
        ' BasicLabel180 and BasicLabel181 from the slave section.
        Dim mls() As AdvancedHMIControls.BasicLabel = New AdvancedHMIControls.BasicLabel() {BasicLabel500, BasicLabel501, BasicLabel502, BasicLabel503, BasicLabel504, BasicLabel505, BasicLabel506, BasicLabel507, BasicLabel508, BasicLabel509, BasicLabel510, BasicLabel511, BasicLabel512, BasicLabel513, BasicLabel514, BasicLabel515, BasicLabel516, BasicLabel517, BasicLabel518, BasicLabel519, BasicLabel520, BasicLabel521, BasicLabel522, BasicLabel523, BasicLabel524, BasicLabel525, BasicLabel526, BasicLabel527, BasicLabel528, BasicLabel529, BasicLabel530, BasicLabel531, BasicLabel532, BasicLabel533, BasicLabel534, BasicLabel535, BasicLabel536, BasicLabel537, BasicLabel538, BasicLabel539, BasicLabel540, BasicLabel541, BasicLabel542, BasicLabel543, BasicLabel544, BasicLabel545, BasicLabel546, BasicLabel547, BasicLabel548, BasicLabel549, BasicLabel550, BasicLabel551, BasicLabel552, BasicLabel553, BasicLabel554, BasicLabel555, BasicLabel556, BasicLabel557, BasicLabel558, BasicLabel559, BasicLabel560, BasicLabel561, BasicLabel562, BasicLabel563, BasicLabel564, BasicLabel565, BasicLabel180, BasicLabel181}

        ' Each label is given an empty Value, so no reading from an earlier page or slave stays on
        ' screen.
        For i As Integer = 0 To mls.Length - 1
            mls(i).Value = ""

        Next


    End Sub

    ''' <summary>
    ''' Click Of Main Buttons INV1,INV2,...,PressError,...,Add
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> Private Sub OnPanelButtonClick2(sender As System.Object, e As System.EventArgs) Handles Button400.Click,
                                                                                                    Button401.Click,
                                                                                                    Button402.Click,
                                                                                                    Button403.Click,
                                                                                                    Button404.Click,
                                                                                                    Button405.Click,
                                                                                                    Button406.Click,
                                                                                                    Button407.Click,
                                                                                                    Button408.Click,
                                                                                                    Button409.Click,
                                                                                                    Button410.Click,
                                                                                                    Button411.Click,
                                                                                                    Button412.Click,
                                                                                                    Button413.Click,
                                                                                                    Button414.Click

        ' Every control inside panlDI_AI is painted silver, not only the page buttons, and then
        ' only the clicked button is painted green. This marks the page that is open.
        For Each ctrl As Control In panlDI_AI.Controls
            ctrl.BackColor = Color.Silver
        Next

        CType(sender, Control).BackColor = Color.Green

        Dim btnClick As Button
        btnClick = CType(sender, Button)
        ' VisibleSmallPanel makes all 112 item panels visible again. Without it, panels that
        ' UpdateLabelNumbers hid for a shorter last page would stay hidden on this page.
        VisibleSmallPanel()
        ResetTabel()
        ' The value lists and both address lists are cleared before the page is rebuilt. Address
        ' only appends, so without the clear the previous page's registers would stay in front of
        ' the new ones.
        _inputValues.Clear()
        _allowedValues.Clear()
        AddressList.Clear()
        ChannelIds.Clear()
        radioButom()

        ' upDateEachPage is given the clicked button's text, which is the page name.
        upDateEachPage(btnClick.Text)


        ' The page name and the current mode from _statusText are passed on together, so the same
        ' page button shows a different page in each mode.
        ShowPage(btnClick.Text, _statusText)


        ' This runs last, after the lists were cleared, so AddressList and ChannelIds hold only
        ' this page's registers. A page name other than INV1 to INV11 adds no registers.
        setPLCAddressForEachPage(btnClick.Text, _statusText)


    End Sub
    ''' <summary>
    ''' Click Of DI/AI
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> Private Sub OnPageButtonClick(sender As System.Object, e As System.EventArgs) Handles btnAI.Click,
                                                                                               btnDI.Click

        ' Every control inside PanlAI_DI is painted silver, and then only the clicked DI or AI
        ' button is painted green.
        For Each ctrl As Control In PanlAI_DI.Controls
            ctrl.BackColor = Color.Silver
        Next


        CType(sender, Control).BackColor = Color.Green


        Dim btnClick As Button
        btnClick = CType(sender, Button)


        ' The button text becomes the mode used by every later page click, until another DI/AI
        ' button is clicked.
        _statusText = btnClick.Text
        panlDI_AI.Visible = True
        radioButom()

        ' The value lists are cleared before the branch. Both branches also clear AddressList and
        ' ChannelIds before page one is opened.
        _inputValues.Clear()
        _allowedValues.Clear()

        ' The two branches differ only in whether PanelInv is shown. Everything after that resets
        ' the view and opens page INV1 in the new mode.
        If _statusText = LStrings.Inv Then
            ResetTabel()
            PanelEn.Visible = True
            PanelDis.Visible = True
            PanelInv.Visible = True
            PanlDI.Visible = True
            ' All fifteen page buttons are hidden first, and btnInvsVisible then shows only the
            ' count this mode needs. Without hiding them first, the extra buttons from the AI mode
            ' (eleven) would stay visible in the DI mode (six).
            HideAllPageButtons()
            ' Numbers the panels for page 0 (0 to 111). No number there exceeds 623 or 1199, so no
            ' panel is hidden, and calling VisibleSmallPanel afterwards does not undo anything.
            UpdateLabelNumbers(0, _statusText)
            ' The first page button is highlighted because this branch opens page INV1.
            ResetButtonColors()
            VisibleSmallPanel()
            btnInvsVisible(_statusText)
            AddressList.Clear()
            ChannelIds.Clear()
            radioButom()


            Dim btnClick2 As String
            btnClick2 = LStrings.INV1
            ShowPage(btnClick2, _statusText)

            ' Fills AddressList, and in the Inv mode also ChannelIds, with the registers of page
            ' 0.
            setPLCAddressForEachPage(LStrings.INV1, _statusText)

        Else
            ResetTabel()
            PanelEn.Visible = True
            PanelDis.Visible = True
            ' Outside the Inv mode PanelInv is hidden, while the other setup steps match the Inv
            ' branch.
            PanelInv.Visible = False
            PanlDI.Visible = True
            HideAllPageButtons()
            UpdateLabelNumbers(0, _statusText)
            ResetButtonColors()
            VisibleSmallPanel()
            ' Any mode other than LStrings.Inv goes through the PresError case inside
            ' btnInvsVisible, so this branch shows eleven page buttons.
            btnInvsVisible(_statusText)
            AddressList.Clear()
            ChannelIds.Clear()
            radioButom()


            Dim btnClick2 As String
            btnClick2 = LStrings.INV1
            ShowPage(btnClick2, _statusText)

            ' Page INV1 maps to page number 0, so Address appends the registers that start at the
            ' Pressing base, 40164.
            setPLCAddressForEachPage(LStrings.INV1, _statusText)

        End If


    End Sub


    '********************************************************************************************************
    '                                  PLC Addreses
    '********************************************************************************************************
    ''' <summary>
    ''' Compute Address  
    ''' </summary>
    ''' <param name="NumberOfPage"></param>
    ''' <param name="Where"></param>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> Public Sub Address(ByVal NumberOfPage As Integer, ByVal Where As String)

        ' The three base registers are 39 apart: 40086, 40125 and 40164. Page n starts at base +
        ' _pageStride * n, and the loop covers _pageStride2 registers from there.
        Dim StartAddressInv As Integer
        Dim StartAddressPressError As Integer
        Dim StartAddressPressting As Integer
        ' Start Address INV
        StartAddressInv = 40086
        ' Start Address PressError(only For ErrorDisplay)
        StartAddressPressError = 40125
        ' Start Address Pressing
        StartAddressPressting = 40164

        ' Appends _pageStride2 registers and never clears. Calling Address twice without clearing
        ' the lists in between leaves both pages' registers in them.
        For i As Integer = 0 To _pageStride2 - 1
            ' In the Inv mode each step adds one register to AddressList and the matching
            ' PressError register to ChannelIds. In any other mode ChannelIds is left unchanged
            ' and AddressList gets Pressing registers.
            If Where = LStrings.Inv Then

                'Add Inv 
                AddressList.Add(StartAddressInv + _pageStride * NumberOfPage + i)
                'Add PressError
                ChannelIds.Add(StartAddressPressError + _pageStride * NumberOfPage + i)
            Else
                ' For example, page 2 at step i = 0 adds 40164 + 2 * _pageStride.
                AddressList.Add(StartAddressPressting + _pageStride * NumberOfPage + i)
            End If


        Next
    End Sub

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> Public Sub setPLCAddressForEachPage(ByVal page As String, ByVal Where As String)


        ' Maps the page names INV1 to INV11 to page numbers 0 to 10. Page buttons beyond eleven,
        ' or any other text, match no case and add no registers.
        Select Case page
            Case LStrings.INV1
                Address(0, Where)
            Case LStrings.INV2
                Address(1, Where)
            Case LStrings.INV3
                Address(2, Where)

            Case LStrings.INV4
                Address(3, Where)
            Case LStrings.INV5
                Address(4, Where)

            Case LStrings.INV6
                Address(5, Where)

            Case LStrings.INV7
                Address(6, Where)

            Case LStrings.INV8
                Address(7, Where)

            Case LStrings.INV9
                Address(8, Where)

            Case LStrings.INV10
                Address(9, Where)

            Case LStrings.INV11
                Address(10, Where)


        End Select




    End Sub

    ''' <summary>
    ''' Show The Page Buttons Needed For Inv Or PressError
    ''' </summary>
    ''' <param name="Where"></param>
    ''' <remarks></remarks>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> Private Sub SetButtonVisibility(ByRef Where As String)
        ' The fifteen page buttons are listed in order, so the first N of them are the ones shown.
        Dim allButton() As Button = New Button() {Button400, Button401, Button402, Button403, Button404, Button405, Button406, Button407, Button408, Button409, Button410, Button411, Button412, Button413, Button414}
        Dim lastNumberInv As Integer
        Dim lastNumberPressError As Integer
        ' These are the highest item numbers for each mode, and UpdateLabelNumbers uses the same
        ' limits. With 112 items on each page, the button count is the limit divided by 112.
        lastNumberInv = 623
        lastNumberPressError = 1199
        Select Case Where
            Case LStrings.Inv
                ' CInt(623 / 112) = CInt(5.5625) = 6, so Button400 to Button405 are shown. These
                ' six pages hold items 0 to 671, which covers 0 to 623. The Double loop variable
                ' is converted back with CInt for indexing.
                For i As Double = 0 To CInt(lastNumberInv / 112) - 1
                    allButton(CInt(i)).Visible = True
                Next
            Case LStrings.PresError
                ' CInt(1199 / 112) = CInt(10.705) = 11, so Button400 to Button410 are shown. These
                ' eleven pages hold items 0 to 1231, which covers 0 to 1199.
                For i As Double = 0 To CInt(lastNumberPressError / 112) - 1
                    allButton(CInt(i)).Visible = True
                Next

        End Select
    End Sub

    'Hide Buttons in PanelNumberOfINV Or PressError
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> Private Sub HideAllPageButtons()
        ' Hides every page button so that SetButtonVisibility can then show only the ones a mode
        ' needs.
        Dim allButton() As Button = New Button() {Button400, Button401, Button402, Button403, Button404, Button405, Button406, Button407, Button408, Button409, Button410, Button411, Button412, Button413, Button414}
        For i As Double = 0 To allButton.Length - 1
            allButton(CInt(i)).Visible = False
        Next
    End Sub

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> Public Sub btnInvsVisible(ByVal Where As String)

        ' The 112 item buttons are not stored in name order: index 7 holds btnInv14 and btnInv8 to
        ' btnInv13 follow it. Each branch below gives every element the same visibility, so this
        ' order has no effect here.
        Dim AllButtons(111) As Button

        AllButtons(0) = btnInv1
        AllButtons(1) = btnInv2
        AllButtons(2) = btnInv3
        AllButtons(3) = btnInv4
        AllButtons(4) = btnInv5
        AllButtons(5) = btnInv6
        AllButtons(6) = btnInv7
        AllButtons(7) = btnInv14
        AllButtons(8) = btnInv8
        AllButtons(9) = btnInv9
        AllButtons(10) = btnInv10
        AllButtons(11) = btnInv11
        AllButtons(12) = btnInv12
        AllButtons(13) = btnInv13
        AllButtons(14) = btnInv15
        AllButtons(15) = btnInv16
        AllButtons(16) = btnInv17
        AllButtons(17) = btnInv18
        AllButtons(18) = btnInv19
        AllButtons(19) = btnInv20
        AllButtons(20) = btnInv21
        AllButtons(21) = btnInv22
        AllButtons(22) = btnInv23
        AllButtons(23) = btnInv24
        AllButtons(24) = btnInv25
        AllButtons(25) = btnInv26
        AllButtons(26) = btnInv27
        AllButtons(27) = btnInv28
        AllButtons(28) = btnInv29
        AllButtons(29) = btnInv30
        AllButtons(30) = btnInv31
        AllButtons(31) = btnInv32
        AllButtons(32) = btnInv33
        AllButtons(33) = btnInv34
        AllButtons(34) = btnInv35
        AllButtons(35) = btnInv36
        AllButtons(36) = btnInv37
        AllButtons(37) = btnInv38
        AllButtons(38) = btnInv39
        AllButtons(39) = btnInv40
        AllButtons(40) = btnInv41
        AllButtons(41) = btnInv42
        AllButtons(42) = btnInv43
        AllButtons(43) = btnInv44
        AllButtons(44) = btnInv45
        AllButtons(45) = btnInv46
        AllButtons(46) = btnInv47
        AllButtons(47) = btnInv48
        AllButtons(48) = btnInv49
        AllButtons(49) = btnInv50
        AllButtons(50) = btnInv51
        AllButtons(51) = btnInv52
        AllButtons(52) = btnInv53
        AllButtons(53) = btnInv54
        AllButtons(54) = btnInv55
        AllButtons(55) = btnInv56
        AllButtons(56) = btnInv57
        AllButtons(57) = btnInv58
        AllButtons(58) = btnInv59
        AllButtons(59) = btnInv60
        AllButtons(60) = btnInv61
        AllButtons(61) = btnInv62
        AllButtons(62) = btnInv63
        AllButtons(63) = btnInv64
        AllButtons(64) = btnInv65
        AllButtons(65) = btnInv66
        AllButtons(66) = btnInv67
        AllButtons(67) = btnInv68
        AllButtons(68) = btnInv69
        AllButtons(69) = btnInv70
        AllButtons(70) = btnInv71
        AllButtons(71) = btnInv72
        AllButtons(72) = btnInv73
        AllButtons(73) = btnInv74
        AllButtons(74) = btnInv75
        AllButtons(75) = btnInv76
        AllButtons(76) = btnInv77
        AllButtons(77) = btnInv78
        AllButtons(78) = btnInv79
        AllButtons(79) = btnInv80
        AllButtons(80) = btnInv81
        AllButtons(81) = btnInv82
        AllButtons(82) = btnInv83
        AllButtons(83) = btnInv84
        AllButtons(84) = btnInv85
        AllButtons(85) = btnInv86
        AllButtons(86) = btnInv87
        AllButtons(87) = btnInv88
        AllButtons(88) = btnInv89
        AllButtons(89) = btnInv90
        AllButtons(90) = btnInv91
        AllButtons(91) = btnInv92
        AllButtons(92) = btnInv93
        AllButtons(93) = btnInv94
        AllButtons(94) = btnInv95
        AllButtons(95) = btnInv96
        AllButtons(96) = btnInv97
        AllButtons(97) = btnInv98
        AllButtons(98) = btnInv99
        AllButtons(99) = btnInv100
        AllButtons(100) = btnInv101
        AllButtons(101) = btnInv102
        AllButtons(102) = btnInv103
        AllButtons(103) = btnInv104
        AllButtons(104) = btnInv105
        AllButtons(105) = btnInv106
        AllButtons(106) = btnInv107
        AllButtons(107) = btnInv108
        AllButtons(108) = btnInv109
        AllButtons(109) = btnInv110
        AllButtons(110) = btnInv111
        AllButtons(111) = btnInv112

        ' The Inv mode shows all 112 item buttons and six page buttons. Every other value hides
        ' the item buttons and is given the PresError page count of eleven, whatever its text.
        Select Case Where
            Case LStrings.Inv

                For i As Integer = 0 To AllButtons.Length - 1
                    AllButtons(i).Visible = True
                Next

                SetButtonVisibility(LStrings.Inv)

            Case Else
                For i As Integer = 0 To AllButtons.Length - 1
                    AllButtons(i).Visible = False
                Next

                SetButtonVisibility(LStrings.PresError)

        End Select
    End Sub

    'Visible/UnVisible  Elemnets
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> Public Sub VisibleSmallPanel()
        ' Panel800 to Panel911 give 112 item panels, one for each item position on a page. Their
        ' indexes match those that UpdateLabelNumbers uses.
        Dim AllPanelsDI_AI(111) As Panel

        AllPanelsDI_AI(0) = Panel800
        AllPanelsDI_AI(1) = Panel801
        AllPanelsDI_AI(2) = Panel802
        AllPanelsDI_AI(3) = Panel803
        AllPanelsDI_AI(4) = Panel804
        AllPanelsDI_AI(5) = Panel805
        AllPanelsDI_AI(6) = Panel806
        AllPanelsDI_AI(7) = Panel807
        AllPanelsDI_AI(8) = Panel808
        AllPanelsDI_AI(9) = Panel809
        AllPanelsDI_AI(10) = Panel810

        AllPanelsDI_AI(11) = Panel811
        AllPanelsDI_AI(12) = Panel812
        AllPanelsDI_AI(13) = Panel813
        AllPanelsDI_AI(14) = Panel814
        AllPanelsDI_AI(15) = Panel815
        AllPanelsDI_AI(16) = Panel816
        AllPanelsDI_AI(17) = Panel817
        AllPanelsDI_AI(18) = Panel818
        AllPanelsDI_AI(19) = Panel819
        AllPanelsDI_AI(20) = Panel820
        AllPanelsDI_AI(21) = Panel821
        AllPanelsDI_AI(22) = Panel822
        AllPanelsDI_AI(23) = Panel823
        AllPanelsDI_AI(24) = Panel824
        AllPanelsDI_AI(25) = Panel825
        AllPanelsDI_AI(26) = Panel826
        AllPanelsDI_AI(27) = Panel827
        AllPanelsDI_AI(28) = Panel828
        AllPanelsDI_AI(29) = Panel829
        AllPanelsDI_AI(30) = Panel830
        AllPanelsDI_AI(31) = Panel831
        AllPanelsDI_AI(32) = Panel832
        AllPanelsDI_AI(33) = Panel833
        AllPanelsDI_AI(34) = Panel834
        AllPanelsDI_AI(35) = Panel835
        AllPanelsDI_AI(36) = Panel836
        AllPanelsDI_AI(37) = Panel837
        AllPanelsDI_AI(38) = Panel838
        AllPanelsDI_AI(39) = Panel839
        AllPanelsDI_AI(40) = Panel840
        AllPanelsDI_AI(41) = Panel841
        AllPanelsDI_AI(42) = Panel842
        AllPanelsDI_AI(43) = Panel843
        AllPanelsDI_AI(44) = Panel844
        AllPanelsDI_AI(45) = Panel845
        AllPanelsDI_AI(46) = Panel846
        AllPanelsDI_AI(47) = Panel847
        AllPanelsDI_AI(48) = Panel848
        AllPanelsDI_AI(49) = Panel849
        AllPanelsDI_AI(50) = Panel850
        AllPanelsDI_AI(51) = Panel851
        AllPanelsDI_AI(52) = Panel852
        AllPanelsDI_AI(53) = Panel853
        AllPanelsDI_AI(54) = Panel854
        AllPanelsDI_AI(55) = Panel855
        AllPanelsDI_AI(56) = Panel856
        AllPanelsDI_AI(57) = Panel857
        AllPanelsDI_AI(58) = Panel858
        AllPanelsDI_AI(59) = Panel859
        AllPanelsDI_AI(60) = Panel860
        AllPanelsDI_AI(61) = Panel861
        AllPanelsDI_AI(62) = Panel862
        AllPanelsDI_AI(63) = Panel863
        AllPanelsDI_AI(64) = Panel864
        AllPanelsDI_AI(65) = Panel865
        AllPanelsDI_AI(66) = Panel866
        AllPanelsDI_AI(67) = Panel867
        AllPanelsDI_AI(68) = Panel868
        AllPanelsDI_AI(69) = Panel869
        AllPanelsDI_AI(70) = Panel870
        AllPanelsDI_AI(71) = Panel871
        AllPanelsDI_AI(72) = Panel872
        AllPanelsDI_AI(73) = Panel873
        AllPanelsDI_AI(74) = Panel874
        AllPanelsDI_AI(75) = Panel875
        AllPanelsDI_AI(76) = Panel876
        AllPanelsDI_AI(77) = Panel877
        AllPanelsDI_AI(78) = Panel878
        AllPanelsDI_AI(79) = Panel879
        AllPanelsDI_AI(80) = Panel880
        AllPanelsDI_AI(81) = Panel881
        AllPanelsDI_AI(82) = Panel882
        AllPanelsDI_AI(83) = Panel883
        AllPanelsDI_AI(84) = Panel884
        AllPanelsDI_AI(85) = Panel885
        AllPanelsDI_AI(86) = Panel886
        AllPanelsDI_AI(87) = Panel887
        AllPanelsDI_AI(88) = Panel888
        AllPanelsDI_AI(89) = Panel889
        AllPanelsDI_AI(90) = Panel890
        AllPanelsDI_AI(91) = Panel891
        AllPanelsDI_AI(92) = Panel892
        AllPanelsDI_AI(93) = Panel893
        AllPanelsDI_AI(94) = Panel894
        AllPanelsDI_AI(95) = Panel895
        AllPanelsDI_AI(96) = Panel896
        AllPanelsDI_AI(97) = Panel897
        AllPanelsDI_AI(98) = Panel898
        AllPanelsDI_AI(99) = Panel899
        AllPanelsDI_AI(100) = Panel900
        AllPanelsDI_AI(101) = Panel901
        AllPanelsDI_AI(102) = Panel902
        AllPanelsDI_AI(103) = Panel903
        AllPanelsDI_AI(104) = Panel904
        AllPanelsDI_AI(105) = Panel905
        AllPanelsDI_AI(106) = Panel906
        AllPanelsDI_AI(107) = Panel907
        AllPanelsDI_AI(108) = Panel908
        AllPanelsDI_AI(109) = Panel909
        AllPanelsDI_AI(110) = Panel910
        AllPanelsDI_AI(111) = Panel911


        ' Only makes panels visible and never hides any. Hiding is done only by
        ' UpdateLabelNumbers, so this must run before any page that should show all of its panels.
        For i As Integer = 0 To AllPanelsDI_AI.Length - 1
            AllPanelsDI_AI(i).Visible = True
        Next


    End Sub

    ''' <summary>
    ''' Write The Number Of Each Item On Its Label And Hide The Panels After The Last Item
    ''' </summary>
    ''' <param name="numberOfPage"></param>
    ''' <param name="Where"></param>
    ''' <remarks></remarks>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> Private Sub UpdateLabelNumbers(ByRef numberOfPage As Integer, ByRef Where As String)
        ' Label600 to Label711 and Panel800 to Panel911 are parallel arrays of 112 entries, so
        ' label i numbers the item shown in panel i.
        Dim numberLabels() As Label = New Label() {Label600, Label601, Label602, Label603, Label604, Label605, Label606, Label607, Label608, Label609, Label610, Label611, Label612, Label613, Label614, Label615, Label616, Label617, Label618, Label619, Label620, Label621, Label622, Label623, Label624, Label625, Label626, Label627, Label628, Label629, Label630, Label631, Label632, Label633, Label634, Label635, Label636, Label637, Label638, Label639, Label640, Label641, Label642, Label643, Label644, Label645, Label646, Label647, Label648, Label649, Label650, Label651, Label652, Label653, Label654, Label655, Label656, Label657, Label658, Label659, Label660, Label661, Label662, Label663, Label664, Label665, Label666, Label667, Label668, Label669, Label670, Label671, Label672, Label673, Label674, Label675, Label676, Label677, Label678, Label679, Label680, Label681, Label682, Label683, Label684, Label685, Label686, Label687, Label688, Label689, Label690, Label691, Label692, Label693, Label694, Label695, Label696, Label697, Label698, Label699, Label700, Label701, Label702, Label703, Label704, Label705, Label706, Label707, Label708, Label709, Label710, Label711}
        Dim numberPanels() As Panel = New Panel() {Panel800, Panel801, Panel802, Panel803, Panel804, Panel805, Panel806, Panel807, Panel808, Panel809, Panel810, Panel811, Panel812, Panel813, Panel814, Panel815, Panel816, Panel817, Panel818, Panel819, Panel820, Panel821, Panel822, Panel823, Panel824, Panel825, Panel826, Panel827, Panel828, Panel829, Panel830, Panel831, Panel832, Panel833, Panel834, Panel835, Panel836, Panel837, Panel838, Panel839, Panel840, Panel841, Panel842, Panel843, Panel844, Panel845, Panel846, Panel847, Panel848, Panel849, Panel850, Panel851, Panel852, Panel853, Panel854, Panel855, Panel856, Panel857, Panel858, Panel859, Panel860, Panel861, Panel862, Panel863, Panel864, Panel865, Panel866, Panel867, Panel868, Panel869, Panel870, Panel871, Panel872, Panel873, Panel874, Panel875, Panel876, Panel877, Panel878, Panel879, Panel880, Panel881, Panel882, Panel883, Panel884, Panel885, Panel886, Panel887, Panel888, Panel889, Panel890, Panel891, Panel892, Panel893, Panel894, Panel895, Panel896, Panel897, Panel898, Panel899, Panel900, Panel901, Panel902, Panel903, Panel904, Panel905, Panel906, Panel907, Panel908, Panel909, Panel910, Panel911}
        Dim startNumber As Integer
        Dim numberInv As Integer
        Dim numberPressError As Integer

        ' Every number label is made visible first. When Where is neither Inv nor PresError, this
        ' is the only change: the texts and panel visibility stay as they were.
        For i As Integer = 0 To numberLabels.Length - 1
            numberLabels(i).Visible = True
        Next

        Select Case Where
            Case LStrings.Inv
                ' Page n numbers its items from n * 112. For example, Inv page 5 starts at 560: i
                ' = 63 gives 623, which stays visible, and i = 64 gives 624, whose panel is
                ' hidden. That last page shows 64 items.
                startNumber = numberOfPage * 112
                For i As Integer = 0 To numberLabels.Length - 1
                    numberInv = startNumber + i
                    numberLabels(i).Text = numberInv.ToString()
                    ' This only hides panels and never shows one again. Going back to an earlier
                    ' page relies on VisibleSmallPanel being called first.
                    If numberInv > 623 Then
                        numberPanels(i).Visible = False
                    End If
                Next
            Case LStrings.PresError
                ' PresError page 10 starts at 1120. i = 79 gives 1199, the last visible item, so
                ' panels 80 to 111 on that page are hidden.
                startNumber = numberOfPage * 112
                For i As Integer = 0 To numberLabels.Length - 1
                    numberPressError = startNumber + i
                    numberLabels(i).Text = numberPressError.ToString()
                    If numberPressError > 1199 Then
                        numberPanels(i).Visible = False
                    End If
                Next
        End Select
    End Sub

    'Changing BackColor of Buttons in PanelNumberOfINV Or PressError 
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> Private Sub ResetButtonColors()

        ' Holds the same fifteen page buttons that SetButtonVisibility and HideAllPageButtons use.
        Dim allButton(14) As Button
        allButton(0) = Button400
        allButton(1) = Button401
        allButton(2) = Button402
        allButton(3) = Button403
        allButton(4) = Button404
        allButton(5) = Button405
        allButton(6) = Button406
        allButton(7) = Button407
        allButton(8) = Button408
        allButton(9) = Button409
        allButton(10) = Button410
        allButton(11) = Button411
        allButton(12) = Button412
        allButton(13) = Button413
        allButton(14) = Button414

        For i As Integer = 0 To allButton.Length - 1
            allButton(i).BackColor = Color.Silver
        Next
        ' Highlights the first page button, matching page INV1, which OnPageButtonClick opens
        ' right after resetting the mode.
        allButton(0).BackColor = Color.Green

    End Sub


End Class
