' Binds AdvancedHMI labels on the serial settings form to device register addresses as the user
' switches tabs, and chooses which LED panels show for a device model. On a tab change, the
' handler first passes the previous tab's caption to ApplyTabConfiguration, which calls that tab's
' group method with an empty condition so its labels lose their addresses. It then calls the new
' tab's group method to bind that tab's labels. The caption of the last handled tab is kept in
' _lookupTextD and _currentTabKey, so the previous tab's labels are unbound before the next tab's
' are bound. Each group method shown here maps its label array, in array order, to one consecutive
' block of register numbers.
Imports System.ComponentModel
Imports MfgControl.AdvancedHMI.Drivers
Imports Microsoft.VisualBasic.CompilerServices
Partial Public Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

#Region "Variables and properties"
#End Region

#Region "SR300 LED panel"

    ''' <summary>
    ''' Matches the model string exactly and case-sensitively; any model other than the three named
    ''' ones falls into the last branch, which shows the SR300DG panel.
    ''' </summary>
    Public Sub LEDPanel(ByVal Model As String)
        If Model = "LocalSR300" Or Model = "GridShiftSR300" Then
            panlSR300.Visible = True
            panlSR300DG.Visible = False
            Panel4.Enabled = False
        ElseIf Model = "SHield_BUS" Then
            PanlMainLED.Enabled = False
            Panel4.Enabled = True
        Else
            panlSR300.Visible = False
            panlSR300DG.Visible = True
            Panel4.Enabled = True
        End If

    End Sub

#End Region

