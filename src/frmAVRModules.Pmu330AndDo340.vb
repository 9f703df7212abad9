' Drives a test form's panels for two device modules over Modbus, through the shared _modbusClient
' and the slave address typed in txtSlaveAddressSerial. Setting boxes are written with function 6
' and the device's echo is shown in a label. Coils are switched with function 5, and status,
' analog and setting registers are read when a button is pressed or a poll runs. Panel buttons
' choose the visible panel and stop RefreshTimer, while scan buttons start or stop it and set
' _currentPanelState. Most label updates happen only when modbusStatus equals
' ModbusStatu.com_ok_str, so after a failed exchange the labels keep their previous values. Read
' results pass through _pmuDataRegisters and _analogValues, and each of these lists is cleared
' before its read.
Partial Public Class frmAVRModules
    Inherits Form

    ''' <summary>
    ''' Holds the readings of one ReadAnalogPmuData pass as strings, in register order, until
    ''' ShowAnalogValues copies them to labels and clears the list; ReadDiPmuStatus also empties it.
    ''' </summary>
    Private _pmuDataRegisters As New List(Of String)

#Region "Setting"

    ''' <summary>
    ''' Writes setting row i (0 to 22) at _baseRegister + i with whatever _enteredValue holds, so
    ''' the caller must set _enteredValue first, then shows the echoed word in that row's label. Any
    ''' other i does nothing. Example: with _baseRegister 100, i = 4 writes register 104 and shows
    ''' the result in lblDI_Debounce0.
    ''' </summary>
    Private Sub RefreshDiSetting(ByVal i As Integer)
        Select Case i
            Case 0
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblBaudRateDI)
                ' The box is cleared only after a successful write, so a failed write leaves the
                ' typed value in place for another try.
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    txtBaudRateDI.Text = ""
                End If
            Case 1
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblParityDI)
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    txtParityDI.Text = ""
                End If
            Case 2
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblSB_ModeDI)
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    txtSB_ModeDI.Text = ""
                End If
            Case 3
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblMB_AddressDI)
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    ' Row 3 is the slave address. Every later call reads txtSlaveAddressSerial, so
                    ' the new address is copied there, and from then on requests go to the module
                    ' at its changed address.
                    txtSlaveAddressSerial.Text = lblMB_AddressDI.Text
                    txtMB_AddressDI.Text = ""
                End If

            Case 4
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblDI_Debounce0)
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    txtDI_Debounce0.Text = ""
                End If
            Case 5
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblDI_Debounce1)
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    txtDI_Debounce1.Text = ""
                End If
            Case 6
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblDI_Debounce2)
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    txtDI_Debounce2.Text = ""
                End If
            Case 7
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblDI_Debounce3)
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    txtDI_Debounce3.Text = ""
                End If
            Case 8
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblDI_Debounce4)
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    txtDI_Debounce4.Text = ""
                End If
            Case 9
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblDI_Debounce5)
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    txtDI_Debounce5.Text = ""
                End If
            Case 10
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblDI_Debounce6)
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    txtDI_Debounce6.Text = ""
                End If
            Case 11
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblDI_Debounce7)
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    txtDI_Debounce7.Text = ""
                End If
            Case 12
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblDI_Debounce8)
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    txtDI_Debounce8.Text = ""
                End If
            Case 13
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblDI_Debounce9)
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    txtDI_Debounce9.Text = ""
                End If
            Case 14
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblDI_Debounce10)
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    txtDI_Debounce10.Text = ""
                End If
            Case 15
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblDI_Debounce11)
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    txtDI_Debounce11.Text = ""
                End If
            Case 16
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblDI_Debounce12)
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    txtDI_Debounce12.Text = ""
                End If
            Case 17
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblDI_Debounce13)
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    txtDI_Debounce13.Text = ""
                End If
            Case 18
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblDI_Debounce14)
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    txtDI_Debounce14.Text = ""
                End If
            Case 19
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblDI_Debounce15)
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    txtDI_Debounce15.Text = ""
                End If
            Case 20
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblDI_MB_Starting_add)
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    ' The row 20 result is also kept as an integer in _diStartingAddress, parsed
                    ' from the label text that ReadRegisterIntoLabel just set.
                    _diStartingAddress = Convert.ToInt32(lblDI_MB_Starting_add.Text)
                    txtDI_MB_Starting_add.Text = ""
                End If
            Case 21
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblAI_MB_Starting_add_DI)
                If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                    txtAI_MB_Starting_add_DI.Text = ""
                End If
            Case 22
                _registerAddress2 = i + _baseRegister
                ReadRegisterIntoLabel(lblAO_MB_Starting_add_DI)
                txtAO_MB_Starting_add_DI.Text = ""
        End Select
    End Sub


    ''' <summary>
    ''' Writes _enteredValue through function 6 at _registerAddress2 and shows the returned word.
    ''' An exception, such as a slave address text that is not a number from 0 to 255, is left in
    ''' modbusStatus as its message. The label changes only when modbusStatus reports success.
    ''' </summary>
    Private Sub ReadRegisterIntoLabel(ByVal e As Label)
        ' A one-element array, because function 6 returns a single word.
        Dim anArray(0) As Integer
        Dim temp As String
        Dim address_From_Computer_To_Device() As Byte
        Try
            ' BitConverter.GetBytes puts the low byte first on little-endian machines, and the
            ' byte count follows the declared type of _enteredValue.
            address_From_Computer_To_Device = BitConverter.GetBytes(_enteredValue)
            _modbusClient.SendFc6(Convert.ToByte(Me.txtSlaveAddressSerial.Text), 0, _registerAddress2, address_From_Computer_To_Device, anArray)
        Catch ex As Exception
            _modbusClient.modbusStatus = ex.Message
        End Try
        temp = ""
        ' temp gets a value only when _fc3Result is "yes". With one element, the loop leaves temp
        ' = anArray(0). Otherwise a successful write sets the label to empty text.
        Select Case _fc3Result
            Case "yes"
                For cnt As Integer = 0 To anArray.Length - 1
                    temp = anArray(cnt).ToString
                Next
        End Select

        If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
            e.Text = temp
        End If
    End Sub

    Private Sub OnNoOpClick(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Every button in panlButton330 is reset to silver and then the sender is made green, so
    ''' exactly one button is highlighted. The scan buttons go back to BTN_SCAN because Setpanel330
    ''' stops the timer. The button's TabIndex chooses the panel: 0 for outputs, 1 for inputs, 2 for
    ''' settings and analog.
    ''' </summary>
    Private Sub HighlightPanelButton(sender As Object, e As EventArgs) Handles btnDigitalOutput330.Click, btnDiditalInput.Click, btnSetting_AIInput.Click
        For Each item As Control In panlButton330.Controls
            item.BackColor = Color.Silver
        Next

        CType(sender, Control).BackColor = Color.Green
        Dim btn As Button
        btn = CType(sender, Button)
        btnScanPMU.Text = BTN_SCAN
        btnScanAIPMU.Text = BTN_SCAN
        Setpanel330(btn.TabIndex)
    End Sub

    ''' <summary>
    ''' Shows one of the three panels. A value other than 0, 1 or 2 changes nothing. Each case stops
    ''' RefreshTimer, so polling for the previous panel does not continue. The output case clears
    ''' the DI lamps and leaves _currentPanelState unchanged.
    ''' </summary>
    Sub Setpanel330(ByRef _Where As Integer)
        Select Case _Where
            Case 0 'DigitalOutput
                Me.PanlDO330.Visible = True
                Me.panlDI330.Visible = False
                Me.panlSettingAndAI330.Visible = False
                RefreshTimer().Stop()
                Me.ClearDiImages()
            Case 1 'DI
                Me.PanlDO330.Visible = False
                Me.panlDI330.Visible = True
                Me.panlSettingAndAI330.Visible = False
                _currentPanelState = Scan_DI
                RefreshTimer().Stop()
            Case 2
                Me.PanlDO330.Visible = False
                Me.panlDI330.Visible = False
                Me.panlSettingAndAI330.Visible = True
                _currentPanelState = Scan_AI
                RefreshTimer().Stop()
        End Select
    End Sub

    ''' <summary>
    ''' Runs on MouseCaptureChanged, not Click. The button's TabIndex picks the command: 0 means on
    ''' and 1 means off.
    ''' </summary>
    Private Sub OnCoilButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOn.MouseCaptureChanged, btnOff.MouseCaptureChanged
        _button1 = CType(sender, Button)
        ' TabIndex is turned into a string so it matches the string cases in SetCoilByIndex.
        SetCoilByIndex(CType(_button1.TabIndex, String))
    End Sub
    Private Sub SetCoilByIndex(ByVal btn_choose As String)
        Select Case btn_choose
            Case "0"
                ' Both buttons target coil 12. An index other than "0" or "1" sends nothing.
                _coilAddress = 12
                SendCoilCommand2(BTN_ON_STR)
            Case "1"
                _coilAddress = 12
                SendCoilCommand2(BTN_OFF_STR)
        End Select
    End Sub
    ''' <summary>
    ''' Switches the coil at _coilAddress through function 5, so the caller sets _coilAddress first.
    ''' Any ON_OFF other than BTN_ON_STR sends the off word. Exceptions from the send are caught
    ''' here.
    ''' </summary>
    Private Sub SendCoilCommand2(ByVal ON_OFF As String)
        Dim anArray(0) As Integer
        ' On sends {0, 255}, the coil word FF00 low byte first (coil on); off sends the two zero
        ' bytes of a new two-element array (0000, coil off).
        Dim address_On_Value() As Byte = {0, 255}
        Dim address_Off_Value(1) As Byte
        Try
            If ON_OFF = BTN_ON_STR Then
                _modbusClient.SendFc5(Convert.ToByte(Me.txtSlaveAddressSerial.Text), _coilAddress, address_On_Value, anArray)
            Else
                _modbusClient.SendFc5(Convert.ToByte(Me.txtSlaveAddressSerial.Text), _coilAddress, address_Off_Value, anArray)
            End If
        Catch ex As Exception
        End Try
        Select Case _labelText
            Case "yes"
                For cnt As Integer = 0 To anArray.Length - 1
                    Dim s As String
                    s = anArray(cnt).ToString
                Next
        End Select
        If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
        End If
    End Sub

    ''' <summary>
    ''' Acts only while ConnectStatus shows connected, and the button text decides between start and
    ''' stop. Stopping also resets all eight lamps, so old input states are not left on screen.
    ''' </summary>
    Private Sub OnScanPmuClick(sender As Object, e As EventArgs) Handles btnScanPMU.Click
        If Me.ConnectStatus.Text = STR_Connected Then
            If btnScanPMU.Text = BTN_SCAN Then
                _currentPanelState = Scan_DO
                RefreshTimer().Start()
                btnScanPMU.Text = BTN_STOP_SCAN_PMU
            Else
                _currentPanelState = Scan_DO
                btnScanPMU.Text = BTN_SCAN
                RefreshTimer().Stop()
                ClearDiImages()
            End If
        Else
            MessageBox.Show("Please connect to RTU_Tester")
        End If

    End Sub

    ''' <summary>
    ''' Reads 8 from address 421 with SendFcPMU2 into a one-element array, and treats anArray(0) as
    ''' a bit mask of eight inputs.
    ''' </summary>
    Private Sub ReadDiPmuStatus()
        _pmuDataRegisters.Clear()
        Dim anArray(0) As Integer
        Dim address_From_Computer_To_Device As UInt32 = 421
        Dim number_Of_Address As UInteger = 8
        Try
            _modbusClient.SendFcPMU2(Convert.ToByte(Me.txtSlaveAddressSerial.Text), address_From_Computer_To_Device, number_Of_Address, anArray)
        Catch ex As Exception
            _modbusClient.modbusStatus = ex.Message
        End Try
        ' On a failed read polling stops, the lamps keep their last state and the error is shown,
        ' as ReadDigitalInputs does.
        If DiReadFailed(btnScanPMU, BTN_SCAN) Then Exit Sub
        Dim bin_DI As String
        Select Case _dataFormat
            Case "yes"
                For cnt As Integer = 0 To 0
                    Dim s As String
                    s = anArray(cnt).ToString
                Next
        End Select
        ' Convert.ToString(x, 2) gives binary digits with no leading zeros. For example, 5 gives
        ' "101", which is padded to "00000101". Character i then drives pic(i), so bit 7 shows on
        ' PictureBox52 and bit 0 on PictureBox59.
        bin_DI = Convert8bitsString(Convert.ToString(anArray(0), 2))
        Me.AnalizePer8BitsForDIPMU(bin_DI)
    End Sub
    ''' <summary>
    ''' Character i sets pic(i): "1" shows BitmapResource07 and anything else shows
    ''' BitmapResource06. An empty string changes no lamp. The string must be at most eight
    ''' characters long, because pic has eight entries.
    ''' </summary>
    Public Sub AnalizePer8BitsForDIPMU(ByVal binDI As String)
        Dim pic() As PictureBox = {PictureBox52, PictureBox53, PictureBox54, PictureBox55, PictureBox56, PictureBox57, PictureBox58, PictureBox59}
        For i As Integer = binDI.Length - 1 To 0 Step -1
            If binDI(i) = "1" Then
                pic(i).Image = App.Images.ImageResources.BitmapResource07()
            Else
                pic(i).Image = App.Images.ImageResources.BitmapResource06()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Left-pads a binary string with zeros to eight characters. A string of length 0, or longer
    ''' than 8, returns "". For example, 300 is "100101100" (nine digits), which yields "", so the
    ''' lamps keep their state.
    ''' </summary>
    Public Function Convert8bitsString(ByVal Value As String) As String
        Dim Temp As String = ""
        Select Case Value.Length
            Case 1
                Temp = "0000000" + Value
            Case 2
                Temp = "000000" + Value
            Case 3
                Temp = "00000" + Value
            Case 4
                Temp = "0000" + Value
            Case 5
                Temp = "000" + Value
            Case 6
                Temp = "00" + Value
            Case 7
                Temp = "0" + Value
            Case 8
                Temp = Value
        End Select
        Return Temp
    End Function
    ''' <summary>
    ''' Sets all eight lamps to BitmapResource06, the same image AnalizePer8BitsForDIPMU uses for a
    ''' "0" bit.
    ''' </summary>
    Private Sub ClearDiImages()
        Dim pic() As PictureBox = {PictureBox52, PictureBox53, PictureBox54, PictureBox55, PictureBox56, PictureBox57, PictureBox58, PictureBox59}
        For i As Integer = 0 To pic.Length - 1
            pic(i).Image = App.Images.ImageResources.BitmapResource06()
        Next
    End Sub

    ''' <summary>
    ''' The button text decides between start and stop. Both branches set _currentPanelState to
    ''' Scan_AI.
    ''' </summary>
    Private Sub OnScanAiClick(sender As Object, e As EventArgs) Handles btnScanAIPMU.Click
        If btnScanAIPMU.Text = BTN_SCAN Then
            _currentPanelState = Scan_AI
            StartAiScan()
        Else
            _currentPanelState = Scan_AI
            StopAiScan()
        End If
    End Sub
    ''' <summary>
    ''' Resets _intValue2 each time a scan starts. The button text and _flag1 change only while
    ''' connected, but the timer is started either way.
    ''' </summary>
    Private Sub StartAiScan()
        _intValue2 = 0
        If Me.ConnectStatus.Text = STR_Connected Then
            btnScanAIPMU.Text = BTN_STOP_SCAN_PMU
            Me._flag1 = True
        End If
        RefreshTimer().Enabled = True
        RefreshTimer().Start()
    End Sub


    ''' <summary>
    ''' With _flag1 false, OnScanTimerTick reads directly, without the StopScan and StartScan calls
    ''' around the read.
    ''' </summary>
    Private Sub StopAiScan()
        _flag1 = False
        RefreshTimer().Stop()
        btnScanAIPMU.Text = BTN_SCAN
    End Sub
    ''' <summary>
    ''' Reads three registers starting at 400 through SendFcPMU4 into anArray(0..2). An exception
    ''' here is caught and not written to modbusStatus. The list is filled only when _analogReadMode
    ''' is "yes".
    ''' </summary>
    Private Sub ReadAnalogPmuData()
        _pmuDataRegisters.Clear()
        Dim anArray(2) As Integer
        Dim address_From_Computer_To_Device As UInt32 = 400
        Dim number_Of_Address As UInteger = 3
        Try
            _modbusClient.SendFcPMU4(Convert.ToByte(Me.txtSlaveAddressSerial.Text), address_From_Computer_To_Device, number_Of_Address, anArray)
        Catch ex As Exception
        End Try
        Dim temp As String
        Select Case _analogReadMode
            Case "yes"
                ' number_Of_Address is 3, so cnt runs from 0 to 2, matching the bounds of
                ' anArray(2).
                For cnt As Integer = 0 To number_Of_Address - 1
                    temp = anArray(cnt).ToString
                    _pmuDataRegisters.Add(temp)
                Next
        End Select
        Me.ShowAnalogValues()
    End Sub
    Private Sub ShowAnalogValues()
        ' Shows up to three entries of _pmuDataRegisters. If _analogReadMode is not "yes" the list
        ' is empty and no label changes.
        If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
            ' Registers 400, 401 and 402 go in that order to the battery voltage, temperature and
            ' NTC resistance labels. Setting lblBatteryvoltage.Text also runs
            ' OnBatteryVoltageChanged.
            Dim uiTextBoxes() As Label = {lblBatteryvoltage, lbltemperature, lblNTC_Resistance}
            For indexOfDataOnly As Integer = 0 To Math.Min(uiTextBoxes.Length, _pmuDataRegisters.Count) - 1
                uiTextBoxes(indexOfDataOnly).Text = ""
                uiTextBoxes(indexOfDataOnly).Text = _pmuDataRegisters(indexOfDataOnly)
            Next
            ' The list is cleared only after a successful display. After a failure, it is cleared
            ' at the start of the next ReadAnalogPmuData.
            _pmuDataRegisters.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Runs on btnGetDataFromPMU.Click. While _flag1 is set, the read happens between StopScan and
    ''' StartScan; otherwise the read runs on its own.
    ''' </summary>
    Private Sub OnScanTimerTick(sender As Object, e As EventArgs) Handles btnGetDataFromPMU.Click
        If _flag1 Then
            StopScan()
            ReadPmuValues2()
            StartScan()
        Else
            ReadPmuValues2()
        End If
    End Sub

    ''' <summary>
    ''' Reads six holding registers, 1925 to 1930, with function 3 into anArray(0..5), so index i
    ''' holds register 1925 + i. An exception is caught and not written to modbusStatus.
    ''' </summary>
    Private Sub ReadPmuValues2()
        _analogValues.Clear()
        Dim anArray(5) As Integer
        Dim address_From_Computer_To_Device As UInt32 = 1925
        Dim number_Of_Address As UInteger = 6
        Try
            _modbusClient.SendFc3(Convert.ToByte(Me.txtSlaveAddressSerial.Text), address_From_Computer_To_Device, number_Of_Address, anArray)
        Catch ex As Exception
        End Try

        Select Case _dataFormat
            Case "yes"
                For cnt As Integer = 0 To number_Of_Address - 1
                    Dim str As String
                    str = anArray(cnt).ToString
                    _analogValues.Add(str)
                Next
        End Select

        ShowPmuValues()
    End Sub
    Private Sub ShowPmuValues()
        ' Shows up to six entries of _analogValues. With _dataFormat not "yes" the list is empty
        ' and no label changes.
        If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
            ' Label i shows register 1925 + i. For example, lblMB_AddressPMU shows 1928 and
            ' lblOffsetPMU shows 1930.
            Dim textBoxConfigure() As Label = {lblBaudRatePMU, lblParityPMU, lblSB_ModePMU, lblMB_AddressPMU, lblResetBatteryHealth, lblOffsetPMU}
            For i As Integer = 0 To Math.Min(textBoxConfigure.Length, _analogValues.Count) - 1
                textBoxConfigure(i).Text = ""
                textBoxConfigure(i).Text = _analogValues(i)
            Next
        End If
    End Sub

    ''' <summary>
    ''' The 340 panel's two buttons, as HighlightPanelButton does for 330: TabIndex 0 shows the
    ''' outputs, 1 the settings.
    ''' </summary>
    Private Sub HighlightPanelButton340(sender As Object, e As EventArgs) Handles btnDigitalOutput340.Click, btnSettinds340.Click
        For Each item As Control In panlButtons340.Controls
            item.BackColor = Color.Silver
        Next
        CType(sender, Control).BackColor = Color.Green
        ' Each panel's visibility comes from the sender's TabIndex, so a button with any other
        ' TabIndex would hide both panels.
        Me.panlDO340.Visible = (CType(sender, Button).TabIndex = 0)
        Me.panlSettings340.Visible = (CType(sender, Button).TabIndex = 1)
        RefreshTimer().Stop()
    End Sub

    ''' <summary>
    ''' Close and Trip of points 0 to 2 (TabIndex 0 to 5, a Close then a Trip per point), in the form
    ''' of btnOn/btnOff: Close switches the point's coil on, Trip switches it off. The coil is the
    ''' point number; the code names no coils for this module.
    ''' </summary>
    Private Sub OnCloseTripClick(sender As Object, e As EventArgs) Handles btnClose0.Click, btnTrip0.Click, btnClose1.Click, btnTrip1.Click, btnClose2.Click, btnTrip2.Click
        _button2 = CType(sender, Button)
        ' Integer division and Mod split the TabIndex. For TabIndex 3, 3 \ 2 = 1 and 3 Mod 2 = 1,
        ' so coil 1 is switched off. For TabIndex 4, coil 2 is switched on.
        _coilAddress = CUInt(_button2.TabIndex \ 2)
        If _button2.TabIndex Mod 2 = 0 Then
            SendCoilCommand2(BTN_ON_STR)
        Else
            SendCoilCommand2(BTN_OFF_STR)
        End If
    End Sub

    ''' <summary>
    ''' The 340 settings in register order from _baseRegister, like the 4912's (ShowIoValues): link
    ''' settings, the six output on-times, three starting addresses. A box's TabIndex is its row.
    ''' </summary>
    Private Function DoSettingLabels() As Label()
        ' Element i pairs with register _baseRegister + i. OnReadDoClick's value(i) lands in
        ' element i, and its 13 elements match the 13 registers read.
        Return {lblBaudRateDO, lblParityDO, lblSB_ModeDO, lblMB_AddressDO,
                lblDO_Ontime_pulse0, lblDO_Ontime_pulse1, lblDO_Ontime_pulse2, lblDO_Ontime_pulse3, lblDO_Ontime_pulse4, lblDO_Ontime_pulse5,
                lblDO_MB_Starting_add_DO, lblAI_MB_Starting_add_DO, lblAO_MB_Starting_add_DO}
    End Function

    Private Sub OnReadDoClick(sender As Object, e As EventArgs) Handles btnHoldingRegistersDO340.Click
        If txtSlaveAddressSerial.Text <> vbNullString Then
            _doValues.Clear()
            ' value(12) has 13 elements, the same count requested from SendFc3.
            Dim value(12) As Integer
            Try
                _modbusClient.SendFc3(Convert.ToByte(txtSlaveAddressSerial.Text), CUInt(_baseRegister), 13, value)
            Catch ex As Exception
            End Try
            ' Decoded and shown by the same tests as ReadIoValues/ShowIoValues.
            Select Case _fc3Result
                Case "Success"
                    For i As Integer = 0 To value.Length - 1
                        _doValues.Add(value(i).ToString)
                    Next
            End Select
            ' Uses a status test different from the com_ok_str test used elsewhere. The loop
            ' expects _doValues to hold all 13 entries, which happens only when _fc3Result was
            ' "Success"; an empty list raises ArgumentOutOfRangeException at index 0.
            If _modbusClient.modbusStatus = "Read6" Then
                Dim Lbls() As Label = DoSettingLabels()
                For i As Integer = 0 To Lbls.Length - 1
                    Lbls(i).Text = _doValues(i)
                Next
            End If
        Else
            MessageBox.Show("Must enter serial number before searching for slave")
        End If
    End Sub

    ''' <summary>
    ''' Enter in a 340 setting box writes it (function 6) at _baseRegister + its row, as
    ''' OnSlaveAddressKeyPress and RefreshDiSetting do for the 4912.
    ''' </summary>
    Private Sub OnDoSettingKeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBaudRateDO.KeyPress, txtParityDO.KeyPress, txtSB_ModeDO.KeyPress, txtMB_AddressDO.KeyPress,
                                                                                 txtDO_Ontime_pulse0.KeyPress, txtDO_Ontime_pulse1.KeyPress, txtDO_Ontime_pulse2.KeyPress, txtDO_Ontime_pulse3.KeyPress, txtDO_Ontime_pulse4.KeyPress, txtDO_Ontime_pulse5.KeyPress,
                                                                                 txtDO_MB_Starting_add_DO.KeyPress, txtAI_MB_Starting_add_DO.KeyPress, txtAO_MB_Starting_add_DO.KeyPress
        ' Chr(13) is Enter; other keys pass through untouched. If TryTakeEnteredValue returns
        ' False, nothing is written.
        If e.KeyChar = Chr(13) Then
            Dim txt As TextBox = CType(sender, TextBox)
            If Not TryTakeEnteredValue(txt) Then Exit Sub
            ' For example, txtMB_AddressDO at TabIndex 3 writes _baseRegister + 3 and shows the
            ' echo in lblMB_AddressDO. The box's TabIndex must lie from 0 to 12 to index
            ' DoSettingLabels.
            _registerAddress2 = CUInt(txt.TabIndex + _baseRegister)
            ReadRegisterIntoLabel(DoSettingLabels()(txt.TabIndex))
            If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                ' After the address row is written, the new address goes into
                ' txtSlaveAddressSerial so that later calls reach the module.
                If txt.TabIndex = 3 Then txtSlaveAddressSerial.Text = lblMB_AddressDO.Text
                txt.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter in a 4918 setting box writes it (function 6) at 1925 + its row, the rows of
    ''' ReadPmuValues2/ShowPmuValues; a box's TabIndex is its row.
    ''' </summary>
    Private Sub OnPmuSettingKeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBaudRatePMU.KeyPress, txtparityPMU.KeyPress, txtSB_ModePMU.KeyPress, txtMB_AddressPMU.KeyPress,
                                                                                  txtResetBatteryHealth.KeyPress, txtOffsetPMU.KeyPress
        If e.KeyChar = Chr(13) Then
            Dim txt As TextBox = CType(sender, TextBox)
            If Not TryTakeEnteredValue(txt) Then Exit Sub
            ' For example, txtOffsetPMU at TabIndex 5 writes register 1930 and shows the echo in
            ' Lbls(5), lblOffsetPMU. TabIndex must be from 0 to 5.
            _registerAddress2 = CUInt(1925 + txt.TabIndex)
            Dim Lbls() As Label = {lblBaudRatePMU, lblParityPMU, lblSB_ModePMU, lblMB_AddressPMU, lblResetBatteryHealth, lblOffsetPMU}
            ReadRegisterIntoLabel(Lbls(txt.TabIndex))
            If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then
                ' Copies a changed slave address into txtSlaveAddressSerial, as the other setting
                ' handlers do.
                If txt.TabIndex = 3 Then txtSlaveAddressSerial.Text = lblMB_AddressPMU.Text
                txt.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' The battery calibration panel shows the battery voltage as it is read (register 400).
    ''' </summary>
    Private Sub OnBatteryVoltageChanged(sender As Object, e As EventArgs) Handles lblBatteryvoltage.TextChanged
        ' Runs on every text change, including the clear to "" that ShowAnalogValues does just
        ' before setting the reading, so this label briefly goes empty.
        lbBatteryvoltage.Text = lblBatteryvoltage.Text
    End Sub

    ''' <summary>
    ''' Enter pairs the multimeter's battery voltage with the module's reading, as VoltageMin0KeyPress
    ''' does for AI0, and puts multimeter minus reading into txtOffsetPMU, whose Enter writes register
    ''' 1930. The code gives no formula; this difference is inferred.
    ''' </summary>
    Private Sub OnMultimeterKeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMoltiMetrValue.KeyPress
        If e.KeyChar = ChrW(Keys.Return) AndAlso txtMoltiMetrValue.Text <> "" Then
            If Not IsReading(txtMoltiMetrValue.Text) OrElse Not IsReading(lbBatteryvoltage.Text) Then Exit Sub
            ' Parsing uses CI, so the decimal separator follows that culture and not the user's
            ' settings.
            _doubleValue25 = Convert.ToDouble(txtMoltiMetrValue.Text, CI)
            _batteryVoltageValue = Convert.ToDouble(lbBatteryvoltage.Text, CI)
            ' Example: a multimeter reading of 12.5 and a module reading of 12.25 give 0.25, which
            ' goes into txtOffsetPMU.
            _doubleValue27 = _doubleValue25 - _batteryVoltageValue
            txtOffsetPMU.Text = _doubleValue27.ToString(CI)
            ' Focus moves to txtOffsetPMU. Nothing is written until Enter is pressed there, which
            ' runs OnPmuSettingKeyPress.
            txtOffsetPMU.Select()
        End If
    End Sub
#End Region

End Class
