' Turns Enter presses on the settings screen's keyboard-input boxes into device writes, starts a
' settings load from the device, and keeps a dotted LAN IP string built from four octet labels.
' About a dozen handlers share one body: each sets _statusMessage, casts the sender to a
' KeyboardInput, and passes that control's write address and text to LogModbusAddress.
' UpdateLanIpFromLabel fills str_OldIPAddress whenever an octet label changes. ApplyTcpIpSettings
' reads that field later, so it only has an address after at least one octet label has raised
' ValueChanged with a non-empty value.
Imports AdvancedHMIDrivers
Imports AdvancedHMIDrivers.Utilities
Partial Public Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dotted LAN IP built from lblLanIP0 to lblLanIP3 by UpdateLanIpFromLabel, and the only
    ''' address ApplyTcpIpSettings uses. It stays Nothing until an octet label reports a non-empty
    ''' value.
    ''' </summary>
    Dim str_OldIPAddress As String
    ''' <summary>
    ''' Staging copy of the same dotted string; every branch of UpdateLanIpFromLabel copies it into
    ''' str_OldIPAddress right away, so the two always match after that handler runs.
    ''' </summary>
    Dim _lanIpText As String

    ''' <summary>
    ''' Shared write pattern for the general configuration boxes. Which field is written comes only
    ''' from the sender's PLCAddressWriteValue.PLCAddress, so a box added to this Handles list
    ''' writes to whatever address its designer properties hold. CType throws InvalidCastException
    ''' if a control of another type is ever wired here.
    ''' </summary>
    Private Sub OnKeyboardAddressEntered(sender As Object, e As EventArgs) Handles txtDefault.EnterKeyPressed, txtConfigurationReserved3.EnterKeyPressed, txtMaxAnalogOutOutsChannals.EnterKeyPressed, txtConfigurationReserved5.EnterKeyPressed, txtSystemFrequency.EnterKeyPressed, txtMaxAnalogOutOutsSettings.EnterKeyPressed, txtConfigurationReserved4.EnterKeyPressed, txtSettingsGroup.EnterKeyPressed, txtMaximumAnalogInput.EnterKeyPressed, txtLCDType.EnterKeyPressed, txtMaximumDigitalOutputs.EnterKeyPressed, txtPasswordLevel1.EnterKeyPressed, txtFrimwareVersion.EnterKeyPressed, txtMaximumDigitalInputs.EnterKeyPressed, txtCompactIEDModem.EnterKeyPressed, txtPasswordLevel2.EnterKeyPressed
        ' Every handler in this file sets this same value before handing the write on, so code
        ' that reads _statusMessage cannot tell which group of boxes was used.
        _statusMessage = "30596"
        Dim s As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        ' In Visual Basic, a Nothing string compares equal to "", so both an empty and a Nothing
        ' Text skip the write and leave the device value as it was.
        If s.Text <> "" Then LogModbusAddress(s.PLCAddressWriteValue.PLCAddress, s.Text)

    End Sub

    ''' <summary>
    ''' Runs on the Load button: it writes "1" to address "182416" through GetModbusTcp, then sends
    ''' a progress text to address "182430" through LogModbusAddress.
    ''' </summary>
    Private Sub WriteInitialModbusValue(sender As Object, e As EventArgs) Handles btnLoad.Click
        Try
            _statusMessage = "30596"
            ' The write comes before the log call, so if Write throws, the progress text is never
            ' sent and control jumps to the Catch.
            Me.GetModbusTcp().Write("182416", "1")
            ' The group number is taken from the label text as it is; for example,
            ' lbSettingsGroup.Text = "3" gives "Loading Setting from Device #3...". An empty label
            ' gives "Loading Setting from Device #...".
            LogModbusAddress("182430", "Loading Setting from Device #" & lbSettingsGroup.Text & "...")

        Catch ex As Exception
            ' Any exception from either call lands here, and only its Message is shown. The error
            ' is not logged or rethrown, so the handler always returns normally.
            MessageBox.Show("Loading Setting from Device failed: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Covers the LAN, CAN and communication boxes. Each LAN IP, subnet, gateway and MAC box is a
    ''' separate control, so changing a whole address takes one Enter press per part, and each press
    ''' writes only that one part.
    ''' </summary>
    Private Sub OnKeyboardAddressConfirmed(sender As Object, e As EventArgs) Handles txtCommunicationReserved9.EnterKeyPressed, txtCommunicationReserved10.EnterKeyPressed, txtCommunicationReserved7.EnterKeyPressed, txtCommunicationReserved8.EnterKeyPressed, txtCommunicationReserved5.EnterKeyPressed, txtCommunicationReserved6.EnterKeyPressed, txtCommunicationReserved3.EnterKeyPressed, txtCommunicationReserved4.EnterKeyPressed, txtCommunicationReserved1.EnterKeyPressed, txtCommunicationReserved2.EnterKeyPressed, txtCAN_BR.EnterKeyPressed, txtCANADDRESS.EnterKeyPressed, txtLanGW0.EnterKeyPressed, txtLanGW1.EnterKeyPressed, txtLanGW2.EnterKeyPressed, txtLanGW3.EnterKeyPressed, txtLANKeepAliveTime.EnterKeyPressed, txtLANTCPListenPortNumber.EnterKeyPressed, txtLanSN0.EnterKeyPressed, txtLanSN1.EnterKeyPressed, txtLanSN2.EnterKeyPressed, txtLanSN3.EnterKeyPressed, txtLanIP3.EnterKeyPressed, txtLanIP2.EnterKeyPressed, txtLanIP1.EnterKeyPressed, txtLanIP0.EnterKeyPressed, txtLanMac5.EnterKeyPressed, txtLanMac4.EnterKeyPressed, txtLanMac0.EnterKeyPressed, txtLanMac1.EnterKeyPressed, txtLanMac2.EnterKeyPressed, txtLanMac3.EnterKeyPressed
        _statusMessage = "30596"
        Dim s As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        ' A part left empty is skipped, while the parts that did have text have already been
        ' written.
        If s.Text <> "" Then LogModbusAddress(s.PLCAddressWriteValue.PLCAddress, s.Text)
    End Sub

    ''' <summary>
    ''' Same body for the DNP boxes; the handler's name has no effect on what it does, because every
    ''' box listed here writes its own text to its own address.
    ''' </summary>
    Private Sub OnKeyboardAddressChanged(sender As Object, e As EventArgs) Handles txtDNPMasterAddress.EnterKeyPressed, txtDNPReserved10.EnterKeyPressed, txtDNPLinkStatusPeriod.EnterKeyPressed, txtDNPReserved9.EnterKeyPressed, txtDNPALTimeout.EnterKeyPressed, txtDNPReserved8.EnterKeyPressed, txtDNPFragmentSize.EnterKeyPressed, txtDNPReserved7.EnterKeyPressed, txtDNPUnsolicitedRetry.EnterKeyPressed, txtDNPReserved6.EnterKeyPressed, txtDNPDLLConfirm.EnterKeyPressed, txtDNPReserved5.EnterKeyPressed, txtDNPDllTimeout.EnterKeyPressed, txtDNPReserved4.EnterKeyPressed, txtDNPDLLRetry.EnterKeyPressed, txtDNPReserved3.EnterKeyPressed, txtDNPInitialUnsolicitedMessage.EnterKeyPressed, txtDNPReserved2.EnterKeyPressed, txtDNPSlaveAddress.EnterKeyPressed, txtDNPAnalogInputDefaultVariation.EnterKeyPressed, txtDNPUnsolicitedMAXEvents.EnterKeyPressed, txtDNPUsePort.EnterKeyPressed, txtDNPUnsolicitedEventsDelay.EnterKeyPressed
        _statusMessage = "30596"
        Dim s As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        If s.Text <> "" Then LogModbusAddress(s.PLCAddressWriteValue.PLCAddress, s.Text)
    End Sub

    ''' <summary>
    ''' Same write path for the Modbus and RS485 boxes, including txtModbusMode and txtAddress.
    ''' Their values are not checked here, so any non-empty text the keyboard control accepts is
    ''' passed on.
    ''' </summary>
    Private Sub OnKeyboardAddressValidated(sender As Object, e As EventArgs) Handles txtRegisterTypeForReadingAI.EnterKeyPressed, txtModbusMode.EnterKeyPressed, txtFunctionCodeForReadingAI.EnterKeyPressed, txtAddress.EnterKeyPressed, txtAIDeadband2.EnterKeyPressed, txtMaximumDO.EnterKeyPressed, txtRS485Port.EnterKeyPressed, txtMaximumDI.EnterKeyPressed, txtMaximumAI.EnterKeyPressed, txtMaximumAO.EnterKeyPressed
        _statusMessage = "30596"
        Dim s As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        If s.Text <> "" Then LogModbusAddress(s.PLCAddressWriteValue.PLCAddress, s.Text)
    End Sub

    ''' <summary>
    ''' Same body for the IEC boxes, including the three IEC_Reserved controls, which are wired
    ''' exactly like the named fields.
    ''' </summary>
    Private Sub OnKeyboardAddressLeft(sender As Object, e As EventArgs) Handles txtIECLinkAddressSize.EnterKeyPressed, IEC_Reserved_4.EnterKeyPressed, txtIECBalanced.EnterKeyPressed, IEC_Reserved_3.EnterKeyPressed, txtIECMaximumAllowableDelayinCommand.EnterKeyPressed, txtIECSelectTimeout.EnterKeyPressed, IEC_Reserved_2.EnterKeyPressed, txtIECCyclicTransmissionPeriod.EnterKeyPressed, txtConfirmationMode.EnterKeyPressed, txtIEC101UsePort.EnterKeyPressed, txtIECClockValidPeriod.EnterKeyPressed, txtIECSlaveAddress.EnterKeyPressed, txtUnstructured.EnterKeyPressed, txtIECMAXASDUSize.EnterKeyPressed, txtIECConfirmTimeout.EnterKeyPressed, txtIEC_COA.EnterKeyPressed, txtIECCOTSize.EnterKeyPressed, txtIECSelectRequired.EnterKeyPressed, txtIECMaxRetries.EnterKeyPressed, txtIECCOASize.EnterKeyPressed, txtIECIOASize.EnterKeyPressed, txtIECRxFrameTimeout.EnterKeyPressed
        _statusMessage = "30596"
        Dim s As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        If s.Text <> "" Then LogModbusAddress(s.PLCAddressWriteValue.PLCAddress, s.Text)
    End Sub

    ''' <summary>
    ''' Same body for the CT, VT, NCT ratio, DI and DO boxes. Ratio text is passed on as typed, with
    ''' no parsing or range check here.
    ''' </summary>
    Private Sub OnKeyboardAddressClosed(sender As Object, e As EventArgs) Handles txtDI.EnterKeyPressed, txtNCTRatio.EnterKeyPressed, txtDO_OpenStatus.EnterKeyPressed, txtDI_DebounceTime.EnterKeyPressed, txtCTRatio.EnterKeyPressed, txtVTRatio.EnterKeyPressed, txtDO_CloseStatus.EnterKeyPressed, txtDO_PulseDuration.EnterKeyPressed, txtAI_DeadBand.EnterKeyPressed
        _statusMessage = "30596"
        Dim s As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        If s.Text <> "" Then LogModbusAddress(s.PLCAddressWriteValue.PLCAddress, s.Text)
    End Sub

    ''' <summary>
    ''' Same body for KeyboardInput518 to KeyboardInput549, 32 controls. It writes on Enter like the
    ''' others, whatever the name suggests.
    ''' </summary>
    Private Sub OnKeyboardAddressOpened(sender As Object, e As EventArgs) Handles KeyboardInput535.EnterKeyPressed, KeyboardInput534.EnterKeyPressed, KeyboardInput537.EnterKeyPressed, KeyboardInput536.EnterKeyPressed, KeyboardInput539.EnterKeyPressed, KeyboardInput538.EnterKeyPressed, KeyboardInput541.EnterKeyPressed, KeyboardInput540.EnterKeyPressed, KeyboardInput543.EnterKeyPressed, KeyboardInput542.EnterKeyPressed, KeyboardInput545.EnterKeyPressed, KeyboardInput544.EnterKeyPressed, KeyboardInput547.EnterKeyPressed, KeyboardInput546.EnterKeyPressed, KeyboardInput549.EnterKeyPressed, KeyboardInput548.EnterKeyPressed, KeyboardInput519.EnterKeyPressed, KeyboardInput518.EnterKeyPressed, KeyboardInput521.EnterKeyPressed, KeyboardInput520.EnterKeyPressed, KeyboardInput523.EnterKeyPressed, KeyboardInput522.EnterKeyPressed, KeyboardInput525.EnterKeyPressed, KeyboardInput524.EnterKeyPressed, KeyboardInput527.EnterKeyPressed, KeyboardInput526.EnterKeyPressed, KeyboardInput529.EnterKeyPressed, KeyboardInput528.EnterKeyPressed, KeyboardInput531.EnterKeyPressed, KeyboardInput530.EnterKeyPressed, KeyboardInput533.EnterKeyPressed, KeyboardInput532.EnterKeyPressed
        _statusMessage = "30596"
        Dim s As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        If s.Text <> "" Then LogModbusAddress(s.PLCAddressWriteValue.PLCAddress, s.Text)
    End Sub

    ''' <summary>
    ''' Writes just like the other handlers for KeyboardInput500 to KeyboardInput515, 16 controls.
    ''' Nothing is cancelled or undone here.
    ''' </summary>
    Private Sub OnKeyboardAddressCancelled(sender As Object, e As EventArgs) Handles KeyboardInput501.EnterKeyPressed, KeyboardInput500.EnterKeyPressed, KeyboardInput503.EnterKeyPressed, KeyboardInput502.EnterKeyPressed, KeyboardInput505.EnterKeyPressed, KeyboardInput504.EnterKeyPressed, KeyboardInput507.EnterKeyPressed, KeyboardInput506.EnterKeyPressed, KeyboardInput509.EnterKeyPressed, KeyboardInput508.EnterKeyPressed, KeyboardInput511.EnterKeyPressed, KeyboardInput510.EnterKeyPressed, KeyboardInput513.EnterKeyPressed, KeyboardInput512.EnterKeyPressed, KeyboardInput515.EnterKeyPressed, KeyboardInput514.EnterKeyPressed
        _statusMessage = "30596"
        Dim s As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        If s.Text <> "" Then LogModbusAddress(s.PLCAddressWriteValue.PLCAddress, s.Text)
    End Sub

    ''' <summary>
    ''' Same body for KeyboardInput550 to KeyboardInput565, 16 controls.
    ''' </summary>
    Private Sub OnKeyboardWriteRequested(sender As Object, e As EventArgs) Handles KeyboardInput551.EnterKeyPressed, KeyboardInput550.EnterKeyPressed, KeyboardInput553.EnterKeyPressed, KeyboardInput552.EnterKeyPressed, KeyboardInput555.EnterKeyPressed, KeyboardInput554.EnterKeyPressed, KeyboardInput557.EnterKeyPressed, KeyboardInput556.EnterKeyPressed, KeyboardInput559.EnterKeyPressed, KeyboardInput558.EnterKeyPressed, KeyboardInput561.EnterKeyPressed, KeyboardInput560.EnterKeyPressed, KeyboardInput563.EnterKeyPressed, KeyboardInput562.EnterKeyPressed, KeyboardInput565.EnterKeyPressed, KeyboardInput564.EnterKeyPressed
        _statusMessage = "30596"
        Dim s As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        If s.Text <> "" Then LogModbusAddress(s.PLCAddressWriteValue.PLCAddress, s.Text)
    End Sub

    ''' <summary>
    ''' Same body for KeyboardInput516 and KeyboardInput517 only; this method is the only handler
    ''' for those two.
    ''' </summary>
    Private Sub OnKeyboardWriteCompleted(sender As Object, e As EventArgs) Handles KeyboardInput516.EnterKeyPressed, KeyboardInput517.EnterKeyPressed
        _statusMessage = "30596"
        Dim s As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        If s.Text <> "" Then LogModbusAddress(s.PLCAddressWriteValue.PLCAddress, s.Text)
    End Sub

    ''' <summary>
    ''' Same body for KeyboardInput180 and KeyboardInput181; nothing is reset, and their text is
    ''' written like any other box.
    ''' </summary>
    Private Sub OnKeyboardAddressReset(sender As Object, e As EventArgs) Handles KeyboardInput180.EnterKeyPressed, KeyboardInput181.EnterKeyPressed
        _statusMessage = "30596"
        Dim s As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        If s.Text <> "" Then LogModbusAddress(s.PLCAddressWriteValue.PLCAddress, s.Text)
    End Sub

    ''' <summary>
    ''' Despite its name, this handler serves all twenty-seven boxes from txtDeadBand1 to
    ''' txtDeadBand27, not only the first.
    ''' </summary>
    Private Sub txtDeadBand1_EnterKeyPressed(sender As Object, e As EventArgs) Handles txtDeadBand19.EnterKeyPressed, txtDeadBand20.EnterKeyPressed, txtDeadBand21.EnterKeyPressed, txtDeadBand22.EnterKeyPressed, txtDeadBand27.EnterKeyPressed, txtDeadBand23.EnterKeyPressed, txtDeadBand26.EnterKeyPressed, txtDeadBand24.EnterKeyPressed, txtDeadBand25.EnterKeyPressed, txtDeadBand10.EnterKeyPressed, txtDeadBand11.EnterKeyPressed, txtDeadBand12.EnterKeyPressed, txtDeadBand13.EnterKeyPressed, txtDeadBand14.EnterKeyPressed, txtDeadBand15.EnterKeyPressed, txtDeadBand16.EnterKeyPressed, txtDeadBand17.EnterKeyPressed, txtDeadBand18.EnterKeyPressed, txtDeadBand9.EnterKeyPressed, txtDeadBand8.EnterKeyPressed, txtDeadBand7.EnterKeyPressed, txtDeadBand6.EnterKeyPressed, txtDeadBand5.EnterKeyPressed, txtDeadBand4.EnterKeyPressed, txtDeadBand3.EnterKeyPressed, txtDeadBand2.EnterKeyPressed, txtDeadBand1.EnterKeyPressed
        _statusMessage = "30596"
        Dim s As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        If s.Text <> "" Then LogModbusAddress(s.PLCAddressWriteValue.PLCAddress, s.Text)
    End Sub

    ''' <summary>
    ''' Same body for the fault, inrush, section and voltage or phase difference boxes, including
    ''' txtReserved.
    ''' </summary>
    Private Sub OnKeyboardValueCleared(sender As Object, e As EventArgs) Handles txtSectionCounter.EnterKeyPressed, txtpermissibleVoltageDifference.EnterKeyPressed, txtInrushBlockingEnable.EnterKeyPressed, txtPermissiblePhaseDifference.EnterKeyPressed, txtSectionResetTime.EnterKeyPressed, txtReserved.EnterKeyPressed, txtInrushBlockingTime.EnterKeyPressed, txtFaultTime.EnterKeyPressed, txtEarthFaultLevel.EnterKeyPressed, txtOverCurrentLevelPhaseC.EnterKeyPressed, txtOverCurrentLevelPhaseB.EnterKeyPressed, txtOverCurrentLevelPhaseA.EnterKeyPressed
        _statusMessage = "30596"
        Dim s As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        If s.Text <> "" Then LogModbusAddress(s.PLCAddressWriteValue.PLCAddress, s.Text)
    End Sub

    ''' <summary>
    ''' Same body for the fifteen boxes txtAIScaling1 to txtAIScaling15; scaling text is written as
    ''' typed.
    ''' </summary>
    Private Sub OnKeyboardInputFocused(sender As Object, e As EventArgs) Handles txtAIScaling11.EnterKeyPressed, txtAIScaling12.EnterKeyPressed, txtAIScaling13.EnterKeyPressed, txtAIScaling14.EnterKeyPressed, txtAIScaling15.EnterKeyPressed, txtAIScaling6.EnterKeyPressed, txtAIScaling7.EnterKeyPressed, txtAIScaling8.EnterKeyPressed, txtAIScaling9.EnterKeyPressed, txtAIScaling10.EnterKeyPressed, txtAIScaling5.EnterKeyPressed, txtAIScaling4.EnterKeyPressed, txtAIScaling3.EnterKeyPressed, txtAIScaling2.EnterKeyPressed, txtAIScaling1.EnterKeyPressed
        _statusMessage = "30596"
        Dim s As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        If s.Text <> "" Then LogModbusAddress(s.PLCAddressWriteValue.PLCAddress, s.Text)
    End Sub

    ''' <summary>
    ''' Same body for KeyboardInput2000 to KeyboardInput2059, sixty controls, each writing to its
    ''' own address.
    ''' </summary>
    Private Sub OnKeyboardInputDismissed(sender As Object, e As EventArgs) Handles KeyboardInput2059.EnterKeyPressed, KeyboardInput2057.EnterKeyPressed, KeyboardInput2058.EnterKeyPressed, KeyboardInput2050.EnterKeyPressed, KeyboardInput2051.EnterKeyPressed, KeyboardInput2052.EnterKeyPressed, KeyboardInput2053.EnterKeyPressed, KeyboardInput2054.EnterKeyPressed, KeyboardInput2055.EnterKeyPressed, KeyboardInput2056.EnterKeyPressed, KeyboardInput2049.EnterKeyPressed, KeyboardInput2047.EnterKeyPressed, KeyboardInput2048.EnterKeyPressed, KeyboardInput2040.EnterKeyPressed, KeyboardInput2041.EnterKeyPressed, KeyboardInput2042.EnterKeyPressed, KeyboardInput2043.EnterKeyPressed, KeyboardInput2044.EnterKeyPressed, KeyboardInput2045.EnterKeyPressed, KeyboardInput2046.EnterKeyPressed, KeyboardInput2039.EnterKeyPressed, KeyboardInput2037.EnterKeyPressed, KeyboardInput2038.EnterKeyPressed, KeyboardInput2030.EnterKeyPressed, KeyboardInput2031.EnterKeyPressed, KeyboardInput2032.EnterKeyPressed, KeyboardInput2033.EnterKeyPressed, KeyboardInput2034.EnterKeyPressed, KeyboardInput2035.EnterKeyPressed, KeyboardInput2036.EnterKeyPressed, KeyboardInput2029.EnterKeyPressed, KeyboardInput2027.EnterKeyPressed, KeyboardInput2028.EnterKeyPressed, KeyboardInput2020.EnterKeyPressed, KeyboardInput2021.EnterKeyPressed, KeyboardInput2022.EnterKeyPressed, KeyboardInput2023.EnterKeyPressed, KeyboardInput2024.EnterKeyPressed, KeyboardInput2025.EnterKeyPressed, KeyboardInput2026.EnterKeyPressed, KeyboardInput2019.EnterKeyPressed, KeyboardInput2017.EnterKeyPressed, KeyboardInput2018.EnterKeyPressed, KeyboardInput2010.EnterKeyPressed, KeyboardInput2011.EnterKeyPressed, KeyboardInput2012.EnterKeyPressed, KeyboardInput2013.EnterKeyPressed, KeyboardInput2014.EnterKeyPressed, KeyboardInput2015.EnterKeyPressed, KeyboardInput2016.EnterKeyPressed, KeyboardInput2009.EnterKeyPressed, KeyboardInput2007.EnterKeyPressed, KeyboardInput2008.EnterKeyPressed, KeyboardInput2000.EnterKeyPressed, KeyboardInput2001.EnterKeyPressed, KeyboardInput2002.EnterKeyPressed, KeyboardInput2003.EnterKeyPressed, KeyboardInput2004.EnterKeyPressed, KeyboardInput2005.EnterKeyPressed, KeyboardInput2006.EnterKeyPressed
        _statusMessage = "30596"
        Dim s As AdvancedHMIControls.KeyboardInput = CType(sender, AdvancedHMIControls.KeyboardInput)
        If s.Text <> "" Then LogModbusAddress(s.PLCAddressWriteValue.PLCAddress, s.Text)
    End Sub

    Private Sub UpdateLanIpFromLabel(sender As Object, e As EventArgs) Handles lblLanIP3.ValueChanged, lblLanIP2.ValueChanged, lblLanIP1.ValueChanged, lblLanIP0.ValueChanged
        '================== Change LAN_IP 
        Dim a As AdvancedHMIControls.BasicLabel = CType(sender, AdvancedHMIControls.BasicLabel)
        ' The guard checks the sending label's Value, but the string is built from all four
        ' labels' Text. While the labels update one at a time, an intermediate string can mix old
        ' and new octets, and each later event overwrites it. An empty Value leaves the last
        ' address in place.
        If a.Value <> "" Then

            ' Every branch below, including the final Else that handles lblLanIP1, runs the same
            ' three statements, so the name check does not change the result.
            If a.Name = "lblLanIP3" Then
                _lanIpText = lblLanIP0.Text & "." & lblLanIP1.Text & "." & lblLanIP2.Text & "." & lblLanIP3.Text

                str_OldIPAddress = _lanIpText
                ' The same fixed string is stored in _backupFolderName on every path.
                _backupFolderName = "lblLanIP4"
            Else
                If a.Name = "lblLanIP2" Then
                    _lanIpText = lblLanIP0.Text & "." & lblLanIP1.Text & "." & lblLanIP2.Text & "." & lblLanIP3.Text

                    str_OldIPAddress = _lanIpText
                    _backupFolderName = "lblLanIP4"
                Else
                    If a.Name = "lblLanIP0" Then
                        _lanIpText = lblLanIP0.Text & "." & lblLanIP1.Text & "." & lblLanIP2.Text & "." & lblLanIP3.Text

                        str_OldIPAddress = _lanIpText
                        _backupFolderName = "lblLanIP4"
                    Else
                        ' Reached for lblLanIP1, the one octet label not named in the checks
                        ' above.
                        _lanIpText = lblLanIP0.Text & "." & lblLanIP1.Text & "." & lblLanIP2.Text & "." & lblLanIP3.Text
                        str_OldIPAddress = _lanIpText
                        _backupFolderName = "lblLanIP4"

                    End If
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Pushes str_OldIPAddress into the Modbus TCP setup and the main form. If UpdateLanIpFromLabel
    ''' has never stored an address, Nothing is passed to all three places.
    ''' </summary>
    Private Sub ApplyTcpIpSettings()
        '================ Modbus TCP ============
        ModbusTCP_IPInti(502, str_OldIPAddress, 247)
        ' My.Forms.MainForm gives the default instance of the main form and creates it if it does
        ' not exist yet. The driver's IPAddress is set after ModbusTCP_IPInti has run, in that
        ' order.
        My.Forms.MainForm.GetModbusTcpCom().IPAddress = str_OldIPAddress
        ' Mirrors the same string in the main form's IP text box so it shows the address just
        ' applied.
        My.Forms.MainForm.txtIP.Text = str_OldIPAddress

    End Sub

End Class
