' Binds the settings form's labels and input boxes to Modbus register addresses and pushes
' serial-port combo box choices to the device. Configuration routines give label groups fixed
' addresses on "Unlock" and empty them otherwise, and choosing a slave renumbers a block of nine
' box and label pairs. A combo box change goes through OnPortComboChanged to WriteToRTU, which
' picks the register, calls Write and logs the change. Write and ReadFromRTU share a 16-bit signed
' convention: values above 32767 are sent as negatives, and negative reads are shifted back up by
' 65536 before WriteLables shows them. Password checking hides a lock panel and enables its target
' panel.
Imports AdvancedHMIControls
Imports System.Threading

Partial Public Class frmSetting_TCPIP
    Inherits Form

    ''' <summary>
    ''' Raw value from the last successful read, kept before ReadFromRTU shifts negatives into the
    ''' unsigned range.
    ''' </summary>
    Dim _lastReadValue As Integer

    ''' <summary>
    ''' Address of the most recent write from WriteToRTU, set just before each Write call.
    ''' </summary>
    Dim _plcAddress As String
    ''' <summary>
    ''' Source name passed with every log entry that WriteToRTU writes.
    ''' </summary>
    Dim _logSource As String


#Region "CONFIGURATION"
    ''' <summary>
    ''' Acts only when _connectionType is one of the two checked strings; otherwise no label
    ''' changes. "Unlock" binds the fault-detection labels to registers 40532 to 40548, with 40540
    ''' and 40542 to 40544 not assigned here. Any other condition empties every one of those
    ''' addresses. Condition is only read.
    ''' </summary>
    Sub FaultDetectionConfiguration(ByRef Condition As String)


        If _connectionType = "Set As Slave" Or _connectionType = " Fault Detection" Then
            If Condition = "Unlock" Then

                lblOverCurrentLevelPhaseA.PLCAddressValue = "40532"
                lblOverCurrentLevelPhaseB.PLCAddressValue = "40533"
                lblOverCurrentLevelPhaseC.PLCAddressValue = "40534"
                lblEarthFaultLevel.PLCAddressValue = "40535"
                lblFaultTime.PLCAddressValue = "40536"
                lblInrushBlockingTime.PLCAddressValue = "40537"
                lblResetType.PLCAddressValue = "40538"
                lblResetTime.PLCAddressValue = "40539"
                lblPermissiblePhaseDifference.PLCAddressValue = "40541"

                lblInrushBlockingEnable.PLCAddressValue = "40545"
                lblpermissibleVoltageDifference.PLCAddressValue = "40546"
                lblSectionCounter.PLCAddressValue = "40547"
                lblSectionResetTime.PLCAddressValue = "40548"
            Else
                lblOverCurrentLevelPhaseA.PLCAddressValue = ""
                lblOverCurrentLevelPhaseB.PLCAddressValue = ""
                lblOverCurrentLevelPhaseC.PLCAddressValue = ""
                lblEarthFaultLevel.PLCAddressValue = ""
                lblFaultTime.PLCAddressValue = ""
                lblInrushBlockingTime.PLCAddressValue = ""
                lblResetType.PLCAddressValue = ""
                lblResetTime.PLCAddressValue = ""
                lblPermissiblePhaseDifference.PLCAddressValue = ""

                lblInrushBlockingEnable.PLCAddressValue = ""
                lblpermissibleVoltageDifference.PLCAddressValue = ""
                lblSectionCounter.PLCAddressValue = ""
                lblSectionResetTime.PLCAddressValue = ""
            End If

        End If


    End Sub

    ''' <summary>
    ''' On "Unlock" only lblScan gets an address, and the fifteen scaling labels are not addressed
    ''' here. Any other condition empties all fifteen addresses, plus both the address and the shown
    ''' value of lblScan.
    ''' </summary>
    Sub AIScalingFactorConfiguration(ByRef Condition As String)
        Dim MyBasicLabel() As BasicLabel = {lblAIScaling1, lblAIScaling2, lblAIScaling3, lblAIScaling4, lblAIScaling5, lblAIScaling6, lblAIScaling7, lblAIScaling8, lblAIScaling9, lblAIScaling10, lblAIScaling11, lblAIScaling12, lblAIScaling13, lblAIScaling14, lblAIScaling15}
        If Condition = "Unlock" Then
            lblScan.PLCAddressValue = "50036"
        Else
            Dim length As Integer = MyBasicLabel.Length - 1
            For i As Integer = 0 To length
                MyBasicLabel(i).PLCAddressValue = ""

            Next

            lblScan.PLCAddressValue = ""
            lblScan.Value = ""
        End If


    End Sub
    ''' <summary>
    ''' Follows the same pattern for the sixty labels BasicLabel2000 to BasicLabel2059. "Unlock"
    ''' gives lblScan its address, and anything else empties all sixty addresses along with
    ''' lblScan's address and value.
    ''' </summary>
    Sub LocalI_OMappingConfiguration(ByRef Condition As String)
        Dim MyBasicLabel() As BasicLabel = {
                                            BasicLabel2000, BasicLabel2001, BasicLabel2002, BasicLabel2003, BasicLabel2004, BasicLabel2005, BasicLabel2006, BasicLabel2007, BasicLabel2008, BasicLabel2009, BasicLabel2010, BasicLabel2011, BasicLabel2012, BasicLabel2013, BasicLabel2014, BasicLabel2015, BasicLabel2016, BasicLabel2017, BasicLabel2018, BasicLabel2019,
                                            BasicLabel2020, BasicLabel2021, BasicLabel2022, BasicLabel2023, BasicLabel2024, BasicLabel2025, BasicLabel2026, BasicLabel2027, BasicLabel2028, BasicLabel2029, BasicLabel2030, BasicLabel2031, BasicLabel2032, BasicLabel2033, BasicLabel2034, BasicLabel2035, BasicLabel2036, BasicLabel2037, BasicLabel2038, BasicLabel2039,
                                            BasicLabel2040, BasicLabel2041, BasicLabel2042, BasicLabel2043, BasicLabel2044, BasicLabel2045, BasicLabel2046, BasicLabel2047, BasicLabel2048, BasicLabel2049, BasicLabel2050, BasicLabel2051, BasicLabel2052, BasicLabel2053, BasicLabel2054, BasicLabel2055, BasicLabel2056, BasicLabel2057, BasicLabel2058, BasicLabel2059
                                           }
        If Condition = "Unlock" Then
            Dim length As Integer = MyBasicLabel.Length - 1
            For i As Integer = 0 To length
                lblScan.PLCAddressValue = "50036"
            Next
        Else
            Dim length As Integer = MyBasicLabel.Length - 1
            For i As Integer = 0 To length
                MyBasicLabel(i).PLCAddressValue = ""
            Next

            lblScan.PLCAddressValue = ""
            lblScan.Value = ""
        End If


    End Sub

