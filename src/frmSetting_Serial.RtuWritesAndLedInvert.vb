' Writes serial-port settings and LED modes to an RTU over Modbus and reads the stored values back
' into labels. A combo change goes through WriteToRTU, which records the target register in
' _pendingAddress and writes it. The Enter key in txtEdit and the Inverse and Disable buttons
' write to that same register, log the value and call ReadFromRTU, which refreshes the labels
' through WriteLables. Values go to the device as signed 16-bit numbers but are shown as unsigned
' 0 to 65535, so 65536 is subtracted above 32767 before writing and added to negatives after
' reading. Choosing a slave remaps nine input boxes and labels to that slave's block of registers.
#Region "Option"

Option Explicit On
Option Strict Off

#End Region

Imports MfgControl.AdvancedHMI.Drivers
Imports AdvancedHMIControls

Partial Public Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

#Region "Field Variable"

    ''' <summary>
    ''' Raw signed value from the latest ReadFromRTU, kept before it is mapped to the unsigned range
    ''' for display.
    ''' </summary>
    Dim _lastReadValue As Integer
    ''' <summary>
    ''' Register address string set by WriteToRTU; ReadFromRTU, InversLEDs, ResetLeds, ToggleLeds
    ''' and the Enter handler all write to or read back from whatever address it last held.
    ''' </summary>
    Dim _pendingAddress As String
    Dim InversValue As Integer
    ''' <summary>
    ''' Last value sent by InversLEDs or ResetLeds, in signed form; ToggleLeds and ResetLeds turn it
    ''' back into unsigned text for the log.
    ''' </summary>
    Dim _outputValue As Integer

    ''' <summary>
    ''' WriteToRTU uses the first twelve constants as register addresses; RM_AddressBaudrateFor is
    ''' log text, RM_Invers, RM_Disable and RM_Normal go to lblLedState, and RM_01 goes to
    ''' _lastStatus.
    ''' </summary>
    Private Const RM_RTUMaster_SerialPort As String = "$Lang[RM_RTUMaster_SerialPort]"
    Private Const RM_RTUMaster_Parity As String = "$Lang[RM_RTUMaster_Parity]"
    Private Const RM_RTUMaster_StopBits As String = "$Lang[RM_RTUMaster_StopBits]"
    Private Const RM_RTUMaster_ComProtoocl As String = "$Lang[RM_RTUMaster_ComProtoocl]"
    Private Const RM_RTUMaster_SerialPort2 As String = "$Lang[RM_RTUMaster_SerialPort2]"
    Private Const RM_RTUMaster_Parity2 As String = "$Lang[RM_RTUMaster_Parity2]"
    Private Const RM_RTUMaster_StopBits2 As String = "$Lang[RM_RTUMaster_StopBits2]"
    Private Const RM_RTUMaster_ComProtoocl2 As String = "$Lang[RM_RTUMaster_ComProtoocl2]"
    Private Const RM_RTUMaster_SerialPort3 As String = "$Lang[RM_RTUMaster_SerialPort3]"
    Private Const RM_RTUMaster_Parity3 As String = "$Lang[RM_RTUMaster_Parity3]"
    Private Const RM_RTUMaster_StopBits3 As String = "$Lang[RM_RTUMaster_StopBits3]"
    Private Const RM_RTUMaster_ComProtoocl3 As String = "$Lang[RM_RTUMaster_ComProtoocl3]"
    Private Const RM_AddressBaudrateFor As String = "$Lang[RM_AddressBaudrateFor]"
    Private Const RM_Invers As String = "$Lang[RM_Invers]"
    Private Const RM_Disable As String = "$Lang[RM_Disable]"
    Private Const RM_Normal As String = "$Lang[RM_Normal]"
    Private Const RM_01 As String = "$Lang[RM_01]"
#End Region

#Region "Write to RTU"

    ''' <summary>
    ''' Maps the changed control's name to its register, writes the control's text there and logs
    ''' it. A name not listed matches no Case, so nothing is written or logged.
    ''' </summary>
    Public Sub WriteToRTU(ByVal Name As String)
        Select Case Name
            Case "cmbBaudRate1"
                _pendingAddress = RM_RTUMaster_SerialPort
                Write(_pendingAddress, cmbBaudRate1.Text)
                ' Subtraction binds tighter than &, so the logged number is the address minus
                ' 40001; an address of 40010 would be logged as 9. The other cases build their log
                ' text the same way.
                WriteLogText(Name, RM_WriteTo.Text & Convert.ToInt32(_pendingAddress) - 40001 & RM_AddressBaudrateFor & cmbBaudRate1.Text)
            Case "cmbParity1"
                _pendingAddress = RM_RTUMaster_Parity
                Write(_pendingAddress, cmbParity1.Text)
                WriteLogText(Name, RM_WriteTo.Text & Convert.ToInt32(_pendingAddress) - 40001 & RM_AddressBaudrateFor & cmbParity1.Text)
            Case "cmbStopBits1"
                _pendingAddress = RM_RTUMaster_StopBits
                Write(_pendingAddress, cmbStopBits1.Text)
                WriteLogText(Name, RM_WriteTo.Text & Convert.ToInt32(_pendingAddress) - 40001 & RM_AddressBaudrateFor & cmbStopBits1.Text)
            Case "cmbProtocol1"
                _pendingAddress = RM_RTUMaster_ComProtoocl
                Write(_pendingAddress, cmbProtocol1.Text)
                WriteLogText(Name, RM_WriteTo.Text & Convert.ToInt32(_pendingAddress) - 40001 & RM_AddressBaudrateFor & cmbProtocol1.Text)
            Case "cmbBaudRate2"
                _pendingAddress = RM_RTUMaster_SerialPort2
                Write(_pendingAddress, cmbBaudRate2.Text)
                WriteLogText(Name, RM_WriteTo.Text & Convert.ToInt32(_pendingAddress) - 40001 & RM_AddressBaudrateFor & cmbBaudRate2.Text)
            Case "cmbParity2"
                _pendingAddress = RM_RTUMaster_Parity2
                Write(_pendingAddress, cmbParity2.Text)
                WriteLogText(Name, RM_WriteTo.Text & Convert.ToInt32(_pendingAddress) - 40001 & RM_AddressBaudrateFor & cmbParity2.Text)
            Case "cmbStopBits2"
                _pendingAddress = RM_RTUMaster_StopBits2
                Write(_pendingAddress, cmbStopBits2.Text)
                WriteLogText(Name, RM_WriteTo.Text & Convert.ToInt32(_pendingAddress) - 40001 & RM_AddressBaudrateFor & cmbStopBits2.Text)
            Case "cmbProtocol2"
                _pendingAddress = RM_RTUMaster_ComProtoocl2
                Write(_pendingAddress, cmbProtocol2.Text)
                WriteLogText(Name, RM_WriteTo.Text & Convert.ToInt32(_pendingAddress) - 40001 & RM_AddressBaudrateFor & cmbProtocol2.Text)
            Case "cmbBaudRate3"
                _pendingAddress = RM_RTUMaster_SerialPort3
                Write(_pendingAddress, cmbBaudRate3.Text)
                WriteLogText(Name, RM_WriteTo.Text & Convert.ToInt32(_pendingAddress) - 40001 & RM_AddressBaudrateFor & cmbBaudRate3.Text)
            Case "cmbParity3"
                _pendingAddress = RM_RTUMaster_Parity3
                Write(_pendingAddress, cmbParity3.Text)
                WriteLogText(Name, RM_WriteTo.Text & Convert.ToInt32(_pendingAddress) - 40001 & RM_AddressBaudrateFor & cmbParity3.Text)
            Case "cmbStopBits3"
                _pendingAddress = RM_RTUMaster_StopBits3
                Write(_pendingAddress, cmbStopBits3.Text)
                WriteLogText(Name, RM_WriteTo.Text & Convert.ToInt32(_pendingAddress) - 40001 & RM_AddressBaudrateFor & cmbStopBits3.Text)
            Case "cmbProtocol3"
                _pendingAddress = RM_RTUMaster_ComProtoocl3
                Write(_pendingAddress, cmbProtocol3.Text)
                WriteLogText(Name, RM_WriteTo.Text & Convert.ToInt32(_pendingAddress) - 40001 & RM_AddressBaudrateFor & cmbProtocol3.Text)

        End Select
    End Sub

#End Region

#Region "Write"

    ''' <summary>
    ''' With Option Strict Off, a string address passed here is implicitly converted to Integer, and
    ''' text that is not a whole number makes Convert.ToInt32 throw before anything is sent.
    ''' </summary>
    Public Sub Write(ByRef PLCADress As Integer, ByRef ComboBaxValue As String)
        Dim newvalue As Integer = Convert.ToInt32(ComboBaxValue)
        ' Values up to 32767 are sent unchanged; larger ones are folded into the signed 16-bit
        ' range, so 38400 is sent as 38400 - 65536 = -27136.
        If newvalue > 32767 Then
            With GetModbusRtu()
                .Write(PLCADress, newvalue - 65536)
            End With
        Else
            With GetModbusRtu()
                .Write(PLCADress, newvalue)
            End With
        End If
    End Sub

#End Region

#Region "Create Baud"

    Private Sub OnSlaveSelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSlave.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected, and then the register mapping is left
        ' alone.
        If cmbSlave.SelectedIndex > -1 Then
            Dim myIndex As Integer = cmbSlave.SelectedIndex
            Dim value As Object = cmbSlave.SelectedItem
            ' The zero-based index becomes a one-based slave number, so the first entry maps to
            ' slave 1.
            SetSlaveAddresses(myIndex + 1)
        End If
    End Sub

#End Region

#Region "Reset Label"

    ''' <summary>
    ''' Blanks the nine labels that SetSlaveAddresses remaps, so values from the previous slave are
    ''' not left on screen.
    ''' </summary>
    Private Sub ClearLabels2()
        Dim arrlab() As BasicLabel = {lblAddress, lblMaximumDI, lblMaximumDO, lblMaximumAI, lblMaximumAO,
                                      lblAIDeadband1, lblAIDeadband2, lblFunctionCodeForReadingAI, lblRegisterTypeForReadingAI}
        For i = 0 To arrlab.Length - 1
            arrlab(i).Value = ("")
        Next
    End Sub

#End Region

#Region "Set PLC Address and Value"

    ''' <summary>
    ''' The two arrays are paired by position, so the input and label at the same index always get
    ''' the same register; changing the order of one array without the other splits them.
    ''' </summary>
    Private Sub SetSlaveAddresses(ByVal myIndex As Integer)
        Dim arrValue() As KeyboardInput = {txtAddress, txtMaximumDI, txtMaximumDO, txtMaximumAI, txtMaximumAO,
                                           txtRS485Port, txtAIDeadband2, txtFunctionCodeForReadingAI, txtRegisterTypeForReadingAI}
        Dim arrLabel() As BasicLabel = {lblAddress, lblMaximumDI, lblMaximumDO, lblMaximumAI, lblMaximumAO,
                                        lblAIDeadband1, lblAIDeadband2, lblFunctionCodeForReadingAI, lblRegisterTypeForReadingAI}
        ClearLabels2()
        Dim nextAdd As Integer
        Dim startAdd As Integer = 40262
        For i = 0 To arrValue.Length - 1
            ' Each slave has a block of nine registers: slave 1 uses 40262 to 40270 and slave 2
            ' starts at 40262 + 18 - 9 = 40271.
            nextAdd = startAdd + (myIndex * 9) - 9 + i
            arrValue(i).PLCAddressWriteValue.PLCAddress = (nextAdd.ToString())
            arrLabel(i).PLCAddressValue = (nextAdd.ToString())
        Next
    End Sub

#End Region

#Region "Enable Or Disable Keyboard"

    ''' <summary>
    ''' Enable Or disable Keyboard
    ''' </summary>

    Private Sub SetKeyboardEnabled(ByVal _Name As String)
        ' The string "Enable" turns on all thirteen inputs; any other string turns them off.
        Dim ctrlLst() As KeyboardInput = {txtRS485Port, txtRegisterTypeForReadingAI, txtModbusMode,
                txtMBSelectTimeout, txtMBAddressforCOM3, txtMBAddressforCOM1, txtMaximumDO, txtMaximumDI, txtMaximumAO,
                                    txtMaximumAI, txtFunctionCodeForReadingAI, txtAIDeadband2, txtAddress}
        If _Name = "Enable" Then
            For i = 0 To ctrlLst.Length - 1
                ctrlLst(i).Enabled = True
            Next
        Else
            For i = 0 To ctrlLst.Length - 1
                ctrlLst(i).Enabled = False
            Next
        End If
    End Sub

