' Turns a control's Name into a line of help text in txtHelp and clears that text again when the
' pointer leaves. SystemConfiguration maps names of protocol, serial, reserved-count, CAN and LAN
' fields to fixed strings. The MouseEnter handlers pass the sender's Name to
' SelectHelpcommunicationConfiguration2 instead. Every MouseLeave handler sets txtHelp to an empty
' string. txtHelp is the only state these methods share, so each entry overwrites and each exit
' blanks it.
Imports System.Runtime.InteropServices
Partial Public Class frmSetting_TCPIP
    Inherits Form
#Region "Help Text"
    ''' <summary>
    ''' Name must equal a control's Name exactly as written in a Case list. Several controls that
    ''' share a role, such as the three numbered protocol combos, map to one message.
    ''' </summary>
    Public Sub SystemConfiguration(Name As String)
        ' There is no Case Else, so an unlisted name leaves txtHelp showing whatever it held
        ' before rather than blanking it.
        Select Case Name
            Case "cmbProtocol3", "cmbProtocol2", "cmbProtocol1"
                txtHelp.Text = "Select protocol type between master and slave"
            Case "cmbBaudRate1", "cmbBaudRate2", "cmbBaudRate3"
                txtHelp.Text = "RS232 baud rate. (bits per second)"
            Case "cmbParity3", "cmbParity2", "cmbParity1"
                txtHelp.Text = "Select parity bit for synchronization."
            Case "cmbStopBits3", "cmbStopBits2", "cmbStopBits1"
                txtHelp.Text = "Stop bits recognize the end of character."
            Case "txtCommunicationReserved2", "txtCommunicationReserved1"
                txtHelp.Text = "Holds number of AI data in long array.(modbus)"
            Case "txtCommunicationReserved4", "txtCommunicationReserved3"
                txtHelp.Text = "Holds number of AO data in long array. (modbus)"
            Case "txtCommunicationReserved6", "txtCommunicationReserved5"
                txtHelp.Text = "Holds number of BO data in long array. (modbus)"
            Case "txtCommunicationReserved7"
                txtHelp.Text = "Holds number of Channels Analog Input data in long array. 	(modbus client/server)"
            Case "txtCommunicationReserved8"
                ' The wording depends on lblMaxAnalogOutOutChannal's caption at the moment of the
                ' call. Only that exact caption, including the trailing colon, gives the
                ' client-only text; any other caption gives the client/server text.
                If lblMaxAnalogOutOutChannal.Text = "Max Analog Out Channal:" Then
                    txtHelp.Text = "Holds number of analog output data in ""AO Data"" array" + " (modbus client only)"
                Else
                    txtHelp.Text = "Holds number of Channels Analog output data in long array. (modbus client/server)"
                End If
            Case "txtCommunicationReserved9"
                txtHelp.Text = "Holds number of Channels Binary output data in long array. 	(modbus client/server)"
            Case "txtCommunicationReserved10"
                txtHelp.Text = "Holds number of Channels Binary Input data in long array.(modbus client/server)."
            Case "txtLANTCPListenPortNumber"
                txtHelp.Text = "Holds number of LAN TCP Listen Port numbers at ""LAN TCP Address"" array. "
            Case "txtLANKeepAliveTime"
                txtHelp.Text = "Holds Keep Alive Time value in 100msec tickets. Zero deactivate "
            Case "txtCANADDRESS"
                txtHelp.Text = "Holds CAN address value in byte array."
            Case "txtCAN_BR"
                ' ChrW(247) inserts the division sign, so the message reads "Baud Rate ÷ 500".
                txtHelp.Text = "Holds CAN Baud Rate values in integer array.(Baud Rate " & ChrW(247) & " 500 produces real rate."
            Case "txtLanMac0", "txtLanMac1", "txtLanMac2", "txtLanMac3", "txtLanMac4", "txtLanMac5"
                txtHelp.Text = "Holds LAN MAC address six byte value in declared position in byte array. Read only."
            Case "txtLanIP0", "txtLanIP1", "txtLanIP2", "txtLanIP3"
                txtHelp.Text = "Holds LAN IP address values in four byte of  integer array."
            Case "txtLanGW0", "txtLanGW1", "txtLanGW2", "txtLanGW3"
                txtHelp.Text = "Holds selected server's IP address of interface 1 at declared array position."
            Case "txtLanSN0", "txtLanSN1", "txtLanSN2", "txtLanSN3"
                txtHelp.Text = "Holds Subnet Mask Value at five at first byte of integer array."
        End Select
    End Sub