#End Region


#Region "MODBUS REGISTER ASSIGMENT"
    ''' <summary>
    ''' Gives slave N the nine consecutive registers starting at 40262 + 9 × (N − 1), so slave 1
    ''' gets 40262 to 40270 and slave 2 gets 40271 to 40279. boxes(i) and labels(i) share one
    ''' address, so a box writes the register its label reads. Both arrays must keep nine entries to
    ''' match the block size of 9.
    ''' </summary>
    Private Sub UpdateSlaveAddresses(ByVal SlaveValue As Integer)

        Dim boxes() As KeyboardInput = {txtAddress, txtMaximumDI, txtMaximumDO, txtMaximumAI, txtMaximumAO, _
                                         txtRS485Port, txtAIDeadband2, txtFunctionCodeForReadingAI, txtRegisterTypeForReadingAI}
        Dim labels() As BasicLabel = {lblAddress, lblMaximumDI, lblMaximumDO, lblMaximumAI, lblMaximumAO, lblAIDeadband1, _
                                         lblAIDeadband2, lblFunctionCodeForReadingAI, lblRegisterTypeForReadingAI}
        ' Old values are blanked first so readings from the previous slave do not show under the
        ' new addresses.
        ClearSlaveLabels()
        Dim PrimaryModbusAddress As Integer = 40262
        Dim AA As Integer
        Dim count As Integer = boxes.Length - 1
        For i As Integer = 0 To count
            AA = (PrimaryModbusAddress + (SlaveValue * 9) - 9) + i
            boxes(i).PLCAddressWriteValue.PLCAddress = AA.ToString
            labels(i).PLCAddressValue = AA.ToString
        Next


    End Sub
    ''' <summary>
    ''' This label list must stay the same as the one in UpdateSlaveAddresses so that every
    ''' readdressed label is blanked.
    ''' </summary>
    Private Sub ClearSlaveLabels()

        Dim labels() As BasicLabel = {lblAddress, lblMaximumDI, lblMaximumDO, lblMaximumAI, lblMaximumAO, lblAIDeadband1, _
                                         lblAIDeadband2, lblFunctionCodeForReadingAI, lblRegisterTypeForReadingAI}
        For Each lbl As BasicLabel In labels
            lbl.Value = ""
        Next
    End Sub