#End Region

#Region "Write to Lables Methods"

    ''' <summary>
    ''' Phase one
    ''' </summary>

    Public Sub ReadFromRTU(ByRef PLCADDRESS As String)

        Try
            ' Blocks the calling UI thread for 100 ms before each read.
            Threading.Thread.Sleep(100)

            ' Any read or conversion error is swallowed, and the labels are cleared.
            _lastReadValue = Convert.ToInt32(GetModbusRtu().Read(PLCADDRESS))
            Dim newValue As Integer = _lastReadValue
            ' A negative signed register value is shown in unsigned form, so -1 becomes 65535.
            If newValue < 0 Then
                newValue = newValue + 65536
            End If
            WriteLables(newValue)
        Catch ex As Exception
            lblValue.Text = ""
            lblLedState.Text = ""
        End Try
    End Sub

#End Region

#Region "Write Lables"

    ''' <summary>
    ''' Phase two
    ''' </summary>

    Public Sub WriteLables(ByRef value As Integer)
        ' The order of tests matters: 65535 is also at least 60000, so it must be checked first to
        ' show Disable rather than Invers.
        lblValue.Text = value.ToString()
        If value = 65535 Then
            lblLedState.Text = RM_Disable
        ElseIf value >= 60000 Then
            lblLedState.Text = RM_Invers
        Else
            lblLedState.Text = RM_Normal
        End If
    End Sub

