''' <summary>
''' Lets the user pick a serial port and its line settings, then on OK copies the chosen combo-box
''' texts into frmAVRModules and marks it connected; the port list is filled on load and on refresh
''' through LoadComPorts.
''' </summary>
Public Class frmSettingPort

    Private Sub frmSettingPort_Load(sender As Object, e As EventArgs) Handles Me.Load
        cmbBaudRate.SelectedIndex = 2
        cmbDatabits.SelectedIndex = 3
        cmbStopBits.SelectedIndex = 1
        cmbParity.SelectedIndex = 0

        LoadComPorts()

        ' Cleared here so the label only shows Connected after OK succeeds; Cancel leaves it
        ' empty.
        frmAVRModules.lblConection.Text = ""
    End Sub


    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Only the port is required here, since the other combo boxes are preselected on load.
        If cmbPorts.Text = "" Then
            MessageBox.Show("Please chose your ports", "RTU Tester", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            frmAVRModules.PortName = cmbPorts.Text
            frmAVRModules.BaudRate = cmbBaudRate.Text
            frmAVRModules.StopBits = cmbStopBits.Text
            frmAVRModules.DataBits = cmbDatabits.Text
            frmAVRModules.Parity = cmbParity.Text

            frmAVRModules.portStatus.Text = "Port: " + cmbPorts.Text + "  Baudrate: " + cmbBaudRate.Text + " / " + cmbDatabits.Text + " / " + cmbStopBits.Text + " / " + cmbParity.Text
            frmAVRModules.lblConection.Text = "Connected"
            Close()
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        'i don't want save setting port
        Close()
    End Sub

    Private Sub btnRefreshOfCom_Click(sender As Object, e As EventArgs) Handles btnRefreshOfCom.Click
        LoadComPorts()
    End Sub

    Public Sub LoadComPorts()
        Try
            cmbPorts.Items.Clear()
            ' Blanking the text stops a port name from a previous list from passing OK's empty
            ' check.
            cmbPorts.Text = ""

            For Each sp As String In My.Computer.Ports.SerialPortNames
                cmbPorts.Items.Add(sp)
            Next

            If cmbPorts.Items.Count <= 0 Then
                MessageBox.Show("No COM port available.")
            End If


        Catch ex As Exception

        End Try
    End Sub

End Class
