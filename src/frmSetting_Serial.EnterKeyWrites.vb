' Handles the serial settings form's button click and the Enter key in its input boxes, and passes
' what was entered on to LogAddressValue. On a btnLoad click, it writes 1 through the object
' returned by GetModbusRtu. It then builds a caption and a message around lbSettingsGroup's text
' and passes them to LogAddressValue. Every other handler runs the same steps: set _lastStatus,
' cast the sender to KeyboardInput, and, when the box holds text, pass that control's
' PLCAddressWriteValue.PLCAddress and its text to LogAddressValue. The handlers share only
' _lastStatus and the Resources_English constants, and the Handles clauses alone decide which
' controls reach which handler.
Imports AdvancedHMIDrivers
Imports AdvancedHMIControls
Partial Public Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the string constants used in this file. One is the status value, one is a caption, one
    ''' is the address the load button writes to, and two wrap the settings-group label in the
    ''' message text. Being Const, their values are fixed when the form is compiled.
    ''' </summary>
    Private NotInheritable Class Resources_English
        ''' <summary>
        ''' Assigned to _lastStatus at the start of every handler in this file, including the button
        ''' handler, so any click or Enter press leaves this value there.
        ''' </summary>
        Public Const cst_ReadBackup As String = "$Lang[cst_ReadBackup]"
        ''' <summary>
        ''' Used only as the caption argument that SaveSettingsGroup passes to LogAddressValue.
        ''' </summary>
        Public Const cst_ReadBackup_ As String = "$Lang[cst_ReadBackup_]"
        ''' <summary>
        ''' Used as the address argument of the Modbus write in SaveSettingsGroup. The value written
        ''' there is always 1.
        ''' </summary>
        Public Const cst_Add_LoadDefault As String = "$Lang[cst_Add_LoadDefault]"
        ''' <summary>
        ''' Placed directly before the settings-group label text. No separator is added, so any
        ''' spacing has to be part of the constant itself.
        ''' </summary>
        Public Const cst_DownLoad_Confirm As String = "$Lang[cst_DownLoad_Confirm]"
        ''' <summary>
        ''' Placed directly after the label text, which closes the message built in
        ''' SaveSettingsGroup.
        ''' </summary>
        Public Const cst_DownLoad_Confirm2 As String = "$Lang[cst_DownLoad_Confirm2]"
    End Class

#Region "---------------------------Ethernet-------------------------------"

#Region "############################Write############################"


    ''' <summary>
    ''' Runs on btnLoad.Click. The parameter named e carries the sender and o the event arguments,
    ''' and neither is read. The group text comes from lbSettingsGroup rather than from the event.
    ''' </summary>
    Private Sub SaveSettingsGroup(ByVal e As System.Object, ByVal o As System.EventArgs) Handles btnLoad.Click

        ' Any exception from the write or from building the message ends the handler inside this
        ' Try. The confirmation step is then skipped and the error message is shown to the user.
        Try
            ' Set as the first step so that the status value is already in place if the write
            ' below throws.
            _lastStatus = Resources_English.cst_ReadBackup

            ' GetModbusRtu is called on each click, and the result is used for this single write
            ' and not kept. A value of 1 goes to the address named by the constant.
            GetModbusRtu().Write(Resources_English.cst_Add_LoadDefault, 1)
            Dim StrCaption As String = Resources_English.cst_ReadBackup_
            ' The message is three parts joined with no added spacing. For example, if
            ' lbSettingsGroup shows 3, the text is cst_DownLoad_Confirm, then 3, then
            ' cst_DownLoad_Confirm2.
            Dim StrText1 As String = Resources_English.cst_DownLoad_Confirm + lbSettingsGroup.Text + Resources_English.cst_DownLoad_Confirm2

            ' Here LogAddressValue receives a caption and a message, not the address-and-value
            ' pair that the Enter-key handlers pass. Any change to its parameters has to keep both
            ' kinds of call working.
            LogAddressValue(StrCaption, StrText1)

        Catch ex As System.Exception
            ' Only the exception's message text is shown. After the box closes the handler returns
            ' normally, and nothing is retried.
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
#End Region

#End Region