#End Region

#Region "Invers LED's "

    ''' <summary>
    ''' Invers LEDs
    ''' </summary>

    Public Sub InversLEDs(ByRef Value As Integer)
        ' For 65535 nothing is written and _outputValue keeps its earlier value. ToggleLeds then
        ' logs nothing.
        If Not Value = 65535 Then
            ' An inverted value drops its 60000 offset, so 60005 is written back as 5.
            If Value >= 60000 Then
                _outputValue = Value - 60000
                GetModbusRtu().Write(_pendingAddress, _outputValue)
            Else
                ' A normal value gains the 60000 offset. For any value from 0 up this is above
                ' 32767, so it is written in signed form: 5 becomes 60005, sent as 60005 - 65536 =
                ' -5531.
                InversValue = Value + 60000
                If InversValue > 32767 Then
                    ' Under Option Strict Off the ToString result is converted back to Integer
                    ' when assigned.
                    _outputValue = (InversValue - 65536).ToString
                    GetModbusRtu().Write(_pendingAddress, _outputValue)
                End If
            End If
        End If
    End Sub

#End Region

#Region "Write for key press event"

    Private Sub OnTxtEditKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEdit.KeyPress
        Try
            ' Chr(13) is the Enter key; other keys are left to the text box.
            If e.KeyChar = Chr(13) Then
                ' Empty or non-numeric text throws, the error is shown, and the text stays in the
                ' box.
                Dim newvalue As Integer = Convert.ToInt32(txtEdit.Text)
                ' The same signed 16-bit folding as Write, so 40000 is sent as -25536.
                If newvalue > 32767 Then
                    newvalue = newvalue - 65536
                End If
                GetModbusRtu().Write(_pendingAddress, newvalue)
                _lastStatus = RM_01
                If txtEdit.Text <> "" Then
                    LogAddressValue(_pendingAddress, txtEdit.Text)
                End If
                ' Reading back after the write makes the labels show what the device stored, not
                ' what was typed.
                ReadFromRTU(_pendingAddress)
                txtEdit.Text = ""
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

#End Region

#Region "Select Active Button for BaudRate"

    Private Sub OnButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
btnInverse.Click, btnDisable.Click

        ' Every control in Panel127 turns silver first, so only the clicked button stays green.
        For Each Button As Windows.Forms.Control In Panel127.Controls
            Button.BackColor = Color.Silver
        Next
        CType(sender, Button).BackColor = Color.Green
        Dim strig As Button = CType(sender, Button)
        HandleButtonAction(strig.Name)
    End Sub

    ''' <summary>
    ''' Only "btnDisable" resets the LEDs; any other name, including btnInverse, toggles them.
    ''' </summary>
    Private Sub HandleButtonAction(ByVal BName As String)
        If BName = "btnDisable" Then
            ResetLeds()
        Else
            ToggleLeds()
        End If
    End Sub

