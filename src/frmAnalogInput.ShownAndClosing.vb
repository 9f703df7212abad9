' Reopens the Modbus link each time the form is shown after the first, and on closing stops its
' timers and thread, logs the close and resets the splash timer.
Partial Public Class frmAnalogInput
	Inherits System.Windows.Forms.Form

    Private _shownBefore As Boolean

    Private Sub HandleFormShown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' The first show only sets the flag; each later show reconnects before returning.
        If _shownBefore Then
            If _connectionType = StringResources.StringTable.GetString(3136) Then
                ' Serial settings come from the main form's combo boxes; Convert.ToInt32 throws on
                ' non-numeric text.
                ModbusRtuComInti("", Convert.ToInt32(My.Forms.MainForm.cmbBaudRate.Text), My.Forms.MainForm.setParity(My.Forms.MainForm.cmbParity.Text), My.Forms.MainForm.setStopBits(My.Forms.MainForm.cmbStopBits.Text), Convert.ToInt32(My.Forms.MainForm.cmbDatabits.Text), 247)
            Else
                ' 502 is the standard Modbus TCP port.
                ModbusTCP_IPInti(502, "", CStr(247))
            End If
            AdvancedHMIDrivers.Utilities.StopComsOnHidden(_components, Me)
            Return
        End If
        _shownBefore = True
    End Sub

    Private Sub HandleFormClosing(ByVal sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Only this branch restarts the main form's connection timer and shows it again.
        If SetingOrMainForm = StringResources.StringTable.GetString(12464) Then
            ConnectionTimer.Stop()
            TimerForScan.Stop()

            My.Forms.MainForm.ConnectionTimer.Start()

            My.Forms.MainForm.Show()

            ThreadAbort()
        Else
            TimerForScan.Stop()
            ConnectionTimer.Stop()
            ThreadAbort()
        End If

        ' Runs after either branch.
        _logMessage = StringResources.StringTable.GetString(12484)

        WriteLogText(_inputFilePath, _logMessage)
        My.Forms.Splash.timer = 0
    End Sub

End Class
