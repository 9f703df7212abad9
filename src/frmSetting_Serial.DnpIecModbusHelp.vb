' Drives a context help panel for the serial settings form. When the mouse enters one of the IEC
' or Modbus text boxes, a handler reads that control's Name and passes it to a lookup routine,
' which writes the matching help string into txtHelp. When the mouse leaves, txtHelp is reset to
' one default string. Each lookup is a Select Case whose labels and results both come from
' StringTable by numeric id, so the text shown depends entirely on that table. The only state
' these methods share is txtHelp.Text, which the latest enter or leave event overwrites.
Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps a name to its help text by comparing it with each StringTable label in order. Select
    ''' Case stops at the first equal label, so if two ids ever returned the same text only the
    ''' earlier case would apply. There is no Case Else, so a name that matches no label leaves
    ''' txtHelp showing whatever it showed before rather than clearing it.
    ''' </summary>
    Public Sub SelectHelpDNP3(ByVal Name As String)
        ' Each label is fetched from StringTable when its case is compared, so one call may do up
        ' to twenty-four lookups before it finds a match or falls through.
        Select Case Name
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
    ''' <summary>
    ''' One handler serves all twenty-one listed IEC controls and routes by the sender's Name. A
    ''' control added to this list also needs a label in SelectHelpIECConfiguration equal to its
    ''' Name; otherwise hovering over it leaves the previous help text on screen.
    ''' </summary>
    Private Sub TextBoxIecHelpEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIECConfirmTimeout.MouseEnter, txtIECClockValidPeriod.MouseEnter, txtIECCyclicTransmissionPeriod.MouseEnter, txtIECSelectTimeout.MouseEnter, txtConfirmationMode.MouseEnter, txtUnstructured.MouseEnter, txtIECCOTSize.MouseEnter, txtIECIOASize.MouseEnter, txtIECCOASize.MouseEnter, txtIEC_COA.MouseEnter, txtIECLinkAddressSize.MouseEnter, txtIECSlaveAddress.MouseEnter, txtIECMAXASDUSize.MouseEnter, txtIECSelectRequired.MouseEnter, txtIECRxFrameTimeout.MouseEnter, txtIECMaxRetries.MouseEnter, IEC_Reserved_4.MouseEnter, IEC_Reserved_3.MouseEnter, IEC_Reserved_2.MouseEnter, txtIECMaximumAllowableDelayinCommand.MouseEnter, txtIECBalanced.MouseEnter
        ' CType throws InvalidCastException if the sender is not a TextBox, so every control in
        ' the Handles list must be one.
        Dim textBox = CType(sender, System.Windows.Forms.TextBox)

        Dim controlName = textBox.Name
        ' Passes only the name, so SelectHelpIECConfiguration can also be called directly with any
        ' string and will behave the same way.
        SelectHelpIECConfiguration(controlName)
    End Sub
    ''' <summary>
    ''' Restores the default help string whenever the pointer leaves any of the twenty-one IEC
    ''' controls. The Modbus leave handler uses the same string id, so both groups fall back to
    ''' identical text.
    ''' </summary>
    Private Sub ShowDefaultHelp3(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIECConfirmTimeout.MouseLeave, txtIECClockValidPeriod.MouseLeave, txtIECCyclicTransmissionPeriod.MouseLeave, txtIECSelectTimeout.MouseLeave, txtConfirmationMode.MouseLeave, txtUnstructured.MouseLeave, txtIECCOTSize.MouseLeave, txtIECIOASize.MouseLeave, txtIECCOASize.MouseLeave, txtIEC_COA.MouseLeave, txtIECLinkAddressSize.MouseLeave, txtIECSlaveAddress.MouseLeave, txtIECMAXASDUSize.MouseLeave, txtIECSelectRequired.MouseLeave, txtIECRxFrameTimeout.MouseLeave, txtIECMaxRetries.MouseLeave, IEC_Reserved_4.MouseLeave, IEC_Reserved_3.MouseLeave, IEC_Reserved_2.MouseLeave, txtIECMaximumAllowableDelayinCommand.MouseLeave, txtIECBalanced.MouseLeave
        txtHelp.Text = StringTable.GetString(4374)
    End Sub

    ''' <summary>
    ''' Works like SelectHelpDNP3, with first-match order and no default branch, over twenty-one
    ''' labels. An unmatched name leaves txtHelp unchanged.
    ''' </summary>
    Public Sub SelectHelpIECConfiguration(ByVal Name As String)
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
            ' This label and the next both resolve to help id 179980, so two different names show
            ' the same help text.
            Case StringTable.GetString(65884)
                txtHelp.Text = StringTable.GetString(179980)
            Case StringTable.GetString(65510)
                txtHelp.Text = StringTable.GetString(179980)

        End Select
    End Sub

    ''' <summary>
    ''' Thirteen Modbus controls share this handler. It casts the sender inline and forwards its
    ''' Name to SelectHelpModBusConfiguration, so every listed control must be a TextBox here as
    ''' well.
    ''' </summary>
    Private Sub TextBoxModBusHelpEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegisterTypeForReadingAI.MouseEnter, txtModbusMode.MouseEnter, txtFunctionCodeForReadingAI.MouseEnter, txtAddress.MouseEnter, txtAIDeadband2.MouseEnter, txtMaximumDO.MouseEnter, txtRS485Port.MouseEnter, txtMaximumDI.MouseEnter, txtMaximumAI.MouseEnter, txtMaximumAO.MouseEnter, txtMBAddressforCOM1.MouseEnter, txtMBSelectTimeout.MouseEnter, txtMBAddressforCOM3.MouseEnter
        Dim controlName As String = CType(sender, System.Windows.Forms.TextBox).Name
        SelectHelpModBusConfiguration(controlName)
    End Sub

    ''' <summary>
    ''' Mirrors ShowDefaultHelp3 for the Modbus group, so leaving any of the thirteen controls
    ''' restores the same default text the IEC group uses.
    ''' </summary>
    Private Sub ShowDefaultModBusHelp(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegisterTypeForReadingAI.MouseLeave, txtModbusMode.MouseLeave, txtFunctionCodeForReadingAI.MouseLeave, txtAddress.MouseLeave, txtAIDeadband2.MouseLeave, txtMaximumDO.MouseLeave, txtRS485Port.MouseLeave, txtMaximumDI.MouseLeave, txtMaximumAI.MouseLeave, txtMaximumAO.MouseLeave, txtMBAddressforCOM1.MouseLeave, txtMBSelectTimeout.MouseLeave, txtMBAddressforCOM3.MouseLeave
        txtHelp.Text = StringTable.GetString(4374)
    End Sub
End Class