#End Region


#Region "SENDING AND READING OF DATA"
    ''' <summary>
    ''' Both local copies equal mode, so mode picks the case, and Select Case takes the first match.
    ''' If mode equals the saved settings password, the entry must equal mode. If mode equals the
    ''' literal case, the entry must equal _expectedCode instead. A match hides lockPanel and
    ''' enables targetPanel, a miss shows a message box, and a mode that matches neither case does
    ''' nothing.
    ''' </summary>
    Private Sub CheckAccessAndSwitchPanels(ByRef enteredPassword As String, ByRef mode As String, ByRef lockPanel As Panel, ByRef targetPanel As Panel)
        Dim defaultPW As String = mode
        Dim newPW As String = mode


        Select Case newPW
            Case My.Settings.SettingsPanelPassword
                If enteredPassword = defaultPW Then
                    lockPanel.Visible = False
                    targetPanel.Enabled = True

                Else
                    MessageBox.Show("Incorrect Password")
                End If

            Case "123456"
                If enteredPassword = _expectedCode Then
                    lockPanel.Visible = False
                    targetPanel.Enabled = True
                    Exit Sub
                Else
                    MessageBox.Show("Incorrect Password")


                End If
        End Select
    End Sub

    Private Sub OnPortComboChanged(sender As Object, e As EventArgs) Handles cmbProtocol1.SelectedIndexChanged, cmbStopBits1.SelectedIndexChanged, cmbParity1.SelectedIndexChanged, cmbBaudRate1.SelectedIndexChanged, cmbBaudRate3.SelectedIndexChanged, cmbParity3.SelectedIndexChanged, cmbStopBits3.SelectedIndexChanged, cmbProtocol3.SelectedIndexChanged, cmbBaudRate2.SelectedIndexChanged, cmbParity2.SelectedIndexChanged, cmbStopBits2.SelectedIndexChanged, cmbProtocol2.SelectedIndexChanged
        ' The control's name selects the register in WriteToRTU, so a renamed combo box would
        ' match no case and write nothing.
        Dim combo As ComboBox = DirectCast(sender, ComboBox)
        WriteToRTU(combo.Name)
        ' Set only after the write and the log entry have finished.
        _statusMessage = "ComboBoxRead"
    End Sub
    Sub WriteToRTU(ByVal Name As String)
        Dim PrimaryModbusAddress As String
        ' Each case writes to the register its port's label reads back (CommunicationConfiguration:
        ' port 2 from 40017, port 3 from 40022, port 1 from 40026). A name that matches no case
        ' writes and logs nothing.
        Select Case Name

            ' Within each port, baud rate, parity, stop bits and protocol sit on consecutive
            ' registers in that order.
            Case "cmbBaudRate1"
                PrimaryModbusAddress = "40026"
                _plcAddress = PrimaryModbusAddress

                Write(_plcAddress, cmbBaudRate1.Text)

                ' The bracketed number is the address minus 40001, so this case logs "40026 (25)
                ' set to value [...]".
                WriteLogText(_logSource, PrimaryModbusAddress & " (" & (Convert.ToInt32(_plcAddress) - 40001) & ")" & " set to value [" & cmbBaudRate1.Text & "]")
            Case "cmbParity1"
                PrimaryModbusAddress = "40027"
                _plcAddress = PrimaryModbusAddress

                Write(_plcAddress, cmbParity1.Text)

                WriteLogText(_logSource, PrimaryModbusAddress & " (" & (Convert.ToInt32(_plcAddress) - 40001) & ")" & " set to value [" & cmbParity1.Text & "]")
            Case "cmbStopBits1"
                PrimaryModbusAddress = "40028"
                _plcAddress = PrimaryModbusAddress

                Write(_plcAddress, cmbStopBits1.Text)

                WriteLogText(_logSource, PrimaryModbusAddress & " (" & (Convert.ToInt32(_plcAddress) - 40001) & ")" & " set to value [" & cmbStopBits1.Text & "]")
            Case "cmbProtocol1"
                PrimaryModbusAddress = "40029"
                _plcAddress = PrimaryModbusAddress

                Write(_plcAddress, cmbProtocol1.Text)

                WriteLogText(_logSource, PrimaryModbusAddress & " (" & (Convert.ToInt32(_plcAddress) - 40001) & ")" & " set to value [" & cmbProtocol1.Text & "]")
            Case "cmbBaudRate2"
                PrimaryModbusAddress = "40017"
                _plcAddress = PrimaryModbusAddress

                Write(_plcAddress, cmbBaudRate2.Text)

                WriteLogText(_logSource, PrimaryModbusAddress & " (" & (Convert.ToInt32(_plcAddress) - 40001) & ")" & " set to value [" & cmbBaudRate2.Text & "]")
            Case "cmbParity2"
                PrimaryModbusAddress = "40018"
                _plcAddress = PrimaryModbusAddress

                Write(_plcAddress, cmbParity2.Text)

                WriteLogText(_logSource, PrimaryModbusAddress & " (" & (Convert.ToInt32(_plcAddress) - 40001) & ")" & " set to value [" & cmbParity2.Text & "]")
            Case "cmbStopBits2"
                PrimaryModbusAddress = "40019"
                _plcAddress = PrimaryModbusAddress

                Write(_plcAddress, cmbStopBits2.Text)

                WriteLogText(_logSource, PrimaryModbusAddress & " (" & (Convert.ToInt32(_plcAddress) - 40001) & ")" & " set to value [" & cmbStopBits2.Text & "]")

            Case "cmbProtocol2"
                PrimaryModbusAddress = "40020"
                _plcAddress = PrimaryModbusAddress

                Write(_plcAddress, cmbProtocol2.Text)

                WriteLogText(_logSource, PrimaryModbusAddress & " (" & (Convert.ToInt32(_plcAddress) - 40001) & ")" & " set to value [" & cmbProtocol2.Text & "]")


            Case "cmbBaudRate3"
                PrimaryModbusAddress = "40022"
                _plcAddress = PrimaryModbusAddress

                Write(_plcAddress, cmbBaudRate3.Text)

                WriteLogText(_logSource, PrimaryModbusAddress & " (" & (Convert.ToInt32(_plcAddress) - 40001) & ")" & " set to value [" & cmbBaudRate3.Text & "]")

            Case "cmbParity3"
                PrimaryModbusAddress = "40023"
                _plcAddress = PrimaryModbusAddress

                Write(_plcAddress, cmbParity3.Text)

                WriteLogText(_logSource, PrimaryModbusAddress & " (" & (Convert.ToInt32(_plcAddress) - 40001) & ")" & " set to value [" & cmbParity3.Text & "]")
            Case "cmbStopBits3"
                PrimaryModbusAddress = "40024"
                _plcAddress = PrimaryModbusAddress

                Write(_plcAddress, cmbStopBits3.Text)

                WriteLogText(_logSource, PrimaryModbusAddress & " (" & (Convert.ToInt32(_plcAddress) - 40001) & ")" & " set to value [" & cmbStopBits3.Text & "]")

            Case "cmbProtocol3"
                PrimaryModbusAddress = "40025"
                _plcAddress = PrimaryModbusAddress

                Write(_plcAddress, cmbProtocol3.Text)

                WriteLogText(_logSource, PrimaryModbusAddress & " (" & (Convert.ToInt32(_plcAddress) - 40001) & ")" & " set to value [" & cmbProtocol3.Text & "]")


        End Select


    End Sub
    ''' <summary>
    ''' The combo text is converted to an integer, so non-numeric text raises a FormatException from
    ''' Convert.ToInt32, and nothing here catches it. The string address from WriteToRTU reaches the
    ''' Integer parameter by implicit conversion.
    ''' </summary>
    Public Sub Write(ByRef PLCADress As Integer, ByRef ComboBaxValue As String)
        Dim slaveNumber As Integer = Convert.ToInt32(ComboBaxValue)
        ' Values above 32767 are sent as their 16-bit signed equivalent; for example, 40000
        ' becomes 40000 − 65536 = −25536.
        If slaveNumber > 32767 Then
            CType(GetModbusTcp(), Drivers.Modbus.ModbusBase).Write(CStr(PLCADress), CStr(slaveNumber - 65536))
        Else
            CType(GetModbusTcp(), Drivers.Modbus.ModbusBase).Write(CStr(PLCADress), CStr(slaveNumber))
        End If
    End Sub
    Private Sub OnSlaveSelected(sender As Object, e As EventArgs) Handles cmbSlave.SelectedIndexChanged
        ' SelectedIndex is −1 when nothing is selected, and that case is skipped. Index 0 maps to
        ' slave 1.
        If cmbSlave.SelectedIndex > -1 Then
            Dim slaveIndex As Integer = cmbSlave.SelectedIndex + 1
            Dim selectedItem As Object = cmbSlave.SelectedItem
            UpdateSlaveAddresses(slaveIndex)
        End If
    End Sub





    Public Sub ReadFromRTU(ByRef PLCADDRESS As String)


        ' Any read or conversion error is swallowed, and both labels are cleared.
        Try
            ' Blocks the calling thread for 100 ms before every read.
            Thread.Sleep(100)

            _lastReadValue = Convert.ToInt32(CType(GetModbusTcp(), Drivers.Modbus.ModbusBase).Read(PLCADDRESS))
            Dim DValue As Integer = _lastReadValue
            ' Reverses Write's shift, so a read of −25536 becomes 40000 and a 16-bit read reaches
            ' WriteLables within 0 to 65535.
            If DValue < 0 Then
                DValue = DValue + 65536
            End If

            WriteLables(DValue)


        Catch ex As Exception
            lblValue.Text = ""
            lblLedState.Text = ""
        End Try

    End Sub
    Public Sub WriteLables(ByRef value As Integer)

        lblValue.Text = value.ToString

        ' A value of 65535 shows "OFF", 60000 to 65534 shows "ON", and anything lower, including
        ' 0, shows "Not Ack". lblValue shows the number unchanged.
        If value = 65535 Then
            lblLedState.Text = "OFF"
        ElseIf value >= 60000 Then
            lblLedState.Text = "ON"
        Else
            lblLedState.Text = "Not Ack"
        End If

    End Sub

#End Region


End Class
