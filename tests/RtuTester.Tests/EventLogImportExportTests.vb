Imports System.IO
Imports System.Linq
Imports System.Reflection

''' <summary>
''' frmEventLogTCPIP and frmImportAndExpourt on TCP/IP: both open their own socket to MainForm's IP on port 502,
''' where the device stand-in runs, and hand MainForm's link back when they close.
''' </summary>
Public Class EventLogImportExportTests
    Implements IDisposable

    Private ReadOnly _folder As String = Path.Combine(Path.GetTempPath(), "evl" & Guid.NewGuid().ToString("N").Substring(0, 8))
    Private ReadOnly _cwd As String = Environment.CurrentDirectory
    Private ReadOnly _connection As String = Main().TypeOfConnection
    Private Shared ReadOnly _answers As New List(Of Timer)

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(_folder, "run"))
        Environment.CurrentDirectory = Path.Combine(_folder, "run") ' the event log saves beside it (run$Lang[FolderEventLogAI])
        Main().TypeOfConnection = "TCP / IP" ' Splash's TCP/IP choice
        Pick(Main(), "txtIP").Text = "127.0.0.1"
        Pick(Main(), "txtPort").Text = "502"
        Pick(Main(), "lblSituationConnection").Text = StringTable.GetString(195466) ' MainForm's connected view: its entries enabled
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _answers.ForEach(Sub(t) t.Dispose()) ' answers a failed test left unused
        Environment.CurrentDirectory = _cwd
        Directory.Delete(_folder, True)
        Main().TypeOfConnection = _connection
    End Sub

    Private Shared Function Main() As MainForm
        Return DefaultForm(Of MainForm)()
    End Function

    Private Shared Function Pick(owner As Control, name As String) As Object
        Return owner.Controls.Find(name, True)(0)
    End Function

    Private Shared Function Member(owner As Object, name As String) As Object
        Return owner.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner)
    End Function

    Private Shared Sub Click(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Answers the next dialogs in turn: a message box with OK (its caption is kept in seen), a file or folder dialog with the path given.</summary>
    Private Shared Sub Answer(seen As List(Of String), ParamArray paths As String())
        Dim left As New Queue(Of String)(paths)
        Dim t As New Timer With {.Interval = 50}
        _answers.Add(t)
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
                                   Dim kind = f.GetType().Name
                                   If kind <> "MessageBoxForm" AndAlso kind <> "DialogForm" Then Continue For
                                   Dim answer = left.Dequeue()
                                   If kind = "DialogForm" Then
                                       Dim dialog = f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                                       If TypeOf dialog Is FolderBrowserDialog Then CType(dialog, FolderBrowserDialog).SelectedPath = answer Else CType(dialog, FileDialog).FileName = answer
                                   Else
                                       seen?.Add(f.Text)
                                   End If
                                   f.DialogResult = DialogResult.OK
                                   If left.Count = 0 Then t.Dispose()
                                   Return
                               Next
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Runs open (a MainForm entry that shows T modal) and body on T once shown, then closes it.</summary>
    Private Shared Sub InDialog(Of T As Form)(open As Action, body As Action(Of T))
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Modal)
                                   If f Is Nothing OrElse Not f.Visible Then Return
                                   timer.Stop()
                                   Try
                                       body(f)
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   f.Close()
                               End Sub
        timer.Start()
        open()
        Assert.False(timer.Enabled, "the form did not open")
        timer.Dispose()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>A device file line for one event log record: the 15 bytes the form keeps, as the 16-bit words the device holds.</summary>
    Private Shared Function Record(file As Integer, number As Integer, ParamArray bytes As Integer()) As String
        Dim b = bytes.Concat({0}).ToArray()
        Return "file " & file & " " & number & " " & String.Join(" ", Enumerable.Range(0, 8).Select(Function(i) (b(2 * i) * 256 + b(2 * i + 1)).ToString()))
    End Function

    ' Digital input records: point, flags (bit 7 state, bit 0 status), ms (2 bytes), minute, hour, day, -, month,
    ' year (2 bytes), -, valid, type (4 DI, 6 DO), description (10 New Alarm ... 14 Restart After Power Failure).
    Private Shared ReadOnly DI1 As Integer() = {5, &H81, &H75, &H30, 15, 9, 12, 0, 3, 7, &HE8, 0, 1, 4, 10}      ' 30 s whole
    Private Shared ReadOnly DI2 As Integer() = {7, 0, &H14, &H82, 1, 10, 12, 0, 3, 7, &HE8, 0, 1, 6, 11}         ' 5.25 s, a DO
    Private Shared ReadOnly DI3 As Integer() = {5, &HC0, &H30, &H39, 30, 11, 12, 0, 3, 7, &HE8, 0, 1, 4, 14}     ' 12.345 s

    ''' <summary>The device stand-in on port 502 with the digital event log header (count 3, records 1 to 3) and records.</summary>
    Private Function LogDevice() As TestDevice
        Dim lines = {"file 1 0 0 3 1 3", Record(1, 1, DI1), Record(1, 2, DI2), Record(1, 3, DI3)}
        File.WriteAllLines(Path.Combine(_folder, "device.txt"), lines)
        Return New TestDevice(502, Path.Combine(_folder, "device.txt"))
    End Function

    Private Shared Function Rows(grid As Object) As String()()
        Return CType(grid, DataGridView).Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)).ToArray()).ToArray()
    End Function

    Private Shared Function ModbusTcp() As AdvancedHMIDrivers.ModbusTCPCom
        Return CType(Member(Main(), "ModbusTcpCom"), AdvancedHMIDrivers.ModbusTCPCom)
    End Function

    <Fact>
    Public Sub EventLogConnectsOnMainFormsIpChoosesTheLogAndGivesTheLinkBack()
        Using d As New TestDevice(502)
            InDialog(Of frmEventLogTCPIP)(Sub() CType(Member(Main(), "toolStripBtnEventLog"), ToolStripItem).PerformClick(),
                Sub(f)
                    Assert.Equal("Ok", Pick(f, "lblStatus").Text)
                    Assert.Equal("", ModbusTcp().IPAddress) ' MainForm's link released while the form holds the device
                    Assert.Equal({"1", "18"}, {Pick(f, "txtFileNumber").Text, Pick(f, "txtRecoedLenght").Text})
                    CType(Pick(f, "cmbEventLog"), ComboBox).SelectedIndex = 1
                    Assert.Equal("2", Pick(f, "txtFileNumber").Text)
                    Assert.False(Pick(f, "btnGet").Enabled)
                    CType(Pick(f, "cmbEventLog"), ComboBox).SelectedIndex = 0
                    Assert.True(Pick(f, "btnGet").Enabled)
                End Sub)
        End Using
        Assert.Equal("127.0.0.1", ModbusTcp().IPAddress)
        Assert.Equal(502, CInt(ModbusTcp().TcpipPort))
    End Sub

    <Fact>
    Public Sub GetReadsTheDigitalLogSavesItAndShowsIt()
        Using d = LogDevice(), f As New frmEventLogTCPIP()
            f.Show()
            Dim seen As New List(Of String)
            For n = 1 To 2 ' a second Get on the same day writes the file anew
                Dim boxes = n
                Answer(seen, "ok")
                CType(Pick(f, "btnGet"), Button).PerformClick()
                Assert.True(TestDevice.WaitFor(Function() seen.Count = boxes))
            Next
            Dim saved = Path.Combine(_folder, "run") & "$Lang[FolderEventLogAI]/Digital Input_" & Date.Now.ToString("dd-MM-yyyy") & "_EVL.txt" ' the folder the code names: a hidden string
            Dim lines = File.ReadAllLines(saved)
            Assert.Equal(45, lines.Length) ' 15 bytes a record, the last byte of the last record first
            Assert.Equal({"14", "4", "1"}, lines.Take(3).ToArray())
            Assert.Equal({
                ({"1", "5", "DI", "11.30.12.345", "3/12/2024", "On High", "New", "Restart After Power Failure"}),
                ({"2", "7", "DO", "10.01.05.25", "3/12/2024", "0", "New", "Return To Normal"}),
                ({"3", "5", "DI", "09.15.30.0", "3/12/2024", "On Low", "Updated", "New Alarm"})}, Rows(Pick(f, "dgvDILog")))
            Assert.Equal(Drawing.Color.LightGreen, CType(Pick(f, "dgvDILog"), DataGridView).Rows(1).DefaultCellStyle.BackColor)
            Assert.Equal("Number of Data:3", CType(Member(f, "NumberOfData"), ToolStripItem).Text)
            Assert.True(Pick(f, "ControlPanel").Enabled)
            f.Close()
        End Using
    End Sub

    ' Analog input records: input, status (bit 0), value (2 bytes), ms (2 bytes), minute, hour, -, day, month, year (2 bytes).
    Private Shared ReadOnly AI1 As Integer() = {2, 1, 3, &HE8, &H77, &H24, 15, 9, 0, 12, 3, 7, &HE8, 0, 0}   ' 1000 at 30.5 s
    Private Shared ReadOnly AI2 As Integer() = {3, 0, &HFF, &HFF, 0, 0, 0, 0, 0, 1, 1, 7, &HE9, 0, 0}        ' 65535 at 0 s

    ''' <summary>Opens a saved log through the form's "..." button and file dialog.</summary>
    Private Shared Sub OpenFile(f As frmEventLogTCPIP, name As String, lines As IEnumerable(Of Integer))
        File.WriteAllLines(name, lines.Select(Function(b) b.ToString()))
        Answer(Nothing, name)
        CType(Pick(f, "btnFileDialog"), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub OpensASavedLogInTheGridOfItsKind()
        Using f As New frmEventLogTCPIP()
            f.Show()
            ' A digital log is saved last line first; a name with "AI" in its path is read as an analog log, front to back.
            OpenFile(f, Path.Combine(_folder, "Digital Input_12-03-2024_EVL.txt"), DI1.Concat(DI3).Reverse())
            Assert.Equal({
                ({"1", "5", "DI", "11.30.12.345", "3/12/2024", "On High", "New", "Restart After Power Failure"}),
                ({"2", "5", "DI", "09.15.30.0", "3/12/2024", "On Low", "Updated", "New Alarm"})}, Rows(Pick(f, "dgvDILog")))
            Assert.True(Pick(f, "picFilter").Enabled)
            OpenFile(f, Path.Combine(_folder, "AI_12-03-2024_EVL.txt"), AI1.Concat(AI2))
            Assert.Equal(1, CType(Pick(f, "TabControl"), TabControl).SelectedIndex)
            Assert.Equal({
                ({"1", "3/12/2024", "09.15.30.5", "2", "1000", "Updated"}),
                ({"2", "1/1/2025", "00.00.00", "3", "65535", "New"})}, Rows(Pick(f, "dgvAILog")))
            OpenFile(f, Path.Combine(_folder, "AI_12-03-2024_EVL.txt"), AI2)
            Assert.Equal({"1", "1/1/2025", "00.00.00", "3", "65535", "New"}, Rows(Pick(f, "dgvAILog")).Single()) ' the other log's rows gone
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub FiltersTheDigitalLogByEachFieldAndClears()
        Using f As New frmEventLogTCPIP()
            f.Show()
            OpenFile(f, Path.Combine(_folder, "Digital Input_12-03-2024_EVL.txt"), DI1.Concat(DI2).Concat(DI3).Reverse())
            Dim grid = CType(Pick(f, "dgvDILog"), DataGridView)
            Click(Pick(f, "picFilter"))
            Assert.True(Pick(f, "panlFilter").Visible)
            CType(Pick(f, "cmbType"), ComboBox).SelectedItem = "DO"
            Assert.Equal({"7"}, Rows(grid).Select(Function(r) r(1)))
            CType(Pick(f, "cmbType"), ComboBox).SelectedIndex = 0 ' the blank item
            CType(Pick(f, "cmbPointNo"), ComboBox).SelectedItem = "5"
            Assert.Equal(2, grid.Rows.Count)
            CType(Pick(f, "cmbDescription"), ComboBox).SelectedItem = "New Alarm"
            Assert.Equal({"09.15.30.0"}, Rows(grid).Select(Function(r) r(3)))
            CType(Pick(f, "cmbDescription"), ComboBox).SelectedIndex = 0
            CType(Pick(f, "cmbState"), ComboBox).SelectedItem = "On High"
            CType(Pick(f, "cmbStatus"), ComboBox).SelectedItem = "New"
            Pick(f, "txtDate").Text = "3/12"
            Pick(f, "txtTime").Text = "11.30"
            Assert.Equal({"1"}, Rows(grid).Select(Function(r) r(0)))
            Pick(f, "txtTime").Text = "11.31"
            Assert.Equal(0, grid.Rows.Count)
            Click(Pick(f, "picFilter"))
            Assert.False(Pick(f, "panlFilter").Visible)
            Assert.Equal(3, grid.Rows.Count)
            Assert.Equal("Number of Data:3", CType(Member(f, "NumberOfData"), ToolStripItem).Text)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub GetExportsTheRegisterMapToAFileNamedFromTheSerialNumber()
        Using d As New TestDevice(502, "40004=10", "40001=5", "40831=77"), f As New frmImportAndExpourt()
            f.Show()
            Assert.Equal(StringTable.GetString(3632), CType(Member(f, "lbStatus"), ToolStripItem).Text)
            Pick(f, "txtSerialNumber").Text = "SN1"
            Dim seen As New List(Of String)
            Answer(seen, Path.Combine(_folder, "map"), "ok")
            Hurry(f)
            CType(Pick(f, "btnGet"), Button).PerformClick()
            Assert.Equal({"0", "830"}, {Pick(f, "lblStartAddress").Text, Pick(f, "lblEndAddress").Text}) ' register 3 = 10
            Assert.True(TestDevice.WaitFor(Function() seen.Count = 1, 30000))
            Assert.Equal(StringTable.GetString(29772) & "831" & StringTable.GetString(29806) & "831", CType(Member(f, "lblGatData"), ToolStripItem).Text)
            Dim lines = File.ReadAllLines(Path.Combine(_folder, "map") & "$Lang[3882]SN1$Lang[1292]") ' folder, hidden prefix, serial, hidden suffix
            Assert.Equal(831, lines.Length)
            Assert.Equal({"5", "0", "0", "10"}, lines.Take(4))
            Assert.Equal("77", lines(830))
            Assert.True(Pick(f, "btnSend").Enabled)
            f.Close()
        End Using
    End Sub

    ''' <summary>Keeps the form's step timer at 1 ms (its own pace is 100 ms a block of 10 registers, 500 ms a write) so the 84 blocks of a map take seconds.</summary>
    Private Shared Sub Hurry(f As frmImportAndExpourt)
        Dim steps = CType(Member(f, "timerExOrIm"), Timer)
        Dim t As New Timer With {.Interval = 10}
        _answers.Add(t)
        AddHandler t.Tick, Sub()
                               If steps.Enabled AndAlso steps.Interval > 1 Then steps.Interval = 1
                           End Sub
        t.Start()
    End Sub

    ''' <summary>SEND with the file given (one register a line, from register 0), the calibration box as given; returns the message box captions seen.</summary>
    Private Function Send(f As frmImportAndExpourt, registers As Integer(), calibration As Boolean) As List(Of String)
        Dim name = Path.Combine(_folder, "map.txt")
        File.WriteAllLines(name, registers.Select(Function(v) v.ToString()))
        CType(Pick(f, "ChbWriteCalibrationValues"), CheckBox).Checked = calibration
        Dim seen As New List(Of String)
        Answer(seen, "ok")
        Hurry(f)
        ' Its file dialog's filter is a hidden string, no valid filter: the click stops there. Behind it, as the
        ' click goes on with the file chosen: the file's path kept and the step timer started.
        Assert.Throws(Of ArgumentException)(Sub() CType(Pick(f, "btnSend"), Button).PerformClick())
        f.GetType().GetField("pathWithFileForSendData", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, name)
        CType(Member(f, "timerExOrIm"), Timer).Start()
        Assert.True(TestDevice.WaitFor(Function() seen.Count = 1, 20000))
        Return seen
    End Function

    <Fact>
    Public Sub ImportExportOpensFromTheExportLoginWithTheDevicePictureAndGivesTheLinkBack()
        Using d As New TestDevice(502)
            Dim m = Main()
            CType(Pick(m, "lbPasswordLevel2"), AdvancedHMIControls.BasicLabel).Value = "4321" ' the password the device holds
            Dim id = m._ID
            m._ID = "f33aa64b-bf17-43fa-8841-00b09d7cf757" ' MainForm sets _ID from hidden strings, none of them a picture's ID
            m.Show()
            CType(Pick(m, "btnImport_Export"), Button).PerformClick()
            Pick(m, "txtPassForExport").Text = "4321"
            InDialog(Of frmImportAndExpourt)(Sub() CType(Pick(m, "btnLoginForExport"), Button).PerformClick(),
                Sub(f)
                    Assert.Equal(StringTable.GetString(3632), CType(Member(f, "lbStatus"), ToolStripItem).Text)
                    Assert.Equal("", ModbusTcp().IPAddress)
                    Assert.NotNull(CType(Pick(f, "picDevice"), PictureBox).Image)
                End Sub)
            Assert.Equal("127.0.0.1", ModbusTcp().IPAddress)
            Assert.True(CType(Member(m, "ConnectionTimer"), Timer).Enabled)
            m._ID = id
        End Using
    End Sub

    <Fact>
    Public Sub SendWritesOnlyTheRegistersThatDifferThenTheFinalCoil()
        Using d As New TestDevice(502, "40004=10", "40011=7", "40701=3"), f As New frmImportAndExpourt()
            f.Show()
            Dim map(830) As Integer ' register 3 = 10: the map ends at 830
            map(3) = 10 : map(10) = 7 : map(11) = 123 : map(700) = 9
            Send(f, map, False)
            Assert.Equal({"7", "123", "3", "1"}, {d.Read("40011"), d.Read("40012"), d.Read("40701"), d.Read("00032")}) ' 700 lies in the calibration block
            Assert.Equal(StringTable.GetString(29946) & "1", CType(Member(f, "lblGatData"), ToolStripItem).Text) ' one write
            Assert.False(Pick(f, "withoutMovePanel").Visible)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SendWritesTheCalibrationBlockWhenCheckedAndRefusesAnotherMap()
        Using d As New TestDevice(502, "40004=6", "40005=2000"), f As New frmImportAndExpourt()
            f.Show()
            Dim map(941) As Integer ' register 3 = 6, register 4 <= 2135: the map ends at 941
            map(3) = 6 : map(4) = 2000 : map(684) = 1 : map(731) = 2 : map(941) = 3
            Send(f, map, True)
            Assert.Equal({"1", "2", "3", "1"}, {d.Read("40685"), d.Read("40732"), d.Read("40942"), d.Read("00032")})
            f.Close()
        End Using
        Using d As New TestDevice(502, "40004=10"), f As New frmImportAndExpourt()
            f.Show()
            Dim map(830) As Integer
            map(3) = 5 : map(20) = 1
            Assert.Equal({StringTable.GetString(3152)}, Send(f, map, False)) ' the error box
            Assert.Equal({"0", "0"}, {d.Read("40021"), d.Read("00032")})
            f.Close()
        End Using
        Using d As New TestDevice(502, "40004=10"), f As New frmImportAndExpourt()
            f.Show()
            Assert.Equal({StringTable.GetString(3152)}, Send(f, {0, 0, 10}, False)) ' a file too short to name its map
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub GetWarnsOfAnEmptyLogAndOfNoDevice()
        Using d As New TestDevice(502, "40001=0"), f As New frmEventLogTCPIP() ' no record: the header's event count is 0
            f.Show()
            Dim seen As New List(Of String)
            Answer(seen, "ok")
            CType(Pick(f, "btnGet"), Button).PerformClick()
            Assert.Equal({"Warning"}, seen)
            Assert.True(Pick(f, "ControlPanel").Enabled AndAlso Pick(f, "panlOpenDialog").Enabled)
            Assert.False(Directory.Exists(Path.Combine(_folder, "run") & "$Lang[FolderEventLogAI]"))
            f.Close()
        End Using
        Using f As New frmEventLogTCPIP() ' nothing on port 502
            f.Show()
            Assert.Equal("Can Not Start", Pick(f, "lblStatus").Text)
            Dim seen As New List(Of String)
            Answer(seen, "ok", "ok")
            CType(Pick(f, "btnGet"), Button).PerformClick()
            Assert.Equal({"Message", "Warning"}, seen) ' the header read's error, then the empty count
            Assert.True(Pick(f, "ControlPanel").Enabled AndAlso Pick(f, "panlOpenDialog").Enabled)
            f.Close()
        End Using
        Dim silent As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 502) ' a device that takes the connection and never answers
        silent.Server.SetSocketOption(Net.Sockets.SocketOptionLevel.Socket, Net.Sockets.SocketOptionName.ReuseAddress, True)
        silent.Start()
        Try
            Using f As New frmEventLogTCPIP()
                f.Show()
                Dim seen As New List(Of String)
                Answer(seen, "ok", "ok", "ok")
                CType(Pick(f, "btnGet"), Button).PerformClick()
                Assert.Equal({"", "Message", "Warning"}, seen) ' the receive's timeout, the header read's error, the empty count
                f.Close()
            End Using
        Finally
            silent.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub SerialPathsTakeMainFormsPortAndGiveItBack()
        ' Mono can't open a serial line here: each form's open fails at the port, and MainForm's link is still
        ' released while it is open and set up again on close.
        Dim m = Main()
        m.TypeOfConnection = "Serial" ' Splash's serial choice
        m.PortName = "/dev/ttyRTU-none" ' the port the user picked
        Pick(m, "cmbBaudRate").Text = "19200"
        Pick(m, "cmbDatabits").Text = "8"
        Dim rtu = CType(Member(m, "ModbusRtu"), AdvancedHMIDrivers.ModbusRTUCom)
        Dim ev As New frmEventLogTCPIP()
        ev.Show()
        Assert.Equal({"", "Can Not Start"}, {rtu.PortName, Pick(ev, "lblStatus").Text})
        ev.Close()
        Assert.Equal("/dev/ttyRTU-none", rtu.PortName)
        Dim ie As New frmImportAndExpourt()
        ie.Show()
        Assert.Equal({"", StringTable.GetString(3674)}, {rtu.PortName, CType(Member(ie, "lbStatus"), ToolStripItem).Text})
        ie.Close()
        Assert.Equal("/dev/ttyRTU-none", rtu.PortName)
    End Sub

End Class
