' Moves groups of AdvancedHMI BasicLabel controls between PLC register addresses and fixed
' placeholder addresses as each settings tab connects or disconnects. The form's login check and
' its serial-parameter changes are also handled here. Each configuration method takes a Condition
' string: exactly "Connect" binds its labels, and any other value, Nothing included, takes the
' disconnect branch. That branch resets labels mostly to "3001", in places to "40001" or an empty
' string. Many methods gather their labels into a local array so one loop can set every
' PLCAddressValue, and several share lblScan, so whichever ran last decides its address.
' FaultDetectionConfiguration does anything only after the EventHandler_RelayConfiguration field
' has been set to a matching relay type.
Partial Public Class frmSetting_Serial
    Inherits System.Windows.Forms.Form


    'save event handler delegate name as a variable in order to handle condition change easily
    Private EventHandler_RelayConfiguration As String

    ''' <summary>
    ''' Nine labels go into array x, which is sized 8 because VB arrays hold indexes 0 through the
    ''' bound. Connect gives them consecutive addresses, and any other Condition points them all at
    ''' "40001".
    ''' </summary>
    Public Sub ModBusConfiguration(ByRef Condition As String)
        'clear all labels,write the settings (0x000d to 0x0014) on disconnect.
        Dim x(8) As AdvancedHMIControls.BasicLabel
        x(0) = lblAddress
        x(1) = lblMaximumDI
        x(2) = lblMaximumDO
        x(3) = lblMaximumAI
        x(4) = lblMaximumAO
        x(5) = lblAIDeadband1
        x(6) = lblAIDeadband2
        x(7) = lblFunctionCodeForReadingAI
        x(8) = lblRegisterTypeForReadingAI
        ' These four labels get their addresses before Condition is tested, so on disconnect they
        ' hold these addresses only until the loop below sets them to empty strings.
        lblModbusMode.PLCAddressValue = ("40001") '0x0000 modbus mode
        lblMBAddressforCOM1.PLCAddressValue = ("40015") ' 0x000e slave address for com 1
        lblMBAddressforCOM3.PLCAddressValue = ("40023") ' 0x0012 slave address for com 3
        lblMBSelectTimeout.PLCAddressValue = ("40027") '0x0016  modbus slave select timeout
        If Condition = ("Connect") Then
            'start & end with 40000 reference address(40018-40280)
            For i As Integer = 0 To x.Length - 1 Step 1
                ' The offset runs from 40262 for x(0) (40261 + 0 + 1) to 40270 for x(8) (40261 + 8
                ' + 1), giving one address per label with no gaps.
                Dim k As Integer = 40261 + i + 1
                Dim Plc_refAddress As Integer
                ' Converting to text and back with CInt yields the same integer, so x(0) receives
                ' the text "40262".
                Plc_refAddress = CInt(k.ToString)
                x(i).PLCAddressValue = CStr(Plc_refAddress)
            Next i
        Else
            For i As Integer = 0 To x.Length - 1 Step 1
                x(i).PLCAddressValue = ("40001")

                ' These four assignments sit inside the loop and so run nine times, but the end
                ' state is the same as running them once.
                lblModbusMode.PLCAddressValue = ""
                lblMBAddressforCOM1.PLCAddressValue = ""
                lblMBAddressforCOM3.PLCAddressValue = ""
                lblMBSelectTimeout.PLCAddressValue = ""
            Next i
        End If
    End Sub
    ''' <summary>
    ''' On connect only lblScan is bound to "41017". On disconnect it moves to "3001" and its
    ''' displayed Value is emptied so no old reading stays on screen.
    ''' </summary>
    Public Sub DI_AITabel(ByRef Condition As String)
        'write one scan on disconnect.
        If Condition = ("Connect") Then
            lblScan.PLCAddressValue = ("41017")
        Else
            lblScan.PLCAddressValue = ("3001")
            lblScan.Value = ("")
        End If
    End Sub
    ''' <summary>
    ''' The body is identical to DI_AITabel's. Because both act on lblScan, calling either one
    ''' overrides the other's effect.
    ''' </summary>
    Public Sub LEDConfiguration(ByRef Condition As String)
        'write one scan on disconnect.
        If Condition = ("Connect") Then
            lblScan.PLCAddressValue = ("41017")
        Else
            lblScan.PLCAddressValue = ("3001")
            lblScan.Value = ("")
        End If
    End Sub
    ''' <summary>
    ''' Nine labels are collected, but the connect branch gives addresses only to the three ratio
    ''' labels and sets five combo boxes to their first item. The disconnect branch sends all nine
    ''' labels to "3001".
    ''' </summary>
    Public Sub LocalI_OConfiguration(ByRef Condition As String)
        'write the settingsn(0x0400 To 0x0405),delete all entries on disconnect.
        Dim x(8) As AdvancedHMIControls.BasicLabel
        x(0) = lblDI
        x(1) = lblDI_DebounceTime
        x(2) = lblDO_PulseDuration
        x(3) = lblDO_CloseStatus
        x(4) = lblDO_OpenStatus
        x(5) = lblCTRatio
        x(6) = lblNCTRatio
        x(7) = lblVTRatio
        x(8) = lblAI_DeadBand

        If Condition = ("Connect") Then
            ' Setting SelectedIndex to 0 requires each combo box to contain at least one item; on
            ' an empty list WinForms throws ArgumentOutOfRangeException.
            cmbDI.SelectedIndex = 0
            cmbDI_DebounceTime.SelectedIndex = 0
            cmbDO_PulseDuration.SelectedIndex = 0
            cmbDO_CloseStatus.SelectedIndex = 0
            cmbDO_OpenStatus.SelectedIndex = 0
            lblCTRatio.PLCAddressValue = ("81379")
            lblNCTRatio.PLCAddressValue = ("81003") '0x13fc
            lblVTRatio.PLCAddressValue = ("81381") '0x143d
        Else
            For i As Integer = 0 To x.Length - 1 Step 1
                x(i).PLCAddressValue = ("3001")
            Next i
            ' x(5) to x(7) are these same three labels, so the loop above has already set them to
            ' "3001".
            lblCTRatio.PLCAddressValue = ("3001")
            lblNCTRatio.PLCAddressValue = ("3001")
            lblVTRatio.PLCAddressValue = ("3001")
        End If
    End Sub
    ''' <summary>
    ''' Sixty-eight labels are collected, BasicLabel500 to 565 plus BasicLabel180 and 181. Nothing
    ''' is bound on connect; any other Condition sets all of them to "3001".
    ''' </summary>
    Public Sub RemotI_OConfiguration(ByRef Condition As String)
        'delete all entries on disconnect(start & end with 3001 reference address).
        Dim x(67) As AdvancedHMIControls.BasicLabel
        x(0) = BasicLabel500
        x(1) = BasicLabel501
        x(2) = BasicLabel502
        x(3) = BasicLabel503
        x(4) = BasicLabel504
        x(5) = BasicLabel505
        x(6) = BasicLabel506
        x(7) = BasicLabel507
        x(8) = BasicLabel508
        x(9) = BasicLabel509
        x(10) = BasicLabel510
        x(11) = BasicLabel511
        x(12) = BasicLabel512
        x(13) = BasicLabel513
        x(14) = BasicLabel514
        x(15) = BasicLabel515
        x(16) = BasicLabel516
        x(17) = BasicLabel517
        x(18) = BasicLabel518
        x(19) = BasicLabel519
        x(20) = BasicLabel520
        x(21) = BasicLabel521
        x(22) = BasicLabel522
        x(23) = BasicLabel523
        x(24) = BasicLabel524
        x(25) = BasicLabel525
        x(26) = BasicLabel526
        x(27) = BasicLabel527
        x(28) = BasicLabel528
        x(29) = BasicLabel529
        x(30) = BasicLabel530
        x(31) = BasicLabel531
        x(32) = BasicLabel532
        x(33) = BasicLabel533
        x(34) = BasicLabel534
        x(35) = BasicLabel535
        x(36) = BasicLabel536
        x(37) = BasicLabel537
        x(38) = BasicLabel538
        x(39) = BasicLabel539
        x(40) = BasicLabel540
        x(41) = BasicLabel541
        x(42) = BasicLabel542
        x(43) = BasicLabel543
        x(44) = BasicLabel544
        x(45) = BasicLabel545
        x(46) = BasicLabel546
        x(47) = BasicLabel547
        x(48) = BasicLabel548
        x(49) = BasicLabel549
        x(50) = BasicLabel550
        x(51) = BasicLabel551
        x(52) = BasicLabel552
        x(53) = BasicLabel553
        x(54) = BasicLabel554
        x(55) = BasicLabel555
        x(56) = BasicLabel556
        x(57) = BasicLabel557
        x(58) = BasicLabel558
        x(59) = BasicLabel559
        x(60) = BasicLabel560
        x(61) = BasicLabel561
        x(62) = BasicLabel562
        x(63) = BasicLabel563
        x(64) = BasicLabel564
        x(65) = BasicLabel565
        x(66) = BasicLabel180
        x(67) = BasicLabel181
        If Condition <> ("Connect") Then
            For i As Integer = 0 To x.Length - 1 Step 1
                x(i).PLCAddressValue = ("3001")
            Next i
        End If
    End Sub
    ''' <summary>
    ''' Forty-eight labels get consecutive addresses on connect, and any other Condition sends them
    ''' all to "3001".
    ''' </summary>
    Public Sub DoubleBitsConfiguration(ByRef Condition As String)
        'stsrt & end with 40000 reference address 
        Dim x(47) As AdvancedHMIControls.BasicLabel
        x(0) = BasicLabel600
        x(1) = BasicLabel601
        x(2) = BasicLabel602
        x(3) = BasicLabel603
        x(4) = BasicLabel604
        x(5) = BasicLabel605
        x(6) = BasicLabel606
        x(7) = BasicLabel607
        x(8) = BasicLabel608
        x(9) = BasicLabel609
        x(10) = BasicLabel610
        x(11) = BasicLabel611
        x(12) = BasicLabel612
        x(13) = BasicLabel613
        x(14) = BasicLabel614
        x(15) = BasicLabel615
        x(16) = BasicLabel616
        x(17) = BasicLabel617
        x(18) = BasicLabel618
        x(19) = BasicLabel619
        x(20) = BasicLabel620
        x(21) = BasicLabel621
        x(22) = BasicLabel622
        x(23) = BasicLabel623
        x(24) = BasicLabel624
        x(25) = BasicLabel625
        x(26) = BasicLabel626
        x(27) = BasicLabel627
        x(28) = BasicLabel628
        x(29) = BasicLabel629
        x(30) = BasicLabel630
        x(31) = BasicLabel631
        x(32) = BasicLabel632
        x(33) = BasicLabel633
        x(34) = BasicLabel634
        x(35) = BasicLabel635
        x(36) = BasicLabel636
        x(37) = BasicLabel637
        x(38) = BasicLabel638
        x(39) = BasicLabel639
        x(40) = BasicLabel640
        x(41) = BasicLabel641
        x(42) = BasicLabel642
        x(43) = BasicLabel643
        x(44) = BasicLabel644
        x(45) = BasicLabel645
        x(46) = BasicLabel646
        x(47) = BasicLabel647

        If Condition = ("Connect") Then
            For i As Integer = 0 To x.Length - 1 Step 1
                ' For i = 0 the address is 41877 + 0 + 1 = 41878; for the last index, 47, it is
                ' 41925. BasicLabel600 to 647 therefore map one-to-one onto 41878 to 41925.
                Dim k As Integer = 41877 + i + 1
                Dim Plc_refAddress As String
                Plc_refAddress = k.ToString
                x(i).PLCAddressValue = Plc_refAddress
            Next i
        Else
            For i As Integer = 0 To x.Length - 1 Step 1
                x(i).PLCAddressValue = ("3001")
            Next i
        End If
    End Sub
    ''' <summary>
    ''' Connect binds only lblScan, so the 27 deadband labels keep whatever address they already
    ''' had. Disconnect resets them to "40001" rather than "3001", then parks lblScan and empties
    ''' its Value.
    ''' </summary>
    Public Sub DeadBandConfiguration(ByRef Condition As String)
        'write one scan on disconnect,start & end with 40000 reference address,clear all labels on disconnect
        Dim x(26) As AdvancedHMIControls.BasicLabel
        x(0) = lblDeadBand1
        x(1) = lblDeadBand2
        x(2) = lblDeadBand3
        x(3) = lblDeadBand4
        x(4) = lblDeadBand5
        x(5) = lblDeadBand6
        x(6) = lblDeadBand7
        x(7) = lblDeadBand8
        x(8) = lblDeadBand9
        x(9) = lblDeadBand10
        x(10) = lblDeadBand11
        x(11) = lblDeadBand12
        x(12) = lblDeadBand13
        x(13) = lblDeadBand14
        x(14) = lblDeadBand15
        x(15) = lblDeadBand16
        x(16) = lblDeadBand17
        x(17) = lblDeadBand18
        x(18) = lblDeadBand19
        x(19) = lblDeadBand20
        x(20) = lblDeadBand21
        x(21) = lblDeadBand22
        x(22) = lblDeadBand23
        x(23) = lblDeadBand24
        x(24) = lblDeadBand25
        x(25) = lblDeadBand26
        x(26) = lblDeadBand27
        If Condition = ("Connect") Then
            lblScan.PLCAddressValue = ("41017")
        Else
            For i As Integer = 0 To x.Length - 1 Step 1
                x(i).PLCAddressValue = ("40001")
            Next i
            lblScan.PLCAddressValue = ("3001")
            lblScan.Value = ("")
        End If
    End Sub
    Public Sub FaultDetectionConfiguration(ByRef Condition As String)
        'start & end with 40000 reference address,when type is P141 or P143,clear labels values on disconnect
        If (EventHandler_RelayConfiguration = "P141" Or EventHandler_RelayConfiguration = "P143") Then
            If Condition = ("Connect") Then
                ' CStr turns each integer into its decimal text, so this label receives "40532".
                ' The list skips 40540 and 40542 to 40544, so these thirteen labels are not a
                ' contiguous block.
                lblOverCurrentLevelPhaseA.PLCAddressValue = CStr(40532)
                lblOverCurrentLevelPhaseB.PLCAddressValue = CStr(40533)
                lblOverCurrentLevelPhaseC.PLCAddressValue = CStr(40534)
                lblEarthFaultLevel.PLCAddressValue = CStr(40535)
                lblFaultTime.PLCAddressValue = CStr(40536)
                lblInrushBlockingTime.PLCAddressValue = CStr(40537)
                lblResetType.PLCAddressValue = CStr(40538)
                lblResetTime.PLCAddressValue = CStr(40539)
                lblPermissiblePhaseDifference.PLCAddressValue = CStr(40541)
                lblInrushBlockingEnable.PLCAddressValue = CStr(40545)
                lblpermissibleVoltageDifference.PLCAddressValue = CStr(40546)
                lblSectionCounter.PLCAddressValue = CStr(40547)
                lblSectionResetTime.PLCAddressValue = CStr(40548)
            Else
                ' All thirteen labels move to the same "3001" address on disconnect, so none keeps
                ' a fault-setting register.
                lblOverCurrentLevelPhaseA.PLCAddressValue = ("3001")
                lblOverCurrentLevelPhaseB.PLCAddressValue = ("3001")
                lblOverCurrentLevelPhaseC.PLCAddressValue = ("3001")
                lblEarthFaultLevel.PLCAddressValue = ("3001")
                lblFaultTime.PLCAddressValue = ("3001")
                lblInrushBlockingTime.PLCAddressValue = ("3001")
                lblResetType.PLCAddressValue = ("3001")
                lblResetTime.PLCAddressValue = ("3001")
                lblPermissiblePhaseDifference.PLCAddressValue = ("3001")
                lblInrushBlockingEnable.PLCAddressValue = ("3001")
                lblpermissibleVoltageDifference.PLCAddressValue = ("3001")
                lblSectionCounter.PLCAddressValue = ("3001")
                lblSectionResetTime.PLCAddressValue = ("3001")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fifteen scaling labels are collected only for the disconnect loop; connect touches nothing
    ''' but lblScan, as DeadBandConfiguration does.
    ''' </summary>
    Public Sub AIScalingFactorConfiguration(ByRef Condition As String)
        'write one scan on disconnect,start & end with 40000 reference address,clear all labels on disconnect
        Dim x(14) As AdvancedHMIControls.BasicLabel
        x(0) = lblAIScaling1
        x(1) = lblAIScaling2
        x(2) = lblAIScaling3
        x(3) = lblAIScaling4
        x(4) = lblAIScaling5
        x(5) = lblAIScaling6
        x(6) = lblAIScaling7
        x(7) = lblAIScaling8
        x(8) = lblAIScaling9
        x(9) = lblAIScaling10
        x(10) = lblAIScaling11
        x(11) = lblAIScaling12
        x(12) = lblAIScaling13
        x(13) = lblAIScaling14
        x(14) = lblAIScaling15
        If Condition = ("Connect") Then
            lblScan.PLCAddressValue = ("41017")
        Else
            For i As Integer = 0 To x.Length - 1 Step 1
                x(i).PLCAddressValue = ("3001")
            Next i
            lblScan.PLCAddressValue = ("3001")
            lblScan.Value = ("")
        End If
    End Sub
    ''' <summary>
    ''' Sixty labels, BasicLabel2000 to 2059, are collected. On connect only lblScan is bound; on
    ''' disconnect every label moves to "3001" and lblScan is parked and emptied.
    ''' </summary>
    Public Sub LocalI_OMappingConfiguration(ByRef Condition As String)
        'write one scan on disconnect,start then end with 3001 reference address,clear all labels on disconnect
        Dim x(59) As AdvancedHMIControls.BasicLabel
        x(0) = BasicLabel2000
        x(1) = BasicLabel2001
        x(2) = BasicLabel2002
        x(3) = BasicLabel2003
        x(4) = BasicLabel2004
        x(5) = BasicLabel2005
        x(6) = BasicLabel2006
        x(7) = BasicLabel2007
        x(8) = BasicLabel2008
        x(9) = BasicLabel2009
        x(10) = BasicLabel2010
        x(11) = BasicLabel2011
        x(12) = BasicLabel2012
        x(13) = BasicLabel2013
        x(14) = BasicLabel2014
        x(15) = BasicLabel2015
        x(16) = BasicLabel2016
        x(17) = BasicLabel2017
        x(18) = BasicLabel2018
        x(19) = BasicLabel2019
        x(20) = BasicLabel2020
        x(21) = BasicLabel2021
        x(22) = BasicLabel2022
        x(23) = BasicLabel2023
        x(24) = BasicLabel2024
        x(25) = BasicLabel2025
        x(26) = BasicLabel2026
        x(27) = BasicLabel2027
        x(28) = BasicLabel2028
        x(29) = BasicLabel2029
        x(30) = BasicLabel2030
        x(31) = BasicLabel2031
        x(32) = BasicLabel2032
        x(33) = BasicLabel2033
        x(34) = BasicLabel2034
        x(35) = BasicLabel2035
        x(36) = BasicLabel2036
        x(37) = BasicLabel2037
        x(38) = BasicLabel2038
        x(39) = BasicLabel2039
        x(40) = BasicLabel2040
        x(41) = BasicLabel2041
        x(42) = BasicLabel2042
        x(43) = BasicLabel2043
        x(44) = BasicLabel2044
        x(45) = BasicLabel2045
        x(46) = BasicLabel2046
        x(47) = BasicLabel2047
        x(48) = BasicLabel2048
        x(49) = BasicLabel2049
        x(50) = BasicLabel2050
        x(51) = BasicLabel2051
        x(52) = BasicLabel2052
        x(53) = BasicLabel2053
        x(54) = BasicLabel2054
        x(55) = BasicLabel2055
        x(56) = BasicLabel2056
        x(57) = BasicLabel2057
        x(58) = BasicLabel2058
        x(59) = BasicLabel2059
        If Condition = ("Connect") Then
            ' The loop body never uses i or x, so its sixty passes leave lblScan exactly as one
            ' assignment would, and the mapping labels keep their previous addresses.
            For i As Integer = 0 To x.Length - 1 Step 1
                lblScan.PLCAddressValue = ("41017")
            Next i
        Else
            For i As Integer = 0 To x.Length - 1 Step 1
                x(i).PLCAddressValue = ("3001")
            Next i
            lblScan.PLCAddressValue = ("3001")
            lblScan.Value = ("")
        End If
    End Sub
    ''' <summary>
    ''' pass2 selects the branch, and only "489" and "7515" lead to a password comparison; any other
    ''' pass2 returns silently with no message. A match hides GroupB1 and enables grpCommunication.
    ''' A mismatch shows a message and leaves both panels unchanged, so the user can try again.
    ''' </summary>
    Private Sub ValidateLogin(ByRef password As String, ByRef pass2 As String, ByRef GroupB1 As System.Windows.Forms.Panel, ByRef grpCommunication As System.Windows.Forms.Panel)
        Select Case pass2
            Case "489"
                If password = _expectedPassword Then
                    GroupB1.Visible = False
                    grpCommunication.Enabled = True
                Else
                    System.Windows.Forms.MessageBox.Show("Wrong Password ,Try again.")
                End If

            ' This case repeats the "489" branch exactly, comparing against the same
            ' _expectedPassword, so the two pass2 values behave identically.
            Case "7515"
                If password = _expectedPassword Then
                    GroupB1.Visible = False
                    grpCommunication.Enabled = True
                Else
                    System.Windows.Forms.MessageBox.Show("Wrong Password ,Try again.")
                End If


        End Select
    End Sub
    ''' <summary>
    ''' This one handler covers SelectedIndexChanged for the baud-rate, parity, stop-bits and
    ''' protocol combos of the three numbered sets. It passes the sender's Name, not its selected
    ''' value, to WriteToRTU.
    ''' </summary>
    Private Sub OnSerialPortSelected(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBaudRate3.SelectedIndexChanged, cmbParity3.SelectedIndexChanged, cmbStopBits3.SelectedIndexChanged, cmbProtocol3.SelectedIndexChanged, cmbBaudRate2.SelectedIndexChanged, cmbParity2.SelectedIndexChanged, cmbStopBits2.SelectedIndexChanged, cmbProtocol2.SelectedIndexChanged, cmbProtocol1.SelectedIndexChanged, cmbStopBits1.SelectedIndexChanged, cmbParity1.SelectedIndexChanged, cmbBaudRate1.SelectedIndexChanged
        Dim cmbBox As System.Windows.Forms.ComboBox
        ' CType throws InvalidCastException if sender is not a ComboBox.
        cmbBox = CType(sender, System.Windows.Forms.ComboBox)
        WriteToRTU(cmbBox.Name)
        ' The status is recorded only after WriteToRTU returns, so if that call throws,
        ' _lastStatus keeps its earlier value.
        _lastStatus = "Serial_Parameters"
    End Sub
End Class