#Region "Selected Tree called forms"
    ''' <summary>
    ''' Every case follows the same order: unbind the old tab through _lookupTextD, store the new
    ''' caption, then bind the new tab. The clearing call must come before _lookupTextD is
    ''' overwritten, or it would clear the tab being opened instead. For example, going from
    ''' "Communication" to "DNP Setting" clears the 45 communication labels, then binds the 24 DNP
    ''' labels to 40062 through 40085. A caption that matches no case does nothing, so the previous
    ''' tab stays bound and _lookupTextD keeps its old value.
    ''' </summary>
    Private Sub OnTabSelectedChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Resets a counter on the Splash form each time a tab is chosen.
        My.Forms.Splash.timer = 0
        Select Case TabControl1.SelectedTab.Text
            Case "Configuration"
                Call ApplyTabConfiguration(_lookupTextD)
                _currentTabKey = "Configuration"
                _lookupTextD = "Configuration"

                ' ScanSystemConfiguration, CommunicationConfiguration, DNPConfiguration and
                ' IECConfiguration bind their labels only when the condition is exactly
                ' "ReadConfig"; any other value clears them.
                Dim RequiredCondition As String = ("ReadConfig")
                ScanSystemConfiguration(RequiredCondition)

                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "Communication"
                Call ApplyTabConfiguration(_lookupTextD)
                _currentTabKey = "Communication"
                _lookupTextD = "Communication"
                Dim RequiredCondition As String = ("ReadConfig")

                CommunicationConfiguration(RequiredCondition)
                panlHelp.Visible = True
                panlDes_Bin.Visible = False
            Case "DNP Setting"
                Call ApplyTabConfiguration(_lookupTextD)
                _currentTabKey = "DNP Setting"
                _lookupTextD = "DNP Setting"
                Dim RequiredCondition As String = ("ReadConfig")

                DNPConfiguration(RequiredCondition)
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "IEC870 Setting"
                Call ApplyTabConfiguration(_lookupTextD)
                _currentTabKey = "IEC870 Setting"
                _lookupTextD = "IEC870 Setting"
                Dim RequiredCondition As String = ("ReadConfig")

                IECConfiguration(RequiredCondition)
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "ModBus Setting"
                Call ApplyTabConfiguration(_lookupTextD)
                _currentTabKey = "ModBus Setting"
                _lookupTextD = "ModBus Setting"
                Dim RequiredCondition As String = ("Connect")

                ModBusConfiguration(RequiredCondition)
                ' Setting SelectedIndex to 0 throws ArgumentOutOfRangeException if cmbSlave has no
                ' items, so the list must be filled before this tab is shown.
                cmbSlave.SelectedIndex = 0
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "LED Configuration"
                Call ApplyTabConfiguration(_lookupTextD)
                _currentTabKey = "LED Configuration"
                _lookupTextD = "LED Configuration"
                Dim RequiredCondition As String = ("Connect")

                LEDConfiguration(RequiredCondition)
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "Local & GSHI Device I/O"
                Call ApplyTabConfiguration(_lookupTextD)
                _currentTabKey = "Local & GSHI Device I/O"
                _lookupTextD = "Local & GSHI Device I/O"
                Dim RequiredCondition As String = ("Connect")

                LocalI_OConfiguration(RequiredCondition)

                ' Each of these combo boxes must hold at least one item, because setting
                ' SelectedIndex to 0 on an empty list throws.
                cmbAI_DeadBand.SelectedIndex = 0
                cmbDI.SelectedIndex = 0
                cmbDI_DebounceTime.SelectedIndex = 0
                cmbDO_CloseStatus.SelectedIndex = 0
                cmbDO_OpenStatus.SelectedIndex = 0
                cmbDO_PulseDuration.SelectedIndex = 0
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "Local & GSHI Device I/O Tabel/Description"
                Call ApplyTabConfiguration(_lookupTextD)
                _currentTabKey = "Local & GSHI Device I/O Tabel/Description"
                _lookupTextD = "Local & GSHI Device I/O Tabel/Description"
                Dim RequiredCondition As String = ("Connect")
                DI_AITabel(RequiredCondition)
                ' This is the only tab that shows panlDes_Bin and hides panlHelp; every other case
                ' does the reverse.
                panlDes_Bin.Visible = True
                panlHelp.Visible = False

            Case "Remote I/O Configuration"
                Call ApplyTabConfiguration(_lookupTextD)
                _currentTabKey = "Remote I/O Configuration"
                _lookupTextD = "Remote I/O Configuration"
                Dim RequiredCondition As String = ("Connect")
                RemotI_OConfiguration(RequiredCondition)
                ' These three calls run after the labels are bound and before the help panel is
                ' shown. They receive the literal arguments 1 and 0.
                visibelPanel(1)
                Dim Intgers As Integer = 0
                SetKeyboardInputAddresses(Intgers)
                deffultButtonColor()
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "Double Bit Status configuration"
                Call ApplyTabConfiguration(_lookupTextD)
                _currentTabKey = "Double Bit Status configuration"
                _lookupTextD = "Double Bit Status configuration"
                ' The second call sees the new caption already stored, so DoubleBitsConfiguration
                ' runs first with an empty condition and then with "Connect".
                Call ApplyTabConfiguration(_lookupTextD)
                Dim RequiredCondition As String = ("Connect")
                DoubleBitsConfiguration(RequiredCondition)
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "Dead Band Configuration"
                ' Unlike the other cases, this initialization runs before the previous tab is
                ' cleared.
                InitializeDeadBandControls()
                Call ApplyTabConfiguration(_lookupTextD)
                _currentTabKey = "Dead Band Configuration"
                _lookupTextD = "Dead Band Configuration"
                Dim RequiredCondition As String = ("Connect")
                DeadBandConfiguration(RequiredCondition)
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "Fault Detection Configuration"
                Call ApplyTabConfiguration(_lookupTextD)
                _currentTabKey = "Fault Detection Configuration"
                _lookupTextD = "Fault Detection Configuration"
                Dim RequiredCondition As String = ("Connect")
                FaultDetectionConfiguration(RequiredCondition)
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "AI Scaling Factor Configuration"
                ' The scaling controls are cleared before the previous tab is unbound and the new
                ' caption is stored.
                ClearScalingControls()
                Call ApplyTabConfiguration(_lookupTextD)
                _currentTabKey = "AI Scaling Factor Configuration"
                _lookupTextD = "AI Scaling Factor Configuration"
                Dim RequiredCondition As String = ("Connect")
                AIScalingFactorConfiguration(RequiredCondition)
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "AI to Q Mapping Configuration"
                ' The mapping panel is hidden and the three mapping buttons return to silver, so
                ' each visit to this tab starts with no mapping button highlighted.
                panlMapping.Visible = False

                btnDOMapping.BackColor = Color.Silver
                btnDIMapping.BackColor = Color.Silver
                btnAIMapping.BackColor = Color.Silver
                Call ApplyTabConfiguration(_lookupTextD)
                ' The mapping layout is applied after the previous tab is cleared but before the
                ' new caption is stored.
                ApplyMappingLayout("Mapping")
                _currentTabKey = "AI to Q Mapping Configuration"
                _lookupTextD = "AI to Q Mapping Configuration"

                Dim RequiredCondition As String = ("Connect")
                LocalI_OMappingConfiguration(RequiredCondition)
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

        End Select

    End Sub

#End Region