#End Region

    ''' <summary>
    ''' Shared MouseEnter handler for the CAN and LAN text boxes; it forwards only the control's
    ''' Name.
    ''' </summary>
    Private Sub OnTextBoxHelpRequested(sender As Object, e As EventArgs) Handles txtCAN_BR.MouseEnter, txtCANADDRESS.MouseEnter, txtLanGW0.MouseEnter, txtLanGW1.MouseEnter, txtLanGW2.MouseEnter, txtLanGW3.MouseEnter, txtLANKeepAliveTime.MouseEnter, txtLANTCPListenPortNumber.MouseEnter, txtLanSN0.MouseEnter, txtLanSN1.MouseEnter, txtLanSN2.MouseEnter, txtLanSN3.MouseEnter, txtLanIP3.MouseEnter, txtLanIP2.MouseEnter, txtLanIP1.MouseEnter, txtLanIP0.MouseEnter, txtLanMac5.MouseEnter, txtLanMac4.MouseEnter, txtLanMac0.MouseEnter, txtLanMac1.MouseEnter, txtLanMac2.MouseEnter, txtLanMac3.MouseEnter
        ' CType assumes every control in the Handles list is a TextBox; any other control type
        ' would throw InvalidCastException here.
        Dim s As String = CType(sender, TextBox).Name
        SelectHelpcommunicationConfiguration2(s)
    End Sub

    ''' <summary>
    ''' Besides the LAN and CAN MouseLeave events, this also runs on cmbStopBits3.Leave. Moving
    ''' keyboard focus off that combo therefore blanks the help text too, even while the pointer is
    ''' over another control.
    ''' </summary>
    Private Sub ShowDefaultHelp2(sender As Object, e As EventArgs) Handles txtCAN_BR.MouseLeave, txtCANADDRESS.MouseLeave, txtLanGW0.MouseLeave, txtLanGW1.MouseLeave, txtLanGW2.MouseLeave, txtLanGW3.MouseLeave, txtLANKeepAliveTime.MouseLeave, txtLANTCPListenPortNumber.MouseLeave, txtLanSN0.MouseLeave, txtLanSN1.MouseLeave, txtLanSN2.MouseLeave, txtLanSN3.MouseLeave, txtLanIP3.MouseLeave, txtLanIP2.MouseLeave, txtLanIP1.MouseLeave, txtLanIP0.MouseLeave, txtLanMac5.MouseLeave, txtLanMac4.MouseLeave, txtLanMac0.MouseLeave, txtLanMac1.MouseLeave, txtLanMac2.MouseLeave, txtLanMac3.MouseLeave, cmbStopBits3.Leave
        txtHelp.Text = ""
    End Sub

    ''' <summary>
    ''' ComboBox counterpart of the text-box handler; the cast to ComboBox holds only because every
    ''' listed control is named as a combo.
    ''' </summary>
    Private Sub OnComboBoxHelpRequested(sender As Object, e As EventArgs) Handles cmbProtocol1.MouseEnter, cmbStopBits1.MouseEnter, cmbParity1.MouseEnter, cmbBaudRate1.MouseEnter, cmbBaudRate3.MouseEnter, cmbParity3.MouseEnter, cmbStopBits3.MouseEnter, cmbProtocol3.MouseEnter, cmbBaudRate2.MouseEnter, cmbParity2.MouseEnter, cmbStopBits2.MouseEnter, cmbProtocol2.MouseEnter
        Dim s As String = CType(sender, ComboBox).Name
        SelectHelpcommunicationConfiguration2(s)
    End Sub

    ''' <summary>
    ''' cmbStopBits3 is cleared here on MouseLeave and in ShowDefaultHelp2 on Leave, so both pointer
    ''' exit and focus exit blank txtHelp.
    ''' </summary>
    Private Sub ShowFallbackHelp(sender As Object, e As EventArgs) Handles cmbProtocol1.MouseLeave, cmbStopBits1.MouseLeave, cmbParity1.MouseLeave, cmbBaudRate1.MouseLeave, cmbBaudRate3.MouseLeave, cmbParity3.MouseLeave, cmbStopBits3.MouseLeave, cmbProtocol3.MouseLeave, cmbBaudRate2.MouseLeave, cmbParity2.MouseLeave, cmbStopBits2.MouseLeave, cmbProtocol2.MouseLeave
        txtHelp.Text = ""
    End Sub

    ''' <summary>
    ''' Handles only the ten txtCommunicationReserved boxes and is wired to MouseEnter, not to
    ''' focus, so tabbing into these boxes shows no help.
    ''' </summary>
    Private Sub OnTextBoxHelpFocused(sender As Object, e As EventArgs) Handles txtCommunicationReserved9.MouseEnter, txtCommunicationReserved10.MouseEnter, txtCommunicationReserved7.MouseEnter, txtCommunicationReserved8.MouseEnter, txtCommunicationReserved5.MouseEnter, txtCommunicationReserved6.MouseEnter, txtCommunicationReserved3.MouseEnter, txtCommunicationReserved4.MouseEnter, txtCommunicationReserved1.MouseEnter, txtCommunicationReserved2.MouseEnter
        Dim s As String = CType(sender, TextBox).Name
        SelectHelpcommunicationConfiguration2(s)
    End Sub

    ''' <summary>
    ''' Clears help for the reserved-count boxes; with the other two clearing handlers, any listed
    ''' control blanks txtHelp when the pointer leaves it.
    ''' </summary>
    Private Sub ShowBaseHelp(sender As Object, e As EventArgs) Handles txtCommunicationReserved9.MouseLeave, txtCommunicationReserved10.MouseLeave, txtCommunicationReserved7.MouseLeave, txtCommunicationReserved8.MouseLeave, txtCommunicationReserved5.MouseLeave, txtCommunicationReserved6.MouseLeave, txtCommunicationReserved3.MouseLeave, txtCommunicationReserved4.MouseLeave, txtCommunicationReserved1.MouseLeave, txtCommunicationReserved2.MouseLeave
        txtHelp.Text = ""
    End Sub

End Class