#End Region

#Region "Disable Leds"

    Private Sub ResetLeds()
        Try
            Dim bitstring As String = ""
            ' -1 is 65535 as an unsigned 16-bit value, the code WriteLables shows as Disable.
            _outputValue = -1
            GetModbusRtu().Write(_pendingAddress, _outputValue)

            ' With _outputValue set to -1 just above, the first branch always applies and the log
            ' text is 65535.
            If _outputValue = -1 Then
                bitstring = 65535
            ElseIf (_outputValue <= 32767) And (_outputValue >= 0) Then
                bitstring = _outputValue
            ElseIf _outputValue < -1 Then
                bitstring = _outputValue + 65536
            End If
            _lastStatus = RM_01
            LogAddressValue(_pendingAddress, bitstring)
            ReadFromRTU(_pendingAddress)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

#End Region

#Region "Invers Leds"

    Private Sub ToggleLeds()
        Try
            Dim bitstring As String = ""
            ' Reads the unsigned value shown by the last ReadFromRTU; an empty or non-numeric
            ' label throws and its message is shown.
            Dim shownValue As Integer = Convert.ToInt32(lblValue.Text)
            InversLEDs(shownValue)
            ' For 65535 InversLEDs wrote nothing, so leaving here skips logging and the read-back.
            If shownValue = 65535 Then
                Exit Sub
            End If
            ' The written value is logged in unsigned form: -5531 becomes 60005, while 5 stays 5.
            If _outputValue = -1 Then
                bitstring = 65535
            ElseIf (_outputValue <= 32767) And (_outputValue >= 0) Then
                bitstring = _outputValue
            ElseIf _outputValue < -1 Then
                bitstring = (_outputValue + 65536)
            End If
            _lastStatus = RM_01
            LogAddressValue(_pendingAddress, bitstring)
            ReadFromRTU(_pendingAddress)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

