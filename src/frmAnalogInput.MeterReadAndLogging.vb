' Reads up to 27 Modbus registers per page and shows them on panel meters, keeps a connection icon
' up to date from driver events and a timer, and saves per-channel text values to a data file.
' Reads go through either the serial RTU driver or Modbus TCP. The values are gathered in
' _messageLog and then handed to the UI thread. A page number (_currentPage) picks which block of
' 27 addresses, labels and text boxes is in use. _connectStep, _connectionStatus, _retryCount and
' _connectionState are shared between the driver event handlers and the timer tick. Channel values
' live in _channelValues, which is loaded by DB/FillArrayList, shown by UpdateTextBox and written
' back by UpdatList.
Imports System.IO
Imports MfgControl.AdvancedHMI.Drivers
Imports MfgControl.AdvancedHMI.Drivers.Common
Imports MfgControl.AdvancedHMI.Drivers.Modbus
Imports App.Images

Partial Public Class frmAnalogInput
    Inherits Form

    ''' <summary>
    ''' Thread handle that ShowAnalogInput aborts as its last step, after the meters have been
    ''' written.
    ''' </summary>
    Dim AniInput As System.Threading.Thread
    'parameter to write filelogging  

    Public Sub ShowAnalogInput()
        Dim imeters1() As AdvancedHMIControls.DigitalPanelMeter = Nothing
        imeters1 = New AdvancedHMIControls.DigitalPanelMeter() {DigitalPanelMeter1, DigitalPanelMeter2, DigitalPanelMeter3, DigitalPanelMeter4, DigitalPanelMeter5, DigitalPanelMeter6, DigitalPanelMeter7, _
           DigitalPanelMeter8, DigitalPanelMeter9, DigitalPanelMeter10, DigitalPanelMeter11, DigitalPanelMeter12, DigitalPanelMeter13, DigitalPanelMeter14, _
          DigitalPanelMeter15, DigitalPanelMeter16, DigitalPanelMeter17, DigitalPanelMeter18, DigitalPanelMeter19, DigitalPanelMeter20, DigitalPanelMeter21, _
         DigitalPanelMeter22, DigitalPanelMeter23, DigitalPanelMeter24, DigitalPanelMeter25, DigitalPanelMeter26, DigitalPanelMeter27}
        Dim ilabel() As Label = Nothing
        ilabel = New Label() {Label1, Label2, Label3, Label4, Label5, Label6, Label7, Label8, Label9, Label10, Label11, Label12, Label13, Label14, Label15, Label16, Label17, Label18, Label19, Label20, _
            Label21, Label22, Label23, Label24, Label25, Label26, Label27}
        Dim ipanel() As Panel = Nothing
        ipanel = New Panel() {Panel401, Panel401, Panel402, Panel403, Panel404, Panel405, Panel406, Panel407, Panel408, Panel409, Panel410, Panel411, Panel412, Panel413, Panel414, Panel415, Panel416, Panel417, Panel418, Panel419, Panel420, Panel421, Panel422, Panel423, Panel424, Panel425, Panel426}
        _connectionMode = _connectionType
        _currentPage = _currentPage
        Dim startTag As Integer = 30001
        Dim Nexttaq As Integer = 0
        Dim skip As Integer
        ' Zero-based offset of the page's first address: page 1 gives 0 and page 2 gives 27.
        skip = (_currentPage * 27) - 27
        ' Cleared first so that meter index i lines up with the i-th read of this call.
        _messageLog.Clear()
        Try
            ' "Serial" uses the serial RTU driver. Any other mode, including Nothing, uses Modbus
            ' TCP.
            If _connectionMode = "Serial" Then
                For count = 0 To 26
                    ' Register numbers start at 30001, in the 3xxxx input-register range. On page
                    ' 2, count 0 gives 30028.
                    Nexttaq = startTag + skip + count
                    ' Stops at the configured address count. With _addressCount = 30 on page 2,
                    ' only 30028 to 30030 are read, so three values are stored. Reads are
                    ' contiguous from count 0, so the log never has gaps.
                    If Nexttaq <= _addressCount + 30000 Then
                        _messageLog.Add(CType(GetModbusRtuDriver(), ModbusBase).Read(CStr(Nexttaq)))
                        ' A short pause between successive register reads on the bus.
                        System.Threading.Thread.Sleep(20)
                    End If
                Next
                ' Meter values are set through Invoke so the controls are changed on the UI
                ' thread. Only the first _messageLog.Count meters are updated, and the rest keep
                ' their old values. If any read or conversion throws, this is never reached and
                ' the empty Catch leaves every meter as it was.
                Me.Invoke(New MethodInvoker(Sub()
                                                For indexx = 0 To _messageLog.Count - 1
                                                    imeters1(indexx).Value = CDbl(_messageLog.Item(indexx))
                                                Next
                                            End Sub))
            Else
                For count = 0 To 26

                    Nexttaq = startTag + skip + count
                    If Nexttaq <= _addressCount + 30000 Then
                        _messageLog.Add(CType(GetModbusTcp(), ModbusBase).Read(CStr(Nexttaq)))
                        System.Threading.Thread.Sleep(20)
                    End If
                Next
                ' Same UI-thread update as the serial branch, using the values read over TCP.
                Me.Invoke(New MethodInvoker(Sub()
                                                For indexx = 0 To _messageLog.Count - 1
                                                    imeters1(indexx).Value = CDbl(_messageLog.Item(indexx))
                                                Next
                                            End Sub))
            End If

            AniInput.Abort()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Sets all 27 meters to zero. Zero is not negative, so the ValueChanged handler leaves it as
    ''' is.
    ''' </summary>
    Private Sub ClearAnalogInput()
        Dim imeters1() As AdvancedHMIControls.DigitalPanelMeter = Nothing
        imeters1 = New AdvancedHMIControls.DigitalPanelMeter() {DigitalPanelMeter1, DigitalPanelMeter2, DigitalPanelMeter3, DigitalPanelMeter4, DigitalPanelMeter5, DigitalPanelMeter6, DigitalPanelMeter7, _
          DigitalPanelMeter8, DigitalPanelMeter9, DigitalPanelMeter10, DigitalPanelMeter11, DigitalPanelMeter12, DigitalPanelMeter13, DigitalPanelMeter14, _
         DigitalPanelMeter15, DigitalPanelMeter16, DigitalPanelMeter17, DigitalPanelMeter18, DigitalPanelMeter19, DigitalPanelMeter20, DigitalPanelMeter21, _
        DigitalPanelMeter22, DigitalPanelMeter23, DigitalPanelMeter24, DigitalPanelMeter25, DigitalPanelMeter26, DigitalPanelMeter27}

        For imet = 0 To imeters1.Length - 1
            imeters1(imet).Value = 0.0
        Next
    End Sub
    Private Sub cmbTime_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTime.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected, and then the scan interval is left alone.
        ' Splash.timer is reset either way.
        If cmbTime.SelectedIndex > -1 Then
            Dim val As Integer = cmbTime.SelectedIndex
            SetTimeForTimer(val)
        End If
        My.Forms.Splash.timer = 0
    End Sub
    ''' <summary>
    ''' Maps a combo index to the scan timer interval: 0 gives 2000 ms, 1 gives 3000, 2 gives 4000
    ''' and 3 gives 5000. Any other index leaves the interval unchanged.
    ''' </summary>
    Public Sub SetTimeForTimer(ByVal Name As Integer)
        Select Case Name

            Case 0
                GetTimerForScan().Interval = 2000
            Case 1
                GetTimerForScan().Interval = 3000
            Case 2
                GetTimerForScan().Interval = 4000
            Case 3
                GetTimerForScan().Interval = 5000
        End Select
    End Sub
    ''' <summary>
    ''' Labels the 27 slots of page nextpos with zero-based address indexes and hides the panels of
    ''' slots past _addressCount. With _addressCount = 30 on page 2, labels 27, 28 and 29 are shown
    ''' and the other 24 panels are hidden. Label 27 matches register 30028 in ShowAnalogInput.
    ''' nextpos is only read here.
    ''' </summary>
    Private Sub SetplTabel(ByRef nextpos As Integer)
        Dim lbltabel() As Label = Nothing
        lbltabel = New Label() {Label1, Label2, Label3, Label4, Label5, Label6, Label7, Label8, Label9, Label10, Label11, Label12, Label13, Label14, Label15, Label16, Label17, Label18, Label19, Label20, _
                        Label21, Label22, Label23, Label24, Label25, Label26, Label27}
        Dim ipanel() As Panel = Nothing
        ipanel = New Panel() {Panel400, Panel401, Panel402, Panel403, Panel404, Panel405, Panel406, Panel407, Panel408, Panel409, Panel410, Panel411, Panel412, Panel413, Panel414, Panel415, Panel416, Panel417, Panel418, Panel419, Panel420, Panel421, Panel422, Panel423, Panel424, Panel425, Panel426}
        Dim count As Integer
        count = nextpos * 27 - 27
        For Index = 0 To lbltabel.Length - 1
            If count < _addressCount Then
                ipanel(Index).Visible = True
                lbltabel(Index).Text = count.ToString
            Else
                ipanel(Index).Visible = False
            End If
            count = count + 1
        Next
    End Sub
    ''' <summary>
    ''' Handles DataReceived from both drivers. It only arms the tick cycle when _connectStep is 0,
    ''' so repeated events before the timer consumes them have no effect.
    ''' </summary>
    Private Sub AsorStorageModeServerGlobal_ContentTransferred(sender As Object, e As PlcComEventArgs) Handles ModbusRTU.DataReceived, ModbusTCP_IP.DataReceived
        If _connectStep = 0 Then

            _connectionStatus = "CONFIRMINFORMATION"
            _connectStep = 1
            Return
        End If
    End Sub
    ''' <summary>
    ''' Does the same for ConnectionEstablished from either driver, sharing the same flags as the
    ''' data handler.
    ''' </summary>
    Private Sub AsorStorageModeServerGlobal_ConfirmationReceived(sender As Object, e As PlcComEventArgs) Handles ModbusRTU.ConnectionEstablished, ModbusTCP_IP.ConnectionEstablished
        If _connectStep = 0 Then

            _connectionStatus = "CONFIRMINFORMATION"
            _connectStep = 1
            Return
        End If
    End Sub
    ''' <summary>
    ''' A two-tick cycle that starts after a driver event arms it. Tick one shows the Connect image.
    ''' Tick two shows BitmapResource10, resets _retryCount and _connectStep to 0 so a new event can
    ''' re-arm the cycle, and moves to DISCONNECTEMENT. With steady events the icon alternates each
    ''' tick. With no events it stays on BitmapResource10.
    ''' </summary>
    Private Sub tmrConnectTime_Tick(sender As Object, e As EventArgs) Handles ConnectionTimer.Tick

        If _connectionStatus = "CONFIRMINFORMATION" Then
            If _connectStep = 1 Then

                _retryCount = _retryCount + 1

                If _retryCount = 1 Then
                    imgConnect.Image = ImageResources.Connect


                ElseIf _retryCount = 2 Then
                    imgConnect.Image = ImageResources.BitmapResource10

                    _retryCount = 0
                    _connectStep = 0
                    _connectionStatus = "DISCONNECTEMENT"
                    _connectionState = 1
                    Return
                End If


            End If
        ElseIf _connectionStatus = "DISCONNECTEMENT" Then
            ' _connectionState = 1 makes this branch act only on the first tick after the cycle
            ' ends. Later ticks do nothing until an event re-arms the cycle.
            If _connectionState = 1 Then

                imgConnect.Image = ImageResources.BitmapResource10
                _connectionState = 0

                _connectStep = 0
            End If

        End If

    End Sub
    ''' <summary>
    ''' Path and LogFileName are joined by plain concatenation, so Path must end with a separator.
    ''' File.Create empties any existing log. Dispose releases the handle so that WriteLogText can
    ''' open the file for append.
    ''' </summary>
    Public Sub GenerateLogginFile(ByVal Path As String)

        If Not Directory.Exists(Path) Then
            Directory.CreateDirectory(Path)
        End If
        File.Create(Path + LogFileName).Dispose()
    End Sub
    Public Sub WriteLogText(ByVal Path As String, ByVal value As String)
        Dim Stime As StreamWriter
        ' Must run before the write: it stores the timestamp prefix in _deviceAddress, which the
        ' next lines put in front of value.
        GetTimeAndDate()
        Stime = My.Computer.FileSystem.OpenTextFileWriter(Path + LogFileName, True)
        Stime.WriteLine(_deviceAddress + value)
        Stime.Close()
    End Sub
    Public Sub GetTimeAndDate()
        ' A 12-hour time with an AM/PM designator and a trailing space, for example "03/07/2024
        ' 02:05:09 PM ", so the logged text follows after one space.
        _deviceAddress = DateTime.Now.ToString("MM/dd/yyyy hh:mm:ss tt ")

    End Sub
    ''' <summary>
    ''' Makes sure the data file exists, loads it into _channelValues and shows the current page in
    ''' the text boxes. On first run the file is seeded with _defaultValues, one per line, and then
    ''' read back through the same path as an existing file.
    ''' </summary>
    Public Sub DB()
        'creating folder if it is not existed
        If Not Directory.Exists(_dataFolder) Then
            CreatFolder(Directory.GetCurrentDirectory + "\Region", "Data")
        End If
        '---
        If File.Exists(_dataFolder + _dataFileName) = True Then
            _channelValues = CType(FillArrayList(_dataFolder), String())
            UpdateTextBox()
        Else
            Dim Objwritefile As StreamWriter
            Objwritefile = My.Computer.FileSystem.OpenTextFileWriter(_dataFolder + _dataFileName, True)
            For i = 0 To _defaultValues.Length - 1

                Objwritefile.WriteLine(_defaultValues(i))

            Next

            Objwritefile.Close()
            _channelValues = CType(FillArrayList(_dataFolder), String())
            UpdateTextBox()
        End If

    End Sub
    ''' <summary>
    ''' Concatenates path and Name with no separator between them, so ("C:\App\Region", "Data")
    ''' creates "C:\App\RegionData".
    ''' </summary>
    Public Sub CreatFolder(ByVal path As String, ByVal Name As String)
        Directory.CreateDirectory(path + Name)
    End Sub
    ''' <summary>
    ''' Reads exactly _channelLabels.Length lines into the _channelLabels field and returns that
    ''' same field. If the file is shorter, ReadLine yields Nothing for the remaining slots. An
    ''' IOException is swallowed, and the array is returned as far as it was filled.
    ''' </summary>
    Public Function FillArrayList(ByVal file As String) As Array
        Try
            Using objreadfile As New StreamReader(file + _dataFileName)

                For i = 0 To _channelLabels.Length - 1

                    _channelLabels(i) = objreadfile.ReadLine

                Next

            End Using
        Catch ex As IOException
        End Try
        Return _channelLabels

    End Function
    Public Sub ClearTextBox()
        Dim T_BOX As TextBox() = New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, TextBox13, TextBox14, TextBox15, TextBox16, TextBox17, TextBox18, TextBox19, TextBox20, TextBox21, TextBox22, TextBox23, TextBox24, TextBox25, TextBox26, TextBox27}
        ' Empties every box and resets its color to white, which removes the green marks set when
        ' edits are committed.
        For B = 0 To T_BOX.Length - 1
            T_BOX(B).Text = ""
            T_BOX(B).BackColor = System.Drawing.Color.White
        Next
    End Sub
    Public Sub UpdateTextBox()
        Dim T_BOX As TextBox() = New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, TextBox13, TextBox14, TextBox15, TextBox16, TextBox17, TextBox18, TextBox19, TextBox20, TextBox21, TextBox22, TextBox23, TextBox24, TextBox25, TextBox26, TextBox27}
        Dim T As Integer
        Dim length As Integer
        ' Page offset: page 2 with _buttonCount = 27 starts at index 27, so TextBox1 shows
        ' _channelValues(27). Meters use a fixed 27 per page, so boxes and meters stay aligned
        ' only while _buttonCount is 27.
        T = (_currentPage * _buttonCount) - _buttonCount
        length = _channelLabels.Length

        For V = 0 To T_BOX.Length - 1
            ' Only indexes below Length are copied. Boxes beyond that keep their existing
            ' text.
            If _channelValues.Length > (V + T) Then
                T_BOX(V).Text = _channelValues(V + T)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Appends value as one line to Path + _dataFileName. When the file is missing, it is created
    ''' empty first. Both branches end with the same append.
    ''' </summary>
    Public Sub GenerateActivateTextFile(ByVal Path As String, ByVal value As String)
        If File.Exists(Path + _dataFileName) = False Then
            File.Create(Path + _dataFileName).Dispose()
            Dim Stime As StreamWriter
            Stime = My.Computer.FileSystem.OpenTextFileWriter(Path + _dataFileName, True)
            Stime.WriteLine(value)

            Stime.Close()
        Else
            Dim Stime As StreamWriter
            Stime = My.Computer.FileSystem.OpenTextFileWriter(Path + _dataFileName, True)
            Stime.WriteLine(value)

            Stime.Close()
        End If
    End Sub
    Private Sub HoldingReg_KeyPress(sender As Object, e As KeyPressEventArgs) Handles _
               TextBox27.KeyPress, _
               TextBox26.KeyPress, _
               TextBox25.KeyPress, _
               TextBox24.KeyPress, _
               TextBox23.KeyPress, _
               TextBox22.KeyPress, _
               TextBox21.KeyPress, _
               TextBox20.KeyPress, _
               TextBox19.KeyPress, _
               TextBox18.KeyPress, _
               TextBox17.KeyPress, _
               TextBox16.KeyPress, _
               TextBox15.KeyPress, _
               TextBox14.KeyPress, _
               TextBox13.KeyPress, _
               TextBox12.KeyPress, _
               TextBox11.KeyPress, _
               TextBox10.KeyPress, _
               TextBox9.KeyPress, _
               TextBox8.KeyPress, _
               TextBox7.KeyPress, _
               TextBox6.KeyPress, _
               TextBox5.KeyPress, _
               TextBox4.KeyPress, _
               TextBox3.KeyPress, _
               TextBox2.KeyPress, _
               TextBox1.KeyPress

        ' Enter commits the box's text to _channelValues and the data file. Green marks the box as
        ' committed until ClearTextBox resets it.
        If e.KeyChar = ControlChars.Cr Then
            Dim tb As TextBox = DirectCast(sender, TextBox)
            UpdatList(tb.Name, tb.Text)
            tb.BackColor = System.Drawing.Color.Green
        End If
    End Sub
    Public Sub UpdatList(ByVal name As String, ByVal Text As String)
        Dim T As Integer
        Dim length As Integer

        ' Uses the same page offset as UpdateTextBox, so TextBox n on page p writes index (p - 1)
        ' * _buttonCount + n - 1. That index must fall inside _channelValues, or an exception is
        ' raised before the file is written.
        T = (_currentPage * _buttonCount) - _buttonCount
        length = _channelLabels.Length
        Select Case name
            Case "TextBox1"
                _channelValues(T) = Text
            Case "TextBox2"
                _channelValues(T + 1) = Text
            Case "TextBox3"
                _channelValues(T + 2) = Text
            Case "TextBox4"
                _channelValues(T + 3) = Text
            Case "TextBox5"
                _channelValues(T + 4) = Text
            Case "TextBox6"
                _channelValues(T + 5) = Text
            Case "TextBox7"
                _channelValues(T + 6) = Text
            Case "TextBox8"
                _channelValues(T + 7) = Text
            Case "TextBox9"
                _channelValues(T + 8) = Text
            Case "TextBox10"
                _channelValues(T + 9) = Text
            Case "TextBox11"
                _channelValues(T + 10) = Text
            Case "TextBox12"
                _channelValues(T + 11) = Text
            Case "TextBox13"
                _channelValues(T + 12) = Text
            Case "TextBox14"
                _channelValues(T + 13) = Text
            Case "TextBox15"
                _channelValues(T + 14) = Text
            Case "TextBox16"
                _channelValues(T + 15) = Text
            Case "TextBox17"
                _channelValues(T + 16) = Text
            Case "TextBox18"
                _channelValues(T + 17) = Text
            Case "TextBox19"
                _channelValues(T + 18) = Text
            Case "TextBox20"
                _channelValues(T + 19) = Text
            Case "TextBox21"
                _channelValues(T + 20) = Text
            Case "TextBox22"
                _channelValues(T + 21) = Text
            Case "TextBox23"
                _channelValues(T + 22) = Text
            Case "TextBox24"
                _channelValues(T + 23) = Text
            Case "TextBox25"
                _channelValues(T + 24) = Text
            Case "TextBox26"
                _channelValues(T + 25) = Text
            Case "TextBox27"
                _channelValues(T + 26) = Text

        End Select
        ' Rewrites the whole file from _channelValues on every commit, one value per line,
        ' matching the layout FillArrayList reads.
        File.WriteAllText(_dataFolder + _dataFileName, "")
        File.WriteAllLines(_dataFolder + _dataFileName, _channelValues)
    End Sub
    Private Sub DigitalPanelMeter_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DigitalPanelMeter1.ValueChanged, DigitalPanelMeter8.ValueChanged, DigitalPanelMeter9.ValueChanged, DigitalPanelMeter7.ValueChanged, DigitalPanelMeter6.ValueChanged, DigitalPanelMeter3.ValueChanged, DigitalPanelMeter4.ValueChanged, _
        DigitalPanelMeter5.ValueChanged, DigitalPanelMeter27.ValueChanged, DigitalPanelMeter26.ValueChanged, DigitalPanelMeter21.ValueChanged, DigitalPanelMeter25.ValueChanged, DigitalPanelMeter24.ValueChanged, DigitalPanelMeter23.ValueChanged, DigitalPanelMeter22.ValueChanged, DigitalPanelMeter20.ValueChanged, DigitalPanelMeter19.ValueChanged, DigitalPanelMeter18.ValueChanged, DigitalPanelMeter17.ValueChanged, DigitalPanelMeter16.ValueChanged, DigitalPanelMeter15.ValueChanged, _
          DigitalPanelMeter14.ValueChanged, DigitalPanelMeter13.ValueChanged, DigitalPanelMeter12.ValueChanged, DigitalPanelMeter11.ValueChanged, DigitalPanelMeter10.ValueChanged, DigitalPanelMeter2.ValueChanged
        Dim digmeter As AdvancedHMIControls.DigitalPanelMeter = CType(sender, AdvancedHMIControls.DigitalPanelMeter)
        Dim data1 As Integer
        ' Convert.ToInt32 rounds the meter value to the nearest integer.
        data1 = Convert.ToInt32(digmeter.Value)
        If data1 < 0 Then
            If data1 < 0 Then
                ' Turns a negative reading into its unsigned 16-bit equivalent: -1 becomes 65535
                ' and -32768 becomes 32768. Setting Value raises this event again, but the new
                ' value is not negative, so it does not loop. Non-negative values are left exactly
                ' as they are.
                digmeter.Value = CDbl((data1 + 65536).ToString)
            End If
        End If
    End Sub
    Private Sub FormChangeButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FormChangeButton1.Click
        ' Applies the same Splash.timer reset as the interval combo.
        My.Forms.Splash.timer = 0
    End Sub
End Class
