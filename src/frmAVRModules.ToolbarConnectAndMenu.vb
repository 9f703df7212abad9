' Handles the main form's connect toggle, port-settings dialog, exit item and model-selection menu
' items. The text of ConnectStatus ("Connect" or "Connected") serves as the connection state: both
' toggle handlers branch on it, open or close _modbusClient, and switch the toolbar, menu, status
' strip and panels between two UI states. The model selectors call StopScan, show exactly one
' model panel, reset every scan button to "Start Scan" and store the chosen model name in
' _currentModel. The type label in the status strip reads _currentModel.
Imports System.Management
Imports System.IO.Ports
Partial Public Class frmAVRModules
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Toolbar connect button. ConnectStatus.Text decides the direction: "Connect" means closed, so
    ''' a click opens the port, and any other text closes it.
    ''' </summary>
    Private Sub ToggleConnection(sender As Object, e As EventArgs) Handles toolStripBtnConnect.Click


        If ConnectStatus.Text = "Connect" Then
            ' CInt(Convert.ToInt64(BaudRate)) parses the baud rate as a 64-bit number and then
            ' narrows it, so a value outside the Int32 range throws OverflowException. For
            ' example, "9600" passes through as 9600. If Open returns False, nothing below runs
            ' and ConnectStatus stays "Connect", so the next click tries again.
            If _modbusClient.Open(PortName, CInt(Convert.ToInt64(BaudRate)), Convert.ToInt32(DataBits), setParity(Parity), setStopBits(StopBits)) Then
                ' The UI switches to the connected state only when the client also reports the
                ' status string "open". Otherwise the controls stay as they were.
                If _modbusClient.modbusStatus = "open" Then

                    toolStripBtnConnect.Image = App.Images.ImageResources.BitmapResource30()
                    ConnectToolStripMenuItem.Image = App.Images.ImageResources.BitmapResource30()
                    ConnectStatus.Text = ("Connected")
                    ConnectStatus.Image = App.Images.ImageResources.Connect
                    statusStrip.BackColor = Color.Green
                    panlModel.Enabled = True
                    windowsMenu.Enabled = True
                    ' Port settings are locked while the link is open, and the close branch
                    ' unlocks them again. This stops the port parameters from changing under an
                    ' open connection.
                    toolStripBtnSettingPort.Enabled = False
                    settingPortToolStripMenuItem.Enabled = False
                    ConnectToolStripMenuItem.Text = "Connected"
                End If
            End If
        Else
            ' Close runs before the UI reset, so the controls are restored even though the
            ' client's state after the call is not checked.
            _modbusClient.Close()
            ConnectStatus.Text = ("Connect")
            toolStripBtnConnect.Image = App.Images.ImageResources.ConnectButtonImage()
            ConnectToolStripMenuItem.Image = App.Images.ImageResources.ConnectButtonImage()
            ConnectStatus.Image = App.Images.ImageResources.BitmapResource10()
            statusStrip.BackColor = Color.Red
            panlModel.Enabled = False
            windowsMenu.Enabled = False
            toolStripBtnSettingPort.Enabled = True
            settingPortToolStripMenuItem.Enabled = True
            ConnectToolStripMenuItem.Text = ("Connect")
            ' Returns to the picture panel and hides all four model panels, matching what
            ' ShowPicturePanel shows.
            panlPic.Visible = True
            panl310.Visible = False
            panl320.Visible = False
            panl330.Visible = False
            panl340.Visible = False
            lblModel.Text = ""
            cmbModem.Text = "Select modem"
            txtSlaveAddressSerial.Text = ""
            ' _currentModel is not cleared on disconnect, so the type label still shows the last
            ' selected model, or "Type: " followed by an empty value if none was chosen.
            ToolStripType.Text = "Type: " + _currentModel


        End If
    End Sub

    ''' <summary>
    ''' Raised whenever frmSettingPort or other code changes lblConection's text.
    ''' </summary>
    Private Sub UpdateConnectButtonState(sender As Object, e As EventArgs) Handles lblConection.TextChanged
        ' Only the exact text "Connected", which frmSettingPort's OK sets, enables the connect
        ' controls. Other text leaves their Enabled state unchanged and only sets portStatus.
        If lblConection.Text = ("Connected") Then
            toolStripBtnConnect.Enabled = True
            ConnectToolStripMenuItem.Enabled = True
        Else
            portStatus.Text = "Close Port"
        End If
    End Sub

    Private Sub OpenSettingPort(sender As Object, e As EventArgs) Handles settingPortToolStripMenuItem.Click, toolStripBtnSettingPort.Click

        ' ShowDialog is modal, so this handler waits until the settings form closes. Any result
        ' reaches this form only through lblConection or shared fields.
        Dim frmsetport As New frmSettingPort()
        frmsetport.ShowDialog()

    End Sub

    ''' <summary>
    ''' The menu item does the same work as ToggleConnection with the same state check, so any
    ''' change to one must be made in the other to keep the toolbar and menu in step.
    ''' </summary>
    Private Sub ToggleConnectionFromStatus(sender As Object, e As EventArgs) Handles ConnectToolStripMenuItem.Click
        If ConnectStatus.Text = "Connect" Then
            If _modbusClient.Open(PortName, CInt(Convert.ToInt64(BaudRate)), Convert.ToInt32(DataBits), setParity(Parity), setStopBits(StopBits)) Then
                If _modbusClient.modbusStatus = "open" Then

                    toolStripBtnConnect.Image = App.Images.ImageResources.BitmapResource30()
                    ConnectToolStripMenuItem.Image = App.Images.ImageResources.BitmapResource30()
                    ConnectStatus.Text = ("Connected")
                    statusStrip.BackColor = Color.Green
                    ConnectStatus.Image = App.Images.ImageResources.Connect
                    panlModel.Enabled = True
                    windowsMenu.Enabled = True
                    toolStripBtnSettingPort.Enabled = False
                    settingPortToolStripMenuItem.Enabled = False
                    ConnectToolStripMenuItem.Text = "Connected"

                End If
            End If
        Else
            _modbusClient.Close()
            ConnectStatus.Text = ("Connect")
            toolStripBtnConnect.Image = App.Images.ImageResources.ConnectButtonImage()
            ConnectToolStripMenuItem.Image = App.Images.ImageResources.ConnectButtonImage()
            ConnectStatus.Image = App.Images.ImageResources.BitmapResource10()
            panlModel.Enabled = False
            windowsMenu.Enabled = False
            toolStripBtnSettingPort.Enabled = True
            settingPortToolStripMenuItem.Enabled = True
            ConnectToolStripMenuItem.Text = ("Connect")
            statusStrip.BackColor = Color.Red
            panlPic.Visible = True
            panl310.Visible = False
            panl320.Visible = False
            panl330.Visible = False
            panl340.Visible = False
            lblModel.Text = ""
            cmbModem.Text = "Select modem"
            txtSlaveAddressSerial.Text = ""
            ToolStripType.Text = "Type: " + _currentModel

        End If

    End Sub

    Private Sub CloseForm(sender As Object, e As EventArgs) Handles exitToolStripMenuItem.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Shows the picture panel and resets the scan button captions and the model text. Unlike the
    ''' model selectors, it does not call StopScan or change _currentModel.
    ''' </summary>
    Private Sub ShowPicturePanel(ByVal sender As Object, e As EventArgs) Handles PictuerToolStripMenuItem.Click
        Me.panlPic.Visible = True
        Me.panl310.Visible = False
        Me.panl320.Visible = False
        Me.panl330.Visible = False
        Me.panl340.Visible = False
        Me.BtnStartScan.Text = "Start Scan"
        Me.btnScanSetingDI.Text = "Start Scan"
        Me.btnScanPMU.Text = "Start Scan"
        Me.btnScanAIPMU.Text = "Start Scan"
        Me.lblModel.Text = ""
        Me.cmbModem.Text = "Select modem"
        Me.ToolStripType.Text = "Type: " + _currentModel
    End Sub
    Private Sub SelectModel320(ByVal sender As Object, e As EventArgs) Handles tileVerticalToolStripMenuItem.Click
        ' StopScan runs before the panels switch, so a scan started for the previous model is
        ' halted before its panel is hidden.
        StopScan()
        Me.panlPic.Visible = False
        Me.panl310.Visible = False
        Me.panl320.Visible = True
        Me.panl330.Visible = False
        Me.panl340.Visible = False
        Me.BtnStartScan.Text = "Start Scan"
        Me.btnScanSetingDI.Text = "Start Scan"
        Me.btnScanPMU.Text = "Start Scan"
        Me.btnScanAIPMU.Text = "Start Scan"

        ' Both this item and the one below map to panl320 with model "AD-04X". The menu item names
        ' do not reflect the model they select.
        _currentModel = "AD-04X"
        Me.lblModel.Text = _currentModel
        Me.cmbModem.Text = _currentModel
        Me.ToolStripType.Text = "Type: " + _currentModel
    End Sub

    Private Sub SelectModel320Alternate(sender As Object, e As EventArgs) Handles tileHorizontalToolStripMenuItem.Click
        StopScan()
        Me.panlPic.Visible = False
        Me.panl310.Visible = False
        Me.panl320.Visible = True
        Me.panl330.Visible = False
        Me.panl340.Visible = False
        Me.BtnStartScan.Text = "Start Scan"
        Me.btnScanSetingDI.Text = "Start Scan"
        Me.btnScanPMU.Text = "Start Scan"
        Me.btnScanAIPMU.Text = "Start Scan"

        _currentModel = "AD-04X"
        Me.lblModel.Text = _currentModel
        Me.cmbModem.Text = _currentModel
        Me.ToolStripType.Text = "Type: " + _currentModel
    End Sub

    ''' <summary>
    ''' Selects "ST-18X" on panl330 and also sets a default slave address.
    ''' </summary>
    Private Sub SelectModel330(sender As Object, e As EventArgs) Handles closeAllToolStripMenuItem.Click
        StopScan()
        Me.panlPic.Visible = False
        Me.panl310.Visible = False
        Me.panl320.Visible = False
        Me.panl330.Visible = True
        Me.panl340.Visible = False
        Me.BtnStartScan.Text = "Start Scan"
        Me.btnScanSetingDI.Text = "Start Scan"
        Me.btnScanPMU.Text = "Start Scan"
        Me.btnScanAIPMU.Text = "Start Scan"

        _currentModel = "ST-18X"
        Me.lblModel.Text = _currentModel
        Me.cmbModem.Text = _currentModel
        Me.ToolStripType.Text = "Type: " + _currentModel
        ' CStr(1) puts the text "1" in the slave address box. The other model selectors leave this
        ' box as it was.
        Me.txtSlaveAddressSerial.Text = CStr(1)
    End Sub

    ''' <summary>
    ''' Selects "AX-16X" and shows panl340. No handler in this file makes panl310 visible.
    ''' </summary>
    Private Sub SetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles arrangeIconsToolStripMenuItem.Click
        StopScan()
        Me.panlPic.Visible = False
        Me.panl310.Visible = False
        Me.panl320.Visible = False
        Me.panl330.Visible = False
        Me.panl340.Visible = True
        Me.BtnStartScan.Text = "Start Scan"
        Me.btnScanSetingDI.Text = "Start Scan"
        Me.btnScanPMU.Text = "Start Scan"
        Me.btnScanAIPMU.Text = "Start Scan"

        _currentModel = "AX-16X"
        Me.lblModel.Text = _currentModel
        Me.cmbModem.Text = _currentModel
        Me.ToolStripType.Text = "Type: " + _currentModel
    End Sub

End Class