#Region "---------------------------IEC-------------------------------"
#Region "############################Write############################"

    ''' <summary>
    ''' Shared Enter-key handler for the 22 IEC controls in its Handles list. Any control added to
    ''' the list must be a KeyboardInput. Otherwise the cast below throws InvalidCastException, and
    ''' with no Try here that exception leaves the handler.
    ''' </summary>
    Private Sub OnAddressWriteEntered(ByVal e As System.Object, ByVal o As System.EventArgs) Handles txtIEC_COA.EnterKeyPressed, txtIEC101UsePort.EnterKeyPressed, txtIECCyclicTransmissionPeriod.EnterKeyPressed, txtIECCOASize.EnterKeyPressed, txtIECCOTSize.EnterKeyPressed, txtIECClockValidPeriod.EnterKeyPressed, txtConfirmationMode.EnterKeyPressed, txtIECBalanced.EnterKeyPressed, txtIECLinkAddressSize.EnterKeyPressed, txtIECIOASize.EnterKeyPressed, txtIECMAXASDUSize.EnterKeyPressed, txtIECSelectRequired.EnterKeyPressed, txtIECSelectTimeout.EnterKeyPressed, txtIECSlaveAddress.EnterKeyPressed, txtIECConfirmTimeout.EnterKeyPressed, txtIECMaximumAllowableDelayinCommand.EnterKeyPressed, txtIECMaxRetries.EnterKeyPressed, txtIECRxFrameTimeout.EnterKeyPressed, txtUnstructured.EnterKeyPressed, IEC_Reserved_2.EnterKeyPressed, IEC_Reserved_4.EnterKeyPressed, IEC_Reserved_3.EnterKeyPressed
        Dim current As KeyboardInput
        ' Updated before the empty check, so pressing Enter on an empty box still changes
        ' _lastStatus even though nothing is sent.
        _lastStatus = Resources_English.cst_ReadBackup
        ' The sender of EnterKeyPressed is the box itself, which is how one handler serves every
        ' listed control.
        current = CType(e, KeyboardInput)
        ' Only an exactly empty string is skipped, so a single space passes the check and is sent.
        ' VB's <> treats Nothing as equal to "", so a Nothing text is also skipped.
        If CType(current, TextBox).Text <> "" Then  'if Lable box is empty, does not update plc
            ' The target address is read from the control's own PLCAddressWriteValue, so each box
            ' carries its own address and this code holds none. The text is passed exactly as
            ' typed, with no parsing or range check.
            LogAddressValue(current.PLCAddressWriteValue.PLCAddress, CType(current, TextBox).Text)
        End If
    End Sub
#End Region
#End Region
#Region "---------------------------DNP-------------------------------"

#Region "############################Write############################"


    ''' <summary>
    ''' Same steps as the IEC handler, applied to the 23 DNP controls listed. Because the body is
    ''' copied in each handler, a change to the send step has to be made in every copy.
    ''' </summary>
    Private Sub OnAddressEntryConfirmed(ByVal e As System.Object, ByVal o As System.EventArgs) Handles txtDNPAnalogInputDefaultVariation.EnterKeyPressed, txtDNPDllTimeout.EnterKeyPressed, txtDNPALTimeout.EnterKeyPressed, txtDNPFragmentSize.EnterKeyPressed, txtDNPMasterAddress.EnterKeyPressed, txtDNPSlaveAddress.EnterKeyPressed, txtDNPLinkStatusPeriod.EnterKeyPressed, txtDNPDLLRetry.EnterKeyPressed, txtDNPDLLConfirm.EnterKeyPressed, txtDNPUnsolicitedMAXEvents.EnterKeyPressed, txtDNPInitialUnsolicitedMessage.EnterKeyPressed, txtDNPUnsolicitedEventsDelay.EnterKeyPressed, txtDNPUnsolicitedRetry.EnterKeyPressed, txtDNPUsePort.EnterKeyPressed, txtDNPReserved10.EnterKeyPressed, txtDNPReserved9.EnterKeyPressed, txtDNPReserved8.EnterKeyPressed, txtDNPReserved2.EnterKeyPressed, txtDNPReserved3.EnterKeyPressed, txtDNPReserved4.EnterKeyPressed, txtDNPReserved5.EnterKeyPressed, txtDNPReserved6.EnterKeyPressed, txtDNPReserved7.EnterKeyPressed
        Dim current As KeyboardInput
        _lastStatus = Resources_English.cst_ReadBackup
        ' Throws InvalidCastException if a listed event is ever raised with a sender that is not a
        ' KeyboardInput.
        current = CType(e, KeyboardInput)
        If CType(current, TextBox).Text <> "" Then  'if Lable box is empty, does not update plc
            ' As in the other handlers, the value is sent only when Enter is pressed. Typing in a
            ' box without pressing Enter sends nothing.
            LogAddressValue(current.PLCAddressWriteValue.PLCAddress, CType(current, TextBox).Text)
        End If
    End Sub
#End Region
#End Region
#Region "---------------------------IEC-------------------------------"
#Region "############################Write############################"

    ''' <summary>
    ''' Despite its name, this handler sends the entry exactly like the others and cancels nothing.
    ''' It serves the ten Modbus serial fields in its Handles list.
    ''' </summary>
    Private Sub OnAddressEntryCancelled(ByVal e As System.Object, ByVal o As System.EventArgs) Handles txtModbusMode.EnterKeyPressed, txtFunctionCodeForReadingAI.EnterKeyPressed, txtRegisterTypeForReadingAI.EnterKeyPressed, txtAddress.EnterKeyPressed, txtAIDeadband2.EnterKeyPressed, txtMaximumAI.EnterKeyPressed, txtMaximumDI.EnterKeyPressed, txtMaximumAO.EnterKeyPressed, txtMaximumDO.EnterKeyPressed, txtRS485Port.EnterKeyPressed
        Dim current As KeyboardInput
        _lastStatus = Resources_English.cst_ReadBackup
        current = CType(e, KeyboardInput)
        If CType(current, TextBox).Text <> "" Then  'if Lable box is empty, does not update plc
            ' txtAddress is one of the listed boxes, and like the rest it sends to whatever
            ' address its own PLCAddressWriteValue holds.
            LogAddressValue(current.PLCAddressWriteValue.PLCAddress, CType(current, TextBox).Text)
        End If
    End Sub
#End Region
#End Region

#Region "---------------------------Functions-------------------------------"
#Region "############################Write############################"
    ''' <summary>
    ''' Handles the 12 function-setting boxes listed, such as the inrush, fault and section values.
    ''' Each Enter press sends one box's text on its own, with no check against the other boxes.
    ''' </summary>
    Private Sub OnAddressUnitEntered(ByVal e As System.Object, ByVal o As System.EventArgs) Handles txtPermissiblePhaseDifference.EnterKeyPressed, txtpermissibleVoltageDifference.EnterKeyPressed, txtInrushBlockingEnable.EnterKeyPressed, txtInrushBlockingTime.EnterKeyPressed, txtFaultTime.EnterKeyPressed, txtEarthFaultLevel.EnterKeyPressed, txtOverCurrentLevelPhaseC.EnterKeyPressed, txtOverCurrentLevelPhaseB.EnterKeyPressed, txtOverCurrentLevelPhaseA.EnterKeyPressed, txtReserved.EnterKeyPressed, txtSectionCounter.EnterKeyPressed, txtSectionResetTime.EnterKeyPressed
        Dim current As KeyboardInput
        _lastStatus = Resources_English.cst_ReadBackup
        current = CType(e, KeyboardInput)
        If CType(current, TextBox).Text <> "" Then  'if Lable box is empty, does not update plc
            ' Values such as the phase A, B and C over-current levels live in separate boxes, so
            ' each one is sent by its own Enter press.
            LogAddressValue(current.PLCAddressWriteValue.PLCAddress, CType(current, TextBox).Text)

        End If
    End Sub
#End Region
#End Region

#Region "---------------------------Channel Parameter-------------------------------"
#Region "############################Write############################"


    ''' <summary>
    ''' Despite the "Read" in its name, this handler sends the entered value on, the same as the
    ''' other handlers. It covers the nine channel-parameter boxes listed.
    ''' </summary>
    Private Sub OnAddressReadEntered(ByVal e As System.Object, ByVal o As System.EventArgs) Handles txtAI_DeadBand.EnterKeyPressed, txtDI_DebounceTime.EnterKeyPressed, txtDI.EnterKeyPressed, txtDO_CloseStatus.EnterKeyPressed, txtDO_OpenStatus.EnterKeyPressed, txtCTRatio.EnterKeyPressed, txtNCTRatio.EnterKeyPressed, txtDO_PulseDuration.EnterKeyPressed, txtVTRatio.EnterKeyPressed
        Dim current As KeyboardInput
        _lastStatus = Resources_English.cst_ReadBackup
        current = CType(e, KeyboardInput)
        If CType(current, TextBox).Text <> "" Then  'if Lable box is empty, does not update plc
            ' Ratios such as CT and VT are passed as text, so any scaling is left to the code that
            ' receives the value.
            LogAddressValue(current.PLCAddressWriteValue.PLCAddress, CType(current, TextBox).Text)


        End If

    End Sub
#End Region
#End Region

#Region "---------------------------Protection Parameter-------------------------------"
#Region "############################Write############################"

    ''' <summary>
    ''' Serves KeyboardInput500 to KeyboardInput515, 16 boxes. Together with the next three
    ''' handlers, every box from 500 to 565 goes through the same send step, so moving a box between
    ''' these handlers changes nothing in behaviour.
    ''' </summary>
    Private Sub OnAddressOffsetEntered(ByVal e As System.Object, ByVal o As System.EventArgs) Handles KeyboardInput501.EnterKeyPressed, KeyboardInput500.EnterKeyPressed, KeyboardInput503.EnterKeyPressed, KeyboardInput502.EnterKeyPressed, KeyboardInput505.EnterKeyPressed, KeyboardInput504.EnterKeyPressed, KeyboardInput507.EnterKeyPressed, KeyboardInput506.EnterKeyPressed, KeyboardInput509.EnterKeyPressed, KeyboardInput508.EnterKeyPressed, KeyboardInput511.EnterKeyPressed, KeyboardInput510.EnterKeyPressed, KeyboardInput513.EnterKeyPressed, KeyboardInput512.EnterKeyPressed, KeyboardInput515.EnterKeyPressed, KeyboardInput514.EnterKeyPressed
        Dim current As KeyboardInput
        _lastStatus = Resources_English.cst_ReadBackup
        current = CType(e, KeyboardInput)
        If CType(current, TextBox).Text <> "" Then  'if Lable box is empty, does not update plc
            ' A box that has no write address set in its PLCAddressWriteValue will still reach
            ' this call once its text is not empty.
            LogAddressValue(current.PLCAddressWriteValue.PLCAddress, CType(current, TextBox).Text)
        End If
    End Sub

    ''' <summary>
    ''' Serves only KeyboardInput516 and KeyboardInput517, and its body is identical to the other
    ''' handlers in this region.
    ''' </summary>
    Private Sub OnAddressIndexEntered(ByVal e As System.Object, ByVal o As System.EventArgs) Handles KeyboardInput517.EnterKeyPressed, KeyboardInput516.EnterKeyPressed
        Dim current As KeyboardInput
        _lastStatus = Resources_English.cst_ReadBackup
        current = CType(e, KeyboardInput)
        If CType(current, TextBox).Text <> "" Then  'if Lable box is empty, does not update plc
            LogAddressValue(current.PLCAddressWriteValue.PLCAddress, CType(current, TextBox).Text)
        End If
    End Sub

    ''' <summary>
    ''' Serves KeyboardInput518 to KeyboardInput549, 32 boxes, listed in odd-then-even pairs. The
    ''' order in the list has no effect on which box is sent.
    ''' </summary>
    Private Sub OnAddressScaleEntered(ByVal e As System.Object, ByVal o As System.EventArgs) Handles KeyboardInput519.EnterKeyPressed, KeyboardInput518.EnterKeyPressed, KeyboardInput521.EnterKeyPressed, KeyboardInput520.EnterKeyPressed, KeyboardInput523.EnterKeyPressed, KeyboardInput522.EnterKeyPressed, KeyboardInput525.EnterKeyPressed, KeyboardInput524.EnterKeyPressed, KeyboardInput527.EnterKeyPressed, KeyboardInput526.EnterKeyPressed, KeyboardInput529.EnterKeyPressed, KeyboardInput528.EnterKeyPressed, KeyboardInput531.EnterKeyPressed, KeyboardInput530.EnterKeyPressed, KeyboardInput533.EnterKeyPressed, KeyboardInput532.EnterKeyPressed, KeyboardInput535.EnterKeyPressed, KeyboardInput534.EnterKeyPressed, KeyboardInput537.EnterKeyPressed, KeyboardInput536.EnterKeyPressed, KeyboardInput539.EnterKeyPressed, KeyboardInput538.EnterKeyPressed, KeyboardInput541.EnterKeyPressed, KeyboardInput540.EnterKeyPressed, KeyboardInput543.EnterKeyPressed, KeyboardInput542.EnterKeyPressed, KeyboardInput545.EnterKeyPressed, KeyboardInput544.EnterKeyPressed, KeyboardInput547.EnterKeyPressed, KeyboardInput546.EnterKeyPressed, KeyboardInput549.EnterKeyPressed, KeyboardInput548.EnterKeyPressed
        Dim current As KeyboardInput
        _lastStatus = Resources_English.cst_ReadBackup
        current = CType(e, KeyboardInput)
        If CType(current, TextBox).Text <> "" Then  'if Lable box is empty, does not update plc
            ' Only the box that raised the event is sent, never its pair or neighbours.
            LogAddressValue(current.PLCAddressWriteValue.PLCAddress, CType(current, TextBox).Text)
        End If
    End Sub

    ''' <summary>
    ''' Serves KeyboardInput550 to KeyboardInput565, the last 16 of the protection boxes.
    ''' </summary>
    Private Sub OnAddressLengthEntered(ByVal e As System.Object, ByVal o As System.EventArgs) Handles KeyboardInput551.EnterKeyPressed, KeyboardInput550.EnterKeyPressed, KeyboardInput553.EnterKeyPressed, KeyboardInput552.EnterKeyPressed, KeyboardInput555.EnterKeyPressed, KeyboardInput554.EnterKeyPressed, KeyboardInput557.EnterKeyPressed, KeyboardInput556.EnterKeyPressed, KeyboardInput559.EnterKeyPressed, KeyboardInput558.EnterKeyPressed, KeyboardInput561.EnterKeyPressed, KeyboardInput560.EnterKeyPressed, KeyboardInput563.EnterKeyPressed, KeyboardInput562.EnterKeyPressed, KeyboardInput565.EnterKeyPressed, KeyboardInput564.EnterKeyPressed
        Dim current As KeyboardInput
        _lastStatus = Resources_English.cst_ReadBackup
        current = CType(e, KeyboardInput)
        If CType(current, TextBox).Text <> "" Then  'if Lable box is empty, does not update plc
            LogAddressValue(current.PLCAddressWriteValue.PLCAddress, CType(current, TextBox).Text)


        End If
    End Sub
#End Region
#End Region
#Region "---------------------------LAN-------------------------------"
#Region "############################Write############################"


    ''' <summary>
    ''' Each IP, gateway and subnet octet and each MAC byte is a separate box, so each one is sent
    ''' on its own Enter press. For example, changing all four octets of the LAN IP takes four Enter
    ''' presses and four calls to LogAddressValue. The handler also covers the TCP port, keep-alive,
    ''' CAN and the ten reserved communication boxes, 32 in all.
    ''' </summary>
    Private Sub OnAddressEntryChanged(ByVal e As System.Object, ByVal o As System.EventArgs) Handles txtLanIP1.EnterKeyPressed, txtLanIP2.EnterKeyPressed, txtLanIP3.EnterKeyPressed, txtLanIP0.EnterKeyPressed, txtLanGW0.EnterKeyPressed, txtLanGW1.EnterKeyPressed, txtLanGW2.EnterKeyPressed, txtLanGW3.EnterKeyPressed, txtLanSN0.EnterKeyPressed, txtLanSN1.EnterKeyPressed, txtLanSN2.EnterKeyPressed, txtLanSN3.EnterKeyPressed, txtLanMac0.EnterKeyPressed, txtLanMac1.EnterKeyPressed, txtLanMac2.EnterKeyPressed, txtLanMac3.EnterKeyPressed, txtLanMac4.EnterKeyPressed, txtLanMac5.EnterKeyPressed, txtLANTCPListenPortNumber.EnterKeyPressed, txtLANKeepAliveTime.EnterKeyPressed, txtCANADDRESS.EnterKeyPressed, txtCAN_BR.EnterKeyPressed, txtCommunicationReserved1.EnterKeyPressed, txtCommunicationReserved2.EnterKeyPressed, txtCommunicationReserved3.EnterKeyPressed, txtCommunicationReserved4.EnterKeyPressed, txtCommunicationReserved5.EnterKeyPressed, txtCommunicationReserved6.EnterKeyPressed, txtCommunicationReserved7.EnterKeyPressed, txtCommunicationReserved8.EnterKeyPressed, txtCommunicationReserved9.EnterKeyPressed, txtCommunicationReserved10.EnterKeyPressed
        Dim current As KeyboardInput
        _lastStatus = Resources_English.cst_ReadBackup
        current = CType(e, KeyboardInput)
        ' If only some octets are entered, the others are left as they were, because an empty box
        ' sends nothing.
        If CType(current, TextBox).Text <> "" Then  'if Lable box is empty, does not update plc
            LogAddressValue(current.PLCAddressWriteValue.PLCAddress, CType(current, TextBox).Text)
        End If
    End Sub
#End Region
#End Region

#Region "---------------------------Modbus-------------------------------"

#Region "############################Write############################"


    ''' <summary>
    ''' Covers the deadband boxes txtDeadBand1 to txtDeadBand27. Each box sends to its own address,
    ''' so the number in a box's name does not pick the target.
    ''' </summary>
    Private Sub OnAddressTagEntered(ByVal e As System.Object, ByVal o As System.EventArgs) Handles txtDeadBand1.EnterKeyPressed, txtDeadBand2.EnterKeyPressed, txtDeadBand3.EnterKeyPressed, txtDeadBand4.EnterKeyPressed, txtDeadBand5.EnterKeyPressed, txtDeadBand6.EnterKeyPressed, txtDeadBand7.EnterKeyPressed, txtDeadBand8.EnterKeyPressed, txtDeadBand9.EnterKeyPressed, txtDeadBand10.EnterKeyPressed, txtDeadBand11.EnterKeyPressed, txtDeadBand12.EnterKeyPressed, txtDeadBand13.EnterKeyPressed, txtDeadBand14.EnterKeyPressed, txtDeadBand15.EnterKeyPressed, txtDeadBand16.EnterKeyPressed, txtDeadBand17.EnterKeyPressed, txtDeadBand18.EnterKeyPressed, txtDeadBand19.EnterKeyPressed, txtDeadBand20.EnterKeyPressed, txtDeadBand21.EnterKeyPressed, txtDeadBand22.EnterKeyPressed, txtDeadBand23.EnterKeyPressed, txtDeadBand24.EnterKeyPressed, txtDeadBand25.EnterKeyPressed, txtDeadBand26.EnterKeyPressed, txtDeadBand27.EnterKeyPressed
        Dim current As KeyboardInput
        _lastStatus = Resources_English.cst_ReadBackup
        current = CType(e, KeyboardInput)
        If CType(current, TextBox).Text <> "" Then  'if Lable box is empty, does not update plc
            LogAddressValue(current.PLCAddressWriteValue.PLCAddress, CType(current, TextBox).Text)

        End If
    End Sub
#End Region
#End Region

#Region "---------------------------AI-------------------------------"

#Region "############################Write############################"


    ''' <summary>
    ''' Covers the scaling boxes txtAIScaling1 to txtAIScaling15, and uses the same empty check and
    ''' send step as the others.
    ''' </summary>
    Private Sub OnAddressGroupEntered(ByVal e As System.Object, ByVal o As System.EventArgs) Handles txtAIScaling1.EnterKeyPressed, txtAIScaling2.EnterKeyPressed, txtAIScaling3.EnterKeyPressed, txtAIScaling4.EnterKeyPressed, txtAIScaling5.EnterKeyPressed, txtAIScaling6.EnterKeyPressed, txtAIScaling7.EnterKeyPressed, txtAIScaling8.EnterKeyPressed, txtAIScaling9.EnterKeyPressed, txtAIScaling10.EnterKeyPressed, txtAIScaling11.EnterKeyPressed, txtAIScaling12.EnterKeyPressed, txtAIScaling13.EnterKeyPressed, txtAIScaling14.EnterKeyPressed, txtAIScaling15.EnterKeyPressed
        Dim current As KeyboardInput
        _lastStatus = Resources_English.cst_ReadBackup
        current = CType(e, KeyboardInput)
        If CType(current, TextBox).Text <> "" Then  'if Lable box is empty, does not update plc
            LogAddressValue(current.PLCAddressWriteValue.PLCAddress, CType(current, TextBox).Text)

        End If
    End Sub
#End Region
#End Region

    ''' <summary>
    ''' Serves only KeyboardInput180 and KeyboardInput181, which sit outside every region in this
    ''' file. Its steps match the other handlers.
    ''' </summary>
    Private Sub OnAddressBitEntered(ByVal e As System.Object, ByVal o As System.EventArgs) Handles KeyboardInput180.EnterKeyPressed, KeyboardInput181.EnterKeyPressed
        Dim current As KeyboardInput
        _lastStatus = Resources_English.cst_ReadBackup
        current = CType(e, KeyboardInput)
        If CType(current, TextBox).Text <> "" Then  'if Lable box is empty, does not update plc
            LogAddressValue(current.PLCAddressWriteValue.PLCAddress, CType(current, TextBox).Text)
        End If
    End Sub

    ''' <summary>
    ''' Serves KeyboardInput2000 to KeyboardInput2059, 60 boxes. This is the largest Handles list in
    ''' the file, and each box still sends only its own text to its own address.
    ''' </summary>
    Private Sub OnAddressPageEntered(ByVal e As System.Object, ByVal o As System.EventArgs) Handles KeyboardInput2000.EnterKeyPressed, KeyboardInput2001.EnterKeyPressed, KeyboardInput2002.EnterKeyPressed, KeyboardInput2003.EnterKeyPressed, KeyboardInput2004.EnterKeyPressed, KeyboardInput2005.EnterKeyPressed, KeyboardInput2006.EnterKeyPressed, KeyboardInput2007.EnterKeyPressed, KeyboardInput2008.EnterKeyPressed, KeyboardInput2009.EnterKeyPressed, KeyboardInput2010.EnterKeyPressed, KeyboardInput2011.EnterKeyPressed, KeyboardInput2012.EnterKeyPressed, KeyboardInput2013.EnterKeyPressed, KeyboardInput2014.EnterKeyPressed, KeyboardInput2015.EnterKeyPressed, KeyboardInput2016.EnterKeyPressed, KeyboardInput2017.EnterKeyPressed, KeyboardInput2018.EnterKeyPressed, KeyboardInput2019.EnterKeyPressed, KeyboardInput2020.EnterKeyPressed, KeyboardInput2021.EnterKeyPressed, KeyboardInput2022.EnterKeyPressed, KeyboardInput2023.EnterKeyPressed, KeyboardInput2024.EnterKeyPressed, KeyboardInput2025.EnterKeyPressed, KeyboardInput2026.EnterKeyPressed, KeyboardInput2027.EnterKeyPressed, KeyboardInput2028.EnterKeyPressed, KeyboardInput2029.EnterKeyPressed, KeyboardInput2030.EnterKeyPressed, KeyboardInput2031.EnterKeyPressed, KeyboardInput2032.EnterKeyPressed, KeyboardInput2033.EnterKeyPressed, KeyboardInput2034.EnterKeyPressed, KeyboardInput2035.EnterKeyPressed, KeyboardInput2036.EnterKeyPressed, KeyboardInput2037.EnterKeyPressed, KeyboardInput2038.EnterKeyPressed, KeyboardInput2039.EnterKeyPressed, KeyboardInput2040.EnterKeyPressed, KeyboardInput2041.EnterKeyPressed, KeyboardInput2042.EnterKeyPressed, KeyboardInput2043.EnterKeyPressed, KeyboardInput2044.EnterKeyPressed, KeyboardInput2045.EnterKeyPressed, KeyboardInput2046.EnterKeyPressed, KeyboardInput2047.EnterKeyPressed, KeyboardInput2048.EnterKeyPressed, KeyboardInput2049.EnterKeyPressed, KeyboardInput2050.EnterKeyPressed, KeyboardInput2051.EnterKeyPressed, KeyboardInput2052.EnterKeyPressed, KeyboardInput2053.EnterKeyPressed, KeyboardInput2054.EnterKeyPressed, KeyboardInput2055.EnterKeyPressed, KeyboardInput2056.EnterKeyPressed, KeyboardInput2057.EnterKeyPressed, KeyboardInput2058.EnterKeyPressed, KeyboardInput2059.EnterKeyPressed
        Dim current As KeyboardInput
        _lastStatus = Resources_English.cst_ReadBackup
        current = CType(e, KeyboardInput)
        ' A box holding only spaces is not empty, so it passes this check and its spaces are sent
        ' as the value.
        If CType(current, TextBox).Text <> "" Then  'if Lable box is empty, does not update plc
            LogAddressValue(current.PLCAddressWriteValue.PLCAddress, CType(current, TextBox).Text)
        End If
    End Sub
End Class