#Region "Setting Selected condition"
    ''' <summary>
    ''' Maps a tab caption to its register group and calls it with an empty condition, which
    ''' clears that group's addresses. A caption that matches no case does nothing.
    ''' </summary>
    Private Sub ApplyTabConfiguration(ByVal e As String)

        ' The captions here must match those in OnTabSelectedChanged character for character,
        ' including "Tabel". A caption with no case here is never unbound when the user leaves
        ' that tab.
        Select Case e
            Case "Configuration"
                Dim RequiredCondition As String = ("")
                ScanSystemConfiguration(RequiredCondition)

            Case "Communication"
                Dim RequiredCondition As String = ("")
                CommunicationConfiguration(RequiredCondition)
            Case "DNP Setting"
                Dim RequiredCondition As String = ("")

                DNPConfiguration(RequiredCondition)
            Case "IEC870 Setting"
                Dim RequiredCondition As String = ("")

                IECConfiguration(RequiredCondition)
            Case "ModBus Setting"
                Dim RequiredCondition As String = ("")

                ModBusConfiguration(RequiredCondition)

            Case "LED Configuration"
                Dim RequiredCondition As String = ("")

                LEDConfiguration(RequiredCondition)
            Case "Local & GSHI Device I/O"
                Dim RequiredCondition As String = ("")

                LocalI_OConfiguration(RequiredCondition)

            Case "Local & GSHI Device I/O Tabel/Description"
                Dim RequiredCondition As String = ("")
                DI_AITabel(RequiredCondition)

            Case "Remote I/O Configuration"
                Dim RequiredCondition As String = ("")
                RemotI_OConfiguration(RequiredCondition)

            Case "Double Bit Status configuration"
                Dim RequiredCondition As String = ("")
                DoubleBitsConfiguration(RequiredCondition)

            Case "Dead Band Configuration"
                Dim RequiredCondition As String = ("")
                DeadBandConfiguration(RequiredCondition)

            Case "Fault Detection Configuration"
                Dim RequiredCondition As String = ("")
                FaultDetectionConfiguration(RequiredCondition)

            Case "AI Scaling Factor Configuration"
                Dim RequiredCondition As String = ("")
                AIScalingFactorConfiguration(RequiredCondition)
            Case "AI to Q Mapping Configuration"

                Dim RequiredCondition As String = ("")
                LocalI_OMappingConfiguration(RequiredCondition)


        End Select

    End Sub

#End Region

#Region "Calling Forms for Configuration"
    ''' <summary>
    ''' Condition is passed ByRef but is only read, never assigned. The same pattern appears in the
    ''' other three group methods below.
    ''' </summary>
    Public Sub ScanSystemConfiguration(ByRef Condition As String)

        Dim i, StartaAddress, EndAddress As Integer
        ' The array order fixes the address each label gets, so inserting, removing or reordering
        ' a label shifts every later address by one.
        Dim SearchStringList As AdvancedHMIControls.BasicLabel() = {
            lblDefaultConfiguration,
            lbPasswordLevel1,
            lbPasswordLevel2,
            lbCompactIEDModell,
            lbFrimwareVersion,
            lbMaximumDigitalInputs,
            BasicLabel6,
            BasicLabel5,
            BasicLabel3,
            BasicLabel1,
            BasicLabel4,
            lbSettingsGroup,
            lbConfigurationReserved2,
            lbConfigurationReserved3,
            lbConfigurationReserved4,
            lbConfigurationReserved5}


        ' Only the exact string "ReadConfig" binds; "Connect", an empty string or any other value
        ' takes the clearing branch.
        If Condition = ("ReadConfig") Then

            For i = 0 To SearchStringList.Length - 1

                ' Index i maps to register 40001 + i, so these 16 labels cover 40001 through
                ' 40016. For example, lbSettingsGroup at index 11 gets 40012.
                EndAddress = 40000 + i + 1
                ' Converting to text and back yields the same integer, so StartaAddress always
                ' equals EndAddress.
                StartaAddress = CInt(EndAddress.ToString)
                SearchStringList(i).PLCAddressValue = CStr(StartaAddress)

            Next
        Else

            ' An empty PLCAddressValue leaves the label with no register address, which is how a
            ' tab's labels are released when the user leaves it.
            For i = 0 To SearchStringList.Length - 1
                SearchStringList(i).PLCAddressValue = ("")

            Next
        End If

    End Sub
#End Region

