' Drives the analog-input page of the form: it pages sixteen meters, labels and text boxes over
' the channel range, and reads one status register to show its 16 bits on the meters. It also
' shows the connection state by swapping an icon on a timer, and keeps a per-channel name file and
' a timestamped log file. Paging methods compute a zero-based start channel as (page − 1) × page
' size, and compare it against AnalogInputCount. ChannelNames is loaded by DB before UpdateTextBox
' or UpdatList index into it.
Imports MfgControl.AdvancedHMI.Drivers
Imports MfgControl.AdvancedHMI.Drivers.Common
Imports MfgControl.AdvancedHMI.Drivers.Modbus
Imports AdvancedHMIDrivers
Imports AdvancedHMIControls
Imports System.IO

Partial Public Class frmAnalogInputLight
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps a selector of 0 to 3 onto a poll rate of 2000 to 5000 ms, so 2 gives 4000. Both drivers
    ''' are set whichever one is active. Any other value leaves the current rates unchanged.
    ''' </summary>
    Public Sub SetTimeForTimer(ByVal Name As Integer)
        Select Case Name

            Case 0
                ModbusRTU.PollRateOverride = 2000
                GetModbusTcpIp().PollRateOverride = 2000

            Case 1
                ModbusRTU.PollRateOverride = 3000
                GetModbusTcpIp().PollRateOverride = 3000

            Case 2
                ModbusRTU.PollRateOverride = 4000
                GetModbusTcpIp().PollRateOverride = 4000

            Case 3
                ModbusRTU.PollRateOverride = 5000
                GetModbusTcpIp().PollRateOverride = 5000

        End Select
    End Sub

    Private Sub UpdateMeterPage(ByRef Name As Integer)
        Dim DigitalMeter() As DigitalPanelMeter = {DigitalPanelMeter1, DigitalPanelMeter2, DigitalPanelMeter3, DigitalPanelMeter4, DigitalPanelMeter5, DigitalPanelMeter6, DigitalPanelMeter7, DigitalPanelMeter8, DigitalPanelMeter9, DigitalPanelMeter10, DigitalPanelMeter11, DigitalPanelMeter12, DigitalPanelMeter13, DigitalPanelMeter14, DigitalPanelMeter15, DigitalPanelMeter16}
        Dim lblArray() As Label = {Label1, Label2, Label3, Label4, Label5, Label6, Label7, Label8, Label9, Label10, Label11, Label12, Label13, Label14, Label15, Label16}
        Dim PanelArray() As Panel = {Panel400, Panel401, Panel402, Panel403, Panel404, Panel405, Panel406, Panel407, Panel408, Panel409, Panel410, Panel411, Panel412, Panel413, Panel414, Panel415}
        Dim Cur_Adr As Integer
        Dim HRBase As Integer = 30000
        Dim AdrName As Integer

        ShowPageNumber(Name)
        ' The page number is one-based, so with Divisor 16, page 2 starts at channel 16.
        Cur_Adr = (Name * Divisor) - Divisor

        For i = 0 To DigitalMeter.Length - 1
            PanelArray(i).Visible = True
        Next
        ' Every meter is first reset to the same resource value, so no meter keeps a stale address
        ' from the previous page.
        For i = 0 To DigitalMeter.Length - 1
            DigitalMeter(i).PLCAddressValue = Multilang.ResMngr.GetString("lng1174")
        Next
        For i = 0 To DigitalMeter.Length - 1
            If Cur_Adr + i < AnalogInputCount Then
                ' Addresses are one-based above 30000. On page 2 with Divisor 16, meter 0 gets
                ' 30017 and is labelled "16".
                AdrName = HRBase + Cur_Adr + 1 + i
                DigitalMeter(i).PLCAddressValue = AdrName
                lblArray(i).Text = (Cur_Adr + i).ToString
            Else
                ' Slots past the last channel are hidden and keep the reset value rather than
                ' pointing at a nonexistent register.
                PanelArray(i).Visible = False
                DigitalMeter(i).PLCAddressValue = Multilang.ResMngr.GetString("lng1174")
            End If

        Next
    End Sub

    Public Sub ShowAnalogInputState()

        Dim beginAddress As Integer
        Dim DifSt, Rez As Integer

        _activeDriverKey = ConnectionType
        beginAddress = 40164
        ' The register is offset per page. For example, with Multiplier 3 and ChannelStep 1, Rez
        ' is 40164 + 2 = 40166.
        DifSt = (Multiplier * ChannelStep) - ChannelStep

        Rez = beginAddress + DifSt

        Try
            If _activeDriverKey = Multilang.ResMngr.GetString("lng12") Then
                _minValue = ModbusRTU.Read(CStr(Rez))
                ' The driver can return the 16-bit register as a signed value, so adding 65536
                ' restores the unsigned reading. For example, −1 becomes 65535.
                If _minValue < 0 Then _minValue = _minValue + 65536
            Else
                _minValue = GetModbusTcpIp().Read(CStr(Rez))
                If _minValue < 0 Then _minValue = _minValue + 65536

            End If
            ' Runs only after a successful read. Any exception skips it, so the meters keep their
            ' last texts.
            AnalizeAndShow()
        Catch ex As Exception
        End Try

    End Sub

    Public Sub AnalizeAndShow()
        Dim ByteConverted As String
        ' Turns _minValue into a base-2 string and pads it to 16 characters, so each character
        ' lines up with one meter.
        ByteConverted = Convert16bitsString(Convert.ToString(_minValue, 2))
        AnalizePer16BitsForDI(ByteConverted)
    End Sub

    Public Function Convert16bitsString(ByVal Value As String) As String
        ' Fix the result in binary format to full 16 bits by adding 0 in left

        Convert16bitsString = ""
        ' Only lengths 1 to 16 are handled. A longer string, or an empty one, returns an empty
        ' result.
        Select Case Value.Length
            Case 1
                Convert16bitsString = Multilang.ResMngr.GetString("lng1179") + Value
            Case 2
                Convert16bitsString = Multilang.ResMngr.GetString("lng1180") + Value
            Case 3
                Convert16bitsString = Multilang.ResMngr.GetString("lng1181") + Value
            Case 4
                Convert16bitsString = Multilang.ResMngr.GetString("lng1182") + Value
            Case 5
                Convert16bitsString = Multilang.ResMngr.GetString("lng1183") + Value
            Case 6
                Convert16bitsString = Multilang.ResMngr.GetString("lng1184") + Value
            Case 7
                Convert16bitsString = Multilang.ResMngr.GetString("lng1185") + Value
            Case 8
                Convert16bitsString = Multilang.ResMngr.GetString("lng1186") + Value
            Case 9
                Convert16bitsString = Multilang.ResMngr.GetString("lng1187") + Value
            Case 10
                Convert16bitsString = Multilang.ResMngr.GetString("lng1188") + Value
            Case 11
                Convert16bitsString = Multilang.ResMngr.GetString("lng1189") + Value
            Case 12
                Convert16bitsString = Multilang.ResMngr.GetString("lng1190") + Value
            Case 13
                Convert16bitsString = Multilang.ResMngr.GetString("lng1191") + Value
            Case 14
                Convert16bitsString = Multilang.ResMngr.GetString("lng365") + Value
            Case 15
                Convert16bitsString = Multilang.ResMngr.GetString("lng1" & "54") + Value
            Case 16
                Convert16bitsString = Value
        End Select
    End Function

    Public Sub AnalizePer16BitsForDI(ByVal ValueForEN_And_DIS As String)
        ' The array is in reverse order, so string index 0 (the most significant bit) drives
        ' DigitalPanelMeter16, and index 15 (bit 0) drives DigitalPanelMeter1.
        Dim DigitalMeter() As DigitalPanelMeter = {DigitalPanelMeter16, DigitalPanelMeter15, DigitalPanelMeter14, DigitalPanelMeter13, DigitalPanelMeter12, DigitalPanelMeter11, DigitalPanelMeter10, DigitalPanelMeter9, DigitalPanelMeter8, DigitalPanelMeter7, DigitalPanelMeter6, DigitalPanelMeter5, DigitalPanelMeter4, DigitalPanelMeter3, DigitalPanelMeter2, DigitalPanelMeter1}

        ' Each character sets one meter's text to one of two resource strings. A string shorter
        ' than 16 updates only that many meters.
        For i = ValueForEN_And_DIS.Length - 1 To 0 Step -1
            If ValueForEN_And_DIS(i) = Multilang.ResMngr.GetString("lng1258") Then
                DigitalMeter(i).Text = Multilang.ResMngr.GetString("lng1192")
            Else
                DigitalMeter(i).Text = Multilang.ResMngr.GetString("lng1193")
            End If
        Next
    End Sub

    Private Sub ShowLabelRange(ByRef Name As Integer)
        Dim lblArray() As Label = {Label1, Label2, Label3, Label4, Label5, Label6, Label7, Label8, Label9, Label10, Label11, Label12, Label13, Label14, Label15, Label16}
        Dim PanelArray() As Panel = {Panel400, Panel401, Panel402, Panel403, Panel404, Panel405, Panel406, Panel407, Panel408, Panel409, Panel410, Panel411, Panel412, Panel413, Panel414, Panel415}
        Dim Cur_Adr As Integer

        ' Numbers the sixteen labels with consecutive channels from the page start. For example,
        ' with BitWidth 16, page 2 and AnalogInputCount 20, labels 0 to 3 show 16 to 19 and panels
        ' 4 to 15 are hidden.
        Cur_Adr = (Name * BitWidth) - BitWidth
        For i = 0 To lblArray.Length - 1
            If Cur_Adr < AnalogInputCount Then
                PanelArray(i).Visible = True
                lblArray(i).Text = Cur_Adr.ToString
            Else
                PanelArray(i).Visible = False
            End If
            Cur_Adr += 1
        Next
    End Sub

    Private Sub OnPlcConnected(ByVal sender As Object, ByVal e As PlcComEventArgs) Handles ModbusRTU.ConnectionEstablished, ModbusTCP_IP.ConnectionEstablished

        ' The check on SampleIndex means repeated events do not restart a blink cycle that is
        ' already running.
        If SampleIndex = 0 Then
            StatusText = Multilang.ResMngr.GetString("lng1194")
            SampleIndex = 1
        End If

    End Sub

    Private Sub OnPlcStatusChanged(ByVal sender As Object, ByVal e As PlcComEventArgs) Handles ModbusRTU.DataReceived, ModbusTCP_IP.DataReceived

        If SampleIndex = 0 Then
            StatusText = Multilang.ResMngr.GetString("lng1194")
            SampleIndex = 1
        End If

    End Sub

    ''' <summary>
    ''' Runs a two-tick cycle. The first tick after an event shows the Connect image. The second
    ''' shows the other image, clears SampleIndex and moves StatusText to the second state, so the
    ''' next driver event starts a new cycle. With no further events, the icon stays on the second
    ''' image.
    ''' </summary>
    Private Sub OnConnectBlinkTick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectionTimer.Tick

        If StatusText = Multilang.ResMngr.GetString("lng1194") Then
            If SampleIndex = 1 Then
                RetryCount += 1
                If RetryCount = 1 Then
                    imgConnect.Image = App.Images.ImageResources.Connect
                ElseIf RetryCount = 2 Then
                    imgConnect.Image = App.Images.ImageResources.BitmapResource10()
                    RetryCount = 0
                    SampleIndex = 0
                    StatusText = Multilang.ResMngr.GetString("lng1195")
                    ErrorCount = 1
                End If
            End If
        ElseIf StatusText = Multilang.ResMngr.GetString("lng1195") Then
            ' ErrorCount makes this branch act once per cycle.
            If ErrorCount = 1 Then
                imgConnect.Image = App.Images.ImageResources.BitmapResource10()
                ErrorCount = 0
                SampleIndex = 0
            End If
        End If
    End Sub

    Public Sub GenerateLogFile(ByVal Path As String)
        If Not Directory.Exists(Path) Then
            Directory.CreateDirectory(Path)
        End If
        ' Path and LogFileName are joined with no separator, so one of them must supply it.
        ' File.Create truncates an existing log to empty, and disposing the handle lets
        ' WriteLogText open the file afterwards.
        File.Create(Path & LogFileName).Dispose()
    End Sub

    Public Sub WriteLogText(ByVal Path As String, ByVal value As String)
        Dim file As System.IO.StreamWriter

        ' Refreshes StartTimeText so each line is stamped with the current time.
        Call GetTimeAndDate()

        ' Opens in append mode, which creates the file if it is missing. The file is closed after
        ' each line.
        file = My.Computer.FileSystem.OpenTextFileWriter(Path & LogFileName, True)
        file.WriteLine(StartTimeText & value)
        file.Close()
    End Sub
    Public Sub GetTimeAndDate()
        StartTimeText = Date.Now.ToString(Multilang.ResMngr.GetString("lng1196"))
    End Sub

