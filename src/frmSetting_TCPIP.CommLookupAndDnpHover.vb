' Shows context help for the form's text boxes in the txtHelp box as the mouse moves over them.
' The MouseEnter handler reads the name of the text box under the pointer and passes it to
' SelectHelpDNP3, which chooses the help to show. The MouseLeave handler clears the help box once
' the pointer leaves. Both handlers are wired to the same text boxes, so the help box shows text
' only while the pointer is over one of them. SelectHelpcommunicationConfiguration2 is a separate
' lookup that also writes txtHelp from a name.
Imports System.Management


Partial Public Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps a control name to help text by overwriting txtHelp.Text, so whatever was shown before
    ''' is replaced.
    ''' </summary>
    Sub SelectHelpcommunicationConfiguration2(ByVal Name As String)
        ' Select Case runs only the first Case whose value equals Name and skips the rest. A name
        ' that matches no Case leaves txtHelp unchanged.
        Select Case Name

            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
            Case ""
                txtHelp.Text = ""
        End Select

    End Sub

    ''' <summary>
    ''' Runs when the pointer enters any of the listed DNP text boxes. One handler serves them all,
    ''' and each box is told apart only by its Name, so renaming a control changes which help it
    ''' gets.
    ''' </summary>
    Private Sub HandleTextBoxHelp(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDNPMasterAddress.MouseEnter, txtDNPReserved10.MouseEnter, txtDNPLinkStatusPeriod.MouseEnter, txtDNPReserved9.MouseEnter, txtDNPALTimeout.MouseEnter, txtDNPReserved8.MouseEnter, txtDNPFragmentSize.MouseEnter, txtDNPReserved7.MouseEnter, txtDNPUnsolicitedRetry.MouseEnter, txtDNPReserved6.MouseEnter, txtDNPDLLConfirm.MouseEnter, txtDNPReserved5.MouseEnter, txtDNPDllTimeout.MouseEnter, txtDNPReserved4.MouseEnter, txtDNPDLLRetry.MouseEnter, txtDNPReserved3.MouseEnter, txtDNPInitialUnsolicitedMessage.MouseEnter, txtDNPReserved2.MouseEnter, txtDNPSlaveAddress.MouseEnter, txtDNPAnalogInputDefaultVariation.MouseEnter, txtDNPUnsolicitedMAXEvents.MouseEnter, txtDNPUsePort.MouseEnter, txtDNPUnsolicitedEventsDelay.MouseEnter, txtDNPSelectTimeout.MouseEnter
        ' CType throws InvalidCastException if the sender is not a TextBox. Every control in the
        ' Handles list must therefore be a TextBox.
        Dim controlName As String = CType(sender, TextBox).Name
        ' Passes the name to SelectHelpDNP3, which chooses the help text.
        SelectHelpDNP3(controlName)
    End Sub

    ''' <summary>
    ''' Handles MouseLeave for the same controls as HandleTextBoxHelp. A control added to only one
    ''' of the two lists would leave its help text on screen after the pointer moves away.
    ''' </summary>
    Private Sub ShowDefaultHelp(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDNPMasterAddress.MouseLeave, txtDNPReserved10.MouseLeave, txtDNPLinkStatusPeriod.MouseLeave, txtDNPReserved9.MouseLeave, txtDNPALTimeout.MouseLeave, txtDNPReserved8.MouseLeave, txtDNPFragmentSize.MouseLeave, txtDNPReserved7.MouseLeave, txtDNPUnsolicitedRetry.MouseLeave, txtDNPReserved6.MouseLeave, txtDNPDLLConfirm.MouseLeave, txtDNPReserved5.MouseLeave, txtDNPDllTimeout.MouseLeave, txtDNPReserved4.MouseLeave, txtDNPDLLRetry.MouseLeave, txtDNPReserved3.MouseLeave, txtDNPInitialUnsolicitedMessage.MouseLeave, txtDNPReserved2.MouseLeave, txtDNPSlaveAddress.MouseLeave, txtDNPAnalogInputDefaultVariation.MouseLeave, txtDNPUnsolicitedMAXEvents.MouseLeave, txtDNPUsePort.MouseLeave, txtDNPUnsolicitedEventsDelay.MouseLeave, txtDNPSelectTimeout.MouseLeave
        ' Clears the help box so no stale help stays visible.
        txtHelp.Text = ""
    End Sub

End Class
