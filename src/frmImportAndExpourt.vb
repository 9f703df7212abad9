' Copies a device's holding-register map to a text file, and writes a file back to the device,
' over either the serial MODBUS driver (sp) or a Modbus TCP socket whose frames this form builds
' by hand. Both directions first read registers 3 and 4 to choose the last address (830 or 941).
' Then timerExOrIm reads blocks of up to 10 registers per tick into listGetData. A get ends by
' writing listGetData one value per line. A send instead loads the chosen file, queues each
' register whose file value differs from the device, and writes one queued register per tick
' before setting coil 31. The string fields sendGetData, dataFromModbusToFile and sendGetByte
' carry the current mode between the button handlers, the timer tick and the progress display, and
' the status label's text serves as the connection flag that the load must set before either
' button can start a run.
Imports AdvancedHMIDrivers
Imports System.Net
Imports App.Images

Public Class frmImportAndExpourt
#Region "Variables"
#Region "ConnectTo_PLC"
    ''' <summary>
    ''' Serial driver used for every read and write when _typeOfConnection is "Serial"; comOpen
    ''' opens it on load and the closing handler closes it.
    ''' </summary>
    Dim sp As New SerialLine.MODBUS
    ''' <summary>
    ''' These connection settings are copied from the main form once, when this form is constructed;
    ''' later edits on the main form do not reach them.
    ''' </summary>
    Dim _sPortName As String = My.Forms.MainForm.PortName
    ''' <summary>
    ''' Socket created by Connect and used by Read and Write; every hand-built TCP frame in this
    ''' form goes through it.
    ''' </summary>
    Private _master As Net.Sockets.Socket = Nothing
    Dim _ipAddress As String = My.Forms.MainForm.txtIP.Text
    ''' <summary>
    ''' Fixed port for this form's own socket; the main form's port field is used only when its
    ''' connection is restored on closing.
    ''' </summary>
    Dim _port As UInt16 = 502
    Dim _typeOfConnection As String = My.Forms.MainForm.TypeOfConnection
#End Region
#Region "variables"
    ''' <summary>
    ''' During the read phase, selects whether a finished read is saved to a file (the 1794 value)
    ''' or compared with a file; timerExOrIm_Tick tests it.
    ''' </summary>
    Dim sendGetData As String = ""
    ''' <summary>
    ''' Selects the tick's work: the 29850 value means reading blocks from the device, the 29932
    ''' value means writing queued registers.
    ''' </summary>
    Dim dataFromModbusToFile As String = ""
    ''' <summary>
    ''' Index of the next queued register to write in SendAndWriteValues; it is reset to 0 when a
    ''' send starts.
    ''' </summary>
    Dim ModbusConnectorSend As Integer = 0
    ''' <summary>
    ''' startReg is the next register to read and numreg the size of the last block; numreg starts
    ''' at 0 and keeps its value between runs.
    ''' </summary>
    Dim startReg As Integer = 0
    Dim numreg As Integer
    Dim SendGetFiles As String = ""
    ''' <summary>
    ''' Register values read from the device; the list index equals the register address because
    ''' every read starts at 0.
    ''' </summary>
    Dim listGetData As New List(Of Integer)
    Dim listDataFormFile2 As New List(Of Integer)
    ''' <summary>
    ''' Toggled by the calibration checkbox; only its 30216 value lets registers 684 to 731 be
    ''' written.
    ''' </summary>
    Dim valuesCalibration As String = StringTable.GetString(28992)
    ''' <summary>
    ''' Parallel queues built by wayToSend: entry k of one holds the value and entry k of the other
    ''' the register address for the k-th write.
    ''' </summary>
    Dim listDifferenceWriteValues As New List(Of Integer)
    Dim listAddressForWriteValues As New List(Of Integer)
    Dim locationForSaveData As String = ""
    ''' <summary>
    ''' Progress-display mode set by the two buttons; labelDirectionMove picks its caption text from
    ''' it.
    ''' </summary>
    Dim sendGetByte As String = ""
    ''' <summary>
    ''' Alternates between 0 and 1 on each progress step, so the connect icon blinks.
    ''' </summary>
    Dim ConnectorStatus As Integer = 0
    Dim pathWithFileForSendData As String
    Dim numberWrites As Integer = 0
    ''' <summary>
    ''' Largest block read per tick, and the size of the buffers that receive it.
    ''' </summary>
    Dim maxAccessArreg As Integer = 10
