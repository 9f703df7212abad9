' Drives the module form: model selection, the serial setting converters and Modbus polling
' through _modbusClient. Picking a model in cmbModem shows one panel and sets _currentModel, which
' OnScanTick checks on every timer tick to choose a read routine. The shown read routines call
' SendFc4 or SendFc3 and turn the register array into strings according to _dataFormat. Their
' display routines copy those strings into labels only when modbusStatus equals "Respounce OK".
' StartScan and StopScan share _flag1 and the SCAN/Stop button text as scan state, and the
' setting-register read pauses and resumes scanning around itself.
Option Strict Off
Option Explicit On

Imports System.Threading
Imports System.IO.Ports


Partial Public Class frmAVRModules
    Inherits System.Windows.Forms.Form

    Friend WithEvents TimerForScan As System.Windows.Forms.Timer
    Friend WithEvents Panel93 As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label

    Dim NumDecForFLoat As UInt32

    ''' <summary>
    ''' Hides the splash form, which OnFormClosing shows again, and disables the connect button,
    ''' model panel, connect menu item and windows menu.
    ''' </summary>
    Private Sub HandleFormLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "Modules" & Version

        My.Forms.Splash.Hide()
        toolStripBtnConnect.Enabled = False
        panlModel.Enabled = False
        ConnectToolStripMenuItem.Enabled = False
        windowsMenu.Enabled = False

    End Sub
    ''' <summary>
    ''' Maps the text to System.IO.Ports.Parity values (None = 0, Odd = 1, Even = 2) by writing the
    ''' form's Parity member. Unmatched text leaves Parity unchanged, so its previous value is
    ''' returned.
    ''' </summary>
    Public Function setParity(ByVal _Parity As String) As System.IO.Ports.Parity
        Select Case _Parity
            Case "NONE"
                Parity = 0
            Case "EVEN"
                Parity = 2
            Case "ODD"
                Parity = 1
        End Select
        Return CType(Parity, System.IO.Ports.Parity)
    End Function
    ''' <summary>
    ''' Maps the text to System.IO.Ports.StopBits values (None = 0, One = 1, Two = 2, OnePointFive =
    ''' 3) through the form's StopBits member. Any other text returns the previous value.
    ''' </summary>
    Public Function setStopBits(ByVal _StopBits As String) As System.IO.Ports.StopBits
        Select Case _StopBits
            Case "NONE"
                StopBits = 0
            Case "ONE"
                StopBits = 1
            Case "ONEPOINTFIVE"
                StopBits = 3
            Case "TWO"
                StopBits = 2
        End Select
        Return CType(StopBits, System.IO.Ports.StopBits)
    End Function


    ''' <summary>
    ''' Any non-empty text enables mainPanel, even text that is not a number. The read routines
    ''' convert this text with Convert.ToByte inside Try blocks.
    ''' </summary>
    Private Sub OnSlaveAddressChanged(sender As System.Object, e As System.EventArgs) Handles txtSlaveAddressSerial.TextChanged
        If txtSlaveAddressSerial.Text = System.String.Empty Then
            mainPanel.Enabled = False
        Else
            mainPanel.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' SelectedIndex is -1 when nothing is selected, so that case is ignored. Clearing the address
    ''' fires OnSlaveAddressChanged, which disables mainPanel until an address is entered again.
    ''' </summary>
    Private Sub OnModemSelected(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbModem.SelectedIndexChanged
        If cmbModem.SelectedIndex > -1 Then
            Dim selection As Integer
            selection = cmbModem.SelectedIndex
            StopScan()
            ' SET NULL TEXT FOR SLAVE ADDRESS SERIAL
            txtSlaveAddressSerial.Text = ""
            'Set AVR Selection
            Call SetAVR_Module(selection)
        End If
    End Sub

    ''' <summary>
    ''' Indexes 0 to 3 select R3100, 4912, 4918 and PMU. Each case shows one panel, resets all four
    ''' scan buttons to "SCAN" and writes the model name to the label, combo and toolstrip. Any
    ''' other index changes nothing.
    ''' </summary>
    Public Sub SetAVR_Module(ByRef sindex As Integer)
        Select Case sindex
            Case 0
                panlPic.Visible = False
                panl310.Visible = True
                panl320.Visible = False
                panl330.Visible = False
                panl340.Visible = False
                BtnStartScan.Text = "SCAN"
                btnScanSetingDI.Text = "SCAN"
                btnScanPMU.Text = "SCAN"
                btnScanAIPMU.Text = "SCAN"

                _currentModel = "R3100"
                lblModel.Text = _currentModel
                cmbModem.Text = _currentModel
                ToolStripType.Text = "MODEL" & _currentModel

            Case 1
                panlPic.Visible = False
                panl310.Visible = False
                panl320.Visible = True
                panl330.Visible = False
                panl340.Visible = False
                BtnStartScan.Text = "SCAN"
                btnScanSetingDI.Text = "SCAN"
                btnScanPMU.Text = "SCAN"
                btnScanAIPMU.Text = "SCAN"

                _currentModel = "4912"
                lblModel.Text = _currentModel
                cmbModem.Text = _currentModel
                ToolStripType.Text = "MODEL" & _currentModel

            Case 2
                panlPic.Visible = False
                panl310.Visible = False
                panl320.Visible = False
                panl330.Visible = True
                panl340.Visible = False
                BtnStartScan.Text = "SCAN"
                btnScanSetingDI.Text = "SCAN"
                btnScanPMU.Text = "SCAN"
                btnScanAIPMU.Text = "SCAN"

                _currentModel = "4918"
                lblModel.Text = _currentModel
                cmbModem.Text = _currentModel
                ToolStripType.Text = "MODEL" & _currentModel
                ' Only the 4918 case presets slave address 1. Option Strict Off turns the integer
                ' into "1", and the TextChanged handler then re-enables mainPanel.
                txtSlaveAddressSerial.Text = 1

            Case 3
                panlPic.Visible = False
                panl310.Visible = False
                panl320.Visible = False
                panl330.Visible = False
                panl340.Visible = True
                BtnStartScan.Text = "SCAN"
                btnScanSetingDI.Text = "SCAN"
                btnScanPMU.Text = "SCAN"
                btnScanAIPMU.Text = "SCAN"

                _currentModel = "PMU"
                lblModel.Text = _currentModel
                cmbModem.Text = _currentModel
                ToolStripType.Text = "MODEL" & _currentModel

        End Select
    End Sub

    ''' <summary>
    ''' Clicking the slave address label asks for one register at address 200 from slave 1, so it
    ''' works without a known address. It is skipped for the 4918. A failed request is swallowed,
    ''' and the status check below decides whether the box changes.
    ''' </summary>
    Private Sub ReadSlaveValue(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSlaveAddress.Click
        If _currentModel <> "4918" Then
            Dim array_i(0) As Integer
            Dim addres As UInt32 = 200
            Dim quantity_of_inputr As UInt32 = 1
            Try
                _modbusClient.SendFc4(Convert.ToByte("1"), addres, quantity_of_inputr, array_i)
            Catch ex As Exception
            End Try
            Dim str As String = ""


            Select Case _dataFormat
                Case "UInt16"
                    For i As Integer = 0 To quantity_of_inputr - 1
                        str = array_i(i).ToString
                    Next
                Case Else
            End Select

            ' The box is filled only when the status text matches exactly. Since only UInt16 fills
            ' str, any other format leaves the box as it was.
            If _modbusClient.modbusStatus = "Respounce OK" AndAlso str <> "" Then
                txtSlaveAddressSerial.Text = str

            End If
        End If

    End Sub

    'for scan
    Private Sub OnScanTick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerForScan.Tick, RefreshTimer.Tick
        ' SetAVR_Module sets only R3100, 4912, 4918 or PMU. The AD-04X and ST-18X names are
        ' matched here as well, and PMU does nothing on a tick.
        If _currentModel = "R3100" Then
            ReadHoldingRegisters()
        ElseIf _currentModel = "4912" Or _currentModel = "AD-04X" Then
            ReadDigitalInputs()
        ElseIf _currentModel = "4918" Or _currentModel = "ST-18X" Then
            ' For the 4918 group, the exact panel state text picks between the analog read and the
            ' digital status read.
            If _currentPanelState = "( 30001 ) Actual Value" Then
                ReadAnalogPmuData()
            Else
                ReadDiPmuStatus()
            End If
        ElseIf _currentModel = "PMU" Then
        End If
    End Sub

    Private Sub OnStartScanClicked(ByVal sender As Object, ByVal e As EventArgs) Handles BtnStartScan.Click
        If BtnStartScan.Text = "SCAN" Then
            StartScan()
        Else
            StopScan()
        End If

    End Sub

    ''' <summary>
    ''' _intValue1 is reset even when the connection check fails and the scan does not start.
    ''' </summary>
    Private Sub StartScan()
        _intValue1 = 0
        ' The timer, the button label and _flag1 all depend on the connection.
        If lblConection.Text = "Connected" Then
            BtnStartScan.Text = "Stop"
            _flag1 = True
            TimerForScan.Enabled = True
            TimerForScan.Start()
        End If
    End Sub

    ''' <summary>
    ''' Runs whether or not a scan is active, so calling it twice is harmless.
    ''' </summary>
    Private Sub StopScan()
        _flag1 = False
        TimerForScan.Stop()
        BtnStartScan.Text = "SCAN"
    End Sub


    'for model r3100
    Private Sub ReadHoldingRegisters()

        ' Clearing first means a failed request leaves the list empty, and SetTextBox then updates
        ' no label.
        _diValues.Clear()
        Dim array_i(5) As Integer
        Dim addres As UInt32

        addres = 0 + _aiStartAddress

        ' array_i(5) holds six elements, one per requested register, starting at _aiStartAddress.
        Dim quantity_of_inputr As UInt32 = 6
        Try
            _modbusClient.SendFc4(Convert.ToByte(txtSlaveAddressSerial.Text), addres, quantity_of_inputr, array_i)
        Catch ex As Exception
        End Try

        Dim str_FC4 As String

        Select Case _dataFormat
            Case "UInt16"
                For i As Integer = 0 To quantity_of_inputr - 1
                    str_FC4 = array_i(i).ToString
                    _diValues.Add(str_FC4)
                Next

            Case "Int16"
                For i As Integer = 0 To quantity_of_inputr - 1
                    ' Int16 mode shows each register as four hex digits, so 255 becomes "00FF".
                    str_FC4 = array_i(i).ToString("X4")
                    _diValues.Add(str_FC4)
                Next

            Case "Float"
                ' Float mode pairs registers with the high word first, giving three values from
                ' six registers. With addres 0 and i = 1, registers 2 and 3 form the bits and the
                ' text starts "40003  2.". GetBytes and ToSingle use the same byte order, so the
                ' 32 bits are read unchanged as a Single.
                For i As Integer = 0 To quantity_of_inputr \ 2 - 1
                    Dim int_value As Integer = array_i(0 + (2 * i))
                    int_value <<= 16
                    int_value += array_i((2 * i) + 1)

                    str_FC4 = Convert.ToString(addres + (2 * i) + 40001) & "  " & Convert.ToString(addres + (2 * i)) & ".   " & BitConverter.ToSingle(BitConverter.GetBytes(int_value), 0).ToString
                    _diValues.Add(str_FC4)
                Next

        End Select

        ' Called even after a swallowed exception; the status check inside decides whether
        ' anything shows.
        SetTextBox()
    End Sub

    'for model r3100
    Private Sub SetTextBox()
        If _modbusClient.modbusStatus = "Respounce OK" Then
            Dim LabelArray As Label() = {lblAI0, lblAI1, lblAI2, lblAI3, lblAI4, lblAI5}

            ' Float mode yields only three strings, so lblAI3 to lblAI5 keep their old text.
            For i As Integer = 0 To Math.Min(LabelArray.Length, _diValues.Count) - 1
                LabelArray(i).Text = ""
                LabelArray(i).Text = _diValues(i)
            Next
            _diValues.Clear()
        End If

    End Sub

    ''' <summary>
    ''' When a scan is running, it is stopped for the setting read and then restarted. StartScan
    ''' restarts it only if lblConection still reads "Connected".
    ''' </summary>
    Private Sub OnRefreshTick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHoldingRegisters.Click

        If _flag1 = True Then

            Call StopScan()

            Call ReadSettingRegisters()

            Call StartScan()
        Else
            Call ReadSettingRegisters()
        End If

    End Sub

    Private Sub OnFormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Forms.Splash.Show()
    End Sub

    'for model 4918
    Private Sub ReadSettingRegisters()

        ' array_i(26) has 27 elements, but only 26 registers are requested from _aoStartAddress,
        ' so the last element is not used by the loops below.
        _items.Clear()
        Dim array_i(26) As Integer
        Dim addres As UInt32

        addres = 0 + _aoStartAddress

        Dim quantity_of_inputr As UInt32 = 26
        Try
            _modbusClient.SendFc3(Convert.ToByte(txtSlaveAddressSerial.Text), addres, quantity_of_inputr, array_i)
        Catch ex As Exception
        End Try


        Dim str_FC3 As String

        Select Case _dataFormat
            Case "UInt16"
                For i As Integer = 0 To quantity_of_inputr - 1
                    str_FC3 = array_i(i).ToString
                    _items.Add(str_FC3)
                Next

            Case "Int16"
                For i As Integer = 0 To quantity_of_inputr - 1
                    str_FC3 = array_i(i).ToString("X4")
                    _items.Add(str_FC3)
                Next

            Case "Float"
                ' Same high-word-first pairing as ReadHoldingRegisters, giving 13 values from 26
                ' registers.
                For i As Integer = 0 To quantity_of_inputr \ 2 - 1
                    Dim int_value As Integer = array_i(0 + (2 * i))
                    int_value <<= 16
                    int_value += array_i((2 * i) + 1)

                    str_FC3 = Convert.ToString(addres + (2 * i) + 40001) & "  " & Convert.ToString(addres + (2 * i)) & ".   " & BitConverter.ToSingle(BitConverter.GetBytes(int_value), 0).ToString
                    _items.Add(str_FC3)
                Next

        End Select

        ShowSettingValues()
    End Sub

    'for model 4918
    Private Sub ShowSettingValues()
        If _modbusClient.modbusStatus = "Respounce OK" Then

            '' FOR FC3
            Dim LabelArray As Label()
            ' Label position i shows register i: baud rate first and CT ratio last. In Float mode
            ' only the first 13 labels change.
            LabelArray = {lblBaudRate, lblParity, lblSB_Mode, lblMB_address,
                lblGain0, lblGain1, lblGain2, lblGain3, lblGain4, lblGain5,
                lblOffset0, lblOffset1, lblOffset2, lblOffset3, lblOffset4, lblOffset5,
                lblDC_Offset0, lblDC_Offset1, lblDC_Offset2, lblDC_Offset3, lblDC_Offset4, lblDC_Offset5,
                lblAI_Limit, lblAI_MB_Starting_add, lblAO_MB_Starting_add, lblCT_Ratio}


            For i As Integer = 0 To Math.Min(LabelArray.Length, _items.Count) - 1
                LabelArray(i).Text = ""
                LabelArray(i).Text = _items(i)
            Next
        End If

    End Sub

    Private Sub OnValueKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSB_Mode.KeyPress, txtParity.KeyPress, txtBaudRate.KeyPress, txtMB_address.KeyPress, txtGain0.KeyPress, txtGain1.KeyPress, txtGain2.KeyPress, txtGain3.KeyPress, txtGain4.KeyPress, txtGain5.KeyPress, txtOffset0.KeyPress, txtOffset1.KeyPress, txtOffset2.KeyPress, txtOffset3.KeyPress, txtOffset4.KeyPress, txtOffset5.KeyPress, txtDCOffset0.KeyPress, txtDCOffset1.KeyPress, txtDCOffset2.KeyPress, txtDCOffset3.KeyPress, txtDCOffset4.KeyPress, txtDCOffset5.KeyPress, txtAI_Limit.KeyPress, txtAI_MB_Starting_add.KeyPress, txtAO_MB_Starting_add.KeyPress, txtCT_Ratio.KeyPress
        ' Only the Enter key acts. Empty, negative, non-numeric or too-large text makes
        ' Convert.ToUInt32 throw, and then ProcessRegisterRow is not called.
        If e.KeyChar = ChrW(Keys.Return) Then

            Dim Temp As TextBox = CType(sender, TextBox)

            Try
                values = Convert.ToUInt32(Temp.Text)
                ' The box's TabIndex is the only thing that tells ProcessRegisterRow which box was
                ' edited, so changing the tab order changes what it receives.
                Call ProcessRegisterRow(Temp.TabIndex)
            Catch ex As Exception

            End Try

        End If
    End Sub

End Class
