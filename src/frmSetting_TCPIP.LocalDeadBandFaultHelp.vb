' Shows context help in the txtHelp box while the pointer rests over the form's setting text boxes
' for local I/O configuration, the dead band panel and fault detection. Each group pairs a
' MouseEnter handler, which casts the sender to TextBox and passes its Name to a public Select
' Case method that picks a resource string, with a MouseLeave handler that writes
' LanguageModule.Alarm.CW_NONE back. Because the selectors match control names as string literals,
' renaming a control in the designer still compiles but its help text stops appearing. The
' KeyboardInput handlers are subscribed to enter and leave events but have empty bodies.
Imports MfgControl.AdvancedHMI.Drivers.SEL

Partial Public Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

#Region "Help"
    ''' <summary>
    ''' Shared by nine local I/O boxes through the Handles list. The CType cast throws
    ''' InvalidCastException if a control that is not a TextBox is ever added to this list, so only
    ''' TextBox controls belong here.
    ''' </summary>
    Private Sub OnLocalConfigTextEnter(sender As System.Object, e As System.EventArgs) Handles txtDI.MouseEnter, txtNCTRatio.MouseEnter, txtDO_OpenStatus.MouseEnter, txtDI_DebounceTime.MouseEnter, txtCTRatio.MouseEnter, txtVTRatio.MouseEnter, txtDO_CloseStatus.MouseEnter, txtDO_PulseDuration.MouseEnter, txtAI_DeadBand.MouseEnter
        Dim controlName As String = CType(sender, TextBox).Name
        SelectHelpLocalI_OConfiguration(controlName)
    End Sub
    ''' <summary>
    ''' Leaving any of the nine boxes writes CW_NONE rather than restoring whatever txtHelp held
    ''' before the pointer entered, so help is visible only while hovering.
    ''' </summary>
    Private Sub ShowDefaultLocalConfigHelp(sender As System.Object, e As System.EventArgs) Handles txtDI.MouseLeave, txtNCTRatio.MouseLeave, txtDO_OpenStatus.MouseLeave, txtDI_DebounceTime.MouseLeave, txtCTRatio.MouseLeave, txtVTRatio.MouseLeave, txtDO_CloseStatus.MouseLeave, txtDO_PulseDuration.MouseLeave, txtAI_DeadBand.MouseLeave
        ' The same CW_NONE value is used by all three leave handlers in this file, so it acts as
        ' the neutral help text for the whole form.
        Me.txtHelp.Text = LanguageModule.Alarm.CW_NONE
    End Sub
    ''' <summary>
    ''' Public, so other code can request help by control name without a mouse event. A name with no
    ''' matching Case leaves txtHelp unchanged, so a box wired to the enter handler but missing here
    ''' shows nothing. For example, passing "txtVTRatio" writes strHlpiTRANSVOLT, while an unknown
    ''' name such as "txtFoo" falls through the Select Case and does nothing.
    ''' </summary>
    Public Sub SelectHelpLocalI_OConfiguration(ByVal Name As String)
        Select Case Name
            Case "txtAI_DeadBand"
                ' The analog input dead band reuses strHlpillimin, the same string the fault-level
                ' boxes use further down, not strHlpnDEADBAND from the dead band panel.
                Me.txtHelp.Text = My.Resources.strHlpillimin.ToString()
            Case "txtDO_PulseDuration"
                Me.txtHelp.Text = My.Resources.strHlpiDURATION.ToString()
            Case "txtDO_CloseStatus"
                ' The close status and open status boxes both show strHlpiSTATUSCONTACT, so
                ' editing that resource changes the help for both.
                Me.txtHelp.Text = My.Resources.strHlpiSTATUSCONTACT.ToString()
            Case "txtVTRatio"
                Me.txtHelp.Text = My.Resources.strHlpiTRANSVOLT.ToString()
            Case "txtCTRatio"
                Me.txtHelp.Text = My.Resources.strHlpiTRANSCUR.ToString()
            Case "txtDO_OpenStatus"
                Me.txtHelp.Text = My.Resources.strHlpiSTATUSCONTACT.ToString()
            Case "txtNCTRatio"
                Me.txtHelp.Text = My.Resources.strHlpiNEUTTRANSCUR.ToString()
            Case "txtDI"
                Me.txtHelp.Text = My.Resources.strHlpiBINARYINPUT.ToString()
            Case "txtDI_DebounceTime"
                Me.txtHelp.Text = My.Resources.strHlpiCHATTER.ToString()
        End Select
    End Sub
    ''' <summary>
    ''' Subscribed to MouseEnter on the 32 controls KeyboardInput518 through KeyboardInput549. With
    ''' an empty body, hovering them leaves txtHelp as it was.
    ''' </summary>
    Private Sub OnFirstEmptyHandler(sender As System.Object, e As System.EventArgs) Handles KeyboardInput535.MouseEnter, KeyboardInput534.MouseEnter, KeyboardInput537.MouseEnter, KeyboardInput536.MouseEnter, KeyboardInput539.MouseEnter, KeyboardInput538.MouseEnter, KeyboardInput541.MouseEnter, KeyboardInput540.MouseEnter, KeyboardInput543.MouseEnter, KeyboardInput542.MouseEnter, KeyboardInput545.MouseEnter, KeyboardInput544.MouseEnter, KeyboardInput547.MouseEnter, KeyboardInput546.MouseEnter, KeyboardInput549.MouseEnter, KeyboardInput548.MouseEnter, KeyboardInput519.MouseEnter, KeyboardInput518.MouseEnter, KeyboardInput521.MouseEnter, KeyboardInput520.MouseEnter, KeyboardInput523.MouseEnter, KeyboardInput522.MouseEnter, KeyboardInput525.MouseEnter, KeyboardInput524.MouseEnter, KeyboardInput527.MouseEnter, KeyboardInput526.MouseEnter, KeyboardInput529.MouseEnter, KeyboardInput528.MouseEnter, KeyboardInput531.MouseEnter, KeyboardInput530.MouseEnter, KeyboardInput533.MouseEnter, KeyboardInput532.MouseEnter
    End Sub
    ''' <summary>
    ''' Paired with the empty enter handler above on the same 32 controls, so leaving them also
    ''' leaves txtHelp untouched.
    ''' </summary>
    Private Sub OnSecondEmptyHandler(sender As System.Object, e As System.EventArgs) Handles KeyboardInput535.MouseLeave, KeyboardInput534.MouseLeave, KeyboardInput537.MouseLeave, KeyboardInput536.MouseLeave, KeyboardInput539.MouseLeave, KeyboardInput538.MouseLeave, KeyboardInput541.MouseLeave, KeyboardInput540.MouseLeave, KeyboardInput543.MouseLeave, KeyboardInput542.MouseLeave, KeyboardInput545.MouseLeave, KeyboardInput544.MouseLeave, KeyboardInput547.MouseLeave, KeyboardInput546.MouseLeave, KeyboardInput549.MouseLeave, KeyboardInput548.MouseLeave, KeyboardInput519.MouseLeave, KeyboardInput518.MouseLeave, KeyboardInput521.MouseLeave, KeyboardInput520.MouseLeave, KeyboardInput523.MouseLeave, KeyboardInput522.MouseLeave, KeyboardInput525.MouseLeave, KeyboardInput524.MouseLeave, KeyboardInput527.MouseLeave, KeyboardInput526.MouseLeave, KeyboardInput529.MouseLeave, KeyboardInput528.MouseLeave, KeyboardInput531.MouseLeave, KeyboardInput530.MouseLeave, KeyboardInput533.MouseLeave, KeyboardInput532.MouseLeave
    End Sub
    ''' <summary>
    ''' Covers the 27 boxes txtDeadBand1 to txtDeadBand27; the Handles list is out of numeric order,
    ''' which does not matter because dispatch goes by the sender's Name.
    ''' </summary>
    Private Sub OnDeadBandTextEnter(sender As System.Object, e As System.EventArgs) Handles txtDeadBand19.MouseEnter, txtDeadBand20.MouseEnter, txtDeadBand21.MouseEnter, txtDeadBand22.MouseEnter, txtDeadBand27.MouseEnter, txtDeadBand23.MouseEnter, txtDeadBand26.MouseEnter, txtDeadBand24.MouseEnter, txtDeadBand25.MouseEnter, txtDeadBand10.MouseEnter, txtDeadBand11.MouseEnter, txtDeadBand12.MouseEnter, txtDeadBand13.MouseEnter, txtDeadBand14.MouseEnter, txtDeadBand15.MouseEnter, txtDeadBand16.MouseEnter, txtDeadBand17.MouseEnter, txtDeadBand18.MouseEnter, txtDeadBand9.MouseEnter, txtDeadBand8.MouseEnter, txtDeadBand7.MouseEnter, txtDeadBand6.MouseEnter, txtDeadBand5.MouseEnter, txtDeadBand4.MouseEnter, txtDeadBand3.MouseEnter, txtDeadBand2.MouseEnter, txtDeadBand1.MouseEnter
        Dim controlName As String = CType(sender, TextBox).Name
        ' The sender's Name is the only key into SelectHelpTextPanelDeadBand, so any control added
        ' to this Handles list also needs a Case there.
        SelectHelpTextPanelDeadBand(controlName)
    End Sub
    ''' <summary>
    ''' Leaving any dead band box writes CW_NONE regardless of which box was hovered.
    ''' </summary>
    Private Sub ShowDefaultDeadBandHelp(sender As System.Object, e As System.EventArgs) Handles txtDeadBand19.MouseLeave, txtDeadBand20.MouseLeave, txtDeadBand21.MouseLeave, txtDeadBand22.MouseLeave, txtDeadBand27.MouseLeave, txtDeadBand23.MouseLeave, txtDeadBand26.MouseLeave, txtDeadBand24.MouseLeave, txtDeadBand25.MouseLeave, txtDeadBand10.MouseLeave, txtDeadBand11.MouseLeave, txtDeadBand12.MouseLeave, txtDeadBand13.MouseLeave, txtDeadBand14.MouseLeave, txtDeadBand15.MouseLeave, txtDeadBand16.MouseLeave, txtDeadBand17.MouseLeave, txtDeadBand18.MouseLeave, txtDeadBand9.MouseLeave, txtDeadBand8.MouseLeave, txtDeadBand7.MouseLeave, txtDeadBand6.MouseLeave, txtDeadBand5.MouseLeave, txtDeadBand4.MouseLeave, txtDeadBand3.MouseLeave, txtDeadBand2.MouseLeave, txtDeadBand1.MouseLeave
        Me.txtHelp.Text = LanguageModule.Alarm.CW_NONE
    End Sub
    ''' <summary>
    ''' Every Case writes the same strHlpnDEADBAND text; the per-name cases act only as a whitelist.
    ''' Adding txtDeadBand28 would need both a Handles entry on the two handlers above and a Case
    ''' here, otherwise the hover shows nothing.
    ''' </summary>
    Public Sub SelectHelpTextPanelDeadBand(ByVal Name As String)
        Select Case Name
            Case "txtDeadBand1"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand2"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand3"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand4"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand5"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand6"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand7"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand8"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand9"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand10"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand11"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand12"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand13"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand14"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand15"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand16"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand17"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand18"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand19"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand20"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand21"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand22"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand23"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand24"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand25"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand26"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
            Case "txtDeadBand27"
                Me.txtHelp.Text = My.Resources.strHlpnDEADBAND.ToString()
        End Select
    End Sub
    ''' <summary>
    ''' Handles the 14 fault detection boxes; note that txtpermissibleVoltageDifference starts with
    ''' a lowercase p, and the Case in SelectHelpFaultDetectionConfiguration must match that exact
    ''' spelling.
    ''' </summary>
    Private Sub OnFaultDetectionTextEnter(sender As System.Object, e As System.EventArgs) Handles txtSectionCounter.MouseEnter, txtpermissibleVoltageDifference.MouseEnter, txtInrushBlockingEnable.MouseEnter, txtPermissiblePhaseDifference.MouseEnter, txtSectionResetTime.MouseEnter, txtReserved.MouseEnter, txtResetTime.MouseEnter, txtResetType.MouseEnter, txtInrushBlockingTime.MouseEnter, txtFaultTime.MouseEnter, txtEarthFaultLevel.MouseEnter, txtOverCurrentLevelPhaseC.MouseEnter, txtOverCurrentLevelPhaseB.MouseEnter, txtOverCurrentLevelPhaseA.MouseEnter
        Dim controlName As String = CType(sender, TextBox).Name
        ' Delegates through the control Name just like the other two groups, so the same cast and
        ' matching rules apply.
        SelectHelpFaultDetectionConfiguration(controlName)
    End Sub
    ''' <summary>
    ''' Leaving any of the 14 fault detection boxes resets the help to CW_NONE, even for
    ''' txtReserved, whose enter text depends on the combo box.
    ''' </summary>
    Private Sub ShowDefaultFaultDetectionHelp(sender As System.Object, e As System.EventArgs) Handles txtSectionCounter.MouseLeave, txtpermissibleVoltageDifference.MouseLeave, txtInrushBlockingEnable.MouseLeave, txtPermissiblePhaseDifference.MouseLeave, txtSectionResetTime.MouseLeave, txtReserved.MouseLeave, txtResetTime.MouseLeave, txtResetType.MouseLeave, txtInrushBlockingTime.MouseLeave, txtFaultTime.MouseLeave, txtEarthFaultLevel.MouseLeave, txtOverCurrentLevelPhaseC.MouseLeave, txtOverCurrentLevelPhaseB.MouseLeave, txtOverCurrentLevelPhaseA.MouseLeave
        Me.txtHelp.Text = LanguageModule.Alarm.CW_NONE
    End Sub
    ''' <summary>
    ''' Public like the other selectors; names that match no Case leave txtHelp unchanged. Matching
    ''' is exact and case-sensitive under the default Option Compare Binary, so
    ''' "txtPermissibleVoltageDifference" with a capital P would not hit the Case for the voltage
    ''' difference box.
    ''' </summary>
    Public Sub SelectHelpFaultDetectionConfiguration(ByVal Name As String)
        Select Case Name
            ' The three phase overcurrent levels and the earth fault level all share
            ' strHlpillimin, the same text as the analog input dead band in the local I/O group.
            Case "txtOverCurrentLevelPhaseA"
                Me.txtHelp.Text = My.Resources.strHlpillimin.ToString()
            Case "txtOverCurrentLevelPhaseB"
                Me.txtHelp.Text = My.Resources.strHlpillimin.ToString()
            Case "txtOverCurrentLevelPhaseC"
                Me.txtHelp.Text = My.Resources.strHlpillimin.ToString()
            Case "txtEarthFaultLevel"
                Me.txtHelp.Text = My.Resources.strHlpillimin.ToString()
            Case "txtFaultTime"
                Me.txtHelp.Text = My.Resources.strHlpiACCELERATION.ToString()
            Case "txtInrushBlockingTime"
                Me.txtHelp.Text = My.Resources.strHlpiINRUSHBLOCKTIME.ToString()
            Case "txtResetType"
                Me.txtHelp.Text = My.Resources.strHlpiRESETTYPE.ToString()
            Case "txtResetTime"
                Me.txtHelp.Text = My.Resources.strHlpiRESETTIME.ToString()
            ' The only case that does not assign a fixed resource. It hands the current
            ' cmbReserved.Text to SelectHelpFaultDetectionConfigurationForReserved, so the help
            ' shown depends on the combo selection at the moment of hovering, and changing the
            ' combo while hovering does not refresh it until the pointer enters again.
            Case "txtReserved"
                SelectHelpFaultDetectionConfigurationForReserved(Me.cmbReserved.Text)
            Case "txtSectionResetTime"
                Me.txtHelp.Text = My.Resources.strHlpiSECTRESETTIME.ToString()
            Case "txtPermissiblePhaseDifference"
                Me.txtHelp.Text = My.Resources.strHlpiANGLE.ToString()
            Case "txtInrushBlockingEnable"
                Me.txtHelp.Text = My.Resources.strHlpiINRUSHBLOCKENABLE.ToString()
            ' The lowercase p in the name must stay in step with the control name used in the
            ' Handles lists above.
            Case "txtpermissibleVoltageDifference"
                Me.txtHelp.Text = My.Resources.strHlpvpVPP.ToString()
            ' Last Case; txtSectionCounter and txtSectionResetTime use separate resource strings,
            ' strHlpiSECTCOUNT and strHlpiSECTRESETTIME.
            Case "txtSectionCounter"
                Me.txtHelp.Text = My.Resources.strHlpiSECTCOUNT.ToString()
        End Select
    End Sub
#End Region

End Class
