' Reads and shows a 320 module's sixteen digital inputs and its settings over MODBUS, and saves a
' picture of the form. A scan first reads two holding registers at _baseRegister+20
' (ReadScanValues, ApplyScanValues); the first becomes _diStartingAddress, which ReadDigitalInputs
' then reads with function 2 to light sixteen lamps. ReadIoValues and ShowIoValues fill the
' settings labels from 23 registers at _baseRegister. Setpanel320 switches panels and always stops
' polling, and a committed setting value is stored in _enteredValue before RefreshDiSetting
' receives the box's TabIndex.
Imports App.Images

Partial Public Class frmAVRModules
    Inherits System.Windows.Forms.Form


#Region "Voids"


    ''' <summary>
    ''' Blanks one group of six labels, or all 24, chosen by the Where text; any other text clears
    ''' nothing.
    ''' </summary>
    Sub ResetValues(Where As String)
        ' Indexes 0-5 are the gain labels, 6-11 the offsets, 12-17 the DC offsets and 18-23 the AI
        ' labels; each Case below names its range by these indexes.
        Dim Lbls() As Label = {lblGain0, lblGain1, lblGain2, lblGain3, lblGain4, lblGain5,
                       lblOffset0, lblOffset1, lblOffset2, lblOffset3, lblOffset4, lblOffset5,
                       lblDC_Offset0, lblDC_Offset1, lblDC_Offset2, lblDC_Offset3, lblDC_Offset4, lblDC_Offset5,
                       lblAI0, lblAI1, lblAI2, lblAI3, lblAI4, lblAI5}
        Select Case Where
            Case "Setting320"
                For i = 18 To 23
                    Lbls(i).Text = ""
                Next
                Exit Select
            Case "AI"
                For i = 0 To 5
                    Lbls(i).Text = ""
                Next
                Exit Select
            Case "GainOffset"
                For i = 6 To 11
                    Lbls(i).Text = ""
                Next
                Exit Select
            Case "DC_Offset"
                For i = 12 To 17
                    Lbls(i).Text = ""
                Next
                Exit Select
            Case "All"
                For i As Integer = 0 To Lbls.Length - 1
                    Lbls(i).Text = ""
                Next
                Exit Select
        End Select
    End Sub


    ''' <summary>
    ''' Draws the whole form at its current size into a bitmap and writes it as a PNG named after
    ''' the serial number inside _saveFolder.
    ''' </summary>
    Sub takePicAndSave()
        ' Any failure while drawing or saving is reported to the user in a message box.
        Try
            ' Using disposes the bitmap after saving, even when Save throws.
            Using image As New Bitmap(Me.Width, Me.Height)
                Me.DrawToBitmap(image, New Rectangle(0, 0, Me.Width, Me.Height))
                ' A serial number "A12" gives A12.png in the chosen folder; characters not allowed
                ' in file names make Save throw, which ends in the message box below.
                image.Save(_saveFolder & "\" & txtSerialNumber.Text & ".png", System.Drawing.Imaging.ImageFormat.Png)
                MessageBox.Show("Refer to desired locating")
            End Using
        Catch ex As Exception
            MessageBox.Show("Picture could not be saved: " & ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub


    Private Sub SaveButtonClick(sender As Object, e As EventArgs) Handles btnTakePic.Click
        ' Clearing the folder here means the folder dialog is shown on every click, after the
        ' serial number check passes.
        _saveFolder = ""
        If txtSerialNumber.Text = "" Then
            MessageBox.Show("Enter serial number before saving", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If _saveFolder = "" Then
            Dim dlg As New FolderBrowserDialog
            dlg.ShowDialog()
            ' A cancelled dialog leaves SelectedPath empty, so nothing is saved and the location
            ' label keeps its old text.
            If Not dlg.SelectedPath.Equals(String.Empty) Then
                _saveFolder = dlg.SelectedPath
                lblLocation.Text = _saveFolder
                takePicAndSave()
                Exit Sub
            End If
        Else
            takePicAndSave()
        End If
    End Sub


    ''' <summary>
    ''' Greys every control in the 320 button panel, marks the clicked one green and opens the panel
    ''' that button stands for.
    ''' </summary>
    Private Sub HighlightPanelButton2(sender As Object, e As EventArgs) Handles btnDigitalInput320.Click, btnSettingDigitalInput320.Click,
                                                                                 btnSettingAI320.Click
        For Each ctl As Control In panlButton320.Controls
            ctl.BackColor = Color.Silver
        Next
        CType(sender, Control).BackColor = Color.Green

        Dim btn320 As Button = CType(sender, Button)
        ' The button's TabIndex picks the panel, so these three buttons must keep TabIndex 0, 1
        ' and 2 to match the cases in Setpanel320.
        Setpanel320(btn320.TabIndex)
    End Sub


    ''' <summary>
    ''' Case 0 shows only the DI panel, 1 only the settings panel and 2 the settings plus AI
    ''' settings panels; any other value changes nothing.
    ''' </summary>
    Sub Setpanel320(ByRef _Where As Integer)
        Select Case _Where
            Case 0
                PanlDI320.Visible = True
                panlSetting320.Visible = False
                panlSettingAI320.Visible = False
                ' Only the DI panel resets the scan caption, so returning to it always starts from
                ' "Scan DI".
                btnScan.Text = "Scan DI"
                ' Each case stops polling and turns all lamps off so no stale input state stays
                ' lit.
                RefreshTimer().Stop()
                ResetPictures()
            Case 1
                PanlDI320.Visible = False
                panlSetting320.Visible = True
                panlSettingAI320.Visible = False
                RefreshTimer().Stop()
                ResetPictures()
            Case 2
                PanlDI320.Visible = False
                panlSetting320.Visible = True
                panlSettingAI320.Visible = True
                RefreshTimer().Stop()
                ResetPictures()
        End Select
    End Sub
    ''' <summary>
    ''' Reads the two scan registers at _baseRegister+20 with function 3 into _scanValues, then
    ''' hands them to ApplyScanValues.
    ''' </summary>
    Private Sub ReadScanValues()

        _scanValues.Clear()
        Dim c As String
        Dim value(2) As Integer
        Dim address As UInt32 = 20 + _baseRegister
        Dim numRegisters As UInt32 = 2
        Try
            ' Exceptions are dropped; the result is judged afterwards by _fc3Result and
            ' modbusStatus.
            _modbusClient.SendFc3(Convert.ToByte(txtSlaveAddressSerial.Text), address, numRegisters, value)
        Catch ex As Exception

        End Try
        ' Only a "Success" result fills the list; otherwise it stays empty after the Clear above.
        Select Case _fc3Result
            Case "Success"
                For i As Integer = 0 To numRegisters - 1
                    c = value(i).ToString
                    _scanValues.Add(c)
                Next
        End Select
        ApplyScanValues()
    End Sub
    ''' <summary>
    ''' Once the read reports "Read6", stores the DI start address and the second register, marks
    ''' the scan state as loaded and starts polling.
    ''' </summary>
    Private Sub ApplyScanValues()
        If _modbusClient.modbusStatus = "Read6" Then
            ' This value is the address ReadDigitalInputs reads from on each poll.
            _diStartingAddress = Convert.ToInt32(_scanValues(0))
            _intValue7 = Convert.ToInt32(_scanValues(1))
            _scanState = "Loaded"
            btnScan.Text = "Stop Scan"
            RefreshTimer().Start()
        End If
    End Sub

    ''' <summary>
    ''' Toggles input polling; the caption tells which way it goes, "Scan DI" meaning idle.
    ''' </summary>
    Private Sub ToggleScan(sender As Object, e As EventArgs) Handles btnScan.Click
        If txtSlaveAddressSerial.Text <> vbNullString Then
            If btnScan.Text = "Scan DI" Then
                ' The scan registers are read only while the state is "0" and no start address is
                ' known; state "0" with a nonzero address makes the click do nothing.
                If _scanState = "0" Then
                    If _diStartingAddress = 0 Then
                        ReadScanValues()
                    End If
                Else
                    ' After a load, later clicks restart polling without reading the scan
                    ' registers again.
                    RefreshTimer().Start()
                    btnScan.Text = "Stop Scan"
                End If
            Else
                ' Stopping puts the idle caption back, halts the timer and turns every lamp off.
                btnScan.Text = "Scan DI"
                RefreshTimer().Stop()
                ResetPictures()
            End If
        Else
            MessageBox.Show("Must enter serial number before searching for slave")
        End If
    End Sub


    Private Sub ReadDigitalInputs()
        _diValues.Clear()
        Dim c As String
        Dim value(0) As Integer
        ' Function 2 reads 16 discrete inputs packed into value(0), starting at the address taken
        ' from the register at base+20. MODBUS reports a failed read in modbusStatus. On any
        ' failure polling stops, the lamps keep their last state and the error is shown.
        Dim Address As UInt32 = 0 + _diStartingAddress
        Dim numRegisters As UInt32 = 16
        Try
            _modbusClient.SendFc2(Convert.ToByte(txtSlaveAddressSerial.Text), Address, numRegisters, value)
        Catch ex As Exception
            ' Storing the exception text as the status makes DiReadFailed treat a thrown error as
            ' a failed read.
            _modbusClient.modbusStatus = ex.Message
        End Try
        If DiReadFailed(btnScan, "Scan DI") Then Exit Sub
        Select Case _dataFormat
            Case "Success"
                For i = 0 To 0
                    value(i).ToString()
                Next
        End Select
        ' value(0) = 5 gives "101", padded to "0000000000000101", so the lamps for bits 0 and 2
        ' light.
        c = Convert16bitsString(Convert.ToString(value(0), 2))
        AnalizePer16BitsForDI(c)
    End Sub

    ''' <summary>
    ''' After a digital input read. A failed one stops polling, puts the idle caption back on the
    ''' scan button and shows the error, and True is returned; the lamps keep their last state.
    ''' </summary>
    Private Function DiReadFailed(scanButton As Button, idleCaption As String) As Boolean
        ' Any status other than com_ok_str counts as failure, including exception text set by
        ' ReadDigitalInputs.
        If _modbusClient.modbusStatus = ModbusStatu.com_ok_str Then Return False
        RefreshTimer().Stop()
        StopScan()
        scanButton.Text = idleCaption
        MessageBox.Show("Digital input read failed: " & _modbusClient.modbusStatus, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Return True
    End Function

    ''' <summary>
    ''' Takes a setting box's text as the value to write. Empty, non-numeric or negative text is
    ''' refused with a message, and False is returned.
    ''' </summary>
    Private Function TryTakeEnteredValue(txt As TextBox) As Boolean
        Dim parsed As UInt32
        ' Text above UInt32.MaxValue also fails TryParse and is refused the same way.
        If Not UInt32.TryParse(txt.Text, parsed) Then
            MessageBox.Show("Enter a valid non-negative number", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        _enteredValue = parsed
        Return True
    End Function


    ''' <summary>
    ''' Left-pads a binary string with zeros to exactly 16 characters; an empty string or one longer
    ''' than 16 matches no case and returns "".
    ''' </summary>
    Function Convert16bitsString(Value As String) As String
        Dim Result As String = ""
        Select Case Value.Length
            Case 1
                Result = "000000000000000" & Value
            Case 2
                Result = "00000000000000" & Value
            Case 3
                Result = "0000000000000" & Value
            Case 4
                Result = "000000000000" & Value
            Case 5
                Result = "00000000000" & Value
            Case 6
                Result = "0000000000" & Value
            Case 7
                Result = "000000000" & Value
            Case 8
                Result = "00000000" & Value
            Case 9
                Result = "0000000" & Value
            Case 10
                Result = "000000" & Value
            Case 11
                Result = "00000" & Value
            Case 12
                Result = "0000" & Value
            Case 13
                Result = "000" & Value
            Case 14
                Result = "00" & Value
            Case 15
                Result = "0" & Value
            Case 16
                Result = Value
        End Select
        Return Result
    End Function

    ''' <summary>
    ''' Lights one lamp per character, with the string's first character (bit 15) on PictureBox16
    ''' and its last (bit 0) on PictureBox1.
    ''' </summary>
    Sub AnalizePer16BitsForDI(binDI As String)
        Dim PicArray() As PictureBox = {PictureBox16, PictureBox15, PictureBox14, PictureBox13, PictureBox12, PictureBox11, PictureBox10, PictureBox9,
                                        PictureBox8, PictureBox7, PictureBox6, PictureBox5, PictureBox4, PictureBox3, PictureBox2, PictureBox1}
        ' For "0000000000000101", indexes 15 and 13 hold "1", so PictureBox1 and PictureBox3 get
        ' the set image; an empty string changes no lamp.
        For i = binDI.Length - 1 To 0 Step -1
            If binDI(i) = "1" Then
                PicArray(i).Image = ImageResources.BitmapResource07()
            Else
                PicArray(i).Image = ImageResources.BitmapResource06()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Puts the cleared image on all sixteen lamps, the same image a 0 bit gets.
    ''' </summary>
    Private Sub ResetPictures()
        Dim PicArray() As PictureBox = {PictureBox1, PictureBox2, PictureBox3, PictureBox4, PictureBox5, PictureBox6, PictureBox7, PictureBox8,
                                        PictureBox9, PictureBox10, PictureBox11, PictureBox12, PictureBox13, PictureBox14, PictureBox15, PictureBox16}
        For i As Integer = 0 To PicArray.Length - 1
            PicArray(i).Image = ImageResources.BitmapResource06()
        Next
    End Sub


    ''' <summary>
    ''' Reads the settings only when a slave address has been entered.
    ''' </summary>
    Private Sub OnReadIoClick(sender As Object, e As EventArgs) Handles btnScanSetingDI.Click
        If txtSlaveAddressSerial.Text <> vbNullString Then
            ReadIoValues()
        Else
            MessageBox.Show("Must enter serial number before searching for slave")
        End If
    End Sub


    ''' <summary>
    ''' Reads 23 holding registers from _baseRegister with function 3 into _ioValues and shows them;
    ''' thrown errors are dropped as in ReadScanValues.
    ''' </summary>
    Private Sub ReadIoValues()
        _ioValues.Clear()
        Dim c As String
        Dim value(23) As Integer
        Dim address As UInt32 = 0 + _baseRegister
        ' The array has 24 slots for 23 registers, so its last slot is never filled.
        Dim numRegisters As UInt32 = 23
        Try
            _modbusClient.SendFc3(Convert.ToByte(txtSlaveAddressSerial.Text), address, numRegisters, value)
        Catch ex As Exception

        End Try
        Select Case _fc3Result
            Case "Success"
                For i As Integer = 0 To numRegisters - 1
                    c = value(i).ToString
                    _ioValues.Add(c)
                Next
        End Select
        ShowIoValues()
    End Sub


    Private Sub ShowIoValues()
        ' Labels are updated only when the read reports "Read6"; otherwise they keep their
        ' previous text.
        If _modbusClient.modbusStatus = "Read6" Then
            ' Register order: baud rate, parity, SB mode, MB address, sixteen debounce values,
            ' then the DI, AI and AO starting addresses, 23 in all, one per register.
            Dim Lbls() As Label = {lblBaudRateDI, lblParityDI, lblSB_ModeDI, lblMB_AddressDI,
                                   lblDI_Debounce0, lblDI_Debounce1, lblDI_Debounce2, lblDI_Debounce3, lblDI_Debounce4, lblDI_Debounce5,
                                   lblDI_Debounce6, lblDI_Debounce7, lblDI_Debounce8, lblDI_Debounce9, lblDI_Debounce10, lblDI_Debounce11,
                                   lblDI_Debounce12, lblDI_Debounce13, lblDI_Debounce14, lblDI_Debounce15,
                                   lblDI_MB_Starting_add, lblAI_MB_Starting_add_DI, lblAO_MB_Starting_add_DI}
            For i As Integer = 0 To Lbls.Length - 1
                Lbls(i).Text = ""
                Lbls(i).Text = _ioValues(i)
            Next
        End If
    End Sub


    Private Sub OnSlaveAddressKeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDI_Debounce13.KeyPress, txtBaudRateDI.KeyPress,
                                                                                        txtDI_Debounce15.KeyPress, txtDI_Debounce14.KeyPress, txtDI_Debounce8.KeyPress, txtDI_Debounce9.KeyPress, txtDI_Debounce10.KeyPress,
                                                                                        txtDI_Debounce11.KeyPress, txtDI_Debounce12.KeyPress, txtDI_Debounce6.KeyPress, txtDI_Debounce7.KeyPress, txtDI_Debounce5.KeyPress,
                                                                                        txtDI_Debounce4.KeyPress, txtDI_Debounce3.KeyPress, txtDI_Debounce2.KeyPress, txtDI_Debounce1.KeyPress, txtDI_Debounce0.KeyPress,
                                                                                        txtSB_ModeDI.KeyPress, txtParityDI.KeyPress, txtMB_AddressDI.KeyPress, txtDI_MB_Starting_add.KeyPress,
                                                                                        txtAI_MB_Starting_add_DI.KeyPress, txtAO_MB_Starting_add_DI.KeyPress
        ' Only Enter commits a value. Empty, non-numeric or negative text is rejected with a
        ' message and nothing is written.
        If e.KeyChar = Chr(13) Then
            Dim txt As TextBox = CType(sender, TextBox)
            If Not TryTakeEnteredValue(txt) Then Exit Sub
            ' The box's TabIndex is passed on to name the setting, and the value waits in
            ' _enteredValue, so each box's TabIndex must stay matched to its setting.
            RefreshDiSetting(txt.TabIndex)
        End If
    End Sub


#End Region




End Class