#End Region

#Region "Pic box SR300 click"

    ''' <summary>
    ''' Clicking picboxSR300 blanks the LED state, value and name labels.
    ''' </summary>
    Private Sub ClearLedLabels(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
picboxSR300.Click
        lblLedState.Text = ""
        lblValue.Text = ""
        lblLedText.Text = ""
    End Sub

#Region "Select PLC"

    Private Sub OnPictureBoxClick(sender As System.Object, e As System.EventArgs) Handles _
Local.Click, Remote.Click, Battery_Low.Click, Battery_Fail.Click, DC_Alarm.Click, AC_Alarm.Click,
LED47.Click, LED46.Click, LED45.Click, LED44.Click, LED43.Click, LED42.Click, LED41.Click, LED40.Click,
LED39.Click, LED38.Click, LED37.Click, LED36.Click, LED35.Click, LED34.Click, LED33.Click, LED32.Click, LED31.Click, LED30.Click,
LED29.Click, LED28.Click, LED27.Click, LED26.Click, LED25.Click, LED24.Click, LED23.Click, LED22.Click, LED21.Click, LED20.Click,
LED19.Click, LED18.Click, LED17.Click, LED16.Click, LED15.Click, LED14.Click, LED13.Click, LED12.Click, LED11.Click, LED10.Click,
LED9.Click, LED8.Click, LED7.Click, LED6.Click, LED5.Click, LED4.Click, LED3.Click, LED2.Click, LED1.Click, LED0.Click
        lblLedState.Text = ""
        lblValue.Text = ""
        lblLedText.Text = ""
        ' Under Option Strict Off sender is implicitly cast to PictureBox; every handled control
        ' is a picture box or LED whose name is shown.
        Dim PIC As PictureBox = sender
        lblLedText.Text = PIC.Name.ToString
        Dim strname As String = PIC.Name.ToString
        ' The clicked control's name is passed on unchanged, after the labels were blanked so
        ' stale values do not stay next to the new name.
        SelectPlCAddressForSR300(strname)
    End Sub

#End Region

#End Region

End Class
