' Shows context help on the serial settings form. Each handler here runs when the mouse enters or
' leaves a group of inputs. An enter handler reads the sender's Name and passes it to a Select
' Case method, which writes the matching text into txtHelp. The leave handler for the same group
' blanks txtHelp again, so help shows only while the pointer is over one of those controls. The
' methods share no state except txtHelp and, for the Modbus fields, the current cmbSlave text,
' which chooses between simulated-slave and device-query wording; two handlers are wired to the
' KeyboardInput controls but take no action.
Imports AdvancedHMIDrivers
Imports System.Runtime.InteropServices
Imports System.Math
Imports System.Drawing.Drawing2D

Partial Public Class frmSetting_Serial
    Inherits Form

    ''' <summary>
    ''' Holds the token that cmbSlave.Text is compared against. Because it is a Const, the
    ''' comparison uses this exact literal, so the combo item must carry the same text for the
    ''' simulated-slave wording to appear.
    ''' </summary>
    Private NotInheritable Class Simulation
        Public Const Slave As String = "$Lang[Slave]"
    End Class

#Region "Help"


    ''' <summary>
    ''' Maps a control name to its help string by comparing it, top to bottom, with each control's
    ''' current Name. The first equal case wins, and a name that matches no case leaves txtHelp as
    ''' it was. The comparison is by Name, not by control reference, so changing a control's Name at
    ''' run time changes which case is hit.
    ''' </summary>
    Sub SelectHelpModBusConfiguration(ByVal Name As String)
        Select Case Name
            Case txtSerialPort.Name
                txtHelp.Text = "Enter the Com Port number to be used for identifying ports on this device. "
            Case cmbBaudRate.Name
                txtHelp.Text = "Set the Baud rate."
            Case cmbDataBit.Name
                txtHelp.Text = "Set the length of each packet, Default=8"        'cmbDataBit
            Case cmbStopBit.Name
                txtHelp.Text = "Default=1"            'cmbStopBit
            Case cmbParity.Name
                txtHelp.Text = "Stop bits are sent at the end of every character and allow the computer or other receiving equipment to detect the end of a single character and prepare to receive the next. "
            Case cmbProtocol.Name
                txtHelp.Text = "Spybus, ModBus"
            Case cmbCommunicationMode.Name
                ' This is a multi-line string literal, so the line break and the leading spaces of
                ' the next source line become part of the displayed help text; re-indenting this
                ' code changes what the user sees.
                txtHelp.Text = "Modes of accessing RS232: In RTU mode, messages start with a silent interval of at least 3.5 character times.This is most easily implemented as a multiple of character times at the baud rate that is being used on the network(shown as T1 - T2 - T3 - T4 in the figure below).The first field then transmitted is the device address.
                             In RTU mode, message fields are transmitted serially in each 8-bit byte, with the least significant bit(LSB) sent first."

            Case cmbSlave.Name
                ' The slave, coil and discrete cases read cmbSlave.Text at the moment of the call.
                ' The wording shown therefore follows the slave selection made before this method
                ' ran, and changing the selection afterwards does not refresh txtHelp until the
                ' method is called again.
                If cmbSlave.Text = Simulation.Slave Then
                    txtHelp.Text = "The IP address of the slave module to be checked. "
                Else
                    txtHelp.Text = "Pay particular attention to the clock speed of your hardware when entering this value. Refer to your product family's documentation for an appropriate set point."
                End If
            Case cmbCoilStartAddress.Name
                If cmbSlave.Text = Simulation.Slave Then
                    txtHelp.Text = "Coil Starting Address block served by this simulated slave."
                Else
                    txtHelp.Text = "Coil Starting Address block to query from the slave device."
                End If
            Case cmbDiscreteStartAddress.Name
                If cmbSlave.Text = Simulation.Slave Then
                    txtHelp.Text = "Discrete Input Starting Address block served by this simulated slave."
                Else
                    txtHelp.Text = ""
                End If
            Case cmbInputStartAddress.Name
                txtHelp.Text = ""
            Case cmbHoldingStartAddress.Name
                txtHelp.Text = ""

            Case txtConfiguration.Name
                txtHelp.Text = "Advanced ModBus Configuration"

        End Select
    End Sub

    ''' <summary>
    ''' Shared MouseEnter handler for the local I/O inputs. The sender is cast to TextBox to read
    ''' its Name, so every control in the Handles list must be a TextBox or derive from one, or
    ''' CType throws InvalidCastException. Handles also requires each listed control to be a
    ''' WithEvents field of this form.
    ''' </summary>
    Private Sub OnLocalIOHelpRequested(ByVal sender As Object, ByVal e As EventArgs) Handles _
        txtVTRatio.MouseEnter, txtAI_DeadBand.MouseEnter, txtCTRatio.MouseEnter, txtNCTRatio.MouseEnter, _
        txtDO_OpenStatus.MouseEnter, txtDO_CloseStatus.MouseEnter, txtDO_PulseDuration.MouseEnter, _
        txtDI.MouseEnter, txtDI_DebounceTime.MouseEnter
        Dim controlName As String = CType(sender, TextBox).Name
        SelectHelpLocalI_OConfiguration(controlName)
    End Sub

    ''' <summary>
    ''' Wired to MouseLeave on the same nine controls as the MouseEnter handler above, so text set
    ''' on entry is blanked as soon as the pointer leaves.
    ''' </summary>
    Private Sub ShowDefaultHelpText(ByVal sender As Object, ByVal e As EventArgs) Handles _
        txtVTRatio.MouseLeave, txtAI_DeadBand.MouseLeave, txtCTRatio.MouseLeave, txtNCTRatio.MouseLeave, _
        txtDO_OpenStatus.MouseLeave, txtDO_CloseStatus.MouseLeave, txtDO_PulseDuration.MouseLeave, _
        txtDI.MouseLeave, txtDI_DebounceTime.MouseLeave
        txtHelp.Text = ""
    End Sub

    ''' <summary>
    ''' Follows the same lookup pattern as the Modbus method, with the sender's name choosing a
    ''' case. Each case here assigns a blank string, so for these nine inputs entering a control
    ''' leaves txtHelp looking the same as after MouseLeave.
    ''' </summary>
    Sub SelectHelpLocalI_OConfiguration(ByVal Name As String)
        Select Case Name
            Case txtDI_DebounceTime.Name
                txtHelp.Text = ""
            Case txtDI.Name
                txtHelp.Text = ""

            Case txtDO_CloseStatus.Name
                txtHelp.Text = ""
            Case txtDO_OpenStatus.Name
                txtHelp.Text = ""
            Case txtDO_PulseDuration.Name
                txtHelp.Text = ""

            Case txtAI_DeadBand.Name
                txtHelp.Text = ""
            Case txtCTRatio.Name
                txtHelp.Text = ""
            Case txtNCTRatio.Name
                txtHelp.Text = ""
            Case txtVTRatio.Name
                txtHelp.Text = ""

        End Select
    End Sub

    ''' <summary>
    ''' Subscribes MouseEnter for the KeyboardInput controls without acting, so hovering them
    ''' neither sets nor clears txtHelp and whatever text was shown before stays. No cast is done,
    ''' so these controls may be of any type.
    ''' </summary>
    Private Sub OnEmptyEvent(ByVal sender As Object, ByVal e As EventArgs) Handles _
        KeyboardInput535.MouseEnter, KeyboardInput534.MouseEnter, KeyboardInput537.MouseEnter, KeyboardInput536.MouseEnter, _
        KeyboardInput539.MouseEnter, KeyboardInput538.MouseEnter, KeyboardInput541.MouseEnter, KeyboardInput540.MouseEnter, _
        KeyboardInput543.MouseEnter, KeyboardInput542.MouseEnter, KeyboardInput545.MouseEnter, KeyboardInput544.MouseEnter, _
        KeyboardInput547.MouseEnter, KeyboardInput546.MouseEnter, KeyboardInput549.MouseEnter, KeyboardInput548.MouseEnter, _
        KeyboardInput519.MouseEnter, KeyboardInput518.MouseEnter, KeyboardInput521.MouseEnter, KeyboardInput520.MouseEnter, _
        KeyboardInput523.MouseEnter, KeyboardInput522.MouseEnter, KeyboardInput525.MouseEnter, KeyboardInput524.MouseEnter, _
        KeyboardInput527.MouseEnter, KeyboardInput526.MouseEnter, KeyboardInput529.MouseEnter, KeyboardInput528.MouseEnter, _
        KeyboardInput531.MouseEnter, KeyboardInput530.MouseEnter, KeyboardInput533.MouseEnter, KeyboardInput532.MouseEnter
    End Sub

    ''' <summary>
    ''' MouseLeave counterpart for the same KeyboardInput controls, likewise with an empty body, so
    ''' leaving them does not blank txtHelp.
    ''' </summary>
    Private Sub OnEmptyEventAlt(ByVal sender As Object, ByVal e As EventArgs) Handles _
        KeyboardInput535.MouseLeave, KeyboardInput534.MouseLeave, KeyboardInput537.MouseLeave, KeyboardInput536.MouseLeave, _
        KeyboardInput539.MouseLeave, KeyboardInput538.MouseLeave, KeyboardInput541.MouseLeave, KeyboardInput540.MouseLeave, _
        KeyboardInput543.MouseLeave, KeyboardInput542.MouseLeave, KeyboardInput545.MouseLeave, KeyboardInput544.MouseLeave, _
        KeyboardInput547.MouseLeave, KeyboardInput546.MouseLeave, KeyboardInput549.MouseLeave, KeyboardInput548.MouseLeave, _
        KeyboardInput519.MouseLeave, KeyboardInput518.MouseLeave, KeyboardInput521.MouseLeave, KeyboardInput520.MouseLeave, _
        KeyboardInput523.MouseLeave, KeyboardInput522.MouseLeave, KeyboardInput525.MouseLeave, KeyboardInput524.MouseLeave, _
        KeyboardInput527.MouseLeave, KeyboardInput526.MouseLeave, KeyboardInput529.MouseLeave, KeyboardInput528.MouseLeave, _
        KeyboardInput531.MouseLeave, KeyboardInput530.MouseLeave, KeyboardInput533.MouseLeave, KeyboardInput532.MouseLeave
    End Sub

    ''' <summary>
    ''' MouseEnter handler for the dead-band text boxes. For example, entering txtDeadBand5 passes
    ''' that box's Name to SelectHelpTextPanelDeadBand, which stops at the txtDeadBand5 case. As
    ''' with the other groups, a sender that is not a TextBox makes the cast throw.
    ''' </summary>
    Private Sub OnTextPanelDeadBandHelpRequested(ByVal sender As Object, ByVal e As EventArgs) Handles _
        txtDeadBand11.MouseEnter, txtDeadBand10.MouseEnter, txtDeadBand17.MouseEnter, txtDeadBand16.MouseEnter, _
        txtDeadBand15.MouseEnter, txtDeadBand14.MouseEnter, txtDeadBand13.MouseEnter, txtDeadBand12.MouseEnter, _
        txtDeadBand18.MouseEnter, txtDeadBand27.MouseEnter, txtDeadBand26.MouseEnter, txtDeadBand25.MouseEnter, _
        txtDeadBand24.MouseEnter, txtDeadBand23.MouseEnter, txtDeadBand22.MouseEnter, txtDeadBand21.MouseEnter, _
        txtDeadBand20.MouseEnter, txtDeadBand19.MouseEnter, txtDeadBand9.MouseEnter, txtDeadBand8.MouseEnter, _
        txtDeadBand7.MouseEnter, txtDeadBand6.MouseEnter, txtDeadBand5.MouseEnter, txtDeadBand4.MouseEnter, _
        txtDeadBand3.MouseEnter, txtDeadBand2.MouseEnter, txtDeadBand1.MouseEnter
        Dim controlName As String = CType(sender, TextBox).Name
        SelectHelpTextPanelDeadBand(controlName)
    End Sub

    ''' <summary>
    ''' Blanks txtHelp when the pointer leaves any of the twenty-seven dead-band boxes listed on the
    ''' MouseEnter handler above.
    ''' </summary>
    Private Sub ResetHelpText(ByVal sender As Object, ByVal e As EventArgs) Handles _
        txtDeadBand11.MouseLeave, txtDeadBand10.MouseLeave, txtDeadBand17.MouseLeave, txtDeadBand16.MouseLeave, _
        txtDeadBand15.MouseLeave, txtDeadBand14.MouseLeave, txtDeadBand13.MouseLeave, txtDeadBand12.MouseLeave, _
        txtDeadBand18.MouseLeave, txtDeadBand27.MouseLeave, txtDeadBand26.MouseLeave, txtDeadBand25.MouseLeave, _
        txtDeadBand24.MouseLeave, txtDeadBand23.MouseLeave, txtDeadBand22.MouseLeave, txtDeadBand21.MouseLeave, _
        txtDeadBand20.MouseLeave, txtDeadBand19.MouseLeave, txtDeadBand9.MouseLeave, txtDeadBand8.MouseLeave, _
        txtDeadBand7.MouseLeave, txtDeadBand6.MouseLeave, txtDeadBand5.MouseLeave, txtDeadBand4.MouseLeave, _
        txtDeadBand3.MouseLeave, txtDeadBand2.MouseLeave, txtDeadBand1.MouseLeave
        txtHelp.Text = ""
    End Sub

    ''' <summary>
    ''' Cases run from the highest number down. The order only matters if two controls share a Name,
    ''' in which case the earlier case wins. A name with no case leaves txtHelp as it was.
    ''' </summary>
    Sub SelectHelpTextPanelDeadBand(ByVal Name As String)
        Select Case Name
            Case txtDeadBand27.Name
                txtHelp.Text = ""
            Case txtDeadBand26.Name
                txtHelp.Text = ""
            Case txtDeadBand25.Name
                txtHelp.Text = ""
            Case txtDeadBand24.Name
                txtHelp.Text = ""
            Case txtDeadBand23.Name
                txtHelp.Text = ""
            Case txtDeadBand21.Name
                txtHelp.Text = ""
            Case txtDeadBand20.Name
                txtHelp.Text = ""
            Case txtDeadBand19.Name
                txtHelp.Text = ""
            Case txtDeadBand18.Name
                txtHelp.Text = ""
            Case txtDeadBand17.Name
                txtHelp.Text = ""
            Case txtDeadBand16.Name
                txtHelp.Text = ""
            Case txtDeadBand15.Name
                txtHelp.Text = ""
            Case txtDeadBand14.Name
                txtHelp.Text = ""
            Case txtDeadBand13.Name
                txtHelp.Text = ""
            Case txtDeadBand12.Name
                txtHelp.Text = ""
            Case txtDeadBand11.Name
                txtHelp.Text = ""
            Case txtDeadBand10.Name
                txtHelp.Text = ""
            Case txtDeadBand9.Name
                txtHelp.Text = ""
            Case txtDeadBand8.Name
                txtHelp.Text = ""
            Case txtDeadBand7.Name
                txtHelp.Text = ""
            Case txtDeadBand6.Name
                txtHelp.Text = ""
            Case txtDeadBand5.Name
                txtHelp.Text = ""
            Case txtDeadBand4.Name
                txtHelp.Text = ""
            Case txtDeadBand3.Name
                txtHelp.Text = ""
            Case txtDeadBand2.Name
                txtHelp.Text = ""
            Case txtDeadBand1.Name
                txtHelp.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' MouseEnter handler for the fourteen fault-detection inputs. It reads the TextBox Name and
    ''' hands it to SelectHelpFaultDetectionConfiguration, following the same pattern as the other
    ''' groups, so the same TextBox requirement applies to every control listed.
    ''' </summary>
    Private Sub OnFaultDetectionHelpRequested(ByVal sender As Object, ByVal e As EventArgs) Handles _
        txtResetType.MouseEnter, txtInrushBlockingTime.MouseEnter, txtFaultTime.MouseEnter, txtEarthFaultLevel.MouseEnter, _
        txtOverCurrentLevelPhaseC.MouseEnter, txtOverCurrentLevelPhaseB.MouseEnter, txtOverCurrentLevelPhaseA.MouseEnter, _
        txtResetTime.MouseEnter, txtReserved.MouseEnter, txtPermissiblePhaseDifference.MouseEnter, _
        txtSectionResetTime.MouseEnter, txtSectionCounter.MouseEnter, txtpermissibleVoltageDifference.MouseEnter, _
        txtInrushBlockingEnable.MouseEnter
        Dim controlName As String = CType(sender, TextBox).Name
        SelectHelpFaultDetectionConfiguration(controlName)
    End Sub

    ''' <summary>
    ''' Clears the help box when the pointer leaves any of the same fourteen fault-detection inputs,
    ''' keeping enter and leave paired for this group.
    ''' </summary>
    Private Sub ShowDefaultFaultDetectionHelpText(ByVal sender As Object, ByVal e As EventArgs) Handles _
        txtResetType.MouseLeave, txtInrushBlockingTime.MouseLeave, txtFaultTime.MouseLeave, txtEarthFaultLevel.MouseLeave, _
        txtOverCurrentLevelPhaseC.MouseLeave, txtOverCurrentLevelPhaseB.MouseLeave, txtOverCurrentLevelPhaseA.MouseLeave, _
        txtResetTime.MouseLeave, txtReserved.MouseLeave, txtPermissiblePhaseDifference.MouseLeave, _
        txtSectionResetTime.MouseLeave, txtSectionCounter.MouseLeave, txtpermissibleVoltageDifference.MouseLeave, _
        txtInrushBlockingEnable.MouseLeave
        txtHelp.Text = ""
    End Sub

#End Region


End Class