#End Region
#End Region
#Region "open form"
    Private Sub frmImportAndExpourt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Splash.timer is reset to 0 here and in the other user-triggered handlers.
        My.Forms.Splash.timer = 0
        If _typeOfConnection = "Serial" Then
            Try
                ' Re-initializes the main form's serial setup with an empty port name, then this
                ' form opens the port itself with comOpen; closing passes the saved port name
                ' back.
                My.Forms.MainForm.ModbusRtuComInti("", Convert.ToInt32(My.Forms.MainForm.cmbBaudRate.Text), My.Forms.MainForm.setParity(My.Forms.MainForm.cmbParity.Text), My.Forms.MainForm.setStopBits(My.Forms.MainForm.cmbStopBits.Text), Convert.ToInt32(My.Forms.MainForm.cmbDatabits.Text), 247)
                comOpen()
            Catch ex As Exception
                MessageBox.Show(Me, ex.Message, StringTable.GetString(3152), MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            Try
                ' Same for TCP: the main form gets port 502 and an empty address, then this form
                ' opens its own socket; a failure there only turns the status label red.
                My.Forms.MainForm.ModbusTCP_IPInti(502, "", 247)
                ConnectWithStatus()
            Catch ex As Exception
                MessageBox.Show(Me, ex.Message, StringTable.GetString(3152), MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        ' The main form's _ID selects the picture in picDevice; an ID matching none of these
        ' leaves the image unchanged.
        If My.Forms.MainForm._ID = "f9f4153f-5365-433b-9f53-e88dd0e0b0a2" Then
            picDevice.Image = ImageResources.A5100()
        ElseIf My.Forms.MainForm._ID = "af4acc49-e7a6-43cc-9e53-07348f9dd819" Or My.Forms.MainForm._ID = "d7a2a829-6b99-4e34-8f94-0d0bf19f3dcd" Then
            picDevice.Image = ImageResources.BitmapResource42()
        ElseIf My.Forms.MainForm._ID = "f33aa64b-bf17-43fa-8841-00b09d7cf757" Then
            picDevice.Image = ImageResources.BitmapResource40()
        End If
    End Sub
#End Region
#Region "close form"
    Private Sub frmImportAndExpourt_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing hands the link back to the main form. This form releases its port or socket
        ' first, then the main form is re-initialized with its own settings and shown again.
        ' Exceptions here are swallowed.
        My.Forms.MainForm.ConnectionTimer.Start()
        My.Forms.Splash.timer = 0
        If _typeOfConnection = "Serial" Then
            Try
                sp.Close()

                My.Forms.MainForm.ModbusRtuComInti(_sPortName, Convert.ToInt32(My.Forms.MainForm.cmbBaudRate.Text), My.Forms.MainForm.setParity(My.Forms.MainForm.cmbParity.Text), My.Forms.MainForm.setStopBits(My.Forms.MainForm.cmbStopBits.Text), Convert.ToInt32(My.Forms.MainForm.cmbDatabits.Text), 247)
                My.Forms.MainForm.ConnectionTimer.Start()
                My.Forms.MainForm.Show()
            Catch ex As Exception

            End Try
        Else
            Try
                Disconnect()
                My.Forms.MainForm.ModbusTCP_IPInti(Convert.ToInt32(My.Forms.MainForm.txtPort.Text), My.Forms.MainForm.txtIP.Text, 247)
                My.Forms.MainForm.ConnectionTimer.Start()
                My.Forms.MainForm.Show()
            Catch ex As Exception

            End Try
        End If
    End Sub
#End Region
#Region "Start COM"
    Private Sub comOpen()
        ' With no port name nothing is opened and the status label never gets the connected text,
        ' so getStartEndAddressInData later refuses to read.
        If _sPortName = "" Then
            MessageBox.Show(StringTable.GetString(3540))
        Else
            sp.Open(_sPortName, Convert.ToInt32(My.Forms.MainForm.cmbBaudRate.Text), Convert.ToInt32(My.Forms.MainForm.cmbDatabits.Text), My.Forms.MainForm.setParity(My.Forms.MainForm.cmbParity.Text), My.Forms.MainForm.setStopBits(My.Forms.MainForm.cmbStopBits.Text))
            ' The status label's text becomes the connection flag checked in
            ' getStartEndAddressInData.
            If sp.modbusStatus = "open" Then
                lbStatus.ForeColor = Color.Green
                lbStatus.Text = StringTable.GetString(3632)

            Else
                lbStatus.ForeColor = Color.Red
                lbStatus.Text = StringTable.GetString(3674)
            End If
        End If

    End Sub
#End Region
#Region "move label"
    Private Sub labelDirectionMove(ByVal str As String)
        ' Moves the progress panel left by 10 per step, wrapping to 500 when it reaches exactly
        ' -40 (54 steps from 500). Any other direction moves it right by 100 and wraps at 500 or
        ' more (from -40: 60, 160 … 460, 560, then -40).
        If str = StringTable.GetString(29748) Then
            movePanel.Left = movePanel.Left - 10
            If movePanel.Left = -40 Then
                movePanel.Location = New Point(500, 0)
            End If
        Else
            movePanel.Left = movePanel.Left + 100
            If movePanel.Left >= 500 Then
                movePanel.Location = New Point(-40, 0)
            End If
        End If
        ' This runs before startReg advances, so startReg + numreg is the count read so far
        ' including this block. With end address 830, startReg 20 and numreg 10, the caption shows
        ' 831 and 30.
        If sendGetByte = StringTable.GetString(29758) Then
            labelForCountSendBytes()
            lblGatData.Text = StringTable.GetString(29772) + (System.Convert.ToInt64(lblEndAddress.Text) + 1).ToString + StringTable.GetString(29806) + (startReg + numreg).ToString
        ElseIf sendGetByte = StringTable.GetString(29836) And dataFromModbusToFile = StringTable.GetString(29850) Then
            labelForCountSendBytes()
            lblGatData.Text = StringTable.GetString(29862) + (System.Convert.ToInt64(lblEndAddress.Text) + 1).ToString + StringTable.GetString(29806) + (startReg + numreg).ToString
        ElseIf sendGetByte = StringTable.GetString(29836) And dataFromModbusToFile = StringTable.GetString(29932) Then
            labelForCountSendBytes()
            lblGatData.Text = StringTable.GetString(29946) + numberWrites.ToString
        End If
        If ConnectorStatus = 0 Then
            ConnectorStatus = ConnectorStatus + 1
            imgConnect.Image = ImageResources.Connect
        Else
            ConnectorStatus = 0
            imgConnect.Image = ImageResources.BitmapResource10()
        End If
    End Sub
#End Region
#Region "funtion for COunt Array Form File"
    Private Sub labelForCountSendBytes()
        ' Each step gives the ten labels random 0 or 1 digits, red on even positions and green on
        ' odd ones, for display only.
        Dim R As New Random()
        Dim labels As Label() = {lbl0, lbl1, lbl2, _
                                 lbl3, lbl4, lbl5, _
                                 lbl6, lbl7, lbl8, _
                                 lbl9}

        For i As Integer = 0 To labels.Length - 1

            If i Mod 2 = 0 Then
                labels(i).ForeColor = Color.Red
                labels(i).Text = R.Next(0, 2)
            Else
                labels(i).ForeColor = Color.Green
                labels(i).Text = R.Next(0, 2)
            End If
        Next
    End Sub
#End Region
#Region "get button click"
    Private Sub btnGet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGet.Click
        ' Get: finds the map length, asks for a folder, then lets timerExOrIm read blocks every
        ' 100 ms into listGetData until the file can be written.
        My.Forms.Splash.timer = 0
        sendGetByte = StringTable.GetString(29758)
        timerExOrIm.Interval = 100
        ' Cleared so GetPathAndGetDataWithoutSave always asks for a folder, and so empty address
        ' labels show that the length lookup below failed.
        locationForSaveData = ""
        lblStartAddress.Text = ""
        lblEndAddress.Text = ""

        ' Both branches are identical; the connection type matters only inside the called methods.
        If _typeOfConnection = "Serial" Then
            getStartEndAddressInData()
            ' Both labels stay empty when the status is not connected, when the read fails, or
            ' when registers 3 and 4 match no case in getStartEndAddressInData.
            If lblStartAddress.Text <> "" And lblEndAddress.Text <> "" Then
                dataFromModbusToFile = StringTable.GetString(29850)
                sendGetData = StringTable.GetString(1794)
                startReg = 0
                listGetData.Clear()
                GetPathAndGetDataWithoutSave()
                movePanel.Location = New Point(500, 0)
            End If
        Else
            getStartEndAddressInData()
            If lblStartAddress.Text <> "" And lblEndAddress.Text <> "" Then
                dataFromModbusToFile = StringTable.GetString(29850)
                sendGetData = StringTable.GetString(1794)
                startReg = 0
                listGetData.Clear()
                GetPathAndGetDataWithoutSave()
                movePanel.Location = New Point(500, 0)
            End If
        End If
    End Sub

#End Region
    ''' <summary>
    ''' get values start end
    ''' </summary>
#Region "get values start end"
    Private Sub getStartEndAddressInData()
        ' Receives registers 3 and 4 (two values), which decide the last register address of the
        ' map.
        Dim connectRegisters(1) As Integer
        Dim dataBytes(0) As UInt16
        ' Nothing is read unless comOpen or ConnectWithStatus set the status label to its
        ' connected text.
        If lbStatus.Text = StringTable.GetString(3632) Then
            If _typeOfConnection = "Serial" Then
                Try
                    sp.SendFc3(247, 3, 2, connectRegisters)
                Catch ex As Exception

                End Try
                ' If the read fails, connectRegisters stays zero, no branch below matches and
                ' both labels stay empty. MODBUS reports the failure in modbusStatus.
                If sp.modbusStatus <> ModbusStatu.com_ok_str Then
                    MessageBox.Show(StringTable.GetString(30004), StringTable.GetString(3152), MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
                Dim n As String = connectRegisters(0).ToString
                Dim xx As Integer = n
                Dim xx2 As Integer = connectRegisters(1).ToString
                ' And binds tighter than Or, so the first case holds for xx = 10 with any xx2, or
                ' for xx = 6 with xx2 above 2135. For example, xx = 6 with xx2 = 2100 gives end
                ' 941, and xx = 5 with xx2 = 2131 gives 830. xx = 7 matches nothing, and the
                ' labels stay empty.
                If xx = 10 Or xx = 6 And xx2 > 2135 Then
                    lblStartAddress.Text = "0"
                    lblEndAddress.Text = "830"
                ElseIf xx = 6 And xx2 <= 2135 Then
                    lblStartAddress.Text = "0"
                    lblEndAddress.Text = "941"
                ElseIf xx = 5 And xx2 > 2130 Then
                    lblStartAddress.Text = "0"
                    lblEndAddress.Text = "830"
                ElseIf xx = 5 And xx2 <= 2130 Then
                    lblStartAddress.Text = "0"
                    lblEndAddress.Text = "941"
                End If
            Else
                Try

                    ' On failure this call shows its own warning and rethrows, so the Catch below
                    ' shows a second message.
                    ReadHoldingRegistersWithoutShaw(247, 3, 2, connectRegisters)
                    Dim n As String = connectRegisters(0).ToString
                    Dim xx As Integer = n
                    Dim xx2 As Integer = connectRegisters(1).ToString
                    If xx = 10 Or xx = 6 And xx2 > 2135 Then
                        lblStartAddress.Text = "0"
                        lblEndAddress.Text = "830"
                    ElseIf xx = 6 And xx2 <= 2135 Then
                        lblStartAddress.Text = "0"
                        lblEndAddress.Text = "941"
                    ElseIf xx = 5 And xx2 > 2130 Then
                        lblStartAddress.Text = "0"
                        lblEndAddress.Text = "830"
                    ElseIf xx = 5 And xx2 <= 2130 Then
                        lblStartAddress.Text = "0"
                        lblEndAddress.Text = "941"
                    End If
                Catch ex As Exception
                    MessageBox.Show(StringTable.GetString(30004), StringTable.GetString(3152), MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try

            End If
        Else
            MessageBox.Show(StringTable.GetString(30034), StringTable.GetString(3152), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub
#End Region
#Region "Get "
    Private Sub ModbusTCP_IPGetAntBestData()
        ' Sized for one block; the reply parser writes one entry per returned register.
        Dim connectRegisters(maxAccessArreg - 1) As Integer
        Dim dataBytes(maxAccessArreg - 1) As UInt16
        Dim ss As String
        Try
            ' Chooses the block size from the previous block's size (0 on first use, which gives
            ' 10). With end 830, blocks of 10 run up to startReg 830, where 830 − 830 = 0 < 10
            ' makes numreg 1. With end 941, the step at 940 gives 941 − 940 + 1 = 2.
            If Convert.ToInt64(lblEndAddress.Text) - startReg < numreg Then
                numreg = Convert.ToInt64(lblEndAddress.Text) - startReg + 1
            Else
                numreg = maxAccessArreg
            End If
            If _typeOfConnection = "Serial" Then
                sp.SendFc3(247, startReg, numreg, connectRegisters)
                If SerialReadFailed() Then Exit Sub
                For i = 0 To numreg - 1
                    ss = connectRegisters(i).ToString()
                    ' The string is converted back to Integer when it is added to the list.
                    listGetData.Add(ss)
                Next

            Else
                ReadHoldingRegistersWithoutShaw(247, startReg, numreg, connectRegisters)
                For i = 0 To numreg - 1
                    ss = connectRegisters(i).ToString()
                    listGetData.Add(ss)
                Next
            End If

            labelDirectionMove(StringTable.GetString(29748))
            ' startReg advances only after the block is appended. If anything above throws, the
            ' Catch skips this line; a failed TCP read has already stopped timerExOrIm.
            startReg = startReg + numreg
            ' After the last block the list holds end + 1 values (831 for end 830), so Count − 1
            ' equals the end address. The file name joins the chosen folder, two table strings and
            ' the serial number, as in GetPathAndGetDataWithoutSave.
            If listGetData.Count - 1 = System.Convert.ToInt64(lblEndAddress.Text) Then
                timerExOrIm.Stop()
                GeneratTextFaile(locationForSaveData + StringTable.GetString(3882) + txtSerialNumber.Text + StringTable.GetString(1292))

                withoutMovePanel.Visible = False
                MessageBox.Show(StringTable.GetString(3888))
                btnGet.Enabled = True
                btnSend.Enabled = True
                ChbWriteCalibrationValues.Enabled = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' After a serial block read of a get or send. A failed one (MODBUS reports it in
    ''' modbusStatus) ends the run as a failed TCP read does in ReadHoldingRegistersWithoutShaw,
    ''' and True is returned.
    ''' </summary>
    Private Function SerialReadFailed() As Boolean
        If sp.modbusStatus = ModbusStatu.com_ok_str Then Return False
        timerExOrIm.Stop()
        withoutMovePanel.Visible = False
        btnGet.Enabled = True
        btnSend.Enabled = True
        ChbWriteCalibrationValues.Enabled = True
        MessageBox.Show(StringTable.GetString(30426), StringTable.GetString(30508), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Return True
    End Function
#End Region
#Region "path"
    Public Sub GetPathAndGetDataWithoutSave()
        ' A serial number is required because it is part of the output file name.
        If txtSerialNumber.Text = "" Then
            MessageBox.Show(StringTable.GetString(30072), "", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The folder is asked for only while locationForSaveData is empty; btnGet_Click clears it,
        ' so each get asks again. A cancelled dialog returns an empty path and nothing starts.
        If locationForSaveData = "" Then
            Dim dialog As New FolderBrowserDialog()
            dialog.ShowDialog()
            If Not dialog.SelectedPath.Equals(String.Empty) Then
                locationForSaveData = dialog.SelectedPath
                ' An existing file with the same name stops the run before any register is read,
                ' so earlier output is not appended to.
                If (IO.File.Exists(locationForSaveData + StringTable.GetString(3882) + txtSerialNumber.Text + StringTable.GetString(1292))) Then
                    MessageBox.Show(StringTable.GetString(30130))
                Else
                    withoutMovePanel.Visible = True
                    lbStatus.Visible = True
                    btnGet.Enabled = False
                    btnSend.Enabled = False
                    ChbWriteCalibrationValues.Enabled = False
                    ' The buttons stay locked until the run ends; the completion step or a failed
                    ' read unlocks them.
                    timerExOrIm.Start()
                End If
            End If
        End If

    End Sub
#End Region
#Region "Export"
    Public Sub GeneratTextFaile(ByVal Path As String)
        Dim writer As IO.StreamWriter
        ' Opened in append mode. Each register value becomes one line in address order, so line n
        ' holds register n, which is the layout readAndViseSetValues expects.
        writer = My.Computer.FileSystem.OpenTextFileWriter(Path, True)
        For i As Integer = 0 To listGetData.Count - 1
            writer.WriteLine(listGetData(i))
        Next
        writer.Close()
    End Sub
#End Region
#Region "Timer conection"
    Private Sub timerExOrIm_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timerExOrIm.Tick
        ' Does one step per tick: a read block for get or send, or one queued write once
        ' dataFromModbusToFile has switched to the write phase.
        If dataFromModbusToFile = StringTable.GetString(29850) Then
            If sendGetData = StringTable.GetString(1794) Then
                ModbusTCP_IPGetAntBestData()
            Else
                ModbusTCP_IPSendBestData()
            End If
        Else
            SendAndWriteValues()
        End If
    End Sub
#End Region
#Region "Send"
    Private Sub ChbWriteCalibrationValues_CheckedChanged(sender As Object, e As EventArgs) Handles ChbWriteCalibrationValues.CheckedChanged
        My.Forms.Splash.timer = 0
        ' Only the 30216 value lets wayToSend queue changes in registers 684 to 731.
        If ChbWriteCalibrationValues.Checked = True Then
            valuesCalibration = StringTable.GetString(30216)
        Else
            valuesCalibration = StringTable.GetString(28992)
        End If
    End Sub
    ''' <summary>
    ''' Send: reads the whole device map first, as a get does but without saving, then compares it
    ''' with the chosen file and writes only the registers that differ.
    ''' </summary>
    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click
        lblStartAddress.Text = ""
        lblEndAddress.Text = ""
        sendGetByte = StringTable.GetString(29836)
        numberWrites = 0
        startReg = 0
        timerExOrIm.Interval = 100
        getStartEndAddressInData()
        If lblStartAddress.Text <> "" And lblEndAddress.Text <> "" Then
            My.Forms.Splash.timer = 0
            ' Any value other than the 1794 one makes each tick call ModbusTCP_IPSendBestData
            ' instead of the get step.
            sendGetData = StringTable.GetString(30228)
            ModbusConnectorSend = 0
            dataFromModbusToFile = StringTable.GetString(29850)
            listGetData.Clear()
            Dim fileReader As OpenFileDialog = New OpenFileDialog()
            fileReader.Title = StringTable.GetString(3482)
            fileReader.Multiselect = False
            fileReader.Filter = StringTable.GetString(30240)
            fileReader.ShowDialog()
            pathWithFileForSendData = fileReader.FileName
            ' A cancelled dialog yields an empty file name, for which File.Exists is False, so
            ' nothing starts.
            If (IO.File.Exists(pathWithFileForSendData)) Then
                btnGet.Enabled = False
                btnSend.Enabled = False
                ChbWriteCalibrationValues.Enabled = False

                timerExOrIm.Start()
                movePanel.Location = New Point(500, 0)
                withoutMovePanel.Visible = True
            End If
        End If

    End Sub
#End Region
    ''' <summary>
    ''' Reads blocks the same way as ModbusTCP_IPGetAntBestData. When the map is complete, it loads
    ''' the file, switches to the write phase and builds the write queues.
    ''' </summary>
    Private Sub ModbusTCP_IPSendBestData()
        Dim connectRegisters(maxAccessArreg - 1) As Integer
        Dim dataBytes(maxAccessArreg - 1) As UInt16
        Try
            If Convert.ToInt64(lblEndAddress.Text) - startReg < numreg Then
                numreg = Convert.ToInt64(lblEndAddress.Text) - startReg + 1
            Else
                numreg = maxAccessArreg
            End If
            If _typeOfConnection = "Serial" Then
                sp.SendFc3(247, startReg, numreg, connectRegisters)
                If SerialReadFailed() Then Exit Sub
                For i = 0 To numreg - 1
                    Dim ss = connectRegisters(i).ToString()
                    listGetData.Add(ss)
                Next

            Else
                ReadHoldingRegistersWithoutShaw(247, startReg, numreg, connectRegisters)
                For i = 0 To numreg - 1
                    Dim ss = connectRegisters(i).ToString()
                    listGetData.Add(ss)
                Next
            End If

            labelDirectionMove(StringTable.GetString(29748))
            startReg = startReg + numreg
        Catch ex As Exception

        End Try

        ' This test sits outside the Try, so it also runs after a failed block; the list has not
        ' grown then, so it passes only if the map was already complete.
        If listGetData.Count - 1 = System.Convert.ToInt64(lblEndAddress.Text) Then
            timerExOrIm.Stop()
            withoutMovePanel.Visible = True
            ModbusConnectorSend = 0
            Try
                ' A line that is not an integer fails when it is added to the Integer list, so a
                ' malformed file ends the send here with its error message.
                readAndViseSetValues(pathWithFileForSendData)
            Catch ex As Exception
                movePanel.Location = New Point(-40, 0)
                withoutMovePanel.Visible = False
                MessageBox.Show(Me, ex.Message, StringTable.GetString(3152), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
            ' From here each tick calls SendAndWriteValues, at 500 ms per written register.
            dataFromModbusToFile = StringTable.GetString(29932)
            movePanel.Location = New Point(-40, 0)
            timerExOrIm.Interval = 500
            timerExOrIm.Start()
            wayToSend()
        End If

    End Sub
#Region "Read values that get in file but not save in list"
    Private Sub readAndViseSetValues(ByVal path As String)
        ' Each line becomes one entry; the implicit conversion to Integer throws on empty or
        ' non-numeric lines.
        listDataFormFile2.Clear()
        Dim reader As IO.StreamReader = New IO.StreamReader(path)
        Try
            While Not reader.EndOfStream
                listDataFormFile2.Add(reader.ReadLine)
            End While
        Finally
            reader.Close()
        End Try
    End Sub
#End Region
#Region "Send Data Form File"
    Private Sub wayToSend()
        If listDataFormFile2.Count <= listGetData.Count Then
            ' Register 3 also decides the map length in getStartEndAddressInData, so a file with a
            ' different value there is refused, and so is a file too short to hold it. The file may
            ' be shorter than what was read from the device, but not longer.
            If listDataFormFile2.Count > 3 AndAlso listDataFormFile2(3) = listGetData(3) Then

                ' The index equals the register address, as in the saved file. With the box
                ' unchecked, a difference at index 10 is queued as address 10, while one at index
                ' 700 (inside 684–731) is skipped. The queues are not cleared here;
                ' SendAndWriteValues clears them when a send completes.
                For index = 0 To listDataFormFile2.Count - 1
                    If listDataFormFile2(index) <> listGetData(index) Then
                        If index >= 684 And index <= 731 Then
                            If valuesCalibration = StringTable.GetString(30216) Then
                                listDifferenceWriteValues.Add(listDataFormFile2(index))
                                listAddressForWriteValues.Add(index)
                            End If
                        Else
                            listDifferenceWriteValues.Add(listDataFormFile2(index))
                            listAddressForWriteValues.Add(index)
                        End If
                    End If
                Next
            Else
                ' A mismatch in register 3, or a file that is too short, stops the timer and
                ' reports the error.
                movePanel.Location = New Point(-40, 0)
                withoutMovePanel.Visible = False
                timerExOrIm.Stop()
                MessageBox.Show(StringTable.GetString(30288), StringTable.GetString(3152), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        Else
            movePanel.Location = New Point(-40, 0)
            withoutMovePanel.Visible = False
            timerExOrIm.Stop()
            MessageBox.Show(StringTable.GetString(30288), StringTable.GetString(3152), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

    End Sub
#End Region
#Region "SendAndWriteValues"
    Private Sub SendAndWriteValues()
        ' An empty queue means the file matched the device, so the send completes at once with no
        ' writes.
        If listDifferenceWriteValues.Count <> 0 Then
            If listDifferenceWriteValues.Count = listAddressForWriteValues.Count Then

                ' Writes one register per tick. ModbusConnectorSend advances only after a write
                ' without an exception, so a failed TCP write (which has already stopped the
                ' timer) is not counted.
                If ModbusConnectorSend <= listAddressForWriteValues.Count - 1 Then
                    Try
                        If _typeOfConnection = "Serial" Then
                            Dim connectRegisters(0) As Integer
                            ' On a little-endian machine, GetBytes gives the Integer's four bytes
                            ' low byte first, and only the low two are sent. For example, 300
                            ' (0x012C) gives {2C, 01, 00, 00}, which is framed as 01 2C.
                            Dim values() As Byte = BitConverter.GetBytes(listDifferenceWriteValues(ModbusConnectorSend))
                            sp.SendFc6(247, 0, listAddressForWriteValues(ModbusConnectorSend), values, connectRegisters)
                            ' A failed write (MODBUS reports it in modbusStatus) stops the send as a
                            ' failed TCP write does in WriteSingleRegisterWithoutShow.
                            If sp.modbusStatus <> ModbusStatu.com_ok_str Then
                                timerExOrIm.Stop()
                                withoutMovePanel.Visible = False
                                MessageBox.Show(Me, sp.modbusStatus, StringTable.GetString(3152), MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Exit Sub
                            End If
                            numberWrites = numberWrites + 1
                            labelDirectionMove(StringTable.GetString(30358))
                            ModbusConnectorSend = ModbusConnectorSend + 1
                        Else
                            Dim values() As Byte = BitConverter.GetBytes(listDifferenceWriteValues(ModbusConnectorSend))
                            WriteSingleRegisterWithoutShow(247, listAddressForWriteValues(ModbusConnectorSend), values)
                            numberWrites = numberWrites + 1
                            labelDirectionMove(StringTable.GetString(30358))
                            ModbusConnectorSend = ModbusConnectorSend + 1
                        End If
                    Catch ex As Exception
                    End Try
                Else
                    ' All queued writes are done: the timer stops and coil 31 is set.
                    timerExOrIm.Stop()
                    Dim disturb As Int32 = 1
                    Dim dist As Byte() = BitConverter.GetBytes(disturb)
                    ' Stored low byte first like the register values, so WriteSingleCoil puts FF
                    ' then 00 into the frame, which is the Modbus value for switching a coil on.
                    Dim buffer() As Byte = {&H0, &HFF}
                    Dim tempValue(1) As Byte

                    Try
                        If _typeOfConnection = "Serial" Then
                            Dim connectRegisters(0) As Integer
                            sp.SendFc5(247, 31, buffer, connectRegisters)
                        Else
                            ' After the coil write the TCP socket is closed and reopened; a
                            ' failure here is swallowed and the completion message still follows.
                            WriteSingleCoil(247, 31, buffer)
                            If IsDBNull(_master) Then
                            Else
                                _master.Close()
                            End If
                            Connect()
                        End If
                    Catch ex As Exception
                    End Try

                    movePanel.Location = New Point(500, 0)
                    withoutMovePanel.Visible = False
                    timerExOrIm.Stop()
                    MessageBox.Show(StringTable.GetString(30370), "", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    ' The buttons stay disabled after a completed send, and all four lists are
                    ' emptied.
                    numberWrites = 0
                    btnSend.Enabled = False
                    btnGet.Enabled = False
                    ChbWriteCalibrationValues.Enabled = False
                    listDataFormFile2.Clear()
                    listGetData.Clear()
                    listAddressForWriteValues.Clear()
                    listDifferenceWriteValues.Clear()

                End If

            End If
        Else
            ' With no differences, reports completion and resets the same way a finished send
            ' does.
            lblGatData.Text = StringTable.GetString(30390)
            movePanel.Location = New Point(500, 0)
            withoutMovePanel.Visible = False
            timerExOrIm.Stop()
            MessageBox.Show(StringTable.GetString(30370), "", MessageBoxButtons.OK, MessageBoxIcon.Information)

            numberWrites = 0
            btnSend.Enabled = False
            btnGet.Enabled = False
            ChbWriteCalibrationValues.Enabled = False
            listDataFormFile2.Clear()
            listGetData.Clear()
            listAddressForWriteValues.Clear()
            listDifferenceWriteValues.Clear()
        End If
    End Sub
#End Region
#Region "connect for send value"
    ''' <summary>
    ''' Sets the status label that getStartEndAddressInData checks; if IPAddress.Parse or Connect
    ''' throws, the label turns red instead.
    ''' </summary>
    Private Sub ConnectWithStatus()
        Try
            Connect()
            lbStatus.ForeColor = Color.Green
            lbStatus.Text = StringTable.GetString(3632)
        Catch ex As Exception
            lbStatus.ForeColor = Color.Red
            lbStatus.Text = StringTable.GetString(3674)
        End Try
    End Sub
#End Region
#Region "Modbus server"
    ''' <summary>
    ''' Uses the address captured when the form was created and the fixed port 502; a failed
    ''' connection throws to the caller.
    ''' </summary>
    Private Sub Connect()
        ' create a socket object and connect to the server;
        _master = New Sockets.Socket(Sockets.AddressFamily.InterNetwork, Sockets.SocketType.Stream, Sockets.ProtocolType.Tcp)
        ' 256-byte buffers, matching the receive array in Read.
        _master.ReceiveBufferSize = 256
        _master.SendBufferSize = 256
        Dim destEP As New IPEndPoint(IPAddress.Parse(_ipAddress), _port) ' IP address and port of server;
        _master.Connect(destEP)          ' conect to end point and port;
    End Sub

    ' close the socket;
    Private Sub Disconnect()
        If IsDBNull(_master) Then
        Else
            _master.Close()
        End If
    End Sub

    ' function: read data from modbus server;
    Private Function Read() As Byte()
        ' A single Receive call fills at most 256 bytes. The whole array is returned, so bytes
        ' beyond the reply stay 0 and callers read the reply at fixed offsets.
        Dim data(255) As Byte          ' recive data;
        Dim stream As Net.Sockets.NetworkStream = New Net.Sockets.NetworkStream(Me._master) ' network stream for read or write data;
        If stream.CanRead = True Then            ' If stream is available for read;
            Me._master.Receive(data, data.Length, Net.Sockets.SocketFlags.None)  ' read data into array;
        End If
        Return data                    ' return array with data;
    End Function

    ' function: send data to modbus server;
    Private Function Write(ByVal frame() As Byte) As Integer
        ' Callers ignore the returned byte count.
        Return Me._master.Send(frame, frame.Length, Net.Sockets.SocketFlags.None)
        ' send data to modbus server and return count bytes sended;
    End Function
#End Region
#Region "ReadHoldingRegister"
    Private Sub ReadHoldingRegistersWithoutShaw(ByVal slaveID As Byte, ByVal startAddress As UInt16, ByVal numOfPoints As UInt16, ByRef values() As Integer)

        ' function code (acording modbus protocol specification)                     ;
        Dim fc As Byte = &H3
        Dim transactionID As Byte = 1

        ' start address in server;
        Dim uStartAddress() As Byte = BitConverter.GetBytes(Convert.ToInt16(startAddress))

        Try
            Dim senddQuery(11) As Byte           ' field query (must send to server)      ;
            ' VB's / yields a Double that is rounded when stored in a Byte, so 1 / 256 ≈ 0.004
            ' becomes 0 and the transaction ID is sent as 00 01. The register count (at most 10
            ' here) is split the same way.
            senddQuery(0) = transactionID / 256    ' field transaction ID High          ;
            senddQuery(1) = transactionID Mod 256  ' field transaction ID Low           ;
            senddQuery(2) = 0                      ' field protocol ID High             ;
            senddQuery(3) = 0                      ' field protocol ID Low              ;
            senddQuery(4) = 0                      ' field length High                  ;
            ' The length 6 counts the bytes after it: slave ID, function code, and four bytes of
            ' address and count.
            senddQuery(5) = 6                      ' field length Low                   ;
            senddQuery(6) = slaveID                ' field slave ID                     ;
            senddQuery(7) = fc                     ' field function code                ;
            ' The address bytes come from a little-endian GetBytes, so index 1 is the high byte:
            ' 830 (0x033E) gives {3E, 03} and is sent as 03 3E. Convert.ToInt16 limits addresses
            ' to 32767.
            senddQuery(8) = uStartAddress(1)       ' field start address Hi             ;
            senddQuery(9) = uStartAddress(0)       ' field start address Lo             ;
            senddQuery(10) = numOfPoints / 256     ' field number of registers Hi       ;
            senddQuery(11) = numOfPoints Mod 256   ' field number of register Lo        ;
            Write(senddQuery)
            ' Waits 50 ms for the device to answer before the single Receive.
            Threading.Thread.Sleep(50)
            ' recive response and copy to readbuffer array;
            Dim readBuffer() As Byte = Read()

            If Microsoft.VisualBasic.IsDBNull(readBuffer) = True Then
                Exit Sub
            End If
            ' number bytes of data descr in field
            ' 'data bytes'                           ;
            Dim countOfDataBytes As Byte = readBuffer(8)
            ' frame of response must be have 9 bytes;
            ' as standard define (7 bytes header + 1 byte function code +
            ' 1 byte length data +    + count bytes of data);
            ' and function code in received data must be 3;
            If fc = readBuffer(7) Then
                ' copy data in separated array;
                Dim data(8 + countOfDataBytes) As Byte
                ' Reached only when the reply carries function code 3. Otherwise, for example on a
                ' Modbus exception reply (0x83), the read fails.
                Array.Copy(readBuffer, 0, data, 0, data.Length)
                ' every register consist of 2 bytes;
                ' The number of readed registers in num of bytes / 2;
                ' Every two bytes from received data consist information
                ' about one register value;
                ' Start from 9 element (index = 8).We go on by register
                ' values and combine in to one Short value,
                ' first byte must be shifted on 8;
                For i As Integer = 0 To ((data.Length - 8) \ 2) - 1
                    ' Each register is two bytes, high byte first, starting at index 9, so bytes
                    ' 03 3E become 830. The loop bound is ((9 + byte count) − 8) \ 2 − 1, so a
                    ' byte count of 20 gives i = 0 … 9, which is 10 registers.
                    values(i) = data(2 * i + 9)
                    ' and second byte added to first;
                    values(i) <<= 8
                    values(i) += data(2 * i + 10)
                Next
            Else
                ' A reply without function code 3 becomes an exception, so the Catch below handles
                ' it like a transport failure.
                Throw New InvalidOperationException()
            End If
        Catch ex As Exception
            ' display error message;
            timerExOrIm.Stop()
            ' Ends the run and unlocks the buttons, then rethrows so the caller skips its own
            ' follow-up steps, such as advancing startReg.
            withoutMovePanel.Visible = False
            btnGet.Enabled = True
            btnSend.Enabled = True
            ChbWriteCalibrationValues.Enabled = True
            MessageBox.Show(StringTable.GetString(30426), StringTable.GetString(30508), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Throw
        End Try

    End Sub
#End Region
#Region "WriteSingleRegister"
    Private Sub WriteSingleRegisterWithoutShow(ByVal slaveID As Byte, ByVal address As UInt16, ByVal value() As Byte)

        Try
            ' Same address layout as the read: the low two bytes from GetBytes are sent high byte
            ' first.
            Dim u_address() As Byte = BitConverter.GetBytes(Convert.ToInt16(address))
            Dim fc As Byte = &H6
            Dim send_query(11) As Byte               ' field query (must send to server)      ;
            ' The function code 6 is reused as the transaction ID, so the header starts 00 06.
            Dim tr_id As UInt16 = fc


            send_query(0) = tr_id / 256        ' field transaction ID High          ;
            send_query(1) = tr_id Mod 256      ' field transaction ID Low           ;
            send_query(2) = 0                  ' field protocol ID High             ;
            send_query(3) = 0                  ' field protocol ID Low              ;
            send_query(4) = 0                  ' field length High                  ;
            send_query(5) = 6                  ' field length Low                   ;

            send_query(6) = slaveID            ' field slave ID                     ;
            send_query(7) = fc                 ' field function code = 06           ;
            send_query(8) = u_address(1)       ' field start address Hi             ;
            send_query(9) = u_address(0)       ' field start address Lo             ;
            ' value holds the low byte at index 0 and the high byte at index 1, so the register
            ' value is sent high byte first.
            send_query(10) = value(1)
            send_query(11) = value(0)



            ' write query and wait received of response;

            Write(send_query)
            ' Waits 10 ms, then a single Receive takes the reply. Success is judged only by the
            ' absence of an exception, and the copied reply bytes are not examined.
            Threading.Thread.Sleep(10)
            ' recive response and copy to readbuffer array;
            Dim read_buffer() As Byte = Read()
            Dim d() As Byte = New Byte(11) {}

            ' copy received data from readBuffer array to d array;
            Array.Copy(read_buffer, 0, d, 0, d.Length)

        Catch ex As Exception
            ' display error message;
            timerExOrIm.Stop()
            withoutMovePanel.Visible = False
            ' Stops the write phase and reports the error, then rethrows so SendAndWriteValues
            ' does not count the register as written.
            MessageBox.Show(Me, ex.Message, StringTable.GetString(3152), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Throw
        End Try
    End Sub
#End Region

    Private Sub WriteSingleCoil(ByVal slaveID As Byte, ByVal startAddress As UInt16, ByVal values() As Byte)

        Try
            Dim u_address() As Byte = BitConverter.GetBytes(Convert.ToInt16(startAddress))

            Dim fc As Byte = &H5

            Dim send_query(11) As Byte           ' field query (must send to server)      ;
            ' Uses transaction ID 1 and the same header as the other frames; bytes 10 and 11 carry
            ' the coil value FF 00 from the buffer in SendAndWriteValues.
            Dim tr_id As UInt16 = 1
            send_query(0) = tr_id / 256        ' field transaction ID High          ;
            send_query(1) = tr_id Mod 256      ' field transaction ID Low           ;
            send_query(2) = 0                  ' field protocol ID High             ;
            send_query(3) = 0                  ' field protocol ID Low              ;
            send_query(4) = 0                  ' field length High                  ;
            send_query(5) = 6                  ' field length Low                   ;

            send_query(6) = slaveID            ' field slave ID                     ;
            send_query(7) = fc                 ' field function code                ;
            send_query(8) = u_address(1)       ' field start address Hi             ;
            send_query(9) = u_address(0)       ' field start address Lo             ;
            send_query(10) = values(1)
            send_query(11) = values(0)


            Write(send_query)

            ' wait recive data;
            Threading.Thread.Sleep(10)
            ' recive response and copy to readbuffer array;
            Dim read_buffer() As Byte = Read()
            Dim d() As Byte = New Byte(11) {}

            Array.Copy(read_buffer, 0, d, 0, d.Length)
            ' Stops timerForConnect once a reply has been received.
            timerForConnect.Stop()
        Catch ex As Exception
            ' display error message;
            timerExOrIm.Stop()
            ' Unlike the register methods, this does not rethrow, so SendAndWriteValues goes on to
            ' reconnect and report completion.
            MessageBox.Show(Me, ex.Message, StringTable.GetString(3152), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
