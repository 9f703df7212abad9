' Shows context help on the serial-settings form. When the mouse enters one of the configuration
' text boxes, communication text boxes or combo boxes, the control's Name is passed to a lookup
' that writes a matching text into txtHelp. System configuration names are resolved here in
' SystemConfiguration, while the communication controls go to
' SelectHelpcommunicationConfiguration2. Every leave handler writes the same StringTable entry
' back into txtHelp, so help lasts only while the pointer is over a control. The only shared state
' is txtHelp.Text, and the last event to fire decides what it shows.
#Region "Imports"
Imports System.Data.SqlClient

Imports AdvancedHMIDrivers

Imports MfgControl.AdvancedHMI.Drivers
Imports MfgControl.AdvancedHMI.Controls

#End Region

Partial Public Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Maps a control name to its help text by comparing it against StringTable entries and writing
  ''' the chosen entry into txtHelp. It is Public, so code outside the mouse handlers can also force
  ''' a help text by passing a name.
  ''' </summary>
  Public Sub SystemConfiguration(Name As String)
    ' A name that matches no case raises no error and leaves txtHelp.Text as it was, for example
    ' still showing the default text written by a leave handler.
    Select Case Name
      Case StringTable.AZASnYCh9yq(31580)
        txtHelp.Text = StringTable.AZASnYCh9yq(175778)
      ' Two names listed in one Case share one help text, and a match on either selects it.
      Case StringTable.AZASnYCh9yq(34496), StringTable.AZASnYCh9yq(35456)
        txtHelp.Text = StringTable.AZASnYCh9yq(175842)
      Case StringTable.AZASnYCh9yq(35260)
        txtHelp.Text = StringTable.AZASnYCh9yq(175908)
      Case StringTable.AZASnYCh9yq(34728)
        txtHelp.Text = StringTable.AZASnYCh9yq(175940)
      Case StringTable.AZASnYCh9yq(35016)
        txtHelp.Text = StringTable.AZASnYCh9yq(176008)
      Case StringTable.AZASnYCh9yq(34240)
        txtHelp.Text = StringTable.AZASnYCh9yq(176070)
      Case StringTable.AZASnYCh9yq(33768)
        txtHelp.Text = StringTable.AZASnYCh9yq(176134)
      Case StringTable.AZASnYCh9yq(32718)
        txtHelp.Text = StringTable.AZASnYCh9yq(176194)
      Case StringTable.AZASnYCh9yq(32960)
        txtHelp.Text = StringTable.AZASnYCh9yq(176254)
      Case StringTable.AZASnYCh9yq(32180)
        ' The help text here depends on lblMaxAnalogOutOutChannal.Text as it reads at the moment
        ' of the hover, so code that changes that label also changes which of the two texts the
        ' next hover shows.
        If lblMaxAnalogOutOutChannal.Text = StringTable.AZASnYCh9yq(176342) Then
          txtHelp.Text = StringTable.AZASnYCh9yq(176376)
        Else
          txtHelp.Text = StringTable.AZASnYCh9yq(176496)
        End If
      Case StringTable.AZASnYCh9yq(33530)
        txtHelp.Text = StringTable.AZASnYCh9yq(176578)
      ' As in the earlier shared case, either of these two names selects the same text.
      Case StringTable.AZASnYCh9yq(175724), StringTable.AZASnYCh9yq(31896)
        txtHelp.Text = StringTable.AZASnYCh9yq(176620)
      Case StringTable.AZASnYCh9yq(33294)
        txtHelp.Text = StringTable.AZASnYCh9yq(176694)
      Case StringTable.AZASnYCh9yq(32462)
        txtHelp.Text = StringTable.AZASnYCh9yq(176768)
    End Select

  End Sub

  ''' <summary>
  ''' Help for the system setting boxes, looked up by the box's name like the text boxes below.
  ''' </summary>
  Private Sub OnConfigTextBoxEnter(sender As Object, e As EventArgs) Handles _
                                       txtCompactIEDModem.MouseEnter, txtConfigurationReserved3.MouseEnter,
                                       txtConfigurationReserved4.MouseEnter, txtConfigurationReserved5.MouseEnter,
                                       txtDefault.MouseEnter, txtFrimwareVersion.MouseEnter, txtLCDType.MouseEnter,
                                       txtMaxAnalogOutOutsChannals.MouseEnter, txtMaxAnalogOutOutsSettings.MouseEnter,
                                       txtMaximumAnalogInput.MouseEnter, txtMaximumDigitalInputs.MouseEnter,
                                       txtMaximumDigitalOutputs.MouseEnter, txtPasswordLevel1.MouseEnter,
                                       txtPasswordLevel2.MouseEnter, txtSettingsGroup.MouseEnter, txtSystemFrequency.MouseEnter
    ' CType raises InvalidCastException if sender is not a TextBox. Every event listed above
    ' belongs to a text box, so a control of another type added to this Handles list needs its own
    ' handler.
    SystemConfiguration(CType(sender, TextBox).Name)
  End Sub

  ''' <summary>
  ''' Covers the CAN and LAN text boxes, including each numbered box of the LanGW, LanSN, LanIP and
  ''' LanMac groups, so every part of a multi-box entry gets help through the same lookup.
  ''' </summary>
  Private Sub OnHelpTextBoxEnter(sender As Object, e As EventArgs) Handles _
                                       txtCAN_BR.MouseEnter,
                                       txtCANADDRESS.MouseEnter,
                                       txtLanGW0.MouseEnter,
                                       txtLanGW1.MouseEnter,
                                       txtLanGW2.MouseEnter,
                                       txtLanGW3.MouseEnter,
                                       txtLANKeepAliveTime.MouseEnter,
                                       txtLANTCPListenPortNumber.MouseEnter,
                                       txtLanSN0.MouseEnter,
                                       txtLanSN1.MouseEnter,
                                       txtLanSN2.MouseEnter,
                                       txtLanSN3.MouseEnter,
                                       txtLanIP3.MouseEnter,
                                       txtLanIP2.MouseEnter,
                                       txtLanIP1.MouseEnter,
                                       txtLanIP0.MouseEnter,
                                       txtLanMac5.MouseEnter,
                                       txtLanMac4.MouseEnter,
                                       txtLanMac0.MouseEnter,
                                       txtLanMac1.MouseEnter,
                                       txtLanMac2.MouseEnter,
                                       txtLanMac3.MouseEnter

    ' The lookup is keyed on the control's design-time Name, so renaming a control in the designer
    ' stops its help from matching until the lookup is changed too.
    Dim Temp As String = CType(sender, TextBox).Name

    SelectHelpcommunicationConfiguration2(Temp)

  End Sub

  ''' <summary>
  ''' Restores the default help when the pointer leaves any of the communication or system text
  ''' boxes. cmbStopBits3 is wired here through Leave, a focus event, so moving focus away from that
  ''' combo box also resets the help, in addition to its MouseLeave handled in
  ''' ShowDefaultHelpAlternate.
  ''' </summary>
  Private Sub ShowDefaultHelp2(sender As Object, e As EventArgs) Handles _
                                       txtCAN_BR.MouseLeave,
                                       txtCANADDRESS.MouseLeave,
                                       txtLanGW0.MouseLeave,
                                       txtLanGW1.MouseLeave,
                                       txtLanGW2.MouseLeave,
                                       txtLanGW3.MouseLeave,
                                       txtLANKeepAliveTime.MouseLeave,
                                       txtLANTCPListenPortNumber.MouseLeave,
                                       txtLanSN0.MouseLeave,
                                       txtLanSN1.MouseLeave,
                                       txtLanSN2.MouseLeave,
                                       txtLanSN3.MouseLeave,
                                       txtLanIP3.MouseLeave,
                                       txtLanIP2.MouseLeave,
                                       txtLanIP1.MouseLeave,
                                       txtLanIP0.MouseLeave,
                                       txtLanMac5.MouseLeave,
                                       txtLanMac4.MouseLeave,
                                       txtLanMac0.MouseLeave,
                                       txtLanMac1.MouseLeave,
                                       txtLanMac2.MouseLeave,
                                       txtLanMac3.MouseLeave,
                                       cmbStopBits3.Leave,
                                       txtCompactIEDModem.MouseLeave, txtConfigurationReserved3.MouseLeave,
                                       txtConfigurationReserved4.MouseLeave, txtConfigurationReserved5.MouseLeave,
                                       txtDefault.MouseLeave, txtFrimwareVersion.MouseLeave, txtLCDType.MouseLeave,
                                       txtMaxAnalogOutOutsChannals.MouseLeave, txtMaxAnalogOutOutsSettings.MouseLeave,
                                       txtMaximumAnalogInput.MouseLeave, txtMaximumDigitalInputs.MouseLeave,
                                       txtMaximumDigitalOutputs.MouseLeave, txtPasswordLevel1.MouseLeave,
                                       txtPasswordLevel2.MouseLeave, txtSettingsGroup.MouseLeave, txtSystemFrequency.MouseLeave
    ' All three leave handlers write StringTable entry 4374, so the default help is the same
    ' whichever group the pointer leaves. A change to it has to be made in each of them.
    txtHelp.Text = StringTable.AZASnYCh9yq(4374)
  End Sub

  ''' <summary>
  ''' Gives help for the baud rate, parity, stop bits and protocol combo boxes of all three numbered
  ''' groups through the same lookup as the communication text boxes.
  ''' </summary>
  Private Sub OnHelpComboBoxEnter(sender As Object, e As EventArgs) Handles _
                                        cmbBaudRate3.MouseEnter,
                                        cmbParity3.MouseEnter,
                                        cmbStopBits3.MouseEnter,
                                        cmbProtocol3.MouseEnter,
                                        cmbBaudRate2.MouseEnter,
                                        cmbParity2.MouseEnter,
                                        cmbStopBits2.MouseEnter,
                                        cmbProtocol2.MouseEnter,
                                        cmbProtocol1.MouseEnter,
                                        cmbStopBits1.MouseEnter,
                                        cmbParity1.MouseEnter,
                                        cmbBaudRate1.MouseEnter

    ' The cast here is to ComboBox, so only combo boxes may be added to this handler's list.
    Dim Temp As String = CType(sender, ComboBox).Name

    SelectHelpcommunicationConfiguration2(Temp)

  End Sub

  ''' <summary>
  ''' Mirrors ShowDefaultHelp2 for the combo boxes, so help shows only while the pointer stays over
  ''' a combo box.
  ''' </summary>
  Private Sub ShowDefaultHelpAlternate(sender As Object, e As EventArgs) Handles _
                                        cmbBaudRate3.MouseLeave,
                                        cmbParity3.MouseLeave,
                                        cmbStopBits3.MouseLeave,
                                        cmbProtocol3.MouseLeave,
                                        cmbBaudRate2.MouseLeave,
                                        cmbParity2.MouseLeave,
                                        cmbStopBits2.MouseLeave,
                                        cmbProtocol2.MouseLeave,
                                        cmbProtocol1.MouseLeave,
                                        cmbStopBits1.MouseLeave,
                                        cmbParity1.MouseLeave,
                                        cmbBaudRate1.MouseLeave
    txtHelp.Text = StringTable.AZASnYCh9yq(4374)
  End Sub

  ''' <summary>
  ''' Handles the reserved communication text boxes, numbered 1 to 10, with the same name lookup.
  ''' Despite its name, it reacts to MouseEnter, not focus.
  ''' </summary>
  Private Sub OnHelpTextBoxFocus(sender As Object, e As EventArgs) Handles _
                                        txtCommunicationReserved1.MouseEnter,
                                        txtCommunicationReserved2.MouseEnter,
                                        txtCommunicationReserved9.MouseEnter,
                                        txtCommunicationReserved10.MouseEnter,
                                        txtCommunicationReserved7.MouseEnter,
                                        txtCommunicationReserved8.MouseEnter,
                                        txtCommunicationReserved5.MouseEnter,
                                        txtCommunicationReserved6.MouseEnter,
                                        txtCommunicationReserved3.MouseEnter,
                                        txtCommunicationReserved4.MouseEnter

    Dim Temp As String = CType(sender, TextBox).Name

    SelectHelpcommunicationConfiguration2(Temp)

  End Sub

  ''' <summary>
  ''' Default reset for the reserved communication boxes, paired one to one with the MouseEnter list
  ''' above.
  ''' </summary>
  Private Sub ShowDefaultHelpFallback(sender As Object, e As EventArgs) Handles _
                                        txtCommunicationReserved1.MouseLeave,
                                        txtCommunicationReserved2.MouseLeave,
                                        txtCommunicationReserved9.MouseLeave,
                                        txtCommunicationReserved10.MouseLeave,
                                        txtCommunicationReserved7.MouseLeave,
                                        txtCommunicationReserved8.MouseLeave,
                                        txtCommunicationReserved5.MouseLeave,
                                        txtCommunicationReserved6.MouseLeave,
                                        txtCommunicationReserved3.MouseLeave,
                                        txtCommunicationReserved4.MouseLeave
    txtHelp.Text = StringTable.AZASnYCh9yq(4374)
  End Sub

End Class
