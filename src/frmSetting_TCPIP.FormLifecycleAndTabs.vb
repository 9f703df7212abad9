' This partial class runs the TCP/IP settings form from load to close and handles tab switching.
' On load it points the shared Modbus TCP driver at the port and IP typed on MainForm with unit
' 247, fills the default views, hides MainForm and starts this form's connection timer. On each
' tab change it first applies the configuration of the page being left, using _currentPage, and
' then scans the new page. On closing it hands control back to MainForm, and it offers a device
' restart only after a save to flash has succeeded. Most handlers also reset Splash.timer to 0.
Imports System.ComponentModel
Imports System.IO
Imports System.Management
Imports System.Threading
Imports AdvancedHMIDrivers
Imports MfgControl.AdvancedHMI.Drivers
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports MfgControl.AdvancedHMI.Controls


Partial Public Class frmSetting_TCPIP
    Inherits Form

    Friend WithEvents Label56 As System.Windows.Forms.Label
    ''' <summary>
    ''' Stays False until the first VisibleChanged event, so CheckCrash can tell the first showing
    ''' apart from later visibility changes.
    ''' </summary>
    Dim _hasBeenShown As Boolean
    ''' <summary>
    ''' Reassigned just before each WriteLogText call and passed as its message.
    ''' </summary>
    Dim _lastLogMessage As String
    ''' <summary>
    ''' Passed as the first argument of every WriteLogText call in this class.
    ''' </summary>
    Dim IPAdressRTU As String


    ''' <summary>
    ''' The first call (the form shown) only sets _hasBeenShown, so the driver is cleared and
    ''' communication stopped from the second call on (the form hidden when it closes). The reset uses
    ''' port 502, an empty IP address and unit 247.
    ''' </summary>
    Private Sub CheckCrash(sender As Object, e As EventArgs) Handles Me.VisibleChanged

        If _hasBeenShown = True Then
            ModbusTCP_IPInti(502, "", "247")
            AdvancedHMIDrivers.Utilities.StopComsOnHidden(_components, Me)
        Else
            _hasBeenShown = True
        End If

    End Sub

    Private Overloads Sub OnFormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' _statusMessage becomes "Yes" only after OnTurnOffClick writes successfully. Otherwise
        ' both branches run the same close steps without the restart prompt.
        If _statusMessage = "Yes" Then
            If MessageBox.Show("Restart The Software ?", "Garrato RTU Configuration Software", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                ' The write of 1 to the "Reset Device" tag runs only when the user answers Yes.
                GetModbusTcp().Write("Reset Device", 1)
                _lastLogMessage = "System is Restart Succesfully"
                WriteLogText(IPAdressRTU, _lastLogMessage)
            End If
            ' These steps undo what OnLoad did: this form's timer stops, and MainForm gets its
            ' timer back and is shown again.
            ConnectionTimer.Stop()

            MainForm.ConnectionTimer.Start()
            MainForm.Show()
            _lastLogMessage = "System Software Close"
            WriteLogText(IPAdressRTU, _lastLogMessage)
        Else
            ConnectionTimer.Stop()
            MainForm.ConnectionTimer.Start()
            MainForm.Show()
            _lastLogMessage = "System Software Close"
            WriteLogText(IPAdressRTU, _lastLogMessage)
        End If
        Splash.timer = 0
    End Sub

    Private Sub OnResetClick(sender As Object, e As EventArgs) Handles btnDefault.Click
        Splash.timer = 0
        If MessageBox.Show("You Want To Load The Communication Form Device ?", "Garrato RTU Configuration Software", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' Address 40001 is the first holding register in Modbus numbering. It is written
            ' before "Reset Device" is cleared to 0, and both writes run only on Yes.
            GetModbusTcp().Write(40001, 1)
            GetModbusTcp().Write("Reset Device", 0)
            _lastLogMessage = "System is Loaded by Communication A File"
            WriteLogText(IPAdressRTU, _lastLogMessage)
        End If
    End Sub

    Private Sub OnTurnOffClick(sender As Object, e As EventArgs) Handles btnSaveSitting.Click
        Try

            ' If this write throws, execution jumps to the catch, so Splash.timer is not reset and
            ' nothing is logged.
            GetModbusTcp().Write("Reset Device", 0)
            Splash.timer = 0
            _lastLogMessage = "Save Controller Memory to Flash"
            WriteLogText(IPAdressRTU, _lastLogMessage)
            ' Set only when the write above succeeds. If it throws, the catch skips this line and
            ' shows the error, so closing will not offer a restart.
            _statusMessage = "Yes"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Controller Memory to Flash", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub OnCloseClick(sender As Object, e As EventArgs) Handles btnHome.Click
        ' Close raises FormClosing, so OnFormClosing's hand-back to MainForm runs before
        ' Splash.timer is reset here.
        Me.Close()
        Splash.timer = 0
    End Sub

    Private Overloads Sub OnLoad(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The port text goes through Convert.ToInt32 and then CUShort. For example, "502" becomes
        ' 502. Non-numeric text throws, and values outside 0 to 65535 overflow.
        ModbusTCP_IPInti(CUShort(Convert.ToInt32(MainForm.txtPort.Text)), MainForm.txtIP.Text, "247")

        ' Must run after the driver is configured, because it starts with a "Scan" of the system
        ' settings.
        DefaultValue()
        Call SetPanelAddresses(0)
        Me.Text = "RTU Configuration Software Ver:" & Splash.lblVersion.Text

        ' MainForm stays hidden while this form is open, and OnFormClosing shows it again.
        MainForm.Hide()
        ConnectionTimer.Start()
        _lastLogMessage = "System Software Start"
        WriteLogText(IPAdressRTU, _lastLogMessage)
        MainForm.OpenWichePage = ""

        Splash.timer = 0
    End Sub

    ''' <summary>
    ''' Sets port, IP and unit on the shared driver, calling GetModbusTcp for each property. The
    ''' cast to ModbusTCP throws if another driver type is returned. CByte turns "247" into 247, and
    ''' values over 255 throw.
    ''' </summary>
    Public Sub ModbusTCP_IPInti(port As UInt16, IPAdress As String, UnitId As String)

        DirectCast(GetModbusTcp(), ModbusTCP).TcpipPort = port
        GetModbusTcp().IPAddress = IPAdress
        DirectCast(GetModbusTcp(), ModbusTCP).UnitId = CByte(UnitId)

    End Sub
    Public Sub DefaultValue()

        ' Runs the same scan as choosing the "System Setting" tab.
        ScanSystemConfiguration("Scan")

        panlHelp.Visible = True
        lblMaxAnalogOutOutChannal.Text = MainForm.lblMaxAnalogOutOutChannal_Text

        LEDPanel(_connectionType)

        LoadCombocmbDI_DebounceTime(_connectionType)

    End Sub
    ''' <summary>
    ''' SR300 and SR310 show panlSR300, hide panlSR300DG and disable Panel4. MS300L disables
    ''' PanlMainLED and enables Panel4, leaving both panel visibilities as they were. Any other
    ''' value, including an empty one, shows panlSR300DG and enables Panel4.
    ''' </summary>
    Sub LEDPanel(Model As String)

        If Model = "SR300" Or Model = "SR310" Then
            panlSR300.Visible = True
            panlSR300DG.Visible = False
            Panel4.Enabled = False

        ElseIf Model = "MS300L" Then

            PanlMainLED.Enabled = False
            Panel4.Enabled = True

        Else

            panlSR300.Visible = False
            panlSR300DG.Visible = True
            Panel4.Enabled = True

        End If

    End Sub
    ''' <summary>
    ''' In each case ApplyConfigurationByName receives the old page, because _currentPage still
    ''' holds it. For example, moving from Modbus to DNP3 applies "Modbus" and then scans "DNP3".
    ''' Page names differ from tab text for IEC104 and DI/AI Table. A tab text not listed here only
    ''' resets Splash.timer.
    ''' </summary>
    Private Sub OnTabSelectionChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        Splash.timer = 0
        Select Case TabControl1.SelectedTab.Text
            Case "System Setting"
                ApplyConfigurationByName(_currentPage)
                ConnectionName = "System Setting"
                _currentPage = "System Setting"
                ScanSystemConfiguration("Scan")
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "Communication Protocol"
                ApplyConfigurationByName(_currentPage)
                ConnectionName = "Communication Protocol"
                _currentPage = "Communication Protocol"
                CommunicationConfiguration("Scan")
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "DNP3"
                ApplyConfigurationByName(_currentPage)
                ConnectionName = "DNP3"
                _currentPage = "DNP3"
                DNPConfiguration("Scan")
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "IEC104"
                ApplyConfigurationByName(_currentPage)
                ConnectionName = "IEC60870-5-104"
                _currentPage = "IEC60870-5-104"
                IECConfiguration("Scan")
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "Modbus"
                ApplyConfigurationByName(_currentPage)
                ConnectionName = "Modbus"
                _currentPage = "Modbus"
                ModBusConfiguration("Scan")
                ' Setting index 0 on a combo box with no items throws ArgumentOutOfRangeException.
                cmbSlave.SelectedIndex = 0
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "LED Mapping"
                ApplyConfigurationByName(_currentPage)
                ConnectionName = "LED Mapping"
                _currentPage = "LED Mapping"
                LEDConfiguration("Scan")
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "Local I/O"
                ApplyConfigurationByName(_currentPage)
                ConnectionName = "Local I/O"
                _currentPage = "Local I/O"
                LocalI_OConfiguration("Scan")
                ' All six Local I/O combo boxes go back to their first entry each time this tab is
                ' entered.
                cmbAI_DeadBand.SelectedIndex = 0
                cmbDI.SelectedIndex = 0
                cmbDI_DebounceTime.SelectedIndex = 0
                cmbDO_CloseStatus.SelectedIndex = 0
                cmbDO_OpenStatus.SelectedIndex = 0
                cmbDO_PulseDuration.SelectedIndex = 0
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "DI/AI Table"
                ApplyConfigurationByName(_currentPage)
                ConnectionName = "DI_AI Table"
                _currentPage = "DI_AI Table"
                DI_AITabel("Scan")
                ' This is the only tab that shows panlDes_Bin and hides panlHelp.
                panlDes_Bin.Visible = True
                panlHelp.Visible = False

            Case "Remote I/O"
                ApplyConfigurationByName(_currentPage)
                ConnectionName = "Remote I/O"
                _currentPage = "Remote I/O"
                RemotI_OConfiguration("Scan")
                ' The Remote I/O view is reset to panel 1, panel addresses from 0 and default
                ' button colours after the scan.
                visibelPanel(1)
                SetPanelAddresses(0)
                deffultButtonColor()
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "Double Bits Mapping"
                ApplyConfigurationByName(_currentPage)
                ConnectionName = "Double Bits Mapping"
                _currentPage = "Double Bits Mapping"
                ' This second call runs after _currentPage was set to "Double Bits Mapping", so
                ' the new page's configuration is applied too before its scan.
                ApplyConfigurationByName(_currentPage)
                DoubleBitsConfiguration("Scan")
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "Dead band"
                ' The dead band controls are reset before the previous page's configuration is
                ' applied and before the new scan.
                ResetDeadBandControls()
                ApplyConfigurationByName(_currentPage)
                ConnectionName = "Dead band"
                _currentPage = "Dead band"
                DeadBandConfiguration("Scan")
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "Diagnostic"
                ApplyConfigurationByName(_currentPage)
                ConnectionName = "Diagnostic"
                _currentPage = "Diagnostic"
                ' Diagnostic, Remote I/O Scaling and Mapping pass "Unlock" to their configuration
                ' routine, while the other tabs pass "Scan".
                FaultDetectionConfiguration("Unlock")
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "Remote I/O Scaling"
                ResetAiScalingControls()
                ApplyConfigurationByName(_currentPage)
                ConnectionName = "Remote I/O Scaling"
                _currentPage = "Remote I/O Scaling"
                AIScalingFactorConfiguration("Unlock")
                panlHelp.Visible = True
                panlDes_Bin.Visible = False

            Case "Mapping"
                ' panlMapping is hidden and the three mapping buttons turn Silver before the
                ' previous page is applied.
                panlMapping.Visible = False

                btnDOMapping.BackColor = Color.Silver
                btnDIMapping.BackColor = Color.Silver
                btnAIMapping.BackColor = Color.Silver

                ApplyConfigurationByName(_currentPage)
                ConnectionName = "Mapping"
                _currentPage = "Mapping"
                LocalI_OMappingConfiguration("Unlock")
                panlHelp.Visible = True
                panlDes_Bin.Visible = False
        End Select
    End Sub

End Class