#Region " DB Funcs"

    Public Sub DB()
        ' The two folders are created under the current working directory, not under DataPath
        ' itself.
        If (Not System.IO.Directory.Exists(DataPath)) Then
            CreatFolder(IO.Directory.GetCurrentDirectory & "\", "OperationsScreens")
            CreatFolder(IO.Directory.GetCurrentDirectory & "\", "InstrumentInfo")
        End If
        If (System.IO.File.Exists(DataPath & BackupPath)) Then
            ChannelNames = FillArrayList(DataPath)
            UpdateTextBox()
        Else
            Dim file As System.IO.StreamWriter
            ' On first run the file is seeded with one ColumnHeaders entry per line, so
            ' FillArrayList has lines to read.
            file = My.Computer.FileSystem.OpenTextFileWriter(DataPath & BackupPath, True)
            For k = 0 To ColumnHeaders.Length - 1
                file.WriteLine(ColumnHeaders(k))


            Next
            file.Close()
            ChannelNames = FillArrayList(DataPath)
            UpdateTextBox()

        End If


    End Sub

    Public Sub CreatFolder(ByVal path As String, ByVal Name As String)
        Directory.CreateDirectory(path & Name)
    End Sub

    Public Function FillArrayList(ByVal file As String) As Array


        Try
            ' Reads exactly ChannelDescriptions.Length lines into the shared array. ReadLine
            ' returns Nothing past end of file, so a short file leaves trailing entries as
            ' Nothing.
            Using objreader As New System.IO.StreamReader(file & BackupPath)
                For i As Integer = 0 To ChannelDescriptions.Length - 1
                    ChannelDescriptions(i) = objreader.ReadLine()
                Next

            End Using
        Catch ex As IO.IOException
        End Try

        ' Returns the ChannelDescriptions array itself, so after DB, ChannelNames and
        ' ChannelDescriptions are the same array.
        Return ChannelDescriptions
    End Function

    Public Sub ClearTextBox()
        Dim TxtBx() As TextBox = {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, TextBox13, TextBox14, TextBox15, TextBox16}
        For i = 0 To TxtBx.Length - 1
            TxtBx(i).Text = ""
            TxtBx(i).BackColor = Color.White
        Next
    End Sub
    Public Sub UpdateTextBox()

        Dim CheckFlag As Integer
        Dim CurrentAddressTxtBx As Integer
        Dim CheckKey As Integer
        CheckKey = 0
        ' Uses the same page offset as ShowLabelRange. With Multiplier 2 and BitWidth 16, TextBox1
        ' shows ChannelNames(16).
        CurrentAddressTxtBx = ((Multiplier * BitWidth) - BitWidth)
        CheckFlag = ChannelDescriptions.Length
        Dim TxtBx() As TextBox = {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, TextBox13, TextBox14, TextBox15, TextBox16}
        For i = 0 To TxtBx.Length - 1

            ' Boxes past the end of ChannelNames keep their old text, so ClearTextBox must run
            ' first for them to appear blank.
            If ChannelNames.Length > i + CurrentAddressTxtBx Then
                TxtBx(i).Text = ChannelNames(i + CurrentAddressTxtBx)
            End If

        Next
    End Sub

    Public Sub GenerateActivateTextFile(ByVal Path As String, ByVal value As String)
        Dim file As System.IO.StreamWriter

        ' Both branches append value as one line. The first branch only makes sure the file exists
        ' beforehand.
        If Not System.IO.File.Exists(Path & BackupPath) Then
            System.IO.File.Create(Path & BackupPath).Dispose()
            file = My.Computer.FileSystem.OpenTextFileWriter(Path & BackupPath, True)
            file.WriteLine(value)
            file.Close()
        Else
            file = My.Computer.FileSystem.OpenTextFileWriter(Path & BackupPath, True)
            file.WriteLine(value)
            file.Close()
        End If
    End Sub


    Private Sub OnValueKeyPressed(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
                TextBox1.KeyPress, TextBox2.KeyPress,
                TextBox3.KeyPress, TextBox4.KeyPress,
                TextBox5.KeyPress, TextBox6.KeyPress,
                TextBox7.KeyPress, TextBox8.KeyPress,
                TextBox9.KeyPress, TextBox10.KeyPress,
                TextBox11.KeyPress, TextBox12.KeyPress,
                TextBox13.KeyPress, TextBox14.KeyPress,
                TextBox15.KeyPress, TextBox16.KeyPress

        ' Only Enter (character 13) commits the edit. The green back colour marks the box as saved
        ' until ClearTextBox resets it.
        If e.KeyChar = Chr(13) Then
            Dim text As TextBox = sender
            UpdatList(text.Name, text.Text)
            text.BackColor = Color.Green
        End If
    End Sub

    Public Sub UpdatList(ByVal name As String, ByVal Text As String)
        Dim CheckFlag As Integer
        Dim CurrentAddressTxtBx As Integer

        CheckFlag = 0
        CurrentAddressTxtBx = ((Multiplier * BitWidth) - BitWidth)
        CheckFlag = ChannelDescriptions.Length
        ' The sender's control name, matched against resource strings, picks the slot from 0 to 15
        ' within the current page. The page offset plus that slot must fall inside ChannelNames.
        Select Case name
            Case Multilang.ResMngr.GetString("lng1219")


                ChannelNames(CurrentAddressTxtBx) = Text
            Case Multilang.ResMngr.GetString("lng1223")
                ChannelNames(CurrentAddressTxtBx + 1) = Text
            Case Multilang.ResMngr.GetString("lng1222")
                ChannelNames(CurrentAddressTxtBx + 2) = Text
            Case Multilang.ResMngr.GetString("lng1233")
                ChannelNames(CurrentAddressTxtBx + 3) = Text
            Case Multilang.ResMngr.GetString("lng1230")
                ChannelNames(CurrentAddressTxtBx + 4) = Text

            Case Multilang.ResMngr.GetString("lng1282")
                ChannelNames(CurrentAddressTxtBx + 5) = Text

            Case Multilang.ResMngr.GetString("lng1280")
                ChannelNames(CurrentAddressTxtBx + 6) = Text

            Case Multilang.ResMngr.GetString("lng1309")
                ChannelNames(CurrentAddressTxtBx + 7) = Text
            Case Multilang.ResMngr.GetString("lng1207")
                ChannelNames(CurrentAddressTxtBx + 8) = Text

            Case Multilang.ResMngr.GetString("lng983")
                ChannelNames(CurrentAddressTxtBx + 9) = Text

            Case Multilang.ResMngr.GetString("lng1199")
                ChannelNames(CurrentAddressTxtBx + 10) = Text

            Case Multilang.ResMngr.GetString("lng683")
                ChannelNames(CurrentAddressTxtBx + 11) = Text

            Case Multilang.ResMngr.GetString("lng693")
                ChannelNames(CurrentAddressTxtBx + 12) = Text
            Case Multilang.ResMngr.GetString("lng758")
                ChannelNames(CurrentAddressTxtBx + 13) = Text
            Case Multilang.ResMngr.GetString("lng1317")
                ChannelNames(CurrentAddressTxtBx + 14) = Text
            Case Multilang.ResMngr.GetString("lng282")
                ChannelNames(CurrentAddressTxtBx + 15) = Text

        End Select

        File.WriteAllText(DataPath & BackupPath, "")
        ' Rewrites the whole backup file from ChannelNames, one entry per line, so the file always
        ' mirrors the in-memory list.
        File.WriteAllLines(DataPath & BackupPath, ChannelNames)
    End Sub

#End Region


End Class
