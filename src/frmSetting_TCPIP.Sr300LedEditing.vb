' Writes LED settings for an SR300 device to a Modbus TCP register, then logs the value and reads
' the register back. Clicking an LED picture shows its name and passes that name to
' SelectPlCAddressForSR300. The buttons then either write -1 to disable, or send the label value
' through InversLEDs. Pressing Enter in txtEdit writes the typed number directly. Values appear on
' screen as 0–65535 but are written as signed 16-bit numbers, so each write path folds values
' above 32767 down by 65536 and the log path unfolds them back. _signedValue is shared by
' InversLEDs and SendLedValue and carries the written value back to the caller.
Imports MfgControl.AdvancedHMI.Drivers
Partial Public Class frmSetting_TCPIP
    Inherits Form

    Private _offsetValue As Integer
    Private _signedValue As Integer

    ''' <summary>
    ''' Shifts a displayed value across the 60000 offset and writes it to _plcAddress. An input of
    ''' 65535 writes nothing and leaves _signedValue untouched. Example: 60005 writes 5, while 5
    ''' becomes 60005, which is above 32767, so -5531 is written.
    ''' </summary>
    Public Sub InversLEDs(ByRef Value As Integer)
        If Value <> 65535 Then
            If Value >= 60000 Then
                _signedValue = Value - 60000
                GetModbusTcp().Write(_plcAddress, _signedValue)
            Else
                _offsetValue = Value + 60000
                If _offsetValue > 32767 Then
                    _signedValue = (_offsetValue - 65536).ToString
                    GetModbusTcp().Write(_plcAddress, _signedValue)
                End If
            End If
        End If


    End Sub
    Private Sub HandleKeyPress(sender As Object, e As KeyPressEventArgs) Handles txtEdit.KeyPress
        Try
            If e.KeyChar = ControlChars.Cr Then
                ' Non-numeric text throws here, and the catch below reports the error without
                ' writing.
                Dim value As Integer = Convert.ToInt32(txtEdit.Text)
                ' Folds an unsigned register value into the signed 16-bit range, e.g. 60005
                ' becomes -5531 before the write.
                If value > Short.MaxValue Then
                    value -= 65536
                End If
                GetModbusTcp().Write(_plcAddress, value)
                _statusMessage = "Buttontext_Error_LedSetting"
                ' Logs the raw typed text, then re-reads the register so the display shows what
                ' the device now holds.
                If txtEdit.Text <> "" Then LogModbusAddress(_plcAddress, txtEdit.Text)
                ReadFromRTU(_plcAddress)
                txtEdit.Text = ""
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnInverse_Click(sender As Object, e As EventArgs) Handles btnInverse.Click, btnDisable.Click
        Dim Buttons As Button
        ' Every control in Panel127 is reset to silver so only the clicked button stays green.
        For Each controlButton As Control In Me.Panel127.Controls

            controlButton.BackColor = Color.Silver
        Next

        CType(sender, Button).BackColor = Color.Green
        Buttons = CType(sender, Button)
        DispatchLedButton(Buttons.Name)

    End Sub
    Private Sub DispatchLedButton(ByVal ButtonText As String)
        ' Dispatch goes by control name, so any name other than this one sends the click to
        ' SendLedValue.
        If ButtonText = "SR300_LED_Disable" Then
            ResetLedState()
        Else
            SendLedValue()

        End If
    End Sub

    Private Sub ResetLedState()
        Try

            Dim LedState As String = ""
            ' -1 is the all-ones 16-bit value, which the branch below turns into 65535 for the
            ' log.
            _signedValue = -1
            GetModbusTcp().Write(_plcAddress, _signedValue)

            If _signedValue = -1 Then
                LedState = 65535
            Else
                If _signedValue <= 32767 And _signedValue >= 0 Then
                    LedState = _signedValue
                Else
                    If _signedValue < -1 Then
                        LedState = _signedValue + 65536
                    End If
                End If
            End If
            _statusMessage = "Buttontext_Error_LedSetting"
            LogModbusAddress(_plcAddress, LedState)
            ReadFromRTU(_plcAddress)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub



    Private Sub SendLedValue()
        Try
            Dim LedState As String = ""

            Dim Value As Integer = Convert.ToInt32(lblValue.Text)
            ' Works as a marker: if InversLEDs writes nothing (input 65535), the value stays
            ' Integer.MinValue and the log step below is skipped.
            _signedValue = Integer.MinValue
            InversLEDs(Value)

            ' Unfolds the signed value back to the 0–65535 display range for the log, e.g. -5531
            ' becomes 60005 and -1 becomes 65535.
            If _signedValue = -1 Then
                LedState = 65535

            Else
                If _signedValue <= 32767 And _signedValue >= 0 Then
                    LedState = _signedValue
                Else
                    If _signedValue < -1 Then
                        LedState = _signedValue + 65536
                    End If
                End If
            End If
            _statusMessage = "Buttontext_Error_LedSetting"
            If _signedValue <> Integer.MinValue Then LogModbusAddress(_plcAddress, LedState)
            ReadFromRTU(_plcAddress)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Clicking the SR300 picture only clears the three labels and selects no address.
    ''' </summary>
    Private Sub ClearLedLabels(sender As Object, e As EventArgs) Handles picboxSR300.Click
        lblLedState.Text = ""
        lblValue.Text = ""
        lblLedText.Text = ""
    End Sub

    Private Sub OnPictureClick(sender As Object, e As EventArgs) Handles Local.Click, Remote.Click, Battery_Low.Click, Battery_Fail.Click, DC_Alarm.Click, AC_Alarm.Click, LED47.Click, LED46.Click, LED45.Click, LED44.Click, LED43.Click, LED42.Click, LED41.Click, LED40.Click, LED39.Click, LED38.Click, LED37.Click, LED36.Click, LED35.Click, LED34.Click, LED33.Click, LED32.Click, LED31.Click, LED30.Click, LED29.Click, LED28.Click, LED27.Click, LED26.Click, LED25.Click, LED24.Click, LED23.Click, LED22.Click, LED21.Click, LED20.Click, LED19.Click, LED18.Click, LED17.Click, LED16.Click, LED15.Click, LED14.Click, LED13.Click, LED12.Click, LED11.Click, LED10.Click, LED9.Click, LED8.Click, LED7.Click, LED6.Click, LED5.Click, LED4.Click, LED3.Click, LED2.Click, LED1.Click, LED0.Click
        lblLedState.Text = ""
        lblValue.Text = ""
        lblLedText.Text = ""
        ' Each handled control is cast to PictureBox. Its name both fills lblLedText and drives
        ' the address selection.
        Dim OutLeds As PictureBox = CType(sender, PictureBox)
        lblLedText.Text = OutLeds.Name.ToString
        SelectPlCAddressForSR300(OutLeds.Name.ToString)
    End Sub

End Class
