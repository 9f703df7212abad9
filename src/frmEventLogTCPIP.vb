' Reads a device's digital-input or analog-input event log over Modbus TCP or a serial line, saves
' it as a text file of one value per line, and shows saved files in a filterable grid, an analog
' grid and a line graph. A Get first reads the log header into jByteCountIn, fileIndex and abort.
' timerForScan then reads one record of 15 values per tick into DataToSaveDI until it holds
' jByteCountIn * 15 values, when the file is written and read straight back into the grid. On TCP
' each request is built in Packet1 through ResetPacket1, address1 and CreatePacket1 and sent on
' the socket opened at load; the serial path passes the same parameters to mb. Digital records
' fill dtDILogFiles, whose DefaultView carries the filter panel's row filter, while analog records
' fill pAIs and dgvAILog and feed the graph drawn on GraphBitmap.
Option Explicit On
Imports System.Net
Imports System.Net.Sockets
Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports System.Collections.ObjectModel

Imports MfgControl.AdvancedHMI.Drivers


Public Class frmEventLogTCPIP

    ''' <summary>
    ''' On the serial path every header and record read goes through this object, and ScanDI_Serial
    ''' and ReadEventLogFile judge each call by its modbusStatus text being "Ok".
    ''' </summary>
    Dim mb As SerialLine.MODBUS = New SerialLine.MODBUS
    ''' <summary>
    ''' Field initializers such as this one copy mainForm's port, IP address and connection type
    ''' once, when the form object is built, so later changes on mainForm are not seen here; the
    ''' closing handler hands this saved port name back to mainForm.
    ''' </summary>
    Dim rtuURLPort As String = mainForm.PortName
    ''' <summary>
    ''' Created by Connect at load, shared by Write and Read for every TCP request, and closed by
    ''' Disconnect when the form closes.
    ''' </summary>
    Dim s As Socket = Nothing 'for the Modbus TCP/IP Conections
    'For Modbus TCP/IP ================================================
    Dim IPAddr As String = mainForm.txtIP.Text
    ''' <summary>
    ''' Used with IPAddr by Connect; the closing handler instead re-initialises mainForm with the
    ''' port typed in mainForm.txtPort.
    ''' </summary>
    Dim PortNum As System.UInt16 = 502 ' Port:502, is well-know port number.
    'For Analog Graphing
    Dim GraphBitmap As Bitmap
    Dim GraphGraphics As Graphics
    Dim AlarmGraphBitmap As Bitmap
    Dim AlarmGraphGraphics As Graphics

    ''' <summary>
    ''' F and N are set from the file-number and record-length boxes when a Get starts, and the
    ''' scans pass them with every record request.
    ''' </summary>
    Dim F As Short
    Dim R As Short
    Dim N As Short
    Dim Count As Integer
    ''' <summary>
    ''' Passed as ResponsBufferCount with each record read: 25 on TCP, so SetReadLogFile allocates
    ''' 26 bytes and copies the 15 at offsets 11 to 25 into the record array; 21 on the serial line.
    ''' </summary>
    Dim IRecordNumber As Integer = 0

    ''' <summary>
    ''' Picks the header file number (1 for "DI", 2 for "AI") in the header readers and which scan
    ''' Timer_Tick runs.
    ''' </summary>
    Dim typegroupofFile As String = "DI"  'Type of the selected event log ("DI" or "AI")
    Dim typeConnect As String = mainForm.TypeOfConnection
    'Variables that store value to send in a text files
    'Event Log
    Dim DataToSaveDI As New List(Of String)          'Data for Digital Input from text file
    ''' <summary>
    ''' Digital and analog log files are both written to and read back from this folder; btnGetClick
    ''' creates it when it is missing.
    ''' </summary>
    Dim DirectoryDataAI As String = (Directory.GetCurrentDirectory & mainForm.KEPServerEX.FolderEventLogAI) 'Directory to save Data Text
    Dim DirectoryDataDI As String
    Dim fileFormatTXT As String = "_EVL.txt"                                     'File Format
    Dim thrReadEventLog As Thread                        'Thread to read file
    Dim thrScanEventlog As Thread                        'Thread to scan
    ''' <summary>
    ''' Holds 15 elements, one per value of a record, and is refilled in place by every record read.
    ''' </summary>
    Dim DIRecordData() As Integer = New Integer(14) {}
    Dim AIRecordData() As Integer = New Integer(14) {}
    ''' <summary>
    ''' Holds four 16-bit words from the header reply; words 1, 2 and 3 become jByteCountIn,
    ''' fileIndex and abort.
    ''' </summary>
    Dim HeaderLogFileValue() As Integer = New Integer(3) {}
    Dim listAIs As New List(Of Int32)       ' to store the selected analog inputs with possebly duplicate values. .. we will not add a same analog input twice to this.
    ''' <summary>
    ''' Typed Object, so calls on these collections are late bound and member names such as
    ''' iAINumber are resolved only at run time. pAIs holds every analog record of the loaded file;
    ''' pdisplay holds the tooltip points of the drawn graph.
    ''' </summary>
    Dim pAIs As Object = New Collection(Of structAI)
    Dim pDIs As Object = New Collection(Of structDI)
    Dim pdisplay As Object = New Collection(Of structDisplay)

    Public _Date As String     'Date used in the name of the text file
    Dim dataText As String 'convert data to text
    Dim filePath As String 'Location to Open or Get Text file

    ''' <summary>
    ''' Next record number of the first scan pass; it starts at header word 2 and runs up to
    ''' jByteCountIn.
    ''' </summary>
    Dim fileIndex As Long
    ''' <summary>
    ''' Header word 3; when it differs from jByteCountIn, a second pass reads records 1 up to this
    ''' value, counted by DInputIndex.
    ''' </summary>
    Dim abort As Long
    Dim jByteCountIn As Long   'Total number of record in Header
    Dim AInputIndex As Long = 1
    Dim RecordIndex As Long = 1
    Dim DInputIndex As Long = 1
    ''' <summary>
    ''' Counts scan ticks for the progress bar and the "Number of Data" text.
    ''' </summary>
    Dim ProgressIndex As Long = 0

    ''' <summary>
    ''' Zero-based dtDILogFiles row numbers of records whose valid flag is not 1, added by FillData.
    ''' </summary>
    Dim lstDI As New List(Of Int32)
    ''' <summary>
    ''' Backs dgvDILog; its DefaultView carries the row filter, and its columns are added at load in
    ''' the order that ComBoxDI's and SpeciolDataForColor's cell numbers assume.
    ''' </summary>
    Dim dtDILogFiles As New DataTable("DI")
    Dim DINumber As New List(Of String)

    ''' <summary>
    ''' Packet1 is the whole TCP frame and address1 its data part; ResetPacket1 empties both,
    ''' address1 is filled next, and CreatePacket1 appends it after the header.
    ''' </summary>
    Dim Packet1 As New List(Of Byte)   'Message sent to the RTU
    Dim address1 As New List(Of Byte)  'Data part of the message

    Dim ReadResponse() As Byte = New Byte() {}
    Dim srcF As Integer                      'Last file number requested
    Dim srcR As Integer                      'Last record number requested
    ''' <summary>
    ''' Written into every frame by CreatePacket1 and CreatePacket2; 20 is the Modbus
    ''' read-file-record function code.
    ''' </summary>
    Dim ReadFileFunction As Integer = 20     'Function code sent in the request
    Dim SlaveAddress As Integer = 247

    Dim TransactionIdentifier() As Byte = New Byte(1) {}
    Dim ReadStatusTCPIP As String
    Dim Value() As Byte = New Byte(25) {}
    Dim bindingSource As New BindingSource

    'Structure for Analog Input
    Public Structure structAI
        Public iAINumber As UInt16
        Public iStatus As UInt16
        Public iValue As UInt16
        Public iYear As UInt16
        Public iMonth As UInt16
        Public iDay As UInt16
        Public iHour As UInt16
        Public iMinute As UInt16
        ''' <summary>
        ''' A Double because the seconds word is divided by 1000, keeping milliseconds, so a word of
        ''' 12345 becomes 12.345.
        ''' </summary>
        Public iSecond As Double
    End Structure

    'Structure For Digital input
    Public Structure structDI
        Public iDINumber As UInt16
        ''' <summary>
        ''' Holds bit 7 of the status byte as 0 or 1, or, for type 4 records, one of 10, 11, 12 or
        ''' 100 decoded from bits 6 and 7, which FillData turns into text.
        ''' </summary>
        Public iState As UInt16
        Public iStatus As UInt16
        Public iYear As UInt16
        Public iMonth As UInt16
        Public iDay As UInt16
        Public iHour As UInt16
        Public iMinute As UInt16
        Public iSecond As Double
        Public iType As UInt16
        Public iDescription As UInt16
        Public iForDouble As UInt16
        Public iValidOInvalid As UInt16

    End Structure

    'Structure for a point shown in the graph
    Public Structure structDisplay
        ''' <summary>
        ''' Pixel position of one graph point plus the text its tooltip shows; pnlGraphMouseClick
        ''' tests clicks against iX and iY.
        ''' </summary>
        Public iX As Int32
        Public iY As Int32
        Public strValue As String
    End Structure

    ''' <summary>
    ''' Form_Load 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmEventLogFormTCPIP_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Splash.timer = 0
        ' The combo starts with no selection, so setting index 0 raises SelectedIndexChanged and
        ' SelectEventLog(1) sets up the digital log before the connection is opened.
        cmbEventLog.SelectedIndex = 0
        If typeConnect = "Serial" Then
            Try
                ' The serial branch calls mainForm's initialiser with an empty port name and then
                ' opens rtuURLPort on mb; the closing handler calls the initialiser again with
                ' rtuURLPort.
                mainForm.ModbusRtuComInti("", Convert.ToInt32(mainForm.cmbBaudRate.Text), mainForm.setParity(mainForm.cmbParity.Text), mainForm.setStopBits(mainForm.cmbStopBits.Text), Convert.ToInt32(mainForm.cmbDatabits.Text), 247)
                ConnectSerial()
                ' The bitmap is made after the connection calls, so if a call before it throws,
                ' GraphBitmap stays Nothing and the click handler's Nothing check skips the graph.
                GraphBitmap = New Bitmap(pnlGraph.Width, pnlGraph.Height) 'Graph bitmap the same size of pnlGraph
                GraphGraphics = Graphics.FromImage(GraphBitmap) 'Initialize Graph graphics area
            Catch ex As Exception
                MessageBox.Show(Me, ex.Message, "Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            'Scan TCP/IP------------------------------------------------------------------
            Try
                ' Mirrors the serial branch with mainForm's TCP initialiser; ConnecTCPIP reports a
                ' failed connect in lblStatus instead of throwing.
                mainForm.ModbusTCP_IPInti(502, "", 247)
                ConnecTCPIP()
                GraphBitmap = New Bitmap(pnlGraph.Width, pnlGraph.Height) 'Graph bitmap the same size of pnlGraph
                GraphGraphics = Graphics.FromImage(GraphBitmap) 'Initialize Graph graphics area
            Catch ex As Exception
                MessageBox.Show(Me, ex.Message, "Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

        ' Column order matters: ComBoxDI reads cells 1, 2, 5, 6 and 7 and SpeciolDataForColor
        ' reads cell 2 by position.
        dtDILogFiles.Columns.Add("No", GetType(String))
        dtDILogFiles.Columns.Add("Point No", GetType(String))
        dtDILogFiles.Columns.Add("Type", GetType(String))
        dtDILogFiles.Columns.Add("Time", GetType(String))
        dtDILogFiles.Columns.Add("Date", GetType(String))
        dtDILogFiles.Columns.Add("State", GetType(String))
        dtDILogFiles.Columns.Add("Status", GetType(String))
        dtDILogFiles.Columns.Add("Description", GetType(String))

        dgvDILog.DataSource = dtDILogFiles
        NumberOfData.Text = "Number of Data:0" 'Update Status Bar
        dgvDILog.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        dgvAILog.SelectionMode = DataGridViewSelectionMode.FullRowSelect
    End Sub

    ''' <summary>
    ''' Disconnect Form any connection
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmEventLogFormTCPIPClosind(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Splash.timer = 0
        ' Stops any scan in progress before the connection is closed.
        timerForScan.Stop()
        If typeConnect = "Serial" Then
            Try
                ' Both branches swallow any error, so the form closes whatever the port or socket
                ' does.
                mb.Close()
                mainForm.ModbusRtuComInti(rtuURLPort, Convert.ToInt32(mainForm.cmbBaudRate.Text), mainForm.setParity(mainForm.cmbParity.Text), mainForm.setStopBits(mainForm.cmbStopBits.Text), Convert.ToInt32(mainForm.cmbDatabits.Text), 247)
            Catch ex As Exception
            End Try
        Else
            Try
                Disconnect()
                mainForm.ModbusTCP_IPInti(Convert.ToInt32(mainForm.txtPort.Text), mainForm.txtIP.Text, 247)
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Select Change Event will Select type of file
    ''' </summary>
    ''' <param name="sender">cmbEventLog</param>
    ''' <param name="e">SelectionChange</param>
    ''' <remarks></remarks>
    Private Sub CmbEventLogSelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbEventLog.SelectedIndexChanged
        Dim SelectedNo As Int32
        If cmbEventLog.SelectedIndex > -1 Then
            ' The combo index counts from 0 while SelectEventLog numbers its cases from 1, so
            ' index 0 selects the digital log and 1 the analog log; -1, no selection, is ignored.
            SelectedNo = cmbEventLog.SelectedIndex
            SelectedNo += 1
            SelectEventLog(SelectedNo)
        End If
    End Sub

    ''' <summary>
    ''' Sets the group, the response size and the request boxes for the chosen log. The digital log
    ''' enables Get and file opening; the analog log disables both buttons and shows its grid.
    ''' Numbers other than 1 and 2 change nothing.
    ''' </summary>
    Private Sub SelectEventLog(ByVal iSelect As Integer)
        ' select logfile
        Select Case iSelect
            ' Digital Input-------------------------------------------------------------------
            Case 1 ' Digital Input
                typegroupofFile = "DI"
                If typeConnect = "Serial" Then IRecordNumber = 21 Else IRecordNumber = 25
                btnGet.Enabled = True
                btnFileDialog.Enabled = True
                TabControl.SelectedTab = TabPage1 'To Show DataGrid
                txtFileNumber.Text = 1
                txtRecordNumber.Text = 1
                txtRecoedLenght.Text = 18

            Case 2 ' Analog input------------------------------------------------------------------
                typegroupofFile = "AI"
                If typeConnect = "Serial" Then IRecordNumber = 21 Else IRecordNumber = 25
                TabControl.SelectedTab = TabPage2 'To Show DataGrid
                btnGet.Enabled = False
                btnFileDialog.Enabled = False

                txtFileNumber.Text = 2
                txtRecordNumber.Text = 1
                txtRecoedLenght.Text = 18
                panlDataGrid.Visible = True
                panlAIGraph.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Button Click Even will read Event logfile from PLC 
    ''' </summary>
    ''' <param name="sender">btnGet</param>
    ''' <param name="e">click</param>
    ''' <remarks></remarks>
    Private Sub btnGetClick(sender As Object, e As EventArgs) Handles btnGet.Click
        ' Resets the scan state, reads the header of the chosen log and starts timerForScan only
        ' when the header reports a non-zero jByteCountIn. ControlPanel and panlOpenDialog stay
        ' disabled while a Get runs; the failure paths here, the scans' Catch blocks and the file
        ' writers enable them again.
        Splash.timer = 0
        'Initial Text File
        Dim sDate As String = DateTime.Now.ToString("dd-MM-yyyy")
        _Date = sDate 'For Save Text File
        fileIndex = 0
        abort = 0
        jByteCountIn = 0
        ProgressIndex = 0
        RecordIndex = 1
        DInputIndex = 1
        pDIs.Clear()
        pAIs.Clear()
        'Tranfer Data after Generate to Text File is done
        DataToSaveDI.Clear()
        ' The maximum is 0 here until the header reader sets it to jByteCountIn.
        ToolStripProgressBar.Maximum = jByteCountIn
        ToolStripProgressBar.Value = 0
        ToolStripProgressBar.Visible = True
        ControlPanel.Enabled = False
        panlOpenDialog.Enabled = False
        If typeConnect = "Serial" Then
            ' ReadEventLogFile returns False only when the header read throws; otherwise
            ' jByteCountIn, still 0 after a failed header, decides between starting the scan and
            ' the warning.
            If ReadEventLogFile() Then
                If jByteCountIn <> 0 Then
                    lstDI.Clear()
                    If Not Directory.Exists(DirectoryDataAI) Then CreateFolder(DirectoryDataAI)
                    imgConnect.Image = App.Images.ImageResources.Connect
                    F = Convert.ToInt16(txtFileNumber.Text)
                    R = Convert.ToInt16(txtRecordNumber.Text)
                    N = Convert.ToInt16(txtRecoedLenght.Text)
                    ' Each tick calls Timer_Tick, which reads one record, so the whole log takes
                    ' about jByteCountIn ticks.
                    timerForScan.Start()
                Else
                    ControlPanel.Enabled = True
                    panlOpenDialog.Enabled = True
                    timerForScan.Stop()
                    MessageBox.Show("Total Bytes Empty ", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If

            Else
                ToolStripProgressBar.Visible = False
                ControlPanel.Enabled = True
                panlOpenDialog.Enabled = True
                MessageBox.Show("ERROR: Read Status Not OK", "Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Else
            ' A failed TCP header read shows the header reader's own message, returns True and
            ' leaves jByteCountIn 0, so the "Total Bytes Empty" warning follows as well.
            If ReadEventLogFileTCPIP() Then
                If jByteCountIn <> 0 Then
                    If Not Directory.Exists(DirectoryDataAI) Then CreateFolder(DirectoryDataAI)
                    imgConnect.Image = App.Images.ImageResources.Connect
                    F = Convert.ToInt16(txtFileNumber.Text)
                    R = Convert.ToInt16(txtRecordNumber.Text)
                    N = Convert.ToInt16(txtRecoedLenght.Text)
                    timerForScan.Start()
                Else
                    ControlPanel.Enabled = True
                    panlOpenDialog.Enabled = True
                    timerForScan.Stop()
                    MessageBox.Show("Total Bytes Empty ", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Else
                ToolStripProgressBar.Visible = False
                ControlPanel.Enabled = True
                panlOpenDialog.Enabled = True
                MessageBox.Show("ERROR: Read Status Not OK", "Message", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub
    ''' <summary>
    ''' A cancelled dialog leaves FileName empty, so nothing is loaded. A path containing "AI"
    ''' anywhere, folder or file name, compared case-sensitively, is parsed as an analog log; any
    ''' other file is parsed as a digital log in the reversed layout GeneratTextFaileDI writes.
    ''' </summary>
    Private Sub OpenFileClick(sender As Object, e As EventArgs) Handles btnFileDialog.Click
        Splash.timer = 0
        listAIs.Clear()
        Dim ofdFileDialog As New OpenFileDialog
        ofdFileDialog.Title = "Select Text File"
        ofdFileDialog.Multiselect = False
        ofdFileDialog.Filter = "Excel Files (*.txt)|*.txt|All Files (*.*)|*.*"
        ofdFileDialog.ShowDialog()
        txtLocation.Text = ofdFileDialog.FileName

        If txtLocation.Text.Length > 0 Then
            If ofdFileDialog.FileName.Contains("AI") Then
                TabControl.SelectedIndex = 1
                panlDataGrid.Visible = True
                panlAIGraph.Visible = False
                pDIs.Clear()
                pAIs.Clear()
                ReadfileAIs(ofdFileDialog.FileName)
            Else
                lstDI.Clear()
                TabControl.SelectedIndex = 0
                pDIs.Clear()
                pAIs.Clear()
                ReadFile(ofdFileDialog.FileName) 'Read TExt File
                picFilter.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Open Serial port Com 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ConnectSerial()
        ' An empty saved port name shows a message and leaves mb unopened, with lblStatus keeping
        ' its previous text.
        If rtuURLPort = "" Then
            MessageBox.Show("Not Select Com Port")
            Exit Sub
        End If
        mb.Open(rtuURLPort, Convert.ToInt32(mainForm.cmbBaudRate.Text), Convert.ToInt32(mainForm.cmbDatabits.Text), mainForm.setParity(mainForm.cmbParity.Text), mainForm.setStopBits(mainForm.cmbStopBits.Text))
        ' Opening is judged by the status text "open", while reads through mb are judged by "Ok".
        If mb.modbusStatus = "open" Then
            lblStatus.Text = "Ok"
        Else
            lblStatus.Text = "Can Not Start"
        End If
    End Sub

    ''' <summary>
    ''' Acquire Connection TCP/IP
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ConnecTCPIP()
        ' Any connect failure, including an IPAddr that IPAddress.Parse rejects, is caught here
        ' and only shown as "Can Not Start".
        Try
            Connect() 'Start Modbus TCP/IP
            lblStatus.Text = "Ok"
        Catch ex As Exception
            lblStatus.Text = "Can Not Start"
        End Try
    End Sub

    Private Sub Connect()
        ' The one-second timeouts make a silent device raise a SocketException from Send or
        ' Receive instead of blocking; the 256-byte receive buffer matches Read's buffer size.
        s = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
        ' set the receive and send buffer size 
        s.ReceiveBufferSize = 256
        s.SendBufferSize = 256
        Dim endPoint As New IPEndPoint(IPAddress.Parse(IPAddr), PortNum)
        s.ReceiveTimeout = 1000
        s.SendTimeout = 1000

        ' Blocks until connected; a refused or unreachable device throws, which ConnecTCPIP
        ' catches.
        s.Connect(endPoint)
    End Sub
    'Method to close connect if have connection (TCPIP) ==================================================
    Private Sub Disconnect()
        If Not IsDBNull(s) Then
            s.Close()
        End If
    End Sub

    ''' <summary>
    ''' Read Digital Input
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ScanDI_TCP()
        ' Reads one record per call in two passes: records fileIndex to jByteCountIn, then, when
        ' abort differs from jByteCountIn, records 1 to abort. With jByteCountIn 10, fileIndex 7
        ' and abort 6 it reads 7, 8, 9, 10 and then 1 to 6, which makes 150 values, equal to 10 *
        ' 15, so the file is written on the tick that reads record 6.
        Try
            If fileIndex <= jByteCountIn Then
                SetReadLogFile(F, fileIndex, N, IRecordNumber, DIRecordData)
                'format data to text file
                If ReadStatusTCPIP = "Ok" Then
                    For i As Integer = 0 To DIRecordData.Length - 1
                        Dim sData As String = DIRecordData(i).ToString()
                        DataToSaveDI.Add(sData)
                    Next
                End If
                fileIndex += 1
            ElseIf jByteCountIn <> abort Then
                If DInputIndex <= abort Then
                    SetReadLogFile(F, DInputIndex, N, IRecordNumber, DIRecordData)
                    'format data to text file
                    If ReadStatusTCPIP = "Ok" Then
                        For i As Integer = 0 To DIRecordData.Length - 1
                            Dim sData As String = DIRecordData(i).ToString()
                            DataToSaveDI.Add(sData)
                        Next
                    End If
                    DInputIndex += 1
                Else

                    ' Reached once both passes are used up; the count check below then sees no new
                    ' values, so a log whose passes yield fewer than jByteCountIn records stops
                    ' without writing a file.
                    timerForScan.Stop()
                End If
            Else
                timerForScan.Stop()
            End If

            progBar(ProgressIndex)
            ProgressIndex += 1

            ' Completion is judged by the number of values held, not by which pass is running.
            If DataToSaveDI.Count = jByteCountIn * 15 Then

                timerForScan.Stop()

                ' The file name is the combo text, the dd-MM-yyyy date and _EVL.txt. A second Get
                ' on the same day writes the file anew.
                GeneratTextFaileDI(DirectoryDataAI, cmbEventLog.Text & "_" & _Date & fileFormatTXT)
                TabControl.SelectedIndex = 0
                ' The written file is read straight back through ReadFile, which reverses each
                ' group of 15 lines again, so the grid shows the records just saved.
                ReadFile(DirectoryDataAI & "\" & cmbEventLog.Text & "_" & _Date & fileFormatTXT)

            End If

        Catch
            ' Any error ends the Get: the timer stops, the status becomes "Read Error" and the
            ' controls are enabled again; values already in DataToSaveDI stay until the next Get
            ' clears them.
            timerForScan.Stop()

            ReadStatusTCPIP = "Read Error"

            'Update Status Bar
            ToolStripProgressBar.Value = 0
            imgConnect.Image = App.Images.ImageResources.BitmapResource10()
            ToolStripProgressBar.Visible = False
            ControlPanel.Enabled = True
            panlOpenDialog.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' Read Digital Input
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ScanDI_Serial()
        Try
            ' Same two-pass order as ScanDI_TCP, but the request goes through the MODBUS driver
            ' and the result is judged by its modbusStatus: a failed read ends the Get in the Catch,
            ' as a failed receive does in ScanDI_TCP.
            If fileIndex <= jByteCountIn Then
                mb.SetReadLogFile(F, fileIndex, N, IRecordNumber, DIRecordData)
                'format data to text file
                If mb.modbusStatus = "Ok" Then
                    For i As Integer = 0 To DIRecordData.Length - 1
                        Dim sData As String = DIRecordData(i).ToString()
                        DataToSaveDI.Add(sData)
                    Next
                Else
                    ' The driver's status text becomes the exception message, but the Catch below
                    ' takes no exception variable and so discards it.
                    Throw New IOException(mb.modbusStatus)
                End If
                fileIndex += 1
            ElseIf jByteCountIn <> abort Then
                If DInputIndex <= abort Then
                    mb.SetReadLogFile(F, DInputIndex, N, IRecordNumber, DIRecordData)
                    'format data to text file
                    If mb.modbusStatus = "Ok" Then
                        For i As Integer = 0 To DIRecordData.Length - 1
                            Dim sData As String = DIRecordData(i).ToString()
                            DataToSaveDI.Add(sData)
                        Next
                    Else
                        Throw New IOException(mb.modbusStatus)
                    End If
                    DInputIndex += 1
                Else

                    timerForScan.Stop()
                End If
            Else
                timerForScan.Stop()
            End If

            progBar(ProgressIndex)
            ProgressIndex += 1

            If DataToSaveDI.Count = jByteCountIn * 15 Then

                timerForScan.Stop()

                GeneratTextFaileDI(DirectoryDataAI, cmbEventLog.Text & "_" & _Date & fileFormatTXT)
                TabControl.SelectedIndex = 0
                ReadFile(DirectoryDataAI & "\" & cmbEventLog.Text & "_" & _Date & fileFormatTXT)

            End If

        Catch
            timerForScan.Stop()

            ReadStatusTCPIP = "Read Error"

            'Update Status Bar
            ToolStripProgressBar.Value = 0
            imgConnect.Image = App.Images.ImageResources.BitmapResource10()
            ToolStripProgressBar.Visible = False
            ControlPanel.Enabled = True
            panlOpenDialog.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' Read Analog Input
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ScanAI_TCP()
        Dim dt As String

        ' Reads analog records in the same two passes as ScanDI_TCP, but begins the second pass
        ' without comparing abort to jByteCountIn, and moves AInputIndex on to drive the progress
        ' bar.
        Try
            If fileIndex <= jByteCountIn Then
                SetReadLogFile(F, fileIndex, N, IRecordNumber, AIRecordData)
                If ReadStatusTCPIP = "Ok" Then
                    For i As Integer = 0 To AIRecordData.Length - 1
                        dt = AIRecordData(i).ToString()
                        DataToSaveDI.Add(dt)
                    Next
                End If
                progBar(AInputIndex)
                AInputIndex = AInputIndex + 1
                fileIndex = fileIndex + 1
            Else
                If DInputIndex <= abort Then
                    SetReadLogFile(F, DInputIndex, N, IRecordNumber, AIRecordData)
                    'format data to text file
                    If ReadStatusTCPIP = "Ok" Then
                        For i As Integer = 0 To AIRecordData.Length - 1
                            dt = AIRecordData(i).ToString()
                            DataToSaveDI.Add(dt)
                        Next
                    End If
                    DInputIndex = DInputIndex + 1
                    AInputIndex = AInputIndex + 1
                    progBar(AInputIndex)

                Else
                    progBar(20)
                    timerForScan.Stop()
                End If
            End If

            If DataToSaveDI.Count = jByteCountIn * 15 Then

                timerForScan.Stop()

                ' Analog values are written in read order and ReadfileAIs reads them back in the
                ' same order, unlike the reversed digital layout.
                GeneratTextFaileAI(DirectoryDataAI, cmbEventLog.Text & "_" & _Date & fileFormatTXT)
                TabControl.SelectedIndex = 0
                ReadfileAIs(DirectoryDataAI & "\" & cmbEventLog.Text & "_" & _Date & fileFormatTXT)

            End If

        Catch
            'Update Status Bar
            ToolStripProgressBar.Value = 0
            imgConnect.Image = App.Images.ImageResources.BitmapResource10()
            ToolStripProgressBar.Visible = False
            ControlPanel.Enabled = True
            panlOpenDialog.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Generator Text File AI (Even Log)
    ''' </summary>
    ''' <param name="Path">Directory</param>
    ''' <param name="Name">File Name</param>
    ''' <remarks></remarks>
    Public Sub GeneratTextFaileAI(ByVal Path As String, ByVal Name As String)
        'Generate text file

        'Writing Data to File
        Dim fWriter As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path & "\" & Name, False)

        ' The writer was opened with append False, so a file of the same name is overwritten, one
        ' value per line, before the progress bar is reset and the controls are enabled again.
        For i As Integer = 0 To DataToSaveDI.Count - 1
            fWriter.WriteLine(DataToSaveDI(i))
        Next

        'Close file 
        fWriter.Close()
        MessageBox.Show("Data Transfered Completed")
        ToolStripProgressBar.Value = 0
        ToolStripProgressBar.Visible = False
        ControlPanel.Enabled = True
        panlOpenDialog.Enabled = True

        imgConnect.Image = App.Images.ImageResources.BitmapResource10()
    End Sub

    ''' <summary>
    ''' Generator Text File DI (Even Log)
    ''' </summary>
    ''' <param name="Path">Directory</param>
    ''' <param name="Name">File Name</param>
    ''' <remarks></remarks>
    Public Sub GeneratTextFaileDI(ByVal Path As String, ByVal Name As String)
        'Generate text file

        'Writing Data to File
        Dim fWriter As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path & "\" & Name, False)

        ' Writes the values last to first, so the last record read comes first and each record's
        ' 15 values appear reversed: records A and B give B14 to B0, then A14 to A0. ReadFile
        ' undoes the reversal inside each record.
        For i As Integer = DataToSaveDI.Count - 1 To 0 Step -1
            fWriter.WriteLine(DataToSaveDI(i))
        Next

        'Close file 
        fWriter.Close()
        MessageBox.Show("Data Transfered Completed")

        'Update Status Bar
        ToolStripProgressBar.Value = 0
        ToolStripProgressBar.Visible = False
        ControlPanel.Enabled = True
        panlOpenDialog.Enabled = True
        imgConnect.Image = App.Images.ImageResources.BitmapResource10()
    End Sub

    Public Sub CreateFolder(ByVal path As String)
        ' CreateDirectory also makes missing parent folders and does nothing when the folder
        ' already exists.
        Directory.CreateDirectory(path)
    End Sub

    ''' <summary>
    ''' for Progress Bar
    ''' </summary>
    ''' <param name="value"></param>
    ''' <remarks></remarks>
    Public Sub progBar(ByRef value As Int32)
        ' Value must lie between the bar's Minimum and Maximum, so a value past jByteCountIn
        ' throws ArgumentOutOfRangeException, which the calling scan's Catch turns into an ended
        ' Get.
        ToolStripProgressBar.Value = value
        ' Shows the tick number counted from 1, a dot and the record total, so the fourth tick of
        ' a ten-record log shows "Number of Data:4.10".
        NumberOfData.Text = "Number of Data:" & (ProgressIndex + 1).ToString() & "." & jByteCountIn
    End Sub

    ''' <summary>
    ''' Rebuilds dtDILogFiles from a digital log file of 15 lines per record, then rebinds the grid,
    ''' colours output rows and refills the filter combo boxes. Any error, such as a missing file,
    ''' is swallowed and leaves the grid unbound.
    ''' </summary>
    Private Sub ReadFile(ByVal fName As String)
        Try
            ' Unbinding first lets Rows.Clear run, since the rows of a data-bound grid can't be
            ' cleared directly.
            dgvDILog.DataSource = Nothing
            dgvDILog.Rows.Clear()
            dtDILogFiles.Clear()

            Dim sReader As StreamReader = New StreamReader(fName)

            While Not (sReader.EndOfStream)
                Dim dataRead As String() = New String(14) {}
                ' Lines are stored from index 14 down to 0, undoing the reversed order in which
                ' GeneratTextFaileDI wrote each record.
                For i As Integer = dataRead.Length - 1 To 0 Step -1
                    dataRead(i) = sReader.ReadLine()
                Next
                dtbReadFile(dataRead)
            End While

            'Close StreamReader
            sReader.Close()

            dgvDILog.DataSource = dtDILogFiles

            'For Color
            SpeciolDataForColor()

            'Update Data Status
            NumberOfData.Text = "Number of Data:" & dgvDILog.Rows.Count.ToString()

            'Create ComBo Box
            ComBoxDI(1, cmbPointNo)
            ComBoxDI(2, cmbType)
            ComBoxDI(5, cmbState)
            ComBoxDI(6, cmbStatus)
            ComBoxDI(7, cmbDescription)

            picFilter.Enabled = True

        Catch
        End Try

    End Sub

    Private Sub dtbReadFile(ByVal s As String())
        Dim eAlarm As New structDI
        ' Decodes one digital record from its 15 text values and passes it to FillData; a value
        ' that fails to convert drops the whole record without a message.
        Try
            eAlarm.iDINumber = Convert.ToUInt16(s(0))

            ' Status byte: bit 7 gives iState and bit 0 gives iStatus; for type 4 records bits 6
            ' and 7 are decoded again below.
            Dim meg As Byte = Convert.ToByte(s(1))

            Dim y2 As Boolean = (meg And &H80) <> 0
            If y2 Then
                eAlarm.iState = 1
            Else
                eAlarm.iState = 0
            End If

            Dim y1 As Boolean = (meg And &H1) <> 0
            If y1 Then
                eAlarm.iStatus = 1
            Else
                eAlarm.iStatus = 0
            End If

            Dim iSe, iSe1, iMi, iMi1 As String

            ' Two bytes are joined as two-digit hex and parsed base 16, forming a big-endian word;
            ' dividing by 1000 keeps milliseconds, so bytes 117 and 48 give "7530", 30000 and 30
            ' seconds.
            iSe = CType(DataTypeConversion(Convert.ToByte(s(2))), String)
            iSe1 = CType(DataTypeConversion(Convert.ToByte(s(3))), String)

            eAlarm.iSecond = Convert.ToUInt16(iSe & iSe1, 16) / 10 / 100
            eAlarm.iMinute = Convert.ToUInt16(s(4))
            eAlarm.iHour = Convert.ToUInt16(s(5))
            eAlarm.iDay = Convert.ToUInt16(s(6))
            ' Day comes from value 6 and month from value 8.
            eAlarm.iMonth = Convert.ToUInt16(s(8))

            iMi = CType(DataTypeConversion(Convert.ToByte(s(9))), String)
            iMi1 = CType(DataTypeConversion(Convert.ToByte(s(10))), String)

            ' Same hex joining for the year word, so bytes 1 and 2 give "0102", which is 258.
            eAlarm.iYear = Convert.ToUInt16(iMi & iMi1, 16)

            Dim mi As Byte = Convert.ToByte(s(10))
            Dim iForDoubles As String = CType(DataTypeConversion(mi), String)

            ' These three fields pass through two-digit hex text, read back base 16 like the year.
            eAlarm.iValidOInvalid = Convert.ToUInt16(DataTypeConversion(Convert.ToByte(s(12))), 16)
            eAlarm.iType = Convert.ToUInt16(DataTypeConversion(Convert.ToByte(s(13))), 16)

            ' For type 4 the two top bits replace the 0 or 1 state: &HC0 gives 11, &H80 gives 10,
            ' &H40 gives 12 and neither bit gives 100, which FillData shows as On High, On Low, On
            ' Normal and Open.
            If eAlarm.iType = 4 Then

                Select Case meg And &HC0
                    Case &HC0
                        eAlarm.iState = 11
                    Case &H80
                        eAlarm.iState = 10
                    Case &H40
                        eAlarm.iState = 12
                    Case 0
                        eAlarm.iState = 100
                End Select
            End If

            eAlarm.iDescription = Convert.ToUInt16(DataTypeConversion(Convert.ToByte(s(14))), 16)

            FillData(eAlarm)


        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Add one digital input record to the data table
    ''' </summary>
    ''' <param name="sValues"></param>
    ''' <remarks></remarks>
    Private Sub FillData(ByVal sValues As structDI)

        ' Turns one decoded record into a row of eight texts in dtDILogFiles' column order. The
        ' "No" cell is Rows.Count + 1, so numbering starts again at 1 after the table is cleared.
        Dim Day As String = ""
        Dim _PointNo As String = ""
        Dim _State As String = ""
        Dim _Secound As String = ""
        Dim Alarm() As String

        'For Type
        Select Case sValues.iType
            ' Type codes other than 3 to 6 leave the Type cell empty.
            Case 3
                _PointNo = "AI"
            Case 4
                _PointNo = "DI"
            Case 5
                _PointNo = "AO"
            Case 6
                _PointNo = "DO"
        End Select


        'For description
        If sValues.iDescription = 10 Then
            ' Descriptions 10 to 14 get text; any other number is shown as the number itself.
            Day = "New Alarm"
        ElseIf sValues.iDescription = 11 Then
            Day = "Return To Normal"
        ElseIf sValues.iDescription = 12 Then
            Day = "Acknowledge"
        ElseIf sValues.iDescription = 13 Then
            Day = "Out Of Service"
        ElseIf sValues.iDescription = 14 Then
            Day = "Restart After Power Failure"
        Else
            Day = sValues.iDescription.ToString()

        End If

        'For the state of a digital input
        If sValues.iType = 4 Then
            ' A type 4 state outside 10, 11, 12 and 100 leaves the cell empty; other types show
            ' the raw number.
            Select Case sValues.iState
                Case 11
                    _State = "On High"
                Case 10
                    _State = "On Low"
                Case 12
                    _State = "On Normal"
                Case 100
                    _State = "Open"
            End Select
        Else
            _State = sValues.iState.ToString()
        End If

        'For the seconds
        If sValues.iSecond.ToString().Length = 6 Then
            _Secound = sValues.iSecond.ToString()
        Else
            ' Single-digit whole seconds are padded, so 5.25 becomes 05.25 and 30 becomes 30.0. A
            ' six-character value such as 12.345 is kept as is.
            Dim arrSec As String() = sValues.iSecond.ToString("0.0#", CultureInfo.InvariantCulture).Split(New Char() {"."c})
            Dim _Second As String = ""
            Dim decimalSec As String = arrSec(1)
            If arrSec(0).Length = 2 Then
                _Second = arrSec(0)
            Else
                _Second = "0" & arrSec(0)
            End If

            _Secound = _Second & "." & decimalSec
        End If

        Alarm = New String() {(dtDILogFiles.Rows.Count + 1).ToString, sValues.iDINumber.ToString, _PointNo, (If(sValues.iHour.ToString().Length = 2, sValues.iHour.ToString(), "0" & sValues.iHour.ToString())) _
                              & "." & (If(sValues.iMinute.ToString().Length = 2, sValues.iMinute.ToString(), "0" & sValues.iMinute.ToString())) & "." & _Secound, sValues.iMonth.ToString() _
                              & "/" & sValues.iDay.ToString() & "/" & sValues.iYear.ToString(), _State, If(sValues.iStatus = 0, "New", "Updated"), Day}

        dtDILogFiles.Rows.Add(Alarm)

        'For Filter
        If sValues.iValidOInvalid <> 1 Then
            ' The stored index is zero-based, one less than the row's "No" cell.
            Dim _AlarmRow As Integer = dtDILogFiles.Rows.Count - 1
            lstDI.Add(_AlarmRow)
        End If
    End Sub

    ''' <summary>
    ''' Highlight the rows of the outputs
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SpeciolDataForColor()
        ' Colours rows whose Type cell is AO or DO; it runs again after each rebind and filter
        ' because rebinding builds new rows with the default style.
        For Each row As DataGridViewRow In dgvDILog.Rows
            If row.Cells(2).Value = "AO" Or row.Cells(2).Value = "DO" Then
                row.DefaultCellStyle.BackColor = Color.LightGreen
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fill a filter combo box with the distinct values of a column
    ''' </summary>
    ''' <param name="sValues"></param>
    ''' <param name="ComBo"></param>
    ''' <remarks></remarks>
    Private Sub ComBoxDI(ByVal sValues As Integer, ByVal ComBo As ComboBox)
        ' Fills ComBo with an empty first item, which removes that column from the filter,
        ' followed by each distinct text of the given column among the rows the grid shows now.
        ComBo.Items.Clear()
        Dim lstAll As New List(Of String)

        lstAll.Clear()
        For Each row As DataGridViewRow In dgvDILog.Rows
            lstAll.Add(row.Cells(sValues).Value.ToString())

        Next

        ComBo.Items.Add("")
        For Each st As String In lstAll.Distinct().ToList()
            ComBo.Items.Add(st)
        Next
    End Sub

    ''' <summary>
    ''' Replaces pAIs and the analog grid with the records of an analog log file, 15 lines per
    ''' record in file order. Unlike ReadFile it catches nothing, so a missing or unreadable file
    ''' throws to the caller.
    ''' </summary>
    Private Sub ReadfileAIs(ByVal fName As String)


        pAIs.Clear()
        dgvAILog.Rows.Clear()


        Dim sReader As StreamReader = New StreamReader(fName)

        While Not (sReader.EndOfStream)
            Dim dataRead As String() = New String(14) {}
            For i As Integer = 0 To dataRead.Length - 1
                dataRead(i) = sReader.ReadLine()
            Next
            dtbAIFile(dataRead)
        End While
        'Close StreamReader
        sReader.Close()
    End Sub

    Private Sub dtbAIFile(ByVal s As String())
        ' Decodes one analog record: value 0 is the input number, bit 0 of value 1 the status,
        ' values 2 and 3 the reading word, 4 and 5 the seconds word divided by 1000, then minute,
        ' hour, day, month and a two-byte year; a value that fails to convert drops the record.
        Try
            Dim alAI As structAI
            alAI.iAINumber = Convert.ToUInt16(s(0))
            If (Convert.ToByte(s(1)) And &H1) <> 0 Then
                alAI.iStatus = 1
            Else
                alAI.iStatus = 0
            End If

            Dim iSe, iSe1, iMi, ii As String

            iSe = CType(DataTypeConversion(Convert.ToByte(s(2))), String)
            iSe1 = CType(DataTypeConversion(Convert.ToByte(s(3))), String)

            ' Bytes 3 and 232 give "03e8", a reading of 1000.
            alAI.iValue = Convert.ToUInt16(iSe & iSe1, 16)

            iMi = CType(DataTypeConversion(Convert.ToByte(s(4))), String)
            ii = CType(DataTypeConversion(Convert.ToByte(s(5))), String)

            alAI.iSecond = Convert.ToUInt16(iMi & ii, 16) / 10 / 100
            alAI.iMinute = Convert.ToUInt16(s(6))
            alAI.iHour = Convert.ToUInt16(s(7))
            alAI.iDay = Convert.ToUInt16(s(9))
            alAI.iMonth = Convert.ToUInt16(s(10))

            iMi = CType(DataTypeConversion(Convert.ToByte(s(11))), String)
            iSe1 = CType(DataTypeConversion(Convert.ToByte(s(12))), String)

            alAI.iYear = Convert.ToUInt16(iMi & iSe1, 16)

            AIFileLog(alAI)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Returns the byte as two lowercase hex digits, so 10 gives "0a". There is no declared return
    ''' type, so callers receive an Object and convert it with CType or with Convert.ToUInt16 in
    ''' base 16.
    ''' </summary>
    Private Function DataTypeConversion(ByRef sValue As Byte)
        'Convert To Hex
        Dim iValue As String = sValue.ToString("x2")

        'For 1 digit, add zero ---'
        If iValue.Length = 1 Then
            iValue = "0" + iValue
        Else
            iValue = iValue
        End If

        Return iValue
    End Function

    Private Sub AIFileLog(ByVal sValues As structAI)
        ' Adds the record to pAIs for the graph and a row to dgvAILog: number, month/day/year
        ' date, time, input number, reading and New or Updated. The seconds get a leading zero
        ' when their rounded whole part has one digit, so 5.25 becomes 05.25.
        pAIs.Add(sValues)

        Dim Alarms() As String = New String() {(dgvAILog.Rows.Count + 1).ToString, sValues.iMonth.ToString() & "/" & sValues.iDay.ToString() & "/" & sValues.iYear.ToString() _
                                               , (If(sValues.iHour.ToString().Length = 2, sValues.iHour.ToString(), "0" & sValues.iHour.ToString())) & "." & (If(sValues.iMinute.ToString().Length = 2, sValues.iMinute.ToString(), "0" & sValues.iMinute.ToString()) & "." & (If(Convert.ToInt32(sValues.iSecond).ToString().Length = 2, sValues.iSecond.ToString(), "0" & sValues.iSecond.ToString()))), sValues.iAINumber.ToString(), sValues.iValue.ToString(), If(sValues.iStatus = 0, "New", "Updated")}
        dgvAILog.Rows.Add(Alarms)
    End Sub


    Private Sub ButtonItems()
        ' Adds one list item for each analog input number in pAIs that isn't listed yet. The inner
        ' For leaves its counter at Items.Count only when no item matched, which is the test for
        ' adding; colours cycle by list position, so the ninth input reuses the first colour.
        For areCount As Integer = 0 To pAIs.Count - 1
            Dim ifoundInvalidConnect As Integer = 0
            For ifoundInvalidConnect = 0 To listViewAIs.Items.Count - 1
                If pAIs(areCount).iAINumber.ToString() = listViewAIs.Items(ifoundInvalidConnect).Text Then
                    Exit For
                End If
            Next
            If ifoundInvalidConnect = listViewAIs.Items.Count Then
                Try
                    Dim lvAI As New ListViewItem()
                    Select Case listViewAIs.Items.Count Mod 8
                        Case 0 : lvAI.ForeColor = Color.DarkRed
                        Case 1 : lvAI.ForeColor = Color.LimeGreen
                        Case 2 : lvAI.ForeColor = Color.Orange
                        Case 3 : lvAI.ForeColor = Color.MediumOrchid
                        Case 4 : lvAI.ForeColor = Color.DarkTurquoise
                        Case 5 : lvAI.ForeColor = Color.Red
                        Case 6 : lvAI.ForeColor = Color.Gold
                        Case 7 : lvAI.ForeColor = Color.RoyalBlue
                    End Select
                    lvAI.Text = pAIs(areCount).iAINumber.ToString()
                    listViewAIs.Items.Add(lvAI)
                Catch ex As Exception
                End Try
            End If

        Next
    End Sub

    ''' <summary>
    ''' Draw the graph of one analog input
    ''' </summary>
    ''' <param name="inputAI">for setting the selected Analog Input Number</param>
    ''' <param name="Penn">for the pen color</param>
    ''' <remarks></remarks>
    Private Sub DrawOneAI(ByVal inputAI As Integer, ByVal Penn As Color)
        ' Collects one input's records in file order, scales them to the panel, draws them as a
        ' thick polyline with a 6-pixel square on each point, and stores a tooltip point for every
        ' record in pdisplay.
        Dim pAI1 As New Collection(Of structAI) 'This is for the graph 
        For areCount As Integer = 0 To pAIs.Count - 1
            If (pAIs(areCount).iAINumber = inputAI) Then
                pAI1.Add(pAIs(areCount))
            End If
        Next

        ' With a largest reading of 1000, 1000 / 256 + 1 = 4.9 rounds to 5, so 1000 plots 200
        ' pixels above the baseline 3 pixels from the bottom; this divisor keeps every reading
        ' under 256 pixels high.
        Dim iMaxY As Int32 = (GetMax(pAI1) / &H100 + 1) '&H100 Hex 256
        ' Points are spread evenly across the panel width, so 4 records on a 400-pixel panel lie
        ' 100 pixels apart.
        Dim iSpaceX As Int32 = (pnlGraph.Width / pAI1.Count)
        Dim iStartX As Int32 = 3

        '' start analog input
        If (pAI1.Count = 1) Then
            ' A single record has no line, so only its square is drawn, centred at x 3.
            Dim iY1 As Int32 = (pnlGraph.Height - 3 - (pAI1(0).iValue / iMaxY))
            GraphGraphics.FillRectangle(New SolidBrush(Penn), iStartX - 3, iY1 - 3, 6, 6)
        End If

        For count As Int32 = 1 To pAI1.Count - 1
            '---------------------------------------------------------------------
            'Y1 is the previous value and Y2 the current value
            Dim iY1 As Int32 = (pnlGraph.Height - 3 - (pAI1(count - 1).iValue / iMaxY))
            Dim iX2 As Int32 = iStartX + iSpaceX
            Dim iY2 As Int32 = (pnlGraph.Height - 3 - pAI1(count).iValue / iMaxY)
            GraphGraphics.DrawLine(New Pen(New SolidBrush(Penn), 3), iStartX, iY1, iX2, iY2)
            GraphGraphics.FillRectangle(New SolidBrush(Penn), iStartX - 3, iY1 - 3, 6, 6)
            GraphGraphics.FillRectangle(New SolidBrush(Penn), iX2 - 3, iY2 - 3, 6, 6)
            iStartX += iSpaceX
            '---------------------------------------------------------------------
        Next
        ' end analog input

        'Store the points for the tooltips
        Dim iX As Int32 = 0
        ' Tooltip points start at x 0 without the drawing's 3-pixel margin; pnlGraphMouseClick
        ' accepts clicks up to 6 pixels right of and above each stored point.
        For count As Int32 = 0 To pAI1.Count - 1
            Dim point As New structDisplay
            point.iX = iX
            point.iY = (pnlGraph.Height - pAI1(count).iValue / iMaxY)
            point.strValue = pAI1(count).iValue.ToString() & pAI1(count).iYear.ToString() & "/" & pAI1(count).iMonth.ToString() & "/" & pAI1(count).iDay.ToString() _
                             & pAI1(count).iHour.ToString() & "." & pAI1(count).iMinute.ToString() & "." & pAI1(count).iSecond.ToString()
            iX += iSpaceX
            pdisplay.Add(point)
        Next

        pnlGraph.BackgroundImage = GraphBitmap
        pnlGraph.Invalidate()
    End Sub


    Private Function GetMax(ByVal pData As Collection(Of structAI)) As Int32
        Dim iMax As Int32 = 0
        For iCount As Int32 = 0 To pData.Count - 1
            If (pData(iCount).iValue > iMax) Then
                iMax = pData(iCount).iValue
            End If
        Next
        ' Returns 0 for an empty collection.
        Return iMax

    End Function

    ''' <summary>
    ''' Redraws from scratch: clears the bitmap and the tooltip points, then draws each checked
    ''' input in its list colour, so several inputs share one bitmap. Any error is shown in a
    ''' message box.
    ''' </summary>
    Private Sub ResetGraph()
        Try
            GraphGraphics.Clear(Color.White)


            ' show data
            pdisplay.Clear()
            For listCount As Int32 = 0 To listViewAIs.Items.Count - 1
                If listViewAIs.Items(listCount).Checked Then
                    'drawing the Waveform for AI-----------------------------
                    DrawOneAI(Convert.ToUInt16(listViewAIs.Items(listCount).Text), listViewAIs.Items(listCount).ForeColor)
                End If
            Next
            pnlGraph.Refresh()
        Catch mainex As Exception
            MessageBox.Show(mainex.ToString())
        End Try
    End Sub


    Private Sub pnlGraphMouseClick(sender As Object, e As MouseEventArgs) Handles pnlGraph.MouseClick
        ' GraphBitmap is Nothing when load failed before creating it; clicks on white background
        ' pixels show no tooltip.
        If GraphBitmap IsNot Nothing AndAlso GraphBitmap.GetPixel(e.X, e.Y) <> Color.White Then
            For iLoopCount As Int32 = 0 To pdisplay.Count - 1
                ' 3 bigger is OK
                If (e.X >= pdisplay(iLoopCount).iX) AndAlso (e.X <= pdisplay(iLoopCount).iX + 6) AndAlso _
                   (e.Y >= pdisplay(iLoopCount).iY - 6) AndAlso (e.Y <= pdisplay(iLoopCount).iY) Then
                    ' Hiding first lets a new tooltip replace one still showing; each stays for
                    ' 5000 ms.
                    If (toolTipHint.Active) Then
                        toolTipHint.Hide(pnlGraph)
                    End If
                    toolTipHint.Show(pdisplay(iLoopCount).strValue, pnlGraph, e.X, e.Y, 5000)
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles listViewAIs.ItemChecked
        ' Checking or unchecking any input redraws the whole graph.
        ResetGraph()
    End Sub

    Private Sub listViewFill(sender As Object, e As EventArgs) Handles btnGraph.Click
        ' The button text is the toggle state: "Graph" switches to the graph panel and fills the
        ' input list, any other text switches back to the grid.
        If btnGraph.Text = "Graph" Then
            btnGraph.Text = "List"
            panlDataGrid.Visible = False
            panlAIGraph.Visible = True
            ButtonItems()
        Else
            btnGraph.Text = "Graph"
            panlDataGrid.Visible = True
            panlAIGraph.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Sends one read-file-record request for the log header and unpacks the reply as big-endian
    ''' words: word i comes from bytes 11 + 2i and 12 + 2i, so the 19-byte copy yields words 0 to 3
    ''' from bytes 11 to 18. Send or receive errors are caught, set "Read Error" and return False;
    ''' otherwise the status is "Ok" and it returns True.
    ''' </summary>
    Public Function SetReadHeaderLogFile(ByVal iFileNumber As Int32, ByVal iRecordNumber As Int32, _
                                         ByVal iRecordLength As Int32, ByVal ResponsBufferCount As Int32, ByRef values() As Integer)
        Dim ErrorHead() As Byte = New Byte(18) {}
        Dim writeBuff() As Byte = New Byte(15) {}
        Dim ReadBuff() As Byte = New Byte(ResponsBufferCount) {}

        ResetPacket1()
        srcF = iFileNumber
        srcR = iRecordNumber
        'create data to send to PLC
        address1.Add(CByte(7))
        address1.Add(CByte(6))
        address1.Add(CByte(iFileNumber >> 8))
        address1.Add(CByte(iFileNumber))

        address1.Add(CByte(iRecordNumber >> 8))
        address1.Add(CByte(iRecordNumber))
        address1.Add(CByte(iRecordLength >> 8))
        address1.Add(CByte(iRecordLength))
        CreatePacket1()

        ' The frame is 8 header bytes plus 8 data bytes, exactly filling the 16-byte writeBuff.
        For i As Int32 = 0 To Packet1.Count - 1
            writeBuff(i) = Packet1(i)
        Next

        Try
            'write message to PLC
            Write(writeBuff)
            System.Threading.Thread.Sleep(20)
            Dim pdu As Byte() = Read()
            If Not IsDBNull(pdu) Then
                Array.Copy(pdu, 0, ErrorHead, 0, ErrorHead.Length)
            End If

        Catch mainError As Exception
            'No response from the RTU
            ReadStatusTCPIP = "Read Error"
            Return False
        End Try

        For i As Int32 = 0 To ErrorHead.Length - 16
            values(i) = ErrorHead(2 * i + 11)
            values(i) <<= 8
            values(i) += ErrorHead(2 * i + 12)
        Next
        ReadStatusTCPIP = "Ok"
        Return True
    End Function

    ''' <summary>
    ''' Read File Event Log message
    ''' </summary>
    ''' <param name="iFileNumber">File Number</param>
    ''' <param name="iRecordNumber">Record Started</param>
    ''' <param name="iRecordLength">16 byte</param>
    ''' <param name="ResponsBufferCount">Number of Responce Byte</param>
    ''' <param name="values">Data Tranfer to</param>
    ''' <remarks></remarks>
    Public Sub SetReadLogFile(ByVal iFileNumber As Int32, ByVal iRecordNumber As Int32, _
                              ByVal iRecordLength As Int32, ByVal ResponsBufferCount As Int32, ByRef values() As Integer)
        ' Reads one record over TCP: the reply is copied into ResponsBufferCount + 1 bytes and
        ' each byte from offset 11 on becomes one value, so 25 gives 26 bytes and values 0 to 14.
        ' It catches nothing, so send, receive and record-number errors reach the calling scan,
        ' and whenever it returns the status is "Ok".
        Dim writeBuff() As Byte = New Byte(15) {}
        Dim ReadBuff() As Byte = New Byte(ResponsBufferCount) {}

        ' convert to byte
        Dim x() As Byte = BitConverter.GetBytes(Convert.ToInt16(iRecordNumber))
        ResetPacket1()

        srcF = iFileNumber
        srcR = iRecordNumber

        'create data Message to send to PLC
        address1.Add(CByte(7))
        address1.Add(CByte(6))
        address1.Add(CByte(iFileNumber >> 8))
        address1.Add(CByte(iFileNumber))

        address1.Add(x(1))
        address1.Add(x(0))

        address1.Add(CByte(iRecordLength >> 8))
        address1.Add(CByte(iRecordLength))

        CreatePacket1()

        For i As Int32 = 0 To Packet1.Count - 1
            writeBuff(i) = Packet1(i)
        Next

        'write message to PLC
        Write(writeBuff)

        System.Threading.Thread.Sleep(20)
        'Read Message return from PLC Read/Write File Event Log
        Dim pdu As Byte() = Read()

        If Not IsDBNull(pdu) Then
            Array.Copy(pdu, 0, ReadBuff, 0, ReadBuff.Length)
        End If

        ' Each value holds a single reply byte, unlike the header's 16-bit words.
        For i As Int32 = 0 To ReadBuff.Length - 12
            values(i) = ReadBuff(i + 11)
        Next

        ReadStatusTCPIP = "Ok"
    End Sub

    Public Sub ResetPacket1()
        ' Both lists keep their contents between requests, so this runs before address1 is filled
        ' for each new request.
        Packet1.Clear()
        address1.Clear()
    End Sub

    Public Sub CreatePacket1()
        ' Appends the MBAP header and the function code to Packet1, then the data part in
        ' address1. The transaction identifier is always 1, and the length 10 counts the unit
        ' byte, the function code and 8 data bytes, so it fits only an 8-byte address1.
        Dim mbap As Int32 = 1

        Packet1.Add(CType(mbap / 256, Byte))                              ' transaction identifier - high
        Packet1.Add(CType(mbap Mod 256, Byte))                            ' transaction identifier - low
        Packet1.Add(CByte(0)) ' protocol identifier - high
        Packet1.Add(CByte(0)) ' protocol identifier - low
        Packet1.Add(CByte(0)) ' message length - high
        Packet1.Add(CByte(10)) ' message length - low
        Packet1.Add(CByte(247)) ' unit identifier (slave address)
        Packet1.Add(CByte(ReadFileFunction)) ' function code

        For i As Int32 = 0 To address1.Count - 1
            Packet1.Add(address1(i))
        Next

    End Sub

    Public Sub CreatePacket2()
        ' Builds the same frame as CreatePacket1 but with length 8, which fits a 6-byte data part;
        ' it does not clear Packet1, so ResetPacket1 runs first.
        Dim mbap As Int32 = 1

        Packet1.Add(CType(mbap / 256, Byte))                              ' transaction identifier - high
        Packet1.Add(CType(mbap Mod 256, Byte))                            ' transaction identifier - low
        Packet1.Add(CByte(0)) ' protocol identifier - high
        Packet1.Add(CByte(0)) ' protocol identifier - low
        Packet1.Add(CByte(0)) ' message length - high
        Packet1.Add(CByte(8)) ' message length - low
        Packet1.Add(CByte(247)) ' unit identifier (slave address)
        Packet1.Add(CByte(ReadFileFunction)) ' function code

        For i As Int32 = 0 To address1.Count - 1
            Packet1.Add(address1(i))
        Next

    End Sub

    ''' <summary>
    ''' Read the header of the event log file (TCP/IP)
    ''' </summary>
    Private Function ReadEventLogFileTCPIP() As Boolean
        ' Reads the header of file 1 or 2 according to typegroupofFile, from record 0 with length
        ' 8, and on an "Ok" status loads jByteCountIn, fileIndex, abort and the progress bar
        ' maximum from header words 1 to 3.
        Dim fileNumberHeader As Int16 = 1
        Dim startRecordHeader As Int32 = 0
        Dim recordLength As Int16 = 8
        Dim responseBuff As Int32 = 3

        Try
            If typegroupofFile = "DI" Then
                fileNumberHeader = 1 'for the Digital input
            ElseIf typegroupofFile = "AI" Then
                fileNumberHeader = 2 'for the Analog input
            End If
            ' get the Header to write to the screen and update the data then start reading 
            SetReadHeaderLogFile(fileNumberHeader, startRecordHeader, recordLength, responseBuff, HeaderLogFileValue) ' Read file Header

            If ReadStatusTCPIP = "Ok" Then
                jByteCountIn = HeaderLogFileValue(1)  '  Q File 1 BLOCK  (Event  Count)
                fileIndex = HeaderLogFileValue(2)     '   Total Record in File
                abort = HeaderLogFileValue(3)
                ToolStripProgressBar.Maximum = jByteCountIn
            Else
                'Set Progress Bar to 0
                ToolStripProgressBar.Value = 0
                ToolStripProgressBar.Visible = False
                imgConnect.Image = App.Images.ImageResources.BitmapResource10()
                ControlPanel.Enabled = True
                panlOpenDialog.Enabled = True

                MessageBox.Show("Error: Read Eventlog STX Response Message Status Not OK.", "Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            ' Returns True whether or not the status was "Ok"; btnGetClick tells the cases apart
            ' by jByteCountIn, which stays 0 after a failure.
            Return True
        Catch
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Read the header of the event log file (Serial)
    ''' </summary>
    Private Function ReadEventLogFile() As Boolean
        ' Serial twin of ReadEventLogFileTCPIP: the header request goes through mb with a response
        ' size of 14, success is judged by mb.modbusStatus, and the same True-on-bad-status rule
        ' holds.
        Dim fileNumberHeader As Int16 = 1
        Dim startRecordHeader As Int32 = 0
        Dim recordLength As Int16 = 8
        Dim responseBuff As Int32 = 14

        Try
            If typegroupofFile = "DI" Then
                fileNumberHeader = 1 'for the Digital input
            ElseIf typegroupofFile = "AI" Then
                fileNumberHeader = 2 'for the Analog input
            End If
            ' get the Header to write to the screen and update the data then start reading 
            mb.SetReadHeaderLogFile(fileNumberHeader, startRecordHeader, recordLength, responseBuff, HeaderLogFileValue) ' Read file Header

            If mb.modbusStatus = "Ok" Then
                jByteCountIn = HeaderLogFileValue(1)  '  Q File 1 BLOCK  (Event  Count)
                fileIndex = HeaderLogFileValue(2)     '   Total Record in File
                abort = HeaderLogFileValue(3)
                ToolStripProgressBar.Maximum = jByteCountIn
            Else
                'Set Progress Bar to 0
                ToolStripProgressBar.Value = 0
                ToolStripProgressBar.Visible = False
                imgConnect.Image = App.Images.ImageResources.BitmapResource10()
                ControlPanel.Enabled = True
                panlOpenDialog.Enabled = True

                MessageBox.Show("Error: Read Eventlog STX Response Message Status Not OK.", "Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Return True
        Catch
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Read the answer of the RTU (TCP/IP)
    ''' </summary>
    Private Function Read() As Byte()
        ' Makes one Receive call into a 256-byte buffer and returns the whole buffer however many
        ' bytes arrived, with unfilled bytes left 0. A timeout or socket error is shown in a
        ' message box and then rethrown, so the caller's Catch still runs.
        Dim ReadBuffer() As Byte = New Byte(255) {}
        Try
            If (New NetworkStream(s)).CanRead Then
                s.Receive(ReadBuffer, ReadBuffer.Length, SocketFlags.None)
            End If
            Return ReadBuffer
        Catch ex As Exception
            MessageBox.Show(ex.ToString())
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Send a message to the RTU (TCP/IP)
    ''' </summary>
    Private Function Write(ByVal frame As Byte()) As Integer
        ' A single blocking Send; errors, the one-second send timeout among them, throw to the
        ' caller.
        Return s.Send(frame, frame.Length, SocketFlags.None)
    End Function

    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles timerForScan.Tick
        ' Sends each tick to the scan for the current connection type and log group; each scan
        ' reads at most one record per call.
        If typeConnect = "Serial" Then
            If typegroupofFile = "DI" Then
                ScanDI_Serial()
            ElseIf typegroupofFile = "AI" Then
            End If
        Else
            If typegroupofFile = "DI" Then
                ScanDI_TCP()
            ElseIf typegroupofFile = "AI" Then
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles the filter panel. Hiding it clears every filter field and applies the all-empty
    ''' filter, which matches every row, so the grid shows the whole log again; clearing txtTime or
    ''' txtDate also raises TextChanged and runs CmbFilter. Colours are reapplied either way.
    ''' </summary>
    Private Sub PicFilterClick(sender As Object, e As EventArgs) Handles picFilter.Click
        Splash.timer = 0
        Dim dataView As DataView = TryCast(dtDILogFiles.DefaultView, DataView)

        If panlFilter.Visible = False Then
            panlFilter.Visible = True
            picFilter.Image = App.Images.ImageResources.BitmapResource08()
        Else
            panlFilter.Visible = False
            picFilter.Image = App.Images.ImageResources.BitmapResource16()

            'To clear Filter
            cmbPointNo.Text = ""
            cmbType.Text = ""
            txtTime.Text = ""
            txtDate.Text = ""
            cmbState.Text = ""
            cmbStatus.Text = ""
            cmbDescription.Text = ""

            'For cmbAll
            Dim FilterValue As String = String.Format(
                    "('{0}' = '' OR [Point No] = '{0}') AND ('{1}' = '' OR [Type] = '{1}') AND [Time] LIKE '%{2}%' AND [Date] LIKE '%{3}%' AND ('{4}' = '' OR [State] = '{4}') AND ('{5}' = '' OR [Status] = '{5}') AND ('{6}' = '' OR [Description] = '{6}')",
                    FilterText(cmbPointNo.Text, False), FilterText(cmbType.Text, False), FilterText(txtTime.Text, True), FilterText(txtDate.Text, True),
                    FilterText(cmbState.Text, False), FilterText(cmbStatus.Text, False), FilterText(cmbDescription.Text, False))

            dataView.RowFilter = FilterValue
            dgvDILog.DataSource = dataView
            'Update Data Status
            NumberOfData.Text = "Number of Data:" & dgvDILog.Rows.Count.ToString()
        End If
        SpeciolDataForColor()
    End Sub

    Private Sub CmbPointNoSelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPointNo.SelectedIndexChanged
        If cmbEventLog.SelectedIndex > -1 Then
            Dim S_SearchText As String = cmbPointNo.Text
            CmbFilter(S_SearchText)
        End If
    End Sub

    Private Sub CmbTypeSelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbType.SelectedIndexChanged
        If cmbType.SelectedIndex > -1 Then
            Dim S_SearchText As String = cmbType.Text
            CmbFilter(S_SearchText)
        End If
    End Sub

    Private Sub TxtTimeTextChanged(sender As Object, e As EventArgs) Handles txtTime.TextChanged
        ' Filtering follows every keystroke in the time and date boxes.
        Dim S_SearchText As String = txtTime.Text
        CmbFilter(S_SearchText)
    End Sub

    Private Sub TxtDateTextChanged(sender As Object, e As EventArgs) Handles txtDate.TextChanged
        Dim S_SearchText As String = txtDate.Text
        CmbFilter(S_SearchText)
    End Sub

    Private Sub CmbStateSelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbState.SelectedIndexChanged
        If cmbState.SelectedIndex > -1 Then
            Dim S_SearchText As String = cmbState.Text
            CmbFilter(S_SearchText)
        End If
    End Sub

    Private Sub CmbStatusSelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbStatus.SelectedIndexChanged
        If cmbStatus.SelectedIndex > -1 Then
            Dim S_SearchText As String = cmbStatus.Text
            CmbFilter(S_SearchText)
        End If
    End Sub

    Private Sub CmbDescriptionSelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDescription.SelectedIndexChanged
        If cmbDescription.SelectedIndex > -1 Then
            Dim S_SearchText As String = cmbDescription.Text
            CmbFilter(S_SearchText)
        End If
    End Sub

    Private Sub CmbFilter(ByVal s As String)
        Dim dataView As DataView = TryCast(dtDILogFiles.DefaultView, DataView)
        ' Every field is part of the filter; an empty field matches every row. The equality fields
        ' compare the whole cell text, while time and date match anywhere in the cell.
        Dim FilterValue As String = String.Format(
                "('{0}' = '' OR [Point No] = '{0}') AND ('{1}' = '' OR [Type] = '{1}') AND [Time] LIKE '%{2}%' AND [Date] LIKE '%{3}%' AND ('{4}' = '' OR [State] = '{4}') AND ('{5}' = '' OR [Status] = '{5}') AND ('{6}' = '' OR [Description] = '{6}')",
                FilterText(cmbPointNo.Text, False), FilterText(cmbType.Text, False), FilterText(txtTime.Text, True), FilterText(txtDate.Text, True),
                FilterText(cmbState.Text, False), FilterText(cmbStatus.Text, False), FilterText(cmbDescription.Text, False))

        ' Type "DI" and date "3/" give a filter that keeps rows whose Type is exactly DI and whose
        ' Date contains "3/". Setting RowFilter filters the table's default view in place; the
        ' grid is rebound to it and the row count shows what remains.
        dataView.RowFilter = FilterValue
        dgvDILog.DataSource = dataView

        SpeciolDataForColor()

        'Update Data Status
        NumberOfData.Text = "Number of Data:" & dgvDILog.Rows.Count.ToString()
    End Sub

    ''' <summary>
    ''' Escape a value written between quotes in a row filter
    ''' </summary>
    ''' <param name="value">Value typed or selected by the user</param>
    ''' <param name="forLike">True when the value is used with LIKE</param>
    Private Function FilterText(ByVal value As String, ByVal forLike As Boolean) As String
        ' Nothing gives an empty string, which the filter treats as no condition. A quote is
        ' doubled so it stays inside the quoted literal, turning it's into it''s; for LIKE values
        ' the bracket and wildcard characters are wrapped in brackets so they match themselves,
        ' turning 50% into 50[%].
        If value Is Nothing Then Return ""
        Dim result As New System.Text.StringBuilder()
        For Each c As Char In value
            If c = "'"c Then
                result.Append("''")
            ElseIf forLike AndAlso (c = "["c OrElse c = "]"c OrElse c = "*"c OrElse c = "%"c) Then
                result.Append("[").Append(c).Append("]")
            Else
                result.Append(c)
            End If
        Next
        Return result.ToString()
    End Function

End Class
