' Shows context help for the TCP/IP settings form. When the mouse enters one of the IEC or Modbus
' input boxes, its handler reads that control's Name and passes it to a lookup method. The lookup
' compares the Name against names fetched from StringTable and writes the paired help string into
' txtHelp. Leaving any of those boxes puts the shared default text, string 4374, back. The DNP3
' lookup works the same way but runs only when some caller passes it a name; txtHelp is the only
' thing any method here changes, and no state is kept between calls.
Imports System.Windows.Forms
Imports System.IO.Ports
Imports System.Text
Imports System.Security.Permissions
Imports System.IO.Compression
Imports MfgControl.AdvancedHMI.Drivers
Imports MfgControl.AdvancedHMI.Drivers.Snap7Driver

Partial Public Class frmSetting_TCPIP
    Inherits Form

#Region "Function"
    '[ GROUP CONTROL SELECT ]***************************************************

    Public Sub SelectHelpDNP3(ByVal Name As String)
        ' Select Case calls each Case's GetString in order until one equals Name, and only the
        ' first match runs. A Name with no matching entry leaves txtHelp unchanged. If two entries
        ' ever returned the same string, the later one could never be reached.
        Select Case Name
            ' String equality here follows the project's Option Compare setting. Under the default
            ' binary mode it is case-sensitive, so the stored name must match the control's Name
            ' exactly.
            Case StringTable.GetString(43216)
                txtHelp.Text = StringTable.GetString(177148)
            Case StringTable.GetString(47388)
                txtHelp.Text = StringTable.GetString(177208)
            Case StringTable.GetString(48204)
                txtHelp.Text = StringTable.GetString(177266)
            Case StringTable.GetString(46380)
                txtHelp.Text = StringTable.GetString(177326)
            Case StringTable.GetString(45446)
                txtHelp.Text = StringTable.GetString(177368)
            Case StringTable.GetString(45902)
                txtHelp.Text = StringTable.GetString(177464)
            Case StringTable.GetString(44954)
                txtHelp.Text = StringTable.GetString(177544)
            Case StringTable.GetString(44128)
                txtHelp.Text = StringTable.GetString(177602)
            Case StringTable.GetString(46870)
                txtHelp.Text = StringTable.GetString(177668)
            Case StringTable.GetString(47974)
                txtHelp.Text = StringTable.GetString(177764)
            Case StringTable.GetString(48462)
                txtHelp.Text = StringTable.GetString(177838)
            Case StringTable.GetString(48724)
                txtHelp.Text = StringTable.GetString(177932)
            Case StringTable.GetString(44508)
                txtHelp.Text = StringTable.GetString(178004)
            Case StringTable.GetString(43694)
                txtHelp.Text = StringTable.GetString(178064)
            Case StringTable.GetString(47690)
                txtHelp.Text = StringTable.GetString(178148)
            Case StringTable.GetString(47182)
                txtHelp.Text = StringTable.GetString(178256)
            Case StringTable.GetString(46630)
                txtHelp.Text = StringTable.GetString(178288)
            Case StringTable.GetString(46172)
                txtHelp.Text = StringTable.GetString(178320)
            Case StringTable.GetString(45704)
                txtHelp.Text = StringTable.GetString(178352)
            Case StringTable.GetString(45248)
                txtHelp.Text = StringTable.GetString(178384)
            Case StringTable.GetString(44732)
                txtHelp.Text = StringTable.GetString(178416)
            Case StringTable.GetString(44340)
                txtHelp.Text = StringTable.GetString(178448)
            Case StringTable.GetString(43934)
                txtHelp.Text = StringTable.GetString(178480)
            Case StringTable.GetString(43448)
                txtHelp.Text = StringTable.GetString(178512)
        End Select
    End Sub

    '****************************************
    Private Sub OnIECHelpEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIECLinkAddressSize.MouseEnter, IEC_Reserved_4.MouseEnter, txtIECBalanced.MouseEnter, IEC_Reserved_3.MouseEnter, txtIECMaximumAllowableDelayinCommand.MouseEnter, txtIECSelectTimeout.MouseEnter, IEC_Reserved_2.MouseEnter, txtIECCyclicTransmissionPeriod.MouseEnter, txtConfirmationMode.MouseEnter, txtIECClockValidPeriod.MouseEnter, txtIECSlaveAddress.MouseEnter, txtUnstructured.MouseEnter, txtIECMAXASDUSize.MouseEnter, txtIECConfirmTimeout.MouseEnter, txtIEC_COA.MouseEnter, txtIECCOTSize.MouseEnter, txtIECSelectRequired.MouseEnter, txtIECMaxRetries.MouseEnter, txtIECCOASize.MouseEnter, txtIECIOASize.MouseEnter, txtIECRxFrameTimeout.MouseEnter
        Dim Name As String
        ' CType throws InvalidCastException if sender is not a TextBox, so every control in the
        ' Handles list must be a TextBox or derive from one. Reading the sender's Name lets this
        ' single handler serve all 21 IEC boxes.
        Name = CType(sender, System.Windows.Forms.TextBox).Name
        ' A box renamed in the designer needs its StringTable name entry to change too. Otherwise
        ' the lookup finds no match and the box shows no help of its own.
        SelectHelpIECConfiguration(Name)
    End Sub

    ''' <summary>
    ''' The Handles list covers the same 21 boxes as the enter handler, so each hover is undone on
    ''' leave. A box added to only one list would either keep stale help or never show its own.
    ''' </summary>
    Private Sub OnDefaultHelpEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIECLinkAddressSize.MouseLeave, IEC_Reserved_4.MouseLeave, txtIECBalanced.MouseLeave, IEC_Reserved_3.MouseLeave, txtIECMaximumAllowableDelayinCommand.MouseLeave, txtIECSelectTimeout.MouseLeave, IEC_Reserved_2.MouseLeave, txtIECCyclicTransmissionPeriod.MouseLeave, txtConfirmationMode.MouseLeave, txtIECClockValidPeriod.MouseLeave, txtIECSlaveAddress.MouseLeave, txtUnstructured.MouseLeave, txtIECMAXASDUSize.MouseLeave, txtIECConfirmTimeout.MouseLeave, txtIEC_COA.MouseLeave, txtIECCOTSize.MouseLeave, txtIECSelectRequired.MouseLeave, txtIECMaxRetries.MouseLeave, txtIECCOASize.MouseLeave, txtIECIOASize.MouseLeave, txtIECRxFrameTimeout.MouseLeave
        ' The Modbus leave handler writes this same default string. Changing the text in only one
        ' place would make the two groups behave differently.
        txtHelp.Text = StringTable.GetString(4374)
    End Sub

    '****************************************
    Public Sub SelectHelpIECConfiguration(ByVal Name As String)
        ' This works like the DNP3 lookup, with 21 entries, one for each box wired to the enter
        ' handler. For example, hovering the box whose Name equals GetString(65308) shows
        ' GetString(178546), and moving off it shows GetString(4374) again.
        Select Case Name
            Case StringTable.GetString(65308)
                txtHelp.Text = StringTable.GetString(178546)
            Case StringTable.GetString(68026)
                txtHelp.Text = StringTable.GetString(178606)
            Case StringTable.GetString(68986)
                txtHelp.Text = StringTable.GetString(178712)
            Case StringTable.GetString(69892)
                txtHelp.Text = StringTable.GetString(178818)
            Case StringTable.GetString(70136)
                txtHelp.Text = StringTable.GetString(178860)
            Case StringTable.GetString(69210)
                txtHelp.Text = StringTable.GetString(178948)
            Case StringTable.GetString(68258)
                txtHelp.Text = StringTable.GetString(179038)
            Case StringTable.GetString(67258)
                txtHelp.Text = StringTable.GetString(179148)
            Case StringTable.GetString(66502)
                txtHelp.Text = StringTable.GetString(179244)
            Case StringTable.GetString(65716)
                txtHelp.Text = StringTable.GetString(179306)
            Case StringTable.GetString(66186)
                txtHelp.Text = StringTable.GetString(179390)
            Case StringTable.GetString(66970)
                txtHelp.Text = StringTable.GetString(179484)
            Case StringTable.GetString(67740)
                txtHelp.Text = StringTable.GetString(179568)
            Case StringTable.GetString(68734)
                txtHelp.Text = StringTable.GetString(179630)
            Case StringTable.GetString(69680)
                txtHelp.Text = StringTable.GetString(179684)
            Case StringTable.GetString(70344)
                txtHelp.Text = StringTable.GetString(179738)
            Case StringTable.GetString(69436)
                txtHelp.Text = StringTable.GetString(179794)
            Case StringTable.GetString(68490)
                txtHelp.Text = StringTable.GetString(179886)
            Case StringTable.GetString(66696)
                txtHelp.Text = StringTable.GetString(179954)
            ' This entry and the next one map two different names to help string 179980. Both
            ' boxes therefore show identical text, and giving one of them different help needs a
            ' new string, not an edit to 179980.
            Case StringTable.GetString(65884)
                txtHelp.Text = StringTable.GetString(179980)
            Case StringTable.GetString(65510)
                txtHelp.Text = StringTable.GetString(179980)
        End Select
    End Sub

    '****************************************
    Private Sub OnModBusHelpEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMBAddressforCOM1.MouseEnter, txtMBSelectTimeout.MouseEnter, txtMBAddressforCOM3.MouseEnter, txtRegisterTypeForReadingAI.MouseEnter, txtModbusMode.MouseEnter, txtFunctionCodeForReadingAI.MouseEnter, txtAddress.MouseEnter, txtAIDeadband2.MouseEnter, txtMaximumDO.MouseEnter, txtRS485Port.MouseEnter, txtMaximumDI.MouseEnter, txtMaximumAI.MouseEnter, txtMaximumAO.MouseEnter
        Dim Name As String
        ' The same cast rule applies: all 13 Modbus boxes in the Handles list must be TextBoxes,
        ' or hovering one throws before any help is shown.
        Name = CType(sender, System.Windows.Forms.TextBox).Name
        SelectHelpModBusConfiguration(Name)
    End Sub

    ''' <summary>
    ''' This handler pairs with the Modbus enter handler over the same 13 boxes and restores the
    ''' shared default text on leave.
    ''' </summary>
    Private Sub OnModBusDefaultHelp(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMBAddressforCOM1.MouseLeave, txtMBSelectTimeout.MouseLeave, txtMBAddressforCOM3.MouseLeave, txtRegisterTypeForReadingAI.MouseLeave, txtModbusMode.MouseLeave, txtFunctionCodeForReadingAI.MouseLeave, txtAddress.MouseLeave, txtAIDeadband2.MouseLeave, txtMaximumDO.MouseLeave, txtRS485Port.MouseLeave, txtMaximumDI.MouseLeave, txtMaximumAI.MouseLeave, txtMaximumAO.MouseLeave
        txtHelp.Text = StringTable.GetString(4374)
    End Sub

    '****************************************
    Public Sub SelectHelpModBusConfiguration(ByVal Name As String)
        ' There are 13 entries, matched against the Modbus box names in the same first-match
        ' order. A Name with no entry leaves the previous help in place.
        Select Case Name
            Case StringTable.GetString(72808)
                txtHelp.Text = StringTable.GetString(180004)
            Case StringTable.GetString(73512)
                txtHelp.Text = StringTable.GetString(180082)
            Case StringTable.GetString(73206)
                txtHelp.Text = StringTable.GetString(180156)
            Case StringTable.GetString(73662)
                txtHelp.Text = StringTable.GetString(180192)
            Case StringTable.GetString(73830)
                txtHelp.Text = StringTable.GetString(180266)
            Case StringTable.GetString(72280)
                txtHelp.Text = StringTable.GetString(180338)
            Case StringTable.GetString(72578)
                txtHelp.Text = StringTable.GetString(180410)
            Case StringTable.GetString(72058)
                txtHelp.Text = StringTable.GetString(180496)
            Case StringTable.GetString(73362)
                txtHelp.Text = StringTable.GetString(180644)
            Case StringTable.GetString(73048)
                txtHelp.Text = StringTable.GetString(180780)
            ' This entry and the next both show help string 180830. Editing that string changes
            ' the help for both boxes at once.
            Case StringTable.GetString(70794)
                txtHelp.Text = StringTable.GetString(180830)
            Case StringTable.GetString(71242)
                txtHelp.Text = StringTable.GetString(180830)
            ' This is the last Modbus entry. Because there is no Case Else, an unlisted name falls
            ' through silently rather than clearing txtHelp.
            Case StringTable.GetString(70998)
                txtHelp.Text = StringTable.GetString(180846)
        End Select
    End Sub

#End Region


End Class
