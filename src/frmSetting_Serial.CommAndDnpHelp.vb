' Drives the form's help box. Pointing at a setting writes matching guidance into txtHelp, and
' moving the pointer away puts back a default text. One method maps a name supplied by the caller
' to help text through StringTable lookups. The mouse handlers pass each hovered text box's
' control name on to SelectHelpDNP3 and reset the box on leave. txtHelp is the only output of all
' the code shown.
Option Explicit On

Partial Public Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

#Region "Help"
    ''' <summary>
    ''' Compares Name against table strings and writes the help text of the first matching Case.
    ''' Several names share one text; for example, any of the three strings in the first Case gives
    ''' entry 176864. There is no Case Else, so an unmatched name leaves txtHelp as it was and the
    ''' previous help stays visible. The Case values are looked up from StringTable each time the
    ''' method runs, not stored in a fixed map.
    ''' </summary>
    Public Sub SelectHelpcommunicationConfiguration2(ByVal Name As String)
        Select Case Name
            Case StringTable.GetString(42312), StringTable.GetString(42828), StringTable.GetString(42524)
                txtHelp.Text = StringTable.GetString(176864)
            Case StringTable.GetString(42222), StringTable.GetString(42588)
                txtHelp.Text = StringTable.GetString(176886)
            Case StringTable.GetString(42154)
                txtHelp.Text = StringTable.GetString(176916)
            Case StringTable.GetString(42088), StringTable.GetString(42704)
                txtHelp.Text = StringTable.GetString(176936)
            Case StringTable.GetString(42892)
                txtHelp.Text = StringTable.GetString(176966)
            Case StringTable.GetString(42934), StringTable.GetString(42630)
                txtHelp.Text = StringTable.GetString(176998)
            Case StringTable.GetString(42980)
                txtHelp.Text = StringTable.GetString(177014)
            ' All eighteen names in this Case give the same help entry, 177044. A name added to
            ' this list shares that text.
            Case StringTable.GetString(41618), StringTable.GetString(41744), StringTable.GetString(41852), StringTable.GetString(41942),
      StringTable.GetString(41528), StringTable.GetString(41366), StringTable.GetString(41076), StringTable.GetString(40972),
      StringTable.GetString(40804), StringTable.GetString(40690), StringTable.GetString(40240), StringTable.GetString(40342),
      StringTable.GetString(40428), StringTable.GetString(40514), StringTable.GetString(39266), StringTable.GetString(39368),
      StringTable.GetString(39454), StringTable.GetString(39540)
                txtHelp.Text = StringTable.GetString(177044)
            Case StringTable.GetString(39924)
                txtHelp.Text = StringTable.GetString(177058)
            Case StringTable.GetString(39696)
                txtHelp.Text = StringTable.GetString(177076)
            Case StringTable.GetString(38846)
                txtHelp.Text = StringTable.GetString(177104)
            Case StringTable.GetString(176842)
                txtHelp.Text = StringTable.GetString(177116)
            ' These ten names share entry 177130. If one of them also appeared in an earlier Case,
            ' the earlier Case would win.
            Case StringTable.GetString(38208), StringTable.GetString(38502), StringTable.GetString(37620), StringTable.GetString(37914),
      StringTable.GetString(37032), StringTable.GetString(37326), StringTable.GetString(36444), StringTable.GetString(36738),
      StringTable.GetString(35848), StringTable.GetString(36142)
                txtHelp.Text = StringTable.GetString(177130)
        End Select
    End Sub

    ''' <summary>
    ''' Handles MouseEnter for every DNP field in the Handles list. A new field shows help only
    ''' after it is added here and to the matching MouseLeave list.
    ''' </summary>
    Private Sub OnHelpFieldEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDNPUsePort.MouseEnter, txtDNPSelectTimeout.MouseEnter, txtDNPUnsolicitedEventsDelay.MouseEnter, txtDNPUnsolicitedMAXEvents.MouseEnter, txtDNPInitialUnsolicitedMessage.MouseEnter, txtDNPDllTimeout.MouseEnter, txtDNPUnsolicitedRetry.MouseEnter, txtDNPALTimeout.MouseEnter, txtDNPLinkStatusPeriod.MouseEnter, txtDNPFragmentSize.MouseEnter, txtDNPDLLConfirm.MouseEnter, txtDNPDLLRetry.MouseEnter, txtDNPSlaveAddress.MouseEnter, txtDNPMasterAddress.MouseEnter, txtDNPReserved10.MouseEnter, txtDNPReserved9.MouseEnter, txtDNPReserved8.MouseEnter, txtDNPReserved7.MouseEnter, txtDNPReserved6.MouseEnter, txtDNPReserved5.MouseEnter, txtDNPReserved4.MouseEnter, txtDNPReserved3.MouseEnter, txtDNPReserved2.MouseEnter, txtDNPAnalogInputDefaultVariation.MouseEnter
        ' The control's Name, not its contents, is the key, so renaming a control changes what
        ' SelectHelpDNP3 receives. DirectCast raises InvalidCastException if a handled control is
        ' not a TextBox.
        Dim s = DirectCast(sender, TextBox).Name
        SelectHelpDNP3(s)
    End Sub

    ''' <summary>
    ''' Handles the same controls as OnHelpFieldEnter, so once the pointer leaves a field, its help
    ''' is replaced by table entry 4374.
    ''' </summary>
    Private Sub OnHelpFieldLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDNPUsePort.MouseLeave, txtDNPSelectTimeout.MouseLeave, txtDNPUnsolicitedEventsDelay.MouseLeave, txtDNPUnsolicitedMAXEvents.MouseLeave, txtDNPInitialUnsolicitedMessage.MouseLeave, txtDNPDllTimeout.MouseLeave, txtDNPUnsolicitedRetry.MouseLeave, txtDNPALTimeout.MouseLeave, txtDNPLinkStatusPeriod.MouseLeave, txtDNPFragmentSize.MouseLeave, txtDNPDLLConfirm.MouseLeave, txtDNPDLLRetry.MouseLeave, txtDNPSlaveAddress.MouseLeave, txtDNPMasterAddress.MouseLeave, txtDNPReserved10.MouseLeave, txtDNPReserved9.MouseLeave, txtDNPReserved8.MouseLeave, txtDNPReserved7.MouseLeave, txtDNPReserved6.MouseLeave, txtDNPReserved5.MouseLeave, txtDNPReserved4.MouseLeave, txtDNPReserved3.MouseLeave, txtDNPReserved2.MouseLeave, txtDNPAnalogInputDefaultVariation.MouseLeave
        txtHelp.Text = StringTable.GetString(4374)
    End Sub
#End Region
End Class
