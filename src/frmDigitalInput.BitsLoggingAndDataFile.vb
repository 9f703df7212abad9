' Handles a digital-input form's display and file work: it renders 16-bit input rows into label
' grids, pages 48 rows of labels, panels and text boxes, tracks the PLC link status through an
' image, and reads and writes a data file and a log file. ShowPage and UpdateTextBox use the same
' offset formula, so the index labels and the text boxes line up when both get the same page
' number. DB builds the data file from DefaultLines if it is missing. It then loads it through
' FillArrayList into LoadedLines before UpdateTextBox shows it. The connection handlers and the
' timer share _errorCount, ConnectRetryCount, ReconnectPending and ConnectionStatus.
Imports System.IO
Imports MfgControl.AdvancedHMI.Drivers.Common
Imports App.Images

Partial Public Class frmDigitalInput
    Inherits Form

    ''' <summary>
    ''' Current Active screen.
    ''' </summary>
    Dim CurrentTabVisible As Integer

#Region "Data File"

    ''' <summary>
    ''' Appended directly to a folder path by DB, FillArrayList and GenerateActivateTextFile, so
    ''' that folder path must already end with a separator.
    ''' </summary>
    Dim DataFileName As String

#End Region

    ''' <summary>
    ''' Lengths 1 to 15 get a literal prefix joined in front of Value, and length 16 is returned as
    ''' is. An empty Value, or one over 16 characters, matches no case and returns the starting
    ''' Result.
    ''' </summary>
    Public Function Convert16bitsString(Value As String) As String
        Dim Result As String = ""
        Select Case Value.Length
            Case 1
                Result = "" & Value
            Case 2
                Result = "" & Value
            Case 3
                Result = "" & Value
            Case 4
                Result = "" & Value
            Case 5
                Result = "" & Value
            Case 6
                Result = "" & Value
            Case 7
                Result = "" & Value
            Case 8
                Result = "" & Value
            Case 9
                Result = "" & Value
            Case 10
                Result = "" & Value
            Case 11
                Result = "" & Value
            Case 12
                Result = "" & Value
            Case 13
                Result = "" & Value
            Case 14
                Result = "" & Value
            Case 15
                Result = "" & Value
            Case 16
                Result = Value
        End Select
        Return Result
    End Function

    ''' <summary>
    ''' NumberOfLine 0, 1 or 2 picks one of three 16-label rows, and any other value changes
    ''' nothing. Index i of the strings drives label i, and element 0 of each row is the
    ''' highest-numbered label. Both strings must be at least as long as ValueForEN_And_DIS, which
    ''' must be at most 16 characters, or indexing throws.
    ''' </summary>
    Public Sub AnalizePer16BitsForDI(ValueForEN_And_DIS As String, ValueForINV As String, NumberOfLine As Integer)
        Dim FirstLineLabels() As Label = {Label115, Label114, Label113, Label112, Label111, Label110, Label109, Label108, Label107, Label106, Label105, Label104, Label103, Label102, Label101, Label100}
        Dim SecondLineLabels() As Label = {Label131, Label130, Label129, Label128, Label127, Label126, Label125, Label124, Label123, Label122, Label121, Label120, Label119, Label118, Label117, Label116}
        Dim ThirdLineLabels() As Label = {Label147, Label146, Label145, Label144, Label143, Label142, Label141, Label140, Label139, Label138, Label137, Label136, Label135, Label134, Label133, Label132}

        Select Case NumberOfLine
            Case 0
                ' Walks from the last character down to index 0. Each label gets its text from the
                ' pair of characters at the same position in the two strings.
                For i As Integer = ValueForEN_And_DIS.Length - 1 To 0 Step -1
                    If ValueForINV(i) = "" And ValueForEN_And_DIS(i) = "" Then
                        FirstLineLabels(i).Text = ""
                    ElseIf ValueForINV(i) = "" And ValueForEN_And_DIS(i) = "" Then
                        FirstLineLabels(i).Text = ""
                    ElseIf ValueForINV(i) = "" And ValueForEN_And_DIS(i) = "" Then
                        FirstLineLabels(i).Text = ""
                    ElseIf ValueForINV(i) = "" And ValueForEN_And_DIS(i) = "" Then
                        FirstLineLabels(i).Text = ""
                    End If
                Next
            Case 1
                For i As Integer = ValueForEN_And_DIS.Length - 1 To 0 Step -1
                    If ValueForINV(i) = "" And ValueForEN_And_DIS(i) = "" Then
                        SecondLineLabels(i).Text = ""
                    ElseIf ValueForINV(i) = "" And ValueForEN_And_DIS(i) = "" Then
                        SecondLineLabels(i).Text = ""
                    ElseIf ValueForINV(i) = "" And ValueForEN_And_DIS(i) = "" Then
                        SecondLineLabels(i).Text = ""
                    ElseIf ValueForINV(i) = "" And ValueForEN_And_DIS(i) = "" Then
                        SecondLineLabels(i).Text = ""
                    End If
                Next
            Case 2
                For i As Integer = ValueForEN_And_DIS.Length - 1 To 0 Step -1
                    If ValueForINV(i) = "" And ValueForEN_And_DIS(i) = "" Then
                        ThirdLineLabels(i).Text = ""
                    ElseIf ValueForINV(i) = "" And ValueForEN_And_DIS(i) = "" Then
                        ThirdLineLabels(i).Text = ""
                    ElseIf ValueForINV(i) = "" And ValueForEN_And_DIS(i) = "" Then
                        ThirdLineLabels(i).Text = ""
                    ElseIf ValueForINV(i) = "" And ValueForEN_And_DIS(i) = "" Then
                        ThirdLineLabels(i).Text = ""
                    End If
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Fills 48 row panels with their absolute row numbers for the given page. Page is only read,
    ''' although it is passed ByRef.
    ''' </summary>
    Private Sub ShowPage(ByRef Page As Integer)
        Dim IndexLabels() As Label = {Label200, Label201, Label202, Label203, Label204, Label205, Label206, Label207, Label208, Label209, Label210, Label211, Label212, Label213, Label214, Label215, Label216, Label217, Label218, Label219, Label220, Label221, Label222, Label223, Label224, Label225, Label226, Label227, Label228, Label229, Label230, Label231, Label232, Label233, Label234, Label235, Label236, Label237, Label238, Label239, Label240, Label241, Label242, Label243, Label244, Label245, Label246, Label247}
        Dim LinePanels() As Panel = {Panel1000, Panel1001, Panel1002, Panel1003, Panel1004, Panel1005, Panel1006, Panel1007, Panel1008, Panel1009, Panel1010, Panel1011, Panel1012, Panel1013, Panel1014, Panel1015, Panel1016, Panel1017, Panel1018, Panel1019, Panel1020, Panel1021, Panel1022, Panel1023, Panel1024, Panel1025, Panel1026, Panel1027, Panel1028, Panel1029, Panel1030, Panel1031, Panel1032, Panel1033, Panel1034, Panel1035, Panel1036, Panel1037, Panel1038, Panel1039, Panel1040, Panel1041, Panel1042, Panel1043, Panel1044, Panel1045, Panel1046, Panel1047}
        ' With Page 3 and a PageSize of 48, Index starts at 96, so the rows show 96 through 143.
        Dim Index As Integer = Page * PageSize - PageSize
        For i As Integer = 0 To IndexLabels.Length - 1
            ' Rows at or past MaxValue are hidden, not blanked. With MaxValue 100 on that page,
            ' rows 96 to 99 show and the other 44 panels hide. Hidden labels keep their old text.
            If Index < MaxValue Then
                LinePanels(i).Visible = True
                IndexLabels(i).Text = Index.ToString()
            Else
                LinePanels(i).Visible = False
            End If
            Index += 1
        Next
    End Sub

    ''' <summary>
    ''' Reacts only when _errorCount is 0, so repeated connection events do not restart the tick
    ''' sequence in OnConnectionTimerTick.
    ''' </summary>
    Private Sub OnPlcCommunicationReady(sender As Object, e As PlcComEventArgs) Handles ModbusRTU.ConnectionEstablished, ModbusTcp.ConnectionEstablished
        If _errorCount = 0 Then
            ConnectionStatus = ""
            _errorCount = 1
        End If
    End Sub

    ''' <summary>
    ''' Same arming as OnPlcCommunicationReady, but driven by each data packet, so live traffic
    ''' re-arms the status display after the timer has reset it.
    ''' </summary>
    Private Sub OnPlcCommunicationRestored(sender As Object, e As PlcComEventArgs) Handles ModbusRTU.DataReceived, ModbusTcp.DataReceived
        If _errorCount = 0 Then
            ConnectionStatus = ""
            _errorCount = 1
        End If
    End Sub

    ''' <summary>
    ''' After an event sets _errorCount to 1, the first tick shows the Connect image. The second
    ''' tick swaps to the other bitmap, clears both counters and sets ReconnectPending, so the next
    ''' event can arm the sequence again.
    ''' </summary>
    Private Sub OnConnectionTimerTick(sender As Object, e As EventArgs) Handles ConnectionTimer.Tick
        If ConnectionStatus = "" Then
            If _errorCount = 1 Then
                ConnectRetryCount += 1
                If ConnectRetryCount = 1 Then
                    imgConnect.Image = ImageResources.Connect
                    Return
                End If
                If ConnectRetryCount = 2 Then
                    imgConnect.Image = ImageResources.BitmapResource10()
                    ConnectRetryCount = 0
                    _errorCount = 0
                    ConnectionStatus = ""
                    ReconnectPending = 1
                    Return
                End If
            End If
        ElseIf ConnectionStatus = "" AndAlso ReconnectPending = 1 Then
            imgConnect.Image = ImageResources.BitmapResource10()
            ReconnectPending = 0
            _errorCount = 0
        End If
    End Sub

    ''' <summary>
    ''' File.Create empties any existing log. Dispose releases the handle at once so that
    ''' WriteLogText can open the file for appending.
    ''' </summary>
    Public Sub GenerateLogFile(Path As String)
        If Not Directory.Exists(Path) Then
            Directory.CreateDirectory(Path)
        End If
        File.Create(Path & LogFileName).Dispose()
    End Sub

    ''' <summary>
    ''' Refreshes TimeStamp first so each line carries the time of its own write. The writer opens
    ''' in append mode, and Close flushes the line to disk.
    ''' </summary>
    Public Sub WriteLogText(Path As String, value As String)
        GetTimeAndDate()
        Dim Writer As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path & LogFileName, True)
        Writer.WriteLine(TimeStamp & value)
        Writer.Close()
    End Sub

    ''' <summary>
    ''' Writes the shared TimeStamp field that WriteLogText puts in front of each log line.
    ''' </summary>
    Public Sub GetTimeAndDate()
        TimeStamp = DateTime.Now.ToString("")
    End Sub

    ''' <summary>
    ''' If the data file already exists it is only loaded and shown. Otherwise every DefaultLines
    ''' entry is written as one line before the same load, so a first run starts from defaults.
    ''' </summary>
    Public Sub DB()
        If Not Directory.Exists(DataFolder) Then
            CreatFolder(Directory.GetCurrentDirectory() & "", "")
        End If
        If File.Exists(DataFolder & DataFileName) Then
            ' The cast needs FillArrayList to return a String array, and it gives back the
            ' FileLines array itself, so LoadedLines then refers to FileLines.
            LoadedLines = CType(FillArrayList(DataFolder), String())
            UpdateTextBox()
            Return
        End If
        Dim Writer As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(DataFolder & DataFileName, True)
        For i As Integer = 0 To DefaultLines.Length - 1
            Writer.WriteLine(DefaultLines(i))
        Next
        Writer.Close()
        LoadedLines = CType(FillArrayList(DataFolder), String())
        UpdateTextBox()
    End Sub

    Public Sub CreatFolder(path As String, Name As String)
        Directory.CreateDirectory(path & Name)
    End Sub

    ''' <summary>
    ''' Despite its name, file is the folder prefix. Exactly FileLines.Length lines are read into
    ''' the shared array, and a file with fewer lines leaves Nothing in the remaining slots.
    ''' </summary>
    Public Function FillArrayList(file As String) As Array
        Try
            Using Reader As New StreamReader(file & DataFileName)
                For i As Integer = 0 To FileLines.Length - 1
                    FileLines(i) = Reader.ReadLine()
                Next
            End Using
        Catch ex As IOException
        End Try
        Return FileLines
    End Function

    ''' <summary>
    ''' The white background undoes the green that OnInputKeyPressed sets on committed boxes.
    ''' </summary>
    Public Sub ClearTextBox()
        Dim Boxes() As TextBox = {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, TextBox13, TextBox14, TextBox15, TextBox16, TextBox17, TextBox18, TextBox19, TextBox20, TextBox21, TextBox22, TextBox23, TextBox24, TextBox25, TextBox26, TextBox27, TextBox28, TextBox29, TextBox30, TextBox31, TextBox32, TextBox33, TextBox34, TextBox35, TextBox36, TextBox37, TextBox38, TextBox39, TextBox40, TextBox41, TextBox42, TextBox43, TextBox44, TextBox45, TextBox46, TextBox47, TextBox48}
        For i As Integer = 0 To Boxes.Length - 1
            Boxes(i).Text = ""
            Boxes(i).BackColor = Color.White
        Next
    End Sub

    Public Sub UpdateTextBox()
        ' Must use the same page as ShowPage, or the values sit beside the wrong index labels.
        ' Page 2 with a PageSize of 48 reads LoadedLines(48) through LoadedLines(95).
        Dim Offset As Integer = pageNumber * PageSize - PageSize
        Dim Boxes() As TextBox = {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, TextBox13, TextBox14, TextBox15, TextBox16, TextBox17, TextBox18, TextBox19, TextBox20, TextBox21, TextBox22, TextBox23, TextBox24, TextBox25, TextBox26, TextBox27, TextBox28, TextBox29, TextBox30, TextBox31, TextBox32, TextBox33, TextBox34, TextBox35, TextBox36, TextBox37, TextBox38, TextBox39, TextBox40, TextBox41, TextBox42, TextBox43, TextBox44, TextBox45, TextBox46, TextBox47, TextBox48}
        For i As Integer = 0 To Boxes.Length - 1
            ' Only indexes below LoadedLines.Length are written; boxes past that keep their
            ' previous text until ClearTextBox runs.
            If LoadedLines.Length > i + Offset Then
                Boxes(i).Text = LoadedLines(i + Offset)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Both paths append value. A missing file is created and closed first, so the append always
    ''' finds an existing file.
    ''' </summary>
    Public Sub GenerateActivateTextFile(Path As String, value As String)
        If Not File.Exists(Path & DataFileName) Then
            File.Create(Path & DataFileName).Dispose()
            Dim NewWriter As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path & DataFileName, True)
            NewWriter.WriteLine(value)
            NewWriter.Close()
            Return
        End If
        Dim Writer As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path & DataFileName, True)
        Writer.WriteLine(value)
        Writer.Close()
    End Sub

    ''' <summary>
    ''' One handler serves all 48 text boxes.
    ''' </summary>
    Private Sub OnInputKeyPressed(sender As Object, e As KeyPressEventArgs) Handles TextBox31.KeyPress, TextBox30.KeyPress, TextBox29.KeyPress, TextBox28.KeyPress, _
        TextBox10.KeyPress, TextBox32.KeyPress, TextBox9.KeyPress, TextBox17.KeyPress, TextBox18.KeyPress, TextBox11.KeyPress, _
        TextBox19.KeyPress, TextBox20.KeyPress, TextBox12.KeyPress, TextBox21.KeyPress, TextBox22.KeyPress, TextBox13.KeyPress, _
        TextBox23.KeyPress, TextBox24.KeyPress, TextBox14.KeyPress, TextBox16.KeyPress, TextBox15.KeyPress, TextBox40.KeyPress, _
        TextBox39.KeyPress, TextBox38.KeyPress, TextBox25.KeyPress, TextBox27.KeyPress, TextBox26.KeyPress, TextBox8.KeyPress, _
        TextBox7.KeyPress, TextBox3.KeyPress, TextBox2.KeyPress, TextBox1.KeyPress, TextBox4.KeyPress, TextBox5.KeyPress, _
        TextBox6.KeyPress, TextBox33.KeyPress, TextBox34.KeyPress, TextBox35.KeyPress, TextBox36.KeyPress, TextBox37.KeyPress, _
        TextBox48.KeyPress, TextBox47.KeyPress, TextBox46.KeyPress, TextBox41.KeyPress, TextBox42.KeyPress, TextBox43.KeyPress, _
        TextBox44.KeyPress, TextBox45.KeyPress
        ' Only Enter commits an edit. The box name tells UpdatList which entry changed, and green
        ' marks the box as sent until ClearTextBox resets it.
        If e.KeyChar = ControlChars.Cr Then
            Dim Box As TextBox = CType(sender, TextBox)
            UpdatList(Box.Name, Box.Text)
            Box.BackColor = Color.Green
        End If
    End Sub

End Class