#Region "Calling Forms for Communication"
    ''' <summary>
    ''' Binds 45 labels, listed out of numeric name order on purpose, since array position and not
    ''' the label's name decides its register.
    ''' </summary>
    Public Sub CommunicationConfiguration(ByRef Condition As String)

        Dim i, StartaAddress, EndAddress As Integer
        Dim SearchStringList As AdvancedHMIControls.BasicLabel() = {
            BasicLabel8,
            BasicLabel9,
            BasicLabel10,
            BasicLabel11,
            BasicLabel20,
            BasicLabel12,
            BasicLabel13,
            BasicLabel18,
            BasicLabel19,
            BasicLabel17,
            BasicLabel16,
            BasicLabel7,
            BasicLabel14,
            BasicLabel21,
            BasicLabel22,
            BasicLabel23,
            BasicLabel24,
            BasicLabel25,
            BasicLabel26,
            BasicLabel31,
            BasicLabel30,
            BasicLabel29,
            BasicLabel28,
            BasicLabel34,
            BasicLabel33,
            BasicLabel32,
            BasicLabel27,
            BasicLabel38,
            BasicLabel37,
            BasicLabel36,
            BasicLabel35,
            BasicLabel43,
            BasicLabel39,
            BasicLabel41,
            BasicLabel42,
            lblCommunicationReserved1,
            lblCommunicationReserved2,
            lblCommunicationReserved3,
            lblCommunicationReserved4,
            lblCommunicationReserved5,
            lblCommunicationReserved6,
            lblCommunicationReserved7,
            lblCommunicationReserved8,
            lblCommunicationReserved9,
            lblCommunicationReserved10}
        If Condition = ("ReadConfig") Then

            For i = 0 To SearchStringList.Length - 1

                ' Base 40016 gives 40017 for the first label and 40061 for
                ' lblCommunicationReserved10 at index 44. This block starts right after the
                ' configuration block ends.
                EndAddress = 40016 + i + 1
                StartaAddress = CInt(EndAddress.ToString)
                SearchStringList(i).PLCAddressValue = CStr(StartaAddress)

            Next
        Else

            For i = 0 To SearchStringList.Length - 1
                SearchStringList(i).PLCAddressValue = ("")

            Next
        End If

    End Sub
#End Region

#Region "Calling Forms for DNP"
    ''' <summary>
    ''' Binds 24 labels, ending with nine reserved entries numbered from 2 to 10.
    ''' </summary>
    Public Sub DNPConfiguration(ByRef Condition As String)

        Dim i, StartaAddress, EndAddress As Integer
        Dim SearchStringList As AdvancedHMIControls.BasicLabel() = {
            lblDNPMasterAddress,
            lblDNPSlaveAddress,
            lblDNPUsePort,
            lblDNPDLLRetry,
            lblDNPDLLConfirm,
            lblDNPDLLTimeout,
            lblDNPUnsolicitedRetry,
            lblDNPALTimeout,
            BasicLabel47,
            BasicLabel46,
            lblDNPUnsolicitedEventsDelay,
            lblDNPSelectTimeout,
            lblDNPFragmentSize,
            lblDNPLinkStatusPeriod,
            lblDNPAnalogInputDefaultVariation,
            lblDNPReserved2,
            lblDNPReserved3,
            lblDNPReserved4,
            lblDNPReserved5,
            lblDNPReserved6,
            lblDNPReserved7,
            lblDNPReserved8,
            lblDNPReserved9,
            lblDNPReserved10}

        If Condition = ("ReadConfig") Then

            For i = 0 To SearchStringList.Length - 1

                ' Index 0 maps to 40062 and index 23 to 40085, continuing directly after the
                ' communication block's last register, 40061.
                EndAddress = 40061 + i + 1
                StartaAddress = CInt(EndAddress.ToString)
                SearchStringList(i).PLCAddressValue = CStr(StartaAddress)

            Next
        Else

            For i = 0 To SearchStringList.Length - 1
                SearchStringList(i).PLCAddressValue = ("")

            Next
        End If

    End Sub
#End Region

#Region "Calling Forms for IEC870"
    ''' <summary>
    ''' Binds 22 labels; the last three are generically named labels that still take the final
    ''' registers of this block.
    ''' </summary>
    Public Sub IECConfiguration(ByRef Condition As String)

        Dim i, StartaAddress, EndAddress As Integer
        Dim SearchStringList As AdvancedHMIControls.BasicLabel() = {
            lblIECLinkAddressSize,
            lblIECSlaveAddress,
            lblIEC_COA,
            lblIECCOASize,
            lblIECIOASize,
            lblIECCOTSize,
            lblUnstructured,
            lblConfirmationMode,
            lblIECSelectTimeout,
            lblIECBalanced,
            lblIECMaximumAllowableDelayinCommand,
            lblIECCyclicTransmissionPeriod,
            lblIECClockValidPeriod,
            lblIECConfirmTimeout,
            lblIECMaxRetries,
            lblIECRxFrameTimeout,
            lblIECSelectRequired,
            lblIECMAXASDUSize,
            lblIEC101UsePort,
            BasicLabel68,
            BasicLabel67,
            BasicLabel61}

        If Condition = ("ReadConfig") Then

            For i = 0 To SearchStringList.Length - 1

                ' Index 0 maps to 40239 and index 21 to 40260. Unlike the blocks above, this one
                ' does not start at the register right after the DNP block.
                EndAddress = 40238 + i + 1
                StartaAddress = CInt(EndAddress.ToString)
                SearchStringList(i).PLCAddressValue = CStr(StartaAddress)

            Next
        Else

            For i = 0 To SearchStringList.Length - 1
                SearchStringList(i).PLCAddressValue = ("")

            Next
        End If

    End Sub
#End Region

End Class
